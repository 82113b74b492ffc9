' Builds a residual total for each of three periods by taking one summed row and subtracting the
' values of nine account-range rows from it, column by column. The single method runs the same
' computation three times: first for the toki inputs, then for the zenki inputs, then for the
' zenzenki inputs. Each run fills a one-row CZaiGokeiKamokuZandakaData table. Only element 0 of
' every input array is read. Each result is published by assigning the one-row table's Select()
' output to the members tokiSonotaKeihiGokeiDataRow, zenkiSonotaKeihiGokeiDataRow and
' zenzenkiSonotaKeihiGokeiDataRow, and other code in the partial class can then read them.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Kb.Data
Imports Jalnorex.Ixvorio.Zai.Kb.DataAccess
Imports Jalnorex.Ixvorio.Zai.Ms.BusinessLogic

Partial Public Class ZaiKbKensetsuEigyoNaiyoShirabeOutputCreateLogic
    Inherits BusinessLogicBase

#Region "Private Procedure"
#Region "特記事項"
    ''' <summary>
    ''' Takes 30 arrays in three period groups (toki, zenki, zenzenki) of ten each: one summed
    ''' C_ZaiGokeiKamokuZandakaRow array followed by nine C_ZaiKamokuZandakaRow arrays. Every array
    ''' must be non-Nothing and hold at least one row, or the (0) index throws before any member is
    ''' assigned. Because all 27 range arrays share one type, the compiler will not catch a zenki
    ''' array passed in a toki slot. Swapping two range arrays within one period does not change the
    ''' result, because they are only summed.
    ''' </summary>
    Private Sub CreateSonotaKeihiGokeiTable(ByVal tokiKeihiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow _
, ByVal tokiRangeKenKasetsuKeihiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow _
, ByVal tokiRangeKenDoryokuyoKonetsuhiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow _
, ByVal tokiRangeKenUnpanhiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow _
, ByVal tokiRangeKenKikaitoKeihiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow _
, ByVal tokiRangeKenSekkeihiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow _
, ByVal tokiRangeKenRomuKanrihiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow _
, ByVal tokiRangeKenKeihiJinkenhiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow _
, ByVal tokiRangeSeiShomohinhiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow _
, ByVal tokiRangeKenHoshohiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow _
, ByVal zenkiKeihiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow _
, ByVal zenkiRangeKenKasetsuKeihiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow _
, ByVal zenkiRangeKenDoryokuyoKonetsuhiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow _
, ByVal zenkiRangeKenUnpanhiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow _
, ByVal zenkiRangeKenKikaitoKeihiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow _
, ByVal zenkiRangeKenSekkeihiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow _
, ByVal zenkiRangeKenRomuKanrihiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow _
, ByVal zenkiRangeKenKeihiJinkenhiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow _
, ByVal zenkiRangeSeiShomohinhiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow _
, ByVal zenkiRangeKenHoshohiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow _
, ByVal zenzenkiKeihiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow _
, ByVal zenzenkiRangeKenKasetsuKeihiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow _
, ByVal zenzenkiRangeKenDoryokuyoKonetsuhiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow _
, ByVal zenzenkiRangeKenUnpanhiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow _
, ByVal zenzenkiRangeKenKikaitoKeihiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow _
, ByVal zenzenkiRangeKenSekkeihiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow _
, ByVal zenzenkiRangeKenRomuKanrihiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow _
, ByVal zenzenkiRangeKenKeihiJinkenhiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow _
, ByVal zenzenkiRangeSeiShomohinhiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow _
, ByVal zenzenkiRangeKenHoshohiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow)
        '当期
        Dim tokiSonotaKeihiGokeiData As New CZaiGokeiKamokuZandakaData
        ' NewC_ZaiGokeiKamokuZandakaRow creates a row bound to this table's schema but not yet in
        ' the table. Columns this method does not set keep their defaults.
        Dim tokiSonotaKeihiGokeiRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow = _
          tokiSonotaKeihiGokeiData.C_ZaiGokeiKamokuZandaka.NewC_ZaiGokeiKamokuZandakaRow

        ' The computed row is built here, not read from storage, so its GokeiNaibuID is fixed at 0
        ' rather than taken from any input row.
        tokiSonotaKeihiGokeiRow.GokeiNaibuID = 0

        ' Opening balance: the summed row's KishuZandaka minus the sum of the nine range rows'
        ' KishuZandaka, each value passed through NullReplace.NDec first. Example: total 1,000,000
        ' and ranges 200,000, 150,000, 50,000 with the other six at 0 give 1,000,000 - 400,000 =
        ' 600,000. Nothing clamps the result, so ranges larger than the total give a negative
        ' residual.
        tokiSonotaKeihiGokeiRow.KishuZandaka = _
          (NullReplace.NDec(tokiKeihiDataRow(0).KishuZandaka) _
          - (NullReplace.NDec(tokiRangeKenKasetsuKeihiDataRow(0).KishuZandaka) _
          + NullReplace.NDec(tokiRangeKenDoryokuyoKonetsuhiDataRow(0).KishuZandaka) _
          + NullReplace.NDec(tokiRangeKenUnpanhiDataRow(0).KishuZandaka) _
          + NullReplace.NDec(tokiRangeKenKikaitoKeihiDataRow(0).KishuZandaka) _
          + NullReplace.NDec(tokiRangeKenSekkeihiDataRow(0).KishuZandaka) _
          + NullReplace.NDec(tokiRangeKenRomuKanrihiDataRow(0).KishuZandaka) _
          + NullReplace.NDec(tokiRangeKenKeihiJinkenhiDataRow(0).KishuZandaka) _
          + NullReplace.NDec(tokiRangeSeiShomohinhiDataRow(0).KishuZandaka) _
          + NullReplace.NDec(tokiRangeKenHoshohiDataRow(0).KishuZandaka)))

        ' i runs from 1 to 13 inclusive, so 13 passes. Each pass sets four columns, so 52 columns
        ' come from the loop plus KishuZandaka above, giving 53 computed columns per period row.
        For i As Integer = 1 To 13
            ' Column names are built at run time, e.g. i = 1 gives "HasseiGaku1KessanNashi" and i
            ' = 13 gives "HasseiGaku13KessanNashi". The string indexer is resolved against each
            ' row's table at run time, so the summed table and the range table must both define
            ' every name for 1 to 13. A missing name makes the DataRow indexer throw instead of
            ' failing at compile time.
            tokiSonotaKeihiGokeiRow("HasseiGaku" + i.ToString + "KessanNashi") = _
                NullReplace.NDec(tokiKeihiDataRow(0)("HasseiGaku" + i.ToString + "KessanNashi")) - _
               (NullReplace.NDec(tokiRangeKenKasetsuKeihiDataRow(0)("HasseiGaku" + i.ToString + "KessanNashi")) + _
                NullReplace.NDec(tokiRangeKenDoryokuyoKonetsuhiDataRow(0)("HasseiGaku" + i.ToString + "KessanNashi")) + _
                NullReplace.NDec(tokiRangeKenUnpanhiDataRow(0)("HasseiGaku" + i.ToString + "KessanNashi")) + _
                NullReplace.NDec(tokiRangeKenKikaitoKeihiDataRow(0)("HasseiGaku" + i.ToString + "KessanNashi")) + _
                NullReplace.NDec(tokiRangeKenSekkeihiDataRow(0)("HasseiGaku" + i.ToString + "KessanNashi")) + _
                NullReplace.NDec(tokiRangeKenRomuKanrihiDataRow(0)("HasseiGaku" + i.ToString + "KessanNashi")) + _
                NullReplace.NDec(tokiRangeKenKeihiJinkenhiDataRow(0)("HasseiGaku" + i.ToString + "KessanNashi")) + _
                NullReplace.NDec(tokiRangeSeiShomohinhiDataRow(0)("HasseiGaku" + i.ToString + "KessanNashi")) + _
                NullReplace.NDec(tokiRangeKenHoshohiDataRow(0)("HasseiGaku" + i.ToString + "KessanNashi")))

            ' The same subtraction applied to the "Zandaka{i}KessanNashi" columns. All four column
            ' families subtract the same nine ranges, so the residual stays consistent across
            ' columns. Adding or dropping a range means editing every expression in all three
            ' period blocks.
            tokiSonotaKeihiGokeiRow("Zandaka" + i.ToString + "KessanNashi") = _
                NullReplace.NDec(tokiKeihiDataRow(0)("Zandaka" + i.ToString + "KessanNashi")) - _
               (NullReplace.NDec(tokiRangeKenKasetsuKeihiDataRow(0)("Zandaka" + i.ToString + "KessanNashi")) + _
                NullReplace.NDec(tokiRangeKenDoryokuyoKonetsuhiDataRow(0)("Zandaka" + i.ToString + "KessanNashi")) + _
                NullReplace.NDec(tokiRangeKenUnpanhiDataRow(0)("Zandaka" + i.ToString + "KessanNashi")) + _
                NullReplace.NDec(tokiRangeKenKikaitoKeihiDataRow(0)("Zandaka" + i.ToString + "KessanNashi")) + _
                NullReplace.NDec(tokiRangeKenSekkeihiDataRow(0)("Zandaka" + i.ToString + "KessanNashi")) + _
                NullReplace.NDec(tokiRangeKenRomuKanrihiDataRow(0)("Zandaka" + i.ToString + "KessanNashi")) + _
                NullReplace.NDec(tokiRangeKenKeihiJinkenhiDataRow(0)("Zandaka" + i.ToString + "KessanNashi")) + _
                NullReplace.NDec(tokiRangeSeiShomohinhiDataRow(0)("Zandaka" + i.ToString + "KessanNashi")) + _
                NullReplace.NDec(tokiRangeKenHoshohiDataRow(0)("Zandaka" + i.ToString + "KessanNashi")))

            ' The same formula for the "HasseiGaku{i}" columns, which have no "KessanNashi"
            ' suffix. For i = 3 the column read and written is "HasseiGaku3".
            tokiSonotaKeihiGokeiRow("HasseiGaku" + i.ToString) = _
                NullReplace.NDec(tokiKeihiDataRow(0)("HasseiGaku" + i.ToString)) - _
               (NullReplace.NDec(tokiRangeKenKasetsuKeihiDataRow(0)("HasseiGaku" + i.ToString)) + _
                NullReplace.NDec(tokiRangeKenDoryokuyoKonetsuhiDataRow(0)("HasseiGaku" + i.ToString)) + _
                NullReplace.NDec(tokiRangeKenUnpanhiDataRow(0)("HasseiGaku" + i.ToString)) + _
                NullReplace.NDec(tokiRangeKenKikaitoKeihiDataRow(0)("HasseiGaku" + i.ToString)) + _
                NullReplace.NDec(tokiRangeKenSekkeihiDataRow(0)("HasseiGaku" + i.ToString)) + _
                NullReplace.NDec(tokiRangeKenRomuKanrihiDataRow(0)("HasseiGaku" + i.ToString)) + _
                NullReplace.NDec(tokiRangeKenKeihiJinkenhiDataRow(0)("HasseiGaku" + i.ToString)) + _
                NullReplace.NDec(tokiRangeSeiShomohinhiDataRow(0)("HasseiGaku" + i.ToString)) + _
                NullReplace.NDec(tokiRangeKenHoshohiDataRow(0)("HasseiGaku" + i.ToString)))

            ' The same formula for the plain "Zandaka{i}" columns. For example, a summed Zandaka5
            ' of 80,000 less range values totalling 30,000 stores 50,000 in Zandaka5 of the
            ' result.
            tokiSonotaKeihiGokeiRow("Zandaka" + i.ToString) = _
                NullReplace.NDec(tokiKeihiDataRow(0)("Zandaka" + i.ToString)) - _
               (NullReplace.NDec(tokiRangeKenKasetsuKeihiDataRow(0)("Zandaka" + i.ToString)) + _
                NullReplace.NDec(tokiRangeKenDoryokuyoKonetsuhiDataRow(0)("Zandaka" + i.ToString)) + _
                NullReplace.NDec(tokiRangeKenUnpanhiDataRow(0)("Zandaka" + i.ToString)) + _
                NullReplace.NDec(tokiRangeKenKikaitoKeihiDataRow(0)("Zandaka" + i.ToString)) + _
                NullReplace.NDec(tokiRangeKenSekkeihiDataRow(0)("Zandaka" + i.ToString)) + _
                NullReplace.NDec(tokiRangeKenRomuKanrihiDataRow(0)("Zandaka" + i.ToString)) + _
                NullReplace.NDec(tokiRangeKenKeihiJinkenhiDataRow(0)("Zandaka" + i.ToString)) + _
                NullReplace.NDec(tokiRangeSeiShomohinhiDataRow(0)("Zandaka" + i.ToString)) + _
                NullReplace.NDec(tokiRangeKenHoshohiDataRow(0)("Zandaka" + i.ToString)))
        Next
        ' The row is added only after all 53 computed columns are filled, so it enters the table
        ' complete.
        tokiSonotaKeihiGokeiData.C_ZaiGokeiKamokuZandaka.AddC_ZaiGokeiKamokuZandakaRow(tokiSonotaKeihiGokeiRow)

        ' Select() with no filter returns every row in the table. The table was created empty at
        ' the start of this block and received one row, so the array holds exactly that row at
        ' index 0, the same position this method reads from its own inputs. The assignment
        ' replaces whatever tokiSonotaKeihiGokeiDataRow held before.
        tokiSonotaKeihiGokeiDataRow = tokiSonotaKeihiGokeiData.C_ZaiGokeiKamokuZandaka.Select()

        '前期
        Dim zenkiSonotaKeihiGokeiData As New CZaiGokeiKamokuZandakaData
        ' Each period gets its own new CZaiGokeiKamokuZandakaData, so the three result rows never
        ' share a table. The zenki block repeats the toki steps with the zenki parameters.
        Dim zenkiSonotaKeihiGokeiRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow = _
          zenkiSonotaKeihiGokeiData.C_ZaiGokeiKamokuZandaka.NewC_ZaiGokeiKamokuZandakaRow

        ' The zenki result row also gets the fixed GokeiNaibuID of 0, so the three period rows
        ' cannot be told apart by this ID.
        zenkiSonotaKeihiGokeiRow.GokeiNaibuID = 0

        ' The zenki opening balance uses the same nine-range subtraction as the toki one, applied
        ' to zenkiKeihiDataRow(0) and the zenki range rows.
        zenkiSonotaKeihiGokeiRow.KishuZandaka = _
          (NullReplace.NDec(zenkiKeihiDataRow(0).KishuZandaka) _
          - (NullReplace.NDec(zenkiRangeKenKasetsuKeihiDataRow(0).KishuZandaka) _
          + NullReplace.NDec(zenkiRangeKenDoryokuyoKonetsuhiDataRow(0).KishuZandaka) _
          + NullReplace.NDec(zenkiRangeKenUnpanhiDataRow(0).KishuZandaka) _
          + NullReplace.NDec(zenkiRangeKenKikaitoKeihiDataRow(0).KishuZandaka) _
          + NullReplace.NDec(zenkiRangeKenSekkeihiDataRow(0).KishuZandaka) _
          + NullReplace.NDec(zenkiRangeKenRomuKanrihiDataRow(0).KishuZandaka) _
          + NullReplace.NDec(zenkiRangeKenKeihiJinkenhiDataRow(0).KishuZandaka) _
          + NullReplace.NDec(zenkiRangeSeiShomohinhiDataRow(0).KishuZandaka) _
          + NullReplace.NDec(zenkiRangeKenHoshohiDataRow(0).KishuZandaka)))

        ' The same 13-pass loop over the four column families, now reading zenki element 0 of each
        ' array.
        For i As Integer = 1 To 13
            ' For each i, "HasseiGaku{i}KessanNashi" of the zenki summed row minus the nine zenki
            ' range values for that column.
            zenkiSonotaKeihiGokeiRow("HasseiGaku" + i.ToString + "KessanNashi") = _
                NullReplace.NDec(zenkiKeihiDataRow(0)("HasseiGaku" + i.ToString + "KessanNashi")) - _
               (NullReplace.NDec(zenkiRangeKenKasetsuKeihiDataRow(0)("HasseiGaku" + i.ToString + "KessanNashi")) + _
                NullReplace.NDec(zenkiRangeKenDoryokuyoKonetsuhiDataRow(0)("HasseiGaku" + i.ToString + "KessanNashi")) + _
                NullReplace.NDec(zenkiRangeKenUnpanhiDataRow(0)("HasseiGaku" + i.ToString + "KessanNashi")) + _
                NullReplace.NDec(zenkiRangeKenKikaitoKeihiDataRow(0)("HasseiGaku" + i.ToString + "KessanNashi")) + _
                NullReplace.NDec(zenkiRangeKenSekkeihiDataRow(0)("HasseiGaku" + i.ToString + "KessanNashi")) + _
                NullReplace.NDec(zenkiRangeKenRomuKanrihiDataRow(0)("HasseiGaku" + i.ToString + "KessanNashi")) + _
                NullReplace.NDec(zenkiRangeKenKeihiJinkenhiDataRow(0)("HasseiGaku" + i.ToString + "KessanNashi")) + _
                NullReplace.NDec(zenkiRangeSeiShomohinhiDataRow(0)("HasseiGaku" + i.ToString + "KessanNashi")) + _
                NullReplace.NDec(zenkiRangeKenHoshohiDataRow(0)("HasseiGaku" + i.ToString + "KessanNashi")))

            ' The zenki residual for "Zandaka{i}KessanNashi", using the same nine ranges as the
            ' other columns.
            zenkiSonotaKeihiGokeiRow("Zandaka" + i.ToString + "KessanNashi") = _
                NullReplace.NDec(zenkiKeihiDataRow(0)("Zandaka" + i.ToString + "KessanNashi")) - _
               (NullReplace.NDec(zenkiRangeKenKasetsuKeihiDataRow(0)("Zandaka" + i.ToString + "KessanNashi")) + _
                NullReplace.NDec(zenkiRangeKenDoryokuyoKonetsuhiDataRow(0)("Zandaka" + i.ToString + "KessanNashi")) + _
                NullReplace.NDec(zenkiRangeKenUnpanhiDataRow(0)("Zandaka" + i.ToString + "KessanNashi")) + _
                NullReplace.NDec(zenkiRangeKenKikaitoKeihiDataRow(0)("Zandaka" + i.ToString + "KessanNashi")) + _
                NullReplace.NDec(zenkiRangeKenSekkeihiDataRow(0)("Zandaka" + i.ToString + "KessanNashi")) + _
                NullReplace.NDec(zenkiRangeKenRomuKanrihiDataRow(0)("Zandaka" + i.ToString + "KessanNashi")) + _
                NullReplace.NDec(zenkiRangeKenKeihiJinkenhiDataRow(0)("Zandaka" + i.ToString + "KessanNashi")) + _
                NullReplace.NDec(zenkiRangeSeiShomohinhiDataRow(0)("Zandaka" + i.ToString + "KessanNashi")) + _
                NullReplace.NDec(zenkiRangeKenHoshohiDataRow(0)("Zandaka" + i.ToString + "KessanNashi")))

            ' The zenki residual for "HasseiGaku{i}".
            zenkiSonotaKeihiGokeiRow("HasseiGaku" + i.ToString) = _
                NullReplace.NDec(zenkiKeihiDataRow(0)("HasseiGaku" + i.ToString)) - _
               (NullReplace.NDec(zenkiRangeKenKasetsuKeihiDataRow(0)("HasseiGaku" + i.ToString)) + _
                NullReplace.NDec(zenkiRangeKenDoryokuyoKonetsuhiDataRow(0)("HasseiGaku" + i.ToString)) + _
                NullReplace.NDec(zenkiRangeKenUnpanhiDataRow(0)("HasseiGaku" + i.ToString)) + _
                NullReplace.NDec(zenkiRangeKenKikaitoKeihiDataRow(0)("HasseiGaku" + i.ToString)) + _
                NullReplace.NDec(zenkiRangeKenSekkeihiDataRow(0)("HasseiGaku" + i.ToString)) + _
                NullReplace.NDec(zenkiRangeKenRomuKanrihiDataRow(0)("HasseiGaku" + i.ToString)) + _
                NullReplace.NDec(zenkiRangeKenKeihiJinkenhiDataRow(0)("HasseiGaku" + i.ToString)) + _
                NullReplace.NDec(zenkiRangeSeiShomohinhiDataRow(0)("HasseiGaku" + i.ToString)) + _
                NullReplace.NDec(zenkiRangeKenHoshohiDataRow(0)("HasseiGaku" + i.ToString)))

            ' The zenki residual for "Zandaka{i}".
            zenkiSonotaKeihiGokeiRow("Zandaka" + i.ToString) = _
                NullReplace.NDec(zenkiKeihiDataRow(0)("Zandaka" + i.ToString)) - _
               (NullReplace.NDec(zenkiRangeKenKasetsuKeihiDataRow(0)("Zandaka" + i.ToString)) + _
                NullReplace.NDec(zenkiRangeKenDoryokuyoKonetsuhiDataRow(0)("Zandaka" + i.ToString)) + _
                NullReplace.NDec(zenkiRangeKenUnpanhiDataRow(0)("Zandaka" + i.ToString)) + _
                NullReplace.NDec(zenkiRangeKenKikaitoKeihiDataRow(0)("Zandaka" + i.ToString)) + _
                NullReplace.NDec(zenkiRangeKenSekkeihiDataRow(0)("Zandaka" + i.ToString)) + _
                NullReplace.NDec(zenkiRangeKenRomuKanrihiDataRow(0)("Zandaka" + i.ToString)) + _
                NullReplace.NDec(zenkiRangeKenKeihiJinkenhiDataRow(0)("Zandaka" + i.ToString)) + _
                NullReplace.NDec(zenkiRangeSeiShomohinhiDataRow(0)("Zandaka" + i.ToString)) + _
                NullReplace.NDec(zenkiRangeKenHoshohiDataRow(0)("Zandaka" + i.ToString)))
        Next

        ' The zenki row joins its table only after the loop has filled it.
        zenkiSonotaKeihiGokeiData.C_ZaiGokeiKamokuZandaka.AddC_ZaiGokeiKamokuZandakaRow(zenkiSonotaKeihiGokeiRow)

        ' The zenki member receives a one-element array holding the row just added. It is assigned
        ' after the toki member, so if an earlier statement throws, the toki result is already set
        ' and the zenki and zenzenki members are left unchanged.
        zenkiSonotaKeihiGokeiDataRow = zenkiSonotaKeihiGokeiData.C_ZaiGokeiKamokuZandaka.Select()

        '前前期
        Dim zenzenkiSonotaKeihiGokeiData As New CZaiGokeiKamokuZandakaData
        ' The third repetition, reading only the zenzenki parameters into a separate new table.
        Dim zenzenkiSonotaKeihiGokeiRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow = _
          zenzenkiSonotaKeihiGokeiData.C_ZaiGokeiKamokuZandaka.NewC_ZaiGokeiKamokuZandakaRow

        ' As in the other two periods, the zenzenki row's GokeiNaibuID is set to 0.
        zenzenkiSonotaKeihiGokeiRow.GokeiNaibuID = 0

        ' The zenzenki opening balance: zenzenkiKeihiDataRow(0).KishuZandaka minus the nine
        ' zenzenki range rows' KishuZandaka. Example: 500,000 less ranges summing 120,000 gives
        ' 380,000.
        zenzenkiSonotaKeihiGokeiRow.KishuZandaka = _
          (NullReplace.NDec(zenzenkiKeihiDataRow(0).KishuZandaka) _
          - (NullReplace.NDec(zenzenkiRangeKenKasetsuKeihiDataRow(0).KishuZandaka) _
          + NullReplace.NDec(zenzenkiRangeKenDoryokuyoKonetsuhiDataRow(0).KishuZandaka) _
          + NullReplace.NDec(zenzenkiRangeKenUnpanhiDataRow(0).KishuZandaka) _
          + NullReplace.NDec(zenzenkiRangeKenKikaitoKeihiDataRow(0).KishuZandaka) _
          + NullReplace.NDec(zenzenkiRangeKenSekkeihiDataRow(0).KishuZandaka) _
          + NullReplace.NDec(zenzenkiRangeKenRomuKanrihiDataRow(0).KishuZandaka) _
          + NullReplace.NDec(zenzenkiRangeKenKeihiJinkenhiDataRow(0).KishuZandaka) _
          + NullReplace.NDec(zenzenkiRangeSeiShomohinhiDataRow(0).KishuZandaka) _
          + NullReplace.NDec(zenzenkiRangeKenHoshohiDataRow(0).KishuZandaka)))

        ' The zenzenki loop covers the same months 1 to 13, so its result carries the same 52 loop
        ' columns as the other two periods.
        For i As Integer = 1 To 13
            ' The zenzenki residual for "HasseiGaku{i}KessanNashi". Every range array must expose
            ' this column name.
            zenzenkiSonotaKeihiGokeiRow("HasseiGaku" + i.ToString + "KessanNashi") = _
                NullReplace.NDec(zenzenkiKeihiDataRow(0)("HasseiGaku" + i.ToString + "KessanNashi")) - _
               (NullReplace.NDec(zenzenkiRangeKenKasetsuKeihiDataRow(0)("HasseiGaku" + i.ToString + "KessanNashi")) + _
                NullReplace.NDec(zenzenkiRangeKenDoryokuyoKonetsuhiDataRow(0)("HasseiGaku" + i.ToString + "KessanNashi")) + _
                NullReplace.NDec(zenzenkiRangeKenUnpanhiDataRow(0)("HasseiGaku" + i.ToString + "KessanNashi")) + _
                NullReplace.NDec(zenzenkiRangeKenKikaitoKeihiDataRow(0)("HasseiGaku" + i.ToString + "KessanNashi")) + _
                NullReplace.NDec(zenzenkiRangeKenSekkeihiDataRow(0)("HasseiGaku" + i.ToString + "KessanNashi")) + _
                NullReplace.NDec(zenzenkiRangeKenRomuKanrihiDataRow(0)("HasseiGaku" + i.ToString + "KessanNashi")) + _
                NullReplace.NDec(zenzenkiRangeKenKeihiJinkenhiDataRow(0)("HasseiGaku" + i.ToString + "KessanNashi")) + _
                NullReplace.NDec(zenzenkiRangeSeiShomohinhiDataRow(0)("HasseiGaku" + i.ToString + "KessanNashi")) + _
                NullReplace.NDec(zenzenkiRangeKenHoshohiDataRow(0)("HasseiGaku" + i.ToString + "KessanNashi")))

            ' The zenzenki residual for "Zandaka{i}KessanNashi".
            zenzenkiSonotaKeihiGokeiRow("Zandaka" + i.ToString + "KessanNashi") = _
                NullReplace.NDec(zenzenkiKeihiDataRow(0)("Zandaka" + i.ToString + "KessanNashi")) - _
               (NullReplace.NDec(zenzenkiRangeKenKasetsuKeihiDataRow(0)("Zandaka" + i.ToString + "KessanNashi")) + _
                NullReplace.NDec(zenzenkiRangeKenDoryokuyoKonetsuhiDataRow(0)("Zandaka" + i.ToString + "KessanNashi")) + _
                NullReplace.NDec(zenzenkiRangeKenUnpanhiDataRow(0)("Zandaka" + i.ToString + "KessanNashi")) + _
                NullReplace.NDec(zenzenkiRangeKenKikaitoKeihiDataRow(0)("Zandaka" + i.ToString + "KessanNashi")) + _
                NullReplace.NDec(zenzenkiRangeKenSekkeihiDataRow(0)("Zandaka" + i.ToString + "KessanNashi")) + _
                NullReplace.NDec(zenzenkiRangeKenRomuKanrihiDataRow(0)("Zandaka" + i.ToString + "KessanNashi")) + _
                NullReplace.NDec(zenzenkiRangeKenKeihiJinkenhiDataRow(0)("Zandaka" + i.ToString + "KessanNashi")) + _
                NullReplace.NDec(zenzenkiRangeSeiShomohinhiDataRow(0)("Zandaka" + i.ToString + "KessanNashi")) + _
                NullReplace.NDec(zenzenkiRangeKenHoshohiDataRow(0)("Zandaka" + i.ToString + "KessanNashi")))

            ' The zenzenki residual for "HasseiGaku{i}".
            zenzenkiSonotaKeihiGokeiRow("HasseiGaku" + i.ToString) = _
                NullReplace.NDec(zenzenkiKeihiDataRow(0)("HasseiGaku" + i.ToString)) - _
               (NullReplace.NDec(zenzenkiRangeKenKasetsuKeihiDataRow(0)("HasseiGaku" + i.ToString)) + _
                NullReplace.NDec(zenzenkiRangeKenDoryokuyoKonetsuhiDataRow(0)("HasseiGaku" + i.ToString)) + _
                NullReplace.NDec(zenzenkiRangeKenUnpanhiDataRow(0)("HasseiGaku" + i.ToString)) + _
                NullReplace.NDec(zenzenkiRangeKenKikaitoKeihiDataRow(0)("HasseiGaku" + i.ToString)) + _
                NullReplace.NDec(zenzenkiRangeKenSekkeihiDataRow(0)("HasseiGaku" + i.ToString)) + _
                NullReplace.NDec(zenzenkiRangeKenRomuKanrihiDataRow(0)("HasseiGaku" + i.ToString)) + _
                NullReplace.NDec(zenzenkiRangeKenKeihiJinkenhiDataRow(0)("HasseiGaku" + i.ToString)) + _
                NullReplace.NDec(zenzenkiRangeSeiShomohinhiDataRow(0)("HasseiGaku" + i.ToString)) + _
                NullReplace.NDec(zenzenkiRangeKenHoshohiDataRow(0)("HasseiGaku" + i.ToString)))

            ' The zenzenki residual for "Zandaka{i}", the last of the four per-month columns.
            zenzenkiSonotaKeihiGokeiRow("Zandaka" + i.ToString) = _
                NullReplace.NDec(zenzenkiKeihiDataRow(0)("Zandaka" + i.ToString)) - _
               (NullReplace.NDec(zenzenkiRangeKenKasetsuKeihiDataRow(0)("Zandaka" + i.ToString)) + _
                NullReplace.NDec(zenzenkiRangeKenDoryokuyoKonetsuhiDataRow(0)("Zandaka" + i.ToString)) + _
                NullReplace.NDec(zenzenkiRangeKenUnpanhiDataRow(0)("Zandaka" + i.ToString)) + _
                NullReplace.NDec(zenzenkiRangeKenKikaitoKeihiDataRow(0)("Zandaka" + i.ToString)) + _
                NullReplace.NDec(zenzenkiRangeKenSekkeihiDataRow(0)("Zandaka" + i.ToString)) + _
                NullReplace.NDec(zenzenkiRangeKenRomuKanrihiDataRow(0)("Zandaka" + i.ToString)) + _
                NullReplace.NDec(zenzenkiRangeKenKeihiJinkenhiDataRow(0)("Zandaka" + i.ToString)) + _
                NullReplace.NDec(zenzenkiRangeSeiShomohinhiDataRow(0)("Zandaka" + i.ToString)) + _
                NullReplace.NDec(zenzenkiRangeKenHoshohiDataRow(0)("Zandaka" + i.ToString)))
        Next

        ' The finished zenzenki row is added to its own table.
        zenzenkiSonotaKeihiGokeiData.C_ZaiGokeiKamokuZandaka.AddC_ZaiGokeiKamokuZandakaRow(zenzenkiSonotaKeihiGokeiRow)

        ' This is the last of the three member assignments. Once the method returns normally, all
        ' three members hold one computed row each.
        zenzenkiSonotaKeihiGokeiDataRow = zenzenkiSonotaKeihiGokeiData.C_ZaiGokeiKamokuZandaka.Select()
    End Sub
#End Region
#End Region

End Class
