' Written for this build: the layout of shtExportKomoku is the designer's .resx entry "shtExportKomoku.Data", which the
' ElTabelle stand-in can't read. This gives the plainest layout the screen's own code reads: one column as wide as
' the sheet (SetSheet writes each export item's name to column DeleteFlgColumn, 0) under the heading 抽出項目; SetSheet sets the rows.
Partial Public Class frmZaiSpShiwakeDataChushutsu

    ''' <summary>抽出項目シートを1列で始めます</summary>
    Protected Overrides Sub OnHandleCreated(ByVal e As EventArgs)
        Me.shtExportKomoku.MaxColumns = 1
        Me.shtExportKomoku.ColumnHeaders(0).Caption = "抽出項目"
        Me.shtExportKomoku.Columns(0).Width = 165
        MyBase.OnHandleCreated(e)
    End Sub

End Class
