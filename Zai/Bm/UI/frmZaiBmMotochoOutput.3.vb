' Event handlers for a ledger-style output form that collects an account range, up to ten
' individually entered account codes, a department range, a month range and print options, then
' builds and starts a report. The ten account editors share their handlers: each slot is found
' from the numeric suffix of the control's name, and entering a valid code enables the next slot.
' The SF2/SF3 paging keys are switched on when a code editor gains focus and off when it loses it,
' and the SF2/SF3 handlers pass the scroll to whichever editor is active. F9 runs the main path:
' it validates, copies the controls into a ZaiGtMotochoData request, gets report data from the
' service gateway, builds a page tree from the returned header rows, asks for confirmation if
' there is no data or a balance mismatch, and hands both to ReportStartCallingAuto. It relies on
' m_OutputStyle and m_BasicInfoData, which F6 can change by opening the output style dialog.
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Framework.Data.FwMasterData
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw.Data.FW.ZaiMasterData
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data.FW.ZaiMasterData

Partial Public Class frmZaiBmMotochoOutput
    Inherits frmZaiFwPrintShijiBase

#Region "コントロールイベント実装"
    ''' <summary>
    ''' 科目コード(自)からキー押下によってフォーカスが外れる時に発生します。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclFromKamokuCode_KeyExit(sender As Object, e As GrapeCity.Win.Input.KeyExitEventArgs) _
        Handles uclFromKamokuCode.KeyExit

        ' Only the Down key is handled, and only when the From code has no resolved account
        ' (internal ID -1). Both the To code and its name are cleared, and focus goes to the
        ' control after uclToKamokuCode in tab order (forward, tab stops only, nested, wrapping),
        ' so the user skips the To editor.
        Try
            If e.Key = GrapeCity.Win.Input.ExitKeys.Down Then
                If uclFromKamokuCode.GetKamokuNaibuID.Equals(-1) Then
                    uclToKamokuCode.DBValue = DBNull.Value
                    txtToKamokuName.DBValue = DBNull.Value
                    Me.SelectNextControl(uclToKamokuCode, True, True, True, True)
                End If
            End If
        Catch ex As Exception
            '例外発生
            UIUtil.ShowErrorMessage("科目コード(自)からキー押下によってフォーカスが外れる時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 科目コード(自)でガイドが選択された時に発生します。
    ''' </summary>
    ''' <param name="SelectData"></param>
    ''' <remarks></remarks>
    Private Sub uclFromKamokuCode_GuideSelected(ByVal SelectData As System.Data.DataSet) _
            Handles uclFromKamokuCode.GuideSelected

        ' The name is taken from the editor after the guide pick, then focus moves on in tab
        ' order, just as if the user had confirmed the code.
        Try
            txtFromKamokuName.Text = uclFromKamokuCode.GetKamokuname
            'フォーカス移動
            Me.SelectNextControl(uclFromKamokuCode, True, True, True, True)
        Catch ex As Exception
            '例外発生
            UIUtil.ShowErrorMessage("科目コード(自)でガイドが選択された時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 科目コード(至)にフォーカスが移った時に発生します。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclToKamokuCode_Enter(sender As Object, e As EventArgs) _
        Handles uclToKamokuCode.Enter

        ' The paging captions and keys are on only while this editor has focus. The Leave handler
        ' turns them off again, and the SF2/SF3 handlers act only if the active control is a
        ' supported editor type.
        Try
            Me.uclFunction.SF2KeyText = Me.SF2Text
            Me.uclFunction.SF2Enabled = True
            Me.uclFunction.SF3KeyText = Me.SF3Text
            Me.uclFunction.SF3Enabled = True
        Catch ex As Exception
            '例外発生
            UIUtil.ShowErrorMessage("科目コード(至)にフォーカスが移った時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 科目コード(至)からフォーカスが外れる時に発生します。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclToKamokuCode_Leave(sender As Object, e As EventArgs) _
        Handles uclToKamokuCode.Leave

        ' Clearing the captions and disabling SF2/SF3 here undoes the Enter handler, so the paging
        ' keys are never left active for a control that cannot page.
        Try
            Me.uclFunction.SF2KeyText = String.Empty
            Me.uclFunction.SF2Enabled = False
            Me.uclFunction.SF3KeyText = String.Empty
            Me.uclFunction.SF3Enabled = False
        Catch ex As Exception
            '例外発生
            UIUtil.ShowErrorMessage("科目コード(至)からフォーカスが外れる時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 科目コード(至)値が確定した時に発生します。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclToKamokuCode_Validated(sender As Object, e As EventArgs) _
        Handles uclToKamokuCode.Validated

        ' The Modified flag makes the name refresh run only after a real edit. Resetting it means
        ' a later Validated with no new input exits early.
        Try
            If Not uclToKamokuCode.Modified Then
                Exit Sub
            End If

            uclToKamokuCode.Modified = False
            txtToKamokuName.Text = uclToKamokuCode.GetKamokuname

        Catch ex As Exception
            '例外発生
            UIUtil.ShowErrorMessage("科目コード(至)の値が確定した時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 科目コード(至)からキー押下によってフォーカスが外れる時に発生します。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclToKamokuCode_KeyExit(sender As Object, e As GrapeCity.Win.Input.KeyExitEventArgs) _
        Handles uclToKamokuCode.KeyExit

        ' With the Down key and no resolved To code, the From code and name are copied into the To
        ' fields, so the range becomes a single account. For example, if From is 100 and To is
        ' empty, both become 100.
        Try
            If e.Key = GrapeCity.Win.Input.ExitKeys.Down Then
                If uclToKamokuCode.GetKamokuNaibuID.Equals(-1) Then
                    uclToKamokuCode.DBValue = uclFromKamokuCode.DBValue
                    txtToKamokuName.DBValue = txtFromKamokuName.DBValue
                End If
            End If
        Catch ex As Exception
            '例外発生
            UIUtil.ShowErrorMessage("科目コード(至)からキー押下によってフォーカスが外れる時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 科目コード(至)でガイドが選択された時に発生します。
    ''' </summary>
    ''' <param name="SelectData"></param>
    ''' <remarks></remarks>
    Private Sub uclToKamokuCode_GuideSelected(ByVal SelectData As System.Data.DataSet) _
            Handles uclToKamokuCode.GuideSelected

        ' Same pattern as the From guide: the name is copied from the editor after selection, and
        ' focus then advances in tab order.
        Try
            txtToKamokuName.Text = uclToKamokuCode.GetKamokuname
            'フォーカス移動
            Me.SelectNextControl(uclToKamokuCode, True, True, True, True)
        Catch ex As Exception
            '例外発生
            UIUtil.ShowErrorMessage("科目コード(至)でガイドが選択された時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 科目コードにフォーカスが移った時に発生します。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclKamokuCode_Enter(sender As Object, e As EventArgs) _
        Handles uclKamokuCode1.Enter, uclKamokuCode2.Enter, uclKamokuCode3.Enter, uclKamokuCode4.Enter, uclKamokuCode5.Enter _
                , uclKamokuCode6.Enter, uclKamokuCode7.Enter, uclKamokuCode8.Enter, uclKamokuCode9.Enter, uclKamokuCode10.Enter

        ' One handler serves all ten account-code slots and turns the paging keys on exactly as
        ' for the To editor.
        Try
            Me.uclFunction.SF2KeyText = Me.SF2Text
            Me.uclFunction.SF2Enabled = True
            Me.uclFunction.SF3KeyText = Me.SF3Text
            Me.uclFunction.SF3Enabled = True
        Catch ex As Exception
            '例外発生
            UIUtil.ShowErrorMessage("科目コードにフォーカスが移った時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 科目コードからフォーカスが外れる時に発生します。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclKamokuCode_Leave(sender As Object, e As EventArgs) _
        Handles uclKamokuCode1.Leave, uclKamokuCode2.Leave, uclKamokuCode3.Leave, uclKamokuCode4.Leave, uclKamokuCode5.Leave _
                , uclKamokuCode6.Leave, uclKamokuCode7.Leave, uclKamokuCode8.Leave, uclKamokuCode9.Leave, uclKamokuCode10.Leave

        ' Shared Leave handler for the ten slots; it disables SF2/SF3 so they are active only
        ' while a slot has focus.
        Try
            Me.uclFunction.SF2KeyText = String.Empty
            Me.uclFunction.SF2Enabled = False
            Me.uclFunction.SF3KeyText = String.Empty
            Me.uclFunction.SF3Enabled = False

        Catch ex As Exception
            '例外発生
            UIUtil.ShowErrorMessage("科目コードからフォーカスが外れる時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 科目コードの値が確定した時に発生します。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclKamokuCode_Validated(sender As Object, e As EventArgs) _
        Handles uclKamokuCode1.Validated, uclKamokuCode2.Validated, uclKamokuCode3.Validated, uclKamokuCode4.Validated, uclKamokuCode5.Validated _
                , uclKamokuCode6.Validated, uclKamokuCode7.Validated, uclKamokuCode8.Validated, uclKamokuCode9.Validated, uclKamokuCode10.Validated
        ' The sender gives the slot that was confirmed. Its position (1 to 10) comes from its
        ' control name and is used with TxtHyojiName and the form's default indexer.
        Dim uclKamoku As ZaiFwKamokuIDTextEditor
        Dim index As Integer
        Try
            uclKamoku = CType(sender, ZaiFwKamokuIDTextEditor)
            ' Unedited slots exit at once. The flag is reset before the slot's name and the next
            ' slot are updated.
            If Not uclKamoku.Modified Then
                Exit Sub
            End If

            uclKamoku.Modified = False
            'インデックス取得
            index = IndexOfKamokuCode(uclKamoku)

            ' The display name for the slot is read through the form's indexer at the same index
            ' as the name text box.
            TxtHyojiName(index).Text = Me(index).GetKamokuname()

            '入力された場合、Index + 1行めを設定可能にする
            If Not uclKamoku.GetKamokuNaibuID.Equals(-1) Then
                ' Slot 10 is the last one, so no Me(11) is touched. For example, a valid code in
                ' uclKamokuCode3 enables Me(4), but only focuses it if it was disabled; an already
                ' enabled slot does not take focus.
                If Not index.Equals(10) Then
                    If Not Me(index + 1).Enabled Then
                        Me(index + 1).Enabled = True
                        Me(index + 1).Focus()
                    End If
                End If
            End If

        Catch ex As Exception
            '例外発生
            UIUtil.ShowErrorMessage("科目コードの値が確定した時に例外が発生しました。", ex)
        End Try
    End Sub
    ''' <summary>
    ''' 科目コードをガイドから選択した時の処理
    ''' </summary>
    ''' <param name="SelectData"></param>
    ''' <remarks></remarks>
    Private Sub uclKamokuCode_GuideSelected(ByVal SelectData As System.Data.DataSet) _
            Handles uclKamokuCode1.GuideSelected, uclKamokuCode2.GuideSelected, uclKamokuCode3.GuideSelected, uclKamokuCode4.GuideSelected, uclKamokuCode5.GuideSelected _
                   , uclKamokuCode6.GuideSelected, uclKamokuCode7.GuideSelected, uclKamokuCode8.GuideSelected, uclKamokuCode9.GuideSelected, uclKamokuCode10.GuideSelected
        ' The GuideSelected event has no sender, so the slot is taken from the form's
        ' ActiveControl. If that control is not a ZaiFwKamokuIDTextEditor, the CType throws and
        ' the Catch shows the error.
        Dim uclKamoku As ZaiFwKamokuIDTextEditor
        Dim index As Integer
        Try
            uclKamoku = CType(Me.ActiveControl, ZaiFwKamokuIDTextEditor)
            'インデックス取得
            index = IndexOfKamokuCode(uclKamoku)

            ' Unlike Validated, there is no Modified check here: every guide pick refreshes the
            ' name.
            TxtHyojiName(index).Text = Me(index).GetKamokuname()

            '入力された場合、Index + 1行めを設定可能にする
            If Not uclKamoku.GetKamokuNaibuID.Equals(-1) Then
                ' The next slot is enabled but not focused here. Focus instead moves with
                ' SelectNextControl after the block.
                If Not index.Equals(10) Then
                    If Not Me(index + 1).Enabled Then
                        Me(index + 1).Enabled = True
                    End If
                End If
            End If

            'フォーカス移動
            Me.SelectNextControl(uclKamoku, True, True, True, True)

        Catch ex As Exception
            '例外発生
            UIUtil.ShowErrorMessage("科目コードをガイドから選択した時の処理で例外が発生しました。", ex)
        End Try
    End Sub

#End Region

#Region "フォームイベント実装"
    ''' <summary>
    ''' F6:出力様式が押下された時に発生します。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiBmMotochoOutput_F6KeyDown() _
        Handles Me.F6KeyDown

        ' The style dialog is modal and is disposed by Using. Afterwards the radio buttons, style
        ' name and duplex visibility are refreshed without checking how the dialog was closed.
        Try
            '画面起動
            Using frm As New frmZaiFw2PrintStyleInput()
                FormController.Instance.ShowDialog(frm, Me, Nothing)
            End Using

            SetRadioButtonEnabled(True)
            '帳票様式の名称設定
            SetChohyoName()
            'PDF片面両面可能
            SetDuplexVisible()
        Catch ex As Exception
            '例外発生
            UIUtil.ShowErrorMessage("F6:出力様式を押下した時に例外が発生しまし。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' F9:出力開始が押下された時に発生します。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiBmMotochoOutput_F9KeyDown() _
        Handles Me.F9KeyDown

        ' The outer Finally turns the function keys back on after every exit, including the early
        ' Returns at the validation checks, which come before the keys are turned off.
        Try
            Try
                Dim ret As Boolean

                ' The form-level Validate runs first, then IsValidForm. If either fails, nothing
                ' is output and no progress display is shown.
                If Me.Validate = False Then Return
                If Me.IsValidForm = False Then Return

                ' The project calculation check runs only when project management is enabled in
                ' the basic info. It is given the end month's month count, "0" if optOutputKbn1 is
                ' checked (otherwise "1"), and False.
                If m_BasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn = True Then
                    IsProjectCalcErr(uclToOutputMonth.GetTsukisu(), IIf(optOutputKbn1.Checked, "0", "1"), False)
                End If

                ' The form is repainted before the progress display appears.
                Me.Refresh()

                Me.ShowProgress()

                '出力開始中はファンクションボタンを押下不可にする。
                SetFunctionKey(False)
                ' Paper type "1" or "3" in the output style hides the print button, and any other
                ' value shows it. The page tree view is always shown.
                If "1".Equals(m_OutputStyle.M_ZaiOutputStyle(0).MotoPaperKbn) OrElse _
                   "3".Equals(m_OutputStyle.M_ZaiOutputStyle(0).MotoPaperKbn) Then

                    PrintButtonVisible = False
                Else
                    PrintButtonVisible = True
                End If
                TreeViewVisible = True


                ' The report request is filled from the screen controls.
                Dim motochoData As New ZaiGtMotochoData

                motochoData.KiKbn = KiKbn
                motochoData.TsukiFrom = uclFromOutputMonth.Value
                motochoData.TsukiTo = uclToOutputMonth.Value

                ' If neither closing-entry option is checked, KessanShiwakeKbn keeps its default
                ' value.
                If optKessanShiwake0.Checked Then
                    motochoData.KessanShiwakeKbn = 0
                ElseIf optKessanShiwake1.Checked Then
                    motochoData.KessanShiwakeKbn = 1
                End If

                ' Department bounds are tested after trimming but sent untrimmed. A blank or
                ' whitespace-only entry is sent as String.Empty.
                If Not uclFromBumonCode.Text.Trim.Equals(String.Empty) Then
                    motochoData.JiBumonCodeFrom = uclFromBumonCode.Text
                Else
                    motochoData.JiBumonCodeFrom = String.Empty
                End If

                If Not uclToBumonCode.Text.Trim.Equals(String.Empty) Then
                    motochoData.JiBumonCodeTo = uclToBumonCode.Text
                Else
                    motochoData.JiBumonCodeTo = String.Empty
                End If

                '出力科目の指定区分を設定
                If optOutputKamoku0.Checked Then
                    motochoData.OutPutKamoku = 0
                ElseIf optOutputKamoku1.Checked Then
                    motochoData.OutPutKamoku = 1
                ElseIf optOutputKamoku2.Checked Then
                    motochoData.OutPutKamoku = 2
                End If

                ' Range bounds are sent only in mode 1 with a non-blank entry, and are trimmed.
                ' Otherwise Nothing is sent, unlike the departments, which use String.Empty.
                If uclFromKamokuCode.Text.Trim.Equals("") Or optOutputKamoku1.Checked = False Then
                    motochoData.JiKamokuCodeFrom = Nothing
                Else
                    motochoData.JiKamokuCodeFrom = uclFromKamokuCode.Text.Trim
                End If
                If uclToKamokuCode.Text.Trim.Equals("") Or optOutputKamoku1.Checked = False Then
                    motochoData.JiKamokuCodeTo = Nothing
                Else
                    motochoData.JiKamokuCodeTo = uclToKamokuCode.Text.Trim
                End If
                ' The ten individual slots are sent whatever the selection mode is. Each blank
                ' slot becomes Nothing and each filled slot is trimmed.
                If uclKamokuCode1.Text.Trim.Equals("") Then
                    motochoData.JiShiteiKamoku1 = Nothing
                Else
                    motochoData.JiShiteiKamoku1 = uclKamokuCode1.Text.Trim
                End If
                If uclKamokuCode2.Text.Trim.Equals("") Then
                    motochoData.JiShiteiKamoku2 = Nothing
                Else
                    motochoData.JiShiteiKamoku2 = uclKamokuCode2.Text.Trim
                End If
                If uclKamokuCode3.Text.Trim.Equals("") Then
                    motochoData.JiShiteiKamoku3 = Nothing
                Else
                    motochoData.JiShiteiKamoku3 = uclKamokuCode3.Text.Trim
                End If
                If uclKamokuCode4.Text.Trim.Equals("") Then
                    motochoData.JiShiteiKamoku4 = Nothing
                Else
                    motochoData.JiShiteiKamoku4 = uclKamokuCode4.Text.Trim
                End If
                If uclKamokuCode5.Text.Trim.Equals("") Then
                    motochoData.JiShiteiKamoku5 = Nothing
                Else
                    motochoData.JiShiteiKamoku5 = uclKamokuCode5.Text.Trim
                End If
                If uclKamokuCode6.Text.Trim.Equals("") Then
                    motochoData.JiShiteiKamoku6 = Nothing
                Else
                    motochoData.JiShiteiKamoku6 = uclKamokuCode6.Text.Trim
                End If
                If uclKamokuCode7.Text.Trim.Equals("") Then
                    motochoData.JiShiteiKamoku7 = Nothing
                Else
                    motochoData.JiShiteiKamoku7 = uclKamokuCode7.Text.Trim
                End If
                If uclKamokuCode8.Text.Trim.Equals("") Then
                    motochoData.JiShiteiKamoku8 = Nothing
                Else
                    motochoData.JiShiteiKamoku8 = uclKamokuCode8.Text.Trim
                End If
                If uclKamokuCode9.Text.Trim.Equals("") Then
                    motochoData.JiShiteiKamoku9 = Nothing
                Else
                    motochoData.JiShiteiKamoku9 = uclKamokuCode9.Text.Trim
                End If
                If uclKamokuCode10.Text.Trim.Equals("") Then
                    motochoData.JiShiteiKamoku10 = Nothing
                Else
                    motochoData.JiShiteiKamoku10 = uclKamokuCode10.Text.Trim
                End If

                ' The gateway builds the report data from the user context and the request;
                ' everything after this reads its flags and header rows.
                Dim reportdata As ZaiBmMotochoOutputResultData = _
                    New ServiceGateway.ZaiBmMotochoOutputCreateLogicGW().CreateReportData(Me.UserContext, motochoData)

                '片面/両面印刷設定
                If optAutoDuplex.Checked Then
                    reportdata.isDuplex = True
                    reportdata.isDuplexBackBlankPrint = chkDuplexBackPageBreak.Checked
                Else
                    reportdata.isDuplex = False
                    reportdata.isDuplexBackBlankPrint = False
                End If

                ' When there is no output data, pagetree stays Nothing. If the user still chooses
                ' to continue, it is passed on as Nothing.
                Dim pagetree As PageTreeData = Nothing
                If reportdata.OutputDataFlg = True Then
                    'ページツリーデータ生成 
                    Dim bunruicode As String = String.Empty
                    Dim tsuki As Integer = -1
                    Dim i As Integer
                    ' A month level is added between account and page nodes only when monthly page
                    ' change is on and page numbering mode is "1".
                    Dim PageRenbanKbn As Boolean = IIf(m_OutputStyle.M_ZaiOutputStyle(0).MotoChangePageMonthlyKbn AndAlso m_OutputStyle.M_ZaiOutputStyle(0).MotoPageRenbanKbn = "1", True, False)
                    Dim bunrui As PageTreeData
                    Dim kamoku As PageTreeData
                    Dim monthlyDocument As PageTreeData
                    Dim kamokucode As Integer = -1
                    Dim page As PageTreeData
                    Dim monthlyindex As Integer

                    ' The root node has Page 0, as do the classification and account nodes. Only
                    ' page leaves carry a real page index.
                    pagetree = New PageTreeData()
                    'ルート追加
                    pagetree.Text = ("ページ一覧")
                    pagetree.Page = 0

                    ' i numbers the header rows from 1 in order across the whole tree, one leaf
                    ' per row.
                    i = 1
                    ' Each row is compared only with the row before it, so rows must arrive
                    ' grouped by BunruiCode, then KamokuCode, then Tsuki. A value that reappears
                    ' after a different one starts a new node.
                    For Each row As CZaiMotochoHeaderData.C_ZaiMotochoHeaderRow In reportdata.BumonMotochoHeaderDs.C_ZaiMotochoHeader
                        '分類が変わった場合
                        If Not bunruicode.Equals(row.BunruiCode) Then
                            bunrui = New PageTreeData()
                            bunruicode = row.BunruiCode
                            bunrui.Text = String.Format("{0}:{1}", row.BunruiCode, row.BunruiHyojiName)
                            bunrui.Page = 0
                            pagetree.Node.Add(bunrui)
                            kamokucode = -1
                            tsuki = -1
                        End If
                        '科目が変わった場合
                        If Not kamokucode.Equals(row.KamokuCode) Then
                            kamokucode = row.KamokuCode
                            kamoku = New PageTreeData()
                            kamoku.Text = String.Format("{0}:{1}", row.KamokuCode, row.KamokuHyojiName)
                            kamoku.Page = 0
                            bunrui.Node.Add(kamoku)
                            tsuki = -1
                        End If


                        ' Month nodes are added to the last account node of the current
                        ' classification, which is the account just handled.
                        If PageRenbanKbn AndAlso tsuki <> row.Tsuki Then
                            monthlyDocument = New PageTreeData()
                            tsuki = row.Tsuki
                            ' Tsuki 13 is shown as "決算", so the label becomes "決算月". Tsuki 4
                            ' becomes "4月".
                            monthlyDocument.Text = String.Format("{0}月", IIf(row.Tsuki = 13, "決算", row.Tsuki.ToString))

                            bunrui.Node(bunrui.Node.Count - 1).Node.Add(monthlyDocument)
                        End If

                        ' The leaf's text is the row's Page value, while its Page property gets
                        ' the running counter. For example, the first three rows get Page 1, 2 and
                        ' 3, whatever their Page text says.
                        page = New PageTreeData()
                        page.Text = String.Format("{0}", row.Page)
                        page.Page = i
                        i += 1
                        If PageRenbanKbn Then
                            ' With months, monthlyindex is the number of month nodes under the
                            ' last account. The page goes under the last of those month nodes.
                            monthlyindex = bunrui.Node(bunrui.Node.Count - 1).Node.Count
                            bunrui.Node(bunrui.Node.Count - 1).Node(monthlyindex - 1).Node.Add(page)
                        Else
                            ' Without months, pages sit directly under the last account node.
                            bunrui.Node(bunrui.Node.Count - 1).Node.Add(page)
                        End If

                    Next
                End If

                'プログレスバー表示終了 
                Me.CloseProgress()

                'データが無い場合 ただしNo2011100080対応 
                ret = True

                ' No data: a Yes answer keeps ret True, so output starts with a Nothing page tree;
                ' No cancels. The mismatch check is reached only when data exists, and ret stays
                ' True if neither case applies.
                If reportdata.OutputDataFlg = False Then
                    If UIUtil.ShowMessage( _
                        Me.UserContext _
                        , "Zai_Con_OutputNoData" _
                        ) = DialogResult.Yes Then
                        ret = True
                    Else
                        ret = False
                    End If
                    '科目残高とツリー上の合計残が一致しない場合
                ElseIf reportdata.AnMatchUmuFlg Then
                    If UIUtil.ShowMessage( _
                        Me.UserContext _
                        , "Zai_Con_UnmatchZandaka" _
                        ) = DialogResult.Yes Then
                        ret = True
                    Else
                        ret = False
                    End If
                End If
                'データが有る場合
                If ret Then

                    ' The page tree, MotochoEdit and the report data are packed into one print
                    ' instruction and started through the base form.
                    Dim sjdi As New PrintShijiDataInfo()
                    sjdi.Add(pagetree, MotochoEdit, Nothing, reportdata)
                    Me.ReportStartCallingAuto(sjdi)
                End If


            Catch ex As Exception
                ' Any failure while building or starting the report is reported here instead of
                ' being rethrown.
                UIUtil.ShowErrorMessage("F9:出力開始を押下した時に例外が発生しました。", ex)
            Finally
                ' CloseProgress runs on every exit from the inner Try, including exceptions and
                ' the early validation Returns, so it is also called after the explicit close on
                ' the normal path.
                Me.CloseProgress()
            End Try
        Finally
            '出力開始終了後はファンクションボタンを押下可能にする。
            Me.SetFunctionKey(True)
        End Try
    End Sub

    ''' <summary>
    ''' F12:終了が押下された時に発生します。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiBmMotochoOutput_F12KeyDown() _
        Handles Me.F12KeyDown
        ' Closes only this form; SF12 closes every form through the FormController.
        Try
            Me.CloseMe()
        Catch ex As Exception
            '例外発生
            UIUtil.ShowErrorMessage("F12:終了を押下した時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' SF2:案内前進が押下された時に発生します。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiBmMotochoOutput_SF2KeyDown() _
        Handles Me.SF2KeyDown

        ' SF2 pages forward in whichever supported editor is active: account, department or month.
        ' With any other active control it does nothing.
        Try
            If TypeOf Me.ActiveControl Is ZaiFwKamokuIDTextEditor Then
                CType(Me.ActiveControl, ZaiFwKamokuIDTextEditor).PageScroll(True)
            ElseIf TypeOf Me.ActiveControl Is ZaiFwBumonIDTextEditor Then
                CType(Me.ActiveControl, ZaiFwBumonIDTextEditor).PageScroll(True)
            ElseIf TypeOf Me.ActiveControl Is ZaiFwTsukiAppointTextEditor Then
                CType(Me.ActiveControl, ZaiFwTsukiAppointTextEditor).PageScroll(True)
            End If
        Catch ex As Exception
            '例外発生
            UIUtil.ShowErrorMessage("SF2:案内前進が押下された時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' SF3:案内後退が押下された時に発生します。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiBmMotochoOutput_SF3KeyDown() _
        Handles Me.SF3KeyDown

        ' Mirror of SF2: PageScroll(False) pages backward on the same three editor types.
        Try
            If TypeOf Me.ActiveControl Is ZaiFwKamokuIDTextEditor Then
                CType(Me.ActiveControl, ZaiFwKamokuIDTextEditor).PageScroll(False)
            ElseIf TypeOf Me.ActiveControl Is ZaiFwBumonIDTextEditor Then
                CType(Me.ActiveControl, ZaiFwBumonIDTextEditor).PageScroll(False)
            ElseIf TypeOf Me.ActiveControl Is ZaiFwTsukiAppointTextEditor Then
                CType(Me.ActiveControl, ZaiFwTsukiAppointTextEditor).PageScroll(False)
            End If
        Catch ex As Exception
            '例外発生
            UIUtil.ShowErrorMessage("SF3:案内後退が押下された時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' SF12:全終了が押下された時に発生します。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiBmMotochoOutput_SF12KeyDown() _
        Handles Me.SF12KeyDown

        ' FormController closes all open forms, not just this one.
        Try
            FormController.Instance.AllClose()
        Catch ex As Exception
            '例外発生
            UIUtil.ShowErrorMessage("SF12:全終了が押下された時に例外が発生しました。", ex)
        End Try
    End Sub

#End Region


#Region "private関数"

    ''' <summary>
    ''' 指定されたコントロールの名前からインデックスを取得
    ''' </summary>
    ''' <param name="uclKamoku"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IndexOfKamokuCode(ByVal uclKamoku As ZaiFwKamokuIDTextEditor) As Integer
        ' The slot number is the text after "uclKamokuCode" in the control name, so
        ' "uclKamokuCode7" gives 7. A name with no numeric suffix makes Integer.Parse throw, and
        ' the calling handler's Catch shows the error.
        Return Integer.Parse(uclKamoku.Name.Substring("uclKamokuCode".Length))
    End Function

#End Region

End Class
