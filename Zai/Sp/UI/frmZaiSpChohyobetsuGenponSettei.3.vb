' Handles editing on the six per-tab subject sheets, the delete and delete-all buttons, and the
' option button that renumbers rows. When a code cell is left, the entered code is checked against
' the subject master and against the other codes in the same row; the internal data is then
' updated, the row is re-sorted and recolored, and ChangeLstInyoKamoku refreshes the list for the
' row. CellNotify opens the detail dialog and writes the returned names back into the sheet and
' the cached order rows. The delete handlers drop rows whose KousinKbn is 1 and keep the others as
' updated rows, matching rows on DisplayGyoRenbanOff or DisplayGyoRenbanOn according to the
' optUnuseKamoku0Kbn and optUnuseKamoku1Kbn flags. optUnuseKamoku0_Click rebuilds the
' DisplayGyoRenbanOff numbering for every tab and redraws the sheets.
Option Strict Off
Option Explicit On

Imports System.Text
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Const
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Const
Imports Jalnorex.Ixvorio.Zai.Fw.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports GrapeCity.Win.ElTabelle

Partial Public Class frmZaiSpChohyobetsuGenponSettei
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

#Region " 内部メソッド "

    ''' <summary>
    ''' Checks run only when the active row is flagged Modified. A failed check sets e.Cancel so the
    ''' cursor stays in the bad cell. The codes sit in columns 4 through CellEnd.
    ''' </summary>
    Private Sub shtChohyoInyoKamoku_LeaveCell(ByVal sender As Object, ByVal e As LeaveCellEventArgs) Handles shtChohyoInyoKamoku5.LeaveCell, shtChohyoInyoKamoku4.LeaveCell, shtChohyoInyoKamoku3.LeaveCell, shtChohyoInyoKamoku2.LeaveCell, shtChohyoInyoKamoku1.LeaveCell, shtChohyoInyoKamoku0.LeaveCell
        Try
            Dim targetSheet As JalnorexSheetEx = CType(sender, JalnorexSheetEx)

            'レコードの更新がある場合
            If targetSheet.Rows(targetSheet.ActivePosition.Row).Modified = True Then

                ' The position is read from SelectSheet, not from the sender, and is kept in
                ' form-level fields rather than locals.
                columnPoint = SelectSheet().ActivePosition.Column
                rowPoint = SelectSheet().ActivePosition.Row
                ' The master lookup runs before the empty-cell test below, so a cleared cell skips
                ' every check but still reaches NaibuUpdate with the converted value.
                Dim kamokuCode As Integer = NullReplace.NInt(SelectSheet().Item(columnPoint, rowPoint).Value)
                Dim kanjoKamokuDataList = GetKanjoKamokuGenpon(kamokuCode)

                '行の科目コードが入力された場合
                If SelectSheet().Item(columnPoint, rowPoint).Value IsNot Nothing Then

                    '科目コードの存在なし
                    If kanjoKamokuDataList.Length.Equals(0) Then
                        ' The code is not in the subject master, so the edit is rejected.
                        UIUtil.ShowMessage(MyBase.UserContext, ZaiErrKamokuCode, "", "", "", "", "", "")
                        e.Cancel = True
                        Exit Sub

                        'OptBtn表示の場合
                    ElseIf optUnuseKamoku0Kbn = True AndAlso "0".Equals(kanjoKamokuDataList(0).ShiyoKbn) Then
                        ' With optUnuseKamoku0Kbn set, a code whose first master row has ShiyoKbn
                        ' "0" gets the same error as an unknown code.
                        UIUtil.ShowMessage(MyBase.UserContext, ZaiErrKamokuCode, "", "", "", "", "", "")
                        e.Cancel = True
                        Exit Sub
                    End If

                    '同一の勘定コード存在チェック
                    For i = 4 To CellEnd
                        ' The current column is skipped. For example, entering 101 in column 6
                        ' while column 4 already holds 101 raises the duplication error.
                        If Not i = columnPoint AndAlso kamokuCode.Equals(NullReplace.NInt(SelectSheet().Item(i, rowPoint).Value)) Then
                            UIUtil.ShowMessage(MyBase.UserContext, ZaiErrDuplicationKanjoCode, "", "", "", "", "", "")
                            e.Cancel = True
                            Exit Sub
                        End If
                    Next
                End If

                '行の更新アクセスをfalseにする
                targetSheet.Rows(targetSheet.ActivePosition.Row).Modified = False
                '内部処理
                NaibuUpdate(kamokuCode)
                '科目コードのソートを実行
                SortKamokuCode(rowPoint)
                ' Modified was cleared first, so leaving the cell again does not repeat the checks
                ' until the row is edited again.
                SetKamokuSheetColor()
            End If

            'データ抽出処理
            ChangeLstInyoKamoku(e.NewPosition.Row)
        Catch ex As Exception
            ' The exception is only reported. e.Cancel stays unset, so the move to the new cell
            ' still happens.
            UIUtil.ShowErrorMessage("設定科目シートで他のセルに移る前の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub shtChohyoInyoKamoku_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtChohyoInyoKamoku5.Enter, shtChohyoInyoKamoku4.Enter, shtChohyoInyoKamoku3.Enter, shtChohyoInyoKamoku2.Enter, shtChohyoInyoKamoku1.Enter, shtChohyoInyoKamoku0.Enter
        Try
            If TypeOf (sender) Is JalnorexSheetEx Then
                Dim targetSheet As JalnorexSheetEx = CType(sender, JalnorexSheetEx)
                ' The list is refreshed for the row the sheet already has active when it gains
                ' focus. The TypeOf test skips any sender that is not a sheet.
                ChangeLstInyoKamoku(targetSheet.ActivePosition.Row)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("設定科目シートにフォーカスが移動する時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub shtChohyoInyoKamoku_MouseWheel(ByVal sender As Object, ByVal e As MouseEventArgs) Handles shtChohyoInyoKamoku5.MouseWheel, shtChohyoInyoKamoku4.MouseWheel, shtChohyoInyoKamoku3.MouseWheel, shtChohyoInyoKamoku2.MouseWheel, shtChohyoInyoKamoku1.MouseWheel, shtChohyoInyoKamoku0.MouseWheel

        Try

            ' Each wheel event moves the top row by exactly one, whatever the size of e.Delta.
            Dim targetSheet As JalnorexSheetEx = CType(sender, JalnorexSheetEx)

            ' A negative Delta means the wheel turned down (toward later rows).
            If e.Delta < 0 Then
                'マウスホイールが下の場合

                '最終行は動作しない
                If targetSheet.TopLeft.Row = targetSheet.MaxRows - 1 Then Exit Sub

                ' Only the row of TopLeft changes; the leftmost visible column is kept.
                targetSheet.TopLeft = New Position(targetSheet.TopLeft.Column, targetSheet.TopLeft.Row + 1)

            Else

                'マウスホイールが上の場合

                '一行目は動作しない
                If targetSheet.TopLeft.Row = 0 Then Exit Sub

                ' This branch also takes Delta = 0, which scrolls up one row.
                targetSheet.TopLeft = New Position(targetSheet.TopLeft.Column, targetSheet.TopLeft.Row - 1)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("マウスホイールのスクロール処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    Private Sub shtChohyoInyoKamoku_CellNotify(ByVal sender As Object, ByVal e As CellNotifyEventArgs) Handles shtChohyoInyoKamoku5.CellNotify, shtChohyoInyoKamoku4.CellNotify, shtChohyoInyoKamoku3.CellNotify, shtChohyoInyoKamoku2.CellNotify, shtChohyoInyoKamoku1.CellNotify, shtChohyoInyoKamoku0.CellNotify

        '詳細設定シートが表示されている場合は、何もしない
        If isShowingZaiSpShosaiSettei Then
            ' isShowingZaiSpShosaiSettei guards against re-entry while the modal dialog below is
            ' open.
            Exit Sub
        End If

        Try
            ' The flag is set before any work and cleared in Finally, so an exception cannot leave
            ' it stuck True.
            isShowingZaiSpShosaiSettei = True

            ' The notified position is applied to the sheet before the active cell is read, so
            ' kamoku holds the value of the notified cell.
            SelectSheet.CellPosition = e.Position

            kamoku = NullReplace.NInt( _
                     SelectSheet.Item(SelectSheet.ActivePosition.Column, SelectSheet.ActivePosition.Row).Value)

            'ButtonEditor(詳細設定)を押下 または F2が押下された場合
            If TypeOf SelectSheet.CellEditor Is GrapeCity.Win.ElTabelle.Editors.ButtonEditor AndAlso e.Name = CType(10, CellNotifyEvents) Then

                ' Using disposes the dialog only after its result properties have been read below.
                Using frmShosai As New frmZaiSpShosaiGenponSettei

                    frmShosai.ChohyoNumber = Me.ChohyoNumber
                    frmShosai.HyoKbn = _
                        NullReplace.NInt(CType(mstHyoKbnName, Infragistics.Win.UltraWinTabControl.UltraTabControlBase).SelectedTab.Key)

                    Dim cellColor As System.Drawing.Color
                    cellColor = SelectSheet.Item(4, e.Position.Row).BackColor

                    ' The back color of column 4 selects the kind passed to the dialog: a red
                    ' channel of 0 means KamokuKbu, any other value means GokeiKbu.
                    If cellColor.R = 0 Then
                        frmShosai.InyoKamokuKbn = InyoKamokuKbu.KamokuKbu
                    Else
                        frmShosai.InyoKamokuKbn = InyoKamokuKbu.GokeiKbu
                    End If

                    ' The text from GetGyoRenban is put directly between HyoKbn and the row index.
                    ' For ChohyoNumber 7, hyoKbn 2 and row 3, the filter is "ChohyoNumber = 7 AND
                    ' HyoKbn = 2" followed by GetGyoRenban's text and then "3".
                    Dim strWhere As String = _
                        String.Format("ChohyoNumber = {0} AND HyoKbn = {1}{2}{3}", _
                                       ChohyoNumber, _
                                       hyoKbn, _
                                       GetGyoRenban, _
                                       e.Position.Row.ToString())

                    Dim chohyoInyoKamokuGenponDatas As ZaiChohyoInyoKamokuGenponData.M_ZaiChohyoInyoKamokuGenponRow()
                    ' The rows come back in ascending KamokuCode order, and element 0 decides
                    ' which kind of name is looked up.
                    chohyoInyoKamokuGenponDatas = GetChohyoInyoKamoku(strWhere, "KamokuCode ASC")


                    '勘定科目の場合
                    If "0".Equals(chohyoInyoKamokuGenponDatas(0).InyoKamokuKbn) Then
                        Dim kanjoKamokuCode As Integer
                        ' For an account subject, the name comes from the subject master, keyed by
                        ' the code in column 4 of the active row.
                        kanjoKamokuCode = NullReplace.NInt(Me.SelectSheet.Item(4, Me.SelectSheet.ActivePosition.Row).Value)

                        Dim kanjoKamokuGenpon As ZaiKanjoKamokuGenponData.M_ZaiKanjoKamokuGenponRow() = GetKanjoKamokuGenpon(kanjoKamokuCode)

                        If 0 < kanjoKamokuGenpon.Length Then
                            frmShosai.InyoKamokuName = kanjoKamokuGenpon(0).KamokuName
                        End If

                        '合計科目の場合
                    ElseIf "1".Equals(chohyoInyoKamokuGenponDatas(0).InyoKamokuKbn) Then
                        ' For a total subject, the name comes from the cached
                        ' GokeiKamokuGenponData, matched on the row's InyoKamokuNaibuID.
                        strWhere = String.Format("GokeiNaibuID = {0} ", chohyoInyoKamokuGenponDatas(0).InyoKamokuNaibuID)
                        Dim gokeiKamokuCacheArray As ZaiGokeiKamokuGenponData.M_ZaiGokeiKamokuGenponRow() = _
                            DirectCast(Me.GokeiKamokuGenponData.M_ZaiGokeiKamokuGenpon.Select(strWhere), ZaiGokeiKamokuGenponData.M_ZaiGokeiKamokuGenponRow())
                        If 0 < gokeiKamokuCacheArray.Length Then
                            frmShosai.InyoKamokuName = gokeiKamokuCacheArray(0).GokeiName
                        End If
                    End If

                    If 0 < chohyoInyoKamokuGenponDatas.Length Then
                        frmShosai.GyoRenban = chohyoInyoKamokuGenponDatas(0).GyoRenban
                    End If

                    ' The dialog is modal, so NameKbn, ShiteiNamePlus and NameKakkoKbn are read
                    ' only after the user closes it.
                    FormController.Instance.ShowDialog(frmShosai, Me, Me.DataHolder)

                    Dim nameKbn As String = frmShosai.NameKbn
                    Dim shiteiNamePlus As String = frmShosai.ShiteiNamePlus
                    Dim nameKakkoKbn As String = frmShosai.NameKakkoKbn

                    ' Column 1 is rewritten only when column 4 holds a code, or when column 1
                    ' already has a value and column 4 is disabled.
                    If SelectSheet.Item(4, e.Position.Row).Value IsNot Nothing OrElse _
                       (SelectSheet.Item(1, e.Position.Row).Value IsNot Nothing AndAlso _
                        SelectSheet.Item(4, e.Position.Row).Enabled = False) Then

                        ' NameKbn "0" uses the subject name looked up above. Any other value uses
                        ' the name the user typed in the dialog.
                        If nameKbn = "0" Then
                            SelectSheet.Item(1, e.Position.Row).Value = frmShosai.InyoKamokuName
                        Else
                            SelectSheet.Item(1, e.Position.Row).Value = shiteiNamePlus
                        End If

                        ' NameKakkoKbn comes back as a string and is converted to an integer for
                        ' KakkoSettei.
                        KakkoSettei(NullReplace.NInt(nameKakkoKbn), e.Position.Row)
                    End If

                    If 0 < chohyoInyoKamokuGenponDatas.Length Then

                        If nameKbn = "0" Then
                            ' Every row that matched the filter gets the same ChohyoKamokuName, so
                            ' all codes on one sheet row share one display name.
                            For i As Integer = 0 To chohyoInyoKamokuGenponDatas.Length() - 1
                                chohyoInyoKamokuGenponDatas(i).Item("ChohyoKamokuName") = frmShosai.InyoKamokuName
                            Next
                        Else
                            For i As Integer = 0 To chohyoInyoKamokuGenponDatas.Length() - 1
                                chohyoInyoKamokuGenponDatas(i).Item("ChohyoKamokuName") = shiteiNamePlus
                            Next
                        End If

                        'ZaiChohyoOrder名称・印字の場合キャッシュ更新
                        Dim chohyoOrderGenpon As String
                        ' The order row is matched on Renban equal to the GyoRenban of the first
                        ' subject row.
                        chohyoOrderGenpon = String.Format("ChohyoNumber = {0} AND HyoKbn = {1} AND Renban = {2}", Me.ChohyoNumber, Me.hyoKbn, chohyoInyoKamokuGenponDatas(0).GyoRenban)
                        Dim chohyoOrderGenponDatas As ZaiChohyoOrderGenponData.M_ZaiChohyoOrderGenponRow() = _
                            DirectCast(Me.ChohyoOrderGenponData.M_ZaiChohyoOrderGenpon.Select(chohyoOrderGenpon), ZaiChohyoOrderGenponData.M_ZaiChohyoOrderGenponRow())
                        If 0 < chohyoOrderGenponDatas.Length Then
                            chohyoOrderGenponDatas(0).NameKakkoKbn = nameKakkoKbn
                            ' Which order column gets the user's name depends on the form:
                            ' ChohyoNumber 7, 8 and 9 use ShiteiNameP, 11 uses ShiteiHyojiNameH,
                            ' and all others use ShiteiHyojiNameP.
                            Select Case ChohyoNumber
                                Case 7, 8, 9
                                    chohyoOrderGenponDatas(0).ShiteiNameP = shiteiNamePlus
                                Case 11
                                    chohyoOrderGenponDatas(0).ShiteiHyojiNameH = shiteiNamePlus
                                Case Else
                                    chohyoOrderGenponDatas(0).ShiteiHyojiNameP = shiteiNamePlus
                            End Select
                        End If

                    End If

                End Using

            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("帳表別設定画面(原本)：詳細設定ボタン押下処理でエラーが発生しました。", _
                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Finally
            isShowingZaiSpShosaiSettei = False
        End Try
    End Sub
#End Region

#Region " ボタン押下処理 "

    ''' <summary>
    ''' 削除ボタン押下処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub BtnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' The delete runs only when a list item is selected and the user answers Yes to the
        ' confirmation.
        Try
            Dim where As String

            'リストが未選択の場合には何もしない
            If -1 < lstInyoKamoku.SelectedIndex AndAlso UIUtil.ShowMessage(Me.UserContext, ZaiConDelete, "", "", "", "", "", "") = Windows.Forms.DialogResult.Yes Then

                '選択位置に対応するカラム位置を求めます (+4 は前にリスト固定で表示するカラムの数を指定)
                Dim selectColumn As Integer = lstInyoKamoku.SelectedIndex + 4
                ' For example, list index 2 maps to column 6 of the active row, and that cell's
                ' code becomes the delete key.
                Dim selectRow As Integer = SelectSheet().ActivePosition.Row
                Dim kamokuCode As String = NullReplace.NStr(SelectSheet().Item(selectColumn, selectRow).Value)

                '科目必須未選択の処理に移行
                If optUnuseKamoku0Kbn Then
                    'OptBtn表示でAddされた行をすべて削除
                    where = " AND DisplayGyoRenbanOff ="
                ElseIf optUnuseKamoku1Kbn Then
                    'OptBtn非表示でAddされた行をすべて削除
                    where = " AND DisplayGyoRenbanOn ="
                End If

                ' With option 0 set, ChohyoNumber 7, hyoKbn 1, row 2 and code 101, the filter is
                ' "ChohyoNumber = 7 AND HyoKbn = 1 AND DisplayGyoRenbanOff =2 AND KamokuCode =
                ' 101".
                Dim where1 As StringBuilder = New StringBuilder()
                where1.AppendFormat("ChohyoNumber = {0}", ChohyoNumber)
                where1.AppendFormat(" AND HyoKbn = {0}", hyoKbn)
                where1.Append(where)
                where1.Append(selectRow)
                where1.AppendFormat(" AND KamokuCode = {0}", kamokuCode)

                Dim chohyoInyoKamokuGeneponDatas As ZaiChohyoInyoKamokuGenponData.M_ZaiChohyoInyoKamokuGenponRow() = GetChohyoInyoKamoku(where1.ToString(), "KamokuCode ASC")

                '新規追加の場合、行を削除
                If NullReplace.NInt(chohyoInyoKamokuGeneponDatas(0).Item("KousinKbn")).Equals(1) Then
                    ' A row added in this session (KousinKbn 1) is removed outright.
                    ' DeleteShiyoKbnChange receives the same column fragment and row number.
                    chohyoInyoKamokuGeneponDatas(0).Delete()
                    DeleteShiyoKbnChange(where, selectRow)

                    '新規追加でない場合は更新区分を設定
                Else
                    ' A row that already existed is not removed here; DeleteNaibuData receives it
                    ' together with its sheet row and column.
                    DeleteNaibuData(selectRow, selectColumn, chohyoInyoKamokuGeneponDatas(0))
                End If

                ' After the removal, the row is re-sorted, then recolored, then the list is
                ' refreshed, all for the same row.
                SortKamokuCode(selectRow)
                SetKamokuSheetColor()
                ChangeLstInyoKamoku(selectRow)

                '科目がない行は、行をクリアする
                If SelectSheet().Item(4, selectRow).Value Is Nothing Then
                    ' Columns 0, 2 and 1 are cleared only when no code is left in the first code
                    ' column.
                    SelectSheet().Item(0, selectRow).Value = Nothing
                    SelectSheet().Item(2, selectRow).Value = Nothing
                    SelectSheet().Item(1, selectRow).Value = Nothing
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("帳表別設定画面(原本)：削除ボタン押下処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 全削除ボタン押下処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnAllDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAllDelete.Click
        Try

            ' The button does nothing when the list is empty or the user declines the
            ' confirmation.
            If 0 < lstInyoKamoku.Items.Count AndAlso
                UIUtil.ShowMessage(Me.UserContext, ZaiConDelete, "", "", "", "", "", "") = Windows.Forms.DialogResult.Yes Then

                '選択アクティブセル行
                Dim selectRow As Integer = SelectSheet().ActivePosition.Row
                ' Unlike the single delete, the Else branch here also covers the case where
                ' neither option flag is set, which then uses DisplayGyoRenbanOn.
                Dim where2 As String
                '科目必須未選択の
                If optUnuseKamoku0Kbn Then
                    'OptBtn表示でAddされた行をすべて削除
                    where2 = " AND DisplayGyoRenbanOff ="
                Else
                    'OptBtn非表示でAddされた行をすべて削除
                    where2 = " AND DisplayGyoRenbanOn ="
                End If


                Dim where3 As StringBuilder = New StringBuilder()
                where3.AppendFormat("ChohyoNumber = {0}", ChohyoNumber)
                where3.AppendFormat(" AND HyoKbn = {0}", hyoKbn)
                where3.Append(where2)
                where3.Append(selectRow)
                ' Rows with KousinKbn 3 are never picked up by this delete.
                where3.AppendFormat(" AND KousinKbn <> {0}", 3)

                If optUnuseKamoku0Kbn Then
                    ' With option 0 set, only rows whose ShiyoKbn is "1" are affected.
                    where3.AppendFormat(" AND ShiyoKbn = {0}", "1")
                End If

                Dim chohyoInyoKamokuGeneponDatas As ZaiChohyoInyoKamokuGenponData.M_ZaiChohyoInyoKamokuGenponRow() = GetChohyoInyoKamoku(where3.ToString(), "KamokuCode ASC")

                For i = 0 To chohyoInyoKamokuGeneponDatas.Length - 1

                    '新規追加の場合、行を削除
                    If NullReplace.NInt(chohyoInyoKamokuGeneponDatas(i).Item("kousinKbn")).Equals(1) Then
                        ' Rows added in this session are removed. Older rows are kept, marked with
                        ' KousinKbn 2 and ShiyoKbn "1".
                        chohyoInyoKamokuGeneponDatas(i).Delete()
                        '新規追加でない場合は更新区分を設定
                    Else
                        chohyoInyoKamokuGeneponDatas(i).Item("kousinKbn") = 2
                        chohyoInyoKamokuGeneponDatas(i).Item("ShiyoKbn") = "1"
                    End If
                Next

                'セルの内容クリア
                For i = 4 To CellEnd
                    ' Code cells are cleared from column 4 onward. The first empty cell stops the
                    ' loop and also clears the name in column 1.
                    If SelectSheet().Item(i, selectRow).Value Is Nothing Then
                        SelectSheet().Item(1, selectRow).Value = Nothing
                        Exit For
                    End If
                    SelectSheet().Item(i, selectRow).Value = Nothing
                Next

                ' Entries in kamokuList for this tab and row are also removed, so they match the
                ' cleared cells.
                For Each R As DataRow In kamokuList.Select(String.Format("HyoKbn={0} AND Row={1}", hyoKbn, selectRow))
                    R.Delete()
                Next

                ' The row is not re-sorted here, since every code cell in it has been cleared.
                SetKamokuSheetColor()
                ChangeLstInyoKamoku(selectRow)

                '科目がない行は、行をクリアする
                If SelectSheet().Item(4, selectRow).Value Is Nothing Then
                    SelectSheet().Item(0, selectRow).Value = Nothing
                    SelectSheet().Item(2, selectRow).Value = Nothing
                    SelectSheet().Item(1, selectRow).Value = Nothing
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("帳表別設定画面(原本)：全削除ボタン押下処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub optUnuseKamoku0_Click(ByVal sender As Object, ByVal e As EventArgs) Handles optUnuseKamoku0.Click
        Try
            '押したRadioButtonの種類によって処理を行う
            '表示しないRadioButton
            If optUnuseKamoku0Kbn = False Then

                optUnuseKamoku0Kbn = True
                optUnuseKamoku1Kbn = False

                ' Redrawing is switched off while every tab is rebuilt and switched back on
                ' afterwards.
                RedrawSettei(False)

                '再表示後にタブの位置を元に戻すため、タブの位置を記録
                Dim tabs As Integer = Me.hyoKbn
                Dim alSheetRow As New ArrayList()

                For hyoKbn = 1 To tabsIndex
                    alSheetRow.Clear()

                    Dim where As New StringBuilder
                    where.AppendFormat("ChohyoNumber = {0}", ChohyoNumber)
                    where.AppendFormat(" AND HyoKbn = {0}", hyoKbn)
                    where.AppendFormat(" AND ShiyoKbn = {0}", "1")
                    ' Rows with ShiyoKbn "1" are read in ascending GyoRenban order, which the
                    ' grouping below relies on.
                    Dim chohyoInyoKamokuGenponDatas As ZaiChohyoInyoKamokuGenponData.M_ZaiChohyoInyoKamokuGenponRow() = GetChohyoInyoKamoku(where.ToString(), "GyoRenban ASC")
                    Dim rowCount As Integer = 0

                    For j As Integer = 0 To chohyoInyoKamokuGenponDatas.Length - 1

                        '経過勘定のみ行名称の処理を行う
                        Select Case ChohyoNumber
                            ' For these form numbers, each new GyoRenban in the sorted rows is
                            ' added once to alSheetRow, giving one row-header caption per sheet
                            ' row.
                            Case 2, 3, 4, 10, 11, 12, 13, 14
                                If alSheetRow.Count = 0 OrElse _
                                    chohyoInyoKamokuGenponDatas(j).GyoRenban <> CInt(alSheetRow(alSheetRow.Count - 1)) Then

                                    alSheetRow.Add(chohyoInyoKamokuGenponDatas(j).GyoRenban)
                                End If

                        End Select

                        ' A row with KousinKbn 3 gets a display number only when it is the only
                        ' row with its GyoRenban.
                        If NullReplace.NInt(chohyoInyoKamokuGenponDatas(j).Item("KousinKbn")) = 3 Then

                            '科目追加時の行と同じ行をすべて取得
                            where.Remove(0, where.Length)
                            where.AppendFormat("ChohyoNumber = {0}", ChohyoNumber)
                            where.AppendFormat(" AND HyoKbn = {0}", hyoKbn)
                            where.AppendFormat(" AND GyoRenban = {0}", chohyoInyoKamokuGenponDatas(j).GyoRenban)
                            Dim chohyoInyoKamokuGenponDatas2 As ZaiChohyoInyoKamokuGenponData.M_ZaiChohyoInyoKamokuGenponRow() = GetChohyoInyoKamoku(where.ToString(), "GyoRenban ASC")

                            '一行の場合処理を行う
                            If chohyoInyoKamokuGenponDatas2.Length = 1 Then
                                chohyoInyoKamokuGenponDatas(j).Item("DisplayGyoRenbanOff") = rowCount
                                rowCount += 1
                            End If
                        Else
                            ' Consecutive rows that share a GyoRenban get the same number. For
                            ' GyoRenban 1, 1, 2 the numbers are 0, 0, 1 and rowCount ends at 2.
                            chohyoInyoKamokuGenponDatas(j).Item("DisplayGyoRenbanOff") = rowCount
                            rowCount += 1
                            '行名称を付加している帳表の場合対応している行の物だけ行を増やすためチェックする
                            If j <> chohyoInyoKamokuGenponDatas.Length - 1 AndAlso _
                               chohyoInyoKamokuGenponDatas(j).GyoRenban = chohyoInyoKamokuGenponDatas(j + 1).GyoRenban Then

                                rowCount -= 1
                            End If
                        End If
                    Next

                    '一度Sheetを初期化する
                    InitializationSheet(rowCount)
                    '行名称を行数、列数ループで回る
                    For k As Integer = 0 To rowCount - 1

                        '経過勘定のみ行名称の処理を行う
                        Select Case ChohyoNumber
                            Case 2, 3, 4, 10, 11, 12, 13, 14
                                '行名称の設定
                                SelectSheet.RowHeaders(0, k).Caption = CStr(alSheetRow(k))
                        End Select

                        SortKamokuCode(k)

                        '既存の科目区分1:数値出力する場合
                        Dim whereRow As New StringBuilder()
                        whereRow.AppendFormat("ChohyoNumber = {0}", ChohyoNumber)
                        whereRow.AppendFormat(" AND HyoKbn = {0}", hyoKbn)
                        whereRow.AppendFormat(" AND ShiyoKbn = {0}", "1")
                        whereRow.AppendFormat(" AND DisplayGyoRenbanOff = {0}", k)
                        ' The first matching row for display row k decides whether SheetReading
                        ' loads that row's data.
                        Dim chohyoInyoKamoku As ZaiChohyoInyoKamokuGenponData.M_ZaiChohyoInyoKamokuGenponRow() = GetChohyoInyoKamoku(whereRow.ToString(), "GyoRenban ASC")

                        If "1".Equals(chohyoInyoKamoku(0).InyoKamokuKbn) Then
                            ' SheetReading runs only when InyoKamokuKbn of that row is "1".
                            SheetReading(k)
                        End If

                    Next

                Next

                'リストのアイテムのクリア
                lstInyoKamoku.Items.Clear()

                hyoKbn = tabs
                ' The saved tab is restored before redrawing is switched back on, so the original
                ' tab is shown again.
                RedrawSettei(True)
                ' Both flags are set once more after RedrawSettei(True), so the displayed option
                ' matches the rebuilt numbering.
                optUnuseKamoku0Kbn = True
                optUnuseKamoku1Kbn = False

                ' Repainting of shtKamoku is held off while row visibility and colors are set,
                ' then turned back on.
                shtKamoku.Redraw = False

                '科目行をセットする
                SetKamokuRowVisible()
                SetKamokuSheetColor()
                shtKamoku.Redraw = True
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("帳表別設定画面(原本)：表示しないラジオボタン押下処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

End Class
