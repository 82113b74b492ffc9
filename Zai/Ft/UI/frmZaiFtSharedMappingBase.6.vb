' Handles the mapping sheet's events. Mouse-wheel scrolling is done by hand and is blocked while a
' drop-down list or a code guide is open. Furigana input and the close of each code guide write
' codes into the active cell and then call the matching Set helper for that row. The F2, F3, F4,
' F6 and F7 buttons move rows, open a guide, jump to an empty row or insert one. Many handlers
' first cancel the active edit and turn off redraw. Redraw is turned back on in a Finally block so
' the sheet repaints even after an error.
Option Explicit On
Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Data.SqlTypes
Imports System.Drawing.Printing

Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library

Imports Jalnorex.Ixvorio.Zai.Fw
Imports Jalnorex.Ixvorio.Zai.Fw.UI

Imports Jalnorex.Ixvorio.Zai.Fw2
Imports Jalnorex.Ixvorio.Zai.Fw2.UI

Imports Jalnorex.Ixvorio.Zai.Ft.Data

Imports Jalnorex.Ixvorio.Zai.Ft.UI.ServiceGateway
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors


Partial Public Class frmZaiFtSharedMappingBase
    Inherits Zai.Fw.UI.frmZaiFwFormBase

#Region "項目"

#Region "UI用フィールド"

#End Region

#Region "定数"

#End Region

#End Region

