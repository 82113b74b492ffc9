' Fills row 0 of the consumption-tax result grid for one return under the general method. For each
' rate code in zeiritsuKbnList it totals voucher amounts with SumTotalShohizeiDenpyoKingaku, by
' column (A, B, C or F) and tax-category code. It converts those totals with the per-rate factors
' zeiritsuCalc1 to zeiritsuCalc4 and adds them into calcKekkaList. After the loop it reads figures
' from the return and schedule 2-2 rows. It then patches a copy of the schedule 1 dataset and runs
' ReCalcH27Y10MFhyo1Ippan on it to get the refund-related tax and the local tax. The taxable sales
' ratio in column 19 is worked out late on purpose: it decides whether the
' specified-taxable-purchase amounts gathered in the rate "3" pass go into columns 3 to 5, and
' column 6 is summed only after that.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports Jalnorex.Ixvorio.Zai.Sh.DataAccess

Partial Public Class ZaiShKeisanHohoBetsuOutputCreateLogic
    Inherits BusinessLogicBase
#Region "定数"
    ' 列
    ' 課税区分
#End Region

#Region "メンバ変数"

    ' Y30.10.01消費税計算区分専用
#End Region

#Region "計算メソッド"
    ''' <summary>
    ''' 付表２、申告書データ有無判断後計算(平成27年10月改正版)
    ''' </summary>
    ''' <param name="calcKekkaList">消費税計算結果格納ディクショナリ</param>
    ''' <returns>消費税計算結果格納ディクショナリ(計算後)</returns>
    Private Function CalcH27Y10MYoshikiHonsokuZengaku(ByVal calcKekkaList As Decimal(,)) As Decimal(,)
        ' リスト用連番
        Dim rowNo As Integer = 0
        ' 申告書データテーブル
        Dim shinkokushoRow As DataRow = shohizeiCalcInfoData.ShzV272ShinkokushoIppanDs.Tables(TableNameV272ShinkokushoIppan).Rows(0)
        ' 付表２(二)データテーブル
        Dim fhyo22Row As DataRow = shohizeiCalcInfoData.ShzV272Fhyo22Ds.Tables(TableNameV272Fhyo22Ippan).Rows(0)
        ' 申告書第一号の二付表１データテーブルコピー
        Dim fhyo1Ds As DataSet = shohizeiCalcInfoData.ShzV272Fhyo1Ds.Copy()
        ' 付表１テーブル名
        Dim fhyo1Table As String = TableNameV272Fhyo1Ippan

        ' 特定課税仕入れに係る課税売上（税率区分3のみ）
        Dim tmpZeikomi As Decimal
        ' tmpZeikomi minus this value is the net specified taxable purchase amount from column F.
        ' It is set only in the rate "3" pass and is used only after the loop, where it is added
        ' to column 3 when the ratio is below 95.
        Dim tmpZeinuki As Decimal
        ' 電気通信利用役務の提供に係る課税売上（税率区分3のみ）
        Dim tmpSonotaKingaku As Decimal
        ' tmpSonotaKingaku, this value and tmpIkanhen3 are the A, B and C totals of the rate "3"
        ' telecom-service category. Unlike the specified purchases, they are added to column 3 in
        ' every pass, whatever the ratio.
        Dim tmpZeigaku As Decimal
        Dim tmpIkanhen3 As Decimal
        ' 特定課税仕入れ・電気通信利用役務の提供に係る非課税売上（税率区分3のみ）
        Dim tmpIkanpu As Decimal
        ' tmpIkanpu minus this value is held back for the ratio check and then goes to column 4.
        ' tmpHaibunpu, tmpIkanpu2 and tmpFusetsufukapu2 are the A, B and C telecom totals, and
        ' they are added to column 4 inside the loop.
        Dim tmpFusetsufukapu As Decimal
        Dim tmpHaibunpu As Decimal
        Dim tmpIkanpu2 As Decimal
        Dim tmpFusetsufukapu2 As Decimal
        ' 特定課税仕入れ・電気通信利用役務の提供に係る課非売上（税率区分3のみ）
        Dim tmpIkanhen As Decimal
        ' tmpIkanhen minus this value is the common-use amount added to column 5 after the ratio
        ' check. The three tmpKyotsuDenki totals that follow are added to column 5 inside the
        ' loop.
        Dim tmpIkanhenHenkan As Decimal
        Dim tmpKyotsuDenkiZeikomi As Decimal
        Dim tmpKyotsuDenkiZeinuki As Decimal
        Dim tmpKyotsuDenkiZeigaku As Decimal

        ' 課税売上（6種）
        Dim tmp1 As Decimal
        Dim tmp2 As Decimal
        Dim tmp3 As Decimal
        ' 課税資産の譲渡等対価の返還等
        Dim taikaHenkanGaku As Decimal
        ' 輸出売上・非課税売上
        Dim tshuZeikomiSZ As Decimal
        ' Each tshu pair is a sales total and its returns total, both from column F. Only the
        ' difference goes into columns 16, 17 and 18, so returns lower the figures that feed the
        ' sales ratio.
        Dim tshuTdZeikomiSZ As Decimal
        Dim tshuZeikomiSH As Decimal
        Dim tshuTdZeikomiSH As Decimal
        Dim tshuZeikomiKT As Decimal
        Dim tshuTdZeikomiKT As Decimal
        ' 有価証券等
        Dim tmp7 As Decimal
        ' 課税仕入れ等に係る課税売上
        Dim tmpFusetsufukahen As Decimal
        Dim tmpFusetsufukahen2 As Decimal
        Dim tmpFusetsufukahen3 As Decimal
        ' 対価の返還等
        Dim tmpHaibunhen As Decimal
        Dim tmpHaibunhen2 As Decimal
        Dim tmpHaibunhen3 As Decimal
        ' 課税貨物に係る課税売上
        Dim kamotsuKazeiZeikomi As Decimal
        ' For imported cargo, the A total is multiplied by 100, divided by zeiritsuCalc2(i) and
        ' truncated to whole yen. The B total is then added unchanged into column 3, 4 or 5.
        Dim kamotsuKazeiZeinuki As Decimal
        Dim kamotsuKazeiZeigaku As Decimal
        ' 課税仕入れ等に係る非課売上
        Dim hikazeiShiireZeikomi As Decimal
        ' For each purchase group, the A, B and C totals of the return codes are subtracted from
        ' those of the purchase codes. The net result is added to the group's column.
        Dim hikazeiShiireZeinuki As Decimal
        Dim hikazeiShiireZeigaku As Decimal
        Dim hikazeiHenkanZeikomi As Decimal
        Dim hikazeiHenkanZeinuki As Decimal
        Dim hikazeiHenkanZeigaku As Decimal
        ' 課税貨物に係る非課売上
        Dim kamotsuHikazeiZeikomi As Decimal
        Dim kamotsuHikazeiZeinuki As Decimal
        ' 課税仕入れ等に係る課非売上
        Dim kyotsuShiireZeikomi As Decimal
        Dim kyotsuShiireZeinuki As Decimal
        Dim kyotsuShiireZeigaku As Decimal
        Dim kyotsuHenkanZeikomi As Decimal
        Dim kyotsuHenkanZeinuki As Decimal
        Dim kyotsuHenkanZeigaku As Decimal
        ' 課税貨物に係る課非売上
        Dim kamotsuKyotsuZeikomi As Decimal
        Dim kamotsuKyotsuZeinuki As Decimal
        Dim kamotsuKyotsuZeigaku As Decimal
        ' 貸倒れ
        Dim kashiDaoreZeikomi As Decimal
        ' The bad-debt A+B+C total is added as is to column 8. It is also multiplied by
        ' zeiritsuCalc1(i) / zeiritsuCalc2(i), truncated to yen, and added to column 11.
        Dim kashiDaoreZeinuki As Decimal
        Dim kashiDaoreZeigaku As Decimal
        ' 棚卸資産の調整額
        Dim tanaoroshiKazeiZeikomi As Decimal
        ' Inventory adjustment totals are added to columns 3, 4 and 5 (taxable, non-taxable and
        ' common) as they are, with no rate conversion.
        Dim tanaoroshiKazeiZeinuki As Decimal
        Dim tanaoroshiKazeiZeigaku As Decimal
        Dim tanaoroshiHikazeiZeikomi As Decimal
        Dim tanaoroshiHikazeiZeinuki As Decimal
        Dim tanaoroshiHikazeiZeigaku As Decimal
        Dim tanaoroshiKazeiHikazeiZeikomi As Decimal
        Dim tanaoroshiKazeiHikazeiZeinuki As Decimal
        Dim tanaoroshiKazeiHikazeiZeigaku As Decimal

        ' Each pass handles one rate code and adds into row rowNo, which stays 0, so every rate
        ' builds up in the same row on top of what the caller stored. zeiritsuKbnList(i) and
        ' zeiritsuCalc1 to zeiritsuCalc4 at the same i are read together, so the arrays must line
        ' up.
        For i As Integer = 0 To zeiritsuKbnList.Length - 1
            ' 課税売上（6種）
            tmp1 = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiUriage6Shu, zeiritsuKbnList(i))
            ' Column 0 depends on ShohizeiCalcMethodKbn. For "0" or "1", tmp1 is scaled by 100 /
            ' zeiritsuCalc2(i) and truncated to yen, tmp2 is added, and the sum is cut to whole
            ' thousands. For example, 999,999.6 truncates to 999,999, plus tmp2 of 2,500 gives
            ' 1,002,499, stored as 1,002,000. For "2" or "3", tmp1+tmp2+tmp3 are scaled together
            ' and cut to thousands. Any other code adds nothing to columns 0 and 1.
            tmp2 = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnKazeiUriage6Shu, zeiritsuKbnList(i))
            ' Column 1 under "0" or "1" uses the thousands-cut scaled tmp1 times zeiritsuCalc4(i),
            ' plus tmp3 times zeiritsuCalc3(i), each truncated to yen. Under "2" or "3" it takes
            ' the thousands-cut scaled A+B+C total, multiplies it by zeiritsuCalc1(i) / 100, and
            ' truncates to yen.
            tmp3 = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiUriage6Shu, zeiritsuKbnList(i))

            ' 課税資産の譲渡等対価の返還等
            taikaHenkanGaku = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnTaikaHenkan6Shu, zeiritsuKbnList(i)) + _
                SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnTaikaHenkan6Shu, zeiritsuKbnList(i)) + _
                SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnTaikaHenkan6Shu, zeiritsuKbnList(i))

            ' 輸出売上
            tshuZeikomiSZ = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnYushutsuUriage, zeiritsuKbnList(i))
            ' 対価の返還
            tshuTdZeikomiSZ = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnTaikaHenkanYushutsuUriage, zeiritsuKbnList(i))

            ' 輸出売上（非課税資産の輸出）
            tshuZeikomiSH = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnYushutsuUriageHikazeiShisan, zeiritsuKbnList(i))
            ' 対価の返還
            tshuTdZeikomiSH = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnTaikaHenkanHikazeiYushutsu, zeiritsuKbnList(i))

            ' 非課税売上
            tshuZeikomiKT = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnHikazeiUriage, zeiritsuKbnList(i))
            ' 対価の返還
            tshuTdZeikomiKT = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnTaikaHenkanHikazeiUriage, zeiritsuKbnList(i))

            ' 有価証券等
            tmp7 = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnYukashokenJoto, zeiritsuKbnList(i))

            ' 課税仕入れ等に係る課税売上
            tmpFusetsufukahen = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiShiireKazeiUriageShiire, zeiritsuKbnList(i))
            ' Column 3 adds, in this order: purchases minus returns over A, B and C; the rate "3"
            ' telecom totals; the scaled cargo A total plus cargo B; and the inventory A, B and C
            ' totals.
            tmpFusetsufukahen2 = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnKazeiShiireKazeiUriageShiire, zeiritsuKbnList(i))
            tmpFusetsufukahen3 = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiShiireKazeiUriageShiire, zeiritsuKbnList(i))

            ' 対価の返還等を行ったことに係る課税資産の譲渡等
            tmpHaibunhen = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnTaikaHenkanKazeiUriageShiire, zeiritsuKbnList(i))
            ' These return totals are subtracted inside column 3's sum, so returns larger than
            ' purchases lower column 3 and can make it negative.
            tmpHaibunhen2 = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnTaikaHenkanKazeiUriageShiire, zeiritsuKbnList(i))
            tmpHaibunhen3 = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnTaikaHenkanKazeiUriageShiire, zeiritsuKbnList(i))

            ' 課税貨物に係る課税売上
            kamotsuKazeiZeikomi = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiKamotsuKazeiUriageShiire, zeiritsuKbnList(i))
            kamotsuKazeiZeinuki = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnKazeiKamotsuKazeiUriageShiire, zeiritsuKbnList(i))
            kamotsuKazeiZeigaku = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiKamotsuKazeiUriageShiire, zeiritsuKbnList(i))

            ' 課税仕入れ等に係る非課売上
            hikazeiShiireZeikomi = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiShiireHikazeiUriageShiire, zeiritsuKbnList(i))
            ' Every total outside the rate "3" block is reassigned in each pass, so nothing from
            ' one rate leaks into the next.
            hikazeiShiireZeinuki = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnKazeiShiireHikazeiUriageShiire, zeiritsuKbnList(i))
            hikazeiShiireZeigaku = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiShiireHikazeiUriageShiire, zeiritsuKbnList(i))
            hikazeiHenkanZeikomi = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnTaikaHenkanHikazeiUriageShiire, zeiritsuKbnList(i))
            hikazeiHenkanZeinuki = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnTaikaHenkanHikazeiUriageShiire, zeiritsuKbnList(i))
            hikazeiHenkanZeigaku = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnTaikaHenkanHikazeiUriageShiire, zeiritsuKbnList(i))

            ' 課税貨物に係る非課売上
            kamotsuHikazeiZeikomi = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiKamotsuHiKazeiUriageShiire, zeiritsuKbnList(i))
            kamotsuHikazeiZeinuki = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnKazeiKamotsuHiKazeiUriageShiire, zeiritsuKbnList(i))

            ' 課税仕入れ等に係る課非売上
            kyotsuShiireZeikomi = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiShiireKazeiHikazeiUriage, zeiritsuKbnList(i))
            kyotsuShiireZeinuki = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnKazeiShiireKazeiHikazeiUriage, zeiritsuKbnList(i))
            kyotsuShiireZeigaku = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiShiireKazeiHikazeiUriage, zeiritsuKbnList(i))
            kyotsuHenkanZeikomi = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnTaikaHenkanKazeiHikazeiUriage, zeiritsuKbnList(i))
            kyotsuHenkanZeinuki = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnTaikaHenkanKazeiHikazeiUriage, zeiritsuKbnList(i))
            kyotsuHenkanZeigaku = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnTaikaHenkanKazeiHikazeiUriage, zeiritsuKbnList(i))

            ' 課税貨物に係る課非売上
            kamotsuKyotsuZeikomi = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiKamotsuKazeiHikazeiUriage, zeiritsuKbnList(i))
            kamotsuKyotsuZeinuki = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnKazeiKamotsuKazeiHikazeiUriage, zeiritsuKbnList(i))
            kamotsuKyotsuZeigaku = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiKamotsuKazeiHikazeiUriage, zeiritsuKbnList(i))

            ' 貸倒れ
            kashiDaoreZeikomi = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiUriageKashiDaoreSonshitsu, zeiritsuKbnList(i))
            kashiDaoreZeinuki = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnKazeiUriageKashiDaoreSonshitsu, zeiritsuKbnList(i))
            kashiDaoreZeigaku = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiUriageKashiDaoreSonshitsu, zeiritsuKbnList(i))

            ' 棚卸資産の調整額
            tanaoroshiKazeiZeikomi = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnTanaoroshiKazei, zeiritsuKbnList(i))
            tanaoroshiKazeiZeinuki = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnTanaoroshiKazei, zeiritsuKbnList(i))
            tanaoroshiKazeiZeigaku = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnTanaoroshiKazei, zeiritsuKbnList(i))
            tanaoroshiHikazeiZeikomi = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnTanaoroshiHiKazei, zeiritsuKbnList(i))
            tanaoroshiHikazeiZeinuki = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnTanaoroshiHiKazei, zeiritsuKbnList(i))
            tanaoroshiHikazeiZeigaku = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnTanaoroshiHiKazei, zeiritsuKbnList(i))
            tanaoroshiKazeiHikazeiZeikomi = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnTanaoroshiKazeiHikazei, zeiritsuKbnList(i))
            tanaoroshiKazeiHikazeiZeinuki = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnTanaoroshiKazeiHikazei, zeiritsuKbnList(i))
            tanaoroshiKazeiHikazeiZeigaku = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnTanaoroshiKazeiHikazei, zeiritsuKbnList(i))

            ' 消費税率6.3%のとき、国外事業者からの役務の提供を、国内において行う、ソフトウェアの提供型の電気通信利用役務の提供に係る課税売上
            If "3".Equals(zeiritsuKbnList(i)) Then
                ' Only the rate "3" pass fetches these totals. The variables are declared outside
                ' the loop, so they stay zero in passes before that entry and keep the rate "3"
                ' totals in passes after it.
                tmpZeikomi = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnKazeiUriageTokuteiKazeiShiire, "3")
                tmpZeinuki = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnKazeiUriageTokuteiKazeiShiireHenkan, "3")
                tmpSonotaKingaku = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiUriageDenkiTsushinEkimu, "3")
                tmpZeigaku = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnKazeiUriageDenkiTsushinEkimu, "3")
                tmpIkanhen3 = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiUriageDenkiTsushinEkimu, "3")

                ' 特定課税仕入れ・電気通信利用役務の提供に係る非課税売上
                tmpIkanpu = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnHiKazeiUriageTokuteiKazeiShiire, "3")
                ' Non-taxable counterparts of the specified-purchase and telecom totals. The F
                ' pair waits for the ratio check, and the A, B and C telecom totals are added to
                ' column 4 in the loop.
                tmpFusetsufukapu = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnHiKazeiUriageTokuteiKazeiShiireHenkan, "3")
                tmpHaibunpu = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnHiKazeiUriageDenkiTsushinEkimu, "3")
                tmpIkanpu2 = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnHiKazeiUriageDenkiTsushinEkimu, "3")
                tmpFusetsufukapu2 = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnHiKazeiUriageDenkiTsushinEkimu, "3")

                ' 特定課税仕入れ・電気通信利用役務の提供に係る課非売上
                tmpIkanhen = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnKazeiHikazeiKyotsuTokuteiKazeiShiire, "3")
                ' Common-use counterparts. tmpIkanhen and this value are applied after the ratio
                ' check, and the three telecom totals are added to column 5 in the loop.
                tmpIkanhenHenkan = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnKazeiHikazeiKyotsuTokuteiKazeiShiireHenkan, "3")
                tmpKyotsuDenkiZeikomi = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiHikazeiKyotsuDenkiTsushinEkimu, "3")
                tmpKyotsuDenkiZeinuki = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnKazeiHikazeiKyotsuDenkiTsushinEkimu, "3")
                tmpKyotsuDenkiZeigaku = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiHikazeiKyotsuDenkiTsushinEkimu, "3")
            End If

            ' 課税標準額
            If "0".Equals(basicInfoDs.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn) OrElse _
               "1".Equals(basicInfoDs.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn) Then
                ' 従来どおり
                calcKekkaList(rowNo, 0) = calcKekkaList(rowNo, 0) + _
                    (RoundDown(RoundDown(tmp1 * 100 / zeiritsuCalc2(i), 0) + tmp2, -3))
            ElseIf "2".Equals(basicInfoDs.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn) OrElse _
                   "3".Equals(basicInfoDs.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn) Then
                ' 新形式
                calcKekkaList(rowNo, 0) = calcKekkaList(rowNo, 0) + _
                    RoundDown((tmp1 + tmp2 + tmp3) * 100 / zeiritsuCalc2(i), -3)
            End If

            ' 消費税額
            If "0".Equals(basicInfoDs.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn) OrElse _
               "1".Equals(basicInfoDs.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn) Then
                ' 従来どおり
                calcKekkaList(rowNo, 1) = calcKekkaList(rowNo, 1) + _
                    ((RoundDown((RoundDown(tmp1 * 100 / zeiritsuCalc2(i), -3)) * zeiritsuCalc4(i), 0)) + _
                    (RoundDown(tmp3 * zeiritsuCalc3(i), 0)))
            ElseIf "2".Equals(basicInfoDs.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn) OrElse _
                   "3".Equals(basicInfoDs.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn) Then
                ' 新形式
                calcKekkaList(rowNo, 1) = calcKekkaList(rowNo, 1) + _
                    RoundDown( _
                        (RoundDown( _
                            (tmp1 + tmp2 + tmp3) * 100 / zeiritsuCalc2(i), -3) _
                            ) * zeiritsuCalc1(i) / 100, 0)
            End If

            ' 課税売上に係る課税仕入れ等
            calcKekkaList(rowNo, 3) = calcKekkaList(rowNo, 3) + _
            (((tmpFusetsufukahen + tmpFusetsufukahen2 + tmpFusetsufukahen3) - (tmpHaibunhen + tmpHaibunhen2 + tmpHaibunhen3)) _
            + tmpSonotaKingaku + tmpZeigaku + tmpIkanhen3 _
            + RoundDown(kamotsuKazeiZeikomi * 100 / zeiritsuCalc2(i), 0) + kamotsuKazeiZeinuki _
            + tanaoroshiKazeiZeikomi + tanaoroshiKazeiZeinuki + tanaoroshiKazeiZeigaku)

            ' 非課税売上に係る課税仕入れ等
            calcKekkaList(rowNo, 4) = calcKekkaList(rowNo, 4) + _
            (((hikazeiShiireZeikomi + hikazeiShiireZeinuki + hikazeiShiireZeigaku) - (hikazeiHenkanZeikomi + hikazeiHenkanZeinuki + hikazeiHenkanZeigaku)) _
            + tmpHaibunpu + tmpIkanpu2 + tmpFusetsufukapu2 _
            + RoundDown(kamotsuHikazeiZeikomi * 100 / zeiritsuCalc2(i), 0) + kamotsuHikazeiZeinuki _
            + tanaoroshiHikazeiZeikomi + tanaoroshiHikazeiZeinuki + tanaoroshiHikazeiZeigaku)

            ' 課税・非課税共通の課税仕入れ等
            calcKekkaList(rowNo, 5) = calcKekkaList(rowNo, 5) + _
            (((kyotsuShiireZeikomi + kyotsuShiireZeinuki + kyotsuShiireZeigaku) - (kyotsuHenkanZeikomi + kyotsuHenkanZeinuki + kyotsuHenkanZeigaku)) _
            + tmpKyotsuDenkiZeikomi + tmpKyotsuDenkiZeinuki + tmpKyotsuDenkiZeigaku _
            + RoundDown(kamotsuKyotsuZeikomi * 100 / zeiritsuCalc2(i), 0) + kamotsuKyotsuZeinuki _
            + tanaoroshiKazeiHikazeiZeikomi + tanaoroshiKazeiHikazeiZeinuki + tanaoroshiKazeiHikazeiZeigaku)

            ' 課税資産の譲渡等対価の返還等
            calcKekkaList(rowNo, 7) = calcKekkaList(rowNo, 7) + taikaHenkanGaku

            ' 貸倒れ
            calcKekkaList(rowNo, 8) = calcKekkaList(rowNo, 8) + (kashiDaoreZeikomi + kashiDaoreZeinuki + kashiDaoreZeigaku)

            ' 対価の返還等に係る税額
            calcKekkaList(rowNo, 10) = calcKekkaList(rowNo, 10) + _
                RoundDown(taikaHenkanGaku * zeiritsuCalc1(i) / zeiritsuCalc2(i), 0)

            ' 貸倒れに係る税額
            calcKekkaList(rowNo, 11) = calcKekkaList(rowNo, 11) + _
                RoundDown((kashiDaoreZeikomi + kashiDaoreZeinuki + kashiDaoreZeigaku) * zeiritsuCalc1(i) / zeiritsuCalc2(i), 0)

            ' 輸出売上（対価の返還等控除後）
            calcKekkaList(rowNo, 16) = calcKekkaList(rowNo, 16) + (tshuZeikomiSZ - tshuTdZeikomiSZ)
            ' 非課税資産の輸出等の対価の額
            calcKekkaList(rowNo, 17) = calcKekkaList(rowNo, 17) + (tshuZeikomiSH - tshuTdZeikomiSH)

            ' 非課税売上（有価証券等は5%）
            calcKekkaList(rowNo, 18) = calcKekkaList(rowNo, 18) + _
            ((tshuZeikomiKT - tshuTdZeikomiKT) _
        + RoundDown(tmp7 * 0.05D, 0))

        Next

        ' Column 2 starts as the return's IppanKingaku3. It is replaced further down if column 9
        ' turns out negative.
        calcKekkaList(rowNo, 2) = NDec(shinkokushoRow.Item("IppanKingaku3"))

        '中間納税額
        If "3".Equals(shinkokushoRow.Item("KoujoZeigakuCalc")) Then
            ' String.Equals(Object) matches only when KoujoZeigakuCalc holds the string "3". In
            ' that case column 9 comes straight from the return's IppanKingaku4.
            calcKekkaList(rowNo, 9) = NDec(shinkokushoRow.Item("IppanKingaku4"))
        Else
            ' In every other case, column 9 is the sum of schedule 2-2 items 9D, 12D and 13D.
            calcKekkaList(rowNo, 9) = NDec(fhyo22Row.Item("Fhyo2_2Kingaku9D"))
            calcKekkaList(rowNo, 9) += NDec(fhyo22Row.Item("Fhyo2_2Kingaku12D"))
            calcKekkaList(rowNo, 9) += NDec(fhyo22Row.Item("Fhyo2_2Kingaku13D"))
        End If

        ' 元テーブル更新
        fhyo1Ds.Tables(fhyo1Table).Rows(0).Item("Fhyo1Kingaku4A") = fhyo22Row.Item("Fhyo2_2Kingaku14A")
        ' Schedule 2-2 items 14A to 14C are written into items 4A to 4C of the copied schedule 1
        ' before it is recalculated, so that 10D and 16D reflect them. The shared dataset is left
        ' alone because DataSet.Copy made a separate copy.
        fhyo1Ds.Tables(fhyo1Table).Rows(0).Item("Fhyo1Kingaku4B") = fhyo22Row.Item("Fhyo2_2Kingaku14B")
        fhyo1Ds.Tables(fhyo1Table).Rows(0).Item("Fhyo1Kingaku4C") = fhyo22Row.Item("Fhyo2_2Kingaku14C")

        ' 再計算
        fhyo1Ds = ReCalcH27Y10MFhyo1Ippan(fhyo1Ds)

        ' 返還等対価／課税売上割合に対応する消費税額の合計額(返還等対価に係る税額)
        calcKekkaList(rowNo, 12) = NDec(fhyo1Ds.Tables(fhyo1Table).Rows(0).Item("Fhyo1Kingaku10D"))

        '＊金額の100未満を切り捨て(百円単位)
        calcKekkaList(rowNo, 12) = PlusKingaku100UnderRoundDown(calcKekkaList(rowNo, 12))

        If isTaxHonsoku.Contains("1") = False AndAlso _
           isTaxHonsoku.Contains("2") = False Then
            '* ローカル消費税額を求める処理
            If chihoShohizeiReCalc1.Length > 3 Then
                ' This runs when isTaxHonsoku contains neither "1" nor "2". Column 13 is column 12
                ' times chihoShohizeiReCalc1(3) / chihoShohizeiReCalc2(3), cut to hundreds. The
                ' length check protects index 3. If the array has three or fewer entries, column
                ' 13 keeps whatever the caller put there.
                calcKekkaList(rowNo, 13) = PlusKingaku100UnderRoundDown( _
                        calcKekkaList(rowNo, 12) * chihoShohizeiReCalc1(3) / chihoShohizeiReCalc2(3))
            End If
        Else
            ' When "1" or "2" is present, column 13 comes from item 16D of the recalculated
            ' schedule 1, read from the same recalculation as column 12.
            calcKekkaList(rowNo, 13) = NDec(fhyo1Ds.Tables(fhyo1Table).Rows(0).Item("Fhyo1Kingaku16D"))

            '＊金額の100未満を切り捨て(百円単位)
            calcKekkaList(rowNo, 13) = PlusKingaku100UnderRoundDown(calcKekkaList(rowNo, 13))
        End If

        ' 合計
        calcKekkaList(rowNo, 14) = calcKekkaList(rowNo, 12) + calcKekkaList(rowNo, 13)
        ' Column 14, set just above, is column 12 plus column 13. Column 15, the schedule 2-2 item
        ' 1D, becomes part of the ratio's numerator.
        calcKekkaList(rowNo, 15) = NDec(fhyo22Row.Item("Fhyo2_2Kingaku1D"))

        ' A is the numerator of the ratio: columns 15, 16 and 17. C, worked out below, adds the
        ' non-taxable column 18 to A.
        Dim A As Decimal = calcKekkaList(rowNo, 15) + calcKekkaList(rowNo, 16) + _
                                                    calcKekkaList(rowNo, 17)
        ' C stays unassigned, and so zero, when A is not positive, because the ratio is then fixed
        ' at 0.
        Dim C As Decimal

        ' A zero or negative numerator gives a ratio of 0. This also avoids dividing by a C of
        ' zero.
        If A <= 0 Then
            ' 課税売上割合（今回）
            calcKekkaList(rowNo, 19) = 0
        Else
            C = calcKekkaList(rowNo, 15) + calcKekkaList(rowNo, 16) + _
                                                    calcKekkaList(rowNo, 17) + calcKekkaList(rowNo, 18)

            ' 課税売上割合（今回）
            If 0 < A AndAlso C <= 0 Then
                ' C can fall to zero or below while A is positive only when column 18 is negative.
                ' For example, A = 500 and column 18 = -600 give C = -100, so the ratio is set to
                ' 100 instead of dividing.
                calcKekkaList(rowNo, 19) = 100
            Else

                ' The ratio is a percentage truncated to two decimals. For example, A = 949,000
                ' and C = 1,000,000 give 94.9, and A = 2 and C = 3 give 66.66.
                calcKekkaList(rowNo, 19) = RoundDown((A / C) * 100, 2)

                ' 100を超えている場合は100とする
                If 100 < calcKekkaList(rowNo, 19) Then
                    ' A negative column 18 smaller than A can push the quotient above 100. For
                    ' example, A = 1,000 and column 18 = -10 give 101.01, which is capped here.
                    calcKekkaList(rowNo, 19) = 100
                End If
            End If
        End If

        ' 課税売上割合が95%未満の場合、特定課税仕入れに係る金額を加算
        If calcKekkaList(rowNo, 19) < 95 Then
            ' A ratio of 94.99 adds the net specified-purchase amounts to columns 3, 4 and 5,
            ' while 95.00 does not. This must happen before column 6 is summed.
            calcKekkaList(rowNo, 3) = calcKekkaList(rowNo, 3) + (tmpZeikomi - tmpZeinuki)
            calcKekkaList(rowNo, 4) = calcKekkaList(rowNo, 4) + (tmpIkanpu - tmpFusetsufukapu)
            calcKekkaList(rowNo, 5) = calcKekkaList(rowNo, 5) + (tmpIkanhen - tmpIkanhenHenkan)
        End If

        ' マイナスの場合は、調整額へ移す
        If calcKekkaList(rowNo, 9) < 0 Then
            ' 控除税額調整額
            calcKekkaList(rowNo, 2) = calcKekkaList(rowNo, 9) * -1 + NDec(fhyo22Row.Item("Fhyo2_2Kingaku24D"))
            ' 中間納付還付税額
            calcKekkaList(rowNo, 9) = 0
        End If

        ' 控除対象仕入れ金額
        calcKekkaList(rowNo, 6) = calcKekkaList(rowNo, 3) + calcKekkaList(rowNo, 4) + calcKekkaList(rowNo, 5)

        ' Before returning, a negative column 9 is cleared to 0. Its absolute value plus schedule
        ' 2-2 item 24D replaces column 2. Column 6 is then columns 3 + 4 + 5, including any
        ' additions from the ratio check. The array returned is the same object the caller passed
        ' in, now changed in place.
        Return calcKekkaList

    End Function
#End Region

End Class
