' Builds a journal-entry import screen for one linked bank account. On load it fetches the
' category and genre masters and the account's transactions for the held date range from the
' fintech service. It converts each transaction into a row of the shared journal input control and
' marks rows that were imported before. Debit and credit subjects come from KamokuConvert, which
' tries the wallet subject, per-account mappings, bank category mappings and predicted-category
' conversion in turn. Tax defaults come from CallShohizeiKbnDefault through a one-row scratch
' dataset. F5 edits the bank mappings in memory and Closing saves them; the import button posts
' the checked rows, moves the account's capture date forward and closes.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Ft.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway

''' <summary>
''' Handlers pass state through fields: isLoad stays True until Shown, isImport and
''' isMappingBankInsert decide what Closing asks and saves, and myDataHolder.IsContinue carries the
''' outcome back through the data holder after the form closes.
''' </summary>
Public Class frmZaiFtBankDataImport

#Region "変数定義"
    ''' <summary>取込画面入力データホルダー</summary>
    Private myDataHolder As ZaiFtFinancialSelectDataHolder
    ''' <summary>「くふう銀行情報」「マッピング情報「銀行（預貯金）」」「マッピング情報「銀行（カード）」」を格納</summary>
    Private bankImportData As ZaiFtBankImportData
    ''' <summary>明細情報(Zaim)</summary>
    Private moneyList As ZaiFwFintechMoneyListResultModel
    ''' <summary>カテゴリー情報(Zaim)</summary>
    Private categoryList As List(Of ZaiFwFintechCategory)
    ''' <summary>ジャンル情報(Zaim)</summary>
    Private genreList As List(Of ZaiFwFintechGenre)
    ''' <summary>仕訳コントロールに渡す入力データ</summary>
    Private shiwakeData As CZaiShiwakeListInputControlUseData
    ''' <summary>預金月（原則）適用終了日付</summary>
    Private yokkiToDate As Date
    ''' <summary>銀行マッピング登録が行われたか</summary>
    Private isMappingBankInsert As Boolean = False
    ''' <summary>画面ロード後状態か</summary>
    Private isLoad As Boolean = True
    ''' <summary>取込が行われたか</summary>
    Private isImport As Boolean = False
    ''' <summary>FintechUILogics</summary>
    Private fintechUILogic As ZaiFwFintechUILogic = New ZaiFwFintechUILogic()
    ''' <summary>プログレス</summary>
    Private myProgress As Framework.UI.JalnorexProgressDialog
    ''' <summary>DateUtil</summary>
    Private dateUtility As DateUtil = New DateUtil()
    ''' <summary>メイン起動かを格納</summary>
    Private isMainInput As Boolean

    ''' <summary>請求区分サービス</summary>
    Private seikyuLogicGW As New ZaiFwSeikyuKbnLogicGW

#End Region

