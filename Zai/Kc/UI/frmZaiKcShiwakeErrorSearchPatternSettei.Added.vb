' Moves input focus onward from the From department code field, following the form's tab order.
Partial Public Class frmZaiKcShiwakeErrorSearchPatternSettei

    ''' <summary>
    ''' 部門コード(至)が入力できるようになった後に呼ばれ、部門コード(自)の次の項目へフォーカスを移します。
    ''' 部門コード(自)を離れた時点では部門コード(至)が使えなかったため、フォーカスは部門コード(至)を飛ばしています
    ''' （借方・貸方科目(自)を離れる時と同じ移動です）。
    ''' </summary>
    Private Sub CheckBumonCodeUclTo()
        ' The arguments search forward among tab stops only, include nested controls, and wrap
        ' around past the last control.
        Me.SelectNextControl(Me.uclFromBumonCode, True, True, True, True)
    End Sub

End Class
