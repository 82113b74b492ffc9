' Written for this build: the layouts of shtKamokuZandakaTsuki and shtKamokuZandakaRengetsu are the designer's
' .resx entries "shtKamokuZandakaTsuki.Data" and "shtKamokuZandakaRengetsu.Data", which the ElTabelle stand-in
' can't read. This gives the plainest layouts the screen's own code reads: the month sheet's eight columns (code,
' name, debit, credit, balance 2-4 and the copies 5-7 DrawKamokuZandakaTsuki writes) and the consecutive-months
' sheet's sixteen (code, name, opening balance 0-2, months 3-14, settlement month 15, as SetActiveCellHorizontal's
' last column names). Without them no amount can be typed on either sheet.
Partial Public Class frmZaiMsZandakaInput

    ''' <summary>残高シートを8列(月別)・16列(連月)で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Me.shtKamokuZandakaTsuki.MaxColumns = 8
        Me.shtKamokuZandakaRengetsu.MaxColumns = 16
        MyBase.OnLoad(e)
    End Sub

End Class
