' Windows Forms screen that maps each account in the fintech account list to a kamoku code and an
' optional hojo code in a multi-row grid, plus a separate wallet kamoku/hojo pair in
' uclWalletKamokuHojo. Load checks the login and the fintech info, takes the exclusion lock, and
' fetches the stored mapping and info datasets. It then merges the live account list into the
' mapping table and binds the active rows, sorted by Sort, to the grid. Cell, key and guide events
' keep each row's code, name and internal-ID columns in step through SetKamoku and SetHojoKamoku,
' while SetNextFocus drives Tab and Enter movement and SetFunctionState drives the function-key
' bar. FormClosing validates, asks about unmapped accounts, copies the wallet IDs into the info
' row and saves both datasets unless a check cancels the close; FormClosed then releases the lock.
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.Input
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Ft.UI.ServiceGateway
Imports System.Net
''' <summary>
''' The grid dgdAccountMapping is bound to a view over the mapping table in accountData, so cell
''' edits land in the rows that FormClosing saves.
''' </summary>
Public Class frmZaiFtMappingAccountInput
    Inherits Fw.UI.frmZaiFwFormBase

#Region "Windows APIの定義"
    ' 定数定義
    Private Const WM_SYSCOMMAND As Integer = &H112
    ''' <summary>
    ''' WM_SYSCOMMAND and SC_CLOSE let WndProc detect a close from the system menu or close box and
    ''' turn off automatic validation, the same way the close keys and the confirm button do.
    ''' </summary>
    Private Const SC_CLOSE As Integer = &HF060

    ''' <summary>
    ''' Column indexes compared with ActivePosition.Column and used to build MPosition values;
    ''' within a row SetNextFocus steps IsUse (0), KamokuCode (2), HojoCode (4), passing over the
    ''' name columns in between.
    ''' </summary>
    Private Const ColumnIsUse As Integer = 0
    Private Const ColumnAccountName As Integer = 1
    Private Const ColumnKamokuCode As Integer = 2
    Private Const ColumnKamokuName As Integer = 3
    Private Const ColumnHojoCode As Integer = 4
    Private Const ColumnHojoName As Integer = 5

#End Region

#Region "初期処理"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
#End Region

#Region "メンバー変数"

    ''' <summary>画面のロード処理まで終わっているか</summary>
    Private isFormLoadComplete As Boolean = False
    Private m_IsKeyDown As Boolean = False

    ''' <summary>
    ''' 口座マッピング情報
    ''' </summary>
    ''' <remarks></remarks>
    Dim accountData As ZaiFintechMappingAccountData
    ''' <summary>
    ''' Info dataset whose row 0 holds the wallet kamoku and hojo internal IDs; Load and FormClosing
    ''' both index row 0, so the fetched data must contain at least one row.
    ''' </summary>
    Dim fintechInfo As ZaiFintechInfoData
    ''' <summary>
    ''' Filtered and sorted view over the mapping table, used as the grid's data source; rows with
    ''' IsActive false stay in accountData and are saved but never shown.
    ''' </summary>
    Dim accountMappingView As DataView

    ''' <summary>
    ''' Holds the grid's Ime object only while DispGuide has a guide open; its ResultString event
    ''' passes the reading into the open guide's search, and both GuideClose handlers set it to
    ''' Nothing so later IME input no longer searches.
    ''' </summary>
    Friend WithEvents furigana As New ImeHandler

    ''' <summary>
    ''' Used by Load for the login check, the fintech info and the account list; FormClosed sets it
    ''' to Nothing, so none of those calls may run after the form closes.
    ''' </summary>
    Dim fintechUILogic As New ZaiFwFintechUILogic

#End Region

#Region "Form Event"

    ''' <summary>
    ''' 画面ロード時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiFtMappingAccountInput_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' Every failure path below minimizes and hides the form before CloseMe and returns without
        ' setting isFormLoadComplete, so FormClosing skips validation and saving for a form that
        ' never finished loading.
        Try
            ' ログインしていない場合
            If CheckJalnorexID() Then
                ' CheckJalnorexID returns True when the login check fails. The progress display is
                ' closed before the message is shown.
                Call CloseProgress()
                UIUtil.ShowMessage(UserContext, "Zai_Err_JalnorexIDPasswordSetting", "", "", "", "", "", "")
                Me.WindowState = FormWindowState.Minimized
                Me.Hide()

                Me.CloseMe()
                Return
            End If

            Dim infoResult As ZaiFwFintechInfoResultModel = fintechUILogic.GetFintechInfo(UserContext)
            ' A True result from CheckReturnCode ends the load the same way as the login failure,
            ' before the exclusion lock is taken.
            If ZaiFtUiUtil.CheckReturnCode(UserContext, ZaiFtUiUtil.CheckType.Bank, infoResult) Then
                Me.WindowState = FormWindowState.Minimized
                Me.Hide()
                Me.CloseMe()
                Exit Sub
            End If

            '排他制御情報を設定
            If Not SetExclusion() Then
                ' The lock is taken before any data is fetched; when it cannot be taken the form
                ' closes without loading, and FormClosed still calls ReleaseExclusion.
                Me.WindowState = FormWindowState.Minimized
                Me.Hide()
                Me.CloseMe()
                Exit Sub
            End If


            'データ取得
            accountData = New ServiceGateway.ZaiFtFintechBusinessLogicGW().GetAccountData(UserContext)
            ' Two separate gateway instances fetch the stored mapping rows and the info row; both
            ' datasets are kept for the life of the form and written back together in FormClosing.
            fintechInfo = New ServiceGateway.ZaiFtFintechBusinessLogicGW().GetFintechData(UserContext)

            ' The guides must be initialized before the display loop further down, which reads
            ' guiKamoku.GuideData and guiHojo.GuideData to turn stored IDs into codes and names.
            guiKamoku.InitializeGuide()
            guiHojo.InitializeGuide()

            ' The grid's own Enter and Tab movement is switched off, except for cell moves on Tab;
            ' dgdAccountMapping_KeyDown takes over Tab and Enter through SetNextFocus.
            dgdAccountMapping.Controller.IsFocusMoveOnEnter = False
            dgdAccountMapping.Controller.IsMoveOnTab = False
            dgdAccountMapping.Controller.IsCellMoveOnTab = True

            'ReadOnly状態のセルの背景色を設定
            dgdAccountMapping.DisabledBackColor = SystemColors.Control

            ' 科目検索 のショートカットキー変更のため
            dgdAccountMapping.Shortcuts.Add(Keys.F4, New Integer() {-1})

            ' 口座一覧取得
            Dim result As ZaiFwFintechAccountListResultModel = fintechUILogic.GetAccountList(UserContext)

            ' An error result closes the form before the mapping table is touched, so nothing is
            ' merged and, with isFormLoadComplete still False, nothing is saved.
            If ZaiFtUiUtil.CheckReturnCode(UserContext, result.ReturnCode, result.ReturnMessage) Then
                Me.WindowState = FormWindowState.Minimized
                Me.Hide()
                Me.CloseMe()
                Exit Sub
            End If

            ' Merges the live list into the stored table, keyed by JimushoID, NaibuID and
            ' AccountID. For example, a stored row for account A with a kamoku set keeps its IsUse
            ' and kamoku/hojo IDs and only gets its name, IsActive, Sort and Modified refreshed,
            ' while a new account B is added with IsUse True and null kamoku, hojo and
            ' CaptureDate.
            For Each account As ZaiFwFintechAccount In result.Accounts
                Dim row As ZaiFintechMappingAccountData.M_ZaiFintechMappingAccountRow = accountData.M_ZaiFintechMappingAccount.FindByJimushoIDNaibuIDAccountID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, account.AccountID)
                If row Is Nothing Then
                    'なければ追加
                    Dim nRow As ZaiFintechMappingAccountData.M_ZaiFintechMappingAccountRow = accountData.M_ZaiFintechMappingAccount.NewM_ZaiFintechMappingAccountRow
                    nRow.JimushoID = UserContext.JimushoID
                    nRow.NaibuID = UserContext.Komonsaki.NaibuID
                    nRow.AccountID = account.AccountID
                    ' The name is cut with MidB(…, 1, 200) before it is stored, both here and in
                    ' the update branch.
                    nRow.AccountName = Framework.Library.Strings.MidB(account.AccountName, 1, 200)
                    ' IsActive is True only when Active equals 1; any other value hides the row
                    ' through the view filter set later.
                    nRow.IsActive = (account.Active = 1)
                    nRow.Sort = account.Sort
                    nRow.Modified = account.Modified
                    ' New accounts start as in use with no mapping, so unless the user enters a
                    ' kamoku code or clears IsUse, FormClosing asks about them.
                    nRow.IsUse = True
                    nRow.SetKamokuNaibuIDNull()
                    nRow.SetHojoNaibuIDNull()
                    nRow.SetCaptureDateNull()
                    accountData.M_ZaiFintechMappingAccount.AddM_ZaiFintechMappingAccountRow(nRow)
                Else
                    'あれば更新
                    row.AccountName = Framework.Library.Strings.MidB(account.AccountName, 1, 200)
                    row.IsActive = (account.Active = 1)
                    row.Sort = account.Sort
                    row.Modified = account.Modified
                End If
            Next

            'DBに残っているけど取得値に無い口座ならデータからは削除
            Dim removeList As List(Of ZaiFintechMappingAccountData.M_ZaiFintechMappingAccountRow) _
                = accountData.M_ZaiFintechMappingAccount.AsEnumerable().Where(Function(x) Not result.Accounts.Exists(Function(y) x.AccountID = y.AccountID)).ToList()

            ' Rows whose AccountID is absent from the live list are removed from the table. They
            ' were collected into a list first so the table is not changed while its rows are
            ' still being enumerated.
            For Each remove As ZaiFintechMappingAccountData.M_ZaiFintechMappingAccountRow In removeList
                accountData.M_ZaiFintechMappingAccount.RemoveM_ZaiFintechMappingAccountRow(remove)
            Next

            ' Shows the stored wallet IDs from info row 0; FormClosing reads them back from the
            ' control into the same row.
            uclWalletKamokuHojo.SetKamokuNaibuIDDBValue(fintechInfo.M_ZaiFintechInfo(0).NWalletKamokuNaibuID)
            uclWalletKamokuHojo.SetHojoNaibuIDDBValue(fintechInfo.M_ZaiFintechInfo(0).NWalletHojoNaibuID)

            dgdAccountMapping.Controller.ClearData()

            accountMappingView = accountData.M_ZaiFintechMappingAccount.DefaultView
            ' Only active accounts are shown, in ascending Sort order; because this view object
            ' becomes the data source, grid edits go to the underlying table rows.
            accountMappingView.RowFilter = "isActive = 1"
            accountMappingView.Sort = "Sort ASC"

            ' Redraw stays off while the grid is bound, its cells are initialized and every row's
            ' display columns are filled; it is turned back on just before the load completes.
            dgdAccountMapping.Redraw = False
            dgdAccountMapping.DataSource = accountMappingView
            dgdAccountMapping.Controller.InitCell()

            '科目・補助科目の表示内容を設定
            For mRow As Integer = 0 To dgdAccountMapping.MRows.Count - 1
                ' Stored rows hold only internal IDs, so each row's KamokuNaibuID is looked up by
                ' key in the guide data to get the code and name. SetKamoku receives isSetHojo
                ' False so it does not resolve the hojo from the HojoCode cell; the stored
                ' HojoNaibuID is resolved next instead.
                Dim kamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = guiKamoku.GuideData.M_ZaiKanjoKamoku.FindByJimushoIDNaibuIDKamokuNaibuID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, NullReplace.NInt(dgdAccountMapping.MRows(mRow).Item("KamokuNaibuID").Value))
                SetKamoku(mRow, kamokuRow, False)
                ' Only a numeric HojoNaibuID is looked up; otherwise the hojo cells stay as
                ' SetKamoku left them.
                If IsNumeric(dgdAccountMapping.MRows(mRow).Item("HojoNaibuID").Value) Then
                    Dim hojoRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow = guiHojo.GuideData.M_ZaiHojoKamoku.FindByJimushoIDNaibuIDKamokuNaibuIDHojoNaibuID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, NullReplace.NInt(dgdAccountMapping.MRows(mRow).Item("KamokuNaibuID").Value), NullReplace.NInt(dgdAccountMapping.MRows(mRow).Item("HojoNaibuID").Value))
                    SetHojoKamoku(mRow, kamokuRow, hojoRow)
                End If
            Next

            'カーソルは1行目に移動
            If dgdAccountMapping.MaxMRows = 0 Then
                ' With no active accounts the grid has no rows, so focus starts on the wallet
                ' control; otherwise it starts on row 0's KamokuCode cell.
                Me.ActiveControl = uclWalletKamokuHojo
            Else
                dgdAccountMapping.ActivePosition = New MPosition(0, ColumnKamokuCode, 0)
            End If

            dgdAccountMapping.Redraw = True

            ' Set only after every step has succeeded; FormClosing relies on it to decide whether
            ' to validate and save.
            isFormLoadComplete = True
        Catch ex As WebException
            ' ConnectFailure gets the server message, and every other WebException status gets the
            ' internet-settings message; both then close the form.
            If ex.Status = WebExceptionStatus.ConnectFailure Then
                UIUtil.ShowErrorMessage("スマート・インプット処理用サーバに接続できませんでした。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            Else
                UIUtil.ShowErrorMessage("インターネットに接続できませんでした。" + vbCrLf + "インターネット設定を確認した後に再度おこなってください。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            End If
            Me.WindowState = FormWindowState.Minimized
            Me.Hide()
            Me.CloseMe()
        Catch ex As Exception
            ' Any other exception during load also closes the form, and because isFormLoadComplete
            ' is still False, nothing is saved.
            UIUtil.ShowErrorMessage("画面起動時にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            Me.WindowState = FormWindowState.Minimized
            Me.Hide()
            Me.CloseMe()
        End Try

    End Sub

    ''' <summary>
    ''' 画面を閉じようとする時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiFtMappingAccountInput_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Turns validation back on for the checks in IsValid, replacing the Disable that the
            ' confirm button, F12, SF12 and WndProc set before the close started.
            AutoValidate = Windows.Forms.AutoValidate.EnablePreventFocusChange

            ' ロードが終わっていなかったら、処理を終了する
            If Not isFormLoadComplete Then
                ' Leaving without setting e.Cancel lets the close go ahead with no checks and no
                ' save.
                Exit Sub
            End If

            ' IsValid stops at the first invalid kamoku or hojo code, shows its message and moves
            ' the cursor there; the close is then cancelled so the user can correct the code.
            If Not IsValid() Then
                '入力内容が不正な場合はキャンセル
                e.Cancel = True
                Exit Sub
            End If

            '勘定科目未設定の口座があったら確認
            Dim active As Boolean = False
            ' Rows are checked by grid index up to MaxMRows - 1, so only the active rows shown
            ' through the view are covered.
            Dim i As Integer = 0
            For i = 0 To dgdAccountMapping.MaxMRows - 1
                '使用がtrueで勘定科目コード未入力の場合、未設定を確認
                If NullReplace.NBool(dgdAccountMapping(i, "IsUse").Value) AndAlso String.IsNullOrEmpty(dgdAccountMapping(i, "KamokuCode").Text.Trim) Then
                    ' Only the first in-use row without a kamoku code is asked about. Yes cancels
                    ' the close and puts the cursor on that row's KamokuCode cell; No sets active
                    ' and skips the remaining rows and the wallet check. For example, with rows 0
                    ' and 2 unmapped, answering No on row 0 lets the close proceed with both
                    ' unmapped.
                    If UIUtil.ShowMessage(UserContext, "Zai_Con_FinancialNoMapping", "", "", "", "", "", "") = Windows.Forms.DialogResult.Yes Then
                        dgdAccountMapping.ActivePosition = New MPosition(i, ColumnKamokuCode, 0)
                        dgdAccountMapping.Focus()
                        e.Cancel = True
                        Exit Sub
                    Else
                        active = True
                        Exit For
                    End If
                End If
            Next

            '現金科目が入力されていなかった場合確認
            If Not active AndAlso IsDBNull(uclWalletKamokuHojo.GetKamokuNaibuIDDBValue()) Then
                ' Reached only when no unmapped row was accepted with No; an empty wallet kamoku
                ' asks the same question, and Yes moves focus to the wallet control and cancels
                ' the close.
                If UIUtil.ShowMessage(UserContext, "Zai_Con_FinancialNoMapping", "", "", "", "", "", "") = Windows.Forms.DialogResult.Yes Then
                    uclWalletKamokuHojo.Focus()
                    e.Cancel = True
                    Exit Sub
                End If
            End If

            'Enter抜けしていない場合に値を反映
            dgdAccountMapping.UpdateData()

            ' UpdateData above pushes any value still being edited into accountData before the
            ' save; here the wallet kamoku and hojo IDs are copied from the control into info row
            ' 0, replacing what Load put there.
            fintechInfo.M_ZaiFintechInfo(0).NWalletKamokuNaibuID = uclWalletKamokuHojo.GetKamokuNaibuIDDBValue
            fintechInfo.M_ZaiFintechInfo(0).NWalletHojoNaibuID = uclWalletKamokuHojo.GetHojoNaibuIDDBValue2

            Dim dl As New ServiceGateway.ZaiFtFintechBusinessLogicGW
            ' Runs on every close that passed the checks, including F12, SF12 and the window close
            ' box. An exception here is reported and cancels the close.
            dl.SetAccountData(UserContext, accountData, fintechInfo)

        Catch ex As Exception
            ' A failure in the checks or the save cancels the close, so the form stays open with
            ' its edits.
            UIUtil.ShowErrorMessage("画面終了中にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            e.Cancel = True
        End Try

    End Sub
    ''' <summary>
    '''   終了時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub frmZaiFtMappingAccountInput_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Runs after every close, including one after a failed load; ReleaseExclusion pairs with
        ' the SetExclusion call in Load.
        Try
            ' 排他制御情報を解除
            ReleaseExclusion()

            ' ロジックのインスタンスを開放
            fintechUILogic = Nothing

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了時にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' Drops the form's references once it is disposed. accountData and fintechInfo are Nothing
    ''' when Load stopped before the data fetch; Clear then throws, the catch ignores the exception
    ''' and the lines after it are skipped.
    ''' </summary>
    Private Sub frmZaiFtMappingAccountInput_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        Try
            furigana = Nothing
            accountMappingView = Nothing

            accountData.Clear()
            accountData = Nothing

            fintechInfo.Clear()
            fintechInfo = Nothing

        Catch ex As Exception

        End Try
    End Sub

