Partial Public Class frmZaiMsKanjoKamokuInput

    ''' <summary>
    ''' 請求区分の既定値（課税入力のロックを解いた行に入れる請求区分コード）。
    ''' No piece declared it; its value is the code the form already gives every row as its default
    ''' billing kbn (.6.vb:205, the form's SeikyuKbnAri "1").
    ''' </summary>
    Private Const SEIKYUKBN_KETTEI As String = SeikyuKbnAri

End Class
