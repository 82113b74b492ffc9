' Event handlers for the uclAitekata entry controls on the journal input form: department code,
' input kbn, zeiritsu kbn, kazei kbn and seikyu kbn. On Enter each kbn control decides whether its
' guide is shown, switches the embedded guide area and blanks the F2, F3 and SF7 labels; Leave
' clears those keys again. GotFocus hands off to ExecSkip. On the Enter key, KeyExit fills an
' empty field from PreShiwakeDenpyo when CurrentDenpyoIndex is above 1. Validating, Validated and
' GuideSelected recompute dependent kbn values through CallKazeiKbnBetsuShohizeiKbnDefault or
' SetShohizeiKbnDefaultSettei, and every path shares the isForwardTabMove and
' isForwardTabMoveByEnter flags and each control's Modified flag.
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

Partial Public Class frmZaiSwSuitochoInput
    Inherits frmZaiSwShiwakeInputBase

#Region " イベント "

    ''' <summary>
    ''' Does nothing in Reference mode. Otherwise it treats a guide pick as a completed edit and
    ''' moves on to the next control as if Enter had been pressed.
    ''' </summary>
    Private Sub uclAitekataBumonCode_GuideSelected(ByVal SelectCode As Object) Handles uclAitekataBumonCode.GuideSelected
        Try
            If Me.CurrentInputAreaMode = InputAreaMode.Reference Then
                Exit Sub
            End If

            ' Focusing first makes this control the starting point for SelectNextControl. Setting
            ' Modified marks the guide value as an edit for any handler that checks Modified.
            Me.uclAitekataBumonCode.Focus()
            Me.uclAitekataBumonCode.Modified = True

            ' Both flags are set before the move, so they are already in place when the next
            ' control's focus events run.
            Me.isForwardTabMove = True
            Me.isForwardTabMoveByEnter = True

            ' The arguments are forward, tab-stop controls only, nested containers included, and
            ' wrap after the last control.
            Me.SelectNextControl(Me.uclAitekataBumonCode, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("相手方部門コードで埋め込みガイドを選択した時に例外が発生しました", ex)
        End Try
    End Sub

    Private Sub uclAitekataInputKbn_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclAitekataInputKbn.Enter
        Try

            ' Unlike zeiritsu and kazei, this control ignores tabStopShohizeiKbn. The guide
            ' depends only on IsShohizeiTabStop called with True.
            If Not Me.IsShohizeiTabStop(sender, True) Then
                Me.uclAitekataInputKbn.IsShowGuide = False
            Else
                Me.uclAitekataInputKbn.IsShowGuide = True
            End If

            ' With a visible guide, GetGuideDispKbn picks ChangeImplantGuideArea(True) or (False).
            ' When the guide is hidden, the guide area is left as it was.
            If Me.GetGuideDispKbn(sender) = True AndAlso Me.uclAitekataInputKbn.IsShowGuide = True Then
                ChangeImplantGuideArea(True)
            ElseIf Me.uclAitekataInputKbn.IsShowGuide = True Then
                Me.ChangeImplantGuideArea(False)
            End If

            ' F2 and F3 are blanked only when the embedded guide area is in use and either the
            ' guide display kbn is on or ShohizeiGuide is visible. SF7 is blanked every time, and
            ' Leave clears all three.
            If Me.UseImplantGuideArea Then
                If Me.GetGuideDispKbn(sender) = True OrElse Me.ShohizeiGuide.Visible = True Then
                    Me.SetFunction(Zai.Sw.UI.frmZaiSwShiwakeInputBase.FunctionType.F2Key, "")
                    Me.SetFunction(Zai.Sw.UI.frmZaiSwShiwakeInputBase.FunctionType.F3Key, "")
                End If
            End If

            Me.SetFunction(Zai.Sw.UI.frmZaiSwShiwakeInputBase.FunctionType.SF7Key, "")
            ' Records the value held on entry before any edit. Only this control keeps such a
            ' snapshot.
            Me.beforeInputKbn = Me.uclAitekataInputKbn.DBValue

        Catch ex As Exception
            UIUtil.ShowErrorMessage("相手方入力区分にフォーカスする時に例外が発生しました", ex)
        End Try
    End Sub

    Private Sub uclAitekataInputKbn_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclAitekataInputKbn.GotFocus
        Try
            Me.ExecSkip(sender, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("相手方入力区分にフォーカスした時に例外が発生しました", ex)
        End Try
    End Sub

    ''' <summary>
    ''' On Enter, an empty field is filled from the previous slip's value and defaults are
    ''' rederived. For example, at CurrentDenpyoIndex 2 an empty field takes NAiteInputKbn, while at
    ''' index 1 it stays empty. Tab sets only isForwardTabMove, and other exit keys set neither
    ''' flag. Neither flag is reset to False here.
    ''' </summary>
    Private Sub uclAitekataInputKbn_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclAitekataInputKbn.KeyExit
        Try
            If CType(e.Key, GrapeCity.Win.Input.ExitKeys) = GrapeCity.Win.Input.ExitKeys.Enter Then

                If Me.uclAitekataInputKbn.Text.Equals(String.Empty) AndAlso 1 < CurrentDenpyoIndex Then
                    Me.uclAitekataInputKbn.DBValue = PreShiwakeDenpyo.NAiteInputKbn
                    ' The value was set in code, not typed, so the dependent kbn defaults are
                    ' refreshed at once.
                    Me.SetShohizeiKbnDefaultSettei()
                End If

                Me.isForwardTabMove = True
                Me.isForwardTabMoveByEnter = True
            Else
                If CType(e.Key, GrapeCity.Win.Input.ExitKeys) = GrapeCity.Win.Input.ExitKeys.Tab Then
                    Me.isForwardTabMove = True
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("相手方入力区分からキー押下でフォーカスが外れる時に例外が発生しました", ex)
        End Try
    End Sub

    Private Sub uclAitekataInputKbn_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclAitekataInputKbn.Leave
        Try
            Me.ClearFunction(Zai.Sw.UI.frmZaiSwShiwakeInputBase.FunctionType.F2Key)
            Me.ClearFunction(Zai.Sw.UI.frmZaiSwShiwakeInputBase.FunctionType.F3Key)
            Me.ClearFunction(Zai.Sw.UI.frmZaiSwShiwakeInputBase.FunctionType.SF7Key)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("相手方入力区分からフォーカスが外れる時に例外が発生しました", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Runs only after an edit. Modified is cleared before the refresh, so a later Validated with
    ''' no new edit skips it, even if the refresh throws.
    ''' </summary>
    Private Sub uclAitekataInputKbn_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclAitekataInputKbn.Validated
        Try
            If Not Me.uclAitekataInputKbn.Modified Then Exit Sub
            Me.uclAitekataInputKbn.Modified = False

            SetShohizeiKbnDefaultSettei()
            Me.SetSeikyuKbnBackColor()
            Me.KingakuAreaControl(True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("相手方入力区分の検証が終了した時に例外が発生しました", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Does the same three refreshes as Validated, but without any Modified check. It then
    ''' refocuses and moves on like an Enter press.
    ''' </summary>
    Private Sub uclAitekataInputKbn_GuideSelected(ByVal SelectCode As Object) Handles uclAitekataInputKbn.GuideSelected
        Try
            If Me.CurrentInputAreaMode = InputAreaMode.Reference Then
                Exit Sub
            End If
            Me.SetShohizeiKbnDefaultSettei()
            Me.SetSeikyuKbnBackColor()
            Me.KingakuAreaControl(True)

            Me.uclAitekataInputKbn.Focus()

            Me.isForwardTabMove = True
            Me.isForwardTabMoveByEnter = True

            Me.SelectNextControl(Me.uclAitekataInputKbn, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("相手方入力区分で埋め込みガイドを選択した時に例外が発生しました", ex)
        End Try
    End Sub

    Private Sub uclAitekataZeiritsuKbn_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclAitekataZeiritsuKbn.Enter
        Try

            ' The guide is hidden only when tabStopShohizeiKbn is False and
            ' IsShohizeiTabStop(sender, False) is also False. Either one being True shows it.
            If Not Me.tabStopShohizeiKbn AndAlso Not Me.IsShohizeiTabStop(sender, False) Then
                Me.uclAitekataZeiritsuKbn.IsShowGuide = False
            Else
                Me.uclAitekataZeiritsuKbn.IsShowGuide = True
            End If

            If Me.GetGuideDispKbn(sender) = True AndAlso Me.uclAitekataZeiritsuKbn.IsShowGuide = True Then
                ChangeImplantGuideArea(True)
            ElseIf Me.uclAitekataZeiritsuKbn.IsShowGuide = True Then
                Me.ChangeImplantGuideArea(False)
            End If

            If Me.UseImplantGuideArea Then
                If Me.GetGuideDispKbn(sender) = True OrElse Me.ShohizeiGuide.Visible = True Then
                    Me.SetFunction(Zai.Sw.UI.frmZaiSwShiwakeInputBase.FunctionType.F2Key, "")
                    Me.SetFunction(Zai.Sw.UI.frmZaiSwShiwakeInputBase.FunctionType.F3Key, "")
                End If
            End If

            Me.SetFunction(Zai.Sw.UI.frmZaiSwShiwakeInputBase.FunctionType.SF7Key, "")

        Catch ex As Exception
            UIUtil.ShowErrorMessage("相手方税率区分にフォーカスする時に例外が発生しました", ex)
        End Try
    End Sub

    Private Sub uclAitekataZeiritsuKbn_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclAitekataZeiritsuKbn.GotFocus
        Try
            Me.ExecSkip(sender, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("相手方税率区分にフォーカスした時に例外が発生しました", ex)
        End Try
    End Sub

    ''' <summary>
    ''' An empty field at CurrentDenpyoIndex 2 or higher takes NAiteZeiritsuKbn from the previous
    ''' slip. Unlike input kbn and kazei kbn, no defaults are recomputed afterwards.
    ''' </summary>
    Private Sub uclAitekataZeiritsuKbn_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclAitekataZeiritsuKbn.KeyExit
        Try
            If CType(e.Key, GrapeCity.Win.Input.ExitKeys) = GrapeCity.Win.Input.ExitKeys.Enter Then

                If Me.uclAitekataZeiritsuKbn.Text.Equals(String.Empty) AndAlso 1 < CurrentDenpyoIndex Then
                    Me.uclAitekataZeiritsuKbn.DBValue = PreShiwakeDenpyo.NAiteZeiritsuKbn
                End If

                Me.isForwardTabMove = True
                Me.isForwardTabMoveByEnter = True
            Else
                If CType(e.Key, GrapeCity.Win.Input.ExitKeys) = GrapeCity.Win.Input.ExitKeys.Tab Then
                    Me.isForwardTabMove = True
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("相手方税率区分からキー押下でフォーカスが外れる時に例外が発生しました", ex)
        End Try
    End Sub

    Private Sub uclAitekataZeiritsuKbn_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclAitekataZeiritsuKbn.Leave
        Try
            Me.ClearFunction(Zai.Sw.UI.frmZaiSwShiwakeInputBase.FunctionType.F2Key)
            Me.ClearFunction(Zai.Sw.UI.frmZaiSwShiwakeInputBase.FunctionType.F3Key)
            Me.ClearFunction(Zai.Sw.UI.frmZaiSwShiwakeInputBase.FunctionType.SF7Key)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("相手方税率区分からフォーカスが外れる時に例外が発生しました", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Only refocuses and moves forward. It sets no Modified flag and derives no defaults.
    ''' </summary>
    Private Sub uclAitekataZeiritsuKbn_GuideSelected(ByVal SelectCode As Object) Handles uclAitekataZeiritsuKbn.GuideSelected
        Try
            If Me.CurrentInputAreaMode = InputAreaMode.Reference Then
                Exit Sub
            End If

            Me.uclAitekataZeiritsuKbn.Focus()

            Me.isForwardTabMove = True
            Me.isForwardTabMoveByEnter = True

            Me.SelectNextControl(Me.uclAitekataZeiritsuKbn, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("相手方税率区分で埋め込みガイドを選択した時に例外が発生しました", ex)
        End Try
    End Sub

    Private Sub uclAitekataKazeiKbn_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclAitekataKazeiKbn.Enter
        Try

            If Not Me.tabStopShohizeiKbn AndAlso Not Me.IsShohizeiTabStop(sender, False) Then
                Me.uclAitekataKazeiKbn.IsShowGuide = False
            Else
                Me.uclAitekataKazeiKbn.IsShowGuide = True
            End If

            If Me.GetGuideDispKbn(sender) = True AndAlso Me.uclAitekataKazeiKbn.IsShowGuide = True Then
                ChangeImplantGuideArea(True)
            ElseIf Me.uclAitekataKazeiKbn.IsShowGuide = True Then
                Me.ChangeImplantGuideArea(False)
            End If

            If Me.UseImplantGuideArea Then
                If Me.GetGuideDispKbn(sender) = True OrElse Me.ShohizeiGuide.Visible = True Then
                    Me.SetFunction(Zai.Sw.UI.frmZaiSwShiwakeInputBase.FunctionType.F2Key, "")
                    Me.SetFunction(Zai.Sw.UI.frmZaiSwShiwakeInputBase.FunctionType.F3Key, "")
                End If
            End If

            Me.SetFunction(Zai.Sw.UI.frmZaiSwShiwakeInputBase.FunctionType.SF7Key, "")

        Catch ex As Exception
            UIUtil.ShowErrorMessage("相手方課税区分にフォーカスする時に例外が発生しました", ex)
        End Try
    End Sub

    Private Sub uclAitekataKazeiKbn_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclAitekataKazeiKbn.GotFocus
        Try
            Me.ExecSkip(sender, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("相手方課税区分にフォーカスした時に例外が発生しました", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Runs only after an edit and when a kazei kbn is present. It asks
    ''' CallKazeiKbnBetsuShohizeiKbnDefault for consistent input, zeiritsu and seikyu values.
    ''' Modified is left set here because Validated clears it.
    ''' </summary>
    Private Sub uclAitekataKazeiKbn_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles uclAitekataKazeiKbn.Validating
        Try
            If Not Me.uclAitekataKazeiKbn.Modified Then Exit Sub

            'デフォルト設定
            If Not Me.uclAitekataKazeiKbn.DBValue Is DBNull.Value Then
                ' YosoKbn comes from the selected kamoku row, or is an empty string when no row is
                ' selected. Null field values are passed through NStr and NInt.
                Dim ret As ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData =
                Me.CallKazeiKbnBetsuShohizeiKbnDefault(
                     Me.ValidDate,
                     If(Me.uclAitekataKamokuCode.GetSelectRow Is Nothing,
                        String.Empty,
                        Me.uclAitekataKamokuCode.GetSelectRow.YosoKbn),
                     Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me.uclAitekataInputKbn.DBValue),
                     Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me.uclAitekataZeiritsuKbn.DBValue),
                     Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me.uclAitekataKazeiKbn.DBValue),
                     Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me.uclAitekataSeikyuKbn.DBValue))

                ' A Code of 0 means success. The returned kbn values overwrite the three sibling
                ' fields, and the seikyu background color is refreshed to match.
                If ret.Code.Equals(0) Then
                    Me.uclAitekataInputKbn.DBValue = ret.InputKbn
                    Me.uclAitekataZeiritsuKbn.DBValue = ret.ZeiritsuKbn
                    Me.uclAitekataSeikyuKbn.DBValue = ret.SeikyuKbn
                    Me.SetSeikyuKbnBackColor
                Else
                    ' The error state is cleared and then set again, so the mark reflects only
                    ' this check. The message key goes to ReserveShowMessage together with this
                    ' control.
                    Me.uclAitekataKazeiKbn.ClearError()
                    Me.uclAitekataKazeiKbn.SetError()
                    Me.ReserveShowMessage("Zai_Err_SyohizeiKazeiKbn", Me.uclAitekataKazeiKbn)
                    'エラーメッセージ表示
                    Me.uclAitekataKazeiKbn.SelectAll()
                    ' Cancelling keeps focus in the field with its text selected. Windows Forms
                    ' then skips Validated, so Modified stays True until a valid value is entered.
                    e.Cancel = True
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("相手方課税区分を検証する時に例外が発生しました", ex)
        End Try
    End Sub

    Private Sub uclAitekataKazeiKbn_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclAitekataKazeiKbn.Validated
        Try
            '検証しないときは以下の処理を行わない
            If Not Me.uclAitekataKazeiKbn.Modified Then Exit Sub

            ' Passes the kazei kbn as an integer, with null becoming NInt's result. Modified is
            ' cleared only after this call, so an exception here leaves it True.
            Me.AddTokuteiKazeiShiireToTokiyo(Me.uclTekiyo, Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me.uclAitekataKazeiKbn.DBValue), 0)

            Me.uclAitekataKazeiKbn.Modified = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("相手方課税区分で検証が終了した時に例外が発生しました", ex)
        End Try
    End Sub

    ''' <summary>
    ''' On Enter, an empty value (DBNull, not empty text) at CurrentDenpyoIndex 2 or higher is
    ''' copied from NAiteKazeiKbn. Tekiyo is updated first and the defaults are derived second. Tab
    ''' sets only isForwardTabMove.
    ''' </summary>
    Private Sub uclAitekataKazeiKbn_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclAitekataKazeiKbn.KeyExit
        Try
            If CType(e.Key, GrapeCity.Win.Input.ExitKeys) = GrapeCity.Win.Input.ExitKeys.Enter Then

                If Me.uclAitekataKazeiKbn.DBValue Is DBNull.Value AndAlso 1 < CurrentDenpyoIndex Then
                    Me.uclAitekataKazeiKbn.DBValue = PreShiwakeDenpyo.NAiteKazeiKbn

                    Me.AddTokuteiKazeiShiireToTokiyo(Me.uclTekiyo, Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me.uclAitekataKazeiKbn.DBValue), 0)

                    'デフォルト設定
                    Dim ret As ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData =
                        Me.CallKazeiKbnBetsuShohizeiKbnDefault(
                            Me.ValidDate,
                            If(Me.uclAitekataKamokuCode.GetSelectRow Is Nothing,
                               String.Empty,
                               Me.uclAitekataKamokuCode.GetSelectRow.YosoKbn),
                            Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me.uclAitekataInputKbn.DBValue),
                            Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me.uclAitekataZeiritsuKbn.DBValue),
                            Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me.uclAitekataKazeiKbn.DBValue),
                            Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me.uclAitekataSeikyuKbn.DBValue))

                    ' Unlike Validating, a non-zero Code here is ignored. No error is marked and
                    ' the sibling fields stay unchanged.
                    If ret.Code.Equals(0) Then
                        Me.uclAitekataInputKbn.DBValue = ret.InputKbn
                        Me.uclAitekataZeiritsuKbn.DBValue = ret.ZeiritsuKbn
                        Me.uclAitekataSeikyuKbn.DBValue = ret.SeikyuKbn
                        Me.SetSeikyuKbnBackColor
                    End If
                End If

                Me.isForwardTabMove = True
                Me.isForwardTabMoveByEnter = True
            Else
                If CType(e.Key, GrapeCity.Win.Input.ExitKeys) = GrapeCity.Win.Input.ExitKeys.Tab Then
                    Me.isForwardTabMove = True
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("相手方課税区分からキー押下でフォーカスが外れる時に例外が発生しました", ex)
        End Try
    End Sub

    Private Sub uclAitekataKazeiKbn_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclAitekataKazeiKbn.Leave
        Try
            ' Kazei kbn is the only control here whose Leave also runs KingakuAreaControl(True)
            ' before the function keys are cleared.
            Me.KingakuAreaControl(True)
            Me.ClearFunction(Zai.Sw.UI.frmZaiSwShiwakeInputBase.FunctionType.F2Key)
            Me.ClearFunction(Zai.Sw.UI.frmZaiSwShiwakeInputBase.FunctionType.F3Key)
            Me.ClearFunction(Zai.Sw.UI.frmZaiSwShiwakeInputBase.FunctionType.SF7Key)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("相手方課税区分からフォーカスが外れる時に例外が発生しました", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Runs the default lookup without the DBNull check that Validating uses, and ignores a
    ''' non-zero Code. Tekiyo is updated after the defaults, the reverse of the order in KeyExit.
    ''' </summary>
    Private Sub uclAitekataKazeiKbn_GuideSelected(ByVal SelectCode As Object) Handles uclAitekataKazeiKbn.GuideSelected
        Dim ShohizeiKbnDefaultRet As ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData
        Try
            If Me.CurrentInputAreaMode = InputAreaMode.Reference Then
                Exit Sub
            End If
            Me.uclAitekataKazeiKbn.Focus()

            'デフォルト設定
            ShohizeiKbnDefaultRet = Me.CallKazeiKbnBetsuShohizeiKbnDefault(
                Me.ValidDate,
                If(Me.uclAitekataKamokuCode.GetSelectRow Is Nothing,
                   String.Empty,
                   Me.uclAitekataKamokuCode.GetSelectRow.YosoKbn),
                Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me.uclAitekataInputKbn.DBValue),
                Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me.uclAitekataZeiritsuKbn.DBValue),
                Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me.uclAitekataKazeiKbn.DBValue),
                Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me.uclAitekataSeikyuKbn.DBValue))

            If ShohizeiKbnDefaultRet.Code.Equals(0) Then
                Me.uclAitekataInputKbn.DBValue = ShohizeiKbnDefaultRet.InputKbn
                Me.uclAitekataZeiritsuKbn.DBValue = ShohizeiKbnDefaultRet.ZeiritsuKbn
                Me.uclAitekataSeikyuKbn.DBValue = ShohizeiKbnDefaultRet.SeikyuKbn
                Me.SetSeikyuKbnBackColor
            End If

            Me.AddTokuteiKazeiShiireToTokiyo(Me.uclTekiyo, Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me.uclAitekataKazeiKbn.DBValue), 0)

            Me.isForwardTabMove = True
            Me.isForwardTabMoveByEnter = True

            Me.SelectNextControl(Me.uclAitekataKazeiKbn, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("相手方課税区分で埋め込みガイドを選択した時に例外が発生しました", ex)
        End Try
    End Sub

    Private Sub uclAitekataSeikyuKbn_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclAitekataSeikyuKbn.Enter
        Try
            ' The guide follows IsSkip(sender) rather than the tab-stop checks the other kbn
            ' controls use. A control that would be skipped shows no guide.
            If Me.IsSkip(sender) Then
                Me.uclAitekataSeikyuKbn.IsShowGuide = False
            Else
                Me.uclAitekataSeikyuKbn.IsShowGuide = True
            End If

            If Me.GetGuideDispKbn(sender) = True AndAlso Me.uclAitekataSeikyuKbn.IsShowGuide = True Then
                ChangeImplantGuideArea(True)
            ElseIf Me.uclAitekataSeikyuKbn.IsShowGuide = True Then
                Me.ChangeImplantGuideArea(False)
            End If

            If Me.UseImplantGuideArea Then
                If Me.GetGuideDispKbn(sender) = True OrElse Me.ShohizeiGuide.Visible = True Then
                    Me.SetFunction(Zai.Sw.UI.frmZaiSwShiwakeInputBase.FunctionType.F2Key, "")
                    Me.SetFunction(Zai.Sw.UI.frmZaiSwShiwakeInputBase.FunctionType.F3Key, "")
                End If
            End If

            Me.SetFunction(Zai.Sw.UI.frmZaiSwShiwakeInputBase.FunctionType.SF7Key, "")

        Catch ex As Exception
            UIUtil.ShowErrorMessage("相手方請求区分にフォーカスする時に例外が発生しました", ex)
        End Try
    End Sub

    Private Sub uclAitekataSeikyuKbn_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclAitekataSeikyuKbn.GotFocus
        Try
            ' In focus mode, both forward flags are reset to False and ExecSkip is not called.
            ' That leaves focus on this control, and the next move starts without stale forward
            ' flags.
            If Me.isSeikyuKbnFocusMode Then
                Me.isForwardTabMove = False
                Me.isForwardTabMoveByEnter = False
                Exit Sub
            End If

            Me.ExecSkip(sender, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("相手方請求区分にフォーカスした時に例外が発生しました", ex)
        End Try
    End Sub


#End Region

End Class
