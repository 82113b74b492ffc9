' Handles the keyboard, focus and edit events of the shtTekiyoKeyMeisai grid on a partial form
' class. KeyDown takes over Enter and Tab. It moves the active cell itself, skips disabled cells,
' and ends a row with AddNewRow or by focusing btnAffirmation. Delete clears only some cells.
' Which of the two movement modes applies depends on optCursorIdoSettei1. Enter and Leave switch
' the function-key labels on uclBaseFunction on and off, and for column 3 they also show or remove
' guiKazeiKbnGuide. LeaveEdit checks column 3 through CallShohizeiKbnLogic and can cancel the
' move. tmpFurigana is shared state: EnterEdit clears it, while KeyDown and Leave copy it into
' column 1.
Imports System.Runtime.InteropServices
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Def
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Ms.Def
Imports Jalnorex.Ixvorio.Zai.Ms.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors


Partial Public Class frmZaiMsKeyTekiyoInput
    Inherits TreePageBase2

#Region "定数の定義"

    '*******************************************************************************
    '*  定数の定義
    '*  (プロジェクト内で使用する定数をここで宣言してください) 
    '*******************************************************************************

#End Region

#Region "変数の定義"

    '*******************************************************************************
    '*  変数の定義
    '*  (プロジェクト内で使用する変数をここで宣言してください) 
    '*******************************************************************************


