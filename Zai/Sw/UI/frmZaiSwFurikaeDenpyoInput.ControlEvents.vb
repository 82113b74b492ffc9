' Handles focus, key, validation and embedded-guide events for the uclKashiZeiritsuKbn,
' uclKashiKazeiKbn and uclKashiSeikyuKbn code fields and the txtKingaku and txtShohizeigaku amount
' fields of this input form. The KeyExit handlers and the guide selections raise the form-level
' flags isForwardTabMove and isForwardTabMoveByEnter. The GotFocus handler of whichever control
' receives focus next reads and clears them, so it can tell a move by Enter, Tab or guide pick
' from other focus changes. The code fields also share tabStopShohizeiKbn with IsShohizeiTabStop
' to decide whether they hold focus or pass it on. Each field's Enter handler sets function keys
' that its Leave handler clears again, and accepted changes feed CalcShohizeigaku.
Option Strict On
Option Explicit On

Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Exceptions
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Library.Caching
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports Jalnorex.Ixvorio.Framework.Library.Util
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports GrapeCity.Win.Input

Partial Public Class frmZaiSwFurikaeDenpyoInput
    Inherits frmZaiSwShiwakeInputBase

#Region "   コントロール    "

#End Region

#Region "   変数    "

#End Region

#Region "   イベント    "

#Region "   貸方税率区分・貸方課税区分・貸方請求区分    "

