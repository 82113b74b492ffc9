' Written for this build: what the designer's sheet data of shtShikinguriEntry (the .resx entry
' "shtShikinguriEntry.Data", which the ElTabelle stand-in can't read) gave the sheet, as far as the screen's code
' names it: the fifteen columns of ShikinColumn, the item's code (0) and name (1), which the screen writes and
' the save pairs by row, and the thirteen amounts (2-14, Gaku1-13, whose headers SetShikinguriHeader writes).
' The screen sets the rows (one per cash-flow item); their code and name are not typed over.
Partial Public Class frmZaiKbShikinguriInput

    ''' <summary>資金繰りシートを15列(コード・項目名・13か月)で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Me.shtShikinguriEntry.MaxColumns = ShikinColumn.Gaku13 + 1
        Me.shtShikinguriEntry.ColumnHeaders(ShikinColumn.Code, 0).Caption = "コード"
        Me.shtShikinguriEntry.ColumnHeaders(ShikinColumn.Name, 0).Caption = "項目名"
        Me.shtShikinguriEntry.Columns(ShikinColumn.Code).Width = 45
        Me.shtShikinguriEntry.Columns(ShikinColumn.Name).Width = 130
        Me.shtShikinguriEntry.Columns(ShikinColumn.Code).Lock = True
        Me.shtShikinguriEntry.Columns(ShikinColumn.Name).Lock = True
        For column As Integer = ShikinColumn.Gaku1 To ShikinColumn.Gaku13
            Me.shtShikinguriEntry.Columns(column).Width = 60
            Me.shtShikinguriEntry.Columns(column).Editor = New GrapeCity.Win.ElTabelle.Editors.NumberEditor() With {.DisplayFormat = New GrapeCity.Win.ElTabelle.Editors.NumberFormat("#,##0", "", "", "-", "", "0", "")}
        Next
        MyBase.OnLoad(e)
    End Sub

End Class
