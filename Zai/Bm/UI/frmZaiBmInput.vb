' Edits the bumon list in the ElTabelle sheet shtBumonInfo, one row per bumon with level, code,
' name and Furigana columns, where the name column shifts left as the level rises. Load fills
' BumonView, an ArrayList of typed data rows whose index is kept matching the sheet row, and every
' insert, delete, move and cell edit keeps the two aligned. Row checks share state through
' isErrorBumonCode, isErrorBumonUse and errorMsgID, which each caller reads and resets. Closing or
' F9 runs UpdateDataBase, which numbers rows, adds new ones, gets parent IDs from a gateway and
' saves ResultData.
Partial Public Class frmZaiBmInput
    Inherits Fw.UI.frmZaiFwFormBase

#Region " Constructor "

    Public Sub New()
        ''この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub

#End Region

#Region " Constant "
    ''' <summary>
    ''' Lower bound on sheet rows: SetDataShtBumonView pads the sheet up to 22 rows, and F8 adds a
    ''' blank row back whenever a deletion leaves fewer than this.
    ''' </summary>
    Private Const MinRowCount As Integer = 22
    Private Const DefaultRowHeight As Integer = 20
    ''' <summary>
    ''' Original BumonLevel value for which IsBumonUsed asks the server whether the bumon is in use;
    ''' rows saved at any other level are never checked.
    ''' </summary>
    Private Const NeedDelCheckLevel As String = "0"
#End Region

#Region " Enum "
    ''' <summary>
    ''' Column indexes of the sheet. Name is the name column for level 0 only:
    ''' GetColumnIndexBumonName subtracts the level, so a level 3 row has its name in column 7 and a
    ''' level 8 row in column 2. The block from Level to Furigana (0 to 18) is unmerged, locked or
    ''' copied as one row block.
    ''' </summary>
    Protected Enum SheetColumn
        Level = 0
        Code = 1
        Name = 10
        Furigana = 18
    End Enum

#End Region

