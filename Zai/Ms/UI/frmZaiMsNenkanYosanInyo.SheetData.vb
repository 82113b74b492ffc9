' Written for this build: what the designer's sheet data of shtYosan (the .resx entry "shtYosan.Data", which the
' ElTabelle stand-in can't read) gave the quotation sheet, as far as the screen's code names it: the sixteen columns
' of YosanColumn (account code, name, the rate of increase that the user types and ValueChanged applies, the year's
' budget and the twelve months, whose headers CallTsukisuLogic writes) and the one row Load hides until the actuals
' are quoted (SetYosanSheet sets the rows). The first four headers are those of the budget screen's piece and the
' sibling department quotation's; the rate and the amounts are number cells, the amounts shown with thousands
' separators as the budget screen's.
Partial Public Class frmZaiMsNenkanYosanInyo

    ''' <summary>実績引用シートを16列(科目コード・科目名・増減率・年間予算額・12か月)、1行で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Me.shtYosan.MaxColumns = YosanColumn.YosanGaku12 + 1
        Me.shtYosan.MaxRows = 1
        Me.shtYosan.Columns(YosanColumn.KamokuCode).Caption = "科目コード"
        Me.shtYosan.Columns(YosanColumn.HyojiName).Caption = "科目名"
        Me.shtYosan.Columns(YosanColumn.KamokuZougenritsu).Caption = "増減率"
        Me.shtYosan.Columns(YosanColumn.NenYosanGaku).Caption = "年間予算額"
        Me.shtYosan.Columns(YosanColumn.KamokuCode).Width = 70
        Me.shtYosan.Columns(YosanColumn.HyojiName).Width = 110
        Me.shtYosan.Columns(YosanColumn.KamokuZougenritsu).Width = 55
        Me.shtYosan.Columns(YosanColumn.KamokuZougenritsu).Editor = New GrapeCity.Win.ElTabelle.Editors.NumberEditor()
        For column As Integer = YosanColumn.NenYosanGaku To YosanColumn.YosanGaku12
            Me.shtYosan.Columns(column).Width = 80
            Me.shtYosan.Columns(column).Editor = New GrapeCity.Win.ElTabelle.Editors.NumberEditor() With {.DisplayFormat = New GrapeCity.Win.ElTabelle.Editors.NumberFormat("#,##0", "", "", "-", "", "0", "")}
        Next
        MyBase.OnLoad(e)
    End Sub

End Class
