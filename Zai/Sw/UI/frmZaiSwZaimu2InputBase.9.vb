' Handles keyboard navigation, function keys and input-area resets for a two-sided (debit/credit)
' entry form. Two flags, isForwardTabMove and isForwardTabMoveByEnter, carry state between
' handlers. The clip-note key hook and the confirmation-mark KeyExit handler raise them on Enter
' or Tab. A GotFocus handler reads them to skip a control whose input setting is "2", and a normal
' stop or the confirm button clears them. Function-key handlers each check their own Enabled flag,
' then route to add/edit confirmation, the calculator, dictionary panels, guides or the tax
' auto-entry setting. Every handler catches its own exceptions and reports them through
' UIUtil.ShowErrorMessage.
Option Explicit On



Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI


Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data


Imports Jalnorex.Ixvorio.Zai.Ms.UI
Imports Jalnorex.Ixvorio.Framework.Library
Partial Public Class frmZaiSwZaimu2InputBase
    Inherits frmZaiSwShiwakeInputBase

#Region " ﾌｧﾝｸｼｮﾝｷｰ "

    ''' <summary>
    ''' ダイアログキーフックメソッド付箋
    ''' </summary>
    ''' <param name="keyData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ProcessDialogKeyFusen(ByVal keyData As System.Windows.Forms.Keys) As Boolean

        ' Only the Enter branch returns True. After the Tab and Shift branches move focus, control
        ' reaches End Function, so the result is the Boolean default False; an exception in any
        ' branch also yields False.
        Try

            ' Enter raises both flags so the GotFocus handler of the next control knows the move
            ' was forward and came from Enter. The Enter key is then reported as handled.
            If keyData = Keys.Enter Then
                ''付箋でのEnter押下
                isForwardTabMove = True
                isForwardTabMoveByEnter = True
                ' SelectNextControl arguments: forward from uclFusen, tab-stop controls only,
                ' nested children included, wrapping past the last control.
                SelectNextControl(Me.uclFusen, True, True, True, True)
                Return True
            ElseIf keyData = Keys.Tab Then
                ''付箋でのTab押下
                isForwardTabMove = True
                ' Tab raises only the forward flag, leaving the Enter flag as it was.
                SelectNextControl(Me.uclFusen, True, True, True, True)
            ElseIf keyData = (Keys.Shift Or Keys.Enter) OrElse keyData = (Keys.Shift Or Keys.Tab) Then
                ' Shift+Enter and Shift+Tab move backward and raise no flag, so a following
                ' GotFocus on a setting-"2" control keeps focus instead of skipping it.
                SelectNextControl(Me.uclFusen, False, True, True, True)
            Else
                ' Any other key is reported as not handled here.
                Return False
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("付箋紙のキー入力時の処理で例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Function

#End Region

#Region " 確認マーク GotFocus "

    ''' <summary>
    ''' 確認マーク Enterｲﾍﾞﾝﾄ
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclKakuninMark_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclKakuninMark.Enter

        ' In WinForms, Enter fires before GotFocus, so this SF5 update runs before the skip
        ' decision in uclKakuninMark_GotFocus.
        Try
            '' SF5確認マーク
            SetFunctionSF5Key(Nothing)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認マークにフォーカスする時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

    ''' <summary>
    ''' 確認マーク Gotfocusｲﾍﾞﾝﾄ
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclKakuninMark_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclKakuninMark.GotFocus

        Try
            '' 登録ガイドをクリアし、インプラントガイドが表示可能な場合に初めて表示する。
            Me.ChangeImplantGuideArea(False)

            ' A "2" setting makes the control a pass-through on forward moves: focus is handed on
            ' while the forward flag is set. On a backward move the handler returns and the
            ' control keeps focus.
            If Me.GetInputSettei(sender).Equals("2") Then
                If isForwardTabMove = True Then
                    '' フォワードタブで移動してきた
                    Me.SelectNextControl(DirectCast(sender, System.Windows.Forms.Control), True, True, True, True)
                Else
                    ' The flags are left unchanged here, so they remain as they were when focus
                    ' arrived.
                    Return
                End If
            Else
                ' Reaching a control that is not set to "2" ends the forward run, so both flags
                ' are cleared. A later control set to "2" is then not skipped unless a new Enter
                ' or Tab raises the flag again.
                If Me.isForwardTabMove = True Then
                    Me.isForwardTabMove = False
                    ''Enter押下でスルーしたコントロールを通るときにフラグを初期化
                    isForwardTabMoveByEnter = False
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認マークにフォーカスした時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

#End Region

#Region " 確認マーク Exit "

    ''' <summary>
    ''' 確認マーク           Exitイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclKakuninMark_KeyExit(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclKakuninMark.KeyExit

        Try
            ' KeyExit comes from the GrapeCity input control and fires when the user leaves it by
            ' a key. Only Enter and Tab are acted on; other exit keys change nothing.
            Select Case e.Key
                Case GrapeCity.Win.Input.ExitKeys.Enter           ' Enter
                    ' An empty mark on Enter is filled from the previous entry's
                    ' KakuninMarkNaibuID. If PreShiwakeDenpyo is Nothing, the mark stays empty.
                    If Me.uclKakuninMark.DBValue Is DBNull.Value Then
                        '' 未入力の場合、前仕訳の確認マークを引き継ぐ
                        Dim preRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = Me.PreShiwakeDenpyo
                        If preRow IsNot Nothing Then
                            uclKakuninMark.SetKakuninMarkNaibuID(preRow.KakuninMarkNaibuID)
                        End If
                    End If
                    '' フォワードフラグON
                    isForwardTabMove = True
                    ' Both flags are raised so that controls set to "2" after the mark are skipped
                    ' by their GotFocus handlers.
                    isForwardTabMoveByEnter = True
                Case GrapeCity.Win.Input.ExitKeys.Tab             ' Tab
                    '' フォワードフラグON
                    Me.isForwardTabMove = True
            End Select

        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認マークからキー押下でフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

#End Region

#Region " 背景色を管理 "

    ''' <summary>
    ''' 背景色を管理 Leaveイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub BackColorController(ByVal sender As Object, ByVal e As EventArgs) Handles _
                uclKariKamokuCode.Leave, uclKariHojoCode.Leave, uclKariBumonCode.Leave, _
                uclKashiKamokuCode.Leave, uclKashiHojoCode.Leave, uclKashiBumonCode.Leave, _
                uclTekiyo.Leave, txtDenpyoNumber.Leave, txtDenpyoDateMonth.Leave, txtDenpyoDateDay.Leave, chkNaibuTorihikiKbn.Leave, _
                uclKariZeiritsuKbn.Leave, uclKariKazeiKbn.Leave, uclKariSeikyuKbn.Leave, uclKariInputKbn.Leave, _
                uclKashiZeiritsuKbn.Leave, uclKashiKazeiKbn.Leave, uclKashiSeikyuKbn.Leave, uclKashiInputKbn.Leave

        Try
            ' A control in an input-check error keeps its error color; leaving it does not repaint
            ' it, and SetShohizeiTabStopKbn is not called.
            If Me.IsError(sender) = True Then
                '' 入力チェックエラーの場合は赤色リセットしない
                Return
            End If

            '' 定型科目は常にスキップ色
            If Me.FixKomokuKbn = True Then
                ' When FixKomokuKbn is True, every sender gets the skip color for "0", except the
                ' voucher number in reference mode. The early return also bypasses
                ' SetShohizeiTabStopKbn.
                If Me.CurrentInputAreaMode = InputAreaMode.Reference AndAlso sender Is txtDenpyoNumber Then
                    '' 定型科目の場合、照会時は常にポア色
                    txtDenpyoNumber.BackColor = Me.ReadOnlyBackColor
                Else
                    '' 定型科目の場合、他項目は常にスキップ色
                    DirectCast(sender, System.Windows.Forms.Control).BackColor = GetSkipColor("0")
                End If
                Return
            End If

            ' The first matching branch wins. A tax-rate or tax-type control that fails its
            ' "2"-and-tab-stop test falls through to the final Else and is colored from its own
            ' setting.
            If Me.CurrentInputAreaMode = InputAreaMode.Reference AndAlso sender Is txtDenpyoNumber Then
                '' 照会時は常にポア色
                txtDenpyoNumber.BackColor = Me.ReadOnlyBackColor
            ElseIf sender Is Me.uclKariZeiritsuKbn AndAlso Me.GetInputSettei(sender).Equals("2") AndAlso Me.tabStopKariZeiritsuKbn Then
                '' 借方税率区分
                Me.uclKariZeiritsuKbn.BackColor = Me.GetSkipColor("0")
            ElseIf sender Is Me.uclKariKazeiKbn AndAlso Me.GetInputSettei(sender).Equals("2") AndAlso Me.tabStopKariKazeiKbn Then
                '' 借方課税区分
                Me.uclKariKazeiKbn.BackColor = Me.GetSkipColor("0")
            ElseIf sender Is Me.uclKashiZeiritsuKbn AndAlso Me.GetInputSettei(sender).Equals("2") AndAlso Me.tabStopKashiZeiritsuKbn Then
                '' 貸方税率区分
                Me.uclKashiZeiritsuKbn.BackColor = Me.GetSkipColor("0")
            ElseIf sender Is Me.uclKashiKazeiKbn AndAlso Me.GetInputSettei(sender).Equals("2") AndAlso Me.tabStopKashiKazeiKbn Then
                '' 貸方課税区分
                Me.uclKashiKazeiKbn.BackColor = Me.GetSkipColor("0")
            ElseIf sender Is Me.chkNaibuTorihikiKbn Then
                '' 内部取引区分
                Me.chkNaibuTorihikiKbn.BackColor = Me.GetSkipColor(Me.GetInputSettei(sender))
                ' The checkbox and its surrounding line box are painted with the same color, so
                ' the box matches the box the checkbox sits in.
                Me.linNaibuTorihikiKbnBox.BackColor = Me.GetSkipColor(Me.GetInputSettei(sender))
            ElseIf sender Is Me.uclKariSeikyuKbn Then
                '' 借方請求区分    
                Me.SetSeikyuKbnBackColor(sender, "")
            ElseIf sender Is Me.uclKashiSeikyuKbn Then
                '' 貸方請求区分
                Me.SetSeikyuKbnBackColor(sender, "")
            Else
                '' "設定" の状態により、発生色又はスキップ色にする
                DirectCast(sender, System.Windows.Forms.Control).BackColor = Me.GetSkipColor(Me.GetInputSettei(sender))
            End If

            ' Runs after every recolor that passes the error and fixed-item checks, so the tax
            ' tab-stop state is refreshed on each Leave of the listed controls.
            Me.SetShohizeiTabStopKbn()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("背景色を管理する処理中に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

#End Region

#Region " ファンクションボタン "

#Region " Ｆ10(確認)ボタン "

    ''' <summary>
    ''' Ｆ10(確認)ボタンENTER時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>
    ''' </remarks>
    Private Sub btnBaseAffirmation_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles btnBaseAffirmation.Enter

        Try
            '' 登録ガイドをクリアし、インプラントガイドが表示可能な場合に初めて表示する。
            Me.ChangeImplantGuideArea(False)

            ' Reaching the confirm button ends any forward run. Clearing the flags keeps a later
            ' GotFocus on a control set to "2" from skipping it.
            Me.isForwardTabMove = False
            ''Enter押下でスルーしたコントロールを通るときにフラグを初期化
            Me.isForwardTabMoveByEnter = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタンにフォーカスした時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

    ''' <summary>
    ''' Ｆ10(確認)ボタンCLICKﾒｿｯﾄﾞ
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnBaseAffirmation_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles btnBaseAffirmation.Click

        Try
            ' Add and Insert confirm through AddAffirmation. Edit and Reference confirm through
            ' EditAffirmation(True). Any other mode makes the click do nothing.
            If Me.CurrentInputAreaMode = InputAreaMode.Add OrElse _
              Me.CurrentInputAreaMode = InputAreaMode.Insert Then
                '' 新規追加時には入力エリア情報を追加する
                Me.AddAffirmation()

            ElseIf Me.CurrentInputAreaMode = InputAreaMode.Edit OrElse _
              Me.CurrentInputAreaMode = InputAreaMode.Reference Then
                '' 編集時には入力エリア情報を更新する
                Me.EditAffirmation(True)

            Else
                ' 処理なし

            End If

        Catch ex As Exception
            ' Exceptions here go to AffirmationException instead of the generic message box used
            ' by the other handlers.
            Me.AffirmationException(ex)

        End Try
    End Sub

    ''' <summary>
    ''' F4:電卓が押下された時
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSwZaimu2InputBase_F4KeyDown() Handles Me.F4KeyDown

        Try
            ' The tax amount opens the calculator only when all of these hold: it is not
            ' view-only, overwrite is either unused or active, and the value is not frozen. The
            ' amount field needs only to be writable. With any other active control, F4 does
            ' nothing.
            If Me.ActiveControl Is Me.txtShohizeigaku AndAlso Me.txtShohizeigaku.ViewOnly = False Then
                ''税額の場合、上書き中のみ電卓出す
                If Me.txtShohizeigaku.UseOverWrite = False OrElse _
                   Me.txtShohizeigaku.IsOverWrite = True Then
                    If Me.txtShohizeigaku.IsValueFreeze Then
                        Return
                    End If
                    MyBase.ShowCalculator(txtShohizeigaku)
                End If
            ElseIf Me.ActiveControl Is txtKingaku Then
                If Me.txtKingaku.ReadOnly = False Then
                    MyBase.ShowCalculator(txtKingaku)
                End If
            End If


        Catch ex As Exception
            UIUtil.ShowErrorMessage("F4:電卓が押下された時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

#End Region

#Region " F7(摘要表示切替)ボタン "

    ''' <summary>
    ''' F7:摘要表示切替が押下された時の挙動を定義します
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSwZaimu2InputBase_F7KeyDown() Handles Me.F7KeyDown

        Try
            ' A disabled F7 returns before the list and input-area check runs.
            If Me.uclBaseFunction.F7Enabled = False Then
                Return
            End If

            '' 仕訳リストと入力エリアをチェックします。
            Me.CheckShiwakeListAndInputArea()

            ' The current F7 caption picks the action. If the caption matches neither constant,
            ' only CheckShiwakeListAndInputArea has run.
            If Me.uclBaseFunction.F7KeyText = Me.F7KeyDispIrowake Then
                '' 色分け指示を表示する
                Me.ShowColorShiji()
            ElseIf Me.uclBaseFunction.F7KeyText = Me.F7KeyDisp Then
                '' 摘要入力を表示する
                Me.ShowTekiyoInput()
            End If

        Catch ex As Exception
            ' The message embeds the F7 caption at the time of failure, so it names whichever
            ' action was attempted.
            UIUtil.ShowErrorMessage(String.Format("F7:{0}が押下されたときに例外が発生しました", Me.uclBaseFunction.F7KeyText), ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

#End Region

#Region " F10(確認)ボタン "

    ''' <summary>
    ''' F10:確認が押下された時の挙動を定義します。
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub uclBaseFunction_F10KeyDown()

        Try
            ' F10 goes through PerformClick, so the key and the button share
            ' btnBaseAffirmation_Click and its mode dispatch.
            Me.btnBaseAffirmation.PerformClick()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F10:確認が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

#End Region

#Region " SF2(辞書呼出)ボタン "

    ''' <summary>
    ''' SF2:辞書呼出が押下されたときの挙動を定義します
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSwZaimu2InputBase_SF2KeyDown() Handles Me.SF2KeyDown

        Try
            ' A disabled SF2 exits before any panel or message is touched.
            If Me.uclBaseFunction.SF2Enabled = False Then
                Return
            End If

            '' 辞書引用中の処理
            If Me.JishoInyoKbn = True Then
                ' While JishoInyoKbn is True, SF2 only asks a yes/no question. Yes redisplays the
                ' input area at CurrentDenpyoIndex; either answer returns without opening the
                ' dictionary.
                If UIUtil.ShowMessage(Me.UserContext, "Zai_Con_InyoSkip", "", "", "", "", "", "") = DialogResult.Yes Then
                    Me.ShowInputAreaByIndex(Me.CurrentDenpyoIndex, False, True, True)
                End If
                Return
            End If

            If Me.ActiveControl Is Me.uclShiwakeStackerEditor Then
                ' An editor in error has its text emptied before the dictionary panel replaces the
                ' stacker panel.
                If Me.uclShiwakeStackerEditor.IsError = True Then
                    '' エディタにエラーがあればクリア
                    Me.uclShiwakeStackerEditor.Text = String.Empty
                End If
            End If

            '' ガイドまたは情報パネルのクロース
            Me.CloseInfoPanel()

            '' 仕訳辞書/スタッカー表示
            Me.pnlShiwakeJisho.Visible = True
            ' The dictionary and stacker panels are toggled as a pair: one is shown and the other
            ' hidden, as ReSetInputArea does as well.
            Me.pnlShiwakeStacker.Visible = False
            Me.uclShiwakeJisho.Select()
            ' Focus is called only when Select has made the dictionary the active control.
            If Me.ActiveControl Is Me.uclShiwakeJisho Then
                Me.uclShiwakeJisho.Focus()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF2:辞書呼出が押下された時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

#End Region

#Region " SF3(辞書登録)ボタン "

    ''' <summary>
    ''' SF3:辞書登録が押下された時の挙動を定義します
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSwZaimu2InputBase_SF3KeyDown() Handles Me.SF3KeyDown

        ' buf keeps the base holder's previous DataHolder so that Finally can put it back after
        ' the list form is opened or an error occurs.
        Dim buf As Object = Nothing

        Try
            '' S:辞書MTNの選択行からユーザ操作バッファへ格納
            Me.CheckShiwakeListAndInputArea()
            ' A new holder is created on every press, so nothing from an earlier SF3 is carried
            ' over.
            Me.holderShiwakeListZaimu2 = New ZaiMsShiwakeListZaimu2Holder()

            ''元帳入力の場合
            Dim isMotochou As Boolean = TypeOf Me Is frmZaiSwMotochoInput

            '' データソースを整理（画面表示対象の行のみを取得する）
            Dim tannitsuInfo As New CZaiTannitsuInfoData

            Dim filter As String = String.Empty

            ' For forms other than the ledger form, the view filter is narrowed temporarily to
            ' entries not deleted. Example: "KessanKbn = 1" becomes "KessanKbn = 1 AND DeleteKbn =
            ' False", and an empty filter becomes "DeleteKbn = False". The ledger form uses its
            ' view as filtered.
            If Not isMotochou Then
                filter = Me.ShiwakeDataView.RowFilter

                '' 表示仕訳（削除されていない仕訳のみ）
                Me.ShiwakeDataView.RowFilter = If(filter.Trim() = String.Empty, "", filter.Trim() & " AND ") & "DeleteKbn = False"
            End If

            '全仕訳中の表示仕訳
            Dim showSerials As New HashSet(Of Integer)
            ' The serial numbers of the visible rows form the set that selects rows from the full
            ' dataset below.
            For i As Integer = 0 To ShiwakeDataView.Count - 1
                showSerials.Add(NullReplace.NInt(ShiwakeDataView(i).Row("SerialNumber")))
            Next

            If Not isMotochou Then
                ' The original filter is restored before the copy, so the grid's visible rows are
                ' unchanged after SF3.
                Me.ShiwakeDataView.RowFilter = filter
            End If

            ' Rows are imported in the dataset's own order, not the view's sort order. A serial
            ' number is matched once in the set even if several rows share it.
            For Each row As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow In Me.ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.Rows
                If (showSerials.Contains(row.SerialNumber)) Then
                    tannitsuInfo.C_ZaiTannitsuInfo.ImportRow(row)
                End If
            Next

            '' １行以上であることをチェック
            If tannitsuInfo.C_ZaiTannitsuInfo.Rows.Count = 0 Then
                ' With no visible entry, the list form is not opened. buf is still Nothing, so
                ' Finally restores nothing.
                Return
            End If

            Me.CloseShiwakeStackerGuide()

            Me.holderShiwakeListZaimu2.TransitionKbn = True
            Me.holderShiwakeListZaimu2.DispShiwakeDenpyo = tannitsuInfo
            Me.holderShiwakeListZaimu2.IsModified = False

            ' S:共通手動追加
            buf = MyBase.ShiwakeInputBaseDataHolder.DataHolder
            ' The holder swap must happen before OpenReplace, which receives the base holder
            ' carrying the new list data. Finally swaps back only when the earlier DataHolder was
            ' not Nothing.
            MyBase.ShiwakeInputBaseDataHolder.DataHolder = Me.holderShiwakeListZaimu2
            ' E:共通手動追加
            MyBase.ProtectGuideState()

            FormController.Instance.OpenReplace("frmZaiMsShiwakeListZaimu2", Me, MyBase.ShiwakeInputBaseDataHolder)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF3:辞書登録が押下された時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        Finally

            If buf IsNot Nothing Then
                MyBase.ShiwakeInputBaseDataHolder.DataHolder = buf
            End If

        End Try
    End Sub

#End Region


#Region " SF7(案内表示)ボタン "

    ''' <summary>
    ''' SF7:案内表示が押下された時の挙動を定義します
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSwZaimu2InputBase_SF7KeyDown() Handles Me.SF7KeyDown

        Try
            ' SF7 does nothing when it is disabled or when the guide is already marked as shown
            ' for the active control.
            If Me.uclBaseFunction.SF7Enabled = False OrElse GetGuideDispKbn(MyBase.ActiveControl) Then
                Return
            End If

            '' 金額にフォーカスがある場合、一旦摘要へ移動する
            Dim isKingakuActive As Boolean = False
            ' The amount field gives focus to uclTekiyo first, so the guide calls below act on the
            ' active control after that move. Focus is returned to the amount field afterward.
            If MyBase.ActiveControl Is Me.txtKingaku Then
                Me.uclTekiyo.Focus()
                isKingakuActive = True
            End If

            ' Order: open the guide once, clear the active control's guide flag, then rebind the
            ' entries with False before focus is restored.
            MyBase.GuideOpensOnce()
            SetGuideDispKbn(MyBase.ActiveControl, False)
            Me.ReBindShiwakeDenpyo(False)

            If isKingakuActive Then
                Me.txtKingaku.Focus()
            End If

            ' F2 and F3 captions are blanked on every SF7. SF9 is blanked only when the active
            ' control is a ZaiFwSwTekiyoTextEditor.
            SetFunction(FunctionType.F2Key, "")
            SetFunction(FunctionType.F3Key, "")
            If TypeOf MyBase.ActiveControl Is ZaiFwSwTekiyoTextEditor Then
                SetFunction(FunctionType.SF9Key, "")
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF7:案内表示を実行する時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

#End Region

#Region " SF9(摘要切替)ボタン "

    ''' <summary>
    ''' SF9:摘要ガイド用摘要切替が押下された時の挙動を定義します
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSwZaimu2InputBase_SF9KeyDown() Handles Me.SF9KeyDown

        Try
            If Me.uclBaseFunction.SF9Enabled = False Then
                Return
            End If

            '' 摘要ガイドがオンであればオフに、オフであればオンにする
            Dim flgGuide As Boolean = True
            If GetGuideDispKbn(Me.ActiveControl) = False Then
                flgGuide = False
                SetGuideDispKbn(Me.ActiveControl, True)
            End If
            Me.uclTekiyo.DrawNextGuide()
            SetGuideDispKbn(Me.ActiveControl, flgGuide)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF9:摘要切替時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

#End Region

#Region " SF10(税額自動発生区分)ボタン "

    ''' <summary>
    ''' SF10:税額自動発生区分が押下された時の挙動を定義します
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSwZaimu2InputBase_SF10KeyDown() Handles Me.SF10KeyDown

        Try
            ' A disabled SF10 leaves the setting untouched.
            If Me.uclBaseFunction.SF10Enabled = False Then
                Return
            End If

            '' 仕訳リストと入力エリアをチェックします。
            Me.CheckShiwakeListAndInputArea()

            '税額発生区分の変更
            Me.BasicInfoData.M_ZaiBasicInfo(0).ZeiGakuShiwakeAutoKbn = Not Me.BasicInfoData.M_ZaiBasicInfo(0).ZeiGakuShiwakeAutoKbn
            ' The setting is a toggle on the first basic-info row, True becomes False and back.
            ' IsUpdateZeigakuShiwakeAutoKbn records that the value has changed on this form.
            Me.IsUpdateZeigakuShiwakeAutoKbn = True

            '' SF10のラベルを変更
            Me.SetSF10LabelVisible()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF10:税額自動発生区分が押下された時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

#End Region

#End Region

#Region " イベントハンドラ "

    ''' <summary>
    ''' 証憑イメージ表示ボタン押下時に発生するイベントハンドラ.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiSwZaimu2InputBase_ShowReciptImageEvent(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ShowReciptImageEvent

        Try
            ' The image is shown only for a current entry whose additional-info type reports an
            ' evidence image. A missing entry or any other type gives a beep instead.
            If Not Me.CurrentShiwakeDenpyo Is Nothing Then
                If Me.GetAdditionalInfoType(Me.CurrentShiwakeDenpyo.SerialNumber).IsEvidenceImage Then
                    Me.ShowReciptImage(Me.CurrentShiwakeDenpyo.SerialNumber, lblAdditionalInfoInput, False)
                    Return
                End If
            End If
            UIUtil.JalnorexBeep()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("証憑イメージ表示時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

#End Region

#Region "決算区分変更時の処理"

    ''' <summary>
    ''' 決算区分を変更できるイベントの場合、決算区分を切り替える
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Private Sub frmZaiSwZaimu2InputBase_KessanKbnChangeEvent() Handles Me.KessanKbnChangeEvent

        Try
            ' All the work is in KessanKbnChange; this handler only adds the error message.
            KessanKbnChange()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("決算区分変更時の処理で例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

#Region " 確認月だけ "

    ''' <summary>
    ''' 選択された月が確定月か否かを判断して結果を返す
    ''' </summary>
    ''' <returns>確定月であればTrue, そうでなければFALSE</returns>
    ''' <remarks></remarks>
    Protected Overridable Function IsSelectedNoKakuteiTsuki() As Boolean
        ' This implementation always returns False; a form that overrides it supplies the real
        ' test.
        Return False
    End Function

#End Region

#Region " 入力エリア制御 "

    ''' <summary>
    ''' 入力エリアの状態にあわせて、画面部品をセットする
    ''' </summary>
    ''' <param name="isFixKomoku">定型科目かどうかの場合True</param>
    ''' <remarks>
    ''' １；初期化
    ''' ２：入力エリア状態が「無効」以外の場合の処理
    ''' ３：読取専用状態設定
    ''' ４：色状態設定
    ''' ５：仕訳辞書の表示設定
    ''' </remarks>
    Protected Sub ReSetInputArea(Optional ByVal isFixKomoku As Boolean = False)
        ' Any open receipt image is closed and the additional-info controls are set up in every
        ' mode, before the mode-specific branch runs.
        Me.CloseReciptImage()

        ' 追加情報エリアの部品制御
        Me.SetAdditionalInfoControl(0, Me.lblAdditionalInfoInput)

        '' 入力エリアモードが「無効」だった場合の処理
        If Me.CurrentInputAreaMode = InputAreaMode.Disabled Then
            '' 登録ガイドをクリアし、インプラントガイドが表示可能な場合に初めて表示する。
            Me.ChangeImplantGuideArea(False)

            ' In Disabled mode the list and the whole input panel are disabled, and every field,
            ' both sides' codes and names, amounts, tax, descriptions, clip note and mark, is
            ' emptied.
            Me.dgdShiwakeList.Enabled = False
            Me.pnlInputArea.Enabled = False

            '' 内部取引区分のBOXの背景色をクリア
            If Me.isFormColorChange = True Then
                ' The checkbox box returns to the form's custom background when isFormColorChange
                ' is True, and otherwise to the system control color.
                Me.linNaibuTorihikiKbnBox.BackColor = Me.formBackColor
                Me.chkNaibuTorihikiKbn.BackColor = Me.formBackColor
            Else
                Me.linNaibuTorihikiKbnBox.BackColor = SystemColors.Control
                Me.chkNaibuTorihikiKbn.BackColor = SystemColors.Control
            End If

            ' 鍵アイコンをクリア
            Me.linLockIcon.BackgroundImage = Nothing

            '' 各項目をクリア
            Me.txtDeleteKbn.Clear()
            Me.txtKessanKbn.Text = String.Empty
            Me.txtDenpyoNumber.Clear()

            Me.txtDenpyoDateMonth.Clear()
            Me.txtDenpyoDateDay.Clear()

            Me.chkNaibuTorihikiKbn.Checked = False

            '' 借方
            Me.uclKariKamokuCode.DBValue = DBNull.Value
            Me.txtKariKamokuHyojiName.Clear()
            Me.uclKariHojoCode.DBValue = DBNull.Value
            Me.txtKariHojoHyojiName.Clear()
            Me.uclKariBumonCode.DBValue = DBNull.Value

            Me.uclKariInputKbn.DBValue = DBNull.Value
            Me.uclKariZeiritsuKbn.DBValue = DBNull.Value
            Me.uclKariKazeiKbn.DBValue = DBNull.Value
            Me.uclKariSeikyuKbn.DBValue = DBNull.Value
            Me.epdKariSeikyuKbn.Clear()

            '' 貸方
            Me.uclKashiKamokuCode.DBValue = DBNull.Value
            Me.txtKashiKamokuHyojiName.Clear()
            Me.uclKashiHojoCode.DBValue = DBNull.Value
            Me.txtKashiHojoHyojiName.Clear()
            Me.uclKashiBumonCode.DBValue = DBNull.Value

            Me.uclKashiInputKbn.DBValue = DBNull.Value
            Me.uclKashiZeiritsuKbn.DBValue = DBNull.Value
            Me.uclKashiKazeiKbn.DBValue = DBNull.Value
            Me.uclKashiSeikyuKbn.DBValue = DBNull.Value
            Me.epdKashiSeikyuKbn.Clear()

            '' 金額
            Me.txtKingaku.Clear()

            '' 税抜金額
            Me.txtZeinukiKingaku.Clear()
            ' The tax-excluded amount is hidden here; the other branch of this method never shows
            ' it again.
            Me.txtZeinukiKingaku.Visible = False

            '' 消費税額
            Me.txtShohizeiKbn.Clear()
            Me.txtShohizeigaku.Clear()
            ' Clearing the overwrite flag makes the tax amount start as computed, not overwritten,
            ' when the area is re-enabled.
            Me.txtShohizeigaku.IsOverWrite = False
            Me.epdShohizeigaku.Clear()

            '' 摘要欄 / 拡張摘要
            Me.uclTekiyo.DBValue = DBNull.Value
            Me.txtKakuchoTekiyo.DBValue = DBNull.Value

            '' 付箋紙
            Me.uclFusen.ClipNoteColorType = ZaiFwConst.ClipNoteColorType.None
            Me.uclFusen.ClipNoteTitleText = String.Empty
            Me.uclFusen.ClipNoteText = String.Empty

            '' 確認マーク
            Me.uclKakuninMark.DBValue = DBNull.Value

            ' 証憑イメージコントロール
            Me.epdImage.Clear()

            Me.pnlShiwakeJisho.Visible = False
            Me.pnlShiwakeStacker.Visible = False
        Else
            '' 入力エリアモードが「無効」意外の場合の処理
            Me.dgdShiwakeList.Enabled = True
            Me.pnlInputArea.Enabled = True

            '' 非活性項目
            Me.uclKariHojoCode.Enabled = False
            Me.uclKariBumonCode.Enabled = False
            Me.uclKashiHojoCode.Enabled = False
            Me.uclKashiBumonCode.Enabled = False

            '' 消費税額設定のセット(代入した後ではすでに決まった値しか受け付けないため)
            If isFixKomoku = False Then
                '' 定型科目の時はリセットしない
                Me.txtShohizeigaku.IsOverWrite = False
            End If

            ' Order matters: the tax area is set up first, then read-only state, then colors, so
            ' coloring sees the final read-only settings.
            Me.SetShohizeiInputArea()

            '' 読取専用状態設定
            Me.SetReadOnlyInputArea()

            '' 色状態設定
            Me.SetColorInputArea()

            ''仕訳辞書フラグの処理
            If Me.IsUseShiwakeJisho() Then
                ' The dictionary panel follows IsUseShiwakeJisho, and the stacker panel is hidden
                ' in every mode.
                Me.pnlShiwakeJisho.Visible = True
            Else
                Me.pnlShiwakeJisho.Visible = False
            End If
            Me.pnlShiwakeStacker.Visible = False

        End If

    End Sub

#End Region

#End Region

End Class
