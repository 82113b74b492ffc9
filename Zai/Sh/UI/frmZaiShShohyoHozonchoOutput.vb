' Gathers an output month range, a period selection, slip search conditions and several output
' options, then asks a service gateway for report data and passes it to the inherited print
' routine. The two output-division radio buttons set one KiKbn on both month editors and on the
' slip search control, so month checks and search conditions follow the selected period. A month
' editor passes its value to the slip search control's default months only when its Modified flag
' is set; guide selection sets that flag and the Validated handler clears it. Focus entering or
' leaving the month editors or the slip search turns the SF2/SF3 keys on or off, and those keys
' page-scroll whichever of the three controls is active. F9 validates the input, builds
' ZaiShShohyoHozonchoInputData and prints only when the result reports data.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI

''' <summary>
''' F6, SF2 and SF3 arrive as MyBase events, while F9, F12 and SF12 come from the uclFunction
''' control, which also holds the enabled state and captions for every key.
''' </summary>
Public Class frmZaiShShohyoHozonchoOutput
    Inherits Zai.Fw.Report.frmZaiFwPrintShijiBase

#Region "画面ロード"
    ''' <summary>
    ''' 画面ロード
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiShShohyoHozonchoOutput_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

        Catch ex As Exception
            ' Any exception raised while loading is reported and the form is then closed through
            ' CloseMe, so the screen does not stay open after a failed load.
            UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex)
            CloseMe()
        End Try
    End Sub
#End Region

#Region "出力区分が切り替わった時に例外が発生しました。"
    ''' <summary>
    ''' 出力区分が切り替わった時に例外が発生しました。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub optOutputKbn_CheckedChanged(sender As Object, e As EventArgs) Handles optOutputKbn1.CheckedChanged, optOutputKbn0.CheckedChanged
        Try
            ' CheckedChanged fires both for the button being unchecked and for the one being
            ' checked, so the early exit lets only the newly checked button apply its KiKbn.
            Dim rdo As JalnorexRadioButton = CType(sender, JalnorexRadioButton)
            If (rdo.Checked = False) Then Exit Sub

            ' Buttons are matched by Name: optOutputKbn0 maps to TOUKI and optOutputKbn1 to
            ' YOKUKI, and all three controls get the same value, so the month checks and slip
            ' search defaults match the selection.
            If (rdo.Name.Equals(Me.optOutputKbn0.Name)) Then
                Me.uclFromOutputMonth.KiKbn = ZaiFwConst.KiKbn.TOUKI
                Me.uclToOutputMonth.KiKbn = ZaiFwConst.KiKbn.TOUKI
                Me.uclDenpyoSearch.KiKbn = ZaiFwConst.KiKbn.TOUKI
            ElseIf (rdo.Name.Equals(Me.optOutputKbn1.Name)) Then
                Me.uclFromOutputMonth.KiKbn = ZaiFwConst.KiKbn.YOKUKI
                Me.uclToOutputMonth.KiKbn = ZaiFwConst.KiKbn.YOKUKI
                Me.uclDenpyoSearch.KiKbn = ZaiFwConst.KiKbn.YOKUKI
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力区分が切り替わった時に例外が発生しました。", ex)
        End Try
    End Sub
#End Region

#Region "出力月（自）が確定した後に例外が発生しました。"
    ''' <summary>
    ''' 出力月（自）が確定した後に例外が発生しました。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclFromOutputMonth_Validated(sender As Object, e As EventArgs) Handles uclFromOutputMonth.Validated
        Try
            ' When Modified is False the handler does nothing, so validating an unchanged value
            ' again does not overwrite the slip search's default from-month.
            If (Not Me.uclFromOutputMonth.Modified) Then Exit Sub

            ' The editor's own KiKbn is passed along with the month, so the slip search works out
            ' its default for the same period that the editor uses.
            Me.uclDenpyoSearch.SetDefaultFromMonth(Me.uclFromOutputMonth.KiKbn, Framework.Library.NullReplace.NInt(Me.uclFromOutputMonth.Value))

            ' Clearing the flag stops later Validated events from applying the default again until
            ' the next change.
            Me.uclFromOutputMonth.Modified = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月（自）が確定した後に例外が発生しました。", ex)
        End Try
    End Sub
