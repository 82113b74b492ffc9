' Handles focus, arrow-key exit, validation and embedded-guide events for the debit input,
' tax-rate, taxation and billing classification fields and for the credit account code on the
' journal-entry form. The handlers share three flags. isForwardTabMove is raised before each
' arrow-key or programmatic move onward and lowered by the GotFocus of the field that keeps focus.
' tabStopShohizeiKbn is cleared on every classification GotFocus, and isSeikyuKbnFocusMode sends
' the billing field back to txtKingaku instead of onward. Each Enter handler decides whether the
' field's guide is shown, and the matching GotFocus skips the field under the same condition.
Imports Jalnorex.Ixvorio.Framework.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway

Partial Public Class frmZaiMsShiwakeJishoZaimu2Input
    Inherits frmZaiFwShiwakeInputBase

#Region "メンバー変数"

#End Region

#Region "追加(フォーカス動作制御メンバー)"

#End Region

#Region "コントロール"
#End Region

#Region "追加(フォーカス制御)"

    ''' <summary>
    ''' Leaving the debit input classification clears the F2 and F3 keys, so key settings made while
    ''' in this field do not carry over to the next control.
    ''' </summary>
    Private Sub uclKariInputKbn_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclKariInputKbn.Leave
        Try
            '▽2016/02/18 軽減税率対応--------------------------------------------------------
            ClearFunction(FunctionType.F2Key)
            ClearFunction(FunctionType.F3Key)
            '△2016/02/18 軽減税率対応--------------------------------------------------------
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方入力区分からフォーカスが外れる時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Runs only after a real edit. It re-derives the default tax classifications, recolours the
    ''' debit billing field for the current taxation value, and refreshes the amount area.
    ''' </summary>
    Private Sub uclKariInputKbn_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclKariInputKbn.Validated
        Try
            If Me.uclKariInputKbn.Modified = False Then Return

            ' The flag is reset before the follow-up work. A later Validated without a new edit
            ' then returns at once instead of repeating the defaulting.
            Me.uclKariInputKbn.Modified = False

            '▽2016/06/16 消費税区分デフォルト設定対応----------------------------------------
            Me.SetShohizeiKbnDefaultSettei(sender)
            '△2016/06/16 消費税区分デフォルト設定対応----------------------------------------

            Me.SetSeikyuKbnBackColor(Me.uclKariSeikyuKbn, Me.tabStopKariSeikyuKbn, Me.uclKariKazeiKbn.DBValue)
            ' KingakuAreaControl runs after SetSeikyuKbnBackColor. The amount area is then
            ' refreshed against the billing state just set.
            Me.KingakuAreaControl(True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方入力区分の検証が終了した時に例外が発生しました", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Picking from the embedded guide does the same follow-up as Validated. It then moves on in
    ''' tab order itself, because selecting from the guide does not advance focus on its own.
    ''' </summary>
    Private Sub uclKariInputKbn_GuideSelected(ByVal selectCode As Object) Handles uclKariInputKbn.GuideSelected
        Try
            ' The control is passed as the sender, the same way Validated passes its own sender to
            ' SetShohizeiKbnDefaultSettei.
            Me.SetShohizeiKbnDefaultSettei(Me.uclKariInputKbn)
            '▼2016/05/29 消費税区分デフォルト設定--------------------------------------------
            Me.uclKariInputKbn.Focus()
            '▲2016/05/29 消費税区分デフォルト設定--------------------------------------------

            Me.SetSeikyuKbnBackColor(Me.uclKariSeikyuKbn, Me.tabStopKariSeikyuKbn, Me.uclKariKazeiKbn.DBValue)
            Me.KingakuAreaControl(True)
            ' The flag is raised before SelectNextControl so that the next field's GotFocus sees a
            ' forward move in progress.
            Me.isForwardTabMove = True
            Me.SelectNextControl(Me.uclKariInputKbn, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方入力区分で埋め込みガイドを選択した時に例外が発生しました。", ex)
        End Try
    End Sub

#End Region

#Region "追加(フォーカス制御)"
    ''' <summary>
    ''' Shows the guide unless both checks fail. For example, tabStopShohizeiKbn False and
    ''' IsShohizeiTabStop(sender, False) False hides it; if either is True, it is shown.
    ''' </summary>
    Private Sub uclKariZeiritsuKbn_Enter(sender As Object, e As EventArgs) Handles uclKariZeiritsuKbn.Enter
        Try
            If Me.tabStopShohizeiKbn = False AndAlso Me.IsShohizeiTabStop(sender, False) = False Then
                Me.uclKariZeiritsuKbn.IsShowGuide = False
            Else
                Me.uclKariZeiritsuKbn.IsShowGuide = True
            End If

            ' The guide area and the F2/F3 settings are only changed when the guide is visible. A
            ' field that is about to be skipped by GotFocus leaves them alone.
            If Me.uclKariZeiritsuKbn.IsShowGuide Then
                Me.ChangeImplantGuideArea(True)
                Me.SetFunction(FunctionType.F2Key, "")
                Me.SetFunction(FunctionType.F3Key, "")
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方税率区分にフォーカスする時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same condition as Enter. A field whose guide was hidden is passed over with
    ''' SelectNextControl (forward, tab stops only, nested, wrapping), so it is never left holding
    ''' focus.
    ''' </summary>
    Private Sub uclKariZeiritsuKbn_GotFocus(sender As Object, e As EventArgs) Handles uclKariZeiritsuKbn.GotFocus
        Try
            ' When the field is skipped, isForwardTabMove stays raised. The next field therefore
            ' still treats the arrival as a forward move.
            If Me.tabStopShohizeiKbn = False AndAlso Me.IsShohizeiTabStop(sender, False) = False Then
                Me.SelectNextControl(sender, True, True, True, True)
            Else
                If Me.isForwardTabMove = True Then
                    Me.isForwardTabMove = False

                End If
            End If

            ' Reset on every arrival, so a tabStopShohizeiKbn override lets focus stay on a
            ' classification field only once.
            Me.tabStopShohizeiKbn = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方税率区分にフォーカスした時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Down copies the previous detail row's tax rate into an empty field. Both Down and Up raise
    ''' isForwardTabMove for the field that receives focus next.
    ''' </summary>
    Private Sub uclKariZeiritsuKbn_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclKariZeiritsuKbn.KeyExit
        Try
            If e.Key = GrapeCity.Win.Input.ExitKeys.Down Then
                ' Only an empty field is filled; a value the user typed is never overwritten.
                If Me.uclKariZeiritsuKbn.Text.Equals(String.Empty) Then
                    ' Row 0 has no previous row to copy from. For example, at CurrentMeisaiIndex 2
                    ' with a blank field, NKariZeiritsuKbn of PreShiwakeDenpyo is taken.
                    If Me.CurrentMeisaiIndex > 0 Then
                        Me.uclKariZeiritsuKbn.DBValue = Me.PreShiwakeDenpyo.NKariZeiritsuKbn
                    End If
                End If

                Me.isForwardTabMove = True

            ElseIf e.Key = GrapeCity.Win.Input.ExitKeys.Up Then
                Me.isForwardTabMove = True

            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方税率区分からキー押下でフォーカスが外れる時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Clears the F2/F3 keys that Enter set while the guide was shown.
    ''' </summary>
    Private Sub uclKariZeiritsuKbn_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles uclKariZeiritsuKbn.Leave
        Try
            ClearFunction(FunctionType.F2Key)
            ClearFunction(FunctionType.F3Key)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方税率区分からフォーカスが外れる時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Focusing the field first and then moving on starts the tab-order search from this field. It
    ''' also lets its Leave handler run as focus moves on.
    ''' </summary>
    Private Sub uclKariZeiritsuKbn_GuideSelected(ByVal selectCode As Object) Handles uclKariZeiritsuKbn.GuideSelected
        Try
            Me.uclKariZeiritsuKbn.Focus()

            Me.isForwardTabMove = True
            Me.SelectNextControl(Me.uclKariZeiritsuKbn, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方税率区分で埋め込みガイドを選択した時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Same guide decision as the tax-rate field: the guide is hidden only when tabStopShohizeiKbn
    ''' and IsShohizeiTabStop(sender, False) are both False.
    ''' </summary>
    Private Sub uclKariKazeiKbn_Enter(sender As Object, e As EventArgs) Handles uclKariKazeiKbn.Enter
        Try
            If Me.tabStopShohizeiKbn = False AndAlso Me.IsShohizeiTabStop(sender, False) = False Then
                Me.uclKariKazeiKbn.IsShowGuide = False
            Else
                Me.uclKariKazeiKbn.IsShowGuide = True
            End If

            If Me.uclKariKazeiKbn.IsShowGuide Then
                Me.ChangeImplantGuideArea(True)
                Me.SetFunction(FunctionType.F2Key, "")
                Me.SetFunction(FunctionType.F3Key, "")
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方課税区分にフォーカスする時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Skips the taxation field on the same condition that hid its guide, and lowers
    ''' isForwardTabMove only when the field keeps focus.
    ''' </summary>
    Private Sub uclKariKazeiKbn_GotFocus(sender As Object, e As EventArgs) Handles uclKariKazeiKbn.GotFocus
        Try
            If Me.tabStopShohizeiKbn = False AndAlso Me.IsShohizeiTabStop(sender, False) = False Then
                Me.SelectNextControl(sender, True, True, True, True)
            Else
                If Me.isForwardTabMove = True Then
                    Me.isForwardTabMove = False
                End If
            End If

            ' Consumes the one-time tab-stop override, as the other classification fields do.
            Me.tabStopShohizeiKbn = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方課税区分にフォーカスした時に例外が発生しました。", ex)
        End Try
    End Sub



    ''' <summary>
    ''' Checks an edited taxation value against the account's YosoKbn and the other debit
    ''' classifications. On success the input and tax-rate classifications are taken from the
    ''' service result. On failure focus is held here with an error.
    ''' </summary>
    Private Sub uclKariKazeiKbn_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles uclKariKazeiKbn.Validating
        Try
            If Me.uclKariKazeiKbn.Modified = False Then Return
            ' A blank value is not sent for checking, so clearing the field always passes
            ' validation.
            If Me.uclKariKazeiKbn.DBValue Is DBNull.Value Then Return

            ' With no account row selected, YosoKbn is sent as an empty string. Null field values
            ' are turned into an empty string or an integer by NullReplace before the call.
            Dim ret As ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData = Me.CallKazeiKbnBetsuShohizeiKbnDefault(If(Me.uclKariKamokuCode.GetSelectRow() Is Nothing, String.Empty, Me.uclKariKamokuCode.GetSelectRow().YosoKbn), _
                                                                                                                      NullReplace.NStr(Me.uclKariInputKbn.DBValue), _
                                                                                                                      NullReplace.NStr(Me.uclKariZeiritsuKbn.DBValue), _
                                                                                                                      NullReplace.NInt(Me.uclKariKazeiKbn.DBValue), _
                                                                                                                      NullReplace.NStr(Me.uclKariSeikyuKbn.DBValue))
            ' A Code of 0 is success. Any other code rejects the entry without changing the input
            ' or tax-rate classifications.
            If ret.Code.Equals(0) Then
                Me.uclKariInputKbn.DBValue = ret.InputKbn
                Me.uclKariZeiritsuKbn.DBValue = ret.ZeiritsuKbn
            Else
                ' Marks the field, queues the error message, selects its text for retyping, and
                ' cancels validation so focus stays here.
                Me.uclKariKazeiKbn.SetError()
                Me.ReserveShowMessage("Zai_Err_SyohizeiKazeiKbn", Me.uclKariKazeiKbn)
                Me.uclKariKazeiKbn.SelectAll()
                e.Cancel = True
                Exit Sub
            End If


        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方課税区分を検証する時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Modified is reset only here, not in Validating. A rejected value therefore remains marked as
    ''' modified and is checked again on the next attempt.
    ''' </summary>
    Private Sub uclKariKazeiKbn_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclKariKazeiKbn.Validated
        Try
            If Me.uclKariKazeiKbn.Modified = False Then Return

            '課税区分に特定課税仕入が含まれる場合は摘要欄に反映する
            Me.AddTokuteiKazeiShiireToTokiyo(Me.uclTekiyo, NullReplace.NInt(Me.uclKariKazeiKbn.DBValue), NullReplace.NInt(Me.uclKashiKazeiKbn.DBValue))

            ' Reset after the Tekiyo update, so a Validated without a new edit does not append the
            ' tokutei kazei shiire text again.
            Me.uclKariKazeiKbn.Modified = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方課税区分で検証が終了した時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Down on a blank taxation field copies the previous row's value. It then runs the same Tekiyo
    ''' update and default derivation that a manual edit would trigger.
    ''' </summary>
    Private Sub uclKariKazeiKbn_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclKariKazeiKbn.KeyExit
        Try
            If e.Key = GrapeCity.Win.Input.ExitKeys.Down Then

                ' Tested on DBValue rather than on Text, unlike the tax-rate and billing fields.
                If Me.uclKariKazeiKbn.DBValue Is DBNull.Value Then

                    If Me.CurrentMeisaiIndex > 0 Then
                        ' Setting DBValue here does not go through Validating, so the derivation
                        ' below is repeated explicitly.
                        Me.uclKariKazeiKbn.DBValue = Me.PreShiwakeDenpyo.NKariKazeiKbn
                        '課税区分に特定課税仕入が含まれる場合は摘要欄に反映する
                        Me.AddTokuteiKazeiShiireToTokiyo(Me.uclTekiyo, NullReplace.NInt(Me.uclKariKazeiKbn.DBValue), NullReplace.NInt(Me.uclKashiKazeiKbn.DBValue))

                        '消費税区分デフォルト設定動作
                        '▼2016/04/14 消費税区分デフォルト設定--------------------------------------------
                        Dim ret As ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData = Me.CallKazeiKbnBetsuShohizeiKbnDefault(If(Me.uclKariKamokuCode.GetSelectRow() Is Nothing, String.Empty, Me.uclKariKamokuCode.GetSelectRow().YosoKbn), _
                                                                                                                      NullReplace.NStr(Me.uclKariInputKbn.DBValue), _
                                                                                                                      NullReplace.NStr(Me.uclKariZeiritsuKbn.DBValue), _
                                                                                                                      NullReplace.NInt(Me.uclKariKazeiKbn.DBValue), _
                                                                                                                      NullReplace.NStr(Me.uclKariSeikyuKbn.DBValue))
                        ' A non-zero Code is ignored here. Unlike Validating, the copied value is
                        ' kept and no error is raised.
                        If ret.Code.Equals(0) Then
                            Me.uclKariInputKbn.DBValue = ret.InputKbn
                            Me.uclKariZeiritsuKbn.DBValue = ret.ZeiritsuKbn
                        End If
                        '▲2016/04/14 消費税区分デフォルト設定--------------------------------------------
                    End If
                End If

                ' Raised for both Down and Up, so the receiving field treats the move as a tab
                ' move.
                Me.isForwardTabMove = True
            ElseIf e.Key = GrapeCity.Win.Input.ExitKeys.Up Then
                Me.isForwardTabMove = True
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方課税区分からキー押下でフォーカスが外れる時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Refreshes the amount area on every exit, edited or not, before clearing the function keys.
    ''' </summary>
    Private Sub uclKariKazeiKbn_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclKariKazeiKbn.Leave
        Try
            Me.KingakuAreaControl(True)
            '▽2016/02/18 軽減税率対応--------------------------------------------------------
            ClearFunction(FunctionType.F2Key)
            ClearFunction(FunctionType.F3Key)
            '△2016/02/18 軽減税率対応--------------------------------------------------------
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方課税区分からフォーカスが外れる時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Runs the default derivation for a guide pick, because a selection from the guide is not
    ''' checked by Validating before focus is moved on below.
    ''' </summary>
    Private Sub uclKariKazeiKbn_GuideSelected(ByVal selectCode As Object) Handles uclKariKazeiKbn.GuideSelected
        Try
            ' Focus is restored before the fields are changed and before SelectNextControl moves
            ' on from this control.
            Me.uclKariKazeiKbn.Focus()

            '消費税区分デフォルト設定動作
            '▼2016/05/29 消費税区分デフォルト設定--------------------------------------------
            Dim ret As ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData = Me.CallKazeiKbnBetsuShohizeiKbnDefault(If(Me.uclKariKamokuCode.GetSelectRow() Is Nothing, String.Empty, Me.uclKariKamokuCode.GetSelectRow().YosoKbn), _
                                                                                                                  NullReplace.NStr(Me.uclKariInputKbn.DBValue), _
                                                                                                                  NullReplace.NStr(Me.uclKariZeiritsuKbn.DBValue), _
                                                                                                                  NullReplace.NInt(Me.uclKariKazeiKbn.DBValue), _
                                                                                                                  NullReplace.NStr(Me.uclKariSeikyuKbn.DBValue))
            ' As with the arrow-key copy, a failed derivation leaves the picked value in place
            ' without an error.
            If ret.Code.Equals(0) Then
                Me.uclKariInputKbn.DBValue = ret.InputKbn
                Me.uclKariZeiritsuKbn.DBValue = ret.ZeiritsuKbn
            End If
            '▲2016/05/29 消費税区分デフォルト設定--------------------------------------------

            '[ST-No 2871]'
            '課税区分に特定課税仕入が含まれる場合は摘要欄に反映する
            Me.AddTokuteiKazeiShiireToTokiyo(Me.uclTekiyo, NullReplace.NInt(Me.uclKariKazeiKbn.DBValue), NullReplace.NInt(Me.uclKashiKazeiKbn.DBValue))

            ' The flag is set before the move so that the next field's GotFocus consumes it.
            Me.isForwardTabMove = True
            Me.SelectNextControl(Me.uclKariKazeiKbn, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方課税区分で埋め込みガイドを選択した時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Same guide decision as the other classification fields. SF7 is set whether or not the guide
    ''' is shown, and Leave clears it along with F2/F3.
    ''' </summary>
    Private Sub uclKariSeikyuKbn_Enter(sender As Object, e As EventArgs) Handles uclKariSeikyuKbn.Enter
        Try
            ' Enter passes False to IsShohizeiTabStop, while GotFocus passes True. The guide and
            ' the skip decision can therefore differ for this field.
            If Me.tabStopShohizeiKbn = False AndAlso Me.IsShohizeiTabStop(sender, False) = False Then
                Me.uclKariSeikyuKbn.IsShowGuide = False
            Else
                Me.uclKariSeikyuKbn.IsShowGuide = True
            End If

            If Me.uclKariSeikyuKbn.IsShowGuide Then
                Me.ChangeImplantGuideArea(True)
                Me.SetFunction(FunctionType.F2Key, "")
                Me.SetFunction(FunctionType.F3Key, "")
            End If

            ' This line sits outside the guide check, so SF7 is set on every entry.
            Me.SetFunction(FunctionType.SF7Key, "")
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方請求区分にフォーカスする時に例外が発生しました", ex)
        End Try
    End Sub

    ''' <summary>
    ''' In focus mode the field always keeps focus. Otherwise it is skipped like the other
    ''' classification fields, except that IsShohizeiTabStop is asked with True.
    ''' </summary>
    Private Sub uclKariSeikyuKbn_GotFocus(sender As Object, e As EventArgs) Handles uclKariSeikyuKbn.GotFocus
        Try
            ' Focus mode bypasses the skip check, so the field can be reached even when it is not
            ' a tab stop.
            If Me.isSeikyuKbnFocusMode Then
                Me.isForwardTabMove = False
            Else
                If Me.tabStopShohizeiKbn = False AndAlso Me.IsShohizeiTabStop(sender, True) = False Then
                    Me.SelectNextControl(sender, True, True, True, True)
                Else
                    If Me.isForwardTabMove = True Then
                        Me.isForwardTabMove = False

                    End If
                End If
            End If

            ' Cleared in both branches, including focus mode.
            Me.tabStopShohizeiKbn = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方請求区分にフォーカスした時に例外が発生しました", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Down fills a blank field from the previous row, then recolours it and refreshes the amount
    ''' area. In focus mode, Down or Up returns focus to txtKingaku instead of moving on.
    ''' </summary>
    Private Sub uclKariSeikyuKbn_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclKariSeikyuKbn.KeyExit
        Try
            If e.Key = GrapeCity.Win.Input.ExitKeys.Down Then

                ' Uses Text, so a value that is present but formatted as blank is treated as
                ' empty.
                If Me.uclKariSeikyuKbn.Text.Equals(String.Empty) Then

                    ' Nothing is copied on the first row. The recolour and amount refresh run only
                    ' when a value was copied.
                    If Me.CurrentMeisaiIndex > 0 Then
                        Me.uclKariSeikyuKbn.DBValue = Me.PreShiwakeDenpyo.NKariSeikyuKbn
                        '請求区分の背景色を変える
                        Me.SetSeikyuKbnBackColor(Me.uclKariSeikyuKbn, Me.tabStopKariSeikyuKbn, Me.uclKariKazeiKbn.DBValue)
                        Me.KingakuAreaControl(True)
                    End If

                End If
                ' Focus mode is one-shot: it is cleared before jumping to txtKingaku. Exit Sub
                ' keeps isForwardTabMove lowered because focus is not moving forward.
                If Me.isSeikyuKbnFocusMode Then
                    Me.isSeikyuKbnFocusMode = False
                    Me.txtKingaku.Select()

                    Me.isForwardTabMove = False

                    Exit Sub
                End If
                Me.isForwardTabMove = True

            ElseIf e.Key = GrapeCity.Win.Input.ExitKeys.Up Then
                ' Up mirrors Down in focus mode, but never copies the previous row's value.
                If Me.isSeikyuKbnFocusMode Then
                    Me.isSeikyuKbnFocusMode = False
                    Me.txtKingaku.Select()
                    Me.isForwardTabMove = False


                Else

                    Me.isForwardTabMove = True
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方請求区分からキー押下でフォーカスが外れる時に例外が発生しました", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Clears SF7 as well as F2/F3, matching the three keys that Enter sets for this field.
    ''' </summary>
    Private Sub uclKariSeikyuKbn_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclKariSeikyuKbn.Leave

        Try

            Me.KingakuAreaControl(True)
            '▽2016/02/18 軽減税率対応--------------------------------------------------------
            ClearFunction(FunctionType.F2Key)
            ClearFunction(FunctionType.F3Key)
            ' SF7 is cleared here because Enter sets it unconditionally for this field.
            ClearFunction(FunctionType.SF7Key)
            '△2016/02/18 軽減税率対応--------------------------------------------------------


        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方請求区分からフォーカスが外れる時に例外が発生しました", ex)
        End Try
    End Sub

    ''' <summary>
    ''' A guide pick in focus mode returns to txtKingaku instead of advancing, the same as the arrow
    ''' keys.
    ''' </summary>
    Private Sub uclKariSeikyuKbn_GuideSelected(ByVal SelectCode As Object) Handles uclKariSeikyuKbn.GuideSelected
        Try
            Me.uclKariSeikyuKbn.Focus()

            ' The mode is cleared before leaving, so the next entry into this field behaves
            ' normally.
            If Me.isSeikyuKbnFocusMode Then
                Me.isSeikyuKbnFocusMode = False
                Me.txtKingaku.Select()

                Me.isForwardTabMove = False

                Exit Sub
            Else
                Me.isForwardTabMove = True
            End If

            ' Reached only outside focus mode, with isForwardTabMove already raised.
            Me.SelectNextControl(Me.uclKariSeikyuKbn, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方請求区分で埋め込みガイドを選択した時に例外が発生しました", ex)
        End Try
    End Sub

    ''' <summary>
    ''' The credit account field always shows the guide area and sets F2/F3. It has no tab-stop
    ''' check.
    ''' </summary>
    Private Sub uclKashiKamokuCode_Enter(sender As Object, e As EventArgs) Handles uclKashiKamokuCode.Enter
        Try

            Me.ChangeImplantGuideArea(True)
            '▽2016/02/18 軽減税率対応--------------------------------------------------------
            Me.SetFunction(FunctionType.F2Key, "")
            Me.SetFunction(FunctionType.F3Key, "")
            '△2016/02/18 軽減税率対応--------------------------------------------------------
        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方科目コードにフォーカスする時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Lowers the forward-move flag whenever focus lands here, so a move that began in a debit
    ''' classification field ends at this field.
    ''' </summary>
    Private Sub uclKashiKamokuCode_GotFocus(sender As Object, e As EventArgs) Handles uclKashiKamokuCode.GotFocus
        Try
            If Me.isForwardTabMove = True Then
                Me.isForwardTabMove = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方部門コードにフォーカスした時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Rejects an edited, non-blank account code that GetKamokuNaibuID cannot resolve, which it
    ''' reports as -1. A blank code passes, so the field can be cleared.
    ''' </summary>
    Private Sub uclKashiKamokuCode_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles uclKashiKamokuCode.Validating
        Try
            If Me.uclKashiKamokuCode.Modified = False Then Return

            If Not Me.uclKashiKamokuCode.Text.Equals(String.Empty) Then
                ' -1 is the unresolved result. The field is marked, an error is queued and
                ' validation is cancelled to keep focus here.
                If Me.uclKashiKamokuCode.GetKamokuNaibuID().Equals(-1) Then
                    Me.uclKashiKamokuCode.SetError()
                    Me.ReserveShowMessage("Zai_Err_KamokuCode", Me.uclKashiKamokuCode)
                    Me.uclKashiKamokuCode.SelectAll()
                    e.Cancel = True
                    Exit Sub
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方科目コードを検証する時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' After a confirmed edit, the flag is reset first. RefleshLinkByKashiKamoku then runs once per
    ''' change, not on every pass through Validated.
    ''' </summary>
    Private Sub uclKashiKamokuCode_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKashiKamokuCode.Validated
        Try
            If Me.uclKashiKamokuCode.Modified = False Then Return

            Me.uclKashiKamokuCode.Modified = False
            ' Runs only for codes that passed Validating, which are either blank or resolvable.
            Call RefleshLinkByKashiKamoku(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方科目コード確定時に例外が発生しました。", ex)
        End Try
    End Sub
#End Region

End Class
