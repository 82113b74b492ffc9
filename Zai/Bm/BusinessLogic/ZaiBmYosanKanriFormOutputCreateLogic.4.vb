' Builds one department total balance row for a report and sums signed department balance and
' budget amounts. It works over in-memory typed DataTables, not the database. The two Get…DataRow
' methods filter rows by department and a list of total IDs. The Kingaku methods sum those rows,
' flipping the sign where the report order row marks the total "M". MakeBumonGokeiZandakaData
' drops rows whose month figures are zero and merges the rest into one total row through
' JoinBumonGokeiZandakaData. It also copies the matching order rows into the class field
' chohyoOrderExDataZ. Amount columns are named by item, month number and, for balances, a suffix
' chosen by the class field kessanFlg.
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Ms.Data

Partial Public Class ZaiBmYosanKanriFormOutputCreateLogic
    Inherits Jalnorex.Ixvorio.Framework.BusinessLogic.BusinessLogicBase

#Region "定数"

    '帳票番号

#End Region

#Region "変数"

    '決算日フラグ

#End Region

#Region "部門合計残高データの検索(GetBumonGokeiZandakaData)"

    ''' <summary>
    ''' 勘定科目内部ID、部門内部ID及び集計方法区分から部門合計残高データの検索を行う
    ''' </summary>
    ''' <returns>部門合計残高データ</returns>
    ''' <remarks>
    ''' 作成情報：2009/03/09
    ''' 更新情報：2010/12/15 行1〜12まで設定に変更
    ''' </remarks>
    Private Function GetBumonGokeiZandakaDataRow(ByVal kamokuNaibuID As ArrayList, ByVal bumonNaibuID As Integer, ByVal bumonGokeiZandakaData As CZaiBumonGokeiZandakaData) As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow()
        ' Builds a DataTable.Select filter expression and returns the matching rows sorted by
        ' GokeiCodeChar. When kamokuNaibuID is empty no condition is written, so the filter is
        ' empty and Select returns every row of the table, of every department, not just
        ' bumonNaibuID's.
        Dim sql As New StringBuilder

        '勘定科目内部IDがセットされていた場合条件に追加する
        If kamokuNaibuID.Count <> 0 Then
            ' Example: bumonNaibuID 5 and IDs {10, 20} give "BumonNaibuID = 5 AND KamokuKbn = 1
            ' AND ( GokeiNaibuID = 10 OR GokeiNaibuID = 20)".
            sql.AppendFormat("BumonNaibuID = {0} AND KamokuKbn = 1", bumonNaibuID)

            sql.Append(" AND (")
            ' Only the first ID is written without OR, so the parenthesised list stays a valid
            ' expression for any count of IDs.
            For index As Integer = 0 To kamokuNaibuID.Count - 1
                If index <> 0 Then
                    ' Each ArrayList element must convert to Integer; any other value throws an
                    ' InvalidCastException before the query runs.
                    sql.AppendFormat(" OR GokeiNaibuID = {0}", CType(kamokuNaibuID(index), Integer))
                Else
                    sql.AppendFormat(" GokeiNaibuID = {0}", CType(kamokuNaibuID(index), Integer))
                End If

            Next
            sql.Append(")")
        End If

        ' Select returns DataRow(), which is cast to the typed row array; the sort keeps the
        ' output in code order.
        Return CType(bumonGokeiZandakaData.C_ZaiBumonGokeiZandaka.Select(sql.ToString, "GokeiCodeChar ASC"), CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow())
    End Function

#End Region

