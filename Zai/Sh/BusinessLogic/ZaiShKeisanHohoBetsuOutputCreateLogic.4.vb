' Fills one row of a result grid from tax voucher totals and from the return and appendix figures
' held in shohizeiCalcInfoData. For each entry of zeiritsuKbnList it sums amounts by tax category
' and column through SumTotalShohizeiDenpyoKingaku and accumulates them into fixed column slots.
' After the loop it copies more slots from the first rows of the return and Fhyo2_2 tables. It
' then patches a copy of the Fhyo1 data set and passes it to ReCalcFhyo1Ippan to get slots 12 and
' 13. It finishes by deriving a capped percentage in slot 19 and moving a negative slot 9 into
' slot 2.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Sh.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sh.Data

Partial Public Class ZaiShKeisanHohoBetsuOutputCreateLogic : Inherits BusinessLogicBase

#Region " 定数 "

#End Region

#Region " 変数宣言 "

#End Region

#Region " 割戻し式本則 "

    ''' <summary>
    ''' Every write goes to row iCalcKekka, so the array needs at least 20 columns (slots 0 to 19).
    ''' Slots 3, 4, 5, 7, 8, 10, 11, 16, 17 and 18 are added to with +=, so any value the caller
    ''' left in them stays in the total. The other slots are overwritten, except slot 13 in one
    ''' branch. The same array object is updated in place and returned.
    ''' </summary>
    Private Function CalcShinYoshikiHonsokuZengaku(ByVal calcKekkaList(,) As Decimal) As Decimal(,)

        Dim fhyo1Ds As DataSet
        ' Never changed below, so the whole result lands in row 0 of calcKekkaList.
        Dim iCalcKekka As Integer = 0

        ' Only the first row of each table is read, so both tables must already hold a row or
        ' Rows(0) throws.
        Dim shinkokushoRow As DataRow = shohizeiCalcInfoData.Shz8perShinkokushoIppanDs.Tables("T_Shz8perShinkokushoIppan").Rows(0)
        Dim fhyo22Row As DataRow = shohizeiCalcInfoData.Shz8perFhyo22Ds.Tables("T_Shz8perFhyo2_2Ippan").Rows(0)
        ' DataSet.Copy duplicates structure and data, so the edits and recalculation below leave
        ' shohizeiCalcInfoData.Shz8perFhyo1Ds unchanged.
        fhyo1Ds = shohizeiCalcInfoData.Shz8perFhyo1Ds.Copy()

        Dim bunshi As Decimal
        Dim iZeiritsu As Integer
        Dim bunbo As Decimal

        ' zeiritsuCalc1 and zeiritsuCalc2 are indexed with the same counter, so they must be at
        ' least as long as zeiritsuKbnList. With an empty list the loop is skipped and the
        ' accumulated slots keep the caller's values.
        For iZeiritsu = 0 To zeiritsuKbnList.Length - 1

            ' １．課税区分「20～26」の【対価返還等6種類】の金額を合算する
            Dim data6ShuTarget As Decimal                                           ' 対価返還等6種類
            ' The A+B+C total for this category group is added to slot 7, and its tax (total ×
            ' zeiritsuCalc1 / zeiritsuCalc2, rounded down) is added to slot 10. Because the tax is
            ' rounded inside the loop, each rate is rounded on its own before the rates are
            ' summed. This can differ by a unit per rate from rounding one grand total.
            data6ShuTarget = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnTaikaHenkan6Shu, zeiritsuKbnList(iZeiritsu)) +
                             SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnTaikaHenkan6Shu, zeiritsuKbnList(iZeiritsu)) +
                             SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnTaikaHenkan6Shu, zeiritsuKbnList(iZeiritsu))

            ' 「F：その他」で集計した額
            Dim tnpData30Yushutsu As Decimal        ' ●１．課税区分「30」の【輸出売上】を設定
            Dim tnpData31Yushutsu As Decimal        ' ●２．課税区分「31」の【対価返還等輸出売上】を設定
            Dim tnpData32Yushutsu As Decimal        ' ●３．課税区分「32」の【輸出売上非課税試算対象】を設定
            Dim tnpData33YushutsuTgt As Decimal     ' ●４．課税区分「33」の【対価返還等非課税品（輸出）売上】を設定
            Dim tnpData34Hikazei As Decimal         ' ●５．課税区分「34」の【非課税売上】を設定
            Dim tnpData35Hikazei As Decimal         ' ●６．課税区分「35」の【対価返還等非課税売上】を設定
            Dim tnpData36Yukashoken As Decimal      ' ●７．課税区分「36」の【有価証券等譲渡】を設定

            ' Sales categories are read from column F only. Slot 16 gets 30 minus 31 and slot 17
            ' gets 32 minus 33 for each rate, and both become numerator terms of the percentage in
            ' slot 19.
            tnpData30Yushutsu = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnYushutsuUriage, zeiritsuKbnList(iZeiritsu))
            tnpData31Yushutsu = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnTaikaHenkanYushutsuUriage, zeiritsuKbnList(iZeiritsu))
            tnpData32Yushutsu = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnYushutsuUriageHikazeiShisan, zeiritsuKbnList(iZeiritsu))
            tnpData33YushutsuTgt = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnTaikaHenkanHikazeiYushutsu, zeiritsuKbnList(iZeiritsu))
            ' Slot 18 gets 34 minus 35, plus 0.05 of 36 with the fraction dropped; for example, 36
            ' = 1,000,001 adds 50,000. Slot 18 enters only the denominator of slot 19.
            tnpData34Hikazei = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnHikazeiUriage, zeiritsuKbnList(iZeiritsu))
            tnpData35Hikazei = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnTaikaHenkanHikazeiUriage, zeiritsuKbnList(iZeiritsu))
            tnpData36Yukashoken = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnYukashokenJoto, zeiritsuKbnList(iZeiritsu))

            ' ２．課税区分「40」の【課税仕入】を設定
            Dim tnpData40Shishutsu As Decimal       ' Ａの列の額
            Dim tnpData40ChikuA As Decimal          ' Ｂの列の額
            Dim tnpData40ChikuB As Decimal          ' Ｃの列の額

            ' Slot 3 gets 40 A+B+C minus 41 A+B+C, slot 4 does the same with 50/51, and slot 5
            ' with 60/61. Each slot also takes its cargo category (45/55/65) and its inventory
            ' category (74/75/76).
            tnpData40Shishutsu = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiShiireKazeiUriageShiire, zeiritsuKbnList(iZeiritsu))
            tnpData40ChikuA = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnKazeiShiireKazeiUriageShiire, zeiritsuKbnList(iZeiritsu))
            tnpData40ChikuB = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiShiireKazeiUriageShiire, zeiritsuKbnList(iZeiritsu))

            ' ３．課税区分「41」の【対価返還等課税仕入】を設定
            Dim tnpData41TaikaTaisho As Decimal     ' Ａの列の額
            Dim tnpData41ChikuA As Decimal          ' Ｂの列の額
            Dim tnpData41ChikuB As Decimal          ' Ｃの列の額

            tnpData41TaikaTaisho = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnTaikaHenkanKazeiUriageShiire, zeiritsuKbnList(iZeiritsu))
            tnpData41ChikuA = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnTaikaHenkanKazeiUriageShiire, zeiritsuKbnList(iZeiritsu))
            tnpData41ChikuB = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnTaikaHenkanKazeiUriageShiire, zeiritsuKbnList(iZeiritsu))

            ' ４．課税区分「45」の【課税貨物】を設定
            Dim tnpData45Kazei As Decimal           ' Ａの列の額
            Dim tnpData45ChikuA As Decimal          ' Ｂの列の額
            Dim tnpData45ChikuB As Decimal          ' Ｃの列の額

            ' The A amount of a cargo category is scaled by 100 / zeiritsuCalc2 of the current
            ' rate and cut to a whole unit before it is added, while the B amount is added
            ' unchanged. With zeiritsuCalc2 = 110, an A amount of 11,050 gives 1,105,000 / 110 =
            ' 10,045.45 and adds 10,045.
            tnpData45Kazei = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiKamotsuKazeiUriageShiire, zeiritsuKbnList(iZeiritsu))
            tnpData45ChikuA = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnKazeiKamotsuKazeiUriageShiire, zeiritsuKbnList(iZeiritsu))
            tnpData45ChikuB = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiKamotsuKazeiUriageShiire, zeiritsuKbnList(iZeiritsu))

            ' ５．課税区分「50」の【課税仕入】を設定
            Dim tnpData50Shishutsu As Decimal       ' Ａの列の額
            Dim tnpData50ChikuA As Decimal          ' Ｂの列の額
            Dim tnpData50ChikuB As Decimal          ' Ｃの列の額

            tnpData50Shishutsu = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiShiireHikazeiUriageShiire, zeiritsuKbnList(iZeiritsu))
            tnpData50ChikuA = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnKazeiShiireHikazeiUriageShiire, zeiritsuKbnList(iZeiritsu))
            tnpData50ChikuB = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiShiireHikazeiUriageShiire, zeiritsuKbnList(iZeiritsu))

            ' ６．課税区分「51」の【対価返還等課税仕入】を設定
            Dim tnpData51TaikaTaisho As Decimal     ' Ａの列の額
            Dim tnpData51ChikuA As Decimal          ' Ｂの列の額
            Dim tnpData51ChikuB As Decimal          ' Ｃの列の額

            tnpData51TaikaTaisho = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnTaikaHenkanHikazeiUriageShiire, zeiritsuKbnList(iZeiritsu))
            tnpData51ChikuA = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnTaikaHenkanHikazeiUriageShiire, zeiritsuKbnList(iZeiritsu))
            tnpData51ChikuB = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnTaikaHenkanHikazeiUriageShiire, zeiritsuKbnList(iZeiritsu))

            ' ７．課税区分「55」の【課税貨物】を設定
            Dim tnpData55Kazei As Decimal           ' Ａの列の額
            Dim tnpData55ChikuA As Decimal          ' Ｂの列の額

            ' These two amounts feed slot 4 in the same way that 45 feeds slot 3.
            tnpData55Kazei = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiKamotsuHiKazeiUriageShiire, zeiritsuKbnList(iZeiritsu))
            tnpData55ChikuA = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnKazeiKamotsuHiKazeiUriageShiire, zeiritsuKbnList(iZeiritsu))

            ' ８．課税区分「60」の【課税仕入】を設定
            Dim tnpData60Shishutsu As Decimal       ' Ａの列の額
            Dim tnpData60ChikuA As Decimal          ' Ｂの列の額
            Dim tnpData60ChikuB As Decimal          ' Ｃの列の額

            tnpData60Shishutsu = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiShiireKazeiHikazeiUriage, zeiritsuKbnList(iZeiritsu))
            tnpData60ChikuA = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnKazeiShiireKazeiHikazeiUriage, zeiritsuKbnList(iZeiritsu))
            tnpData60ChikuB = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiShiireKazeiHikazeiUriage, zeiritsuKbnList(iZeiritsu))

            ' ９．課税区分「61」の【対価返還等課税仕入】を設定
            Dim tnpData61TaikaTaisho As Decimal     ' Ａの列の額
            Dim tnpData61ChikuA As Decimal          ' Ｂの列の額
            Dim tnpData61ChikuB As Decimal          ' Ｃの列の額

            tnpData61TaikaTaisho = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnTaikaHenkanKazeiHikazeiUriage, zeiritsuKbnList(iZeiritsu))
            tnpData61ChikuA = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnTaikaHenkanKazeiHikazeiUriage, zeiritsuKbnList(iZeiritsu))
            tnpData61ChikuB = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnTaikaHenkanKazeiHikazeiUriage, zeiritsuKbnList(iZeiritsu))

            ' １０．課税区分「65」の【課税貨物】を設定
            Dim tnpData65Kazei As Decimal           ' Ａの列の額
            Dim tnpData65ChikuA As Decimal          ' Ｂの列の額
            Dim tnpData65ChikuB As Decimal          ' Ｃの列の額

            tnpData65Kazei = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiKamotsuKazeiHikazeiUriage, zeiritsuKbnList(iZeiritsu))
            tnpData65ChikuA = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnKazeiKamotsuKazeiHikazeiUriage, zeiritsuKbnList(iZeiritsu))
            tnpData65ChikuB = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiKamotsuKazeiHikazeiUriage, zeiritsuKbnList(iZeiritsu))

            ' １１．課税区分「70」の【貸倒れ回収額】を設定
            Dim tnpData70DaoreKaishuritsu As Decimal    ' Ａの列の額
            Dim tnpData70ChikuA As Decimal              ' Ｂの列の額
            Dim tnpData70ChikuB As Decimal              ' Ｃの列の額

            ' The 70 total (A+B+C) is added to slot 8. Its tax, the total × zeiritsuCalc1 /
            ' zeiritsuCalc2 rounded down per rate, is added to slot 11.
            tnpData70DaoreKaishuritsu = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiUriageKashiDaoreSonshitsu, zeiritsuKbnList(iZeiritsu))
            tnpData70ChikuA = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnKazeiUriageKashiDaoreSonshitsu, zeiritsuKbnList(iZeiritsu))
            tnpData70ChikuB = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiUriageKashiDaoreSonshitsu, zeiritsuKbnList(iZeiritsu))

            ' １２．課税区分「74～76」の【たな卸資産の額】を設定
            Dim tnp74ChikuTanaoroshi As Decimal         ' ●課税区分「74」のＡの列の額
            Dim tnp74ChikuHiKazeiTanaoroshi As Decimal  ' ●課税区分「74」のＢの列の額
            Dim tnp74ChikuKazeiTanaoroshi As Decimal    ' ●課税区分「74」のＣの列の額
            Dim tnp75ChikuTanaoroshi As Decimal         ' ●課税区分「75」のＡの列の額
            Dim tnp75ChikuHiKazeiTanaoroshi As Decimal  ' ●課税区分「75」のＢの列の額
            Dim tnp75ChikuKazeiTanaoroshi As Decimal    ' ●課税区分「75」のＣの列の額
            Dim tnp76ChikuTanaoroshi As Decimal         ' ●課税区分「76」のＡの列の額
            Dim tnp76ChikuHiKazeiTanaoroshi As Decimal  ' ●課税区分「76」のＢの列の額
            Dim tnp76ChikuKazeiTanaoroshi As Decimal    ' ●課税区分「76」のＣの列の額

            ' All three columns of 74, 75 and 76 are added unchanged, to slots 3, 4 and 5
            ' respectively.
            tnp74ChikuTanaoroshi = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnTanaoroshiKazei, zeiritsuKbnList(iZeiritsu))
            tnp74ChikuHiKazeiTanaoroshi = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnTanaoroshiKazei, zeiritsuKbnList(iZeiritsu))
            tnp74ChikuKazeiTanaoroshi = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnTanaoroshiKazei, zeiritsuKbnList(iZeiritsu))
            tnp75ChikuTanaoroshi = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnTanaoroshiHiKazei, zeiritsuKbnList(iZeiritsu))
            tnp75ChikuHiKazeiTanaoroshi = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnTanaoroshiHiKazei, zeiritsuKbnList(iZeiritsu))
            tnp75ChikuKazeiTanaoroshi = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnTanaoroshiHiKazei, zeiritsuKbnList(iZeiritsu))
            tnp76ChikuTanaoroshi = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnTanaoroshiKazeiHikazei, zeiritsuKbnList(iZeiritsu))
            tnp76ChikuHiKazeiTanaoroshi = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnTanaoroshiKazeiHikazei, zeiritsuKbnList(iZeiritsu))
            tnp76ChikuKazeiTanaoroshi = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnTanaoroshiKazeiHikazei, zeiritsuKbnList(iZeiritsu))

            ' 課税区分「40」「41」「45」「74」の集計
            calcKekkaList(iCalcKekka, 3) += (tnpData40Shishutsu + tnpData40ChikuA + tnpData40ChikuB) -
                                            (tnpData41TaikaTaisho + tnpData41ChikuA + tnpData41ChikuB) +
                                            Math.RoundDown(tnpData45Kazei * 100 / zeiritsuCalc2(iZeiritsu), 0) +
                                            tnpData45ChikuA +
                                            tnp74ChikuTanaoroshi +
                                            tnp74ChikuHiKazeiTanaoroshi +
                                            tnp74ChikuKazeiTanaoroshi

            ' 課税区分「50」「51」「55」「75」の集計
            calcKekkaList(iCalcKekka, 4) += (tnpData50Shishutsu + tnpData50ChikuA + tnpData50ChikuB) -
                                            (tnpData51TaikaTaisho + tnpData51ChikuA + tnpData51ChikuB) +
                                            Math.RoundDown(tnpData55Kazei * 100 / zeiritsuCalc2(iZeiritsu), 0) +
                                            tnpData55ChikuA +
                                            tnp75ChikuTanaoroshi +
                                            tnp75ChikuHiKazeiTanaoroshi +
                                            tnp75ChikuKazeiTanaoroshi

            ' 課税区分「60」「61」「65」「76」の集計
            calcKekkaList(iCalcKekka, 5) += (tnpData60Shishutsu + tnpData60ChikuA + tnpData60ChikuB) -
                                            (tnpData61TaikaTaisho + tnpData61ChikuA + tnpData61ChikuB) +
                                            Math.RoundDown(tnpData65Kazei * 100 / zeiritsuCalc2(iZeiritsu), 0) +
                                            tnpData65ChikuA +
                                            tnp76ChikuTanaoroshi +
                                            tnp76ChikuHiKazeiTanaoroshi +
                                            tnp76ChikuKazeiTanaoroshi

            ' 対価返還等6種類
            calcKekkaList(iCalcKekka, 7) += data6ShuTarget

            ' 貸倒回収額
            calcKekkaList(iCalcKekka, 8) += tnpData70DaoreKaishuritsu + tnpData70ChikuA + tnpData70ChikuB

            ' 対価返還等6種類に係る消費税額
            calcKekkaList(iCalcKekka, 10) += Math.RoundDown(data6ShuTarget * zeiritsuCalc1(iZeiritsu) / zeiritsuCalc2(iZeiritsu), 0)

            ' 貸倒回収に係る消費税額
            calcKekkaList(iCalcKekka, 11) += Math.RoundDown((tnpData70DaoreKaishuritsu + tnpData70ChikuA + tnpData70ChikuB) * zeiritsuCalc1(iZeiritsu) / zeiritsuCalc2(iZeiritsu), 0)

            ' 輸出売上
            calcKekkaList(iCalcKekka, 16) += tnpData30Yushutsu - tnpData31Yushutsu

            ' 輸出売上非課税試算対象
            calcKekkaList(iCalcKekka, 17) += tnpData32Yushutsu - tnpData33YushutsuTgt

            ' 非課税売上・有価証券等譲渡（５％）
            calcKekkaList(iCalcKekka, 18) += tnpData34Hikazei - tnpData35Hikazei + Math.RoundDown(tnpData36Yukashoken * 0.05D, 0)
        Next

        ' Slots 0 to 2 are copied from the first return row, and slot 2 may be replaced at the
        ' end. Slot 6 sums slots 3 to 5 once every rate has been accumulated.
        calcKekkaList(iCalcKekka, 0) = NullReplace.NDec(shinkokushoRow("IppanKingaku1"))
        calcKekkaList(iCalcKekka, 1) = NullReplace.NDec(shinkokushoRow("IppanKingaku2"))
        calcKekkaList(iCalcKekka, 2) = NullReplace.NDec(shinkokushoRow("IppanKingaku3"))
        calcKekkaList(iCalcKekka, 6) = calcKekkaList(iCalcKekka, 3) + calcKekkaList(iCalcKekka, 4) + calcKekkaList(iCalcKekka, 5)

        ' String.Equals(Object) is true only for a String holding "3", so a null or numeric cell
        ' takes the Fhyo2_2 branch.
        If "3".Equals(shinkokushoRow("KoujoZeigakuCalc")) Then
            calcKekkaList(iCalcKekka, 9) = NullReplace.NDec(shinkokushoRow("IppanKingaku4"))
        Else
            calcKekkaList(iCalcKekka, 9) = NullReplace.NDec(fhyo22Row("Fhyo2_2Kingaku12D"))
        End If

        ' The three Fhyo2_2 amounts are written into the copy before ReCalcFhyo1Ippan runs, so the
        ' recalculated totals read below reflect them. The data set it returns replaces fhyo1Ds.
        fhyo1Ds.Tables("T_Shz8perFhyo1Ippan").Rows(0)("Fhyo1Kingaku4A") = fhyo22Row("Fhyo2_2Kingaku12A")
        fhyo1Ds.Tables("T_Shz8perFhyo1Ippan").Rows(0)("Fhyo1Kingaku4B") = fhyo22Row("Fhyo2_2Kingaku12B")
        fhyo1Ds.Tables("T_Shz8perFhyo1Ippan").Rows(0)("Fhyo1Kingaku4C") = fhyo22Row("Fhyo2_2Kingaku12C")
        fhyo1Ds = ReCalcFhyo1Ippan(fhyo1Ds)

        ' Slot 12 is read only after the recalculation and is then passed through
        ' PlusKingaku100UnderRoundDown. Slots 13 and 14 build on this rounded value.
        calcKekkaList(iCalcKekka, 12) = NullReplace.NDec(fhyo1Ds.Tables("T_Shz8perFhyo1Ippan").Rows(0)("Fhyo1Kingaku10D"))
        calcKekkaList(iCalcKekka, 12) = PlusKingaku100UnderRoundDown(calcKekkaList(iCalcKekka, 12))

        ' When isTaxHonsoku contains neither "1" nor "2", slot 13 is derived from slot 12 using
        ' entry 3 of chihoShohizeiReCalc1 and chihoShohizeiReCalc2. Otherwise it comes from the
        ' recalculated Fhyo1Kingaku16D. Both branches use the same rounding helper.
        If Not isTaxHonsoku.Contains("1") AndAlso Not isTaxHonsoku.Contains("2") Then
            ' If chihoShohizeiReCalc1 has three entries or fewer, slot 13 is not written and keeps
            ' the caller's value.
            If 3 < chihoShohizeiReCalc1.Length Then
                calcKekkaList(iCalcKekka, 13) = PlusKingaku100UnderRoundDown(calcKekkaList(iCalcKekka, 12) * chihoShohizeiReCalc1(3) / chihoShohizeiReCalc2(3))
            End If
        Else
            calcKekkaList(iCalcKekka, 13) = NullReplace.NDec(fhyo1Ds.Tables("T_Shz8perFhyo1Ippan").Rows(0)("Fhyo1Kingaku16D"))
            calcKekkaList(iCalcKekka, 13) = PlusKingaku100UnderRoundDown(calcKekkaList(iCalcKekka, 13))
        End If

        ' Slot 14 adds the two rounded amounts. Slot 15, taken from Fhyo2_2, becomes the first
        ' numerator term of the percentage.
        calcKekkaList(iCalcKekka, 14) = calcKekkaList(iCalcKekka, 12) + calcKekkaList(iCalcKekka, 13)
        calcKekkaList(iCalcKekka, 15) = NullReplace.NDec(fhyo22Row("Fhyo2_2Kingaku1D"))

        ' 課税売上割合
        bunshi = calcKekkaList(iCalcKekka, 15) + calcKekkaList(iCalcKekka, 16) + calcKekkaList(iCalcKekka, 17)
        ' A numerator of zero or less gives 0 without dividing.
        If bunshi <= 0 Then
            calcKekkaList(iCalcKekka, 19) = 0
        Else
            ' The denominator is the numerator plus slot 18, so it is zero or less only when slot
            ' 18 is negative enough. That case is fixed at 100.
            bunbo = calcKekkaList(iCalcKekka, 15) + calcKekkaList(iCalcKekka, 16) + calcKekkaList(iCalcKekka, 17) + calcKekkaList(iCalcKekka, 18)
            If 0 < bunshi AndAlso bunbo <= 0 Then
                calcKekkaList(iCalcKekka, 19) = 100
            Else
                ' The percentage keeps two decimals, rounded down, and is capped at 100. For
                ' example, slots 15 to 18 of 800,000, 100,000, 0 and 300,000 give 900,000 /
                ' 1,200,000 = 75.00, and 2 / 3 gives 66.66. A negative slot 18 such as 900 over
                ' 800 gives 112.5, which is capped to 100.
                calcKekkaList(iCalcKekka, 19) = Math.RoundDown(bunshi / bunbo * 100, 2)
                If 100 < calcKekkaList(iCalcKekka, 19) Then
                    calcKekkaList(iCalcKekka, 19) = 100
                End If
            End If
        End If

        ' A negative slot 9 is turned positive, Fhyo2_2Kingaku22D is added, and the result
        ' replaces the IppanKingaku3 value in slot 2; slot 9 then becomes 0. For example, slot 9 =
        ' -5,000 and Kingaku22D = 1,200 give slot 2 = 6,200. This runs last, once slot 9 is no
        ' longer read.
        If calcKekkaList(iCalcKekka, 9) < 0 Then
            calcKekkaList(iCalcKekka, 2) = calcKekkaList(iCalcKekka, 9) * -1 + NullReplace.NDec(fhyo22Row("Fhyo2_2Kingaku22D"))
            calcKekkaList(iCalcKekka, 9) = 0
        End If

        ' The caller's own array is returned, already filled.
        Return calcKekkaList

    End Function

#End Region

End Class
