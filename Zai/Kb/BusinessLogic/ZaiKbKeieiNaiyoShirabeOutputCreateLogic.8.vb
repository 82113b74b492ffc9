' Builds the cash-flow detail table for one processing month as 43 rows numbered 1 to 43 in
' KomokuNumber, each carrying a GenYokin and a Tegata amount. It first calls CalcShikinGuriCode
' with the month and the output style's settlement flag. It then reads class-level shikinguriNNN
' values, the kessanAriNashi column suffix and several period-range balance tables, the tokiRange
' fields, to fill each row. Most amounts are divided by 1000. Rows 8 and 19 are percentage splits
' instead. A closing loop passes every row in the table through RoundDown.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Kb.Data

Imports Jalnorex.Ixvorio.Zai.Kb.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports Jalnorex.Ixvorio.Framework.Library.Math
Imports Jalnorex.Ixvorio.Zai.Fw.Library.Consts
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic.K14LogicCode
Imports Jalnorex.Ixvorio.Zai.Ms.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library.CommonType

Partial Public Class ZaiKbKeieiNaiyoShirabeOutputCreateLogic
    Inherits BusinessLogicBase

    ''' 金額区分計算処理
    Private Sub SetKeieiShikinguriMeisai(shikinguriMeisai As CZaiKeieiShikinguriMeisaiData, shikinGuri As ZaiShikinGuriData, shoriTsuki As Integer, outputStyleRow As ZaiOutputStyleData.M_ZaiOutputStyleRow)

        ' 金額区分計算処理
        Me.CalcShikinGuriCode(shikinGuri, shoriTsuki, outputStyleRow.KbKeieiShirabeKessanShiwakeKbn)

        ' One row variable is reused for every item: each block creates a new row, sets
        ' KomokuNumber, fills the two amounts and adds it, so rows enter the table in order 1 to
        ' 43. The shikinguriNNN values used below are read only after the CalcShikinGuriCode call
        ' above has run.
        Dim shikinguriMeisaiAddRow As CZaiKeieiShikinguriMeisaiData.C_ZaiKeieiShikinguriMeisaiRow

        ' Before any truncation, the GenYokin amounts of rows 2 to 6 add up to this value, and row
        ' 7 shows it. Example: with 051 = 500,000, the 251 to 291 terms summing to 250,000 and 252
        ' = 50,000, shihonteki is 300,000 and row 7 shows 300.
        Dim shihonteki As Decimal = shikinguri051 - shikinguri251 - shikinguri261 - shikinguri271 - shikinguri281 - shikinguri291 + shikinguri252 '資本的
        ' Serves as the denominator for the row 8 percentages, so that row's GenYokin and Tegata
        ' add up to 100 whenever it is non-zero.
        Dim shihonteki2 As Decimal = shihonteki + shikinguri052 '資本的 再掲

        ' Adds shikinguri252 the same way shihonteki does. The GenYokin amounts of rows 9 to 17
        ' add up to exactly this value before truncation.
        Dim syuueki As Decimal = shikinguri191 - shikinguri201 - shikinguri211 - shikinguri221 - shikinguri231 - shikinguri241 + shikinguri252  '収益的
        ' The Tegata amounts of rows 9 to 17 add up to this value. It also subtracts
        ' shikinguri031, which is the amount row 4 shows in its GenYokin column, and
        ' shikinguri362.
        Dim syuueki2 As Decimal = shikinguri192 - shikinguri031 - shikinguri202 - shikinguri212 - shikinguri222 - shikinguri232 - shikinguri242 - shikinguri362 '収益的 再掲
        ' Serves as the denominator for the row 19 percentage split between syuueki and syuueki2.
        Dim syuusi As Decimal = syuueki + syuueki2 '収支

        ' Stays at the Decimal default of 0 when the cash and liquid-deposit range table has no
        ' rows. Otherwise it becomes the period's opening balance plus shihonteki minus syuueki,
        ' and row 20 shows it.
        Dim genkinSyuusi As Decimal
        '期別範囲日付用 現金
        If Me.tokiRangeSknGenkinAndRyudoseiYokin.C_ZaiKamokuZandakaAndKoteihi.Count <> 0 Then
            ' Month 1 takes the KishuZandaka field instead of a monthly Zandaka column.
            If shoriTsuki = 1 Then
                genkinSyuusi = Me.tokiRangeSknGenkinAndRyudoseiYokin.C_ZaiKamokuZandakaAndKoteihi(0).KishuZandaka + shihonteki - syuueki
            ElseIf shoriTsuki = 13 Then
                ' Month 13 reads the Zandaka11 column, which is also the column that month 12
                ' reaches through the Else branch.
                genkinSyuusi = NDec(Me.tokiRangeSknGenkinAndRyudoseiYokin.C_ZaiKamokuZandakaAndKoteihi(0)("Zandaka11" + kessanAriNashi)) + shihonteki - syuueki
            Else
                ' Uses the previous month's column as the opening balance. For example, shoriTsuki
                ' = 5 reads "Zandaka4" followed by kessanAriNashi. With an opening balance of
                ' 1,000,000, shihonteki of 300,000 and syuueki of 120,000, genkinSyuusi becomes
                ' 1,180,000.
                genkinSyuusi = NDec(Me.tokiRangeSknGenkinAndRyudoseiYokin.C_ZaiKamokuZandakaAndKoteihi(0)("Zandaka" + (shoriTsuki - 1).ToString() + kessanAriNashi)) + shihonteki - syuueki
            End If
        End If

        '流動性預貯金 内訳 期間内増減
        Dim ryudouseiTyotinToseiho As Decimal = shikinguri201 + shikinguri211 + shikinguri221 + shikinguri231 + shikinguri241
        ' Equals the sum of the GenYokin amounts of rows 27 to 33, and row 34 shows it.
        Dim ryudouseiTitiko As Decimal = shikinguri251 + shikinguri261 + shikinguri271 + shikinguri281 + shikinguri291

        shikinguriMeisaiAddRow = shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.NewC_ZaiKeieiShikinguriMeisaiRow
        ' Row 1 takes the same opening balance as genkinSyuusi, chosen with the same month-1,
        ' month-13 and previous-month rule. When the range table is empty, GenYokin is left
        ' unassigned on this row.
        shikinguriMeisaiAddRow.KomokuNumber = 1
        '期別範囲日付用 現金
        If Me.tokiRangeSknGenkinAndRyudoseiYokin.C_ZaiKamokuZandakaAndKoteihi.Count <> 0 Then
            If shoriTsuki = 1 Then
                shikinguriMeisaiAddRow.GenYokin = Me.tokiRangeSknGenkinAndRyudoseiYokin.C_ZaiKamokuZandakaAndKoteihi(0).KishuZandaka / 1000
            ElseIf shoriTsuki = 13 Then
                shikinguriMeisaiAddRow.GenYokin = NDec(Me.tokiRangeSknGenkinAndRyudoseiYokin.C_ZaiKamokuZandakaAndKoteihi(0)("Zandaka11" + kessanAriNashi)) / 1000
            Else
                shikinguriMeisaiAddRow.GenYokin = NDec(Me.tokiRangeSknGenkinAndRyudoseiYokin.C_ZaiKamokuZandakaAndKoteihi(0)("Zandaka" + (shoriTsuki - 1).ToString() + kessanAriNashi)) / 1000
            End If
        End If
        shikinguriMeisaiAddRow.Tegata = 0
        shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.AddC_ZaiKeieiShikinguriMeisaiRow(shikinguriMeisaiAddRow)

        shikinguriMeisaiAddRow = shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.NewC_ZaiKeieiShikinguriMeisaiRow
        shikinguriMeisaiAddRow.KomokuNumber = 2
        ' Each amount from here on is divided by 1000 and only later passed to RoundDown with 0
        ' digits. For example, 1,234,567 is stored as 1234.567 until the final loop.
        shikinguriMeisaiAddRow.GenYokin = shikinguri011 / 1000
        shikinguriMeisaiAddRow.Tegata = shikinguri012 / 1000
        shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.AddC_ZaiKeieiShikinguriMeisaiRow(shikinguriMeisaiAddRow)

        shikinguriMeisaiAddRow = shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.NewC_ZaiKeieiShikinguriMeisaiRow
        shikinguriMeisaiAddRow.KomokuNumber = 3
        ' Adding shikinguri252 here mirrors the +shikinguri252 in shihonteki, which keeps rows 2
        ' to 6 summing to row 7.
        shikinguriMeisaiAddRow.GenYokin = (shikinguri021 + shikinguri252) / 1000
        shikinguriMeisaiAddRow.Tegata = shikinguri022 / 1000
        shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.AddC_ZaiKeieiShikinguriMeisaiRow(shikinguriMeisaiAddRow)

        shikinguriMeisaiAddRow = shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.NewC_ZaiKeieiShikinguriMeisaiRow
        shikinguriMeisaiAddRow.KomokuNumber = 4
        shikinguriMeisaiAddRow.GenYokin = shikinguri031 / 1000
        shikinguriMeisaiAddRow.Tegata = shikinguri032 / 1000
        shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.AddC_ZaiKeieiShikinguriMeisaiRow(shikinguriMeisaiAddRow)

        shikinguriMeisaiAddRow = shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.NewC_ZaiKeieiShikinguriMeisaiRow
        shikinguriMeisaiAddRow.KomokuNumber = 5
        shikinguriMeisaiAddRow.GenYokin = shikinguri041 / 1000
        shikinguriMeisaiAddRow.Tegata = shikinguri042 / 1000
        shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.AddC_ZaiKeieiShikinguriMeisaiRow(shikinguriMeisaiAddRow)

        shikinguriMeisaiAddRow = shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.NewC_ZaiKeieiShikinguriMeisaiRow
        shikinguriMeisaiAddRow.KomokuNumber = 6
        ' Row 6 is a residual: it removes rows 2 to 5 and the 251 to 291 terms from 051, so rows 2
        ' to 6 sum to row 7 in both columns. The Tegata side works the same way: 012 + 022 + 032 +
        ' 042 plus this residual gives 052.
        shikinguriMeisaiAddRow.GenYokin = (shikinguri051 - shikinguri011 - shikinguri021 - shikinguri031 - shikinguri041 - shikinguri251 - shikinguri261 - shikinguri271 - shikinguri281 - shikinguri291) / 1000
        shikinguriMeisaiAddRow.Tegata = (shikinguri052 - shikinguri012 - shikinguri022 - shikinguri032 - shikinguri042) / 1000
        shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.AddC_ZaiKeieiShikinguriMeisaiRow(shikinguriMeisaiAddRow)

        shikinguriMeisaiAddRow = shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.NewC_ZaiKeieiShikinguriMeisaiRow
        shikinguriMeisaiAddRow.KomokuNumber = 7
        ' Row 7 is the total for rows 2 to 6, holding shihonteki in GenYokin and shikinguri052 in
        ' Tegata.
        shikinguriMeisaiAddRow.GenYokin = shihonteki / 1000
        shikinguriMeisaiAddRow.Tegata = shikinguri052 / 1000
        shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.AddC_ZaiKeieiShikinguriMeisaiRow(shikinguriMeisaiAddRow)

        '２１８メソッドを見ると、単位変換できていませんが、百分率で計算すると単位は相殺されるため答えは一緒です
        shikinguriMeisaiAddRow = shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.NewC_ZaiKeieiShikinguriMeisaiRow
        ' Row 8 holds percentages of shihonteki2, not amounts in thousands. When shihonteki2 is 0,
        ' the division is skipped to avoid a Decimal divide-by-zero, and both fields are left
        ' unassigned.
        shikinguriMeisaiAddRow.KomokuNumber = 8
        '自己資本比率に０を入れるようにする
        If shihonteki2 <> 0 Then
            ' Example: shihonteki = 300,000 and shikinguri052 = 100,000 give shihonteki2 =
            ' 400,000, so GenYokin = 75 and Tegata = 25.
            shikinguriMeisaiAddRow.GenYokin = shihonteki * 100 / shihonteki2
            shikinguriMeisaiAddRow.Tegata = shikinguri052 * 100 / shihonteki2
        End If
        shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.AddC_ZaiKeieiShikinguriMeisaiRow(shikinguriMeisaiAddRow)

        shikinguriMeisaiAddRow = shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.NewC_ZaiKeieiShikinguriMeisaiRow
        shikinguriMeisaiAddRow.KomokuNumber = 9
        shikinguriMeisaiAddRow.GenYokin = shikinguri061 / 1000
        shikinguriMeisaiAddRow.Tegata = shikinguri062 / 1000
        shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.AddC_ZaiKeieiShikinguriMeisaiRow(shikinguriMeisaiAddRow)

        shikinguriMeisaiAddRow = shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.NewC_ZaiKeieiShikinguriMeisaiRow
        shikinguriMeisaiAddRow.KomokuNumber = 10
        shikinguriMeisaiAddRow.GenYokin = shikinguri071 / 1000
        shikinguriMeisaiAddRow.Tegata = shikinguri072 / 1000
        shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.AddC_ZaiKeieiShikinguriMeisaiRow(shikinguriMeisaiAddRow)

        shikinguriMeisaiAddRow = shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.NewC_ZaiKeieiShikinguriMeisaiRow
        shikinguriMeisaiAddRow.KomokuNumber = 11
        ' Adds shikinguri252 on the same basis as row 3, matching the +shikinguri252 inside
        ' syuueki so that rows 9 to 17 still total row 18.
        shikinguriMeisaiAddRow.GenYokin = (shikinguri081 + shikinguri252) / 1000
        shikinguriMeisaiAddRow.Tegata = shikinguri082 / 1000
        shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.AddC_ZaiKeieiShikinguriMeisaiRow(shikinguriMeisaiAddRow)

        shikinguriMeisaiAddRow = shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.NewC_ZaiKeieiShikinguriMeisaiRow
        shikinguriMeisaiAddRow.KomokuNumber = 12
        shikinguriMeisaiAddRow.GenYokin = shikinguri091 / 1000
        shikinguriMeisaiAddRow.Tegata = shikinguri092 / 1000
        shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.AddC_ZaiKeieiShikinguriMeisaiRow(shikinguriMeisaiAddRow)

        shikinguriMeisaiAddRow = shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.NewC_ZaiKeieiShikinguriMeisaiRow
        shikinguriMeisaiAddRow.KomokuNumber = 13
        ' Each column of row 13 combines three source amounts.
        shikinguriMeisaiAddRow.GenYokin = (shikinguri101 + shikinguri111 + shikinguri121) / 1000
        shikinguriMeisaiAddRow.Tegata = (shikinguri102 + shikinguri112 + shikinguri122) / 1000
        shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.AddC_ZaiKeieiShikinguriMeisaiRow(shikinguriMeisaiAddRow)

        shikinguriMeisaiAddRow = shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.NewC_ZaiKeieiShikinguriMeisaiRow
        shikinguriMeisaiAddRow.KomokuNumber = 14
        ' Rows 14 and 15 subtract 161 and 171, and row 16 adds them back. Across rows 14 to 16
        ' those terms cancel, leaving 131 + 141 + 181 in GenYokin and 132 + 142 + 182 in Tegata.
        shikinguriMeisaiAddRow.GenYokin = (shikinguri131 - shikinguri161) / 1000
        shikinguriMeisaiAddRow.Tegata = (shikinguri132 - shikinguri162) / 1000
        shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.AddC_ZaiKeieiShikinguriMeisaiRow(shikinguriMeisaiAddRow)

        shikinguriMeisaiAddRow = shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.NewC_ZaiKeieiShikinguriMeisaiRow
        shikinguriMeisaiAddRow.KomokuNumber = 15
        shikinguriMeisaiAddRow.GenYokin = (shikinguri141 - shikinguri171) / 1000
        shikinguriMeisaiAddRow.Tegata = (shikinguri142 - shikinguri172) / 1000
        shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.AddC_ZaiKeieiShikinguriMeisaiRow(shikinguriMeisaiAddRow)

        shikinguriMeisaiAddRow = shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.NewC_ZaiKeieiShikinguriMeisaiRow
        shikinguriMeisaiAddRow.KomokuNumber = 16
        shikinguriMeisaiAddRow.GenYokin = (shikinguri161 + shikinguri171 + shikinguri181) / 1000
        shikinguriMeisaiAddRow.Tegata = (shikinguri162 + shikinguri172 + shikinguri182) / 1000
        shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.AddC_ZaiKeieiShikinguriMeisaiRow(shikinguriMeisaiAddRow)


        shikinguriMeisaiAddRow = shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.NewC_ZaiKeieiShikinguriMeisaiRow
        shikinguriMeisaiAddRow.KomokuNumber = 17
        ' Row 17 is the residual that makes the GenYokin amounts of rows 9 to 17 sum to syuueki.
        ' It removes rows 9 to 16 and the 201 to 241 terms from 191.
        shikinguriMeisaiAddRow.GenYokin = (shikinguri191 - shikinguri061 - shikinguri071 - shikinguri081 - shikinguri091 - shikinguri101 - shikinguri111 - shikinguri121 - shikinguri131 - shikinguri141 - shikinguri181 - shikinguri201 - shikinguri211 - shikinguri221 - shikinguri231 - shikinguri241) / 1000
        ' Row 17's Tegata is the matching residual toward syuueki2, so it also subtracts
        ' shikinguri031 and shikinguri362.
        shikinguriMeisaiAddRow.Tegata = (shikinguri192 - shikinguri031 - shikinguri062 - shikinguri072 - shikinguri082 - shikinguri092 - shikinguri102 - shikinguri112 - shikinguri122 - shikinguri132 - shikinguri142 - shikinguri182 - shikinguri202 - shikinguri212 - shikinguri222 - shikinguri232 - shikinguri242 - shikinguri362) / 1000
        shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.AddC_ZaiKeieiShikinguriMeisaiRow(shikinguriMeisaiAddRow)

        shikinguriMeisaiAddRow = shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.NewC_ZaiKeieiShikinguriMeisaiRow
        shikinguriMeisaiAddRow.KomokuNumber = 18
        ' Row 18 is the total for rows 9 to 17.
        shikinguriMeisaiAddRow.GenYokin = syuueki / 1000
        shikinguriMeisaiAddRow.Tegata = syuueki2 / 1000 '続きはエクセル868行目参照
        shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.AddC_ZaiKeieiShikinguriMeisaiRow(shikinguriMeisaiAddRow)

        shikinguriMeisaiAddRow = shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.NewC_ZaiKeieiShikinguriMeisaiRow
        shikinguriMeisaiAddRow.KomokuNumber = 19
        ' Row 19 holds percentages of syuusi and is skipped when syuusi is 0. When the two parts
        ' have opposite signs, a value can exceed 100. For example, syuueki = 60,000 and syuueki2
        ' = -20,000 give syuusi = 40,000, so GenYokin = 150 and Tegata = -50.
        If syuusi <> 0 Then
            shikinguriMeisaiAddRow.GenYokin = syuueki * 100 / syuusi
            shikinguriMeisaiAddRow.Tegata = syuueki2 * 100 / syuusi '続きはエクセル869行目参照
        End If
        shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.AddC_ZaiKeieiShikinguriMeisaiRow(shikinguriMeisaiAddRow)

        shikinguriMeisaiAddRow = shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.NewC_ZaiKeieiShikinguriMeisaiRow
        shikinguriMeisaiAddRow.KomokuNumber = 20
        ' Row 20 shows genkinSyuusi, which is 0 when the cash range table was empty. Its Tegata is
        ' built from a separate set of shikinguri values, again including shikinguri031 and
        ' shikinguri362.
        shikinguriMeisaiAddRow.GenYokin = genkinSyuusi / 1000
        shikinguriMeisaiAddRow.Tegata = (shikinguri262 - shikinguri312 - shikinguri322 - shikinguri332 - shikinguri342 - shikinguri031 - shikinguri362) / 1000
        shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.AddC_ZaiKeieiShikinguriMeisaiRow(shikinguriMeisaiAddRow)

        shikinguriMeisaiAddRow = shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.NewC_ZaiKeieiShikinguriMeisaiRow
        shikinguriMeisaiAddRow.KomokuNumber = 21
        shikinguriMeisaiAddRow.GenYokin = shikinguri201 / 1000
        ' Row 21's Tegata adds shikinguri272, and row 24's adds shikinguri302. Row 25's Tegata
        ' includes both, so rows 21 to 24 sum to row 25 in each column.
        shikinguriMeisaiAddRow.Tegata = (shikinguri202 + shikinguri272) / 1000
        shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.AddC_ZaiKeieiShikinguriMeisaiRow(shikinguriMeisaiAddRow)

        shikinguriMeisaiAddRow = shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.NewC_ZaiKeieiShikinguriMeisaiRow
        shikinguriMeisaiAddRow.KomokuNumber = 22
        shikinguriMeisaiAddRow.GenYokin = shikinguri211 / 1000
        shikinguriMeisaiAddRow.Tegata = shikinguri212 / 1000
        shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.AddC_ZaiKeieiShikinguriMeisaiRow(shikinguriMeisaiAddRow)

        shikinguriMeisaiAddRow = shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.NewC_ZaiKeieiShikinguriMeisaiRow
        shikinguriMeisaiAddRow.KomokuNumber = 23
        shikinguriMeisaiAddRow.GenYokin = (shikinguri221 + shikinguri231) / 1000
        shikinguriMeisaiAddRow.Tegata = (shikinguri222 + shikinguri232) / 1000
        shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.AddC_ZaiKeieiShikinguriMeisaiRow(shikinguriMeisaiAddRow)

        shikinguriMeisaiAddRow = shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.NewC_ZaiKeieiShikinguriMeisaiRow
        shikinguriMeisaiAddRow.KomokuNumber = 24
        shikinguriMeisaiAddRow.GenYokin = shikinguri241 / 1000
        shikinguriMeisaiAddRow.Tegata = (shikinguri242 + shikinguri302) / 1000
        shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.AddC_ZaiKeieiShikinguriMeisaiRow(shikinguriMeisaiAddRow)

        shikinguriMeisaiAddRow = shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.NewC_ZaiKeieiShikinguriMeisaiRow
        shikinguriMeisaiAddRow.KomokuNumber = 25
        ' Row 25 holds ryudouseiTyotinToseiho, which is the sum of the GenYokin amounts of rows 21
        ' to 24.
        shikinguriMeisaiAddRow.GenYokin = ryudouseiTyotinToseiho / 1000
        shikinguriMeisaiAddRow.Tegata = (shikinguri202 + shikinguri212 + shikinguri222 + shikinguri232 + shikinguri242 + shikinguri272 + shikinguri302) / 1000
        shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.AddC_ZaiKeieiShikinguriMeisaiRow(shikinguriMeisaiAddRow)

        shikinguriMeisaiAddRow = shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.NewC_ZaiKeieiShikinguriMeisaiRow
        shikinguriMeisaiAddRow.KomokuNumber = 26
        ' Row 26 is subtracted in full units before the division, so rows 25 and 26 together make
        ' up row 20's GenYokin. For example, 1,180,000 minus 80,000 gives 1,100 here.
        shikinguriMeisaiAddRow.GenYokin = (genkinSyuusi - ryudouseiTyotinToseiho) / 1000
        shikinguriMeisaiAddRow.Tegata = 0
        shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.AddC_ZaiKeieiShikinguriMeisaiRow(shikinguriMeisaiAddRow)

        '資金不足財源 内訳 現金化(差引減少)

        shikinguriMeisaiAddRow = shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.NewC_ZaiKeieiShikinguriMeisaiRow
        shikinguriMeisaiAddRow.KomokuNumber = 27
        ' Rows 27 to 33 break down ryudouseiTitiko, and their Tegata is always 0.
        shikinguriMeisaiAddRow.GenYokin = shikinguri251 / 1000
        shikinguriMeisaiAddRow.Tegata = 0
        shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.AddC_ZaiKeieiShikinguriMeisaiRow(shikinguriMeisaiAddRow)

        shikinguriMeisaiAddRow = shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.NewC_ZaiKeieiShikinguriMeisaiRow
        shikinguriMeisaiAddRow.KomokuNumber = 28
        shikinguriMeisaiAddRow.GenYokin = shikinguri261 / 1000
        shikinguriMeisaiAddRow.Tegata = 0
        shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.AddC_ZaiKeieiShikinguriMeisaiRow(shikinguriMeisaiAddRow)

        shikinguriMeisaiAddRow = shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.NewC_ZaiKeieiShikinguriMeisaiRow
        shikinguriMeisaiAddRow.KomokuNumber = 29
        ' Rows 29 and 33 are fixed at zero in both columns.
        shikinguriMeisaiAddRow.GenYokin = 0
        shikinguriMeisaiAddRow.Tegata = 0
        shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.AddC_ZaiKeieiShikinguriMeisaiRow(shikinguriMeisaiAddRow)

        '資金不足財源 内訳 その他(差引減少)
        shikinguriMeisaiAddRow = shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.NewC_ZaiKeieiShikinguriMeisaiRow
        shikinguriMeisaiAddRow.KomokuNumber = 30
        shikinguriMeisaiAddRow.GenYokin = shikinguri271 / 1000
        shikinguriMeisaiAddRow.Tegata = 0
        shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.AddC_ZaiKeieiShikinguriMeisaiRow(shikinguriMeisaiAddRow)

        shikinguriMeisaiAddRow = shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.NewC_ZaiKeieiShikinguriMeisaiRow
        shikinguriMeisaiAddRow.KomokuNumber = 31
        ' Row 31 takes shikinguri291 and row 32 takes shikinguri281, so these two rows do not
        ' follow the numeric order of the source values.
        shikinguriMeisaiAddRow.GenYokin = shikinguri291 / 1000
        shikinguriMeisaiAddRow.Tegata = 0
        shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.AddC_ZaiKeieiShikinguriMeisaiRow(shikinguriMeisaiAddRow)

        shikinguriMeisaiAddRow = shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.NewC_ZaiKeieiShikinguriMeisaiRow
        shikinguriMeisaiAddRow.KomokuNumber = 32
        shikinguriMeisaiAddRow.GenYokin = shikinguri281 / 1000
        shikinguriMeisaiAddRow.Tegata = 0
        shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.AddC_ZaiKeieiShikinguriMeisaiRow(shikinguriMeisaiAddRow)

        shikinguriMeisaiAddRow = shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.NewC_ZaiKeieiShikinguriMeisaiRow
        shikinguriMeisaiAddRow.KomokuNumber = 33
        shikinguriMeisaiAddRow.GenYokin = 0
        shikinguriMeisaiAddRow.Tegata = 0
        shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.AddC_ZaiKeieiShikinguriMeisaiRow(shikinguriMeisaiAddRow)

        shikinguriMeisaiAddRow = shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.NewC_ZaiKeieiShikinguriMeisaiRow
        shikinguriMeisaiAddRow.KomokuNumber = 34
        ' Row 34 is the total for rows 27 to 33.
        shikinguriMeisaiAddRow.GenYokin = ryudouseiTitiko / 1000
        shikinguriMeisaiAddRow.Tegata = 0
        shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.AddC_ZaiKeieiShikinguriMeisaiRow(shikinguriMeisaiAddRow)

        shikinguriMeisaiAddRow = shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.NewC_ZaiKeieiShikinguriMeisaiRow
        shikinguriMeisaiAddRow.KomokuNumber = 35
        If Me.tokiRangeSknGenkinAndRyudoseiYokin.C_ZaiKamokuZandakaAndKoteihi.Count <> 0 Then
            ' Unlike row 1, row 35 reads the current month's own column. For example, shoriTsuki =
            ' 13 reads "Zandaka13" plus kessanAriNashi. The field is left unassigned when the
            ' table is empty.
            shikinguriMeisaiAddRow.GenYokin = NDec(Me.tokiRangeSknGenkinAndRyudoseiYokin.C_ZaiKamokuZandakaAndKoteihi(0)("Zandaka" + shoriTsuki.ToString() + kessanAriNashi)) / 1000
        End If
        shikinguriMeisaiAddRow.Tegata = 0
        shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.AddC_ZaiKeieiShikinguriMeisaiRow(shikinguriMeisaiAddRow)

        shikinguriMeisaiAddRow = shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.NewC_ZaiKeieiShikinguriMeisaiRow
        shikinguriMeisaiAddRow.KomokuNumber = 36
        If Me.tokiRangeUrikakekin.C_ZaiKamokuZandakaAndKoteihi.Count <> 0 Then
            ' Rows 36 to 40 each check only their own range table, so any of them can be left
            ' unassigned independently of the others.
            shikinguriMeisaiAddRow.GenYokin = NDec(Me.tokiRangeUrikakekin.C_ZaiKamokuZandakaAndKoteihi(0)("Zandaka" + shoriTsuki.ToString() + kessanAriNashi)) / 1000
        End If
        shikinguriMeisaiAddRow.Tegata = 0
        shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.AddC_ZaiKeieiShikinguriMeisaiRow(shikinguriMeisaiAddRow)

        shikinguriMeisaiAddRow = shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.NewC_ZaiKeieiShikinguriMeisaiRow
        shikinguriMeisaiAddRow.KomokuNumber = 37
        If Me.tokiRangeUketoritegata.C_ZaiKamokuZandakaAndKoteihi.Count <> 0 AndAlso Me.tokiRangeWaribikiTegata.C_ZaiKamokuZandakaAndKoteihi.Count <> 0 Then
            ' Row 37 is the received-bill balance minus the discounted-bill balance, and it is
            ' filled only when both tables have a row.
            shikinguriMeisaiAddRow.GenYokin = (NDec(Me.tokiRangeUketoritegata.C_ZaiKamokuZandakaAndKoteihi(0)("Zandaka" + shoriTsuki.ToString() + kessanAriNashi)) - NDec(Me.tokiRangeWaribikiTegata.C_ZaiKamokuZandakaAndKoteihi(0)("Zandaka" + shoriTsuki.ToString() + kessanAriNashi))) / 1000
        End If
        shikinguriMeisaiAddRow.Tegata = 0
        shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.AddC_ZaiKeieiShikinguriMeisaiRow(shikinguriMeisaiAddRow)

        shikinguriMeisaiAddRow = shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.NewC_ZaiKeieiShikinguriMeisaiRow
        shikinguriMeisaiAddRow.KomokuNumber = 38
        If Me.tokiRangeKaikakekin.C_ZaiKamokuZandakaAndKoteihi.Count <> 0 Then
            shikinguriMeisaiAddRow.GenYokin = NDec(Me.tokiRangeKaikakekin.C_ZaiKamokuZandakaAndKoteihi(0)("Zandaka" + shoriTsuki.ToString() + kessanAriNashi)) / 1000
        End If
        shikinguriMeisaiAddRow.Tegata = 0
        shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.AddC_ZaiKeieiShikinguriMeisaiRow(shikinguriMeisaiAddRow)

        shikinguriMeisaiAddRow = shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.NewC_ZaiKeieiShikinguriMeisaiRow
        shikinguriMeisaiAddRow.KomokuNumber = 39
        If Me.tokiRangeShiharaitegata.C_ZaiKamokuZandakaAndKoteihi.Count <> 0 Then
            shikinguriMeisaiAddRow.GenYokin = NDec(Me.tokiRangeShiharaitegata.C_ZaiKamokuZandakaAndKoteihi(0)("Zandaka" + shoriTsuki.ToString() + kessanAriNashi)) / 1000
        End If
        shikinguriMeisaiAddRow.Tegata = 0
        shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.AddC_ZaiKeieiShikinguriMeisaiRow(shikinguriMeisaiAddRow)

        shikinguriMeisaiAddRow = shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.NewC_ZaiKeieiShikinguriMeisaiRow
        shikinguriMeisaiAddRow.KomokuNumber = 40
        If Me.tokiRangeEigyogaiShiharaiTegata.C_ZaiKamokuZandakaAndKoteihi.Count <> 0 Then
            shikinguriMeisaiAddRow.GenYokin = NDec(Me.tokiRangeEigyogaiShiharaiTegata.C_ZaiKamokuZandakaAndKoteihi(0)("Zandaka" + shoriTsuki.ToString() + kessanAriNashi)) / 1000
        End If
        shikinguriMeisaiAddRow.Tegata = 0
        shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.AddC_ZaiKeieiShikinguriMeisaiRow(shikinguriMeisaiAddRow)

        shikinguriMeisaiAddRow = shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.NewC_ZaiKeieiShikinguriMeisaiRow
        shikinguriMeisaiAddRow.KomokuNumber = 41
        'エクセル915行目
        If Me.tokiRangeUrikakekin.C_ZaiKamokuZandakaAndKoteihi.Count <> 0 AndAlso Me.tokiRangeUketoritegata.C_ZaiKamokuZandakaAndKoteihi.Count <> 0 _
          AndAlso Me.tokiRangeWaribikiTegata.C_ZaiKamokuZandakaAndKoteihi.Count <> 0 AndAlso Me.tokiRangeKaikakekin.C_ZaiKamokuZandakaAndKoteihi.Count <> 0 _
          AndAlso Me.tokiRangeShiharaitegata.C_ZaiKamokuZandakaAndKoteihi.Count <> 0 AndAlso Me.tokiRangeEigyogaiShiharaiTegata.C_ZaiKamokuZandakaAndKoteihi.Count <> 0 Then
            ' Row 41 equals row 36 + row 37 - row 38 - row 39 - row 40, but it is filled only when
            ' all six tables have rows. Example: 500,000 + 200,000 - 50,000 - 300,000 - 100,000 -
            ' 20,000 = 230,000, giving 230.
            shikinguriMeisaiAddRow.GenYokin = (NDec(Me.tokiRangeUrikakekin.C_ZaiKamokuZandakaAndKoteihi(0)("Zandaka" + shoriTsuki.ToString() + kessanAriNashi)) + NDec(Me.tokiRangeUketoritegata.C_ZaiKamokuZandakaAndKoteihi(0)("Zandaka" + shoriTsuki.ToString() + kessanAriNashi)) - NDec(Me.tokiRangeWaribikiTegata.C_ZaiKamokuZandakaAndKoteihi(0)("Zandaka" + shoriTsuki.ToString() + kessanAriNashi)) - NDec(Me.tokiRangeKaikakekin.C_ZaiKamokuZandakaAndKoteihi(0)("Zandaka" + shoriTsuki.ToString() + kessanAriNashi)) - NDec(Me.tokiRangeShiharaitegata.C_ZaiKamokuZandakaAndKoteihi(0)("Zandaka" + shoriTsuki.ToString() + kessanAriNashi)) - NDec(Me.tokiRangeEigyogaiShiharaiTegata.C_ZaiKamokuZandakaAndKoteihi(0)("Zandaka" + shoriTsuki.ToString() + kessanAriNashi))) / 1000
        End If
        shikinguriMeisaiAddRow.Tegata = 0
        shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.AddC_ZaiKeieiShikinguriMeisaiRow(shikinguriMeisaiAddRow)

        shikinguriMeisaiAddRow = shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.NewC_ZaiKeieiShikinguriMeisaiRow
        shikinguriMeisaiAddRow.KomokuNumber = 42
        If Me.tokiRangeShiharaitegata.C_ZaiKamokuZandakaAndKoteihi.Count <> 0 Then
            ' Rows 42 and 43 read the month's KashikataHasseiGaku column instead of a Zandaka
            ' balance column.
            shikinguriMeisaiAddRow.GenYokin = NDec(Me.tokiRangeShiharaitegata.C_ZaiKamokuZandakaAndKoteihi(0)("KashikataHasseiGaku" + shoriTsuki.ToString() + kessanAriNashi)) / 1000
        End If
        shikinguriMeisaiAddRow.Tegata = 0
        shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.AddC_ZaiKeieiShikinguriMeisaiRow(shikinguriMeisaiAddRow)

        shikinguriMeisaiAddRow = shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.NewC_ZaiKeieiShikinguriMeisaiRow
        shikinguriMeisaiAddRow.KomokuNumber = 43
        If Me.tokiRangeEigyogaiShiharaiTegata.C_ZaiKamokuZandakaAndKoteihi.Count <> 0 Then
            shikinguriMeisaiAddRow.GenYokin = NDec(Me.tokiRangeEigyogaiShiharaiTegata.C_ZaiKamokuZandakaAndKoteihi(0)("KashikataHasseiGaku" + shoriTsuki.ToString() + kessanAriNashi)) / 1000
        End If
        shikinguriMeisaiAddRow.Tegata = 0
        shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.AddC_ZaiKeieiShikinguriMeisaiRow(shikinguriMeisaiAddRow)

        Dim i As Integer
        ' The loop walks every row in the table, including any that were present before this call,
        ' and matches rows only by KomokuNumber. The sums described above hold before this step,
        ' so the truncated rows may not add up exactly.
        For i = 0 To shikinguriMeisai.C_ZaiKeieiShikinguriMeisai.Count - 1
            If shikinguriMeisai.C_ZaiKeieiShikinguriMeisai(i).KomokuNumber = 8 OrElse shikinguriMeisai.C_ZaiKeieiShikinguriMeisai(i).KomokuNumber = 19 Then
                ' Percentage rows 8 and 19 pass 2 digits to RoundDown.
                shikinguriMeisai.C_ZaiKeieiShikinguriMeisai(i).GenYokin = RoundDown(shikinguriMeisai.C_ZaiKeieiShikinguriMeisai(i).GenYokin, 2)
                shikinguriMeisai.C_ZaiKeieiShikinguriMeisai(i).Tegata = RoundDown(shikinguriMeisai.C_ZaiKeieiShikinguriMeisai(i).Tegata, 2)
            Else
                ' Every other row passes 0 digits, so 1234.567 is handed over with 0 as the digit
                ' count.
                shikinguriMeisai.C_ZaiKeieiShikinguriMeisai(i).GenYokin = RoundDown(shikinguriMeisai.C_ZaiKeieiShikinguriMeisai(i).GenYokin, 0)
                shikinguriMeisai.C_ZaiKeieiShikinguriMeisai(i).Tegata = RoundDown(shikinguriMeisai.C_ZaiKeieiShikinguriMeisai(i).Tegata, 0)
            End If
        Next i

    End Sub
End Class
