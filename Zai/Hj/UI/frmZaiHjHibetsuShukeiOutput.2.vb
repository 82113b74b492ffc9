' Runs a report output screen. On load it picks the first report group, reads basic info to preset
' the output month and aligns the sub-account controls with the output-account box. The
' radio-button and code-box handlers then keep panels, enabled states and looked-up names in step
' with the user's choices. The output-account code box passes its internal ID to every sub-account
' code box through OutputSet, so that box has to be filled before the sub-account boxes become
' usable. F9 validates the screen, builds the input data, asks the report gateway for the result
' and passes it to one of three report edits. The output-type buttons pick that edit and also set
' m_group(0) for GetReportList, while the shift-function keys page the guide lists and F12 and
' SF12 close this form or all forms.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Hj.Data
Imports Jalnorex.Ixvorio.Zai.Hj.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.Report

Partial Public Class frmZaiHjHibetsuShukeiOutput
    Inherits frmZaiFwPrintShijiBase


#Region "(for OutputCommon)"

    ''' <summary>
    ''' Sets the form up once. Report group 1 is loaded into the list, OutputSet aligns the
    ''' sub-account panel with the output-account box, and the last processed period from basic info
    ''' becomes the default output month. Any failure, including reading row 0 of an empty
    ''' basic-info table, is caught and shown as a load error.
    ''' </summary>
    Private Sub frmZaiHjHibetsuShukeiOutput_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            '通常
            m_group(0) = frmZaiHjHibetsuShukeiOutput.GroupCode1
            ' GetReportList reads m_group, so slot 0 has to be set first;
            ' optSelectOutputType_CheckedChanged repeats this same pair of steps whenever the
            ' output type changes.
            Me.GetReportList(m_group)

            Dim retData As Zai.Fw.Data.ZaiBasicInfoData
            Dim gw As New Zai.Fw.UI.ServiceGateway.ZaiFwBasicInfoLogicGW
            ' Only row 0 of M_ZaiBasicInfo is read by this form.
            retData = gw.GetBasicInfoData(Me.UserContext)

            ' Runs before the month is set, so the sub-account controls are either disabled or
            ' already given the output account's internal ID.
            OutputSet()

            ' A null or zero last-processed value leaves the month control as it is.
            If Not retData.M_ZaiBasicInfo(0).IsSaishuShoriTsukiTokiNull AndAlso _
                retData.M_ZaiBasicInfo(0).SaishuShoriTsukiToki <> 0 Then

                Dim ctrl As New Fw.UI.ServiceGateway.ZaiFwTsukisuCalcLogicGW

                ' The stored period is shown only if this check accepts it. For example, a stored
                ' value of 5 that passes appears in the month box, and one that fails leaves the
                ' box empty.
                If Not ctrl.HasTsukiInputCheck(Me.UserContext, 1, retData.M_ZaiBasicInfo(0).SaishuShoriTsukiToki) Then
                    Me.uclOutputMonth.Value = Nothing
                Else
                    Me.uclOutputMonth.Value = retData.M_ZaiBasicInfo(0).SaishuShoriTsukiToki
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面をロードするときにエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Only optOutputKbn0 is wired here, so this runs both when it gains and when it loses the
    ''' check. Its Checked state alone decides whether the month control works in Tsuki or Chokugo
    ''' mode.
    ''' </summary>
    Private Sub optOutputKbn0_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optOutputKbn0.CheckedChanged
        If CType(Me.optOutputKbn0, RadioButton).Checked Then
            Me.uclOutputMonth.KiKbn = Fw.Data.ZaiFwConst.KiKbn.Tsuki
        Else
            Me.uclOutputMonth.KiKbn = Fw.Data.ZaiFwConst.KiKbn.Chokugo
        End If
    End Sub

    ''' <summary>
    ''' Switches between the account-specified and the sub-account-specified panels; it runs on both
    ''' check and uncheck of optSelectKanjoHojo0, and its Checked state picks the side.
    ''' </summary>
    Private Sub optSelectKanjoHojo0_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optSelectKanjoHojo0.CheckedChanged
        If CType(Me.optSelectKanjoHojo0, RadioButton).Checked Then
            Me.pnlKanjoShitei.Visible = True
            Me.pnlHojoShitei.Visible = False
            Me.gpbHojoShiteiOutputKamoku.Visible = False
        Else
            Me.pnlKanjoShitei.Visible = False
            Me.pnlHojoShitei.Visible = True
            Me.gpbHojoShiteiOutputKamoku.Visible = True
            ' Matches OutputSet: the sub-account panel stays disabled until an output account with
            ' a name is chosen, because the sub-account boxes look codes up under that account's
            ' internal ID.
            If Me.txtHojoShiteiOutputKamokuName.Text.Equals(String.Empty) = True Then
                Me.pnlHojoShitei.Enabled = False
            Else
                Me.pnlHojoShitei.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Wired to all three range buttons with no sender check, so it runs for the button losing the
    ''' check and for the one gaining it. Each run reads whichever button is checked at that moment.
    ''' Options 0 and 2 disable the From/To range and option 1 enables it. Option 2 also relabels
    ''' the list group from excluded to specified sub-accounts.
    ''' </summary>
    Private Sub optHojoShiteiSelectPrintRange_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optHojoShiteiSelectPrintRange2.CheckedChanged, optHojoShiteiSelectPrintRange1.CheckedChanged, optHojoShiteiSelectPrintRange0.CheckedChanged
        If CType(Me.optHojoShiteiSelectPrintRange0, RadioButton).Checked Then
            Me.uclHojoShiteiFromHojoCode.Enabled = False
            Me.txtHojoShiteiFromHojoName.Enabled = False
            Me.uclHojoShiteiToHojoCode.Enabled = False
            Me.txtHojoShiteiToHojoName.Enabled = False
            Me.gpbHojoShiteiHojoHanni.Enabled = False
            Me.gpbHojoShiteiJogaiKamoku.Text = "除外補助"
        ElseIf CType(Me.optHojoShiteiSelectPrintRange1, RadioButton).Checked Then
            Me.uclHojoShiteiFromHojoCode.Enabled = True
            Me.txtHojoShiteiFromHojoName.Enabled = True
            Me.uclHojoShiteiToHojoCode.Enabled = True
            Me.txtHojoShiteiToHojoName.Enabled = True
            Me.gpbHojoShiteiHojoHanni.Enabled = True
            Me.gpbHojoShiteiJogaiKamoku.Text = "除外補助"
        ElseIf CType(Me.optHojoShiteiSelectPrintRange2, RadioButton).Checked Then
            Me.uclHojoShiteiFromHojoCode.Enabled = False
            Me.txtHojoShiteiFromHojoName.Enabled = False
            Me.uclHojoShiteiToHojoCode.Enabled = False
            Me.txtHojoShiteiToHojoName.Enabled = False
            Me.gpbHojoShiteiHojoHanni.Enabled = False
            Me.gpbHojoShiteiJogaiKamoku.Text = "指定補助"
        Else
            ' Reached only when none of the three range buttons is checked at the time the event
            ' runs.
            Throw New Pap05ArgumentException("出力する科目にエラーデータがあります。")
        End If

    End Sub

    Private Sub optKanjoShiteiSelectPrintRange_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optKanjoShiteiSelectPrintRange2.CheckedChanged, optKanjoShiteiSelectPrintRange1.CheckedChanged, optKanjoShiteiSelectPrintRange0.CheckedChanged
        ' Returns early for the button that just lost the check, so the body runs once per change,
        ' for the newly checked button.
        If TypeOf (sender) Is Framework.UI.JalnorexRadioButton Then
            If CType(sender, Framework.UI.JalnorexRadioButton).Checked = False Then Return
        End If
        ' Same three cases as the sub-account handler: 0 and 2 disable the From/To account range,
        ' 1 enables it, and 2 relabels the list group from excluded to specified accounts.
        If CType(Me.optKanjoShiteiSelectPrintRange0, RadioButton).Checked Then
            Me.uclKanjoShiteiFromKamokuCode.Enabled = False
            Me.txtKanjoShiteiFromKamokuName.Enabled = False
            Me.uclKanjoShiteiToKamokuCode.Enabled = False
            Me.txtKanjoShiteiToKamokuName.Enabled = False
            Me.gpbKanjoShiteiKamokuHanni.Enabled = False
            Me.gpbKanjoShiteiJogaiKamoku.Text = "除外科目"
        ElseIf CType(Me.optKanjoShiteiSelectPrintRange1, RadioButton).Checked Then
            Me.uclKanjoShiteiFromKamokuCode.Enabled = True
            Me.txtKanjoShiteiFromKamokuName.Enabled = True
            Me.uclKanjoShiteiToKamokuCode.Enabled = True
            Me.txtKanjoShiteiToKamokuName.Enabled = True
            Me.gpbKanjoShiteiKamokuHanni.Enabled = True
            Me.gpbKanjoShiteiJogaiKamoku.Text = "除外科目"
        ElseIf CType(Me.optKanjoShiteiSelectPrintRange2, RadioButton).Checked Then
            Me.uclKanjoShiteiFromKamokuCode.Enabled = False
            Me.txtKanjoShiteiFromKamokuName.Enabled = False
            Me.uclKanjoShiteiToKamokuCode.Enabled = False
            Me.txtKanjoShiteiToKamokuName.Enabled = False
            Me.gpbKanjoShiteiKamokuHanni.Enabled = False
            Me.gpbKanjoShiteiJogaiKamoku.Text = "指定科目"
        Else
            Throw New Pap05ArgumentException("出力する科目にエラーデータがあります。")
        End If
    End Sub
    ''' <summary>
    ''' Re-evaluates all ten sub-account boxes whenever any one of them changes, filling each name
    ''' box from GetHojoName. A filled box enables the next one, so box N+1 opens only after box N
    ''' has a code; for example, entering a code in box 3 enables box 4. Clearing a box only blanks
    ''' its name and leaves the enabled state of later boxes as it was.
    ''' </summary>
    Private Sub setHojoShiteiKamokuCode_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclHojoShiteiKamokuCode1.TextChanged, uclHojoShiteiKamokuCode2.TextChanged, uclHojoShiteiKamokuCode3.TextChanged, uclHojoShiteiKamokuCode4.TextChanged, uclHojoShiteiKamokuCode5.TextChanged, uclHojoShiteiKamokuCode6.TextChanged, uclHojoShiteiKamokuCode7.TextChanged, uclHojoShiteiKamokuCode8.TextChanged, uclHojoShiteiKamokuCode9.TextChanged, uclHojoShiteiKamokuCode10.TextChanged

        If Me.uclHojoShiteiKamokuCode1.Text.Equals(String.Empty) = False Then
            Me.txtHojoShiteiHyojiName1.Text = Me.uclHojoShiteiKamokuCode1.GetHojoName
            Me.uclHojoShiteiKamokuCode2.Enabled = True
        Else
            Me.txtHojoShiteiHyojiName1.Text = String.Empty
        End If

        If Me.uclHojoShiteiKamokuCode2.Text.Equals(String.Empty) = False Then
            Me.txtHojoShiteiHyojiName2.Text = Me.uclHojoShiteiKamokuCode2.GetHojoName
            Me.uclHojoShiteiKamokuCode3.Enabled = True
        Else
            Me.txtHojoShiteiHyojiName2.Text = String.Empty
        End If

        If Me.uclHojoShiteiKamokuCode3.Text.Equals(String.Empty) = False Then
            Me.txtHojoShiteiHyojiName3.Text = Me.uclHojoShiteiKamokuCode3.GetHojoName
            Me.uclHojoShiteiKamokuCode4.Enabled = True
        Else
            Me.txtHojoShiteiHyojiName3.Text = String.Empty
        End If

        If Me.uclHojoShiteiKamokuCode4.Text.Equals(String.Empty) = False Then
            Me.txtHojoShiteiHyojiName4.Text = Me.uclHojoShiteiKamokuCode4.GetHojoName
            Me.uclHojoShiteiKamokuCode5.Enabled = True
        Else
            Me.txtHojoShiteiHyojiName4.Text = String.Empty
        End If

        If Me.uclHojoShiteiKamokuCode5.Text.Equals(String.Empty) = False Then
            Me.txtHojoShiteiHyojiName5.Text = Me.uclHojoShiteiKamokuCode5.GetHojoName
            Me.uclHojoShiteiKamokuCode6.Enabled = True
        Else
            Me.txtHojoShiteiHyojiName5.Text = String.Empty
        End If

        If Me.uclHojoShiteiKamokuCode6.Text.Equals(String.Empty) = False Then
            Me.txtHojoShiteiHyojiName6.Text = Me.uclHojoShiteiKamokuCode6.GetHojoName
            Me.uclHojoShiteiKamokuCode7.Enabled = True
        Else
            Me.txtHojoShiteiHyojiName6.Text = String.Empty
        End If

        If Me.uclHojoShiteiKamokuCode7.Text.Equals(String.Empty) = False Then
            Me.txtHojoShiteiHyojiName7.Text = Me.uclHojoShiteiKamokuCode7.GetHojoName
            Me.uclHojoShiteiKamokuCode8.Enabled = True
        Else
            Me.txtHojoShiteiHyojiName7.Text = String.Empty
        End If

        If Me.uclHojoShiteiKamokuCode8.Text.Equals(String.Empty) = False Then
            Me.txtHojoShiteiHyojiName8.Text = Me.uclHojoShiteiKamokuCode8.GetHojoName
            Me.uclHojoShiteiKamokuCode9.Enabled = True
        Else
            Me.txtHojoShiteiHyojiName8.Text = String.Empty
        End If

        If Me.uclHojoShiteiKamokuCode9.Text.Equals(String.Empty) = False Then
            Me.txtHojoShiteiHyojiName9.Text = Me.uclHojoShiteiKamokuCode9.GetHojoName
            Me.uclHojoShiteiKamokuCode10.Enabled = True
        Else
            Me.txtHojoShiteiHyojiName9.Text = String.Empty
        End If

        If Me.uclHojoShiteiKamokuCode10.Text.Equals(String.Empty) = False Then
            ' Box 10 ends the chain, so there is no further box to enable here.
            Me.txtHojoShiteiHyojiName10.Text = Me.uclHojoShiteiKamokuCode10.GetHojoName
        Else
            Me.txtHojoShiteiHyojiName10.Text = String.Empty
        End If

    End Sub
    ''' <summary>
    ''' Same enable chain as the sub-account handler, applied to the ten account boxes, with names
    ''' taken from GetKamokuname.
    ''' </summary>
    Private Sub setKanjoShiteiKamokuCode_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKanjoShiteiKamokuCode10.TextChanged, uclKanjoShiteiKamokuCode9.TextChanged, uclKanjoShiteiKamokuCode8.TextChanged, uclKanjoShiteiKamokuCode7.TextChanged, uclKanjoShiteiKamokuCode6.TextChanged, uclKanjoShiteiKamokuCode5.TextChanged, uclKanjoShiteiKamokuCode4.TextChanged, uclKanjoShiteiKamokuCode3.TextChanged, uclKanjoShiteiKamokuCode2.TextChanged, uclKanjoShiteiKamokuCode1.TextChanged

        If Not Me.uclKanjoShiteiKamokuCode1.Text.Equals(String.Empty) Then
            Me.txtKanjoShiteiHyojiName1.Text = Me.uclKanjoShiteiKamokuCode1.GetKamokuname
            Me.uclKanjoShiteiKamokuCode2.Enabled = True
        Else
            Me.txtKanjoShiteiHyojiName1.Text = String.Empty
        End If

        If Not Me.uclKanjoShiteiKamokuCode2.Text.Equals(String.Empty) Then
            Me.txtKanjoShiteiHyojiName2.Text = Me.uclKanjoShiteiKamokuCode2.GetKamokuname
            Me.uclKanjoShiteiKamokuCode3.Enabled = True
        Else
            Me.txtKanjoShiteiHyojiName2.Text = String.Empty
        End If

        If Not Me.uclKanjoShiteiKamokuCode3.Text.Equals(String.Empty) Then
            Me.txtKanjoShiteiHyojiName3.Text = Me.uclKanjoShiteiKamokuCode3.GetKamokuname
            Me.uclKanjoShiteiKamokuCode4.Enabled = True
        Else
            Me.txtKanjoShiteiHyojiName3.Text = String.Empty
        End If

        If Not Me.uclKanjoShiteiKamokuCode4.Text.Equals(String.Empty) Then
            Me.txtKanjoShiteiHyojiName4.Text = Me.uclKanjoShiteiKamokuCode4.GetKamokuname
            Me.uclKanjoShiteiKamokuCode5.Enabled = True
        Else
            Me.txtKanjoShiteiHyojiName4.Text = String.Empty
        End If

        If Not Me.uclKanjoShiteiKamokuCode5.Text.Equals(String.Empty) Then
            Me.txtKanjoShiteiHyojiName5.Text = Me.uclKanjoShiteiKamokuCode5.GetKamokuname
            Me.uclKanjoShiteiKamokuCode6.Enabled = True
        Else
            Me.txtKanjoShiteiHyojiName5.Text = String.Empty
        End If

        If Not Me.uclKanjoShiteiKamokuCode6.Text.Equals(String.Empty) Then
            Me.txtKanjoShiteiHyojiName6.Text = Me.uclKanjoShiteiKamokuCode6.GetKamokuname
            Me.uclKanjoShiteiKamokuCode7.Enabled = True
        Else
            Me.txtKanjoShiteiHyojiName6.Text = String.Empty
        End If

        If Not Me.uclKanjoShiteiKamokuCode7.Text.Equals(String.Empty) Then
            Me.txtKanjoShiteiHyojiName7.Text = Me.uclKanjoShiteiKamokuCode7.GetKamokuname
            Me.uclKanjoShiteiKamokuCode8.Enabled = True
        Else
            Me.txtKanjoShiteiHyojiName7.Text = String.Empty
        End If

        If Not Me.uclKanjoShiteiKamokuCode8.Text.Equals(String.Empty) Then
            Me.txtKanjoShiteiHyojiName8.Text = Me.uclKanjoShiteiKamokuCode8.GetKamokuname
            Me.uclKanjoShiteiKamokuCode9.Enabled = True
        Else
            Me.txtKanjoShiteiHyojiName8.Text = String.Empty
        End If

        If Not Me.uclKanjoShiteiKamokuCode9.Text.Equals(String.Empty) Then
            Me.txtKanjoShiteiHyojiName9.Text = Me.uclKanjoShiteiKamokuCode9.GetKamokuname
            Me.uclKanjoShiteiKamokuCode10.Enabled = True
        Else
            Me.txtKanjoShiteiHyojiName9.Text = String.Empty
        End If

        If Not Me.uclKanjoShiteiKamokuCode10.Text.Equals(String.Empty) Then
            ' Last account box: only its name is filled or cleared.
            Me.txtKanjoShiteiHyojiName10.Text = Me.uclKanjoShiteiKamokuCode10.GetKamokuname
        Else
            Me.txtKanjoShiteiHyojiName10.Text = String.Empty
        End If
    End Sub


    ''' <summary>
    ''' A change in either range box refreshes both name boxes, so the From and To names always
    ''' reflect their current codes.
    ''' </summary>
    Private Sub SetFromHojoCode_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclHojoShiteiToHojoCode.TextChanged, uclHojoShiteiFromHojoCode.TextChanged

        Me.txtHojoShiteiFromHojoName.Text = Me.uclHojoShiteiFromHojoCode.GetHojoName()
        Me.txtHojoShiteiToHojoName.Text = Me.uclHojoShiteiToHojoCode.GetHojoName()

    End Sub

    ''' <summary>
    ''' Same as the sub-account range handler, for the account From/To boxes.
    ''' </summary>
    Private Sub SetFromKanjoCode_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKanjoShiteiToKamokuCode.TextChanged, uclKanjoShiteiFromKamokuCode.TextChanged

        Me.txtKanjoShiteiFromKamokuName.Text = Me.uclKanjoShiteiFromKamokuCode.GetKamokuname()
        Me.txtKanjoShiteiToKamokuName.Text = Me.uclKanjoShiteiToKamokuCode.GetKamokuname()

    End Sub
    ''' <summary>
    ''' Shows the chosen output account's name, then calls OutputSet. OutputSet passes the account's
    ''' internal ID to the sub-account boxes, or disables them when the code has been cleared.
    ''' </summary>
    Private Sub uclHojoShiteiOutputKamokuCode_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclHojoShiteiOutputKamokuCode.TextChanged
        Me.txtHojoShiteiOutputKamokuName.Text = Me.uclHojoShiteiOutputKamokuCode.GetKamokuname()
        OutputSet()
    End Sub

    ''' <summary>
    ''' Maps the checked output type to report group 1, 2 or 3 and reloads the report list. The
    ''' sender guard skips the button losing the check, so GetReportList runs once per change.
    ''' </summary>
    Private Sub optSelectOutputType_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optSelectOutputType0.CheckedChanged, optSelectOutputType1.CheckedChanged, optSelectOutputType2.CheckedChanged
        If TypeOf (sender) Is Framework.UI.JalnorexRadioButton Then
            If CType(sender, Framework.UI.JalnorexRadioButton).Checked = False Then Return
        End If
        '印刷種類 
        If CType(Me.optSelectOutputType0, RadioButton).Checked Then
            '通常
            m_group(0) = frmZaiHjHibetsuShukeiOutput.GroupCode1
        ElseIf CType(Me.optSelectOutputType1, RadioButton).Checked Then
            'タイプ２
            m_group(0) = frmZaiHjHibetsuShukeiOutput.GroupCode2
        ElseIf CType(Me.optSelectOutputType2, RadioButton).Checked Then
            'タイプ3
            m_group(0) = frmZaiHjHibetsuShukeiOutput.GroupCode3
        Else
            ' Reached only when none of the three output-type buttons is checked.
            Throw New Pap05ArgumentException("出力するタイプにエラーデータがあります。")
        End If
        Me.GetReportList(m_group)
    End Sub


