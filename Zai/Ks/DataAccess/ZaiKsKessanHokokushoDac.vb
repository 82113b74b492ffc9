' Runs the raw SQL queries behind the financial-report output. SelectInfo lists every element
' identifier an office uses, either in shareholder column settings or in import settings, together
' with its account and element kinds. GetShiwakeDenpyoKingaku sums journal amounts for one client
' over a date range, narrowed by caller-built debit and credit condition text. Both methods use
' the shared connection and transaction when one is given, and otherwise let ExecSelect run alone.
' Both load their results into the single-table DataSet built by GetZaiKsKessanHokokushoDataSet.
Option Strict On

Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 決算報告書データアクセス
''' </summary>
''' <remarks></remarks>
Public Class ZaiKsKessanHokokushoDac
    Inherits ZaiDacBase


    ''' <summary>
    ''' 列設定と引用設定で使用する要素識別を返す
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="con">DB接点</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>VIEWデータセット</returns>
    ''' <remarks></remarks>
    Public Function SelectInfo(ByVal JimushoID As String,
                          Optional ByVal con As SqlClient.SqlConnection = Nothing,
                          Optional ByVal trans As SqlClient.SqlTransaction = Nothing,
                          Optional ByVal DataVersion As Integer = 0) As DataSet

        ' The query is a four-part UNION. Because UNION removes duplicate rows, an identifier
        ' appearing in several settings with the same kinds is returned once per distinct
        ' ColumnID.
        Dim params As New Framework.DataAccess.DacBase.ParameterCollection
        Dim sql As New Text.StringBuilder
        sql.Append("SELECT ")
        sql.Append("    B.ColumnID, ")
        sql.Append("    A.YosoShikibetsuID, ")
        sql.Append("    A.KamokuKbn, ")
        sql.Append("    A.YosoKbn ")
        sql.Append("FROM  ")
        sql.Append("    M_ZaiYosoShikibetsu A  ")
        sql.Append("JOIN ")
        sql.Append("    M_ZaiKabunushiColumnSettei B  ")
        sql.Append("ON  A.JimushoID = B.JimushoID ")
        sql.Append("AND A.YosoShikibetsuID = B.YosoShikibetsuID ")
        sql.Append("WHERE ")
        sql.Append("    A.JimushoID = @JimushoID ")
        ' The three parts below come from import settings and have no column, so ColumnID is an
        ' empty string. This lets their rows line up with the first part's columns.
        sql.Append("UNION  ")
        sql.Append("SELECT  ")
        sql.Append("    '' AS ColumnID, ")
        sql.Append("    A.KariSettei AS YosoShikibetsuID, ")
        sql.Append("    B.KamokuKbn, ")
        sql.Append("    B.YosoKbn ")
        sql.Append("FROM ")
        sql.Append("    M_ZaiKabunushiInyoSettei A ")
        sql.Append("JOIN  ")
        sql.Append("    M_ZaiYosoShikibetsu B ")
        sql.Append("ON  A.JimushoID = B.JimushoID ")
        sql.Append("AND A.KariSettei = B.YosoShikibetsuID ")
        sql.Append("WHERE ")
        sql.Append("    A.JimushoID = @JimushoID ")
        ' A debit setting is included only when its KariKamokuKbn is 0 or 1. The credit part uses
        ' KashiKamokuKbn in the same way, and the balance part requires ZandakaKbn = 1.
        sql.Append("AND A.KariKamokuKbn IN (0,1) ")
        sql.Append("UNION  ")
        sql.Append("SELECT  ")
        sql.Append("    '' AS ColumnID, ")
        sql.Append("    A.KashiSettei AS YosoShikibetsuID, ")
        sql.Append("    B.KamokuKbn, ")
        sql.Append("    B.YosoKbn ")
        sql.Append("FROM ")
        sql.Append("    M_ZaiKabunushiInyoSettei A ")
        sql.Append("JOIN ")
        sql.Append("    M_ZaiYosoShikibetsu B ")
        sql.Append("ON  A.JimushoID = B.JimushoID ")
        sql.Append("AND A.KashiSettei = B.YosoShikibetsuID ")
        sql.Append("WHERE ")
        sql.Append("    A.JimushoID = @JimushoID ")
        sql.Append("AND A.KashiKamokuKbn IN (0,1) ")
        sql.Append("UNION  ")
        sql.Append("SELECT  ")
        sql.Append("    '' AS ColumnID, ")
        sql.Append("    A.ZandakaSettei AS YosoShikibetsuID, ")
        sql.Append("    B.KamokuKbn, ")
        sql.Append("    B.YosoKbn ")
        sql.Append("FROM ")
        sql.Append("    M_ZaiKabunushiInyoSettei A ")
        sql.Append("JOIN ")
        sql.Append("    M_ZaiYosoShikibetsu B ")
        sql.Append("ON  A.JimushoID = B.JimushoID ")
        sql.Append("AND A.ZandakaSettei = B.YosoShikibetsuID ")
        sql.Append("WHERE ")
        sql.Append("    A.JimushoID = @JimushoID ")
        sql.Append("AND A.ZandakaKbn = 1")

        ' One @JimushoID parameter serves all four WHERE clauses.
        params.Add("@JimushoID", JimushoID)

        If con Is Nothing Then
            Return ExecSelect(sql.ToString, params, AddressOf GetZaiKsKessanHokokushoDataSet, DataVersion)
        Else
            Return ExecSelect(con, trans, sql.ToString, params, AddressOf GetZaiKsKessanHokokushoDataSet, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' 仕訳データから条件に当てはまる金額を取得
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="KariWhere">借方条件</param>
    ''' <param name="KashiWhere">貸方条件</param>
    ''' <param name="SeifuKbn">正負区分</param>
    ''' <param name="KessanKbn">決算区分</param>
    ''' <param name="OutputMonth">出力月</param>
    ''' <param name="DenpyoDateFrom">伝票日付(from)</param>
    ''' <param name="DenpyoDateTo">伝票日付(to)</param>
    ''' <param name="con">DB接点</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>条件に当てはまる金額</returns>
    ''' <remarks></remarks>
    Public Function GetShiwakeDenpyoKingaku(ByVal JimushoID As String,
                                            ByVal NaibuID As Integer,
                                            ByVal KariWhere As String,
                                            ByVal KashiWhere As String,
                                            ByVal SeifuKbn As String,
                                            ByVal KessanKbn As Integer,
                                            ByVal OutputMonth As Integer,
                                            ByVal DenpyoDateFrom As Date,
                                            ByVal DenpyoDateTo As Date,
                                            Optional ByVal con As SqlClient.SqlConnection = Nothing,
                                            Optional ByVal trans As SqlClient.SqlTransaction = Nothing,
                                            Optional ByVal DataVersion As Integer = 0) As Decimal

        Dim params As New Framework.DataAccess.DacBase.ParameterCollection
        Dim sql As New Text.StringBuilder
        ' ISNULL turns an empty match into 0 rather than NULL, so the CDec below always has a
        ' number. The sign factor flips the sum unless SeifuKbn is exactly "P"; the comparison is
        ' case-sensitive and SeifuKbn must not be Nothing.
        sql.Append("SELECT ISNULL(SUM(t.Kingaku) * ")
        If SeifuKbn.Equals("P") Then
            sql.Append("1 ")
        Else
            sql.Append("-1 ")
        End If
        sql.Append(", 0) ")
        sql.Append("FROM V_ZaiShiwakeDenpyoOutput AS t ")
        sql.Append("WHERE ")
        sql.Append("    t.JimushoID = @JimushoID ")
        sql.Append("AND t.NaibuID = @NaibuID ")
        sql.Append("AND t.DeleteKbn = 0 ")
        ' In VB, comparison binds tighter than Not, so this reads (KessanKbn <> 2) And
        ' (OutputMonth = 13). For example, KessanKbn 0 with month 13 includes KessanKbn 2 rows,
        ' while KessanKbn 2 with month 13, or any month other than 13, gets only 0 and 1.
        If Not KessanKbn = 2 _
        And OutputMonth = 13 Then
            sql.Append("AND t.KessanKbn IN (0,1,2) ")
        Else
            sql.Append("AND t.KessanKbn IN (0,1) ")
        End If
        ' The time text is added to each date bound, so the range runs from midnight of
        ' DenpyoDateFrom to 23:59:59 of DenpyoDateTo. Both ends are inclusive.
        sql.Append("AND t.DenpyoDate >= @DenpyoDateFrom + ' 0:00:00' ")
        sql.Append("AND t.DenpyoDate <= @DenpyoDateTo + ' 23:59:59' ")

        ' KariWhere and KashiWhere are pasted into the SQL as condition text, not as parameters.
        ' Each must be a valid condition on alias t and must not be Nothing.
        If KariWhere.Length > 0 Then
            '借方の数式にANDもしくはORで終わっていたら消去する
            If KariWhere.EndsWith(" AND ") Then
                ' Only one trailing connector is stripped, with " AND " tested before " OR ". For
                ' example, "t.A = 1 AND " becomes "t.A = 1".
                KariWhere = KariWhere.Remove(KariWhere.Length - 5, 5)
            End If
            If KariWhere.EndsWith(" OR ") Then
                KariWhere = KariWhere.Remove(KariWhere.Length - 4, 4)
            End If

            sql.Append(" AND (")
            sql.Append(KariWhere)
            sql.Append(")")
        End If

        ' When both texts are present, the debit and credit conditions are joined with AND, so a
        ' row must satisfy both groups.
        If KashiWhere.Length > 0 Then
            '貸方の数式にANDもしくはORで終わっていたら消去する
            If KashiWhere.EndsWith(" AND ") Then
                KashiWhere = KashiWhere.Remove(KashiWhere.Length - 5, 5)
            End If
            If KashiWhere.EndsWith(" OR ") Then
                KashiWhere = KashiWhere.Remove(KashiWhere.Length - 4, 4)
            End If

            sql.Append(" AND (")
            sql.Append(KashiWhere)
            sql.Append(")")
        End If

        params.Add("@JimushoID", JimushoID)
        params.Add("@NaibuID", NaibuID)
        params.Add("@DenpyoDateFrom", DenpyoDateFrom)
        params.Add("@DenpyoDateTo", DenpyoDateTo)

        If con Is Nothing Then
            ' The result must come back as a single row with one scalar cell.
            ' Tables(0).Rows(0).Item(0) reads that cell, and CDec converts it to the returned
            ' Decimal.
            Return CDec(ExecSelect(sql.ToString, params, AddressOf GetZaiKsKessanHokokushoDataSet, DataVersion).Tables(0).Rows(0).Item(0))
        Else
            Return CDec(ExecSelect(con, trans, sql.ToString, params, AddressOf GetZaiKsKessanHokokushoDataSet, DataVersion).Tables(0).Rows(0).Item(0))
        End If

    End Function

    ''' <summary>
    ''' Each ExecSelect here gets a fresh case-sensitive DataSet with one empty table named
    ''' ZaiKsKessanHokokushoDataTable.
    ''' </summary>
    Private Function GetZaiKsKessanHokokushoDataSet() As DataSet

        Dim ds As New DataSet
        ds.CaseSensitive = True

        ds.Tables.Add("ZaiKsKessanHokokushoDataTable")

        Return ds
    End Function

End Class
