Imports Jalnorex.Ixvorio.Zai.Hj.Data

''' <summary>
''' 補助連月表（発生・借方・貸方・残高）の帳票出力クラス: the chosen account's sub-accounts, each with its opening
''' balance, the twelve months' figure of the chosen kind (the header's ShutsuryokuKbn) and its running total, then the
''' account's 合計 line, under the account, the period, the kind and the unit.
''' </summary>
Public Class ZaiHjRengetsuHasseiZanOutputEdit
    Inherits ZaiHjPlainOutputEdit

    Private Shared ReadOnly Months As String() = Enumerable.Range(1, 12).Select(Function(m) "M" & m.ToString()).ToArray()

    Public Sub New()
        MyBase.New("補助連月表", New PlainColumn() {New PlainColumn("補助", "HojoCode", 0.5!), New PlainColumn("補助科目", "HojoHyojiName", 1.2!),
                               New PlainColumn("期首残高", "KishuZandaka", 0.9!, "#,##0")}.Concat(
                               Months.Select(Function(m) New PlainColumn(m, m, 0.6!, "#,##0"))).Concat(
                               New PlainColumn() {New PlainColumn("累計", "Ruikei", 0.9!, "#,##0")}).ToArray())
    End Sub

    Protected Overrides Function DetailTable(ByVal customize As Object) As DataTable
        Dim data = CType(customize, ZaiHjRengetsuOutputResultData)
        Dim header As DataRow = data.NenkanShukeiHeaderDs.C_ZaiRengetsuOutputHeader(0)
        ' The kind's columns: 発生 HasseiGakuN / HasseiRuikei, 借方 KarikataHasseiGakuN, 貸方 KashikataHasseiGakuN, 残高 ZandakaN (no total).
        Dim kind As String = CStr(header("ShutsuryokuKbn"))
        Dim prefix As String = If(kind = "借方", "KarikataHasseiGaku", If(kind = "貸方", "KashikataHasseiGaku", If(kind = "残高", "Zandaka", "HasseiGaku")))
        Dim ruikei As String = If(kind = "借方", "KarikataRuikei", If(kind = "貸方", "KashikataRuikei", If(kind = "残高", Nothing, "HasseiRuikei")))
        Dim kishu As Boolean = Not IsDBNull(header("KishuOutKbn")) AndAlso CInt(header("KishuOutKbn")) = 1
        If IsDBNull(header("RuikeiOutKbn")) OrElse CInt(header("RuikeiOutKbn")) <> 1 Then ruikei = Nothing
        ' 累計 しない (B/S accounts, 残高): no 累計 column, neither its heading nor its box.
        Me.Sections("PageHeader").Controls("lblRuikei").Visible = ruikei IsNot Nothing
        Me.Sections("Detail").Controls("Ruikei").Visible = ruikei IsNot Nothing
        Dim table As DataTable = NewTable(New String() {"HojoCode", "HojoHyojiName"}, New String() {"KishuZandaka"}.Concat(Months).Concat(New String() {"Ruikei"}).ToArray())
        Dim lines = data.NenkanShukeiMeisaiDs.C_ZaiRengetsuOutputMeisai.Rows.Cast(Of DataRow)().Select(Function(r) New Object() {r("HojoCode"), r("HojoHyojiName"), r}).Concat(
                    data.NenkanShukeiGokeiDs.C_ZaiRengetsuOutputGokei.Rows.Cast(Of DataRow)().Select(Function(r) New Object() {DBNull.Value, "合計", r}))
        For Each line As Object() In lines
            Dim r As DataRow = CType(line(2), DataRow)
            table.Rows.Add(New Object() {line(0), line(1), If(kishu, r("KishuZandaka"), DBNull.Value)}.Concat(
                           Enumerable.Range(1, 12).Select(Function(m) r(prefix & m.ToString()))).Concat(
                           New Object() {If(ruikei Is Nothing, DBNull.Value, r(ruikei))}).ToArray())
        Next
        Return table
    End Function

    Protected Overrides Function Caption(ByVal customize As Object, ByVal index As Integer) As String
        Return MonthCaption(CType(customize, ZaiHjRengetsuOutputResultData), index - 2, MyBase.Caption(customize, index))
    End Function

    Protected Overrides Function HeaderLine(ByVal customize As Object) As String
        Return RengetsuHeaderLine(CType(customize, ZaiHjRengetsuOutputResultData))
    End Function

    ''' <summary>The month column's caption, "4月" from the header's Tsuki of that column (blank past the months printed)</summary>
    Friend Shared Function MonthCaption(ByVal data As ZaiHjRengetsuOutputResultData, ByVal month As Integer, ByVal caption As String) As String
        If month < 1 OrElse month > 12 Then Return caption
        Dim tsuki As Object = data.NenkanShukeiHeaderDs.C_ZaiRengetsuOutputHeader(0)("Tsuki" & month.ToString())
        Return If(IsDBNull(tsuki), String.Empty, CStr(tsuki) & "月")
    End Function

    ''' <summary>The account, the month printed, the period, the kind and the unit the header data holds</summary>
    Friend Shared Function RengetsuHeaderLine(ByVal data As ZaiHjRengetsuOutputResultData) As String
        With data.NenkanShukeiHeaderDs.C_ZaiRengetsuOutputHeader(0)
            Return .KamokuCode.ToString() & " " & .KamokuName & "  " & String.Format("{0}{1,2}年{2,2}月分", .TeishutsuGengo, .TeishutsuNen, .TeishutsuTsuki).Replace(" 1年", "元年") & "  " & EraDate("自", .FromJigyoNendoGG, .FromJigyoNendoYY, .FromJigyoNendoMM, .FromJigyoNendoDD) & "  " &
                EraDate("至", .ToJigyoNendoGG, .ToJigyoNendoYY, .ToJigyoNendoMM, .ToJigyoNendoDD) & "  " & .ShutsuryokuKbn & "  単位 " & .Tanni
        End With
    End Function

End Class
