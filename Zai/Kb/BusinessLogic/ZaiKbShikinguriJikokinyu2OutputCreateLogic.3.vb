' Fills a detail dataset with three month columns of 33 numbered rows each and hands the same
' dataset back. MakeMeisaiData first walks the month table from the month after tsukisu, never
' giving month 12 a column and wrapping past 13. It stores each column's term, month, period dates
' and chained validity in the class-level shori arrays. For each valid column it then calls
' shikinguriDataCreate for that column's term and reads ShikinGuriJisseki amounts from the
' class-level shikinguriDataRowNNN fields or from the Get helpers, scaling most rows to thousands
' of yen before appending them. Invalid columns, and columns whose running total is 0, get rows
' with null amounts instead of or as well as those rows. Columns must run in order because each
' column's row 33 becomes the next column's carry-in, and kessanFlg, isOutputDataFlg and
' genkingokei0506 are class fields shared with the rest of the class.
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Partial Public Class ZaiKbShikinguriJikokinyu2OutputCreateLogic
    Inherits BusinessLogicBase


    ''' <summary>
    ''' Builds the detail rows for three consecutive months, one column each, numbered 1 to 3
    ''' through NRetsuKbn, with 33 numbered rows per column. The rows are added to
    ''' shikinguriJikokinyu2MeisaiDs. tsukisu is the last month of the current term, and the columns
    ''' start at the month after it. The shori arrays are class fields and need at least 3 entries.
    ''' kessanFlg is read, and isOutputDataFlg and genkingokei0506 are changed here.
    ''' </summary>
    Private Function MakeMeisaiData(ByVal userContext As UserContextData, ByVal tsukisu As Integer, ByVal tsukisuData() As CZaiTsukisuData, ByVal KamokuData As ZaiKanjoKamokuData, ByVal KamokuZanData() As CZaiKamokuZandakaData, ByVal shikinguriJikokinyu2MeisaiDs As CZaiShikinguriJikokinyu2MeisaiData) As CZaiShikinguriJikokinyu2MeisaiData

        ' kousin0611 and kousin0612 hold rows 26 and 32 of the current column in yen. kousinKei
        ' holds row 33 and becomes the carry-in for the next column.
        Dim kousin0611 As Decimal
        ' These totals are declared outside the column loop, so when a later column starts they
        ' still hold the previous column's figures. Row 33 reads them only after rows 26 and 32 of
        ' the same column have overwritten them, so the earlier column's values never reach a
        ' valid column's output.
        Dim kousin0612 As Decimal
        ' kousinKei is written only by row 33. Validity is chained, so an invalid column is never
        ' followed by a valid one, and the carry-in that rows 1 and 20 read always comes from the
        ' column directly before.
        Dim kousinKei As Decimal

        ' One DateUtil instance serves all three columns. Its only use here is turning each
        ' column's KikanTo into the era, year and month stamped on that column's rows.
        Dim dtUtil As New DateUtil
        ' 30 is only the starting capacity. The longest filter built here, "KiKbn = 1 AND Tsukisu
        ' = 13", is 26 characters.
        Dim pw As StringBuilder = New StringBuilder(30)
        ' Tsuki is the working month number. The values 12 and 14 are only passing steps and are
        ' never stored for a column.
        Dim Tsuki As Integer


        '各行出力分ループ
        Tsuki = tsukisu + 1 '本期最終月の翌月を設定

        '----翌月が13月の場合------------------------------
        If Tsuki = 12 Then
            ' A next month of 12 becomes month 13 with KiKbn 1. With tsukisu = 11, column 0 is
            ' month 13 and month 12 is never shown in a column of its own.
            Tsuki = 13
            ' The builder is still empty at this point, so no Length reset is needed before this
            ' first filter. This branch is reached only when tsukisu is 11, and column 0 then
            ' becomes the month-13 row of KiKbn 1.
            pw.AppendFormat("KiKbn = 1 AND Tsukisu = {0}", Tsuki)

        ElseIf Tsuki >= 13 Then
            ' Any value of 13 or more wraps to month 1 of KiKbn 0, which happens when tsukisu is
            ' 12 or 13. The later columns then continue with months 2 and 3 from KiKbn 0.
            Tsuki = 1
            ' With tsukisu = 13, Tsuki arrives here as 14 and is reset to 1. In the loop the test
            ' tsukisu < Tsuki then fails for 2 and 3, and that failure is what sends both of them
            ' to KiKbn 0.
            pw.AppendFormat("KiKbn = 0 AND Tsukisu = {0}", Tsuki)

        Else
            ' This is the ordinary case, reached when tsukisu + 1 is 11 or less. Example with
            ' tsukisu = 3: the filter is KiKbn = 1 AND Tsukisu = 4, and the loop then reads months
            ' 5 and 6, both from KiKbn 1 because each is above 3.
            pw.AppendFormat("KiKbn = 1 AND Tsukisu = {0}", Tsuki)

        End If

        ' Select returns the matching rows of the month table, and only the first one is used. The
        ' table must hold a row for every KiKbn and Tsukisu filtered here. An empty result makes
        ' index 0 throw IndexOutOfRangeException.
        shoriTsukisuDataRow = tsukisuData(0).C_ZaiTsukisu.Select(pw.ToString())
        ' Column 0 takes its YukoKbn as read. Only columns 1 and 2 are tied to the column before
        ' them.
        shoriKiKbn(0) = shoriTsukisuDataRow(0).KiKbn
        ' Every value for column 0 comes from the same first matching row. The shori arrays are
        ' class fields, so these writes replace whatever an earlier call left at index 0. The Get
        ' helpers called later receive only the column index, not these values.
        shoriTsukisu(0) = shoriTsukisuDataRow(0).Tsukisu
        ' shoriTsuki keeps the row's own Tsuki value next to Tsukisu. The row cases below choose
        ' ledger columns from shoriTsukisu, not from shoriTsuki.
        shoriTsuki(0) = shoriTsukisuDataRow(0).Tsuki
        ' shoriKikanTo is what ToJapaneseEra converts later in the column loop. It therefore
        ' decides the era, year and month on that column's rows, including the filler rows added
        ' when the running total is 0.
        shoriKikanTo(0) = shoriTsukisuDataRow(0).KikanTo
        ' KikanFrom is copied with the other fields so each index describes one month row
        ' completely. The date stamping in the column loop reads KikanTo, not KikanFrom.
        shoriKikanFrom(0) = shoriTsukisuDataRow(0).KikanFrom
        ' Column 0's YukoKbn seeds the validity chain. If it is invalid, the loop below forces
        ' columns 1 and 2 invalid as well, and all three columns then take the null-row branch.
        shoriYukoKbn(0) = shoriTsukisuDataRow(0).YukoKbn

        '---最終月+1月まで有効の場合---------------

        For i As Integer = 1 To 2
            ' Decrementing i in the cases below makes the For loop reuse the same column index, so
            ' month 12 never gets a column of its own and month 14 wraps round to 1. Example with
            ' tsukisu = 10: column 0 is month 11. The next step hits 12 and repeats, so column 1
            ' is month 13. The step after hits 14, resets to 0 and repeats, so column 2 is month
            ' 1.
            Tsuki = Tsuki + 1

            ' Case 12 moves the count on to 13 and case 14 resets it to 0, so the next pass
            ' becomes 1. Neither case fills a column, because i is stepped back.
            Select Case Tsuki
                ' Tsuki can only reach 12 or 14 here because it starts at 13, at 1 or at a value
                ' up to 11, and steps by one each pass. Example with tsukisu = 11: column 0 is 13,
                ' the first pass hits 14 and is reset, and columns 1 and 2 become months 1 and 2
                ' of KiKbn 0.
                Case 12, 14
                    If Tsuki = 14 Then
                        ' Setting 0 rather than 1 lets the shared Tsuki = Tsuki + 1 at the top of
                        ' the next pass produce month 1, so every pass advances Tsuki in the same
                        ' place.
                        Tsuki = 0
                        ' VB lets the body change a For loop variable. Next adds 1 back, so the
                        ' next pass runs with the same i and fills the column that this pass left
                        ' empty.
                        i = i - 1
                    ElseIf Tsuki = 12 Then
                        ' Month 12 is passed over the same way. The next pass becomes 13, which is
                        ' read from KiKbn 1 because 13 is above any tsukisu that can bring Tsuki
                        ' to 12 inside this loop.
                        i = i - 1
                    End If

                ' The values that reach this branch are 1 to 11 and 13, since 12 and 14 are caught
                ' above and the counter never passes 14. Each pass through this branch fills
                ' exactly one column index.
                Case Else

                    ' Month numbers above tsukisu are read with KiKbn 1, and month numbers up to
                    ' tsukisu with KiKbn 0. With tsukisu = 10, month 13 is looked up under KiKbn 1
                    ' and month 1 under KiKbn 0.
                    If tsukisu < Tsuki Then
                        ' The builder is cleared before each new filter. Without this the old text
                        ' would stay in front and the two filters would run together into one
                        ' expression.
                        pw.Length = 0
                        ' Example with tsukisu = 10 and Tsuki = 13: the text becomes KiKbn = 1 AND
                        ' Tsukisu = 13. That is the month whose ledger amounts the row cases read
                        ' as the ShikinGuriJisseki12 and ShikinGuriJisseki13 columns added
                        ' together.
                        pw.AppendFormat("KiKbn = 1 AND Tsukisu = {0}", Tsuki)
                        ' As for column 0, this needs at least one matching row. Reassigning
                        ' shoriTsukisuDataRow drops only the array from the previous lookup; the
                        ' rows it pointed at remain in the table.
                        shoriTsukisuDataRow = tsukisuData(0).C_ZaiTsukisu.Select(pw.ToString())
                        ' Select returns the rows of the table itself, not copies. If Tsukisu is
                        ' set to 0 in the step below, that change lands in the row held by
                        ' tsukisuData, and later readers of that table see it too.
                        If shoriTsukisuDataRow(0).YukoKbn.Equals(0) Then
                            '無効扱いは月数を0設定
                            shoriTsukisuDataRow(0).Tsukisu = 0
                        End If

                        ' KiKbn is copied from the row rather than set to 1 by hand. This copied
                        ' value is what the column loop uses to index KamokuZanData and to pass to
                        ' shikinguriDataCreate.
                        shoriKiKbn(i) = shoriTsukisuDataRow(0).KiKbn
                        ' This copy runs after the zeroing above, so an invalid KiKbn 1 month
                        ' stores 0 here. The 0 never builds a column name, because a month with
                        ' YukoKbn 0 also becomes an invalid column and takes the null-row branch.
                        shoriTsukisu(i) = shoriTsukisuDataRow(0).Tsukisu
                        shoriTsuki(i) = shoriTsukisuDataRow(0).Tsuki
                        ' shoriKikanTo(i) decides the date stamp of column i even when the column
                        ' is invalid, because wareki1month is computed for every column before the
                        ' validity test.
                        shoriKikanTo(i) = shoriTsukisuDataRow(0).KikanTo
                        shoriKikanFrom(i) = shoriTsukisuDataRow(0).KikanFrom
                        ' A column counts as valid only if every column before it is valid. Once
                        ' one column is invalid, the later ones are forced invalid whatever their
                        ' own YukoKbn says. Example: if column 1 is invalid, column 2 is invalid
                        ' too.
                        If shoriYukoKbn(i - 1) Then
                            '前月が有効なら有効にする
                            shoriYukoKbn(i) = shoriTsukisuDataRow(0).YukoKbn
                        Else
                            '前月が無効なら無効にする
                            shoriYukoKbn(i) = False
                        End If

                    Else
                        pw.Length = 0
                        ' Example with tsukisu = 10 and Tsuki = 1: the filter becomes KiKbn = 0
                        ' AND Tsukisu = 1, because 1 is not above 10.
                        pw.AppendFormat("KiKbn = 0 AND Tsukisu = {0}", Tsuki)
                        ' An empty result throws here as well. Months 1 to 3 are the only KiKbn 0
                        ' months this walk can reach, since every month before the wrap is above
                        ' tsukisu, so the table needs KiKbn 0 rows for them.
                        shoriTsukisuDataRow = tsukisuData(0).C_ZaiTsukisu.Select(pw.ToString())
                        ' Rows from KiKbn 0 are copied as read, without the Tsukisu = 0 step of
                        ' the KiKbn 1 branch.
                        shoriKiKbn(i) = shoriTsukisuDataRow(0).KiKbn
                        ' No zeroing happens in this branch, so shoriTsukisu(i) keeps the real
                        ' month even when YukoKbn is 0. The column is still treated as invalid
                        ' through shoriYukoKbn below.
                        shoriTsukisu(i) = shoriTsukisuDataRow(0).Tsukisu
                        shoriTsuki(i) = shoriTsukisuDataRow(0).Tsuki
                        shoriKikanTo(i) = shoriTsukisuDataRow(0).KikanTo
                        shoriKikanFrom(i) = shoriTsukisuDataRow(0).KikanFrom
                        ' The same chaining applies to months read from KiKbn 0: an invalid
                        ' earlier column makes this one invalid.
                        If shoriYukoKbn(i - 1) Then
                            '前月が有効なら有効にする
                            shoriYukoKbn(i) = shoriTsukisuDataRow(0).YukoKbn
                        Else
                            '前月が無効なら無効にする
                            shoriYukoKbn(i) = False
                        End If
                    End If
            End Select

        Next

        '年度末日の決算使用区分のチェック
        Dim kessanHyoji0101 As String
        ' kessanHyoji0101 is appended to every ShikinGuriJisseki column name below. When kessanFlg
        ' is false the KessanNashi set is read, so month 5 reads "ShikinGuriJisseki5KessanNashi".
        ' When it is true, month 5 reads "ShikinGuriJisseki5".
        If kessanFlg Then
            ' With the empty suffix the names end at the month number, so a month-13 column reads
            ' ShikinGuriJisseki12 and ShikinGuriJisseki13.
            kessanHyoji0101 = ""
        Else
            ' kessanFlg is only read here. The suffix is fixed for the whole call, so all three
            ' columns read the same set of ledger columns.
            kessanHyoji0101 = "KessanNashi"
        End If

        ' zandakaData is refilled for each column from KamokuZanData at that column's KiKbn. It is
        ' passed only to the helpers of rows 1, 20 and 26.
        Dim zandakaData() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
        ' This variable holds the detail row being built. A fresh row is assigned to it on each
        ' pass of every row loop, so no row object is shared between two numbered rows.
        Dim zandakaDataRow As CZaiShikinguriJikokinyu2MeisaiData.C_ZaiShikinguriJikokinyu2MeisaiRow



        ' Columns are built in the order 0, 1, 2, and that order matters. kousinKei is set by row
        ' 33 of one column and passed into rows 1 and 20 of the next. For column 0 kousinKei is
        ' still 0 as declared, so the first column gets no carry-in from this method.
        For NRetsuKbn As Integer = 0 To 2
            ' KamokuZanData is indexed by the column's KiKbn, so it needs entries at 0 and 1.
            ' zenNendoMatsuData always comes from index 1, whatever KiKbn the column has.
            zandakaData = GetKamokuZanDataRow(KamokuData, KamokuZanData(shoriKiKbn(NRetsuKbn)))
            ' zenNendoMatsuData uses the same arguments on every pass, so all three columns see
            ' the same prior-year data. Like zandakaData, it is passed only to the helpers of rows
            ' 1, 20 and 26.
            Dim zenNendoMatsuData() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow = GetKamokuZanDataRow(KamokuData, KamokuZanData(1))
            ' shikinguriDataRow is declared for each column and handed to shikinguriDataCreate.
            ' None of the row cases read it; they read the class-level shikinguriDataRowNNN fields
            ' instead.
            Dim shikinguriDataRow As ZaiShikinGuriData.M_ZaiShikinGuriRow
            ' This runs once per column with that column's KiKbn, before any row of the column is
            ' built. The shikinguriDataRowNNN values read in the row cases must reflect that term
            ' by the time the row loop starts.
            shikinguriDataCreate(userContext, shoriKiKbn(NRetsuKbn), shikinguriDataRow)

            '当月の1月前の月を求める
            Dim wareki1month As JapaneseEra
            ' The era, year and month stamped on every row of the column come from the column's
            ' KikanTo.
            wareki1month = dtUtil.ToJapaneseEra(shoriKikanTo(NRetsuKbn))

            '--出力行数ループ-------------------------------
            Dim total0611 As Decimal
            ' wariaiKei is written only by rows 8 and 19, and each of them writes it before
            ' reading it. The value carried over from an earlier column therefore never reaches a
            ' ratio.
            Dim wariaiKei As Decimal
            ' total0611 and wariaiKei are declared inside the column loop without an initializer.
            ' Under VB block rules they keep the value left by the previous column instead of
            ' restarting at 0, and only the first column starts from 0.
            If shoriYukoKbn(NRetsuKbn) Then
                ' Rows are built from 1 to 33 in order, and later rows depend on it: row 33 uses
                ' kousin0611 and kousin0612, which rows 26 and 32 leave behind. Reordering the
                ' cases does not change this, but reordering the loop would.
                For KomokuNumber As Integer = 1 To 33
                    ' NewRow returns a detached row with the table's columns. It joins the table
                    ' only when it is added further down.
                    zandakaDataRow = shikinguriJikokinyu2MeisaiDs.C_ZaiShikinguriJikokinyu2Meisai.NewC_ZaiShikinguriJikokinyu2MeisaiRow

                    ' All 33 rows of a valid column share one date stamp. Only KomokuNumber and
                    ' the amounts differ between them.
                    zandakaDataRow.Era = wareki1month.Era
                    zandakaDataRow.Nen = wareki1month.Year
                    zandakaDataRow.Tsuki = wareki1month.Month

                    '列区分
                    zandakaDataRow.NRetsuKbn = NRetsuKbn + 1

                    ' Each case fills one fixed report row. An ordinary month reads one
                    ' ShikinGuriJisseki column per ledger row, and month 13 adds the 12 and 13
                    ' columns.
                    Select Case KomokuNumber
                        '---内訳表の値を設定-------------------------------------------------------------------------------
                        Case 1
                            '一般預金・前月末残高
                            zandakaDataRow.KomokuNumber = KomokuNumber
                            ' Row 1 takes the previous month-end balance. kousinKei brings in the
                            ' previous column's row 33 value, and it is 0 for column 0.
                            zandakaDataRow.NGenYokin = GetZengetsuKurikoshi(NRetsuKbn, zenNendoMatsuData, zandakaData, kessanHyoji0101, kousinKei)
                            ' Row 1 has no second amount, so NTegata is set to 0 instead of being
                            ' read from a ledger row.
                            zandakaDataRow.NTegata = 0

                        Case 2 '4行目：（1）資金運用収入内訳表.⑨自己資本（積立金）運用益
                            ' Example for month 4 with kessanFlg false: both amounts read the
                            ' column ShikinGuriJisseki4KessanNashi, from shikinguriDataRow011 for
                            ' NGenYokin and from shikinguriDataRow012 for NTegata.
                            zandakaDataRow.KomokuNumber = 2
                            ' Month 12 never gets a column, so every month-13 branch in these
                            ' cases adds the ...12 and ...13 ledger columns together. Example:
                            ' ShikinGuriJisseki12 of 300,000 and ShikinGuriJisseki13 of 50,000
                            ' give 350,000 in the month-13 column. An ordinary month reads only
                            ' its own column.
                            If shoriTsukisu(NRetsuKbn) <> 13 Then
                                '一般財産預金利子
                                zandakaDataRow.NGenYokin = NullReplace.NDec(shikinguriDataRow011("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101))
                                '財産預かり金利子
                                zandakaDataRow.NTegata = NullReplace.NDec(shikinguriDataRow012("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101))
                            Else
                                '一般財産預金利子
                                zandakaDataRow.NGenYokin = NullReplace.NDec(shikinguriDataRow011("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow011("ShikinGuriJisseki13" & kessanHyoji0101))
                                '財産預かり金利子
                                zandakaDataRow.NTegata = NullReplace.NDec(shikinguriDataRow012("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow012("ShikinGuriJisseki13" & kessanHyoji0101))
                            End If

                        Case 3 '5行目：（1）資金運用収入内訳表.⑩自己資本運用収入合計;
                            ' Row 3's first amount adds 252 to 021, and its second reads 022
                            ' alone. Example: 021 of 80,000 and 252 of 20,000 give 100,000.
                            zandakaDataRow.KomokuNumber = 3
                            If shoriTsukisu(NRetsuKbn) <> 13 Then
                                '一般財産預金利子
                                zandakaDataRow.NGenYokin = NullReplace.NDec(shikinguriDataRow021("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                       + NullReplace.NDec(shikinguriDataRow252("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101))
                                '財産預かり金利子
                                zandakaDataRow.NTegata = NullReplace.NDec(shikinguriDataRow022("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101))
                            Else
                                '一般財産預金利子
                                zandakaDataRow.NGenYokin = NullReplace.NDec(shikinguriDataRow021("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow021("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow252("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow252("ShikinGuriJisseki13" & kessanHyoji0101))

                                '財産預かり金利子
                                zandakaDataRow.Tegata = NullReplace.NDec(shikinguriDataRow022("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow022("ShikinGuriJisseki13" & kessanHyoji0101))

                            End If

                        Case 4
                            ' Row 4 reads 031 for the first amount and 032 for the second. For
                            ' month 13, each is the sum of the 12 and 13 columns.
                            zandakaDataRow.KomokuNumber = 4
                            If shoriTsukisu(NRetsuKbn) <> 13 Then
                                '一般財産預金利子
                                zandakaDataRow.NGenYokin = NullReplace.NDec(shikinguriDataRow031("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101))
                                '財産預かり金利子
                                zandakaDataRow.NTegata = NullReplace.NDec(shikinguriDataRow032("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101))
                            Else
                                '一般財産預金利子
                                zandakaDataRow.NGenYokin = NullReplace.NDec(shikinguriDataRow031("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow031("ShikinGuriJisseki13" & kessanHyoji0101))
                                '財産預かり金利子
                                zandakaDataRow.NTegata = NullReplace.NDec(shikinguriDataRow032("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow032("ShikinGuriJisseki13" & kessanHyoji0101))

                            End If
                        Case 5
                            ' Row 5 is the only row in this method that feeds genkingokei0506.
                            ' Rows 1 to 4 run first in the same column but do not touch it.
                            zandakaDataRow.KomokuNumber = 5
                            If shoriTsukisu(NRetsuKbn) <> 13 Then
                                zandakaDataRow.NGenYokin = NullReplace.NDec(shikinguriDataRow041("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101))
                                ' genkingokei0506 is a class field that grows here by row 5's
                                ' NGenYokin for each valid column. It is not reset in this method,
                                ' so it runs across all three columns.
                                genkingokei0506 += NullReplace.NDec(zandakaDataRow.NGenYokin)
                                ' Only the first amount goes into genkingokei0506. The 042 amount
                                ' is stored in NTegata and is not added.
                                zandakaDataRow.NTegata = NullReplace.NDec(shikinguriDataRow042("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101))
                            Else
                                ' For month 13 the running total grows by the summed amount.
                                ' Example: 041 of 120,000 in column 12 and 30,000 in column 13 add
                                ' 150,000 to genkingokei0506.
                                zandakaDataRow.NGenYokin = NullReplace.NDec(shikinguriDataRow041("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow041("ShikinGuriJisseki13" & kessanHyoji0101))
                                genkingokei0506 += NullReplace.NDec(zandakaDataRow.NGenYokin)

                                zandakaDataRow.NTegata = NullReplace.NDec(shikinguriDataRow042("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow042("ShikinGuriJisseki13" & kessanHyoji0101))
                            End If

                        Case 6
                            ' Row 6 is the 051 total less nine items: 011, 021, 031, 041 and 251
                            ' to 291. Example: 051 of 2,000,000 less items of 1,500,000 gives
                            ' 500,000. The second amount is 052 less 012, 022, 032 and 042.
                            zandakaDataRow.KomokuNumber = 6
                            ' For month 13, every term of both subtractions is replaced by its
                            ' 12-plus-13 sum, so the item lists stay the same as in the ordinary
                            ' month.
                            If shoriTsukisu(NRetsuKbn) <> 13 Then
                                '一般財産預金
                                zandakaDataRow.NGenYokin = NullReplace.NDec(shikinguriDataRow051("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                          - (NullReplace.NDec(shikinguriDataRow011("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                               + NullReplace.NDec(shikinguriDataRow021("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                               + NullReplace.NDec(shikinguriDataRow031("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                               + NullReplace.NDec(shikinguriDataRow041("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                               + NullReplace.NDec(shikinguriDataRow251("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                               + NullReplace.NDec(shikinguriDataRow261("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                               + NullReplace.NDec(shikinguriDataRow271("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                               + NullReplace.NDec(shikinguriDataRow281("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                               + NullReplace.NDec(shikinguriDataRow291("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)))
                                '財産預かり金
                                zandakaDataRow.NTegata = NullReplace.NDec(shikinguriDataRow052("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                           - (NullReplace.NDec(shikinguriDataRow012("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                           + NullReplace.NDec(shikinguriDataRow022("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                           + NullReplace.NDec(shikinguriDataRow032("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                           + NullReplace.NDec(shikinguriDataRow042("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)))
                            Else
                                '一般財産預金
                                zandakaDataRow.NGenYokin = NullReplace.NDec(shikinguriDataRow051("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow051("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                        - (NullReplace.NDec(shikinguriDataRow011("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow011("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow021("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow021("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow031("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow031("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow041("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow041("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow251("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow251("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow261("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow261("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow271("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow271("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow281("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow281("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow291("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow291("ShikinGuriJisseki13" & kessanHyoji0101)))
                                '財産預かり金
                                zandakaDataRow.NTegata = NullReplace.NDec(shikinguriDataRow052("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow052("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                        - (NullReplace.NDec(shikinguriDataRow012("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow012("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow022("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow022("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow032("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow032("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow042("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow042("ShikinGuriJisseki13" & kessanHyoji0101)))
                            End If
                        Case 7
                            '資金の流入額
                            zandakaDataRow.KomokuNumber = 7
                            ' Row 7's amounts come from two helpers that receive only the column
                            ' index and the suffix. The first result goes into GenYokin and the
                            ' second into NTegata.
                            zandakaDataRow.GenYokin = GetShunyuGokeiGenYokin(NRetsuKbn, kessanHyoji0101)
                            zandakaDataRow.NTegata = GetShunyuGokeiTegata(NRetsuKbn, kessanHyoji0101)

                        Case 8
                            ' Row 8 holds two percentages, not amounts. In the ordinary month 252
                            ' is subtracted inside the bracket, so it ends up added: the adjusted
                            ' 051 is 051 − 251 + 252 − 261 − 271 − 281 − 291. Example: 051 of
                            ' 1,000,000, 251 of 100,000 and 252 of 50,000, with the others 0, give
                            ' 950,000.
                            zandakaDataRow.KomokuNumber = 8
                            If shoriTsukisu(NRetsuKbn) <> 13 Then
                                ' wariaiKei is the denominator shared by both ratios: the adjusted
                                ' 051 amount plus 052. The two values below therefore add up to
                                ' about 100 before cutting. Example: an adjusted 051 of 600,000
                                ' and 052 of 400,000 give 1,000,000, which yields 60.00 and 40.00.
                                wariaiKei = NullReplace.NDec(shikinguriDataRow051("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                           - (NullReplace.NDec(shikinguriDataRow251("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                              - NullReplace.NDec(shikinguriDataRow252("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                              + NullReplace.NDec(shikinguriDataRow261("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                              + NullReplace.NDec(shikinguriDataRow271("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                              + NullReplace.NDec(shikinguriDataRow281("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                              + NullReplace.NDec(shikinguriDataRow291("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101))) _
                                           + NullReplace.NDec(shikinguriDataRow052("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101))

                                ' When wariaiKei is 0 both ratios are skipped, which avoids a
                                ' division by zero. The row keeps whatever NGenYokin and NTegata
                                ' it had as a new row.
                                If wariaiKei <> 0 Then
                                    ' The value is cut to 2 decimal places. Because row 8 is
                                    ' excluded from the thousand-yen step, it stays a percentage
                                    ' such as 37.51.
                                    zandakaDataRow.NGenYokin = Math.RoundDown((NullReplace.NDec(shikinguriDataRow051("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                                              - (NullReplace.NDec(shikinguriDataRow251("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                                                 - NullReplace.NDec(shikinguriDataRow252("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                                                 + NullReplace.NDec(shikinguriDataRow261("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                                                 + NullReplace.NDec(shikinguriDataRow271("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                                                 + NullReplace.NDec(shikinguriDataRow281("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                                                 + NullReplace.NDec(shikinguriDataRow291("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)))) _
                                                                 / wariaiKei * 100, 2)
                                    ' The second share divides 052 alone by the same denominator.
                                    ' Example: 052 of 250,000 over a denominator of 1,000,000
                                    ' gives 25.00.
                                    zandakaDataRow.NTegata = Math.RoundDown(NullReplace.NDec(shikinguriDataRow052("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                                                            / wariaiKei * 100, 2)
                                End If
                            Else
                                ' The month-13 form sums the 12 and 13 columns for each term
                                ' before building the same kind of denominator. Example: 051 of
                                ' 500,000 and 300,000 is counted as 800,000.
                                wariaiKei = NullReplace.NDec(shikinguriDataRow051("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                           + NullReplace.NDec(shikinguriDataRow051("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                           - (NullReplace.NDec(shikinguriDataRow251("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                           + NullReplace.NDec(shikinguriDataRow251("ShikinGuriJisseki13" & kessanHyoji0101))) _
                                           - (NullReplace.NDec(shikinguriDataRow252("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                           + NullReplace.NDec(shikinguriDataRow252("ShikinGuriJisseki13" & kessanHyoji0101))) _
                                           + (NullReplace.NDec(shikinguriDataRow261("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                           + NullReplace.NDec(shikinguriDataRow261("ShikinGuriJisseki13" & kessanHyoji0101))) _
                                           + (NullReplace.NDec(shikinguriDataRow271("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                           + NullReplace.NDec(shikinguriDataRow271("ShikinGuriJisseki13" & kessanHyoji0101))) _
                                           + (NullReplace.NDec(shikinguriDataRow281("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                           + NullReplace.NDec(shikinguriDataRow281("ShikinGuriJisseki13" & kessanHyoji0101))) _
                                           + (NullReplace.NDec(shikinguriDataRow291("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                           + NullReplace.NDec(shikinguriDataRow291("ShikinGuriJisseki13" & kessanHyoji0101))) _
                                           + (NullReplace.NDec(shikinguriDataRow052("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                           + NullReplace.NDec(shikinguriDataRow052("ShikinGuriJisseki13" & kessanHyoji0101)))

                                ' This is the same zero check as the ordinary month: with a zero
                                ' denominator the ratios are not set.
                                If wariaiKei <> 0 Then
                                    ' The month-13 numerator is the denominator without the 052
                                    ' sums, so the two shares again add up to about 100 before
                                    ' cutting. Example: a numerator of 750,000 and 052 sums of
                                    ' 250,000 give 75.00 and 25.00.
                                    zandakaDataRow.NGenYokin = Math.RoundDown((NullReplace.NDec(shikinguriDataRow051("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                                             + NullReplace.NDec(shikinguriDataRow051("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                                             - (NullReplace.NDec(shikinguriDataRow251("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                                             + NullReplace.NDec(shikinguriDataRow251("ShikinGuriJisseki13" & kessanHyoji0101))) _
                                                                             - (NullReplace.NDec(shikinguriDataRow252("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                                             + NullReplace.NDec(shikinguriDataRow252("ShikinGuriJisseki13" & kessanHyoji0101))) _
                                                                             + (NullReplace.NDec(shikinguriDataRow261("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                                             + NullReplace.NDec(shikinguriDataRow261("ShikinGuriJisseki13" & kessanHyoji0101))) _
                                                                             + (NullReplace.NDec(shikinguriDataRow271("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                                             + NullReplace.NDec(shikinguriDataRow271("ShikinGuriJisseki13" & kessanHyoji0101))) _
                                                                             + (NullReplace.NDec(shikinguriDataRow281("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                                             + NullReplace.NDec(shikinguriDataRow281("ShikinGuriJisseki13" & kessanHyoji0101))) _
                                                                             + (NullReplace.NDec(shikinguriDataRow291("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                                             + NullReplace.NDec(shikinguriDataRow291("ShikinGuriJisseki13" & kessanHyoji0101)))) _
                                                                             / wariaiKei * 100, 2)
                                    zandakaDataRow.NTegata = Math.RoundDown((NullReplace.NDec(shikinguriDataRow052("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                                             + NullReplace.NDec(shikinguriDataRow052("ShikinGuriJisseki13" & kessanHyoji0101))) _
                                                                             / wariaiKei * 100, 2)
                                End If
                            End If

                        Case 9
                            ' Row 9 reads 061 for the first amount and 062 for the second, with no
                            ' other items added or subtracted.
                            zandakaDataRow.KomokuNumber = 9
                            If shoriTsukisu(NRetsuKbn) <> 13 Then
                                zandakaDataRow.NGenYokin = NullReplace.NDec(shikinguriDataRow061("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101))
                                zandakaDataRow.NTegata = NullReplace.NDec(shikinguriDataRow062("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101))
                            Else
                                zandakaDataRow.NGenYokin = NullReplace.NDec(shikinguriDataRow061("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow061("ShikinGuriJisseki13" & kessanHyoji0101))

                                zandakaDataRow.NTegata = NullReplace.NDec(shikinguriDataRow062("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow062("ShikinGuriJisseki13" & kessanHyoji0101))
                            End If

                        Case 10
                            ' Row 10 reads 071 and 072 directly, in the same pattern as row 9.
                            zandakaDataRow.KomokuNumber = 10
                            If shoriTsukisu(NRetsuKbn) <> 13 Then
                                zandakaDataRow.NGenYokin = NullReplace.NDec(shikinguriDataRow071("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101))
                                zandakaDataRow.NTegata = NullReplace.NDec(shikinguriDataRow072("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101))
                            Else
                                zandakaDataRow.NGenYokin = NullReplace.NDec(shikinguriDataRow071("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow071("ShikinGuriJisseki13" & kessanHyoji0101))

                                zandakaDataRow.NTegata = NullReplace.NDec(shikinguriDataRow072("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow072("ShikinGuriJisseki13" & kessanHyoji0101))
                            End If

                        Case 11
                            zandakaDataRow.KomokuNumber = 11
                            If shoriTsukisu(NRetsuKbn) <> 13 Then
                                ' Row 11 adds 252 to 081 for GenYokin. Rows 3, 8 and 19 also read
                                ' 252, so changing its column affects all four.
                                zandakaDataRow.NGenYokin = NullReplace.NDec(shikinguriDataRow081("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow252("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101))

                                zandakaDataRow.NTegata = NullReplace.NDec(shikinguriDataRow082("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101))
                            Else
                                ' Example for month 13: 081 of 40,000 and 10,000, plus 252 of
                                ' 5,000 and 5,000, give 60,000 for the first amount.
                                zandakaDataRow.NGenYokin = NullReplace.NDec(shikinguriDataRow081("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow081("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow252("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow252("ShikinGuriJisseki13" & kessanHyoji0101))

                                zandakaDataRow.NTegata = NullReplace.NDec(shikinguriDataRow082("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow082("ShikinGuriJisseki13" & kessanHyoji0101))
                            End If

                        Case 12
                            ' Row 12 reads 091 and 092 directly, and sums the 12 and 13 columns of
                            ' each for month 13.
                            zandakaDataRow.KomokuNumber = 12
                            If shoriTsukisu(NRetsuKbn) <> 13 Then
                                zandakaDataRow.NGenYokin = NullReplace.NDec(shikinguriDataRow091("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101))
                                zandakaDataRow.NTegata = NullReplace.NDec(shikinguriDataRow092("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101))
                            Else
                                zandakaDataRow.NGenYokin = NullReplace.NDec(shikinguriDataRow091("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow091("ShikinGuriJisseki13" & kessanHyoji0101))
                                zandakaDataRow.NTegata = NullReplace.NDec(shikinguriDataRow092("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow092("ShikinGuriJisseki13" & kessanHyoji0101))

                            End If

                        Case 13
                            zandakaDataRow.KomokuNumber = 13
                            If shoriTsukisu(NRetsuKbn) <> 13 Then
                                ' Row 13 gathers three ledger rows, 101, 111 and 121, into one
                                ' line, and NTegata does the same with 102, 112 and 122.
                                zandakaDataRow.NGenYokin = NullReplace.NDec(shikinguriDataRow101("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow111("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow121("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101))

                                zandakaDataRow.NTegata = NullReplace.NDec(shikinguriDataRow102("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow112("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow122("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101))
                            Else
                                ' For month 13, each of the three ledger rows contributes both its
                                ' 12 and its 13 column, so each amount has six terms.
                                zandakaDataRow.NGenYokin = NullReplace.NDec(shikinguriDataRow101("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow101("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow111("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow111("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow121("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow121("ShikinGuriJisseki13" & kessanHyoji0101))

                                zandakaDataRow.NTegata = NullReplace.NDec(shikinguriDataRow102("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow102("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow112("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow112("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow122("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow122("ShikinGuriJisseki13" & kessanHyoji0101))
                            End If

                        Case 14
                            zandakaDataRow.KomokuNumber = 14
                            If shoriTsukisu(NRetsuKbn) <> 13 Then
                                ' Row 14 nets 131 against 161. Example: 900,000 less 150,000 gives
                                ' 750,000.
                                zandakaDataRow.NGenYokin = NullReplace.NDec(shikinguriDataRow131("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                                - NullReplace.NDec(shikinguriDataRow161("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101))

                                ' The second amount nets 132 against 162 in the same way as the
                                ' first.
                                zandakaDataRow.NTegata = NullReplace.NDec(shikinguriDataRow132("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                                        - NullReplace.NDec(shikinguriDataRow162("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101))
                            Else
                                ' Month 13 sums each side before netting. Example: 131 of 500,000
                                ' and 400,000, less 161 of 100,000 and 50,000, gives 750,000.
                                zandakaDataRow.NGenYokin = NullReplace.NDec(shikinguriDataRow131("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow131("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                        - (NullReplace.NDec(shikinguriDataRow161("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                           + NullReplace.NDec(shikinguriDataRow161("ShikinGuriJisseki13" & kessanHyoji0101)))

                                zandakaDataRow.NTegata = NullReplace.NDec(shikinguriDataRow132("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow132("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                        - (NullReplace.NDec(shikinguriDataRow162("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow162("ShikinGuriJisseki13" & kessanHyoji0101)))
                            End If

                        Case 15
                            zandakaDataRow.KomokuNumber = 15
                            If shoriTsukisu(NRetsuKbn) <> 13 Then
                                ' Row 15 nets 141 against 171 in the same way as row 14.
                                zandakaDataRow.NGenYokin = NullReplace.NDec(shikinguriDataRow141("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                                        - NullReplace.NDec(shikinguriDataRow171("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101))

                                ' The second amount nets 142 against 172.
                                zandakaDataRow.NTegata = NullReplace.NDec(shikinguriDataRow142("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                                        - NullReplace.NDec(shikinguriDataRow172("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101))
                            Else
                                zandakaDataRow.NGenYokin = NullReplace.NDec(shikinguriDataRow141("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow141("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                        - (NullReplace.NDec(shikinguriDataRow171("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow171("ShikinGuriJisseki13" & kessanHyoji0101)))

                                zandakaDataRow.NTegata = NullReplace.NDec(shikinguriDataRow142("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow142("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                        - (NullReplace.NDec(shikinguriDataRow172("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow172("ShikinGuriJisseki13" & kessanHyoji0101)))
                            End If

                        Case 16
                            zandakaDataRow.KomokuNumber = 16
                            If shoriTsukisu(NRetsuKbn) <> 13 Then
                                ' Row 16 adds 161 and 171, the same amounts subtracted in rows 14
                                ' and 15, plus 181.
                                zandakaDataRow.NGenYokin = NullReplace.NDec(shikinguriDataRow161("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow171("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow181("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101))

                                ' The second amount adds 162, 172 and 182, mirroring the first.
                                zandakaDataRow.NTegata = NullReplace.NDec(shikinguriDataRow162("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow172("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow182("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101))
                            Else
                                zandakaDataRow.NGenYokin = NullReplace.NDec(shikinguriDataRow161("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow161("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow171("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow171("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow181("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow181("ShikinGuriJisseki13" & kessanHyoji0101))

                                zandakaDataRow.NTegata = NullReplace.NDec(shikinguriDataRow162("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow162("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow172("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow172("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow182("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow182("ShikinGuriJisseki13" & kessanHyoji0101))
                            End If

                        Case 17
                            ' The first amount subtracts 15 items from 191: 061 to 141 in steps of
                            ' ten, then 181, then 201 to 241. The second subtracts 17 items from
                            ' 192: 031, 062 to 142 in steps of ten, 182, 202 to 242, and 362.
                            zandakaDataRow.KomokuNumber = 17
                            If shoriTsukisu(NRetsuKbn) <> 13 Then
                                ' Row 17 is the 191 total less the items it lists. Example: 191 of
                                ' 4,000,000 less items of 3,600,000 leaves 400,000.
                                zandakaDataRow.NGenYokin = NullReplace.NDec(shikinguriDataRow191("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                                        - (NullReplace.NDec(shikinguriDataRow061("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow071("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow081("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow091("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow101("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow111("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow121("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow131("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow141("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow181("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow201("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow211("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow221("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow231("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow241("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)))

                                zandakaDataRow.NTegata = NullReplace.NDec(shikinguriDataRow192("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                                        - (NullReplace.NDec(shikinguriDataRow031("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow062("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow072("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow082("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow092("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow102("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow112("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow122("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow132("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow142("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow182("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow202("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow212("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow222("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow232("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow242("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow362("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)))
                            Else
                                ' The month-13 form subtracts the same 15 items, each summed over
                                ' columns 12 and 13.
                                zandakaDataRow.NGenYokin = NullReplace.NDec(shikinguriDataRow191("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow191("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                        - (NullReplace.NDec(shikinguriDataRow061("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow061("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow071("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow071("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow081("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow081("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow091("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow091("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow101("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow101("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow111("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow111("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow121("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow121("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow131("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow131("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow141("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow141("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow181("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow181("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow201("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow201("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow211("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow211("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow221("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow221("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow231("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow231("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow241("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow241("ShikinGuriJisseki13" & kessanHyoji0101)))

                                ' The month-13 second amount uses the same 17-item list as the
                                ' ordinary month, each item summed over both columns.
                                zandakaDataRow.NTegata = NullReplace.NDec(shikinguriDataRow192("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow192("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                        - (NullReplace.NDec(shikinguriDataRow031("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow031("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow062("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow062("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow072("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow072("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow082("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow082("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow092("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow092("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow102("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow102("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow112("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow112("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow122("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow122("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow132("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow132("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow142("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow142("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow182("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow182("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow202("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow202("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow212("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow212("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow222("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow222("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow232("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow232("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow242("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow242("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow362("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow362("ShikinGuriJisseki13" & kessanHyoji0101)))
                            End If

                        Case 18
                            '資金の流出額
                            zandakaDataRow.KomokuNumber = 18
                            ' Row 18 takes both amounts from the outflow helpers, into GenYokin
                            ' and Tegata. Row 19 calls the same two helpers again to build its
                            ' denominator.
                            zandakaDataRow.GenYokin = GetShishutsuGokeiGenYokin(NRetsuKbn, kessanHyoji0101)
                            zandakaDataRow.Tegata = GetShishutsuGokeiTegata(NRetsuKbn, kessanHyoji0101)
                        Case 19
                            zandakaDataRow.KomokuNumber = 19
                            If shoriTsukisu(NRetsuKbn) <> 13 Then
                                ' The denominator is total outflow, Tegata plus GenYokin, taken
                                ' from the same helpers that row 18 uses. Example: 800,000 +
                                ' 200,000 = 1,000,000, and a Tegata total of 200,000 then shows as
                                ' 20.00.
                                wariaiKei = GetShishutsuGokeiTegata(NRetsuKbn, kessanHyoji0101) + GetShishutsuGokeiGenYokin(NRetsuKbn, kessanHyoji0101)

                                ' As in row 8, a zero total leaves both shares unset instead of
                                ' dividing by it.
                                If wariaiKei <> 0 Then
                                    ' The GenYokin share takes 191 plus 252 less the five items
                                    ' 201 to 241, over total outflow. Example: 900,000 less items
                                    ' of 100,000 over 1,000,000 gives 80.00.
                                    zandakaDataRow.NGenYokin = Math.RoundDown((NullReplace.NDec(shikinguriDataRow191("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                                              + NullReplace.NDec(shikinguriDataRow252("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                                              - (NullReplace.NDec(shikinguriDataRow201("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                                                 + NullReplace.NDec(shikinguriDataRow211("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                                                 + NullReplace.NDec(shikinguriDataRow221("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                                                 + NullReplace.NDec(shikinguriDataRow231("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                                                 + NullReplace.NDec(shikinguriDataRow241("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)))) _
                                                              / wariaiKei * 100, 2)
                                    ' GetShishutsuGokeiTegata is called again here. The result
                                    ' matches the denominator above only if the helper returns the
                                    ' same value for the same arguments.
                                    zandakaDataRow.NTegata = Math.RoundDown(GetShishutsuGokeiTegata(NRetsuKbn, kessanHyoji0101) / wariaiKei * 100, 2)
                                End If
                            Else
                                ' The month-13 denominator comes from the same helpers with the
                                ' same arguments, so any summing of months 12 and 13 happens
                                ' inside them.
                                wariaiKei = GetShishutsuGokeiTegata(NRetsuKbn, kessanHyoji0101) + GetShishutsuGokeiGenYokin(NRetsuKbn, kessanHyoji0101)

                                If wariaiKei <> 0 Then
                                    ' Month 13 uses the same items as the ordinary month, 191 plus
                                    ' 252 less 201 to 241, with each term summed over columns 12
                                    ' and 13.
                                    zandakaDataRow.NGenYokin = Math.RoundDown((NullReplace.NDec(shikinguriDataRow191("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                              + NullReplace.NDec(shikinguriDataRow191("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                              + (NullReplace.NDec(shikinguriDataRow252("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                              + NullReplace.NDec(shikinguriDataRow252("ShikinGuriJisseki13" & kessanHyoji0101))) _
                                                              - (NullReplace.NDec(shikinguriDataRow201("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                              + NullReplace.NDec(shikinguriDataRow201("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                              + NullReplace.NDec(shikinguriDataRow211("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                              + NullReplace.NDec(shikinguriDataRow211("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                              + NullReplace.NDec(shikinguriDataRow221("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                              + NullReplace.NDec(shikinguriDataRow221("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                              + NullReplace.NDec(shikinguriDataRow231("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                              + NullReplace.NDec(shikinguriDataRow231("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                              + NullReplace.NDec(shikinguriDataRow241("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                              + NullReplace.NDec(shikinguriDataRow241("ShikinGuriJisseki13" & kessanHyoji0101)))) _
                                                              / wariaiKei * 100, 2)
                                    ' The second share calls the Tegata helper again instead of
                                    ' reusing the value already added into wariaiKei.
                                    zandakaDataRow.NTegata = Math.RoundDown(GetShishutsuGokeiTegata(NRetsuKbn, kessanHyoji0101) / wariaiKei * 100, 2)
                                End If
                            End If

                        Case 20
                            zandakaDataRow.KomokuNumber = 20
                            '資金の流入額と流出額の差額
                            zandakaDataRow.GenYokin = GetShunyuShishutsuKeisanGenYokin(NRetsuKbn, zenNendoMatsuData, zandakaData, kessanHyoji0101, kousinKei)
                            ' GetShunyuShishutsuKeisanTegata takes no arguments, so its result
                            ' does not depend on the column through any parameter.
                            zandakaDataRow.NTegata = GetShunyuShishutsuKeisanTegata()

                        Case 21
                            zandakaDataRow.KomokuNumber = 21
                            If shoriTsukisu(NRetsuKbn) <> 13 Then
                                zandakaDataRow.NGenYokin = NullReplace.NDec(shikinguriDataRow201("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101))
                                ' For row 21, Tegata adds 272 to 202, while GenYokin reads 201
                                ' alone.
                                zandakaDataRow.NTegata = NullReplace.NDec(shikinguriDataRow202("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow272("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101))
                            Else
                                ' For month 13, the first amount is 201 over columns 12 and 13.
                                ' The second is 202 and 272 over both columns, four terms in all.
                                zandakaDataRow.NGenYokin = NullReplace.NDec(shikinguriDataRow201("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow201("ShikinGuriJisseki13" & kessanHyoji0101))
                                zandakaDataRow.NTegata = NullReplace.NDec(shikinguriDataRow202("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow202("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow272("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow272("ShikinGuriJisseki13" & kessanHyoji0101))
                            End If

                        Case 22
                            ' Row 22 reads 211 and 212 directly.
                            zandakaDataRow.KomokuNumber = 22
                            If shoriTsukisu(NRetsuKbn) <> 13 Then
                                zandakaDataRow.NGenYokin = NullReplace.NDec(shikinguriDataRow211("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101))
                                zandakaDataRow.NTegata = NullReplace.NDec(shikinguriDataRow212("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101))
                            Else
                                zandakaDataRow.NGenYokin = NullReplace.NDec(shikinguriDataRow211("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow211("ShikinGuriJisseki13" & kessanHyoji0101))
                                zandakaDataRow.NTegata = NullReplace.NDec(shikinguriDataRow212("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow212("ShikinGuriJisseki13" & kessanHyoji0101))
                            End If

                        Case 23
                            ' Row 23 combines two ledger rows for each amount: 221 with 231, and
                            ' 222 with 232. Example: 221 of 70,000 and 231 of 30,000 give 100,000.
                            zandakaDataRow.KomokuNumber = 23
                            If shoriTsukisu(NRetsuKbn) <> 13 Then
                                zandakaDataRow.NGenYokin = NullReplace.NDec(shikinguriDataRow221("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow231("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101))
                                zandakaDataRow.NTegata = NullReplace.NDec(shikinguriDataRow222("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow232("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101))
                            Else
                                zandakaDataRow.NGenYokin = NullReplace.NDec(shikinguriDataRow221("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow221("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow231("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow231("ShikinGuriJisseki13" & kessanHyoji0101))

                                zandakaDataRow.NTegata = NullReplace.NDec(shikinguriDataRow222("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow222("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow232("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow232("ShikinGuriJisseki13" & kessanHyoji0101))
                            End If

                        Case 24
                            zandakaDataRow.KomokuNumber = 24
                            If shoriTsukisu(NRetsuKbn) <> 13 Then
                                ' Row 24's first amount reads 241 alone, and month 13 sums its 12
                                ' and 13 columns.
                                zandakaDataRow.NGenYokin = NullReplace.NDec(shikinguriDataRow241("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101))
                                ' For row 24, Tegata adds 302 to 242, while GenYokin reads 241
                                ' alone.
                                zandakaDataRow.NTegata = NullReplace.NDec(shikinguriDataRow242("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow302("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101))
                            Else
                                zandakaDataRow.NGenYokin = NullReplace.NDec(shikinguriDataRow241("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow241("ShikinGuriJisseki13" & kessanHyoji0101))
                                zandakaDataRow.NTegata = NullReplace.NDec(shikinguriDataRow242("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow242("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow302("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow302("ShikinGuriJisseki13" & kessanHyoji0101))
                            End If

                        Case 25
                            zandakaDataRow.KomokuNumber = 25
                            ' Rows 25 and 26 both call GetKakuchoShishutsuGokeiGenYokin with the
                            ' same arguments. Row 26 subtracts what this row shows.
                            zandakaDataRow.GenYokin = GetKakuchoShishutsuGokeiGenYokin(NRetsuKbn, kessanHyoji0101)
                            ' The Tegata helper result goes into Tegata for this row. Row 26 uses
                            ' only the GenYokin helper.
                            zandakaDataRow.Tegata = GetKakuchoShishutsuGokeiTegata(NRetsuKbn, kessanHyoji0101)

                        Case 26
                            '繰り越し額
                            zandakaDataRow.KomokuNumber = 26
                            ' Row 26 recomputes row 20's figure by calling the helper again
                            ' instead of reading row 20, then subtracts the row 25 figure.
                            ' Example: 6,000,000 less 1,000,000 gives 5,000,000. Both helpers must
                            ' give the same result on every call for rows 20, 25 and 26 to agree.
                            zandakaDataRow.GenYokin = GetShunyuShishutsuKeisanGenYokin(NRetsuKbn, zenNendoMatsuData, zandakaData, kessanHyoji0101, kousinKei) - GetKakuchoShishutsuGokeiGenYokin(NRetsuKbn, kessanHyoji0101)
                            ' Row 26 carries no second amount, so NTegata is fixed at 0.
                            zandakaDataRow.NTegata = 0

                            ' kousin0611 keeps row 26's GenYokin in yen, and row 33 of this same
                            ' column adds it to kousin0612.
                            kousin0611 = zandakaDataRow.GenYokin

                        Case 27
                            zandakaDataRow.KomokuNumber = 27
                            If shoriTsukisu(NRetsuKbn) <> 13 Then
                                ' Rows 27 to 31 each show one of the five items that row 32 adds
                                ' up. NTegata is always 0 for them.
                                zandakaDataRow.NGenYokin = NullReplace.NDec(shikinguriDataRow251("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101))
                                zandakaDataRow.NTegata = 0
                            Else
                                zandakaDataRow.NGenYokin = NullReplace.NDec(shikinguriDataRow251("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow251("ShikinGuriJisseki13" & kessanHyoji0101))
                                zandakaDataRow.NTegata = 0
                            End If

                        Case 28
                            zandakaDataRow.KomokuNumber = 28
                            If shoriTsukisu(NRetsuKbn) <> 13 Then
                                ' Row 28 shows item 261, the second of the five amounts that row
                                ' 32 adds up.
                                zandakaDataRow.NGenYokin = NullReplace.NDec(shikinguriDataRow261("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101))
                                zandakaDataRow.NTegata = 0
                            Else
                                zandakaDataRow.NGenYokin = NullReplace.NDec(shikinguriDataRow261("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow261("ShikinGuriJisseki13" & kessanHyoji0101))
                                zandakaDataRow.NTegata = 0
                            End If

                        Case 29
                            zandakaDataRow.KomokuNumber = 29
                            If shoriTsukisu(NRetsuKbn) <> 13 Then
                                ' Row 29 shows item 271.
                                zandakaDataRow.NGenYokin = NullReplace.NDec(shikinguriDataRow271("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101))
                                zandakaDataRow.NTegata = 0
                            Else
                                zandakaDataRow.NGenYokin = NullReplace.NDec(shikinguriDataRow271("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow271("ShikinGuriJisseki13" & kessanHyoji0101))
                                zandakaDataRow.NTegata = 0
                            End If

                        Case 30
                            zandakaDataRow.KomokuNumber = 30
                            If shoriTsukisu(NRetsuKbn) <> 13 Then
                                ' Row 30 reads 291 and row 31 reads 281, so rows 27 to 31 do not
                                ' follow the ledger numbers in strict order. Row 32's sum does not
                                ' depend on that order.
                                zandakaDataRow.NGenYokin = NullReplace.NDec(shikinguriDataRow291("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101))
                                zandakaDataRow.NTegata = 0
                            Else
                                zandakaDataRow.NGenYokin = NullReplace.NDec(shikinguriDataRow291("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow291("ShikinGuriJisseki13" & kessanHyoji0101))
                                zandakaDataRow.NTegata = 0
                            End If

                        Case 31
                            zandakaDataRow.KomokuNumber = 31
                            If shoriTsukisu(NRetsuKbn) <> 13 Then
                                zandakaDataRow.NGenYokin = NullReplace.NDec(shikinguriDataRow281("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101))
                                zandakaDataRow.NTegata = 0
                            Else
                                zandakaDataRow.NGenYokin = NullReplace.NDec(shikinguriDataRow281("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow281("ShikinGuriJisseki13" & kessanHyoji0101))
                                zandakaDataRow.NTegata = 0
                            End If

                        Case 32
                            zandakaDataRow.KomokuNumber = 32
                            If shoriTsukisu(NRetsuKbn) <> 13 Then
                                ' Row 32 is the sum of the five items 251 to 291 shown in rows 27
                                ' to 31. Example: 200,000 + 300,000 + 100,000 + 400,000 + 200,000
                                ' = 1,200,000.
                                zandakaDataRow.NGenYokin = NullReplace.NDec(shikinguriDataRow251("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                           + NullReplace.NDec(shikinguriDataRow261("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                           + NullReplace.NDec(shikinguriDataRow271("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                           + NullReplace.NDec(shikinguriDataRow281("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101)) _
                                           + NullReplace.NDec(shikinguriDataRow291("ShikinGuriJisseki" & shoriTsukisu(NRetsuKbn) & kessanHyoji0101))

                                zandakaDataRow.NTegata = 0
                            Else
                                ' For month 13 the sum has ten terms: each of the five items over
                                ' columns 12 and 13.
                                zandakaDataRow.NGenYokin = NullReplace.NDec(shikinguriDataRow251("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow251("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow261("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow261("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow271("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow271("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow281("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow281("ShikinGuriJisseki13" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow291("ShikinGuriJisseki12" & kessanHyoji0101)) _
                                                        + NullReplace.NDec(shikinguriDataRow291("ShikinGuriJisseki13" & kessanHyoji0101))

                                zandakaDataRow.NTegata = 0
                            End If

                            ' This is read inside the Select, before the thousand-yen step further
                            ' down overwrites NGenYokin, so kousin0612 holds row 32 in yen, not
                            ' thousands.
                            kousin0612 = NullReplace.NDec(zandakaDataRow.NGenYokin)

                        Case 33
                            '次期への繰り越し額
                            zandakaDataRow.KomokuNumber = 33
                            ' The carry to the next period is row 26 plus row 32. Example:
                            ' 5,000,000 + 1,200,000 = 6,200,000. Rows 26 and 32 must already have
                            ' run in this column, which the ascending row order guarantees.
                            zandakaDataRow.NGenYokin = kousin0611 + kousin0612
                            ' Row 33 has no second amount, so NTegata is 0.
                            zandakaDataRow.NTegata = 0

                            ' kousinKei is also taken before the thousand-yen step, so rows 1 and
                            ' 20 of the next column receive a carry-in in yen.
                            kousinKei = NullReplace.NDec(zandakaDataRow.NGenYokin)

                    End Select

                    '----合計行の出力月/前月分/翌月
                    If NRetsuKbn <= 6 OrElse NRetsuKbn = 11 Then

                        ' NRetsuKbn only runs from 0 to 2, so the test above passes for every
                        ' column and every built row goes through this block.
                        If isOutputDataFlg = False Then
                            ' isOutputDataFlg is a class field. It becomes True once row 26 or row
                            ' 33 has a nonzero GenYokin or Tegata, and it is never cleared in this
                            ' method. One such row in any column keeps it True for the rest of the
                            ' run.
                            If zandakaDataRow.KomokuNumber = 26 OrElse zandakaDataRow.KomokuNumber = 33 Then
                                ' GenYokin and Tegata, the raw fields, are compared with 0 here,
                                ' not the NGenYokin and NTegata values that the cases set.
                                If 0 <> zandakaDataRow.GenYokin OrElse 0 <> zandakaDataRow.Tegata Then
                                    ' Once the flag is True, the outer test skips this block for
                                    ' every later row and column.
                                    isOutputDataFlg = True
                                End If
                            End If
                        End If

                        ' total0611 adds the raw GenYokin and Tegata of every row added here. The
                        ' check after the row loop reads it to decide whether to add the dated
                        ' rows with null amounts.
                        total0611 = total0611 + zandakaDataRow.GenYokin + zandakaDataRow.Tegata

                        ' Rows 8 and 19 hold percentages and skip this step. Every other row has
                        ' NGenYokin and NTegata replaced by GenYokin and Tegata divided by 1000
                        ' and cut to whole thousands of yen. Example: 1,234,567 yen gives 1,234.
                        If zandakaDataRow.KomokuNumber <> 8 AndAlso zandakaDataRow.KomokuNumber <> 19 Then
                            ' Rounding down to 0 places drops the fraction. Example: 1,999 yen
                            ' gives 1 and 999 yen gives 0.
                            zandakaDataRow.NGenYokin = Math.RoundDown(NullReplace.NDec(zandakaDataRow.GenYokin) / 1000, 0)
                            zandakaDataRow.NTegata = Math.RoundDown(NullReplace.NDec(zandakaDataRow.Tegata) / 1000, 0)

                        End If
                        ' The row goes into the dataset that was passed in, so rows from all three
                        ' columns collect in one table.
                        shikinguriJikokinyu2MeisaiDs.C_ZaiShikinguriJikokinyu2Meisai.AddC_ZaiShikinguriJikokinyu2MeisaiRow(zandakaDataRow)

                    End If
                Next

            Else
                ' An invalid column still gets all 33 rows, so every column covers the same row
                ' numbers. Year, month and amounts are null here.
                For KomokuNumber As Integer = 1 To 33
                    ' Invalid columns take new rows from the same table and add them at once, with
                    ' no ledger reads. Nothing that shikinguriDataCreate prepared is read for
                    ' these rows.
                    zandakaDataRow = shikinguriJikokinyu2MeisaiDs.C_ZaiShikinguriJikokinyu2Meisai.NewC_ZaiShikinguriJikokinyu2MeisaiRow
                    ' The row number goes into NKomokuNumber here and in the filler loop below,
                    ' while the valid-column loop sets KomokuNumber.
                    zandakaDataRow.NKomokuNumber = KomokuNumber
                    zandakaDataRow.Era = String.Empty          '元号　文字項目なのでヌルでNG
                    zandakaDataRow.SetNenNull()              '年度
                    zandakaDataRow.SetTsukiNull()              '月
                    zandakaDataRow.NRetsuKbn = NRetsuKbn + 1     '列区分
                    zandakaDataRow.SetGenYokinNull()
                    zandakaDataRow.SetTegataNull()
                    ' These rows bypass the thousand-yen step and the total0611 sum, so total0611
                    ' stays at whatever the previous column left.
                    shikinguriJikokinyu2MeisaiDs.C_ZaiShikinguriJikokinyu2Meisai.AddC_ZaiShikinguriJikokinyu2MeisaiRow(zandakaDataRow)

                Next

            End If

            '3列目の翌月に当たる最終列に確定した金額を埋め込む出力ふらg判定(前月１月分)
            If shikinguriJikokinyu2MeisaiDs Is Nothing OrElse total0611 = 0 Then

                ' This runs for every column whose running total0611 is 0, whether the column was
                ' valid or not. It adds 33 more rows with the same NRetsuKbn that carry the
                ' period-end era, year and month but null amounts.
                For KomokuNumber As Integer = 1 To 33
                    ' Example: if column 0 is invalid, total0611 is still 0. Column number 1 then
                    ' gets the 33 null rows above and 33 more here, 66 rows in all.
                    zandakaDataRow = shikinguriJikokinyu2MeisaiDs.C_ZaiShikinguriJikokinyu2Meisai.NewC_ZaiShikinguriJikokinyu2MeisaiRow
                    zandakaDataRow.NKomokuNumber = KomokuNumber
                    ' Unlike the invalid-column rows, these carry the column's real era, year and
                    ' month from wareki1month.
                    zandakaDataRow.Era = wareki1month.Era
                    zandakaDataRow.Nen = wareki1month.Year
                    zandakaDataRow.Tsuki = wareki1month.Month

                    '列区分
                    zandakaDataRow.NRetsuKbn = NRetsuKbn + 1

                    ' Both amounts are set to null, so these rows carry only their date, row
                    ' number and column number.
                    zandakaDataRow.SetGenYokinNull()
                    zandakaDataRow.SetTegataNull()
                    ' These rows are appended after the column's other rows in the same table, so
                    ' a column can hold two rows with the same number.
                    shikinguriJikokinyu2MeisaiDs.C_ZaiShikinguriJikokinyu2Meisai.AddC_ZaiShikinguriJikokinyu2MeisaiRow(zandakaDataRow)

                Next
            End If
        Next
        ' Returns the same dataset object that came in, now holding the rows added by this method.
        Return shikinguriJikokinyu2MeisaiDs
    End Function


End Class
