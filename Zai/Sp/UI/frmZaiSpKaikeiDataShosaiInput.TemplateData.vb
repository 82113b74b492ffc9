' Written for this build: the template of dgdKaikeiDataShosai is the designer's .resx entry "dgdKaikeiDataShosai.Data",
' which frmZaiSpKaikeiDataShosaiInput.resx doesn't hold. This gives the plainest template the screen's code reads: one
' row of the ten cells of ShosaiColumns (.6.vb: item name, department code, then each guide's code and the name beside
' it: data type, period, month count, months back), made before Load, headed with the words of the guides' titles (.5.vb).
' The codes are numbers (SetDataToForm stores them as Integer, .3.vb looks their names up by "{0:00}").
Partial Public Class frmZaiSpKaikeiDataShosaiInput

    ''' <summary>テンプレートのセルを作ってから読み込みます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Me.dgdKaikeiDataShosai.Template.Cells.MaxColumns = ShosaiColumns.ZengetsuKubun + 1
        Dim captions() As String = {"項目名", "部門コード", "No.", "データ種別", "No.", "年度区分", "No.", "月数", "No.", "前月区分"}
        Dim widths() As Integer = {200, 80, 36, 130, 36, 80, 36, 100, 36, 80}
        For c As Integer = 0 To captions.Length - 1
            Me.dgdKaikeiDataShosai.Template.ColumnHeaders(c, 0).Text = captions(c)
            Me.dgdKaikeiDataShosai.Columns(c).Width = widths(c)
        Next
        For Each c As Integer In {ShosaiColumns.DataTypeGuide, ShosaiColumns.NendoKubunGuide, ShosaiColumns.TsukisuGuide, ShosaiColumns.ZengetsuKubunGuide}
            Me.dgdKaikeiDataShosai.Template.Cells(c, 0).Editor = New GrapeCity.Win.ElTabelle.Editors.NumberEditor()
        Next
        MyBase.OnLoad(e)
    End Sub

End Class
