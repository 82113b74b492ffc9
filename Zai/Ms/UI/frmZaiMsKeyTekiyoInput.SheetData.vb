' Written for this build: what the designer's sheet data of shtTekiyoKey and shtTekiyoKeyMeisai (the
' .resx entries "shtTekiyoKey.Data" / "shtTekiyoKeyMeisai.Data", which the ElTabelle stand-in can't read)
' gave the two lists, as far as the page's code names them: the key list one column (the key, column 0),
' the detail list the eight columns of the FwHaS constants (.7.vb:308-315) with their comments' words.
' The key list starts with GridMinimumRowCount rows (as the page keeps it: .5.vb, .6.vb); Load sets the rows of
' both where keys are stored (GridMinimumRowCount or the keys' count).
Partial Public Class frmZaiMsKeyTekiyoInput

    ''' <summary>キー一覧を1列、キー摘要明細を8列で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Me.shtTekiyoKey.MaxColumns = 1
        Me.shtTekiyoKey.MaxRows = GridMinimumRowCount
        Me.shtTekiyoKey.Columns(0).Caption = "キー"
        Dim captions() As String = {"摘要", "フリガナ", "借方/貸方", "課税区分", "税率", "入力", "請求書区分", "特例"}
        Me.shtTekiyoKeyMeisai.MaxColumns = captions.Length
        For i As Integer = 0 To captions.Length - 1
            Me.shtTekiyoKeyMeisai.Columns(i).Caption = captions(i)
        Next
        MyBase.OnLoad(e)
    End Sub

End Class
