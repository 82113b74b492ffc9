' Written for this build: the one piece of the designer's template of dgdKansetsuhi (the .resx entry
' "dgdKansetsuhi.Data", which the ElTabelle stand-in can't read) that the screen's code relies on: the
' allocation-basis cell (ListColKansetsuhi.Haifukijun, template cell 3,0) is a combo, whose items
' Initialize fills from the KbnName rows (frmZaiPjHaifusakiInput.vb:809-816).
Partial Public Class frmZaiPjHaifusakiInput

    ''' <summary>テンプレートの配賦基準セルをコンボにしてから読み込みます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Me.dgdKansetsuhi.Template.Cells(ListColKansetsuhi.Haifukijun, 0).Editor = New GrapeCity.Win.ElTabelle.Editors.SuperiorComboEditor()
        MyBase.OnLoad(e)
    End Sub

End Class
