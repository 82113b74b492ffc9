' Written for this build: what the designer's sheet data of shtYosan (the .resx entry "shtYosan.Data",
' which the ElTabelle stand-in can't read) gave the budget sheet, as far as the screen's code names it:
' the fifteen columns of YosanColumn (code, name, year, months 1-12) and no rows at first. The sheet
' takes its rows from the accounts once they are read (SetYosanSheet), and the save that the term
' combo's first change runs during Load (DataSave) walks the sheet's rows before any account is read.
' The first three headers are named here; SetYosanSheet names the months'. The amounts (year and months)
' are number cells shown with thousands separators, as the sibling budget sheets' amounts.
Partial Public Class frmZaiMsNenkanYosanInput

    ''' <summary>予算シートを15列・行のない状態で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Me.shtYosan.MaxColumns = YosanColumn.YosanGaku12 + 1
        Me.shtYosan.MaxRows = 0
        Me.shtYosan.Columns(YosanColumn.KamokuCode).Caption = "科目コード"
        Me.shtYosan.Columns(YosanColumn.HyojiName).Caption = "科目名"
        Me.shtYosan.Columns(YosanColumn.NenYosanGaku).Caption = "年間予算額"
        For column As Integer = YosanColumn.NenYosanGaku To YosanColumn.YosanGaku12
            Me.shtYosan.Columns(column).Editor = New GrapeCity.Win.ElTabelle.Editors.NumberEditor() With {.DisplayFormat = New GrapeCity.Win.ElTabelle.Editors.NumberFormat("#,##0", "", "", "-", "", "0", "")}
        Next
        MyBase.OnLoad(e)
    End Sub

End Class
