' Builds the amount rows for the report output by adding account balance rows together.
' JoinKamokuZandakaData adds a source row's opening balance onto a running target row. It also
' adds the debit, credit, movement and balance amounts for 13 periods, in two sets of fields. The
' source is negated when a report-order row for its account has line type "0" and sign "M".
' MakeGokeiKamokuZandakaData folds an array of total-account rows into one new row in a fresh
' table. The header columns come from one chosen row, and the amounts come from every row, each
' copied through CreateGokeiKamokuZandakaData and then added by JoinGokeiKamokuZandakaData.
Option Strict On
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Data.ComDateManager
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Bm.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Ms.Data


Partial Public Class ZaiBmYosanKanriFormOutputCreateLogic
    Inherits Jalnorex.Ixvorio.Framework.BusinessLogic.BusinessLogicBase

#Region "共通メソッド"

#Region "科目別残高及び合計科目残高の書式設定"

    '2種類の科目毎残高の書式をセットする
    '置き換え前キー項目
    '  CKamokuZandaka.C_ZaiKamokuZandaka :  科目単位表示
    '　CZaiGokeiKamokuZandaka : 合計科目単位表示

    '***************************************************************
    '機能：        科目残高書式設定
    '              行区分が「0」かつ正負区分が「M」の時は金額の符号を反転
    '作成：        2006/7/v8
    '変更：        2006/9/27×1>1<
    '***************************************************************
    Private Function JoinKamokuZandakaData(ByVal targetRow As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, ByVal sourceRow As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, ByVal chohyoOrderExRow As Jalnorex.Ixvorio.Zai.Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow()) As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
        ' Sign factor applied to every source amount. It stays 1 unless an order row below asks
        ' for negation, so a source with no matching order row is added as it is.
        Dim intFugo As Decimal = 1D

        ' Scans every report-order row. An empty array leaves the factor at 1.
        For i As Integer = 0 To chohyoOrderExRow.Length - 1
            ' Only order rows that quote this source account are considered. Each of the three
            ' tests must hold on the same row before the factor flips.
            If (sourceRow.KamokuNaibuID = chohyoOrderExRow(i).InyoKamokuNaibuID) Then
                If (chohyoOrderExRow(i).GyoKbn.Equals("0")) Then
                    If (chohyoOrderExRow(i).KamokuTotalSeifuKbn.Equals("M")) Then
                        ' Exit For stops at the first qualifying row. Further matches could not
                        ' change the result, because the factor can only become -1.
                        intFugo = -1D
                        Exit For
                    End If
                End If
            End If
        Next

        ' Each field is accumulated as target + source × factor. With target Zandaka1 = 500,
        ' source Zandaka1 = 200 and sign "M", the result is 500 + 200 × -1 = 300. Without "M" it
        ' would be 700.
        With targetRow
            ' The opening balance is combined once, ahead of the per-period fields.
            .KishuZandaka = .KishuZandaka + (sourceRow.KishuZandaka * intFugo)

            ' First of the 13 period groups in the "KessanNashi" field set. Each period carries
            ' debit, credit, movement and balance, and all four use the same factor.
            .KarikataHasseiGaku1KessanNashi = .KarikataHasseiGaku1KessanNashi + (sourceRow.KarikataHasseiGaku1KessanNashi * intFugo)
            .KashikataHasseiGaku1KessanNashi = .KashikataHasseiGaku1KessanNashi + (sourceRow.KashikataHasseiGaku1KessanNashi * intFugo)
            .HasseiGaku1KessanNashi = .HasseiGaku1KessanNashi + (sourceRow.HasseiGaku1KessanNashi * intFugo)
            .Zandaka1KessanNashi = .Zandaka1KessanNashi + (sourceRow.Zandaka1KessanNashi * intFugo)
            .KarikataHasseiGaku2KessanNashi = .KarikataHasseiGaku2KessanNashi + (sourceRow.KarikataHasseiGaku2KessanNashi * intFugo)
            .KashikataHasseiGaku2KessanNashi = .KashikataHasseiGaku2KessanNashi + (sourceRow.KashikataHasseiGaku2KessanNashi * intFugo)
            .HasseiGaku2KessanNashi = .HasseiGaku2KessanNashi + (sourceRow.HasseiGaku2KessanNashi * intFugo)
            .Zandaka2KessanNashi = .Zandaka2KessanNashi + (sourceRow.Zandaka2KessanNashi * intFugo)
            .KarikataHasseiGaku3KessanNashi = .KarikataHasseiGaku3KessanNashi + (sourceRow.KarikataHasseiGaku3KessanNashi * intFugo)
            .KashikataHasseiGaku3KessanNashi = .KashikataHasseiGaku3KessanNashi + (sourceRow.KashikataHasseiGaku3KessanNashi * intFugo)
            .HasseiGaku3KessanNashi = .HasseiGaku3KessanNashi + (sourceRow.HasseiGaku3KessanNashi * intFugo)
            .Zandaka3KessanNashi = .Zandaka3KessanNashi + (sourceRow.Zandaka3KessanNashi * intFugo)
            .KarikataHasseiGaku4KessanNashi = .KarikataHasseiGaku4KessanNashi + (sourceRow.KarikataHasseiGaku4KessanNashi * intFugo)
            .KashikataHasseiGaku4KessanNashi = .KashikataHasseiGaku4KessanNashi + (sourceRow.KashikataHasseiGaku4KessanNashi * intFugo)
            .HasseiGaku4KessanNashi = .HasseiGaku4KessanNashi + (sourceRow.HasseiGaku4KessanNashi * intFugo)
            .Zandaka4KessanNashi = .Zandaka4KessanNashi + (sourceRow.Zandaka4KessanNashi * intFugo)
            .KarikataHasseiGaku5KessanNashi = .KarikataHasseiGaku5KessanNashi + (sourceRow.KarikataHasseiGaku5KessanNashi * intFugo)
            .KashikataHasseiGaku5KessanNashi = .KashikataHasseiGaku5KessanNashi + (sourceRow.KashikataHasseiGaku5KessanNashi * intFugo)
            .HasseiGaku5KessanNashi = .HasseiGaku5KessanNashi + (sourceRow.HasseiGaku5KessanNashi * intFugo)
            .Zandaka5KessanNashi = .Zandaka5KessanNashi + (sourceRow.Zandaka5KessanNashi * intFugo)
            .KarikataHasseiGaku6KessanNashi = .KarikataHasseiGaku6KessanNashi + (sourceRow.KarikataHasseiGaku6KessanNashi * intFugo)
            .KashikataHasseiGaku6KessanNashi = .KashikataHasseiGaku6KessanNashi + (sourceRow.KashikataHasseiGaku6KessanNashi * intFugo)
            .HasseiGaku6KessanNashi = .HasseiGaku6KessanNashi + (sourceRow.HasseiGaku6KessanNashi * intFugo)
            .Zandaka6KessanNashi = .Zandaka6KessanNashi + (sourceRow.Zandaka6KessanNashi * intFugo)
            .KarikataHasseiGaku7KessanNashi = .KarikataHasseiGaku7KessanNashi + (sourceRow.KarikataHasseiGaku7KessanNashi * intFugo)
            .KashikataHasseiGaku7KessanNashi = .KashikataHasseiGaku7KessanNashi + (sourceRow.KashikataHasseiGaku7KessanNashi * intFugo)
            .HasseiGaku7KessanNashi = .HasseiGaku7KessanNashi + (sourceRow.HasseiGaku7KessanNashi * intFugo)
            .Zandaka7KessanNashi = .Zandaka7KessanNashi + (sourceRow.Zandaka7KessanNashi * intFugo)
            .KarikataHasseiGaku8KessanNashi = .KarikataHasseiGaku8KessanNashi + (sourceRow.KarikataHasseiGaku8KessanNashi * intFugo)
            .KashikataHasseiGaku8KessanNashi = .KashikataHasseiGaku8KessanNashi + (sourceRow.KashikataHasseiGaku8KessanNashi * intFugo)
            .HasseiGaku8KessanNashi = .HasseiGaku8KessanNashi + (sourceRow.HasseiGaku8KessanNashi * intFugo)
            .Zandaka8KessanNashi = .Zandaka8KessanNashi + (sourceRow.Zandaka8KessanNashi * intFugo)
            .KarikataHasseiGaku9KessanNashi = .KarikataHasseiGaku9KessanNashi + (sourceRow.KarikataHasseiGaku9KessanNashi * intFugo)
            .KashikataHasseiGaku9KessanNashi = .KashikataHasseiGaku9KessanNashi + (sourceRow.KashikataHasseiGaku9KessanNashi * intFugo)
            .HasseiGaku9KessanNashi = .HasseiGaku9KessanNashi + (sourceRow.HasseiGaku9KessanNashi * intFugo)
            .Zandaka9KessanNashi = .Zandaka9KessanNashi + (sourceRow.Zandaka9KessanNashi * intFugo)
            .KarikataHasseiGaku10KessanNashi = .KarikataHasseiGaku10KessanNashi + (sourceRow.KarikataHasseiGaku10KessanNashi * intFugo)
            .KashikataHasseiGaku10KessanNashi = .KashikataHasseiGaku10KessanNashi + (sourceRow.KashikataHasseiGaku10KessanNashi * intFugo)
            .HasseiGaku10KessanNashi = .HasseiGaku10KessanNashi + (sourceRow.HasseiGaku10KessanNashi * intFugo)
            .Zandaka10KessanNashi = .Zandaka10KessanNashi + (sourceRow.Zandaka10KessanNashi * intFugo)
            .KarikataHasseiGaku11KessanNashi = .KarikataHasseiGaku11KessanNashi + (sourceRow.KarikataHasseiGaku11KessanNashi * intFugo)
            .KashikataHasseiGaku11KessanNashi = .KashikataHasseiGaku11KessanNashi + (sourceRow.KashikataHasseiGaku11KessanNashi * intFugo)
            .HasseiGaku11KessanNashi = .HasseiGaku11KessanNashi + (sourceRow.HasseiGaku11KessanNashi * intFugo)
            .Zandaka11KessanNashi = .Zandaka11KessanNashi + (sourceRow.Zandaka11KessanNashi * intFugo)
            .KarikataHasseiGaku12KessanNashi = .KarikataHasseiGaku12KessanNashi + (sourceRow.KarikataHasseiGaku12KessanNashi * intFugo)
            .KashikataHasseiGaku12KessanNashi = .KashikataHasseiGaku12KessanNashi + (sourceRow.KashikataHasseiGaku12KessanNashi * intFugo)
            .HasseiGaku12KessanNashi = .HasseiGaku12KessanNashi + (sourceRow.HasseiGaku12KessanNashi * intFugo)
            .Zandaka12KessanNashi = .Zandaka12KessanNashi + (sourceRow.Zandaka12KessanNashi * intFugo)
            .KarikataHasseiGaku13KessanNashi = .KarikataHasseiGaku13KessanNashi + (sourceRow.KarikataHasseiGaku13KessanNashi * intFugo)
            .KashikataHasseiGaku13KessanNashi = .KashikataHasseiGaku13KessanNashi + (sourceRow.KashikataHasseiGaku13KessanNashi * intFugo)
            .HasseiGaku13KessanNashi = .HasseiGaku13KessanNashi + (sourceRow.HasseiGaku13KessanNashi * intFugo)
            .Zandaka13KessanNashi = .Zandaka13KessanNashi + (sourceRow.Zandaka13KessanNashi * intFugo)
            ' Second field set: the same 13 periods of debit, credit, movement and balance without
            ' the "KessanNashi" suffix. These are accumulated with the same factor as the first
            ' set.
            .KarikataHasseiGaku1 = .KarikataHasseiGaku1 + (sourceRow.KarikataHasseiGaku1 * intFugo)
            .KashikataHasseiGaku1 = .KashikataHasseiGaku1 + (sourceRow.KashikataHasseiGaku1 * intFugo)
            .HasseiGaku1 = .HasseiGaku1 + (sourceRow.HasseiGaku1 * intFugo)
            .Zandaka1 = .Zandaka1 + (sourceRow.Zandaka1 * intFugo)
            .KarikataHasseiGaku2 = .KarikataHasseiGaku2 + (sourceRow.KarikataHasseiGaku2 * intFugo)
            .KashikataHasseiGaku2 = .KashikataHasseiGaku2 + (sourceRow.KashikataHasseiGaku2 * intFugo)
            .HasseiGaku2 = .HasseiGaku2 + (sourceRow.HasseiGaku2 * intFugo)
            .Zandaka2 = .Zandaka2 + (sourceRow.Zandaka2 * intFugo)
            .KarikataHasseiGaku3 = .KarikataHasseiGaku3 + (sourceRow.KarikataHasseiGaku3 * intFugo)
            .KashikataHasseiGaku3 = .KashikataHasseiGaku3 + (sourceRow.KashikataHasseiGaku3 * intFugo)
            .HasseiGaku3 = .HasseiGaku3 + (sourceRow.HasseiGaku3 * intFugo)
            .Zandaka3 = .Zandaka3 + (sourceRow.Zandaka3 * intFugo)
            .KarikataHasseiGaku4 = .KarikataHasseiGaku4 + (sourceRow.KarikataHasseiGaku4 * intFugo)
            .KashikataHasseiGaku4 = .KashikataHasseiGaku4 + (sourceRow.KashikataHasseiGaku4 * intFugo)
            .HasseiGaku4 = .HasseiGaku4 + (sourceRow.HasseiGaku4 * intFugo)
            .Zandaka4 = .Zandaka4 + (sourceRow.Zandaka4 * intFugo)
            .KarikataHasseiGaku5 = .KarikataHasseiGaku5 + (sourceRow.KarikataHasseiGaku5 * intFugo)
            .KashikataHasseiGaku5 = .KashikataHasseiGaku5 + (sourceRow.KashikataHasseiGaku5 * intFugo)
            .HasseiGaku5 = .HasseiGaku5 + (sourceRow.HasseiGaku5 * intFugo)
            .Zandaka5 = .Zandaka5 + (sourceRow.Zandaka5 * intFugo)
            .KarikataHasseiGaku6 = .KarikataHasseiGaku6 + (sourceRow.KarikataHasseiGaku6 * intFugo)
            .KashikataHasseiGaku6 = .KashikataHasseiGaku6 + (sourceRow.KashikataHasseiGaku6 * intFugo)
            .HasseiGaku6 = .HasseiGaku6 + (sourceRow.HasseiGaku6 * intFugo)
            .Zandaka6 = .Zandaka6 + (sourceRow.Zandaka6 * intFugo)
            .KarikataHasseiGaku7 = .KarikataHasseiGaku7 + (sourceRow.KarikataHasseiGaku7 * intFugo)
            .KashikataHasseiGaku7 = .KashikataHasseiGaku7 + (sourceRow.KashikataHasseiGaku7 * intFugo)
            .HasseiGaku7 = .HasseiGaku7 + (sourceRow.HasseiGaku7 * intFugo)
            .Zandaka7 = .Zandaka7 + (sourceRow.Zandaka7 * intFugo)
            .KarikataHasseiGaku8 = .KarikataHasseiGaku8 + (sourceRow.KarikataHasseiGaku8 * intFugo)
            .KashikataHasseiGaku8 = .KashikataHasseiGaku8 + (sourceRow.KashikataHasseiGaku8 * intFugo)
            .HasseiGaku8 = .HasseiGaku8 + (sourceRow.HasseiGaku8 * intFugo)
            .Zandaka8 = .Zandaka8 + (sourceRow.Zandaka8 * intFugo)
            .KarikataHasseiGaku9 = .KarikataHasseiGaku9 + (sourceRow.KarikataHasseiGaku9 * intFugo)
            .KashikataHasseiGaku9 = .KashikataHasseiGaku9 + (sourceRow.KashikataHasseiGaku9 * intFugo)
            .HasseiGaku9 = .HasseiGaku9 + (sourceRow.HasseiGaku9 * intFugo)
            .Zandaka9 = .Zandaka9 + (sourceRow.Zandaka9 * intFugo)
            .KarikataHasseiGaku10 = .KarikataHasseiGaku10 + (sourceRow.KarikataHasseiGaku10 * intFugo)
            .KashikataHasseiGaku10 = .KashikataHasseiGaku10 + (sourceRow.KashikataHasseiGaku10 * intFugo)
            .HasseiGaku10 = .HasseiGaku10 + (sourceRow.HasseiGaku10 * intFugo)
            .Zandaka10 = .Zandaka10 + (sourceRow.Zandaka10 * intFugo)
            .KarikataHasseiGaku11 = .KarikataHasseiGaku11 + (sourceRow.KarikataHasseiGaku11 * intFugo)
            .KashikataHasseiGaku11 = .KashikataHasseiGaku11 + (sourceRow.KashikataHasseiGaku11 * intFugo)
            .HasseiGaku11 = .HasseiGaku11 + (sourceRow.HasseiGaku11 * intFugo)
            .Zandaka11 = .Zandaka11 + (sourceRow.Zandaka11 * intFugo)
            .KarikataHasseiGaku12 = .KarikataHasseiGaku12 + (sourceRow.KarikataHasseiGaku12 * intFugo)
            .KashikataHasseiGaku12 = .KashikataHasseiGaku12 + (sourceRow.KashikataHasseiGaku12 * intFugo)
            .HasseiGaku12 = .HasseiGaku12 + (sourceRow.HasseiGaku12 * intFugo)
            .Zandaka12 = .Zandaka12 + (sourceRow.Zandaka12 * intFugo)
            .KarikataHasseiGaku13 = .KarikataHasseiGaku13 + (sourceRow.KarikataHasseiGaku13 * intFugo)
            .KashikataHasseiGaku13 = .KashikataHasseiGaku13 + (sourceRow.KashikataHasseiGaku13 * intFugo)
            .HasseiGaku13 = .HasseiGaku13 + (sourceRow.HasseiGaku13 * intFugo)
            .Zandaka13 = .Zandaka13 + (sourceRow.Zandaka13 * intFugo)
        End With
        ' The row passed in is changed in place and also returned. Callers that assign the result
        ' back end up holding the same object.
        Return targetRow
    End Function

    '***************************************************************
    '機能：        合計科目書式設定
    '作成：        2006/7/v8 
    '変更：        2006/8/12　HelpDesk24
    '***************************************************************
    Private Function MakeGokeiKamokuZandakaData(ByVal chohyoOrderExRow As Jalnorex.Ixvorio.Zai.Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow(), ByVal gokeiKamokuZandakaRow As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow()) As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow()
        ' Holds the sorted result of the one-off table built below.
        Dim retRow As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow()
        ' A fresh dataset is created on each call. Its table receives at most one row, added in
        ' whichever branch runs, so the returned array has zero or one element.
        Dim zaiGokeiKamokuDataset As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiGokeiKamokuZandakaData
        Dim tempBlankRow As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
        Dim targetRow As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
        Dim strGokeiCodeChar As String
        ' Index of the order row with the lowest code text. It starts at 0 by default, and the
        ' multi-row branch reads chohyoOrderExRow at this index, so that branch expects at least
        ' one order row.
        Dim intInyoTaisho As Integer   ' 科目参照レコード
        Dim tempRow As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow()

        ' Exactly one input row. An empty input array matches neither branch, so no row is added
        ' and the sort below returns an empty array.
        If (gokeiKamokuZandakaRow.Length = 1) Then
            ' 合計科目単位テーブルのカラムを設定
            targetRow = zaiGokeiKamokuDataset.C_ZaiGokeiKamokuZandaka.NewC_ZaiGokeiKamokuZandakaRow()
            With targetRow
                ' The header columns are copied field by field from the only input row. The
                ' amounts are handled separately below.
                .NGokeiNaibuID = gokeiKamokuZandakaRow(0).NGokeiNaibuID         ' 合計科目内部ID 2006/7/31追加
                .NGokeiCode = gokeiKamokuZandakaRow(0).NGokeiCode              ' 合計科目コード
                .NGokeiCodeChar = gokeiKamokuZandakaRow(0).NGokeiCodeChar        ' 合計科目コード文字               20051013 科目体系50→5桁
                .NGokeiHyojiName = gokeiKamokuZandakaRow(0).NGokeiHyojiName      ' 表示用科目名
                .NHyoKbn = gokeiKamokuZandakaRow(0).NHyoKbn                ' 表示区分
                .NLevelKbn = gokeiKamokuZandakaRow(0).NLevelKbn              ' レベル区分
                .NSeifuKbn = gokeiKamokuZandakaRow(0).NSeifuKbn                ' 正符区分
                .NShukeisakiNaibuID = gokeiKamokuZandakaRow(0).NShukeisakiNaibuID     ' 集計先合計科目内部ID 2006/8/12追加
            End With

            '金額の設定
            tempBlankRow = zaiGokeiKamokuDataset.C_ZaiGokeiKamokuZandaka.NewC_ZaiGokeiKamokuZandakaRow()
            ' The blank row receives every column of the input row through its ItemArray. It is
            ' never added to a table and serves only as the source for the addition.
            tempBlankRow = Me.CreateGokeiKamokuZandakaData(tempBlankRow, gokeiKamokuZandakaRow(0))          ' 金額のコピー

            ' 科目行列
            targetRow = Me.JoinGokeiKamokuZandakaData(targetRow, tempBlankRow, chohyoOrderExRow)            ' 科目単位と合計科目レコードの出力順を考慮して金額を加算
            ' Adds the single combined row to the local table so that the Select below can return
            ' it.
            zaiGokeiKamokuDataset.C_ZaiGokeiKamokuZandaka.AddC_ZaiGokeiKamokuZandakaRow(targetRow)         ' 合計科目単位テーブルに金額を設定

        ElseIf (1 < gokeiKamokuZandakaRow.Length) Then

            ' Several input rows are merged into this one target row. Its header columns are
            ' filled only when the matching loop below finds a row.
            targetRow = zaiGokeiKamokuDataset.C_ZaiGokeiKamokuZandaka.NewC_ZaiGokeiKamokuZandakaRow()

            ' An empty string marks "nothing chosen yet", so the first order row always becomes
            ' the starting candidate.
            strGokeiCodeChar = String.Empty
            ' Finds the order row whose KamokuCodeChar is lowest under string comparison, keeping
            ' the first one on ties. For the codes "120", "105" and "110", index 1 is chosen.
            For j As Integer = 0 To chohyoOrderExRow.Length - 1             ' 科目コードの文字で整列
                ' A row replaces the candidate when the candidate is still empty or when the row's
                ' code text sorts before it.
                If (String.Empty.Equals(strGokeiCodeChar) OrElse chohyoOrderExRow(j).KamokuCodeChar < strGokeiCodeChar) Then
                    strGokeiCodeChar = chohyoOrderExRow(j).KamokuCodeChar
                    intInyoTaisho = j      ' 科目参照レコードカウンターのセット
                End If
            Next

            ' Every input row contributes its amounts, whether or not it supplies the header
            ' columns.
            For k As Integer = 0 To gokeiKamokuZandakaRow.Length - 1       ' 合計科目参照レコードループ
                ' Header columns are copied only from the input row whose GokeiNaibuID equals the
                ' account quoted by the chosen order row. If several rows match, the last one
                ' wins. If none match, the header stays as NewRow left it.
                If (gokeiKamokuZandakaRow(k).GokeiNaibuID = chohyoOrderExRow(intInyoTaisho).InyoKamokuNaibuID) Then
                    With targetRow
                        .NGokeiNaibuID = gokeiKamokuZandakaRow(k).NGokeiNaibuID       ' 合計科目内部ID 2006/7/31追加
                        .NGokeiCode = gokeiKamokuZandakaRow(k).NGokeiCode              ' 科目コード
                        .NGokeiCodeChar = gokeiKamokuZandakaRow(k).NGokeiCodeChar       ' 科目コード文字    20060630 科目体系50→7桁
                        .NGokeiHyojiName = gokeiKamokuZandakaRow(k).NGokeiHyojiName      ' 表示用科目名
                        .NHyoKbn = gokeiKamokuZandakaRow(k).NHyoKbn                ' 表示区分
                        .NLevelKbn = gokeiKamokuZandakaRow(k).NLevelKbn              ' レベル区分
                        .NSeifuKbn = gokeiKamokuZandakaRow(k).NSeifuKbn            ' 正符区分
                        .NShukeisakiNaibuID = gokeiKamokuZandakaRow(k).NShukeisakiNaibuID    ' 2006/8/12 追加
                    End With
                End If

                ' A new detached row is created on every pass, so no amounts carry over from the
                ' previous input row.
                tempBlankRow = zaiGokeiKamokuDataset.C_ZaiGokeiKamokuZandaka.NewC_ZaiGokeiKamokuZandakaRow              ' 空レコードを生成
                ' Copies every column of input row k, amounts included, into the detached row.
                tempBlankRow = Me.CreateGokeiKamokuZandakaData(tempBlankRow, gokeiKamokuZandakaRow(k))                 ' 金額のコピー
                ' The result of JoinGokeiKamokuZandakaData replaces targetRow. This is how each
                ' input row's amounts are folded into the one target row in turn.
                targetRow = Me.JoinGokeiKamokuZandakaData(targetRow, tempBlankRow, chohyoOrderExRow)   ' 科目単位と合計科目レコードの出力順を考慮して金額を加算
            Next
            ' The row is added only after all input rows have been folded in, which yields one
            ' combined row for the whole array.
            zaiGokeiKamokuDataset.C_ZaiGokeiKamokuZandaka.AddC_ZaiGokeiKamokuZandakaRow(targetRow)      ' 合計科目単位テーブルに金額を設定
        End If

        ' An empty filter selects every row, sorted by GokeiCodeChar. The result is cast to the
        ' typed row array that the caller receives.
        tempRow = CType(zaiGokeiKamokuDataset.C_ZaiGokeiKamokuZandaka.Select("", "GokeiCodeChar ASC"), Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())  ' 行の入れ替え
        retRow = tempRow
        Return retRow
    End Function

    '***************************************************************
    '機能：        合計科目残高書式設定
    '              金額をコピーする
    '作成：        2006/5/2×3
    '変更：        2006/7/10
    '***************************************************************
    Private Function CreateGokeiKamokuZandakaData(ByVal targetRow As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow, ByVal sourceRow As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow) As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
        ' Assigning ItemArray overwrites every column of the target with the source values,
        ' including key and name columns, not only the amounts. Both rows come from the same table
        ' type, so the column counts line up.
        targetRow.ItemArray = sourceRow.ItemArray
        ' The same target row object is returned after its values have been overwritten.
        Return targetRow
    End Function

#End Region

#End Region

End Class
