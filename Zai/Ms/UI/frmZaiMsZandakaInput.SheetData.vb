' Written for this build: the layouts of shtKamokuZandakaTsuki and shtKamokuZandakaRengetsu are the designer's
' .resx entries "shtKamokuZandakaTsuki.Data" and "shtKamokuZandakaRengetsu.Data", which the ElTabelle stand-in
' can't read. This gives the plainest layouts the screen's own code reads: the month sheet's eight columns (code,
' name, debit, credit, balance 2-4 and the copies 5-7 DrawKamokuZandakaTsuki writes) and the consecutive-months
' sheet's sixteen (code, name, opening balance 0-2, months 3-14, settlement month 15, as SetActiveCellHorizontal's
' last column names). Without them no amount can be typed on either sheet. The headers name what the code
' writes there (the months from the fiscal year's first).
Partial Public Class frmZaiMsZandakaInput

    ''' <summary>残高シートを8列(月別)・16列(連月)で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Me.shtKamokuZandakaTsuki.MaxColumns = 8
        Me.shtKamokuZandakaRengetsu.MaxColumns = 16
        Dim tsuki() As String = {"科目コード", "科目名", "借方発生額", "貸方発生額", "残高", "借方発生額", "貸方発生額", "最終残高"}
        For i As Integer = 0 To tsuki.Length - 1
            Me.shtKamokuZandakaTsuki.Columns(i).Caption = tsuki(i)
        Next
        Me.shtKamokuZandakaRengetsu.Columns(0).Caption = "科目コード"
        Me.shtKamokuZandakaRengetsu.Columns(1).Caption = "科目名"
        Me.shtKamokuZandakaRengetsu.Columns(2).Caption = "期首残高"
        For i As Integer = 3 To 14
            Me.shtKamokuZandakaRengetsu.Columns(i).Caption = UserContext.Komonsaki.FromJigyoNendo.AddMonths(i - 3).Month & "月"
        Next
        Me.shtKamokuZandakaRengetsu.Columns(15).Caption = "決算"
        MyBase.OnLoad(e)
    End Sub

End Class
