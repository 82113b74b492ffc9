' Event handlers for this voucher input form: they recolor input controls when focus leaves them,
' run the row-confirm and confirm buttons, and answer the function keys (F4–F10, SF2–SF12), the
' receipt-image event and the closing-type change. Nearly every handler wraps its work in
' Try/Catch and reports failures through UIUtil.ShowErrorMessage, while the two button clicks
' route errors to AffirmationException instead. The handlers share the base form's state:
' CurrentInputAreaMode picks what confirming does, and CurrentDenpyoIndex with
' FurikaeData.C_ZaiFurikaeInfo bound row navigation. Row moves first reset dictionary citation
' with InitJishoInyo and then redraw through ShowInputAreaByIndex, and F10 simply reruns the
' confirm button's click handler.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Partial Public Class frmZaiSwFurikaeDenpyoInput
    Inherits frmZaiSwShiwakeInputBase

#Region "メンバ変数"

#End Region

#Region "イベント"

    ''' <summary>
    ''' 背景色を管理的に操作する。
    ''' </summary>
    Private Sub BackColorController(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles txtDenpyoDateMonth.Leave, txtDenpyoDateDay.Leave, txtDenpyoNumber.Leave, uclTekiyo.Leave _
                , uclKariSeikyuKbn.Leave _
                , uclKariBumonCode.Leave, uclKariKamokuCode.Leave, uclKariHojoCode.Leave, uclKariZeiritsuKbn.Leave _
                , uclKariKazeiKbn.Leave, uclKariInputKbn.Leave _
                , uclKashiSeikyuKbn.Leave _
                , uclKashiBumonCode.Leave, uclKashiKamokuCode.Leave, uclKashiHojoCode.Leave, uclKashiZeiritsuKbn.Leave _
                , uclKashiKazeiKbn.Leave, uclKashiInputKbn.Leave, chkNaibuTorihikiKbn.Leave
        Try
            ' A control still in error keeps whatever color it has, and the Exit Sub also skips
            ' SetShohizeiTabStopKbn at the end, so tax tab stops are not recomputed on that leave.
            If IsError(sender) Then
                Exit Sub
            End If

            ' Only in Reference mode is the voucher number forced to the read-only color; in every
            ' other mode it falls through to the final Else and is colored from its own input
            ' setting.
            If Me.CurrentInputAreaMode = InputAreaMode.Reference AndAlso sender Is txtDenpyoNumber Then
                txtDenpyoNumber.BackColor = ReadOnlyBackColor

                ' 状態が変化するコントロール
            ElseIf sender Is uclKariZeiritsuKbn AndAlso GetInputSettei(sender).Equals("2") AndAlso tabStopKariZeiritsuKbn Then
                ' For each of the four tax-rate and taxation-type controls, a setting of "2"
                ' combined with that side's tabStop flag yields the "0" skip color instead of the
                ' "2" color; if either condition fails the control drops to the final Else and
                ' uses its own setting.
                uclKariZeiritsuKbn.BackColor = GetSkipColor("0")
            ElseIf sender Is uclKariKazeiKbn AndAlso GetInputSettei(sender).Equals("2") AndAlso tabStopKariKazeiKbn Then
                uclKariKazeiKbn.BackColor = GetSkipColor("0")
            ElseIf sender Is uclKashiZeiritsuKbn AndAlso GetInputSettei(sender).Equals("2") AndAlso tabStopKashiZeiritsuKbn Then
                uclKashiZeiritsuKbn.BackColor = GetSkipColor("0")
            ElseIf sender Is uclKashiKazeiKbn AndAlso GetInputSettei(sender).Equals("2") AndAlso tabStopKashiKazeiKbn Then
                uclKashiKazeiKbn.BackColor = GetSkipColor("0")
            ElseIf sender Is chkNaibuTorihikiKbn Then
                ' The checkbox and its surrounding box line are painted the same color, both
                ' derived from the checkbox's own input setting.
                chkNaibuTorihikiKbn.BackColor = GetSkipColor(GetInputSettei(sender))
                linNaibuTorihikiKbnBox.BackColor = GetSkipColor(GetInputSettei(sender))
            ElseIf sender Is uclKariSeikyuKbn Then
                ' Claim-type controls on either side are colored by SetSeikyuKbnBackColor with an
                ' empty second argument rather than by GetSkipColor.
                SetSeikyuKbnBackColor(sender, "")
            ElseIf sender Is uclKashiSeikyuKbn Then
                SetSeikyuKbnBackColor(sender, "")
            Else
                ' Fallback for every remaining handled control; the cast holds because every event
                ' listed in Handles is a control's Leave.
                CType(sender, Control).BackColor = GetSkipColor(GetInputSettei(sender))
            End If

            ' Runs after every recolor that was not cut short by an error, so the tax tab-stop
            ' state follows the colors just set.
            SetShohizeiTabStopKbn()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("背景色を管理する処理中に例外が発生しました", ex)
        End Try
    End Sub

    ''' <summary>
    ''' The row-confirm and confirm buttons share this same Enter sequence: hide the guide area and
    ''' clear both forward-move flags.
    ''' </summary>
    Private Sub btnRowAffirmation_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRowAffirmation.Enter
        Try
            ' 敢えてFalseを設定して、前進移動時の入力エリアを表示する動作にさせない
            Me.ChangeImplantGuideArea(False)
            MyBase.isForwardTabMove = False
            Me.isForwardTabMoveByEnter = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("行確定ボタンにフォーカスした時に例外が発生しました。", ex)
        End Try
    End Sub

    Private Sub btnRowAffirmation_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRowAffirmation.Click
        ' isValidDenpyo is set before the IsSelectedNoKakuteiTsuki check, so it stays True even
        ' when the click then exits early.
        Try

            ' 有効な伝票データであると設定
            Me.isValidDenpyo = True
            If Not Me.IsSelectedNoKakuteiTsuki() Then
                Exit Sub
            End If

            ' Add mode confirms a new row and Edit or Reference mode confirms an existing one; in
            ' any other mode, such as Disabled, the click does nothing after the check.
            If CurrentInputAreaMode = InputAreaMode.Add Then
                ' 行追加モードで行確定ボタンが押された時
                AddAffirmation()
            ElseIf CurrentInputAreaMode = InputAreaMode.Edit _
                    OrElse CurrentInputAreaMode = InputAreaMode.Reference Then
                ' 行修正モードまたは参照モードで行確定ボタンが押された時
                EditAffirmation()
            End If

        Catch ex As Exception
            ' Confirm failures go to AffirmationException rather than to the generic error dialog
            ' used elsewhere in this file.
            AffirmationException(ex)
        End Try
    End Sub

    Private Sub btnBaseAffirmation_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBaseAffirmation.Enter
        Try
            ' 敢えてFalseを設定して、前進移動時の入力エリアを表示する動作にさせない
            Me.ChangeImplantGuideArea(False)
            MyBase.isForwardTabMove = False
            Me.isForwardTabMoveByEnter = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタンにフォーカスした時に例外が発生しました。", ex)
        End Try
    End Sub

    Private Sub btnBaseAffirmation_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBaseAffirmation.Click
        Try
            ' Also reached from F10, which calls this handler directly with btnBaseAffirmation as
            ' the sender.
            If Not Me.IsSelectedNoKakuteiTsuki() Then
                Exit Sub
            End If
            ' 追加・編集・参照時なら確認ボタン処理を行う。
            If Me.CurrentInputAreaMode <> InputAreaMode.Disabled Then
                ' The pressed button is passed on as the sender; F5 reuses ChangeFurikaeKey with
                ' btnDenpyoDelete when a delete empties the row table.
                ChangeFurikaeKey(sender)
            End If
        Catch ex As Exception
            AffirmationException(ex)
        End Try
    End Sub

    ''' <summary>
    ''' F4:電卓が押下された時の処理を行う
    ''' </summary>
    Private Sub frmZaiSwFurikaeDenpyoInput_F4KeyDown() Handles Me.F4KeyDown
        Try
            ' The calculator opens only for the tax amount when it is not ViewOnly or for the
            ' amount when it is not ReadOnly; focus anywhere else makes F4 do nothing.
            If Me.ActiveControl Is txtShohizeigaku AndAlso Not txtShohizeigaku.ViewOnly Then
                ' 上書き・挿入モード（UseOverWriteがTrueなら上書き、Falseなら挿入）に関わらず
                ' 消費税額にフォーカスがある時は電卓を表示
                If txtShohizeigaku.UseOverWrite AndAlso Not txtShohizeigaku.IsOverWrite Then
                    'Infragistics NumericエディタIsOverWriteモードのバグ対策
                    'IsOverWriteモードにしないと、キーイベントが漏れてしまう
                ElseIf txtShohizeigaku.IsValueFreeze Then
                    '自動計算のフリーズ状態ならば何もしない
                    Exit Sub
                Else
                    ' Reached only when overwrite is unused or already active and the
                    ' auto-calculated value is not frozen; the overwrite-capable-but-inactive
                    ' branch above shows nothing.
                    ShowCalculator(txtShohizeigaku)
                End If
            ElseIf Me.ActiveControl Is txtKingaku AndAlso Not txtKingaku.ReadOnly Then
                ShowCalculator(txtKingaku)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F4:電卓が押下された時に例外が発生しました", ex)
        End Try
    End Sub

    ''' <summary>
    ''' F5:行削除が押下された時の処理を行う
    ''' </summary>
    Private Sub frmZaiSwFurikaeDenpyoInput_F5KeyDown() Handles Me.F5KeyDown
        Dim currentRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow

        Dim existImageFlg As Boolean
        Try
            ' Four guards end the handler without a message: no current row, a confirmed month and
            ' day, the voucher being used by another user, and an unfixed-voucher lock.
            currentRow = Me.CurrentShiwakeRow()
            If currentRow Is Nothing Then
                Return
            End If

            ' 確定月の場合は行削除を行わない
            If Me.IsKakuteiGappi(currentRow.DenpyoMonth, currentRow.DenpyoDay) Then
                Return
            End If

            ' 他利用者が利用中ならば処理しない
            If Me.GetUseOtherUserFlg(-1) Then
                Return
            End If

            ' 未修正伝票ならば処理しない
            If Me.GetChangeUnFixLock(0) Then
                Return
            End If

            ''イメージリスト存在を退避
            existImageFlg = Not Me.IsShownReceiptImage

            ' 削除命令だった場合
            If Not currentRow.DeleteKbn Then

                ' 削除する前に、訂正・再入力ではないかを判断する
                Dim confirmMessage As String = "Zai_Con_Delete"
                If UIUtil.ShowMessage(Me.UserContext, confirmMessage) = DialogResult.Yes Then

                    ' 削除行以外の行が1つである場合、振替仕訳のキーデータを新規に作成して、キーデータにコピー
                    Dim saveKeydata As Fw2.Data.CZaiFurikaeInfoData.C_ZaiFurikaeInfoRow = Nothing
                    ' When deleted vouchers are not displayed and only one key row exists, its
                    ' values are copied into a new detached row before deleting, because the
                    ' delete can leave the key table empty.
                    If Not Me.BasicInfoData.M_ZaiBasicInfo(0).DelDenpyoDispKbn AndAlso Me.FurikaeData.C_ZaiFurikaeInfo.Count = 1 Then
                        saveKeydata = FurikaeData.C_ZaiFurikaeInfo.NewC_ZaiFurikaeInfoRow
                        saveKeydata.ItemArray = Me.FurikaeData.C_ZaiFurikaeInfo(0).ItemArray
                    End If

                    ' 削除ボタンが押されたなら、DBの内容をレイアウトに設定しなおしてから描画。
                    Me.DeleteShiwakeDenpyo()

                    ' 削除した行以外の行が0である場合、振替仕訳のキーデータをコピー
                    If Not Me.BasicInfoData.M_ZaiBasicInfo(0).DelDenpyoDispKbn AndAlso Me.FurikaeData.C_ZaiFurikaeInfo.Count = 0 Then
                        ' If the delete emptied the table, the saved key row is put back and the
                        ' key change is rerun with the delete button as sender, instead of moving
                        ' to another row.
                        FurikaeData.C_ZaiFurikaeInfo.AddC_ZaiFurikaeInfoRow(saveKeydata)
                        Me.ChangeFurikaeKey(btnDenpyoDelete)
                    Else
                        ReBindShiwakeDenpyo(False)

                        ' 仕訳伝票を１行も持たない場合、仕訳伝票データの行が0となる場合は、メニュー画面へ遷移
                        Dim nextRowIndex As Integer = GetMoveNextIndex(Me.CurrentDenpyoIndex - 1)
                        If nextRowIndex <= -1 OrElse Me.FurikaeData.C_ZaiFurikaeInfo.Count <= nextRowIndex Then
                            nextRowIndex = GetMovePreIndex()
                        End If
                        '伝票が非表示なら、一覧情報を表示しない。
                        If Not Me.BasicInfoData.M_ZaiBasicInfo(0).DelDenpyoDispKbn Then
                            ' When deleted vouchers are hidden, the flag is forced to True,
                            ' overriding the value taken from the receipt-image state.
                            existImageFlg = True
                        End If
                        ShowInputAreaByIndex(nextRowIndex, False, existImageFlg)
                    End If
                End If
            ElseIf currentRow.DeleteKbn Then
                ' 復活命令だった場合

                ' 復活の場合、確認メッセージを表示
                If UIUtil.ShowMessage(Me.UserContext, "Zai_Con_DeleteDenpyoBack") = DialogResult.Yes Then
                    ' 削除されていた振替仕訳(21000)をプロパティに格納
                    If Not CurrentFurikaeDenpyo Is Nothing AndAlso CurrentFurikaeDenpyo.DeleteKbn Then
                        ' The voucher-level delete flag is cleared before the row-level recovery
                        ' so that both agree before the rebind.
                        CurrentFurikaeDenpyo.DeleteKbn = False
                    End If

                    ' DelDenpyoKbn = false
                    Me.RecoveryShiwakeDenpyo()

                    ' 行データの順が入れ変わる可能性があるので再度、仕訳情報を作成する。
                    Me.ReBindShiwakeDenpyo(False)

                    ' The same index is shown again after the rebind, even though the rebind may
                    ' have reordered the rows.
                    Me.ShowInputAreaByIndex(Me.CurrentDenpyoIndex, False, existImageFlg)
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F5:行削除が押下された時に例外が発生しました", ex)
        End Try
    End Sub

    ''' <summary>
    ''' F6:行追加が押下された時の処理を行う
    ''' </summary>
    Private Sub frmZaiSwFurikaeDenpyoInput_F6KeyDown() Handles Me.F6KeyDown
        Try
            ' 辞書引用区分を「未引用」にする
            InitJishoInyo()

            ' GetNewRowIndex chooses the blank row position; focus then moves to the first input
            ' control so typing can start at once.
            Me.ShowInputAreaByIndex(Me.GetNewRowIndex(), False, True)

            Me.SelectFirstInputControl()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F6:行追加が押下された時に例外が発生しました", ex)
        End Try
    End Sub

    ''' <summary>
    ''' F7:仕訳入力時摘要登録が押下された時の処理を行う
    ''' </summary>
    Private Sub frmZaiSwFurikaeDenpyoInput_F7KeyDown() Handles Me.F7KeyDown
        Try
            ' The Using block disposes the registration dialog however this handler exits.
            Using frmTekiyoInput As New frmZaiSwTekiyoInput
                ' 摘要登録元データのセット
                If Me.CurrentImplantGuide Is Me.KeyTekiyoGuide Then
                    ' フォーカスが項目Keyのアクティブセルならば項目Keyで摘要登録
                    frmTekiyoInput.TekiyoEntrySaki = 1
                    If Me.KeyTekiyoGuide.GetSelectRow_Header IsNot Nothing Then
                        frmTekiyoInput.KeyTekiyoKey = Me.KeyTekiyoGuide.GetSelectRow_Header.KeyTekiyoKey
                    End If

                ElseIf Me.CurrentImplantGuide Is Me.CodeTekiyoGuide Then
                    ' フォーカスが項目Codeのアクティブセルならば項目Codeで摘要登録
                    frmTekiyoInput.TekiyoEntrySaki = 2
                Else
                    ' フォーカスが項目Keyでも項目Codeでもないなら摘要連想で摘要登録
                    frmTekiyoInput.TekiyoEntrySaki = 0
                End If

                ''呼出区分
                frmTekiyoInput.InputWindowKbn = 0

                ' For a compound credit entry the debit-side account is replaced by
                ' ShokutiKamokuNaibuID, and for a compound debit entry the credit side is; every
                ' other type reads both sides from the account controls.
                If InputType = TorihikiType.FukugoKashi Then
                    frmTekiyoInput.KamokuNaibuID1 = ShokutiKamokuNaibuID
                Else
                    frmTekiyoInput.KamokuNaibuID1 = uclKariKamokuCode.GetKamokuNaibuID()
                End If

                If InputType = TorihikiType.FukugoKari Then
                    frmTekiyoInput.KamokuNaibuID2 = ShokutiKamokuNaibuID
                Else
                    frmTekiyoInput.KamokuNaibuID2 = uclKashiKamokuCode.GetKamokuNaibuID()
                End If

                frmTekiyoInput.Tekiyo = uclTekiyo.Text

                Dim furigana As String = uclTekiyo.GetFurigana()
                ' 改行コードを除く
                furigana = furigana.Replace(System.Environment.NewLine, String.Empty)
                ' フリガナは10バイトであるため
                furigana = Framework.Library.Strings.MidB(furigana, 1, 10)
                frmTekiyoInput.Furigana = furigana

                '仮受消費税、仮払消費税の内部IDセット
                frmTekiyoInput.KariukeShohizeiNaibuID = KariukeShohizeiNaibuID
                frmTekiyoInput.KaribaraiShohizeiNaibuID = KaribaraiShohizeiNaibuID

                ' 摘要登録画面に遷移して、摘要の登録/編集を行わせる
                Select Case FormController.Instance.ShowDialog(frmTekiyoInput, Me)
                    ' Any result other than OK leaves all guides untouched; on OK only the guide
                    ' matching the updated description type reloads from the database.
                    Case DialogResult.OK
                        ' 登録/編集を行っていた場合は、更新して行った内容に追従させる
                        Select Case frmTekiyoInput.UpdatetekiyoType
                            Case frmZaiSwTekiyoInput.TekiyoKbn.Renso
                                Me.RensoTekiyoGuide.GetDBtoGuideData()
                            Case frmZaiSwTekiyoInput.TekiyoKbn.Key
                                Me.KeyTekiyoGuide.GetDBtoGuideData()
                            Case frmZaiSwTekiyoInput.TekiyoKbn.Code
                                Me.CodeTekiyoGuide.GetDBtoGuideData()
                        End Select
                End Select
            End Using
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F7:仕訳入力時摘要登録が押下された時に例外が発生しました", ex)
        End Try
    End Sub

    ''' <summary>
    ''' F8:前の行へが押下された時の処理を行う
    ''' </summary>
    Private Sub frmZaiSwFurikaeDenpyoInput_F8KeyDown() Handles Me.F8KeyDown
        Try
            ' Only the lower bound is checked here, while F9 also checks against the row count.
            Dim moveIndex As Integer = GetMovePreIndex()
            If -1 < moveIndex Then
                ' The type test is an exact match, so subclasses of these guide types do not move
                ' focus; focus leaves the dictionary or stacker guide before the area is redrawn.
                If Me.ActiveControl.GetType Is GetType(Zai.Fw.UI.ZaiFwImplantGuideTannitsuJisho) OrElse _
                    Me.ActiveControl.GetType Is GetType(Zai.Fw.UI.ZaiFwImplantGuideShiwakeStacker) Then
                    Me.SelectFirstInputControl()
                End If

                ' 辞書引用区分を「未引用」にする
                InitJishoInyo()

                Me.ShowInputAreaByIndex(moveIndex, False, True)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F8:前の行へが押下された時に例外が発生しました", ex)
        End Try
    End Sub

    ''' <summary>
    ''' F9:次の行へが押下された時の処理を行う
    ''' </summary>
    Private Sub frmZaiSwFurikaeDenpyoInput_F9KeyDown() Handles Me.F9KeyDown
        Try
            ' The search starts from the current index, and both bounds are checked before moving,
            ' so past the last row F9 does nothing.
            Dim moveIndex As Integer = GetMoveNextIndex(Me.CurrentDenpyoIndex)
            '次行が有りなら
            If -1 < moveIndex AndAlso moveIndex < Me.FurikaeData.C_ZaiFurikaeInfo.Count Then
                If Me.ActiveControl.GetType Is GetType(Zai.Fw.UI.ZaiFwImplantGuideTannitsuJisho) OrElse _
                    Me.ActiveControl.GetType Is GetType(Zai.Fw.UI.ZaiFwImplantGuideShiwakeStacker) Then
                    Me.SelectFirstInputControl()
                End If

                ' 辞書引用区分を「未引用」にする
                InitJishoInyo()

                Me.ShowInputAreaByIndex(moveIndex, False, True)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F9:次の行へが押下された時に例外が発生しました", ex)
        End Try
    End Sub

    ''' <summary>
    ''' F10:確認が押下された時の処理を行う
    ''' </summary>
    Protected Overrides Sub uclBaseFunction_F10KeyDown()
        Try
            ' F10 shares the confirm button's logic and its AffirmationException handling; this
            ' Catch only sees errors from the call itself.
            Call btnBaseAffirmation_Click(Me.btnBaseAffirmation, New System.EventArgs())

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F10:確認が押下された時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' SF2:辞書呼出が押下された時の処理を行う
    ''' </summary>
    Private Sub frmZaiSwFurikaeDenpyoInput_SF2KeyDown() Handles Me.SF2KeyDown
        Try
            ' With SF2 disabled on the function bar the key is ignored.
            If Not Me.uclBaseFunction.SF2Enabled Then
                ' SF2キー無効なら処理を行わない
                Exit Sub
            End If

            ' 「辞書引用を行う」のなら、引用を行ってから辞書を開く
            If Me.JishoInyoKbn Then
                If Me.InfoPanelIsShown Then
                    ' 閉じる前に引用
                    Me.inyoJishoData()
                End If
                CloseInfoPanel()

                If UIUtil.ShowMessage(Me.UserContext, "Zai_Con_InyoSkip") = DialogResult.Yes Then
                    ' メッセージでYesだった時は辞書引用を行わない(仕訳入力時の新規行においては、
                    ' Editの時にはイメージリストが表示されないため、辞書引用をしたことによって
                    ' 擬似的にイメージリストの表示・非表示を行っているので、その行の表示がぶれない
                    ' ようInputEditモードをRefに敢えてする為)
                    Me.ShowInputAreaByIndex(CurrentDenpyoIndex, False, True)
                End If

                Exit Sub
            End If

            ' Text left in an erroneous stacker editor is cleared before the stacker panel is
            ' hidden.
            If Me.ActiveControl Is uclShiwakeStackerEditor AndAlso uclShiwakeStackerEditor.IsError Then
                uclShiwakeStackerEditor.Text = String.Empty
            End If

            ' 辞書の表示を行う
            CloseInfoPanel()
            ' The dictionary and stacker panels are shown one at a time: the dictionary becomes
            ' visible and the stacker is hidden.
            pnlShiwakeJisho.Visible = True
            pnlShiwakeStacker.Visible = False
            uclShiwakeJisho.Select()
            ' Focus is called only when Select actually made the dictionary the active control.
            If Me.ActiveControl Is uclShiwakeJisho Then
                uclShiwakeJisho.Focus()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF2:辞書呼出が押下された時に例外が発生しました", ex)
        End Try
    End Sub

    ''' <summary>
    ''' SF3:辞書登録が押下された時の処理を行う
    ''' </summary>
    Private Sub frmZaiSwFurikaeDenpyoInput_SF3KeyDown() Handles Me.SF3KeyDown
        ' 画面遷移直前の状態を控える
        Dim tmpDataHolder As Object = Nothing

        Try
            ' The stacker guide closes before the holder for the next screen is built.
            Me.CloseShiwakeStackerGuide()

            Me.m_holderShiwakeListZaimu2 = New Ms.UI.ZaiMsShiwakeListZaimu2Holder

            ' 仕訳伝票を作成する
            Dim shiwakeDenpyo As New Fw.Data.CZaiTannitsuInfoData
            Dim tmpRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow
            ' Each managed ID is looked up and only rows not marked deleted are copied, with
            ' ImportRow, into a new table that the next screen displays.
            For Each kanriID As Integer In Me.shoriKanriID
                tmpRow = Me.GetShiwakeRowByKanriID(kanriID)
                If Not tmpRow.DeleteKbn Then
                    shiwakeDenpyo.C_ZaiTannitsuInfo.ImportRow(tmpRow)
                End If
            Next

            Me.m_holderShiwakeListZaimu2.TransitionKbn = True
            Me.m_holderShiwakeListZaimu2.DispShiwakeDenpyo = shiwakeDenpyo
            Me.m_holderShiwakeListZaimu2.IsModified = False

            ' 画面遷移前の内容を控える
            tmpDataHolder = Me.ShiwakeInputBaseDataHolder.DataHolder

            Me.ShiwakeInputBaseDataHolder.DataHolder = Me.m_holderShiwakeListZaimu2

            ' 遷移
            Me.ProtectGuideState()

            FormController.Instance.OpenReplace("frmZaiMsShiwakeListZaimu2", Me, Me.ShiwakeInputBaseDataHolder)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF3:辞書登録が押下された時に例外が発生しました", ex)
        Finally
            ' The restore runs whether OpenReplace succeeds or throws, but only if a holder was
            ' captured; a failure before the capture, or a Nothing holder, leaves the new holder
            ' in place.
            If tmpDataHolder IsNot Nothing Then
                Me.ShiwakeInputBaseDataHolder.DataHolder = tmpDataHolder
            End If
        End Try
    End Sub

    ''' <summary>
    ''' SF4:機能一覧メニューが押下された時の処理を行う
    ''' </summary>
    Private Sub frmZaiSwFurikaeDenpyoInput_SF4KeyDown() Handles Me.SF4KeyDown
        Try
            ' With SF4 disabled on the function bar the key is ignored.
            If Not Me.uclBaseFunction.SF4Enabled Then
                ' SF4キー無効なら処理を行わない
                Exit Sub
            End If

            ' 機能一覧メニュー表示を行う
            ShowKinoListMenu()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF4:機能一覧メニューが押下された時に例外が発生しました", ex)
        End Try
    End Sub

    ''' <summary>
    ''' SF7:案内表示が押下された時の処理を行う
    ''' </summary>
    Private Sub frmZaiSwFurikaeDenpyoInput_SF7KeyDown() Handles Me.SF7KeyDown
        Try
            ' If the guide is already displayed for the active control, SF7 does nothing.
            If GetGuideDispKbn(Me.ActiveControl) Then
                Exit Sub
            End If

            Dim moveTekiyo As Boolean = False

            ' Focus moves briefly from the amount to the description, so the guide calls below
            ' apply to the description control; focus returns to the amount after the rebind.
            If Me.ActiveControl Is txtKingaku Then
                uclTekiyo.Focus()
                moveTekiyo = True
            End If

            ' Column headers of the voucher list are hidden while the guide is shown.
            dgdDenpyoList.ColumnHeaders.Visible = False

            Me.GuideOpensOnce()

            SetGuideDispKbn(Me.ActiveControl, False)

            Call Me.ReBindShiwakeDenpyo(True)

            If moveTekiyo Then
                txtKingaku.Focus()
            End If

            ' The F2 and F3 labels are cleared, and SF9 too when a description editor has focus.
            SetFunction(FunctionType.F2Key, "")
            SetFunction(FunctionType.F3Key, "")
            If (TypeOf (Me.ActiveControl) Is Zai.Fw.UI.ZaiFwSwTekiyoTextEditor) Then
                SetFunction(FunctionType.SF9Key, "")
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF7:案内表示を実行する時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' SF9:摘要切替が押下された時の処理を行う
    ''' </summary>
    Private Sub frmZaiSwFurikaeDenpyoInput_SF9KeyDown() Handles Me.SF9KeyDown
        Try
            Dim tekiyoGuideDispKbn As Boolean

            '①		摘要案内表示区分チェック
            '	摘要案内表示区分="0"の場合
            '	　7.（摘要列以外）の(2)に進む
            '	摘要案内表示区分="1"の場合   
            '	　①摘要変更ボタン処理に進む

            tekiyoGuideDispKbn = True

            ' When the guide flag is off, it is switched on only for the DrawNextGuide call and
            ' then restored; for example a False flag becomes True, the next guide is drawn, and
            ' the flag returns to False.
            If GetGuideDispKbn(Me.ActiveControl) = False Then
                tekiyoGuideDispKbn = False
                SetGuideDispKbn(Me.ActiveControl, True)
            End If

            uclTekiyo.DrawNextGuide()

            SetGuideDispKbn(Me.ActiveControl, tekiyoGuideDispKbn)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF9:摘要切替時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' SF12:全終了が押下された時の処理を行う
    ''' </summary>
    Private Sub uclBaseFunction_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
        Try
            ' With SF12 disabled on the function bar the key is ignored; otherwise every form is
            ' closed through FormController.
            If Not Me.uclBaseFunction.SF12Enabled Then
                Exit Sub
            End If

            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12:全終了実行時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 証憑イメージを表示する
    ''' </summary>
    Private Sub frmZaiSwFurikaeDenpyoInput_ShowReciptImageEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ShowReciptImageEvent
        Try
            ' The image is shown only when there is a current row and its additional info marks an
            ' evidence image; in every other case, including no current row, the user only hears a
            ' beep.
            If CurrentShiwakeRow IsNot Nothing Then
                If GetAdditionalInfoType(CurrentShiwakeRow.SerialNumber).IsEvidenceImage Then
                    ShowReciptImage(CurrentShiwakeRow.SerialNumber, lblAdditionalInfoInput)
                    Exit Sub
                End If
            End If

            UIUtil.JalnorexBeep()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("証憑イメージ表示時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 決算区分変更時の処理を行う
    ''' </summary>
    Private Sub frmZaiSwFurikaeDenpyoInput_KessanKbnChangeEvent() Handles Me.KessanKbnChangeEvent
        Try
            ' All closing-type handling is in KessanKbnChange; this handler only adds the error
            ' message.
            KessanKbnChange()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("決算区分変更時の処理で例外が発生しました", ex)
        End Try
    End Sub


#End Region

End Class
