' Runs a journal day-book output screen that either prints the report or writes the same data to a
' CSV file. The CSV file option appears only when the VerR04 option licence is enabled. Load reads
' that licence and the basic settings. F9 first passes IsValidPage, then builds a
' ZaiFw2SearchJyokenData from the search control and the radio buttons, and asks the report
' gateway for result data. That result goes either to PrintShijiDataInfo for printing, or through
' ExportFolder and CSVOutput, which write a header row and one positional row per journal line.
' The period radio buttons keep the KiKbn of both month editors and the search control in step,
' and SetEnabledGuideFunction ties the SF2/SF3 keys to focus on those controls.
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Framework.Library.CSV
Imports Framework.Library.Attribute


''' <summary>
''' The function-key handlers below (F6, F9, F12, SF2, SF3, SF12) run on key events raised by the
''' inherited print-instruction form.
''' </summary>
Public Class frmZaiGtShiwakeNikkichoOutput
    Inherits Zai.Fw.Report.frmZaiFwPrintShijiBase


#Region " 変数 "
    ''' <summary>レポート名称</summary>
    Private Const REPORTCLASS As String = "ZaiGtShiwakeNikkichoOutputEdit"
    Private isLorded As Boolean

    ''' <summary>
    ''' Loaded in Load and read there only to decide whether the department output group is enabled;
    ''' FormClosed disposes it.
    ''' </summary>
    Private basicInfoData As ZaiBasicInfoData
    ''' <summary>
    ''' Loaded on the first CSV export and reused by later exports while the form is open;
    ''' FormClosed disposes it.
    ''' </summary>
    Private komonsakiInfoData As CmmKomonsakiInfoData

    ''' <summary>
    ''' Set once in Load and used to decide whether the CSV option is visible, so without the
    ''' licence only printed output can be chosen.
    ''' </summary>
    Private isEnableR04License As Boolean = False 'R04機能ライセンス有の場合、True

#End Region


#Region " 画面ロード・クリア "

    ''' <summary>
    ''' 画面ロード
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベント</param>
    Private Sub frmZaiGtShiwakeNikkichoOutput_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' Any licence state other than Enable leaves this False, which keeps the CSV option
            ' hidden.
            isEnableR04License = ZaiFwUIUtil.GetCmmOptionLicense(UserContext, "VerR04") = FwkConst.OptionLicenceKbn.Enable

            '// 基本情報の取得
            Dim basicInfoLogic As ZaiFwBasicInfoLogicGW = New Zai.Fw.UI.ServiceGateway.ZaiFwBasicInfoLogicGW
            basicInfoData = basicInfoLogic.GetBasicInfoData(UserContext)
            ' Only the first row of the basic info is checked. When both department and project
            ' management are off, the department output group is disabled, and F9 then always
            ' sends bumonMode 1.
            If Not basicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn AndAlso
                Not basicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn Then
                Me.gpbBumonOutput.Enabled = False
            End If
            basicInfoLogic = Nothing

            ' Single report id passed to GetReportList to fill this screen's report list.
            Dim reportList() As String = {"GtNikkicho"}

            '//帳票のリストを取得
            GetReportList(reportList)

            optCSV.Visible = isEnableR04License

            ' Reached only when every step above succeeds; an exception goes to the catch and
            ' leaves the flag False.
            isLorded = True

        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳日記帳出力を読込む時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 画面クローズ時のイベント
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベント</param>
    Private Sub frmZaiGtShiwakeNikkichoOutput_FormClosed(sender As Object, e As EventArgs) Handles Me.FormClosed
        Try
            ' Each data set is disposed and cleared on its own, and any exception during disposal
            ' is swallowed so the form still finishes closing.
            If Not basicInfoData Is Nothing Then
                basicInfoData.Dispose()
                basicInfoData = Nothing
            End If
            If Not komonsakiInfoData Is Nothing Then
                komonsakiInfoData.Dispose()
                komonsakiInfoData = Nothing
            End If
        Catch ex As Exception

        End Try
    End Sub

#End Region

#Region " 画面イベント "

    ''' <summary>
    ''' F6:画面上の様式ボタン押下
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiGtShiwakeNikkichoOutput_F6KeyDown() Handles Me.F6KeyDown
        Try
            ' Validate runs the pending validation of the focused control first, so Validated
            ' handlers such as uclFromMonth_Validated complete before the style dialog opens.
            If Not Validate() Then
                Exit Sub
            End If

            '//帳票様式選択画面起動
            Using Frm As New frmZaiFw2PrintStyleInput()
                ' Shown modally through FormController with this form as owner; the Using block
                ' disposes the dialog once it closes.
                FormController.Instance.ShowDialog(Frm, Me)
            End Using

        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳日記帳様式登録・訂正画面呼び出し処理でエラーが発生しました。", ex)
        End Try

    End Sub

    ''' <summary>
    ''' F9KEY押下時
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiGtShiwakeNikkichoOutput_F9KeyDown() Handles MyBase.F9KeyDown
        ' Declared outside the Try block so the Finally block can clear it on every exit path.
        Dim resultData As ZaiGtShiwakeNikkichoOutputResultData = Nothing
        ' Set to 0 or 1 from the department radio group below; if the group is enabled but neither
        ' radio is checked, it keeps the Integer default of 0.
        Dim bumonMode As Integer
        Try
            ' When IsValidPage returns True it leaves the progress display open, which is why
            ' CloseProgress is called again before HasErrorData.
            If Not IsValidPage() Then
                Exit Sub
            End If

            '出力期区分
            Dim target_Ki As ZaiFwConst.KiKbn
            ' The period choice is sent in two forms: target_Ki as the enum for the search
            ' control, and kiKbn for the report gateway, where Toki gives 1 and Yokki gives 0. If
            ' neither radio is checked, both keep their defaults.
            Dim kiKbn As Integer
            If Me.optOutputKbn0.Checked Then
                target_Ki = ZaiFwConst.KiKbn.Toki
                kiKbn = 1
            ElseIf Me.optOutputKbn1.Checked Then
                target_Ki = ZaiFwConst.KiKbn.Yokki
                kiKbn = 0
            End If

            ' Progress is hidden while HasErrorData runs and is shown again only after that check
            ' passes.
            CloseProgress()
            If uclShiwakeNikkichoOutput.HasErrorData(target_Ki, Me.uclFromMonth.Value, Me.uclToMonth.Value) Then
                Exit Sub
            End If

            ShowProgress()

            '抽出条件
            Dim slipSearchData As ZaiSlipSearchData = uclShiwakeNikkichoOutput.GetSearchData(target_Ki, NullReplace.NInt(uclFromMonth.Value), NullReplace.NInt(uclToMonth.Value))

            Dim searchData As New ZaiFw2SearchJyokenData
            ' Copies the slip search conditions into the search data the gateway expects; the
            ' sort, closing-entry and department settings below are added on top.
            searchData.ConvertSlipSearchData(slipSearchData)

            '出力順
            If Me.optOutputSortNumber0.Checked Then
                ' "0" for the first sort radio and "1" otherwise, so one of the two values is
                ' always sent.
                searchData.SortNumberKbn = "0"
            Else
                searchData.SortNumberKbn = "1"
            End If

            '決算仕訳
            If Me.optKessanShiwake0.Checked Then
                ' The three-way choice is sent as the text "0", "1" or "2"; if no radio is
                ' checked, the property is left as it was after ConvertSlipSearchData.
                searchData.KessanShiwakeKbn = "0"
            ElseIf Me.optKessanShiwake1.Checked Then
                searchData.KessanShiwakeKbn = "1"
            ElseIf Me.optKessanShiwake2.Checked Then
                searchData.KessanShiwakeKbn = "2"
            End If

            ' When Load has disabled the group, the radios are ignored and 1 is sent, the same
            ' value as the second radio.
            If gpbBumonOutput.Enabled = False Then
                bumonMode = 1
            ElseIf Me.optBumonOutput0.Checked Then
                bumonMode = 0
            ElseIf Me.optBumonOutput1.Checked Then
                bumonMode = 1
            End If

            ' optCSV.Checked is passed as the last argument, so the same gateway call serves both
            ' the print and the CSV output.
            resultData = New ServiceGateway.ZaiGtShiwakeNikkichoOutputCreateLogicGW().CreateReportData(UserContext, kiKbn, bumonMode, searchData, Nothing, Nothing, optCSV.Checked)

            CloseProgress()

            ' The two outputs treat an empty result differently: CSV shows the no-data error and
            ' stops, while print asks the user and still prints if they answer Yes.
            If optCSV.Checked Then
                If resultData.OutputDataFlg Then
                    ' ExportFolder returns an empty string when the save dialog is cancelled, and
                    ' then nothing is written.
                    Dim Exportpath = ExportFolder()
                    If Exportpath <> String.Empty Then
                        CSVOutput(resultData, Exportpath)
                    End If
                Else
                    UIUtil.ShowMessage(UserContext, "Zai_Err_OutputNoData", "", "", "", "", "", "")
                End If
            Else
                ' Because of OrElse, the confirmation dialog appears only when OutputDataFlg is
                ' False.
                If resultData.OutputDataFlg _
                    OrElse UIUtil.ShowMessage(UserContext, "Zai_Con_OutputNoData", "", "", "", "", "", "") = System.Windows.Forms.DialogResult.Yes Then

                    ' The result is registered under REPORTCLASS and passed to
                    ' ReportStartCallingAuto, which starts printing it.
                    Dim dataInfo As New PrintShijiDataInfo

                    dataInfo.Add(REPORTCLASS, Nothing, resultData)

                    ReportStartCallingAuto(dataInfo)
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F9押下時の処理でエラーが発生しました。", ex)
        Finally
            ' Finally also runs on the early Exit Sub returns, so the progress display is always
            ' closed when this handler ends.
            CloseProgress()
            resultData = Nothing
        End Try

    End Sub

    ''' <summary>
    ''' F12KEY押下時
    ''' </summary>
    ''' <remarks>
    ''' <para>作成日　　：2011/06/14</para>
    ''' </remarks>
    Private Sub frmZaiGtShiwakeNikkichoOutput_F12KeyDown() Handles Me.F12KeyDown
        ' Closes only this form, unlike SF12, which closes every form through FormController.
        Try
            Me.Close()  'ApplicationExit()するとデバッグできない

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

#End Region

#Region " function key "

    Private Sub MySF2KeyDown() Handles Me.SF2KeyDown
        Try
            ' SetEnabledGuideFunction sets this flag, so SF2 acts only while a month editor or the
            ' search control has focus; it pages forward (True) the guide of whichever of the
            ' three is active.
            If Not Me.uclFunction.SF2Enabled Then Exit Sub

            If Me.ActiveControl Is Me.uclFromMonth Then
                Me.uclFromMonth.PageScroll(True)
            ElseIf Me.ActiveControl Is Me.uclToMonth Then
                Me.uclToMonth.PageScroll(True)
            ElseIf Me.ActiveControl Is Me.uclShiwakeNikkichoOutput Then
                Me.uclShiwakeNikkichoOutput.PageScroll(True)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF2:終了実行時に例外が発生しました。", ex)
        End Try
    End Sub
    Private Sub MySF3KeyDown() Handles Me.SF3KeyDown
        Try
            ' Same routing as SF2, but PageScroll(False) pages backward.
            If Not Me.uclFunction.SF3Enabled Then Exit Sub

            If Me.ActiveControl Is Me.uclFromMonth Then
                Me.uclFromMonth.PageScroll(False)
            ElseIf Me.ActiveControl Is Me.uclToMonth Then
                Me.uclToMonth.PageScroll(False)
            ElseIf Me.ActiveControl Is Me.uclShiwakeNikkichoOutput Then
                Me.uclShiwakeNikkichoOutput.PageScroll(False)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF3:終了実行時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' SF12KEY押下時（全終了）
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiGtShiwakeNikkichoOutput_SF12KeyDown() Handles Me.SF12KeyDown
        ' Closes every form managed by FormController, not just this one.
        Try
            '全てのフォームを閉じる
            FormController.Instance.AllClose()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("システム全終了時の処理でエラーが発生しました。", ex)
        End Try
    End Sub


#End Region

#Region "出力様式"
    ''' <summary>
    ''' 出力様式変更時イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub optCSV_CheckedChanged(sender As Object, e As EventArgs) Handles optCSV.CheckedChanged
        Try
            Dim csv As Framework.UI.JalnorexRadioButton = DirectCast(sender, Framework.UI.JalnorexRadioButton)

            ' The single-page and multi-page options are disabled while CSV is selected and
            ' enabled again when it is cleared.
            If csv.Checked Then
                optSinglePage.Enabled = False
                optMultiPage.Enabled = False
            Else
                optSinglePage.Enabled = True
                optMultiPage.Enabled = True
            End If


        Catch ex As Exception
            UIUtil.ShowErrorMessage("CSV出力を選択時の処理でエラーが発生しました。", ex)
        End Try
    End Sub
#End Region
#Region "期、月"

    ''' <summary>
    ''' 出力月（自）イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclFromMonth_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclFromMonth.Validated
        Try
            ' Passes the from-month, with the editor's own KiKbn, to the search control as its
            ' default start month each time the editor validates.
            uclShiwakeNikkichoOutput.SetDefaultFromMonth(Me.uclFromMonth.KiKbn, NullReplace.NInt(Me.uclFromMonth.Value))

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(自)入力時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 出力月（至）イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclToMonth_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclToMonth.Validated
        Try
            ' Passes the to-month, with the editor's own KiKbn, to the search control as its
            ' default end month.
            uclShiwakeNikkichoOutput.SetDefaultToMonth(Me.uclToMonth.KiKbn, NullReplace.NInt(Me.uclToMonth.Value))

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(至)入力時の処理でエラーが発生しました。", ex)
        End Try
    End Sub


    ''' <summary>
    ''' OptChecked
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub optOutputKbn0_CheckedChanged(sender As Object, e As EventArgs) Handles optOutputKbn0.CheckedChanged
        Try
            ' Sets both month editors and the search control to the current period. IsValidPage
            ' and the Validated handlers read the editors' KiKbn, so a mismatch would pass the
            ' other period to those checks.
            If Me.optOutputKbn0.Checked Then
                Me.uclFromMonth.KiKbn = ZaiFwConst.KiKbn.Toki
                Me.uclToMonth.KiKbn = ZaiFwConst.KiKbn.Toki
                Me.uclShiwakeNikkichoOutput.KiKbn = ZaiFwConst.KiKbn.Toki
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("期区分変更時処理(当期)でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' OptChecked
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub optOutputKbn1_CheckedChanged(sender As Object, e As EventArgs) Handles optOutputKbn1.CheckedChanged
        Try
            ' Mirror of the current-period handler for the following period. Only the radio that
            ' becomes checked acts, so the unchecking event of the other radio changes nothing.
            If Me.optOutputKbn1.Checked Then
                Me.uclFromMonth.KiKbn = ZaiFwConst.KiKbn.Yokki
                Me.uclToMonth.KiKbn = ZaiFwConst.KiKbn.Yokki
                Me.uclShiwakeNikkichoOutput.KiKbn = ZaiFwConst.KiKbn.Yokki
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("期区分変更時処理(翌期)でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' キー押下時（Enter時）イベント
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Private Sub uclToMonth_KeyExit(sender As Object, e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclToMonth.KeyExit
        Try
            ' On Enter with an empty to-month, the from-month is copied in and the search
            ' control's default end month is updated, so a one-month range needs only the start
            ' month. A to-month that already has a value is left as typed.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter Then
                If Me.uclToMonth.Value Is Nothing Then
                    Me.uclToMonth.Value = Me.uclFromMonth.Value
                    uclShiwakeNikkichoOutput.SetDefaultToMonth(Me.uclToMonth.KiKbn, NullReplace.NInt(Me.uclToMonth.Value))
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("Enterキー押下時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

#End Region

#Region "ガイド"

    ''' <summary>
    ''' ガイド内データ選択時イベント
    ''' </summary>
    ''' <param name="selectData">選択データ</param>
    ''' <remarks></remarks>
    Private Sub Guide_GuideSelected(ByVal selectData As System.Data.DataSet) Handles uclFromMonth.GuideSelected, uclToMonth.GuideSelected
        Try
            ' After a pick from the guide of either month editor, focus moves to the next tab
            ' stop, including nested controls and wrapping at the end.
            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ガイド内データ選択時に例外が発生しました。", ex)
        End Try
    End Sub

