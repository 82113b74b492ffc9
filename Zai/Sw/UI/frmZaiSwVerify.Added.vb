' 仕訳検証: 消費税区分エラーチェック(ZaiFw2ShohizeiKbnLogicGW.IsShiwakeKazeiKbnErrorDBLess2)の戻り値(.11.vb の SetErrorMessage から)
Partial Public Class frmZaiSwVerify

    ''' <summary>エラーの項目。値は ZaiFw2ShohizeiKbnLogic.IsShiwakeKazeiKbnErrorDBLess2 が返すコード</summary>
    Private Enum KazeiKbnLogicErrResult
        ''' <summary>
        ''' 0 means no error was found.
        ''' </summary>
        None = 0
        ''' <summary>借方・貸方の入力区分が 1 と 2(仮受・仮払)で食い違う</summary>
        KariKariUkeShohizei = 1
        ''' <summary>借方・貸方の税率区分が食い違う</summary>
        KariKariBaraiShohizei = 2
        ''' <summary>
        ''' Tens digit 1 marks the debit side; the units digit 1 to 4 gives the tax, input, rate and
        ''' invoice kind in that order.
        ''' </summary>
        KariKazeiKbn = 11
        KariInputKbn = 12
        KariZeiritsuKbn = 13
        KariSeikyuKbn = 14
        ''' <summary>
        ''' Tens digit 2 marks the credit side with the same units as 11-14, so 23 is the credit
        ''' rate kind.
        ''' </summary>
        KashiKazeiKbn = 21
        KashiInputKbn = 22
        KashiZeiritsuKbn = 23
        KashiSeikyuKbn = 24
    End Enum

End Class
