' A form that builds a local benchmark workbook for the current client. On load it presets the
' output month from the latest valid month record and fills the report list. F9 checks the month
' and the report selection, then builds the report data through a gateway. It then asks for an
' .xlsm path, writes the workbook there and opens it. The Shift+F2 and Shift+F3 month-scroll keys
' work only while the month control has focus, because its Enter and Leave handlers switch them on
' and off.
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Kb.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Kb.Data
Imports Jalnorex.Ixvorio.Zai.Kb.Report

Public Class frmZaiKbLocalBenchmarkOutput

    Private Sub frmZaiKbLocalBenchmarkOutput_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            Me.lblExcelHelp.TabStop = False

            Dim TsukiDr() As DataRow
            Dim TsukisuInfo As CZaiTsukisuExpansionData = New ZaiFwTsukisuCalcLogicGW().GetTsukiInfoEx(UserContext, 1).TsukisuExpansionDs
            ' Sorting by Tsukisu descending puts the highest Tsukisu at index 0; for valid rows
            ' with Tsukisu 10 and 12, the Tsuki of the row with 12 is shown.
            TsukiDr = TsukisuInfo.C_ZaiTsukisuExpansion.Select("YukoKbn=True and Kikbn=1", "Tsukisu DESC")          'データビューに変換してからソートすると、なぜか最後から３５ソートされるので、データビューでなく、データテーブルに対してSelectメソッドを実施
            ' If no row matches, the month control keeps whatever value it had, and IsValidForm
            ' will later block output if it is empty.
            If TsukiDr.Length <> 0 Then
                Me.uclOutputMonth.DBValue = NullReplace.NInt(TsukiDr(0).Item("Tsuki"))
            End If

            GetReportList(Me.GroupCode)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub frmZaiKbLocalBenchmarkOutput_F9KeyDown() Handles Me.F9KeyDown
        Dim v_ListSheet As Integer
        Dim v_Progress As JalnorexProgressDialog = Nothing
        Dim v_FileName As String
        Dim v_KessanShiwakeKbn As String
        Dim v_KbLocalBenchmarkEditData As ZaiKbLocalBenchmarkResultData

        Try
            If Not Me.Validate() Then
                Return
            End If

            If Not IsValidForm() Then
                Return
            End If

            ' A result of 0 means no report sheet is selected, so the handler returns before
            ' showing progress or building any data.
            v_ListSheet = MyBase.ReportListSheet("ZaiKbLocalBenchmarkOutputEdit", ColumnShurui.mSort)

            If v_ListSheet = 0 Then
                UIUtil.ShowInfomationMessage("印刷する帳表を指定してください。", MessageBoxButtons.OK, MessageBoxIcon.Information, False)
                Return
            End If

            ' プログレス表示のON
            Me.ShowProgress()

            ' The option buttons become a string flag for the gateway: "0" when optKessanShiwake0
            ' is checked, otherwise "1".
            If Me.optKessanShiwake0.Checked = True Then
                v_KessanShiwakeKbn = "0"
            Else
                v_KessanShiwakeKbn = "1"
            End If

            ' The report data is built once, before the save dialog, so cancelling the dialog
            ' discards it without another call.
            v_KbLocalBenchmarkEditData = New ZaiKbLocalBenchmarkOutputCreateLogicGW().CreateReportData(UserContext, Me.uclOutputMonth.GetTsukisu(), v_KessanShiwakeKbn)

            ' プログレス表示のOFF
            Me.CloseProgress()

            ' Every pass leaves the loop: on an empty path, after OutputEdit, or on
            ' ArgumentNullException; any other exception propagates to the outer Catch.
            Do

                '出力ファイルパス取得処理
                v_FileName = GetOutputFilePath()

                'キャンセルの場合は処理を終了する。
                If v_FileName.Equals(String.Empty) Then Exit Do

                Try
                    'プログレスバーの設定
                    v_Progress = New JalnorexProgressDialog
                    v_Progress.Title = "処理中....."
                    v_Progress.Message = "ただいま処理中です。" & vbCrLf & "しばらくお待ちください。"
                    v_Progress.TextVisible = False
                    v_Progress.UseTimer = True
                    v_Progress.Maximum = 100
                    v_Progress.Style = Infragistics.Win.UltraWinProgressBar.ProgressBarStyle.Continuous
                    v_Progress.Show(Me)

                    ' The file is opened only when OutputEdit returns True; on False nothing is
                    ' opened, and the loop still exits.
                    If New ZaiKbLocalBenchmarkOutputEdit().OutputEdit(UserContext, v_KbLocalBenchmarkEditData, v_FileName) = True Then
                        'Excelファイル起動
                        ProcessUtil.RunFile(v_FileName, Me, False)
                    End If
                    Exit Do

                Catch ex As ArgumentNullException
                    ' An ArgumentNullException from the export is reported as Excel being missing
                    ' or failing to start.
                    UIUtil.ShowErrorMessage("エクセルがインストールされていないか、エクセルを正常に起動できませんでした。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                    Exit Do

                Finally
                    ' The progress dialog is closed and disposed on success and on any exception,
                    ' before the outer Catch shows its message.
                    If v_Progress IsNot Nothing Then
                        v_Progress.Close()
                        v_Progress.Dispose()
                        v_Progress = Nothing
                    End If
                End Try

            Loop

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F9:出力開始 実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        Finally
            ' This also closes the progress display if CreateReportData throws between
            ' ShowProgress and CloseProgress.
            CloseProgress()
        End Try
    End Sub

    Private Sub frmZaiKbLocalBenchmarkOutput_F12KeyDown() Handles Me.F12KeyDown
        Try
            ' 終了処理
            Me.Close()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12:終了 実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub frmZaiKbLocalBenchmarkOutput_SF2KeyDown() Handles Me.SF2KeyDown
        Try
            '前ページ
            If Not (Me.uclFunction.SF2Enabled) Then
                Exit Sub
            End If

            ' Shift+F2 scrolls the month control with True and Shift+F3 with False. Both act only
            ' when the month control is the active control.
            If Me.ActiveControl Is Me.uclOutputMonth Then Me.uclOutputMonth.PageScroll(True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF2:案内前進 実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub frmZaiKbLocalBenchmarkOutput_SF3KeyDown() Handles Me.SF3KeyDown
        Try
            '次ページ
            If Not uclFunction.SF3Enabled Then
                Exit Sub
            End If

            If Me.ActiveControl Is Me.uclOutputMonth Then Me.uclOutputMonth.PageScroll(False)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF3:案内後退 実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub frmZaiKbLocalBenchmarkOutput_SF12KeyDown() Handles Me.SF12KeyDown
        Try
            FormController.Instance.AllClose()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12:全終了 実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Entering the month control turns on the Shift+F2 and Shift+F3 guide keys that the scroll
    ''' handlers check.
    ''' </summary>
    Private Sub uclShukeiKikan_Enter(sender As Object, e As EventArgs) Handles uclOutputMonth.Enter
        Try
            Me.SetEnabledGuideFunction(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月に遷移した際にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


    ''' <summary>
    ''' Leaving the month control turns the guide keys off again, so the keys do nothing on other
    ''' controls.
    ''' </summary>
    Private Sub uclShukeiKikan_Leave(sender As Object, e As EventArgs) Handles uclOutputMonth.Leave
        Try
            Me.SetEnabledGuideFunction(False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月から遷移した際にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub lblExcelHelp_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lblExcelHelp.LinkClicked
        Try
            ' A hidden temporary form is passed as the help owner and is disposed when the Using
            ' block ends.
            Using dummyFrm As New Form
                dummyFrm.Hide()
                ' The file name is appended by plain concatenation, so the path from
                ' GetHelpChmPath must already end with a separator.
                HelpController.Instance.ShowHelp(dummyFrm, PathInfo.GetHelpChmPath(False) + "CMM.chm", "CmmExcelsettei.htm")
            End Using
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ヘルプファイル表示時にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Sets both captions and enabled flags together. Disabling clears the captions, so the
    ''' function bar shows no text for these keys.
    ''' </summary>
    Private Sub SetEnabledGuideFunction(ByVal isEnabled As Boolean)
        If isEnabled Then
            Me.uclFunction.SF2KeyText = "案内前進"
            Me.uclFunction.SF3KeyText = "案内後退"
        Else
            Me.uclFunction.SF2KeyText = String.Empty
            Me.uclFunction.SF3KeyText = String.Empty
        End If

        Me.uclFunction.SF2Enabled = isEnabled
        Me.uclFunction.SF3Enabled = isEnabled

    End Sub

    ''' <summary>
    ''' Only emptiness is checked: a null DBValue becomes "" through NStr. In that case the control
    ''' is marked, the message is shown, focus moves to the control and False stops F9.
    ''' </summary>
    Private Function IsValidForm() As Boolean
        '出力月が入力されているかをチェックする
        If NullReplace.NStr(Me.uclOutputMonth.DBValue) = "" Then
            Me.uclOutputMonth.SetError()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_TsukiHanni", "", "", "", "", "", "")
            Me.uclOutputMonth.Focus()
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' ファイル保存ダイアログから[名前を付けてファイルを保存]した時に
    ''' 指定されたPATH情報を返す処理
    ''' </summary>
    ''' <returns>新しいマクロ有効ブックまでのPATH（キャンセル時は空文字）</returns>
    Private Function GetOutputFilePath() As String

        Dim v_FileName As String = String.Empty                                           'ファイルPATH用変数
        Dim v_FolderLogicGW As FwkFolderSettingLogicGW                                    'ファイル保存場所取得用GW
        Dim v_FolderPath As String                                                        '標準表示用PATH

        ' ============================================================================================================
        '初期表示ディレクトリの取得を行う全てのコード(変更による漏れ防止の為)
        v_FolderLogicGW = New FwkFolderSettingLogicGW()                                                     '標準保存先PATH取得
        ' The client ID is added as a subfolder of the configured export folder, for example
        ' export folder D:\Out and ID 0042 give D:\Out\0042.
        v_FolderPath = IO.Path.Combine(v_FolderLogicGW.GetFolderPath(UserContext, "ExportFolderPath"), UserContext.Komonsaki.KomonsakiID)

        ' If the folder is missing but its drive root exists, the folder is created; a failure
        ' there is rethrown to the F9 handler. If the root itself is missing, My Documents is used
        ' instead.
        If Not System.IO.Directory.Exists(v_FolderPath) Then
            If System.IO.Directory.Exists(System.IO.Path.GetPathRoot(v_FolderPath)) Then
                Try                                                                                                 ' ドライブはあるがフォルダがない場合は作成する
                    System.IO.Directory.CreateDirectory(v_FolderPath)

                Catch ex As Exception
                    Throw
                End Try
            Else
                v_FolderPath = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
            End If
        End If

        'リモート接続の顧問先ユーザーの場合は、専用の保存ダイアログでローカルの保存場所を指定する
        If AccessController.Instance.isRemote() AndAlso UserContext.User.IsKomonsakiUser Then
            '================ 顧問先ユーザーで、RDP/Web接続時、またはPro05_Proxyのとき ================
            Using dlg As New JalnorexSaveFileDialog
                dlg.DefaultExt = "xlsm"                                             '拡張子
                dlg.FileName = "ローカルベンチマーク.xlsm"                          '初期表示ファイル名
                dlg.Filter = "Excelマクロ有効ブック(*.xlsm)|*.xlsm"
                dlg.FilterIndex = 1                                                 'フィルタIndex
                dlg.InitialDirectory = v_FolderPath                                 '初期表示フォルダ
                dlg.Title = "保存先の指定"

                If dlg.ShowDialog() = DialogResult.OK Then
                    v_FileName = dlg.FileName
                End If
                ' Close is called inside the Using block, before the dialog is disposed.
                dlg.Close()
            End Using
            '保存ウインドウ後、フォーム再描画
            Me.Refresh()
        Else
            '================ 税理士ユーザー/顧問先ユーザーで、ローカル接続のとき ================
            Using dlg As New SaveFileDialog
                dlg.DefaultExt = "xlsm"                                             '保存ファイルの拡張子を指定する
                dlg.FileName = "ローカルベンチマーク.xlsm"                          '初期表示ファイル名
                dlg.Filter = "Excelマクロ有効ブック(*.xlsm)|*.xlsm"                 '表示ファイルの種類を指定する
                dlg.FilterIndex = 1                                                 'フィルタIndex（何番目のフィルタを表示するかを指定する）
                dlg.InitialDirectory = v_FolderPath                                 '初期表示フォルダ
                dlg.Title = "保存先の指定"

                If dlg.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    v_FileName = dlg.FileName
                End If
            End Using
        End If
        ' Stays empty unless the user confirms with OK, which the F9 loop treats as a cancel.
        Return v_FileName

    End Function

End Class
