' Shows a modal dialog for choosing a CSV or TXT file to import, and checks the file before
' accepting it. The browse button opens a file picker. The OK button checks the path, the
' extension, whether the file loads as CSV, the heading row and whether there are data rows. Only
' when every check passes does it store the path in ImportDataShiteiPath, set DialogResult to OK
' and close. The caller reads ImportDataShiteiPath after the dialog returns OK, and Cancel leaves
' the property untouched.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Framework.Library.CSV
Imports System.Windows.Forms

Public Class frmZaiSpImportDataShitei
    Inherits FormBase

    ''' <summary>
    ''' Written only by btnOK_Click, after all checks pass, so callers should read it only when the
    ''' dialog returned OK.
    ''' </summary>
    Public Property ImportDataShiteiPath() As String
        Get
            Return m_importDataShiteiPath
        End Get
        Set(ByVal value As String)
            m_importDataShiteiPath = value
        End Set
    End Property

    Private m_importDataShiteiPath As String

    Private Sub btnSansho_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSansho.Click
        Try
            Dim fwkFolderLogic As New FwkFolderSettingLogicGW()
            Dim openFolderPath As String = fwkFolderLogic.GetFolderPath(UserContext, "ExportFolderPath")
            ' The per-client subfolder is preferred when it exists. For example, an export folder
            ' C:\Exp and client ID 123 give C:\Exp\123, and if that folder is missing the picker
            ' opens in C:\Exp.
            Dim savedFolderPath As String = IO.Path.Combine(openFolderPath, UserContext.Komonsaki.KomonsakiID)
            Dim targetFolderPath As String
            If (IO.Directory.Exists(savedFolderPath)) Then
                targetFolderPath = savedFolderPath
            Else
                targetFolderPath = openFolderPath
            End If

            ' Remote client users get JalnorexOpenFileDialog and everyone else gets the standard
            ' WinForms OpenFileDialog; both are set up with the same folder, filter and title.
            If (UserContext.User.IsKomonsakiUser AndAlso AccessController.Instance.isRemote) Then
                Using openFileDialog As New JalnorexOpenFileDialog
                    openFileDialog.InitialDirectory = targetFolderPath
                    openFileDialog.Filter = "CSV,TXTﾌｧｲﾙ(*.csv,*.txt)|*.csv;*.txt"

                    openFileDialog.Title = "取込データ指定"
                    If openFileDialog.ShowDialog() = DialogResult.OK Then
                        ' Clears any earlier error mark because a new path was chosen; if the
                        ' picker is cancelled, the text box and its error state stay as they were.
                        Me.txtImportDataShiteiPath.ClearError()
                        Me.txtImportDataShiteiPath.Text = openFileDialog.FileName
                    End If
                End Using
            Else
                Using openFileDialog As New OpenFileDialog
                    openFileDialog.InitialDirectory = targetFolderPath
                    openFileDialog.Filter = "CSV,TXTﾌｧｲﾙ(*.csv,*.txt)|*.csv;*.txt"

                    openFileDialog.Title = "取込データ指定"
                    If openFileDialog.ShowDialog() = DialogResult.OK Then
                        Me.txtImportDataShiteiPath.ClearError()
                        Me.txtImportDataShiteiPath.Text = openFileDialog.FileName
                    End If
                End Using
            End If
        Catch ex As Exception
            ' Any failure, including the folder setting lookup, is reported, and the dialog stays
            ' open.
            UIUtil.ShowErrorMessage("参照ボタン押下時にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Try
            ' Trimming makes whitespace-only input count as empty.
            Dim filePath As String = Me.txtImportDataShiteiPath.Text.Trim()

            ' Each OK attempt starts without a stale error mark. Every failing check below marks
            ' the box, shows a message, focuses it and returns, so the dialog stays open for
            ' correction.
            Me.txtImportDataShiteiPath.ClearError()

            '未入力チェック
            If (filePath.Equals(String.Empty) OrElse (IO.File.Exists(filePath)) = False) Then
                Me.txtImportDataShiteiPath.SetError()

                UIUtil.ShowMessage(UserContext, "Zai_Err_DataImportFilePath", "", "", "", "", "", "")
                Me.txtImportDataShiteiPath.Focus()

                Return
            End If

            ' Case-insensitive comparison, so "data.CSV" passes and "data.xls" fails; a name with
            ' no extension yields an empty string and also fails.
            Dim strExt As String = IO.Path.GetExtension(filePath)
            If (String.Compare(strExt, ".csv", True) <> 0 _
                AndAlso (String.Compare(strExt, ".txt", True) <> 0)) Then
                'エラー表示
                Me.txtImportDataShiteiPath.SetError()

                UIUtil.ShowMessage(UserContext, "Zai_Err_DataImportExtension", "", "", "", "", "", "")
                Me.txtImportDataShiteiPath.Focus()
                Return
            End If

            Dim objCSV As New CsvUtility
            Dim csvLoadResultDataInfo As CsvLoadResultData = objCSV.LoadCsvEx(filePath, True, New CsvFormat, True)
            If csvLoadResultDataInfo.Result = False Then
                'エラー表示
                Me.txtImportDataShiteiPath.SetError()

                ' Only the first reported load error is shown.
                UIUtil.ShowErrorMessage(csvLoadResultDataInfo.Err(0).Msg, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                Me.txtImportDataShiteiPath.Focus()
                Return
            End If

            '取込データがないか
            If csvLoadResultDataInfo.CsvData.Rows.Count = 0 Then
                '取込データなし
                Me.txtImportDataShiteiPath.SetError()

                UIUtil.ShowMessage(UserContext, "Zai_Err_ImportDataNothing", "", "", "", "", "", "")
                Me.txtImportDataShiteiPath.Focus()

                Return '処理中断
            End If

            ' Row 0 is treated as the heading row, and its trimmed cell values are collected for
            ' the required-heading checks.
            Dim titleList As New ArrayList()

            For Each dinfo As DataColumn In csvLoadResultDataInfo.CsvData.Columns
                titleList.Add(CStr(csvLoadResultDataInfo.CsvData.Rows(0)(dinfo)).Trim())
            Next

            ' The five required headings are checked in this order, and only the first missing one
            ' is reported per attempt.
            If (Not titleList.Contains("削除フラグ")) Then
                Me.txtImportDataShiteiPath.SetError()

                UIUtil.ShowMessage(UserContext, "Zai_Err_ShiwakeImportTitleDelFlag", "", "", "", "", "", "")
                Me.txtImportDataShiteiPath.Focus()
                Return
            End If

            If (Not titleList.Contains("年月日")) Then
                Me.txtImportDataShiteiPath.SetError()

                UIUtil.ShowMessage(UserContext, "Zai_Err_ShiwakeImportTitleDate", "", "", "", "", "", "")
                Me.txtImportDataShiteiPath.Focus()
                Return
            End If
            If (Not titleList.Contains("借方勘定科目コード")) Then
                Me.txtImportDataShiteiPath.SetError()

                UIUtil.ShowMessage(UserContext, "Zai_Err_ShiwakeImportTitleKariKamokuCode", "", "", "", "", "", "")
                Me.txtImportDataShiteiPath.Focus()
                Return
            End If

            If (Not titleList.Contains("貸方勘定科目コード")) Then
                Me.txtImportDataShiteiPath.SetError()

                UIUtil.ShowMessage(UserContext, "Zai_Err_ShiwakeImportTitleKashiKamokuCode", "", "", "", "", "", "")
                Me.txtImportDataShiteiPath.Focus()
                Return
            End If

            If (Not titleList.Contains("金額")) Then
                Me.txtImportDataShiteiPath.SetError()

                UIUtil.ShowMessage(UserContext, "Zai_Err_ShiwakeImportTitleKingaku", "", "", "", "", "", "")
                Me.txtImportDataShiteiPath.Focus()
                Return
            End If

            ' A count of 0 was already rejected above, so 1 here means a heading row with no
            ' entries; a heading plus one entry (2 rows) passes.
            If (csvLoadResultDataInfo.CsvData.Rows.Count = 1) Then
                Me.txtImportDataShiteiPath.SetError()

                UIUtil.ShowMessage(UserContext, "Zai_Err_ShiwakeImportNoData", "", "", "", "", "", "")
                Me.txtImportDataShiteiPath.Focus()
                Return
            End If


            ' The path is stored only at this point, so the caller never receives one that failed
            ' a check.
            Me.ImportDataShiteiPath = filePath
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Catch ex As Exception
            ' Errors from file access or CSV loading end up here; the dialog stays open and
            ' ImportDataShiteiPath is unchanged.
            UIUtil.ShowErrorMessage("OKボタン押下時にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            Me.DialogResult = Windows.Forms.DialogResult.Cancel

            ' Clears the error mark so a form that is shown again does not start flagged.
            Me.txtImportDataShiteiPath.ClearError()

            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("キャンセルボタン押下時にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

End Class
