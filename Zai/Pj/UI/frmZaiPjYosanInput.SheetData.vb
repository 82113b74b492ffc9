' Written for this build: what the designer's sheet data of shtProjectYosan (the .resx entry
' "shtProjectYosan.Data", which the ElTabelle stand-in can't read) gave the sheet, as far as the screen's code
' names it: the five columns of YosanColumn, the account's code (0) and display name (1), the budget amount (2),
' which the user types and WriteDB and SetYosanTotal read, and the hidden internal ID (3) and sign (4), which
' InitializeShtProjectYosan hides. The screen sets the rows (one per project account).
Partial Public Class frmZaiPjYosanInput

    ''' <summary>予算シートを5列(科目コード・表示名・予算金額・科目内部ID・正負区分)で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Me.shtProjectYosan.MaxColumns = YosanColumn.SeifuKbn + 1
        Me.shtProjectYosan.ColumnHeaders(YosanColumn.KamokuCode, 0).Caption = "科目コード"
        Me.shtProjectYosan.ColumnHeaders(YosanColumn.HyojiName, 0).Caption = "表示名"
        Me.shtProjectYosan.ColumnHeaders(YosanColumn.Yosangaku, 0).Caption = "予算金額"
        Me.shtProjectYosan.Columns(YosanColumn.KamokuCode).Width = 80
        Me.shtProjectYosan.Columns(YosanColumn.HyojiName).Width = 200
        Me.shtProjectYosan.Columns(YosanColumn.Yosangaku).Width = 140
        Me.shtProjectYosan.Columns(YosanColumn.Yosangaku).Editor = New GrapeCity.Win.ElTabelle.Editors.NumberEditor() With {.DisplayFormat = New GrapeCity.Win.ElTabelle.Editors.NumberFormat("#,##0", "", "", "-", "", "0", "")}
        MyBase.OnLoad(e)
    End Sub

End Class
