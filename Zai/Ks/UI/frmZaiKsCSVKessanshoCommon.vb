' Runs one CSV financial statement action when the form loads, chosen by the first general data
' value: 0 writes the CSV file through an output logic object, and 1 previews an already exported
' CSV as a report. The form stays hidden and closes itself in the load handler's Finally, so each
' launch performs one action and ends. A single progress dialog field is set by ShowProgress and
' cleared by CloseProgress. I/O errors, bare or wrapped in a TargetInvocationException, get a
' file-in-use message, and other errors get a generic one.
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports Jalnorex.Ixvorio.Zai.Ks.UI.ServiceGateway


Public Class frmZaiKsCSVKessanshoCommon

    ''' <summary>
    ''' Holds the open progress dialog, or Nothing when none is shown.
    ''' </summary>
    Private myProgress As JalnorexProgressDialog

    ' ----------------------------------------------------------------------------------------------------
    ' フォームロード
    ' ----------------------------------------------------------------------------------------------------
    Private Sub frmZaiKsCSVKessanshoCommon_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any flag value other than 0 or 1 does nothing, and the form still closes.
        Try
            'フォーム非表示
            Visible = False
            '引数情報のフラグ毎に処理
            Select Case NullReplace.NInt(CType(DataHolder, GeneralDataHolder).GeneralData(0))
                '作成
                Case 0 : FileMake()
                'プレビュー
                Case 1 : Preview()
            End Select
        Catch obj As System.IO.IOException
            UIUtil.ShowErrorMessage("別のプロセスが使用中でCSVファイルの出力ができません。", obj, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Catch obj As System.Reflection.TargetInvocationException
            ' The exact-type comparison matches only IOException itself, so a wrapped subclass of
            ' it gets the generic message instead.
            If (Not obj.InnerException Is Nothing AndAlso obj.InnerException.GetType() Is GetType(System.IO.IOException)) Then
                UIUtil.ShowErrorMessage("別のプロセスが使用中でCSVファイルの出力ができません。", obj, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Else
                UIUtil.ShowErrorMessage("CSV形式決算書データ作成/プレビュー処理時に例外が発生しました。", obj, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("CSV形式決算書データ作成/プレビュー処理時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            ' Closing here ends the hidden form on every path, including errors.
            Me.Close()
        End Try
    End Sub

    ' ----------------------------------------------------------------------------------------------------
    ' ファイル出力
    ' ----------------------------------------------------------------------------------------------------
    Private Sub FileMake()
        ' CloseProgress runs twice on success; the second call does nothing because the field is
        ' already Nothing. The Finally still removes the dialog if output throws, and the
        ' exception then reaches the load handler.
        Try
            'プログレス表示
            ShowProgress("進行状況", "CSV形式決算書データを出力しています･･･")
            Dim logic As New ZaiKsCSVKessanshoOutputUILogic
            ' An empty returned file name shows no completion message.
            Dim retFileName As String = logic.CSVDataOutput(UserContext, False)
            'プログレス非表示
            CloseProgress()
            'メッセージ
            If retFileName <> String.Empty Then UIUtil.ShowMessage(UserContext, "Zai_Inf_CSVKessanOutputEnd", "", "", "", "", "", "")
        Finally
            'プログレス非表示
            CloseProgress()
        End Try
    End Sub

    ' ----------------------------------------------------------------------------------------------------
    ' プレビュー表示
    ' ----------------------------------------------------------------------------------------------------
    Private Sub Preview()
        Try
            Dim fileNameSuffix As String = String.Empty
            Dim JpEra As JapaneseEra = New DateUtil().ToJapaneseEra(UserContext.Komonsaki.FromJigyoNendo)
            ' Control characters and <>:"/\|?* are stripped from the client name because it
            ' becomes part of a file name; a name "A/B" gives "_AB_" followed by the era, the year
            ' and 年度.
            fileNameSuffix = String.Format("_{0}_{1}{2}年度", System.Text.RegularExpressions.Regex.Replace(UserContext.Komonsaki.Name, "[\x00-\x1f<>:""/\\|?*]", ""), JpEra.Era, JpEra.Year)
            'フォルダー管理マスター取得
            Dim logicGw As New Framework.UI.ServiceGateway.FwkFolderSettingLogicGW
            '格納フォルダパス取得
            Dim importDir As String = System.IO.Path.Combine(logicGw.GetFolderPath(UserContext, "ExportFolderPath"), String.Format("{0}\財務分析\HOT010_3.0{1}.csv", UserContext.Komonsaki.KomonsakiID, fileNameSuffix))
            'ファイルがあるかチェック
            If Not System.IO.File.Exists(importDir) Then
                ' A missing file shows a message, and the Exit Sub leaves Preview before any
                ' report is built.
                UIUtil.ShowMessage(UserContext, "Zai_Err_CSVKessanNoData", "", "", "", "", "", "")
                Exit Sub
            End If
            'パスリスト作成
            Dim pathList As New List(Of String)
            ' The merge call takes a list, but this path always passes a single file.
            pathList.Add(importDir)
            'CSVファイル結合処理
            Dim resData As ZaiKsCSVKessanshoReaderResultData = New ServiceGateway.ZaiKsCSVKessanshoBusinessLogicGW().MakeCSVDataMergeAndCheck(UserContext, pathList)
            ' Only a NOERR result reaches the report; every other result is shown as an error
            ' message.
            If resData.ErrorID = ZaiKsCSVKessanshoReaderResultData.ErrID.NOERR Then
                'レポートアウトプット作成
                Dim outputs As OutputInfoCollection = New OutputInfoCollection()
                ' The merged result text is handed to the report as CSV string data.
                outputs.add(UserContext, "ZaiKsCSVKessanshoOutputEdit", 1, ReportSyurui.CSVString, False, Nothing, resData.ResultText)
                '実行
                Dim report As ReportController = New ReportController(FormController.Instance.FindParentForm(Me))
                report.IsOriginalFont = ZaiFwUIUtil.GetOriginalFontUse(UserContext)
                ' Multi-thread printing is turned off when access is remote.
                report.isMultiThreadPrint = Not AccessController.Instance.isRemote
                report.ReportStart(UserContext, OutputSyurui.Preview, PrintSyurui.Zaimu, False, outputs, False, False)
            Else
                Dim errstr As String
                If resData.ErrorID = ZaiKsCSVKessanshoReaderResultData.ErrID.FAILED_USUABLE_CHR Then
                    ' Duplicate unusable characters are listed once, separated by spaces. Tab, CR
                    ' and LF are written as hex text so they can be seen; for example a tab and
                    ' "ｱ" give "0x09 ｱ".
                    errstr = "＜使用不可文字＞" & vbCrLf & String.Join(" ", resData.ErrorUunusableChr.ToArray.Distinct.ToArray.Select(Function(x) x.ToString).ToArray).Replace(vbTab, "0x09").Replace(vbCr, "0x0D").Replace(vbLf, "0x0A")
                ElseIf resData.ErrorRowIndex = 0 Then
                    ' A row index of 0 shows only the full path; otherwise the file name and row
                    ' number go on separate lines.
                    errstr = String.Format("  {0}", resData.ErrorFile)
                Else
                    errstr = String.Format("  {1}{0}  行番号 : {2}", vbCrLf, System.IO.Path.GetFileName(resData.ErrorFile), resData.ErrorRowIndex)
                End If
                ' The named placeholders in the message are filled with the description, the abort
                ' notice and the error details.
                UIUtil.ShowMessage(UserContext, "Zai_Err_CSVKessanMultipleFile", "DESCRIPTION", resData.ErrorDescription, "MOTION", "処理を中断します。", "ERROECONTENTS", errstr)
            End If
        Catch ex As Exception
            ' Preview handles its own exceptions, so the load handler's I/O-specific messages
            ' never apply to it.
            UIUtil.ShowErrorMessage("CSV形式決算書プレビュー処理時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#Region "プログレスダイアログの処理"
    Private Sub ShowProgress(ByVal Title As String, ByVal Message As String)

        myProgress = New JalnorexProgressDialog
        With myProgress
            .Title = Title
            .Message = Message
            .TextVisible = False
            .UseWaitMessage = False
            .UseTimer = True
            .Style = Infragistics.Win.UltraWinProgressBar.ProgressBarStyle.Default
            .Show(Me)
        End With

    End Sub

    Private Sub CloseProgress()
        If Not myProgress Is Nothing Then
            myProgress.Close()
            ' Resetting the field makes later CloseProgress calls skip the close.
            myProgress = Nothing
        End If
    End Sub
#End Region

End Class
