' Builds one merged department total-balance row for a report line by adding together the matching
' source rows, using the report-order rows to pick the total account that heads the line and to
' decide which accounts are subtracted instead of added. MakeBumonGokeiZandakaData drives this. It
' calls GetKingakuFromBumonGokeiZandaka to skip source rows whose month amounts are both zero,
' copies each remaining row with CreateBumonGokeiZandakaData, and folds it into the result with
' JoinBumonGokeiZandakaData. JoinGokeiKamokuZandakaData does the same kind of signed accumulation
' for total-account balance rows. The methods share the instance fields kessanFlg,
' kamokuFirstFlag, kamokuCode and kamokuName, so the column set read and the account code and name
' kept depend on earlier calls on the same object.
Option Strict Off
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Ms
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Ms.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Bm
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Bm.DataAccess

Partial Public Class ZaiBmGyosekiHyokaOutputCreateLogic
    Inherits BusinessLogicBase

#Region "メンバ変数定義"

#End Region

#Region "帳票テーブルへの1件追加"

    ''' <summary>
    ''' Adds every amount column of sourceRow into targetRow, changing targetRow in place. The sign
    ''' depends on whether the report-order rows mark the source's total account for subtraction.
    ''' Calling it repeatedly on one target builds a running signed total.
    ''' </summary>
    Private Function JoinGokeiKamokuZandakaData(ByVal targetRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow,
                                                 ByVal sourceRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow,
                                                 ByVal chohyoOrderExRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow) As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

        ' Either 1 or -1, multiplied into every amount below. Example: a source Zandaka1 of 500
        ' with the flag at -1 lowers the target's Zandaka1 by 500.
        Dim minusFlag As Decimal = 1

        For zCount As Integer = 0 To chohyoOrderExRow.Length - 1

            ' Only a report-order row that references this total account, has GyoKbn "0" and has
            ' KamokuTotalSeifuKbn "M" flips the sign. The first such row ends the search, and with
            ' no match the source is added as is.
            If sourceRow.GokeiNaibuID = chohyoOrderExRow(zCount).InyoKamokuNaibuID AndAlso chohyoOrderExRow(zCount).GyoKbn.Equals("0") AndAlso chohyoOrderExRow(zCount).KamokuTotalSeifuKbn.Equals("M") Then
                minusFlag = -1
                Exit For
            End If

        Next

        ' The opening balance is a single column, so it is accumulated once, not per month.
        targetRow.KishuZandaka += sourceRow.KishuZandaka * minusFlag
        ' The first block of 13 month groups covers the KessanNashi variant of each month's debit,
        ' credit, net movement and balance. Each group must name the same month number in all four
        ' columns, or months would mix.
        targetRow.KarikataHasseiGaku1KessanNashi += sourceRow.KarikataHasseiGaku1KessanNashi * minusFlag
        targetRow.KashikataHasseiGaku1KessanNashi += sourceRow.KashikataHasseiGaku1KessanNashi * minusFlag
        targetRow.HasseiGaku1KessanNashi += sourceRow.HasseiGaku1KessanNashi * minusFlag
        targetRow.Zandaka1KessanNashi += sourceRow.Zandaka1KessanNashi * minusFlag

        targetRow.KarikataHasseiGaku2KessanNashi += sourceRow.KarikataHasseiGaku2KessanNashi * minusFlag
        targetRow.KashikataHasseiGaku2KessanNashi += sourceRow.KashikataHasseiGaku2KessanNashi * minusFlag
        targetRow.HasseiGaku2KessanNashi += sourceRow.HasseiGaku2KessanNashi * minusFlag
        targetRow.Zandaka2KessanNashi += sourceRow.Zandaka2KessanNashi * minusFlag

        targetRow.KarikataHasseiGaku3KessanNashi += sourceRow.KarikataHasseiGaku3KessanNashi * minusFlag
        targetRow.KashikataHasseiGaku3KessanNashi += sourceRow.KashikataHasseiGaku3KessanNashi * minusFlag
        targetRow.HasseiGaku3KessanNashi += sourceRow.HasseiGaku3KessanNashi * minusFlag
        targetRow.Zandaka3KessanNashi += sourceRow.Zandaka3KessanNashi * minusFlag

        targetRow.KarikataHasseiGaku4KessanNashi += sourceRow.KarikataHasseiGaku4KessanNashi * minusFlag
        targetRow.KashikataHasseiGaku4KessanNashi += sourceRow.KashikataHasseiGaku4KessanNashi * minusFlag
        targetRow.HasseiGaku4KessanNashi += sourceRow.HasseiGaku4KessanNashi * minusFlag
        targetRow.Zandaka4KessanNashi += sourceRow.Zandaka4KessanNashi * minusFlag

        targetRow.KarikataHasseiGaku5KessanNashi += sourceRow.KarikataHasseiGaku5KessanNashi * minusFlag
        targetRow.KashikataHasseiGaku5KessanNashi += sourceRow.KashikataHasseiGaku5KessanNashi * minusFlag
        targetRow.HasseiGaku5KessanNashi += sourceRow.HasseiGaku5KessanNashi * minusFlag
        targetRow.Zandaka5KessanNashi += sourceRow.Zandaka5KessanNashi * minusFlag

        targetRow.KarikataHasseiGaku6KessanNashi += sourceRow.KarikataHasseiGaku6KessanNashi * minusFlag
        targetRow.KashikataHasseiGaku6KessanNashi += sourceRow.KashikataHasseiGaku6KessanNashi * minusFlag
        targetRow.HasseiGaku6KessanNashi += sourceRow.HasseiGaku6KessanNashi * minusFlag
        targetRow.Zandaka6KessanNashi += sourceRow.Zandaka6KessanNashi * minusFlag

        targetRow.KarikataHasseiGaku7KessanNashi += sourceRow.KarikataHasseiGaku7KessanNashi * minusFlag
        targetRow.KashikataHasseiGaku7KessanNashi += sourceRow.KashikataHasseiGaku7KessanNashi * minusFlag
        targetRow.HasseiGaku7KessanNashi += sourceRow.HasseiGaku7KessanNashi * minusFlag
        targetRow.Zandaka7KessanNashi += sourceRow.Zandaka7KessanNashi * minusFlag

        targetRow.KarikataHasseiGaku8KessanNashi += sourceRow.KarikataHasseiGaku8KessanNashi * minusFlag
        targetRow.KashikataHasseiGaku8KessanNashi += sourceRow.KashikataHasseiGaku8KessanNashi * minusFlag
        targetRow.HasseiGaku8KessanNashi += sourceRow.HasseiGaku8KessanNashi * minusFlag
        targetRow.Zandaka8KessanNashi += sourceRow.Zandaka8KessanNashi * minusFlag

        targetRow.KarikataHasseiGaku9KessanNashi += sourceRow.KarikataHasseiGaku9KessanNashi * minusFlag
        targetRow.KashikataHasseiGaku9KessanNashi += sourceRow.KashikataHasseiGaku9KessanNashi * minusFlag
        targetRow.HasseiGaku9KessanNashi += sourceRow.HasseiGaku9KessanNashi * minusFlag
        targetRow.Zandaka9KessanNashi += sourceRow.Zandaka9KessanNashi * minusFlag

        targetRow.KarikataHasseiGaku10KessanNashi += sourceRow.KarikataHasseiGaku10KessanNashi * minusFlag
        targetRow.KashikataHasseiGaku10KessanNashi += sourceRow.KashikataHasseiGaku10KessanNashi * minusFlag
        targetRow.HasseiGaku10KessanNashi += sourceRow.HasseiGaku10KessanNashi * minusFlag
        targetRow.Zandaka10KessanNashi += sourceRow.Zandaka10KessanNashi * minusFlag

        targetRow.KarikataHasseiGaku11KessanNashi += sourceRow.KarikataHasseiGaku11KessanNashi * minusFlag
        targetRow.KashikataHasseiGaku11KessanNashi += sourceRow.KashikataHasseiGaku11KessanNashi * minusFlag
        targetRow.HasseiGaku11KessanNashi += sourceRow.HasseiGaku11KessanNashi * minusFlag
        targetRow.Zandaka11KessanNashi += sourceRow.Zandaka11KessanNashi * minusFlag

        targetRow.KarikataHasseiGaku12KessanNashi += sourceRow.KarikataHasseiGaku12KessanNashi * minusFlag
        targetRow.KashikataHasseiGaku12KessanNashi += sourceRow.KashikataHasseiGaku12KessanNashi * minusFlag
        targetRow.HasseiGaku12KessanNashi += sourceRow.HasseiGaku12KessanNashi * minusFlag
        targetRow.Zandaka12KessanNashi += sourceRow.Zandaka12KessanNashi * minusFlag

        targetRow.KarikataHasseiGaku13KessanNashi += sourceRow.KarikataHasseiGaku13KessanNashi * minusFlag
        targetRow.KashikataHasseiGaku13KessanNashi += sourceRow.KashikataHasseiGaku13KessanNashi * minusFlag
        targetRow.HasseiGaku13KessanNashi += sourceRow.HasseiGaku13KessanNashi * minusFlag
        targetRow.Zandaka13KessanNashi += sourceRow.Zandaka13KessanNashi * minusFlag

        ' The same 13 month groups are then repeated for the columns without the KessanNashi
        ' suffix, so the target is correct whichever set kessanFlg later selects for reading.
        targetRow.KarikataHasseiGaku1 += sourceRow.KarikataHasseiGaku1 * minusFlag
        targetRow.KashikataHasseiGaku1 += sourceRow.KashikataHasseiGaku1 * minusFlag
        targetRow.HasseiGaku1 += sourceRow.HasseiGaku1 * minusFlag
        targetRow.Zandaka1 += sourceRow.Zandaka1 * minusFlag

        targetRow.KarikataHasseiGaku2 += sourceRow.KarikataHasseiGaku2 * minusFlag
        targetRow.KashikataHasseiGaku2 += sourceRow.KashikataHasseiGaku2 * minusFlag
        targetRow.HasseiGaku2 += sourceRow.HasseiGaku2 * minusFlag
        targetRow.Zandaka2 += sourceRow.Zandaka2 * minusFlag

        targetRow.KarikataHasseiGaku3 += sourceRow.KarikataHasseiGaku3 * minusFlag
        targetRow.KashikataHasseiGaku3 += sourceRow.KashikataHasseiGaku3 * minusFlag
        targetRow.HasseiGaku3 += sourceRow.HasseiGaku3 * minusFlag
        targetRow.Zandaka3 += sourceRow.Zandaka3 * minusFlag

        targetRow.KarikataHasseiGaku4 += sourceRow.KarikataHasseiGaku4 * minusFlag
        targetRow.KashikataHasseiGaku4 += sourceRow.KashikataHasseiGaku4 * minusFlag
        targetRow.HasseiGaku4 += sourceRow.HasseiGaku4 * minusFlag
        targetRow.Zandaka4 += sourceRow.Zandaka4 * minusFlag

        targetRow.KarikataHasseiGaku5 += sourceRow.KarikataHasseiGaku5 * minusFlag
        targetRow.KashikataHasseiGaku5 += sourceRow.KashikataHasseiGaku5 * minusFlag
        targetRow.HasseiGaku5 += sourceRow.HasseiGaku5 * minusFlag
        targetRow.Zandaka5 += sourceRow.Zandaka5 * minusFlag

        targetRow.KarikataHasseiGaku6 += sourceRow.KarikataHasseiGaku6 * minusFlag
        targetRow.KashikataHasseiGaku6 += sourceRow.KashikataHasseiGaku6 * minusFlag
        targetRow.HasseiGaku6 += sourceRow.HasseiGaku6 * minusFlag
        targetRow.Zandaka6 += sourceRow.Zandaka6 * minusFlag

        targetRow.KarikataHasseiGaku7 += sourceRow.KarikataHasseiGaku7 * minusFlag
        targetRow.KashikataHasseiGaku7 += sourceRow.KashikataHasseiGaku7 * minusFlag
        targetRow.HasseiGaku7 += sourceRow.HasseiGaku7 * minusFlag
        targetRow.Zandaka7 += sourceRow.Zandaka7 * minusFlag

        targetRow.KarikataHasseiGaku8 += sourceRow.KarikataHasseiGaku8 * minusFlag
        targetRow.KashikataHasseiGaku8 += sourceRow.KashikataHasseiGaku8 * minusFlag
        targetRow.HasseiGaku8 += sourceRow.HasseiGaku8 * minusFlag
        targetRow.Zandaka8 += sourceRow.Zandaka8 * minusFlag

        targetRow.KarikataHasseiGaku9 += sourceRow.KarikataHasseiGaku9 * minusFlag
        targetRow.KashikataHasseiGaku9 += sourceRow.KashikataHasseiGaku9 * minusFlag
        targetRow.HasseiGaku9 += sourceRow.HasseiGaku9 * minusFlag
        targetRow.Zandaka9 += sourceRow.Zandaka9 * minusFlag

        targetRow.KarikataHasseiGaku10 += sourceRow.KarikataHasseiGaku10 * minusFlag
        targetRow.KashikataHasseiGaku10 += sourceRow.KashikataHasseiGaku10 * minusFlag
        targetRow.HasseiGaku10 += sourceRow.HasseiGaku10 * minusFlag
        targetRow.Zandaka10 += sourceRow.Zandaka10 * minusFlag

        targetRow.KarikataHasseiGaku11 += sourceRow.KarikataHasseiGaku11 * minusFlag
        targetRow.KashikataHasseiGaku11 += sourceRow.KashikataHasseiGaku11 * minusFlag
        targetRow.HasseiGaku11 += sourceRow.HasseiGaku11 * minusFlag
        targetRow.Zandaka11 += sourceRow.Zandaka11 * minusFlag

        targetRow.KarikataHasseiGaku12 += sourceRow.KarikataHasseiGaku12 * minusFlag
        targetRow.KashikataHasseiGaku12 += sourceRow.KashikataHasseiGaku12 * minusFlag
        targetRow.HasseiGaku12 += sourceRow.HasseiGaku12 * minusFlag
        targetRow.Zandaka12 += sourceRow.Zandaka12 * minusFlag

        targetRow.KarikataHasseiGaku13 += sourceRow.KarikataHasseiGaku13 * minusFlag
        targetRow.KashikataHasseiGaku13 += sourceRow.KashikataHasseiGaku13 * minusFlag
        targetRow.HasseiGaku13 += sourceRow.HasseiGaku13 * minusFlag
        targetRow.Zandaka13 += sourceRow.Zandaka13 * minusFlag

        ' The returned row is the same instance passed as targetRow, so callers may ignore the
        ' return value or reassign it.
        Return targetRow

    End Function

    ''' <summary>
    ''' 部門別合計残高から金額取得
    ''' </summary>
    Private Function GetKingakuFromBumonGokeiZandaka(ByVal tsukisu As Integer, itemName As String, bumonGokeiZandakaRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow) As Decimal
        ' The suffix picks between the two column sets. When kessanFlg is True it reads the plain
        ' columns, and otherwise it reads the KessanNashi ones.
        Dim tmpKBN As String
        If kessanFlg Then
            tmpKBN = ""
        Else
            tmpKBN = "KessanNashi"
        End If

        ' The column name is built by concatenation. Example: itemName "Zandaka", tsukisu 3 and
        ' kessanFlg False read the column "Zandaka3KessanNashi". Any itemName without matching
        ' columns fails in the row indexer.
        Return NullReplace.NDec(bumonGokeiZandakaRow(itemName & tsukisu.ToString & tmpKBN))

    End Function

    ''' <summary>
    ''' 部門別合計残高データ作成
    ''' </summary>
    Private Function MakeBumonGokeiZandakaData(ByVal tsukisu As Integer, ByVal chohyoOrderExRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow, ByVal bumonGokeiZandakaRow() As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow) As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow()

        ' Holds the lowest KamokuCodeChar seen so far while choosing the heading report-order row.
        ' Empty means nothing has been seen yet.
        Dim KamokuCodeChar As String = String.Empty
        ' A fresh local table that owns the result row. Its rows, at most one, are what this
        ' method returns.
        Dim bumonGokeiZandakaData As New CZaiBumonGokeiZandakaData

        Dim isJoin = True
        '一件のケース
        If bumonGokeiZandakaRow.Length = 1 Then

            ' With a single source row, the N-prefixed key fields are always taken from that row,
            ' even if its amounts later prove to be zero.
            Dim newRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow = bumonGokeiZandakaData.C_ZaiBumonGokeiZandaka.NewC_ZaiBumonGokeiZandakaRow
            newRow.NBumonNaibuID = bumonGokeiZandakaRow(0).NBumonNaibuID
            newRow.NBumonCode = bumonGokeiZandakaRow(0).NBumonCode
            newRow.NKamokuKbn = bumonGokeiZandakaRow(0).NKamokuKbn
            newRow.NGokeiNaibuID = bumonGokeiZandakaRow(0).NGokeiNaibuID
            newRow.NGokeiCode = bumonGokeiZandakaRow(0).NGokeiCode
            newRow.NGokeiHyojiName = bumonGokeiZandakaRow(0).NGokeiHyojiName
            newRow.NHyoKbn = bumonGokeiZandakaRow(0).NHyoKbn
            newRow.NLevelKbn = bumonGokeiZandakaRow(0).NLevelKbn
            newRow.NSeifuKbn = bumonGokeiZandakaRow(0).NSeifuKbn
            newRow.NShukeisakiNaibuID = bumonGokeiZandakaRow(0).NShukeisakiNaibuID

            isJoin = True
            ' A row whose net movement and balance for month tsukisu are both zero adds nothing.
            ' In that case no row is added, and the method returns an empty array.
            If GetKingakuFromBumonGokeiZandaka(tsukisu, "HasseiGaku", bumonGokeiZandakaRow(0)) = 0 AndAlso GetKingakuFromBumonGokeiZandaka(tsukisu, "Zandaka", bumonGokeiZandakaRow(0)) = 0 Then
                isJoin = False
            End If

            If isJoin Then
                ' The source is first copied into a separate row of the local table so the join
                ' works on a row of the same schema, leaving the caller's row unchanged.
                Dim qq11 = bumonGokeiZandakaData.C_ZaiBumonGokeiZandaka.NewC_ZaiBumonGokeiZandakaRow
                qq11 = CreateBumonGokeiZandakaData(qq11, bumonGokeiZandakaRow(0))
                newRow = JoinBumonGokeiZandakaData(newRow, qq11, chohyoOrderExRow)
                bumonGokeiZandakaData.C_ZaiBumonGokeiZandaka.AddC_ZaiBumonGokeiZandakaRow(newRow)

                ' This case updates only kamokuName. kamokuCode and kamokuFirstFlag are left as
                ' earlier calls set them.
                kamokuName = bumonGokeiZandakaRow(0).GokeiHyojiName

            End If

        ElseIf 1 < bumonGokeiZandakaRow.Length Then

            Dim newRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow

            Dim blnGokei As Boolean = False

            ' A single result row collects the signed sum of all qualifying source rows.
            newRow = bumonGokeiZandakaData.C_ZaiBumonGokeiZandaka.NewC_ZaiBumonGokeiZandakaRow

            Dim iGokei As Integer = 0
            '集計される科目　を取得する
            For i As Integer = 0 To chohyoOrderExRow.Length - 1
                ' Chooses the report-order row with the lowest KamokuCodeChar by String.Compare.
                ' On ties the strict comparison keeps the earliest index. iGokei stays 0 if no row
                ' compares lower.
                If KamokuCodeChar.Equals(String.Empty) OrElse String.Compare(chohyoOrderExRow(i).KamokuCodeChar, KamokuCodeChar) < 0 Then
                    KamokuCodeChar = chohyoOrderExRow(i).KamokuCodeChar
                    iGokei = i
                End If
            Next

            For i As Integer = 0 To bumonGokeiZandakaRow.Length - 1

                '合計科目　を取得する
                If bumonGokeiZandakaRow(i).GokeiNaibuID = chohyoOrderExRow(iGokei).InyoKamokuNaibuID Then

                    ' The key fields come from the source row whose total account matches the
                    ' heading report-order row. If several match, the last one wins. This copy
                    ' happens whether or not that row's amounts are zero.
                    newRow.NBumonNaibuID = bumonGokeiZandakaRow(i).NBumonNaibuID
                    newRow.NBumonCode = bumonGokeiZandakaRow(i).NBumonCode
                    newRow.NKamokuKbn = bumonGokeiZandakaRow(i).NKamokuKbn
                    newRow.NGokeiNaibuID = bumonGokeiZandakaRow(i).NGokeiNaibuID
                    newRow.NGokeiCode = bumonGokeiZandakaRow(i).NGokeiCode
                    newRow.NGokeiHyojiName = bumonGokeiZandakaRow(i).NGokeiHyojiName
                    newRow.NHyoKbn = bumonGokeiZandakaRow(i).NHyoKbn
                    newRow.NLevelKbn = bumonGokeiZandakaRow(i).NLevelKbn
                    newRow.NSeifuKbn = bumonGokeiZandakaRow(i).NSeifuKbn
                    newRow.NShukeisakiNaibuID = bumonGokeiZandakaRow(i).NShukeisakiNaibuID

                End If
                isJoin = True
                ' Each source row is checked on its own, so zero rows are skipped while the others
                ' still accumulate into newRow.
                If GetKingakuFromBumonGokeiZandaka(tsukisu, "HasseiGaku", bumonGokeiZandakaRow(i)) = 0 AndAlso GetKingakuFromBumonGokeiZandaka(tsukisu, "Zandaka", bumonGokeiZandakaRow(i)) = 0 Then
                    isJoin = False
                End If


                If isJoin Then
                    Dim qq11 = bumonGokeiZandakaData.C_ZaiBumonGokeiZandaka.NewC_ZaiBumonGokeiZandakaRow
                    qq11 = CreateBumonGokeiZandakaData(qq11, bumonGokeiZandakaRow(i))
                    ' Each qualifying row is copied and joined into the same newRow, so the result
                    ' holds the sum over all non-zero rows.
                    newRow = JoinBumonGokeiZandakaData(newRow, qq11, chohyoOrderExRow)

                    ' kamokuFirstFlag makes the first joined row, across calls on this object, set
                    ' both kamokuCode and kamokuName unconditionally. The flag then stays False,
                    ' so later calls only replace them through the comparison below.
                    If Me.kamokuFirstFlag Then
                        kamokuCode = bumonGokeiZandakaRow(i).GokeiCodeChar
                        kamokuName = bumonGokeiZandakaRow(i).GokeiHyojiName
                        Me.kamokuFirstFlag = False
                    End If

                    ' After the first row, the account with the lowest GokeiCodeChar supplies the
                    ' code and name. Example: codes "5100" then "4100" leave kamokuCode at "4100".
                    If String.Compare(bumonGokeiZandakaRow(i).GokeiCodeChar, kamokuCode) < 0 Then
                        kamokuCode = bumonGokeiZandakaRow(i).GokeiCodeChar
                        kamokuName = bumonGokeiZandakaRow(i).GokeiHyojiName
                    End If
                    ' This records that at least one row was joined. If all rows were zero, newRow
                    ' stays detached and is never returned.
                    blnGokei = True
                End If

            Next

            ' Adding the row only here means an all-zero set of sources yields an empty result
            ' rather than a row holding only key fields.
            If blnGokei Then
                bumonGokeiZandakaData.C_ZaiBumonGokeiZandaka.AddC_ZaiBumonGokeiZandakaRow(newRow)
            End If

        End If

        ' Select with no filter returns every row of the local table. That is one row when
        ' something was joined, and none when all amounts were zero or bumonGokeiZandakaRow was
        ' empty. Option Strict Off allows the implicit conversion to the typed array.
        Dim retRows() As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow =
            bumonGokeiZandakaData.C_ZaiBumonGokeiZandaka.Select

        Return retRows

    End Function

    ''' <summary>
    ''' 部門別合計残高の転記
    ''' </summary>
    Private Function CreateBumonGokeiZandakaData(ByVal targetRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow,
                                                 ByVal sourceRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow) As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow


        ' ItemArray copies all column values by position, so target and source must share the same
        ' table schema. The target here is always a new row from the same typed table.
        targetRow.ItemArray = sourceRow.ItemArray

        Return targetRow

    End Function

#End Region

End Class
