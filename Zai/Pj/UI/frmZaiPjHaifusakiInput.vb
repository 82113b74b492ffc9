' Lets the user edit the rows of one department table whose KyotsuhiBumon is '6' in the upper
' sheet, and lists in the lower sheet the rows whose KyotsuhiBumon is '5' under the parent
' department of the active upper row. Load fetches the data through the business-logic gateway and
' keeps a baseline copy; Initialize then adds display-only columns, pads the sheet to 22 rows and
' binds both sheets. Cell edits, function keys, Validating and Closing all go through
' HasErrorOnRow, and isCellEventCancel keeps the sheet's own events quiet while a check moves
' cells or shows a message. WriteData runs on close and before the F9 output. It gives real IDs to
' new rows, resolves parent IDs from parent codes, diffs against the baseline to build history
' rows, sends the data and makes the saved copy the new baseline. Unsaved rows carry negative
' temporary IDs and SortKbn "1" until then.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI

Imports Jalnorex.Ixvorio.Zai.Pj.UI.ServiceGateway

''' <summary>
''' All screen state lives in the fields below, so the event handlers depend on one another through
''' flags rather than through parameters.
''' </summary>
Public Class frmZaiPjHaifusakiInput
    Inherits frmZaiFwFormBase

#Region "定数"

    ''' <summary>
    ''' 間接費一覧シートの列番号
    ''' </summary>
    Private Enum ListColKansetsuhi
        ''' <summary>
        ''' Values 0 to 6 equal the template cell indices that Initialize binds to BumonCode,
        ''' BumonName, Furigana, ProjectHaifuKijunCode, ParentBumonCode, ParentBumonName and
        ''' BumonNaibuID, so inserting or reordering a member shifts every column test in this
        ''' class.
        ''' </summary>
        Code
        Name
        Furigana
        ''' <summary>
        ''' Column 3 holds the combo editor filled in Initialize; the mouse wheel is ignored while
        ''' this column is active.
        ''' </summary>
        Haifukijun
        ''' <summary>
        ''' Enabled only when BumonKanriShiyoKbn is set; entering it opens the department guide and
        ''' leaving it runs the parent-code check.
        ''' </summary>
        ParentCode
        ParentName
        ''' <summary>
        ''' Holds the row's BumonNaibuID, negative for rows not yet saved; DeleteRow and
        ''' IsAddBumonRow use it to find the backing DataRow.
        ''' </summary>
        BumonNaibuID
    End Enum

    ''' <summary>
    ''' チェック対象（既存）
    ''' </summary>
    Private Enum ListErrorCheck
        ''' <summary>
        ''' All runs both groups of checks in HasErrorOnRow; Kansetsuhi runs only the
        ''' department-code checks and Haifusaki only the parent-code existence check.
        ''' </summary>
        All
        Kansetsuhi
        Haifusaki
    End Enum

    ''' <summary>
    ''' Column names of M_CmmZaiKomonsakiBumonInfo; ParentBumonCode, ParentBumonName and SortKbn
    ''' exist only after Initialize adds them and are removed again from the copy that WriteData
    ''' sends.
    ''' </summary>
    Private Const COL_JimushoID As String = "JimushoID"
    Private Const COL_NaibuID As String = "NaibuID"
    Private Const COL_BumonNaibuID As String = "BumonNaibuID"
    Private Const COL_SortNumber As String = "SortNumber"
    Private Const COL_BumonCode As String = "BumonCode"
    Private Const COL_BumonName As String = "BumonName"
    Private Const COL_Furigana As String = "Furigana"
    Private Const COL_ParentBumonNaibuID As String = "ParentBumonNaibuID"
    Private Const COL_BumonLevel As String = "BumonLevel"
    Private Const COL_KyotsuhiBumon As String = "KyotsuhiBumon"
    Private Const COL_HaifuGakuKbn As String = "HaifuGakuKbn"
    Private Const COL_JigyoKbn As String = "JigyoKbn"
    Private Const COL_ProjectHaifuKijunCode As String = "ProjectHaifuKijunCode"
    Private Const COL_ParentBumonCode As String = "ParentBumonCode"
    Private Const COL_ParentBumonName As String = "ParentBumonName"
    Private Const COL_SortKbn As String = "SortKbn"
    Private Const COL_KbnNameID As String = "KbnNameID"
    Private Const COL_KbnNameItemID As String = "KbnNameItemID"
    Private Const COL_KbnName As String = "KbnName"
    Private Const COL_KbnNameItemName1 As String = "KbnNameItemName1"
    Private Const COL_KbnNameItemName2 As String = "KbnNameItemName2"
    Private Const COL_KbnNameItemName3 As String = "KbnNameItemName3"

    ''' <summary>
    ''' Message IDs passed to UIUtil.ShowMessage, which looks up the text to show.
    ''' </summary>
    Private Const Zai_Con_Delete As String = "Zai_Con_Delete"
    Private Const Zai_Err_DuplicationCode As String = "Zai_Err_DuplicationCode"
    Private Const Zai_Err_Code As String = "Zai_Err_Code"
    Private Const Zai_Err_BumonCode As String = "Zai_Err_BumonCode"

    ''' <summary>
    ''' Captions that SetFunction puts on the function keys; an empty caption is used where a key is
    ''' disabled.
    ''' </summary>
    Private Const FNC_F6TEXT As String = "行追加"
    Private Const FNC_F8TEXT As String = "行削除"
    Private Const FNC_SF2TEXT As String = "案内前進"
    Private Const FNC_SF3TEXT As String = "案内後退"
    Private Const FNC_SF6TEXT As String = "明細前進"
    Private Const FNC_SF7TEXT As String = "明細後退"

#End Region

#Region "変数"
    ''' <summary>
    ''' Working dataset bound to both sheets; cell edits land in its table and WriteData copies from
    ''' it.
    ''' </summary>
    Private haifusakiData As Jalnorex.Ixvorio.Zai.Pj.Data.ZaiPjHaifusakiInputData
    ''' <summary>
    ''' Filtered, sorted view bound to the upper sheet; Set_HaifusakiGrid declares a local of the
    ''' same name, so the lower sheet never replaces this one.
    ''' </summary>
    Private dispView As DataView
    ''' <summary>
    ''' Becomes True only as the last step of Load, so Closing and Validating do nothing after a
    ''' failed load.
    ''' </summary>
    Private isLoaded As Boolean = False
    ''' <summary>
    ''' While True, EnterEdit, LeaveEdit and Validating return at once; callers set it around
    ''' HasErrorOnRow and reset it in Finally, so the cell moves and message boxes of a check do not
    ''' start nested checks.
    ''' </summary>
    Private isCellEventCancel As Boolean = False
    ''' <summary>
    ''' Set when LeaveEdit cancels an edit; the next Validating consumes it, cancels without
    ''' checking again and clears it, so one bad entry gives one message.
    ''' </summary>
    Private isCellError As Boolean = False
    ''' <summary>
    ''' True only while LeaveEdit runs, so EnterEdit does not reopen the guide while LeaveEdit is
    ''' closing or reopening it.
    ''' </summary>
    Private isLeaveEdit As Boolean = False
    ''' <summary>
    ''' True only inside DeleteRow, so the row checks in LeaveEdit and Validating are skipped for
    ''' focus changes caused by the deletion.
    ''' </summary>
    Private isDeleteRow As Boolean = False
    ''' <summary>
    ''' Group number last applied by SetFunction; -1 matches no group, so the first call always sets
    ''' the keys.
    ''' </summary>
    Private beforeFuncNumber As Integer = -1
    ''' <summary>
    ''' Upper-sheet row whose children the lower sheet shows; -1 makes the next EnterEdit rebuild
    ''' the lower sheet even on the same row.
    ''' </summary>
    Private beforeMRow As Integer = -1
    ''' <summary>
    ''' Next temporary BumonNaibuID; CreateDefaultRow uses it and then decrements it, giving -1, -2,
    ''' -3 and so on, which stay apart from the saved IDs that WriteData keeps at 1 or more.
    ''' </summary>
    Private tempNaibuID As Integer = -1
    ''' <summary>
    ''' The upper sheet's IME handler, assigned in Load; ResultString appends each reading to
    ''' bumonNameFuriganaTemp.
    ''' </summary>
    Private WithEvents hdlFurigana As GrapeCity.Win.ElTabelle.ImeHandler
    ''' <summary>
    ''' Readings collected during the current edit; LeaveEdit copies them into an empty Furigana
    ''' cell when leaving the Name column and clears them after each completed edit.
    ''' </summary>
    Private bumonNameFuriganaTemp As String = String.Empty
    ''' <summary>
    ''' Minimum number of rows kept in the upper sheet by Initialize and DeleteRow.
    ''' </summary>
    Private DefaultMRow As Integer = 22
    ''' <summary>
    ''' Baseline copy from load or the last save; WriteData compares against it for history rows and
    ''' takes its highest BumonNaibuID into account when numbering new rows.
    ''' </summary>
    Private bumonDataLoad As CmmZaiKomonsakiBumonInfoData

