' Screen that collects an aggregation period (from and to month counts), a current or previous
' fiscal period choice, a journal option and a creation date, then builds report data through a
' service gateway and passes it to the inherited print flow. Load fills the period range from
' month-expansion data and reads the external report list for the group. The two period controls
' share guide-scroll handling: entering either one turns SF2/SF3 on and leaving it turns them off,
' so those keys act only while a period control has focus. F9 runs both validations before showing
' progress, and only then calls the gateway.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class frmZaiKsKeieiJotaiBunsekiOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

    Private Sub frmZaiKsKeieiJotaiBunsekiOutput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            lblExcelHelp.TabStop = False
            ' Month-expansion data is fetched with argument 1, the same call IsValidForm makes for
            ' its current-period check.
            Dim logicGW As New Zai.Fw.UI.ServiceGateway.ZaiFwTsukisuCalcLogicGW
            Dim tsuki As CZaiTsukisuExpansionData = logicGW.GetTsukiInfoEx(UserContext, _
                                                                            1).TsukisuExpansionDs
            Dim min As Integer = 0
            Dim max As Integer = 0

            ' The start month comes from the valid row with the earliest KikanFrom; with no valid
            ' rows, min stays 0.
            Dim datarows() As DataRow = tsuki.C_ZaiTsukisuExpansion.Select("YukoKbn=True", "KikanFrom ASC")
            If datarows.Length <> 0 Then
                min = NInt(datarows(0)("Tsuki"))
            End If

            ' The end month comes from the valid Kikbn=1 row with the largest Tsukisu, the same
            ' Kikbn filter IsValidForm uses for the current period.
            datarows = tsuki.C_ZaiTsukisuExpansion.Select("YukoKbn=True and Kikbn=1", "Tsukisu DESC")
            If datarows.Length <> 0 Then
                max = NInt(datarows(0)("Tsuki"))
            End If

            ' Both controls get 0 when the matching query found nothing.
            uclFromShukeiKikan.DBValue = min
            uclToShukeiKikan.DBValue = max

            'Controlの初期値設定
            txtCreateDate.Value = My.Computer.Clock.LocalTime

            '２－２－１．外部帳票リストをDBから読み込む
            GetReportList(GroupCode)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を読み込む時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    Private Sub frmZaiKsKeieiJotaiBunsekiOutput_F9KeyDown() Handles Me.F9KeyDown
        Try
            ' Validate() runs the WinForms validation of the focused control first; a cancelled
            ' validation stops output.
            If Validate() = False Then
                Exit Sub
            End If

            If IsValidForm() = False Then
                Exit Sub
            End If

            ShowProgress()
            Dim ks As New ServiceGateway.ZaiKsKeieiJotaiBunsekiOutputCreateLogicGW
            ' Both options map to "0" or "1" strings through IIf, and the creation date is sent
            ' split into era, year, month and day.
            Dim kekka As Data.ZaiKsBunsekihyoResultData = ks.CreateReportData(UserContext, IIf(optTokiZenki.Checked, "0", "1"), NInt(uclFromShukeiKikan.Value), NInt(uclToShukeiKikan.Value), IIf(optKessanShiwake0.Checked, "0", "1"), _
                                                                              txtCreateDate.Era, txtCreateDate.Year, txtCreateDate.Month, txtCreateDate.Day)
            ' Progress closes before any message box appears; the Finally block closes it again
            ' when an exception skips this line.
            CloseProgress()

            Dim dataFlg As Boolean
            dataFlg = kekka.OutputDataFlg
            ' The no-data prompt appears only when the result has no output data, and answering
            ' Yes forces output anyway.
            If dataFlg = False AndAlso UIUtil.ShowMessage(UserContext, "Zai_Con_OutputNoData", "", "", "", "", "", "") = DialogResult.Yes Then
                dataFlg = True
            End If
            If dataFlg = True Then
                Dim printData As New Framework.Report.Engine.PrintShijiDataInfo()
                ' The result is registered under the edit key the print engine uses, then printing
                ' starts.
                printData.Add("ZaiKsKeieiJotaiBunsekiOutputEdit", Nothing, kekka)
                ReportStartCallingAuto(printData)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F9:出力開始 実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Finally
            CloseProgress()
        End Try
    End Sub
    Private Sub frmZaiKsKeieiJotaiBunsekiOutput_F12KeyDown() Handles Me.F12KeyDown
        Try
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12:終了 実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    Private Sub frmZaiKsKeieiJotaiBunsekiOutput_SF2KeyDown() Handles Me.SF2KeyDown
        Try
            ' The key event fires regardless of focus, so the enabled flag that
            ' SetEnabledGuideFunction maintains gates it.
            If uclFunction.SF2Enabled = False Then
                Return
            End If

            ' Select Case True runs the first case whose control is active; any other focused
            ' control does nothing.
            Select Case True
                Case ActiveControl Is uclFromShukeiKikan
                    '集計期間 自
                    uclFromShukeiKikan.PageScroll(True)

                Case ActiveControl Is uclToShukeiKikan
                    '集計期間 至
                    uclToShukeiKikan.PageScroll(True)

            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF2:案内前進 実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    Private Sub frmZaiKsKeieiJotaiBunsekiOutput_SF3KeyDown() Handles Me.SF3KeyDown
        Try
            If uclFunction.SF3Enabled = False Then
                Return
            End If

            Select Case True
                Case ActiveControl Is uclFromShukeiKikan
                    '集計期間 自
                    uclFromShukeiKikan.PageScroll(False)

                Case ActiveControl Is uclToShukeiKikan
                    '集計期間 至
                    uclToShukeiKikan.PageScroll(False)

            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF3:案内後退 実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    Private Sub frmZaiKsKeieiJotaiBunsekiOutput_SF12KeyDown() Handles Me.SF12KeyDown
        Try
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12:全終了 実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    Private Sub uclShukeiKikan_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
     Handles uclFromShukeiKikan.Enter, uclToShukeiKikan.Enter
        SetEnabledGuideFunction(True)
    End Sub
    Private Sub uclShukeiKikan_Leave(ByVal sender As Object, ByVal e As System.EventArgs) _
     Handles uclFromShukeiKikan.Leave, uclToShukeiKikan.Leave
        SetEnabledGuideFunction(False)
    End Sub
    ''' <summary>
    ''' Pressing Down on an empty end period copies the start period, giving a one-month range.
    ''' </summary>
    Private Sub uclToShukeiKikan_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclToShukeiKikan.KeyExit
        If e.Key = GrapeCity.Win.Input.ExitKeys.Down Then
            If NStr(uclToShukeiKikan.DBValue) = "" Then
                uclToShukeiKikan.DBValue = uclFromShukeiKikan.DBValue
            End If
        End If
    End Sub
    ''' <summary>
    ''' Key captions and enabled state change together, so a disabled key also shows no caption.
    ''' </summary>
    Private Sub SetEnabledGuideFunction(ByVal isEnabled As Boolean)
        If isEnabled = True Then
            '案内表示機能を有効に設定する
            uclFunction.SF2KeyText = "案内前進"
            uclFunction.SF3KeyText = "案内後退"
        Else
            '案内表示機能を無効に設定する
            uclFunction.SF2KeyText = ""
            uclFunction.SF3KeyText = ""
        End If

        uclFunction.SF2Enabled = isEnabled
        uclFunction.SF3Enabled = isEnabled
    End Sub
    ''' <summary>
    ''' Checks run in a fixed order: clear old error marks, reset Modified, check the date, check
    ''' for empty periods, check period order, then check that the months exist in the current
    ''' period; the first failure focuses its control and returns False.
    ''' </summary>
    Private Function IsValidForm() As Boolean
        uclFromShukeiKikan.ClearError()
        uclToShukeiKikan.ClearError()
        txtCreateDate.ClearError()

        uclFromShukeiKikan.Modified = False
        uclToShukeiKikan.Modified = False

        If txtCreateDate.ErrorCheck = False Then
            Return False
        End If

        '入力項目のチェック
        '未入力項目がある場合はエラー
        '●集計期間チェック
        If NStr(uclFromShukeiKikan.DBValue) = "" Then
            uclFromShukeiKikan.SetError()
            CloseProgress()
            UIUtil.ShowMessage(UserContext, "Zai_Err_TsukiHanni", "", "", "", "", "", "")
            uclFromShukeiKikan.Focus()
            Return False
        End If
        If NStr(uclToShukeiKikan.DBValue) = "" Then
            uclToShukeiKikan.SetError()
            CloseProgress()
            UIUtil.ShowMessage(UserContext, "Zai_Err_TsukiHanni", "", "", "", "", "", "")
            uclToShukeiKikan.Focus()
            Return False
        End If
        ' Order is compared by month count, not by raw value; for example, a start of 5 and an end
        ' of 3 fails with Zai_Err_JiOver.
        If uclToShukeiKikan.GetTsukisu < uclFromShukeiKikan.GetTsukisu Then
            uclToShukeiKikan.SetError()
            CloseProgress()
            UIUtil.ShowMessage(UserContext, "Zai_Err_JiOver", "", "", "", "", "", "")
            uclToShukeiKikan.Focus()
            Return False
        End If

        ' The existence check runs only for the current period; for the previous period, any
        ' order-valid range passes.
        If optTokiZenki.Checked = True Then
            '①会計年度（当期）≧「集計期間　自　月数」で存在しない場合、以下のメッセージを表示する
            Dim tsukiLogicGW As New Zai.Fw.UI.ServiceGateway.ZaiFwTsukisuCalcLogicGW
            Dim result As CZaiTsukisuExpansionData = tsukiLogicGW.GetTsukiInfoEx(UserContext, 1).TsukisuExpansionDs
            ' Each period value goes straight into the filter text, which relies on the empty
            ' checks above having passed.
            Dim dr() As DataRow = result.C_ZaiTsukisuExpansion.Select(String.Format("Kikbn = {0} AND Tsuki = {1} AND YukoKbn=True", 1, uclFromShukeiKikan.Value), "")
            If dr.Length < 1 Then
                uclFromShukeiKikan.SetError()
                UIUtil.ShowMessage(UserContext, "Zai_Err_JigyonendoHanni", "", "", "", "", "", "")
                ' Here the error mark shows only while the message is open and is then cleared,
                ' whereas the earlier checks leave it set.
                uclFromShukeiKikan.ClearError()
                uclFromShukeiKikan.Focus()
                Return False
            End If

            dr = result.C_ZaiTsukisuExpansion.Select(String.Format("Kikbn = {0} AND Tsuki = {1} AND YukoKbn=True", 1, uclToShukeiKikan.Value), "")
            If dr.Length < 1 Then
                uclToShukeiKikan.SetError()
                UIUtil.ShowMessage(UserContext, "Zai_Err_JigyonendoHanni", "", "", "", "", "", "")
                uclToShukeiKikan.ClearError()
                uclToShukeiKikan.Focus()
                Return False
            End If
        End If

        Return True
    End Function
    ''' <summary>
    ''' Both period controls get the same KiKbn, so their month lists and guide scrolling follow the
    ''' selected period.
    ''' </summary>
    Private Sub optTokiZenki_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles optTokiZenki.CheckedChanged
        If optTokiZenki.Checked = True Then
            uclFromShukeiKikan.KiKbn = ZaiFwConst.KiKbn.Toki
            uclToShukeiKikan.KiKbn = ZaiFwConst.KiKbn.Toki
        Else
            uclFromShukeiKikan.KiKbn = ZaiFwConst.KiKbn.Zenki
            uclToShukeiKikan.KiKbn = ZaiFwConst.KiKbn.Zenki
        End If

    End Sub
    Private Sub lblExcelHelp_LinkClicked(sender As Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblExcelHelp.LinkClicked
        Try
            ' A hidden temporary form is passed as the help owner, and Using disposes it when the
            ' call returns.
            Using frm As New Form()
                frm.Hide()

                HelpController.Instance.ShowHelp(frm, Framework.Library.PathInfo.GetHelpChmPath(False) & "CMM.chm", "CmmExcelsettei.htm")
            End Using
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ヘルプファイル表示時にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
End Class