#End Region

#Region "Button Event"
    Private Sub btnBaseAffirmation_Click(sender As Object, e As EventArgs) _
                                         Handles btnBaseAffirmation.Click
        Try
            ' Closes with automatic validation off; the checks and the save then take place in
            ' FormClosing, which switches validation back on.
            Me.AutoValidate = Windows.Forms.AutoValidate.Disable
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタン処理時にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region


#Region "Function Button Event"

    ''' <summary>
    ''' ガイド表示（F4）キーを押下時処理
    ''' </summary>
    Private Sub uclBaseFunction_F4KeyDown() Handles uclBaseFunction.F4KeyDown
        Try
            ' F4Enabled is set by SetFunctionState and is true only in the grid's kamoku and hojo
            ' code columns. DispGuide(False) opens the guide even when the cell already has text,
            ' unlike the automatic opening on cell entry.
            If uclBaseFunction.F4Enabled = False Then
                Exit Sub
            End If
            DispGuide(False)
            SetFunctionState()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F4：ガイド表示処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 確認（F10）キーを押下時処理
    ''' </summary>
    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        Try
            ' F10 goes through the button's click, so it behaves exactly like the confirm button.
            btnBaseAffirmation.PerformClick()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F10:確認時にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' 終了（F12）キーを押下時処理
    ''' </summary>
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            ' F12 closes the same way as the confirm button, so it also validates and saves
            ' through FormClosing.
            Me.AutoValidate = Windows.Forms.AutoValidate.Disable
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12:終了時にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub


    ''' <summary>
    ''' ガイド前進（SF2）キーを押下時処理
    ''' </summary>
    Private Sub uclBaseFunction_SF2KeyDown() Handles uclBaseFunction.SF2KeyDown
        Try
            If uclBaseFunction.SF2Enabled = False Then
                Exit Sub
            End If
            ' Both guides are checked, and whichever is open scrolls forward a page.
            If guiKamoku.IsShowGuide() Then
                guiKamoku.PageScroll(True)
            End If
            If guiHojo.IsShowGuide() Then
                guiHojo.PageScroll(True)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF2：案内前進処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' ガイド後退（SF3）キーを押下時処理
    ''' </summary>
    Private Sub uclBaseFunction_SF3KeyDown() Handles uclBaseFunction.SF3KeyDown
        Try
            If uclBaseFunction.SF3Enabled = False Then
                Exit Sub
            End If

            If guiKamoku.IsShowGuide() Then
                guiKamoku.PageScroll(False)
            End If
            If guiHojo.IsShowGuide() Then
                guiHojo.PageScroll(False)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF3：案内後退処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 明細前進（SF6）キーを押下時処理
    ''' </summary>
    Private Sub uclBaseFunction_SF6KeyDown() Handles uclBaseFunction.SF6KeyDown

        Try
            ' SF6 and SF7 are enabled by SetFunctionState only while the grid has focus.
            If uclBaseFunction.SF6Enabled = False Then
                Exit Sub
            End If

            dgdAccountMapping.Controller.PageScroll(True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF6:明細前進実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub
    ''' <summary>
    ''' 明細後退（SF7）キーを押下時処理
    ''' </summary>
    Private Sub uclBaseFunction_SF7KeyDown() Handles uclBaseFunction.SF7KeyDown
        Try
            If uclBaseFunction.SF7Enabled = False Then
                Exit Sub
            End If

            dgdAccountMapping.Controller.PageScroll(False)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF7:明細後退実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    ''' <summary>
    ''' 全終了（SF12）キーを押下時処理
    ''' </summary>
    Private Sub uclBaseFunction_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
        Try
            ' Validation is switched off before AllClose, as for the single-form close keys.
            Me.AutoValidate = Windows.Forms.AutoValidate.Disable
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12:全終了実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "Multi Row Sheet Events"
    Private Sub dgdAccountMapping_Enter(sender As Object, e As EventArgs) Handles dgdAccountMapping.Enter
        Try
            ' enter 抜けの場合は、 科目検索ができるので、一時的に科目検索のショートカットキーを変更
            dgdAccountMapping.Shortcuts.Remove(Keys.F4)


            ' On entering the grid, a guide opens only when the active cell is a kamoku or hojo
            ' code cell and is empty; SetFunctionState then updates the function keys for the new
            ' position.
            DispGuide(True)
            SetFunctionState()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("口座一覧の移動時にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub dgdAccountMapping_Leave(sender As Object, e As EventArgs) Handles dgdAccountMapping.Leave
        Try
            ' Leave resolves the active code cell into its name and ID columns without the
            ' validity check that LeaveCell makes, then closes that column's guide.
            Select Case dgdAccountMapping.ActivePosition.Column
                Case ColumnKamokuCode
                    'tabキーでセルを移動する場合
                    Call SetKamoku(dgdAccountMapping.ActiveMRowIndex, dgdAccountMapping.ActiveCell)
                    'フォーカスが外れた時にガイド非表示
                    If Me.guiKamoku.IsShowGuide Then
                        Me.guiKamoku.DeleteGuide()
                    End If
                Case ColumnHojoCode
                    Call SetHojoKamoku(dgdAccountMapping.ActiveMRowIndex, dgdAccountMapping.ActiveCell)
                    'フォーカスが外れた時にガイド非表示
                    If Me.guiHojo.IsShowGuide Then
                        Me.guiHojo.DeleteGuide()
                    End If
            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage("口座一覧の移動時にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub dgdAccountMapping_EnteredCell(sender As Object, e As EventArgs) Handles dgdAccountMapping.EnteredCell
        Try
            'ソートされている列上でのエンターの押下時に再検索してしまう事を防ぐため
            '一時的に科目検索のショートカットキーを変更
            dgdAccountMapping.Shortcuts.Remove(Keys.F4)

            'セルを移動したらIMEモードをOFFに
            dgdAccountMapping.ActiveCell.ImeMode = Windows.Forms.ImeMode.Disable


            '値が空ならガイドを表示
            DispGuide(True)
            SetFunctionState()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("口座一覧の移動時にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub dgdAccountMapping_LeaveCell(sender As Object, e As MLeaveCellEventArgs) Handles dgdAccountMapping.LeaveCell

        Try

            Select Case dgdAccountMapping.ActivePosition.Column
                Case ColumnKamokuCode
                    ' An invalid kamoku code shows the error and cancels the move, so the cursor
                    ' stays in the cell. A valid or blank code is resolved, and through
                    ' SetKamoku's default isSetHojo the row's hojo is resolved again against the
                    ' new kamoku.
                    If Not IsValidKamokuCode(dgdAccountMapping.ActiveCell) Then
                        UIUtil.ShowMessage(Me.UserContext, "Zai_Err_KamokuCode", "", "", "", "", "", "")
                        e.Cancel = True
                    Else
                        Call SetKamoku(dgdAccountMapping.ActiveMRowIndex, dgdAccountMapping.ActiveCell)
                        'フォーカスが外れた時にガイド非表示
                        If Me.guiKamoku.IsShowGuide Then
                            Me.guiKamoku.DeleteGuide()
                            dgdAccountMapping.ActiveCell.ImeMode = Windows.Forms.ImeMode.Disable
                        End If
                    End If
                Case ColumnHojoCode
                    ' Hojo codes are checked against the row's kamoku; a blank hojo, or a kamoku
                    ' that has no hojo, passes.
                    If Not IsValidHojoCode(dgdAccountMapping.ActiveMRowIndex, dgdAccountMapping.ActiveCell) Then
                        UIUtil.ShowMessage(Me.UserContext, "Zai_Err_HojoCode", "", "", "", "", "", "")
                        e.Cancel = True
                    Else
                        Call SetHojoKamoku(dgdAccountMapping.ActiveMRowIndex, dgdAccountMapping.ActiveCell)
                        'フォーカスが外れた時にガイド非表示
                        If Me.guiHojo.IsShowGuide Then
                            Me.guiHojo.DeleteGuide()
                            dgdAccountMapping.ActiveCell.ImeMode = Windows.Forms.ImeMode.Disable
                        End If
                    End If
            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage("項目移動時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub dgdAccountMapping_KeyDown(sender As Object, e As KeyEventArgs) Handles dgdAccountMapping.KeyDown
        Try
            ' Tab and Enter are taken over here: e.Handled stops the grid's own movement, and
            ' SetNextFocus chooses the target, moving backward when Shift is held.
            Select Case e.KeyCode
                Case Keys.Tab, Keys.Enter
                    Dim returnValue As DataSet
                    Select Case dgdAccountMapping.ActivePosition.Column
                        Case ColumnKamokuCode
                            'ガイド表示中に選択されたら
                            If Me.guiKamoku.IsShowGuide() Then
                                ' Closing the guide returns its selection; without Shift, the
                                ' first selected row's Code becomes the cell value. With Shift the
                                ' guide still closes, but the typed value stays.
                                returnValue = Me.guiKamoku.DeleteGuide()
                                If Control.ModifierKeys <> Keys.Shift Then
                                    If Not returnValue Is Nothing Then
                                        dgdAccountMapping.ActiveCell.Value = NullReplace.NStr(returnValue.Tables(0).Rows(0)("Code"))
                                    End If
                                End If
                                dgdAccountMapping.ActiveCell.ImeMode = Windows.Forms.ImeMode.Disable
                            End If
                            ' Runs whether or not a guide was open, so a typed code fills its name
                            ' and ID columns before SetNextFocus moves the cursor.
                            Call SetKamoku(dgdAccountMapping.ActiveMRowIndex, dgdAccountMapping.ActiveCell)

                            SetNextFocus(Not e.Shift, Me.ActiveControl)
                            e.Handled = True
                            Exit Sub
                        Case ColumnHojoCode
                            'ガイド表示中に選択されたら
                            If guiHojo.IsShowGuide() Then
                                returnValue = Me.guiHojo.DeleteGuide()
                                If Control.ModifierKeys <> Keys.Shift Then
                                    If Not returnValue Is Nothing Then
                                        dgdAccountMapping.ActiveCell.Value = NullReplace.NStr(returnValue.Tables(0).Rows(0)("Code"))
                                    End If
                                End If
                                dgdAccountMapping.ActiveCell.ImeMode = Windows.Forms.ImeMode.Disable
                            End If
                            Call SetHojoKamoku(dgdAccountMapping.ActiveMRowIndex, dgdAccountMapping.ActiveCell)

                            SetNextFocus(Not e.Shift, Me.ActiveControl)
                            e.Handled = True
                            Exit Sub
                        Case Else
                            ' Other columns also move through SetNextFocus; for columns other than
                            ' IsUse and the two code columns, SetNextFocus has no case, so the key
                            ' is consumed without moving the cursor.
                            SetNextFocus(Not e.Shift, Me.ActiveControl)
                            e.Handled = True
                            Exit Sub
                    End Select
                Case Keys.F4
                    ' F4 without Shift in a code column is marked handled, so the grid does not
                    ' process it further.
                    If Control.ModifierKeys <> Keys.Shift Then
                        '科目or補助科目の場合
                        If dgdAccountMapping.ActivePosition.Column = ColumnKamokuCode OrElse dgdAccountMapping.ActivePosition.Column = ColumnHojoCode Then
                            e.Handled = True
                        End If
                    End If
            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage("キー押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' マウスホイール操作時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgdAccountMapping_MouseWheel(sender As Object, e As MouseEventArgs) Handles dgdAccountMapping.MouseWheel
        Try
            ' The wheel delta is passed to UIUtil.MouseWheelScroll together with the grid as
            ' sender.
            UIUtil.MouseWheelScroll(sender, e.Delta)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("マウスホイールのスクロール処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' シートのサイズ変更時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgdAccountMapping_Resize(sender As Object, e As EventArgs) Handles dgdAccountMapping.Resize
        Try
            If DesignMode Then
                Return
            End If
            'ウインドウのサイズを合わせた調整

            ResizeMapping()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("シートのサイズ変更時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

    Private Sub uclWalletKamokuHojo_Enter(sender As Object, e As EventArgs) Handles uclWalletKamokuHojo.Enter
        Try
            ' SetFunctionState turns SF2/SF3 on and the grid-only keys off while the wallet
            ' control has focus.
            SetFunctionState()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("現金科目の指定に移動する際にエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub uclWalletKamokuHojo_KamokuKeyExit(sender As Object, e As KeyExitEventArgs) Handles uclWalletKamokuHojo.KamokuKeyExit
        Try
            ' Only exit key code 4 is handled. Focus then moves backward through SetNextFocus,
            ' which, because the control is not the grid, first sets the grid cursor to the last
            ' row's hojo cell when that cell is enabled, or else to its kamoku cell.
            If e.Key = 4 Then
                SetNextFocus(False, uclWalletKamokuHojo)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("現金科目の指定でのフォーカス移動時にエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub uclWalletKamokuHojo_KeyDown(sender As Object, e As KeyEventArgs) Handles uclWalletKamokuHojo.KeyDown
        Try
            ' Any key in the wallet control clears its error display.
            uclWalletKamokuHojo.ClearError()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("現金科目の指定でのキー押下時にエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub btnBaseAffirmation_Enter(sender As Object, e As EventArgs) Handles btnBaseAffirmation.Enter
        Try
            SetFunctionState()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタンへ移動する際にエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub furigana_ResultString(sender As Object, e As GrapeCity.Win.ElTabelle.ResultStringEventArgs) Handles furigana.ResultString
        Try
            ' The cell text is cleared before the reading is passed to the guide search for the
            ' current column, so the IME result is not left in the code cell.
            dgdAccountMapping.ActiveCell.Text = String.Empty
            If dgdAccountMapping.ActivePosition.Column = ColumnKamokuCode Then
                guiKamoku.SearchGuide(e.ReadString)
            ElseIf dgdAccountMapping.ActivePosition.Column = ColumnHojoCode Then
                guiHojo.SearchGuide(e.ReadString)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("フリガナ検索時にエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub guiKamoku_GuideClose(selectData As DataSet, isOKClose As Boolean) Handles guiKamoku.GuideClose
        Try
            ' Nothing is done when the grid has no active cell. Otherwise IME goes off and
            ' furigana is detached; an OK close writes the first column of the first selected row
            ' into the cell, resolves it and moves the cursor forward, while a cancel leaves the
            ' cell as it is.
            If dgdAccountMapping.ActiveCell Is Nothing Then
                Return
            End If
            dgdAccountMapping.ActiveCell.ImeMode = Windows.Forms.ImeMode.Disable
            furigana = Nothing

            If isOKClose Then
                dgdAccountMapping.ActiveCell.Value = NullReplace.NStr(selectData.Tables(0).Rows(0)(0))
                Call SetKamoku(dgdAccountMapping.ActiveMRowIndex, dgdAccountMapping.ActiveCell)
                Call SetNextFocus(True, Me.ActiveControl)
            End If
            SetFunctionState()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ガイド終了時に行う処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as guiKamoku_GuideClose, but the selection is resolved into the hojo columns.
    ''' </summary>
    Private Sub guiHojo_GuideClose(selectData As DataSet, isOKClose As Boolean) Handles guiHojo.GuideClose
        Try
            If dgdAccountMapping.ActiveCell Is Nothing Then
                Return
            End If
            dgdAccountMapping.ActiveCell.ImeMode = Windows.Forms.ImeMode.Disable
            furigana = Nothing
            If isOKClose Then
                dgdAccountMapping.ActiveCell.Value = NullReplace.NStr(selectData.Tables(0).Rows(0)(0))
                Call SetHojoKamoku(dgdAccountMapping.ActiveMRowIndex, dgdAccountMapping.ActiveCell)
                Call SetNextFocus(True, Me.ActiveControl)
            End If
            SetFunctionState()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ガイド終了時に行う処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' IDとパスワードが設定済みか
    ''' </summary>
    ''' <returns>
    ''' True:なし
    ''' False:あり
    ''' </returns>
    ''' <remarks></remarks>
    Private Function CheckJalnorexID() As Boolean
        ' ログインを取得
        Dim resultModel As ZaiFwFintechResultModel = fintechUILogic.GetLogin(UserContext)
        ' ログインできない場合
        If resultModel.ReturnCode <> "00" Then
            ' Any return code other than "00" counts as not logged in, which the caller treats as
            ' a failure.
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' 列の次の移動先を設定
    ''' </summary>
    ''' <param name="isForward"></param>
    Private Sub SetNextFocus(ByVal isForward As Boolean, ctrl As Control)
        ' currentColumnIndex stays 0 and is passed as the third MPosition argument in every
        ' position built here.
        Dim currentMRowIndex = dgdAccountMapping.ActivePosition.MRow
        Dim currentColumnIndex = 0
        Dim add As Integer
        ' With no grid rows there is no cell to land on, so focus simply moves to the next control
        ' in the chosen direction.
        If dgdAccountMapping.MaxMRows = 0 Then
            SelectNextControl(ctrl, isForward, True, True, True)
            Exit Sub
        End If

        'フォーカスはシート以外にいて、シートが存在する場合は「Enter」or「Tab」でのシート遷移

        If ctrl IsNot dgdAccountMapping Then
            ' Entering the grid from another control: forward sets the cursor to row 0, column 0
            ' (IsUse); backward sets it to the last row's hojo cell when that cell is enabled, or
            ' else to its kamoku cell. The position is set before SelectNextControl, so the cursor
            ' is already in place if focus reaches the grid.
            If isForward Then

                dgdAccountMapping.ActivePosition = New MPosition(0, 0, currentColumnIndex)
            Else
                Dim lastRow As Integer = dgdAccountMapping.MaxMRows - 1
                If dgdAccountMapping(lastRow, "HojoCode").Enabled Then
                    dgdAccountMapping.ActivePosition = New MPosition(lastRow, ColumnHojoCode, currentColumnIndex)
                Else
                    dgdAccountMapping.ActivePosition = New MPosition(lastRow, ColumnKamokuCode, currentColumnIndex)
                End If
            End If
            SelectNextControl(ctrl, isForward, True, True, True)
            Exit Sub
        End If


        ' Inside the grid, forward steps through IsUse, KamokuCode, HojoCode (only if enabled) and
        ' then the next row's IsUse. For example, with 3 rows, HojoCode on row 1 goes to (2,
        ' IsUse); on row 2, the last row, a valid code sends focus to the next control, and an
        ' invalid one shows the error and leaves the cursor in place.
        If isForward Then
            Select Case dgdAccountMapping.ActivePosition.Column
                Case ColumnIsUse
                    dgdAccountMapping.ActivePosition = New MPosition(currentMRowIndex, ColumnKamokuCode, currentColumnIndex)
                Case ColumnKamokuCode
                    If dgdAccountMapping.Item(currentMRowIndex, "HojoCode").Enabled Then
                        dgdAccountMapping.ActivePosition = New MPosition(currentMRowIndex, ColumnHojoCode, currentColumnIndex)
                    Else
                        '最終行以外なら次の行に移動
                        If currentMRowIndex <> dgdAccountMapping.MaxMRows - 1 Then
                            dgdAccountMapping.ActivePosition = New MPosition(currentMRowIndex + 1, ColumnIsUse, currentColumnIndex)
                        Else
                            If IsValidKamokuCode(dgdAccountMapping.ActiveCell) Then
                                SelectNextControl(Me.ActiveControl, isForward, True, True, True)
                            Else
                                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_KamokuCode", "", "", "", "", "", "")
                            End If
                        End If
                    End If
                Case ColumnHojoCode
                    If currentMRowIndex <> dgdAccountMapping.MaxMRows - 1 Then
                        dgdAccountMapping.ActivePosition = New MPosition(currentMRowIndex + 1, ColumnIsUse, currentColumnIndex)
                    Else
                        If IsValidHojoCode(currentMRowIndex, dgdAccountMapping.ActiveCell) Then
                            SelectNextControl(Me.ActiveControl, isForward, True, True, True)
                        Else
                            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_HojoCode", "", "", "", "", "", "")
                        End If
                    End If
            End Select
        Else
            ' Backward mirrors forward: HojoCode goes to KamokuCode, KamokuCode goes to IsUse, and
            ' IsUse goes to the previous row's HojoCode, or to its KamokuCode when hojo is
            ' disabled there; IsUse on row 0 leaves the grid.
            Select Case dgdAccountMapping.ActivePosition.Column
                Case ColumnIsUse
                    If currentMRowIndex = 0 Then
                        'シート以外にフォーカスを移動

                        SelectNextControl(Me.ActiveControl, isForward, True, True, True)
                    Else
                        add = currentMRowIndex - 1
                        If dgdAccountMapping.Item(add, "HojoCode").Enabled Then
                            dgdAccountMapping.ActivePosition = New MPosition(add, ColumnHojoCode, currentColumnIndex)
                        Else
                            dgdAccountMapping.ActivePosition = New MPosition(add, ColumnKamokuCode, currentColumnIndex)
                        End If
                    End If
                Case ColumnKamokuCode
                    dgdAccountMapping.ActivePosition = New MPosition(currentMRowIndex, ColumnIsUse, currentColumnIndex)
                Case ColumnHojoCode
                    dgdAccountMapping.ActivePosition = New MPosition(currentMRowIndex, ColumnKamokuCode, currentColumnIndex)
            End Select

        End If
    End Sub

    ''' <summary>
    ''' 科目を設定
    ''' </summary>
    ''' <param name="kamokuCodeCell"></param>
    Private Sub SetKamoku(ByVal mRow As Integer, ByVal kamokuCodeCell As GrapeCity.Win.ElTabelle.MCell, Optional ByVal isSetHojo As Boolean = True)
        ' The cell value is resolved by number through GetKamokuRow, which only returns kamoku
        ' whose ShiyoKbn is "1".
        SetKamoku(mRow, GetKamokuRow(NullReplace.NInt(kamokuCodeCell.Value)), isSetHojo)
    End Sub
    ''' <summary>
    ''' Load passes isSetHojo False because it resolves the hojo from stored IDs, and IsValid passes
    ''' False because it calls SetHojoKamoku itself right afterwards.
    ''' </summary>
    Private Sub SetKamoku(ByVal mRow As Integer, ByVal kamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow, Optional ByVal isSetHojo As Boolean = True)
        ' A missing or unused kamoku clears the name, the ID and all hojo cells and disables hojo
        ' input, but leaves the typed KamokuCode in place; IsValidKamokuCode decides whether that
        ' code is accepted.
        If kamokuRow Is Nothing OrElse kamokuRow.ShiyoKbn <> "1" Then

            dgdAccountMapping.MRows(mRow).Item("KamokuName").Value = DBNull.Value
            dgdAccountMapping.MRows(mRow).Item("KamokuNaibuID").Value = DBNull.Value
            dgdAccountMapping.MRows(mRow).Item("HojoCode").Value = DBNull.Value
            dgdAccountMapping.MRows(mRow).Item("HojoName").Value = DBNull.Value
            dgdAccountMapping.MRows(mRow).Item("HojoNaibuID").Value = DBNull.Value

            dgdAccountMapping.MRows(mRow).Item("HojoCode").Enabled = False
            dgdAccountMapping.MRows(mRow).Item("HojoName").Enabled = False
        Else

            ' The code is written back from the matched row, so the cell holds the code as the
            ' guide data has it.
            dgdAccountMapping.MRows(mRow).Item("KamokuCode").Value = kamokuRow.KamokuCode
            dgdAccountMapping.MRows(mRow).Item("KamokuName").Value = kamokuRow.HyojiName
            dgdAccountMapping.MRows(mRow).Item("KamokuNaibuID").Value = kamokuRow.KamokuNaibuID

            ' Hojo input follows the kamoku's HojoShiyoKbn. When it is false, the hojo columns are
            ' cleared; when it is true and isSetHojo is set, the current HojoCode text is resolved
            ' again against the new kamoku, so a hojo code that does not belong to that kamoku
            ' keeps its text but loses its name and ID.
            dgdAccountMapping.MRows(mRow).Item("HojoCode").Enabled = kamokuRow.HojoShiyoKbn
            dgdAccountMapping.MRows(mRow).Item("HojoName").Enabled = kamokuRow.HojoShiyoKbn

            '補助科目を使用しない場合、情報をクリア
            If kamokuRow.HojoShiyoKbn = False Then
                dgdAccountMapping.MRows(mRow).Item("HojoCode").Value = DBNull.Value
                dgdAccountMapping.MRows(mRow).Item("HojoName").Value = DBNull.Value
                dgdAccountMapping.MRows(mRow).Item("HojoNaibuID").Value = DBNull.Value
            ElseIf isSetHojo = True Then
                ' 補助科目を再設定
                Call SetHojoKamoku(mRow, dgdAccountMapping.Item(mRow, "HojoCode"))
            End If
        End If
    End Sub

    ''' <summary>
    ''' 補助科目を設定
    ''' </summary>
    '''<param name="mRow"></param>
    ''' <param name="hojoCodeCell"></param>
    Private Sub SetHojoKamoku(ByVal mRow As Integer, ByVal hojoCodeCell As GrapeCity.Win.ElTabelle.MCell)
        ' The kamoku comes from the row's KamokuCode cell rather than from a parameter, so a hojo
        ' code is always resolved against that row's current kamoku.
        Dim kamokuCodeCell As MCell = dgdAccountMapping.Item(mRow, "KamokuCode")
        SetHojoKamoku(mRow, GetKamokuRow(NullReplace.NInt(kamokuCodeCell.Value)), GetHojoRow(NullReplace.NInt(kamokuCodeCell.Value), NullReplace.NStr(hojoCodeCell.Text)))
    End Sub
    Private Sub SetHojoKamoku(ByVal mRow As Integer, ByVal kamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow, ByVal hojoRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow)
        ' With no usable kamoku the hojo cells are left untouched; SetKamoku clears and disables
        ' them in that case.
        If kamokuRow Is Nothing OrElse kamokuRow.ShiyoKbn <> "1" Then

            Exit Sub
        End If
        ' An unknown hojo code keeps its text but loses its name and internal ID, so no earlier
        ' HojoNaibuID stays in the row.
        If hojoRow Is Nothing Then
            dgdAccountMapping.MRows(mRow).Item("HojoName").Value = DBNull.Value
            dgdAccountMapping.MRows(mRow).Item("HojoNaibuID").Value = DBNull.Value
            Exit Sub
        End If
        ' Hojo values are written only for a kamoku that uses hojo.
        If kamokuRow.HojoShiyoKbn Then
            dgdAccountMapping.MRows(mRow).Item("HojoCode").Value = hojoRow.HojoCode
            dgdAccountMapping.MRows(mRow).Item("HojoName").Value = hojoRow.HyojiName
            dgdAccountMapping.MRows(mRow).Item("HojoNaibuID").Value = hojoRow.HojoNaibuID
        End If
    End Sub


    ''' <summary>
    ''' 画面の内容が妥当か判定
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsValid() As Boolean
        ' When a grid cell is being edited, ProcessCellInput commits it first so the checks below
        ' see the typed value.
        If Me.ActiveControl Is dgdAccountMapping Then
            dgdAccountMapping.KeyAction(MKeyAction.ProcessCellInput)
        End If

        ' Rows are checked in grid order; the first bad kamoku or hojo code stops the check, with
        ' its message shown and the cursor placed on that cell. Each valid row is resolved again,
        ' which refreshes its name and ID columns before the save.
        For mRow = 0 To dgdAccountMapping.MaxMRows - 1
            If Not IsValidKamokuCode(mRow) Then
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_KamokuCode", "", "", "", "", "", "")
                dgdAccountMapping.ActivePosition = New MPosition(mRow, ColumnKamokuCode, 0)
                dgdAccountMapping.Focus()
                Return False
            Else
                Call SetKamoku(mRow, dgdAccountMapping(mRow, "KamokuCode"), False)
            End If

            If Not IsValidHojoCode(mRow) Then
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_HojoCode", "", "", "", "", "", "")
                dgdAccountMapping.ActivePosition = New MPosition(mRow, ColumnHojoCode, 0)
                dgdAccountMapping.Focus()
                Return False
            Else
                Call SetHojoKamoku(mRow, dgdAccountMapping(mRow, "HojoCode"))
            End If
        Next

        ' Finally, the form's own Validate must also succeed.
        If Not Validate() Then
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' 科目の入力チェック
    ''' </summary>
    ''' <param name="kamokuCodeCell"></param>
    ''' <returns></returns>
    Private Function IsValidKamokuCode(ByVal kamokuCodeCell As MCell) As Boolean
        ' A blank code, even one of spaces only, is valid and means no mapping; a non-blank code
        ' is valid only when guiKamoku.GetKamokuNaibuID does not return -1.
        If String.IsNullOrEmpty(kamokuCodeCell.Text.Trim) Then
            Return True
        End If

        If guiKamoku.GetKamokuNaibuID(NullReplace.NInt(kamokuCodeCell.Value)) = -1 Then
            Return False
        End If

        Return True
    End Function
    Private Function IsValidKamokuCode(mRow As Integer) As Boolean
        Dim kamokuCodeCell As MCell = dgdAccountMapping(mRow, "KamokuCode")
        Return IsValidKamokuCode(kamokuCodeCell)
    End Function

    ''' <summary>
    ''' 補助科目の入力チェック
    ''' </summary>
    ''' <param name="mRow"></param>
    ''' <param name="hojoCodeCell"></param>
    ''' <returns></returns>
    Private Function IsValidHojoCode(ByVal mRow As Integer, ByVal hojoCodeCell As MCell) As Boolean
        Dim kamokuCodeCell As MCell = dgdAccountMapping(mRow, "KamokuCode")

        ' A blank kamoku makes any hojo valid, because SetKamoku clears the hojo columns for it.
        If String.IsNullOrEmpty(kamokuCodeCell.Text.Trim) Then
            Return True
        End If

        ' The hojo text is tested without Trim, so a code of spaces only is not treated as blank
        ' and goes on to the lookup.
        If String.IsNullOrEmpty(hojoCodeCell.Text) Then
            Return True
        End If

        Dim kamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = GetKamokuRow(NullReplace.NInt(kamokuCodeCell.Value))
        ' A kamoku that is unknown or does not use hojo also passes; SetKamoku clears its hojo
        ' columns.
        If kamokuRow Is Nothing OrElse Not kamokuRow.HojoShiyoKbn Then
            Return True

        End If

        ' Otherwise the hojo code must exist under that kamoku in the hojo guide data.
        Dim hojoRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow = GetHojoRow(kamokuRow.KamokuCode, NullReplace.NStr(hojoCodeCell.Text))
        If hojoRow Is Nothing Then
            Return False
        End If

        Return True
    End Function
    Private Function IsValidHojoCode(mRow As Integer) As Boolean
        Dim hojoCodeCell As MCell = dgdAccountMapping(mRow, "HojoCode")
        Return IsValidHojoCode(mRow, hojoCodeCell)
    End Function

    Private Function GetKamokuRow(ByVal kamokuCode As Integer) As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        ' Linear search of the kamoku guide data for the first row whose ShiyoKbn is "1" and whose
        ' KamokuCode, read through NullReplace.NInt, equals the given code; returns Nothing when
        ' no row matches.
        Return guiKamoku.GuideData.M_ZaiKanjoKamoku.AsEnumerable().FirstOrDefault(Function(x As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow) NullReplace.NStr(x("ShiyoKbn")) = "1" AndAlso NullReplace.NInt(x("KamokuCode")) = kamokuCode)
    End Function


    Private Function GetHojoRow(ByVal kamokuCode As Integer, ByVal hojoCode As String) As ZaiHojoKamokuData.M_ZaiHojoKamokuRow
        Dim kamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = GetKamokuRow(kamokuCode)

        ' No lookup is made without a usable kamoku or with an empty hojo code.
        If Not kamokuRow Is Nothing AndAlso kamokuRow.ShiyoKbn = "1" AndAlso hojoCode <> String.Empty Then
            ' Single quotes in the code are doubled so the DataTable.Select filter stays well
            ' formed; for example, A'1 becomes HojoCode='A''1'. The first match is returned.
            Dim hojoRows As ZaiHojoKamokuData.M_ZaiHojoKamokuRow() = guiHojo.GuideData.M_ZaiHojoKamoku.Select(String.Format("KamokuNaibuID={0} and HojoCode='{1}'", kamokuRow.KamokuNaibuID, hojoCode.Replace("'", "''")))
            If hojoRows.Length = 0 Then
                Return Nothing
            Else
                Return hojoRows(0)
            End If
        End If
        Return Nothing

    End Function

    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        Dim ret As Boolean

        Try
            ' Tab on the confirm button is routed through SetNextFocus, which sets the grid cursor
            ' to row 0 before moving focus on. Shift+Tab or Shift+Enter on the wallet control goes
            ' backward toward the grid's last row. Returning True consumes the key.
            If Me.ActiveControl Is btnBaseAffirmation Then
                If keyData = Keys.Tab Then
                    SetNextFocus(True, Me.ActiveControl)
                    Return True
                End If
            ElseIf Me.ActiveControl Is uclWalletKamokuHojo Then
                If keyData = (Keys.Shift Or Keys.Tab) OrElse keyData = (Keys.Shift Or Keys.Enter) Then
                    SetNextFocus(False, Me.ActiveControl)
                    Return True
                End If
            End If

            ret = MyBase.ProcessDialogKey(keyData)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面でキーを押下した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            ' An exception reports the error and returns True, so the key is treated as handled.
            ret = True
        End Try

        Return ret


    End Function

    ''' <summary>
    ''' window message process
    ''' </summary>
    ''' <param name="m"></param>
    ''' <remarks></remarks>
    Protected Overrides Sub WndProc(ByRef m As Message)

        ' Only a close from the system menu or close box turns validation off here; the message is
        ' then passed on unchanged, so the normal close and FormClosing follow.
        If m.Msg = WM_SYSCOMMAND Then
            If CInt(m.WParam) = SC_CLOSE Then
                Me.AutoValidate = Windows.Forms.AutoValidate.Disable
            End If
        End If

        MyBase.WndProc(m)
    End Sub

    ''' <summary>
    ''' 科目検索時のIMEモードを返します。
    ''' </summary>
    ''' <returns></returns>
    Private Function GetKamokuIMEMode() As System.Windows.Forms.ImeMode
        ' The kamoku guide opens with half-width katakana IME when the input setting asks for it,
        ' and with IME off otherwise.
        If FwkInputSetting.Instance.KamokuInitIMEMode Then
            Return System.Windows.Forms.ImeMode.KatakanaHalf
        End If
        Return System.Windows.Forms.ImeMode.Off
    End Function


    Private Sub SetFunctionState()
        ' Called after each focus or guide change. In the grid, F4 is on only in the code columns,
        ' SF2/SF3 only while either guide is open, and SF6/SF7 always.
        If Me.ActiveControl Is dgdAccountMapping Then
            Select Case dgdAccountMapping.ActivePosition.Column
                Case ColumnKamokuCode, ColumnHojoCode
                    uclBaseFunction.F4Enabled = True
                    uclBaseFunction.F4KeyText = "ガイド" & ControlChars.CrLf & "表示"
                Case Else
                    uclBaseFunction.F4Enabled = False
                    uclBaseFunction.F4KeyText = String.Empty
            End Select


            If guiKamoku.IsShowGuide() OrElse guiHojo.IsShowGuide() Then
                uclBaseFunction.SF2Enabled = True
                uclBaseFunction.SF3Enabled = True
                uclBaseFunction.SF2KeyText = "案内前進"
                uclBaseFunction.SF3KeyText = "案内後退"
            Else
                uclBaseFunction.SF2Enabled = False
                uclBaseFunction.SF3Enabled = False
                uclBaseFunction.SF2KeyText = String.Empty
                uclBaseFunction.SF3KeyText = String.Empty
            End If

            uclBaseFunction.SF6Enabled = True
            uclBaseFunction.SF7Enabled = True

            uclBaseFunction.SF6KeyText = "明細前進"
            uclBaseFunction.SF7KeyText = "明細後退"

        Else
            ' Outside the grid, F4, SF6 and SF7 are off, and SF2/SF3 are on only while the wallet
            ' control has focus.
            uclBaseFunction.F4Enabled = False
            uclBaseFunction.SF6Enabled = False
            uclBaseFunction.SF7Enabled = False
            uclBaseFunction.F4KeyText = String.Empty
            uclBaseFunction.SF6KeyText = String.Empty
            uclBaseFunction.SF7KeyText = String.Empty

            If Me.ActiveControl Is uclWalletKamokuHojo Then
                uclBaseFunction.SF2Enabled = True
                uclBaseFunction.SF3Enabled = True
                uclBaseFunction.SF2KeyText = "案内前進"
                uclBaseFunction.SF3KeyText = "案内後退"
            Else
                uclBaseFunction.SF2Enabled = False
                uclBaseFunction.SF3Enabled = False
                uclBaseFunction.SF2KeyText = String.Empty
                uclBaseFunction.SF3KeyText = String.Empty
            End If
        End If
    End Sub

    ''' <summary>
    ''' ガイドを表示します。
    ''' </summary>
    ''' <param name="isJudgementValue">値チェックの有無</param>
    ''' <remarks></remarks>
    Private Sub DispGuide(ByVal isJudgementValue As Boolean)
        ' Nothing is shown when the grid has no active row.
        If dgdAccountMapping.ActiveMRowIndex = -1 Then
            Return
        End If

        ' With isJudgementValue True (cell entry) the guide opens only on an empty cell; the F4
        ' handler passes False to open it regardless of the cell's text.
        If isJudgementValue AndAlso dgdAccountMapping.ActiveCell.Text <> String.Empty Then
            Return
        End If

        Select Case dgdAccountMapping.ActivePosition.Column
            Case ColumnKamokuCode

                If Not guiKamoku.IsShowGuide() Then
                    ' The guide is told which cell it serves, the cell gets the kamoku IME mode,
                    ' and furigana is hooked to the grid's IME so readings typed there search the
                    ' guide.
                    guiKamoku.TargetMRowSheetPosition = dgdAccountMapping.ActivePosition
                    dgdAccountMapping.ActiveCell.ImeMode = GetKamokuIMEMode()
                    furigana = dgdAccountMapping.Ime
                    guiKamoku.DisplayGuide()
                End If
            Case ColumnHojoCode
                If Not guiHojo.IsShowGuide() Then

                    Dim kamokuCodeCell As MCell = dgdAccountMapping(dgdAccountMapping.ActiveMRowIndex, "KamokuCode")
                    Dim kamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = GetKamokuRow(NullReplace.NInt(kamokuCodeCell.Value))
                    ' The hojo guide needs the row's kamoku: it opens only when the KamokuCode
                    ' resolves, and it is limited to that kamoku's internal ID, with IME off.
                    If Not kamokuRow Is Nothing Then
                        guiHojo.KamokuNaibuID = kamokuRow.KamokuNaibuID
                        guiHojo.TargetMRowSheetPosition = dgdAccountMapping.ActivePosition
                        dgdAccountMapping.ActiveCell.ImeMode = Windows.Forms.ImeMode.Off
                        furigana = dgdAccountMapping.Ime
                        guiHojo.DisplayGuide()
                    End If
                End If

        End Select

    End Sub

    Private Sub ResizeMapping()
        ' Extra width beyond the grid's minimum is added to 410 for the column set through
        ' SetColumnWidth(1, 1, …). For example, Width 900 and MinimumSize.Width 700 give 200
        ' extra, so the width becomes 610.
        Dim wid As Integer = dgdAccountMapping.Width - dgdAccountMapping.MinimumSize.Width

        dgdAccountMapping.SetColumnWidth(1, 1, 410 + wid)

    End Sub

End Class
