' Collects the subordinate-ledger print conditions entered on this form, checks them, and asks the
' report logic gateway for the data. It then builds a page-list tree and hands both to the base
' form's print flow when F9 is pressed. The F9 handler calls IsValidForm, which clears every error
' mark and then runs one of three subject checks chosen by the subject option. Those checks share
' IsValidDuplicateKamoku and the padded key built by GetKamokuHojoCodeString. The cached output
' style m_OutputStyle, loaded by SetRadioButtonEnabled, decides both whether PDF can be chosen and
' whether the print button shows. The other function keys close forms or scroll the guide of the
' focused code editor.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Library.Common

Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Zai.Gt.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway

Imports Jalnorex.Ixvorio.Framework.Report.Basis
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

Partial Public Class frmZaiGtHojoMotochoOutput
    Inherits frmZaiFwPrintShijiBase

#Region "関数キー制御"
    ''' <summary>
    ''' F9:出力開始が押下された時
    ''' </summary>
    Private Sub frmZaiGtHojoMotochoOutput_F9KeyDown() Handles Me.F9KeyDown
        ' Every Return inside this Try still runs the Finally block, so the progress display is
        ' closed and SetFunctionKey(True) runs even when validation stops the run early.
        Try
            If Me.Validate = False Then
                Return
            End If
            ' Progress is shown before IsValidForm runs, and each failing check there calls
            ' CloseProgress before it shows its message.
            MyBase.ShowProgress()
            If Me.IsValidForm = False Then
                Return
            End If
            SetFunctionKey(False)

            Dim lst As ZaiGtMotochoData = New ZaiGtMotochoData
            ' Paper kinds "1" and "3" hide the print button, and SetRadioButtonEnabled uses the
            ' same two values to disable PDF. m_OutputStyle is read here without being loaded, so
            ' it must already be set, as SetRadioButtonEnabled does.
            If "1".Equals(m_OutputStyle.M_ZaiOutputStyle(0).MotoPaperKbn) _
                OrElse "3".Equals(m_OutputStyle.M_ZaiOutputStyle(0).MotoPaperKbn) Then
                Me.PrintButtonVisible = False
            Else
                Me.PrintButtonVisible = True
            End If
            MyBase.TreeViewVisible = True

            'ヘッダー情報設定----------------------------------------------
            Dim OutPutStyle As Integer
            ' If neither closing-entry option is checked, KessanShiwakeKbn keeps the value the new
            ' ZaiGtMotochoData gave it.
            lst.KiKbn = CType(KiKbn, Integer)
            lst.TsukiFrom = CType(Me.uclFromOutputMonth.Value, Integer)
            lst.TsukiTo = CType(Me.uclToOutputMonth.Value, Integer)
            If Me.optKessanShiwake0.Checked Then
                lst.KessanShiwakeKbn = 0
            ElseIf Me.optKessanShiwake1.Checked Then
                lst.KessanShiwakeKbn = 1
            End If
            ' Select Case True takes the first checked option. OutPutStyle decides which branches
            ' of the page tree are built: 0 builds both the total table and the ledger, 1 only the
            ' ledger, 2 only the totals.
            Select Case True
                Case Me.optOutputStyle0.Checked
                    OutPutStyle = 0
                Case Me.optOutputStyle1.Checked
                    OutPutStyle = 1
                Case Me.optOutputStyle2.Checked
                    OutPutStyle = 2
            End Select

            Select Case True
                Case Me.optOutputKamoku0.Checked
                    lst.OutPutKamoku = 0
                Case Me.optOutputKamoku1.Checked
                    lst.OutPutKamoku = 1
                Case Me.optOutputKamoku2.Checked
                    lst.OutPutKamoku = 2
            End Select

            ' Range fields are filled only for option 1, and a KamokuCode of -1 marks an empty
            ' editor, which is sent as 0. For options 0 and 2 only the auxiliary codes are
            ' cleared, so the subject and page range fields keep their defaults.
            If lst.OutPutKamoku = 1 Then
                If Me.uclFromKamokuHojoCode.KamokuCode = -1 Then
                    lst.JiKamokuCodeFrom = 0
                Else
                    lst.JiKamokuCodeFrom = Me.uclFromKamokuHojoCode.KamokuCode
                End If
                If Me.uclFromKamokuHojoCode.HojoCode.Trim.Equals("") Then
                    lst.JiHojoCodeFrom = ""
                Else
                    lst.JiHojoCodeFrom = Me.uclFromKamokuHojoCode.HojoCode
                End If

                If Me.uclToKamokuHojoCode.KamokuCode = -1 Then
                    lst.JiKamokuCodeTo = 0
                Else
                    lst.JiKamokuCodeTo = Me.uclToKamokuHojoCode.KamokuCode
                End If
                If Me.uclToKamokuHojoCode.HojoCode.Trim.Equals("") Then
                    lst.JiHojoCodeTo = ""
                Else
                    lst.JiHojoCodeTo = Me.uclToKamokuHojoCode.HojoCode
                End If

                ' A blank page box is sent as 0. Otherwise CInt converts the trimmed text and
                ' throws on non-numeric input, which the Catch below reports.
                If txtFromPage.Text.Trim.Equals("") Then
                    lst.JiPageFrom = 0
                Else
                    lst.JiPageFrom = CInt(txtFromPage.Text.Trim)
                End If

                If txtToPage.Text.Trim.Equals("") Then
                    lst.JiPageTo = 0
                Else
                    lst.JiPageTo = CInt(txtToPage.Text.Trim)
                End If
            Else
                lst.JiHojoCodeFrom = ""
                lst.JiHojoCodeTo = ""

            End If

            ' The ten designated slots are copied the same way: -1 becomes 0, and the auxiliary
            ' code is passed as it stands, even when blank.
            If Me.uclKamokuHojoCode1.KamokuCode = -1 Then
                lst.JiShiteiKamoku1 = 0
            Else
                lst.JiShiteiKamoku1 = Me.uclKamokuHojoCode1.KamokuCode
            End If
            lst.JiShiteiHojo1 = Me.uclKamokuHojoCode1.HojoCode

            If Me.uclKamokuHojoCode2.KamokuCode = -1 Then
                lst.JiShiteiKamoku2 = 0
            Else
                lst.JiShiteiKamoku2 = Me.uclKamokuHojoCode2.KamokuCode
            End If
            lst.JiShiteiHojo2 = Me.uclKamokuHojoCode2.HojoCode

            If Me.uclKamokuHojoCode3.KamokuCode = -1 Then
                lst.JiShiteiKamoku3 = 0
            Else
                lst.JiShiteiKamoku3 = Me.uclKamokuHojoCode3.KamokuCode
            End If
            lst.JiShiteiHojo3 = Me.uclKamokuHojoCode3.HojoCode

            If Me.uclKamokuHojoCode4.KamokuCode = -1 Then
                lst.JiShiteiKamoku4 = 0
            Else
                lst.JiShiteiKamoku4 = Me.uclKamokuHojoCode4.KamokuCode
            End If
            lst.JiShiteiHojo4 = Me.uclKamokuHojoCode4.HojoCode

            If Me.uclKamokuHojoCode5.KamokuCode = -1 Then
                lst.JiShiteiKamoku5 = 0
            Else
                lst.JiShiteiKamoku5 = Me.uclKamokuHojoCode5.KamokuCode
            End If
            lst.JiShiteiHojo5 = Me.uclKamokuHojoCode5.HojoCode

            If Me.uclKamokuHojoCode6.KamokuCode = -1 Then
                lst.JiShiteiKamoku6 = 0
            Else
                lst.JiShiteiKamoku6 = Me.uclKamokuHojoCode6.KamokuCode
            End If
            lst.JiShiteiHojo6 = Me.uclKamokuHojoCode6.HojoCode

            If Me.uclKamokuHojoCode7.KamokuCode = -1 Then
                lst.JiShiteiKamoku7 = 0
            Else
                lst.JiShiteiKamoku7 = Me.uclKamokuHojoCode7.KamokuCode
            End If
            lst.JiShiteiHojo7 = Me.uclKamokuHojoCode7.HojoCode

            If Me.uclKamokuHojoCode8.KamokuCode = -1 Then
                lst.JiShiteiKamoku8 = 0
            Else
                lst.JiShiteiKamoku8 = Me.uclKamokuHojoCode8.KamokuCode
            End If
            lst.JiShiteiHojo8 = Me.uclKamokuHojoCode8.HojoCode

            If Me.uclKamokuHojoCode9.KamokuCode = -1 Then
                lst.JiShiteiKamoku9 = 0
            Else
                lst.JiShiteiKamoku9 = Me.uclKamokuHojoCode9.KamokuCode
            End If
            lst.JiShiteiHojo9 = Me.uclKamokuHojoCode9.HojoCode

            If Me.uclKamokuHojoCode10.KamokuCode = -1 Then
                lst.JiShiteiKamoku10 = 0
            Else
                lst.JiShiteiKamoku10 = Me.uclKamokuHojoCode10.KamokuCode
            End If
            lst.JiShiteiHojo10 = Me.uclKamokuHojoCode10.HojoCode

            ' The style is passed beside the header data. The result carries the data flags, the
            ' total and detail datasets, and the balance-mismatch flag used below.
            Dim outputData = New ZaiGtHojoMotochoOutputCreateLogicGW().CreateReportData(Me.UserContext, OutPutStyle, lst)
            ' Blank back pages can only be requested with automatic duplex; any other choice
            ' clears both flags.
            If Me.optAutoDuplex.Checked Then
                outputData.isDuplex = True
                outputData.isDuplexBackBlankPrint = Me.chkDuplexBackPageBreak.Checked
            Else
                outputData.isDuplex = False
                outputData.isDuplexBackBlankPrint = False
            End If

            ' The tree stays Nothing when either data flag is False, and it is still passed to
            ' printShijiData.Add in that case.
            Dim tree As PageTreeData = Nothing

            If outputData.OutputDataFlg AndAlso outputData.HojoMotochoMeisaiResultDs.OutputDataFlg Then
                ' 現在のページ数
                Dim pageCount As Integer = 0
                ' befortsuki holds the month of the last month node. Because -1 matches no month,
                ' the next row opens a new month node.
                Dim befortsuki As Integer = -1
                'ページ一覧生成
                Dim pageMonthlyFlg As Boolean = If(m_OutputStyle.M_ZaiOutputStyle(0).MotoChangePageMonthlyKbn AndAlso m_OutputStyle.M_ZaiOutputStyle(0).MotoPageRenbanKbn = "1", 1, 0) '「月が変わったらページ数を改める」　かつ　「通帳連番」　の時１
                tree = New PageTreeData
                tree.Text = "ページ一覧"
                tree.Page = 0
                ' CurrentPage numbers every leaf in output order across both sections, while group
                ' nodes keep Page 0. With three total header rows the totals get pages 1 to 3, and
                ' the first ledger page becomes 4.
                Dim CurrentPage As Integer = 1 '現在のページ数
                '補助合計表
                If OutPutStyle = 0 OrElse OutPutStyle = 2 Then
                    Dim totalHead As New PageTreeData
                    totalHead.Text = "補助合計表"
                    totalHead.Page = 0
                    ' One leaf is added per total header row, labelled with its sequential page
                    ' number.
                    For Each totalRow As CZaiHojoMotochoGokeiHeaderData.C_ZaiHojoMotochoGokeiHeaderRow In outputData.HojoMotochoGokeiResultDs.HojoMotochoHeaderDs.C_ZaiHojoMotochoGokeiHeader
                        Dim total As New PageTreeData
                        total.Text = String.Format("{0}", CurrentPage)
                        total.Page = CurrentPage
                        CurrentPage += 1
                        totalHead.Node.Add(total)
                    Next
                    tree.Node.Add(totalHead)
                End If
                '明細
                If OutPutStyle = 0 OrElse OutPutStyle = 1 Then
                    Dim beforBunrui As String = String.Empty
                    ' pageCount is reused here to hold the previous row's subject code rather than
                    ' a count. Starting from 0, any different subject code opens a new subject
                    ' node.
                    pageCount = 0

                    Dim kamoku_head As New PageTreeData
                    kamoku_head.Text = "補助元帳"
                    kamoku_head.Page = 0
                    Dim kamoku As PageTreeData
                    ' A new node opens only when a value differs from the previous row's, so rows
                    ' for one subject, classification and month must arrive together to share a
                    ' node.
                    For Each detailRow As CZaiMotochoHeaderData.C_ZaiMotochoHeaderRow In outputData.HojoMotochoMeisaiResultDs.HojoMotochoHeaderDs.C_ZaiMotochoHeader
                        '科目
                        If Not pageCount.Equals(detailRow.KamokuCode) Then
                            kamoku = New PageTreeData
                            pageCount = detailRow.KamokuCode
                            kamoku.Text = String.Format("{0}:{1}", detailRow.KamokuCode, detailRow.KamokuHyojiName)
                            kamoku.Page = 0
                            kamoku_head.Node.Add(kamoku)
                            ' The classification is reset to a tab string and the month to -1, so
                            ' the next checks open a fresh classification and month node under the
                            ' new subject even if the codes repeat the previous subject's last
                            ' ones.
                            beforBunrui = "" & vbTab
                            befortsuki = -1
                        End If
                        '補助区分：科目分類
                        If Not beforBunrui.Equals(detailRow.BunruiCode) Then
                            beforBunrui = detailRow.BunruiCode
                            Dim bunrui As New PageTreeData
                            bunrui.Text = String.Format("{0}:{1}", detailRow.BunruiCode, detailRow.BunruiHyojiName)
                            bunrui.Page = 0
                            ' Classification nodes hang under the current subject, and the month
                            ' and page nodes below always attach to its last classification node,
                            ' Node(Count - 1).
                            kamoku.Node.Add(bunrui)
                            befortsuki = -1
                        End If
                        '月
                        If pageMonthlyFlg AndAlso befortsuki <> detailRow.Tsuki Then
                            Dim tsuki As New PageTreeData
                            befortsuki = detailRow.Tsuki
                            ' Month 13 is shown as 決算月, and any other month as its number followed
                            ' by 月; for example, 4 gives 4月.
                            tsuki.Text = String.Format("{0}月", If(detailRow.Tsuki = 13, "決算", detailRow.Tsuki.ToString))
                            kamoku.Node(kamoku.Node.Count - 1).Node.Add(tsuki)
                        End If
                        '補助元帳ページ数
                        Dim total_d As New PageTreeData
                        ' The leaf text is the ledger's own page number from the row, while Page
                        ' is the overall sequence. For example, a row with Page 2 may point to
                        ' sequence page 6 when four pages came before it.
                        total_d.Text = String.Format("{0}", detailRow.Page)
                        total_d.Page = CurrentPage
                        CurrentPage += 1
                        ' With month grouping, the leaf goes under the newest month node of the
                        ' newest classification; without it, the leaf goes directly under that
                        ' classification.
                        If pageMonthlyFlg Then
                            Dim sasituki As Integer = kamoku.Node(kamoku.Node.Count - 1).Node.Count
                            kamoku.Node(kamoku.Node.Count - 1).Node(sasituki - 1).Node.Add(total_d)
                        Else
                            kamoku.Node(kamoku.Node.Count - 1).Node.Add(total_d)
                        End If

                    Next
                    tree.Node.Add(kamoku_head)
                End If
            End If

            ' Progress is closed before the confirmation dialogs are shown, and the Finally block
            ' closes it a second time.
            MyBase.CloseProgress()

            Dim ret As Boolean = True
            ' When there is no data, the user is asked whether to continue, and Yes still starts
            ' output. When there is data, a balance mismatch asks the same question; with no
            ' mismatch, ret stays True.
            If Not outputData.OutputDataFlg Then
                Dim msg As DialogResult = UIUtil.ShowMessage(Me.UserContext, "Zai_Con_OutputNoData")
                If msg = DialogResult.Yes Then
                    ret = True
                Else
                    ret = False
                End If
            Else
                If outputData.AnMatchUmuFlg Then
                    Dim msg As DialogResult = UIUtil.ShowMessage(Me.UserContext, "Zai_Con_UnmatchZandaka")
                    If msg = DialogResult.Yes Then
                        ret = True
                    Else
                        ret = False
                    End If
                End If
            End If

            If ret Then
                'ページ一覧登録
                Dim printShijiData As PrintShijiDataInfo = New PrintShijiDataInfo
                ' The page tree and the report data are registered together and handed to the base
                ' form's automatic report start.
                printShijiData.Add(tree, Me.HojoMotochoEdit, Nothing, outputData)
                Me.ReportStartCallingAuto(printShijiData)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F9:出力開始が押下された時に例外が発生しました。", ex)
        Finally
            MyBase.CloseProgress()
            SetFunctionKey(True)
        End Try

    End Sub

    ''' <summary>
    ''' F12:終了が押下された時
    ''' </summary>
    Private Sub frmZaiGtHojoMotochoOutput_F12KeyDown() Handles Me.F12KeyDown
        Try
            ' F12 closes only this form, while SF12 below calls AllClose on the form controller.
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12:終了が押下された時に例外が発生しました。", ex)
        End Try
    End Sub

    Private Sub frmZaiGtHojoMotochoOutput_SF2KeyDown() Handles Me.SF2KeyDown
        Try
            ' Scrolling applies only when focus is in a subject/auxiliary editor or a month
            ' editor; with any other control focused, the key does nothing. SF2 passes True, and
            ' SF3 below passes False.
            If TypeOf Me.ActiveControl Is ZaiFwKamokuHojoIDTextEditor Then
                DirectCast(Me.ActiveControl, ZaiFwKamokuHojoIDTextEditor).PageScroll(True)
            ElseIf TypeOf Me.ActiveControl Is ZaiFwTsukiAppointTextEditor Then
                DirectCast(Me.ActiveControl, ZaiFwTsukiAppointTextEditor).PageScroll(True)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF2:案内前進が押下された時に例外が発生しました。", ex)
        End Try
    End Sub

    Private Sub frmZaiGtHojoMotochoOutput_SF3KeyDown() Handles Me.SF3KeyDown
        Try
            If TypeOf Me.ActiveControl Is ZaiFwKamokuHojoIDTextEditor Then
                DirectCast(Me.ActiveControl, ZaiFwKamokuHojoIDTextEditor).PageScroll(False)
            ElseIf TypeOf Me.ActiveControl Is ZaiFwTsukiAppointTextEditor Then
                DirectCast(Me.ActiveControl, ZaiFwTsukiAppointTextEditor).PageScroll(False)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF3:案内後退が押下された時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' SF12:全終了が押下された時
    ''' </summary>
    Private Sub frmZaiGtHojoMotochoOutput_SF12KeyDown() Handles Me.SF12KeyDown
        Try
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12:全終了が押下された時に例外が発生しました。", ex)
        End Try
    End Sub

#End Region


#Region "バリデータ／変換メソッド"

    Private Function IndexOfKamokuHojoCode(ByVal uclKamokuHojo As ZaiFwKamokuHojoIDTextEditor) As Integer
        ' Parses the digits after the fixed prefix in the control's name; for example,
        ' uclKamokuHojoCode7 gives 7. A name without a numeric suffix makes Integer.Parse throw.
        Return Integer.Parse(uclKamokuHojo.Name.Substring("uclKamokuHojoCode".Length))
    End Function

    Private Function IsValidForm() As Boolean
        ' All error marks are cleared first, so only the field that fails this run is flagged.
        ' Each check below returns at the first failure.
        Me.uclFromOutputMonth.ClearError()
        Me.uclToOutputMonth.ClearError()
        Me.uclFromKamokuHojoCode.ClearError()
        Me.uclToKamokuHojoCode.ClearError()
        Me.txtFromPage.ClearError()
        Me.txtToPage.ClearError()

        For i As Integer = 1 To 10
            Me(i).ClearError()
        Next

        Dim tsukiCalcLogicGW As New ZaiFwTsukisuCalcLogicGW
        ' A month counts as valid only when it is entered and HasShiwakeTsukiInputCheck accepts it
        ' for the current period kind.
        If Me.uclFromOutputMonth.Value Is Nothing _
               OrElse tsukiCalcLogicGW.HasShiwakeTsukiInputCheck(Me.UserContext, KiKbn, FromTsuki) = False Then
            Me.uclFromOutputMonth.SetError()
            MyBase.CloseProgress()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_TsukiHanni")
            Me.uclFromOutputMonth.Focus()
            Return False
        End If
        If Me.uclToOutputMonth.Value Is Nothing _
               OrElse tsukiCalcLogicGW.HasShiwakeTsukiInputCheck(Me.UserContext, KiKbn, ToTsuki) = False Then
            Me.uclToOutputMonth.SetError()
            MyBase.CloseProgress()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_TsukiHanni")
            Me.uclToOutputMonth.Focus()
            Return False
        End If
        ' The order check compares GetTsukisu from both editors rather than their raw values.
        If Me.uclToOutputMonth.GetTsukisu < Me.uclFromOutputMonth.GetTsukisu Then
            Me.uclToOutputMonth.SetError()
            MyBase.CloseProgress()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_JiOver")
            Me.uclToOutputMonth.Focus()
            Return False
        End If

        ' Only one subject check runs, chosen by the subject option. If no subject option is
        ' checked, only the month checks apply.
        If Me.optOutputKamoku0.Checked Then
            If Me.IsValidKamokuAll = False Then
                Return False
            End If
        ElseIf Me.optOutputKamoku1.Checked Then
            If Me.IsValidKamokuRange = False Then
                Return False
            End If

        ElseIf Me.optOutputKamoku2.Checked Then
            If Me.IsValidKamokuShitei = False Then
                Return False
            End If
        End If

        Return True
    End Function

    ''' <summary>
    ''' In all-subjects mode, the only check is that the designated slots hold no duplicates.
    ''' </summary>
    Private Function IsValidKamokuAll() As Boolean
        If Me.IsValidDuplicateKamoku = False Then
            Return False
        End If
        Return True
    End Function

    Private Function IsValidKamokuRange() As Boolean
        ' Both ends of the range must name a subject, because -1 means the editor is empty.
        If Me.uclFromKamokuHojoCode.KamokuCode = -1 Then
            Me.uclFromKamokuHojoCode.SetError()
            MyBase.CloseProgress()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_KamokuCode")
            Me.uclFromKamokuHojoCode.Focus()
            Return False
        End If
        If Me.uclToKamokuHojoCode.KamokuCode = -1 Then
            Me.uclToKamokuHojoCode.SetError()
            MyBase.CloseProgress()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_KamokuCode")
            Me.uclToKamokuHojoCode.Focus()
            Return False
        End If

        '科目・補助の大小チェック
        Dim strToKamokuHojoCode As String = Me.uclToKamokuHojoCode.KamokuCode.ToString

        ' The subject codes are compared as text with the < operator, so the order follows a
        ' character-by-character comparison of the digit strings.
        If strToKamokuHojoCode < Me.uclFromKamokuHojoCode.KamokuCode.ToString Then
            Me.uclToKamokuHojoCode.SetError()
            MyBase.CloseProgress()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_JiOver")
            Me.uclToKamokuHojoCode.Focus()
            Return False
        End If

        ' When both ends name the same subject, the auxiliary codes must be both blank or both
        ' filled. After that, To must not sort before From by String.Compare.
        If Me.uclFromKamokuHojoCode.KamokuCode = Me.uclToKamokuHojoCode.KamokuCode Then
            If Me.uclFromKamokuHojoCode.HojoCode.Equals(String.Empty) AndAlso Not Me.uclToKamokuHojoCode.HojoCode.Equals(String.Empty) Then
                Me.uclFromKamokuHojoCode.SetError()
                MyBase.CloseProgress()
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_HojoCode")
                Me.uclFromKamokuHojoCode.Focus()
                Return False
            ElseIf Not Me.uclFromKamokuHojoCode.HojoCode.Equals(String.Empty) AndAlso Me.uclToKamokuHojoCode.HojoCode.Equals(String.Empty) Then
                Me.uclToKamokuHojoCode.SetError()
                MyBase.CloseProgress()
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_HojoCode")
                Me.uclToKamokuHojoCode.Focus()
                Return False

            End If

            If String.Compare(Me.uclToKamokuHojoCode.HojoCode, Me.uclFromKamokuHojoCode.HojoCode) < 0 Then
                Me.uclToKamokuHojoCode.SetError()
                MyBase.CloseProgress()
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_JiOver")
                Me.uclToKamokuHojoCode.Focus()
                Return False
            End If
        End If

        'ページ
        If Me.txtFromPage.Value Is Nothing AndAlso Not Me.txtToPage.Value Is Nothing Then
            Me.txtFromPage.SetError()
            MyBase.CloseProgress()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_PageAppointment")
            Me.txtFromPage.Focus()
            Return False
        ElseIf Not Me.txtFromPage.Value Is Nothing AndAlso Me.txtToPage.Value Is Nothing Then
            Me.txtToPage.SetError()
            MyBase.CloseProgress()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_PageAppointment")
            Me.txtToPage.Focus()
            Return False
        End If
        If Me.uclFromKamokuHojoCode.KamokuCode = Me.uclToKamokuHojoCode.KamokuCode _
            AndAlso Me.txtToPage.CalculateValue < Me.txtFromPage.CalculateValue Then
            Me.txtToPage.SetError()
            MyBase.CloseProgress()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_JiOver")
            Me.txtToPage.Focus()
            Return False
        End If

        '科目重複チェック
        If Me.IsValidDuplicateKamoku = False Then
            Return False
        End If


        '科目・補助範囲チェック
        For i As Integer = 1 To 10
            If Me(i).KamokuCode <> -1 Then
                Dim tmpKamokuHojoCode As String = Me.GetKamokuHojoCodeString(Me(i))
                If tmpKamokuHojoCode < Me.GetKamokuHojoCodeString(Me.uclFromKamokuHojoCode) _
                    OrElse Me.GetKamokuHojoCodeString(Me.uclToKamokuHojoCode, True) < tmpKamokuHojoCode Then

                    Me(i).SetError()
                    MyBase.CloseProgress()
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_AppointKamokuHanni")
                    Me(i).Focus()
                    Return False
                End If
            End If
        Next
        Return True
    End Function


    Private Function IsValidKamokuShitei() As Boolean
        If Me.IsValidDuplicateKamoku = False Then
            Return False
        End If

        Dim hasError As Boolean = False
        ' hasError becomes True as soon as any slot holds a subject. If no slot does, slot 1 is
        ' flagged, so designated mode needs at least one subject.
        For i As Integer = 1 To 10
            If Me(i).KamokuCode <> -1 Then
                hasError = True
                Exit For
            End If
        Next
        If Not hasError Then
            Me(1).SetError()
            MyBase.CloseProgress()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_KamokuCode")
            Me(1).Focus()
            Return False
        End If

        Return True
    End Function

    Private Function IsValidDuplicateKamoku() As Boolean
        '科目重複チェック
        Dim alistKamokuHojoCode As ArrayList = New ArrayList()
        ' The key is the padded subject-plus-auxiliary string, so the same subject with different
        ' auxiliary codes passes. The second slot with an equal key is the one flagged.
        For i As Integer = 1 To 10
            If Me(i).KamokuCode <> -1 Then
                Dim tmpKamokuHojoCode As String = Me.GetKamokuHojoCodeString(Me(i))
                If alistKamokuHojoCode.Contains(tmpKamokuHojoCode) = False Then
                    alistKamokuHojoCode.Add(tmpKamokuHojoCode)

                Else
                    Me(i).SetError()
                    MyBase.CloseProgress()
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_DuplicationKanjoCode")
                    Me(i).Focus()
                    Return False
                End If
            End If
        Next

        Return True
    End Function

    ''' <summary>
    ''' ラジオボタンのenableを設定するメソッド
    ''' </summary>
    Private Sub SetRadioButtonEnabled(ByVal isNeedNewData As Boolean)
        ' The output style is fetched from the gateway when asked for or when nothing is cached
        ' yet; otherwise the cached copy is reused.
        If isNeedNewData OrElse m_OutputStyle Is Nothing Then
            m_OutputStyle = Nothing
            m_OutputStyle = New ZaiFw2OutputStyleLogicGW().GetData(Me.UserContext)
        End If
        ' Paper kinds "1" and "3" disable the PDF option. If PDF was already selected,
        ' MyBase.SetOutputType is called.
        If "1".Equals(m_OutputStyle.M_ZaiOutputStyle(0).MotoPaperKbn) OrElse "3".Equals(m_OutputStyle.M_ZaiOutputStyle(0).MotoPaperKbn) Then
            Me.optPdf.Enabled = False
            If Me.optPdf.Checked Then
                MyBase.SetOutputType()
            End If
        Else
            Me.optPdf.Enabled = True
        End If
    End Sub

    Private Function GetKamokuHojoCodeString(ByVal targetKamokuHojoControl As ZaiFwKamokuHojoIDTextEditor, Optional ByVal isToCode As Boolean = False) As String
        ' The subject code is padded to four characters and the auxiliary code to three, so keys
        ' compare column by column, and codes longer than those widths are not cut. For a To bound
        ' with a blank auxiliary code, "zzz" replaces the spaces, so auxiliary codes made of
        ' digits or capital letters under that subject sort below it.
        Return targetKamokuHojoControl.KamokuCode.ToString.PadRight(4) & _
            If(targetKamokuHojoControl.HojoCode = String.Empty AndAlso isToCode = True, "zzz", targetKamokuHojoControl.HojoCode.PadRight(3))
    End Function
#End Region

End Class
