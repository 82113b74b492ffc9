' Written for this build: the template of dgdHojoKamoku is the designer's .resx entry "dgdHojoKamoku.Data", which
' the ElTabelle stand-in can't read. This gives the plainest template the screen's own code reads: one row of the
' two cells GetHojoKamoku writes and SelectClose reads, the code ("account-sub-account", cell 0) and the display
' name (cell 1). The headers are the words of the sub-account screen's column comments (HojoColumn).
Partial Public Class frmZaiMsHojoList

    ''' <summary>補助一覧のテンプレートを1行2列で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Me.dgdHojoKamoku.Template.Cells.MaxColumns = 2
        Me.dgdHojoKamoku.ColumnHeaders(0).Caption = "補助コード"
        Me.dgdHojoKamoku.ColumnHeaders(1).Caption = "表示名称"
        Me.dgdHojoKamoku.SetColumnWidth(0, 80)
        Me.dgdHojoKamoku.SetColumnWidth(1, 140)
        MyBase.OnLoad(e)
    End Sub

End Class
