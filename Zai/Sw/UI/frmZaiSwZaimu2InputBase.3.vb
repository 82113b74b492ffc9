' Event handlers for four input controls on this form: uclKariKamokuCode, uclKariHojoCode,
' uclKariBumonCode and uclKariInputKbn. Each control runs through Enter, GotFocus, KeyExit,
' Validating, Validated and Leave. When IsKoteiCopy or IsShohizeiTabStop calls for it, GotFocus
' fills the field from PreShiwakeDenpyo or skips it and moves focus on. Otherwise, Tab on an empty
' field copies the value from PreShiwakeDenpyo, and Validating rejects codes whose internal-ID
' lookup returns -1. Shared state ties the handlers together: the isForwardTabMove and
' isForwardTabMoveByEnter flags are set on KeyExit or GuideSelected and cleared by the next
' control's GotFocus, and each control's Modified flag decides whether validation runs at all.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway

Partial Public Class frmZaiSwZaimu2InputBase
    Inherits frmZaiSwShiwakeInputBase

#Region "変数"

    '-------------------------------------------------------
    ' 一時点保持項目（借方）
    '-------------------------------------------------------

#End Region

#Region "コントロール"

#Region "明細項目（借方）"

#End Region

#End Region

#Region "科目コード（借方）"

    ''' <summary>
    ''' 借方科目コードにフォーカスした時の処理
    ''' </summary>
    Private Sub uclKariKamokuCode_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKariKamokuCode.GotFocus
        Try

            ' When IsKoteiCopy says this focus came from fixed-item copying, the field is filled
            ' from PreShiwakeDenpyo if one exists. Focus then passes straight on, so the user
            ' never stops here. With no previous row, the field keeps its value but focus still
            ' moves on.
            If IsKoteiCopy(sender) Then

                Dim row As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = PreShiwakeDenpyo
                If row IsNot Nothing Then
                    uclKariKamokuCode.DBValue = row.NKariKamokuCode
                    ' The link refresh runs after DBValue is assigned, so it works on the copied
                    ' code rather than the one shown before.
                    RefleshLinkByKariKamoku(True)
                End If

                ' Moves forward over tab-stop controls only, searching nested containers and
                ' wrapping past the last control.
                SelectNextControl(DirectCast(sender, Control), True, True, True, True)

                ' Returning here skips the flag reset below, so the forward-move flags are left as
                ' they were for the next control.
                Return

            End If

            ' The forward flags set by the previous control's KeyExit or GuideSelected are
            ' consumed on arrival. Both are cleared so that the next move starts from false
            ' values.
            If Me.isForwardTabMove = True Then
                Me.isForwardTabMove = False
                Me.isForwardTabMoveByEnter = False
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方科目コードにフォーカスした時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方科目コードを検証する時の処理
    ''' </summary>
    Private Sub uclKariKamokuCode_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles uclKariKamokuCode.Validating
        Try
            ' Only edited values are checked. Validated uses the same Modified test, so an
            ' untouched field runs neither handler.
            If Not Me.uclKariKamokuCode.Modified Then
                Exit Sub
            End If

            ' Empty text passes without a lookup. Non-empty text that GetKamokuNaibuID cannot
            ' resolve comes back as -1 and is rejected.
            If Not Me.uclKariKamokuCode.Text.Equals(String.Empty) Then
                'フォーカスアウト時にコードの入力があるかチェック
                If Me.uclKariKamokuCode.GetKamokuNaibuID().Equals(-1) Then
                    Me.uclKariKamokuCode.SetError()
                    '科目コードの入力は正しくありません
                    MyBase.ReserveShowMessage("Zai_Err_KamokuCode", uclKariKamokuCode)
                    ' The whole text is selected so the next keystroke replaces the rejected code.
                    uclKariKamokuCode.SelectAll()
                    ' Cancelling keeps focus in the field and suppresses Validated.
                    ' RefleshLinkByKariKamoku therefore does not run, and Modified stays True, so
                    ' the next attempt to leave validates again.
                    e.Cancel = True
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方科目コードを検証する時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方科目コードの検証が終了した時の処理
    ''' </summary>
    Private Sub uclKariKamokuCode_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKariKamokuCode.Validated
        Try
            If Not Me.uclKariKamokuCode.Modified Then
                Exit Sub
            End If

            ' Modified is reset before the refresh, so leaving the field again without editing
            ' skips both validation handlers.
            Me.uclKariKamokuCode.Modified = False

            'フォーカスアウト時にコードと名称の関連付け
            RefleshLinkByKariKamoku(True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方科目コードの検証が終了した時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方科目コードからキー押下でフォーカスが外れる時の処理
    ''' </summary>
    Private Sub uclKariKamokuCode_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclKariKamokuCode.KeyExit
        Try

            ' In FixKomokuKbn mode only Tab and ShiftTab, which call EditAffirmation(True), or
            ' Right and Left, which call EditAffirmation(False), do anything. The handler returns
            ' without copying or moving focus, and any other key falls through with no effect.
            If Me.FixKomokuKbn Then

                If e.Key = GrapeCity.Win.Input.ExitKeys.Tab _
                OrElse e.Key = GrapeCity.Win.Input.ExitKeys.ShiftTab Then

                    Me.EditAffirmation(True)
                    Exit Sub

                End If

            End If

            If Me.FixKomokuKbn Then

                If e.Key = GrapeCity.Win.Input.ExitKeys.Right _
                OrElse e.Key = GrapeCity.Win.Input.ExitKeys.Left Then

                    Me.EditAffirmation(False)
                    Exit Sub

                End If

            End If

            ' Tab outside FixKomokuKbn: an empty code is filled from PreShiwakeDenpyo, both
            ' forward flags are set, and focus moves forward unless it is already on the expected
            ' next control.
            If Not Me.FixKomokuKbn AndAlso e.Key = GrapeCity.Win.Input.ExitKeys.Tab Then
                '入力が確定してない場合、Enter押下で次コントロールに移動する
                'Tab押下時は次コントロールに移動する

                '科目コードが空文字の場合且つ前伝票の入力がある場合、
                '前伝票項目をコピーする
                If Me.uclKariKamokuCode.Text.Equals(String.Empty) Then

                    Dim row As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = PreShiwakeDenpyo
                    If row IsNot Nothing Then
                        uclKariKamokuCode.DBValue = row.NKariKamokuCode
                        Me.RefleshLinkByKariKamoku(True)

                    End If

                End If

                'IME制御はUIコントロールに任せる
                isForwardTabMove = True

                ' Both flags are set on Tab, and the GotFocus handler of whichever control
                ' receives focus clears them.
                isForwardTabMoveByEnter = True

                'フォーカス設定
                Dim nextControl As Control

                ' The expected next control is the first enabled one of uclKariHojoCode,
                ' uclKariBumonCode and uclKariInputKbn, else uclKashiKamokuCode. For example, with
                ' the hojo field disabled and the bumon field enabled, nextControl is
                ' uclKariBumonCode.
                If uclKariHojoCode.Enabled = True Then
                    nextControl = uclKariHojoCode
                ElseIf uclKariBumonCode.Enabled = True Then
                    nextControl = uclKariBumonCode
                ElseIf uclKariInputKbn.Enabled = True Then
                    nextControl = uclKariInputKbn
                Else
                    nextControl = uclKashiKamokuCode
                End If

                ' If focus has already reached nextControl, another SelectNextControl would
                ' advance one control further, so the call is skipped.
                If ActiveControl IsNot nextControl Then
                    SelectNextControl(DirectCast(sender, Control), True, True, True, True)
                End If

            ElseIf Me.FixKomokuKbn = False AndAlso (e.Key = GrapeCity.Win.Input.ExitKeys.ShiftTab) Then

                'IME制御はUIコントロールに任せる
                isForwardTabMove = True

                'フォーカス設定
                Dim nextControl As Control
                If uclKariHojoCode.Enabled = True Then
                    nextControl = uclKariHojoCode
                ElseIf uclKariBumonCode.Enabled = True Then
                    nextControl = uclKariBumonCode
                ElseIf uclKariInputKbn.Enabled = True Then
                    nextControl = uclKariInputKbn
                Else
                    nextControl = uclKashiKamokuCode
                End If

                If ActiveControl IsNot nextControl Then
                    ' Moves backward (forward = False) unless ActiveControl is already the control
                    ' chosen by the same enabled-order check used for Tab.
                    SelectNextControl(DirectCast(sender, Control), False, True, True, True)
                End If

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方科目コードからキー押下でフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方科目コードからフォーカスが外れる時の処理
    ''' </summary>
    Private Sub uclKariKamokuCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKariKamokuCode.Leave
        Try
            ' Five function-key assignments are cleared on leaving, including SF6Key, which the
            ' other fields in this file do not clear.
            Me.ClearFunction(FunctionType.F2Key)
            Me.ClearFunction(FunctionType.F3Key)
            Me.ClearFunction(FunctionType.SF5Key)
            Me.ClearFunction(FunctionType.SF6Key)
            Me.ClearFunction(FunctionType.SF7Key)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方科目コードからフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方科目コードで埋込ガイドを選択した時の処理
    ''' </summary>
    Private Sub uclKariKamokuCode_GuideSelected(ByVal SelectCode As Object) Handles uclKariKamokuCode.GuideSelected
        Try

            ' In Reference mode a guide selection is ignored, and the field and focus stay as they
            ' are.
            If Me.CurrentInputAreaMode = InputAreaMode.Reference Then
                Exit Sub
            End If

            If Me.FixKomokuKbn Then

                ' In FixKomokuKbn mode the selected row's HyojiName is copied to
                ' txtKariKamokuHyojiName, or that box is cleared when no row is selected, and then
                ' EditAffirmation(True) runs instead of any focus movement.
                Dim kamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Me.uclKariKamokuCode.GetSelectRow

                If kamokuRow IsNot Nothing Then
                    Me.txtKariKamokuHyojiName.Text = kamokuRow.HyojiName
                Else
                    txtKariKamokuHyojiName.Clear()
                End If

                EditAffirmation(True)
            Else

                ' Focus is put back on this control first, so SelectNextControl starts from it and
                ' leaving it triggers validation.
                uclKariKamokuCode.Focus()

                ' Marking the field modified makes Validating and Validated run when focus moves
                ' on, so a picked code is checked and linked just like a typed one.
                uclKariKamokuCode.Modified = True

                'コード手入力によって、外部連携による科目項目制御が
                'かかっているときは外す
                SetEnabledKariHojoAndBumon(Nothing)

                'IME制御はUIコントロールに任せる
                isForwardTabMove = True

                ' The flags are set before SelectNextControl so the receiving control's GotFocus
                ' sees them and clears them.
                isForwardTabMoveByEnter = True

                '次コントロールにフォーカス移動
                SelectNextControl(DirectCast(uclKariKamokuCode, Control), True, True, True, True)

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方科目コードで埋め込みガイドを選択した時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "補助コード（借方）"

    ''' <summary>
    ''' 借方補助コードにフォーカスする時の処理
    ''' </summary>
    Private Sub uclKariHojoCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKariHojoCode.Enter
        Try
            ' Focus that arrives through fixed-item copying turns the guide off. Any other arrival
            ' turns it on.
            If IsKoteiCopy(sender) Then
                '項目確定制御によるフォーカス移動ならば
                'ガイドは表示しない
                Me.uclKariHojoCode.IsShowGuide = False

            Else
                Me.uclKariHojoCode.IsShowGuide = True
            End If

            ' The embedded guide area opens only when GetGuideDispKbn agrees and IsShowGuide is
            ' on, and F2 and F3 are set only then. If IsShowGuide is on but GetGuideDispKbn is
            ' false, the area is switched back; if IsShowGuide is off, the area is left unchanged.
            If Me.GetGuideDispKbn(sender) AndAlso uclKariHojoCode.IsShowGuide Then
                'ガイドを表示する場合、埋込ガイドを表示
                Me.ChangeImplantGuideArea(True)
                SetFunction(FunctionType.F2Key, "")
                SetFunction(FunctionType.F3Key, "")
            ElseIf uclKariHojoCode.IsShowGuide Then
                'ガイドを表示しない場合、次工程作成エリアだった場合は通常エリアに戻す
                Me.ChangeImplantGuideArea(False)
            End If

            ' SF7 is set on every entry and SF5 depends on SetFunctionSF5Key; Leave clears both of
            ' these along with F2 and F3.
            SetFunction(FunctionType.SF7Key, "")

            SetFunctionSF5Key(sender)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方補助コードにフォーカスする時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方補助コードにフォーカスした時の処理
    ''' </summary>
    Private Sub uclKariHojoCode_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKariHojoCode.GotFocus
        Try

            If IsKoteiCopy(sender) Then

                ' CopyKariHojo(True) copies in the fixed-item case, and the link is refreshed
                ' before focus moves on.
                CopyKariHojo(True)
                Me.RefleshLinkByKariHojo(True, True)

                SelectNextControl(DirectCast(sender, Control), True, True, True, True)

                Return

            End If

            ' These are the same arrival steps as the account code field: the flags are consumed
            ' only for normal focus, not for copy-driven skips.
            If Me.isForwardTabMove = True Then
                Me.isForwardTabMove = False
                Me.isForwardTabMoveByEnter = False
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方補助コードにフォーカスした時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方補助コードを検証する時の処理
    ''' </summary>
    Private Sub uclKariHojoCode_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles uclKariHojoCode.Validating
        Try
            If Not Me.uclKariHojoCode.Modified Then
                Exit Sub
            End If

            If Not Me.uclKariHojoCode.Text.Equals(String.Empty) Then
                ' GetHojoNaibuID returning -1 means the typed code did not resolve, and it gets
                ' the same error, select and cancel handling as the account code.
                If Me.uclKariHojoCode.GetHojoNaibuID().Equals(-1) Then
                    Me.uclKariHojoCode.SetError()
                    '補助コードの入力は正しくありません
                    MyBase.ReserveShowMessage("Zai_Err_HojoCode", uclKariHojoCode)
                    uclKariHojoCode.SelectAll()
                    e.Cancel = True
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方補助コードを検証する時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方補助コードの検証が終了した時の処理
    ''' </summary>
    Private Sub uclKariHojoCode_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKariHojoCode.Validated
        Try
            If Not Me.uclKariHojoCode.Modified Then
                Exit Sub
            End If

            ' Modified is cleared before RefleshLinkByKariHojo so that an unedited re-exit skips
            ' validation.
            Me.uclKariHojoCode.Modified = False
            'フォーカスアウト時にコードと名称の関連付け
            RefleshLinkByKariHojo(True, True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方補助コードの検証が終了した時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方補助コードからキー押下でフォーカスが外れる時の処理
    ''' </summary>
    Private Sub uclKariHojoCode_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclKariHojoCode.KeyExit
        Try

            ' This handler has no FixKomokuKbn branch and does not move focus itself; it only
            ' copies and sets flags.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Tab Then

                'Tab押下時は次コントロールに移動する

                '補助コードが空文字の場合且つ前行の入力がある場合、
                '前行項目をコピーする
                If Me.uclKariHojoCode.Text.Equals(String.Empty) Then

                    ' There are three outcomes on an empty field. If CopyKariHojo(False) succeeds,
                    ' the link is refreshed. If it fails with no PreShiwakeDenpyo, the internal ID
                    ' is set to 0 and then refreshed. If it fails while a previous row exists, the
                    ' handler exits before the refresh and leaves both flags untouched.
                    If Not CopyKariHojo(False) Then

                        If PreShiwakeDenpyo Is Nothing Then
                            Me.uclKariHojoCode.SetNaibuIDDBValue(0)
                        Else
                            Exit Sub
                        End If

                    End If

                    Me.RefleshLinkByKariHojo(True, True)
                End If

                'IME制御はUIコントロールに任せる
                isForwardTabMove = True

                ' Tab sets both flags, while ShiftTab below sets only isForwardTabMove.
                isForwardTabMoveByEnter = True

            ElseIf e.Key = GrapeCity.Win.Input.ExitKeys.ShiftTab Then
                'IME制御はUIコントロールに任せる
                isForwardTabMove = True
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方補助コードからキー押下でフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方補助コードからフォーカスが外れる時の処理
    ''' </summary>
    Private Sub uclKariHojoCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKariHojoCode.Leave
        Try
            ' Clears exactly the four keys that the Enter handler assigns.
            Me.ClearFunction(FunctionType.F2Key)
            Me.ClearFunction(FunctionType.F3Key)
            Me.ClearFunction(FunctionType.SF5Key)
            Me.ClearFunction(FunctionType.SF7Key)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方補助コードからフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方補助コードで埋込ガイドを選択した時の処理
    ''' </summary>
    Private Sub uclKariHojoCode_GuideSelected(ByVal SelectCode As Object) Handles uclKariHojoCode.GuideSelected
        Try

            ' A guide pick in Reference mode is ignored.
            If Me.CurrentInputAreaMode = InputAreaMode.Reference Then
                Exit Sub
            End If

            uclKariHojoCode.Focus()

            'IME制御はUIコントロールに任せる
            Me.isForwardTabMove = True

            Me.isForwardTabMoveByEnter = True

            ' Modified is set before SelectNextControl so the pick is validated and linked when
            ' focus moves on.
            Me.uclKariHojoCode.Modified = True

            '次コントロールにフォーカス移動
            SelectNextControl(DirectCast(uclKariHojoCode, Control), True, True, True, True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方補助コードで埋め込みガイドを選択した時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "部門コード（借方）"

    ''' <summary>
    ''' 借方部門コードにフォーカスする時の処理
    ''' </summary>
    Private Sub uclKariBumonCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKariBumonCode.Enter
        Try

            ' The guide is turned on or off in the same way as in the hojo Enter handler.
            If IsKoteiCopy(sender) Then
                '項目確定制御によるフォーカス移動ならば
                'ガイドは表示しない
                Me.uclKariBumonCode.IsShowGuide = False

            Else
                Me.uclKariBumonCode.IsShowGuide = True
            End If

            If Me.GetGuideDispKbn(sender) AndAlso uclKariBumonCode.IsShowGuide Then
                'ガイドを表示する場合、埋込ガイドを表示
                Me.ChangeImplantGuideArea(True)
                SetFunction(FunctionType.F2Key, "")
                SetFunction(FunctionType.F3Key, "")
            ElseIf uclKariBumonCode.IsShowGuide Then
                'ガイドを表示しない場合、次工程作成エリアだった場合は通常エリアに戻す
                Me.ChangeImplantGuideArea(False)
            End If

            SetFunction(FunctionType.SF7Key, "")

            SetFunctionSF5Key(sender)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方部門コードにフォーカスする時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方部門コードにフォーカスした時の処理
    ''' </summary>
    Private Sub uclKariBumonCode_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKariBumonCode.GotFocus
        Try

            If IsKoteiCopy(sender) Then

                Dim row As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = PreShiwakeDenpyo
                If row IsNot Nothing Then
                    ' CopyBumonCode receives the previous row's KariKamokuNaibuID together with
                    ' NKariBumonCode. SetShohizeiKbn then runs with CodeUpdateKbn.Bumon, the same
                    ' call Validated makes after a typed change.
                    CopyBumonCode(uclKariBumonCode, row.KariKamokuNaibuID, row.NKariBumonCode)
                    Me.SetShohizeiKbn(False, CodeUpdateKbn.Bumon)
                End If

                ' The move forward happens even when there is no previous row, leaving the field
                ' unchanged.
                SelectNextControl(DirectCast(sender, Control), True, True, True, True)

                Return

            End If

            If Me.isForwardTabMove = True Then
                Me.isForwardTabMove = False
                Me.isForwardTabMoveByEnter = False
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方部門コードにフォーカスした時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方部門コードを検証する時の処理
    ''' </summary>
    Private Sub uclKariBumonCode_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles uclKariBumonCode.Validating
        Try
            ' An unedited field skips validation, as with the other code fields.
            If Not Me.uclKariBumonCode.Modified Then
                Exit Sub
            End If

            If Not Me.uclKariBumonCode.Text.Equals(String.Empty) Then
                'フォーカスアウト時にコードの入力があるかチェック
                If Me.uclKariBumonCode.GetBumonNaibuID().Equals(-1) Then
                    Me.uclKariBumonCode.SetError()
                    '部門コードの入力は正しくありません
                    MyBase.ReserveShowMessage("Zai_Err_BumonProjectCode", uclKariBumonCode)
                    uclKariBumonCode.SelectAll()
                    e.Cancel = True
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方部門コードを検証する時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方部門コードの検証が終了した時の処理
    ''' </summary>
    Private Sub uclKariBumonCode_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKariBumonCode.Validated
        Try
            If Not Me.uclKariBumonCode.Modified Then
                Exit Sub
            End If

            ' Unlike the account and hojo fields, there is no link refresh here. A validated
            ' change only clears Modified and reruns SetShohizeiKbn.
            Me.uclKariBumonCode.Modified = False
            '消費税区分の制御
            Me.SetShohizeiKbn(False, CodeUpdateKbn.Bumon)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方部門コードを検証する時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方部門コードからキー押下でフォーカスが外れる時の処理
    ''' </summary>
    Private Sub uclKariBumonCode_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclKariBumonCode.KeyExit
        Try
            If e.Key = GrapeCity.Win.Input.ExitKeys.Tab Then
                'Tab押下時は次コントロールに移動する

                '部門コードが空文字の場合且つ前行の入力がある場合、
                '前行項目をコピーする
                If Me.uclKariBumonCode.Text.Equals(String.Empty) Then

                    ' An empty field copies from PreShiwakeDenpyo with the same two calls as the
                    ' fixed-item path in GotFocus.
                    Dim row As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = PreShiwakeDenpyo
                    If row IsNot Nothing Then
                        CopyBumonCode(uclKariBumonCode, row.KariKamokuNaibuID, row.NKariBumonCode)
                        Me.SetShohizeiKbn(False, CodeUpdateKbn.Bumon)

                    End If

                End If

                'IME制御はUIコントロールに任せる
                isForwardTabMove = True

                ' Both flags are set on Tab, and the next control's GotFocus clears them.
                isForwardTabMoveByEnter = True

            ElseIf e.Key = GrapeCity.Win.Input.ExitKeys.ShiftTab Then
                'IME制御はUIコントロールに任せる
                isForwardTabMove = True

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方部門コードからキー押下でフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方部門コードからフォーカスが外れる時の処理
    ''' </summary>
    Private Sub uclKariBumonCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKariBumonCode.Leave
        Try
            ' Clears the four keys that the Enter handler sets.
            Me.ClearFunction(FunctionType.F2Key)
            Me.ClearFunction(FunctionType.F3Key)
            Me.ClearFunction(FunctionType.SF5Key)
            Me.ClearFunction(FunctionType.SF7Key)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方部門コードからフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方部門コードで埋込ガイドを選択した時の処理
    ''' </summary>
    Private Sub uclKariBumonCode_GuideSelected(ByVal SelectCode As Object) Handles uclKariBumonCode.GuideSelected
        Try

            If Me.CurrentInputAreaMode = InputAreaMode.Reference Then
                Exit Sub
            End If

            ' Focus is restored and Modified is set so that SelectNextControl validates the picked
            ' code on the way out.
            uclKariBumonCode.Focus()
            Me.uclKariBumonCode.Modified = True

            'IME制御はUIコントロールに任せる
            isForwardTabMove = True

            isForwardTabMoveByEnter = True

            '次コントロールにフォーカス移動
            SelectNextControl(DirectCast(uclKariBumonCode, Control), True, True, True, True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方部門コードで埋め込みガイドを選択した時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "入力区分（借方）"

    ''' <summary>
    ''' 借方入力区分にフォーカスする時の処理
    ''' </summary>
    Private Sub uclKariInputKbn_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKariInputKbn.Enter
        Try
            ' Here IsShohizeiTabStop(sender, True), not IsKoteiCopy, decides whether the guide is
            ' shown.
            If Not Me.IsShohizeiTabStop(sender, True) Then
                Me.uclKariInputKbn.IsShowGuide = False

            Else
                Me.uclKariInputKbn.IsShowGuide = True
            End If

            If Me.GetGuideDispKbn(sender) AndAlso uclKariInputKbn.IsShowGuide Then
                'ガイドを表示する場合、埋込ガイドを表示
                Me.ChangeImplantGuideArea(True)
                SetFunction(FunctionType.F2Key, "")
                SetFunction(FunctionType.F3Key, "")
            ElseIf uclKariInputKbn.IsShowGuide Then
                'ガイドを表示しない場合、次工程作成エリアだった場合は通常エリアに戻す
                Me.ChangeImplantGuideArea(False)
            End If

            SetFunction(FunctionType.SF7Key, "")

            ' SetFunctionSF5Key gets Nothing here instead of sender.
            SetFunctionSF5Key(Nothing)

            'フォーカスを得る前の値を保存しておく

            beforeInputKbn = uclKariInputKbn.DBValue

        Catch ex As Exception
            ' Enter runs before GotFocus, so beforeInputKbn holds the value from before any edit,
            ' even when GotFocus then skips the control.
            UIUtil.ShowErrorMessage("借方入力区分にフォーカスする時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方入力区分にフォーカスした時の処理
    ''' </summary>
    Private Sub uclKariInputKbn_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKariInputKbn.GotFocus
        Try
            ' When this is not a tax tab stop, focus skips forward starting from the control
            ' returned by GetNextShohizei(sender), not from sender, and the forward flags are left
            ' set.
            If Not Me.IsShohizeiTabStop(sender, True) Then

                '入力区分にフォーカスした時用オートフィル処理無し

                Me.SelectNextControl(GetNextShohizei(sender), True, True, True, True)

            ElseIf isForwardTabMove = True Then
                'IMEの制御を行う
                Me.isForwardTabMove = False
                Me.isForwardTabMoveByEnter = False
            End If

            ' tabStopShohizeiKbn is reset on every arrival, whichever branch ran.
            Me.tabStopShohizeiKbn = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方入力区分にフォーカスした時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方入力区分からキー押下でフォーカスが外れる時の処理
    ''' </summary>
    Private Sub uclKariInputKbn_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclKariInputKbn.KeyExit
        Try
            If e.Key = GrapeCity.Win.Input.ExitKeys.Tab Then
                'Tab押下時は次コントロールに移動する

                '入力区分が空文字ならば、前回の入力データをコピー
                If Me.uclKariInputKbn.Text.Equals(String.Empty) Then

                    Dim row As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = PreShiwakeDenpyo
                    If row IsNot Nothing Then
                        ' An empty field takes NKariInputKbn from the previous row. The default
                        ' tax setting is then reapplied, and CalcShohizeigaku(False) runs after
                        ' it.
                        Me.uclKariInputKbn.DBValue = row.NKariInputKbn
                        '消費税額の再取得
                        Me.SetShohizeiKbnDefaultSettei(sender)
                        Me.CalcShohizeigaku(False)
                    End If

                End If

                'IME制御はUIコントロールに任せる
                isForwardTabMove = True

                ' Both flags are set on Tab, and ShiftTab sets only isForwardTabMove.
                isForwardTabMoveByEnter = True

            ElseIf e.Key = GrapeCity.Win.Input.ExitKeys.ShiftTab Then
                'IME制御はUIコントロールに任せる
                isForwardTabMove = True

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方入力区分からキー押下でフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方入力区分からフォーカスが外れる時の処理
    ''' </summary>
    Private Sub uclKariInputKbn_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKariInputKbn.Leave
        Try
            ' Only F2, F3 and SF7 are cleared here, and the SF5 key set on entry is left as it is.
            Me.ClearFunction(FunctionType.F2Key)
            Me.ClearFunction(FunctionType.F3Key)
            Me.ClearFunction(FunctionType.SF7Key)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方入力区分からフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方入力区分の検証が終了した時の処理
    ''' </summary>
    Private Sub uclKariInputKbn_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKariInputKbn.Validated
        Try
            ' This control has no Validating handler, so any edited value reaches here. The
            ' handler reapplies the default tax setting, resets the background of uclKariSeikyuKbn
            ' with an empty string, and then calls KingakuAreaControl(True).
            If Not Me.uclKariInputKbn.Modified Then
                Exit Sub
            End If

            Me.uclKariInputKbn.Modified = False

            'デフォルト消費税区分の設定
            SetShohizeiKbnDefaultSettei(sender)

            SetSeikyuKbnBackColor(Me.uclKariSeikyuKbn, "")

            KingakuAreaControl(True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方入力区分の検証が終了した時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

End Class
