' Drives the shared import screen's lifecycle and its grid interaction. Load checks the ID setting
' and takes the exclusion, empties a per-user work folder, caches date column widths and two
' account rows, wires handlers onto the inner grid, and then starts the import through
' DataFileImportSatrt. Closing asks before discarding unimported data and saves any changed
' display flags. FormClosed releases the lock and exclusion, detaches the Load handlers and waits
' for pending image retrieval, and Disposed frees the held resources. The cell, focus and error
' handlers keep the function-key captions, the active rows and the zoom image in step with the
' data list and the inner journal grid.
#Region " クラスの参照 "

Imports System.IO

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Data.Exceptions
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Exceptions
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.Exceptions
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway.FrameworkServiceModel
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data.Exceptions
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst.SharedImport
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ft.Data
Imports Jalnorex.Ixvorio.Zai.Ft.UI.ServiceGateway

#End Region

''' <summary>
''' 共通取込共通画面
''' Smart Storage
''' PocketConcierge
''' BillOne
''' </summary>
''' <remarks></remarks>
Partial Public Class frmZaiFtSharedImport
    Inherits frmZaiFwFormBase

#Region " フィールド "

#End Region

#Region " 初期表示イベント "

    ''' <summary>
    ''' 初期表示時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiFtSharedImport_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' On every failure path the form is minimized and hidden before the message is shown and
        ' CloseMe is called, so a half-built screen never appears. The Finally block calls
        ' CloseProgress as well, which closes the progress dialog on the exception paths too.
        Try

            ' In the designer, skip all setup, because it needs UserContext, the file system and
            ' the service gateways.
            If Me.DesignMode Then

                Return

            End If

            ' Jalnorex_IDが登録されているか確認
            If CheckJalnorexID() Then

                'プログレスダイアログが表示されている場合は閉じる
                CloseProgress()

                'エラーメッセージ表示
                UIUtil.ShowMessage(UserContext, "Zai_Err_JalnorexIDPasswordSetting", "", "", "", "", "", "")

                'ウィンドウを最小化
                Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
                'ウィンドウを非表示
                Me.Hide()

                '画面を閉じる
                Me.CloseMe()

                ' A True result from CheckJalnorexID is treated as the error case here. Returning
                ' after CloseMe stops the exclusion, the folder work and the import from running
                ' for a screen that is closing.
                Return

            End If

            '排他制御開始処理
            If SetExclusion() = False Then

                'ウィンドウを最小化
                Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
                'ウィンドウを非表示
                Me.Hide()

                '画面を閉じる
                Me.CloseMe()

                ' No message is shown when the exclusion cannot be taken; the form simply closes.
                ' ReleaseExclusion in FormClosed is the matching release.
                Return

            End If

            ' Cached once at load. uclShiwakeInput_EnteredCell reads it to decide whether the F5
            ' and SF9 captions are shown.
            isMainInput = ZaiFwUIUtil.CommonControl(UserContext).isMainInput

            '画面非表示
            Me.Visible = False

            'ワーク作業フォルダ作成
            workPath = String.Format("{0}\JalnorexSoftware\ePAP\Temp\Work\SharedImport", System.Environment.GetFolderPath(System.Environment.SpecialFolder.ApplicationData))
            ' The folder is created if it is missing; otherwise the files left from an earlier
            ' session are removed. Only top-level files are deleted, because GetFiles does not
            ' list subfolders.
            If Not System.IO.Directory.Exists(workPath) Then

                System.IO.Directory.CreateDirectory(workPath)

            Else

                For Each fileName As String In System.IO.Directory.GetFiles(workPath)

                    ' Each delete has its own Try with an empty Catch, so a locked or read-only
                    ' file is skipped and the remaining files are still removed.
                    Try

                        System.IO.File.Delete(fileName)

                    Catch ex As Exception

                    End Try

                Next fileName

            End If

            '和暦入力時の日付領域幅の取得
            dateWidthWareki = dgdDataList.GetColumnWidth(0)

            ' Both widths are captured before any toggling, so
            ' uclShiwakeInput_DateDisplayTypeChange can restore whichever column it had set to 0.
            dateWidthSeireki = dgdDataList.GetColumnWidth(1)

            '仕訳行変更制御
            AddHandler uclShiwakeInput.dgdShiwakeDenpyo.EnteredCell, AddressOf uclShiwakeInput_EnteredCell

            '仕訳行からフォーカスが外れた時のイベント追加
            AddHandler uclShiwakeInput.dgdShiwakeDenpyo.Leave, AddressOf uclShiwakeInput_Leave

            ' The inner control receives the form's function-key bar and logic object, so it can
            ' drive the same captions and logic this form uses.
            uclShiwakeInput.FunctionControl = uclBaseFunction

            uclShiwakeInput.fintechUILogic = fintechUILogic

            ' BillOneの場合、一括承認ボタンを表示する
            If Me.ServiceType = ZaiFwConst.SharedImport.ServiceType.BillOne Then
                ' btnALT_Z is added to Controls only for the BillOne service type. Disposed still
                ' disposes it explicitly, which covers the case where it never joined the control
                ' tree.
                Controls.Add(Me.btnALT_Z)
            End If

            ' The element identifier is passed with its single quotes included. Only the first
            ' matching account row is kept; when there is no match, shokuchiKanjoRow is left
            ' unchanged.
            Dim kamokuData As ZaiKanjoKamokuData = ZaiFwUIUtil.GetKamokuDataByYosoShikibetsuID("'ShokuchiKanjo'", YosoShikibetsuData, KanjoKamokuData)

            If kamokuData.M_ZaiKanjoKamoku.Count <> 0 Then

                '諸口勘定行取得
                shokuchiKanjoRow = kamokuData.M_ZaiKanjoKamoku(0)

            End If

            ' The data set is disposed once its row has been taken, while shokuchiKanjoRow keeps
            ' referring to that row.
            kamokuData.Dispose()


            ' The same variable is reused for a second lookup, which follows the same rules: first
            ' row only, field left as it was when there is no match.
            kamokuData = ZaiFwUIUtil.GetKamokuDataByYosoShikibetsuID("'FukugoKanjo'", YosoShikibetsuData, KanjoKamokuData)

            If kamokuData.M_ZaiKanjoKamoku.Count <> 0 Then

                '複合勘定行取得
                fukugoKanjoRow = kamokuData.M_ZaiKanjoKamoku(0)

            End If

            kamokuData.Dispose()
            kamokuData = Nothing

            ' 旧税率適用日付を取得する
            yokkiToDate = ZaiFwUIUtil.GetZeiritsuValidDate(UserContext, ZaiFwConst.KiKbn.Toki)

            'SmartStorageでワイド画面の場合、画面幅を広げる
            If Me.ServiceType = ZaiFwConst.SharedImport.ServiceType.SmartStorage _
           AndAlso Me.IsScreenWide AndAlso Me.Width < 1024 + uclShiwakeInput.columnWidth_Verification Then

                ' Only the SmartStorage service type on a wide screen is widened, and only when
                ' the form is too narrow. For example, if columnWidth_Verification is 80, a width
                ' below 1104 becomes 1104, and a wider form keeps its size.
                Me.Width = 1024 + uclShiwakeInput.columnWidth_Verification

            End If

            '処理中ダイアログを閉じる
            CloseProgress()

            'タイマー開始
            DataFileImportSatrt()

        Catch ex As System.Net.WebException

            'ウィンドウを最小化
            Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
            'ウィンドウを非表示
            Me.Hide()

            ' The WebException catch comes before the general Exception catch so that network
            ' failures get their own message.
            UIUtil.ShowErrorMessage("インターネットに接続できませんでした。" & _
                                    ControlChars.CrLf _
                                    & "インターネット設定を確認した後に再度おこなってください。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            '画面を閉じる
            Me.CloseMe()

        Catch exFileNotFoundException As System.IO.FileNotFoundException

            'ウィンドウを最小化
            Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
            'ウィンドウを非表示
            Me.Hide()

            ' FileNotFoundException derives from IOException. This catch must stay ahead of the
            ' IOException catch, or the file-not-found message would never be reached.
            UIUtil.ShowErrorMessage("指定したファイルは見つかりません。", exFileNotFoundException, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            '画面を閉じる
            Me.CloseMe()

        Catch ex As System.IO.IOException

            'ウィンドウを最小化
            Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
            'ウィンドウを非表示
            Me.Hide()

            UIUtil.ShowErrorMessage("指定したファイルは他で使用されています。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

            '画面を閉じる
            Me.CloseMe()

        Catch ex As Exception

            'ウィンドウを最小化
            Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
            'ウィンドウを非表示
            Me.Hide()

            UIUtil.ShowErrorMessage("画面ロード時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

            '画面を閉じる
            Me.CloseMe()

        Finally

            ' This runs even after an early Return, so no exit path leaves the progress dialog
            ' open.
            CloseProgress()
        End Try

    End Sub

#End Region

#Region " 終了時イベント "

    ''' <summary>
    ''' 終了時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiFtSharedImport_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

        ' Nothing is checked or saved unless data was loaded (isDataSet). A failure here shows a
        ' message, but the close is not cancelled.
        Try

            If isDataSet Then

                ' When the data has not been imported, any answer other than Yes cancels the
                ' close, and the settings below are not saved.
                If Not isImport AndAlso UIUtil.ShowMessage(UserContext, "Zai_Con_NotImport", "", "", "", "", "", "") <> System.Windows.Forms.DialogResult.Yes Then
                    e.Cancel = True

                    Return

                End If

                ' The stored flags are kept inverted relative to the UI. For example, when
                ' IsWarekiInput is True, IsSeirekiInput should be False; a stored True counts as a
                ' change. Row 0 is read, so FintechInfoData must hold at least one row.
                If sharedImportData IsNot Nothing AndAlso sharedImportData.FintechInfoData IsNot Nothing AndAlso (sharedImportData.FintechInfoData.M_ZaiFintechInfo(0).IsImageWindow <> (Not isImageImplant) OrElse sharedImportData.FintechInfoData.M_ZaiFintechInfo(0).IsSeirekiInput <> (Not uclShiwakeInput.IsWarekiInput)) Then

                    '証憑イメージ埋込、和暦は変更されている場合、それを設定する
                    sharedImportData.FintechInfoData.M_ZaiFintechInfo(0).IsImageWindow = Not isImageImplant
                    ' Both flags are written together, even when only one of them differs.
                    sharedImportData.FintechInfoData.M_ZaiFintechInfo(0).IsSeirekiInput = Not uclShiwakeInput.IsWarekiInput

                Else

                    '証憑イメージ埋込、和暦は変更されていない場合、変更なしとする
                    sharedImportData.FintechInfoData = Nothing

                End If

                ' When the flags are unchanged, FintechInfoData was set to Nothing above, so the
                ' data set is saved without any settings change.
                If sharedImportData IsNot Nothing Then

                    Dim bl As ZaiFtSharedImportBusinessLogicGW = New ZaiFtSharedImportBusinessLogicGW()

                    '終了時データセット
                    bl.SetSharedImportData(UserContext, sharedImportData, Nothing, Me.ServiceType.Value)

                End If

            End If

        Catch ex As Exception

            UIUtil.ShowErrorMessage("画面終了中の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

#End Region

#Region " 画面終了処理 "

    ''' <summary>
    ''' 画面終了時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiFtSharedImport_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        ' Order matters here: ReleaseLock runs first, then the two handlers added in Load are
        ' detached, then the exclusion is released. Waiting on the image retrieval comes last.
        Try

            '共通の終了時処理
            ReleaseLock()

            ' These must match the AddHandler calls in Load exactly, or the inner grid keeps
            ' references to this form's handlers.
            RemoveHandler uclShiwakeInput.dgdShiwakeDenpyo.EnteredCell, AddressOf uclShiwakeInput_EnteredCell
            RemoveHandler uclShiwakeInput.dgdShiwakeDenpyo.Leave, AddressOf uclShiwakeInput_Leave

            '排他制御終了処理

            ReleaseExclusion()

            ' 複数人Pap05対応 Add Start
            If ZaiFwUIUtil.IsMultiUserEnable Then
                Dim commonLogicService As ZaiFwCommonLogicGW = New ZaiFwCommonLogicGW()
                ' Runs only when multi-user mode is enabled, and passes an empty list of integers.
                commonLogicService.UpdateGetsujiSelecterData(UserContext, New System.Collections.Generic.List(Of Integer))
            End If
            ' 複数人Pap05対応 Add End

            'イメージ取込した場合、画像取得が完了したのを確認して画面を閉じる
            If storageImageAsyncResult IsNot Nothing Then

#If DEBUG Then
                ' EndInvoke blocks until the asynchronous call tracked by storageImageAsyncResult
                ' has finished, so image retrieval completes before the form is torn down.
                Me.EndInvoke(Me.storageImageAsyncResult)
#Else
            Me.EndInvoke(Me.storageImageAsyncResult)
#End If

            End If

        Catch ex As Exception

            UIUtil.ShowErrorMessage("画面終了時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    ''' <summary>
    ''' 画面終了時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiFtSharedImport_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed

        ' Each object is disposed only when it is non-null, and all fields are then set to
        ' Nothing. Exceptions are discarded, so disposal never raises during teardown.
        Try

            'ゲートウェイ破棄
            If seikyuLogicGW IsNot Nothing Then

#If DEBUG Then
                seikyuLogicGW.Dispose()
#Else
            seikyuLogicGW.Dispose()
#End If

            End If
            If shohizeiKbnLogicGW IsNot Nothing Then

#If DEBUG Then
                shohizeiKbnLogicGW.Dispose()
#Else
            shohizeiKbnLogicGW.Dispose()
#End If

            End If

            ' 処理中ダイアログの破棄
            If myProgress IsNot Nothing Then
#If DEBUG Then
                myProgress.Dispose()
#Else
                myProgress.Dispose()
#End If
            End If

            '証憑イメージ破棄
            If frmVoucherImage IsNot Nothing Then
#If DEBUG Then
                frmVoucherImage.Dispose()
#Else
                frmVoucherImage.Dispose()
#End If
            End If

            If btnALT_Z IsNot Nothing Then
#If DEBUG Then
                btnALT_Z.Dispose()
#Else
                btnALT_Z.Dispose()
#End If
            End If

            '消費税デフォルトデータセット破棄
            If shohizeiDefaultData IsNot Nothing Then
#If DEBUG Then
                shohizeiDefaultData.Dispose()
#Else
                shohizeiDefaultData.Dispose()
#End If
            End If

            ' Fields that are not disposed here, such as dateUtil, the two account rows and sJIS,
            ' are still cleared, so the form no longer refers to them.
            seikyuLogicGW = Nothing
            shohizeiKbnLogicGW = Nothing
            myProgress = Nothing
            dateUtil = Nothing
            frmVoucherImage = Nothing
            btnALT_Z = Nothing
            shohizeiDefaultData = Nothing
            shokuchiKanjoRow = Nothing
            fukugoKanjoRow = Nothing
            sJIS = Nothing

        Catch ex As Exception

        End Try

    End Sub

#End Region

#Region " リサイズイベント "

    ''' <summary>
    ''' 画面がリサイズされた時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiFtSharedImpor_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize

        ' Resizing while minimized is skipped, because the panel sizes are not meaningful then.
        Try

            If Me.DesignMode Then

                Return

            End If

            '画面が最小化される時はスキップ
            If Me.WindowState <> FormWindowState.Minimized Then

                ' When the main panel becomes narrower than the right edge of pnlUpperRight, the
                ' right panel shrinks to the splitter's MinExtra and the zoom panel takes the
                ' rest. For example, with a width of 900, MinExtra 300, a splitter of 4 and a
                ' scrollbar of 17, the zoom panel becomes 900 - 321 = 579.
                If pnlMain.Width < pnlUpperRight.Left + pnlUpperRight.Width Then

                    pnlUpperRight.Width = splVertical.MinExtra
                    pnlZoomImage.Width = pnlMain.Width - (pnlUpperRight.Width + splVertical.Size.Width + System.Windows.Forms.SystemInformation.VerticalScrollBarWidth)

                End If

                ' This is the vertical counterpart: the lower panel drops to MinExtra and the
                ' upper panel gets the remaining height. No scrollbar allowance is made here.
                If pnlMain.Height < pnlUnder.Top + pnlUnder.Height Then

                    pnlUnder.Height = splHorizontal.MinExtra
                    pnlUpper.Height = pnlMain.Height - (pnlUnder.Height + splHorizontal.Size.Height)

                End If

            End If

        Catch ex As Exception

            UIUtil.ShowErrorMessage("画面リサイズ時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

#End Region

#Region " ファンクション設定制御 "

    ''' <summary>
    ''' 仕訳訂正コントロールセルフォーカス時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclShiwakeInput_Enter(ByVal sender As Object, ByVal e As System.EventArgs)

        ' This shares the error-row guard with uclShiwakeInput_EnteredCell and then delegates to
        ' it, so entering the control and moving between cells relabel the keys the same way.
        Try

            'エラー行の場合、ファンクション表示制御をスキップする
            If uclShiwakeInput.IsImportCheckError Then

                Return

            End If

            uclShiwakeInput_EnteredCell(sender, e)

        Catch ex As Exception

            UIUtil.ShowErrorMessage("仕訳訂正コントロールフォーカス時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    ''' <summary>
    ''' 仕訳訂正コントロールのセル操作時のファンクション表示制御
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclShiwakeInput_EnteredCell(ByVal sender As Object, ByVal e As System.EventArgs)

        ' IsImportCheckError is True while uclShiwakeInput_ImportCheckError moves rows in code.
        ' During that time, the key captions and the zoom image are left alone.
        Try

            'エラー行の場合、ファンクション表示制御をスキップする
            If uclShiwakeInput.IsImportCheckError Then

                Return

            End If

            ' Outside the BillOne service type, the zoom image follows the data list's active row
            ' only when the inner view's filter equals the one built for that row's UniqueKey.
            If _serviceType <> ZaiFwConst.SharedImport.ServiceType.BillOne Then

                Dim key As String = dgdDataList(dgdDataList.ActiveMRowIndex, "UniqueKey").Text

                If uclShiwakeInput.ViewFilter = CreateShiwakeFilterText(key) Then

                    SetZoomImage(key)

                End If

            End If

            ' An index of -1 means no data row is active, so every function-key caption is cleared
            ' instead of being computed from a row.
            If uclShiwakeInput.ActiveDataRowIndex = -1 Then

                'フォーカスエラー、無視
                ClearFunction()

                Return

            End If

            ' row can be Nothing. Each caption check below tests for that, and such a row simply
            ' receives the empty captions.
            Dim row As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow = uclShiwakeInput.GetSihwakeViewRow(uclShiwakeInput.ActiveDataRowIndex)

            '重複仕訳表示
            If row IsNot Nothing AndAlso row.IsNeedDuplicateCheck Then

                ' The F7 caption is shown only for rows flagged for duplicate checking, and it is
                ' cleared otherwise.
                uclBaseFunction.F7KeyText = "前回仕訳表示"

            Else

                uclBaseFunction.F7KeyText = String.Empty

            End If

            'F5 + SF9
            If isMainInput Then

                ' The F5 and SF9 captions depend only on isMainInput, which was cached at load,
                ' and not on the active row.
                uclBaseFunction.F5KeyText = "マッピング登録"
                uclBaseFunction.SF9KeyText = "再マッピング"

            Else

                uclBaseFunction.F5KeyText = String.Empty
                uclBaseFunction.SF9KeyText = String.Empty

            End If

            '行挿入
            If row IsNot Nothing AndAlso (row.DataClass = DataClass.Passbook.Value OrElse row.DataClass = DataClass.Credit.Value) Then

                ' Row insertion before and after is offered only for rows of the Passbook and
                ' Credit data classes.
                uclBaseFunction.SF6KeyText = "前へ" + vbNewLine + "行挿入"
                uclBaseFunction.SF7KeyText = "後へ" + vbNewLine + "行挿入"

            Else

                uclBaseFunction.SF6KeyText = String.Empty
                uclBaseFunction.SF7KeyText = String.Empty

            End If

            ' SF8 is set for every row that reaches this point, including a Nothing row.
            uclBaseFunction.SF8KeyText = "行複写"

        Catch ex As Exception

            UIUtil.ShowErrorMessage("仕訳訂正コントロールのセルフォーカス時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

#End Region

#Region " 画面項目値変更 "

    ''' <summary>
    ''' 仕訳訂正コントロールの日付表示切替時の処理
    ''' </summary>
    ''' <param name="IsWarekiInput"></param>
    ''' <remarks></remarks>
    Private Sub uclShiwakeInput_DateDisplayTypeChange(ByVal IsWarekiInput As Boolean) Handles uclShiwakeInput.DateDisplayTypeChange

        Try

            ' Redraw is switched off while the two widths change, and the Finally block turns it
            ' back on even after an error.
            dgdDataList.Redraw = False

            ' A cached width of -1 skips the toggle entirely. Otherwise exactly one date column
            ' stays visible: with a cached wareki width of 90, column 0 becomes 90 and column 1
            ' becomes 0.
            If dateWidthWareki <> -1 Then

                If IsWarekiInput Then

                    '和暦の場合和暦行のみ、西暦の場合西暦行のみを見えるようにする
                    dgdDataList.SetColumnWidth(0, dateWidthWareki)
                    dgdDataList.SetColumnWidth(1, 0)

                Else

                    dgdDataList.SetColumnWidth(0, 0)
                    dgdDataList.SetColumnWidth(1, dateWidthSeireki)

                End If

            End If

        Catch ex As Exception

            UIUtil.ShowErrorMessage("日付形式変更時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        Finally

            dgdDataList.Redraw = True

        End Try

    End Sub

    ''' <summary>
    ''' 仕訳訂正コントロールからのイメージ切替要求処理
    ''' </summary>
    ''' <param name="IsNext"></param>
    ''' <remarks></remarks>
    Private Sub uclShiwakeInput_ImageChange(ByVal IsNext As Boolean) Handles uclShiwakeInput.ImageChange

        Try

            '次頁フラグON
            If IsNext Then

                ' On the last row, focus moves to the next control instead of going past the end
                ' of the data list.
                If dgdDataList.ActiveMRowIndex = dgdDataList.MaxMRows - 1 Then
                    '最終ページの場合、次のコントロールへ移動
                    Me.SelectNextControl(uclShiwakeInput, True, True, True, True)

                    Return

                End If

                dgdDataList.ActiveMRowIndex += 1

            Else

                ' On the first row, focus moves to the previous control, so the index never goes
                ' below 0.
                If dgdDataList.ActiveMRowIndex = 0 Then
                    '先頭ページの場合、前のコントロールへ移動
                    Me.SelectNextControl(uclShiwakeInput, False, True, True, True)

                    Return

                End If

                dgdDataList.ActiveMRowIndex -= 1

            End If

        Catch ex As Exception

            UIUtil.ShowErrorMessage("証憑イメージ切替時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    ''' <summary>
    ''' 取込時エラー行を指定する時の処理
    ''' </summary>
    ''' <param name="Key"></param>
    ''' <param name="KeyNumber"></param>
    ''' <param name="KeySubNumber"></param>
    ''' <param name="MessageID"></param>
    ''' <param name="ColumnName"></param>
    ''' <remarks></remarks>
    Private Sub uclShiwakeInput_ImportCheckError(ByVal Key As String, ByVal KeyNumber As Integer, ByVal KeySubNumber As Integer, ByVal MessageID As String, ByVal ColumnName As String) Handles uclShiwakeInput.ImportCheckError

        Try

            ' The flag makes uclShiwakeInput_EnteredCell and uclShiwakeInput_Enter skip their work
            ' while both grids are repositioned below.
            uclShiwakeInput.IsImportCheckError = True

            ' The first data-list row whose UniqueKey equals Key becomes active. When no row
            ' matches, the active row stays where it was.
            For i As Integer = 0 To dgdDataList.MaxMRows - 1

                'キー値が一致したらカレントを変更する
                If dgdDataList(i, "UniqueKey").Value.ToString() = Key Then

                    dgdDataList.ActiveMRowIndex = i

                    Exit For

                End If

            Next i

            ' The inner grid row is matched on both the key number and the sub number, and the
            ' search stops at the first match.
            For i As Integer = 0 To uclShiwakeInput.dgdShiwakeDenpyo.MaxMRows - 1

                Dim row As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow = uclShiwakeInput.GetSihwakeViewRow(i)

                'キー値が一致したらカレントを変更する
                If row IsNot Nothing AndAlso row.UniqueKeyNumber = KeyNumber AndAlso row.UniqueKeySubNumber = KeySubNumber Then

                    ' The error row is activated on its ImportFlg cell, and the zoom image is then
                    ' shown for that key.
                    uclShiwakeInput.dgdShiwakeDenpyo.ActiveMRowIndex = i
                    uclShiwakeInput.dgdShiwakeDenpyo.ActiveCellKey = "ImportFlg"
                    SetZoomImage(Key)

                    Exit For

                End If

            Next i

            ' The flag is cleared before the message is shown, so the final cell move below can
            ' update the function keys normally.
            uclShiwakeInput.IsImportCheckError = False

            UIUtil.ShowMessage(UserContext, MessageID, "", "", "", "", "", "")

            ' After the message is closed, the cursor moves to the column named by the error.
            uclShiwakeInput.dgdShiwakeDenpyo.ActiveCellKey = ColumnName

        Catch ex As Exception

            UIUtil.ShowErrorMessage("取込時のエラー内容表示処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        Finally

            ' This clears the flag again for the exception path, so an error can never leave the
            ' key handling disabled.
            uclShiwakeInput.IsImportCheckError = False
        End Try

    End Sub

#End Region

#Region " 取込処理 "

    ''' <summary>
    ''' 仕訳訂正コントロールからフォーカスが外れた時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclShiwakeInput_Leave(ByVal sender As Object, ByVal e As System.EventArgs)

        ' When focus leaves the journal grid, no row-based captions are left on the function-key
        ' bar.
        Try

            '仕訳行からフォーカスが外れた場合、ファンクションを全てクリアする
            ClearFunction()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳訂正コントロールからフォーカスが外れる時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 取込ボタンフォーカス時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnBaseAffirmation_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBaseAffirmation.Enter

        Try

            ' Beyond clearing the captions, SF1 is also disabled while the import button has
            ' focus.
            ClearFunction()
            '取込
            uclBaseFunction.F4KeyText = ""
            '前画面
            uclBaseFunction.SF1KeyText = ""
            uclBaseFunction.SF1Enabled = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("取込ボタンフォーカス時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 取込ボタン押下時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnBaseAffirmation_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBaseAffirmation.Click

        ' Errors are reported but not rethrown, so the form stays open and the import can be tried
        ' again.
        Try

            '仕訳取込
            ShiwakeImport()

        Catch ex As System.Net.WebException

            ' A network failure gets its own message, and every other exception falls through to
            ' the general message below.
            UIUtil.ShowErrorMessage("インターネットに接続できませんでした。" & _
                                    ControlChars.CrLf _
                                    & "インターネット設定を確認した後に再度おこなってください。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("取込ボタン押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

End Class