#Region "シート関連のイベント"
    ''' <summary>
    ''' シートマウスホイール時の処理
    ''' </summary>
    Private Sub dgdMapping_MouseWheel(sender As Object, e As System.Windows.Forms.MouseEventArgs) _
          Handles dgdMapping.MouseWheel
        Try
            ' デザインモード、画面終了後は処理を行わない
            If (Me.DesignMode OrElse Me.IsClosed) Then
                Exit Sub
            End If

            ' The active cell's editor is checked only so that an open combo list can block
            ' scrolling below.
            Dim combo As SuperiorComboEditor = Nothing
            '科目等選択コンボボックスから科目等選択時のチェック
            If TypeOf dgdMapping.ActiveCell.Editor Is SuperiorComboEditor Then
                combo = DirectCast(dgdMapping.ActiveCell.Editor, SuperiorComboEditor)
            End If

            'コンボボックスがドロップダウン時は変更を行わない
            If DropDownListFrom.Visible OrElse
                guiKamokuGuide.IsShowGuide() OrElse
                guiHojoGuide.IsShowGuide() OrElse
                guiBumonGuide.IsShowGuide() OrElse
                guiKazeiKbnGuide.IsShowGuide() OrElse
                (combo IsNot Nothing AndAlso combo.DropDown) Then
                ' The event is marked handled so the sheet does not scroll by itself while a list
                ' or guide is shown, which would move rows under the open popup.
                DirectCast(e, System.Windows.Forms.HandledMouseEventArgs).Handled = True
                Exit Sub
            End If

            '先頭表示行
            Dim curRowIndex As Integer
            'マッピングのMAX行数
            Dim maxRowCount As Integer
            '画面上シートMRowで表示されている行数
            Dim viewRowCount As Integer

            ' TopLeft.MRow is the first visible row and MaxMRows is the total row count; either
            ' one being -1 means the sheet has no usable rows, so nothing scrolls.
            curRowIndex = dgdMapping.TopLeft.MRow
            maxRowCount = dgdMapping.MaxMRows

            If (curRowIndex = -1 OrElse maxRowCount = -1) Then
                Exit Sub
            End If

            ' Counts the rows on screen, inclusive at both ends; with rows 10 to 17 visible this
            ' gives 8.
            viewRowCount = dgdMapping.BottomRight.MRow - dgdMapping.TopLeft.MRow + 1

            'マウスを上スクロールした場合
            If (e.Delta > 0) Then

                ' Scrolling up moves the top row back by the system wheel-line setting and clamps
                ' it at zero; from row 2 with 3 lines, 2 - 3 = -1 becomes 0.
                If (curRowIndex > 0) Then

                    '１スクロールの行数分を減算
                    curRowIndex = curRowIndex - SystemInformation.MouseWheelScrollLines

                    If (curRowIndex < 0) Then
                        curRowIndex = 0
                    End If

                    dgdMapping.TopLeft = New MPosition(curRowIndex, dgdMapping.TopLeft.Column, 0)
                End If
            Else
                'マウスを下スクロールした場合
                '表示中の一番下の行が最大行数に満たない場合
                If (curRowIndex + viewRowCount) < maxRowCount Then

                    '１スクロールの行数分を加算

                    curRowIndex = curRowIndex + SystemInformation.MouseWheelScrollLines

                    '算出された座標が最大行数より多い場合は、最大行数座標まで行う
                    If (curRowIndex + viewRowCount) > maxRowCount Then
                        ' Clamps so the last row sits at the bottom of the view; with top 10, 8
                        ' visible, 20 rows and 3 lines, 13 + 8 = 21 exceeds 20, so the top becomes
                        ' 20 - 8 = 12.
                        curRowIndex = maxRowCount - viewRowCount
                    End If

                    dgdMapping.TopLeft = New MPosition(curRowIndex, dgdMapping.TopLeft.Column, 0)
                End If

            End If

            ' Always marked handled, even when no move was possible, so the sheet's own wheel
            ' scrolling never runs after this manual scroll.
            DirectCast(e, System.Windows.Forms.HandledMouseEventArgs).Handled = True

        Catch ex As Exception
            UIUtil.ShowErrorMessage("マウスホイールのスクロール処理でエラーが発生しました", ex)
        End Try
    End Sub

    ''' <summary>
    ''' シートスクロール処理
    ''' 内部作業
    ''' - 科目等変更ドロップダウンリストが表示されている場合は不可視にする
    ''' </summary>
    Private Sub dgdMapping_Scroll(sender As Object, e As System.EventArgs) _
        Handles dgdMapping.Scroll

        Try
            '科目等変更ドロップダウンリストが表示されている場合
            If DropDownListFrom.Visible Then
                ' Any scroll hides the item-change drop-down list; it is not reshown here.
                DropDownListFrom.Visible = False
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("シートスクロール時の処理で例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' シートフォーカス時のフリガナ取得処理
    ''' </summary>
    Private Sub Furigana_ResultString(ByVal sender As Object, ByVal e As ResultStringEventArgs) Handles Furigana.ResultString
        Try
            ' Redraw is suspended while the cell and guides change, and the Finally block turns it
            ' back on.
            dgdMapping.Redraw = False

            Dim objKazeiDataRow As Zai.Fw.Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

            ' Only the account, sub-account and department code cells react to furigana; the
            ' summary column and all other columns ignore it.
            Select Case dgdMapping.ActiveCellKey
                Case "KamokuCode"
                    ' 勘定科目の場合

                    If IsNumeric(e.ReadString) = True Then
                        ' 数値に変換できる場合
                        ' 勘定科目マスタを参照して、コード一致を判定する
                        objKazeiDataRow = GetKamouRow(e.ReadString)
                        ' A numeric reading that matches an account code fills the row at once;
                        ' the edit is then cancelled so the typed text is dropped and the row
                        ' keeps the value SetKamoku wrote.
                        If objKazeiDataRow IsNot Nothing Then

                            SetKamoku(dgdMapping.ActiveMRowIndex, objKazeiDataRow, False)

                            dgdMapping.KeyAction(MKeyAction.CancelEdit)

                        Else
                            ' When no account matches, the cell is cleared and the reading is
                            ' passed to the account guide as a search, but only if that guide is
                            ' already shown.
                            dgdMapping.ActiveCell.Text = String.Empty
                            ' 表示中のガイドを更新する
                            If Me.guiKamokuGuide.IsShowGuide() Then
                                Me.guiKamokuGuide.SearchGuide(e.ReadString)
                            End If
                        End If

                    Else
                        ' A non-numeric reading is never looked up directly; it only feeds an open
                        ' account guide.
                        If Me.guiKamokuGuide.IsShowGuide() Then
                            dgdMapping.ActiveCell.Text = String.Empty
                            Me.guiKamokuGuide.SearchGuide(e.ReadString)
                        End If
                    End If

                Case "HojoCode"
                    ' 補助科目の場合
                    If Me.guiHojoGuide.IsShowGuide() Then
                        dgdMapping.ActiveCell.Text = String.Empty
                        Me.guiHojoGuide.SearchGuide(e.ReadString)
                    End If

                Case "BumonCode"

                    ' 部門の場合
                    If Me.guiBumonGuide.IsShowGuide() Then
                        dgdMapping.ActiveCell.Text = String.Empty
                        Me.guiBumonGuide.SearchGuide(e.ReadString)
                    End If

                Case "Tekiyo"
                    ' 摘要の場合
                    '摘要のフリガナは取得しない

                Case Else

            End Select

        Catch ex As Exception
            UIUtil.ShowErrorMessage("フリガナ取得時の処理で例外が発生しました。", ex)
        Finally
            dgdMapping.Redraw = True
        End Try

    End Sub

    ''' <summary>
    ''' シート行高変更イベントメソッド
    ''' </summary>
    Private Sub dgdMapping_RowHeightChanged(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.MRowResizedEventArgs) _
        Handles dgdMapping.RowHeightChanged
        Try

            ' While disableFilterSet is true, row-height changes made by the code are ignored.
            If disableFilterSet Then
                Exit Sub
            End If

            'シート非表示判定
            Dim isVisible As Boolean = If(e.Height <> Nothing, False, True)

            'シート表示とフィルタ状態が異なる場合
            If Me.IsFilter <> isVisible Then

                '先頭行の行高が0の場合
                If dgdMapping.MRows(dgdMapping.ActiveMRowIndex).GetRowHeight(0) = 0 Then

                    '右方向の検索（全てが非表示なのを考慮）
                    dgdMapping.KeyAction(MKeyAction.RightCell)

                    ' Rows are checked from index 0 upward, and the loop stops at the first row
                    ' with a non-zero height.
                    For iCur As Integer = 0 To dgdMapping.MaxMRows - 1
                        If dgdMapping.MRows(iCur).GetRowHeight(0) <> Nothing Then

                            Me.SetSheetFocus(iCur, Me.FocusKeyMostLeftTopRow)
                            Exit For
                        End If
                    Next
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("シートの行高変更時の処理で例外が発生しました。", ex)
        End Try
    End Sub

#End Region

#Region "ガイドクローズイベント"

    Private Sub guiKamokuGuide_GuideClose(ByVal selectData As System.Data.DataSet, ByVal isOKClose As Boolean) Handles guiKamokuGuide.GuideClose

        ' The IME is turned off on the active cell whenever a row is active, whether the guide
        ' closed with OK or was cancelled.
        Try
            'コントロールがセルに関連する場合
            If dgdMapping.ActiveMRowIndex <> -1 Then
                'iMEモードを解除
                dgdMapping.ActiveCell.ImeMode = System.Windows.Forms.ImeMode.Disable
            End If


            If isOKClose = True Then

                ' Only the first row of the first table in the selection is used. Its Code is
                ' written to the cell and then used to look up the account row that SetKamoku
                ' copies into the sheet row.
                dgdMapping.ActiveCell.Value = NullReplace.NStr(selectData.Tables(0).Rows(0).Item("Code"))

                SetKamoku(dgdMapping.ActiveMRowIndex, GetKamouRow(NullReplace.NStr(selectData.Tables(0).Rows(0).Item("Code"))), False)

                ' The edit is cancelled so the editor's pending text does not overwrite the value
                ' just set from the guide.
                dgdMapping.KeyAction(MKeyAction.CancelEdit)
            End If

            ' SetFunction("") runs on both the OK and the cancel path of every guide close.
            SetFunction("")

        Catch ex As Exception
            UIUtil.ShowErrorMessage("勘定科目ガイド終了時の処理で例外が発生しました", ex)
        End Try

    End Sub

    Private Sub guiHojoGuide_GuideClose(ByVal selectData As System.Data.DataSet, ByVal isOKClose As Boolean) Handles guiHojoGuide.GuideClose

        Try
            'コントロールがセルに関連する場合
            If dgdMapping.ActiveMRowIndex <> -1 Then
                'iMEモードを解除
                dgdMapping.ActiveCell.ImeMode = System.Windows.Forms.ImeMode.Disable
            End If

            If isOKClose = True Then

                dgdMapping.ActiveCell.Value = NullReplace.NStr(selectData.Tables(0).Rows(0).Item("Code"))

                ' The sub-account lookup needs the account's internal ID held by the guide as well
                ' as the selected code.
                Me.SetHojo(dgdMapping.ActiveMRowIndex, Me.GetHojoRow(guiHojoGuide.KamokuNaibuID, NullReplace.NStr(selectData.Tables(0).Rows(0).Item("Code"))))
                dgdMapping.KeyAction(MKeyAction.CancelEdit)
            End If

            SetFunction("")

        Catch ex As Exception
            UIUtil.ShowErrorMessage("補助科目ガイド終了時の処理で例外が発生しました", ex)
        End Try

    End Sub

    Private Sub guiBumonGuide_GuideClose(ByVal selectData As System.Data.DataSet, ByVal isOKClose As Boolean) Handles guiBumonGuide.GuideClose

        Try
            'コントロールがセルに関連する場合
            If dgdMapping.ActiveMRowIndex <> -1 Then
                'iMEモードを解除
                dgdMapping.ActiveCell.ImeMode = System.Windows.Forms.ImeMode.Disable
            End If

            If isOKClose = True Then
                dgdMapping.ActiveCell.Value = NullReplace.NStr(selectData.Tables(0).Rows(0).Item("Code"))

                ' The department lookup is keyed by the selected code together with the account
                ' code already in the same row's KamokuCode cell.
                Me.SetBumon(dgdMapping.ActiveMRowIndex, Me.GetBumonRow(NullReplace.NStr(selectData.Tables(0).Rows(0).Item("Code")), dgdMapping.Item(dgdMapping.ActiveMRowIndex, "KamokuCode").Text))

                dgdMapping.KeyAction(MKeyAction.CancelEdit)
            End If

            SetFunction("")


        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門ガイド終了時の処理で例外が発生しました", ex)
        End Try

    End Sub

    Private Sub guiKazeiKbnGuide_GuideClose(ByVal selectData As System.Data.DataSet, ByVal isOKClose As Boolean) Handles guiKazeiKbnGuide.GuideClose

        Try
            If isOKClose = True Then
                dgdMapping.ActiveCell.Value = NullReplace.NStr(selectData.Tables(0).Rows(0).Item("Code"))

                ' Unlike the other guides, the tax-category code is converted with NInt before
                ' lookup, and the IME mode is left unchanged.
                SetKazeiKbn(dgdMapping.ActiveMRowIndex, GetKazeiRow(NullReplace.NInt(selectData.Tables(0).Rows(0).Item("Code"))))

                dgdMapping.KeyAction(MKeyAction.CancelEdit)
            End If

            SetFunction("")

        Catch ex As Exception
            UIUtil.ShowErrorMessage("課税区分ガイド終了時の処理で例外が発生しました", ex)
        End Try

    End Sub

#End Region

#Region "ボタンイベント"
    Private Sub uclBaseFunction_F2KeyDown() Handles uclBaseFunction.F2KeyDown
        Try
            '先頭行選択の場合は処理を行わない
            If dgdMapping.ActiveMRowIndex <= 1 Then
                Exit Sub
            End If

            'アクティブ行が非表示の場合
            If dgdMapping.MRows(dgdMapping.ActiveMRowIndex).GetRowHeight(0) = Nothing Then
                Exit Sub
            End If

            SheetMovePosition(False)


        Catch ex As Exception
            UIUtil.ShowErrorMessage("F2キー押下時の処理で例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' F3キー押下時処理
    ''' </summary>
    Private Sub uclBaseFunction_F3KeyDown() Handles uclBaseFunction.F3KeyDown

        Try
            ' F3 accepts only rows from 1 up to the second-to-last row; SheetMovePosition runs
            ' with True.
            If dgdMapping.ActiveMRowIndex < 1 OrElse dgdMapping.ActiveMRowIndex >= dgdMapping.MaxMRows - 1 Then
                Exit Sub
            End If

            If dgdMapping.MRows(dgdMapping.ActiveMRowIndex).GetRowHeight(0) = Nothing Then
                Exit Sub
            End If

            SheetMovePosition(True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F3キー押下時の処理で例外が発生しました。", ex)
        Finally
            ' Redraw and layout are resumed on every exit path, including the early returns.
            dgdMapping.Redraw = True
            dgdMapping.ResumeLayout()
        End Try

    End Sub

    Private Sub uclBaseFunction_F4KeyDown() Handles uclBaseFunction.F4KeyDown

        Try

            ' F4 opens the guide only when the active row is visible (non-zero height).
            If dgdMapping.MRows(dgdMapping.ActiveMRowIndex).GetRowHeight(0) = Nothing Then
                Exit Sub
            End If

            GuideControl()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F4キー押下時の処理で例外が発生しました。", ex)
        End Try

    End Sub

    ''' <summary>
    ''' F6キー押下時処理
    ''' </summary>
    Private Sub uclBaseFunction_F6KeyDown() Handles uclBaseFunction.F6KeyDown

        Try
            ' The edit is cancelled and the temporary focus cell in the original row is made
            ' active. Focus is parked there while rows are shown, filled or added.
            dgdMapping.KeyAction(MKeyAction.CancelEdit)
            dgdMapping.Redraw = False

            Dim origIndex As Integer = dgdMapping.ActiveMRowIndex

            dgdMapping(origIndex, FocusKeyTemporary).CanActivate = True
            dgdMapping.ActiveCellKey = FocusKeyTemporary

            '空行の最上行を取得
            For i As Integer = 1 To dgdMapping.MaxMRows - 1
                If IsEmptyRow(GetViewRow(i)) Then

                    '行が非表示の場合
                    If dgdMapping.MRows(i).GetRowHeight(0) = 0 Then
                        Me.ShowHiddenRow(i)
                        SetMRowValue(i, True, False, False)
                        Me.dgdMapping.Refresh()
                    End If

                    SetFocusKeyMostLeft(i)
                    SetSheetFocus(i, FocusKeyMostLeft)

                    ' After focus has moved, the temporary cell in the original row can no longer
                    ' be activated.
                    dgdMapping(origIndex, FocusKeyTemporary).CanActivate = False
                    Exit Sub
                End If
            Next

            '行を追加する
            AddNewRow()

            '追加した行を取得する
            Dim nextRow As Integer = -1
            ' When no empty row exists, a row is added. The scan then goes from the last row back
            ' to the original row and focuses the bottom-most row whose height is not zero.
            For i As Integer = dgdMapping.MaxMRows - 1 To origIndex Step -1

                If dgdMapping.MRows(i).GetRowHeight(0) <> Nothing Then
                    nextRow = i
                    Exit For
                End If

            Next

            If nextRow <> -1 Then
                Me.SetSheetFocus(nextRow, Me.FocusKeyMostLeft)
                dgdMapping(origIndex, FocusKeyTemporary).CanActivate = False
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F6キー押下時の処理で例外が発生しました。", ex)
        Finally
            dgdMapping.Redraw = True
        End Try

    End Sub

    ''' <summary>
    ''' F7キー押下時処理
    ''' </summary>
    Private Sub uclBaseFunction_F7KeyDown() Handles uclBaseFunction.F7KeyDown

        Try

            ' F7 does nothing on row 0.
            If (dgdMapping.ActiveMRowIndex = 0) Then
                Exit Sub
            End If

            ' メッセージ表示ありのため、先にキャンセル処理をする
            ' メッセージ表示でフォーカスを失うと強制保存を行い、
            ' Ｆキーではあるが入力フラグがリセットされなくなる
            dgdMapping.KeyAction(MKeyAction.CancelEdit)
            dgdMapping.Redraw = False

            ' 新しい行追加時フォーカスがずれるため退避
            Dim currentPos As MPosition = dgdMapping.ActivePosition
            ' The original row index and position are saved because adding a row shifts the active
            ' position.
            Dim origIndex As Integer = dgdMapping.ActiveMRowIndex
            dgdMapping(origIndex, FocusKeyTemporary).CanActivate = True
            dgdMapping.ActiveCellKey = FocusKeyTemporary

            ' A row is added at the original index. SetRegistMRowIndex then runs, and the original
            ' row and every view row from the saved row to the end are refilled so that all
            ' shifted rows show their new data.
            Me.AddNewRow(origIndex)
            ' シート描画抑止
            dgdMapping.Redraw = False
            '登録行と現在の行の項目をマージした結果を他行に設定し直す
            SetRegistMRowIndex()

            SetMRowValue(origIndex, True, False, False)
            For idx As Integer = currentPos.MRow To m_mappingView.Count - 1
                SetMRowValue(idx, True, False, False)
            Next
            dgdMapping.Refresh()

            '新しい行にフォーカスを設定し直す
            Me.SetFocusKeyMostLeft(currentPos.MRow)

            ' Focus is moved to the leftmost cell of the saved row before the temporary cell is
            ' disabled again.
            dgdMapping(origIndex, FocusKeyTemporary).CanActivate = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F7キー押下時の処理で例外が発生しました。", ex)
        Finally
            dgdMapping.Redraw = True
        End Try

    End Sub

#End Region

End Class
