' Helpers for building monthly form output from department-total balance rows and department-total
' budget rows. The join methods copy or add every amount column from a source row into a
' destination row, first negating all amounts when the source row's GokeiNaibuID appears as an
' InyoKamokuNaibuID in a form column definition with GyoKbn "0" and KamokuTotalSeifuKbn "M". The
' destination row is changed in place and also returned. GetKingaku and GetYosanKingaku read one
' monthly amount by building a column name at run time. GetGokeiEdabanID and GetEdabanID look up
' an internal ID through a master-data logic object and return 0 when the lookup finds nothing.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Bm.DataAccess

Partial Public Class ZaiBmRengetsuOutputFormCreateLogic : Inherits BusinessLogicBase


#Region "勘定科目別合計金額計算"
    ''' <summary>
    ''' 勘定科目別合計金額計算
    ''' </summary>
    ''' <param name="sakiRow">合計先Row</param>
    ''' <param name="motoRow">集計元Row</param>
    ''' <param name="chohyoOrderExRow">出力帳票列名マスタRow</param>
    ''' <returns>  合計先Row </returns>
    ''' <remarks></remarks>
    Private Function JoinBumonGokeiZandakaData1(ByVal sakiRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow _
                                               , ByVal motoRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow _
                                                 , ByVal chohyoOrderExRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow) As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow
        ' The sign factor starts at +1, so every amount is copied unchanged unless a column
        ' definition matches. It also stays +1 when chohyoOrderExRow is empty, because the loop
        ' body never runs.
        Dim inyoKamokuFlg As Decimal = Decimal.One
        For index As Integer = 0 To chohyoOrderExRow.Length - 1
            ' A definition matches only when all three tests hold: its InyoKamokuNaibuID equals
            ' the source row's GokeiNaibuID, GyoKbn is "0", and KamokuTotalSeifuKbn is "M". And
            ' and AndAlso share one precedence level and group left to right. The GyoKbn test
            ' therefore runs even when the IDs differ, and only the KamokuTotalSeifuKbn test is
            ' skipped when the first pair fails. Exit For stops at the first match, so a second
            ' matching definition cannot flip the sign back.
            If motoRow.GokeiNaibuID = chohyoOrderExRow(index).InyoKamokuNaibuID And chohyoOrderExRow(index).GyoKbn.Equals("0") AndAlso chohyoOrderExRow(index).KamokuTotalSeifuKbn.Equals("M") Then
                inyoKamokuFlg = -Decimal.One
                Exit For
            End If
        Next index


        ' Every line here assigns rather than adds, so this method overwrites the destination's
        ' amounts with the signed source amounts and keeps nothing the destination held. Example:
        ' motoRow.Zandaka3KessanNashi = 1500 with a matching "M" definition gives
        ' sakiRow.Zandaka3KessanNashi = -1500. A second call with another source replaces that
        ' value instead of summing. Each group below has members numbered 1 through 13.
        sakiRow.KarikataHasseiGaku1KessanNashi = motoRow.KarikataHasseiGaku1KessanNashi * inyoKamokuFlg
        sakiRow.KarikataHasseiGaku2KessanNashi = motoRow.KarikataHasseiGaku2KessanNashi * inyoKamokuFlg
        sakiRow.KarikataHasseiGaku3KessanNashi = motoRow.KarikataHasseiGaku3KessanNashi * inyoKamokuFlg
        sakiRow.KarikataHasseiGaku4KessanNashi = motoRow.KarikataHasseiGaku4KessanNashi * inyoKamokuFlg
        sakiRow.KarikataHasseiGaku5KessanNashi = motoRow.KarikataHasseiGaku5KessanNashi * inyoKamokuFlg
        sakiRow.KarikataHasseiGaku6KessanNashi = motoRow.KarikataHasseiGaku6KessanNashi * inyoKamokuFlg
        sakiRow.KarikataHasseiGaku7KessanNashi = motoRow.KarikataHasseiGaku7KessanNashi * inyoKamokuFlg
        sakiRow.KarikataHasseiGaku8KessanNashi = motoRow.KarikataHasseiGaku8KessanNashi * inyoKamokuFlg
        sakiRow.KarikataHasseiGaku9KessanNashi = motoRow.KarikataHasseiGaku9KessanNashi * inyoKamokuFlg
        sakiRow.KarikataHasseiGaku10KessanNashi = motoRow.KarikataHasseiGaku10KessanNashi * inyoKamokuFlg
        sakiRow.KarikataHasseiGaku11KessanNashi = motoRow.KarikataHasseiGaku11KessanNashi * inyoKamokuFlg
        sakiRow.KarikataHasseiGaku12KessanNashi = motoRow.KarikataHasseiGaku12KessanNashi * inyoKamokuFlg
        sakiRow.KarikataHasseiGaku13KessanNashi = motoRow.KarikataHasseiGaku13KessanNashi * inyoKamokuFlg
        sakiRow.KashikataHasseiGaku1KessanNashi = motoRow.KashikataHasseiGaku1KessanNashi * inyoKamokuFlg
        sakiRow.KashikataHasseiGaku2KessanNashi = motoRow.KashikataHasseiGaku2KessanNashi * inyoKamokuFlg
        sakiRow.KashikataHasseiGaku3KessanNashi = motoRow.KashikataHasseiGaku3KessanNashi * inyoKamokuFlg
        sakiRow.KashikataHasseiGaku4KessanNashi = motoRow.KashikataHasseiGaku4KessanNashi * inyoKamokuFlg
        sakiRow.KashikataHasseiGaku5KessanNashi = motoRow.KashikataHasseiGaku5KessanNashi * inyoKamokuFlg
        sakiRow.KashikataHasseiGaku6KessanNashi = motoRow.KashikataHasseiGaku6KessanNashi * inyoKamokuFlg
        sakiRow.KashikataHasseiGaku7KessanNashi = motoRow.KashikataHasseiGaku7KessanNashi * inyoKamokuFlg
        sakiRow.KashikataHasseiGaku8KessanNashi = motoRow.KashikataHasseiGaku8KessanNashi * inyoKamokuFlg
        sakiRow.KashikataHasseiGaku9KessanNashi = motoRow.KashikataHasseiGaku9KessanNashi * inyoKamokuFlg
        sakiRow.KashikataHasseiGaku10KessanNashi = motoRow.KashikataHasseiGaku10KessanNashi * inyoKamokuFlg
        sakiRow.KashikataHasseiGaku11KessanNashi = motoRow.KashikataHasseiGaku11KessanNashi * inyoKamokuFlg
        sakiRow.KashikataHasseiGaku12KessanNashi = motoRow.KashikataHasseiGaku12KessanNashi * inyoKamokuFlg
        sakiRow.KashikataHasseiGaku13KessanNashi = motoRow.KashikataHasseiGaku13KessanNashi * inyoKamokuFlg
        sakiRow.HasseiGaku1KessanNashi = motoRow.HasseiGaku1KessanNashi * inyoKamokuFlg
        sakiRow.HasseiGaku2KessanNashi = motoRow.HasseiGaku2KessanNashi * inyoKamokuFlg
        sakiRow.HasseiGaku3KessanNashi = motoRow.HasseiGaku3KessanNashi * inyoKamokuFlg
        sakiRow.HasseiGaku4KessanNashi = motoRow.HasseiGaku4KessanNashi * inyoKamokuFlg
        sakiRow.HasseiGaku5KessanNashi = motoRow.HasseiGaku5KessanNashi * inyoKamokuFlg
        sakiRow.HasseiGaku6KessanNashi = motoRow.HasseiGaku6KessanNashi * inyoKamokuFlg
        sakiRow.HasseiGaku7KessanNashi = motoRow.HasseiGaku7KessanNashi * inyoKamokuFlg
        sakiRow.HasseiGaku8KessanNashi = motoRow.HasseiGaku8KessanNashi * inyoKamokuFlg
        sakiRow.HasseiGaku9KessanNashi = motoRow.HasseiGaku9KessanNashi * inyoKamokuFlg
        sakiRow.HasseiGaku10KessanNashi = motoRow.HasseiGaku10KessanNashi * inyoKamokuFlg
        sakiRow.HasseiGaku11KessanNashi = motoRow.HasseiGaku11KessanNashi * inyoKamokuFlg
        sakiRow.HasseiGaku12KessanNashi = motoRow.HasseiGaku12KessanNashi * inyoKamokuFlg
        sakiRow.HasseiGaku13KessanNashi = motoRow.HasseiGaku13KessanNashi * inyoKamokuFlg
        sakiRow.Zandaka1KessanNashi = motoRow.Zandaka1KessanNashi * inyoKamokuFlg
        sakiRow.Zandaka2KessanNashi = motoRow.Zandaka2KessanNashi * inyoKamokuFlg
        sakiRow.Zandaka3KessanNashi = motoRow.Zandaka3KessanNashi * inyoKamokuFlg
        sakiRow.Zandaka4KessanNashi = motoRow.Zandaka4KessanNashi * inyoKamokuFlg
        sakiRow.Zandaka5KessanNashi = motoRow.Zandaka5KessanNashi * inyoKamokuFlg
        sakiRow.Zandaka6KessanNashi = motoRow.Zandaka6KessanNashi * inyoKamokuFlg
        sakiRow.Zandaka7KessanNashi = motoRow.Zandaka7KessanNashi * inyoKamokuFlg
        sakiRow.Zandaka8KessanNashi = motoRow.Zandaka8KessanNashi * inyoKamokuFlg
        sakiRow.Zandaka9KessanNashi = motoRow.Zandaka9KessanNashi * inyoKamokuFlg
        sakiRow.Zandaka10KessanNashi = motoRow.Zandaka10KessanNashi * inyoKamokuFlg
        sakiRow.Zandaka11KessanNashi = motoRow.Zandaka11KessanNashi * inyoKamokuFlg
        sakiRow.Zandaka12KessanNashi = motoRow.Zandaka12KessanNashi * inyoKamokuFlg
        sakiRow.Zandaka13KessanNashi = motoRow.Zandaka13KessanNashi * inyoKamokuFlg
        sakiRow.HaifuHasseiGaku1KessanNashi = motoRow.HaifuHasseiGaku1KessanNashi * inyoKamokuFlg
        sakiRow.HaifuHasseiGaku2KessanNashi = motoRow.HaifuHasseiGaku2KessanNashi * inyoKamokuFlg
        sakiRow.HaifuHasseiGaku3KessanNashi = motoRow.HaifuHasseiGaku3KessanNashi * inyoKamokuFlg
        sakiRow.HaifuHasseiGaku4KessanNashi = motoRow.HaifuHasseiGaku4KessanNashi * inyoKamokuFlg
        sakiRow.HaifuHasseiGaku5KessanNashi = motoRow.HaifuHasseiGaku5KessanNashi * inyoKamokuFlg
        sakiRow.HaifuHasseiGaku6KessanNashi = motoRow.HaifuHasseiGaku6KessanNashi * inyoKamokuFlg
        sakiRow.HaifuHasseiGaku7KessanNashi = motoRow.HaifuHasseiGaku7KessanNashi * inyoKamokuFlg
        sakiRow.HaifuHasseiGaku8KessanNashi = motoRow.HaifuHasseiGaku8KessanNashi * inyoKamokuFlg
        sakiRow.HaifuHasseiGaku9KessanNashi = motoRow.HaifuHasseiGaku9KessanNashi * inyoKamokuFlg
        sakiRow.HaifuHasseiGaku10KessanNashi = motoRow.HaifuHasseiGaku10KessanNashi * inyoKamokuFlg
        sakiRow.HaifuHasseiGaku11KessanNashi = motoRow.HaifuHasseiGaku11KessanNashi * inyoKamokuFlg
        sakiRow.HaifuHasseiGaku12KessanNashi = motoRow.HaifuHasseiGaku12KessanNashi * inyoKamokuFlg
        sakiRow.HaifuHasseiGaku13KessanNashi = motoRow.HaifuHasseiGaku13KessanNashi * inyoKamokuFlg
        sakiRow.HaifuRuikeiGaku1KessanNashi = motoRow.HaifuRuikeiGaku1KessanNashi * inyoKamokuFlg
        sakiRow.HaifuRuikeiGaku2KessanNashi = motoRow.HaifuRuikeiGaku2KessanNashi * inyoKamokuFlg
        sakiRow.HaifuRuikeiGaku3KessanNashi = motoRow.HaifuRuikeiGaku3KessanNashi * inyoKamokuFlg
        sakiRow.HaifuRuikeiGaku4KessanNashi = motoRow.HaifuRuikeiGaku4KessanNashi * inyoKamokuFlg
        sakiRow.HaifuRuikeiGaku5KessanNashi = motoRow.HaifuRuikeiGaku5KessanNashi * inyoKamokuFlg
        sakiRow.HaifuRuikeiGaku6KessanNashi = motoRow.HaifuRuikeiGaku6KessanNashi * inyoKamokuFlg
        sakiRow.HaifuRuikeiGaku7KessanNashi = motoRow.HaifuRuikeiGaku7KessanNashi * inyoKamokuFlg
        sakiRow.HaifuRuikeiGaku8KessanNashi = motoRow.HaifuRuikeiGaku8KessanNashi * inyoKamokuFlg
        sakiRow.HaifuRuikeiGaku9KessanNashi = motoRow.HaifuRuikeiGaku9KessanNashi * inyoKamokuFlg
        sakiRow.HaifuRuikeiGaku10KessanNashi = motoRow.HaifuRuikeiGaku10KessanNashi * inyoKamokuFlg
        sakiRow.HaifuRuikeiGaku11KessanNashi = motoRow.HaifuRuikeiGaku11KessanNashi * inyoKamokuFlg
        sakiRow.HaifuRuikeiGaku12KessanNashi = motoRow.HaifuRuikeiGaku12KessanNashi * inyoKamokuFlg
        sakiRow.HaifuRuikeiGaku13KessanNashi = motoRow.HaifuRuikeiGaku13KessanNashi * inyoKamokuFlg

        ' The second block repeats the same six groups (debit, credit and net occurrence, balance,
        ' allocated occurrence, allocated cumulative) for the columns without the KessanNashi
        ' suffix. It uses the same factor, so both variants of a row always get the same sign.
        ' Columns of the row that are not listed, such as keys and GokeiNaibuID, are left as the
        ' destination already had them.
        sakiRow.KarikataHasseiGaku1 = motoRow.KarikataHasseiGaku1 * inyoKamokuFlg
        sakiRow.KarikataHasseiGaku2 = motoRow.KarikataHasseiGaku2 * inyoKamokuFlg
        sakiRow.KarikataHasseiGaku3 = motoRow.KarikataHasseiGaku3 * inyoKamokuFlg
        sakiRow.KarikataHasseiGaku4 = motoRow.KarikataHasseiGaku4 * inyoKamokuFlg
        sakiRow.KarikataHasseiGaku5 = motoRow.KarikataHasseiGaku5 * inyoKamokuFlg
        sakiRow.KarikataHasseiGaku6 = motoRow.KarikataHasseiGaku6 * inyoKamokuFlg
        sakiRow.KarikataHasseiGaku7 = motoRow.KarikataHasseiGaku7 * inyoKamokuFlg
        sakiRow.KarikataHasseiGaku8 = motoRow.KarikataHasseiGaku8 * inyoKamokuFlg
        sakiRow.KarikataHasseiGaku9 = motoRow.KarikataHasseiGaku9 * inyoKamokuFlg
        sakiRow.KarikataHasseiGaku10 = motoRow.KarikataHasseiGaku10 * inyoKamokuFlg
        sakiRow.KarikataHasseiGaku11 = motoRow.KarikataHasseiGaku11 * inyoKamokuFlg
        sakiRow.KarikataHasseiGaku12 = motoRow.KarikataHasseiGaku12 * inyoKamokuFlg
        sakiRow.KarikataHasseiGaku13 = motoRow.KarikataHasseiGaku13 * inyoKamokuFlg
        sakiRow.KashikataHasseiGaku1 = motoRow.KashikataHasseiGaku1 * inyoKamokuFlg
        sakiRow.KashikataHasseiGaku2 = motoRow.KashikataHasseiGaku2 * inyoKamokuFlg
        sakiRow.KashikataHasseiGaku3 = motoRow.KashikataHasseiGaku3 * inyoKamokuFlg
        sakiRow.KashikataHasseiGaku4 = motoRow.KashikataHasseiGaku4 * inyoKamokuFlg
        sakiRow.KashikataHasseiGaku5 = motoRow.KashikataHasseiGaku5 * inyoKamokuFlg
        sakiRow.KashikataHasseiGaku6 = motoRow.KashikataHasseiGaku6 * inyoKamokuFlg
        sakiRow.KashikataHasseiGaku7 = motoRow.KashikataHasseiGaku7 * inyoKamokuFlg
        sakiRow.KashikataHasseiGaku8 = motoRow.KashikataHasseiGaku8 * inyoKamokuFlg
        sakiRow.KashikataHasseiGaku9 = motoRow.KashikataHasseiGaku9 * inyoKamokuFlg
        sakiRow.KashikataHasseiGaku10 = motoRow.KashikataHasseiGaku10 * inyoKamokuFlg
        sakiRow.KashikataHasseiGaku11 = motoRow.KashikataHasseiGaku11 * inyoKamokuFlg
        sakiRow.KashikataHasseiGaku12 = motoRow.KashikataHasseiGaku12 * inyoKamokuFlg
        sakiRow.KashikataHasseiGaku13 = motoRow.KashikataHasseiGaku13 * inyoKamokuFlg
        sakiRow.HasseiGaku1 = motoRow.HasseiGaku1 * inyoKamokuFlg
        sakiRow.HasseiGaku2 = motoRow.HasseiGaku2 * inyoKamokuFlg
        sakiRow.HasseiGaku3 = motoRow.HasseiGaku3 * inyoKamokuFlg
        sakiRow.HasseiGaku4 = motoRow.HasseiGaku4 * inyoKamokuFlg
        sakiRow.HasseiGaku5 = motoRow.HasseiGaku5 * inyoKamokuFlg
        sakiRow.HasseiGaku6 = motoRow.HasseiGaku6 * inyoKamokuFlg
        sakiRow.HasseiGaku7 = motoRow.HasseiGaku7 * inyoKamokuFlg
        sakiRow.HasseiGaku8 = motoRow.HasseiGaku8 * inyoKamokuFlg
        sakiRow.HasseiGaku9 = motoRow.HasseiGaku9 * inyoKamokuFlg
        sakiRow.HasseiGaku10 = motoRow.HasseiGaku10 * inyoKamokuFlg
        sakiRow.HasseiGaku11 = motoRow.HasseiGaku11 * inyoKamokuFlg
        sakiRow.HasseiGaku12 = motoRow.HasseiGaku12 * inyoKamokuFlg
        sakiRow.HasseiGaku13 = motoRow.HasseiGaku13 * inyoKamokuFlg
        sakiRow.Zandaka1 = motoRow.Zandaka1 * inyoKamokuFlg
        sakiRow.Zandaka2 = motoRow.Zandaka2 * inyoKamokuFlg
        sakiRow.Zandaka3 = motoRow.Zandaka3 * inyoKamokuFlg
        sakiRow.Zandaka4 = motoRow.Zandaka4 * inyoKamokuFlg
        sakiRow.Zandaka5 = motoRow.Zandaka5 * inyoKamokuFlg
        sakiRow.Zandaka6 = motoRow.Zandaka6 * inyoKamokuFlg
        sakiRow.Zandaka7 = motoRow.Zandaka7 * inyoKamokuFlg
        sakiRow.Zandaka8 = motoRow.Zandaka8 * inyoKamokuFlg
        sakiRow.Zandaka9 = motoRow.Zandaka9 * inyoKamokuFlg
        sakiRow.Zandaka10 = motoRow.Zandaka10 * inyoKamokuFlg
        sakiRow.Zandaka11 = motoRow.Zandaka11 * inyoKamokuFlg
        sakiRow.Zandaka12 = motoRow.Zandaka12 * inyoKamokuFlg
        sakiRow.Zandaka13 = motoRow.Zandaka13 * inyoKamokuFlg
        sakiRow.HaifuHasseiGaku1 = motoRow.HaifuHasseiGaku1 * inyoKamokuFlg
        sakiRow.HaifuHasseiGaku2 = motoRow.HaifuHasseiGaku2 * inyoKamokuFlg
        sakiRow.HaifuHasseiGaku3 = motoRow.HaifuHasseiGaku3 * inyoKamokuFlg
        sakiRow.HaifuHasseiGaku4 = motoRow.HaifuHasseiGaku4 * inyoKamokuFlg
        sakiRow.HaifuHasseiGaku5 = motoRow.HaifuHasseiGaku5 * inyoKamokuFlg
        sakiRow.HaifuHasseiGaku6 = motoRow.HaifuHasseiGaku6 * inyoKamokuFlg
        sakiRow.HaifuHasseiGaku7 = motoRow.HaifuHasseiGaku7 * inyoKamokuFlg
        sakiRow.HaifuHasseiGaku8 = motoRow.HaifuHasseiGaku8 * inyoKamokuFlg
        sakiRow.HaifuHasseiGaku9 = motoRow.HaifuHasseiGaku9 * inyoKamokuFlg
        sakiRow.HaifuHasseiGaku10 = motoRow.HaifuHasseiGaku10 * inyoKamokuFlg
        sakiRow.HaifuHasseiGaku11 = motoRow.HaifuHasseiGaku11 * inyoKamokuFlg
        sakiRow.HaifuHasseiGaku12 = motoRow.HaifuHasseiGaku12 * inyoKamokuFlg
        sakiRow.HaifuHasseiGaku13 = motoRow.HaifuHasseiGaku13 * inyoKamokuFlg
        sakiRow.HaifuRuikeiGaku1 = motoRow.HaifuRuikeiGaku1 * inyoKamokuFlg
        sakiRow.HaifuRuikeiGaku2 = motoRow.HaifuRuikeiGaku2 * inyoKamokuFlg
        sakiRow.HaifuRuikeiGaku3 = motoRow.HaifuRuikeiGaku3 * inyoKamokuFlg
        sakiRow.HaifuRuikeiGaku4 = motoRow.HaifuRuikeiGaku4 * inyoKamokuFlg
        sakiRow.HaifuRuikeiGaku5 = motoRow.HaifuRuikeiGaku5 * inyoKamokuFlg
        sakiRow.HaifuRuikeiGaku6 = motoRow.HaifuRuikeiGaku6 * inyoKamokuFlg
        sakiRow.HaifuRuikeiGaku7 = motoRow.HaifuRuikeiGaku7 * inyoKamokuFlg
        sakiRow.HaifuRuikeiGaku8 = motoRow.HaifuRuikeiGaku8 * inyoKamokuFlg
        sakiRow.HaifuRuikeiGaku9 = motoRow.HaifuRuikeiGaku9 * inyoKamokuFlg
        sakiRow.HaifuRuikeiGaku10 = motoRow.HaifuRuikeiGaku10 * inyoKamokuFlg
        sakiRow.HaifuRuikeiGaku11 = motoRow.HaifuRuikeiGaku11 * inyoKamokuFlg
        sakiRow.HaifuRuikeiGaku12 = motoRow.HaifuRuikeiGaku12 * inyoKamokuFlg
        sakiRow.HaifuRuikeiGaku13 = motoRow.HaifuRuikeiGaku13 * inyoKamokuFlg
        ' This is the same object passed in as sakiRow, changed in place. Callers that ignore the
        ' return value still see the new amounts.
        Return sakiRow
    End Function

