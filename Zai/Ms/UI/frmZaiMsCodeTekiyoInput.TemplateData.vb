' Written for this build: the template of dgdCodeTekiyo is the designer's .resx entry "dgdCodeTekiyo.Data", which
' the ElTabelle stand-in can't read. This gives the plainest template the page's own code reads: one row of the eight
' cells it fills and checks by column (summary 0, reading 1, debit/credit 2, tax category 3, rate 4, input 5, invoice 6,
' special case 7; SetComboList gives cells 2 and 4-7 their combos), headed as the key-summary page heads the same items.
Partial Public Class frmZaiMsCodeTekiyoInput

    ''' <summary>コード摘要一覧のテンプレートを1行8列で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Dim captions() As String = {"摘要", "フリガナ", "借方/貸方", "課税区分", "税率", "入力", "請求書区分", "特例"}
        Me.dgdCodeTekiyo.Template.Cells.MaxColumns = captions.Length
        For i As Integer = 0 To captions.Length - 1
            Me.dgdCodeTekiyo.ColumnHeaders(i).Caption = captions(i)
        Next
        MyBase.OnLoad(e)
    End Sub

End Class
