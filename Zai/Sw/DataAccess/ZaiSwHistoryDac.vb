' Writes audit rows into M_ZaiHistory for journal slip records and deletes them again. Each
' history row for a (JimushoID, NaibuID, SerialNumber) key gets a Renban one higher than that
' key's current maximum, so each slip's history forms a numbered sequence. The first insert
' overload copies values from an in-memory row. The second copies the current rows of
' M_ZaiShiwakeDenpyo for a list of serial numbers in one statement. Every method either lets the
' base class supply the connection or uses the caller's connection and transaction, depending on
' whether con is Nothing.
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports System.Data.SqlClient
Imports System.Text

''' <summary>
''' データアクセス見本データ実装サンプル
''' </summary>
''' <remarks></remarks>
Public Class ZaiSwHistoryDac
       Inherits ZaiDacBase


	''' <summary>
       ''' 資産-会計処理に必要なテーブルに新規登録（非盤印処理向け）
       ''' </summary>
       ''' <paramref name="userContext">ユーザーコンテキスト</paramref>
       ''' <param name="row">データローDac</param>
	''' <param name="actionKbn">アクション区分</param>
	''' <param name="actionKinoKbn">操作機能区分</param>
	''' <param name="con">接続オブジェクト（省略可）</param>
	''' <param name="trans">トランザクション（省略可）</param>
	''' <returns>更新件数</returns>
	''' <remarks>資産-会計処理に必要なテーブルに新規登録処理を行う</remarks>
	''' <history>
	''' </history>
       Public Function InsertInfoToNewHistry(ByVal userContext As UserContextData, ByVal row As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow,
                                             ByVal actionKbn As String, ByVal actionKinoKbn As String,
                                             Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing) As Integer

           '戻り値用変数
           Dim ret As Integer = -1

           'SQL文の作成
           Dim sql As New StringBuilder
           ' The INSERT has no column list, so the SELECT values below must match the column order
           ' of M_ZaiHistory exactly. Adding or reordering a table column shifts every value after
           ' it.
           sql.Append(" INSERT INTO")
           sql.Append("     M_ZaiHistory")
           sql.Append(" SELECT ")
           sql.Append("     @JimushoID,")
           sql.Append("     @NaibuID,")
           sql.Append("     @SerialNumber,")
           ' The next Renban is computed inside the statement. If the slip already has Renbans 1,
           ' 2 and 3, the new row gets 4. If it has no history, ISNULL turns the missing MAX into
           ' 0, so the first row gets 1.
           sql.Append("     (")
           sql.Append("         SELECT")
           sql.Append("             ISNULL(MAX(Renban), 0)")
           sql.Append("         FROM M_ZaiHistory")
           sql.Append("         WHERE")
           sql.Append("             JimushoID = @JimushoID")
           sql.Append("         AND NaibuID = @NaibuID")
           sql.Append("         AND SerialNumber = @SerialNumber) + 1,")
           sql.Append("     @ActionKbn,")
           sql.Append("     @UserID,")
           ' The action time uses the database server clock (GETDATE), while @LastUpdateTime below
           ' is filled from the application's Now, so the two timestamps come from different
           ' clocks.
           sql.Append("     GETDATE(),")
           sql.Append("     @ActionKinoKbn,")
           sql.Append("     @DeleteKbn,")
           sql.Append("     @KessanKbn,")
           sql.Append("     @DenpyoNumber,")
           sql.Append("     @DenpyoDate,")
           sql.Append("     @KariKamokuNaibuID,")
           sql.Append("     @KariHojoNaibuID,")
           sql.Append("     @KariBumonNaibuID,")
           sql.Append("     @KariKingaku,")
           sql.Append("     @KariHasseigaku,")
           sql.Append("     @KariKariUkeShohizei,")
           sql.Append("     @KariKariBaraiShohizei,")
           sql.Append("     @KariInputKbn,")
           sql.Append("     @KariZeiritsuKbn,")
           sql.Append("     @KariKazeiKbn,")
           sql.Append("     @KariSeikyuKbn,")
           sql.Append("     @KashiKamokuNaibuID,")
           sql.Append("     @KashiHojoNaibuID,")
           sql.Append("     @KashiBumonNaibuID,")
           sql.Append("     @KashiKingaku,")
           sql.Append("     @KashiHasseigaku,")
           sql.Append("     @KashiKariUkeShohizei,")
           sql.Append("     @KashiKariBaraiShohizei,")
           sql.Append("     @KashiInputKbn,")
           sql.Append("     @KashiZeiritsuKbn,")
           sql.Append("     @KashiKazeiKbn,")
           sql.Append("     @KashiSeikyuKbn,")
           sql.Append("     @Kingaku,")
           sql.Append("     @Tekiyo,")
           ' A literal NULL fills the column at this position. Any change to the table's column
           ' order must keep this slot aligned.
           sql.Append("     NULL,")
           ' The single @UserID parameter serves two positions: the acting user and the
           ' last-updating user.
           sql.Append("     @UserID,")
           sql.Append("     @LastUpdateTime,")
           sql.Append("     @TokureiName,")
           sql.Append("     @IsZeigakuOverWrite,")
           sql.Append("     @IsZeigakuDenpyoOmit")

           'パラメータ設定を行う
           Dim params As New ParameterCollection
           params.Add("@JimushoID", userContext.JimushoID)
           params.Add("@NaibuID", userContext.Komonsaki.NaibuID)
           ' Apart from the context keys and the two action codes, every value is taken from row.
           ' TokureiName and the two IsZeigaku flags are read without the N prefix that the other
           ' properties use.
           params.Add("@SerialNumber", row.NSerialNumber)
           params.Add("@ActionKbn", actionKbn)
           params.Add("@UserID", userContext.User.UserID)
           params.Add("@LastUpdateTime", Now)
           params.Add("@ActionKinoKbn", actionKinoKbn)
           params.Add("@DeleteKbn", row.NDeleteKbn)
           params.Add("@KessanKbn", row.NKessanKbn)
           params.Add("@DenpyoNumber", row.NDenpyoNumber)
           params.Add("@DenpyoDate", row.NDenpyoDate)
           params.Add("@KariKamokuNaibuID", row.NKariKamokuNaibuID)
           params.Add("@KariHojoNaibuID", row.NKariHojoNaibuID)
           params.Add("@KariBumonNaibuID", row.NKariBumonNaibuID)
           params.Add("@KariKingaku", row.NKariKingaku)
           params.Add("@KariHasseigaku", row.NKariHasseigaku)
           params.Add("@KariKariUkeShohizei", row.NKariKariUkeShohizei)
           params.Add("@KariKariBaraiShohizei", row.NKariKariBaraiShohizei)
           params.Add("@KariInputKbn", row.NKariInputKbn)
           params.Add("@KariZeiritsuKbn", row.NKariZeiritsuKbn)
           params.Add("@KariKazeiKbn", row.NKariKazeiKbn)
           params.Add("@KariSeikyuKbn", row.NKariSeikyuKbn)
           params.Add("@KashiKamokuNaibuID", row.NKashiKamokuNaibuID)
           params.Add("@KashiHojoNaibuID", row.NKashiHojoNaibuID)
           params.Add("@KashiBumonNaibuID", row.NKashiBumonNaibuID)
           params.Add("@KashiKingaku", row.NKashiKingaku)
           params.Add("@KashiHasseigaku", row.NKashiHasseigaku)
           params.Add("@KashiKariUkeShohizei", row.NKashiKariUkeShohizei)
           params.Add("@KashiKariBaraiShohizei", row.NKashiKariBaraiShohizei)
           params.Add("@KashiInputKbn", row.NKashiInputKbn)
           params.Add("@KashiZeiritsuKbn", row.NKashiZeiritsuKbn)
           params.Add("@KashiKazeiKbn", row.NKashiKazeiKbn)
           params.Add("@KashiSeikyuKbn", row.NKashiSeikyuKbn)
           params.Add("@Kingaku", row.NKingaku)
           params.Add("@Tekiyo", row.NTekiyo)
           params.Add("@TokureiName", row.TokureiName)
           params.Add("@IsZeigakuOverWrite", row.IsZeigakuOverWrite)
           params.Add("@IsZeigakuDenpyoOmit", row.IsZeigakuDenpyoOmit)

           ' With no connection, the base-class overload runs the statement on its own, and trans
           ' is ignored. With a connection, the insert joins the caller's transaction, so a
           ' rollback by the caller also removes the history row.
           If con Is Nothing Then
               'トランザクションなし
               ret = MyBase.ExecInsert(sql.ToString, params, 0)
           Else
               'トランザクションあり
               ret = MyBase.ExecInsert(con, trans, sql.ToString, params, 0)
           End If

           ' Both branches assign ret, so the initial -1 is never returned; an exception from
           ' ExecInsert propagates instead.
           Return ret

       End Function

       ''' <summary>
       ''' 資産-会計処理に必要なテーブルに新規登録
       ''' </summary>
       ''' <param name="userContext">ユーザーコンテキスト</param>
       ''' <param name="serialNumberList">会計連番リスト</param>
       ''' <param name="actionKbn">アクション区分</param>
       ''' <param name="actionKinoKbn">操作機能区分</param>
       ''' <param name="con">接続オブジェクト（省略可）</param>
       ''' <param name="trans">トランザクション（省略可）</param>
       ''' <returns>更新件数</returns>
       ''' <remarks>資産-会計処理に必要なテーブルに新規登録処理を行う</remarks>
       ''' <history>
       ''' </history>
       Public Function InsertInfoToNewHistry(ByVal userContext As UserContextData, ByVal serialNumberList As List(Of Integer),
                                             ByVal actionKbn As String, ByVal actionKinoKbn As String,
                                             Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing) As Integer

           'パラメータ設定を行う
           Dim params As ParameterCollection
           ' Turns the integers into comma-separated text for the IN lists, for example {12, 15,
           ' 20} gives "12,15,20". Because the elements are Integer, the text holds only digits,
           ' signs and commas. An empty list produces "IN()", which SQL Server rejects, so callers
           ' must pass at least one number; a Nothing list throws here.
           Dim serialNumberSql As String = String.Join(",", serialNumberList.ConvertAll(Of String)(Function(x As Integer) As String
                                                                                                       Return x.ToString()
                                                                                                   End Function).ToArray())

           'SQL文の作成
           Dim sql As New StringBuilder
           ' @SetDate is captured once, so every row inserted by this statement shares the same
           ' action time and last-update time.
           sql.Append("DECLARE @SetDate DATETIME;")
           sql.Append("SET @SetDate=GETDATE();")
           sql.Append("INSERT INTO M_ZaiHistory ")
           sql.Append("	SELECT t0.JimushoID,t0.NaibuID,t0.SerialNumber,")
           ' t1 already holds MAX(Renban)+1 for each slip, and slips with no history have no t1
           ' row, so ISNULL gives them 1. For example, serial 12 with Renbans 1 to 3 gets 4, and
           ' serial 15 with no history gets 1.
           sql.Append("		ISNULL(t1.Renban, 1),")
           sql.Append("     @ActionKbn,@UserID,@SetDate,@ActionKinoKbn,")
           sql.Append("     t0.DeleteKbn,t0.KessanKbn,t0.DenpyoNumber,t0.DenpyoDate,")
           sql.Append("     t0.KariKamokuNaibuID,t0.KariHojoNaibuID,t0.KariBumonNaibuID,")
           sql.Append("     t0.KariKingaku,t0.KariHasseigaku,t0.KariKariUkeShohizei,t0.KariKariBaraiShohizei,")
           sql.Append("     t0.KariInputKbn,t0.KariZeiritsuKbn,t0.KariKazeiKbn,t0.KariSeikyuKbn,")
           sql.Append("     t0.KashiKamokuNaibuID,t0.KashiHojoNaibuID,t0.KashiBumonNaibuID,")
           sql.Append("     t0.KashiKingaku,t0.KashiHasseigaku,t0.KashiKariUkeShohizei,t0.KashiKariBaraiShohizei,")
           sql.Append("     t0.KashiInputKbn,t0.KashiZeiritsuKbn,t0.KashiKazeiKbn,t0.KashiSeikyuKbn,")
           sql.Append("     t0.Kingaku,t0.Tekiyo,")
           ' The literal NULL, the reused @UserID and @SetDate mirror positions 33 to 35 of the
           ' single-row overload, so both overloads write rows shaped the same way.
           sql.Append("     NULL,@UserID,@SetDate,")
           sql.Append("     t0.TokureiName,t0.IsZeigakuOverWrite,t0.IsZeigakuDenpyoOmit ")
           sql.Append(" FROM M_ZaiShiwakeDenpyo AS t0 ")
           sql.Append(" LEFT OUTER JOIN (")
           ' The grouped subquery is filtered by the same serial list, so it scans only the
           ' history of the slips being copied.
           sql.Append("  SELECT	JimushoID,NaibuID,SerialNumber,MAX(Renban)+1 AS Renban ")
           sql.Append("  FROM M_ZaiHistory ")
           sql.AppendFormat("  WHERE JimushoID=@JimushoID AND NaibuID=@NaibuID AND SerialNumber IN({0}) ", serialNumberSql)
           sql.Append("  GROUP BY JimushoID,NaibuID,SerialNumber ")
           sql.Append(" ) AS t1 ON ")
           sql.Append("  t1.JimushoID = t0.JimushoID And t1.NaibuID = t0.naibuID And t1.SerialNumber = t0.SerialNumber ")
           ' One history row is written per matching slip row. A serial number with no slip row
           ' produces nothing, and a number repeated in the list matches only once, so no
           ' duplicate history rows arise.
           sql.AppendFormat(" WHERE t0.JimushoID=@JimushoID AND t0.NaibuID=@NaibuID AND t0.SerialNumber IN({0});", serialNumberSql)

           ' Only five parameters are needed, because every slip value is read directly from
           ' M_ZaiShiwakeDenpyo.
           params = New ParameterCollection
           params.Add("@JimushoID", userContext.JimushoID)
           params.Add("@NaibuID", userContext.Komonsaki.NaibuID)
           params.Add("@ActionKbn", actionKbn)
           params.Add("@ActionKinoKbn", actionKinoKbn)
           params.Add("@UserID", userContext.User.UserID)

           ' The inserted row count is returned straight from ExecInsert. The connection choice
           ' works the same way as in the other overload.
           If con Is Nothing Then
               'トランザクションなし
               Return MyBase.ExecInsert(sql.ToString, params, 0)
           Else
               'トランザクションあり
               Return MyBase.ExecInsert(con, trans, sql.ToString, params, 0)
           End If

       End Function

       ''' <summary>
       ''' 資産-会計処理に必要なテーブルから削除
       ''' </summary>
       ''' <param name="userContext">ユーザーコンテキスト</param>
       ''' <param name="serialNumber">連番</param>
       ''' <param name="con">接続オブジェクト（省略可）</param>
       ''' <param name="trans">トランザクション（省略可）</param>
       ''' <returns>更新件数</returns>
       ''' <remarks>資産-会計処理に必要なテーブルから削除処理を行う</remarks>
       ''' <history>
       ''' </history>
       <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
       Public Function DeleteInfoToTanaoroshi(ByVal userContext As UserContextData, ByVal serialNumber As Integer, _
                                       Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing) As Integer

           '戻り値用変数
           Dim ret As Integer = -1

           'SQL文の作成
           Dim sql As New StringBuilder
           ' Every history row for the serial number under the current office and client is
           ' removed, whatever its Renban, so the next insert for that slip starts again at 1.
           sql.Append(" DELETE M_ZaiHistory")
           sql.Append(" WHERE")
           sql.Append("     JimushoID = @jimushoID")
           sql.Append(" AND NaibuID = @naibuID")
           sql.Append(" AND SerialNumber = @serialNumber")

           'パラメータ設定を行う
           Dim params As New ParameterCollection
           ' The lower-case parameter names match the placeholders in this statement.
           params.Add("@jimushoID", userContext.JimushoID)
           params.Add("@naibuID", userContext.Komonsaki.NaibuID)
           params.Add("@serialNumber", serialNumber)

           ' Without a connection the base class runs the delete on its own; otherwise the delete
           ' joins the caller's transaction.
           If con Is Nothing Then
               'トランザクションなし
               ret = MyBase.ExecDelete(sql.ToString, params, 0)
           Else
               'トランザクションあり
               ret = MyBase.ExecDelete(con, trans, sql.ToString, params, 0)
           End If

           Return ret

       End Function

   End Class
