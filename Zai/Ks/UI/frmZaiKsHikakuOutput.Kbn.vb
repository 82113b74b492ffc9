Partial Class frmZaiKsHikakuOutput

    ''' <summary>
    ''' 決算区分（ZaiKsInputHolder.KessanKbn：frmZaiKsInputShiji が 決算 0、中間 1、四半期 2 をセットする）
    ''' </summary>
    Private Enum KbnKessanShori As Integer
        KbnNormal = 0
        KbnKessanMiroku = 1
        KbnKessanHanki = 2
    End Enum

    ''' <summary>
    ''' バランスエラー画面の利用画面区分（frmZaiFw2BalanceError.CallsForm：2 は決算書出力）
    ''' </summary>
    Private Enum CallsBalanceCheck As Integer
        ShisanShori = 2
    End Enum

End Class
