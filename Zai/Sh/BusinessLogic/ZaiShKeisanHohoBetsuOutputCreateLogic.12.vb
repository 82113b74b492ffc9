' Builds the upper section of 付表2 in row 0 of the caller's Decimal(,) grid, which is changed in
' place and then returned. For each rate code in zeiritsuKbnListVR051,
' SumTotalShohizeiDenpyoKingaku is called once per column (A, B, C or F) and tax classification;
' the results go into purchase, bad-debt and export columns, and 34F/35F/36F totals build up
' across all codes. Each code's bad-debt tax is also stored in
' m_ZeigakuListKashidaoreSonshitsuR05October. After the loop, single rows of prepared datasets in
' shohizeiCalcInfoData fill the caller's rate-"3" dictionary, shihaiTotalKingaku and
' m_ZeigakuListHenkantoTaikaR05October, and ReCalcR05Y10MShohizei turns these into columns 12 to
' 14. The method ends by deriving the ratio in column 19 and moving a negative column 9 into
' column 2.
Option Strict On
Option Explicit On

Imports System.Data.SqlClient
Imports Common2.DataAccess
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Sh.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports System.Reflection.Emit


Partial Public Class ZaiShKeisanHohoBetsuOutputCreateLogic
    Inherits BusinessLogicBase

