' Written for this build: what the designer's sheet data of shtBumonYosan (the .resx entry "shtBumonYosan.Data",
' which the ElTabelle stand-in can't read) gave the quotation sheet, as far as the screen's code names it: the
' account code (ColumnIndex.kamokuCode 0), name (1), the rate of increase (2, a number cell whose lower limit
' SetYosanInyo sets), the year's budget (3) and the twelve months from FirstYosanGaku (4), whose two header rows
' Load writes (the month and 予算額). SetYosanInyo sets the rows.
Partial Public Class frmZaiBmYosanInyo

    ''' <summary>実績引用シートを16列(科目コード・科目・増減率・年間予算・12か月)で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Me.shtBumonYosan.MaxColumns = ColumnIndex.FirstYosanGaku + 12
        Me.shtBumonYosan.ColumnHeaders(ColumnIndex.kamokuCode, 0).Caption = "コード"
        Me.shtBumonYosan.ColumnHeaders(ColumnIndex.KamokuName, 0).Caption = "科目"
        Me.shtBumonYosan.ColumnHeaders(ColumnIndex.KamokuZougenritsu, 0).Caption = "増減率"
        Me.shtBumonYosan.ColumnHeaders(ColumnIndex.NenkanYosan, 0).Caption = "年間予算額"
        Me.shtBumonYosan.Columns(ColumnIndex.kamokuCode).Width = 45
        Me.shtBumonYosan.Columns(ColumnIndex.KamokuName).Width = 100
        For column As Integer = ColumnIndex.KamokuZougenritsu To ColumnIndex.FirstYosanGaku + 11
            Me.shtBumonYosan.Columns(column).Width = If(column = ColumnIndex.KamokuZougenritsu, 55, 80)
            Me.shtBumonYosan.Columns(column).Editor = New GrapeCity.Win.ElTabelle.Editors.NumberEditor()
        Next
        MyBase.OnLoad(e)
    End Sub

End Class
