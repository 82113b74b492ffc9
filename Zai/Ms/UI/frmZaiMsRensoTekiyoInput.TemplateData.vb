' Written for this build: the template of dgdRensoTekiyo is the designer's .resx entry
' "dgdRensoTekiyo.Data", which the ElTabelle stand-in can't read. This gives the plainest template the
' page's own code reads: one row of the seven cells of TekiyoRensoColumn (summary, reading, tax
' category, rate, input, invoice, special case; SetComboList gives cells 3-6 their combos). .7.vb reads
' them as dgdRensoTekiyo(row, TekiyoRensoColumn.x), by name: each cell is named by its column number.
Partial Public Class frmZaiMsRensoTekiyoInput

    ''' <summary>連想摘要一覧のテンプレートを1行7列で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Dim captions() As String = {"摘要", "フリガナ", "課税区分", "税率", "入力区分", "請求区分", "特例"}
        Me.dgdRensoTekiyo.Template.Cells.MaxColumns = captions.Length
        For i As Integer = 0 To captions.Length - 1
            Me.dgdRensoTekiyo.ColumnHeaders(i).Caption = captions(i)
            Me.dgdRensoTekiyo.Template.Cells.SetKey(CStr(i), i, 0)
        Next
        MyBase.OnLoad(e)
    End Sub

End Class
