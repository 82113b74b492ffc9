' Handles focus, key-exit, validation and embedded-guide events for the debit tax fields (input
' category, tax rate category, taxation category and billing category) and for the credit account
' code on the transfer-voucher entry form. The flags isForwardTabMove and isForwardTabMoveByEnter
' are set by the KeyExit and guide-selection handlers before focus moves on. The GotFocus handler
' of the control that receives focus clears them, so they describe only the move in progress.
' tabStopShohizeiKbn and IsShohizeiTabStop decide whether a tax field stops the cursor: Enter
' shows or hides its guide, and GotFocus skips forward when it is not a stop. A change to the
' taxation category pulls default input, rate and billing values and recalculates tax through
' CalcShohizeigaku. Every handler catches exceptions and reports them through ShowErrorMessage.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.UI.UIUtil
Imports FW2Data = Jalnorex.Ixvorio.Zai.Fw2.Data
Imports FW2UI = Jalnorex.Ixvorio.Zai.Fw2.UI
Imports KCUI = Jalnorex.Ixvorio.Zai.Kc.UI
Imports FW2SG = Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports FwData = Jalnorex.Ixvorio.Framework.Data
Imports FwNum = Jalnorex.Ixvorio.Framework.Library
Imports FwReport = Jalnorex.Ixvorio.Framework.Report.Engine
Imports FwSG = Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports FwUI = Jalnorex.Ixvorio.Framework.UI
Imports GrapeCity.Win.Input
Imports SWData = Jalnorex.Ixvorio.Zai.Sw.Data
Imports SWUI = Jalnorex.Ixvorio.Zai.Sw.UI
Imports SWSG = Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway

Partial Public Class frmZaiSwFurikaeDenpyoInput
    Inherits frmZaiSwShiwakeInputBase

#Region "コントロールイベント"

