' Fills rows 1, 2 and 3 of the shared Decimal(,) result grid with the figures for the itemized
' actual method, the lump-sum actual method and the simplified method. Each method writes only its
' own row and reads the first index-0 row, so that row must already be filled before any of them
' runs. The two actual-method functions either take the entered return amounts or recompute the
' deductible tax per rate. When they recompute, they also run ReCalcFhyo1Ippan on a copy of the
' appendix 1 dataset to get the refund columns. All three round columns 12 and 13 with
' PlusKingaku100UnderRoundDown, sum them into column 14 and return the same array they were given.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sh.Data

Partial Public Class ZaiShKeisanHohoBetsuOutputCreateLogic
    Inherits BusinessLogicBase


#Region "定数"

#End Region

#Region "変数"

#End Region


#Region " 新様式の本則計算（個別） "
    ''' <summary>
    ''' 新様式の本則計算（個別）
    ''' </summary>
    ''' <param name="calcKekkaList"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CalcShinYoshikiHonsokuKobetsu(calcKekkaList As Decimal(,)) As Decimal(,)

        ' Row 1 of calcKekkaList belongs to this method. The lump-sum method uses row 2 and the
        ' simplified method uses row 3, so the rows never overlap.
        Dim tableIndex As Integer = 1
        ' This gets a Copy of the shared appendix 1 dataset, so writing Fhyo1Kingaku4A-4C and
        ' recalculating later leaves shohizeiCalcInfoData unchanged.
        Dim Fhyo1Ds As DataSet

        '--------------------------------
        Dim UriageDaigaku As Decimal
        Dim UriageShohizei As Decimal
        Dim UriageShohizeigaku As Decimal
        Dim UriageDaigakuEnk As Decimal
        Dim UriageShohizeiEnk As Decimal
        Dim UriageShohizeigakuEnk As Decimal
        Dim ShiireDaigaku As Decimal
        Dim ShiireShohizei As Decimal
        Dim ShiireShohizeigaku As Decimal
        Dim ShiireDaigakuEnk As Decimal
        Dim ShiireShohizeiEnk As Decimal
        Dim ShiireShohizeigakuEnk As Decimal
        Dim UriageDaigakuFuk As Decimal
        Dim UriageShohizeigakuFuk As Decimal
        Dim ShiireDaigakuFuk As Decimal
        Dim ShiireShohizeigakuFuk As Decimal
        Dim UriageShohizeigakuKyotsu As Decimal
        Dim ShiireShohizeigakuKyotsu As Decimal
        Dim KashidaoreDaigaku As Decimal
        Dim KashidaoreShohizei As Decimal
        Dim KashidaoreShohizeigaku As Decimal
        Dim UriageDaigakuTnr As Decimal
        Dim UriageShohizeiTnr As Decimal
        Dim UriageShohizeigakuTnr As Decimal
        Dim ShiireDaigakuTnr As Decimal
        Dim ShiireShohizeiTnr As Decimal
        Dim ShiireShohizeigakuTnr As Decimal
        '--------------------------------

        Dim shinkokushoHonsokuIppanRow As DataRow = shohizeiCalcInfoData.Shz8perShinkokushoIppanDs.Tables("T_Shz8perShinkokushoIppan").Rows(0)
        ' This row is read only at the end, for Fhyo2_2Kingaku22D, when column 9 turns out
        ' negative. Rows(0) requires the table to hold at least one row.
        Dim Fhyo22Ippan1Row As DataRow = shohizeiCalcInfoData.Shz8perFhyo22Ds.Tables("T_Shz8perFhyo2_2Ippan").Rows(0)
        '新様式には国内の処理以外には無いはずなのに、官民と地方消費税を分ける場合の計算がある。。。。
        Fhyo1Ds = shohizeiCalcInfoData.Shz8perFhyo1Ds.Copy

        ' Columns 0-8 are shared with row 0 and are copied unchanged. Column 2 may still be
        ' overwritten by the negative-deduction handling at the end.
        calcKekkaList(tableIndex, 0) = calcKekkaList(0, 0)
        calcKekkaList(tableIndex, 1) = calcKekkaList(0, 1)
        calcKekkaList(tableIndex, 2) = calcKekkaList(0, 2)
        calcKekkaList(tableIndex, 3) = calcKekkaList(0, 3)
        calcKekkaList(tableIndex, 4) = calcKekkaList(0, 4)
        calcKekkaList(tableIndex, 5) = calcKekkaList(0, 5)
        calcKekkaList(tableIndex, 6) = calcKekkaList(0, 6)
        calcKekkaList(tableIndex, 7) = calcKekkaList(0, 7)
        calcKekkaList(tableIndex, 8) = calcKekkaList(0, 8)

        '課税売上げにのみ要するものに係る税額
        Dim KazeiUriageTaioZeigaku As Decimal
        '共通して要するものに係る税額
        Dim KyotsuTaioZeigaku As Decimal
        Dim Shiireshikin As Decimal
        Dim Shiireshikin2 As Decimal

        Dim MeisaiShurui As Decimal() = New Decimal(zeiritsuKbnList.Length - 1) {}
        If "1".Equals(shinkokushoHonsokuIppanRow("KoujoZeigakuCalc")) Then
            calcKekkaList(tableIndex, 9) = NullReplace.NDec(shinkokushoHonsokuIppanRow("IppanKingaku4"))
        Else
            ' Each pass handles one tax rate and adds its result to column 9 with +=. Column 9 is
            ' not reset first, so the total builds on whatever value row 1 already holds there.
            For x As Integer = 0 To zeiritsuKbnList.Length - 1
                '個別
                ' 課税売上げにのみ要する課税仕入れ
                UriageDaigaku = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiShiireKazeiUriageShiire, zeiritsuKbnList(x))
                ' Each group sums ColumnNameA, B and C for one tax category at the current rate.
                ' The Enk totals are subtracted in the formulas below. The Fuk groups read only A
                ' and C. The Kyotsu totals read only C and are added without any rate conversion.
                UriageShohizei = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnKazeiShiireKazeiUriageShiire, zeiritsuKbnList(x))
                UriageShohizeigaku = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiShiireKazeiUriageShiire, zeiritsuKbnList(x))
                ' 課税売上げにのみ要する課税仕入れ・対価返還
                UriageDaigakuEnk = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnTaikaHenkanKazeiUriageShiire, zeiritsuKbnList(x))
                UriageShohizeiEnk = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnTaikaHenkanKazeiUriageShiire, zeiritsuKbnList(x))
                UriageShohizeigakuEnk = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnTaikaHenkanKazeiUriageShiire, zeiritsuKbnList(x))
                ' 課税売上げにのみ要する課税貨物
                UriageDaigakuFuk = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiKamotsuKazeiUriageShiire, zeiritsuKbnList(x))
                UriageShohizeigakuFuk = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiKamotsuKazeiUriageShiire, zeiritsuKbnList(x))
                ' 課税売上げにのみ要する課税貨物（国税）
                UriageShohizeigakuKyotsu = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiUriageKazeiKamotsuKokuzei, zeiritsuKbnList(x))

                ' 共通して要する課税仕入れ
                ShiireDaigaku = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiShiireKazeiHikazeiUriage, zeiritsuKbnList(x))
                ShiireShohizei = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnKazeiShiireKazeiHikazeiUriage, zeiritsuKbnList(x))
                ShiireShohizeigaku = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiShiireKazeiHikazeiUriage, zeiritsuKbnList(x))
                ' 共通して要する課税仕入れ・対価返還
                ShiireDaigakuEnk = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnTaikaHenkanKazeiHikazeiUriage, zeiritsuKbnList(x))
                ShiireShohizeiEnk = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnTaikaHenkanKazeiHikazeiUriage, zeiritsuKbnList(x))
                ShiireShohizeigakuEnk = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnTaikaHenkanKazeiHikazeiUriage, zeiritsuKbnList(x))
                ' 共通して要する課税貨物
                ShiireDaigakuFuk = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiKamotsuKazeiHikazeiUriage, zeiritsuKbnList(x))
                ShiireShohizeigakuFuk = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiKamotsuKazeiHikazeiUriage, zeiritsuKbnList(x))
                ' 共通して要する課税貨物（国税）
                ShiireShohizeigakuKyotsu = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiHikazeiKyotsuKamotsuKokuzei, zeiritsuKbnList(x))

                ' 課税売上げに係る貸倒損失
                KashidaoreDaigaku = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiUriageKashiDaoreSonshitsu, zeiritsuKbnList(x))
                KashidaoreShohizei = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnKazeiUriageKashiDaoreSonshitsu, zeiritsuKbnList(x))
                KashidaoreShohizeigaku = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiUriageKashiDaoreSonshitsu, zeiritsuKbnList(x))

                ' たな卸し資産に係る消費税額
                UriageDaigakuTnr = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnTanaoroshiKazei, zeiritsuKbnList(x))
                UriageShohizeiTnr = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnTanaoroshiKazei, zeiritsuKbnList(x))
                UriageShohizeigakuTnr = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnTanaoroshiKazei, zeiritsuKbnList(x))
                ShiireDaigakuTnr = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnTanaoroshiKazeiHikazei, zeiritsuKbnList(x))
                ShiireShohizeiTnr = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnTanaoroshiKazeiHikazei, zeiritsuKbnList(x))
                ShiireShohizeigakuTnr = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnTanaoroshiKazeiHikazei, zeiritsuKbnList(x))

                '税抜から税額計算する場合と税込から税額計算場合で処理が変わる
                '消費税計算方式をチェックする
                If "0".Equals(basicInfoDs.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn) OrElse "3".Equals(basicInfoDs.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn) Then
                    '課税売上げにのみ要するものに係る税額
                    KazeiUriageTaioZeigaku = (Math.RoundDown(UriageDaigaku * zeiritsuCalc1(x) / zeiritsuCalc2(x), 0) + Math.RoundDown(UriageShohizeigaku * zeiritsuCalc3(x), 0)) - _
                            (Math.RoundDown(UriageDaigakuEnk * zeiritsuCalc1(x) / zeiritsuCalc2(x), 0) + Math.RoundDown(UriageShohizeigakuEnk * zeiritsuCalc3(x), 0)) + _
                            (Math.RoundDown(UriageDaigakuFuk * zeiritsuCalc1(x) / zeiritsuCalc2(x), 0) + Math.RoundDown(UriageShohizeigakuFuk * zeiritsuCalc3(x), 0) + UriageShohizeigakuKyotsu) + _
                            (Math.RoundDown(UriageDaigakuTnr * zeiritsuCalc1(x) / zeiritsuCalc2(x), 0) + Math.RoundDown(UriageShohizeigakuTnr * zeiritsuCalc3(x), 0))
                    '共通して要するものに係る税額
                    KyotsuTaioZeigaku = (Math.RoundDown(ShiireDaigaku * zeiritsuCalc1(x) / zeiritsuCalc2(x), 0) + Math.RoundDown(ShiireShohizeigaku * zeiritsuCalc3(x), 0)) - _
                            (Math.RoundDown(ShiireDaigakuEnk * zeiritsuCalc1(x) / zeiritsuCalc2(x), 0) + Math.RoundDown(ShiireShohizeigakuEnk * zeiritsuCalc3(x), 0)) + _
                            (Math.RoundDown(ShiireDaigakuFuk * zeiritsuCalc1(x) / zeiritsuCalc2(x), 0) + Math.RoundDown(ShiireShohizeigakuFuk * zeiritsuCalc3(x), 0) + ShiireShohizeigakuKyotsu) + _
                            (Math.RoundDown(ShiireDaigakuTnr * zeiritsuCalc1(x) / zeiritsuCalc2(x), 0) + Math.RoundDown(ShiireShohizeigakuTnr * zeiritsuCalc3(x), 0))
                ElseIf "1".Equals(basicInfoDs.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn) OrElse "2".Equals(basicInfoDs.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn) Then
                    '課税売上げにのみ要するものに係る税額
                    KazeiUriageTaioZeigaku = Math.RoundDown((UriageDaigaku + UriageShohizei + UriageShohizeigaku) * zeiritsuCalc1(x) / zeiritsuCalc2(x), 0) - _
                            Math.RoundDown((UriageDaigakuEnk + UriageShohizeiEnk + UriageShohizeigakuEnk) * zeiritsuCalc1(x) / zeiritsuCalc2(x), 0) + _
                            Math.RoundDown(UriageDaigakuFuk * zeiritsuCalc1(x) / zeiritsuCalc2(x), 0) + _
                            Math.RoundDown(UriageShohizeigakuFuk * zeiritsuCalc3(x), 0) + _
                            UriageShohizeigakuKyotsu + _
                            Math.RoundDown((UriageDaigakuTnr + UriageShohizeiTnr + UriageShohizeigakuTnr) * zeiritsuCalc1(x) / zeiritsuCalc2(x), 0)
                    '共通して要するものに係る税額
                    KyotsuTaioZeigaku = Math.RoundDown((ShiireDaigaku + ShiireShohizei + ShiireShohizeigaku) * zeiritsuCalc1(x) / zeiritsuCalc2(x), 0) - _
                            Math.RoundDown((ShiireDaigakuEnk + ShiireShohizeiEnk + ShiireShohizeigakuEnk) * zeiritsuCalc1(x) / zeiritsuCalc2(x), 0) + _
                            Math.RoundDown(ShiireDaigakuFuk * zeiritsuCalc1(x) / zeiritsuCalc2(x), 0) + _
                            Math.RoundDown(ShiireShohizeigakuFuk * zeiritsuCalc3(x), 0) + _
                            ShiireShohizeigakuKyotsu + _
                            Math.RoundDown((ShiireDaigakuTnr + ShiireShohizeiTnr + ShiireShohizeigakuTnr) * zeiritsuCalc1(x) / zeiritsuCalc2(x), 0)
                End If

                '課税売上割合
                Shiireshikin = calcKekkaList(0, 15) + calcKekkaList(0, 16) + calcKekkaList(0, 17)
                ' By this point the two tax totals hold the current rate's result. Methods "0" and
                ' "3" round A×zeiritsuCalc1/zeiritsuCalc2 and C×zeiritsuCalc3 separately and
                ' ignore B. Methods "1" and "2" round (A+B+C)×zeiritsuCalc1/zeiritsuCalc2 in one
                ' step. For any other code, both totals keep the previous pass's values, or zero
                ' on the first pass. This ratio reads only row 0, so it is the same on every pass.
                Shiireshikin2 = calcKekkaList(0, 15) + calcKekkaList(0, 16) + calcKekkaList(0, 17) + calcKekkaList(0, 18)

                ' This is the ratio applied to the common-use tax, and it is kept between 0 and 1.
                ' For example, columns 15+16+17 = 800 with column 18 = 200 gives 800/1000 = 0.8.
                Dim ShiireShohizeiGokei As Decimal
                ' A numerator of zero or less gives 0, so no common-use tax is deducted.
                If Shiireshikin <= 0 Then
                    ShiireShohizeiGokei = 0
                ElseIf 0 < Shiireshikin AndAlso Shiireshikin2 <= 0 Then
                    ShiireShohizeiGokei = 1
                Else
                    ' This is Decimal division, and the denominator is positive here. A negative
                    ' column 18 can push the result above 1, and the clamp below brings it back to
                    ' 1.
                    ShiireShohizeiGokei = Shiireshikin / Shiireshikin2
                    If 1 < ShiireShohizeiGokei Then
                        ShiireShohizeiGokei = 1
                    End If
                End If

                ' A nonzero JunzuruWariai replaces the computed ratio and is read as a percentage.
                ' With common-use tax 10,000, a value of 80 gives RoundDown(10,000×80/100) =
                ' 8,000, the same as a ratio of 0.8. Both paths round down to whole units.
                If komonsakiInfoDs.M_CmmKomonsakiInfo(0).JunzuruWariai = 0 Then
                    MeisaiShurui(x) = KazeiUriageTaioZeigaku + Math.RoundDown(KyotsuTaioZeigaku * ShiireShohizeiGokei, 0)
                Else
                    MeisaiShurui(x) = KazeiUriageTaioZeigaku + Math.RoundDown((KyotsuTaioZeigaku * komonsakiInfoDs.M_CmmKomonsakiInfo(0).JunzuruWariai) / 100, 0)
                End If

                ' Column 9 ends up as the sum of the per-rate deductions from every pass.
                calcKekkaList(tableIndex, 9) += MeisaiShurui(x)
            Next
        End If

        '控除税額計算に含める売上げの返還等対価に係る税額
        calcKekkaList(tableIndex, 10) = calcKekkaList(0, 10)

        '控除税額小計
        calcKekkaList(tableIndex, 11) = calcKekkaList(0, 11)

        If "1".Equals(shinkokushoHonsokuIppanRow("KoujoZeigakuCalc")) Then
            '控除不足還付税額
            calcKekkaList(tableIndex, 12) = NullReplace.NDec(shinkokushoHonsokuIppanRow("IppanKingaku9")) - NullReplace.NDec(shinkokushoHonsokuIppanRow("IppanKingaku8"))

            ' When isTaxHonsoku contains neither "1" nor "2", column 13 is derived from column 12
            ' by element 3 of the chihoShohizeiReCalc arrays. If those arrays are too short,
            ' column 13 keeps its earlier value.
            If Not isTaxHonsoku.Contains("1") AndAlso Not isTaxHonsoku.Contains("2") Then
                '地方消費税の控除不足還付税額
                If chihoShohizeiReCalc1.Length > 3 Then
                    '仮
                    calcKekkaList(tableIndex, 13) = PlusKingaku100UnderRoundDown((calcKekkaList(tableIndex, 12) * chihoShohizeiReCalc1(3)) / chihoShohizeiReCalc2(3))
                End If
            Else
                '課税標準額に対する消費税額を入力している場合
                calcKekkaList(tableIndex, 13) = NullReplace.NDec(shinkokushoHonsokuIppanRow("IppanKingaku20")) - NullReplace.NDec(shinkokushoHonsokuIppanRow("IppanKingaku19"))
            End If
        Else

            ' Only the first three per-rate deductions go into appendix 1 (4A, 4B, 4C) of the
            ' copy. ReCalcFhyo1Ippan returns the recalculated dataset, and its 10D and 16D cells
            ' supply columns 12 and 13.
            Fhyo1Ds.Tables("T_Shz8perFhyo1Ippan").Rows(0).Item("Fhyo1Kingaku4A") = MeisaiShurui(0)
            Fhyo1Ds.Tables("T_Shz8perFhyo1Ippan").Rows(0).Item("Fhyo1Kingaku4B") = MeisaiShurui(1)
            Fhyo1Ds.Tables("T_Shz8perFhyo1Ippan").Rows(0).Item("Fhyo1Kingaku4C") = MeisaiShurui(2)

            '附表1の再計算
            Fhyo1Ds = ReCalcFhyo1Ippan(Fhyo1Ds)
            '控除不足還付税額
            calcKekkaList(tableIndex, 12) = PlusKingaku100UnderRoundDown(NullReplace.NDec(Fhyo1Ds.Tables("T_Shz8perFhyo1Ippan").Rows(0).Item("Fhyo1Kingaku10D")))

            ' Column 12 has already been rounded here, so the derived column 13 is based on the
            ' rounded amount.
            If Not isTaxHonsoku.Contains("1") AndAlso Not isTaxHonsoku.Contains("2") Then
                '地方消費税の控除不足還付税額
                If chihoShohizeiReCalc1.Length > 3 Then
                    '仮
                    calcKekkaList(tableIndex, 13) = PlusKingaku100UnderRoundDown((calcKekkaList(tableIndex, 12) * chihoShohizeiReCalc1(3)) / chihoShohizeiReCalc2(3))
                End If
            Else
                '課税標準額に対する消費税額を入力している場合
                calcKekkaList(tableIndex, 13) = NullReplace.NDec(Fhyo1Ds.Tables("T_Shz8perFhyo1Ippan").Rows(0).Item("Fhyo1Kingaku16D"))
            End If
        End If

        ' Every branch passes through this rounding. That includes the entered-amount branch,
        ' whose column 12 was not rounded when it was set.
        calcKekkaList(tableIndex, 12) = PlusKingaku100UnderRoundDown(calcKekkaList(tableIndex, 12))

        ' Column 13 is rounded here whichever branch set it. If no branch set it, it is rounded
        ' from its earlier value.
        calcKekkaList(tableIndex, 13) = PlusKingaku100UnderRoundDown(calcKekkaList(tableIndex, 13))

        '差引国及び地方消費税の合計額
        calcKekkaList(tableIndex, 14) = calcKekkaList(tableIndex, 12) + calcKekkaList(tableIndex, 13)

        ' Columns 15-19 are copied from row 0. They are the same columns that fed the ratio above.
        calcKekkaList(tableIndex, 15) = calcKekkaList(0, 15)
        calcKekkaList(tableIndex, 16) = calcKekkaList(0, 16)
        calcKekkaList(tableIndex, 17) = calcKekkaList(0, 17)
        calcKekkaList(tableIndex, 18) = calcKekkaList(0, 18)
        calcKekkaList(tableIndex, 19) = calcKekkaList(0, 19)

        '修正申告により納付すべき消費税額の特例計算の適用がある場合これにより還付を受けるべき消費税額
        If calcKekkaList(tableIndex, 9) < 0 Then
            ' A negative deduction moves into column 2 as a positive amount plus
            ' Fhyo2_2Kingaku22D, and column 9 is set to 0. For example, -3,000 with 22D = 500
            ' gives column 2 = 3,500. Column 14 was computed earlier and does not change.
            calcKekkaList(tableIndex, 2) = (calcKekkaList(tableIndex, 9) * -1) + NullReplace.NDec(Fhyo22Ippan1Row("Fhyo2_2Kingaku22D"))
            calcKekkaList(tableIndex, 9) = 0
        End If

        Return calcKekkaList
    End Function