#Region " Property "

    ''' <summary>
    ''' フォームの結果テーブルを取得・設定
    ''' </summary>
    ''' <remarks></remarks>
    Friend Property ResultData() As Bm.Data.ZaiBmInputResultData
        Get
            Return m_ZaiBmInputResultData
        End Get
        Set(ByVal Value As Bm.Data.ZaiBmInputResultData)
            Me.m_ZaiBmInputResultData = Value
        End Set
    End Property
    ''' <summary>
    ''' Created with the form, so ResultData is not Nothing when Load assigns BumonInfo.
    ''' </summary>
    Private m_ZaiBmInputResultData As New Bm.Data.ZaiBmInputResultData

    ''' <summary>
    ''' シート表示データ（複写保持データ）を設定
    ''' </summary>
    ''' <remarks></remarks>
    Friend Property BumonView() As System.Collections.ArrayList
        Get
            Return bumonArray
        End Get
        Set(ByVal Value As System.Collections.ArrayList)
            Me.bumonArray = Value
        End Set
    End Property
    ''' <summary>
    ''' Holds one M_CmmZaiKomonsakiBumonInfoRow per sheet row, at the same index as that row; blank
    ''' rows are new rows still Detached from the table until UpdateDataBase adds them.
    ''' </summary>
    Private bumonArray As System.Collections.ArrayList

#End Region

#Region " Field "

    ''' <summary>
    ''' Collects IME reading strings during one cell edit; emptied on EnterEdit and after each
    ''' ValueChanged, and copied into an empty Furigana cell when editing of the name column ends.
    ''' </summary>
    Private tmpFurigana As String
    ''' <summary>
    ''' Declared WithEvents so BumonNameFurigana_ResultString receives ResultString; Load replaces
    ''' this initial instance with the sheet's own Ime handler.
    ''' </summary>
    Private WithEvents bumonNameFurigana As New GrapeCity.Win.ElTabelle.ImeHandler
    ''' <summary>
    ''' Stays False until Load has filled the sheet, so the cell event handlers ignore events raised
    ''' while data is being loaded.
    ''' </summary>
    Private isLoaded As Boolean = False
    ''' <summary>
    ''' Re-entrancy guard for shtBumonInfo_ValueChanged, which changes lock and merge state while it
    ''' runs.
    ''' </summary>
    Private isCellValueChangedRunning As Boolean = False
    ''' <summary>
    ''' Set when a level is typed into a row whose data row had no level; LeaveCell then sends the
    ''' cursor to the code column once and clears it.
    ''' </summary>
    Private isNewInputBumonLevel As Boolean
    ''' <summary>
    ''' Result flags of the check routines: a failing check sets its flag True and puts its message
    ''' ID in errorMsgID, and whichever caller reads the flag resets it to False.
    ''' </summary>
    Private isErrorBumonUse As Boolean
    Private isErrorBumonCode As Boolean
    Private errorMsgID As String
    ''' <summary>
    ''' While True, HasErrorOnRow reports no error; F8 and Escape set it, and every other key
    ''' pressed in the sheet clears it.
    ''' </summary>
    Protected isFuncKeyDown As Boolean = False
    ''' <summary>
    ''' False only while ChangeBumonRow copies lines, so LeaveCell, ValueChanged, EnterEdit and
    ''' LeaveEdit skip their work and swapped values are not written into the wrong data rows.
    ''' </summary>
    Private isRowChanged As Boolean = True
    ''' <summary>
    ''' Next BumonNaibuID handed to a new row in UpdateDataBase; starts at one past the largest
    ''' BumonNaibuID in the whole table, including rows not shown on the sheet.
    ''' </summary>
    Private nextBumonNaibuID As Integer

#End Region

#Region " UIBusinessLogic "
    Private Sub frmZaiBmInput_Load(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles MyBase.Load
        Try
            Dim bumonLogicGW As New Fw.UI.ServiceGateway.ZaiFwBumonLogicGW
            ResultData.BumonInfo = bumonLogicGW.GetKomonsakiBumonInfo(UserContext)

            ' BumonDataLoad keeps a separate copy of the data as loaded; UpdateDataBase takes a
            ' fresh copy after every save.
            ResultData.BumonDataLoad = CType(ResultData.BumonInfo.Copy, Fw.Data.CmmZaiKomonsakiBumonInfoData)

            SetEnableFanction(True)

            ' Hooks the sheet's IME handler so reading strings reach
            ' BumonNameFurigana_ResultString for the Furigana column.
            bumonNameFurigana = shtBumonInfo.Ime

            ' Built-in Enter and Tab movement is turned off because shtBumonInfo_KeyDown and
            ' ProcessDialogKey move the cursor themselves.
            shtBumonInfo.Controller.IsFocusMoveOnEnter = False
            shtBumonInfo.Controller.IsMoveOnTab = False
            shtBumonInfo.HighlightEditText = True

            shtBumonInfo.Rows.SetAllRowsHeight(DefaultRowHeight)
            shtBumonInfo.Controller.IsSubstituteTextEditor = True

            Me.shtBumonInfo.SetParam(0, 2, 8, 8)

            ' BumonView must be built before SetDataShtBumonView, which reads it and pads it with
            ' blank rows up to the sheet row count.
            SetBumonViewFromResultData()
            SetDataShtBumonView()

            ' In read-only mode the sheet cannot be edited and the F2/F3 move keys and the arrow
            ' buttons are disabled; SetEnableFanction also keeps F6 to F8 off in this mode.
            If IsPastNoEdit Then
                shtBumonInfo.EditType = GrapeCity.Win.ElTabelle.EditType.AlwaysReadOnly
                shtBumonInfo.ImeMode = Windows.Forms.ImeMode.Disable
                Me.uclBaseFunction.F2KeyText = ""
                Me.uclBaseFunction.F2Enabled = False
                Me.uclBaseFunction.F3KeyText = ""
                Me.uclBaseFunction.F3Enabled = False
                btnTop.Enabled = False
                btnBottom.Enabled = False
            End If
            ' Set last so that the value and cell events raised while filling the sheet above are
            ' ignored.
            isLoaded = True
        Catch ex As Exception
            '例外が発生したとき
            Framework.UI.UIUtil.ShowErrorMessage("部門登録・訂正を読込む時の処理でエラーが発生しました", ex)
        End Try
    End Sub

    Private Sub frmZaiBmInput_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) _
        Handles Me.Closing
        Try
            ' Every sheet row, blank ones included, goes through the four code checks; each check
            ' does nothing once the flag is set, so only the first failure of a row counts, and
            ' the flag is cleared before the next row.
            If Not e.Cancel Then
                Dim pathActivePosition As GrapeCity.Win.ElTabelle.Position = shtBumonInfo.ActivePosition
                Dim pathActiveRow As Integer = pathActivePosition.Row

                For index As Integer = 0 To shtBumonInfo.MaxRows - 1
                    IsDupulicateBumonCode(index)
                    IsEmptyUpdateBumonCode(index)
                    IsSpaceOnlyBumonCode(index)
                    IsEmptyBumonCode(index)

                    If isErrorBumonCode Then
                        isErrorBumonCode = False
                        ' Column 1 is the code column.
                        Me.shtBumonInfo.Controller.SetCellError(New GrapeCity.Win.ElTabelle.Position(1, index))
                        ' The close is cancelled only when the message returns OK; any other
                        ' answer lets the loop continue, and the form then saves and closes.
                        If DialogResult.OK.Equals(Framework.UI.UIUtil.ShowMessage(Me.UserContext, errorMsgID)) Then
                            e.Cancel = True
                            Exit For
                        End If
                    End If
                Next
            End If

            If e.Cancel Then
                shtBumonInfo.Focus()
            Else
                ' The save, CopyBumonTable after it and the master update notice in multi-user
                ' mode run only when no check cancelled the close.
                UpdateDataBase()

                Dim bumonFwLogicGW As New Fw2.UI.ServiceGateway.ZaiFw2BumonLogicGW
                bumonFwLogicGW.CopyBumonTable(UserContext)

                If Fw.UI.ZaiFwUIUtil.IsMultiUserEnable Then
                    Dim commonGW As New Fw.UI.ServiceGateway.ZaiFwCommonLogicGW
                    commonGW.SetMasterUpdate(UserContext, Fw.Data.ZaiFwConst.UpdateMaster.BM)
                End If
            End If
        Catch ex As Exception
            '例外が発生したとき
            Framework.UI.UIUtil.ShowErrorMessage("部門登録・訂正を閉じる時の処理でエラーが発生しました", ex)
            ' Any failure while checking or saving keeps the form open with its edits.
            e.Cancel = True
        End Try
    End Sub

#End Region

#Region " PresentationLogic "

    Private Sub uclBaseFunction_F2KeyDown() Handles uclBaseFunction.F2KeyDown
        Try
            If 0 <> shtBumonInfo.ActivePosition.Row Then   ''カーソルがシートのトップ行にある場合は何もしない
                ' The current row must pass HasErrorOnRow before ChangeBumonRow swaps it with the
                ' row above.
                If Not HasErrorOnRow() Then
                    ChangeBumonRow(True)
                End If
            End If
        Catch ex As Exception
            '例外が発生したとき
            Framework.UI.UIUtil.ShowErrorMessage("上移動処理でエラーが発生しました。", ex)
        End Try
    End Sub

    Private Sub uclBaseFunction_F3KeyDown() Handles uclBaseFunction.F3KeyDown
        Try
            If shtBumonInfo.ActivePosition.Row <> shtBumonInfo.MaxRows - 1 Then   ''カーソルがシートのボトム行にある場合は何もしない
                ' Same as F2, but the swap is with the row below.
                If Not HasErrorOnRow() Then
                    ChangeBumonRow(False)
                End If
            End If
        Catch ex As Exception
            '例外が発生したとき
            Framework.UI.UIUtil.ShowErrorMessage("下移動処理でエラーが発生しました。", ex)
        End Try
    End Sub

    Private Sub uclBaseFunction_F6KeyDown() Handles uclBaseFunction.F6KeyDown
        Try
            Dim acPos As GrapeCity.Win.ElTabelle.Position = shtBumonInfo.ActivePosition
            Dim acRow As Integer = acPos.Row
            ' A row with an error keeps the cursor where it is and nothing is added.
            If HasErrorOnRow() Then
                Exit Sub
            End If
            shtBumonInfo.Redraw = False
            Dim emptyRowIndex As Integer = -1
            ''空白行の行数を取得
            For i As Integer = 0 To shtBumonInfo.MaxRows - 1
                ' A row counts as empty when its level cell value is Nothing; the cursor goes to
                ' the first such row instead, so a new line is added only when every row has a
                ' level.
                If shtBumonInfo(0, i).Value Is Nothing Then
                    emptyRowIndex = i
                    Exit For
                End If
            Next
            If emptyRowIndex <> -1 Then
                ''空白行にカーソル移動
                shtBumonInfo.ActivePosition = New GrapeCity.Win.ElTabelle.Position(SheetColumn.Level, emptyRowIndex)
            Else
                ' Validate commits the pending cell edit before the sheet grows.
                Me.Validate()

                shtBumonInfo.Controller.AddLine()

                ' The new last row gets its Level-to-Furigana block unmerged, SetCellLockOnRow
                ' sets its locks from its level text, and a blank data row is added to BumonView
                ' at the same index.
                shtBumonInfo.UnMerge(New GrapeCity.Win.ElTabelle.Range(0, shtBumonInfo.MaxRows - 1, SheetColumn.Furigana, shtBumonInfo.MaxRows - 1, GrapeCity.Win.ElTabelle.RangeStyle.Style))

                Dim added As Integer = shtBumonInfo.MaxRows - 1
                SetCellLockOnRow(added)
                InsertBumonViewEmptyRow(added)

                ''追加された行にカーソル移動
                shtBumonInfo.ActivePosition = New GrapeCity.Win.ElTabelle.Position(SheetColumn.Level, added - 1)
                shtBumonInfo.ActivePosition = New GrapeCity.Win.ElTabelle.Position(SheetColumn.Level, added)
            End If
            shtBumonInfo.Redraw = True
        Catch ex As Exception
            '例外が発生したとき
            Framework.UI.UIUtil.ShowErrorMessage("明細行追加処理でエラーが発生しました", ex)
        End Try
    End Sub

    Private Sub uclBaseFunction_F7KeyDown() Handles uclBaseFunction.F7KeyDown
        Try
            Dim acPos As GrapeCity.Win.ElTabelle.Position = shtBumonInfo.ActivePosition
            Dim acRow As Integer = acPos.Row
            If HasErrorOnRow() Then
                Exit Sub
            End If
            shtBumonInfo.Redraw = False
            Me.Validate()

            ' A line is inserted at the active row, the row at acRow + 1 is copied onto acRow in
            ' every transfer mode, its Level-to-Furigana block is unmerged, its locks are set from
            ' its level text, and a blank data row is inserted into BumonView at acRow so the list
            ' stays aligned with the sheet.
            shtBumonInfo.Controller.InsertLine(acRow)

            shtBumonInfo.Copy(New GrapeCity.Win.ElTabelle.Range _
                         (0, acRow + 1, shtBumonInfo.MaxColumns - 1, acRow + 1), _
                        New GrapeCity.Win.ElTabelle.Position(0, acRow), _
                        GrapeCity.Win.ElTabelle.DataTransferMode.All)
            shtBumonInfo.UnMerge(New GrapeCity.Win.ElTabelle.Range(0, acRow, SheetColumn.Furigana, acRow, GrapeCity.Win.ElTabelle.RangeStyle.Style))

            Dim inserted As Integer = acRow
            SetCellLockOnRow(inserted)
            InsertBumonViewEmptyRow(inserted)

            ''挿入された行にカーソル移動
            shtBumonInfo.ActivePosition = New GrapeCity.Win.ElTabelle.Position(SheetColumn.Level, inserted + 1)
            shtBumonInfo.ActivePosition = New GrapeCity.Win.ElTabelle.Position(SheetColumn.Level, inserted)
            shtBumonInfo.Redraw = True
        Catch ex As Exception
            '例外が発生したとき
            Framework.UI.UIUtil.ShowErrorMessage("明細行挿入処理でエラーが発生しました", ex)
        End Try
    End Sub

    Private Sub uclBaseFunction_F8KeyDown() Handles uclBaseFunction.F8KeyDown
        Try
            ' Any HasErrorOnRow call made while the delete runs reports no error.
            isFuncKeyDown = True
            If DialogResult.Yes.Equals(Framework.UI.UIUtil.ShowMessage(Me.UserContext, "Zai_Con_Delete")) Then
                Dim pathActiveRow As Integer = shtBumonInfo.ActivePosition.Row

                ' With processKbn True the usage check runs for any saved row whose original level
                ' is "0", edited or not; a used bumon is not deleted, and the level cell text is
                ' put back from NBumonLevel when the cursor is on the level column.
                IsBumonUsed(pathActiveRow, True)
                If isErrorBumonUse Then
                    isErrorBumonUse = False
                    Framework.UI.UIUtil.ShowMessage(Me.UserContext, errorMsgID)
                    Dim targetRow As Fw.Data.CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow = CType(BumonView.Item(pathActiveRow), Fw.Data.CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow)
                    If SheetColumn.Level = shtBumonInfo.ActivePosition.Column Then
                        shtBumonInfo.ActiveCell.Text = Framework.Library.NullReplace.NStr(targetRow.NBumonLevel)
                    End If
                Else
                    ' The sheet line, the data row (via Delete) and the BumonView entry are all
                    ' removed at the same index, keeping sheet and list aligned.
                    shtBumonInfo.Redraw = False
                    ''行を削除
                    shtBumonInfo.Controller.DeleteLine(pathActiveRow)
                    ''元の表示データを削除
                    CType(BumonView(pathActiveRow), Fw.Data.CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow).Delete()
                    BumonView.RemoveAt(pathActiveRow)

                    ' Keeps at least MinRowCount rows by appending a locked blank row and its
                    ' blank data row; e.g. deleting one of 22 rows leaves 21, so one is added
                    ' back, while deleting one of 25 adds nothing.
                    If shtBumonInfo.MaxRows < MinRowCount Then
                        shtBumonInfo.Controller.AddLine()
                        Dim added As Integer = shtBumonInfo.MaxRows - 1
                        SetCellLockOnRow(added)
                        InsertBumonViewEmptyRow(added)
                    End If

                    Dim resetRow As GrapeCity.Win.ElTabelle.Position
                    ' If the deleted row was the last one the cursor goes to the new last row;
                    ' otherwise it stays at the same index, now on the row that followed.
                    If shtBumonInfo.MaxRows <= pathActiveRow Then
                        resetRow = New GrapeCity.Win.ElTabelle.Position(SheetColumn.Level, shtBumonInfo.MaxRows - 1)
                    Else
                        resetRow = New GrapeCity.Win.ElTabelle.Position(SheetColumn.Level, pathActiveRow)
                    End If
                    shtBumonInfo.ActivePosition = resetRow
                    shtBumonInfo.Redraw = True
                End If
            End If
            ' Cleared after either answer to the confirmation, so row checks run again afterwards.
            isFuncKeyDown = False
        Catch ex As Exception
            '例外が発生したとき
            Framework.UI.UIUtil.ShowErrorMessage("明細行削除処理でエラーが発生しました", ex)
        End Try
    End Sub

    Private Sub uclBaseFunction_F9KeyDown() Handles uclBaseFunction.F9KeyDown
        Try
            Dim pathActiveRow As Integer = shtBumonInfo.ActivePosition.Row
            ' The current row must pass the checks; then all edits are saved with UpdateDataBase
            ' before frmZaiBmOutput is shown modally and disposed at End Using.
            If HasErrorOnRow() Then
                Exit Sub
            End If
            UpdateDataBase()

            Using frmBumonOutput As New frmZaiBmOutput
                Framework.UI.FormController.Instance.ShowDialog(frmBumonOutput, Me)
            End Using
        Catch ex As Exception
            '例外が発生したとき
            Framework.UI.UIUtil.ShowErrorMessage("部門一覧表出力指示画面呼出処理でエラーが発生しました。", ex)
        End Try
    End Sub

    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        Try
            Dim pathActiveRow As Integer = shtBumonInfo.ActivePosition.Row
            ' Moving focus to the confirm button leaves the sheet, which goes through
            ' shtBumonInfo_Validating like any other focus change.
            Me.btnBaseAffirmation.Focus()
        Catch ex As Exception
            '例外が発生したとき
            Framework.UI.UIUtil.ShowErrorMessage("確認ボタンにフォーカス移動処理でエラーが発生しました", ex)
        End Try
    End Sub

    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            ' Close raises Closing, which checks every row and saves before the form goes away.
            Me.Close()
        Catch ex As Exception
            '例外が発生したとき
            Framework.UI.UIUtil.ShowErrorMessage("画面を閉じる処理でエラーが発生しました", ex)
        End Try
    End Sub

    Private Sub uclBaseFunction_SF6KeyDown() Handles uclBaseFunction.SF6KeyDown
        Try
            ' PageScroll(True) scrolls forward one page; SF7 passes False to scroll back.
            shtBumonInfo.Controller.PageScroll(True)
        Catch ex As Exception
            '例外が発生したとき
            Framework.UI.UIUtil.ShowErrorMessage("明細行前進処理処理でエラーが発生しました", ex)
        End Try
    End Sub

    Private Sub uclBaseFunction_SF7KeyDown() Handles uclBaseFunction.SF7KeyDown
        Try
            shtBumonInfo.Controller.PageScroll(False)
        Catch ex As Exception
            '例外が発生したとき
            Framework.UI.UIUtil.ShowErrorMessage("明細行後退処理でエラーが発生しました", ex)
        End Try
    End Sub

    Private Sub uclBaseFunction_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
        Try
            ''表示アプリケーションの全てのフォームを終了してシステムを終了する。
            Framework.UI.FormController.Instance.AllClose()
        Catch ex As Exception
            '例外が発生したとき
            Framework.UI.UIUtil.ShowErrorMessage("全画面を閉じる処理でエラーが発生しました", ex)
        End Try
    End Sub

    Private Sub btnTop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTop.Click
        Try
            ' Unlike F2, no HasErrorOnRow call is made before the swap; ChangeBumonRow itself
            ' ignores the top row.
            ChangeBumonRow(True)
        Catch ex As Exception
            '例外が発生したとき
            Framework.UI.UIUtil.ShowErrorMessage("↑ボタン実行時に例外が発生しました。", ex)
        End Try
    End Sub

    Private Sub btnBottom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBottom.Click
        Try
            ChangeBumonRow(False)
        Catch ex As Exception
            '例外が発生したとき
            Framework.UI.UIUtil.ShowErrorMessage("↓ボタン実行時に例外が発生しました。", ex)
        End Try
    End Sub

    Private Sub btnBaseAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBaseAffirmation.Click
        Try
            ' Same as F12: closing runs the checks and the save in the Closing handler.
            Me.Close()
        Catch ex As Exception
            '例外が発生したとき
            Framework.UI.UIUtil.ShowErrorMessage("確認ボタン押下時の処理で失敗しました", ex)
        End Try
    End Sub

    Private Sub shtBumonInfo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
        Handles shtBumonInfo.KeyDown
        Try
            ' firstPos is the level cell of row 0 and lastPos the last column of the last row;
            ' they mark where keyboard focus leaves the sheet for the confirm button.
            Dim firstPos As New GrapeCity.Win.ElTabelle.Position(SheetColumn.Level, 0)
            Dim lastPos As New GrapeCity.Win.ElTabelle.Position(shtBumonInfo.MaxColumns - 1, shtBumonInfo.MaxRows - 1)
            Dim pathActiveColumn As Integer = shtBumonInfo.ActivePosition.Column
            Dim pathActiveRow As Integer = shtBumonInfo.ActivePosition.Row


            ' Any key other than Escape ends the suppression of row checks set by F8 or Escape.
            isFuncKeyDown = False
            If (Windows.Forms.Keys.Shift Or Windows.Forms.Keys.Tab) = e.KeyData Then
                ' Shift+Tab is handled only on the first cell, where focus leaves the sheet for
                ' the confirm button.
                If firstPos.Equals(shtBumonInfo.ActivePosition) Then
                    btnBaseAffirmation.Focus()
                    e.Handled = True
                    Exit Sub
                End If
            ElseIf (Windows.Forms.Keys.Shift Or Windows.Forms.Keys.Return) = e.KeyData Then
                ' Shift+Enter walks backwards: Furigana to name, name to code, code to level, and
                ' level to the previous row's Furigana, or to its level when that row is blank and
                ' locked.
                If firstPos.Equals(shtBumonInfo.ActivePosition) Then
                    btnBaseAffirmation.Focus()
                Else
                    ' The name column depends on this row's level, so it is computed before the
                    ' Select Case; a level 2 row has its name in column 8.
                    Dim columnName As Integer = GetColumnIndexBumonName(pathActiveRow)
                    Select Case pathActiveColumn
                        Case SheetColumn.Level
                            ''部門階層欄
                            If shtBumonInfo(SheetColumn.Furigana, pathActiveRow - 1).Lock Then
                                shtBumonInfo.ActivePosition = New GrapeCity.Win.ElTabelle.Position(SheetColumn.Level, pathActiveRow - 1)
                            Else
                                shtBumonInfo.ActivePosition = New GrapeCity.Win.ElTabelle.Position(SheetColumn.Furigana, pathActiveRow - 1)
                            End If
                        Case SheetColumn.Code
                            ''部門コード欄
                            shtBumonInfo.ActivePosition = New GrapeCity.Win.ElTabelle.Position(SheetColumn.Level, pathActiveRow)
                        Case columnName
                            ''部門名
                            shtBumonInfo.ActivePosition = New GrapeCity.Win.ElTabelle.Position(SheetColumn.Code, pathActiveRow)
                        Case SheetColumn.Furigana
                            ''フリガナ
                            shtBumonInfo.ActivePosition = New GrapeCity.Win.ElTabelle.Position(columnName, pathActiveRow)
                    End Select
                End If
                e.Handled = True
                Exit Sub
            ElseIf Windows.Forms.Keys.Return = e.KeyData OrElse _
                Windows.Forms.Keys.Tab = e.KeyData Then

                ' Enter or Tab walks forward: level to code, code to the name column for this
                ' row's level, name to Furigana, Furigana to the next row's level; on the last
                ' cell focus goes to the confirm button.
                If lastPos.Equals(shtBumonInfo.ActivePosition) Then
                    btnBaseAffirmation.Focus()
                Else
                    Dim columnName As Integer = GetColumnIndexBumonName(pathActiveRow)
                    Select Case pathActiveColumn
                        Case SheetColumn.Level
                            ''部門レベル欄
                            Dim bumonLevel As Object = shtBumonInfo.ActiveCell.Value
                            ' A level outside 0 to 8 is treated as empty; an empty cell converts
                            ' to 0 but stays Nothing, so it also takes the empty-level path.
                            If CType(bumonLevel, Integer) < 0 OrElse 8 < CType(bumonLevel, Integer) Then
                                bumonLevel = Nothing
                            End If
                            ' With no level, the last row hands focus to the confirm button, a row
                            ' with a locked code cell moves straight to the next row's level, and
                            ' otherwise the cursor goes to the code column; with a valid level the
                            ' sheet's own Return action moves it, and LeaveCell may redirect that
                            ' move.
                            If bumonLevel Is Nothing Then ''レベル欄が空の場合にエンドキーで移動
                                If pathActiveRow = shtBumonInfo.MaxRows - 1 Then
                                    btnBaseAffirmation.Focus()
                                ElseIf shtBumonInfo(SheetColumn.Code, pathActiveRow).Lock Then
                                    shtBumonInfo.ActivePosition = New GrapeCity.Win.ElTabelle.Position(SheetColumn.Level, _
                                                                    pathActiveRow + 1)
                                Else
                                    shtBumonInfo.ActivePosition = New GrapeCity.Win.ElTabelle.Position(SheetColumn.Code, _
                                                                    pathActiveRow)
                                End If
                            Else ''部門レベル欄にデータが存在した場合
                                ''確定キーによるカーソル移動
                                shtBumonInfo.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.Return)
                            End If
                        ' Example: on a level 1 row, Tab from the code cell jumps to column 9.
                        Case SheetColumn.Code
                            ''部門コード欄
                            shtBumonInfo.ActivePosition = New GrapeCity.Win.ElTabelle.Position(columnName, pathActiveRow)
                        Case columnName
                            ''部門名
                            shtBumonInfo.ActivePosition = New GrapeCity.Win.ElTabelle.Position(SheetColumn.Furigana, pathActiveRow)
                        Case SheetColumn.Furigana
                            ''フリガナ
                            shtBumonInfo.ActivePosition = New GrapeCity.Win.ElTabelle.Position(SheetColumn.Level, pathActiveRow + 1)
                    End Select
                End If
                e.Handled = True
                Exit Sub
            ElseIf Windows.Forms.Keys.Escape = e.KeyData Then
                ''Esc押下時の処理
                isFuncKeyDown = True
            End If
        Catch ex As Exception
            '例外が発生したとき
            Framework.UI.UIUtil.ShowErrorMessage("部門情報シートでキーが押下された時の処理でエラーが発生しました", ex)
        End Try
    End Sub

    Protected Sub shtBumonInfo_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles shtBumonInfo.Enter
        Try
            ' F6 to F8 are enabled on entering the sheet and disabled again in shtBumonInfo_Leave,
            ' since they act on the sheet's active row.
            SetEnableFanction(True)

        Catch ex As Exception
            '例外が発生したとき
            Framework.UI.UIUtil.ShowErrorMessage("シートにフォーカスが当たった時の処理で失敗しました。", ex)
        End Try
    End Sub

    Private Sub shtBumonInfo_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) _
            Handles shtBumonInfo.Validating
        Try
            If isLoaded Then
                ' Keeps focus in the sheet while the current row fails its checks; events before
                ' Load finishes are ignored.
                If HasErrorOnRow() Then
                    e.Cancel = True
                End If
            End If

        Catch ex As Exception
            '例外が発生したとき
            Framework.UI.UIUtil.ShowErrorMessage("部門情報シートのセルからフォーカスが離れる時の検証処理でエラーが発生しました", ex)
        End Try
    End Sub

    Private Sub shtBumonInfo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles shtBumonInfo.Leave
        Try
            SetEnableFanction(False)
        Catch ex As Exception
            '例外が発生したとき
            Framework.UI.UIUtil.ShowErrorMessage("部門情報シートのセルからフォーカスが離れる時の検証処理でエラーが発生しました", ex)
        End Try
    End Sub

    Private Sub shtBumonInfo_LeaveCell(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.LeaveCellEventArgs) _
        Handles shtBumonInfo.LeaveCell
        Try
            If isLoaded Then
                If isRowChanged Then
                    Dim pathActivePosition As GrapeCity.Win.ElTabelle.Position = shtBumonInfo.ActivePosition
                    Dim pathActiveRow As Integer = pathActivePosition.Row
                    Dim pathActiveColumn As Integer = shtBumonInfo.ActivePosition.Column

                    Select Case pathActiveColumn
                        Case SheetColumn.Level
                            If Me.isNewInputBumonLevel Then
                                isNewInputBumonLevel = False
                                ' The new position is replaced with the code cell of the same row
                                ' only when the move succeeded, so after a first level entry the
                                ' cursor goes to the code column.
                                If GrapeCity.Win.ElTabelle.MoveStatus.Success = DirectCast(e.MoveStatus, GrapeCity.Win.ElTabelle.MoveStatus) Then
                                    e.NewPosition = New GrapeCity.Win.ElTabelle.Position(SheetColumn.Code, pathActiveRow)
                                End If
                            End If
                    End Select
                End If
            End If

        Catch ex As Exception
            '例外が発生したとき
            Framework.UI.UIUtil.ShowErrorMessage("部門情報シートでセルから離れた時の処理でエラーが発生しました", ex)
        End Try
    End Sub

    Private Sub shtBumonInfo_ValueChanged(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.ValueChangedEventArgs) _
        Handles shtBumonInfo.ValueChanged
        Try
            If isLoaded Then
                If Not isCellValueChangedRunning Then
                    If isRowChanged Then
                        isCellValueChangedRunning = True

                        Dim pathActiveRow As Integer = shtBumonInfo.ActivePosition.Row
                        ' Writes the edited cell back into the BumonView row at the active row
                        ' index through GetDBValue; the name column is matched last and is
                        ' computed from the row's current level.
                        Dim targetRow As Fw.Data.CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow = CType(BumonView.Item(pathActiveRow), Fw.Data.CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow)
                        Select Case shtBumonInfo.ActivePosition.Column
                            Case SheetColumn.Level
                                ' A data row with no level means this row was blank; now that its
                                ' level text is filled its cells are unlocked, and LeaveCell is
                                ' told to move to the code column.
                                If targetRow.NBumonLevel Is System.DBNull.Value Then
                                    isNewInputBumonLevel = True
                                    SetCellLockOnRow(pathActiveRow)
                                End If

                                ' Merging is redone on every level change because the name column
                                ' moves with the level, e.g. changing level 1 to 2 moves the name
                                ' from column 9 to 8.
                                SetCellMerge()

                                targetRow.NBumonLevel = shtBumonInfo.Controller.GetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.Level, pathActiveRow))
                            Case SheetColumn.Code
                                targetRow.NBumonCode = shtBumonInfo.Controller.GetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.Code, pathActiveRow))
                            Case SheetColumn.Furigana
                                targetRow.NFurigana = shtBumonInfo.Controller.GetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.Furigana, pathActiveRow))
                            Case GetColumnIndexBumonName(pathActiveRow)
                                targetRow.NBumonName = shtBumonInfo.Controller.GetDBValue(New GrapeCity.Win.ElTabelle.Position(GetColumnIndexBumonName(pathActiveRow), pathActiveRow))
                        End Select

                        ' The reading collected for this edit is dropped once the value is stored.
                        tmpFurigana = String.Empty
                        isCellValueChangedRunning = False
                    End If
                End If
            End If
        Catch ex As Exception
            '例外が発生したとき
            Framework.UI.UIUtil.ShowErrorMessage("部門情報シートで値が変更された時の処理でエラーが発生しました", ex)
        End Try
    End Sub

    Private Sub shtBumonInfo_EnterEdit(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.EnterEditEventArgs) _
        Handles shtBumonInfo.EnterEdit
        Try
            If isLoaded Then
                If isRowChanged Then
                    ' Each edit starts with no reading collected.
                    tmpFurigana = String.Empty
                End If
            End If
        Catch ex As Exception
            '例外が発生したとき
            Framework.UI.UIUtil.ShowErrorMessage("部門情報シートでセルの編集状態が開始した時の処理でエラーが発生しました", ex)
        End Try
    End Sub

    Private Sub shtBumonInfo_LeaveEdit(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.LeaveEditEventArgs) _
        Handles shtBumonInfo.LeaveEdit
        Try
            If isLoaded Then
                If isRowChanged Then
                    Dim pathActiveRow As Integer = shtBumonInfo.ActivePosition.Row
                    Dim targetRow As Fw.Data.CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow = CType(BumonView.Item(pathActiveRow), Fw.Data.CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow)
                    Dim bumonNameColumn As Integer = GetColumnIndexBumonName(pathActiveRow)

                    Select Case shtBumonInfo.ActivePosition.Column
                        ' On the level and code columns a failing row check cancels the end of
                        ' editing, so the editor stays open on the bad value.
                        Case SheetColumn.Level, SheetColumn.Code
                            If HasErrorOnRow() Then
                                e.Cancel = True
                            End If
                        Case bumonNameColumn
                            If HasErrorOnRow() Then
                                e.Cancel = True
                            Else
                                ' When the name is not empty and no Furigana was typed, the IME
                                ' readings collected during the edit become the Furigana and are
                                ' stored in the data row; an existing Furigana is never
                                ' overwritten.
                                If Not String.Empty.Equals(shtBumonInfo.ActiveCell.Text) Then
                                    Dim cell As GrapeCity.Win.ElTabelle.Cell = shtBumonInfo(SheetColumn.Furigana, pathActiveRow)
                                    If String.Empty.Equals(cell.Text) Then
                                        cell.Text = tmpFurigana
                                        targetRow.NFurigana = shtBumonInfo.Controller.GetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.Furigana, pathActiveRow))
                                    End If
                                End If
                            End If
                    End Select
                End If
            End If
        Catch ex As Exception
            '例外が発生したとき
            Framework.UI.UIUtil.ShowErrorMessage("部門情報シートでセルの編集状態が終了した時の処理でエラーが発生しました", ex)
        End Try
    End Sub

    Private Sub BumonNameFurigana_ResultString(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.ResultStringEventArgs) _
        Handles bumonNameFurigana.ResultString

        Try
            ' Each conversion result is appended, so a name entered in several IME conversions
            ' yields the concatenated reading.
            tmpFurigana &= e.ReadString

        Catch ex As Exception
            '例外が発生したとき
            Framework.UI.UIUtil.ShowErrorMessage("フリガナ取得時の処理で失敗しました", ex)
        End Try
    End Sub

#End Region

#Region " BaseLogic "

#Region " 部門情報明細の制御 "

    ''' <summary>
    ''' シートの入力値を部門情報明細ビュークラスへ登録
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetBumonViewFromResultData()
        ' Only rows with KyotsuhiBumon = 0 are shown, in SortNumber order; other rows stay in the
        ' table untouched but still count in duplicate-code checks and in the MAX used for
        ' nextBumonNaibuID.
        Me.BumonView = New ArrayList
        Me.BumonView.AddRange(CType(ResultData.BumonInfo.M_CmmZaiKomonsakiBumonInfo.Select("KyotsuhiBumon = 0", "SortNumber ASC"), Fw.Data.CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow()))
        Me.nextBumonNaibuID = Framework.Library.NullReplace.NInt(ResultData.BumonInfo.M_CmmZaiKomonsakiBumonInfo.Compute("MAX(BumonNaibuID)", "")) + 1
    End Sub

    ''' <summary>
    ''' 入力データ行挿入（空行）
    ''' </summary>
    ''' <param name="rowIndex"></param>
    ''' <remarks></remarks>
    Private Sub InsertBumonViewEmptyRow(ByVal rowIndex As Integer)
        ' The new row is not yet in the table (Detached); the checks treat Detached as new, and
        ' UpdateDataBase adds it only once level and code are filled.
        Dim inserted As Fw.Data.CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow = _
            ResultData.BumonInfo.M_CmmZaiKomonsakiBumonInfo.NewM_CmmZaiKomonsakiBumonInfoRow()
        ' An index at or past the end appends, so padding rows can be added in ascending order.
        If BumonView.Count <= rowIndex Then
            BumonView.Add(inserted)
        Else
            BumonView.Insert(rowIndex, inserted)
        End If
    End Sub

    ''' <summary>
    ''' 取得データをシートの行の表示用データにする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetDataShtBumonView()
        shtBumonInfo.Redraw = False

        Dim count As Integer = BumonView.Count
        ' Row count is the larger of MinRowCount and the data count: 5 bumon rows give 22 sheet
        ' rows, 30 give 30.
        Dim rowCount As Integer = MinRowCount
        If rowCount < count Then
            rowCount = count
        End If
        shtBumonInfo.MaxRows = rowCount

        ' Row 0's Level-to-Furigana block is copied onto every row to give all rows the same
        ' layout before InitSheet.
        Dim tmpRange As New GrapeCity.Win.ElTabelle.Range(0, 0, SheetColumn.Furigana, 0, GrapeCity.Win.ElTabelle.RangeStyle.Style)
        For rowCounter As Integer = 0 To shtBumonInfo.MaxRows - 1
            shtBumonInfo.Copy(tmpRange, New GrapeCity.Win.ElTabelle.Position(SheetColumn.Level, rowCounter), GrapeCity.Win.ElTabelle.DataTransferMode.All)
        Next
        shtBumonInfo.Controller.InitSheet()

        Dim bumonData As Fw.Data.CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow

        '部門情報配列をデータシートに
        For rowCounter As Integer = 0 To count - 1
            bumonData = CType(BumonView(rowCounter), Fw.Data.CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow)

            ' Each data row's values go to their columns, the name into the column for its level,
            ' and the row is made active before SetCellMerge is called.
            shtBumonInfo(SheetColumn.Level, rowCounter).Value = bumonData.NBumonLevel
            shtBumonInfo(SheetColumn.Code, rowCounter).Value = bumonData.NBumonCode
            shtBumonInfo(GetColumnIndexBumonName(rowCounter), rowCounter).Value = bumonData.NBumonName
            shtBumonInfo(SheetColumn.Furigana, rowCounter).Value = bumonData.NFurigana

            Dim columnName As Integer = GetColumnIndexBumonName(rowCounter)
            shtBumonInfo.ActivePosition = New GrapeCity.Win.ElTabelle.Position(SheetColumn.Level, rowCounter)
            SetCellMerge()
            shtBumonInfo.Protect = True
        Next

        ' Rows beyond the data are locked as blank and get blank data rows, so BumonView ends with
        ' exactly MaxRows entries; e.g. 5 loaded rows get 17 blank ones.
        If count < shtBumonInfo.MaxRows Then
            For i As Integer = count To shtBumonInfo.MaxRows - 1
                SetCellLockOnRow(i)
                InsertBumonViewEmptyRow(i)
            Next
        End If
        shtBumonInfo.ActivePosition = New GrapeCity.Win.ElTabelle.Position(SheetColumn.Level, 0) ''先頭行にカーソル移動
        shtBumonInfo.Redraw = True
    End Sub

