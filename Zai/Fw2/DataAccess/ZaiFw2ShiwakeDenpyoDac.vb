' Reads, counts and deletes journal voucher rows in M_ZaiShiwakeDenpyo for one office (JimushoID)
' and one client (NaibuID), extending the shared voucher DAC. Each public method builds SQL text
' and a named ParameterCollection, then runs it through the inherited ExecSelect, ExecScalar or
' ExecDelete. When no connection is passed, the overload that takes no connection is used;
' otherwise the statement runs on the caller's connection and transaction. Methods that return a
' DataSet pass a private factory that creates the empty typed, case-sensitive DataSet to be
' filled. Calls share no instance state, so any call order works, except that
' CreateQuery_DeleteInfoFw2ShiwakeDenpyo builds the batch DeleteInfoFw2ShiwakeDenpyo runs.
Option Explicit On

Imports System.Data.SqlClient
Imports System.Text
Imports System.Text.RegularExpressions
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library

''' <summary>
'''   仕訳伝票DAC
''' </summary>
''' <remarks></remarks>
Public Class ZaiFw2ShiwakeDenpyoDac
    Inherits Zai.Fw.DataAccess.ZaiShiwakeDenpyoDac

#Region "Select"
    ''' <summary>
    '''   仕訳伝票を取得し、消費税データ作成処理で使用するデータのみを返す関数
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="kikanFrom">検索対象期間From</param>
    ''' <param name="kikanTo">検索対象期間To</param>
    ''' <param name="con">トランザクションコネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">複数ユーザーの同時処理を制御する為のバージョン</param>
    ''' <returns>DataSet(ZaiShiwakeDenpyoDataクラス)</returns>
    ''' <remarks>
    ''' [注意]借方または貸方の消費税入力区分(InputKbn)が"2"であること
    ''' </remarks>
    Public Function SelectInfoFw2Zeikomi(
        ByVal userContext As UserContextData,
        ByVal kikanFrom As Date, ByVal kikanTo As Date,
        Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing,
        Optional ByVal DataVersion As Integer = 0
    ) As DataSet

        ' Returns every column of the live vouchers dated within the period in which either the
        ' debit or the credit side has consumption-tax input kind "2". Rows land in a
        ' ZaiShiwakeDenpyoData built by GetShiwakeZeikomiInfoData.
        Dim Param As New DacBase.ParameterCollection
        Dim sbSql As New StringBuilder
        sbSql.Append("SELECT * ")
        sbSql.Append("FROM  M_ZaiShiwakeDenpyo ")
        ' The office comes straight from the user context, while the client ID comes from the
        ' context's Komonsaki, so the caller must have a client selected.
        sbSql.Append("WHERE JimushoID = @JimushoID AND ")
        sbSql.Append("NaibuID = @NaibuID AND ")
        ' Both bounds are inclusive and are compared as the Date values passed in, with no day-end
        ' expansion, unlike the string bounds used by later methods.
        sbSql.Append("DenpyoDate >= @KikanFrom AND DenpyoDate <= @KikanTo AND ")
        sbSql.Append("DeleteKbn = 0 AND ")
        ' One qualifying side is enough: a voucher with debit kind "2" and credit kind "1" is
        ' still returned.
        sbSql.Append("(KariInputKbn = '2' OR KashiInputKbn = '2') ")

        Dim sql As String = sbSql.ToString

        'パラメータセット
        Param.Add("@JimushoID", userContext.JimushoID)
        Param.Add("@NaibuID", userContext.Komonsaki.NaibuID)
        Param.Add("@KikanFrom", kikanFrom)
        Param.Add("@KikanTo", kikanTo)

        ' With no connection the base class runs the query on its own. With one, the caller's
        ' connection and transaction are used, so uncommitted rows of that transaction are
        ' visible.
        If con Is Nothing Then
            Return ExecSelect(sql, Param, AddressOf GetShiwakeZeikomiInfoData, DataVersion)
        Else
            Return ExecSelect(con, trans, sql, Param, AddressOf GetShiwakeZeikomiInfoData, DataVersion)
        End If
    End Function

    ''' <summary>
    '''   DataSet返却関数
    ''' </summary>
    ''' <remarks></remarks>
    Private Function GetShiwakeZeikomiInfoData() As DataSet

        ' Case-sensitive comparison applies to later Select and filter operations on this DataSet,
        ' so values differing only in letter case stay distinct.
        Dim Ds As DataSet = New Zai.Fw.Data.ZaiShiwakeDenpyoData
        Ds.CaseSensitive = True

        Return Ds

    End Function

    ''' <summary>
    '''   仕訳伝票マスタから部門が使用されているか件数を取得する
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="bumonNaibuID">部門内部ID</param>
    ''' <param name="con">コネクション情報</param>
    ''' <param name="trans">トランザクション情報</param>
    ''' <param name="dataVersion">データバージョン</param>
    ''' <returns>件数</returns>
    ''' <remarks></remarks>
    Public Shadows Function SelectInfoFw2ChkBumon(
        jimushoID As String _
        , naibuID As Integer _
        , bumonNaibuID As Integer _
        , Optional con As SqlConnection = Nothing _
        , Optional trans As SqlTransaction = Nothing _
        , Optional dataVersion As Integer = 0
    ) As Integer

        ' Counts rows for the client whose debit or credit department equals bumonNaibuID, giving
        ' zero when the department is unused. Shadows hides every base member of this name, so a
        ' call through a base-typed variable reaches the base version. DeleteKbn is not filtered,
        ' so logically deleted rows still count.
        Dim param As New DacBase.ParameterCollection

        Dim sbSql As New StringBuilder
        sbSql.Append("SELECT COUNT(*) ")
        sbSql.Append("FROM M_ZaiShiwakeDenpyo ")
        sbSql.Append("WHERE JimushoID = @JimushoID ")
        sbSql.Append("AND ")
        sbSql.Append("NaibuID = @NaibuID ")
        sbSql.Append("AND ")
        sbSql.Append("( ")
        ' The same value is bound under two parameter names, one for each side, so either match is
        ' enough.
        sbSql.Append("KariBumonNaibuID = @KariBumonNaibuID ")
        sbSql.Append("OR KashiBumonNaibuID = @KashiBumonNaibuID )")

        param.Add("@JimushoID", jimushoID)
        param.Add("@NaibuID", naibuID)
        param.Add("@KariBumonNaibuID", bumonNaibuID)
        param.Add("@KashiBumonNaibuID", bumonNaibuID)

        ' The scalar COUNT is converted implicitly to the Integer return value.
        If (con Is Nothing) Then
            Return ExecScalar(sbSql.ToString, param, dataVersion)
        Else
            Return ExecScalar(con, trans, sbSql.ToString, param, dataVersion)
        End If

    End Function


    ''' <summary>
    '''   補助科目が存在するか件数取得
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="kamokuNaibuID">科目内部ID</param>
    ''' <param name="hojoNaibuID">補助科目内部ID</param>
    ''' <param name="con">コネクション情報</param>
    ''' <param name="trans">トランザクション情報</param>
    ''' <param name="dataVersion">データバージョン</param>
    ''' <returns>件数</returns>
    ''' <remarks></remarks>

    Public Shadows Function SelectInfoFw2ChkHojo(
        JimushoID As String, naibuID As Integer, kamokuNaibuID As Integer, hojoNaibuID As Integer,
        Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing,
        Optional ByVal dataVersion As Integer = 0) As Integer

        '仕訳伝票マスタ参照
        Dim Param As New DacBase.ParameterCollection
        ' Counts rows where the account and sub-account match as a pair on the same side. Deleted
        ' rows are included, as in the department check.
        Dim sbSql As New StringBuilder
        sbSql.Append("SELECT COUNT(*) ")
        sbSql.Append("FROM M_ZaiShiwakeDenpyo ")
        sbSql.Append("WHERE JimushoID = @JimushoID ")
        sbSql.Append("AND ")
        sbSql.Append("NaibuID = @NaibuID ")
        sbSql.Append("AND ")
        sbSql.Append("( ")
        ' A debit of account 100 with sub-account 5 matches (100, 5). A debit of account 100 with
        ' sub-account 7 against a credit with sub-account 5 does not, because each pair is tested
        ' within one side.
        sbSql.Append("(KariKamokuNaibuID = @KamokuNaibuID ")
        sbSql.Append("AND KariHojoNaibuID = @HojoNaibuID) ")
        sbSql.Append("OR ")
        sbSql.Append("(KashiKamokuNaibuID = @KamokuNaibuID ")
        sbSql.Append("AND KashiHojoNaibuID = @HojoNaibuID))")

        'パラメータをセット
        Param.Add("@JimushoID", JimushoID)
        Param.Add("@NaibuID", naibuID)
        Param.Add("@KamokuNaibuID", kamokuNaibuID)
        Param.Add("@HojoNaibuID", hojoNaibuID)

        If (con Is Nothing) Then
            Return ExecScalar(sbSql.ToString, Param, dataVersion)
        Else
            Return ExecScalar(con, trans, sbSql.ToString, Param, dataVersion)
        End If

    End Function

    ''' <summary>
    '''   伝票が存在するか件数取得
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="kamokuNaibuID">科目内部ID</param>
    ''' <param name="con">コネクション情報</param>
    ''' <param name="trans">トランザクション情報</param>
    ''' <param name="dataVersion">データバージョン</param>
    ''' <returns>件数</returns>
    ''' <remarks></remarks>
    Public Shadows Function SelectInfoFw2Denpyo(
        jimushoID As String, naibuID As Integer, kamokuNaibuID As Integer,
        Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing,
        Optional ByVal dataVersion As Integer = 0) As Integer

        Dim Param As New DacBase.ParameterCollection

        ' Counts the client's rows that use the account on either side, whatever the sub-account
        ' or DeleteKbn. A non-zero result means the account appears in at least one voucher.
        Dim sbSql As New StringBuilder
        sbSql.Append("SELECT COUNT(*) ")
        sbSql.Append("FROM M_ZaiShiwakeDenpyo ")
        sbSql.Append("WHERE JimushoID = @JimushoID ")
        sbSql.Append("AND ")
        sbSql.Append("NaibuID = @NaibuID ")
        sbSql.Append("AND ")
        sbSql.Append("( ")
        sbSql.Append("KariKamokuNaibuID = @KamokuNaibuID ")
        sbSql.Append("OR ")
        sbSql.Append("KashiKamokuNaibuID = @KamokuNaibuID )")

        Param.Add("@JimushoID", jimushoID)
        Param.Add("@NaibuID", naibuID)
        Param.Add("@KamokuNaibuID", kamokuNaibuID)

        If (con Is Nothing) Then
            Return ExecScalar(sbSql.ToString, Param, dataVersion)
        Else
            Return ExecScalar(con, trans, sbSql.ToString, Param, dataVersion)
        End If

    End Function