#End Region

#Region " 新様式の本則（一括）計算 "
    ''' <summary>
    ''' 新様式の本則（一括）計算
    ''' </summary>
    ''' <param name="calcKekkaList"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CalcShinYoshikiHonsokuIkkatsu(calcKekkaList As Decimal(,)) As Decimal(,)

        ' Row 2 of calcKekkaList holds the lump-sum results. The steps mirror the itemized method,
        ' but the deductions come from appendix 2-2 instead of per-rate slip totals.
        Dim tableIndex As Integer = 2
        Dim Fhyo1Ds As DataSet

        Dim shinkokushoHonsokuIppanRow As DataRow = shohizeiCalcInfoData.Shz8perShinkokushoIppanDs.Tables("T_Shz8perShinkokushoIppan").Rows(0)
        ' This reads the same table row as the itemized method. It supplies the 12A-12C base
        ' amounts and 22D.
        Dim Fhyo22Ippan2Row As DataRow = shohizeiCalcInfoData.Shz8perFhyo22Ds.Tables("T_Shz8perFhyo2_2Ippan").Rows(0)
        '新様式には国内の処理以外には無いはずなのに、官民と地方消費税を分ける場合の計算がある。。。。
        Fhyo1Ds = shohizeiCalcInfoData.Shz8perFhyo1Ds.Copy

        calcKekkaList(tableIndex, 0) = calcKekkaList(0, 0)
        calcKekkaList(tableIndex, 1) = calcKekkaList(0, 1)
        calcKekkaList(tableIndex, 2) = calcKekkaList(0, 2)
        calcKekkaList(tableIndex, 3) = calcKekkaList(0, 3)
        calcKekkaList(tableIndex, 4) = calcKekkaList(0, 4)
        calcKekkaList(tableIndex, 5) = calcKekkaList(0, 5)
        calcKekkaList(tableIndex, 6) = calcKekkaList(0, 6)
        calcKekkaList(tableIndex, 7) = calcKekkaList(0, 7)
        ' This copies columns 0-8 from row 0, as the itemized method does.
        calcKekkaList(tableIndex, 8) = calcKekkaList(0, 8)

        ' The array is fixed at three elements, matching the 12A/12B/12C columns and the 4A/4B/4C
        ' cells written later.
        Dim MeisaiShurui As Decimal() = New Decimal(2) {}
        If "2".Equals(shinkokushoHonsokuIppanRow("KoujoZeigakuCalc")) Then
            calcKekkaList(tableIndex, 9) = NullReplace.NDec(shinkokushoHonsokuIppanRow("IppanKingaku4"))
        Else
            '課税売上割合
            Dim ShiireWariai As Decimal = calcKekkaList(0, 15) + calcKekkaList(0, 16) + calcKekkaList(0, 17)
            ' The ratio is built from the same row-0 columns as in the itemized method:
            ' (15+16+17)/(15+16+17+18), limited to the range 0 to 1.
            Dim Shikin As Decimal = calcKekkaList(0, 15) + calcKekkaList(0, 16) + calcKekkaList(0, 17) + calcKekkaList(0, 18)

            Dim F As Decimal
            ' A numerator of zero or less gives 0, so nothing is deductible.
            If ShiireWariai <= 0 Then
                F = 0
            ElseIf 0 < ShiireWariai AndAlso Shikin <= 0 Then
                ' A positive numerator with a zero or negative denominator gives 1, which also
                ' avoids a division by zero.
                F = 1
            Else
                ' The ratio is capped at 1, which can be exceeded when column 18 is negative.
                F = ShiireWariai / Shikin
                If 1 < F Then
                    F = 1
                End If
            End If

            ' Each appendix 2-2 amount is scaled by F and rounded down to a whole unit. For
            ' example, 12A = 25,000 with F = 0.8 gives 20,000.
            MeisaiShurui(0) = Math.RoundDown(NullReplace.NDec(Fhyo22Ippan2Row("Fhyo2_2Kingaku12A")) * F, 0)
            MeisaiShurui(1) = Math.RoundDown(NullReplace.NDec(Fhyo22Ippan2Row("Fhyo2_2Kingaku12B")) * F, 0)
            MeisaiShurui(2) = Math.RoundDown(NullReplace.NDec(Fhyo22Ippan2Row("Fhyo2_2Kingaku12C")) * F, 0)

            ' Column 9 is the sum of the three scaled amounts. Unlike the itemized method, it is
            ' assigned directly, not accumulated.
            calcKekkaList(tableIndex, 9) = MeisaiShurui(0) + MeisaiShurui(1) + MeisaiShurui(2)
        End If
        '控除税額計算に含める売上げの返還等対価に係る税額
        calcKekkaList(tableIndex, 10) = calcKekkaList(0, 10)

        '控除税額小計
        calcKekkaList(tableIndex, 11) = calcKekkaList(0, 11)

        ' Entered refund amounts are used only when column 9 also came from entered amounts.
        If "2".Equals(shinkokushoHonsokuIppanRow("KoujoZeigakuCalc")) Then
            '控除不足還付税額
            calcKekkaList(tableIndex, 12) = NullReplace.NDec(shinkokushoHonsokuIppanRow("IppanKingaku9")) - NullReplace.NDec(shinkokushoHonsokuIppanRow("IppanKingaku8"))

            ' Same rule as the itemized method: column 13 is derived from column 12 unless
            ' isTaxHonsoku contains "1" or "2", in which case entered amounts are used.
            If Not isTaxHonsoku.Contains("1") AndAlso Not isTaxHonsoku.Contains("2") Then
                '地方消費税の控除不足還付税額
                If chihoShohizeiReCalc1.Length > 3 Then
                    '仮
                    calcKekkaList(tableIndex, 13) = PlusKingaku100UnderRoundDown((calcKekkaList(tableIndex, 12) * chihoShohizeiReCalc1(3)) / chihoShohizeiReCalc2(3))
                End If

            Else
                '課税標準額に対する消費税額を入力している場合
                calcKekkaList(tableIndex, 13) = NullReplace.NDec(shinkokushoHonsokuIppanRow("IppanKingaku20")) - NullReplace.NDec(shinkokushoHonsokuIppanRow("IppanKingaku19"))
            End If
        Else

            ' The three scaled amounts go into a copy of appendix 1, which is then recalculated
            ' for the 10D and 16D refund cells.
            Fhyo1Ds.Tables("T_Shz8perFhyo1Ippan").Rows(0).Item("Fhyo1Kingaku4A") = MeisaiShurui(0)
            Fhyo1Ds.Tables("T_Shz8perFhyo1Ippan").Rows(0).Item("Fhyo1Kingaku4B") = MeisaiShurui(1)
            Fhyo1Ds.Tables("T_Shz8perFhyo1Ippan").Rows(0).Item("Fhyo1Kingaku4C") = MeisaiShurui(2)

            '附表1の再計算
            Fhyo1Ds = ReCalcFhyo1Ippan(Fhyo1Ds)
            '控除不足還付税額
            calcKekkaList(tableIndex, 12) = PlusKingaku100UnderRoundDown(NullReplace.NDec(Fhyo1Ds.Tables("T_Shz8perFhyo1Ippan").Rows(0).Item("Fhyo1Kingaku10D")))
            ' This derives column 13 from the already-rounded column 12.
            If Not isTaxHonsoku.Contains("1") AndAlso Not isTaxHonsoku.Contains("2") Then
                '地方消費税の控除不足還付税額
                If chihoShohizeiReCalc1.Length > 3 Then
                    '仮
                    calcKekkaList(tableIndex, 13) = PlusKingaku100UnderRoundDown((calcKekkaList(tableIndex, 12) * chihoShohizeiReCalc1(3)) / chihoShohizeiReCalc2(3))
                End If
            Else
                '課税標準額に対する消費税額を入力している場合
                calcKekkaList(tableIndex, 13) = NullReplace.NDec(Fhyo1Ds.Tables("T_Shz8perFhyo1Ippan").Rows(0).Item("Fhyo1Kingaku16D"))
            End If
        End If

        ' This rounds column 12 whichever branch set it.
        calcKekkaList(tableIndex, 12) = PlusKingaku100UnderRoundDown(calcKekkaList(tableIndex, 12))

        ' This rounds column 13, including when no branch assigned it.
        calcKekkaList(tableIndex, 13) = PlusKingaku100UnderRoundDown(calcKekkaList(tableIndex, 13))

        '差引国及び地方消費税の合計額
        calcKekkaList(tableIndex, 14) = calcKekkaList(tableIndex, 12) + calcKekkaList(tableIndex, 13)

        calcKekkaList(tableIndex, 15) = calcKekkaList(0, 15)
        calcKekkaList(tableIndex, 16) = calcKekkaList(0, 16)
        calcKekkaList(tableIndex, 17) = calcKekkaList(0, 17)
        calcKekkaList(tableIndex, 18) = calcKekkaList(0, 18)
        ' Columns 15-19 are copied from row 0.
        calcKekkaList(tableIndex, 19) = calcKekkaList(0, 19)

        '修正申告により納付すべき消費税額の特例計算の適用がある場合これにより還付を受けるべき消費税額
        If calcKekkaList(tableIndex, 9) < 0 Then
            ' A negative lump-sum deduction moves into column 2 as a positive amount, adding
            ' appendix 2-2's 22D, and column 9 is set to zero.
            calcKekkaList(tableIndex, 2) = (calcKekkaList(tableIndex, 9) * -1) + NullReplace.NDec(Fhyo22Ippan2Row("Fhyo2_2Kingaku22D"))
            calcKekkaList(tableIndex, 9) = 0
        End If

        Return calcKekkaList
    End Function

