' Handles user interaction for a form whose grid dgdZaimu shows one of five sheets, with a
' taxonomy tree treTaxonomy that has a text search, a tab strip mstMapping, and function-key
' commands from uclBaseFunction. The sheet handlers allow only digits and control keys to be
' typed, zero-pad column 5, and steer Enter and Tab through columns 4 and 5 and on to the next
' mapping tab. They also show a tooltip label over cells whose text is wider than the column. Most
' function-key handlers first commit the active cell with EndEdit, then act only while
' isLeaveCancel is False, so anything that leaves that flag True blocks tab changes, preview and
' closing. The tree handlers keep isFocusNodeExpand in step with expand, collapse and select
' events, and the search keeps beforeSearchCondition so a repeated search continues past the
' current node.
Imports System.Windows.Forms

Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinTree
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win
Imports Infragistics.Win.Misc
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors
Imports GrapeCity.Win.BaseGrid
Imports GrapeCity.Win.Input

Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Report.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Sh.UI.ServiceGateway
Imports Jalnorex.Ixvorio.XBRL.Data
Imports Jalnorex.Ixvorio.XBRL.Report
Imports Jalnorex.Ixvorio.Zai.Ks.UI.ServiceGateway

Partial Public Class frmZaiKsCSVKessanshoMappingInput
    Inherits frmZaiFwFormBase

#Region "変数"

#End Region


