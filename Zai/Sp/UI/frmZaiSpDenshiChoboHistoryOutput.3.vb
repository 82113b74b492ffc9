' Holds the search-condition logic of a print-instruction form. A service gateway fills the
' user-ID combo with an "all" entry followed by one entry per returned user. Key-exit handlers and
' SetOtherSearchDate copy or clear values between paired from/to fields, and IsValidForm later
' checks those same controls before output. Every validation failure goes through
' ValidateErrorProcess, which closes the progress display, shows the message by ID and moves focus
' to the field at fault. The radio-button handler enables the history-date panel only while
' history search is chosen, and the two month controls share the month-counter gateway calls.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.CSV
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports GrapeCity.Win.Input

Partial Public Class frmZaiSpDenshiChoboHistoryOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

#Region " 共通 "
    ''' <summary>
    ''' Set combo ユーザーID
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetCombo_SerchUserID()
        ' The result must contain a table named "SousaUserList" with a "UserID" column, or the
        ' loop below fails on the missing table or column.
        Dim dataSet As DataSet = New Zai.Sp.UI.ServiceGateway.ZaiSpDenshiChoboLogicGW().SelectSousaUserList(Me.UserContext)

        Dim dataRow As DataRow
        Dim cbo_i As Integer

        ' Item values are positions, not user IDs: "全て" is 0 and users follow as 1, 2, 3… in row
        ' order. With three returned rows the values are 0 to 3, and the user ID exists only in
        ' Content.
        Dim item As New ComboItem()
        item.Content = "全て"
        item.Value = 0
        cboSearchUserID.Items.Add(item)
        cbo_i = 1
        For Each dataRow In dataSet.Tables("SousaUserList").Rows

            item = New ComboItem()
            ' A null UserID cell is passed through NullReplace.NStr before it becomes the item
            ' text.
            item.Content = NullReplace.NStr(dataRow("UserID"))
            item.Value = cbo_i
            cboSearchUserID.Items.Add(item)
            cbo_i = cbo_i + 1
        Next

        ' The "全て" entry is selected by default, so an untouched combo means every user.
        cboSearchUserID.SelectedIndex = 0

        ' The items hold only the copied text and integers, so the DataSet can be disposed once
        ' the loop ends.
        dataSet.Dispose()
    End Sub

    ''' <summary>
    ''' Function 変更処理
    ''' </summary>
    ''' <param name="value"></param>
    ''' <remarks></remarks>
    Private Sub SetFunctionEnabled(ByVal value As Boolean)
        ' True shows both labels and enables SF2 and SF3. False blanks the labels and disables the
        ' keys, so they neither appear nor act.
        With MyBase.uclFunction
            .SF2KeyText = If(value, "案内前進", String.Empty)
            .SF3KeyText = If(value, "案内後退", String.Empty)
            .SF2Enabled = value
            .SF3Enabled = value
        End With
    End Sub

    ''' <summary>
    ''' スクロールボタン処理
    ''' </summary>
    ''' <param name="value">表示用データの活性状態</param>
    ''' <remarks></remarks>
    Private Sub PageScroll_OutputMonth(ByVal value As Boolean)
        ' Select Case True takes the first matching case, so only the month control that has focus
        ' scrolls. If neither has focus, nothing happens, and value is passed to PageScroll
        ' unchanged.
        Select Case True
            Case (Me.ActiveControl Is Me.uclFromOutputMonth)   '対象月(自)
                Me.uclFromOutputMonth.PageScroll(value)
            Case (Me.ActiveControl Is Me.uclToOutputMonth)    '対象月(至)
                Me.uclToOutputMonth.PageScroll(value)
        End Select
    End Sub

    ''' <summary>
    ''' 必須入力チェック
    ''' </summary>
    ''' <returns>True:必須入力OK / False:必須入力NG</returns>
    ''' <remarks></remarks>
    Private Function IsValidForm() As Boolean
        ' All error marks are cleared first, so marks from an earlier run do not linger. Each
        ' check below marks one control and returns at the first failure, so at most one field is
        ' marked.
        Me.uclFromOutputMonth.ClearError()
        Me.uclToOutputMonth.ClearError()
        Me.txtFromSerialNumber.ClearError()
        Me.txtToSerialNumber.ClearError()
        Me.txtOtherSearchFromMonth.ClearError()
        Me.txtOtherSearchFromDay.ClearError()
        Me.txtOtherSearchToMonth.ClearError()
        Me.txtOtherSearchToDay.ClearError()
        Me.txtOtherSearchKingakuFrom.ClearError()
        Me.txtOtherSearchKingakuTo.ClearError()
        Me.txtFromSearchDate.ClearError()
        Me.txtToSearchDate.ClearError()
        ' The month and serial-number checks are skipped when the kind column of the first
        ' report-list row is LayoutRegister. The history and other-search checks still run in that
        ' case.
        If Me.ReportListSheet(0, ColumnShurui.PrintShijiShurui) <> PrintShijiShurui.LayoutRegister Then
            '対象月(自・至)
            If Me.uclFromOutputMonth.Value Is Nothing Then
                ValidateErrorProcess("Zai_Err_TsukiHanni", Me.uclFromOutputMonth)
                Me.uclFromOutputMonth.SetError()
                Return False
            End If

            With Me.uclFromOutputMonth
                ' The month must pass the gateway check for the current period kind and the
                ' journal input start month; otherwise the fiscal-year range error is shown.
                If Not Me.TsukisuCalcLogicGW.HasTsukiInputCheckDBLess(Me.UserContext, .KiKbn, .Value, Me.GetShiwakeInputKaishiTsuki) Then
                    ValidateErrorProcess("Zai_Err_JigyonendoHanni", Me.uclFromOutputMonth)
                    Me.uclFromOutputMonth.SetError()
                    Return False
                End If
            End With

            If Me.uclToOutputMonth.Value Is Nothing Then
                ValidateErrorProcess("Zai_Err_TsukiHanni", Me.uclToOutputMonth)
                Me.uclToOutputMonth.SetError()
                Return False
            End If

            With Me.uclToOutputMonth
                If Not Me.TsukisuCalcLogicGW.HasTsukiInputCheckDBLess(Me.UserContext, .KiKbn, .Value, Me.GetShiwakeInputKaishiTsuki) Then
                    ValidateErrorProcess("Zai_Err_JigyonendoHanni", Me.uclToOutputMonth)
                    Me.uclToOutputMonth.SetError()
                    Return False
                End If
            End With

            ' The months are compared by their month counts, not by their raw values. For example,
            ' a From count of 5 and a To count of 3 flags the To month.
            If Me.uclFromOutputMonth.GetTsukisu > Me.uclToOutputMonth.GetTsukisu Then
                ValidateErrorProcess("Zai_Err_JiOver", Me.uclToOutputMonth)
                Me.uclToOutputMonth.SetError()
                Return False
            End If

            ' Serial numbers are checked only when the range option is on. Both ends are then
            ' required, and they are compared by CalculateValue.
            If Me.optRangeSerialNumber.Checked Then
                '整理番号(自)ー(至)が存在しない場合
                If Me.txtFromSerialNumber.Value Is Nothing Then
                    ValidateErrorProcess("Zai_Err_IchirenBangoNashi", Me.txtFromSerialNumber)
                    Me.txtFromSerialNumber.SetError()
                    Return False
                End If

                If Me.txtToSerialNumber.Value Is Nothing Then
                    ValidateErrorProcess("Zai_Err_IchirenBangoNashi", Me.txtToSerialNumber)
                    Me.txtToSerialNumber.SetError()
                    Return False
                End If

                If Me.txtFromSerialNumber.CalculateValue > Me.txtToSerialNumber.CalculateValue Then
                    ValidateErrorProcess("Zai_Err_JiOver", Me.txtToSerialNumber)
                    Me.txtToSerialNumber.SetError()
                    Return False
                End If
            End If
        End If

        ' The history dates must be both filled or both empty. A single filled date flags the
        ' missing side.
        If Me.optDoSearchHistory.Checked Then
            '履歴検索処理'
            '操作日付(自)  or(/and) 操作日付(至)のどちらの入力がされていない場合
            If Me.txtFromSearchDate.Value = Nothing AndAlso Me.txtToSearchDate.Value <> Nothing Then
                ValidateErrorProcess("Zai_Err_Date", Me.txtFromSearchDate)
                Me.txtFromSearchDate.SetError()
                Return False
            End If

            If Me.txtFromSearchDate.Value <> Nothing AndAlso Me.txtToSearchDate.Value = Nothing Then
                ValidateErrorProcess("Zai_Err_Date", Me.txtToSearchDate)
                Me.txtToSearchDate.SetError()
                Return False
            End If

            ' This check is reached only when both dates are filled or both are empty, and it
            ' flags To when From is later.
            If Me.txtFromSearchDate.Value > Me.txtToSearchDate.Value Then
                ValidateErrorProcess("Zai_Err_JiOver", Me.txtToSearchDate)
                Me.txtToSearchDate.SetError()
                Return False
            End If
        End If

        If (Me.optOtherSearch1.Checked = True) Then
            ' The period kind is taken from the From month control and used for both date
            ' conversions.
            Dim kiKbn As ZaiFwConst.KiKbn = Me.uclFromOutputMonth.KiKbn
            ' The date checks run only when at least one of the four fields is filled. All four
            ' are then required, checked in the order From month, From day, To month, To day, so
            ' the first gap is the one flagged.
            If Me.txtOtherSearchFromMonth.Value IsNot Nothing OrElse
               Me.txtOtherSearchFromDay.Value IsNot Nothing OrElse
               Me.txtOtherSearchToMonth.Value IsNot Nothing OrElse
               Me.txtOtherSearchToDay.Value IsNot Nothing Then

                '日付開始(自)必須チェック
                If Me.txtOtherSearchFromMonth.Value Is Nothing Then
                    ValidateErrorProcess("Zai_Err_Date", Me.txtOtherSearchFromMonth)
                    Me.txtOtherSearchFromMonth.SetError()
                    Return False
                ElseIf Me.txtOtherSearchFromDay.Value Is Nothing Then
                    ValidateErrorProcess("Zai_Err_Date", Me.txtOtherSearchFromDay)
                    Me.txtOtherSearchFromDay.SetError()
                    Return False
                ElseIf Me.txtOtherSearchToMonth.Value Is Nothing Then
                    ValidateErrorProcess("Zai_Err_Date", Me.txtOtherSearchToMonth)
                    Me.txtOtherSearchToMonth.SetError()
                    Return False
                ElseIf Me.txtOtherSearchToDay.Value Is Nothing Then
                    ValidateErrorProcess("Zai_Err_Date", Me.txtOtherSearchToDay)
                    Me.txtOtherSearchToDay.SetError()
                    Return False
                End If

                ' The month/day pair is converted to a month count. A result of 0 means the
                ' conversion failed and is treated as an invalid date.
                Dim dateFrom As Integer = Me.TsukisuCalcLogicGW.ConvertGappiToTsukisuDBLess(Me.UserContext, kiKbn,
                                                                                            NullReplace.NInt(Me.txtOtherSearchFromMonth.CalculateValue), NullReplace.NInt(Me.txtOtherSearchFromDay.CalculateValue), Me.GetShiwakeInputKaishiTsuki)
                If dateFrom = 0 Then
                    ValidateErrorProcess("Zai_Err_Date", Me.txtOtherSearchFromMonth)
                    Me.txtOtherSearchFromMonth.SetError()
                    Return False
                End If
                Dim dateTo As Integer = Me.TsukisuCalcLogicGW.ConvertGappiToTsukisuDBLess(Me.UserContext, kiKbn,
                                                                                          NullReplace.NInt(Me.txtOtherSearchToMonth.CalculateValue), NullReplace.NInt(Me.txtOtherSearchToDay.CalculateValue), Me.GetShiwakeInputKaishiTsuki)
                If dateTo = 0 Then
                    ValidateErrorProcess("Zai_Err_Date", Me.txtOtherSearchToMonth)
                    Me.txtOtherSearchToMonth.SetError()
                    Return False
                End If
                ' Both converted dates must fall within the target month range, and From must not
                ' exceed To. For example, with target counts 4 to 6, a From date with count 3
                ' fails the first branch, and a To date with count 7 fails the fourth.
                Dim countFrom As Integer = Me.uclFromOutputMonth.GetTsukisu
                Dim countTo As Integer = Me.uclToOutputMonth.GetTsukisu
                If countFrom > dateFrom Then
                    ValidateErrorProcess("Zai_Err_SyoriTsukiHanni", Me.txtOtherSearchFromMonth)
                    Me.txtOtherSearchFromMonth.SetError()
                    Return False
                ElseIf countTo < dateFrom Then
                    ValidateErrorProcess("Zai_Err_SyoriTsukiHanni", Me.txtOtherSearchFromMonth)
                    Me.txtOtherSearchFromMonth.SetError()
                    Return False
                ElseIf countFrom > dateTo Then
                    ValidateErrorProcess("Zai_Err_SyoriTsukiHanni", Me.txtOtherSearchToMonth)
                    Me.txtOtherSearchToMonth.SetError()
                    Return False
                ElseIf countTo < dateTo Then
                    ValidateErrorProcess("Zai_Err_SyoriTsukiHanni", Me.txtOtherSearchToMonth)
                    Me.txtOtherSearchToMonth.SetError()
                    Return False
                ElseIf dateFrom > dateTo Then
                    ValidateErrorProcess("Zai_Err_JiOver", Me.txtOtherSearchToMonth)
                    Me.txtOtherSearchToMonth.SetError()
                    Return False
                Else
                    ' Equal month counts pass the branches above, so the DateTime values returned
                    ' for the same month/day inputs are compared as a second ordering check.
                    Dim tsukiFrom As DateTime = Me.TsukisuCalcLogicGW.ConvertGappiToNengetsuDBLess(Me.UserContext, kiKbn,
                                                                                                   NullReplace.NInt(Me.txtOtherSearchFromMonth.CalculateValue), NullReplace.NInt(Me.txtOtherSearchFromDay.CalculateValue), Me.GetShiwakeInputKaishiTsuki)
                    Dim tsukiTo As DateTime = Me.TsukisuCalcLogicGW.ConvertGappiToNengetsuDBLess(Me.UserContext, kiKbn,
                                                                                                 NullReplace.NInt(Me.txtOtherSearchToMonth.CalculateValue), NullReplace.NInt(Me.txtOtherSearchToDay.CalculateValue), Me.GetShiwakeInputKaishiTsuki)
                    If tsukiFrom > tsukiTo Then
                        ValidateErrorProcess("Zai_Err_JiOver", Me.txtOtherSearchToMonth)
                        Me.txtOtherSearchToMonth.SetError()
                        Return False
                    End If
                End If
            End If
            ' The amounts must be both filled or both empty, and only after that is From compared
            ' with To by CalculateValue.
            If Me.txtOtherSearchKingakuFrom.Value IsNot Nothing AndAlso Me.txtOtherSearchKingakuTo.Value Is Nothing Then
                ValidateErrorProcess("Zai_Err_DenpyoKingaku", Me.txtOtherSearchKingakuTo)
                Me.txtOtherSearchKingakuTo.SetError()
                Return False
            ElseIf Me.txtOtherSearchKingakuTo.Value IsNot Nothing AndAlso Me.txtOtherSearchKingakuFrom.Value Is Nothing Then
                ValidateErrorProcess("Zai_Err_DenpyoKingaku", Me.txtOtherSearchKingakuFrom)
                Me.txtOtherSearchKingakuFrom.SetError()
                Return False
            ElseIf Me.txtOtherSearchKingakuFrom.CalculateValue > Me.txtOtherSearchKingakuTo.CalculateValue Then
                ValidateErrorProcess("Zai_Err_JiOver", Me.txtOtherSearchKingakuTo)
                Me.txtOtherSearchKingakuTo.SetError()
                Return False
            End If
        End If

        Return True
    End Function

    ''' <summary>
    ''' 入力エラー時のメッセージ表示とフォーカス移動
    ''' </summary>
    ''' <param name="messageID"></param>
    ''' <param name="setFocusControl"></param>
    ''' <remarks></remarks>
    Private Sub ValidateErrorProcess(ByVal messageID As String, ByVal setFocusControl As Control)
        ' The message ID is shown with six empty arguments, and focus then moves to the given
        ' control so the user lands on the field to correct.
        CloseProgress()
        UIUtil.ShowMessage(Me.UserContext, messageID, "", "", "", "", "", "")
        setFocusControl.Focus()
    End Sub
#Region "入力チェック Validate　Event"
    ''' <summary>
    ''' Leaving an empty From month with the right arrow clears the other three date fields and
    ''' moves focus past To day. IsValidForm then sees all four empty and skips the date checks.
    ''' </summary>
    Private Sub txtOtherSearchFromMonth_KeyExit(sender As Object, e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtOtherSearchFromMonth.KeyExit
        Try
            If e.Key = GrapeCity.Win.Input.ExitKeys.Right Then
                If Me.txtOtherSearchFromMonth.Value Is Nothing Then
                    Me.txtOtherSearchFromDay.Value = Nothing
                    Me.txtOtherSearchToMonth.Value = Nothing
                    Me.txtOtherSearchToDay.Value = Nothing
                    Me.SelectNextControl(Me.txtOtherSearchToDay, True, True, True, True)
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("日付 月(自)からキー入力によりフォーカスを移動時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Leaving From day with the right arrow copies both From fields into To, but only when both To
    ''' fields are empty. One entry then gives a single-day range without overwriting a To date
    ''' already typed.
    ''' </summary>
    Private Sub txtOtherSearchFromDay_KeyExit(sender As Object, e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtOtherSearchFromDay.KeyExit
        Try
            If e.Key = GrapeCity.Win.Input.ExitKeys.Right Then
                If Me.txtOtherSearchToMonth.Value Is Nothing AndAlso
                   Me.txtOtherSearchToDay.Value Is Nothing Then
                    Me.txtOtherSearchToMonth.Value = Me.txtOtherSearchFromMonth.Value
                    Me.txtOtherSearchToDay.Value = Me.txtOtherSearchFromDay.Value
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("日付(自)からキー入力によりフォーカスを移動時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' Leaving an empty From amount clears the To amount and the error marks on both fields, then
    ''' skips past To, so the amount check passes with both empty.
    ''' </summary>
    Private Sub txtOtherSearchKingakuFrom_KeyExit(sender As Object, e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtOtherSearchKingakuFrom.KeyExit
        Try
            If e.Key = GrapeCity.Win.Input.ExitKeys.Right Then
                If Me.txtOtherSearchKingakuFrom.Value Is Nothing Then
                    Me.txtOtherSearchKingakuTo.Clear()
                    Me.txtOtherSearchKingakuFrom.ClearError()
                    Me.txtOtherSearchKingakuTo.ClearError()
                    Me.SelectNextControl(Me.txtOtherSearchKingakuTo, True, True, True, True)
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("金額(自)からキー入力によりフォーカスを移動時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' An empty To amount takes the From amount, which gives a single-amount range.
    ''' </summary>
    Private Sub txtOtherSearchKingakuTo_KeyExit(sender As Object, e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtOtherSearchKingakuTo.KeyExit
        Try
            If e.Key = GrapeCity.Win.Input.ExitKeys.Right Then
                If Me.txtOtherSearchKingakuTo.Value Is Nothing Then
                    Me.txtOtherSearchKingakuTo.Value = Me.txtOtherSearchKingakuFrom.Value
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("金額(至)からキー入力によりフォーカスを移動時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region
#Region "チェックを変更処理"
    ''' <summary>
    ''' 履歴検索にてチェックを変更処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub optSearchHistory_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optDoSearchHistory.CheckedChanged, optDoNotSearchHistory.CheckedChanged
        Try
            ' Both radio buttons share this handler and each raises CheckedChanged when it
            ' changes. The one being unchecked returns here, so the panel is set once per switch.
            If Not DirectCast(sender, JalnorexRadioButton).Checked Then Return

            Select Case True
                Case (Me.optDoNotSearchHistory.Checked)    '履歴検索を行わない（日付の入力なし）
                    Me.pnlSearchHistorySetting.Enabled = False
                Case (Me.optDoSearchHistory.Checked)    '履歴検索を行う
                    Me.pnlSearchHistorySetting.Enabled = True
                ' If neither button is checked, the panel stays disabled.
                Case Else
                    Me.pnlSearchHistorySetting.Enabled = False
            End Select

        Catch ex As Exception
            UIUtil.ShowErrorMessage("履歴検索のチェックを変更時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region
#Region "入力から　ー　フォーカス移動"
    ''' <summary>
    ''' 操作日付(至)からキー入力によりフォーカスを移動処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtToSearchDate_KeyExit(sender As Object, e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtToSearchDate.KeyExit
        Try
            If e.Key = GrapeCity.Win.Input.ExitKeys.Right Then
                ' From is copied into To only when To holds no value and none of its era, year,
                ' month or day parts is flagged, so partly typed or invalid input in To is not
                ' overwritten.
                If Me.txtToSearchDate.DBValue Is System.DBNull.Value AndAlso
                    Not Me.txtToSearchDate.cmbEra.IsError AndAlso
                    Not Me.txtToSearchDate.cmbYear.IsError AndAlso
                    Not Me.txtToSearchDate.cmbMonth.IsError AndAlso
                    Not Me.txtToSearchDate.cmbDay.IsError AndAlso
                    True Then
                    Me.txtToSearchDate.DBValue = Me.txtFromSearchDate.DBValue
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("操作日付(至)からキー入力によりフォーカスを移動時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region
#End Region

    ''' <summary>
    ''' Fills the From or To month/day fields of the other search from a row's month. beforeTsuki is
    ''' the caller's record of the last month applied, so a repeated month causes no gateway call
    ''' and leaves the fields as the user may have edited them. A null row changes nothing.
    ''' </summary>
    Private Sub SetOtherSearchDate(ByVal selectRow As ZaiShiwakeMaisuData, ByVal isFrom As Boolean, ByRef beforeTsuki As Integer)

        If selectRow IsNot Nothing Then
            Dim pTsuki As Integer = NullReplace.NInt(selectRow.Tsuki)

            ' With beforeTsuki 4, a row with month 4 does nothing. A row with month 5 sets
            ' beforeTsuki to 5 before the lookup, so it stays 5 even if no date is returned.
            If beforeTsuki <> pTsuki Then
                beforeTsuki = pTsuki
                '基になった月度の初日日付をセット
                Dim baseDate As DateTime
                ' From takes the gateway's from-date for the month and To takes its to-date, both
                ' using the form's period kind and journal input start month.
                If isFrom Then
                    baseDate = Me.TsukisuCalcLogicGW.GetTsukiFromDateDBLess(Me.UserContext, Me.GetKiKbn, pTsuki, Me.GetShiwakeInputKaishiTsuki)
                Else
                    baseDate = Me.TsukisuCalcLogicGW.GetTsukiToDateDBLess(Me.UserContext, Me.GetKiKbn, pTsuki, Me.GetShiwakeInputKaishiTsuki)
                End If

                ' A default DateTime means no date was found, and the fields keep their current
                ' values.
                If baseDate <> Nothing Then
                    If isFrom Then
                        ' Month 13 is written as 13 rather than as the calendar month of the base
                        ' date, while the day still comes from the base date. For example, month
                        ' 13 with a base date in March gives 13 and that March day.
                        Me.txtOtherSearchFromMonth.Value = If(pTsuki = 13, 13, baseDate.Month)
                        Me.txtOtherSearchFromDay.Value = baseDate.Day
                    Else
                        Me.txtOtherSearchToMonth.Value = If(pTsuki = 13, 13, baseDate.Month)
                        Me.txtOtherSearchToDay.Value = baseDate.Day
                    End If
                End If
            End If
        End If
    End Sub

End Class
