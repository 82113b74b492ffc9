' Collects an output-month range, a period choice, a closing-entries choice and a project code
' range, then builds a ledger report request when F9 is pressed. Focus events on the month and
' project editors switch the SF2/SF3 guide paging keys on and off. A Down-key exit from an empty
' "to" editor fills it from the "from" editor. F9 runs form validation, IsValidForm and
' IsProjectCalcErr in that order and stops at the first failure, then fills a
' ZaiPjDaichoInputData, calls the create-logic gateway and starts the report only when the result
' reports data. IsValidForm reports each failure through SetError, which marks the offending
' editor, shows a message and refocuses it.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Pj.Data
Imports Jalnorex.Ixvorio.Zai.Pj.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports GrapeCity.Win.Input

Partial Public Class frmZaiPjDaichoOutput

#Region "イベントハンドラ"
    ''' <summary>
    ''' 出力区分 CheckedChanged イベントハンドラです。
    ''' </summary>
    ''' <param name="sender">イベント発生元のオブジェクト</param>
    ''' <param name="e">イベントオブジェクト</param>
    ''' <remarks>
    ''' </remarks>
    Private Sub optOutputKbn_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optOutputKbn0.CheckedChanged, optOutputKbn1.CheckedChanged
        Try
            ' The cast assumes sender is one of the two radio buttons named in Handles.
            Dim opt As JalnorexRadioButton = DirectCast(sender, JalnorexRadioButton)

            ' CheckedChanged fires on the button being unchecked as well as on the one being
            ' checked, so acting only when Checked is true sets KiKbn once per switch, from the
            ' newly selected button.
            If opt.Checked Then
                If opt Is optOutputKbn0 Then
                    ' optOutputKbn0 maps to Toki and the other button to Yokuki, and both month
                    ' editors always get the same KiKbn so the from and to months are read in the
                    ' same period; IsValidForm uses the same mapping.
                    Me.uclFromOutputMonth.KiKbn = Fw.Data.ZaiFwConst.KiKbn.Toki
                    Me.uclToOutputMonth.KiKbn = Fw.Data.ZaiFwConst.KiKbn.Toki
                Else
                    Me.uclFromOutputMonth.KiKbn = Fw.Data.ZaiFwConst.KiKbn.Yokuki
                    Me.uclToOutputMonth.KiKbn = Fw.Data.ZaiFwConst.KiKbn.Yokuki
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力区分が切り替わった時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 出力月 Enter イベントハンドラ 
    ''' </summary>
    ''' <param name="sender">イベント発生元のオブジェクト</param>
    ''' <param name="e">イベントオブジェクト</param>
    ''' <remarks>
    ''' 出力月にフォーカスが移った時の処理。
    ''' </remarks>
    Private Sub uclOutputMonth_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclToOutputMonth.Enter, uclFromOutputMonth.Enter
        Try

            ' SF2/SF3 are enabled here and disabled on Leave, so guide paging through
            ' SetGuideFunction is offered only while a month or project editor has focus.
            SetEnableFunction(True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月にフォーカスが移った時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 出力月 Leave イベントハンドラ 
    ''' </summary>
    ''' <param name="sender">イベント発生元のオブジェクト</param>
    ''' <param name="e">イベントオブジェクト</param>
    ''' <remarks>
    ''' 出力月からフォーカスが外れる時の処理。
    ''' </remarks>
    Private Sub uclOutputMonth_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclToOutputMonth.Leave, uclFromOutputMonth.Leave
        Try

            SetEnableFunction(False)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月からフォーカスが外れる時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 出力月 GuideSelected(GuideSelected) イベントハンドラ 
    ''' </summary>
    ''' <param name="SelectData">選択されたデータ</param>
    ''' <remarks>
    ''' 出力月で案内が選択された時の処理。
    ''' </remarks>
    Private Sub uclOutputMonth_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclToOutputMonth.GuideSelected, uclFromOutputMonth.GuideSelected
        Try

            ' After a guide pick, focus moves on to the next tab stop, wrapping at the end, so the
            ' user does not have to leave the field by hand.
            SelectNextControl(ActiveControl, True, True, True, True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月でガイドを選択した時に例外が発生しました。", ex)
        End Try
    End Sub
    ''' <summary>
    ''' 出力月（至） KeyExit イベントハンドラ
    ''' </summary>
    ''' <param name="sender">イベント発生元のオブジェクト</param>
    ''' <param name="e">イベントオブジェクト</param>
    ''' <remarks>
    ''' 出力月（至）からフォーカスが外れる時の処理。
    ''' </remarks>
    Private Sub uclToOutputMonth_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclToOutputMonth.KeyExit
        Try
            ' Down on an empty "to" month copies the "from" month, so a one-month range needs only
            ' one entry; for example, from 4 and to empty gives to 4.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Down AndAlso uclToOutputMonth.DBValue Is DBNull.Value Then
                uclToOutputMonth.DBValue = uclFromOutputMonth.DBValue
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月（至）からキー押下でフォーカスが外れる時に例外が発生しました。", ex)
        End Try
    End Sub


    Private Sub uclProjectCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclFromProjectCode.Enter, uclToProjectCode.Enter
        Try

            SetEnableFunction(True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("プロジェクトコードにフォーカスが移った時に例外が発生しました。", ex)
        End Try
    End Sub

    Private Sub uclProjectCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclFromProjectCode.Leave, uclToProjectCode.Leave
        Try

            SetEnableFunction(False)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("プロジェクトコードからフォーカスが外れる時に例外が発生しました。", ex)
        End Try
    End Sub
    ''' <summary>
    ''' The Modified flag gates the name lookup, so GetBumonName runs only after the code changed;
    ''' clearing the flag first stops a later validation from looking the name up again.
    ''' </summary>
    Private Sub uclProjectCode_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclFromProjectCode.Validated, uclToProjectCode.Validated
        Try
            ' Both project code editors are ZaiFwBumonIDTextEditor, and the name goes to the text
            ' box paired with whichever editor raised the event.
            Dim uclBumon As ZaiFwBumonIDTextEditor = DirectCast(sender, ZaiFwBumonIDTextEditor)
            If uclBumon.Modified Then
                uclBumon.Modified = False
                If uclBumon Is uclFromProjectCode Then
                    txtFromProjectName.Text = uclBumon.GetBumonName()
                Else
                    txtToProjectName.Text = uclBumon.GetBumonName()
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("プロジェクトコードの値が確定した時に例外が発生しました。", ex)
        End Try
    End Sub
    ''' <summary>
    ''' プロジェクトコード(自/至) GuideSelected(GuideSelected)イベントハンドラ 
    ''' </summary>
    ''' <param name="SelectData">選択されたデータ</param>
    ''' <remarks>
    ''' プロジェクトコードで案内が選択された時の処理。
    ''' </remarks>
    Private Sub uclProjectCode_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclFromProjectCode.GuideSelected, uclToProjectCode.GuideSelected

        Try
            ' The handler has no sender, so it takes ActiveControl and assumes that is the project
            ' editor whose guide was used; setting Modified makes the Validated handler refresh
            ' the name once focus moves on.
            Dim uclBumon As ZaiFwBumonIDTextEditor = CType(ActiveControl, FW.UI.ZaiFwBumonIDTextEditor)
            '自動スルー制御
            uclBumon.Modified = True
            SelectNextControl(ActiveControl, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("プロジェクトコードでガイドが選択された時に例外が発生しました。", ex)
        End Try
    End Sub
    ''' <summary>
    ''' プロジェクトコード(自) KeyExitイベントハンドラ 
    ''' </summary>
    ''' <param name="sender">イベント発生元のオブジェクト</param>
    ''' <param name="e">イベントオブジェクト</param>
    ''' <remarks>
    ''' プロジェクトコード(自)からフォーカスが外れる時の処理。
    ''' </remarks>
    Private Sub uclFromProjectCode_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclFromProjectCode.KeyExit
        Try
            'キー押下が下スクロールか?
            If e.Key = GrapeCity.Win.Input.ExitKeys.Down AndAlso uclFromProjectCode.DBValue Is DBNull.Value Then
                ' Down on an empty "from" code also clears the "to" code and its name and skips
                ' past the "to" editor, leaving both ends blank, which IsValidForm accepts.
                uclToProjectCode.DBValue = DBNull.Value
                txtToProjectName.Text = String.Empty
                Me.SelectNextControl(uclToProjectCode, True, True, True, True)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("プロジェクトコード(自)からキー押下でフォーカスが外れる時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' コード（至）KeyExitイベントハンドラ 
    ''' </summary>
    ''' <param name="sender">イベント発生元のオブジェクト</param>
    ''' <param name="e">イベントオブジェクト</param>
    ''' <remarks>
    ''' プロジェクトコード（至）からフォーカスが外れる時の処理。
    ''' </remarks>
    Private Sub uclToProjectCode_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclToProjectCode.KeyExit
        Try
            'キー押下が下スクロールか?
            If e.Key = GrapeCity.Win.Input.ExitKeys.Down AndAlso uclToProjectCode.DBValue Is DBNull.Value Then
                ' Code and name are both copied from the "from" side, so the name is filled
                ' without going through the Validated lookup.
                Me.uclToProjectCode.DBValue = uclFromProjectCode.DBValue
                Me.txtToProjectName.DBValue = txtFromProjectName.DBValue
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("プロジェクトコード（至）からキー押下でフォーカスが外れる時に例外が発生しました。", ex)
        End Try
    End Sub

#End Region

#Region " キーイベント"
    Private Sub frmZaiPjDaichoOutput_F6KeyDown() Handles Me.F6KeyDown
        Try
            ' Using disposes the print-style dialog once the modal call returns.
            Using form As New frmZaiFw2PrintStyleInput
                FormController.Instance.ShowDialog(form, Me)
            End Using
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F6:出力様式を押下した時に例外が発生しました。", ex)
        End Try
    End Sub

    Private Sub frmZaiPjDaichoOutput_F9KeyDown() Handles Me.F9KeyDown
        Try
            'Check
            If Not Me.Validate Then
                Exit Sub
            End If

            If Not IsValidForm() Then
                Exit Sub
            End If
            '期間計算エラー
            If IsProjectCalcErr(uclToOutputMonth.GetTsukisu, IIf(optOutputKbn1.Checked, "0", "1"), True) Then
                Return
            End If

            'Show Progress
            ShowProgress()

            '■Create Data
            '画面データの設定
            Dim inputData As New ZaiPjDaichoInputData

            '出力区分
            If optOutputKbn0.Checked Then
                ' "1" stands for the optOutputKbn0 choice and "0" for the other, matching the
                ' value passed to IsProjectCalcErr above.
                inputData.KiKbn = "1"
            Else
                inputData.KiKbn = "0"
            End If
            '出力月(自)
            inputData.FromOutputMonth = NullReplace.NInt(uclFromOutputMonth.Value)
            '出力月(至)
            inputData.ToOutputMonth = NullReplace.NInt(uclToOutputMonth.Value)
            '決算仕訳
            If optKessanShiwake0.Checked Then
                ' The closing-entries choice is sent as "1" when optKessanShiwake0 is checked and
                ' "0" otherwise.
                inputData.KessanShiwake = "1"
            Else
                inputData.KessanShiwake = "0"
            End If
            'プロジェクト範囲(自)
            inputData.FromProjectCode = uclFromProjectCode.Text
            'プロジェクト範囲(至)
            inputData.ToProjectCode = uclToProjectCode.Text

            '■Call Logic
            Dim createLogic As Pj.UI.ServiceGateway.ZaiPjDaichoOutputCreateLogicGW = New Pj.UI.ServiceGateway.ZaiPjDaichoOutputCreateLogicGW()
            ' The gateway gets the user context and the filled input data, and the returned
            ' OutputDataFlg decides below whether a report is started.
            Dim result As Pj.Data.ZaiPjDaichoOutputResultData = createLogic.CreateReportData(Me.UserContext, inputData)

            ' Progress is closed before the report step or the no-data message appears; the
            ' Finally block closes it again, which also covers the exception path.
            CloseProgress()

            '■Call Report 
            TreeViewVisible = True

            If result.OutputDataFlg Then
                Dim dataInfo As New PrintShijiDataInfo
                ' The result is registered under the key ZaiPjDaichoOutputEdit, with Nothing as
                ' the second argument, before the report is started.
                dataInfo.Add("ZaiPjDaichoOutputEdit", Nothing, result)

                ReportStartCallingAuto(dataInfo)
            Else
                ' When no data was produced, the no-data message is shown and no report is
                ' started.
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_OutputNoData")
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F9:出力開始を押下した時に例外が発生しました。", ex)
        Finally
            CloseProgress()
        End Try
    End Sub

    Private Sub frmZaiPjDaichoOutput_Load_F12KeyDown() Handles Me.F12KeyDown
        Try
            ' F12 closes only this form, while SF12 below asks FormController to close all forms.
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12:終了を押下した時に例外が発生しました。", ex)
        End Try
    End Sub

    Private Sub frmZaiPjDaichoOutput_SF2KeyDown() Handles Me.SF2KeyDown

        Try

            ' SF2 pages the active guide editor forward and SF3 pages it backward.
            SetGuideFunction(True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF2:案内前進が押下された時に例外が発生しました。", ex)
        End Try

    End Sub

    Private Sub frmZaiPjDaichoOutput_SF3KeyDown() Handles Me.SF3KeyDown

        Try

            SetGuideFunction(False)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF3:案内後退が押下された時に例外が発生しました。", ex)
        End Try
    End Sub
    Private Sub frmZaiGtMotochoOutput_SF12KeyDown() Handles Me.SF12KeyDown
        Try
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12:全終了が押下された時に例外が発生しました。", ex)
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Input  Check
    ''' </summary>
    ''' <returns>Result  Check</returns>
    ''' <remarks></remarks>
    Private Function IsValidForm() As Boolean

        ' If neither period button is checked, ki keeps its default value.
        Dim ki As ZaiFwConst.KiKbn

        If optOutputKbn0.Checked Then
            ki = Fw.Data.ZaiFwConst.KiKbn.Toki
        ElseIf optOutputKbn1.Checked Then
            ki = Fw.Data.ZaiFwConst.KiKbn.Yokuki
        End If

        ' One gateway instance serves both year-existence checks.
        Dim fwTsukisuCalcLogicGW As New ZaiFwTsukisuCalcLogicGW()

        '出力月 (自) Validate
        '●Validation:Null Check
        If uclFromOutputMonth.DBValue Is System.DBNull.Value Then
            SetError(uclFromOutputMonth, "Zai_Err_TsukiHanni")
            Return False
        End If
        '●Validation：年度存在チェック
        If Not fwTsukisuCalcLogicGW.HasTsukiInputCheck(Me.UserContext, NullReplace.NInt(ki), NullReplace.NInt(uclFromOutputMonth.DBValue)) Then
            SetError(uclFromOutputMonth, "Zai_Err_JigyonendoHanni")
            Return False
        End If

        '出力月 (至) Validate
        '●Validation:Null Check
        If uclToOutputMonth.DBValue Is System.DBNull.Value Then
            SetError(uclToOutputMonth, "Zai_Err_TsukiHanni")
            Return False
        End If
        '●Validation：年度存在チェック
        If Not fwTsukisuCalcLogicGW.HasTsukiInputCheck(Me.UserContext, NullReplace.NInt(ki), NullReplace.NInt(uclToOutputMonth.DBValue)) Then
            SetError(uclToOutputMonth, "Zai_Err_JigyonendoHanni")
            Return False
        End If
        '●Validation:大小チェック
        If uclToOutputMonth.GetTsukisu < uclFromOutputMonth.GetTsukisu Then
            SetError(uclToOutputMonth, "Zai_Err_JiOver")
            Return False
        End If

        'プロジェクトコード(自/至) Validate
        If uclFromProjectCode.Text = String.Empty AndAlso uclToProjectCode.Text <> String.Empty Then
            SetError(uclFromProjectCode, "Zai_Err_ProjectCode")
            Return False
        End If
        If uclFromProjectCode.Text <> String.Empty AndAlso uclToProjectCode.Text = String.Empty Then
            SetError(uclToProjectCode, "Zai_Err_ProjectCode")
            Return False
        End If
        '●Validation:大小チェック
        If String.Compare(uclFromProjectCode.Text, uclToProjectCode.Text) > 0 Then
            SetError(uclToProjectCode, "Zai_Err_JiOver")
            Return False
        End If
        Return True
    End Function

    '************************************************
    ' エラー発生時のコントロール制御
    '************************************************
    Private Sub SetError(ByVal targetControl As System.Windows.Forms.Control, ByVal errMess As String)

        ' Any control that is not a ZaiFwBumonIDTextEditor is cast to ZaiFwTsukiAppointTextEditor,
        ' so callers pass only these two editor types.
        If TypeOf (targetControl) Is ZaiFwBumonIDTextEditor Then
            Dim aTargetControl As ZaiFwBumonIDTextEditor = CType(targetControl, ZaiFwBumonIDTextEditor)
            aTargetControl.SetError()
            ' The editor is marked first, then the message is shown, then focus returns so the
            ' user can correct the value.
            UIUtil.ShowMessage(Me.UserContext, errMess)
            aTargetControl.Focus()
        Else
            Dim aTargetControl As ZaiFwTsukiAppointTextEditor = CType(targetControl, ZaiFwTsukiAppointTextEditor)
            aTargetControl.SetError()
            UIUtil.ShowMessage(Me.UserContext, errMess)
            aTargetControl.Focus()
        End If

    End Sub

    '************************************************
    ' ファンクションキー制御
    '************************************************
    Private Sub SetEnableFunction(ByVal isEnabled As Boolean)
        ' Disabling also clears the SF2/SF3 captions, so the keys show no text while no guide
        ' editor has focus.
        Me.uclFunction.SF2Enabled = isEnabled
        Me.uclFunction.SF3Enabled = isEnabled
        If isEnabled Then
            Me.uclFunction.SF2KeyText = "案内前進"
            Me.uclFunction.SF3KeyText = "案内後退"
        Else
            Me.uclFunction.SF2KeyText = String.Empty
            Me.uclFunction.SF3KeyText = String.Empty
        End If
    End Sub

    Private Sub SetGuideFunction(ByVal isZenshin As Boolean)

        ' When the active control is neither editor type, the key does nothing.
        If TypeOf (ActiveControl) Is ZaiFwBumonIDTextEditor Then
            Dim aControl As ZaiFwBumonIDTextEditor = DirectCast(ActiveControl, ZaiFwBumonIDTextEditor)
            aControl.PageScroll(isZenshin)

        ElseIf TypeOf (ActiveControl) Is ZaiFwTsukiAppointTextEditor Then
            Dim aControl As ZaiFwTsukiAppointTextEditor = DirectCast(ActiveControl, ZaiFwTsukiAppointTextEditor)
            aControl.PageScroll(isZenshin)
        End If

    End Sub

End Class
