' Serves the result screen for merging branch data into a head client. SelectData gathers four
' datasets from other DACs into one ZaiSpHonshitenResultData, and SelectKomonsakiBumonInfoData
' repeats only the department query. WriteData replaces the client's merge rows inside one
' transaction of its own. GetBranchUsedCodeExists reports account codes used in a branch's entries
' that the target client lacks, and GetBranchUsedCodeExistsData provides the container for that
' query.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports System.Data.SqlClient
Imports System.Text

''' <summary>
''' The class keeps no fields, so each call builds its own helper DACs and connection.
''' </summary>
Public Class ZaiSpHonshitenResultDac
    Inherits ZaiDacBase


    ''' <summary>
    ''' 処理結果 SELECT処理
    ''' </summary>
    Public Function SelectData(ByVal userContext As UserContextData) As ZaiSpHonshitenResultData
        Dim dataResult As New ZaiSpHonshitenResultData
        ' Each helper DAC below is called with Nothing for connection and transaction, so every
        ' read runs outside any transaction.
        Dim cCmmKomonsakiInfo As New CmmFw2KomonsakiInfoDac
        Dim cCmmKomonsakiShoriKbn As New CmmFw2KomonsakiShoriKbnDac
        Dim cZaiBasic As New ZaiBasicInfoDac
        Dim cCmmZaiKomonsakiBumonInfo As New CmmFw2ZaiKomonsakiBumonInfoDac
        Dim comon As DataSet

        ' 顧問先DB以外の データセット 取得
        comon = cCmmKomonsakiInfo.SelectInfoFw2HonshitenGappeiJoin(userContext.JimushoID, userContext.Komonsaki.NaibuID, userContext.SubSystemID, Nothing, Nothing, userContext.SubSystemVersion)
        ' Each DirectCast assumes the helper returned that exact typed dataset. Any other type
        ' throws InvalidCastException.
        dataResult.CmmKomonsakiInfo = DirectCast(comon, CmmKomonsakiInfoData)

        ' 事務所 COMODB 処理区分.補正値区分 取得
        comon = cCmmKomonsakiShoriKbn.SelectInfoFw2JimushoID(userContext.JimushoID, Nothing, Nothing, userContext.SubSystemVersion)
        dataResult.CmmKomonsakiShoriKbn = DirectCast(comon, CmmKomonsakiShoriKbnData)

        comon = cZaiBasic.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion)
        dataResult.ZaiBasicInfo = DirectCast(comon, ZaiBasicInfoData)

        ' 部門情報
        comon = cCmmZaiKomonsakiBumonInfo.SelectInfoFw2BumonLevel(userContext.JimushoID, userContext.Komonsaki.NaibuID, "0", Nothing, Nothing, userContext.SubSystemVersion)
        dataResult.BumonInfo = DirectCast(comon, CmmZaiKomonsakiBumonInfoData)

        Return dataResult

    End Function

    ''' <summary>
    ''' 処理結果 SELECT処理
    ''' </summary>
    Public Function SelectKomonsakiBumonInfoData(ByVal userContext As UserContextData) As CmmZaiKomonsakiBumonInfoData
        Dim dataResult As New ZaiSpHonshitenResultData
        Dim cCmmZaiKomonsakiBumonInfo As New CmmFw2ZaiKomonsakiBumonInfoDac

        Dim dsComon As DataSet

        ' 部門情報
        dsComon = cCmmZaiKomonsakiBumonInfo.SelectInfoFw2BumonLevel(userContext.JimushoID, userContext.Komonsaki.NaibuID, "0", Nothing, Nothing, userContext.SubSystemVersion)
        dataResult.BumonInfo = DirectCast(dsComon, CmmZaiKomonsakiBumonInfoData)

        ' Only the department dataset is returned. The wrapper object that held it is not
        ' returned.
        Return dataResult.BumonInfo

    End Function

    ''' <summary>
    ''' 処理結果 DELETE・INSERT処理
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト情報</param>
    ''' <param name="dataResult">更新するデータ</param>
    Public Sub WriteData(ByVal userContext As UserContextData, ByVal dataResult As ZaiSpHonshitenResultData)
        Dim con As SqlConnection = Nothing
        Try
            ' The connection comes from the "Pap05DB" setting. A failure to open it reaches the
            ' outer Catch and is wrapped as Pap05DBException.
            con = Connection.Create("Pap05DB")
            con.Open()
            Dim trans As SqlTransaction = con.BeginTransaction()
            Try
                'データ削除
                '本支店合算顧問先情報DELETE
                Dim cHonshitenGappeiKomonsaki As New ZaiHonshitenGappeiKomonsakiDac
                ' The existing merge rows for this office and client are deleted before the new
                ' ones are inserted. If the insert fails, the rollback restores the deleted rows,
                ' so the table never holds a half-replaced set.
                cHonshitenGappeiKomonsaki.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con, trans, userContext.SubSystemVersion)

                'データ更新
                '本支店合算顧問先情報INSERT
                cHonshitenGappeiKomonsaki.InsertInfo(dataResult.ZaiHonshitenGappei, con, trans, userContext.SubSystemVersion, userContext.User.UserID)

                '明示的にメモリの開放 データセット
                dataResult.Dispose()

                ' データのコミット
                trans.Commit()
            Catch ex As Exception
                ' データのロールバック
                trans.Rollback()
                ' Rethrowing keeps the original exception, which the outer Catch then wraps as
                ' Pap05DBException.
                Throw
            Finally
                If con IsNot Nothing Then
                    con.Close()
                End If
            End Try
        Catch ex As Exception
            Throw New Pap05DBException("データベースアクセス時に例外が発生しました", ex)
        Finally
            If con IsNot Nothing Then
                con.Dispose()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' 枝番使用中のコードの存在チェック
    ''' </summary>
    Public Function GetBranchUsedCodeExists(ByVal jimushoID As String, _
                                             ByVal naibuid As Integer, _
                                             ByVal branchNaibuID As Integer, _
                                             ByVal fromDate As Date, _
                                             ByVal toDate As Date, _
                                             ByVal kessanKbn As String) As String
        ' kessanKbn "0" excludes entries whose KessanKbn is '2', and "2" keeps only those. Any
        ' other value adds no filter. Only these fixed literals are placed into the SQL text.
        Dim kessanKbnCnd As String
        If kessanKbn = "0" Then
            kessanKbnCnd = "AND KessanKbn<>'2' "
        ElseIf kessanKbn = "2" Then
            kessanKbnCnd = "AND KessanKbn='2' "
        Else
            kessanKbnCnd = ""
        End If

        Dim sql As StringBuilder

        ' SQL生成
        sql = New StringBuilder()
        ' Collects distinct debit and credit code strings from the branch's undeleted entries,
        ' where both ends of the date range are inclusive. Codes that have a match in
        ' M_ZaiKanjoKamoku for the target NaibuID are then discarded. If the branch uses "100" and
        ' "200" and the target has only "100", the result is "200".
        sql.Append("SELECT DISTINCT t0.Code ")
        sql.Append("FROM (")
        sql.Append("	SELECT DISTINCT Code ")
        sql.Append("	FROM (")
        sql.Append("		SELECT	DISTINCT KariKamokuCodeChar AS Code ")
        sql.Append("		FROM	V_ZaiShiwakeDenpyoInput ")
        sql.Append("		WHERE	JimushoID=@JimushoID AND NaibuID=@BranchNaibuID AND ")
        sql.AppendFormat("				DenpyoDate BETWEEN @FromDate AND @ToDate {0}AND DeleteKbn=0", kessanKbnCnd)
        sql.Append("	UNION ALL ")
        sql.Append("		SELECT	DISTINCT KashiKamokuCodeChar AS Code ")
        sql.Append("		FROM	V_ZaiShiwakeDenpyoInput ")
        sql.Append("		WHERE	JimushoID=@JimushoID AND NaibuID=@BranchNaibuID AND ")
        sql.AppendFormat("				DenpyoDate BETWEEN @FromDate AND @ToDate {0}AND DeleteKbn=0", kessanKbnCnd)
        sql.Append("	) AS t ")
        sql.Append(") AS t0 ")
        sql.Append("LEFT OUTER JOIN M_ZaiKanjoKamoku AS t1 ON ")
        ' The LEFT JOIN combined with the IS NULL test keeps only codes that have no row for
        ' @NaibuID. Branch and target are bound to separate parameters.
        sql.Append("	t1.JimushoID=@JimushoID AND t1.NaibuID=@NaibuID AND t1.KamokuCodeChar=t0.Code ")
        sql.Append("WHERE t1.KamokuCodeChar IS NULL;")

        ' SQLパラメータ設定
        Dim param As New ParameterCollection
        param.Add("@JimushoID", jimushoID)
        param.Add("@NaibuID", naibuid)
        param.Add("@FromDate", fromDate)
        param.Add("@ToDate", toDate)
        param.Add("@BranchNaibuID", branchNaibuID)

        'SQL実行
        Dim ds As DataSet = Me.ExecSelect(sql.ToString(), param, AddressOf GetBranchUsedCodeExistsData, 0)
        If (ds IsNot Nothing AndAlso ds.Tables.Count > 0 AndAlso ds.Tables(0).Rows.Count > 0) Then
            ' The codes are joined with commas in the order the rows came back. No ORDER BY is
            ' used, so the order is not fixed.
            Return String.Join(",", (From x As DataRow In ds.Tables(0) Select NullReplace.NStr(x.Item("Code"))).ToArray())
        End If

        ' An empty string means every code used by the branch exists for the target, or the branch
        ' has no matching entries.
        Return String.Empty
    End Function

    ''' <summary>
    ''' 枝番使用中のコードの存在チェック データセット
    ''' </summary>
    ''' <returns>DataSet</returns>
    Private Function GetBranchUsedCodeExistsData() As DataSet

        Dim ds As New DataSet
        ' The result goes into one untyped, case-sensitive table, so codes that differ only in
        ' case stay distinct when read back.
        ds.CaseSensitive = True
        ds.Tables.Add(New DataTable)

        Return ds
    End Function

End Class
