' Builds the cost-of-sales detail for three periods: the current period, the previous period and
' the one before it. For each period it adds, column by column, the manufacturing-cost totals and
' the construction-revenue-cost totals into one new row. Each row is created from the class's
' tokiUriageGenkaData, zenkiUriageGenkaData or zenzenkiUriageGenkaData set, filled from the first
' element of the two matching input arrays, and appended to that set's table. The table is then
' re-read into the matching tokiUriageGenkaDataRow, zenkiUriageGenkaDataRow or
' zenzenkiUriageGenkaDataRow field for later steps of the class. Each of the six input arrays must
' hold at least one row, since only index 0 is read and an empty array stops the method with an
' index error.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Kb.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports System.Data
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiGokeiKamokuZandakaData
Imports Jalnorex.Ixvorio.Framework.BusinessLogic.Model
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Kb.DataAccess

Partial Public Class ZaiKbKensetsuEigyoNaiyoShirabeOutputCreateLogic
    Inherits BusinessLogicBase

    ''------------------------------------------------------
    ''[2021/06/08]セキュリティUP対応

    ''[2021/06/08]セキュリティUP対応

    ''[2021/06/08]セキュリティUP対応

    ''[2021/06/08]セキュリティUP対応

    ''[2021/06/08]セキュリティUP対応

    ''[2021/06/08]セキュリティUP対応

    ''[2021/06/08]セキュリティUP対応

    ''[2021/06/08]セキュリティUP対応

    ''[2021/06/08]セキュリティUP対応

    ''[2021/06/08]セキュリティUP対応

    ''[2021/06/08]セキュリティUP対応

    ''[2021/06/08]セキュリティUP対応

    ''[2021/06/08]セキュリティUP対応

    ''---------------------------------------------------------------
    ''売上原価明細を作成する
    Private Sub CreateUriageGenkaTable(ByVal tokiRangeSeizogenkaDataRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow(), ByVal tokiRangeKenKengyoUriageGenkaDataRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow(), ByVal zenkiRangeSeizogenkaDataRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow(), ByVal zenkiRangeKenKengyoUriageGenkaDataRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow(), ByVal zenzenkiRangeSeizogenkaDataRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow(), ByVal zenzenkiRangeKenKengyoUriageGenkaDataRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        ''---------------------------------------------------------------
        ''  当期：製造原価(可算)＋建設業収益原価(可算)
        ''---------------------------------------------------------------
        Dim tokiRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow = tokiUriageGenkaData.C_ZaiGokeiKamokuZandaka.NewC_ZaiGokeiKamokuZandakaRow

        ''---------------------------------------------------------------
        '' 前期：製造原価(可算)＋建設業収益原価(可算)
        ''---------------------------------------------------------------
        Dim zenkiRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow = zenkiUriageGenkaData.C_ZaiGokeiKamokuZandaka.NewC_ZaiGokeiKamokuZandakaRow

        ''---------------------------------------------------------------
        '' 前前期：製造原価(可算)＋建設業収益原価(可算)
        ''---------------------------------------------------------------
        Dim zenzenkiRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow = zenzenkiUriageGenkaData.C_ZaiGokeiKamokuZandaka.NewC_ZaiGokeiKamokuZandakaRow

        ''------------------------------------------
        '' 当期
        ''------------------------------------------
        tokiRow.GokeiNaibuID = 0
        ' Only the first row of each input array is read, and the opening balance is the plain sum
        ' of the two sources after NullReplace.NDec. For example, 500 from manufacturing cost and
        ' 200 from construction revenue cost give 700.
        tokiRow.KishuZandaka = NullReplace.NDec(tokiRangeSeizogenkaDataRow(0).KishuZandaka) + NullReplace.NDec(tokiRangeKenKengyoUriageGenkaDataRow(0).KishuZandaka)
        ' Thirteen period slots are filled, and each slot carries four columns whose names are
        ' built from the index. For i = 3 the loop reads and writes HasseiGaku3KessanNashi,
        ' Zandaka3KessanNashi, HasseiGaku3 and Zandaka3, so both source tables and the target
        ' table must have all 52 of these columns or the string indexer fails.
        For i As Integer = 1 To 13
            ' The KessanNashi pair of columns is kept apart from the plain pair, and each column
            ' is summed only with the column of the same name in the other source.
            tokiRow("HasseiGaku" & i.ToString & "KessanNashi") = NullReplace.NDec(tokiRangeSeizogenkaDataRow(0)("HasseiGaku" & i.ToString & "KessanNashi")) + NullReplace.NDec(tokiRangeKenKengyoUriageGenkaDataRow(0)("HasseiGaku" & i.ToString & "KessanNashi"))
            tokiRow("Zandaka" & i.ToString & "KessanNashi") = NullReplace.NDec(tokiRangeSeizogenkaDataRow(0)("Zandaka" & i.ToString & "KessanNashi")) + NullReplace.NDec(tokiRangeKenKengyoUriageGenkaDataRow(0)("Zandaka" & i.ToString & "KessanNashi"))
            tokiRow("HasseiGaku" & i.ToString) = NullReplace.NDec(tokiRangeSeizogenkaDataRow(0)("HasseiGaku" & i.ToString)) + NullReplace.NDec(tokiRangeKenKengyoUriageGenkaDataRow(0)("HasseiGaku" & i.ToString))
            tokiRow("Zandaka" & i.ToString) = NullReplace.NDec(tokiRangeSeizogenkaDataRow(0)("Zandaka" & i.ToString)) + NullReplace.NDec(tokiRangeKenKengyoUriageGenkaDataRow(0)("Zandaka" & i.ToString))
        Next
        ' The new row stays detached until this call, so all sums are set before it joins the
        ' table.
        tokiUriageGenkaData.C_ZaiGokeiKamokuZandaka.AddC_ZaiGokeiKamokuZandakaRow(tokiRow)
        ' Select with no filter returns every row in the table. If this method runs again on the
        ' same set, the array holds the earlier combined rows too, not just this one.
        tokiUriageGenkaDataRow = tokiUriageGenkaData.C_ZaiGokeiKamokuZandaka.Select()

        ''------------------------------------------
        '' 前期
        ''------------------------------------------
        zenkiRow.GokeiNaibuID = 0
        ' The previous period follows the same steps as the current one, reading only index 0 of
        ' its two arrays and writing into zenkiUriageGenkaData.
        zenkiRow.KishuZandaka = NullReplace.NDec(zenkiRangeSeizogenkaDataRow(0).KishuZandaka) + NullReplace.NDec(zenkiRangeKenKengyoUriageGenkaDataRow(0).KishuZandaka)
        ' Same 13-slot, four-column sum as the current period, with no carry-over from the current
        ' period's figures.
        For i As Integer = 1 To 13
            zenkiRow("HasseiGaku" & i.ToString & "KessanNashi") = NullReplace.NDec(zenkiRangeSeizogenkaDataRow(0)("HasseiGaku" & i.ToString & "KessanNashi")) + NullReplace.NDec(zenkiRangeKenKengyoUriageGenkaDataRow(0)("HasseiGaku" & i.ToString & "KessanNashi"))
            zenkiRow("Zandaka" & i.ToString & "KessanNashi") = NullReplace.NDec(zenkiRangeSeizogenkaDataRow(0)("Zandaka" & i.ToString & "KessanNashi")) + NullReplace.NDec(zenkiRangeKenKengyoUriageGenkaDataRow(0)("Zandaka" & i.ToString & "KessanNashi"))
            zenkiRow("HasseiGaku" & i.ToString) = NullReplace.NDec(zenkiRangeSeizogenkaDataRow(0)("HasseiGaku" & i.ToString)) + NullReplace.NDec(zenkiRangeKenKengyoUriageGenkaDataRow(0)("HasseiGaku" & i.ToString))
            zenkiRow("Zandaka" & i.ToString) = NullReplace.NDec(zenkiRangeSeizogenkaDataRow(0)("Zandaka" & i.ToString)) + NullReplace.NDec(zenkiRangeKenKengyoUriageGenkaDataRow(0)("Zandaka" & i.ToString))
        Next
        ' Appending before the Select below is what makes the new row appear in
        ' zenkiUriageGenkaDataRow.
        zenkiUriageGenkaData.C_ZaiGokeiKamokuZandaka.AddC_ZaiGokeiKamokuZandakaRow(zenkiRow)
        zenkiUriageGenkaDataRow = zenkiUriageGenkaData.C_ZaiGokeiKamokuZandaka.Select()

        ''------------------------------------------
        '' 前前期
        ''------------------------------------------
        zenzenkiRow.GokeiNaibuID = 0
        ' The period before the previous one repeats the pattern with its own two arrays and
        ' zenzenkiUriageGenkaData, so the three periods share no values and are built
        ' independently.
        zenzenkiRow.KishuZandaka = NullReplace.NDec(zenzenkiRangeSeizogenkaDataRow(0).KishuZandaka) + NullReplace.NDec(zenzenkiRangeKenKengyoUriageGenkaDataRow(0).KishuZandaka)
        For i As Integer = 1 To 13
            zenzenkiRow("HasseiGaku" & i.ToString & "KessanNashi") = NullReplace.NDec(zenzenkiRangeSeizogenkaDataRow(0)("HasseiGaku" & i.ToString & "KessanNashi")) + NullReplace.NDec(zenzenkiRangeKenKengyoUriageGenkaDataRow(0)("HasseiGaku" & i.ToString & "KessanNashi"))
            zenzenkiRow("Zandaka" & i.ToString & "KessanNashi") = NullReplace.NDec(zenzenkiRangeSeizogenkaDataRow(0)("Zandaka" & i.ToString & "KessanNashi")) + NullReplace.NDec(zenzenkiRangeKenKengyoUriageGenkaDataRow(0)("Zandaka" & i.ToString & "KessanNashi"))
            zenzenkiRow("HasseiGaku" & i.ToString) = NullReplace.NDec(zenzenkiRangeSeizogenkaDataRow(0)("HasseiGaku" & i.ToString)) + NullReplace.NDec(zenzenkiRangeKenKengyoUriageGenkaDataRow(0)("HasseiGaku" & i.ToString))
            zenzenkiRow("Zandaka" & i.ToString) = NullReplace.NDec(zenzenkiRangeSeizogenkaDataRow(0)("Zandaka" & i.ToString)) + NullReplace.NDec(zenzenkiRangeKenKengyoUriageGenkaDataRow(0)("Zandaka" & i.ToString))
        Next
        ' Append, then refresh, as for the other two periods. Each of the three combined rows
        ' carries GokeiNaibuID 0 within its own table.
        zenzenkiUriageGenkaData.C_ZaiGokeiKamokuZandaka.AddC_ZaiGokeiKamokuZandakaRow(zenzenkiRow)
        zenzenkiUriageGenkaDataRow = zenzenkiUriageGenkaData.C_ZaiGokeiKamokuZandaka.Select()

    End Sub

End Class
