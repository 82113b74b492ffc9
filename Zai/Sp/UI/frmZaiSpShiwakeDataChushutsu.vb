' Exports journal entries found by a month range and slip-search conditions to a CSV file. The
' file's columns are either every export item or the items of a saved export pattern. Load takes
' an exclusion lock, fetches the pattern data into ResultData, prepares the default export folder
' and fills the pattern combo, and Closing saves pattern edits and releases the lock. F7 hands
' copies of the pattern tables to a settings form and ChildFormClosed adopts them, while F8
' deletes the selected pattern in memory. F10 runs HasErrorInput, then ChushutsuShiwakeData
' searches, sorts, builds the heading with SetHedder (which fills komokuID) and the rows with
' SetMeisaiInfo and GetMeisaiValue, and saves the file. The combo's first entry has value 0 and
' means all export items, and its other entries line up by position with the pattern table rows.
Option Strict On

Imports System.IO
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sp.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data

''' <summary>
''' 仕訳データ抽出処理
''' </summary>
''' <remarks>
''' </remarks>
Public Class frmZaiSpShiwakeDataChushutsu
    Inherits frmZaiFwFormBase

#Region "定数,経理上固定の値"
    ''' <summary>初期表示ファイル名</summary>
    Private Const InitFileName As String = "Shiwake.csv"
    ''' <summary>CSVファイル内容：パターン明細テーブル名</summary>
    Private Const PatternMeisaiName As String = "PatternMeisai"       ' パターン明細テーブル名
    ''' <summary>CSVファイル内容：パターン明細テーブル内容</summary>
    Private Const ColumPatternID As String = "PatternID"
    ''' <summary>CSVファイル内容：パターン明細テーブル内容</summary>
    Private Const ColumKomokuName As String = "ExportKomokuName"
    ''' <summary>CSVファイル内容：空白行数</summary>
    Private Const BlankRowValue As Integer = 0
    ''' <summary>CSVファイル内容：空白行内容</summary>
    Private Const BlankRowContent As String = ""
    ''' <summary>CSVファイル内容：削除列数</summary>
    Private Const DeleteFlgColumn As Integer = 0
    ''' <summary>内部取引区分以外</summary>
    Private Const NaibuTorihikiKbnIgai As Integer = 0
    ''' <summary>内部取引区分有り</summary>
    Private Const NaibuTorihikiKbnAri As Integer = 1
#End Region