#End Region


#Region " 新様式の簡易 "

    ''' <summary>
    ''' 新様式の簡易
    ''' </summary>
    ''' <param name="calcKekkaList"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CalcShinYoshikiKani(calcKekkaList As Decimal(,)) As Decimal(,)

        ' Row 3 of calcKekkaList holds the simplified-method results. Most amounts come straight
        ' from the simplified return row.
        Dim tableIndex As Integer = 3
        Dim shinkokushoKaniRow As DataRow

        ' A m_ShinkokushoYoshikiKbn of "1" picks the 8per simplified return. Any other value picks
        ' the 6Shu return. Both tables expose the same KaniKingaku columns.
        If "1".Equals(m_ShinkokushoYoshikiKbn) Then
            shinkokushoKaniRow = shohizeiCalcInfoData.Shz8perShinkokushoKanniDs.Tables("T_Shz8perShinkokushoKani").Rows(0)
        Else
            shinkokushoKaniRow = shohizeiCalcInfoData.Shz6ShuShinkokushoKanniDs.Tables("T_Shz6ShuShinkokushoKani").Rows(0)
        End If

        ' Unlike the actual methods, columns 0-2 come from the return row, not from row 0.
        calcKekkaList(tableIndex, 0) = NullReplace.NDec(shinkokushoKaniRow("KaniKingaku1"))
        calcKekkaList(tableIndex, 1) = NullReplace.NDec(shinkokushoKaniRow("KaniKingaku2"))
        calcKekkaList(tableIndex, 2) = NullReplace.NDec(shinkokushoKaniRow("KaniKingaku3"))
        calcKekkaList(tableIndex, 3) = calcKekkaList(0, 3)
        calcKekkaList(tableIndex, 4) = calcKekkaList(0, 4)
        calcKekkaList(tableIndex, 5) = calcKekkaList(0, 5)
        calcKekkaList(tableIndex, 6) = calcKekkaList(0, 6)

        Dim Shikin As Decimal
        ' Shikin starts at zero and sums the A, B and C totals of the KazeiKbnTaikaHenkan6Shu
        ' category across every tax rate. The result becomes column 7.
        For x As Integer = 0 To zeiritsuKbnList.Length - 1
            Shikin = Shikin + ((SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnTaikaHenkan6Shu, zeiritsuKbnList(x)) + _
                SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnTaikaHenkan6Shu, zeiritsuKbnList(x)) + _
                SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnTaikaHenkan6Shu, zeiritsuKbnList(x))))
        Next

        calcKekkaList(tableIndex, 7) = Shikin
        calcKekkaList(tableIndex, 8) = calcKekkaList(0, 8)

        ' Column 9 takes KaniKingaku4 directly, and there is no negative-value handling afterward.
        calcKekkaList(tableIndex, 9) = NullReplace.NDec(shinkokushoKaniRow("KaniKingaku4"))

        '控除税額計算に含める返還等対価に係る税額
        calcKekkaList(tableIndex, 10) = NullReplace.NDec(shinkokushoKaniRow("KaniKingaku5"))

        '控除税額小計
        calcKekkaList(tableIndex, 11) = calcKekkaList(0, 11)

        '控除不足還付税額
        calcKekkaList(tableIndex, 12) = NullReplace.NDec(shinkokushoKaniRow("KaniKingaku9")) - NullReplace.NDec(shinkokushoKaniRow("KaniKingaku8"))
        ' Column 12 is rounded before column 13 is derived from it below.
        calcKekkaList(tableIndex, 12) = PlusKingaku100UnderRoundDown(calcKekkaList(tableIndex, 12))

        ' This uses isTaxKani instead of isTaxHonsoku. Column 13 is derived from column 12 unless
        ' it contains "1" or "2", in which case entered amounts are used.
        If Not isTaxKani.Contains("1") AndAlso Not isTaxKani.Contains("2") Then
            '地方消費税の控除不足還付税額
            If chihoShohizeiReCalc1.Length > 3 Then
                '仮
                calcKekkaList(tableIndex, 13) = PlusKingaku100UnderRoundDown((calcKekkaList(tableIndex, 12) * chihoShohizeiReCalc1(3)) / chihoShohizeiReCalc2(3))
            End If
        Else
            '課税標準額に対する消費税額を入力している場合
            calcKekkaList(tableIndex, 13) = NullReplace.NDec(shinkokushoKaniRow("KaniKingaku20")) - NullReplace.NDec(shinkokushoKaniRow("KaniKingaku19"))
        End If

        ' Column 13 is rounded whichever branch set it.
        calcKekkaList(tableIndex, 13) = PlusKingaku100UnderRoundDown(calcKekkaList(tableIndex, 13))

        '差引国及び地方消費税の合計額
        calcKekkaList(tableIndex, 14) = calcKekkaList(tableIndex, 12) + calcKekkaList(tableIndex, 13)

        calcKekkaList(tableIndex, 15) = calcKekkaList(0, 15)
        calcKekkaList(tableIndex, 16) = calcKekkaList(0, 16)
        calcKekkaList(tableIndex, 17) = calcKekkaList(0, 17)
        calcKekkaList(tableIndex, 18) = calcKekkaList(0, 18)
        ' Columns 15-19 are copied from row 0, as in the other two methods.
        calcKekkaList(tableIndex, 19) = calcKekkaList(0, 19)

        ' This returns the same array that was passed in, now with row 3 filled.
        Return calcKekkaList
    End Function

#End Region

End Class