#End Region

#Region "部門別合計金額計算"

    ''' <summary>
    ''' 部門別科目予算合計金額計算
    ''' </summary>
    ''' <param name="sakiRow">合計先Row</param>
    ''' <param name="motoRow">集計元Row</param>
    ''' <returns>  合計先Row </returns>
    ''' <remarks></remarks>
    Private Function CreateBumonGokeiKamokuYosanData(ByVal sakiRow As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow _
                                              , ByVal motoRow As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow) As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow
        ' ItemArray replaces every column value of the destination with the source's values, keys
        ' and IDs included. It applies no sign rule, unlike the join methods. This makes the
        ' destination an exact unsigned copy that later += accumulation can start from.
        sakiRow.ItemArray = motoRow.ItemArray
        Return sakiRow
    End Function


    ''' <summary>
    ''' 部門別科目予算合計金額計算
    ''' </summary>
    ''' <param name="sakiRow">合計先Row</param>
    ''' <param name="motoRow">集計元Row</param>
    ''' <param name="chohyoOrderExRow">出力帳票列名マスタRow</param>
    ''' <returns>  合計先Row </returns>
    ''' <remarks></remarks>
    Private Function JoinBumonGokeiKamokuYosanData(ByVal sakiRow As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow _
                            , ByVal motoRow As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow _
                              , ByVal chohyoOrderExRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow) As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow

        ' The same match rule as JoinBumonGokeiZandakaData1 picks the factor: -1 for the first
        ' column definition whose InyoKamokuNaibuID equals the source's GokeiNaibuID with GyoKbn
        ' "0" and KamokuTotalSeifuKbn "M", otherwise +1.
        Dim inyoKamokuFlg As Decimal = Decimal.One
        For index As Integer = 0 To chohyoOrderExRow.Length - 1
            If motoRow.GokeiNaibuID = chohyoOrderExRow(index).InyoKamokuNaibuID And chohyoOrderExRow(index).GyoKbn.Equals("0") AndAlso chohyoOrderExRow(index).KamokuTotalSeifuKbn.Equals("M") Then
                inyoKamokuFlg = -Decimal.One
                Exit For
            End If
        Next index

        ' This method accumulates with +=, so the destination must already hold starting amounts
        ' before the first call. Those can come from CreateBumonGokeiKamokuYosanData or
        ' JoinBumonGokeiKamokuYosanData1. Example: sakiRow.YosanGaku4 = 1000 and
        ' motoRow.YosanGaku4 = 300 with a matching "M" definition gives 1000 + 300 × -1 = 700.
        ' Without a match it gives 1300. The budget row has the annual amount plus months 1
        ' through 12 only, with no thirteenth period.
        sakiRow.NenYosanGaku += motoRow.NenYosanGaku * inyoKamokuFlg
        sakiRow.YosanGaku1 += motoRow.YosanGaku1 * inyoKamokuFlg
        sakiRow.YosanGaku2 += motoRow.YosanGaku2 * inyoKamokuFlg
        sakiRow.YosanGaku3 += motoRow.YosanGaku3 * inyoKamokuFlg
        sakiRow.YosanGaku4 += motoRow.YosanGaku4 * inyoKamokuFlg
        sakiRow.YosanGaku5 += motoRow.YosanGaku5 * inyoKamokuFlg
        sakiRow.YosanGaku6 += motoRow.YosanGaku6 * inyoKamokuFlg
        sakiRow.YosanGaku7 += motoRow.YosanGaku7 * inyoKamokuFlg
        sakiRow.YosanGaku8 += motoRow.YosanGaku8 * inyoKamokuFlg
        sakiRow.YosanGaku9 += motoRow.YosanGaku9 * inyoKamokuFlg
        sakiRow.YosanGaku10 += motoRow.YosanGaku10 * inyoKamokuFlg
        sakiRow.YosanGaku11 += motoRow.YosanGaku11 * inyoKamokuFlg
        sakiRow.YosanGaku12 += motoRow.YosanGaku12 * inyoKamokuFlg

        ' The accumulated row is the caller's own instance. Calling again with further sources
        ' keeps adding into it.
        Return sakiRow
    End Function
    ''' <summary>
    ''' 部門別科目予算合計金額計算
    ''' </summary>
    ''' <param name="sakiRow">合計先Row</param>
    ''' <param name="motoRow">集計元Row</param>
    ''' <param name="chohyoOrderExRow">出力帳票列名マスタRow</param>
    ''' <returns>  合計先Row </returns>
    ''' <remarks></remarks>
    Private Function JoinBumonGokeiKamokuYosanData1(ByVal sakiRow As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow _
                            , ByVal motoRow As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow _
                              , ByVal chohyoOrderExRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow) As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow

        ' The factor search is identical to the accumulating variant, so a source reaches the same
        ' sign whether it seeds a destination here or is added to one there.
        Dim inyoKamokuFlg As Decimal = Decimal.One
        For index As Integer = 0 To chohyoOrderExRow.Length - 1
            If motoRow.GokeiNaibuID = chohyoOrderExRow(index).InyoKamokuNaibuID And chohyoOrderExRow(index).GyoKbn.Equals("0") AndAlso chohyoOrderExRow(index).KamokuTotalSeifuKbn.Equals("M") Then
                inyoKamokuFlg = -Decimal.One
                Exit For
            End If
        Next index

        ' This variant assigns instead of adding, so it can seed a destination with the first
        ' source's signed amounts. Later sources can then be added with
        ' JoinBumonGokeiKamokuYosanData. Example: motoRow.NenYosanGaku = 12000 with a match sets
        ' sakiRow.NenYosanGaku to -12000 whatever it held before. Only the thirteen budget amount
        ' columns are written. All other columns keep their existing values, unlike the ItemArray
        ' copy in CreateBumonGokeiKamokuYosanData.
        sakiRow.NenYosanGaku = motoRow.NenYosanGaku * inyoKamokuFlg
        sakiRow.YosanGaku1 = motoRow.YosanGaku1 * inyoKamokuFlg
        sakiRow.YosanGaku2 = motoRow.YosanGaku2 * inyoKamokuFlg
        sakiRow.YosanGaku3 = motoRow.YosanGaku3 * inyoKamokuFlg
        sakiRow.YosanGaku4 = motoRow.YosanGaku4 * inyoKamokuFlg
        sakiRow.YosanGaku5 = motoRow.YosanGaku5 * inyoKamokuFlg
        sakiRow.YosanGaku6 = motoRow.YosanGaku6 * inyoKamokuFlg
        sakiRow.YosanGaku7 = motoRow.YosanGaku7 * inyoKamokuFlg
        sakiRow.YosanGaku8 = motoRow.YosanGaku8 * inyoKamokuFlg
        sakiRow.YosanGaku9 = motoRow.YosanGaku9 * inyoKamokuFlg
        sakiRow.YosanGaku10 = motoRow.YosanGaku10 * inyoKamokuFlg
        sakiRow.YosanGaku11 = motoRow.YosanGaku11 * inyoKamokuFlg
        sakiRow.YosanGaku12 = motoRow.YosanGaku12 * inyoKamokuFlg

        ' The method returns the same sakiRow instance it was given, now holding the overwritten
        ' budget amounts.
        Return sakiRow
    End Function
#End Region

    '---------------------------------------------
    '--共通処理
    '---------------------------------------------
#Region "指定月データより金額取得"

    ''' <summary>
    ''' 指定月データより金額取得
    ''' </summary>
    ''' <param name="tsukiCount">指定月(0～12)</param>
    ''' <param name="itemName1">項目名</param>
    ''' <param name="itemName2">項目名（月データが埋め込まれる）</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetKingaku(ByVal tsukiCount As Integer, ByVal itemName1 As String, ByVal itemName2 As String, ByVal bumonGokeiZandakaDataRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow) As Decimal

        ' The amount is read by column name rather than through a typed property, so one method
        ' serves any month and any column family of the balance row.
        Dim kingaku As Decimal

        ' The name is itemName1, then the month number as plain digits with no zero padding, then
        ' itemName2. Example: "Zandaka", 3, "KessanNashi" gives "Zandaka3KessanNashi", while
        ' "HaifuRuikeiGaku", 13, "" gives "HaifuRuikeiGaku13". DataRow.Item(String) throws
        ' ArgumentException if no column has the composed name. The raw cell value goes through
        ' NullReplace.NDec to produce the Decimal.
        kingaku = NullReplace.NDec(bumonGokeiZandakaDataRow.Item(itemName1 & tsukiCount.ToString() & itemName2))

        ' The Decimal from NullReplace.NDec is returned as is, with no sign factor applied. Any
        ' negation must already have been written into the row by the join methods.
        Return kingaku

    End Function


    ''' <summary>
    ''' Gets the yosan kingaku.
    ''' </summary>
    ''' <param name="tsukiCount">The tsuki count.</param>
    ''' <param name="itemName1">The item name1.</param>
    ''' <param name="itemName2">The item name2.</param>
    ''' <param name="bumonGokeiKamokuYosanDataRow">The bumon gokei kamoku yosan data row.</param>
    ''' <returns></returns>
    Private Function GetYosanKingaku(ByVal tsukiCount As Integer, ByVal itemName1 As String, ByVal itemName2 As String, ByVal bumonGokeiKamokuYosanDataRow As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow) As Decimal

        ' This works the same way as GetKingaku but reads from a department-total budget row.
        Dim kingaku As Decimal

        ' Example: "YosanGaku", 5, "" gives "YosanGaku5". NenYosanGaku cannot be reached this way,
        ' because the composed name always has digits between the two parts.
        kingaku = NullReplace.NDec(bumonGokeiKamokuYosanDataRow.Item(itemName1 & tsukiCount.ToString() & itemName2))

        ' The budget amount comes back exactly as NullReplace.NDec produced it, with no sign
        ' handling applied here.
        Return kingaku

    End Function
#End Region

#Region "合計科目内部ID取得"

    ''' <summary>
    ''' 合計科目内部ID取得
    ''' </summary>
    ''' <param name="gokeiKamokuLogic">合計科目Logic</param>
    ''' <param name="userContext">ユーザコンテキスト情報</param>
    ''' <param name="itemName">項目名</param>
    ''' <returns>合計科目内部ID</returns>
    ''' <remarks></remarks>
    Private Function GetGokeiEdabanID(ByVal gokeiKamokuLogic As ZaiFwGokeiKamokuLogic, ByVal userContext As UserContextData, ByVal itemName As String) As Integer
        ' The entity is used only as a found or not-found test. The ID itself is taken from a
        ' fresh lookup below.
        Dim gokeiKamokuEntity As ZaiGokeiKamokuData
        Dim gokeiEdabanID As Integer

        ' The lookup runs by the given itemName within the caller's user context.
        gokeiKamokuEntity = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, itemName)

        If gokeiKamokuEntity IsNot Nothing Then
            ' This repeats the lookup with the same arguments and reads GokeiNaibuID from the
            ' first row of M_ZaiGokeiKamoku. A non-Nothing result must contain at least one row,
            ' or index 0 throws. Any rows after the first are ignored.
            gokeiEdabanID = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, itemName).M_ZaiGokeiKamoku(0).GokeiNaibuID
        Else
            '合計科目ﾏｽﾀに対象の合計科目が見つからない場合、内部ID00を設定する
            gokeiEdabanID = 0
        End If

        ' The value 0 stands both for a total account whose internal ID is 0 and for no match at
        ' all. Callers cannot tell the two apart from the return value.
        Return gokeiEdabanID

    End Function
#End Region

#Region "科目内部ID取得"

    ''' <summary>
    ''' 科目内部ID取得
    ''' </summary>
    ''' <param name="kanjoKamokuLogic">勘定科目Logic</param>
    ''' <param name="userContext">ユーザコンテキスト情報</param>
    ''' <param name="itemName">項目名</param>
    ''' <returns>科目内部ID</returns>
    ''' <remarks></remarks>
    Private Function GetEdabanID(ByVal kanjoKamokuLogic As ZaiFwKanjoKamokuLogic, ByVal userContext As UserContextData, ByVal itemName As String) As Integer
        ' As in GetGokeiEdabanID, the entity only decides whether a match exists, and the returned
        ' ID comes from a second lookup.
        Dim kanjoKamokuEntity As ZaiKanjoKamokuData
        Dim edabanID As Integer

        ' The lookup searches the account master by itemName for the given user context.
        kanjoKamokuEntity = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, itemName)

        If kanjoKamokuEntity IsNot Nothing Then
            ' The method takes KamokuNaibuID from the first row of M_ZaiKanjoKamoku. It assumes a
            ' non-Nothing result has at least one row, and it ignores any additional rows.
            edabanID = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, itemName).M_ZaiKanjoKamoku(0).KamokuNaibuID
        Else
            '勘定科目ﾏｽﾀに対象の科目が見つからない場合、内部ID00を設定する
            edabanID = 0
        End If

        ' The return is 0 when no account matched, the same value an account with internal ID 0
        ' would return.
        Return edabanID

    End Function
#End Region

End Class