#Region "部門別合計別金額の算出"

    ''' <summary>
    ''' 部門別合計別の金額を算出する
    ''' </summary>
    ''' <returns>金額</returns>
    ''' <remarks>
    ''' 作成情報：2009/04/08
    ''' </remarks>
    Private Function GetBumonGokeiZandakaKingaku(ByVal bumonGokeiZandakaDataRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow(), _
                                           ByVal chohyoOrderExData As VZaiChohyoOrderExData, _
                                           ByVal tsukisu As Integer, _
                                           ByVal gyoKbn As Integer, _
                                           ByVal komokuName As String) As Decimal

        ' kessanFlg picks the column set. True reads the plain column; False reads the variant
        ' whose name ends in "KessanNashi".
        Dim kessan As String
        If kessanFlg Then
            kessan = ""
        Else
            kessan = "KessanNashi"
        End If

        Dim inyoOrderRows As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow()
        Dim kingaku As Decimal
        Dim resultKingaku As Decimal
        For index As Integer = 0 To bumonGokeiZandakaDataRow.Length - 1

            ' The column name joins item name, month and suffix. For example, komokuName
            ' "Zandaka", tsukisu 3 and kessanFlg False read column "Zandaka3KessanNashi".
            kingaku = NullReplace.NDec(bumonGokeiZandakaDataRow(index).Item(String.Format("{0}{1}{2}", komokuName, tsukisu, kessan)))

            '印字対象の科目の符号を判定し、金額の符号を設定する
            inyoOrderRows = CType(chohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format("InyoKamokuNaibuID = {0} AND GyoKbn = {1}", bumonGokeiZandakaDataRow(index).GokeiNaibuID, gyoKbn)), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())

            ' Only the first order row matching this total and line kind decides the sign. With no
            ' match, or any value other than "M", the amount is added unchanged. Example: 100,
            ' then 40 with "M", sums to 60.
            If inyoOrderRows.Length <> 0 Then
                If inyoOrderRows(0).GokeiSeifuKbn.Equals("M") Then
                    kingaku = kingaku * -1
                End If
            End If

            '合計値をセットする
            resultKingaku = resultKingaku + kingaku
        Next

        ' An empty row array returns 0, the default of the Decimal accumulator.
        Return resultKingaku
    End Function


#End Region

#Region "部門別合計別科目予算データの検索(GetBumonGokeiKamokuYosanData)"

    ''' <summary>
    ''' 勘定科目内部ID、部門内部ID及び集計方法区分から部門合計科目予算データの検索を行う
    ''' </summary>
    ''' <returns>部門合計科目予算データ</returns>
    ''' <remarks>
    ''' 作成情報：2009/03/09
    ''' 更新情報：2010/12/15 行1〜12まで設定に変更
    ''' </remarks>
    Private Function GetBumonGokeiKamokuYosanDataRow(ByVal kamokuNaibuID As ArrayList, ByVal bumonNaibuID As Integer, ByVal bumonGokeiKamokuYosanData As CZaiBumonGokeiKamokuYosanData) As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow()
        ' Same filter rules as the balance search: department, KamokuKbn 1 and an OR list of
        ' GokeiNaibuID values. An empty ID list yields every budget row.
        Dim sql As New StringBuilder

        '勘定科目内部IDがセットされていた場合条件に追加する
        If kamokuNaibuID.Count <> 0 Then
            sql.AppendFormat("BumonNaibuID = {0} AND KamokuKbn = 1", bumonNaibuID)

            sql.Append(" AND (")
            For index As Integer = 0 To kamokuNaibuID.Count - 1
                If index <> 0 Then
                    sql.AppendFormat(" OR GokeiNaibuID = {0}", CType(kamokuNaibuID(index), Integer))
                Else
                    sql.AppendFormat(" GokeiNaibuID = {0}", CType(kamokuNaibuID(index), Integer))
                End If

            Next
            sql.Append(")")
        End If

        ' Sorted by GokeiCodeChar so totals come back in code order.
        Return CType(bumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosan.Select(sql.ToString, "GokeiCodeChar ASC"), CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow())
    End Function

#End Region

#Region "合計金額の算出"

    ''' <summary>
    ''' 部門別合計別の金額を算出する
    ''' </summary>
    ''' <returns>金額</returns>
    ''' <remarks>
    ''' 作成情報：2009/04/08
    ''' </remarks>
    Private Function GetBumonGokeiKamokuYosanKingaku(ByVal bumonGokeiKamokuYosanDataRow As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow(), _
                                           ByVal chohyoOrderExData As VZaiChohyoOrderExData, _
                                           ByVal tsukisu As Integer, _
                                           ByVal gyoKbn As Integer, _
                                           ByVal komokuName As String) As Decimal

        If tsukisu = ChohyoNumber Then
            tsukisu = 12
        End If
        Dim kingaku As Decimal
        Dim resultKingaku As Decimal

        Dim inyoOrderRows As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow()
        For index As Integer = 0 To bumonGokeiKamokuYosanDataRow.Length - 1

            ' The amount comes from the NenYosanGaku column of each row, not from a column built
            ' from tsukisu and komokuName as in the balance version.
            kingaku = NullReplace.NDec(bumonGokeiKamokuYosanDataRow(index).NenYosanGaku)

            '印字対象の科目の符号を判定し、金額の符号を設定する
            inyoOrderRows = CType(chohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format("InyoKamokuNaibuID = {0} AND GyoKbn = {1}", bumonGokeiKamokuYosanDataRow(index).GokeiNaibuID, gyoKbn)), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())
            ' Same sign rule as the balance sum: the first matching order row with GokeiSeifuKbn
            ' "M" negates this row's amount before it is added.
            If inyoOrderRows.Length <> 0 Then
                If inyoOrderRows(0).GokeiSeifuKbn.Equals("M") Then
                    kingaku = kingaku * -1
                End If
            End If

            '合計値をセットする
            resultKingaku = resultKingaku + kingaku

        Next

        ' Sum of the signed amounts; 0 when no rows were passed.
        Return resultKingaku
    End Function