#Region "Enter"
    ''' <summary>
    ''' フォーカス取得：ZaiFwSlipSearch
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ZaiFwSlipSearchEnter(sender As Object, e As EventArgs, ByVal hasGuide As Boolean) Handles uclShiwakeNikkichoOutput.ChildEnter
        ' The search control raises ChildEnter and ChildLeave for its inner controls; SF2/SF3 are
        ' enabled whatever hasGuide holds.
        SetEnabledGuideFunction(True)
    End Sub
    ''' <summary>
    ''' フォーカス喪失：ZaiFwSlipSearch
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ZaiFwSlipSearchEnterLeave(sender As Object, e As EventArgs, ByVal hasGuide As Boolean) Handles uclShiwakeNikkichoOutput.ChildLeave
        SetEnabledGuideFunction(False)
    End Sub
#End Region

#Region "Enter"
    ''' <summary>
    ''' フォーカス取得：ZaiFwTsukiAppointTextEditor
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ZaiFwTsukiAppointTextEditorEnter(sender As Object, e As EventArgs) Handles uclFromMonth.Enter, uclToMonth.Enter
        ' Entering either month editor turns SF2/SF3 on and leaving turns them off, so those keys
        ' follow focus.
        SetEnabledGuideFunction(True)
    End Sub

    ''' <summary>
    ''' フォーカス喪失：ZaiFwTsukiAppointTextEditor
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ZaiFwTsukiAppointTextEditorLeave(sender As Object, e As EventArgs) Handles uclFromMonth.Leave, uclToMonth.Leave
        SetEnabledGuideFunction(False)
    End Sub

