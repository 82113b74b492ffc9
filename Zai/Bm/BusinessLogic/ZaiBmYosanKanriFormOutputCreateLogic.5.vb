' Merges one department-total balance row into another by adding every amount column of a source
' row onto a target row. A single sign is chosen first: it is +1 unless a report-order settings
' row matches the source row's GokeiNaibuID with GyoKbn "0" and KamokuTotalSeifuKbn "M", in which
' case it is -1. That one sign is then applied to all 156 amount columns: twelve groups of
' thirteen indexed columns, six groups with the KessanNashi suffix and six without. The target row
' is changed in place and returned, and the source row is only read.
Imports System.Data.SqlClient

Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Gt.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Zai.Ms.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Ms.Data


Partial Public Class ZaiBmYosanKanriFormOutputCreateLogic
    Inherits Jalnorex.Ixvorio.Framework.BusinessLogic.BusinessLogicBase

    ''' <summary>
    ''' 部門合計残高データの連結元行の金額を連結先行に加算する
    ''' </summary>
    ''' <param name="targetRow">連結先行</param>
    ''' <param name="sourceRow">連結元行</param>
    ''' <param name="chohyoOrderExRow">帳票出力順序設定データの行（加算時の符号判定用）</param>
    Private Function JoinBumonGokeiZandakaData _
            (ByVal targetRow As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow, _
             ByVal sourceRow As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow, _
             ByVal chohyoOrderExRow() As Jalnorex.Ixvorio.Zai.Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow) _
            As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow
        ' 値の符号（加算値の乗数用）
        Dim sign As Decimal = 1
        ' Scans the settings rows in order to pick the sign for the whole merge. An empty array
        ' leaves the sign at +1, so the source is added unchanged. A Nothing array fails at
        ' .Length before any column is touched.
        For i As Integer = 0 To chohyoOrderExRow.Length - 1
            ' AndAlso evaluates the ID comparison first, so the two string checks run only for
            ' settings rows that point at this source row's total ID. All three conditions must
            ' hold. A matching ID with any other GyoKbn or KamokuTotalSeifuKbn keeps the sign at
            ' +1.
            If ( _
                    sourceRow.GokeiNaibuID = chohyoOrderExRow(i).InyoKamokuNaibuID AndAlso _
                    chohyoOrderExRow(i).GyoKbn.Equals("0") AndAlso _
                    chohyoOrderExRow(i).KamokuTotalSeifuKbn.Equals("M") _
                ) Then
                ' With -1 every source amount is subtracted instead of added. For example, a
                ' target Zandaka1 of 500 and a source Zandaka1 of 200 gives 300 rather than 700.
                sign = -1
                ' The sign can only move from +1 to -1, so later matches could not change the
                ' result. Leaving the loop only stops the scan once the sign is settled.
                Exit For
            End If
        Next
        ' 借方発生額１：結合計算
        targetRow.KarikataHasseiGaku1KessanNashi += sourceRow.KarikataHasseiGaku1KessanNashi * sign
        ' Each column is updated with its running value plus the signed source value. Repeated
        ' calls with different source rows therefore accumulate into the same target, and passing
        ' the same source twice counts it twice.
        targetRow.KarikataHasseiGaku2KessanNashi += sourceRow.KarikataHasseiGaku2KessanNashi * sign
        targetRow.KarikataHasseiGaku3KessanNashi += sourceRow.KarikataHasseiGaku3KessanNashi * sign
        targetRow.KarikataHasseiGaku4KessanNashi += sourceRow.KarikataHasseiGaku4KessanNashi * sign
        targetRow.KarikataHasseiGaku5KessanNashi += sourceRow.KarikataHasseiGaku5KessanNashi * sign
        targetRow.KarikataHasseiGaku6KessanNashi += sourceRow.KarikataHasseiGaku6KessanNashi * sign

        ' Indices 7 and 8 follow the same pattern as the rest. The blank-line grouping does not
        ' change how they are combined.
        targetRow.KarikataHasseiGaku7KessanNashi += sourceRow.KarikataHasseiGaku7KessanNashi * sign
        targetRow.KarikataHasseiGaku8KessanNashi += sourceRow.KarikataHasseiGaku8KessanNashi * sign

        ' Indices run from 1 to 13 in every group. A column added to the row type has to be added
        ' to each of the twelve groups by hand, or it keeps the target's value alone.
        targetRow.KarikataHasseiGaku9KessanNashi += sourceRow.KarikataHasseiGaku9KessanNashi * sign
        targetRow.KarikataHasseiGaku10KessanNashi += sourceRow.KarikataHasseiGaku10KessanNashi * sign
        targetRow.KarikataHasseiGaku11KessanNashi += sourceRow.KarikataHasseiGaku11KessanNashi * sign
        targetRow.KarikataHasseiGaku12KessanNashi += sourceRow.KarikataHasseiGaku12KessanNashi * sign
        targetRow.KarikataHasseiGaku13KessanNashi += sourceRow.KarikataHasseiGaku13KessanNashi * sign
        ' 貸方発生額１：結合計算
        targetRow.KashikataHasseiGaku1KessanNashi += sourceRow.KashikataHasseiGaku1KessanNashi * sign
        ' Credit columns take the same sign as the debit columns. A negated source reduces both
        ' sides rather than moving amounts from one side to the other.
        targetRow.KashikataHasseiGaku2KessanNashi += sourceRow.KashikataHasseiGaku2KessanNashi * sign
        targetRow.KashikataHasseiGaku3KessanNashi += sourceRow.KashikataHasseiGaku3KessanNashi * sign
        targetRow.KashikataHasseiGaku4KessanNashi += sourceRow.KashikataHasseiGaku4KessanNashi * sign
        targetRow.KashikataHasseiGaku5KessanNashi += sourceRow.KashikataHasseiGaku5KessanNashi * sign
        targetRow.KashikataHasseiGaku6KessanNashi += sourceRow.KashikataHasseiGaku6KessanNashi * sign

        targetRow.KashikataHasseiGaku7KessanNashi += sourceRow.KashikataHasseiGaku7KessanNashi * sign
        targetRow.KashikataHasseiGaku8KessanNashi += sourceRow.KashikataHasseiGaku8KessanNashi * sign

        targetRow.KashikataHasseiGaku9KessanNashi += sourceRow.KashikataHasseiGaku9KessanNashi * sign
        targetRow.KashikataHasseiGaku10KessanNashi += sourceRow.KashikataHasseiGaku10KessanNashi * sign
        targetRow.KashikataHasseiGaku11KessanNashi += sourceRow.KashikataHasseiGaku11KessanNashi * sign
        targetRow.KashikataHasseiGaku12KessanNashi += sourceRow.KashikataHasseiGaku12KessanNashi * sign
        targetRow.KashikataHasseiGaku13KessanNashi += sourceRow.KashikataHasseiGaku13KessanNashi * sign
        ' 発生額１：結合計算
        targetRow.HasseiGaku1KessanNashi += sourceRow.HasseiGaku1KessanNashi * sign
        ' These columns are summed directly, not recomputed from the debit and credit columns.
        ' Because every column uses the same sign, any linear relation that holds in both rows
        ' still holds after the merge. For example, if both rows have HasseiGaku1 =
        ' KarikataHasseiGaku1 − KashikataHasseiGaku1, the target still does.
        targetRow.HasseiGaku2KessanNashi += sourceRow.HasseiGaku2KessanNashi * sign
        targetRow.HasseiGaku3KessanNashi += sourceRow.HasseiGaku3KessanNashi * sign
        targetRow.HasseiGaku4KessanNashi += sourceRow.HasseiGaku4KessanNashi * sign
        targetRow.HasseiGaku5KessanNashi += sourceRow.HasseiGaku5KessanNashi * sign
        targetRow.HasseiGaku6KessanNashi += sourceRow.HasseiGaku6KessanNashi * sign

        targetRow.HasseiGaku7KessanNashi += sourceRow.HasseiGaku7KessanNashi * sign
        targetRow.HasseiGaku8KessanNashi += sourceRow.HasseiGaku8KessanNashi * sign

        targetRow.HasseiGaku9KessanNashi += sourceRow.HasseiGaku9KessanNashi * sign
        targetRow.HasseiGaku10KessanNashi += sourceRow.HasseiGaku10KessanNashi * sign
        targetRow.HasseiGaku11KessanNashi += sourceRow.HasseiGaku11KessanNashi * sign
        targetRow.HasseiGaku12KessanNashi += sourceRow.HasseiGaku12KessanNashi * sign
        targetRow.HasseiGaku13KessanNashi += sourceRow.HasseiGaku13KessanNashi * sign
        ' 残高１：結合計算
        targetRow.Zandaka1KessanNashi += sourceRow.Zandaka1KessanNashi * sign
        ' Balances are combined the same way as period amounts. For example, a target of 1,000 and
        ' a source of 250 give 1,250 with sign +1 or 750 with sign -1.
        targetRow.Zandaka2KessanNashi += sourceRow.Zandaka2KessanNashi * sign
        targetRow.Zandaka3KessanNashi += sourceRow.Zandaka3KessanNashi * sign
        targetRow.Zandaka4KessanNashi += sourceRow.Zandaka4KessanNashi * sign
        targetRow.Zandaka5KessanNashi += sourceRow.Zandaka5KessanNashi * sign
        targetRow.Zandaka6KessanNashi += sourceRow.Zandaka6KessanNashi * sign

        targetRow.Zandaka7KessanNashi += sourceRow.Zandaka7KessanNashi * sign
        targetRow.Zandaka8KessanNashi += sourceRow.Zandaka8KessanNashi * sign

        targetRow.Zandaka9KessanNashi += sourceRow.Zandaka9KessanNashi * sign
        targetRow.Zandaka10KessanNashi += sourceRow.Zandaka10KessanNashi * sign
        targetRow.Zandaka11KessanNashi += sourceRow.Zandaka11KessanNashi * sign
        targetRow.Zandaka12KessanNashi += sourceRow.Zandaka12KessanNashi * sign
        targetRow.Zandaka13KessanNashi += sourceRow.Zandaka13KessanNashi * sign
        ' 配賦発生額１：結合計算
        targetRow.HaifuHasseiGaku1KessanNashi += sourceRow.HaifuHasseiGaku1KessanNashi * sign
        ' The allocation amounts follow the same signed addition. No separate rule applies to
        ' them.
        targetRow.HaifuHasseiGaku2KessanNashi += sourceRow.HaifuHasseiGaku2KessanNashi * sign
        targetRow.HaifuHasseiGaku3KessanNashi += sourceRow.HaifuHasseiGaku3KessanNashi * sign
        targetRow.HaifuHasseiGaku4KessanNashi += sourceRow.HaifuHasseiGaku4KessanNashi * sign
        targetRow.HaifuHasseiGaku5KessanNashi += sourceRow.HaifuHasseiGaku5KessanNashi * sign
        targetRow.HaifuHasseiGaku6KessanNashi += sourceRow.HaifuHasseiGaku6KessanNashi * sign

        targetRow.HaifuHasseiGaku7KessanNashi += sourceRow.HaifuHasseiGaku7KessanNashi * sign
        targetRow.HaifuHasseiGaku8KessanNashi += sourceRow.HaifuHasseiGaku8KessanNashi * sign

        targetRow.HaifuHasseiGaku9KessanNashi += sourceRow.HaifuHasseiGaku9KessanNashi * sign
        targetRow.HaifuHasseiGaku10KessanNashi += sourceRow.HaifuHasseiGaku10KessanNashi * sign
        targetRow.HaifuHasseiGaku11KessanNashi += sourceRow.HaifuHasseiGaku11KessanNashi * sign
        targetRow.HaifuHasseiGaku12KessanNashi += sourceRow.HaifuHasseiGaku12KessanNashi * sign
        targetRow.HaifuHasseiGaku13KessanNashi += sourceRow.HaifuHasseiGaku13KessanNashi * sign
        ' 配賦累計額１：結合計算
        targetRow.HaifuRuikeiGaku1KessanNashi += sourceRow.HaifuRuikeiGaku1KessanNashi * sign
        ' Cumulative allocation columns are summed column by column like every other group. They
        ' are not rebuilt by accumulating the allocation amounts above, so each index keeps its
        ' own running sum.
        targetRow.HaifuRuikeiGaku2KessanNashi += sourceRow.HaifuRuikeiGaku2KessanNashi * sign
        targetRow.HaifuRuikeiGaku3KessanNashi += sourceRow.HaifuRuikeiGaku3KessanNashi * sign
        targetRow.HaifuRuikeiGaku4KessanNashi += sourceRow.HaifuRuikeiGaku4KessanNashi * sign
        targetRow.HaifuRuikeiGaku5KessanNashi += sourceRow.HaifuRuikeiGaku5KessanNashi * sign
        targetRow.HaifuRuikeiGaku6KessanNashi += sourceRow.HaifuRuikeiGaku6KessanNashi * sign

        targetRow.HaifuRuikeiGaku7KessanNashi += sourceRow.HaifuRuikeiGaku7KessanNashi * sign
        targetRow.HaifuRuikeiGaku8KessanNashi += sourceRow.HaifuRuikeiGaku8KessanNashi * sign

        targetRow.HaifuRuikeiGaku9KessanNashi += sourceRow.HaifuRuikeiGaku9KessanNashi * sign
        targetRow.HaifuRuikeiGaku10KessanNashi += sourceRow.HaifuRuikeiGaku10KessanNashi * sign
        targetRow.HaifuRuikeiGaku11KessanNashi += sourceRow.HaifuRuikeiGaku11KessanNashi * sign
        targetRow.HaifuRuikeiGaku12KessanNashi += sourceRow.HaifuRuikeiGaku12KessanNashi * sign
        targetRow.HaifuRuikeiGaku13KessanNashi += sourceRow.HaifuRuikeiGaku13KessanNashi * sign
        ' 借方発生額２：結合計算
        targetRow.KarikataHasseiGaku1 += sourceRow.KarikataHasseiGaku1 * sign
        ' From here the six groups repeat without the KessanNashi suffix. They use the same sign
        ' and the same thirteen indices as the suffixed set. Both sets are updated on every call,
        ' so they stay merged from the same source row.
        targetRow.KarikataHasseiGaku2 += sourceRow.KarikataHasseiGaku2 * sign
        targetRow.KarikataHasseiGaku3 += sourceRow.KarikataHasseiGaku3 * sign
        targetRow.KarikataHasseiGaku4 += sourceRow.KarikataHasseiGaku4 * sign
        targetRow.KarikataHasseiGaku5 += sourceRow.KarikataHasseiGaku5 * sign
        targetRow.KarikataHasseiGaku6 += sourceRow.KarikataHasseiGaku6 * sign

        targetRow.KarikataHasseiGaku7 += sourceRow.KarikataHasseiGaku7 * sign
        targetRow.KarikataHasseiGaku8 += sourceRow.KarikataHasseiGaku8 * sign

        targetRow.KarikataHasseiGaku9 += sourceRow.KarikataHasseiGaku9 * sign
        targetRow.KarikataHasseiGaku10 += sourceRow.KarikataHasseiGaku10 * sign
        targetRow.KarikataHasseiGaku11 += sourceRow.KarikataHasseiGaku11 * sign
        targetRow.KarikataHasseiGaku12 += sourceRow.KarikataHasseiGaku12 * sign
        targetRow.KarikataHasseiGaku13 += sourceRow.KarikataHasseiGaku13 * sign
        ' 貸方発生額２：結合計算
        targetRow.KashikataHasseiGaku1 += sourceRow.KashikataHasseiGaku1 * sign
        ' This set's credit columns mirror its debit columns and use the same sign.
        targetRow.KashikataHasseiGaku2 += sourceRow.KashikataHasseiGaku2 * sign
        targetRow.KashikataHasseiGaku3 += sourceRow.KashikataHasseiGaku3 * sign
        targetRow.KashikataHasseiGaku4 += sourceRow.KashikataHasseiGaku4 * sign
        targetRow.KashikataHasseiGaku5 += sourceRow.KashikataHasseiGaku5 * sign
        targetRow.KashikataHasseiGaku6 += sourceRow.KashikataHasseiGaku6 * sign

        targetRow.KashikataHasseiGaku7 += sourceRow.KashikataHasseiGaku7 * sign
        targetRow.KashikataHasseiGaku8 += sourceRow.KashikataHasseiGaku8 * sign

        targetRow.KashikataHasseiGaku9 += sourceRow.KashikataHasseiGaku9 * sign
        targetRow.KashikataHasseiGaku10 += sourceRow.KashikataHasseiGaku10 * sign
        targetRow.KashikataHasseiGaku11 += sourceRow.KashikataHasseiGaku11 * sign
        targetRow.KashikataHasseiGaku12 += sourceRow.KashikataHasseiGaku12 * sign
        targetRow.KashikataHasseiGaku13 += sourceRow.KashikataHasseiGaku13 * sign
        ' 発生額２：結合計算
        targetRow.HasseiGaku1 += sourceRow.HasseiGaku1 * sign
        ' These amounts are summed directly. They keep any linear relation shared by both rows, as
        ' in the suffixed set.
        targetRow.HasseiGaku2 += sourceRow.HasseiGaku2 * sign
        targetRow.HasseiGaku3 += sourceRow.HasseiGaku3 * sign
        targetRow.HasseiGaku4 += sourceRow.HasseiGaku4 * sign
        targetRow.HasseiGaku5 += sourceRow.HasseiGaku5 * sign
        targetRow.HasseiGaku6 += sourceRow.HasseiGaku6 * sign

        targetRow.HasseiGaku7 += sourceRow.HasseiGaku7 * sign
        targetRow.HasseiGaku8 += sourceRow.HasseiGaku8 * sign

        targetRow.HasseiGaku9 += sourceRow.HasseiGaku9 * sign
        targetRow.HasseiGaku10 += sourceRow.HasseiGaku10 * sign
        targetRow.HasseiGaku11 += sourceRow.HasseiGaku11 * sign
        targetRow.HasseiGaku12 += sourceRow.HasseiGaku12 * sign
        targetRow.HasseiGaku13 += sourceRow.HasseiGaku13 * sign
        ' 残高２：結合計算
        targetRow.Zandaka1 += sourceRow.Zandaka1 * sign
        ' For example, with a target Zandaka13 of 40, a source Zandaka13 of 60 and sign -1, the
        ' result is -20. Negative results are kept as they come out.
        targetRow.Zandaka2 += sourceRow.Zandaka2 * sign
        targetRow.Zandaka3 += sourceRow.Zandaka3 * sign
        targetRow.Zandaka4 += sourceRow.Zandaka4 * sign
        targetRow.Zandaka5 += sourceRow.Zandaka5 * sign
        targetRow.Zandaka6 += sourceRow.Zandaka6 * sign

        targetRow.Zandaka7 += sourceRow.Zandaka7 * sign
        targetRow.Zandaka8 += sourceRow.Zandaka8 * sign

        targetRow.Zandaka9 += sourceRow.Zandaka9 * sign
        targetRow.Zandaka10 += sourceRow.Zandaka10 * sign
        targetRow.Zandaka11 += sourceRow.Zandaka11 * sign
        targetRow.Zandaka12 += sourceRow.Zandaka12 * sign
        targetRow.Zandaka13 += sourceRow.Zandaka13 * sign
        ' 配賦発生額２：結合計算
        targetRow.HaifuHasseiGaku1 += sourceRow.HaifuHasseiGaku1 * sign
        ' This set's allocation amounts are handled like the suffixed ones above.
        targetRow.HaifuHasseiGaku2 += sourceRow.HaifuHasseiGaku2 * sign
        targetRow.HaifuHasseiGaku3 += sourceRow.HaifuHasseiGaku3 * sign
        targetRow.HaifuHasseiGaku4 += sourceRow.HaifuHasseiGaku4 * sign
        targetRow.HaifuHasseiGaku5 += sourceRow.HaifuHasseiGaku5 * sign
        targetRow.HaifuHasseiGaku6 += sourceRow.HaifuHasseiGaku6 * sign

        targetRow.HaifuHasseiGaku7 += sourceRow.HaifuHasseiGaku7 * sign
        targetRow.HaifuHasseiGaku8 += sourceRow.HaifuHasseiGaku8 * sign

        targetRow.HaifuHasseiGaku9 += sourceRow.HaifuHasseiGaku9 * sign
        targetRow.HaifuHasseiGaku10 += sourceRow.HaifuHasseiGaku10 * sign
        targetRow.HaifuHasseiGaku11 += sourceRow.HaifuHasseiGaku11 * sign
        targetRow.HaifuHasseiGaku12 += sourceRow.HaifuHasseiGaku12 * sign
        targetRow.HaifuHasseiGaku13 += sourceRow.HaifuHasseiGaku13 * sign
        ' 配賦累計額２：結合計算
        targetRow.HaifuRuikeiGaku1 += sourceRow.HaifuRuikeiGaku1 * sign
        ' These are the last thirteen of the 156 columns. Any column not listed in these groups
        ' keeps the target's value and ignores the source.
        targetRow.HaifuRuikeiGaku2 += sourceRow.HaifuRuikeiGaku2 * sign
        targetRow.HaifuRuikeiGaku3 += sourceRow.HaifuRuikeiGaku3 * sign
        targetRow.HaifuRuikeiGaku4 += sourceRow.HaifuRuikeiGaku4 * sign
        targetRow.HaifuRuikeiGaku5 += sourceRow.HaifuRuikeiGaku5 * sign
        targetRow.HaifuRuikeiGaku6 += sourceRow.HaifuRuikeiGaku6 * sign

        targetRow.HaifuRuikeiGaku7 += sourceRow.HaifuRuikeiGaku7 * sign
        targetRow.HaifuRuikeiGaku8 += sourceRow.HaifuRuikeiGaku8 * sign

        targetRow.HaifuRuikeiGaku9 += sourceRow.HaifuRuikeiGaku9 * sign
        targetRow.HaifuRuikeiGaku10 += sourceRow.HaifuRuikeiGaku10 * sign
        targetRow.HaifuRuikeiGaku11 += sourceRow.HaifuRuikeiGaku11 * sign
        targetRow.HaifuRuikeiGaku12 += sourceRow.HaifuRuikeiGaku12 * sign
        targetRow.HaifuRuikeiGaku13 += sourceRow.HaifuRuikeiGaku13 * sign

        ' Returns the same object that was passed in as targetRow, which has already been changed.
        ' Callers that discard the return value still see the merged amounts, while sourceRow is
        ' left as it was.
        Return targetRow
    End Function

End Class
