' Lets the user edit the ChoseiKamoku rows of one ChoseiInputKbn at a time in an editable grid,
' and saves them through ZaiCfChoseiKamokuInputLogicGW. Rows for every ChoseiInputKbn are loaded
' once into choseiKamoku. Its DefaultView, filtered to the selected ChoseiInputKbn and sorted by
' DisplayOrder, is kept index-aligned with the grid. SetSheetData fills the grid from that view
' and SetSheetToTable copies grid text back, so every switch of ChoseiInputKbn writes back before
' rebuilding. Closing, F5 and F9 run the same sequence: remove blank-code rows after a prompt,
' write back, save, then AcceptChanges.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI

''' <summary>
''' Most handlers wrap their work in Try/Catch and only report failures through
''' UIUtil.ShowErrorMessage, so an exception part way through leaves whatever grid and dataset
''' changes were already made.
''' </summary>
Public Class frmZaiCfChoseiKamokuInput

#Region "フィールド"

    ''' <summary>
    ''' Holds the rows of every ChoseiInputKbn loaded in Load, not only the ones on screen. Its
    ''' DefaultView is shared state: most helpers expect it to be filtered to uclChoseiInputKbn.Text
    ''' and sorted so that view row i is grid row i. Several methods change RowFilter or Sort for a
    ''' while and must set them back.
    ''' </summary>
    Private choseiKamoku As Zai.Fw.Data.ZaiCFChoseiKamokuData

    ''' <summary>
    ''' Source of the four ChoseiKamokuKbn display names read by SetComboBox; F5 also passes it
    ''' unchanged to the detail dialog.
    ''' </summary>
    Private zaiKbnNameInfo As Zai.Fw.Data.ZaiKbnNameInfoData

    ''' <summary>
    ''' 科目コード列のエディタを定義するフィールド
    ''' </summary>
    Private copyKamokuCodeEditor As GrapeCity.Win.ElTabelle.Editors.TextEditor

    ''' <summary>
    ''' 科目名列のエディタを定義するフィールド
    ''' </summary>
    Private copyKamokuNameEditor As GrapeCity.Win.ElTabelle.Editors.TextEditor

    ''' <summary>
    ''' 科目区分列のエディタを定義するフィールド
    ''' </summary>
    Private copyKamokuKbnComboBox As GrapeCity.Win.ElTabelle.Editors.ComboBoxEditor

    ''' <summary>
    ''' 科目名コンボボックスFONTsを定義するフィールド
    ''' </summary>
    Private copyComboBoxFont As Font

    ''' <summary>
    ''' 備考列のエディタを定義するフィールド
    ''' </summary>
    Private copyBikoEditor As GrapeCity.Win.ElTabelle.Editors.TextEditor

#End Region

#Region "定数"

    ''' <summary>
    ''' Grid column indexes. Columns 0 through ColBiko are the editable ones, and every lock, color
    ''' and focus loop in this class stops at ColBiko.
    ''' </summary>
    Private Const ColKamokuCode As Integer = 0

    Private Const ColKamokuName As Integer = 1

    Private Const ColKamokuKbn As Integer = 2

    Private Const ColBiko As Integer = 3

    ''' <summary>
    ''' Holds the row's ChoseiKamokuNaibuID as text. It lies past ColBiko, so no lock, color or
    ''' focus loop visits it; F8 reads it, as the literal 4, for its usage lookups.
    ''' </summary>
    Private Const ColKamokuNaibuID As Integer = 4

    ''' <summary>
    ''' Column names of M_ZaiCFChoseiKamoku, used both as Item keys and as field names inside
    ''' DataView RowFilter strings.
    ''' </summary>
    Private Const ChoseiKamokuCode As String = "ChoseiKamokuCode"

    Private Const ChoseiKamokuName As String = "ChoseiKamokuName"

    Private Const ChoseiKamokuKbn As String = "ChoseiKamokuKbn"

    Private Const Biko As String = "Biko"

    Private Const DeleteKahiKbn As String = "DeleteKahiKbn"

    ''' <summary>
    ''' Used in filter strings such as ChoseiInputKbn = 03 built from uclChoseiInputKbn.Text; the
    ''' value is placed into the expression without quotes.
    ''' </summary>
    Private Const ChoseiInputKbn As String = "ChoseiInputKbn"

    Private Const ChoseiKamokuNaibuID As String = "ChoseiKamokuNaibuID"

    ''' <summary>
    ''' Remark written into ColBiko for ChoseiKamokuKbn 0, both on new default rows and when the
    ''' combo is changed to that kind's name.
    ''' </summary>
    Private Const DefaultInyoKoumokuBiko As String = "財務より"

#End Region

#Region "変数"

    ''' <summary>
    ''' 科目区分名称のインスタンス
    ''' </summary>
    Private inyoKoumokuName, inputKoumokuName, shukeiKoumokuName, checkKoumokuName As String

    ''' <summary>
    ''' Functio制御判断
    ''' </summary>
    Private setFunctionCancelFlg As Boolean = False

    ''' <summary>
    ''' Tab制御
    ''' </summary>
    Private _choseiInputTabEnterFlg As Boolean = False
    ''' <summary>
    ''' Set when the confirm button loses focus, so that the next entry into the grid lands on the
    ''' last unlocked cell. The grid's Click and Enter handlers clear it.
    ''' </summary>
    Private _kakuninShiftTabEnterFlg As Boolean = False

    ''' <summary>
    ''' True only while F2, F3 or the confirm button move focus from the button into the grid, so
    ''' the button's Leave handler does not set _kakuninShiftTabEnterFlg during that programmatic
    ''' move.
    ''' </summary>
    Private _shiftTabEnterStopFlg As Boolean = False

#End Region

