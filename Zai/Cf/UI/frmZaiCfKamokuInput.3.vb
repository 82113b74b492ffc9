' Drives the cash-flow account entry screen's keys and events: a tree of account nodes, a code and
' name text box for the selected node, a sheet of account rows, and pop-up guides that fill sheet
' cells. Edits to the code and name boxes go straight into the row of cfKamokuData.M_ZaiCFKamoku
' whose CFKamokuNaibuID matches the selected node's key, and the node's caption is rebuilt from
' that row. Leaving a node takes two steps: treBase_BeforeActivate validates and saves, and when
' that fails it records oldNode so that treBase_AfterSelect puts the selection back. Focus and
' error state are passed between handlers through shared form flags (errorFlg, validatingErrorFlg,
' scrollBarClickFlg, sheetLeaveFlg, sheetFocusFlg, sheetFocusReverseFlg, nodeEventStopFlg), so a
' change to one handler must keep the order in which these flags are set and cleared.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Cf.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Infragistics.Win

Partial Public Class frmZaiCfKamokuInput
    Inherits Zai.Fw.UI.frmZaiFwTreeFormBase


#Region "ファンクション処理"

#Region "[F12]システム全終了"
    ''' <summary>
    ''' [F12]システム全終了
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown

        ' Exceptions raised during shutdown are shown in a message box instead of escaping the key
        ' event.
        Try

            'システム全終了
            Call FormController.Instance.AllClose()

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("システム全終了時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try

    End Sub

#End Region

#Region "[F6]前へ"
    ''' <summary>
    ''' [F6]前へ
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnBaseMovePrevious_Click(ByVal sender As Object,
                                          ByVal e As System.EventArgs) Handles btnBaseMovePrevious.Click
        Try
            ' Cleared first so that an error from an earlier check does not linger; it is set
            ' again below only when the move is refused, and while it is set
            ' treBase_BeforeActivate cancels node changes.
            errorFlg = False

            'コードをゼロ埋め
            txtCashFlowKamokuCode.Text = CheckZeroCode(txtCashFlowKamokuCode.Text)

            'シートのセルを確定
            Call shtKamokuList.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.EndEdit)

            ' The cell edit is committed just above so that ErrorCheckNodeMove checks the value
            ' still being typed; a True result keeps the current node.
            If ErrorCheckNodeMove() Then
                errorFlg = True
                Exit Sub
            End If

            '前のノードへ
            Call SetPrevVisibleNode()

            'コードセル ~ 定率セルのリーブセルイベントを呼び出す
            Call kamokuListLeaveCell()

            ' Commits the sheet again after the leave-cell processing has run for the newly
            ' selected node.
            Call shtKamokuList.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.EndEdit)

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("前へボタン押下処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try

    End Sub
#End Region

#Region "[F7]次へ"
    ''' <summary>
    ''' [F7]次へ
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnBaseMoveNext_Click(ByVal sender As Object,
                                      ByVal e As System.EventArgs) Handles btnBaseMoveNext.Click
        Try
            errorFlg = False

            'コードをゼロ埋め
            txtCashFlowKamokuCode.Text = CheckZeroCode(txtCashFlowKamokuCode.Text)

            'シートのセルを確定
            Call shtKamokuList.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.EndEdit)

            ' Same gate as [F6]: nothing moves when ErrorCheckNodeMove reports a problem, and
            ' errorFlg stays set so that tree clicks are refused too.
            If ErrorCheckNodeMove() Then
                errorFlg = True
                Exit Sub
            End If

            '次のノードへ
            Call SetNextVisibleNode()

            'コードセル ~ 定率セルのリーブセルイベントを呼び出す
            Call kamokuListLeaveCell()

            Call shtKamokuList.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.EndEdit)

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("次へボタン押下処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try

    End Sub
#End Region

#Region "[F11]確認"
    ''' <summary>
    ''' [F11]確認
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnBaseAffirmation_Click(ByVal sender As Object,
                                         ByVal e As System.EventArgs) Handles btnBaseAffirmation.Click
        Try
            'エラーチェック
            Dim errMsg As String
            ' CFErrerCheck returns an empty string when the entry passes; any other value is the
            ' message text, which is shown once before focus returns to the code box marked as in
            ' error.
            errMsg = Me.CFErrerCheck(False)
            If Not errMsg.Equals(String.Empty) Then
                Call UIUtil.ShowMessage(UserContext, errMsg, "", "", "", "", "", "")
                Me.txtCashFlowKamokuCode.SetError()
                Me.txtCashFlowKamokuCode.Focus()
                Exit Sub
            End If

            'シートの再描画をオフ
            shtKamokuList.Redraw = False

            'データを保存
            If Not cfDataSave() Then
                'シートの再描画をオン
                shtKamokuList.Redraw = True
                ' Redraw was switched back on just above, so leaving here after a failed save does
                ' not leave the sheet frozen.
                Exit Sub
            End If
            'シートの再描画をオン
            shtKamokuList.Redraw = True

            ' Reached only after a successful save; moving between nodes after confirmation is
            ' handled by NodeMoveControl.
            Call NodeMoveControl()


        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("確認ボタン押下処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try

    End Sub
#End Region

#End Region

#Region "キャッシュ・フロー科目コードのイベント"

    ''' <summary>
    ''' Writes every change of the code box into the data table and the node caption; while
    ''' stopTextChangedFlg is set, changes are not written back.
    ''' </summary>
    Private Sub txtCashFlowKamokuCode_TextChanged(ByVal sender As Object,
                                                  ByVal e As System.EventArgs) Handles txtCashFlowKamokuCode.TextChanged

        Try

            If stopTextChangedFlg Then Exit Sub

            'テーブルの更新
            cfKamokuData.M_ZaiCFKamoku.DefaultView.RowFilter = "CFKamokuNaibuID = " & treBase.SelectedNodes(0).Key
            ' The table receives the CheckZeroCode form of the text, while the box keeps the typed
            ' text until txtCashFlowKamokuCode_Leave.
            cfKamokuData.M_ZaiCFKamoku.DefaultView.Item(0).Item("CFKamokuCode") = CheckZeroCode(Me.txtCashFlowKamokuCode.Text)
            ' The caption is the code, four spaces, then the name; for a stored code C and name N
            ' the node reads "C    N".
            treBase.SelectedNodes(0).Text = NullReplace.NStr(cfKamokuData.M_ZaiCFKamoku.DefaultView.Item(0).Item("CFKamokuCode")) & "    " & NullReplace.NStr(cfKamokuData.M_ZaiCFKamoku.DefaultView.Item(0).Item("CFKamokuName"))

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("キャッシュ・フロー科目コード変更処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try

    End Sub

    ''' <summary>
    ''' Keeps focus in the code box while CFZeroErrerCheck reports a problem, and chooses when the
    ''' error message appears depending on where the user clicked.
    ''' </summary>
    Private Sub txtCashFlowKamokuCode_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtCashFlowKamokuCode.Validating

        Try
            errorFlg = False
            If CFZeroErrerCheck() Then
                ' A press on the tree's scroll bar area (scrollBarClickFlg from treBase_MouseDown)
                ' suppresses the message, and validatingCount counts these repeats; at 2 both the
                ' count and the flag are reset, so after two suppressed validations the third
                ' shows the message again.
                If Not scrollBarClickFlg Then
                    ' When the tree already has focus, the message is deferred: zeroErrerFlg makes
                    ' treBase_BeforeActivate show it once, when the user tries to change node.
                    If treBase.Focused Then
                        zeroErrerFlg = True
                    Else
                        Me.txtCashFlowKamokuCode.Select()
                        UIUtil.ShowMessage(UserContext, ZaiErrTekiyoCodeNashi, "", "", "", "", "", "")
                    End If
                    validatingCount = 0
                    scrollBarClickFlg = False
                Else
                    validatingCount = validatingCount + 1
                End If
                Me.txtCashFlowKamokuCode.SetError()
                ' While the code is invalid, the child-node function key set is applied and the F2
                ' and F3 captions are cleared.
                Call SetChildNodeSelectFunction()
                uclBaseFunction.SF2KeyText = String.Empty
                uclBaseFunction.SF3KeyText = String.Empty
                If validatingCount >= 2 Then
                    validatingCount = 0
                    scrollBarClickFlg = False
                End If
                ' errorFlg blocks node changes in treBase_BeforeActivate, validatingErrorFlg
                ' blocks cell moves in shtKamokuList_LeaveCell, and e.Cancel keeps focus in the
                ' box.
                errorFlg = True
                validatingErrorFlg = True
                e.Cancel = True
            Else
                ' Only validatingErrorFlg needs clearing here, because errorFlg was already reset
                ' at the start of the handler.
                validatingErrorFlg = False
            End If

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("CF科目コードValidatingでエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try

    End Sub

#End Region

#Region "キャッシュ・フロー科目名称のイベント"

    ''' <summary>
    ''' Same write-back as for the code, except that the name is stored as typed and there is no
    ''' stopTextChangedFlg check.
    ''' </summary>
    Private Sub txtCashFlowKamokuName_TextChanged(ByVal sender As Object,
                                                  ByVal e As System.EventArgs) Handles txtCashFlowKamokuName.TextChanged

        Try

            'テーブルの更新
            cfKamokuData.M_ZaiCFKamoku.DefaultView.RowFilter = "CFKamokuNaibuID = " & treBase.SelectedNodes(0).Key
            cfKamokuData.M_ZaiCFKamoku.DefaultView.Item(0).Item("CFKamokuName") = Me.txtCashFlowKamokuName.Text
            treBase.SelectedNodes(0).Text = NullReplace.NStr(cfKamokuData.M_ZaiCFKamoku.DefaultView.Item(0).Item("CFKamokuCode")) & "    " & NullReplace.NStr(cfKamokuData.M_ZaiCFKamoku.DefaultView.Item(0).Item("CFKamokuName"))

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("キャッシュ・フロー科目名称変更処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try

    End Sub

#End Region

#Region "テキストボックスイベント処理(フォーカスを失った時)"

    Private Sub txtCashFlowKamokuCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCashFlowKamokuCode.Leave

        ' A blank code stays blank; only non-empty text is passed through CheckZeroCode when the
        ' box loses focus.
        If Not Me.txtCashFlowKamokuCode.Text.Equals(String.Empty) Then
            Me.txtCashFlowKamokuCode.Text = CheckZeroCode(Me.txtCashFlowKamokuCode.Text)
        End If

    End Sub

#End Region

#Region "親クラスから引き継がれるFWコントロールイベント"

#Region "treBase"

#Region "ツリーにフォーカス"
    ''' <summary>
    ''' ノード選択前処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub treBase_BeforeActivate(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinTree.CancelableNodeEventArgs) Handles treBase.BeforeActivate

        Try
            ' nodeEventStopFlg is raised by treBase_AfterSelect while it reselects oldNode, so
            ' that reselection made by code is not validated again.
            If nodeEventStopFlg Then Exit Sub

            ' An outstanding error from validation, from the sheet or from F6/F7 cancels the
            ' activation outright.
            If errorFlg Then
                If zeroErrerFlg Then
                    UIUtil.ShowMessage(UserContext, ZaiErrTekiyoCodeNashi, "", "", "", "", "", "")
                    zeroErrerFlg = False
                End If
                e.Cancel = True
                Exit Sub
            End If

            'コードエラーチェックメッセージ格納
            Dim err As String
            '明細行有無
            Dim notExists As Boolean

            ' err holds the code/name message; notExists becomes True when ErrorCheck or
            ' CheckActiveRowCheck finds a problem in the sheet rows, and the second check is
            ' consulted only when the first one passed.
            err = Me.CFErrerCheck(False)
            notExists = ErrorCheck()
            If Not notExists Then
                notExists = CheckActiveRowCheck()
            End If

            ' The current node is saved only when both checks pass; in the other cases activation
            ' is not cancelled, and oldNode is recorded instead so that treBase_AfterSelect puts
            ' the selection back.
            If err.Equals(String.Empty) And Not notExists Then
                '---- ノードの選択を解除しようとした時の処理 ----
                shtKamokuList.Redraw = False
                If Not Me.cfDataSave Then
                    Me.txtCashFlowKamokuCode.Focus()
                    ' A failed save also records the current node, so the selection returns to it
                    ' and focus goes to the code box.
                    oldNode = treBase.SelectedNodes(0)
                End If
                shtKamokuList.Redraw = True
            Else
                If notExists Then
                    ' A sheet problem sends focus to the sheet after the selection is restored,
                    ' instead of showing err.
                    sheetFocusFlg = True
                Else
                    UIUtil.ShowMessage(UserContext, err, "", "", "", "", "", "")
                End If
                oldNode = treBase.SelectedNodes(0)
            End If

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("ツリーのノード選択前処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try

    End Sub
#End Region

#Region "ノード選択後"
    ''' <summary>
    ''' ツリーのノード選択後処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub treBase_AfterSelect(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinTree.SelectEventArgs) Handles treBase.AfterSelect

        Try
            If nodeEventStopFlg Then
                Exit Sub
            End If

            ' Restore path: oldNode was set by treBase_BeforeActivate, and nodeEventStopFlg is
            ' raised during the reselection so that neither this handler nor BeforeActivate
            ' repeats its checks for a change made by code.
            If oldNode IsNot Nothing Then
                nodeEventStopFlg = True
                treBase.ActiveNode = oldNode
                treBase.ActiveNode.Selected = True
                oldNode = Nothing
                nodeEventStopFlg = False
                If sheetFocusFlg Then
                    Call Me.shtKamokuList.Focus()
                    sheetFocusFlg = False
                Else
                    Me.txtCashFlowKamokuCode.SetError()
                    Me.txtCashFlowKamokuCode.Focus()
                End If
                Exit Sub
            End If

            ' Guards the SelectedNodes(0) accesses below.
            If treBase.SelectedNodes.Count = 0 Then
                Exit Sub
            End If

            '描画をOFF
            shtKamokuList.Redraw = False

            '親ノードを選択されたとき
            If treBase.SelectedNodes(0).Parent Is Nothing Then
                ' A node with no parent is a top-level node and gets the disabled function-key
                ' set; child nodes get the child set.
                Call SetEnableFalseFunction()
            Else
                Call SetChildNodeSelectFunction()
            End If

            ' Controls and grid are filled while redraw is off, so the sheet is painted once after
            ' loading.
            Call SetControllInfo()
            Call SetGridData()

            '表示をON
            shtKamokuList.Redraw = True

            ' Resets the background of the active cell on the newly loaded sheet to Color.Empty.
            If shtKamokuList.ActiveCell IsNot Nothing Then
                shtKamokuList.Controller.SetCellBackColor( _
                   New GrapeCity.Win.ElTabelle.Position(shtKamokuList.ActivePosition.Column, shtKamokuList.ActivePosition.Row), _
                   Color.Empty)
            End If
            ' Cancels a pending focus return from shtKamokuList_Leave, so that treBase_MouseUp
            ' does not pull focus back to the sheet after a node change.
            sheetFocusReverseFlg = False

            'コードセル ~ 定率セルのリーブセルイベントを呼び出す
            Call kamokuListLeaveCell()

            Me.txtCashFlowKamokuCode.Focus()
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("ツリーのノード選択後処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try

    End Sub
#End Region

#Region "ツリーをクリック時"

    Private Sub treBase_MouseDown(ByVal sender As Object,
                                  ByVal e As System.Windows.Forms.MouseEventArgs) Handles treBase.MouseDown

        ' A 19-pixel strip along the right and bottom edges counts as the tree's scroll bars; for
        ' a tree 200 wide and 300 high, x is 181 and y is 281, so a press at X=190 or at Y=290
        ' inside the control counts as a scroll-bar press.
        Dim x As Integer = treBase.Width - 19
        Dim y As Integer = treBase.Height - 19

        scrollBarClickFlg = False
        sheetLeaveFlg = False
        ' VB evaluates And before Or, so the test is "inside the right strip" or "inside the
        ' bottom strip".
        If e.X > x And e.X <= treBase.Width And e.Y >= 0 And e.Y <= treBase.Height _
            Or e.Y > y And e.Y <= treBase.Height And e.X >= 0 And e.X <= treBase.Width Then
            scrollBarClickFlg = True
            ' sheetLeaveFlg makes shtKamokuList_Leave skip its checks, and treBase_MouseUp then
            ' gives focus back to the sheet.
            sheetLeaveFlg = True
        End If

    End Sub

    Private Sub treBase_MouseUp(ByVal sender As Object,
                                ByVal e As System.Windows.Forms.MouseEventArgs) Handles treBase.MouseUp

        If sheetLeaveFlg Then
            shtKamokuList.Focus()
            sheetLeaveFlg = False
        ElseIf sheetFocusReverseFlg Then
            If treBase.Focused Then
                shtKamokuList.Focus()
                sheetFocusReverseFlg = False
            End If
        End If

    End Sub

#End Region

    Private Sub treBase_Leave(sender As System.Object, e As System.EventArgs) Handles treBase.Leave
        ' Clears the scroll-bar marker, so a later validation of the code box shows its message
        ' again.
        scrollBarClickFlg = False
    End Sub

#End Region

#Region "shtKamokuList"

#Region "LeaveCellイベント処理"
    ''' <summary>
    ''' 科目コードセル ~ 通貨セルのLeaveCellイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shtKamokuList_LeaveCell(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.LeaveCellEventArgs) Handles shtKamokuList.LeaveCell

        Try
            ' While the code box is invalid, the sheet cursor cannot move.
            If validatingErrorFlg Then
                e.Cancel = True
                Exit Sub
            End If

            ' delKbn lets exactly one LeaveCell through without checks and is cleared as it is
            ' used.
            If delKbn Then
                delKbn = False
                Exit Sub
            End If
            ' AllLeaveCell gets the target column and row and returns True to keep the cursor
            ' where it is.
            e.Cancel = Me.AllLeaveCell(e.NewPosition.Column, e.NewPosition.Row)

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("科目コードの値が変化した時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try

    End Sub
#End Region

#Region "シートのフォーカスを失った時のイベント処理"

    Private Sub shtKamokuList_Leave(sender As System.Object, e As System.EventArgs) Handles shtKamokuList.Leave

        Try

            ' After a scroll-bar press on the tree all leave processing is skipped, because focus
            ' is returned to the sheet on mouse up.
            If sheetLeaveFlg Then
                Exit Sub
            End If

            '選択行確定
            Call shtKamokuList.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.EndEdit)

            'コンボ項目のチェック
            Call SetActiveNameColumn()
            '補助科目選択の判断
            Call SetSheetHojoKamoku()

            '選択行確定
            Call shtKamokuList.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.EndEdit)

            ' errorFlg is reset here and set again below only if the sheet fails its checks.
            errorFlg = False
            ' When focus moves to the tree, the row is recorded with SetRow and
            ' sheetFocusReverseFlg is set so that treBase_MouseUp can return focus; the row checks
            ' are not run in that case.
            If treBase.Focused Then
                'グリッドから科目リストへフォーカスが移動した場合
                SetRow(shtKamokuList.ActivePosition.Row)
                sheetFocusReverseFlg = True
                Exit Sub
            End If

            Dim notExists As Boolean

            notExists = ErrorCheck()
            If Not notExists Then
                notExists = CheckActiveRowCheck()
            End If
            ' On a sheet problem, focus is held in the sheet and errorFlg keeps node changes in
            ' the tree refused.
            If notExists Then
                Call shtKamokuList.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.EndEdit)
                shtKamokuList.Select()
                errorFlg = True
            Else
                If treBase.SelectedNodes(0).Parent Is Nothing Then
                    Call SetEnableFalseFunction()
                Else
                    Call SetChildNodeSelectFunction()
                End If
                uclBaseFunction.SF2KeyText = String.Empty
                uclBaseFunction.SF3KeyText = String.Empty
                ' With at least one row, AllLeaveCell(-1, -1) runs the cell checks without a
                ' target position, and a True result marks an error.
                If shtKamokuList.MaxRows > 0 Then
                    If AllLeaveCell(-1, -1) Then
                        errorFlg = True
                    End If
                End If
            End If

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("科目コードの値が変化した時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try

    End Sub

#End Region

#End Region

#End Region

#Region "ポップアップ後処理"

    ''' <summary>
    ''' ポップアップ後処理
    ''' </summary>
    ''' <param name="selectData"></param>
    ''' <remarks></remarks>
    Private Sub kamokuGuide_Close(ByVal selectData As System.Data.DataSet,
                                  ByVal isOKClose As Boolean) Handles guiKamokuGuide.GuideClose,
                                                                      guiHojoGuide.GuideClose,
                                                                      guiGokeiGuide.GuideClose,
                                                                      guiChoseiInputGuide.GuideClose,
                                                                      guiChoseiKamokuGuide.GuideClose

        Try

            ' Shared close handler for the five guides; the active position is read before
            ' anything changes it.
            Dim activeRow As Integer = shtKamokuList.ActivePosition.Row
            Dim activeCol As Integer = shtKamokuList.ActivePosition.Column
            Dim key As Object = Nothing
            ' isGuideOpen is cleared whether the guide was confirmed or cancelled; a cancelled
            ' guide changes nothing else.
            isGuideOpen = False
            If isOKClose Then
                ' The first column of the first row of the guide's selection is written into the
                ' active cell as text.
                key = selectData.Tables(0).Rows(0).Item(0)
                shtKamokuList.ActiveCell.Value = NullReplace.NStr(key)

                ' After a pick the cursor moves to column 5 by default; only a pick made in column
                ' 1 can send it to column 3 instead.
                Dim nextCol As Integer = 5
                If activeCol = 1 Then
                    Dim rowIdx As Integer = shtKamokuList.ActivePosition.Row

                    ' Column 0 holds the row kind mark; for kanjoKamokuMark rows the picked code
                    ' is resolved to an internal ID, where -1 means it was not found.
                    If shtKamokuList.Item(0, rowIdx).Text.Equals(kanjoKamokuMark) Then
                        Dim kamokuNaibuID As Integer = guiKamokuGuide.GetKamokuNaibuID(NullReplace.NInt(key))

                        If kamokuNaibuID <> -1 Then
                            ' When that account uses sub-accounts, columns 3 and 4 are cleared if
                            ' IsValueChange reports a change, and column 3 is enabled and becomes
                            ' the next cell; a pick in row 2 then lands on (3, 2) instead of (5,
                            ' 2).
                            If guiKamokuGuide.GetHojoUseKbn(kamokuNaibuID) Then
                                If IsValueChange() Then
                                    shtKamokuList.Item(3, activeRow).Text = String.Empty
                                    shtKamokuList.Item(4, activeRow).Text = String.Empty
                                End If
                                shtKamokuList.Item(3, rowIdx).Enabled = True
                                nextCol = 3
                            End If
                        End If
                    ElseIf shtKamokuList.Item(0, rowIdx).Text.Equals(choseiKamokuMark) Then
                        ' choseiKamokuMark rows move to column 3 without the sub-account lookup,
                        ' with the same clearing of columns 3 and 4.
                        nextCol = 3
                        If IsValueChange() Then
                            shtKamokuList.Item(3, activeRow).Text = String.Empty
                            shtKamokuList.Item(4, activeRow).Text = String.Empty
                        End If
                    End If
                End If


                ' Only the column changes; the cursor stays on the active row.
                shtKamokuList.ActivePosition = New GrapeCity.Win.ElTabelle.Position(nextCol, shtKamokuList.ActivePosition.Row)
                shtKamokuList.Focus()
            End If

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("ポップアップガイドを閉じた時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try

    End Sub

#End Region

End Class