#End Region

#Region " シート共通処理 "

    ''' <summary>
    ''' シート上のセルの結合処理を行う
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetCellMerge()
        shtBumonInfo.SetCellMerge()
    End Sub

    ''' <summary>
    ''' シートの行全体のロックを設定する
    ''' </summary>
    ''' <param name="rowIndex"></param>
    ''' <remarks></remarks>
    Private Sub SetCellLockOnRow(ByVal rowIndex As Integer)
        ' Protect is off while locks change and back on afterwards. A row with empty level text
        ' has only its level cell editable; otherwise all 19 cells from Level to Furigana are
        ' unlocked. KeyDown and ProcessDialogKey read these locks to tell blank rows apart.
        shtBumonInfo.Protect = False
        If String.Empty.Equals(shtBumonInfo(SheetColumn.Level, rowIndex).Text) Then ''レベル欄が空だった場合対象の行はロック
            For i As Integer = 0 To SheetColumn.Furigana
                If i = SheetColumn.Level Then
                    shtBumonInfo(i, rowIndex).Lock = False
                Else
                    shtBumonInfo(i, rowIndex).Lock = True
                End If
            Next
        Else
            For i As Integer = 0 To SheetColumn.Furigana
                shtBumonInfo(i, rowIndex).Lock = False
            Next
        End If
        shtBumonInfo.Protect = True
    End Sub

    ''' <summary>
    ''' 部門名が入力される予定の列インデックスを取得
    ''' </summary>
    ''' <param name="rowIndex"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetColumnIndexBumonName(ByVal rowIndex As Integer) As Integer
        ' The level value is converted with NInt and subtracted from 10: level 0 gives column 10,
        ' level 4 gives column 6.
        Return SheetColumn.Name - Framework.Library.NullReplace.NInt(shtBumonInfo(SheetColumn.Level, rowIndex).Value)
    End Function

    ''' <summary>
    ''' 指定した列より、左もしくは右のロックされいていないセルが存在するかを判定
    ''' </summary>
    ''' <param name="startColumn">判定開始列（指定した列インデックスからチェック）</param>
    ''' <param name="searchRight">右方向を判定するか否か</param>
    ''' <returns>存在する場合は、True</returns>
    ''' <remarks></remarks>
    Private Function IsExistNextUnLockCell(ByVal startColumn As Integer, ByVal searchRight As Boolean) _
        As Boolean

        ' Scans the active row from the column next to startColumn towards the right end or
        ' towards column 0 and stops at the first cell whose Lock is False; startColumn itself is
        ' not tested, and at the sheet edge the result is False.
        Dim isExsit As Boolean = False
        If searchRight Then
            If (shtBumonInfo.MaxColumns - 1) > startColumn Then
                For i As Integer = startColumn + 1 To shtBumonInfo.MaxColumns - 1
                    If Not shtBumonInfo(i, shtBumonInfo.ActivePosition.Row).Lock Then
                        isExsit = True
                        Exit For
                    End If
                Next
            End If
        Else
            If 0 < startColumn Then
                For i As Integer = startColumn - 1 To 0 Step -1
                    If Not shtBumonInfo(i, shtBumonInfo.ActivePosition.Row).Lock Then
                        isExsit = True
                        Exit For
                    End If
                Next
            End If
        End If

        Return isExsit
    End Function

    ''' <summary>
    ''' 1行におけるエラーを検査する
    ''' </summary>
    ''' <returns>エラーがある場合はTrueを返す</returns>
    ''' <remarks></remarks>
    Private Function HasErrorOnRow() As Boolean
        ' While F8 or Escape has set isFuncKeyDown, no check runs at all.
        If isFuncKeyDown Then
            Return False
        End If

        Dim hasErrorSheetRow As Boolean = False
        Dim pathActiveRow As Integer = shtBumonInfo.ActivePosition.Row
        ''使用履歴チェック
        IsBumonUsed(pathActiveRow, False)
        ' A usage failure is shown on the level cell, the level text is restored from the data
        ' row, and the code checks are skipped for this call.
        If isErrorBumonUse Then
            isErrorBumonUse = False
            Me.shtBumonInfo.Controller.SetCellError(New GrapeCity.Win.ElTabelle.Position(SheetColumn.Level, pathActiveRow))
            Framework.UI.UIUtil.ShowMessage(Me.UserContext, errorMsgID)
            Me.shtBumonInfo.Controller.ClearCellError(New GrapeCity.Win.ElTabelle.Position(SheetColumn.Level, pathActiveRow))

            Dim targetRow As Fw.Data.CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow = CType(BumonView.Item(pathActiveRow), Fw.Data.CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow)
            shtBumonInfo.ActiveCell.Text = Framework.Library.NullReplace.NStr(targetRow.NBumonLevel)

            hasErrorSheetRow = True
        Else
            ''部門コードチェック
            IsDupulicateBumonCode(pathActiveRow)
            ' The four checks run in a fixed order and each returns at once when an earlier one
            ' failed, so a duplicate-code message wins over the empty-code messages.
            IsEmptyUpdateBumonCode(pathActiveRow)
            IsSpaceOnlyBumonCode(pathActiveRow)
            IsEmptyBumonCode(pathActiveRow)

            If isErrorBumonCode Then
                isErrorBumonCode = False

                Dim columnName As Integer = GetColumnIndexBumonName(pathActiveRow)
                Dim targetPos As GrapeCity.Win.ElTabelle.Position
                ' The error is shown on the name cell when the cursor is there, otherwise on the
                ' code cell, and is cleared again after the message closes.
                If columnName = shtBumonInfo.ActivePosition.Column Then
                    targetPos = New GrapeCity.Win.ElTabelle.Position(columnName, pathActiveRow)
                Else
                    targetPos = New GrapeCity.Win.ElTabelle.Position(SheetColumn.Code, pathActiveRow)
                End If
                Me.shtBumonInfo.Controller.SetCellError(targetPos)
                Framework.UI.UIUtil.ShowMessage(Me.UserContext, errorMsgID)
                Me.shtBumonInfo.Controller.ClearCellError(targetPos)

                hasErrorSheetRow = True
            End If
        End If

        Return hasErrorSheetRow
    End Function

#Region " シート項目チェック "

    ''' <summary>
    ''' 対象行が使用されているかどうか
    ''' </summary>
    ''' <param name="rowIndex">対象行インデックス 新規行では使用していないと判断し、エラーは発生しない</param>
    ''' <remarks></remarks>
    Private Sub IsBumonUsed(ByVal rowIndex As Integer, ByVal processKbn As Boolean)
        ' Reset first, since callers act on the flag right after the call.
        isErrorBumonUse = False
        Dim targetRow As Fw.Data.CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow = CType(BumonView.Item(rowIndex), Fw.Data.CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow)

        Dim isBeingUsed As Boolean = False
        ' Detached rows were never saved, so they are never checked.
        If Not System.Data.DataRowState.Detached.Equals(targetRow.RowState) Then ''新規行でない場合に検証
            Dim shtRowLevel As String
            If 0 = shtBumonInfo.ActivePosition.Column Then
                If rowIndex = shtBumonInfo.ActivePosition.Row Then
                    shtRowLevel = shtBumonInfo.ActiveCell.Text
                Else
                    shtRowLevel = shtBumonInfo(SheetColumn.Level, rowIndex).Text
                End If
            Else
                shtRowLevel = shtBumonInfo(SheetColumn.Level, rowIndex).Text
            End If
            ' BumonLevel is read in its Original version, the value as last loaded or accepted.
            Dim bumonLevel As String = Framework.Library.NullReplace.NStr(targetRow("BumonLevel", DataRowVersion.Original))

            ' processKbn True is the delete path and checks any row saved at level "0"; the edit
            ' path checks only when such a row's level text has changed, e.g. from "0" to "1".
            If processKbn Then
                If NeedDelCheckLevel.Equals(bumonLevel) Then
                    isBeingUsed = True
                End If
            Else
                If NeedDelCheckLevel.Equals(bumonLevel) AndAlso Not shtRowLevel.Equals(bumonLevel) Then
                    isBeingUsed = True
                End If
            End If

            If isBeingUsed Then
                Dim fwLogic As Fw2.UI.ServiceGateway.ZaiFw2DeleteCheckLogicGW
                Try
                    fwLogic = New Fw2.UI.ServiceGateway.ZaiFw2DeleteCheckLogicGW
                    Dim msgID As String = fwLogic.CheckBumonShiyoUmu(Me.UserContext, targetRow.BumonNaibuID, processKbn)
                    ' A non-empty message ID from CheckBumonShiyoUmu means the bumon is in use; it
                    ' becomes errorMsgID.
                    If Not String.Empty.Equals(msgID) Then
                        isErrorBumonUse = True
                        errorMsgID = msgID
                    End If
                Finally
                    fwLogic = Nothing
                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' コードがスペースのみかどうか
    ''' </summary>
    ''' <param name="rowIndex">対象行インデックス</param>
    ''' <remarks></remarks>
    Private Sub IsSpaceOnlyBumonCode(ByVal rowIndex As Integer)
        If isErrorBumonCode Then
            Exit Sub
        End If
        isErrorBumonCode = False

        Dim bumonCode As String
        If 1 = shtBumonInfo.ActivePosition.Column Then
            If rowIndex = shtBumonInfo.ActivePosition.Row Then
                bumonCode = shtBumonInfo.ActiveCell.Text
            Else
                bumonCode = shtBumonInfo(SheetColumn.Code, rowIndex).Text
            End If
        Else
            bumonCode = shtBumonInfo(SheetColumn.Code, rowIndex).Text
        End If

        ' Only a code made entirely of spaces fails: "  " fails, while "" passes here and is left
        ' to the other checks.
        If Not String.Empty.Equals(bumonCode) AndAlso String.Empty.Equals(bumonCode.Trim) Then
            ''スペースのみ
            isErrorBumonCode = True
            errorMsgID = "Zai_Err_BumonCode"
        End If
    End Sub

    ''' <summary>
    ''' 既存行がから文字になっていないかどうか
    ''' </summary>
    ''' <param name="rowIndex">対象行インデックス</param>
    ''' <remarks></remarks>
    Private Sub IsEmptyUpdateBumonCode(ByVal rowIndex As Integer)
        If isErrorBumonCode Then
            Exit Sub
        End If
        isErrorBumonCode = False

        Dim targetRow As Fw.Data.CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow = CType(BumonView.Item(rowIndex), Fw.Data.CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow)
        Dim rowState As System.Data.DataRowState = targetRow.RowState
        ' A row already in the table must keep a code; clearing it to blanks fails, while a blank
        ' new Detached row passes.
        If Not System.Data.DataRowState.Detached.Equals(rowState) Then ''既存行だった場合
            Dim bumonCode As String
            If 1 = shtBumonInfo.ActivePosition.Column Then
                If rowIndex = shtBumonInfo.ActivePosition.Row Then
                    bumonCode = shtBumonInfo.ActiveCell.Text.Trim
                Else
                    bumonCode = shtBumonInfo(SheetColumn.Code, rowIndex).Text.Trim
                End If
            Else
                bumonCode = shtBumonInfo(SheetColumn.Code, rowIndex).Text.Trim
            End If
            If String.Empty.Equals(bumonCode) Then
                isErrorBumonCode = True
                errorMsgID = "Zai_Err_BumonCode"
            End If
        End If
    End Sub

    ''' <summary>
    ''' 入力した部門コードがシート内と既存データにおいて重複していないか
    ''' </summary>
    ''' <param name="rowIndex">対象行インデックス</param>
    ''' <remarks></remarks>
    Private Sub IsDupulicateBumonCode(ByVal rowIndex As Integer)
        If isErrorBumonCode Then
            Exit Sub
        End If
        isErrorBumonCode = False

        Dim bumonCode As String
        Dim isOverlapCode As Boolean = False
        ' Codes are padded to three characters before comparing, so "A" and "A  " count as the
        ' same code; other rows' sheet codes are padded the same way.
        If 1 = shtBumonInfo.ActivePosition.Column Then
            If rowIndex = shtBumonInfo.ActivePosition.Row Then
                bumonCode = shtBumonInfo.ActiveCell.Text.PadRight(3)
            Else
                bumonCode = shtBumonInfo(SheetColumn.Code, rowIndex).Text.PadRight(3)
            End If
        Else
            bumonCode = shtBumonInfo(SheetColumn.Code, rowIndex).Text.PadRight(3)
        End If
        ' An empty or blank code is not checked for duplicates.
        If Not String.Empty.Equals(bumonCode.Trim) Then  'コードが空でない場合
            ''シート行内での重複チェック
            For index As Integer = 0 To shtBumonInfo.Rows.Count - 1
                ' The sheet is scanned first, every row but this one; blank rows pad to three
                ' spaces and never match a non-blank code.
                If rowIndex <> index AndAlso _
                bumonCode.Equals(shtBumonInfo(SheetColumn.Code, index).Text.PadRight(3)) Then
                    isOverlapCode = True
                    Exit For
                End If
            Next

            If Not isOverlapCode Then
                ''DB内容との重複チェック
                Dim targetRow As Fw.Data.CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow = CType(BumonView.Item(rowIndex), Fw.Data.CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow)
                ' A saved row that is neither Detached nor Modified and whose padded code equals
                ' its stored BumonCode skips the table scan.
                If Not System.Data.DataRowState.Detached.Equals(targetRow.RowState) AndAlso _
                    Not System.Data.DataRowState.Modified.Equals(targetRow.RowState) AndAlso _
                    bumonCode.Equals(targetRow.BumonCode) Then
                    'コード変更なしの既存行の場合は重複チェックを除外
                Else
                    ' Otherwise every non-Deleted row of the table is compared, including rows not
                    ' shown on the sheet, except the row itself identified by JimushoID, NaibuID
                    ' and BumonNaibuID.
                    For Each row As Fw.Data.CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow In ResultData.BumonInfo.M_CmmZaiKomonsakiBumonInfo
                        If Not System.Data.DataRowState.Deleted.Equals(row.RowState) Then
                            If row.JimushoID.Equals(targetRow.JimushoID) AndAlso _
                                row.NaibuID.Equals(targetRow.NaibuID) AndAlso _
                                row.BumonNaibuID.Equals(targetRow.BumonNaibuID) Then
                                ''自身の場合、事務所、内部のチェックをしない
                            Else
                                Dim code As String = row.BumonCode
                                If bumonCode.Equals(code) Then
                                    isOverlapCode = True
                                    Exit For
                                End If
                            End If
                        End If
                    Next
                End If
            End If
        End If
        If isOverlapCode Then
            ''重複の場合
            isErrorBumonCode = True
            errorMsgID = "Zai_Err_DuplicationBumonCode"
        End If
    End Sub

    ''' <summary>
    ''' 部門コードが空でもその下の部門名が入力されていないことをチェック
    ''' </summary>
    ''' <param name="rowIndex">対象行インデックス</param>
    ''' <remarks></remarks>
    Private Sub IsEmptyBumonCode(ByVal rowIndex As Integer)
        If isErrorBumonCode Then
            Exit Sub
        End If
        isErrorBumonCode = False

        Dim bumonCode As String
        If 1 = shtBumonInfo.ActivePosition.Column Then
            If rowIndex = shtBumonInfo.ActivePosition.Row Then
                bumonCode = shtBumonInfo.ActiveCell.Text.Trim
            Else
                bumonCode = shtBumonInfo(SheetColumn.Code, rowIndex).Text.Trim
            End If
        Else
            bumonCode = shtBumonInfo(SheetColumn.Code, rowIndex).Text.Trim
        End If

        Dim bumonName As String
        Dim nameRowIndex As Integer = GetColumnIndexBumonName(rowIndex)
        If nameRowIndex = shtBumonInfo.ActivePosition.Column Then

            If rowIndex = shtBumonInfo.ActivePosition.Row Then
                bumonName = shtBumonInfo.ActiveCell.Text.Trim
            Else
                bumonName = shtBumonInfo(nameRowIndex, rowIndex).Text.Trim
            End If
        Else
            bumonName = shtBumonInfo(nameRowIndex, rowIndex).Text.Trim
        End If

        ' A name without a code fails; an empty code with an empty name passes, which is what lets
        ' blank rows through. The name is read from the column for this row's level.
        If String.Empty.Equals(bumonCode) AndAlso _
                                  Not String.Empty.Equals(bumonName) Then ''部門コードが空でかつ部門名が入力済みの場合

            isErrorBumonCode = True
            errorMsgID = "Zai_Err_BumonCode"
        End If

    End Sub

