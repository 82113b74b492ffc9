Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors

' Written for this build: the template of dgdShiwakeJisho is the designer's .resx entry
' "dgdShiwakeJisho.Data", which the ElTabelle stand-in can't read. This gives the plainest template the
' screen's own code reads: one row of the four cells SheetColumn names, the first three bound to the
' dictionary columns the list shows (SetJishoList binds M_ZaiShiwakeJisho; DeleteLine finds the row by
' the Code cell as JishoCode; ChildFormClosed writes JishoCode, TorihikiTekiyoName and
' TorihikiTekiyoNameFurigana and redraws the list), the last the setting button (CellNotify
' ActivePositionButtonClicked opens the entry).
Partial Public Class frmZaiMsShiwakeJishoList

    ''' <summary>仕訳辞書一覧のテンプレートを1行4列で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Me.dgdShiwakeJisho.Template.Cells(SheetColumn.Code, 0).DataField = "JishoCode"
        Me.dgdShiwakeJisho.Template.Cells(SheetColumn.Tekiyo, 0).DataField = "TorihikiTekiyoName"
        Me.dgdShiwakeJisho.Template.Cells(SheetColumn.Furigana, 0).DataField = "TorihikiTekiyoNameFurigana"
        Me.dgdShiwakeJisho.Template.Cells(SheetColumn.Settei, 0).Editor = New ButtonEditor() With {.Caption = "設定"}
        Dim captions() As String = {"コード", "摘要", "フリガナ", "設定"}
        For i As Integer = 0 To captions.Length - 1
            Me.dgdShiwakeJisho.ColumnHeaders(i).Caption = captions(i)
        Next
        MyBase.OnLoad(e)
    End Sub

End Class
