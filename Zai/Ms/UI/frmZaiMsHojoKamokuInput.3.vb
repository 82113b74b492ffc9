' Handles Enter, Tab and Delete in the sub-account grid dgdHojoKamoku and decides where the cursor
' goes next. With optCursorIdoSettei1 checked, the cursor walks down a column and then on to the
' next column. Otherwise it walks across a row. Leaving the last row calls AddNewRow when column 0
' of that row holds text, and otherwise moves focus to btnBaseAffirmation. On the last row in row
' mode, a column 4 value is checked by CallShohizeiKbnLogic and applied by SetShohizeiKbnLogic,
' and column 8 changes refresh later cells through SetTokureiEnable.
Imports Jalnorex.Ixvorio.Framework.Data.DataService
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Data.Attribute
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Report.Engine.ReportBuilder
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway

Partial Public Class frmZaiMsHojoKamokuInput
    Inherits frmZaiFwFormBase

#Region "イベント"
    ''' <summary>
    ''' 補助科目シートのKeyDown処理。
    ''' </summary>
    ''' <param name="sender">イベントを発生させたオブジェクト</param>
    ''' <param name="e">KeyDownイベントの情報</param>
    Private Sub dgdHojoKamoku_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles dgdHojoKamoku.KeyDown
        ' Everything runs inside one Try, so any exception from grid navigation, the guide or the
        ' tax logic is reported through UIUtil.ShowErrorMessage and the key is not re-raised.
        Try
            ' Row and column are captured once, before any branch moves the cursor, so every later
            ' test refers to the cell where the key was pressed.
            Dim activeRow As Integer = dgdHojoKamoku.ActivePosition.MRow
            Dim activeCol As Integer = dgdHojoKamoku.ActivePosition.Column
            ' Index of the last multi-row, for example 4 when MaxMRows is 5; reaching it decides
            ' between adding a row and leaving the grid.
            Dim lastNo As Integer = dgdHojoKamoku.MaxMRows - 1
            ' Enter and Tab are treated the same, and holding Shift reverses the direction in each
            ' branch below.
            If e.KeyCode = Windows.Forms.Keys.Enter _
            Or e.KeyCode = Windows.Forms.Keys.Tab Then
                ' For column 4, any selection still open in guiKazeiKbnGuide is taken off the
                ' guide and written into the cell before moving, unless IsPastNoEdit is set.
                If activeCol = 4 Then
                    Dim ds As DataSet = guiKazeiKbnGuide.DeleteGuide()
                    If Not ds Is Nothing AndAlso Not IsPastNoEdit Then
                        ' An empty first value clears the cell to Nothing instead of passing empty
                        ' text to the number editor.
                        If CStr(ds.Tables(0).Rows(0)(0)).Equals(String.Empty) Then
                            dgdHojoKamoku.ActiveCell.Value = Nothing
                        Else
                            dgdHojoKamoku.SetTextToNumberEditor(NullReplace.NStr(ds.Tables(0).Rows(0)(0)))
                        End If
                    End If
                End If
                ' Column 8 runs ClearArea and then SetTokureiEnable here, so the enabled state of
                ' the row's later cells is refreshed before any of the navigation below reads
                ' Enabled.
                If activeCol = 8 Then
                    dgdHojoKamoku.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.ClearArea)
                    SetTokureiEnable(dgdHojoKamoku.ActivePosition.MRow)
                End If
                ' Marking the key handled suppresses the grid's own Enter/Tab movement, so each
                ' path below must move the cursor or focus itself.
                e.Handled = True
                ' Shift at the first input cell leaves the grid backwards, to the cursor-direction
                ' option that is checked. That cell is column 1 of row 0, or column 0 of row 1
                ' when optSpaceHojoShiyoKbn0 is checked.
                If (activeCol = 1 And activeRow = 0) Or (activeCol = 0 And activeRow = 1 And optSpaceHojoShiyoKbn0.Checked) Then
                    If e.Shift Then
                        If optCursorIdoSettei0.Checked Then
                            optCursorIdoSettei0.Focus()
                        Else
                            optCursorIdoSettei1.Focus()
                        End If
                        Exit Sub
                    End If
                End If
                ' Column-wise mode. Forward movement goes down the current column first, then
                ' continues at the top of the following columns.
                If optCursorIdoSettei1.Checked Then
                    ' This forward column walk applies only to columns 3 through 9.
                    If activeCol = 3 Or activeCol = 4 Or activeCol = 5 Or activeCol = 6 Or activeCol = 7 Or activeCol = 8 Or activeCol = 9 Then
                        If Not e.Shift Then
                            Dim isExist As Boolean = False
                            ' Looks down the same column for the first cell that is both enabled
                            ' and activatable. For example, from (0,4) with 3 rows, it tries (1,4)
                            ' and then (2,4). On the last row the downward scan is skipped.
                            If activeRow <> dgdHojoKamoku.MaxMRows - 1 Then
                                For i As Integer = activeRow + 1 To dgdHojoKamoku.MaxMRows - 1
                                    If dgdHojoKamoku(i, activeCol, 0).Enabled AndAlso dgdHojoKamoku(i, activeCol, 0).CanActivate Then
                                        dgdHojoKamoku.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(i, activeCol, 0)
                                        isExist = True
                                        Exit For
                                    End If
                                Next
                            End If
                            ' If nothing below qualifies, later columns are scanned from top to
                            ' bottom. Row 0 is accepted only while it is not hidden, so a hidden
                            ' first row is never activated.
                            If Not isExist Then
                                For i As Integer = activeCol + 1 To dgdHojoKamoku.MaxColumns - 1
                                    For j As Integer = 0 To dgdHojoKamoku.MaxMRows - 1
                                        If dgdHojoKamoku(j, i, 0).Enabled AndAlso dgdHojoKamoku(j, i, 0).CanActivate Then
                                            If j <> 0 OrElse (j = 0 AndAlso dgdHojoKamoku.GetMRow(0).Hidden = False) Then
                                                dgdHojoKamoku.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(j, i, 0)
                                                isExist = True
                                                Exit For
                                            End If
                                        End If
                                    Next
                                    If isExist Then
                                        Exit For
                                    End If
                                Next
                            End If
                            ' A found cell ends the handler. With no target at all, the row is
                            ' extended only from the last row when its column 0 is filled, and
                            ' otherwise focus leaves the grid to btnBaseAffirmation.
                            If isExist Then
                                Exit Sub
                            Else
                                If activeRow = lastNo AndAlso Not Trim(dgdHojoKamoku(activeRow, 0, 0).Text) = String.Empty Then
                                    AddNewRow()
                                Else
                                    btnBaseAffirmation.Focus()
                                End If
                                Exit Sub
                            End If
                        End If
                    End If
                    ' Because forward movement in columns 3 to 9 has already exited, this block
                    ' handles Enter or Tab without Shift on the last row for columns 0 to 2.
                    If activeRow = lastNo Then
                        If Not e.Shift Then
                            If optCursorIdoSettei1.Checked Then
                                Dim isExist As Boolean = False
                                ' Searches the later columns top-down for the next enabled,
                                ' activatable cell, skipping row 0 while it is hidden. If none is
                                ' found, focus moves to btnBaseAffirmation.
                                For i As Integer = activeCol + 1 To dgdHojoKamoku.MaxColumns - 1
                                    For j As Integer = 0 To dgdHojoKamoku.MaxMRows - 1
                                        If dgdHojoKamoku(j, i, 0).Enabled AndAlso dgdHojoKamoku(j, i, 0).CanActivate Then
                                            If j <> 0 OrElse (j = 0 AndAlso dgdHojoKamoku.GetMRow(0).Hidden = False) Then
                                                dgdHojoKamoku.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(j, i, 0)
                                                isExist = True
                                                Exit For
                                            End If
                                        End If
                                    Next
                                    If isExist Then
                                        Exit For
                                    End If
                                Next
                                If Not isExist Then
                                    btnBaseAffirmation.Focus()
                                End If
                                Exit Sub
                            Else
                                If Not Trim(dgdHojoKamoku(activeRow, 0, 0).Text) = String.Empty Then
                                    AddNewRow()
                                ElseIf activeCol = 0 Then
                                    dgdHojoKamoku.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.ClearArea)
                                    If Not Trim(dgdHojoKamoku(activeRow, 0, 0).Text) = String.Empty Then
                                        AddNewRow()
                                    Else
                                        btnBaseAffirmation.Focus()
                                    End If
                                Else
                                    btnBaseAffirmation.Focus()
                                End If
                                Exit Sub
                            End If
                        End If
                    End If
                    ' Shift in columns 5 to 9 walks upward, the reverse of the forward column
                    ' walk.
                    If activeCol = 5 OrElse activeCol = 6 OrElse activeCol = 7 _
                    OrElse activeCol = 8 OrElse activeCol = 9 Then
                        If e.Shift Then
                            Dim isExist As Boolean = False
                            ' No upward search starts from row 0, or from row 1 when
                            ' optSpaceHojoShiyoKbn0 is checked; these are treated as the top of
                            ' the sheet.
                            If activeRow <> 0 Then
                                If activeRow <> 1 OrElse optSpaceHojoShiyoKbn1.Checked Then
                                    ' Takes the nearest enabled, activatable and visible cell
                                    ' above in the same column.
                                    For i As Integer = activeRow - 1 To 0 Step -1
                                        If dgdHojoKamoku(i, activeCol, 0).Enabled AndAlso dgdHojoKamoku(i, activeCol, 0).CanActivate _
                                        AndAlso Not dgdHojoKamoku.GetMRow(i).Hidden Then
                                            dgdHojoKamoku.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(i, activeCol, 0)
                                            isExist = True
                                            Exit For
                                        End If
                                    Next
                                End If
                            End If
                            If isExist Then
                                Exit Sub
                            Else
                                ' If none is found, previous columns down to column 3 are scanned
                                ' from the bottom row upward. For example, Shift at (0,6) with 3
                                ' rows tries (2,5), (1,5), (0,5) and then column 4. The handler
                                ' exits even when nothing qualifies, leaving the cursor in place.
                                For i As Integer = activeCol - 1 To 3 Step -1
                                    For j As Integer = dgdHojoKamoku.MaxMRows - 1 To 0 Step -1
                                        If dgdHojoKamoku(j, i, 0).Enabled AndAlso dgdHojoKamoku(j, i, 0).CanActivate _
                                        AndAlso Not dgdHojoKamoku.GetMRow(j).Hidden Then
                                            dgdHojoKamoku.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(j, i, 0)
                                            isExist = True
                                            Exit For
                                        End If
                                    Next
                                    If isExist Then
                                        Exit For
                                    End If
                                Next
                                Exit Sub
                            End If
                        End If
                    End If
                    ' Shift at the top row jumps to the last row of the previous column. For
                    ' example, (0,4) with 5 rows moves to (4,3).
                    If activeRow = 0 OrElse (activeRow = 1 AndAlso optSpaceHojoShiyoKbn0.Checked) Then
                        If e.Shift Then
                            dgdHojoKamoku.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(dgdHojoKamoku.MaxMRows - 1, activeCol - 1, 0)
                            Exit Sub
                        End If
                    End If
                    ' Remaining cases use the grid's own column-wise actions to move to the
                    ' previous or next matching row.
                    If e.Shift Then
                        dgdHojoKamoku.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.RowPrevMatch)
                        Exit Sub
                    Else
                        dgdHojoKamoku.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.RowNextMatch)
                        Exit Sub
                    End If
                Else
                    ' Row-wise mode on the last row, moving forward from columns 3 to 9. Each
                    ' column picks the next enabled cell to its right, and when none remains it
                    ' either adds a row or leaves the grid.
                    If activeRow = lastNo AndAlso Not e.Shift Then
                        If activeCol = 3 Or activeCol = 4 Or activeCol = 5 Or activeCol = 6 Or activeCol = 7 Or activeCol = 8 Or activeCol = 9 Then
                            ' From column 3, if columns 4 to 9 are all disabled, the row is
                            ' finished. Otherwise the candidates are tried in the order 4, 8, 9,
                            ' so an enabled column 5, 6 or 7 is not chosen from here.
                            If activeCol = 3 Then
                                If Not dgdHojoKamoku(activeRow, 4, 0).Enabled AndAlso Not dgdHojoKamoku(activeRow, 5, 0).Enabled _
                                AndAlso Not dgdHojoKamoku(activeRow, 6, 0).Enabled AndAlso Not dgdHojoKamoku(activeRow, 7, 0).Enabled _
                                AndAlso Not dgdHojoKamoku(activeRow, 8, 0).Enabled AndAlso Not dgdHojoKamoku(activeRow, 9, 0).Enabled Then
                                    dgdHojoKamoku.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.ClearArea)
                                    If Not Trim(dgdHojoKamoku(activeRow, 0, 0).Text) = String.Empty Then
                                        AddNewRow()
                                    Else
                                        btnBaseAffirmation.Focus()
                                    End If
                                ElseIf dgdHojoKamoku(activeRow, 4, 0).Enabled Then
                                    dgdHojoKamoku.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(activeRow, 4, 0)
                                ElseIf dgdHojoKamoku(activeRow, 8, 0).Enabled Then
                                    dgdHojoKamoku.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(activeRow, 8, 0)
                                ElseIf dgdHojoKamoku(activeRow, 9, 0).Enabled Then
                                    dgdHojoKamoku.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(activeRow, 9, 0)
                                ElseIf Not Trim(dgdHojoKamoku(activeRow, 0, 0).Text) = String.Empty Then
                                    AddNewRow()
                                Else
                                    btnBaseAffirmation.Focus()
                                End If
                            ElseIf activeCol = 4 AndAlso Not IsPastNoEdit Then
                                ' When no later cell is enabled, column 4 is the last input of the
                                ' row, so its tax classification is validated before the row is
                                ' left.
                                If Not dgdHojoKamoku(activeRow, 5, 0).Enabled AndAlso Not dgdHojoKamoku(activeRow, 6, 0).Enabled _
                                AndAlso Not dgdHojoKamoku(activeRow, 7, 0).Enabled AndAlso Not dgdHojoKamoku(activeRow, 8, 0).Enabled _
                                AndAlso Not dgdHojoKamoku(activeRow, 9, 0).Enabled Then
                                    ' The row index and the current cell value go to
                                    ' CallShohizeiKbnLogic. Code 0 means the value is accepted and
                                    ' applied to the row. Code 1 means it is rejected. Any other
                                    ' code leaves the cursor where it is.
                                    Dim outputData As ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData = CallShohizeiKbnLogic(activeRow, UIUtil.GetCellValue(dgdHojoKamoku.ActiveCell))
                                    If outputData.Code.Equals(0) Then
                                        SetShohizeiKbnLogic(activeRow, outputData, UIUtil.GetCellValue(dgdHojoKamoku.ActiveCell))
                                        If Not Trim(dgdHojoKamoku(activeRow, 0, 0).Text) = String.Empty Then
                                            AddNewRow()
                                        Else
                                            btnBaseAffirmation.Focus()
                                        End If
                                    ElseIf outputData.Code.Equals(1) Then
                                        ' On rejection, column 4 of the row is flagged as an error
                                        ' and a message is shown. The cell text is then reset to
                                        ' the value held in kazeiKbn, and the cursor stays on the
                                        ' cell.
                                        Dim errorPosition As New GrapeCity.Win.ElTabelle.MPosition(activeRow, 4, 0)
                                        dgdHojoKamoku.Controller.SetCellError(errorPosition)
                                        UIUtil.ShowMessage(Me.UserContext, MsgSyohizeiKazeiKbn, "", "", "", "", "", "")
                                        dgdHojoKamoku.ActiveCell.Text = kazeiKbn
                                    End If
                                ElseIf dgdHojoKamoku(activeRow, 5, 0).Enabled Then
                                    dgdHojoKamoku.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(activeRow, 5, 0)
                                ElseIf dgdHojoKamoku(activeRow, 6, 0).Enabled Then
                                    dgdHojoKamoku.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(activeRow, 6, 0)
                                ElseIf dgdHojoKamoku(activeRow, 7, 0).Enabled Then
                                    dgdHojoKamoku.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(activeRow, 7, 0)
                                ElseIf dgdHojoKamoku(activeRow, 8, 0).Enabled Then
                                    dgdHojoKamoku.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(activeRow, 8, 0)
                                ElseIf dgdHojoKamoku(activeRow, 9, 0).Enabled Then
                                    dgdHojoKamoku.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(activeRow, 9, 0)
                                ElseIf Not Trim(dgdHojoKamoku(activeRow, 0, 0).Text) = String.Empty Then
                                    AddNewRow()
                                Else
                                    btnBaseAffirmation.Focus()
                                End If
                            ElseIf activeCol = 5 Then
                                ' From column 5, if columns 6 to 9 are all disabled, ClearArea
                                ' runs and the row is finished. Otherwise the cursor goes to the
                                ' first enabled cell of columns 6 to 9.
                                If Not dgdHojoKamoku(activeRow, 6, 0).Enabled AndAlso Not dgdHojoKamoku(activeRow, 7, 0).Enabled _
                                AndAlso Not dgdHojoKamoku(activeRow, 8, 0).Enabled AndAlso Not dgdHojoKamoku(activeRow, 9, 0).Enabled Then
                                    dgdHojoKamoku.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.ClearArea)
                                    If Not Trim(dgdHojoKamoku(activeRow, 0, 0).Text) = String.Empty Then
                                        AddNewRow()
                                    Else
                                        btnBaseAffirmation.Focus()
                                    End If
                                ElseIf dgdHojoKamoku(activeRow, 6, 0).Enabled Then
                                    dgdHojoKamoku.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(activeRow, 6, 0)
                                ElseIf dgdHojoKamoku(activeRow, 7, 0).Enabled Then
                                    dgdHojoKamoku.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(activeRow, 7, 0)
                                ElseIf dgdHojoKamoku(activeRow, 8, 0).Enabled Then
                                    dgdHojoKamoku.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(activeRow, 8, 0)
                                ElseIf dgdHojoKamoku(activeRow, 9, 0).Enabled Then
                                    dgdHojoKamoku.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(activeRow, 9, 0)
                                ElseIf Not Trim(dgdHojoKamoku(activeRow, 0, 0).Text) = String.Empty Then
                                    AddNewRow()
                                Else
                                    btnBaseAffirmation.Focus()
                                End If
                            ElseIf activeCol = 6 Then
                                ' Column 6 moves straight to the next enabled cell of columns 7 to
                                ' 9, without running ClearArea first.
                                If dgdHojoKamoku(activeRow, 7, 0).Enabled Then
                                    dgdHojoKamoku.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(activeRow, 7, 0)
                                ElseIf dgdHojoKamoku(activeRow, 8, 0).Enabled Then
                                    dgdHojoKamoku.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(activeRow, 8, 0)
                                ElseIf dgdHojoKamoku(activeRow, 9, 0).Enabled Then
                                    dgdHojoKamoku.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(activeRow, 9, 0)
                                ElseIf Not Trim(dgdHojoKamoku(activeRow, 0, 0).Text) = String.Empty Then
                                    AddNewRow()
                                Else
                                    btnBaseAffirmation.Focus()
                                End If
                            ElseIf activeCol = 7 Then
                                ' From column 7, ClearArea runs on both paths. If column 8 is
                                ' disabled, the row is finished.
                                If Not dgdHojoKamoku(activeRow, 8, 0).Enabled Then
                                    dgdHojoKamoku.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.ClearArea)
                                    If Not Trim(dgdHojoKamoku(activeRow, 0, 0).Text) = String.Empty Then
                                        AddNewRow()
                                    Else
                                        btnBaseAffirmation.Focus()
                                    End If
                                Else
                                    dgdHojoKamoku.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.ClearArea)
                                    ' When column 7 holds InputKbnZeiGai, a new row is added right
                                    ' away, without checking column 0 or visiting columns 8 and 9.
                                    If dgdHojoKamoku(activeRow, 7, 0).Text.Equals(InputKbnZeiGai) Then
                                        AddNewRow()
                                    ElseIf dgdHojoKamoku(activeRow, 8, 0).Enabled Then
                                        dgdHojoKamoku.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(activeRow, 8, 0)
                                    ElseIf dgdHojoKamoku(activeRow, 9, 0).Enabled Then
                                        dgdHojoKamoku.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(activeRow, 9, 0)
                                    ElseIf Not Trim(dgdHojoKamoku(activeRow, 0, 0).Text) = String.Empty Then
                                        AddNewRow()
                                    Else
                                        btnBaseAffirmation.Focus()
                                    End If
                                End If
                            ElseIf activeCol = 8 Then
                                ' SetTokureiEnable must run before column 9's Enabled is read,
                                ' because it may change whether column 9 can be entered for this
                                ' row.
                                dgdHojoKamoku.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.ClearArea)
                                SetTokureiEnable(dgdHojoKamoku.ActivePosition.MRow)
                                If dgdHojoKamoku(activeRow, 9, 0).Enabled Then
                                    dgdHojoKamoku.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(activeRow, 9, 0)
                                ElseIf Not Trim(dgdHojoKamoku(activeRow, 0, 0).Text) = String.Empty Then
                                    AddNewRow()
                                Else
                                    btnBaseAffirmation.Focus()
                                End If
                            ElseIf activeCol = 9 Then
                                ' Column 9 is the last column in this chain, so the row always
                                ' finishes here: a new row when column 0 is filled, otherwise the
                                ' confirm button.
                                dgdHojoKamoku.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.ClearArea)
                                If Not Trim(dgdHojoKamoku(activeRow, 0, 0).Text) = String.Empty Then
                                    AddNewRow()
                                Else
                                    btnBaseAffirmation.Focus()
                                End If
                            End If
                            ' Exiting here keeps the generic wrap move below from also running
                            ' after the explicit move above.
                            Exit Sub
                        End If
                    End If
                    ' Row-wise mode on any other row, or with Shift, uses the grid's wrapping cell
                    ' movement.
                    If e.Shift Then
                        ' Shift from column 7 holding InputKbnZeiGai jumps back to column 4,
                        ' passing over columns 5 and 6, which mirrors the forward skip past
                        ' columns 8 and 9.
                        If activeCol = 7 AndAlso dgdHojoKamoku(activeRow, 7, 0).Text.Equals(InputKbnZeiGai) Then
                            dgdHojoKamoku.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(activeRow, 4, 0)
                        Else
                            dgdHojoKamoku.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.PrevCellWithWrap)
                        End If
                    Else
                        ' Forward movement on rows other than the last one wraps from the end of a
                        ' row to the start of the next row.
                        dgdHojoKamoku.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.NextCellWithWrap)
                    End If
                End If

            ElseIf e.KeyCode = Windows.Forms.Keys.Delete Then

                ' Delete only has an effect in columns 8 and 9. ClearArea runs, the cell value is
                ' set to Nothing, and ClearArea runs again. Other columns are left to the grid's
                ' default handling, since e.Handled is not set on this path.
                If activeCol = 8 OrElse activeCol = 9 Then
                    dgdHojoKamoku.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.ClearArea)
                    dgdHojoKamoku.Item(activeRow, activeCol, 0).Value = Nothing
                    dgdHojoKamoku.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.ClearArea)
                End If

            End If
        Catch ex As Exception
            ' The message text says an error occurred in the sub-account sheet's KeyDown handling.
            ' The exception is passed along with an OK button and an error icon.
            UIUtil.ShowErrorMessage("補助科目シートのKeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

End Class
