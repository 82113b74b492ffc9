' Written for this build: the template of dgdShiwakeErrorList is the designer's .resx entry
' "dgdShiwakeErrorList.Data", which the ElTabelle stand-in can't read. SetTemplate binds its eleven columns of
' two rows; the headers name the fields bound there (the upper and the lower row of each column).
Partial Public Class ZaiKcErrorCheckListControl

    ''' <summary>一覧の列見出し(SetTemplate が結ぶ項目の上段/下段)</summary>
    Friend Shared ReadOnly Captions() As String = {"伝票番号", "月", "日", "借方科目/補助", "借方部門/補助名", "借方課税区分/税率",
                                                   "貸方科目/補助", "貸方部門/補助名", "貸方課税区分/税率", "金額", "摘要"}

    ''' <summary>一覧の列見出しを付けます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        For i As Integer = 0 To Captions.Length - 1
            Me.dgdShiwakeErrorList.ColumnHeaders(i).Caption = Captions(i)
        Next
        MyBase.OnLoad(e)
    End Sub

End Class
