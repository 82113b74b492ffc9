' Builds the 29 rows of the monthly actual cash-flow breakdown and writes each row's total into
' ShikinKingaku5. Each row total is one of three things: a sum over months 1 to tsukisu of
' per-code amounts fetched through ShikinguriinfoData into the shared shikinGuriDataRow field, a
' value from the first row of tokiRangeSknGenkinAndRyudoseiYokinDataRow, or a combination of
' earlier rows. Column names are built from a month number plus a suffix chosen by
' outputStyleDataRow.KbKeieiShirabeKessanShiwakeKbn. Rows 7 and 16 are accumulated before the row
' loop because rows 6, 15 and 17 need them, and every other derived row uses only lower-numbered
' rows. Finally, the class field isOutputFlag becomes True if any row total is non-zero.
Option Strict On
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Common
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Data

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Imports Jalnorex.Ixvorio.Zai.Fw.Data

Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess

Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic

Imports Jalnorex.Ixvorio.Zai.Ms.BusinessLogic
Imports System.Data.Common


Imports Jalnorex.Ixvorio.Zai.Kb.DataAccess
Imports Jalnorex.Ixvorio.Zai.Kb.Data


Partial Public Class ZaiKbIgyoKeieiNaiyoShirabeOutputCreateLogic
    Inherits BusinessLogicBase


    '************************************************
    ' 処理概要：事業活動収支の内訳データ_月別の作成
    ' 関数名　： SetJissekiIgyoShikinguriJissekiMeisaiData
    ' 引数　　： userContext、tsukisu、igyoShikinguriJissekiMeisaiData
    ' 戻り値　：igyoShikinguriJissekiMeisaiData
    ' 処理説明： なし
    '************************************************
    Private Function SetJissekiIgyoShikinguriJissekiMeisaiData( _
        ByVal userContext As UserContextData, _
        ByVal tsukisu As Integer, _
        ByVal igyoShikinguriJissekiMeisaiData As Zai.Fw2.Data.CZaiIgyoShikinguriJissekiMeisaiData _
        ) As Zai.Fw2.Data.CZaiIgyoShikinguriJissekiMeisaiData

        ' One slot per output row: index n holds the total for row n, which goes to list position
        ' n - 1. Index 0 is never written or read. All slots start at zero, which the += and -=
        ' accumulations below rely on.
        Dim kingakuTotal(29) As Decimal

        ' Suffix appended to every month-based column name. With the flag False, month 3 reads
        ' column ShikinGuriJisseki3KessanNashi; with it True, month 3 reads ShikinGuriJisseki3. If
        ' neither branch matches, outputKbn stays Nothing, which the & operator concatenates as an
        ' empty string.
        Dim outputKbn As String = Nothing
        'カラム名末文字設定
        If (outputStyleDataRow.KbKeieiShirabeKessanShiwakeKbn = False) Then
            outputKbn = "KessanNashi"
        ElseIf (outputStyleDataRow.KbKeieiShirabeKessanShiwakeKbn = True) Then
            outputKbn = ""
        End If

        ' Shared loop counter: month number in the two pre-loops, row number in the row loop, and
        ' row index again in the final flag loop.
        Dim i As Integer

        '実施＋成就積み上げ（５）
        '［小計］業務活動による資金収支１０　の場合"
        For i = 1 To tsukisu
            ' Each ShikinguriinfoData call stores its result back into the shared
            ' shikinGuriDataRow field. That row is read once, for column ShikinGuriJisseki plus
            ' month plus suffix, before the next call replaces it.
            shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "051", shikinGuriDataRow)
            kingakuTotal(7) += NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & i.ToString() & outputKbn))
            shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "251", shikinGuriDataRow)
            kingakuTotal(7) -= NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & i.ToString() & outputKbn))
            shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "261", shikinGuriDataRow)
            kingakuTotal(7) -= NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & i.ToString() & outputKbn))
            shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "271", shikinGuriDataRow)
            kingakuTotal(7) -= NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & i.ToString() & outputKbn))
            shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "281", shikinGuriDataRow)
            kingakuTotal(7) -= NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & i.ToString() & outputKbn))
            shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "291", shikinGuriDataRow)
            kingakuTotal(7) -= NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & i.ToString() & outputKbn))
        Next i
        '［小計］施設整備等による資金収支の後半合計(金額)
        For i = 1 To tsukisu
            shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "191", shikinGuriDataRow)
            kingakuTotal(16) += NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & i.ToString() & outputKbn))
            shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "211", shikinGuriDataRow)
            kingakuTotal(16) -= NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & i.ToString() & outputKbn))
            shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "221", shikinGuriDataRow)
            kingakuTotal(16) -= NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & i.ToString() & outputKbn))
            shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "231", shikinGuriDataRow)
            kingakuTotal(16) -= NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & i.ToString() & outputKbn))
            shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "241", shikinGuriDataRow)
            kingakuTotal(16) -= NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & i.ToString() & outputKbn))
        Next i
        ' Rows are filled in ascending order, which is required because rows 6, 15, 17, 21, 22 and
        ' 28 combine lower-numbered totals. Row n writes KomokuNumber n at position n - 1, so the
        ' list must already hold at least 29 entries or the indexing fails.
        For i = 1 To 29

            igyoShikinguriJissekiMeisaiData.C_ZaiIgyoShikinguriJissekiMeisai(i - 1).KomokuNumber = i
            Select Case i
                Case 1
                    ' Row 1 is not summed over months: it is the KishuZandaka value of the first
                    ' row of tokiRangeSknGenkinAndRyudoseiYokinDataRow, so that table needs at
                    ' least one row.
                    kingakuTotal(i) = NullReplace.NDec(tokiRangeSknGenkinAndRyudoseiYokinDataRow(0).KishuZandaka)
                    igyoShikinguriJissekiMeisaiData.C_ZaiIgyoShikinguriJissekiMeisai(i - 1).ShikinKingaku5 = kingakuTotal(i)
                Case 2
                    ' Rows of this shape sum one code's column over months 1 to tsukisu. When
                    ' tsukisu is 0 or less, the inner loop does not run and the row stays 0.
                    For j As Integer = 1 To tsukisu
                        shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "011", shikinGuriDataRow)
                        kingakuTotal(i) += NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & j.ToString() & outputKbn))
                    Next j
                    igyoShikinguriJissekiMeisaiData.C_ZaiIgyoShikinguriJissekiMeisai(i - 1).ShikinKingaku5 = kingakuTotal(i)
                Case 3
                    ' Row 3 adds two codes, 021 and 311, for each month.
                    For j As Integer = 1 To tsukisu
                        shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "021", shikinGuriDataRow)
                        kingakuTotal(i) += NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & j.ToString() & outputKbn))
                        shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "311", shikinGuriDataRow)
                        kingakuTotal(i) += NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & j.ToString() & outputKbn))
                    Next j
                    igyoShikinguriJissekiMeisaiData.C_ZaiIgyoShikinguriJissekiMeisai(i - 1).ShikinKingaku5 = kingakuTotal(i)
                Case 4
                    For j As Integer = 1 To tsukisu
                        shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "041", shikinGuriDataRow )
                        kingakuTotal(i) += NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & j.ToString() & outputKbn))
                    Next j
                    igyoShikinguriJissekiMeisaiData.C_ZaiIgyoShikinguriJissekiMeisai(i - 1).ShikinKingaku5 = kingakuTotal(i)
                Case 5
                    For j As Integer = 1 To tsukisu
                        shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "301", shikinGuriDataRow)
                        kingakuTotal(i) += NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & j.ToString() & outputKbn))
                    Next j
                    igyoShikinguriJissekiMeisaiData.C_ZaiIgyoShikinguriJissekiMeisai(i - 1).ShikinKingaku5 = kingakuTotal(i)
                Case 6
                    ' Row 6 is the remainder that makes rows 2 to 6 add up to row 7. Example: row
                    ' 7 = 1,000 and rows 2 to 5 = 400, 300, 200 and 50, so row 6 = 50.
                    kingakuTotal(i) = kingakuTotal(7) - kingakuTotal(2) - kingakuTotal(3) - kingakuTotal(4) - kingakuTotal(5)
                    igyoShikinguriJissekiMeisaiData.C_ZaiIgyoShikinguriJissekiMeisai(i - 1).ShikinKingaku5 = kingakuTotal(i)
                Case 7
                    ' Row 7 was fully accumulated in the first pre-loop, so here it is only copied
                    ' to the output.
                    igyoShikinguriJissekiMeisaiData.C_ZaiIgyoShikinguriJissekiMeisai(i - 1).ShikinKingaku5 = kingakuTotal(i)

                Case 8
                    For j As Integer = 1 To tsukisu
                        shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "061", shikinGuriDataRow)
                        kingakuTotal(i) += NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & j.ToString() & outputKbn))
                    Next j
                    igyoShikinguriJissekiMeisaiData.C_ZaiIgyoShikinguriJissekiMeisai(i - 1).ShikinKingaku5 = kingakuTotal(i)
                Case 9
                    For j As Integer = 1 To tsukisu
                        shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "071", shikinGuriDataRow)
                        kingakuTotal(i) += NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & j.ToString() & outputKbn))
                    Next j
                    igyoShikinguriJissekiMeisaiData.C_ZaiIgyoShikinguriJissekiMeisai(i - 1).ShikinKingaku5 = kingakuTotal(i)
                Case 10
                    For j As Integer = 1 To tsukisu
                        shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "081", shikinGuriDataRow )
                        kingakuTotal(i) += NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & j.ToString() & outputKbn))
                    Next j
                    igyoShikinguriJissekiMeisaiData.C_ZaiIgyoShikinguriJissekiMeisai(i - 1).ShikinKingaku5 = kingakuTotal(i)
                Case 11
                    For j As Integer = 1 To tsukisu
                        shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "091", shikinGuriDataRow)
                        kingakuTotal(i) += NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & j.ToString() & outputKbn))
                    Next j
                    igyoShikinguriJissekiMeisaiData.C_ZaiIgyoShikinguriJissekiMeisai(i - 1).ShikinKingaku5 = kingakuTotal(i)
                Case 12
                    For j As Integer = 1 To tsukisu
                        ' Row 12 adds three codes per month: 101, 111 and 121.
                        shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "101", shikinGuriDataRow)
                        kingakuTotal(i) += NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & j.ToString() & outputKbn))
                        shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "111", shikinGuriDataRow)
                        kingakuTotal(i) += NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & j.ToString() & outputKbn))
                        shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "121", shikinGuriDataRow)
                        kingakuTotal(i) += NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & j.ToString() & outputKbn))
                    Next j
                    igyoShikinguriJissekiMeisaiData.C_ZaiIgyoShikinguriJissekiMeisai(i - 1).ShikinKingaku5 = kingakuTotal(i)
                Case 13
                    ' Row 13 adds 131 and 141 and subtracts 161 and 171, while row 14 adds 161,
                    ' 171 and 181. Rows 13 and 14 together therefore net to 131 + 141 + 181.
                    For j As Integer = 1 To tsukisu
                        shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "131", shikinGuriDataRow)
                        kingakuTotal(i) += NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & j.ToString() & outputKbn))
                        shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "141", shikinGuriDataRow)
                        kingakuTotal(i) += NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & j.ToString() & outputKbn))
                        shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "161", shikinGuriDataRow)
                        kingakuTotal(i) -= NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & j.ToString() & outputKbn))
                        shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "171", shikinGuriDataRow)
                        kingakuTotal(i) -= NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & j.ToString() & outputKbn))
                    Next j
                    igyoShikinguriJissekiMeisaiData.C_ZaiIgyoShikinguriJissekiMeisai(i - 1).ShikinKingaku5 = kingakuTotal(i)
                Case 14
                    For j As Integer = 1 To tsukisu
                        shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "161", shikinGuriDataRow)
                        kingakuTotal(i) += NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & j.ToString() & outputKbn))
                        shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "171", shikinGuriDataRow)
                        kingakuTotal(i) += NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & j.ToString() & outputKbn))
                        shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "181", shikinGuriDataRow)
                        kingakuTotal(i) += NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & j.ToString() & outputKbn))
                    Next j
                    igyoShikinguriJissekiMeisaiData.C_ZaiIgyoShikinguriJissekiMeisai(i - 1).ShikinKingaku5 = kingakuTotal(i)
                Case 15
                    ' Row 15 is the remainder that makes rows 8 to 15 add up to row 16, using rows
                    ' 8 to 14 already filled by the ascending loop. Example: row 16 = 500 and rows
                    ' 8 to 14 total 420, giving row 15 = 80.
                    kingakuTotal(i) = kingakuTotal(16) - kingakuTotal(8) - kingakuTotal(9) - kingakuTotal(10) - kingakuTotal(11) - kingakuTotal(12) - kingakuTotal(13) - kingakuTotal(14)
                    igyoShikinguriJissekiMeisaiData.C_ZaiIgyoShikinguriJissekiMeisai(i - 1).ShikinKingaku5 = kingakuTotal(i)
                Case 16
                    ' Row 16 was fully accumulated in the second pre-loop and is only copied here.
                    igyoShikinguriJissekiMeisaiData.C_ZaiIgyoShikinguriJissekiMeisai(i - 1).ShikinKingaku5 = kingakuTotal(i)
                Case 17
                    ' Row 17 = row 1 + row 7 - row 16. Example: row 1 = 5,000, row 7 = 750 and row
                    ' 16 = 300 give 5,450.
                    kingakuTotal(i) = kingakuTotal(1) + kingakuTotal(7) - kingakuTotal(16)
                    igyoShikinguriJissekiMeisaiData.C_ZaiIgyoShikinguriJissekiMeisai(i - 1).ShikinKingaku5 = kingakuTotal(i)
                Case 18
                    For j As Integer = 1 To tsukisu
                        shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "211", shikinGuriDataRow)
                        kingakuTotal(i) += NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & j.ToString() & outputKbn))
                    Next j
                    igyoShikinguriJissekiMeisaiData.C_ZaiIgyoShikinguriJissekiMeisai(i - 1).ShikinKingaku5 = kingakuTotal(i)
                Case 19
                    For j As Integer = 1 To tsukisu
                        shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "221", shikinGuriDataRow)
                        ' Row 19 adds two codes per month, 221 and 231.
                        kingakuTotal(i) += NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & j.ToString() & outputKbn))
                        shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "231", shikinGuriDataRow)
                        kingakuTotal(i) += NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & j.ToString() & outputKbn))
                    Next j
                    igyoShikinguriJissekiMeisaiData.C_ZaiIgyoShikinguriJissekiMeisai(i - 1).ShikinKingaku5 = kingakuTotal(i)
                Case 20
                    For j As Integer = 1 To tsukisu
                        shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "241", shikinGuriDataRow)
                        kingakuTotal(i) += NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & j.ToString() & outputKbn))
                    Next j
                    igyoShikinguriJissekiMeisaiData.C_ZaiIgyoShikinguriJissekiMeisai(i - 1).ShikinKingaku5 = kingakuTotal(i)
                Case 21
                    ' Row 21 totals rows 18 to 20, which cover codes 211, 221, 231 and 241, the
                    ' same codes subtracted while building row 16.
                    kingakuTotal(i) = kingakuTotal(18) + kingakuTotal(19) + kingakuTotal(20)
                    igyoShikinguriJissekiMeisaiData.C_ZaiIgyoShikinguriJissekiMeisai(i - 1).ShikinKingaku5 = kingakuTotal(i)
                Case 22
                    ' Row 22 = row 17 - row 21. Example: row 17 = 5,450 and row 21 = 200 give
                    ' 5,250.
                    kingakuTotal(i) = kingakuTotal(17) - kingakuTotal(21)
                    igyoShikinguriJissekiMeisaiData.C_ZaiIgyoShikinguriJissekiMeisai(i - 1).ShikinKingaku5 = kingakuTotal(i)
                Case 23
                    For j As Integer = 1 To tsukisu
                        shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "251", shikinGuriDataRow)
                        kingakuTotal(i) += NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & j.ToString() & outputKbn))
                    Next j
                    igyoShikinguriJissekiMeisaiData.C_ZaiIgyoShikinguriJissekiMeisai(i - 1).ShikinKingaku5 = kingakuTotal(i)
                Case 24
                    For j As Integer = 1 To tsukisu
                        shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "261", shikinGuriDataRow)
                        kingakuTotal(i) += NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & j.ToString() & outputKbn))
                    Next j
                    igyoShikinguriJissekiMeisaiData.C_ZaiIgyoShikinguriJissekiMeisai(i - 1).ShikinKingaku5 = kingakuTotal(i)
                Case 25
                    For j As Integer = 1 To tsukisu
                        shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "271", shikinGuriDataRow)
                        kingakuTotal(i) += NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & j.ToString() & outputKbn))
                    Next j
                    igyoShikinguriJissekiMeisaiData.C_ZaiIgyoShikinguriJissekiMeisai(i - 1).ShikinKingaku5 = kingakuTotal(i)
                Case 26
                    For j As Integer = 1 To tsukisu
                        ' Row 26 reads code 291 and row 27 reads code 281, the reverse of their
                        ' numeric order. Row 28 adds both, so only the two individual rows depend
                        ' on this pairing.
                        shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "291", shikinGuriDataRow)
                        kingakuTotal(i) += NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & j.ToString() & outputKbn))
                    Next j
                    igyoShikinguriJissekiMeisaiData.C_ZaiIgyoShikinguriJissekiMeisai(i - 1).ShikinKingaku5 = kingakuTotal(i)
                Case 27
                    For j As Integer = 1 To tsukisu
                        shikinGuriDataRow = ShikinguriinfoData(userContext, 1, "281", shikinGuriDataRow)
                        kingakuTotal(i) += NullReplace.NDec(shikinGuriDataRow("ShikinGuriJisseki" & j.ToString() & outputKbn))
                    Next j
                    igyoShikinguriJissekiMeisaiData.C_ZaiIgyoShikinguriJissekiMeisai(i - 1).ShikinKingaku5 = kingakuTotal(i)
                Case 28
                    ' Row 28 totals rows 23 to 27, which hold exactly the five codes subtracted
                    ' while building row 7.
                    kingakuTotal(i) = kingakuTotal(23) + kingakuTotal(24) + kingakuTotal(25) + kingakuTotal(26) + kingakuTotal(27)
                    igyoShikinguriJissekiMeisaiData.C_ZaiIgyoShikinguriJissekiMeisai(i - 1).ShikinKingaku5 = kingakuTotal(i)
                Case 29
                    ' Row 29 reads one month's column rather than a sum: the Zandaka column for
                    ' month tsukisu plus the suffix, from the first row. Example: tsukisu 6 with
                    ' the flag False reads Zandaka6KessanNashi.
                    kingakuTotal(i) = NullReplace.NDec(tokiRangeSknGenkinAndRyudoseiYokinDataRow(0).Item("Zandaka" & tsukisu.ToString() & outputKbn))
                    igyoShikinguriJissekiMeisaiData.C_ZaiIgyoShikinguriJissekiMeisai(i - 1).ShikinKingaku5 = kingakuTotal(i)
            End Select
        Next i

        ' isOutputFlag is a class field that this loop only ever sets to True. If it is already
        ' True on entry, the loop exits on its first pass and keeps that value. Otherwise it
        ' becomes True at the first non-zero row total and the loop stops on the next pass.
        ' All-zero totals leave it unchanged.
        For i = 1 To 29

            If (isOutputFlag = True) Then
                Exit For
            End If
            If (kingakuTotal(i) <> 0) Then
                isOutputFlag = True
            End If
        Next

        ' The same object that was passed in is returned, with KomokuNumber and ShikinKingaku5 set
        ' on its first 29 entries. This method touches no other fields of it.
        Return igyoShikinguriJissekiMeisaiData

    End Function

End Class