#End Region

#Region "出力月（自）でポップアップガイドを選択した時に例外が発生しました。"
    ''' <summary>
    ''' 出力月（自）でポップアップガイドを選択した時に例外が発生しました。
    ''' </summary>
    ''' <param name="SelectData"></param>
    ''' <remarks></remarks>
    Private Sub uclFromOutputMonth_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclFromOutputMonth.GuideSelected
        Try
            'フォーカスイベントによる値のセット制御
            Me.uclFromOutputMonth.Modified = True
            ' Moving focus forward makes the editor validate, and its Validated handler then finds
            ' Modified set and pushes the chosen month into the slip search control.
            Me.SelectNextControl(Me.uclFromOutputMonth, True, True, True, True)
            Exit Sub
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月（自）でポップアップガイドを選択した時に例外が発生しました。", ex)
        End Try
    End Sub
#End Region

#Region "出力月（至）が確定した後に例外が発生しました。"
    ''' <summary>
    ''' 出力月（至）が確定した後に例外が発生しました。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclToOutputMonth_Validated(sender As Object, e As EventArgs) Handles uclToOutputMonth.Validated
        Try
            If (Not Me.uclToOutputMonth.Modified) Then Exit Sub

            ' Follows the same flow as the from-month handler but calls SetDefaultToMonth, again
            ' only when Modified is set, and clears the flag afterwards.
            Me.uclDenpyoSearch.SetDefaultToMonth(Me.uclToOutputMonth.KiKbn, Framework.Library.NullReplace.NInt(Me.uclToOutputMonth.Value))

            Me.uclToOutputMonth.Modified = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月（至）が確定した後に例外が発生しました。", ex)
        End Try
    End Sub
#End Region

#Region "出力月（至）からキー押下でフォーカスが外れる時に例外が発生しました。"
    ''' <summary>
    ''' 出力月（至）からキー押下でフォーカスが外れる時に例外が発生しました。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclToOutputMonth_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclToOutputMonth.KeyExit
        Try
            ' Leaving an empty to-month with the Right key copies the from-month's DBValue, which
            ' gives a single-month range; leaving by any other key keeps the blank, and
            ' IsValidInputData then rejects it.
            If (e.Key = GrapeCity.Win.Input.ExitKeys.Right) Then
                If Me.uclToOutputMonth.DBValue Is System.DBNull.Value Then
                    Me.uclToOutputMonth.DBValue = Me.uclFromOutputMonth.DBValue
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月（至）からキー押下でフォーカスが外れる時に例外が発生しました。", ex)
        End Try
    End Sub
#End Region

#Region "出力月（至）でポップアップガイドを選択した時に例外が発生しました。"
    ''' <summary>
    ''' 出力月（至）でポップアップガイドを選択した時に例外が発生しました。
    ''' </summary>
    ''' <param name="SelectData"></param>
    ''' <remarks></remarks>
    Private Sub uclToOutputMonth_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclToOutputMonth.GuideSelected
        Try
            'フォーカスイベントによる値のセット制御
            Me.uclToOutputMonth.Modified = True
            ' Moving focus forward makes the to-month validate, so its Validated handler pushes
            ' the chosen month as the slip search's default to-month.
            Me.SelectNextControl(Me.uclToOutputMonth, True, True, True, True)
            Exit Sub
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月（至）でポップアップガイドを選択した時に例外が発生しました。", ex)
        End Try
    End Sub
#End Region