#Region "SH.金額計算 付表2"

    '***********************************************************************************************
    '* メソッド名     : 令和５年１０月用
    '* 
    '* 機能           : [付表2 上部] 計算結果格納
    '* 
    '* 戻り値         : 計算結果格納された二次元配列
    '* 
    '* 機能説明       : 計算結果格納
    '* 
    '* 備考           : 
    '* 
    '***********************************************************************************************
    Private Function CalcR05Y10MYoshikiHonsokuZengaku(ByVal calcKekkaList As Decimal(,), ByVal kazeiHyojunShohizei As Dictionary(Of String, Dictionary(Of String, Decimal))) As Decimal(,)
        ' tableIndex is never changed, so every write targets row 0 of calcKekkaList. The array
        ' needs at least one row and at least 20 columns, because the highest column index written
        ' is 19.
        Dim tableIndex As Integer = 0
        ' Reused on each pass of the rate loop to hold that rate's rounded bad-debt tax before it
        ' is added to column 11 and stored by rate code.
        Dim zeigaku As Decimal

        ' Each of these six lines reads Rows(0) of a table in shohizeiCalcInfoData, so every table
        ' must already hold at least one row. An empty table makes the indexer throw before any
        ' column is written.
        Dim shohizeiShinkokushoIppan1505 As DataRow = Me.shohizeiCalcInfoData.ShzVR051ShinkokushoIppanDs.Tables(TableNameVR051ShinkokushoIppan).Rows(0)
        ' The Kani row supplies columns 0, 1 and 10. The Ippan row above supplies column 2, and
        ' its KoujoZeigakuCalc value decides how column 9 is filled.
        Dim shohizeiShinkokushoKani1505 As DataRow = Me.shohizeiCalcInfoData.ShzVR051ShinkokushoKaniDs.Tables(TableNameVR051ShinkokushoKani).Rows(0)
        ' fuhyo2_1Row supplies columns 9, 15 and the "4"/"5" purchase totals. fuhyo2_2Row supplies
        ' the "1" to "3" purchase totals, and both datasets are also passed whole to
        ' ReCalcR05Y10MShohizei.
        Dim fuhyo2_1Row As DataRow = Me.shohizeiCalcInfoData.ShzVR051Fuhyo21Ds.Tables(TableNameVR051Fhyo21Ippan).Rows(0)
        Dim fuhyo2_2Row As DataRow = Me.shohizeiCalcInfoData.ShzVR051Fuhyo22Ds.Tables(TableNameVR051Fhyo22Ippan).Rows(0)
        ' The two 4-x rows split the same way: 4_2 supplies keys "1" to "3" and 4_1 supplies keys
        ' "4" and "5", both for the tax-standard dictionary and for the returned-consideration tax
        ' list.
        Dim fuhyo4_1Row As DataRow = Me.shohizeiCalcInfoData.Shz10PerFuhyo41Ds.Tables(TableName10PerFhyo41Kani).Rows(0) '※10%用付票4-1
        Dim fuhyo4_2Row As DataRow = Me.shohizeiCalcInfoData.Shz10PerFuhyo42Ds.Tables(TableName10PerFhyo42Kani).Rows(0) '※10%用付票4-2

        ' Holds the current rate code. It is the key added to
        ' m_ZeigakuListKashidaoreSonshitsuR05October for that rate.
        Dim zeiritsuKbn As String
        ' Sum over columns A, B and C of KazeiKbnTaikaHenkan6Shu for the current rate. Each rate's
        ' value is added into column 7.
        Dim iriguchiShiireTotal As Decimal
        ' Filled once after the loop by ReCalcR05Y10MShohizei. Only its SashihikiZeigakuF and
        ' JotoWarigakuF entries are read.
        Dim zeigakuListShohizeiKoujo As Dictionary(Of ReCalcR05Y10MShohizeiKey, Decimal)

        '34F 35F 36F の集計
        Dim shihaigakuListKazei34 As New Dictionary(Of String, Decimal)
        ' The three keys are seeded with zero so that the += at the end of each loop pass finds
        ' them; without these Adds the first += would throw KeyNotFoundException. The totals span
        ' all rates and are only used after the loop, for column 18.
        shihaigakuListKazei34.Add("34F", 0)
        shihaigakuListKazei34.Add("35F", 0)
        shihaigakuListKazei34.Add("36F", 0)


        '税率ごとの入力
        For zeiritsuKbnIdx As Integer = 0 To zeiritsuKbnListVR051.Length - 1
            ' Each loop pass handles one rate code. All later sums in the pass filter on this
            ' code, so a code that appears twice in zeiritsuKbnListVR051 is summed twice, and the
            ' Add at the end of the pass then throws on the repeated key.
            zeiritsuKbn = zeiritsuKbnListVR051(zeiritsuKbnIdx)

            '入口集計
            iriguchiShiireTotal = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnTaikaHenkan6Shu, zeiritsuKbnListVR051(zeiritsuKbnIdx)) +
                                SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnTaikaHenkan6Shu, zeiritsuKbnListVR051(zeiritsuKbnIdx)) +
                                SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnTaikaHenkan6Shu, zeiritsuKbnListVR051(zeiritsuKbnIdx))

            'Ｆ列
            '輸出売上 
            Dim KazeiKbnYushutsuUriageTotal As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnYushutsuUriage, zeiritsuKbnListVR051(zeiritsuKbnIdx))
            '輸出売上（対価の返還等）
            Dim KazeiKbnTaikaHenkanYushutsuUriageTotal As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnTaikaHenkanYushutsuUriage, zeiritsuKbnListVR051(zeiritsuKbnIdx))
            '非課税資産の輸出
            Dim KazeiKbnYushutsuUriageHikazeiShisanTotal As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnYushutsuUriageHikazeiShisan, zeiritsuKbnListVR051(zeiritsuKbnIdx))
            '非課税資産の輸出（対価の返還等）
            Dim KazeiKbnTaikaHenkanHikazeiYushutsuTotal As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnTaikaHenkanHikazeiYushutsu, zeiritsuKbnListVR051(zeiritsuKbnIdx))
            'その他非課税売上
            Dim KazeiKbnHikazeiUriageTotal As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnHikazeiUriage, zeiritsuKbnListVR051(zeiritsuKbnIdx))
            'その他非課税売上（対価の返還等）
            Dim KazeiKbnTaikaHenkanHikazeiUriageTotal As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnTaikaHenkanHikazeiUriage, zeiritsuKbnListVR051(zeiritsuKbnIdx))
            '有価証券等譲渡
            Dim KazeiKbnYukashokenJotoTotal As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnYukashokenJoto, zeiritsuKbnListVR051(zeiritsuKbnIdx))

            '課税仕入・課税売上に係るもの
            Dim A38TotalInKazeiShiireKazeiUriageShiire As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiShiireKazeiUriageShiire, zeiritsuKbnListVR051(zeiritsuKbnIdx))
            ' Each category below is queried three times with the same classification and rate,
            ' once each for ColumnNameA, ColumnNameB and ColumnNameC. The three results are added
            ' back together in the column formulas further down, so columns A, B and C are treated
            ' alike there.
            Dim B39TotalInKazeiShiireKazeiUriageShiire As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnKazeiShiireKazeiUriageShiire, zeiritsuKbnListVR051(zeiritsuKbnIdx))
            Dim C97TotalInKazeiShiireKazeiUriageShiire As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiShiireKazeiUriageShiire, zeiritsuKbnListVR051(zeiritsuKbnIdx))
            '課税仕入・課税売上に係るもの（対価の返還等）
            Dim A38TotalInTaiakaHenkanKazeiUriageShiire As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnTaikaHenkanKazeiUriageShiire, zeiritsuKbnListVR051(zeiritsuKbnIdx))
            ' These returned-consideration totals are subtracted, as a group, from the matching
            ' purchase totals in column 3. For example, purchases A+B+C = 500,000 with returns
            ' A+B+C = 20,000 contribute 480,000 before the other terms are added.
            Dim B39TotalInTaiakaHenkanKazeiUriageShiire As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnTaikaHenkanKazeiUriageShiire, zeiritsuKbnListVR051(zeiritsuKbnIdx))
            Dim C97TotalInTaiakaHenkanKazeiUriageShiire As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnTaikaHenkanKazeiUriageShiire, zeiritsuKbnListVR051(zeiritsuKbnIdx))


            '課税仕入・非課税売上に係るもの
            Dim A38TotalInKazeiShiireHikazeiUriageShiire As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiShiireHikazeiUriageShiire, zeiritsuKbnListVR051(zeiritsuKbnIdx))
            ' The non-taxable-sales purchase totals and their returns feed column 4, following the
            ' same add-then-subtract pattern as column 3.
            Dim B39TotalInKazeiShiireHikazeiUriageShiire As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnKazeiShiireHikazeiUriageShiire, zeiritsuKbnListVR051(zeiritsuKbnIdx))
            Dim C97TotalInKazeiShiireHikazeiUriageShiire As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiShiireHikazeiUriageShiire, zeiritsuKbnListVR051(zeiritsuKbnIdx))
            '課税仕入・非課税売上に係るもの（対価の返還等）
            Dim A38TotalInTaiakaHenkanHikazeiUriageShiire As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnTaikaHenkanHikazeiUriageShiire, zeiritsuKbnListVR051(zeiritsuKbnIdx))
            Dim B39TotalInTaiakaHenkanHikazeiUriageShiire As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnTaikaHenkanHikazeiUriageShiire, zeiritsuKbnListVR051(zeiritsuKbnIdx))
            Dim C97TotalInTaiakaHenkanHikazeiUriageShiire As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnTaikaHenkanHikazeiUriageShiire, zeiritsuKbnListVR051(zeiritsuKbnIdx))
            '課税仕入・課税売上と非課税売上に共通するもの
            Dim A38TotalInKazeiShiireKazeiHikazeiUriage As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiShiireKazeiHikazeiUriage, zeiritsuKbnListVR051(zeiritsuKbnIdx))
            ' The common-to-both purchase totals and their returns feed column 5.
            Dim B39TotalInKazeiShiireKazeiHikazeiUriage As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnKazeiShiireKazeiHikazeiUriage, zeiritsuKbnListVR051(zeiritsuKbnIdx))
            Dim C97TotalInKazeiShiireKazeiHikazeiUriage As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiShiireKazeiHikazeiUriage, zeiritsuKbnListVR051(zeiritsuKbnIdx))
            '課税仕入・課税売上と非課税売上に共通するもの（対価の返還等）
            Dim A38TotalInTaiakaHenkanKazeiHikazeiUriage As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnTaikaHenkanKazeiHikazeiUriage, zeiritsuKbnListVR051(zeiritsuKbnIdx))
            Dim B39TotalInTaiakaHenkanKazeiHikazeiUriage As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnTaikaHenkanKazeiHikazeiUriage, zeiritsuKbnListVR051(zeiritsuKbnIdx))
            Dim C97TotalInTaiakaHenkanKazeiHikazeiUriage As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnTaikaHenkanKazeiHikazeiUriage, zeiritsuKbnListVR051(zeiritsuKbnIdx))

            ' 課税売上・貸倒損失
            Dim A38Total As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiUriageKashiDaoreSonshitsu, zeiritsuKbnListVR051(zeiritsuKbnIdx))
            ' These bad-debt totals are used twice: their plain sum is added to column 8, and the
            ' same sum is converted to tax for column 11.
            Dim B39Total As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnKazeiUriageKashiDaoreSonshitsu, zeiritsuKbnListVR051(zeiritsuKbnIdx))
            Dim C97Total As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiUriageKashiDaoreSonshitsu, zeiritsuKbnListVR051(zeiritsuKbnIdx))

            ' 棚卸資産の調整額
            Dim A38TotalTanaoroshiKazei As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnTanaoroshiKazei, zeiritsuKbnListVR051(zeiritsuKbnIdx))
            ' The three inventory-adjustment groups are only ever added, never subtracted. The
            ' Kazei group goes to column 3, the HiKazei group to column 4 and the KazeiHikazei
            ' group to column 5.
            Dim B39TotalTanaoroshiKazei As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnTanaoroshiKazei, zeiritsuKbnListVR051(zeiritsuKbnIdx))
            Dim C97TotalTanaoroshiKazei As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnTanaoroshiKazei, zeiritsuKbnListVR051(zeiritsuKbnIdx))

            ' 棚卸資産の調整額
            Dim A38TotalTanaoroshiHiKazei As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnTanaoroshiHiKazei, zeiritsuKbnListVR051(zeiritsuKbnIdx))
            Dim B39TotalTanaoroshiHiKazei As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnTanaoroshiHiKazei, zeiritsuKbnListVR051(zeiritsuKbnIdx))
            Dim C97TotalTanaoroshiHiKazei As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnTanaoroshiHiKazei, zeiritsuKbnListVR051(zeiritsuKbnIdx))

            ' 棚卸資産の調整額
            Dim A38TotalTanaoroshiKazeiHikazei As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnTanaoroshiKazeiHikazei, zeiritsuKbnListVR051(zeiritsuKbnIdx))
            Dim B39TotalTanaoroshiKazeiHikazei As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnTanaoroshiKazeiHikazei, zeiritsuKbnListVR051(zeiritsuKbnIdx))
            Dim C97TotalTanaoroshiKazeiHikazei As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnTanaoroshiKazeiHikazei, zeiritsuKbnListVR051(zeiritsuKbnIdx))

            '課税仕入・80％控除対象 通常（明細区分:38） 
            Dim JinteKikanA38Total As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiShiire80hikae, zeiritsuKbnListVR051(zeiritsuKbnIdx))
            '通常（明細区分:39） 
            Dim JinteKikanB39Total As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnKazeiShiire80hikae, zeiritsuKbnListVR051(zeiritsuKbnIdx))
            '通常（明細区分:97） 
            Dim JinteKikanC97Total As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiShiire80hikae, zeiritsuKbnListVR051(zeiritsuKbnIdx))

            '課税仕入・80％控除対象 対価の返還等 通常（明細区分:38） 
            Dim JinteKikanTaikaHenkanA38Total As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnTaikaHenkan80hikae, zeiritsuKbnListVR051(zeiritsuKbnIdx))
            '通常（明細区分:39）
            Dim JinteKikanTaikaHenkanB39Total As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnTaikaHenkan80hikae, zeiritsuKbnListVR051(zeiritsuKbnIdx))
            '通常（明細区分:97）
            Dim JinteKikanTaikaHenkanC97Total As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnTaikaHenkan80hikae, zeiritsuKbnListVR051(zeiritsuKbnIdx))

            '課税仕入・非課税売上に係るもの 通常（明細区分:38） 
            Dim JinteKikanHikazeiA38Total As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiShiireHikazei80hikae, zeiritsuKbnListVR051(zeiritsuKbnIdx))
            '通常（明細区分:39）
            Dim JinteKikanHikazeiB39Total As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnKazeiShiireHikazei80hikae, zeiritsuKbnListVR051(zeiritsuKbnIdx))
            '通常（明細区分:97） 
            Dim JinteKikanHikazeiC97Total As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiShiireHikazei80hikae, zeiritsuKbnListVR051(zeiritsuKbnIdx))

            '課税仕入・非課税売上に係るもの（対価返還等） 通常（明細区分:38） 
            Dim JinteKikanHikazeiTaikaHenkanA38Total As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnTaikaHenkanHikazeiUriageShiire80hikae, zeiritsuKbnListVR051(zeiritsuKbnIdx))
            '通常（明細区分:39）
            Dim JinteKikanHikazeiTaikaHenkanB39Total As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnTaikaHenkanHikazeiUriageShiire80hikae, zeiritsuKbnListVR051(zeiritsuKbnIdx))
            '通常（明細区分:97） 
            Dim JinteKikanHikazeiTaikaHenkanC97Total As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnTaikaHenkanHikazeiUriageShiire80hikae, zeiritsuKbnListVR051(zeiritsuKbnIdx))
            '課税仕入・課税売上と非課税売上に共通するもの （明細区分:38） 
            Dim JinteKikanHikazeiHenpinA38Total As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiShiireKazeiHikazeiUriage80hikae, zeiritsuKbnListVR051(zeiritsuKbnIdx))
            '（明細区分:39）
            Dim JinteKikanHikazeiHenpinB39Total As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnKazeiShiireKazeiHikazeiUriage80hikae, zeiritsuKbnListVR051(zeiritsuKbnIdx))
            '（明細区分:97）
            Dim JinteKikanHikazeiHenpinC97Total As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiShiireKazeiHikazeiUriage80hikae, zeiritsuKbnListVR051(zeiritsuKbnIdx))
            '課税仕入・課税売上と非課税売上に共通するもの（対価返還等）通常（明細区分:38） 
            Dim JinteKikanHikazeiTaikaHenkanHenpinA38Total As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnTaikaHenkanKazeiHikazeiUriage80hikae, zeiritsuKbnListVR051(zeiritsuKbnIdx))
            '通常（明細区分:39）
            Dim JinteKikanHikazeiTaikaHenkanHenpinB39Total As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnTaikaHenkanKazeiHikazeiUriage80hikae, zeiritsuKbnListVR051(zeiritsuKbnIdx))
            '通常（明細区分:97）
            Dim JinteKikanHikazeiTaikaHenkanHenpinC97Total As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnTaikaHenkanKazeiHikazeiUriage80hikae, zeiritsuKbnListVR051(zeiritsuKbnIdx))

            '課税仕入・50％控除対象 通常（明細区分:38） 
            Dim JinteKikanKazeiShiire50A38Total As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiShiire50hikae, zeiritsuKbnListVR051(zeiritsuKbnIdx))
            '通常（明細区分:39） 
            Dim JinteKikanKazeiShiire50B39Total As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnKazeiShiire50hikae, zeiritsuKbnListVR051(zeiritsuKbnIdx))
            '通常（明細区分:97） 
            Dim JinteKikanKazeiShiire50C97Total As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiShiire50hikae, zeiritsuKbnListVR051(zeiritsuKbnIdx))

            '課税仕入・50％控除対象 対価の返還等 通常（明細区分:38） 
            Dim JinteKikanTaikaHenkanKazeiShiire50A38Total As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnTaikaHenkan50hikae, zeiritsuKbnListVR051(zeiritsuKbnIdx))
            '通常（明細区分:39）
            Dim JinteKikanTaikaHenkanKazeiShiire50B39Total As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnTaikaHenkan50hikae, zeiritsuKbnListVR051(zeiritsuKbnIdx))
            '通常（明細区分:97）
            Dim JinteKikanTaikaHenkanKazeiShiire50C97Total As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnTaikaHenkan50hikae, zeiritsuKbnListVR051(zeiritsuKbnIdx))


            '課税仕入・非課税売上に係るもの 通常（明細区分:38） 
            Dim JinteKikan50HikazeiA38Total As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiShiireHikazei50hikae, zeiritsuKbnListVR051(zeiritsuKbnIdx))
            '通常（明細区分:39） 
            Dim JinteKikan50HikazeiB39Total As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnKazeiShiireHikazei50hikae, zeiritsuKbnListVR051(zeiritsuKbnIdx))
            '通常（明細区分:97） 
            Dim JinteKikan50HikazeiC97Total As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiShiireHikazei50hikae, zeiritsuKbnListVR051(zeiritsuKbnIdx))

            '課税仕入・非課税売上に係るもの（対価返還等） 通常（明細区分:38） 
            Dim JinteKikan50HikazeiTaikaHenkanA38Total As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnTaikaHenkanHikazeiUriageShiire50hikae, zeiritsuKbnListVR051(zeiritsuKbnIdx))
            '通常（明細区分:39）
            Dim JinteKikan50HikazeiTaikaHenkanB39Total As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnTaikaHenkanHikazeiUriageShiire50hikae, zeiritsuKbnListVR051(zeiritsuKbnIdx))
            '通常（明細区分:97） 
            Dim JinteKikan50HikazeiTaikaHenkanC97Total As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnTaikaHenkanHikazeiUriageShiire50hikae, zeiritsuKbnListVR051(zeiritsuKbnIdx))


            '課税仕入・課税売上と非課税売上に共通するもの （明細区分:38） 
            Dim JinteKikan50HikazeiHenpinA38Total As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiShiireKazeiHikazeiUriage50hikae, zeiritsuKbnListVR051(zeiritsuKbnIdx))
            '（明細区分:39） 
            Dim JinteKikan50HikazeiHenpinB39Total As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnKazeiShiireKazeiHikazeiUriage50hikae, zeiritsuKbnListVR051(zeiritsuKbnIdx))
            '（明細区分:97） 
            Dim JinteKikan50HikazeiHenpinC97Total As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiShiireKazeiHikazeiUriage50hikae, zeiritsuKbnListVR051(zeiritsuKbnIdx))
            '課税仕入・課税売上と非課税売上に共通するもの（対価返還等）通常（明細区分:38） 
            Dim JinteKikan50HikazeiTaikaHenkanHenpinA38Total As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnTaikaHenkanKazeiHikazeiUriage50hikae, zeiritsuKbnListVR051(zeiritsuKbnIdx))
            '通常（明細区分:39）
            Dim JinteKikan50HikazeiTaikaHenkanHenpinB39Total As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnTaikaHenkanKazeiHikazeiUriage50hikae, zeiritsuKbnListVR051(zeiritsuKbnIdx))
            '通常（明細区分:97）
            Dim JinteKikan50HikazeiTaikaHenkanHenpinC97Total As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnTaikaHenkanKazeiHikazeiUriage50hikae, zeiritsuKbnListVR051(zeiritsuKbnIdx))

            ' These totals are only queried for rate codes "3" and "5". Every other code sets them
            ' to zero in the Else branch, so such codes add nothing through them to columns 3, 4
            ' and 5.
            Dim TokuteiKaekiKeitoKazeiUriageShiireTotal As Decimal
            Dim TokuteiKaekiKeitoKazeiUriageShiireHenkanTotal As Decimal
            Dim DenkiTsushinEkimuUriageA100Total As Decimal
            Dim DenkiTsushinEkimuUriageB100Total As Decimal
            Dim DenkiTsushinEkimuUriageC100Total As Decimal
            Dim HikaseTokuteiKaekiKeitoKazeiUriageShiireTotal As Decimal
            Dim HikaseTokuteiKaekiKeitoKazeiUriageShiireHenkanTotal As Decimal
            Dim DenkiTsushinEkimuUriage102Total As Decimal
            Dim DenkiTsushinEkimuUriageB102Total As Decimal
            Dim DenkiTsushinEkimuUriageC102Total As Decimal
            Dim KaekiMinashiKeitoJigyoKazeiUriageShiireTotal As Decimal
            Dim KaekiMinashiKeitoJigyoKazeiUriageShiireHenkanTotal As Decimal
            Dim KaekiMinashiKeitoJigyoDenkiTsushinEkimuUriage106Total As Decimal
            Dim KaekiMinashiKeitoJigyoDenkiTsushinEkimuUriageB106Total As Decimal
            Dim KaekiMinashiKeitoJigyoDenkiTsushinEkimuUriageC106Total As Decimal

            '税率区分が「3」又は「5」の場合のみ集計する
            If "3".Equals(zeiritsuKbnListVR051(zeiritsuKbnIdx)) OrElse "5".Equals(zeiritsuKbnListVR051(zeiritsuKbnIdx)) Then
                '(特定課税仕入) Ｆ列    
                TokuteiKaekiKeitoKazeiUriageShiireTotal = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnKazeiUriageTokuteiKazeiShiire, zeiritsuKbnListVR051(zeiritsuKbnIdx))
                '(特定課税仕入) Ｆ列(対価の返還等)
                TokuteiKaekiKeitoKazeiUriageShiireHenkanTotal = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnKazeiUriageTokuteiKazeiShiireHenkan, zeiritsuKbnListVR051(zeiritsuKbnIdx))
                '課税売上・電気通信 
                DenkiTsushinEkimuUriageA100Total = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiUriageDenkiTsushinEkimu, zeiritsuKbnListVR051(zeiritsuKbnIdx))
                DenkiTsushinEkimuUriageB100Total = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnKazeiUriageDenkiTsushinEkimu, zeiritsuKbnListVR051(zeiritsuKbnIdx))
                DenkiTsushinEkimuUriageC100Total = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiUriageDenkiTsushinEkimu, zeiritsuKbnListVR051(zeiritsuKbnIdx))
                '(特定課税仕入) 非課税売上 Ｆ列
                HikaseTokuteiKaekiKeitoKazeiUriageShiireTotal = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnHiKazeiUriageTokuteiKazeiShiire, zeiritsuKbnListVR051(zeiritsuKbnIdx))
                '(特定課税仕入) 非課税売上　Ｆ列  (対価の返還等)
                HikaseTokuteiKaekiKeitoKazeiUriageShiireHenkanTotal = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnHiKazeiUriageTokuteiKazeiShiireHenkan, zeiritsuKbnListVR051(zeiritsuKbnIdx))
                '非課税売上 ・電気通信 
                DenkiTsushinEkimuUriage102Total = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnHiKazeiUriageDenkiTsushinEkimu, zeiritsuKbnListVR051(zeiritsuKbnIdx))
                DenkiTsushinEkimuUriageB102Total = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnHiKazeiUriageDenkiTsushinEkimu, zeiritsuKbnListVR051(zeiritsuKbnIdx))
                DenkiTsushinEkimuUriageC102Total = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnHiKazeiUriageDenkiTsushinEkimu, zeiritsuKbnListVR051(zeiritsuKbnIdx))
                '課税仕入・課税売上に係るもの及び非課税売上に係るもの
                KaekiMinashiKeitoJigyoKazeiUriageShiireTotal = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnKazeiHikazeiKyotsuTokuteiKazeiShiire, zeiritsuKbnListVR051(zeiritsuKbnIdx))
                '課税仕入・課税売上に係るもの及び非課税売上に係るもの　Ｆ列  (対価の返還等)
                KaekiMinashiKeitoJigyoKazeiUriageShiireHenkanTotal = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnKazeiHikazeiKyotsuTokuteiKazeiShiireHenkan, zeiritsuKbnListVR051(zeiritsuKbnIdx))

                '課税仕入・課税売上に係るもの及び非課税売上に係るもの ・電気通信 
                KaekiMinashiKeitoJigyoDenkiTsushinEkimuUriage106Total = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiHikazeiKyotsuDenkiTsushinEkimu, zeiritsuKbnListVR051(zeiritsuKbnIdx))
                KaekiMinashiKeitoJigyoDenkiTsushinEkimuUriageB106Total = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnKazeiHikazeiKyotsuDenkiTsushinEkimu, zeiritsuKbnListVR051(zeiritsuKbnIdx))
                KaekiMinashiKeitoJigyoDenkiTsushinEkimuUriageC106Total = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiHikazeiKyotsuDenkiTsushinEkimu, zeiritsuKbnListVR051(zeiritsuKbnIdx))

            Else

                ' The explicit zeroing matters. A VB local declared with Dim inside a loop body
                ' and no initializer keeps its value from the previous pass, so without these
                ' assignments an earlier "3" or "5" pass would leak its totals into later rates.
                TokuteiKaekiKeitoKazeiUriageShiireTotal = 0
                TokuteiKaekiKeitoKazeiUriageShiireHenkanTotal = 0
                DenkiTsushinEkimuUriageA100Total = 0
                DenkiTsushinEkimuUriageB100Total = 0
                DenkiTsushinEkimuUriageC100Total = 0

                '(特定課税仕入) 非課税売上 Ｆ列
                HikaseTokuteiKaekiKeitoKazeiUriageShiireTotal = 0
                '(特定課税仕入) 非課税売上　Ｆ列  (対価の返還等)
                HikaseTokuteiKaekiKeitoKazeiUriageShiireHenkanTotal = 0
                '非課税売上 ・電気通信 
                DenkiTsushinEkimuUriage102Total = 0
                DenkiTsushinEkimuUriageB102Total = 0
                DenkiTsushinEkimuUriageC102Total = 0
                '課税仕入・課税売上に係るもの及び非課税売上に係るもの
                KaekiMinashiKeitoJigyoKazeiUriageShiireTotal = 0
                '課税仕入・課税売上に係るもの及び非課税売上に係るもの　Ｆ列  (対価の返還等)
                KaekiMinashiKeitoJigyoKazeiUriageShiireHenkanTotal = 0

                '課税仕入・課税売上に係るもの及び非課税売上に係るもの ・電気通信 
                KaekiMinashiKeitoJigyoDenkiTsushinEkimuUriage106Total = 0
                KaekiMinashiKeitoJigyoDenkiTsushinEkimuUriageB106Total = 0
                KaekiMinashiKeitoJigyoDenkiTsushinEkimuUriageC106Total = 0
            End If

            ' As with the block above, these are declared inside the loop without an initializer,
            ' so both branches below must assign every one of them on each pass.
            Dim KamotsuKazeiUriageShiireA100Total As Decimal
            Dim KamotsuKazeiUriageShiireB100Total As Decimal
            Dim KamotsuHiKazeiUriageShiireA102Total As Decimal
            Dim KamotsuHiKazeiUriageShiireB102Total As Decimal
            Dim KamotsuKazeiHikazeiUriageA106Total As Decimal
            Dim KamotsuKazeiHikazeiUriageB106Total As Decimal

            '税率区分が「3」「4」「5」の場合のみ集計する
            Dim kamotsuZeiritsuKbnList As String() = {"3", "4", "5"}
            ' Only codes "3", "4" and "5" are summed here, and only over columns A and B; column C
            ' is not queried for these classifications.
            If kamotsuZeiritsuKbnList.Contains(zeiritsuKbnListVR051(zeiritsuKbnIdx)) Then
                KamotsuKazeiUriageShiireA100Total = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiKamotsuKazeiUriageShiire, zeiritsuKbnListVR051(zeiritsuKbnIdx))
                KamotsuKazeiUriageShiireB100Total = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnKazeiKamotsuKazeiUriageShiire, zeiritsuKbnListVR051(zeiritsuKbnIdx))
                KamotsuHiKazeiUriageShiireA102Total = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiKamotsuHiKazeiUriageShiire, zeiritsuKbnListVR051(zeiritsuKbnIdx))
                KamotsuHiKazeiUriageShiireB102Total = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnKazeiKamotsuHiKazeiUriageShiire, zeiritsuKbnListVR051(zeiritsuKbnIdx))
                KamotsuKazeiHikazeiUriageA106Total = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiKamotsuKazeiHikazeiUriage, zeiritsuKbnListVR051(zeiritsuKbnIdx))
                KamotsuKazeiHikazeiUriageB106Total = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnKazeiKamotsuKazeiHikazeiUriage, zeiritsuKbnListVR051(zeiritsuKbnIdx))
            Else
                ' Zeroing here for the same reason as the earlier Else branch: it stops a value
                ' from an earlier "3"/"4"/"5" pass from carrying into a rate outside the list.
                KamotsuKazeiUriageShiireA100Total = 0
                KamotsuKazeiUriageShiireB100Total = 0
                KamotsuHiKazeiUriageShiireA102Total = 0
                KamotsuHiKazeiUriageShiireB102Total = 0
                KamotsuKazeiHikazeiUriageA106Total = 0
                KamotsuKazeiHikazeiUriageB106Total = 0
            End If

            '付表2[1][3]
            calcKekkaList(tableIndex, 3) = calcKekkaList(tableIndex, 3) +
                            (A38TotalInKazeiShiireKazeiUriageShiire + B39TotalInKazeiShiireKazeiUriageShiire + C97TotalInKazeiShiireKazeiUriageShiire -
                            (A38TotalInTaiakaHenkanKazeiUriageShiire + B39TotalInTaiakaHenkanKazeiUriageShiire + C97TotalInTaiakaHenkanKazeiUriageShiire) +
                            DenkiTsushinEkimuUriageA100Total + DenkiTsushinEkimuUriageB100Total + DenkiTsushinEkimuUriageC100Total +
                            Math.RoundDown(KamotsuKazeiUriageShiireA100Total * 100 / Me.zeiritsuCalcVR051x2(zeiritsuKbnIdx), 0) +
                            KamotsuKazeiUriageShiireB100Total +
                            A38TotalTanaoroshiKazei + B39TotalTanaoroshiKazei + C97TotalTanaoroshiKazei +
                            JinteKikanA38Total + JinteKikanB39Total + JinteKikanC97Total -
                            (JinteKikanTaikaHenkanA38Total + JinteKikanTaikaHenkanB39Total + JinteKikanTaikaHenkanC97Total) +
                            JinteKikanKazeiShiire50A38Total + JinteKikanKazeiShiire50B39Total + JinteKikanKazeiShiire50C97Total -
                            (JinteKikanTaikaHenkanKazeiShiire50A38Total + JinteKikanTaikaHenkanKazeiShiire50B39Total + JinteKikanTaikaHenkanKazeiShiire50C97Total))

            '行名 / Ｍ列 - 付表2[1][4]
            calcKekkaList(tableIndex, 4) = calcKekkaList(tableIndex, 4) +
                            (A38TotalInKazeiShiireHikazeiUriageShiire + B39TotalInKazeiShiireHikazeiUriageShiire + C97TotalInKazeiShiireHikazeiUriageShiire -
                            (A38TotalInTaiakaHenkanHikazeiUriageShiire + B39TotalInTaiakaHenkanHikazeiUriageShiire + C97TotalInTaiakaHenkanHikazeiUriageShiire) +
                            DenkiTsushinEkimuUriage102Total + DenkiTsushinEkimuUriageB102Total + DenkiTsushinEkimuUriageC102Total +
                            Math.RoundDown(KamotsuHiKazeiUriageShiireA102Total * 100 / Me.zeiritsuCalcVR051x2(zeiritsuKbnIdx), 0) +
                            KamotsuHiKazeiUriageShiireB102Total +
                            A38TotalTanaoroshiHiKazei + B39TotalTanaoroshiHiKazei + C97TotalTanaoroshiHiKazei +
                            JinteKikanHikazeiA38Total + JinteKikanHikazeiB39Total + JinteKikanHikazeiC97Total -
                            (JinteKikanHikazeiTaikaHenkanA38Total + JinteKikanHikazeiTaikaHenkanB39Total + JinteKikanHikazeiTaikaHenkanC97Total) +
                            JinteKikan50HikazeiA38Total + JinteKikan50HikazeiB39Total + JinteKikan50HikazeiC97Total -
                            (JinteKikan50HikazeiTaikaHenkanA38Total + JinteKikan50HikazeiTaikaHenkanB39Total + JinteKikan50HikazeiTaikaHenkanC97Total))

            '行名 / Ｎ列 - 付表2[1][5]
            calcKekkaList(tableIndex, 5) = calcKekkaList(tableIndex, 5) +
                            (A38TotalInKazeiShiireKazeiHikazeiUriage + B39TotalInKazeiShiireKazeiHikazeiUriage + C97TotalInKazeiShiireKazeiHikazeiUriage -
                            (A38TotalInTaiakaHenkanKazeiHikazeiUriage + B39TotalInTaiakaHenkanKazeiHikazeiUriage + C97TotalInTaiakaHenkanKazeiHikazeiUriage) +
                            KaekiMinashiKeitoJigyoDenkiTsushinEkimuUriage106Total + KaekiMinashiKeitoJigyoDenkiTsushinEkimuUriageB106Total + KaekiMinashiKeitoJigyoDenkiTsushinEkimuUriageC106Total +
                            Math.RoundDown(KamotsuKazeiHikazeiUriageA106Total * 100 / Me.zeiritsuCalcVR051x2(zeiritsuKbnIdx), 0) +
                            KamotsuKazeiHikazeiUriageB106Total +
                            A38TotalTanaoroshiKazeiHikazei + B39TotalTanaoroshiKazeiHikazei + C97TotalTanaoroshiKazeiHikazei +
                            JinteKikanHikazeiHenpinA38Total + JinteKikanHikazeiHenpinB39Total + JinteKikanHikazeiHenpinC97Total -
                            (JinteKikanHikazeiTaikaHenkanHenpinA38Total + JinteKikanHikazeiTaikaHenkanHenpinB39Total + JinteKikanHikazeiTaikaHenkanHenpinC97Total) +
                            JinteKikan50HikazeiHenpinA38Total + JinteKikan50HikazeiHenpinB39Total + JinteKikan50HikazeiHenpinC97Total -
                            (JinteKikan50HikazeiTaikaHenkanHenpinA38Total + JinteKikan50HikazeiTaikaHenkanHenpinB39Total + JinteKikan50HikazeiTaikaHenkanHenpinC97Total))

            '付表2[1][7]
            calcKekkaList(tableIndex, 7) = calcKekkaList(tableIndex, 7) + iriguchiShiireTotal

            '行名 / Ｒ列 - 付表2[1][8]
            calcKekkaList(tableIndex, 8) = calcKekkaList(tableIndex, 8) + (A38Total + B39Total + C97Total)

            '貸倒損失に係る税額
            zeigaku =
                Math.RoundDown((A38Total + B39Total + C97Total) * Me.zeiritsuCalcVR051x1(zeiritsuKbnIdx) / Me.zeiritsuCalcVR051x2(zeiritsuKbnIdx), 0)

            ' Column 11 collects the bad-debt tax of every rate. The tax is (A+B+C) ×
            ' zeiritsuCalcVR051x1 / zeiritsuCalcVR051x2 for the current index, passed through
            ' Math.RoundDown with 0 places. For example, a sum of 1,000 with x1 = 3 and x2 = 50
            ' gives 60.
            calcKekkaList(tableIndex, 11) = calcKekkaList(tableIndex, 11) + zeigaku
            ' Dictionary.Add throws if the rate code is already a key. The member dictionary must
            ' therefore not already hold any code from zeiritsuKbnListVR051 when this method runs,
            ' and the rate list must not repeat a code.
            m_ZeigakuListKashidaoreSonshitsuR05October.Add(zeiritsuKbn, zeigaku)

            '付表2[1][16]
            calcKekkaList(tableIndex, 16) = calcKekkaList(tableIndex, 16) + (KazeiKbnYushutsuUriageTotal - KazeiKbnTaikaHenkanYushutsuUriageTotal)
            '付表2[1][17]
            calcKekkaList(tableIndex, 17) = calcKekkaList(tableIndex, 17) + (KazeiKbnYushutsuUriageHikazeiShisanTotal - KazeiKbnTaikaHenkanHikazeiYushutsuTotal)

            '34F 35F 36F へ加算
            shihaigakuListKazei34("34F") += KazeiKbnHikazeiUriageTotal
            ' These three running totals are not written to the grid per rate. They are combined
            ' once after the loop into column 18.
            shihaigakuListKazei34("35F") += KazeiKbnTaikaHenkanHikazeiUriageTotal
            shihaigakuListKazei34("36F") += KazeiKbnYukashokenJotoTotal
        Next

        ' Columns 0 and 1 are assigned, not added to, so anything already in them is replaced by
        ' the Kani row's values.
        calcKekkaList(tableIndex, 0) = NullReplace.NDec(shohizeiShinkokushoKani1505("KaniKingaku1"))
        calcKekkaList(tableIndex, 1) = NullReplace.NDec(shohizeiShinkokushoKani1505("KaniKingaku2"))

        ' Writes into the caller's dictionary through its "3" entry, so that entry must already
        ' exist or the lookup throws KeyNotFoundException. The inner keys are set with the
        ' indexer, which creates missing keys "1" to "5" and overwrites existing ones. These
        ' values must be in place before the ReCalcR05Y10MShohizei call below, which receives this
        ' inner dictionary.
        kazeiHyojunShohizei("3")("1") = NullReplace.NDec(fuhyo4_2Row.Item("Fhyo4_2Kingaku2A"))
        kazeiHyojunShohizei("3")("2") = NullReplace.NDec(fuhyo4_2Row.Item("Fhyo4_2Kingaku2B"))
        kazeiHyojunShohizei("3")("3") = NullReplace.NDec(fuhyo4_2Row.Item("Fhyo4_2Kingaku2C"))
        ' Keys "4" and "5" come from fuhyo4_1Row rather than fuhyo4_2Row, matching the D/E column
        ' suffixes.
        kazeiHyojunShohizei("3")("4") = NullReplace.NDec(fuhyo4_1Row.Item("Fhyo4_1Kingaku2D"))
        kazeiHyojunShohizei("3")("5") = NullReplace.NDec(fuhyo4_1Row.Item("Fhyo4_1Kingaku2E"))

        ' Column 2 is set from the Ippan row here but can be replaced at the end of the method
        ' when column 9 comes out negative.
        calcKekkaList(tableIndex, 2) = NullReplace.NDec(shohizeiShinkokushoIppan1505.Item("IppanKingaku3"))

        ' Computed after the loop, so column 6 holds the grand total of columns 3, 4 and 5 over
        ' all rates. This includes whatever those cells held on entry, because the loop added to
        ' them rather than overwriting them.
        calcKekkaList(tableIndex, 6) = calcKekkaList(tableIndex, 3) + calcKekkaList(tableIndex, 4) + calcKekkaList(tableIndex, 5)

        ' The field value is an Object. String.Equals(Object) is true only when it is the String
        ' "3", so a DBNull or any other value falls to the Else branch.
        If ("3").Equals(shohizeiShinkokushoIppan1505("KoujoZeigakuCalc")) Then
            calcKekkaList(tableIndex, 9) = NullReplace.NDec(shohizeiShinkokushoIppan1505("IppanKingaku4"))
        Else
            ' Otherwise column 9 is the sum of the four F-column amounts 10F, 12F, 15F and 16F
            ' from the Fuhyo 2-1 row.
            calcKekkaList(tableIndex, 9) =
                            NullReplace.NDec(fuhyo2_1Row.Item("Fhyo2_1Kingaku10F")) +
                            NullReplace.NDec(fuhyo2_1Row.Item("Fhyo2_1Kingaku12F")) +
                            NullReplace.NDec(fuhyo2_1Row.Item("Fhyo2_1Kingaku15F")) +
                            NullReplace.NDec(fuhyo2_1Row.Item("Fhyo2_1Kingaku16F"))
        End If

        ' Purchase totals per rate key. Keys "1" and "2" add rows 10, 12 and 16 only, while "3",
        ' "4" and "5" also add row 15. Keys "1" to "3" come from fuhyo2_2Row and "4" to "5" from
        ' fuhyo2_1Row. The dictionary is new on each call, so these Adds cannot collide.
        Dim shihaiTotalKingaku As Dictionary(Of String, Decimal) = New Dictionary(Of String, Decimal)
        shihaiTotalKingaku.Add("1", NullReplace.NDec(fuhyo2_2Row.Item("Fhyo2_2Kingaku10A")) +
                                    NullReplace.NDec(fuhyo2_2Row.Item("Fhyo2_2Kingaku12A")) +
                                    NullReplace.NDec(fuhyo2_2Row.Item("Fhyo2_2Kingaku16A")))
        shihaiTotalKingaku.Add("2", NullReplace.NDec(fuhyo2_2Row.Item("Fhyo2_2Kingaku10B")) +
                                    NullReplace.NDec(fuhyo2_2Row.Item("Fhyo2_2Kingaku12B")) +
                                    NullReplace.NDec(fuhyo2_2Row.Item("Fhyo2_2Kingaku16B")))
        ' Key "3" is the first of the keys to include row 15 (Fhyo2_2Kingaku15C).
        shihaiTotalKingaku.Add("3", NullReplace.NDec(fuhyo2_2Row.Item("Fhyo2_2Kingaku10C")) +
                                    NullReplace.NDec(fuhyo2_2Row.Item("Fhyo2_2Kingaku12C")) +
                                    NullReplace.NDec(fuhyo2_2Row.Item("Fhyo2_2Kingaku15C")) +
                                    NullReplace.NDec(fuhyo2_2Row.Item("Fhyo2_2Kingaku16C")))
        ' Keys "4" and "5" switch to fuhyo2_1Row, using its D and E columns.
        shihaiTotalKingaku.Add("4", NullReplace.NDec(fuhyo2_1Row.Item("Fhyo2_1Kingaku10D")) +
                                    NullReplace.NDec(fuhyo2_1Row.Item("Fhyo2_1Kingaku12D")) +
                                    NullReplace.NDec(fuhyo2_1Row.Item("Fhyo2_1Kingaku15D")) +
                                    NullReplace.NDec(fuhyo2_1Row.Item("Fhyo2_1Kingaku16D")))
        shihaiTotalKingaku.Add("5", NullReplace.NDec(fuhyo2_1Row.Item("Fhyo2_1Kingaku10E")) +
                                    NullReplace.NDec(fuhyo2_1Row.Item("Fhyo2_1Kingaku12E")) +
                                    NullReplace.NDec(fuhyo2_1Row.Item("Fhyo2_1Kingaku15E")) +
                                    NullReplace.NDec(fuhyo2_1Row.Item("Fhyo2_1Kingaku16E")))

        '返還等対価に係る税額
        calcKekkaList(tableIndex, 10) = NullReplace.NDec(shohizeiShinkokushoKani1505.Item("KaniKingaku5"))

        ' These Adds throw if "1" to "5" are already present, so
        ' m_ZeigakuListHenkantoTaikaR05October must not hold those keys when this method is
        ' entered.
        m_ZeigakuListHenkantoTaikaR05October.Add("1", NullReplace.NDec(fuhyo4_2Row.Item("Fhyo4_2Kingaku5A")))
        m_ZeigakuListHenkantoTaikaR05October.Add("2", NullReplace.NDec(fuhyo4_2Row.Item("Fhyo4_2Kingaku5B")))
        m_ZeigakuListHenkantoTaikaR05October.Add("3", NullReplace.NDec(fuhyo4_2Row.Item("Fhyo4_2Kingaku5C")))
        m_ZeigakuListHenkantoTaikaR05October.Add("4", NullReplace.NDec(fuhyo4_1Row.Item("Fhyo4_1Kingaku5D")))
        m_ZeigakuListHenkantoTaikaR05October.Add("5", NullReplace.NDec(fuhyo4_1Row.Item("Fhyo4_1Kingaku5E")))

        ' Depends on the rate-"3" dictionary filled just above and on shihaiTotalKingaku. Moving
        ' this call before those assignments would feed it stale or missing values. The returned
        ' dictionary must contain both keys read below, or the indexer throws
        ' KeyNotFoundException.
        zeigakuListShohizeiKoujo = ReCalcR05Y10MShohizei(shohizeiCalcInfoData.ShzVR051Fuhyo21Ds, shohizeiCalcInfoData.ShzVR051Fuhyo22Ds, kazeiHyojunShohizei("3"), shihaiTotalKingaku)

        ' Columns 12 and 13 hold the SashihikiZeigakuF and JotoWarigakuF results after each has
        ' passed through PlusKingaku100UnderRoundDown.
        calcKekkaList(tableIndex, 12) = PlusKingaku100UnderRoundDown(zeigakuListShohizeiKoujo(ReCalcR05Y10MShohizeiKey.SashihikiZeigakuF))
        calcKekkaList(tableIndex, 13) = PlusKingaku100UnderRoundDown(zeigakuListShohizeiKoujo(ReCalcR05Y10MShohizeiKey.JotoWarigakuF))
        ' Column 14 is the sum of the already-adjusted columns 12 and 13, not an adjustment of the
        ' raw sum, so it always equals what is shown in those two cells.
        calcKekkaList(tableIndex, 14) = calcKekkaList(tableIndex, 12) + calcKekkaList(tableIndex, 13)

        ' Column 15 is the base amount that, together with columns 16 and 17, forms the numerator
        ' of the ratio below.
        calcKekkaList(tableIndex, 15) = NullReplace.NDec(fuhyo2_1Row.Item("Fhyo2_1Kingaku1F"))

        '34F - 35F + 36F の5%
        calcKekkaList(tableIndex, 18) = shihaigakuListKazei34("34F") - shihaigakuListKazei34("35F") + Math.RoundDown(shihaigakuListKazei34("36F") * 0.05D, 0)

        ' B42_C42_D42 is the numerator (columns 15 + 16 + 17), and E42_F42_G42_H42 adds column 18
        ' to it for the denominator. Column 18, set just above, is 34F − 35F + 5% of 36F rounded
        ' down. For example, 34F = 200,000, 35F = 20,000 and 36F = 1,000,000 give 180,000 + 50,000
        ' = 230,000.
        Dim B42_C42_D42 As Decimal = calcKekkaList(tableIndex, 15) + calcKekkaList(tableIndex, 16) + calcKekkaList(tableIndex, 17)
        ' Because column 18 can be negative when 35F exceeds 34F, this denominator can come out
        ' smaller than the numerator. That is why the result is capped below.
        Dim E42_F42_G42_H42 As Decimal = calcKekkaList(tableIndex, 15) + calcKekkaList(tableIndex, 16) + calcKekkaList(tableIndex, 17) + calcKekkaList(tableIndex, 18)

        '課税売上割合
        If B42_C42_D42 <= 0 Then
            ' A numerator of zero or less gives a ratio of 0, whatever the denominator, and also
            ' avoids dividing by zero.
            calcKekkaList(tableIndex, 19) = 0
        Else
            If E42_F42_G42_H42 <= 0 Then
                ' A positive numerator with a denominator of zero or less is treated as 100
                ' instead of dividing.
                calcKekkaList(tableIndex, 19) = 100
            Else
                ' The ratio is a percentage rounded down to two decimals with Math.RoundDown. For
                ' example, 800,000 / 1,000,000 × 100 gives 80.00, and 2 / 3 × 100 = 66.666… gives
                ' 66.66.
                calcKekkaList(tableIndex, 19) = Math.RoundDown(B42_C42_D42 / E42_F42_G42_H42 * 100, 2)
                ' The result is capped at 100 for the case where a negative column 18 makes the
                ' denominator smaller than the numerator. For example, 500 / 400 × 100 = 125 is
                ' stored as 100.
                If 100 < calcKekkaList(tableIndex, 19) Then
                    calcKekkaList(tableIndex, 19) = 100
                End If
            End If
        End If

        ' This must run after column 2 was set from IppanKingaku3, because it replaces that value.
        ' When column 9 is negative, its magnitude plus Fhyo2_1Kingaku28F goes to column 2, and
        ' column 9 is cleared.
        If calcKekkaList(tableIndex, 9) < 0 Then
            ' For example, column 9 = −30,000 with Fhyo2_1Kingaku28F = 5,000 gives column 2 =
            ' 35,000 and column 9 = 0.
            calcKekkaList(tableIndex, 2) = calcKekkaList(tableIndex, 9) * -1 + NullReplace.NDec(fuhyo2_1Row.Item("Fhyo2_1Kingaku28F"))
            calcKekkaList(tableIndex, 9) = 0
        End If

        ' This is the same array instance that was passed in, so the caller's calcKekkaList
        ' already holds every value written above. The caller's kazeiHyojunShohizei and the two
        ' member dictionaries were also changed during the call.
        Return calcKekkaList
    End Function

#End Region

End Class