#Region "   貸方税率区分テキスト・ガイドウィンドウ GuideSelected    "

    ''' <summary>
    ''' 貸方税率区分テキスト・ガイドウィンドウGuideSelectedイベント
    ''' </summary>
    ''' <param name="selectCode">選択番号</param>
    ''' <remarks></remarks>
    Private Sub uclKashiZeiritsuKbn_GuideSelected(ByVal selectCode As Object) Handles uclKashiZeiritsuKbn.GuideSelected

        ' Each handler in this class wraps its body the same way, so an exception is shown to the
        ' user through UIUtil.ShowErrorMessage and does not propagate out of the event.
        Try
            '共通画面:処理対象外の場合何もしない
            If CurrentInputAreaMode = InputAreaMode.Reference Then
                Exit Sub
            End If

            '呼び出し元コントロールへフォーカス設定
            uclKashiZeiritsuKbn.Focus()

            '消費税額セット処理
            CalcShohizeigaku(False)

            '次項目へのタブ移動を行う
            Me.isForwardTabMove = True
            ' Both flags are raised before SelectNextControl so that the GotFocus handler of the
            ' control that receives focus sees an Enter-driven forward move and resets them.
            Me.isForwardTabMoveByEnter = True
            ' Focus was put back on the field just above so that the move starts from it; the
            ' arguments move forward, only to tab-stop controls, include nested controls and wrap
            ' after the last one.
            Me.SelectNextControl(uclKashiZeiritsuKbn, True, True, True, True)

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("貸方税率区分で埋め込みガイドを選択した時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

#End Region

#Region "   貸方課税区分テキストフィールド    "

    ''' <summary>
    ''' 貸方課税区分テキスト・ガイドウィンドウEnterイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclKashiKazeiKbn_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKashiKazeiKbn.Enter

        Try
            ' When tabStopShohizeiKbn is already True the guide is shown without asking; otherwise
            ' IsShohizeiTabStop for this sender decides, and the same check is repeated in
            ' GotFocus to skip past the field.
            If tabStopShohizeiKbn = False Then
                If IsShohizeiTabStop(sender, False) = False Then
                    Me.uclKashiKazeiKbn.IsShowGuide = False
                Else
                    Me.uclKashiKazeiKbn.IsShowGuide = True
                End If
            Else
                Me.uclKashiKazeiKbn.IsShowGuide = True
            End If

            '課税区分マスタウィンドウでの課税区分埋め込みが有効な場合
            If GetGuideDispKbn(sender) = True AndAlso Me.uclKashiKazeiKbn.IsShowGuide Then
                ' The embedded guide area is switched on only when GetGuideDispKbn allows it and
                ' IsShowGuide was set just above; F2 and F3 are blanked while it is active.
                ChangeImplantGuideArea(True)

                SetFunction(FunctionType.F2Key, "")
                SetFunction(FunctionType.F3Key, "")

            Else
                If Me.uclKashiKazeiKbn.IsShowGuide Then
                    ' With a guide shown but no embedding, the embedded area is switched off; when
                    ' IsShowGuide is False the area is left as it was.
                    ChangeImplantGuideArea(False)
                End If
            End If

            '消費税額のファンクション設定を解除する
            SetFunction(FunctionType.SF7Key, "")

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("貸方課税区分にフォーカスする時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    ''' <summary>
    ''' 貸方課税区分テキスト・ガイドウィンドウGotFocusイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclKashiKazeiKbn_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKashiKazeiKbn.GotFocus

        Try
            '消費税区分にフォーカスした場合(消費税区分ではない場合は"True")
            If tabStopShohizeiKbn = False Then
                ' When the field is not a stop, focus is pushed on at once, starting from the
                ' control that GetNextShohizei returns, so the user never rests here; the forward
                ' flags are then left for that next control to consume.
                If IsShohizeiTabStop(sender, False) = False Then
                    Me.SelectNextControl(GetNextShohizei(sender), True, True, True, True)
                End If
            ElseIf isForwardTabMove Then
                '一時的にフォーカス移動をさせるフラグを解除する
                isForwardTabMove = False
                Me.isForwardTabMoveByEnter = False
            End If
            ' Reset on every arrival, so a request to stop on this field holds for one focus
            ' change only.
            tabStopShohizeiKbn = False

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("貸方課税区分にフォーカスした時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    ''' <summary>
    ''' 貸方課税区分テキスト・ガイドウィンドウValidatingイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclKashiKazeiKbn_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) _
        Handles uclKashiKazeiKbn.Validating

        Try
            '値が変わっている場合
            If Me.uclKashiKazeiKbn.Modified AndAlso Me.uclKashiKazeiKbn.DBValue IsNot DBNull.Value Then


                ' This runs only when the user changed the value and it is not DBNull. The lookup
                ' gets ValidDate, the YosoKbn of the selected uclKashiKamokuCode row (an empty
                ' string when no row is selected) and the current uclKashiInputKbn,
                ' uclKashiZeiritsuKbn, uclKashiKazeiKbn and uclKashiSeikyuKbn values.
                Dim rd As ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData = _
                    CallKazeiKbnBetsuShohizeiKbnDefault(ValidDate, If(Me.uclKashiKamokuCode.GetSelectRow Is Nothing, String.Empty, Me.uclKashiKamokuCode.GetSelectRow.YosoKbn), NStr(Me.uclKashiInputKbn.DBValue), _
                                                            NStr(Me.uclKashiZeiritsuKbn.DBValue), NInt(Me.uclKashiKazeiKbn.DBValue), NStr(Me.uclKashiSeikyuKbn.DBValue))

                '正常終了の場合
                If rd.Code = 0 Then
                    ' A Code of 0 overwrites the three sibling fields with the defaults returned
                    ' for this kazei value, and the tax amount is then recomputed from them.
                    Me.uclKashiInputKbn.DBValue = rd.InputKbn
                    Me.uclKashiZeiritsuKbn.DBValue = rd.ZeiritsuKbn
                    Me.uclKashiSeikyuKbn.DBValue = rd.SeikyuKbn

                    '消費税額セット処理
                    CalcShohizeigaku(False)

                Else
                    '存在しない場合
                    Me.uclKashiKazeiKbn.ClearError()
                    ' The old error mark is cleared before it is set again. The message is
                    ' reserved rather than shown at once, and the text is selected so the user can
                    ' retype over it.
                    Me.uclKashiKazeiKbn.SetError()
                    Me.ReserveShowMessage("Zai_Err_SyohizeiKazeiKbn", uclKashiKazeiKbn)
                    Me.uclKashiKazeiKbn.SelectAll()

                    ' Cancelling keeps focus in the field and suppresses Validated, so
                    ' AddTokuteiKazeiShiireToTokiyo does not run for a rejected value.
                    e.Cancel = True
                End If

            End If

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("貸方課税区分を検証する時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    ''' <summary>
    ''' 貸方課税区分テキスト・ガイドウィンドウValidatedイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclKashiKazeiKbn_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKashiKazeiKbn.Validated

        Try
            '値が変わっている場合
            If Me.uclKashiKazeiKbn.Modified Then
                ' Modified is reset only here, after Validating has used it, so the next
                ' validation reacts only to a new edit.
                Me.uclKashiKazeiKbn.Modified = False

                ' Both the uclKashiKazeiKbn and uclKariKazeiKbn values are passed, so uclTekiyo is
                ' updated from the pair and not from this side alone.
                Call AddTokuteiKazeiShiireToTokiyo(uclTekiyo, NInt(Me.uclKashiKazeiKbn.DBValue), NInt(Me.uclKariKazeiKbn.DBValue))

            End If

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("貸方課税区分で検証が終了した時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    ''' <summary>
    ''' 貸方課税区分テキスト・ガイドウィンドウKeyExitイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclKashiKazeiKbn_KeyExit( _
        ByVal sender As Object, ByVal e As KeyExitEventArgs) _
        Handles uclKashiKazeiKbn.KeyExit

        Try
            ' KeyExit fires before focus leaves, so the flags are in place when the next control's
            ' GotFocus runs. Enter sets both flags, Tab sets only isForwardTabMove, and any other
            ' exit key sets neither.
            If e.Key = ExitKeys.Enter Then
                Me.isForwardTabMove = True
                Me.isForwardTabMoveByEnter = True
            ElseIf e.Key = ExitKeys.Tab Then
                Me.isForwardTabMove = True
            End If

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("貸方課税区分からキー押下でフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    ''' <summary>
    ''' 貸方課税区分テキスト・ガイドウィンドウLeaveイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclKashiKazeiKbn_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKashiKazeiKbn.Leave

        ' Leave fires before Validating. The amount area is re-enabled and the F2, F3 and SF7 keys
        ' set in Enter are removed even when validation is then cancelled.
        Try
            '金額欄を活性にする
            KingakuAreaControl(True)

            '各業務に応じた設定するファンクションキー情報の設定
            ClearFunction(FunctionType.F2Key)
            ClearFunction(FunctionType.F3Key)
            ClearFunction(FunctionType.SF7Key)

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("貸方課税区分からフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    ''' <summary>
    ''' 貸方課税区分テキスト・ガイドウィンドウGuideSelectedイベント
    ''' </summary>
    ''' <param name="selectCode">選択番号</param>
    ''' <remarks></remarks>
    Private Sub uclKashiKazeiKbn_GuideSelected(ByVal selectCode As Object) Handles uclKashiKazeiKbn.GuideSelected

        Try
            '共通画面:処理対象外の場合何もしない
            If CurrentInputAreaMode = InputAreaMode.Reference Then
                Exit Sub
            End If

            '呼び出し元コントロールへフォーカス設定
            uclKashiKazeiKbn.Focus()

            ' Unlike the Validating path, this lookup runs without checking Modified or DBNull,
            ' and a non-zero Code is ignored instead of marking an error.
            Dim rd As ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData = _
                Me.CallKazeiKbnBetsuShohizeiKbnDefault(ValidDate, If(Me.uclKashiKamokuCode.GetSelectRow Is Nothing, String.Empty, Me.uclKashiKamokuCode.GetSelectRow.YosoKbn), NStr(Me.uclKashiInputKbn.DBValue), _
                                        NStr(Me.uclKashiZeiritsuKbn.DBValue), NInt(Me.uclKashiKazeiKbn.DBValue), NStr(Me.uclKashiSeikyuKbn.DBValue))

            '正常終了の場合
            If rd.Code = 0 Then

                Me.uclKashiInputKbn.DBValue = rd.InputKbn
                Me.uclKashiZeiritsuKbn.DBValue = rd.ZeiritsuKbn
                ' The sibling fields are set only on a Code of 0, but the uclTekiyo update below
                ' runs either way with the current uclKashiKazeiKbn value.
                Me.uclKashiSeikyuKbn.DBValue = rd.SeikyuKbn

                '消費税額セット処理
                CalcShohizeigaku(False)

            End If

            '特定仕入を摘要にセットする
            Call AddTokuteiKazeiShiireToTokiyo(uclTekiyo, NInt(Me.uclKashiKazeiKbn.DBValue), NInt(Me.uclKariKazeiKbn.DBValue))

            '次項目へのTab移動を行う
            Me.isForwardTabMove = True
            Me.isForwardTabMoveByEnter = True
            ' As in the other guide handlers, both flags are set before the move so the next
            ' control's GotFocus treats it as an Enter-driven forward move.
            Me.SelectNextControl(uclKashiKazeiKbn, True, True, True, True)

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("貸方課税区分で埋め込みガイドを選択した時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

#End Region

#Region "   貸方請求区分テキストフィールド    "

    ''' <summary>
    ''' 貸方請求区分テキスト・ガイドウィンドウEnterイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclKashiSeikyuKbn_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKashiSeikyuKbn.Enter

        Try
            ' Same stop rule as uclKashiKazeiKbn_Enter: an earlier request in tabStopShohizeiKbn
            ' forces the guide on, otherwise IsShohizeiTabStop decides.
            If tabStopShohizeiKbn = False Then
                If IsShohizeiTabStop(sender, False) = False Then
                    Me.uclKashiSeikyuKbn.IsShowGuide = False
                Else
                    Me.uclKashiSeikyuKbn.IsShowGuide = True
                End If
            Else
                Me.uclKashiSeikyuKbn.IsShowGuide = True
            End If

            '請求区分マスタウィンドウでの請求区分埋め込みが有効な場合
            If GetGuideDispKbn(sender) = True AndAlso Me.uclKashiSeikyuKbn.IsShowGuide Then
                ' Embedding follows GetGuideDispKbn only while IsShowGuide is True; F2 and F3 are
                ' blanked while the embedded guide is active.
                ChangeImplantGuideArea(True)

                SetFunction(FunctionType.F2Key, "")
                SetFunction(FunctionType.F3Key, "")

            Else
                If Me.uclKashiSeikyuKbn.IsShowGuide Then
                    ChangeImplantGuideArea(False)
                End If
            End If

            '消費税額のファンクション設定を解除する
            SetFunction(FunctionType.SF7Key, "")

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("貸方請求区分にフォーカスする時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    ''' <summary>
    ''' 貸方請求区分テキスト・ガイドウィンドウGotFocusイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclKashiSeikyuKbn_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKashiSeikyuKbn.GotFocus

        Try
            '消費税区分にフォーカスした場合(消費税区分ではない場合は"True")
            If tabStopShohizeiKbn = False Then
                If IsShohizeiTabStop(sender, False) = False Then
                    ' Here the skip starts from the sender itself, so focus goes to the control
                    ' that follows uclKashiSeikyuKbn in tab order.
                    Me.SelectNextControl(CType(sender, Control), True, True, True, True)
                End If
            ElseIf isForwardTabMove Then
                '一時的にフォーカス移動をさせるフラグを解除する
                isForwardTabMove = False
                Me.isForwardTabMoveByEnter = False
            End If
            ' Cleared on every arrival, like the same flag in uclKashiKazeiKbn_GotFocus.
            tabStopShohizeiKbn = False

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("貸方請求区分にフォーカスした時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    ''' <summary>
    ''' 貸方請求区分テキスト・ガイドウィンドウKeyExitイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclKashiSeikyuKbn_KeyExit(ByVal sender As Object, ByVal e As KeyExitEventArgs) Handles uclKashiSeikyuKbn.KeyExit

        Try
            ' Same flag rules as the other KeyExit handlers: Enter raises both flags, Tab only the
            ' forward flag.
            If e.Key = ExitKeys.Enter Then
                Me.isForwardTabMove = True
                Me.isForwardTabMoveByEnter = True
            ElseIf e.Key = ExitKeys.Tab Then
                Me.isForwardTabMove = True
            End If

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("貸方請求区分からキー押下でフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    ''' <summary>
    ''' 貸方請求区分テキスト・ガイドウィンドウLeaveイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclKashiSeikyuKbn_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKashiSeikyuKbn.Leave

        ' Mirrors uclKashiKazeiKbn_Leave: the amount area is re-enabled and the keys set on Enter
        ' are cleared.
        Try
            '金額欄を活性にする
            KingakuAreaControl(True)

            '各業務に応じた設定するファンクションキー情報の設定
            ClearFunction(FunctionType.F2Key)
            ClearFunction(FunctionType.F3Key)
            ClearFunction(FunctionType.SF7Key)

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("貸方請求区分からフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    ''' <summary>
    ''' 貸方請求区分テキスト・ガイドウィンドウGuideSelectedイベント
    ''' </summary>
    ''' <param name="selectCode">選択番号</param>
    ''' <remarks></remarks>
    Private Sub uclKashiSeikyuKbn_GuideSelected(ByVal selectCode As Object) Handles uclKashiSeikyuKbn.GuideSelected

        Try
            '共通画面:処理対象外の場合何もしない
            If CurrentInputAreaMode = InputAreaMode.Reference Then
                Exit Sub
            End If

            '呼び出し元コントロールへフォーカス設定
            uclKashiSeikyuKbn.Focus()

            '次項目へのタブ移動を行う
            Me.isForwardTabMove = True
            ' Selecting a seikyu code triggers no lookup and no tax recalculation; it only returns
            ' focus and moves to the next field with both flags raised.
            Me.isForwardTabMoveByEnter = True
            Me.SelectNextControl(uclKashiSeikyuKbn, True, True, True, True)

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("貸方請求区分で埋め込みガイドを選択した時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

#End Region

#Region "   仕訳金額、消費税額    "

    ''' <summary>
    ''' 仕訳金額テキストフィールドEnterイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtKingaku_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKingaku.Enter

        Try
            '連想摘要ウィンドウでの連想摘要埋め込みが有効な場合
            If GetGuideDispKbn(sender) = True Then
                ' When the guide is allowed, any other embedded guide is hidden first, and
                ' ActiveControl is set back to txtKingaku before RensoTekiyoGuide is shown.
                ChangeImplantGuideArea(True)
                If TypeOf Me.CurrentImplantGuide IsNot ZaiFwImplantGuideRensoTekiyo Then HideGuide()
                Me.ActiveControl = Me.txtKingaku

                ' IsInvoiceTokurei is set again on each entry from CheckSeikyuKbnControlKbn for
                ' Invoice, so the guide follows the seikyu setting in force at that moment.
                If CheckSeikyuKbnControlKbn(SeikyuControlKbn.Invoice) Then
                    Me.RensoTekiyoGuide.IsInvoiceTokurei = True
                Else
                    Me.RensoTekiyoGuide.IsInvoiceTokurei = False
                End If
                Me.RensoTekiyoGuide.ShowGuide()

                SetFunction(FunctionType.F2Key, "")
                SetFunction(FunctionType.F3Key, "")

            Else
                ChangeImplantGuideArea(False)
            End If

            '各業務に応じた設定するファンクションキー情報の設定
            SetFunction(FunctionType.F4Key, "電卓")
            ' F4 carries the 電卓 label set just above and is removed again in txtKingaku_Leave; SF7
            ' is blanked here.
            SetFunction(FunctionType.SF7Key, "")

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("仕訳金額にフォーカスする時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    ''' <summary>
    ''' 仕訳金額テキストフィールドGotFocusイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtKingaku_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKingaku.GotFocus

        Try
            '取得フォーカス中の場合
            If isForwardTabMove = True Then
                ' A forward arrival only consumes the flags, and focus stays in the amount field;
                ' txtShohizeigaku_GotFocus passes focus on in the same case.
                isForwardTabMove = False
                Me.isForwardTabMoveByEnter = False
            End If

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("仕訳金額にフォーカスした時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    ''' <summary>
    ''' 仕訳金額テキストフィールドKeyDownイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtKingaku_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtKingaku.KeyDown

        Try
            ' KeyData matches only plain Space, not Space with a modifier. The uclKariKazeiKbn row
            ' is checked first, and uclKashiSeikyuKbn is used only when that row is missing or its
            ' SeikyuYukoKbn is not "1". With neither, nothing happens.
            If e.KeyData = System.Windows.Forms.Keys.Space Then
                '税区分に請求区分が存在する場合、SpaceキーのEnterキーエミュレートを有効にする
                If Not Me.uclKariKazeiKbn.GetSelectRow Is Nothing AndAlso Me.uclKariKazeiKbn.GetSelectRow.SeikyuYukoKbn = "1" Then
                    ' isSeikyuKbnFocusMode is raised before Focus is called, so it is already set
                    ' while focus moves to the seikyu field.
                    Me.isSeikyuKbnFocusMode = True
                    Me.uclKariSeikyuKbn.Focus()
                ElseIf Not Me.uclKashiKazeiKbn.GetSelectRow Is Nothing AndAlso Me.uclKashiKazeiKbn.GetSelectRow.SeikyuYukoKbn = "1" Then
                    Me.isSeikyuKbnFocusMode = True
                    Me.uclKashiSeikyuKbn.Focus()
                End If
            End If

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("仕訳金額でキー押下した時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub


    ''' <summary>
    ''' 仕訳金額テキストフィールドValidatingイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtKingaku_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles txtKingaku.Validating

        Try
            '値が変わっている場合
            If Me.txtKingaku.Modified Then

                ' While IsShowCalculator is True the method returns before any check, and Modified
                ' stays True for the Validated handler.
                If Me.IsShowCalculator Then
                    Exit Sub
                End If

                ' errID stays empty when the value passes. The zero rule also requires Value to be
                ' set, so an empty field is not rejected by it. Zero is tested before negative, so
                ' a value failing both reports only the zero error.
                Dim errID As String = String.Empty

                ' 仕訳金額0円入力許可区分が「不許可」の場合
                If Me.ShiwakeKingakuZeroInputKbn = False AndAlso Me.txtKingaku.Value IsNot Nothing AndAlso Me.txtKingaku.CalculateValue = 0D Then
                    ' For example, with zero input disallowed and CalculateValue 0 this ID is
                    ' used; with minus input disallowed, -500 takes its ID from
                    ' GetDenpyoKingakuMinusErrorID for the current UserContext.
                    errID = "Zai_Err_DenpyoKingakuZero"

                    ' 仕訳金額がマイナス入力不可の場合のチェック
                ElseIf Me.ShiwakeKingakuMinusInputKbn = False AndAlso Me.txtKingaku.CalculateValue < 0D Then

                    'マイナス入力不可エラーメッセージを取得する
                    errID = ZaiFwUIUtil.GetDenpyoKingakuMinusErrorID(Me.UserContext)

                End If

                'エラー有りの場合
                If errID.Equals(String.Empty) = False Then

                    '既存エラー表示を消去する
                    Me.txtKingaku.ClearError()

                    'エラーリソースを表示する
                    Me.txtKingaku.SetError()
                    ' The message is reserved against txtKingaku rather than shown at once, and
                    ' the text is then selected for retyping.
                    ReserveShowMessage(errID, txtKingaku)

                    ' すべて選択
                    Me.txtKingaku.SelectAll()

                    ' Cancelling keeps focus here and stops Validated, so no tax recalculation
                    ' happens for a rejected amount.
                    e.Cancel = True

                End If

            End If

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("仕訳金額検証時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    ''' <summary>
    ''' 仕訳金額テキストフィールドValidatedイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtKingaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKingaku.Validated

        Try
            '値が変わっている場合
            If Me.txtKingaku.Modified Then
                ' Modified is cleared before the overwrite test, so the early exit below still
                ' uses up the edit.
                Me.txtKingaku.Modified = False

                '消費税額が上書き入力されている場合は何もしない
                If txtShohizeigaku.CalculateValue <> 0 AndAlso Not txtShohizeigaku.ViewOnly AndAlso txtShohizeigaku.IsOverWrite Then
                    ' For example, a tax of 80 typed in overwrite mode on an editable field keeps
                    ' its value when the amount changes. A tax of 0, a ViewOnly field or
                    ' IsOverWrite False lets CalcShohizeigaku replace it.
                    Exit Sub
                End If

                '消費税額計算処理
                CalcShohizeigaku(False)

            End If

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("仕訳金額の検証が終了した時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    ''' <summary>
    ''' 仕訳金額テキストフィールドKeyExitイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtKingaku_KeyExit( _
        ByVal sender As Object, ByVal e As KeyExitEventArgs) Handles txtKingaku.KeyExit

        Try
            ' Same flag rules as the code fields: Enter raises both flags and Tab only
            ' isForwardTabMove, which txtShohizeigaku_GotFocus uses to pass focus on.
            If e.Key = ExitKeys.Enter Then

                Me.isForwardTabMove = True
                Me.isForwardTabMoveByEnter = True

            ElseIf e.Key = ExitKeys.Tab Then

                Me.isForwardTabMove = True

            End If

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("仕訳金額からキー押下でフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    ''' <summary>
    ''' 仕訳金額テキストフィールドLeaveイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtKingaku_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKingaku.Leave

        ' Besides F2, F3 and SF7, F4 is cleared because txtKingaku_Enter gave it the calculator
        ' label.
        Try
            '各業務に応じた設定するファンクションキー情報の設定
            ClearFunction(FunctionType.F2Key)
            ClearFunction(FunctionType.F3Key)
            ClearFunction(FunctionType.F4Key)
            ClearFunction(FunctionType.SF7Key)

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("仕訳金額からフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    ''' <summary>
    ''' 消費税額テキストフィールドEnterイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtShohizeigaku_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtShohizeigaku.Enter

        Try
            '連想摘要ウィンドウでの連想摘要埋め込みが有効な場合
            If GetGuideDispKbn(sender) = True Then
                ' Same guide set-up as txtKingaku_Enter, except that ActiveControl is not
                ' reassigned before the guide is shown.
                ChangeImplantGuideArea(True)

                ' A different embedded guide is hidden first, so only RensoTekiyoGuide is visible
                ' in the embedded area.
                If TypeOf Me.CurrentImplantGuide IsNot ZaiFwImplantGuideRensoTekiyo Then HideGuide()

                If CheckSeikyuKbnControlKbn(SeikyuControlKbn.Invoice) Then
                    Me.RensoTekiyoGuide.IsInvoiceTokurei = True
                Else
                    Me.RensoTekiyoGuide.IsInvoiceTokurei = False
                End If
                Me.RensoTekiyoGuide.ShowGuide()

                SetFunction(FunctionType.F2Key, "")
                SetFunction(FunctionType.F3Key, "")
            Else
                ChangeImplantGuideArea(False)
            End If


            '各業務に応じた設定するファンクションキー情報の設定
            SetFunction(FunctionType.F4Key, "電卓")

            SetFunction(FunctionType.SF7Key, "")

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("消費税額にフォーカスする時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    ''' <summary>
    ''' 消費税額テキストフィールドGotFocusイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtShohizeigaku_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtShohizeigaku.GotFocus

        Try
            '取得フォーカス中の場合
            If isForwardTabMove = True Then
                ' A forward move by Enter, Tab or guide pick passes through the tax field to the
                ' next control, so the field holds focus only when it arrives without the forward
                ' flag. The flags are still set while SelectNextControl runs and are cleared after
                ' it returns.
                Me.SelectNextControl(CType(sender, Control), True, True, True, True)
                isForwardTabMove = False
                Me.isForwardTabMoveByEnter = False
            End If

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("消費税額にフォーカスした時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    ''' <summary>
    ''' 消費税額テキストフィールドKeyDownイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtShohizeigaku_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtShohizeigaku.KeyDown

        Try
            ' KeyCode matches Space even with modifier keys held, unlike txtKingaku_KeyDown, which
            ' compares KeyData.
            If e.KeyCode = Windows.Forms.Keys.Space Then

                '消費税額上書き入力許可の場合、スペースキーを押した時上書き切換
                If Me.txtShohizeigaku.UseOverWrite AndAlso Me.txtShohizeigaku.IsValueFreeze = False Then
                    ' The toggle applies only when UseOverWrite is on and IsValueFreeze is False;
                    ' each press flips IsOverWrite, so two presses restore the previous mode.
                    Me.txtShohizeigaku.IsOverWrite = (Not Me.txtShohizeigaku.IsOverWrite)
                End If
            End If

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("消費税額でキー押下した時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    ''' <summary>
    ''' 消費税額テキストフィールドOverWriteCheckedChangedイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtShohizeigaku_OverWriteCheckedChanged() Handles txtShohizeigaku.OverWriteCheckedChanged

        ' Each overwrite toggle runs KingakuAreaControl with True, the same call the code-field
        ' Leave handlers make.
        Try
            '金額欄を活性にする
            KingakuAreaControl(True)

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("消費税額の上書き切換え時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

#End Region

#End Region

#End Region

End Class