#Region "F6:出力様式を押下した時に例外が発生しました。"
    ''' <summary>
    ''' F6:出力様式を押下した時に例外が発生しました。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiShShohyoHozonchoOutput_F6KeyDown() Handles MyBase.F6KeyDown
        Try
            ' The style dialog opens modally with this form as its owner, and Using disposes it
            ' when it closes; nothing is read back from it here.
            Using frmZaiFw2PrintStyleInput As New Zai.Fw2.UI.frmZaiFw2PrintStyleInput()
                FormController.Instance.ShowDialog(frmZaiFw2PrintStyleInput, Me, Nothing)
            End Using

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F6:出力様式を押下した時に例外が発生しまし。", ex)
        End Try
    End Sub
#End Region

#Region "F9:出力開始実行時に例外が発生しました。"
    ''' <summary>
    ''' F9:出力開始実行時に例外が発生しました。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclFunction_F9KeyDown() Handles uclFunction.F9KeyDown
        Try
            'ファンクションが押下可能であればさらに処理
            If Not Me.uclFunction.F9Enabled Then Exit Sub

            'コントロールのチェックスロー問題への対応
            If Not Me.Validate() Then Exit Sub

            ShowProgress()

            ' IsValidInputData closes the progress display before each error message and reopens
            ' it only on success; every exit also passes through the Finally block's
            ' CloseProgress.
            If Not IsValidInputData() Then Exit Sub

            ' kiKbn and taishoKikan are set as a pair: optOutputKbn0 gives 1 with TOUKI and
            ' optOutputKbn1 gives 0 with YOKUKI. If neither button is checked, both keep their
            ' zero defaults.
            Dim kiKbn As Integer
            Dim taishoKikan As Zai.Fw.Data.ZaiFwConst.KiKbn
            If Me.optOutputKbn0.Checked Then
                kiKbn = 1
                taishoKikan = ZaiFwConst.KiKbn.TOUKI
            ElseIf Me.optOutputKbn1.Checked Then
                kiKbn = 0
                '画面から出力期区分
                taishoKikan = ZaiFwConst.KiKbn.YOKUKI
            End If
            ' The search data is built from the selected period and both month values, and
            ' ConvertSlipSearchData copies it into the Fw2 condition object, to which
            ' KessanShiwakeKbn and SortNumberKbn are then added.
            Dim searchData As ZaiSlipSearchData = Me.uclDenpyoSearch.GetSearchData(taishoKikan, Framework.Library.NullReplace.NInt(Me.uclFromOutputMonth.Value), Framework.Library.NullReplace.NInt(Me.uclToOutputMonth.Value))
            Dim jyokenData As Zai.Fw2.Data.ZaiFw2SearchJyokenData = New Zai.Fw2.Data.ZaiFw2SearchJyokenData()
            jyokenData.ConvertSlipSearchData(searchData)
            ' Each radio pair maps to "0" or "1". If neither button of a pair is checked, that
            ' property keeps whatever value the new object starts with.
            If Me.optKessanShiwake0.Checked Then
                jyokenData.KessanShiwakeKbn = "0"
            ElseIf Me.optKessanShiwake1.Checked Then
                jyokenData.KessanShiwakeKbn = "1"
            End If
            If Me.optOutputJunjo0.Checked Then
                jyokenData.SortNumberKbn = "0"
            ElseIf Me.optOutputJunjo1.Checked Then
                jyokenData.SortNumberKbn = "1"
            End If

            '帳票データクラス
            Dim inputData As New Zai.Sh.Data.ZaiShShohyoHozonchoInputData()
            inputData.SearchJyoken = jyokenData
            ' KiKbn travels as text, so the optOutputKbn0 selection is sent as "1" and
            ' optOutputKbn1 as "0".
            inputData.KiKbn = CStr(kiKbn)
            ' The range sent to the service uses GetTsukisu counts rather than the raw editor
            ' values; IsValidInputData has already rejected a to-count lower than the from-count.
            Dim taishoTsuki1 As Integer = Me.uclFromOutputMonth.GetTsukisu()
            Dim taishoTsuki2 As Integer = Me.uclToOutputMonth.GetTsukisu()
            inputData.TsukisuFrom = taishoTsuki1
            inputData.TsukisuTo = taishoTsuki2

            ' A blank or all-space start number becomes 1. Any other text goes through CInt, which
            ' throws on non-numeric input and ends in the catch below.
            If Not String.Empty.Equals(Me.txtOutputStartNumber.Text.Trim()) Then
                inputData.StartNumber = CInt(txtOutputStartNumber.Text)
            Else
                inputData.StartNumber = 1
            End If
            ' DetailNumber is set to "0", "1" or "2", one value per page-detail radio button.
            If Me.optPageMeisaiOutputCount0.Checked Then
                inputData.DetailNumber = "0"
            ElseIf Me.optPageMeisaiOutputCount1.Checked Then
                inputData.DetailNumber = "1"
            ElseIf Me.optPageMeisaiOutputCount2.Checked Then
                inputData.DetailNumber = "2"
            End If

            Dim dataService As New Sh.UI.ServiceGateway.ZaiShShohyoHozonchoOutputCreateLogicGW()
            Dim reportdata As Zai.Sh.Data.ZaiShShohyoHozonchoOutputResultData = dataService.CreateReportData(Me.UserContext, inputData)

            ' Progress closes before the no-data message is shown, and the Finally block calls
            ' CloseProgress again on every exit path.
            CloseProgress()

            'データが対象件数ではない場合、処理終了
            If reportdata.OutputDataFlg = False Then
                ' The message key comes first, and the six empty strings fill the message call's
                ' remaining arguments.
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_OutputNoData", "", "", "", "", "", "")
                Exit Sub
            End If
            Dim printInfo As PrintShijiDataInfo = New PrintShijiDataInfo()

            ' One job is registered under ZaiShShohyoHozonchoOutputEdit with the result data, and
            ' ReportStartCallingAuto starts output from it.
            printInfo.Add("ZaiShShohyoHozonchoOutputEdit", Nothing, reportdata)
            ReportStartCallingAuto(printInfo)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F9:出力開始実行時に例外が発生しました。", ex)
        Finally
            CloseProgress()
        End Try
    End Sub