#End Region

#Region "月数関連の金額を指定のカラム名から取得する"

    ''' <summary>
    ''' 部門合計残高から、月数に応じたデータの取得を行う
    ''' </summary>
    ''' <returns>金額データ</returns>
    ''' <remarks>
    ''' 作成情報：2009/12/
    ''' 更新情報：2010/12/15 行への設定に対応
    ''' </remarks>
    Private Function GetKingaku(ByVal tsukisu As Integer,
                                ByVal itemName As String,
                                ByVal bumonGokeiZandakaDataRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow) As Decimal

        ' Same suffix rule as the other balance readers, so every balance lookup in this class
        ' follows the one kessanFlg setting.
        Dim kessan As String
        If kessanFlg Then
            kessan = ""
        Else
            kessan = "KessanNashi"
        End If

        ' Reads column itemName & month & suffix. For example, "HasseiGaku" for month 2 with
        ' kessanFlg True reads "HasseiGaku2". A name absent from the table makes Item throw.
        Dim kingaku As Decimal

        'カラム名によって、必要なデータから取得
        kingaku = NullReplace.NDec(bumonGokeiZandakaDataRow.Item(itemName & tsukisu.ToString & kessan))

        Return kingaku

    End Function

    ''' <summary>
    ''' 部門合計科目予算から月数に応じたデータの取得を行う
    ''' </summary>
    ''' <returns>金額データ</returns>
    ''' <remarks>
    ''' 作成情報：2009/12/
    ''' 更新情報：2010/12/15 行への設定に対応
    ''' </remarks>
    Private Function GetKingakuY(ByVal tsukisu As Integer, _
                                ByVal itemName As String, _
                                ByVal bumonGokeiKamokuYosanRow As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow) As Decimal
        ' A month equal to ChohyoNumber is read as month 12. Budget columns take no kessanFlg
        ' suffix, so the name is just itemName followed by the month, e.g. itemName & "12".
        If tsukisu = ChohyoNumber Then
            tsukisu = 12
        End If

        Dim kingaku As Decimal

        'カラム名によって、必要なデータから取得
        kingaku = NullReplace.NDec(bumonGokeiKamokuYosanRow.Item(itemName & tsukisu.ToString))

        Return kingaku

    End Function

    ''' <summary>
    ''' 科目残高から月数に応じたデータの取得を行う
    ''' </summary>
    ''' <returns>金額データ</returns>
    ''' <remarks>
    ''' 作成情報：2009/05/11
    ''' 更新情報：2010/12/15 行への設定に対応
    ''' </remarks>
    Private Function GetKingakuK(ByVal tsukisu As Integer, _
                                ByVal itemName As String, _
                                ByVal kamokuZandakaRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow) As Decimal

        ' Same column naming as GetKingaku, itemName & month & the kessanFlg suffix, applied to a
        ' subject balance row.
        Dim kessan As String
        If kessanFlg Then
            kessan = ""
        Else
            kessan = "KessanNashi"
        End If
        Dim kingaku As Decimal


        'カラム名によって、必要なデータから取得
        kingaku = NullReplace.NDec(kamokuZandakaRow.Item(itemName & tsukisu.ToString & kessan))

        Return kingaku

    End Function

    ''' <summary>
    ''' 合計科目残高から月数に応じたデータの取得を行う
    ''' </summary>
    ''' <returns>金額データ</returns>
    ''' <remarks>
    ''' 作成情報：2009/12/
    ''' 更新情報：2010/12/15 行への設定に対応
    ''' </remarks>
    Private Function GetKingakuG(ByVal tsukisu As Integer, _
                                ByVal itemName As String, _
                                ByVal gokeiKamokuZandakaRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow) As Decimal
        ' Same column naming again, itemName & month & the kessanFlg suffix, for a total subject
        ' balance row.
        Dim kessan As String
        If kessanFlg Then
            kessan = ""
        Else
            kessan = "KessanNashi"
        End If
        Dim kingaku As Decimal


        'カラム名によって、必要なデータから取得
        kingaku = NullReplace.NDec(gokeiKamokuZandakaRow.Item(itemName & tsukisu.ToString & kessan))

        Return kingaku

    End Function

