Imports Jalnorex.Ixvorio.Zai.Hj.Data

''' <summary>
''' 補助連月表（借方・貸方・残高）の帳票出力クラス: the chosen account's sub-accounts, each with its opening balance and,
''' month by month, its debit, credit and balance, then the account's 合計 lines, under the account, the period and the unit.
''' </summary>
Public Class ZaiHjRengetsuKariKashiOutputEdit
    Inherits ZaiHjPlainOutputEdit

    Public Sub New()
        MyBase.New("補助連月表", New PlainColumn() {New PlainColumn("補助", "HojoCode", 0.5!), New PlainColumn("補助科目", "HojoHyojiName", 1.5!),
                               New PlainColumn("月", "Tsuki", 0.6!), New PlainColumn("借方", "Karikata", 1.2!, "#,##0"),
                               New PlainColumn("貸方", "Kashikata", 1.2!, "#,##0"), New PlainColumn("残高", "Zandaka", 1.2!, "#,##0")})
    End Sub

    Protected Overrides Function DetailTable(ByVal customize As Object) As DataTable
        Dim data = CType(customize, ZaiHjRengetsuOutputResultData)
        Dim table As DataTable = NewTable(New String() {"HojoCode", "HojoHyojiName", "Tsuki"}, New String() {"Karikata", "Kashikata", "Zandaka"})
        Dim lines = data.NenkanShukeiMeisaiDs.C_ZaiRengetsuOutputMeisai.Rows.Cast(Of DataRow)().Select(Function(r) New Object() {r("HojoCode"), r("HojoHyojiName"), r}).Concat(
                    data.NenkanShukeiGokeiDs.C_ZaiRengetsuOutputGokei.Rows.Cast(Of DataRow)().Select(Function(r) New Object() {DBNull.Value, "合計", r}))
        For Each line As Object() In lines
            Dim r As DataRow = CType(line(2), DataRow)
            table.Rows.Add(line(0), line(1), "期首", DBNull.Value, DBNull.Value, r("KishuZandaka"))
            For m As Integer = 1 To 12
                Dim month As String = ZaiHjRengetsuHasseiZanOutputEdit.MonthCaption(data, m, Nothing)
                ' Months past the output month have no month in the header and are left out.
                If month = String.Empty Then Continue For
                table.Rows.Add(DBNull.Value, DBNull.Value, month, r("KarikataHasseiGaku" & m.ToString()), r("KashikataHasseiGaku" & m.ToString()), r("Zandaka" & m.ToString()))
            Next
        Next
        Return table
    End Function

    Protected Overrides Function HeaderLine(ByVal customize As Object) As String
        Return ZaiHjRengetsuHasseiZanOutputEdit.RengetsuHeaderLine(CType(customize, ZaiHjRengetsuOutputResultData))
    End Function

End Class
