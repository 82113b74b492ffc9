' Builds one month's income breakdown as detail rows added to the dataset passed in, in five
' categories whose last item is a total. Items in the first four categories, other than totals,
' read a balance, an account code and an amount arising from the first row of a per-item source
' list held outside the method, and fetch two figures by code through ShikinguriinfoData; the
' difference of those two figures becomes the billed amount. Every column name joins a base name,
' the month number and a suffix chosen from the KbKeieiShirabeKessanShiwakeKbn flag. All balances
' are computed before any row is built, because every share divides by the grand balance from the
' fifth category. Category and item loops run upward, so each total row and the whole fifth
' category read only values stored by earlier passes. Last, the output flag held outside the
' method is turned on when any amount arising or balance is nonzero.
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Kb.Data

Partial Public Class ZaiKbIgyoKeieiNaiyoShirabeOutputCreateLogic
    Inherits Jalnorex.Ixvorio.Framework.BusinessLogic.BusinessLogicBase


    '事業収入内訳データセット設定処理 2017/04/19 add
    Private Function SetIgyoShunyuUchiwakeMeisaiData(
        userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData,
        tsukisu As Integer,
        igyoShunyuUchiwakeMeisaiData As Zai.Fw2.Data.CZaiIgyoShunyuUchiwakeMeisaiData) As Zai.Fw2.Data.CZaiIgyoShunyuUchiwakeMeisaiData

        ' Fills the income breakdown dataset for month tsukisu and returns the same instance
        ' it received, with 24 rows appended (6 inpatient, 6 outpatient, 4 inpatient fee, 4
        ' outpatient fee, 4 totals). Arrays sized 7 - 1 give indices 0 to 6 and arrays sized 5
        ' - 1 give 0 to 4. Index 0 is never used. Items sit at 1 to 5 or 1 to 3, and the last
        ' index holds their sum.
        Dim TogetsuMitomeFukaNyuinKingaku(7 - 1) As Decimal                 '入院_c_残高
        ' Outpatient balances follow the inpatient layout: items 1 to 5 come from the five
        ' outpatient source lists and index 6 holds their sum, which later feeds item 1 of the
        ' totals category.
        Dim TogetsuMitomeFukaGairaiKingaku(7 - 1) As Decimal                '外来_c_残高
        ' Inpatient fee balances hold three read items at 1 to 3 and their sum at 4; 4 is the
        ' highest index, so loops over this array stop there.
        Dim TogetsuMitomeFukaShinryoHoshuKingaku(5 - 1) As Decimal          '診療報酬(入院)_c_残高
        ' Outpatient fee balances mirror the inpatient fee array, and index 4 here is added to the
        ' inpatient fee total to give item 2 of the totals category.
        Dim TogetsuMitomeFukaShinryoHoshuGairaiKingaku(5 - 1) As Decimal    '診療報酬(外来)_c_残高
        ' Totals-category balances: items 1 and 2 are sums of earlier category totals, item 3 is
        ' read from its own source list and item 4 adds the three; item 4 becomes the divisor for
        ' every share.
        Dim TogetsuMitomeFukaSonotaIgyoShunyuKingaku(5 - 1) As Decimal      '医業収入計_c_残高

        '事業収入内訳明細用
        '入院定点
        Dim NyuinteiSeikyuKingaku(7 - 1) As Decimal                 '入院_c_請求金額
        ' Holds each inpatient item's amount arising, read from the HasseiGaku column of the
        ' item's source list, with the sum at 6.
        Dim NyuinteiMadoKingaku(7 - 1) As Decimal                   '入院_c_発生額
        ' Holds arising minus billed for each inpatient item; index 6 is the sum of those
        ' differences and is read again by item 1 of the totals category.
        Dim NyuinteiTogetsuMitomeSeikyuKingaku(7 - 1) As Decimal    '入院_c_まど金額

        '外来定点
        Dim GairaiSeikyuKingaku(7 - 1) As Decimal                 '外来_c_請求金額
        ' Outpatient amount arising per item, filled in Case 2 from the outpatient source lists,
        ' with the sum at 6.
        Dim GairaiMadoKingaku(7 - 1) As Decimal                   '外来_c_発生額
        ' Outpatient differences; index 6 joins the inpatient difference total in the totals
        ' category.
        Dim GairaiTogetsuMitomeSeikyuKingaku(7 - 1) As Decimal    '外来_c_まど金額

        '診療報酬(入院)
        Dim SinryoHoshuSeikyuKingaku(5 - 1) As Decimal                  '診療報酬(入院)_c_請求金額
        ' Inpatient fee amounts arising for items 1 to 3 with the sum at 4; index 4 joins the
        ' outpatient fee sum for item 2 of the totals.
        Dim SinryoHoshuMadoKingaku(5 - 1) As Decimal             '診療報酬(入院)_c_発生額
        ' Inpatient fee differences, arising minus billed for items 1 to 3, with their sum at 4.
        Dim SinryoHoshuTmitomeMadoKingaku(5 - 1) As Decimal      '診療報酬(入院)_c_まど金額

        '診療報酬(外来)
        Dim SinryoHoshuGairaiSeikyuKingaku(5 - 1) As Decimal                '診療報酬(外来)_c_請求金額
        ' Outpatient fee amounts arising, laid out like the inpatient fee array.
        Dim SinryoHoshuGairaiMadoKingaku(5 - 1) As Decimal           '診療報酬(外来)_c_発生額
        ' Outpatient fee differences; index 4 is added to the inpatient fee difference total in
        ' the totals category.
        Dim SinryoHoshuGairaiTmitomeMadoKingaku(5 - 1) As Decimal    '診療報酬(外来)_c_まど金額

        '医業収入計
        Dim sonotaIgyoShunyu(5 - 1) As Decimal                       '医業収入計_c_請求金額
        ' Amounts arising for the totals category, filled only in Case 5 after the four earlier
        ' categories have stored their sums.
        Dim sonotaIgyoShunyuMadoKingaku(5 - 1) As Decimal            '医業収入計_c_発生額
        ' Differences for the totals category, built from the category difference sums and from
        ' the item-3 source column.
        Dim sonotaIgyoShunyuTmitomeMadoKingaku(5 - 1) As Decimal     '医業収入計_c_まど金額

        '事業収入内訳明細用_END

        Const CNST_DIGIT = 2

        ' A single row variable serves every pass; each pass points it at a new row from the table
        ' before any field is set, so values from the previous item are not carried over.
        Dim igyoShunyuUchiwakeMeisaiDetailRow As Zai.Fw2.Data.CZaiIgyoShunyuUchiwakeMeisaiData.C_ZaiIgyoShunyuUchiwakeMeisaiRow
        ' Set once before any column is read and not changed afterwards, so every column name in
        ' one call uses the same suffix.
        Dim kessanShiwakeKbnMoji As String
        ' Written once, after all balances are known and before the first row is built; every
        ' share in every category divides by it.
        Dim totalIgyoShunyu As Decimal
        ' Holds the figure for the code ending in 5 of the current item's pair, the value the
        ' billed amount starts from.
        Dim shikinGuriTotal As Decimal
        ' Holds the figure for the code ending in 4, which is subtracted from the one above to
        ' give the billed amount.
        Dim shikinGuriTmp As Decimal

        ' Starting values only; the billed subtraction reads these after both are reassigned
        ' within the same item pass.
        shikinGuriTotal = 0
        shikinGuriTmp = 0
        ' Replaced by the grand balance before the loops begin, so this zero is never used as a
        ' divisor.
        totalIgyoShunyu = 0


        '決算仕訳区分で名称を変更 2009/02/09
        If Not outputStyleDataRow.KbKeieiShirabeKessanShiwakeKbn Then
            ' The suffix is appended to every column name read in this method. With the flag
            ' off and tsukisu = 3, the balance column is "Zandaka3KessanNashi" and the amount
            ' arising column is "HasseiGaku3KessanNashi".
            kessanShiwakeKbnMoji = "KessanNashi"
        Else
            ' This branch is reached only when the flag is set, so the condition is true whenever
            ' it is evaluated and this assignment runs on every pass through the Else.
            If outputStyleDataRow.KbKeieiShirabeKessanShiwakeKbn Then
                ' With the flag on, no suffix is added, so the same month reads "Zandaka3" and
                ' "HasseiGaku3".
                kessanShiwakeKbnMoji = ""
            End If
        End If


        '残高
        '入院
        TogetsuMitomeFukaNyuinKingaku(1) = NullReplace.NDec(tokiRangeIgyoKokuhoNyuinDataRow(0)("Zandaka" & tsukisu.ToString() & kessanShiwakeKbnMoji))
        ' Because these reads come before the row loop, a source list without rows ends the call
        ' with an exception before any row is added to the dataset.
        TogetsuMitomeFukaNyuinKingaku(2) = NullReplace.NDec(tokiRangeIgyoKenhoNyuinDataRow(0)("Zandaka" & tsukisu.ToString() & kessanShiwakeKbnMoji))
        ' The column name is rebuilt from the same month and suffix on every read, so one source
        ' row lacking that column makes the whole call fail at this point.
        TogetsuMitomeFukaNyuinKingaku(3) = NullReplace.NDec(tokiRangeIgyoSeihoNyuinDataRow(0)("Zandaka" & tsukisu.ToString() & kessanShiwakeKbnMoji))
        TogetsuMitomeFukaNyuinKingaku(4) = NullReplace.NDec(tokiRangeIgyoNyuinDataRow(0)("Zandaka" & tsukisu.ToString() & kessanShiwakeKbnMoji))
        ' Item 5 closes the inpatient items; the same source list supplies item 5's account code
        ' and amount arising inside Case 1.
        TogetsuMitomeFukaNyuinKingaku(5) = NullReplace.NDec(tokiRangeIgyoSonotaNyuinDataRow(0)("Zandaka" & tsukisu.ToString() & kessanShiwakeKbnMoji))
        ' Index 6 is the inpatient balance total. It is used both for the item-6 row and for
        ' the grand total at 108.
        TogetsuMitomeFukaNyuinKingaku(6) = TogetsuMitomeFukaNyuinKingaku(1) + TogetsuMitomeFukaNyuinKingaku(2) + TogetsuMitomeFukaNyuinKingaku(3) + TogetsuMitomeFukaNyuinKingaku(4) + TogetsuMitomeFukaNyuinKingaku(5)
        '外来
        TogetsuMitomeFukaGairaiKingaku(1) = NullReplace.NDec(tokiRangeIgyoKokuhoGairaiDataRow(0)("Zandaka" & tsukisu.ToString() & kessanShiwakeKbnMoji))
        ' Outpatient balances read the outpatient lists in the same item order as the inpatient
        ' ones; Case 2 reads codes and amounts arising in that order too, which keeps each row's
        ' figures from one source.
        TogetsuMitomeFukaGairaiKingaku(2) = NullReplace.NDec(tokiRangeIgyoKenhoGairaiDataRow(0)("Zandaka" & tsukisu.ToString() & kessanShiwakeKbnMoji))
        TogetsuMitomeFukaGairaiKingaku(3) = NullReplace.NDec(tokiRangeIgyoSeihoGairaiDataRow(0)("Zandaka" & tsukisu.ToString() & kessanShiwakeKbnMoji))
        TogetsuMitomeFukaGairaiKingaku(4) = NullReplace.NDec(tokiRangeIgyoGairaiDataRow(0)("Zandaka" & tsukisu.ToString() & kessanShiwakeKbnMoji))
        TogetsuMitomeFukaGairaiKingaku(5) = NullReplace.NDec(tokiRangeIgyoSonotaGairaiDataRow(0)("Zandaka" & tsukisu.ToString() & kessanShiwakeKbnMoji))
        ' Example: 300,000 + 200,000 + 100,000 + 50,000 + 0 = 650,000 outpatient balance.
        TogetsuMitomeFukaGairaiKingaku(6) = TogetsuMitomeFukaGairaiKingaku(1) + TogetsuMitomeFukaGairaiKingaku(2) + TogetsuMitomeFukaGairaiKingaku(3) + TogetsuMitomeFukaGairaiKingaku(4) + TogetsuMitomeFukaGairaiKingaku(5)
        '診療報酬(入院)
        TogetsuMitomeFukaShinryoHoshuKingaku(1) = NullReplace.NDec(tokiRangeIgyoJibaiNyuinDataRow(0)("Zandaka" & tsukisu.ToString() & kessanShiwakeKbnMoji))
        ' Item 2 of inpatient fees; each of the three fee items reads its own source list, the
        ' same one Case 3 uses for that item's code and amount arising.
        TogetsuMitomeFukaShinryoHoshuKingaku(2) = NullReplace.NDec(tokiRangeIgyoRosaiNyuinDataRow(0)("Zandaka" & tsukisu.ToString() & kessanShiwakeKbnMoji))
        TogetsuMitomeFukaShinryoHoshuKingaku(3) = NullReplace.NDec(tokiRangeIgyoIppanNyuinDataRow(0)("Zandaka" & tsukisu.ToString() & kessanShiwakeKbnMoji))
        ' Fee categories have three items, so their total is at index 4 rather than 6.
        TogetsuMitomeFukaShinryoHoshuKingaku(4) = TogetsuMitomeFukaShinryoHoshuKingaku(1) + TogetsuMitomeFukaShinryoHoshuKingaku(2) + TogetsuMitomeFukaShinryoHoshuKingaku(3)
        '診療報酬(外来)
        TogetsuMitomeFukaShinryoHoshuGairaiKingaku(1) = NullReplace.NDec(tokiRangeIgyoJibaiGairaiDataRow(0)("Zandaka" & tsukisu.ToString() & kessanShiwakeKbnMoji))
        TogetsuMitomeFukaShinryoHoshuGairaiKingaku(2) = NullReplace.NDec(tokiRangeIgyoRosaiGairaiDataRow(0)("Zandaka" & tsukisu.ToString() & kessanShiwakeKbnMoji))
        TogetsuMitomeFukaShinryoHoshuGairaiKingaku(3) = NullReplace.NDec(tokiRangeIgyoIppanGairaiDataRow(0)("Zandaka" & tsukisu.ToString() & kessanShiwakeKbnMoji))
        ' Example: 20,000 + 5,000 + 5,000 = 30,000 outpatient fee balance.
        TogetsuMitomeFukaShinryoHoshuGairaiKingaku(4) = TogetsuMitomeFukaShinryoHoshuGairaiKingaku(1) + TogetsuMitomeFukaShinryoHoshuGairaiKingaku(2) + TogetsuMitomeFukaShinryoHoshuGairaiKingaku(3)
        '医業収入計
        TogetsuMitomeFukaSonotaIgyoShunyuKingaku(1) = TogetsuMitomeFukaNyuinKingaku(6) + TogetsuMitomeFukaGairaiKingaku(6)
        ' Example: inpatient fee balance 120,000 plus outpatient fee balance 30,000 gives 150,000
        ' for item 2.
        TogetsuMitomeFukaSonotaIgyoShunyuKingaku(2) = TogetsuMitomeFukaShinryoHoshuKingaku(4) + TogetsuMitomeFukaShinryoHoshuGairaiKingaku(4)
        ' Only this balance in the totals category is read from its own source; items 1 and 2
        ' are built from the category sums above.
        TogetsuMitomeFukaSonotaIgyoShunyuKingaku(3) = NullReplace.NDec(tokiRangeIgyoSonotaShunyuDataRow(0)("Zandaka" & tsukisu.ToString() & kessanShiwakeKbnMoji))
        ' Example: inpatient 1,050,000 + outpatient 650,000 = 1,700,000 for item 1, then 1,700,000
        ' + 150,000 + 50,000 = 1,900,000 grand balance.
        TogetsuMitomeFukaSonotaIgyoShunyuKingaku(4) = TogetsuMitomeFukaSonotaIgyoShunyuKingaku(1) + TogetsuMitomeFukaSonotaIgyoShunyuKingaku(2) + TogetsuMitomeFukaSonotaIgyoShunyuKingaku(3)

        ' This single denominator is used for the share of every row in all five categories.
        ' Category 5 item 4 therefore divides the total by itself.
        totalIgyoShunyu = TogetsuMitomeFukaSonotaIgyoShunyuKingaku(4)

        ' Members written with a leading dot refer to the dataset passed in, so each new row is
        ' created from, and added to, that dataset's C_ZaiIgyoShunyuUchiwakeMeisai table.
        With igyoShunyuUchiwakeMeisaiData
            ' The outer loop visits categories 1 to 5 once each, in that order; Select Case picks
            ' the block, and the blocks append 6 + 6 + 4 + 4 + 4 = 24 rows between them.
            For i As Integer = 1 To 5
                Select Case i
                    ' Inpatient block: five read items followed by their total row.
                    Case 1
                        '入院
                        For j As Integer = 1 To 6
                            '項目分繰り返し
                            shikinGuriTotal = 0
                            ' Both work values are cleared for every item. Total rows never do
                            ' a lookup, so they stay zero there.
                            shikinGuriTmp = 0
                            ' The new row is only created here. It joins the table at the Add
                            ' call, after every field is set.
                            igyoShunyuUchiwakeMeisaiDetailRow = .C_ZaiIgyoShunyuUchiwakeMeisai.NewC_ZaiIgyoShunyuUchiwakeMeisaiRow

                            ' KanriNumber is the category from the outer loop (1 to 5) and
                            ' KomokuNumber is the item. Together they identify each row.
                            igyoShunyuUchiwakeMeisaiDetailRow.KanriNumber = i
                            ' KomokuNumber restarts at 1 in every category, so on its own it does
                            ' not tell rows from different categories apart.
                            igyoShunyuUchiwakeMeisaiDetailRow.KomokuNumber = j

                            '科目コード
                            If (j = 1) Then
                                ' The "#####" custom format adds no padding, so 412 gives
                                ' "412" and longer codes keep every digit. A code of 0 gives
                                ' an empty string, which looks the same as the total row.
                                ' Every source row list is indexed at (0), so each one needs
                                ' at least one row.
                                igyoShunyuUchiwakeMeisaiDetailRow.KamokuCode = tokiRangeIgyoKokuhoNyuinDataRow(0).KamokuCode.ToString("#####")
                            ElseIf (j = 2) Then
                                ' Each item's code comes from the same source list as its balance
                                ' and amount arising, so the three stay aligned for the same j.
                                igyoShunyuUchiwakeMeisaiDetailRow.KamokuCode = tokiRangeIgyoKenhoNyuinDataRow(0).KamokuCode.ToString("#####")
                            ElseIf (j = 3) Then
                                igyoShunyuUchiwakeMeisaiDetailRow.KamokuCode = tokiRangeIgyoSeihoNyuinDataRow(0).KamokuCode.ToString("#####")
                            ElseIf (j = 4) Then
                                igyoShunyuUchiwakeMeisaiDetailRow.KamokuCode = tokiRangeIgyoNyuinDataRow(0).KamokuCode.ToString("#####")
                            ElseIf (j = 5) Then
                                igyoShunyuUchiwakeMeisaiDetailRow.KamokuCode = tokiRangeIgyoSonotaNyuinDataRow(0).KamokuCode.ToString("#####")
                            ElseIf (j = 6) Then
                                ' The total row carries no account code.
                                igyoShunyuUchiwakeMeisaiDetailRow.KamokuCode = String.Empty
                            End If

                            '請求金額
                            If (j = 1) Then
                                ' Each item uses a pair of codes; the pairs differ only
                                ' between items and categories, and the pattern is the same
                                ' throughout.
                                shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "015", shikinGuriDataRow)
                                ' The column is named like the balances, for example
                                ' ShikinGuriJisseki3 when the flag is on and the month is 3.
                                shikinGuriTotal = NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & tsukisu.ToString() & kessanShiwakeKbnMoji))
                                ' This lookup replaces shikinGuriDataRow, so the figure for
                                ' "015" must be read on the line above before this call. The
                                ' billed amount is the figure for the code ending in 5 minus
                                ' the figure for the code ending in 4. For example, 500,000 -
                                ' 120,000 = 380,000.
                                shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "014", shikinGuriDataRow)
                                shikinGuriTmp = NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & tsukisu.ToString() & kessanShiwakeKbnMoji))
                                ' A pair where the code-4 figure is larger gives a negative billed
                                ' amount, for example 100,000 - 130,000 = -30,000; nothing limits
                                ' the result.
                                NyuinteiSeikyuKingaku(1) = shikinGuriTotal - shikinGuriTmp
                                igyoShunyuUchiwakeMeisaiDetailRow.SeiKingaku = NyuinteiSeikyuKingaku(1)
                            ElseIf (j = 2) Then
                                ' Item 2 uses "025" and "024"; across all billed lookups in this
                                ' method the leading two digits rise by one per item, from 01 here
                                ' through 16 for the last outpatient fee item.
                                shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "025", shikinGuriDataRow)
                                shikinGuriTotal = NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & tsukisu.ToString() & kessanShiwakeKbnMoji))
                                shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "024", shikinGuriDataRow)
                                shikinGuriTmp = NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & tsukisu.ToString() & kessanShiwakeKbnMoji))
                                ' The billed amount is kept in the array as well as on the row,
                                ' because the total pass and the difference block read it back.
                                NyuinteiSeikyuKingaku(2) = shikinGuriTotal - shikinGuriTmp
                                igyoShunyuUchiwakeMeisaiDetailRow.SeiKingaku = NyuinteiSeikyuKingaku(2)
                            ElseIf (j = 3) Then
                                shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "035", shikinGuriDataRow)
                                shikinGuriTotal = NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & tsukisu.ToString() & kessanShiwakeKbnMoji))
                                shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "034", shikinGuriDataRow)
                                shikinGuriTmp = NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & tsukisu.ToString() & kessanShiwakeKbnMoji))
                                NyuinteiSeikyuKingaku(3) = shikinGuriTotal - shikinGuriTmp
                                igyoShunyuUchiwakeMeisaiDetailRow.SeiKingaku = NyuinteiSeikyuKingaku(3)
                            ElseIf (j = 4) Then
                                shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "045", shikinGuriDataRow)
                                shikinGuriTotal = NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & tsukisu.ToString() & kessanShiwakeKbnMoji))
                                shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "044", shikinGuriDataRow)
                                shikinGuriTmp = NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & tsukisu.ToString() & kessanShiwakeKbnMoji))
                                NyuinteiSeikyuKingaku(4) = shikinGuriTotal - shikinGuriTmp
                                igyoShunyuUchiwakeMeisaiDetailRow.SeiKingaku = NyuinteiSeikyuKingaku(4)
                            ElseIf (j = 5) Then
                                shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "055", shikinGuriDataRow)
                                shikinGuriTotal = NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & tsukisu.ToString() & kessanShiwakeKbnMoji))
                                shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "054", shikinGuriDataRow)
                                shikinGuriTmp = NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & tsukisu.ToString() & kessanShiwakeKbnMoji))
                                NyuinteiSeikyuKingaku(5) = shikinGuriTotal - shikinGuriTmp
                                ' Last read item of the inpatient category; the next pass, with j
                                ' = 6, makes no lookup.
                                igyoShunyuUchiwakeMeisaiDetailRow.SeiKingaku = NyuinteiSeikyuKingaku(5)
                            ElseIf (j = 6) Then
                                ' The total row sums entries written in earlier passes of this
                                ' loop, so j must keep running upward from 1 and the total
                                ' must stay last.
                                NyuinteiSeikyuKingaku(6) = NyuinteiSeikyuKingaku(1) + NyuinteiSeikyuKingaku(2) + NyuinteiSeikyuKingaku(3) + NyuinteiSeikyuKingaku(4) + NyuinteiSeikyuKingaku(5)
                                ' Example: 380,000 + 300,000 + 250,000 + 600,000 + 370,000 =
                                ' 1,900,000 billed inpatient total.
                                igyoShunyuUchiwakeMeisaiDetailRow.SeiKingaku = NyuinteiSeikyuKingaku(6)
                            End If

                            '発生額
                            If (j = 1) Then
                                ' Amount arising for item 1, read from the HasseiGaku column of
                                ' the same source row that supplied its balance and account code.
                                NyuinteiMadoKingaku(1) = NullReplace.NDec(tokiRangeIgyoKokuhoNyuinDataRow(0)("HasseiGaku" & tsukisu.ToString() & kessanShiwakeKbnMoji))
                                igyoShunyuUchiwakeMeisaiDetailRow.TogetsuKingaku = NyuinteiMadoKingaku(1)
                            ElseIf (j = 2) Then
                                NyuinteiMadoKingaku(2) = NullReplace.NDec(tokiRangeIgyoKenhoNyuinDataRow(0)("HasseiGaku" & tsukisu.ToString() & kessanShiwakeKbnMoji))
                                igyoShunyuUchiwakeMeisaiDetailRow.TogetsuKingaku = NyuinteiMadoKingaku(2)
                            ElseIf (j = 3) Then
                                NyuinteiMadoKingaku(3) = NullReplace.NDec(tokiRangeIgyoSeihoNyuinDataRow(0)("HasseiGaku" & tsukisu.ToString() & kessanShiwakeKbnMoji))
                                igyoShunyuUchiwakeMeisaiDetailRow.TogetsuKingaku = NyuinteiMadoKingaku(3)
                            ElseIf (j = 4) Then
                                NyuinteiMadoKingaku(4) = NullReplace.NDec(tokiRangeIgyoNyuinDataRow(0)("HasseiGaku" & tsukisu.ToString() & kessanShiwakeKbnMoji))
                                igyoShunyuUchiwakeMeisaiDetailRow.TogetsuKingaku = NyuinteiMadoKingaku(4)
                            ElseIf (j = 5) Then
                                NyuinteiMadoKingaku(5) = NullReplace.NDec(tokiRangeIgyoSonotaNyuinDataRow(0)("HasseiGaku" & tsukisu.ToString() & kessanShiwakeKbnMoji))
                                igyoShunyuUchiwakeMeisaiDetailRow.TogetsuKingaku = NyuinteiMadoKingaku(5)
                            ElseIf (j = 6) Then
                                ' Same rule as the billed total: items 1 to 5 must already be
                                ' stored before j reaches 6.
                                NyuinteiMadoKingaku(6) = NyuinteiMadoKingaku(1) + NyuinteiMadoKingaku(2) + NyuinteiMadoKingaku(3) + NyuinteiMadoKingaku(4) + NyuinteiMadoKingaku(5)
                                ' The total row receives the sum of the five amounts arising;
                                ' index 6 is read again by the totals category.
                                igyoShunyuUchiwakeMeisaiDetailRow.TogetsuKingaku = NyuinteiMadoKingaku(6)
                            End If

                            '請求金額と発生額の差額
                            If (j < 6) Then
                                ' Difference is amount arising minus billed amount, for
                                ' example 400,000 - 380,000 = 20,000. It goes negative when
                                ' more is billed than arises. It needs both arrays already set
                                ' for this j by the two blocks above.
                                NyuinteiTogetsuMitomeSeikyuKingaku(j) = NyuinteiMadoKingaku(j) - NyuinteiSeikyuKingaku(j)
                                ' MadoKingaku on each item row holds this difference, not the
                                ' amount arising, which went to TogetsuKingaku.
                                igyoShunyuUchiwakeMeisaiDetailRow.MadoKingaku = NyuinteiTogetsuMitomeSeikyuKingaku(j)
                            ElseIf (j = 6) Then
                                ' The total difference adds the item differences stored while
                                ' j was 1 to 5. This equals total arising minus total billed,
                                ' for example 2,000,000 - 1,900,000 = 100,000.
                                NyuinteiTogetsuMitomeSeikyuKingaku(6) = NyuinteiTogetsuMitomeSeikyuKingaku(1) + NyuinteiTogetsuMitomeSeikyuKingaku(2) + NyuinteiTogetsuMitomeSeikyuKingaku(3) + NyuinteiTogetsuMitomeSeikyuKingaku(4) + NyuinteiTogetsuMitomeSeikyuKingaku(5)
                                ' The total row's difference is kept at index 6 so item 1 of the
                                ' totals category can add it to the outpatient difference total.
                                igyoShunyuUchiwakeMeisaiDetailRow.MadoKingaku = NyuinteiTogetsuMitomeSeikyuKingaku(6)
                            End If

                            '明細類用金額
                            If (j = 1) Then
                                ' MeisaiRuiKingaku takes the balance computed before the loop; no
                                ' further read happens for it.
                                igyoShunyuUchiwakeMeisaiDetailRow.MeisaiRuiKingaku = TogetsuMitomeFukaNyuinKingaku(1)
                            ElseIf (j = 2) Then
                                igyoShunyuUchiwakeMeisaiDetailRow.MeisaiRuiKingaku = TogetsuMitomeFukaNyuinKingaku(2)
                            ElseIf (j = 3) Then
                                igyoShunyuUchiwakeMeisaiDetailRow.MeisaiRuiKingaku = TogetsuMitomeFukaNyuinKingaku(3)
                            ElseIf (j = 4) Then
                                igyoShunyuUchiwakeMeisaiDetailRow.MeisaiRuiKingaku = TogetsuMitomeFukaNyuinKingaku(4)
                            ElseIf (j = 5) Then
                                igyoShunyuUchiwakeMeisaiDetailRow.MeisaiRuiKingaku = TogetsuMitomeFukaNyuinKingaku(5)
                            ElseIf (j = 6) Then
                                ' The total row shows the inpatient balance sum, the same value
                                ' that feeds item 1 of the totals category.
                                igyoShunyuUchiwakeMeisaiDetailRow.MeisaiRuiKingaku = TogetsuMitomeFukaNyuinKingaku(6)
                            End If

                            '明細構成比
                            If (totalIgyoShunyu = 0) Then
                                ' With a zero grand balance every row in every category gets a
                                ' share of zero; dividing a Decimal by zero would instead raise
                                ' DivideByZeroException.
                                igyoShunyuUchiwakeMeisaiDetailRow.MeisaiKoseihi = 0
                            Else
                                ' When balances of mixed sign partly cancel, a row's share can be
                                ' negative or above 100, since nothing bounds the ratio.
                                If (j = 1) Then
                                    ' Share is this row's balance over the grand balance,
                                    ' times 100. For example, 123,456 / 1,000,000 * 100 =
                                    ' 12.3456, which is then passed to RoundDown with
                                    ' CNST_DIGIT = 2.
                                    igyoShunyuUchiwakeMeisaiDetailRow.MeisaiKoseihi = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(TogetsuMitomeFukaNyuinKingaku(1) / totalIgyoShunyu * 100, CNST_DIGIT)
                                ElseIf (j = 2) Then
                                    igyoShunyuUchiwakeMeisaiDetailRow.MeisaiKoseihi = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(TogetsuMitomeFukaNyuinKingaku(2) / totalIgyoShunyu * 100, CNST_DIGIT)
                                ElseIf (j = 3) Then
                                    igyoShunyuUchiwakeMeisaiDetailRow.MeisaiKoseihi = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(TogetsuMitomeFukaNyuinKingaku(3) / totalIgyoShunyu * 100, CNST_DIGIT)
                                ElseIf (j = 4) Then
                                    igyoShunyuUchiwakeMeisaiDetailRow.MeisaiKoseihi = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(TogetsuMitomeFukaNyuinKingaku(4) / totalIgyoShunyu * 100, CNST_DIGIT)
                                ElseIf (j = 5) Then
                                    igyoShunyuUchiwakeMeisaiDetailRow.MeisaiKoseihi = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(TogetsuMitomeFukaNyuinKingaku(5) / totalIgyoShunyu * 100, CNST_DIGIT)
                                ElseIf (j = 6) Then
                                    ' Example: inpatient balance total 1,050,000 over grand
                                    ' balance 1,900,000, times 100, is 55.2631..., passed to
                                    ' RoundDown with two as the digit argument.
                                    igyoShunyuUchiwakeMeisaiDetailRow.MeisaiKoseihi = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(TogetsuMitomeFukaNyuinKingaku(6) / totalIgyoShunyu * 100, CNST_DIGIT)
                                End If
                            End If

                            ' Each pass appends one row, in item order. Rows already in the
                            ' table are kept, so calling again for the same dataset adds
                            ' another full set.
                            .C_ZaiIgyoShunyuUchiwakeMeisai.AddC_ZaiIgyoShunyuUchiwakeMeisaiRow(igyoShunyuUchiwakeMeisaiDetailRow)

                        Next

                    ' Outpatient repeats the inpatient steps with codes "065" to "105" and
                    ' outpatient sources, again with five items and a total at 6.
                    Case 2
                        '外来
                        For j As Integer = 1 To 6
                            '項目分繰り返し
                            shikinGuriTotal = 0
                            shikinGuriTmp = 0
                            ' A fresh row per pass, as in the inpatient block; KanriNumber 2, set
                            ' below, places these rows in the outpatient category.
                            igyoShunyuUchiwakeMeisaiDetailRow = .C_ZaiIgyoShunyuUchiwakeMeisai.NewC_ZaiIgyoShunyuUchiwakeMeisaiRow

                            igyoShunyuUchiwakeMeisaiDetailRow.KanriNumber = i
                            igyoShunyuUchiwakeMeisaiDetailRow.KomokuNumber = j

                            '科目コード
                            If (j = 1) Then
                                ' Outpatient item codes come from the outpatient source lists, in
                                ' the same item order used for the outpatient balances.
                                igyoShunyuUchiwakeMeisaiDetailRow.KamokuCode = tokiRangeIgyoKokuhoGairaiDataRow(0).KamokuCode.ToString("#####")
                            ElseIf (j = 2) Then
                                igyoShunyuUchiwakeMeisaiDetailRow.KamokuCode = tokiRangeIgyoKenhoGairaiDataRow(0).KamokuCode.ToString("#####")
                            ElseIf (j = 3) Then
                                igyoShunyuUchiwakeMeisaiDetailRow.KamokuCode = tokiRangeIgyoSeihoGairaiDataRow(0).KamokuCode.ToString("#####")
                            ElseIf (j = 4) Then
                                igyoShunyuUchiwakeMeisaiDetailRow.KamokuCode = tokiRangeIgyoGairaiDataRow(0).KamokuCode.ToString("#####")
                            ElseIf (j = 5) Then
                                igyoShunyuUchiwakeMeisaiDetailRow.KamokuCode = tokiRangeIgyoSonotaGairaiDataRow(0).KamokuCode.ToString("#####")
                            ElseIf (j = 6) Then
                                ' The outpatient total row, like the inpatient one, leaves the
                                ' code empty.
                                igyoShunyuUchiwakeMeisaiDetailRow.KamokuCode = String.Empty
                            End If

                            '請求金額
                            If (j = 1) Then
                                ' Outpatient billed lookups continue the code sequence where the
                                ' inpatient ones stopped: "065" and "064" for item 1.
                                shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "065", shikinGuriDataRow)
                                shikinGuriTotal = NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & tsukisu.ToString() & kessanShiwakeKbnMoji))
                                shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "064", shikinGuriDataRow)
                                shikinGuriTmp = NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & tsukisu.ToString() & kessanShiwakeKbnMoji))
                                ' Example: 420,000 - 70,000 = 350,000 billed for outpatient item
                                ' 1.
                                GairaiSeikyuKingaku(1) = shikinGuriTotal - shikinGuriTmp
                                igyoShunyuUchiwakeMeisaiDetailRow.SeiKingaku = GairaiSeikyuKingaku(1)
                            ElseIf (j = 2) Then
                                shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "075", shikinGuriDataRow)
                                shikinGuriTotal = NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & tsukisu.ToString() & kessanShiwakeKbnMoji))
                                shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "074", shikinGuriDataRow)
                                shikinGuriTmp = NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & tsukisu.ToString() & kessanShiwakeKbnMoji))
                                GairaiSeikyuKingaku(2) = shikinGuriTotal - shikinGuriTmp
                                igyoShunyuUchiwakeMeisaiDetailRow.SeiKingaku = GairaiSeikyuKingaku(2)
                            ElseIf (j = 3) Then
                                shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "085", shikinGuriDataRow)
                                shikinGuriTotal = NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & tsukisu.ToString() & kessanShiwakeKbnMoji))
                                shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "084", shikinGuriDataRow)
                                shikinGuriTmp = NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & tsukisu.ToString() & kessanShiwakeKbnMoji))
                                GairaiSeikyuKingaku(3) = shikinGuriTotal - shikinGuriTmp
                                igyoShunyuUchiwakeMeisaiDetailRow.SeiKingaku = GairaiSeikyuKingaku(3)
                            ElseIf (j = 4) Then
                                shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "095", shikinGuriDataRow)
                                shikinGuriTotal = NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & tsukisu.ToString() & kessanShiwakeKbnMoji))
                                shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "094", shikinGuriDataRow)
                                shikinGuriTmp = NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & tsukisu.ToString() & kessanShiwakeKbnMoji))
                                GairaiSeikyuKingaku(4) = shikinGuriTotal - shikinGuriTmp
                                igyoShunyuUchiwakeMeisaiDetailRow.SeiKingaku = GairaiSeikyuKingaku(4)
                            ElseIf (j = 5) Then
                                ' The last outpatient pair is "105" and "104"; shikinGuriDataRow
                                ' keeps the "104" result after this item, and the total pass does
                                ' not read it.
                                shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "105", shikinGuriDataRow)
                                shikinGuriTotal = NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & tsukisu.ToString() & kessanShiwakeKbnMoji))
                                shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "104", shikinGuriDataRow)
                                shikinGuriTmp = NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & tsukisu.ToString() & kessanShiwakeKbnMoji))
                                GairaiSeikyuKingaku(5) = shikinGuriTotal - shikinGuriTmp
                                igyoShunyuUchiwakeMeisaiDetailRow.SeiKingaku = GairaiSeikyuKingaku(5)
                            ElseIf (j = 6) Then
                                ' Sum of the five outpatient billed amounts, kept at 6 for item 1
                                ' of the totals category.
                                GairaiSeikyuKingaku(6) = GairaiSeikyuKingaku(1) + GairaiSeikyuKingaku(2) + GairaiSeikyuKingaku(3) + GairaiSeikyuKingaku(4) + GairaiSeikyuKingaku(5)
                                igyoShunyuUchiwakeMeisaiDetailRow.SeiKingaku = GairaiSeikyuKingaku(6)
                            End If

                            '発生額
                            If (j = 1) Then
                                ' Outpatient amount arising comes from the HasseiGaku column of
                                ' the item's first outpatient source row.
                                GairaiMadoKingaku(1) = NullReplace.NDec(tokiRangeIgyoKokuhoGairaiDataRow(0)("HasseiGaku" & tsukisu.ToString() & kessanShiwakeKbnMoji))
                                igyoShunyuUchiwakeMeisaiDetailRow.TogetsuKingaku = GairaiMadoKingaku(1)
                            ElseIf (j = 2) Then
                                GairaiMadoKingaku(2) = NullReplace.NDec(tokiRangeIgyoKenhoGairaiDataRow(0)("HasseiGaku" & tsukisu.ToString() & kessanShiwakeKbnMoji))
                                igyoShunyuUchiwakeMeisaiDetailRow.TogetsuKingaku = GairaiMadoKingaku(2)
                            ElseIf (j = 3) Then
                                GairaiMadoKingaku(3) = NullReplace.NDec(tokiRangeIgyoSeihoGairaiDataRow(0)("HasseiGaku" & tsukisu.ToString() & kessanShiwakeKbnMoji))
                                igyoShunyuUchiwakeMeisaiDetailRow.TogetsuKingaku = GairaiMadoKingaku(3)
                            ElseIf (j = 4) Then
                                GairaiMadoKingaku(4) = NullReplace.NDec(tokiRangeIgyoGairaiDataRow(0)("HasseiGaku" & tsukisu.ToString() & kessanShiwakeKbnMoji))
                                igyoShunyuUchiwakeMeisaiDetailRow.TogetsuKingaku = GairaiMadoKingaku(4)
                            ElseIf (j = 5) Then
                                GairaiMadoKingaku(5) = NullReplace.NDec(tokiRangeIgyoSonotaGairaiDataRow(0)("HasseiGaku" & tsukisu.ToString() & kessanShiwakeKbnMoji))
                                igyoShunyuUchiwakeMeisaiDetailRow.TogetsuKingaku = GairaiMadoKingaku(5)
                            ElseIf (j = 6) Then
                                ' Outpatient arising total, also read later by the totals
                                ' category.
                                GairaiMadoKingaku(6) = GairaiMadoKingaku(1) + GairaiMadoKingaku(2) + GairaiMadoKingaku(3) + GairaiMadoKingaku(4) + GairaiMadoKingaku(5)
                                igyoShunyuUchiwakeMeisaiDetailRow.TogetsuKingaku = GairaiMadoKingaku(6)
                            End If

                            '請求金額と発生額の差額
                            If (j < 6) Then
                                ' Example: 360,000 arising - 350,000 billed = 10,000 for
                                ' outpatient item 1.
                                GairaiTogetsuMitomeSeikyuKingaku(j) = GairaiMadoKingaku(j) - GairaiSeikyuKingaku(j)
                                igyoShunyuUchiwakeMeisaiDetailRow.MadoKingaku = GairaiTogetsuMitomeSeikyuKingaku(j)
                            ElseIf (j = 6) Then
                                ' Sum of the outpatient item differences, later added to the
                                ' inpatient difference total.
                                GairaiTogetsuMitomeSeikyuKingaku(6) = GairaiTogetsuMitomeSeikyuKingaku(1) + GairaiTogetsuMitomeSeikyuKingaku(2) + GairaiTogetsuMitomeSeikyuKingaku(3) + GairaiTogetsuMitomeSeikyuKingaku(4) + GairaiTogetsuMitomeSeikyuKingaku(5)
                                igyoShunyuUchiwakeMeisaiDetailRow.MadoKingaku = GairaiTogetsuMitomeSeikyuKingaku(6)
                            End If

                            '明細類用金額
                            If (j = 1) Then
                                ' Balance for outpatient item 1, as read before the loop.
                                igyoShunyuUchiwakeMeisaiDetailRow.MeisaiRuiKingaku = TogetsuMitomeFukaGairaiKingaku(1)
                            ElseIf (j = 2) Then
                                igyoShunyuUchiwakeMeisaiDetailRow.MeisaiRuiKingaku = TogetsuMitomeFukaGairaiKingaku(2)
                            ElseIf (j = 3) Then
                                igyoShunyuUchiwakeMeisaiDetailRow.MeisaiRuiKingaku = TogetsuMitomeFukaGairaiKingaku(3)
                            ElseIf (j = 4) Then
                                igyoShunyuUchiwakeMeisaiDetailRow.MeisaiRuiKingaku = TogetsuMitomeFukaGairaiKingaku(4)
                            ElseIf (j = 5) Then
                                igyoShunyuUchiwakeMeisaiDetailRow.MeisaiRuiKingaku = TogetsuMitomeFukaGairaiKingaku(5)
                            ElseIf (j = 6) Then
                                igyoShunyuUchiwakeMeisaiDetailRow.MeisaiRuiKingaku = TogetsuMitomeFukaGairaiKingaku(6)
                            End If

                            '明細構成比
                            If (totalIgyoShunyu = 0) Then
                                ' Zero share when the grand balance is zero, as in the inpatient
                                ' block.
                                igyoShunyuUchiwakeMeisaiDetailRow.MeisaiKoseihi = 0
                            Else
                                If (j = 1) Then
                                    ' Outpatient shares divide by the same grand balance as
                                    ' inpatient ones, for example 300,000 / 1,900,000 * 100 =
                                    ' 15.7894...
                                    igyoShunyuUchiwakeMeisaiDetailRow.MeisaiKoseihi = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(TogetsuMitomeFukaGairaiKingaku(1) / totalIgyoShunyu * 100, CNST_DIGIT)
                                ElseIf (j = 2) Then
                                    igyoShunyuUchiwakeMeisaiDetailRow.MeisaiKoseihi = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(TogetsuMitomeFukaGairaiKingaku(2) / totalIgyoShunyu * 100, CNST_DIGIT)
                                ElseIf (j = 3) Then
                                    igyoShunyuUchiwakeMeisaiDetailRow.MeisaiKoseihi = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(TogetsuMitomeFukaGairaiKingaku(3) / totalIgyoShunyu * 100, CNST_DIGIT)
                                ElseIf (j = 4) Then
                                    igyoShunyuUchiwakeMeisaiDetailRow.MeisaiKoseihi = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(TogetsuMitomeFukaGairaiKingaku(4) / totalIgyoShunyu * 100, CNST_DIGIT)
                                ElseIf (j = 5) Then
                                    igyoShunyuUchiwakeMeisaiDetailRow.MeisaiKoseihi = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(TogetsuMitomeFukaGairaiKingaku(5) / totalIgyoShunyu * 100, CNST_DIGIT)
                                ElseIf (j = 6) Then
                                    ' Example: outpatient balance total 650,000 / 1,900,000 * 100
                                    ' = 34.2105... for the outpatient total row.
                                    igyoShunyuUchiwakeMeisaiDetailRow.MeisaiKoseihi = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(TogetsuMitomeFukaGairaiKingaku(6) / totalIgyoShunyu * 100, CNST_DIGIT)
                                End If

                            End If

                            ' Appends the outpatient row after the six inpatient rows already
                            ' added by this call.
                            .C_ZaiIgyoShunyuUchiwakeMeisai.AddC_ZaiIgyoShunyuUchiwakeMeisaiRow(igyoShunyuUchiwakeMeisaiDetailRow)

                        Next

                    ' Inpatient fees have three items with the total at 4, so the loop stops
                    ' at 4 rather than 6.
                    Case 3
                        '診療報酬(入院)
                        For j As Integer = 1 To 4
                            '項目分繰り返し
                            shikinGuriTotal = 0
                            shikinGuriTmp = 0
                            ' New row for an inpatient fee item; only four passes run in this
                            ' block.
                            igyoShunyuUchiwakeMeisaiDetailRow = .C_ZaiIgyoShunyuUchiwakeMeisai.NewC_ZaiIgyoShunyuUchiwakeMeisaiRow

                            ' KanriNumber 3 marks the inpatient fee rows.
                            igyoShunyuUchiwakeMeisaiDetailRow.KanriNumber = i
                            igyoShunyuUchiwakeMeisaiDetailRow.KomokuNumber = j

                            '科目コード
                            If (j = 1) Then
                                ' Fee item codes come from the three inpatient fee source lists,
                                ' in the order used for their balances.
                                igyoShunyuUchiwakeMeisaiDetailRow.KamokuCode = tokiRangeIgyoJibaiNyuinDataRow(0).KamokuCode.ToString("#####")
                            ElseIf (j = 2) Then
                                igyoShunyuUchiwakeMeisaiDetailRow.KamokuCode = tokiRangeIgyoRosaiNyuinDataRow(0).KamokuCode.ToString("#####")
                            ElseIf (j = 3) Then
                                igyoShunyuUchiwakeMeisaiDetailRow.KamokuCode = tokiRangeIgyoIppanNyuinDataRow(0).KamokuCode.ToString("#####")
                            ElseIf (j = 4) Then
                                ' The fee total row is item 4, so it is the one that gets an empty
                                ' code here.
                                igyoShunyuUchiwakeMeisaiDetailRow.KamokuCode = String.Empty
                            End If

                            '請求金額
                            If (j = 1) Then
                                ' Inpatient fee lookups use the pairs "115"/"114", "125"/"124" and
                                ' "135"/"134".
                                shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "115", shikinGuriDataRow)
                                shikinGuriTotal = NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & tsukisu.ToString() & kessanShiwakeKbnMoji))
                                shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "114", shikinGuriDataRow)
                                shikinGuriTmp = NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & tsukisu.ToString() & kessanShiwakeKbnMoji))
                                ' Example: 130,000 - 10,000 = 120,000 billed for inpatient fee
                                ' item 1.
                                SinryoHoshuSeikyuKingaku(1) = shikinGuriTotal - shikinGuriTmp
                                igyoShunyuUchiwakeMeisaiDetailRow.SeiKingaku = SinryoHoshuSeikyuKingaku(1)
                            ElseIf (j = 2) Then
                                shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "125", shikinGuriDataRow)
                                shikinGuriTotal = NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & tsukisu.ToString() & kessanShiwakeKbnMoji))
                                shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "124", shikinGuriDataRow)
                                shikinGuriTmp = NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & tsukisu.ToString() & kessanShiwakeKbnMoji))
                                SinryoHoshuSeikyuKingaku(2) = shikinGuriTotal - shikinGuriTmp
                                igyoShunyuUchiwakeMeisaiDetailRow.SeiKingaku = SinryoHoshuSeikyuKingaku(2)
                            ElseIf (j = 3) Then
                                shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "135", shikinGuriDataRow)
                                shikinGuriTotal = NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & tsukisu.ToString() & kessanShiwakeKbnMoji))
                                shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "134", shikinGuriDataRow)
                                shikinGuriTmp = NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & tsukisu.ToString() & kessanShiwakeKbnMoji))
                                SinryoHoshuSeikyuKingaku(3) = shikinGuriTotal - shikinGuriTmp
                                igyoShunyuUchiwakeMeisaiDetailRow.SeiKingaku = SinryoHoshuSeikyuKingaku(3)
                            ElseIf (j = 4) Then
                                ' The total at 4 relies on items 1 to 3 having been stored in
                                ' earlier passes.
                                SinryoHoshuSeikyuKingaku(4) = SinryoHoshuSeikyuKingaku(1) + SinryoHoshuSeikyuKingaku(2) + SinryoHoshuSeikyuKingaku(3)
                                igyoShunyuUchiwakeMeisaiDetailRow.SeiKingaku = SinryoHoshuSeikyuKingaku(4)
                            End If

                            '発生額
                            If (j = 1) Then
                                ' Amount arising for inpatient fee item 1, from the same source
                                ' row as its balance.
                                SinryoHoshuMadoKingaku(1) = NullReplace.NDec(tokiRangeIgyoJibaiNyuinDataRow(0)("HasseiGaku" & tsukisu.ToString() & kessanShiwakeKbnMoji))
                                igyoShunyuUchiwakeMeisaiDetailRow.TogetsuKingaku = SinryoHoshuMadoKingaku(1)
                            ElseIf (j = 2) Then
                                SinryoHoshuMadoKingaku(2) = NullReplace.NDec(tokiRangeIgyoRosaiNyuinDataRow(0)("HasseiGaku" & tsukisu.ToString() & kessanShiwakeKbnMoji))
                                igyoShunyuUchiwakeMeisaiDetailRow.TogetsuKingaku = SinryoHoshuMadoKingaku(2)
                            ElseIf (j = 3) Then
                                SinryoHoshuMadoKingaku(3) = NullReplace.NDec(tokiRangeIgyoIppanNyuinDataRow(0)("HasseiGaku" & tsukisu.ToString() & kessanShiwakeKbnMoji))
                                igyoShunyuUchiwakeMeisaiDetailRow.TogetsuKingaku = SinryoHoshuMadoKingaku(3)
                            ElseIf (j = 4) Then
                                ' Fee arising total at 4, read later by item 2 of the totals
                                ' category.
                                SinryoHoshuMadoKingaku(4) = SinryoHoshuMadoKingaku(1) + SinryoHoshuMadoKingaku(2) + SinryoHoshuMadoKingaku(3)
                                igyoShunyuUchiwakeMeisaiDetailRow.TogetsuKingaku = SinryoHoshuMadoKingaku(4)
                            End If

                            '請求金額と発生額の差額
                            If (j < 4) Then
                                ' Items 1 to 3 get arising minus billed; item 4 takes the sum
                                ' of those three differences.
                                SinryoHoshuTmitomeMadoKingaku(j) = SinryoHoshuMadoKingaku(j) - SinryoHoshuSeikyuKingaku(j)
                                ' Example: 125,000 arising - 120,000 billed = 5,000.
                                igyoShunyuUchiwakeMeisaiDetailRow.MadoKingaku = SinryoHoshuTmitomeMadoKingaku(j)
                            ElseIf (j = 4) Then
                                ' Fee difference total at 4; the totals category adds it to the
                                ' outpatient fee difference total.
                                SinryoHoshuTmitomeMadoKingaku(4) = SinryoHoshuTmitomeMadoKingaku(1) + SinryoHoshuTmitomeMadoKingaku(2) + SinryoHoshuTmitomeMadoKingaku(3)
                                igyoShunyuUchiwakeMeisaiDetailRow.MadoKingaku = SinryoHoshuTmitomeMadoKingaku(4)
                            End If

                            '明細類用金額
                            If (j = 1) Then
                                ' Balance for inpatient fee item 1, from the array filled before
                                ' the loop.
                                igyoShunyuUchiwakeMeisaiDetailRow.MeisaiRuiKingaku = TogetsuMitomeFukaShinryoHoshuKingaku(1)
                            ElseIf (j = 2) Then
                                igyoShunyuUchiwakeMeisaiDetailRow.MeisaiRuiKingaku = TogetsuMitomeFukaShinryoHoshuKingaku(2)
                            ElseIf (j = 3) Then
                                igyoShunyuUchiwakeMeisaiDetailRow.MeisaiRuiKingaku = TogetsuMitomeFukaShinryoHoshuKingaku(3)
                            ElseIf (j = 4) Then
                                ' The fee total row shows the fee balance sum.
                                igyoShunyuUchiwakeMeisaiDetailRow.MeisaiRuiKingaku = TogetsuMitomeFukaShinryoHoshuKingaku(4)
                            End If

                            '明細構成比
                            If (totalIgyoShunyu = 0) Then
                                ' Same zero-denominator guard as in the earlier categories.
                                igyoShunyuUchiwakeMeisaiDetailRow.MeisaiKoseihi = 0
                            Else
                                If (j = 1) Then
                                    ' Example: 120,000 / 1,900,000 * 100 = 6.3157...
                                    igyoShunyuUchiwakeMeisaiDetailRow.MeisaiKoseihi = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(TogetsuMitomeFukaShinryoHoshuKingaku(1) / totalIgyoShunyu * 100, CNST_DIGIT)
                                ElseIf (j = 2) Then
                                    igyoShunyuUchiwakeMeisaiDetailRow.MeisaiKoseihi = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(TogetsuMitomeFukaShinryoHoshuKingaku(2) / totalIgyoShunyu * 100, CNST_DIGIT)
                                ElseIf (j = 3) Then
                                    igyoShunyuUchiwakeMeisaiDetailRow.MeisaiKoseihi = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(TogetsuMitomeFukaShinryoHoshuKingaku(3) / totalIgyoShunyu * 100, CNST_DIGIT)
                                ElseIf (j = 4) Then
                                    igyoShunyuUchiwakeMeisaiDetailRow.MeisaiKoseihi = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(TogetsuMitomeFukaShinryoHoshuKingaku(4) / totalIgyoShunyu * 100, CNST_DIGIT)
                                End If

                            End If

                            ' Appends the inpatient fee row after the twelve rows from the first
                            ' two categories.
                            .C_ZaiIgyoShunyuUchiwakeMeisai.AddC_ZaiIgyoShunyuUchiwakeMeisaiRow(igyoShunyuUchiwakeMeisaiDetailRow)

                        Next

                    ' Outpatient fees mirror Case 3 with codes "145" to "165" and outpatient
                    ' sources.
                    Case 4
                        '診療報酬(外来)
                        For j As Integer = 1 To 4
                            '項目分繰り返し
                            shikinGuriTotal = 0
                            shikinGuriTmp = 0
                            ' New row for an outpatient fee item.
                            igyoShunyuUchiwakeMeisaiDetailRow = .C_ZaiIgyoShunyuUchiwakeMeisai.NewC_ZaiIgyoShunyuUchiwakeMeisaiRow

                            ' KanriNumber 4 marks the outpatient fee rows.
                            igyoShunyuUchiwakeMeisaiDetailRow.KanriNumber = i
                            igyoShunyuUchiwakeMeisaiDetailRow.KomokuNumber = j

                            '科目コード
                            If (j = 1) Then
                                ' Outpatient fee codes come from the three outpatient fee source
                                ' lists, in balance order.
                                igyoShunyuUchiwakeMeisaiDetailRow.KamokuCode = tokiRangeIgyoJibaiGairaiDataRow(0).KamokuCode.ToString("#####")
                            ElseIf (j = 2) Then
                                igyoShunyuUchiwakeMeisaiDetailRow.KamokuCode = tokiRangeIgyoRosaiGairaiDataRow(0).KamokuCode.ToString("#####")
                            ElseIf (j = 3) Then
                                igyoShunyuUchiwakeMeisaiDetailRow.KamokuCode = tokiRangeIgyoIppanGairaiDataRow(0).KamokuCode.ToString("#####")
                            ElseIf (j = 4) Then
                                igyoShunyuUchiwakeMeisaiDetailRow.KamokuCode = String.Empty
                            End If

                            '請求金額
                            If (j = 1) Then
                                ' Outpatient fee lookups use "145"/"144", "155"/"154" and
                                ' "165"/"164", the last pairs looked up in this method.
                                shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "145", shikinGuriDataRow)
                                shikinGuriTotal = NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & tsukisu.ToString() & kessanShiwakeKbnMoji))
                                shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "144", shikinGuriDataRow)
                                shikinGuriTmp = NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & tsukisu.ToString() & kessanShiwakeKbnMoji))
                                ' Example: 35,000 - 5,000 = 30,000 billed for outpatient fee item
                                ' 1.
                                SinryoHoshuGairaiSeikyuKingaku(1) = shikinGuriTotal - shikinGuriTmp
                                igyoShunyuUchiwakeMeisaiDetailRow.SeiKingaku = SinryoHoshuGairaiSeikyuKingaku(1)
                            ElseIf (j = 2) Then
                                shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "155", shikinGuriDataRow)
                                shikinGuriTotal = NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & tsukisu.ToString() & kessanShiwakeKbnMoji))
                                shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "154", shikinGuriDataRow)
                                shikinGuriTmp = NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & tsukisu.ToString() & kessanShiwakeKbnMoji))
                                SinryoHoshuGairaiSeikyuKingaku(2) = shikinGuriTotal - shikinGuriTmp
                                igyoShunyuUchiwakeMeisaiDetailRow.SeiKingaku = SinryoHoshuGairaiSeikyuKingaku(2)
                            ElseIf (j = 3) Then
                                shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "165", shikinGuriDataRow)
                                shikinGuriTotal = NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & tsukisu.ToString() & kessanShiwakeKbnMoji))
                                shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "164", shikinGuriDataRow)
                                shikinGuriTmp = NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & tsukisu.ToString() & kessanShiwakeKbnMoji))
                                SinryoHoshuGairaiSeikyuKingaku(3) = shikinGuriTotal - shikinGuriTmp
                                igyoShunyuUchiwakeMeisaiDetailRow.SeiKingaku = SinryoHoshuGairaiSeikyuKingaku(3)
                            ElseIf (j = 4) Then
                                ' Same ordering rule: items 1 to 3 must already be stored
                                ' before the total at 4.
                                SinryoHoshuGairaiSeikyuKingaku(4) = SinryoHoshuGairaiSeikyuKingaku(1) + SinryoHoshuGairaiSeikyuKingaku(2) + SinryoHoshuGairaiSeikyuKingaku(3)
                                igyoShunyuUchiwakeMeisaiDetailRow.SeiKingaku = SinryoHoshuGairaiSeikyuKingaku(4)
                            End If

                            '発生額
                            If (j = 1) Then
                                ' Amount arising for outpatient fee item 1, from the same source
                                ' row as its balance and code.
                                SinryoHoshuGairaiMadoKingaku(1) = NullReplace.NDec(tokiRangeIgyoJibaiGairaiDataRow(0)("HasseiGaku" & tsukisu.ToString() & kessanShiwakeKbnMoji))
                                igyoShunyuUchiwakeMeisaiDetailRow.TogetsuKingaku = SinryoHoshuGairaiMadoKingaku(1)
                            ElseIf (j = 2) Then
                                SinryoHoshuGairaiMadoKingaku(2) = NullReplace.NDec(tokiRangeIgyoRosaiGairaiDataRow(0)("HasseiGaku" & tsukisu.ToString() & kessanShiwakeKbnMoji))
                                igyoShunyuUchiwakeMeisaiDetailRow.TogetsuKingaku = SinryoHoshuGairaiMadoKingaku(2)
                            ElseIf (j = 3) Then
                                SinryoHoshuGairaiMadoKingaku(3) = NullReplace.NDec(tokiRangeIgyoIppanGairaiDataRow(0)("HasseiGaku" & tsukisu.ToString() & kessanShiwakeKbnMoji))
                                igyoShunyuUchiwakeMeisaiDetailRow.TogetsuKingaku = SinryoHoshuGairaiMadoKingaku(3)
                            ElseIf (j = 4) Then
                                ' Outpatient fee arising total, used by item 2 of the totals
                                ' category.
                                SinryoHoshuGairaiMadoKingaku(4) = SinryoHoshuGairaiMadoKingaku(1) + SinryoHoshuGairaiMadoKingaku(2) + SinryoHoshuGairaiMadoKingaku(3)
                                igyoShunyuUchiwakeMeisaiDetailRow.TogetsuKingaku = SinryoHoshuGairaiMadoKingaku(4)
                            End If

                            '請求金額と発生額の差額
                            If (j < 4) Then
                                ' Arising minus billed per outpatient fee item; for example 28,000
                                ' - 30,000 = -2,000.
                                SinryoHoshuGairaiTmitomeMadoKingaku(j) = SinryoHoshuGairaiMadoKingaku(j) - SinryoHoshuGairaiSeikyuKingaku(j)
                                igyoShunyuUchiwakeMeisaiDetailRow.MadoKingaku = SinryoHoshuGairaiTmitomeMadoKingaku(j)
                            ElseIf (j = 4) Then
                                ' Sum of the outpatient fee differences.
                                SinryoHoshuGairaiTmitomeMadoKingaku(4) = SinryoHoshuGairaiTmitomeMadoKingaku(1) + SinryoHoshuGairaiTmitomeMadoKingaku(2) + SinryoHoshuGairaiTmitomeMadoKingaku(3)
                                igyoShunyuUchiwakeMeisaiDetailRow.MadoKingaku = SinryoHoshuGairaiTmitomeMadoKingaku(4)
                            End If

                            '明細類用金額
                            If (j = 1) Then
                                ' Balance for outpatient fee item 1, as read before the loop.
                                igyoShunyuUchiwakeMeisaiDetailRow.MeisaiRuiKingaku = TogetsuMitomeFukaShinryoHoshuGairaiKingaku(1)
                            ElseIf (j = 2) Then
                                igyoShunyuUchiwakeMeisaiDetailRow.MeisaiRuiKingaku = TogetsuMitomeFukaShinryoHoshuGairaiKingaku(2)
                            ElseIf (j = 3) Then
                                igyoShunyuUchiwakeMeisaiDetailRow.MeisaiRuiKingaku = TogetsuMitomeFukaShinryoHoshuGairaiKingaku(3)
                            ElseIf (j = 4) Then
                                igyoShunyuUchiwakeMeisaiDetailRow.MeisaiRuiKingaku = TogetsuMitomeFukaShinryoHoshuGairaiKingaku(4)
                            End If

                            '明細構成比
                            If (totalIgyoShunyu = 0) Then
                                ' Zero share when the grand balance is zero.
                                igyoShunyuUchiwakeMeisaiDetailRow.MeisaiKoseihi = 0
                            Else
                                If (j = 1) Then
                                    ' Example: 20,000 / 1,900,000 * 100 = 1.0526...
                                    igyoShunyuUchiwakeMeisaiDetailRow.MeisaiKoseihi = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(TogetsuMitomeFukaShinryoHoshuGairaiKingaku(1) / totalIgyoShunyu * 100, CNST_DIGIT)
                                ElseIf (j = 2) Then
                                    igyoShunyuUchiwakeMeisaiDetailRow.MeisaiKoseihi = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(TogetsuMitomeFukaShinryoHoshuGairaiKingaku(2) / totalIgyoShunyu * 100, CNST_DIGIT)
                                ElseIf (j = 3) Then
                                    igyoShunyuUchiwakeMeisaiDetailRow.MeisaiKoseihi = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(TogetsuMitomeFukaShinryoHoshuGairaiKingaku(3) / totalIgyoShunyu * 100, CNST_DIGIT)
                                ElseIf (j = 4) Then
                                    igyoShunyuUchiwakeMeisaiDetailRow.MeisaiKoseihi = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(TogetsuMitomeFukaShinryoHoshuGairaiKingaku(4) / totalIgyoShunyu * 100, CNST_DIGIT)
                                End If

                            End If

                            ' Appends after the sixteen rows from the earlier categories; the
                            ' totals rows follow.
                            .C_ZaiIgyoShunyuUchiwakeMeisai.AddC_ZaiIgyoShunyuUchiwakeMeisaiRow(igyoShunyuUchiwakeMeisaiDetailRow)

                        Next

                    ' Totals category: there are no account codes and no lookups of billed
                    ' amounts. Every billed figure is built from earlier categories or set to
                    ' zero.
                    Case 5
                        '医業収入計
                        For j As Integer = 1 To 4
                            '項目分繰り返し
                            shikinGuriTotal = 0
                            ' Both work values are zeroed here but not read in this block, since
                            ' the totals category makes no lookups.
                            shikinGuriTmp = 0
                            ' New row for a totals item.
                            igyoShunyuUchiwakeMeisaiDetailRow = .C_ZaiIgyoShunyuUchiwakeMeisai.NewC_ZaiIgyoShunyuUchiwakeMeisaiRow

                            ' KanriNumber 5 marks the totals rows.
                            igyoShunyuUchiwakeMeisaiDetailRow.KanriNumber = i
                            igyoShunyuUchiwakeMeisaiDetailRow.KomokuNumber = j

                            '科目コード
                            igyoShunyuUchiwakeMeisaiDetailRow.KamokuCode = String.Empty

                            '請求金額
                            If (j = 1) Then
                                ' Category 5 reads only arrays that Cases 1 to 4 filled, so
                                ' the Select Case must keep running in the order 1 to 5. Run
                                ' earlier, these sums would see zeros. For example, inpatient
                                ' total 380,000 + outpatient total 250,000 = 630,000 billed.
                                sonotaIgyoShunyu(1) = NyuinteiSeikyuKingaku(6) + GairaiSeikyuKingaku(6)
                                ' Stored in the array so the item-4 pass can add it.
                                igyoShunyuUchiwakeMeisaiDetailRow.SeiKingaku = sonotaIgyoShunyu(1)
                            ElseIf (j = 2) Then
                                ' Example: inpatient fee billed 120,000 + outpatient fee billed
                                ' 30,000 = 150,000.
                                sonotaIgyoShunyu(2) = SinryoHoshuSeikyuKingaku(4) + SinryoHoshuGairaiSeikyuKingaku(4)
                                igyoShunyuUchiwakeMeisaiDetailRow.SeiKingaku = sonotaIgyoShunyu(2)
                            ElseIf (j = 3) Then
                                ' Billed amount for item 3 of the totals is always zero here,
                                ' so its difference equals its amount arising.
                                sonotaIgyoShunyu(3) = 0
                                ' The zero is stored in the array as well, so the item-4 sum adds
                                ' nothing for it.
                                igyoShunyuUchiwakeMeisaiDetailRow.SeiKingaku = sonotaIgyoShunyu(3)
                            ElseIf (j = 4) Then
                                ' The billed total is item 1 + item 2 + 0, for example 630,000
                                ' + 150,000 + 0 = 780,000.
                                sonotaIgyoShunyu(4) = sonotaIgyoShunyu(1) + sonotaIgyoShunyu(2) + sonotaIgyoShunyu(3)
                                igyoShunyuUchiwakeMeisaiDetailRow.SeiKingaku = sonotaIgyoShunyu(4)
                            End If

                            '発生額
                            If (j = 1) Then
                                ' Amount arising for item 1 is inpatient total plus outpatient
                                ' total, for example 1,200,000 + 800,000 = 2,000,000.
                                sonotaIgyoShunyuMadoKingaku(1) = NyuinteiMadoKingaku(6) + GairaiMadoKingaku(6)
                                ' Stored in the array for the item-4 pass.
                                igyoShunyuUchiwakeMeisaiDetailRow.TogetsuKingaku = sonotaIgyoShunyuMadoKingaku(1)
                            ElseIf (j = 2) Then
                                ' Example: inpatient fee arising 125,000 + outpatient fee arising
                                ' 28,000 = 153,000.
                                sonotaIgyoShunyuMadoKingaku(2) = SinryoHoshuMadoKingaku(4) + SinryoHoshuGairaiMadoKingaku(4)
                                igyoShunyuUchiwakeMeisaiDetailRow.TogetsuKingaku = sonotaIgyoShunyuMadoKingaku(2)
                            ElseIf (j = 3) Then
                                ' The only source-list read in the totals block, from the
                                ' HasseiGaku column of the other-income source row with the same
                                ' month and suffix as every other read.
                                sonotaIgyoShunyuMadoKingaku(3) = NullReplace.NDec(tokiRangeIgyoSonotaShunyuDataRow(0)("HasseiGaku" & tsukisu.ToString() & kessanShiwakeKbnMoji))
                                ' Item 3's amount arising goes to TogetsuKingaku like the amounts
                                ' arising of the earlier categories.
                                igyoShunyuUchiwakeMeisaiDetailRow.TogetsuKingaku = sonotaIgyoShunyuMadoKingaku(3)
                            ElseIf (j = 4) Then
                                ' The total arising includes the other-income amount read at
                                ' 634, which has no billed counterpart.
                                sonotaIgyoShunyuMadoKingaku(4) = sonotaIgyoShunyuMadoKingaku(1) + sonotaIgyoShunyuMadoKingaku(2) + sonotaIgyoShunyuMadoKingaku(3)
                                igyoShunyuUchiwakeMeisaiDetailRow.TogetsuKingaku = sonotaIgyoShunyuMadoKingaku(4)
                            End If

                            '請求金額と発生額の差額
                            If (j = 1) Then
                                ' The totals category adds the already-summed category
                                ' differences instead of recomputing from arising and billed.
                                ' The result is the same as long as each category total is its
                                ' own sum.
                                sonotaIgyoShunyuTmitomeMadoKingaku(1) = NyuinteiTogetsuMitomeSeikyuKingaku(6) + GairaiTogetsuMitomeSeikyuKingaku(6)
                                ' Example: inpatient difference total 100,000 + outpatient
                                ' difference total 10,000 = 110,000.
                                igyoShunyuUchiwakeMeisaiDetailRow.MadoKingaku = sonotaIgyoShunyuTmitomeMadoKingaku(1)
                            ElseIf (j = 2) Then
                                ' Example: inpatient fee difference 5,000 + outpatient fee
                                ' difference -2,000 = 3,000.
                                sonotaIgyoShunyuTmitomeMadoKingaku(2) = SinryoHoshuTmitomeMadoKingaku(4) + SinryoHoshuGairaiTmitomeMadoKingaku(4)
                                igyoShunyuUchiwakeMeisaiDetailRow.MadoKingaku = sonotaIgyoShunyuTmitomeMadoKingaku(2)
                            ElseIf (j = 3) Then
                                ' This reads the same column as the amount arising at 634,
                                ' which matches arising - 0. For example, 50,000 arising gives
                                ' a 50,000 difference.
                                sonotaIgyoShunyuTmitomeMadoKingaku(3) = NullReplace.NDec(tokiRangeIgyoSonotaShunyuDataRow(0)("HasseiGaku" & tsukisu.ToString() & kessanShiwakeKbnMoji))
                                ' Reading the column again gives the same figure as the amount
                                ' arising above, since both reads use the same row and column
                                ' name.
                                igyoShunyuUchiwakeMeisaiDetailRow.MadoKingaku = sonotaIgyoShunyuTmitomeMadoKingaku(3)
                            ElseIf (j = 4) Then
                                ' Example: 110,000 + 3,000 + 50,000 = 163,000 total difference.
                                sonotaIgyoShunyuTmitomeMadoKingaku(4) = sonotaIgyoShunyuTmitomeMadoKingaku(1) + sonotaIgyoShunyuTmitomeMadoKingaku(2) + sonotaIgyoShunyuTmitomeMadoKingaku(3)
                                igyoShunyuUchiwakeMeisaiDetailRow.MadoKingaku = sonotaIgyoShunyuTmitomeMadoKingaku(4)
                            End If

                            '明細類用金額
                            If (j = 1) Then
                                ' Balances for the totals category come from the sums built at
                                ' 108 to 111, not from a source row.
                                igyoShunyuUchiwakeMeisaiDetailRow.MeisaiRuiKingaku = TogetsuMitomeFukaSonotaIgyoShunyuKingaku(1)
                            ElseIf (j = 2) Then
                                ' Item 2 balance, the fee balance sum of both settings.
                                igyoShunyuUchiwakeMeisaiDetailRow.MeisaiRuiKingaku = TogetsuMitomeFukaSonotaIgyoShunyuKingaku(2)
                            ElseIf (j = 3) Then
                                ' Item 3 balance is the one read directly from the other-income
                                ' source row.
                                igyoShunyuUchiwakeMeisaiDetailRow.MeisaiRuiKingaku = TogetsuMitomeFukaSonotaIgyoShunyuKingaku(3)
                            ElseIf (j = 4) Then
                                ' The grand balance appears on the last totals row.
                                igyoShunyuUchiwakeMeisaiDetailRow.MeisaiRuiKingaku = TogetsuMitomeFukaSonotaIgyoShunyuKingaku(4)
                            End If

                            '明細構成比
                            If (totalIgyoShunyu = 0) Then
                                ' Zero share when the grand balance is zero.
                                igyoShunyuUchiwakeMeisaiDetailRow.MeisaiKoseihi = 0
                            Else
                                If (j = 1) Then
                                    ' Example: 1,700,000 / 1,900,000 * 100 = 89.4736...
                                    igyoShunyuUchiwakeMeisaiDetailRow.MeisaiKoseihi = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(TogetsuMitomeFukaSonotaIgyoShunyuKingaku(1) / totalIgyoShunyu * 100, CNST_DIGIT)
                                ElseIf (j = 2) Then
                                    igyoShunyuUchiwakeMeisaiDetailRow.MeisaiKoseihi = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(TogetsuMitomeFukaSonotaIgyoShunyuKingaku(2) / totalIgyoShunyu * 100, CNST_DIGIT)
                                ElseIf (j = 3) Then
                                    igyoShunyuUchiwakeMeisaiDetailRow.MeisaiKoseihi = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(TogetsuMitomeFukaSonotaIgyoShunyuKingaku(3) / totalIgyoShunyu * 100, CNST_DIGIT)
                                ElseIf (j = 4) Then
                                    ' Here the value passed to RoundDown is exactly 100 whenever
                                    ' the grand balance is nonzero.
                                    igyoShunyuUchiwakeMeisaiDetailRow.MeisaiKoseihi = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(TogetsuMitomeFukaSonotaIgyoShunyuKingaku(4) / totalIgyoShunyu * 100, CNST_DIGIT)
                                End If

                            End If

                            ' Adds the last of the 24 rows appended in this call.
                            .C_ZaiIgyoShunyuUchiwakeMeisai.AddC_ZaiIgyoShunyuUchiwakeMeisaiRow(igyoShunyuUchiwakeMeisaiDetailRow)

                        Next
                End Select
            Next
        End With

        '金額にデータが無い場合は「データ無し」にする
        '入院
        For lp_k As Integer = 1 To 6
            ' Once the flag is true, this loop and every later one leave on their first pass.
            ' This code only ever sets the flag to true and never clears it, so a true value
            ' held before the call stays true. Only amount arising and balance count here;
            ' billed amount and difference are not checked.
            If isOutputFlag = True Then
                ' Exit For leaves only this loop; each later loop repeats the test at its top.
                Exit For
            End If
            ' The inpatient checks cover indices 1 to 6 of both arrays. Index 6 is a sum, so
            ' it never turns the flag on by itself.
            If Not (NyuinteiMadoKingaku(lp_k) = 0) Then
                ' Any nonzero amount arising, positive or negative, sets the flag.
                isOutputFlag = True
            End If
            ' A nonzero balance also sets it, even when every amount arising is zero.
            If Not (TogetsuMitomeFukaNyuinKingaku(lp_k) = 0) Then
                isOutputFlag = True
            End If
        Next

        '外来
        For lp_k As Integer = 1 To 6
            If isOutputFlag = True Then
                Exit For
            End If
            ' The outpatient checks run only if nothing nonzero was found among the inpatient
            ' amounts.
            If Not (GairaiMadoKingaku(lp_k) = 0) Then
                ' Outpatient amounts arising, indices 1 to 6.
                isOutputFlag = True
            End If
            ' Outpatient balances, including the sum at 6.
            If Not (TogetsuMitomeFukaGairaiKingaku(lp_k) = 0) Then
                isOutputFlag = True
            End If
        Next

        '診療報酬(入院)
        For lp_k As Integer = 1 To 4
            If isOutputFlag = True Then
                Exit For
            End If
            ' The fee categories check indices 1 to 4, matching their smaller arrays.
            If Not (SinryoHoshuMadoKingaku(lp_k) = 0) Then
                ' Inpatient fee amounts arising, indices 1 to 4, matching the array bounds; a
                ' range up to 6 would index past the end of these arrays.
                isOutputFlag = True
            End If
            If Not (TogetsuMitomeFukaShinryoHoshuKingaku(lp_k) = 0) Then
                isOutputFlag = True
            End If
        Next

        '診療報酬(外来)
        For lp_k As Integer = 1 To 4
            If isOutputFlag = True Then
                Exit For
            End If
            ' Outpatient fee amounts arising and balances, indices 1 to 4.
            If Not (SinryoHoshuGairaiMadoKingaku(lp_k) = 0) Then
                isOutputFlag = True
            End If
            If Not (TogetsuMitomeFukaShinryoHoshuGairaiKingaku(lp_k) = 0) Then
                isOutputFlag = True
            End If
        Next

        '医業収入計
        For lp_k As Integer = 1 To 3
            ' Only items 1 to 3 are checked here. Item 4 is their sum, so it cannot be nonzero
            ' unless one of them is.
            If isOutputFlag = True Then
                Exit For
            End If
            ' Includes item 3's amount arising, read from the other-income source row, so that
            ' figure alone can set the flag.
            If Not (sonotaIgyoShunyuMadoKingaku(lp_k) = 0) Then
                isOutputFlag = True
            End If
            ' Item 3's balance likewise comes straight from a source row; items 1 and 2 repeat
            ' sums already checked in the earlier loops.
            If Not (TogetsuMitomeFukaSonotaIgyoShunyuKingaku(lp_k) = 0) Then
                isOutputFlag = True
            End If
        Next
        ' This is the same object passed in; the rows above were added to it directly.
        Return igyoShunyuUchiwakeMeisaiData
    End Function

End Class
