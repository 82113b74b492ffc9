' Turns per-code, per-rate sales totals into a simplified-tax breakdown by business category:
' taxable sales, tax, shares, net tax and the competing deductible purchase tax amounts, for each
' rate and for all rates together. JigyoBunruiCalc2 makes three passes over shared local state.
' The first converts source rows into category columns and adds each rate row into a summary row.
' The second works out the net tax and every deduction rule row by row, using the summary's
' floored shares. The third copies the rule chosen on the summary row back onto each rate row by
' column name. The summary row must come after the rate rows, because its amounts are sums built
' up by them.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports Jalnorex.Ixvorio.Zai.Sh.Data

Partial Public Class ZaiShShohizeiCalcLogic
    Inherits Framework.BusinessLogic.BusinessLogicBase

    ''' <summary>
    ''' 事業分類別計算結果情報2を取得する
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="totalShohizeiDenpyoKekkaInfoData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function JigyoBunruiCalc2(ByVal userContext As Framework.Data.UserContextData, ByVal totalShohizeiDenpyoKekkaInfoData As CZaiTotalShohizeiDenpyoKekkaInfoData) As CZaiJigyoBunruiCalcKekkaInfo2Data

        ' Builds one result row per tax rate plus a summary row with rate code "0". Only the
        ' first row of each settings table is read, so both must hold at least one row. When
        ' JigyobunruiKbn is False, the input dataset is changed in place: source rows are
        ' zeroed and a target row may be added.
        Dim _komonsakiInfo As Fw.Data.CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow = (New Fw.BusinessLogic.ZaiFwKomonsakiInfoLogic).GetKomonsakiInfoData(userContext).M_CmmKomonsakiInfo(0)
        ' Only ShohizeiCalcMethodKbn is read from this row. Codes "0" and "1" select one set of
        ' conversion formulas and "2" and "3" the other. With any other code, neither the transfer
        ' block nor the GokeiKazeiUriage step runs, so the category, base-tax and total columns
        ' receive nothing from the source rows.
        Dim _zaiBasicInfoData As Zai.Fw.Data.ZaiBasicInfoData.M_ZaiBasicInfoRow = (New Zai.Fw.BusinessLogic.ZaiFwBasicInfoLogic).GetBasicInfoData(userContext).M_ZaiBasicInfo(0)
        ' Category number, 1 to 6, whose KazeiUriage and Shohizei columns absorb the Sonota
        ' amounts of codes 10 and 20; 0 means the scan below found no sales or return row.
        Dim _kazeiKbnGetsumatsu As Integer = 0     '課税区分月末列名

        ' Target sales code for the merge. It is set only when JigyobunruiKbn is False, and it is
        ' set again on every rate pass to the same value, because the settings row does not change
        ' between passes.
        Dim _kazeiKbnKessanGetsu As Integer
        ' Target return code for the merge, chosen in the same Select Case as the sales code, for
        ' example 24 together with 14.
        Dim _kazeiKbnKasidaoreKaishuGetsu As Integer

        '貸倒回収の課税区分
        Const KasidaoreKaishuKazeiKbn As Integer = 37

        ' Starts at 0 and is counted in the first Do loop after the rate passes. The second loop
        ' works out Sanshutsu21 only when it exceeds 1 and the pair rules only when it exceeds 2,
        ' and leaves those columns Null otherwise.
        Dim kazeiKbn As Integer           '課税売上があった課税区分の数
        ' Tax rate in percent for the current rate index. It multiplies amounts already scaled by
        ' 100, so kojoritsu / shohizeigakuKeisanBunbo is the tax part of an inclusive amount. It
        ' is turned into a fraction with 0.01 only for the base tax.
        Dim kojoritsu As Decimal          '控除率
        ' Factor applied only in method 0/1, to separately entered tax amounts. The second loop
        ' does not refresh it because nothing there uses it.
        Dim shohizeigakuKeisanBunshi As Decimal        '消費税額計算用分子
        ' Divisor that turns a tax-inclusive amount times 100 into a tax-exclusive one, for
        ' example 11,000 × 100 / 110 = 10,000. Every conversion in both loops divides by it.
        Dim shohizeigakuKeisanBunbo As Decimal         '消費税額計算用分母

        '課税区分月末セット
        Dim kazeiFrom6Shu As String() = {"11, 21", "12, 22", "13, 23", "14, 24", "15, 25", "16, 26"}
        ' Scans categories from 6 down to 1 and keeps the first that has any sales or return
        ' row, so the highest-numbered category in use absorbs the other sales. It counts
        ' rows, not amounts, so a row holding zero still selects its category. The enum values
        ' become column suffixes (KazeiUriage{n}), so JigyoKbn must supply at least six values
        ' in the same order as kazeiFrom6Shu.
        Dim kazeiKbnSet As Integer() = CType([Enum].GetValues(GetType(JigyoKbn)), Integer())
        ' At i = 2, for example, the filter is "KazeiKbn IN (13, 23)", so a single sales or return
        ' row of category 3 is enough to end the scan there.
        For i As Integer = kazeiFrom6Shu.Length - 1 To 0 Step -1
            ' Runs before the merge further down, so it sees the codes as entered.
            If 0 < NDec(totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Compute("COUNT(KazeiKbn)", String.Format("KazeiKbn IN ({0})", kazeiFrom6Shu(i)))) Then
                _kazeiKbnGetsumatsu = kazeiKbnSet(i)
                Exit For
            End If
        Next
        ' With no sales or return row at all, category 4 receives the other sales.
        If _kazeiKbnGetsumatsu = 0 Then
            '月末が0だったら既定の課税区分をセット
            _kazeiKbnGetsumatsu = 4
        End If


        '事業分類別計算結果情報2設定ブラケット
        Dim JigyoBunruiCalcKekkaInfoData2 As New CZaiJigyoBunruiCalcKekkaInfo2Data
        ' The summary row is created here but only added to the table after the rate loop.
        ' Until then, Compute calls on the table see the per-rate rows only. Its ZeiritsuKbn
        ' of "0" later lets every SUM leave it out.
        Dim JigyoBunruiCalcKekkaInfoRow2a As CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2Row = JigyoBunruiCalcKekkaInfoData2.C_ZaiJigyoBunruiCalcKekkaInfo2.NewC_ZaiJigyoBunruiCalcKekkaInfo2Row
        ' Reused for four roles in turn: the rate row being built in the first loop, the row at
        ' the current index in the second loop, the summary row after the alias near the end, and
        ' each rate row again in the last loop.
        Dim JigyoBunruiCalcKekkaInfoRow2 As CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2Row

        '該当課税売上なし定数
        Dim TekiyoKazeiKbnNashi As String() = {"1", "2", "3", "0"}

        '簡易課税申告書第一表（一）おいて、連続して値を放り込むため新規に消費税の割合格納用のDictionaryを用意した。
        Dim dicSomokuRate As New Dictionary(Of Integer, Boolean)

        ' Set once any rate row fails the sign check in the second loop; it then blocks the N
        ' column totals.
        Dim flgshounin As Boolean = False

        '適用する列名
        Dim TekiyoKojoShohizei As String = String.Empty
        ' Column name of the rule chosen on the summary row ("GensokuKeisanZeigaku", "Sanshutsu21"
        ' or "KojoShohizei"). The last loop reads each rate row's column of that name.
        Dim TekiyoKojoTaishoShiire As String = String.Empty
        ' Each pass handles one rate: optional merge, a new rate row, transfer of source rows into
        ' category columns, the Sonota fold, the total and the shares, and finally accumulation
        ' into the summary row. One pass passes nothing to the next, except through the summary
        ' row and the merged input rows.
        For ShohizeiKbn As Integer = 0 To ZeiritsuKubunList.Length - 1

            ' Both filters put a code list into an IN clause and quote the rate code, because
            ' ZeiritsuKbn is compared as a string.
            Dim strKazeiUriagekazeiKbn = String.Format("KazeiKbn IN ({0}) AND ZeiritsuKbn = '{1}'", KazeiUriageKazeiKbn6Shu, ZeiritsuKubunList(ShohizeiKbn))       '課税売上額を求めるときの課税区分検索用抽出条件
            Dim strTaikaHenkankazeiKbn = String.Format("KazeiKbn IN ({0}) AND ZeiritsuKbn = '{1}'", TaikaHenkanKazeiKbn6Shu, ZeiritsuKubunList(ShohizeiKbn))      '対価返還等を求めるときの課税区分検索用抽出条件

            '課税売上額一覧をセット
            kojoritsu = ZeiritsuPercentKokuzei(ShohizeiKbn)
            ' The three factors come from parallel arrays with the same index as
            ' ZeiritsuKubunList, so each array needs at least as many entries as that list, in the
            ' same order.
            shohizeigakuKeisanBunshi = ZeirigakuKeisanBunshiKokuzei(ShohizeiKbn)
            shohizeigakuKeisanBunbo = ZeirigakuKeisanBunboKokuzei(ShohizeiKbn)

            ' Filled twice per pass: first with the rows to merge, then with all sales and return
            ' rows of the rate for the transfer.
            Dim drZeiritsuKubunRows As CZaiTotalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfoRow()

            ' When JigyobunruiKbn is False, all sales and returns of this rate are merged into
            ' the codes of one category. The first JigyoKbn flag that is set wins; with none
            ' set, codes 12 and 22 are used.
            If _komonsakiInfo.JigyobunruiKbn = False Then
                ' Select Case True takes the first flag that is True, so with JigyoKbn2 and
                ' JigyoKbn5 both set, category 2 wins.
                Select Case True
                    Case _komonsakiInfo.JigyoKbn1
                        _kazeiKbnKessanGetsu = 11
                        _kazeiKbnKasidaoreKaishuGetsu = 21

                    Case _komonsakiInfo.JigyoKbn2
                        _kazeiKbnKessanGetsu = 12
                        _kazeiKbnKasidaoreKaishuGetsu = 22

                    Case _komonsakiInfo.JigyoKbn3
                        _kazeiKbnKessanGetsu = KessanTsuki
                        _kazeiKbnKasidaoreKaishuGetsu = 23

                    Case _komonsakiInfo.JigyoKbn4
                        _kazeiKbnKessanGetsu = 14
                        _kazeiKbnKasidaoreKaishuGetsu = 24

                    Case _komonsakiInfo.JigyoKbn5
                        _kazeiKbnKessanGetsu = 15
                        _kazeiKbnKasidaoreKaishuGetsu = 25

                    Case _komonsakiInfo.JigyoKbn6
                        _kazeiKbnKessanGetsu = 16
                        _kazeiKbnKasidaoreKaishuGetsu = 26

                    ' With no flag set, the same codes as category 2 are used.
                    Case Else
                        _kazeiKbnKessanGetsu = 12
                        _kazeiKbnKasidaoreKaishuGetsu = 22

                End Select

                '課税売上・対価返還を事業区分の課税区分へ集約
                For Each strJoken As String In {strKazeiUriagekazeiKbn, strTaikaHenkankazeiKbn}
                    ' Every matching row is summed and zeroed first, and only then is the
                    ' target row written with the total. The target row can itself be one of
                    ' the matching rows, so its own amounts go into the sum once and are then
                    ' replaced, not added twice. Zeroed rows stay in the table and add nothing
                    ' to later totals.
                    Dim sumZeikomi As Decimal = 0
                    ' Six running totals, one per amount column. They are reset for each of the
                    ' two passes, so sales and returns are merged separately.
                    Dim sumZeinuki As Decimal = 0
                    Dim sumZeigaku As Decimal = 0
                    Dim sumFurikaegozeinuki As Decimal = 0
                    Dim sumFurikaeshohizei As Decimal = 0
                    Dim sumSonota As Decimal = 0

                    ' Select with only a filter returns the matching rows as DataRow(); the CType
                    ' works because every row in this typed table is of the typed row class.
                    drZeiritsuKubunRows = CType(totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Select(strJoken), CZaiTotalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfoRow())
                    ' Example with JigyoKbn4 set: sales rows 11 holding 5,000 and 13 holding 3,000
                    ' inclusive are both zeroed, and the code 14 row for this rate ends with
                    ' 8,000. If a code 14 row holding 1,000 was among the matches, it ends with
                    ' 9,000.
                    For Each drMotoRow As CZaiTotalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfoRow In drZeiritsuKubunRows
                        sumZeikomi += drMotoRow.ZeikomiKingaku
                        sumZeinuki += drMotoRow.ZeinukiKingaku
                        sumZeigaku += drMotoRow.ZeigakuKingaku
                        sumFurikaegozeinuki += drMotoRow.FurikaegozeinukiKingaku
                        sumFurikaeshohizei += drMotoRow.FurikaeshohizeiKingaku
                        sumSonota += drMotoRow.SonotaKingakku
                        ' Zeroing rather than deleting keeps the rows in place, so the later
                        ' transfer Select still returns them, now adding 0 to every formula.
                        drMotoRow.ZeikomiKingaku = 0
                        drMotoRow.ZeinukiKingaku = 0
                        drMotoRow.ZeigakuKingaku = 0
                        drMotoRow.FurikaegozeinukiKingaku = 0
                        drMotoRow.FurikaeshohizeiKingaku = 0
                        drMotoRow.SonotaKingakku = 0
                    Next

                    ' Sales go to the category's sales code and returns to its return code;
                    ' the condition string in use tells which pass this is.
                    Dim shukeiKazeiKbn As Integer = If(strJoken.Equals(strKazeiUriagekazeiKbn), _kazeiKbnKessanGetsu, _kazeiKbnKasidaoreKaishuGetsu)
                    ' If no row exists for the target code and rate, one is created so the
                    ' merged total is not lost.
                    Dim drShukeiRow As CZaiTotalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfoRow = totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.FindByKazeiKbnZeiritsuKbn(shukeiKazeiKbn, ZeiritsuKubunList(ShohizeiKbn))
                    ' A created row has only its key columns set when it is added. Its amounts are
                    ' written just below, before the transfer Select runs.
                    If drShukeiRow Is Nothing Then
                        drShukeiRow = totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.NewC_ZaiTotalShohizeiDenpyoKekkaInfoRow
                        drShukeiRow.KazeiKbn = shukeiKazeiKbn
                        drShukeiRow.ZeiritsuKbn = ZeiritsuKubunList(ShohizeiKbn)
                        totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.AddC_ZaiTotalShohizeiDenpyoKekkaInfoRow(drShukeiRow)
                    End If
                    ' Plain assignment, not +=, because the sum above already includes any amount
                    ' the target row held.
                    drShukeiRow.ZeikomiKingaku = sumZeikomi
                    drShukeiRow.ZeinukiKingaku = sumZeinuki
                    drShukeiRow.ZeigakuKingaku = sumZeigaku
                    drShukeiRow.FurikaegozeinukiKingaku = sumFurikaegozeinuki
                    drShukeiRow.FurikaeshohizeiKingaku = sumFurikaeshohizei
                    drShukeiRow.SonotaKingakku = sumSonota
                Next
            End If

            ' One result row per rate, added in ZeiritsuKubunList order, because later loops
            ' find these rows by index.
            JigyoBunruiCalcKekkaInfoRow2 = JigyoBunruiCalcKekkaInfoData2.C_ZaiJigyoBunruiCalcKekkaInfo2.NewC_ZaiJigyoBunruiCalcKekkaInfo2Row
            ' Rate rows carry the identifiers from the user context, the same values the summary
            ' row gets later.
            JigyoBunruiCalcKekkaInfoRow2.JimushoID = userContext.JimushoID
            JigyoBunruiCalcKekkaInfoRow2.NaibuID = userContext.Komonsaki.NaibuID
            JigyoBunruiCalcKekkaInfoRow2.ZeiritsuKbn = ZeiritsuKubunList(ShohizeiKbn)
            ' The row is added at once so that the COUNT over KazeiUriage columns after the loop
            ' finds it.
            JigyoBunruiCalcKekkaInfoData2.C_ZaiJigyoBunruiCalcKekkaInfo2.AddC_ZaiJigyoBunruiCalcKekkaInfo2Row(JigyoBunruiCalcKekkaInfoRow2)

            ' Runs after the merge. With JigyobunruiKbn False it sees zeroed source rows and
            ' target rows holding the totals; otherwise it sees the rows as entered.
            drZeiritsuKubunRows = CType(totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Select(String.Format("KazeiKbn IN ({0}, {1}) AND ZeiritsuKbn = '{2}'", KazeiUriageKazeiKbn6Shu, TaikaHenkanKazeiKbn6Shu, ZeiritsuKubunList(ShohizeiKbn))), CZaiTotalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfoRow())

            '合計列転記
            If _zaiBasicInfoData.ShohizeiCalcMethodKbn.Equals("0") OrElse _zaiBasicInfoData.ShohizeiCalcMethodKbn.Equals("1") Then
                ' Method 0/1 converts only the inclusive column. Exclusive amounts count at face
                ' value, and separately entered tax amounts add to tax but not to sales.
                For Each drZeiritsuKubunRow As CZaiTotalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfoRow In drZeiritsuKubunRows

                    ' The last digit of the code picks the category column, so 13 and 23 both
                    ' map to KazeiUriage3 and Shohizei3. For 10 and 20 the digit is 0, and the
                    ' "#" format turns 0 into an empty string. That does no harm only because
                    ' those two cases write to the Sonota columns instead.
                    Dim pKazeikbn As Integer = CInt(Right(NStr(drZeiritsuKubunRow.KazeiKbn), 1))
                    Dim strTempKazeiKbn As String = pKazeikbn.ToString("#").Trim


                    '課税区分ごとに転記
                    Select Case drZeiritsuKubunRow.KazeiKbn

                        Case 10
                            ' Method 0/1 converts only the inclusive column; exclusive amounts
                            ' are added unchanged. Example with denominator 110 and rate 7.8:
                            ' 11,000 inclusive gives RoundDown(1,100,000 / 110) = 10,000 of
                            ' sales and RoundDown(85,800 / 110) = 780 of tax.
                            JigyoBunruiCalcKekkaInfoRow2.SonotaKazeiUriage += Math.RoundDown((drZeiritsuKubunRow.ZeikomiKingaku * 100) / shohizeigakuKeisanBunbo, 0) + drZeiritsuKubunRow.ZeinukiKingaku

                            ' The inclusive part and the separate tax part are each truncated on
                            ' their own before they are added, so each part loses its own
                            ' fraction.
                            JigyoBunruiCalcKekkaInfoRow2.SonotaShohizei += Math.RoundDown((drZeiritsuKubunRow.ZeikomiKingaku * kojoritsu) / shohizeigakuKeisanBunbo, 0) + Math.RoundDown(drZeiritsuKubunRow.ZeigakuKingaku * shohizeigakuKeisanBunshi, 0)

                            '消費税
                        Case 11, 12, 13, 14, 15, 16
                            ' Category columns are assigned here but decremented in the 21 to
                            ' 26 branch. So for each rate, the 1x row must be visited before
                            ' its 2x row, or the return deduction is overwritten. One row per
                            ' code and rate is assumed, since the table is looked up by both
                            ' through FindByKazeiKbnZeiritsuKbn.
                            JigyoBunruiCalcKekkaInfoRow2(String.Format("KazeiUriage{0}", strTempKazeiKbn)) = Math.RoundDown((drZeiritsuKubunRow.ZeikomiKingaku * 100) / shohizeigakuKeisanBunbo, 0) + drZeiritsuKubunRow.ZeinukiKingaku

                            JigyoBunruiCalcKekkaInfoRow2(String.Format("Shohizei{0}", strTempKazeiKbn)) = Math.RoundDown((drZeiritsuKubunRow.ZeikomiKingaku * kojoritsu) / shohizeigakuKeisanBunbo, 0) + Math.RoundDown(drZeiritsuKubunRow.ZeigakuKingaku * shohizeigakuKeisanBunshi, 0)

                        ' Other-sales returns are converted the same way in both methods, with all
                        ' three columns treated as inclusive. Example with denominator 110 and
                        ' rate 7.8: a return of 5,500 lowers SonotaKazeiUriage by 5,000 and
                        ' SonotaShohizei by RoundDown(42,900 / 110) = 390.
                        Case 20
                            JigyoBunruiCalcKekkaInfoRow2.SonotaKazeiUriage -= Math.RoundDown(((drZeiritsuKubunRow.ZeikomiKingaku + drZeiritsuKubunRow.ZeinukiKingaku + drZeiritsuKubunRow.ZeigakuKingaku) * 100) / shohizeigakuKeisanBunbo, 0)

                            JigyoBunruiCalcKekkaInfoRow2.SonotaShohizei -= Math.RoundDown(((drZeiritsuKubunRow.ZeikomiKingaku + drZeiritsuKubunRow.ZeinukiKingaku + drZeiritsuKubunRow.ZeigakuKingaku) * kojoritsu) / shohizeigakuKeisanBunbo, 0)

                            '返品等マイナス
                        Case 21, 22, 23, 24, 25, 26
                            ' The read by column name returns Object, hence NDec. Example with
                            ' denominator 110: KazeiUriage3 at 10,000 and a row 23 totalling 1,100
                            ' give 10,000 - 1,000 = 9,000.
                            JigyoBunruiCalcKekkaInfoRow2(String.Format("KazeiUriage{0}", strTempKazeiKbn)) = NDec(JigyoBunruiCalcKekkaInfoRow2(String.Format("KazeiUriage{0}", strTempKazeiKbn))) - Math.RoundDown(((drZeiritsuKubunRow.ZeikomiKingaku + drZeiritsuKubunRow.ZeinukiKingaku + drZeiritsuKubunRow.ZeigakuKingaku) * 100) / shohizeigakuKeisanBunbo, 0)

                            JigyoBunruiCalcKekkaInfoRow2(String.Format("Shohizei{0}", strTempKazeiKbn)) = NDec(JigyoBunruiCalcKekkaInfoRow2(String.Format("Shohizei{0}", strTempKazeiKbn))) - Math.RoundDown(((drZeiritsuKubunRow.ZeikomiKingaku + drZeiritsuKubunRow.ZeinukiKingaku + drZeiritsuKubunRow.ZeigakuKingaku) * kojoritsu) / shohizeigakuKeisanBunbo, 0)

                    End Select


                Next
                ' The converted inclusive sales are truncated to the thousand before the rate
                ' is applied. Example with denominator 110 and rate 7.8: 1,234,567 × 100 / 110
                ' = 1,122,333.6, truncated to 1,122,000, times 0.078 gives 87,516. Separately
                ' entered tax amounts are scaled by the numerator factor and added on top.
                JigyoBunruiCalcKekkaInfoRow2.KazeiHyojunShohizei = Math.RoundDown(
                                                                        (Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiUriageKazeiKbn6Shu, ZeiritsuKubunList(ShohizeiKbn)) * 100D / shohizeigakuKeisanBunbo, -3) * (kojoritsu * 0.01D)), 0) +
                                                                        Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", KazeiUriageKazeiKbn6Shu, ZeiritsuKubunList(ShohizeiKbn)) * shohizeigakuKeisanBunshi), 0)

                ' The summary's base tax is the plain sum of the rate rows' values, each already
                ' computed with its own thousand truncation; it is not recomputed from summed
                ' sales.
                JigyoBunruiCalcKekkaInfoRow2a.KazeiHyojunShohizei += JigyoBunruiCalcKekkaInfoRow2.KazeiHyojunShohizei


            ElseIf _zaiBasicInfoData.ShohizeiCalcMethodKbn.Equals("2") OrElse _zaiBasicInfoData.ShohizeiCalcMethodKbn.Equals("3") Then
                ' Method 2/3 treats every amount as tax-inclusive, whatever column it sits in.
                For Each drZeiritsuKubunRow As CZaiTotalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfoRow In drZeiritsuKubunRows
                    Dim pKazeikbn As Integer = CInt(Right(NStr(drZeiritsuKubunRow.KazeiKbn), 1))
                    Dim strTempKazeiKbn As String = pKazeikbn.ToString("#").Trim

                    '課税区分ごとに転記
                    Select Case drZeiritsuKubunRow.KazeiKbn

                        Case 10
                            ' Method 2/3 adds the inclusive, exclusive and tax columns
                            ' together before a single conversion, for sales and tax alike.
                            JigyoBunruiCalcKekkaInfoRow2.SonotaKazeiUriage += Math.RoundDown(((drZeiritsuKubunRow.ZeikomiKingaku + drZeiritsuKubunRow.ZeinukiKingaku + drZeiritsuKubunRow.ZeigakuKingaku) * 100) / shohizeigakuKeisanBunbo, 0)

                            JigyoBunruiCalcKekkaInfoRow2.SonotaShohizei += Math.RoundDown(((drZeiritsuKubunRow.ZeikomiKingaku + drZeiritsuKubunRow.ZeinukiKingaku + drZeiritsuKubunRow.ZeigakuKingaku) * kojoritsu) / shohizeigakuKeisanBunbo, 0)
                            '消費税
                        Case 11, 12, 13, 14, 15, 16
                            ' Example with denominator 110: an exclusive amount of 10,000 becomes
                            ' RoundDown(1,000,000 / 110) = 9,090 here, whereas method 0/1 adds it
                            ' as 10,000.
                            JigyoBunruiCalcKekkaInfoRow2(String.Format("KazeiUriage{0}", strTempKazeiKbn)) = Math.RoundDown(((drZeiritsuKubunRow.ZeikomiKingaku + drZeiritsuKubunRow.ZeinukiKingaku + drZeiritsuKubunRow.ZeigakuKingaku) * 100) / shohizeigakuKeisanBunbo, 0)

                            JigyoBunruiCalcKekkaInfoRow2(String.Format("Shohizei{0}", strTempKazeiKbn)) = Math.RoundDown(((drZeiritsuKubunRow.ZeikomiKingaku + drZeiritsuKubunRow.ZeinukiKingaku + drZeiritsuKubunRow.ZeigakuKingaku) * kojoritsu) / shohizeigakuKeisanBunbo, 0)

                        Case 20
                            JigyoBunruiCalcKekkaInfoRow2.SonotaKazeiUriage -= Math.RoundDown(((drZeiritsuKubunRow.ZeikomiKingaku + drZeiritsuKubunRow.ZeinukiKingaku + drZeiritsuKubunRow.ZeigakuKingaku) * 100) / shohizeigakuKeisanBunbo, 0)

                            JigyoBunruiCalcKekkaInfoRow2.SonotaShohizei -= Math.RoundDown(((drZeiritsuKubunRow.ZeikomiKingaku + drZeiritsuKubunRow.ZeinukiKingaku + drZeiritsuKubunRow.ZeigakuKingaku) * kojoritsu) / shohizeigakuKeisanBunbo, 0)

                            '返品等マイナス
                        Case 21, 22, 23, 24, 25, 26
                            ' Return rows of a category are reduced exactly as in method 0/1; the
                            ' two methods differ only in how sales rows are converted.
                            JigyoBunruiCalcKekkaInfoRow2(String.Format("KazeiUriage{0}", strTempKazeiKbn)) = NDec(JigyoBunruiCalcKekkaInfoRow2(String.Format("KazeiUriage{0}", strTempKazeiKbn))) - Math.RoundDown(((drZeiritsuKubunRow.ZeikomiKingaku + drZeiritsuKubunRow.ZeinukiKingaku + drZeiritsuKubunRow.ZeigakuKingaku) * 100) / shohizeigakuKeisanBunbo, 0)

                            JigyoBunruiCalcKekkaInfoRow2(String.Format("Shohizei{0}", strTempKazeiKbn)) = NDec(JigyoBunruiCalcKekkaInfoRow2(String.Format("Shohizei{0}", strTempKazeiKbn))) - Math.RoundDown(((drZeiritsuKubunRow.ZeikomiKingaku + drZeiritsuKubunRow.ZeinukiKingaku + drZeiritsuKubunRow.ZeigakuKingaku) * kojoritsu) / shohizeigakuKeisanBunbo, 0)

                    End Select


                Next

                ' The same thousand truncation as in method 0/1, but with all three columns in
                ' the base and no separate tax term.
                JigyoBunruiCalcKekkaInfoRow2.KazeiHyojunShohizei = Math.RoundDown((Math.RoundDown(((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiUriageKazeiKbn6Shu, ZeiritsuKubunList(ShohizeiKbn)) +
                                                                                    TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", KazeiUriageKazeiKbn6Shu, ZeiritsuKubunList(ShohizeiKbn)) +
                                                                                    TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", KazeiUriageKazeiKbn6Shu, ZeiritsuKubunList(ShohizeiKbn))
                                                                                   ) * 100) / shohizeigakuKeisanBunbo, -3)
                                                                                  ) * (kojoritsu * 0.01D), 0)

                ' Summed without flooring, as in the method 0/1 branch, so a rate with a negative
                ' base tax lowers the summary.
                JigyoBunruiCalcKekkaInfoRow2a.KazeiHyojunShohizei += JigyoBunruiCalcKekkaInfoRow2.KazeiHyojunShohizei

            End If

            ' Other sales (codes 10 and 20) have no category of their own. They are folded
            ' into the fallback category chosen at the top, once all rows of this rate are
            ' processed.
            JigyoBunruiCalcKekkaInfoRow2(String.Format("KazeiUriage{0}", _kazeiKbnGetsumatsu)) = NDec(JigyoBunruiCalcKekkaInfoRow2(String.Format("KazeiUriage{0}", _kazeiKbnGetsumatsu))) + JigyoBunruiCalcKekkaInfoRow2.SonotaKazeiUriage
            ' Example: SonotaKazeiUriage of 2,000 with fallback category 4 adds 2,000 to
            ' KazeiUriage4, even when category 4 has no sales of its own at this rate. The Sonota
            ' columns keep their values and are also summed into the summary row.
            JigyoBunruiCalcKekkaInfoRow2(String.Format("Shohizei{0}", _kazeiKbnGetsumatsu)) = NDec(JigyoBunruiCalcKekkaInfoRow2(String.Format("Shohizei{0}", _kazeiKbnGetsumatsu))) + JigyoBunruiCalcKekkaInfoRow2.SonotaShohizei

            ' Example, method 0/1 with denominator 110: inclusive sales 11,000 and exclusive sales
            ' 2,000, less returns totalling 1,100, give 10,000 + 2,000 - 1,000 = 11,000.
            If _zaiBasicInfoData.ShohizeiCalcMethodKbn.Equals("0") OrElse _zaiBasicInfoData.ShohizeiCalcMethodKbn.Equals("1") Then
                ' The total is recomputed from the source rows, not summed from the category
                ' columns. Because of separate truncation, the shares derived from it need not
                ' add up to exactly 100.
                JigyoBunruiCalcKekkaInfoRow2.GokeiKazeiUriage =
                Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiUriageKazeiKbn6Shu, ZeiritsuKubunList(ShohizeiKbn)) * 100) / shohizeigakuKeisanBunbo, 0) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", KazeiUriageKazeiKbn6Shu, ZeiritsuKubunList(ShohizeiKbn)) -
                Math.RoundDown(((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TaikaHenkanKazeiKbn6Shu, ZeiritsuKubunList(ShohizeiKbn)) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", TaikaHenkanKazeiKbn6Shu, ZeiritsuKubunList(ShohizeiKbn)) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TaikaHenkanKazeiKbn6Shu, ZeiritsuKubunList(ShohizeiKbn))) * 100) / shohizeigakuKeisanBunbo, 0)
            ElseIf _zaiBasicInfoData.ShohizeiCalcMethodKbn.Equals("2") OrElse _zaiBasicInfoData.ShohizeiCalcMethodKbn.Equals("3") Then
                ' Example, method 2/3 with denominator 110: sales columns totalling 13,200 and
                ' returns totalling 1,100 give 12,000 - 1,000 = 11,000. The exclusive and tax
                ' columns of sales are converted as if they were inclusive.
                JigyoBunruiCalcKekkaInfoRow2.GokeiKazeiUriage = Math.RoundDown(((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiUriageKazeiKbn6Shu, ZeiritsuKubunList(ShohizeiKbn)) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", KazeiUriageKazeiKbn6Shu, ZeiritsuKubunList(ShohizeiKbn)) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", KazeiUriageKazeiKbn6Shu, ZeiritsuKubunList(ShohizeiKbn))) * 100) / shohizeigakuKeisanBunbo, 0) -
                Math.RoundDown(((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TaikaHenkanKazeiKbn6Shu, ZeiritsuKubunList(ShohizeiKbn)) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", TaikaHenkanKazeiKbn6Shu, ZeiritsuKubunList(ShohizeiKbn)) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TaikaHenkanKazeiKbn6Shu, ZeiritsuKubunList(ShohizeiKbn))) * 100) / shohizeigakuKeisanBunbo, 0)
            End If
            ' Shares are in percent to one decimal, truncated; for example 2,345 of 10,000
            ' gives 23.4. A zero total would divide by zero, so all shares are set to 0
            ' instead.
            If Not JigyoBunruiCalcKekkaInfoRow2.GokeiKazeiUriage = 0 Then

                JigyoBunruiCalcKekkaInfoRow2.UriageRate1 =
            Math.RoundDown(JigyoBunruiCalcKekkaInfoRow2.KazeiUriage1 / JigyoBunruiCalcKekkaInfoRow2.GokeiKazeiUriage * 100, 1)
                JigyoBunruiCalcKekkaInfoRow2.UriageRate2 =
            Math.RoundDown(JigyoBunruiCalcKekkaInfoRow2.KazeiUriage2 / JigyoBunruiCalcKekkaInfoRow2.GokeiKazeiUriage * 100, 1)
                JigyoBunruiCalcKekkaInfoRow2.UriageRate3 =
            Math.RoundDown(JigyoBunruiCalcKekkaInfoRow2.KazeiUriage3 / JigyoBunruiCalcKekkaInfoRow2.GokeiKazeiUriage * 100, 1)
                JigyoBunruiCalcKekkaInfoRow2.UriageRate4 =
            Math.RoundDown(JigyoBunruiCalcKekkaInfoRow2.KazeiUriage4 / JigyoBunruiCalcKekkaInfoRow2.GokeiKazeiUriage * 100, 1)
                JigyoBunruiCalcKekkaInfoRow2.UriageRate5 =
            Math.RoundDown(JigyoBunruiCalcKekkaInfoRow2.KazeiUriage5 / JigyoBunruiCalcKekkaInfoRow2.GokeiKazeiUriage * 100, 1)
                ' Rate rows are neither floored nor capped: a negative category gives a negative
                ' share, and another category can then go above 100.
                JigyoBunruiCalcKekkaInfoRow2.UriageRate6 =
            Math.RoundDown(JigyoBunruiCalcKekkaInfoRow2.KazeiUriage6 / JigyoBunruiCalcKekkaInfoRow2.GokeiKazeiUriage * 100, 1)
            Else

                JigyoBunruiCalcKekkaInfoRow2.UriageRate1 = 0
                JigyoBunruiCalcKekkaInfoRow2.UriageRate2 = 0
                JigyoBunruiCalcKekkaInfoRow2.UriageRate3 = 0
                JigyoBunruiCalcKekkaInfoRow2.UriageRate4 = 0
                JigyoBunruiCalcKekkaInfoRow2.UriageRate5 = 0
                JigyoBunruiCalcKekkaInfoRow2.UriageRate6 = 0

            End If

            ' Per-rate rows always show 100 here, even with a zero total; only the summary row
            ' switches to 0 below.
            JigyoBunruiCalcKekkaInfoRow2.GokeiUriageRate = 100

            ' Only positive category tax enters GokeiShouhizei. The weighted formulas below
            ' pass each category through minusToZero for the same reason, so numerator and
            ' denominator cover the same categories.
            For Each ShohizeiGaku As Decimal In {JigyoBunruiCalcKekkaInfoRow2.Shohizei1,
                                                 JigyoBunruiCalcKekkaInfoRow2.Shohizei2,
                                                 JigyoBunruiCalcKekkaInfoRow2.Shohizei3,
                                                 JigyoBunruiCalcKekkaInfoRow2.Shohizei4,
                                                 JigyoBunruiCalcKekkaInfoRow2.Shohizei5,
                                                 JigyoBunruiCalcKekkaInfoRow2.Shohizei6
                                                }

                ' Example: category taxes of 30,000, -5,000 and 10,000 give GokeiShouhizei 40,000;
                ' the negative one is left out entirely rather than netted.
                If 0 < ShohizeiGaku Then
                    JigyoBunruiCalcKekkaInfoRow2.GokeiShouhizei += ShohizeiGaku
                End If

            Next

            ' Summary totals are accumulated before any flooring, so a negative amount in one
            ' rate offsets positive amounts in another before the result is floored at zero
            ' below.
            JigyoBunruiCalcKekkaInfoRow2a.KazeiUriage1 += JigyoBunruiCalcKekkaInfoRow2.KazeiUriage1
            JigyoBunruiCalcKekkaInfoRow2a.KazeiUriage2 += JigyoBunruiCalcKekkaInfoRow2.KazeiUriage2
            JigyoBunruiCalcKekkaInfoRow2a.KazeiUriage3 += JigyoBunruiCalcKekkaInfoRow2.KazeiUriage3
            JigyoBunruiCalcKekkaInfoRow2a.KazeiUriage4 += JigyoBunruiCalcKekkaInfoRow2.KazeiUriage4
            JigyoBunruiCalcKekkaInfoRow2a.KazeiUriage5 += JigyoBunruiCalcKekkaInfoRow2.KazeiUriage5
            JigyoBunruiCalcKekkaInfoRow2a.KazeiUriage6 += JigyoBunruiCalcKekkaInfoRow2.KazeiUriage6
            ' The summary total is the sum of the rate totals, and each rate total was recomputed
            ' from source rows, so it need not equal the sum of the summary's category columns
            ' once those are floored.
            JigyoBunruiCalcKekkaInfoRow2a.GokeiKazeiUriage += JigyoBunruiCalcKekkaInfoRow2.GokeiKazeiUriage
            JigyoBunruiCalcKekkaInfoRow2a.SonotaKazeiUriage += JigyoBunruiCalcKekkaInfoRow2.SonotaKazeiUriage
            JigyoBunruiCalcKekkaInfoRow2a.Shohizei1 += JigyoBunruiCalcKekkaInfoRow2.Shohizei1
            JigyoBunruiCalcKekkaInfoRow2a.Shohizei2 += JigyoBunruiCalcKekkaInfoRow2.Shohizei2
            JigyoBunruiCalcKekkaInfoRow2a.Shohizei3 += JigyoBunruiCalcKekkaInfoRow2.Shohizei3
            JigyoBunruiCalcKekkaInfoRow2a.Shohizei4 += JigyoBunruiCalcKekkaInfoRow2.Shohizei4
            JigyoBunruiCalcKekkaInfoRow2a.Shohizei5 += JigyoBunruiCalcKekkaInfoRow2.Shohizei5
            JigyoBunruiCalcKekkaInfoRow2a.Shohizei6 += JigyoBunruiCalcKekkaInfoRow2.Shohizei6
            ' The summary's GokeiShouhizei sums per-rate positive-only totals, while Shohizei1 to
            ' 6 sum signed values. Example: category 1 tax of 100 at one rate and -40 at another
            ' give GokeiShouhizei 100 but Shohizei1 60.
            JigyoBunruiCalcKekkaInfoRow2a.GokeiShouhizei += JigyoBunruiCalcKekkaInfoRow2.GokeiShouhizei
            JigyoBunruiCalcKekkaInfoRow2a.SonotaShohizei += JigyoBunruiCalcKekkaInfoRow2.SonotaShohizei
        Next

        ' Negative category amounts are floored at zero on the summary row only. Per-rate rows
        ' keep their signs, and the sign check near the end of the second loop reads them.
        Dim rate As Integer = 1
        ' Runs for category numbers 1 to 6. Column names are built from the counter, so each
        ' category needs KazeiUriage{n}, Shohizei{n} and UriageRate{n} columns.
        Do
            If NDec(JigyoBunruiCalcKekkaInfoRow2a(String.Format("KazeiUriage{0}", rate))) < 0 Then
                JigyoBunruiCalcKekkaInfoRow2a(String.Format("KazeiUriage{0}", rate)) = 0D
            End If
            If NDec(JigyoBunruiCalcKekkaInfoRow2a(String.Format("Shohizei{0}", rate))) < 0 Then
                JigyoBunruiCalcKekkaInfoRow2a(String.Format("Shohizei{0}", rate)) = 0D
            End If
            ' A category counts as having sales if any per-rate row is non-zero, negative
            ' included. kazeiKbn ends as the number of such categories (0 to 6) and decides
            ' whether the 75% and pair rules are worked out at all.
            If 0 < NInt(JigyoBunruiCalcKekkaInfoData2.C_ZaiJigyoBunruiCalcKekkaInfo2.Compute("COUNT(ZeiritsuKbn)", String.Format("KazeiUriage{0} <> 0", rate))) Then
                ' Every key from 1 to 6 gets an entry, True or False, so the pair rules can read
                ' any key without a missing-key error.
                dicSomokuRate(rate) = True
                kazeiKbn += 1
            Else
                dicSomokuRate(rate) = False
            End If
            rate += 1
        Loop Until 6 < rate
        ' The scalar summary totals are floored after the category loop, so the share step below
        ' divides by a total of zero or more.
        If JigyoBunruiCalcKekkaInfoRow2a.GokeiKazeiUriage < 0 Then
            JigyoBunruiCalcKekkaInfoRow2a.GokeiKazeiUriage = 0
        End If
        If JigyoBunruiCalcKekkaInfoRow2a.SonotaKazeiUriage < 0 Then
            JigyoBunruiCalcKekkaInfoRow2a.SonotaKazeiUriage = 0
        End If
        If JigyoBunruiCalcKekkaInfoRow2a.GokeiShouhizei < 0 Then
            JigyoBunruiCalcKekkaInfoRow2a.GokeiShouhizei = 0
        End If
        If JigyoBunruiCalcKekkaInfoRow2a.SonotaShohizei < 0 Then
            JigyoBunruiCalcKekkaInfoRow2a.SonotaShohizei = 0
        End If
        rate = 1
        ' Second pass over the categories. It runs after all flooring, so the shares use floored
        ' numerators and a floored denominator.
        Do
            ' Both tests matter: a zero category gives share 0 without a division, and a zero
            ' total forces every share to 0.
            If NDec(JigyoBunruiCalcKekkaInfoRow2a(String.Format("KazeiUriage{0}", rate))) <> 0 AndAlso JigyoBunruiCalcKekkaInfoRow2a.GokeiKazeiUriage <> 0 Then
                ' Example: KazeiUriage2 of 3,000 with a total of 8,000 gives 37.5.
                JigyoBunruiCalcKekkaInfoRow2a(String.Format("UriageRate{0}", rate)) = Math.RoundDown((NDec(JigyoBunruiCalcKekkaInfoRow2a(String.Format("KazeiUriage{0}", rate))) / JigyoBunruiCalcKekkaInfoRow2a.GokeiKazeiUriage) * 100, 1)
                ' After negative categories are floored, one category can exceed the total.
                ' For example, 1,000 in one category and -200 in another give a total of 800
                ' and a share of 125, which is capped to 100.
                If 100 < NDec(JigyoBunruiCalcKekkaInfoRow2a(String.Format("UriageRate{0}", rate))) Then
                    JigyoBunruiCalcKekkaInfoRow2a(String.Format("UriageRate{0}", rate)) = 100D
                End If
            Else
                JigyoBunruiCalcKekkaInfoRow2a(String.Format("UriageRate{0}", rate)) = 0D
            End If
            rate += 1
        Loop Until 6 < rate
        ' With a zero total no share can be formed, so the total share shows 0 instead of 100.
        If JigyoBunruiCalcKekkaInfoRow2a.GokeiKazeiUriage = 0 Then
            JigyoBunruiCalcKekkaInfoRow2a.GokeiUriageRate = 0
        Else
            JigyoBunruiCalcKekkaInfoRow2a.GokeiUriageRate = 100
        End If

        ' The summary row gets the same identifiers as the rate rows.
        JigyoBunruiCalcKekkaInfoRow2a.JimushoID = userContext.JimushoID
        JigyoBunruiCalcKekkaInfoRow2a.NaibuID = userContext.Komonsaki.NaibuID
        ' The "0" code marks the summary row, and every SUM at the end filters it out by this
        ' value.
        JigyoBunruiCalcKekkaInfoRow2a.ZeiritsuKbn = "0"

        ' Added after all rate rows, so it takes the last index. The second loop reaches it
        ' through the last code of TekiyoKazeiKbnNashi, "0".
        JigyoBunruiCalcKekkaInfoData2.C_ZaiJigyoBunruiCalcKekkaInfo2.AddC_ZaiJigyoBunruiCalcKekkaInfo2Row(JigyoBunruiCalcKekkaInfoRow2a)

        '課税控除率行
        For ShohizeiKbn As Integer = 0 To TekiyoKazeiKbnNashi.Length - 1
            ' Index and code go together: result row ShohizeiKbn is treated as rate code
            ' TekiyoKazeiKbnNashi(ShohizeiKbn). The rate rows must therefore have been added in
            ' that code order, and the summary row must sit at the index of "0".
            Dim strZeiritsuKbn As String = TekiyoKazeiKbnNashi(ShohizeiKbn)
            JigyoBunruiCalcKekkaInfoRow2 = JigyoBunruiCalcKekkaInfoData2.C_ZaiJigyoBunruiCalcKekkaInfo2(ShohizeiKbn)

            If Not strZeiritsuKbn.Equals("0") Then
                ' Only the rate factors are refreshed here. For the summary row "0" these
                ' amounts are not recomputed, because the rate passes have already added into
                ' them.
                kojoritsu = ZeiritsuPercentKokuzei(ShohizeiKbn)
                ' shohizeigakuKeisanBunshi is not refreshed because neither formula below uses it.
                shohizeigakuKeisanBunbo = ZeirigakuKeisanBunboKokuzei(ShohizeiKbn)

                '貸倒回収に係る消費税額
                JigyoBunruiCalcKekkaInfoRow2.KasidaoreKaishuShohizei = Math.RoundDown(((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(KasidaoreKaishuKazeiKbn), strZeiritsuKbn) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", CStr(KasidaoreKaishuKazeiKbn), strZeiritsuKbn) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(KasidaoreKaishuKazeiKbn), strZeiritsuKbn)) * kojoritsu) / shohizeigakuKeisanBunbo, 0)
                ' Recovered bad-debt tax uses code 37 alone and treats all three columns as
                ' inclusive. Example with denominator 110 and rate 7.8: 2,200 gives
                ' RoundDown(17,160 / 110) = 156. Each rate adds its value into the summary row.
                JigyoBunruiCalcKekkaInfoRow2a.KasidaoreKaishuShohizei += JigyoBunruiCalcKekkaInfoRow2.KasidaoreKaishuShohizei

                '売上対価の返還等に係る消費税額
                JigyoBunruiCalcKekkaInfoRow2.UriageTaikaHenkan = Math.RoundDown(((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TaikaHenkanKazeiKbn6Shu, strZeiritsuKbn) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", TaikaHenkanKazeiKbn6Shu, strZeiritsuKbn) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TaikaHenkanKazeiKbn6Shu, strZeiritsuKbn)) * kojoritsu) / shohizeigakuKeisanBunbo, 0)
                ' Return tax is worked out from the summed return columns with a single
                ' truncation, not from the per-row reductions made in the category columns, so the
                ' two can differ by rounding. The summary row takes the sum of the per-rate
                ' values.
                JigyoBunruiCalcKekkaInfoRow2a.UriageTaikaHenkan += JigyoBunruiCalcKekkaInfoRow2.UriageTaikaHenkan
            End If

            ' On the summary row this reads the sums built up by the earlier rows, which is why
            ' the summary must come last in this loop. Example: base tax 87,516 plus recovered 156
            ' less returns 390 gives 87,282.
            JigyoBunruiCalcKekkaInfoRow2.KojoTaishouShiireZeigakuShohizei =
                JigyoBunruiCalcKekkaInfoRow2.KazeiHyojunShohizei +
                JigyoBunruiCalcKekkaInfoRow2.KasidaoreKaishuShohizei -
                JigyoBunruiCalcKekkaInfoRow2.UriageTaikaHenkan

            ' A net below zero is floored, so every rule below starts from zero or more.
            If JigyoBunruiCalcKekkaInfoRow2.KojoTaishouShiireZeigakuShohizei < 0 Then
                JigyoBunruiCalcKekkaInfoRow2.KojoTaishouShiireZeigakuShohizei = 0
            End If

            ' With JigyobunruiKbn False a single category was forced above, so the standard
            ' result is the net tax times that category's factor: 90% for category 1 down to
            ' 40% for category 6. The factor comes from the summary shares and is the same for
            ' every rate row.
            If _komonsakiInfo.JigyobunruiKbn = False Then

                '課税売上割合が７５％以上の場合に、それぞれの課税売上割合に基づき新たな計算を行う定数設定
                Select Case True
                    ' If no summary share reaches 75, no case matches and GensokuKeisanZeigaku
                    ' keeps whatever value the row already had.
                    Case 75 <= JigyoBunruiCalcKekkaInfoRow2a.UriageRate1 '課税売上割合①
                        ' Example: a net of 87,282 at category 1 gives RoundDown(78,553.8) =
                        ' 78,553.
                        JigyoBunruiCalcKekkaInfoRow2.GensokuKeisanZeigaku = Math.RoundDown(JigyoBunruiCalcKekkaInfoRow2.KojoTaishouShiireZeigakuShohizei * 0.9D, 0)

                    Case 75 <= JigyoBunruiCalcKekkaInfoRow2a.UriageRate2 '課税売上割合②
                        JigyoBunruiCalcKekkaInfoRow2.GensokuKeisanZeigaku = Math.RoundDown(JigyoBunruiCalcKekkaInfoRow2.KojoTaishouShiireZeigakuShohizei * 0.8D, 0)

                    Case 75 <= JigyoBunruiCalcKekkaInfoRow2a.UriageRate3 '課税売上割合③
                        JigyoBunruiCalcKekkaInfoRow2.GensokuKeisanZeigaku = Math.RoundDown(JigyoBunruiCalcKekkaInfoRow2.KojoTaishouShiireZeigakuShohizei * 0.7D, 0)

                    Case 75 <= JigyoBunruiCalcKekkaInfoRow2a.UriageRate4 '課税売上割合④
                        JigyoBunruiCalcKekkaInfoRow2.GensokuKeisanZeigaku = Math.RoundDown(JigyoBunruiCalcKekkaInfoRow2.KojoTaishouShiireZeigakuShohizei * 0.6D, 0)

                    Case 75 <= JigyoBunruiCalcKekkaInfoRow2a.UriageRate5 '課税売上割合⑤
                        JigyoBunruiCalcKekkaInfoRow2.GensokuKeisanZeigaku = Math.RoundDown(JigyoBunruiCalcKekkaInfoRow2.KojoTaishouShiireZeigakuShohizei * 0.5D, 0)

                    Case 75 <= JigyoBunruiCalcKekkaInfoRow2a.UriageRate6 '課税売上割合⑥
                        JigyoBunruiCalcKekkaInfoRow2.GensokuKeisanZeigaku = Math.RoundDown(JigyoBunruiCalcKekkaInfoRow2.KojoTaishouShiireZeigakuShohizei * 0.4D, 0)

                End Select


            ElseIf Not JigyoBunruiCalcKekkaInfoRow2.GokeiShouhizei = 0 Then

                ' Standard rule: net tax times the factor-weighted share of positive category
                ' tax, each weighted part truncated. Example: category 2 tax 30,000 and
                ' category 4 tax 10,000 give 24,000 + 6,000 = 30,000 of 40,000; with net tax
                ' 50,000 the result is 50,000 × 30,000 / 40,000 = 37,500.
                JigyoBunruiCalcKekkaInfoRow2.GensokuKeisanZeigaku = Math.RoundDown((JigyoBunruiCalcKekkaInfoRow2.KojoTaishouShiireZeigakuShohizei * (
                    Math.RoundDown(minusToZero(JigyoBunruiCalcKekkaInfoRow2.Shohizei1) * 0.9D, 0) +
                    Math.RoundDown(minusToZero(JigyoBunruiCalcKekkaInfoRow2.Shohizei2) * 0.8D, 0) +
                    Math.RoundDown(minusToZero(JigyoBunruiCalcKekkaInfoRow2.Shohizei3) * 0.7D, 0) +
                    Math.RoundDown(minusToZero(JigyoBunruiCalcKekkaInfoRow2.Shohizei4) * 0.6D, 0) +
                    Math.RoundDown(minusToZero(JigyoBunruiCalcKekkaInfoRow2.Shohizei5) * 0.5D, 0) +
                    Math.RoundDown(minusToZero(JigyoBunruiCalcKekkaInfoRow2.Shohizei6) * 0.4D, 0)
                    )) / JigyoBunruiCalcKekkaInfoRow2.GokeiShouhizei, 0)
            Else
                ' With no positive category tax there are no weights, and 0 avoids a division
                ' by zero.
                JigyoBunruiCalcKekkaInfoRow2.GensokuKeisanZeigaku = 0
            End If

            ' The first category at 75% or more wins. Order only matters once capping has
            ' pushed two shares to 75 or above. With none at 75%, the rate is left Null.
            Select Case True
                ' The shares come from the summary row, so every row, rate and summary alike, gets
                ' the same code.
                Case 75 <= JigyoBunruiCalcKekkaInfoRow2a.UriageRate1 '課税売上割合①
                    JigyoBunruiCalcKekkaInfoRow2.TekiyoMinashiShiireRate = "1"

                Case 75 <= JigyoBunruiCalcKekkaInfoRow2a.UriageRate2 '課税売上割合②
                    JigyoBunruiCalcKekkaInfoRow2.TekiyoMinashiShiireRate = "2"

                Case 75 <= JigyoBunruiCalcKekkaInfoRow2a.UriageRate3 '課税売上割合③
                    JigyoBunruiCalcKekkaInfoRow2.TekiyoMinashiShiireRate = "3"

                Case 75 <= JigyoBunruiCalcKekkaInfoRow2a.UriageRate4 '課税売上割合④
                    JigyoBunruiCalcKekkaInfoRow2.TekiyoMinashiShiireRate = "4"

                Case 75 <= JigyoBunruiCalcKekkaInfoRow2a.UriageRate5 '課税売上割合⑤
                    JigyoBunruiCalcKekkaInfoRow2.TekiyoMinashiShiireRate = "5"

                Case 75 <= JigyoBunruiCalcKekkaInfoRow2a.UriageRate6 '課税売上割合⑥
                    JigyoBunruiCalcKekkaInfoRow2.TekiyoMinashiShiireRate = "6"

                Case Else
                    JigyoBunruiCalcKekkaInfoRow2.SetTekiyoMinashiShiireRateNull()

            End Select

            '課税売上があった課税形態が2つ以上の場合計算を行う
            If 1 < kazeiKbn Then

                ' Same factors as the forced-category branch, but applied to whichever category
                ' reaches 75% of the summary shares. Example: net 60,000 with category 2 at 80%
                ' falls to the second case and gives 48,000.
                Select Case True
                    Case 75 <= JigyoBunruiCalcKekkaInfoRow2a.UriageRate1 '課税売上割合①
                        JigyoBunruiCalcKekkaInfoRow2.Sanshutsu21 = Math.RoundDown(JigyoBunruiCalcKekkaInfoRow2.KojoTaishouShiireZeigakuShohizei * 0.9D, 0)

                    Case 75 <= JigyoBunruiCalcKekkaInfoRow2a.UriageRate2 '課税売上割合②
                        JigyoBunruiCalcKekkaInfoRow2.Sanshutsu21 = Math.RoundDown(JigyoBunruiCalcKekkaInfoRow2.KojoTaishouShiireZeigakuShohizei * 0.8D, 0)

                    Case 75 <= JigyoBunruiCalcKekkaInfoRow2a.UriageRate3 '課税売上割合③
                        JigyoBunruiCalcKekkaInfoRow2.Sanshutsu21 = Math.RoundDown(JigyoBunruiCalcKekkaInfoRow2.KojoTaishouShiireZeigakuShohizei * 0.7D, 0)

                    Case 75 <= JigyoBunruiCalcKekkaInfoRow2a.UriageRate4 '課税売上割合④
                        JigyoBunruiCalcKekkaInfoRow2.Sanshutsu21 = Math.RoundDown(JigyoBunruiCalcKekkaInfoRow2.KojoTaishouShiireZeigakuShohizei * 0.6D, 0)

                    Case 75 <= JigyoBunruiCalcKekkaInfoRow2a.UriageRate5 '課税売上割合⑤
                        JigyoBunruiCalcKekkaInfoRow2.Sanshutsu21 = Math.RoundDown(JigyoBunruiCalcKekkaInfoRow2.KojoTaishouShiireZeigakuShohizei * 0.5D, 0)

                    Case 75 <= JigyoBunruiCalcKekkaInfoRow2a.UriageRate6 '課税売上割合⑥
                        JigyoBunruiCalcKekkaInfoRow2.Sanshutsu21 = Math.RoundDown(JigyoBunruiCalcKekkaInfoRow2.KojoTaishouShiireZeigakuShohizei * 0.4D, 0)

                    Case Else
                        ' Two or more categories with sales but none at 75% or more gives Null.
                        JigyoBunruiCalcKekkaInfoRow2.SetSanshutsu21Null()

                End Select

            Else
                ' With one category or none having sales, this rule is not worked out and stays
                ' Null. SUM over the rate rows skips Null values.
                JigyoBunruiCalcKekkaInfoRow2.SetSanshutsu21Null()

            End If


            '課税売上があった課税形態が3つ以上の場合計算を行う
            If 2 < kazeiKbn Then

                ' Division guards: the eligibility test divides by the summary total, and every
                ' pair formula divides by this row's GokeiShouhizei.
                If Not JigyoBunruiCalcKekkaInfoRow2a.GokeiKazeiUriage = 0 AndAlso Not JigyoBunruiCalcKekkaInfoRow2.GokeiShouhizei = 0 Then
                    ' Pair rule for categories 1 and 2. It applies when both have sales and
                    ' together reach 75% of the summary total, measured as a plain fraction
                    ' rather than the truncated UriageRate. The first category keeps its own
                    ' factor and all remaining positive tax takes the second one's. Example:
                    ' category 1 tax 20,000 of a 50,000 total with net tax 60,000 gives 18,000
                    ' + 30,000 × 0.8 = 42,000, then 60,000 × 42,000 / 50,000 = 50,400.
                    ' Sanshutsu22 to 36 follow the pairs (1,2), (1,3) … (5,6) in this order,
                    ' and the Select Case on Minnum maps them back the same way.
                    If dicSomokuRate.Item(1) AndAlso dicSomokuRate.Item(2) AndAlso
                    (0.75D <= (JigyoBunruiCalcKekkaInfoRow2a.KazeiUriage1 + JigyoBunruiCalcKekkaInfoRow2a.KazeiUriage2) / JigyoBunruiCalcKekkaInfoRow2a.GokeiKazeiUriage) Then

                        JigyoBunruiCalcKekkaInfoRow2.Sanshutsu22 = Math.RoundDown((JigyoBunruiCalcKekkaInfoRow2.KojoTaishouShiireZeigakuShohizei *
                                                                                   (
                                                                                   Math.RoundDown(minusToZero(JigyoBunruiCalcKekkaInfoRow2.Shohizei1) * 0.9D, 0) +
                                                                                   Math.RoundDown((JigyoBunruiCalcKekkaInfoRow2.GokeiShouhizei - minusToZero(JigyoBunruiCalcKekkaInfoRow2.Shohizei1)) * 0.8D, 0)
                                                                                   )
                                                                                   ) / JigyoBunruiCalcKekkaInfoRow2.GokeiShouhizei, 0)
                    Else : JigyoBunruiCalcKekkaInfoRow2.Sanshutsu22 = 0
                    End If

                    ' Eligibility example: summary sales of 600 in category 1 and 150 in category
                    ' 3 out of 1,000 give exactly 0.75 and qualify; 149 in category 3 would not.
                    If dicSomokuRate.Item(1) AndAlso dicSomokuRate.Item(3) AndAlso
                        (0.75D <= (JigyoBunruiCalcKekkaInfoRow2a.KazeiUriage1 + JigyoBunruiCalcKekkaInfoRow2a.KazeiUriage3) / JigyoBunruiCalcKekkaInfoRow2a.GokeiKazeiUriage) Then

                        ' With category 1 tax 20,000 of 50,000 and net tax 60,000: 18,000 + 30,000
                        ' × 0.7 = 39,000, then 60,000 × 39,000 / 50,000 = 46,800.
                        JigyoBunruiCalcKekkaInfoRow2.Sanshutsu23 = Math.RoundDown((JigyoBunruiCalcKekkaInfoRow2.KojoTaishouShiireZeigakuShohizei *
                                                                                   (
                                                                                   Math.RoundDown(minusToZero(JigyoBunruiCalcKekkaInfoRow2.Shohizei1) * 0.9D, 0) +
                                                                                   Math.RoundDown((JigyoBunruiCalcKekkaInfoRow2.GokeiShouhizei - minusToZero(JigyoBunruiCalcKekkaInfoRow2.Shohizei1)) * 0.7D, 0)
                                                                                   )
                                                                                   ) / JigyoBunruiCalcKekkaInfoRow2.GokeiShouhizei, 0)
                    Else : JigyoBunruiCalcKekkaInfoRow2.Sanshutsu23 = 0
                    End If

                    ' dicSomokuRate counts a category as having sales even when its summed sales
                    ' are negative. Its summary sales are then floored to 0, so only the other
                    ' category adds to the fraction.
                    If dicSomokuRate.Item(1) AndAlso dicSomokuRate.Item(4) AndAlso
                        (0.75D <= (JigyoBunruiCalcKekkaInfoRow2a.KazeiUriage1 + JigyoBunruiCalcKekkaInfoRow2a.KazeiUriage4) / JigyoBunruiCalcKekkaInfoRow2a.GokeiKazeiUriage) Then

                        ' With the same inputs as the pairs above: 18,000 + 30,000 × 0.6 = 36,000,
                        ' giving 60,000 × 36,000 / 50,000 = 43,200.
                        JigyoBunruiCalcKekkaInfoRow2.Sanshutsu24 = Math.RoundDown((JigyoBunruiCalcKekkaInfoRow2.KojoTaishouShiireZeigakuShohizei *
                                                                                   (
                                                                                   Math.RoundDown(minusToZero(JigyoBunruiCalcKekkaInfoRow2.Shohizei1) * 0.9D, 0) +
                                                                                   Math.RoundDown((JigyoBunruiCalcKekkaInfoRow2.GokeiShouhizei - minusToZero(JigyoBunruiCalcKekkaInfoRow2.Shohizei1)) * 0.6D, 0)
                                                                                   )
                                                                                   ) / JigyoBunruiCalcKekkaInfoRow2.GokeiShouhizei, 0)
                    Else : JigyoBunruiCalcKekkaInfoRow2.Sanshutsu24 = 0
                    End If

                    If dicSomokuRate.Item(1) AndAlso dicSomokuRate.Item(5) AndAlso
                        (0.75D <= (JigyoBunruiCalcKekkaInfoRow2a.KazeiUriage1 + JigyoBunruiCalcKekkaInfoRow2a.KazeiUriage5) / JigyoBunruiCalcKekkaInfoRow2a.GokeiKazeiUriage) Then

                        ' With category 1 tax 20,000 of 50,000 and net tax 60,000: 18,000 + 15,000
                        ' = 33,000, giving 39,600.
                        JigyoBunruiCalcKekkaInfoRow2.Sanshutsu25 = Math.RoundDown((JigyoBunruiCalcKekkaInfoRow2.KojoTaishouShiireZeigakuShohizei *
                                                                                   (
                                                                                   Math.RoundDown(minusToZero(JigyoBunruiCalcKekkaInfoRow2.Shohizei1) * 0.9D, 0) +
                                                                                   Math.RoundDown((JigyoBunruiCalcKekkaInfoRow2.GokeiShouhizei - minusToZero(JigyoBunruiCalcKekkaInfoRow2.Shohizei1)) * 0.5D, 0)
                                                                                   )
                                                                                   ) / JigyoBunruiCalcKekkaInfoRow2.GokeiShouhizei, 0)
                    Else : JigyoBunruiCalcKekkaInfoRow2.Sanshutsu25 = 0
                    End If

                    If dicSomokuRate.Item(1) AndAlso dicSomokuRate.Item(6) AndAlso
                        (0.75D <= (JigyoBunruiCalcKekkaInfoRow2a.KazeiUriage1 + JigyoBunruiCalcKekkaInfoRow2a.KazeiUriage6) / JigyoBunruiCalcKekkaInfoRow2a.GokeiKazeiUriage) Then

                        ' With category 1 tax 20,000 of 50,000 and net tax 60,000: 18,000 + 12,000
                        ' = 30,000, giving 36,000.
                        JigyoBunruiCalcKekkaInfoRow2.Sanshutsu26 = Math.RoundDown((JigyoBunruiCalcKekkaInfoRow2.KojoTaishouShiireZeigakuShohizei *
                                                                                   (
                                                                                   Math.RoundDown(minusToZero(JigyoBunruiCalcKekkaInfoRow2.Shohizei1) * 0.9D, 0) +
                                                                                   Math.RoundDown((JigyoBunruiCalcKekkaInfoRow2.GokeiShouhizei - minusToZero(JigyoBunruiCalcKekkaInfoRow2.Shohizei1)) * 0.4D, 0)
                                                                                   )
                                                                                   ) / JigyoBunruiCalcKekkaInfoRow2.GokeiShouhizei, 0)
                    Else : JigyoBunruiCalcKekkaInfoRow2.Sanshutsu26 = 0
                    End If

                    If dicSomokuRate.Item(2) AndAlso dicSomokuRate.Item(3) AndAlso
                        (0.75D <= (JigyoBunruiCalcKekkaInfoRow2a.KazeiUriage2 + JigyoBunruiCalcKekkaInfoRow2a.KazeiUriage3) / JigyoBunruiCalcKekkaInfoRow2a.GokeiKazeiUriage) Then

                        ' From here the first category of the pair is 2. With category 2 tax
                        ' 20,000 of 50,000 and net tax 60,000: 16,000 + 30,000 × 0.7 = 37,000,
                        ' giving 44,400.
                        JigyoBunruiCalcKekkaInfoRow2.Sanshutsu27 = Math.RoundDown((JigyoBunruiCalcKekkaInfoRow2.KojoTaishouShiireZeigakuShohizei *
                                                                                   (
                                                                                   Math.RoundDown(minusToZero(JigyoBunruiCalcKekkaInfoRow2.Shohizei2) * 0.8D, 0) +
                                                                                   Math.RoundDown((JigyoBunruiCalcKekkaInfoRow2.GokeiShouhizei - minusToZero(JigyoBunruiCalcKekkaInfoRow2.Shohizei2)) * 0.7D, 0)
                                                                                   )
                                                                                   ) / JigyoBunruiCalcKekkaInfoRow2.GokeiShouhizei, 0)
                    Else : JigyoBunruiCalcKekkaInfoRow2.Sanshutsu27 = 0
                    End If

                    If dicSomokuRate.Item(2) AndAlso dicSomokuRate.Item(4) AndAlso
                        (0.75D <= (JigyoBunruiCalcKekkaInfoRow2a.KazeiUriage2 + JigyoBunruiCalcKekkaInfoRow2a.KazeiUriage4) / JigyoBunruiCalcKekkaInfoRow2a.GokeiKazeiUriage) Then

                        ' With category 2 tax 20,000 of 50,000 and net tax 60,000: 16,000 + 18,000
                        ' = 34,000, giving 40,800.
                        JigyoBunruiCalcKekkaInfoRow2.Sanshutsu28 = Math.RoundDown((JigyoBunruiCalcKekkaInfoRow2.KojoTaishouShiireZeigakuShohizei *
                                                                                   (
                                                                                   Math.RoundDown(minusToZero(JigyoBunruiCalcKekkaInfoRow2.Shohizei2) * 0.8D, 0) +
                                                                                   Math.RoundDown((JigyoBunruiCalcKekkaInfoRow2.GokeiShouhizei - minusToZero(JigyoBunruiCalcKekkaInfoRow2.Shohizei2)) * 0.6D, 0)
                                                                                   )
                                                                                   ) / JigyoBunruiCalcKekkaInfoRow2.GokeiShouhizei, 0)
                    Else : JigyoBunruiCalcKekkaInfoRow2.Sanshutsu28 = 0
                    End If

                    If dicSomokuRate.Item(2) AndAlso dicSomokuRate.Item(5) AndAlso
                        (0.75D <= (JigyoBunruiCalcKekkaInfoRow2a.KazeiUriage2 + JigyoBunruiCalcKekkaInfoRow2a.KazeiUriage5) / JigyoBunruiCalcKekkaInfoRow2a.GokeiKazeiUriage) Then

                        ' With category 2 tax 20,000 of 50,000 and net tax 60,000: 16,000 + 15,000
                        ' = 31,000, giving 37,200.
                        JigyoBunruiCalcKekkaInfoRow2.Sanshutsu29 = Math.RoundDown((JigyoBunruiCalcKekkaInfoRow2.KojoTaishouShiireZeigakuShohizei *
                                                                                   (
                                                                                   Math.RoundDown(minusToZero(JigyoBunruiCalcKekkaInfoRow2.Shohizei2) * 0.8D, 0) +
                                                                                   Math.RoundDown((JigyoBunruiCalcKekkaInfoRow2.GokeiShouhizei - minusToZero(JigyoBunruiCalcKekkaInfoRow2.Shohizei2)) * 0.5D, 0)
                                                                                   )
                                                                                   ) / JigyoBunruiCalcKekkaInfoRow2.GokeiShouhizei, 0)
                    Else : JigyoBunruiCalcKekkaInfoRow2.Sanshutsu29 = 0
                    End If

                    If dicSomokuRate.Item(2) AndAlso dicSomokuRate.Item(6) AndAlso
                        (0.75D <= (JigyoBunruiCalcKekkaInfoRow2a.KazeiUriage2 + JigyoBunruiCalcKekkaInfoRow2a.KazeiUriage6) / JigyoBunruiCalcKekkaInfoRow2a.GokeiKazeiUriage) Then

                        ' With category 2 tax 20,000 of 50,000 and net tax 60,000: 16,000 + 12,000
                        ' = 28,000, giving 33,600.
                        JigyoBunruiCalcKekkaInfoRow2.Sanshutsu30 = Math.RoundDown((JigyoBunruiCalcKekkaInfoRow2.KojoTaishouShiireZeigakuShohizei *
                                                                                   (
                                                                                   Math.RoundDown(minusToZero(JigyoBunruiCalcKekkaInfoRow2.Shohizei2) * 0.8D, 0) +
                                                                                   Math.RoundDown((JigyoBunruiCalcKekkaInfoRow2.GokeiShouhizei - minusToZero(JigyoBunruiCalcKekkaInfoRow2.Shohizei2)) * 0.4D, 0)
                                                                                   )
                                                                                   ) / JigyoBunruiCalcKekkaInfoRow2.GokeiShouhizei, 0)
                    Else : JigyoBunruiCalcKekkaInfoRow2.Sanshutsu30 = 0
                    End If

                    If dicSomokuRate.Item(3) AndAlso dicSomokuRate.Item(4) AndAlso
                        (0.75D <= (JigyoBunruiCalcKekkaInfoRow2a.KazeiUriage3 + JigyoBunruiCalcKekkaInfoRow2a.KazeiUriage4) / JigyoBunruiCalcKekkaInfoRow2a.GokeiKazeiUriage) Then

                        ' With category 3 tax 20,000 of 50,000 and net tax 60,000: 14,000 + 30,000
                        ' × 0.6 = 32,000, giving 38,400.
                        JigyoBunruiCalcKekkaInfoRow2.Sanshutsu31 = Math.RoundDown((JigyoBunruiCalcKekkaInfoRow2.KojoTaishouShiireZeigakuShohizei *
                                                                                   (
                                                                                   Math.RoundDown(minusToZero(JigyoBunruiCalcKekkaInfoRow2.Shohizei3) * 0.7D, 0) +
                                                                                   Math.RoundDown((JigyoBunruiCalcKekkaInfoRow2.GokeiShouhizei - minusToZero(JigyoBunruiCalcKekkaInfoRow2.Shohizei3)) * 0.6D, 0)
                                                                                   )
                                                                                   ) / JigyoBunruiCalcKekkaInfoRow2.GokeiShouhizei, 0)
                    Else : JigyoBunruiCalcKekkaInfoRow2.Sanshutsu31 = 0
                    End If

                    If dicSomokuRate.Item(3) AndAlso dicSomokuRate.Item(5) AndAlso
                        (0.75D <= (JigyoBunruiCalcKekkaInfoRow2a.KazeiUriage3 + JigyoBunruiCalcKekkaInfoRow2a.KazeiUriage5) / JigyoBunruiCalcKekkaInfoRow2a.GokeiKazeiUriage) Then

                        ' With category 3 tax 20,000 of 50,000 and net tax 60,000: 14,000 + 15,000
                        ' = 29,000, giving 34,800.
                        JigyoBunruiCalcKekkaInfoRow2.Sanshutsu32 = Math.RoundDown((JigyoBunruiCalcKekkaInfoRow2.KojoTaishouShiireZeigakuShohizei *
                                                                                   (
                                                                                   Math.RoundDown(minusToZero(JigyoBunruiCalcKekkaInfoRow2.Shohizei3) * 0.7D, 0) +
                                                                                   Math.RoundDown((JigyoBunruiCalcKekkaInfoRow2.GokeiShouhizei - minusToZero(JigyoBunruiCalcKekkaInfoRow2.Shohizei3)) * 0.5D, 0)
                                                                                   )
                                                                                   ) / JigyoBunruiCalcKekkaInfoRow2.GokeiShouhizei, 0)
                    Else : JigyoBunruiCalcKekkaInfoRow2.Sanshutsu32 = 0
                    End If

                    If dicSomokuRate.Item(3) AndAlso dicSomokuRate.Item(6) AndAlso
                        (0.75D <= (JigyoBunruiCalcKekkaInfoRow2a.KazeiUriage3 + JigyoBunruiCalcKekkaInfoRow2a.KazeiUriage6) / JigyoBunruiCalcKekkaInfoRow2a.GokeiKazeiUriage) Then

                        ' With category 3 tax 20,000 of 50,000 and net tax 60,000: 14,000 + 12,000
                        ' = 26,000, giving 31,200.
                        JigyoBunruiCalcKekkaInfoRow2.Sanshutsu33 = Math.RoundDown((JigyoBunruiCalcKekkaInfoRow2.KojoTaishouShiireZeigakuShohizei *
                                                                                   (
                                                                                   Math.RoundDown(minusToZero(JigyoBunruiCalcKekkaInfoRow2.Shohizei3) * 0.7D, 0) +
                                                                                   Math.RoundDown((JigyoBunruiCalcKekkaInfoRow2.GokeiShouhizei - minusToZero(JigyoBunruiCalcKekkaInfoRow2.Shohizei3)) * 0.4D, 0)
                                                                                   )
                                                                                   ) / JigyoBunruiCalcKekkaInfoRow2.GokeiShouhizei, 0)
                    Else : JigyoBunruiCalcKekkaInfoRow2.Sanshutsu33 = 0
                    End If

                    If dicSomokuRate.Item(4) AndAlso dicSomokuRate.Item(5) AndAlso
                        (0.75D <= (JigyoBunruiCalcKekkaInfoRow2a.KazeiUriage4 + JigyoBunruiCalcKekkaInfoRow2a.KazeiUriage5) / JigyoBunruiCalcKekkaInfoRow2a.GokeiKazeiUriage) Then

                        ' With category 4 tax 20,000 of 50,000 and net tax 60,000: 12,000 + 30,000
                        ' × 0.5 = 27,000, giving 32,400.
                        JigyoBunruiCalcKekkaInfoRow2.Sanshutsu34 = Math.RoundDown((JigyoBunruiCalcKekkaInfoRow2.KojoTaishouShiireZeigakuShohizei *
                                                                                   (
                                                                                   Math.RoundDown(minusToZero(JigyoBunruiCalcKekkaInfoRow2.Shohizei4) * 0.6D, 0) +
                                                                                   Math.RoundDown((JigyoBunruiCalcKekkaInfoRow2.GokeiShouhizei - minusToZero(JigyoBunruiCalcKekkaInfoRow2.Shohizei4)) * 0.5D, 0)
                                                                                   )
                                                                                   ) / JigyoBunruiCalcKekkaInfoRow2.GokeiShouhizei, 0)
                    Else : JigyoBunruiCalcKekkaInfoRow2.Sanshutsu34 = 0
                    End If

                    If dicSomokuRate.Item(4) AndAlso dicSomokuRate.Item(6) AndAlso
                        (0.75D <= (JigyoBunruiCalcKekkaInfoRow2a.KazeiUriage4 + JigyoBunruiCalcKekkaInfoRow2a.KazeiUriage6) / JigyoBunruiCalcKekkaInfoRow2a.GokeiKazeiUriage) Then

                        ' With category 4 tax 20,000 of 50,000 and net tax 60,000: 12,000 + 12,000
                        ' = 24,000, giving 28,800.
                        JigyoBunruiCalcKekkaInfoRow2.Sanshutsu35 = Math.RoundDown((JigyoBunruiCalcKekkaInfoRow2.KojoTaishouShiireZeigakuShohizei *
                                                                                   (
                                                                                   Math.RoundDown(minusToZero(JigyoBunruiCalcKekkaInfoRow2.Shohizei4) * 0.6D, 0) +
                                                                                   Math.RoundDown((JigyoBunruiCalcKekkaInfoRow2.GokeiShouhizei - minusToZero(JigyoBunruiCalcKekkaInfoRow2.Shohizei4)) * 0.4D, 0)
                                                                                   )
                                                                                   ) / JigyoBunruiCalcKekkaInfoRow2.GokeiShouhizei, 0)
                    Else : JigyoBunruiCalcKekkaInfoRow2.Sanshutsu35 = 0
                    End If

                    If dicSomokuRate.Item(5) AndAlso dicSomokuRate.Item(6) AndAlso
                        (0.75D <= (JigyoBunruiCalcKekkaInfoRow2a.KazeiUriage5 + JigyoBunruiCalcKekkaInfoRow2a.KazeiUriage6) / JigyoBunruiCalcKekkaInfoRow2a.GokeiKazeiUriage) Then

                        ' With category 5 tax 20,000 of 50,000 and net tax 60,000: 10,000 + 30,000
                        ' × 0.4 = 22,000, giving 26,400.
                        JigyoBunruiCalcKekkaInfoRow2.Sanshutsu36 = Math.RoundDown((JigyoBunruiCalcKekkaInfoRow2.KojoTaishouShiireZeigakuShohizei *
                                                                                   (
                                                                                   Math.RoundDown(minusToZero(JigyoBunruiCalcKekkaInfoRow2.Shohizei5) * 0.5D, 0) +
                                                                                   Math.RoundDown((JigyoBunruiCalcKekkaInfoRow2.GokeiShouhizei - minusToZero(JigyoBunruiCalcKekkaInfoRow2.Shohizei5)) * 0.4D, 0)
                                                                                   )
                                                                                   ) / JigyoBunruiCalcKekkaInfoRow2.GokeiShouhizei, 0)
                    Else : JigyoBunruiCalcKekkaInfoRow2.Sanshutsu36 = 0
                    End If
                Else

                    ' Zero rather than Null when either total is zero, so these rows add 0 to the
                    ' N sums instead of being skipped.
                    JigyoBunruiCalcKekkaInfoRow2.Sanshutsu22 = 0
                    JigyoBunruiCalcKekkaInfoRow2.Sanshutsu23 = 0
                    JigyoBunruiCalcKekkaInfoRow2.Sanshutsu24 = 0
                    JigyoBunruiCalcKekkaInfoRow2.Sanshutsu25 = 0
                    JigyoBunruiCalcKekkaInfoRow2.Sanshutsu26 = 0
                    JigyoBunruiCalcKekkaInfoRow2.Sanshutsu27 = 0
                    JigyoBunruiCalcKekkaInfoRow2.Sanshutsu28 = 0
                    JigyoBunruiCalcKekkaInfoRow2.Sanshutsu29 = 0
                    JigyoBunruiCalcKekkaInfoRow2.Sanshutsu30 = 0
                    JigyoBunruiCalcKekkaInfoRow2.Sanshutsu31 = 0
                    JigyoBunruiCalcKekkaInfoRow2.Sanshutsu32 = 0
                    JigyoBunruiCalcKekkaInfoRow2.Sanshutsu33 = 0
                    JigyoBunruiCalcKekkaInfoRow2.Sanshutsu34 = 0
                    JigyoBunruiCalcKekkaInfoRow2.Sanshutsu35 = 0
                    JigyoBunruiCalcKekkaInfoRow2.Sanshutsu36 = 0

                End If

            Else
                ' Null when fewer than three categories have sales. SUM skips Null values, and the
                ' scan for the best pair cannot pick a Null.
                JigyoBunruiCalcKekkaInfoRow2.SetSanshutsu22Null()
                JigyoBunruiCalcKekkaInfoRow2.SetSanshutsu23Null()
                JigyoBunruiCalcKekkaInfoRow2.SetSanshutsu24Null()
                JigyoBunruiCalcKekkaInfoRow2.SetSanshutsu25Null()
                JigyoBunruiCalcKekkaInfoRow2.SetSanshutsu26Null()
                JigyoBunruiCalcKekkaInfoRow2.SetSanshutsu27Null()
                JigyoBunruiCalcKekkaInfoRow2.SetSanshutsu28Null()
                JigyoBunruiCalcKekkaInfoRow2.SetSanshutsu29Null()
                JigyoBunruiCalcKekkaInfoRow2.SetSanshutsu30Null()
                JigyoBunruiCalcKekkaInfoRow2.SetSanshutsu31Null()
                JigyoBunruiCalcKekkaInfoRow2.SetSanshutsu32Null()
                JigyoBunruiCalcKekkaInfoRow2.SetSanshutsu33Null()
                JigyoBunruiCalcKekkaInfoRow2.SetSanshutsu34Null()
                JigyoBunruiCalcKekkaInfoRow2.SetSanshutsu35Null()
                JigyoBunruiCalcKekkaInfoRow2.SetSanshutsu36Null()

            End If

            ' Checks per-rate rows only. Negative base tax, negative category sales, a
            ' negative net before flooring, or a non-zero KasidaoreKaishuShohizei sets
            ' flgshounin. Once set, it stays set for the remaining rows.
            If Not strZeiritsuKbn.Equals("0") AndAlso flgshounin = False Then
                ' The net is recomputed from its parts here because the stored
                ' KojoTaishouShiireZeigakuShohizei has already been floored at zero.
                If JigyoBunruiCalcKekkaInfoRow2.KazeiHyojunShohizei >= 0 AndAlso
                    JigyoBunruiCalcKekkaInfoRow2.KazeiUriage1 >= 0 AndAlso
                    JigyoBunruiCalcKekkaInfoRow2.KazeiUriage2 >= 0 AndAlso
                    JigyoBunruiCalcKekkaInfoRow2.KazeiUriage3 >= 0 AndAlso
                    JigyoBunruiCalcKekkaInfoRow2.KazeiUriage4 >= 0 AndAlso
                    JigyoBunruiCalcKekkaInfoRow2.KazeiUriage5 >= 0 AndAlso
                    JigyoBunruiCalcKekkaInfoRow2.KazeiUriage6 >= 0 AndAlso
                    (JigyoBunruiCalcKekkaInfoRow2.KazeiHyojunShohizei + JigyoBunruiCalcKekkaInfoRow2.KasidaoreKaishuShohizei - JigyoBunruiCalcKekkaInfoRow2.UriageTaikaHenkan >= 0) AndAlso
                    JigyoBunruiCalcKekkaInfoRow2.KasidaoreKaishuShohizei = 0 Then


                Else
                    flgshounin = True
                End If
            End If


        Next

        ' The N columns are filled only when every rate row passed the sign check; otherwise
        ' they keep whatever value they already had.
        If Not flgshounin = True Then
            ' Sums over the rate rows only; the filter leaves out the summary row, and Null
            ' values are skipped by SUM.
            JigyoBunruiCalcKekkaInfoRow2a.NGensokuKeisanZeigaku = JigyoBunruiCalcKekkaInfoData2.C_ZaiJigyoBunruiCalcKekkaInfo2.Compute("SUM(GensokuKeisanZeigaku)", "ZeiritsuKbn <> '0'")
            ' Compute returns Object. The N columns are sums across rate rows, while the summary
            ' row's own GensokuKeisanZeigaku and Sanshutsu columns were computed from summed
            ' inputs, so the two can differ through truncation and flooring.
            JigyoBunruiCalcKekkaInfoRow2a.NSanshutsu21 = JigyoBunruiCalcKekkaInfoData2.C_ZaiJigyoBunruiCalcKekkaInfo2.Compute("SUM(Sanshutsu21)", "ZeiritsuKbn <> '0'")
            JigyoBunruiCalcKekkaInfoRow2a.NSanshutsu22 = JigyoBunruiCalcKekkaInfoData2.C_ZaiJigyoBunruiCalcKekkaInfo2.Compute("SUM(Sanshutsu22)", "ZeiritsuKbn <> '0'")
            JigyoBunruiCalcKekkaInfoRow2a.NSanshutsu23 = JigyoBunruiCalcKekkaInfoData2.C_ZaiJigyoBunruiCalcKekkaInfo2.Compute("SUM(Sanshutsu23)", "ZeiritsuKbn <> '0'")
            JigyoBunruiCalcKekkaInfoRow2a.NSanshutsu24 = JigyoBunruiCalcKekkaInfoData2.C_ZaiJigyoBunruiCalcKekkaInfo2.Compute("SUM(Sanshutsu24)", "ZeiritsuKbn <> '0'")
            JigyoBunruiCalcKekkaInfoRow2a.NSanshutsu25 = JigyoBunruiCalcKekkaInfoData2.C_ZaiJigyoBunruiCalcKekkaInfo2.Compute("SUM(Sanshutsu25)", "ZeiritsuKbn <> '0'")
            JigyoBunruiCalcKekkaInfoRow2a.NSanshutsu26 = JigyoBunruiCalcKekkaInfoData2.C_ZaiJigyoBunruiCalcKekkaInfo2.Compute("SUM(Sanshutsu26)", "ZeiritsuKbn <> '0'")
            JigyoBunruiCalcKekkaInfoRow2a.NSanshutsu27 = JigyoBunruiCalcKekkaInfoData2.C_ZaiJigyoBunruiCalcKekkaInfo2.Compute("SUM(Sanshutsu27)", "ZeiritsuKbn <> '0'")
            JigyoBunruiCalcKekkaInfoRow2a.NSanshutsu28 = JigyoBunruiCalcKekkaInfoData2.C_ZaiJigyoBunruiCalcKekkaInfo2.Compute("SUM(Sanshutsu28)", "ZeiritsuKbn <> '0'")
            JigyoBunruiCalcKekkaInfoRow2a.NSanshutsu29 = JigyoBunruiCalcKekkaInfoData2.C_ZaiJigyoBunruiCalcKekkaInfo2.Compute("SUM(Sanshutsu29)", "ZeiritsuKbn <> '0'")
            JigyoBunruiCalcKekkaInfoRow2a.NSanshutsu30 = JigyoBunruiCalcKekkaInfoData2.C_ZaiJigyoBunruiCalcKekkaInfo2.Compute("SUM(Sanshutsu30)", "ZeiritsuKbn <> '0'")
            JigyoBunruiCalcKekkaInfoRow2a.NSanshutsu31 = JigyoBunruiCalcKekkaInfoData2.C_ZaiJigyoBunruiCalcKekkaInfo2.Compute("SUM(Sanshutsu31)", "ZeiritsuKbn <> '0'")
            JigyoBunruiCalcKekkaInfoRow2a.NSanshutsu32 = JigyoBunruiCalcKekkaInfoData2.C_ZaiJigyoBunruiCalcKekkaInfo2.Compute("SUM(Sanshutsu32)", "ZeiritsuKbn <> '0'")
            JigyoBunruiCalcKekkaInfoRow2a.NSanshutsu33 = JigyoBunruiCalcKekkaInfoData2.C_ZaiJigyoBunruiCalcKekkaInfo2.Compute("SUM(Sanshutsu33)", "ZeiritsuKbn <> '0'")
            JigyoBunruiCalcKekkaInfoRow2a.NSanshutsu34 = JigyoBunruiCalcKekkaInfoData2.C_ZaiJigyoBunruiCalcKekkaInfo2.Compute("SUM(Sanshutsu34)", "ZeiritsuKbn <> '0'")
            JigyoBunruiCalcKekkaInfoRow2a.NSanshutsu35 = JigyoBunruiCalcKekkaInfoData2.C_ZaiJigyoBunruiCalcKekkaInfo2.Compute("SUM(Sanshutsu35)", "ZeiritsuKbn <> '0'")
            JigyoBunruiCalcKekkaInfoRow2a.NSanshutsu36 = JigyoBunruiCalcKekkaInfoData2.C_ZaiJigyoBunruiCalcKekkaInfo2.Compute("SUM(Sanshutsu36)", "ZeiritsuKbn <> '0'")

        End If


        '該当課税区分①～⑥
        JigyoBunruiCalcKekkaInfoRow2 = JigyoBunruiCalcKekkaInfoRow2a

        '適用仮払消費税額等の算出区分設定
        '簡易課税制度算出式分類 控除対象仕入税額
        Dim SanshutsuNum As Decimal = 0                        '最大値の計算結果が設定される変数
        ' Holds each Sanshutsu value as it is read; SanshutsuNum keeps the largest so far.
        Dim SanshutsuNumOut As Decimal = 0
        ' Stays 0 when no pair result is above zero, and the SanshutsuNum = 0 test below catches
        ' that before the Select Case.
        Dim Minnum As Integer = 0                              '最大値(22～36の計算結果から求めた最大値)の列番号
        ' Only values above zero can be picked. Because the comparison is strict, a tie keeps
        ' the lower-numbered pair.
        For i As Integer = 22 To 36
            ' The summary row's own pair results are scanned here, not the N sums across rates.
            ' Example: Sanshutsu27 = 44,400 and Sanshutsu31 = 44,400, with every other value
            ' lower, give Minnum 27.
            SanshutsuNumOut = NDec(JigyoBunruiCalcKekkaInfoRow2a(String.Format("Sanshutsu{0}", i)))
            If SanshutsuNum < SanshutsuNumOut Then
                SanshutsuNum = SanshutsuNumOut
                Minnum = i
            End If
        Next
        ' With no positive pair result the categories are "0" and TekiyoKojoShohizei stays
        ' empty, which the last loop turns into 0.
        If SanshutsuNum = 0 Then
            ' Jigyo1 and Jigyo2 hold the two category numbers of the winning pair as strings; "0"
            ' marks that there is no pair.
            JigyoBunruiCalcKekkaInfoRow2.Jigyo1 = "0"
            JigyoBunruiCalcKekkaInfoRow2.Jigyo2 = "0"
            JigyoBunruiCalcKekkaInfoRow2.KojoShohizei = 0
        Else

            ' The winning value is copied into KojoShohizei, and TekiyoKojoShohizei records the
            ' column name so that each rate row can later report its own value for the same pair.
            Select Case Minnum
                Case (22)
                    JigyoBunruiCalcKekkaInfoRow2.Jigyo1 = "1"
                    JigyoBunruiCalcKekkaInfoRow2.Jigyo2 = "2"
                    JigyoBunruiCalcKekkaInfoRow2.KojoShohizei = JigyoBunruiCalcKekkaInfoRow2.Sanshutsu22
                    TekiyoKojoShohizei = "Sanshutsu22"
                Case (23)
                    JigyoBunruiCalcKekkaInfoRow2.Jigyo1 = "1"
                    JigyoBunruiCalcKekkaInfoRow2.Jigyo2 = "3"
                    JigyoBunruiCalcKekkaInfoRow2.KojoShohizei = JigyoBunruiCalcKekkaInfoRow2.Sanshutsu23
                    TekiyoKojoShohizei = "Sanshutsu23"
                Case (24)
                    JigyoBunruiCalcKekkaInfoRow2.Jigyo1 = "1"
                    JigyoBunruiCalcKekkaInfoRow2.Jigyo2 = "4"
                    JigyoBunruiCalcKekkaInfoRow2.KojoShohizei = JigyoBunruiCalcKekkaInfoRow2.Sanshutsu24
                    TekiyoKojoShohizei = "Sanshutsu24"
                Case (25)
                    JigyoBunruiCalcKekkaInfoRow2.Jigyo1 = "1"
                    JigyoBunruiCalcKekkaInfoRow2.Jigyo2 = "5"
                    JigyoBunruiCalcKekkaInfoRow2.KojoShohizei = JigyoBunruiCalcKekkaInfoRow2.Sanshutsu25
                    TekiyoKojoShohizei = "Sanshutsu25"
                Case (26)
                    JigyoBunruiCalcKekkaInfoRow2.Jigyo1 = "1"
                    JigyoBunruiCalcKekkaInfoRow2.Jigyo2 = "6"
                    JigyoBunruiCalcKekkaInfoRow2.KojoShohizei = JigyoBunruiCalcKekkaInfoRow2.Sanshutsu26
                    TekiyoKojoShohizei = "Sanshutsu26"
                Case (27)
                    JigyoBunruiCalcKekkaInfoRow2.Jigyo1 = "2"
                    JigyoBunruiCalcKekkaInfoRow2.Jigyo2 = "3"
                    JigyoBunruiCalcKekkaInfoRow2.KojoShohizei = JigyoBunruiCalcKekkaInfoRow2.Sanshutsu27
                    TekiyoKojoShohizei = "Sanshutsu27"
                Case (28)
                    JigyoBunruiCalcKekkaInfoRow2.Jigyo1 = "2"
                    JigyoBunruiCalcKekkaInfoRow2.Jigyo2 = "4"
                    JigyoBunruiCalcKekkaInfoRow2.KojoShohizei = JigyoBunruiCalcKekkaInfoRow2.Sanshutsu28
                    TekiyoKojoShohizei = "Sanshutsu28"
                Case (29)
                    JigyoBunruiCalcKekkaInfoRow2.Jigyo1 = "2"
                    JigyoBunruiCalcKekkaInfoRow2.Jigyo2 = "5"
                    JigyoBunruiCalcKekkaInfoRow2.KojoShohizei = JigyoBunruiCalcKekkaInfoRow2.Sanshutsu29
                    TekiyoKojoShohizei = "Sanshutsu29"
                Case (30)
                    JigyoBunruiCalcKekkaInfoRow2.Jigyo1 = "2"
                    JigyoBunruiCalcKekkaInfoRow2.Jigyo2 = "6"
                    JigyoBunruiCalcKekkaInfoRow2.KojoShohizei = JigyoBunruiCalcKekkaInfoRow2.Sanshutsu30
                    TekiyoKojoShohizei = "Sanshutsu30"
                Case (31)
                    JigyoBunruiCalcKekkaInfoRow2.Jigyo1 = "3"
                    JigyoBunruiCalcKekkaInfoRow2.Jigyo2 = "4"
                    JigyoBunruiCalcKekkaInfoRow2.KojoShohizei = JigyoBunruiCalcKekkaInfoRow2.Sanshutsu31
                    TekiyoKojoShohizei = "Sanshutsu31"
                Case (32)
                    JigyoBunruiCalcKekkaInfoRow2.Jigyo1 = "3"
                    JigyoBunruiCalcKekkaInfoRow2.Jigyo2 = "5"
                    JigyoBunruiCalcKekkaInfoRow2.KojoShohizei = JigyoBunruiCalcKekkaInfoRow2.Sanshutsu32
                    TekiyoKojoShohizei = "Sanshutsu32"
                Case (33)
                    JigyoBunruiCalcKekkaInfoRow2.Jigyo1 = "3"
                    JigyoBunruiCalcKekkaInfoRow2.Jigyo2 = "6"
                    JigyoBunruiCalcKekkaInfoRow2.KojoShohizei = JigyoBunruiCalcKekkaInfoRow2.Sanshutsu33
                    TekiyoKojoShohizei = "Sanshutsu33"
                Case (34)
                    JigyoBunruiCalcKekkaInfoRow2.Jigyo1 = "4"
                    JigyoBunruiCalcKekkaInfoRow2.Jigyo2 = "5"
                    JigyoBunruiCalcKekkaInfoRow2.KojoShohizei = JigyoBunruiCalcKekkaInfoRow2.Sanshutsu34
                    TekiyoKojoShohizei = "Sanshutsu34"
                Case (35)
                    JigyoBunruiCalcKekkaInfoRow2.Jigyo1 = "4"
                    JigyoBunruiCalcKekkaInfoRow2.Jigyo2 = "6"
                    JigyoBunruiCalcKekkaInfoRow2.KojoShohizei = JigyoBunruiCalcKekkaInfoRow2.Sanshutsu35
                    TekiyoKojoShohizei = "Sanshutsu35"
                Case (36)
                    JigyoBunruiCalcKekkaInfoRow2.Jigyo1 = "5"
                    JigyoBunruiCalcKekkaInfoRow2.Jigyo2 = "6"
                    JigyoBunruiCalcKekkaInfoRow2.KojoShohizei = JigyoBunruiCalcKekkaInfoRow2.Sanshutsu36
                    TekiyoKojoShohizei = "Sanshutsu36"
            End Select

        End If

        '適用仮払消費税額等の算出区分
        '簡易課税制度算出式分類 適用控除対象仕入税額
        If JigyoBunruiCalcKekkaInfoRow2a.Sanshutsu21 <= JigyoBunruiCalcKekkaInfoRow2a.GensokuKeisanZeigaku AndAlso
            SanshutsuNum <= JigyoBunruiCalcKekkaInfoRow2a.GensokuKeisanZeigaku Then
            ' Ties favour the weighted rule, which wins whenever it is not below either
            ' alternative. Example: GensokuKeisanZeigaku 37,500, Sanshutsu21 40,000 and a best
            ' pair of 42,000 fall through to the third branch.
            JigyoBunruiCalcKekkaInfoRow2.TekiyoKojoTaishoShiireZeigakuKbn = "1"
            JigyoBunruiCalcKekkaInfoRow2.TekiyoKojoTaishoShiireZeigaku = JigyoBunruiCalcKekkaInfoRow2.GensokuKeisanZeigaku
            TekiyoKojoTaishoShiire = "GensokuKeisanZeigaku"
        ElseIf JigyoBunruiCalcKekkaInfoRow2a.GensokuKeisanZeigaku < JigyoBunruiCalcKekkaInfoRow2a.Sanshutsu21 AndAlso
                SanshutsuNum <= JigyoBunruiCalcKekkaInfoRow2a.Sanshutsu21 Then
            ' The single-category rule wins when it is strictly above the weighted rule and at
            ' least equal to the best pair; a tie with the pair keeps this rule.
            JigyoBunruiCalcKekkaInfoRow2.TekiyoKojoTaishoShiireZeigakuKbn = "2"
            JigyoBunruiCalcKekkaInfoRow2.TekiyoKojoTaishoShiireZeigaku = JigyoBunruiCalcKekkaInfoRow2.Sanshutsu21
            TekiyoKojoTaishoShiire = "Sanshutsu21"
        ElseIf JigyoBunruiCalcKekkaInfoRow2a.GensokuKeisanZeigaku < SanshutsuNum AndAlso
                JigyoBunruiCalcKekkaInfoRow2a.Sanshutsu21 < SanshutsuNum Then
            ' The pair rule wins only when it is strictly above both others. Its value is
            ' KojoShohizei, already copied from the winning Sanshutsu column.
            JigyoBunruiCalcKekkaInfoRow2.TekiyoKojoTaishoShiireZeigakuKbn = "3"
            JigyoBunruiCalcKekkaInfoRow2.TekiyoKojoTaishoShiireZeigaku = JigyoBunruiCalcKekkaInfoRow2.KojoShohizei
            TekiyoKojoTaishoShiire = "KojoShohizei"
        End If

        ' Copies the rule chosen on the summary row onto each rate row by column name, so
        ' every rate reports the value of the same rule. The summary row sits at the last
        ' index and is not touched here. An empty TekiyoKojoShohizei means no pair result was
        ' positive and gives 0.
        For ShohizeiKbn As Integer = 0 To ZeiritsuKubunList.Length - 1
            ' Rows are reached by index, which relies on the rate rows coming first in the table,
            ' in ZeiritsuKubunList order.
            JigyoBunruiCalcKekkaInfoRow2 = JigyoBunruiCalcKekkaInfoData2.C_ZaiJigyoBunruiCalcKekkaInfo2(ShohizeiKbn)
            JigyoBunruiCalcKekkaInfoRow2.NKojoShohizei = If(TekiyoKojoShohizei.Equals(String.Empty), 0D, JigyoBunruiCalcKekkaInfoRow2(TekiyoKojoShohizei))
            ' Example: with "Sanshutsu21" chosen on the summary row, each rate row's
            ' NTekiyoKojoTaishoShiireZeigaku is that row's own Sanshutsu21, computed from its own
            ' net tax.
            JigyoBunruiCalcKekkaInfoRow2.NTekiyoKojoTaishoShiireZeigaku = JigyoBunruiCalcKekkaInfoRow2(TekiyoKojoTaishoShiire)
        Next

        ' The returned dataset holds the rate rows and the summary row. The input dataset is not
        ' returned, but the merge may have changed it.
        Return JigyoBunruiCalcKekkaInfoData2

    End Function

End Class
