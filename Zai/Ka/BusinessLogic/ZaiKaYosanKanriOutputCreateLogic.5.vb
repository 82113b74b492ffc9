' Builds one balance row and one budget row for a single summary account named by a report-order
' row, and appends them to the two data objects the caller passes in. The method first looks up
' that account's rows in the class-level GokeiKamokuZandaka and GokeiKamokuYosan tables by its
' InyoKamokuNaibuID. It hands both result arrays and the month count to CheckTaishoGyoForGokei. It
' then fills new rows through CopyGokeiZandaka and CopyGokeiYosan. When the row's
' KamokuTotalSeifuKbn is "M", every copied amount is negated before the row is added, and both
' rows go through the same order: check, copy, negate, add.
#Region " Imports "
Imports Jalnorex.Framework
Imports Jalnorex.Framework.Util.ExtensionMethod
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Fw.BusinessLogic
#End Region

Partial Public Class ZaiKaYosanKanriOutputCreateLogic
    Inherits Ixvorio.Framework.BusinessLogic.BusinessLogicBase

#Region " Method "

    ''' <summary>
    ''' 残高・予算テーブルに合計科目ゼロ、予算ゼロを追加
    ''' </summary>
    ''' <param name="chohyoRow">
    ''' 帳票マスタテーブルの行オブジェクト
    ''' </param>
    ''' <param name="zandaka">
    ''' 残高／予算データオブジェクト
    ''' </param>
    ''' <param name="yosan">
    ''' 予算拡張データオブジェクト
    ''' </param>
    ''' <returns>True：成功, False： 失敗</returns>
    ''' <remarks></remarks>
    Private Function AddGokeiZandakaAndYosanRow(ByVal chohyoRow As Ixvorio.Zai.Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow, _
                                                ByVal zandaka As Ixvorio.Zai.Ka.Data.CZaiGokeiKamokuZandakaYosanData, _
                                                ByVal yosan As Ixvorio.Zai.Ka.Data.CZaiGokeiKamokuYosanKakuchoData, _
                                                ByVal tsukisu As Integer) As Boolean
        'ﾃﾞｰﾀの検索(合計科目残高テーブル)
        Dim zaiGokeiZandakaRows() As Ixvorio.Zai.Fw2.Data.CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow = CType(GokeiKamokuZandaka.Select("GokeiNaibuId = " & chohyoRow.InyoKamokuNaibuID.ToString), Ixvorio.Zai.Fw2.Data.CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())

        'ﾃﾞｰﾀの検索(合計科目予算テーブル)
        Dim zaiGokeiYosanRows() As Ixvorio.Zai.Ms.Data.CZaiGokeiKamokuYosanData.C_ZaiGokeiKamokuYosanRow = CType(GokeiKamokuYosan.Select("GokeiNaibuId = " & chohyoRow.InyoKamokuNaibuID.ToString), Ixvorio.Zai.Ms.Data.CZaiGokeiKamokuYosanData.C_ZaiGokeiKamokuYosanRow())

        ' Runs before the empty-result test, so a False from this check returns False even
        ' when matching rows exist, and nothing is added to either table.
        Dim result As Boolean = CheckTaishoGyoForGokei(zaiGokeiZandakaRows, zaiGokeiYosanRows, tsukisu)

        ' In the code shown, tsukisu reaches only this check. It does not change which rows are
        ' searched or how they are copied.
        If result = False Then
            ' This return happens before either NewRow call, so a failed check leaves zandaka and
            ' yosan exactly as the caller passed them in.
            Return False
        End If

        ' Both new rows are added if either search found rows, so an account with balances but
        ' no budgets still gets a budget row, and the reverse.
        If 0 < zaiGokeiZandakaRows.Length OrElse 0 < zaiGokeiYosanRows.Length Then

            ' Only the exact value "M" gives -1. Any other value, including an empty one,
            ' leaves fugo at 1 and the copied amounts unchanged.
            Dim fugo As Integer = 1
            ' fugo is set once here and shared by the balance row and the budget row. The two rows
            ' therefore always get the same sign treatment for a given report row.
            If chohyoRow.KamokuTotalSeifuKbn = "M" Then
                ' The multiplications below sit inside the same "M" test, so fugo is always -1
                ' there and each statement is a plain negation. The variable has no effect outside
                ' those blocks.
                fugo = -1
            End If

            '合計科目残高テーブルにデフォルト行を追加
            Dim zandakaRow As Ixvorio.Zai.Ka.Data.CZaiGokeiKamokuZandakaYosanData.C_ZaiGokeiKamokuZandakaYosanRow

            ' NewRow only creates a detached row with the table's schema. It does not enter
            ' the table until the Add call below.
            zandakaRow = zandaka.C_ZaiGokeiKamokuZandakaYosan.NewC_ZaiGokeiKamokuZandakaYosanRow

            'データコピー
            CopyGokeiZandaka(zandakaRow, zaiGokeiZandakaRows, chohyoRow)

            ' This must come after CopyGokeiZandaka, because the copy fills the row and would
            ' overwrite any value set earlier.
            If chohyoRow.KamokuTotalSeifuKbn = "M" Then
                ' Worked example: an opening balance of 1,500 copied from the source becomes
                ' -1,500, a copied -200 becomes 200, and 0 stays 0. Each amount is multiplied on
                ' its own, and no total is recomputed here.
                zandakaRow.KishuZandaka = zandakaRow.KishuZandaka * fugo
                ' From here through period 13 is the KessanNashi set, with four amounts for each
                ' of periods 1 to 13: debit occurrence, credit occurrence, net occurrence and
                ' balance, 52 fields in all. Every field in a period flips together, so any sum or
                ' difference among them still holds after the reversal.
                zandakaRow.KarikataHasseiGaku1KessanNashi = zandakaRow.KarikataHasseiGaku1KessanNashi * fugo
                zandakaRow.KashikataHasseiGaku1KessanNashi = zandakaRow.KashikataHasseiGaku1KessanNashi * fugo
                zandakaRow.HasseiGaku1KessanNashi = zandakaRow.HasseiGaku1KessanNashi * fugo
                zandakaRow.Zandaka1KessanNashi = zandakaRow.Zandaka1KessanNashi * fugo
                zandakaRow.KarikataHasseiGaku2KessanNashi = zandakaRow.KarikataHasseiGaku2KessanNashi * fugo
                zandakaRow.KashikataHasseiGaku2KessanNashi = zandakaRow.KashikataHasseiGaku2KessanNashi * fugo
                zandakaRow.HasseiGaku2KessanNashi = zandakaRow.HasseiGaku2KessanNashi * fugo
                zandakaRow.Zandaka2KessanNashi = zandakaRow.Zandaka2KessanNashi * fugo
                zandakaRow.KarikataHasseiGaku3KessanNashi = zandakaRow.KarikataHasseiGaku3KessanNashi * fugo
                zandakaRow.KashikataHasseiGaku3KessanNashi = zandakaRow.KashikataHasseiGaku3KessanNashi * fugo
                zandakaRow.HasseiGaku3KessanNashi = zandakaRow.HasseiGaku3KessanNashi * fugo
                zandakaRow.Zandaka3KessanNashi = zandakaRow.Zandaka3KessanNashi * fugo
                zandakaRow.KarikataHasseiGaku4KessanNashi = zandakaRow.KarikataHasseiGaku4KessanNashi * fugo
                zandakaRow.KashikataHasseiGaku4KessanNashi = zandakaRow.KashikataHasseiGaku4KessanNashi * fugo
                zandakaRow.HasseiGaku4KessanNashi = zandakaRow.HasseiGaku4KessanNashi * fugo
                zandakaRow.Zandaka4KessanNashi = zandakaRow.Zandaka4KessanNashi * fugo
                zandakaRow.KarikataHasseiGaku5KessanNashi = zandakaRow.KarikataHasseiGaku5KessanNashi * fugo
                zandakaRow.KashikataHasseiGaku5KessanNashi = zandakaRow.KashikataHasseiGaku5KessanNashi * fugo
                zandakaRow.HasseiGaku5KessanNashi = zandakaRow.HasseiGaku5KessanNashi * fugo
                zandakaRow.Zandaka5KessanNashi = zandakaRow.Zandaka5KessanNashi * fugo
                zandakaRow.KarikataHasseiGaku6KessanNashi = zandakaRow.KarikataHasseiGaku6KessanNashi * fugo
                zandakaRow.KashikataHasseiGaku6KessanNashi = zandakaRow.KashikataHasseiGaku6KessanNashi * fugo
                zandakaRow.HasseiGaku6KessanNashi = zandakaRow.HasseiGaku6KessanNashi * fugo
                zandakaRow.Zandaka6KessanNashi = zandakaRow.Zandaka6KessanNashi * fugo
                zandakaRow.KarikataHasseiGaku7KessanNashi = zandakaRow.KarikataHasseiGaku7KessanNashi * fugo
                zandakaRow.KashikataHasseiGaku7KessanNashi = zandakaRow.KashikataHasseiGaku7KessanNashi * fugo
                zandakaRow.HasseiGaku7KessanNashi = zandakaRow.HasseiGaku7KessanNashi * fugo
                zandakaRow.Zandaka7KessanNashi = zandakaRow.Zandaka7KessanNashi * fugo
                zandakaRow.KarikataHasseiGaku8KessanNashi = zandakaRow.KarikataHasseiGaku8KessanNashi * fugo
                zandakaRow.KashikataHasseiGaku8KessanNashi = zandakaRow.KashikataHasseiGaku8KessanNashi * fugo
                zandakaRow.HasseiGaku8KessanNashi = zandakaRow.HasseiGaku8KessanNashi * fugo
                zandakaRow.Zandaka8KessanNashi = zandakaRow.Zandaka8KessanNashi * fugo
                zandakaRow.KarikataHasseiGaku9KessanNashi = zandakaRow.KarikataHasseiGaku9KessanNashi * fugo
                zandakaRow.KashikataHasseiGaku9KessanNashi = zandakaRow.KashikataHasseiGaku9KessanNashi * fugo
                zandakaRow.HasseiGaku9KessanNashi = zandakaRow.HasseiGaku9KessanNashi * fugo
                zandakaRow.Zandaka9KessanNashi = zandakaRow.Zandaka9KessanNashi * fugo
                zandakaRow.KarikataHasseiGaku10KessanNashi = zandakaRow.KarikataHasseiGaku10KessanNashi * fugo
                zandakaRow.KashikataHasseiGaku10KessanNashi = zandakaRow.KashikataHasseiGaku10KessanNashi * fugo
                zandakaRow.HasseiGaku10KessanNashi = zandakaRow.HasseiGaku10KessanNashi * fugo
                zandakaRow.Zandaka10KessanNashi = zandakaRow.Zandaka10KessanNashi * fugo
                zandakaRow.KarikataHasseiGaku11KessanNashi = zandakaRow.KarikataHasseiGaku11KessanNashi * fugo
                zandakaRow.KashikataHasseiGaku11KessanNashi = zandakaRow.KashikataHasseiGaku11KessanNashi * fugo
                zandakaRow.HasseiGaku11KessanNashi = zandakaRow.HasseiGaku11KessanNashi * fugo
                zandakaRow.Zandaka11KessanNashi = zandakaRow.Zandaka11KessanNashi * fugo
                zandakaRow.KarikataHasseiGaku12KessanNashi = zandakaRow.KarikataHasseiGaku12KessanNashi * fugo
                zandakaRow.KashikataHasseiGaku12KessanNashi = zandakaRow.KashikataHasseiGaku12KessanNashi * fugo
                zandakaRow.HasseiGaku12KessanNashi = zandakaRow.HasseiGaku12KessanNashi * fugo
                zandakaRow.Zandaka12KessanNashi = zandakaRow.Zandaka12KessanNashi * fugo
                zandakaRow.KarikataHasseiGaku13KessanNashi = zandakaRow.KarikataHasseiGaku13KessanNashi * fugo
                zandakaRow.KashikataHasseiGaku13KessanNashi = zandakaRow.KashikataHasseiGaku13KessanNashi * fugo
                zandakaRow.HasseiGaku13KessanNashi = zandakaRow.HasseiGaku13KessanNashi * fugo
                zandakaRow.Zandaka13KessanNashi = zandakaRow.Zandaka13KessanNashi * fugo
                ' A second set of the same shape starts here: the fields without the KessanNashi
                ' suffix, again four amounts for each of periods 1 to 13. A balance-row field that
                ' is not named in this block keeps the sign the copy gave it, so a new amount
                ' column needs its own line here to be reversed.
                zandakaRow.KarikataHasseiGaku1 = zandakaRow.KarikataHasseiGaku1 * fugo
                zandakaRow.KashikataHasseiGaku1 = zandakaRow.KashikataHasseiGaku1 * fugo
                zandakaRow.HasseiGaku1 = zandakaRow.HasseiGaku1 * fugo
                zandakaRow.Zandaka1 = zandakaRow.Zandaka1 * fugo
                zandakaRow.KarikataHasseiGaku2 = zandakaRow.KarikataHasseiGaku2 * fugo
                zandakaRow.KashikataHasseiGaku2 = zandakaRow.KashikataHasseiGaku2 * fugo
                zandakaRow.HasseiGaku2 = zandakaRow.HasseiGaku2 * fugo
                zandakaRow.Zandaka2 = zandakaRow.Zandaka2 * fugo
                zandakaRow.KarikataHasseiGaku3 = zandakaRow.KarikataHasseiGaku3 * fugo
                zandakaRow.KashikataHasseiGaku3 = zandakaRow.KashikataHasseiGaku3 * fugo
                zandakaRow.HasseiGaku3 = zandakaRow.HasseiGaku3 * fugo
                zandakaRow.Zandaka3 = zandakaRow.Zandaka3 * fugo
                zandakaRow.KarikataHasseiGaku4 = zandakaRow.KarikataHasseiGaku4 * fugo
                zandakaRow.KashikataHasseiGaku4 = zandakaRow.KashikataHasseiGaku4 * fugo
                zandakaRow.HasseiGaku4 = zandakaRow.HasseiGaku4 * fugo
                zandakaRow.Zandaka4 = zandakaRow.Zandaka4 * fugo
                zandakaRow.KarikataHasseiGaku5 = zandakaRow.KarikataHasseiGaku5 * fugo
                zandakaRow.KashikataHasseiGaku5 = zandakaRow.KashikataHasseiGaku5 * fugo
                zandakaRow.HasseiGaku5 = zandakaRow.HasseiGaku5 * fugo
                zandakaRow.Zandaka5 = zandakaRow.Zandaka5 * fugo
                zandakaRow.KarikataHasseiGaku6 = zandakaRow.KarikataHasseiGaku6 * fugo
                zandakaRow.KashikataHasseiGaku6 = zandakaRow.KashikataHasseiGaku6 * fugo
                zandakaRow.HasseiGaku6 = zandakaRow.HasseiGaku6 * fugo
                zandakaRow.Zandaka6 = zandakaRow.Zandaka6 * fugo
                zandakaRow.KarikataHasseiGaku7 = zandakaRow.KarikataHasseiGaku7 * fugo
                zandakaRow.KashikataHasseiGaku7 = zandakaRow.KashikataHasseiGaku7 * fugo
                zandakaRow.HasseiGaku7 = zandakaRow.HasseiGaku7 * fugo
                zandakaRow.Zandaka7 = zandakaRow.Zandaka7 * fugo
                zandakaRow.KarikataHasseiGaku8 = zandakaRow.KarikataHasseiGaku8 * fugo
                zandakaRow.KashikataHasseiGaku8 = zandakaRow.KashikataHasseiGaku8 * fugo
                zandakaRow.HasseiGaku8 = zandakaRow.HasseiGaku8 * fugo
                zandakaRow.Zandaka8 = zandakaRow.Zandaka8 * fugo
                zandakaRow.KarikataHasseiGaku9 = zandakaRow.KarikataHasseiGaku9 * fugo
                zandakaRow.KashikataHasseiGaku9 = zandakaRow.KashikataHasseiGaku9 * fugo
                zandakaRow.HasseiGaku9 = zandakaRow.HasseiGaku9 * fugo
                zandakaRow.Zandaka9 = zandakaRow.Zandaka9 * fugo
                zandakaRow.KarikataHasseiGaku10 = zandakaRow.KarikataHasseiGaku10 * fugo
                zandakaRow.KashikataHasseiGaku10 = zandakaRow.KashikataHasseiGaku10 * fugo
                zandakaRow.HasseiGaku10 = zandakaRow.HasseiGaku10 * fugo
                zandakaRow.Zandaka10 = zandakaRow.Zandaka10 * fugo
                zandakaRow.KarikataHasseiGaku11 = zandakaRow.KarikataHasseiGaku11 * fugo
                zandakaRow.KashikataHasseiGaku11 = zandakaRow.KashikataHasseiGaku11 * fugo
                zandakaRow.HasseiGaku11 = zandakaRow.HasseiGaku11 * fugo
                zandakaRow.Zandaka11 = zandakaRow.Zandaka11 * fugo
                zandakaRow.KarikataHasseiGaku12 = zandakaRow.KarikataHasseiGaku12 * fugo
                zandakaRow.KashikataHasseiGaku12 = zandakaRow.KashikataHasseiGaku12 * fugo
                zandakaRow.HasseiGaku12 = zandakaRow.HasseiGaku12 * fugo
                zandakaRow.Zandaka12 = zandakaRow.Zandaka12 * fugo
                zandakaRow.KarikataHasseiGaku13 = zandakaRow.KarikataHasseiGaku13 * fugo
                zandakaRow.KashikataHasseiGaku13 = zandakaRow.KashikataHasseiGaku13 * fugo
                zandakaRow.HasseiGaku13 = zandakaRow.HasseiGaku13 * fugo
                ' This is the last of the 105 negated balance fields: the opening balance plus 52
                ' in each set. Key and descriptive columns filled by CopyGokeiZandaka are not
                ' touched by the reversal.
                zandakaRow.Zandaka13 = zandakaRow.Zandaka13 * fugo
            End If

            ' Added only after the sign reversal, so the table receives the amounts already in
            ' their final sign.
            zandaka.C_ZaiGokeiKamokuZandakaYosan.AddC_ZaiGokeiKamokuZandakaYosanRow(zandakaRow)


            ' The budget row follows the same pattern as the balance row but is built from
            ' zaiGokeiYosanRows. That array can be empty when only the balance search matched.
            Dim yosanRow As Ixvorio.Zai.Ka.Data.CZaiGokeiKamokuYosanKakuchoData.C_ZaiGokeiKamokuYosanKakuchoRow

            ' Like the balance row, this row stays detached until the Add call at the end of the
            ' branch. If CopyGokeiYosan throws, the balance row is already in zandaka but no
            ' budget row reaches yosan.
            yosanRow = yosan.C_ZaiGokeiKamokuYosanKakucho.NewC_ZaiGokeiKamokuYosanKakuchoRow

            'データコピー
            CopyGokeiYosan(yosanRow, zaiGokeiYosanRows, chohyoRow)


            ' The budget side has one annual amount and twelve monthly amounts (no thirteenth
            ' period), and all thirteen are reversed here.
            If chohyoRow.KamokuTotalSeifuKbn = "M" Then
                ' Worked example: an annual budget copied as 12,000 becomes -12,000, and a monthly
                ' 1,000 becomes -1,000. The annual amount is negated on its own and is not rebuilt
                ' from the monthly amounts.
                yosanRow.NenYosanGaku = yosanRow.NenYosanGaku * fugo
                ' The monthly amounts are reversed one field at a time in period order. Each keeps
                ' its own magnitude, so a month copied as 0 stays 0.
                yosanRow.YosanGaku1 = yosanRow.YosanGaku1 * fugo
                yosanRow.YosanGaku2 = yosanRow.YosanGaku2 * fugo
                yosanRow.YosanGaku3 = yosanRow.YosanGaku3 * fugo
                yosanRow.YosanGaku4 = yosanRow.YosanGaku4 * fugo
                yosanRow.YosanGaku5 = yosanRow.YosanGaku5 * fugo
                yosanRow.YosanGaku6 = yosanRow.YosanGaku6 * fugo
                yosanRow.YosanGaku7 = yosanRow.YosanGaku7 * fugo
                yosanRow.YosanGaku8 = yosanRow.YosanGaku8 * fugo
                yosanRow.YosanGaku9 = yosanRow.YosanGaku9 * fugo
                yosanRow.YosanGaku10 = yosanRow.YosanGaku10 * fugo
                yosanRow.YosanGaku11 = yosanRow.YosanGaku11 * fugo
                ' Only amount fields are reversed. Any key or descriptive columns set by
                ' CopyGokeiYosan stay as copied, so the row still matches the same summary
                ' account.
                yosanRow.YosanGaku12 = yosanRow.YosanGaku12 * fugo
            End If

            ' The row is appended to the caller's yosan data, and the balance row to zandaka.
            ' This method returns nothing else.
            yosan.C_ZaiGokeiKamokuYosanKakucho.AddC_ZaiGokeiKamokuYosanKakuchoRow(yosanRow)

            ' True means one balance row and one budget row were added for this summary
            ' account.
            Return True
        Else
            ' Reached when neither table has rows for InyoKamokuNaibuID. The caller gets the
            ' same False as from a failed check, so it cannot tell the two cases apart.
            Return False
        End If
    End Function

#End Region

End Class