#End Region

#Region "Delete"
    ''' <summary>
    '''   伝票テーブル削除(事務所ID,内部ID,伝票日付,)
    ''' </summary>
    ''' <param name="jimushoID">請求更新対象の事務所ID</param>
    ''' <param name="naibuID">請求更新対象の内部ID</param>
    ''' <param name="fromDate">開始日</param>
    ''' <param name="toDate">終了日</param>
    ''' <param name="allDateKbn">全期間フラグ</param>
    ''' <param name="deleteKbn">削除区分フラグ</param>
    ''' <param name="kessanKbn">決算区分</param>
    ''' <param name="actionKinoKbn">操作機能区分</param>
    ''' <param name="userID">ユーザーID</param>
    ''' <param name="con">コネクション情報</param>
    ''' <param name="trans">トランザクション情報</param>
    ''' <param name="dataVersion">データバージョン</param>
    ''' <returns>処理件数</returns>
    ''' <remarks></remarks>
    Public Shadows Function DeleteInfoFw2ShiwakeDenpyo(
           jimushoID As String _
           , naibuID As Integer _
           , fromDate As Date _
           , toDate As Date _
           , allDateKbn As String _
           , deleteKbn As String _
           , kessanKbn As Integer _
           , actionKinoKbn As String _
           , userID As String _
           , Optional con As SqlConnection = Nothing _
           , Optional trans As SqlTransaction = Nothing _
           , Optional dataVersion As Integer = 0
       ) As Integer

        ' Runs the single batch built by CreateQuery_DeleteInfoFw2ShiwakeDenpyo. Depending on
        ' deleteKbn, that batch holds either the history INSERT followed by the DELETE, or only
        ' the DELETE.
        Dim resultCount As Integer = 0
        Dim query As Zai.Fw.DataAccess.ZaiDacBase.QueryData =
                CreateQuery_DeleteInfoFw2ShiwakeDenpyo(jimushoID, naibuID, fromDate, toDate, allDateKbn, deleteKbn,
                                                 kessanKbn, actionKinoKbn, userID)
        ' Only one ExecDelete call happens, so the accumulation starts from zero and the result is
        ' simply that call's return value.
        If con Is Nothing Then
            resultCount += ExecDelete(query.Query, query.Parameter, dataVersion)
        Else
            resultCount += ExecDelete(con, trans, query.Query, query.Parameter, dataVersion)
        End If

        Return resultCount

    End Function
    ''' <summary>
    '''   伝票テーブル削除(事務所ID,内部ID,期間From,期間To,全期間区分,決算区分)クエリ作成
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="fromDate">期間From</param>
    ''' <param name="toDate">期間To</param>
    ''' <param name="allDateKbn">全期間区分</param>
    ''' <param name="kessanKbn">決算区分</param>
    ''' <param name="actionKinoKbn">操作機能区分</param>
    ''' <param name="userID">操作したユーザーのID</param>
    ''' <returns></returns>
    ''' <remarks>【注意】仕訳伝票マスタの場合は伝票日ベースによって処理する</remarks>
    Public Function CreateQuery_DeleteInfoFw2ShiwakeDenpyo(
                        jimushoID As String, naibuID As Integer, fromDate As Date, toDate As Date,
                        allDateKbn As String, deleteKbn As String, kessanKbn As Integer, actionKinoKbn As String, userID As String) As Zai.Fw.DataAccess.ZaiDacBase.QueryData
        ' Builds the delete batch without running it, so a caller can run the query itself or
        ' combine it with others. One WHERE tail is shared by both statements, so the rows copied
        ' to history are exactly the rows deleted.
        Dim sbSqlWhere As New StringBuilder  'WHERE文以降

        '全期間が1の時
        If allDateKbn.Equals("1") Then
            ' Dates are restricted only when allDateKbn is "1". Any other value removes the date
            ' and closing-kind filters, and the whole client's rows qualify.
            sbSqlWhere.Append(" AND t0.DenpyoDate BETWEEN @FromDate AND @ToDate")
            ' kessanKbn 2 keeps only rows of kind '2'. Any other number, 0 or 1 for example, keeps
            ' rows of kind '0' or '1'.
            If kessanKbn = 2 Then
                sbSqlWhere.Append(" AND t0.KessanKbn='2'")
            Else
                sbSqlWhere.Append(" AND t0.KessanKbn IN('0','1')")
            End If
        End If
        ' With deleteKbn "1" only rows already flagged DeleteKbn = 1 are targeted. Any other value
        ' targets rows regardless of their flag.
        If deleteKbn.Equals("1") Then
            sbSqlWhere.Append(" AND t0.DeleteKbn=@DeleteKbn")
        End If
        ' The semicolon ends the tail, which separates the INSERT from the following DELETE when
        ' both are in the batch.
        sbSqlWhere.Append(";")
        'SQL作成
        Dim sbSql As New StringBuilder
        ' Unless only flagged rows are being purged, each row is first copied into M_ZaiHistory.
        ' The copy must come before the DELETE, or there would be nothing left to copy.
        If Not deleteKbn.Equals("1") Then
            sbSql.Append("INSERT INTO M_ZaiHistory ")
            ' The INSERT has no column list, so this SELECT's column order must match
            ' M_ZaiHistory's column order exactly. Any column added to either table needs a
            ' matching change here.
            sbSql.Append(" SELECT t0.JimushoID,t0.NaibuID,t0.SerialNumber,ISNULL(t1.Renban, 1),")
            ' Each history row is stamped with action kind '2', the given user and function kind,
            ' the current time, and DeleteKbn 1, whatever the source row's own flag was.
            sbSql.Append("     '2' AS ActionKbn,@UserID,GETDATE(),@ActionKinoKbn,")
            sbSql.Append("     1 AS DeleteKbn,t0.KessanKbn,t0.DenpyoNumber,t0.DenpyoDate,")
            sbSql.Append("     t0.KariKamokuNaibuID,t0.KariHojoNaibuID,t0.KariBumonNaibuID,")
            sbSql.Append("     t0.KariKingaku,t0.KariHasseigaku,t0.KariKariUkeShohizei,t0.KariKariBaraiShohizei,")
            sbSql.Append("     t0.KariInputKbn,t0.KariZeiritsuKbn,t0.KariKazeiKbn,t0.KariSeikyuKbn,")
            sbSql.Append("     t0.KashiKamokuNaibuID,t0.KashiHojoNaibuID,t0.KashiBumonNaibuID,")
            sbSql.Append("     t0.KashiKingaku,t0.KashiHasseigaku,t0.KashiKariUkeShohizei,t0.KashiKariBaraiShohizei,")
            sbSql.Append("     t0.KashiInputKbn,t0.KashiZeiritsuKbn,t0.KashiKazeiKbn,t0.KashiSeikyuKbn,")
            sbSql.Append("     t0.Kingaku,t0.Tekiyo,")
            sbSql.Append("     NULL,@UserID,GETDATE(),")
            sbSql.Append("     t0.TokureiName,t0.IsZeigakuOverWrite,t0.IsZeigakuDenpyoOmit ")
            sbSql.Append("FROM M_ZaiShiwakeDenpyo AS t0 ")
            sbSql.Append("LEFT OUTER JOIN(")
            ' This gives the next history sequence per voucher serial. If a serial already has
            ' Renban 1 and 2 in M_ZaiHistory, the new row gets 3. The subquery only has rows
            ' for serials that already appear in the history table; a serial with none gets 1.
            sbSql.Append("     SELECT	JimushoID,NaibuID,SerialNumber,MAX(Renban)+1 AS Renban ")
            sbSql.Append("     FROM	M_ZaiHistory ")
            sbSql.Append("     WHERE	JimushoID=@JimushoID AND NaibuID=@NaibuID ")
            sbSql.Append("     GROUP BY JimushoID,NaibuID,SerialNumber ")
            sbSql.Append(") AS t1 ON ")
            sbSql.Append(" t1.JimushoID=t0.JimushoID AND t1.NaibuID=t0.NaibuID AND t1.SerialNumber=t0.SerialNumber ")
            sbSql.Append("where t0.JimushoID=@JimushoID AND t0.NaibuID=@NaibuID")
            sbSql.Append(sbSqlWhere)
        End If
        ' Runs on the same filter as the history copy. When deleteKbn is "1" this is the only
        ' statement in the batch.
        sbSql.Append("DELETE t0 FROM M_ZaiShiwakeDenpyo AS t0 ")
        sbSql.Append(" WHERE t0.JimushoID=@JimushoID AND t0.NaibuID=@NaibuID")
        sbSql.Append(sbSqlWhere)

        'パラメータセット
        Dim param As New ParameterCollection
        param.Add("@JimushoID", jimushoID)
        param.Add("@NaibuID", naibuID)
        ' The date parameters exist only when the BETWEEN clause was emitted, because both depend
        ' on the same allDateKbn test. The bounds become day-start and day-end text, so every row
        ' dated on toDate is included.
        If allDateKbn.Equals("1") Then
            param.Add("@FromDate", fromDate.ToString("yyyy/MM/dd 00:00:00"))
            param.Add("@ToDate", toDate.ToString("yyyy/MM/dd 23:59:59"))
        End If
        If deleteKbn.Equals("1") Then param.Add("@DeleteKbn", 1)
        ' Added in every case, although only the history INSERT refers to them. When deleteKbn is
        ' "1" they are bound but unused.
        param.Add("@ActionKinoKbn", actionKinoKbn)
        param.Add("@UserID", userID)

        ' The SQL text and its parameters travel together, so one cannot be run without the other.
        Dim query As New Zai.Fw.DataAccess.ZaiDacBase.QueryData
        query.Query = sbSql.ToString
        query.Parameter = param

        Return query
    End Function

