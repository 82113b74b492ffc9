' Written for this build: the layouts of shtProjectKamokuZandakaTsuki and shtProjectKamokuZandakaRengetsu are the
' designer's .resx entries "shtProjectKamokuZandakaTsuki.Data" and "shtProjectKamokuZandakaRengetsu.Data", which the
' ElTabelle stand-in can't read. This gives the plainest layouts the screen's own code reads, as its sibling 060
' frmZaiBmZandakaInput's: the month sheet's eight columns (code, name, debit, credit, balance 2-4, which
' SetDrawPattern opens by pattern, and the copies 5-7 DrawKamokuZandakaTsuki keeps in step, not shown) and the
' consecutive-months sheet's seventeen (code, name, opening balance 2, the twelve months 3-14 whose headers DrawTsuki
' writes, the settlement month 15, and 16, whose format the work-in-progress row takes, not shown).
Partial Public Class frmZaiPjZandakaInput

    ''' <summary>残高シートを8列(月別)・17列(連月)で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Dim tsuki As GrapeCity.Win.ElTabelle.Sheet = Me.shtProjectKamokuZandakaTsuki
        Dim rengetsu As GrapeCity.Win.ElTabelle.Sheet = Me.shtProjectKamokuZandakaRengetsu
        tsuki.MaxColumns = 8
        rengetsu.MaxColumns = 17
        Dim captions() As String = {"コード", "科目", "借方", "貸方", "残高"}
        For column As Integer = 0 To 7
            If column < captions.Length Then tsuki.ColumnHeaders(column, 0).Caption = captions(column)
            tsuki.Columns(column).Width = If(column = 0, 50, If(column = 1, 120, If(column < 5, 110, 0)))
            If column >= 2 Then tsuki.Columns(column).Editor = New GrapeCity.Win.ElTabelle.Editors.NumberEditor()
            ' code and name are shown, not typed
            tsuki.Columns(column).Lock = column < 2
        Next
        rengetsu.ColumnHeaders(0, 0).Caption = captions(0)
        rengetsu.ColumnHeaders(1, 0).Caption = captions(1)
        rengetsu.ColumnHeaders(2, 0).Caption = "期首残高"
        rengetsu.ColumnHeaders(15, 0).Caption = "決算月"
        For column As Integer = 0 To 16
            rengetsu.Columns(column).Width = If(column = 0, 50, If(column = 1, 120, If(column < 16, 80, 0)))
            If column >= 2 Then rengetsu.Columns(column).Editor = New GrapeCity.Win.ElTabelle.Editors.NumberEditor()
            rengetsu.Columns(column).Lock = column < 2
        Next
        MyBase.OnLoad(e)
    End Sub

End Class
