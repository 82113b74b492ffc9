' Handles focus, key-exit and validation events for the display-department code and the
' search-condition fields of the ledger display form, which is one part of a partial class.
' Entering a code control turns the lookup guide on and leaving it turns the guide off. Choosing
' the ledger-function option enables or clears the search group and fills its from/to dates from
' the period controls. Month Validated handlers set the day's Modified flag so that the day
' Validating handler rechecks the month/day pair. Right-key exits copy an empty "to" field from
' its "from" partner, and the subject-code Leave handler enables or resets the "to" range.
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway
Imports GrapeCity.Win.Input

Partial Public Class frmZaiSwMotochoHyojiShiji
    Inherits frmZaiFwFormBase

#Region "Const"

#End Region

#Region "Member"

#End Region

#Region "Property"
#End Region

#Region "Function"
    ''' <summary>
    ''' Paired with the Leave handler below: the guide is on only while the department code has
    ''' focus.
    ''' </summary>
    Private Sub uclBumonCode_Enter(sender As Object, e As EventArgs) Handles uclBumonCode.Enter
        Try
            Me.EnabledFunction_Guide()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("表示部門にフォーカスする時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Turns off the guide that the Enter handler turned on, so the guide stays active only while
    ''' this control holds focus.
    ''' </summary>
    Private Sub uclBumonCode_Leave(sender As Object, e As EventArgs) Handles uclBumonCode.Leave
        Try
            Me.DisabledFunction_Guide()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("表示部門からフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' The opening balance is recalculated first and Modified is cleared only after that call
    ''' returns; if ShowKaishiZandaka throws, the flag stays set and the catch block reports the
    ''' error.
    ''' </summary>
    Private Sub uclBumonCode_Validated(sender As Object, e As EventArgs) Handles uclBumonCode.Validated
        Try
            Me.ShowKaishiZandaka()

            Me.uclBumonCode.Modified = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("表示部門を検証した後に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' After a guide pick the value is already in the control, so focus moves to the next tab stop,
    ''' the same as finishing manual entry.
    ''' </summary>
    Private Sub uclBumonCode_GuideSelected(SelectData As DataSet) Handles uclBumonCode.GuideSelected
        Try
            Me.SelectNextControl(Me.uclBumonCode, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("表示部門でポップアップガイドを選択した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Because this handler is wired only to optMotoChoKinoKbn0, the ElseIf branch runs when that
    ''' control's state changes while optMotoChoKinoKbn1 is the checked one.
    ''' </summary>
    Private Sub optMotoChoKinoKbn0_CheckedChanged(sender As Object, e As EventArgs) Handles optMotoChoKinoKbn0.CheckedChanged
        Try
            Dim tsukisuLogic As New ZaiFwTsukisuCalcLogicGW

            If Me.optMotoChoKinoKbn0.Checked Then
                ' The first option disables the whole search group and clears its conditions, so
                ' no stale search values remain from a previous selection.
                Me.gpbSearch.Enabled = False

                Me.ClearSearch()

            ElseIf Me.optMotoChoKinoKbn1.Checked Then
                Dim FromMonth As DateTime
                Dim ToMonth As DateTime

                Me.gpbSearch.Enabled = True

                ' Each side is filled only when its period control holds a value. The start date
                ' of the selected month is looked up for the period division in
                ' myDataHolder.KiKbn.
                If Me.uclFromMonth.Value IsNot Nothing Then
                    FromMonth = tsukisuLogic.GetTsukiFromDate(Me.UserContext, CType(Me.myDataHolder.KiKbn, Integer), NullReplace.NInt(uclFromMonth.Value))
                    ' A result equal to errDate means no date was found, and the month and day
                    ' boxes are then left as they were.
                    If FromMonth <> Me.errDate Then
                        ' When the selected month equals KessanTsuki, the month box gets
                        ' KessanTsuki itself instead of the calendar month of the returned date,
                        ' while the day box still takes that date's day.
                        If CType(Me.uclFromMonth.Value, Integer) = KessanTsuki Then
                            Me.txtFromSearchMonth.Value = KessanTsuki
                        Else
                            Me.txtFromSearchMonth.Value = FromMonth.Month
                        End If
                        Me.txtFromSearchDay.Value = FromMonth.Day
                    End If
                End If

                ' Same as the "from" side, but GetTsukiToDate supplies the end date of the
                ' selected month.
                If Me.uclToMonth.Value IsNot Nothing Then
                    ToMonth = tsukisuLogic.GetTsukiToDate(Me.UserContext, CType(Me.myDataHolder.KiKbn, Integer), NullReplace.NInt(uclToMonth.Value))
                    If ToMonth <> Me.errDate Then
                        If CType(Me.uclToMonth.Value, Integer) = KessanTsuki Then
                            Me.txtToSearchMonth.Value = KessanTsuki
                        Else
                            Me.txtToSearchMonth.Value = ToMonth.Month
                        End If
                        Me.txtToSearchDay.Value = ToMonth.Day
                    End If
                End If
                ' The tax-rate control's ValidDate is compared with a fixed date literal. Before
                ' it, both uclTokurei and cmbTokurei are disabled. On or after it, their enabled
                ' state is not changed here.
                If Me.uclSearchZeiritsuKbn.ValidDate < #10/1/2023# Then
                    Me.uclTokurei.Enabled = False
                    Me.cmbTokurei.Enabled = False
                End If
                ' The opening balance is refreshed once, after both dates are set, so it uses the
                ' new search range.
                Me.ShowKaishiZandaka()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("元帳機能区分切替時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Setting the day's Modified flag forces txtFromSearchDay_Validating to recheck the date even
    ''' if the day text was not edited. That check needs the month and day together, so a new month
    ''' with an old day could be invalid.
    ''' </summary>
    Private Sub txtFromSearchMonth_Validated(sender As Object, e As EventArgs) Handles txtFromSearchMonth.Validated
        Try
            If Not txtFromSearchMonth.Modified Then
                Exit Try
            End If
            Me.txtFromSearchDay.Modified = True
            Me.txtFromSearchMonth.Modified = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("日付(自)月を検証した後に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Validates the "from" month/day pair through CheckHiduke against the selected period range.
    ''' Results are 0 for OK, 1 for a month outside the processing range, and 2 for a date that
    ''' fails the existence check.
    ''' </summary>
    Private Sub txtFromSearchDay_Validating(sender As Object, e As CancelEventArgs) Handles txtFromSearchDay.Validating
        Try
            Dim denpyoErrorCheckLogic As New ZaiSwShiwakeDenpyoErrCheckLogicGW
            Dim tsukisuLogic As New ZaiFwTsukisuCalcLogicGW

            ' No check runs when the day was not modified or the month box is empty. An empty day
            ' text also skips the check, so a blank day is accepted here.
            If Not txtFromSearchDay.Modified OrElse txtFromSearchMonth.DisplayText.Equals(String.Empty) Then
                Exit Try
            End If
            If Not txtFromSearchDay.DisplayText.Equals(String.Empty) Then
                Dim iReturn As Integer
                iReturn = denpyoErrorCheckLogic.CheckHiduke(Me.UserContext, uclFromMonth.Value, uclToMonth.Value, Me.myDataHolder.KiKbn, txtFromSearchMonth.Value, txtFromSearchDay.Value)

                Select Case iReturn
                    ' Only a result of 0 clears the day's error mark; results 1 and 2 set an error
                    ' mark on the month or the day instead.
                    Case 0
                        txtFromSearchDay.ClearError()
                    Case 1 '日付が処理月度判定
                        ' Focus passes through uclSearchMonth, the error is marked on the month
                        ' box, the message is shown, and focus then returns to the month box.
                        ' e.Cancel is not set, so validation of the day still completes.
                        Me.uclSearchMonth.Focus()
                        txtFromSearchMonth.SetError()
                        UIUtil.ShowMessage(Me.UserContext, "Zai_Err_SyoriTsukiHanni", "", "", "", "", "", "")
                        Me.txtFromSearchMonth.Focus()

                        Exit Try
                    Case 2 '日付が存否チェック
                        ' A month that does not exist in the period is reported on the month box.
                        ' A month that exists means the day itself is wrong, so the day gets the
                        ' error and e.Cancel keeps focus from leaving it. Either way an error
                        ' message is shown.
                        Dim Exist As Boolean = tsukisuLogic.HasTsukiInputCheck(Me.UserContext, Me.myDataHolder.KiKbn, txtFromSearchMonth.Value)

                        If Not Exist Then
                            uclSearchMonth.Focus()
                            txtFromSearchMonth.SetError()
                            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_Date", "", "", "", "", "", "")
                            Me.txtFromSearchMonth.Focus()

                            Exit Try
                        End If

                        If Exist Then
                            e.Cancel = True
                            Me.uclSearchMonth.Focus()
                            txtFromSearchDay.SetError()
                            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_Date", "", "", "", "", "", "")
                            Me.txtFromSearchDay.Focus()

                            Exit Try
                        End If
                End Select
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("日付(自)日を検証する時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' If the month box is marked in error, the day's Modified flag is left set, so the next
    ''' Validating call on the day checks the pair again.
    ''' </summary>
    Private Sub txtFromSearchDay_Validated(sender As Object, e As EventArgs) Handles txtFromSearchDay.Validated
        Try
            If Me.txtFromSearchMonth.IsError Then Exit Try

            If Not txtFromSearchDay.Modified Then
                Exit Try
            End If
            Me.txtFromSearchDay.Modified = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("日付(自)日を検証した後に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors the "from" month handler: a changed "to" month marks the "to" day as modified so its
    ''' Validating handler rechecks the pair.
    ''' </summary>
    Private Sub txtToSearchMonth_Validated(sender As Object, e As EventArgs) Handles txtToSearchMonth.Validated
        Try
            If Not txtToSearchMonth.Modified Then
                Exit Try
            End If
            Me.txtToSearchDay.Modified = True
            Me.txtToSearchMonth.Modified = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("日付(至)月を検証した後に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Example: with "from" month 4 and an empty "to" month, leaving with the Right key sets the
    ''' "to" month to 4. A typed "to" month is never overwritten.
    ''' </summary>
    Private Sub txtToSearchMonth_KeyExit(sender As Object, e As KeyExitEventArgs) Handles txtToSearchMonth.KeyExit
        Try
            If e.Key = ExitKeys.Right AndAlso Me.txtToSearchMonth.DisplayText.Equals(String.Empty) Then
                Me.txtToSearchMonth.DBValue = Me.txtFromSearchMonth.DBValue
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("日付(至)月からキー押下でフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Same check as the "from" day, applied to the "to" month/day pair. CheckHiduke still receives
    ''' both period controls, so the "to" date is checked against the same period range.
    ''' </summary>
    Private Sub txtToSearchDay_Validating(sender As Object, e As CancelEventArgs) Handles txtToSearchDay.Validating
        Try
            Dim denpyoErrorCheckLogic As New ZaiSwShiwakeDenpyoErrCheckLogicGW
            Dim tsukisuLogic As New ZaiFwTsukisuCalcLogicGW

            ' No check runs when the day was not modified or the "to" month is empty, and an empty
            ' day text is accepted without calling CheckHiduke.
            If Not txtToSearchDay.Modified OrElse txtToSearchMonth.DisplayText.Equals(String.Empty) Then
                Exit Try
            End If
            If Not txtToSearchDay.DisplayText.Equals(String.Empty) Then
                Dim iReturn As Integer
                iReturn = denpyoErrorCheckLogic.CheckHiduke(Me.UserContext, uclFromMonth.Value, uclToMonth.Value, Me.myDataHolder.KiKbn, txtToSearchMonth.Value, txtToSearchDay.Value)

                Select Case iReturn
                    Case 0
                        txtToSearchDay.ClearError()
                    Case 1 '日付が処理月度判定
                        ' The month is outside the processing range, so the month box gets the
                        ' error and focus ends there without cancelling validation of the day.
                        Me.uclSearchMonth.Focus()
                        txtToSearchMonth.SetError()
                        UIUtil.ShowMessage(Me.UserContext, "Zai_Err_SyoriTsukiHanni", "", "", "", "", "", "")
                        Me.txtToSearchMonth.Focus()

                        Exit Try
                    Case 2 '日付が存否チェック
                        ' As on the "from" side, only the branch where the month exists cancels
                        ' validation and keeps focus on the day; the other branch marks the month
                        ' instead.
                        Dim Exist As Boolean = tsukisuLogic.HasTsukiInputCheck(Me.UserContext, Me.myDataHolder.KiKbn, txtToSearchMonth.Value)

                        If Not Exist Then
                            uclSearchMonth.Focus()
                            txtToSearchMonth.SetError()
                            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_Date", "", "", "", "", "", "")
                            Me.txtToSearchMonth.Focus()

                            Exit Try
                        End If

                        If Exist Then
                            e.Cancel = True
                            Me.uclSearchMonth.Focus()
                            txtToSearchDay.SetError()
                            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_Date", "", "", "", "", "", "")
                            Me.txtToSearchDay.Focus()

                            Exit Try
                        End If
                End Select
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("日付(至)日を検証する時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' The day's Modified flag is left set while the "to" month is in error, so the pair is
    ''' validated again on the next pass.
    ''' </summary>
    Private Sub txtToSearchDay_Validated(sender As Object, e As EventArgs) Handles txtToSearchDay.Validated
        Try
            If txtToSearchMonth.IsError Then Exit Try

            If Not txtToSearchDay.Modified Then
                Exit Try
            End If
            Me.txtToSearchDay.Modified = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("日付(至)日を検証した後に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Copies the "from" day into an empty "to" day on a Right-key exit, completing a single-day
    ''' range. For example, from 4/15 with an empty "to" day gives 15 for the "to" day.
    ''' </summary>
    Private Sub txtToSearchDay_KeyExit(sender As Object, e As KeyExitEventArgs) Handles txtToSearchDay.KeyExit
        Try
            If e.Key = ExitKeys.Right AndAlso Me.txtToSearchDay.DisplayText.Equals(String.Empty) Then
                Me.txtToSearchDay.DBValue = Me.txtFromSearchDay.DBValue
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("日付(至)日からキー押下でフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' A Right-key exit from an empty "from" slip number clears both slip number boxes and their
    ''' error marks, then skips the "to" box by focusing the subject code.
    ''' </summary>
    Private Sub txtFromSearchDenpyoNumber_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtFromSearchDenpyoNumber.KeyExit
        Try
            If e.Key = ExitKeys.Right AndAlso Me.txtFromSearchDenpyoNumber.DisplayText.Equals(String.Empty) Then
                Me.txtFromSearchDenpyoNumber.Clear()
                Me.txtToSearchDenpyoNumber.Clear()
                Me.txtFromSearchDenpyoNumber.ClearError()
                Me.txtToSearchDenpyoNumber.ClearError()
                Me.uclFromSearchKamokuHojoCode.Focus()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("伝票番号(自)からキー押下でフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Copies the "from" slip number into an empty "to" box, so one Right key press searches a
    ''' single slip number.
    ''' </summary>
    Private Sub txtToSearchDenpyoNumber_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtToSearchDenpyoNumber.KeyExit
        Try
            If e.Key = ExitKeys.Right AndAlso Me.txtToSearchDenpyoNumber.DisplayText.Equals(String.Empty) Then
                Me.txtToSearchDenpyoNumber.DBValue = Me.txtFromSearchDenpyoNumber.DBValue
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("伝票番号(至)からキー押下でフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Turns on the guide while the "from" subject/sub-code control has focus; the Leave handler
    ''' turns it off again.
    ''' </summary>
    Private Sub uclFromSearchKamokuHojoCode_Enter(sender As Object, e As EventArgs) Handles uclFromSearchKamokuHojoCode.Enter
        Try
            Me.EnabledFunction_Guide()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("(検索元帳指示)相手科目(自)にフォーカスする時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' A KamokuCode of -1 means no subject is entered. In that case a Right-key exit resets the
    ''' subject and sub-code internal IDs of both range controls to -1, then skips to the "from"
    ''' department code.
    ''' </summary>
    Private Sub uclFromSearchKamokuHojoCode_KamokuKeyExit(sender As Object, e As KeyExitEventArgs) Handles uclFromSearchKamokuHojoCode.KamokuKeyExit
        Try
            If e.Key = ExitKeys.Right AndAlso Me.uclFromSearchKamokuHojoCode.KamokuCode = -1 Then
                Me.uclFromSearchKamokuHojoCode.SetKamokuNaibuIDDBValue(-1)
                Me.uclFromSearchKamokuHojoCode.SetHojoNaibuIDDBValue(-1)
                Me.uclToSearchKamokuHojoCode.SetKamokuNaibuIDDBValue(-1)
                Me.uclToSearchKamokuHojoCode.SetHojoNaibuIDDBValue(-1)
                Me.uclFromSearchBumonCode.Focus()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("相手科目(自) 科目コードからキー押下でフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' The "to" subject control is usable only when the "from" control has a sub-code internal ID
    ''' other than 0. With ID 0 the "to" control is disabled and reset to -1, and if it had focus,
    ''' focus moves past it because a disabled control cannot hold focus.
    ''' </summary>
    Private Sub uclFromSearchKamokuHojoCode_Leave(sender As Object, e As EventArgs) Handles uclFromSearchKamokuHojoCode.Leave
        Try
            If Me.uclFromSearchKamokuHojoCode.GetHojoNaibuID = 0 Then
                If Me.uclToSearchKamokuHojoCode.Enabled Then
                    Me.uclToSearchKamokuHojoCode.Enabled = False
                    Me.uclToSearchKamokuHojoCode.SetKamokuNaibuIDDBValue(-1)
                    Me.uclToSearchKamokuHojoCode.SetHojoNaibuIDDBValue(-1)
                    If Me.ActiveControl Is Me.uclToSearchKamokuHojoCode Then
                        Me.SelectNextControl(Me.uclToSearchKamokuHojoCode, True, True, True, True)
                    End If
                End If
            Else
                ' Re-enables the "to" control when a "from" sub-code is present. Focus moves to
                ' the next control only when a "from" subject is set, that is, its internal ID is
                ' not -1.
                If Not Me.uclToSearchKamokuHojoCode.Enabled Then
                    Me.uclToSearchKamokuHojoCode.Enabled = True
                    If Me.uclFromSearchKamokuHojoCode.GetKamokuNaibuID <> -1 Then
                        Me.SelectNextControl(Me.uclFromSearchKamokuHojoCode, True, True, True, True)
                    End If
                End If
            End If

            ' Turns off the guide after the range has been enabled or reset, whichever branch ran.
            Me.DisabledFunction_Guide()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("(検索元帳指示)相手科目(自)からフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' After a guide pick, focus moves to the next control, the same as after manual entry.
    ''' </summary>
    Private Sub uclFromSearchKamokuHojoCode_GuideSelected() Handles uclFromSearchKamokuHojoCode.GuideSelected
        Try
            Me.SelectNextControl(Me.uclFromSearchKamokuHojoCode, True, True, True, True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("(検索元帳指示)相手科目(自)でポップアップガイドを選択した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
        End Try
    End Sub

    Private Sub uclToSearchKamokuHojoCode_Enter(sender As Object, e As EventArgs) Handles uclToSearchKamokuHojoCode.Enter
        Try
            Me.EnabledFunction_Guide()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("(検索元帳指示)相手科目(至)にフォーカスする時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Fills an empty "to" subject from the "from" subject, copying both subject code and sub-code.
    ''' It does nothing when the "from" subject is also empty (-1).
    ''' </summary>
    Private Sub uclToSearchKamokuHojoCode_KamokuKeyExit(sender As Object, e As KeyExitEventArgs) Handles uclToSearchKamokuHojoCode.KamokuKeyExit
        Try
            If e.Key = ExitKeys.Right AndAlso Me.uclToSearchKamokuHojoCode.KamokuCode = -1 AndAlso Me.uclFromSearchKamokuHojoCode.KamokuCode <> -1 Then
                Me.uclToSearchKamokuHojoCode.KamokuCode = Me.uclFromSearchKamokuHojoCode.KamokuCode
                Me.uclToSearchKamokuHojoCode.HojoCode = Me.uclFromSearchKamokuHojoCode.HojoCode
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("相手科目(至)科目コードからキー押下でフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Copies the "from" sub-code into an empty "to" sub-code only when both controls hold the same
    ''' subject code, so the copied sub-code always belongs to that subject.
    ''' </summary>
    Private Sub uclToSearchKamokuHojoCode_HojoKeyExit(sender As Object, e As KeyExitEventArgs) Handles uclToSearchKamokuHojoCode.HojoKeyExit
        Try
            If e.Key = ExitKeys.Right AndAlso Me.uclToSearchKamokuHojoCode.HojoCode.Equals(String.Empty) AndAlso Me.uclFromSearchKamokuHojoCode.KamokuCode = Me.uclToSearchKamokuHojoCode.KamokuCode Then
                Me.uclToSearchKamokuHojoCode.HojoCode = Me.uclFromSearchKamokuHojoCode.HojoCode
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("相手科目(至) 補助コードからキー押下でフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Turns off the guide turned on by the Enter handler of the "to" subject control.
    ''' </summary>
    Private Sub uclToSearchKamokuHojoCode_Leave(sender As Object, e As EventArgs) Handles uclToSearchKamokuHojoCode.Leave
        Try
            Me.DisabledFunction_Guide()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("(検索元帳指示)相手科目(至)からフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' After a guide pick in the "to" subject control, focus moves to the next tab stop.
    ''' </summary>
    Private Sub uclToSearchKamokuHojoCode_GuideSelected() Handles uclToSearchKamokuHojoCode.GuideSelected
        Try
            Me.SelectNextControl(Me.uclToSearchKamokuHojoCode, True, True, True, True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("(検索元帳指示)相手科目(至)でポップアップガイドを選択した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Turns on the guide while the "from" department code in the search conditions has focus, the
    ''' same as the other code controls.
    ''' </summary>
    Private Sub uclFromSearchBumonCode_Enter(sender As Object, e As EventArgs) Handles uclFromSearchBumonCode.Enter
        Try
            Me.EnabledFunction_Guide()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("(検索元帳指示)相手部門(自)にフォーカスする時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
        End Try
    End Sub

#End Region

End Class