#End Region

#Region "取得値チェック関数"

#End Region

#Region "その他の更新"

#End Region

#Region "画面単位の検索関数"
    ''' <summary>
    '''   「振伝の削除」画面にて使用する仕訳伝票を取得する
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="gyoshuKbn">業種区分</param>
    ''' <param name="con">コネクション情報</param>
    ''' <param name="trans">トランザクション情報</param>
    ''' <param name="DataVersion">複数ユーザーの同時処理を制御する為のバージョン</param>
    ''' <returns>DataSet(CZaiShikinGuriShukeiDataクラス)</returns>
    ''' <remarks></remarks>
    Public Function SelectFw2ShiwakeDenpyoJoinShikinGuriName(ByVal jimushoID As String, ByVal naibuID As Integer,
                                                        ByVal gyoshuKbn As String,
                                                        Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing,
                                                       Optional ByVal DataVersion As Integer = 0) As DataSet
        ' The filtering and the join are done by the stored procedure. The method only binds the
        ' three values and names the procedure for the base class to run.
        Dim Param As New DacBase.ParameterCollection
        Param.Add("@JimushoID", jimushoID)
        Param.Add("@NaibuID", naibuID)
        Param.Add("@GyoshuKbn", gyoshuKbn)
        If con Is Nothing Then
            Return Me.ExecSelect(CommandType.StoredProcedure, "UP_ZaiFw2GetShiwakeDenpyoJoinShikinGuriName", Param, AddressOf Me.GetShikinGuriShukeiData, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, CommandType.StoredProcedure, "UP_ZaiFw2GetShiwakeDenpyoJoinShikinGuriName", Param, AddressOf Me.GetShikinGuriShukeiData, DataVersion)
        End If
    End Function


    ''' <summary>
    '''   [資金集計表]DataSet返却関数
    ''' </summary>
    ''' <remarks></remarks>
    Private Function GetShikinGuriShukeiData() As DataSet

        ' Shared by SelectFw2ShiwakeDenpyoJoinShikinGuriName and SelectInfoFw2VShiwakeDenpyoUmu,
        ' so both results come back as CZaiShikinGuriShukeiData.
        Dim ds As DataSet = New Zai.Fw2.Data.CZaiShikinGuriShukeiData()
        ds.CaseSensitive = True

        Return ds
    End Function

    ''' <summary>
    '''   合併対象分の仕訳伝票情報を取得
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="fromDate">仕訳日付FROM</param>
    ''' <param name="toDate">仕訳日付TO</param>
    ''' <param name="naibuTorihikiKbn">内部取引区分</param>
    ''' <param name="fromMonth">決算</param>
    ''' <param name="toMonth">決算</param>
    ''' <param name="con">コネクション情報</param>
    ''' <param name="trans">トランザクション情報</param>
    ''' <param name="DataVersion">複数ユーザーの同時処理を制御する為のバージョン</param>
    ''' <returns>DataSet(ZaiShiwakeDenpyoDataクラス)</returns>
    ''' <remarks>該当のデータが存在しない場合は、0レコードのDataSetを返す</remarks>
    Public Function SelectInfoFw2GappeiTaishou(
                    ByVal jimushoID As String, ByVal naibuID As Integer, ByVal fromDate As Date, ByVal toDate As Date,
                    ByVal naibuTorihikiKbn As Boolean, ByVal fromMonth As Integer, ByVal toMonth As Integer,
                    Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing,
                     Optional ByVal DataVersion As Integer = 0) As DataSet

        ' Bounds are sent as text with the time appended: fromDate becomes its date followed by "
        ' 0:00:00", and toDate its date followed by " 23:59:59", so both whole days fall inside
        ' BETWEEN.
        Dim strStartDate As String = String.Format("{0}{1}", fromDate.ToString("yyyy/MM/dd"), " 0:00:00")
        Dim strEndDate As String = String.Format("{0}{1}", toDate.ToString("yyyy/MM/dd"), " 23:59:59")

        'SQL文作成
        Dim Param As New DacBase.ParameterCollection
        Dim sbSql As New StringBuilder
        sbSql.Append("SELECT JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, NaibuTorihikiKbn, InputSortNumber, ")
        sbSql.Append("DenpyoNumber, DenpyoDate, KariKamokuNaibuID, KariHojoNaibuID, KariBumonNaibuID, KariKingaku, ")
        sbSql.Append("KariInputKbn, KariZeiritsuKbn, KariKazeiKbn, KariSeikyuKbn, KashiKamokuNaibuID, KashiHojoNaibuID, ")
        sbSql.Append("KashiBumonNaibuID, KashiKingaku, KashiInputKbn, KashiZeiritsuKbn, KashiKazeiKbn, KashiSeikyuKbn, ")
        sbSql.Append("Kingaku, Tekiyo, KakuninMarkNaibuID, InputStyleKbn, ModeKbn, RowVersion, LastUpdateUserID, ")
        sbSql.Append("LastUpdateTime ")
        sbSql.Append("FROM M_ZaiShiwakeDenpyo ")
        sbSql.Append("WHERE M_ZaiShiwakeDenpyo.JimushoID = @JimushoID AND ")
        sbSql.Append("M_ZaiShiwakeDenpyo.NaibuID = @NaibuID AND ")
        sbSql.Append("M_ZaiShiwakeDenpyo.DenpyoDate BETWEEN @FromDate AND @ToDate AND ")
        sbSql.Append("M_ZaiShiwakeDenpyo.DeleteKbn = 0")

        ' When internal transactions are not wanted, only rows with NaibuTorihikiKbn 0 remain.
        ' Passing True removes this filter.
        If naibuTorihikiKbn = False Then
            sbSql.Append(" AND M_ZaiShiwakeDenpyo.NaibuTorihikiKbn = 0")
        End If

        ' Month 13 marks the closing month. If neither bound is 13, closing rows (kind 2) are
        ' excluded. If both are 13, only closing rows remain. A mixed range such as 4 to 13 adds
        ' no kind filter, so every kind is returned.
        If Not fromMonth = 13 AndAlso Not toMonth = 13 Then
            sbSql.Append(" AND M_ZaiShiwakeDenpyo.KessanKbn <> 2")
        ElseIf fromMonth = 13 AndAlso toMonth = 13 Then
            sbSql.Append(" AND M_ZaiShiwakeDenpyo.KessanKbn = 2")
        End If

        '入力順で昇順ソート
        sbSql.Append(" ORDER BY InputSortNumber ASC")

        'パラメータをセット
        Param.Add("@JimushoID", jimushoID)
        Param.Add("@NaibuID", naibuID)
        Param.Add("@FromDate", strStartDate)
        Param.Add("@ToDate", strEndDate)

        If con Is Nothing Then
            Return ExecSelect(sbSql.ToString, Param, AddressOf GetGappeiTaishouData, DataVersion)
        Else
            Return ExecSelect(con, trans, sbSql.ToString, Param, AddressOf GetGappeiTaishouData, DataVersion)
        End If
    End Function

    ''' <summary>
    '''   [合併対象仕訳伝票データセット]DataSet返却関数
    ''' </summary>
    ''' <remarks></remarks>
    Private Function GetGappeiTaishouData() As DataSet

        Dim Ds As DataSet = New Zai.Fw.Data.ZaiShiwakeDenpyoData
        Ds.CaseSensitive = True

        Return Ds

    End Function

