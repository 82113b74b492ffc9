' Combines one department-total balance row into another, as part of the class that builds the
' performance evaluation output. The private function adds every amount column of a source row
' into a target row and returns the target. Before adding, it scans the report output item rows
' for an entry whose quoted account internal ID equals the source row's total internal ID. If that
' entry has GyoKbn "0" and KamokuTotalSeifuKbn "M", every amount is subtracted instead. The target
' row is changed in place, so repeated calls with the same target build a running total over many
' source rows.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Bm.Data.GBM
Imports Jalnorex.Ixvorio.Zai.Gt.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports System.Transactions
Imports Jalnorex.Ixvorio.Framework.Data.Conversion

Partial Public Class ZaiBmGyosekiHyokaOutputCreateLogic
    Inherits BusinessLogicBase


#Region "Privateメソッド"

    ''' <summary>
    ''' 部門後合計残高データと部門後合計残高データを加算する
    ''' </summary>
    ''' <param name="targetRow">加算先となる更新用の行</param>
    ''' <param name="sourceRow">加算元となる取得した行</param>
    ''' <param name="chohyoOrderExRow">帳票出力項目取得テーブルの行</param>
    ''' <returns>更新用の行</returns>
    Private Function JoinBumonGokeiZandakaData(ByVal targetRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow, _
                                               ByVal sourceRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow, _
                                               ByVal chohyoOrderExRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow) As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow

        ' ratio is the sign applied to every source amount below. It starts at 1, so an empty
        ' output item array, or one with no qualifying entry, makes the function a plain
        ' field-by-field sum.
        Dim ratio As Decimal = 1

        ' This is a linear search over the output item rows. A row whose internal ID matches but
        ' whose flags differ does not end the search, so a later row for the same ID can still
        ' switch the sign. The order of rows matters only because the first qualifying row stops
        ' the loop.
        For i As Integer = 0 To chohyoOrderExRow.Length - 1
            ' 内部IDが一致した場合に処理区分の確認を行う
            If sourceRow.GokeiNaibuID = chohyoOrderExRow(i).InyoKamokuNaibuID Then
                '総括表の要素項目かつ合計科目の場合
                If chohyoOrderExRow(i).GyoKbn.Equals("0") _
                    AndAlso chohyoOrderExRow(i).KamokuTotalSeifuKbn.Equals("M") Then
                    ' With ratio -1, all 156 columns below are subtracted: six amount groups of
                    ' thirteen periods each, in both the KessanNashi and plain variants. For
                    ' example, a target Zandaka1 of 500 and a source Zandaka1 of 200 give 300
                    ' instead of 700. Multiplying a Decimal by -1 or 1 is exact, so no rounding
                    ' enters the totals.
                    ratio = -1
                    ' One qualifying row is enough, because any further match could only set the
                    ' same -1 again. Leaving early skips the rest of the scan without changing the
                    ' result.
                    Exit For
                End If
            End If
        Next i

        ' 借方発生額（減少）１
        targetRow.KarikataHasseiGaku1KessanNashi _
            += sourceRow.KarikataHasseiGaku1KessanNashi * ratio
        ' 借方発生額（減少）２
        targetRow.KarikataHasseiGaku2KessanNashi _
            += sourceRow.KarikataHasseiGaku2KessanNashi * ratio
        ' 借方発生額（減少）３
        targetRow.KarikataHasseiGaku3KessanNashi _
            += sourceRow.KarikataHasseiGaku3KessanNashi * ratio
        ' 借方発生額（減少）４
        targetRow.KarikataHasseiGaku4KessanNashi _
            += sourceRow.KarikataHasseiGaku4KessanNashi * ratio
        ' 借方発生額（減少）５
        targetRow.KarikataHasseiGaku5KessanNashi _
            += sourceRow.KarikataHasseiGaku5KessanNashi * ratio
        ' 借方発生額（減少）６
        targetRow.KarikataHasseiGaku6KessanNashi _
            += sourceRow.KarikataHasseiGaku6KessanNashi * ratio
        ' 借方発生額（減少）７
        targetRow.KarikataHasseiGaku7KessanNashi _
            += sourceRow.KarikataHasseiGaku7KessanNashi * ratio
        ' 借方発生額（減少）８
        targetRow.KarikataHasseiGaku8KessanNashi _
            += sourceRow.KarikataHasseiGaku8KessanNashi * ratio
        ' 借方発生額（減少）９
        targetRow.KarikataHasseiGaku9KessanNashi _
            += sourceRow.KarikataHasseiGaku9KessanNashi * ratio
        ' 借方発生額（減少）１０
        targetRow.KarikataHasseiGaku10KessanNashi _
            += sourceRow.KarikataHasseiGaku10KessanNashi * ratio
        ' 借方発生額（減少）１１
        targetRow.KarikataHasseiGaku11KessanNashi _
            += sourceRow.KarikataHasseiGaku11KessanNashi * ratio
        ' 借方発生額（減少）１２
        targetRow.KarikataHasseiGaku12KessanNashi _
            += sourceRow.KarikataHasseiGaku12KessanNashi * ratio
        ' 借方発生額（減少）１３
        targetRow.KarikataHasseiGaku13KessanNashi _
            += sourceRow.KarikataHasseiGaku13KessanNashi * ratio

        ' 貸方発生額（減少）１
        targetRow.KashikataHasseiGaku1KessanNashi _
            += sourceRow.KashikataHasseiGaku1KessanNashi * ratio
        ' 貸方発生額（減少）２
        targetRow.KashikataHasseiGaku2KessanNashi _
            += sourceRow.KashikataHasseiGaku2KessanNashi * ratio
        ' 貸方発生額（減少）３
        targetRow.KashikataHasseiGaku3KessanNashi _
            += sourceRow.KashikataHasseiGaku3KessanNashi * ratio
        ' 貸方発生額（減少）４
        targetRow.KashikataHasseiGaku4KessanNashi _
            += sourceRow.KashikataHasseiGaku4KessanNashi * ratio
        ' 貸方発生額（減少）５
        targetRow.KashikataHasseiGaku5KessanNashi _
            += sourceRow.KashikataHasseiGaku5KessanNashi * ratio
        ' 貸方発生額（減少）６
        targetRow.KashikataHasseiGaku6KessanNashi _
            += sourceRow.KashikataHasseiGaku6KessanNashi * ratio
        ' 貸方発生額（減少）７
        targetRow.KashikataHasseiGaku7KessanNashi _
            += sourceRow.KashikataHasseiGaku7KessanNashi * ratio
        ' 貸方発生額（減少）８
        targetRow.KashikataHasseiGaku8KessanNashi _
            += sourceRow.KashikataHasseiGaku8KessanNashi * ratio
        ' 貸方発生額（減少）９
        targetRow.KashikataHasseiGaku9KessanNashi _
            += sourceRow.KashikataHasseiGaku9KessanNashi * ratio
        ' 貸方発生額（減少）１０
        targetRow.KashikataHasseiGaku10KessanNashi _
            += sourceRow.KashikataHasseiGaku10KessanNashi * ratio
        ' 貸方発生額（減少）１１
        targetRow.KashikataHasseiGaku11KessanNashi _
            += sourceRow.KashikataHasseiGaku11KessanNashi * ratio
        ' 貸方発生額（減少）１２
        targetRow.KashikataHasseiGaku12KessanNashi _
            += sourceRow.KashikataHasseiGaku12KessanNashi * ratio
        ' 貸方発生額（減少）１３
        targetRow.KashikataHasseiGaku13KessanNashi _
            += sourceRow.KashikataHasseiGaku13KessanNashi * ratio

        ' 発生額（減少）１
        targetRow.HasseiGaku1KessanNashi _
            += sourceRow.HasseiGaku1KessanNashi * ratio
        ' 発生額（減少）２
        targetRow.HasseiGaku2KessanNashi _
            += sourceRow.HasseiGaku2KessanNashi * ratio
        ' 発生額（減少）３
        targetRow.HasseiGaku3KessanNashi _
            += sourceRow.HasseiGaku3KessanNashi * ratio
        ' 発生額（減少）４
        targetRow.HasseiGaku4KessanNashi _
            += sourceRow.HasseiGaku4KessanNashi * ratio
        ' 発生額（減少）５
        targetRow.HasseiGaku5KessanNashi _
            += sourceRow.HasseiGaku5KessanNashi * ratio
        ' 発生額（減少）６
        targetRow.HasseiGaku6KessanNashi _
            += sourceRow.HasseiGaku6KessanNashi * ratio
        ' 発生額（減少）７
        targetRow.HasseiGaku7KessanNashi _
            += sourceRow.HasseiGaku7KessanNashi * ratio
        ' 発生額（減少）８
        targetRow.HasseiGaku8KessanNashi _
            += sourceRow.HasseiGaku8KessanNashi * ratio
        ' 発生額（減少）９
        targetRow.HasseiGaku9KessanNashi _
            += sourceRow.HasseiGaku9KessanNashi * ratio
        ' 発生額（減少）１０
        targetRow.HasseiGaku10KessanNashi _
            += sourceRow.HasseiGaku10KessanNashi * ratio
        ' 発生額（減少）１１
        targetRow.HasseiGaku11KessanNashi _
            += sourceRow.HasseiGaku11KessanNashi * ratio
        ' 発生額（減少）１２
        targetRow.HasseiGaku12KessanNashi _
            += sourceRow.HasseiGaku12KessanNashi * ratio
        ' 発生額（減少）１３
        targetRow.HasseiGaku13KessanNashi _
            += sourceRow.HasseiGaku13KessanNashi * ratio

        ' 残高（決算なし）１
        targetRow.Zandaka1KessanNashi _
            += sourceRow.Zandaka1KessanNashi * ratio
        ' 残高（決算なし）２
        targetRow.Zandaka2KessanNashi _
            += sourceRow.Zandaka2KessanNashi * ratio
        ' 残高（決算なし）３
        targetRow.Zandaka3KessanNashi _
            += sourceRow.Zandaka3KessanNashi * ratio
        ' 残高（決算なし）４
        targetRow.Zandaka4KessanNashi _
            += sourceRow.Zandaka4KessanNashi * ratio
        ' 残高（決算なし）５
        targetRow.Zandaka5KessanNashi _
            += sourceRow.Zandaka5KessanNashi * ratio
        ' 残高（決算なし）６
        targetRow.Zandaka6KessanNashi _
            += sourceRow.Zandaka6KessanNashi * ratio
        ' 残高（決算なし）７
        targetRow.Zandaka7KessanNashi _
            += sourceRow.Zandaka7KessanNashi * ratio
        ' 残高（決算なし）８
        targetRow.Zandaka8KessanNashi _
            += sourceRow.Zandaka8KessanNashi * ratio
        ' 残高（決算なし）９
        targetRow.Zandaka9KessanNashi _
            += sourceRow.Zandaka9KessanNashi * ratio
        ' 残高（決算なし）１０
        targetRow.Zandaka10KessanNashi _
            += sourceRow.Zandaka10KessanNashi * ratio
        ' 残高（決算なし）１１
        targetRow.Zandaka11KessanNashi _
            += sourceRow.Zandaka11KessanNashi * ratio
        ' 残高（決算なし）１２
        targetRow.Zandaka12KessanNashi _
            += sourceRow.Zandaka12KessanNashi * ratio
        ' 残高（決算なし）１３
        targetRow.Zandaka13KessanNashi _
            += sourceRow.Zandaka13KessanNashi * ratio

        ' 配賦発生額１（決算なし）
        targetRow.HaifuHasseiGaku1KessanNashi _
            += sourceRow.HaifuHasseiGaku1KessanNashi * ratio
        ' 配賦発生額２（決算なし）
        targetRow.HaifuHasseiGaku2KessanNashi _
            += sourceRow.HaifuHasseiGaku2KessanNashi * ratio
        ' 配賦発生額３（決算なし）
        targetRow.HaifuHasseiGaku3KessanNashi _
            += sourceRow.HaifuHasseiGaku3KessanNashi * ratio
        ' 配賦発生額４（決算なし）
        targetRow.HaifuHasseiGaku4KessanNashi _
            += sourceRow.HaifuHasseiGaku4KessanNashi * ratio
        ' 配賦発生額５（決算なし）
        targetRow.HaifuHasseiGaku5KessanNashi _
            += sourceRow.HaifuHasseiGaku5KessanNashi * ratio
        ' 配賦発生額６（決算なし）
        targetRow.HaifuHasseiGaku6KessanNashi _
            += sourceRow.HaifuHasseiGaku6KessanNashi * ratio
        ' 配賦発生額７（決算なし）
        targetRow.HaifuHasseiGaku7KessanNashi _
            += sourceRow.HaifuHasseiGaku7KessanNashi * ratio
        ' 配賦発生額８（決算なし）
        targetRow.HaifuHasseiGaku8KessanNashi _
            += sourceRow.HaifuHasseiGaku8KessanNashi * ratio
        ' 配賦発生額９（決算なし）
        targetRow.HaifuHasseiGaku9KessanNashi _
            += sourceRow.HaifuHasseiGaku9KessanNashi * ratio
        ' 配賦発生額１０（決算なし）
        targetRow.HaifuHasseiGaku10KessanNashi _
            += sourceRow.HaifuHasseiGaku10KessanNashi * ratio
        ' 配賦発生額１１（決算なし）
        targetRow.HaifuHasseiGaku11KessanNashi _
            += sourceRow.HaifuHasseiGaku11KessanNashi * ratio
        ' 配賦発生額１２（決算なし）
        targetRow.HaifuHasseiGaku12KessanNashi _
            += sourceRow.HaifuHasseiGaku12KessanNashi * ratio
        ' 配賦発生額１３（決算なし）
        targetRow.HaifuHasseiGaku13KessanNashi _
            += sourceRow.HaifuHasseiGaku13KessanNashi * ratio

        ' 配賦累計額１（決算なし）
        targetRow.HaifuRuikeiGaku1KessanNashi _
            += sourceRow.HaifuRuikeiGaku1KessanNashi * ratio
        ' 配賦累計額２（決算なし）
        targetRow.HaifuRuikeiGaku2KessanNashi _
            += sourceRow.HaifuRuikeiGaku2KessanNashi * ratio
        ' 配賦累計額３（決算なし）
        targetRow.HaifuRuikeiGaku3KessanNashi _
            += sourceRow.HaifuRuikeiGaku3KessanNashi * ratio
        ' 配賦累計額４（決算なし）
        targetRow.HaifuRuikeiGaku4KessanNashi _
            += sourceRow.HaifuRuikeiGaku4KessanNashi * ratio
        ' 配賦累計額５（決算なし）
        targetRow.HaifuRuikeiGaku5KessanNashi _
            += sourceRow.HaifuRuikeiGaku5KessanNashi * ratio
        ' 配賦累計額６（決算なし）
        targetRow.HaifuRuikeiGaku6KessanNashi _
            += sourceRow.HaifuRuikeiGaku6KessanNashi * ratio
        ' 配賦累計額７（決算なし）
        targetRow.HaifuRuikeiGaku7KessanNashi _
            += sourceRow.HaifuRuikeiGaku7KessanNashi * ratio
        ' 配賦累計額８（決算なし）
        targetRow.HaifuRuikeiGaku8KessanNashi _
            += sourceRow.HaifuRuikeiGaku8KessanNashi * ratio
        ' 配賦累計額９（決算なし）
        targetRow.HaifuRuikeiGaku9KessanNashi _
            += sourceRow.HaifuRuikeiGaku9KessanNashi * ratio
        ' 配賦累計額１０（決算なし）
        targetRow.HaifuRuikeiGaku10KessanNashi _
            += sourceRow.HaifuRuikeiGaku10KessanNashi * ratio
        ' 配賦累計額１１（決算なし）
        targetRow.HaifuRuikeiGaku11KessanNashi _
            += sourceRow.HaifuRuikeiGaku11KessanNashi * ratio
        ' 配賦累計額１２（決算なし）
        targetRow.HaifuRuikeiGaku12KessanNashi _
            += sourceRow.HaifuRuikeiGaku12KessanNashi * ratio
        ' 配賦累計額１３（決算なし）
        targetRow.HaifuRuikeiGaku13KessanNashi _
            += sourceRow.HaifuRuikeiGaku13KessanNashi * ratio

        ' 借方発生額（減少）１
        targetRow.KarikataHasseiGaku1 _
            += sourceRow.KarikataHasseiGaku1 * ratio
        ' 借方発生額（減少）２
        targetRow.KarikataHasseiGaku2 _
            += sourceRow.KarikataHasseiGaku2 * ratio
        ' 借方発生額（減少）３
        targetRow.KarikataHasseiGaku3 _
            += sourceRow.KarikataHasseiGaku3 * ratio
        ' 借方発生額（減少）４
        targetRow.KarikataHasseiGaku4 _
            += sourceRow.KarikataHasseiGaku4 * ratio
        ' 借方発生額（減少）５
        targetRow.KarikataHasseiGaku5 _
            += sourceRow.KarikataHasseiGaku5 * ratio
        ' 借方発生額（減少）６
        targetRow.KarikataHasseiGaku6 _
            += sourceRow.KarikataHasseiGaku6 * ratio
        ' 借方発生額（減少）７
        targetRow.KarikataHasseiGaku7 _
            += sourceRow.KarikataHasseiGaku7 * ratio
        ' 借方発生額（減少）８
        targetRow.KarikataHasseiGaku8 _
            += sourceRow.KarikataHasseiGaku8 * ratio
        ' 借方発生額（減少）９
        targetRow.KarikataHasseiGaku9 _
            += sourceRow.KarikataHasseiGaku9 * ratio
        ' 借方発生額（減少）１０
        targetRow.KarikataHasseiGaku10 _
            += sourceRow.KarikataHasseiGaku10 * ratio
        ' 借方発生額（減少）１１
        targetRow.KarikataHasseiGaku11 _
            += sourceRow.KarikataHasseiGaku11 * ratio
        ' 借方発生額（減少）１２
        targetRow.KarikataHasseiGaku12 _
            += sourceRow.KarikataHasseiGaku12 * ratio
        ' 借方発生額（減少）１３
        targetRow.KarikataHasseiGaku13 _
            += sourceRow.KarikataHasseiGaku13 * ratio

        ' 貸方発生額（減少）１
        targetRow.KashikataHasseiGaku1 _
            += sourceRow.KashikataHasseiGaku1 * ratio
        ' 貸方発生額（減少）２
        targetRow.KashikataHasseiGaku2 _
            += sourceRow.KashikataHasseiGaku2 * ratio
        ' 貸方発生額（減少）３
        targetRow.KashikataHasseiGaku3 _
            += sourceRow.KashikataHasseiGaku3 * ratio
        ' 貸方発生額（減少）４
        targetRow.KashikataHasseiGaku4 _
            += sourceRow.KashikataHasseiGaku4 * ratio
        ' 貸方発生額（減少）５
        targetRow.KashikataHasseiGaku5 _
            += sourceRow.KashikataHasseiGaku5 * ratio
        ' 貸方発生額（減少）６
        targetRow.KashikataHasseiGaku6 _
            += sourceRow.KashikataHasseiGaku6 * ratio
        ' 貸方発生額（減少）７
        targetRow.KashikataHasseiGaku7 _
            += sourceRow.KashikataHasseiGaku7 * ratio
        ' 貸方発生額（減少）８
        targetRow.KashikataHasseiGaku8 _
            += sourceRow.KashikataHasseiGaku8 * ratio
        ' 貸方発生額（減少）９
        targetRow.KashikataHasseiGaku9 _
            += sourceRow.KashikataHasseiGaku9 * ratio
        ' 貸方発生額（減少）１０
        targetRow.KashikataHasseiGaku10 _
            += sourceRow.KashikataHasseiGaku10 * ratio
        ' 貸方発生額（減少）１１
        targetRow.KashikataHasseiGaku11 _
            += sourceRow.KashikataHasseiGaku11 * ratio
        ' 貸方発生額（減少）１２
        targetRow.KashikataHasseiGaku12 _
            += sourceRow.KashikataHasseiGaku12 * ratio
        ' 貸方発生額（減少）１３
        targetRow.KashikataHasseiGaku13 _
            += sourceRow.KashikataHasseiGaku13 * ratio

        ' 発生額（減少）１
        targetRow.HasseiGaku1 _
            += sourceRow.HasseiGaku1 * ratio
        ' 発生額（減少）２
        targetRow.HasseiGaku2 _
            += sourceRow.HasseiGaku2 * ratio
        ' 発生額（減少）３
        targetRow.HasseiGaku3 _
            += sourceRow.HasseiGaku3 * ratio
        ' 発生額（減少）４
        targetRow.HasseiGaku4 _
            += sourceRow.HasseiGaku4 * ratio
        ' 発生額（減少）５
        targetRow.HasseiGaku5 _
            += sourceRow.HasseiGaku5 * ratio
        ' 発生額（減少）６
        targetRow.HasseiGaku6 _
            += sourceRow.HasseiGaku6 * ratio
        ' 発生額（減少）７
        targetRow.HasseiGaku7 _
            += sourceRow.HasseiGaku7 * ratio
        ' 発生額（減少）８
        targetRow.HasseiGaku8 _
            += sourceRow.HasseiGaku8 * ratio
        ' 発生額（減少）９
        targetRow.HasseiGaku9 _
            += sourceRow.HasseiGaku9 * ratio
        ' 発生額（減少）１０
        targetRow.HasseiGaku10 _
            += sourceRow.HasseiGaku10 * ratio
        ' 発生額（減少）１１
        targetRow.HasseiGaku11 _
            += sourceRow.HasseiGaku11 * ratio
        ' 発生額（減少）１２
        targetRow.HasseiGaku12 _
            += sourceRow.HasseiGaku12 * ratio
        ' 発生額（減少）１３
        targetRow.HasseiGaku13 _
            += sourceRow.HasseiGaku13 * ratio

        ' 残高１
        targetRow.Zandaka1 _
            += sourceRow.Zandaka1 * ratio
        ' 残高２
        targetRow.Zandaka2 _
            += sourceRow.Zandaka2 * ratio
        ' 残高３
        targetRow.Zandaka3 _
            += sourceRow.Zandaka3 * ratio
        ' 残高４
        targetRow.Zandaka4 _
            += sourceRow.Zandaka4 * ratio
        ' 残高５
        targetRow.Zandaka5 _
            += sourceRow.Zandaka5 * ratio
        ' 残高６
        targetRow.Zandaka6 _
            += sourceRow.Zandaka6 * ratio
        ' 残高７
        targetRow.Zandaka7 _
            += sourceRow.Zandaka7 * ratio
        ' 残高８
        targetRow.Zandaka8 _
            += sourceRow.Zandaka8 * ratio
        ' 残高９
        targetRow.Zandaka9 _
            += sourceRow.Zandaka9 * ratio
        ' 残高１０
        targetRow.Zandaka10 _
            += sourceRow.Zandaka10 * ratio
        ' 残高１１
        targetRow.Zandaka11 _
            += sourceRow.Zandaka11 * ratio
        ' 残高１２
        targetRow.Zandaka12 _
            += sourceRow.Zandaka12 * ratio
        ' 残高１３
        targetRow.Zandaka13 _
            += sourceRow.Zandaka13 * ratio

        ' 配賦発生額１
        targetRow.HaifuHasseiGaku1 _
            += sourceRow.HaifuHasseiGaku1 * ratio
        ' 配賦発生額２
        targetRow.HaifuHasseiGaku2 _
            += sourceRow.HaifuHasseiGaku2 * ratio
        ' 配賦発生額３
        targetRow.HaifuHasseiGaku3 _
            += sourceRow.HaifuHasseiGaku3 * ratio
        ' 配賦発生額４
        targetRow.HaifuHasseiGaku4 _
            += sourceRow.HaifuHasseiGaku4 * ratio
        ' 配賦発生額５
        targetRow.HaifuHasseiGaku5 _
            += sourceRow.HaifuHasseiGaku5 * ratio
        ' 配賦発生額６
        targetRow.HaifuHasseiGaku6 _
            += sourceRow.HaifuHasseiGaku6 * ratio
        ' 配賦発生額７
        targetRow.HaifuHasseiGaku7 _
            += sourceRow.HaifuHasseiGaku7 * ratio
        ' 配賦発生額８
        targetRow.HaifuHasseiGaku8 _
            += sourceRow.HaifuHasseiGaku8 * ratio
        ' 配賦発生額９
        targetRow.HaifuHasseiGaku9 _
            += sourceRow.HaifuHasseiGaku9 * ratio
        ' 配賦発生額１０
        targetRow.HaifuHasseiGaku10 _
            += sourceRow.HaifuHasseiGaku10 * ratio
        ' 配賦発生額１１
        targetRow.HaifuHasseiGaku11 _
            += sourceRow.HaifuHasseiGaku11 * ratio
        ' 配賦発生額１２
        targetRow.HaifuHasseiGaku12 _
            += sourceRow.HaifuHasseiGaku12 * ratio
        ' 配賦発生額１３
        targetRow.HaifuHasseiGaku13 _
            += sourceRow.HaifuHasseiGaku13 * ratio

        ' 配賦累計額１
        targetRow.HaifuRuikeiGaku1 _
            += sourceRow.HaifuRuikeiGaku1 * ratio
        ' 配賦累計額２
        targetRow.HaifuRuikeiGaku2 _
            += sourceRow.HaifuRuikeiGaku2 * ratio
        ' 配賦累計額３
        targetRow.HaifuRuikeiGaku3 _
            += sourceRow.HaifuRuikeiGaku3 * ratio
        ' 配賦累計額４
        targetRow.HaifuRuikeiGaku4 _
            += sourceRow.HaifuRuikeiGaku4 * ratio
        ' 配賦累計額５
        targetRow.HaifuRuikeiGaku5 _
            += sourceRow.HaifuRuikeiGaku5 * ratio
        ' 配賦累計額６
        targetRow.HaifuRuikeiGaku6 _
            += sourceRow.HaifuRuikeiGaku6 * ratio
        ' 配賦累計額７
        targetRow.HaifuRuikeiGaku7 _
            += sourceRow.HaifuRuikeiGaku7 * ratio
        ' 配賦累計額８
        targetRow.HaifuRuikeiGaku8 _
            += sourceRow.HaifuRuikeiGaku8 * ratio
        ' 配賦累計額９
        targetRow.HaifuRuikeiGaku9 _
            += sourceRow.HaifuRuikeiGaku9 * ratio
        ' 配賦累計額１０
        targetRow.HaifuRuikeiGaku10 _
            += sourceRow.HaifuRuikeiGaku10 * ratio
        ' 配賦累計額１１
        targetRow.HaifuRuikeiGaku11 _
            += sourceRow.HaifuRuikeiGaku11 * ratio
        ' 配賦累計額１２
        targetRow.HaifuRuikeiGaku12 _
            += sourceRow.HaifuRuikeiGaku12 * ratio
        ' 配賦累計額１３
        targetRow.HaifuRuikeiGaku13 _
            += sourceRow.HaifuRuikeiGaku13 * ratio

        ' The returned reference is the same targetRow object that was passed in and already
        ' updated, so a caller may ignore the return value or use it directly. The source row and
        ' the output item rows are only read. A sum beyond the Decimal range raises
        ' OverflowException partway through, leaving the earlier columns already updated.
        Return targetRow

    End Function

#End Region

End Class