#End Region

#Region "印刷処理"

    ''' <summary>
    ''' Print flow: screen validation, server-side report creation through the gateway, then report
    ''' start with the edit that matches the output type.
    ''' </summary>
    Private Sub frmZaiHjHibetsuShukeiOutput_F9KeyDown() Handles Me.F9KeyDown
        Try
            ' A failed Validate on the focused control stops printing before anything is built.
            If Not Me.Validate() = True Then Exit Sub
            ' A True result from IsValidInputData ends the print here, before the progress display
            ' opens.
            If IsValidInputData() = True Then Exit Sub

            ' The progress display stays up while the gateway builds the report data. It is closed
            ' again in Finally, so an exception also removes it.
            ShowProgress()

            Dim inputData As ZaiHjHibetsuShukeiInputData
            Dim logic As ZaiHjHibetsuShukeiOutputCreateLogicGW
            Dim outputData As New ZaiHjHibetsuShukeiOutputResultData
            Dim printdata As New PrintShijiDataInfo

            ' Collects the screen's conditions into the input object passed to CreateReportData.
            inputData = SetZaiHjHibetsuShukeiOutputData()
            logic = New ZaiHjHibetsuShukeiOutputCreateLogicGW
            ' The result object created above is replaced by the gateway's return value.
            outputData = logic.CreateReportData(Me.UserContext, inputData)

            CloseProgress()

            '帳票出力データが存在する場時、帳票に連携する
            If Not outputData Is Nothing AndAlso outputData.OutputDataFlg = True Then

                ' The report edit name follows the same output-type choice that set m_group(0). If
                ' no type is checked, nothing is printed and no message appears.
                If CType(Me.optSelectOutputType0, RadioButton).Checked Then
                    printdata.Add("ZaiHjHibetsuShukeiOutputEdit", Nothing, outputData)
                    Me.ReportStartCallingAuto(printdata)
                ElseIf CType(Me.optSelectOutputType1, RadioButton).Checked Then
                    printdata.Add("ZaiHjHibetsuShukei2OutputEdit", Nothing, outputData)
                    Me.ReportStartCallingAuto(printdata)
                ElseIf CType(Me.optSelectOutputType2, RadioButton).Checked Then
                    printdata.Add("ZaiHjHibetsuShukei3OutputEdit", Nothing, outputData)
                    Me.ReportStartCallingAuto(printdata)
                End If
            Else
                ' A null result or a False OutputDataFlg means there is nothing to print, so
                ' ErrOutputNoData is shown instead.
                UIUtil.ShowMessage(Me.UserContext, ErrOutputNoData)
            End If
            printdata = Nothing
        Catch ex As Exception
            ' Errors from validation, report creation or report start all end here and are shown
            ' as a print error.
            UIUtil.ShowErrorMessage("印刷処理でエラーが発生しました。", ex)
        Finally
            ' Covers the exception path, where the earlier close was skipped; on the normal path
            ' it runs a second time.
            CloseProgress()
        End Try

    End Sub