#Region "単位税込モジュール"

    ''' <summary>
    ''' 単位情報DataSetを取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetCZaiTannitsuInfoData() As DataSet
        ' Rows added without a TanitsuUIKanriID get one from the DataSet, numbered upward from 1,
        ' so rows in this DataSet can be told apart locally.
        Dim ds As New Zai.Fw.Data.CZaiTannitsuInfoData()
        ds.CaseSensitive = True
        ds.C_ZaiTannitsuInfo.Columns("TanitsuUIKanriID").AutoIncrement = True
        ds.C_ZaiTannitsuInfo.Columns("TanitsuUIKanriID").AutoIncrementSeed = 1
        Return ds
    End Function

    ''' <summary>
    ''' 単位情報取得
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="denpyoDateFrom">伝票日付FROM</param>
    ''' <param name="denpyoDateTo">伝票日付TO</param>
    ''' <param name="inputKbn">消費税入力区分</param>
    ''' <param name="shiwakeSortNumber">仕訳ソート番号</param>
    ''' <param name="serialNumber">シリアル番号</param>
    ''' <param name="rowVersion">行バージョン</param>
    ''' <param name="con">コネクション情報</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="dataVersion">複数ユーザーの同時処理を制御する為のバージョン</param>
    ''' <returns>
    '''   単位モード項目の抽出行1クエリセットしたDataSet
    ''' </returns>
    ''' <remarks></remarks>
    Public Shadows Function SelectInfoFw2ZaiTannitsuInfo(jimushoID As String, naibuID As Integer, denpyoDateFrom As DateTime, denpyoDateTo As DateTime,
                                                   inputKbn As Integer, shiwakeSortNumber As String, serialNumber As Integer(), rowVersion As String,
                                                   Optional con As SqlConnection = Nothing,
                                                   Optional trans As SqlTransaction = Nothing,
                                                   Optional dataVersion As Integer = 0) As DataSet
        'SQLシェル
        Dim sbSql As New StringBuilder
        'SQLの取得
        Using sr As New IO.StreamReader(Me.GetType.Assembly.GetManifestResourceStream(Me.GetType(), "GetShiwakeDenpyo.sql"), Encoding.GetEncoding("Shift-Jis"))
            ' The base SQL is the embedded resource "GetShiwakeDenpyo.sql", looked up in the
            ' namespace of the runtime type and decoded as Shift-JIS. Everything appended below
            ' starts with AND or ORDER BY, so the resource must end inside its WHERE clause and
            ' expose the aliases T and TP and a Tsukisu column.
            sbSql.Append(sr.ReadToEnd())
            sr.Close()
        End Using
        'Where文にシリアル番号を追加
        If serialNumber IsNot Nothing AndAlso serialNumber.Length <> 0 Then
            ' The serial numbers are written straight into the text. Integers give only digits and
            ' minus signs, so an array of 5 and 9 yields " AND T.SerialNumber IN (5,9)". Nothing
            ' or an empty array adds no serial filter.
            sbSql.AppendFormat(" AND T.SerialNumber IN ({0})",
                                   String.Join(",", serialNumber.Select(Function(i) i.ToString()).ToArray))
        End If
        '前回のバージョンに置き換え
        If rowVersion IsNot Nothing AndAlso Not rowVersion.Equals(String.Empty) Then
            '行バージョンは数値リテラルのみ許可する
            If Not Regex.IsMatch(rowVersion, "^-?(0[xX])?[0-9A-Fa-f]+$") Then
                ' The version is put into the SQL as literal text, so anything other than an
                ' optional minus sign, an optional 0x prefix and hexadecimal digits is refused.
                ' "0x1A2B" passes, while text containing spaces or semicolons throws.
                Throw New ArgumentException("rowVersion")
            End If
            ' Keeps rows whose previous version, or else their current version, is newer than the
            ' given one. Rows whose version falls inside any range recorded in
            ' T_ZaiShiwakeDenpyoInsert are then dropped.
            sbSql.AppendFormat(" AND COALESCE(TP.PreRowVersion,T.RowVersion) > CONVERT(TIMESTAMP, {0}) AND ", rowVersion)
            sbSql.Append("NOT EXISTS(SELECT * FROM T_ZaiShiwakeDenpyoInsert AS INS ")
            sbSql.Append("WHERE INS.JimushoID=T.JimushoID AND INS.NaibuID=T.NaibuID AND ")
            sbSql.Append("    COALESCE(TP.PreRowVersion,T.RowVersion) BETWEEN INS.RowVersionFrom AND INS.RowVersionTo)")
        End If
        '並び順が「入力順」の場合
        If shiwakeSortNumber = "0" Then
            ' Input order sorts by InputSortNumber, with SerialNumber breaking ties. A
            ' shiwakeSortNumber other than "0", "1" or "2" adds no ORDER BY, so the row order is
            ' left to the server.
            sbSql.Append(" ORDER BY T.InputSortNumber ASC, T.SerialNumber ASC")
            '並び順が「伝票日順」の場合
        ElseIf shiwakeSortNumber = "1" Then
            ' Date order groups by the month count first, then sorts by voucher date and number,
            ' with input order and serial breaking ties.
            sbSql.Append(" ORDER BY [Tsukisu] ASC, T.DenpyoDate ASC, T.DenpyoNumber ASC, T.InputSortNumber ASC, T.SerialNumber ASC")

            '並び順が「伝票番号順」の場合
        ElseIf shiwakeSortNumber = "2" Then
            ' Number order groups by the month count first, then sorts by voucher number, with the
            ' same tie-breakers.
            sbSql.Append(" ORDER BY [Tsukisu] ASC, T.DenpyoNumber ASC, T.InputSortNumber ASC, T.SerialNumber ASC")
        End If
        'パラメータ作成
        Dim param As New ParameterCollection
        ' These names must match the parameters the resource SQL uses, since this method never
        ' sees that text.
        param.Add("@JimushoID", jimushoID)
        param.Add("@NaibuID", naibuID)
        ' Each bound becomes date text running from the first day's start to the last day's
        ' 23:59:59.
        param.Add("@DenpyoDateFrom", denpyoDateFrom.ToString("yyyy/MM/dd 00:00:00"))
        param.Add("@DenpyoDateTo", denpyoDateTo.ToString("yyyy/MM/dd 23:59:59"))
        param.Add("@InputKbn", inputKbn)
        'クエリ実行
        If con Is Nothing Then
            Return ExecSelect(sbSql.ToString, param, AddressOf GetCZaiTannitsuInfoData, dataVersion)
        Else
            Return ExecSelect(con, trans, sbSql.ToString, param, AddressOf GetCZaiTannitsuInfoData, dataVersion)
        End If
    End Function

    ''' <summary>
    ''' 最終シリアル番号を取得
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="con">コネクション情報</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="dataVersion">複数ユーザーの同時処理を制御する為のバージョン</param>
    ''' <returns>連番</returns>
    ''' <remarks></remarks>
    Public Shadows Function SelectInfoFw2MaxSerialNumber(jimushoID As String, naibuID As Integer,
                                                   Optional con As SqlConnection = Nothing,
                                                   Optional trans As SqlTransaction = Nothing,
                                                   Optional dataVersion As Integer = 0) As Integer
        ' Hands the work to a new instance of the base DAC rather than to Me. The caller's
        ' connection, transaction and version are passed through, so the lookup still runs in the
        ' same transaction.
        Dim shiwake As New Zai.Fw.DataAccess.ZaiShiwakeDenpyoDac
        Return shiwake.GetMaxSerialNumber(jimushoID, naibuID, con, trans, dataVersion)
    End Function