#End Region

#End Region

#Region " シート情報更新処理 "

    ''' <summary>
    ''' データベース更新
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub UpdateDataBase()
        ' SortNumber counts from 1 over rows that have both level and code, in BumonView order;
        ' e.g. rows A, blank, B get 1 and 2. Rows skipped here keep their SortNumber.
        Dim updateCount As Integer = 1
        Dim row As Fw.Data.CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow
        For index As Integer = 0 To BumonView.Count - 1
            row = CType(BumonView(index), Fw.Data.CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow)
            If Not row.IsBumonLevelNull AndAlso Not String.Empty.Equals(row.BumonLevel.Trim) AndAlso _
            Not row.IsBumonCodeNull AndAlso Not String.Empty.Equals(row.BumonCode.Trim) Then
                ' A new Detached row gets its key from UserContext and nextBumonNaibuID and "0" in
                ' the three flag columns, and is added to the table only now.
                If System.Data.DataRowState.Detached.Equals(row.RowState) Then
                    row.JimushoID = Me.UserContext.JimushoID
                    row.NaibuID = Me.UserContext.Komonsaki.NaibuID
                    row.BumonNaibuID = Me.nextBumonNaibuID
                    row.KyotsuhiBumon = "0"
                    row.HaifuGakuKbn = "0"
                    row.JigyoKbn = "0"
                    ResultData.BumonInfo.M_CmmZaiKomonsakiBumonInfo.AddM_CmmZaiKomonsakiBumonInfoRow(row)
                    Me.nextBumonNaibuID += 1
                End If
                row.SortNumber = updateCount
                updateCount += 1
            End If
        Next

        ' GetChanges returns Nothing when nothing changed. AcceptChanges on the changed copy drops
        ' its deleted rows and marks the rest unchanged before it is sent to SetParentBumon.
        Dim changedData As Fw.Data.CmmZaiKomonsakiBumonInfoData = _
            CType(ResultData.BumonInfo.GetChanges, Fw.Data.CmmZaiKomonsakiBumonInfoData)
        If Not changedData Is Nothing Then
            changedData.AcceptChanges()
            Dim fwLogic As Fw2.UI.ServiceGateway.ZaiFw2BumonLogicGW
            Try
                fwLogic = New Fw2.UI.ServiceGateway.ZaiFw2BumonLogicGW
                changedData = fwLogic.SetParentBumon(Me.UserContext, changedData)
            Finally
                fwLogic = Nothing
            End Try
            Dim targetRow As Fw.Data.CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow
            ' Each returned NParentBumonNaibuID is copied back into the main table row found by
            ' its three-part key, so the saved data carries the parent links.
            For Each updRow As Fw.Data.CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow In changedData.M_CmmZaiKomonsakiBumonInfo
                targetRow = ResultData.BumonInfo.M_CmmZaiKomonsakiBumonInfo.FindByJimushoIDNaibuIDBumonNaibuID(updRow.JimushoID, updRow.NaibuID, updRow.BumonNaibuID)
                targetRow.NParentBumonNaibuID = updRow.NParentBumonNaibuID
            Next
        End If
        Dim updLogic As Bm.UI.ServiceGateway.ZaiBmInputBusinessLogicGW
        Try
            updLogic = New Bm.UI.ServiceGateway.ZaiBmInputBusinessLogicGW
            ' The whole ResultData is handed to SetData, not just the changed copy.
            updLogic.SetData(Me.UserContext, ResultData)
        Finally
            updLogic = Nothing
        End Try

        ' Accepting changes makes the saved state the new Original, so the next save and the
        ' RowState tests in the checks start from it; BumonDataLoad is refreshed to match.
        ResultData.BumonInfo.AcceptChanges()
        ResultData.BumonDataLoad = CType(ResultData.BumonInfo.Copy, Fw.Data.CmmZaiKomonsakiBumonInfoData)
    End Sub