#End Region

#Region "部門合計データの作成"

    ''' <summary>
    ''' 部門合計データの作成
    ''' </summary>
    ''' <param name="tsukisu">月数</param>
    ''' <param name="bumonGokeiZandakaRow">部門合計残高データ</param>
    ''' <returns>部門別合計残高データ</returns>
    ''' <remarks>
    ''' 作成情報：2009/03/10
    ''' </remarks>
    Private Function MakeBumonGokeiZandakaData(ByVal tsukisu As Integer, _
                                               ByVal chohyoOrderExRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow(), ByVal bumonGokeiZandakaRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow()) As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow()
        ' Returns at most one row, the merged total, held in a fresh dataset. An empty input array
        ' takes neither branch and yields an empty array.
        Dim resultData As New CZaiBumonGokeiZandakaData

        ' addFlg marks whether the current source row carries any figures. gokeiFlg records
        ' whether any row was merged, so the total row should be written.
        Dim addFlg As Boolean = True
        Dim gokeiFlg As Boolean = False

        ' A single source row is merged on its own without searching the order rows for a key row.
        If bumonGokeiZandakaRow.Length = 1 Then
            ' Month 1 has no prior month, so only its own HasseiGaku and Zandaka are tested. Later
            ' months test the prior month's Zandaka and this month's HasseiGaku. For example,
            ' month 3 is skipped when Zandaka2 and HasseiGaku3 are both 0.
            If tsukisu = 1 Then
                If GetKingaku(tsukisu, "HasseiGaku", bumonGokeiZandakaRow(0)) = 0 AndAlso GetKingaku(tsukisu, "Zandaka", bumonGokeiZandakaRow(0)) = 0 Then
                    addFlg = False
                End If
            Else
                '繰越、発生額が0円なら常に残高は0円のため、データとして詰める必要がない
                If GetKingaku(tsukisu - 1, "Zandaka", bumonGokeiZandakaRow(0)) = 0 AndAlso GetKingaku(tsukisu, "HasseiGaku", bumonGokeiZandakaRow(0)) = 0 AndAlso GetKingaku(tsukisu, "HasseiGaku", bumonGokeiZandakaRow(0)) = 0 Then
                    addFlg = False
                End If
            End If
            ' The key columns are copied into the total row first. That row is only added to the
            ' table when addFlg holds.
            Dim newBumonGokeiZandakaRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow = resultData.C_ZaiBumonGokeiZandaka.NewC_ZaiBumonGokeiZandakaRow

            newBumonGokeiZandakaRow.NBumonNaibuID = bumonGokeiZandakaRow(0).NBumonNaibuID
            newBumonGokeiZandakaRow.NBumonCode = bumonGokeiZandakaRow(0).NBumonCode
            newBumonGokeiZandakaRow.NKamokuKbn = bumonGokeiZandakaRow(0).NKamokuKbn
            newBumonGokeiZandakaRow.NGokeiNaibuID = bumonGokeiZandakaRow(0).NGokeiNaibuID
            newBumonGokeiZandakaRow.NGokeiCode = bumonGokeiZandakaRow(0).NGokeiCode
            newBumonGokeiZandakaRow.NGokeiCodeChar = bumonGokeiZandakaRow(0).NGokeiCodeChar
            newBumonGokeiZandakaRow.NGokeiHyojiName = bumonGokeiZandakaRow(0).NGokeiHyojiName
            newBumonGokeiZandakaRow.NHyoKbn = bumonGokeiZandakaRow(0).NHyoKbn
            newBumonGokeiZandakaRow.NLevelKbn = bumonGokeiZandakaRow(0).NLevelKbn
            newBumonGokeiZandakaRow.NSeifuKbn = bumonGokeiZandakaRow(0).NSeifuKbn
            newBumonGokeiZandakaRow.NShukeisakiNaibuID = bumonGokeiZandakaRow(0).NShukeisakiNaibuID

            Dim resultBumonGokeiZandakaRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow
            If addFlg Then
                resultBumonGokeiZandakaRow = resultData.C_ZaiBumonGokeiZandaka.NewC_ZaiBumonGokeiZandakaRow
                ' The source values are copied into a detached new row, which
                ' JoinBumonGokeiZandakaData then combines into the total row with the order rows.
                ' Its returned row replaces the total row before it is added.
                resultBumonGokeiZandakaRow = CreateBumonGokeiZandakaData(resultBumonGokeiZandakaRow, bumonGokeiZandakaRow(0))
                newBumonGokeiZandakaRow = JoinBumonGokeiZandakaData(newBumonGokeiZandakaRow, resultBumonGokeiZandakaRow, chohyoOrderExRow)
                resultData.C_ZaiBumonGokeiZandaka.AddC_ZaiBumonGokeiZandakaRow(newBumonGokeiZandakaRow)
                gokeiFlg = True
            End If

        ElseIf 1 < bumonGokeiZandakaRow.Length Then

            '合計行の行を生成
            Dim newBumonGokeiZandakaRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow = resultData.C_ZaiBumonGokeiZandaka.NewC_ZaiBumonGokeiZandakaRow

            '一番目の項目の科目コードより、DataTableから取得
            Dim cord As String = String.Empty
            ' Picks the order row with the smallest KamokuCodeChar by string comparison; the empty
            ' start value makes the first row always taken. With no order rows, rowIndex stays 0
            ' and the next loop's chohyoOrderExRow(0) throws.
            Dim rowIndex As Integer
            For index As Integer = 0 To chohyoOrderExRow.Length - 1
                If String.Empty.Equals(cord) OrElse chohyoOrderExRow(index).KamokuCodeChar < cord Then
                    cord = chohyoOrderExRow(index).KamokuCodeChar
                    rowIndex = index
                End If
            Next

            '一番目の項目の科目コードから取得を行う
            For index As Integer = 0 To bumonGokeiZandakaRow.Length - 1
                ' The total row takes its key columns from the source row whose GokeiNaibuID
                ' matches that order row. If none match they stay unset, and if several match the
                ' last one wins.
                If bumonGokeiZandakaRow(index).GokeiNaibuID = chohyoOrderExRow(rowIndex).InyoKamokuNaibuID Then
                    newBumonGokeiZandakaRow.NBumonNaibuID = bumonGokeiZandakaRow(index).NBumonNaibuID
                    newBumonGokeiZandakaRow.NBumonCode = bumonGokeiZandakaRow(index).NBumonCode
                    newBumonGokeiZandakaRow.NKamokuKbn = bumonGokeiZandakaRow(index).NKamokuKbn
                    newBumonGokeiZandakaRow.NGokeiNaibuID = bumonGokeiZandakaRow(index).NGokeiNaibuID
                    newBumonGokeiZandakaRow.NGokeiCode = bumonGokeiZandakaRow(index).NGokeiCode
                    newBumonGokeiZandakaRow.NGokeiCodeChar = bumonGokeiZandakaRow(index).NGokeiCodeChar
                    newBumonGokeiZandakaRow.NGokeiHyojiName = bumonGokeiZandakaRow(index).NGokeiHyojiName
                    newBumonGokeiZandakaRow.NHyoKbn = bumonGokeiZandakaRow(index).NHyoKbn
                    newBumonGokeiZandakaRow.NLevelKbn = bumonGokeiZandakaRow(index).NLevelKbn
                    newBumonGokeiZandakaRow.NSeifuKbn = bumonGokeiZandakaRow(index).NSeifuKbn
                    newBumonGokeiZandakaRow.NShukeisakiNaibuID = bumonGokeiZandakaRow(index).NShukeisakiNaibuID
                End If

                '一旦追加フラグは立てておく
                addFlg = True
                '繰越、発生額、残高の全てが0円ならデータ不要
                If tsukisu = 1 Then
                    ' Month 1 tests HasseiGaku1 and Zandaka1. Later months need prior Zandaka,
                    ' this month's HasseiGaku and this month's Zandaka all 0. Example: month 4
                    ' with Zandaka3 = 0, HasseiGaku4 = 0 and Zandaka4 = 0 is skipped.
                    If GetKingaku(tsukisu, "HasseiGaku", bumonGokeiZandakaRow(index)) = 0 AndAlso GetKingaku(tsukisu, "Zandaka", bumonGokeiZandakaRow(index)) = 0 Then
                        addFlg = False
                    End If
                Else
                    '繰越、発生額が0円なら常に残高は0円のため、データとして詰める必要がない
                    If GetKingaku(tsukisu - 1, "Zandaka", bumonGokeiZandakaRow(index)) = 0 AndAlso GetKingaku(tsukisu, "HasseiGaku", bumonGokeiZandakaRow(index)) = 0 AndAlso GetKingaku(tsukisu, "Zandaka", bumonGokeiZandakaRow(index)) = 0 Then
                        addFlg = False
                    End If
                End If

                '有効なデータの場合（False:空行・無効行)
                If addFlg Then
                    Dim resultBumonGokeiZandakaRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow
                    resultBumonGokeiZandakaRow = resultData.C_ZaiBumonGokeiZandaka.NewC_ZaiBumonGokeiZandakaRow

                    ' Each valid source row is copied into a detached row and folded into the same
                    ' total row, so the total builds up across the loop.
                    resultBumonGokeiZandakaRow = CreateBumonGokeiZandakaData(resultBumonGokeiZandakaRow, bumonGokeiZandakaRow(index))
                    newBumonGokeiZandakaRow = JoinBumonGokeiZandakaData(newBumonGokeiZandakaRow, resultBumonGokeiZandakaRow, chohyoOrderExRow)

                    Dim newChohyoOrderExRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
                    ' The order row at the same index is copied into chohyoOrderExDataZ. This
                    ' requires chohyoOrderExRow to line up by position with bumonGokeiZandakaRow
                    ' and be at least as long, or indexing throws.
                    newChohyoOrderExRow = chohyoOrderExDataZ.V_ZaiChohyoOrderEx.NewV_ZaiChohyoOrderExRow
                    newChohyoOrderExRow.ItemArray = chohyoOrderExRow(index).ItemArray
                    chohyoOrderExDataZ.V_ZaiChohyoOrderEx.AddV_ZaiChohyoOrderExRow(newChohyoOrderExRow)

                    gokeiFlg = True
                End If
            Next
            '合計行の行の書き込み
            If gokeiFlg Then
                ' Added once, only if at least one source row passed the zero check. Otherwise the
                ' result stays empty.
                resultData.C_ZaiBumonGokeiZandaka.AddC_ZaiBumonGokeiZandakaRow(newBumonGokeiZandakaRow)
            End If
        End If

        '作成データに対してのソート
        Dim sortRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow() = CType(resultData.C_ZaiBumonGokeiZandaka.Select("", "GokeiCodeChar ASC"), CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow())


        ' An empty filter with a sort makes Select return every row of resultData ordered by
        ' GokeiCodeChar, which here is zero or one row.
        Return sortRow
    End Function

#End Region

#Region "部門別合計残高データに新規行の作成を行う"

    ''' <summary>
    ''' 部門別合計残高データに新規行を作成する
    ''' </summary>
    ''' <param name="targetRow">対象行</param>
    ''' <param name="sourceRow">作成データ</param>
    ''' <returns>部門別合計残高データ</returns>
    ''' <remarks>
    ''' 作成情報：2009/12
    ''' </remarks>
    Private Function CreateBumonGokeiZandakaData(ByVal targetRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow, _
                                        ByVal sourceRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow) As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow

        '初期行への設定
        targetRow.ItemArray = sourceRow.ItemArray

        ' The same targetRow instance comes back holding all of sourceRow's values. Callers pass a
        ' row from NewC_ZaiBumonGokeiZandakaRow, so it is not attached to any table and needs the
        ' same column layout as sourceRow.
        Return targetRow

    End Function

#End Region

End Class