#End Region

#Region "F12:終了実行時に例外が発生しました。"
    ''' <summary>
    ''' F12:終了実行時に例外が発生しました。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclFunction_F12KeyDown() Handles uclFunction.F12KeyDown
        Try
            ' F12 closes only this form, whereas SF12 below closes every form through
            ' FormController.
            If Me.uclFunction.F12Enabled Then
                Me.Close()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12:終了実行時に例外が発生しました。", ex)
        End Try
    End Sub
#End Region

#Region "SF2:終了実行時に例外が発生しました。"
    ''' <summary>
    ''' SF2:終了実行時に処理が発生しました。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MySF2KeyDown() Handles MyBase.SF2KeyDown

        Try
            If Not Me.uclFunction.SF2Enabled Then Exit Sub

            ' SF2, captioned 案内前進, passes True to PageScroll, and SF3 passes False. Only the
            ' focused control among the two month editors and the slip search scrolls; with focus
            ' anywhere else nothing happens.
            If Me.ActiveControl Is Me.uclFromOutputMonth Then		'自
                Me.uclFromOutputMonth.PageScroll(True)
            ElseIf Me.ActiveControl Is Me.uclToOutputMonth Then    '至
                Me.uclToOutputMonth.PageScroll(True)
            ElseIf Me.ActiveControl Is Me.uclDenpyoSearch Then
                Me.uclDenpyoSearch.PageScroll(True)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF2:終了実行時に例外が発生しました。", ex)
        End Try
    End Sub
#End Region

#Region "SF3:終了実行時に例外が発生しました。"
    ''' <summary>
    ''' SF3:終了実行時に処理が発生しました。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MySF3KeyDown() Handles MyBase.SF3KeyDown
        Try
            ' SF3Enabled is False whenever focus is outside the guide controls, because
            ' SetEnabledGuideFunction ties it to their Enter and Leave events.
            If Not Me.uclFunction.SF3Enabled Then Exit Sub

            If Me.ActiveControl Is Me.uclFromOutputMonth Then		'自
                Me.uclFromOutputMonth.PageScroll(False)
            ElseIf Me.ActiveControl Is Me.uclToOutputMonth Then    '至
                Me.uclToOutputMonth.PageScroll(False)
            ElseIf Me.ActiveControl Is Me.uclDenpyoSearch Then
                Me.uclDenpyoSearch.PageScroll(False)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF3:終了実行時に例外が発生しました。", ex)
        End Try
    End Sub
