' Written for this build: the layouts of shtBumonKamokuZandakaTsuki and shtBumonKamokuZandakaRengetsu are the
' designer's .resx entries "shtBumonKamokuZandakaTsuki.Data" and "shtBumonKamokuZandakaRengetsu.Data", which the
' ElTabelle stand-in can't read. This gives the plainest layouts the screen's own code reads, as its sibling 003
' frmZaiMsZandakaInput's: the month sheet's eight columns (code, name, debit, credit, balance 2-4, which
' SetSheetControl opens by pattern, and the copies 5-7 DrawKamokuZandakaTsuki keeps in step, not shown) and the
' consecutive-months sheet's fifteen (code, name, the twelve months 2-13 whose headers the code writes, and the
' settlement month 14).
Partial Public Class frmZaiBmZandakaInput

    ''' <summary>残高シートを8列(月別)・15列(連月)で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Dim tsuki As GrapeCity.Win.ElTabelle.Sheet = Me.shtBumonKamokuZandakaTsuki
        Dim rengetsu As GrapeCity.Win.ElTabelle.Sheet = Me.shtBumonKamokuZandakaRengetsu
        tsuki.MaxColumns = 8
        rengetsu.MaxColumns = 15
        Dim captions() As String = {"コード", "科目", "借方", "貸方", "残高"}
        For column As Integer = 0 To 7
            If column < captions.Length Then tsuki.ColumnHeaders(column, 0).Caption = captions(column)
            tsuki.Columns(column).Width = If(column = 0, 50, If(column = 1, 120, If(column < 5, 110, 0)))
            If column >= 2 Then tsuki.Columns(column).Editor = New GrapeCity.Win.ElTabelle.Editors.NumberEditor()
            ' code and name are shown, not typed (the account search lands on the first column not locked)
            tsuki.Columns(column).Lock = column < 2
        Next
        rengetsu.ColumnHeaders(0, 0).Caption = captions(0)
        rengetsu.ColumnHeaders(1, 0).Caption = captions(1)
        rengetsu.ColumnHeaders(14, 0).Caption = "決算月"
        For column As Integer = 0 To 14
            rengetsu.Columns(column).Width = If(column = 0, 50, If(column = 1, 120, 80))
            If column >= 2 Then rengetsu.Columns(column).Editor = New GrapeCity.Win.ElTabelle.Editors.NumberEditor()
            rengetsu.Columns(column).Lock = column < 2
        Next
        MyBase.OnLoad(e)
    End Sub

End Class
