' Handles focus, validation and key-exit events for the uclShiwakeJisho field and the
' uclShiwakeStackerEditor field, blanking F2/F3 and disabling the list menu while either has
' focus, then restoring the menu on leave. The field hands its choice to the form through JishoID,
' which Enter resets to -1 and Validated or GuideSelected fill in before CallShiwakeJisho runs. A
' non-Nothing ShiwakeJishoMeisai blocks both the dialog calls and the menu re-enable. The class
' also writes month-selector choices to the database for multi-user locking, and marshals other
' users' changes onto the UI thread. It also forwards mouse-wheel messages to the control under
' the pointer.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Kc.UI
Imports Jalnorex.Ixvorio.Zai.Ms.UI
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports GrapeCity.Win.Input

Partial Public Class frmZaiSwShiwakeInputBase
    Inherits frmZaiFwShiwakeInputBase
    Implements IMessageFilter

#Region "フィールド"

#End Region

#Region "コントロール"

#End Region

#Region "イベント"

    Private Sub uclShiwakeJisho_Enter(sender As Object, e As EventArgs) Handles uclShiwakeJisho.Enter
        Try
            ' Unlike the stacker editor's Enter, this handler also switches the guide area and
            ' resets JishoID, so a later Validated that sees no edit leaves JishoID at -1.
            ChangeImplantGuideArea(True)
            SetFunction(FunctionType.F2Key, String.Empty)
            SetFunction(FunctionType.F3Key, String.Empty)

            ' 仕訳辞書フォーカス時に取得したIDをクリア
            JishoID = -1
            ' The list menu stays disabled while this field has focus; Leave turns it back on only
            ' when ShiwakeJishoMeisai is Nothing.
            SetEnabledShiwakeListMenu(dgdShiwakeList, False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳辞書(SF2)にフォーカスした時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub uclShiwakeJisho_Validating(sender As Object, e As ComponentModel.CancelEventArgs) Handles uclShiwakeJisho.Validating
        Try
            ' All three conditions must hold to reject: an unmodified field or empty text always
            ' passes, and only typed text that GetJishoID resolves to -1 is refused, with focus
            ' kept by e.Cancel.
            If uclShiwakeJisho.Modified AndAlso (Not uclShiwakeJisho.Text.Equals(String.Empty)) AndAlso uclShiwakeJisho.GetJishoID() = -1 Then
                uclShiwakeJisho.SetError()
                ' 条件を満たす仕訳辞書がありません。
                UIUtil.ShowMessage(UserContext, "Zai_Err_ShiwakeJishoCode", "", "", "", "", "", "")
                ' キャンセル設定
                e.Cancel = True
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳辞書(SF2)を検証する時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub uclShiwakeJisho_Validated(sender As Object, e As EventArgs) Handles uclShiwakeJisho.Validated
        Try
            If uclShiwakeJisho.Modified Then
                ' フラグの初期化
                uclShiwakeJisho.Modified = False
                ' Modified is cleared first, and the ID is read before DBValue is set to DBNull,
                ' so JishoID keeps what the field resolved at validation time.
                JishoID = uclShiwakeJisho.GetJishoID()
                uclShiwakeJisho.DBValue = DBNull.Value
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳辞書(SF2)を検証した後に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub uclShiwakeJisho_Leave(sender As Object, e As EventArgs) Handles uclShiwakeJisho.Leave
        Try
            ' InitFunctionKey undoes the F2/F3 blanking done on Enter, and it runs whether or not
            ' the menu is re-enabled below.
            InitFunctionKey()
            ' 「仕訳辞書」備考入力画面から遷移中以外の場合（SF4のEnable,Disableの制御）
            If ShiwakeJishoMeisai Is Nothing Then
                SetEnabledShiwakeListMenu(dgdShiwakeList, True)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳辞書(SF2)からフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub uclShiwakeJisho_KeyExit(sender As Object, e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclShiwakeJisho.KeyExit
        Try
            ' NextControl and CancelEdit open the dictionary flow, while AutomaticAdvance and
            ' PreviousControl return focus to the first input control; any other exit key does
            ' nothing here.
            If e.Key = ExitKeys.NextControl OrElse e.Key = ExitKeys.CancelEdit Then
                ' 仕訳入力の場合は、コントロールキー移動を許可する
                ' 現状がコントロールキーで移動して対象コントロールならコントロールキー以外の移動情報を許可しない
                '(コントロールキー移動するコントロールとタブインデックスが同じコントロールが存在した場合、コントロールのタブインデックス分移動することを防ぐ)

                If ShiwakeJishoMeisai Is Nothing Then
                    ' 「仕訳辞書」備考入力画面から遷移中以外の場合
                    ' 仕訳辞書を呼ぶ
                    CallShiwakeJisho()
                End If
            ElseIf e.Key = ExitKeys.AutomaticAdvance OrElse e.Key = ExitKeys.PreviousControl Then
                SelectFirstInputControl()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳辞書(SF2)からキー押下でフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    '''  ガイドで選択した時に発生するイベントをハンドリングする
    ''' </summary>
    ''' <param name="SelectCode">選択コード</param>
    Private Sub uclShiwakeJisho_GuideSelected(SelectCode As Object) Handles uclShiwakeJisho.GuideSelected
        Try
            ' JishoID and JishoDenpyoNumberNumbering are both set from the guide's selection
            ' before CallShiwakeJisho runs.
            JishoID = uclShiwakeJisho.GetJishoID()
            JishoDenpyoNumberNumbering = uclShiwakeJisho.DenpyoNumberNumbering
            CallShiwakeJisho()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳辞書(SF2)で埋め込みガイドを選択した時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub uclShiwakeStackerEditor_Enter(sender As Object, e As EventArgs) Handles uclShiwakeStackerEditor.Enter
        Try
            ' This handler blanks the same two keys and disables the menu like the dictionary
            ' field's Enter, but it leaves JishoID and the guide area untouched.
            SetFunction(FunctionType.F2Key, String.Empty)
            SetFunction(FunctionType.F3Key, String.Empty)
            SetEnabledShiwakeListMenu(dgdShiwakeList, False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("コピー仕訳入力欄にフォーカスした時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub uclShiwakeStackerEditor_KeyExit(sender As Object, e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclShiwakeStackerEditor.KeyExit
        Try
            If e.Key = ExitKeys.NextControl OrElse e.Key = ExitKeys.CancelEdit Then
                ' 仕訳入力の場合は、コントロールキー移動を許可する
                ' 現状がコントロールキーで移動して対象コントロールならコントロールキー以外の移動情報を許可しない
                '(コントロールキー移動するコントロールとタブインデックスが同じコントロールが存在した場合、コントロールのタブインデックス分移動することを防ぐ)

                If ShiwakeJishoMeisai Is Nothing Then
                    ' 「仕訳辞書」備考入力画面から遷移中以外の場合
                    ' コピー仕訳引用画面を呼ぶ
                    CallShiwakeStacker(Nothing)
                End If
            ElseIf e.Key = ExitKeys.AutomaticAdvance OrElse e.Key = ExitKeys.PreviousControl Then
                ' Besides moving focus, this branch hides the stacker panel and shows the
                ' dictionary panel only when IsUseShiwakeJisho returns True, so both panels can
                ' end up hidden.
                SelectFirstInputControl()
                If IsUseShiwakeJisho() Then
                    Me.pnlShiwakeJisho.Visible = True
                Else
                    Me.pnlShiwakeJisho.Visible = False
                End If
                Me.pnlShiwakeStacker.Visible = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("コピー仕訳入力欄からキー押下でフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub uclShiwakeStackerEditor_Leave(sender As Object, e As EventArgs) Handles uclShiwakeStackerEditor.Leave
        Try
            ' 「仕訳辞書」備考入力画面から遷移中以外の場合（SF4のEnable,Disableの制御）
            If ShiwakeJishoMeisai Is Nothing Then
                ' This Leave only re-enables the menu; unlike the dictionary field's Leave, it
                ' does not call InitFunctionKey.
                SetEnabledShiwakeListMenu(dgdShiwakeList, True)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("コピー仕訳入力欄からフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    '''  ガイドで選択した時に発生するイベントをハンドリングする
    ''' </summary>
    ''' <remarks>スタッカーガイドで選択した時引用</remarks>
    Private Sub ZaiFwImplantGuideShiwakeStacker_GuideStackerQuote(selects As List(Of Integer))
        ' Quoting is refused unless the input area is in Add or Insert mode; in that case an info
        ' panel is shown and CallShiwakeStacker is not reached.
        Try
            ' 追加・挿入時以外は呼び出し不可
            If (CurrentInputAreaMode <> InputAreaMode.Add AndAlso
                 CurrentInputAreaMode <> InputAreaMode.Insert) Then
                ShowInfoPanel("≪挿入･追加以外はできません≫", 5, False, True)
            Else
                CallShiwakeStacker(selects)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("コピー仕訳引用時の処理で例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub GetsujiSelector1_MouseUp(sender As Object, e As EventArgs) Handles GetsujiSelector1.SelectedIndexChanged, GetsujiSelector1.MouseUp
        ' The handler is bound to both SelectedIndexChanged and MouseUp, so UpdateGetsujiSelecter
        ' can run twice for one click that also changes the selection.
        UpdateGetsujiSelecter()
    End Sub

    Private Sub GetsujiSelector1_SelectChanging(sender As Object, getujiKbn As Integer, buttonState As ZaiFwGetsujiSelector.ButtonState, e As System.ComponentModel.CancelEventArgs) Handles GetsujiSelector1.SelectChanging
        Try
            ' A True result means the database reported a conflict, so the month change is
            ' cancelled and a message is queued instead of shown at once. IsRenzokuSearch is
            ' cleared only when the change is allowed.
            If WriteGetsujiSelectorData() Then
                e.Cancel = True
                ' 他ユーザーが操作中のため選択できません。先に相手の操作を確定させてください。
                ReserveShowMessage("Zai_Err_OccupyShiwakeTsukiFirst", Nothing)
            Else
                IsRenzokuSearch = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("月次セレクター選択内容変更時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 月次グリッドセレクター操作状況の確定処理
    ''' </summary>
    ''' <returns>True:エラー発生）</returns>

    Public Function WriteGetsujiSelectorData() As Boolean
        ' 入力中でない場合処理を抜ける
        If MainInputKbn = False AndAlso SubInputKbn = False Then
            ' Without main or sub input in progress there is nothing to lock, so no database call
            ' is made and the change is allowed.
            Return False
        End If
        ' 複数ユーザ稼動でない場合処理を抜ける
        If (ZaiFwUIUtil.IsMultiUserEnable = False) Then
            Return False
        End If

        ' Each selector button contributes its month number, except button 13, which passes
        ' KessanTsuki. For example, with buttons 3 and 5 selected and month 5 used by another
        ' user, the list ends as [3].
        Dim setTsukisu As New List(Of Integer)
        AddGetsujiSelectorDataWrite(setTsukisu, GetsujiSelector1.Button01SelectState, GetsujiSelector1.Button01DecisionState, 1)
        AddGetsujiSelectorDataWrite(setTsukisu, GetsujiSelector1.Button02SelectState, GetsujiSelector1.Button02DecisionState, 2)
        AddGetsujiSelectorDataWrite(setTsukisu, GetsujiSelector1.Button03SelectState, GetsujiSelector1.Button03DecisionState, 3)
        AddGetsujiSelectorDataWrite(setTsukisu, GetsujiSelector1.Button04SelectState, GetsujiSelector1.Button04DecisionState, 4)
        AddGetsujiSelectorDataWrite(setTsukisu, GetsujiSelector1.Button05SelectState, GetsujiSelector1.Button05DecisionState, 5)
        AddGetsujiSelectorDataWrite(setTsukisu, GetsujiSelector1.Button06SelectState, GetsujiSelector1.Button06DecisionState, 6)
        AddGetsujiSelectorDataWrite(setTsukisu, GetsujiSelector1.Button07SelectState, GetsujiSelector1.Button07DecisionState, 7)
        AddGetsujiSelectorDataWrite(setTsukisu, GetsujiSelector1.Button08SelectState, GetsujiSelector1.Button08DecisionState, 8)
        AddGetsujiSelectorDataWrite(setTsukisu, GetsujiSelector1.Button09SelectState, GetsujiSelector1.Button09DecisionState, 9)
        AddGetsujiSelectorDataWrite(setTsukisu, GetsujiSelector1.Button10SelectState, GetsujiSelector1.Button10DecisionState, 10)
        AddGetsujiSelectorDataWrite(setTsukisu, GetsujiSelector1.Button11SelectState, GetsujiSelector1.Button11DecisionState, 11)
        AddGetsujiSelectorDataWrite(setTsukisu, GetsujiSelector1.Button12SelectState, GetsujiSelector1.Button12DecisionState, 12)
        AddGetsujiSelectorDataWrite(setTsukisu, GetsujiSelector1.Button13SelectState, GetsujiSelector1.Button13DecisionState, KessanTsuki)
        AddGetsujiSelectorDataWrite(setTsukisu, GetsujiSelector1.Button14SelectState, GetsujiSelector1.Button14DecisionState, 14)
        AddGetsujiSelectorDataWrite(setTsukisu, GetsujiSelector1.Button15SelectState, GetsujiSelector1.Button15DecisionState, 15)
        AddGetsujiSelectorDataWrite(setTsukisu, GetsujiSelector1.Button16SelectState, GetsujiSelector1.Button16DecisionState, 16)

        ' 月次セレクターの選択状態をDBに反映する
        If New ZaiFwCommonLogicGW().UpdateGetsujiSelecterData(UserContext, setTsukisu) = 1 Then
            ShiwakeInputBaseDataHolder.GetsujiSelecterUpdate()
            Return True
        End If

        Return False
    End Function

    Private Sub AddGetsujiSelectorDataWrite(ByRef setTsukisu As List(Of Integer), isSelect As Boolean, status As ZaiFwGetsujiSelector.TsukiState, tsukisu As Integer)
        ' 月次セレクター選択 isSelectがTrue指定月をListに追加する
        If isSelect = True Then
            ' 他ユーザが選択している月の場合は、加えない
            If ShiwakeInputBaseDataHolder.OtherUserUpdateData.UsedOtherUser(tsukisu) = True Then
                ' Exit Sub and the Return below both just skip the month; the list is mutated in
                ' place, so nothing is added in either case.
                Exit Sub
            End If

            ' 優先中・専有中の場合は、加えない
            If status = ZaiFwGetsujiSelector.TsukiState.Yusen OrElse
                status = ZaiFwGetsujiSelector.TsukiState.NewYusen OrElse
                status = ZaiFwGetsujiSelector.TsukiState.NewSenyu OrElse
                status = ZaiFwGetsujiSelector.TsukiState.Senyu Then
                Return
            End If
            ' A month is added only when it is selected, not used by another user, and not in one
            ' of the four Yusen/NewYusen/NewSenyu/Senyu states.
            setTsukisu.Add(tsukisu)
        End If
    End Sub

    '''<summary>
    ''' 他ユーザー操作情報の処理をUIスレッドで実行する
    '''</summary>
    Private Sub UpdateGetsujiSelectorOccupyState()
        Try
            If Me.InvokeRequired Then
                ' Invoke runs the same method synchronously on the UI thread, so the calling
                ' thread waits until the lock icons are redrawn. Errors are logged, not shown,
                ' because this path may start off the UI thread.
                Me.Invoke(New MethodInvoker(AddressOf UpdateGetsujiSelectorOccupyState))
            Else
                ' 他ユーザーが操作している月次セレクターの状態を表示
                GetsujiSelector1.SetLockIcon()
                GetsujiSelector1.DrawNowStateButton()
            End If
        Catch ex As Exception
            Logger.Instance.WriteLine(LogLevel.Error, "他ユーザーの月次セレクター選択状態変更時の処理で例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 他ユーザーによる確定月変更への処理
    ''' </summary>
    Private Sub KakuteitsukiChange()
        Try
            If Me.InvokeRequired Then
                ' The same self-Invoke pattern as UpdateGetsujiSelectorOccupyState keeps the data
                ' refresh and the selector update on the UI thread.
                Me.Invoke(New MethodInvoker(AddressOf KakuteitsukiChange))
            Else
                ' 他ユーザーの操作を反映させる
                RefrashShiwakeKakuteiTsuki()

                ' 業務対象日付以前の最大月を取得
                Dim commonTsuki As Integer = NullReplace.NInt(ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.Compute("max(Tsukisu)", $"DenpyoDate <=#{Me.UserContext.Komonsaki.ToJigyoNendo}# and DeleteKbn = False"))
                ' 業務対象日付より後の最大月を取得
                Dim shiwakeTsuki As Integer = NullReplace.NInt(ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.Compute("max(Tsukisu)", $"Denpyodate > #{Me.UserContext.Komonsaki.ToJigyoNendo}# and DeleteKbn = False"))

                'セレクターへの反映
                GetsujiSelector1.RefrashShiwakeKakuteiTsuki(ShiwakeKakuteiTsukiData, If(shiwakeTsuki = 0, commonTsuki, shiwakeTsuki + KessanTsuki))
            End If
        Catch ex As Exception
            Logger.Instance.WriteLine(LogLevel.Error, "他ユーザーによる仕訳確定月変更変更時の処理で例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 他ユーザーによる仕訳挿入処理
    ''' </summary>
    Private Sub OtherUserShiwakeInsert(ByVal InputSortNumber As Integer, ByVal FromDate As DateTime, ByVal ToDate As DateTime)
        ' The loop variable is declared outside the Try and reused by the For Each below.
        Dim row As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow

        Try
            'データセットを操作されるため、データセットをロックする。
            SyncLock ShiwakeInterfaceData.TannitsuInfoDs
                ' The lock excludes only code that also locks TannitsuInfoDs. Rows whose date
                ' falls within FromDate..ToDate inclusive and whose InputSortNumber is at or above
                ' the given value shift up by one, opening that slot: with InputSortNumber 4, rows
                ' 3, 4, 5 become 3, 5, 6.
                For Each row In ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.Select($"DenpyoDate>='{FromDate}' AND DenpyoDate<='{ToDate}' AND InputSortNumber>={InputSortNumber}")
                    ' 仕訳処理データの仕訳並び順をひとつ後ろにする
                    row.InputSortNumber = row.InputSortNumber + 1
                Next row
            End SyncLock
        Catch ex As Exception
            Logger.Instance.WriteLine(LogLevel.Error, "他ユーザーによる仕訳挿入反映処理で例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Any exception while closing the panel is swallowed so the timer tick never shows an error
    ''' dialog.
    ''' </summary>
    Private Sub infoShowTimer_Tick(sender As Object, e As EventArgs) Handles infoShowTimer.Tick
        Try
            '情報パネルを閉じる
            CloseInfoPanel()
        Catch ex As Exception
        End Try
    End Sub
#End Region

#Region "メソッド"
    ''' <summary>
    ''' メニュー「仕訳辞書」の「仕訳辞書入力」 押下時の動作
    ''' </summary>
    Private Sub frmZaiSwShiwakeInputBase_mnuMsShiwakeJishoInputItemClick(sender As Object, e As EventArgs) Handles Me.mnuMsShiwakeJishoInputItemClick
        Try
            ' Pending input is written and the stacker guide is closed before the dictionary list
            ' form replaces this one. The holder is attached to ShiwakeInputBaseDataHolder before
            ' OpenReplace, so the opened form receives it with Add style and no modification or
            ' close flags set.
            WriteDB(False)
            CloseShiwakeStackerGuide()
            holderShiwakeJishoList = New ZaiMsShiwakeJishoListHolder With {
                .EntryStyle = DataEntryStyle.Add,
                .TransitionKbn = False,
                .IsAllClose = False,
                .IsModified = False}
            ShiwakeInputBaseDataHolder.DataHolder = holderShiwakeJishoList
            ProtectGuideState()
            FormController.Instance.OpenReplace("frmZaiMsShiwakeJishoList", Me, ShiwakeInputBaseDataHolder)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("メニューバー「仕訳辞書」クリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' メニューバー「機能ﾒﾆｭｰ(SF4)」クリック時の動作
    ''' </summary>
    Private Sub frmZaiSwShiwakeInputBase_mnuSwKinoListMenuItemClick(sender As Object, e As EventArgs) Handles Me.mnuSwKinoListMenuItemClick
        Try
            ' Any exception from showing the function menu is caught and reported as an error
            ' message instead of escaping the menu click.
            ShowKinoListMenu()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("メニューバー「機能ﾒﾆｭｰ(SF4)」クリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub frmZaiSwShiwakeInputBase_mnuSwMenuItemClick(sender As Object, e As EventArgs) Handles Me.mnuSwInvoiceKeikasochiMenuItemClick
        Try
            ' If IsFormShow finds an open instance of the form, that instance is closed before a
            ' new one is appended, so the user sees a fresh one.
            Dim openForm As FormBase = ZaiFwUIUtil.IsFormShow(UserContext, "frmZaiSwInvoiceKeikasochi", Me)
            If openForm IsNot Nothing Then
                openForm.Close()
            End If
            FormController.Instance.OpenAppend("frmZaiSwInvoiceKeikasochi", Me, Nothing)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("メニューバー「経過措置 期末金額確認」クリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' マウスホイールのメッセージをポインタ下のコントロールに転送する
    ''' </summary>
    Function PreFilterMessage(ByRef m As Message) As Boolean Implements IMessageFilter.PreFilterMessage
        Try
            ' For WM_MOUSEWHEEL, LParam carries the pointer's screen position. The message is
            ' resent to the window under the pointer only when it is a different handle, belongs
            ' to a managed control, and its form's Name matches this form's Name; returning True
            ' then drops the original message.
            If m.Msg = &H20A Then ' WM_MOUSEWHEEL
                Dim pt As Drawing.Point
                Dim hWndAtPt As IntPtr

                pt = New Drawing.Point(m.LParam.ToInt32)
                hWndAtPt = WindowFromPoint(pt)

                If (hWndAtPt <> IntPtr.Zero) AndAlso (hWndAtPt <> m.HWnd) AndAlso (Control.FromHandle(hWndAtPt) IsNot Nothing) AndAlso (Control.FromHandle(hWndAtPt).FindForm.Name = Me.Name) Then
                    'ポインタ下のコントロールにマウスホイールのメッセージを送る
                    SendMessage(hWndAtPt, m.Msg, m.WParam, m.LParam)

                    Return True
                End If
            ElseIf m.Msg = &H201 OrElse m.Msg = &H204 Then ' WM_LBUTTONDOWN, WM_RBUTTONDOWN
                ' Left and right button presses reset the ctrl-key timing but still fall through
                ' to return False, so the click is delivered normally.
                ResetCtrlKeyDownTime()
            End If
        Catch ex As Exception
        End Try

        ' False lets every message not consumed above, including those where an exception was
        ' swallowed, continue to normal dispatch.
        Return False
    End Function

#End Region

End Class