#End Region


    ''' <summary>
    ''' Handles Enter, Tab and Delete. The Shift state picks the direction for Enter and Tab. When
    ''' optCursorIdoSettei1 is checked, forward movement in columns 1 to 7 goes down the current
    ''' column before it goes across. Otherwise movement runs along the row, with explicit
    ''' column-by-column jumps on the last row. Most branches end with Exit Sub, so only one
    ''' movement is applied per key press.
    ''' </summary>
    Private Sub shtTekiyoKeyMeisai_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles shtTekiyoKeyMeisai.KeyDown
        Try

            Dim iActiveRow As Integer
            Dim iActiveColumn As Integer
            iActiveRow = shtTekiyoKeyMeisai.ActivePosition.Row
            iActiveColumn = shtTekiyoKeyMeisai.ActivePosition.Column
            ' Index of the bottom row. On this row, forward movement either appends a row through
            ' AddNewRow (when column 0 has text) or leaves the grid for btnAffirmation.
            Dim lastRow As Integer = shtTekiyoKeyMeisai.MaxRows - 1

            If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Tab Then

                ' An open combo dropdown is committed first, so the highlighted item is taken into
                ' the cell before any manual move happens.
                If TypeOf shtTekiyoKeyMeisai.ActiveCell.Editor Is ComboBoxEditor Then
                    With CType(shtTekiyoKeyMeisai.ActiveCell.Editor, ComboBoxEditor)
                        If .DropDown = True Then
                            '//矢印キー押下してEnter押下した時以外2重に実行されるのを防ぐ
                            shtTekiyoKeyMeisai.KeyAction(KeyAction.CellEditorEnterKeyDown)
                        End If
                    End With
                End If

                ' For column 3 the guide is removed and its returned DataSet is read. An empty
                ' first cell clears the active cell; otherwise the text is written through
                ' SetTextToNumberEditor. If nothing is returned, the cell stays as it was.
                If iActiveColumn = 3 Then
                    Dim output As DataSet = guiKazeiKbnGuide.DeleteGuide()
                    If output IsNot Nothing Then
                        If CStr(output.Tables(0).Rows(0)(0)).Equals(String.Empty) Then
                            shtTekiyoKeyMeisai.ActiveCell.Value = Nothing
                        Else
                            shtTekiyoKeyMeisai.SetTextToNumberEditor(NullReplace.NStr(output.Tables(0).Rows(0)(0)))
                        End If
                    End If
                End If

                ' Suppresses the grid's own Enter and Tab handling, because every move below is
                ' set explicitly through ActivePosition or KeyAction.
                e.Handled = True

                ' Shift at the top-left cell leaves the grid and goes back to whichever cursor
                ' option button is currently checked.
                If iActiveColumn = 0 AndAlso iActiveRow = 0 AndAlso e.Shift Then
                    '１行目の摘要コード（１列目１行目）で左方向の場合
                    If optCursorIdoSettei0.Checked Then
                        optCursorIdoSettei0.Focus()
                    Else
                        optCursorIdoSettei1.Focus()
                    End If

                ElseIf optCursorIdoSettei1.Checked = True Then
                    ' Column-first mode, forward direction. The first enabled cell below in the
                    ' same column wins. Example: at column 4, row 2 with MaxRows 5, rows 3 and 4
                    ' of column 4 are tested in that order.
                    If (iActiveColumn = 1) _
                        OrElse (iActiveColumn = 2) _
                        OrElse (iActiveColumn = 3) _
                        OrElse (iActiveColumn = 4) _
                        OrElse (iActiveColumn = 5) _
                        OrElse (iActiveColumn = 6) _
                        OrElse (iActiveColumn = 7) Then
                        '2列目～8列目の場合

                        If Not e.Shift Then
                            '右方向
                            Dim bEnter As Boolean = False

                            '同じ列の次の行の位置
                            If iActiveRow <> shtTekiyoKeyMeisai.MaxRows - 1 Then
                                For i As Integer = iActiveRow + 1 To shtTekiyoKeyMeisai.MaxRows - 1
                                    If shtTekiyoKeyMeisai(iActiveColumn, i).Enabled Then
                                        shtTekiyoKeyMeisai.ActivePosition = New Position(iActiveColumn, i)
                                        bEnter = True
                                        Exit For
                                    End If
                                Next
                            End If

                            '同じ行の次の列の位置
                            If bEnter = False Then
                                ' Runs when nothing below is enabled. The inner loop acts only
                                ' when j equals iActiveRow, so each pass in effect tests cell (i,
                                ' iActiveRow) for columns to the right up to 7. The whole scan is
                                ' skipped on the last row, or when column 5 holds InputKbnZeiGai.
                                For i As Integer = iActiveColumn + 1 To 7
                                    For j As Integer = 0 To shtTekiyoKeyMeisai.MaxRows - 1
                                        If iActiveRow <> lastRow AndAlso shtTekiyoKeyMeisai(i, j).Enabled AndAlso j = iActiveRow AndAlso Not shtTekiyoKeyMeisai(5, iActiveRow).Text.Equals(InputKbnZeiGai) Then
                                            shtTekiyoKeyMeisai.ActivePosition = New Position(i, j)
                                            bEnter = True
                                            Exit For
                                        End If
                                    Next
                                    If bEnter = True Then
                                        Exit For
                                    End If
                                Next
                            End If

                            If bEnter = True Then
                                Exit Sub
                            End If

                            ' No target was found. A filled code on the last row adds a row; any
                            ' other case moves focus to btnAffirmation.
                            If iActiveRow = lastRow AndAlso Trim(shtTekiyoKeyMeisai(0, iActiveRow).Text) <> String.Empty Then
                                Call Me.AddNewRow()
                            Else
                                btnAffirmation.Focus()
                            End If
                            Exit Sub
                        End If
                    End If


                    ' Reached only for column 0, or with Shift held. On the last row going
                    ' forward, the editor is committed before column 0 is tested again, so a value
                    ' still in the editor counts. An empty column 1 is then filled from
                    ' tmpFurigana, which is cleared so it is used only once.
                    If iActiveRow = lastRow AndAlso Not e.Shift Then

                        If iActiveRow = lastRow AndAlso Trim(shtTekiyoKeyMeisai(0, iActiveRow).Text) <> String.Empty Then
                            Call Me.AddNewRow()
                        ElseIf iActiveColumn = 0 Then
                            shtTekiyoKeyMeisai.KeyAction(KeyAction.CellEditorEnterKeyDown)
                            If Trim(shtTekiyoKeyMeisai(0, iActiveRow).Text) <> String.Empty Then
                                If String.Empty.Equals(shtTekiyoKeyMeisai(1, iActiveRow).Text) Then
                                    shtTekiyoKeyMeisai(1, iActiveRow).Text = tmpFurigana
                                    tmpFurigana = String.Empty
                                End If
                                Call Me.AddNewRow()
                            Else
                                btnAffirmation.Focus()
                            End If
                        Else
                            btnAffirmation.Focus()
                        End If
                        Exit Sub
                    End If

                    ' Backward movement in columns 4 to 7 first goes up the same column. Failing
                    ' that, it searches earlier columns down to 3, each from its bottom row
                    ' upward. Example: column 5, row 0 tests column 4 from row MaxRows-1 down to
                    ' 0. If nothing is enabled, the cursor stays where it is.
                    If iActiveColumn = 4 OrElse iActiveColumn = 5 OrElse iActiveColumn = 6 OrElse iActiveColumn = 7 Then
                        If e.Shift Then

                            Dim bEnter As Boolean = False

                            '前の行の位置にカーソルを移動する
                            If iActiveRow <> 0 Then
                                For iRowIndex As Integer = iActiveRow - 1 To 0 Step -1
                                    If shtTekiyoKeyMeisai(iActiveColumn, iRowIndex).Enabled Then

                                        shtTekiyoKeyMeisai.ActivePosition = New Position(iActiveColumn, iRowIndex)
                                        bEnter = True
                                        Exit For
                                    End If
                                Next
                            End If

                            If bEnter Then
                                Exit Sub
                            End If

                            '現在の行よりも前の列にカーソルが移動可能か調べる
                            For iColumnIndex As Integer = iActiveColumn - 1 To 3 Step -1

                                '前の列の最終行から順にカーソルが移動可能な行を見つけ、その位置にカーソルを移動する
                                For iRowIndex As Integer = shtTekiyoKeyMeisai.MaxRows - 1 To 0 Step -1
                                    If shtTekiyoKeyMeisai(iColumnIndex, iRowIndex).Enabled Then
                                        shtTekiyoKeyMeisai.ActivePosition = New Position(iColumnIndex, iRowIndex)
                                        bEnter = True
                                        Exit For
                                    End If

                                Next

                                If bEnter Then
                                    '移動可能な位置が見つかった場合は移動し、処理を中断する
                                    Exit For
                                End If
                            Next
                            Exit Sub
                        End If
                    End If

                    ' Reached for Shift in columns 0 to 3 and for forward movement in column 0
                    ' above the last row. Example: Shift at column 2, row 0 jumps to column 1, row
                    ' MaxRows-1. Forward movement from column 0 goes one row down in the same
                    ' column.
                    If iActiveRow = 0 AndAlso e.Shift Then
                        shtTekiyoKeyMeisai.ActivePosition = New Position(iActiveColumn - 1, shtTekiyoKeyMeisai.MaxRows - 1)
                    ElseIf e.Shift Then
                        shtTekiyoKeyMeisai.KeyAction(KeyAction.MovePrevToTabNext)
                    Else
                        shtTekiyoKeyMeisai.ActivePosition = New Position(iActiveColumn, iActiveRow + 1)
                    End If

                Else
                    ' Row-wise mode on the last row going forward. Each column jumps to the next
                    ' cell to its right that the code considers enabled. Once the row has nothing
                    ' left, the row is finished with AddNewRow when column 0 has text, or with
                    ' btnAffirmation otherwise.
                    If iActiveRow = lastRow AndAlso Not e.Shift Then
                        If iActiveColumn = 1 _
                            OrElse iActiveColumn = 2 _
                            OrElse iActiveColumn = 3 _
                            OrElse iActiveColumn = 4 _
                            OrElse iActiveColumn = 5 _
                            OrElse iActiveColumn = 6 _
                            OrElse iActiveColumn = 7 Then
                            '2列目～8列目の場合

                            If iActiveColumn = 1 Then
                                ' Column 1 finishes the row only when columns 2 to 7 are all
                                ' disabled. If any one of them is enabled, the cursor goes to
                                ' column 2.
                                If Not shtTekiyoKeyMeisai(2, iActiveRow).Enabled _
                                AndAlso Not shtTekiyoKeyMeisai(3, iActiveRow).Enabled _
                                AndAlso Not shtTekiyoKeyMeisai(4, iActiveRow).Enabled _
                                AndAlso Not shtTekiyoKeyMeisai(5, iActiveRow).Enabled _
                                AndAlso Not shtTekiyoKeyMeisai(6, iActiveRow).Enabled _
                                AndAlso Not shtTekiyoKeyMeisai(7, iActiveRow).Enabled Then
                                    'すべてグレーアウトの場合
                                    shtTekiyoKeyMeisai.KeyAction(KeyAction.CellEditorEnterKeyDown)
                                    If Trim(shtTekiyoKeyMeisai(0, iActiveRow).Text) <> String.Empty Then
                                        Call Me.AddNewRow()
                                    Else
                                        btnAffirmation.Focus()
                                    End If
                                Else
                                    shtTekiyoKeyMeisai.ActivePosition = New Position(2, iActiveRow)
                                End If
                            ElseIf iActiveColumn = 2 Then
                                ' Column 2 always goes to column 3, with no Enabled check and no
                                ' editor commit.
                                shtTekiyoKeyMeisai.ActivePosition = New Position(3, iActiveRow)
                            ElseIf iActiveColumn = 3 Then
                                ' Column 3 goes to the first enabled cell among 4 and 5. Failing
                                ' that, it goes to 6 whenever 6 or 7 is enabled, and finishes the
                                ' row only when 4 to 7 are all disabled.
                                If Not shtTekiyoKeyMeisai(4, iActiveRow).Enabled AndAlso _
                                   Not shtTekiyoKeyMeisai(5, iActiveRow).Enabled AndAlso _
                                   Not shtTekiyoKeyMeisai(6, iActiveRow).Enabled AndAlso _
                                   Not shtTekiyoKeyMeisai(7, iActiveRow).Enabled Then
                                    If Trim(shtTekiyoKeyMeisai(0, iActiveRow).Text) <> String.Empty Then
                                        Call Me.AddNewRow()
                                    Else
                                        btnAffirmation.Focus()
                                    End If
                                ElseIf shtTekiyoKeyMeisai(4, iActiveRow).Enabled Then
                                    shtTekiyoKeyMeisai.ActivePosition = New Position(4, iActiveRow)
                                ElseIf shtTekiyoKeyMeisai(5, iActiveRow).Enabled Then
                                    shtTekiyoKeyMeisai.ActivePosition = New Position(5, iActiveRow)
                                Else
                                    shtTekiyoKeyMeisai.ActivePosition = New Position(6, iActiveRow)
                                End If
                            ElseIf iActiveColumn = 4 Then
                                ' Column 4 goes to 5 if it is enabled. Otherwise it goes to 6
                                ' while 6 or 7 is enabled, and otherwise commits and finishes the
                                ' row.
                                If Not shtTekiyoKeyMeisai(5, iActiveRow).Enabled _
                                   AndAlso Not shtTekiyoKeyMeisai(6, iActiveRow).Enabled _
                                   AndAlso Not shtTekiyoKeyMeisai(7, iActiveRow).Enabled Then
                                    shtTekiyoKeyMeisai.KeyAction(KeyAction.CellEditorEnterKeyDown)
                                    If Trim(shtTekiyoKeyMeisai(0, iActiveRow).Text) <> String.Empty Then
                                        Call Me.AddNewRow()
                                    Else
                                        btnAffirmation.Focus()
                                    End If
                                ElseIf shtTekiyoKeyMeisai(5, iActiveRow).Enabled Then
                                    shtTekiyoKeyMeisai.ActivePosition = New Position(5, iActiveRow)
                                Else
                                    shtTekiyoKeyMeisai.ActivePosition = New Position(6, iActiveRow)
                                End If
                            ElseIf iActiveColumn = 5 Then
                                ' Column 5 finishes the row when 6 and 7 are both disabled.
                                ' Otherwise it commits the editor and tests column 5's text.
                                If Not shtTekiyoKeyMeisai(6, iActiveRow).Enabled _
                                   AndAlso Not shtTekiyoKeyMeisai(7, iActiveRow).Enabled Then
                                    shtTekiyoKeyMeisai.KeyAction(KeyAction.CellEditorEnterKeyDown)
                                    If Trim(shtTekiyoKeyMeisai(0, iActiveRow).Text) <> String.Empty Then
                                        Call Me.AddNewRow()
                                    Else
                                        btnAffirmation.Focus()
                                    End If
                                Else
                                    shtTekiyoKeyMeisai.KeyAction(KeyAction.CellEditorEnterKeyDown)
                                    ' When column 5 holds InputKbnZeiGai, a row is added directly
                                    ' and column 0 is not checked; any other value moves to column
                                    ' 6.
                                    If shtTekiyoKeyMeisai(5, iActiveRow).Text.Equals(InputKbnZeiGai) Then
                                        Call Me.AddNewRow()
                                    Else
                                        shtTekiyoKeyMeisai.ActivePosition = New Position(6, iActiveRow)
                                    End If
                                End If
                            ElseIf iActiveColumn = 6 Then
                                ' Column 6 commits, then goes to 7 if that is enabled and finishes
                                ' the row otherwise. Column 7 below always finishes the row.
                                shtTekiyoKeyMeisai.KeyAction(KeyAction.CellEditorEnterKeyDown)
                                If Not shtTekiyoKeyMeisai(7, iActiveRow).Enabled Then
                                    If Trim(shtTekiyoKeyMeisai(0, iActiveRow).Text) <> String.Empty Then
                                        Call Me.AddNewRow()
                                    Else
                                        btnAffirmation.Focus()
                                    End If
                                Else
                                    shtTekiyoKeyMeisai.ActivePosition = New Position(7, iActiveRow)
                                End If
                            ElseIf iActiveColumn = 7 Then
                                shtTekiyoKeyMeisai.KeyAction(KeyAction.CellEditorEnterKeyDown)
                                If Trim(shtTekiyoKeyMeisai(0, iActiveRow).Text) <> String.Empty Then
                                    Call Me.AddNewRow()
                                Else
                                    btnAffirmation.Focus()
                                End If
                            End If

                            Exit Sub
                        End If
                    End If

                    ' Every row above the last, plus Shift anywhere, ends up here. Shift from
                    ' column 5 holding InputKbnZeiGai jumps straight back to column 3 of the same
                    ' row.
                    If e.Shift Then
                        'SHIFT時の処理  
                        If iActiveColumn = 5 AndAlso shtTekiyoKeyMeisai(5, iActiveRow).Text.Equals(InputKbnZeiGai) Then
                            shtTekiyoKeyMeisai.ActivePosition = New Position(3, iActiveRow)
                        Else
                            shtTekiyoKeyMeisai.KeyAction(KeyAction.MovePrev)
                        End If
                    Else
                        shtTekiyoKeyMeisai.KeyAction(KeyAction.MoveNext)
                    End If

                End If

            ElseIf e.KeyCode = Keys.Delete Then
                ' Delete acts on column 7 always, and on column 6 only when column 3's value is
                ' Nothing; the empty branch lets that case fall through. The editor is committed
                ' before and after the value is cleared, so the cleared value is not overwritten
                ' by leftover editor text.
                If iActiveColumn = 6 AndAlso shtTekiyoKeyMeisai(3, iActiveRow).Value Is Nothing Then
                ElseIf iActiveColumn <> 7 Then
                    Exit Sub
                End If
                shtTekiyoKeyMeisai.KeyAction(KeyAction.CellEditorEnterKeyDown)
                shtTekiyoKeyMeisai(iActiveColumn, iActiveRow).Value = Nothing
                shtTekiyoKeyMeisai.KeyAction(KeyAction.CellEditorEnterKeyDown)

            End If

        Catch ex As Exception
            ' Any exception during key handling is shown as a message, and the form stays open.
            UIUtil.ShowErrorMessage("[キー摘要シート]のKeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' On entering the grid, the selection highlight is kept and the F6 to F8, SF8 and SF9 keys are
    ''' labelled and enabled. When the entry lands on column 3, SF2 and SF3 are also enabled and the
    ''' guide is shown next to the active cell.
    ''' </summary>
    Private Sub shtTekiyoKeyMeisai_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtTekiyoKeyMeisai.Enter
        Try
            Me.dgdTekiyoKeyMeisai.KeepHighlighted = True
            '課税区分列
            If shtTekiyoKeyMeisai.ActivePosition.Column = 3 Then
                uclBaseFunction.SF2KeyText = SF2Text
                uclBaseFunction.SF2Enabled = True
                uclBaseFunction.SF3KeyText = SF3Text
                uclBaseFunction.SF3Enabled = True
                guiKazeiKbnGuide.TargetWorkSheetPosition = shtTekiyoKeyMeisai.ActivePosition
                guiKazeiKbnGuide.DisplayGuide()
            End If

            uclBaseFunction.F6KeyText = F6Text
            uclBaseFunction.F6Enabled = True
            uclBaseFunction.F7KeyText = F7Text
            uclBaseFunction.F7Enabled = True
            uclBaseFunction.F8KeyText = F8Text
            uclBaseFunction.F8Enabled = True

            uclBaseFunction.SF8KeyText = SF8Text
            uclBaseFunction.SF8Enabled = True
            uclBaseFunction.SF9KeyText = SF9Text
            uclBaseFunction.SF9Enabled = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage("[キー摘要シート]のEnter処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' tmpFurigana survives only while editing starts in column 0 of the last row; editing any
    ''' other cell discards it, so it cannot be copied into a different row later.
    ''' </summary>
    Private Sub shtTekiyoKeyMeisai_EnterEdit(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.EnterEditEventArgs) Handles shtTekiyoKeyMeisai.EnterEdit
        Try
            '摘要コードについて
            If shtTekiyoKeyMeisai.ActivePosition.Column = 0 AndAlso shtTekiyoKeyMeisai.ActivePosition.Row = shtTekiyoKeyMeisai.MaxRows - 1 Then

            Else
                tmpFurigana = String.Empty
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("[キー摘要シート]のEnterEdit処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Reverses what Enter set up. The active position is read first because the later steps depend
    ''' on the column the user is leaving from.
    ''' </summary>
    Private Sub shtTekiyoKeyMeisai_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtTekiyoKeyMeisai.Leave
        Try
            Dim iActiveRow As Integer
            Dim iActiveColumn As Integer
            iActiveRow = shtTekiyoKeyMeisai.ActivePosition.Row
            iActiveColumn = shtTekiyoKeyMeisai.ActivePosition.Column
            '選択解除
            Me.dgdTekiyoKeyMeisai.KeepHighlighted = False

            uclBaseFunction.F6KeyText = String.Empty
            uclBaseFunction.F6Enabled = False
            uclBaseFunction.F7KeyText = String.Empty
            uclBaseFunction.F7Enabled = False
            uclBaseFunction.F8KeyText = String.Empty
            uclBaseFunction.F8Enabled = False
            uclBaseFunction.SF8KeyText = String.Empty
            uclBaseFunction.SF8Enabled = False
            uclBaseFunction.SF9KeyText = String.Empty
            uclBaseFunction.SF9Enabled = False

            ' Leaving from column 0 with a non-blank code and an empty column 1 copies tmpFurigana
            ' into column 1, the same fill KeyDown performs. tmpFurigana is not cleared here.
            If iActiveColumn = 0 AndAlso String.Empty.Equals(shtTekiyoKeyMeisai(1, iActiveRow).Text) AndAlso Not String.Empty.Equals(Trim(shtTekiyoKeyMeisai(0, iActiveRow).Text)) Then
                shtTekiyoKeyMeisai(1, iActiveRow).Text = tmpFurigana
            End If

            ' The SF2 and SF3 keys and the guide exist only while column 3 is active, so they are
            ' removed when leaving from it.
            If iActiveColumn = 3 Then
                uclBaseFunction.SF2KeyText = String.Empty
                uclBaseFunction.SF2Enabled = False
                uclBaseFunction.SF3KeyText = String.Empty
                uclBaseFunction.SF3Enabled = False
                guiKazeiKbnGuide.DeleteGuide()
            End If

            ' Leaving from column 5 while it holds InputKbnZeiGai passes the row and column to
            ' SetInPutKbnZeigai.
            If shtTekiyoKeyMeisai.ActivePosition.Column = 5 Then
                If shtTekiyoKeyMeisai(5, iActiveRow).Text.Equals(InputKbnZeiGai) Then
                    SetInPutKbnZeigai(iActiveRow, iActiveColumn)
                End If

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("[キー摘要シート]のLeave処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub


#Region "LeaveEditイベント関連"

    ''' <summary>
    ''' Checks column 3 when its edit ends and can block the move. With no active control on the
    ''' form, nothing is checked.
    ''' </summary>
    Private Sub shtTekiyoKeyMeisai_LeaveEdit(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.LeaveEditEventArgs) Handles shtTekiyoKeyMeisai.LeaveEdit
        Try
            If Me.ActiveControl Is Nothing Then
                Exit Sub
            End If

            Dim iActiveRow As Integer = shtTekiyoKeyMeisai.ActivePosition.Row
            Dim iActiveColumn As Integer = shtTekiyoKeyMeisai.ActivePosition.Column

            '選択された列が課税区分の場合
            If iActiveColumn = 3 Then
                '消費税課税区分が空の場合
                If String.Empty.Equals(shtTekiyoKeyMeisai.ActiveCell.Text) Then
                    ' An empty column 3 disables columns 4 and 5. Column 6 is enabled unless
                    ' isShokiGrayOut is set. The combos are then rebuilt from the current texts of
                    ' columns 2, 6 and 7, each mapped through GetComboItemName, and the error flag
                    ' is cleared.
                    shtTekiyoKeyMeisai(4, iActiveRow).Enabled = False
                    shtTekiyoKeyMeisai(5, iActiveRow).Enabled = False
                    shtTekiyoKeyMeisai(6, iActiveRow).Enabled = Not isShokiGrayOut
                    'コンボに入力不可能な部分に入力があった場合を考慮しコンボコントロールを使用して設定する
                    SetComboKbn(iActiveRow, String.Empty, shtTekiyoKeyMeisai(2, iActiveRow).Text, String.Empty, GetComboItemName(shtTekiyoKeyMeisai(6, iActiveRow).Text), GetComboItemName(shtTekiyoKeyMeisai(7, iActiveRow).Text))

                    'コンボコントロールセット後に特例を再設定する
                    SetTokureiEnable(iActiveRow)
                    isKazeiKbnError = False
                Else
                    ' A non-empty value is passed to CallShohizeiKbnLogic, and a returned Code of
                    ' 1 means the value is rejected.
                    Dim output As ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData = CallShohizeiKbnLogic(iActiveRow, shtTekiyoKeyMeisai.ActiveCell.Text)

                    If output.Code = 1 Then

                        '選択行を遷移前の位置に戻す
                        e.NewPosition = shtTekiyoKeyMeisai.ActivePosition

                        ' Column 3 of this row is marked as an error before the message is shown,
                        ' and marked again after it is dismissed.
                        Dim errPosition As Position = New Position(3, iActiveRow)
                        '選択行にエラーを設定
                        shtTekiyoKeyMeisai.Controller.SetCellError(errPosition)

                        'エラーのメッセージを表示する
                        UIUtil.ShowMessage(userContext, ErrKazeiKbn, "", "", "", "", "", "")

                        shtTekiyoKeyMeisai.Controller.SetCellError(errPosition)

                        ' The previous value in beforeKazeiKbn is restored and isKazeiKbnError is
                        ' set. The SF2, SF3 and guide support is shown again so the user can pick
                        ' another value, and the focus move is cancelled.
                        shtTekiyoKeyMeisai.ActiveCell.Text = beforeKazeiKbn
                        isKazeiKbnError = True
                        '案内を表示する
                        uclBaseFunction.SF2KeyText = SF2Text
                        uclBaseFunction.SF2Enabled = True
                        uclBaseFunction.SF3KeyText = SF3Text
                        uclBaseFunction.SF3Enabled = True
                        guiKazeiKbnGuide.TargetWorkSheetPosition = shtTekiyoKeyMeisai.ActivePosition
                        guiKazeiKbnGuide.DisplayGuide()

                        'フォーカスの移動をキャンセル
                        e.Cancel = True
                        Exit Sub
                    Else
                        '課税区分に付随する入力項目を制御する
                        SetShohizeiKbnLogic(iActiveRow, output, shtTekiyoKeyMeisai.ActiveCell.Text)
                        ' An accepted value has its dependent cells set from the logic output
                        ' before the error flag is cleared.
                        isKazeiKbnError = False
                    End If
                End If
            End If


        Catch ex As Exception
            ' Any exception while leaving edit mode is reported the same way as in the other sheet
            ' handlers.
            UIUtil.ShowErrorMessage("[キー摘要シート]のLeaveEdit処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

End Class
