' Builds the CSV body of a ledger printout by turning each account row of a CZaiMotochoResultData
' into one DataRow of a caller-supplied output table, which is then returned. SetCSVMeisaiInfo
' picks each cell's value by the row's Syubetsu and by shoriKbn, and writes them in a fixed order.
' Each value goes through SetCSVColumnValue, which shares a running column index with the caller
' by reference. Tax-rate, input-type, taxation-type and Seikyu lists are looked up from member
' data, falling back to names carried on the result row.
Imports System.Collections.ObjectModel
Imports Jalnorex.Ixvorio.Framework.Library.CSV
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Zai.Gt.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway

Partial Public Class frmZaiGtMotochoOutput
    Inherits frmZaiFwPrintShijiBase

#Region " メンバー定数・変数定義"


#End Region

#Region " メソッド定義"

    ''' <summary>
    ''' CSV明細情報設定処理
    ''' </summary>
    ''' <history>
    ''' <para>
    ''' <dl>
    ''' <dt>2022/09/16</dt>
    ''' <dd>新規作成</dd>
    ''' </dl>
    ''' </para>
    ''' </history>
    Private Function SetCSVMeisaiInfo(motochoResultData As CZaiMotochoResultData, fileOutputTable As DataTable, shoriKbn As Integer) As DataTable
        ' Created once and reused for every row; its GetSeikyuKbn is queried per row because the
        ' list depends on that row's date.
        Dim sbInfo As New ZaiFwSeikyuKbnLogicGW
        Dim dtUtil As New DateUtil
        ' The rate list is fetched once before the loop, and each row matches its rate code
        ' against it.
        Dim ZeiritsuArray As ZaiFwZeiritsuListData() = New ZaiFwShohizeiKbnLogicGW().GetZeiritsuList(Me.UserContext, m_ZeiritsuData, m_BasicInfoData.M_ZaiBasicInfo(0).UseBeforeTermNewTax, ZaiFwUIUtil.GetZeiritsuValidDate(Me.UserContext, ZaiFwConst.KiKbn.SikinKeijou))

        ' Rows whose Syubetsu is above 29 are skipped, so the table holds only rows the code marks
        ' as account rows.
        For Each row As CZaiMotochoResultData.C_ZaiMotochoResultRow In motochoResultData.C_ZaiMotochoResult.Rows
            If row.Syubetsu <= 29 Then '科目行の場合
                Dim addRow As DataRow = fileOutputTable.NewRow()
                ' Each cell advances this index by one, so every branch must write the same number
                ' of cells, 30 in all; the table needs at least that many columns.
                Dim colNum = 0
                SetCSVColumnValue(row.JiKamokuCodeChar.Trim, colNum, addRow)
                SetCSVColumnValue(row.JiHyojiName, colNum, addRow)
                ' The sub-account columns are filled only when shoriKbn is 2, and otherwise left
                ' blank so later columns keep their positions.
                If shoriKbn = 2 Then
                    SetCSVColumnValue(row.JiHojoCode, colNum, addRow)
                    SetCSVColumnValue(row.JiHojoHyojiName, colNum, addRow)
                Else
                    SetCSVColumnValue("", colNum, addRow)
                    SetCSVColumnValue("", colNum, addRow)
                End If
                ' The department columns follow the same rule when shoriKbn is 3.
                If shoriKbn = 3 Then
                    SetCSVColumnValue(row.JiBumonCode, colNum, addRow)
                    SetCSVColumnValue(row.JiBumonName, colNum, addRow)
                Else
                    SetCSVColumnValue("", colNum, addRow)
                    SetCSVColumnValue("", colNum, addRow)
                End If
                If row.Syubetsu = 10 Then
                    Dim eraDate As JapaneseEra = dtUtil.ToJapaneseEra(row.DenpyoDate)
                    ' A first era year prints as 元. Other parts are padded to width two, so year
                    ' 5, month 4, day 1 gives the era followed by " 5年 4月 1日".
                    SetCSVColumnValue(String.Format("{0}{1}年{2,2}月{3,2}日", eraDate.Era, If(eraDate.Year = 1, "元", String.Format("{0,2}", eraDate.Year)), eraDate.Month, eraDate.Day), colNum, addRow)
                Else
                    SetCSVColumnValue("", colNum, addRow)
                End If
                ' The "yyy" specifier prints a four-digit year in full, so 2023 gives
                ' "2023/04/01".
                SetCSVColumnValue(If(row.Syubetsu = 10, row.DenpyoDate.ToString("yyy/MM/dd"), ""), colNum, addRow)
                ' A KessanKbn of "0" leaves the cell blank, "1" gives 月次決算, and any other value
                ' gives 本決算.
                If row.Syubetsu = 10 AndAlso row.KessanKbn <> "0" Then
                    SetCSVColumnValue(If(row.KessanKbn = "1", "月次決算", "本決算"), colNum, addRow)
                Else
                    SetCSVColumnValue("", colNum, addRow)
                End If
                SetCSVColumnValue(If(row.Syubetsu = 10, row.SerialNumber.ToString, ""), colNum, addRow)
                SetCSVColumnValue(If(row.Syubetsu = 10, row.DenpyoNumber.ToString, ""), colNum, addRow)
                SetCSVColumnValue(row.AiteKamokuCodeChar.Trim, colNum, addRow)
                SetCSVColumnValue(row.AiteHyojiName.TrimEnd, colNum, addRow)
                SetCSVColumnValue(row.AiteHojoCode, colNum, addRow)
                SetCSVColumnValue(row.AiteHojoHyojiName, colNum, addRow)
                SetCSVColumnValue(row.AiteBumonCode.Trim, colNum, addRow)
                SetCSVColumnValue(row.AiteBumonName, colNum, addRow)
                Select Case row.Syubetsu
                    Case 1, 20
                        ' For Syubetsu 1 and 20, full-width spaces become half-width before
                        ' trimming, so padding of either width is removed.
                        SetCSVColumnValue(row.Tekiyo.Replace("　", " ").Trim, colNum, addRow)
                    Case Else
                        SetCSVColumnValue(row.Tekiyo, colNum, addRow)
                End Select
                ' These nine tax cells are filled only for Syubetsu 10 rows that are not IsMenzei;
                ' the Else branch writes nine blanks to keep the column count.
                If row.Syubetsu = 10 AndAlso Not row.IsMenzei Then
                    SetCSVColumnValue(row.JiInvoceAddName, colNum, addRow)
                    SetCSVColumnValue(row.JiInputKbn, colNum, addRow)
                    ' Uses the master input-type name when a match exists, and otherwise the name
                    ' already on the row.
                    Dim InputKbnNameRow As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow = m_InputKbnNameData.M_ZaiKbnNameInfo.FindByJimushoIDKbnNameIDKbnNameItemID(UserContext.JimushoID, 1, row.JiInputKbn)
                    If InputKbnNameRow Is Nothing Then
                        SetCSVColumnValue(row.JiInputKbnName, colNum, addRow)
                    Else
                        SetCSVColumnValue(InputKbnNameRow.KbnNameItemName3, colNum, addRow)
                    End If
                    SetCSVColumnValue(row.JiZeiritsuKbn, colNum, addRow)
                    Dim ZeiritsuRow As ZaiFwZeiritsuListData = ZeiritsuArray.FirstOrDefault(Function(x) x.ZeiritsuKbn = row.JiZeiritsuKbn)
                    ' When no rate matches, a new empty ZaiFwZeiritsuListData is used so the
                    ' IsReducedTax read below never touches Nothing.
                    Dim ZeiritsuListRow As ZaiFwZeiritsuListData = If(ZeiritsuRow Is Nothing = False, ZeiritsuRow, New ZaiFwZeiritsuListData)
                    ' Prefixes 軽 for reduced rates and keeps one decimal, so a reduced rate of 8
                    ' gives "軽8.0%" and 10 gives "10.0%".
                    SetCSVColumnValue(String.Format("{0}{1:#0.0}%", If(ZeiritsuListRow.IsReducedTax, "軽", ""), row.JiZeiritsu), colNum, addRow)
                    SetCSVColumnValue(row.JiKazeiKbn.ToString, colNum, addRow)
                    Dim KazeiKbnRow As ZaiKazeiKbnData.M_ZaiKazeiKbnRow = m_KazeiKbnData.M_ZaiKazeiKbn.FindByJimushoIDNaibuIDKazeiKbn(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, row.JiKazeiKbn)
                    If KazeiKbnRow Is Nothing Then
                        SetCSVColumnValue(row.JiKazeiKbnName, colNum, addRow)
                    Else
                        SetCSVColumnValue(KazeiKbnRow.HyojiName1, colNum, addRow)
                    End If
                    ' This cell writes JiSeikyuKbnCode, while the name lookup below matches on
                    ' JiSeikyuKbn.
                    SetCSVColumnValue(row.JiSeikyuKbnCode.ToString, colNum, addRow)

                    Dim SbList As ReadOnlyCollection(Of ZaiFwSeikyuKbnData) = sbInfo.GetSeikyuKbn(UserContext, row.DenpyoDate, m_BasicInfoData.M_ZaiBasicInfo(0).UseKeikasochiOutSide, m_BasicInfoData.M_ZaiBasicInfo(0).UseKeikasochiKimatsu)
                    Dim SbRow As ZaiFwSeikyuKbnData = SbList.FirstOrDefault(Function(x) x.SeikyuKbn = row.JiSeikyuKbn)
                    If SbRow Is Nothing Then
                        SetCSVColumnValue(row.JiSeikyuKbnName, colNum, addRow)
                    Else
                        SetCSVColumnValue(SbRow.HyojiName, colNum, addRow)
                    End If
                Else
                    SetCSVColumnValue("", colNum, addRow)
                    SetCSVColumnValue("", colNum, addRow)
                    SetCSVColumnValue("", colNum, addRow)
                    SetCSVColumnValue("", colNum, addRow)
                    SetCSVColumnValue("", colNum, addRow)
                    SetCSVColumnValue("", colNum, addRow)
                    SetCSVColumnValue("", colNum, addRow)
                    SetCSVColumnValue("", colNum, addRow)
                    SetCSVColumnValue("", colNum, addRow)
                End If
                ' Null amounts become blank cells rather than zero, so debit, credit and balance
                ' can each be empty on their own.
                SetCSVColumnValue(If(row.IsMotoKariKingakuNull = False, row.MotoKariKingaku.ToString, ""), colNum, addRow)
                SetCSVColumnValue(If(row.IsMotoKashiKingakuNull = False, row.MotoKashiKingaku.ToString, ""), colNum, addRow)
                SetCSVColumnValue(If(row.IsZandakaNull = False, row.Zandaka.ToString, ""), colNum, addRow)
                fileOutputTable.Rows.Add(addRow)
            End If
        Next
        ' The same table passed in is returned with the new rows appended.
        Return fileOutputTable
    End Function

    ''' <summary>
    ''' Writes one cell and advances the caller's column index, which is why columnNo is ByRef.
    ''' </summary>
    Private Sub SetCSVColumnValue(value As String, ByRef columnNo As Integer, ByVal addRow As DataRow)
        addRow(columnNo) = value
        columnNo = columnNo + 1
    End Sub
#End Region

End Class
