' Written for this build: the template of dgdKaikeiDataHyodai is the designer's .resx entry
' "dgdKaikeiDataHyodai.Data", which frmZaiSpKaikeiDataHyodaiInput.resx doesn't hold. This gives the plainest
' template the screen's code reads: one row of the five cells of HyodaiColumn (title, data kbn, closing kbn,
' detail/total kbn, the setting column, a button, whose press (CellNotify) or Enter opens the detail screen), made
' before Load, headed with the words of HyodaiColumn's comments.
Partial Public Class frmZaiSpKaikeiDataHyodaiInput

    ''' <summary>テンプレートのセルを作ってから読み込みます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Me.dgdKaikeiDataHyodai.Template.Cells.MaxColumns = 5
        Dim captions() As String = {"表題", "データ区分", "決算仕訳区分", "明細合計区分", "設定"}
        For c As Integer = 0 To captions.Length - 1
            Me.dgdKaikeiDataHyodai.Template.ColumnHeaders(c, 0).Text = captions(c)
        Next
        Me.dgdKaikeiDataHyodai.Template.Cells(HyodaiColumn.SetteiButton, 0).Editor = New GrapeCity.Win.ElTabelle.Editors.ButtonEditor() With {.Caption = "設定"}
        MyBase.OnLoad(e)
    End Sub

End Class
