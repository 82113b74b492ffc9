' Written for this build: what the designer's sheet data of shtBumonNinzuMenseki (the .resx entry
' "shtBumonNinzuMenseki.Data", which the ElTabelle stand-in can't read) gave the sheet, as far as the screen's code
' names it: fifteen columns (ColumnIndex), the department's code (0) and name (1), which Load writes and the save
' finds the department by, and the figures of the year's thirteen months (2-14, Tsuki1-13, whose headers Load
' writes). The screen sets the rows (one per department); their code and name are not typed over.
Partial Public Class frmZaiBmNinzuMensekiInput

    ''' <summary>人数・面積シートを15列(コード・部門名・13か月)で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Me.shtBumonNinzuMenseki.MaxColumns = ColumnIndex.LastMonth + 1
        Me.shtBumonNinzuMenseki.ColumnHeaders(ColumnIndex.BumonCode, HeaderRowIndex.SetteiKbn).Caption = "コード"
        Me.shtBumonNinzuMenseki.ColumnHeaders(ColumnIndex.BumonName, HeaderRowIndex.SetteiKbn).Caption = "部門名"
        Me.shtBumonNinzuMenseki.Columns(ColumnIndex.BumonCode).Width = 50
        Me.shtBumonNinzuMenseki.Columns(ColumnIndex.BumonName).Width = 120
        For column As Integer = ColumnIndex.FirstMonth To ColumnIndex.LastMonth
            Me.shtBumonNinzuMenseki.Columns(column).Width = 58
            Me.shtBumonNinzuMenseki.Columns(column).Editor = New GrapeCity.Win.ElTabelle.Editors.NumberEditor()
        Next
        MyBase.OnLoad(e)
        For row As Integer = 0 To Me.shtBumonNinzuMenseki.MaxRows - 1
            Me.shtBumonNinzuMenseki(ColumnIndex.BumonCode, row).Lock = True
            Me.shtBumonNinzuMenseki(ColumnIndex.BumonName, row).Lock = True
        Next
    End Sub

End Class
