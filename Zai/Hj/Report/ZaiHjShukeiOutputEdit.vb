Imports Jalnorex.Ixvorio.Zai.Hj.Data

''' <summary>
''' 補助集計表の帳票出力クラス: as its Excel twin ZaiHjShukeiOutputEdit_exl, each account's sub-accounts with the
''' previous month's balance, the month's debit and credit, the month's balance and share, the opening balance and
''' share, the period's debit and credit and the change, then the account's 合計 line, under the period, month and unit.
''' </summary>
Public Class ZaiHjShukeiOutputEdit
    Inherits ZaiHjPlainOutputEdit

    Private Shared ReadOnly Amounts As String() = {"ZengetsuZandaka", "KarikataHasseiGaku", "KashikataHasseiGaku", "TogetsuZandaka", "TogetsuKoseihi",
                                                   "KishuZandaka", "KishuKoseihi", "KarikataRuikei", "KashikataRuikei", "Zogen"}

    Public Sub New()
        MyBase.New("補助集計表", New PlainColumn() {
            New PlainColumn("科目", "KamokuCode", 0.4!), New PlainColumn("勘定科目", "KamokuHyojiName", 1.0!),
            New PlainColumn("補助", "HojoCode", 0.4!), New PlainColumn("補助科目", "HojoHyojiName", 1.0!),
            New PlainColumn("前月残高", "ZengetsuZandaka", 0.85!, "#,##0"), New PlainColumn("借方発生額", "KarikataHasseiGaku", 0.85!, "#,##0"),
            New PlainColumn("貸方発生額", "KashikataHasseiGaku", 0.85!, "#,##0"), New PlainColumn("当月残高", "TogetsuZandaka", 0.85!, "#,##0"),
            New PlainColumn("構成比", "TogetsuKoseihi", 0.5!, "0.00"), New PlainColumn("期首残高", "KishuZandaka", 0.85!, "#,##0"),
            New PlainColumn("構成比", "KishuKoseihi", 0.5!, "0.00"), New PlainColumn("借方累計", "KarikataRuikei", 0.85!, "#,##0"),
            New PlainColumn("貸方累計", "KashikataRuikei", 0.85!, "#,##0"), New PlainColumn("増減金額", "Zogen", 0.85!, "#,##0")})
    End Sub

    Protected Overrides Function DetailTable(ByVal customize As Object) As DataTable
        Dim rows = CType(customize, ZaiHjShukeiOutputResultData).ShukeiOutputMeisaiDs.C_ZaiShukeiOutputMeisai.Rows.Cast(Of DataRow)().ToArray()
        Dim table As DataTable = NewTable(New String() {"KamokuCode", "KamokuHyojiName", "HojoCode", "HojoHyojiName"}, Amounts)
        For i As Integer = 0 To rows.Length - 1
            Dim r As DataRow = rows(i)
            ' The general sub-account "ZZZZZ" shows as *** (as the Excel twin writes it).
            table.Rows.Add(New Object() {r("KamokuCode"), r("KamokuHyojiName"), If(CStr(r("HojoCode")) = "ZZZZZ", "***", r("HojoCode")), r("HojoHyojiName")}.Concat(Amounts.Select(Function(a) r(a))).ToArray())
            ' The account's 合計 line follows its last sub-account, from that row's ...Gokei figures.
            If i + 1 = rows.Length OrElse Not Equals(r("KamokuCode"), rows(i + 1)("KamokuCode")) Then
                table.Rows.Add(New Object() {DBNull.Value, DBNull.Value, DBNull.Value, "合計"}.Concat(Amounts.Select(Function(a) r(a & "Gokei"))).ToArray())
            End If
        Next
        Return table
    End Function

    Protected Overrides Function HeaderLine(ByVal customize As Object) As String
        With CType(customize, ZaiHjShukeiOutputResultData).ShukeiOutputHeaderDs.C_ZaiShukeiOutputHeader(0)
            ' Kagetsu 13 is the closing month.
            Dim month As String = If(.Kagetsu = 13, String.Format("{0}{1,2}年 決算月", .OutputGengo, .OutputNen),
                                     String.Format("{0}{1,2}年{2,2}月現在 ({3,2}ヶ月目)", .OutputGengo, .OutputNen, .OutputTsuki, .Kagetsu)).Replace(" 1年", "元年")
            Return EraDate("自", .FromJigyoNendoGengo, .FromJigyoNendoYear, .FromJigyoNendoMonth, .FromJigyoNendoDay) & "  " &
                EraDate("至", .ToJigyoNendoGengo, .ToJigyoNendoYear, .ToJigyoNendoMonth, .ToJigyoNendoDay) & "  " & month & "  単位 " & .Tanni
        End With
    End Function

End Class