#End Region

#Region "画面終了"
    ''' <summary>
    ''' Closes only this form; an error while closing is shown in a message instead of being raised
    ''' further.
    ''' </summary>
    Private Sub frmZaiHjHibetsuShukeiOutput_F12KeyDown() Handles Me.F12KeyDown
        Try
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了処理でエラーが発生しました。", ex)
        End Try
    End Sub
#End Region

#Region "システム"

    ''' <summary>
    ''' When SF2 is enabled on the function bar, each guide-capable control gets PageScroll(True).
    ''' That covers the month box, the output-account box, both From/To pairs and both sets of ten
    ''' code boxes.
    ''' </summary>
    Private Sub frmZaiHjHibetsuShukeiOutput_SF2KeyDown() Handles Me.SF2KeyDown
        Try
            If Me.uclFunction.SF2Enabled = True Then
                Me.uclOutputMonth.PageScroll(True)
                '補助指定科目
                Me.uclHojoShiteiOutputKamokuCode.PageScroll(True)
                Me.uclHojoShiteiFromHojoCode.PageScroll(True)
                Me.uclHojoShiteiToHojoCode.PageScroll(True)
                Me.uclHojoShiteiKamokuCode1.PageScroll(True)
                Me.uclHojoShiteiKamokuCode2.PageScroll(True)
                Me.uclHojoShiteiKamokuCode3.PageScroll(True)
                Me.uclHojoShiteiKamokuCode4.PageScroll(True)
                Me.uclHojoShiteiKamokuCode5.PageScroll(True)
                Me.uclHojoShiteiKamokuCode6.PageScroll(True)
                Me.uclHojoShiteiKamokuCode7.PageScroll(True)
                Me.uclHojoShiteiKamokuCode8.PageScroll(True)
                Me.uclHojoShiteiKamokuCode9.PageScroll(True)
                Me.uclHojoShiteiKamokuCode10.PageScroll(True)
                '科目指定科目
                Me.uclKanjoShiteiFromKamokuCode.PageScroll(True)
                Me.uclKanjoShiteiToKamokuCode.PageScroll(True)
                Me.uclKanjoShiteiKamokuCode1.PageScroll(True)
                Me.uclKanjoShiteiKamokuCode2.PageScroll(True)
                Me.uclKanjoShiteiKamokuCode3.PageScroll(True)
                Me.uclKanjoShiteiKamokuCode4.PageScroll(True)
                Me.uclKanjoShiteiKamokuCode5.PageScroll(True)
                Me.uclKanjoShiteiKamokuCode6.PageScroll(True)
                Me.uclKanjoShiteiKamokuCode7.PageScroll(True)
                Me.uclKanjoShiteiKamokuCode8.PageScroll(True)
                Me.uclKanjoShiteiKamokuCode9.PageScroll(True)
                Me.uclKanjoShiteiKamokuCode10.PageScroll(True)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("案内前進処理でエラーが発生しました。", ex)
        End Try
    End Sub
    ''' <summary>
    ''' Mirror of the SF2 handler: when SF3 is enabled, the same controls each get
    ''' PageScroll(False).
    ''' </summary>
    Private Sub frmZaiHjHibetsuShukeiOutput_SF3KeyDown() Handles Me.SF3KeyDown
        Try
            If Me.uclFunction.SF3Enabled = True Then
                Me.uclOutputMonth.PageScroll(False)
                '補助指定科目
                Me.uclHojoShiteiOutputKamokuCode.PageScroll(False)
                Me.uclHojoShiteiFromHojoCode.PageScroll(False)
                Me.uclHojoShiteiToHojoCode.PageScroll(False)
                Me.uclHojoShiteiKamokuCode1.PageScroll(False)
                Me.uclHojoShiteiKamokuCode2.PageScroll(False)
                Me.uclHojoShiteiKamokuCode3.PageScroll(False)
                Me.uclHojoShiteiKamokuCode4.PageScroll(False)
                Me.uclHojoShiteiKamokuCode5.PageScroll(False)
                Me.uclHojoShiteiKamokuCode6.PageScroll(False)
                Me.uclHojoShiteiKamokuCode7.PageScroll(False)
                Me.uclHojoShiteiKamokuCode8.PageScroll(False)
                Me.uclHojoShiteiKamokuCode9.PageScroll(False)
                Me.uclHojoShiteiKamokuCode10.PageScroll(False)
                '科目指定科目
                Me.uclKanjoShiteiFromKamokuCode.PageScroll(False)
                Me.uclKanjoShiteiToKamokuCode.PageScroll(False)
                Me.uclKanjoShiteiKamokuCode1.PageScroll(False)
                Me.uclKanjoShiteiKamokuCode2.PageScroll(False)
                Me.uclKanjoShiteiKamokuCode3.PageScroll(False)
                Me.uclKanjoShiteiKamokuCode4.PageScroll(False)
                Me.uclKanjoShiteiKamokuCode5.PageScroll(False)
                Me.uclKanjoShiteiKamokuCode6.PageScroll(False)
                Me.uclKanjoShiteiKamokuCode7.PageScroll(False)
                Me.uclKanjoShiteiKamokuCode8.PageScroll(False)
                Me.uclKanjoShiteiKamokuCode9.PageScroll(False)
                Me.uclKanjoShiteiKamokuCode10.PageScroll(False)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("案内後退処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Closes every form through FormController, but only if Validate succeeds for the focused
    ''' control.
    ''' </summary>
    Private Sub frmZaiHjHibetsuShukeiOutput_SF12KeyDown() Handles Me.SF12KeyDown
        Try
            If Me.Validate = True Then
                Framework.UI.FormController.Instance.AllClose()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("システム全終了時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' 案内画面選択後処理
    ''' </summary>
    ''' <param name="selectData">選択されたデータ</param>
    ''' <remarks></remarks>
    Private Sub uclControl_GuideSelected(ByVal selectData As DataSet) Handles uclOutputMonth.GuideSelected, uclKanjoShiteiKamokuCode10.GuideSelected, uclKanjoShiteiKamokuCode9.GuideSelected, uclKanjoShiteiKamokuCode8.GuideSelected, uclKanjoShiteiKamokuCode7.GuideSelected, uclKanjoShiteiKamokuCode6.GuideSelected, uclKanjoShiteiKamokuCode5.GuideSelected, uclKanjoShiteiKamokuCode4.GuideSelected, uclKanjoShiteiKamokuCode3.GuideSelected, uclKanjoShiteiKamokuCode2.GuideSelected, uclKanjoShiteiKamokuCode1.GuideSelected, uclKanjoShiteiToKamokuCode.GuideSelected, uclKanjoShiteiFromKamokuCode.GuideSelected, uclHojoShiteiOutputKamokuCode.GuideSelected, uclHojoShiteiToHojoCode.GuideSelected, uclHojoShiteiFromHojoCode.GuideSelected, uclHojoShiteiKamokuCode1.GuideSelected, uclHojoShiteiKamokuCode2.GuideSelected, uclHojoShiteiKamokuCode3.GuideSelected, uclHojoShiteiKamokuCode4.GuideSelected, uclHojoShiteiKamokuCode5.GuideSelected, uclHojoShiteiKamokuCode6.GuideSelected, uclHojoShiteiKamokuCode7.GuideSelected, uclHojoShiteiKamokuCode8.GuideSelected, uclHojoShiteiKamokuCode9.GuideSelected, uclHojoShiteiKamokuCode10.GuideSelected
        ' 常に次のコントロールへ
        Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
    End Sub

    ''' <summary>
    ''' Keeps the sub-account side tied to the output account. With no code, the name is cleared and
    ''' the panel and the first list box are disabled, which also stops the enable chain. With a
    ''' code, its internal ID is copied to the From/To boxes and to all ten list boxes so their
    ''' lookups use that account. Box 1 is then enabled to start the chain.
    ''' </summary>
    Private Sub OutputSet()
        If Me.uclHojoShiteiOutputKamokuCode.Text.Length = 0 Then
            ' vbNullString is Nothing, which a WinForms text box shows as empty text.
            Me.txtHojoShiteiOutputKamokuName.Text = vbNullString
            Me.pnlHojoShitei.Enabled = False
            uclHojoShiteiKamokuCode1.Enabled = False
        Else
            Me.pnlHojoShitei.Enabled = True
            Dim ID As Int32 = Me.uclHojoShiteiOutputKamokuCode.GetKamokuNaibuID
            uclHojoShiteiFromHojoCode.KamokuNaibuID = ID
            uclHojoShiteiToHojoCode.KamokuNaibuID = ID
            uclHojoShiteiKamokuCode1.KamokuNaibuID = ID
            uclHojoShiteiKamokuCode2.KamokuNaibuID = ID
            uclHojoShiteiKamokuCode3.KamokuNaibuID = ID
            uclHojoShiteiKamokuCode4.KamokuNaibuID = ID
            uclHojoShiteiKamokuCode5.KamokuNaibuID = ID
            uclHojoShiteiKamokuCode6.KamokuNaibuID = ID
            uclHojoShiteiKamokuCode7.KamokuNaibuID = ID
            uclHojoShiteiKamokuCode8.KamokuNaibuID = ID
            uclHojoShiteiKamokuCode9.KamokuNaibuID = ID
            uclHojoShiteiKamokuCode10.KamokuNaibuID = ID
            uclHojoShiteiKamokuCode1.Enabled = True
        End If
    End Sub
End Class
