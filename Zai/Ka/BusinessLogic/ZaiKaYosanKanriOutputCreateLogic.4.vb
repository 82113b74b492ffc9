' Builds the balance-and-budget rows behind one report line by looking up an account's balance and
' budget rows, copying them into caller-supplied datasets and flipping their signs for accounts
' flagged "M". The account is found through the line's InyoKamokuNaibuID. The class-level tables
' KanjoKamokuZandaka and KanjoKamokuYosan must be loaded before the call, because the lookups
' filter them directly. CheckTaishoGyoForKamoku decides whether the account counts for the given
' month count. CopyKamokuZandaka and CopyKamokuYosan fill the new rows before any sign is changed.
' The Boolean result tells the caller whether rows were added to both output datasets.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data.CZaiKanjoKamokuData
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Ka.BusinessLogic.CZaiKamokuCreateLogic
Imports Jalnorex.Ixvorio.Zai.Ka.BusinessLogic.ZaiKaYosanBaseLogic
Imports Jalnorex.Ixvorio.Zai.Ka.Data
Imports Jalnorex.Ixvorio.Zai.Ka.Data.CZaiKamokuZandakaYosanData
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data.VZaiChohyoOrderExData
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 財務会計　予算管理　帳票出力用作成ロジッククラス
''' </summary>
Partial Public Class ZaiKaYosanKanriOutputCreateLogic
    Inherits BusinessLogicBase

#Region "変数定義"

#End Region

#Region "定数"
#End Region

#Region "プロパティ"
#End Region

#Region "勘定科目残高予算テーブル、予算テーブルに行データ追加"
    ''' <summary>
    ''' Returns True only after one row has been appended to each of zandaka.C_ZaiKamokuZandakaYosan
    ''' and yosan.C_ZaiKamokuYosanKakucho. Returns False, with nothing added, when neither source
    ''' table has a row for the account, or when CheckTaishoGyoForKamoku rejects it. tsukisu is used
    ''' only for that check.
    ''' </summary>
    Private Function AddKamokuZandakaAndYosanRow(ByVal chohyoRow As V_ZaiChohyoOrderExRow, _
                                                 ByVal zandaka As CZaiKamokuZandakaYosanData, _
                                                 ByVal yosan As CZaiKamokuYosanKakuchoData, _
                                                 ByVal tsukisu As Integer) As Boolean

        '勘定科目残高データ
        Dim ZandakaRows() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
        ' The filter joins the numeric ID straight into a DataTable.Select expression, so every
        ' balance row whose KamokuNaibuId equals the report line's referenced account is picked
        ' up. An unmatched ID gives an empty array rather than Nothing, which the length test
        ' below relies on.
        ZandakaRows = KanjoKamokuZandaka.Select("KamokuNaibuId = " & chohyoRow.InyoKamokuNaibuID.ToString)

        '勘定科目予算データ
        Dim yosanRows() As CZaiKamokuYosanData.C_ZaiKamokuYosanRow
        ' Same filter against the budget table. Each array is checked on its own, so an account
        ' may have rows in one table and none in the other.
        yosanRows = KanjoKamokuYosan.Select("KamokuNaibuId = " & chohyoRow.InyoKamokuNaibuID.ToString)

        '計上対象外の場合抜ける
        Dim bTaishoUmu As Boolean = CheckTaishoGyoForKamoku(ZandakaRows, yosanRows, tsukisu)

        '予算、残高データがあった場合
        If 0 < ZandakaRows.Length OrElse 0 < yosanRows.Length Then

            '今回対象外の場合（データ行は作ってるので時点修正等に対応）
            If Not bTaishoUmu Then
                ' Rows exist, but the check rejected this account, so nothing is appended and the
                ' caller sees False, just as when no data exists.
                Return False
            End If

            'マイナス項目は　値を×（-1）する　　↑のデータ比較はコピーより前に行う
            Dim signFix As Integer = 1
            ' signFix is -1 only for "M". Every multiplication below sits inside a matching "M"
            ' test, so other accounts keep the copied values unchanged.
            If chohyoRow.KamokuTotalSeifuKbn = "M" Then
                'マイナス項目
                signFix = -1
            End If

            ''勘定科目残高予算データ、勘定科目予算データコピー
            Dim newZandakaRow As CZaiKamokuZandakaYosanData.C_ZaiKamokuZandakaYosanRow = _
                            zandaka.C_ZaiKamokuZandakaYosan.NewC_ZaiKamokuZandakaYosanRow()
            ' The new row is filled from the selected source rows before any sign change, and it
            ' is not yet in the table. This lets the flips below edit it before it is added. If
            ' only budget rows matched, ZandakaRows is empty here and whatever CopyKamokuZandaka
            ' does with no rows is what gets added.
            CopyKamokuZandaka(newZandakaRow, ZandakaRows, chohyoRow)
            '勘定科目残高予算　KamokuTotalSeifuKbnにより正負をつける
            If chohyoRow.KamokuTotalSeifuKbn = "M" Then
                '符号編集

                newZandakaRow.KishuZandaka = newZandakaRow.KishuZandaka * signFix
                ' Each of the thirteen periods has four amounts, debit, credit, change and
                ' balance, in this KessanNashi form. All four are negated so the set stays
                ' consistent. For example, a copied Zandaka1KessanNashi of 1200 becomes -1200.
                newZandakaRow.KarikataHasseiGaku1KessanNashi = newZandakaRow.KarikataHasseiGaku1KessanNashi * signFix
                newZandakaRow.KashikataHasseiGaku1KessanNashi = newZandakaRow.KashikataHasseiGaku1KessanNashi * signFix
                newZandakaRow.HasseiGaku1KessanNashi = newZandakaRow.HasseiGaku1KessanNashi * signFix
                newZandakaRow.Zandaka1KessanNashi = newZandakaRow.Zandaka1KessanNashi * signFix
                newZandakaRow.KarikataHasseiGaku2KessanNashi = newZandakaRow.KarikataHasseiGaku2KessanNashi * signFix
                newZandakaRow.KashikataHasseiGaku2KessanNashi = newZandakaRow.KashikataHasseiGaku2KessanNashi * signFix
                newZandakaRow.HasseiGaku2KessanNashi = newZandakaRow.HasseiGaku2KessanNashi * signFix
                newZandakaRow.Zandaka2KessanNashi = newZandakaRow.Zandaka2KessanNashi * signFix
                newZandakaRow.KarikataHasseiGaku3KessanNashi = newZandakaRow.KarikataHasseiGaku3KessanNashi * signFix
                newZandakaRow.KashikataHasseiGaku3KessanNashi = newZandakaRow.KashikataHasseiGaku3KessanNashi * signFix
                newZandakaRow.HasseiGaku3KessanNashi = newZandakaRow.HasseiGaku3KessanNashi * signFix
                newZandakaRow.Zandaka3KessanNashi = newZandakaRow.Zandaka3KessanNashi * signFix
                newZandakaRow.KarikataHasseiGaku4KessanNashi = newZandakaRow.KarikataHasseiGaku4KessanNashi * signFix
                newZandakaRow.KashikataHasseiGaku4KessanNashi = newZandakaRow.KashikataHasseiGaku4KessanNashi * signFix
                newZandakaRow.HasseiGaku4KessanNashi = newZandakaRow.HasseiGaku4KessanNashi * signFix
                newZandakaRow.Zandaka4KessanNashi = newZandakaRow.Zandaka4KessanNashi * signFix
                newZandakaRow.KarikataHasseiGaku5KessanNashi = newZandakaRow.KarikataHasseiGaku5KessanNashi * signFix
                newZandakaRow.KashikataHasseiGaku5KessanNashi = newZandakaRow.KashikataHasseiGaku5KessanNashi * signFix
                newZandakaRow.HasseiGaku5KessanNashi = newZandakaRow.HasseiGaku5KessanNashi * signFix
                newZandakaRow.Zandaka5KessanNashi = newZandakaRow.Zandaka5KessanNashi * signFix
                newZandakaRow.KarikataHasseiGaku6KessanNashi = newZandakaRow.KarikataHasseiGaku6KessanNashi * signFix
                newZandakaRow.KashikataHasseiGaku6KessanNashi = newZandakaRow.KashikataHasseiGaku6KessanNashi * signFix
                newZandakaRow.HasseiGaku6KessanNashi = newZandakaRow.HasseiGaku6KessanNashi * signFix
                newZandakaRow.Zandaka6KessanNashi = newZandakaRow.Zandaka6KessanNashi * signFix
                newZandakaRow.KarikataHasseiGaku7KessanNashi = newZandakaRow.KarikataHasseiGaku7KessanNashi * signFix
                newZandakaRow.KashikataHasseiGaku7KessanNashi = newZandakaRow.KashikataHasseiGaku7KessanNashi * signFix
                newZandakaRow.HasseiGaku7KessanNashi = newZandakaRow.HasseiGaku7KessanNashi * signFix
                newZandakaRow.Zandaka7KessanNashi = newZandakaRow.Zandaka7KessanNashi * signFix
                newZandakaRow.KarikataHasseiGaku8KessanNashi = newZandakaRow.KarikataHasseiGaku8KessanNashi * signFix
                newZandakaRow.KashikataHasseiGaku8KessanNashi = newZandakaRow.KashikataHasseiGaku8KessanNashi * signFix
                newZandakaRow.HasseiGaku8KessanNashi = newZandakaRow.HasseiGaku8KessanNashi * signFix
                newZandakaRow.Zandaka8KessanNashi = newZandakaRow.Zandaka8KessanNashi * signFix
                newZandakaRow.KarikataHasseiGaku9KessanNashi = newZandakaRow.KarikataHasseiGaku9KessanNashi * signFix
                newZandakaRow.KashikataHasseiGaku9KessanNashi = newZandakaRow.KashikataHasseiGaku9KessanNashi * signFix
                newZandakaRow.HasseiGaku9KessanNashi = newZandakaRow.HasseiGaku9KessanNashi * signFix
                newZandakaRow.Zandaka9KessanNashi = newZandakaRow.Zandaka9KessanNashi * signFix
                newZandakaRow.KarikataHasseiGaku10KessanNashi = newZandakaRow.KarikataHasseiGaku10KessanNashi * signFix
                newZandakaRow.KashikataHasseiGaku10KessanNashi = newZandakaRow.KashikataHasseiGaku10KessanNashi * signFix
                newZandakaRow.HasseiGaku10KessanNashi = newZandakaRow.HasseiGaku10KessanNashi * signFix
                newZandakaRow.Zandaka10KessanNashi = newZandakaRow.Zandaka10KessanNashi * signFix
                newZandakaRow.KarikataHasseiGaku11KessanNashi = newZandakaRow.KarikataHasseiGaku11KessanNashi * signFix
                newZandakaRow.KashikataHasseiGaku11KessanNashi = newZandakaRow.KashikataHasseiGaku11KessanNashi * signFix
                newZandakaRow.HasseiGaku11KessanNashi = newZandakaRow.HasseiGaku11KessanNashi * signFix
                newZandakaRow.Zandaka11KessanNashi = newZandakaRow.Zandaka11KessanNashi * signFix
                newZandakaRow.KarikataHasseiGaku12KessanNashi = newZandakaRow.KarikataHasseiGaku12KessanNashi * signFix
                newZandakaRow.KashikataHasseiGaku12KessanNashi = newZandakaRow.KashikataHasseiGaku12KessanNashi * signFix
                newZandakaRow.HasseiGaku12KessanNashi = newZandakaRow.HasseiGaku12KessanNashi * signFix
                newZandakaRow.Zandaka12KessanNashi = newZandakaRow.Zandaka12KessanNashi * signFix
                newZandakaRow.KarikataHasseiGaku13KessanNashi = newZandakaRow.KarikataHasseiGaku13KessanNashi * signFix
                newZandakaRow.KashikataHasseiGaku13KessanNashi = newZandakaRow.KashikataHasseiGaku13KessanNashi * signFix
                newZandakaRow.HasseiGaku13KessanNashi = newZandakaRow.HasseiGaku13KessanNashi * signFix
                newZandakaRow.Zandaka13KessanNashi = newZandakaRow.Zandaka13KessanNashi * signFix
                ' The same four amounts for periods 1 to 13 without the KessanNashi suffix are
                ' flipped as well. Leaving out either group would leave mixed signs within one
                ' output row.
                newZandakaRow.KarikataHasseiGaku1 = newZandakaRow.KarikataHasseiGaku1 * signFix
                newZandakaRow.KashikataHasseiGaku1 = newZandakaRow.KashikataHasseiGaku1 * signFix
                newZandakaRow.HasseiGaku1 = newZandakaRow.HasseiGaku1 * signFix
                newZandakaRow.Zandaka1 = newZandakaRow.Zandaka1 * signFix
                newZandakaRow.KarikataHasseiGaku2 = newZandakaRow.KarikataHasseiGaku2 * signFix
                newZandakaRow.KashikataHasseiGaku2 = newZandakaRow.KashikataHasseiGaku2 * signFix
                newZandakaRow.HasseiGaku2 = newZandakaRow.HasseiGaku2 * signFix
                newZandakaRow.Zandaka2 = newZandakaRow.Zandaka2 * signFix
                newZandakaRow.KarikataHasseiGaku3 = newZandakaRow.KarikataHasseiGaku3 * signFix
                newZandakaRow.KashikataHasseiGaku3 = newZandakaRow.KashikataHasseiGaku3 * signFix
                newZandakaRow.HasseiGaku3 = newZandakaRow.HasseiGaku3 * signFix
                newZandakaRow.Zandaka3 = newZandakaRow.Zandaka3 * signFix
                newZandakaRow.KarikataHasseiGaku4 = newZandakaRow.KarikataHasseiGaku4 * signFix
                newZandakaRow.KashikataHasseiGaku4 = newZandakaRow.KashikataHasseiGaku4 * signFix
                newZandakaRow.HasseiGaku4 = newZandakaRow.HasseiGaku4 * signFix
                newZandakaRow.Zandaka4 = newZandakaRow.Zandaka4 * signFix
                newZandakaRow.KarikataHasseiGaku5 = newZandakaRow.KarikataHasseiGaku5 * signFix
                newZandakaRow.KashikataHasseiGaku5 = newZandakaRow.KashikataHasseiGaku5 * signFix
                newZandakaRow.HasseiGaku5 = newZandakaRow.HasseiGaku5 * signFix
                newZandakaRow.Zandaka5 = newZandakaRow.Zandaka5 * signFix
                newZandakaRow.KarikataHasseiGaku6 = newZandakaRow.KarikataHasseiGaku6 * signFix
                newZandakaRow.KashikataHasseiGaku6 = newZandakaRow.KashikataHasseiGaku6 * signFix
                newZandakaRow.HasseiGaku6 = newZandakaRow.HasseiGaku6 * signFix
                newZandakaRow.Zandaka6 = newZandakaRow.Zandaka6 * signFix
                newZandakaRow.KarikataHasseiGaku7 = newZandakaRow.KarikataHasseiGaku7 * signFix
                newZandakaRow.KashikataHasseiGaku7 = newZandakaRow.KashikataHasseiGaku7 * signFix
                newZandakaRow.HasseiGaku7 = newZandakaRow.HasseiGaku7 * signFix
                newZandakaRow.Zandaka7 = newZandakaRow.Zandaka7 * signFix
                newZandakaRow.KarikataHasseiGaku8 = newZandakaRow.KarikataHasseiGaku8 * signFix
                newZandakaRow.KashikataHasseiGaku8 = newZandakaRow.KashikataHasseiGaku8 * signFix
                newZandakaRow.HasseiGaku8 = newZandakaRow.HasseiGaku8 * signFix
                newZandakaRow.Zandaka8 = newZandakaRow.Zandaka8 * signFix
                newZandakaRow.KarikataHasseiGaku9 = newZandakaRow.KarikataHasseiGaku9 * signFix
                newZandakaRow.KashikataHasseiGaku9 = newZandakaRow.KashikataHasseiGaku9 * signFix
                newZandakaRow.HasseiGaku9 = newZandakaRow.HasseiGaku9 * signFix
                newZandakaRow.Zandaka9 = newZandakaRow.Zandaka9 * signFix
                newZandakaRow.KarikataHasseiGaku10 = newZandakaRow.KarikataHasseiGaku10 * signFix
                newZandakaRow.KashikataHasseiGaku10 = newZandakaRow.KashikataHasseiGaku10 * signFix
                newZandakaRow.HasseiGaku10 = newZandakaRow.HasseiGaku10 * signFix
                newZandakaRow.Zandaka10 = newZandakaRow.Zandaka10 * signFix
                newZandakaRow.KarikataHasseiGaku11 = newZandakaRow.KarikataHasseiGaku11 * signFix
                newZandakaRow.KashikataHasseiGaku11 = newZandakaRow.KashikataHasseiGaku11 * signFix
                newZandakaRow.HasseiGaku11 = newZandakaRow.HasseiGaku11 * signFix
                newZandakaRow.Zandaka11 = newZandakaRow.Zandaka11 * signFix
                newZandakaRow.KarikataHasseiGaku12 = newZandakaRow.KarikataHasseiGaku12 * signFix
                newZandakaRow.KashikataHasseiGaku12 = newZandakaRow.KashikataHasseiGaku12 * signFix
                newZandakaRow.HasseiGaku12 = newZandakaRow.HasseiGaku12 * signFix
                newZandakaRow.Zandaka12 = newZandakaRow.Zandaka12 * signFix
                newZandakaRow.KarikataHasseiGaku13 = newZandakaRow.KarikataHasseiGaku13 * signFix
                newZandakaRow.KashikataHasseiGaku13 = newZandakaRow.KashikataHasseiGaku13 * signFix
                newZandakaRow.HasseiGaku13 = newZandakaRow.HasseiGaku13 * signFix
                newZandakaRow.Zandaka13 = newZandakaRow.Zandaka13 * signFix
            End If
            ' The row is added only after its signs are final, so the table never holds an
            ' unflipped row for an "M" account.
            zandaka.C_ZaiKamokuZandakaYosan.AddC_ZaiKamokuZandakaYosanRow(newZandakaRow)


            '勘定科目予算データコピー
            Dim newRow As CZaiKamokuYosanKakuchoData.C_ZaiKamokuYosanKakuchoRow = _
                            yosan.C_ZaiKamokuYosanKakucho.NewC_ZaiKamokuYosanKakuchoRow()
            ' The budget row follows the same order as the balance row: create it detached, fill
            ' it from yosanRows, flip the signs, then add it. If only balance rows matched,
            ' yosanRows is empty at this point.
            CopyKamokuYosan(newRow, yosanRows, chohyoRow)
            '勘定科目予算　KamokuTotalSeifuKbnにより正負をつける
            If chohyoRow.KamokuTotalSeifuKbn = "M" Then
                '符号編集
                newRow.NenYosanGaku = newRow.NenYosanGaku * signFix
                ' Budget amounts cover the annual total plus periods 1 to 12, with no thirteenth
                ' period as the balance row has. For an "M" account, a YosanGaku3 of 300 becomes
                ' -300 and NenYosanGaku is negated the same way.
                newRow.YosanGaku1 = newRow.YosanGaku1 * signFix
                newRow.YosanGaku2 = newRow.YosanGaku2 * signFix
                newRow.YosanGaku3 = newRow.YosanGaku3 * signFix
                newRow.YosanGaku4 = newRow.YosanGaku4 * signFix
                newRow.YosanGaku5 = newRow.YosanGaku5 * signFix
                newRow.YosanGaku6 = newRow.YosanGaku6 * signFix
                newRow.YosanGaku7 = newRow.YosanGaku7 * signFix
                newRow.YosanGaku8 = newRow.YosanGaku8 * signFix
                newRow.YosanGaku9 = newRow.YosanGaku9 * signFix
                newRow.YosanGaku10 = newRow.YosanGaku10 * signFix
                newRow.YosanGaku11 = newRow.YosanGaku11 * signFix
                newRow.YosanGaku12 = newRow.YosanGaku12 * signFix
            End If
            ' After this line both datasets have gained exactly one row each for this report line.
            yosan.C_ZaiKamokuYosanKakucho.AddC_ZaiKamokuYosanKakuchoRow(newRow)

            ' True reports that the two appended rows exist.
            Return True
        Else
            ' Neither source table had any row for this account. The target check was already
            ' computed above, but its result is ignored on this path.
            Return False
        End If

    End Function
#End Region

End Class