#End Region

#Region "SF12:全終了実行時に例外が発生しました。"
    ''' <summary>
    ''' SF12:全終了実行時に例外が発生しました。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF12KeyDown() Handles uclFunction.SF12KeyDown
        Try
            If Me.uclFunction.SF12Enabled Then
                'すべての画面を閉じる
                FormController.Instance.AllClose()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12:全終了実行時に例外が発生しました。", ex)
        End Try
    End Sub
#End Region

#Region "ZaiFwSlipSearchEnterにガイドを設定する"
    ''' <summary>
    ''' ZaiFwSlipSearchEnterにガイドを設定する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <param name="hasGuide"></param>
    ''' <remarks></remarks>
    Private Sub ZaiFwSlipSearchEnter(sender As Object, e As EventArgs, hasGuide As Boolean) Handles uclDenpyoSearch.ChildEnter
        ' ChildEnter and ChildLeave from the slip search turn the guide keys on and off in the
        ' same way the month editors' Enter and Leave do; hasGuide is not read.
        SetEnabledGuideFunction(True)
    End Sub
#End Region

#Region "ZaiFwSlipSearchLeaveにガイドを解除する"
    ''' <summary>
    ''' ZaiFwSlipSearchLeaveにガイドを解除する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <param name="hasGuide"></param>
    ''' <remarks></remarks>
    Private Sub ZaiFwSlipSearchLeave(sender As Object, e As EventArgs, hasGuide As Boolean) Handles uclDenpyoSearch.ChildLeave
        SetEnabledGuideFunction(False)
    End Sub
#End Region

#Region "スーパーコントロールにENTERとしてガイドファンクションを設定する"
    ''' <summary>
    ''' スーパーコントロールにENTERとしてガイドファンクションを設定する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ZaiFwTsukiAppointTextEditorEnter(sender As Object, e As EventArgs) Handles uclFromOutputMonth.Enter, uclToOutputMonth.Enter
        SetEnabledGuideFunction(True)
    End Sub
#End Region

#Region "スーパーコントロールにLEAVEとしてガイドファンクションを解除する"
    ''' <summary>
    ''' スーパーコントロールにLEAVEとしてガイドファンクションを解除する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ZaiFwTsukiAppointTextEditorLeave(sender As Object, e As EventArgs) Handles uclFromOutputMonth.Leave, uclToOutputMonth.Leave
        SetEnabledGuideFunction(False)
    End Sub
#End Region