#End Region

    ''' <summary>
    '''   仕訳伝票マスタの入力順の最大値を取得
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="fromJigyoNendo">事業年度(開始)</param>
    ''' <param name="toJigyoNendo">事業年度(終了)</param>
    ''' <param name="con">コネクション情報</param>
    ''' <param name="trans">トランザクション情報</param>
    ''' <param name="dataVersion">データバージョン</param>
    ''' <returns>仕訳入力順の最大値</returns>
    ''' <remarks></remarks>
    Public Shadows Function SelectInfoFw2MaxInputSortNumber(
        ByVal jimushoID As String, ByVal naibuID As Integer,
        fromJigyoNendo As Date, toJigyoNendo As Date,
        Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing,
        Optional ByVal dataVersion As Integer = 0) As Integer

        ' Finds the highest input order among the client's rows dated within the inclusive range,
        ' deleted rows included.
        Dim Param As New DacBase.ParameterCollection

        Dim sbSql As New StringBuilder
        sbSql.Append("SELECT MAX(InputSortNumber) ")
        sbSql.Append("FROM M_ZaiShiwakeDenpyo ")
        sbSql.Append("WHERE JimushoID = @JimushoID ")
        sbSql.Append("AND ")
        sbSql.Append("NaibuID = @NaibuID ")
        sbSql.Append("AND ")
        sbSql.Append("@FromJigyoNendo <= DenpyoDate ")
        sbSql.Append("AND ")
        sbSql.Append("DenpyoDate <= @ToJigyoNendo")

        Param.Add("@JimushoID", jimushoID)
        Param.Add("@NaibuID", naibuID)
        Param.Add("@FromJigyoNendo", fromJigyoNendo)
        Param.Add("@ToJigyoNendo", toJigyoNendo)

        If (con Is Nothing) Then
            ' MAX yields NULL when no row matches, so the scalar goes through NullReplace.NInt
            ' before being returned as an Integer.
            Return NullReplace.NInt(ExecScalar(sbSql.ToString, Param, dataVersion))
        Else
            Return NullReplace.NInt(ExecScalar(con, trans, sbSql.ToString, Param, dataVersion))
        End If

    End Function

    ''' <summary>
    '''   仕訳伝票マスタの伝票番号の最大値を取得
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="month">月</param>
    ''' <param name="kessanKbn">決算区分</param>
    ''' <param name="con">コネクション情報</param>
    ''' <param name="trans">トランザクション情報</param>
    ''' <param name="dataVersion">データバージョン</param>
    ''' <returns>伝票番号の最大値</returns>
    ''' <remarks></remarks>
    Public Shadows Function SelectInfoFw2MaxDenpyoNumber(
        ByVal jimushoID As String, ByVal naibuID As Integer,
        ByVal month As Integer, ByVal kessanKbn As String,
        Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing,
        Optional ByVal dataVersion As Integer = 0) As Integer

        ' Finds the highest voucher number for one calendar month, split between closing and
        ' non-closing rows.
        Dim Param As New DacBase.ParameterCollection

        Dim sbSql As New StringBuilder
        sbSql.Append("SELECT MAX(DenpyoNumber) ")
        sbSql.Append("FROM M_ZaiShiwakeDenpyo ")
        sbSql.Append("WHERE JimushoID = @JimushoID ")
        sbSql.Append("AND ")
        sbSql.Append("NaibuID = @NaibuID ")
        sbSql.Append("AND ")
        ' Only the month part is compared, so month 4 matches April rows of every year the client
        ' has.
        sbSql.Append("MONTH(DenpyoDate) = @Month ")
        sbSql.Append("AND ")
        ' Only the exact string "2" selects closing rows. Any other value, Nothing included,
        ' selects all other kinds.
        If "2".Equals(kessanKbn) Then
            sbSql.Append("KessanKbn = '2'")
        Else
            sbSql.Append("KessanKbn <> '2'")
        End If

        Param.Add("@JimushoID", jimushoID)
        Param.Add("@NaibuID", naibuID)
        Param.Add("@Month", month)

        If con Is Nothing Then
            Return NullReplace.NInt(ExecScalar(sbSql.ToString, Param, dataVersion))
        Else
            Return NullReplace.NInt(ExecScalar(con, trans, sbSql.ToString, Param, dataVersion))
        End If

    End Function

    ''' <summary>
    '''   Ｖ_仕訳伝票（出力用）存在確認
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="searchKiKbn">検索期区分</param>
    ''' <param name="tokiFromDate">今期開始年月日</param>
    ''' <param name="tokiToDate">今期終了年月日</param>
    ''' <param name="yokukiFromDate">翌期開始年月日</param>
    ''' <param name="yokukiToDate">翌期終了年月日</param>
    ''' <param name="con">コネクション情報</param>
    ''' <param name="trans">トランザクション情報</param>
    ''' <param name="dataVersion">データバージョン</param>
    ''' <returns>該当する仕訳伝票のDataSet</returns>
    ''' <remarks></remarks>
    Public Shadows Function SelectInfoFw2VShiwakeDenpyoUmu(
        ByVal jimushoID As String,
        ByVal naibuID As Integer,
        ByVal searchKiKbn As Integer,
        ByVal tokiFromDate As Date, ByVal tokiToDate As Date,
        ByVal yokukiFromDate As Date, ByVal yokukiToDate As Date,
        Optional ByVal con As SqlClient.SqlConnection = Nothing,
        Optional ByVal trans As SqlClient.SqlTransaction = Nothing,
        Optional ByVal dataVersion As Integer = 0) As DataSet

        ' Returns the listed view columns for live rows in the current period, the next period, or
        ' both. The result lands in the DataSet built by GetShikinGuriShukeiData.
        Dim Sql As String
        Dim param As New Framework.DataAccess.DacBase.ParameterCollection

        param.Add("@JimushoID", jimushoID)
        param.Add("@NaibuID", naibuID)

        ' searchKiKbn 2 selects both periods, 1 selects only the current period, and every other
        ' value selects only the next period.
        If searchKiKbn = 2 Then '今期翌期
            'SQL文作成
            Sql = String.Format("SELECT JimushoID, NaibuID, KessanKbn, InputSortNumber, " _
                & "DenpyoNumber, DenpyoDate, KariKamokuNaibuID, KashiKamokuNaibuID, Kingaku, " _
                & "KariKamokuCodeChar, KashiKamokuCodeChar " _
                & "FROM V_ZaiShiwakeDenpyoOutput " _
                & "WHERE JimushoID = @JimushoID AND " _
                & "NaibuID = @NaibuID AND " _
                & "DenpyoDate BETWEEN {0} AND " _
                & "DeleteKbn = '0'", "@TokiFromDate AND @TokiToDate")
            ' UNION rather than UNION ALL, so a row falling in both ranges appears once.
            Sql += " UNION "
            Sql += String.Format("SELECT JimushoID, NaibuID, KessanKbn, InputSortNumber, " _
                & "DenpyoNumber, DenpyoDate, KariKamokuNaibuID, KashiKamokuNaibuID, Kingaku, " _
                & "KariKamokuCodeChar, KashiKamokuCodeChar " _
                & "FROM V_ZaiShiwakeDenpyoOutput " _
                & "WHERE JimushoID = @JimushoID AND " _
                & "NaibuID = @NaibuID AND " _
                & "DenpyoDate BETWEEN {0} AND " _
                & "DeleteKbn = '0'", "@YokukiFromDate AND @YokukiToDate")
            ' Only the parameters named in the chosen SQL are added. Each bound is date text
            ' padded to cover the whole first and last day.
            param.Add("@TokiFromDate", tokiFromDate.ToString("yyyy/MM/dd 00:00:00"))
            param.Add("@TokiToDate", tokiToDate.ToString("yyyy/MM/dd 23:59:59"))
            param.Add("@YokukiFromDate", yokukiFromDate.ToString("yyyy/MM/dd 00:00:00"))
            param.Add("@YokukiToDate", yokukiToDate.ToString("yyyy/MM/dd 23:59:59"))
        Else
            If searchKiKbn = 1 Then '今期
                'SQL文作成
                Sql = String.Format("SELECT JimushoID, NaibuID, KessanKbn, InputSortNumber, " _
                    & "DenpyoNumber, DenpyoDate, KariKamokuNaibuID, KashiKamokuNaibuID, Kingaku, " _
                    & "KariKamokuCodeChar, KashiKamokuCodeChar " _
                    & "FROM V_ZaiShiwakeDenpyoOutput " _
                    & "WHERE JimushoID = @JimushoID AND " _
                    & "NaibuID = @NaibuID AND " _
                    & "DenpyoDate BETWEEN {0} AND " _
                    & "DeleteKbn = '0'", "@TokiFromDate AND @TokiToDate")
                param.Add("@TokiFromDate", tokiFromDate.ToString("yyyy/MM/dd 00:00:00"))
                param.Add("@TokiToDate", tokiToDate.ToString("yyyy/MM/dd 23:59:59"))
            Else '翌期
                'SQL文作成
                Sql = String.Format("SELECT JimushoID, NaibuID, KessanKbn, InputSortNumber, " _
                    & "DenpyoNumber, DenpyoDate, KariKamokuNaibuID, KashiKamokuNaibuID, Kingaku, " _
                    & "KariKamokuCodeChar, KashiKamokuCodeChar " _
                    & "FROM V_ZaiShiwakeDenpyoOutput " _
                    & "WHERE JimushoID = @JimushoID AND " _
                    & "NaibuID = @NaibuID AND " _
                    & "DenpyoDate BETWEEN {0} AND " _
                    & "DeleteKbn = '0'", "@YokukiFromDate AND @YokukiToDate")
                param.Add("@YokukiFromDate", yokukiFromDate.ToString("yyyy/MM/dd 00:00:00"))
                param.Add("@YokukiToDate", yokukiToDate.ToString("yyyy/MM/dd 23:59:59"))
            End If
        End If

        ' The same SQL runs either way; only the connection and transaction source changes.
        If con Is Nothing Then
            Return ExecSelect(Sql, param, AddressOf GetShikinGuriShukeiData, dataVersion)
        Else
            Return ExecSelect(con, trans, Sql, param, AddressOf GetShikinGuriShukeiData, dataVersion)
        End If

    End Function

    ''' <summary>
    '''   ふせん貼付伝票が存在するか件数取得
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="KikanFrom">期間FROM</param>
    ''' <param name="KikanTo">期間TO</param>
    ''' <param name="FusenColorKbn">ふせん色区分</param>
    ''' <param name="KessanShiwakeKbn">決算仕訳区分</param>
    ''' <param name="tsukisuFrom">月数From</param>
    ''' <param name="tsukisuTo">月数To</param>
    ''' <param name="con">コネクション情報</param>
    ''' <param name="trans">トランザクション情報</param>
    ''' <param name="dataVersion">データバージョン</param>
    ''' <returns>件数</returns>
    ''' <remarks></remarks>
    Public Shadows Function GetFusenDenpyoCount(
        JimushoID As String _
        , naibuID As Integer _
        , KikanFrom As Date _
        , KikanTo As Date _
        , FusenColorKbn As Integer _
        , KessanShiwakeKbn As Integer _
        , tsukisuFrom As Integer _
        , Optional ByVal tsukisuTo As Integer = Nothing _
        , Optional ByVal con As SqlConnection = Nothing _
        , Optional ByVal trans As SqlTransaction = Nothing _
        , Optional ByVal dataVersion As Integer = 0
    ) As Integer

        ' Counts live vouchers in the period that carry a sticky note of the chosen color,
        ' narrowed by closing kind according to the month range. Some combinations return 0
        ' without querying.
        Dim param As New DacBase.ParameterCollection
        Dim Sql As New StringBuilder

        Sql.Append("SELECT COUNT(*) ")
        ' Although this is an outer join, the color condition added below rejects the NULLs of
        ' unmatched rows, so only vouchers that have a sticky note are counted.
        Sql.Append("FROM M_ZaiShiwakeDenpyo AS S01 LEFT OUTER JOIN M_ZaiFusen AS F01 ON ")
        Sql.Append("S01.JimushoID = F01.JimushoID AND S01.NaibuID = F01.NaibuID AND S01.SerialNumber = F01.SerialNumber ")
        Sql.Append("WHERE S01.JimushoID = @JimushoID AND S01.NaibuID = @NaibuID AND S01.DenpyoDate Between @KikanFrom AND @KikanTo AND S01.DeleteKbn = 0 ")

        '「ふせん色を指定する」のチェックが入っていない場合は全ての色を検索する
        If FusenColorKbn = 0 Then
            ' Color 0 means no color was chosen, and the four stored colors '0' to '3' are all
            ' accepted.
            Sql.Append("AND (F01.FusenColorKbn = '0' OR F01.FusenColorKbn = '1' OR F01.FusenColorKbn = '2' OR F01.FusenColorKbn = '3') ")
        Else
            Sql.Append("AND F01.FusenColorKbn = @FusenColorKbn ")
        End If

        '期間TOが入力されている場合
        If tsukisuTo <> Nothing Then
            ' tsukisuTo left out is 0, which takes the single-month branch below. For a range such
            ' as 1 to 12, ordinary-only keeps kind '0', and otherwise kinds '0' and '1' are kept.
            If 1 <= tsukisuFrom AndAlso tsukisuTo <= 12 Then
                '1～12月が入力された場合
                '決算区分チェック(普通仕訳のみの判定)
                If KessanShiwakeKbn = 0 Then
                    Sql.Append("AND S01.KessanKbn = '0'")
                Else
                    Sql.Append("AND (S01.KessanKbn = '0' OR S01.KessanKbn = '1')")
                End If
            ElseIf tsukisuFrom.Equals(13) AndAlso tsukisuTo.Equals(13) AndAlso KessanShiwakeKbn = 1 Then
                '決算月から決算月までかつ「決算，試算表への出力する」の場合
                Sql.Append("AND S01.KessanKbn = '2'")
            Else
                ' For 13 to 13, ordinary-only cannot match anything. For a range ending at 13 such
                ' as 5 to 13, ordinary-only keeps kind '0'. With closing output on, a range like 5
                ' to 13 adds no kind filter, so every kind counts.
                If tsukisuFrom.Equals(13) AndAlso tsukisuTo.Equals(13) AndAlso KessanShiwakeKbn = 0 Then
                    '決算月から決算月かつ「決算，試算表への出力しない」の場合(該当データなし)
                    Return 0
                ElseIf tsukisuTo.Equals(13) AndAlso KessanShiwakeKbn = 0 Then
                    '13月の場合
                    Sql.Append("AND S01.KessanKbn = '0'")
                End If
            End If
        Else
            ' For one month: month 13 either keeps closing rows, with output on, or returns 0.
            ' Months 1 to 12 filter as in the range case.
            If tsukisuFrom.Equals(13) AndAlso KessanShiwakeKbn = 1 Then
                '決算月でかつ「決算，試算表への出力する」の場合
                Sql.Append("AND S01.KessanKbn = '2'")
            ElseIf tsukisuFrom.Equals(13) AndAlso KessanShiwakeKbn = 0 Then
                '決算月でかつ「決算，試算表への出力しない」の場合(該当データなし)
                Return 0
            Else
                '決算月でもなく、１～１２月の任意の月の場合
                '決算区分チェック(普通仕訳のみの判定)
                If KessanShiwakeKbn = 0 Then
                    Sql.Append("AND S01.KessanKbn = '0'")
                Else
                    Sql.Append("AND (S01.KessanKbn = '0' OR S01.KessanKbn = '1')")
                End If
            End If
        End If

        param.Add("@JimushoID", JimushoID)
        param.Add("@NaibuID", naibuID)
        param.Add("@KikanFrom", KikanFrom)
        param.Add("@KikanTo", KikanTo)
        ' The screen's color value is one above the stored one, so 3 binds '2'. The parameter is
        ' always bound, even when the all-colors branch never uses it.
        param.Add("@FusenColorKbn", FusenColorKbn - 1)

        If (con Is Nothing) Then
            Return ExecScalar(Sql.ToString, param, dataVersion)
        Else
            Return ExecScalar(con, trans, Sql.ToString, param, dataVersion)
        End If

    End Function

    ''' <summary>
    '''   仕訳伝票マスタから透明伝票を削除する
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="fromDate">FROM日付</param>
    ''' <param name="toDate">TO日付</param>
    ''' <param name="con">コネクション情報</param>
    ''' <param name="trans">トランザクション情報</param>
    ''' <param name="dataVersion">データバージョン</param>
    ''' <returns>削除件数</returns>
    ''' <remarks></remarks>
    Public Shadows Function DeleteInfoFw2TokiSakujoDenpyo(jimushoID As String, naibuID As Integer, fromDate As Date, toDate As Date, _
                                            Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                            Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                            Optional ByVal dataVersion As Integer = 0) As Integer
        ' Physically removes only rows already flagged DeleteKbn = 1 in the date range. Unlike
        ' DeleteInfoFw2ShiwakeDenpyo, no history copy is written.
        Dim param As New DacBase.ParameterCollection

        param.Add("@JimushoID", jimushoID)
        param.Add("@NaibuID", naibuID)
        param.Add("@FromDate", fromDate.ToString("yyyy/MM/dd 00:00:00"))
        param.Add("@ToDate", toDate.ToString("yyyy/MM/dd 23:59:59"))

        If con Is Nothing Then
            ' Both branches send the same statement, and the bounds are widened to cover the whole
            ' first and last day.
            Return ExecDelete("DELETE M_ZaiShiwakeDenpyo " & _
                            " WHERE JimushoID = @JimushoID " & _
                            "   AND NaibuID = @NaibuID " & _
                            "   AND DeleteKbn = 1 " & _
                            "   AND DenpyoDate BETWEEN @FromDate AND @ToDate ", param, dataVersion)
        Else
            Return ExecDelete(con, trans, "DELETE M_ZaiShiwakeDenpyo " & _
                                " WHERE JimushoID = @JimushoID " & _
                                "   AND NaibuID = @NaibuID " & _
                                "   AND DeleteKbn = 1 " & _
                                "   AND DenpyoDate BETWEEN @FromDate AND @ToDate ", param, dataVersion)
        End If

    End Function

    ''' <summary>
    '''   事業年度跨ぎノーリセット起動にて必要なデータの有無を返す
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="fromDate">期間From</param>
    ''' <param name="toDate">期間To</param>
    ''' <param name="fromMonth">決算月</param>
    ''' <param name="toMonth">決算月</param>
    ''' <param name="torihikiKbn">取引区分</param>
    ''' <param name="con">コネクション情報</param>
    ''' <param name="trans">トランザクション情報</param>
    ''' <param name="dataVersion">複数ユーザーの同時処理を制御する為のバージョン</param>
    ''' <returns>該当データ件数</returns>
    ''' <remarks>
    ''' </remarks>
    Public Shadows Function SelectInfoFw2ShiwakeDenpyoNoReset(jimushoID As String, naibuID As Integer(),
                                                        fromDate As Date, toDate As Date,
                                                        fromMonth As Integer, toMonth As Integer, torihikiKbn As Boolean,
                                                       Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing,
                                                       Optional ByVal dataVersion As Integer = 0) As Integer
        ' Counts live rows of monthly-account input (InputStyleKbn '2') for several clients at
        ' once in the period. The same month-13 rules as SelectInfoFw2GappeiTaishou decide the
        ' closing-kind filter.
        Dim sqlName As String

        '内部IDを(,)区切りに変換
        Dim naibuarray(naibuID.Length - 1) As String
        ' The IDs are joined into a list such as "(3,7,12)". At least one ID is needed, since an
        ' empty array would give "IN ()".
        For i As Integer = 0 To naibuID.Length - 1
            naibuarray(i) = naibuID(i).ToString()
        Next
        sqlName = String.Format("({0})", String.Join(",", naibuarray))
        '(SQL)仕訳伝票取得
        Dim Sql As StringBuilder = New StringBuilder
        Sql.Append(" SELECT COUNT(*) FROM M_ZaiShiwakeDenpyo ")
        Sql.Append(" WHERE JimushoID = @JimushoID ")
        ' The IDs are written into the SQL text rather than bound, and they come only from Integer
        ' values.
        Sql.Append(String.Format(" AND NaibuID IN {0} ", sqlName))
        Sql.Append(" AND DeleteKbn = 0 ")
        Sql.Append(" AND DenpyoDate BETWEEN @FromDate AND @ToDate ")

        '科目月単位入力時の跨ぎノーリセット対象となるデータのみ
        Sql.Append(" AND InputStyleKbn = '2' ")

        '(パラメータ)
        Dim Param As New DacBase.ParameterCollection
        Param.Add("@JimushoID", jimushoID)
        Param.Add("@FromDate", fromDate.ToString("yyyy/MM/dd 00:00:00"))
        Param.Add("@ToDate", toDate.ToString("yyyy/MM/dd 23:59:59"))

        ' Neither bound at 13 excludes closing rows, both at 13 keeps only closing rows, and a
        ' mixed range adds no filter.
        If fromMonth <> 13 AndAlso toMonth <> 13 Then
            Sql.Append(String.Format(" AND KessanKbn <> {0}", "2"))
        ElseIf fromMonth = 13 AndAlso toMonth = 13 Then
            Sql.Append(String.Format(" AND KessanKbn = {0}", "2"))
        End If

        ' Without internal transactions, only rows with NaibuTorihikiKbn 0 are counted.
        If Not torihikiKbn Then
            Sql.Append(String.Format(" AND NaibuTorihikiKbn = {0}", 0))
        End If

        '(デフォルトの戻り値を設定)
        Dim resultCount As Integer = Nothing

        '(SQL実行)
        If con Is Nothing Then
            ' Nothing assigned to an Integer starts it at 0; the COUNT result then replaces it.
            resultCount = ExecScalar(Sql.ToString, Param, dataVersion)
        Else
            resultCount = ExecScalar(con, trans, Sql.ToString, Param, dataVersion)
        End If
        '戻り値を返す
        Return resultCount
    End Function
    ''' <summary>
    ''' 複合諸口振替伝票か判定（仮仕訳、普通仕訳のみ）
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="fromDate">期間開始日</param>
    ''' <param name="toDate">期間終了日</param>
    ''' <param name="kessanKbn">決算区分</param>
    ''' <param name="fukugoKanjoKamokuNaibuID">複合勘定科目内部ID</param>
    ''' <param name="shokuchiKamokuNaibuID">諸口科目内部ID</param>
    ''' <returns>複合諸口仕訳の件数</returns>
    ''' <remarks></remarks>
    Public Shadows Function GetMixFukugoShokuchiFurikaeDenpyoCount(jimushoID As String, naibuID As Integer, fromDate As Date, toDate As Date,
                                                        kessanKbn As String(), fukugoKanjoKamokuNaibuID As Integer, shokuchiKamokuNaibuID As Integer,
                                                        Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing,
                                        Optional ByVal dataVersion As Integer = 0) As Integer

        'SQLの作成
        Dim sbSql As New StringBuilder
        ' Counts vouchers, identified by date, number and closing kind, that contain at least one
        ' line using the compound account and at least one line using the sundry account.
        sbSql.Append("SELECT COUNT(*) ")
        sbSql.Append("FROM ")
        ' Within each voucher group, each SUM counts the lines that use the account on either
        ' side. A line debiting the compound account and crediting the sundry account adds 1 to
        ' both sums.
        sbSql.Append("(SELECT SUM(CASE WHEN ")
        sbSql.Append("(KariKamokuNaibuID = @FukugoKamokuNaibuID OR KashiKamokuNaibuID = @FukugoKamokuNaibuID) THEN 1 ELSE 0 END) ")
        sbSql.Append(",SUM(CASE WHEN ")
        sbSql.Append("(KariKamokuNaibuID = @ShokuchiKamokuNaibuID OR KashiKamokuNaibuID = @ShokuchiKamokuNaibuID) THEN 1 ELSE 0 END) ")
        sbSql.Append("FROM M_ZaiShiwakeDenpyo ")
        sbSql.Append("WHERE ")
        sbSql.Append("JimushoID = @JimushoID AND ")
        sbSql.Append("NaibuID = @NaibuID AND ")
        sbSql.Append("(DenpyoDate BETWEEN @FromDate AND @ToDate) AND ")
        sbSql.Append("DeleteKbn = '0' AND (")
        ' Emits one condition per closing kind joined by OR, for example "KessanKbn = @KessanKbn0
        ' OR KessanKbn = @KessanKbn1". The array must hold at least one element, or the
        ' parentheses would be empty.
        For i As Integer = 0 To kessanKbn.Length - 1
            If i < kessanKbn.Length - 1 Then
                sbSql.Append(String.Format("KessanKbn = @KessanKbn{0} OR ", i))
            Else
                sbSql.Append(String.Format("KessanKbn = @KessanKbn{0}", i))
            End If
        Next
        ' These three columns stand for one voucher. Lines sharing date and number, but in
        ' different closing kinds, fall into separate groups.
        sbSql.Append(") GROUP BY ")
        sbSql.Append("DenpyoDate, DenpyoNumber, KessanKbn ")
        sbSql.Append(")MixFukugoShokuchi(FukugoCount,ShokuchiCount) ")
        sbSql.Append("WHERE ")
        ' A voucher with one compound line and two sundry lines, (1, 2), counts. One with only
        ' compound lines, (2, 0), does not.
        sbSql.Append("0 < MixFukugoShokuchi.FukugoCount AND ")
        sbSql.Append("0 < MixFukugoShokuchi.ShokuchiCount")

        '(パラメータ)
        Dim Param As New DacBase.ParameterCollection
        Param.Add("@jimushoID", jimushoID)
        Param.Add("@naibuID", naibuID)
        Param.Add("@FromDate", fromDate.ToString("yyyy/MM/dd 00:00:00"))
        Param.Add("@ToDate", toDate.ToString("yyyy/MM/dd 23:59:59"))
        Param.Add("@FukugoKamokuNaibuID", fukugoKanjoKamokuNaibuID)
        Param.Add("@ShokuchiKamokuNaibuID", shokuchiKamokuNaibuID)
        For i As Integer = 0 To kessanKbn.Length - 1
            ' A Nothing element is bound as an empty string, so it matches only rows whose
            ' KessanKbn is an empty string.
            Param.Add(String.Format("@KessanKbn{0}", i), If(kessanKbn(i), String.Empty))
        Next

        '(SQL実行)
        If con Is Nothing Then
            Return ExecScalar(sbSql.ToString, Param, dataVersion)
        Else
            Return ExecScalar(con, trans, sbSql.ToString, Param, dataVersion)
        End If

    End Function

#End Region

#Region "その他内部関数"

#End Region

End Class