#End Region

#Region " その他処理 "

    ''' <summary>
    ''' ファンクションキーの有効・無効の切替
    ''' </summary>
    ''' <param name="isEnabled">有効にするか否か</param>
    ''' <remarks></remarks>
    Private Sub SetEnableFanction(ByVal isEnabled As Boolean)
        ' Read-only mode overrides the caller, keeping F6 to F8 disabled and unlabelled.
        If IsPastNoEdit Then
            isEnabled = False
        End If
        uclBaseFunction.F6Enabled = isEnabled
        uclBaseFunction.F7Enabled = isEnabled
        uclBaseFunction.F8Enabled = isEnabled
        If isEnabled Then
            uclBaseFunction.F6KeyText = "行追加"
            uclBaseFunction.F7KeyText = "行挿入"
            uclBaseFunction.F8KeyText = "行削除"
        Else
            uclBaseFunction.F6KeyText = String.Empty
            uclBaseFunction.F7KeyText = String.Empty
            uclBaseFunction.F8KeyText = String.Empty
        End If
    End Sub

    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        Try
            ' Focus order among the buttons is decided by control name: Shift+Tab or Shift+Enter
            ' on the confirm or top button goes back into the sheet's last row, at Furigana or at
            ' level when that row is locked; Tab on confirm goes to the sheet's first cell and Tab
            ' on btnTop to btnBottom. Returning True marks the key as handled.
            If Me.ActiveControl.Name.Equals(btnBaseAffirmation.Name) OrElse _
                Me.ActiveControl.Name.Equals(btnTop.Name) Then
                If (Windows.Forms.Keys.Shift Or Windows.Forms.Keys.Tab) = keyData OrElse _
                (Windows.Forms.Keys.Shift Or Windows.Forms.Keys.Return) = keyData Then
                    Dim lastIndex As Integer = shtBumonInfo.MaxRows - 1
                    If shtBumonInfo(SheetColumn.Furigana, lastIndex).Lock Then
                        shtBumonInfo.ActivePosition = New GrapeCity.Win.ElTabelle.Position(SheetColumn.Level, lastIndex)
                    Else
                        shtBumonInfo.ActivePosition = New GrapeCity.Win.ElTabelle.Position(SheetColumn.Furigana, lastIndex)
                    End If
                    shtBumonInfo.Focus()
                    Return True
                ElseIf Windows.Forms.Keys.Tab = keyData Then
                    If Me.ActiveControl.Name.Equals(btnBaseAffirmation.Name) Then
                        shtBumonInfo.ActivePosition = New GrapeCity.Win.ElTabelle.Position(SheetColumn.Level, 0)
                        shtBumonInfo.Focus()
                    Else
                        btnBottom.Focus()
                    End If
                    Return True
                Else
                    Return MyBase.ProcessDialogKey(keyData)
                End If
            ElseIf Me.ActiveControl.Name.Equals(btnBottom.Name) Then
                ' On btnBottom, Tab moves to the confirm button and Shift+Tab or Shift+Enter to
                ' btnTop; other keys get the default handling.
                If Windows.Forms.Keys.Tab = keyData Then
                    btnBaseAffirmation.Focus()
                ElseIf (Windows.Forms.Keys.Shift Or Windows.Forms.Keys.Tab) = keyData OrElse _
                    (Windows.Forms.Keys.Shift Or Windows.Forms.Keys.Return) = keyData Then
                    btnTop.Focus()
                Else
                    Return MyBase.ProcessDialogKey(keyData)
                End If
                Return True
            Else
                Return MyBase.ProcessDialogKey(keyData)
            End If
        Catch ex As Exception
            '例外が発生したとき
            Framework.UI.UIUtil.ShowErrorMessage("特殊キーが押下された時の処理でエラーが発生しました。", ex)
        End Try
    End Function
    ''' <summary>
    ''' マウスホイールでシートスクロール
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub shtBumonInfo_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles shtBumonInfo.MouseWheel
        Try
            ' Scrolls exactly one row per wheel event whatever the Delta size, stopping when the
            ' top row is 0 or the last row.
            If e.Delta < 0 Then
                '下方向へスクロール
                If shtBumonInfo.TopLeft.Row.Equals(shtBumonInfo.MaxRows - 1) Then
                    Exit Sub
                End If
                shtBumonInfo.TopLeft = New GrapeCity.Win.ElTabelle.Position(shtBumonInfo.TopLeft.Column, shtBumonInfo.TopLeft.Row + 1)
            Else
                '上方向へスクロール
                If shtBumonInfo.TopLeft.Row.Equals(0) Then
                    Exit Sub
                End If
                shtBumonInfo.TopLeft = New GrapeCity.Win.ElTabelle.Position( _
                                        shtBumonInfo.TopLeft.Column, shtBumonInfo.TopLeft.Row - 1)
            End If
        Catch ex As Exception
            '例外が発生したとき
            Framework.UI.UIUtil.ShowErrorMessage("マウスホイールのスクロール処理でエラーが発生しました", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 上下ボタン押下時の処理（シート行）
    ''' </summary>
    ''' <param name="changeKbn">上にするか否か</param>
    ''' <remarks></remarks>
    Private Sub ChangeBumonRow(ByVal changeKbn As Boolean)
        Dim pathActivePosition As GrapeCity.Win.ElTabelle.Position = shtBumonInfo.ActivePosition
        Dim pathActiveRow As Integer = pathActivePosition.Row
        ' changeKbn True moves the row up, False moves it down.
        If changeKbn AndAlso pathActiveRow = 0 Then   ''カーソルがシートのトップ行にある場合は何もしない
            Exit Sub
        End If
        If Not changeKbn AndAlso pathActiveRow = shtBumonInfo.MaxRows - 1 Then  ''カーソルがシートのボトム行にある場合は何もしない
            Exit Sub
        End If
        shtBumonInfo.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.Insert)
        Dim targetIndex As Integer
        If changeKbn Then
            targetIndex = pathActiveRow - 1
        Else
            targetIndex = pathActiveRow + 1
        End If
        Try
            ''表示データの変更
            Me.isRowChanged = False
            dgdBumonInfo.Redraw = False
            ' A temporary line at the end is the third slot of a swap: active row to temp,
            ' neighbour to active, temp to neighbour, then the temp line is deleted.
            shtBumonInfo.Controller.AddLine()
            shtBumonInfo.Controller.CopyLine(pathActiveRow, shtBumonInfo.MaxRows - 1)
            shtBumonInfo.Controller.CopyLine(targetIndex, pathActiveRow)
            shtBumonInfo.Controller.CopyLine(shtBumonInfo.MaxRows - 1, targetIndex)
            shtBumonInfo.Controller.DeleteLine(shtBumonInfo.MaxRows - 1)

            ' BumonView is swapped the same way through an extra last element, keeping the data
            ' rows aligned with the sheet; since UpdateDataBase numbers SortNumber in BumonView
            ' order, the move changes the saved order. Example: moving row 5 up swaps entries 5
            ' and 4.
            BumonView.Add(BumonView(pathActiveRow))
            BumonView(pathActiveRow) = BumonView(targetIndex)
            BumonView(targetIndex) = BumonView(BumonView.Count - 1)
            BumonView.RemoveAt(BumonView.Count - 1)

        Finally
            dgdBumonInfo.Redraw = True
            ' The cursor follows the moved row to targetIndex, keeping its column.
            shtBumonInfo.ActivePosition = New GrapeCity.Win.ElTabelle.Position(shtBumonInfo.ActivePosition.Column, targetIndex)

            Me.isRowChanged = True
        End Try
    End Sub

#End Region

#End Region
End Class