#Region "メンバ変数"
    ''' <summary>仕訳データ抽出処理結果</summary>
    Private m_ResultData As ZaiSpShiwakeDataChushutsuResultData
    ''' <summary>仕訳データ抽出項目設定保持データ</summary>
    Private m_DataHolder As ZaiSpChushutsuKomokuSetteiHolder
    ''' <summary>データが変更された事を保存するフラグ</summary>
    Private hasChangeData As Boolean = False
    ''' <summary>抽出項目ID配列</summary>
    Private komokuID As ArrayList
    ''' <summary>初期表示でのフォルダパス</summary>
    Private initFolderPass As String
    ''' <summary>排他キー</summary>
    Private exclusionKey As ExclusionResultData.ExclusionParameters
    '''<summary>仕訳伝票拡張データ</summary>
    Private shiwakeEx As ZaiShiwakeDenpyoExtensionData
#End Region

#Region "プロパティ"
    ''' <summary>
    ''' 仕訳データ抽出処理結果データ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>
    ''' </remarks>
    Private Property ResultData() As ZaiSpShiwakeDataChushutsuResultData
        Get
            Return Me.m_ResultData
        End Get
        Set(ByVal value As ZaiSpShiwakeDataChushutsuResultData)
            Me.m_ResultData = value
        End Set
    End Property

    ''' <summary>
    ''' 仕訳データ抽出項目設定保持データ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>
    ''' </remarks>
    Private Property KomokuSetteiDataHolder() As ZaiSpChushutsuKomokuSetteiHolder
        Get
            Return Me.m_DataHolder
        End Get
        Set(ByVal value As ZaiSpChushutsuKomokuSetteiHolder)
            Me.m_DataHolder = value
        End Set
    End Property

#End Region

#Region "Form イベントハンドラ"
    ''' <summary>
    ''' Form_Load時にデータ取得処理を行う
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Private Sub frmZaiSpShiwakeDataChushutsu_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' The outer Try/Finally closes the progress display opened in Load even when the inner
        ' block exits early or an exception is caught.
        Try
            Dim datalock As ExclusionResultData
            Try
                ' A new GUID for each form instance identifies this lock registration, so the
                ' Closing handler releases exactly the registration made here.
                Me.exclusionKey = New ExclusionResultData.ExclusionParameters()
                Me.exclusionKey.ExclusionGuid = Guid.NewGuid().ToString()
                Me.exclusionKey.JimushoID = MyBase.UserContext.JimushoID

                ' When IsKomonsakiUser is true, the key is narrowed to the user, the NaibuID, both
                ' fiscal-year ranges and the subsystem, and the function ID gets the user ID
                ' appended. Otherwise only the office ID and the bare "ZaiH" function ID are set.
                If Me.UserContext.User.IsKomonsakiUser Then
                    Me.exclusionKey.UserID = Me.UserContext.User.UserID
                    Me.exclusionKey.NaibuID = Me.UserContext.Komonsaki.NaibuID
                    Me.exclusionKey.FromNendo = Me.UserContext.Komonsaki.FromBasicJigyoNendo
                    Me.exclusionKey.ToNendo = Me.UserContext.Komonsaki.ToBasicJigyoNendo
                    Me.exclusionKey.SystemFromNendo = Me.UserContext.Komonsaki.FromJigyoNendo
                    Me.exclusionKey.SystemToNendo = Me.UserContext.Komonsaki.ToJigyoNendo
                    Me.exclusionKey.SubSystemID = Me.UserContext.SubSystemID
                    Me.exclusionKey.DetailesFuncID = "ZaiH" & Me.UserContext.User.UserID
                Else
                    Me.exclusionKey.DetailesFuncID = "ZaiH"
                End If

                ' Registration runs at the ZaiKesshubiKakutei level. If CheckResult is False, the
                ' form shows the exclusion message, minimizes, hides and closes itself before
                ' ResultData is fetched.
                datalock = (New ExclusionController()).ExclusionRegister(MyBase.UserContext, exclusionKey, ExclusionResultData.ExclusionLevel.ZaiKesshubiKakutei, False)
                If datalock.CheckResult = False Then
                    UIUtil.ShowMessage(MyBase.UserContext, "Zai_Err_KaikeiDataExclusion", "", "", "", "", "", "")
                    Me.WindowState = FormWindowState.Minimized
                    Me.Hide()
                    Me.CloseMe()
                    Exit Sub
                End If

                ' Formに保持するResultDataデータの取得
                Dim bizLogic As New ZaiSpShiwakeDataChushutsuBusinessLogicGW()
                ' ResultData holds the export-item master, the patterns and their detail rows. The
                ' sheet, the combo, the export and the save on close all read this one object.
                Me.ResultData = bizLogic.GetData(MyBase.UserContext)

                '初期表示時のフォルダパスを取得
                Dim wkFolderSettingBizGW As New FwkFolderSettingLogicGW
                ' The export root is the "ExportFolderPath" folder setting with the KomonsakiID
                ' appended as a subfolder; for example, a setting of X and an ID of 42 give X\42.
                Me.initFolderPass = Path.Combine(wkFolderSettingBizGW.GetFolderPath(MyBase.UserContext, "ExportFolderPath"), MyBase.UserContext.Komonsaki.KomonsakiID)
                ' プログレス表示
                Me.ShowProgress()
                '初期表示フォルダ存在チェック・フォルダ作成（初回起動とき用）
                If Not Directory.Exists(Me.initFolderPass) Then
                    ' The folder is created only when its drive root exists. Otherwise the error
                    ' icon is set on the path box and Load carries on, and HasErrorInput later
                    ' rejects a directory that does not exist.
                    If Directory.Exists(Path.GetPathRoot(Me.initFolderPass)) Then
                        Directory.CreateDirectory(Me.initFolderPass)
                    Else
                        Me.eprPathError.SetError(Me.txtExportData, "「エクスポート・フォルダ設定」画面で設定したパスにアクセスできませんでした。" & Chr(13) & Chr(10) &
                                        "「エクスポート・フォルダ設定」画面の設定を確認してください。")
                    End If
                End If
                Me.CloseProgress()
                ' The default export path is always the computed folder plus Shiwake.csv, even if
                ' that folder could not be created.
                Me.txtExportData.Text = Path.Combine(Me.initFolderPass, InitFileName)
                ' コンボボックスのパターン設定
                Me.SetCboPatternList(0)
                ' ガイド用ファンクション制御をOFFにする
                Me.SetEnabledGuideFunction(False)
            Catch ex As Exception
                ' Any exception during Load ends with the form being closed after the message.
                UIUtil.ShowErrorMessage("仕訳データ抽出処理画面：Load時処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
                Me.CloseMe()
            End Try
        Finally
            Me.CloseProgress()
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
            ' Remote client users get JalnorexSaveFileDialog, and everyone else gets the
            ' standard dialog with the same settings.
            If Me.UserContext.User.IsKomonsakiUser AndAlso AccessController.Instance.isRemote() Then
                Using sfd As New JalnorexSaveFileDialog()
                    sfd.InitialDirectory = Me.initFolderPass
                    Dim fileName As String = Me.txtExportData.Text
                    ' An empty or invalid current path falls back to Shiwake.csv. Otherwise only
                    ' the file-name part is carried over, because InitialDirectory is always the
                    ' export folder and not the folder typed in the box.
                    If fileName.Equals(String.Empty) OrElse Not ZaiSpCsvUtil.IsValidFilePath(fileName) OrElse Not ZaiSpCsvUtil.IsValidFileName(fileName) Then
                        sfd.FileName = InitFileName
                    Else
                        sfd.FileName = Path.GetFileName(fileName)
                    End If
                    sfd.Filter = "CSV,TXTﾌｧｲﾙ(*.csv,*.txt)|*.csv;*.txt"
                    sfd.FilterIndex = 1
                    sfd.Title = "抽出データ格納先指定"
                    ' Cancelling the dialog leaves the path box unchanged.
                    If (sfd.ShowDialog() = Windows.Forms.DialogResult.OK) Then
                        Me.txtExportData.Text = sfd.FileName
                    End If
                End Using
            Else
                Using sfd As New SaveFileDialog()
                    sfd.InitialDirectory = Me.initFolderPass
                    Dim fileName As String = Me.txtExportData.Text
                    If fileName.Equals(String.Empty) OrElse Not ZaiSpCsvUtil.IsValidFilePath(fileName) OrElse Not ZaiSpCsvUtil.IsValidFileName(fileName) Then
                        sfd.FileName = InitFileName
                    Else
                        sfd.FileName = Path.GetFileName(fileName)
                    End If
                    sfd.Filter = "CSV,TXTﾌｧｲﾙ(*.csv,*.txt)|*.csv;*.txt"
                    sfd.FilterIndex = 1
                    sfd.Title = "抽出データ格納先指定"
                    If (sfd.ShowDialog() = Windows.Forms.DialogResult.OK) Then
                        Me.txtExportData.Text = sfd.FileName
                    End If
                End Using
            End If
            ' Focus goes back to the button however the dialog was closed.
            Me.btnSansho.Focus()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳データ抽出処理画面：参照ボタンでエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    Private Sub cboExportPattern_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cboExportPattern.SelectedIndexChanged
        Try
            ' Each selection change rebuilds the item sheet for the selected value. The blank
            ' entry, value 0, lists every export item.
            Me.SetSheet(CInt((Me.cboExportPattern.SelectedItem).Value))

        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳データ抽出処理画面：Load時処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Form_Closing
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiSpShiwakeDataChushutsu_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Try
            ' Pattern edits are written only here, and only after F8 or ChildFormClosed has set
            ' hasChangeData. The whole ResultData is sent back.
            If (Me.hasChangeData) Then
                Dim bizLogic As New ZaiSpShiwakeDataChushutsuBusinessLogicGW()
                bizLogic.UppdateData(MyBase.UserContext, Me.ResultData)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳データ抽出処理画面：Closing処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            ' Formの起動管理から削除する
            Dim exController As New ExclusionController
            ' The release sits in Finally, so the lock taken in Load is dropped even when saving
            ' fails.
            exController.ExclusionRelease(MyBase.UserContext, exclusionKey, True)
        End Try
    End Sub

    ''' <summary>
    ''' Form_Closed
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiSpShiwakeDataChushutsu_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' shiwakeEx is loaded only by the first extraction, so it may still be Nothing when
            ' the form closes without one.
            If shiwakeEx IsNot Nothing Then
                shiwakeEx.Dispose()
            End If
            Me.shiwakeEx = Nothing
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了時処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "uclBaseFunction イベントハンドラ"
    ''' <summary>
    ''' F7KeyDown時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSpShiwakeDataChushutsu_F7KeyDown() Handles uclBaseFunction.F7KeyDown
        Try
            ' A new holder is built on each F7 press and filled with copies of the three tables.
            ' Edits in the settings form therefore do not touch ResultData until ChildFormClosed
            ' copies them back.
            Me.KomokuSetteiDataHolder = New ZaiSpChushutsuKomokuSetteiHolder()
            With Me.KomokuSetteiDataHolder
                .SelectPatternID = CInt(Me.cboExportPattern.SelectedItem.Value)
                .ShiwakeDataExportKoumoku = DirectCast(Me.ResultData.ShiwakeDataExportKoumoku.Copy(), ZaiShiwakeDataExportKomokuData)
                .ShiwakeDataExportPattern = DirectCast(Me.ResultData.ShiwakeDataExportPattern.Copy(), ZaiShiwakeDataExportPatternData)
                .ShiwakeDataExportPatternMeisai = DirectCast(Me.ResultData.ShiwakeDataExportPatternMeisai.Copy(), CZaiShiwakeDataExportPatternMeisaiData)
                ' IsExportPatternEdit starts False, and ChildFormClosed adopts the holder's tables
                ' only if the settings form has set it to True.
                .IsExportPatternEdit = False
            End With
            ' ChildFormClosed reads this same holder through KomokuSetteiDataHolder, so the holder
            ' must be assigned before the child form opens.
            FormController.Instance.OpenReplace("frmZaiSpChushutsuKomokuSettei", Me, Me.KomokuSetteiDataHolder)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳データ抽出処理画面：F7KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F8KeyDown時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSpShiwakeDataChushutsu_F8KeyDown() Handles uclBaseFunction.F8KeyDown
        Try
            ' Value 0 is the blank all-items entry, which has no pattern row to delete.
            If CInt(Me.cboExportPattern.SelectedItem.Value) = 0 Then
                Exit Sub
            End If
            If UIUtil.ShowMessage(MyBase.UserContext, "Zai_Con_Delete", "", "", "", "", "", "") = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
            Dim selectIndex As Integer = Me.cboExportPattern.SelectedIndex
            ' Combo index minus one is the pattern row index, because SetCboPatternList puts the
            ' blank entry at 0 and the patterns after it in table order. For example, combo index
            ' 2 deletes pattern row 1.
            Me.ResultData.ShiwakeDataExportPattern.M_ZaiShiwakeDataExportPattern(selectIndex - 1).Delete()
            Dim resultRow As CZaiShiwakeDataExportPatternMeisaiData.C_ZaiShiwakeDataExportPatternMeisaiRow()
            ' Every detail row carrying the same PatternID is found and deleted along with the
            ' pattern.
            resultRow = CType(Me.ResultData.ShiwakeDataExportPatternMeisai.C_ZaiShiwakeDataExportPatternMeisai.Select(String.Format("PatternID = {0}", Me.cboExportPattern.SelectedItem.Value)), CZaiShiwakeDataExportPatternMeisaiData.C_ZaiShiwakeDataExportPatternMeisaiRow())
            Dim i As Integer
            For i = 0 To resultRow.Length - 1
                Dim row As CZaiShiwakeDataExportPatternMeisaiData.C_ZaiShiwakeDataExportPatternMeisaiRow = resultRow(i)
                row.Delete()
            Next
            ' AcceptChanges removes the deleted rows from both tables right away. This keeps the
            ' pattern table in step with the combo positions for the next F8.
            Me.ResultData.ShiwakeDataExportPattern.AcceptChanges()
            Me.ResultData.ShiwakeDataExportPatternMeisai.AcceptChanges()
            Me.cboExportPattern.Items.RemoveAt(selectIndex)
            ' After removal, the same index points at the following pattern, and it steps back one
            ' when the last entry was removed. For example, with the blank entry and three
            ' patterns, deleting index 3 leaves three items, so 2 < 3 and index 2 is selected.
            If Me.cboExportPattern.Items.Count - 1 < selectIndex Then
                selectIndex = Me.cboExportPattern.Items.Count - 1
            End If
            Me.cboExportPattern.SelectedIndex = selectIndex

            ' The deletion exists only in memory until the Closing handler writes ResultData back.
            Me.hasChangeData = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳データ抽出処理画面：F8KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F10KeyDown時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSpShiwakeDataChushutsu_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        Try
            ' HasErrorInput shows its own message and focuses the control at fault, so F10 only
            ' has to stop here.
            If Me.HasErrorInput() Then
                Exit Sub
            End If

            ' The search control checks its own conditions using the period type and the from and
            ' to month values. These are the same arguments ChushutsuShiwakeData later passes to
            ' GetSearchData.
            Dim errorKbn As Boolean
            If Me.optKiKbnToki.Checked Then
                errorKbn = Me.uclDenpyoSearch.HasErrorData(ZaiFwConst.KiKbn.Toki, _
                                                          CInt(Me.uclFromMonth.Value), _
                                                          CInt(Me.uclToMonth.Value))
            Else
                errorKbn = Me.uclDenpyoSearch.HasErrorData(ZaiFwConst.KiKbn.Yokki, _
                                                          CInt(Me.uclFromMonth.Value), _
                                                          CInt(Me.uclToMonth.Value))
            End If
            If errorKbn Then
                Exit Sub
            End If

            ' Nothing is searched or written unless the user answers Yes to the start
            ' confirmation.
            If UIUtil.ShowMessage(MyBase.UserContext, "Zai_Con_ShiwakeDataChushutsuStart", "", "", "", "", "", "") = Windows.Forms.DialogResult.Yes Then
                MyBase.ShowProgress()
                Dim chushutsuResult As Boolean = Me.ChushutsuShiwakeData
                MyBase.CloseProgress()
                '処理結果を表示する
                If chushutsuResult Then
                    UIUtil.ShowMessage(MyBase.UserContext, "Zai_Inf_ShoriEnd", "", "", "", "", "", "")
                Else
                    ' A False result covers both a user who declined at the reconfirm prompt and a
                    ' CSV write that failed.
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Inf_ShoriAbortEnd", "", "", "", "", "", "")
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳データ抽出処理画面：F10KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            MyBase.CloseProgress()
            ' Activate brings the form back to the front after the progress display and the
            ' message boxes.
            Me.Activate()
        End Try
    End Sub

    ''' <summary>
    ''' F12KeyDown時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSpShiwakeDataChushutsu_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            ' Close raises the Closing handler, which saves pending pattern edits and releases the
            ' exclusion lock.
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳データ抽出処理画面：F12KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF2KeyDownとき
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Private Sub frmZaiSpShiwakeDataChushutsu_SF2KeyDown() Handles uclBaseFunction.SF2KeyDown
        Try
            ' SF2 and SF3 are enabled only while a control with a guide has focus (see
            ' SetEnabledGuideFunction). The key is routed to whichever of the three controls is
            ' active, and True pages forward.
            If uclBaseFunction.SF2Enabled Then
                If Me.ActiveControl Is Me.uclFromMonth Then
                    Me.uclFromMonth.PageScroll(True)
                ElseIf Me.ActiveControl Is Me.uclToMonth Then
                    Me.uclToMonth.PageScroll(True)
                ElseIf Me.ActiveControl Is Me.uclDenpyoSearch Then
                    Me.uclDenpyoSearch.PageScroll(True)
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳データ抽出処理画面：SF2KeyDownでエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF3KeyDownとき
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Private Sub frmZaiSpShiwakeDataChushutsu_SF3KeyDown() Handles uclBaseFunction.SF3KeyDown
        Try
            ' This uses the same routing as SF2, but passing False pages backward.
            If uclBaseFunction.SF3Enabled Then
                If Me.ActiveControl Is Me.uclFromMonth Then
                    Me.uclFromMonth.PageScroll(False)
                ElseIf Me.ActiveControl Is Me.uclToMonth Then
                    Me.uclToMonth.PageScroll(False)
                ElseIf Me.ActiveControl Is Me.uclDenpyoSearch Then
                    Me.uclDenpyoSearch.PageScroll(False)
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳データ抽出処理画面：SF3KeyDownでエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    Private Sub frmZaiSpShiwakeDataChushutsu_SF6KeyDown() Handles uclBaseFunction.SF6KeyDown
        Try
            ' SF6 and SF7 page the export item sheet forward and backward regardless of the guide
            ' state.
            Me.shtExportKomoku.Controller.PageScroll(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳データ抽出処理画面：SF6KeyDownでエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    Private Sub frmZaiSpShiwakeDataChushutsu_SF7KeyDown() Handles uclBaseFunction.SF7KeyDown
        Try
            Me.shtExportKomoku.Controller.PageScroll(False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳データ抽出処理画面：SF7KeyDownでエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF12KeyDown時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSpShiwakeDataChushutsu_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
        Try
            ' This closes every form managed by FormController, not only this one.
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳データ抽出処理画面：SF12KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "Form/UserControl イベントハンドラ"

    ''' <summary>
    ''' 抽出項目設定画面を閉じる時に、一覧を設定しなおす
    ''' </summary>
    ''' <param name="childFormName"></param>
    ''' <remarks></remarks>
    Public Overrides Sub ChildFormClosed(ByVal childFormName As String)
        Try
            ' When the settings form did not mark the patterns as edited, ResultData and the combo
            ' keep their previous contents. The holder is the one F7 assigned, so this handler
            ' depends on F7 having run first.
            If Me.KomokuSetteiDataHolder.IsExportPatternEdit Then
                With Me.ResultData
                    .ShiwakeDataExportPattern = DirectCast(Me.KomokuSetteiDataHolder.ShiwakeDataExportPattern.Copy(), ZaiShiwakeDataExportPatternData)
                    .ShiwakeDataExportPatternMeisai = DirectCast(Me.KomokuSetteiDataHolder.ShiwakeDataExportPatternMeisai.Copy(), CZaiShiwakeDataExportPatternMeisaiData)
                End With

                ' The combo is rebuilt from the adopted pattern table and selects EditPatternID,
                ' or the blank all-items entry if that ID is not found.
                Me.SetCboPatternList(Me.KomokuSetteiDataHolder.EditPatternID)
                Me.hasChangeData = True
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳データ抽出処理画面：ChildFormClosed処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 月指定コントロールではguideのあるユーザーコントロールなので、Enter時guide操作有効にする
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>
    ''' </remarks>
    Private Sub ZaiFwTsukiAppointTextEditorEnter(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles uclFromMonth.Enter, uclToMonth.Enter
        ' Entering either month box shows the SF2/SF3 guide labels and enables those keys. The
        ' matching Leave handler turns them off again.
        Try
            ' guideのあるユーザーコントロールにEnterした場合 guide操作のシーケンスをONにする想定
            Me.SetEnabledGuideFunction(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳データ抽出処理画面：月指定ユーザコントロールEnterでエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 月指定コントロールではguideのあるユーザーコントロールなので、Leave時guide操作無効にする
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>
    ''' </remarks>
    Private Sub ZaiFwTsukiAppointTextEditorLeave(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles uclFromMonth.Leave, uclToMonth.Leave
        Try
            ' guideのあるユーザーコントロールからLeaveした場合 guide操作のシーケンスをOFFにする想定
            Me.SetEnabledGuideFunction(False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳データ抽出処理画面：月指定ユーザコントロールLeaveでエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    ''' <summary>
    ''' 月指定ガイド選択(uclFromMonth, uclToMonth)
    ''' </summary>
    ''' <param name="SelectData"></param>
    ''' <remarks></remarks>
    Private Sub uclFromMonth_GuideSelected(ByVal SelectData As System.Data.DataSet) _
        Handles uclFromMonth.GuideSelected, uclToMonth.GuideSelected
        Try
            ' After a month is picked from the guide, focus moves to the next tab-stop control,
            ' wrapping around after the last one.
            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("月指定ガイド選択時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 伝票検索指示用ユーザコントロール内コントロールに対するEnter処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <param name="hasGuide"></param>
    ''' <remarks></remarks>
    Private Sub ZaiFwSlipSearchEnter(ByVal sender As System.Object, _
                                     ByVal e As System.EventArgs, _
                                     ByVal hasGuide As Boolean) _
        Handles uclDenpyoSearch.ChildEnter
        ' Guide keys follow focus inside the slip-search control in the same way they follow the
        ' month boxes.
        Try
            ' uclDenpyoSearchはguideのあるユーザコントロールなので
            ' uclDenpyoSearch内でguideのあるコントロールにEnterした場合
            ' guide操作のシーケンスをONにする必要がある
            Me.SetEnabledGuideFunction(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳データ抽出処理画面：伝票検索指示用ユーザコントロール内コントロールEnterでエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 伝票検索指示用ユーザコントロール内コントロールに対するLeave処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <param name="hasGuide"></param>
    ''' <remarks></remarks>
    Private Sub ZaiFwSlipSearchLeave(ByVal sender As System.Object, _
                                     ByVal e As System.EventArgs, _
                                     ByVal hasGuide As Boolean) _
        Handles uclDenpyoSearch.ChildLeave
        Try
            ' uclDenpyoSearchはguideのあるユーザコントロールなので
            ' uclDenpyoSearch内でguideのあるコントロールからLeaveした場合
            ' guide操作のシーケンスをOFFにする必要がある
            Me.SetEnabledGuideFunction(False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳データ抽出処理画面：伝票検索指示用ユーザコントロール内コントロールLeaveでエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub uclToMonth_KeyExit(sender As Object, e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclToMonth.KeyExit
        Try
            ' Leaving the to-month box with the right arrow while it is empty copies the
            ' from-month into it, so a one-month range needs only one entry.
            If (e.Key = GrapeCity.Win.Input.ExitKeys.Right AndAlso Me.uclToMonth.DBValue Is DBNull.Value) Then
                Me.uclToMonth.DBValue = Me.uclFromMonth.DBValue
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("抽出月(至)からキー押下でフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub optKikbnToki_CheckedChanged(sender As Object, e As System.EventArgs) Handles optKiKbnToki.CheckedChanged
        ' The period type is pushed to both month boxes and the slip-search control so that all
        ' three read month numbers the same way. F10 also passes the type explicitly.
        If (Me.optKiKbnToki.Checked) Then
            Me.uclFromMonth.KiKbn = ZaiFwConst.KiKbn.Toki
            Me.uclToMonth.KiKbn = ZaiFwConst.KiKbn.Toki
            Me.uclDenpyoSearch.KiKbn = ZaiFwConst.KiKbn.Toki
        Else
            Me.uclFromMonth.KiKbn = ZaiFwConst.KiKbn.Yokki
            Me.uclToMonth.KiKbn = ZaiFwConst.KiKbn.Yokki
            Me.uclDenpyoSearch.KiKbn = ZaiFwConst.KiKbn.Yokki
        End If
    End Sub
#End Region

#Region "その他、画面固有プロシージャ"
    ''' <summary>
    ''' ガイドEnable制御
    ''' </summary>
    ''' <param name="isEnabled"></param>
    ''' <remarks></remarks>
    Private Sub SetEnabledGuideFunction(ByVal isEnabled As Boolean)
        ' Labels and enabled state change together. With isEnabled False the labels are blanked
        ' and the SF2/SF3 handlers ignore the keys.
        If isEnabled Then
            Me.uclBaseFunction.SF2KeyText = "案内前進"
            Me.uclBaseFunction.SF3KeyText = "案内後退"
        Else
            Me.uclBaseFunction.SF2KeyText = String.Empty
            Me.uclBaseFunction.SF3KeyText = String.Empty
        End If
        Me.uclBaseFunction.SF2Enabled = isEnabled
        Me.uclBaseFunction.SF3Enabled = isEnabled
    End Sub

    ''' <summary>
    ''' シートに抽出項目を表示
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetSheet(ByVal selectID As Integer)
        Try
            ' Drawing is suspended while the rows are rebuilt, and the Finally turns it back on
            ' even if filling throws.
            Me.shtExportKomoku.Redraw = False
            Dim count As Integer = 0
            ' ID 0 lists every row of the export-item master in table order. Any other ID lists
            ' only that pattern's detail rows.
            If selectID = 0 Then
                count = Me.ResultData.ShiwakeDataExportKoumoku.M_ZaiShiwakeDataExportKomoku.Count
                ' MaxRows is set to the row count before writing, so every row index used below
                ' exists. An empty pattern leaves a sheet with no rows.
                Me.shtExportKomoku.MaxRows = count
                Me.shtExportKomoku.Rows.SetAllRowsHeight(20)
                Dim dataRow As ZaiShiwakeDataExportKomokuData.M_ZaiShiwakeDataExportKomokuRow
                Dim i As Integer = 0
                For i = 0 To count - 1
                    dataRow = Me.ResultData.ShiwakeDataExportKoumoku.M_ZaiShiwakeDataExportKomoku(i)
                    ' DeleteFlgColumn, which is 0, serves here as the index of the sheet's single
                    ' data column holding the item name.
                    Me.shtExportKomoku.SetDBValue(New GrapeCity.Win.ElTabelle.Position(DeleteFlgColumn, i), dataRow.ExportKomokuName, False, False, "オーバーフローが発生しました。")
                Next
            Else
                Dim record As CZaiShiwakeDataExportPatternMeisaiData.C_ZaiShiwakeDataExportPatternMeisaiRow()
                ' The filter keeps one pattern's rows, and the sort expression is the PatternID
                ' column itself.
                record = CType(Me.ResultData.ShiwakeDataExportPatternMeisai.C_ZaiShiwakeDataExportPatternMeisai.Select( _
                String.Format("PatternID = {0} ", selectID), ColumPatternID), CZaiShiwakeDataExportPatternMeisaiData.C_ZaiShiwakeDataExportPatternMeisaiRow())
                count = record.Length
                shtExportKomoku.MaxRows = count
                shtExportKomoku.Rows.SetAllRowsHeight(20)

                Dim i As Integer = 0
                For i = 0 To count - 1
                    Me.shtExportKomoku.SetDBValue(New GrapeCity.Win.ElTabelle.Position(DeleteFlgColumn, i), record(i).Item(ColumKomokuName), False, False, "オーバーフローが発生しました。")
                Next
            End If
            ' The sheet's current cell is reset after the rows change, since the previous position
            ' may no longer exist.
            Me.shtExportKomoku.Controller.InitCell()
        Finally
            Me.shtExportKomoku.Redraw = True
        End Try
    End Sub
    ''' <summary>
    ''' コンボボックスのパターンリスト設定
    ''' </summary>
    ''' <param name="selectID"></param>
    ''' <remarks>既存のパターンに対しての選択IDがあればその項目を選択する</remarks>
    Private Sub SetCboPatternList(ByVal selectID As Integer)

        ' The combo is rebuilt from scratch: a blank entry with value 0 at index 0, then one entry
        ' per pattern row in table order. F8 depends on this position mapping.
        Me.cboExportPattern.Items.Clear()
        Dim count As Integer = Me.ResultData.ShiwakeDataExportPattern.M_ZaiShiwakeDataExportPattern.Count

        ' The array has count + 1 slots because VB array bounds are inclusive, which leaves slot 0
        ' for the blank entry.
        Dim comboItems(count) As GrapeCity.Win.Input.ComboItem
        comboItems(0) = New GrapeCity.Win.Input.ComboItem()
        comboItems(0).Value = 0
        comboItems(0).Content = ""

        Dim field As ZaiShiwakeDataExportPatternData.M_ZaiShiwakeDataExportPatternRow
        Dim i As Integer = 0
        Dim selectIndex As Integer = 0
        For i = 1 To count
            field = Me.ResultData.ShiwakeDataExportPattern.M_ZaiShiwakeDataExportPattern(i - 1)
            ' For example, patterns with IDs 5, 7 and 9 and a selectID of 7 give selectIndex 2. A
            ' selectID of 0, or an ID not present, leaves index 0.
            If field.PatternID = selectID Then
                selectIndex = i
            End If
            comboItems(i) = New GrapeCity.Win.Input.ComboItem()
            comboItems(i).Value = field.PatternID
            comboItems(i).Content = field.ExportPatternName
        Next
        Me.cboExportPattern.Items.AddRange(comboItems)
        Me.cboExportPattern.SelectedIndex = selectIndex
    End Sub

    ''' <summary>
    ''' 入力データに不備があるかどうか
    ''' </summary>
    ''' <returns>不備があればTrue、そうでなければFalse</returns>
    ''' <remarks></remarks>
    Private Function HasErrorInput() As Boolean

        ' Validate runs the validation of the control losing focus. If that fails, the check ends
        ' without a message from this method.
        If Not Me.Validate() Then
            Return True
        End If

        Dim filePath As String = Me.txtExportData.Text
        ' The checks run in a fixed order and stop at the first failure. Each failure marks the
        ' control, shows one message, focuses the control and returns True.
        If Trim(filePath).Equals(String.Empty) Then
            Me.txtExportData.SetError()
            UIUtil.ShowMessage(MyBase.UserContext, "Zai_Err_ShiwakeChushutsuFilePath", "", "", "", "", "", "")
            Me.txtExportData.Focus()
            Return True
        End If

        If Not ZaiSpCsvUtil.IsValidFilePath(filePath) Then
            Me.txtExportData.SetError()
            UIUtil.ShowMessage(MyBase.UserContext, "Zai_Err_KaikeiDataShosaiOutUseFileName", "", "", "", "", "", "")
            Me.txtExportData.Focus()
            Return True
        End If

        ' A path beginning with a colon, or one whose directory does not exist, is rejected.
        ' Unlike Load, this check never creates the folder.
        If filePath.StartsWith(":") OrElse Not Directory.Exists(Path.GetDirectoryName(filePath)) Then
            Me.txtExportData.SetError()
            UIUtil.ShowMessage(MyBase.UserContext, "Zai_Err_ShiwakeChushutsuInjusticeFilePath", "", "", "", "", "", "")
            Me.txtExportData.Focus()
            Return True
        End If

        If Not ZaiSpCsvUtil.IsValidFileName(filePath) Then
            Me.txtExportData.SetError()
            UIUtil.ShowMessage(MyBase.UserContext, "Zai_Err_KaikeiDataShosaiOutUseFileName", "", "", "", "", "", "")
            Me.txtExportData.Focus()
            Return True
        End If

        ' The extension check looks only at the file-name part of the path.
        If Not ZaiSpCsvUtil.IsValidFileExtension(Path.GetFileName(filePath)) Then
            Me.txtExportData.SetError()
            UIUtil.ShowMessage(MyBase.UserContext, "Zai_Err_DataImportExtension", "", "", "", "", "", "")
            Me.txtExportData.Focus()
            Return True
        End If
        '月チェック
        If IsNothing(Me.uclFromMonth.Value) Then
            Me.uclFromMonth.SetError()
            UIUtil.ShowMessage(MyBase.UserContext, "Zai_Err_KaikeiDataChushutsuInputTsuki", "", "", "", "", "", "")
            Me.uclFromMonth.Focus()
            Return True
        End If

        If IsNothing(Me.uclToMonth.Value) Then
            Me.uclToMonth.SetError()
            UIUtil.ShowMessage(MyBase.UserContext, "Zai_Err_KaikeiDataChushutsuInputTsuki", "", "", "", "", "", "")
            Me.uclToMonth.Focus()
            Return True
        End If
        '月範囲が正しくない場合エラー
        If NullReplace.NInt(Me.uclToMonth.GetTsukisu()) < NullReplace.NInt(Me.uclFromMonth.GetTsukisu()) Then
            Me.uclToMonth.SetError()
            UIUtil.ShowMessage(MyBase.UserContext, "Zai_Err_JiOver", "", "", "", "", "", "")
            Me.uclToMonth.Focus()
            Return True
        End If

        ' With optKiKbnToki checked, both month counts must be at least 1. Otherwise both must lie
        ' between 1 and 3.
        If Me.optKiKbnToki.Checked Then
            If Me.uclFromMonth.GetTsukisu() <= 0 Then
                Me.uclFromMonth.SetError()
                UIUtil.ShowMessage(MyBase.UserContext, "Zai_Err_JigyonendoHanni", "", "", "", "", "", "")
                Me.uclFromMonth.Focus()
                Return True
            End If
            If Me.uclToMonth.GetTsukisu() <= 0 Then
                Me.uclToMonth.SetError()
                UIUtil.ShowMessage(MyBase.UserContext, "Zai_Err_JigyonendoHanni", "", "", "", "", "", "")
                Me.uclToMonth.Focus()
                Return True
            End If
        Else
            If Me.uclFromMonth.GetTsukisu() <= 0 OrElse 3 < Me.uclFromMonth.GetTsukisu() Then
                Me.uclFromMonth.SetError()
                UIUtil.ShowMessage(MyBase.UserContext, "Zai_Err_JigyonendoHanni", "", "", "", "", "", "")
                Me.uclFromMonth.Focus()
                Return True
            End If
            If Me.uclToMonth.GetTsukisu() <= 0 OrElse 3 < Me.uclToMonth.GetTsukisu() Then
                Me.uclToMonth.SetError()
                UIUtil.ShowMessage(MyBase.UserContext, "Zai_Err_JigyonendoHanni", "", "", "", "", "", "")
                Me.uclToMonth.Focus()
                Return True
            End If
        End If
        'エクスポートパターンの必要項目を含んでいない場合警告メッセージを表示

        Dim selectID As Integer = CInt(Me.cboExportPattern.SelectedItem.Value)
        Dim records() As DataRow
        ' These are the same rows SetHedder will turn into columns: all export items for value 0,
        ' otherwise the selected pattern's detail rows.
        If selectID = 0 Then
            records = Me.ResultData.ShiwakeDataExportKoumoku.M_ZaiShiwakeDataExportKomoku.Select(String.Empty)
        Else
            records = Me.ResultData.ShiwakeDataExportPatternMeisai.C_ZaiShiwakeDataExportPatternMeisai.Select( _
           String.Format("PatternID = {0}", selectID))
        End If

        Dim hasLack As Boolean = False

        '不足な抽出項目が存在した場合警告を出す（とりあえず実装方法優先）
        For Each requiredKomokuID As Integer In New Integer() {13, 14, 30, 31, 45, 46, 47}
            ' A single warning is raised if any of IDs 13, 14, 30, 31, 45, 46 or 47 is absent. In
            ' GetMeisaiValue these are the eight-digit date, KessanKbn, the debit and credit
            ' account codes, the debit and credit sub-codes, and the amount. No cancels the
            ' export, and Yes continues without them.
            If records.FirstOrDefault(Function(record As DataRow) CInt(record("ExportKomokuID")) = requiredKomokuID) Is Nothing Then
                hasLack = True
                Exit For
            End If
        Next

        If hasLack Then
            If UIUtil.ShowWarningMessage(My.Resources.Resources.frmZaiSpShiwakeDataChushutsu_NotEnoughItems, _
                                         MessageBoxButtons.YesNo, _
                                         MessageBoxIcon.Exclamation, _
                                         False) = Windows.Forms.DialogResult.No Then
                Return True
            End If
        End If

        ' Getting here means every check passed or the user accepted the missing-items warning.
        Return False
    End Function

    ''' <summary>
    ''' 仕訳データ抽出処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Function ChushutsuShiwakeData() As Boolean
        Dim shiwakeResult As Boolean = True
        Dim slipData As ZaiSlipSearchData
        ' The search conditions come from the slip-search control, using the same period type and
        ' months that F10 checked.
        If Me.optKiKbnToki.Checked Then
            slipData = Me.uclDenpyoSearch.GetSearchData(ZaiFwConst.KiKbn.Toki, _
                                                       CInt(Me.uclFromMonth.Value), _
                                                       CInt(Me.uclToMonth.Value))
        Else
            slipData = Me.uclDenpyoSearch.GetSearchData(ZaiFwConst.KiKbn.Yokki, _
                                                       CInt(Me.uclFromMonth.Value), _
                                                       CInt(Me.uclToMonth.Value))
        End If
        '検索区分を取得するために変換をしておく
        Dim searchData As New ZaiFw2SearchJyokenData()
        ' The conversion produces a condition object that carries KessanShiwakeKbn, which is set
        ' from the radio buttons. It is "0" or "1" for the first two buttons and "2" when neither
        ' of them is checked.
        searchData.ConvertSlipSearchData(slipData)
        If Me.optKessanShiwake0.Checked Then
            searchData.KessanShiwakeKbn = "0"
        ElseIf Me.optKessanShiwake1.Checked Then
            searchData.KessanShiwakeKbn = "1"
        Else
            searchData.KessanShiwakeKbn = "2"
        End If
        Dim slipSearchGW As New ZaiFw2DenpyoSearchLogicGW()
        ' One search returns every matching journal entry, and all later steps work on this
        ' result.
        Dim shiwakeResultData As CZaiShiwakeSearchKekkaInfoData = slipSearchGW.ShiwakeSearch(MyBase.UserContext, searchData, False)

        ' Extension data is fetched once per form and reused by later extractions. The FormClosed
        ' handler disposes it.
        If shiwakeEx Is Nothing Then
            Dim slipEx As New ZaiFwShiwakeDenpyoExtensionLogicGW()
            Me.shiwakeEx = slipEx.GetShiwakeDenpyoExtensionData(Me.UserContext)
        End If

        For Each row As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow In shiwakeResultData.C_ZaiShiwakeSearchKekkaInfo.Rows

            ' Each entry is looked up in the extension table by office ID, NaibuID and
            ' SerialNumber. The first match raises the reconfirm prompt: Yes leaves the loop and
            ' exports everything, including other matched entries. Any other answer returns False
            ' before a file is written.
            If Me.shiwakeEx.M_ZaiShiwakeDenpyoExtension.FindByJimushoIDNaibuIDSerialNumber(Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, row.SerialNumber) IsNot Nothing Then
                If UIUtil.ShowMessage(Me.UserContext, "Zai_Con_ShiwakeChushutsuReconfirm", "", "", "", "", "", "") = Windows.Forms.DialogResult.Yes Then
                    Exit For
                End If
                '承認済みPT帳票の作成が行われていると判定する
                shiwakeResult = False
                Return shiwakeResult
            End If

        Next

        ' Sorting is done after the check and builds a new dataset ordered by Tsukisu and then
        ' InputSortNumber.
        shiwakeResultData = Me.SortData(shiwakeResultData)

        Dim outputCSVHeader As DataTable
        ' SetHedder must run before SetMeisaiInfo because it refills komokuID, which fixes the
        ' column order of every data row.
        outputCSVHeader = Me.SetHedder(Me.ResultData, CInt(Me.cboExportPattern.SelectedItem.Value))

        outputCSVHeader = Me.SetMeisaiInfo(shiwakeResultData, outputCSVHeader)
        Dim wkCsvUtil As New Global.Framework.Library.CSV.CsvUtility
        Dim wkCsvFormat As New Global.Framework.Library.CSV.CsvFormat
        ' The heading is stored as data in row 0 of the table. The saved file therefore starts
        ' with the item names, followed by one line per entry.
        Dim wkCsvSaveResultData As Global.Framework.Library.CSV.CsvSaveResultData = wkCsvUtil.SaveCsvEx(Me.txtExportData.Text, wkCsvFormat, outputCSVHeader)

        ' 書き込み失敗の場合メッセージを表示
        If wkCsvSaveResultData.Result = False Then
            ' A failed write shows this message and makes the method return False. The caller then
            ' reports the run as aborted.
            UIUtil.ShowMessage(MyBase.UserContext, "Zai_Err_ExportCsvFileExclusion", "", "", "", "", "", "")
            shiwakeResult = False
        End If

        Return shiwakeResult
    End Function

    ''' <summary>
    ''' CSV出力内容の最初にヘッダー情報を出力する
    ''' </summary>
    ''' <param name="resultData">パターンの中身が含まれているデータ</param>
    ''' <param name="selectID">選択されているパターンID</param>
    ''' <returns>出力するパターンのヘッダー項目</returns>
    ''' <remarks></remarks>
    Private Function SetHedder(ByVal resultData As ZaiSpShiwakeDataChushutsuResultData, ByVal selectID As Integer) As DataTable
        ' The first column is always the delete flag. Its title is placed in row 0 as data so that
        ' it comes out as part of the file's heading line.
        Dim hedderInfo As New DataTable
        Dim record As DataRow()
        Dim i As Integer

        hedderInfo.Columns.Add("削除フラグ", GetType(String))
        hedderInfo.Rows.Add(hedderInfo.NewRow())
        hedderInfo.Rows(0).Item(0) = "削除フラグ"

        If selectID = 0 Then
            record = resultData.ShiwakeDataExportKoumoku.M_ZaiShiwakeDataExportKomoku.Select(String.Empty)
        Else
            record = resultData.ShiwakeDataExportPatternMeisai.C_ZaiShiwakeDataExportPatternMeisai.Select( _
            String.Format("PatternID = {0}", selectID))
        End If
        ' komokuCount is the last index, so an empty selection gives -1 and the loop adds no item
        ' columns.
        Dim komokuCount As Integer = record.Length - 1
        Dim komokuName As String = String.Empty
        ' komokuID is rebuilt on every call, in the same order as the columns added here.
        ' SetMeisaiInfo relies on that order.
        Me.komokuID = New ArrayList
        For i = 0 To komokuCount
            komokuName = DirectCast(record(i).Item(ColumKomokuName), String)
            Me.komokuID.Add(record(i).Item("ExportKomokuID"))

            ' Column names are the item names themselves, so two items with the same name would
            ' make Columns.Add throw.
            hedderInfo.Columns.Add(komokuName, GetType(String))
            hedderInfo.Rows(0).Item(komokuName) = komokuName
        Next

        Return hedderInfo
    End Function

    ''' <summary>
    ''' CSV出力内容にヘッダーの次から仕訳明細を出力する
    ''' </summary>
    ''' <param name="shiwakeKekkaData">出力する伝票明細データ</param>
    ''' <param name="meisaiInfo">SetHedderが作ったヘッダー（列1以降はMe.komokuIDの抽出項目の順）</param>
    ''' <returns>仕訳1件を1行とした出力内容</returns>
    ''' <remarks>各抽出項目には仕訳の同じ意味の列を出す（仕訳日記帳のCSV出力と仕訳データ取込の項目名に揃える）。対応する列の無い項目は空。</remarks>
    Private Function SetMeisaiInfo(ByVal shiwakeKekkaData As CZaiShiwakeSearchKekkaInfoData, ByVal meisaiInfo As DataTable) As DataTable
        ' Each search row becomes one table row placed after the heading row, in the order
        ' SortData produced.
        For Each shiwake As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow In shiwakeKekkaData.C_ZaiShiwakeSearchKekkaInfo.Rows
            Dim row As DataRow = meisaiInfo.NewRow()
            ' Column 0 holds "D" when DeleteKbn is true and is empty otherwise.
            row(DeleteFlgColumn) = If(NullReplace.NBool(shiwake("DeleteKbn")), "D", BlankRowContent)
            For i As Integer = 0 To Me.komokuID.Count - 1
                ' Column i + 1 belongs to komokuID(i) because SetHedder added column i + 1 for
                ' that same item.
                row(i + 1) = Me.GetMeisaiValue(CInt(Me.komokuID(i)), shiwake)
            Next
            meisaiInfo.Rows.Add(row)
        Next
        Return meisaiInfo
    End Function

    ''' <summary>
    ''' 抽出項目IDの項目に出す仕訳の値（M_ZaiShiwakeDataExportKomokuの項目名と同じ意味の列）
    ''' </summary>
    Private Function GetMeisaiValue(ByVal exportKomokuID As Integer, ByVal shiwake As DataRow) As String
        ' 免税事業者の仕訳は、入力・税率・課税・請求区分を出さない（仕訳日記帳のCSV出力と同じ）
        Dim zei As Func(Of String, String) = Function(column) If(NullReplace.NBool(shiwake("IsMenzei")), BlankRowContent, NullReplace.NStr(shiwake(column)))
        ' ari writes a flag column as NaibuTorihikiKbnAri or NaibuTorihikiKbnIgai in text, so True
        ' gives "1". zei blanks every column it reads when IsMenzei is true; for example, a
        ' tax-exempt entry gives "" for ID 38.
        Dim ari As Func(Of String, String) = Function(column) If(NullReplace.NBool(shiwake(column)), NaibuTorihikiKbnAri, NaibuTorihikiKbnIgai).ToString()
        ' IDs not listed here, such as 11, 12 or 15 to 29, produce an empty field, although
        ' SetHedder still gives them a column.
        Select Case exportKomokuID
            Case 1 : Return NullReplace.NStr(shiwake("SerialNumber"))                        '一連番号
            Case 2                                                                              '伝票番号（0は番号なし）
                ' A DenpyoNumber equal to BlankRowValue (0) is written as an empty field instead
                ' of "0".
                Return If(NullReplace.NInt(shiwake("DenpyoNumber")) = BlankRowValue, BlankRowContent, NullReplace.NStr(shiwake("DenpyoNumber")))
            Case 3 : Return ari("NaibuTorihikiKbn")                                             '内部取引区分
            Case 4 : Return NullReplace.NStr(shiwake("InputStyleKbn"))                          '入力形式区分
            Case 5 : Return NullReplace.NStr(shiwake("Tekiyo"))                                 '摘要
            Case 6 : Return NullReplace.NStr(shiwake("KakuninMarkName"))                        '確認マーク
            Case 7 : Return NullReplace.NStr(shiwake("TokureiName"))                            '帳簿のみ保存の特例
            Case 8 : Return ari("IsZeigakuOverWrite")                                           '税額上書区分
            Case 9 : Return ari("IsZeigakuDenpyoOmit")                                          '税抜仕訳省略区分
            ' ID 10 gives the slash-separated date, and ID 13 gives the eight-digit form without
            ' separators.
            Case 10 : Return CDate(shiwake("DenpyoDate")).ToString("yyyy/MM/dd")                '西暦年月日
            Case 13 : Return CDate(shiwake("DenpyoDate")).ToString("yyyyMMdd")                  '年月日
            Case 14 : Return NullReplace.NStr(shiwake("KessanKbn"))                             '決算
            Case 30 : Return NullReplace.NStr(shiwake("KariKamokuCode"))                        '借方勘定科目コード
            Case 31 : Return NullReplace.NStr(shiwake("KashiKamokuCode"))                       '貸方勘定科目コード
            Case 32 : Return NullReplace.NStr(shiwake("KariHyojiName"))                         '借方勘定科目名称
            Case 33 : Return NullReplace.NStr(shiwake("KashiHyojiName"))                        '貸方勘定科目名称
            ' Department codes are trimmed of surrounding spaces, while the other code columns are
            ' written as they are.
            Case 34 : Return NullReplace.NStr(shiwake("KariBumonCode")).Trim()                  '借方部門コード
            Case 35 : Return NullReplace.NStr(shiwake("KashiBumonCode")).Trim()                 '貸方部門コード
            Case 36 : Return NullReplace.NStr(shiwake("KariBumonName"))                         '借方部門名称
            Case 37 : Return NullReplace.NStr(shiwake("KashiBumonName"))                        '貸方部門名称
            Case 38 : Return zei("KariInputKbn")                                                '借方入力区分
            Case 39 : Return zei("KashiInputKbn")                                               '貸方入力区分
            Case 40 : Return zei("KariZeiritsuKbn")                                             '借方税率区分
            Case 41 : Return zei("KashiZeiritsuKbn")                                            '貸方税率区分
            Case 42 : Return zei("KariKazeiKbn")                                                '借方課税区分
            Case 43 : Return zei("KashiKazeiKbn")                                               '貸方課税区分
            Case 44 : Return zei("KariSeikyuKbnCode")                                           '借方請求区分
            Case 45 : Return NullReplace.NStr(shiwake("KariHojoCode"))                          '借方補助コード
            Case 46 : Return NullReplace.NStr(shiwake("KashiHojoCode"))                         '貸方補助コード
            ' Amounts are written as whole numbers with no group separators or decimals; for
            ' example, 1200.00 becomes "1200".
            Case 47 : Return NullReplace.NDec(shiwake("Kingaku")).ToString("0")                 '金額
            Case 48 : Return NullReplace.NStr(shiwake("KariHojoHyojiName"))                     '借方補助名称
            Case 49 : Return NullReplace.NStr(shiwake("KashiHojoHyojiName"))                    '貸方補助名称
            Case 50 : Return zei("KashiSeikyuKbnCode")                                          '貸方請求区分
            Case 51 : Return NullReplace.NDec(shiwake("KariKariUkeShohizei")).ToString("0")     '借方仮受消費税
            Case 52 : Return NullReplace.NDec(shiwake("KariKariBaraiShohizei")).ToString("0")   '借方仮払消費税
            Case 53 : Return NullReplace.NDec(shiwake("KashiKariUkeShohizei")).ToString("0")    '貸方仮受消費税
            Case 54 : Return NullReplace.NDec(shiwake("KashiKariBaraiShohizei")).ToString("0")  '貸方仮払消費税
            Case Else : Return BlankRowContent
        End Select
    End Function

    ''' <summary>
    ''' データのソート処理
    ''' </summary>
    ''' <param name="shiwakeKekkaData">ソート対象の伝票明細データ</param>
    ''' <remarks>
    ''' 月数、入力順序番号でソート
    ''' </remarks>
    Private Function SortData(ByVal shiwakeKekkaData As CZaiShiwakeSearchKekkaInfoData) As CZaiShiwakeSearchKekkaInfoData
        Dim sortedData As New CZaiShiwakeSearchKekkaInfoData
        Dim shiwakeRow As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow
        ' An empty filter selects every row, ordered ascending by Tsukisu and then by
        ' InputSortNumber.
        Dim dataRows() As DataRow = shiwakeKekkaData.C_ZaiShiwakeSearchKekkaInfo.Select(String.Empty, "Tsukisu , InputSortNumber")
        Dim i As Integer
        For i = 0 To dataRows.Length - 1
            shiwakeRow = CType(dataRows(i), CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow)
            ' ImportRow copies each row into the new table in the order given, so the returned
            ' dataset's row order is the sorted order.
            sortedData.C_ZaiShiwakeSearchKekkaInfo.ImportRow(shiwakeRow)
        Next
        Return sortedData
    End Function
#End Region

End Class
