' Folds one account's balance and budget figures into accumulator rows for a report line. For a
' given form row, the method looks up the account it references in the class's KanjoKamokuZandaka
' and KanjoKamokuYosan tables. It asks CheckTaishoGyoForKamoku whether the line qualifies, then
' adds the found figures into the matching rows of the passed zandaka and yosan data sets, with
' the sign taken from the row's KamokuTotalSeifuKbn. The accumulator rows are found by
' prevInyoKamoku together with the form row's HyoKbn and GyoRenban, so repeated calls for form
' rows sharing those keys build up one running total. The Boolean result is True only when figures
' were merged.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Library.DataAccessBase
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data.VZaiChohyoOrderExData
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Ka.Data
Imports Jalnorex.Ixvorio.Zai.Ka.DataAccess
Imports Jalnorex.Ixvorio.Zai.Ms.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Ms.Data

Partial Public Class ZaiKaYosanKanriOutputCreateLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' Returns True after adding the source figures into the accumulator rows. Returns False when
    ''' CheckTaishoGyoForKamoku rejects the line. Also returns False when the account has neither a
    ''' balance row nor a budget row, because control then reaches End Function and Boolean's
    ''' default False comes back. The passed zandaka and yosan rows are changed in place, and
    ''' tsukisu is only forwarded to the check.
    ''' </summary>
    Private Function UpdateKamokuZandakaAndYosanRow(ByVal chohyoRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow, ByVal zandaka As CZaiKamokuZandakaYosanData, ByVal yosan As CZaiKamokuYosanKakuchoData, ByVal prevInyoKamoku As Integer, ByVal tsukisu As Integer) As Boolean

        ' Source balance rows for the account the form row references, found with a
        ' DataTable.Select expression built from the integer ID. Only element 0 is read later, so
        ' any further rows with the same KamokuNaibuId are ignored.
        Dim targetZandakaKamoku() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow = _
    CType(Me.KanjoKamokuZandaka.Select("KamokuNaibuId = " & chohyoRow.InyoKamokuNaibuID.ToString()),  _
    CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())

        ' Source budget rows for the same account, found with the same filter on the budget table.
        ' Either array may be empty independently of the other, which is why each branch below
        ' tests its own length.
        Dim targetYosanKamoku() As CZaiKamokuYosanData.C_ZaiKamokuYosanRow = _
        CType(Me.KanjoKamokuYosan.Select("KamokuNaibuId = " & chohyoRow.InyoKamokuNaibuID.ToString()),  _
       CZaiKamokuYosanData.C_ZaiKamokuYosanRow())

        ' The check runs before either array's length is tested, but its result is used only when
        ' at least one of them holds a row.
        Dim isCheck As Boolean = CheckTaishoGyoForKamoku(targetZandakaKamoku, targetYosanKamoku, tsukisu)
        ' Accumulator balance rows from the passed zandaka data set; assigned only after the check
        ' passes, so they stay Nothing on every False path.
        Dim Kamoku() As CZaiKamokuZandakaYosanData.C_ZaiKamokuZandakaYosanRow

        ' Accumulator budget rows from the passed yosan data set, assigned just before the budget
        ' branch and read only inside it.
        Dim targetYosanKakuchoKamoku() As CZaiKamokuYosanKakuchoData.C_ZaiKamokuYosanKakuchoRow
        Dim offset As Integer
        ' When the account has no balance row and no budget row, nothing is touched and no
        ' accumulator lookup is made.
        If 0 < targetZandakaKamoku.Length OrElse 0 < targetYosanKamoku.Length Then

            '対象行であるかをチェックする
            If Not isCheck Then
                ' A rejected line leaves both accumulator rows unchanged, because this return
                ' comes before any lookup or addition.
                Return False
            End If

            ' The sign applied to every added figure: rows whose KamokuTotalSeifuKbn is "M"
            ' subtract, and any other value adds. For example, an accumulator Zandaka1 of 1,200
            ' and a source Zandaka1 of 500 give 1,700 with offset 1 and 700 with offset -1.
            offset = 1
            If chohyoRow.KamokuTotalSeifuKbn = "M" Then
                offset = -1
            End If
            ' The accumulator balance row is keyed by prevInyoKamoku rather than the form row's
            ' own account, plus the form row's HyoKbn and GyoRenban, so the same row keeps
            ' collecting across calls that share these keys. The balance branch reads Kamoku(0),
            ' so at least one such row must already exist whenever a source balance row is found.
            Kamoku = zandaka.C_ZaiKamokuZandakaYosan.Select("KamokuNaibuId = " & prevInyoKamoku.ToString() &  _
                                             " AND KakuchoHyoKbn = " & chohyoRow.HyoKbn.ToString() &  _
                                             " AND GyoRenban = " & chohyoRow.GyoRenban.ToString())

            '残高勘定の場合
            If targetZandakaKamoku.Length > 0 Then
                ' Marks the accumulator row as holding merged figures. Only the balance branch
                ' sets this, so a budget-only merge leaves gassanKbn as it was.
                Kamoku(0).gassanKbn = 1
                ' The opening balance is scaled and added first. The lines after it do the same
                ' for each of the thirteen periods: the Karikata, Kashikata, HasseiGaku and
                ' Zandaka figures of the KessanNashi variant come first, one field per line, 52
                ' fields in this half.
                Kamoku(0).KishuZandaka = Kamoku(0).KishuZandaka + (targetZandakaKamoku(0).KishuZandaka * offset)
                Kamoku(0).KarikataHasseiGaku1KessanNashi += targetZandakaKamoku(0).KarikataHasseiGaku1KessanNashi * offset
                Kamoku(0).KashikataHasseiGaku1KessanNashi += targetZandakaKamoku(0).KashikataHasseiGaku1KessanNashi * offset
                Kamoku(0).HasseiGaku1KessanNashi += targetZandakaKamoku(0).HasseiGaku1KessanNashi * offset
                Kamoku(0).Zandaka1KessanNashi += targetZandakaKamoku(0).Zandaka1KessanNashi * offset
                Kamoku(0).KarikataHasseiGaku2KessanNashi += targetZandakaKamoku(0).KarikataHasseiGaku2KessanNashi * offset
                Kamoku(0).KashikataHasseiGaku2KessanNashi += targetZandakaKamoku(0).KashikataHasseiGaku2KessanNashi * offset
                Kamoku(0).HasseiGaku2KessanNashi += targetZandakaKamoku(0).HasseiGaku2KessanNashi * offset
                Kamoku(0).Zandaka2KessanNashi += targetZandakaKamoku(0).Zandaka2KessanNashi * offset
                Kamoku(0).KarikataHasseiGaku3KessanNashi += targetZandakaKamoku(0).KarikataHasseiGaku3KessanNashi * offset
                Kamoku(0).KashikataHasseiGaku3KessanNashi += targetZandakaKamoku(0).KashikataHasseiGaku3KessanNashi * offset
                Kamoku(0).HasseiGaku3KessanNashi += targetZandakaKamoku(0).HasseiGaku3KessanNashi * offset
                Kamoku(0).Zandaka3KessanNashi += targetZandakaKamoku(0).Zandaka3KessanNashi * offset
                Kamoku(0).KarikataHasseiGaku4KessanNashi += targetZandakaKamoku(0).KarikataHasseiGaku4KessanNashi * offset
                Kamoku(0).KashikataHasseiGaku4KessanNashi += targetZandakaKamoku(0).KashikataHasseiGaku4KessanNashi * offset
                Kamoku(0).HasseiGaku4KessanNashi += targetZandakaKamoku(0).HasseiGaku4KessanNashi * offset
                Kamoku(0).Zandaka4KessanNashi += targetZandakaKamoku(0).Zandaka4KessanNashi * offset
                Kamoku(0).KarikataHasseiGaku5KessanNashi += targetZandakaKamoku(0).KarikataHasseiGaku5KessanNashi * offset
                Kamoku(0).KashikataHasseiGaku5KessanNashi += targetZandakaKamoku(0).KashikataHasseiGaku5KessanNashi * offset
                Kamoku(0).HasseiGaku5KessanNashi += targetZandakaKamoku(0).HasseiGaku5KessanNashi * offset
                Kamoku(0).Zandaka5KessanNashi += targetZandakaKamoku(0).Zandaka5KessanNashi * offset
                Kamoku(0).KarikataHasseiGaku6KessanNashi += targetZandakaKamoku(0).KarikataHasseiGaku6KessanNashi * offset
                Kamoku(0).KashikataHasseiGaku6KessanNashi += targetZandakaKamoku(0).KashikataHasseiGaku6KessanNashi * offset
                Kamoku(0).HasseiGaku6KessanNashi += targetZandakaKamoku(0).HasseiGaku6KessanNashi * offset
                Kamoku(0).Zandaka6KessanNashi += targetZandakaKamoku(0).Zandaka6KessanNashi * offset
                Kamoku(0).KarikataHasseiGaku7KessanNashi += targetZandakaKamoku(0).KarikataHasseiGaku7KessanNashi * offset
                Kamoku(0).KashikataHasseiGaku7KessanNashi += targetZandakaKamoku(0).KashikataHasseiGaku7KessanNashi * offset
                Kamoku(0).HasseiGaku7KessanNashi += targetZandakaKamoku(0).HasseiGaku7KessanNashi * offset
                Kamoku(0).Zandaka7KessanNashi += targetZandakaKamoku(0).Zandaka7KessanNashi * offset
                Kamoku(0).KarikataHasseiGaku8KessanNashi += targetZandakaKamoku(0).KarikataHasseiGaku8KessanNashi * offset
                Kamoku(0).KashikataHasseiGaku8KessanNashi += targetZandakaKamoku(0).KashikataHasseiGaku8KessanNashi * offset
                Kamoku(0).HasseiGaku8KessanNashi += targetZandakaKamoku(0).HasseiGaku8KessanNashi * offset
                Kamoku(0).Zandaka8KessanNashi += targetZandakaKamoku(0).Zandaka8KessanNashi * offset
                Kamoku(0).KarikataHasseiGaku9KessanNashi += targetZandakaKamoku(0).KarikataHasseiGaku9KessanNashi * offset
                Kamoku(0).KashikataHasseiGaku9KessanNashi += targetZandakaKamoku(0).KashikataHasseiGaku9KessanNashi * offset
                Kamoku(0).HasseiGaku9KessanNashi += targetZandakaKamoku(0).HasseiGaku9KessanNashi * offset
                Kamoku(0).Zandaka9KessanNashi += targetZandakaKamoku(0).Zandaka9KessanNashi * offset
                Kamoku(0).KarikataHasseiGaku10KessanNashi += targetZandakaKamoku(0).KarikataHasseiGaku10KessanNashi * offset
                Kamoku(0).KashikataHasseiGaku10KessanNashi += targetZandakaKamoku(0).KashikataHasseiGaku10KessanNashi * offset
                Kamoku(0).HasseiGaku10KessanNashi += targetZandakaKamoku(0).HasseiGaku10KessanNashi * offset
                Kamoku(0).Zandaka10KessanNashi += targetZandakaKamoku(0).Zandaka10KessanNashi * offset
                Kamoku(0).KarikataHasseiGaku11KessanNashi += targetZandakaKamoku(0).KarikataHasseiGaku11KessanNashi * offset
                Kamoku(0).KashikataHasseiGaku11KessanNashi += targetZandakaKamoku(0).KashikataHasseiGaku11KessanNashi * offset
                Kamoku(0).HasseiGaku11KessanNashi += targetZandakaKamoku(0).HasseiGaku11KessanNashi * offset
                Kamoku(0).Zandaka11KessanNashi += targetZandakaKamoku(0).Zandaka11KessanNashi * offset
                Kamoku(0).KarikataHasseiGaku12KessanNashi += targetZandakaKamoku(0).KarikataHasseiGaku12KessanNashi * offset
                Kamoku(0).KashikataHasseiGaku12KessanNashi += targetZandakaKamoku(0).KashikataHasseiGaku12KessanNashi * offset
                Kamoku(0).HasseiGaku12KessanNashi += targetZandakaKamoku(0).HasseiGaku12KessanNashi * offset
                Kamoku(0).Zandaka12KessanNashi += targetZandakaKamoku(0).Zandaka12KessanNashi * offset
                Kamoku(0).KarikataHasseiGaku13KessanNashi += targetZandakaKamoku(0).KarikataHasseiGaku13KessanNashi * offset
                Kamoku(0).KashikataHasseiGaku13KessanNashi += targetZandakaKamoku(0).KashikataHasseiGaku13KessanNashi * offset
                Kamoku(0).HasseiGaku13KessanNashi += targetZandakaKamoku(0).HasseiGaku13KessanNashi * offset
                Kamoku(0).Zandaka13KessanNashi += targetZandakaKamoku(0).Zandaka13KessanNashi * offset
                ' From here the plain-named fields for periods 1 to 13 get the same treatment,
                ' another 52 fields. Nothing here loops over columns, so a field added to the
                ' table needs its own line in the matching half.
                Kamoku(0).KarikataHasseiGaku1 += targetZandakaKamoku(0).KarikataHasseiGaku1 * offset
                Kamoku(0).KashikataHasseiGaku1 += targetZandakaKamoku(0).KashikataHasseiGaku1 * offset
                Kamoku(0).HasseiGaku1 += targetZandakaKamoku(0).HasseiGaku1 * offset
                Kamoku(0).Zandaka1 += targetZandakaKamoku(0).Zandaka1 * offset
                Kamoku(0).KarikataHasseiGaku2 += targetZandakaKamoku(0).KarikataHasseiGaku2 * offset
                Kamoku(0).KashikataHasseiGaku2 += targetZandakaKamoku(0).KashikataHasseiGaku2 * offset
                Kamoku(0).HasseiGaku2 += targetZandakaKamoku(0).HasseiGaku2 * offset
                Kamoku(0).Zandaka2 += targetZandakaKamoku(0).Zandaka2 * offset
                Kamoku(0).KarikataHasseiGaku3 += targetZandakaKamoku(0).KarikataHasseiGaku3 * offset
                Kamoku(0).KashikataHasseiGaku3 += targetZandakaKamoku(0).KashikataHasseiGaku3 * offset
                Kamoku(0).HasseiGaku3 += targetZandakaKamoku(0).HasseiGaku3 * offset
                Kamoku(0).Zandaka3 += targetZandakaKamoku(0).Zandaka3 * offset
                Kamoku(0).KarikataHasseiGaku4 += targetZandakaKamoku(0).KarikataHasseiGaku4 * offset
                Kamoku(0).KashikataHasseiGaku4 += targetZandakaKamoku(0).KashikataHasseiGaku4 * offset
                Kamoku(0).HasseiGaku4 += targetZandakaKamoku(0).HasseiGaku4 * offset
                Kamoku(0).Zandaka4 += targetZandakaKamoku(0).Zandaka4 * offset
                Kamoku(0).KarikataHasseiGaku5 += targetZandakaKamoku(0).KarikataHasseiGaku5 * offset
                Kamoku(0).KashikataHasseiGaku5 += targetZandakaKamoku(0).KashikataHasseiGaku5 * offset
                Kamoku(0).HasseiGaku5 += targetZandakaKamoku(0).HasseiGaku5 * offset
                Kamoku(0).Zandaka5 += targetZandakaKamoku(0).Zandaka5 * offset
                Kamoku(0).KarikataHasseiGaku6 += targetZandakaKamoku(0).KarikataHasseiGaku6 * offset
                Kamoku(0).KashikataHasseiGaku6 += targetZandakaKamoku(0).KashikataHasseiGaku6 * offset
                Kamoku(0).HasseiGaku6 += targetZandakaKamoku(0).HasseiGaku6 * offset
                Kamoku(0).Zandaka6 += targetZandakaKamoku(0).Zandaka6 * offset
                Kamoku(0).KarikataHasseiGaku7 += targetZandakaKamoku(0).KarikataHasseiGaku7 * offset
                Kamoku(0).KashikataHasseiGaku7 += targetZandakaKamoku(0).KashikataHasseiGaku7 * offset
                Kamoku(0).HasseiGaku7 += targetZandakaKamoku(0).HasseiGaku7 * offset
                Kamoku(0).Zandaka7 += targetZandakaKamoku(0).Zandaka7 * offset
                Kamoku(0).KarikataHasseiGaku8 += targetZandakaKamoku(0).KarikataHasseiGaku8 * offset
                Kamoku(0).KashikataHasseiGaku8 += targetZandakaKamoku(0).KashikataHasseiGaku8 * offset
                Kamoku(0).HasseiGaku8 += targetZandakaKamoku(0).HasseiGaku8 * offset
                Kamoku(0).Zandaka8 += targetZandakaKamoku(0).Zandaka8 * offset
                Kamoku(0).KarikataHasseiGaku9 += targetZandakaKamoku(0).KarikataHasseiGaku9 * offset
                Kamoku(0).KashikataHasseiGaku9 += targetZandakaKamoku(0).KashikataHasseiGaku9 * offset
                Kamoku(0).HasseiGaku9 += targetZandakaKamoku(0).HasseiGaku9 * offset
                Kamoku(0).Zandaka9 += targetZandakaKamoku(0).Zandaka9 * offset
                Kamoku(0).KarikataHasseiGaku10 += targetZandakaKamoku(0).KarikataHasseiGaku10 * offset
                Kamoku(0).KashikataHasseiGaku10 += targetZandakaKamoku(0).KashikataHasseiGaku10 * offset
                Kamoku(0).HasseiGaku10 += targetZandakaKamoku(0).HasseiGaku10 * offset
                Kamoku(0).Zandaka10 += targetZandakaKamoku(0).Zandaka10 * offset
                Kamoku(0).KarikataHasseiGaku11 += targetZandakaKamoku(0).KarikataHasseiGaku11 * offset
                Kamoku(0).KashikataHasseiGaku11 += targetZandakaKamoku(0).KashikataHasseiGaku11 * offset
                Kamoku(0).HasseiGaku11 += targetZandakaKamoku(0).HasseiGaku11 * offset
                Kamoku(0).Zandaka11 += targetZandakaKamoku(0).Zandaka11 * offset
                Kamoku(0).KarikataHasseiGaku12 += targetZandakaKamoku(0).KarikataHasseiGaku12 * offset
                Kamoku(0).KashikataHasseiGaku12 += targetZandakaKamoku(0).KashikataHasseiGaku12 * offset
                Kamoku(0).HasseiGaku12 += targetZandakaKamoku(0).HasseiGaku12 * offset
                Kamoku(0).Zandaka12 += targetZandakaKamoku(0).Zandaka12 * offset
                Kamoku(0).KarikataHasseiGaku13 += targetZandakaKamoku(0).KarikataHasseiGaku13 * offset
                Kamoku(0).KashikataHasseiGaku13 += targetZandakaKamoku(0).KashikataHasseiGaku13 * offset
                Kamoku(0).HasseiGaku13 += targetZandakaKamoku(0).HasseiGaku13 * offset
                Kamoku(0).Zandaka13 += targetZandakaKamoku(0).Zandaka13 * offset
            End If

            ' The accumulator budget row is found with the same three keys in the yosan data set.
            ' This lookup runs even when there is no source budget row, and then its result goes
            ' unused.
            targetYosanKakuchoKamoku = yosan.C_ZaiKamokuYosanKakucho.Select("KamokuNaibuId = " & prevInyoKamoku.ToString() &  _
                                                                            " AND KakuchoHyoKbn = " & chohyoRow.HyoKbn.ToString() &  _
                                                                            " AND GyoRenban = " & chohyoRow.GyoRenban.ToString())

            ' Only the first matching accumulator budget row is updated, and one must exist
            ' whenever a source budget row is present, since element 0 is read without a length
            ' test.
            If targetYosanKamoku.Length > 0 Then
                ' The annual budget and the twelve monthly amounts are converted to Decimal before
                ' scaling by offset, so each addition is done in Decimal. The budget side carries
                ' twelve months, while the balance side above carries thirteen periods.
                targetYosanKakuchoKamoku(0).NenYosanGaku += CType(targetYosanKamoku(0).NenYosanGaku, Decimal) * offset
                targetYosanKakuchoKamoku(0).YosanGaku1 += CType(targetYosanKamoku(0).YosanGaku1, Decimal) * offset
                targetYosanKakuchoKamoku(0).YosanGaku2 += CType(targetYosanKamoku(0).YosanGaku2, Decimal) * offset
                targetYosanKakuchoKamoku(0).YosanGaku3 += CType(targetYosanKamoku(0).YosanGaku3, Decimal) * offset
                targetYosanKakuchoKamoku(0).YosanGaku4 += CType(targetYosanKamoku(0).YosanGaku4, Decimal) * offset
                targetYosanKakuchoKamoku(0).YosanGaku5 += CType(targetYosanKamoku(0).YosanGaku5, Decimal) * offset
                targetYosanKakuchoKamoku(0).YosanGaku6 += CType(targetYosanKamoku(0).YosanGaku6, Decimal) * offset
                targetYosanKakuchoKamoku(0).YosanGaku7 += CType(targetYosanKamoku(0).YosanGaku7, Decimal) * offset
                targetYosanKakuchoKamoku(0).YosanGaku8 += CType(targetYosanKamoku(0).YosanGaku8, Decimal) * offset
                targetYosanKakuchoKamoku(0).YosanGaku9 += CType(targetYosanKamoku(0).YosanGaku9, Decimal) * offset
                targetYosanKakuchoKamoku(0).YosanGaku10 += CType(targetYosanKamoku(0).YosanGaku10, Decimal) * offset
                targetYosanKakuchoKamoku(0).YosanGaku11 += CType(targetYosanKamoku(0).YosanGaku11, Decimal) * offset
                targetYosanKakuchoKamoku(0).YosanGaku12 += CType(targetYosanKamoku(0).YosanGaku12, Decimal) * offset
            End If
            ' Reached only after the check passed and at least one of the balance or budget
            ' branches ran, so True means figures were merged into at least one accumulator row.
            Return True
        End If
    End Function

End Class
