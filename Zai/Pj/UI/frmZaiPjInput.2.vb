' Runs the project registration and correction screen: it loads the project, department and
' completion-date data once through ZaiPjInputBusinessLogicGW, lists the departments in
' shtProjectList through the PjBmInfoDv view, and edits the selected row in the input controls.
' Header clicks re-sort the list through the FlgSort codes. Row clicks and code entry both check
' for unsaved edits before switching rows. The handlers share BeforeRow, BeforeCode, IsTsuikaMode
' and IsProjectListClickCancel. Validating sets the cancel flag when a failed check happened with
' the sheet focused, and EnteredCell then uses it to undo the click. Whenever a handler moves the
' selection itself, it detaches EnteredCell first so the row-change logic does not run.
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Data.GCM
Imports Jalnorex.Ixvorio.Framework.Data.GCM.GLM
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Pj.Data
Imports Jalnorex.Ixvorio.Zai.Pj.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports GrapeCity.Win.MultiRow
Imports GrapeCity.Win.BaseGrid
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.Input

Partial Public Class frmZaiPjInput
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

#Region "変数定義"

    'フリガナ取得イベント
#End Region

#Region "イベントプロシージャ"

#Region "フォームロード"
    ''' <summary>
    ''' フォームロード
    ''' </summary>
    ''' <remarks>初期表示</remarks>
    Private Sub frmZaiPjInput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Holding Ctrl and Alt while the form opens sets IsZenkiProjectCheckCancel; nothing in
            ' this file clears it again.
            If My.Computer.Keyboard.AltKeyDown AndAlso My.Computer.Keyboard.CtrlKeyDown Then
                Me.IsZenkiProjectCheckCancel = True
            End If

            'シートの初期設定 
            InitializeSheet()
            InitializeFunctionButton()
            'プロジェクト登録モード判定
            ModeHantei()

            Dim svc As New ZaiPjInputBusinessLogicGW
            ' One call returns every dataset the screen uses, and the fields below only point into
            ' this result; the arguments are fixed literals here.
            PjInputData = svc.GetData(UserContext, "0", "0", "", "", "", "")

            'データセット取得
            BasicInfoDs = PjInputData.BasicInfoDs  'M_ZaiBasicInfo
            ZaiBumonInfoDs = PjInputData.CmmZaiKomonsakiBumonInfoDs 'M_CmmZaiKomonsakiBumonInfo
            CPjBmInfoDs = PjInputData.CZaiProjectBumonInfoDs
            CPjKanseiDs = PjInputData.CZaiProjectKanseiDateDs
            ' DataSet.Copy gives an independent snapshot of the department rows as loaded, so
            ' later edits to CPjBmInfoDs do not change CPjBmInfoDsLoad.
            CPjBmInfoDsLoad = CType(CPjBmInfoDs.Copy, CZaiProjectBumonInfoData) '初期データを保持しておく

            ' The handlers below index this view by sheet row number (ActivePosition.Row and
            ' BeforeRow), so its row order is expected to match the order the sheet shows.
            PjBmInfoDv = New DataView(CPjBmInfoDs.C_ZaiProjectBumonInfo) 'デフォルトのIndexは主キー

            '画面表示時の初期設定
            Dim msg As String = PjInputData.MiseikojiKamokuRow.HyojiName.Trim
            ' The checkbox caption embeds the trimmed HyojiName of the MiseikojiKamoku row.
            chkGenkaFurikae.Text = String.Format("未成時の発生額を{0}へ振替しない", msg)

            ' Reads row 0 of M_ZaiBasicInfo, so that table must hold at least one row; otherwise
            ' the exception reaches the Catch below and the form closes.
            If BasicInfoDs.M_ZaiBasicInfo(0).BumonKanriShiyoKbn = True Then
                uclBumonCode.Enabled = True 'コントロール利用可
            Else
                uclBumonCode.Enabled = False 'コントロール利用不可
            End If

            ' The starting sort label is the ascending project-code text.
            lblHyojijunContent.Text = pjCodeAscText

            'プロジェクト一覧のデータセット
            SetListData(True)

            '一覧の最初のレコードにフォーカスを当てる
            If shtProjectList.MaxRows > 0 Then
                'シートイベントで処理できるようにする
                RemoveHandler shtProjectList.EnteredCell, AddressOf shtProjectList_EnteredCell
                ' EnteredCell is detached while the first row is selected in code, so the
                ' unsaved-edit checks do not fire; BeforeRow then records row 0 as the current
                ' row.
                shtProjectList.ActivePosition = New Position(10, 0)
                AddHandler shtProjectList.EnteredCell, AddressOf shtProjectList_EnteredCell
                BeforeRow = 0
            End If

            ' Called with False here, while the checkbox handler passes True.
            DateKanseiChange(False) '完成日状態変更処理(有効化、無効化)

            'Imeイベント追加
            furigana.SetCausesImeEvent(Me.txtProjectName, True)
            ' IME events on the name box make furigana raise ResultString, whose handler collects
            ' the reading into TmpFurigana.
            furigana.SetImeSentenceMode(txtProjectName, ImeSentenceMode.Phrase)

            '部門ID(ナンバリング)の最大値を取得
            Dim rows = ZaiBumonInfoDs.M_CmmZaiKomonsakiBumonInfo.Select("BumonNaibuID = MAX(BumonNaibuID)")
            ' The MAX filter returns only the rows holding the largest BumonNaibuID, and the first
            ' one is taken, so IDs 3, 7 and 5 give MaxNaibuID = 7; on an empty table no row
            ' matches and MaxNaibuID keeps its prior value.
            If rows.Length > 0 Then
                MaxNaibuID = CType(rows(0), CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow).BumonNaibuID
            End If

            'プロジェクト一覧列ヘッダクリック時のイベントを追加
            AddHandler Me.shtProjectList.ColumnHeaders.HeaderClick, AddressOf shtProjectListColumnHeaders_HeadersClick

            'ﾌｫｰﾑ内すべてのコントロールに対してイベントを追加する

            Dim con As Control
            ' Only the form's direct child controls are handed to SetLeaveEvent.
            For Each con In Me.Controls
                SetLeaveEvent(con)
            Next
            ' In the past-year no-edit state, the project-info group box is passed to
            ' SetPastNoEdit.
            If Me.IsPastNoEdit Then
                '過年度参照状態制御 2014/11/4
                Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwUIUtil.SetPastNoEdit(Me.gpbProjectInfo, Nothing)
            End If

            '選択行の背景色
            shtProjectList.HighlightColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(189, Byte), Integer))

        Catch ex As Exception
            ' Any failure during load shows the error and closes the form, so a partly initialised
            ' screen is never left open.
            UIUtil.ShowErrorMessage("プロジェクト登録・訂正画面を読込む時の処理でエラーが発生しました。", _
                                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            Me.CloseMe()
        End Try
    End Sub

#End Region

#Region "列ヘッダクリック時の処理"
    ''' <summary>
    ''' プロジェクト一覧の列ヘッダがクリックされた時
    ''' </summary>
    Private Sub shtProjectListColumnHeaders_HeadersClick(ByVal sender As System.Object, ByVal e As GrapeCity.Win.ElTabelle.ClickEventArgs)
        Try
            Const HEADER_CODE As Integer = 0 'プロジェクトコードの列index
            Const HEADER_BUMON As Integer = 2 '部門の列index
            Const HEADER_KANSEI As Integer = 3 '完成日の列index
            ' This keeps its default of 0 when the list is empty, so the reselect loop below only
            ' matches a row with ID 0.
            Dim KeepBumonNaibuID As Integer 'データ再表示しても同じ行を選択しておけるようにIDを退避

            ' Redraw is suspended while the list is rebuilt and turned back on just before the
            ' Catch.
            dgdProjectList.Redraw = False

            If shtProjectList.MaxRows > 0 Then
                ' The ID is captured before SetListData re-sorts the view, because the row number
                ' of the same department can change.
                KeepBumonNaibuID = NInt(PjBmInfoDv(shtProjectList.ActivePosition.Row)("BumonNaibuID"))
            End If

            ' FlgSort pairs are "0"/"1" for project code ascending/descending, "2"/"3" for
            ' department and "4"/"5" for completion date; a click turns ascending into descending
            ' and any other state into ascending. Example: FlgSort "3" and a click on the
            ' completion-date header gives "4", ascending. Clicks on other columns leave the sort
            ' unchanged.
            Select Case e.Column
                Case HEADER_CODE
                    If FlgSort = "0" Then
                        lblHyojijunContent.Text = pjCodeDescText
                        FlgSort = "1"
                        SetListData(True)
                    Else
                        lblHyojijunContent.Text = pjCodeAscText
                        FlgSort = "0"
                        SetListData(True)
                    End If
                Case HEADER_BUMON
                    If FlgSort = "2" Then
                        lblHyojijunContent.Text = bumonCodeDescText
                        FlgSort = "3"
                        SetListData(True)
                    Else
                        lblHyojijunContent.Text = bumonCodeAscText
                        FlgSort = "2"
                        SetListData(True)
                    End If
                Case HEADER_KANSEI
                    If FlgSort = "4" Then
                        lblHyojijunContent.Text = kanseiDescText
                        FlgSort = "5"
                        SetListData(True)
                    Else
                        lblHyojijunContent.Text = kanseiAscText
                        FlgSort = "4"
                        SetListData(True)
                    End If
            End Select

            'データ再表示しても同じ行を選択する
            For rowCount As Integer = 0 To PjBmInfoDv.Count - 1
                ' The saved department is found again in the new order and selected with
                ' EnteredCell detached; if no row matches, the selection is left where the sheet
                ' put it.
                If NInt(PjBmInfoDv(rowCount)("BumonNaibuID")) = KeepBumonNaibuID Then
                    '選択行変更通知をoffにする
                    RemoveHandler shtProjectList.EnteredCell, AddressOf shtProjectList_EnteredCell
                    shtProjectList.ActivePosition = New Position(10, rowCount)
                    BeforeRow = rowCount
                    AddHandler shtProjectList.EnteredCell, AddressOf shtProjectList_EnteredCell
                    Exit For
                End If
            Next

            ' In add mode the input focus goes back to the control being edited, rather than
            ' staying on the list.
            If IsTsuikaMode Then
                '追加編集モードなら追加セルにfocusを移す
                BeforeObject.Focus()
            End If

            dgdProjectList.Redraw = True

        Catch ex As Exception
            UIUtil.ShowErrorMessage("プロジェクト一覧の列ヘッダがクリックされた時の処理でエラーが発生しました。", _
                                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "プロジェクト一覧上でマウスボタンが押された場合"
    ''' <summary>
    ''' プロジェクト一覧上でマウスボタンが押された場合
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub shtProjectList_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles shtProjectList.MouseDown
        Try
            ' When several rows are block-selected, the click is ignored.
            If shtProjectList.GetBlocks(BlocksType.Row).Length > 1 Then
                Exit Sub '複数行選択したら終了
            End If

            If IsTsuikaMode Then

                ' In add mode the row highlight is dropped and focus returns to the edit control,
                ' so a click on the list does not look like a row selection.
                dgdProjectList.KeepHighlighted = False
                BeforeObject.Focus()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("プロジェクト一覧上でマウスボタンがクリックされた時の処理でエラーが発生しました。", _
                                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "プロジェクト一覧をクリックした時の処理"
    ''' <summary>
    ''' プロジェクト一覧をクリックした時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub shtProjectList_EnteredCell(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shtProjectList.EnteredCell

        Dim msgResult As DialogResult
        Dim TemporaryBlockCode As String
        Dim lp As Integer

        Try
            'シートイベントを無効化して行選択させないようにする
            If Me.IsProjectListClickCancel Then
                'シートイベント除去(戻すときに再度実行するため)
                RemoveHandler shtProjectList.EnteredCell, AddressOf shtProjectList_EnteredCell

                '選択行を元に戻す
                If BeforeRow <> -1 Then
                    ' Reached when txtProjectCode_Validating failed while the sheet had focus. The
                    ' click is undone by restoring BeforeRow, with the handler detached so the
                    ' restore does not re-enter here.
                    shtProjectList.ActivePosition = New Position(10, BeforeRow)
                End If

                '再度ｲﾍﾞﾝﾄ有効化
                AddHandler shtProjectList.EnteredCell, AddressOf shtProjectList_EnteredCell

                '編集状態のコントロールへFocusをあてる
                BeforeObject.Focus()

                ' The flag is cleared so that only the one pending selection change is cancelled.
                Me.IsProjectListClickCancel = False

                Exit Sub
            End If

            ' In add mode the checks always continue. Otherwise, moving to a row with the same
            ' department code ends here; both codes are padded to 3 characters, so "12" and "12 "
            ' compare equal.
            If IsTsuikaMode Then
                dgdProjectList.KeepHighlighted = False
            ElseIf BeforeRow > -1 Then
                If NStr(PjBmInfoDv(shtProjectList.ActivePosition.Row)("BumonCode")).PadRight(3) = _
                    NStr(PjBmInfoDv(BeforeRow)("BumonCode")).PadRight(3) Then
                    Exit Sub '変化なし
                End If
            End If

            '編集中のデータをチェックする
            If IsExtensionError() Then
                'シートイベント除去(戻すときに再度実行するため)
                RemoveHandler shtProjectList.EnteredCell, AddressOf shtProjectList_EnteredCell
                '選択行を元に戻す
                If BeforeRow <> -1 Then
                    ' Pending edits that fail IsExtensionError keep the old row selected, so the
                    ' sheet never moves away from invalid input.
                    shtProjectList.ActivePosition = New Position(10, BeforeRow)
                End If

                '再度ｲﾍﾞﾝﾄ有効化
                AddHandler shtProjectList.EnteredCell, AddressOf shtProjectList_EnteredCell
                Exit Sub
            End If

            '一覧にデータがない（空行の状態）場合
            If shtProjectList.MaxRows = 0 Then
                '編集状態へ移行
                txtProjectCode.Focus() '編集状態へ移行
                ' With no rows in the list, the click starts a new entry: the code box gets focus
                ' with its text fully selected.
                txtProjectCode.SelectAll() '全選択状態
                Exit Sub

            Else
                ' The save check and row load run only for a single-row selection; a multi-row
                ' selection skips straight to the mode reset below.
                If shtProjectList.GetBlocks(BlocksType.Row).Length < 2 Then 'クリックした行が「一覧に存在する行」で且つ「単独行」の場合

                    '編集中どうかのチェック(編集中の場合、値が変ったら保存を確認する)
                    Select Case IsDataChenge()
                        Case 1 '編集中の場合
                            ' A result of 1 from IsDataChenge leads to a save prompt. Yes saves,
                            ' No simply continues to load the clicked row, and Cancel restores the
                            ' previous row.
                            msgResult = UIUtil.ShowMessage(UserContext, "Zai_Con_PreservationCheck", "", "", "", "", "", "")
                            If msgResult = Windows.Forms.DialogResult.Yes Then
                                '対象の行を選択し、保存した後再度対象の行を選択する
                                TemporaryBlockCode = NStr(PjBmInfoDv(shtProjectList.ActivePosition.Row)("BumonCode")).PadRight(3)
                                ' The clicked department code is kept because ProjectToroku can
                                ' rebuild the list; after saving, the loop below finds that code
                                ' again to reselect the row.
                                ProjectToroku()
                                shtProjectList.Focus()
                                For lp = 0 To PjBmInfoDv.Count - 1
                                    If NStr(PjBmInfoDv(lp)("BumonCode")).PadRight(3) = TemporaryBlockCode Then
                                        shtProjectList.ActivePosition = New Position(10, lp)
                                        Exit For
                                    End If
                                Next
                            ElseIf msgResult = Windows.Forms.DialogResult.Cancel Then
                                'シートイベント除去(戻すときに再度実行するため)
                                RemoveHandler shtProjectList.EnteredCell, AddressOf shtProjectList_EnteredCell
                                '選択行を元に戻す
                                If BeforeRow <> -1 Then
                                    shtProjectList.ActivePosition = New Position(10, BeforeRow)
                                End If

                                '再度ｲﾍﾞﾝﾄ有効化
                                AddHandler shtProjectList.EnteredCell, AddressOf shtProjectList_EnteredCell
                                Me.BeforeObject.Focus()
                                Exit Sub
                            End If
                        ' A result of 9 reverts the selection the same way as Cancel; any other
                        ' result falls through to load the row.
                        Case 9 '項目チェックでエラーが検知された場合(項目が変更されていない場合には、殆どの場合正常終了する。一部まれにエラーとなることがある)
                            'シートイベント除去(戻すときに再度実行するため)
                            RemoveHandler shtProjectList.EnteredCell, AddressOf shtProjectList_EnteredCell
                            '選択行を元に戻す
                            If BeforeRow <> -1 Then
                                shtProjectList.ActivePosition = New Position(10, BeforeRow)
                            End If

                            '再度ｲﾍﾞﾝﾄ有効化
                            AddHandler shtProjectList.EnteredCell, AddressOf shtProjectList_EnteredCell
                            Exit Sub
                            '編集中の項目が無い場合Ｃａｓｅなし
                    End Select
                    ' Fills the input controls from the newly selected row.
                    NowRowSelect() '複数レコードが登録されている場合→選択行のデータを画面に表示

                End If
                '追加モードが押下されている場合は解除する

            End If
            ' Every path that gets this far leaves add mode, re-runs ModeHantei and stores the
            ' displayed code, padded to 3 characters, as BeforeCode.
            IsTsuikaMode = False
            ModeHantei()
            '再表示時に項目取得

            BeforeCode = txtProjectCode.Text.PadRight(3)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("プロジェクト一覧をクリックした時の処理でエラーが発生しました。", _
                                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try

    End Sub

#End Region

#Region "プロジェクトコードにフォーカスが移動した時"
    ''' <summary>
    ''' プロジェクトコードにフォーカスが移動した時
    ''' </summary>
    ''' <remarks>項目の値をセットしておく</remarks>
    Private Sub txtProjectCode_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtProjectCode.Enter

        Try
            ' Snapshot of the code on entry, padded to 3 characters (for example "5" becomes "5
            ' "); Validating compares against it to detect a change.
            BeforeCode = txtProjectCode.Text.PadRight(3)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("プロジェクトコードにフォーカスが移動した時にエラーが発生しました。", _
                                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "プロジェクトコードからフォーカスが移動する前"
    ''' <summary>
    ''' プロジェクトコードからフォーカスが移動する前
    ''' </summary>
    ''' <remarks>データの状態を(新規登録、抽出データを表示・編集)入力チェックをおこない。戻り値によって処理を変更する</remarks>
    Private Sub txtProjectCode_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtProjectCode.Validating
        Dim activeCntl As Boolean
        Dim msgResult As Windows.Forms.DialogResult
        Dim btContent As String
        Dim lp As Integer
        Try
            ' Whether the sheet held focus decides if a failed check must also cancel the list
            ' click, through IsProjectListClickCancel.
            activeCntl = shtProjectList.Focused 'フォーカスがシートにある場合はTrue

            ' In add mode only IsProjectCodeCheck runs: False lets focus leave, True cancels the
            ' focus move and, for a sheet click, flags the click for EnteredCell to undo.
            If IsTsuikaMode Then
                If Not IsProjectCodeCheck() Then
                    Exit Sub
                End If
                e.Cancel = True
                If activeCntl Then
                    Me.IsProjectListClickCancel = True
                End If
                Exit Sub
            End If

            '初期状態か(1回は項目値取得)、項目の値が変ったかチェック
            If "" = BeforeCode OrElse txtProjectCode.Text = BeforeCode Then
                Exit Sub
            End If



        ' IsProjectCodeCheck returns True when the typed code has an input error.
        If IsProjectCodeCheck() Then
            '入力エラー時
            e.Cancel = True

            If activeCntl Then
                'シート上でのクリックの場合
                Me.IsProjectListClickCancel = True

            End If

            Exit Sub
        Else
            '入力エラーがない場合
            '上書きボタン上でクリックされた場合はframeworkで処理を行う
            Select Case True
                ' For a click on the sheet, EnteredCell does the row switching; for the confirm
                ' button, its Click handler takes over.
                Case ActiveControl Is shtProjectList
                    'シート内クリックは何もしない
                Case ActiveControl Is btnBaseAffirmation
                    'frame work で処理を行う
                    Exit Sub
                Case Else
                    '変化あり


                    btContent = txtProjectCode.Text.PadRight(3)

                    ' A blank entry is not treated as a new code: the previous code is put back
                    ' and used for the lookup below.
                    If Trim(btContent) = "" Then '空白の場合ブランクではなく前の情報を表示する
                        txtProjectCode.Text = BeforeCode.TrimEnd
                        btContent = BeforeCode
                    End If

                    '編集中どうかのチェック(編集中の場合、値が変ったら保存を確認する)
                    Select Case IsDataChenge()
                        Case 1 '編集中の場合
                            msgResult = UIUtil.ShowMessage(UserContext, "Zai_Con_PreservationCheck", "", "", "", "", "", "")
                            Select Case msgResult
                                Case Windows.Forms.DialogResult.Yes
                                    ' Yes with invalid edits puts back the code of the row being
                                    ' left and keeps focus here.
                                    If IsExtensionError() Then
                                        'エラーがある場合キャンセル
                                        txtProjectCode.Text = NStr(PjBmInfoDv(BeforeRow)("BumonCode"))

                                        e.Cancel = True

                                        Exit Sub
                                    End If

                                    'プロジェクトコードを「戻す」(BaseのBeforeCodeを用いてシート側の登録を行うんだけども(ちょっと力技)
                                    txtProjectCode.Text = NStr(PjBmInfoDv(BeforeRow)("BumonCode"))
                                    '上書き保存を行う。
                                    UpdateProjectInfo()
                                    'シートの内容再表示

                                    SetListData(False)

                                ' No loads the typed code's data through SelectData without
                                ' saving.
                                Case Windows.Forms.DialogResult.No
                                    'システム日付最小を設定するとこの場合で表示行を変更してもこのイベントが発生し、NO選択でこの処理に入り、元の行に戻しする処理になり
                                    '変更後の日付がクリアされてしまう。元に戻さないように

                                    SelectData() '選択された内容へ移行
                                ' Cancel puts back the previous row's code and keeps focus in the
                                ' code box.
                                Case Windows.Forms.DialogResult.Cancel
                                    'プロジェクトコードをキャンセル
                                    txtProjectCode.Text = NStr(PjBmInfoDv(BeforeRow)("BumonCode"))
                                    e.Cancel = True
                                    Exit Sub
                                Case Else
                                    'その他

                            End Select
                        ' A result of 9 reverts the code just like Cancel.
                        Case 9 '項目チェックでエラーが検知された場合（該当行が全データ項目非表示の場合などで発生）
                            txtProjectCode.Text = NStr(PjBmInfoDv(BeforeRow)("BumonCode"))
                            e.Cancel = True

                            Exit Sub
                    End Select
                    ' Selects the row whose padded department code equals the typed code, records
                    ' it as BeforeRow and leaves add mode; if no row matches, the selection and
                    ' mode stay unchanged.
                    For lp = 0 To PjBmInfoDv.Count - 1
                        If NStr(PjBmInfoDv(lp)("BumonCode")).PadRight(3) = btContent Then
                            'シートイベントを有効にしてフォーカス移動感知(FormBaseにイベントを持った)
                            shtProjectList.ActivePosition = New Position(10, lp)
                            BeforeRow = lp
                            IsTsuikaMode = False
                            ModeHantei()

                            Exit For
                        End If
                    Next
            End Select
        End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("プロジェクトコードからフォーカスが移動する前の処理でエラーが発生しました。", _
                                   ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Finally
            ' Whatever branch cancelled validation, the code box regains focus with its text
            ' selected.
            If e.Cancel Then
                txtProjectCode.Focus()
                txtProjectCode.SelectAll() '全選択状態

            End If
        End Try
    End Sub

#End Region

#Region "プロジェクト名称にフォーカスがあたった時"
    ''' <summary>
    ''' プロジェクト名称にフォーカスがあたった時
    ''' </summary>
    ''' <remarks>フリガナ格納クリア</remarks>
    Private Sub txtProjectName_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtProjectName.Enter
        Try
            ' Cleared on entry so readings from an earlier edit are not added to the new furigana.
            TmpFurigana = ""
        Catch ex As Exception
            UIUtil.ShowErrorMessage("プロジェクト名称にフォーカスがあたった時の処理でエラーが発生しました。", _
                                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "プロジェクト名称の値が変更された時"
    ''' <summary>
    ''' プロジェクト名称の値が変更された時
    ''' </summary>
    ''' <remarks>プロジェクト名称が未入力の場合、フリガナをクリア</remarks>
    Private Sub txtProjectName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtProjectName.TextChanged
        Try
            'プロジェクト名称が未入力の場合、フリガナをクリア
            If Len(txtProjectName.Text) = 0 Then
                TmpFurigana = ""
                txtFurigana.Text = ""
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("プロジェクト名称の値が変更された時の処理でエラーが発生しました。", _
                                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "プロジェクト名称からフォーカスが外れる時"
    '***************************************************************************
    '処      理  : プロジェクト名称からフォーカスが外れる時
    '算出内容　　:  事前に取得したフリガナをプロジェクト名称フォーカス抜け時にいれる
    '***************************************************************************
    Private Sub txtProjectName_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtProjectName.Leave
        Try

            ' The collected reading is used only when the furigana box is empty, so a furigana the
            ' user typed is kept.
            If txtFurigana.Text = "" Then
                txtFurigana.Text = TmpFurigana
            End If


        Catch ex As Exception
            UIUtil.ShowErrorMessage("プロジェクト名称からフォーカスが外れる時の処理でエラーが発生しました。", _
                                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "プロジェクト名称フリガナ取得の処理"
    ''' <summary>
    ''' プロジェクト名称フリガナ取得の処理
    ''' </summary>
    ''' <remarks>プロジェクト名称フリガナを取得</remarks>
    Private Sub furigana_ResultString(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.ResultStringEventArgs) Handles furigana.ResultString
        Try

            ' Each IME result is appended, so converting "ア" and then "イ" leaves "アイ".
            TmpFurigana = TmpFurigana & e.ReadString

        Catch ex As Exception
            UIUtil.ShowErrorMessage("プロジェクト名称フリガナ取得の処理でエラーが発生しました。", _
                                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "集計先部門コードにフォーカスがあたった時"
    ''' <summary>
    ''' 集計先部門コードにフォーカスがあたった時
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBumonCode_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclBumonCode.Enter

        Try
            ' The SF2 and SF3 guide keys are enabled only while the department code has focus;
            ' uclBumonCode_Leave disables them again.
            uclBaseFunction.SF2Enabled = True
            uclBaseFunction.SF2KeyText = "案内前進"
            uclBaseFunction.SF3Enabled = True
            uclBaseFunction.SF3KeyText = "案内後退"

        Catch ex As Exception
            UIUtil.ShowErrorMessage("集計先部門コードにフォーカスがあたった時の処理でエラーが発生しました。", _
                                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

#End Region

#Region "集計先部門コード入力時の処理"

    Private Sub uclBumonCode_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclBumonCode.Validated
        ''' <summary>
        ''' 集計先部門コード入力時の処理
        ''' </summary>
        ''' <remarks>値が入力されている場合、集計先部門名称を取得して表示</remarks>
        Try

            ' The name is looked up only after a change, and Modified is reset so a later
            ' validation does not repeat the lookup.
            If uclBumonCode.Modified = True Then
                lblBumonName.Text = uclBumonCode.GetBumonName

                uclBumonCode.Modified = False
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("集計先部門コード入力時の処理でエラーが発生しました。", _
                                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "集計先部門コードのガイド選択時の処理"
    ''' <summary>
    ''' 集計先部門コードのガイド選択時の処理
    ''' </summary>
    ''' <remarks>選択された値をセット(ガイドがポップアップしないバージョン)</remarks>
    Private Sub uclBumonCode_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclBumonCode.GuideSelected
        Try
            '集計先部門コードが変更された場合、値は保持して集計先部門名称は保存タイミングで取得する
            uclBumonCode.Modified = True

            '次のコントロールへ移行
            Me.SelectNextControl(CType(Me.uclBumonCode, Windows.Forms.Control), True, True, True, True)


        Catch ex As Exception
            UIUtil.ShowErrorMessage("集計先部門コードのガイド選択時の処理でエラーが発生しました。", _
                                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "集計先部門コードからフォーカスが外れる時の処理"
    ''' <summary>
    ''' 集計先部門コードからフォーカスが外れる時の処理
    ''' </summary>
    ''' <remarks>ファンクションボタンの制御機能(SF2,SF3Key)</remarks>
    Private Sub uclBumonCode_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclBumonCode.Leave
        Try
            ' Resets the guide keys enabled in uclBumonCode_Enter.
            uclBaseFunction.SF2Enabled = False
            uclBaseFunction.SF2KeyText = ""
            uclBaseFunction.SF3Enabled = False
            uclBaseFunction.SF3KeyText = ""


        Catch ex As Exception
            UIUtil.ShowErrorMessage("集計先部門コードからフォーカスが外れる時の処理でエラーが発生しました。", _
                                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "｢完成の判断を売上伝票で自動判断しない｣でチェックが変更された時の処理"
    ''' <summary>
    ''' ｢完成の判断を売上伝票で自動判断しない｣でチェックが変更された時の処理
    ''' </summary>
    ''' <remarks>完成日の状態を制御</remarks>
    Private Sub chkKanseiHandan_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkKanseiHandan.CheckedChanged
        Try
            ' Passes True, unlike the load-time call, which passes False.
            DateKanseiChange(True) '完成日状態変更処理(有効化、無効化)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("｢完成の判断を売上伝票で自動判断しない｣でチェックが変更された時の処理でエラーが発生しました。", _
                                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "確認ボタン押下時の処理"

    Private Sub btnBaseAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBaseAffirmation.Click
        ''' <summary>
        ''' 確認ボタン押下時の処理
        ''' </summary>
        ''' <remarks>プロジェクト登録処理</remarks>
        Try
            ' Registration runs only when the edited data passes IsExtensionError.
            If IsExtensionError() Then Exit Sub


            ProjectToroku() 'プロジェクト登録処理

        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタン押下時の処理でエラーが発生しました。", _
                                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

#End Region

#End Region


End Class
