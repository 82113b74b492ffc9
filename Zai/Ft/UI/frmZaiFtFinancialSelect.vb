' Lets the user pick one linked bank account and a date range, then replaces itself with the bank
' statement import screen. Load checks the login, fetches fintech info, takes a client-level
' exclusion lock and loads the local selection data. It then brings the account mapping table in
' line with the server's account list and fills the combo boxes and the default period. isLoad
' keeps the combo change handler quiet during loading, and hasExclusion tells Closing whether
' there is a lock to release. yokkiDate and shiwakeInputStartDate bound both the default period
' and the checks made by the OK button.
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.Data
Imports System.Drawing
Imports System.Net
Imports GrapeCity.Win.Input
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Ft.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Ft.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway

Public Class frmZaiFtFinancialSelect
    Inherits FormBase

    ''' <summary>
    ''' 金融機関選択データセット
    ''' </summary>
    ''' <remarks></remarks>
    Private financialSelectdata As ZaiFtFinancialSelectData = Nothing

    ''' <summary>
    ''' 金融機関選択データ受渡情報
    ''' </summary>
    ''' <remarks></remarks>
    Private financialSelectDataHolder As ZaiFtFinancialSelectDataHolder

    ''' <summary>
    ''' フィンテック情報取得結果モデル
    ''' </summary>
    ''' <remarks></remarks>
    Private fintechResult As ZaiFwFintechInfoResultModel

    ''' <summary>
    ''' フィンテックユーザーII共通処理ロジッククラス
    ''' </summary>
    ''' <remarks></remarks>
    Private fintechUILogic As New ZaiFwFintechUILogic()

    ''' <summary>
    ''' Latest allowed date, taken from GetZeiritsuValidDate in Load; it caps the defaults in
    ''' SetDefaultKikan and is the upper limit checked in btnOK_Click.
    ''' </summary>
    Private yokkiDate As Date

    ''' <summary>
    ''' 初期読込時フラグ
    ''' </summary>
    ''' <remarks></remarks>
    Private isLoad As Boolean

    ''' <summary>
    ''' 排他に変更があったか
    ''' </summary>
    Private hasExclusion As Boolean = False
    ''' <summary>
    ''' プログレスバー
    ''' </summary>
    ''' <remarks></remarks>
    Private myProgress As JalnorexProgressDialog
    ''' <summary>
    ''' Earliest allowed date; it is the lower limit checked in btnOK_Click and the default start
    ''' for accounts with no capture date.
    ''' </summary>
    Private shiwakeInputStartDate As Date
    Private TsukisuCalcLogicGW As New ZaiFwTsukisuCalcLogicGW
    ''' <summary>
    ''' Filled once in Load and reused unchanged by SetExclusion and ReleaseExclusion, so the
    ''' release carries the same ExclusionGuid as the registration.
    ''' </summary>
    Private exParam As ExclusionResultData.ExclusionParameters
    ''' <summary>
    ''' Prefix of DetailesFuncID; Load appends the user ID only when multi-user mode and sub input
    ''' are both on.
    ''' </summary>
    Private m_ExclusionFuncID As String = "ZaiF"

    Private Sub frmZaiFtFinancialSelect_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles MyBase.Load
        ' Every exit on failure below minimizes, hides and calls CloseMe, and the Finally block
        ' always closes the progress dialog.
        Try
            ShowProgress("ロード", "起動中です…")

            ' CheckJalnorexID returns True when the login is not set up. The progress dialog is
            ' closed before the message; the second CloseProgress call in Finally then does
            ' nothing, because myProgress is already Nothing.
            If CheckJalnorexID() Then
                CloseProgress()
                UIUtil.ShowMessage(UserContext, "Zai_Err_JalnorexIDPasswordSetting")
                Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
                Me.Hide()
                CloseMe()
                Return
            End If

            'フィンテック情報取得
            fintechResult = fintechUILogic.GetFintechInfo(UserContext)

            '戻り値チェック
            If ZaiFtUiUtil.CheckReturnCode(UserContext, ZaiFtUiUtil.CheckType.Bank, fintechResult) Then
                Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
                Me.Hide()
                CloseMe()
                Return
            End If

            '排他設定
            'パラメーター設定
            exParam.ExclusionGuid = Guid.NewGuid.ToString
            exParam.JimushoID = UserContext.JimushoID
            exParam.UserID = UserContext.User.UserID
            exParam.NaibuID = UserContext.Komonsaki.NaibuID
            exParam.FromNendo = UserContext.Komonsaki.FromBasicJigyoNendo
            exParam.ToNendo = UserContext.Komonsaki.ToBasicJigyoNendo
            exParam.SystemFromNendo = UserContext.Komonsaki.FromJigyoNendo
            exParam.SystemToNendo = UserContext.Komonsaki.ToJigyoNendo
            exParam.SubSystemID = UserContext.SubSystemID
            ' For example, with user ID "u1" and both conditions true this gives "ZaiFu1";
            ' otherwise it gives just "ZaiF".
            exParam.DetailesFuncID = m_ExclusionFuncID & If(ZaiFwUIUtil.IsMultiUserEnable _
                                                                AndAlso ZaiFwUIUtil.CommonControl(UserContext).isSubInput, UserContext.User.UserID, "")
            ' The lock is taken before any data is loaded. If it fails, hasExclusion stays False,
            ' so Closing will not try to release a lock it never got.
            If Not SetExclusion() Then
                Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
                Me.Hide()
                CloseMe()
                Return
            End If
            hasExclusion = True

            '画面データセット
            isLoad = True
            ' isLoad was set to True just above, so the SelectedIndex changes made during loading
            ' do not run SetDefaultKikan through cboSelectAccountChanged; it is called once
            ' explicitly instead.
            financialSelectdata = (New ZaiFtFintechBusinessLogicGW).GetFinancialSelectData(UserContext)

            Dim resultList As ZaiFwFintechAccountListResultModel = fintechUILogic.GetAccountList(UserContext)
            '戻り値チェック
            If ZaiFtUiUtil.CheckReturnCode(UserContext, resultList.ReturnCode, resultList.ReturnMessage) Then
                Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
                Me.Hide()
                CloseMe()
                Return
            End If

            ' The server's account list is the reference. Rows are matched on JimushoID, NaibuID
            ' and AccountID, then added, updated or removed so the table holds exactly the
            ' server's accounts.
            For Each account In resultList.Accounts
                Dim row As ZaiFintechMappingAccountData.M_ZaiFintechMappingAccountRow

                '既存の科目を検索する
                row = financialSelectdata.FintechMappingAccountData.M_ZaiFintechMappingAccount _
                    .FindByJimushoIDNaibuIDAccountID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, account.AccountID)

                ' A new row starts as in use, with no kamoku, hojo or capture date. An existing
                ' row only gets its name, active flag, sort and modified values refreshed, so the
                ' user's mapping, IsUse and the last capture date survive.
                If row Is Nothing Then
                    '見つからなければ科目を追加する
                    Dim newRow = financialSelectdata.FintechMappingAccountData.M_ZaiFintechMappingAccount.NewM_ZaiFintechMappingAccountRow()
                    newRow.JimushoID = UserContext.JimushoID
                    newRow.NaibuID = UserContext.Komonsaki.NaibuID
                    newRow.AccountID = account.AccountID
                    newRow.AccountName = Strings.MidB(account.AccountName, 1, 200)
                    ' Only Active = 1 counts as active; any other value gives False.
                    newRow.IsActive = (account.Active = 1)
                    newRow.Sort = account.Sort
                    newRow.Modified = account.Modified
                    newRow.IsUse = True
                    newRow.SetKamokuNaibuIDNull()
                    newRow.SetHojoNaibuIDNull()
                    newRow.SetCaptureDateNull()

                    financialSelectdata.FintechMappingAccountData.M_ZaiFintechMappingAccount.AddM_ZaiFintechMappingAccountRow(newRow)
                Else
                    '既存の科目があれば名称を上書きする
                    row.AccountName = Strings.MidB(account.AccountName, 1, 200)
                    row.IsActive = (account.Active = 1)
                    row.Sort = account.Sort
                    row.Modified = account.Modified
                End If
            Next

            'フィンテックサーバー上に存在しない科目を削除する
            Dim deleteRows = financialSelectdata.FintechMappingAccountData.M_ZaiFintechMappingAccount _
                .Where(Function(x) _
                           resultList.Accounts.Exists(Function(y) x.AccountID = y.AccountID) = False).ToList()

            ' The rows to remove are collected with ToList first, so the table is not changed
            ' while the Where query is still enumerating it.
            For Each row In deleteRows
                financialSelectdata.FintechMappingAccountData.M_ZaiFintechMappingAccount.RemoveM_ZaiFintechMappingAccountRow(row)
            Next

            ' Only rows that are both in use and active are counted; KamokuNaibuID 0 means no
            ' kamoku is mapped. Example: three such rows with kamoku 0, 5, 0 give useCount 3,
            ' useAndSetCount 1 and useAndNotSetCount 2, so the form passes both error checks and
            ' asks the FinancialNoSet question.
            Dim useCount = financialSelectdata.FintechMappingAccountData.M_ZaiFintechMappingAccount _
                                              .Where(Function(x) x.IsUse AndAlso x.IsActive).Count()
            Dim useAndSetCount = financialSelectdata.FintechMappingAccountData.M_ZaiFintechMappingAccount _
                              .Where(Function(x) x.IsUse AndAlso x.IsActive AndAlso x.KamokuNaibuID <> 0).Count()
            Dim useAndNotSetCount = financialSelectdata.FintechMappingAccountData.M_ZaiFintechMappingAccount _
                              .Where(Function(x) x.IsUse AndAlso x.IsActive AndAlso x.KamokuNaibuID = 0).Count()

            '1件も紐付が無ければエラー
            If useCount = 0 Then
                ' No usable account at all, so there is nothing to import from.
                UIUtil.ShowMessage(UserContext, "Zai_Err_FinancialNoSelect")
                Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
                Me.Hide()
                CloseMe()
                Return
            End If

            '1件も科目紐付していない金融機関があればエラー
            If useAndSetCount = 0 Then
                ' Usable accounts exist, but none has a kamoku mapped.
                UIUtil.ShowMessage(UserContext, "Zai_Err_FinancialNoSet")
                Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
                Me.Hide()
                CloseMe()
                Return
            End If

            '必要に応じ、選択画面が閉じられた際に処理を中断する
            '財布科目が設定なしの時
            If financialSelectdata.FintechInfoData.M_ZaiFintechInfo(0).WalletKamokuNaibuID = 0 AndAlso
                UIUtil.ShowMessage(UserContext, "Zai_Con_WalletNoSet") <> System.Windows.Forms.DialogResult.Yes Then
                ' Reached only when the wallet kamoku is 0 and the answer was not Yes; AndAlso
                ' means the question is asked only in the 0 case.
                Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
                Me.Hide()
                CloseMe()
                Return
            End If

            '科目紐付していない金融機関があれば確認する
            If useAndNotSetCount > 0 AndAlso
                UIUtil.ShowMessage(UserContext, "Zai_Con_FinancialNoSet") <> System.Windows.Forms.DialogResult.Yes Then
                ' Some usable accounts are unmapped and the user did not confirm with Yes.
                Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
                Me.Hide()
                CloseMe()
                Return
            End If

            'ComboBoxに設定
            yokkiDate = ZaiFwUIUtil.GetZeiritsuValidDate(UserContext, ZaiFwConst.KiKbn.Standard)

            ' shiwakeInputStartDate is derived from ShiwakeInputKaishiTsuki, and yokkiDate was set
            ' just above; both must be ready before SetDefaultKikan runs.
            shiwakeInputStartDate = TsukisuCalcLogicGW.GetTsukiFromDateDBLess(UserContext,
                            1, financialSelectdata.BasicInfoData.M_ZaiBasicInfo(0).ShiwakeInputKaishiTsuki, financialSelectdata.BasicInfoData.M_ZaiBasicInfo(0).ShiwakeInputKaishiTsuki)
            '金融機関コンボボックスの項目を設定
            Dim selectedIndex As Integer = -1
            ' Items are added in Sort order, filtered the same way as useCount. AccountID is
            ' passed twice: SetDefaultKikan reads it back from SelectedItem.Value, and btnOK_Click
            ' reads it from SelectedItem.Description, with the name taken from Content. The
            ' boolean argument is True only for mapped accounts.
            For Each item In financialSelectdata.FintechMappingAccountData.M_ZaiFintechMappingAccount.OrderBy(Function(x) x.Sort)
                If item.IsUse AndAlso item.IsActive Then
                    cboSelectAccount.Items.Add(New ComboItem(0, Nothing, item.NAccountName, item.AccountID, item.AccountID,
                               Color.White, If(item.KamokuNaibuID = 0, False, True), Color.Black, "", True))

                    '一番最初の科目が設定してある金融機関を見つける
                    If selectedIndex = -1 AndAlso item.KamokuNaibuID <> 0 Then
                        ' Records the first mapped account in display order. Example: sorted items
                        ' A (kamoku 0), B (5), C (7) give index 1.
                        selectedIndex = cboSelectAccount.Items.Count - 1
                    End If
                End If
            Next
            '該当行をアクティブにする（どんな金融機関も該当科目が設定してない場合は案件セットしない）
            If selectedIndex <> -1 Then
                ' The earlier useAndSetCount check uses the same filter plus a kamoku, so a mapped
                ' item always exists here and the index is always set. SetDefaultKikan relies on a
                ' selected item.
                cboSelectAccount.SelectedIndex = selectedIndex
            End If

            '期間自 期間至 の設定
            SetDefaultKikan()

            '相手科目コンボボックスの初期値を設定
            If financialSelectdata.BasicInfoData.M_ZaiBasicInfo(0).KamokuTaikeiID = 2 _
                OrElse financialSelectdata.BasicInfoData.M_ZaiBasicInfo(0).KamokuTaikeiID = 3 Then
                ' For KamokuTaikeiID 2 or 3 the choice is forced to index 1 and locked. Otherwise
                ' the saved BankAiteKamoku is restored: "1" gives index 1 and anything else gives
                ' 0. btnOK_Click writes the choice back the same way.
                cboAiteKamoku.SelectedIndex = 1
                cboAiteKamoku.Enabled = False
            ElseIf financialSelectdata.FintechInfoData.M_ZaiFintechInfo(0).BankAiteKamoku = "1" Then
                cboAiteKamoku.SelectedIndex = 1
            Else
                cboAiteKamoku.SelectedIndex = 0
            End If

            ' From here on, a new account selection recalculates the default period.
            isLoad = False

        Catch ex As WebException
            ' ConnectFailure gets its own message; every other WebException status gets the
            ' general internet-settings message.
            If ex.Status = WebExceptionStatus.ConnectFailure Then
                '接続失敗した場合
                UIUtil.ShowErrorMessage("スマート・インプット処理用サーバに接続できませんでした。", ex, MessageBoxButtons.OK, MessageBoxIcon.[Error])
            Else
                UIUtil.ShowErrorMessage("インターネットに接続できませんでした。" & vbNewLine &
                                    "インターネット設定を確認した後に再度おこなってください。", ex, MessageBoxButtons.OK, MessageBoxIcon.[Error])
            End If
            Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
            Me.Hide()
            CloseMe()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面ロード時の処理で例外が発生しました。", ex)

            Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
            Me.Hide()
            CloseMe()
        Finally
            CloseProgress()
        End Try
    End Sub

    ''' <summary>
    ''' 閉じる直前の処理
    ''' </summary>
    Private Sub frmZaiFtFinancialSelect_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) _
        Handles MyBase.Closing
        ' Releases the lock only if Load acquired it. An exception here is shown, but the close
        ' still goes ahead because e.Cancel is never set.
        Try
            '排他解除
            If hasExclusion Then
                ReleaseExclusion()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了中に例外が発生しました。", ex)
        End Try
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Checks run in this order: From empty, To empty, From outside the range, To outside the
        ' range, From later than To. The first failure marks and focuses its field and stops.
        ' Example: with a range of 2024-04-01 to 2025-03-31, a From of 2024-03-15 fails the range
        ' check.
        Try
            'チェック
            '期間自日付 
            '取得漏れを防ぐ為事業年度内か判定
            If uclKikanFrom.DBValue Is DBNull.Value Then
                UIUtil.ShowMessage(UserContext, "Zai_Err_Date")
                uclKikanFrom.SetError()
                uclKikanFrom.Focus()
                Return
            End If
            '期間至日付 
            '取得漏れを防ぐ為事業年度内か判定
            If uclKikanTo.DBValue Is DBNull.Value Then
                UIUtil.ShowMessage(UserContext, "Zai_Err_Date")
                uclKikanTo.SetError()
                uclKikanTo.Focus()
                Return
            End If
            ' The valid range is shiwakeInputStartDate to yokkiDate, both ends included.
            If CDate(uclKikanFrom.DBValue) < shiwakeInputStartDate OrElse
                CDate(uclKikanFrom.DBValue).CompareTo(yokkiDate) > 0 Then
                UIUtil.ShowMessage(UserContext, "Zai_Err_JigyonendoHanni")
                uclKikanFrom.SetError()
                uclKikanFrom.Focus()
                Return
            End If
            If CDate(uclKikanTo.DBValue) < shiwakeInputStartDate OrElse
                CDate(uclKikanTo.DBValue).CompareTo(yokkiDate) > 0 Then
                UIUtil.ShowMessage(UserContext, "Zai_Err_JigyonendoHanni")
                uclKikanTo.SetError()
                uclKikanTo.Focus()
                Return
            End If
            '期間至 > 期間自
            If (Not uclKikanTo.DBValue Is DBNull.Value) AndAlso (Not uclKikanFrom.DBValue Is DBNull.Value) AndAlso
                CDate(uclKikanFrom.DBValue).CompareTo(CDate(uclKikanTo.DBValue)) > 0 Then
                ' Earlier returns have already ruled out empty values, so only the order of the
                ' two dates is tested here.
                UIUtil.ShowMessage(UserContext, "Zai_Err_JiOver")
                uclKikanFrom.SetError()
                uclKikanFrom.Focus()
                Return
            End If
            uclKikanFrom.ClearError()
            uclKikanTo.ClearError()
            '相手科目の設定
            If cboAiteKamoku.SelectedIndex = 1 Then
                ' Stored in the in-memory FintechInfoData, which is handed on to the import screen
                ' below.
                financialSelectdata.FintechInfoData.M_ZaiFintechInfo(0).BankAiteKamoku = "1"
            Else
                financialSelectdata.FintechInfoData.M_ZaiFintechInfo(0).BankAiteKamoku = "0"
            End If
            'ドメインデータへの連携
            cboSelectAccount.Focus()

            '画面遷移のためのパラメータの設定
            financialSelectDataHolder = New ZaiFtFinancialSelectDataHolder()

            ' The account ID is taken from Description and the display name from Content, matching
            ' how Load built each ComboItem.
            financialSelectDataHolder.AccountID = cboSelectAccount.SelectedItem.Description.ToString()
            financialSelectDataHolder.AccountName = cboSelectAccount.SelectedItem.Content.ToString()

            financialSelectDataHolder.FromDate = CDate(uclKikanFrom.DBValue)
            financialSelectDataHolder.ToDate = CDate(uclKikanTo.DBValue)

            ' The import screen gets the datasets loaded in Load, including the BankAiteKamoku
            ' just set, together with the fintech result.
            financialSelectDataHolder.FintechInfoData = financialSelectdata.FintechInfoData
            financialSelectDataHolder.FintechMappingAccountData = financialSelectdata.FintechMappingAccountData
            financialSelectDataHolder.FintechInfoResult = fintechResult

            '金融機関明細取込画面へ
            FormController.Instance.OpenReplace("frmZaiFtBankDataImport", Me, financialSelectDataHolder)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("OKボタン押下時に例外が発生しました。", ex)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            ' Close raises Closing, which releases the exclusion lock.
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("キャンセルボタン押下時に例外が発生しました。", ex)
        End Try
    End Sub

    Private Sub uclKikanFrom_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclKikanFrom.Leave
        ' When From is left empty, any open dropdown on either combo is closed; uclKikanTo_Leave
        ' does the same for To.
        Try
            '期間自が未入力の場合のみ
            If uclKikanFrom.DBValue Is DBNull.Value Then
                '金融機関コンボボックスをプルダウン表示中の時、プルダウンを閉じる
                If cboSelectAccount.DroppedDown Then
                    cboSelectAccount.DroppedDown = False
                End If
                '相手科目取込方法コンボボックスをプルダウン表示中の時、プルダウンを閉じる
                If cboAiteKamoku.DroppedDown Then
                    cboAiteKamoku.DroppedDown = False
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("期間自日付欄の未入力処理に例外が発生しました。", ex)
        End Try
    End Sub

    Private Sub uclKikanTo_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclKikanTo.Leave
        Try
            '期間至が未入力の場合のみ
            If uclKikanTo.DBValue Is DBNull.Value Then
                '金融機関コンボボックスをプルダウン表示中の時、プルダウンを閉じる
                If cboSelectAccount.DroppedDown Then
                    cboSelectAccount.DroppedDown = False
                End If
                '相手科目取込方法コンボボックスをプルダウン表示中の時、プルダウンを閉じる
                If cboAiteKamoku.DroppedDown Then
                    cboAiteKamoku.DroppedDown = False
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("期間至日付欄の未入力処理に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 金融機関選択コンボボックスの変更時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cboSelectAccountChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSelectAccount.SelectedIndexChanged
        ' Skipped while Load is filling the combo, because Load calls SetDefaultKikan itself once
        ' everything is ready.
        Try
            '初期読込時には処理しない
            If isLoad Then
                Return
            End If

            SetDefaultKikan()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("金融機関選択時に例外が発生しました。 ", ex)
        End Try
    End Sub

    ''' <summary>
    ''' ログインID / パスワード設定済みか否か
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CheckJalnorexID() As Boolean
        ' Any return code other than "00" counts as not set up, and the function returns True.
        Dim therult As ZaiFwFintechResultModel = fintechUILogic.GetLogin(UserContext)

        If therult.ReturnCode <> "00" Then
            Return True
        End If

        Return False
    End Function

    ''' <summary>
    ''' デフォルトの期間を設定する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetDefaultKikan()
        ' From comes from the selected account's capture date, and To comes from yesterday or the
        ' fiscal year end. A failure shows an error and closes the form.
        Try

            '前回抽出日の設定とデフォルトの範囲設定
            Dim fintechMappingAccounts = financialSelectdata.FintechMappingAccountData.M_ZaiFintechMappingAccount.FindByJimushoIDNaibuIDAccountID(UserContext.JimushoID,
                        UserContext.Komonsaki.NaibuID, cboSelectAccount.SelectedItem.Value.ToString())

            If Not fintechMappingAccounts Is Nothing Then
                If fintechMappingAccounts.IsCaptureDateNull() Then
                    uclKikanFrom.DBValue = shiwakeInputStartDate
                Else
                    ' Starts the day after the last capture, capped at yokkiDate. Example: a
                    ' capture on 2024-06-30 gives 2024-07-01; if yokkiDate is 2024-06-30, From
                    ' becomes 2024-06-30. When no row matches, From is left unchanged.
                    Dim capDate As Date = CDate(fintechMappingAccounts.CaptureDate).AddDays(1)

                    If capDate <= yokkiDate Then
                        uclKikanFrom.DBValue = capDate
                    ElseIf capDate > yokkiDate Then
                        uclKikanFrom.DBValue = yokkiDate
                    End If
                End If
            End If

            ' Holds yesterday's date: imports default to ending the day before today.
            Dim date1 As Date

            'システム日付を取得
            date1 = Now.Date.AddDays(-1)

            ' If yesterday lies between FromJigyoNendo and yokkiDate, To is yesterday, but never
            ' earlier than From. Example: today 2024-08-10 and From 2024-07-01 give To 2024-08-09.
            ' Otherwise To is ToJigyoNendo, or yokkiDate when From is already past ToJigyoNendo.
            If date1 >= UserContext.Komonsaki.FromJigyoNendo AndAlso date1 <= yokkiDate Then
                '前日が期間内の時
                If CDate(uclKikanFrom.DBValue) > date1 Then
                    uclKikanTo.DBValue = uclKikanFrom.DBValue
                ElseIf CDate(uclKikanFrom.DBValue) <= date1 Then
                    uclKikanTo.DBValue = date1
                End If
            Else
                '前日が期間外の時
                If CDate(uclKikanFrom.DBValue) > UserContext.Komonsaki.ToJigyoNendo Then
                    uclKikanTo.DBValue = yokkiDate
                ElseIf CDate(uclKikanFrom.DBValue) <= UserContext.Komonsaki.ToJigyoNendo Then
                    uclKikanTo.DBValue = UserContext.Komonsaki.ToJigyoNendo
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("相手科目取込方法選択時に例外が発生しました。", ex)
            Me.Close()
        End Try
    End Sub

    ''' <summary>
    ''' 子画面が閉じられたとき
    ''' </summary>
    ''' <param name="childFormName"></param>
    ''' <remarks></remarks>
    Public Overrides Sub ChildFormClosed(ByVal childFormName As String)
        Try
            ' 次の明細取込がしない場合、自分も閉じる
            If Not financialSelectDataHolder.IsContinue Then
                ' The holder object is the one built in btnOK_Click and passed to the import
                ' screen, so IsContinue shows whether that screen asked to keep this form open.
                Me.Close()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("金融機関明細取込画面が閉じられた際の処理で例外が発生しました。", ex)
        End Try
    End Sub

#Region "排他関連処理"

    ''' <summary>
    ''' 排他処理を行う
    ''' </summary>
    ''' <returns>排他結果</returns>
    ''' <remarks></remarks>
    Public Function SetExclusion() As Boolean
        ' Registers the lock at client level using the exParam filled in Load. On failure it shows
        ' the client exclusion message and returns False, which makes Load close the form.
        Dim exController As New ExclusionController
        Dim exResult As ExclusionResultData = exController.ExclusionRegister(UserContext, exParam,
                                                                 ExclusionResultData.ExclusionLevel.Komonsaki, False)

        If Not exResult.CheckResult Then
            UIUtil.ShowMessage(UserContext, "Exclusion_Err_Komonsaki")
        End If

        Return exResult.CheckResult
    End Function

    ''' <summary>
    ''' 排他解除を行う
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub ReleaseExclusion()
        Dim exController As New ExclusionController
        ' Uses the same exParam, and so the same ExclusionGuid, as the registration in
        ' SetExclusion.
        exController.ExclusionRelease(UserContext, exParam, True)
    End Sub

#End Region


    ''' <summary>
    ''' プログレスダイアログを表示する
    ''' </summary>
    ''' <param name="Title">タイトル</param>
    ''' <param name="Message">メッセージ</param>
    ''' <remarks></remarks>
    Public Sub ShowProgress(ByVal Title As String, ByVal Message As String)
        ' Each call creates a new dialog and overwrites myProgress. The dialog is shown modeless
        ' with this form as owner and a fixed 0 to 100 scale.
        myProgress = New JalnorexProgressDialog

        myProgress.Title = Title        'タイトル
        myProgress.Message = Message    'メッセージ
        myProgress.TextVisible = True    '値表示ON
        myProgress.UseWaitMessage = True '待ち時間表示ON
        myProgress.Maximum = 100            '最大値
        myProgress.Value = 0
        myProgress.Style = Infragistics.Win.UltraWinProgressBar.ProgressBarStyle.Continuous
        myProgress.Show(Me)
    End Sub

    ''' <summary>
    ''' プログレスダイアログを閉じる
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub CloseProgress()
        ' The Nothing check and reset make repeated calls harmless, as in Load, which calls this
        ' both on an early exit and in Finally.
        If Not myProgress Is Nothing Then
            myProgress.Close()
            myProgress = Nothing
        End If
    End Sub


End Class
