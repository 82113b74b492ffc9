' Event handlers for one row of a journal-entry input form: the credit-side tax category and
' invoice category fields, the entry amount, and the consumption-tax amount. Each field's
' Enter/Leave pair sets and clears function-key captions and the embedded guide panel, and
' Validating/Validated pairs check the value and fill dependent fields. Four form-level flags
' coordinate focus movement: tabStopShohizeiKbn, isForwardTabMove, isSeikyuKbnFocusMode and the
' Modified flag of each field. KeyExit handlers set isForwardTabMove, and a later GotFocus handler
' clears it or uses it to skip a field. Pressing Up on an empty field after the first detail line
' copies that field's value from PreShiwakeDenpyo.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data.VZaiShiwakeJishoMeisaiData
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DA
Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway.ZaiMs.Denpyo.V_ShiwakeJisho
Imports Jalnorex.Ixvorio.Zai.Fw.UI.Common
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DA
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Zai.Fw2.UI

Partial Public Class frmZaiMsShiwakeJishoZaimu2Input
    Inherits frmZaiFwShiwakeInputBase

#Region "処理中使用フィールド"
#End Region

#Region "コントロールイベント宣言 引用"

#End Region

#Region "コントロールイベント宣言 変更/追加"

#End Region

#Region "コントロールイベントの追加、削除"