#Region "イベント処理"

    ''' <summary>
    ''' Sheet_LeaveCellイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Sheet_LeaveCell(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.LeaveCellEventArgs) _
        Handles shtTaishaku.LeaveCell, shtSoneki.LeaveCell, shtChuki.LeaveCell, shtKabunushi.LeaveCell, shtSeizo.LeaveCell
        Try
            ' Reads whichever cell is active on dgdZaimu's active sheet rather than the cell in e,
            ' and reformats only column 5; any exception is shown to the user instead of
            ' propagating.
            If dgdZaimu.ActiveSheet.ActivePosition.Column = 5 Then
                Dim tuika_value As Integer
                tuika_value = NInt(dgdZaimu.ActiveSheet.ActiveCell.Value)
                ' A zero result clears the cell, and anything else is written with at least three
                ' digits and leading zeros: 7 becomes "007", 42 becomes "042", and 1234 stays
                ' "1234".
                If tuika_value = 0 Then
                    dgdZaimu.ActiveSheet.ActiveCell.Value() = String.Empty
                Else
                    dgdZaimu.ActiveSheet.ActiveCell.Value() = String.Format("{0:000}", tuika_value)
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("シートのセル遷移時の処理で例外が発生しました。", ex)
        End Try

    End Sub

    ''' <summary>
    ''' Sheet_KeyPressイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Sheet_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles shtChuki.KeyPress, shtKabunushi.KeyPress, shtSeizo.KeyPress, shtSoneki.KeyPress, shtTaishaku.KeyPress
        Try
            ' Control characters such as Backspace pass through so editing keys still work, while
            ' letters, signs and punctuation are swallowed; the check applies to every column of
            ' all five sheets.
            If Char.IsDigit(e.KeyChar) = False AndAlso _
               Char.IsControl(e.KeyChar) = False Then
                'キー入力が数値ではない場合、イベント処理をキャンセル
                e.Handled = True
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("シートのキー処理で例外が発生しました。", ex)
        End Try

    End Sub

    ''' <summary>
    ''' Sheet_KeyDownイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Sheet_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) _
        Handles shtChuki.KeyDown, shtKabunushi.KeyDown, shtSeizo.KeyDown, shtSoneki.KeyDown, shtTaishaku.KeyDown

        Try
            ' Shift+Enter and Shift+Tab walk backward between column 4 and column 5 of the rows;
            ' the plain keys walk forward in the Else branch below.
            If e.Shift Then
                If e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Tab Then
                    Dim position As GrapeCity.Win.ElTabelle.Position = dgdZaimu.ActiveSheet.ActivePosition
                    Dim row As Integer = position.Row
                    position = dgdZaimu.ActiveSheet.ActivePosition
                    Dim column As Integer = position.Column
                    Dim nextColumnHidden As Boolean
                    ' Looks at the column just left of the active one; when it is hidden, a
                    ' backward move from column 5 cannot stop on column 4 and goes to the row
                    ' above instead.
                    nextColumnHidden = dgdZaimu.ActiveSheet.Columns(column - 1).Hidden
                    ' The first row has no row above, so from column 4, or from column 5 with a
                    ' hidden left column, focus leaves the grid for the previous control in tab
                    ' order and the key is consumed.
                    If row = 0 Then
                        If nextColumnHidden OrElse column = 4 Then
                            'シートの１行目で、かつタブ数値が見えない場合
                            Me.SelectNextControl(dgdZaimu, False, True, True, True)
                            'イベント処理をキャンセル
                            e.Handled = True
                            Exit Sub
                        End If
                    End If
                    ' Otherwise the cursor goes to column 5 of the row above. The exception is
                    ' column 5 with a visible left column, where the cursor moves back to
                    ' column 4 of the same row instead.
                    If Not nextColumnHidden AndAlso column = 5 Then
                        dgdZaimu.ActiveSheet.ActivePosition = New GrapeCity.Win.ElTabelle.Position(4, row)
                    Else
                        ' For example, from column 4 of row 3 the cursor lands on column 5 of row
                        ' 2, and from column 5 of row 3 with column 4 hidden it also lands on
                        ' column 5 of row 2.
                        dgdZaimu.ActiveSheet.ActivePosition = New GrapeCity.Win.ElTabelle.Position(5, row - 1)
                    End If

                    'イベント処理をキャンセル
                    e.Handled = True
                End If
            Else
                ' Only the very last cell (last row, column 5) is special-cased; every other cell
                ' uses the grid's NextCellThroughHidden key action, and the key is marked handled
                ' in both cases.
                If e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Tab Then

                    Dim nextMappingTab As Integer
                    Dim position As GrapeCity.Win.ElTabelle.Position = dgdZaimu.ActiveSheet.ActivePosition
                    Dim row As Integer = position.Row
                    position = dgdZaimu.ActiveSheet.ActivePosition
                    Dim column As Integer = position.Column

                    Dim currentRow As Integer
                    ' currentRow holds the index of the last row, not the active row; for example,
                    ' it is 19 for a sheet of 20 rows.
                    currentRow = dgdZaimu.ActiveSheet.Rows.Count - 1
                    ' When isLeaveCancel is True on the last cell, nothing moves, but the key is
                    ' still marked handled, so the cursor stays where it is.
                    If row = currentRow AndAlso column = 5 Then
                        'シートの最終行で、かつタブ数値である場合
                        If isLeaveCancel = False Then
                            '4行目(3行目)がTRUEであればタブ移動
                            '4行目(3行目)がFALSEであれば次の行の3行目(2行目)に移動
                            nextMappingTab = GetNextMappingTab(1)
                            ' If the index from GetNextMappingTab(1) is below the current tab's
                            ' index, the move would wrap backward, so focus goes to the confirm
                            ' button instead; otherwise that tab is selected.
                            If mstMapping.SelectedTab.Index > nextMappingTab Then
                                btnBaseAffirmation.Focus()
                            Else
                                '次のマッピグタブを選択
                                mstMapping.Tabs.Item(nextMappingTab).Selected = True
                            End If
                        End If
                    Else
                        dgdZaimu.ActiveSheet.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.NextCellThroughHidden)
                    End If

                    'イベント処理をキャンセル
                    e.Handled = True
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("シートのキー押下時の処理で例外が発生しました。", ex)
        End Try

    End Sub

    ''' <summary>
    ''' Sheet_MouseMoveイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Sheet_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
        Handles shtTaishaku.MouseMove, shtSoneki.MouseMove, shtSeizo.MouseMove, _
                shtKabunushi.MouseMove, shtChuki.MouseMove
        Try
            ' Shows the full text of a cell whose content is wider than its column by placing
            ' sheetTipLabel over that cell.
            Dim currentSheet As GrapeCity.Win.ElTabelle.Sheet = Me.dgdZaimu.ActiveSheet
            Dim hitRange As New GrapeCity.Win.ElTabelle.Range()

            ' Work is done only when the pointer is over the cell area and inside a different
            ' range from the one stored in sheetTipLabel_Range, so moving within one cell does not
            ' re-measure; ranges are compared by their string form.
            If currentSheet.HitTest(New Point(e.X, e.Y), hitRange) = GrapeCity.Win.ElTabelle.SheetArea.Cells AndAlso _
              Not hitRange.ToString.Equals(sheetTipLabel_Range.ToString()) Then

                Dim text As String = currentSheet(hitRange.LeftColumn, hitRange.TopRow).Text
                Dim textIndent As Integer = currentSheet(hitRange.LeftColumn, hitRange.TopRow).TextIndent

                ' The Graphics object is created from the sheet's window handle for measuring, and
                ' the Finally block disposes it even if measuring throws.
                Dim g As Graphics = Graphics.FromHwnd(currentSheet.Handle)
                Dim textWidth As Single
                Try
                    Dim f As Font = currentSheet(hitRange.LeftColumn, hitRange.TopRow).Font
                    'テキストの幅
                    textWidth = g.MeasureString(text, f, currentSheet.Width, New StringFormat()).Width + textIndent
                Finally
                    g.Dispose()
                End Try

                'マウスポインタの移動したらそのセルの幅とテキストの幅を比較する
                If currentSheet.Columns(hitRange.LeftColumn).Width < textWidth Then
                    'セルの幅よりテキストの幅のほうが大きかったらツールチップにてテキストを表示させる
                    Me.sheetTipLabel.Location = Me.PointToClient(currentSheet.PointToScreen(currentSheet.RangeToRectangle(hitRange).Location))
                    ' The label position is taken from the cell rectangle in sheet coordinates,
                    ' converted to screen and then to the form's client coordinates, because the
                    ' label is a child of the form rather than of the sheet.
                    Me.Controls.Add(sheetTipLabel)
                    ' The indent is divided by 6 and converted to a whole count of leading spaces,
                    ' so an indent of 12 gives 2 spaces; the cell text is passed through
                    ' GetChukiNaiyo before display.
                    Me.sheetTipLabel.Text = Space(textIndent / 6) & GetChukiNaiyo(text)
                    Me.sheetTipLabel.Visible = True
                    Me.sheetTipLabel.BringToFront()
                End If
                ' The range is recorded whether or not the label was shown, so later moves inside
                ' the same cell are skipped by the check above.
                Me.sheetTipLabel_Range = hitRange
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("シートへのマウス移動時の処理で例外が発生しました。", ex)
        End Try

    End Sub

    ''' <summary>
    ''' Sheet_MouseLeaveイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Sheet_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
         shtTaishaku.MouseLeave, shtSoneki.MouseLeave, shtSeizo.MouseLeave, _
        shtKabunushi.MouseLeave, shtChuki.MouseLeave
        Try
            'TextLabel(チップヘルプ表示)が表示している場合、Label.Hideイベント発生
            'マウスカーソルがLabel上にある場合、何もイベントが発生しなかったため、マウスカーソルがシート内から
            '外れた時にLabel非表示に設定
            Me.sheetTipLabel.Visible = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("シートからマウスが外れた時の処理で例外が発生しました。", ex)
        End Try

    End Sub

    ''' <summary>
    ''' Recalculates column widths through ColumnWidthAjust whenever the grid is resized; any
    ''' exception here is discarded without a message.
    ''' </summary>
    Private Sub dgdZaimu_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgdZaimu.Resize
        Try
            Call ColumnWidthAjust()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' treTaxonomy_KeyDownイベント処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub treTaxonomy_KeyKeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles treTaxonomy.KeyDown
        Try
            ' Enter and Tab leave the tree for the previous control (with Shift) or the next
            ' control in tab order rather than moving between nodes; Space calls SetTreeNode, the
            ' same call a double-click on a node's label makes.
            If e.Shift Then
                If e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Tab Then
                    Me.SelectNextControl(treTaxonomy, False, True, True, True)
                    'イベント処理をキャンセル
                    e.Handled = True
                End If
            Else
                If e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Tab Then
                    Me.SelectNextControl(treTaxonomy, True, True, True, True)
                    'イベント処理をキャンセル
                    e.Handled = True
                    Exit Sub
                End If
            End If

            If e.KeyCode = Keys.Space Then
                SetTreeNode()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("e-Tax勘定科目ツリーのキー押下時の処理で例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' sheetTipLabel_Clickイベント処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub sheetTipLabel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles sheetTipLabel.Click
        Try
            Me.sheetTipLabel.Visible = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ツールチップのクリック時の処理で例外が発生しました。", ex)
        End Try

    End Sub

    ''' <summary>
    ''' sheetTipLabel_MouseLeaveイベント処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub sheetTipLabel_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles sheetTipLabel.MouseLeave
        Try
            Me.sheetTipLabel.Visible = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ツールチップからマウスが外れた時の処理で例外が発生しました。", ex)
        End Try

    End Sub

#Region "treTaxonomy"

    ''' <summary>
    ''' cboIndustry_SelectedIndexChangedイベント処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>業種選択時にTree生成処理を行う</remarks>
    Private Sub cboIndustry_SelectedIndexChanged(ByVal sender As System.Object,
                                                ByVal e As System.EventArgs) _
                                                Handles cboIndustry.SelectedIndexChanged
        Try
            ' Each change of industry selection rebuilds the tree through SetTree.
            SetTree()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("業種コンボボックス選択時の処理で例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' cboIndustry_MouseWheelイベント処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cboIndustry_MouseWheel(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboIndustry.MouseWheel
        Try
            ' Marking the wheel event handled stops the wheel from changing the industry
            ' selection, which would otherwise trigger a tree rebuild; if the cast to
            ' HandledMouseEventArgs fails, the exception is ignored.
            CType(e, HandledMouseEventArgs).Handled = True
        Catch ex As Exception
        End Try
    End Sub

#End Region


#Region "cboTaxonomy"

    ''' <summary>
    ''' btnSearch_Clickイベント処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        Try
            Dim searchtext As String
            searchtext = txtSearch.Text

            ' An empty search box does nothing and leaves beforeSearchCondition unchanged.
            If searchtext <> "" Then
                Dim selectedTaxonomy As UltraTreeNode = Nothing
                '検索した文字が同じ場合
                If Me.beforeSearchCondition = searchtext Then
                    '選択中のノードがあるかチェック
                    If treTaxonomy.SelectedNodes.Count > 0 Then
                        ' Repeating the same text starts from the node after the current
                        ' selection, so pressing the button again steps on to later matches.
                        selectedTaxonomy = SearchTaxonomy(searchtext, treTaxonomy.SelectedNodes(0).NextVisibleNode)
                    End If
                End If
                If selectedTaxonomy Is Nothing Then
                    ' A new text, no selection, or no match after the selection restarts the
                    ' search at the tree's first root node, so after the last match the next
                    ' search begins again at the top.
                    selectedTaxonomy = SearchTaxonomy(searchtext, treTaxonomy.Nodes(0))
                End If

                If Not selectedTaxonomy Is Nothing Then
                    selectedTaxonomy.Selected = True
                    ' The found node is selected and put through BeginEdit then EndEdit(True), and
                    ' focus returns to the search button so another click continues from this new
                    ' selection.
                    selectedTaxonomy.BeginEdit()
                    selectedTaxonomy.EndEdit(True)
                    btnSearch.Focus()
                Else
                    UIUtil.ShowMessage(UserContext, "Zai_Err_TargetNoData")
                End If
                ' The text is remembered even when nothing was found, which makes the next click
                ' with the same text start after the selected node if one is selected.
                Me.beforeSearchCondition = searchtext
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("e-Tax勘定科目検索ボタン押下時の処理で例外が発生しました。", ex)
        End Try
    End Sub

#End Region

#Region "treTaxonomy"

    ''' <summary>
    ''' treTaxonomy_AfterCollapseイベント処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub treTaxonomy_AfterCollapse(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinTree.NodeEventArgs) Handles treTaxonomy.AfterCollapse
        Try
            ' isFocusNodeExpand mirrors the expansion state reported by the latest collapse,
            ' expand or select event; the double-click handler reads it to decide which way to
            ' toggle.
            isFocusNodeExpand = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("e-Tax勘定科目のノード縮小時の処理で例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' treTaxonomy_AfterExpandイベント処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub treTaxonomy_AfterExpand(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinTree.NodeEventArgs) Handles treTaxonomy.AfterExpand
        Try
            ' Set to True after any node expands, regardless of which node it was.
            isFocusNodeExpand = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage("e-Tax勘定科目のノード展開時の処理で例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' treTaxonomy_AfterSelectイベント処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub treTaxonomy_AfterSelect(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinTree.SelectEventArgs) Handles treTaxonomy.AfterSelect
        Try
            If treTaxonomy.SelectedNodes.Count = 0 Then
            Else
                ' On selection, the flag takes the newly selected node's expansion state; an empty
                ' selection leaves the flag as it was.
                isFocusNodeExpand = treTaxonomy.SelectedNodes(0).Expanded
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("e-Tax勘定科目のノード選択時の処理で例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' treTaxonomy_DoubleClickイベント処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub treTaxonomy_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles treTaxonomy.DoubleClick
        Try
            Dim clientArea As Rectangle
            ' Acts only with exactly one node selected and only when the double-click lands inside
            ' that node's bounds, so double-clicks elsewhere neither call SetTreeNode nor toggle
            ' expansion; e is cast to MouseEventArgs to get the location.
            If treTaxonomy.SelectedNodes.Count = 1 Then
                clientArea = treTaxonomy.SelectedNodes(0).Bounds
                If clientArea.Contains(CType(e, System.Windows.Forms.MouseEventArgs).Location) Then
                    '名称领域に限りセルリンクを作成する
                    SetTreeNode()
                    ' Expansion is set to the opposite of the recorded flag rather than to the
                    ' opposite of the node's current Expanded value.
                    treTaxonomy.SelectedNodes(0).Expanded = Not isFocusNodeExpand
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("e-Tax勘定科目のノードダブルクリック時の処理で例外が発生しました。", ex)
        End Try
    End Sub

#End Region

#Region "ボタン"

    ''' <summary>
    ''' 確認ボタンクリック時
    ''' </summary>
    Private Sub btnBaseAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBaseAffirmation.Click
        Try
            ' Closes the form directly, with no EndEdit and no isLeaveCancel check beforehand.
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタン押下時処理で例外が発生しました。", ex)
        End Try
    End Sub

#End Region

#End Region

#Region "ファンクションキー"

    ''' <summary>
    ''' F2キーを押下した時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F2KeyDown() Handles uclBaseFunction.F2KeyDown
        Try
            ' EndEdit commits the active cell first, and the tab change and hiding of the tooltip
            ' happen only if isLeaveCancel is then False.
            dgdZaimu.ActiveSheet.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.EndEdit)

            ' GetNextMappingTab(-1) supplies the previous tab's index, mirroring the +1 used by F3
            ' and by Enter on the last cell.
            If isLeaveCancel = False Then
                'シートの入力を確定
                '前のマッピグタブに遷移
                mstMapping.Tabs.Item(GetNextMappingTab(-1)).Selected = True
                sheetTipLabel.Visible = False
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F2キー押下時の処理で例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' F3キーを押下した時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F3KeyDown() Handles uclBaseFunction.F3KeyDown
        Try
            ' Same sequence as F2 but moving forward; unlike Enter on the last cell, F3 selects
            ' the returned tab even when its index is lower than the current one.
            dgdZaimu.ActiveSheet.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.EndEdit)

            If isLeaveCancel = False Then
                'シートの入力を確定
                '次のマッピグタブに遷移
                mstMapping.Tabs.Item(GetNextMappingTab(1)).Selected = True
                sheetTipLabel.Visible = False
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F3キー押下時の処理で例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' F6キーを押下した時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F6KeyDown() Handles uclBaseFunction.F6KeyDown
        Try
            ' F6 moves focus to the search box, and F7 below moves it to the industry combo, each
            ' only after the commit and only when isLeaveCancel is False.
            dgdZaimu.ActiveSheet.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.EndEdit)

            If isLeaveCancel = False Then
                txtSearch.Select()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F6キー押下時の処理で例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' F7キーを押下した時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F7KeyDown() Handles uclBaseFunction.F7KeyDown
        Try
            dgdZaimu.ActiveSheet.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.EndEdit)

            If isLeaveCancel = False Then
                ' Gives keyboard access to the industry combo, whose selection drives the tree
                ' rebuild.
                cboIndustry.Select()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F7キー押下時の処理で例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' F9キーを押下した時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F9KeyDown() Handles uclBaseFunction.F9KeyDown
        Try
            Dim pPreviewDatas As OutputInfoCollection
            'シート状態を確定
            dgdZaimu.ActiveSheet.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.EndEdit)

            If isLeaveCancel = False Then

                'プレビューデータの格納
                pPreviewDatas = New OutputInfoCollection

                ' Builds one OutputInfoCollection entry under the name
                ' ZaiKsCSVKessanshoMappingOutputEdit, whose data comes from passing
                ' CreateSaveData's result through MakeMappingPreviewData after the edit has been
                ' committed.
                pPreviewDatas.Add(
                         UserContext,
                         "ZaiKsCSVKessanshoMappingOutputEdit", 1,
                         ReportSyurui.EmptyPrint_sansyouNaShiyou, True,
                         Nothing,
                         MakeMappingPreviewData(CreateSaveData()))
                With New ReportController(Me)
                    ' The original-font setting comes from the user context, and ReportStart is
                    ' then called with preview output.
                    .IsOriginalFont = ZaiFwUIUtil.GetOriginalFontUse(UserContext)
                    .ReportStart(UserContext,
                                  OutputSyurui.Preview,
                                  PrintSyurui.Print1_Mh2_Th3,
                                  False, pPreviewDatas, False, False)
                End With
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F9キー押下時の処理で例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' F10キーを押下した時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        Try
            ' F10 only moves focus to the confirm button; it neither commits the cell nor checks
            ' isLeaveCancel.
            btnBaseAffirmation.Focus()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F10キー押下時の処理で例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' F12キーを押下した時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            ' Closing follows the same commit-then-check sequence as the tab keys, so the form
            ' stays open while isLeaveCancel is True.
            dgdZaimu.ActiveSheet.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.EndEdit)

            If isLeaveCancel = False Then
                'シートの入力を確定
                Me.Close()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12キー押下時の処理で例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Shift+F5 restores the default mapping of the active row after the user confirms a message
    ''' that shows the text in column 1 of that row.
    ''' </summary>
    Private Sub uclBaseFunction_SF5KeyDown() Handles uclBaseFunction.SF5KeyDown
        Try
            ' The outer Finally turns redraw back on for every exit, including the early Exit Sub
            ' paths and the error path, so the sheet is not left with redraw off.
            Try
                If dgdZaimu.ActiveSheet.ActiveCell Is Nothing Then
                    Exit Sub
                End If

                'デフォルト復元動作
                Dim target As Integer = dgdZaimu.ActiveSheet.ActivePosition.Row

                ' Answering anything other than Yes leaves the row untouched.
                If Not UIUtil.ShowMessage(UserContext, "Zai_Con_BackDefault", "Name", dgdZaimu.ActiveSheet.Item(1, target).Text) = DialogResult.Yes Then
                    Exit Sub
                End If


                dgdZaimu.ActiveSheet.Redraw = False
                ' With redraw off and isLeaveNoError set to True, the active cell is moved to
                ' column 0 of the target row, SetDefultMapping rewrites that row in the sheet's
                ' data source, and the saved position is then restored.
                isLeaveNoError = True

                Dim lastPosition As Position = dgdZaimu.ActiveSheet.ActivePosition
                dgdZaimu.ActiveSheet.ActivePosition = New Position(0, target)

                Call SetDefultMapping(dgdZaimu.ActiveSheet.DataSource, target)

                dgdZaimu.ActiveSheet.ActivePosition = lastPosition

            Catch ex As Exception
                UIUtil.ShowErrorMessage("SF5キー押下時の処理で例外が発生しました。", ex)
                Exit Sub
            End Try

        Finally
            dgdZaimu.ActiveSheet.Redraw = True
        End Try
    End Sub

    ''' <summary>
    ''' Shift+F8 works like Shift+F5 but for every row, after one confirmation; during the loop, the
    ''' active cell sits in column 0 of its current row.
    ''' </summary>
    Private Sub uclBaseFunction_SF8KeyDown() Handles uclBaseFunction.SF8KeyDown
        Try
            Try
                If dgdZaimu.ActiveSheet.ActiveCell Is Nothing Then
                    Exit Sub
                End If

                If Not UIUtil.ShowMessage(UserContext, "Zai_Con_BackDefaultAll") = DialogResult.Yes Then
                    Exit Sub
                End If

                dgdZaimu.ActiveSheet.Redraw = False
                isLeaveNoError = True

                Dim lastPosition As Position = dgdZaimu.ActiveSheet.ActivePosition
                dgdZaimu.ActiveSheet.ActivePosition = New Position(0, dgdZaimu.ActiveSheet.ActivePosition.Row)

                ' The data source is cast to CZaiCSVKessanshoData to reach its C_ZaiCSVKessansho
                ' table; each row index from 0 to Count - 1 goes to SetDefultMapping, and with
                ' zero rows the loop does nothing.
                Dim dataSource As CZaiCSVKessanshoData = CType(dgdZaimu.ActiveSheet.DataSource, CZaiCSVKessanshoData)
                For i As Integer = 0 To dataSource.C_ZaiCSVKessansho.Rows.Count - 1
                    Call SetDefultMapping(dataSource, i)
                Next

                dgdZaimu.ActiveSheet.ActivePosition = lastPosition

            Catch ex As Exception
                UIUtil.ShowErrorMessage("SF5キー押下時の処理で例外が発生しました。", ex)
                Exit Sub
            End Try
        Finally
            dgdZaimu.ActiveSheet.Redraw = True
        End Try
    End Sub


    ''' <summary>
    ''' After the usual commit and check, a set isDssCall flag marks isDssAllClose and closes only
    ''' this form through CloseMe; otherwise the FormController branch runs.
    ''' </summary>
    Private Sub uclBaseFunction_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
        Try
            dgdZaimu.ActiveSheet.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.EndEdit)

            If isLeaveCancel = False Then
                If isDssCall Then
                    isDssAllClose = True
                    Me.CloseMe()
                Else
                    ' 全画面閉じる  
                    ' 全ての開いている画面を閉じ、メニューに戻る
                    FormController.Instance.AllClose()
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12キー押下時の処理で例外が発生しました。", ex)
        End Try
    End Sub

#End Region

End Class
