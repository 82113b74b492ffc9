' Holds the shared state of a mapping form and drives the keyboard behaviour of its dgdMapping
' grid. Simple properties wrap backing fields. Setting the filter flag tints a header cell, and
' holding a header drop-down starts a timer that closing the form stops and disposes. When the
' grid gains focus, the Enter handler strips some grid shortcuts so that KeyDown receives those
' keys. KeyDown turns Enter into drop-down or guide selection, followed by column-to-column and
' row-to-row focus movement that can reveal a hidden row or append a new row. Home and End are
' handled per line in multi-line text cells.
Imports System.Collections.Generic

Imports Jalnorex.Ixvorio.Framework.Library.NullReplace

Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI

Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI

''' <summary>UIフォームの基底クラス（マッピング関連共通）</summary>
''' <remarks>主に共通メソッドと共通プロパティ、共通フィールドを定義する</remarks>
Partial Public Class frmZaiFtSharedMappingBase
    Inherits Zai.Fw.UI.frmZaiFwFormBase

    '入力制限キー

    '自由科目行でのフォーカス可能列を格納するリスト

    '列のキーにより列インデクスを返すクラス

    Private _isMasterDataLoad As Boolean
    ''' <summary>
    ''' Backing field for isLoaded, read and written only through that property here.
    ''' </summary>
    Private _isLoaded As Boolean
    ''' <summary>
    ''' Backing field for TargetRenban.
    ''' </summary>
    Private _TargetRenban As Integer
    ''' <summary>
    ''' Backing field for FocusKeyTemporary.
    ''' </summary>
    Private _FocusKeyTemporary As String

    ''' <summary>
    ''' Always reads row 0 of M_ZaiBasicInfo, so the basic-info table must already hold at least one
    ''' row when this is called.
    ''' </summary>
    Friend ReadOnly Property BasicInfoRow As ZaiBasicInfoData.M_ZaiBasicInfoRow
        Get
            Return BasicInfoData.M_ZaiBasicInfo(0)
        End Get
    End Property

    ''' <summary>
    ''' Looks up the consumption-tax setting for yokkiToDate and returns False only when that
    ''' setting is IsMenzei, otherwise True.
    ''' </summary>
    Friend ReadOnly Property IsShohizeiEnable As Boolean
        Get
            If _shohizeiSetting.GetShohizeiSetting(yokkiToDate).IsMenzei Then
                Return False
            End If
            Return True
        End Get
    End Property

    Friend Property isMasterDataLoad As Boolean
        Get
            Return _isMasterDataLoad
        End Get
        Set(ByVal value As Boolean)
            _isMasterDataLoad = value
        End Set
    End Property

    Friend Property isLoaded As Boolean
        Get
            Return _isLoaded
        End Get
        Set(ByVal value As Boolean)
            _isLoaded = value
        End Set
    End Property

    ''' <summary>
    ''' Returns Nothing in this class. KeyDown compares it with "0" to choose the BS-subject path,
    ''' and in VB a Nothing string equals "" and not "0", so only an override returning "0" enables
    ''' that path.
    ''' </summary>
    Friend Overridable ReadOnly Property KamokuType As String
        Get
            Return Nothing
        End Get
    End Property

    ''' <summary>
    ''' Fixed label text returned unchanged on every call.
    ''' </summary>
    Friend ReadOnly Property RenbanZeroText As String
        Get
            Return "すべての条件に該当しない場合"
        End Get
    End Property

    Friend Property TargetRenban As Integer
        Get
            Return _TargetRenban
        End Get
        Set(ByVal value As Integer)
            _TargetRenban = value
        End Set
    End Property

    Friend Property FocusKeyTemporary As String
        Get
            Return _FocusKeyTemporary
        End Get
        Set(ByVal value As String)
            _FocusKeyTemporary = value
        End Set
    End Property

    ''' <summary>
    ''' KeyDown's Shift+Enter compares the active cell key with this value to detect that focus is
    ''' in the leftmost enterable column of the row.
    ''' </summary>
    Friend Property FocusKeyMostLeft As String
        Get
            Return _FocusKeyMostLeft
        End Get
        Set(ByVal value As String)
            _FocusKeyMostLeft = value
        End Set
    End Property

    Friend Property FocusKeyMostLeftTopRow As String
        Get
            Return _FocusKeyMostLeftTopRow
        End Get
        Set(ByVal value As String)
            _FocusKeyMostLeftTopRow = value
        End Set
    End Property

#Region "フィルタ用フィールド・プロパティ"

    ''' <summary>
    ''' The setter acts only when the value changes. On True it paints header cell (0, 1) light
    ''' pink, and on False it assigns Nothing as the header back colour.
    ''' </summary>
    Friend Property IsFilter As Boolean
        Get
            Return m_isFilter
        End Get
        Set(ByVal value As Boolean)
            If m_isFilter <> value Then
                m_isFilter = value
                dgdMapping.ColumnHeaders(0, 1).BackColor = If(m_isFilter, Color.LightPink, Nothing)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Setting a non-Nothing drop-down starts _FilterTimer and setting Nothing stops it, so the
    ''' timer runs only while a filter drop-down is held.
    ''' </summary>
    <CLSCompliant(False)>
    Friend Property DropDownFilterObject As GrapeCity.Win.ElTabelle.MHeaderDropDown
        Get
            Return _DropDownFilterObject
        End Get
        Set(ByVal value As GrapeCity.Win.ElTabelle.MHeaderDropDown)
            _DropDownFilterObject = value
            If _DropDownFilterObject IsNot Nothing Then
                _FilterTimer.Start()
            Else
                _FilterTimer.Stop()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Detaches the drop-down list and form move/resize handlers, then stops and disposes the
    ''' filter timer. Any exception is swallowed because the form is already closing.
    ''' </summary>
    Private Sub frmZaiFtSharedMappingBase_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        Try
            RemoveHandler DropDownListbox.Click, AddressOf DropDownListbox_Click
            RemoveHandler Me.Move, AddressOf Parent_Move
            RemoveHandler Me.SizeChanged, AddressOf Parent_Move

            If _FilterTimer IsNot Nothing Then
                _FilterTimer.Stop()
                _FilterTimer.Dispose()
            End If
            ' Cleared so the closed form keeps no reference to the disposed timer.
            _FilterTimer = Nothing

        Catch ex As Exception
            'フォームを閉じる時の処理なので何もしない
        End Try

    End Sub

#End Region ' フィルタ用フィールド・プロパティ

#Region "dgdMapping イベント"

    ''' <summary>
    ''' Runs when the grid gains focus, and does nothing in design mode or after the form is closed.
    ''' </summary>
    Private Sub dgdMapping_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgdMapping.Enter

        Try
            If Me.DesignMode OrElse Me.IsClosed Then
                Exit Sub
            End If

            'rowが-1でない場合、フォーカスカラーを設定する
            If dgdMapping.ActiveMRowIndex <> -1 Then
                ' Paints only the active cell with the focus colour, and only when there is an
                ' active row (index not -1).
                dgdMapping.ActiveCell.BackColor = focusBackColor

                ' Removing these entries from the grid's shortcut table stops the built-in actions
                ' for F4, the combined Back|Alt|Space key and Alt+Up, so KeyDown can swallow F4
                ' and send Alt+Up to GuideControl.
                dgdMapping.Shortcuts.Remove(Keys.F4)

                dgdMapping.Shortcuts.Remove(Keys.Back Or Keys.Alt Or Keys.Space)
                dgdMapping.Shortcuts.Remove(Keys.Up Or Keys.Alt)
            End If

            If dgdMapping.ActiveCell IsNot Nothing Then
                ' Selects the whole text of the active cell so that typing replaces it.
                dgdMapping.KeyAction(MKeyAction.SelectAll)
            End If

            ' An empty argument is passed on entry, while Leave passes "none"; the two calls
            ' bracket the grid's focus period.
            SetFunction("")

        Catch ex As Exception
            UIUtil.ShowErrorMessage("シートのフォーカス取得時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Undoes the grid's focus state: it clears forward mode, closes every guide, resets beforeMRow
    ''' and passes "none" to SetFunction.
    ''' </summary>
    Private Sub dgdMapping_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgdMapping.Leave

        Try
            If Me.DesignMode OrElse Me.IsClosed Then
                Exit Sub
            End If

            '順送りの状態をクリアする
            isForward = False
            AllGuideClose()
            ' -1 marks "no previous row", so that a guide opened later does not refer to a stale
            ' row.
            beforeMRow = -1 'Openイベントの、滞留行ガイドのEnter時のnothing参照対策
            SetFunction("none")

        Catch ex As Exception
            UIUtil.ShowErrorMessage("シートからフォーカスが外れる時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Central key router for the grid. Each branch that consumes a key sets e.Handled and exits.
    ''' The Finally block turns Redraw back on after any guide branch switched it off, even if an
    ''' exception occurred.
    ''' </summary>
    Private Sub dgdMapping_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgdMapping.KeyDown

        Try
            If Me.DesignMode OrElse Me.IsClosed Then
                Exit Sub
            End If

            ' F4 is always swallowed, so the grid never opens its own drop-down from the keyboard.
            If e.KeyCode = Keys.F4 Then
                e.Handled = True
                Exit Sub
            End If

            ' Escape is swallowed only in cells whose key is listed in disableEscapeCellKey, so
            ' editing there cannot be cancelled.
            If e.KeyCode = Keys.Escape AndAlso disableEscapeCellKey.Contains(dgdMapping.ActiveCellKey) Then
                e.Handled = True
                Exit Sub
            End If

            If e.KeyCode = Keys.Down OrElse e.KeyCode = Keys.Up Then
                ' Only Alt alone counts, because ModifierKeys must equal Keys.Alt exactly. Alt+Up
                ' or Alt+Down then goes to GuideControl and is not treated as list navigation.
                If Control.ModifierKeys = Keys.Alt Then
                    GuideControl()
                    e.Handled = True
                    Exit Sub
                End If
            End If

            Dim r As Integer

            'マッピング処理---ここから

            If e.KeyCode = Keys.Down Then
                ' While the drop-down list is shown, Down moves its selection and stops at the
                ' last item. The cell receives the text before the first colon, trimmed; for
                ' example, item "12 : Cash" gives "12".
                If DropDownListbox.Visible Then
                    If DropDownListbox.SelectedIndex < DropDownListbox.Items.Count - 1 Then
                        DropDownListbox.SelectedIndex += 1
                        dgdMapping.ActiveCell.Value = DropDownListbox.SelectedItem.ToString.Split(":"c)(0).Trim
                        SetActiveCellAllSelect()
                    End If

                    ' The key is consumed even at the last item, so the grid cursor never leaves
                    ' the cell while the list is open.
                    e.Handled = True
                    Exit Sub
                End If

            ElseIf e.KeyCode = Keys.Up Then

                If DropDownListbox.Visible Then
                    ' Mirror of the Down case: the selection stops at index 0 and the key is still
                    ' consumed.
                    If DropDownListbox.SelectedIndex > 0 Then
                        DropDownListbox.SelectedIndex -= 1
                        dgdMapping.ActiveCell.Value = DropDownListbox.SelectedItem.ToString.Split(":"c)(0).Trim
                        SetActiveCellAllSelect()
                    End If

                    e.Handled = True
                    Exit Sub
                End If

            ElseIf e.KeyCode = Keys.Return Then

                '行頭フォーカスの設定
                If e.Shift Then

                    '順送り状態をクリアする
                    isForward = False

                    ' Shift+Enter on the subject code of the first row moves focus backward out of
                    ' the grid to the previous control.
                    If dgdMapping.ActiveCellKey = "KamokuCode" AndAlso dgdMapping.ActiveMRowIndex = 0 Then
                        Me.SelectNextControl(dgdMapping, False, True, True, True)
                        '科目区分がBS科目の場合
                    ElseIf Me.KamokuType = "0" Then
                        'カレントセル列が摘要以外はひとつ前の行の科目の同じ行にフォーカスを移動する。
                        If dgdMapping.ActiveCellKey = "TradeName" Then
                            '行が先頭行なら移動を抑止する
                            If dgdMapping.ActiveMRowIndex = 0 Then
                                Me.SelectNextControl(dgdMapping, False, True, True, True)
                            Else
                                'BS科目の場合
                                For i As Integer = jiKamokuFocusCoumun.Count - 1 To 0 Step -1
                                    ' Scans the focus-column list from its end and stops at the
                                    ' first enabled cell in the previous row. celKeyAddress
                                    ' supplies that cell's column and its sub-row inside the
                                    ' multi-row record.
                                    If dgdMapping(dgdMapping.ActiveMRowIndex - 1, jiKamokuFocusCoumun(i)).Enabled Then
                                        'カレントセルを更新する
                                        dgdMapping.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(dgdMapping.ActiveMRowIndex - 1,
                                                                                                                      celKeyAddress(jiKamokuFocusCoumun(i)).Column,
                                                                                                                      celKeyAddress(jiKamokuFocusCoumun(i)).Row)
                                        Exit For
                                    End If
                                Next
                            End If
                        Else
                            ' In the BS-subject path, any column other than TradeName simply steps
                            ' to the previous row.
                            dgdMapping.KeyAction(MKeyAction.PreviousRow)
                        End If
                    ElseIf dgdMapping.ActiveCellKey = FocusKeyMostLeft Then '選択列（アクティブな行の最も左にある入力可能なセル列）が科目の場合
                        If dgdMapping.ActiveMRowIndex = 0 Then '行が先頭行なら移動を抑止する
                            Me.SelectNextControl(dgdMapping, False, True, True, True)
                        Else
                            Dim nextCellKey As String

                            ' Going back from the leftmost column lands on the previous row's
                            ' AiteTokureiName when it is enabled, otherwise on TekiyoConditions,
                            ' which mirrors the end-of-row rule used by forward Enter.
                            If dgdMapping(dgdMapping.ActiveMRowIndex - 1, "AiteTokureiName").Enabled Then
                                nextCellKey = "AiteTokureiName"
                            Else
                                nextCellKey = "TekiyoConditions"
                            End If

                            '一行上の相手特例名称、または、摘要置換条件へカレントセルを移動する
                            SetSheetFocus(dgdMapping.ActiveMRowIndex - 1, nextCellKey)
                        End If
                    Else
                        dgdMapping.KeyAction(MKeyAction.PreviousRow)

                    End If
                Else
                    '行先頭フォーカス設定以外・メインの処理
                    If DropDownListbox.Visible Then
                        ' The cell first takes the text before its own colon, and then the
                        ' selected list item overrides it when one exists, so the list selection
                        ' wins.
                        If dgdMapping.ActiveCell.Text <> String.Empty Then
                            dgdMapping.ActiveCell.Value = dgdMapping.ActiveCell.Text.ToString.Split(":"c)(0)
                        End If

                        If DropDownListbox.SelectedItem IsNot Nothing Then
                            dgdMapping.ActiveCell.Value = DropDownListbox.SelectedItem.ToString.Split(":"c)(0)
                        End If

                    ElseIf Me.guiKamokuGuide.IsShowGuide Then
                        ' DeleteGuide closes the guide and returns the chosen record, or Nothing
                        ' when nothing was chosen. Row 0's Code column is then written into the
                        ' cell.
                        Dim ds As DataSet = guiKamokuGuide.DeleteGuide()

                        dgdMapping.ActiveCell.ImeMode = System.Windows.Forms.ImeMode.Disable

                        If ds IsNot Nothing Then
                            ' Redraw is switched off during the mapping and switched back on in
                            ' the Finally block.
                            dgdMapping.Redraw = False
                            dgdMapping.ActiveCell.Text = NStr(ds.Tables(0).Rows(0)("Code"))
                            '選択内容をシートにマッピング
                            SetKamoku(dgdMapping.ActiveMRowIndex, GetKamouRow(dgdMapping.ActiveCell.Text), False)
                        End If

                    ElseIf Me.guiHojoGuide.IsShowGuide Then
                        Dim ds As DataSet = guiHojoGuide.DeleteGuide()

                        dgdMapping.ActiveCell.ImeMode = System.Windows.Forms.ImeMode.Disable

                        If ds IsNot Nothing Then
                            dgdMapping.Redraw = False
                            dgdMapping.ActiveCell.Text = NStr(ds.Tables(0).Rows(0)("Code"))
                            '選択内容をシートにマッピング
                            SetHojo(dgdMapping.ActiveMRowIndex, GetHojoRow(Me.guiHojoGuide.KamokuNaibuID, dgdMapping.ActiveCell.Text))
                        End If

                    ElseIf Me.guiBumonGuide.IsShowGuide Then
                        Dim ds As DataSet = guiBumonGuide.DeleteGuide()

                        dgdMapping.ActiveCell.ImeMode = System.Windows.Forms.ImeMode.Disable

                        If ds IsNot Nothing Then
                            dgdMapping.Redraw = False
                            dgdMapping.ActiveCell.Text = NStr(ds.Tables(0).Rows(0)("Code"))
                            '選択内容をシートにマッピング
                            SetBumon(dgdMapping.ActiveMRowIndex, GetBumonRow(dgdMapping.ActiveCell.Text, dgdMapping(dgdMapping.ActiveMRowIndex, "KamokuCode").Text))
                        End If

                    ElseIf Me.guiKazeiKbnGuide.IsShowGuide Then
                        Dim ds As DataSet = guiKazeiKbnGuide.DeleteGuide()

                        If ds IsNot Nothing Then
                            dgdMapping.Redraw = False
                            dgdMapping.ActiveCell.Text = NStr(ds.Tables(0).Rows(0)("Code"))
                            '選択内容をシートにマッピング
                            SetKazeiKbn(dgdMapping.ActiveMRowIndex, GetKazeiRow(CInt(dgdMapping.ActiveCell.Text)))
                        End If
                    End If

                    '入出力区分=0（入力）以外の場合摘要入力は可能なので、入力不可→入力可者と同時に設定解除した場合特例名称や摘要をクリアする
                    If KamokuType = "0" Then
                        ' ControlKbn "1" enables TokureiName on this row. Any other control value
                        ' disables it and clears it, so no stale text remains in a locked cell. An
                        ' unknown code (Nothing) leaves the cell unchanged.
                        If dgdMapping.ActiveCellKey = "SeikyuKbn_Input" Then
                            r = dgdMapping.ActiveMRowIndex
                            Dim seikyuCodeData As ZaiFwSeikyuKbnData = GetSeikyuCodeData(NInt(dgdMapping.ActiveCell.Text.Trim))

                            If seikyuCodeData IsNot Nothing Then
                                If seikyuCodeData.ControlKbn = "1" Then
                                    dgdMapping.Item(r, "TokureiName").Enabled = True
                                Else
                                    '入力不可の時、一律クリアする
                                    dgdMapping.Item(r, "TokureiName").Enabled = False
                                    dgdMapping.Item(r, "TokureiName").Value = String.Empty
                                End If
                            End If
                        End If


                        '次の入力可能なフォーカス列がある場合
                        Dim nextCellKeyIdx As Integer
                        Dim isExeKeyAction As Boolean = False
                        ' If a later column in the focus list is enabled on this row, the grid
                        ' moves to its next cell. Otherwise the row is finished and focus must go
                        ' to another row.
                        nextCellKeyIdx = jiKamokuFocusCoumun.IndexOf(dgdMapping.ActiveCellKey)
                        If nextCellKeyIdx <> -1 Then
                            For i As Integer = nextCellKeyIdx + 1 To jiKamokuFocusCoumun.Count - 1
                                If dgdMapping(dgdMapping.ActiveMRowIndex, jiKamokuFocusCoumun(i)).Enabled Then
                                    isExeKeyAction = True
                                    dgdMapping.KeyAction(MKeyAction.NextCell)
                                    Exit For
                                End If
                            Next

                            If isExeKeyAction = False Then
                                r = -1
                                ' A hidden row is detected by its first sub-row having height 0. r
                                ' becomes the first visible row below, or stays -1 when every row
                                ' below is hidden.
                                For r2 As Integer = dgdMapping.ActiveMRowIndex + 1 To dgdMapping.MaxMRows - 1
                                    If dgdMapping.GetMRow(r2).GetRowHeight(0) <> 0 Then
                                        r = r2
                                        Exit For
                                    End If
                                Next

                                If r = -1 Then
                                    ' With no visible row below, an empty current row sends focus
                                    ' out of the grid. Otherwise the hidden rows below are
                                    ' searched for an empty one to reuse before a new row is
                                    ' appended.
                                    If IsEmptyRow(GetViewRow(dgdMapping.ActiveMRowIndex)) Then
                                        '一覧の最終行かつカレント行がデータがない場合、フォーカスを移す
                                        Me.SelectNextControl(dgdMapping, True, True, True, True)
                                    Else
                                        '一覧の最終行かつカレント行がデータがある場合、行追加を行う
                                        For i As Integer = dgdMapping.ActiveMRowIndex + 1 To dgdMapping.MaxMRows - 1
                                            If IsEmptyRow(GetViewRow(i)) Then
                                                r = i
                                                Exit For
                                            End If
                                        Next
                                        If r = -1 Then
                                            '行追加を行う
                                            AddNewRow(-1)
                                            'カナフォーカスの設定
                                            SetFocusKeyMostLeft(dgdMapping.MaxMRows - 1)
                                        Else
                                            ' Example: active row 2, rows 3 and 4 hidden, row 3
                                            ' empty. Row 3 is shown and focus goes to its leftmost
                                            ' enterable column.
                                            If dgdMapping.GetMRow(r).GetRowHeight(0) = 0 Then
                                                '非表示の場合
                                                ShowHiddenRow(r)
                                            End If
                                            '先頭の入力可能なカラムにフォーカスを移す
                                            SetFocusKeyMostLeft(r)
                                        End If
                                    End If
                                Else
                                    '行が表示されている場合でフォーカスを移す
                                    '先頭の入力可能なカラムにフォーカスを移す
                                    SetFocusKeyMostLeft(r)
                                End If
                            End If

                        Else
                            'jiKamokuFocusCoumun以外の場合
                            dgdMapping.KeyAction(MKeyAction.NextCell)

                        End If
                    ElseIf dgdMapping.ActiveCellKey = "AiteTokureiName" OrElse (dgdMapping.ActiveCellKey = "TekiyoConditions" AndAlso Not dgdMapping(dgdMapping.ActiveMRowIndex, "AiteTokureiName").Enabled) Then
                        ' On the last row, an empty row leaves the grid and a filled row makes a
                        ' new row be appended, with focus placed on its leftmost enterable column.
                        If dgdMapping.ActiveMRowIndex = dgdMapping.MaxMRows - 1 Then
                            If IsEmptyRow(GetViewRow(dgdMapping.ActiveMRowIndex)) Then
                                '一覧の最終行かつカレント行がデータがない場合、フォーカスを移す
                                Me.SelectNextControl(dgdMapping, True, True, True, True)
                            Else
                                '一覧の最終行かつカレント行がデータがある場合、行追加を行う
                                '行追加を行う
                                AddNewRow(-1)
                                'カナフォーカスの設定
                                SetFocusKeyMostLeft(dgdMapping.MaxMRows - 1)
                            End If
                        Else
                            SetFocusKeyMostLeft(dgdMapping.ActiveMRowIndex + 1)
                        End If
                    Else
                        ' Ctrl+Enter in Tekiyo returns before e.Handled is set, leaving that key
                        ' to the grid and editor's own handling.
                        If dgdMapping.ActiveCellKey = "Tekiyo" AndAlso (Control.ModifierKeys = Keys.Control) Then
                            Exit Sub
                        Else
                            dgdMapping.KeyAction(MKeyAction.NextCell)
                        End If
                    End If

                End If

                'イベントデリゲート内の処理が終わったことをシートに知らせる（しかし、KeyDown時に設定が戻ることは無い・・・）
                e.Handled = True
                Exit Sub

            End If

            If e.KeyCode = Keys.Delete Then

                'プルダウンでkeyをDeleteならクリア（もともとプルダウンは必須のため、クリアする場合は0を設定）
                If TypeOf dgdMapping.ActiveCell.Editor Is SuperiorComboEditor Then
                    ' Combo cells cannot be empty, so Delete stores 0 as the cleared value. The
                    ' method returns without setting e.Handled.
                    dgdMapping.ActiveCell.Value = 0
                    Exit Sub
                End If

            End If

            If e.KeyCode = Keys.Home Then

                ' Home inside a text editor, without Ctrl, goes to the start of the current line
                ' of a multi-line cell rather than to the start of the whole text.
                If Not e.Control AndAlso TypeOf dgdMapping.ActiveCell.Editor Is TextEditor Then

                    Dim txtEditor As TextEditor = DirectCast(dgdMapping.ActiveCell.Editor, TextEditor)

                    If txtEditor.CursorPosition <> 0 Then
                        ' Searches backward for the line break before the cursor; a hit at index i
                        ' means the line starts at i + 2. Example: text "ab" CRLF "cd" with the
                        ' cursor at 5 finds 2, giving 4. Cursor 0 skips this block and leaves Home
                        ' to the grid.
                        Dim i As Integer = dgdMapping.ActiveCell.Text.LastIndexOf(vbCrLf, txtEditor.CursorPosition - 1)

                        i = If(i = -1, 0, i + 2)

                        ' Exactly Shift held extends the selection. With no selection, it spans
                        ' from the line start to the cursor; otherwise the start moves back to the
                        ' line start and the length grows by the distance moved.
                        If Control.ModifierKeys = Keys.Shift Then

                            If txtEditor.SelectionLength = 0 Then
                                Dim k As Integer = txtEditor.CursorPosition
                                txtEditor.SelectionStart = i
                                txtEditor.SelectionLength = k - i
                            Else
                                Dim j As Integer = txtEditor.SelectionStart
                                txtEditor.SelectionStart = i
                                txtEditor.SelectionLength += j - i
                            End If
                        Else
                            txtEditor.SelectionStart = i
                            txtEditor.SelectionLength = 0
                        End If

                        e.Handled = True
                        Exit Sub
                    End If

                ElseIf e.Control Then
                    ' Ctrl+Home jumps to the grid's first cell.
                    dgdMapping.KeyAction(MKeyAction.FirstPosition)
                    e.Handled = True
                End If

            ElseIf e.KeyCode = Keys.End Then

                If Not e.Control AndAlso TypeOf dgdMapping.ActiveCell.Editor Is TextEditor Then
                    Dim txtEditor As TextEditor = DirectCast(dgdMapping.ActiveCell.Editor, TextEditor)
                    ' Searches forward from the cursor for the next line break, and the text
                    ' length is used when none exists. Example: text "ab" CRLF "cd" with the
                    ' cursor at 1 gives 2.
                    Dim i As Integer = dgdMapping.ActiveCell.Text.IndexOf(vbCrLf, txtEditor.CursorPosition)

                    If i = -1 Then
                        i = dgdMapping.ActiveCell.Text.Length
                    End If

                    ' Exactly Shift held selects from the cursor to the line end, or extends an
                    ' existing selection by the distance from the cursor to the line end.
                    If Control.ModifierKeys = Keys.Shift Then

                        If txtEditor.SelectionLength = 0 Then
                            Dim j As Integer = txtEditor.CursorPosition
                            txtEditor.SelectionStart = j
                            txtEditor.SelectionLength = i - j
                        Else
                            txtEditor.SelectionLength += i - txtEditor.CursorPosition
                        End If
                    Else
                        txtEditor.SelectionStart = i
                        txtEditor.SelectionLength = 0
                    End If

                    e.Handled = True
                ElseIf e.Control Then
                    ' Ctrl+End jumps to the grid's last cell.
                    dgdMapping.KeyAction(MKeyAction.LastPosition)
                    e.Handled = True
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("セルのキー押下時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            ' Restores painting that a guide branch switched off, so the grid is never left frozen
            ' after an exception or an early exit.
            If dgdMapping.Redraw = False Then
                dgdMapping.Redraw = True
            End If
        End Try

    End Sub


#End Region

End Class
