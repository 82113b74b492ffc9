' Folds the amounts of one C_ZaiBumonGokeiZandakaRow into another as the transfer-joining step of
' ZaiBmRengetsuOutputFormCreateLogic. JoinBumonGokeiZandakaData first picks a sign of 1 or -1 by
' scanning the chohyoOrderExRow array for an entry that cites motoRow's GokeiNaibuID. It then adds
' each motoRow amount, times that sign, into the matching column of sakiRow. The target row is
' changed in place and also returned, so callers may keep their own reference or use the result.
' motoRow is only read and never modified.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Bm.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data


Partial Public Class ZaiBmRengetsuOutputFormCreateLogic
	Inherits BusinessLogicBase
#Region " 振替情報の結合 "

	''' <summary>
	''' 振替情報の結合
	''' </summary>
	''' <param name="sakiRow">残高情報</param>
	''' <param name="motoRow">追加する残高情報</param>
	''' <param name="chohyoOrderExRow">帳票並び順情報</param>
	''' <remarks></remarks>
	Private Function JoinBumonGokeiZandakaData( _
	 ByVal sakiRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow _
	 , ByVal motoRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow _
	 , ByVal chohyoOrderExRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow() _
	 ) As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow
		' This is the sign applied to every motoRow amount. It starts at 1, so motoRow is added as
		' is when no entry flips it, including when chohyoOrderExRow is empty and the loop body
		' never runs. A Nothing array fails on Length before any column is touched.
		Dim kingaku As Decimal = 1

		' An entry qualifies only when its InyoKamokuNaibuID equals motoRow.GokeiNaibuID and its
		' GyoKbn is the string "0". Qualifying entries whose KamokuTotalSeifuKbn is not "M" leave
		' the sign at 1 and the scan goes on. One "M" entry anywhere among the qualifying ones is
		' therefore enough to make the sign -1.
		For i As Integer = 0 To chohyoOrderExRow.Length - 1
			'振替部門合計内部IDかどうか
			If motoRow.GokeiNaibuID = chohyoOrderExRow(i).InyoKamokuNaibuID And chohyoOrderExRow(i).GyoKbn.Equals("0") Then
				'科目合計正負区分がマイナスか
				If chohyoOrderExRow(i).KamokuTotalSeifuKbn.Equals("M") Then
					' A matching "M" entry subtracts motoRow from sakiRow instead of adding it,
					' and this applies to every column of the row.
					kingaku = -1
					' Once the sign is -1, nothing later in the loop resets it. Leaving here only
					' skips the remaining entries, and the result does not depend on which
					' matching "M" entry comes first.
					Exit For
				End If
			End If
		Next

		' Every column below follows the same rule: saki += moto * kingaku. For example, if
		' sakiRow.Zandaka1 is 1200 and motoRow.Zandaka1 is 500, the result is 1700 with kingaku 1
		' and 700 with -1. The sum accumulates, so passing the same motoRow twice counts it twice.
		' This first block covers the KessanNashi columns in six groups of thirteen numbered
		' slots.
		sakiRow.KarikataHasseiGaku1KessanNashi += motoRow.KarikataHasseiGaku1KessanNashi * kingaku
		sakiRow.KarikataHasseiGaku2KessanNashi += motoRow.KarikataHasseiGaku2KessanNashi * kingaku
		sakiRow.KarikataHasseiGaku3KessanNashi += motoRow.KarikataHasseiGaku3KessanNashi * kingaku
		sakiRow.KarikataHasseiGaku4KessanNashi += motoRow.KarikataHasseiGaku4KessanNashi * kingaku
		sakiRow.KarikataHasseiGaku5KessanNashi += motoRow.KarikataHasseiGaku5KessanNashi * kingaku
		sakiRow.KarikataHasseiGaku6KessanNashi += motoRow.KarikataHasseiGaku6KessanNashi * kingaku
		sakiRow.KarikataHasseiGaku7KessanNashi += motoRow.KarikataHasseiGaku7KessanNashi * kingaku
		sakiRow.KarikataHasseiGaku8KessanNashi += motoRow.KarikataHasseiGaku8KessanNashi * kingaku
		sakiRow.KarikataHasseiGaku9KessanNashi += motoRow.KarikataHasseiGaku9KessanNashi * kingaku
		sakiRow.KarikataHasseiGaku10KessanNashi += motoRow.KarikataHasseiGaku10KessanNashi * kingaku
		sakiRow.KarikataHasseiGaku11KessanNashi += motoRow.KarikataHasseiGaku11KessanNashi * kingaku
		sakiRow.KarikataHasseiGaku12KessanNashi += motoRow.KarikataHasseiGaku12KessanNashi * kingaku
		sakiRow.KarikataHasseiGaku13KessanNashi += motoRow.KarikataHasseiGaku13KessanNashi * kingaku
		' The Kashikata columns take the same kingaku as the Karikata ones. A negated motoRow
		' flips both groups together rather than moving amounts from one group into the other.
		sakiRow.KashikataHasseiGaku1KessanNashi += motoRow.KashikataHasseiGaku1KessanNashi * kingaku
		sakiRow.KashikataHasseiGaku2KessanNashi += motoRow.KashikataHasseiGaku2KessanNashi * kingaku
		sakiRow.KashikataHasseiGaku3KessanNashi += motoRow.KashikataHasseiGaku3KessanNashi * kingaku
		sakiRow.KashikataHasseiGaku4KessanNashi += motoRow.KashikataHasseiGaku4KessanNashi * kingaku
		sakiRow.KashikataHasseiGaku5KessanNashi += motoRow.KashikataHasseiGaku5KessanNashi * kingaku
		sakiRow.KashikataHasseiGaku6KessanNashi += motoRow.KashikataHasseiGaku6KessanNashi * kingaku
		sakiRow.KashikataHasseiGaku7KessanNashi += motoRow.KashikataHasseiGaku7KessanNashi * kingaku
		sakiRow.KashikataHasseiGaku8KessanNashi += motoRow.KashikataHasseiGaku8KessanNashi * kingaku
		sakiRow.KashikataHasseiGaku9KessanNashi += motoRow.KashikataHasseiGaku9KessanNashi * kingaku
		sakiRow.KashikataHasseiGaku10KessanNashi += motoRow.KashikataHasseiGaku10KessanNashi * kingaku
		sakiRow.KashikataHasseiGaku11KessanNashi += motoRow.KashikataHasseiGaku11KessanNashi * kingaku
		sakiRow.KashikataHasseiGaku12KessanNashi += motoRow.KashikataHasseiGaku12KessanNashi * kingaku
		sakiRow.KashikataHasseiGaku13KessanNashi += motoRow.KashikataHasseiGaku13KessanNashi * kingaku
		' HasseiGaku columns are summed directly from motoRow. They are not recomputed from the
		' Karikata and Kashikata columns just updated.
		sakiRow.HasseiGaku1KessanNashi += motoRow.HasseiGaku1KessanNashi * kingaku
		sakiRow.HasseiGaku2KessanNashi += motoRow.HasseiGaku2KessanNashi * kingaku
		sakiRow.HasseiGaku3KessanNashi += motoRow.HasseiGaku3KessanNashi * kingaku
		sakiRow.HasseiGaku4KessanNashi += motoRow.HasseiGaku4KessanNashi * kingaku
		sakiRow.HasseiGaku5KessanNashi += motoRow.HasseiGaku5KessanNashi * kingaku
		sakiRow.HasseiGaku6KessanNashi += motoRow.HasseiGaku6KessanNashi * kingaku
		sakiRow.HasseiGaku7KessanNashi += motoRow.HasseiGaku7KessanNashi * kingaku
		sakiRow.HasseiGaku8KessanNashi += motoRow.HasseiGaku8KessanNashi * kingaku
		sakiRow.HasseiGaku9KessanNashi += motoRow.HasseiGaku9KessanNashi * kingaku
		sakiRow.HasseiGaku10KessanNashi += motoRow.HasseiGaku10KessanNashi * kingaku
		sakiRow.HasseiGaku11KessanNashi += motoRow.HasseiGaku11KessanNashi * kingaku
		sakiRow.HasseiGaku12KessanNashi += motoRow.HasseiGaku12KessanNashi * kingaku
		sakiRow.HasseiGaku13KessanNashi += motoRow.HasseiGaku13KessanNashi * kingaku
		' Zandaka columns are likewise added slot by slot and are not derived from the HasseiGaku
		' sums. Slot n of sakiRow only ever receives slot n of motoRow.
		sakiRow.Zandaka1KessanNashi += motoRow.Zandaka1KessanNashi * kingaku
		sakiRow.Zandaka2KessanNashi += motoRow.Zandaka2KessanNashi * kingaku
		sakiRow.Zandaka3KessanNashi += motoRow.Zandaka3KessanNashi * kingaku
		sakiRow.Zandaka4KessanNashi += motoRow.Zandaka4KessanNashi * kingaku
		sakiRow.Zandaka5KessanNashi += motoRow.Zandaka5KessanNashi * kingaku
		sakiRow.Zandaka6KessanNashi += motoRow.Zandaka6KessanNashi * kingaku
		sakiRow.Zandaka7KessanNashi += motoRow.Zandaka7KessanNashi * kingaku
		sakiRow.Zandaka8KessanNashi += motoRow.Zandaka8KessanNashi * kingaku
		sakiRow.Zandaka9KessanNashi += motoRow.Zandaka9KessanNashi * kingaku
		sakiRow.Zandaka10KessanNashi += motoRow.Zandaka10KessanNashi * kingaku
		sakiRow.Zandaka11KessanNashi += motoRow.Zandaka11KessanNashi * kingaku
		sakiRow.Zandaka12KessanNashi += motoRow.Zandaka12KessanNashi * kingaku
		sakiRow.Zandaka13KessanNashi += motoRow.Zandaka13KessanNashi * kingaku
		' The Haifu groups use the same single sign as the rest, so they cannot be joined with a
		' different direction from the other columns.
		sakiRow.HaifuHasseiGaku1KessanNashi += motoRow.HaifuHasseiGaku1KessanNashi * kingaku
		sakiRow.HaifuHasseiGaku2KessanNashi += motoRow.HaifuHasseiGaku2KessanNashi * kingaku
		sakiRow.HaifuHasseiGaku3KessanNashi += motoRow.HaifuHasseiGaku3KessanNashi * kingaku
		sakiRow.HaifuHasseiGaku4KessanNashi += motoRow.HaifuHasseiGaku4KessanNashi * kingaku
		sakiRow.HaifuHasseiGaku5KessanNashi += motoRow.HaifuHasseiGaku5KessanNashi * kingaku
		sakiRow.HaifuHasseiGaku6KessanNashi += motoRow.HaifuHasseiGaku6KessanNashi * kingaku
		sakiRow.HaifuHasseiGaku7KessanNashi += motoRow.HaifuHasseiGaku7KessanNashi * kingaku
		sakiRow.HaifuHasseiGaku8KessanNashi += motoRow.HaifuHasseiGaku8KessanNashi * kingaku
		sakiRow.HaifuHasseiGaku9KessanNashi += motoRow.HaifuHasseiGaku9KessanNashi * kingaku
		sakiRow.HaifuHasseiGaku10KessanNashi += motoRow.HaifuHasseiGaku10KessanNashi * kingaku
		sakiRow.HaifuHasseiGaku11KessanNashi += motoRow.HaifuHasseiGaku11KessanNashi * kingaku
		sakiRow.HaifuHasseiGaku12KessanNashi += motoRow.HaifuHasseiGaku12KessanNashi * kingaku
		sakiRow.HaifuHasseiGaku13KessanNashi += motoRow.HaifuHasseiGaku13KessanNashi * kingaku
		' Each HaifuRuikei slot is added on its own. No running total across slots 1 to 13 is
		' rebuilt here; each slot ends up as saki plus signed moto.
		sakiRow.HaifuRuikeiGaku1KessanNashi += motoRow.HaifuRuikeiGaku1KessanNashi * kingaku
		sakiRow.HaifuRuikeiGaku2KessanNashi += motoRow.HaifuRuikeiGaku2KessanNashi * kingaku
		sakiRow.HaifuRuikeiGaku3KessanNashi += motoRow.HaifuRuikeiGaku3KessanNashi * kingaku
		sakiRow.HaifuRuikeiGaku4KessanNashi += motoRow.HaifuRuikeiGaku4KessanNashi * kingaku
		sakiRow.HaifuRuikeiGaku5KessanNashi += motoRow.HaifuRuikeiGaku5KessanNashi * kingaku
		sakiRow.HaifuRuikeiGaku6KessanNashi += motoRow.HaifuRuikeiGaku6KessanNashi * kingaku
		sakiRow.HaifuRuikeiGaku7KessanNashi += motoRow.HaifuRuikeiGaku7KessanNashi * kingaku
		sakiRow.HaifuRuikeiGaku8KessanNashi += motoRow.HaifuRuikeiGaku8KessanNashi * kingaku
		sakiRow.HaifuRuikeiGaku9KessanNashi += motoRow.HaifuRuikeiGaku9KessanNashi * kingaku
		sakiRow.HaifuRuikeiGaku10KessanNashi += motoRow.HaifuRuikeiGaku10KessanNashi * kingaku
		sakiRow.HaifuRuikeiGaku11KessanNashi += motoRow.HaifuRuikeiGaku11KessanNashi * kingaku
		sakiRow.HaifuRuikeiGaku12KessanNashi += motoRow.HaifuRuikeiGaku12KessanNashi * kingaku
		sakiRow.HaifuRuikeiGaku13KessanNashi += motoRow.HaifuRuikeiGaku13KessanNashi * kingaku
		' The second block repeats the same six groups for the columns without the KessanNashi
		' suffix, using the same kingaku. Both sets of totals therefore move in the same
		' direction. A column is joined only if a line for it is written in this list.
		sakiRow.KarikataHasseiGaku1 += motoRow.KarikataHasseiGaku1 * kingaku
		sakiRow.KarikataHasseiGaku2 += motoRow.KarikataHasseiGaku2 * kingaku
		sakiRow.KarikataHasseiGaku3 += motoRow.KarikataHasseiGaku3 * kingaku
		sakiRow.KarikataHasseiGaku4 += motoRow.KarikataHasseiGaku4 * kingaku
		sakiRow.KarikataHasseiGaku5 += motoRow.KarikataHasseiGaku5 * kingaku
		sakiRow.KarikataHasseiGaku6 += motoRow.KarikataHasseiGaku6 * kingaku
		sakiRow.KarikataHasseiGaku7 += motoRow.KarikataHasseiGaku7 * kingaku
		sakiRow.KarikataHasseiGaku8 += motoRow.KarikataHasseiGaku8 * kingaku
		sakiRow.KarikataHasseiGaku9 += motoRow.KarikataHasseiGaku9 * kingaku
		sakiRow.KarikataHasseiGaku10 += motoRow.KarikataHasseiGaku10 * kingaku
		sakiRow.KarikataHasseiGaku11 += motoRow.KarikataHasseiGaku11 * kingaku
		sakiRow.KarikataHasseiGaku12 += motoRow.KarikataHasseiGaku12 * kingaku
		sakiRow.KarikataHasseiGaku13 += motoRow.KarikataHasseiGaku13 * kingaku
		' The Kashikata slots 1 to 13 mirror the KessanNashi Kashikata lines above, one to one.
		sakiRow.KashikataHasseiGaku1 += motoRow.KashikataHasseiGaku1 * kingaku
		sakiRow.KashikataHasseiGaku2 += motoRow.KashikataHasseiGaku2 * kingaku
		sakiRow.KashikataHasseiGaku3 += motoRow.KashikataHasseiGaku3 * kingaku
		sakiRow.KashikataHasseiGaku4 += motoRow.KashikataHasseiGaku4 * kingaku
		sakiRow.KashikataHasseiGaku5 += motoRow.KashikataHasseiGaku5 * kingaku
		sakiRow.KashikataHasseiGaku6 += motoRow.KashikataHasseiGaku6 * kingaku
		sakiRow.KashikataHasseiGaku7 += motoRow.KashikataHasseiGaku7 * kingaku
		sakiRow.KashikataHasseiGaku8 += motoRow.KashikataHasseiGaku8 * kingaku
		sakiRow.KashikataHasseiGaku9 += motoRow.KashikataHasseiGaku9 * kingaku
		sakiRow.KashikataHasseiGaku10 += motoRow.KashikataHasseiGaku10 * kingaku
		sakiRow.KashikataHasseiGaku11 += motoRow.KashikataHasseiGaku11 * kingaku
		sakiRow.KashikataHasseiGaku12 += motoRow.KashikataHasseiGaku12 * kingaku
		sakiRow.KashikataHasseiGaku13 += motoRow.KashikataHasseiGaku13 * kingaku
		' The HasseiGaku slots are accumulated independently of the Karikata and Kashikata totals,
		' as in the first block.
		sakiRow.HasseiGaku1 += motoRow.HasseiGaku1 * kingaku
		sakiRow.HasseiGaku2 += motoRow.HasseiGaku2 * kingaku
		sakiRow.HasseiGaku3 += motoRow.HasseiGaku3 * kingaku
		sakiRow.HasseiGaku4 += motoRow.HasseiGaku4 * kingaku
		sakiRow.HasseiGaku5 += motoRow.HasseiGaku5 * kingaku
		sakiRow.HasseiGaku6 += motoRow.HasseiGaku6 * kingaku
		sakiRow.HasseiGaku7 += motoRow.HasseiGaku7 * kingaku
		sakiRow.HasseiGaku8 += motoRow.HasseiGaku8 * kingaku
		sakiRow.HasseiGaku9 += motoRow.HasseiGaku9 * kingaku
		sakiRow.HasseiGaku10 += motoRow.HasseiGaku10 * kingaku
		sakiRow.HasseiGaku11 += motoRow.HasseiGaku11 * kingaku
		sakiRow.HasseiGaku12 += motoRow.HasseiGaku12 * kingaku
		sakiRow.HasseiGaku13 += motoRow.HasseiGaku13 * kingaku
		' The Zandaka slots keep the same slot-to-slot pairing. For example, motoRow.Zandaka7 only
		' affects sakiRow.Zandaka7.
		sakiRow.Zandaka1 += motoRow.Zandaka1 * kingaku
		sakiRow.Zandaka2 += motoRow.Zandaka2 * kingaku
		sakiRow.Zandaka3 += motoRow.Zandaka3 * kingaku
		sakiRow.Zandaka4 += motoRow.Zandaka4 * kingaku
		sakiRow.Zandaka5 += motoRow.Zandaka5 * kingaku
		sakiRow.Zandaka6 += motoRow.Zandaka6 * kingaku
		sakiRow.Zandaka7 += motoRow.Zandaka7 * kingaku
		sakiRow.Zandaka8 += motoRow.Zandaka8 * kingaku
		sakiRow.Zandaka9 += motoRow.Zandaka9 * kingaku
		sakiRow.Zandaka10 += motoRow.Zandaka10 * kingaku
		sakiRow.Zandaka11 += motoRow.Zandaka11 * kingaku
		sakiRow.Zandaka12 += motoRow.Zandaka12 * kingaku
		sakiRow.Zandaka13 += motoRow.Zandaka13 * kingaku
		' The HaifuHasseiGaku slots follow the same signed addition.
		sakiRow.HaifuHasseiGaku1 += motoRow.HaifuHasseiGaku1 * kingaku
		sakiRow.HaifuHasseiGaku2 += motoRow.HaifuHasseiGaku2 * kingaku
		sakiRow.HaifuHasseiGaku3 += motoRow.HaifuHasseiGaku3 * kingaku
		sakiRow.HaifuHasseiGaku4 += motoRow.HaifuHasseiGaku4 * kingaku
		sakiRow.HaifuHasseiGaku5 += motoRow.HaifuHasseiGaku5 * kingaku
		sakiRow.HaifuHasseiGaku6 += motoRow.HaifuHasseiGaku6 * kingaku
		sakiRow.HaifuHasseiGaku7 += motoRow.HaifuHasseiGaku7 * kingaku
		sakiRow.HaifuHasseiGaku8 += motoRow.HaifuHasseiGaku8 * kingaku
		sakiRow.HaifuHasseiGaku9 += motoRow.HaifuHasseiGaku9 * kingaku
		sakiRow.HaifuHasseiGaku10 += motoRow.HaifuHasseiGaku10 * kingaku
		sakiRow.HaifuHasseiGaku11 += motoRow.HaifuHasseiGaku11 * kingaku
		sakiRow.HaifuHasseiGaku12 += motoRow.HaifuHasseiGaku12 * kingaku
		sakiRow.HaifuHasseiGaku13 += motoRow.HaifuHasseiGaku13 * kingaku
		' The HaifuRuikeiGaku slots close the second block. Each slot is again added without
		' reference to the neighbouring slots.
		sakiRow.HaifuRuikeiGaku1 += motoRow.HaifuRuikeiGaku1 * kingaku
		sakiRow.HaifuRuikeiGaku2 += motoRow.HaifuRuikeiGaku2 * kingaku
		sakiRow.HaifuRuikeiGaku3 += motoRow.HaifuRuikeiGaku3 * kingaku
		sakiRow.HaifuRuikeiGaku4 += motoRow.HaifuRuikeiGaku4 * kingaku
		sakiRow.HaifuRuikeiGaku5 += motoRow.HaifuRuikeiGaku5 * kingaku
		sakiRow.HaifuRuikeiGaku6 += motoRow.HaifuRuikeiGaku6 * kingaku
		sakiRow.HaifuRuikeiGaku7 += motoRow.HaifuRuikeiGaku7 * kingaku
		sakiRow.HaifuRuikeiGaku8 += motoRow.HaifuRuikeiGaku8 * kingaku
		sakiRow.HaifuRuikeiGaku9 += motoRow.HaifuRuikeiGaku9 * kingaku
		sakiRow.HaifuRuikeiGaku10 += motoRow.HaifuRuikeiGaku10 * kingaku
		sakiRow.HaifuRuikeiGaku11 += motoRow.HaifuRuikeiGaku11 * kingaku
		sakiRow.HaifuRuikeiGaku12 += motoRow.HaifuRuikeiGaku12 * kingaku
		' Decimal addition throws OverflowException if a sum leaves the Decimal range. Columns
		' written before that point would then already hold their new values, leaving sakiRow
		' partly joined.
		sakiRow.HaifuRuikeiGaku13 += motoRow.HaifuRuikeiGaku13 * kingaku

		' This is the same object that was passed in as sakiRow, not a copy, so the caller's row
		' already holds the joined totals whether or not the return value is used.
		Return sakiRow
	End Function

#End Region
End Class
