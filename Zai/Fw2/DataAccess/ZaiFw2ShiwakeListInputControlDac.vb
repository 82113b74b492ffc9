' Supplies the latest voucher and input numbers from M_ZaiShiwakeDenpyo for one JimushoID and
' NaibuID. The numbers come either per month or split into before and after a given date. Each
' public method builds its SQL, binds parameters and calls ExecSelect with a factory method that
' supplies the DataSet to receive the rows. The optional connection and transaction pick which
' ExecSelect overload runs. Missing data comes back as 0 rather than NULL.
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports System.Text
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Public Class ZaiFw2ShiwakeListInputControlDac
    Inherits Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiDacBase

    ''' <summary>
    ''' 月別最終伝票番号を取得する
    ''' </summary>
    ''' <returns>月別最終伝票番号を含むデータテーブル</returns>
    Public Function GetTsukibetsuMaxDenpyoNumber(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet
        Dim sql As New StringBuilder
        Dim prmc As New DacBase.ParameterCollection

        'テンポラリテーブルを作成して調査月を保持する
        sql.Append("DECLARE @TsukisuuTable TABLE (")
        sql.Append("    Tsukisu   INT,")
        sql.Append("    DateFrom  DATETIME,")
        sql.Append("    DateTo    DATETIME,")
        ' The primary key rejects a duplicate (DateFrom, DateTo, Tsukisu), so a repeated month row
        ' from the function would make the INSERT fail.
        sql.Append("    PRIMARY KEY(DateFrom, DateTo, Tsukisu));")

        ' Both periods go into one table. Months whose KiKbn is '0' are shifted by 13 so their
        ' numbers never collide with the other period; for example month 3 becomes 16. The
        ' filter applies to the source month number, so month 13 is kept only where KiKbn is not '0'.
        sql.Append("INSERT INTO @TsukisuuTable ")
        sql.Append("    SELECT CASE KiKbn WHEN '0' THEN Tsukisu + 13 ELSE Tsukisu END Tsukisu,")
        sql.Append("           KikanFrom, KikanTo ")
        sql.Append("    FROM   UF_ZaiFwGetTsukiInfo(@JimushoID, @NaibuID, 1) ")
        sql.Append("    WHERE  KiKbn<>'0' OR Tsukisu<>13;")


        ' Every month in the table yields a row even when it has no vouchers, and ISNULL turns
        ' that case into DenpyoNumber 0. Rows come back ordered by the shifted month number.
        sql.Append("SELECT t0.Tsukisu, t0.DateFrom, t0.DateTo,")
        sql.Append("       ISNULL(t1.DenpyoNumber,0) AS DenpyoNumber ")
        sql.Append("FROM   @TsukisuuTable AS t0 ")
        sql.Append("LEFT OUTER JOIN (")
        sql.Append("    SELECT Tsukisu, MAX(DenpyoNumber) AS DenpyoNumber ")
        sql.Append("    FROM (")
        ' Vouchers with KessanKbn '2' are grouped under 13 whatever their date. All others take
        ' the month whose range contains Denpyodate, and month 13 is left out of that lookup. A
        ' voucher dated in no range gets a NULL month, which matches no table row and is dropped.
        ' Vouchers with a DeleteKbn other than 0 are excluded.
        sql.Append("        SELECT CASE t0.KessanKbn WHEN '2' THEN 13 ELSE t1.Tsukisu END Tsukisu,")
        sql.Append(vbTab & vbTab & vbTab & "   DenpyoNumber ")
        sql.Append("        FROM   M_ZaiShiwakeDenpyo AS t0 ")
        sql.Append("        LEFT OUTER JOIN (SELECT * FROM @TsukisuuTable WHERE Tsukisu<>13) AS t1 ON ")
        sql.Append("                t0.Denpyodate BETWEEN t1.DateFrom AND t1.DateTo ")
        sql.Append("        WHERE  JimushoID=@JimushoID AND Naibuid=@NaibuID AND DeleteKbn=0) AS t ")
        sql.Append("    GROUP BY Tsukisu ")
        sql.Append(") AS t1 ON ")
        sql.Append("    t1.Tsukisu = t0.Tsukisu ")
        sql.Append("ORDER BY Tsukisu;")

        prmc.Add("@JimushoID", JimushoID)
        ' @JimushoID and @NaibuID feed both the month function and the voucher filter.
        prmc.Add("@NaibuID", NaibuID)

        If con Is Nothing Then
            Return ExecSelect(sql.ToString(), _
                prmc, _
                AddressOf GetTsukibetsuMaxDenpyoNumberData, _
                DataVersion)
        Else
            Return ExecSelect(con, trans, sql.ToString(), _
                prmc, _
                AddressOf GetTsukibetsuMaxDenpyoNumberData, _
                DataVersion)
        End If

    End Function

    Private Function GetTsukibetsuMaxDenpyoNumberData() As DataSet
        ' Typed dataset handed to ExecSelect for this query; CaseSensitive is set to True before
        ' it is returned.
        Dim ds As CZaiTsukibetsuMaxDenpyoNumberData = New CZaiTsukibetsuMaxDenpyoNumberData
        ds.CaseSensitive = True
        Return ds
    End Function

    ''' <summary>
    ''' 期別の最終仕訳伝票番号を取得する
    ''' </summary>
    Public Function GetKibetsuMaxDenpyoNumber( _
        ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal ToJigyoNendo As Date, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet
        Dim sql As New StringBuilder
        Dim prmc As New DacBase.ParameterCollection

        ' Each branch aggregates without GROUP BY, so each yields exactly one row even when there
        ' are no vouchers. UNION ALL stacks the two rows, each with 0 in the other column, and SUM
        ' folds them into a single row. For example, a highest DenpyoNumber of 50 on or before
        ' ToJigyoNendo and 7 after it gives Toki 50 and Yokki 7. No vouchers gives 0 and 0.
        sql.Append("SELECT SUM(Toki) AS Toki, SUM(Yokki) AS Yokki FROM ( ")
        sql.Append("    SELECT ISNULL(MAX(DenpyoNumber),0) AS Toki, 0 AS Yokki FROM M_ZaiShiwakeDenpyo ")
        sql.Append("    WHERE  JimushoID=@JimushoID AND NaibuID=@NaibuID AND DeleteKbn=0 AND DenpyoDate <= @ToJigyoNendo ")
        sql.Append("UNION ALL ")
        sql.Append("    SELECT 0 AS Toki, ISNULL(MAX(DenpyoNumber),0) AS Yokki FROM M_ZaiShiwakeDenpyo ")
        sql.Append("    WHERE  JimushoID=@JimushoID AND NaibuID=@NaibuID AND DeleteKbn=0 AND DenpyoDate > @ToJigyoNendo) AS t;")

        prmc.Add("@JimushoID", JimushoID)
        prmc.Add("@NaibuID", NaibuID)
        prmc.Add("@ToJigyoNendo", ToJigyoNendo)

        If con Is Nothing Then
            Return ExecSelect(sql.ToString(), _
                prmc, _
                AddressOf GetDataSet, _
                DataVersion)
        Else
            Return ExecSelect(con, trans, sql.ToString(), _
                prmc, _
                AddressOf GetDataSet, _
                DataVersion)
        End If

    End Function


    ''' <summary>
    ''' 仕訳情報から最終入力番号を取得する
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部顧問先ID</param>
    ''' <param name="ToJigyoNendo">指定の事業年度終了日</param>
    Public Function GetMaxInputNumber(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal ToJigyoNendo As Date, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet
        Dim sql As New StringBuilder
        Dim prmc As New DacBase.ParameterCollection

        sql.Append("SELECT SUM(Toki) AS Toki, SUM(Yokki) AS Yokki FROM ( ")
        ' Same shape as GetKibetsuMaxDenpyoNumber but over InputSortNumber. There is no DeleteKbn
        ' filter, so deleted vouchers also count toward the maximum.
        sql.Append("    SELECT ISNULL(MAX(InputSortNumber),0) AS Toki, 0 AS Yokki FROM M_ZaiShiwakeDenpyo ")
        sql.Append("    WHERE  JimushoID=@JimushoID AND NaibuID=@NaibuID AND DenpyoDate <= @ToJigyoNendo ")
        sql.Append("UNION ALL ")
        sql.Append("    SELECT 0 AS Toki, ISNULL(MAX(InputSortNumber),0) AS Yokki FROM M_ZaiShiwakeDenpyo ")
        sql.Append("    WHERE  JimushoID=@JimushoID AND NaibuID=@NaibuID AND DenpyoDate > @ToJigyoNendo) AS t;")

        prmc.Add("@JimushoID", JimushoID)
        prmc.Add("@NaibuID", NaibuID)
        prmc.Add("@ToJigyoNendo", ToJigyoNendo)

        If con Is Nothing Then
            Return ExecSelect(sql.ToString(), _
                prmc, _
                AddressOf GetDataSet, _
                DataVersion)
        Else
            Return ExecSelect(con, trans, sql.ToString(), _
                prmc, _
                AddressOf GetDataSet, _
                DataVersion)
        End If
    End Function


    Private Function GetDataSet() As DataSet
        ' Untyped DataSet holding one empty table for ExecSelect, with CaseSensitive set to True.
        Dim ds As New DataSet
        Dim dt As New DataTable
        ds.Tables.Add(dt)
        ds.CaseSensitive = True
        Return ds
    End Function


End Class
