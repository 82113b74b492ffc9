' Computes, for one client, consumption-tax sales and tax split by business category and by
' tax-rate category, then derives candidate deductible input-tax amounts: a single-category 75
' percent rule, a weighted per-category rule and fifteen two-category combinations.
' JigyoBunruiCalcVR051 first moves the caller's tallied sales and refund amounts onto one code per
' rate when the client is not split by category. It then builds one result row per rate from the
' supplied per-category table, plus a total row ("0") and a subtotal row ("9"). A second pass, in
' row order, computes each row's deduction figures, and the total row's figures pick the method
' and pair that are copied back onto the other rows. The tally dataset passed in is changed in
' place, while the results live in a new dataset that is returned.
Option Strict On

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sh.Data

Partial Public Class ZaiShShohizeiCalcLogic
    Inherits BusinessLogicBase

#Region " ＶＲ051 "
    ''' <summary>
    ''' Rows of the returned table sit in a fixed order that later loops rely on: one per entry of
    ''' ZeiritsuKubunListVR051, then the total row "0", then the subtotal row "9".
    ''' zaiDivideJigyoBunruiCalcVR051Data must list its rows in the same order as
    ''' ZeiritsuKubunListVR051, with at least as many rows, because row j is read by position for
    ''' rate j. totalShohizeiDenpyoKekkaInfoData is both read and rewritten: its amounts may be
    ''' moved between KazeiKbn codes and rows may be added to it.
    ''' </summary>
    Public Function JigyoBunruiCalcVR051(ByVal userContext As UserContextData,
                                         ByVal totalShohizeiDenpyoKekkaInfoData As CZaiTotalShohizeiDenpyoKekkaInfoData,
                                         ByVal zaiDivideJigyoBunruiCalcVR051Data As CZaiDivideJigyoBunruiCalcVR051Data) As CZaiJigyoBunruiCalcKekkaInfo2Data


        ' 顧問先情報と基本情報を取得する
        Dim komonsakiInfoRow As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow = New ZaiFwKomonsakiInfoLogic().GetKomonsakiInfoData(userContext).M_CmmKomonsakiInfo(0)
        Dim basicInfoRow As ZaiBasicInfoData.M_ZaiBasicInfoRow = New ZaiFwBasicInfoLogic().GetBasicInfoData(userContext).M_ZaiBasicInfo(0)

        ' Set to True once any row other than the total row fails the sign checks at the end of
        ' the second pass. That means a negative figure, or a nonzero bad-debt recovery tax. While
        ' it is True, the N-prefixed aggregates on the total and subtotal rows are not computed.
        ' It only ever changes from False to True.
        Dim kazeiUriageRateKokuzeiAri6 As Boolean = False

        ' 事業区分のListを作成する
        Dim codeToNumJigyoKubun As String() = {"11, 21", "12, 22", "13, 23", "14, 24", "15, 25", "16, 26"}
        ' codeToNumJigyoKubun(i) is paired with jigyoKbns(i), the i-th value of the JigyoKbn enum
        ' in the order GetValues returns. That value later becomes a column-name suffix such as
        ' KazeiUriage4, so the enum values must match existing column numbers.
        Dim jigyoKbns As Integer() = DirectCast([Enum].GetValues(GetType(JigyoKbn)), Integer())
        ' Category that receives each rate's uncategorized sales and tax (SonotaKazeiUriage and
        ' SonotaShohizei) in the first pass.
        Dim jigyoKbnNum As Integer = 0
        ' Pairs are scanned from last to first, so the highest-indexed pair that has any tally row
        ' wins. Example: with tally rows coded 12 and 15, index 5 ("16, 26") counts zero and index
        ' 4 ("15, 25") counts one, so jigyoKbnNum becomes jigyoKbns(4).
        For i As Integer = codeToNumJigyoKubun.Length - 1 To 0 Step -1
            If 0 < NullReplace.NDec(totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Compute("COUNT(KazeiKbn)",
                                                                                                String.Format("KazeiKbn IN ({0})",
                                                                                                              codeToNumJigyoKubun(i)
                                                                                                              ))) Then
                jigyoKbnNum = jigyoKbns(i)
                Exit For
            End If
        Next
        ' No pair matched, for instance because the tally table is empty, so category 4 is used.
        ' The same fallback applies if the matched enum value itself is 0.
        If jigyoKbnNum = 0 Then
            jigyoKbnNum = 4
        End If

        ' 税率区分のListを作成する
        Dim zeiritsuKbns As String() = {"1", "2", "3", "4", "5", "0", "9"}

        ' Result dataset returned to the caller. It is created here, so its rows are not shared
        ' with either input dataset.
        Dim zaiJigyoBunruiCalcKekkaInfo2Data1 As CZaiJigyoBunruiCalcKekkaInfo2Data = New CZaiJigyoBunruiCalcKekkaInfo2Data()
        ' Total row, keyed ZeiritsuKbn "0". It exists now so the rate loop can accumulate into it,
        ' but it is added to the table only after the per-rate rows. That places it right after
        ' them by position and keeps it out of the category count taken before the add.
        Dim zaiJigyoBunruiCalcKekkaInfo2Row1 As CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2Row = zaiJigyoBunruiCalcKekkaInfo2Data1.C_ZaiJigyoBunruiCalcKekkaInfo2.NewC_ZaiJigyoBunruiCalcKekkaInfo2Row()
        zaiJigyoBunruiCalcKekkaInfo2Row1.JimushoID = userContext.JimushoID
        zaiJigyoBunruiCalcKekkaInfo2Row1.NaibuID = userContext.Komonsaki.NaibuID
        zaiJigyoBunruiCalcKekkaInfo2Row1.ZeiritsuKbn = "0"
        ' Subtotal row, ZeiritsuKbn "9". It accumulates only rates for which
        ' IsShokeiTargetKazeiKubun is true. Like the total row, it is added after the per-rate
        ' rows, directly behind the total row.
        Dim zaiJigyoBunruiCalcKekkaInfo2Row2 As CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2Row = zaiJigyoBunruiCalcKekkaInfo2Data1.C_ZaiJigyoBunruiCalcKekkaInfo2.NewC_ZaiJigyoBunruiCalcKekkaInfo2Row()
        zaiJigyoBunruiCalcKekkaInfo2Row2.JimushoID = userContext.JimushoID
        zaiJigyoBunruiCalcKekkaInfo2Row2.NaibuID = userContext.Komonsaki.NaibuID
        zaiJigyoBunruiCalcKekkaInfo2Row2.ZeiritsuKbn = "9"

        ' Maps category numbers 1 to 6 to whether any per-rate row has nonzero sales in that
        ' category. It is filled after the rate loop and read by the two-category eligibility
        ' tests.
        Dim uriageConditionDic As New Dictionary(Of Integer, Boolean)

        ' 課税売上高がある事業区分の数
        Dim jigyoTaisyouZeiritsuFlg As Integer = 0

        ' 計算に用いる課税売上 + 譲渡割額の区分コード
        Dim kazeiUriageZeikomiKazeiKbn As String
        Dim kazeiUriageZeinukiKazeiKbn As String

        ' Reused cursor. It holds the current per-rate row in the first loop, the row at each
        ' position in the second loop, and the total row during the final selection.
        Dim zaiJigyoBunruiCalcKekkaInfo2Row As CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2Row

        ' First pass, one iteration per rate in ZeiritsuKubunListVR051 order. That order fixes
        ' each result row's position and the index j into the per-category input table.
        For j As Integer = 0 To ZeiritsuKubunListVR051.Length - 1
            Dim zeiritsuKbn As String = ZeiritsuKubunListVR051(j)
            Dim zeiritsuPercentKokuzei As Decimal = ZeiritsuPercentKokuzeiVR051(j)
            Dim zeirigakuKeisanBunshiKokuzei As Decimal = ZeirigakuKeisanBunshiKokuzeiVR051(j)
            Dim zeirigakuKeisanBunboKokuzei As Decimal = ZeirigakuKeisanBunboKokuzeiVR051(j)

            ' The two filters match the codes listed in KazeiUriageKazeiKbn6Shu (sales) and
            ' TaikaHenkanKazeiKbn6Shu (refunds), limited to the current rate. Both constants are
            ' spliced into an IN list, so they must read as comma-separated codes. Example: a list
            ' "11, 12" at rate "2" gives KazeiKbn IN (11, 12) AND ZeiritsuKbn = '2'.
            kazeiUriageZeikomiKazeiKbn = String.Format("KazeiKbn IN ({0}) AND ZeiritsuKbn = '{1}'", KazeiUriageKazeiKbn6Shu, zeiritsuKbn)

            ' 課税売上_集計のデータが存在したら、対象外返還等対価分
            kazeiUriageZeinukiKazeiKbn = String.Format("KazeiKbn IN ({0}) AND ZeiritsuKbn = '{1}'", TaikaHenkanKazeiKbn6Shu, zeiritsuKbn)

            ' 除外する事業区分が無い場合にセット
            '   事業区分
            If Not komonsakiInfoRow.JigyobunruiKbn Then

                '   ※１事業
                Dim kazeiUriageKazeiKbn As Integer
                ' This block runs only when the client's JigyobunruiKbn flag is False; with the
                ' flag set, the tally is left untouched. kazeiUriageKazeiKbn receives the merged
                ' sales amounts and uriageKazeiKbn2 the merged refund amounts.
                Dim uriageKazeiKbn2 As Integer
                ' Select Case True runs the first case whose flag is set, so when several JigyoKbn
                ' flags are on, the lowest-numbered one decides. Example: JigyoKbn4 set alone
                ' gives codes 14 and 24.
                Select Case True
                    Case komonsakiInfoRow.JigyoKbn1
                        kazeiUriageKazeiKbn = 11
                        uriageKazeiKbn2 = 21
                    Case komonsakiInfoRow.JigyoKbn2
                        kazeiUriageKazeiKbn = 12
                        uriageKazeiKbn2 = 22
                    Case komonsakiInfoRow.JigyoKbn3
                        kazeiUriageKazeiKbn = KessanTsuki
                        uriageKazeiKbn2 = 23
                    Case komonsakiInfoRow.JigyoKbn4
                        kazeiUriageKazeiKbn = 14
                        uriageKazeiKbn2 = 24
                    Case komonsakiInfoRow.JigyoKbn5
                        kazeiUriageKazeiKbn = 15
                        uriageKazeiKbn2 = 25
                    Case komonsakiInfoRow.JigyoKbn6
                        kazeiUriageKazeiKbn = 16
                        uriageKazeiKbn2 = 26
                    ' No JigyoKbn flag is set, so the same codes as the JigyoKbn2 case (12 and 22)
                    ' are used.
                    Case Else
                        kazeiUriageKazeiKbn = 12
                        uriageKazeiKbn2 = 22
                End Select

                ' Two passes per rate, sales filter first and refund filter second. Each pass
                ' gathers every matching tally row's amounts onto one target row.
                Dim shouhizeiRates As String() = {kazeiUriageZeikomiKazeiKbn, kazeiUriageZeinukiKazeiKbn}
                For Each shouhizeiRate As String In shouhizeiRates
                    '売上高_集計 税込金額 , 総額割戻計算をしない 消費税額及び地方消費税額 ,消費税額および地方消費税額_集計，課税対象となる売上高（税抜き），課税売上に係る消費税額
                    Dim zeikomiKingaku As Decimal, zeinukiKingaku As Decimal, zeigakuKingaku As Decimal, furikaegozeinukiKingaku As Decimal, furikaeshohizeiKingaku As Decimal, sonotaKingakku As Decimal
                    ' Running sums for the six amount columns of the rows matched by the current
                    ' filter. They are reset on each pass so sales and refund amounts stay apart.
                    zeikomiKingaku = 0 : zeinukiKingaku = 0 : zeigakuKingaku = 0 : furikaegozeinukiKingaku = 0 : furikaeshohizeiKingaku = 0 : sonotaKingakku = 0

                    ' Rows come from the caller's tally table. When nothing matches, all sums stay
                    ' 0, and the target row is still found or created below and given zero
                    ' amounts.
                    Dim totalShohizeiDenpyoKekkaInfoRows = DirectCast(totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Select(shouhizeiRate), CZaiTotalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfoRow())
                    For Each totalShohizeiDenpyoKekkaInfoItem As CZaiTotalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfoRow In totalShohizeiDenpyoKekkaInfoRows
                        zeikomiKingaku = zeikomiKingaku + totalShohizeiDenpyoKekkaInfoItem.ZeikomiKingaku
                        zeinukiKingaku = zeinukiKingaku + totalShohizeiDenpyoKekkaInfoItem.ZeinukiKingaku
                        zeigakuKingaku = zeigakuKingaku + totalShohizeiDenpyoKekkaInfoItem.ZeigakuKingaku
                        furikaegozeinukiKingaku = furikaegozeinukiKingaku + totalShohizeiDenpyoKekkaInfoItem.FurikaegozeinukiKingaku
                        furikaeshohizeiKingaku = furikaeshohizeiKingaku + totalShohizeiDenpyoKekkaInfoItem.FurikaeshohizeiKingaku
                        sonotaKingakku = sonotaKingakku + totalShohizeiDenpyoKekkaInfoItem.SonotaKingakku

                        ' Each source row is zeroed after its amounts are read, so after the move
                        ' the amounts exist only on the target row. If the target row is itself
                        ' among the matches, it is zeroed here and then receives the full sums
                        ' below, so nothing is counted twice.
                        totalShohizeiDenpyoKekkaInfoItem.ZeikomiKingaku = 0
                        totalShohizeiDenpyoKekkaInfoItem.ZeinukiKingaku = 0
                        totalShohizeiDenpyoKekkaInfoItem.ZeigakuKingaku = 0
                        totalShohizeiDenpyoKekkaInfoItem.FurikaegozeinukiKingaku = 0
                        totalShohizeiDenpyoKekkaInfoItem.FurikaeshohizeiKingaku = 0
                        totalShohizeiDenpyoKekkaInfoItem.SonotaKingakku = 0
                    Next
                    ' The target code is chosen by comparing filter strings: sums from the sales
                    ' filter go to kazeiUriageKazeiKbn, and sums from the refund filter go to
                    ' uriageKazeiKbn2.
                    Dim kazeiUriageKazeiKbn1 As Integer = If(shouhizeiRate.Equals(kazeiUriageZeikomiKazeiKbn), kazeiUriageKazeiKbn, uriageKazeiKbn2)

                    '国租課税売上集計情報
                    Dim totalShohizeiDenpyoKekkaInfoRow As CZaiTotalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfoRow
                    ' Lookup by the tally table's two-part key (KazeiKbn, ZeiritsuKbn). If no row
                    ' has that key, a new row with only the key set is added, and its amounts are
                    ' written just below.
                    totalShohizeiDenpyoKekkaInfoRow = totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.FindByKazeiKbnZeiritsuKbn(kazeiUriageKazeiKbn1, zeiritsuKbn)
                    If totalShohizeiDenpyoKekkaInfoRow Is Nothing Then
                        totalShohizeiDenpyoKekkaInfoRow = totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.NewC_ZaiTotalShohizeiDenpyoKekkaInfoRow
                        totalShohizeiDenpyoKekkaInfoRow.KazeiKbn = kazeiUriageKazeiKbn1
                        totalShohizeiDenpyoKekkaInfoRow.ZeiritsuKbn = zeiritsuKbn
                        totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.AddC_ZaiTotalShohizeiDenpyoKekkaInfoRow(totalShohizeiDenpyoKekkaInfoRow)
                    End If

                    ' This is assignment, not addition, so any amounts on the target row that were
                    ' not among the matched rows are replaced. Example: sales rows coded 11 with
                    ' 6,000 and 15 with 4,000 at rate "2", with target 12, leave rows 11 and 15 at
                    ' 0 and row (12, "2") at ZeikomiKingaku 10,000.
                    totalShohizeiDenpyoKekkaInfoRow.ZeikomiKingaku = zeikomiKingaku
                    totalShohizeiDenpyoKekkaInfoRow.ZeinukiKingaku = zeinukiKingaku
                    totalShohizeiDenpyoKekkaInfoRow.ZeigakuKingaku = zeigakuKingaku
                    totalShohizeiDenpyoKekkaInfoRow.FurikaegozeinukiKingaku = furikaegozeinukiKingaku
                    totalShohizeiDenpyoKekkaInfoRow.FurikaeshohizeiKingaku = furikaeshohizeiKingaku
                    totalShohizeiDenpyoKekkaInfoRow.SonotaKingakku = sonotaKingakku
                Next

            End If

            ' One result row per rate, added to the table at once so that its position equals j.
            ' The second and final passes find it by that position.
            zaiJigyoBunruiCalcKekkaInfo2Row = zaiJigyoBunruiCalcKekkaInfo2Data1.C_ZaiJigyoBunruiCalcKekkaInfo2.NewC_ZaiJigyoBunruiCalcKekkaInfo2Row()
            zaiJigyoBunruiCalcKekkaInfo2Row.JimushoID = userContext.JimushoID
            zaiJigyoBunruiCalcKekkaInfo2Row.NaibuID = userContext.Komonsaki.NaibuID
            zaiJigyoBunruiCalcKekkaInfo2Row.ZeiritsuKbn = zeiritsuKbn
            zaiJigyoBunruiCalcKekkaInfo2Data1.C_ZaiJigyoBunruiCalcKekkaInfo2.AddC_ZaiJigyoBunruiCalcKekkaInfo2Row(zaiJigyoBunruiCalcKekkaInfo2Row)

            '事業分類別課税売上高指定テーブル
            Dim zaiDivideJigyoBunruiCalcVR051Row As CZaiDivideJigyoBunruiCalcVR051Data.C_ZaiDivideJigyoBunruiCalcVR051Row = zaiDivideJigyoBunruiCalcVR051Data.C_ZaiDivideJigyoBunruiCalcVR051(j)
            ' 事業分類別の課税売上高と消費税額を代入する
            zaiJigyoBunruiCalcKekkaInfo2Row.KazeiUriage1 = zaiDivideJigyoBunruiCalcVR051Row.JigyoBunrui_KazeiUriage1
            zaiJigyoBunruiCalcKekkaInfo2Row.KazeiUriage2 = zaiDivideJigyoBunruiCalcVR051Row.JigyoBunrui_KazeiUriage2
            zaiJigyoBunruiCalcKekkaInfo2Row.KazeiUriage3 = zaiDivideJigyoBunruiCalcVR051Row.JigyoBunrui_KazeiUriage3
            zaiJigyoBunruiCalcKekkaInfo2Row.KazeiUriage4 = zaiDivideJigyoBunruiCalcVR051Row.JigyoBunrui_KazeiUriage4
            zaiJigyoBunruiCalcKekkaInfo2Row.KazeiUriage5 = zaiDivideJigyoBunruiCalcVR051Row.JigyoBunrui_KazeiUriage5
            zaiJigyoBunruiCalcKekkaInfo2Row.KazeiUriage6 = zaiDivideJigyoBunruiCalcVR051Row.JigyoBunrui_KazeiUriage6
            ' GokeiKazeiUriage comes straight from the input rather than being summed from the six
            ' categories. The shares computed below are therefore relative to the supplied total.
            zaiJigyoBunruiCalcKekkaInfo2Row.GokeiKazeiUriage = zaiDivideJigyoBunruiCalcVR051Row.JigyoBunrui_GokeiKazeiUriage
            zaiJigyoBunruiCalcKekkaInfo2Row.SonotaKazeiUriage = zaiDivideJigyoBunruiCalcVR051Row.JigyoBunrui_SonotaKazeiUriage
            zaiJigyoBunruiCalcKekkaInfo2Row.Shohizei1 = zaiDivideJigyoBunruiCalcVR051Row.JigyoBunrui_Shohizei1
            zaiJigyoBunruiCalcKekkaInfo2Row.Shohizei2 = zaiDivideJigyoBunruiCalcVR051Row.JigyoBunrui_Shohizei2
            zaiJigyoBunruiCalcKekkaInfo2Row.Shohizei3 = zaiDivideJigyoBunruiCalcVR051Row.JigyoBunrui_Shohizei3
            zaiJigyoBunruiCalcKekkaInfo2Row.Shohizei4 = zaiDivideJigyoBunruiCalcVR051Row.JigyoBunrui_Shohizei4
            zaiJigyoBunruiCalcKekkaInfo2Row.Shohizei5 = zaiDivideJigyoBunruiCalcVR051Row.JigyoBunrui_Shohizei5
            zaiJigyoBunruiCalcKekkaInfo2Row.Shohizei6 = zaiDivideJigyoBunruiCalcVR051Row.JigyoBunrui_Shohizei6
            ' SonotaShohizei is filled from the input's JigyoBunrui_GokeiShouhizei column.
            ' JigyoBunrui_SonotaShohizei feeds the tax-base figure further down instead.
            zaiJigyoBunruiCalcKekkaInfo2Row.SonotaShohizei = zaiDivideJigyoBunruiCalcVR051Row.JigyoBunrui_GokeiShouhizei
            ' 課税売上割合の計算
            If zaiJigyoBunruiCalcKekkaInfo2Row.GokeiKazeiUriage <> 0 Then
                ' Per-rate category shares, in percent with one decimal. They are computed before
                ' the uncategorized sales are folded in below, so they leave SonotaKazeiUriage
                ' out. Example: KazeiUriage1 of 3,000 out of a 4,000 total gives 75.0. The 75
                ' percent tests later read the total row's shares, not these.
                zaiJigyoBunruiCalcKekkaInfo2Row.UriageRate1 = Math.RoundDown(zaiJigyoBunruiCalcKekkaInfo2Row.KazeiUriage1 / zaiJigyoBunruiCalcKekkaInfo2Row.GokeiKazeiUriage * 100, 1)
                zaiJigyoBunruiCalcKekkaInfo2Row.UriageRate2 = Math.RoundDown(zaiJigyoBunruiCalcKekkaInfo2Row.KazeiUriage2 / zaiJigyoBunruiCalcKekkaInfo2Row.GokeiKazeiUriage * 100, 1)
                zaiJigyoBunruiCalcKekkaInfo2Row.UriageRate3 = Math.RoundDown(zaiJigyoBunruiCalcKekkaInfo2Row.KazeiUriage3 / zaiJigyoBunruiCalcKekkaInfo2Row.GokeiKazeiUriage * 100, 1)
                zaiJigyoBunruiCalcKekkaInfo2Row.UriageRate4 = Math.RoundDown(zaiJigyoBunruiCalcKekkaInfo2Row.KazeiUriage4 / zaiJigyoBunruiCalcKekkaInfo2Row.GokeiKazeiUriage * 100, 1)
                zaiJigyoBunruiCalcKekkaInfo2Row.UriageRate5 = Math.RoundDown(zaiJigyoBunruiCalcKekkaInfo2Row.KazeiUriage5 / zaiJigyoBunruiCalcKekkaInfo2Row.GokeiKazeiUriage * 100, 1)
                zaiJigyoBunruiCalcKekkaInfo2Row.UriageRate6 = Math.RoundDown(zaiJigyoBunruiCalcKekkaInfo2Row.KazeiUriage6 / zaiJigyoBunruiCalcKekkaInfo2Row.GokeiKazeiUriage * 100, 1)
            Else
                ' A zero supplied total sets every share to 0 instead of dividing by zero.
                zaiJigyoBunruiCalcKekkaInfo2Row.UriageRate1 = 0
                zaiJigyoBunruiCalcKekkaInfo2Row.UriageRate2 = 0
                zaiJigyoBunruiCalcKekkaInfo2Row.UriageRate3 = 0
                zaiJigyoBunruiCalcKekkaInfo2Row.UriageRate4 = 0
                zaiJigyoBunruiCalcKekkaInfo2Row.UriageRate5 = 0
                zaiJigyoBunruiCalcKekkaInfo2Row.UriageRate6 = 0
            End If
            ' 課税標準に対する消費税額
            zaiJigyoBunruiCalcKekkaInfo2Row.KazeiHyojunShohizei = zaiDivideJigyoBunruiCalcVR051Row.JigyoBunrui_SonotaShohizei + zaiDivideJigyoBunruiCalcVR051Row.JigyoBunrui_SonotaShohizei_Add
            ' 課税標準に対する消費税額を合計行に加算
            zaiJigyoBunruiCalcKekkaInfo2Row1.KazeiHyojunShohizei = zaiJigyoBunruiCalcKekkaInfo2Row1.KazeiHyojunShohizei + zaiJigyoBunruiCalcKekkaInfo2Row.KazeiHyojunShohizei
            ' The tax base for this rate is the input's SonotaShohizei plus SonotaShohizei_Add. It
            ' is added to the total row for every rate, but to the subtotal row only for rates
            ' that IsShokeiTargetKazeiKubun accepts.
            If IsShokeiTargetKazeiKubun(zeiritsuKbn) Then
                zaiJigyoBunruiCalcKekkaInfo2Row2.KazeiHyojunShohizei = zaiJigyoBunruiCalcKekkaInfo2Row2.KazeiHyojunShohizei + zaiJigyoBunruiCalcKekkaInfo2Row.KazeiHyojunShohizei
            End If
            ' The two statements after this one add the rate's uncategorized sales and tax into
            ' category jigyoKbnNum, using column names built from that number. Example: with
            ' jigyoKbnNum 4, KazeiUriage4 of 2,000 and SonotaKazeiUriage of 500, KazeiUriage4
            ' becomes 2,500, and Shohizei4 grows by SonotaShohizei in the same way.
            zaiDivideJigyoBunruiCalcVR051Row = Nothing

            ' その他の課税売上高を該当する事業区分に加算する
            zaiJigyoBunruiCalcKekkaInfo2Row(String.Format("KazeiUriage{0}", jigyoKbnNum)) = NullReplace.NDec(zaiJigyoBunruiCalcKekkaInfo2Row(String.Format("KazeiUriage{0}", jigyoKbnNum))) + zaiJigyoBunruiCalcKekkaInfo2Row.SonotaKazeiUriage
            ' 消費税額
            zaiJigyoBunruiCalcKekkaInfo2Row(String.Format("Shohizei{0}", jigyoKbnNum)) = NullReplace.NDec(zaiJigyoBunruiCalcKekkaInfo2Row(String.Format("Shohizei{0}", jigyoKbnNum))) + zaiJigyoBunruiCalcKekkaInfo2Row.SonotaShohizei

            ' 正の消費税額を合計する
            zaiJigyoBunruiCalcKekkaInfo2Row.GokeiUriageRate = 100
            ' GokeiUriageRate is set to 100 on every per-rate row regardless of its sales.
            ' GokeiShouhizei adds only positive category taxes, taken after the fold above, so a
            ' negative category neither adds nor subtracts. Example: taxes of 3,000, -200 and
            ' 1,000 give 4,000.
            For Each Shouhizei As Decimal In {zaiJigyoBunruiCalcKekkaInfo2Row.Shohizei1, zaiJigyoBunruiCalcKekkaInfo2Row.Shohizei2, zaiJigyoBunruiCalcKekkaInfo2Row.Shohizei3, zaiJigyoBunruiCalcKekkaInfo2Row.Shohizei4, zaiJigyoBunruiCalcKekkaInfo2Row.Shohizei5, zaiJigyoBunruiCalcKekkaInfo2Row.Shohizei6}
                If 0 < Shouhizei Then
                    zaiJigyoBunruiCalcKekkaInfo2Row.GokeiShouhizei = zaiJigyoBunruiCalcKekkaInfo2Row.GokeiShouhizei + Shouhizei
                End If
            Next

            ' 合計行に加算する
            zaiJigyoBunruiCalcKekkaInfo2Row1.KazeiUriage1 += zaiJigyoBunruiCalcKekkaInfo2Row.KazeiUriage1
            ' Every rate is added into the total row with its signs kept. Negatives are clamped
            ' only after the loop, and only on the total row.
            zaiJigyoBunruiCalcKekkaInfo2Row1.KazeiUriage2 += zaiJigyoBunruiCalcKekkaInfo2Row.KazeiUriage2
            zaiJigyoBunruiCalcKekkaInfo2Row1.KazeiUriage3 += zaiJigyoBunruiCalcKekkaInfo2Row.KazeiUriage3
            zaiJigyoBunruiCalcKekkaInfo2Row1.KazeiUriage4 += zaiJigyoBunruiCalcKekkaInfo2Row.KazeiUriage4
            zaiJigyoBunruiCalcKekkaInfo2Row1.KazeiUriage5 += zaiJigyoBunruiCalcKekkaInfo2Row.KazeiUriage5
            zaiJigyoBunruiCalcKekkaInfo2Row1.KazeiUriage6 += zaiJigyoBunruiCalcKekkaInfo2Row.KazeiUriage6
            ' The total row's GokeiKazeiUriage is the sum of the supplied per-rate totals, not the
            ' sum of its six categories.
            zaiJigyoBunruiCalcKekkaInfo2Row1.GokeiKazeiUriage += zaiJigyoBunruiCalcKekkaInfo2Row.GokeiKazeiUriage
            zaiJigyoBunruiCalcKekkaInfo2Row1.SonotaKazeiUriage += zaiJigyoBunruiCalcKekkaInfo2Row.SonotaKazeiUriage
            zaiJigyoBunruiCalcKekkaInfo2Row1.Shohizei1 += zaiJigyoBunruiCalcKekkaInfo2Row.Shohizei1
            zaiJigyoBunruiCalcKekkaInfo2Row1.Shohizei2 += zaiJigyoBunruiCalcKekkaInfo2Row.Shohizei2
            zaiJigyoBunruiCalcKekkaInfo2Row1.Shohizei3 += zaiJigyoBunruiCalcKekkaInfo2Row.Shohizei3
            zaiJigyoBunruiCalcKekkaInfo2Row1.Shohizei4 += zaiJigyoBunruiCalcKekkaInfo2Row.Shohizei4
            zaiJigyoBunruiCalcKekkaInfo2Row1.Shohizei5 += zaiJigyoBunruiCalcKekkaInfo2Row.Shohizei5
            zaiJigyoBunruiCalcKekkaInfo2Row1.Shohizei6 += zaiJigyoBunruiCalcKekkaInfo2Row.Shohizei6
            zaiJigyoBunruiCalcKekkaInfo2Row1.SonotaShohizei += zaiJigyoBunruiCalcKekkaInfo2Row.SonotaShohizei

            ' The subtotal row receives the same sums, but only for the selected rates. Unlike the
            ' total row, its values are never clamped to zero afterwards.
            If IsShokeiTargetKazeiKubun(zeiritsuKbn) Then
                zaiJigyoBunruiCalcKekkaInfo2Row2.KazeiUriage1 += zaiJigyoBunruiCalcKekkaInfo2Row.KazeiUriage1
                zaiJigyoBunruiCalcKekkaInfo2Row2.KazeiUriage2 += zaiJigyoBunruiCalcKekkaInfo2Row.KazeiUriage2
                zaiJigyoBunruiCalcKekkaInfo2Row2.KazeiUriage3 += zaiJigyoBunruiCalcKekkaInfo2Row.KazeiUriage3
                zaiJigyoBunruiCalcKekkaInfo2Row2.KazeiUriage4 += zaiJigyoBunruiCalcKekkaInfo2Row.KazeiUriage4
                zaiJigyoBunruiCalcKekkaInfo2Row2.KazeiUriage5 += zaiJigyoBunruiCalcKekkaInfo2Row.KazeiUriage5
                zaiJigyoBunruiCalcKekkaInfo2Row2.KazeiUriage6 += zaiJigyoBunruiCalcKekkaInfo2Row.KazeiUriage6
                zaiJigyoBunruiCalcKekkaInfo2Row2.GokeiKazeiUriage += zaiJigyoBunruiCalcKekkaInfo2Row.GokeiKazeiUriage
                zaiJigyoBunruiCalcKekkaInfo2Row2.SonotaKazeiUriage += zaiJigyoBunruiCalcKekkaInfo2Row.SonotaKazeiUriage
                zaiJigyoBunruiCalcKekkaInfo2Row2.Shohizei1 += zaiJigyoBunruiCalcKekkaInfo2Row.Shohizei1
                zaiJigyoBunruiCalcKekkaInfo2Row2.Shohizei2 += zaiJigyoBunruiCalcKekkaInfo2Row.Shohizei2
                zaiJigyoBunruiCalcKekkaInfo2Row2.Shohizei3 += zaiJigyoBunruiCalcKekkaInfo2Row.Shohizei3
                zaiJigyoBunruiCalcKekkaInfo2Row2.Shohizei4 += zaiJigyoBunruiCalcKekkaInfo2Row.Shohizei4
                zaiJigyoBunruiCalcKekkaInfo2Row2.Shohizei5 += zaiJigyoBunruiCalcKekkaInfo2Row.Shohizei5
                zaiJigyoBunruiCalcKekkaInfo2Row2.Shohizei6 += zaiJigyoBunruiCalcKekkaInfo2Row.Shohizei6
                zaiJigyoBunruiCalcKekkaInfo2Row2.SonotaShohizei += zaiJigyoBunruiCalcKekkaInfo2Row.SonotaShohizei
            End If

        Next

        ' 課税売上高 ＜ 0 ならば 0 を格納する
        For i As Integer = 1 To 6 Step 1
            ' Clamping applies only to the total row and happens before its shares are computed. A
            ' category whose sales or tax summed below zero therefore ends at 0 on the total row.
            If NullReplace.NDec(zaiJigyoBunruiCalcKekkaInfo2Row1.Item(String.Format("KazeiUriage{0}", i))) < 0 Then
                zaiJigyoBunruiCalcKekkaInfo2Row1.Item(String.Format("KazeiUriage{0}", i)) = 0D
            End If
            If NullReplace.NDec(zaiJigyoBunruiCalcKekkaInfo2Row1.Item(String.Format("Shohizei{0}", i))) < 0 Then
                zaiJigyoBunruiCalcKekkaInfo2Row1.Item(String.Format("Shohizei{0}", i)) = 0D
            End If

            ' 課税売上高がある事業区分の数
            If 0 < NullReplace.NInt(zaiJigyoBunruiCalcKekkaInfo2Data1.C_ZaiJigyoBunruiCalcKekkaInfo2.Compute("COUNT(ZeiritsuKbn)", String.Format("KazeiUriage{0} <> 0", i))) Then
                ' COUNT at this point sees only the per-rate rows, because the total and subtotal
                ' rows are added after this loop. A category counts as present when any rate has
                ' nonzero sales in it, including negative sales. Example: sales only in categories
                ' 1, 2 and 5 give True for 1, 2 and 5 and a jigyoTaisyouZeiritsuFlg of 3.
                uriageConditionDic(i) = True
                jigyoTaisyouZeiritsuFlg += 1
            Else
                uriageConditionDic(i) = False
            End If
        Next

        ' 消費税額合計の合計額
        For Each Shouhizei As Decimal In {zaiJigyoBunruiCalcKekkaInfo2Row1.Shohizei1, zaiJigyoBunruiCalcKekkaInfo2Row1.Shohizei2, zaiJigyoBunruiCalcKekkaInfo2Row1.Shohizei3, zaiJigyoBunruiCalcKekkaInfo2Row1.Shohizei4, zaiJigyoBunruiCalcKekkaInfo2Row1.Shohizei5, zaiJigyoBunruiCalcKekkaInfo2Row1.Shohizei6}
            ' The total row's tax sum adds all six categories. Since they were clamped above, the
            ' result equals a positive-only sum.
            zaiJigyoBunruiCalcKekkaInfo2Row1.GokeiShouhizei = zaiJigyoBunruiCalcKekkaInfo2Row1.GokeiShouhizei + Shouhizei
        Next
        ' The subtotal row was not clamped, so negative category taxes are filtered out here
        ' instead.
        For Each Shouhizei As Decimal In {zaiJigyoBunruiCalcKekkaInfo2Row2.Shohizei1, zaiJigyoBunruiCalcKekkaInfo2Row2.Shohizei2, zaiJigyoBunruiCalcKekkaInfo2Row2.Shohizei3, zaiJigyoBunruiCalcKekkaInfo2Row2.Shohizei4, zaiJigyoBunruiCalcKekkaInfo2Row2.Shohizei5, zaiJigyoBunruiCalcKekkaInfo2Row2.Shohizei6}
            If 0 < Shouhizei Then
                zaiJigyoBunruiCalcKekkaInfo2Row2.GokeiShouhizei = zaiJigyoBunruiCalcKekkaInfo2Row2.GokeiShouhizei + Shouhizei
            End If
        Next

        ' 課税売上高の合計　< 0 なら 0 を格納する
        If zaiJigyoBunruiCalcKekkaInfo2Row1.GokeiKazeiUriage < 0 Then
            ' The total is clamped before the shares below use it as a divisor. A clamped total of
            ' 0 makes every share 0.
            zaiJigyoBunruiCalcKekkaInfo2Row1.GokeiKazeiUriage = 0
        End If

        ' 課税売上高（譲渡割額を除く）(国税)の合計　< 0 なら 0 を格納する
        If zaiJigyoBunruiCalcKekkaInfo2Row1.SonotaKazeiUriage < 0 Then
            zaiJigyoBunruiCalcKekkaInfo2Row1.SonotaKazeiUriage = 0
        End If

        ' 消費税額の合計　< 0 なら 0 を格納する
        If zaiJigyoBunruiCalcKekkaInfo2Row1.GokeiShouhizei < 0 Then
            zaiJigyoBunruiCalcKekkaInfo2Row1.GokeiShouhizei = 0
        End If

        ' 消費税額(国税)の合計　< 0 なら 0 を格納する
        If zaiJigyoBunruiCalcKekkaInfo2Row1.SonotaShohizei < 0 Then
            zaiJigyoBunruiCalcKekkaInfo2Row1.SonotaShohizei = 0
        End If

        ' 課税売上割合
        For i As Integer = 1 To 6 Step 1
            ' 課税売上高がある　かつ　課税売上高の合計がゼロでない
            If NullReplace.NDec(zaiJigyoBunruiCalcKekkaInfo2Row1.Item(String.Format("KazeiUriage{0}", i))) <> 0 AndAlso zaiJigyoBunruiCalcKekkaInfo2Row1.GokeiKazeiUriage <> 0 Then
                ' A share is kept only when both the category and the total are nonzero, and
                ' anything above 100 is cut to 100. That happens when the supplied total is
                ' smaller than one category's sales. Example: KazeiUriage2 of 900 out of 1,200
                ' gives 75.0, which passes the 75 percent tests; KazeiUriage1 of 1,500 out of
                ' 1,200 gives 125.0, stored as 100.
                zaiJigyoBunruiCalcKekkaInfo2Row1.Item(String.Format("UriageRate{0}", i)) = Math.RoundDown(NullReplace.NDec(zaiJigyoBunruiCalcKekkaInfo2Row1.Item(String.Format("KazeiUriage{0}", i))) / zaiJigyoBunruiCalcKekkaInfo2Row1.GokeiKazeiUriage * 100, 1)
                ' 課税売上割合が100 < 課税売上割合なら　課税売上割合に 100 をセット
                If 100 < NullReplace.NDec(zaiJigyoBunruiCalcKekkaInfo2Row1.Item(String.Format("UriageRate{0}", i))) Then zaiJigyoBunruiCalcKekkaInfo2Row1.Item(String.Format("UriageRate{0}", i)) = 100D
            Else
                ' The share is zero whenever the category or the total is zero, which also avoids
                ' dividing by zero.
                zaiJigyoBunruiCalcKekkaInfo2Row1.Item(String.Format("UriageRate{0}", i)) = 0D
            End If
        Next

        ' 課税売上割合が0の場合
        If zaiJigyoBunruiCalcKekkaInfo2Row1.GokeiKazeiUriage = 0 Then
            ' The total row's GokeiUriageRate is 0 when there are no sales and 100 otherwise.
            zaiJigyoBunruiCalcKekkaInfo2Row1.GokeiUriageRate = 0
        Else
            zaiJigyoBunruiCalcKekkaInfo2Row1.GokeiUriageRate = 100
        End If

        ' The total row is added only now, so it lands at position ZeiritsuKubunListVR051.Length
        ' with the subtotal row right after it. These positions match the "0" and "9" entries of
        ' zeiritsuKbns only when the rate list holds "1" to "5" in that order.
        zaiJigyoBunruiCalcKekkaInfo2Data1.C_ZaiJigyoBunruiCalcKekkaInfo2.AddC_ZaiJigyoBunruiCalcKekkaInfo2Row(zaiJigyoBunruiCalcKekkaInfo2Row1)
        zaiJigyoBunruiCalcKekkaInfo2Data1.C_ZaiJigyoBunruiCalcKekkaInfo2.AddC_ZaiJigyoBunruiCalcKekkaInfo2Row(zaiJigyoBunruiCalcKekkaInfo2Row2)

        ' Second pass, by position. i selects the label in zeiritsuKbns, the row at index i and
        ' the entries of the rate factor arrays. Per-rate rows come first, so by the time i
        ' reaches the total and subtotal rows, their bad-debt and refund sums are complete.
        For i As Integer = 0 To zeiritsuKbns.Length - 1
            Dim zeiritsuKbn As String = zeiritsuKbns(i)
            zaiJigyoBunruiCalcKekkaInfo2Row = zaiJigyoBunruiCalcKekkaInfo2Data1.C_ZaiJigyoBunruiCalcKekkaInfo2(i)
            ' The total and subtotal rows skip this block. Their bad-debt and refund amounts are
            ' just the sums accumulated from the rate rows.
            If Not zeiritsuKbn.Equals("0") AndAlso Not ("9").Equals(zeiritsuKbn) Then
                Dim zeiritsuPercentKokuzei As Decimal = ZeiritsuPercentKokuzeiVR051(i)
                Dim zeirigakuKeisanBunboKokuzei As Decimal = ZeirigakuKeisanBunboKokuzeiVR051(i)

                ' 課税売上割戻し等（国税）に係る消費税額
                zaiJigyoBunruiCalcKekkaInfo2Row.KasidaoreKaishuShohizei = Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(37), zeiritsuKbn) _
                                                                                            + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", CStr(37), zeiritsuKbn) _
                                                                                            + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(37), zeiritsuKbn)) * zeiritsuPercentKokuzei / zeirigakuKeisanBunboKokuzei, 0)
                ' Bad-debt recovery tax for this rate: the three amounts TotalShohizeiDenpyoCalc
                ' returns for KazeiKbn 37 are added, scaled by the rate's percent and divisor, and
                ' rounded down with no decimals. Example: a combined 11,050 with factors 6 and 100
                ' gives 663. The tally is read as the first pass left it.
                zaiJigyoBunruiCalcKekkaInfo2Row1.KasidaoreKaishuShohizei = zaiJigyoBunruiCalcKekkaInfo2Row1.KasidaoreKaishuShohizei + zaiJigyoBunruiCalcKekkaInfo2Row.KasidaoreKaishuShohizei
                If IsShokeiTargetKazeiKubun(zeiritsuKbn) Then
                    zaiJigyoBunruiCalcKekkaInfo2Row2.KasidaoreKaishuShohizei = zaiJigyoBunruiCalcKekkaInfo2Row2.KasidaoreKaishuShohizei + zaiJigyoBunruiCalcKekkaInfo2Row.KasidaoreKaishuShohizei
                End If

                ' 売上対価の返還等
                zaiJigyoBunruiCalcKekkaInfo2Row.UriageTaikaHenkan = Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TaikaHenkanKazeiKbn6Shu, zeiritsuKbn) _
                                                                                            + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", TaikaHenkanKazeiKbn6Shu, zeiritsuKbn) _
                                                                                            + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TaikaHenkanKazeiKbn6Shu, zeiritsuKbn)) * zeiritsuPercentKokuzei / zeirigakuKeisanBunboKokuzei, 0)
                ' Refund of sales consideration for this rate, computed the same way from the
                ' codes in TaikaHenkanKazeiKbn6Shu. It reads the tally after the first pass has
                ' moved refund amounts onto their target codes.
                zaiJigyoBunruiCalcKekkaInfo2Row1.UriageTaikaHenkan = zaiJigyoBunruiCalcKekkaInfo2Row1.UriageTaikaHenkan + zaiJigyoBunruiCalcKekkaInfo2Row.UriageTaikaHenkan
                If IsShokeiTargetKazeiKubun(zeiritsuKbn) Then
                    zaiJigyoBunruiCalcKekkaInfo2Row2.UriageTaikaHenkan = zaiJigyoBunruiCalcKekkaInfo2Row2.UriageTaikaHenkan + zaiJigyoBunruiCalcKekkaInfo2Row.UriageTaikaHenkan
                End If
            End If

            ' 控除対象仕入税額に係る消費税額
            zaiJigyoBunruiCalcKekkaInfo2Row.KojoTaishouShiireZeigakuShohizei = zaiJigyoBunruiCalcKekkaInfo2Row.KazeiHyojunShohizei + zaiJigyoBunruiCalcKekkaInfo2Row.KasidaoreKaishuShohizei - zaiJigyoBunruiCalcKekkaInfo2Row.UriageTaikaHenkan
            ' 控除対象仕入税額に係る消費税額がマイナスならばゼロをセット
            If zaiJigyoBunruiCalcKekkaInfo2Row.KojoTaishouShiireZeigakuShohizei < 0 Then
                ' Deductible base equals tax base plus bad-debt recovery tax minus refunds,
                ' floored at 0. Example: 50,000 + 663 - 2,000 = 48,663; with refunds of 60,000 the
                ' result would be 0.
                zaiJigyoBunruiCalcKekkaInfo2Row.KojoTaishouShiireZeigakuShohizei = 0
            End If

            ' 除外する事業区分が無い場合にセット
            '   事業区分
            If Not komonsakiInfoRow.JigyobunruiKbn Then

                '   ※１事業
                Select Case True
                    ' Single-business rule. The first category, checked from 1 to 6, whose
                    ' total-row share reaches 75 sets a multiplier from 0.9 down to 0.4. Example:
                    ' total-row shares of 20.0 and 80.0 for categories 1 and 2 give 48,663 × 0.8 =
                    ' 38,930.4, rounded down to 38,930. When no share reaches 75, this branch
                    ' assigns nothing.
                    Case 75 <= zaiJigyoBunruiCalcKekkaInfo2Row1.UriageRate1
                        zaiJigyoBunruiCalcKekkaInfo2Row.GensokuKeisanZeigaku = Math.RoundDown(zaiJigyoBunruiCalcKekkaInfo2Row.KojoTaishouShiireZeigakuShohizei * 0.9D, 0)
                    Case 75 <= zaiJigyoBunruiCalcKekkaInfo2Row1.UriageRate2
                        zaiJigyoBunruiCalcKekkaInfo2Row.GensokuKeisanZeigaku = Math.RoundDown(zaiJigyoBunruiCalcKekkaInfo2Row.KojoTaishouShiireZeigakuShohizei * 0.8D, 0)
                    Case 75 <= zaiJigyoBunruiCalcKekkaInfo2Row1.UriageRate3
                        zaiJigyoBunruiCalcKekkaInfo2Row.GensokuKeisanZeigaku = Math.RoundDown(zaiJigyoBunruiCalcKekkaInfo2Row.KojoTaishouShiireZeigakuShohizei * 0.7D, 0)
                    Case 75 <= zaiJigyoBunruiCalcKekkaInfo2Row1.UriageRate4
                        zaiJigyoBunruiCalcKekkaInfo2Row.GensokuKeisanZeigaku = Math.RoundDown(zaiJigyoBunruiCalcKekkaInfo2Row.KojoTaishouShiireZeigakuShohizei * 0.6D, 0)
                    Case 75 <= zaiJigyoBunruiCalcKekkaInfo2Row1.UriageRate5
                        zaiJigyoBunruiCalcKekkaInfo2Row.GensokuKeisanZeigaku = Math.RoundDown(zaiJigyoBunruiCalcKekkaInfo2Row.KojoTaishouShiireZeigakuShohizei * 0.5D, 0)
                    Case 75 <= zaiJigyoBunruiCalcKekkaInfo2Row1.UriageRate6
                        zaiJigyoBunruiCalcKekkaInfo2Row.GensokuKeisanZeigaku = Math.RoundDown(zaiJigyoBunruiCalcKekkaInfo2Row.KojoTaishouShiireZeigakuShohizei * 0.4D, 0)
                End Select


            Else
                '   事業分類別
                ' 消費税額がある場合にセット
                If zaiJigyoBunruiCalcKekkaInfo2Row.GokeiShouhizei <> 0 Then
                    ' Per-category rule. Each category's tax is passed through minusToZero,
                    ' multiplied by its rate (0.9 down to 0.4) and rounded down; these are summed
                    ' and divided by the row's positive-tax total. Example: Shohizei1 of 3,000 and
                    ' Shohizei2 of 1,000 with GokeiShouhizei of 4,000 give 2,700 + 800 = 3,500,
                    ' and 48,000 × 3,500 / 4,000 = 42,000.
                    zaiJigyoBunruiCalcKekkaInfo2Row.GensokuKeisanZeigaku = Math.RoundDown(zaiJigyoBunruiCalcKekkaInfo2Row.KojoTaishouShiireZeigakuShohizei * (Math.RoundDown(minusToZero(zaiJigyoBunruiCalcKekkaInfo2Row.Shohizei1) * 0.9D, 0) _
                                                                                                                     + Math.RoundDown(minusToZero(zaiJigyoBunruiCalcKekkaInfo2Row.Shohizei2) * 0.8D, 0) _
                                                                                                                     + Math.RoundDown(minusToZero(zaiJigyoBunruiCalcKekkaInfo2Row.Shohizei3) * 0.7D, 0) _
                                                                                                                     + Math.RoundDown(minusToZero(zaiJigyoBunruiCalcKekkaInfo2Row.Shohizei4) * 0.6D, 0) _
                                                                                                                     + Math.RoundDown(minusToZero(zaiJigyoBunruiCalcKekkaInfo2Row.Shohizei5) * 0.5D, 0) _
                                                                                                                     + Math.RoundDown(minusToZero(zaiJigyoBunruiCalcKekkaInfo2Row.Shohizei6) * 0.4D, 0)) _
                                                                             / zaiJigyoBunruiCalcKekkaInfo2Row.GokeiShouhizei, 0)
                Else
                    ' With no positive category tax, the weighted share would divide by zero, so
                    ' the amount is 0.
                    zaiJigyoBunruiCalcKekkaInfo2Row.GensokuKeisanZeigaku = 0
                End If
            End If

            ' Records which category first reaches a 75 percent share on the total row, using the
            ' same 1-to-6 order as above. It is null when no category does.
            Select Case True
                Case 75 <= zaiJigyoBunruiCalcKekkaInfo2Row1.UriageRate1
                    zaiJigyoBunruiCalcKekkaInfo2Row.TekiyoMinashiShiireRate = "1"
                Case 75 <= zaiJigyoBunruiCalcKekkaInfo2Row1.UriageRate2
                    zaiJigyoBunruiCalcKekkaInfo2Row.TekiyoMinashiShiireRate = "2"
                Case 75 <= zaiJigyoBunruiCalcKekkaInfo2Row1.UriageRate3
                    zaiJigyoBunruiCalcKekkaInfo2Row.TekiyoMinashiShiireRate = "3"
                Case 75 <= zaiJigyoBunruiCalcKekkaInfo2Row1.UriageRate4
                    zaiJigyoBunruiCalcKekkaInfo2Row.TekiyoMinashiShiireRate = "4"
                Case 75 <= zaiJigyoBunruiCalcKekkaInfo2Row1.UriageRate5
                    zaiJigyoBunruiCalcKekkaInfo2Row.TekiyoMinashiShiireRate = "5"
                Case 75 <= zaiJigyoBunruiCalcKekkaInfo2Row1.UriageRate6
                    zaiJigyoBunruiCalcKekkaInfo2Row.TekiyoMinashiShiireRate = "6"
                Case Else
                    zaiJigyoBunruiCalcKekkaInfo2Row.SetTekiyoMinashiShiireRateNull()
            End Select

            '   今回計算
            ' 事業区分が２つ以上の場合にセット
            If 1 < jigyoTaisyouZeiritsuFlg Then
                ' Sanshutsu21 repeats the single-category 75 percent calculation, but only when at
                ' least two categories have sales. With one category or none it is null.
                Select Case True
                    Case 75 <= zaiJigyoBunruiCalcKekkaInfo2Row1.UriageRate1
                        zaiJigyoBunruiCalcKekkaInfo2Row.Sanshutsu21 = Math.RoundDown(zaiJigyoBunruiCalcKekkaInfo2Row.KojoTaishouShiireZeigakuShohizei * 0.9D, 0)
                    Case 75 <= zaiJigyoBunruiCalcKekkaInfo2Row1.UriageRate2
                        zaiJigyoBunruiCalcKekkaInfo2Row.Sanshutsu21 = Math.RoundDown(zaiJigyoBunruiCalcKekkaInfo2Row.KojoTaishouShiireZeigakuShohizei * 0.8D, 0)
                    Case 75 <= zaiJigyoBunruiCalcKekkaInfo2Row1.UriageRate3
                        zaiJigyoBunruiCalcKekkaInfo2Row.Sanshutsu21 = Math.RoundDown(zaiJigyoBunruiCalcKekkaInfo2Row.KojoTaishouShiireZeigakuShohizei * 0.7D, 0)
                    Case 75 <= zaiJigyoBunruiCalcKekkaInfo2Row1.UriageRate4
                        zaiJigyoBunruiCalcKekkaInfo2Row.Sanshutsu21 = Math.RoundDown(zaiJigyoBunruiCalcKekkaInfo2Row.KojoTaishouShiireZeigakuShohizei * 0.6D, 0)
                    Case 75 <= zaiJigyoBunruiCalcKekkaInfo2Row1.UriageRate5
                        zaiJigyoBunruiCalcKekkaInfo2Row.Sanshutsu21 = Math.RoundDown(zaiJigyoBunruiCalcKekkaInfo2Row.KojoTaishouShiireZeigakuShohizei * 0.5D, 0)
                    Case 75 <= zaiJigyoBunruiCalcKekkaInfo2Row1.UriageRate6
                        zaiJigyoBunruiCalcKekkaInfo2Row.Sanshutsu21 = Math.RoundDown(zaiJigyoBunruiCalcKekkaInfo2Row.KojoTaishouShiireZeigakuShohizei * 0.4D, 0)
                    Case Else
                        zaiJigyoBunruiCalcKekkaInfo2Row.SetSanshutsu21Null()
                End Select
            Else
                zaiJigyoBunruiCalcKekkaInfo2Row.SetSanshutsu21Null()
            End If

            '   今回計算
            If 2 < jigyoTaisyouZeiritsuFlg Then
                ' The fifteen two-category amounts need three or more categories with sales; with
                ' fewer they are null (see below). With enough categories but zero total sales or
                ' zero row tax, they are all 0.
                If zaiJigyoBunruiCalcKekkaInfo2Row1.GokeiKazeiUriage <> 0 AndAlso zaiJigyoBunruiCalcKekkaInfo2Row.GokeiShouhizei <> 0 Then
                    ' Pair (1, 2) goes to Sanshutsu22. Both categories need sales, and their
                    ' combined total-row sales must be at least 0.75 of the total; this is a
                    ' ratio, not a percent. Category 1 tax keeps its 0.9 rate and all other
                    ' positive tax takes category 2's 0.8. Example: 6,000 + 2,000 of 10,000 sales
                    ' qualifies; tax 3,000 of 4,000 with base 48,000 gives (2,700 + 800) × 48,000
                    ' / 4,000 = 42,000.
                    If uriageConditionDic(1) AndAlso uriageConditionDic(2) AndAlso 0.75D <= (zaiJigyoBunruiCalcKekkaInfo2Row1.KazeiUriage1 + zaiJigyoBunruiCalcKekkaInfo2Row1.KazeiUriage2) / zaiJigyoBunruiCalcKekkaInfo2Row1.GokeiKazeiUriage Then
                        zaiJigyoBunruiCalcKekkaInfo2Row.Sanshutsu22 = Math.RoundDown(zaiJigyoBunruiCalcKekkaInfo2Row.KojoTaishouShiireZeigakuShohizei * (Math.RoundDown(minusToZero(zaiJigyoBunruiCalcKekkaInfo2Row.Shohizei1) * 0.9D, 0) _
                                                                             + Math.RoundDown((zaiJigyoBunruiCalcKekkaInfo2Row.GokeiShouhizei - minusToZero(zaiJigyoBunruiCalcKekkaInfo2Row.Shohizei1)) * 0.8D, 0)) _
                                                                             / zaiJigyoBunruiCalcKekkaInfo2Row.GokeiShouhizei, 0)
                    Else
                        ' An ineligible pair gets 0 rather than null, so it still sums as a number
                        ' and loses in the maximum search.
                        zaiJigyoBunruiCalcKekkaInfo2Row.Sanshutsu22 = 0
                    End If


                    ' Sanshutsu23 to 26 pair category 1 with categories 3 to 6. The remaining tax
                    ' takes rates 0.7, 0.6, 0.5 and 0.4 respectively.
                    If uriageConditionDic(1) AndAlso uriageConditionDic(3) AndAlso 0.75D <= (zaiJigyoBunruiCalcKekkaInfo2Row1.KazeiUriage1 + zaiJigyoBunruiCalcKekkaInfo2Row1.KazeiUriage3) / zaiJigyoBunruiCalcKekkaInfo2Row1.GokeiKazeiUriage Then
                        zaiJigyoBunruiCalcKekkaInfo2Row.Sanshutsu23 = Math.RoundDown(zaiJigyoBunruiCalcKekkaInfo2Row.KojoTaishouShiireZeigakuShohizei * (Math.RoundDown(minusToZero(zaiJigyoBunruiCalcKekkaInfo2Row.Shohizei1) * 0.9D, 0) _
                                                                             + Math.RoundDown((zaiJigyoBunruiCalcKekkaInfo2Row.GokeiShouhizei - minusToZero(zaiJigyoBunruiCalcKekkaInfo2Row.Shohizei1)) * 0.7D, 0)) _
                                                                             / zaiJigyoBunruiCalcKekkaInfo2Row.GokeiShouhizei, 0)
                    Else
                        zaiJigyoBunruiCalcKekkaInfo2Row.Sanshutsu23 = 0
                    End If


                    If uriageConditionDic(1) AndAlso uriageConditionDic(4) AndAlso 0.75D <= (zaiJigyoBunruiCalcKekkaInfo2Row1.KazeiUriage1 + zaiJigyoBunruiCalcKekkaInfo2Row1.KazeiUriage4) / zaiJigyoBunruiCalcKekkaInfo2Row1.GokeiKazeiUriage Then
                        zaiJigyoBunruiCalcKekkaInfo2Row.Sanshutsu24 = Math.RoundDown(zaiJigyoBunruiCalcKekkaInfo2Row.KojoTaishouShiireZeigakuShohizei * (Math.RoundDown(minusToZero(zaiJigyoBunruiCalcKekkaInfo2Row.Shohizei1) * 0.9D, 0) _
                                                                             + Math.RoundDown((zaiJigyoBunruiCalcKekkaInfo2Row.GokeiShouhizei - minusToZero(zaiJigyoBunruiCalcKekkaInfo2Row.Shohizei1)) * 0.6D, 0)) _
                                                                             / zaiJigyoBunruiCalcKekkaInfo2Row.GokeiShouhizei, 0)
                    Else
                        zaiJigyoBunruiCalcKekkaInfo2Row.Sanshutsu24 = 0
                    End If


                    If uriageConditionDic(1) AndAlso uriageConditionDic(5) AndAlso 0.75D <= (zaiJigyoBunruiCalcKekkaInfo2Row1.KazeiUriage1 + zaiJigyoBunruiCalcKekkaInfo2Row1.KazeiUriage5) / zaiJigyoBunruiCalcKekkaInfo2Row1.GokeiKazeiUriage Then
                        zaiJigyoBunruiCalcKekkaInfo2Row.Sanshutsu25 = Math.RoundDown(zaiJigyoBunruiCalcKekkaInfo2Row.KojoTaishouShiireZeigakuShohizei * (Math.RoundDown(minusToZero(zaiJigyoBunruiCalcKekkaInfo2Row.Shohizei1) * 0.9D, 0) _
                                                                             + Math.RoundDown((zaiJigyoBunruiCalcKekkaInfo2Row.GokeiShouhizei - minusToZero(zaiJigyoBunruiCalcKekkaInfo2Row.Shohizei1)) * 0.5D, 0)) _
                                                                             / zaiJigyoBunruiCalcKekkaInfo2Row.GokeiShouhizei, 0)
                    Else
                        zaiJigyoBunruiCalcKekkaInfo2Row.Sanshutsu25 = 0
                    End If


                    If uriageConditionDic(1) AndAlso uriageConditionDic(6) AndAlso 0.75D <= (zaiJigyoBunruiCalcKekkaInfo2Row1.KazeiUriage1 + zaiJigyoBunruiCalcKekkaInfo2Row1.KazeiUriage6) / zaiJigyoBunruiCalcKekkaInfo2Row1.GokeiKazeiUriage Then
                        zaiJigyoBunruiCalcKekkaInfo2Row.Sanshutsu26 = Math.RoundDown(zaiJigyoBunruiCalcKekkaInfo2Row.KojoTaishouShiireZeigakuShohizei * (Math.RoundDown(minusToZero(zaiJigyoBunruiCalcKekkaInfo2Row.Shohizei1) * 0.9D, 0) _
                                                                             + Math.RoundDown((zaiJigyoBunruiCalcKekkaInfo2Row.GokeiShouhizei - minusToZero(zaiJigyoBunruiCalcKekkaInfo2Row.Shohizei1)) * 0.4D, 0)) _
                                                                             / zaiJigyoBunruiCalcKekkaInfo2Row.GokeiShouhizei, 0)
                    Else
                        zaiJigyoBunruiCalcKekkaInfo2Row.Sanshutsu26 = 0
                    End If

                    ' Sanshutsu27 to 30 pair category 2 (0.8) with categories 3 to 6, using the
                    ' same eligibility test and formula.
                    If uriageConditionDic(2) AndAlso uriageConditionDic(3) AndAlso 0.75D <= (zaiJigyoBunruiCalcKekkaInfo2Row1.KazeiUriage2 + zaiJigyoBunruiCalcKekkaInfo2Row1.KazeiUriage3) / zaiJigyoBunruiCalcKekkaInfo2Row1.GokeiKazeiUriage Then
                        zaiJigyoBunruiCalcKekkaInfo2Row.Sanshutsu27 = Math.RoundDown(zaiJigyoBunruiCalcKekkaInfo2Row.KojoTaishouShiireZeigakuShohizei * (Math.RoundDown(minusToZero(zaiJigyoBunruiCalcKekkaInfo2Row.Shohizei2) * 0.8D, 0) _
                                                                             + Math.RoundDown((zaiJigyoBunruiCalcKekkaInfo2Row.GokeiShouhizei - minusToZero(zaiJigyoBunruiCalcKekkaInfo2Row.Shohizei2)) * 0.7D, 0)) _
                                                                             / zaiJigyoBunruiCalcKekkaInfo2Row.GokeiShouhizei, 0)
                    Else
                        zaiJigyoBunruiCalcKekkaInfo2Row.Sanshutsu27 = 0
                    End If


                    If uriageConditionDic(2) AndAlso uriageConditionDic(4) AndAlso 0.75D <= (zaiJigyoBunruiCalcKekkaInfo2Row1.KazeiUriage2 + zaiJigyoBunruiCalcKekkaInfo2Row1.KazeiUriage4) / zaiJigyoBunruiCalcKekkaInfo2Row1.GokeiKazeiUriage Then
                        zaiJigyoBunruiCalcKekkaInfo2Row.Sanshutsu28 = Math.RoundDown(zaiJigyoBunruiCalcKekkaInfo2Row.KojoTaishouShiireZeigakuShohizei * (Math.RoundDown(minusToZero(zaiJigyoBunruiCalcKekkaInfo2Row.Shohizei2) * 0.8D, 0) _
                                                                             + Math.RoundDown((zaiJigyoBunruiCalcKekkaInfo2Row.GokeiShouhizei - minusToZero(zaiJigyoBunruiCalcKekkaInfo2Row.Shohizei2)) * 0.6D, 0)) _
                                                                             / zaiJigyoBunruiCalcKekkaInfo2Row.GokeiShouhizei, 0)
                    Else
                        zaiJigyoBunruiCalcKekkaInfo2Row.Sanshutsu28 = 0
                    End If


                    If uriageConditionDic(2) AndAlso uriageConditionDic(5) AndAlso 0.75D <= (zaiJigyoBunruiCalcKekkaInfo2Row1.KazeiUriage2 + zaiJigyoBunruiCalcKekkaInfo2Row1.KazeiUriage5) / zaiJigyoBunruiCalcKekkaInfo2Row1.GokeiKazeiUriage Then
                        zaiJigyoBunruiCalcKekkaInfo2Row.Sanshutsu29 = Math.RoundDown(zaiJigyoBunruiCalcKekkaInfo2Row.KojoTaishouShiireZeigakuShohizei * (Math.RoundDown(minusToZero(zaiJigyoBunruiCalcKekkaInfo2Row.Shohizei2) * 0.8D, 0) _
                                                                             + Math.RoundDown((zaiJigyoBunruiCalcKekkaInfo2Row.GokeiShouhizei - minusToZero(zaiJigyoBunruiCalcKekkaInfo2Row.Shohizei2)) * 0.5D, 0)) _
                                                                             / zaiJigyoBunruiCalcKekkaInfo2Row.GokeiShouhizei, 0)
                    Else
                        zaiJigyoBunruiCalcKekkaInfo2Row.Sanshutsu29 = 0
                    End If


                    If uriageConditionDic(2) AndAlso uriageConditionDic(6) AndAlso 0.75D <= (zaiJigyoBunruiCalcKekkaInfo2Row1.KazeiUriage2 + zaiJigyoBunruiCalcKekkaInfo2Row1.KazeiUriage6) / zaiJigyoBunruiCalcKekkaInfo2Row1.GokeiKazeiUriage Then
                        zaiJigyoBunruiCalcKekkaInfo2Row.Sanshutsu30 = Math.RoundDown(zaiJigyoBunruiCalcKekkaInfo2Row.KojoTaishouShiireZeigakuShohizei * (Math.RoundDown(minusToZero(zaiJigyoBunruiCalcKekkaInfo2Row.Shohizei2) * 0.8D, 0) _
                                                                             + Math.RoundDown((zaiJigyoBunruiCalcKekkaInfo2Row.GokeiShouhizei - minusToZero(zaiJigyoBunruiCalcKekkaInfo2Row.Shohizei2)) * 0.4D, 0)) _
                                                                             / zaiJigyoBunruiCalcKekkaInfo2Row.GokeiShouhizei, 0)
                    Else
                        zaiJigyoBunruiCalcKekkaInfo2Row.Sanshutsu30 = 0
                    End If

                    ' Sanshutsu31 to 33 pair category 3 (0.7) with categories 4 to 6.
                    If uriageConditionDic(3) AndAlso uriageConditionDic(4) AndAlso 0.75D <= (zaiJigyoBunruiCalcKekkaInfo2Row1.KazeiUriage3 + zaiJigyoBunruiCalcKekkaInfo2Row1.KazeiUriage4) / zaiJigyoBunruiCalcKekkaInfo2Row1.GokeiKazeiUriage Then
                        zaiJigyoBunruiCalcKekkaInfo2Row.Sanshutsu31 = Math.RoundDown(zaiJigyoBunruiCalcKekkaInfo2Row.KojoTaishouShiireZeigakuShohizei * (Math.RoundDown(minusToZero(zaiJigyoBunruiCalcKekkaInfo2Row.Shohizei3) * 0.7D, 0) _
                                                                             + Math.RoundDown((zaiJigyoBunruiCalcKekkaInfo2Row.GokeiShouhizei - minusToZero(zaiJigyoBunruiCalcKekkaInfo2Row.Shohizei3)) * 0.6D, 0)) _
                                                                             / zaiJigyoBunruiCalcKekkaInfo2Row.GokeiShouhizei, 0)
                    Else
                        zaiJigyoBunruiCalcKekkaInfo2Row.Sanshutsu31 = 0
                    End If


                    If uriageConditionDic(3) AndAlso uriageConditionDic(5) AndAlso 0.75D <= (zaiJigyoBunruiCalcKekkaInfo2Row1.KazeiUriage3 + zaiJigyoBunruiCalcKekkaInfo2Row1.KazeiUriage5) / zaiJigyoBunruiCalcKekkaInfo2Row1.GokeiKazeiUriage Then
                        zaiJigyoBunruiCalcKekkaInfo2Row.Sanshutsu32 = Math.RoundDown(zaiJigyoBunruiCalcKekkaInfo2Row.KojoTaishouShiireZeigakuShohizei * (Math.RoundDown(minusToZero(zaiJigyoBunruiCalcKekkaInfo2Row.Shohizei3) * 0.7D, 0) _
                                                                             + Math.RoundDown((zaiJigyoBunruiCalcKekkaInfo2Row.GokeiShouhizei - minusToZero(zaiJigyoBunruiCalcKekkaInfo2Row.Shohizei3)) * 0.5D, 0)) _
                                                                             / zaiJigyoBunruiCalcKekkaInfo2Row.GokeiShouhizei, 0)
                    Else
                        zaiJigyoBunruiCalcKekkaInfo2Row.Sanshutsu32 = 0
                    End If


                    If uriageConditionDic(3) AndAlso uriageConditionDic(6) AndAlso 0.75D <= (zaiJigyoBunruiCalcKekkaInfo2Row1.KazeiUriage3 + zaiJigyoBunruiCalcKekkaInfo2Row1.KazeiUriage6) / zaiJigyoBunruiCalcKekkaInfo2Row1.GokeiKazeiUriage Then
                        zaiJigyoBunruiCalcKekkaInfo2Row.Sanshutsu33 = Math.RoundDown(zaiJigyoBunruiCalcKekkaInfo2Row.KojoTaishouShiireZeigakuShohizei * (Math.RoundDown(minusToZero(zaiJigyoBunruiCalcKekkaInfo2Row.Shohizei3) * 0.7D, 0) _
                                                                             + Math.RoundDown((zaiJigyoBunruiCalcKekkaInfo2Row.GokeiShouhizei - minusToZero(zaiJigyoBunruiCalcKekkaInfo2Row.Shohizei3)) * 0.4D, 0)) _
                                                                             / zaiJigyoBunruiCalcKekkaInfo2Row.GokeiShouhizei, 0)
                    Else
                        zaiJigyoBunruiCalcKekkaInfo2Row.Sanshutsu33 = 0
                    End If

                    ' Sanshutsu34 and 35 pair category 4 (0.6) with categories 5 and 6.
                    If uriageConditionDic(4) AndAlso uriageConditionDic(5) AndAlso 0.75D <= (zaiJigyoBunruiCalcKekkaInfo2Row1.KazeiUriage4 + zaiJigyoBunruiCalcKekkaInfo2Row1.KazeiUriage5) / zaiJigyoBunruiCalcKekkaInfo2Row1.GokeiKazeiUriage Then
                        zaiJigyoBunruiCalcKekkaInfo2Row.Sanshutsu34 = Math.RoundDown(zaiJigyoBunruiCalcKekkaInfo2Row.KojoTaishouShiireZeigakuShohizei * (Math.RoundDown(minusToZero(zaiJigyoBunruiCalcKekkaInfo2Row.Shohizei4) * 0.6D, 0) _
                                                                             + Math.RoundDown((zaiJigyoBunruiCalcKekkaInfo2Row.GokeiShouhizei - minusToZero(zaiJigyoBunruiCalcKekkaInfo2Row.Shohizei4)) * 0.5D, 0)) _
                                                                             / zaiJigyoBunruiCalcKekkaInfo2Row.GokeiShouhizei, 0)
                    Else
                        zaiJigyoBunruiCalcKekkaInfo2Row.Sanshutsu34 = 0
                    End If


                    If uriageConditionDic(4) AndAlso uriageConditionDic(6) AndAlso 0.75D <= (zaiJigyoBunruiCalcKekkaInfo2Row1.KazeiUriage4 + zaiJigyoBunruiCalcKekkaInfo2Row1.KazeiUriage6) / zaiJigyoBunruiCalcKekkaInfo2Row1.GokeiKazeiUriage Then
                        zaiJigyoBunruiCalcKekkaInfo2Row.Sanshutsu35 = Math.RoundDown(zaiJigyoBunruiCalcKekkaInfo2Row.KojoTaishouShiireZeigakuShohizei * (Math.RoundDown(minusToZero(zaiJigyoBunruiCalcKekkaInfo2Row.Shohizei4) * 0.6D, 0) _
                                                                             + Math.RoundDown((zaiJigyoBunruiCalcKekkaInfo2Row.GokeiShouhizei - minusToZero(zaiJigyoBunruiCalcKekkaInfo2Row.Shohizei4)) * 0.4D, 0)) _
                                                                             / zaiJigyoBunruiCalcKekkaInfo2Row.GokeiShouhizei, 0)
                    Else
                        zaiJigyoBunruiCalcKekkaInfo2Row.Sanshutsu35 = 0
                    End If


                    ' Sanshutsu36 pairs category 5 (0.5) with category 6 (0.4), the last of the
                    ' fifteen pairs.
                    If uriageConditionDic(5) AndAlso uriageConditionDic(6) AndAlso 0.75D <= (zaiJigyoBunruiCalcKekkaInfo2Row1.KazeiUriage5 + zaiJigyoBunruiCalcKekkaInfo2Row1.KazeiUriage6) / zaiJigyoBunruiCalcKekkaInfo2Row1.GokeiKazeiUriage Then
                        zaiJigyoBunruiCalcKekkaInfo2Row.Sanshutsu36 = Math.RoundDown(zaiJigyoBunruiCalcKekkaInfo2Row.KojoTaishouShiireZeigakuShohizei * (Math.RoundDown(minusToZero(zaiJigyoBunruiCalcKekkaInfo2Row.Shohizei5) * 0.5D, 0) _
                                                                             + Math.RoundDown((zaiJigyoBunruiCalcKekkaInfo2Row.GokeiShouhizei - minusToZero(zaiJigyoBunruiCalcKekkaInfo2Row.Shohizei5)) * 0.4D, 0)) _
                                                                             / zaiJigyoBunruiCalcKekkaInfo2Row.GokeiShouhizei, 0)
                    Else
                        zaiJigyoBunruiCalcKekkaInfo2Row.Sanshutsu36 = 0
                    End If
                Else
                    ' Three or more categories, but no total sales or no row tax, so every pair
                    ' amount is 0. The pair formulas would otherwise divide by a zero tax total.
                    zaiJigyoBunruiCalcKekkaInfo2Row.Sanshutsu22 = 0
                    zaiJigyoBunruiCalcKekkaInfo2Row.Sanshutsu23 = 0
                    zaiJigyoBunruiCalcKekkaInfo2Row.Sanshutsu24 = 0
                    zaiJigyoBunruiCalcKekkaInfo2Row.Sanshutsu25 = 0
                    zaiJigyoBunruiCalcKekkaInfo2Row.Sanshutsu26 = 0
                    zaiJigyoBunruiCalcKekkaInfo2Row.Sanshutsu27 = 0
                    zaiJigyoBunruiCalcKekkaInfo2Row.Sanshutsu28 = 0
                    zaiJigyoBunruiCalcKekkaInfo2Row.Sanshutsu29 = 0
                    zaiJigyoBunruiCalcKekkaInfo2Row.Sanshutsu30 = 0
                    zaiJigyoBunruiCalcKekkaInfo2Row.Sanshutsu31 = 0
                    zaiJigyoBunruiCalcKekkaInfo2Row.Sanshutsu32 = 0
                    zaiJigyoBunruiCalcKekkaInfo2Row.Sanshutsu33 = 0
                    zaiJigyoBunruiCalcKekkaInfo2Row.Sanshutsu34 = 0
                    zaiJigyoBunruiCalcKekkaInfo2Row.Sanshutsu35 = 0
                    zaiJigyoBunruiCalcKekkaInfo2Row.Sanshutsu36 = 0
                End If
            Else
                ' With fewer than three categories, every pair amount is set to null rather than
                ' 0.
                zaiJigyoBunruiCalcKekkaInfo2Row.SetSanshutsu22Null()
                zaiJigyoBunruiCalcKekkaInfo2Row.SetSanshutsu23Null()
                zaiJigyoBunruiCalcKekkaInfo2Row.SetSanshutsu24Null()
                zaiJigyoBunruiCalcKekkaInfo2Row.SetSanshutsu25Null()
                zaiJigyoBunruiCalcKekkaInfo2Row.SetSanshutsu26Null()
                zaiJigyoBunruiCalcKekkaInfo2Row.SetSanshutsu27Null()
                zaiJigyoBunruiCalcKekkaInfo2Row.SetSanshutsu28Null()
                zaiJigyoBunruiCalcKekkaInfo2Row.SetSanshutsu29Null()
                zaiJigyoBunruiCalcKekkaInfo2Row.SetSanshutsu30Null()
                zaiJigyoBunruiCalcKekkaInfo2Row.SetSanshutsu31Null()
                zaiJigyoBunruiCalcKekkaInfo2Row.SetSanshutsu32Null()
                zaiJigyoBunruiCalcKekkaInfo2Row.SetSanshutsu33Null()
                zaiJigyoBunruiCalcKekkaInfo2Row.SetSanshutsu34Null()
                zaiJigyoBunruiCalcKekkaInfo2Row.SetSanshutsu35Null()
                zaiJigyoBunruiCalcKekkaInfo2Row.SetSanshutsu36Null()
            End If

            ' 合計行以外の税率区分の金額をチェック
            If Not zeiritsuKbn.Equals("0") AndAlso Not kazeiUriageRateKokuzeiAri6 Then
                ' 金額に負の数がある、または貸倒回収に係る消費税額がある場合は集計しない
                If Not (0 <= zaiJigyoBunruiCalcKekkaInfo2Row.KazeiHyojunShohizei AndAlso 0 <= zaiJigyoBunruiCalcKekkaInfo2Row.KazeiUriage1 AndAlso 0 <= zaiJigyoBunruiCalcKekkaInfo2Row.KazeiUriage2 AndAlso 0 <= zaiJigyoBunruiCalcKekkaInfo2Row.KazeiUriage3 AndAlso 0 <= zaiJigyoBunruiCalcKekkaInfo2Row.KazeiUriage4 AndAlso 0 <= zaiJigyoBunruiCalcKekkaInfo2Row.KazeiUriage5 AndAlso 0 <= zaiJigyoBunruiCalcKekkaInfo2Row.KazeiUriage6 AndAlso 0 <= zaiJigyoBunruiCalcKekkaInfo2Row.KazeiHyojunShohizei + zaiJigyoBunruiCalcKekkaInfo2Row.KasidaoreKaishuShohizei - zaiJigyoBunruiCalcKekkaInfo2Row.UriageTaikaHenkan AndAlso 0 = zaiJigyoBunruiCalcKekkaInfo2Row.KasidaoreKaishuShohizei) Then
                    ' The check covers every row except the total row, so the unclamped subtotal
                    ' row "9" is checked too. It trips on a negative tax base, negative category
                    ' sales, a negative deductible base, or any nonzero bad-debt recovery tax.
                    ' Once the flag is set, later rows are not checked.
                    kazeiUriageRateKokuzeiAri6 = True
                End If
            End If
        Next

        ' 集計対象の場合のみ以降の処理
        If Not kazeiUriageRateKokuzeiAri6 Then
            ' 合計行以外の税率区分を集計する
            Dim zeirituKbnItzi As String = String.Format("ZeiritsuKbn <> '{0}' AND ZeiritsuKbn <> '{1}'", "0", "9")

            ' Runs only when no row tripped the flag. The total row's N-prefixed fields receive
            ' DataTable.Compute sums over the per-rate rows. Rows "0" and "9" are excluded so
            ' neither total counts itself.
            zaiJigyoBunruiCalcKekkaInfo2Row1.NGensokuKeisanZeigaku = zaiJigyoBunruiCalcKekkaInfo2Data1.C_ZaiJigyoBunruiCalcKekkaInfo2.Compute("SUM(GensokuKeisanZeigaku)", zeirituKbnItzi)
            zaiJigyoBunruiCalcKekkaInfo2Row1.NSanshutsu21 = zaiJigyoBunruiCalcKekkaInfo2Data1.C_ZaiJigyoBunruiCalcKekkaInfo2.Compute("SUM(Sanshutsu21)", zeirituKbnItzi)
            zaiJigyoBunruiCalcKekkaInfo2Row1.NSanshutsu22 = zaiJigyoBunruiCalcKekkaInfo2Data1.C_ZaiJigyoBunruiCalcKekkaInfo2.Compute("SUM(Sanshutsu22)", zeirituKbnItzi)
            zaiJigyoBunruiCalcKekkaInfo2Row1.NSanshutsu23 = zaiJigyoBunruiCalcKekkaInfo2Data1.C_ZaiJigyoBunruiCalcKekkaInfo2.Compute("SUM(Sanshutsu23)", zeirituKbnItzi)
            zaiJigyoBunruiCalcKekkaInfo2Row1.NSanshutsu24 = zaiJigyoBunruiCalcKekkaInfo2Data1.C_ZaiJigyoBunruiCalcKekkaInfo2.Compute("SUM(Sanshutsu24)", zeirituKbnItzi)
            zaiJigyoBunruiCalcKekkaInfo2Row1.NSanshutsu25 = zaiJigyoBunruiCalcKekkaInfo2Data1.C_ZaiJigyoBunruiCalcKekkaInfo2.Compute("SUM(Sanshutsu25)", zeirituKbnItzi)
            zaiJigyoBunruiCalcKekkaInfo2Row1.NSanshutsu26 = zaiJigyoBunruiCalcKekkaInfo2Data1.C_ZaiJigyoBunruiCalcKekkaInfo2.Compute("SUM(Sanshutsu26)", zeirituKbnItzi)
            zaiJigyoBunruiCalcKekkaInfo2Row1.NSanshutsu27 = zaiJigyoBunruiCalcKekkaInfo2Data1.C_ZaiJigyoBunruiCalcKekkaInfo2.Compute("SUM(Sanshutsu27)", zeirituKbnItzi)
            zaiJigyoBunruiCalcKekkaInfo2Row1.NSanshutsu28 = zaiJigyoBunruiCalcKekkaInfo2Data1.C_ZaiJigyoBunruiCalcKekkaInfo2.Compute("SUM(Sanshutsu28)", zeirituKbnItzi)
            zaiJigyoBunruiCalcKekkaInfo2Row1.NSanshutsu29 = zaiJigyoBunruiCalcKekkaInfo2Data1.C_ZaiJigyoBunruiCalcKekkaInfo2.Compute("SUM(Sanshutsu29)", zeirituKbnItzi)
            zaiJigyoBunruiCalcKekkaInfo2Row1.NSanshutsu30 = zaiJigyoBunruiCalcKekkaInfo2Data1.C_ZaiJigyoBunruiCalcKekkaInfo2.Compute("SUM(Sanshutsu30)", zeirituKbnItzi)
            zaiJigyoBunruiCalcKekkaInfo2Row1.NSanshutsu31 = zaiJigyoBunruiCalcKekkaInfo2Data1.C_ZaiJigyoBunruiCalcKekkaInfo2.Compute("SUM(Sanshutsu31)", zeirituKbnItzi)
            zaiJigyoBunruiCalcKekkaInfo2Row1.NSanshutsu32 = zaiJigyoBunruiCalcKekkaInfo2Data1.C_ZaiJigyoBunruiCalcKekkaInfo2.Compute("SUM(Sanshutsu32)", zeirituKbnItzi)
            zaiJigyoBunruiCalcKekkaInfo2Row1.NSanshutsu33 = zaiJigyoBunruiCalcKekkaInfo2Data1.C_ZaiJigyoBunruiCalcKekkaInfo2.Compute("SUM(Sanshutsu33)", zeirituKbnItzi)
            zaiJigyoBunruiCalcKekkaInfo2Row1.NSanshutsu34 = zaiJigyoBunruiCalcKekkaInfo2Data1.C_ZaiJigyoBunruiCalcKekkaInfo2.Compute("SUM(Sanshutsu34)", zeirituKbnItzi)
            zaiJigyoBunruiCalcKekkaInfo2Row1.NSanshutsu35 = zaiJigyoBunruiCalcKekkaInfo2Data1.C_ZaiJigyoBunruiCalcKekkaInfo2.Compute("SUM(Sanshutsu35)", zeirituKbnItzi)
            zaiJigyoBunruiCalcKekkaInfo2Row1.NSanshutsu36 = zaiJigyoBunruiCalcKekkaInfo2Data1.C_ZaiJigyoBunruiCalcKekkaInfo2.Compute("SUM(Sanshutsu36)", zeirituKbnItzi)

            ' 小計対象の税率区分の計算結果を集計する
            Dim zeirituKbnItzi2 As String = String.Format("ZeiritsuKbn IN ('{0}')", String.Join("', '", ShokeiTargetZeiritsuKubunListVR051))

            ' The subtotal filter is an IN list built from ShokeiTargetZeiritsuKubunListVR051. For
            ' a list of "1" and "2", the join yields ZeiritsuKbn IN ('1', '2').
            zaiJigyoBunruiCalcKekkaInfo2Row2.NGensokuKeisanZeigaku = zaiJigyoBunruiCalcKekkaInfo2Data1.C_ZaiJigyoBunruiCalcKekkaInfo2.Compute("SUM(GensokuKeisanZeigaku)", zeirituKbnItzi2)
            Dim sanshutsuKbn As String = String.Empty
            ' Sanshutsu21 to 36 are summed column by column through names built from i. The sums
            ' are written into the subtotal row's plain Sanshutsu columns, replacing the values
            ' the second pass computed on it.
            For i As Integer = 21 To 36
                sanshutsuKbn = String.Format("Sanshutsu{0}", i)
                zaiJigyoBunruiCalcKekkaInfo2Row2.Item(sanshutsuKbn) = zaiJigyoBunruiCalcKekkaInfo2Data1.C_ZaiJigyoBunruiCalcKekkaInfo2.Compute(String.Format("SUM({0})", sanshutsuKbn), zeirituKbnItzi2)
            Next
        End If

        ' ２事業の特例計算のうち最大の控除対象仕入税額を求める
        zaiJigyoBunruiCalcKekkaInfo2Row = zaiJigyoBunruiCalcKekkaInfo2Row1
        ' Finds the maximum over the total row's own Sanshutsu22 to 36, meaning the second pass's
        ' values, not the N sums. The search starts at 0 with strict <, so only positive amounts
        ' count, and a tie keeps the lower-numbered pair. Example: 42,000 in both 22 and 27
        ' selects 22.
        Dim kojoShohizei As Decimal = 0
        Dim sanshutsuNumJigyo As Integer = 0
        Dim sanshutsuNum As Decimal = 0
        For i As Integer = 22 To 36
            sanshutsuNum = NullReplace.NDec(zaiJigyoBunruiCalcKekkaInfo2Row1.Item(String.Format("Sanshutsu{0}", i)))
            If kojoShohizei < sanshutsuNum Then
                kojoShohizei = sanshutsuNum
                sanshutsuNumJigyo = i
            End If
        Next

        ' sanshutsuString1 names the winning pair's column and stays empty when no pair wins.
        ' sanshutsuString2 names the column of the method finally applied. Both are used to copy
        ' same-named values from every non-total row.
        Dim sanshutsuString1 As String = String.Empty
        Dim sanshutsuString2 As String = String.Empty

        ' 控除対象仕入税額値が0の場合
        If kojoShohizei = 0 Then
            ' No positive pair amount exists, so the pair labels are "0" and the amount is 0.
            ' sanshutsuString1 stays empty, so every row later receives an NKojoShohizei of 0.
            zaiJigyoBunruiCalcKekkaInfo2Row.Jigyo1 = "0"
            zaiJigyoBunruiCalcKekkaInfo2Row.Jigyo2 = "0"
            zaiJigyoBunruiCalcKekkaInfo2Row.KojoShohizei = 0
        Else
            ' Each case stores the winning pair's two categories in Jigyo1 and Jigyo2 and copies
            ' its amount, which equals kojoShohizei. Example: 31 records categories 3 and 4.
            Select Case sanshutsuNumJigyo
                Case 22
                    zaiJigyoBunruiCalcKekkaInfo2Row.Jigyo1 = "1"
                    zaiJigyoBunruiCalcKekkaInfo2Row.Jigyo2 = "2"
                    zaiJigyoBunruiCalcKekkaInfo2Row.KojoShohizei = zaiJigyoBunruiCalcKekkaInfo2Row.Sanshutsu22
                    ' 再計算用の変数を設定
                    sanshutsuString1 = "Sanshutsu22"
                Case 23
                    zaiJigyoBunruiCalcKekkaInfo2Row.Jigyo1 = "1"
                    zaiJigyoBunruiCalcKekkaInfo2Row.Jigyo2 = "3"
                    zaiJigyoBunruiCalcKekkaInfo2Row.KojoShohizei = zaiJigyoBunruiCalcKekkaInfo2Row.Sanshutsu23
                    ' 再計算用の変数を設定
                    sanshutsuString1 = "Sanshutsu23"
                Case 24
                    zaiJigyoBunruiCalcKekkaInfo2Row.Jigyo1 = "1"
                    zaiJigyoBunruiCalcKekkaInfo2Row.Jigyo2 = "4"
                    zaiJigyoBunruiCalcKekkaInfo2Row.KojoShohizei = zaiJigyoBunruiCalcKekkaInfo2Row.Sanshutsu24
                    ' 再計算用の変数を設定
                    sanshutsuString1 = "Sanshutsu24"
                Case 25
                    zaiJigyoBunruiCalcKekkaInfo2Row.Jigyo1 = "1"
                    zaiJigyoBunruiCalcKekkaInfo2Row.Jigyo2 = "5"
                    zaiJigyoBunruiCalcKekkaInfo2Row.KojoShohizei = zaiJigyoBunruiCalcKekkaInfo2Row.Sanshutsu25
                    ' 再計算用の変数を設定
                    sanshutsuString1 = "Sanshutsu25"
                Case 26
                    zaiJigyoBunruiCalcKekkaInfo2Row.Jigyo1 = "1"
                    zaiJigyoBunruiCalcKekkaInfo2Row.Jigyo2 = "6"
                    zaiJigyoBunruiCalcKekkaInfo2Row.KojoShohizei = zaiJigyoBunruiCalcKekkaInfo2Row.Sanshutsu26
                    ' 再計算用の変数を設定
                    sanshutsuString1 = "Sanshutsu26"
                Case 27
                    zaiJigyoBunruiCalcKekkaInfo2Row.Jigyo1 = "2"
                    zaiJigyoBunruiCalcKekkaInfo2Row.Jigyo2 = "3"
                    zaiJigyoBunruiCalcKekkaInfo2Row.KojoShohizei = zaiJigyoBunruiCalcKekkaInfo2Row.Sanshutsu27
                    ' 再計算用の変数を設定
                    sanshutsuString1 = "Sanshutsu27"
                Case 28
                    zaiJigyoBunruiCalcKekkaInfo2Row.Jigyo1 = "2"
                    zaiJigyoBunruiCalcKekkaInfo2Row.Jigyo2 = "4"
                    zaiJigyoBunruiCalcKekkaInfo2Row.KojoShohizei = zaiJigyoBunruiCalcKekkaInfo2Row.Sanshutsu28
                    ' 再計算用の変数を設定
                    sanshutsuString1 = "Sanshutsu28"
                Case 29
                    zaiJigyoBunruiCalcKekkaInfo2Row.Jigyo1 = "2"
                    zaiJigyoBunruiCalcKekkaInfo2Row.Jigyo2 = "5"
                    zaiJigyoBunruiCalcKekkaInfo2Row.KojoShohizei = zaiJigyoBunruiCalcKekkaInfo2Row.Sanshutsu29
                    ' 再計算用の変数を設定
                    sanshutsuString1 = "Sanshutsu29"
                Case 30
                    zaiJigyoBunruiCalcKekkaInfo2Row.Jigyo1 = "2"
                    zaiJigyoBunruiCalcKekkaInfo2Row.Jigyo2 = "6"
                    zaiJigyoBunruiCalcKekkaInfo2Row.KojoShohizei = zaiJigyoBunruiCalcKekkaInfo2Row.Sanshutsu30
                    ' 再計算用の変数を設定
                    sanshutsuString1 = "Sanshutsu30"
                Case 31
                    zaiJigyoBunruiCalcKekkaInfo2Row.Jigyo1 = "3"
                    zaiJigyoBunruiCalcKekkaInfo2Row.Jigyo2 = "4"
                    zaiJigyoBunruiCalcKekkaInfo2Row.KojoShohizei = zaiJigyoBunruiCalcKekkaInfo2Row.Sanshutsu31
                    ' 再計算用の変数を設定
                    sanshutsuString1 = "Sanshutsu31"
                Case 32
                    zaiJigyoBunruiCalcKekkaInfo2Row.Jigyo1 = "3"
                    zaiJigyoBunruiCalcKekkaInfo2Row.Jigyo2 = "5"
                    zaiJigyoBunruiCalcKekkaInfo2Row.KojoShohizei = zaiJigyoBunruiCalcKekkaInfo2Row.Sanshutsu32
                    ' 再計算用の変数を設定
                    sanshutsuString1 = "Sanshutsu32"
                Case 33
                    zaiJigyoBunruiCalcKekkaInfo2Row.Jigyo1 = "3"
                    zaiJigyoBunruiCalcKekkaInfo2Row.Jigyo2 = "6"
                    zaiJigyoBunruiCalcKekkaInfo2Row.KojoShohizei = zaiJigyoBunruiCalcKekkaInfo2Row.Sanshutsu33
                    ' 再計算用の変数を設定
                    sanshutsuString1 = "Sanshutsu33"
                Case 34
                    zaiJigyoBunruiCalcKekkaInfo2Row.Jigyo1 = "4"
                    zaiJigyoBunruiCalcKekkaInfo2Row.Jigyo2 = "5"
                    zaiJigyoBunruiCalcKekkaInfo2Row.KojoShohizei = zaiJigyoBunruiCalcKekkaInfo2Row.Sanshutsu34
                    ' 再計算用の変数を設定
                    sanshutsuString1 = "Sanshutsu34"
                Case 35
                    zaiJigyoBunruiCalcKekkaInfo2Row.Jigyo1 = "4"
                    zaiJigyoBunruiCalcKekkaInfo2Row.Jigyo2 = "6"
                    zaiJigyoBunruiCalcKekkaInfo2Row.KojoShohizei = zaiJigyoBunruiCalcKekkaInfo2Row.Sanshutsu35
                    ' 再計算用の変数を設定
                    sanshutsuString1 = "Sanshutsu35"
                Case 36
                    zaiJigyoBunruiCalcKekkaInfo2Row.Jigyo1 = "5"
                    zaiJigyoBunruiCalcKekkaInfo2Row.Jigyo2 = "6"
                    zaiJigyoBunruiCalcKekkaInfo2Row.KojoShohizei = zaiJigyoBunruiCalcKekkaInfo2Row.Sanshutsu36
                    ' 再計算用の変数を設定
                    sanshutsuString1 = "Sanshutsu36"
            End Select
        End If

        ' 適用する控除対象仕入税額を判定する
        If zaiJigyoBunruiCalcKekkaInfo2Row1.Sanshutsu21 <= zaiJigyoBunruiCalcKekkaInfo2Row1.GensokuKeisanZeigaku AndAlso kojoShohizei <= zaiJigyoBunruiCalcKekkaInfo2Row1.GensokuKeisanZeigaku Then
            ' Chooses among GensokuKeisanZeigaku, Sanshutsu21 and the best pair on the total row,
            ' with ties going to the earlier option. GensokuKeisanZeigaku wins when it is at least
            ' both others; Sanshutsu21 wins when strictly above it and at least the pair; the pair
            ' wins only when strictly above both. These tests cover every ordering. Example:
            ' 38,930, 38,930 and 42,000 select "3"; 40,000, 38,930 and 40,000 select "1".
            zaiJigyoBunruiCalcKekkaInfo2Row.TekiyoKojoTaishoShiireZeigakuKbn = "1"
            zaiJigyoBunruiCalcKekkaInfo2Row.TekiyoKojoTaishoShiireZeigaku = zaiJigyoBunruiCalcKekkaInfo2Row.GensokuKeisanZeigaku
            ' 再計算用の変数を設定
            sanshutsuString2 = "GensokuKeisanZeigaku"
        ElseIf zaiJigyoBunruiCalcKekkaInfo2Row1.GensokuKeisanZeigaku < zaiJigyoBunruiCalcKekkaInfo2Row1.Sanshutsu21 AndAlso kojoShohizei <= zaiJigyoBunruiCalcKekkaInfo2Row1.Sanshutsu21 Then
            zaiJigyoBunruiCalcKekkaInfo2Row.TekiyoKojoTaishoShiireZeigakuKbn = "2"
            zaiJigyoBunruiCalcKekkaInfo2Row.TekiyoKojoTaishoShiireZeigaku = zaiJigyoBunruiCalcKekkaInfo2Row.Sanshutsu21
            ' 再計算用の変数を設定
            sanshutsuString2 = "Sanshutsu21"
        ElseIf zaiJigyoBunruiCalcKekkaInfo2Row1.GensokuKeisanZeigaku < kojoShohizei AndAlso zaiJigyoBunruiCalcKekkaInfo2Row1.Sanshutsu21 < kojoShohizei Then
            zaiJigyoBunruiCalcKekkaInfo2Row.TekiyoKojoTaishoShiireZeigakuKbn = "3"
            zaiJigyoBunruiCalcKekkaInfo2Row.TekiyoKojoTaishoShiireZeigaku = zaiJigyoBunruiCalcKekkaInfo2Row.KojoShohizei
            ' 再計算用の変数を設定
            sanshutsuString2 = "KojoShohizei"
        End If

        ' 各税率区分の行に採用した金額を設定する
        For i As Integer = 0 To zeiritsuKbns.Length - 1
            ' Final pass over every row except the total, subtotal included. Each row receives the
            ' values from the same-named columns that the total row's choices point to. Row
            ' position i must match the label, as in the second pass.
            If Not ("0").Equals(zeiritsuKbns(i)) Then
                zaiJigyoBunruiCalcKekkaInfo2Row = zaiJigyoBunruiCalcKekkaInfo2Data1.C_ZaiJigyoBunruiCalcKekkaInfo2(i)
                zaiJigyoBunruiCalcKekkaInfo2Row.NKojoShohizei = If(sanshutsuString1.Equals(String.Empty), 0D, zaiJigyoBunruiCalcKekkaInfo2Row(sanshutsuString1))
                ' The column read is GensokuKeisanZeigaku, Sanshutsu21 or KojoShohizei, taken from
                ' the row being written, not from the total row.
                zaiJigyoBunruiCalcKekkaInfo2Row.NTekiyoKojoTaishoShiireZeigaku = zaiJigyoBunruiCalcKekkaInfo2Row(sanshutsuString2)
            End If
        Next

        ' The caller receives the new dataset. The tally passed in keeps the moves and added rows
        ' made by the first pass.
        Return zaiJigyoBunruiCalcKekkaInfo2Data1
    End Function
#End Region


End Class
