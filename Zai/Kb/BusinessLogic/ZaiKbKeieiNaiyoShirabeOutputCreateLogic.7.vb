' Fills a table with seven analysis rows, numbered 1 to 7 by KomokuNumber, each holding a current
' figure (TogetsuBunseki) and a prior year-end figure (ZenkimatsuBunseki). The method reads
' balance data sets that it uses but does not declare, and takes values only from row (0) of each.
' The column name is built from "Zandaka", a month number and the kessanAriNashi suffix. Current
' figures use the shoriTsuki column and annualize flow amounts when shoriTsuki is below 13, while
' prior figures always use Zandaka13. Items 1 and 2 must run before item 3, which reuses their day
' counts, and a closing loop passes every row through Math.RoundDown.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Ms.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Kb.Data
Imports Jalnorex.Ixvorio.Zai.Kb.DataAccess

Partial Public Class ZaiKbKeieiNaiyoShirabeOutputCreateLogic
    Inherits BusinessLogicBase

#Region "deletable"
    '''-----------------------------------------------------------------------------
    ''' <summary>
    '''     経営活動収益明細に設定
    ''' </summary>
    ''' <param name="katsudoShuekiMeisai"></param>
    ''' <param name="shoriTsuki"></param>
    ''' <remarks></remarks>
    '''-----------------------------------------------------------------------------
    Private Sub SetKeieiKatsudoShuekiMeisai(ByVal katsudoShuekiMeisai As CZaiKeieiKatsudoShuekiMeisaiData, ByVal shoriTsuki As Integer)
        ' One row variable is reused for all items: each item takes a fresh row from
        ' NewC_ZaiKeieiKatsudoShuekiMeisaiRow, fills it and adds it. The add must happen before
        ' Row is reassigned, or that item's values never reach the table.
        Dim Row As CZaiKeieiKatsudoShuekiMeisaiData.C_ZaiKeieiKatsudoShuekiMeisaiRow

        '----------------------------------------
        '1.売上債権回転期間（日）
        '----------------------------------------
        Row = katsudoShuekiMeisai.C_ZaiKeieiKatsudoShuekiMeisai.NewC_ZaiKeieiKatsudoShuekiMeisaiRow()
        ' The closing loop picks the number of decimal places by this number, so item 3 must keep
        ' KomokuNumber 3.
        Row.KomokuNumber = 1

        ' Held outside the row so that item 3 can reuse it. It stays 0 when item 1 cannot compute
        ' a current value, and item 3 then works with 0.
        Dim tokiUriageSaikenKikan As Decimal

        ' 当期残高データあり
        If (tokiRangeUketoritegata.C_ZaiKamokuZandakaAndKoteihi.Count <> 0 AndAlso _
            tokiRangeUrikakekin.C_ZaiKamokuZandakaAndKoteihi.Count <> 0 AndAlso _
            tokiJunUriage.C_ZaiGokeiKamokuZandaka.Count <> 0) Then
            ' Months 1 to 12 hold a year-to-date amount, which is scaled to a full year with
            ' *12/shoriTsuki. Month 13 and above use the Zandaka13 column unscaled. shoriTsuki
            ' must be at least 1, because 0 would divide by zero here.
            If shoriTsuki < 13 Then
                ' Zero guard: when annualized JunUriage is 0, the row and tokiUriageSaikenKikan
                ' are left unset. The AndAlso count checks above make sure row (0) exists before
                ' it is read.
                If NullReplace.NDec(tokiJunUriage.C_ZaiGokeiKamokuZandaka(0)("Zandaka" & shoriTsuki.ToString() & kessanAriNashi)) * 12 / shoriTsuki <> 0 Then
                    ' Day count = (Uketoritegata + Urikakekin balances) * 365 / annualized
                    ' JunUriage. Example: shoriTsuki 6, balances 100 + 200, sales to date 1200.
                    ' Annualized sales are 2400, so 300 * 365 / 2400 = 45.625 days.
                    Row.TogetsuBunseki = (NullReplace.NDec(tokiRangeUketoritegata.C_ZaiKamokuZandakaAndKoteihi(0)("Zandaka" & shoriTsuki.ToString() & kessanAriNashi)) + _
                                          NullReplace.NDec(tokiRangeUrikakekin.C_ZaiKamokuZandakaAndKoteihi(0)("Zandaka" & shoriTsuki.ToString() & kessanAriNashi))) * _
                                         365 / _
                                         (NullReplace.NDec(tokiJunUriage.C_ZaiGokeiKamokuZandaka(0)("Zandaka" & shoriTsuki.ToString() & kessanAriNashi)) * 12 / shoriTsuki)
                    tokiUriageSaikenKikan = Row.TogetsuBunseki
                End If
            ElseIf NullReplace.NDec(tokiJunUriage.C_ZaiGokeiKamokuZandaka(0)("Zandaka13" & kessanAriNashi)) <> 0 Then
                ' In month 13 the Zandaka13 amounts are used as they stand, so balances of 300
                ' against sales of 2400 give 45.625 directly.
                Row.TogetsuBunseki = (NullReplace.NDec(tokiRangeUketoritegata.C_ZaiKamokuZandakaAndKoteihi(0)("Zandaka13" & kessanAriNashi)) + _
                                      NullReplace.NDec(tokiRangeUrikakekin.C_ZaiKamokuZandakaAndKoteihi(0)("Zandaka13" & kessanAriNashi))) * _
                                     365 / NullReplace.NDec(tokiJunUriage.C_ZaiGokeiKamokuZandaka(0)("Zandaka13" & kessanAriNashi))
                tokiUriageSaikenKikan = Row.TogetsuBunseki
            End If
        End If

        ' Both locals carry day counts into item 3 and default to 0 when their item is skipped.
        Dim tokiShiireSaimuKikan As Decimal
        Dim zenkiUriageSaikenKikan As Decimal

        ' 前期残高データあり
        If (zenkiRangeUketoritegata.C_ZaiKamokuZandakaAndKoteihi.Count <> 0 AndAlso _
            zenkiRangeUrikakekin.C_ZaiKamokuZandakaAndKoteihi.Count <> 0 AndAlso _
            zenkiJunUriage.C_ZaiGokeiKamokuZandaka.Count <> 0 AndAlso _
            NullReplace.NDec(zenkiJunUriage.C_ZaiGokeiKamokuZandaka(0)("Zandaka13" & kessanAriNashi)) <> 0) Then
            ' Prior figure: always taken from Zandaka13 with no annualizing. The zero check on the
            ' zenki JunUriage denominator sits in the If condition above.
            Row.ZenkimatsuBunseki = (NullReplace.NDec(zenkiRangeUketoritegata.C_ZaiKamokuZandakaAndKoteihi(0)("Zandaka13" & kessanAriNashi)) + _
                                     NullReplace.NDec(zenkiRangeUrikakekin.C_ZaiKamokuZandakaAndKoteihi(0)("Zandaka13" & kessanAriNashi))) * _
                                    365 / NullReplace.NDec(zenkiJunUriage.C_ZaiGokeiKamokuZandaka(0)("Zandaka13" & kessanAriNashi))
            zenkiUriageSaikenKikan = Row.ZenkimatsuBunseki
        End If

        ' Row 1 is committed here. Only the local day counts are carried forward to item 3.
        katsudoShuekiMeisai.C_ZaiKeieiKatsudoShuekiMeisai.AddC_ZaiKeieiKatsudoShuekiMeisaiRow(Row)

        '----------------------------------------
        '2.仕入債務回転期間（日）
        '----------------------------------------
        Row = katsudoShuekiMeisai.C_ZaiKeieiKatsudoShuekiMeisai.NewC_ZaiKeieiKatsudoShuekiMeisaiRow()
        Row.KomokuNumber = 2

        ' 当期残高データあり
        If (tokiRangeShiharaitegata.C_ZaiKamokuZandakaAndKoteihi.Count <> 0 AndAlso _
            tokiRangeKaikakekin.C_ZaiKamokuZandakaAndKoteihi.Count <> 0 AndAlso _
            tokiRangeKeieiNaiyoShiiredaka.C_ZaiKamokuZandakaAndKoteihi.Count <> 0) Then
            If shoriTsuki < 13 Then
                ' Same scheme as item 1, using the Shiharaitegata and Kaikakekin balances over
                ' annualized KeieiNaiyoShiiredaka. A zero denominator leaves the row and
                ' tokiShiireSaimuKikan at 0.
                If NullReplace.NDec(tokiRangeKeieiNaiyoShiiredaka.C_ZaiKamokuZandakaAndKoteihi(0)("Zandaka" & shoriTsuki.ToString() & kessanAriNashi)) * 12 / shoriTsuki <> 0 Then
                    Row.TogetsuBunseki = (NullReplace.NDec(tokiRangeShiharaitegata.C_ZaiKamokuZandakaAndKoteihi(0)("Zandaka" & shoriTsuki.ToString() & kessanAriNashi)) + _
                                          NullReplace.NDec(tokiRangeKaikakekin.C_ZaiKamokuZandakaAndKoteihi(0)("Zandaka" & shoriTsuki.ToString() & kessanAriNashi))) * _
                                         365 / _
                                         (NullReplace.NDec(tokiRangeKeieiNaiyoShiiredaka.C_ZaiKamokuZandakaAndKoteihi(0)("Zandaka" & shoriTsuki.ToString() & kessanAriNashi)) * 12 / shoriTsuki)
                    tokiShiireSaimuKikan = Row.TogetsuBunseki
                End If
            ElseIf NullReplace.NDec(tokiRangeKeieiNaiyoShiiredaka.C_ZaiKamokuZandakaAndKoteihi(0)("Zandaka13" & kessanAriNashi)) <> 0 Then
                Row.TogetsuBunseki = (NullReplace.NDec(tokiRangeShiharaitegata.C_ZaiKamokuZandakaAndKoteihi(0)("Zandaka13" & kessanAriNashi)) + _
                                      NullReplace.NDec(tokiRangeKaikakekin.C_ZaiKamokuZandakaAndKoteihi(0)("Zandaka13" & kessanAriNashi))) * _
                                     365 / NullReplace.NDec(tokiRangeKeieiNaiyoShiiredaka.C_ZaiKamokuZandakaAndKoteihi(0)("Zandaka13" & kessanAriNashi))
                tokiShiireSaimuKikan = Row.TogetsuBunseki
            End If
        End If

        ' Carries the prior payable day count into item 3, and stays 0 when the prior data is
        ' missing or the denominator is zero.
        Dim zenkiShiireSaimuKikan As Decimal

        ' 前期残高データあり
        If (zenkiRangeShiharaitegata.C_ZaiKamokuZandakaAndKoteihi.Count <> 0 AndAlso _
            zenkiRangeKaikakekin.C_ZaiKamokuZandakaAndKoteihi.Count <> 0 AndAlso _
            zenkiRangeKeieiNaiyoShiiredaka.C_ZaiKamokuZandakaAndKoteihi.Count <> 0 AndAlso _
            NullReplace.NDec(zenkiRangeKeieiNaiyoShiiredaka.C_ZaiKamokuZandakaAndKoteihi(0)("Zandaka13" & kessanAriNashi)) <> 0) Then
            ' Prior payable days are computed from Zandaka13 only, like the prior figure of item
            ' 1.
            Row.ZenkimatsuBunseki = (NullReplace.NDec(zenkiRangeShiharaitegata.C_ZaiKamokuZandakaAndKoteihi(0)("Zandaka13" & kessanAriNashi)) + _
                                     NullReplace.NDec(zenkiRangeKaikakekin.C_ZaiKamokuZandakaAndKoteihi(0)("Zandaka13" & kessanAriNashi))) * _
                                    365 / NullReplace.NDec(zenkiRangeKeieiNaiyoShiiredaka.C_ZaiKamokuZandakaAndKoteihi(0)("Zandaka13" & kessanAriNashi))
            zenkiShiireSaimuKikan = Row.ZenkimatsuBunseki
        End If

        katsudoShuekiMeisai.C_ZaiKeieiKatsudoShuekiMeisai.AddC_ZaiKeieiKatsudoShuekiMeisaiRow(Row)

        '----------------------------------------
        '3.売上債権と仕入債務の回転期間差による算出額
        '----------------------------------------
        Row = katsudoShuekiMeisai.C_ZaiKeieiKatsudoShuekiMeisai.NewC_ZaiKeieiKatsudoShuekiMeisaiRow()
        ' Item 3 turns the gap between the receivable and payable day counts into an amount.
        Row.KomokuNumber = 3

        ' 当期
        If tokiRangeKeieiNaiyoShiiredaka.C_ZaiKamokuZandakaAndKoteihi.Count <> 0 Then
            ' Only the KeieiNaiyoShiiredaka count is checked here. No zero guard is needed, since
            ' nothing in this item is divided by a data value.
            If shoriTsuki < 13 Then
                ' The two day counts are first reduced with RoundDown to 2 places, then multiplied
                ' by annualized KeieiNaiyoShiiredaka and divided by 365000 (365 days times 1000).
                ' Example: 45.62 - 30.00 = 15.62 days; with an annual amount of 3,650,000, 15.62 *
                ' 3650000 / 365000 = 156.2.
                Row.TogetsuBunseki = (Math.RoundDown(tokiUriageSaikenKikan, 2) - Math.RoundDown(tokiShiireSaimuKikan, 2)) * _
                                     (NullReplace.NDec(tokiRangeKeieiNaiyoShiiredaka.C_ZaiKamokuZandakaAndKoteihi(0)("Zandaka" & shoriTsuki.ToString() & kessanAriNashi)) * 12 / shoriTsuki) / 365000
            Else
                ' Month 13 and above use the Zandaka13 amount without scaling, with the same
                ' 365000 divisor.
                Row.TogetsuBunseki = (Math.RoundDown(tokiUriageSaikenKikan, 2) - Math.RoundDown(tokiShiireSaimuKikan, 2)) * _
                                     NullReplace.NDec(tokiRangeKeieiNaiyoShiiredaka.C_ZaiKamokuZandakaAndKoteihi(0)("Zandaka13" & kessanAriNashi)) / 365000
            End If
        End If

        ' 前期
        If zenkiRangeKeieiNaiyoShiiredaka.C_ZaiKamokuZandakaAndKoteihi.Count <> 0 Then
            ' Prior figure from the zenki day counts and Zandaka13. If item 1 or 2 skipped its
            ' prior value, that count is 0 here and the result reflects only the other count.
            Row.ZenkimatsuBunseki = (Math.RoundDown(zenkiUriageSaikenKikan, 2) - Math.RoundDown(zenkiShiireSaimuKikan, 2)) * _
                                    NullReplace.NDec(zenkiRangeKeieiNaiyoShiiredaka.C_ZaiKamokuZandakaAndKoteihi(0)("Zandaka13" & kessanAriNashi)) / 365000
        End If

        katsudoShuekiMeisai.C_ZaiKeieiKatsudoShuekiMeisai.AddC_ZaiKeieiKatsudoShuekiMeisaiRow(Row)

        '----------------------------------------
        '4.製商品回転期間（日）
        '----------------------------------------
        Row = katsudoShuekiMeisai.C_ZaiKeieiKatsudoShuekiMeisai.NewC_ZaiKeieiKatsudoShuekiMeisaiRow()
        ' Item 4 does not store its result in a local, so no later item depends on it.
        Row.KomokuNumber = 4

        ' 当期残高データあり
        If (tokiRangeKimatsuSeihinShohin.C_ZaiKamokuZandakaAndKoteihi.Count <> 0 AndAlso _
            tokiJunUriage.C_ZaiGokeiKamokuZandaka.Count <> 0) Then
            If shoriTsuki < 13 Then
                If NullReplace.NDec(tokiJunUriage.C_ZaiGokeiKamokuZandaka(0)("Zandaka" & shoriTsuki.ToString() & kessanAriNashi)) * 12 / shoriTsuki <> 0 Then
                    ' Day count = KimatsuSeihinShohin balance * 365 / annualized JunUriage, with
                    ' the same zero guard on the denominator as item 1.
                    Row.TogetsuBunseki = NullReplace.NDec(tokiRangeKimatsuSeihinShohin.C_ZaiKamokuZandakaAndKoteihi(0)("Zandaka" & shoriTsuki.ToString() & kessanAriNashi)) * 365 / _
                                         (NullReplace.NDec(tokiJunUriage.C_ZaiGokeiKamokuZandaka(0)("Zandaka" & shoriTsuki.ToString() & kessanAriNashi)) * 12 / shoriTsuki)
                End If
            ElseIf NullReplace.NDec(tokiJunUriage.C_ZaiGokeiKamokuZandaka(0)("Zandaka13" & kessanAriNashi)) <> 0 Then
                Row.TogetsuBunseki = NullReplace.NDec(tokiRangeKimatsuSeihinShohin.C_ZaiKamokuZandakaAndKoteihi(0)("Zandaka13" & kessanAriNashi)) * 365 / _
                                     NullReplace.NDec(tokiJunUriage.C_ZaiGokeiKamokuZandaka(0)("Zandaka13" & kessanAriNashi))
            End If
        End If

        ' 符号の変換
        If (Row.TogetsuBunseki < 0) Then
            ' A negative current result is negated, so -40 days is stored as 40.
            Row.TogetsuBunseki *= -1
        End If

        ' 前期残高データあり
        If (zenkiRangeKimatsuSeihinShohin.C_ZaiKamokuZandakaAndKoteihi.Count <> 0 AndAlso _
            zenkiJunUriage.C_ZaiGokeiKamokuZandaka.Count <> 0 AndAlso _
            NullReplace.NDec(zenkiJunUriage.C_ZaiGokeiKamokuZandaka(0)("Zandaka13" & kessanAriNashi)) <> 0) Then
            ' Prior figure from Zandaka13, guarded in the If condition against a zero JunUriage.
            Row.ZenkimatsuBunseki = NullReplace.NDec(zenkiRangeKimatsuSeihinShohin.C_ZaiKamokuZandakaAndKoteihi(0)("Zandaka13" & kessanAriNashi)) * 365 / _
                                    NullReplace.NDec(zenkiJunUriage.C_ZaiGokeiKamokuZandaka(0)("Zandaka13" & kessanAriNashi))
        End If

        ' 符号の変換
        If (Row.ZenkimatsuBunseki < 0) Then
            ' The prior figure gets the same sign change as the current one.
            Row.ZenkimatsuBunseki *= -1
        End If

        katsudoShuekiMeisai.C_ZaiKeieiKatsudoShuekiMeisai.AddC_ZaiKeieiKatsudoShuekiMeisaiRow(Row)

        '----------------------------------------
        '5.完成工事総利益率（％）
        '----------------------------------------
        Row = katsudoShuekiMeisai.C_ZaiKeieiKatsudoShuekiMeisai.NewC_ZaiKeieiKatsudoShuekiMeisaiRow()
        ' Item 5 has no month branch: it reads the column named by shoriTsuki directly.
        Row.KomokuNumber = 5

        ' 当期残高データあり
        If (tokiKanseiUriage.C_ZaiGokeiKamokuZandaka.Count <> 0 AndAlso tokiKanseiUriageGenka.C_ZaiGokeiKamokuZandaka.Count <> 0 AndAlso NullReplace.NDec(tokiKanseiUriage.C_ZaiGokeiKamokuZandaka(0)("Zandaka" & shoriTsuki.ToString() & kessanAriNashi)) <> 0) Then
            ' Percentage = (KanseiUriage - KanseiUriageGenka) * 100 / KanseiUriage. Both amounts
            ' cover the same months, so no annualizing is applied. Example: 1000 and 750 give 25.
            Row.TogetsuBunseki = (NullReplace.NDec(tokiKanseiUriage.C_ZaiGokeiKamokuZandaka(0)("Zandaka" & shoriTsuki.ToString() & kessanAriNashi)) - NullReplace.NDec(tokiKanseiUriageGenka.C_ZaiGokeiKamokuZandaka(0)("Zandaka" & shoriTsuki.ToString() & kessanAriNashi))) * 100 / NullReplace.NDec(tokiKanseiUriage.C_ZaiGokeiKamokuZandaka(0)("Zandaka" & shoriTsuki.ToString() & kessanAriNashi))
        End If

        ' 前期残高データあり
        If (zenkiKanseiUriage.C_ZaiGokeiKamokuZandaka.Count <> 0 AndAlso zenkiKanseiUriageGenka.C_ZaiGokeiKamokuZandaka.Count <> 0 AndAlso NullReplace.NDec(zenkiKanseiUriage.C_ZaiGokeiKamokuZandaka(0)("Zandaka13" & kessanAriNashi)) <> 0) Then
            ' Same percentage for the prior period from Zandaka13, with the zero check on zenki
            ' KanseiUriage in the condition.
            Row.ZenkimatsuBunseki = (NullReplace.NDec(zenkiKanseiUriage.C_ZaiGokeiKamokuZandaka(0)("Zandaka13" & kessanAriNashi)) - NullReplace.NDec(zenkiKanseiUriageGenka.C_ZaiGokeiKamokuZandaka(0)("Zandaka13" & kessanAriNashi))) * 100 / NullReplace.NDec(zenkiKanseiUriage.C_ZaiGokeiKamokuZandaka(0)("Zandaka13" & kessanAriNashi))
        End If

        katsudoShuekiMeisai.C_ZaiKeieiKatsudoShuekiMeisai.AddC_ZaiKeieiKatsudoShuekiMeisaiRow(Row)

        '----------------------------------------
        '6.経常利益対総資産比率（％）
        '----------------------------------------
        Row = katsudoShuekiMeisai.C_ZaiKeieiKatsudoShuekiMeisai.NewC_ZaiKeieiKatsudoShuekiMeisaiRow()
        ' Items 6 and 7 share the same KeijoSoneki numerator and differ only in the denominator
        ' data set.
        Row.KomokuNumber = 6

        ' 当期残高データあり
        If (tokiKeijoSoneki.C_ZaiGokeiKamokuZandaka.Count <> 0 AndAlso tokiShisan.C_ZaiGokeiKamokuZandaka.Count <> 0) Then
            If shoriTsuki < 13 Then
                If NullReplace.NDec(tokiShisan.C_ZaiGokeiKamokuZandaka(0)("Zandaka" & shoriTsuki.ToString() & kessanAriNashi)) <> 0 Then
                    ' Only KeijoSoneki is annualized; the Shisan balance is used as it stands.
                    ' Example: shoriTsuki 3, profit 50, Shisan 1000. Then 50 * 12 / 3 = 200, and
                    ' 200 * 100 / 1000 = 20.
                    Row.TogetsuBunseki = NullReplace.NDec(tokiKeijoSoneki.C_ZaiGokeiKamokuZandaka(0)("Zandaka" & shoriTsuki.ToString() & kessanAriNashi)) * 12 / shoriTsuki * 100 / _
                                         NullReplace.NDec(tokiShisan.C_ZaiGokeiKamokuZandaka(0)("Zandaka" & shoriTsuki.ToString() & kessanAriNashi))
                End If
            ElseIf NullReplace.NDec(tokiShisan.C_ZaiGokeiKamokuZandaka(0)("Zandaka13" & kessanAriNashi)) <> 0 Then
                ' Month 13 uses the full-period Zandaka13 profit, so no scaling is applied.
                Row.TogetsuBunseki = NullReplace.NDec(tokiKeijoSoneki.C_ZaiGokeiKamokuZandaka(0)("Zandaka13" & kessanAriNashi)) * 100 / _
                                     NullReplace.NDec(tokiShisan.C_ZaiGokeiKamokuZandaka(0)("Zandaka13" & kessanAriNashi))
            End If
        End If

        ' 前期残高データあり
        If (zenkiKeijoSoneki.C_ZaiGokeiKamokuZandaka.Count <> 0 AndAlso zenkiShisan.C_ZaiGokeiKamokuZandaka.Count <> 0 AndAlso NullReplace.NDec(zenkiShisan.C_ZaiGokeiKamokuZandaka(0)("Zandaka13" & kessanAriNashi)) <> 0) Then
            ' Prior percentage from Zandaka13, guarded in the condition against a zero zenki
            ' Shisan.
            Row.ZenkimatsuBunseki = NullReplace.NDec(zenkiKeijoSoneki.C_ZaiGokeiKamokuZandaka(0)("Zandaka13" & kessanAriNashi)) * 100 / _
                                    NullReplace.NDec(zenkiShisan.C_ZaiGokeiKamokuZandaka(0)("Zandaka13" & kessanAriNashi))
        End If

        katsudoShuekiMeisai.C_ZaiKeieiKatsudoShuekiMeisai.AddC_ZaiKeieiKatsudoShuekiMeisaiRow(Row)

        '----------------------------------------
        '7.経常利益対純資産比率（％）
        '----------------------------------------
        Row = katsudoShuekiMeisai.C_ZaiKeieiKatsudoShuekiMeisai.NewC_ZaiKeieiKatsudoShuekiMeisaiRow()
        ' Item 7 follows item 6 with JunShisan in place of Shisan.
        Row.KomokuNumber = 7

        ' 当期残高データあり
        If (tokiKeijoSoneki.C_ZaiGokeiKamokuZandaka.Count <> 0 AndAlso tokiJunShisan.C_ZaiGokeiKamokuZandaka.Count <> 0) Then
            If shoriTsuki < 13 Then
                If NullReplace.NDec(tokiJunShisan.C_ZaiGokeiKamokuZandaka(0)("Zandaka" & shoriTsuki.ToString() & kessanAriNashi)) <> 0 Then
                    ' Annualized KeijoSoneki * 100 / JunShisan, skipped when JunShisan is 0.
                    Row.TogetsuBunseki = NullReplace.NDec(tokiKeijoSoneki.C_ZaiGokeiKamokuZandaka(0)("Zandaka" & shoriTsuki.ToString() & kessanAriNashi)) * 12 / shoriTsuki * 100 / _
                                         NullReplace.NDec(tokiJunShisan.C_ZaiGokeiKamokuZandaka(0)("Zandaka" & shoriTsuki.ToString() & kessanAriNashi))
                End If
            ElseIf NullReplace.NDec(tokiJunShisan.C_ZaiGokeiKamokuZandaka(0)("Zandaka13" & kessanAriNashi)) <> 0 Then
                Row.TogetsuBunseki = NullReplace.NDec(tokiKeijoSoneki.C_ZaiGokeiKamokuZandaka(0)("Zandaka13" & kessanAriNashi)) * 100 / _
                                     NullReplace.NDec(tokiJunShisan.C_ZaiGokeiKamokuZandaka(0)("Zandaka13" & kessanAriNashi))
            End If
        End If

        ' 前期残高データあり
        If (zenkiKeijoSoneki.C_ZaiGokeiKamokuZandaka.Count <> 0 AndAlso zenkiJunShisan.C_ZaiGokeiKamokuZandaka.Count <> 0 AndAlso NullReplace.NDec(zenkiJunShisan.C_ZaiGokeiKamokuZandaka(0)("Zandaka13" & kessanAriNashi)) <> 0) Then
            Row.ZenkimatsuBunseki = NullReplace.NDec(zenkiKeijoSoneki.C_ZaiGokeiKamokuZandaka(0)("Zandaka13" & kessanAriNashi)) * 100 / _
                                    NullReplace.NDec(zenkiJunShisan.C_ZaiGokeiKamokuZandaka(0)("Zandaka13" & kessanAriNashi))
        End If

        ' The last row is added before the rounding pass, so the loop below sees all seven rows.
        katsudoShuekiMeisai.C_ZaiKeieiKatsudoShuekiMeisai.AddC_ZaiKeieiKatsudoShuekiMeisaiRow(Row)

        ' 端数の切り捨て
        For i As Integer = 0 To katsudoShuekiMeisai.C_ZaiKeieiKatsudoShuekiMeisai.Count - 1
            ' The loop covers every row in the table, including any that were there before this
            ' call.
            If katsudoShuekiMeisai.C_ZaiKeieiKatsudoShuekiMeisai(i).KomokuNumber = 3 Then
                ' Item 3 is an amount and goes through RoundDown with 0 places, so 156.2 becomes
                ' 156.
                katsudoShuekiMeisai.C_ZaiKeieiKatsudoShuekiMeisai(i).TogetsuBunseki = Math.RoundDown(katsudoShuekiMeisai.C_ZaiKeieiKatsudoShuekiMeisai(i).TogetsuBunseki, 0)
                katsudoShuekiMeisai.C_ZaiKeieiKatsudoShuekiMeisai(i).ZenkimatsuBunseki = Math.RoundDown(katsudoShuekiMeisai.C_ZaiKeieiKatsudoShuekiMeisai(i).ZenkimatsuBunseki, 0)
            Else
                ' All other items go through RoundDown with 2 places, so 45.625 becomes 45.62.
                katsudoShuekiMeisai.C_ZaiKeieiKatsudoShuekiMeisai(i).TogetsuBunseki = Math.RoundDown(katsudoShuekiMeisai.C_ZaiKeieiKatsudoShuekiMeisai(i).TogetsuBunseki, 2)
                katsudoShuekiMeisai.C_ZaiKeieiKatsudoShuekiMeisai(i).ZenkimatsuBunseki = Math.RoundDown(katsudoShuekiMeisai.C_ZaiKeieiKatsudoShuekiMeisai(i).ZenkimatsuBunseki, 2)
            End If
        Next

    End Sub

#End Region

End Class
