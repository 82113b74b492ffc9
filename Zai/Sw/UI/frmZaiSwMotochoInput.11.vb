' Merges journal detail rows entered from another screen into the shared ledger result table
' C_ZaiMotochoResult, prepares and opens the consecutive-search dialog in ledger order, and drives
' the collapsible filter panel and list-to-input selection sync of the ledger input form. When
' merging, the current ledger row is first moved to the edge of its entry group. The candidate
' detail rows are then ordered so that each insertion lands next to the current row and the final
' order reads ascending. ShiwakeInterfaceData supplies the candidates and receives the data handed
' to the search dialog.
Option Explicit On

Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Gt.Data

Partial Public Class frmZaiSwMotochoInput
    Inherits frmZaiSwZaimu2InputBase

#Region "定数"
#End Region

#Region "コントロール"
#End Region

#Region "他画面から仕訳入力を呼出す"
    ''' <summary>
    ''' Adds every detail row touching shokuchiFukugoNaibuID that is not yet in the ledger, placing
    ''' it before or after the current ledger row according to denpyoNumberMode (-1, 0, 1 or 9).
    ''' motoCurrentIndex is returned so the caller can keep its position.
    ''' </summary>
    Private Sub ShowOutSideShiwakeMeisai(ByVal denpyoNumberMode As Integer, ByVal shokuchiFukugoNaibuID As Integer, _
                                         ByRef isUpdate As Boolean, ByRef motoCurrentIndex As Integer, _
                                         ByVal currentRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow, ByVal currentMotoRow As CZaiMotochoResultData.C_ZaiMotochoResultRow, _
                                         ByVal kamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow)

        ' For any mode other than 0 and 9, the loop steps by the mode value, toward the first row
        ' for -1 and otherwise toward the last. currentMotoRow ends on the outermost detail row of
        ' the same entry.
        If denpyoNumberMode <> 0 AndAlso denpyoNumberMode <> 9 Then
            Dim currentIndex As Integer = _
                CZaiMotochoResultData.C_ZaiMotochoResult.Rows.IndexOf(currentMotoRow)
            For index As Integer = currentIndex + denpyoNumberMode To _
                If(denpyoNumberMode = -1, 0, CZaiMotochoResultData.C_ZaiMotochoResult.Rows.Count - 1) Step denpyoNumberMode
                Dim nextRow As CZaiMotochoResultData.C_ZaiMotochoResultRow = _
                    CZaiMotochoResultData.C_ZaiMotochoResult.Item(index)
                ' The walk stops at the first row that differs in type, date, entry number or
                ' month count, so only one contiguous entry group is crossed.
                If nextRow.Syubetsu <> ShubetsuMeisai Then Exit For
                If nextRow.DenpyoDate <> currentMotoRow.DenpyoDate Then Exit For
                If nextRow.DenpyoNumber <> currentMotoRow.DenpyoNumber OrElse _
                   nextRow.Tsukisuu <> currentMotoRow.Tsukisuu Then Exit For
                currentMotoRow = nextRow
            Next index
        End If

        ' If currentMotoRow is not in the table this is -1, and the clamp at the insert turns the
        ' resulting negative position into 0.
        motoCurrentIndex = _
            CZaiMotochoResultData.C_ZaiMotochoResult.Rows.IndexOf(currentMotoRow)

        ' Rows where the account is on either the debit or the credit side qualify.
        Dim candidateTannitsuList As IEnumerable(Of CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow) = _
            From rowTan As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow In ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo _
                                      Where rowTan.KariKamokuNaibuID = shokuchiFukugoNaibuID _
                                         Or rowTan.KashiKamokuNaibuID = shokuchiFukugoNaibuID

        ' Pos 0 rows are inserted at the current index, which then advances, so they must arrive
        ' in ascending order.
        If denpyoNumberMode = -1 Then
            candidateTannitsuList = candidateTannitsuList.OrderBy(Function(row) row.DenpyoNumber) _
                    .ThenBy(Function(row) row.InputSortNumber)
        ElseIf denpyoNumberMode = 0 Then
            ' Rows up to the current sort number go before the current row in ascending order.
            ' Later rows go after it and are taken descending, because each new entry is inserted
            ' directly after the current row and pushes earlier ones down. For example, 30 then 20
            ' ends as current, 20, 30.
            candidateTannitsuList = candidateTannitsuList _
                .Where(Function(row) row.InputSortNumber <= currentRow.InputSortNumber) _
                .OrderBy(Function(row) row.InputSortNumber) _
                .Concat(candidateTannitsuList _
                  .Where(Function(row) row.InputSortNumber > currentRow.InputSortNumber) _
                  .OrderByDescending(Function(row) row.InputSortNumber))
        ElseIf denpyoNumberMode = 1 Then
            ' All rows go after the current row, so descending order yields ascending display. For
            ' example, entries 5 then 3 end as current, 3, 5.
            candidateTannitsuList = candidateTannitsuList.OrderByDescending(Function(row) row.DenpyoNumber) _
                   .ThenByDescending(Function(row) row.InputSortNumber)
        ElseIf denpyoNumberMode = 9 Then
            ' The split uses the pair (DenpyoNumber, InputSortNumber). Pairs below the current
            ' row's pair go before it ascending, and the rest go after it descending.
            candidateTannitsuList = candidateTannitsuList _
                .Where(Function(row) row.DenpyoNumber < currentRow.DenpyoNumber OrElse _
                    (row.DenpyoNumber = currentRow.DenpyoNumber AndAlso row.InputSortNumber < currentRow.InputSortNumber)) _
                .OrderBy(Function(row) row.DenpyoNumber) _
                .ThenBy(Function(row) row.InputSortNumber) _
                .Concat(candidateTannitsuList _
                .Where(Function(row) row.DenpyoNumber > currentRow.DenpyoNumber OrElse _
                    (row.DenpyoNumber = currentRow.DenpyoNumber AndAlso row.InputSortNumber >= currentRow.InputSortNumber)) _
                .OrderByDescending(Function(row) row.DenpyoNumber) _
                .ThenByDescending(Function(row) row.InputSortNumber))
        End If

        Dim DateUtil As New Framework.Library.DateUtil

        For Each rowTan As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow In candidateTannitsuList
            ' Matching on SerialNumber skips entries already shown, so repeated calls add no
            ' duplicates.
            If CZaiMotochoResultData.C_ZaiMotochoResult.FirstOrDefault(Function(rowMotoFind) rowMotoFind.SerialNumber = rowTan.SerialNumber) Is Nothing Then
                Dim CZaiMotochoResultDataNew = New CZaiMotochoResultData
                Dim CZaiTannitsuInfoDataNew = New CZaiTannitsuInfoData

                ' A seed row in a fresh dataset carries the entry's keys and the ledger's own
                ' account. ConvertTannitsuToMotocho receives it together with a one-row copy of
                ' the detail row.
                Dim rowMoto As CZaiMotochoResultData.C_ZaiMotochoResultRow = _
                    CZaiMotochoResultDataNew.C_ZaiMotochoResult.NewC_ZaiMotochoResultRow

                rowMoto.JimushoID = rowTan.JimushoID
                rowMoto.NaibuID = rowTan.NaibuID
                rowMoto.SerialNumber = rowTan.SerialNumber
                rowMoto.KessanKbn = rowTan.KessanKbn
                rowMoto.NaibuTorihikiKbn = rowTan.NaibuTorihikiKbn
                rowMoto.DenpyoDate = rowTan.DenpyoDate
                rowMoto.InputSortNumber = rowTan.InputSortNumber
                rowMoto.Syubetsu = ShubetsuMeisai
                rowMoto.Tsukisuu = rowTan.Tsukisu
                rowMoto.MotoYY = DateUtil.ToJapaneseEra(rowTan.DenpyoDate).Year
                ' Month and day are each padded with a leading space to two characters. For
                ' example, March 5 gives " 3. 5" and December 25 gives "12.25".
                rowMoto.MotoMMDD = Framework.Library.Strings.Right(Space(1) & Month(rowTan.DenpyoDate).ToString(), 2) & "." _
                    & Framework.Library.Strings.Right(Space(1) & DateAndTime.Day(rowTan.DenpyoDate).ToString(), 2)
                rowMoto.JiKamokuNaibuID = kamokuRow.KamokuNaibuID
                rowMoto.JiKamokuCodeChar = kamokuRow.KamokuCodeChar
                rowMoto.JiKariKashiFlg = "0"

                CZaiMotochoResultDataNew.C_ZaiMotochoResult.AddC_ZaiMotochoResultRow(rowMoto)
                CZaiTannitsuInfoDataNew.C_ZaiTannitsuInfo.ImportRow(rowTan)

                CZaiMotochoResultDataNew = ConvertTannitsuToMotocho(CZaiTannitsuInfoDataNew, CZaiMotochoResultDataNew)

                ' afterCount restarts for each entry, so each entry's after-rows begin right after
                ' the current row.
                Dim afterCount As Integer = 0
                For Each rowNewCZaiMotochoResultDataNew As CZaiMotochoResultData.C_ZaiMotochoResultRow In CZaiMotochoResultDataNew.C_ZaiMotochoResult.Rows
                    Dim rowNewMoto As CZaiMotochoResultData.C_ZaiMotochoResultRow = _
                        CZaiMotochoResultData.C_ZaiMotochoResult.NewC_ZaiMotochoResultRow
                    ' Values are copied through ItemArray because a DataRow belongs to one table
                    ' and cannot be added to another directly.
                    rowNewMoto.ItemArray = rowNewCZaiMotochoResultDataNew.ItemArray
                    Dim Pos As Integer
                    ' Pos is 0 to insert before the current row and 1 to insert after it. The
                    ' comparison repeats the split used to order the candidates.
                    If denpyoNumberMode = -1 Then
                        Pos = 0
                    ElseIf denpyoNumberMode = 0 Then
                        If rowNewMoto.InputSortNumber < currentMotoRow.InputSortNumber Then
                            Pos = 0
                        Else
                            Pos = 1
                        End If
                    ElseIf denpyoNumberMode = 1 Then
                        Pos = 1
                    ElseIf denpyoNumberMode = 9 Then
                        If rowNewMoto.DenpyoNumber < currentMotoRow.DenpyoNumber OrElse _
                           (rowNewMoto.DenpyoNumber = currentMotoRow.DenpyoNumber AndAlso _
                            rowNewMoto.InputSortNumber < currentMotoRow.InputSortNumber) Then
                            Pos = 0
                        Else
                            Pos = 1
                        End If
                    End If
                    CZaiMotochoResultData.C_ZaiMotochoResult.Rows.InsertAt _
                         (rowNewMoto, If(motoCurrentIndex + Pos + afterCount < 0, 0, motoCurrentIndex + Pos + afterCount))
                    ' After an insert before the current row, the current row has moved down
                    ' one place. Keeping the index on it makes the next Pos 0 row land after
                    ' this one, which keeps the order ascending.
                    ' Rows of one entry placed after the current row follow each other in order.
                    If Pos = 0 Then motoCurrentIndex += 1 Else afterCount += 1
                Next rowNewCZaiMotochoResultDataNew

                ' The flag is only ever set here, so the caller's initial value stands when
                ' nothing is added.
                isUpdate = True
            End If
        Next rowTan
    End Sub
#End Region

#Region "連続検索指示画面を開く"
    ''' <summary>
    ''' 連続検索指示画面を開く
    ''' </summary>
    ''' <remarks></remarks>
    Friend Overrides Sub CallRenzokuSearchShiji()

        ' Without the VerR07 option licence the dialog is not opened.
        If Not IsOptionLicence("VerR07") Then
            Exit Sub
        End If

        ' When serial numbers repeat, the first detail row seen wins.
        Dim tannitsuInfoList As New Dictionary(Of Integer, CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow)
        For Each rowTan As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow In TannitsuShiwakeData.C_ZaiTannitsuInfo.Rows
            If Not tannitsuInfoList.ContainsKey(rowTan.SerialNumber) Then
                tannitsuInfoList.Add(rowTan.SerialNumber, rowTan)
            End If
        Next rowTan

        Dim NikkichoMotochoTanitsuData As New CZaiTannitsuInfoData
        Dim motoDic As New Dictionary(Of Integer, Integer)

        Dim index As Integer = 0
        Dim rowTanFind As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow
        ' Each distinct serial number gets the next index in ledger display order. For example,
        ' serials 7, 7, 4 give {7:0, 4:1}. Serials with no detail row still consume an index, so a
        ' value here can differ from that row's position in NikkichoMotochoTanitsuData.
        For Each rowMoto As CZaiMotochoResultData.C_ZaiMotochoResultRow In CZaiMotochoResultData.C_ZaiMotochoResult.Rows
            If Not motoDic.ContainsKey(rowMoto.SerialNumber) Then
                motoDic.Add(rowMoto.SerialNumber, index)
                index += 1
                If tannitsuInfoList.TryGetValue(rowMoto.SerialNumber, rowTanFind) Then
                    NikkichoMotochoTanitsuData.C_ZaiTannitsuInfo.ImportRow(rowTanFind)
                End If
            End If
        Next rowMoto

        ' The detail rows are stored in ledger order before the dialog is shown, so the dialog
        ' sees them alongside motoDic.
        ShiwakeInterfaceData.NikkichoMotochoTanitsuData = NikkichoMotochoTanitsuData

        ShowRenzokuSearchShiji(-1, -1, motoDic)

    End Sub
#End Region

#Region "開閉イベント"
    ''' <summary>
    ''' 開閉イベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub FilterPanelControl()
        Dim defaultForeColor As Color
        Try
            ' Redraw is suspended during the resize and rebind and restored in Finally, so an
            ' exception does not leave the sheet frozen.
            SetSheetRedraw(False)

            ' A user area that ends exactly at the button's bottom means the panel is collapsed,
            ' so this branch expands it to the filter panel's bottom.
            If pnlBaseUserArea.Height = (btnFilter.Top + btnFilter.Height) Then
                pnlBaseUserArea.Height = pnlFilter.Location.Y + pnlFilter.Height
                btnFilter.Text = "▲絞込指示"
                btnFilter.Appearance.ForeColor = defaultForeColor
            Else
                pnlBaseUserArea.Height = btnFilter.Top + btnFilter.Height
                btnFilter.Text = "▽絞込指示"
                ' While collapsed, red text signals that a row filter is still active but hidden.
                If ShiwakeDataView.RowFilter <> String.Empty Then
                    btnFilter.Appearance.ForeColor = Color.Red
                Else
                    btnFilter.Appearance.ForeColor = defaultForeColor
                End If
            End If
            ' Layout is recalculated and the entries are rebound after the height change.
            PanelSizeSetting()
            ReBindShiwakeDenpyo(True)
        Finally
            SetSheetRedraw(True)
        End Try

    End Sub
#End Region

#Region "仕訳のフィルタ制御"
    ''' <summary>
    ''' 仕訳のフィルタの使用制御
    ''' </summary>
    ''' <param name="isEnabled">制御(ture:使用可, false:使用不)</param>
    ''' <remarks></remarks>
    Protected Overrides Sub SetShiwakeFilterEnabled(ByVal isEnabled As Boolean)
        ' The panel and its toggle button are switched together, so a disabled filter cannot be
        ' reopened.
        Me.pnlFilter.Enabled = isEnabled
        Me.btnFilter.Enabled = isEnabled
    End Sub
#End Region

#Region "検索キーの表示順取得"
    ''' <summary>
    ''' 検索キーの表示順取得
    ''' </summary>
    ''' <returns>検索キーの表示順</returns>
    ''' <remarks></remarks>
    Protected Overrides Function GetShiwakeSortKey() As String
        ' This form supplies an empty sort key.
        Return String.Empty
    End Function

#End Region

#Region "一覧と入力領域のチェック処理"
    ''' <summary>
    ''' 一覧と入力領域のチェック処理（Overrideされた一覧の検索キーの表示順を使用）
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub CheckShiwakeListAndInputArea()
        'シートのアクティブ行と現在の仕訳インデックスが異なる場合は、仕訳を移動する
        If (0 <= dgdMotochoList.ActivePosition.MRow AndAlso dgdMotochoList.KeepHighlighted) Then
            ' Reached only when the list has an active row (MRow not negative) and keeps its
            ' highlight. A move is triggered only when the index from the list differs from the
            ' current one.
            Dim newRowIndex As Integer = GetShiwakeDenpyoIndex(0)
            If CurrentDenpyoIndex <> newRowIndex Then
                MoveShiwakeDenpyoRow(MoveDenpyo.Click, True)
            End If
        End If
    End Sub
#End Region
End Class