#End Region

    ''' <summary>
    ''' Checks run in this order and stop at the first failure: control validation, empty
    ''' from-month, empty to-month, reversed range, then each month against the business year
    ''' through the gateway. Each failure marks the editor, closes progress before the message box,
    ''' clears the mark and refocuses that editor. On success, the progress display opened here
    ''' stays open for the caller.
    ''' </summary>
    Private Function IsValidPage() As Boolean
        If Not Validate() Then Return False

        ShowProgress()

        If Me.uclFromMonth.Value Is Nothing Then
            uclFromMonth.SetError()
            CloseProgress()
            UIUtil.ShowMessage(UserContext, "Zai_Err_TsukiHanni", "", "", "", "", "", "") '// 存在しない月が入力されました。
            uclFromMonth.ClearError()
            uclFromMonth.Focus()
            Return False
        End If

        If Me.uclToMonth.Value Is Nothing Then
            uclToMonth.SetError()
            CloseProgress()
            UIUtil.ShowMessage(UserContext, "Zai_Err_TsukiHanni", "", "", "", "", "", "") '// 存在しない月が入力されました。
            uclToMonth.ClearError()
            uclToMonth.Focus()
            Return False
        End If
        If Not Me.uclFromMonth.Value Is Nothing AndAlso Not Me.uclToMonth.Value Is Nothing Then
            ' Compares month counts rather than the raw values. For example, a from-month count of
            ' 6 and a to-month count of 4 gives 4 < 6 and shows Zai_Err_JiOver, while equal counts
            ' are a valid one-month range.
            If Me.uclToMonth.GetTsukisu < Me.uclFromMonth.GetTsukisu Then
                uclToMonth.SetError()
                CloseProgress()
                UIUtil.ShowMessage(UserContext, "Zai_Err_JiOver", "", "", "", "", "", "")
                uclToMonth.ClearError()
                uclToMonth.Focus()
                Return False
            End If
        End If

        '//事業年度期間内チェック
        Dim tsukisuLogic As ZaiFwTsukisuCalcLogicGW = New ZaiFwTsukisuCalcLogicGW
        ' Each month is checked with its own editor's KiKbn. The from-month is tested first, so
        ' its error is the one reported when both months are out of range.
        If Not tsukisuLogic.HasTsukiInputCheck(UserContext, Me.uclFromMonth.KiKbn, NullReplace.NInt(Me.uclFromMonth.Value)) Then
            uclFromMonth.SetError()
            CloseProgress()
            UIUtil.ShowMessage(UserContext, "Zai_Err_JigyonendoHanni", "", "", "", "", "", "")
            uclFromMonth.ClearError()

            uclFromMonth.Focus()
            tsukisuLogic = Nothing
            Return False
        End If
        If Not tsukisuLogic.HasTsukiInputCheck(UserContext, Me.uclToMonth.KiKbn, NullReplace.NInt(Me.uclToMonth.Value)) Then
            uclToMonth.SetError()
            CloseProgress()
            UIUtil.ShowMessage(UserContext, "Zai_Err_JigyonendoHanni", "", "", "", "", "", "")
            uclToMonth.ClearError()

            uclToMonth.Focus()
            tsukisuLogic = Nothing
            Return False
        End If
        tsukisuLogic = Nothing

        Return True
    End Function


#End Region

#Region "Private Function"

#Region "CSV出力"
    ''' <summary>
    ''' Sets the labels and the enabled flags of SF2/SF3 together. The SF2/SF3 handlers test these
    ''' flags, so clearing them makes those keys do nothing.
    ''' </summary>
    Private Sub SetEnabledGuideFunction(ByVal isEnabled As Boolean)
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

    ''' <summary>
    ''' 出力先のフォルダを画面から取得する
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ExportFolder() As String

        Dim Exportpath As String = String.Empty
        Dim fileName As String

        ' The selected rows of both editors supply the year, month and month count used to build
        ' the file name.
        Dim selectDataFrom As ZaiShiwakeMaisuData = uclFromMonth.GetSelectRow
        Dim selectDataTo As ZaiShiwakeMaisuData = uclToMonth.GetSelectRow

        Dim tsukiDisp As String
        ' Equal month counts give a single-period label, otherwise a from～to label. A Tsukisu of
        ' 13 uses the NenGetsu text in place of a numeric month. Example: Nen 5 Tsuki 4 to Nen 5
        ' Tsuki 6 gives 日記帳データ_5年4月～5年6月.CSV.
        If selectDataFrom.Tsukisu = selectDataTo.Tsukisu Then
            If CInt(selectDataFrom.Tsukisu) = 13 Then
                tsukiDisp = String.Format("{0:#0}年{1}", selectDataFrom.Nen, selectDataFrom.NenGetsu)
            Else
                tsukiDisp = String.Format("{0:#0}年{1:#0}月", selectDataFrom.Nen, selectDataFrom.Tsuki)
            End If
        Else
            tsukiDisp = String.Format("{0:#0}年{1:#0}月", selectDataFrom.Nen, selectDataFrom.Tsuki) & "～"

            If CInt(selectDataTo.Tsukisu) = 13 Then
                tsukiDisp = tsukiDisp & String.Format("{0:#0}年{1}", selectDataTo.Nen, selectDataTo.NenGetsu)
            Else
                tsukiDisp = tsukiDisp & String.Format("{0:#0}年{1:#0}月", selectDataTo.Nen, selectDataTo.Tsuki)
            End If
        End If

        fileName = String.Format("日記帳データ_{0}.CSV", tsukiDisp)

        Dim fwkFolderSettingLogicGW As New FwkFolderSettingLogicGW
        ' The starting folder is the configured export folder, with a subfolder named by
        ' UserContext.Komonsaki.KomonsakiID.
        Exportpath = IO.Path.Combine(fwkFolderSettingLogicGW.GetFolderPath(Me.UserContext, "ExportFolderPath"), Me.UserContext.Komonsaki.KomonsakiID)
        '// ディレクトリ生成
        If Not IO.Directory.Exists(Exportpath) Then
            ' A missing folder is created when its drive root exists, and a creation failure is
            ' rethrown to F9's handler. If the root itself is missing, the user's Personal
            ' (documents) folder is used instead.
            If IO.Directory.Exists(IO.Path.GetPathRoot(Exportpath)) Then
                'ドライブが存在する場合
                Try
                    IO.Directory.CreateDirectory(Exportpath)
                Catch ex As Exception
                    Throw
                End Try
            Else
                ' 初期値を「マイドキュメント」
                Exportpath = Environment.GetFolderPath(Environment.SpecialFolder.Personal)
            End If
        End If

        Try

            ' A remote session with a komonsaki user uses JalnorexSaveFileDialog; every other case
            ' uses the standard SaveFileDialog. Both are set up the same way, so a settings change
            ' must be made in both branches.
            If AccessController.Instance.isRemote AndAlso UserContext.User.IsKomonsakiUser Then
                Using dlg As New JalnorexSaveFileDialog
                    dlg.InitialDirectory = Exportpath
                    dlg.FileName = fileName
                    dlg.Filter = "CSVﾌｧｲﾙ(*.csv)|*.csv"
                    dlg.FilterIndex = 1
                    dlg.Title = "抽出データ格納先指定"
                    If dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
                        Return dlg.FileName
                    End If
                End Using
            Else
                Using dlg As New SaveFileDialog
                    dlg.InitialDirectory = Exportpath
                    dlg.FileName = fileName
                    dlg.Filter = "CSVﾌｧｲﾙ(*.csv)|*.csv"
                    dlg.FilterIndex = 1
                    dlg.Title = "抽出データ格納先指定"
                    If dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
                        Return dlg.FileName
                    End If
                End Using
            End If
            ' Reached when the user cancels either dialog; the caller treats the empty string as
            ' "no file chosen".
            Return String.Empty
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファイル出力先画面の処理で例外が発生しました。", ex)
        End Try
    End Function
    ''' <summary>
    ''' CSV出力処理
    ''' </summary>
    ''' <param name="reportData"></param>
    ''' <param name="filename"></param>
    ''' <remarks></remarks>
    Private Sub CSVOutput(reportData As ZaiGtShiwakeNikkichoOutputResultData, filename As String)

        ' Client info is loaded only on the first export and then reused until FormClosed disposes
        ' it.
        If komonsakiInfoData Is Nothing Then
            Dim komonsakiInfoLogic As ZaiFwKomonsakiInfoLogicGW = New Zai.Fw.UI.ServiceGateway.ZaiFwKomonsakiInfoLogicGW
            komonsakiInfoData = komonsakiInfoLogic.GetKomonsakiInfoData(UserContext)
        End If

        Dim fileOutputTable As DataTable

        Dim output As CsvUtility
        Dim csvFmt As CsvFormat
        Dim result As CsvSaveResultData

        ' The table starts with a row that holds the column names, so the header is written as the
        ' first data line, with the detail rows after it.
        fileOutputTable = SetCSVHedder()

        fileOutputTable = SetCSVMeisaiInfo(reportData, fileOutputTable)

        output = New CsvUtility
        csvFmt = New CsvFormat

        ' The outcome is read from result.Result: False shows the file-exclusion error and True
        ' shows the completion message.
        result = output.SaveCsvEx(filename, csvFmt, fileOutputTable)

        If Not result.Result Then
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_ExportCsvFileExclusion", "", "", "", "", "", "")
        Else
            UIUtil.ShowMessage(Me.UserContext, "Zai_Inf_ShoriEnd", "", "", "", "", "", "")

        End If
    End Sub

    ''' <summary>
    ''' Builds 36 string columns and fills the single pre-added row with each column's own name.
    ''' </summary>
    Private Function SetCSVHedder() As DataTable
        Dim rtnDt As New DataTable
        ' The row is added before any column exists; the loop fills each of its cells as the
        ' matching column is added.
        rtnDt.Rows.Add(rtnDt.NewRow())

        Dim colNames() As String = {"一連番号",
                                    "伝票番号",
                                    "年月日",
                                    "西暦年月日",
                                    "決算",
                                    "借方勘定科目コード",
                                    "借方勘定科目名称",
                                    "借方補助コード",
                                    "借方補助名称",
                                    "借方部門コード",
                                    "借方部門名称",
                                    "借方入力区分",
                                    "借方入力区分名称",
                                    "借方税率区分",
                                    "借方税率",
                                    "借方課税区分",
                                    "借方課税区分名称",
                                    "借方請求区分",
                                    "借方請求区分名称",
                                    "貸方勘定科目コード",
                                    "貸方勘定科目名称",
                                    "貸方補助コード",
                                    "貸方補助名称",
                                    "貸方部門コード",
                                    "貸方部門名称",
                                    "貸方入力区分",
                                    "貸方入力区分名称",
                                    "貸方税率区分",
                                    "貸方税率",
                                    "貸方課税区分",
                                    "貸方課税区分名称",
                                    "貸方請求区分",
                                    "貸方請求区分名称",
                                    "金額",
                                    "摘要",
                                    "摘要２"
                                   }
        For Each col As String In colNames
            rtnDt.Columns.Add(col, GetType(String))
            rtnDt.Rows(0)(col) = col
        Next
        Return rtnDt
    End Function
    ''' <summary>
    ''' 入力された仕訳情報を取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function SetCSVMeisaiInfo(reportData As ZaiGtShiwakeNikkichoOutputResultData, fileOutputTable As DataTable) As DataTable
        Dim row As DataRow
        Dim idx As Integer

        ' Walks every detail data set in the result and every row in each one, adding one CSV row
        ' per journal line in that order.
        For Each date_val As CZaiShiwakeNikkichoMeisaiData In reportData.ShiwakeNikkichoMeisaiDs
            For Each shiwakeInfo As CZaiShiwakeNikkichoMeisaiData.C_ZaiShiwakeNikkichoMeisaiRow In date_val.C_ZaiShiwakeNikkichoMeisai.Rows
                row = fileOutputTable.NewRow
                ' idx is reset for each row and advanced by SetCSVColumnValue, so values are
                ' placed by position. The 36 calls below must stay in the same order as the names
                ' in SetCSVHedder, or every later column shifts.
                idx = 0
                SetCSVColumnValue(shiwakeInfo.SerialNumber.ToString, idx, row)                   '一連番号
                SetCSVColumnValue(shiwakeInfo.DenpyoNumber.ToString, idx, row)                   '伝票番号
                SetCSVColumnValue(shiwakeInfo.NenGappi, idx, row)                                '年月日
                SetCSVColumnValue(shiwakeInfo.DenpyoDate.ToString("yyy/MM/dd"), idx, row)        '西暦年月日
                SetCSVColumnValue(shiwakeInfo.KessanKbn, idx, row)                               '決算
                SetCSVColumnValue(shiwakeInfo.KariKamokuCode.ToString, idx, row)　               '科目コード
                SetCSVColumnValue(shiwakeInfo.KariHyojiName, idx, row)　                         '科目名
                SetCSVColumnValue(shiwakeInfo.KariHojoCode, idx, row)　                          '補助コード
                SetCSVColumnValue(shiwakeInfo.KariHojoHyojiName, idx, row)　                     '補助名
                SetCSVColumnValue(shiwakeInfo.KariBumonCode.Trim, idx, row)　                    '部門コード
                SetCSVColumnValue(shiwakeInfo.KariBumonName, idx, row)　                         '部門名
                ' For lines where IsMenzei is True, the input, tax-rate, taxation and request-type
                ' columns on both the debit and credit sides are written as empty strings, and so
                ' is the last column.
                SetCSVColumnValue(If(shiwakeInfo.IsMenzei, "", shiwakeInfo.KariInputKbn), idx, row)　                '入力区分
                SetCSVColumnValue(If(shiwakeInfo.IsMenzei, "", shiwakeInfo.KariInputKbnName), idx, row)                 '入力区分名称
                SetCSVColumnValue(If(shiwakeInfo.IsMenzei, "", shiwakeInfo.KariZeiritsuKbn), idx, row)               '税区分
                SetCSVColumnValue(If(shiwakeInfo.IsMenzei, "", shiwakeInfo.KariZeiritsuName), idx, row)                 '税率名称
                SetCSVColumnValue(If(shiwakeInfo.IsMenzei, "", shiwakeInfo.KariKazeiKbn.ToString), idx, row)                '課税区分
                SetCSVColumnValue(If(shiwakeInfo.IsMenzei, "", shiwakeInfo.KariKazeiKbnName), idx, row)                  '課税区分名称
                SetCSVColumnValue(If(shiwakeInfo.IsMenzei, "", shiwakeInfo.KariSeikyuKbnCode.ToString), idx, row)        '請求区分
                SetCSVColumnValue(If(shiwakeInfo.IsMenzei, "", shiwakeInfo.KariSeikyuKbnName), idx, row)                 '請求区分名称

                SetCSVColumnValue(shiwakeInfo.KashiKamokuCode.ToString, idx, row)　               '科目コード
                SetCSVColumnValue(shiwakeInfo.KashiHyojiName, idx, row)　                         '科目名
                SetCSVColumnValue(shiwakeInfo.KashiHojoCode, idx, row)　                          '補助コード
                SetCSVColumnValue(shiwakeInfo.KashiHojoHyojiName, idx, row)　                     '補助名
                SetCSVColumnValue(shiwakeInfo.KashiBumonCode.Trim, idx, row)　                    '部門コード
                SetCSVColumnValue(shiwakeInfo.KashiBumonName, idx, row)　                         '部門名
                SetCSVColumnValue(If(shiwakeInfo.IsMenzei, "", shiwakeInfo.KashiInputKbn), idx, row)　                '入力区分
                SetCSVColumnValue(If(shiwakeInfo.IsMenzei, "", shiwakeInfo.KashiInputKbnName), idx, row)                 '入力区分名称

                SetCSVColumnValue(If(shiwakeInfo.IsMenzei, "", shiwakeInfo.KashiZeiritsuKbn), idx, row)               '税区分
                SetCSVColumnValue(If(shiwakeInfo.IsMenzei, "", shiwakeInfo.KashiZeiritsuName), idx, row)                 '税率名称

                SetCSVColumnValue(If(shiwakeInfo.IsMenzei, "", shiwakeInfo.KashiKazeiKbn.ToString), idx, row)                '課税区分
                SetCSVColumnValue(If(shiwakeInfo.IsMenzei, "", shiwakeInfo.KashiKazeiKbnName), idx, row)                  '課税区分名称

                SetCSVColumnValue(If(shiwakeInfo.IsMenzei, "", shiwakeInfo.KashiSeikyuKbnCode.ToString), idx, row)        '請求区分
                SetCSVColumnValue(If(shiwakeInfo.IsMenzei, "", shiwakeInfo.KashiSeikyuKbnName), idx, row)                 '請求区分名称

                SetCSVColumnValue(shiwakeInfo.Kingaku.ToString, idx, row)　                       '金額
                SetCSVColumnValue(shiwakeInfo.Tekiyo, idx, row)                                  '摘要
                SetCSVColumnValue(If(shiwakeInfo.IsMenzei, "", shiwakeInfo.InvoceAddName), idx, row)                                  '摘要？ｲﾝﾎﾞｲｽ情報

                fileOutputTable.Rows.Add(row)
            Next
        Next

        Return fileOutputTable
    End Function
    ''' <summary>
    ''' columnNo is ByRef, so each call writes at the current index and leaves it pointing at the
    ''' next column. For example, starting at 0, three calls fill columns 0, 1 and 2 and leave it at
    ''' 3.
    ''' </summary>
    Private Sub SetCSVColumnValue(ByVal value As String, ByRef columnNo As Integer, ByVal addRow As DataRow)
        addRow(columnNo) = value
        columnNo = columnNo + 1
    End Sub
#End Region
#End Region


End Class
