Namespace Global.Jalnorex.Ixvorio.Zai.Fw

    ''' <summary>
    ''' Tax class codes (M_ZaiKazeiKbn.KazeiKbn) as the Bm ledger output tests them (087
    ''' ZaiBmMotochoOutputCreateLogic). Hikazei is the code 0 of the tax class master, which gets no
    ''' tax class name. The other names are the purchase codes that are split by the sales they
    ''' serve, shown in detail under individual allocation (ShirekojoAnbunKbn): Zei the code for
    ''' taxable sales (4x), GenShiire for non-taxable sales (5x), Ippan for both (6x), as the legend
    ''' of ZaiFw2OutputCommonLogic.GetOutputKazeiKbnInfo (＊, ＃, ＄) names them.
    ''' </summary>
    Public Enum KazeiKbnShurui As Integer
        Hikazei = 0
        ' 課税仕入
        FutSiwake1Zei = 40
        FutSiwake1GenShiire = 50
        FutSiwake1Ippan = 60
        ' 課税仕入の対価の返還
        FutSiwake2Zei = 41
        FutSiwake2GenShiire = 51
        FutSiwake2Ippan = 61
        ' 特定課税仕入
        TokuteiShire1Zei = 42
        TokuteiShire1GenShiire = 52
        TokuteiShire1Ippan = 62
        ' 特定課税仕入の対価の返還
        TokuteiShire2Zei = 43
        TokuteiShire2GenShiire = 53
        TokuteiShire2Ippan = 63
        ' 課税貨物
        KeihikinHenkanZei = 45
        KeihikinHenkanGenShiire = 55
        KeihikinHenkanIppan = 65
        ' 課税仕入 80％控除
        ShouhizeiKeisanFutSiwake1Zei = 140
        ShouhizeiKeisanFutSiwake1GenShiire = 150
        ShouhizeiKeisanFutSiwake1Ippan = 160
        ' 対価の返還 80％控除
        ShouhizeiKeisanFutSiwake2Zei = 141
        ShouhizeiKeisanFutSiwake2GenShiire = 151
        ShouhizeiKeisanFutSiwake2Ippan = 161
        ' 課税仕入 50％控除
        MaeuketoriFutSiwake1Zei = 240
        MaeuketoriFutSiwake1GenShiire = 250
        MaeuketoriFutSiwake1Ippan = 260
        ' 対価の返還 50％控除
        MaeuketoriFutSiwake2Zei = 241
        MaeuketoriFutSiwake2GenShiire = 251
        MaeuketoriFutSiwake2Ippan = 261
    End Enum

End Namespace
