' Handles the keyboard, mouse and closing events of the sub-account entry form, and loads the
' selected account and its sub-accounts into the dgdHojoKamoku grid. Choosing an account goes
' through SelectKamokuCode, which saves pending edits with DataSave, looks the account up and
' calls SetData. SetData resets the grid through ScreenDefault and sets the option groups from the
' account row; when sub-accounts are used, it fills the grid through SetHojoKamoku and then runs
' the tax logic on each row. The flag isNoSet is raised around programmatic focus and value
' changes, and the field rowZaiKanjoKamokuData holds the account currently shown, with Nothing
' meaning no account is selected. Closing saves, stores the screen state and releases the
' exclusive lock only after the concurrent-update check passes.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports GrapeCity.Win.ElTabelle

Partial Public Class frmZaiMsHojoKamokuInput
    Inherits frmZaiFwFormBase

#Region "メンバー変数"

#End Region

#Region "コントロール"

#End Region

#Region "イベント処理"

    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            Me.CloseMe()
        Catch ex As Exception

            '例外メッセージの表示
            UIUtil.ShowErrorMessage("F12キー(終了)が押された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try
    End Sub

    Private Sub uclBaseFunction_SF2KeyDown() Handles uclBaseFunction.SF2KeyDown
        Try
            ' Both guides are paged in the same direction at once; True pages forward, and SF3
            ' below passes False to page back.
            uclKamokuCode.PageScroll(True)
            guiKazeiKbnGuide.PageScroll(True)
        Catch ex As Exception

            '例外メッセージの表示
            UIUtil.ShowErrorMessage("SF2キー(案内前進)が押された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub uclBaseFunction_SF3KeyDown() Handles uclBaseFunction.SF3KeyDown
        Try
            uclKamokuCode.PageScroll(False)
            guiKazeiKbnGuide.PageScroll(False)
        Catch ex As Exception

            '例外メッセージの表示
            UIUtil.ShowErrorMessage("SF3キー(案内後退)が押された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub uclBaseFunction_SF6KeyDown() Handles uclBaseFunction.SF6KeyDown
        Try

            ' SF6 and SF7 page the detail grid through its controller, True forward and False
            ' back, and leave the guides untouched.
            dgdHojoKamoku.Controller.PageScroll(True)

        Catch ex As Exception

            '例外メッセージの表示
            UIUtil.ShowErrorMessage("SF6キー(明細前進)が押された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try
    End Sub

    Private Sub uclBaseFunction_SF7KeyDown() Handles uclBaseFunction.SF7KeyDown
        Try

            dgdHojoKamoku.Controller.PageScroll(False)

        Catch ex As Exception

            '例外メッセージの表示
            UIUtil.ShowErrorMessage("SF7キー(明細後退)が押された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try
    End Sub

    Private Sub uclBaseFunction_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
        ' SF12 closes every form through the shared FormController, not only this one.
        Try
            'すべて終了する
            FormController.Instance.AllClose()

        Catch ex As Exception

            '例外メッセージの表示
            UIUtil.ShowErrorMessage("SF12キー(全終了)が押された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub btnBaseAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBaseAffirmation.Click
        Try

            '入力中のセルを検証する
            If dgdHojoKamoku.Enabled Then
                ' Only the code column (0) and the tax category column (4) are validated before
                ' confirming; Validate commits the cell being edited, and if the controller then
                ' flags that cell as in error, the confirm stops with focus left in place.
                If (dgdHojoKamoku.ActivePosition.Column = 0) OrElse (dgdHojoKamoku.ActivePosition.Column = 4) Then
                    Me.Validate()
                    If dgdHojoKamoku.Controller.IsCellError(dgdHojoKamoku.ActivePosition) Then
                        Return
                    End If
                End If
            End If

            '他人が更新中でないか確認する
            If Me.IsScreenCheck(False) Then
                ' When the check reports that another user has changed the data, nothing is
                ' cleared or reloaded.
                Return
            End If

            '勘定科目コードを空にする
            uclKamokuCode.Text = String.Empty

            '勘定科目を選択し、勘定科目コードにフォーカスを移す
            SelectKamokuCode()
            ' SelectKamokuCode has just run against the emptied code control, so its
            ' save-and-reload decision is based on the cleared entry; focus then returns to the
            ' code entry for the next account.
            uclKamokuCode.Focus()

        Catch ex As Exception
            '例外メッセージの表示
            UIUtil.ShowErrorMessage("F12キー(終了)が押された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 補助科目情報登録・訂正が終了する時の処理
    ''' </summary>
    ''' <remarks>システムメニューの×、F12キー(終了)、[確認]ボタンの処理です</remarks>
    Private Sub frmZaiMsHojoKamokuInput_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Try
            ' When the lock could not be obtained earlier, the form closes with no update check,
            ' save or lock release.
            If hasExclusionErr Then
                'ビジー時は何もせず閉じる
                Exit Sub
            End If

            'トランザクション中に他人が更新した、または削除されていないか確認する
            If IsScreenCheck(False) Then
                ' If the data was updated or deleted by someone else during the session, the close
                ' is cancelled; focus moves to the cursor-setting panel and back into the grid
                ' with isNoSet raised for the duration of the move.
                isNoSet = True
                pnlCursorIdoSettei.Focus()
                dgdHojoKamoku.Focus()
                isNoSet = False
                e.Cancel = True
                Exit Sub
            End If

            ' 自動保存
            DataSave()

            ' 画面情報の退避処理
            Write()

            ' 呼び出し元がメニュー以外の場合のみ
            If Not parentFormName.Equals(GetType(frmZaiFwMenu).Name) Then
                ' データベース更新の有無のセット
                hojoInputHolder.HasUpdateData = hasUpdateData

            End If

            '排他が取れている（使用中でない）場合、独占を解除する
            If hasExclusion Then
                ' The lock is released last, after DataSave and Write, so the data stays locked
                ' while it is saved; hojoInputHolder receives the update flag only when the caller
                ' is not the menu form.
                MyBase.ReleaseExclusion()

            End If

        Catch ex As Exception

            '例外メッセージの表示
            UIUtil.ShowErrorMessage("補助科目情報登録・訂正が終了するときに行われる処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try
    End Sub

    ''' <summary>
    ''' 特殊キー処理中にエラーが発生した場合に例外を補足
    ''' </summary>
    ''' <remarks>特殊キー処理中にエラーが発生した場合に例外を補足します</remarks>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean

        ' Two keyboard paths are handled before the base class sees the key: Tab or Enter on
        ' either cursor-setting option jumps forward into the grid, and Shift+Tab or Shift+Enter
        ' on the confirm button jumps back into the grid. Returning True marks the key as
        ' consumed.
        Try

            ' Both options share the same target, so either one branches to Tab_Enter_KeyDown;
            ' shifted keys do not match these cases and pass through.
            If Me.ActiveControl.Name.Equals(optCursorIdoSettei0.Name) Then

                Select Case keyData
                    Case Keys.Tab, Keys.Enter

                        GoTo Tab_Enter_KeyDown

                End Select

            End If

            If Me.ActiveControl.Name.Equals(optCursorIdoSettei1.Name) Then

                Select Case keyData
                    Case Keys.Tab, Keys.Enter

                        GoTo Tab_Enter_KeyDown

                End Select

            End If

            ' Keys that matched neither option skip the forward jump.
            GoTo ProcessKeyDown

Tab_Enter_KeyDown:

            If dgdHojoKamoku.Enabled Then
                isNoSet = True
                ' Row 1, column 0 is the code cell of the first sub-account row, since
                ' SetHojoKamoku fills the grid from row 1; when the grid is disabled, the confirm
                ' button gets focus instead.
                dgdHojoKamoku.ActivePosition = New MPosition(1, 0, 0)
                dgdHojoKamoku.Focus()
                isNoSet = False
            Else
                btnBaseAffirmation.Focus()
            End If

            Return True

ProcessKeyDown:

            If Me.ActiveControl.Name.Equals(btnBaseAffirmation.Name) Then
                Select Case keyData

                    ' keyData carries modifiers, so Keys.Shift + Keys.Tab matches only the shifted
                    ' key; a plain Tab on the button falls through to the base class.
                    Case Keys.Shift + Keys.Tab, Keys.Shift + Keys.Enter

                        If dgdHojoKamoku.Enabled Then
                            ' The backward jump targets the bottom of the grid; MaxRow is the last
                            ' row index, for example 19 for a grid of 20 rows.
                            Dim MaxRow As Integer = dgdHojoKamoku.MaxMRows - 1
                            Dim cellPosition = 9

                            If dgdHojoKamoku.Enabled Then
                                isNoSet = True

                                ' With optCursorIdoSettei1 checked, columns are scanned from 9
                                ' down to 3, and within each column the rows from last to first.
                                ' The first enabled cell found is therefore the lowest one in the
                                ' rightmost column that has any. If no cell in columns 3 to 9 is
                                ' enabled, the active position is left unchanged.
                                If optCursorIdoSettei1.Checked Then

                                    Dim flag As Boolean = False
                                    Do
                                        For i As Integer = MaxRow To 0 Step -1
                                            If dgdHojoKamoku(i, cellPosition, 0).Enabled Then
                                                dgdHojoKamoku.ActivePosition = New MPosition(i, cellPosition, 0)
                                                flag = True
                                                Exit For
                                            End If
                                        Next

                                        If flag Then
                                            Exit Do
                                        End If

                                        cellPosition -= 1
                                    Loop While cellPosition >= 3
                                Else

                                    ' Otherwise only the last row is checked, in the column order
                                    ' 9, 8, 7, 5, 6, 4, with column 3 as the fallback when none of
                                    ' those is enabled.
                                    If dgdHojoKamoku(MaxRow, 9, 0).Enabled = True Then
                                        dgdHojoKamoku.ActivePosition = New MPosition(MaxRow, 9, 0)
                                    ElseIf dgdHojoKamoku(MaxRow, 8, 0).Enabled = True Then
                                        dgdHojoKamoku.ActivePosition = New MPosition(MaxRow, 8, 0)
                                    ElseIf dgdHojoKamoku(MaxRow, 7, 0).Enabled = True Then
                                        dgdHojoKamoku.ActivePosition = New MPosition(MaxRow, 7, 0)
                                    ElseIf dgdHojoKamoku(MaxRow, 5, 0).Enabled = True Then
                                        dgdHojoKamoku.ActivePosition = New MPosition(MaxRow, 5, 0)
                                    ElseIf dgdHojoKamoku(MaxRow, 6, 0).Enabled = True Then
                                        dgdHojoKamoku.ActivePosition = New MPosition(MaxRow, 6, 0)
                                    ElseIf dgdHojoKamoku(MaxRow, 4, 0).Enabled = True Then
                                        dgdHojoKamoku.ActivePosition = New MPosition(MaxRow, 4, 0)
                                    Else
                                        dgdHojoKamoku.ActivePosition = New MPosition(MaxRow, 3, 0)
                                    End If

                                End If
                                isNoSet = False
                                ' isNoSet is lowered before the grid takes focus, so the focus
                                ' change itself happens with the flag down.
                                dgdHojoKamoku.Focus()
                            Else
                                uclKamokuCode.Focus()
                            End If

                            Return True
                        Else
                            ' With the grid disabled, focus goes back to whichever cursor-setting
                            ' option is checked; Exit Function then returns False without calling
                            ' the base class.
                            If optCursorIdoSettei0.Checked Then
                                optCursorIdoSettei0.Focus()
                            ElseIf optCursorIdoSettei1.Checked Then
                                optCursorIdoSettei1.Focus()
                            End If

                            Exit Function
                        End If
                End Select

            End If

            ' Any key not consumed above gets the default processing; if an exception is caught
            ' below, the function returns False.
            Return MyBase.ProcessDialogKey(keyData)

        Catch ex As Exception

            '例外メッセージの表示
            UIUtil.ShowErrorMessage("特殊キー処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try
    End Function

    ''' <summary>
    ''' MouseWheelイベント
    ''' </summary>
    Private Sub dgdHojoKamoku_MouseWheel(ByVal sender As Object, ByVal e As MouseEventArgs) Handles dgdHojoKamoku.MouseWheel
        Try
            ' Marking the wheel event handled suppresses the grid's own scrolling, so each wheel
            ' event moves the view by exactly one row through TopLeft.
            CType(e, HandledMouseEventArgs).Handled = True

            ' A negative Delta scrolls down; for example, with TopLeft at row 3, a Delta of -120
            ' sets it to row 4 and a Delta of +120 sets it to row 2.
            If e.Delta < 0 Then

                'マウスホイールを下
                If dgdHojoKamoku.TopLeft.MRow.Equals(dgdHojoKamoku.MaxMRows - 1) Then
                    ' Scrolling down stops once the last row is at the top.
                    Exit Sub
                End If

                dgdHojoKamoku.TopLeft = New MPosition(dgdHojoKamoku.TopLeft.MRow + 1, 0, 0)

            Else

                'マウスホイールを上
                If dgdHojoKamoku.TopLeft.MRow.Equals(0) Then
                    ' Scrolling up stops at row 0.
                    Exit Sub
                End If

                dgdHojoKamoku.TopLeft = New MPosition(dgdHojoKamoku.TopLeft.MRow - 1, 0, 0)

            End If

        Catch ex As Exception
            '例外メッセージの表示
            UIUtil.ShowErrorMessage("マウスホイールのスクロール処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "内部処理"

#Region "デフォルト値設定(ScreenDefault)"

    ''' <summary>
    ''' デフォルト値設定
    ''' </summary>
    ''' <remarks>デフォルト値を設定します</remarks>
    Private Sub ScreenDefault()

        ' Setting the row count to zero before InitSheet empties the grid, so rows from the
        ' previously shown account are dropped before MaxRowCount rows are created again.
        dgdHojoKamoku.MaxMRows = 0

        'グリッドの初期化
        dgdHojoKamoku.Controller.InitSheet()

        '行数セット
        dgdHojoKamoku.MaxMRows = MaxRowCount

        'フォーカス制御の設定
        dgdHojoKamoku.Controller.IsFocusMoveOnEnter = False  'エンターキーを押してもフォーカス移動しない
        ' The same focus settings are applied again in SetHojoKamoku, after the row count changes
        ' there.
        dgdHojoKamoku.Controller.IsCellMoveOnTab = True     'タブキー
        dgdHojoKamoku.Controller.IsMoveOnTab = False        'フォーカスの原点をセル単位で設定を可能にする

        'セルEnabledがFalse時の背景色の設定
        dgdHojoKamoku.DisabledBackColor = SystemColors.Control

        'グリッドの初期化
        dgdHojoKamoku.Controller.InitSheet()

        '連動設定GroupBox, セル全体を使用可能にする
        gpbKanrenSettei.Enabled = True
        ' Both are enabled here unconditionally; SetData disables them again when no account is
        ' selected or sub-accounts are not used.
        dgdHojoKamoku.Enabled = True

    End Sub

#End Region

#Region "勘定科目選択時(SelectKamokuCode)"

    ''' <summary>
    ''' 勘定科目コードの下の項目名を選択した勘定科目コードの勘定科目名に設定
    ''' </summary>
    ''' <remarks>勘定科目選択時に行われる処理です</remarks>
    Private Sub SelectKamokuCode()

        '既に勘定科目コードが選択されているかチェックする
        If Not (rowZaiKanjoKamokuData Is Nothing) Then
            ' Reselecting the account already shown returns at once, skipping DataSave and the
            ' reload, so the grid contents stay as they are.
            If rowZaiKanjoKamokuData.KamokuNaibuID.Equals(uclKamokuCode.GetKamokuNaibuID) Then
                Exit Sub
            End If
        End If

        ' Pending edits for the account currently shown are saved before rowZaiKanjoKamokuData is
        ' replaced.
        DataSave()

        '選択された勘定科目の内部IDを取得
        Dim kamokuNaibuID As Integer
        ' The lookup below is keyed by office, client and account internal ID; if no row matches,
        ' rowZaiKanjoKamokuData becomes Nothing and SetData shows the screen with the settings
        ' group and grid disabled.
        kamokuNaibuID = uclKamokuCode.GetKamokuNaibuID

        '選択した勘定科目コードの勘定科目データを取得する
        rowZaiKanjoKamokuData = kanjoKamokuData.M_ZaiKanjoKamoku.FindByJimushoIDNaibuIDKamokuNaibuID(Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, kamokuNaibuID)

        'メンバー変数に保持している消費税情報をテキストボックスに設定する
        SetShohizeiInfo()

        'データの設定
        SetData()

        ' After SetData rebuilds the screen, the extended sub-account controls are disabled and
        ' the usage option is set according to the new account's internal ID.
        SetEnabledKakuchoHojo(False)

        SetEnabledHojoShiyoKbn(kamokuNaibuID)

    End Sub

#End Region

#Region "データの設定(SetData)"

    ''' <summary>
    ''' データの設定
    ''' </summary>
    ''' <remarks>取得したデータを画面に表示します</remarks>
    Private Sub SetData()

        ' Redraw stays off and isNoSet stays raised for the whole load; both are restored only at
        ' the end of this method.
        dgdHojoKamoku.Redraw = False

        'デフォルト値設定
        isNoSet = True
        ScreenDefault()
        ' AutoCheck is turned back on for all four options because the read-only branch at the end
        ' turns it off for the empty-sub-account options; without this, a past, non-editable
        ' account would leave them locked for the next account.
        Me.optHojoShiyoKbn0.AutoCheck = True
        Me.optHojoShiyoKbn1.AutoCheck = True
        Me.optSpaceHojoShiyoKbn0.AutoCheck = True
        Me.optSpaceHojoShiyoKbn1.AutoCheck = True

        If (rowZaiKanjoKamokuData Is Nothing) = True Then

            '勘定科目選択していない場合、連動設定GroupBoxと、セル全体の使用を不可にする
            gpbKanrenSettei.Enabled = False
            dgdHojoKamoku.Enabled = False

            '科目名の設定
            SetKamokuName()

        Else

            ' Grid rows are loaded only when the account uses sub-accounts; otherwise the grid is
            ' disabled and keeps the empty rows ScreenDefault created.
            If rowZaiKanjoKamokuData.HojoShiyoKbn = True Then

                '補助科目を使用する場合
                Me.optHojoShiyoKbn1.Checked = True

                '空補助科目使用区分グループ使用可能
                Me.pnlSpaceHojoShiyoKbn.Enabled = True

                '補助名摘要区分グループ使用可能
                Me.pnlHojoNameTenkiKbn.Enabled = True

                '補助科目出力区分グループ使用可能
                Me.pnlHojoMeisai.Enabled = True

                If rowZaiKanjoKamokuData.HojoNameTenkiKbn = True Then

                    '補助科目名摘要使用区分がTrueの場合
                    Me.optHojoNameTenkiKbn1.Checked = True

                Else

                    '補助科目名摘要使用区分がFalseの場合
                    Me.optHojoNameTenkiKbn0.Checked = True

                End If

                If rowZaiKanjoKamokuData.HojoMeisaiOutputKbn = True Then

                    '常に印字
                    Me.optHojoMeisaiOutput1.Checked = True

                Else

                    '絞込時のみ印字
                    Me.optHojoMeisaiOutput0.Checked = True

                End If

                '補助科目情報取得
                SetHojoKamoku()

                '補助科目使用区分は"する"の場合に関する処理
                SetByHojoShiyoKbn()

                '科目名の設定
                SetKamokuName()

                'Gray設定
                SetkbnGray(-1)

                '課税区分セルが使用可能な場合
                If dgdHojoKamoku(0, 4, 0).Enabled = True Then
                    ' Row 0's tax category cell stands for the whole column: when it is enabled,
                    ' each row's own category drives the tax logic; otherwise every row uses the
                    ' account's category from the code control.
                    For idx As Integer = 0 To (dgdHojoKamoku.MaxMRows - 1)
                        Dim retObj As ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData

                        retObj = CallShohizeiKbnLogic(idx, UIUtil.GetSheetValue(dgdHojoKamoku, idx, 4, 0))

                        ' A return Code of 0 applies the result as is; Code 1 resets the row's tax
                        ' category to 0 and reruns the logic on that value before applying it; any
                        ' other code leaves the tax settings unapplied, though SetTokureiEnable
                        ' still runs.
                        If retObj.Code.Equals(0) Then

                            '消費税区分カスタムロジック呼出処理
                            SetShohizeiKbnLogic(idx, retObj, UIUtil.GetSheetValue(dgdHojoKamoku, idx, 4, 0))
                        ElseIf retObj.Code.Equals(1) Then
                            dgdHojoKamoku(idx, 4, 0).Value = 0

                            retObj = CallShohizeiKbnLogic(idx, UIUtil.GetSheetValue(dgdHojoKamoku, idx, 4, 0))

                            '消費税区分カスタムロジック呼出処理
                            SetShohizeiKbnLogic(idx, retObj, UIUtil.GetSheetValue(dgdHojoKamoku, idx, 4, 0))
                        End If

                        SetTokureiEnable(idx)

                    Next idx
                Else
                    For idx As Integer = 0 To (dgdHojoKamoku.MaxMRows - 1)
                        Dim retObj As ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData
                        ' Only the returned SeikyuYukoKbn is used here; it enables column 8 and
                        ' lets it be activated on rows where it is True, while other rows keep
                        ' column 8 as it was.
                        retObj = CallShohizeiKbnLogic(idx, uclKamokuCode.GetSelectRow.KazeiKbn)
                        If retObj.SeikyuYukoKbn Then
                            Me.dgdHojoKamoku(idx, 8, 0).Enabled = True
                            Me.dgdHojoKamoku(idx, 8, 0).CanActivate = True
                            Me.dgdHojoKamoku(idx, 8, 0).Enabled = True
                            Me.dgdHojoKamoku(idx, 8, 0).CanActivate = True
                        End If

                        SetTokureiEnable(idx)

                    Next idx
                End If
            Else

                'しない場合は補助科目使用区分は"しない"
                Me.optHojoShiyoKbn0.Checked = True

                '補助科目情報のグループ全体を使用不可にする
                Me.pnlSpaceHojoShiyoKbn.Enabled = False

                '補助科目名摘要使用区分グループ使用不可
                Me.pnlHojoNameTenkiKbn.Enabled = False

                '補助科目出力区分グループ使用不可
                Me.pnlHojoMeisai.Enabled = False

                'セル(行一覧)全体の使用を不可にする
                Me.dgdHojoKamoku.Enabled = False

                '科目名の設定
                SetKamokuName()

            End If

            ' The empty-sub-account and total options are set from the account row whether or not
            ' sub-accounts are used.
            If rowZaiKanjoKamokuData.SpaceHojoShiyoKbn = True Then

                '空補助科目使用区分を「使用する」の場合ラジオボタンが「使用する」をチェックする
                Me.optSpaceHojoShiyoKbn1.Checked = True

            Else

                '空補助科目使用区分を「使用しない」の場合ラジオボタンが「使用しない」をチェックする
                Me.optSpaceHojoShiyoKbn0.Checked = True

            End If

            If rowZaiKanjoKamokuData.GokeiTenkiKbn = True Then
                '合計部別摘要区分が使用する場合、区分をTrueにする
                Me.optGokeiTenkiKbn1.Checked = True
            Else
                '合計部別摘要使用区分が使用しない場合、区分をFalseにする
                Me.optGokeiTenkiKbn0.Checked = True
            End If

            '空補助行の設定
            SetSpaceHojoRow()

        End If

        ' For data that is past and not editable, the empty-sub-account options are locked through
        ' AutoCheck rather than Enabled, and the equal-split, sub-account and grid-line functions
        ' are disabled.
        If MyBase.IsPastNoEdit Then
            Me.optSpaceHojoShiyoKbn0.AutoCheck = False
            Me.optSpaceHojoShiyoKbn1.AutoCheck = False
            SetEnabledKintoWariFunction(False)
            SetEnabledHojoFunction(False)
            SetEnabledGridLineFunction(False)
        End If


        ' hasPageUpdate is cleared after loading, so the values set programmatically above do not
        ' count as user changes.
        hasPageUpdate = False
        dgdHojoKamoku.Redraw = True
        isNoSet = False

    End Sub

#End Region

#Region "補助科目情報取得(SetHojoKamoku)"

    ''' <summary>
    ''' 補助科目情報取得
    ''' </summary>
    ''' <remarks>選択した科目に紐づく補助科目情報を取得します</remarks>
    Private Sub SetHojoKamoku()

        ' Does nothing when no account is selected, leaving the grid as ScreenDefault left it.
        If (rowZaiKanjoKamokuData Is Nothing) = False Then

            '勘定科目コードの下の項目名へ選択した勘定科目コードに紐づく勘定科目名を表示
            uclKamokuCode.SetNaibuIDDBValue(rowZaiKanjoKamokuData.KamokuNaibuID)

            'メンバー変数に保持している消費税情報をテキストボックスに設定する
            SetShohizeiInfo()

            '選択した勘定科目コードの内部IDを参照し、補助科目コードの表示件数を決定する
            Dim hojoKamokuWhere As String = String.Format("KamokuNaibuID = {0}", rowZaiKanjoKamokuData.KamokuNaibuID)
            ' Sub-accounts are filtered by the account's internal ID and sorted by HojoCode
            ' ascending, which is the order they appear in the grid; the same filter string is
            ' used for the invalid tax category lookup passed to the guide.
            Dim hojoKamokuDataRow() As ZaiHojoKamokuData.M_ZaiHojoKamokuRow = CType(hojoKamokuData.M_ZaiHojoKamoku.Select(hojoKamokuWhere, "HojoCode ASC"), ZaiHojoKamokuData.M_ZaiHojoKamokuRow())

            '無効消費税区分設定データの取得
            isInvalidKazeiKbnUse = GetInvalidKazeiKbnUse(hojoKamokuWhere)
            'ガイドに無効消費税区分設定データを渡す
            guiKazeiKbnGuide.IsInvalidKazeiKbnUse = isInvalidKazeiKbnUse

            '一つ目の表示条件で絞り込んだデータの件数を取得
            Dim hojoKamokuCount As Integer = hojoKamokuDataRow.Length

            '表示する行数が最初に設定している行数以下の場合、最初に設定した行数で作成する
            If hojoKamokuCount <= MaxRowCount Then
                ' The grid never has fewer than MaxRowCount rows: with 3 matching sub-accounts it
                ' keeps MaxRowCount rows, and with more matches than MaxRowCount, for example 25
                ' against 20, it grows to 25.
                dgdHojoKamoku.MaxMRows = MaxRowCount
            Else
                dgdHojoKamoku.MaxMRows = hojoKamokuCount
            End If

            'フォーカス制御の設定
            dgdHojoKamoku.Controller.IsFocusMoveOnEnter = False  'エンターキーを押してもフォーカス移動しない
            dgdHojoKamoku.Controller.IsCellMoveOnTab = True     'タブキー
            dgdHojoKamoku.Controller.IsMoveOnTab = False        'フォーカスの原点をセル単位で設定を可能にする

            'セルEnabledがFalse時の背景色の設定
            dgdHojoKamoku.DisabledBackColor = SystemColors.Control

            ' The cells are reinitialized and the drop-down lists rebuilt after MaxMRows is set,
            ' so they cover the resized grid.
            dgdHojoKamoku.Controller.IsSubstituteTextEditor = True

            dgdHojoKamoku.Controller.InitCell()

            SetCboList()

            ' 行カウンター
            Dim ctr As Integer = 1

            '補助科目コードにデータをセット
            For idx As Integer = 0 To hojoKamokuDataRow.Length - 1

                ' Data rows start at grid row 1, where ProcessDialogKey places the cursor; a
                ' sub-account with HojoNaibuID 0 is skipped and does not advance ctr, so
                ' sub-accounts with IDs 0, 5 and 7 land as 5 in grid row 1 and 7 in grid row 2.
                If hojoKamokuDataRow(idx).HojoNaibuID <> 0 Then

                    '補助科目コード（列）補助科目コードをセット
                    dgdHojoKamoku(ctr, 0, 0).Text = hojoKamokuDataRow(idx).HojoCode

                    '補助科目(列)補助科目名をセット
                    dgdHojoKamoku(ctr, 1, 0).Text = hojoKamokuDataRow(idx).HojoName

                    '補助科目(列)表示名称をセット
                    dgdHojoKamoku(ctr, 2, 0).Text = hojoKamokuDataRow(idx).HyojiName

                    '補助科目(列)フリガナをセット
                    dgdHojoKamoku(ctr, 3, 0).Text = hojoKamokuDataRow(idx).Furigana

                    '課税区分をセット
                    If IsDBNull(hojoKamokuDataRow(idx).NKazeiKbn) = False Then
                        ' The tax category cell is written only when NKazeiKbn is not DBNull;
                        ' otherwise it keeps the value left by InitCell.
                        dgdHojoKamoku(ctr, 4, 0).Value = hojoKamokuDataRow(idx).NKazeiKbn
                    End If

                    '区分をセットする
                    SetKbn(ctr, hojoKamokuDataRow(idx).ZeirituKbn, hojoKamokuDataRow(idx).ZeiritsuHenkoKbn, _
                            hojoKamokuDataRow(idx).InputKbn, hojoKamokuDataRow(idx).SeikyuKbn, hojoKamokuDataRow(idx).TokureiName)

                    ' ctr counts only the rows actually written, so skipped entries leave no gaps
                    ' in the grid.
                    ctr += 1

                End If

            Next idx

            '補助科目名セル等制御
            For idx As Integer = 0 To dgdHojoKamoku.MaxMRows - 1
                ' Runs for every grid row, including unfilled ones, so the name-cell state is set
                ' on the empty rows as well.
                SetEqualizeEnabled4HojoHyojiNameCell(idx)
            Next idx
        End If
    End Sub

#End Region

#End Region

End Class