#Region "プロパティ"
    ''' <summary>顧問先情報</summary>
    Private ReadOnly Property CmmKomonsakiInfo() As CmmKomonsakiInfoData
        Get
            ' These properties read straight through to uclShiwakeInput, so the form and the grid
            ' control share one set of client, subject, department and tax datasets, and each call
            ' returns whatever the control holds at that moment.
            Return uclShiwakeInput.KomonsakiData
        End Get
    End Property

    ''' <summary>顧問先消費税情報</summary>
    Private ReadOnly Property CmmKomonsakiEarlyShohizeiInfo() As CmmKomonsakiEarlyShohizeiInfoData
        Get
            Return uclShiwakeInput.KomonsakiEarlyShohizeiData
        End Get
    End Property

    ''' <summary>基本情報</summary>
    Private ReadOnly Property BasicInfoData() As ZaiBasicInfoData
        Get
            Return uclShiwakeInput.BasicInfoData
        End Get
    End Property

    ''' <summary>勘定科目データ</summary>
    Public ReadOnly Property KanjoKamokuData() As ZaiKanjoKamokuData
        Get
            Return uclShiwakeInput.KamokuData
        End Get
    End Property

    ''' <summary>補助科目データ</summary>
    Private ReadOnly Property HojoKamoku() As ZaiHojoKamokuData
        Get
            Return uclShiwakeInput.HojoData
        End Get
    End Property

    ''' <summary>部門情報</summary>
    Private ReadOnly Property KomonsakiBumonInfo() As CmmZaiKomonsakiBumonInfoData
        Get
            Return uclShiwakeInput.BumonData
        End Get
    End Property

    ''' <summary>課税区分情報</summary>
    Private ReadOnly Property KazeiKbn() As ZaiKazeiKbnData
        Get
            Return uclShiwakeInput.KazeiKbnData
        End Get
    End Property

    ''' <summary>課税区分設定情報</summary>
    Private ReadOnly Property KazeiKbnSetteiData() As ZaiKazeiKbnSetteiData
        Get
            Return uclShiwakeInput.KazeiKbnSetteiData
        End Get
    End Property

    ''' <summary>予想識別情報  CF.YosoKbn = 00 'T_ZaiZeiritsu.YosoKbn = 0 とのﾌｨﾙﾀｰ有り</summary>
    Private ReadOnly Property YosoShikibetsu() As ZaiYosoShikibetsuData
        Get
            Return uclShiwakeInput.YosoShikibetsuData
        End Get
    End Property

    ''' <summary>予想識別情報 CF.YosoKbn = 01 'T_ZaiZeiritsu.YosoKbn = 1 とのﾌｨﾙﾀｰ有り</summary>
    Private ReadOnly Property YosoShikibetsuShohizeiKbn() As ZaiYosoShikibetsuData
        Get
            Return uclShiwakeInput.YosoShikibetsuShohizeiKbn
        End Get
    End Property

    ''' <summary>税率情報</summary>
    Private ReadOnly Property Zeiritsu() As ZaiZeiritsuData
        Get
            Return uclShiwakeInput.ZeiritsuData
        End Get
    End Property

    ''' <summary>仮受消費税内部ID</summary>
    Private ReadOnly Property KariukeShohizeiNaibuID() As Integer
        Get
            Return uclShiwakeInput.KariukeShohizeiNaibuID
        End Get
    End Property

    ''' <summary>仮払消費税内部ID</summary>
    Private ReadOnly Property KaribaraiShohizeiNaibuID() As Integer
        Get
            Return uclShiwakeInput.KaribaraiShohizeiNaibuID
        End Get
    End Property
#End Region

#Region "イベント"
    ''' <summary>
    ''' フォームロード時イベント
    ''' </summary>
    ''' <param name="sender">イベント発生オブジェクト</param>
    ''' <param name="e">実行イベント情報</param>
    ''' <remarks></remarks>
    Private Sub frmZaiSpShiwakeList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Every failure path here minimizes, hides and closes the form. The progress dialog is
        ' closed in Finally whichever path is taken, including the early Returns inside the
        ' multi-user block.
        Try
            Me.isMainInput = ZaiFwUIUtil.CommonControl(UserContext).isMainInput
            ShowProgress("処理中.....", "処理中です。" + Chr(13) + Chr(10) + "しばらくお待ちください。")
            ' DirectCast has no fallback, so this form must be opened with a
            ' ZaiFtFinancialSelectDataHolder carrying the account, the date range and the mapping
            ' data that later steps read.
            myDataHolder = DirectCast(DataHolder, ZaiFtFinancialSelectDataHolder)
            lblAccountName.Text = myDataHolder.AccountName
            ' Shows the held period in Japanese era form, FromDate and ToDate joined by a
            ' full-width tilde.
            lblKikanValue.Text = String.Format("{0} ～ {1}", dateUtility.ToJapaneseEra(myDataHolder.FromDate).Text2, dateUtility.ToJapaneseEra(myDataHolder.ToDate).Text2)
            uclShiwakeInput.FunctionControl = uclBaseFunction
            uclShiwakeInput.FintechInfoResult = myDataHolder.FintechInfoResult
            uclShiwakeInput.SetDenpyoDateInputMode(False)
            ' yokkiToDate is reused later as the fallback date for the tax-rate list when a
            ' transaction date does not parse, and as the limit passed to the month lock.
            Me.yokkiToDate = ZaiFwUIUtil.GetZeiritsuValidDate(UserContext, ZaiFwConst.KiKbn.Zeiritsu)

            ' bankImportData holds the bank mappings, the predicted-category conversion tables and
            ' the existing extension rows that KamokuConvert and the already-imported check read,
            ' so it must be loaded before GetZaimData runs.
            bankImportData = New ServiceGateway.ZaiFtFintechBusinessLogicGW().GetBankImportData(UserContext)
            shiwakeData = New CZaiShiwakeListInputControlUseData

            ' Fills shiwakeData and binds it to the grid. On a service error it calls Close while
            ' Load is still running; isLoad is still True then, so Closing asks for no
            ' confirmation.
            GetZaimData()

            '他端末で使用されている場合の処理を追加
            If ZaiFwUIUtil.IsMultiUserEnable = True Then
                ' When every row is already imported there is nothing to lock; the form carries on
                ' to Shown, which reports that there is no data and closes.
                If shiwakeData.C_ZaiShiwakeListInputControlUse.Where(Function(x) x.Status <> "取込済").Count = 0 Then
                    Return
                End If

                ' Locks the months covered by the loaded rows. A result of 1 is handled as the
                ' months being held by another terminal, and the form closes with IsContinue set
                ' to True.
                If ZaiFtUiUtil.SetGetsujiSelecterLock(Me.UserContext, Me.shiwakeData, yokkiToDate, Me.uclShiwakeInput.TsukisuData) = 1 Then
                    UIUtil.ShowMessage(UserContext, "Zai_Err_OccupyShiwakeTsuki")
                    myDataHolder.IsContinue = True
                    Me.WindowState = FormWindowState.Minimized
                    Me.Hide()
                    CloseMe()
                    Return
                End If
            End If

        Catch ex As System.Net.WebException
            'インターネット接続時の例外処理
            UIUtil.ShowErrorMessage("インターネットに接続できませんでした。" + Chr(13) + Chr(10) + "インターネット設定を確認した後に再度おこなってください。", ex)
            Me.WindowState = FormWindowState.Minimized
            Me.Hide()
            CloseMe()
        Catch ex As Exception
            'その他の例外処理
            UIUtil.ShowErrorMessage("画面ロード時に例外が発生しました。", ex)
            Me.WindowState = FormWindowState.Minimized
            Me.Hide()
            CloseMe()
        Finally
            CloseProgress()
        End Try
    End Sub

    ''' <summary>
    ''' フォーム表示後イベント
    ''' </summary>
    ''' <param name="sender">イベント発生オブジェクト</param>
    ''' <param name="e">実行イベント情報</param>
    ''' <remarks></remarks>
    Private Sub frmZaiFtBankDataImport_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try
            ' From here on a close counts as made by the user, so Closing asks before unimported
            ' rows are discarded.
            isLoad = False
            ' Runs again the same check Load made. isImport is set before Close so that Closing
            ' skips the discard confirmation for a screen that has nothing to import.
            If shiwakeData.C_ZaiShiwakeListInputControlUse.Where(Function(x) x.Status <> "取込済").Count = 0 Then
                UIUtil.ShowMessage(UserContext, "Zai_Err_FinancialNoData")
                isImport = True
                myDataHolder.IsContinue = True
                Me.Close()
            End If

            Me.Focus()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面表示時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' フォーム終了前イベント
    ''' </summary>
    ''' <param name="sender">イベント発生オブジェクト</param>
    ''' <param name="e">キャンセルイベント情報</param>
    ''' <remarks></remarks>
    Private Sub frmZaiSpShiwakeList_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Try
            ' The confirmation is asked only after Shown and before a successful import. Any
            ' answer but Yes cancels the close and also skips saving the mapping edits below.
            If isLoad = False AndAlso isImport = False Then
                If UIUtil.ShowMessage(UserContext, "Zai_Con_NotImport") <> DialogResult.Yes Then
                    e.Cancel = True
                    Return
                End If
            End If

            ' Mapping edits from the F5 dialog stay in memory and are written here in one call,
            ' whether or not an import was done. A save error is shown but does not stop the
            ' close.
            If isMappingBankInsert = True Then
                Dim ftBusinessLogic As ServiceGateway.ZaiFtFintechBusinessLogicGW = New ServiceGateway.ZaiFtFintechBusinessLogicGW()
                ftBusinessLogic.SetMappingBankData(UserContext, bankImportData.FintechMappingBankData)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了中の処理で例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' フォーム終了後イベント
    ''' </summary>
    ''' <param name="sender">イベント発生オブジェクト</param>
    ''' <param name="e">実行イベント情報</param>
    ''' <remarks></remarks>
    Private Sub frmZaiFtBankDataImport_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            '排他制御処理
            If ZaiFwUIUtil.IsMultiUserEnable = True Then
                Dim cCmm As New ZaiFwCommonLogicGW
                ' Sends an empty month list to UpdateGetsujiSelecterData, the counterpart of the
                ' SetGetsujiSelecterLock calls in Load and on import. In multi-user mode it runs
                ' on every close, including closes after a failed load.
                cCmm.UpdateGetsujiSelecterData(Me.UserContext, New List(Of Integer))
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了時の処理で例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 仕訳訂正コントロールフォーカス時イベント
    ''' </summary>
    ''' <param name="sender">イベント発生オブジェクト</param>
    ''' <param name="e">実行イベント情報</param>
    ''' <remarks>フォーカス取得時にF5ボタンに「マッピング登録」のガイドを表示する</remarks>
    Private Sub uclShiwakeInput_Enter(sender As Object, e As EventArgs) Handles uclShiwakeInput.Enter
        Try
            ' The F5 guide text also works as the enable switch for the F5 handler, which returns
            ' at once when the text is empty, so mapping registration is offered only when the
            ' screen was started from the main input.
            If Me.isMainInput Then
                uclBaseFunction.F5KeyText = "マッピング登録"
            Else
                uclBaseFunction.F5KeyText = ""
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳訂正コントロールフォーカス時の処理で例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 取込ボタンフォーカス時イベント
    ''' </summary>
    ''' <param name="sender">イベント発生オブジェクト</param>
    ''' <param name="e">実行イベント情報</param>
    ''' <remarks></remarks>
    Private Sub btnBaseAffirmation_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBaseAffirmation.Enter
        Try
            ' Clearing the guide texts while the import button has focus makes F5 do nothing
            ' there.
            uclBaseFunction.F4KeyText = ""
            uclBaseFunction.F5KeyText = ""
            uclBaseFunction.SF5KeyText = ""
        Catch ex As Exception
            UIUtil.ShowErrorMessage("取込ボタンフォーカス時の処理で例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' F5キーイベント
    ''' </summary>
    ''' <remarks>F5キー押下時に「マッピング登録」画面に遷移</remarks>
    Private Sub uclBaseFunction_F5KeyDown() Handles uclBaseFunction.F5KeyDown
        Try
            If uclBaseFunction.F5KeyText = "" Then Return
            ' Without an active grid row there is no transaction to base a mapping on.
            If uclShiwakeInput.ActiveDataRowIndex = -1 Then Return

            ' Ends any pending cell edit, so the selected row holds what the user last typed
            ' before its values are copied into the dialog.
            uclShiwakeInput.dgdShiwakeDenpyo.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.ExitEdit)
            Dim selectedRow = uclShiwakeInput.ShiwakeData.C_ZaiShiwakeListInputControlUse(uclShiwakeInput.ActiveDataRowIndex)
            ' Mappings are keyed by category, so a row whose category is unknown or inactive in
            ' the fetched category list cannot be registered.
            If categoryList.Where(Function(x) x.CategoryID = selectedRow.CategoryID AndAlso x.Active = ZaiFwConst.Active.Yes).Count = 0 Then
                UIUtil.ShowMessage(UserContext, "Zai_Err_NotAddFintechMappingBank")
                Return
            End If

            ' The dialog receives the whole mapping dataset plus the selected row's category,
            ' genre, place and description as starting values, and it is disposed when the Using
            ' block ends.
            Using frmZaiFtSetMappingBank As New Zai.Ft.UI.frmZaiFtSetMappingBank
                frmZaiFtSetMappingBank.FintechMappingBankData = bankImportData.FintechMappingBankData
                frmZaiFtSetMappingBank.CategoryList = categoryList
                frmZaiFtSetMappingBank.BasicInfo = BasicInfoData
                frmZaiFtSetMappingBank.GenreList = genreList
                frmZaiFtSetMappingBank.CategoryID = selectedRow.CategoryID
                frmZaiFtSetMappingBank.GenreID = selectedRow.GenreID
                frmZaiFtSetMappingBank.PlaceName = selectedRow.PlaceName

                ' Finds the original transaction by MoneyID, which GetZaimData stored in
                ' UniqueKey.
                Dim moneyResult = moneyList.Monies.Where(Function(x) x.MoneyID = selectedRow.UniqueKey)
                If moneyResult.Count <> 0 Then
                    ' The side whose account is not the imported account is the counterpart. For
                    ' example, when ToAccountID differs from the held AccountID, the debit
                    ' subject, sub-subject and department are proposed. When both sides equal the
                    ' held account, no subject is preset.
                    If moneyResult(0).ToAccountID <> myDataHolder.AccountID Then
                        frmZaiFtSetMappingBank.KamokuNaibuID = selectedRow.KariKamokuNaibuID
                        ' A sub-subject ID of 0 with an empty code means none was chosen and is
                        ' passed as -1. For example, KariHojoNaibuID 0 with KariHojoCode "" gives
                        ' -1, while 0 with code "001" stays 0.
                        frmZaiFtSetMappingBank.HojoNaibuID = If(selectedRow.KariHojoNaibuID = 0 AndAlso selectedRow.KariHojoCode = String.Empty, -1, selectedRow.KariHojoNaibuID)
                        frmZaiFtSetMappingBank.BumonNaibuID = selectedRow.KariBumonNaibuID
                    ElseIf moneyResult(0).FromAccountID <> myDataHolder.AccountID Then
                        frmZaiFtSetMappingBank.KamokuNaibuID = selectedRow.KashiKamokuNaibuID
                        frmZaiFtSetMappingBank.HojoNaibuID = If(selectedRow.KashiHojoNaibuID = 0 AndAlso selectedRow.KashiHojoCode = String.Empty, -1, selectedRow.KashiHojoNaibuID)
                        frmZaiFtSetMappingBank.BumonNaibuID = selectedRow.KashiBumonNaibuID
                    End If
                End If
                frmZaiFtSetMappingBank.Tekiyo = selectedRow.Tekiyo

                uclShiwakeInput.AllGuideClode()
                ' On OK the dialog's edited dataset replaces the held mapping data, and
                ' isMappingBankInsert marks it for saving in Closing. Rows already on the grid are
                ' not converted again.
                If FormController.Instance.ShowDialog(frmZaiFtSetMappingBank, Me, Nothing) = DialogResult.OK Then
                    bankImportData.FintechMappingBankData = frmZaiFtSetMappingBank.FintechMappingBankData
                    isMappingBankInsert = True
                End If
            End Using
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F5キー押下時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' F10キーイベント
    ''' </summary>
    ''' <remarks>F10キー押下時に「取込」処理を発火する</remarks>
    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        Try
            ' Focusing the import button first fires its Enter handler, which clears the
            ' function-key guides, and then the click runs the import.
            btnBaseAffirmation.Focus()
            btnBaseAffirmation.PerformClick()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F10キー押下時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' F12キーイベント
    ''' </summary>
    ''' <remarks>F12キー押下時に閉じる</remarks>
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12キー押下時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' SF12キーイベント
    ''' </summary>
    ''' <remarks>SF12キー押下時に現在立ち上がっている画面をすべて閉じる</remarks>
    Private Sub uclBaseFunction_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
        Try
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12キー押下時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 取込ボタン押下時イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnBaseAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBaseAffirmation.Click
        Try
            ' ShiwakeCheck returning True stops the import; the control's own check decides what
            ' counts as invalid.
            If uclShiwakeInput.ShiwakeCheck Then Return
            ' Only rows with ImportFlg checked are imported. Rows found as already imported start
            ' unchecked.
            If uclShiwakeInput.ShiwakeData.C_ZaiShiwakeListInputControlUse.Where(Function(x) x.ImportFlg = True).Count = 0 Then
                UIUtil.ShowMessage(UserContext, "Zai_Err_TargetNoData")
                Return
            End If

            If UIUtil.ShowMessage(UserContext, "Zai_Con_ImportStart") <> DialogResult.Yes Then
                Return
            End If

            ' The latest slip date among the checked rows becomes the candidate capture date; for
            ' example, checked rows dated the 3rd, the 15th and the 9th give the 15th.
            Dim maxDate As Date = uclShiwakeInput.ShiwakeData.C_ZaiShiwakeListInputControlUse.Where(Function(x) x.ImportFlg = True).Max(Function(x) x.DenpyoDate)

            '他端末で使用されている場合の処理を追加
            If ZaiFwUIUtil.IsMultiUserEnable = True Then
                ' The lock is taken again against the grid's current data, since dates or
                ' selections may have changed since Load.
                If ZaiFtUiUtil.SetGetsujiSelecterLock(Me.UserContext, uclShiwakeInput.ShiwakeData, yokkiToDate, Me.uclShiwakeInput.TsukisuData) = 1 Then
                    UIUtil.ShowMessage(UserContext, "Zai_Err_OccupyShiwakeTsuki")
                    Return
                End If
            End If

            ' Any status other than the check-return error counts as done: the capture date and
            ' the account data are saved and the form closes. With that error the form stays open.
            Dim importResultData As ZaiFw2ShiwakeListInputImportResultData = uclShiwakeInput.ExecuteShiwakeDataImport()
            If importResultData.Status <> ZaiFw2ShiwakeListInputImportResultData.StatusType.Error_CAlertDenpyoData_CheckDensanReturn Then

                ' The capture date only moves forward. For example, a stored 10th with maxDate the
                ' 15th becomes the 15th, a stored 20th stays the 20th, and a null date takes
                ' maxDate.
                Dim accountDataRow As ZaiFintechMappingAccountData.M_ZaiFintechMappingAccountRow = myDataHolder.FintechMappingAccountData.M_ZaiFintechMappingAccount.FindByJimushoIDNaibuIDAccountID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, myDataHolder.AccountID)

                If accountDataRow.IsCaptureDateNull OrElse accountDataRow.CaptureDate < maxDate Then
                    accountDataRow.CaptureDate = maxDate
                End If

                ' 金融連携-連携テーブル更新処理呼び出し
                Dim ftBusinessLogic As New ServiceGateway.ZaiFtFintechBusinessLogicGW
                ' Writes the whole held account-mapping dataset, carrying the updated CaptureDate,
                ' together with the fintech info data.
                ftBusinessLogic.SetAccountData(UserContext, myDataHolder.FintechMappingAccountData, myDataHolder.FintechInfoData)

                isImport = True
                ' isImport is set before Close so Closing skips the discard prompt. IsContinue
                ' becomes False only for ImportSuccess and True for ImportAlreadyAllRow; any other
                ' status leaves it unchanged.
                If importResultData.Status = ZaiFw2ShiwakeListInputImportResultData.StatusType.ImportSuccess Then
                    '取込成功の場合、連続
                    myDataHolder.IsContinue = False
                ElseIf importResultData.Status = ZaiFw2ShiwakeListInputImportResultData.StatusType.ImportAlreadyAllRow Then
                    '取込成功（既に取込済のほかなし）の場合、メニューへ戻る
                    myDataHolder.IsContinue = True
                End If

                Close()
            End If


        Catch ex As Exception
            UIUtil.ShowErrorMessage("取込ボタン押下時に例外が発生しました。", ex)
        End Try
    End Sub
#End Region

#Region "オーバーライドメソッド"
    ''' <summary>
    ''' キーイベント
    ''' </summary>
    ''' <param name="keyData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function ProcessDialogKey(keyData As System.Windows.Forms.Keys) As Boolean
        Try
            '取込ボタンフォーカス中、SHIFT+TAB、SHIFT+Enterが押下された場合
            If Me.ActiveControl Is btnBaseAffirmation AndAlso (keyData.Equals(Keys.Tab + Keys.Shift) OrElse keyData.Equals(Keys.Enter + Keys.Shift)) Then
                ' コントロール遷移処理：仕訳訂正コントロール内「インポートフラグ」欄の一番下の行を選択（明細末尾選択）する
                Me.ActiveControl = uclShiwakeInput
                ' Shift+Tab or Shift+Enter from the import button moves into the grid at the last
                ' row, ending on the FusenButton cell.
                uclShiwakeInput.dgdShiwakeDenpyo.ActiveCellKey = "ImportFlg"
                uclShiwakeInput.dgdShiwakeDenpyo.ActiveMRowIndex = uclShiwakeInput.dgdShiwakeDenpyo.MRows.Count - 1
                uclShiwakeInput.dgdShiwakeDenpyo.ActiveCellKey = "FusenButton"
                Return True
                '取込ボタンフォーカス中、TABが押下された場合
            ElseIf Me.ActiveControl Is btnBaseAffirmation AndAlso keyData.Equals(Keys.Tab) Then
                ' コントロール遷移処理：仕訳訂正コントロール内「インポートフラグ」欄の一番上の行を選択（明細先頭選択）する
                Me.ActiveControl = uclShiwakeInput
                uclShiwakeInput.dgdShiwakeDenpyo.ActiveCellKey = "ImportFlg"
                ' Plain Tab from the import button lands on the ImportFlg cell of the first row.
                uclShiwakeInput.dgdShiwakeDenpyo.ActiveMRowIndex = 0
                Return True
            Else
                ' Every other key, and these keys from other controls, goes through the standard
                ' dialog-key handling.
                Return MyBase.ProcessDialogKey(keyData)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("キー押下時の処理で例外が発生しました。", ex)
        End Try
        ' Reached only after an exception was caught. Nothing converts to False, so the key is
        ' reported as not handled.
        Return Nothing
    End Function
#End Region

#Region "プライベートメソッド"
    ''' <summary>
    ''' Zaimデータを取得するメソッド
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetZaimData()
        ' Runs inside Load while the dialog from ShowProgress is open; only the message changes,
        ' and the title is kept.
        SetProgressMessage(Nothing, "くふう Zaimより明細データを取得中。" + Chr(13) + Chr(10) + "しばらくお待ちください。")

        ' GetZaimMasterData returns True after CheckReturnCode has handled a service error. The
        ' form then closes and no rows are built.
        If GetZaimMasterData() Then
            Me.Close()
            Return
        End If

        ' Transactions are requested only for the held date range and account.
        moneyList = fintechUILogic.GetMoneyList(UserContext, myDataHolder.FromDate, myDataHolder.ToDate, myDataHolder.AccountID)
        ' The transaction response goes through the same return-code check; on failure no rows are
        ' built.
        If ZaiFtUiUtil.CheckReturnCode(UserContext, moneyList.ReturnCode, moneyList.ReturnMessage) Then
            Me.Close()
            Return
        End If

        SetProgressMessage(Nothing, "くふう Zaim明細データを変換中。" + Chr(13) + Chr(10) + "しばらくお待ちください。")

        ' i numbers the rows in fetch order and is stored as SerialNumber.
        Dim i As Integer = 0

        'ウォレット科目を取得
        Dim walletKamoku As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = KanjoKamokuData.M_ZaiKanjoKamoku.FindByJimushoIDNaibuIDKamokuNaibuID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, myDataHolder.FintechInfoData.M_ZaiFintechInfo(0).WalletKamokuNaibuID)
        ' A wallet subject whose ShiyoKbn is "0" counts as absent. Wallet sides of transactions
        ' then fall through to the non-wallet branch below, where the empty KamokuResult leaves
        ' them blank.
        If walletKamoku IsNot Nothing AndAlso walletKamoku.ShiyoKbn = "0" Then
            walletKamoku = Nothing
        End If
        'ウォレット補助科目を取得
        Dim walletHojoKamoku As ZaiHojoKamokuData.M_ZaiHojoKamokuRow = Nothing
        ' The wallet sub-subject is looked up only when the info row has one and the wallet
        ' subject allows sub-subjects.
        If Not myDataHolder.FintechInfoData.M_ZaiFintechInfo(0).IsWalletHojoNaibuIDNull AndAlso walletKamoku IsNot Nothing AndAlso walletKamoku.HojoShiyoKbn Then
            walletHojoKamoku = HojoKamoku.M_ZaiHojoKamoku.FindByJimushoIDNaibuIDKamokuNaibuIDHojoNaibuID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, myDataHolder.FintechInfoData.M_ZaiFintechInfo(0).WalletKamokuNaibuID, myDataHolder.FintechInfoData.M_ZaiFintechInfo(0).WalletHojoNaibuID)
        End If

        ' One scratch dataset with a single journal row is built once and reused for every
        ' transaction. Each pass overwrites its date, subjects and amount before the dataset goes
        ' to CallShohizeiKbnDefault, which takes the tax-rate date from row 0.
        Dim shiwakeVirturalDs As New ZaiShiwakeDenpyoData
        Dim shiwakeDataRow As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow = shiwakeVirturalDs.M_ZaiShiwakeDenpyo.NewM_ZaiShiwakeDenpyoRow
        shiwakeDataRow.JimushoID = UserContext.JimushoID
        shiwakeDataRow.NaibuID = UserContext.Komonsaki.NaibuID
        ' These -1 values are overwritten from the grid row of each transaction before the scratch
        ' row is used.
        shiwakeDataRow.KariHojoNaibuID = -1
        shiwakeDataRow.KashiHojoNaibuID = -1
        shiwakeDataRow.SerialNumber = 0
        shiwakeVirturalDs.M_ZaiShiwakeDenpyo.AddM_ZaiShiwakeDenpyoRow(shiwakeDataRow)

        ' kamokuTaikeiID chooses which predicted-category column KamokuConvert reads.
        Dim kamokuTaikeiID As Integer = BasicInfoData.M_ZaiBasicInfo(0).KamokuTaikeiID

        Dim yearsData As System.Collections.ObjectModel.ReadOnlyCollection(Of ZaiFwSeikyuKbnData)

        For Each _money In moneyList.Monies
            Dim row = shiwakeData.C_ZaiShiwakeListInputControlUse.NewC_ZaiShiwakeListInputControlUseRow
            ' MoneyID ties the grid row to its fetched transaction for F5 and to earlier imports
            ' through the BankMeisaiKey check below.
            row.UniqueKey = _money.MoneyID
            row.UniqueKeyNumber = 0
            row.UniqueKeySubNumber = 0
            row.UniqueKeyNumberForSort = row.UniqueKeyNumber
            row.SerialNumber = i
            row.DeleteKbn = False
            row.KessanKbn = "0"
            row.NaibuTorihikiKbn = False
            row.InputSortNumber = 0
            row.DenpyoNumber = 0
            row.SetKakuninMarkNaibuIDNull()

            ' When the date does not parse, the scratch row gets Date.MinValue, and
            ' CallShohizeiKbnDefault then uses yokkiToDate instead.
            If IsDate(_money.MoneyDate) Then
                row.DenpyoDate = _money.MoneyDate
                shiwakeDataRow.DenpyoDate = row.DenpyoDate
            Else
                shiwakeDataRow.DenpyoDate = Date.MinValue
            End If

            row.CategoryID = _money.CategoryID
            ' Category and genre names come only from active entries. A missing or inactive one
            ' shows an empty name, but the ID is kept.
            Dim catResult = categoryList.Where(Function(x) x.CategoryID = row.CategoryID AndAlso x.Active = 1)
            row.CategoryName = If(catResult.Count = 0, "", catResult(0).CategoryName)

            ' A GenreID of "0" is stored as an empty string, the same normalization KamokuConvert
            ' applies before matching mappings.
            row.GenreID = If(_money.GenreID = "0", "", _money.GenreID)
            Dim genreResult = genreList.Where(Function(x) x.CategoryID = _money.CategoryID AndAlso x.GenreID = row.GenreID AndAlso x.Active = 1)
            row.GenreName = If(genreResult.Count = 0, "", genreResult(0).GenreName)

            row.PlaceName = _money.PlaceName

            '摘要初期化
            Dim tekiyoWork As String = String.Empty

            '借方処理
            Dim convertResult As KamokuResult = KamokuConvert(_money, _money.ToAccountID, kamokuTaikeiID)
            ' The debit side is converted from ToAccountID and the credit side from FromAccountID.
            ' A wallet result takes the preloaded wallet subject and sub-subject, and no
            ' department is set on that path.
            If convertResult.isWallet AndAlso walletKamoku IsNot Nothing Then
                row.KariKamokuNaibuID = walletKamoku.KamokuNaibuID
                row.KariKamokuCode = walletKamoku.KamokuCodeChar.Trim
                row.KariKamokuName = walletKamoku.HyojiName
                row.KariHojoShiyoKbn = walletKamoku.HojoShiyoKbn
                row.KariSpaceHojoShiyoKbn = walletKamoku.SpaceHojoShiyoKbn
                row.KariBumonShiyoKbn = walletKamoku.BumonShiyoKbn
                row.KariProjectShiyoKbn = walletKamoku.ProjectShiyoKbn

                If walletHojoKamoku Is Nothing Then
                    row.KariHojoNaibuID = 0
                    row.KariHojoCode = ""
                    row.KariHojoName = ""
                Else
                    row.KariHojoNaibuID = walletHojoKamoku.HojoNaibuID
                    row.KariHojoCode = walletHojoKamoku.HojoCode
                    row.KariHojoName = walletHojoKamoku.HyojiName
                End If
            Else
                '補助科目を初期化
                row.KariHojoNaibuID = 0
                row.KariHojoCode = ""
                row.KariHojoName = ""
                ' When no subject is found, the side is left empty with every usage flag False.
                If convertResult.kamokuRow Is Nothing Then
                    row.KariKamokuNaibuID = 0
                    row.KariKamokuCode = ""
                    row.KariKamokuName = ""
                    row.KariHojoShiyoKbn = False
                    row.KariSpaceHojoShiyoKbn = False
                    row.KariBumonShiyoKbn = False
                    row.KariProjectShiyoKbn = False
                Else
                    row.KariKamokuNaibuID = convertResult.kamokuRow.KamokuNaibuID
                    row.KariKamokuCode = convertResult.kamokuRow.KamokuCodeChar.Trim
                    row.KariKamokuName = convertResult.kamokuRow.HyojiName
                    row.KariSpaceHojoShiyoKbn = convertResult.kamokuRow.SpaceHojoShiyoKbn
                    row.KariHojoShiyoKbn = convertResult.kamokuRow.HojoShiyoKbn
                    row.KariBumonShiyoKbn = convertResult.kamokuRow.BumonShiyoKbn
                    row.KariProjectShiyoKbn = convertResult.kamokuRow.ProjectShiyoKbn

                    If convertResult.hojoRow IsNot Nothing Then
                        row.KariHojoNaibuID = convertResult.hojoRow.HojoNaibuID
                        row.KariHojoCode = convertResult.hojoRow.HojoCode
                        row.KariHojoName = convertResult.hojoRow.HyojiName
                    End If
                End If
                ' Without a department the ID is set to DBNull rather than 0.
                If convertResult.bumonRow Is Nothing Then
                    row.SetKariBumonNaibuIDNull()
                    row.KariBumonCode = ""
                Else
                    row.KariBumonNaibuID = convertResult.bumonRow.BumonNaibuID
                    row.KariBumonCode = convertResult.bumonRow.BumonCode
                End If

                If convertResult.tekiyo <> String.Empty Then tekiyoWork = convertResult.tekiyo
            End If
            '貸方処理
            convertResult = KamokuConvert(_money, _money.FromAccountID, kamokuTaikeiID)
            ' Mirrors the debit branch for the credit side, using the result converted from
            ' FromAccountID.
            If convertResult.isWallet AndAlso walletKamoku IsNot Nothing Then
                row.KashiKamokuNaibuID = walletKamoku.KamokuNaibuID
                row.KashiKamokuCode = walletKamoku.KamokuCodeChar.Trim
                row.KashiKamokuName = walletKamoku.HyojiName
                row.KashiHojoShiyoKbn = walletKamoku.HojoShiyoKbn
                row.KashiSpaceHojoShiyoKbn = walletKamoku.SpaceHojoShiyoKbn
                row.KashiBumonShiyoKbn = walletKamoku.BumonShiyoKbn
                row.KashiProjectShiyoKbn = walletKamoku.ProjectShiyoKbn
                If walletHojoKamoku Is Nothing Then
                    row.KashiHojoNaibuID = 0
                    row.KashiHojoCode = ""
                    row.KashiHojoName = ""
                Else
                    row.KashiHojoNaibuID = walletHojoKamoku.HojoNaibuID
                    row.KashiHojoCode = walletHojoKamoku.HojoCode
                    row.KashiHojoName = walletHojoKamoku.HyojiName
                End If
            Else
                '補助科目を初期化
                row.KashiHojoNaibuID = 0
                row.KashiHojoCode = ""
                row.KashiHojoName = ""
                If convertResult.kamokuRow Is Nothing Then
                    row.KashiKamokuNaibuID = 0
                    row.KashiKamokuCode = ""
                    row.KashiKamokuName = ""
                    row.KashiHojoShiyoKbn = False
                    row.KashiSpaceHojoShiyoKbn = False
                    row.KashiBumonShiyoKbn = False
                    row.KashiProjectShiyoKbn = False
                Else
                    row.KashiKamokuNaibuID = convertResult.kamokuRow.KamokuNaibuID
                    row.KashiKamokuCode = convertResult.kamokuRow.KamokuCodeChar.Trim
                    row.KashiKamokuName = convertResult.kamokuRow.HyojiName
                    row.KashiHojoShiyoKbn = convertResult.kamokuRow.HojoShiyoKbn
                    row.KashiSpaceHojoShiyoKbn = convertResult.kamokuRow.SpaceHojoShiyoKbn
                    row.KashiBumonShiyoKbn = convertResult.kamokuRow.BumonShiyoKbn
                    row.KashiProjectShiyoKbn = convertResult.kamokuRow.ProjectShiyoKbn

                    If convertResult.hojoRow IsNot Nothing Then
                        row.KashiHojoNaibuID = convertResult.hojoRow.HojoNaibuID
                        row.KashiHojoCode = convertResult.hojoRow.HojoCode
                        row.KashiHojoName = convertResult.hojoRow.HyojiName
                    End If
                End If

                If convertResult.bumonRow Is Nothing Then
                    row.SetKashiBumonNaibuIDNull()
                    row.KashiBumonCode = ""
                Else
                    row.KashiBumonNaibuID = convertResult.bumonRow.BumonNaibuID
                    row.KashiBumonCode = convertResult.bumonRow.BumonCode
                End If

                ' A non-empty credit description overwrites the debit one. For example, debit
                ' "Rent" with credit "Fee" gives "Fee", while debit "Rent" with an empty credit
                ' keeps "Rent".
                If convertResult.tekiyo <> String.Empty Then tekiyoWork = convertResult.tekiyo
            End If

            ' Neutral tax values. They stay for any side whose subject is unresolved; sides with a
            ' subject are overwritten below.
            row.KariInputKbn = "0"
            row.KariZeiritsuKbn = "0"
            row.KariKazeiKbn = 0
            row.KariSeikyuKbn = "2"
            row.KashiInputKbn = "0"
            row.KashiZeiritsuKbn = "0"
            row.KashiKazeiKbn = 0
            row.KashiSeikyuKbn = "2"

            '金額
            row.Kingaku = DecimalUtil.CutDecimal(_money.Amount)

            '摘要
            If tekiyoWork = String.Empty Then
                ' When no mapping gave a description, the place name of the transaction is used.
                row.Tekiyo = _money.PlaceName
            Else
                row.Tekiyo = tekiyoWork
            End If

            ' Copies the resolved sides into the scratch row so the tax default service sees this
            ' transaction and not the previous one.
            shiwakeDataRow.KariKamokuNaibuID = row.KariKamokuNaibuID
            shiwakeDataRow.KariHojoNaibuID = row.KariHojoNaibuID
            shiwakeDataRow.KariBumonNaibuID = row.KariBumonNaibuID
            shiwakeDataRow.KashiKamokuNaibuID = row.KashiKamokuNaibuID
            shiwakeDataRow.KashiHojoNaibuID = row.KashiHojoNaibuID
            shiwakeDataRow.KashiBumonNaibuID = row.KashiBumonNaibuID
            shiwakeDataRow.Kingaku = row.Kingaku

            Dim myMode As ShohizeiKbnDefaultMode = ShohizeiKbnDefaultMode.none
            ' The mode follows which sides got a subject ID above 0. For example, debit 12 with
            ' credit 0 gives KarikataOnly, so only the debit tax fields take the defaults.
            If shiwakeDataRow.KariKamokuNaibuID > 0 Then
                If shiwakeDataRow.KashiKamokuNaibuID > 0 Then
                    myMode = ShohizeiKbnDefaultMode.KariKashi
                Else
                    myMode = ShohizeiKbnDefaultMode.KarikataOnly
                End If
            ElseIf shiwakeDataRow.KashiKamokuNaibuID > 0 Then
                myMode = ShohizeiKbnDefaultMode.KashikataOnly
            End If

            ' With neither side resolved, the service is not called and the neutral values remain.
            If myMode <> ShohizeiKbnDefaultMode.none Then
                '消費税区分の設定
                Dim shzKbnDefault As ZaiFw2ShiwakeShohizeiKbnDefaultSetteiOutputData = CallShohizeiKbnDefault(shiwakeVirturalDs)

                If myMode = ShohizeiKbnDefaultMode.KariKashi OrElse myMode = ShohizeiKbnDefaultMode.KarikataOnly Then
                    '借方消費税区分
                    row.KariInputKbn = shzKbnDefault.KariInputKbn
                    row.KariZeiritsuKbn = shzKbnDefault.KariZeiritsuKbn
                    row.KariKazeiKbn = shzKbnDefault.KariKazeiKbn
                    row.KariSeikyuKbn = shzKbnDefault.KariSeikyuKbn
                End If
                If myMode = ShohizeiKbnDefaultMode.KariKashi OrElse myMode = ShohizeiKbnDefaultMode.KashikataOnly Then
                    '貸方消費税区分
                    row.KashiInputKbn = shzKbnDefault.KashiInputKbn
                    row.KashiZeiritsuKbn = shzKbnDefault.KashiZeiritsuKbn
                    row.KashiKazeiKbn = shzKbnDefault.KashiKazeiKbn
                    row.KashiSeikyuKbn = shzKbnDefault.KashiSeikyuKbn
                End If
            End If

            ' Billing-category data is fetched for each row's slip date and passed to
            ' SetTokureiName, whose returned row replaces row from here on.
            yearsData = seikyuLogicGW.GetSeikyuKbn(UserContext, row.DenpyoDate, True, True)
            row = ZaiFtUiUtil.SetTokureiName(Me.UserContext, row, KanjoKamokuData, HojoKamoku, yearsData)

            row.IsZeigakuDenpyoOmit = Me.BasicInfoData.M_ZaiBasicInfo(0).ZeinukiOmitZeiShiwakeKbn

            '取込済の明細が存在するか
            If bankImportData.ShiwakeDenpyoExtensionData.M_ZaiShiwakeDenpyoExtension.Where(Function(x) x.BankMeisaiKey = row.UniqueKey).Count <> 0 Then
                '存在したら

                'ステータスを取込済
                row.Status = "取込済"
                ' Rows whose MoneyID already appears as BankMeisaiKey in an extension row are
                ' marked imported and start unchecked. All other rows start checked with
                ' StaticStatus 0.
                row.StaticStatus = 1
                'インポートフラグをチェック無し
                row.ImportFlg = False
            Else
                '存在しなかったら

                'インポートフラグをチェック有り
                row.ImportFlg = True
                'ステータスを空欄
                row.StaticStatus = 0
            End If

            ' Rows are added in fetch order, which matches SerialNumber.
            shiwakeData.C_ZaiShiwakeListInputControlUse.AddC_ZaiShiwakeListInputControlUseRow(row)
            i += 1
        Next

        Try
            ' Grid redraw is suspended while the whole dataset is bound and its values set, and it
            ' is restored in Finally even if binding fails.
            uclShiwakeInput.dgdShiwakeDenpyo.Redraw = False
            uclShiwakeInput.ShiwakeData = shiwakeData
            uclShiwakeInput.SetAllValue()
        Finally
            uclShiwakeInput.dgdShiwakeDenpyo.Redraw = True
        End Try
    End Sub

    ''' <summary>
    ''' Zaimのマスタ情報を取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetZaimMasterData() As Boolean
        'カテゴリ一覧取得
        Dim categoryResult As ZaiFwFintechCategoryListResultModel = fintechUILogic.GetCategoryList(UserContext)
        ' CheckReturnCode returns True on an error response. The first failing call stops the
        ' rest, so categoryList or genreList may stay Nothing.
        If ZaiFtUiUtil.CheckReturnCode(UserContext, categoryResult.ReturnCode, categoryResult.ReturnMessage) Then
            Return True
        End If
        categoryList = categoryResult.Categories

        'ジャンル一覧取得
        Dim genreResult As ZaiFwFintechGenreListResultModel = fintechUILogic.GetGenreList(UserContext)
        If ZaiFtUiUtil.CheckReturnCode(UserContext, genreResult.ReturnCode, genreResult.ReturnMessage) Then
            Return True
        End If
        genreList = genreResult.Genres

        ' False means both lists were loaded.
        Return False
    End Function

    ''' <summary>
    ''' 明細の口座情報を勘定科目にコンバート
    ''' </summary>
    ''' <param name="data"> 明細データ </param>
    ''' <param name="account_id"> コンバート元の口座ID </param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function KamokuConvert(ByVal data As ZaiFwFintechMoney, ByVal account_id As String, ByVal kamokuTaikeiID As Integer) As KamokuResult
        '戻り値格納
        Dim setResult As New KamokuResult
        ' The defaults mean nothing matched: not a wallet, no subject, sub-subject or department,
        ' and an empty description. GetZaimData treats a Nothing kamokuRow as an empty side.
        setResult.isWallet = False
        setResult.kamokuRow = Nothing
        setResult.hojoRow = Nothing
        setResult.bumonRow = Nothing
        setResult.tekiyo = String.Empty

        'ジャンルID
        Dim genreWork As String = If(data.GenreID = "0", "", data.GenreID)
        '非表示科目には変換しない
        Dim resultKanjo() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Nothing

        '対象の口座がない場合
        If account_id = "0" OrElse account_id = String.Empty Then
            '変換結果を初期化
            Dim isConvert As Boolean = False
            'マッピング情報を取得
            Dim mappingList = bankImportData.FintechMappingBankData.M_ZaiFintechMappingBank.Where(Function(x) x.CategoryID = data.CategoryID)
            'ヒットしたマッピング情報
            Dim kagetsuMappingData As ZaiFintechMappingBankData.M_ZaiFintechMappingBankRow = Nothing
            '利用場所の指定があるマッピングを連番順に検索
            For Each mappingRow In From x In mappingList
                                 Where Not x.PlaceName.Trim = "" Order By x.Renban
                Dim isHit As Boolean = False
                ' A mapping with no genre applies to every genre of its category; otherwise its
                ' genre must equal the normalized genre.
                If mappingRow.IsGenreIDNull OrElse mappingRow.GenreID = genreWork Then
                    ' PlaceConditions chooses the test: 1 contains, 2 starts with, 3 ends with, 4
                    ' equals. For example, mapping place "Mart" against transaction place "Mart
                    ' Ekimae" hits for 1 and 2 but not for 3 or 4. Any other value never hits.
                    Select Case mappingRow.PlaceConditions
                        Case "1"
                            isHit = data.PlaceName.Contains(mappingRow.PlaceName)
                        Case "2"
                            isHit = data.PlaceName.StartsWith(mappingRow.PlaceName, StringComparison.Ordinal)
                        Case "3"
                            isHit = data.PlaceName.EndsWith(mappingRow.PlaceName, StringComparison.Ordinal)
                        Case "4"
                            isHit = data.PlaceName = mappingRow.PlaceName
                    End Select
                End If
                ' The first hit in Renban order wins, so a lower Renban takes priority over any
                ' later mapping that would also match.
                If isHit Then
                    kagetsuMappingData = mappingRow
                    Exit For
                End If
            Next
            'ヒットしなかったら利用場所の指定がないマッピングを適用する
            If kagetsuMappingData Is Nothing Then
                ' Mappings without a place name are a fallback. They are tried only when no
                ' place-specific mapping hit, again lowest Renban first.
                For Each mappingRow In From x In mappingList
                                     Where x.PlaceName.Trim = "" Order By x.Renban
                    If mappingRow.IsGenreIDNull OrElse mappingRow.GenreID = genreWork Then
                        kagetsuMappingData = mappingRow
                        Exit For
                    End If
                Next
            End If
            ' Once a mapping is chosen, the predicted-category path is skipped even if the mapped
            ' subject turns out to be unusable, and the side then stays without a subject.
            If kagetsuMappingData IsNot Nothing Then
                isConvert = True

                setResult.kamokuRow = KanjoKamokuData.M_ZaiKanjoKamoku.FindByJimushoIDNaibuIDKamokuNaibuID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, kagetsuMappingData.KamokuNaibuID)
                ' A subject with ShiyoKbn "0" is discarded, and no sub-subject or department is
                ' looked up after it.
                If setResult.kamokuRow IsNot Nothing AndAlso setResult.kamokuRow.ShiyoKbn = "0" Then
                    setResult.kamokuRow = Nothing
                End If
                If setResult.kamokuRow IsNot Nothing Then
                    ' The mapped sub-subject is used only when the subject allows sub-subjects.
                    If Not kagetsuMappingData.IsHojoNaibuIDNull AndAlso setResult.kamokuRow.HojoShiyoKbn = True Then
                        setResult.hojoRow = HojoKamoku.M_ZaiHojoKamoku.FindByJimushoIDNaibuIDKamokuNaibuIDHojoNaibuID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, kagetsuMappingData.KamokuNaibuID, kagetsuMappingData.HojoNaibuID)
                    End If
                End If
                If setResult.kamokuRow IsNot Nothing Then
                    ' A department is looked up only when department or project management is on
                    ' and the subject allows the matching kind.
                    If (BasicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn = True AndAlso setResult.kamokuRow.BumonShiyoKbn = True) OrElse (BasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn = True AndAlso setResult.kamokuRow.ProjectShiyoKbn = True) Then
                        '部門の区分を求める
                        Dim zaiKomonsakiBumonInfo As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow = KomonsakiBumonInfo.M_CmmZaiKomonsakiBumonInfo.FindByJimushoIDNaibuIDBumonNaibuID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, kagetsuMappingData.BumonNaibuID)
                        If zaiKomonsakiBumonInfo IsNot Nothing Then
                            Dim kyoutsuhiBumon As String = zaiKomonsakiBumonInfo.KyotsuhiBumon
                            ' KyotsuhiBumon "0" or "1" is accepted only under department
                            ' management, and "5" or "6" only under project management; any other
                            ' value leaves bumonRow Nothing.
                            If kyoutsuhiBumon = "0" OrElse kyoutsuhiBumon = "1" Then
                                If BasicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn = True Then
                                    setResult.bumonRow = zaiKomonsakiBumonInfo
                                End If
                            ElseIf kyoutsuhiBumon = "5" OrElse kyoutsuhiBumon = "6" Then
                                If BasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn = True Then
                                    setResult.bumonRow = zaiKomonsakiBumonInfo
                                End If
                            End If
                        End If
                    End If
                End If

                '摘要
                Select Case kagetsuMappingData.TekiyoConditions
                    ' TekiyoConditions builds the description: 1 gives the mapping text alone, 2
                    ' the mapping text then the place, and 3 the place then the mapping text,
                    ' joined by one space. For example, text "Lunch" and place "Cafe" give "Lunch
                    ' Cafe" for 2 and "Cafe Lunch" for 3. Other values leave it empty.
                    Case "1"
                        setResult.tekiyo = kagetsuMappingData.Tekiyo
                    Case "2"
                        setResult.tekiyo = kagetsuMappingData.Tekiyo & Space(1) & data.PlaceName
                    Case "3"
                        setResult.tekiyo = data.PlaceName & Space(1) & kagetsuMappingData.Tekiyo
                End Select
            End If

            'マッピングにヒットしなかった場合
            If Not isConvert Then
                'マッピングがない場合、予想変換情報から予想区分を求めて科目を選ぶ
                Dim _yosoConvert = bankImportData.FintechYosoConvertBankData.M_ZaiFintechYosoConvertBank.FindByJimushoIDCategoryIDGenreID(UserContext.JimushoID, data.CategoryID, genreWork)
                ' The predicted conversion is looked up by category and normalized genre. When
                ' none exists, the side is left unset.
                If _yosoConvert IsNot Nothing Then

                    Dim yosoKubun As String = String.Empty

                    ' Subject systems 2 and 3 use IgyoYosoKbn; all others use YosoKbn, which may
                    ' be remapped below.
                    If kamokuTaikeiID = 2 OrElse kamokuTaikeiID = 3 Then
                        yosoKubun = _yosoConvert.IgyoYosoKbn
                    Else
                        yosoKubun = _yosoConvert.YosoKbn
                        '銀行の相手科目の設定をチェック
                        If myDataHolder.FintechInfoData.M_ZaiFintechInfo(0).BankAiteKamoku = "1" Then
                            '販管→製造の予想区分変換
                            Dim hankanSeizouConvertData = bankImportData.FintechHankanSeizoConvertData.M_ZaiFintechHankanSeizoConvert.FindByJimushoIDYosoKbnHankan(UserContext.JimushoID, yosoKubun)
                            ' When BankAiteKamoku is "1" and a conversion row exists, the category
                            ' is replaced by the column for subject system 0, 1 or 4. The original
                            ' is kept when that column is null or the system is any other value.
                            If hankanSeizouConvertData IsNot Nothing Then
                                Select Case kamokuTaikeiID
                                    Case 0
                                        If Not hankanSeizouConvertData.IsYosoKbnSeizoHojinNull Then
                                            yosoKubun = hankanSeizouConvertData.YosoKbnSeizoHojin
                                        End If
                                    Case 1
                                        If Not hankanSeizouConvertData.IsYosoKbnSeizoKojinNull Then
                                            yosoKubun = hankanSeizouConvertData.YosoKbnSeizoKojin
                                        End If
                                    Case 4
                                        If Not hankanSeizouConvertData.IsYosoKbnSeizoKensetsuNull Then
                                            yosoKubun = hankanSeizouConvertData.YosoKbnSeizoKensetsu
                                        End If
                                End Select
                            End If
                        End If
                    End If

                    ' Single quotes are doubled so the value can sit inside the DataTable.Select
                    ' filter, and If(yosoKubun, ...) turns Nothing into an empty string.
                    resultKanjo = KanjoKamokuData.M_ZaiKanjoKamoku.Select(String.Format("YosoKbn='{0}'", If(yosoKubun, String.Empty).Replace("'", "''")))
                    If resultKanjo.Length <> 0 Then
                        ' Only the first subject with that category is looked at; if its ShiyoKbn
                        ' is not "1", no other candidate is tried.
                        If resultKanjo(0).ShiyoKbn = "1" Then
                            setResult.kamokuRow = resultKanjo(0)
                            '科目が見つかったら勘定科目の値を返す
                            Return setResult
                        End If
                    End If
                End If
            End If
        ElseIf account_id = "1" Then
            '対象がウォレットの場合

            'ウォレット科目情報を返す
            setResult.isWallet = True
        Else
            '対象がウォレット以外の場合

            'マッピング情報を取得する
            Dim result = myDataHolder.FintechMappingAccountData.M_ZaiFintechMappingAccount.FindByJimushoIDNaibuIDAccountID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, account_id)
            ' Other account IDs go through the held per-account mapping. A missing or inactive
            ' mapping, or a subject not in use, returns the empty defaults.
            If result IsNot Nothing Then
                '有効であれば
                If result.IsActive Then
                    '使用区分が１の科目のみ対象とする
                    resultKanjo = KanjoKamokuData.M_ZaiKanjoKamoku.Select(String.Format("KamokuNaibuID={0} and ShiyoKbn='1'", result.KamokuNaibuID))
                    If resultKanjo.Length <> 0 Then
                        setResult.kamokuRow = resultKanjo(0)

                        ' The sub-subject is taken whenever the mapping has one; this path sets no
                        ' department and no description.
                        If Not result.IsHojoNaibuIDNull Then
                            '補助科目
                            setResult.hojoRow = HojoKamoku.M_ZaiHojoKamoku.FindByJimushoIDNaibuIDKamokuNaibuIDHojoNaibuID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, result.KamokuNaibuID, result.HojoNaibuID)
                        End If

                        '科目が見つかったら勘定科目の値を返す
                        Return setResult
                    End If
                End If
            End If
        End If

        'あてはまるものがなかった場合は、初期値を返す
        Return setResult
    End Function

    ''' <summary>
    ''' Builds the input for the default tax-category service from the one-row scratch dataset and
    ''' the master datasets held by the grid control.
    ''' </summary>
    Private Function CallShohizeiKbnDefault(ByVal dsShiwake As ZaiShiwakeDenpyoData) As ZaiFw2ShiwakeShohizeiKbnDefaultSetteiOutputData
        Dim dsInput_ShohizeiKbnDefault As New ZaiFw2ShiwakeShohizeiKbnDefaultSetteiInputData
        dsInput_ShohizeiKbnDefault.CShiwakeDs = dsShiwake
        dsInput_ShohizeiKbnDefault.KomonsakiInfoDs = CmmKomonsakiInfo
        dsInput_ShohizeiKbnDefault.KazeiKbnDs = KazeiKbn
        dsInput_ShohizeiKbnDefault.KazeiKbnSetteiDs = KazeiKbnSetteiData
        dsInput_ShohizeiKbnDefault.BasicInfoDs = BasicInfoData

        Dim serviceGW As New ZaiFwShohizeiKbnLogicGW
        Dim zeiritsuList As ZaiFwZeiritsuListData()

        ' Tax rates are fetched for the scratch row's slip date, or for yokkiToDate when that date
        ' is Date.MinValue because the transaction date did not parse.
        zeiritsuList = serviceGW.GetZeiritsuList(UserContext, Me.Zeiritsu, BasicInfoData.M_ZaiBasicInfo(0).UseBeforeTermNewTax, If(dsShiwake.M_ZaiShiwakeDenpyo(0).DenpyoDate = Date.MinValue, Me.yokkiToDate, dsShiwake.M_ZaiShiwakeDenpyo(0).DenpyoDate))

        Dim uiLogic As New ZaiFw2ShohizeiKbnLogicGW
        Dim resultData As ZaiFw2ShiwakeShohizeiKbnDefaultSetteiOutputData
        ' The tax-account IDs, the predicted-category data and the subject datasets all come
        ' through the grid control's properties.
        resultData = uiLogic.GetShiwakeShohizeiKbnDefaultDBLess2(UserContext, dsInput_ShohizeiKbnDefault, KariukeShohizeiNaibuID, KaribaraiShohizeiNaibuID, YosoShikibetsuShohizeiKbn, KanjoKamokuData, HojoKamoku, KomonsakiBumonInfo, CmmKomonsakiEarlyShohizeiInfo, zeiritsuList)
        Return resultData
    End Function

    ''' <summary>
    ''' none is -1, so it differs from the three real modes, which take 0 to 2.
    ''' </summary>
    Private Enum ShohizeiKbnDefaultMode
        KarikataOnly
        KashikataOnly
        KariKashi
        none = -1
    End Enum

#End Region

#Region "プライベートクラス"
    ''' <summary>
    ''' 科目コンバート結果戻り値
    ''' </summary>
    ''' <remarks></remarks>
    Private Structure KamokuResult
        ''' <summary>
        ''' Filled by KamokuConvert. When isWallet is True the row fields stay Nothing, and
        ''' GetZaimData supplies the wallet subject instead.
        ''' </summary>
        Friend kamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        Friend hojoRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow
        Friend bumonRow As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow
        Friend tekiyo As String
        Friend isWallet As Boolean
    End Structure

#End Region

#Region "プログレス処理"
    ''' <summary>
    ''' プログレス表示処理
    ''' </summary>
    ''' <param name="Title"></param>
    ''' <param name="Message"></param>
    ''' <remarks></remarks>
    Public Sub ShowProgress(ByVal Title As String, ByVal Message As String)
        ' Each call creates a new dialog, and only the latest one is kept in myProgress, so every
        ' call should be paired with CloseProgress.
        myProgress = New Framework.UI.JalnorexProgressDialog
        myProgress.Title = Title
        myProgress.Message = Message
        myProgress.TextVisible = True
        myProgress.UseWaitMessage = True
        myProgress.Maximum = 100
        myProgress.Value = 0
        myProgress.Style = Infragistics.Win.UltraWinProgressBar.ProgressBarStyle.Continuous
        ' The dialog is shown modeless with this form as owner, so Load goes on running while it
        ' is displayed.
        myProgress.Show(Me)
    End Sub

    ''' <summary>
    ''' プログレスメッセージの設定
    ''' </summary>
    ''' <param name="Title">タイトル</param>
    ''' <param name="Message">メッセージ</param>
    ''' <remarks></remarks>
    Private Sub SetProgressMessage(ByVal Title As String, ByVal Message As String)
        ' Nothing leaves the current title or message unchanged, which is how GetZaimData changes
        ' only the message. The method does nothing when no dialog is open.
        If myProgress IsNot Nothing Then
            If Title IsNot Nothing Then
                myProgress.Title = Title
            End If
            If Message IsNot Nothing Then
                myProgress.Message = Message
            End If
        End If
    End Sub

    ''' <summary>
    ''' プログレス非表示処理
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub CloseProgress()
        ' Clearing the field makes later SetProgressMessage and CloseProgress calls do nothing.
        If myProgress IsNot Nothing Then
            myProgress.Close()
            myProgress = Nothing
        End If
    End Sub
#End Region

#Region "バイト数変換"
    ''' <summary>
    ''' 文字列のバイト数を算出するメソッド
    ''' </summary>
    ''' <param name="mojiretsu">文字列変数</param>
    ''' <returns>バイト数</returns>
    ''' <remarks></remarks>
    Private Function GetByteCount(ByVal mojiretsu As String) As Integer
        ' Counts bytes as encoded in Shift_JIS, where ASCII characters take one byte and
        ' full-width characters usually take two.
        Dim byteCount As Integer = System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(mojiretsu)
        Return byteCount
    End Function
#End Region

End Class