#Region "ガイドファンクションをEnable/Disableに設定する"
    ''' <summary>
    ''' ガイドファンクションをEnable/Disableに設定する
    ''' </summary>
    ''' <param name="isEnabled">True:ガイドファンクションをEnabledちぇっく: ガイドファンクションをDisabledチェック</param>
    ''' <remarks></remarks>
    Private Sub SetEnabledGuideFunction(ByVal isEnabled As Boolean)
        ' Captions and enabled state change together, so disabled SF2/SF3 keys show blank text and
        ' their handlers exit at the enabled check.
        If isEnabled Then
            Me.uclFunction.SF2KeyText = "案内前進"
            Me.uclFunction.SF3KeyText = "案内後退"
        Else
            Me.uclFunction.SF2KeyText = ""
            Me.uclFunction.SF3KeyText = ""
        End If

        Me.uclFunction.SF2Enabled = isEnabled
        Me.uclFunction.SF3Enabled = isEnabled
    End Sub
#End Region

#Region "値チェック"
    ''' <summary>
    ''' 値チェックを行います
    ''' </summary>
    ''' <returns>判定結果（True:入力有効 False:入力不正)</returns>
    ''' <remarks></remarks>
    Private Function IsValidInputData() As Boolean
        ' Checks run in a fixed order: from-month, to-month, the range, then the slip search. The
        ' first failure marks the offending editor, shows a message, moves focus to it and returns
        ' False.
        Dim tsukisuCalcLogicGW As New Zai.Fw.UI.ServiceGateway.ZaiFwTsukisuCalcLogicGW
        Dim result As Boolean = False

        ' The period is derived again from the radio buttons here, the same way the F9 handler
        ' does it, so the gateway checks use the same KiKbn as the report request.
        Dim kiKbn As Zai.Fw.Data.ZaiFwConst.KiKbn
        If Me.optOutputKbn0.Checked Then
            kiKbn = ZaiFwConst.KiKbn.TOUKI
        ElseIf Me.optOutputKbn1.Checked Then
            kiKbn = ZaiFwConst.KiKbn.YOKUKI
        End If

        ' An empty from-month is rejected with Zai_Err_TsukiHanni before any gateway call, so the
        ' CInt below only runs on a value that is present.
        If Me.uclFromOutputMonth.DBValue Is DBNull.Value Then    ' nullの場合
            CloseProgress()
            Me.uclFromOutputMonth.SetError()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_TsukiHanni")
            Me.uclFromOutputMonth.Focus()
            Return False
        End If
        ' HasTsukiInputCheck checks the from-month against kiKbn through the gateway, and a False
        ' result gives Zai_Err_JigyonendoHanni.
        result = tsukisuCalcLogicGW.HasTsukiInputCheck(Me.UserContext, kiKbn, CInt(Me.uclFromOutputMonth.Value))
        If Not result Then
            CloseProgress()
            Me.uclFromOutputMonth.SetError()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_JigyonendoHanni")
            Me.uclFromOutputMonth.Focus()
            Return False
        End If
        ' Clearing the error mark here removes one left over from an earlier failed attempt once
        ' the from-month passes.
        If Me.uclFromOutputMonth.IsError Then
            Me.uclFromOutputMonth.ClearError()
        End If

        If Me.uclToOutputMonth.DBValue Is DBNull.Value Then    ' nullの場合
            CloseProgress()
            Me.uclToOutputMonth.SetError()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_TsukiHanni")
            Me.uclToOutputMonth.Focus()
            Return False
        End If

        ' The to-month goes through HasShiwakeTsukiInputCheck, which is a different gateway check
        ' from the one used for the from-month.
        result = tsukisuCalcLogicGW.HasShiwakeTsukiInputCheck(Me.UserContext, kiKbn, CInt(Me.uclToOutputMonth.Value))
        If Not result Then
            CloseProgress()
            Me.uclToOutputMonth.SetError()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_JigyonendoHanni")
            Me.uclToOutputMonth.Focus()
            Return False
        End If

        ' Compares month counts: for example, a from-count of 5 and a to-count of 3 fails with
        ' Zai_Err_JiOver and marks the to-month, while equal counts pass.
        If Me.uclToOutputMonth.GetTsukisu < Me.uclFromOutputMonth.GetTsukisu Then
            CloseProgress()
            Me.uclToOutputMonth.SetError()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_JiOver")
            Me.uclToOutputMonth.Focus()
            Return False
        End If

        If Me.uclToOutputMonth.IsError Then
            Me.uclToOutputMonth.ClearError()
        End If

        '電票検索項目の入力チェック
        Me.CloseProgress()
        ' HasErrorData gets the same period and month values. When it reports an error no message
        ' is shown here, and the progress display has already been closed just above.
        If Me.uclDenpyoSearch.HasErrorData(kiKbn, CInt(Me.uclFromOutputMonth.Value), CInt(Me.uclToOutputMonth.Value)) Then
            Return False
        End If

        ' Progress is shown again only when every check passes, and it stays up for the service
        ' call in the F9 handler.
        Me.ShowProgress()
        Return True
    End Function
#End Region

End Class
