' Handles the input side of an account ledger output form. The radio options decide whether the
' from/to account range group can be used. The range editors and the ten account slot editors turn
' the SF2/SF3 paging keys on only while they have focus, and choosing or confirming an account in
' a slot shows its name and opens the next slot. F9 runs the main chain: framework and form
' validation, an optional project check, copying every option and code into a ZaiGtMotochoData
' condition, calling the gateway's CreateReportData, then a no-data or unmatched-balance check
' before the result goes to ReportStartCallingAuto. The slot handlers reach Me.Item(index) and
' TxtHyojiName(index) through the number that IndexOfKamokuHojoCode parses from each slot
' control's name, so the number in a control's name is its index.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports GrapeCity.Win.Input

Partial Public Class frmZaiGtSuitochoOutput
    Inherits frmZaiFwPrintShijiBase

    ''' <summary>
    ''' 出力区分を切り替えた時のイベントです。
    ''' </summary>
    Private Sub optOutputKamoku_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles optOutputKamoku2.CheckedChanged, optOutputKamoku1.CheckedChanged, optOutputKamoku0.CheckedChanged

        ' Shared by the three output options. Switching options raises CheckedChanged on the
        ' option being cleared as well as on the one being set. Only the newly checked one gets
        ' past the first test, so the settings below are applied once per switch.
        Try
            If Not CType(sender, JalnorexRadioButton).Checked Then
                Return
            End If

            ' Range errors are cleared on every switch, including switches into modes 0 and 2,
            ' where the range group is disabled next. This way a mark left from earlier input does
            ' not stay on controls the user can no longer edit.
            uclKamokuCodeShiteiFrom.ClearError()
            uclKamokuCodeShiteiTo.ClearError()

            ' Select Case True runs the first Case whose condition is True. Modes 0 and 2 both
            ' disable the range group and only mode 1 enables it. Only mode 2 changes the slot
            ' group caption to GroupName_Shitei.
            Select Case True
                Case optOutputKamoku0.Checked
                    gpbKamokuCodeShitei.Enabled = False
                    gpbJogaiShiteiKamoku.Text = GroupName_Jogai

                Case optOutputKamoku1.Checked
                    gpbKamokuCodeShitei.Enabled = True
                    gpbJogaiShiteiKamoku.Text = GroupName_Jogai

                Case optOutputKamoku2.Checked
                    gpbKamokuCodeShitei.Enabled = False
                    gpbJogaiShiteiKamoku.Text = GroupName_Shitei
            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力区分を切り替えた時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 科目コードからフォーカスを取得したときのイベントです。
    ''' </summary>
    Private Sub uclKamokuCodeShiteiFrom_Enter(sender As Object, e As System.EventArgs) Handles uclKamokuCodeShiteiFrom.Enter
        ' This Enter/Leave pair follows the same pattern as the To control and the ten slots.
        ' SF2/SF3 get their captions and are enabled on entry, then are blanked and disabled on
        ' leave, so the paging keys act only while a code field has focus.
        Try
            Me.uclFunction.SF2KeyText = SF2Text
            Me.uclFunction.SF2Enabled = True
            Me.uclFunction.SF3KeyText = SF3Text
            Me.uclFunction.SF3Enabled = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コード(自)にフォーカスが移った時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 科目コードからフォーカスが外れた時のイベントです。
    ''' </summary>
    Private Sub uclKamokuCodeShiteiFrom_Leave(sender As Object, e As System.EventArgs) Handles uclKamokuCodeShiteiFrom.Leave
        ' Leaving blanks the captions and disables both keys again, undoing what the Enter handler
        ' set.
        Try
            Me.uclFunction.SF2KeyText = String.Empty
            Me.uclFunction.SF2Enabled = False
            Me.uclFunction.SF3KeyText = String.Empty
            Me.uclFunction.SF3Enabled = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コード(自)からフォーカスが移る時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 科目コードの照会画面から値が選択なった場合のイベントです。
    ''' </summary>
    Private Sub uclKamokuCodeShiteiFrom_GuideSelected() Handles uclKamokuCodeShiteiFrom.GuideSelected
        Try
            ' After a pick from the lookup, focus moves on as if Tab were pressed: forward, tab
            ' stops only, nested controls included, wrapping at the end.
            Me.SelectNextControl(uclKamokuCodeShiteiFrom, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コード(自)でガイドが選択された時に例外が発生しました。", ex)
        End Try
    End Sub


    ''' <summary>
    ''' 科目コードからフォーカスを取得したときのイベントです。
    ''' </summary>
    Private Sub uclKamokuCodeShiteiTo_Enter(sender As Object, e As System.EventArgs) Handles uclKamokuCodeShiteiTo.Enter
        ' Same SF2/SF3 set-up as for the From control; the Leave handler below undoes it.
        Try
            Me.uclFunction.SF2KeyText = SF2Text
            Me.uclFunction.SF2Enabled = True
            Me.uclFunction.SF3KeyText = SF3Text
            Me.uclFunction.SF3Enabled = True

        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コード(至)にフォーカスが移った時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 科目コードからフォーカスが外れた時のイベントです。
    ''' </summary>
    Private Sub uclKamokuCodeShiteiTo_Leave(sender As Object, e As System.EventArgs) Handles uclKamokuCodeShiteiTo.Leave
        Try
            Me.uclFunction.SF2KeyText = String.Empty
            Me.uclFunction.SF2Enabled = False
            Me.uclFunction.SF3KeyText = String.Empty
            Me.uclFunction.SF3Enabled = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コード(至)からフォーカスが移る時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 科目コード(至)でEnterキーが押下されてフォーカスが外れた際、科目コード(至)が未入力の場合、
    ''' 科目コード(至)に科目コード(自)をコピーする
    ''' </summary>
    Private Sub uclKamokuCodeShiteiTo_KamokuKeyExit(sender As System.Object, e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclKamokuCodeShiteiTo.KamokuKeyExit
        ' Fills an empty To from From, but only when the user presses Enter; other exit keys leave
        ' To empty. A To whose kamoku internal ID is -1, the empty value, gets both internal IDs
        ' copied from From. A To that already has an account is left alone.
        Try
            If Not e.Key = ExitKeys.Enter Then
                Return
            End If
            If Not uclKamokuCodeShiteiTo.GetKamokuNaibuID = -1 Then
                Return
            End If

            ' Both IDs are copied, so the range collapses onto one point. With From set to account
            ' 100 sub-account 5 and To left empty, Enter makes To 100/5 as well.
            uclKamokuCodeShiteiTo.SetKamokuNaibuIDDBValue(uclKamokuCodeShiteiFrom.GetKamokuNaibuIDDBValue)
            uclKamokuCodeShiteiTo.SetHojoNaibuIDDBValue(uclKamokuCodeShiteiFrom.GetHojoNaibuIDDBValue)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コード(至)からキー押下によってフォーカスが外れる時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 科目補助コードからフォーカスが外れた場合のイベントです。
    ''' </summary>
    Private Sub uclKamokuCodeShiteiTo_HojoKeyExit(sender As System.Object, e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclKamokuCodeShiteiTo.HojoKeyExit
        ' Sub-account counterpart of the handler above, again only for Enter. It copies From's
        ' hojo ID only when To's hojo is still empty and To's kamoku code equals From's. For
        ' example, From 100/5 with To 100/blank becomes To 100/5, while To 200/blank keeps its
        ' blank sub-account.
        Try
            If Not e.Key = ExitKeys.Enter Then
                Return
            End If

            ' The test is Equals(String.Empty), so a hojo code made of spaces counts as filled
            ' here. The F9 handler, by contrast, trims before testing the range hojo codes.
            If Not uclKamokuCodeShiteiTo.HojoCode.Equals(String.Empty) Then
                Return
            End If

            If Not uclKamokuCodeShiteiTo.KamokuCode = uclKamokuCodeShiteiFrom.KamokuCode Then
                Return
            End If

            uclKamokuCodeShiteiTo.SetHojoNaibuIDDBValue(uclKamokuCodeShiteiFrom.GetHojoNaibuIDDBValue)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コード(至)からキー押下によってフォーカスが外れる時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 科目コードの照会画面から値が選択なった場合のイベントです。
    ''' </summary>
    Private Sub uclKamokuCodeShiteiTo_GuideSelected() Handles uclKamokuCodeShiteiTo.GuideSelected
        Try
            ' Same forward focus move as the From control's guide handler.
            Me.SelectNextControl(uclKamokuCodeShiteiTo, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コード(至)でガイドが選択された時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 科目コードの照会画面から値が選択なった場合のイベントです。
    ''' </summary>
    Private Sub uclKamokuHojoCode_GuideSelected() Handles uclKamokuHojoCode1.GuideSelected, uclKamokuHojoCode10.GuideSelected, uclKamokuHojoCode9.GuideSelected, uclKamokuHojoCode8.GuideSelected, uclKamokuHojoCode7.GuideSelected, uclKamokuHojoCode6.GuideSelected, uclKamokuHojoCode5.GuideSelected, uclKamokuHojoCode4.GuideSelected, uclKamokuHojoCode3.GuideSelected, uclKamokuHojoCode2.GuideSelected
        ' The handler has no sender parameter, so the slot is taken from ActiveControl. This
        ' assumes the slot that raised the guide still has focus; otherwise the cast or the index
        ' lookup throws into the Catch.
        Try
            Dim uclKamokuHojo As ZaiFwKamokuHojoIDTextEditor = CType(Me.ActiveControl, ZaiFwKamokuHojoIDTextEditor)
            ' The index is the number at the end of the control's name, so slot uclKamokuHojoCode3
            ' yields 3 for both Me.Item and TxtHyojiName.
            Dim index As Integer = IndexOfKamokuHojoCode(uclKamokuHojo)

            '補助コードが変わった際に表示名を変更する。
            If 0 < Me.Item(index).GetHojoNaibuID Then
                ' A positive hojo internal ID shows the sub-account name; an ID of 0 or -1 falls
                ' back to the account name below.
                TxtHyojiName(index).Text = Me.Item(index).GetHojoName
            Else
                TxtHyojiName(index).Text = Me.Item(index).GetKamokuName
            End If

            '科目コードが選択された場合、選択されていない直前の科目コードチェックボックス以外は活性化にする
            '科目コードNo.1～10でNo.10は対象外
            If Not uclKamokuHojo.GetKamokuNaibuID.Equals(-1) Then
                ' The LastKamokuIndex test keeps index + 1 from running past the final slot. For
                ' any other slot, a chosen account (internal ID not -1) opens the next slot if it
                ' was disabled, so slot 3 opens slot 4.
                If Not index.Equals(LastKamokuIndex) Then
                    If Not Me.Item(index + 1).Enabled Then
                        Me.Item(index + 1).Enabled = True
                    End If
                End If
            End If

            ' Focus then moves on from the slot that still has focus, in the same way as the range
            ' controls' guide handlers.
            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ガイドで項目を選択した時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 科目コードからフォーカスを取得したときのイベントです。
    ''' </summary>
    Private Sub uclKamokuHojoCode_Enter(sender As Object, e As System.EventArgs) Handles uclKamokuHojoCode1.Enter, uclKamokuHojoCode10.Enter, uclKamokuHojoCode9.Enter, uclKamokuHojoCode8.Enter, uclKamokuHojoCode7.Enter, uclKamokuHojoCode6.Enter, uclKamokuHojoCode5.Enter, uclKamokuHojoCode4.Enter, uclKamokuHojoCode3.Enter, uclKamokuHojoCode2.Enter
        ' The same SF2/SF3 pairing as the range controls, shared by all ten slots.
        Try
            Me.uclFunction.SF2KeyText = SF2Text
            Me.uclFunction.SF2Enabled = True
            Me.uclFunction.SF3KeyText = SF3Text
            Me.uclFunction.SF3Enabled = True

        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コードにフォーカスが移った時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 科目コードからフォーカスが外れた時のイベントです。
    ''' </summary>
    Private Sub uclKamokuHojoCode_Leave(sender As Object, e As System.EventArgs) Handles uclKamokuHojoCode1.Leave, uclKamokuHojoCode10.Leave, uclKamokuHojoCode9.Leave, uclKamokuHojoCode8.Leave, uclKamokuHojoCode7.Leave, uclKamokuHojoCode6.Leave, uclKamokuHojoCode5.Leave, uclKamokuHojoCode4.Leave, uclKamokuHojoCode3.Leave, uclKamokuHojoCode2.Leave
        Try
            Me.uclFunction.SF2KeyText = String.Empty
            Me.uclFunction.SF2Enabled = False
            Me.uclFunction.SF3KeyText = String.Empty
            Me.uclFunction.SF3Enabled = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コードからフォーカスが移る時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 科目コードが確定した時のイベントです。
    ''' </summary>
    Private Sub uclKamokuHojoCode_Validated(sender As Object, e As System.EventArgs) Handles uclKamokuHojoCode1.Validated, uclKamokuHojoCode10.Validated, uclKamokuHojoCode9.Validated, uclKamokuHojoCode8.Validated, uclKamokuHojoCode7.Validated, uclKamokuHojoCode6.Validated, uclKamokuHojoCode5.Validated, uclKamokuHojoCode4.Validated, uclKamokuHojoCode3.Validated, uclKamokuHojoCode2.Validated
        Try
            ' Runs for typed entry as well as guide picks. Unlike the guide handler, it takes the
            ' slot from sender, so it works after focus has already moved on.
            Dim uclKamokuHojo As ZaiFwKamokuHojoIDTextEditor = CType(sender, ZaiFwKamokuHojoIDTextEditor)
            ' Nothing is redone unless the account or sub-account changed. Both flags are reset
            ' right after, so validating the same slot again without an edit leaves the name and
            ' the next slot untouched.
            If Not uclKamokuHojo.KamokuModified AndAlso Not uclKamokuHojo.HojoModified Then
                Return
            End If

            uclKamokuHojo.KamokuModified = False
            uclKamokuHojo.HojoModified = False

            Dim index As Integer = IndexOfKamokuHojoCode(uclKamokuHojo)
            '補助コードが変わった際に表示名を変更する。
            If 0 < Me.Item(index).GetHojoNaibuID Then
                ' Same naming rule as the guide handler: a positive hojo ID shows the hojo name,
                ' otherwise the kamoku name is shown.
                TxtHyojiName(index).Text = Me.Item(index).GetHojoName
            Else
                TxtHyojiName(index).Text = Me.Item(index).GetKamokuName
            End If

            '科目コードが選択された場合、選択されていない直前の科目コードチェックボックス以外は活性化にする
            '科目コードNo.1～10でNo.10は対象外
            If Not uclKamokuHojo.GetKamokuNaibuID.Equals(-1) Then
                If Not index.Equals(LastKamokuIndex) Then
                    If Not Me.Item(index + 1).Enabled Then
                        Me.Item(index + 1).Enabled = True
                        ' Focus jumps only when the next slot was disabled, which means only the
                        ' first time that slot is opened. Re-editing slot 3 while slot 4 is
                        ' already enabled leaves focus wherever Tab or a click sends it.
                        Me.Item(index + 1).Focus()
                    End If
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コードが確定した時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Handles the ten ShoriKamoku editors, which carry an account only. When an editor reports a
    ''' change, the display name at the index IndexOfKamokuCode gives for it is set to the account
    ''' name. Unchanged editors are skipped.
    ''' </summary>
    Private Sub uclShoriKamokuCode_Validated(sender As System.Object, e As System.EventArgs) Handles uclShoriKamokuCode1.Validated, uclShoriKamokuCode2.Validated, uclShoriKamokuCode3.Validated, uclShoriKamokuCode4.Validated, uclShoriKamokuCode5.Validated, uclShoriKamokuCode6.Validated, uclShoriKamokuCode7.Validated, uclShoriKamokuCode8.Validated, uclShoriKamokuCode9.Validated, uclShoriKamokuCode10.Validated
        Try
            Dim uclShoriKamoku As ZaiFwKamokuIDTextEditor = DirectCast(sender, ZaiFwKamokuIDTextEditor)
            If Not uclShoriKamoku.Modified Then
                Return
            End If

            Dim index As Integer = IndexOfKamokuCode(uclShoriKamoku)

            TxtHyojiName(index).Text = Me.Item(index).GetKamokuName
        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コードが確定した時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 科目コードの照会画面から値が選択なった場合のイベントです。
    ''' </summary>
    Private Sub uclKamokuCode_GuideSelected(ByVal SelectData As DataSet) Handles uclShoriKamokuCode1.GuideSelected, uclShoriKamokuCode2.GuideSelected, uclShoriKamokuCode3.GuideSelected, uclShoriKamokuCode4.GuideSelected, uclShoriKamokuCode5.GuideSelected, uclShoriKamokuCode6.GuideSelected, uclShoriKamokuCode7.GuideSelected, uclShoriKamokuCode8.GuideSelected, uclShoriKamokuCode9.GuideSelected, uclShoriKamokuCode10.GuideSelected
        Try
            ' The guide is raised by a ShoriKamoku editor, but the name is written for whichever
            ' kamoku-hojo slot is active. When the active control is not a kamoku-hojo editor,
            ' nothing is updated.
            If Not TypeOf Me.ActiveControl Is ZaiFwKamokuHojoIDTextEditor Then
                Return
            End If

            Dim uclKamokuHojo As ZaiFwKamokuHojoIDTextEditor = CType(Me.ActiveControl, ZaiFwKamokuHojoIDTextEditor)
            Dim index As Integer = IndexOfKamokuHojoCode(uclKamokuHojo)

            '補助コードが変わった際に表示名を変更する。
            TxtHyojiName(index).Text = Me.Item(index).GetKamokuName

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ガイドで項目を選択した時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' F6:出力様式が押下された時のイベントです。
    ''' </summary>
    Private Sub frmZaiGtSuitochoOutput_F6KeyDown() Handles Me.F6KeyDown
        Try
            ' The style dialog is shown modally through FormController with this form as owner.
            ' The Using block disposes it once ShowDialog returns or throws.
            Using dlgStyleInput As New frmZaiFw2PrintStyleInput
                FormController.Instance.ShowDialog(dlgStyleInput, Me, Nothing)
            End Using
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F6:出力様式が押下された時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' F9:出力開始が押下された時のイベントです。
    ''' </summary>
    Private Sub frmZaiGtSuitochoOutput_F9KeyDown() Handles Me.F9KeyDown
        Try
            'Validate()(FWのバリデートチェック)
            If Not Me.Validate() Then
                ' Every Return or Exit Try in this Try still runs the Finally block. So
                ' CloseProgress and SetFunctionKey(True) run here too, even though the progress
                ' form has not been shown yet.
                Return
            End If
            'IsValidForm()(個別のバリデートチェック)
            If Not IsValidForm() Then
                ' IsValidForm runs only after the framework's Validate succeeds, so the form-level
                ' checks see values that passed control validation.
                Return
            End If

            ' The project check runs only when the basic-info flag ProjectKanriShiyoKbn is set. It
            ' receives the To month's month count, "0" when optOutputKbn1 is checked or "1"
            ' otherwise, and True. A True result ends the handler.
            If m_BasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn Then
                If MyBase.IsProjectCalcErr(uclToOutputMonth.GetTsukisu,
                                    CStr(IIf(optOutputKbn1.Checked, "0", "1")),
                                    True) Then
                    Return
                End If
            End If

            '抽出中フォームを表示
            MyBase.ShowProgress()

            ' SetFunctionKey(False) here is paired with SetFunctionKey(True) in Finally. Whatever
            ' it switches off stays off during extraction and comes back on at every exit path.
            Me.SetFunctionKey(False)

            'DBから値を取得
            Dim condition As ZaiGtMotochoData = New ZaiGtMotochoData()
            '起期
            condition.KiKbn = Me.KiKbn

            '対象月（自）
            condition.TsukiFrom = CInt(uclFromOutputMonth.Value)

            '対象月（至）
            condition.TsukiTo = CInt(uclToOutputMonth.Value)

            '決算振替
            If optKessanShiwake0.Checked Then
                '決算のみを除く
                condition.KessanShiwakeKbn = 0
            ElseIf optKessanShiwake1.Checked Then
                '決算のみを含む
                condition.KessanShiwakeKbn = 1
            End If

            '出力科目
            Select Case True
                ' Select Case True maps the three options to OutPutKamoku 0, 1 and 2. If none is
                ' checked, the value is not set here.
                Case optOutputKamoku0.Checked
                    '全科目
                    condition.OutPutKamoku = 0
                Case optOutputKamoku1.Checked
                    '科目・補助科目指定
                    condition.OutPutKamoku = 1
                Case optOutputKamoku2.Checked
                    '指定科目を除く
                    condition.OutPutKamoku = 2
            End Select

            ' The from/to range is read only in mode 1, the only mode where its group is enabled.
            ' An empty kamoku (-1) becomes 0 and a blank or all-space hojo becomes "". So an empty
            ' From with To 300/blank goes out as 0/"" to 300/"".
            If condition.OutPutKamoku = 1 Then
                If uclKamokuCodeShiteiFrom.KamokuCode = -1 Then
                    condition.JiKamokuCodeFrom = 0
                Else
                    condition.JiKamokuCodeFrom = uclKamokuCodeShiteiFrom.KamokuCode
                End If

                If uclKamokuCodeShiteiFrom.HojoCode.Trim.Equals("") Then
                    condition.JiHojoCodeFrom = ""
                Else
                    condition.JiHojoCodeFrom = uclKamokuCodeShiteiFrom.HojoCode
                End If

                If uclKamokuCodeShiteiTo.KamokuCode = -1 Then
                    condition.JiKamokuCodeTo = 0
                Else
                    condition.JiKamokuCodeTo = uclKamokuCodeShiteiTo.KamokuCode
                End If

                If uclKamokuCodeShiteiTo.HojoCode.Trim.Equals("") Then
                    condition.JiHojoCodeTo = ""
                Else
                    condition.JiHojoCodeTo = uclKamokuCodeShiteiTo.HojoCode
                End If
            Else
                ' In the other modes only the range hojo codes are cleared; JiKamokuCodeFrom and
                ' JiKamokuCodeTo are not set here.
                condition.JiHojoCodeFrom = ""
                condition.JiHojoCodeTo = ""
            End If

            '科目コード1
            If uclKamokuHojoCode1.KamokuCode = -1 Then
                ' All ten slots are copied in every mode, using the same rule as the range: kamoku
                ' -1 becomes 0. Hojo codes are copied as they stand, without the trim applied to
                ' the range hojo codes.
                condition.JiShiteiKamoku1 = 0
            Else
                condition.JiShiteiKamoku1 = uclKamokuHojoCode1.KamokuCode
            End If

            '補助コード1
            condition.JiShiteiHojo1 = uclKamokuHojoCode1.HojoCode


            '科目コード2
            If uclKamokuHojoCode2.KamokuCode = -1 Then
                condition.JiShiteiKamoku2 = 0
            Else
                condition.JiShiteiKamoku2 = uclKamokuHojoCode2.KamokuCode
            End If

            '補助コード2
            condition.JiShiteiHojo2 = uclKamokuHojoCode2.HojoCode


            '科目コード3
            If uclKamokuHojoCode3.KamokuCode = -1 Then
                condition.JiShiteiKamoku3 = 0
            Else
                condition.JiShiteiKamoku3 = uclKamokuHojoCode3.KamokuCode
            End If

            '補助コード3
            condition.JiShiteiHojo3 = uclKamokuHojoCode3.HojoCode


            '科目コード4
            If uclKamokuHojoCode4.KamokuCode = -1 Then
                condition.JiShiteiKamoku4 = 0
            Else
                condition.JiShiteiKamoku4 = uclKamokuHojoCode4.KamokuCode
            End If

            '補助コード4
            condition.JiShiteiHojo4 = uclKamokuHojoCode4.HojoCode


            '科目コード5
            If uclKamokuHojoCode5.KamokuCode = -1 Then
                condition.JiShiteiKamoku5 = 0
            Else
                condition.JiShiteiKamoku5 = uclKamokuHojoCode5.KamokuCode
            End If

            '補助コード5
            condition.JiShiteiHojo5 = uclKamokuHojoCode5.HojoCode


            '科目コード6
            If uclKamokuHojoCode6.KamokuCode = -1 Then
                condition.JiShiteiKamoku6 = 0
            Else
                condition.JiShiteiKamoku6 = uclKamokuHojoCode6.KamokuCode
            End If

            '補助コード6
            condition.JiShiteiHojo6 = uclKamokuHojoCode6.HojoCode


            '科目コード7
            If uclKamokuHojoCode7.KamokuCode = -1 Then
                condition.JiShiteiKamoku7 = 0
            Else
                condition.JiShiteiKamoku7 = uclKamokuHojoCode7.KamokuCode
            End If

            '補助コード7
            condition.JiShiteiHojo7 = uclKamokuHojoCode7.HojoCode


            '科目コード8
            If uclKamokuHojoCode8.KamokuCode = -1 Then
                condition.JiShiteiKamoku8 = 0
            Else
                condition.JiShiteiKamoku8 = uclKamokuHojoCode8.KamokuCode
            End If

            '補助コード8
            condition.JiShiteiHojo8 = uclKamokuHojoCode8.HojoCode


            '科目コード9
            If uclKamokuHojoCode9.KamokuCode = -1 Then
                condition.JiShiteiKamoku9 = 0
            Else
                condition.JiShiteiKamoku9 = uclKamokuHojoCode9.KamokuCode
            End If

            '補助コード9
            condition.JiShiteiHojo9 = uclKamokuHojoCode9.HojoCode


            '科目コード10
            If uclKamokuHojoCode10.KamokuCode = -1 Then
                condition.JiShiteiKamoku10 = 0
            Else
                condition.JiShiteiKamoku10 = uclKamokuHojoCode10.KamokuCode
            End If

            '補助コード10
            condition.JiShiteiHojo10 = uclKamokuHojoCode10.HojoCode


            '抽出処理
            Dim resultDataClass As New ServiceGateway.ZaiGtSuitochoOutputCreateLogicGW()
            ' CreateReportData does the extraction through the service gateway using the user
            ' context and the filled condition. Its result carries the data-present and
            ' unmatched-balance flags tested below.
            Dim outputResultData As ZaiGtSuitochoOutputResultData = resultDataClass.CreateReportData(Me.UserContext, condition)

            '両面印刷の設定
            If optAutoDuplex.Checked Then
                ' isDuplexBackBlankPrint follows the checkbox only when automatic duplex is
                ' chosen. Without duplex both flags are forced to False, so a leftover check in
                ' chkDuplexBackPageBreak has no effect.
                outputResultData.isDuplex = True
                outputResultData.isDuplexBackBlankPrint = chkDuplexBackPageBreak.Checked
            Else
                outputResultData.isDuplex = False
                outputResultData.isDuplexBackBlankPrint = False
            End If

            '抽出中フォームを閉じる
            MyBase.CloseProgress()

            '帳票の表示とキャンセルの切り分け
            Dim fChk As Boolean = True

            ' The progress form is closed before these checks, so it is already gone when the
            ' message boxes below appear. No data shows Zai_Err_OutputNoData and stops. An
            ' unmatched balance asks Zai_Con_UnmatchZandaka, and only Yes goes on. With data and
            ' no mismatch, fChk stays True.
            If Not outputResultData.OutputDataFlg Then
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_OutputNoData")
                fChk = False

            ElseIf outputResultData.AnMatchUmuFlg Then
                If UIUtil.ShowMessage(Me.UserContext, "Zai_Con_UnmatchZandaka") = Windows.Forms.DialogResult.Yes Then
                    fChk = True
                Else
                    fChk = False
                End If
            End If

            If Not fChk Then
                ' Exit Try skips the report call but still passes through Finally.
                Exit Try
            End If


            '帳票の選択
            Dim inputData As New PrintShijiDataInfo()
            ' The result is registered under the report key "ZaiGtSuitochoOutputEdit" with Nothing
            ' as the second argument, and that list is then handed to ReportStartCallingAuto.
            inputData.Add("ZaiGtSuitochoOutputEdit", Nothing, outputResultData)

            Me.ReportStartCallingAuto(inputData)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F9:出力開始が押下された時に例外が発生しました。", ex)
        Finally
            ' This CloseProgress runs on every exit, including exceptions thrown between
            ' ShowProgress and the earlier CloseProgress. On a normal run it is therefore called
            ' twice.
            MyBase.CloseProgress()
            Me.SetFunctionKey(True)
        End Try
    End Sub

    ''' <summary>
    ''' F12:終了が押下された時のイベントです。
    ''' </summary>
    Private Sub frmZaiGtSuitochoOutput_F12KeyDown() Handles Me.F12KeyDown
        Try
            ' F12 closes only this form, whereas SF12 below closes all forms through
            ' FormController.Instance.AllClose.
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12:終了が押下された時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' SF2:案内前進が押下された時のイベントです。
    ''' </summary>
    Private Sub frmZaiGtSuitochoOutput_SF2KeyDown() Handles Me.SF2KeyDown
        Try
            If TypeOf Me.ActiveControl Is ZaiFwKamokuHojoIDTextEditor Then
                ' SF2 pages forward with PageScroll(True) when a kamoku-hojo editor or a month
                ' editor has focus. Any other focused control is ignored.
                CType(Me.ActiveControl, ZaiFwKamokuHojoIDTextEditor).PageScroll(True)

            ElseIf TypeOf Me.ActiveControl Is ZaiFwTsukiAppointTextEditor Then
                CType(Me.ActiveControl, ZaiFwTsukiAppointTextEditor).PageScroll(True)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF2:案内前進が押下された時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' SF3:案内後退が押下された時のイベントです。
    ''' </summary>
    Private Sub frmZaiGtSuitochoOutput_SF3KeyDown() Handles Me.SF3KeyDown
        Try
            If TypeOf Me.ActiveControl Is ZaiFwKamokuHojoIDTextEditor Then
                ' SF3 works the same way, using PageScroll(False) to page back.
                CType(Me.ActiveControl, ZaiFwKamokuHojoIDTextEditor).PageScroll(False)

            ElseIf TypeOf Me.ActiveControl Is ZaiFwTsukiAppointTextEditor Then
                CType(Me.ActiveControl, ZaiFwTsukiAppointTextEditor).PageScroll(False)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF3:案内後退が押下された時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' SF12:全終了が押下された時のイベントです。
    ''' </summary>
    Private Sub frmZaiGtSuitochoOutput_SF12KeyDown() Handles Me.SF12KeyDown
        Try
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12:全終了が押下された時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 科目・補助科目コードコントロールから対応するインデックスを算出します。
    ''' </summary>
    ''' <param name="uclKamokuHojo">対象の科目・補助科目コードコントロール</param>
    ''' <returns>インデックス</returns>
    Private Function IndexOfKamokuHojoCode(uclKamokuHojo As ZaiFwKamokuHojoIDTextEditor) As Integer

        ' The slot number is whatever follows the "uclKamokuHojoCode" prefix in the control's
        ' Name: "uclKamokuHojoCode10" gives "10" and then 10. A non-numeric suffix makes
        ' Integer.Parse throw, and a name shorter than the prefix makes Substring throw. Either
        ' exception surfaces in the caller's Catch, so renaming a slot control breaks every
        ' handler that uses this.
        Dim strNum As String = uclKamokuHojo.Name.Substring("uclKamokuHojoCode".Length)

        Return Integer.Parse(strNum)
    End Function
End Class
