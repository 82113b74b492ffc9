' Handles the function keys, drop-down list and grid setup for the mapping grid dgdMapping. F8
' deletes the selected visible rows after a confirmation dialog, also dropping paired counterpart
' rows for accounting-book data, and then moves focus to a nearby visible row. The other keys
' close the form or all forms, press the affirmation button, insert a marker character, or page
' the grid and whichever guides are shown. FromLoadProc must run first: it registers grid
' shortcuts, initializes the four guides and wires the shared drop-down list, which Parent_Move
' keeps positioned at the active cell. SetCellMaxLength changes a text cell's length and format
' while keeping the caret.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Infragistics.Win.Misc


Partial Public Class frmZaiFtSharedMappingBase
    Inherits frmZaiFwFormBase

#Region "FW画面用追加"
    ''' <summary>F8キー押下時の処理</summary><remarks></remarks>
    Private Sub uclBaseFunction_F8KeyDown() Handles uclBaseFunction.F8KeyDown
        ' Every Exit Sub inside this Try still runs the Finally block, so Redraw is set back to
        ' True on every exit path, including the early returns.
        Try

            ' With no rows there is nothing to delete.
            If dgdMapping.MaxMRows = 0 Then
                Exit Sub
            End If

            ' A row height of zero marks a hidden row, so F8 does nothing while the active row is
            ' hidden.
            If dgdMapping.MRows(dgdMapping.ActiveMRowIndex).GetRowHeight(0%) = 0 Then
                Exit Sub
            End If
            ' Collects each row index once from all selection ranges, so overlapping ranges 2-4
            ' and 3-5 give 2,3,4,5. Rows with no view row are skipped. For KamokuType "0", rows
            ' with Renban 0 are also skipped; for "1", rows with AiteRenban 0.
            Dim selectedRows As New List(Of Integer)
            Dim selectionRanges() As MRange = dgdMapping.GetSelectionRanges()
            For Each range As MRange In selectionRanges
                For rowIndex As Integer = range.TopMRow To range.BottomMRow
                    Dim mappingData As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow = Me.GetViewRow(rowIndex)
                    If Not selectedRows.Contains(rowIndex) AndAlso mappingData IsNot Nothing Then
                        If Not ((Me.KamokuType = "0" AndAlso mappingData.Renban = 0) OrElse (Me.KamokuType = "1" AndAlso mappingData.AiteRenban = 0)) Then
                            selectedRows.Add(rowIndex)
                        End If
                    End If
                Next
            Next

            ' Any cell edit in progress is cancelled before the dialog, so the typed text is
            ' discarded even if the user then answers No.
            dgdMapping.KeyAction(MKeyAction.CancelEdit)

            ' An empty selection still reaches this dialog; a Yes then deletes nothing but still
            ' runs the focus logic below.
            If UIUtil.ShowMessage(Me.UserContext, "Zai_Con_Delete", "", "", "", "", "", "") <> DialogResult.Yes Then
                Exit Sub
            End If

            AllGuideClose()

            dgdMapping.Redraw = False
            Dim focusPosition = dgdMapping.ActivePosition
            Dim index As Integer = dgdMapping.ActiveMRowIndex
            ' The temporary focus column on the active row is made activatable and given focus
            ' while rows are removed; it is made non-activatable again near the end once focus has
            ' moved.
            dgdMapping.Item(index, Me.FocusKeyTemporary).CanActivate = True
            dgdMapping.ActiveCellKey = Me.FocusKeyTemporary
            ' Rows are removed from the highest index down so the indexes still waiting in
            ' selectedRows keep pointing at the same rows. For example, with 2 and 5 selected,
            ' removing 5 first leaves row 2 in place; removing 2 first would shift the old row 5
            ' to index 4.
            For Each rowIndex As Integer In From aRowIndex In selectedRows Order By aRowIndex Descending
                Dim index2 As Integer = rowIndex
                Dim srcRowData As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow = Me.GetViewRow(index2)
                If Me.KamokuType = "0" Then
                    Dim isAccountingBook As Boolean = srcRowData.DataClass = ZaiFwConst.SharedImport.DataClass.AccountingBook.Value
                    ' Only when the source row is an accounting-book row, this also removes data
                    ' rows whose Renban/AiteRenban are the source's pair swapped, whose
                    ' AiteDataClass equals the source DataClass, and whose Import is null. ToList
                    ' takes a snapshot, so removing rows inside the loop does not change the
                    ' sequence being enumerated.
                    For Each row As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow In m_MappingData.M_ZaiSharedImportMapping.Where( _
                                    Function(dstRowRow) isAccountingBook AndAlso _
                                        dstRowRow.AiteDataClass = srcRowData.DataClass AndAlso _
                                        dstRowRow.Renban = srcRowData.AiteRenban AndAlso _
                                        dstRowRow.AiteRenban = srcRowData.Renban AndAlso _
                                        dstRowRow.IsImportNull()).ToList()
                        ' When both the target and counterpart serial numbers are set (not -1) and
                        ' this removed counterpart matches that pair, the counterpart number is
                        ' cleared to -1.
                        If Not Me.TargetRenban = -1 AndAlso Not Me.AiteKamokuRenban = -1 Then
                            'InputExcelFormCtrl.vbで画面間データ行挿入をしているのだが取得した連番には無いｺｰﾄﾞが含まれているので挿入予定行を考慮に入れない場合、行挿入と削除後の連番がデータ（つまり、削除した行の連番）とかぶる行がある
                            If Me.TargetRenban = row.Renban AndAlso AiteKamokuRenban = row.AiteRenban Then
                                Me.AiteKamokuRenban = -1
                            End If
                        End If
                        m_MappingData.M_ZaiSharedImportMapping.Rows.Remove(row)
                    Next
                    ' The target serial number is cleared when the deleted row is itself the
                    ' target.
                    If Not Me.TargetRenban = -1 AndAlso Me.TargetRenban = srcRowData.Renban Then
                        Me.TargetRenban = -1
                    End If
                Else
                    ' For other kamoku types no counterpart rows are removed; only the counterpart
                    ' number is cleared, and only when the deleted row matches both stored
                    ' numbers.
                    If Not Me.TargetRenban = -1 AndAlso Not Me.AiteKamokuRenban = -1 Then
                        If Me.TargetRenban = srcRowData.Renban AndAlso AiteKamokuRenban = srcRowData.AiteRenban Then
                            Me.AiteKamokuRenban = -1
                        End If
                    End If
                End If
                ' The grid row and its data row are removed together. The registration row index
                ' is recomputed after each removal, and MaxMRows is reduced by one to match.
                dgdMapping.RemoveMRow(index2)
                m_MappingData.M_ZaiSharedImportMapping.RemoveM_ZaiSharedImportMappingRow(srcRowData)
                Me.SetRegistMRowIndex()
                dgdMapping.MaxMRows -= 1
                dgdMapping.Redraw = False
            Next
            'データ０行なら新行の追加
            Dim r As Boolean = True
            ' The scan starts at row 1, so row 0 never counts as visible. If no later row is
            ' visible, a new row is added; with MaxMRows 1 the loop does not run and a row is
            ' always added.
            For i As Integer = 1% To dgdMapping.MaxMRows - 1
                If dgdMapping.GetMRow(i).GetRowHeight(0) <> 0 Then
                    r = False
                    Exit For
                End If
            Next
            If r Then
                Me.AddNewRow(-1)
            End If

            ' Chooses the row to focus. The old index is clamped to the last row, then the search
            ' goes upward for a visible row and, if none is found, downward. Example: old index 7
            ' and 5 rows left gives index 4; if row 4 is hidden and row 3 visible, row 3 is
            ' chosen.
            Dim firstDispRow As Integer = -1%
            If index > dgdMapping.MaxMRows - 1% Then
                index = dgdMapping.MaxMRows - 1%
            End If
            For i As Integer = index To 0% Step -1%
                If dgdMapping.GetMRow(i).GetRowHeight(0) <> 0 Then
                    firstDispRow = i
                    Exit For
                End If
            Next
            If firstDispRow = -1% Then
                For i As Integer = index To dgdMapping.MaxMRows - 1%
                    If dgdMapping.GetMRow(i).GetRowHeight(0) <> 0 Then
                        firstDispRow = i
                        Exit For
                    End If
                Next
            End If
            ' If no visible row is found, focus is left where it is and the temporary column stays
            ' activatable.
            If firstDispRow <> -1% Then
                Me.SetFocusKeyMostLeft(firstDispRow)
                If index <= dgdMapping.MaxMRows - 1% Then
                    ' This resets the row at the old index, which may now be a different row than
                    ' the one whose flag was set earlier.
                    dgdMapping.Item(index, Me.FocusKeyTemporary).CanActivate = False
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F8キー押下時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Finally
            dgdMapping.Redraw = True
        End Try
    End Sub

    ''' <summary>F10キー押下時の処理</summary><remarks></remarks>
    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        Try
            ' F10 goes through the affirmation button's click, so the key and the button share one
            ' code path.
            btnBaseAffirmation.PerformClick()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F10キー押下時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>F11キー押下時の処理</summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F11KeyDown() Handles uclBaseFunction.F11KeyDown
        Try
            '禁則文字表示中、セル非活性の場合、禁則表示ボタンは使用できないようにする
            If Me.uclBaseFunction.F11KeyText = String.Empty OrElse Me.dgdMapping.ActiveCell Is Nothing Then
                Exit Sub
            End If
            ' Only cells edited by a TextEditor take the marker; other editors ignore the key.
            Dim cellEditor As Editors.TextEditor
            If TypeOf Me.dgdMapping.ActiveCell.Editor Is Editors.TextEditor Then
                cellEditor = DirectCast(Me.dgdMapping.ActiveCell.Editor, Editors.TextEditor)
                ' The marker is inserted only while the current text is shorter than MaxLength.
                Dim value = Me.dgdMapping.ActiveCell.Text
                '最大入力文字数に達していなければ
                If value.Length < cellEditor.MaxLength Then
                    'カーソル位置へ禁則文字挿入・上書き
                    Dim selStart As Integer = cellEditor.SelectionStart
                    Dim selLen As Integer = cellEditor.SelectionLength
                    ' The marker replaces the current selection. Example: text "ABCD" with
                    ' SelectionStart 1 and SelectionLength 2 becomes "A¦D", and the caret is then
                    ' placed at 2 with nothing selected.
                    Me.dgdMapping.ActiveCell.Text = value.Substring(0, selStart) & "¦" & value.Substring(selStart + selLen)
                    cellEditor.SelectionStart = selStart + 1
                    cellEditor.SelectionLength = 0
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F11キー押下時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>F12キー押下時の処理</summary><remarks></remarks>
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12キー押下時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>SF2キー押下時の処理</summary><remarks></remarks>
    Private Sub uclBaseFunction_SF2KeyDown() Handles uclBaseFunction.SF2KeyDown
        ' Every guide that is shown is paged with PageScroll(True), so more than one guide can
        ' scroll on a single key press; SF3 below does the same with False.
        Try
            '科目ガイド
            If Me.guiKamokuGuide.IsShowGuide() Then
                Me.guiKamokuGuide.PageScroll(True)
            End If

            '補助科目ガイド
            If Me.guiHojoGuide.IsShowGuide() Then
                Me.guiHojoGuide.PageScroll(True)
            End If

            '部門ガイド
            If Me.guiBumonGuide.IsShowGuide() Then
                Me.guiBumonGuide.PageScroll(True)
            End If

            '課税区分ガイド
            If Me.guiKazeiKbnGuide.IsShowGuide() Then
                Me.guiKazeiKbnGuide.PageScroll(True)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF2キー押下時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>SF3キー押下時の処理</summary><remarks></remarks>
    Private Sub uclBaseFunction_SF3KeyDown() Handles uclBaseFunction.SF3KeyDown
        ' Counterpart of SF2: each shown guide is paged with PageScroll(False).
        Try
            '科目ガイド
            If Me.guiKamokuGuide.IsShowGuide() Then
                Me.guiKamokuGuide.PageScroll(False)
            End If
            '補助科目ガイド
            If Me.guiHojoGuide.IsShowGuide() Then
                Me.guiHojoGuide.PageScroll(False)
            End If

            '部門ガイド
            If Me.guiBumonGuide.IsShowGuide() Then
                Me.guiBumonGuide.PageScroll(False)
            End If

            '課税区分ガイド
            If Me.guiKazeiKbnGuide.IsShowGuide() Then
                Me.guiKazeiKbnGuide.PageScroll(False)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF3キー押下時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>SF6キー押下時の処理</summary><remarks></remarks>
    Private Sub uclBaseFunction_SF6KeyDown() Handles uclBaseFunction.SF6KeyDown
        Try
            ' SF6 and SF7 page the grid itself with PageScroll(True) and PageScroll(False).
            dgdMapping.Controller.PageScroll(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF6キー押下時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>SF7キー押下時の処理</summary><remarks></remarks>
    Private Sub uclBaseFunction_SF7KeyDown() Handles uclBaseFunction.SF7KeyDown
        Try
            dgdMapping.Controller.PageScroll(False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF7キー押下時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>SF12キー押下時の処理</summary><remarks></remarks>
    Private Sub uclBaseFunction_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
        Try
            '非活性の場合は処理をしない
            If Me.uclBaseFunction.SF12Enabled Then
                ' Closing all forms happens only while the SF12 key is enabled; otherwise the key
                ' is ignored.
                FormController.Instance.AllClose()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12キー押下時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 共通のドロップダウンリストのクリックイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub DropDownListbox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' Only the three input-category columns take the clicked value. The item text is cut
            ' at its first colon, so an item "1:..." writes "1". For any other column the list
            ' just closes.
            Select Case dgdMapping.ActiveCellKey
                Case "InputKbn_Input", "ZeiritsuKbn_Input", "SeikyuKbn_Input"
                    dgdMapping.ActiveCell.Text = DropDownListbox.SelectedItem.ToString().Split(":"c)(0)
            End Select
            ' The list is hidden after every click, whether or not a value was written.
            DropDownListFrom.Visible = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ドロップダウンリストクリック時の処理で例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 移動イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Parent_Move(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' Runs on both Move and SizeChanged of the form, but does anything only while the
            ' drop-down is visible.
            If DropDownListFrom.Visible Then
                ' The active cell's rectangle is relative to the grid, so the grid's screen origin
                ' is added to it. The list goes just below the cell, overlapping it by one pixel.
                ' If it would pass the bottom of the working area, it is placed above the cell
                ' instead. Example: origin y 500, cell top 100 and bottom 120, list height 200,
                ' working bottom 780: y is 619, 619+200 passes 780, so y becomes 400.
                Dim ca As Rectangle = dgdMapping.PositionToRectangle(dgdMapping.ActivePosition)
                If Not ca.IsEmpty Then
                    Dim p As Point = dgdMapping.PointToScreen(New Point(0%, 0%))
                    Dim x As Integer = p.X + ca.Left
                    Dim y As Integer = p.Y + ca.Bottom - 1%
                    Dim w As Rectangle = Screen.FromControl(Me).WorkingArea
                    Dim h As Integer = DropDownListbox.Height
                    If y + h > w.Bottom Then
                        y = p.Y + ca.Top - h
                    End If
                    DropDownListFrom.Location = New Point(x, y)
                Else
                    ' An empty cell rectangle hides the list instead of moving it.
                    DropDownListFrom.Visible = False
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("移動時の処理で例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>一定時間ごとに初回読み込み時のフィルタの状態を確認してフィルタ状態を更新</summary><remarks></remarks>
    Private Sub FilterTimer_Tick() Handles _FilterTimer.Tick
        'Dispose解放済みのエラースロー抑止
        Try

            ' Exceptions raised on a tick are only written to the log at Important level; no
            ' dialog is shown.
            CheckFilterStatus()

        Catch ex As Exception
            Logger.Instance.WriteLine(LogLevel.Important, ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Must run before the guides or the drop-down list are used. Each call adds the Click, Move
    ''' and SizeChanged handlers again, so a second call would make each of them fire twice.
    ''' </summary>
    Friend Sub FromLoadProc()
        SetWindowTitle()
        Dim vParam(0%) As Integer
        vParam(0%) = -1%
        ' Each of the three key combinations is registered as a grid shortcut with the same
        ' one-element parameter array holding -1.
        dgdMapping.Shortcuts.Add(Keys.F4, vParam)
        dgdMapping.Shortcuts.Add(Keys.Back Or Keys.Space Or Keys.Alt, vParam)
        dgdMapping.Shortcuts.Add(Keys.RButton Or Keys.MButton Or Keys.Space Or Keys.Alt, vParam)
        ' Enter does not move focus; Tab moves between cells, and IsMoveOnTab is set to False.
        dgdMapping.Controller.IsFocusMoveOnEnter = False
        dgdMapping.Controller.IsCellMoveOnTab = True
        dgdMapping.Controller.IsMoveOnTab = False
        dgdMapping.ColumnHeaders.HideSplitLine = DirectionMode.Both

        'IMEモードの初期化
        Me.Furigana = dgdMapping.Ime

        Me.kamokuImeMode = Me.GetKamokuIMEMode()

        '消費税設定を準備
        Me._shohizeiSetting = New ZaiShohizeiSetting(Me.KomonsakiData, Me.BasicInfoData, Me.KomonsakiEarlyShohizeiData)

        '初期化
        Me.guiKamokuGuide.ParentForm = Me
        Me.guiKamokuGuide.InitializeGuide()
        Me.guiHojoGuide.ParentForm = Me
        Me.guiHojoGuide.InitializeGuide()
        Me.guiBumonGuide.ParentForm = Me
        Me.guiBumonGuide.InitializeGuide()
        '課税区分
        Me.guiKazeiKbnGuide.KazeiType = KomonsakiData.M_CmmKomonsakiInfo(0).KazeiKbn
        Me.guiKazeiKbnGuide.JigyobunruiType = KomonsakiData.M_CmmKomonsakiInfo(0).JigyobunruiKbn

        ' Both invalid tax-category flags are explicitly set to False before the guide is
        ' initialized.
        Me.guiKazeiKbnGuide.IsInvalidKazeiKbnUse = New ZaiFwInvalidKazeiKbnUseSettingData() With {.IsUseVer27_0 = False, .IsUseVer27_2 = False}
        Me.guiKazeiKbnGuide.ParentForm = Me
        Me.guiKazeiKbnGuide.InitializeGuide()

        ' The list box fills the pop-up form, and making this form the owner keeps the pop-up
        ' above it.
        Me.DropDownListFrom.Controls.Add(DropDownListbox)
        Me.DropDownListFrom.Owner = Me
        DropDownListbox.Dock = DockStyle.Fill
        AddHandler DropDownListbox.Click, AddressOf DropDownListbox_Click
        AddHandler Me.Move, AddressOf Parent_Move
        AddHandler Me.SizeChanged, AddressOf Parent_Move
        '予期間開始日取得
        Me.yokkiToDate = ZaiFwUIUtil.GetZeiritsuValidDate(Me.UserContext, ZaiFwConst.KiKbn.Touki)
    End Sub

    ''' <summary>セルの文字最大入力数を設定する</summary>
    ''' <param name="maxLength">設定する文字数</param>
    ''' <param name="isNumericOnly">数値のみならばTrue</param>
    ''' <param name="pos">対象のシート位置</param>
    ''' <param name="isAllSelect">編集開始時に全選択ならばTrue</param>
    ''' <remarks></remarks>
    Friend Sub SetCellMaxLength(ByVal maxLength As Integer, _
                                ByVal isNumericOnly As Boolean, _
                                Optional ByVal pos As MPosition = Nothing, _
                                Optional ByVal isAllSelect As Boolean = True)
        Dim cell As MCell
        ' An omitted pos compares equal to Nothing, so the active cell is used; ActiveCell must
        ' then exist.
        If pos = Nothing Then
            cell = dgdMapping.ActiveCell
        Else
            cell = dgdMapping(pos)
        End If

        ' Cells with any other editor are left unchanged.
        If TypeOf cell.Editor Is Editors.TextEditor Then
            Dim editor = CType(cell.Editor, Editors.TextEditor)

            ' Nothing changes unless the length differs. For example, a call that only switches
            ' isNumericOnly while keeping the same length leaves the old format in place.
            If editor.MaxLength <> maxLength Then
                'フォーマットが変更された時だけ再描画する
                'editor.MaxLengthを変更すると再描画が走り、カーソル位置、スクロール位置が初期化される
                Dim selStart As Integer = editor.SelectionStart
                Dim selLen As Integer = editor.SelectionLength
                Dim curPos As Integer = editor.CursorPosition
                editor.MaxLength = maxLength
                ' Format "9" restricts input to digits; an empty format lifts the restriction.
                editor.Format = If(isNumericOnly, "9", "")
                cell.Editor = editor
                ' Edit mode is cancelled only when the changed cell is the active one, and Redraw
                ' is put back to its earlier value because the caller may have turned it off.
                If pos = Nothing OrElse dgdMapping.ActivePosition.Equals(pos) Then
                    Dim aRedraw As Boolean = dgdMapping.Redraw
                    dgdMapping.KeyAction(MKeyAction.CancelEdit)
                    dgdMapping.Redraw = aRedraw
                End If

                ' Restores the selection and caret captured before MaxLength changed; with
                ' isAllSelect True they are left as the editor sets them.
                If Not isAllSelect Then
                    editor.SelectionStart = selStart
                    editor.SelectionLength = selLen
                    editor.CursorPosition = curPos
                End If
            End If
        End If
    End Sub

#End Region

End Class
