' Handles every key press in the journal entry grid dgdShiwakeDenpyo before the grid's own key
' handling, which runs only when e.Handled is left False. Esc puts back the value saved in
' escUndoValue. Up, Down and Enter work the open drop-down list or lookup guide, and Enter then
' moves focus or switches the image. The Space handler records a row in seikyuKbnFocusMRow, and
' the next Enter or Shift+Enter reads it and clears it. Lookup commits switch Redraw off, and the
' Finally block switches it back on.
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Library.Web.v1000
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors
Imports GrapeCity.Win.ElTabelle.Forms
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinTree
Imports GrapeCity.Win.CalendarBox

Partial Public Class ZaiFw2ShiwakeListInputControl
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwUserControlBase

#Region "イベント"

    ''' <summary>
    ''' Each key branch ends in one of three ways: it sets e.Handled and the grid skips the key, it
    ''' leaves e.Handled False and the grid handles the key, or it exits early.
    ''' </summary>
    Private Sub dgdShiwakeDenpyo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgdShiwakeDenpyo.KeyDown
        Try
            '伝票日付の回避処理
            Const F4 = 115
            ' Code 115 is Keys.F4. Marking it handled keeps the grid from acting on F4 at all; the
            ' date cells are the reason given above.
            If CInt(e.KeyCode) = F4 Then
                e.Handled = True
                Exit Sub
            End If

            '***************************************************************************
            '  Escキー処理                                                            *
            '***************************************************************************
            If e.KeyCode = Keys.Escape Then
                ' Only text and number editors get the Esc restore. For other editors Esc is left
                ' for the grid to handle.
                Dim l_type As Type = dgdShiwakeDenpyo.ActiveCell.Editor.GetType

                If l_type Is GetType(TextEditor) OrElse l_type Is GetType(NumberEditor) Then
                    ' escUndoValue is a nullable structure. With nothing saved, the handler exits
                    ' without setting Handled, so the grid's default Esc behaviour still runs.
                    If escUndoValue Is Nothing Then Exit Sub

                    ' The saved value is written back only if it was taken from this same
                    ' multi-row and cell key. Otherwise a value from another cell could overwrite
                    ' this one.
                    If escUndoValue.Value.MRow <> dgdShiwakeDenpyo.ActiveMRowIndex OrElse escUndoValue.Value.Key <> dgdShiwakeDenpyo.ActiveCellKey Then Exit Sub

                    dgdShiwakeDenpyo.ActiveCell.Value = CType(escUndoValue, EscUndoData).Value

                    SetActiveCellAllSelect()

                    e.Handled = True

                End If

                ' Esc always ends here, whatever the editor, so none of the branches below see it.
                Exit Sub
            End If

            ' This test comes before the plain Up/Down branches, so Alt+arrow opens the list
            ' through F4_KeyDown and never steps through it. The test compares the modifiers for
            ' equality, so Alt combined with Shift or Ctrl does not match.
            If (e.KeyCode = Keys.Down OrElse e.KeyCode = Keys.Up) _
                AndAlso Control.ModifierKeys = Keys.Alt Then
                F4_KeyDown()
                e.Handled = True
                Exit Sub
            End If

            If e.KeyCode = Keys.Down Then
                If Me.DropDownListbox.Visible Then
                    ' Stepping stops at the last item and never wraps. The cell gets the text
                    ' before the first colon, trimmed, so an item "12 : Name" writes "12".
                    If Me.DropDownListbox.SelectedIndex < Me.DropDownListbox.Items.Count - 1 Then
                        Me.DropDownListbox.SelectedIndex += 1
                        dgdShiwakeDenpyo.ActiveCell.Value = Me.DropDownListbox.SelectedItem.ToString.Split(":"c)(0).Trim
                        SetActiveCellAllSelect()
                    End If
                    ' The key is handled even at the end of the list, so the grid does not move to
                    ' another row while the list is open.
                    e.Handled = True
                End If
            ElseIf e.KeyCode = Keys.Up Then
                If Me.DropDownListbox.Visible Then
                    ' Stepping stops at index 0. With no selection (index -1), Up does nothing,
                    ' while Down moves to the first item.
                    If Me.DropDownListbox.SelectedIndex > 0 Then
                        Me.DropDownListbox.SelectedIndex -= 1
                        dgdShiwakeDenpyo.ActiveCell.Value = Me.DropDownListbox.SelectedItem.ToString.Split(":"c)(0).Trim
                        SetActiveCellAllSelect()
                    End If
                    e.Handled = True
                End If
                '***************************************************************************
                '  Enterキー処理                                                          *
                '***************************************************************************
            ElseIf e.KeyCode = Keys.Enter Then

                If e.Shift Then
                    'Shift+Enter

                    Me.isForward = False

                    ' Shift+Enter on ImportFlg goes to the start of the previous row. On row 0
                    ' it either raises ImageChange(False) in the image modes or moves
                    ' focus to the previous control.
                    If dgdShiwakeDenpyo.ActiveCellKey = "ImportFlg" Then
                        ' On the first row there is no previous row to go back to. The image modes
                        ' ask the owner for the previous image instead, and other modes leave the
                        ' control backwards.
                        If dgdShiwakeDenpyo.ActiveMRowIndex = 0 Then
                            If Mode = ModeType.SmartStorageMode OrElse Mode = ModeType.SmartSeikyuKanriMode OrElse Mode = ModeType.ReceiptImportMode Then
                                RaiseEvent ImageChange(False)
                                e.Handled = True
                            Else
                                Me.ParentForm.SelectNextControl(Me, False, True, True, True)
                            End If
                        Else
                            ' Column 0 of the previous multi-row, i.e. the start of that row.
                            dgdShiwakeDenpyo.ActivePosition = New MPosition(dgdShiwakeDenpyo.ActiveMRowIndex - 1, 0, 0)
                        End If
                    Else
                        ' seikyuKbnFocusMRow is set only when Space on Kingaku jumped to a
                        ' claim-type input in that row. Going back from that input returns to
                        ' Kingaku rather than to the cell physically before it.
                        If seikyuKbnFocusMRow = dgdShiwakeDenpyo.ActiveMRowIndex AndAlso
                            ((dgdShiwakeDenpyo.ActiveCellKey = "KariSeikyuKbn_Input") OrElse (dgdShiwakeDenpyo.ActiveCellKey = "KashiSeikyuKbn_Input")) Then
                            dgdShiwakeDenpyo.ActiveCellKey = "Kingaku"
                        Else
                            dgdShiwakeDenpyo.KeyAction(MKeyAction.PreviousCell)
                        End If
                    End If
                    ' Cleared after every Shift+Enter, so the jump back to Kingaku works only once
                    ' per Space jump.
                    seikyuKbnFocusMRow = -1
                Else
                    'Enter

                    If DropDownListbox.Visible Then
                        Dim l_EraInfo As DateUtil.JapaneseEraInfo
                        Select Case dgdShiwakeDenpyo.ActiveCellKey
                            Case "DenpyoEra"
                                If DropDownListbox.SelectedItem IsNot Nothing Then
                                    ' The list item carries "number:label". Only the part before
                                    ' the colon is used for the era lookup.
                                    l_EraInfo = GetEraInfoNumber(DropDownListbox.SelectedItem.ToString.Split(":"c)(0))
                                ElseIf IsNumeric(dgdShiwakeDenpyo.ActiveCell.Text) Then
                                    l_EraInfo = GetEraInfoNumber(dgdShiwakeDenpyo.ActiveCell.Text)
                                Else
                                    ' Text that is not a number is treated as an era letter and
                                    ' upper-cased before the lookup, so "r" and "R" find the same
                                    ' era.
                                    l_EraInfo = GetEraInfo(dgdShiwakeDenpyo.ActiveCell.Text.ToUpper)
                                End If
                                ' An unrecognised era clears the cell instead of keeping invalid
                                ' text.
                                If l_EraInfo Is Nothing Then
                                    dgdShiwakeDenpyo.ActiveCell.Value = ""
                                Else
                                    dgdShiwakeDenpyo.ActiveCell.Value = l_EraInfo.Symbol
                                End If
                            Case Else
                                If DropDownListbox.SelectedItem IsNot Nothing Then
                                    dgdShiwakeDenpyo.ActiveCell.Value = DropDownListbox.SelectedItem.ToString.Split(":"c)(0).Trim
                                End If
                        End Select

                    ElseIf guiKamokuGuide.IsShowGuide() Then
                        ' DeleteGuide closes the guide and returns the chosen entry, or Nothing if
                        ' none was chosen. Only the first row's Code is used.
                        Dim l_DataSet As DataSet = guiKamokuGuide.DeleteGuide()

                        dgdShiwakeDenpyo.ActiveCell.ImeMode = System.Windows.Forms.ImeMode.Disable

                        If Not l_DataSet Is Nothing Then
                            ' Redraw stays off while the cell and its related cells are updated.
                            ' The outer Finally turns it back on, even if an exception occurs.
                            dgdShiwakeDenpyo.Redraw = False

                            dgdShiwakeDenpyo.ActiveCell.Text = NStr(l_DataSet.Tables(0).Rows(0)("Code"))
                            ' Only the exact key "KariKamokuCode" is the Kari side. Every other
                            ' key goes to the Kashi side.
                            SetKamoku(If(dgdShiwakeDenpyo.ActiveCellKey = "KariKamokuCode", KariKashiKbn.Kari, KariKashiKbn.Kashi), dgdShiwakeDenpyo.ActiveMRowIndex, GetKamouRow(dgdShiwakeDenpyo.ActiveCell.Text))
                        End If
                    ElseIf guiKamokuCandidatesGuide.IsShowGuide() Then
                        Dim l_DataSet As DataSet = guiKamokuCandidatesGuide.DeleteGuide

                        dgdShiwakeDenpyo.ActiveCell.ImeMode = System.Windows.Forms.ImeMode.Disable

                        If Not l_DataSet Is Nothing Then
                            dgdShiwakeDenpyo.Redraw = False

                            ' A candidate pick returns early, skipping the focus move and the
                            ' seikyuKbnFocusMRow reset below. Redraw is still restored by Finally.
                            SetKamokuCandidates(l_DataSet.Tables(0).Rows(0)("No").ToString)
                            e.Handled = True
                            Exit Sub
                        End If
                    ElseIf guiHojoGuide.IsShowGuide() Then
                        Dim l_DataSet As DataSet = guiHojoGuide.DeleteGuide

                        dgdShiwakeDenpyo.ActiveCell.ImeMode = System.Windows.Forms.ImeMode.Disable

                        If Not l_DataSet Is Nothing Then
                            dgdShiwakeDenpyo.Redraw = False

                            dgdShiwakeDenpyo.ActiveCell.Text = NStr(l_DataSet.Tables(0).Rows(0)("Code"))
                            ' The sub-account row is found using the account ID held by the guide
                            ' together with the typed code.
                            SetHojo(If(dgdShiwakeDenpyo.ActiveCellKey = "KariHojoCode", KariKashiKbn.Kari, KariKashiKbn.Kashi), dgdShiwakeDenpyo.ActiveMRowIndex, GetHojoRow(guiHojoGuide.KamokuNaibuID, dgdShiwakeDenpyo.ActiveCell.Text))
                        End If
                    ElseIf guiBumonGuide.IsShowGuide() Then
                        Dim l_DataSet As DataSet = guiBumonGuide.DeleteGuide

                        dgdShiwakeDenpyo.ActiveCell.ImeMode = System.Windows.Forms.ImeMode.Disable

                        If Not l_DataSet Is Nothing Then
                            dgdShiwakeDenpyo.Redraw = False

                            dgdShiwakeDenpyo.ActiveCell.Text = NStr(l_DataSet.Tables(0).Rows(0)("Code"))

                            ' Unlike the other guides, the side here comes from the key prefix, so
                            ' any "Kari..." cell counts as Kari.
                            Dim k As KariKashiKbn = If(dgdShiwakeDenpyo.ActiveCellKey.StartsWith("Kari"), KariKashiKbn.Kari, KariKashiKbn.Kashi)

                            ' Column名は「KariKamokuCode」か「KashiKamokuCode」のどちらかなので部門情報の検索にも使い回し
                            SetBumon(k, dgdShiwakeDenpyo.ActiveMRowIndex, GetBumonRow(dgdShiwakeDenpyo.ActiveCell.Text, dgdShiwakeDenpyo(dgdShiwakeDenpyo.ActiveMRowIndex, If(k = ZaiFw2ShiwakeListInputControl.KariKashiKbn.Kari, "KariKamokuCode", "KashiKamokuCode")).Text))
                        End If
                    ElseIf guiKazeiKbnGuide.IsShowGuide() Then
                        Dim l_DataSet As DataSet = guiKazeiKbnGuide.DeleteGuide

                        If Not l_DataSet Is Nothing Then
                            dgdShiwakeDenpyo.Redraw = False

                            dgdShiwakeDenpyo.ActiveCell.Text = NStr(l_DataSet.Tables(0).Rows(0)("Code"))

                            ' CInt fails on non-numeric text. The exception reaches the Catch
                            ' below, which shows an error message.
                            SetKazeiKbn(If(dgdShiwakeDenpyo.ActiveCellKey = "KariKazeiKbn_Input", KariKashiKbn.Kari, KariKashiKbn.Kashi), dgdShiwakeDenpyo.ActiveMRowIndex, GetKazeiRow(CInt(dgdShiwakeDenpyo.ActiveCell.Text)))
                        End If
                    ElseIf guiTokureiGuide.IsShowGuide() Then
                        Dim l_DataSet As DataSet = guiTokureiGuide.DeleteGuide

                        If Not l_DataSet Is Nothing Then
                            dgdShiwakeDenpyo.Redraw = False

                            ' The special-case guide passes its Name column, not a Code, and
                            ' writes no cell text here.
                            Call SetInvoiceTokurei(NStr(l_DataSet.Tables(0).Rows(0)("Name")), dgdShiwakeDenpyo.ActiveMRowIndex)
                        End If
                    End If

                    ' FusenButton and Verification end a row. Enter goes to the start of the
                    ' next row. On the last row it raises ImageChange(True) in the image
                    ' modes, or otherwise moves focus to the next control.
                    If dgdShiwakeDenpyo.ActiveCellKey = "FusenButton" OrElse dgdShiwakeDenpyo.ActiveCellKey = "Verification" Then

                        ' MaxMRows - 1 is the last multi-row. Past it, the image modes request the
                        ' next image, and other modes leave the control forwards.
                        If dgdShiwakeDenpyo.ActiveMRowIndex = dgdShiwakeDenpyo.MaxMRows - 1 Then
                            If Mode = ModeType.SmartStorageMode OrElse Mode = ModeType.SmartSeikyuKanriMode OrElse Mode = ModeType.ReceiptImportMode Then
                                RaiseEvent ImageChange(True)
                                e.Handled = True
                            Else
                                Me.ParentForm.SelectNextControl(Me, True, True, True, True)
                            End If
                        Else
                            dgdShiwakeDenpyo.ActivePosition = New MPosition(dgdShiwakeDenpyo.ActiveMRowIndex + 1, 0, 0)
                        End If
                    ElseIf dgdShiwakeDenpyo.ActiveCellKey = "ImportFlg" AndAlso dgdShiwakeDenpyo.MRows(dgdShiwakeDenpyo.ActiveMRowIndex)("DenpyoYear").Lock Then
                        If dgdShiwakeDenpyo.ActiveMRowIndex = dgdShiwakeDenpyo.MaxMRows - 1 Then
                            If Mode = ModeType.SmartStorageMode OrElse Mode = ModeType.SmartSeikyuKanriMode OrElse Mode = ModeType.ReceiptImportMode Then
                                RaiseEvent ImageChange(True)
                                e.Handled = True
                            Else
                                Me.ParentForm.SelectNextControl(Me, True, True, True, True)
                            End If
                        Else
                            dgdShiwakeDenpyo.ActivePosition = New MPosition(dgdShiwakeDenpyo.ActiveMRowIndex + 1, 0, 0)
                        End If
                    ElseIf (dgdShiwakeDenpyo.ActiveCellKey = "Tekiyo" AndAlso Control.ModifierKeys = Keys.Control) Then
                        ' Ctrl+Enter in the summary cell exits without setting Handled, so the
                        ' editor handles the key. seikyuKbnFocusMRow is not cleared on this path.
                        Exit Sub
                    Else
                        If seikyuKbnFocusMRow = dgdShiwakeDenpyo.ActiveMRowIndex AndAlso
                            ((dgdShiwakeDenpyo.ActiveCellKey = "KariSeikyuKbn_Input") OrElse (dgdShiwakeDenpyo.ActiveCellKey = "KashiSeikyuKbn_Input")) Then
                            dgdShiwakeDenpyo.ActiveCellKey = "Kingaku"
                        Else
                            ' Moves to the next cell, except when the Space jump is being undone,
                            ' in which case focus returns to Kingaku.
                            dgdShiwakeDenpyo.KeyAction(MKeyAction.NextCell)
                        End If
                    End If
                    seikyuKbnFocusMRow = -1
                End If

                ' Every Enter path that reaches this line is marked handled, whichever branch
                ' above ran.
                e.Handled = True
                '***************************************************************************
                '  Period Keyキー処理                                                          *
                '***************************************************************************
            ElseIf e.KeyCode = Keys.Decimal Then
                If dgdShiwakeDenpyo.ActiveCellKey = "Kingaku" OrElse dgdShiwakeDenpyo.ActiveCellKey = "Shohizeigaku" Then
                    ' The decimal key is replaced only when the setting allows it and the replace
                    ' type is not NoReplace. Otherwise the key reaches the editor unchanged.
                    If FwkEPapInputControlData.Instance.CanUseTenKeyPadPeriodKeyReplace _
                        AndAlso Not FwkEPapInputControlData.Instance.TenKeyPadPeriodKeyReplaceType = FwkEPapInputControlData.TenKeyPadPeriodKeyReplaceTypes.NoReplace Then

                        Dim l_Value As Decimal
                        Dim l_ValueEditor As NumberEditor
                        ' The cast assumes both amount cells use a NumberEditor.
                        l_ValueEditor = CType(dgdShiwakeDenpyo.ActiveCell.Editor, NumberEditor)
                        l_Value = NDec(dgdShiwakeDenpyo.ActiveCell.Value)

                        If l_Value < Decimal.Zero Then
                            ' The amount is multiplied by the integer value of the replace type.
                            ' Negative amounts are checked against MinValue and all others against
                            ' MaxValue. With a multiplier of 100, -12 becomes -1200. If the result
                            ' would fall outside the limit, the key is not handled and reaches the
                            ' editor.
                            If (l_ValueEditor.MinValue <= (l_Value * CType(FwkEPapInputControlData.Instance.TenKeyPadPeriodKeyReplaceType, Integer))) Then
                                dgdShiwakeDenpyo.ActiveCell.Value = l_Value * CType(FwkEPapInputControlData.Instance.TenKeyPadPeriodKeyReplaceType, Integer)
                                e.Handled = True
                            End If
                        Else
                            ' Zero takes this branch, and 0 times any multiplier stays 0.
                            If (l_ValueEditor.MaxValue >= (l_Value * CType(FwkEPapInputControlData.Instance.TenKeyPadPeriodKeyReplaceType, Integer))) Then
                                dgdShiwakeDenpyo.ActiveCell.Value = l_Value * CType(FwkEPapInputControlData.Instance.TenKeyPadPeriodKeyReplaceType, Integer)
                                e.Handled = True
                            End If
                        End If
                    End If
                End If
                'HOMEキー処理（摘要）
                '反転をカーソル位置にする
            ElseIf e.KeyCode = Keys.Home AndAlso dgdShiwakeDenpyo.ActiveCellKey = "Tekiyo" Then
                Dim l_Editor As TextEditor = CType(dgdShiwakeDenpyo.ActiveCell.Editor, TextEditor)
                Dim l_StartPosition As Integer
                ' With the cursor already at position 0, the key is left to the editor's default
                ' Home.
                If l_Editor.CursorPosition <> 0 Then

                    ' Searches backward from the character before the cursor for the line break,
                    ' then skips its two characters. In "ab" & vbCrLf & "cd" with the cursor at 5,
                    ' the break is found at 2, so the line starts at 4.
                    l_StartPosition = dgdShiwakeDenpyo.ActiveCell.Text.LastIndexOf(vbCrLf, l_Editor.CursorPosition - 1)
                    If l_StartPosition = -1 Then
                        l_StartPosition = 0
                    Else
                        l_StartPosition += 2
                    End If

                    If Control.ModifierKeys = Keys.Shift Then
                        ' With no selection, Shift+Home selects from the line start up to the
                        ' cursor.
                        If l_Editor.SelectionLength = 0 Then
                            Dim l_Position As Integer = l_Editor.CursorPosition
                            l_Editor.SelectionStart = l_StartPosition
                            l_Editor.SelectionLength = l_Position - l_StartPosition
                        Else
                            ' With a selection, its start moves back to the line start and its
                            ' length grows by the same distance.
                            Dim l_Position As Integer = l_Editor.SelectionStart
                            l_Editor.SelectionStart = l_StartPosition
                            l_Editor.SelectionLength += l_Position - l_StartPosition
                        End If
                    Else
                        l_Editor.SelectionStart = l_StartPosition
                        l_Editor.SelectionLength = 0
                    End If
                    e.Handled = True
                End If
                'ENDキー処理（摘要）
                '反転をカーソル位置にする
            ElseIf e.KeyCode = Keys.End AndAlso dgdShiwakeDenpyo.ActiveCellKey = "Tekiyo" Then
                Dim l_Editor As TextEditor = CType(dgdShiwakeDenpyo.ActiveCell.Editor, TextEditor)
                Dim l_StartPosition As Integer
                Dim l_DefaultPosition As Integer

                ' The next line break at or after the cursor marks the end of the line. For "ab" &
                ' vbCrLf & "cd" with the cursor at 1, the end is 2. With no break, the end is the
                ' text length.
                l_StartPosition = dgdShiwakeDenpyo.ActiveCell.Text.IndexOf(vbCrLf, l_Editor.CursorPosition)

                If l_StartPosition = -1 Then
                    l_StartPosition = dgdShiwakeDenpyo.ActiveCell.Text.Length
                End If

                If Control.ModifierKeys = Keys.Shift Then
                    If l_Editor.SelectionLength = 0 Then
                        l_DefaultPosition = l_Editor.CursorPosition
                        l_Editor.SelectionStart = l_DefaultPosition
                        l_Editor.SelectionLength = l_StartPosition - l_DefaultPosition
                    Else
                        ' An existing selection is extended by the distance from the cursor to the
                        ' line end.
                        l_Editor.SelectionLength += l_StartPosition - l_Editor.CursorPosition
                    End If
                Else
                    l_Editor.SelectionStart = l_StartPosition
                    l_Editor.SelectionLength = 0
                End If
                ' End in the summary cell is always handled, even when the cursor is already at
                ' the line end.
                e.Handled = True
                'Spaceキー処理
            ElseIf e.KeyCode = Keys.Space Then
                If dgdShiwakeDenpyo.ActiveCellKey = "Kingaku" OrElse dgdShiwakeDenpyo.ActiveCellKey = "Shohizeigaku" Then
                    '金額or消費税額スペース押下時強制フォーカス遷移
                    Dim l_DataRow = GetDataRow(-1)
                    Dim l_mRow = dgdShiwakeDenpyo.ActiveMRowIndex

                    If dgdShiwakeDenpyo.ActiveCellKey = "Kingaku" Then
                        ' If the debit tax class allows a claim type ("1"), Space jumps to the
                        ' debit claim input; failing that, it tries the credit one. Recording the
                        ' row lets the next Enter or Shift+Enter come back to Kingaku.
                        If GetKazeiRow(l_DataRow.KariKazeiKbn).SeikyuYukoKbn = "1" Then
                            seikyuKbnFocusMRow = l_mRow
                            dgdShiwakeDenpyo.ActiveCellKey = "KariSeikyuKbn_Input"
                        ElseIf GetKazeiRow(l_DataRow.KashiKazeiKbn).SeikyuYukoKbn = "1" Then
                            seikyuKbnFocusMRow = l_mRow
                            dgdShiwakeDenpyo.ActiveCellKey = "KashiSeikyuKbn_Input"
                        End If
                    Else
                        ' On the tax amount, Space flips the cell's write-only state. This happens
                        ' only if the cell can be activated and the controller reports it as a
                        ' result cell.
                        If dgdShiwakeDenpyo(l_mRow, "Shohizeigaku").CanActivate AndAlso dgdShiwakeDenpyo.Controller.IsResultCell(l_mRow, "Shohizeigaku") Then
                            dgdShiwakeDenpyo.Controller.SetCellWriteOnly(l_mRow, "Shohizeigaku", Not dgdShiwakeDenpyo.Controller.IsCellWriteOnly(l_mRow, "Shohizeigaku"))

                        End If
                    End If
                End If

                ' This is a separate check after the amount block. Space is never marked handled
                ' on this path.
                If dgdShiwakeDenpyo.ActiveCellKey = "Verification" Then
                    Dim l_mRow As Integer = dgdShiwakeDenpyo.ActiveMRowIndex
                    Try
                        ' Focus is moved off the Verification cell, onto a dummy column made
                        ' activatable only for this, before the row's value changes. Finally puts
                        ' focus back on Verification and disables the dummy column again, even if
                        ' an exception occurs.
                        dgdShiwakeDenpyo.KeyAction(MKeyAction.NextColumn)
                        dgdShiwakeDenpyo(l_mRow, "DummyFocusColumn").CanActivate = True
                        dgdShiwakeDenpyo.ActiveCellKey = "DummyFocusColumn"

                        Dim l_DataRow = GetDataRow(-1)

                        ' JiKarikashiKbn cycles through three states on each Space: Null, then
                        ' False, then True, then back to Null.
                        If l_DataRow.IsJiKarikashiKbnNull Then
                            l_DataRow.JiKarikashiKbn = False
                        ElseIf l_DataRow.JiKarikashiKbn = False Then
                            l_DataRow.JiKarikashiKbn = True
                        ElseIf l_DataRow.JiKarikashiKbn = True Then
                            l_DataRow.SetJiKarikashiKbnNull()
                        End If
                        ' Updates the row's verification cell from the new flag value.
                        Call SetVerification(l_mRow, True)

                    Finally
                        dgdShiwakeDenpyo.ActiveCellKey = "Verification"
                        dgdShiwakeDenpyo(l_mRow, "DummyFocusColumn").CanActivate = False
                    End Try
                    Exit Sub
                End If
            ElseIf e.KeyCode = Keys.Delete Then
                ' Delete on a locked Verification cell is swallowed, so the grid cannot clear it.
                If dgdShiwakeDenpyo.ActiveCellKey = "Verification" AndAlso dgdShiwakeDenpyo.ActiveCell.Lock Then
                    e.Handled = True
                End If

            ElseIf e.KeyCode = Keys.Z AndAlso Control.ModifierKeys = Keys.Control AndAlso dgdShiwakeDenpyo.ActiveCellKey = "Tekiyo" Then
                ' Ctrl+Z in the summary cell restores beforeTekiyoValue. Only that single saved
                ' text can be restored.
                dgdShiwakeDenpyo.ActiveCell.Text = beforeTekiyoValue
                e.Handled = True
            End If
        Catch ex As Exception
            ' Any exception in the handler is shown to the user as a message and is not rethrown.
            UIUtil.ShowErrorMessage("セルのキー押下時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            ' Turns Redraw back on after a lookup commit switched it off, including on the early
            ' exits.
            If dgdShiwakeDenpyo.Redraw = False Then dgdShiwakeDenpyo.Redraw = True
        End Try
    End Sub

#End Region

End Class