#End Region

#Region "プロパティ"


#End Region

#Region "イベント処理"

    ''' <summary>
    ''' Order matters: the data must exist before Initialize extends its table, and the baseline is
    ''' copied before Initialize adds helper columns and padding rows, so it holds only the loaded
    ''' rows.
    ''' </summary>
    Private Sub frmZaiGbHaifusakiInput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            If DesignMode Then
                Exit Sub
            End If

            haifusakiData = New ZaiPjHaifusakiInputBusinessLogicGW().SelectData(UserContext)
            bumonDataLoad = CType(haifusakiData.CmmZaiBumonInfo.Copy, CmmZaiKomonsakiBumonInfoData)

            '列が選択されている時に入力セルへ自動で移動。（一覧）
            Me.dgdKansetsuhi.Controller.IsCellMoveOnTab = True
            Me.dgdKansetsuhi.Controller.IsFocusMoveOnEnter = True
            Me.dgdKansetsuhi.Controller.IsSubstituteTextEditor = True

            ' Initialize binds both sheets and fills the combo, so the sheets are empty until this
            ' step.
            Initialize()

            ' Assigning the WithEvents field hooks hdlFurigana_ResultString to the sheet's IME.
            hdlFurigana = Me.dgdKansetsuhi.Ime

            'フォーカス時に色を変えるためのイベント追加
            AddEnterEvent(Me)

            ' IsPastNoEdit makes the sheet read-only; SetFunction also hides F6 and F8 in that
            ' case.
            If IsPastNoEdit Then
                '履歴参照の場合はセルを編集させない
                dgdKansetsuhi.EditType = GrapeCity.Win.ElTabelle.EditType.[ReadOnly]
                dgdKansetsuhi.ImeMode = System.Windows.Forms.ImeMode.Disable
            End If

            ' If any step above throws, Catch closes the form while this is still False, so
            ' Closing neither checks nor saves.
            isLoaded = True

        Catch ex As Exception
            UIUtil.ShowErrorMessage("間接費配賦先登録・訂正画面を開くことができません。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Me.CloseMe()
        End Try
    End Sub

    ''' <summary>
    ''' Closing is reached from F12, the confirm button and any other close, so it is the single
    ''' place where edits are saved on exit.
    ''' </summary>
    Private Sub frmZaiPjHaifusakiInput_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing

        Try
            If Not isLoaded Then
                Exit Sub
            End If

            ' Set before the check so the cell move and message in HasErrorOnRow do not fire
            ' EnterEdit, LeaveEdit or Validating.
            isCellEventCancel = True

            ' The close goes ahead only if nothing cancelled it yet and the active row passes
            ' every check; otherwise the form stays open on the failing cell.
            If Not e.Cancel AndAlso Not HasErrorOnRow(Me.dgdKansetsuhi.ActivePosition.MRow, ListErrorCheck.All) Then
            Else
                e.Cancel = True
                Exit Sub
            End If

            isCellEventCancel = False

            ' If WriteData throws, the error is shown and e.Cancel stays unchanged, so the form
            ' still closes.
            WriteData()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(String.Format("{0}を終了する時の処理でエラーが発生しました。", Me.Text), ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            isCellEventCancel = False
        End Try

    End Sub

    ''' <summary>
    ''' 間接費側一覧シート：編集開始後
    ''' </summary>
    Private Sub dgdKansetsuhi_EnterEdit(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.MEnterEditEventArgs) Handles dgdKansetsuhi.EnterEdit
        ' Runs when editing starts in any cell of the upper sheet; it opens the guide, refreshes
        ' the lower sheet when the row changes and updates the function keys.
        Try
            If Me.IsClosed OrElse isCellEventCancel Then
                Exit Sub
            End If


            ' ACTIVE セルのポジション情報を取得する
            Dim _activePos As GrapeCity.Win.ElTabelle.MPosition = Me.dgdKansetsuhi.ActivePosition
            Dim colIndex As Integer = _activePos.Column
            ' Entering the parent-code column opens the department guide on that cell unless it is
            ' already open or LeaveEdit is the caller.
            Select Case colIndex

                ' 配賦先部門コード
                Case ListColKansetsuhi.ParentCode
                    If Not isLeaveEdit AndAlso Not Me.guiBumonGuide.IsShowGuide() Then
                        Me.guiBumonGuide.TargetMRowSheetPosition = Me.dgdKansetsuhi.ActivePosition
                        Me.guiBumonGuide.DisplayGuide()
                    End If
            End Select

            ' 編集対象の行インデックス
            _activePos = Me.dgdKansetsuhi.ActivePosition
            Dim mRow As Integer = _activePos.MRow

            ' The lower sheet is rebuilt only on a row change: moving from row 3 to row 4 rebinds
            ' it, moving between columns of row 3 does not.
            If mRow <> beforeMRow Then
                Set_HaifusakiGrid(mRow)

                beforeMRow = mRow

            End If

            ' Called on every edit start because moving between the parent-code column and other
            ' columns switches SetFunction between groups 1 and 2.
            SetFunction()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("間接費一覧シートのセルの編集を開始した時の処理で失敗しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    ''' <summary>
    ''' 間接費側一覧シート：編集完了後
    ''' </summary>
    Private Sub dgdKansetsuhi_LeaveEdit(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.MLeaveEditEventArgs) Handles dgdKansetsuhi.LeaveEdit
        ' Runs when a cell edit ends; it checks the Code and ParentCode columns, fills Furigana
        ' after a Name edit and marks the lower sheet stale when a code changed.
        Try

            If Me.IsClosed OrElse isCellEventCancel Then
                Exit Sub
            End If

            isLeaveEdit = True
            isCellError = False

            ' 編集対象の行インデックス
            Dim mRow As Integer = Me.dgdKansetsuhi.ActivePosition.MRow
            ' Captured before the guide can change the cell; the ParentCode case reads it again
            ' after the guide's value is applied.
            Dim nowCellText As String = dgdKansetsuhi.ActiveCell.Text
            Dim beforeRowCodeText As String = Nothing

            Select Case Me.dgdKansetsuhi.ActivePosition.Column
                Case ListColKansetsuhi.Code

                    ' 編集前の値を控えておく
                    beforeRowCodeText = dgdKansetsuhi.Item(mRow, ListColKansetsuhi.Code, 0).Text

                    ' Redraw is stopped and TopLeft saved and restored because the key action and
                    ' message in HasErrorOnRow can shift the view; the user sees the sheet where
                    ' it was.
                    Dim _topLeftPos As GrapeCity.Win.ElTabelle.MPosition
                    Try
                        ' 再描画を（一時的に）止める
                        dgdKansetsuhi.Redraw = False

                        ' 編集前の左上セルのポジション情報を保存する
                        _topLeftPos = Me.dgdKansetsuhi.TopLeft

                        ' Only the code checks run here; a failure cancels the edit so the cursor
                        ' stays in the cell, and isCellError lets the following Validating skip a
                        ' second message.
                        If Not isDeleteRow AndAlso HasErrorOnRow(mRow, ListErrorCheck.Kansetsuhi) Then
                            isCellError = True
                            e.Cancel = True
                            Exit Sub
                        End If

                    Finally

                        ' 編集前の左上セルのポジション情報を復元する
                        Me.dgdKansetsuhi.TopLeft = _topLeftPos
                        ' 再描画を再開する
                        dgdKansetsuhi.Redraw = True
                    End Try

                Case ListColKansetsuhi.Name
                    ' Readings are copied only when a name was entered and Furigana is still
                    ' empty, so a reading typed by hand is kept.
                    If Not String.Empty.Equals(dgdKansetsuhi.ActiveCell.Text) Then

                        Dim cellFurigana As GrapeCity.Win.ElTabelle.MCell = dgdKansetsuhi.Item(mRow, ListColKansetsuhi.Furigana, 0)
                        If String.Empty.Equals(cellFurigana.Text) Then
                            cellFurigana.Value = bumonNameFuriganaTemp
                        End If
                    End If

                Case ListColKansetsuhi.ParentCode
                    Dim _topLeftPos As GrapeCity.Win.ElTabelle.MPosition
                    Try
                        ' 再描画を（一時的に）止める
                        dgdKansetsuhi.Redraw = False

                        ' 編集前の左上セルのポジション情報を保存する
                        _topLeftPos = Me.dgdKansetsuhi.TopLeft

                        ' Text as typed, restored to the cell if the parent code fails the check.
                        Dim _text As String = dgdKansetsuhi.ActiveCell.Text

                        ' 編集前の値を控えておく
                        beforeRowCodeText = dgdKansetsuhi.Item(mRow, ListColKansetsuhi.ParentCode, 0).Text

                        ' DeleteGuide closes the open guide and returns the choice; the first
                        ' column of its first row replaces the typed text, and Nothing leaves the
                        ' typed text in place.
                        If Me.guiBumonGuide.IsShowGuide() Then
                            ' ガイドを閉じ、入力値を反映させる
                            Dim ds As System.Data.DataSet = Me.guiBumonGuide.DeleteGuide()

                            If ds IsNot Nothing Then

                                ' セルに入力されている値を設定する
                                dgdKansetsuhi.ActiveCell.Value = NullReplace.NStr(ds.Tables.Item(0).Rows(0).Item(0))
                            End If

                            ' 入力値取得
                            nowCellText = dgdKansetsuhi.ActiveCell.Text
                        End If

                        ' 入力されたマスタの存在チェック
                        If Not isDeleteRow AndAlso _
                        HasErrorOnRow(mRow, ListErrorCheck.Haifusaki) Then
                            ' On failure the typed text is put back and the guide reopened so the
                            ' user can pick a valid department before trying again.
                            dgdKansetsuhi.ActiveCell.Value = _text
                            Me.guiBumonGuide.DisplayGuide()

                            isCellError = True
                            e.Cancel = True
                            Exit Sub

                        Else
                            ' On success the guide is closed if still open, and the parent name is
                            ' found by turning the code into a BumonNaibuID and that ID into a
                            ' name.
                            If Me.guiBumonGuide.IsShowGuide() Then
                                ' ガイドを閉じ、入力値を反映させる
                                Me.guiBumonGuide.DeleteGuide()
                            End If

                            '上位部門名称
                            dgdKansetsuhi.Item(mRow, ListColKansetsuhi.ParentName, 0).Text = Me.guiBumonGuide.GetBumonName(Me.guiBumonGuide.GetBumonNaibuID(dgdKansetsuhi.ActiveCell.Text))
                        End If

                    Finally

                        ' 編集前の左上セルのポジション情報を復元する
                        Me.dgdKansetsuhi.TopLeft = _topLeftPos
                        ' 再描画を再開する
                        dgdKansetsuhi.Redraw = True
                    End Try

            End Select

            ' Cleared so readings from this edit do not leak into the next Name edit.
            bumonNameFuriganaTemp = String.Empty

            ' A changed code or parent code changes the lower sheet's filter, so beforeMRow is
            ' reset and the next EnterEdit rebuilds it even on the same row.
            If beforeRowCodeText IsNot Nothing AndAlso Not beforeRowCodeText = nowCellText Then
                beforeMRow = -1
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("間接費一覧シートのセルの編集が終了した時の処理で失敗しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            ' Reset in Finally so an early exit or exception does not leave EnterEdit unable to
            ' open the guide.
            isLeaveEdit = False
        End Try
    End Sub

    ''' <summary>
    ''' 間接費一覧セルの検証処理
    ''' </summary>
    Private Sub dgdKansetsuhi_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles dgdKansetsuhi.Validating
        ' Focus can leave the upper sheet only when the active row passes every check.
        Try
            ' Before load, after close, during another handler's check, or right after LeaveEdit
            ' reported an error, focus is held in the sheet without a new check; a pending
            ' isCellError is cleared here.
            If Not isLoaded OrElse Me.IsClosed OrElse isCellEventCancel OrElse isCellError Then
                isCellError = False
                e.Cancel = True
                Exit Sub
            End If

            isCellEventCancel = True

            ' A full check of the active row; on failure e.Cancel keeps focus in the sheet and the
            ' error cell stays selected.
            If Not isDeleteRow AndAlso Me.HasErrorOnRow(Me.dgdKansetsuhi.ActivePosition.MRow, ListErrorCheck.All) Then
                isCellEventCancel = False
                e.Cancel = True
                Exit Sub
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("間接費一覧シートの検証処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            isCellEventCancel = False
        End Try
    End Sub


    ''' <summary>
    ''' 部門ガイド閉じる処理
    ''' </summary>
    ''' <param name="SelectData">選択したデータ</param>
    Private Sub guiBumonGuide_GuideClose(ByVal SelectData As System.Data.DataSet, ByVal IsOKClose As Boolean) Handles guiBumonGuide.GuideClose
        ' Runs when the department guide closes; only an OK close writes the choice and moves on.
        Try
            ' OKのときのみ実施
            If IsOKClose Then
                ' 入力されている値を格納する

                Me.dgdKansetsuhi.ActiveCell.Value = NullReplace.NStr(SelectData.Tables(0).Rows(0).Item(0))

                ' 一行下にフォーカス移動
                Dim pos As GrapeCity.Win.ElTabelle.MPosition = Me.dgdKansetsuhi.ActivePosition
                Dim mRow As Integer = pos.MRow

                ' From the last row focus goes to the confirm button, otherwise to column 0 of the
                ' next row: with 22 rows, row 21 goes to the button and row 5 to row 6.
                If mRow = Me.dgdKansetsuhi.MaxMRows - 1 Then
                    btnBaseAffirmation.Focus()
                Else
                    Me.dgdKansetsuhi.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(mRow + 1, 0, 0)
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門ガイドを閉じる処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    ''' <summary>
    ''' フリガナ取得処理
    ''' </summary>
    Private Sub hdlFurigana_ResultString(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.ResultStringEventArgs) Handles hdlFurigana.ResultString
        Try

            bumonNameFuriganaTemp = bumonNameFuriganaTemp & e.ReadString

        Catch ex As Exception
            UIUtil.ShowErrorMessage("フリガナ取得処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' マウスホイールのスクロール処理
    ''' </summary>
    Private Sub JalnorexMultiRowSheetEx_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgdKansetsuhi.MouseWheel, _
    dgdHaifusakiProject.MouseWheel

        Try
            ' Shared by both sheets; each event scrolls by one MRow whatever the size of Delta.
            Dim sheet As JalnorexMultiRowSheetEx = CType(sender, JalnorexMultiRowSheetEx)

            ' An empty sheet has nothing to scroll.
            If sheet.MaxMRows <= 0 Then
                Exit Sub
            End If

            ' On the upper sheet, the parent-code column with an open guide pages the guide
            ' instead, forward when Delta is negative; the Haifukijun column ignores the wheel
            ' altogether.
            If sheet Is Me.dgdKansetsuhi Then
                If Me.dgdKansetsuhi.ActivePosition.Column = ListColKansetsuhi.ParentCode Then
                    If Me.dgdKansetsuhi.ActivePosition.Column = ListColKansetsuhi.ParentCode Then
                        If Me.guiBumonGuide.IsShowGuide() Then
                            Me.guiBumonGuide.PageScroll(IIf(e.Delta < 0, True, False))
                            Exit Sub
                        End If
                    End If
                ElseIf Me.dgdKansetsuhi.ActivePosition.Column = ListColKansetsuhi.Haifukijun Then
                    Exit Sub
                End If
            End If


            ' Scrolling stops at the ends: no step down once the top visible row is the last row,
            ' and no step up once it is row 0.
            If e.Delta < 0 Then
                ' 一行下へスクロール
                If sheet.TopLeft.MRow.Equals(sheet.MaxMRows - 1) Then Exit Sub
                sheet.TopLeft = New GrapeCity.Win.ElTabelle.MPosition(sheet.TopLeft.MRow + 1, sheet.TopLeft.Column, sheet.TopLeft.Row)
            Else
                ' 一行上へスクロール
                If sheet.TopLeft.MRow.Equals(0) Then Exit Sub
                sheet.TopLeft = New GrapeCity.Win.ElTabelle.MPosition(sheet.TopLeft.MRow - 1, sheet.TopLeft.Column, sheet.TopLeft.Row)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("マウスホイールのスクロール処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' F6：行追加処理
    ''' </summary>
    Private Sub uclBaseFunction_F6KeyDown() Handles uclBaseFunction.F6KeyDown
        ' The Enabled flags set by SetFunction are checked again here because the key event
        ' arrives even when the key is disabled.
        Try
            If Me.uclBaseFunction.F6Enabled = False Then
                Exit Sub
            End If

            AddRow()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F6：行追加処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F8：行削除処理
    ''' </summary>
    Private Sub uclBaseFunction_F8KeyDown() Handles uclBaseFunction.F8KeyDown
        Try
            If Me.uclBaseFunction.F8Enabled = False Then
                Exit Sub
            End If

            DeleteRow()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F8：行削除処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F9：間接費配賦先一覧表出力処理
    ''' </summary>
    Private Sub uclBaseFunction_F9KeyDown() Handles uclBaseFunction.F9KeyDown
        ' The output dialog opens only after the active row passes every check and any changes are
        ' written.
        Try

            If Me.uclBaseFunction.F9Enabled = False Then
                Exit Sub
            End If

            ' Set so the check's cell move and message do not trigger the sheet's own handlers;
            ' Finally resets it, including on the early exit.
            isCellEventCancel = True

            ' エラーチェックを行い、問題があればエラーメッセージを表示し処理を中断
            If HasErrorOnRow(Me.dgdKansetsuhi.ActivePosition.MRow, ListErrorCheck.All) Then
                Exit Sub
            End If

            isCellEventCancel = False
            ' Removes the error marking from the active cell before the save and the dialog.
            dgdKansetsuhi.Controller.ClearCellError(dgdKansetsuhi.ActivePosition)
            ' 更新処理
            WriteData()

            ' The dialog is modal and Using disposes it when it closes.
            Using frm As New frmZaiPjHaifusakiOutput
                FormController.Instance.ShowDialog(frm, Me, Nothing)
            End Using

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F9：間接費配賦先一覧表出力画面を開く処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            isCellEventCancel = False
        End Try
    End Sub


    ''' <summary>
    ''' F10：確認ボタンへのフォーカス移動処理
    ''' </summary>
    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        ' Moves focus to the confirm button only when both keys allow it and the active row passes
        ' every check.
        Try
            If uclBaseFunction.F10Enabled = False Or btnBaseAffirmation.Enabled = False Then
                Exit Sub
            End If

            isCellEventCancel = True

            ' エラーチェックを行い、問題があればエラーメッセージを表示し処理を中断
            If HasErrorOnRow(Me.dgdKansetsuhi.ActivePosition.MRow, ListErrorCheck.All) Then
                Exit Sub
            End If

            isCellEventCancel = False

            btnBaseAffirmation.Focus()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F10：確認ボタンへのフォーカス移動処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            isCellEventCancel = False
        End Try
    End Sub

    ''' <summary>
    ''' F12：画面終了処理
    ''' </summary>
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            If uclBaseFunction.F12Enabled = False Then
                Exit Sub
            End If

            ' Close leads to the Closing handler, which checks and saves.
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12：画面終了処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF2：案内前進処理
    ''' </summary>
    Private Sub uclBaseFunction_SF2KeyDown() Handles uclBaseFunction.SF2KeyDown
        Try
            If Not uclBaseFunction.SF2Enabled Then
                Exit Sub
            End If

            ' SF2 pages the department guide forward and SF3 pages it back; SetFunction enables
            ' both only in the parent-code column.
            guiBumonGuide.PageScroll(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF2：案内前進処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF3：案内後退処理
    ''' </summary>
    Private Sub uclBaseFunction_SF3KeyDown() Handles uclBaseFunction.SF3KeyDown
        Try
            If Not uclBaseFunction.SF3Enabled Then
                Exit Sub
            End If

            guiBumonGuide.PageScroll(False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF3：案内後退処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF6：明細前進処理
    ''' </summary>
    Private Sub uclBaseFunction_SF6KeyDown() Handles uclBaseFunction.SF6KeyDown
        Try
            If Not uclBaseFunction.SF6Enabled Then
                Exit Sub
            End If

            ' SF6 and SF7 page whichever sheet has focus; see GridPageScroll.
            GridPageScroll(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF6：明細前進処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF7：明細後退処理
    ''' </summary>
    Private Sub uclBaseFunction_SF7KeyDown() Handles uclBaseFunction.SF7KeyDown
        Try
            If Not uclBaseFunction.SF7Enabled Then
                Exit Sub
            End If

            GridPageScroll(False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF7：明細後退処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF12：システム全終了処理
    ''' </summary>
    Private Sub uclBaseFunction_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
        Try
            If Not uclBaseFunction.SF12Enabled Then
                Exit Sub
            End If

            ' Asks the form controller to close every open form, which includes this one and its
            ' Closing handler.
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12：システム全終了処理で失敗しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 確認ボタンクリック時の処理
    ''' </summary>
    ''' <param name="sender">イベント発生元のオブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks>終了処理を行う</remarks>
    Private Sub btnBaseAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBaseAffirmation.Click
        Try
            If btnBaseAffirmation.Enabled = False Then
                Exit Sub
            End If

            ' Same path as F12: Closing runs the checks and the save.
            Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタンクリック時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' コントロールが選択された場合の処理
    ''' </summary>
    ''' <param name="sender">イベント発生元のオブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks>ファンクション処理の可否を設定する</remarks>
    Private Sub Control_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' Hooked to every nested control by AddEnterEvent rather than by Handles.
            SetFunction()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("コントロールが選択された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 特殊キーが押下された時の処理
    ''' </summary>
    ''' <param name="keyData">キー情報</param>
    ''' <returns>キーを処理した場合True</returns>
    ''' <remarks>Tabキーが押下された場合にフォーカス先を制御する</remarks>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' Makes Tab and Enter on the confirm button wrap back into the upper sheet.
        Try
            ' The last editable column depends on BumonKanriShiyoKbn: ParentCode when set,
            ' Haifukijun when not, because Initialize disables the parent cells in that case.
            Dim IsBumonKanri As Boolean = haifusakiData.ZaiBasicInfo.M_ZaiBasicInfo(0).BumonKanriShiyoKbn
            Dim UpEnterKey As Integer = CInt(IIf(IsBumonKanri, ListColKansetsuhi.ParentCode, ListColKansetsuhi.Haifukijun))

            Select Case True
                Case Me.ActiveControl Is btnBaseAffirmation
                    Select Case keyData
                        ' Shift+Tab or Shift+Enter goes back to the last row at that column: with
                        ' 22 rows and the flag set, to row 21 column 4.
                        Case (Keys.Tab Or Keys.Shift), (Keys.Enter Or Keys.Shift)
                            Me.dgdKansetsuhi.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(Me.dgdKansetsuhi.MaxMRows - 1, UpEnterKey, 0)
                            Me.dgdKansetsuhi.Focus()
                            Return True

                        Case Keys.Tab
                            ' Tab wraps forward to row 0, column 0.
                            Me.dgdKansetsuhi.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
                            Me.dgdKansetsuhi.Focus()
                            Return True

                        ' Enter on the button is passed on to the base handling below, like any
                        ' other key.
                        Case Keys.Enter
                            '処理を行わない
                    End Select
            End Select

            Return MyBase.ProcessDialogKey(keyData)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("特殊キーが押下された時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Function

#End Region

#Region "Privateメソッド"

    ''' <summary>
    ''' Runs once from Load; it prepares the table and binds both sheets, so it must run before
    ''' anything reads the sheets.
    ''' </summary>
    Private Sub Initialize()
        ' 部門ガイドの初期化
        Me.guiBumonGuide.InitializeGuide()

        ' 必要な列の追加
        haifusakiData.CmmZaiBumonInfo.M_CmmZaiKomonsakiBumonInfo.Columns.Add(COL_ParentBumonCode, GetType(String))
        haifusakiData.CmmZaiBumonInfo.M_CmmZaiKomonsakiBumonInfo.Columns.Add(COL_ParentBumonName, GetType(String))
        haifusakiData.CmmZaiBumonInfo.M_CmmZaiKomonsakiBumonInfo.Columns.Add(COL_SortKbn, GetType(String))


        '上位部門のコード・名称と表示順区分を設定
        For Each dr As System.Data.DataRow In haifusakiData.CmmZaiBumonInfo.M_CmmZaiKomonsakiBumonInfo.Rows

            Dim selectRow() As System.Data.DataRow
            selectRow = haifusakiData.CmmZaiBumonInfo.M_CmmZaiKomonsakiBumonInfo.Select(String.Format("{0}={1}", COL_BumonNaibuID, NullReplace.NInt(dr.Item(COL_ParentBumonNaibuID))))
            If selectRow.Length >= 1 Then
                dr.Item(COL_ParentBumonCode) = selectRow(0).Item(COL_BumonCode)
                dr.Item(COL_ParentBumonName) = selectRow(0).Item(COL_BumonName)
            End If

            ' "0" marks loaded rows and CreateDefaultRow uses "1"; the upper view sorts on it, and
            ' IsAddBumonRow and WriteData use it to tell new rows from loaded ones.
            dr.Item(COL_SortKbn) = "0"

        Next

        '最小行数（22行）を確保する
        Dim rowCount As Integer = NullReplace.NInt(haifusakiData.CmmZaiBumonInfo.M_CmmZaiKomonsakiBumonInfo.Compute(String.Format("Count({0})", COL_JimushoID), String.Format("{0}='6'", COL_KyotsuhiBumon)))
        If rowCount < DefaultMRow Then
            For i As Integer = rowCount To DefaultMRow - 1
                haifusakiData.CmmZaiBumonInfo.M_CmmZaiKomonsakiBumonInfo.Rows.Add(CreateDefaultRow())
            Next
        End If

        ' Accepting here turns the helper values and padding rows into unchanged rows, so
        ' WriteData finds nothing to save until the user really edits something.
        haifusakiData.CmmZaiBumonInfo.AcceptChanges()

        '//テンプレートからコンボボックスの設定を行う
        Dim kansetsuhiTemplate As GrapeCity.Win.ElTabelle.Template = Me.dgdKansetsuhi.Template
        With kansetsuhiTemplate

            ''賦課準固定費区分
            Dim fuka As GrapeCity.Win.ElTabelle.Editors.SuperiorComboEditor = DirectCast(.Cells(3, 0).Editor, GrapeCity.Win.ElTabelle.Editors.SuperiorComboEditor)
            fuka.Items.Clear()
            Dim foundRows() As System.Data.DataRow = haifusakiData.ZaiKbnNameInfo.M_ZaiKbnNameInfo.Select("", "KbnNameItemID ASC")
            For Each foundRow As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow In foundRows
                fuka.Items.Add(New GrapeCity.Win.ElTabelle.Editors.ComboItem(0, Nothing, foundRow.KbnNameItemName2, "", foundRow.KbnNameItemID))
            Next

            .Cells(3, 0).Editor = fuka

            ''部門管理指定
            Dim IsBumonKanri As Boolean = haifusakiData.ZaiBasicInfo.M_ZaiBasicInfo(0).BumonKanriShiyoKbn

            'Enabledの設定
            .Cells.Item(4, 0).Enabled = IsBumonKanri
            .Cells.Item(5, 0).Enabled = IsBumonKanri

            'DisabledForeColorに非活性色を設定
            Dim clFore As Color = CType(IIf(IsBumonKanri, Color.FromKnownColor(KnownColor.WindowText), Color.FromArgb(220, 210, 255)), Color)
            .Cells(4, 0).ForeColor = clFore
            .Cells(5, 0).ForeColor = clFore

            Dim dcFore As Color = CType(IIf(IsBumonKanri, Color.FromKnownColor(KnownColor.GrayText), Color.FromArgb(220, 210, 255)), Color)
            .Cells(4, 0).DisabledForeColor = dcFore
            .Cells(5, 0).DisabledForeColor = dcFore

            ' Cells 0 to 6 are bound in the order of ListColKansetsuhi.
            .Cells(0, 0).DataField = COL_BumonCode
            .Cells(1, 0).DataField = COL_BumonName
            .Cells(2, 0).DataField = COL_Furigana
            .Cells(3, 0).DataField = COL_ProjectHaifuKijunCode
            .Cells(4, 0).DataField = COL_ParentBumonCode
            .Cells(5, 0).DataField = COL_ParentBumonName
            .Cells(6, 0).DataField = COL_BumonNaibuID
        End With
        Me.dgdKansetsuhi.Template = kansetsuhiTemplate


        ' The upper sheet is bound before InitSheet and before Set_HaifusakiGrid reads its active
        ' row.
        Set_KansetsuhiGrid()

        dgdKansetsuhi.Controller.InitSheet()

        Dim haifusakiTemplate As GrapeCity.Win.ElTabelle.Template = Me.dgdHaifusakiProject.Template
        With haifusakiTemplate

            ' The lower sheet shows only code and name.
            .Cells(0, 0).DataField = COL_BumonCode
            .Cells(1, 0).DataField = COL_BumonName
        End With
        Me.dgdHaifusakiProject.Template = haifusakiTemplate

        ' Shows the children of the starting row; beforeMRow is still -1, so the first EnterEdit
        ' rebuilds the lower sheet again.
        Set_HaifusakiGrid(Me.dgdKansetsuhi.ActivePosition.MRow)
    End Sub

    ''' <summary>
    ''' Rebinds the upper sheet to a new view; the data source is cleared first, with redraw off, so
    ''' the sheet rebuilds from the new view.
    ''' </summary>
    Private Sub Set_KansetsuhiGrid()
        Try
            dgdKansetsuhi.Redraw = False
            dgdKansetsuhi.DataSource = Nothing
            ' Filter '6', sorted by SortKbn then BumonCode, so loaded rows come before new ones;
            ' CurrentRows hides deleted rows, and rows later added to the table show up through
            ' this live view.
            dispView = New System.Data.DataView(haifusakiData.CmmZaiBumonInfo.M_CmmZaiKomonsakiBumonInfo, String.Format("{0}='6'", COL_KyotsuhiBumon), String.Format("{0} ASC, {1} ASC", COL_SortKbn, COL_BumonCode), DataViewRowState.CurrentRows)
            dgdKansetsuhi.DataSource = dispView

            dgdKansetsuhi.Controller.InitCell()

        Finally
            dgdKansetsuhi.Redraw = True
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the lower sheet for upper-sheet row mRow from that row's code and parent code.
    ''' </summary>
    Private Sub Set_HaifusakiGrid(ByVal mRow As Integer)
        Try
            dgdHaifusakiProject.Redraw = False

            Dim bumon As String = String.Empty

            Dim code As String = Strings.RemoveSpace(dgdKansetsuhi.Item(mRow, ListColKansetsuhi.Code, 0).Text)
            bumon = Strings.RemoveSpace(dgdKansetsuhi.Item(mRow, ListColKansetsuhi.ParentCode, 0).Text)


            ' 上位部門内部ID取得
            Dim parentNaibuID As Integer = NullReplace.NInt(haifusakiData.CmmZaiBumonInfo.M_CmmZaiKomonsakiBumonInfo.Compute( _
                    String.Format("Max({0})", COL_BumonNaibuID), _
                    String.Format("{0}='{1}' AND {0}<>''", COL_BumonCode, Strings.EscapeQ(bumon, False)) _
                    ))

            ' 部門管理を使用しない場合は、0（共通部門）
            If haifusakiData.ZaiBasicInfo.M_ZaiBasicInfo(0).BumonKanriShiyoKbn = False Then
                parentNaibuID = 0
            End If

            Dim filter As String = String.Empty

            ' 両方空なら
            If String.Empty.Equals(code) And String.Empty.Equals(bumon) Then
                ' 新規行は全件
                filter = String.Format("{0} IS NULL", COL_JimushoID)

                ' 管理する・しないにかかわらず上位部門=共通は、子供すべて表示
            ElseIf parentNaibuID = 0 Then
                filter = String.Format("{0}='5'", COL_KyotsuhiBumon)

                ' それ以外は表示
            Else
                filter = String.Format("{0}='5' AND {1}={2}", COL_KyotsuhiBumon, COL_ParentBumonNaibuID, parentNaibuID)
            End If


            ' The view sits on a copy of the table, so the lower sheet neither shares rows with
            ' the working table nor affects the upper view; this local hides the field of the same
            ' name.
            Dim dispView As New System.Data.DataView(haifusakiData.CmmZaiBumonInfo.M_CmmZaiKomonsakiBumonInfo.Copy(), _
               filter, _
              String.Format("{0} ASC", COL_BumonCode), _
              System.Data.DataViewRowState.CurrentRows)

            dgdHaifusakiProject.DataSource = dispView

            dgdHaifusakiProject.Controller.InitCell()
        Finally
            dgdHaifusakiProject.Redraw = True
        End Try
    End Sub

    ''' <summary>
    ''' 行のデフォルト値を生成する
    ''' </summary>
    ''' <returns>生成されたデータ行オブジェクト</returns>
    Private Function CreateDefaultRow() As DataRow
        Dim row As DataRow = haifusakiData.CmmZaiBumonInfo.M_CmmZaiKomonsakiBumonInfo.NewRow

        ' 自事務所ID
        row.Item(COL_JimushoID) = UserContext.JimushoID

        ' 内部ID
        row.Item(COL_NaibuID) = UserContext.Komonsaki.NaibuID

        ' 部門内部ID
        row.Item(COL_BumonNaibuID) = tempNaibuID

        ' 表示順
        row.Item(COL_SortNumber) = DBNull.Value

        ' 部門コード
        row.Item(COL_BumonCode) = String.Empty

        ' 部門名
        row.Item(COL_BumonName) = String.Empty

        ' フリガナ
        row.Item(COL_Furigana) = String.Empty

        ' 上位部門内部ID
        row.Item(COL_ParentBumonNaibuID) = 0

        ' 部門レベル
        row.Item(COL_BumonLevel) = "0"

        ' 共通費部門
        row.Item(COL_KyotsuhiBumon) = "6"

        ' 賦課額区分
        row.Item(COL_HaifuGakuKbn) = "0"

        ' 事業区分
        row.Item(COL_JigyoKbn) = "0"

        ' 配賦基準区分
        row.Item(COL_ProjectHaifuKijunCode) = "1"

        ' 上位部門コード
        row.Item(COL_ParentBumonCode) = String.Empty

        ' 上位部門名
        row.Item(COL_ParentBumonName) = String.Empty

        ' 表示順区分
        row.Item(COL_SortKbn) = "1"

        ' 仮部門内部IDのデクリメント
        tempNaibuID -= 1

        Return row
    End Function

    ''' <summary>
    ''' 行追加処理
    ''' </summary>
    Private Sub AddRow()

        Try

            ' The active row must pass every check before a row is added; the flag keeps the
            ' check's cell moves from firing the sheet's handlers.
            isCellEventCancel = True

            ' エラーチェックを行い、問題があればエラーメッセージを表示し処理を中断
            If HasErrorOnRow(Me.dgdKansetsuhi.ActivePosition.MRow, ListErrorCheck.All) Then
                Exit Sub
            End If

            isCellEventCancel = False
            ' Focus leaves the sheet while its rows change and returns before the new position is
            ' set.
            btnBaseAffirmation.Focus()

            dgdKansetsuhi.Redraw = False

            Dim createRow As Integer = -1

            ' A row whose code is still empty, such as a padding row, is reused instead of adding
            ' one.
            For i As Integer = 0 To dgdKansetsuhi.MaxMRows - 1
                If dgdKansetsuhi.Item(i, ListColKansetsuhi.Code, 0).Text = String.Empty Then
                    createRow = i

                    Exit For
                End If
            Next

            If -1 = createRow Then
                ' With no empty row, a sheet line is added, the count set back, and a new DataRow
                ' added to the table so the bound view supplies the line; InitSheet then
                ' resynchronises the sheet.
                dgdKansetsuhi.Controller.AddLine()
                dgdKansetsuhi.MaxMRows -= 1
                haifusakiData.CmmZaiBumonInfo.M_CmmZaiKomonsakiBumonInfo.Rows.Add(CreateDefaultRow())

                createRow = dgdKansetsuhi.MaxMRows - 1
                dgdKansetsuhi.Controller.InitSheet()
            End If

            dgdKansetsuhi.Focus()
            dgdKansetsuhi.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(createRow, 0, 0)

        Finally
            isCellEventCancel = False
            dgdKansetsuhi.Redraw = True
        End Try
    End Sub


    ''' <summary>
    ''' 行削除処理
    ''' </summary>
    Private Sub DeleteRow()
        ' Nothing happens unless the user confirms the deletion.
        If UIUtil.ShowMessage(UserContext, Zai_Con_Delete, "", "", "", "", "", "") = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        Dim pos As GrapeCity.Win.ElTabelle.MPosition = Me.dgdKansetsuhi.ActivePosition
        Dim mRow As Integer = pos.MRow
        ' The hidden BumonNaibuID cell finds the backing DataRow; for unsaved rows it is negative.
        Dim naibuID As String = NullReplace.NStr(dgdKansetsuhi.Item(mRow, ListColKansetsuhi.BumonNaibuID, 0).Value)

        Dim row() As System.Data.DataRow = haifusakiData.CmmZaiBumonInfo.M_CmmZaiKomonsakiBumonInfo.Select(String.Format("{0}={1}", COL_BumonNaibuID, naibuID))
        Dim deleteChecker As New Zai.Fw2.UI.ServiceGateway.ZaiFw2DeleteCheckLogicGW
        '機能ID1：配賦基準項目（賦課項目）
        Dim resultData As Zai.Fw2.Data.ZaiFw2CheckProjectShiyoUmuResultData = deleteChecker.CheckProjectShiyoUmu(UserContext, naibuID, "1")

        'チェックエラーなし
        If resultData.messageID = String.Empty Then
            Try
                Me.dgdKansetsuhi.Redraw = False

                ' 削除時再表示の処理中なのかどうか
                isDeleteRow = True

                ' 現在のセルのポジション情報を取得する
                pos = Me.dgdKansetsuhi.ActivePosition

                btnBaseAffirmation.Focus()

                ' Delete removes an unsaved row outright and marks a loaded row as deleted; either
                ' way it leaves the CurrentRows view and the sheet.
                row(0).Delete()

                ' One padding row is added back to keep the minimum: 22 rows drop to 21 and return
                ' to 22.
                If Me.dgdKansetsuhi.MaxMRows < DefaultMRow Then
                    haifusakiData.CmmZaiBumonInfo.M_CmmZaiKomonsakiBumonInfo.Rows.Add(CreateDefaultRow())
                    dgdKansetsuhi.Controller.InitSheet()
                End If

                ' If the last row was deleted the cursor moves up one row and mRow follows;
                ' otherwise it stays at the same index, which now holds the next row.
                If Me.dgdKansetsuhi.MaxMRows <= pos.MRow Then
                    Me.dgdKansetsuhi.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(pos.MRow - 1, pos.Column, 0)
                    mRow -= 1
                Else
                    dgdKansetsuhi.ActivePosition = pos
                End If

                dgdKansetsuhi.Focus()
                ' Called directly because the same row index may now show a different department,
                ' which EnterEdit would not notice.
                Set_HaifusakiGrid(mRow)

            Finally
                ' 再描画を再開する
                Me.isDeleteRow = False

                Me.dgdKansetsuhi.Redraw = True
            End Try
        Else
            ' The department code and name are passed to the message with their column names.
            UIUtil.ShowMessage(UserContext, resultData.messageID, _
            COL_BumonCode, NullReplace.NStr(row(0).Item(COL_BumonCode)), _
            COL_BumonName, NullReplace.NStr(row(0).Item(COL_BumonName)), "", "")
        End If
    End Sub

    ''' <summary>
    ''' エラーチェック(既存データ)
    ''' </summary>
    ''' <param name="mRow">チェック対象の行</param>
    ''' <param name="checkTarget">チェック対象</param>
    ''' <returns>エラーがあればTrue</returns>
    ''' <remarks></remarks>
    Private Function HasErrorOnRow(ByVal mRow As Integer, Optional ByVal checkTarget As ListErrorCheck = ListErrorCheck.All) As Boolean

        ' The key action and UpdateMRowToDataSet push the active row's cell text into its DataRow,
        ' so the table-based checks below see what is typed; callers pass the active row as mRow.
        dgdKansetsuhi.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.LastColumn)
        dgdKansetsuhi.UpdateMRowToDataSet(dgdKansetsuhi.ActivePosition.MRow)

        ' エラーの有無を示すフラグ
        Dim hasError As Boolean = False

        ' エラーが存在する場合のエラーメッセージID
        Dim errorMessageID As String = String.Empty

        ' エラーが存在する場合のエラーセル列インデックス
        Dim errorCellCol As Integer = 0

        ' 間接費コードの重複
        If checkTarget = ListErrorCheck.All Or checkTarget = ListErrorCheck.Kansetsuhi Then
            ' The first failing code check wins: a duplicate code, then a space-only code on a new
            ' row, then an empty code on a loaded row.
            If IsDuplicateBumonCode(mRow) Then
                hasError = True
                errorMessageID = Zai_Err_DuplicationCode
                errorCellCol = ListColKansetsuhi.Code


                '部門コードがスペースのみ
            ElseIf IsSpaceOnlyBumonCode(mRow) Then
                hasError = True
                errorMessageID = Zai_Err_Code
                errorCellCol = ListColKansetsuhi.Code

                '部門コードが未入力
            ElseIf IsEmptyUpdateBumonCode(mRow) Then
                hasError = True
                errorMessageID = Zai_Err_Code
                errorCellCol = ListColKansetsuhi.Code

            End If
        End If

        Dim bumonCode As String

        ' 配賦先部門コード
        If checkTarget = ListErrorCheck.All Or checkTarget = ListErrorCheck.Haifusaki Then

            '部門コードがマスタ存在しない
            bumonCode = Me.dgdKansetsuhi.Item(mRow, ListColKansetsuhi.ParentCode, 0).Text.PadRight(3)
            If Not bumonCode.Trim = String.Empty _
            And Me.guiBumonGuide.GetBumonNaibuID(bumonCode) = -1 Then
                ' This check runs after the code checks, so when both fail its message and column
                ' replace theirs.
                hasError = True
                errorMessageID = Zai_Err_BumonCode
                errorCellCol = ListColKansetsuhi.ParentCode
            End If
        End If


        ' エラーメッセージの表示とポジションの選択を行う
        Dim errorPosition As GrapeCity.Win.ElTabelle.MPosition
        If hasError Then
            errorPosition = New GrapeCity.Win.ElTabelle.MPosition(mRow, errorCellCol, 0)

            ' The cell is marked while the message shows and unmarked once it closes with OK.
            dgdKansetsuhi.Controller.SetCellError(errorPosition)
            If DialogResult.OK.Equals(UIUtil.ShowMessage(UserContext, errorMessageID, "", "", "", "", "", "")) Then
                dgdKansetsuhi.Controller.ClearCellError(errorPosition)
            End If
        End If

        ' エラーの有無を返す
        Return hasError

    End Function

    ''' <summary>
    ''' 重複があればTrue
    ''' </summary>
    Protected Function IsDuplicateBumonCode(ByVal mRow As Integer) As Boolean
        ' Counts rows in the whole table, '5' rows included, whose code equals this row's text;
        ' the row itself is one of them, so only a count above 1 is a duplicate. For example, code
        ' "200" already on a '5' row counts 2.
        Dim flg As Boolean = False
        Dim bumonCode As String = dgdKansetsuhi.Item(mRow, ListColKansetsuhi.Code, 0).Text

        If Not String.Empty.Equals(Strings.RemoveSpace(bumonCode)) Then
            ' Added, Modified and Unchanged together cover every row that is not deleted.
            Dim dt As System.Data.DataTable = haifusakiData.CmmZaiBumonInfo.M_CmmZaiKomonsakiBumonInfo.GetChanges(DataRowState.Added Or DataRowState.Modified Or DataRowState.Unchanged)

            Dim count As Integer = NullReplace.NInt(dt.Compute( _
                    String.Format("Count({0})", COL_JimushoID), _
                    String.Format("{0}='{1}' AND {0}<>''", COL_BumonCode, Strings.EscapeQ(bumonCode, False)) _
                    ))

            If 1 < count Then
                flg = True
            End If
        End If
        Return flg
    End Function

    ''' <summary>
    ''' 部門コードがスペース(半角)を含む場合true
    ''' </summary>
    ''' <remarks></remarks>
    Private Function IsSpaceOnlyBumonCode(ByVal mRow As Integer) As Boolean
        ' Applies to new rows only: text that is not empty but that Strings.RemoveSpace reduces to
        ' empty. A new row left wholly empty passes and WriteData drops it.
        Dim flg As Boolean = False
        Dim bumonCode As String = dgdKansetsuhi.Item(mRow, ListColKansetsuhi.Code, 0).Text

        If IsAddBumonRow(mRow) AndAlso Not String.Empty.Equals(bumonCode) AndAlso String.Empty.Equals(Strings.RemoveSpace(bumonCode)) Then
            flg = True
        End If
        Return flg
    End Function

    ''' <summary>
    ''' 部門コードが未入力の場合にtrue（既存の）
    ''' </summary>
    ''' <param name="mRow"></param>
    ''' <remarks></remarks>
    Private Function IsEmptyUpdateBumonCode(ByVal mRow As Integer) As Boolean
        ' Loaded rows may not lose their code: a loaded row whose code Strings.RemoveSpace reduces
        ' to empty fails.
        Dim flg As Boolean = False
        Dim bumonCode As String = dgdKansetsuhi.Item(mRow, ListColKansetsuhi.Code, 0).Text

        ' 新規で未入力でなく、かつ入力された部門コードがスペースのみの場合
        If Not IsAddBumonRow(mRow) AndAlso String.Empty.Equals(Strings.RemoveSpace(bumonCode)) Then
            flg = True
        End If
        Return flg
    End Function

    ''' <summary>
    ''' 部門情報の追加分かどうか
    ''' </summary>
    ''' <remarks></remarks>
    Private Function IsAddBumonRow(ByVal mRow As Integer) As Boolean
        ' The hidden ID finds the DataRow among current rows; a missing row or a SortKbn other
        ' than "1" gives False.
        Dim naibuID As Integer = NullReplace.NInt(dgdKansetsuhi.Item(mRow, ListColKansetsuhi.BumonNaibuID, 0).Value)

        Dim row() As System.Data.DataRow = haifusakiData.CmmZaiBumonInfo.M_CmmZaiKomonsakiBumonInfo.Select(String.Format("{0} = {1}", _
            COL_BumonNaibuID, naibuID), "", DataViewRowState.CurrentRows)

        IsAddBumonRow = False

        If 0 < row.Length AndAlso NullReplace.NStr(row(0).Item(COL_SortKbn)) = "1" Then
            IsAddBumonRow = True
        End If
    End Function


    ''' <summary>
    ''' ファンクション処理の有効無効の設定処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetFunction()
        ' フォーカスのあるコントロールを基にファンクション処理の有効無効設定をするので要素番号を参照する
        Dim controlNumber As Integer = -1
        ' Groups: 1 for the parent-code column of the upper sheet, 2 for its other columns, 3 for
        ' the lower sheet, 4 for any other control.
        Dim usingControl As Control = Me.ActiveControl

        Select Case True
            Case usingControl Is dgdKansetsuhi
                Dim pos As GrapeCity.Win.ElTabelle.MPosition = Me.dgdKansetsuhi.ActivePosition

                Select Case pos.Column
                    Case ListColKansetsuhi.ParentCode
                        controlNumber = 1
                    Case Else
                        controlNumber = 2
                End Select

            Case usingControl Is dgdHaifusakiProject
                controlNumber = 3

            Case Else
                controlNumber = 4
        End Select

        ' Repeated calls for the same group return early, so the key bar is only rewritten on a
        ' group change.
        If controlNumber = beforeFuncNumber Then
            Exit Sub
        End If

        beforeFuncNumber = controlNumber

        Select Case controlNumber

            ' Group 1 adds SF2 and SF3 for paging the department guide; F6 and F8 depend on
            ' IsPastNoEdit in groups 1 and 2.
            Case 1
                If IsPastNoEdit Then
                    '過去データ参照を選択している場合表示しない
                    uclBaseFunction.F6KeyText = String.Empty
                    uclBaseFunction.F8KeyText = String.Empty
                    uclBaseFunction.F6Enabled = False
                    uclBaseFunction.F8Enabled = False
                Else
                    uclBaseFunction.F6KeyText = FNC_F6TEXT
                    uclBaseFunction.F8KeyText = FNC_F8TEXT
                    uclBaseFunction.F6Enabled = True
                    uclBaseFunction.F8Enabled = True
                End If

                uclBaseFunction.SF2KeyText = FNC_SF2TEXT
                uclBaseFunction.SF3KeyText = FNC_SF3TEXT
                uclBaseFunction.SF6KeyText = FNC_SF6TEXT
                uclBaseFunction.SF7KeyText = FNC_SF7TEXT
                uclBaseFunction.SF2Enabled = True
                uclBaseFunction.SF3Enabled = True
                uclBaseFunction.SF6Enabled = True
                uclBaseFunction.SF7Enabled = True

            Case 2
                If IsPastNoEdit Then
                    '過去データ参照を選択している場合表示しない
                    uclBaseFunction.F6KeyText = String.Empty
                    uclBaseFunction.F8KeyText = String.Empty
                    uclBaseFunction.F6Enabled = False
                    uclBaseFunction.F8Enabled = False
                Else
                    uclBaseFunction.F6KeyText = FNC_F6TEXT
                    uclBaseFunction.F8KeyText = FNC_F8TEXT
                    uclBaseFunction.F6Enabled = True
                    uclBaseFunction.F8Enabled = True
                End If

                uclBaseFunction.SF2KeyText = String.Empty
                uclBaseFunction.SF3KeyText = String.Empty
                uclBaseFunction.SF6KeyText = FNC_SF6TEXT
                uclBaseFunction.SF7KeyText = FNC_SF7TEXT
                uclBaseFunction.SF2Enabled = False
                uclBaseFunction.SF3Enabled = False
                uclBaseFunction.SF6Enabled = True
                uclBaseFunction.SF7Enabled = True

            ' In the lower sheet only detail paging is offered.
            Case 3
                uclBaseFunction.F6KeyText = String.Empty
                uclBaseFunction.F8KeyText = String.Empty
                uclBaseFunction.SF2KeyText = String.Empty
                uclBaseFunction.SF3KeyText = String.Empty
                uclBaseFunction.SF6KeyText = FNC_SF6TEXT
                uclBaseFunction.SF7KeyText = FNC_SF7TEXT
                uclBaseFunction.F6Enabled = False
                uclBaseFunction.F8Enabled = False
                uclBaseFunction.SF2Enabled = False
                uclBaseFunction.SF3Enabled = False
                uclBaseFunction.SF6Enabled = True
                uclBaseFunction.SF7Enabled = True

            ' Outside both sheets every key handled here is cleared and disabled.
            Case 4
                uclBaseFunction.F6KeyText = String.Empty
                uclBaseFunction.F8KeyText = String.Empty
                uclBaseFunction.SF2KeyText = String.Empty
                uclBaseFunction.SF3KeyText = String.Empty
                uclBaseFunction.SF6KeyText = String.Empty
                uclBaseFunction.SF7KeyText = String.Empty
                uclBaseFunction.F6Enabled = False
                uclBaseFunction.F8Enabled = False
                uclBaseFunction.SF2Enabled = False
                uclBaseFunction.SF3Enabled = False
                uclBaseFunction.SF6Enabled = False
                uclBaseFunction.SF7Enabled = False

        End Select
    End Sub

    ''' <summary>
    ''' 明細スクロール処理
    ''' </summary>
    ''' <param name="isFoward">進む場合True</param>
    ''' <remarks></remarks>
    Private Sub GridPageScroll(ByVal isFoward As Boolean)
        ' Only a focused sheet is paged; with focus elsewhere nothing happens.
        Select Case True
            Case Me.ActiveControl Is Me.dgdKansetsuhi
                dgdKansetsuhi.Controller.PageScroll(isFoward)
            Case Me.ActiveControl Is Me.dgdHaifusakiProject
                dgdHaifusakiProject.Controller.PageScroll(isFoward)
        End Select
    End Sub

    ''' <summary>
    ''' 画面の内容をDBへ反映する
    ''' </summary>
    Private Sub WriteData()
        ' With no added, deleted or modified rows nothing is sent, no history is written and the
        ' baseline stays as it is.
        Dim changeTable As System.Data.DataTable = _
       haifusakiData.CmmZaiBumonInfo.M_CmmZaiKomonsakiBumonInfo.GetChanges(DataRowState.Added Or DataRowState.Deleted Or DataRowState.Modified)

        If changeTable Is Nothing Then
            Exit Sub
        End If

        ' Everything below works on copies, so the working table and the sheets keep their
        ' temporary IDs and helper columns.
        Dim updateData As New Data.ZaiPjHaifusakiInputData

        updateData.CmmZaiBumonInfo = CType(haifusakiData.CmmZaiBumonInfo.Copy, CmmZaiKomonsakiBumonInfoData)
        updateData.ZaiBasicInfo = CType(haifusakiData.ZaiBasicInfo.Copy, ZaiBasicInfoData)
        updateData.ZaiKbnNameInfo = CType(haifusakiData.ZaiKbnNameInfo.Copy, ZaiKbnNameInfoData)

        ' All rows of the copy except deleted ones, used only for the highest current ID.
        changeTable = updateData.CmmZaiBumonInfo.M_CmmZaiKomonsakiBumonInfo.GetChanges(DataRowState.Added Or DataRowState.Modified Or DataRowState.Unchanged)
        ' New rows get real IDs counting up from the highest BumonNaibuID among current rows and
        ' the rows of the last loaded or saved baseline. The negative temporary IDs never raise
        ' that maximum. With a highest ID of 12, the first new row becomes 13 and the next 14.
        Dim bumonNaibuID As Integer = NullReplace.NInt(changeTable.Compute(String.Format("MAX({0}) + 1", COL_BumonNaibuID), ""))
        Dim loadedNextID As Integer = NullReplace.NInt(bumonDataLoad.M_CmmZaiKomonsakiBumonInfo.Compute(String.Format("MAX({0}) + 1", COL_BumonNaibuID), ""))
        If loadedNextID > bumonNaibuID Then
            bumonNaibuID = loadedNextID
        End If
        ' A result of 0 or less becomes 1, so real IDs start at 1.
        bumonNaibuID = NullReplace.NInt(IIf(bumonNaibuID <= 0, 1, bumonNaibuID))

        ' Rows with KyotsuhiBumon '6', loaded ones first, then new ones by BumonNaibuID
        ' descending, so IDs follow creation order: -1 gets 13 before -2 gets 14.
        Dim rows() As System.Data.DataRow = _
        updateData.CmmZaiBumonInfo.M_CmmZaiKomonsakiBumonInfo.Select( _
                 String.Format("{0}='6'", COL_KyotsuhiBumon), _
                 String.Format("{0} ASC, {1} DESC", COL_SortKbn, COL_BumonNaibuID), _
                 DataViewRowState.CurrentRows _
                )

        Dim bumonCode As String
        For Each row As System.Data.DataRow In rows
            ' Every listed row gets its parent ID again from its parent code, padded to three
            ' characters and escaped, as the highest BumonNaibuID with that code.
            bumonCode = Strings.EscapeQ(NullReplace.NStr(row.Item(COL_ParentBumonCode)).PadRight(3), False)
            row.Item(COL_ParentBumonNaibuID) = NullReplace.NInt(updateData.CmmZaiBumonInfo.M_CmmZaiKomonsakiBumonInfo.Compute( _
                    String.Format("Max({0})", COL_BumonNaibuID), _
                    String.Format("{0}='{1}' AND {0}<>''", COL_BumonCode, bumonCode) _
                    ))

            ' New rows whose code is blank, such as untouched padding rows, are dropped; the
            ' others take the next ID in turn.
            If NullReplace.NStr(row.Item(COL_SortKbn)) = "1" Then
                If String.Empty.Equals(Strings.RemoveSpace(NullReplace.NStr(row.Item(COL_BumonCode)))) Then
                    row.Delete()
                Else
                    row.Item(COL_BumonNaibuID) = bumonNaibuID
                    bumonNaibuID += 1
                End If
            End If
        Next

        ' The display-only columns are removed and the changes accepted, so the copy holds the
        ' final rows with no deleted ones.
        updateData.CmmZaiBumonInfo.M_CmmZaiKomonsakiBumonInfo.Columns.Remove(COL_ParentBumonCode)
        updateData.CmmZaiBumonInfo.M_CmmZaiKomonsakiBumonInfo.Columns.Remove(COL_ParentBumonName)

        updateData.CmmZaiBumonInfo.M_CmmZaiKomonsakiBumonInfo.Columns.Remove(COL_SortKbn)
        updateData.CmmZaiBumonInfo.AcceptChanges()

        ' One timestamp is shared by every history row of this save.
        Dim _zaiHistoryMaster As New ZaiHistoryMasterData
        Dim updateTime As Date = Now

        '削除データ
        For Each row As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow In bumonDataLoad.M_CmmZaiKomonsakiBumonInfo.Select(String.Format("{0}='6'", COL_KyotsuhiBumon))
            Dim afterRow As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow = updateData.CmmZaiBumonInfo.M_CmmZaiKomonsakiBumonInfo.FindByJimushoIDNaibuIDBumonNaibuID(row.JimushoID, row.NaibuID, row.BumonNaibuID)
            If afterRow Is Nothing Then
                AddHistoryMasterRow(_zaiHistoryMaster, "02", updateTime, row)
            End If
        Next
        '追加修正データ
        For Each row As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow In updateData.CmmZaiBumonInfo.M_CmmZaiKomonsakiBumonInfo.Select(String.Format("{0}='6'", COL_KyotsuhiBumon))
            Dim beforeRow As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow = bumonDataLoad.M_CmmZaiKomonsakiBumonInfo.FindByJimushoIDNaibuIDBumonNaibuID(row.JimushoID, row.NaibuID, row.BumonNaibuID)
            If beforeRow Is Nothing Then
                AddHistoryMasterRow(_zaiHistoryMaster, "00", updateTime, row)
            Else
                If beforeRow.BumonCode <> row.BumonCode OrElse beforeRow.BumonName <> row.BumonName Then
                    AddHistoryMasterRow(_zaiHistoryMaster, "01", updateTime, row)
                End If
            End If
        Next

        Dim wResultLogic As New ZaiPjHaifusakiInputBusinessLogicGW
        ' The rows and the history rows go to the gateway in one call.
        wResultLogic.WriteData(UserContext, updateData, _zaiHistoryMaster)

        ' With multi-user operation on, a master update is also recorded with the gateway.
        If ZaiFwUIUtil.IsMultiUserEnable Then
            Dim masterUpdate As New Zai.Fw.UI.ServiceGateway.ZaiFwCommonLogicGW
            masterUpdate.SetMasterUpdate(UserContext, ZaiFwConst.UpdateMaster.Kamoku, _
                                         "", "", Nothing, Nothing)
        End If

        ' The saved copy becomes the baseline for the next save's comparison and ID numbering.
        bumonDataLoad = CType(updateData.CmmZaiBumonInfo.Copy, CmmZaiKomonsakiBumonInfoData)       'Copy

    End Sub

    ''' <summary>
    ''' フォーカス時のイベントを追加する
    ''' </summary>
    ''' <param name="c">追加対象のコントロール</param>
    Private Sub AddEnterEvent(ByVal c As Control)
        ' Walks the control tree depth first, so controls nested in containers also call
        ' SetFunction on Enter.
        For Each ctl As Control In c.Controls
            AddHandler ctl.Enter, AddressOf Control_Enter

            If ctl.Controls.Count <> 0 Then
                AddEnterEvent(ctl)
            End If
        Next
    End Sub

    ''' <summary>
    ''' ZaiHistoryMasterRowデータを生成してaddする
    ''' </summary>
    ''' <param name="historyMaster">追加するZaiHistoryMasterDataオブジェクト</param>
    ''' <param name="actionKbn">処理区分</param>
    ''' <param name="updateTime">更新日時</param>
    ''' <param name="afterRow">履歴マスタ情報</param>
    ''' <remarks></remarks>
    Private Sub AddHistoryMasterRow(ByVal historyMaster As ZaiHistoryMasterData, ByVal actionKbn As String, ByVal updateTime As Date, ByVal afterRow As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow)
        ' Builds one history row for the current user with MasterKbn "5"; the code, name and ID
        ' come from the row given, which for action "02" is the baseline row.
        Dim historyMasterRow As ZaiHistoryMasterData.M_ZaiHistoryMasterRow = historyMaster.M_ZaiHistoryMaster.NewM_ZaiHistoryMasterRow
        historyMasterRow.JimushoID = UserContext.JimushoID
        historyMasterRow.NaibuID = UserContext.Komonsaki.NaibuID
        historyMasterRow.MasterKbn = "5"
        historyMasterRow.TimeStampDate = updateTime
        historyMasterRow.ActionKbn = actionKbn
        historyMasterRow.UserID = UserContext.User.UserID

        ' Kamoku and Hojo IDs are set null because these rows record departments.
        historyMasterRow.SetKamokuNaibuIDNull()
        historyMasterRow.SetHojoNaibuIDNull()

        historyMasterRow.NBumonNaibuID = afterRow.NBumonNaibuID
        historyMasterRow.NCode = afterRow.NBumonCode
        historyMasterRow.NName = afterRow.NBumonName
        historyMasterRow.NLastUpdateUserID = UserContext.User.UserID
        historyMasterRow.NLastUpdateTime = updateTime

        ' The row is added to the table passed in; the caller sends that table with the data.
        historyMaster.M_ZaiHistoryMaster.AddM_ZaiHistoryMasterRow(historyMasterRow)
    End Sub

#End Region

End Class