#Region "課税区分"

    ''' <summary>
    ''' 貸方課税区分がフォーカスを受け取った時に、処理を行います。
    ''' </summary>
    ''' <param name="sender">イベントを発生させたオブジェクト</param>
    ''' <param name="e">イベントデータが格納されているEventArgs</param>
    Private Sub uclKashiKazeiKbn_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles uclKashiKazeiKbn.GotFocus
        ' Focus skips forward past this field unless the one-shot tabStopShohizeiKbn flag or
        ' IsShohizeiTabStop allows it to stop here. If it stops here, any pending isForwardTabMove
        ' set by the previous field's KeyExit is cleared.
        Try
            If Not Me.tabStopShohizeiKbn AndAlso Not IsShohizeiTabStop(sender, False) Then
                Me.SelectNextControl(sender, True, True, True, True)
            ElseIf Me.isForwardTabMove Then
                Me.isForwardTabMove = False
            End If
            ' The flag is reset on every focus arrival, so one setting lets focus stop here only
            ' once.
            Me.tabStopShohizeiKbn = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方課税区分にフォーカスした時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 貸方課税区分を検証する時に、処理を行います。
    ''' </summary>
    ''' <param name="sender">イベントを発生させたオブジェクト</param>
    ''' <param name="e">イベントデータが格納されているEventArgs</param>
    Private Sub uclKashiKazeiKbn_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles uclKashiKazeiKbn.Validating
        Try
            ' Unchanged values are not rechecked, so tabbing through the field does not overwrite
            ' the input and tax-rate categories the user has already set.
            If Not uclKashiKazeiKbn.Modified Then
                Return
            End If

            ' An empty category passes validation without a default lookup.
            If uclKashiKazeiKbn.DBValue IsNot DBNull.Value Then
                ' The selected account row supplies YosoKbn, or an empty string when no account is
                ' chosen. Null control values are normalized through NullReplace before the
                ' lookup.
                Dim result = CallKazeiKbnBetsuShohizeiKbnDefault(If(uclKashiKamokuCode.GetSelectRow Is Nothing, String.Empty, uclKashiKamokuCode.GetSelectRow.YosoKbn),
                                                                 NullReplace.NStr(uclKashiInputKbn.DBValue),
                                                                 NullReplace.NStr(uclKashiZeiritsuKbn.DBValue),
                                                                 NullReplace.NInt(uclKashiKazeiKbn.DBValue),
                                                                 NullReplace.NStr(uclKashiSeikyuKbn.DBValue))

                ' On success the looked-up InputKbn and ZeiritsuKbn replace the credit-side
                ' values, even ones the user entered by hand.
                If result.Code.Equals(ZaiFwResultCode.Ok) Then
                    uclKashiInputKbn.DBValue = result.InputKbn
                    uclKashiZeiritsuKbn.DBValue = result.ZeiritsuKbn
                Else
                    ' On failure the field is marked, the message is queued against it, and the
                    ' text is selected. Setting Cancel keeps focus here and stops Validated from
                    ' running.
                    uclKashiKazeiKbn.SetError()
                    Me.ReserveShowMessage("Zai_Err_SyohizeiKazeiKbn", uclKashiKazeiKbn)
                    uclKashiKazeiKbn.SelectAll()
                    e.Cancel = True
                End If

            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方課税区分を検証する時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 貸方課税区分で検証が終了した時に、処理を行います。
    ''' </summary>
    ''' <param name="sender">イベントを発生させたオブジェクト</param>
    ''' <param name="e">イベントデータが格納されているEventArgs</param>
    Private Sub uclKashiKazeiKbn_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles uclKashiKazeiKbn.Validated
        Try
            If Not uclKashiKazeiKbn.Modified Then
                Return
            End If

            ' Runs only after Validating did not cancel. The summary text is updated from both the
            ' credit and debit tax categories, so a debit-side value affects the result too.
            Me.AddTokuteiKazeiShiireToTokiyo(uclTekiyo, NullReplace.NInt(uclKashiKazeiKbn.DBValue), NullReplace.NInt(uclKariKazeiKbn.DBValue))

            ' Modified is cleared last, so both Validating and Validated still see the change. If
            ' the call above throws, the flag stays True and the next validation repeats the work.
            uclKashiKazeiKbn.Modified = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方課税区分で検証が終了した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 貸方課税区分でキー押下でフォーカスが外れる時に、処理を行います。
    ''' </summary>
    ''' <param name="sender">イベントを発生させたオブジェクト</param>
    ''' <param name="e">イベントデータが格納されているEventArgs</param>
    Private Sub uclKashiKazeiKbn_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclKashiKazeiKbn.KeyExit
        Try
            ' With Up, an empty field on any detail line after the first (index greater than 0)
            ' takes the previous entry's credit tax category. It then updates the summary and
            ' fills the defaults the same way Validating and GuideSelected do.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Up Then

                If uclKashiKazeiKbn.DBValue Is DBNull.Value AndAlso 0 < Me.CurrentMeisaiIndex Then
                    uclKashiKazeiKbn.DBValue = Me.PreShiwakeDenpyo.NKashiKazeiKbn
                    Me.AddTokuteiKazeiShiireToTokiyo(uclTekiyo, NullReplace.NInt(uclKashiKazeiKbn.DBValue), NullReplace.NInt(uclKariKazeiKbn.DBValue))

                    Dim result = CallKazeiKbnBetsuShohizeiKbnDefault(If(uclKashiKamokuCode.GetSelectRow Is Nothing, String.Empty, uclKashiKamokuCode.GetSelectRow.YosoKbn),
                                                                     NullReplace.NStr(uclKashiInputKbn.DBValue),
                                                                     NullReplace.NStr(uclKashiZeiritsuKbn.DBValue),
                                                                     NullReplace.NInt(uclKashiKazeiKbn.DBValue),
                                                                     NullReplace.NStr(uclKashiSeikyuKbn.DBValue))

                    ' A failed lookup here shows no error and leaves the copied category in place.
                    ' Validating handles that case differently, because it rejects the value.
                    If result.Code.Equals(ZaiFwResultCode.Ok) Then
                        uclKashiInputKbn.DBValue = result.InputKbn
                        uclKashiZeiritsuKbn.DBValue = result.ZeiritsuKbn
                    End If

                End If

                ' Both Up and Down set isForwardTabMove, and a later GotFocus handler consumes it.
                Me.isForwardTabMove = True

            ElseIf e.Key = GrapeCity.Win.Input.ExitKeys.Down Then
                Me.isForwardTabMove = True
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方課税区分からキー押下でフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 貸方課税区分からフォーカスが外れる時に、処理を行います。
    ''' </summary>
    ''' <param name="sender">イベントを発生させたオブジェクト</param>
    ''' <param name="e">イベントデータが格納されているEventArgs</param>
    Private Sub uclKashiKazeiKbn_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles uclKashiKazeiKbn.Leave

        Try
            ' The amount area is refreshed with the current category, and the F2/F3 captions set
            ' while the field was active are cleared.
            Me.KingakuAreaControl(True)

            Me.ClearFunction(FunctionType.F2Key)
            Me.ClearFunction(FunctionType.F3Key)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方課税区分からフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 貸方課税区分で埋め込みガイドを選択した時に、処理を行います。
    ''' </summary>
    ''' <param name="selectCode">ガイドで選択された行</param>
    Private Sub uclKashiKazeiKbn_GuideSelected(ByVal selectCode As Object) Handles uclKashiKazeiKbn.GuideSelected
        Try
            ' Focus is returned to the field through Control.Focus before the lookup.
            ' SelectNextControl at the end then starts from this field.
            DirectCast(Me.uclKashiKazeiKbn, System.Windows.Forms.Control).Focus()

            Dim result = CallKazeiKbnBetsuShohizeiKbnDefault(If(uclKashiKamokuCode.GetSelectRow Is Nothing, String.Empty, uclKashiKamokuCode.GetSelectRow.YosoKbn),
                                                             NullReplace.NStr(uclKashiInputKbn.DBValue),
                                                             NullReplace.NStr(uclKashiZeiritsuKbn.DBValue),
                                                             NullReplace.NInt(uclKashiKazeiKbn.DBValue),
                                                             NullReplace.NStr(uclKashiSeikyuKbn.DBValue))

            ' As with Up in KeyExit, a failed lookup is ignored here and no error is queued.
            If result.Code.Equals(ZaiFwResultCode.Ok) Then
                uclKashiInputKbn.DBValue = result.InputKbn
                uclKashiZeiritsuKbn.DBValue = result.ZeiritsuKbn
            End If

            Me.AddTokuteiKazeiShiireToTokiyo(uclTekiyo, NullReplace.NInt(uclKashiKazeiKbn.DBValue), NullReplace.NInt(uclKariKazeiKbn.DBValue))

            ' The flag is set before the move so that the GotFocus handler of the next field sees
            ' it.
            Me.isForwardTabMove = True
            Me.SelectNextControl(Me.uclKashiKazeiKbn, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方課税区分で埋め込みガイドを選択した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "請求区分"

    ''' <summary>
    ''' 貸方請求区分がフォーカスを受け取った時に、処理を行います。
    ''' </summary>
    ''' <param name="sender">イベントを発生させたオブジェクト</param>
    ''' <param name="e">イベントデータが格納されているEventArgs</param>
    Private Sub uclKashiSeikyuKbn_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles uclKashiSeikyuKbn.Enter
        Try
            ' The guide is offered only when the field may be a tab stop, using the same test as
            ' GotFocus but with False as the second argument. GotFocus passes True.
            If Not Me.tabStopShohizeiKbn AndAlso Not IsShohizeiTabStop(sender, False) Then
                uclKashiSeikyuKbn.IsShowGuide = False
            Else
                uclKashiSeikyuKbn.IsShowGuide = True
            End If

            ' Only when the guide is shown are the guide area switched and the F2/F3 captions
            ' blanked. The SF7 caption is always set, and Leave clears it.
            If uclKashiSeikyuKbn.IsShowGuide Then
                Me.ChangeImplantGuideArea(True)
                Me.SetFunction(FunctionType.F2Key, "")
                Me.SetFunction(FunctionType.F3Key, "")
            End If

            Me.SetFunction(FunctionType.SF7Key, "")
        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方請求区分にフォーカスする時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 貸方請求区分がフォーカスを受け取った時に、処理を行います。
    ''' </summary>
    ''' <param name="sender">イベントを発生させたオブジェクト</param>
    ''' <param name="e">イベントデータが格納されているEventArgs</param>
    Private Sub uclKashiSeikyuKbn_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles uclKashiSeikyuKbn.GotFocus
        Try
            ' Same skip-or-stop rule as the tax category field, except IsShohizeiTabStop receives
            ' True here, and the one-shot flag is likewise reset.
            If Not Me.tabStopShohizeiKbn AndAlso Not IsShohizeiTabStop(sender, True) Then
                Me.SelectNextControl(sender, True, True, True, True)
            ElseIf Me.isForwardTabMove Then
                Me.isForwardTabMove = False
            End If
            Me.tabStopShohizeiKbn = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方請求区分にフォーカスした時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 貸方請求区分でキー押下でフォーカスが外れる時に、処理を行います。
    ''' </summary>
    ''' <param name="sender">イベントを発生させたオブジェクト</param>
    ''' <param name="e">イベントデータが格納されているEventArgs</param>
    Private Sub uclKashiSeikyuKbn_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclKashiSeikyuKbn.KeyExit
        Try
            If e.Key = GrapeCity.Win.Input.ExitKeys.Up Then
                ' Empty text on a later detail line takes the previous entry's credit invoice
                ' category. The background colour is then recomputed from tabStopKashiSeikyuKbn
                ' and the current tax category, and the amount area is refreshed.
                If uclKashiSeikyuKbn.Text.Equals(String.Empty) AndAlso 0 < Me.CurrentMeisaiIndex Then
                    uclKashiSeikyuKbn.DBValue = Me.PreShiwakeDenpyo.NKashiSeikyuKbn
                    Me.SetSeikyuKbnBackColor(Me.uclKashiSeikyuKbn,
                                             Me.tabStopKashiSeikyuKbn,
                                             Me.uclKashiKazeiKbn.DBValue)
                    Me.KingakuAreaControl(True)
                End If

                ' Set for Up whether or not a value was copied, and set for Down as well.
                Me.isForwardTabMove = True

            ElseIf e.Key = GrapeCity.Win.Input.ExitKeys.Down Then
                Me.isForwardTabMove = True
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方請求区分からキー押下でフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 貸方請求区分からフォーカスが外れる時に、処理を行います。
    ''' </summary>
    ''' <param name="sender">イベントを発生させたオブジェクト</param>
    ''' <param name="e">イベントデータが格納されているEventArgs</param>
    Private Sub uclKashiSeikyuKbn_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles uclKashiSeikyuKbn.Leave
        Try
            ' Clears every function-key caption that Enter may have set, including SF7, after
            ' refreshing the amount area.
            Me.KingakuAreaControl(True)

            Me.ClearFunction(FunctionType.F2Key)
            Me.ClearFunction(FunctionType.F3Key)
            Me.ClearFunction(FunctionType.SF7Key)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方請求区分からフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 貸方請求区分で埋め込みガイドを選択した時に、処理を行います。
    ''' </summary>
    ''' <param name="SelectCode">ガイドで選択された行</param>
    Private Sub uclKashiSeikyuKbn_GuideSelected(ByVal SelectCode As Object) Handles uclKashiSeikyuKbn.GuideSelected
        Try
            ' Unlike the tax category guide, choosing an invoice category does no default lookup.
            ' It only refocuses the field and moves forward.
            DirectCast(uclKashiSeikyuKbn, System.Windows.Forms.Control).Focus()

            Me.isForwardTabMove = True
            Me.SelectNextControl(Me.uclKashiSeikyuKbn, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方請求区分で埋め込みガイドを選択した時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "仕訳金額"

    ''' <summary>
    ''' 仕訳金額にフォーカスする時に、処理を行います。
    ''' </summary>
    ''' <param name="sender">イベントを発生させたオブジェクト</param>
    ''' <param name="e">イベントデータが格納されているEventArgs</param>
    Private Sub txtKingaku_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtKingaku.Enter
        Try
            ' Any visible guide is hidden and replaced by the associative summary guide.
            Me.ChangeImplantGuideArea(True)

            Me.HideGuide()

            ' IsInvoiceTokurei must be set before ShowGuide, so the guide opens in the mode that
            ' matches the current invoice category.
            If Me.CheckSeikyuKbnControlKbn(SeikyuControlKbn.Tokurei) Then
                Me.RensoTekiyoGuide.IsInvoiceTokurei = True
            Else
                Me.RensoTekiyoGuide.IsInvoiceTokurei = False
            End If

            Me.RensoTekiyoGuide.ShowGuide()

            Me.SetFunction(FunctionType.F2Key, "")
            Me.SetFunction(FunctionType.F3Key, "")
            ' F4 carries the calculator caption while the amount field is active, and Leave clears
            ' it.
            Me.SetFunction(FunctionType.F4Key, "電卓")

        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳金額にフォーカスする時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 仕訳金額にフォーカスを受け取った時に、処理を行います。
    ''' </summary>
    ''' <param name="sender">イベントを発生させたオブジェクト</param>
    ''' <param name="e">イベントデータが格納されているEventArgs</param>
    Private Sub txtKingaku_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtKingaku.GotFocus
        Try
            ' Arriving at the amount field only consumes the forward flag. It does not skip ahead
            ' the way the tax amount field does.
            If Me.isForwardTabMove Then
                Me.isForwardTabMove = False
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳金額にフォーカスした時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 仕訳金額でキー押下した時に、処理を行います。
    ''' </summary>
    ''' <param name="sender">イベントを発生させたオブジェクト</param>
    ''' <param name="e">イベントデータが格納されているKeyEventArgs</param>
    Private Sub txtKingaku_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtKingaku.KeyDown
        Try
            ' KeyData must equal Space exactly, so Space with a modifier key does nothing here.
            ' The debit side is checked first, and focus jumps to the first invoice category whose
            ' tax category row has SeikyuYukoKbn "1". If neither side qualifies, the key is
            ' ignored.
            If e.KeyData = Keys.Space Then
                ' 借方請求区分
                If Not Me.uclKariKazeiKbn.GetSelectRow Is Nothing AndAlso Me.uclKariKazeiKbn.GetSelectRow.SeikyuYukoKbn = "1" Then
                    ' isSeikyuKbnFocusMode is set before Focus is called, so it is already set
                    ' when the target field's focus events run.
                    Me.isSeikyuKbnFocusMode = True
                    DirectCast(Me.uclKariSeikyuKbn, System.Windows.Forms.Control).Focus()

                    ' 貸方請求区分
                ElseIf Not Me.uclKashiKazeiKbn.GetSelectRow Is Nothing AndAlso Me.uclKashiKazeiKbn.GetSelectRow.SeikyuYukoKbn = "1" Then
                    Me.isSeikyuKbnFocusMode = True
                    DirectCast(Me.uclKashiSeikyuKbn, System.Windows.Forms.Control).Focus()
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳金額でキー押下した時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 仕訳金額検証時に、処理を行います。
    ''' </summary>
    ''' <param name="sender">イベントを発生させたオブジェクト</param>
    ''' <param name="e">イベントデータが格納されているEventArgs</param>
    Private Sub txtKingaku_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtKingaku.Validating
        Try
            ' Validation is skipped when the amount is unchanged or while the calculator is open.
            If Not Me.txtKingaku.Modified OrElse Me.IsShowCalculator Then
                Return
            End If

            ' Negative amounts are rejected only when ShiwakeKingakuMinusInputKbn is False. The
            ' check uses CalculateValue, so an amount that computes to -500 is refused and focus
            ' stays on the field.
            If Not ShiwakeKingakuMinusInputKbn Then
                If Me.txtKingaku.CalculateValue < 0 Then
                    ' Any earlier error state is cleared before the field is marked, so the error
                    ' display is refreshed.
                    txtKingaku.ClearError()
                    Me.txtKingaku.SetError()
                    Me.ReserveShowMessage(ZaiFwUIUtil.GetDenpyoKingakuMinusErrorID(UserContext), txtKingaku)
                    Me.txtKingaku.SelectAll()
                    e.Cancel = True
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳金額検証時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 仕訳金額の検証が終了した時に、処理を行います。
    ''' </summary>
    ''' <param name="sender">イベントを発生させたオブジェクト</param>
    ''' <param name="e">イベントデータが格納されているEventArgs</param>
    Private Sub txtKingaku_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles txtKingaku.Validated
        Try
            ' Unlike the tax category field, Modified is cleared at the start, so an exception
            ' during recalculation does not cause the next validation to recalculate again.
            If Not Me.txtKingaku.Modified Then
                Return
            End If
            Me.txtKingaku.Modified = False

            ' When zero is not allowed, an entered amount that computes to 0 becomes DBNull and
            ' the tax is recalculated. An empty field (Value is Nothing) does not take this
            ' branch.
            If Not ShiwakeKingakuZeroInputKbn AndAlso
                Not txtKingaku.Value Is Nothing AndAlso Me.txtKingaku.CalculateValue = 0 Then
                ' ゼロは入力されない
                txtKingaku.DBValue = DBNull.Value
                Me.CalcShohizeigaku()
            Else
                '消費税額計算
                If Me.txtShohizeigaku.CalculateValue <> 0 Then
                    If Not Me.txtShohizeigaku.ViewOnly AndAlso
                       Me.txtShohizeigaku.IsOverWrite Then
                        Return
                    End If
                End If
                Me.CalcShohizeigaku()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳金額の検証が終了した時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 仕訳金額からキー押下でフォーカスが外れる時に、処理を行います。
    ''' </summary>
    ''' <param name="sender">イベントを発生させたオブジェクト</param>
    ''' <param name="e">イベントデータが格納されているEventArgs</param>
    Private Sub txtKingaku_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtKingaku.KeyExit
        Try
            If e.Key = GrapeCity.Win.Input.ExitKeys.Up Then
                ' Up on an empty amount after the first detail line copies the previous amount.
                ' When not tax-exempt, the previous tax is added if either side's input category
                ' is "1" and the debit or credit invoice category has ControlKbn "2". For example,
                ' Kingaku 1000 and ShohizeiKingaku 100 give 1100 when those hold, and 1000
                ' otherwise.
                If Me.txtKingaku.Text.Equals(String.Empty) AndAlso 0 < Me.CurrentMeisaiIndex Then
                    Dim shohizeiGaku As Decimal = 0
                    If Not Me.shohizeiSetting.IsMenzei Then
                        If Me.PreShiwakeDenpyo.KariInputKbn = "1" OrElse Me.PreShiwakeDenpyo.KashiInputKbn = "1" Then
                            Dim kariSeikyuKbnData As ZaiFwSeikyuKbnData = Me.GetSeikyuKbnData(Me.PreShiwakeDenpyo.KariSeikyuKbn)
                            Dim kashiSeikyuKbnData As ZaiFwSeikyuKbnData = Me.GetSeikyuKbnData(Me.PreShiwakeDenpyo.KashiSeikyuKbn)

                            ' Both branches add the same previous tax amount, so checking the
                            ' debit side first only means the credit check is skipped once the
                            ' debit side matches.
                            If Not kariSeikyuKbnData Is Nothing AndAlso kariSeikyuKbnData.ControlKbn = "2" Then
                                shohizeiGaku = PreShiwakeDenpyo.ShohizeiKingaku
                            ElseIf Not kashiSeikyuKbnData Is Nothing AndAlso kashiSeikyuKbnData.ControlKbn = "2" Then
                                shohizeiGaku = PreShiwakeDenpyo.ShohizeiKingaku
                            End If
                        End If
                    End If

                    Me.txtKingaku.DBValue = Me.PreShiwakeDenpyo.Kingaku + shohizeiGaku

                    '消費税額計算
                    If Me.txtShohizeigaku.CalculateValue <> 0 Then
                        If Not Me.txtShohizeigaku.ViewOnly AndAlso
                           Me.txtShohizeigaku.IsOverWrite Then
                            Me.isForwardTabMove = True
                            Exit Sub
                        End If
                    End If
                    Me.CalcShohizeigaku()
                End If
                Me.isForwardTabMove = True
            ElseIf e.Key = GrapeCity.Win.Input.ExitKeys.Down Then
                Me.isForwardTabMove = True
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳金額からキー押下でフォーカスが外れる時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 仕訳金額からフォーカスが外れる時に、処理を行います。
    ''' </summary>
    ''' <param name="sender">イベントを発生させたオブジェクト</param>
    ''' <param name="e">イベントデータが格納されているEventArgs</param>
    Private Sub txtKingaku_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txtKingaku.Leave
        Try
            ' Clears the captions set in Enter, F2/F3 blanks and the F4 calculator caption, when
            ' focus leaves the amount field.
            Me.ClearFunction(FunctionType.F2Key)
            Me.ClearFunction(FunctionType.F3Key)
            Me.ClearFunction(FunctionType.F4Key)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳金額からフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "消費税額"

    ''' <summary>
    ''' 消費税額にフォーカスする時に、処理を行います。
    ''' </summary>
    ''' <param name="sender">イベントを発生させたオブジェクト</param>
    ''' <param name="e">イベントデータが格納されているEventArgs</param>
    Private Sub txtShohizeigaku_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtShohizeigaku.Enter
        Try
            ' The guide is shown only when GetGuideDispKbn allows it. An associative summary guide
            ' that is already open is reused instead of being hidden and rebuilt. The F4 and SF7
            ' captions are set in every case.
            If GetGuideDispKbn() Then
                Me.ChangeImplantGuideArea(True)

                If Not TypeOf Me.CurrentImplantGuide Is ZaiFwImplantGuideRensoTekiyo Then
                    Me.HideGuide()
                End If
                If Me.CheckSeikyuKbnControlKbn(SeikyuControlKbn.Tokurei) Then
                    Me.RensoTekiyoGuide.IsInvoiceTokurei = True
                Else
                    Me.RensoTekiyoGuide.IsInvoiceTokurei = False
                End If
                Me.RensoTekiyoGuide.ShowGuide()
                Me.SetFunction(FunctionType.F2Key, "")
                Me.SetFunction(FunctionType.F3Key, "")
            End If

            Me.SetFunction(FunctionType.F4Key, "電卓")
            Me.SetFunction(FunctionType.SF7Key, "")
        Catch ex As Exception
            UIUtil.ShowErrorMessage("消費税額にフォーカスする時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 消費税額にフォーカスを受け取った時に、処理を行います。
    ''' </summary>
    ''' <param name="sender">イベントを発生させたオブジェクト</param>
    ''' <param name="e">イベントデータが格納されているEventArgs</param>
    Private Sub txtShohizeigaku_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtShohizeigaku.GotFocus
        Try
            ' When focus arrives with isForwardTabMove set, for example after Up or Down on the
            ' amount field or a guide selection, it passes straight through this field. The flag
            ' is then consumed.
            If Me.isForwardTabMove Then
                Me.SelectNextControl(sender, True, True, True, True)
                Me.isForwardTabMove = False
                Return
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("消費税額にフォーカスした時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 消費税額でキー押下した時に、処理を行います。
    ''' </summary>
    ''' <param name="sender">イベントを発生させたオブジェクト</param>
    ''' <param name="e">イベントデータが格納されているKeyEventArgs</param>
    Private Sub txtShohizeigaku_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtShohizeigaku.KeyDown
        Try
            ' KeyCode is compared rather than KeyData, so Space with a modifier key also matches.
            ' Overwrite mode is toggled only when the field allows overwrite and its value is not
            ' frozen.
            If e.KeyCode = Keys.Space Then
                If Me.txtShohizeigaku.UseOverWrite AndAlso
                   Not Me.txtShohizeigaku.IsValueFreeze Then
                    Me.txtShohizeigaku.IsOverWrite = Not Me.txtShohizeigaku.IsOverWrite
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("消費税額でキー押下した時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 消費税額の上書き切換え時に、処理を行います。
    ''' </summary>
    Private Sub txtShohizeigaku_OverWriteCheckedChanged() Handles txtShohizeigaku.OverWriteCheckedChanged
        Try
            ' Turning overwrite mode on or off refreshes the amount area, the same refresh the
            ' Leave handlers perform.
            Me.KingakuAreaControl(True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("消費税額の上書き切換え時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#End Region

End Class
