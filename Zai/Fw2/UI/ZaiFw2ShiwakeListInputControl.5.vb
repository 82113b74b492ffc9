' Filters keystrokes and redirects focus in the dgdShiwakeDenpyo grid, as part of the partial
' class ZaiFw2ShiwakeListInputControl. KeyPress chooses its rules from the active cell's key and
' discards a character by setting e.Handled. For drop-down cells, a valid digit or letter selects
' the matching entry directly through DropDownListboxSelect and then SetActiveCellAllSelect. Click
' and Scroll close the calculator and the drop-down list form. EnteringCell rewrites e.NewPosition
' so that focus passes over Lavender cells in the direction of the move, and it sets
' isCellFocusSeikyuUpdate whenever the target record differs from the active one. Each handler
' catches its own exceptions and reports them through UIUtil.ShowErrorMessage.
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library.CommonConst
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports GrapeCity.Win.ElTabelle
Imports System.Windows.Forms
Imports System.Text

Imports Infragistics.Win

Partial Public Class ZaiFw2ShiwakeListInputControl
    Inherits ZaiFwUserControlBase

#Region "独自フィールド"

#Region "コンボボックス"
#End Region

#End Region

#Region "セルイベント"

    ''' <summary>
    ''' セルのキー入力時の処理
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベントオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub dgdShiwakeDenpyo_KeyPress( _
                ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
            Handles dgdShiwakeDenpyo.KeyPress
        Try
            ' The rule depends on ActiveCellKey. Setting e.Handled to True drops the character
            ' before the editor receives it. Any key that a case does not reject reaches the cell
            ' unchanged.
            Select Case dgdShiwakeDenpyo.ActiveCellKey
                Case "DenpyoEra"
                    ' A digit is looked up as an era number, and any other printable character is
                    ' upper-cased and looked up as an era letter. Control characters skip this
                    ' block and reach the cell.
                    If Not Char.IsControl(e.KeyChar) Then
                        Dim eraInfo As DateUtil.JapaneseEraInfo
                        If IsNumeric(e.KeyChar) Then
                            eraInfo = Me.GetEraInfoNumber(e.KeyChar.ToString())
                        Else
                            eraInfo = Me.GetEraInfo(e.KeyChar.ToString().ToUpper())
                        End If
                        ' An unknown era swallows the key. A known era selects its drop-down entry
                        ' by EraNumber and then selects all of the cell text, so the next key
                        ' replaces it.
                        If eraInfo Is Nothing Then
                            e.Handled = True
                        Else
                            Me.DropDownListboxSelect(eraInfo.EraNumber.ToString())
                            SetActiveCellAllSelect()
                        End If
                        Exit Sub
                    End If

                Case "KariKamokuCode", "KashiKamokuCode"
                    ' The digit-only rule applies only while the cell's IME mode is Disable or
                    ' Off. With any other IME mode, every character passes.
                    If dgdShiwakeDenpyo.ActiveCell.ImeMode = ImeMode.Disable OrElse dgdShiwakeDenpyo.ActiveCell.ImeMode = ImeMode.Off Then
                        If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then
                            e.Handled = True
                        End If
                    End If
                    Exit Sub

                Case "KariInputKbn_Input", "KashiInputKbn_Input"
                    If Char.IsDigit(e.KeyChar) Then
                        ' A digit is accepted only when it is a key of inputKbnList, and it then
                        ' picks the matching list entry directly. Other printable characters are
                        ' rejected, while control characters pass.
                        If Not inputKbnList.ContainsKey(CStr(e.KeyChar)) Then
                            e.Handled = True
                            Exit Sub
                        End If
                        Me.DropDownListboxSelect(e.KeyChar.ToString())
                        SetActiveCellAllSelect()
                        Exit Sub
                    End If
                    If Not Char.IsControl(e.KeyChar) Then
                        e.Handled = True
                        Exit Sub
                    End If

                Case "KariZeiritsuKbn_Input", "KashiZeiritsuKbn_Input"
                    If Char.IsDigit(e.KeyChar) Then
                        ' The digit is turned into a division with GetZeiritsuKbn and rejected
                        ' when GetZeiritsuName returns String.Empty for it. Otherwise it selects
                        ' the entry in the same way as the input division cells do.
                        If GetZeiritsuName(GetZeiritsuKbn(CStr(e.KeyChar))) Is String.Empty Then
                            e.Handled = True
                            Exit Sub
                        End If
                        Me.DropDownListboxSelect(e.KeyChar.ToString())
                        SetActiveCellAllSelect()
                        Exit Sub
                    End If
                    If Not Char.IsControl(e.KeyChar) Then
                        e.Handled = True
                        Exit Sub
                    End If

                Case "KariKazeiKbn_Input", "KashiKazeiKbn_Input"
                    ' This group and the next only limit input to digits and control characters.
                    ' The value range is not checked here.
                    If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then
                        e.Handled = True
                        Exit Sub
                    End If

                Case "KariSeikyuKbn_Input", "KashiSeikyuKbn_Input"
                    If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then
                        e.Handled = True
                        Exit Sub
                    End If

                Case "Tekiyo"
                    Dim cellText As String = dgdShiwakeDenpyo.ActiveCell.Text
                    'Ctrl+Enterによる改行
                    If e.KeyChar = ControlChars.Lf AndAlso Control.ModifierKeys = Keys.Control Then
                        ' Only one line break is allowed, so Ctrl+Enter is swallowed when the text
                        ' already contains vbCrLf.
                        If cellText.IndexOf(vbCrLf) <> -1 Then
                            e.Handled = True
                            Exit Sub
                        End If
                        Dim cursorPos As Integer = CType(dgdShiwakeDenpyo.ActiveCell.Editor, GrapeCity.Win.ElTabelle.Editors.TextEditor).CursorPosition
                        ' The break is refused when the text before the cursor, which would become
                        ' the first line, exceeds (tekiyoMaxLength - 2) / 2 in sJIS bytes. The
                        ' slash is floating division: with a limit of 42 the bound is 20, so 21
                        ' bytes are refused. With a limit of 41 the bound is 19.5, so 20 bytes are
                        ' already refused.
                        If sJIS.GetByteCount(cellText.Substring(0, cursorPos)) > (tekiyoMaxLength - 2) / 2 Then
                            e.Handled = True
                        End If
                        Exit Sub
                    End If
                    ' Only printable characters are measured against the byte budget. Control
                    ' characters such as Backspace skip it and reach the cell.
                    If Not Char.IsControl(e.KeyChar) Then
                        If cellText.IndexOf(vbCrLf) <> -1 Then
                            Dim lines As String() = Split(cellText, vbCrLf)
                            Dim cursorPos As Integer = CType(dgdShiwakeDenpyo.ActiveCell.Editor, GrapeCity.Win.ElTabelle.Editors.TextEditor).CursorPosition
                            ' With two lines, the cursor's line is chosen by the cursor's position
                            ' against the line break: past it, the second line is checked,
                            ' otherwise the first. Each line may hold up to
                            ' (tekiyoMaxLength - 2) / 2 bytes, for example 20 bytes when the limit
                            ' is 42.
                            If cursorPos > cellText.IndexOf(vbCrLf) Then
                                If sJIS.GetByteCount(lines(1)) >= (tekiyoMaxLength - 2) / 2 Then
                                    e.Handled = True
                                End If
                            ElseIf sJIS.GetByteCount(lines(0)) >= (tekiyoMaxLength - 2) / 2 Then
                                e.Handled = True
                            End If
                        ElseIf sJIS.GetByteCount(cellText) >= tekiyoMaxLength - 2 Then
                            ' A single-line text stops accepting characters once its sJIS byte
                            ' count reaches tekiyoMaxLength - 2, for example 40 bytes when the
                            ' limit is 42. The count is taken before the new character is added,
                            ' so at 39 bytes one more character of any width is still accepted.
                            e.Handled = True
                        End If
                        Exit Sub
                    End If

                Case "Verification"
                    ' This cell is guarded only while it is locked. Printable characters and
                    ' Backspace are discarded, and so are Ctrl+X (24) and Ctrl+V (22) while Ctrl
                    ' is held. Other control characters, such as Ctrl+C (3), still reach the cell.
                    If dgdShiwakeDenpyo.ActiveCell.Lock Then
                        If Not Char.IsControl(e.KeyChar) OrElse e.KeyChar = ControlChars.Back Then
                            e.Handled = True
                        ElseIf (Control.ModifierKeys And Keys.Control) = Keys.Control Then
                            '切り取り・貼り付けを抑止
                            If e.KeyChar = ChrW(24) OrElse e.KeyChar = ChrW(22) Then
                                e.Handled = True
                            End If
                        End If
                    End If
            End Select

        Catch exp As Exception
            ' The exception is reported and not rethrown, so e.Handled keeps whatever value it had
            ' when the error occurred.
            UIUtil.ShowErrorMessage("セルのキー入力時の処理で例外が発生しました。", exp, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    '    ''' <summary>
    '''' セル選択時の処理
    '    ''' </summary>
    '''' <param name="sender">オブジェクト</param>
    '''' <param name="e">イベントオブジェクト</param>
    '''' <remarks></remarks>
    Private Sub dgdShiwakeDenpyo_Click( _
                ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles dgdShiwakeDenpyo.Click
        Try
            ' A click on the sheet acts only while the calculator is showing, and CloseCalculator
            ' is not called otherwise.
            If IsShowCalculator = False Then
                Return
            End If

            '電卓を閉じる
            CloseCalculator()

        Catch exp As Exception
            UIUtil.ShowErrorMessage("シートクリック時の処理で例外が発生しました。", exp, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    ''' <summary>
    ''' シートスクロール時の処理
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベントオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub dgdShiwakeDenpyo_Scroll( _
                ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles dgdShiwakeDenpyo.Scroll
        ' On scroll, the drop-down list form and the calculator are each checked before being
        ' closed, so nothing happens when neither is open.
        Try
            '和暦選択リストを閉じる
            If DropDownListFrom.Visible Then
                DropDownListFrom.Visible = False
            End If

            '電卓を閉じる
            If IsShowCalculator Then
                CloseCalculator()
            End If

        Catch exp As Exception
            UIUtil.ShowErrorMessage("シートスクロール時の処理で例外が発生しました。", exp, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    ''' <summary>
    ''' セルフォーカス移動前に発生するイベントの処理
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベントオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub dgdShiwakeDenpyo_EnteringCell( _
                ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.MEnteringCellEventArgs) _
            Handles dgdShiwakeDenpyo.EnteringCell

        Try
            ' While IsImportCheckError is set, focus moves pass through unchanged. Neither the
            ' flag below nor the Lavender skipping applies.
            If Me.IsImportCheckError Then
                Exit Sub
            End If
            '明細行の行が変わる場合、金額チェック（OnLeaving)をスキップ
            If e.NewPosition.MRow <> dgdShiwakeDenpyo.ActiveMRowIndex Then
                ' This handler only ever sets the flag and never clears it.
                Me.isCellFocusSeikyuUpdate = True
            End If

            ' A Lavender back colour marks cells where focus should not rest. For the keys below,
            ' the target is rewritten to a neighbouring cell, based on MoveStatus and on where the
            ' active cell lies relative to the target. Lavender cells with any other key keep
            ' their target.
            If dgdShiwakeDenpyo(e.NewPosition.MRow, e.NewPosition.Column, e.NewPosition.Row).BackColor = Color.Lavender Then

                Select Case dgdShiwakeDenpyo(e.NewPosition).Key
                    Case "CategoryName", "GenreName", "PlaceName"
                        ' For MoveStatus.OnChanged focus goes one column to the right. When the
                        ' active column is to the right of the target, so the move is leftward,
                        ' focus goes one column to the left.
                        If e.MoveStatus = MoveStatus.OnChanged Then
                            e.NewPosition = New MPosition(e.NewPosition.MRow, _
                                                e.NewPosition.Column + 1, e.NewPosition.Row)
                            Exit Sub
                        End If
                        If dgdShiwakeDenpyo.ActivePosition.Column > e.NewPosition.Column Then
                            e.NewPosition = New MPosition(e.NewPosition.MRow, _
                                                    e.NewPosition.Column - 1, e.NewPosition.Row)
                            Exit Sub
                        End If
                        ' Otherwise the loop walks right to the first column with non-zero width,
                        ' which skips hidden columns. If every remaining column has zero width,
                        ' the Lavender cell stays the target.
                        For i As Integer = e.NewPosition.Column + 1 To dgdShiwakeDenpyo.MaxColumns - 1
                            If dgdShiwakeDenpyo.GetColumnWidth(i) <> 0 Then
                                e.NewPosition = New MPosition(e.NewPosition.MRow, i, e.NewPosition.Row)
                                Exit Sub
                            End If
                        Next
                    Case "KariKamokuName", "KashiKamokuName"
                        If e.MoveStatus = MoveStatus.OnChanged Then
                            e.NewPosition = New MPosition(e.NewPosition.MRow, _
                                                    e.NewPosition.Column - 1, e.NewPosition.Row)
                            Exit Sub
                        End If
                        ' Entering a name cell from an earlier record keeps the active column and
                        ' lands two sub-rows lower in the new record. A sideways move goes one
                        ' column left when moving leftward and four columns right when moving
                        ' rightward. For example, a target in column 5 reached from column 4
                        ' becomes column 9, and reached from column 6 it becomes column 4.
                        If e.NewPosition.MRow > dgdShiwakeDenpyo.ActivePosition.MRow Then
                            e.NewPosition = New MPosition(e.NewPosition.MRow, dgdShiwakeDenpyo.ActivePosition.Column, e.NewPosition.Row + 2)
                        Else
                            e.NewPosition = New MPosition(e.NewPosition.MRow, _
                                        e.NewPosition.Column + If(dgdShiwakeDenpyo.ActivePosition.Column > e.NewPosition.Column, -1, 4), e.NewPosition.Row)
                        End If

                    Case "KariHojoName"
                        If e.MoveStatus = MoveStatus.OnChanged Then
                            ' For OnChanged, focus goes to the column on the left, one sub-row
                            ' higher when that cell is disabled.
                            If Not dgdShiwakeDenpyo(e.NewPosition.MRow, e.NewPosition.Column - 1, e.NewPosition.Row).Enabled Then
                                e.NewPosition = New MPosition(e.NewPosition.MRow, e.NewPosition.Column - 1, e.NewPosition.Row - 1)
                            Else
                                e.NewPosition = New MPosition(e.NewPosition.MRow, e.NewPosition.Column - 1, e.NewPosition.Row)
                            End If
                            Exit Sub
                        End If
                        ' An upward move jumps to the previous record at the active column and
                        ' sub-row. In the first record, focus stays put and
                        ' KeyAction(MKeyAction.Up) handles the key instead.
                        If e.NewPosition.Row < dgdShiwakeDenpyo.ActivePosition.Row Then
                            If e.NewPosition.MRow > 0 Then
                                e.NewPosition = New MPosition(e.NewPosition.MRow - 1, dgdShiwakeDenpyo.ActivePosition.Column, dgdShiwakeDenpyo.ActivePosition.Row)
                            Else
                                e.NewPosition = dgdShiwakeDenpyo.ActivePosition
                                Me.dgdShiwakeDenpyo.KeyAction(MKeyAction.Up)
                            End If
                        Else
                            ' A sideways move uses the same -1/+4 column offset as the name cells.
                            ' It shifts one sub-row up when the cell reached that way is disabled.
                            If Not dgdShiwakeDenpyo(e.NewPosition.MRow, e.NewPosition.Column + If(dgdShiwakeDenpyo.ActivePosition.Column > e.NewPosition.Column, -1, 4), e.NewPosition.Row).Enabled Then
                                e.NewPosition = New MPosition(e.NewPosition.MRow, e.NewPosition.Column + If(dgdShiwakeDenpyo.ActivePosition.Column > e.NewPosition.Column, -1, 4), e.NewPosition.Row - 1)
                            Else
                                e.NewPosition = New MPosition(e.NewPosition.MRow, e.NewPosition.Column + If(dgdShiwakeDenpyo.ActivePosition.Column > e.NewPosition.Column, -1, 4), e.NewPosition.Row)
                            End If
                        End If
                    Case "KashiHojoName"
                        If e.MoveStatus = MoveStatus.OnChanged Then
                            If Not dgdShiwakeDenpyo(e.NewPosition.MRow, e.NewPosition.Column - 1, e.NewPosition.Row).Enabled Then
                                e.NewPosition = New MPosition(e.NewPosition.MRow, e.NewPosition.Column - 1, e.NewPosition.Row - 1)
                            Else
                                e.NewPosition = New MPosition(e.NewPosition.MRow, e.NewPosition.Column - 1, e.NewPosition.Row)
                            End If
                            Exit Sub
                        End If
                        ' When the move comes from the Kingaku cell, focus goes one column left,
                        ' on sub-row 0.
                        If dgdShiwakeDenpyo.ActiveCellKey = "Kingaku" Then
                            e.NewPosition = New MPosition(e.NewPosition.MRow, e.NewPosition.Column - 1, 0)
                            Exit Sub
                        End If
                        If e.NewPosition.Row < dgdShiwakeDenpyo.ActivePosition.Row Then
                            If e.NewPosition.MRow > 0 Then
                                e.NewPosition = New MPosition(e.NewPosition.MRow - 1, dgdShiwakeDenpyo.ActivePosition.Column, dgdShiwakeDenpyo.ActivePosition.Row)
                            Else
                                e.NewPosition = dgdShiwakeDenpyo.ActivePosition
                                Me.dgdShiwakeDenpyo.KeyAction(MKeyAction.Up)
                            End If
                        Else
                            ' On a leftward move the cell one column to the left is checked. If it
                            ' is disabled, focus stays in the target column one sub-row up instead
                            ' of moving sideways.
                            If dgdShiwakeDenpyo.ActivePosition.Column > e.NewPosition.Column Then
                                If Not dgdShiwakeDenpyo(e.NewPosition.MRow, e.NewPosition.Column - 1, e.NewPosition.Row).Enabled Then
                                    e.NewPosition = New MPosition(e.NewPosition.MRow, e.NewPosition.Column, e.NewPosition.Row - 1)
                                    Exit Sub
                                End If
                            End If
                            e.NewPosition = New MPosition(e.NewPosition.MRow, _
                                        e.NewPosition.Column + If(dgdShiwakeDenpyo.ActivePosition.Column > e.NewPosition.Column, -1, 4), e.NewPosition.Row)
                        End If

                    Case "Shohizeigaku"
                        If e.MoveStatus = MoveStatus.OnChanged Then
                            ' Shohizeigaku always resolves to sub-row 0. It keeps the same column
                            ' for OnChanged and leftward moves and takes the next column for
                            ' rightward moves.
                            e.NewPosition = New MPosition(e.NewPosition.MRow, e.NewPosition.Column, 0)
                            Exit Sub
                        End If
                        If dgdShiwakeDenpyo.ActivePosition.Column > e.NewPosition.Column Then
                            e.NewPosition = New MPosition(e.NewPosition.MRow, e.NewPosition.Column, 0)
                        Else
                            e.NewPosition = New MPosition(e.NewPosition.MRow, e.NewPosition.Column + 1, 0)
                        End If
                End Select
            End If

        Catch exp As Exception
            ' The exception is reported and not rethrown, so e.NewPosition keeps whatever value it
            ' held when the error occurred.
            UIUtil.ShowErrorMessage("セルフォーカス移動前の処理で例外が発生しました。", exp, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub
#End Region


End Class
