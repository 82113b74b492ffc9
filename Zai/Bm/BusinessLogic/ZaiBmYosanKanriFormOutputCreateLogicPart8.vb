' Folds one total-account balance row into another for the form output logic, subtracting it
' instead of adding when the report-order master marks it that way. The method first scans the
' chohyoOrderExRow array once to choose a sign of 1 or -1 for the source row. It then applies that
' sign to the KishuZandaka column and to four columns (Karikata, Kashikata, Hassei, Zandaka) in
' each numbered slot 1 to 13, first for the KessanNashi set and then for the plain set. The target
' row is changed in place and also returned, so a caller can accumulate several source rows into
' one target by calling this repeatedly with the same target.
Imports System
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Bm.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

Partial Public Class ZaiBmYosanKanriFormOutputCreateLogic
    Inherits BusinessLogicBase

#Region "<<< 拡張インポート開始 >>>"
#End Region

#Region "JoinGokeiKamokuZandakaData"
    ''' <summary>
    ''' 合計科目残高データをジョインします
    ''' </summary>
    ''' <param name="targetRow">ターゲット行</param>
    ''' <param name="sourceRow">ソース行</param>
    ''' <param name="chohyoOrderExRow">帳票順・開示科目マスタデータ行</param>
    Private Function JoinGokeiKamokuZandakaData(ByVal targetRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow, ByVal sourceRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow, ByVal chohyoOrderExRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow()) As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

        ' Starts as 1 so the source row is added unchanged whenever no master row matches,
        ' including when chohyoOrderExRow is an empty array and the loop body never runs.
        Dim sign As Decimal = 1

        ' Linear scan over the master rows; the order of the array only matters for which matching
        ' row is found first, and since every match yields the same sign the result does not
        ' depend on it.
        For i As Integer = 0 To chohyoOrderExRow.Length - 1

            ' A master row flips the sign only when all three tests hold: its InyoKamokuNaibuID
            ' equals the source row's GokeiNaibuID, its GyoKbn is exactly "0", and its
            ' KamokuTotalSeifuKbn is exactly "M". String.Equals is an ordinal, case-sensitive
            ' comparison, so "m" or " M" does not match and leaves the sign at 1.
            If sourceRow.GokeiNaibuID = chohyoOrderExRow(i).InyoKamokuNaibuID _
                AndAlso chohyoOrderExRow(i).GyoKbn.Equals("0") _
                AndAlso chohyoOrderExRow(i).KamokuTotalSeifuKbn.Equals("M") Then

                ' The sign is assigned rather than multiplied, so several matching master rows
                ' still give -1 and never flip it back to 1.
                sign = -1
                ' Stops at the first match because later rows cannot change the outcome; this only
                ' saves work.
                Exit For

            End If

        Next i

        ' Each assignment reads the target's current value before writing it, and every column is
        ' handled on its own, so the order of these statements does not affect the result.
        ' Example: target KishuZandaka 1000 and source 300 give 1300 with sign 1 and 700 with sign
        ' -1.
        targetRow.KishuZandaka = targetRow.KishuZandaka + sourceRow.KishuZandaka * sign

        ' Slot 1 of the KessanNashi set: all four columns take the same signed addition. If the
        ' caller passes the same row object as both target and source, each column becomes double
        ' its value with sign 1, or zero with sign -1.
        targetRow.KarikataHasseiGaku1KessanNashi = targetRow.KarikataHasseiGaku1KessanNashi + sourceRow.KarikataHasseiGaku1KessanNashi * sign
        targetRow.KashikataHasseiGaku1KessanNashi = targetRow.KashikataHasseiGaku1KessanNashi + sourceRow.KashikataHasseiGaku1KessanNashi * sign
        targetRow.HasseiGaku1KessanNashi = targetRow.HasseiGaku1KessanNashi + sourceRow.HasseiGaku1KessanNashi * sign
        targetRow.Zandaka1KessanNashi = targetRow.Zandaka1KessanNashi + sourceRow.Zandaka1KessanNashi * sign

        ' Slot 2 follows the same pattern; every slot must list all four columns, or that slot's
        ' totals would stop matching the others after a merge.
        targetRow.KarikataHasseiGaku2KessanNashi = targetRow.KarikataHasseiGaku2KessanNashi + sourceRow.KarikataHasseiGaku2KessanNashi * sign
        targetRow.KashikataHasseiGaku2KessanNashi = targetRow.KashikataHasseiGaku2KessanNashi + sourceRow.KashikataHasseiGaku2KessanNashi * sign
        targetRow.HasseiGaku2KessanNashi = targetRow.HasseiGaku2KessanNashi + sourceRow.HasseiGaku2KessanNashi * sign
        targetRow.Zandaka2KessanNashi = targetRow.Zandaka2KessanNashi + sourceRow.Zandaka2KessanNashi * sign

        ' Slot 3 of the KessanNashi set, same signed addition.
        targetRow.KarikataHasseiGaku3KessanNashi = targetRow.KarikataHasseiGaku3KessanNashi + sourceRow.KarikataHasseiGaku3KessanNashi * sign
        targetRow.KashikataHasseiGaku3KessanNashi = targetRow.KashikataHasseiGaku3KessanNashi + sourceRow.KashikataHasseiGaku3KessanNashi * sign
        targetRow.HasseiGaku3KessanNashi = targetRow.HasseiGaku3KessanNashi + sourceRow.HasseiGaku3KessanNashi * sign
        targetRow.Zandaka3KessanNashi = targetRow.Zandaka3KessanNashi + sourceRow.Zandaka3KessanNashi * sign

        ' Slot 4 of the KessanNashi set. A new column added to the row type is not merged unless a
        ' line is added here for it.
        targetRow.KarikataHasseiGaku4KessanNashi = targetRow.KarikataHasseiGaku4KessanNashi + sourceRow.KarikataHasseiGaku4KessanNashi * sign
        targetRow.KashikataHasseiGaku4KessanNashi = targetRow.KashikataHasseiGaku4KessanNashi + sourceRow.KashikataHasseiGaku4KessanNashi * sign
        targetRow.HasseiGaku4KessanNashi = targetRow.HasseiGaku4KessanNashi + sourceRow.HasseiGaku4KessanNashi * sign
        targetRow.Zandaka4KessanNashi = targetRow.Zandaka4KessanNashi + sourceRow.Zandaka4KessanNashi * sign

        ' Slot 5 of the KessanNashi set, same signed addition.
        targetRow.KarikataHasseiGaku5KessanNashi = targetRow.KarikataHasseiGaku5KessanNashi + sourceRow.KarikataHasseiGaku5KessanNashi * sign
        targetRow.KashikataHasseiGaku5KessanNashi = targetRow.KashikataHasseiGaku5KessanNashi + sourceRow.KashikataHasseiGaku5KessanNashi * sign
        targetRow.HasseiGaku5KessanNashi = targetRow.HasseiGaku5KessanNashi + sourceRow.HasseiGaku5KessanNashi * sign
        targetRow.Zandaka5KessanNashi = targetRow.Zandaka5KessanNashi + sourceRow.Zandaka5KessanNashi * sign

        ' Slot 6 of the KessanNashi set, same signed addition.
        targetRow.KarikataHasseiGaku6KessanNashi = targetRow.KarikataHasseiGaku6KessanNashi + sourceRow.KarikataHasseiGaku6KessanNashi * sign
        targetRow.KashikataHasseiGaku6KessanNashi = targetRow.KashikataHasseiGaku6KessanNashi + sourceRow.KashikataHasseiGaku6KessanNashi * sign
        targetRow.HasseiGaku6KessanNashi = targetRow.HasseiGaku6KessanNashi + sourceRow.HasseiGaku6KessanNashi * sign
        targetRow.Zandaka6KessanNashi = targetRow.Zandaka6KessanNashi + sourceRow.Zandaka6KessanNashi * sign

        ' Slot 7 of the KessanNashi set, same signed addition.
        targetRow.KarikataHasseiGaku7KessanNashi = targetRow.KarikataHasseiGaku7KessanNashi + sourceRow.KarikataHasseiGaku7KessanNashi * sign
        targetRow.KashikataHasseiGaku7KessanNashi = targetRow.KashikataHasseiGaku7KessanNashi + sourceRow.KashikataHasseiGaku7KessanNashi * sign
        targetRow.HasseiGaku7KessanNashi = targetRow.HasseiGaku7KessanNashi + sourceRow.HasseiGaku7KessanNashi * sign
        targetRow.Zandaka7KessanNashi = targetRow.Zandaka7KessanNashi + sourceRow.Zandaka7KessanNashi * sign

        ' Slot 8 of the KessanNashi set, same signed addition.
        targetRow.KarikataHasseiGaku8KessanNashi = targetRow.KarikataHasseiGaku8KessanNashi + sourceRow.KarikataHasseiGaku8KessanNashi * sign
        targetRow.KashikataHasseiGaku8KessanNashi = targetRow.KashikataHasseiGaku8KessanNashi + sourceRow.KashikataHasseiGaku8KessanNashi * sign
        targetRow.HasseiGaku8KessanNashi = targetRow.HasseiGaku8KessanNashi + sourceRow.HasseiGaku8KessanNashi * sign
        targetRow.Zandaka8KessanNashi = targetRow.Zandaka8KessanNashi + sourceRow.Zandaka8KessanNashi * sign

        ' Slot 9 of the KessanNashi set, same signed addition.
        targetRow.KarikataHasseiGaku9KessanNashi = targetRow.KarikataHasseiGaku9KessanNashi + sourceRow.KarikataHasseiGaku9KessanNashi * sign
        targetRow.KashikataHasseiGaku9KessanNashi = targetRow.KashikataHasseiGaku9KessanNashi + sourceRow.KashikataHasseiGaku9KessanNashi * sign
        targetRow.HasseiGaku9KessanNashi = targetRow.HasseiGaku9KessanNashi + sourceRow.HasseiGaku9KessanNashi * sign
        targetRow.Zandaka9KessanNashi = targetRow.Zandaka9KessanNashi + sourceRow.Zandaka9KessanNashi * sign

        ' Slot 10 of the KessanNashi set, same signed addition.
        targetRow.KarikataHasseiGaku10KessanNashi = targetRow.KarikataHasseiGaku10KessanNashi + sourceRow.KarikataHasseiGaku10KessanNashi * sign
        targetRow.KashikataHasseiGaku10KessanNashi = targetRow.KashikataHasseiGaku10KessanNashi + sourceRow.KashikataHasseiGaku10KessanNashi * sign
        targetRow.HasseiGaku10KessanNashi = targetRow.HasseiGaku10KessanNashi + sourceRow.HasseiGaku10KessanNashi * sign
        targetRow.Zandaka10KessanNashi = targetRow.Zandaka10KessanNashi + sourceRow.Zandaka10KessanNashi * sign

        ' Slot 11 of the KessanNashi set, same signed addition.
        targetRow.KarikataHasseiGaku11KessanNashi = targetRow.KarikataHasseiGaku11KessanNashi + sourceRow.KarikataHasseiGaku11KessanNashi * sign
        targetRow.KashikataHasseiGaku11KessanNashi = targetRow.KashikataHasseiGaku11KessanNashi + sourceRow.KashikataHasseiGaku11KessanNashi * sign
        targetRow.HasseiGaku11KessanNashi = targetRow.HasseiGaku11KessanNashi + sourceRow.HasseiGaku11KessanNashi * sign
        targetRow.Zandaka11KessanNashi = targetRow.Zandaka11KessanNashi + sourceRow.Zandaka11KessanNashi * sign

        ' Slot 12 of the KessanNashi set, same signed addition.
        targetRow.KarikataHasseiGaku12KessanNashi = targetRow.KarikataHasseiGaku12KessanNashi + sourceRow.KarikataHasseiGaku12KessanNashi * sign
        targetRow.KashikataHasseiGaku12KessanNashi = targetRow.KashikataHasseiGaku12KessanNashi + sourceRow.KashikataHasseiGaku12KessanNashi * sign
        targetRow.HasseiGaku12KessanNashi = targetRow.HasseiGaku12KessanNashi + sourceRow.HasseiGaku12KessanNashi * sign
        targetRow.Zandaka12KessanNashi = targetRow.Zandaka12KessanNashi + sourceRow.Zandaka12KessanNashi * sign

        ' Slot 13, the last of the KessanNashi set; the plain set below repeats slots 1 to 13 with
        ' the same sign.
        targetRow.KarikataHasseiGaku13KessanNashi = targetRow.KarikataHasseiGaku13KessanNashi + sourceRow.KarikataHasseiGaku13KessanNashi * sign
        targetRow.KashikataHasseiGaku13KessanNashi = targetRow.KashikataHasseiGaku13KessanNashi + sourceRow.KashikataHasseiGaku13KessanNashi * sign
        targetRow.HasseiGaku13KessanNashi = targetRow.HasseiGaku13KessanNashi + sourceRow.HasseiGaku13KessanNashi * sign
        targetRow.Zandaka13KessanNashi = targetRow.Zandaka13KessanNashi + sourceRow.Zandaka13KessanNashi * sign

        ' Plain set slot 1. It uses the same sign as the KessanNashi set, so both sets of a merged
        ' row always move in the same direction. Example: plain Zandaka1 of 500 on the target and
        ' 200 on a subtracted source gives 300.
        targetRow.KarikataHasseiGaku1 = targetRow.KarikataHasseiGaku1 + sourceRow.KarikataHasseiGaku1 * sign
        targetRow.KashikataHasseiGaku1 = targetRow.KashikataHasseiGaku1 + sourceRow.KashikataHasseiGaku1 * sign
        targetRow.HasseiGaku1 = targetRow.HasseiGaku1 + sourceRow.HasseiGaku1 * sign
        targetRow.Zandaka1 = targetRow.Zandaka1 + sourceRow.Zandaka1 * sign

        ' Plain set slot 2, same signed addition.
        targetRow.KarikataHasseiGaku2 = targetRow.KarikataHasseiGaku2 + sourceRow.KarikataHasseiGaku2 * sign
        targetRow.KashikataHasseiGaku2 = targetRow.KashikataHasseiGaku2 + sourceRow.KashikataHasseiGaku2 * sign
        targetRow.HasseiGaku2 = targetRow.HasseiGaku2 + sourceRow.HasseiGaku2 * sign
        targetRow.Zandaka2 = targetRow.Zandaka2 + sourceRow.Zandaka2 * sign

        ' Plain set slot 3, same signed addition.
        targetRow.KarikataHasseiGaku3 = targetRow.KarikataHasseiGaku3 + sourceRow.KarikataHasseiGaku3 * sign
        targetRow.KashikataHasseiGaku3 = targetRow.KashikataHasseiGaku3 + sourceRow.KashikataHasseiGaku3 * sign
        targetRow.HasseiGaku3 = targetRow.HasseiGaku3 + sourceRow.HasseiGaku3 * sign
        targetRow.Zandaka3 = targetRow.Zandaka3 + sourceRow.Zandaka3 * sign

        ' Plain set slot 4, same signed addition.
        targetRow.KarikataHasseiGaku4 = targetRow.KarikataHasseiGaku4 + sourceRow.KarikataHasseiGaku4 * sign
        targetRow.KashikataHasseiGaku4 = targetRow.KashikataHasseiGaku4 + sourceRow.KashikataHasseiGaku4 * sign
        targetRow.HasseiGaku4 = targetRow.HasseiGaku4 + sourceRow.HasseiGaku4 * sign
        targetRow.Zandaka4 = targetRow.Zandaka4 + sourceRow.Zandaka4 * sign

        ' Plain set slot 5, same signed addition.
        targetRow.KarikataHasseiGaku5 = targetRow.KarikataHasseiGaku5 + sourceRow.KarikataHasseiGaku5 * sign
        targetRow.KashikataHasseiGaku5 = targetRow.KashikataHasseiGaku5 + sourceRow.KashikataHasseiGaku5 * sign
        targetRow.HasseiGaku5 = targetRow.HasseiGaku5 + sourceRow.HasseiGaku5 * sign
        targetRow.Zandaka5 = targetRow.Zandaka5 + sourceRow.Zandaka5 * sign

        ' Plain set slot 6, same signed addition.
        targetRow.KarikataHasseiGaku6 = targetRow.KarikataHasseiGaku6 + sourceRow.KarikataHasseiGaku6 * sign
        targetRow.KashikataHasseiGaku6 = targetRow.KashikataHasseiGaku6 + sourceRow.KashikataHasseiGaku6 * sign
        targetRow.HasseiGaku6 = targetRow.HasseiGaku6 + sourceRow.HasseiGaku6 * sign
        targetRow.Zandaka6 = targetRow.Zandaka6 + sourceRow.Zandaka6 * sign

        ' Plain set slot 7, same signed addition.
        targetRow.KarikataHasseiGaku7 = targetRow.KarikataHasseiGaku7 + sourceRow.KarikataHasseiGaku7 * sign
        targetRow.KashikataHasseiGaku7 = targetRow.KashikataHasseiGaku7 + sourceRow.KashikataHasseiGaku7 * sign
        targetRow.HasseiGaku7 = targetRow.HasseiGaku7 + sourceRow.HasseiGaku7 * sign
        targetRow.Zandaka7 = targetRow.Zandaka7 + sourceRow.Zandaka7 * sign

        ' Plain set slot 8, same signed addition.
        targetRow.KarikataHasseiGaku8 = targetRow.KarikataHasseiGaku8 + sourceRow.KarikataHasseiGaku8 * sign
        targetRow.KashikataHasseiGaku8 = targetRow.KashikataHasseiGaku8 + sourceRow.KashikataHasseiGaku8 * sign
        targetRow.HasseiGaku8 = targetRow.HasseiGaku8 + sourceRow.HasseiGaku8 * sign
        targetRow.Zandaka8 = targetRow.Zandaka8 + sourceRow.Zandaka8 * sign

        ' Plain set slot 9, same signed addition.
        targetRow.KarikataHasseiGaku9 = targetRow.KarikataHasseiGaku9 + sourceRow.KarikataHasseiGaku9 * sign
        targetRow.KashikataHasseiGaku9 = targetRow.KashikataHasseiGaku9 + sourceRow.KashikataHasseiGaku9 * sign
        targetRow.HasseiGaku9 = targetRow.HasseiGaku9 + sourceRow.HasseiGaku9 * sign
        targetRow.Zandaka9 = targetRow.Zandaka9 + sourceRow.Zandaka9 * sign

        ' Plain set slot 10, same signed addition.
        targetRow.KarikataHasseiGaku10 = targetRow.KarikataHasseiGaku10 + sourceRow.KarikataHasseiGaku10 * sign
        targetRow.KashikataHasseiGaku10 = targetRow.KashikataHasseiGaku10 + sourceRow.KashikataHasseiGaku10 * sign
        targetRow.HasseiGaku10 = targetRow.HasseiGaku10 + sourceRow.HasseiGaku10 * sign
        targetRow.Zandaka10 = targetRow.Zandaka10 + sourceRow.Zandaka10 * sign

        ' Plain set slot 11, same signed addition.
        targetRow.KarikataHasseiGaku11 = targetRow.KarikataHasseiGaku11 + sourceRow.KarikataHasseiGaku11 * sign
        targetRow.KashikataHasseiGaku11 = targetRow.KashikataHasseiGaku11 + sourceRow.KashikataHasseiGaku11 * sign
        targetRow.HasseiGaku11 = targetRow.HasseiGaku11 + sourceRow.HasseiGaku11 * sign
        targetRow.Zandaka11 = targetRow.Zandaka11 + sourceRow.Zandaka11 * sign

        ' Plain set slot 12, same signed addition.
        targetRow.KarikataHasseiGaku12 = targetRow.KarikataHasseiGaku12 + sourceRow.KarikataHasseiGaku12 * sign
        targetRow.KashikataHasseiGaku12 = targetRow.KashikataHasseiGaku12 + sourceRow.KashikataHasseiGaku12 * sign
        targetRow.HasseiGaku12 = targetRow.HasseiGaku12 + sourceRow.HasseiGaku12 * sign
        targetRow.Zandaka12 = targetRow.Zandaka12 + sourceRow.Zandaka12 * sign

        ' Plain set slot 13, the last group merged; no other column of the target row is touched,
        ' so identifying fields such as GokeiNaibuID keep the target's values.
        targetRow.KarikataHasseiGaku13 = targetRow.KarikataHasseiGaku13 + sourceRow.KarikataHasseiGaku13 * sign
        targetRow.KashikataHasseiGaku13 = targetRow.KashikataHasseiGaku13 + sourceRow.KashikataHasseiGaku13 * sign
        targetRow.HasseiGaku13 = targetRow.HasseiGaku13 + sourceRow.HasseiGaku13 * sign
        targetRow.Zandaka13 = targetRow.Zandaka13 + sourceRow.Zandaka13 * sign

        ' Returns the same object that was passed in as targetRow, already changed; a caller may
        ' ignore the return value and still see the merged totals on its own reference.
        Return targetRow

    End Function
#End Region

End Class
