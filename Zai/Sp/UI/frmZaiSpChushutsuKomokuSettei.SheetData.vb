' Written for this build: the layouts of shtSelectKomoku and shtExportKomoku are the designer's .resx entries
' "shtSelectKomoku.Data" / "shtExportKomoku.Data", which the ElTabelle stand-in can't read. This gives the plainest layout
' the screen's own code reads: one column (ExportColumn.KomokuName, "the only column") for each item's name, headed as the
' labels over the two lists name them (選択項目 / 抽出項目); the code adds the rows.
Partial Public Class frmZaiSpChushutsuKomokuSettei

    ''' <summary>選択項目・抽出項目シートを1列で始めます</summary>
    Protected Overrides Sub OnHandleCreated(ByVal e As EventArgs)
        Me.shtSelectKomoku.MaxColumns = 1
        Me.shtSelectKomoku.ColumnHeaders(0).Caption = "選択項目"
        Me.shtSelectKomoku.Columns(0).Width = 165
        Me.shtExportKomoku.MaxColumns = 1
        Me.shtExportKomoku.ColumnHeaders(0).Caption = "抽出項目"
        Me.shtExportKomoku.Columns(0).Width = 165
        MyBase.OnHandleCreated(e)
    End Sub

End Class
