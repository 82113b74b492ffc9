' A screen that exports management simulation data to a CSV file, either as single-year monthly
' data for a chosen month or as five-year data. Load must finish first: it takes the
' self-exclusion lock, builds the per-client export folder and default file names, presets the
' output month, records whether department management is used, and finally sets isLoaded. The
' radio-button handler and the browse button rely on that state to swap default file names and
' enable panels. F10 validates the input with HasErrorInput and may run a department allocation
' calculation first. It then gets the CSV text from a service gateway and writes it with
' OutputDataChushutsu.
Imports System.IO
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway

''' <summary>
''' ＭＡＰ経営シミュレーション＋データ出力
''' </summary>
''' <remarks></remarks>
Public Class frmZaiKbMapKeiei3DataChushutsu
    Inherits Fw.UI.frmZaiFwFormBase

#Region "クラス変数"
    ''' <summary>初期ファイル名：単年連月用</summary>
    Private Const initTannenName As String = "ESM単年連月用.csv"
    ''' <summary>初期ファイル名：五年連動用</summary>
    Private Const init5NenRendoName As String = "ESM五年連動用.csv"
    ''' <summary>処理中ダイアログメッセージ</summary>
    Private Const haifugakuTitle As String = "処理中....."
    ''' <summary>
    ''' Shown in the progress dialog only while the department allocation runs in the F10 handler;
    ''' the general extraction uses the parameterless ShowProgress.
    ''' </summary>
    Private Const haifugakuMessage As String = "配賦計算処理中です。" & vbCrLf & "しばらくお待ちください。"

    ''' <summary>フォルダパス</summary>
    Private initFolderPass As String
    ''' <summary>デフォルトファイル名：単年連動用</summary>
    Private initFileNameTannen As String
    ''' <summary>デフォルトファイル名：5年連動用</summary>
    Private initFileName5NenRendo As String
    ''' <summary>初期処理が完了しているかどうか</summary>
    Private isLoaded As Boolean = False
    ''' <summary>排他パラメータ</summary>
    Private exParam As ExclusionResultData.ExclusionParameters
    ''' <summary>部門別管理を採用しているかどうか</summary>
    Private useBumon As Boolean

#End Region

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。


    End Sub

    ''' <summary>
    ''' Form初期処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiKbMapKeiei3DataChushutsu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim basicInfo As ZaiBasicInfoData

        Try

            ' 自己排他が取得できなかった場合は初期処理を行わない
            If Not IsSelfExclusive() Then
                ' isLoaded stays False here, and the Finally block still runs with basicInfo still
                ' Nothing.
                Exit Sub
            End If

            ' 初期フォルダパスを取得
            Dim folderSetLogicGW As New FwkFolderSettingLogicGW
            ' Each client gets its own subfolder under the configured export folder, named by its
            ' client ID.
            initFolderPass = Path.Combine(folderSetLogicGW.GetFolderPath(Me.UserContext, "ExportFolderPath"), Me.UserContext.Komonsaki.KomonsakiID)

            ' フォルダを作成
            Dim errFlg As Boolean = False
            If Not Directory.Exists(initFolderPass) Then
                Try
                    ' A creation failure is swallowed and only recorded in errFlg, so the path box
                    ' starts empty instead of pointing into a folder that does not exist.
                    Directory.CreateDirectory(initFolderPass)
                Catch exCreate As Exception
                    errFlg = True
                End Try
            End If

            ' デフォルト名を指定
            initFileNameTannen = Me.UserContext.Komonsaki.KomonsakiID & "_" & initTannenName
            ' For example, client ID 123 gives 123_ESM単年連月用.csv and 123_ESM五年連動用.csv;
            ' optTannen_CheckedChanged swaps between exactly these two names.
            initFileName5NenRendo = Me.UserContext.Komonsaki.KomonsakiID & "_" & init5NenRendoName

            ' 抽出データ格納先：単年連月用を表示
            If errFlg Then
                txtExportData.Text = String.Empty
            Else
                ' Single-year output is the initial selection, so its default name is shown first.
                txtExportData.Text = Path.Combine(initFolderPass, initFileNameTannen)
            End If

            '出力対象月を指定
            Dim logic = New ZaiFwBasicInfoLogicGW()
            basicInfo = logic.GetBasicInfoData(UserContext)
            ' A zero last-processed month leaves the month control untouched. Otherwise the month
            ' is shown only when HasTsukiInputCheck, called with 1 and that month, reports input,
            ' and the control is cleared if not.
            If basicInfo.M_ZaiBasicInfo(0).SaishuShoriTsukiToki <> 0 Then
                'データ入力がない場合、空白にする
                Dim LogicTsukisu = New ZaiFwTsukisuCalcLogicGW()
                If Not LogicTsukisu.HasTsukiInputCheck(UserContext, 1, basicInfo.M_ZaiBasicInfo(0).SaishuShoriTsukiToki) Then
                    uclMonth.Value = Nothing
                Else
                    uclMonth.Value = basicInfo.M_ZaiBasicInfo(0).SaishuShoriTsukiToki
                End If
            End If

            '部門別管理採用を取得
            If basicInfo.M_ZaiBasicInfo(0).BumonKanriShiyoKbn Then
                useBumon = True
            Else
                ' Without department management the balance panel starts disabled, and useBumon =
                ' False keeps optTannen_CheckedChanged from enabling it later.
                pnlZandaka.Enabled = False
                useBumon = False
            End If

            'ガイドファンクションの初期状態
            SetEnabledGuideFunction(False)

            ' Set only after every step above has succeeded.
            isLoaded = True

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面Load時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            ' Any load failure closes the form after showing the error.
            Me.CloseMe()
        Finally
            ' basicInfo is disposed whether Load succeeded, failed or exited early.
            If basicInfo IsNot Nothing Then basicInfo.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' 参照ボタン押下処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnSansho_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSansho.Click
        Try
            'ファイルオープン時、初期表示するファイル名を設定
            Dim fileName As String

            ' The fallback suggested name follows the selected output type.
            If optTannen.Checked Then
                fileName = initFileNameTannen
            Else
                fileName = initFileName5NenRendo
            End If

            ' Client users working remotely get the framework's own save dialog, and everyone else
            ' gets the standard SaveFileDialog. Both branches configure the dialog the same way.
            If Me.UserContext.User.IsKomonsakiUser AndAlso AccessController.Instance.isRemote() Then
                Using SaveFileDialog1 As New JalnorexSaveFileDialog
                    SaveFileDialog1.InitialDirectory = initFolderPass
                    Dim txtEDText = txtExportData.Text
                    ' The current path is reused as the suggested name only if it is non-empty,
                    ' its folder part exists, and both ZaiFw2CsvUtil checks pass. The folder part
                    ' comes from trimming trailing characters that occur in the file name, e.g.
                    ' C:\out\a.csv trims v, s, c, . and a to leave C:\out\.
                    If Not txtEDText.Equals(String.Empty) AndAlso
                       Directory.Exists(txtEDText.TrimEnd(Path.GetFileName(txtEDText).ToCharArray)) AndAlso
                       Fw2.UI.ZaiFw2CsvUtil.IsValidFilePath(txtEDText) AndAlso
                       Fw2.UI.ZaiFw2CsvUtil.IsValidFileName(txtEDText) Then
                        SaveFileDialog1.FileName = Path.GetFileName(txtEDText)
                    Else
                        SaveFileDialog1.FileName = fileName
                    End If
                    SaveFileDialog1.Filter = "CSV(*.csv)|*.csv"
                    SaveFileDialog1.FilterIndex = 1
                    SaveFileDialog1.Title = "抽出データ格納先指定"

                    ' Cancelling leaves the path box unchanged.
                    If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                        txtExportData.Text = SaveFileDialog1.FileName
                    End If
                End Using
            Else
                'ファイルオープンを起動
                Using sfd As New SaveFileDialog()
                    sfd.InitialDirectory = initFolderPass
                    Dim txtEDText = txtExportData.Text
                    ' Same suggested-name rule as the remote branch above.
                    If Not txtEDText.Equals(String.Empty) AndAlso
                       Directory.Exists(txtEDText.TrimEnd(Path.GetFileName(txtEDText).ToCharArray)) AndAlso
                       Fw2.UI.ZaiFw2CsvUtil.IsValidFilePath(txtEDText) AndAlso
                       Fw2.UI.ZaiFw2CsvUtil.IsValidFileName(txtEDText) Then
                        sfd.FileName = Path.GetFileName(txtEDText)
                    Else
                        sfd.FileName = fileName
                    End If
                    sfd.Filter = "CSV(*.csv)|*.csv"
                    sfd.FilterIndex = 1
                    sfd.Title = "抽出データ格納先指定"

                    If sfd.ShowDialog() = Windows.Forms.DialogResult.OK Then
                        txtExportData.Text = sfd.FileName
                    End If
                End Using
            End If
            ' Focus returns to the browse button whether or not a file was chosen.
            btnSansho.Focus()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("参照ボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F10キー押下処理
    ''' </summary>
    Private Sub frmZaiKbMapKeiei3DataChushutsu_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        Try

            '入力チェック
            If HasErrorInput() Then
                ' HasErrorInput has already shown the message and focused the offending control.
                Exit Sub
            End If

            ' 実行確認
            If UIUtil.ShowMessage(UserContext, "Zai_Con_SyoriStart", "", "", "", "", "", "") = DialogResult.Yes Then

                ' The allocation runs only for single-year output with the department balance
                ' option, and it runs before the extraction call below. Note the mapping:
                ' optKessan0 checked sends "1", otherwise "0".
                If optTannen.Checked AndAlso optBumonZan.Checked Then
                    ShowProgress(haifugakuTitle, haifugakuMessage)
                    Dim kessanShiwakeKbn As String
                    If optKessan0.Checked Then
                        kessanShiwakeKbn = "1"
                    Else
                        kessanShiwakeKbn = "0"
                    End If
                    Dim haifugakuLogic As New Fw2.UI.ServiceGateway.ZaiFw2SetBumonHaifugakuLogicGW
                    ' The month is known to be set here, because HasErrorInput rejects single-year
                    ' output without a month.
                    haifugakuLogic.SetBumonHaifugaku(Me.UserContext, 1, NullReplace.NInt(uclMonth.Value), kessanShiwakeKbn)
                    ' Closed before the general progress dialog is opened below.
                    CloseProgress()
                End If

                '処理実行
                ShowProgress()

                ' DoEvents lets the progress dialog paint before the blocking service call.
                System.Windows.Forms.Application.DoEvents()

                'データ出力処理
                Dim filebuf As String
                Dim ret As Boolean
                If optTannen.Checked Then
                    ' Single-year extraction takes the month count, the settlement flag and the
                    ' balance flag; five-year extraction takes only the user context.
                    filebuf = New Kb.UI.ServiceGateway.ZaiKbTashaImportDataCreateLogicGW().MapKeiei3TokiDataChushutsu(Me.UserContext, uclMonth.GetTsukisu(), optKessan0.Checked, optBumonZan.Checked)
                Else
                    filebuf = New Kb.UI.ServiceGateway.ZaiKbTashaImportDataCreateLogicGW().MapKeiei3GokiDataChushutsu(Me.UserContext)
                End If
                ' False means the file could not be opened or written, and it is reported with the
                ' export exclusion message.
                ret = OutputDataChushutsu(filebuf)

                CloseProgress()

                '処理終了メッセージ - 完了メッセージを表示
                If ret Then
                    UIUtil.ShowMessage(UserContext, "Zai_Inf_ShoriEnd", "", "", "", "", "", "")
                Else
                    UIUtil.ShowMessage(UserContext, "Zai_Err_ExportCsvFileExclusion", "", "", "", "", "", "")
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F10KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            ' Repeated in Finally so the progress dialog is closed on exceptions too, even though
            ' the success path has already closed it.
            CloseProgress()
            ' Brings the form back to the front after the dialogs and message boxes.
            Me.Activate()
        End Try
    End Sub

    ''' <summary>
    ''' F12キー押下処理処理
    ''' </summary>
    Private Sub frmZaiKbMapKeiei3DataChushutsu_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            ' Closes only this form; SF12 below closes every form through FormController.
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF12キー押下処理(フォームを全て閉じる処理)
    ''' </summary>
    Private Sub frmZaiKbMapKeiei3DataChushutsu_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
        Try
            ' フォームを全て閉じる
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF2キー押下(案内前進ボタン押下)
    ''' </summary>
    Private Sub frmZaiKbMapKeiei3DataChushutsu_SF2KeyDown() Handles uclBaseFunction.SF2KeyDown

        Try
            ' SF2 and SF3 do something only while they are enabled, which happens while the month
            ' control has focus, and only if that control is still the active one. True pages
            ' forward and False pages back.
            If uclBaseFunction.SF2Enabled Then
                If Me.ActiveControl Is uclMonth Then
                    uclMonth.PageScroll(True)
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF2KeyDownでエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF3キー押下(案内後退ボタン押下)
    ''' </summary>
    Private Sub frmZaiKbMapKeiei3DataChushutsu_SF3KeyDown() Handles uclBaseFunction.SF3KeyDown

        Try
            If uclBaseFunction.SF3Enabled Then
                If Me.ActiveControl Is uclMonth Then
                    uclMonth.PageScroll(False)
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF3KeyDownでエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 出力月についたガイドファンクション有効化
    ''' </summary>
    Private Sub ZaiFwTsukiAppointTextEditorEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclMonth.Enter
        ' Entering the month control shows and enables the SF2/SF3 guide keys, and leaving it
        ' hides them again.
        SetEnabledGuideFunction(True)
    End Sub

    ''' <summary>
    ''' 出力月のガイドファンクション無効化
    ''' </summary>
    Private Sub ZaiFwTsukiAppointTextEditorLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclMonth.Leave
        SetEnabledGuideFunction(False)
    End Sub

    ''' <summary>
    ''' 月選択ガイドから戻ってきたときに次のコントロールへ移動
    ''' </summary>
    ''' <param name="SelectData"></param>
    ''' <remarks></remarks>
    Private Sub uclFromMonth_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclMonth.GuideSelected
        ' After a month is picked from the guide, focus moves to the next tab stop, wrapping
        ' around.
        MyBase.SelectNextControl(Me.ActiveControl, True, True, True, True)
    End Sub

    ''' <summary>
    ''' 出力区分の変更時に初期ファイル名を変更
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub optTannen_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTannen.CheckedChanged
        ' フォームロード中の処理は実行しないように
        If Not isLoaded Then
            ' Skips radio changes raised before Load has completed.
            Exit Sub
        End If

        'ラジオボタンの変更にあわせて処理
        Dim FromName As String
        Dim ToName As String
        ' Single-year output enables the month and settlement panels, and the balance panel only
        ' with department management. Five-year output disables all three, since its extraction
        ' takes no such options.
        If optTannen.Checked Then
            pnlOutputMonth.Enabled = True
            pnlKessan.Enabled = True
            If useBumon Then
                pnlZandaka.Enabled = True
            End If
            FromName = initFileName5NenRendo
            ToName = initFileNameTannen
        Else
            pnlOutputMonth.Enabled = False
            pnlKessan.Enabled = False
            pnlZandaka.Enabled = False
            FromName = initFileNameTannen
            ToName = initFileName5NenRendo
        End If

        ' The path is rewritten only if its file name is still the other type's default; a name
        ' the user chose is kept. For example, ...\123_ESM単年連月用.csv becomes ...\123_ESM五年連動用.csv
        ' when five-year output is selected.
        If FromName.Equals(Path.GetFileName(txtExportData.Text)) Then
            txtExportData.Text = Path.Combine(txtExportData.Text.TrimEnd(Path.GetFileName(txtExportData.Text).ToCharArray), ToName)
        End If
    End Sub

    ''' <summary>
    ''' テキスト変更中処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtExportData_TextChanging(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.TextChangingEventArgs) Handles txtExportData.TextChanging
        ' ファイル名に使えない文字の入力をキャンセル
        If (e.Result.IndexOf("/") <> -1 AndAlso Path.DirectorySeparatorChar <> "/"c) Or
           e.Result.IndexOf("*") <> -1 Or
           e.Result.IndexOf("?") <> -1 Or
           e.Result.IndexOf(Chr(34)) <> -1 Or
           e.Result.IndexOf("<") <> -1 Or
           e.Result.IndexOf(">") <> -1 Or
           e.Result.IndexOf("|") <> -1 Then
            ' Cancels the whole edit if the resulting text contains a forbidden character.
            ' Backslash and colon are allowed because a full path needs them, and so is "/"
            ' where it is the platform's directory separator.
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' ガイドファンクション有効無効設定
    ''' </summary>
    ''' <param name="isEnabled">有効化する場合True</param>
    ''' <remarks></remarks>
    Private Sub SetEnabledGuideFunction(ByVal isEnabled As Boolean)
        ' Captions come from LanguageUtil with the given fallback text. Disabling clears the
        ' captions, and the flags set below are what the SF2/SF3 handlers check.
        If isEnabled Then
            uclBaseFunction.SF2KeyText = LanguageUtil.GetMessageText("SF2", "SF2", "案内前進")
            uclBaseFunction.SF3KeyText = LanguageUtil.GetMessageText("SF3", "SF3", "案内後退")
        Else
            'ガイド後退（ＳＦ３：案内後退／Previous schedule）
            uclBaseFunction.SF2KeyText = String.Empty
            uclBaseFunction.SF3KeyText = String.Empty
        End If
        uclBaseFunction.SF2Enabled = isEnabled
        uclBaseFunction.SF3Enabled = isEnabled
    End Sub

    ''' <summary>
    ''' 入力チェック
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function HasErrorInput() As Boolean
        '入力チェック

        If Not Me.Validate() Then
            ' Validate runs the controls' own validation first.
            Return True
        End If

        '抽出データ格納先のチェック
        Dim FileName As String = txtExportData.Text
        ' The checks run in a fixed order: blank, invalid path, missing folder, invalid name,
        ' extension, then month. The first failure marks the control, shows its message, focuses
        ' it and returns True. Trim makes a whitespace-only path count as blank.
        If Trim(FileName).Equals(String.Empty) Then
            txtExportData.SetError()
            UIUtil.ShowMessage(UserContext, "Zai_Err_ShiwakeChushutsuFilePath", "", "", "", "", "", "")
            txtExportData.Focus()
            Return True
        ElseIf Not Fw2.UI.ZaiFw2CsvUtil.IsValidFilePath(FileName) Then
            txtExportData.SetError()
            UIUtil.ShowMessage(UserContext, "Zai_Err_KaikeiDataShosaiOutUseFileName", "", "", "", "", "", "")
            txtExportData.Focus()
            Return True
        End If

        ' The folder part comes from the same trailing-character trim as in the browse handler.
        If Not Directory.Exists(FileName.TrimEnd(Path.GetFileName(FileName).ToCharArray)) Then
            txtExportData.SetError()
            UIUtil.ShowMessage(UserContext, "Zai_Err_ShiwakeChushutsuInjusticeFilePath", "", "", "", "", "", "")
            txtExportData.Focus()
            Return True
        End If

        If Not Fw2.UI.ZaiFw2CsvUtil.IsValidFileName(FileName) Then
            txtExportData.SetError()
            UIUtil.ShowMessage(UserContext, "Zai_Err_KaikeiDataShosaiOutUseFileName", "", "", "", "", "", "")
            txtExportData.Focus()
            Return True
        End If

        '抽出データ格納先の拡張子のチェック
        If Not Fw2.UI.ZaiFw2CsvUtil.IsValidFileExtension(Path.GetFileName(FileName)) Then
            ' Only the file name part is passed to the extension check.
            txtExportData.SetError()
            UIUtil.ShowMessage(UserContext, "MAR_ERR_002", "", "", "", "", "", "")
            txtExportData.Focus()
            Return True
        End If

        '単年連月、出力月の入力チェック
        If optTannen.Checked AndAlso IsNothing(uclMonth.Value) Then
            ' A month is required only for single-year output; five-year extraction does not use
            ' one.
            uclMonth.SetError()
            UIUtil.ShowMessage(UserContext, "Zai_Err_TsukiHanni", "", "", "", "", "", "")
            uclMonth.Focus()
            Return True
        End If

        ' False means every check passed and F10 may proceed.
        Return False
    End Function

    ''' <summary>
    ''' CSVファイル出力処理
    ''' </summary>
    ''' <param name="filebuf"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function OutputDataChushutsu(ByVal filebuf As String) As Boolean
        Dim writer As StreamWriter = Nothing
        Dim ret As Boolean

        ret = True
        Try
            ' Opening with append set to False overwrites an existing file, and the text is
            ' written as Shift-JIS. Any exception, for example a file locked by another program,
            ' makes the function return False instead of propagating.
            writer = New StreamWriter(txtExportData.Text, False, System.Text.Encoding.GetEncoding("Shift-JIS"))
            writer.Write(filebuf)
        Catch ex As Exception
            ret = False
        Finally
            If writer IsNot Nothing Then
                ' Closing in Finally releases the file handle even when Write fails.
                writer.Close()
            End If
        End Try
        Return ret
    End Function
End Class
