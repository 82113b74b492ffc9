' Reads project department data for the current user's client from SQL Server, returning it as
' typed DataSets. SelectProjectBumonInfo builds one SELECT covering departments whose
' KyotsuhiBumon is '5' or '6'. It left-joins each to its parent department and its project info
' and computes a completion month. Code ranges, a completion-deleted filter and the sort order are
' appended only as the arguments call for them, always as parameters. SelectProjectKanseiDate
' lists the project info rows that have a completion date. Both methods hand ExecSelect a factory
' for the typed DataSet and use the caller's connection and transaction when one is given.
Imports System.Text
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Pj.Data

''' <summary>
''' ZaiPjBasicInfoResultDac: プロジェクト部門情報の取得
''' (written for the build from its callers in 086; the project's own class was missing)
''' </summary>
Public Class ZaiPjBasicInfoResultDac

    Inherits ZaiDacBase

    ''' <summary>
    ''' プロジェクト部門情報取得.
    ''' プロジェクト部門（共通費区分 "5"：プロジェクト、"6"：間接費）と上位部門、プロジェクト情報を返す。
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="sortKbn">並び順（"0"：部門コード順、それ以外：表示順、部門コード順）</param>
    ''' <param name="mode">検索種別（"0"：部門コード指定,"1"：上位部門コード指定,"2"：両方）</param>
    ''' <param name="fromBumonCode">部門コード（開始）。空文字は指定なし</param>
    ''' <param name="toBumonCode">部門コード（終了）。空文字は指定なし</param>
    ''' <param name="fromParentBumonCode">上位部門コード（開始）。空文字は指定なし</param>
    ''' <param name="toParentBumonCode">上位部門コード（終了）。空文字は指定なし</param>
    ''' <param name="kanseiDeleteFlag">True：完成削除済のプロジェクトも含める</param>
    Public Function SelectProjectBumonInfo(ByVal userContext As UserContextData, _
                                           ByVal sortKbn As String, _
                                           ByVal mode As String, _
                                           ByVal fromBumonCode As String, _
                                           ByVal toBumonCode As String, _
                                           ByVal fromParentBumonCode As String, _
                                           ByVal toParentBumonCode As String, _
                                           ByVal kanseiDeleteFlag As Boolean, _
                                           Optional ByVal con As SqlConnection = Nothing, _
                                           Optional ByVal trans As SqlTransaction = Nothing, _
                                           Optional ByVal dataVersion As Integer = 0) As CZaiProjectBumonInfoData

        ' Both joins are LEFT JOINs, so a department with no parent or no project info row is
        ' still returned, with NULL in those columns.
        Dim selectSQL As New StringBuilder
        selectSQL.Append("SELECT ")
        selectSQL.Append("    b.BumonNaibuID, ")
        selectSQL.Append("    b.BumonCode, ")
        selectSQL.Append("    b.BumonName, ")
        selectSQL.Append("    b.Furigana, ")
        selectSQL.Append("    b.ParentBumonNaibuID, ")
        selectSQL.Append("    p.BumonCode AS ParentBumonCode, ")
        selectSQL.Append("    p.BumonName AS ParentBumonName, ")
        selectSQL.Append("    b.KyotsuhiBumon, ")
        selectSQL.Append("    b.ProjectHaifuKijunCode, ")
        selectSQL.Append("    i.ProjectAddress, ")
        selectSQL.Append("    i.Hacchusha, ")
        selectSQL.Append("    i.UkeoiGaku, ")
        selectSQL.Append("    i.KaishiDate, ")
        selectSQL.Append("    i.ShuryoDate, ")
        selectSQL.Append("    i.KanseiSetteiKbn, ")
        selectSQL.Append("    i.KanseiDate, ")
        selectSQL.Append("    i.KanseiDateKessanKbn, ")
        ' 完成月（ZaiFwPjCalcDac と同じ数え方）：完成日なし・年度の後は 99、年度の前は 0、決算完成は 13、
        ' 当期（KiKbn 1）の月はその月数、翌期（KiKbn 0）の月は月数 + 13
        selectSQL.Append("    CASE WHEN i.KanseiDate IS NULL THEN 99 ")
        ' The subquery finds the month period (excluding Tsukisu 13) whose KikanFrom–KikanTo range
        ' contains the completion date. For example, a current-period month with Tsukisu 4 gives
        ' 4, a row with any other KiKbn and Tsukisu 4 gives 17, and KessanKbn 1 gives 13. If no
        ' period contains the date, ISNULL falls back to 0 when the date precedes the earliest
        ' KiKbn 1 KikanFrom, otherwise 99. In that fallback case the result is 0 or 99 even when
        ' KessanKbn is 1.
        selectSQL.Append("    ELSE ISNULL((SELECT MIN(CASE WHEN i.KanseiDateKessanKbn = 1 THEN 13 WHEN t.KiKbn = 1 THEN t.Tsukisu ELSE t.Tsukisu + 13 END) ")
        selectSQL.Append("                   FROM UF_ZaiFwGetTsukiInfo(@JimushoID, @NaibuID, 1) AS t ")
        selectSQL.Append("                  WHERE t.Tsukisu <> 13 AND i.KanseiDate BETWEEN t.KikanFrom AND t.KikanTo), ")
        selectSQL.Append("                CASE WHEN i.KanseiDate < (SELECT MIN(t.KikanFrom) FROM UF_ZaiFwGetTsukiInfo(@JimushoID, @NaibuID, 1) AS t WHERE t.KiKbn = 1) ")
        selectSQL.Append("                     THEN 0 ELSE 99 END) END AS KanseiTsukisu, ")
        selectSQL.Append("    i.FurikaeKbn, ")
        selectSQL.Append("    i.KanseiDeleteKbn ")
        selectSQL.Append("FROM M_CmmZaiKomonsakiBumonInfo b ")
        selectSQL.Append("LEFT JOIN M_CmmZaiKomonsakiBumonInfo p ")
        selectSQL.Append("    ON p.JimushoID = b.JimushoID AND p.NaibuID = b.NaibuID AND p.BumonNaibuID = b.ParentBumonNaibuID ")
        selectSQL.Append("LEFT JOIN M_ZaiProjectInfo i ")
        selectSQL.Append("    ON i.JimushoID = b.JimushoID AND i.NaibuID = b.NaibuID AND i.BumonNaibuID = b.BumonNaibuID ")
        selectSQL.Append("WHERE b.JimushoID = @JimushoID ")
        selectSQL.Append("  AND b.NaibuID = @NaibuID ")
        selectSQL.Append("  AND b.KyotsuhiBumon IN ('5', '6') ")

        Dim dalParam As New DacBase.ParameterCollection
        dalParam.Add("@JimushoID", userContext.JimushoID)
        dalParam.Add("@NaibuID", userContext.Komonsaki.NaibuID)

        ' Mode "2" applies both the department-code range and the parent-code range, while any
        ' other value outside "0" to "2" applies neither. An empty or Nothing bound leaves that
        ' side open.
        If "0".Equals(mode) OrElse "2".Equals(mode) Then
            If Not String.IsNullOrEmpty(fromBumonCode) Then
                selectSQL.Append("  AND b.BumonCode >= @FromBumonCode ")
                dalParam.Add("@FromBumonCode", fromBumonCode)
            End If
            If Not String.IsNullOrEmpty(toBumonCode) Then
                selectSQL.Append("  AND b.BumonCode <= @ToBumonCode ")
                dalParam.Add("@ToBumonCode", toBumonCode)
            End If
        End If
        ' A bound here compares p.BumonCode, which is NULL for departments without a parent, so
        ' such departments drop out whenever a parent bound is given.
        If "1".Equals(mode) OrElse "2".Equals(mode) Then
            If Not String.IsNullOrEmpty(fromParentBumonCode) Then
                selectSQL.Append("  AND p.BumonCode >= @FromParentBumonCode ")
                dalParam.Add("@FromParentBumonCode", fromParentBumonCode)
            End If
            If Not String.IsNullOrEmpty(toParentBumonCode) Then
                selectSQL.Append("  AND p.BumonCode <= @ToParentBumonCode ")
                dalParam.Add("@ToParentBumonCode", toParentBumonCode)
            End If
        End If
        ' Excluding completion-deleted projects still keeps departments that have no project info
        ' row, because their KanseiDeleteKbn is NULL through the LEFT JOIN.
        If Not kanseiDeleteFlag Then
            selectSQL.Append("  AND (i.KanseiDeleteKbn IS NULL OR i.KanseiDeleteKbn = 0) ")
        End If

        ' Any sortKbn other than "0", including Nothing, sorts by SortNumber and then by code.
        If "0".Equals(sortKbn) Then
            selectSQL.Append("ORDER BY b.BumonCode ")
        Else
            selectSQL.Append("ORDER BY b.SortNumber, b.BumonCode ")
        End If

        If con Is Nothing Then
            Return CType(ExecSelect(selectSQL.ToString, dalParam, AddressOf CreateProjectBumonInfoDataSet, dataVersion), CZaiProjectBumonInfoData)
        Else
            Return CType(ExecSelect(con, trans, selectSQL.ToString, dalParam, AddressOf CreateProjectBumonInfoDataSet, dataVersion), CZaiProjectBumonInfoData)
        End If
    End Function

    ''' <summary>
    ''' ExecSelect calls this factory to get the typed DataSet it fills. CaseSensitive = True makes
    ''' string comparisons within that DataSet case-sensitive.
    ''' </summary>
    Private Function CreateProjectBumonInfoDataSet() As DataSet
        Dim dataSet As New CZaiProjectBumonInfoData
        dataSet.CaseSensitive = True
        Return dataSet
    End Function

    ''' <summary>
    ''' プロジェクト完成年月日取得.
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    Public Function SelectProjectKanseiDate(ByVal userContext As UserContextData, _
                                            Optional ByVal con As SqlConnection = Nothing, _
                                            Optional ByVal trans As SqlTransaction = Nothing, _
                                            Optional ByVal dataVersion As Integer = 0) As CZaiProjectKanseiDateData

        ' Reads straight from M_ZaiProjectInfo with no department-type or completion-deleted
        ' filter. Rows with a NULL KanseiDate are left out, and the rest are ordered by
        ' BumonNaibuID.
        Dim selectSQL As New StringBuilder
        selectSQL.Append("SELECT ")
        selectSQL.Append("    BumonNaibuID, ")
        selectSQL.Append("    KanseiDate, ")
        selectSQL.Append("    KanseiDateKessanKbn ")
        selectSQL.Append("FROM M_ZaiProjectInfo ")
        selectSQL.Append("WHERE JimushoID = @JimushoID ")
        selectSQL.Append("  AND NaibuID = @NaibuID ")
        selectSQL.Append("  AND KanseiDate IS NOT NULL ")
        selectSQL.Append("ORDER BY BumonNaibuID ")

        Dim dalParam As New DacBase.ParameterCollection
        dalParam.Add("@JimushoID", userContext.JimushoID)
        dalParam.Add("@NaibuID", userContext.Komonsaki.NaibuID)

        ' As in SelectProjectBumonInfo, a Nothing connection lets ExecSelect run the query without
        ' a caller transaction.
        If con Is Nothing Then
            Return CType(ExecSelect(selectSQL.ToString, dalParam, AddressOf CreateProjectKanseiDateDataSet, dataVersion), CZaiProjectKanseiDateData)
        Else
            Return CType(ExecSelect(con, trans, selectSQL.ToString, dalParam, AddressOf CreateProjectKanseiDateDataSet, dataVersion), CZaiProjectKanseiDateData)
        End If
    End Function

    ''' <summary>
    ''' Same pattern as CreateProjectBumonInfoDataSet, for the completion-date result type.
    ''' </summary>
    Private Function CreateProjectKanseiDateDataSet() As DataSet
        Dim dataSet As New CZaiProjectKanseiDateData
        dataSet.CaseSensitive = True
        Return dataSet
    End Function

End Class
