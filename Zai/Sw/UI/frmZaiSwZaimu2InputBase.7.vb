' Event handlers for three journal-entry input boxes: the amount, the consumption-tax amount and
' the description. The boxes share two flags, isForwardTabMove and isForwardTabMoveByEnter. The
' KeyExit handlers set them, and the GotFocus handlers read and clear them; the tax and
' description boxes also use them to skip ahead with SelectNextControl. Validating rejects zero or
' negative input according to the form's settings, and Validated recalculates the tax through
' CalcShohizeigaku unless the user has overwritten the tax. Enter and Leave show and clear the
' guide area and the function keys, and each handler shows any exception in a message box instead
' of rethrowing it.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI

Partial Public Class frmZaiSwZaimu2InputBase
    Inherits frmZaiSwShiwakeInputBase

#Region " 仕訳 "

#Region " 金額 "

    ''' <summary>
    ''' 金額にフォーカスした時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtKingaku_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtKingaku.GotFocus
        ' The amount box is where a forward move stops. Unlike the tax box, it does not skip
        ' ahead; it only consumes the flags left by the previous control's KeyExit.
        Try

            '#OK 前方移動する時ならフォーカス変更
            If isForwardTabMove Then
                'フォーカス後の前方移動フラグOFF
                isForwardTabMove = False
                ' Both flags are cleared together so that a later control does not treat an old
                ' Enter or Down press as a new forward move.
                isForwardTabMoveByEnter = False
            End If

        Catch ex As Exception
            ' The exception is shown and swallowed, so a failure here does not break the focus
            ' sequence. Every handler below follows the same pattern.
            UIUtil.ShowErrorMessage("仕訳金額にフォーカスした時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 金額でキー押下した時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtKingaku_KeyDown(ByVal sender As Object, ByVal e As  _
      KeyEventArgs) Handles txtKingaku.KeyDown
        ' KeyData includes modifier keys, so only a plain Space is handled; Shift+Space and other
        ' keys leave at once.
        Try

            '#OK スペースキーをされた時点で請求区分がフォーカス移動可能ならフォーカスを移す
            If Not e.KeyData = Keys.Space Then Exit Sub
            ' The debit side is checked first, so when both tax categories allow a billing
            ' category, focus goes to the debit billing box. If neither selected row has
            ' SeikyuYukoKbn "1", or nothing is selected, focus stays on the amount.
            If uclKariKazeiKbn.GetSelectRow IsNot Nothing AndAlso uclKariKazeiKbn.GetSelectRow.SeikyuYukoKbn = "1" Then
                ' The mode flag is set before Focus() so that it is already in place when the
                ' billing box's focus handlers run.
                isSeikyuKbnFocusMode = True
                uclKariSeikyuKbn.Focus()
            ElseIf uclKashiKazeiKbn.GetSelectRow IsNot Nothing AndAlso uclKashiKazeiKbn.GetSelectRow.SeikyuYukoKbn = "1" Then
                isSeikyuKbnFocusMode = True
                uclKashiSeikyuKbn.Focus()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳金額でキー押下した時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 金額検証時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtKingaku_Validating(ByVal sender As Object, ByVal e As _
                        System.ComponentModel.CancelEventArgs) Handles  _
                        txtKingaku.Validating
        ' Modified limits the checks to values the user actually typed. IsShowCalculator skips
        ' validation while the calculator is open.
        Try

            '#OK 値が取得されてなければ返す　計算処理中なら返す
            If Not txtKingaku.Modified OrElse IsShowCalculator Then Exit Sub

            '#OK 仕訳金額にメッセージがあれば表示。なければ伝票金額の検証
            Dim message As String = String.Empty
            ' The zero check needs a non-null Value, so an empty box is not reported as zero. The
            ' minus check sits in ElseIf, so when both settings are False, 0 gives
            ' Zai_Err_DenpyoKingakuZero and -500 gives the minus error ID that ZaiFwUIUtil picks
            ' for the UserContext.
            If ShiwakeKingakuZeroInputKbn = False AndAlso _
               txtKingaku.Value IsNot Nothing AndAlso txtKingaku.CalculateValue = 0 Then
                '金額ゼロの入力を許可する場合、0の入力チェックは行わない。
                message = "Zai_Err_DenpyoKingakuZero"

            ElseIf ShiwakeKingakuMinusInputKbn = False AndAlso _
                   txtKingaku.CalculateValue < 0 Then
                '金額マイナスの入力を許可する場合、マイナスの入力チェックは行わない。
                message = ZaiFwUIUtil.GetDenpyoKingakuMinusErrorID(UserContext)

            End If

            '#OK エラーメッセージがあれば表示
            If Not message.Equals(String.Empty) Then
                '項目にエラーがあることを示す
                txtKingaku.ClearError()
                ' ClearError comes before SetError so the error mark starts from a reset state.
                ' Setting e.Cancel keeps focus in the box, and Windows Forms then skips Validated,
                ' so no tax is calculated from a rejected amount.
                txtKingaku.SetError()
                'エラーメッセージを表示(このメソッドでエラーがある項目にフォーカスを移します)
                ReserveShowMessage(message, txtKingaku)
                '値を選択状態にする
                txtKingaku.SelectAll()
                'フォーカス移動済み
                e.Cancel = True
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳金額検証時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 金額検証完了
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtKingaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKingaku.Validated
        ' Modified is reset to False here, so validating again without new typing does not
        ' recalculate the tax.
        Try

            '#OK 値が取得されてなければ返す(消費税計算の時に値を勝手に変えるため(*+/-))
            If Not txtKingaku.Modified Then Exit Sub

            '金額の入力状況を保持するフラグをFalseに戻す
            txtKingaku.Modified = False

            '消費税額が上書きされている時は返す
            If Not txtShohizeigaku.CalculateValue = 0 AndAlso _
               Not txtShohizeigaku.ViewOnly AndAlso _
               txtShohizeigaku.IsOverWrite Then Exit Sub

            '消費税額の自動計算
            CalcShohizeigaku(False)

        Catch ex As Exception
            ' Because of the early exit in the Validating step above, tax is recalculated only
            ' when the tax is 0, read-only or not in overwrite mode. A tax the user typed in
            ' overwrite mode is kept; for example, a tax of 0 with overwrite on is still
            ' recalculated.
            UIUtil.ShowErrorMessage("仕訳金額の検証が終了した時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 金額からキー押下でフォーカスが外れる時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtKingaku_KeyExit(ByVal sender As Object, ByVal e As  _
      GrapeCity.Win.Input.KeyExitEventArgs) Handles txtKingaku.KeyExit
        ' KeyExit decides how focus continues. It never moves focus itself; it only sets the flags
        ' that the next control's GotFocus reads, or calls EditAffirmation.
        Try

            ' In FixKomokuKbn mode, Enter or Down confirms the edit with True and Up or Left with
            ' False, and the handler returns without setting any flag. Any other key in this mode
            ' does nothing, because neither branch below can match.
            If FixKomokuKbn Then
                If e.Key = GrapeCity.Win.Input.ExitKeys.Enter OrElse _
                        e.Key = GrapeCity.Win.Input.ExitKeys.Down Then
                    '#OK 確認登録時、Enter or↓キーの時は、編集確認(True)する
                    EditAffirmation(True)
                    Exit Sub

                ElseIf e.Key = GrapeCity.Win.Input.ExitKeys.Up OrElse _
                        e.Key = GrapeCity.Win.Input.ExitKeys.Left Then
                    '#OK 確認登録時、↑←キーの時は、編集確認(False)する
                    EditAffirmation(False)
                    Exit Sub
                End If
            End If

            '概算登録時・単一登録時
            If Not FixKomokuKbn AndAlso e.Key = GrapeCity.Win.Input.ExitKeys.Enter Then
                ' Pressing Enter on an empty amount fills in the previous entry's amount. If the
                ' box already has a value, only the forward flags are set.
                If txtKingaku.Text.Equals(String.Empty) Then
                    ' If PreShiwakeDenpyo is Nothing, the box stays empty, but the forward move
                    ' still happens.
                    Dim denpyoData As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = PreShiwakeDenpyo

                    If denpyoData IsNot Nothing Then
                        ' The extra tax stays 0 when the date's setting is tax-exempt, when
                        ' neither side's input kind is "1", or when neither billing category has
                        ' ControlKbn "2".
                        Dim shohizei As Decimal = 0

                        If ShohizeiSetting.GetShohizeiSetting(denpyoData.DenpyoDate).IsMenzei = False Then
                            If denpyoData.KariInputKbn = "1" OrElse denpyoData.KashiInputKbn = "1" Then

                                ' The billing-category data is set for the previous entry's date
                                ' only around the two lookups and reset with Nothing afterwards.
                                ' Keep the lookups between these two calls.
                                UpdateSeikyuKbnData(denpyoData.DenpyoDate)

                                Dim kariSeikyuKbn As ZaiFwSeikyuKbnData = GetSeikyuKbnData(denpyoData.KariSeikyuKbn)
                                Dim kashiSeikyuKbn As ZaiFwSeikyuKbnData = GetSeikyuKbnData(denpyoData.KashiSeikyuKbn)

                                ' Debit takes precedence over credit, and the side with ControlKbn
                                ' "2" adds both of its provisional tax fields. For example, a
                                ' Kingaku of 10000 with KariKariBaraiShohizei 800 and
                                ' KariKariUkeShohizei 0 gives an amount of 10800.
                                If kariSeikyuKbn IsNot Nothing AndAlso kariSeikyuKbn.ControlKbn = "2" Then
                                    shohizei = denpyoData.KariKariBaraiShohizei + denpyoData.KariKariUkeShohizei
                                ElseIf kashiSeikyuKbn IsNot Nothing AndAlso kashiSeikyuKbn.ControlKbn = "2" Then
                                    shohizei = denpyoData.KashiKariBaraiShohizei + denpyoData.KashiKariUkeShohizei
                                End If

                                UpdateSeikyuKbnData(Nothing)
                            End If
                        End If

                        ' Because DBValue is set in code, the tax is recalculated right here
                        ' instead of relying on Validated. The condition is the reverse of the
                        ' overwrite guard in txtKingaku_Validated.
                        txtKingaku.DBValue = denpyoData.Kingaku + shohizei
                        '消費税額が上書きされていなければ消費税額の自動計算
                        If txtShohizeigaku.CalculateValue = 0 OrElse _
                           txtShohizeigaku.ViewOnly OrElse _
                           Not txtShohizeigaku.IsOverWrite Then
                            CalcShohizeigaku(False)
                        End If
                    End If
                End If
                ' Enter sets both flags, while Down below sets only isForwardTabMove, so the
                ' ByEnter flag tells an Enter move apart from a Down move.
                isForwardTabMove = True
                isForwardTabMoveByEnter = True
                Exit Sub

            ElseIf e.Key = GrapeCity.Win.Input.ExitKeys.Down Then
                '#OK ↓キーの時に前方移動する
                isForwardTabMove = True

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳金額からキー押下でフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' 金額からフォーカスが外れる時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtKingaku_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txtKingaku.Leave
        ' Clears the function keys that the tax box's Enter handler sets. SF5 is not cleared here.
        Try

            'Fkey(連想取引ガイド)ファンクション非表示
            ClearFunction(FunctionType.F2Key)
            'Fkey(キー摘要ガイド)ファンクション非表示
            ClearFunction(FunctionType.F3Key)
            'Fkey(摘要ガイド)ファンクション非表示
            ClearFunction(FunctionType.F4Key)
            'SF7Key(複写仕訳)ファンクション非表示
            ClearFunction(FunctionType.SF6Key)
            'SF8Key(履歴)ファンクション非表示
            ClearFunction(FunctionType.SF7Key)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳金額からフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region " 消費税 "

    ''' <summary>
    ''' 消費税額にフォーカスした時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtShohizeigaku_Enter(ByVal sender As Object, ByVal e As  _
       EventArgs) Handles txtShohizeigaku.Enter
        ' The guide area and the F2/F3 keys appear only when GetGuideDispKbn allows it for this
        ' control. F4 (labelled 電卓) and SF7 are set in every case, and SF6 only when
        ' ShiwakeDataView has rows.
        Try

            '#OK ガイドが表示対象なら
            If GetGuideDispKbn(sender) Then
                '#OK 実装ガイドエリアを表示
                ChangeImplantGuideArea(True)
                '#OK(2013/11/14)実装ガイドが連想取引ガイドでない場合
                If Not TypeOf Me.CurrentImplantGuide Is ZaiFwImplantGuideRensoTekiyo Then
                    ' Any other implanted guide is hidden first; an associated-transaction guide
                    ' that is already current is left as it is before ShowGuide.
                    HideGuide()
                End If
                '連想取引ガイドの属性に値をセット
                '請求区分が共通で、課税区分・計算処理区分の少なくともどちらか一方が「1課税仕入」or「2課税売上」で、
                '連想取引ガイド表示フラグが表示し、かつ、消費税額自動計算区分が「1自動計算=する」の場合、「適格請求書発行事業者の経過措置」用の処理を行う
                If CheckSeikyuKbnControlKbn(SeikyuControlKbn.ShohizeiKirisute) Then

                    ' IsInvoiceTokurei is set before ShowGuide so the guide opens with the current
                    ' invoice-transition setting.
                    RensoTekiyoGuide.IsInvoiceTokurei = True
                Else
                    RensoTekiyoGuide.IsInvoiceTokurei = False
                End If

                '連想取引ガイドを表示する(テキスト変更のイベントでフィルタを行う)
                RensoTekiyoGuide.ShowGuide()

                'Fkey(連想取引ガイド)ファンクション表示
                SetFunction(FunctionType.F2Key, "")
                'Fkey(キー摘要ガイド)ファンクション表示
                SetFunction(FunctionType.F3Key, "")
            Else
                '#OK 実装ガイドクリア
                ChangeImplantGuideArea(False)
            End If

            'Fkey(摘要ガイド)ファンクション表示
            SetFunction(FunctionType.F4Key, "電卓")
            'SF8Key(履歴)ファンクション表示
            SetFunction(FunctionType.SF7Key, "")

            '#OK SF5Key(前共通)ファンクション表示
            SetFunctionSF5Key(Nothing)
            'SF7Key(複写仕訳)ファンクション表示
            If ShiwakeDataView.Count.Equals(0) = False Then
                '#Fw-144
                SetFunction(FunctionType.SF6Key, "")
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("消費税額にフォーカスする時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 消費税額にフォーカスした時(内部)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtShohizeigaku_GotFocus(ByVal sender As Object, ByVal e As _
       EventArgs) Handles txtShohizeigaku.GotFocus
        ' When the previous control started a forward move, the tax box is skipped:
        ' SelectNextControl moves forward and wraps around. The flags are cleared only after
        ' SelectNextControl returns, so the next control's focus handlers still see them set.
        ' Arriving by mouse, Up or Left leaves focus here.
        Try

            '対象項目へフォーカスを移動する
            If isForwardTabMove Then
                '#OK 前方移動する時は次項目に飛ばす
                Me.SelectNextControl(CType(sender, Control), True, True, True, True)

                '#OK フォーカス後の前方移動フラグOFF
                isForwardTabMove = False
                isForwardTabMoveByEnter = False
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("消費税額にフォーカスした時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' 消費税額でキー押下時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtShohizeigaku_KeyDown(ByVal sender As Object, ByVal e As  _
            System.Windows.Forms.KeyEventArgs) Handles txtShohizeigaku.KeyDown
        ' Space flips overwrite mode only when overwriting is allowed and the value is not frozen.
        ' The amount box uses Space differently, to jump to a billing category.
        Try

            '#OK スペースキーで上書き切換
            If e.KeyCode = Keys.Space Then
                '上書き可の場合、かつカーソルがフリーズしていない場合のみ処理をする
                If txtShohizeigaku.UseOverWrite AndAlso Not txtShohizeigaku.IsValueFreeze Then
                    txtShohizeigaku.IsOverWrite = Not txtShohizeigaku.IsOverWrite
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("消費税額でキー押下した時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' 消費税額の上書きチェックボックスCheckedChanged
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtShohizeigaku_OverWriteCheckedChanged() Handles txtShohizeigaku.OverWriteCheckedChanged
        ' Re-applies the manual-input state of the related amount fields whenever the overwrite
        ' checkbox changes.
        Try

            '#OK 関連項目の手入力モードを制御する
            KingakuAreaControl(True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("消費税額の上書き切換え時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 消費税額検証時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtShohizeigaku_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtShohizeigaku.Validating
        ' Only the negative check applies to the tax, so a tax of 0 is accepted whatever
        ' ShiwakeKingakuZeroInputKbn says.
        Try

            '#OK 値が取得されていない場合返す(消費税計算中は行わない)
            If Not txtShohizeigaku.Modified OrElse IsShowCalculator Then Exit Sub

            '#OK 仕訳金額にメッセージがあれば表示。なければ伝票金額の検証
            Dim message As String = String.Empty
            If Not ShiwakeKingakuMinusInputKbn AndAlso
               txtShohizeigaku.CalculateValue < 0 Then
                '金額マイナスの値を許可する場合、マイナスの入力チェックは行わない。
                message = ZaiFwUIUtil.GetDenpyoKingakuMinusErrorID(UserContext)

            End If

            '#OK エラーメッセージがあれば表示
            If Not message.Equals(String.Empty) Then
                '項目にエラーがあることを示す
                txtShohizeigaku.ClearError()
                ' As in the amount box, e.Cancel keeps focus here and stops Validated from running
                ' for the rejected value.
                txtShohizeigaku.SetError()
                'エラーメッセージを表示(このメソッドでエラーがある項目にフォーカスを移します)
                ReserveShowMessage(message, txtShohizeigaku)
                '値を選択状態にする
                txtShohizeigaku.SelectAll()
                'フォーカス移動済み
                e.Cancel = True
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("消費税額検証時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 消費税額検証完了
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtShohizeigaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtShohizeigaku.Validated
        ' After a user edit, the tax is adjusted only in overwrite mode. Modified is reset first,
        ' so repeating validation without new input does nothing.
        Try

            '#OK 値が取得されていない場合返す(消費税計算中は行わない)
            If Not txtShohizeigaku.Modified Then Exit Sub

            '#OK 消費税額の入力状況を保持するフラグをFalseに戻す
            txtShohizeigaku.Modified = False

            '上書き可・上書き時のみ処理をする場合
            If txtShohizeigaku.IsOverWrite Then
                '#OK 消費税額の調整処理(勝手に消費税額を変えるため、このタイミング)
                CalcShohizeigaku(False)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("消費税額の検証が終了した時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 消費税額からキー押下でフォーカスが外れる時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtShohizeigaku_KeyExit(ByVal sender As Object, ByVal e As  _
       GrapeCity.Win.Input.KeyExitEventArgs) Handles txtShohizeigaku.KeyExit
        ' This follows the same key rules as the amount box, except that Enter does not fill in a
        ' value.
        Try

            ' In FixKomokuKbn mode, the handler exits after EditAffirmation, so no forward flag is
            ' set.
            If FixKomokuKbn Then
                If e.Key = GrapeCity.Win.Input.ExitKeys.Enter OrElse _
                        e.Key = GrapeCity.Win.Input.ExitKeys.Down Then
                    '#OK 確認登録時、Enter or↓キーの時は、編集確認(True)する
                    EditAffirmation(True)
                    Exit Sub

                ElseIf e.Key = GrapeCity.Win.Input.ExitKeys.Up OrElse _
                        e.Key = GrapeCity.Win.Input.ExitKeys.Left Then
                    '#OK 確認登録時、↑←キーの時は、編集確認(False)する
                    EditAffirmation(False)
                    Exit Sub
                End If
            End If

            '概算登録時・単一登録時
            If Not FixKomokuKbn AndAlso e.Key = GrapeCity.Win.Input.ExitKeys.Enter Then
                '#OK 消費税額で入力移動キー押下
                isForwardTabMove = True
                ' Enter sets both flags; the focus target's GotFocus clears them.
                isForwardTabMoveByEnter = True
                Exit Sub

            ElseIf e.Key = GrapeCity.Win.Input.ExitKeys.Down Then
                '#OK ↓キーの時に前方移動する
                isForwardTabMove = True

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("消費税額からキー押下でフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 消費税額からフォーカスが外れる時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtShohizeigaku_Leave(ByVal sender As Object, ByVal e As  _
          EventArgs) Handles txtShohizeigaku.Leave
        Try

            'Fkey(連想取引ガイド)ファンクション非表示
            ClearFunction(FunctionType.F2Key)
            'Fkey(キー摘要ガイド)ファンクション非表示
            ClearFunction(FunctionType.F3Key)
            'Fkey(摘要ガイド)ファンクション非表示
            ClearFunction(FunctionType.F4Key)
            'SF7Key(複写仕訳)ファンクション非表示
            ClearFunction(FunctionType.SF6Key)
            'SF8Key(履歴)ファンクション非表示
            ClearFunction(FunctionType.SF7Key)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("消費税額からフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region " 適用 "

    ''' <summary>
    ''' 摘要にフォーカスした時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclTekiyo_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles uclTekiyo.Enter
        ' The guide is suppressed when the description's input setting is "2" and the user arrived
        ' by a forward move, or when the control is a fixed copy. IsShowGuide is stored on the
        ' control and checked again below.
        Try

            '摘要欄の初期項目が「摘要を確認する。」で前項目から前方移動した場合、または固定複写の場合は、ガイドを表示しない
            If (GetInputSettei(sender).Equals("2") AndAlso isForwardTabMove) OrElse IsKoteiCopy(sender) Then
                ' With IsShowGuide False, neither branch below runs, so the guide area keeps
                ' whatever state it had.
                Me.uclTekiyo.IsShowGuide = False
            Else
                ' If guide display is off but IsShowGuide is True, the ElseIf below hides the
                ' guide area.
                Me.uclTekiyo.IsShowGuide = True
            End If

            '#OK ガイドが表示対象なら
            If GetGuideDispKbn(sender) AndAlso Me.uclTekiyo.IsShowGuide Then
                '#OK 連想取引ガイドの属性に値をセット
                '請求区分が共通で、課税区分・計算処理区分の少なくともどちらか一方が「1課税仕入」or「2課税売上」で、
                '連想取引ガイド表示フラグが表示し、かつ、消費税額自動計算区分が「1自動計算=する」の場合、「適格請求書発行事業者の経過措置」用の処理を行う
                If CheckSeikyuKbnControlKbn(SeikyuControlKbn.ShohizeiKirisute) Then

                    ' As in the tax box, the invoice-transition setting is applied before the
                    ' guide area is shown.
                    RensoTekiyoGuide.IsInvoiceTokurei = True
                Else
                    RensoTekiyoGuide.IsInvoiceTokurei = False
                End If

                '#OK 実装ガイドエリアを表示
                ChangeImplantGuideArea(True)

                'Fkey(連想取引ガイド)ファンクション表示
                SetFunction(FunctionType.F2Key, "")
                'Fkey(キー摘要ガイド)ファンクション表示
                SetFunction(FunctionType.F3Key, "")

                'ガイドが表示対象、またはキー摘要ガイドが非表示の場合
                If GetGuideDispKbn(sender) OrElse Not KeyTekiyoGuide.Visible Then
                    'SF9Key(キー摘要ガイド)ファンクション表示
                    SetFunction(FunctionType.SF9Key, "")
                End If

            ElseIf Me.uclTekiyo.IsShowGuide Then
                '#OK 実装ガイドエリアを非表示
                ChangeImplantGuideArea(False)
            End If

            'SF8Key(履歴)ファンクション表示
            SetFunction(FunctionType.SF7Key, "")
            'SF5Key(前共通)ファンクション表示
            SetFunctionSF5Key(sender)

            'F7(摘要分解)表示
            If Not CurrentInputAreaMode = InputAreaMode.Reference AndAlso
               MainInputKbn Then
                ' Description splitting (F7) is offered only outside Reference mode and only when
                ' MainInputKbn is True.
                SetFunction(FunctionType.F7Key, "")
            End If

            'データがある場合
            If ShiwakeDataView.Count.Equals(0) = False Then
                'SF6Key(複写仕訳)ファンクション表示
                '#Fw-144
                SetFunction(FunctionType.SF6Key, "")
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("摘要のフォーカスした時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 摘要にフォーカスした時(内部)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclTekiyo_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles uclTekiyo.GotFocus
        ' In fixed-copy mode, the previous entry's NTekiyo is copied and focus is skipped ahead.
        ' This happens however the user arrived, even by mouse.
        Try

            '3 固定複写の時、摘要をコピーする
            If IsKoteiCopy(sender) Then
                Dim denpyoData As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = PreShiwakeDenpyo

                If Not denpyoData Is Nothing Then
                    ' Fixed copy uses NTekiyo, while the Enter path in KeyExit copies Tekiyo.
                    uclTekiyo.DBValue = denpyoData.NTekiyo
                End If

                '次項目に飛ばす
                Me.SelectNextControl(CType(sender, Control), True, True, True, True)
                ' The method returns without clearing the forward flags, so the control that
                ' receives focus next can still see them.
                Exit Sub
            End If

            '摘要欄の初期項目が「摘要を確認する。」で、前項目から前方移動する場合は、後項目へフォーカスを移す
            If GetInputSettei(sender).Equals("2") AndAlso isForwardTabMove Then
                '次項目に飛ばす
                Me.SelectNextControl(CType(sender, Control), True, True, True, True)
                ' With setting "2", a forward move skips the description entirely. The flags stay
                ' set for the next control to consume.
                Exit Sub
            End If

            ' Reaching this line means focus stays in the description, so the forward move ends
            ' here.
            If isForwardTabMove Then
                '#OK フォーカス後の前方移動フラグOFF
                isForwardTabMove = False
                isForwardTabMoveByEnter = False
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("摘要にフォーカスした時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 摘要からキー押下でフォーカスが外れる時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclTekiyo_KeyExit(ByVal sender As Object, ByVal e As  _
        GrapeCity.Win.Input.KeyExitEventArgs) Handles uclTekiyo.KeyExit
        ' This follows the same key rules as the other boxes. On Enter, it may also fill in an
        ' empty description from the previous entry.
        Try

            If FixKomokuKbn Then
                If e.Key = GrapeCity.Win.Input.ExitKeys.Enter OrElse _
                        e.Key = GrapeCity.Win.Input.ExitKeys.Down Then
                    '#OK 確認登録時、Enter or↓キーの時は、編集確認(True)する
                    EditAffirmation(True)
                    Exit Sub

                ElseIf e.Key = GrapeCity.Win.Input.ExitKeys.Up OrElse _
                        e.Key = GrapeCity.Win.Input.ExitKeys.Left Then
                    '#OK 確認登録時、↑←キーの時は、編集確認(False)する
                    EditAffirmation(False)
                    Exit Sub
                End If
            End If

            '概算登録時・単一登録時
            If Not FixKomokuKbn AndAlso e.Key = GrapeCity.Win.Input.ExitKeys.Enter Then
                ' The month and day boxes are converted with CInt and passed together with the
                ' entry start month and the settled-month data. The result decides whether copying
                ' is allowed.
                Dim engDenpyo As Boolean = TsukisuCalcGW.IsKakuteiGappiDBLess(UserContext, KiKbn,
                                                                              CInt(txtDenpyoDateMonth.CalculateValue),
                                                                              CInt(txtDenpyoDateDay.CalculateValue),
                                                                              ShiwakeInputStartMonth, Me.ShiwakeKakuteiTsukiData)

                ' The previous description is copied only into an empty box, and only when
                ' IsKakuteiGappiDBLess is False, GetUseOtherUserFlg(-1) is False and
                ' GetChangeUnFixLock(0) is False. Otherwise the box stays empty.
                If uclTekiyo.Text.Equals(String.Empty) = True AndAlso (engDenpyo = False AndAlso Me.GetUseOtherUserFlg(-1) = False AndAlso GetChangeUnFixLock(0) = False) Then

                    Dim denpyoData As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = PreShiwakeDenpyo

                    If Not denpyoData Is Nothing Then
                        ' A Nothing PreShiwakeDenpyo leaves the description empty, but the forward
                        ' flags below are still set.
                        uclTekiyo.DBValue = denpyoData.Tekiyo
                    End If
                End If

                '#OK 摘要で入力移動キー押下
                isForwardTabMove = True
                ' These flags are set whether or not a value was copied.
                isForwardTabMoveByEnter = True
                Exit Sub

            ElseIf e.Key = GrapeCity.Win.Input.ExitKeys.Down Then
                '#OK ↓キーの時に前方移動する
                isForwardTabMove = True

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("摘要からキー押下でフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 摘要からフォーカスがはずれる時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclTekiyo_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles uclTekiyo.Leave
        ' Clears every description-specific key, including F7, SF5 and SF9, which the amount and
        ' tax boxes do not use.
        Try

            'Fkey(連想取引ガイド)ファンクション非表示
            ClearFunction(FunctionType.F2Key)
            'Fkey(キー摘要ガイド)ファンクション非表示
            ClearFunction(FunctionType.F3Key)
            'F7(摘要分解)非表示
            ClearFunction(FunctionType.F7Key)
            'SF5Key(前共通)ファンクション非表示
            ClearFunction(FunctionType.SF5Key)
            'SF7Key(複写仕訳)ファンクション非表示
            ClearFunction(FunctionType.SF6Key)
            'SF8Key(履歴)ファンクション非表示
            ClearFunction(FunctionType.SF7Key)
            'SF10Key(キー摘要ガイド)ファンクション非表示
            ClearFunction(FunctionType.SF9Key)
            'F8Key(摘要分解(移))ファンクション非表示
            SetFunctionF7Irowake()

        Catch ex As Exception
            ' SetFunctionF7Irowake runs after F7 is cleared, so whatever it sets is not undone by
            ' the clearing calls.
            UIUtil.ShowErrorMessage("摘要からフォーカスがはずれる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#End Region

End Class
