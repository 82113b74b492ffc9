' Written for this build: what the designer's sheet data of shtBumonYosan (the .resx entry "shtBumonYosan.Data",
' which the ElTabelle stand-in can't read) gave the budget sheet, as far as the screen's code names it: the fifteen
' columns of YosanColumn (account code, name, the year's budget and the twelve months, whose headers
' SetHeaderShtBumonYosan writes), as its sibling 003 frmZaiMsNenkanYosanInput's sheet. InitializeShtBumonYosan
' sets the rows once a department is chosen.
Partial Public Class frmZaiBmYosanInput

    ''' <summary>部門別予算シートを15列(科目コード・表示名・年間予算額・12か月)で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Me.shtBumonYosan.MaxColumns = YosanColumn.YosanGaku12 + 1
        Me.shtBumonYosan.MaxRows = 0
        Me.shtBumonYosan.ColumnHeaders(YosanColumn.KamokuCode, 0).Caption = "コード"
        Me.shtBumonYosan.ColumnHeaders(YosanColumn.HyojiName, 0).Caption = "科目"
        Me.shtBumonYosan.ColumnHeaders(YosanColumn.NenYosanGaku, 0).Caption = "年間予算額"
        Me.shtBumonYosan.Columns(YosanColumn.KamokuCode).Width = 45
        Me.shtBumonYosan.Columns(YosanColumn.HyojiName).Width = 100
        For column As Integer = YosanColumn.NenYosanGaku To YosanColumn.YosanGaku12
            Me.shtBumonYosan.Columns(column).Width = If(column = YosanColumn.NenYosanGaku, 90, 80)
            Me.shtBumonYosan.Columns(column).Editor = New GrapeCity.Win.ElTabelle.Editors.NumberEditor()
        Next
        MyBase.OnLoad(e)
    End Sub

End Class