#Region "エンター・ガイド"

    ''' <summary>
    ''' 入力区分コントロールでガイド選択した時
    ''' </summary>
    Private Sub uclKariInputKbn_GuideSelected(ByVal selectCode As Object) Handles uclKariInputKbn.GuideSelected
        Try
            ' In Reference mode a guide pick is ignored: no defaults are applied, nothing is
            ' cleared and the cursor does not move.
            If CurrentInputAreaMode <> InputAreaMode.Reference Then

                ' The input-category control is passed to SetShohizeiKbnDefaultSettei so that the
                ' tax-related defaults follow the new selection before the amount area is reset.
                SetShohizeiKbnDefaultSettei(uclKariInputKbn)

                ' Focus is returned to the control first, so that SelectNextControl below starts
                ' from this field rather than from wherever the guide click left focus.
                uclKariInputKbn.Focus()

                ' 請求区分の背景色を変更する
                SetSeikyuKbnBackColor(uclKariSeikyuKbn, "")

                ' 金額入力エリアの値をクリア
                KingakuAreaControl(True)

                ' Both flags are set as if Enter had been pressed, and the GotFocus handler of the
                ' next control clears them again.
                isForwardTabMove = True
                isForwardTabMoveByEnter = True

                ' カーソルを次のコントロールへ自動遷移
                Me.SelectNextControl(uclKariInputKbn, True, True, True, True)

            End If
        Catch ex As Exception
            ShowErrorMessage("借方入力区分で埋め込みガイドを選択した時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方税率区分エンター時
    ''' </summary>
    Private Sub uclKariZeiritsuKbn_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles uclKariZeiritsuKbn.Enter
        Try

            ' 消費税Tab制御
            If tabStopShohizeiKbn OrElse IsShohizeiTabStop(sender, False) Then
                ' The guide is shown only when the field is a stop, either because
                ' tabStopShohizeiKbn was set for this arrival or because IsShohizeiTabStop says
                ' so; otherwise GotFocus will pass over the field.
                Me.uclKariZeiritsuKbn.IsShowGuide = True
            Else
                Me.uclKariZeiritsuKbn.IsShowGuide = False
            End If

            ' 借方税率区分が埋め込み(自動補助)の時（または、数量・単価・単位の両方を入力設定の科目の時）
            If GetGuideDispKbn(sender) AndAlso Me.uclKariZeiritsuKbn.IsShowGuide Then
                ' With an embedded guide, the guide area switches to embedded mode and F2/F3 get
                ' blank captions. When the guide is hidden, neither branch runs and the guide area
                ' is left as it was.
                ChangeImplantGuideArea(True)
                SetFunction(FunctionType.F2Key, "")
                SetFunction(FunctionType.F3Key, "")
            ElseIf Me.uclKariZeiritsuKbn.IsShowGuide Then
                ChangeImplantGuideArea(False)
            End If

            ' シフト＋F7（借方消費税）の設定
            SetFunction(FunctionType.SF7Key, "")

        Catch ex As Exception
            ShowErrorMessage("借方税率区分にフォーカスする時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方税率区分フォーカス取得時
    ''' </summary>
    Private Sub uclKariZeiritsuKbn_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles uclKariZeiritsuKbn.GotFocus
        Try

            ' 消費税Tab制御
            If Not tabStopShohizeiKbn AndAlso Not IsShohizeiTabStop(sender, False) Then
                ' When the field is not a stop, focus jumps forward from the control returned by
                ' GetNextShohizei, so the rate field is passed over without any input.
                Me.SelectNextControl(GetNextShohizei(sender), True, True, True, True)
            Else

                ' TAB、Enter、↓で右のコントロールに移動
                ' Shift＋TAB、Shift＋Enter、↑で左のコントロールに移動
                If Me.isForwardTabMove Then
                    ' Clearing both flags on arrival marks the forward move as finished, so a
                    ' later focus change is not read as part of it.
                    Me.isForwardTabMove = False
                    Me.isForwardTabMoveByEnter = False
                End If
            End If
            ' tabStopShohizeiKbn applies to one arrival only. It is reset on both paths, so the
            ' next tax field decides again from IsShohizeiTabStop.
            tabStopShohizeiKbn = False

        Catch ex As Exception
            ShowErrorMessage("借方税率区分にフォーカスした時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方税率区分キー押下で抜ける時
    ''' </summary>
    Private Sub uclKariZeiritsuKbn_KeyExit(ByVal sender As System.Object, _
                ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclKariZeiritsuKbn.KeyExit
        Try
            ' Enter and Down both mark a forward move, but only Enter also sets the ByEnter flag,
            ' which lets Down be told apart from Enter later. Any other exit key leaves both flags
            ' unchanged.
            If e.Key = ExitKeys.Enter Then
                ' Tabと同じ動作で、次のコントロールに移動
                Me.isForwardTabMove = True
                Me.isForwardTabMoveByEnter = True
            ElseIf e.Key = ExitKeys.Down Then
                Me.isForwardTabMove = True
            End If
        Catch ex As Exception
            ShowErrorMessage("借方税率区分からキー押下でフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方税率区分リーブした時
    ''' </summary>
    Private Sub uclKariZeiritsuKbn_Leave(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles uclKariZeiritsuKbn.Leave
        ' These calls pair with the SetFunction calls in the Enter handler, so F2, F3 and Shift+F7
        ' stay assigned only while this field has focus.
        Try

            ' F2、F3、シフト＋F7の設定をクリア
            ClearFunction(FunctionType.F2Key)
            ClearFunction(FunctionType.F3Key)
            ClearFunction(FunctionType.SF7Key)

        Catch ex As Exception
            ShowErrorMessage("借方税率区分からフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方税率区分検証終了した時
    ''' </summary>
    Private Sub uclKariZeiritsuKbn_Validated(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles uclKariZeiritsuKbn.Validated
        Try
            If Me.uclKariZeiritsuKbn.Modified Then
                ' Modified is reset before recalculating, so the tax amount is computed once per
                ' change; leaving an unchanged field skips the calculation.
                Me.uclKariZeiritsuKbn.Modified = False

                ' 消費税額をセット
                CalcShohizeigaku(False)
            End If

        Catch ex As Exception
            ShowErrorMessage("借方税率区分の検証が終了した時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方税率区分でガイド選択した時
    ''' </summary>
    Private Sub uclKariZeiritsuKbn_GuideSelected(ByVal selectCode As Object) Handles uclKariZeiritsuKbn.GuideSelected
        Try
            If CurrentInputAreaMode <> InputAreaMode.Reference Then

                ' As with the input category, focus is restored before the move so that
                ' SelectNextControl starts from the rate field.
                Me.uclKariZeiritsuKbn.Focus()

                ' 消費税額をセット
                CalcShohizeigaku(False)

                ' Tax is recalculated from the picked rate before the cursor moves on, so the
                ' following fields already see the new amount.
                isForwardTabMove = True
                isForwardTabMoveByEnter = True

                ' カーソルを次のコントロールへ自動遷移
                Me.SelectNextControl(Me.uclKariZeiritsuKbn, True, True, True, True)

            End If
        Catch ex As Exception
            ShowErrorMessage("借方税率区分で埋め込みガイドを選択した時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方課税区分エンター時
    ''' </summary>
    Private Sub uclKariKazeiKbn_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles uclKariKazeiKbn.Enter
        Try

            ' 消費税Tab制御
            If tabStopShohizeiKbn OrElse IsShohizeiTabStop(sender, False) Then
                ' The same guide and function-key setup as the rate field: the guide is shown only
                ' when the taxation field is a tab stop.
                Me.uclKariKazeiKbn.IsShowGuide = True
            Else
                Me.uclKariKazeiKbn.IsShowGuide = False
            End If

            ' 借方課税区分が埋め込み(自動補助)の時（または、数量・単価・単位の両方を入力設定の科目の時）
            If GetGuideDispKbn(sender) AndAlso Me.uclKariKazeiKbn.IsShowGuide Then
                ChangeImplantGuideArea(True)
                SetFunction(FunctionType.F2Key, "")
                SetFunction(FunctionType.F3Key, "")
            ElseIf Me.uclKariKazeiKbn.IsShowGuide Then
                ChangeImplantGuideArea(False)
            End If

            ' シフト＋F7（借方消費税）の設定
            SetFunction(FunctionType.SF7Key, "")

        Catch ex As Exception
            ShowErrorMessage("借方課税区分にフォーカスする時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方課税区分フォーカス取得時
    ''' </summary>
    Private Sub uclKariKazeiKbn_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles uclKariKazeiKbn.GotFocus
        Try

            ' 消費税Tab制御
            If Not tabStopShohizeiKbn AndAlso Not IsShohizeiTabStop(sender, False) Then
                ' When the field is not a stop, the jump starts from GetNextShohizei(sender),
                ' exactly as for the rate field.
                Me.SelectNextControl(GetNextShohizei(sender), True, True, True, True)
            Else

                ' TAB、Enter、↓で右のコントロールに移動
                ' Shift＋TAB、Shift＋Enter、↑で左のコントロールに移動
                If Me.isForwardTabMove Then
                    Me.isForwardTabMove = False
                    Me.isForwardTabMoveByEnter = False
                End If
            End If
            tabStopShohizeiKbn = False

        Catch ex As Exception
            ShowErrorMessage("借方課税区分にフォーカスした時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方課税区分検証します時
    ''' </summary>
    Private Sub uclKariKazeiKbn_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) _
        Handles uclKariKazeiKbn.Validating
        Try
            ' Runs only for a changed, non-null taxation category. The lookup receives the valid
            ' date, the debit account's YosoKbn (empty when no account row is selected) and the
            ' current input, rate, taxation and billing values.
            If Me.uclKariKazeiKbn.Modified AndAlso Me.uclKariKazeiKbn.DBValue IsNot DBNull.Value Then

                ' 課税区分の別消費税区分初期設定の取得
                Dim result As FW2Data.ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData = _
                    CallKazeiKbnBetsuShohizeiKbnDefault _
                    (Me.ValidDate, _
                     If(Me.uclKariKamokuCode.GetSelectRow Is Nothing, String.Empty, Me.uclKariKamokuCode.GetSelectRow.YosoKbn), _
                     FwNum.NullReplace.NStr(Me.uclKariInputKbn.DBValue), _
                     FwNum.NullReplace.NStr(Me.uclKariZeiritsuKbn.DBValue), _
                     FwNum.NullReplace.NInt(Me.uclKariKazeiKbn.DBValue), _
                     FwNum.NullReplace.NStr(Me.uclKariSeikyuKbn.DBValue))

                ' Code 0 accepts the combination, and the returned input, rate and billing
                ' categories overwrite the current ones. Any other Code rejects it: the field is
                ' marked in error, a message is queued, the text is selected, and e.Cancel keeps
                ' focus here, so Validated does not run.
                If result.Code = 0 Then
                    ' 入力区分, 税率区分, 請求区分の値をセット、消費税額をセットして表示する
                    Me.uclKariInputKbn.DBValue = result.InputKbn
                    Me.uclKariZeiritsuKbn.DBValue = result.ZeiritsuKbn
                    Me.uclKariSeikyuKbn.DBValue = result.SeikyuKbn
                    CalcShohizeigaku(False)
                Else
                    ' The error state is cleared before being set again, so that a repeated
                    ' failure starts from a fresh error mark.
                    Me.uclKariKazeiKbn.ClearError()
                    Me.uclKariKazeiKbn.SetError()
                    ReserveShowMessage("Zai_Err_SyohizeiKazeiKbn", Me.uclKariKazeiKbn)
                    Me.uclKariKazeiKbn.SelectAll()
                    e.Cancel = True
                End If
            End If

        Catch ex As Exception
            ShowErrorMessage("借方課税区分を検証する時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方課税区分検証終了した時
    ''' </summary>
    Private Sub uclKariKazeiKbn_Validated(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles uclKariKazeiKbn.Validated
        Try
            ' Modified is still true here because Validating does not reset it. Validated only
            ' runs after Validating succeeds, so the summary note is added only for an accepted
            ' value.
            If Me.uclKariKazeiKbn.Modified Then

                ' 摘要の語尾に「特定課税仕入」を転記
                AddTokuteiKazeiShiireToTokiyo _
                    (Me.uclTekiyo, _
                     FwNum.NullReplace.NInt(Me.uclKariKazeiKbn.DBValue), _
                     FwNum.NullReplace.NInt(Me.uclKashiKazeiKbn.DBValue))

                ' Reset after AddTokuteiKazeiShiireToTokiyo, which receives both the debit and
                ' credit taxation categories, so the summary text accounts for both sides.
                Me.uclKariKazeiKbn.Modified = False
            End If

        Catch ex As Exception
            ShowErrorMessage("借方課税区分で検証が終了した時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方課税区分キー押下で抜ける時
    ''' </summary>
    Private Sub uclKariKazeiKbn_KeyExit(ByVal sender As Object, _
                ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclKariKazeiKbn.KeyExit
        Try
            ' Same key handling as the rate field: Enter sets both flags and Down sets only the
            ' forward flag.
            If e.Key = ExitKeys.Enter Then
                ' Tabと同じ動作で、次のコントロールに移動
                Me.isForwardTabMove = True
                Me.isForwardTabMoveByEnter = True
            ElseIf e.Key = ExitKeys.Down Then
                Me.isForwardTabMove = True
            End If
        Catch ex As Exception
            ShowErrorMessage("借方課税区分からキー押下でフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方課税区分リーブした時
    ''' </summary>
    Private Sub uclKariKazeiKbn_Leave(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles uclKariKazeiKbn.Leave
        ' Unlike the rate field, leaving the taxation field also clears the amount area through
        ' KingakuAreaControl(True) before the function keys are released.
        Try

            ' 金額入力エリアの値をクリア
            KingakuAreaControl(True)

            ' F2、F3、シフト＋F7の設定をクリア
            ClearFunction(FunctionType.F2Key)
            ClearFunction(FunctionType.F3Key)
            ClearFunction(FunctionType.SF7Key)

        Catch ex As Exception
            ShowErrorMessage("借方課税区分からフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方課税区分でガイド選択した時
    ''' </summary>
    Private Sub uclKariKazeiKbn_GuideSelected(ByVal selectCode As Object) Handles uclKariKazeiKbn.GuideSelected
        Try
            If CurrentInputAreaMode <> InputAreaMode.Reference Then

                ' This path mirrors Validating, but a non-zero Code is ignored here: the picked
                ' value stays, no error is shown and the cursor still moves on.
                Me.uclKariKazeiKbn.Focus()

                ' 課税区分の別消費税区分初期設定の取得
                Dim result As FW2Data.ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData = _
                    CallKazeiKbnBetsuShohizeiKbnDefault _
                    (Me.ValidDate, _
                     If(Me.uclKariKamokuCode.GetSelectRow Is Nothing, String.Empty, Me.uclKariKamokuCode.GetSelectRow.YosoKbn), _
                     FwNum.NullReplace.NStr(Me.uclKariInputKbn.DBValue), _
                     FwNum.NullReplace.NStr(Me.uclKariZeiritsuKbn.DBValue), _
                     FwNum.NullReplace.NInt(Me.uclKariKazeiKbn.DBValue), _
                     FwNum.NullReplace.NStr(Me.uclKariSeikyuKbn.DBValue))

                If result.Code = 0 Then
                    ' 入力区分, 税率区分, 請求区分の値をセット、消費税額をセットして表示する
                    Me.uclKariInputKbn.DBValue = result.InputKbn
                    Me.uclKariZeiritsuKbn.DBValue = result.ZeiritsuKbn
                    Me.uclKariSeikyuKbn.DBValue = result.SeikyuKbn
                    CalcShohizeigaku(False)
                End If

                ' 摘要の語尾に「特定課税仕入」を転記
                AddTokuteiKazeiShiireToTokiyo _
                    (Me.uclTekiyo, _
                     FwNum.NullReplace.NInt(Me.uclKariKazeiKbn.DBValue), _
                     FwNum.NullReplace.NInt(Me.uclKashiKazeiKbn.DBValue))

                ' The summary note is updated on every guide pick, whatever the lookup returned,
                ' and the cursor then advances as if Enter had been pressed.
                isForwardTabMove = True
                isForwardTabMoveByEnter = True

                ' カーソルを次のコントロールへ自動遷移
                Me.SelectNextControl(Me.uclKariKazeiKbn, True, True, True, True)

            End If
        Catch ex As Exception
            ShowErrorMessage("借方課税区分で埋め込みガイドを選択した時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方請求区分エンター時
    ''' </summary>
    Private Sub uclKariSeikyuKbn_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles uclKariSeikyuKbn.Enter
        Try

            ' 消費税Tab制御
            If tabStopShohizeiKbn OrElse IsShohizeiTabStop(sender, False) Then
                ' Same tab-stop rule as the other tax fields; only a stop shows the billing guide.
                Me.uclKariSeikyuKbn.IsShowGuide = True
            Else
                Me.uclKariSeikyuKbn.IsShowGuide = False
            End If

            ' 請求区分が埋め込み(自動補助)の時（または、数量・単価・単位の両方を入力設定の科目の時）
            If GetGuideDispKbn(sender) AndAlso Me.uclKariSeikyuKbn.IsShowGuide Then
                ChangeImplantGuideArea(True)
                SetFunction(FunctionType.F2Key, "")
                SetFunction(FunctionType.F3Key, "")
            ElseIf Me.uclKariSeikyuKbn.IsShowGuide Then
                ChangeImplantGuideArea(False)
            End If

            ' シフト＋F7（借方消費税）の設定
            SetFunction(FunctionType.SF7Key, "")

        Catch ex As Exception
            ShowErrorMessage("借方請求区分にフォーカスする時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方請求区分フォーカス取得時
    ''' </summary>
    Private Sub uclKariSeikyuKbn_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles uclKariSeikyuKbn.GotFocus
        Try

            ' When isSeikyuKbnFocusMode is set, the tab-stop check is bypassed. The field keeps
            ' focus and the forward flags are cleared.
            If Me.isSeikyuKbnFocusMode Then
                Me.isForwardTabMove = False
                Me.isForwardTabMoveByEnter = False
            Else

                ' 消費税Tab制御
                If Not tabStopShohizeiKbn AndAlso Not IsShohizeiTabStop(sender, False) Then
                    ' When the field is not a stop, the skip starts from the billing control
                    ' itself, whereas the rate and taxation fields start from
                    ' GetNextShohizei(sender).
                    Me.SelectNextControl(CType(sender, Control), True, True, True, True)
                Else

                    ' TAB、Enter、↓で右のコントロールに移動
                    ' Shift＋TAB、Shift＋Enter、↑で左のコントロールに移動
                    If Me.isForwardTabMove Then
                        Me.isForwardTabMove = False
                        Me.isForwardTabMoveByEnter = False
                    End If
                End If
            End If
            ' Reset on every path, including the focus-mode path, so the one-time stop request
            ' never carries over.
            tabStopShohizeiKbn = False

        Catch ex As Exception
            ShowErrorMessage("借方請求区分にフォーカスした時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方請求区分キー押下で抜ける時
    ''' </summary>
    Private Sub uclKariSeikyuKbn_KeyExit(ByVal sender As System.Object, _
                ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclKariSeikyuKbn.KeyExit
        Try
            If e.Key = ExitKeys.Enter Then
                ' 請求区分枠だった場合
                If Me.isSeikyuKbnFocusMode Then
                    ' Leaving focus mode with Enter sends focus straight to txtKingaku rather than
                    ' to the next control in tab order, and ends the mode so the next visit
                    ' follows the normal tab-stop rule. The flags are cleared because this is not
                    ' a tab move.
                    Me.isSeikyuKbnFocusMode = False
                    Me.txtKingaku.Select()
                    Me.isForwardTabMove = False
                    Me.isForwardTabMoveByEnter = False
                Else
                    ' Tabと同じ動作で、次のコントロールに移動
                    Me.isForwardTabMove = True
                    Me.isForwardTabMoveByEnter = True
                End If
            ElseIf e.Key = ExitKeys.Down Then
                ' 請求区分枠だった場合
                If Me.isSeikyuKbnFocusMode Then
                    ' Down behaves like Enter in focus mode: the mode ends and focus returns to
                    ' txtKingaku. Outside focus mode, Down sets only the forward flag.
                    Me.isSeikyuKbnFocusMode = False
                    Me.txtKingaku.Select()
                    Me.isForwardTabMove = False
                    Me.isForwardTabMoveByEnter = False
                Else
                    Me.isForwardTabMove = True
                End If
            End If
        Catch ex As Exception
            ShowErrorMessage("借方請求区分からキー押下でフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方請求区分リーブした時
    ''' </summary>
    Private Sub uclKariSeikyuKbn_Leave(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles uclKariSeikyuKbn.Leave
        ' Like the taxation field, leaving the billing field clears the amount area and releases
        ' the function keys set on Enter.
        Try

            ' 金額入力エリアの値をクリア
            KingakuAreaControl(True)

            ' F2、F3、シフト＋F7の設定をクリア
            ClearFunction(FunctionType.F2Key)
            ClearFunction(FunctionType.F3Key)
            ClearFunction(FunctionType.SF7Key)

        Catch ex As Exception
            ShowErrorMessage("借方請求区分からフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方請求区分でガイド選択した時
    ''' </summary>
    Private Sub uclKariSeikyuKbn_GuideSelected(ByVal selectCode As Object) Handles uclKariSeikyuKbn.GuideSelected
        Try
            If CurrentInputAreaMode <> InputAreaMode.Reference Then

                Me.uclKariSeikyuKbn.Focus()

                ' In focus mode a guide pick returns to txtKingaku, just as Enter does. Otherwise
                ' it behaves like the other guide picks and advances the cursor.
                If Me.isSeikyuKbnFocusMode Then
                    Me.isSeikyuKbnFocusMode = False
                    Me.txtKingaku.Select()
                    Me.isForwardTabMove = False
                    Me.isForwardTabMoveByEnter = False
                Else
                    isForwardTabMove = True
                    isForwardTabMoveByEnter = True

                    ' カーソルを次のコントロールへ自動遷移
                    Me.SelectNextControl(Me.uclKariSeikyuKbn, True, True, True, True)
                End If

            End If
        Catch ex As Exception
            ShowErrorMessage("借方請求区分で埋め込みガイドを選択した時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 貸方科目コードエンター時
    ''' </summary>
    Private Sub uclKashiKamokuCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles uclKashiKamokuCode.Enter
        Try

            ' 貸方科目コードが埋め込み(自動補助)の時（または、数量・単価・単位の両方を入力設定の科目の時）
            If GetGuideDispKbn(sender) Then
                ChangeImplantGuideArea(True)
                SetFunction(FunctionType.F2Key, "")
                SetFunction(FunctionType.F3Key, "")
            Else
                ChangeImplantGuideArea(False)
            End If

            ' シフト＋F7の設定
            SetFunction(FunctionType.SF7Key, "")

        Catch ex As Exception
            ShowErrorMessage("貸方科目コードにフォーカスする時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 貸方科目コードフォーカス取得時
    ''' </summary>
    Private Sub uclKashiKamokuCode_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles uclKashiKamokuCode.GotFocus
        Try
            ' The flags set by the previous field's KeyExit or guide pick are consumed here, so a
            ' later focus change is not treated as part of that move.
            If Me.isForwardTabMove Then
                Me.isForwardTabMove = False
                Me.isForwardTabMoveByEnter = False
            End If

        Catch ex As Exception
            ShowErrorMessage("借方部門コードにフォーカスした時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 貸方科目コード検証します時
    ''' </summary>
    Private Sub uclKashiKamokuCode_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) _
        Handles uclKashiKamokuCode.Validating
        Try
            ' Only a changed, non-empty code is checked, so clearing the field passes validation
            ' without an error.
            If Me.uclKashiKamokuCode.Modified AndAlso Not Me.uclKashiKamokuCode.Text.Equals(String.Empty) Then

                ' 勘定科目の内部IDを取得する
                Dim kamokuNaibuID As Integer = Me.uclKashiKamokuCode.GetKamokuNaibuID()
                Dim msgID As String = String.Empty
                ' A result of -1 is treated as an unknown code, and the ShokutiKamokuNaibuID
                ' account is refused. Any other ID leaves msgID empty and validation passes. For
                ' example, a code that resolves to ShokutiKamokuNaibuID sets
                ' Zai_Err_UsedShokuchiKanjo and cancels the move.
                If kamokuNaibuID = -1 Then
                    msgID = "Zai_Err_KamokuCode"
                ElseIf kamokuNaibuID = Me.ShokutiKamokuNaibuID Then
                    msgID = "Zai_Err_UsedShokuchiKanjo"
                End If

                If Not msgID.Equals(String.Empty) Then
                    Me.uclKashiKamokuCode.SetError()
                    ReserveShowMessage(msgID, Me.uclKashiKamokuCode)
                    Me.uclKashiKamokuCode.SelectAll()
                    e.Cancel = True
                End If
            End If

        Catch ex As Exception
            ShowErrorMessage("貸方科目コードを検証する時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 貸方科目コードを確定した時
    ''' </summary>
    Private Sub uclKashiKamokuCode_Validated(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles uclKashiKamokuCode.Validated
        Try
            If Me.uclKashiKamokuCode.Modified Then
                ' Modified is reset whether or not the control is enabled, but the linked values
                ' are refreshed through RefleshLinkByKashiKamoku(True) only for an enabled field.
                Me.uclKashiKamokuCode.Modified = False

                ' 相手勘定項目CDのセット
                If Me.uclKashiKamokuCode.Enabled Then
                    RefleshLinkByKashiKamoku(True)
                End If

            End If

        Catch ex As Exception
            ShowErrorMessage("貸方科目コード確定時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 貸方科目コードキー押下で抜ける時
    ''' </summary>
    Private Sub uclKashiKamokuCode_KeyExit(ByVal sender As System.Object, _
                ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclKashiKamokuCode.KeyExit
        Try
            If e.Key = ExitKeys.Enter OrElse e.Key = ExitKeys.Down Then
                ' Enter and Down both count as forward moves, and only Enter also sets the ByEnter
                ' flag.
                Me.isForwardTabMove = True
                ' Enterの場合はフラグをON
                If e.Key = ExitKeys.Enter Then
                    Me.isForwardTabMoveByEnter = True
                End If

                '-----【次のコントロール候補】-----
                Dim nextControl As Control
                ' The expected destination is the first enabled control among credit auxiliary,
                ' credit department and credit input category; if none is enabled, it is
                ' txtKingaku.
                If Me.uclKashiHojoCode.Enabled Then
                    nextControl = Me.uclKashiHojoCode
                ElseIf Me.uclKashiBumonCode.Enabled Then
                    nextControl = Me.uclKashiBumonCode
                ElseIf Me.uclKashiInputKbn.Enabled Then
                    nextControl = Me.uclKashiInputKbn
                Else
                    nextControl = Me.txtKingaku
                End If

                ' If focus has already reached the expected destination, no further move is made;
                ' otherwise the cursor advances from the account field. For example, with the
                ' auxiliary field disabled and the department field enabled, nextControl is
                ' uclKashiBumonCode, and the cursor moves only if that control is not already
                ' active.
                If Not ActiveControl Is nextControl Then
                    'アクティブコントロールが次の移動先でなければ、次のコントロールへ移動
                    Me.SelectNextControl(DirectCast(sender, Control), True, True, True, True)
                End If

            End If
        Catch ex As Exception
            ShowErrorMessage("貸方科目コードからキー押下でフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#End Region

#Region "内部変数"

#End Region

#Region "コントロールP/F"


#End Region

End Class
