' Written for this build: the templates of dgdHyodai and dgdHyodaiResult are the designer's .resx entries
' "dgdHyodai.Data" and "dgdHyodaiResult.Data", which frmZaiSpKaikeiDataChushutsu.resx doesn't hold. This gives
' the plainest templates the screen's code reads: one row of two cells for the title list (title, file name:
' HyodaiListColumnNoHyodai, HyodaiListColumnNoOutputFile) and one cell for the chosen list, made before Load, headed
' with the words of the constants' comments.
Partial Public Class frmZaiSpKaikeiDataChushutsu

    ''' <summary>テンプレートのセルを作ってから読み込みます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Me.dgdHyodai.Template.Cells.MaxColumns = 2
        Me.dgdHyodaiResult.Template.Cells.MaxColumns = 1
        Me.dgdHyodai.Template.ColumnHeaders(0, 0).Text = "表題"
        Me.dgdHyodai.Template.ColumnHeaders(1, 0).Text = "CSVファイル名"
        Me.dgdHyodaiResult.Template.ColumnHeaders(0, 0).Text = "表題"
        MyBase.OnLoad(e)
    End Sub

End Class