#Region "コンストラクタ"

    ''' <summary>
    ''' デフォルトコンストラクタです。
    ''' </summary>
    Public Sub New()
        ' The designer call below must run before Load, which reads the grid and its editors.
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

#End Region

#Region "イベント処理"

    ''' <summary>
    ''' フォームロード時処理
    ''' </summary>
    ''' <param name="sender">this.</param>
    ''' <param name="e">The EventArgs.</param>
    Private Sub frmZaiCfChoseiKamokuInput_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Order matters in Load: SetComboBox fills the four name fields that
        ' ConvertChoseiKamokuKbnToName needs, and it runs before SetCopySheetRowData and
        ' SetSheetData so the saved and copied row-0 editors already contain the combo items.
        Try

            shtChoseiKamokuList.ViewMode = GrapeCity.Win.ElTabelle.ViewMode.Display

            Dim logicGW As New ServiceGateway.ZaiCfChoseiKamokuInputLogicGW

            choseiKamoku = New Zai.Fw.Data.ZaiCFChoseiKamokuData

            ' Every ChoseiInputKbn's rows are fetched here once; later switches only refilter this
            ' dataset and never reload it.
            choseiKamoku = logicGW.GetDataChoseiKamoku(Me.UserContext)

            zaiKbnNameInfo = New Zai.Fw.Data.ZaiKbnNameInfoData

            zaiKbnNameInfo = logicGW.GetkbnNameInfo(Me.UserContext)
            ' コンボボックス設定
            SetComboBox()

            ' Captures row 0's editors after SetComboBox has filled the combo, so GridDefault can
            ' later put a populated editor back on new or reset rows.
            SetCopySheetRowData()

            shtChoseiKamokuList.Protect = True

            ' The selector is disabled while its first value is assigned. GuideSelected and
            ' KeyExit both require Enabled, so this assignment does not run their write-back and
            ' rebuild path; SetSheetData is called once below instead.
            uclChoseiInputKbn.Enabled = False

            ' Starts on the first row of the selector's guide data; with an empty guide the
            ' selector and the name box are left blank.
            If uclChoseiInputKbn.GuideData.M_ZaiCFChoseiInputKbnName.Count <> 0 Then

                uclChoseiInputKbn.Text = uclChoseiInputKbn.GuideData.M_ZaiCFChoseiInputKbnName(0).ChoseiInputKbn
                uclChoseiInputKbn.Value = uclChoseiInputKbn.GuideData.M_ZaiCFChoseiInputKbnName(0).ChoseiInputKbn
                txtChoseiInputKbnName.Text = uclChoseiInputKbn.GuideData.M_ZaiCFChoseiInputKbnName(0).ChoseiInputKbnName

            Else

                uclChoseiInputKbn.Text = String.Empty
                uclChoseiInputKbn.Value = String.Empty
                txtChoseiInputKbnName.Text = String.Empty

            End If

            uclChoseiInputKbn.Enabled = True

            ' Fills the grid for the selected ChoseiInputKbn; with no matching rows it creates one
            ' blank default row backed by a new data row.
            SetSheetData()

            ' The grid's own Enter and Tab movement is turned off so shtChoseiKamokuList_KeyDown
            ' alone decides where those keys go, skipping locked cells and leaving the grid at
            ' either end.
            shtChoseiKamokuList.Controller.IsFocusMoveOnEnter = False
            shtChoseiKamokuList.Controller.IsMoveOnTab = False

            shtChoseiKamokuList.ExitOnArrows = True
            dgdChoseiKamokuList.KeepHighlighted = False

            ' Function keys for row 0. F2 is cleared directly here, because SetuclFunctionControl
            ' is not called during Load.
            SetFunctionControl(0)
            uclBaseFunction.F2Enabled = False
            uclBaseFunction.F2KeyText = String.Empty

        Catch ex As Exception

            ' The message is the only handling; the form stays open in whatever state had been
            ' reached.
            UIUtil.ShowErrorMessage("画面をロードするときにエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    ''' <summary>
    ''' フォームクローズ時処理
    ''' </summary>
    ''' <param name="sender">this.</param>
    ''' <param name="e">The CancelEventArgs.</param>
    Private Sub frmZaiCfChoseiKamokuInput_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing

        Try

            shtChoseiKamokuList.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.HalfStartMode)

            ' A duplicate code in the active code cell cancels the close, so the user must correct
            ' it first.
            If shtChoseiKamokuList.ActivePosition.Column = ColKamokuCode Then
                If CheckChoseiKamokuCode() Then
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_CfDuplicationChoseiKamoku")
                    e.Cancel = True
                    Exit Sub
                End If
            End If

            ' The blank-row prompt runs only when the grid has more than one row. Declining it
            ' cancels the close; accepting removes every row whose code is empty.
            If shtChoseiKamokuList.Rows.Count > 1 Then
                If Not CheckNothingChoseiKamokuCode() Then

                    If UIUtil.ShowMessage(Me.UserContext, "Zai_Con_CfDelChoseiShosai") = Windows.Forms.DialogResult.Yes Then

                        shtChoseiKamokuList.Redraw = False
                        ' Runs bottom-up so removing a row does not shift the indexes still to be
                        ' visited. Each grid line and its view row are removed together, keeping
                        ' grid row i paired with view row i. When a single row is left, it is
                        ' reset to defaults and its data row deleted instead, leaving one grid row
                        ' over an empty view.
                        For iRow As Integer = shtChoseiKamokuList.Rows.Count - 1 To 0 Step -1
                            If String.Empty.Equals(shtChoseiKamokuList.Item(ColKamokuCode, iRow).Text) Then
                                If shtChoseiKamokuList.Rows.Count = 1 Then
                                    SetDefalutRow(iRow, GetMaxNaibuId())
                                    choseiKamoku.M_ZaiCFChoseiKamoku.DefaultView(iRow).Row.Delete()
                                Else
                                    choseiKamoku.M_ZaiCFChoseiKamoku.DefaultView(iRow).Row.Delete()
                                    shtChoseiKamokuList.Controller.DeleteLine(iRow)
                                End If
                            End If
                        Next
                        shtChoseiKamokuList.Redraw = True

                    Else
                        e.Cancel = True
                        Exit Sub
                    End If

                End If
            End If

            ' After the branch above the view can be empty while the grid still shows one reset
            ' row; SetSheetToTable is skipped then because there is no view row to write into.
            If Not choseiKamoku.M_ZaiCFChoseiKamoku.DefaultView.Count = 0 Then
                SetSheetToTable()
            End If

            ' Rows of other ChoseiInputKbn values that still have blank codes are dropped before
            ' saving. CheckNotSelectChoseiInputKbn only reports whether any exist and leaves the
            ' filter on the current value, so the inverse filter is set again here.
            If Not CheckNotSelectChoseiInputKbn() Then
                choseiKamoku.M_ZaiCFChoseiKamoku.DefaultView.RowFilter = ChoseiInputKbn & " <> " & NullReplace.NStr(uclChoseiInputKbn.Text)
                Dim cancelCount As Integer = 0

                ' The loop bound is fixed when the loop starts while each removal shrinks the
                ' view, so cancelCount shifts the index back. Example: three rows with only the
                ' first blank: iRow 0 removes view(0), then iRow 1 and 2 read view(0) and view(1),
                ' the former rows 1 and 2.
                For iRow As Integer = 0 To choseiKamoku.M_ZaiCFChoseiKamoku.DefaultView.Count - 1

                    If NullReplace.NStr(choseiKamoku.M_ZaiCFChoseiKamoku.DefaultView(iRow - cancelCount).Item(ChoseiKamokuCode)).Equals(String.Empty) Then
                        choseiKamoku.M_ZaiCFChoseiKamoku.RemoveM_ZaiCFChoseiKamokuRow(choseiKamoku.M_ZaiCFChoseiKamoku.DefaultView(iRow - cancelCount).Row)
                        cancelCount += 1
                    End If

                Next
                ' Puts the filter back on the current ChoseiInputKbn; this block does not change
                ' Sort.
                choseiKamoku.M_ZaiCFChoseiKamoku.DefaultView.RowFilter = ChoseiInputKbn & " = " & NullReplace.NStr(uclChoseiInputKbn.Text)
            End If

            Dim logicGW As New ServiceGateway.ZaiCfChoseiKamokuInputLogicGW

            ' The whole dataset is sent, rows of every ChoseiInputKbn included, and AcceptChanges
            ' then marks everything in memory as saved.
            logicGW.SetData(Me.UserContext, choseiKamoku)

            choseiKamoku.AcceptChanges()

        Catch ex As Exception

            ' On an exception e.Cancel has not been set, so the form still closes after the
            ' message.
            UIUtil.ShowErrorMessage("画面終了処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    ''' <summary>
    ''' 調整入力区分コントロールEnter処理
    ''' </summary>
    ''' <param name="sender">uclChoseiInputKbn.</param>
    ''' <param name="e">The EventArgs.</param>
    Private Sub uclChoseiInputKbn_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclChoseiInputKbn.Enter

        ' SF2 and SF3 page the selector's guide list and are offered only while the selector has
        ' focus; the Leave handler clears them again.
        uclBaseFunction.SF2KeyText = "案内前進"
        uclBaseFunction.SF3KeyText = "案内後退"

        uclBaseFunction.SF2Enabled = True
        uclBaseFunction.SF3Enabled = True

    End Sub

    ''' <summary>
    ''' 調整入力区分コントロールLeave処理
    ''' </summary>
    ''' <param name="sender">uclChoseiInputKbn.</param>
    ''' <param name="e">The EventArgs.</param>
    Private Sub uclChoseiInputKbn_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclChoseiInputKbn.Leave

        uclBaseFunction.SF2KeyText = String.Empty
        uclBaseFunction.SF3KeyText = String.Empty

        uclBaseFunction.SF2Enabled = False
        uclBaseFunction.SF3Enabled = False

    End Sub

    ''' <summary>
    ''' 調整入力区分コントロールガイド処理
    ''' </summary>
    ''' <param name="SelectData">選択データ.</param>
    Private Sub uclChoseiInputKbn_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclChoseiInputKbn.GuideSelected

        ' Reloads only for an enabled selector holding a non-empty, non-zero value; focus moves to
        ' the grid in every case.
        If uclChoseiInputKbn.Enabled AndAlso _
            Not String.Empty.Equals(NullReplace.NStr(uclChoseiInputKbn.Value)) AndAlso _
            NullReplace.NDec(uclChoseiInputKbn.Value) <> 0 Then

            ' The active cell goes to the top before the rebuild, so the grid starts at row 0 of
            ' the new ChoseiInputKbn.
            If shtChoseiKamokuList.MaxRows > 0 Then
                shtChoseiKamokuList.ActivePosition = New GrapeCity.Win.ElTabelle.Position(ColKamokuCode, 0)
            End If

            shtChoseiKamokuList.Redraw = False
            ' Normalizes the shown text to two digits; a numeric value 3 becomes 03.
            uclChoseiInputKbn.Text = String.Format("{0:00}", uclChoseiInputKbn.Value)
            ' The selector already shows the new value here, but SetSheetToTable only indexes
            ' DefaultView, whose RowFilter still holds the previous ChoseiInputKbn until
            ' SetSheetData replaces it, so the grid edits go back into the previous value's rows.
            SetSheetToTable()
            SetSheetData()
            GettxtChoseiInputKbnName()
            uclChoseiInputKbn.GuideData.M_ZaiCFChoseiInputKbnName.DefaultView.RowFilter = String.Empty
            SetuclFunctionControl()
            shtChoseiKamokuList.Redraw = True
        End If

        ' Focus goes to the grid even when no reload happened.
        shtChoseiKamokuList.Focus()

    End Sub

    ''' <summary>
    ''' 調整入力区分KeyExit処理
    ''' </summary>
    ''' <param name="sender">uclChoseiInputKbn.</param>
    ''' <param name="e">The KeyExitEventArgs.</param>
    Private Sub uclChoseiInputKbn_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclChoseiInputKbn.KeyExit

        Try
            ' Enter or a commit exit marks that the next grid Enter should start at the first
            ' unlocked cell; other exit keys leave the flag unset.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter OrElse e.Key = GrapeCity.Win.Input.ExitKeys.CommitExit Then
                _choseiInputTabEnterFlg = True
            End If

            ' Same reload as GuideSelected, for a value typed into the selector and left with a
            ' key.
            If uclChoseiInputKbn.Enabled AndAlso _
                Not String.Empty.Equals(NullReplace.NStr(uclChoseiInputKbn.Value)) AndAlso _
                NullReplace.NDec(uclChoseiInputKbn.Value) <> 0 Then

                If shtChoseiKamokuList.MaxRows > 0 Then
                    shtChoseiKamokuList.ActivePosition = New GrapeCity.Win.ElTabelle.Position(ColKamokuCode, 0)
                End If

                shtChoseiKamokuList.Redraw = False
                uclChoseiInputKbn.Text = String.Format("{0:00}", uclChoseiInputKbn.Value)
                SetSheetToTable()
                SetSheetData()
                GettxtChoseiInputKbnName()
                uclChoseiInputKbn.GuideData.M_ZaiCFChoseiInputKbnName.DefaultView.RowFilter = String.Empty
                SetuclFunctionControl()
                shtChoseiKamokuList.Redraw = True
            End If

        Catch ex As Exception

            UIUtil.ShowErrorMessage("調整入力区分KeyExit処理", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' セルフォーカス移動処理を行います。
    ''' </summary>
    ''' <param name="sender">this.</param>
    ''' <param name="e">KeyEventArgs.</param>
    Private Sub shtChoseiKamokuList_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles shtChoseiKamokuList.KeyDown

        Try
            ' Ignored while Redraw is false, which is the case during the programmatic rebuilds in
            ' this class.
            If shtChoseiKamokuList.Redraw = True Then
                'シフトキー + Enterキー の時
                If e.Shift = True Then
                    If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Tab Then
                        ' Moves back only when an unlocked cell exists earlier in the grid;
                        ' otherwise focus goes to the selector. e.Handled is set only when the
                        ' grid made the move itself.
                        If IsPreviousKey() Then
                            shtChoseiKamokuList.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.PreviousCell)
                            e.Handled = True
                        Else
                            uclChoseiInputKbn.Focus()
                        End If
                    End If
                End If

                If e.Shift = False Then
                    If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Tab Then
                        ' Mirror of the Shift case: moves on only when an unlocked cell follows,
                        ' else focus goes to the confirm button.
                        If IsNextKey() Then
                            shtChoseiKamokuList.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.NextCell)
                            e.Handled = True
                        Else
                            btnBaseAffirmation.Focus()
                        End If
                    End If
                End If
            End If


        Catch ex As Exception

            UIUtil.ShowErrorMessage("セルのフォーカス移動処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    ''' <summary>
    ''' シートのLeaveCell
    ''' </summary>
    ''' <param name="sender">The Object.</param>
    ''' <param name="e">The LeaveCellEventArgs.</param>
    Private Sub shtChoseiKamokuList_LeaveCell(ByVal sender As System.Object, ByVal e As GrapeCity.Win.ElTabelle.LeaveCellEventArgs) Handles shtChoseiKamokuList.LeaveCell

        Try

            ' Only the code column is checked when a cell is left.
            If shtChoseiKamokuList.ActivePosition.Column = ColKamokuCode Then
                For iRow As Integer = 0 To shtChoseiKamokuList.Rows.Count - 1
                    ' A non-empty code in the active row is left-padded with zeros by
                    ' CheckChoseiCode, so 12 becomes 0012; each pass of the loop works on the
                    ' active row.
                    If Not NullReplace.NStr(shtChoseiKamokuList(ColKamokuCode, shtChoseiKamokuList.ActivePosition.Row).Text.Length) = "0" Then
                        shtChoseiKamokuList(ColKamokuCode, shtChoseiKamokuList.ActivePosition.Row).Text = Me.CheckChoseiCode(NullReplace.NStr(shtChoseiKamokuList(ColKamokuCode, shtChoseiKamokuList.ActivePosition.Row).Text))
                    End If
                Next

                ' A duplicate keeps the user in the cell by cancelling the move.
                If CheckChoseiKamokuCode() Then

                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_CfDuplicationChoseiKamoku")

                    shtChoseiKamokuList.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.HalfStartMode)
                    e.Cancel = True
                    Exit Sub

                End If

            End If

            ' Function keys are computed for the row being entered, not the one being left.
            SetFunctionControl(e.NewPosition.Row)
        Catch ex As Exception

            UIUtil.ShowErrorMessage("シートの項目遷移処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    Private Sub shtChoseiKamokuList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shtChoseiKamokuList.Click

        Try

            ' A click clears the flag armed by the confirm button's Leave handler.
            _kakuninShiftTabEnterFlg = False

        Catch ex As Exception

            UIUtil.ShowErrorMessage("グリッドのクリック時処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    Private Sub shtChoseiKamokuList_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles shtChoseiKamokuList.Enter

        Try

            ' Chooses the entry point from how focus arrived: after Enter on the selector, the
            ' first unlocked cell; after the confirm button lost focus, the last one. Both flags
            ' are then cleared so each applies to one entry only.
            If _choseiInputTabEnterFlg Then
                SetFocusFirstCell()
            ElseIf _kakuninShiftTabEnterFlg Then
                SetFocusLastCell()
            End If

            _choseiInputTabEnterFlg = False
            _kakuninShiftTabEnterFlg = False

        Catch ex As Exception

            UIUtil.ShowErrorMessage("グリッドのEnter時処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    Private Sub shtChoseiKamokuList_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles shtChoseiKamokuList.Leave

        ' Leaving the grid with a duplicate in the active code cell pulls focus back.
        ' IsDrawGuideFlg is turned off around the refocus and message so the selector does not
        ' draw its guide meanwhile, then restored.
        If shtChoseiKamokuList.ActivePosition.Column = ColKamokuCode Then
            If CheckChoseiKamokuCode() Then
                uclChoseiInputKbn.IsDrawGuideFlg = False
                shtChoseiKamokuList.Focus()
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_CfDuplicationChoseiKamoku")
                uclChoseiInputKbn.IsDrawGuideFlg = True
                Exit Sub
            End If

        End If
        ' F5 to F8 act only on grid rows, so they are cleared whenever focus leaves the grid.
        uclBaseFunction.F5KeyText = String.Empty
        uclBaseFunction.F5Enabled = False
        uclBaseFunction.F6KeyText = String.Empty
        uclBaseFunction.F6Enabled = False

        uclBaseFunction.F7KeyText = String.Empty
        uclBaseFunction.F7Enabled = False

        uclBaseFunction.F8KeyText = String.Empty
        uclBaseFunction.F8Enabled = False
    End Sub

    ''' <summary>
    ''' 科目区分のセルの値変更を制御します。
    ''' </summary>
    ''' <param name="sender">科目区分セルのオブジェクト</param>
    ''' <param name="e">JalnorexSheetEx_CellNotifyEventArgs</param>
    Private Sub shtChoseiKamokuList_CellNotify(ByVal sender As System.Object, ByVal e As GrapeCity.Win.ElTabelle.CellNotifyEventArgs) Handles shtChoseiKamokuList.CellNotify

        Try
            ' Reacts only to text changes in the ChoseiKamokuKbn column while Redraw is true. The
            ' handler turns Redraw off while it writes cells, so its own writes do not re-enter
            ' it.
            If shtChoseiKamokuList.Redraw = True Then
                If e.Name = GrapeCity.Win.ElTabelle.CellNotifyEvents.ValueTextChanged Then
                    If shtChoseiKamokuList.ActivePosition.Column = ColKamokuKbn Then
                        shtChoseiKamokuList.Redraw = False

                        ' Copies the active editor value into the cell before anything reads the
                        ' cell text.
                        shtChoseiKamokuList.Item(e.Position.Column, e.Position.Row).Value = shtChoseiKamokuList.ActiveCell.Value
                        Dim activeposition As GrapeCity.Win.ElTabelle.Position = shtChoseiKamokuList.ActivePosition
                        ' Re-applies locks for the new ChoseiKamokuKbn using DeleteKahiKbn of the
                        ' view row with the same index, then recolors and refreshes the function
                        ' keys.
                        SetSheetArea(ConvertChoseiKamokuKbnNameToKbn(shtChoseiKamokuList.Item(ColKamokuKbn, activeposition.Row).Text), _
                                     NullReplace.NBool(choseiKamoku.M_ZaiCFChoseiKamoku.DefaultView(activeposition.Row).Item(DeleteKahiKbn)), _
                                     activeposition.Row)
                        GetChoseiColKamokuKbnColor()
                        SetFunctionControl(shtChoseiKamokuList.ActivePosition.Row)

                        ' Choosing the kind-0 name fills in the default remark; any other kind
                        ' empties ColBiko.
                        If shtChoseiKamokuList.Item(ColKamokuKbn, activeposition.Row).Text.Equals(inyoKoumokuName) Then
                            shtChoseiKamokuList.Item(ColBiko, shtChoseiKamokuList.ActivePosition.Row).Text = DefaultInyoKoumokuBiko
                        Else
                            shtChoseiKamokuList.Item(ColBiko, shtChoseiKamokuList.ActivePosition.Row).Text = String.Empty
                        End If

                        shtChoseiKamokuList.Redraw = True
                    End If
                End If
            End If
        Catch ex As Exception

            UIUtil.ShowErrorMessage("コンボボックス値変更処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    ''' <summary>
    ''' シートのフォーカスチェンジイベント
    ''' </summary>
    ''' <param name="sender">this.</param>
    ''' <param name="e">EventArgs.</param>
    Private Sub shtChoseiKamokuList_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles shtChoseiKamokuList.GotFocus

        Try

            ' Skipped while Redraw is false, so rebuilds do not update the keys from a half-filled
            ' grid.
            If shtChoseiKamokuList.Redraw = True Then

                SetFunctionControl(shtChoseiKamokuList.ActivePosition.Row)

            End If
        Catch ex As Exception

            UIUtil.ShowErrorMessage("シートフォーカス遷移後処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    ''' <summary>
    ''' マウスホイールイベント
    ''' </summary>
    ''' <param name="sender">this.</param>
    ''' <param name="e">MouseEventArgs.</param>
    Private Sub shtChoseiKamokuList_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles shtChoseiKamokuList.MouseWheel

        Try
            'マウスの回転量
            If 0 > e.Delta Then
                If shtChoseiKamokuList.TopLeft.Row = shtChoseiKamokuList.MaxRows - 1 Then
                    Return
                Else
                    shtChoseiKamokuList.TopLeft = New GrapeCity.Win.ElTabelle.Position(shtChoseiKamokuList.TopLeft.Column, shtChoseiKamokuList.TopLeft.Row + 1)
                End If
            Else
                If shtChoseiKamokuList.TopLeft.Row = 0 Then
                    Return
                Else
                    shtChoseiKamokuList.TopLeft = New GrapeCity.Win.ElTabelle.Position(shtChoseiKamokuList.TopLeft.Column, shtChoseiKamokuList.TopLeft.Row - 1)
                End If
            End If

        Catch ex As Exception

            UIUtil.ShowErrorMessage("マウスホイール制御処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    ''' <summary>
    ''' 確認ボタン押下処理
    ''' </summary>
    ''' <param name="sender">this.</param>
    ''' <param name="e">EventArgs.</param>
    Private Sub btnBaseAffirmation_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBaseAffirmation.Click

        Try

            ' With a next ChoseiInputKbn the form moves on to it, writing edits only into the
            ' in-memory dataset; on the last one the button closes the form, and the Closing
            ' handler does the save.
            Dim nextInyKbn As String = uclChoseiInputKbn.GetNextInputKbn()

            If Not nextInyKbn Is Nothing Then
                ' setFunctionCancelFlg makes each SetFunctionControl call during the switch return
                ' at once; the single call after the flag is cleared computes F5 to F8 for the
                ' rebuilt grid.
                setFunctionCancelFlg = True
                shtChoseiKamokuList.Redraw = False
                shtChoseiKamokuList.ActivePosition = New GrapeCity.Win.ElTabelle.Position(ColKamokuCode, 0)
                ' Here the edits are written back before the selector value changes.
                SetSheetToTable()
                uclChoseiInputKbn.Value = nextInyKbn
                uclChoseiInputKbn.Text = String.Format("{0:00}", uclChoseiInputKbn.Value)
                SetSheetData()
                GettxtChoseiInputKbnName()
                SetuclFunctionControl()
                setFunctionCancelFlg = False

                SetFunctionControl(shtChoseiKamokuList.ActivePosition.Row)

                ' Focus is bounced through the button into the grid so the grid's Enter and
                ' GotFocus handlers run. The stop flag keeps the button's Leave handler from
                ' arming the last-cell entry, and both entry flags are cleared so the grid keeps
                ' the active cell SetSheetData chose.
                _shiftTabEnterStopFlg = True
                _kakuninShiftTabEnterFlg = False
                _choseiInputTabEnterFlg = False

                btnBaseAffirmation.Focus()

                shtChoseiKamokuList.Focus()

                _shiftTabEnterStopFlg = False

            Else
                ' Closing through Close runs the Closing handler's prompt, write-back and save.
                Me.Close()
            End If


        Catch ex As Exception

            UIUtil.ShowErrorMessage("確認ボタン押下処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    Private Sub btnBaseAffirmation_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBaseAffirmation.Leave

        Try

            ' Any focus loss of the confirm button arms the last-cell entry, except during the
            ' programmatic bounces made by F2, F3 and the button itself.
            If Not _shiftTabEnterStopFlg Then
                _kakuninShiftTabEnterFlg = True
            End If

        Catch ex As Exception

            UIUtil.ShowErrorMessage("確認ボタンのLeave時処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    ''' <summary>
    ''' uclBaseFunction.F2KeyDown
    ''' </summary>
    Private Sub uclBaseFunction_F2KeyDown() Handles uclBaseFunction.F2KeyDown

        Try

            ' Like the other function-key handlers, F2 refuses to act while the active code cell
            ' holds a duplicate; assigning ActivePosition to itself reselects that cell after the
            ' message.
            If shtChoseiKamokuList.ActivePosition.Column = ColKamokuCode Then
                If CheckChoseiKamokuCode() Then
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_CfDuplicationChoseiKamoku")
                    shtChoseiKamokuList.Focus()
                    shtChoseiKamokuList.ActivePosition = shtChoseiKamokuList.ActivePosition
                    Exit Sub
                End If
            End If

            ' The selector value changes before SetSheetToTable; the write-back still reaches the
            ' previous ChoseiInputKbn's rows because the view's filter was set with the old text.
            ' F2 is enabled only when GetPrevInputKbn returned a value.
            setFunctionCancelFlg = True
            uclChoseiInputKbn.Value = uclChoseiInputKbn.GetPrevInputKbn()
            uclChoseiInputKbn.Text = String.Format("{0:00}", uclChoseiInputKbn.Value)
            SetSheetToTable()
            SetSheetData()
            GettxtChoseiInputKbnName()
            SetuclFunctionControl()
            setFunctionCancelFlg = False

            SetFunctionControl(shtChoseiKamokuList.ActivePosition.Row)

            ' Same focus bounce as the confirm button, so the grid's entry handlers run for the
            ' new ChoseiInputKbn.
            _shiftTabEnterStopFlg = True
            _kakuninShiftTabEnterFlg = False
            _choseiInputTabEnterFlg = False

            btnBaseAffirmation.Focus()

            shtChoseiKamokuList.Focus()

            _shiftTabEnterStopFlg = False

        Catch ex As Exception

            UIUtil.ShowErrorMessage("前へボタン押下処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    ''' <summary>
    ''' uclBaseFunction.F3KeyDown
    ''' </summary>
    Private Sub uclBaseFunction_F3KeyDown() Handles uclBaseFunction.F3KeyDown

        Try

            If shtChoseiKamokuList.ActivePosition.Column = ColKamokuCode Then
                If CheckChoseiKamokuCode() Then
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_CfDuplicationChoseiKamoku")
                    shtChoseiKamokuList.Focus()
                    shtChoseiKamokuList.ActivePosition = shtChoseiKamokuList.ActivePosition
                    Exit Sub
                End If
            End If

            setFunctionCancelFlg = True
            shtChoseiKamokuList.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.HalfStartMode)
            ' Same sequence as F2, toward the next ChoseiInputKbn; F3 is enabled only when
            ' GetNextInputKbn returned a value.
            uclChoseiInputKbn.Value = uclChoseiInputKbn.GetNextInputKbn()
            uclChoseiInputKbn.Text = String.Format("{0:00}", uclChoseiInputKbn.Value)
            SetSheetToTable()
            SetSheetData()
            GettxtChoseiInputKbnName()
            SetuclFunctionControl()
            setFunctionCancelFlg = False

            SetFunctionControl(shtChoseiKamokuList.ActivePosition.Row)

            _shiftTabEnterStopFlg = True
            _kakuninShiftTabEnterFlg = False
            _choseiInputTabEnterFlg = False

            btnBaseAffirmation.Focus()

            shtChoseiKamokuList.Focus()

            _shiftTabEnterStopFlg = False

        Catch ex As Exception

            UIUtil.ShowErrorMessage("次へボタン押下処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    ''' <summary>
    ''' uclBaseFunction.F5KeyDown
    ''' </summary>
    Private Sub uclBaseFunction_F5KeyDown() Handles uclBaseFunction.F5KeyDown

        Try


            If shtChoseiKamokuList.ActivePosition.Column = ColKamokuCode Then
                If CheckChoseiKamokuCode() Then
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_CfDuplicationChoseiKamoku")
                    shtChoseiKamokuList.Focus()
                    shtChoseiKamokuList.ActivePosition = shtChoseiKamokuList.ActivePosition
                    Exit Sub
                End If
            End If

            shtChoseiKamokuList.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.HalfStartMode)

            Dim M_ZaiCFKanjoKamoku As Zai.Fw.Data.ZaiCFKanjoKamokuData
            Dim M_ZaiCFHojoKamokuData As Zai.Fw.Data.ZaiCFHojoKamokuData
            Dim ZaiCFChoseiInputKbnName As Zai.Fw.Data.ZaiCFChoseiInputKbnNameData
            Dim logicGW As ServiceGateway.ZaiCfChoseiKamokuInputLogicGW
            Dim attachZaiChoseiInputKbnNameDataRow As Zai.Fw.Data.ZaiCFChoseiInputKbnNameData.M_ZaiCFChoseiInputKbnNameRow
            Dim holderData As New ZaiCfChoseiKamokuShosaiSetteiHolder
            Dim _ZaiGokeiKamoku As Zai.Fw.Data.ZaiGokeiKamokuData

            ' The active view row is captured before any cleanup, so the dialog receives that
            ' record; its code is also used to find the row again after blank rows are removed.
            holderData.ZaiChoseiKamoku = choseiKamoku.M_ZaiCFChoseiKamoku.DefaultView(shtChoseiKamokuList.ActivePosition.Row).Row

            ' Blank-code rows must be removed before the detail dialog opens; declining the prompt
            ' abandons F5.
            If Not CheckNothingChoseiKamokuCode() Then

                If UIUtil.ShowMessage(Me.UserContext, "Zai_Con_CfDelChoseiShosai") = Windows.Forms.DialogResult.Yes Then

                    shtChoseiKamokuList.Redraw = False
                    For iRow As Integer = shtChoseiKamokuList.Rows.Count - 1 To 0 Step -1
                        If String.Empty.Equals(shtChoseiKamokuList.Item(ColKamokuCode, iRow).Text) Then

                            If shtChoseiKamokuList.Rows.Count = 1 Then
                                SetDefalutRow(iRow, GetMaxNaibuId())
                                choseiKamoku.M_ZaiCFChoseiKamoku.DefaultView(iRow).Row.Delete()
                            Else
                                choseiKamoku.M_ZaiCFChoseiKamoku.DefaultView(iRow).Row.Delete()
                                shtChoseiKamokuList.Controller.DeleteLine(iRow)
                            End If

                        End If
                    Next
                    ' Removing blank rows can move the active record to another index, so the grid
                    ' is searched for its code and the active cell moved there.
                    For iRow As Integer = 0 To shtChoseiKamokuList.Rows.Count - 1
                        If shtChoseiKamokuList.Item(ColKamokuCode, iRow).Text = holderData.ZaiChoseiKamoku.ChoseiKamokuCode Then
                            shtChoseiKamokuList.ActivePosition = New GrapeCity.Win.ElTabelle.Position(shtChoseiKamokuList.ActivePosition.Column, iRow)
                            shtChoseiKamokuList.Focus()
                        End If
                    Next
                    shtChoseiKamokuList.Redraw = True

                Else
                    Exit Sub
                End If

            End If

            ' Same save sequence as Closing: write back, drop blank rows of other ChoseiInputKbn
            ' values, save and accept, so the dialog works on stored data.
            If Not choseiKamoku.M_ZaiCFChoseiKamoku.DefaultView.Count = 0 Then
                SetSheetToTable()
            End If

            If Not CheckNotSelectChoseiInputKbn() Then
                choseiKamoku.M_ZaiCFChoseiKamoku.DefaultView.RowFilter = ChoseiInputKbn & " <> " & NullReplace.NStr(uclChoseiInputKbn.Text)
                Dim cancelCount As Integer = 0

                For iRow As Integer = 0 To choseiKamoku.M_ZaiCFChoseiKamoku.DefaultView.Count - 1

                    If NullReplace.NStr(choseiKamoku.M_ZaiCFChoseiKamoku.DefaultView(iRow - cancelCount).Item(ChoseiKamokuCode)).Equals(String.Empty) Then
                        choseiKamoku.M_ZaiCFChoseiKamoku.RemoveM_ZaiCFChoseiKamokuRow(choseiKamoku.M_ZaiCFChoseiKamoku.DefaultView(iRow - cancelCount).Row)
                        cancelCount += 1
                    End If

                Next

                choseiKamoku.M_ZaiCFChoseiKamoku.DefaultView.RowFilter = ChoseiInputKbn & " = " & NullReplace.NStr(uclChoseiInputKbn.Text)
            End If

            logicGW = New ServiceGateway.ZaiCfChoseiKamokuInputLogicGW

            logicGW.SetData(Me.UserContext, choseiKamoku)

            choseiKamoku.AcceptChanges()

            ' If the cleanup emptied the view, the grid is rebuilt, which adds a fresh default
            ' row.
            If choseiKamoku.M_ZaiCFChoseiKamoku.DefaultView.Count = 0 Then
                SetSheetData()
            End If

            ZaiCFChoseiInputKbnName = New Zai.Fw.Data.ZaiCFChoseiInputKbnNameData

            ' A new row carrying JimushoID, the current ChoseiInputKbn and its name, made only to
            ' pass to the dialog; it is not added to its table here.
            attachZaiChoseiInputKbnNameDataRow = ZaiCFChoseiInputKbnName.M_ZaiCFChoseiInputKbnName.NewM_ZaiCFChoseiInputKbnNameRow

            attachZaiChoseiInputKbnNameDataRow.JimushoID = Me.UserContext.JimushoID            'ログインユーザの事務所コード
            attachZaiChoseiInputKbnNameDataRow.ChoseiInputKbn = NullReplace.NStr(uclChoseiInputKbn.Text)
            attachZaiChoseiInputKbnNameDataRow.ChoseiInputKbnName = txtChoseiInputKbnName.Text     '名称()

            holderData.ZaiChoseiKamokuInput = attachZaiChoseiInputKbnNameDataRow
            holderData.ZaiKbnNameInfoData = zaiKbnNameInfo

            '科目取得
            M_ZaiCFKanjoKamoku = logicGW.GetDataCFKanjoKamoku(Me.UserContext)
            ' The lookup tables are fetched from the gateway on each F5 and handed to the dialog
            ' with the holder.
            holderData.ZaiCFKanjoKamokuData = M_ZaiCFKanjoKamoku
            M_ZaiCFHojoKamokuData = logicGW.GetDataCFHojoKamoku(Me.UserContext)
            holderData.ZaiCFHojoKamokuData = M_ZaiCFHojoKamokuData
            _ZaiGokeiKamoku = logicGW.GetDataGokeiKamoku(Me.UserContext)
            holderData.ZaiGokeiKamokuData = _ZaiGokeiKamoku
            ZaiCFChoseiInputKbnName = logicGW.GetDataChoseiInputKbnNameData(Me.UserContext)
            holderData.ZaiCFChoseiInputKbnNameData = ZaiCFChoseiInputKbnName

            'ダイアログ表示
            Using frmBase As New frmZaiCfChoseiKamokuShosaiSettei
                ' After the modal dialog closes, a row whose kind shows the kind-2 or kind-3 name
                ' takes its remark from the dialog's bikoData; columns 2 and 3 here are
                ' ColKamokuKbn and ColBiko.
                FormController.Instance.ShowDialog(frmBase, Me, holderData)
                If shtChoseiKamokuList.Item(2, shtChoseiKamokuList.ActivePosition.Row).Text.Equals(shukeiKoumokuName) OrElse shtChoseiKamokuList.Item(2, shtChoseiKamokuList.ActivePosition.Row).Text.Equals(checkKoumokuName) Then
                    shtChoseiKamokuList.Item(3, shtChoseiKamokuList.ActivePosition.Row).Text = frmBase.bikoData
                End If
            End Using


        Catch ex As Exception

            UIUtil.ShowErrorMessage("調整科目詳細設定(ベース)画面の呼び出し処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    ''' <summary>
    ''' uclBaseFunction.F6KeyDown
    ''' </summary>
    Private Sub uclBaseFunction_F6KeyDown() Handles uclBaseFunction.F6KeyDown

        Try
            'シートの入力モードを制御する。
            shtChoseiKamokuList.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.HalfStartMode)
            If shtChoseiKamokuList.ActivePosition.Column = ColKamokuCode Then
                If CheckChoseiKamokuCode() Then
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_CfDuplicationChoseiKamoku")
                    shtChoseiKamokuList.Focus()
                    ' 空行でキーを押した時、セルフォーカスを1行上がる不具合修正します。
                    shtChoseiKamokuList.ActivePosition = shtChoseiKamokuList.ActivePosition
                    Exit Sub
                End If
            End If

            ' An existing blank-code row is reused: focus goes to its first column instead of
            ' adding another row.
            Dim emptyIndex As Integer = GetEmptyRowIndex()

            If emptyIndex <> -1 Then
                shtChoseiKamokuList.Focus()
                shtChoseiKamokuList.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, emptyIndex)
            Else
                shtChoseiKamokuList.Redraw = False

                ' The new last line takes row 0's cell formatting through CopyLine and then gets
                ' its own data row.
                shtChoseiKamokuList.Controller.AddLine()
                shtChoseiKamokuList.Controller.CopyLine(0, shtChoseiKamokuList.Rows.Count - 1)
                shtChoseiKamokuList.Rows(shtChoseiKamokuList.ActivePosition.Row + 1).Height = 20

                ' SetDataSet gives the new record a DisplayOrder one above the current last record
                ' and a ChoseiKamokuNaibuID one above the largest in the view; SetDefalutRow shows
                ' that same id in column 4.
                Dim defaultNaibuId As Integer = SetDataSet(shtChoseiKamokuList.Rows.Count - 1)
                SetDefalutRow(shtChoseiKamokuList.Rows.Count - 1, defaultNaibuId)
                shtChoseiKamokuList.Controller.InitCell()
                ' Passing the last index makes UpdateDisplayOrder skip renumbering and only
                ' restore the filter and the DisplayOrder ASC sort that SetDataSet changed.
                UpdateDisplayOrder(shtChoseiKamokuList.Rows.Count - 1)
                SetFunctionControl(shtChoseiKamokuList.ActivePosition.Row)

                shtChoseiKamokuList.Redraw = True

                ' Once Redraw is back on, the last row's code cell becomes active and the grid
                ' takes focus.
                shtChoseiKamokuList.ActivePosition = New GrapeCity.Win.ElTabelle.Position(ColKamokuCode, shtChoseiKamokuList.MaxRows - 1)
                shtChoseiKamokuList.Focus()
            End If

        Catch ex As Exception

            UIUtil.ShowErrorMessage("行追加ボタン押下処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    ''' <summary>
    ''' uclBaseFunction.F7KeyDown
    ''' </summary>
    Private Sub uclBaseFunction_F7KeyDown() Handles uclBaseFunction.F7KeyDown

        Try
            'シートの入力モードを制御する。
            shtChoseiKamokuList.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.HalfStartMode)

            If shtChoseiKamokuList.ActivePosition.Column = ColKamokuCode Then
                If CheckChoseiKamokuCode() Then
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_CfDuplicationChoseiKamoku")
                    shtChoseiKamokuList.Focus()
                    ' 空行でキーを押した時、セルフォーカスを1行上がる不具合修正します。
                    shtChoseiKamokuList.ActivePosition = shtChoseiKamokuList.ActivePosition
                    Exit Sub
                End If
            End If

            ' Inserts only while the grid holds focus, at the active row.
            If shtChoseiKamokuList.ContainsFocus Then
                shtChoseiKamokuList.Redraw = False

                shtChoseiKamokuList.Controller.InsertLine(shtChoseiKamokuList.ActivePosition.Row)
                Dim copyIndex As Integer = 0
                ' Formatting is copied from row 0, or from row 1 when inserting at the top,
                ' because row 0 is then the new line itself.
                If shtChoseiKamokuList.ActivePosition.Row = 0 Then
                    copyIndex = 1
                End If

                shtChoseiKamokuList.Controller.CopyLine(copyIndex, shtChoseiKamokuList.ActivePosition.Row)

                ' Captures the inserted line's editors so GridDefault can assign them back to that
                ' line after SetDefalutRow.
                SetCopySheetRowData(shtChoseiKamokuList.ActivePosition.Row)
                shtChoseiKamokuList.Rows(shtChoseiKamokuList.ActivePosition.Row).Height = 20
                ' SetDataSet(r) gives the new record view row r-1's DisplayOrder plus one, which
                ' ties with the record now below it, and the largest ChoseiKamokuNaibuID; the
                ' temporary sort DisplayOrder ASC, ChoseiKamokuNaibuID DESC puts it first in the
                ' tie, at view index r. Example: orders 1,2,3 with an insert at r=1 give the new
                ' record order 2 ahead of the old 2.
                Dim defaultNaibuId As Integer = SetDataSet(shtChoseiKamokuList.ActivePosition.Row)
                SetDefalutRow(shtChoseiKamokuList.ActivePosition.Row, defaultNaibuId)
                GridDefault(shtChoseiKamokuList.ActivePosition.Row)
                shtChoseiKamokuList.Controller.InitCell()

                ' After an insert the new line is never the last row, so UpdateDisplayOrder always
                ' renumbers here; in the example above the orders become 1,2,3,4.
                UpdateDisplayOrder(shtChoseiKamokuList.ActivePosition.Row)
                SetFunctionControl(shtChoseiKamokuList.ActivePosition.Row)

                shtChoseiKamokuList.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.LineHome)
                shtChoseiKamokuList.Redraw = True
                shtChoseiKamokuList.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.UpCell)
            End If

        Catch ex As Exception

            UIUtil.ShowErrorMessage("行挿入ボタン押下処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    ''' <summary>
    ''' uclBaseFunction.F8KeyDown
    ''' </summary>
    Private Sub uclBaseFunction_F8KeyDown() Handles uclBaseFunction.F8KeyDown

        Try
            'シートの入力モードを制御する。
            shtChoseiKamokuList.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.HalfStartMode)
            Dim ZaichoseiKamokuData As Zai.Fw.Data.ZaiCFChoseiKamokuData
            Dim logicGW As ServiceGateway.ZaiCfChoseiKamokuInputLogicGW
            Dim M_ZaiCFChoseiKamokuInyoSettei As Zai.Fw.Data.ZaiCFChoseiKamokuInyoSetteiData
            Dim InyoSettei_Count As Integer
            Dim M_ZaiCFKamokuInyoSettei As Zai.Fw.Data.ZaiCFKamokuInyoSetteiData
            Dim Use_Kamoku_Count As Integer
            Dim InyoCode As String
            Dim KamokuNaibuID As String

            ' The row index is taken before anything else moves the active cell.
            Dim activePosition As GrapeCity.Win.ElTabelle.Position = shtChoseiKamokuList.ActivePosition

            Dim arrayIndex As Integer = activePosition.Row

            logicGW = New ServiceGateway.ZaiCfChoseiKamokuInputLogicGW

            ' All current edits are written back and saved before the usage checks and the
            ' confirmation, so they are stored even when the delete is refused or declined.
            SetSheetToTable()

            ZaichoseiKamokuData = CType(choseiKamoku.Copy, Zai.Fw.Data.ZaiCFChoseiKamokuData)

            ' Blank-code rows are deleted only in the copy sent to the service; the live dataset
            ' keeps them so grid and view stay aligned.
            ZaichoseiKamokuData = DeleteEmptyRow(ZaichoseiKamokuData)

            logicGW.SetData(Me.UserContext, ZaichoseiKamokuData)

            ' Saved rows are marked unchanged. Rows in the Deleted state are left alone,
            ' because AcceptChanges on a deleted row would take it out of the table.
            ' Blank-code rows were not in the saved copy, so they keep their state.
            For Each M_ZaiCFChoseiKamokuDataRow As Zai.Fw.Data.ZaiCFChoseiKamokuData.M_ZaiCFChoseiKamokuRow In choseiKamoku.M_ZaiCFChoseiKamoku
                If M_ZaiCFChoseiKamokuDataRow.RowState <> DataRowState.Deleted AndAlso _
                    Not NullReplace.NStr(M_ZaiCFChoseiKamokuDataRow.Item(ChoseiKamokuCode)).Equals(String.Empty) Then
                    M_ZaiCFChoseiKamokuDataRow.AcceptChanges()
                End If
            Next

            M_ZaiCFKamokuInyoSettei = logicGW.GetDataKamokuInyoSettei(Me.UserContext)
            ' The usage lookups filter on the current ChoseiInputKbn and the row's
            ' ChoseiKamokuNaibuID read from grid column 4; an empty id matches records whose
            ' ShikibetsuKamokuNaibuID is NULL.
            InyoCode = uclChoseiInputKbn.Text
            KamokuNaibuID = String.Empty
            KamokuNaibuID = shtChoseiKamokuList.Item(4, arrayIndex).Text
            If Not KamokuNaibuID.Equals(String.Empty) Then
                M_ZaiCFKamokuInyoSettei.M_ZaiCFKamokuInyoSettei.DefaultView.RowFilter = ChoseiInputKbn & " = " & InyoCode & " AND ShikibetsuKamokuNaibuID = " & KamokuNaibuID
            Else
                M_ZaiCFKamokuInyoSettei.M_ZaiCFKamokuInyoSettei.DefaultView.RowFilter = ChoseiInputKbn & " = " & InyoCode & " AND ShikibetsuKamokuNaibuID IS NULL "
            End If

            Use_Kamoku_Count = M_ZaiCFKamokuInyoSettei.M_ZaiCFKamokuInyoSettei.DefaultView.Count

            M_ZaiCFKamokuInyoSettei.M_ZaiCFKamokuInyoSettei.DefaultView.RowFilter = String.Empty
            ' A referencing record in either usage table stops the delete with the same message.
            If Not Use_Kamoku_Count = 0 Then
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_CFInyoUse")
                Exit Sub
            End If

            M_ZaiCFChoseiKamokuInyoSettei = logicGW.GetDataChoseiKamokuInyoSettei(Me.UserContext)
            If Not KamokuNaibuID.Equals(String.Empty) Then
                M_ZaiCFChoseiKamokuInyoSettei.M_ZaiCFChoseiKamokuInyoSettei.DefaultView.RowFilter = "ShosaiChoseiInputKbn = " & InyoCode & " AND ShikibetsuKamokuNaibuID = " & KamokuNaibuID
            Else
                M_ZaiCFChoseiKamokuInyoSettei.M_ZaiCFChoseiKamokuInyoSettei.DefaultView.RowFilter = "ShosaiChoseiInputKbn = " & InyoCode & " AND ShikibetsuKamokuNaibuID is Null"
            End If

            InyoSettei_Count = M_ZaiCFChoseiKamokuInyoSettei.M_ZaiCFChoseiKamokuInyoSettei.DefaultView.Count
            M_ZaiCFChoseiKamokuInyoSettei.M_ZaiCFChoseiKamokuInyoSettei.DefaultView.RowFilter = String.Empty
            If Not InyoSettei_Count = 0 Then
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_CFInyoUse")
                Exit Sub
            End If

            shtChoseiKamokuList.Redraw = False


            ' The confirmation comes last, after the save and both usage checks.
            If UIUtil.ShowMessage(Me.UserContext, "Zai_Con_Delete") = Windows.Forms.DialogResult.Yes Then

                ' With a single grid row the record is deleted and SetSheetData rebuilds the grid,
                ' which, finding the view empty, adds a new default data row. Otherwise the record
                ' and its grid line are removed together to keep the index pairing.
                If shtChoseiKamokuList.Rows.Count = 1 Then

                    choseiKamoku.M_ZaiCFChoseiKamoku.DefaultView(arrayIndex).Row.Delete()
                    SetDefalutRow(arrayIndex, GetMaxNaibuId())
                    SetSheetData()
                Else

                    choseiKamoku.M_ZaiCFChoseiKamoku.DefaultView(arrayIndex).Row.Delete()
                    shtChoseiKamokuList.Controller.DeleteLine(arrayIndex)
                End If


                ' Renumbering is skipped when the removed row was the last one. Example: deleting
                ' index 1 of four rows leaves three, and UpdateDisplayOrder(1) renumbers them
                ' 1,2,3.
                If Not shtChoseiKamokuList.Rows.Count = arrayIndex Then
                    UpdateDisplayOrder(arrayIndex)
                End If

                SetFunctionControl(shtChoseiKamokuList.ActivePosition.Row)

            End If

            ' Redraw is restored whether or not the user confirmed.
            shtChoseiKamokuList.Redraw = True
            shtChoseiKamokuList.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.UpCell)
            shtChoseiKamokuList.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.HalfStartMode)

        Catch ex As Exception

            UIUtil.ShowErrorMessage("行削除ボタン押下処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    ''' <summary>
    ''' uclBaseFunction.F9KeyDown
    ''' </summary>
    Private Sub uclBaseFunction_F9KeyDown() Handles uclBaseFunction.F9KeyDown

        Try
            If shtChoseiKamokuList.ActivePosition.Column = ColKamokuCode Then
                If CheckChoseiKamokuCode() Then
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_CfDuplicationChoseiKamoku")
                    shtChoseiKamokuList.Focus()
                    ' 空行でキーを押した時、セルフォーカスを1行上がる不具合修正します。
                    shtChoseiKamokuList.ActivePosition = shtChoseiKamokuList.ActivePosition
                    Exit Sub
                End If
            End If

            shtChoseiKamokuList.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.HalfStartMode)

            ' Same blank-row prompt, write-back and save as Closing, so the output dialog reads
            ' stored data; declining abandons F9.
            If Not CheckNothingChoseiKamokuCode() Then

                If UIUtil.ShowMessage(Me.UserContext, "Zai_Con_CfDelChoseiShosai") = Windows.Forms.DialogResult.Yes Then

                    shtChoseiKamokuList.Redraw = False

                    For iRow As Integer = shtChoseiKamokuList.Rows.Count - 1 To 0 Step -1
                        If String.Empty.Equals(shtChoseiKamokuList.Item(ColKamokuCode, iRow).Text) Then
                            If shtChoseiKamokuList.Rows.Count = 1 Then
                                SetDefalutRow(iRow, GetMaxNaibuId())
                                choseiKamoku.M_ZaiCFChoseiKamoku.DefaultView(iRow).Row.Delete()
                            Else
                                choseiKamoku.M_ZaiCFChoseiKamoku.DefaultView(iRow).Row.Delete()
                                shtChoseiKamokuList.Controller.DeleteLine(iRow)
                            End If

                        End If
                    Next
                    shtChoseiKamokuList.Redraw = True

                Else
                    Exit Sub
                End If

            End If

            If Not choseiKamoku.M_ZaiCFChoseiKamoku.DefaultView.Count = 0 Then
                SetSheetToTable()
            End If

            If Not CheckNotSelectChoseiInputKbn() Then
                choseiKamoku.M_ZaiCFChoseiKamoku.DefaultView.RowFilter = ChoseiInputKbn & " <> " & NullReplace.NStr(uclChoseiInputKbn.Text)
                Dim cancelCount As Integer = 0
                For iRow As Integer = 0 To choseiKamoku.M_ZaiCFChoseiKamoku.DefaultView.Count - 1

                    If NullReplace.NStr(choseiKamoku.M_ZaiCFChoseiKamoku.DefaultView(iRow - cancelCount).Item(ChoseiKamokuCode)).Equals(String.Empty) Then
                        choseiKamoku.M_ZaiCFChoseiKamoku.RemoveM_ZaiCFChoseiKamokuRow(choseiKamoku.M_ZaiCFChoseiKamoku.DefaultView(iRow - cancelCount).Row)
                        cancelCount += 1
                    End If
                Next
                choseiKamoku.M_ZaiCFChoseiKamoku.DefaultView.RowFilter = ChoseiInputKbn & " = " & NullReplace.NStr(uclChoseiInputKbn.Text)
            End If

            Dim logicGW As New ServiceGateway.ZaiCfChoseiKamokuInputLogicGW

            logicGW.SetData(Me.UserContext, choseiKamoku)
            choseiKamoku.AcceptChanges()
            ' An emptied view is rebuilt before the dialog, as in F5.
            If choseiKamoku.M_ZaiCFChoseiKamoku.DefaultView.Count = 0 Then
                SetSheetData()
            End If

            ' The output dialog is modal and receives no holder data.
            Using frmOutput As New frmZaiCfChoseiKamokuOutput
                FormController.Instance.ShowDialog(frmOutput, Me, Nothing)
            End Using

        Catch ex As Exception

            UIUtil.ShowErrorMessage("出力指示画面呼び出し処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    ''' <summary>
    ''' uclBaseFunction.F10KeyDown
    ''' </summary>
    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown

        Try

            shtChoseiKamokuList.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.HalfStartMode)
            ' Only moves focus to the confirm button; no data changes.
            btnBaseAffirmation.Focus()

        Catch ex As Exception

            UIUtil.ShowErrorMessage("確認へボタン押下処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    ''' <summary>
    ''' uclBaseFunction.F12KeyDown
    ''' </summary>
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown

        Try

            shtChoseiKamokuList.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.HalfStartMode)

            ' Close raises the Closing handler, which validates and saves.
            Me.Close()

        Catch ex As Exception

            UIUtil.ShowErrorMessage("画面終了処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    Private Sub uclBaseFunction_SF2KeyDown() Handles uclBaseFunction.SF2KeyDown

        Try

            If shtChoseiKamokuList.ActivePosition.Column = ColKamokuCode Then
                If CheckChoseiKamokuCode() Then
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_CfDuplicationChoseiKamoku")
                    shtChoseiKamokuList.Focus()
                    shtChoseiKamokuList.ActivePosition = shtChoseiKamokuList.ActivePosition
                    Exit Sub
                End If
            End If

            ' Pages the selector's guide list forward; SF3 pages it back.
            uclChoseiInputKbn.PageScroll(True)
        Catch ex As Exception

            UIUtil.ShowErrorMessage("案内前進処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub uclBaseFunction_SF3KeyDown() Handles uclBaseFunction.SF3KeyDown

        Try

            If shtChoseiKamokuList.ActivePosition.Column = ColKamokuCode Then
                If CheckChoseiKamokuCode() Then
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_CfDuplicationChoseiKamoku")
                    shtChoseiKamokuList.Focus()
                    shtChoseiKamokuList.ActivePosition = shtChoseiKamokuList.ActivePosition
                    Exit Sub
                End If
            End If

            uclChoseiInputKbn.PageScroll(False)
        Catch ex As Exception

            UIUtil.ShowErrorMessage("案内後退処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub uclBaseFunction_SF6KeyDown() Handles uclBaseFunction.SF6KeyDown

        Try

            If shtChoseiKamokuList.ActivePosition.Column = ColKamokuCode Then
                If CheckChoseiKamokuCode() Then
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_CfDuplicationChoseiKamoku")
                    shtChoseiKamokuList.Focus()
                    shtChoseiKamokuList.ActivePosition = shtChoseiKamokuList.ActivePosition
                    Exit Sub
                End If
            End If

            ' Pages the grid rows, unlike SF2 and SF3 which page the selector's guide.
            shtChoseiKamokuList.Controller.PageScroll(True)
        Catch ex As Exception

            UIUtil.ShowErrorMessage("明細前進処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub uclBaseFunction_SF7KeyDown() Handles uclBaseFunction.SF7KeyDown

        Try

            If shtChoseiKamokuList.ActivePosition.Column = ColKamokuCode Then
                If CheckChoseiKamokuCode() Then
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_CfDuplicationChoseiKamoku")
                    shtChoseiKamokuList.Focus()
                    shtChoseiKamokuList.ActivePosition = shtChoseiKamokuList.ActivePosition
                    Exit Sub
                End If
            End If

            shtChoseiKamokuList.Controller.PageScroll(False)
        Catch ex As Exception

            UIUtil.ShowErrorMessage("明細後退処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    Private Sub uclBaseFunction_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown

        Try
            ' Closes all forms through FormController, each of which runs its own closing
            ' handling.
            FormController.Instance.AllClose()
        Catch ex As Exception

            UIUtil.ShowErrorMessage("システム全終了時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

#End Region

#Region "内部処理"

    ''' <summary>
    ''' 科目一覧シートデータの設定を行います。
    ''' </summary>
    Private Sub SetSheetData()

        shtChoseiKamokuList.Redraw = False

        ' Sets the shared view to the current ChoseiInputKbn in DisplayOrder, establishing the
        ' pairing of grid row i with view row i that SetSheetToTable and the function keys rely
        ' on.
        choseiKamoku.M_ZaiCFChoseiKamoku.DefaultView.RowFilter = ChoseiInputKbn & " = " & NullReplace.NStr(uclChoseiInputKbn.Text)

        choseiKamoku.M_ZaiCFChoseiKamoku.DefaultView.Sort = "DisplayOrder ASC"

        If choseiKamoku.M_ZaiCFChoseiKamoku.DefaultView.Count > 0 Then

            shtChoseiKamokuList.MaxRows = choseiKamoku.M_ZaiCFChoseiKamoku.DefaultView.Count
            shtChoseiKamokuList.Controller.InitCell()

            For iRow As Integer = 0 To choseiKamoku.M_ZaiCFChoseiKamoku.DefaultView.Count - 1

                ' Each row first takes row 0's formatting, including the combo that SetComboBox
                ' filled, then gets its values and per-column editor limits.
                shtChoseiKamokuList.Controller.CopyLine(0, iRow)
                ' Stored codes are shown zero-padded to four characters.
                shtChoseiKamokuList.Item(ColKamokuCode, iRow).Text = CheckChoseiCode(NullReplace.NStr((choseiKamoku.M_ZaiCFChoseiKamoku.DefaultView(iRow).Item(ChoseiKamokuCode))))
                shtChoseiKamokuList.Item(ColKamokuCode, iRow).ImeMode = Windows.Forms.ImeMode.Off
                Dim editorChoseiKamokuList As GrapeCity.Win.ElTabelle.Editors.TextEditor = CType(shtChoseiKamokuList.Item(ColKamokuCode, iRow).Editor, GrapeCity.Win.ElTabelle.Editors.TextEditor)
                ' Limits count bytes: 4 for the code, 40 for the name and 60 for the remark;
                ' SetDefalutRow applies the same limits.
                editorChoseiKamokuList.LengthAsByte = True
                editorChoseiKamokuList.MaxLength = 4
                shtChoseiKamokuList.Item(ColKamokuCode, iRow).Editor = editorChoseiKamokuList
                shtChoseiKamokuList.Item(ColKamokuName, iRow).Text = NullReplace.NStr(choseiKamoku.M_ZaiCFChoseiKamoku.DefaultView(iRow).Item(ChoseiKamokuName))
                shtChoseiKamokuList.Item(ColKamokuName, iRow).ImeMode = Windows.Forms.ImeMode.Hiragana
                editorChoseiKamokuList = CType(shtChoseiKamokuList.Item(ColKamokuName, iRow).Editor, GrapeCity.Win.ElTabelle.Editors.TextEditor)
                editorChoseiKamokuList.LengthAsByte = True
                editorChoseiKamokuList.MaxLength = 40
                shtChoseiKamokuList.Item(ColKamokuName, iRow).Editor = editorChoseiKamokuList
                shtChoseiKamokuList.Item(ColKamokuKbn, iRow).Text = ConvertChoseiKamokuKbnToName(NullReplace.NStr(choseiKamoku.M_ZaiCFChoseiKamoku.DefaultView(iRow).Item(ChoseiKamokuKbn)))
                shtChoseiKamokuList.Item(ColBiko, iRow).Text = NullReplace.NStr(choseiKamoku.M_ZaiCFChoseiKamoku.DefaultView(iRow).Item(Biko))
                shtChoseiKamokuList.Item(ColBiko, iRow).ImeMode = Windows.Forms.ImeMode.Hiragana
                editorChoseiKamokuList = CType(shtChoseiKamokuList.Item(ColBiko, iRow).Editor, GrapeCity.Win.ElTabelle.Editors.TextEditor)
                editorChoseiKamokuList.LengthAsByte = True
                editorChoseiKamokuList.MaxLength = 60
                shtChoseiKamokuList.Item(ColBiko, iRow).Editor = editorChoseiKamokuList
                ' Column 4 carries the record's ChoseiKamokuNaibuID for F8's usage lookup.
                shtChoseiKamokuList.Item(ColKamokuNaibuID, iRow).Text = NullReplace.NStr(choseiKamoku.M_ZaiCFChoseiKamoku.DefaultView(iRow).Item(ChoseiKamokuNaibuID))

                'Sheet領域の設定
                SetSheetArea(NullReplace.NStr(choseiKamoku.M_ZaiCFChoseiKamoku.DefaultView(iRow).Item(ChoseiKamokuKbn)), _
                             NullReplace.NBool(choseiKamoku.M_ZaiCFChoseiKamoku.DefaultView(iRow).Item(DeleteKahiKbn)), iRow)
                ' Recolors the whole grid, not just row iRow.
                GetChoseiColKamokuKbnColor()

            Next
        Else

            ' With no records for this ChoseiInputKbn, the grid keeps one row backed by a new data
            ' row with DisplayOrder 1, reset to defaults with restored editors; SetComboBox then
            ' refills row 0's combo.
            shtChoseiKamokuList.MaxRows = 1
            Dim defaultNaibuId As Integer = SetDataSet(0)
            GridDefault(0)
            SetDefalutRow(0, defaultNaibuId)
            SetComboBox()

            SetFunctionControl(0)
            shtChoseiKamokuList.Rows(0).Lock = False
            GetChoseiColKamokuKbnColor()
        End If

        shtChoseiKamokuList.Rows.SetAllRowsHeight(20)
        shtChoseiKamokuList.Controller.InitCell()
        shtChoseiKamokuList.Redraw = True
        ' Ends with the first unlocked cell active, or with focus on the confirm button if every
        ' cell is locked.
        SetFocusFirstCell()


    End Sub

    ''' <summary>
    ''' シートの領域設定
    ''' </summary>
    ''' <param name="choseiKamokuKbn">区分.</param>
    ''' <param name="deleteKahiKbn">削除可否区分.</param>
    ''' <param name="rowIndex">行番号.</param>
    Private Sub SetSheetArea(ByVal choseiKamokuKbn As String, ByVal deleteKahiKbn As Boolean, ByVal rowIndex As Integer)

        ' The row is unlocked first so the rules below start from a clean state.
        shtChoseiKamokuList.Rows(rowIndex).Lock = False

        ' Kinds 0 and 1 with DeleteKahiKbn false lock code, name and kind, leaving the remark
        ' editable. Kinds 2 and 3 lock the whole row when DeleteKahiKbn is false and only the
        ' remark when it is true; that remark is then set from F5's dialog. Any other kind leaves
        ' the row unlocked.
        Select Case choseiKamokuKbn
            Case "0", "1"
                If Not deleteKahiKbn Then
                    shtChoseiKamokuList.Item(ColKamokuCode, rowIndex).Lock = True
                    shtChoseiKamokuList.Item(ColKamokuName, rowIndex).Lock = True
                    shtChoseiKamokuList.Item(ColKamokuKbn, rowIndex).Lock = True
                End If

            Case "2", "3"
                If Not deleteKahiKbn Then
                    shtChoseiKamokuList.Rows(rowIndex).Lock = True
                Else
                    shtChoseiKamokuList.Item(ColBiko, rowIndex).Lock = True
                End If
        End Select

    End Sub

    ''' <summary>
    ''' 調整科目 科目の背景色を取る
    ''' </summary>
    Private Sub GetChoseiColKamokuKbnColor()

        ' Recolors every row in columns 0 to ColBiko: unlocked cells white, locked remark cells in
        ' one fixed color and other locked cells in another.
        For i As Integer = 0 To shtChoseiKamokuList.Rows.Count - 1
            For j As Integer = 0 To ColBiko
                Dim chosei As GrapeCity.Win.ElTabelle.Cell = shtChoseiKamokuList.Item(j, i)
                If Not shtChoseiKamokuList.Item(j, i).Lock Then
                    chosei.BackColor = Color.White
                ElseIf shtChoseiKamokuList.Item(j, i).Lock Then
                    If j = 3 Then
                        chosei.BackColor = Color.FromArgb(CType(241, Byte), CType(239, Byte), CType(226, Byte))
                    Else
                        chosei.BackColor = Color.FromArgb(CType(220, Byte), CType(210, Byte), CType(255, Byte))
                    End If

                End If
            Next
        Next
    End Sub
    ''' <summary>
    ''' 調整科目 科目ののコンバート
    ''' </summary>
    Private Function ConvertChoseiKamokuKbnNameToKbn(ByVal choseiKamokuKbnName As String) As String

        ' Maps the display names loaded by SetComboBox back to codes 0 to 3. Text matching none of
        ' them returns Nothing, and if two names were equal the first Case wins.
        Select Case choseiKamokuKbnName
            Case inyoKoumokuName
                Return "0"

            Case inputKoumokuName
                Return "1"

            Case shukeiKoumokuName
                Return "2"

            Case checkKoumokuName
                Return "3"
        End Select

    End Function
    ''' <summary>
    ''' コンバートの逆処理
    ''' </summary>
    Private Function ConvertChoseiKamokuKbnToName(ByVal choseiKamokuKbn As String) As String
        ' Inverse of ConvertChoseiKamokuKbnNameToKbn; codes other than 0 to 3 give Nothing.
        Select Case choseiKamokuKbn
            Case "0"
                Return inyoKoumokuName

            Case "1"
                Return inputKoumokuName

            Case "2"
                Return shukeiKoumokuName

            Case "3"
                Return checkKoumokuName

        End Select
    End Function

    ''' <summary>
    ''' ファンクションキーの設定
    ''' </summary>
    ''' <param name="rowIndex">行番号.</param>
    Private Sub SetFunctionControl(ByVal rowIndex As Integer)

        ' Returns at once while a ChoseiInputKbn switch has suppressed it.
        If setFunctionCancelFlg = True Then
            Exit Sub
        End If

        ' Without grid focus F5 to F8 are all disabled and blank.
        If Not shtChoseiKamokuList.Focused Then
            uclBaseFunction.F5Enabled = False
            uclBaseFunction.F5KeyText = String.Empty
            uclBaseFunction.F6Enabled = False
            uclBaseFunction.F6KeyText = String.Empty

            uclBaseFunction.F7Enabled = False
            uclBaseFunction.F7KeyText = String.Empty

            uclBaseFunction.F8Enabled = False
            uclBaseFunction.F8KeyText = String.Empty
            Exit Sub
        End If

        ' F5 is offered except for kind 1, and F6 and F7 always. A blank code disables F5 and
        ' always allows F8; a coded row allows F8 only when its view row's DeleteKahiKbn is true.
        If "1" = ConvertChoseiKamokuKbnNameToKbn(shtChoseiKamokuList.Item(ColKamokuKbn, rowIndex).Text) Then
            uclBaseFunction.F5Enabled = False
            uclBaseFunction.F5KeyText = String.Empty
        Else
            uclBaseFunction.F5Enabled = True
            uclBaseFunction.F5KeyText = "詳細設定"
        End If
        uclBaseFunction.F6Enabled = True
        uclBaseFunction.F6KeyText = "行追加"

        uclBaseFunction.F7Enabled = True
        uclBaseFunction.F7KeyText = "行挿入"

        If shtChoseiKamokuList.Item(ColKamokuCode, rowIndex).Text.Equals(String.Empty) Then
            uclBaseFunction.F5Enabled = False
            uclBaseFunction.F5KeyText = String.Empty
            uclBaseFunction.F8Enabled = True
            uclBaseFunction.F8KeyText = "行削除"
        Else
            ' Reads the view row with the same index as the grid row, so it needs grid and view
            ' aligned.
            If CBool(choseiKamoku.M_ZaiCFChoseiKamoku.DefaultView(rowIndex).Item(DeleteKahiKbn)) Then
                uclBaseFunction.F8Enabled = True
                uclBaseFunction.F8KeyText = "行削除"
            Else
                uclBaseFunction.F8Enabled = False
                uclBaseFunction.F8KeyText = String.Empty

            End If
        End If

    End Sub

    ''' <summary>
    ''' 調整入力区分による、F2.F3コンットロールの表示.
    ''' </summary>
    Private Sub SetuclFunctionControl()

        ' F2 and F3 are enabled exactly when the selector reports a previous or next
        ' ChoseiInputKbn.
        If uclChoseiInputKbn.GetPrevInputKbn() Is Nothing Then
            uclBaseFunction.F2Enabled = False
            uclBaseFunction.F2KeyText = String.Empty
        Else
            uclBaseFunction.F2Enabled = True
            uclBaseFunction.F2KeyText = "前へ"
        End If

        If uclChoseiInputKbn.GetNextInputKbn() Is Nothing Then
            uclBaseFunction.F3Enabled = False
            uclBaseFunction.F3KeyText = String.Empty
        Else
            uclBaseFunction.F3Enabled = True
            uclBaseFunction.F3KeyText = "次へ"
        End If

    End Sub

    ''' <summary>
    ''' 各行においてデフォルト値の設定を行います。
    ''' </summary>
    ''' <param name="rowIndex">行番号</param>
    Private Sub SetDefalutRow(ByVal rowIndex As Integer, ByVal kamokuNaibuID As Integer)

        ' Resets only the grid cells; the data row keeps its own values until SetSheetToTable
        ' copies these texts in. The kind shows the kind-0 name and the remark the default text,
        ' while SetDataSet stores kind 0 with an empty remark.
        shtChoseiKamokuList.Item(ColKamokuCode, rowIndex).Text = String.Empty
        shtChoseiKamokuList.Item(ColKamokuCode, rowIndex).ImeMode = Windows.Forms.ImeMode.Off
        Dim editorChoseiKamokuList As GrapeCity.Win.ElTabelle.Editors.TextEditor
        editorChoseiKamokuList = CType(shtChoseiKamokuList.Item(ColKamokuCode, rowIndex).Editor, GrapeCity.Win.ElTabelle.Editors.TextEditor)
        editorChoseiKamokuList.LengthAsByte = True
        editorChoseiKamokuList.MaxLength = 4
        shtChoseiKamokuList.Item(ColKamokuCode, rowIndex).Editor = editorChoseiKamokuList

        shtChoseiKamokuList.Item(ColKamokuName, rowIndex).Text = String.Empty
        shtChoseiKamokuList.Item(ColKamokuName, rowIndex).ImeMode = Windows.Forms.ImeMode.Hiragana
        editorChoseiKamokuList = CType(shtChoseiKamokuList.Item(ColKamokuName, rowIndex).Editor, GrapeCity.Win.ElTabelle.Editors.TextEditor)
        editorChoseiKamokuList.LengthAsByte = True
        editorChoseiKamokuList.MaxLength = 40
        shtChoseiKamokuList.Item(ColKamokuName, rowIndex).Editor = editorChoseiKamokuList

        shtChoseiKamokuList.Item(ColKamokuKbn, rowIndex).Text = inyoKoumokuName
        shtChoseiKamokuList.Item(ColBiko, rowIndex).Text = DefaultInyoKoumokuBiko
        shtChoseiKamokuList.Item(ColBiko, rowIndex).ImeMode = Windows.Forms.ImeMode.Hiragana
        editorChoseiKamokuList = CType(shtChoseiKamokuList.Item(ColBiko, rowIndex).Editor, GrapeCity.Win.ElTabelle.Editors.TextEditor)
        editorChoseiKamokuList.LengthAsByte = True
        editorChoseiKamokuList.MaxLength = 60
        shtChoseiKamokuList.Item(ColBiko, rowIndex).Editor = editorChoseiKamokuList

        ' The id goes to column 4, where F8 reads it.
        shtChoseiKamokuList.Item(ColKamokuNaibuID, rowIndex).Text = NullReplace.NStr(kamokuNaibuID)
        shtChoseiKamokuList.Rows(rowIndex).Lock = False

        GetChoseiColKamokuKbnColor()

    End Sub


    ''' <summary>
    ''' 行追加と行挿入に新規行分のデーターセットの設定
    ''' </summary>
    ''' <param name="rowCount">choseiKamoku数 + 1.</param>
    ''' <returns>追加した行のChoseiKamokuNaibuID</returns>
    Private Function SetDataSet(ByVal rowCount As Integer) As Integer

        Dim rowZaiChoseiKamoku As Zai.Fw.Data.ZaiCFChoseiKamokuData.M_ZaiCFChoseiKamokuRow

        rowZaiChoseiKamoku = choseiKamoku.M_ZaiCFChoseiKamoku.NewM_ZaiCFChoseiKamokuRow

        ' JimushoID and NaibuID come from the user context, ChoseiInputKbn from the selector text.
        rowZaiChoseiKamoku.JimushoID = Me.UserContext.JimushoID
        rowZaiChoseiKamoku.NaibuID = Me.UserContext.Komonsaki.NaibuID
        rowZaiChoseiKamoku.ChoseiInputKbn = NullReplace.NStr(uclChoseiInputKbn.Text)
        ' The new id is one above the largest ChoseiKamokuNaibuID in the view as it is filtered at
        ' this moment.
        rowZaiChoseiKamoku.ChoseiKamokuNaibuID = GetMaxNaibuId()
        '0から加算の順番
        If rowCount > 0 Then
            ' rowCount is the grid index the new record will take; its order follows view row
            ' rowCount-1, and index 0 gets order 1.
            rowZaiChoseiKamoku.DisplayOrder = CInt(choseiKamoku.M_ZaiCFChoseiKamoku.DefaultView(rowCount - 1).Item("DisplayOrder")) + 1
        Else
            rowZaiChoseiKamoku.DisplayOrder = rowCount + 1
        End If

        rowZaiChoseiKamoku.ChoseiKamokuCode = String.Empty
        rowZaiChoseiKamoku.ChoseiKamokuName = String.Empty
        rowZaiChoseiKamoku.ChoseiKamokuKbn = "0"
        ' New records are deletable, so SetSheetArea never locks their code and name and F8 stays
        ' available after a code is entered.
        rowZaiChoseiKamoku.DeleteKahiKbn = True
        rowZaiChoseiKamoku.Biko = String.Empty
        rowZaiChoseiKamoku.Kingaku = Decimal.Zero

        choseiKamoku.M_ZaiCFChoseiKamoku.AddM_ZaiCFChoseiKamokuRow(rowZaiChoseiKamoku)
        choseiKamoku.M_ZaiCFChoseiKamoku.DefaultView.RowFilter = ChoseiInputKbn & " = " & NullReplace.NStr(uclChoseiInputKbn.Text)
        ' The secondary sort by ChoseiKamokuNaibuID descending puts the new record ahead of an
        ' existing one with the same DisplayOrder; the sort stays until UpdateDisplayOrder or a
        ' later SetSheetData resets it.
        choseiKamoku.M_ZaiCFChoseiKamoku.DefaultView.Sort = "DisplayOrder ASC ,ChoseiKamokuNaibuID DESC "

        Return rowZaiChoseiKamoku.ChoseiKamokuNaibuID

    End Function

    ''' <summary>
    ''' 表示順を更新する。
    ''' </summary>
    ''' <param name="rowIndex">指定行index.</param>
    Private Sub UpdateDisplayOrder(ByVal rowIndex As Integer)

        ' Unless rowIndex is the last grid row, renumbers every current-ChoseiInputKbn record from
        ' 1 in the present view order. Table.Select returns a fixed array, so changing
        ' DisplayOrder does not reorder the rows being walked.
        If rowIndex <> shtChoseiKamokuList.Rows.Count - 1 Then
            Dim order As Integer = 0
            For Each rowZaiChoseiKamoku As Zai.Fw.Data.ZaiCFChoseiKamokuData.M_ZaiCFChoseiKamokuRow In choseiKamoku.M_ZaiCFChoseiKamoku.Select(choseiKamoku.M_ZaiCFChoseiKamoku.DefaultView.RowFilter, _
                                                                                                                                                 choseiKamoku.M_ZaiCFChoseiKamoku.DefaultView.Sort)
                order += 1
                rowZaiChoseiKamoku.DisplayOrder = order
            Next
        End If

        ' Leaves the view in the standard filter and DisplayOrder ASC sort.
        choseiKamoku.M_ZaiCFChoseiKamoku.DefaultView.RowFilter = ChoseiInputKbn & " = " & NullReplace.NStr(uclChoseiInputKbn.Text)
        choseiKamoku.M_ZaiCFChoseiKamoku.DefaultView.Sort = "DisplayOrder ASC"

    End Sub

    ''' <summary>
    ''' コンボボックスの入力内容を設定します。
    ''' </summary>
    Private Sub SetComboBox()

        Dim comboEditor As GrapeCity.Win.ElTabelle.Editors.ComboBoxEditor
        ' Only row 0's combo editor is filled; other rows get it through CopyLine(0, row).
        comboEditor = CType(shtChoseiKamokuList.Item(ColKamokuKbn, 0).Editor, GrapeCity.Win.ElTabelle.Editors.ComboBoxEditor)
        comboEditor.Items.Clear()

        ' Each name becomes a combo item in table order, and KbnNameItemID 0 to 3 picks the name
        ' field it sets; other ids add items without setting a field.
        For Each rowZaiKbnNameInfo As Zai.Fw.Data.ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow In zaiKbnNameInfo.M_ZaiKbnNameInfo.Select

            comboEditor.Items.Add(rowZaiKbnNameInfo.KbnNameItemName1)

            Select Case rowZaiKbnNameInfo.KbnNameItemID

                Case "0"
                    inyoKoumokuName = rowZaiKbnNameInfo.KbnNameItemName1

                Case "1"
                    inputKoumokuName = rowZaiKbnNameInfo.KbnNameItemName1

                Case "2"
                    shukeiKoumokuName = rowZaiKbnNameInfo.KbnNameItemName1

                Case "3"
                    checkKoumokuName = rowZaiKbnNameInfo.KbnNameItemName1

            End Select

        Next
        ' Assigned back to row 0 so the cell uses the refilled editor.
        shtChoseiKamokuList.Item(ColKamokuKbn, 0).Editor = comboEditor

    End Sub

    ''' <summary>
    ''' データセットへのセット
    ''' </summary>
    Private Sub SetSheetToTable()

        ' Copies each grid row into the view row with the same index, assigning a field only when
        ' the text differs. It needs the view still filtered to the ChoseiInputKbn whose rows are
        ' on screen and sorted like the grid.
        For iRow As Integer = 0 To shtChoseiKamokuList.Rows.Count - 1

            If Not shtChoseiKamokuList.Item(ColKamokuCode, iRow).Text.Equals(NullReplace.NStr(choseiKamoku.M_ZaiCFChoseiKamoku.DefaultView(iRow).Item(ChoseiKamokuCode))) Then
                choseiKamoku.M_ZaiCFChoseiKamoku.DefaultView(iRow).Item(ChoseiKamokuCode) = shtChoseiKamokuList.Item(ColKamokuCode, iRow).Text
            End If

            If Not shtChoseiKamokuList.Item(ColKamokuName, iRow).Text.Equals(NullReplace.NStr(choseiKamoku.M_ZaiCFChoseiKamoku.DefaultView(iRow).Item(ChoseiKamokuName))) Then
                choseiKamoku.M_ZaiCFChoseiKamoku.DefaultView(iRow).Item(ChoseiKamokuName) = shtChoseiKamokuList.Item(ColKamokuName, iRow).Text
            End If

            ' The combo text is turned back into its code before comparing.
            If Not ConvertChoseiKamokuKbnNameToKbn(shtChoseiKamokuList.Item(ColKamokuKbn, iRow).Text).Equals(NullReplace.NStr(choseiKamoku.M_ZaiCFChoseiKamoku.DefaultView(iRow).Item(ChoseiKamokuKbn))) Then
                choseiKamoku.M_ZaiCFChoseiKamoku.DefaultView(iRow).Item(ChoseiKamokuKbn) = ConvertChoseiKamokuKbnNameToKbn(shtChoseiKamokuList.Item(ColKamokuKbn, iRow).Text)

            End If

            If Not shtChoseiKamokuList.Item(ColBiko, iRow).Text.Equals(NullReplace.NStr(choseiKamoku.M_ZaiCFChoseiKamoku.DefaultView(iRow).Item(Biko))) Then
                choseiKamoku.M_ZaiCFChoseiKamoku.DefaultView(iRow).Item(Biko) = shtChoseiKamokuList.Item(ColBiko, iRow).Text
            End If

        Next

    End Sub

    ''' <summary>
    ''' シートから前の項目がフォーカス遷移可能かをチェックします。
    ''' </summary>
    ''' <returns>boolean.</returns>
    Private Function IsPreviousKey() As Boolean

        Dim columnIndex As Integer

        ' First scans the cells left of the active one in its row, then every editable column of
        ' each earlier row; any unlocked cell means Shift+Enter or Shift+Tab stays in the grid.
        For columnIndex = 0 To shtChoseiKamokuList.ActivePosition.Column - 1

            If Not shtChoseiKamokuList.Item(columnIndex, shtChoseiKamokuList.ActivePosition.Row).Lock Then

                Return True
            End If
        Next

        Dim rowIndex As Integer
        Dim indexInner As Integer

        For rowIndex = 0 To shtChoseiKamokuList.ActivePosition.Row - 1
            For indexInner = 0 To ColBiko
                If Not shtChoseiKamokuList.Item(indexInner, rowIndex).Lock Then
                    Return True
                End If
            Next
        Next

        Return False
    End Function

    ''' <summary>
    ''' シートから後の項目がフォーカス遷移可能かをチェックします。
    ''' </summary>
    ''' <returns>boolean.</returns>
    Private Function IsNextKey() As Boolean

        Dim columnIndex As Integer

        ' Same scan forward: cells right of the active one, then every later row.
        For columnIndex = shtChoseiKamokuList.ActivePosition.Column + 1 To ColBiko

            If Not shtChoseiKamokuList.Item(columnIndex, shtChoseiKamokuList.ActivePosition.Row).Lock Then

                Return True
            End If
        Next

        Dim rowIndex As Integer
        Dim indexInner As Integer

        For rowIndex = shtChoseiKamokuList.ActivePosition.Row + 1 To shtChoseiKamokuList.Rows.Count - 1
            For indexInner = 0 To ColBiko
                If Not shtChoseiKamokuList.Item(indexInner, rowIndex).Lock Then
                    Return True
                End If
            Next
        Next

        Return False
    End Function

    ''' <summary>
    ''' 科目コード重複チェック
    ''' </summary>
    ''' <returns>科目コードの重複がある場合は「true」を返します。</returns>
    Private Function CheckChoseiKamokuCode() As Boolean
        Dim findCount As Integer
        Dim findRows As Zai.Fw.Data.ZaiCFChoseiKamokuData.M_ZaiCFChoseiKamokuRow()
        Dim filterSTR As String

        ' An empty active code is never a duplicate. Otherwise another grid row with the same text
        ' counts as one; the active row itself is skipped.
        For iRow As Integer = 0 To shtChoseiKamokuList.Rows.Count - 1

            If Not shtChoseiKamokuList.Item(ColKamokuCode, shtChoseiKamokuList.ActivePosition.Row).Text.Equals(String.Empty) Then

                If shtChoseiKamokuList.Item(ColKamokuCode, iRow).Text.Equals(shtChoseiKamokuList.Item(ColKamokuCode, shtChoseiKamokuList.ActivePosition.Row).Text) Then
                    If iRow <> shtChoseiKamokuList.ActivePosition.Row Then
                        Return True
                    End If
                End If
            End If
        Next

        ' Other ChoseiInputKbn values are checked in the table, the current one in the grid, whose
        ' text can be newer than its data rows, so a code must be unique across all of them.
        ' Apostrophes are doubled so a code containing one still forms a valid quoted filter
        ' literal.
        If Not shtChoseiKamokuList.Item(ColKamokuCode, shtChoseiKamokuList.ActivePosition.Row).Text.Equals(String.Empty) Then
            filterSTR = ChoseiInputKbn & " <> " & uclChoseiInputKbn.Text & " And " & ChoseiKamokuCode & " = " & "'" & shtChoseiKamokuList.Item(ColKamokuCode, shtChoseiKamokuList.ActivePosition.Row).Text.Replace("'", "''") & "'"

            ' Select returns current rows only, so records already deleted from the table do not
            ' count.
            findRows = CType(choseiKamoku.M_ZaiCFChoseiKamoku.Select(filterSTR), Zai.Fw.Data.ZaiCFChoseiKamokuData.M_ZaiCFChoseiKamokuRow())
            findCount = findRows.Length

            If findCount >= 1 Then
                Return True
            End If
        End If

        Return False

    End Function

    ''' <summary>
    ''' 空を判断。
    ''' </summary>
    ''' <returns>科目コードが空の行がない場合は「true」を返します。</returns>
    Private Function CheckNothingChoseiKamokuCode() As Boolean

        ' Returns False at the first grid row with an empty code, True when none is empty.
        For iRow As Integer = 0 To shtChoseiKamokuList.Rows.Count - 1

            If String.Empty.Equals(shtChoseiKamokuList.Item(ColKamokuCode, iRow).Text) Then
                Return False
            End If

        Next
        Return True

    End Function

    ''' <summary>
    ''' テーブル中、科目コードがない場合は「true」を返します。
    ''' </summary>
    ''' <returns>テーブル中、科目コードがない場合は「true」を返します。</returns>
    Private Function CheckNothingChoseiKamokuCodeFromTableAll() As Boolean

        ' Checks every row of the table, across all ChoseiInputKbn values, and returns False at
        ' the first empty or null code.
        For iRow As Integer = 0 To choseiKamoku.M_ZaiCFChoseiKamoku.Rows.Count - 1

            If String.Empty.Equals(NullReplace.NStr(choseiKamoku.M_ZaiCFChoseiKamoku.Rows(iRow).Item(ChoseiKamokuCode))) Then
                Return False
            End If

        Next

        Return True

    End Function

    ''' <summary>
    ''' テーブル中、選択対象外があるか存在確認します。
    ''' </summary>
    ''' <returns>選択対象外に科目コードが空の行がない場合は「true」を返します。</returns>
    Private Function CheckNotSelectChoseiInputKbn() As Boolean

        ' Filters the shared view to the other ChoseiInputKbn values and returns False if any of
        ' those records has a blank code. Both exits set the filter back to the current value; the
        ' sort is left as it was.
        choseiKamoku.M_ZaiCFChoseiKamoku.DefaultView.RowFilter = ChoseiInputKbn & " <> " & NullReplace.NStr(uclChoseiInputKbn.Text)

        For jRow As Integer = 0 To choseiKamoku.M_ZaiCFChoseiKamoku.DefaultView.Count - 1
            If String.Empty.Equals(NullReplace.NStr(choseiKamoku.M_ZaiCFChoseiKamoku.DefaultView(jRow).Item(ChoseiKamokuCode))) Then

                choseiKamoku.M_ZaiCFChoseiKamoku.DefaultView.RowFilter = ChoseiInputKbn & " = " & NullReplace.NStr(uclChoseiInputKbn.Text)
                Return False
            End If
        Next
        choseiKamoku.M_ZaiCFChoseiKamoku.DefaultView.RowFilter = ChoseiInputKbn & " = " & NullReplace.NStr(uclChoseiInputKbn.Text)
        Return True

    End Function

    ''' <summary>
    ''' フォーカス行が無効する時、有効行を自動に設定します。
    ''' </summary>
    Private Sub SetFocusFirstCell()

        ' Row by row, the first unlocked cell in columns 0 to ColBiko becomes active; a fully
        ' locked grid sends focus to the confirm button.
        For iRow As Integer = 0 To shtChoseiKamokuList.Rows.Count - 1
            For jColumn As Integer = 0 To ColBiko
                If Not shtChoseiKamokuList.Item(jColumn, iRow).Lock Then
                    shtChoseiKamokuList.ActivePosition = New GrapeCity.Win.ElTabelle.Position(jColumn, iRow)
                    Exit Sub
                End If
            Next
        Next
        btnBaseAffirmation.Focus()
    End Sub

    ''' <summary>
    ''' フォーカス行が無効する時、有効行を自動に設定します。
    ''' </summary>
    Private Sub SetFocusLastCell()

        Dim logicalPosition As New GrapeCity.Win.ElTabelle.Position

        ' Scans every cell and keeps the last unlocked one; when none is found, focus goes back to
        ' the selector.
        For iRow As Integer = 0 To shtChoseiKamokuList.Rows.Count - 1
            For jColumn As Integer = 0 To ColBiko
                If Not shtChoseiKamokuList.Item(jColumn, iRow).Lock Then
                    logicalPosition = New GrapeCity.Win.ElTabelle.Position(jColumn, iRow)
                End If

            Next
        Next

        If Not logicalPosition.IsEmpty Then
            shtChoseiKamokuList.ActivePosition = logicalPosition
        Else
            uclChoseiInputKbn.Focus()
        End If

    End Sub
    ''' <summary>
    ''' GetNextMaxNaibuId
    ''' </summary>
    ''' <returns>Integer</returns>
    Private Function GetMaxNaibuId() As Integer

        Dim ChoseiKamokuId As Integer = 0

        ' Takes the maximum over the view's current rows only, so its scope follows whatever
        ' RowFilter is set. Example: ids 3, 7 and 5 give 8; an empty view gives 1.
        For i As Integer = 0 To choseiKamoku.M_ZaiCFChoseiKamoku.DefaultView.Count - 1

            If ChoseiKamokuId < CInt(choseiKamoku.M_ZaiCFChoseiKamoku.DefaultView(i).Item(ChoseiKamokuNaibuID)) Then
                ChoseiKamokuId = CInt(choseiKamoku.M_ZaiCFChoseiKamoku.DefaultView(i).Item(ChoseiKamokuNaibuID))
            End If

        Next

        Return ChoseiKamokuId + 1

    End Function

    Private Sub SetCopySheetRowData(Optional ByVal rowIndex As Integer = 0)

        ' Stores references to the given row's editors and the kind cell's font for later use by
        ' GridDefault.
        copyKamokuCodeEditor = CType(shtChoseiKamokuList.Item(ColKamokuCode, rowIndex).Editor, GrapeCity.Win.ElTabelle.Editors.TextEditor)
        copyKamokuNameEditor = CType(shtChoseiKamokuList.Item(ColKamokuName, rowIndex).Editor, GrapeCity.Win.ElTabelle.Editors.TextEditor)
        copyKamokuKbnComboBox = CType(shtChoseiKamokuList.Item(ColKamokuKbn, rowIndex).Editor, GrapeCity.Win.ElTabelle.Editors.ComboBoxEditor)
        copyComboBoxFont = shtChoseiKamokuList.Item(ColKamokuKbn, rowIndex).Font
        copyBikoEditor = CType(shtChoseiKamokuList.Item(ColBiko, rowIndex).Editor, GrapeCity.Win.ElTabelle.Editors.TextEditor)


    End Sub

    ''' <summary>
    ''' GridDefault
    ''' </summary>
    ''' <param name="rowIndex"></param>
    Private Sub GridDefault(ByVal rowIndex As Integer)

        ' Puts back the editors that SetCopySheetRowData last captured, sets height 20 and
        ' reinitializes the cells.
        shtChoseiKamokuList.Item(ColKamokuCode, rowIndex).Editor = copyKamokuCodeEditor
        shtChoseiKamokuList.Item(ColKamokuName, rowIndex).Editor = copyKamokuNameEditor
        shtChoseiKamokuList.Item(ColKamokuKbn, rowIndex).Editor = copyKamokuKbnComboBox
        shtChoseiKamokuList.Item(ColBiko, rowIndex).Editor = copyBikoEditor
        shtChoseiKamokuList.Rows(rowIndex).Height = 20
        shtChoseiKamokuList.Controller.InitCell()

    End Sub

    ''' <summary>
    ''' コード必須チェック
    ''' </summary>
    ''' <param name="strChoseiCode">value</param>
    Private Function CheckChoseiCode(ByVal strChoseiCode As String) As String
        ' Trims, then left-pads codes of one to three characters with zeros up to four; at most
        ' three zeros are added. Examples: 7 becomes 0007 and 123 becomes 0123; an empty code and
        ' codes of four or more characters come back trimmed but otherwise unchanged.
        Dim resultStr As String = strChoseiCode.Trim
        If resultStr.Length < 4 AndAlso Not resultStr.Equals(String.Empty) Then
            For loop_count As Integer = 0 To 2
                If resultStr.Length < 4 Then
                    resultStr = "0" + resultStr
                End If
            Next
        End If

        Return resultStr

    End Function

    ''' <summary>
    ''' 空のindexを求める
    ''' </summary>
    Private Function GetEmptyRowIndex() As Integer

        ' Index of the first grid row with an empty code, or -1 when there is none.
        For iRow As Integer = 0 To shtChoseiKamokuList.Rows.Count - 1

            If shtChoseiKamokuList.Item(ColKamokuCode, iRow).Text.Equals(String.Empty) Then
                Return iRow
            End If
        Next

        Return -1
    End Function

    Private Function DeleteEmptyRow(ByVal choseikamokuData As Zai.Fw.Data.ZaiCFChoseiKamokuData) As Zai.Fw.Data.ZaiCFChoseiKamokuData

        ' Walks backwards because Delete on a newly added row removes it from the collection and
        ' would shift later indexes; rows already deleted are skipped and only empty-code rows are
        ' marked.
        For counter As Integer = choseikamokuData.M_ZaiCFChoseiKamoku.Count To 1 Step -1

            If choseikamokuData.M_ZaiCFChoseiKamoku(counter - 1).RowState <> DataRowState.Deleted Then
                If choseikamokuData.M_ZaiCFChoseiKamoku(counter - 1).ChoseiKamokuCode.Equals(String.Empty) Then
                    choseikamokuData.M_ZaiCFChoseiKamoku(counter - 1).Delete()
                End If
            End If

        Next

        Return choseikamokuData

    End Function

    Private Sub GettxtChoseiInputKbnName()

        ' Looks up the selected ChoseiInputKbn in the selector's guide data and shows its name, or
        ' a blank name when it is absent; the guide view's filter is cleared afterwards.
        uclChoseiInputKbn.GuideData.M_ZaiCFChoseiInputKbnName.DefaultView.RowFilter = "ChoseiInputKbn = " & NullReplace.NStr(uclChoseiInputKbn.Text)
        If uclChoseiInputKbn.GuideData.M_ZaiCFChoseiInputKbnName.DefaultView.Count <> 0 Then
            txtChoseiInputKbnName.Text = NullReplace.NStr(uclChoseiInputKbn.GuideData.M_ZaiCFChoseiInputKbnName.DefaultView(0).Item("ChoseiInputKbnName"))
        Else
            txtChoseiInputKbnName.Text = String.Empty
        End If

        uclChoseiInputKbn.GuideData.M_ZaiCFChoseiInputKbnName.DefaultView.RowFilter = String.Empty

    End Sub

#End Region

End Class
