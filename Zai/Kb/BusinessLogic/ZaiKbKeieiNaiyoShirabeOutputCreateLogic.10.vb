' Builds two report rows for a management analysis: a break-even detail row and a required-sales
' detail row. Each row is created detached, filled, and then added to the typed dataset passed in.
' Both methods stamp Japanese-era year and month from tsukisuData period rows and read the first
' row of the class member tokiJunUriage. The required-sales method also reads zenkiJunUriage.
' Columns on those rows are chosen by month number plus the kessanAriNashi suffix.
' SetKeieiSonekiBunkitenMeisai writes the field riekiRitsu and SetKeieiHitsuyoUriageMeisai reads
' it, so the break-even method must run first for that rate to be current.
Option Strict Off
Option Explicit On
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Kb.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Kb.Data


Partial Public Class ZaiKbKeieiNaiyoShirabeOutputCreateLogic
    Inherits BusinessLogicBase

#Region "メンバ変数"

#End Region

#Region "プライベートメソッド"

    ''' <summary>
    ''' 経営損益分岐点の取得
    ''' </summary>
    Private Sub SetKeieiSonekiBunkitenMeisai(ByVal userContext As UserContextData, _
                                    ByVal tsukisuData As CZaiTsukisuData, _
                                    ByVal sonekiBunkitenMeisai As CZaiKeieiSonnekiBunkitenMeisaiData, _
                                    ByVal koteihiRuikei As Decimal, ByVal hendohiRuikei As Decimal, ByVal eigyoGai As Decimal, ByVal shoriTsuki As Integer)

        Dim dateUtility As New DateUtil
        Dim era As JapaneseEra
        ' The row stays detached while its columns are filled and is added to the table only at
        ' the end of the method.
        Dim rowKeieiSonnekiBunkitenMeisai As CZaiKeieiSonnekiBunkitenMeisaiData.C_ZaiKeieiSonnekiBunkitenMeisaiRow = _
            sonekiBunkitenMeisai.C_ZaiKeieiSonnekiBunkitenMeisai.NewC_ZaiKeieiSonnekiBunkitenMeisaiRow

        Dim shoriKikan As CZaiTsukisuData.C_ZaiTsukisuRow()
        Dim yukoKikan As CZaiTsukisuData.C_ZaiTsukisuRow()

        '//会計期間の年度の取得
        '期間（有効な期間）
        yukoKikan = CType(tsukisuData.C_ZaiTsukisu.Select(String.Format("KiKbn = 1 AND YukoKbn = 1", shoriTsuki), "Tsukisu"), CZaiTsukisuData.C_ZaiTsukisuRow())
        ' The earliest valid period (YukoKbn = 1, sorted by Tsukisu) supplies Era1/Nen1/Tsuki1
        ' from its KikanTo. With no valid period these columns are left unset. The shoriTsuki
        ' argument to String.Format does not appear in the filter.
        If yukoKikan.Length <> 0 Then
            era = dateUtility.ToJapaneseEra(yukoKikan(0).KikanTo)
            rowKeieiSonnekiBunkitenMeisai.Era1 = era.Era
            rowKeieiSonnekiBunkitenMeisai.Nen1 = era.Year
            rowKeieiSonnekiBunkitenMeisai.Tsuki1 = era.Month
        End If

        ' The period row whose Tsukisu equals shoriTsuki supplies Era2/Nen2/Tsuki2, with no KiKbn
        ' filter. If several rows match, the first one returned is used.
        shoriKikan = CType(tsukisuData.C_ZaiTsukisu.Select(String.Format("Tsukisu = {0}", shoriTsuki)), CZaiTsukisuData.C_ZaiTsukisuRow())
        '//処理月までの年度の取得
        If shoriKikan.Length <> 0 Then
            era = dateUtility.ToJapaneseEra(shoriKikan(0).KikanTo)
            rowKeieiSonnekiBunkitenMeisai.Era2 = era.Era
            rowKeieiSonnekiBunkitenMeisai.Nen2 = era.Year
            rowKeieiSonnekiBunkitenMeisai.Tsuki2 = era.Month
        End If

        '標準長計売上(千円)の取得
        '処理月までの売上
        If Me.tokiJunUriage.C_ZaiGokeiKamokuZandaka.Count <> 0 Then
            ' The sales column name is "Zandaka" plus the processing month plus kessanAriNashi.
            ' The balance is shown in thousands, e.g. 12,000,000 becomes 12000.
            rowKeieiSonnekiBunkitenMeisai.Uriagedaka = Math.RoundDown(NullReplace.NDec(CType(Me.tokiJunUriage.C_ZaiGokeiKamokuZandaka(0), DataRow)("Zandaka" & shoriTsuki.ToString & kessanAriNashi)) / 1000, 0)
        End If

        ' Koteihi1 includes eigyoGai but is written only when koteihiRuikei itself is nonzero, so
        ' a nonzero eigyoGai alone leaves it unset.
        If koteihiRuikei <> 0 Then
            rowKeieiSonnekiBunkitenMeisai.Koteihi1 = Math.RoundDown((koteihiRuikei + eigyoGai) / 1000, 0)
        End If

        rowKeieiSonnekiBunkitenMeisai.Hendohi1 = Math.RoundDown(hendohiRuikei / 1000, 0)

        ' The guard keeps the shared denominator nonzero. Example: koteihiRuikei 3,000,000,
        ' eigyoGai 500,000 and hendohiRuikei 6,500,000 give a total of 10,000,000, so Koteihi2 =
        ' 35 and Hendohi2 = 65.
        If (koteihiRuikei + hendohiRuikei + eigyoGai) <> 0 Then
            '固定比率(%) = 【(計算書の「経費から控除した科目」から取得する当期の金額+計算書の「営業外」の当期の金額)*100]/(上記データ取得欄、１３.の「経費から控除した科目」の累計の金額+計算書の「経費として控除しなかった科目】の当期の金額+計算書の「営業外」の当期の金額)の5行目の合計）
            rowKeieiSonnekiBunkitenMeisai.Koteihi2 = Math.RoundDown(((koteihiRuikei + eigyoGai) * 100) / (koteihiRuikei + hendohiRuikei + eigyoGai), 0)
            '変動比率(%) = 計算書の「経費として控除しなかった科目」から取得する当期の金額*100/(上記データ取得欄、１３.の「経費から控除した科目」の累計の金額+計算書の「経費として控除しなかった科目」の当期の金額+計算書の「営業外」の当期の金額)の5行目の合計）
            rowKeieiSonnekiBunkitenMeisai.Hendohi2 = Math.RoundDown((hendohiRuikei * 100) / (koteihiRuikei + hendohiRuikei + eigyoGai), 0)
        End If

        If Me.tokiJunUriage.C_ZaiGokeiKamokuZandaka.Count <> 0 Then
            ' These ratios are taken against sales instead of total cost. With sales of
            ' 12,000,000, Koteihi3 = 3,500,000*100/12,000,000 = 29.16, rounded down to 29, and
            ' Hendohi3 = 54.
            If NullReplace.NDec(CType(Me.tokiJunUriage.C_ZaiGokeiKamokuZandaka(0), DataRow)("Zandaka" & shoriTsuki.ToString & kessanAriNashi)) <> 0 Then
                rowKeieiSonnekiBunkitenMeisai.Koteihi3 = Math.RoundDown(((koteihiRuikei + eigyoGai) * 100) / NullReplace.NDec(CType(Me.tokiJunUriage.C_ZaiGokeiKamokuZandaka(0), DataRow)("Zandaka" & shoriTsuki.ToString & kessanAriNashi)), 0)
                rowKeieiSonnekiBunkitenMeisai.Hendohi3 = Math.RoundDown((hendohiRuikei * 100) / NullReplace.NDec(CType(Me.tokiJunUriage.C_ZaiGokeiKamokuZandaka(0), DataRow)("Zandaka" & shoriTsuki.ToString & kessanAriNashi)), 0)
            End If

            If NullReplace.NDec(CType(Me.tokiJunUriage.C_ZaiGokeiKamokuZandaka(0), DataRow)("Zandaka" & shoriTsuki.ToString & kessanAriNashi)) <> 0 Then
                Me.riekiRitsu = (NullReplace.NDec(CType(Me.tokiJunUriage.C_ZaiGokeiKamokuZandaka(0), DataRow)("Zandaka" & shoriTsuki.ToString & kessanAriNashi)) - hendohiRuikei) * 100 / NullReplace.NDec(CType(Me.tokiJunUriage.C_ZaiGokeiKamokuZandaka(0), DataRow)("Zandaka" & shoriTsuki.ToString & kessanAriNashi))
            Else
                Me.riekiRitsu = 0
            End If
            rowKeieiSonnekiBunkitenMeisai.Riekiritsu = Math.RoundDown(Me.riekiRitsu, 0)
        End If

        '標準長計売上(千円)の計算式がない。
        Dim uriage As Decimal = 0
        ' The test is true only when the rounded Riekiritsu on the row is nonzero. The division
        ' itself uses the unrounded field. Example: 3,500,000/0.45833 = 7,636,364, so Bunkiten =
        ' 7636. When the test fails, Bunkiten stays unset and uriage stays 0.
        If ((rowKeieiSonnekiBunkitenMeisai.Riekiritsu / 100) / 1000) <> 0 Then
            '分岐点(百万円)
            rowKeieiSonnekiBunkitenMeisai.Bunkiten = Math.RoundDown(((koteihiRuikei + eigyoGai) / (Me.riekiRitsu / 100)) / 1000, 0)
            '利益率を考慮した売上高(千円)
            uriage = (koteihiRuikei + eigyoGai) / (Me.riekiRitsu / 100)
        End If

        If Me.tokiJunUriage.C_ZaiGokeiKamokuZandaka.Count <> 0 Then
            ' Safety margin against sales, cut to two decimals. Example: (12,000,000 -
            ' 7,636,364)*100/12,000,000 gives 36.36. When uriage stayed 0 the result is 100.
            If NullReplace.NDec(CType(Me.tokiJunUriage.C_ZaiGokeiKamokuZandaka(0), DataRow)("Zandaka" & shoriTsuki.ToString & kessanAriNashi)) <> 0 Then
                '安全率(%) = (標準長計売上_千円を表す数値-利益率を考慮した売上_千円)*(1/標準長計売上_千円を表す数値)
                rowKeieiSonnekiBunkitenMeisai.Anzenritsu = Math.RoundDownAfterPoint(((NullReplace.NDec(CType(Me.tokiJunUriage.C_ZaiGokeiKamokuZandaka(0), DataRow)("Zandaka" & shoriTsuki.ToString & kessanAriNashi)) - uriage) * 100) / NullReplace.NDec(CType(Me.tokiJunUriage.C_ZaiGokeiKamokuZandaka(0), DataRow)("Zandaka" & shoriTsuki.ToString & kessanAriNashi)), 2)
            End If
        End If

        ' The row is added only after every column has been set.
        sonekiBunkitenMeisai.C_ZaiKeieiSonnekiBunkitenMeisai.AddC_ZaiKeieiSonnekiBunkitenMeisaiRow(rowKeieiSonnekiBunkitenMeisai)
        dateUtility = Nothing
    End Sub

    ''' <summary>
    ''' 経営必要売上明細
    ''' </summary>
    Private Sub SetKeieiHitsuyoUriageMeisai(ByVal hitsuyoUriageMeisai As CZaiKeieiHitsuyoUriageMeisaiData, _
                                            ByVal rowBasicinfo As ZaiBasicInfoData.M_ZaiBasicInfoRow, _
                                            ByVal koteihiRuikei As Decimal, _
                                            ByVal eigyoGai As Decimal, _
                                            ByVal tsukisuData As CZaiTsukisuData, _
                                            ByVal shoriTsuki As Integer)

        Dim rowHitsuyoUriageMeisai As CZaiKeieiHitsuyoUriageMeisaiData.C_ZaiKeieiHitsuyoUriageMeisaiRow = _
            hitsuyoUriageMeisai.C_ZaiKeieiHitsuyoUriageMeisai.NewC_ZaiKeieiHitsuyoUriageMeisaiRow

        rowHitsuyoUriageMeisai.NKibouRieki = rowBasicinfo.NKiboKeijoRiekiGaku

        If rowBasicinfo.NenkanYosoKoteihiGaku = 0 Then
            ' The fixed cost to date is scaled to 12 months. Month 13 is the closing period and is
            ' divided by 12, not 13. Example: 3,500,000 at month 6 gives 7,000,000, and at month
            ' 13 it stays 3,500,000.
            If shoriTsuki = 13 Then
                rowHitsuyoUriageMeisai.YosoKoteihi = ((koteihiRuikei + eigyoGai) * 12) / (shoriTsuki - 1)
            Else
                rowHitsuyoUriageMeisai.YosoKoteihi = ((koteihiRuikei + eigyoGai) * 12) / shoriTsuki
            End If
        Else
            rowHitsuyoUriageMeisai.NYosoKoteihi = rowBasicinfo.NNenkanYosoKoteihiGaku
        End If

        ' A zero YosoLimitRiekiRitsu falls back to the riekiRitsu field set by
        ' SetKeieiSonekiBunkitenMeisai, e.g. 45.833 becomes 45.83.
        If rowBasicinfo.YosoLimitRiekiRitsu = 0 Then
            rowHitsuyoUriageMeisai.NYosoRiekiritsu = Math.RoundDownAfterPoint(riekiRitsu, 2)
        Else
            rowHitsuyoUriageMeisai.NYosoRiekiritsu = Math.RoundDownAfterPoint(rowBasicinfo.YosoLimitRiekiRitsu, 2)
        End If

        ' Required sales = (desired profit + expected fixed cost) / rate * 100. Example:
        ' (1,000,000 + 7,000,000)/40*100 = 20,000,000.
        If rowHitsuyoUriageMeisai.YosoRiekiritsu <> 0 Then
            rowHitsuyoUriageMeisai.HitsuyoUriage = ((rowBasicinfo.KiboKeijoRiekiGaku + rowHitsuyoUriageMeisai.YosoKoteihi) / rowHitsuyoUriageMeisai.YosoRiekiritsu) * 100
        End If

        Dim dateUtility As New DateUtil
        Dim yukoKikan As CZaiTsukisuData.C_ZaiTsukisuRow()
        Dim era As JapaneseEra

        ' This loop needs a KiKbn = 1 row in tsukisuData for each month 1 to 12, because element
        ' (0) is read without a length check. Columns for each month are addressed by name through
        ' DataRow.
        For tsukisu As Integer = 1 To 12
            '会計期間の年度の取得
            '期間（有効な期間）
            yukoKikan = CType(tsukisuData.C_ZaiTsukisu.Select(String.Format("Kikbn = 1 AND Tsukisu = {0}", tsukisu.ToString)), CZaiTsukisuData.C_ZaiTsukisuRow())
            ' For an invalid month the era is blank and the year, month and amount are zero, so
            ' the report shows an empty slot.
            If Not yukoKikan(0).YukoKbn Then
                CType(rowHitsuyoUriageMeisai, DataRow).Item("RiekiUriageEra" & tsukisu.ToString) = String.Empty
                CType(rowHitsuyoUriageMeisai, DataRow).Item("RiekiUriageNen" & tsukisu.ToString) = Decimal.Zero
                CType(rowHitsuyoUriageMeisai, DataRow).Item("RiekiUriageTsuki" & tsukisu.ToString) = Decimal.Zero
                CType(rowHitsuyoUriageMeisai, DataRow).Item("RiekiUriageKingaku" & tsukisu.ToString) = Decimal.Zero
            Else
                era = dateUtility.ToJapaneseEra(yukoKikan(0).KikanTo)
                CType(rowHitsuyoUriageMeisai, DataRow).Item("RiekiUriageEra" & tsukisu.ToString) = era.Era
                CType(rowHitsuyoUriageMeisai, DataRow).Item("RiekiUriageNen" & tsukisu.ToString) = era.Year
                CType(rowHitsuyoUriageMeisai, DataRow).Item("RiekiUriageTsuki" & tsukisu.ToString) = era.Month

                If tsukisu <> 12 Then
                    ' Months up to the processing month use this period's actual occurrence amount
                    ' for that month.
                    If tsukisu <= shoriTsuki Then
                        If Me.tokiJunUriage.C_ZaiGokeiKamokuZandaka.Count <> 0 Then
                            '同じ月の発生額
                            CType(rowHitsuyoUriageMeisai, DataRow).Item("RiekiUriageKingaku" & tsukisu.ToString) = CType(Me.tokiJunUriage.C_ZaiGokeiKamokuZandaka(0), DataRow)("HasseiGaku" & tsukisu.ToString & kessanAriNashi)
                        End If
                    Else
                        ' A later month prorates last period's amount for the same month. It is
                        ' scaled by (required sales - this period's balance at shoriTsuki) / (last
                        ' period's month-13 balance - last period's balance at shoriTsuki), and a
                        ' zero divisor skips the month. Example: (20,000,000 -
                        ' 9,000,000)/(18,000,000 - 8,000,000) = 1.1, so 1,500,000 becomes
                        ' 1,650,000.
                        If Me.tokiJunUriage.C_ZaiGokeiKamokuZandaka.Count <> 0 AndAlso Me.zenkiJunUriage.C_ZaiGokeiKamokuZandaka.Count <> 0 AndAlso _
                           (NullReplace.NDec(CType(Me.zenkiJunUriage.C_ZaiGokeiKamokuZandaka(0), DataRow)("Zandaka13" & kessanAriNashi)) - NullReplace.NDec(CType(Me.zenkiJunUriage.C_ZaiGokeiKamokuZandaka(0), DataRow)("Zandaka" & shoriTsuki.ToString & kessanAriNashi))) <> 0 Then
                            '発生額の月別の按分額
                            '発生額×（必要売上高-処理月残高）÷（前期適用１３ｶ月残高-処理月残高）
                            CType(rowHitsuyoUriageMeisai, DataRow).Item("RiekiUriageKingaku" & tsukisu.ToString) = (NullReplace.NDec(CType(Me.zenkiJunUriage.C_ZaiGokeiKamokuZandaka(0), DataRow)("HasseiGaku" & tsukisu.ToString & kessanAriNashi)) * (rowHitsuyoUriageMeisai.HitsuyoUriage - NullReplace.NDec(CType(Me.tokiJunUriage.C_ZaiGokeiKamokuZandaka(0), DataRow)("Zandaka" & shoriTsuki.ToString & kessanAriNashi)))) / (NullReplace.NDec(CType(Me.zenkiJunUriage.C_ZaiGokeiKamokuZandaka(0), DataRow)("Zandaka13" & kessanAriNashi)) - NullReplace.NDec(CType(Me.zenkiJunUriage.C_ZaiGokeiKamokuZandaka(0), DataRow)("Zandaka" & shoriTsuki.ToString & kessanAriNashi)))
                            ' A negative result occurs when this period's balance already exceeds
                            ' required sales, and it is clamped to zero.
                            If NullReplace.NDec(CType(rowHitsuyoUriageMeisai, DataRow).Item("RiekiUriageKingaku" & tsukisu.ToString)) < 0 Then
                                CType(rowHitsuyoUriageMeisai, DataRow).Item("RiekiUriageKingaku" & tsukisu.ToString) = 0
                            End If
                        End If
                    End If
                Else
                    '12ヶ月目
                    If Me.tokiJunUriage.C_ZaiGokeiKamokuZandaka.Count <> 0 Then
                        ' Before month 12, slot 12 uses last period's month-12 and month-13
                        ' occurrences, both scaled by the same ratio as the other later months and
                        ' clamped at zero.
                        If shoriTsuki < 12 Then
                            If Me.zenkiJunUriage.C_ZaiGokeiKamokuZandaka.Count <> 0 AndAlso _
                                (NullReplace.NDec(CType(Me.zenkiJunUriage.C_ZaiGokeiKamokuZandaka(0), DataRow)("Zandaka13" & kessanAriNashi)) - NullReplace.NDec(CType(Me.zenkiJunUriage.C_ZaiGokeiKamokuZandaka(0), DataRow)("Zandaka" & shoriTsuki.ToString & kessanAriNashi))) <> 0 Then
                                rowHitsuyoUriageMeisai.RiekiUriageKingaku12 = ((NullReplace.NDec(CType(Me.zenkiJunUriage.C_ZaiGokeiKamokuZandaka(0), DataRow)("HasseiGaku12" & kessanAriNashi)) * (rowHitsuyoUriageMeisai.HitsuyoUriage - NullReplace.NDec(CType(Me.tokiJunUriage.C_ZaiGokeiKamokuZandaka(0), DataRow)("Zandaka" & shoriTsuki.ToString & kessanAriNashi)))) / (NullReplace.NDec(CType(Me.zenkiJunUriage.C_ZaiGokeiKamokuZandaka(0), DataRow)("Zandaka13" & kessanAriNashi)) - NullReplace.NDec(CType(Me.zenkiJunUriage.C_ZaiGokeiKamokuZandaka(0), DataRow)("Zandaka" & shoriTsuki.ToString & kessanAriNashi)))) _
                                    + ((NullReplace.NDec(CType(Me.zenkiJunUriage.C_ZaiGokeiKamokuZandaka(0), DataRow)("HasseiGaku13" & kessanAriNashi)) * (rowHitsuyoUriageMeisai.HitsuyoUriage - NullReplace.NDec(CType(Me.tokiJunUriage.C_ZaiGokeiKamokuZandaka(0), DataRow)("Zandaka" & shoriTsuki.ToString & kessanAriNashi)))) / (NullReplace.NDec(CType(Me.zenkiJunUriage.C_ZaiGokeiKamokuZandaka(0), DataRow)("Zandaka13" & kessanAriNashi)) - NullReplace.NDec(CType(Me.zenkiJunUriage.C_ZaiGokeiKamokuZandaka(0), DataRow)("Zandaka" & shoriTsuki.ToString & kessanAriNashi))))
                                If NullReplace.NDec(rowHitsuyoUriageMeisai.RiekiUriageKingaku12) < 0 Then
                                    rowHitsuyoUriageMeisai.RiekiUriageKingaku12 = 0
                                End If
                            End If
                        ElseIf shoriTsuki = 12 Then
                            '処理月が１２月の場合
                            '１２月の発生額
                            rowHitsuyoUriageMeisai.RiekiUriageKingaku12 = NullReplace.NDec(CType(Me.tokiJunUriage.C_ZaiGokeiKamokuZandaka(0), DataRow)("HasseiGaku12" & kessanAriNashi))
                        ElseIf shoriTsuki = 13 Then
                            '処理月が１３月（決算）の場合
                            '１２月の発生額、１３月の発生額を足したもの
                            rowHitsuyoUriageMeisai.RiekiUriageKingaku12 = NullReplace.NDec(CType(Me.tokiJunUriage.C_ZaiGokeiKamokuZandaka(0), DataRow)("HasseiGaku12" & kessanAriNashi)) + NullReplace.NDec(CType(Me.tokiJunUriage.C_ZaiGokeiKamokuZandaka(0), DataRow)("HasseiGaku13" & kessanAriNashi))
                        End If
                    End If
                End If
            End If
        Next
        dateUtility = Nothing

        ' Projected profit scales last period's month-13 balance by this period's growth to date,
        ' applies the rate and subtracts fixed cost. Example: 18,000,000*9,000,000/8,000,000 =
        ' 20,250,000, times 0.40 is 8,100,000, minus 7,000,000 leaves 1,100,000.
        If Me.tokiJunUriage.C_ZaiGokeiKamokuZandaka.Count <> 0 AndAlso Me.zenkiJunUriage.C_ZaiGokeiKamokuZandaka.Count <> 0 AndAlso _
            NullReplace.NDec(CType(Me.zenkiJunUriage.C_ZaiGokeiKamokuZandaka(0), DataRow)("Zandaka" & shoriTsuki.ToString & kessanAriNashi)) <> 0 Then
            rowHitsuyoUriageMeisai.RiekiMikomi = ((((NullReplace.NDec(CType(Me.zenkiJunUriage.C_ZaiGokeiKamokuZandaka(0), DataRow)("Zandaka13" & kessanAriNashi)) * NullReplace.NDec(CType(Me.tokiJunUriage.C_ZaiGokeiKamokuZandaka(0), DataRow)("Zandaka" & shoriTsuki.ToString & kessanAriNashi))) / NullReplace.NDec(CType(Me.zenkiJunUriage.C_ZaiGokeiKamokuZandaka(0), DataRow)("Zandaka" & shoriTsuki.ToString & kessanAriNashi))) * (rowHitsuyoUriageMeisai.YosoRiekiritsu / 100)) - rowHitsuyoUriageMeisai.YosoKoteihi)
        End If

        ' Sagaku is the gap between projected and desired profit, e.g. 1,100,000 - 1,000,000 =
        ' 100,000 before the thousands conversion.
        rowHitsuyoUriageMeisai.Sagaku = rowHitsuyoUriageMeisai.RiekiMikomi - rowHitsuyoUriageMeisai.KibouRieki

        ' The conversion below edits row index 0, so the table must be empty on entry for it to
        ' reach the row just added.
        hitsuyoUriageMeisai.C_ZaiKeieiHitsuyoUriageMeisai.AddC_ZaiKeieiHitsuyoUriageMeisaiRow(rowHitsuyoUriageMeisai)

        '//千円単位に変換
        hitsuyoUriageMeisai.C_ZaiKeieiHitsuyoUriageMeisai(0).KibouRieki = Math.RoundDown(hitsuyoUriageMeisai.C_ZaiKeieiHitsuyoUriageMeisai(0).KibouRieki / 1000, 0)
        ' All amounts are computed in full units first and divided by 1000 only here. This keeps
        ' the prorating and projection free of early rounding.
        hitsuyoUriageMeisai.C_ZaiKeieiHitsuyoUriageMeisai(0).YosoKoteihi = Math.RoundDown(hitsuyoUriageMeisai.C_ZaiKeieiHitsuyoUriageMeisai(0).YosoKoteihi / 1000, 0)
        hitsuyoUriageMeisai.C_ZaiKeieiHitsuyoUriageMeisai(0).HitsuyoUriage = Math.RoundDown(hitsuyoUriageMeisai.C_ZaiKeieiHitsuyoUriageMeisai(0).HitsuyoUriage / 1000, 0)
        For tsukisu As Integer = 1 To 12
            ' Each monthly amount from slot 1 to 12 is converted the same way, including the zero
            ' slots of invalid months.
            CType(hitsuyoUriageMeisai.C_ZaiKeieiHitsuyoUriageMeisai(0), DataRow).Item("RiekiUriageKingaku" & tsukisu.ToString) = Math.RoundDown(NullReplace.NDec(CType(hitsuyoUriageMeisai.C_ZaiKeieiHitsuyoUriageMeisai(0), DataRow).Item("RiekiUriageKingaku" & tsukisu.ToString)) / 1000, 0)
        Next
        hitsuyoUriageMeisai.C_ZaiKeieiHitsuyoUriageMeisai(0).RiekiMikomi = Math.RoundDown(hitsuyoUriageMeisai.C_ZaiKeieiHitsuyoUriageMeisai(0).RiekiMikomi / 1000, 0)
        ' Sagaku is converted on its own instead of being recomputed from the converted figures,
        ' so it can differ by one from RiekiMikomi minus KibouRieki in thousands.
        hitsuyoUriageMeisai.C_ZaiKeieiHitsuyoUriageMeisai(0).Sagaku = Math.RoundDown(hitsuyoUriageMeisai.C_ZaiKeieiHitsuyoUriageMeisai(0).Sagaku / 1000, 0)
    End Sub
#End Region

End Class
