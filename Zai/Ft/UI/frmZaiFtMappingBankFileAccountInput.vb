' Lets the user map each account found in a converted bank-file import to a ledger subject (科目)
' and an optional sub-subject (補助科目), and choose the cash subject and how the counter-subject is
' imported. Load reads the saved mappings through the business-logic gateway and reduces
' BankFileDataConvertResult.CommonData to distinct AccountInfo values. It builds one row per
' account in useAccountData with a derived AccountID and display name, restores earlier subject
' IDs from accountDBData, and binds the rows to the grid through a view sorted by AccountID. Cell
' events check codes against the guiKamoku and guiHojo guide data, and SetKamoku and SetHojoKamoku
' write names and internal IDs into each grid row. The confirm button sets isNextProcessTransition
' and closes the form; FormClosing validates, merges and saves, and FormClosed turns the flag into
' DialogResult OK or Cancel.
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI

Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI

''' <summary>
''' 口座マッピング設定画面クラス
''' </summary>
''' <remarks>
''' 以前は基幹98帳簿入力（Pap998frmZaiMappingBankFileAccountInput)として存在してたが、
''' 財務実行「050-001定期処理＞050-001-102 現預金取込＞050-001-102-002 現預金取込＞
''' 050-001-102-002-001 口座マッピング設定」機能の作成に伴い、この画面に移設した。
''' </remarks>
Public Class frmZaiFtMappingBankFileAccountInput

    Inherits frmZaiFwFormBase

#Region "変数定義"
    ''' <summary>
    ''' Set to True only as the last step of a successful Load. Until then FormClosing returns at
    ''' once, so a form closed after a load error skips validation, saving and the discard prompt.
    ''' </summary>
    Private isFormLoadComplete As Boolean = False
    ''' <summary>
    ''' True only while a close started by the confirm button is in progress. FormClosing uses it to
    ''' choose between validate-and-save and asking whether to discard. Every failed check resets it
    ''' to False, so FormClosed reports OK only after a successful pass.
    ''' </summary>
    Private isNextProcessTransition As Boolean = False
    ''' <summary>
    ''' Rows built by Load from the import, one per account. The grid edits them through
    ''' accountMappingView, FormClosing merges them into accountDBData, and UseAccountList exposes
    ''' them to the caller.
    ''' </summary>
    Private useAccountData As ZaiFintechBankFileMappingAccountData
    ''' <summary>
    ''' Mappings already stored on the server. Load uses them to prefill subjects by AccountID and
    ''' DataType. FormClosing adds new accounts to them, updates existing ones, and sends the whole
    ''' set back when saving is enabled.
    ''' </summary>
    Private accountDBData As ZaiFintechBankFileMappingAccountData
    ''' <summary>
    ''' Default view of useAccountData, sorted by AccountID and used as the grid's data source. Grid
    ''' row order therefore follows AccountID rather than the order of the import.
    ''' </summary>
    Private accountMappingView As DataView
    ''' <summary>
    ''' Stays at this value when no usable account remains after filtering. Otherwise Load replaces
    ''' it with the distinct bank names joined by "、".
    ''' </summary>
    Private financialName As String = "不明"
    ''' <summary>
    ''' Receives the IME reading typed into a code cell. DispGuide attaches the grid's Ime handler
    ''' just before a guide opens, and both GuideClose handlers set it to Nothing. Between those two
    ''' points, ResultString sends the reading to the open guide's search.
    ''' </summary>
    Friend WithEvents furigana As GrapeCity.Win.ElTabelle.ImeHandler = New GrapeCity.Win.ElTabelle.ImeHandler()

    ''' <summary>
    ''' WM_SYSCOMMAND and SC_CLOSE let WndProc recognise a close from the system menu or the
    ''' title-bar button.
    ''' </summary>
    Private Const WM_SYSCOMMAND As Integer = &H112
    Private Const SC_CLOSE As Integer = &HF060

    ''' <summary>
    ''' Grid column indexes. ColumnKamokuCode (1) and ColumnHojoCode (3) match the literal 1 and 3
    ''' passed to MPosition elsewhere, so changing the grid layout means changing both.
    ''' </summary>
    Private Const ColumnAccountName As Integer = 0
    Private Const ColumnKamokuCode As Integer = 1
    Private Const ColumnKamokuName As Integer = 2
    Private Const ColumnHojoCode As Integer = 3
    Private Const ColumnHojoName As Integer = 4

    '19445 2016/06/15 INS-S
    '入力したデータを保存するか否かスイッチ
    Private isAccountMappingSave As Boolean = True
    '19445 2016/06/15 INS-E

#End Region

#Region "プロパティ"

    ''' <summary>
    ''' 基本情報データをプロパティ化
    ''' </summary>
    ''' <value>基本情報データ</value>
    ''' <returns>基本情報データ</returns>
    ''' <remarks></remarks>
    Public Property Basicinfo As Fw.Data.ZaiBasicInfoData

    ''' <summary>
    ''' クラウドファーム情報データをプロパティ化
    ''' </summary>
    ''' <value>クラウドファーム情報データ</value>
    ''' <returns>クラウドファーム情報データ</returns>
    ''' <remarks></remarks>
    Public Property FintechInfo As Fw.Data.ZaiFintechInfoData

    ''' <summary>
    ''' 現預金フォーマット変換結果モデル
    ''' </summary>
    ''' <value>現預金フォーマット変換結果モデル</value>
    ''' <returns>現預金フォーマット変換結果モデル</returns>
    ''' <remarks></remarks>
    Public Property BankFileDataConvertResult As Fw.Data.ZaiFwFintechBankFileDataConvertResultModel

    ''' <summary>
    ''' 取込ファイルのパス
    ''' </summary>
    ''' <value>取込ファイルのパス</value>
    ''' <remarks></remarks>
    Public WriteOnly Property ImportFilePath As String
        Set(value As String)
            ' Only shown in the label. No value is kept, so the path cannot be read back.
            lblImportFileName.Text = value
        End Set
    End Property

    ''' <summary>
    ''' マッピング対象の口座一覧
    ''' </summary>
    ''' <returns>マッピング対象の口座一覧</returns>
    ''' <remarks>マッピング対象の口座一覧を格納します。</remarks>
    Public ReadOnly Property UseAccountList As ZaiFintechBankFileMappingAccountData
        Get
            ' Nothing before Load has run and again after Disposed. Disposed also calls Clear on
            ' this same dataset, so a caller holding the reference sees it emptied.
            Return useAccountData
        End Get
    End Property

    ''' <summary>
    ''' 取込データに含まれる金融機関名を返す
    ''' </summary>
    Public ReadOnly Property FinancialInstitutionName As String
        Get
            ' Either "不明" or the joined bank names built in Load.
            Return financialName
        End Get
    End Property

    '全期間開始日付
    Public Property MinDate As Date

    '全期間終了日付
    Public Property MaxDate As Date

    '直近の確定月の月末日付
    Public Property YokkiToDate As Date

    '月数データ
    Public Property TsukisuData As CZaiTsukisuData

    ''' <summary>
    ''' Compared with "1" throughout Load: it blanks BranchName, selects the AccountID and
    ''' display-name formats, and decides whether the cash group is visible. It is also stored on
    ''' each row and is part of the key used to find saved mappings, so the same account under
    ''' another DataType gets a separate mapping.
    ''' </summary>
    Public Property DataType As String
#End Region

#Region "口座マッピング設定画面_イベント"

    '===================================================================================
    ' Name       : frmZaiFtMappingBankFileAccountInput_Load
    ' Content    : 画面の初期化処理
    '　　　　      
    ' Argument   : sender - Object
    '            : e      - EventArgs
    ' Return     : N/A
    ' Comment    : N/A
    ' Create     : 2018.05 新規作成
    ' Update     : 
    '===================================================================================
    Private Sub frmZaiFtMappingBankFileAccountInput_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The whole load runs in one Try. Any exception shows a message and closes the form, and
        ' isFormLoadComplete stays False, so FormClosing does nothing and FormClosed reports
        ' Cancel.
        Try
            '口座マッピングデータを取得
            accountDBData = CType(New ServiceGateway.ZaiFtFintechBusinessLogicGW().GetBankFileAccountData(UserContext), ZaiFintechBankFileMappingAccountData)

            '変換結果から取得した口座一覧
            Dim tmpFormatCnvResultAccountList As New List(Of AccountInfo)
            '金融機関名一覧
            Dim bankCodeList As New List(Of String)
            '変換結果に含まれる口座一覧に重複している口座がある場合は、削除する
            For Each tmpAccountInfo As AccountInfo In
                BankFileDataConvertResult.CommonData.Select(Function(x) New AccountInfo() With { _
                                                                                            .BankCode = x.BankCode,
                                                                                            .BankName = x.BankName,
                                                                                            .BranchCode = x.BranchCode,
                                                                                            .BranchName = If(DataType = "1", String.Empty, x.BranchName),
                                                                                            .AccountType = x.AccountType,
                                                                                            .AccountNumber = x.AccountNumber,
                                                                                            .AccountName = x.AccountName
                                                               }).Distinct()
                '金融機関名、支店名、口座番号、口座名のいずれもブランクの行は対象外とする
                If tmpAccountInfo.BankName = String.Empty AndAlso
                    tmpAccountInfo.BranchName = String.Empty AndAlso
                    tmpAccountInfo.AccountNumber = String.Empty AndAlso
                    tmpAccountInfo.AccountName = String.Empty Then
                    ' Only these four fields are tested. A row with just a BankCode or AccountType
                    ' is still dropped, but a row with any one of the four filled is kept.
                    Continue For
                End If
                ' The values arriving here are already distinct. AccountInfo is a structure, so
                ' Distinct compares all seven fields by value, and BranchName was blanked first
                ' when DataType is "1". Two rows that differ only in branch name therefore count
                ' as one. The copy applies the same blanking again.
                tmpFormatCnvResultAccountList.Add(New AccountInfo With {
                                                      .BankCode = tmpAccountInfo.BankCode,
                                                      .BankName = tmpAccountInfo.BankName,
                                                      .BranchCode = tmpAccountInfo.BranchCode,
                                                      .BranchName = If(DataType = "1", String.Empty, tmpAccountInfo.BranchName),
                                                      .AccountType = tmpAccountInfo.AccountType,
                                                      .AccountNumber = tmpAccountInfo.AccountNumber,
                                                      .AccountName = tmpAccountInfo.AccountName
                                                  })
            Next

            ' Collects bank names in the order they first appear, skipping repeats. For example,
            ' accounts at A, B and A give "A、B". A kept row with a blank BankName adds one empty
            ' entry to the join.
            If tmpFormatCnvResultAccountList.Count > 0 Then
                For index As Integer = 0 To tmpFormatCnvResultAccountList.Count - 1
                    ' The list is named bankCodeList but is filled with BankName values.
                    If Not bankCodeList.Contains(tmpFormatCnvResultAccountList(index).BankName) Then
                        bankCodeList.Add(tmpFormatCnvResultAccountList(index).BankName)
                    End If
                Next
                financialName = String.Join("、", bankCodeList.ToArray)
            Else
                ' With no usable account, one placeholder row labelled "取込データ" is added so the
                ' grid still has a row to map. Saving is switched off, and financialName keeps its
                ' default.
                tmpFormatCnvResultAccountList.Add(New AccountInfo() With {
                                                      .BankCode = String.Empty,
                                                      .BankName = "取込データ",
                                                      .BranchCode = String.Empty,
                                                      .BranchName = String.Empty,
                                                      .AccountType = String.Empty,
                                                      .AccountNumber = String.Empty,
                                                      .AccountName = String.Empty
                                                  })
                '19445 2016/06/15 INS-S
                isAccountMappingSave = False
                '19445 2016/06/15 INS-E
            End If

            'ガイド初期化宣言メソッドを実行します	
            guiKamoku.InitializeGuide()
            ' Both guides must be initialised here, because the grid loop below and GetKamokuRow
            ' and GetHojoRow all read their GuideData.
            guiHojo.InitializeGuide()

            '基幹 2016.02.04 ADD-S
            dgdAccountMapping.Controller.IsFocusMoveOnEnter = False
            ' With these settings, Enter and Tab do not leave the grid on their own. Tab moves
            ' between cells, and KeyDown takes Enter and Tab through SetNextFocus.
            dgdAccountMapping.Controller.IsMoveOnTab = False
            dgdAccountMapping.Controller.IsCellMoveOnTab = True

            ' Disabled cells, such as sub-subject cells of subjects without sub-subjects, get the
            ' standard control background.
            dgdAccountMapping.DisabledBackColor = SystemColors.Control
            ' The F4 shortcut added here is removed again when the grid or one of its cells is
            ' entered.
            dgdAccountMapping.Shortcuts.Add(Windows.Forms.Keys.F4, New Integer() {-1})
            '基幹 2016.02.04 ADD-E

            ''取込明細ファイルの１行目以降を取り込む場合
            If tmpFormatCnvResultAccountList.Count <> 0 AndAlso DataType = "1" Then
                ' At this point the list always holds at least one row, because of the
                ' placeholder, so the group's visibility depends on DataType alone.
                gpbGenkinMapping.Visible = False
            Else
                gpbGenkinMapping.Visible = True
            End If

            '取込対象口座
            useAccountData = New ZaiFintechBankFileMappingAccountData
            ' Builds one mapping row per account. All rows belong to the signed-in office and
            ' client.
            For Each act As AccountInfo In tmpFormatCnvResultAccountList
                Dim tmpNewRow = useAccountData.M_ZaiFintechBankFileMappingAccount.NewM_ZaiFintechBankFileMappingAccountRow
                tmpNewRow.JimushoID = UserContext.JimushoID
                tmpNewRow.NaibuID = UserContext.Komonsaki.NaibuID


                ''取込明細ファイルの１行目以降を取り込む場合
                If DataType = "1" Then
                    ' The branch-name slot stays empty, and MidB keeps at most 400 units. For
                    ' example, BankCode "0001", BranchCode "123", BankName "A銀行", AccountType "1"
                    ' and number "1234567" give "0001:123:A銀行::1:1234567".
                    tmpNewRow.AccountID =
                        MidB(String.Format("{0}:{1}:{2}:{3}:{4}:{5}",
                                            act.BankCode,
                                            act.BranchCode,
                                            act.BankName,
                                            String.Empty,
                                            act.AccountType,
                                            act.AccountNumber
                          ), 1, 400)

                    ' The number is masked down to its last four characters. Example: "1234567"
                    ' becomes "***4567". A number of four characters or fewer is shown without
                    ' asterisks.
                    tmpNewRow.AccountName =
                         MidB(String.Format("{0}{1}{2}{3}",
                                                    If(act.BankName = String.Empty, String.Empty, act.BankName & Space(1)),
                                                    String.Empty,
                                                    String.Empty,
                                                    (If(act.AccountNumber = String.Empty, String.Empty, New String("*"c, Math.Max(0, Len(act.AccountNumber) - 4)))) & Strings.Right(act.AccountNumber, 4)
                          ), 1, 400)
                Else
                    ' When the account number is empty, the account name fills the last slot, so
                    ' name-only accounts still get distinct IDs. For example,
                    ' "0001:123:A銀行:本店:1:1234567", or "0001:123:A銀行:本店:1:口座名" with no number.
                    tmpNewRow.AccountID =
                        MidB(String.Format("{0}:{1}:{2}:{3}:{4}:{5}",
                                            act.BankCode,
                                            act.BranchCode,
                                            act.BankName,
                                            act.BranchName,
                                            act.AccountType,
                                            If(act.AccountNumber = String.Empty, act.AccountName, act.AccountNumber)
                          ), 1, 400)
                    ' AccountType "1" shows "普通 ", "2" shows "当座 ", and any other value shows
                    ' nothing. For example, A銀行, 本店, type "2" and number "98765" give "A銀行 本店 当座
                    ' *8765". With no number, the account name is shown unmasked.
                    tmpNewRow.AccountName = MidB(String.Format("{0}{1}{2}{3}",
                                                           If(act.BankName = String.Empty, String.Empty, act.BankName & Space(1)),
                                                           If(act.BranchName = String.Empty, String.Empty, act.BranchName & Space(1)),
                                                           If(act.AccountType = "1", "普通 ", If(act.AccountType = "2", "当座 ", "")),
                                                           (If(act.AccountNumber = String.Empty, act.AccountName, New String("*"c, Math.Max(0, Len(act.AccountNumber) - 4)))) & Strings.Right(act.AccountNumber, 4)
                                         ), 1, 400)
                End If

                ' Stored so that the lookup below and the merge in FormClosing both match on
                ' AccountID together with DataType.
                tmpNewRow.DataType = DataType
                ' The new row goes into useAccountData. The lookup below searches the separate
                ' accountDBData, so adding the row first does not affect the match.
                useAccountData.M_ZaiFintechBankFileMappingAccount.AddM_ZaiFintechBankFileMappingAccountRow(tmpNewRow)

                '一度設定した科目がある場合、その科目を保持する
                Dim tmpDBData As ZaiFintechBankFileMappingAccountData.M_ZaiFintechBankFileMappingAccountRow = accountDBData.M_ZaiFintechBankFileMappingAccount.FindByJimushoIDNaibuIDAccountIDDataType(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, tmpNewRow.AccountID, tmpNewRow.DataType)
                ' Only the internal IDs are carried over. Codes and names are filled in later by
                ' the grid loop through SetKamoku and SetHojoKamoku.
                If tmpDBData IsNot Nothing Then
                    tmpNewRow.KamokuNaibuID = tmpDBData.KamokuNaibuID
                    tmpNewRow.NHojoNaibuID = tmpDBData.NHojoNaibuID
                End If
            Next

            Dim tmpLogic As Fw.UI.ServiceGateway.ZaiFwKanjoKamokuLogicGW
            Dim tmpGenkinKamoku As ZaiKanjoKamokuData

            '現金科目がない場合は、"Genkin"の予想識別IDから現金科目を取得し、マッピングの初期値として設定する
            If FintechInfo.M_ZaiFintechInfo(0).IsBankFileGenkinKamokuNaibuIDNull Then
                ' When no cash subject is stored yet, the first subject with the "Genkin"
                ' identifier becomes the default and its sub-subject is cleared. This changes
                ' FintechInfo in memory only; it reaches the server only if FormClosing saves.
                tmpLogic = New Fw.UI.ServiceGateway.ZaiFwKanjoKamokuLogicGW()
                tmpGenkinKamoku = tmpLogic.GetKamokuDataByYosoShikibetsuID(UserContext, "Genkin")
                If tmpGenkinKamoku IsNot Nothing AndAlso tmpGenkinKamoku.M_ZaiKanjoKamoku.Count > 0 Then
                    FintechInfo.M_ZaiFintechInfo(0).BankFileGenkinKamokuNaibuID = tmpGenkinKamoku.M_ZaiKanjoKamoku(0).KamokuNaibuID
                    FintechInfo.M_ZaiFintechInfo(0).SetBankFileGenkinHojoNaibuIDNull()
                End If
            End If
            ' The cash control is filled from the nullable N- properties, so a still-missing
            ' subject shows as empty rather than failing.
            uclGenkinKamokuHojo.SetKamokuNaibuIDDBValue(FintechInfo.M_ZaiFintechInfo(0).NBankFileGenkinKamokuNaibuID)
            uclGenkinKamokuHojo.SetHojoNaibuIDDBValue(FintechInfo.M_ZaiFintechInfo(0).NBankFileGenkinHojoNaibuID)

            '口座マッピングをシートにわたす
            dgdAccountMapping.Controller.ClearData()

            ' Sorting on AccountID groups rows by bank code, because AccountID begins with it.
            accountMappingView = useAccountData.M_ZaiFintechBankFileMappingAccount.DefaultView
            accountMappingView.Sort = "AccountID"
            ' Redraw stays off while the view is bound and every row is filled, and is turned back
            ' on once focus is placed. This avoids repainting the grid row by row.
            dgdAccountMapping.Redraw = False
            dgdAccountMapping.DataSource = accountMappingView

            '行番号の初期化
            dgdAccountMapping.Controller.InitCell()

            'セルから科目・補助科目を呼び出す
            For i As Integer = 0 To dgdAccountMapping.MRows.Count - 1
                Dim kamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
                ' The saved subject is found by its internal ID, not by code. If it is missing
                ' from the guide data, kamokuRow is Nothing and SetKamoku clears the row's subject
                ' and sub-subject cells.
                kamokuRow = guiKamoku.GuideData.M_ZaiKanjoKamoku.FindByJimushoIDNaibuIDKamokuNaibuID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, NullReplace.NInt(dgdAccountMapping.MRows(i)("KamokuNaibuID").Value))

                ' isSetHojo is False because the HojoCode cell is still empty on fresh rows.
                ' Resolving from it would wipe the restored HojoNaibuID, so the sub-subject is
                ' resolved by ID below instead.
                SetKamoku(i, kamokuRow, False)

                Dim hojoRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow
                ' If SetKamoku has just cleared the row, HojoNaibuID is DBNull and this step is
                ' skipped.
                If IsNumeric(dgdAccountMapping.MRows(i)("HojoNaibuID").Value) Then
                    hojoRow = guiHojo.GuideData.M_ZaiHojoKamoku.FindByJimushoIDNaibuIDKamokuNaibuIDHojoNaibuID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, NullReplace.NInt(dgdAccountMapping.MRows(i)("KamokuNaibuID").Value), NullReplace.NInt(dgdAccountMapping.MRows(i)("HojoNaibuID").Value))
                    ' A Nothing hojoRow clears the sub-subject name and ID but leaves the subject
                    ' in place.
                    SetHojoKamoku(i, kamokuRow, hojoRow)
                End If
            Next

            '科目体系が2または3の場合、"製造原価として取り込む"を設定して変更不可とする
            If Me.Basicinfo.M_ZaiBasicInfo(0).KamokuTaikeiID = 2 OrElse Me.Basicinfo.M_ZaiBasicInfo(0).KamokuTaikeiID = 3 Then
                ' Subject systems 2 and 3 force index 1 and lock the combo. FormClosing writes
                ' SelectedIndex back as "1", so FintechInfo is changed to match.
                cboAiteKamoku.SelectedIndex = 1
                cboAiteKamoku.Enabled = False
            Else
                '相手科目の取込方法指定があればセットする
                If FintechInfo.M_ZaiFintechInfo(0).BankFileAiteKamoku = "1" Then
                    ' A stored "1" selects index 1, and any other value, including a null-like
                    ' one, selects 0. FormClosing writes the index back as "0" or "1", so the
                    ' value survives a round trip.
                    cboAiteKamoku.SelectedIndex = 1
                Else
                    cboAiteKamoku.SelectedIndex = 0
                End If
            End If

            '1行目にフォーカスを戻す
            dgdAccountMapping.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(0, 1, 0)

            ' Turned back on only after focus is placed. If an exception occurs before this,
            ' Redraw stays off, but the form is closing anyway.
            dgdAccountMapping.Redraw = True

            ' Set last, so FormClosing checks and saves only when every step above has completed.
            isFormLoadComplete = True

        Catch ex As Exception
            ' No more is done here, because CloseMe leads to FormClosing returning early and
            ' FormClosed reporting Cancel.
            UIUtil.ShowErrorMessage("画面起動時にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            CloseMe()
        End Try

    End Sub

    ''' <summary>
    ''' 画面終了時の入力チェックと登録
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiFtMappingBankFileAccountInput_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        ' An exception anywhere below is caught at the end without setting e.Cancel.
        Try
            '画面の読込が完了するまで処理を行わない
            If Me.isFormLoadComplete = False Then
                ' Lets a form whose load failed close without prompts or saving.
                Exit Sub
            End If

            ' The confirm button, F12 and the system close set AutoValidate to Disable before
            ' closing. Restoring it here means that, if this close is cancelled, focus changes
            ' validate as usual again.
            Me.AutoValidate = Windows.Forms.AutoValidate.EnablePreventFocusChange


            '次へボタンによる終了か判定
            If Me.isNextProcessTransition = True Then '実施する
                '基幹 2016.02.05 ADD-S
                '入力チェック
                If Me.IsValid = False Then
                    ' The flag is cleared so that a later close by the title bar or F12 takes the
                    ' discard branch instead of saving.
                    e.Cancel = True
                    isNextProcessTransition = False
                    Exit Sub
                End If

                '入力されたかチェック
                For i As Integer = 0 To dgdAccountMapping.MaxMRows - 1
                    ' IsValid accepts an empty subject code, so an empty code is caught here
                    ' instead. The first row with a blank code stops the close with the focus on
                    ' that cell.
                    If String.IsNullOrEmpty(dgdAccountMapping.Item(i, "KamokuCode").Text.Trim) Then
                        ' The same message key is used for a missing account mapping and for a
                        ' missing cash subject.
                        UIUtil.ShowMessage(Me.UserContext, "Zai_Err_FinancialNoMapping", "", "", "", "", "", "")

                        'フォーカスの移動
                        dgdAccountMapping.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(i, 1, 0)
                        ' Focus is moved to the grid so the cell just selected as the active
                        ' position is where the user continues typing.
                        dgdAccountMapping.Focus()

                        ' Cancelling keeps the form open, and clearing the flag keeps the next
                        ' close from being treated as a confirm.
                        e.Cancel = True
                        isNextProcessTransition = False
                        Exit Sub
                    End If
                Next

                '現金科目が入力されたかチェック
                If IsDBNull(uclGenkinKamokuHojo.GetKamokuNaibuIDDBValue) Then
                    ' This check runs whether or not the cash group is visible.
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_FinancialNoMapping", "", "", "", "", "", "")
                    uclGenkinKamokuHojo.Focus()
                    e.Cancel = True
                    isNextProcessTransition = False
                    Exit Sub
                End If


                'データの更新
                dgdAccountMapping.UpdateData()

                ' Copies the cash subject and sub-subject into FintechInfo. These are sent only if
                ' saving is enabled, but the caller's FintechInfo object keeps them either way.
                FintechInfo.M_ZaiFintechInfo(0).NBankFileGenkinKamokuNaibuID = uclGenkinKamokuHojo.GetKamokuNaibuIDDBValue
                FintechInfo.M_ZaiFintechInfo(0).NBankFileGenkinHojoNaibuID = uclGenkinKamokuHojo.GetHojoNaibuIDDBValue2

                '相手科目の取込方法の指定
                FintechInfo.M_ZaiFintechInfo(0).BankFileAiteKamoku = cboAiteKamoku.SelectedIndex.ToString()

                ' Merges each grid-backed row into the stored set by its full key. Accounts seen
                ' for the first time are added whole; known accounts get only their subject and
                ' sub-subject IDs replaced. Stored accounts that are not in this import are left
                ' unchanged.
                For Each tmpRow As ZaiFintechBankFileMappingAccountData.M_ZaiFintechBankFileMappingAccountRow In useAccountData.M_ZaiFintechBankFileMappingAccount.Rows
                    Dim tmpDBData As ZaiFintechBankFileMappingAccountData.M_ZaiFintechBankFileMappingAccountRow = accountDBData.M_ZaiFintechBankFileMappingAccount.FindByJimushoIDNaibuIDAccountIDDataType(tmpRow.JimushoID, tmpRow.NaibuID, tmpRow.AccountID, tmpRow.DataType)
                    If tmpDBData Is Nothing Then
                        Dim newAccountRow As ZaiFintechBankFileMappingAccountData.M_ZaiFintechBankFileMappingAccountRow = accountDBData.M_ZaiFintechBankFileMappingAccount.NewM_ZaiFintechBankFileMappingAccountRow
                        ' Copying ItemArray works because both rows come from the same typed
                        ' table, so the column order matches.
                        newAccountRow.ItemArray = tmpRow.ItemArray
                        accountDBData.M_ZaiFintechBankFileMappingAccount.AddM_ZaiFintechBankFileMappingAccountRow(newAccountRow)
                    Else
                        ' The N- properties accept null, so a cleared subject or sub-subject
                        ' overwrites the stored value with null.
                        tmpDBData.NKamokuNaibuID = tmpRow.NKamokuNaibuID
                        tmpDBData.NHojoNaibuID = tmpRow.NHojoNaibuID
                    End If
                Next

                '19445 2016/06/15 UPD-S
                '取込対象の口座がない場合は登録しない
                If isAccountMappingSave Then
                    ' Mappings and FintechInfo are sent in one call. The call is skipped for the
                    ' placeholder case, so a fileless or empty import stores nothing.
                    Dim tmpLogic As ServiceGateway.ZaiFtFintechBusinessLogicGW = New ServiceGateway.ZaiFtFintechBusinessLogicGW()
                    tmpLogic.SetBankFileAccountData(UserContext, accountDBData, FintechInfo)
                End If
                '19445 2016/06/15 UPD-E

            Else  '実施しない
                ' Any answer but Yes keeps the form open. After Yes the form closes, and
                ' FormClosed reports Cancel because the flag is False.
                If (UIUtil.ShowMessage(Me.UserContext, "Zai_Con_NotImport", "", "", "", "", "", "") <> System.Windows.Forms.DialogResult.Yes) Then
                    e.Cancel = True
                    Exit Sub
                End If
            End If
        Catch ex As Exception
            ' e.Cancel is not set here, so the form still closes after this message. The flag is
            ' cleared, so FormClosed reports Cancel.
            isNextProcessTransition = False
            UIUtil.ShowErrorMessage("画面終了中にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try


    End Sub

    ''' <summary>
    ''' The caller reads the outcome only from DialogResult: OK after a confirm pass through
    ''' FormClosing, and Cancel for every other way of closing, including a load failure.
    ''' </summary>
    Private Sub frmZaiFtMappingBankFileAccountInput_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Try
            If Me.isNextProcessTransition = True Then
                Me.DialogResult = Windows.Forms.DialogResult.OK
            Else
                Me.DialogResult = Windows.Forms.DialogResult.Cancel
            End If
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage(
                "画面終了時にエラーが発生しました。",
                ex,
                Windows.Forms.MessageBoxButtons.OK,
                Windows.Forms.MessageBoxIcon.Error,
                False
            )
        End Try
    End Sub

    ''' <summary>
    ''' Drops references and empties useAccountData. If Load failed before useAccountData was
    ''' created, Clear raises, and the empty Catch swallows it.
    ''' </summary>
    Private Sub frmZaiFtMappingBankFileAccountInput_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        Try
            Basicinfo = Nothing
            FintechInfo = Nothing
            furigana = Nothing
            accountMappingView = Nothing

            useAccountData.Clear()
            useAccountData = Nothing
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' 確認ボタン押下時イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnBaseAffirmation_Click(sender As Object, e As EventArgs) Handles btnBaseAffirmation.Click
        ' The flag is set only after the lock check passes, so a refused lock leaves the form open
        ' and unchanged.
        Try
            '20209 2016/09/29 ADD-S
            If ZaiFwUIUtil.IsMultiUserEnable Then

                ' When multi-user mode is on, a result of 1 from the month-range lock means
                ' another user holds those months, so the user is told and the form stays open.
                ' Any other result continues.
                If ZaiFtUiUtil.SetGetsujiSelecterLock(UserContext, MinDate, MaxDate, YokkiToDate, TsukisuData) = 1 Then
                    UIUtil.ShowMessage(UserContext, "Zai_Err_OccupyShiwakeTsuki", "", "", "", "", "", "")
                    Return
                End If
            End If
            '20209 2016/09/29 ADD-E

            Me.AutoValidate = Windows.Forms.AutoValidate.Disable
            ' Disabling AutoValidate first keeps Close from being blocked by the active control's
            ' Validating. FormClosing then runs its own checks through IsValid.
            isNextProcessTransition = True
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタン処理時にエラーが発生しました。", ex, Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error, False)

        End Try
    End Sub

#Region "出納帳ファンクションイベント"

    ''' <summary>
    ''' F4キー押下時イベント ガイド表示
    ''' </summary>
    Private Sub uclBaseFunction_F4KeyDown() Handles uclBaseFunction.F4KeyDown

        ' Unlike cell entry, F4 calls DispGuide with False, so a guide opens even when the cell
        ' already holds a code.
        Try
            '操作が許可されない場合は処理を行わない
            If Me.uclBaseFunction.F4Enabled = False Then
                Return
            End If

            'アクティブセルか否かは判定せず、まず値が設定されている可能性がある対象列であれば値とガイドデータの
            'マッチングを行う
            DispGuide(False)

            ' Refreshes the function-key labels, since a guide may now be showing and SF2 and SF3
            ' depend on that.
            SetFunctionState()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F4：ガイド表示処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try

    End Sub

    ''' <summary>
    ''' F10キー押下時イベント 確認ボタンの実行
    ''' </summary>
    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown

        Try
            ' Runs the confirm button's handler, so F10 goes through the same lock check and close
            ' path.
            btnBaseAffirmation.PerformClick()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F10:確認時にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try

    End Sub

    ''' <summary>
    ''' F12キー押下時イベント 本Windowを閉じる
    ''' </summary>
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown

        Try
            ' Closes without setting isNextProcessTransition, so FormClosing asks whether to
            ' discard instead of saving.
            Me.AutoValidate = Windows.Forms.AutoValidate.Disable
            Me.Close()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12:終了時にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try

    End Sub

    ''' <summary>
    ''' SF2キー押下時イベント 案内前進
    ''' </summary>
    Private Sub uclBaseFunction_SF2KeyDown() Handles uclBaseFunction.SF2KeyDown

        Try
            '操作が許可されない場合は処理を行わない
            If Me.uclBaseFunction.SF2Enabled = False Then
                Return
            End If

            ' Both guides are checked separately, and each one that is showing moves forward a
            ' page.
            If DirectCast(Me.guiKamoku, frmZaiFwGuideBase).IsShowGuide = True Then
                '案内が表示されている場合
                Me.guiKamoku.PageScroll(True)
            End If

            ' Sub-subject guide, paged forward in the same way.
            If DirectCast(Me.guiHojo, frmZaiFwGuideBase).IsShowGuide = True Then
                '補助科目案内を表示している場合
                Me.guiHojo.PageScroll(True)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF2：案内前進処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' SF3キー押下時イベント 案内後退
    ''' </summary>
    Private Sub uclBaseFunction_SF3KeyDown() Handles uclBaseFunction.SF3KeyDown

        Try
            '操作が許可されない場合は処理を行わない
            If Me.uclBaseFunction.SF3Enabled = False Then
                Return
            End If

            ' Same as SF2 but moves back a page.
            If DirectCast(Me.guiKamoku, frmZaiFwGuideBase).IsShowGuide = True Then
                '案内が表示されている場合
                Me.guiKamoku.PageScroll(False)
            End If

            ' Sub-subject guide, paged back in the same way.
            If DirectCast(Me.guiHojo, frmZaiFwGuideBase).IsShowGuide = True Then
                '補助科目案内を表示している場合
                Me.guiHojo.PageScroll(False)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF3：案内後退処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' SF6キー押下時イベント
    ''' </summary>
    Private Sub uclBaseFunction_SF6KeyDown() Handles uclBaseFunction.SF6KeyDown

        ' SF6 and SF7 are enabled by SetFunctionState only while the grid has focus.
        Try
            '操作が許可されない場合は処理を行わない
            If Me.uclBaseFunction.SF6Enabled = False Then
                Return
            End If

            '明細前進
            Me.dgdAccountMapping.Controller.PageScroll(True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF6:明細前進実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' SF7キー押下時イベント
    ''' </summary>
    Private Sub uclBaseFunction_SF7KeyDown() Handles uclBaseFunction.SF7KeyDown

        Try
            '操作が許可されない場合は処理を行わない
            If Me.uclBaseFunction.SF7Enabled = False Then
                Return
            End If

            '明細後退
            Me.dgdAccountMapping.Controller.PageScroll(False)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF7:明細後退実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

#End Region

    Private Sub cboAiteKamoku_Enter(sender As Object, e As EventArgs) Handles cboAiteKamoku.Enter
        Try
            ' Leaving the grid turns off F4, SF6 and SF7 and clears their labels.
            SetFunctionState()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("相手科目取込方法指定のフォーカス移動時にエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub cboAiteKamoku_KeyExit(sender As Object, e As GrapeCity.Win.Input.KeyExitEventArgs) Handles cboAiteKamoku.KeyExit
        Try
            ' Tab from the combo goes through SetNextFocus, which puts the grid on its first row's
            ' subject cell before moving focus on.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Tab Then
                SetNextFocus(True, cboAiteKamoku)
                Exit Sub
            End If
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("相手科目取込方法指定のフォーカス移動時にエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#Region "口座一覧"
    Private Sub dgdAccountMapping_Enter(sender As Object, e As EventArgs) Handles dgdAccountMapping.Enter
        Try
            ' Entering the grid opens a guide only when the current cell is empty, because
            ' DispGuide is called with True.
            dgdAccountMapping.Shortcuts.Remove(Windows.Forms.Keys.F4)

            DispGuide(True)

            'クラウドFW1_定型仕訳機能追加不具合(2015/09/17) ADD 範囲開始
            SetFunctionState()
            'クラウドFW1_定型仕訳機能追加不具合(2015/09/17) ADD 範囲終了

        Catch ex As Exception
            UIUtil.ShowErrorMessage("口座一覧の移動時にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub dgdAccountMapping_Leave(sender As Object, e As EventArgs) Handles dgdAccountMapping.Leave
        Try
            ' When focus leaves the grid, the current code is committed without the LeaveCell
            ' check. An unknown code therefore leaves its text in the cell, with the name and IDs
            ' cleared by SetKamoku.
            Select Case dgdAccountMapping.ActivePosition.Column
                Case ColumnKamokuCode
                    ' Commits the subject code when leaving from the subject column.
                    SetKamoku(dgdAccountMapping.ActiveMRowIndex, dgdAccountMapping.ActiveCell)

                    ' Closes the subject guide if it is still open when focus leaves the grid.
                    If DirectCast(guiKamoku, frmZaiFwGuideBase).IsShowGuide = True Then
                        guiKamoku.DeleteGuide()
                    End If

                Case ColumnHojoCode
                    ' Commits the sub-subject code when leaving from the sub-subject column.
                    SetHojoKamoku(dgdAccountMapping.ActiveMRowIndex, dgdAccountMapping.ActiveCell)

                    ' Closes the sub-subject guide if it is still open when focus leaves the grid.
                    If DirectCast(guiHojo, frmZaiFwGuideBase).IsShowGuide = True Then
                        guiHojo.DeleteGuide()
                    End If
            End Select


        Catch ex As Exception
            UIUtil.ShowErrorMessage("口座一覧の移動時にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub dgdAccountMapping_EnteredCell(sender As Object, e As EventArgs) Handles dgdAccountMapping.EnteredCell
        Try
            dgdAccountMapping.Shortcuts.Remove(Windows.Forms.Keys.F4)
            ' IME is switched off on every cell entry. DispGuide changes it only if it opens a
            ' guide: to GetKamokuIMEMode for subjects, and to Off for sub-subjects.
            dgdAccountMapping.ActiveCell.ImeMode = Windows.Forms.ImeMode.Disable

            DispGuide(True)

            'クラウドFW1_定型仕訳機能追加不具合(2015/09/17) ADD 範囲開始
            SetFunctionState()
            'クラウドFW1_定型仕訳機能追加不具合(2015/09/17) ADD 範囲終了

        Catch ex As Exception
            UIUtil.ShowErrorMessage("口座一覧の移動時にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub dgdAccountMapping_LeaveCell(sender As Object, e As GrapeCity.Win.ElTabelle.MLeaveCellEventArgs) Handles dgdAccountMapping.LeaveCell
        Try
            Select Case dgdAccountMapping.ActivePosition.Column
                Case ColumnKamokuCode
                    ' An unknown code shows a message and e.Cancel keeps focus in the cell. An
                    ' empty code counts as valid here, and FormClosing rejects it later.
                    If Not IsValidKamokuCode(dgdAccountMapping.ActiveCell) Then
                        UIUtil.ShowMessage(Me.UserContext, "Zai_Err_KamokuCode", "", "", "", "", "", "")
                        e.Cancel = True
                    Else
                        SetKamoku(dgdAccountMapping.ActiveMRowIndex, dgdAccountMapping.ActiveCell)

                        If DirectCast(guiKamoku, frmZaiFwGuideBase).IsShowGuide = True Then
                            guiKamoku.DeleteGuide()
                            dgdAccountMapping.ActiveCell.ImeMode = Windows.Forms.ImeMode.Disable
                        End If
                    End If

                Case ColumnHojoCode
                    ' The sub-subject is checked against the subject already in the same row, so
                    ' the same code can be valid under one subject and invalid under another.
                    If Not IsValidHojoCode(dgdAccountMapping.ActiveMRowIndex, dgdAccountMapping.ActiveCell) Then
                        UIUtil.ShowMessage(Me.UserContext, "Zai_Err_HojoCode", "", "", "", "", "", "")
                        e.Cancel = True
                    Else
                        SetHojoKamoku(dgdAccountMapping.ActiveMRowIndex, dgdAccountMapping.ActiveCell)

                        If DirectCast(guiHojo, frmZaiFwGuideBase).IsShowGuide = True Then
                            guiHojo.DeleteGuide()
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
            Select Case e.KeyCode
                ' Enter and Tab are fully handled here and marked Handled, so the grid's own
                ' movement never runs. Shift reverses the direction.
                Case Keys.Enter, Keys.Tab
                    '現在の項目により判断する
                    Select Case dgdAccountMapping.ActivePosition.Column
                        '科目コードであればガイドをデリートする
                        Case ColumnKamokuCode
                            'ガイドが表示されているか
                            If DirectCast(guiKamoku, frmZaiFwGuideBase).IsShowGuide = True Then
                                Dim tmpDs As DataSet
                                ' DeleteGuide closes the guide and returns the selected row, or
                                ' Nothing. The "Code" column of the first row becomes the cell
                                ' value unless Shift is held.
                                tmpDs = guiKamoku.DeleteGuide()

                                If Control.ModifierKeys <> Keys.Shift AndAlso tmpDs IsNot Nothing Then
                                    dgdAccountMapping.ActiveCell.Value = NullReplace.NStr(tmpDs.Tables(0).Rows(0)("Code"))
                                End If

                                dgdAccountMapping.ActiveCell.ImeMode = Windows.Forms.ImeMode.Disable
                            End If
                            ' Runs even without a guide, so a typed code is committed before focus
                            ' moves.
                            SetKamoku(dgdAccountMapping.ActiveMRowIndex, dgdAccountMapping.ActiveCell)
                            SetNextFocus((e.Shift = False), Me.ActiveControl)
                            e.Handled = True
                            '補助科目コードであればガイドをデリートする
                        Case ColumnHojoCode
                            '補助科目コードガイドが表示されているか
                            If DirectCast(guiHojo, frmZaiFwGuideBase).IsShowGuide = True Then
                                Dim tmpDs As DataSet
                                ' Same as the subject case, for the sub-subject guide.
                                tmpDs = guiHojo.DeleteGuide()

                                If Control.ModifierKeys <> Keys.Shift AndAlso tmpDs IsNot Nothing Then
                                    dgdAccountMapping.ActiveCell.Value = NullReplace.NStr(tmpDs.Tables(0).Rows(0)("Code"))
                                End If

                                dgdAccountMapping.ActiveCell.ImeMode = Windows.Forms.ImeMode.Disable
                            End If
                            ' Commits the sub-subject code typed or chosen in this row.
                            SetHojoKamoku(dgdAccountMapping.ActiveMRowIndex, dgdAccountMapping.ActiveCell)
                            SetNextFocus((e.Shift = False), Me.ActiveControl)
                            e.Handled = True
                        Case Else
                            ' Other columns only move focus, with nothing to commit.
                            SetNextFocus((e.Shift = False), Me.ActiveControl)
                            e.Handled = True
                    End Select


                Case Keys.F4
                    ' F4 on either code column is swallowed unless Shift is held.
                    If ColumnHojoCode = dgdAccountMapping.ActivePosition.Column OrElse
                     ColumnKamokuCode = dgdAccountMapping.ActivePosition.Column Then
                        If (Control.ModifierKeys <> Keys.Shift) Then
                            e.Handled = True
                        End If
                    End If

            End Select

        Catch ex As Exception
            UIUtil.ShowErrorMessage("キー押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' マウスホイールイベント
    ''' </summary>
    Private Sub dgdAccountMapping_MouseWheel(sender As Object, e As MouseEventArgs) Handles dgdAccountMapping.MouseWheel
        Try
            '明細行のマウスホイールイベントを共通処理に委譲
            UIUtil.MouseWheelScroll(sender, e.Delta)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("マウスホイールのスクロール処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region "現金科目の指定"

    Private Sub uclGenkinKamokuHojo_Enter(sender As Object, e As EventArgs) Handles uclGenkinKamokuHojo.Enter
        Try
            ' Refreshes the function keys; with this control active, SF2 and SF3 are enabled.
            SetFunctionState()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("現金科目の指定に移動する際にエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    Private Sub uclGenkinKamokuHojo_KamokuKeyExit(sender As Object, e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclGenkinKamokuHojo.KamokuKeyExit
        Try
            ' Shift+Tab from the subject part goes back into the grid's last row through
            ' SetNextFocus.
            If e.Key = GrapeCity.Win.Input.ExitKeys.ShiftTab Then
                SetNextFocus(False, uclGenkinKamokuHojo)
                Exit Sub
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("現金科目の指定でのフォーカス移動時にエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub uclGenkinKamokuHojo_KeyDown(sender As Object, e As KeyEventArgs) Handles uclGenkinKamokuHojo.KeyDown
        Try
            ' Any key press clears the control's error display.
            uclGenkinKamokuHojo.ClearError()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("現金科目の指定でのキー押下時にエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

#End Region
    Private Sub btnBaseAffirmation_Enter(sender As Object, e As EventArgs) Handles btnBaseAffirmation.Enter
        Try
            ' Refreshes the function keys; with the button active, F4, SF2, SF3, SF6 and SF7 are
            ' all disabled.
            SetFunctionState()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタンへ移動する際にエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    Private Sub furigana_ResultString(sender As Object, e As GrapeCity.Win.ElTabelle.ResultStringEventArgs) Handles furigana.ResultString
        Try
            ' The cell is emptied first, so the typed reading acts only as search text for the
            ' guide. Other columns are emptied too, but no search runs.
            dgdAccountMapping.ActiveCell.Text = String.Empty

            If dgdAccountMapping.ActivePosition.Column = ColumnKamokuCode Then
                '科目の場合、科目案内の検索を行う
                guiKamoku.SearchGuide(e.ReadString)
            ElseIf dgdAccountMapping.ActivePosition.Column = ColumnHojoCode Then
                '補助科目の場合、補助科目案内の検索を行う
                guiHojo.SearchGuide(e.ReadString)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("フリガナ検索時にエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

#Region "金勘科目案内"
    Private Sub guiKamoku_GuideClose(selectData As DataSet, isOKClose As Boolean) Handles guiKamoku.GuideClose
        Try
            ' Without an active cell, nothing is reset, including furigana.
            If (Me.dgdAccountMapping.ActiveCell Is Nothing) Then
                Exit Sub
            End If

            dgdAccountMapping.ActiveCell.ImeMode = Windows.Forms.ImeMode.Disable

            ' Detaching furigana stops IME readings from searching a guide that is now closed.
            furigana = Nothing

            '値を採用した場合のみセットする
            If isOKClose = True Then
                ' Only when the guide closes with OK does column 0 of the first selected row
                ' become the code. The code is then committed, and focus moves forward as if Enter
                ' had been pressed.
                dgdAccountMapping.ActiveCell.Value = NullReplace.NStr(selectData.Tables(0).Rows(0)(0))
                SetKamoku(dgdAccountMapping.ActiveMRowIndex, dgdAccountMapping.ActiveCell)
                SetNextFocus(True, Me.ActiveControl)
            End If

            ' Refreshes the function keys, since SF2 and SF3 depend on whether a guide is still
            ' showing.
            SetFunctionState()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ガイド終了時に行う処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

#End Region

#Region "補助科目案内"

    Private Sub guiHojo_GuideClose(selectData As DataSet, isOKClose As Boolean) Handles guiHojo.GuideClose
        Try
            ' Same as the subject guide close, for the sub-subject cell.
            If (Me.dgdAccountMapping.ActiveCell Is Nothing) Then
                Exit Sub
            End If

            dgdAccountMapping.ActiveCell.ImeMode = Windows.Forms.ImeMode.Disable

            furigana = Nothing

            '値を採用した場合のみセットする
            If isOKClose = True Then
                ' The chosen code is committed through SetHojoKamoku, then focus moves forward.
                dgdAccountMapping.ActiveCell.Value = NullReplace.NStr(selectData.Tables(0).Rows(0)(0))
                SetHojoKamoku(dgdAccountMapping.ActiveMRowIndex, dgdAccountMapping.ActiveCell)
                SetNextFocus(True, Me.ActiveControl)
            End If

            SetFunctionState()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ガイド終了時に行う処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region "画面の個別処理"

    ''' <summary>
    ''' フォーカス移動処理
    ''' </summary>
    ''' <param name="isForward"></param>
    ''' <param name="ctrl"></param>
    ''' <remarks>カスタマイズする場合、IsValidKamokuCode, IsValidHojoCodeを変更する（各誘導コントロールのCodeName.Validating内で同じ処理を行っているので、合わせて）</remarks>
    Private Sub SetNextFocus(ByVal isForward As Boolean, ByVal ctrl As Control)
        ' Moves focus between the grid's code cells and the controls around it. Only the subject
        ' and sub-subject columns are stops, and a disabled sub-subject cell is skipped. The third
        ' MPosition argument is always 0 here.
        Dim currentPos As GrapeCity.Win.ElTabelle.MPosition
        Dim currentMRow As Integer
        Dim currentMCol As Integer
        Dim nextMRow As Integer

        currentPos = dgdAccountMapping.ActivePosition
        currentMRow = currentPos.MRow
        currentMCol = 0

        ' An empty grid has no cell to land on, so focus simply moves to the next or previous
        ' control.
        If dgdAccountMapping.MaxMRows = 0 Then
            '行数が0の場合は普通につぎのコントロールにフォーカスを移動する
            Me.SelectNextControl(ctrl, isForward, True, True, True)
            Exit Sub
        End If

        ' When called from outside the grid, the grid's active position is set first, so that
        ' focus arriving in the grid lands on the right cell. Forward lands on row 0's subject
        ' cell, and backward lands on the last row's sub-subject cell if it is enabled, otherwise
        ' on its subject cell.
        If ctrl IsNot dgdAccountMapping Then
            If isForward = True Then
                dgdAccountMapping.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(0, 1, currentMCol)
            Else
                nextMRow = dgdAccountMapping.MaxMRows - 1
                If dgdAccountMapping.Item(nextMRow, "HojoCode").Enabled = True Then
                    dgdAccountMapping.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(nextMRow, 3, currentMCol)
                Else
                    dgdAccountMapping.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(nextMRow, 1, currentMCol)
                End If
            End If
            Me.SelectNextControl(ctrl, isForward, True, True, True)
            Exit Sub
        End If

        'シートにフォーカスがある場合の処理
        If isForward = True Then
            '前進の場合
            currentPos = dgdAccountMapping.ActivePosition
            Select Case currentPos.Column
                Case ColumnKamokuCode
                    ' From a subject cell, focus goes to the same row's sub-subject cell if it is
                    ' enabled. Otherwise it goes to the next row's subject cell. For example, with
                    ' three rows and row 1's sub-subject disabled, focus moves to row 2's subject
                    ' cell.
                    If dgdAccountMapping.Item(currentMRow, "HojoCode").Enabled = True Then
                        dgdAccountMapping.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(currentMRow, 3, currentMCol)
                    Else
                        ' On the last row, focus leaves the grid only if the code is valid.
                        ' Otherwise a message is shown and focus stays.
                        If currentMRow = dgdAccountMapping.MaxMRows - 1 Then
                            If IsValidKamokuCode(dgdAccountMapping.ActiveCell) Then
                                Me.SelectNextControl(Me.ActiveControl, isForward, True, True, True)
                            Else
                                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_KamokuCode", "", "", "", "", "", "")
                            End If
                        Else
                            dgdAccountMapping.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(currentMRow + 1, ColumnKamokuCode, currentMCol)
                        End If
                    End If

                Case ColumnHojoCode
                    ' From a sub-subject cell, focus goes to the next row's subject cell. On the
                    ' last row it leaves the grid only if the sub-subject code is valid.
                    If currentMRow = dgdAccountMapping.MaxMRows - 1 Then
                        If IsValidHojoCode(currentMRow, dgdAccountMapping.ActiveCell) Then
                            Me.SelectNextControl(Me.ActiveControl, isForward, True, True, True)
                        Else
                            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_HojoCode", "", "", "", "", "", "")
                        End If
                    Else
                        dgdAccountMapping.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(currentMRow + 1, ColumnKamokuCode, currentMCol)
                    End If

            End Select
        Else
            '後退の場合
            currentPos = dgdAccountMapping.ActivePosition
            Select Case currentPos.Column
                Case ColumnKamokuCode
                    ' Backward from row 0's subject cell leaves the grid. From other rows it goes
                    ' to the previous row's sub-subject cell when enabled, otherwise to its
                    ' subject cell.
                    If currentMRow = 0 Then
                        Me.SelectNextControl(Me.ActiveControl, isForward, True, True, True)
                    Else
                        nextMRow = currentMRow - 1
                        If dgdAccountMapping.Item(nextMRow, "HojoCode").Enabled = True Then
                            dgdAccountMapping.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(nextMRow, 3, currentMCol)
                        Else
                            dgdAccountMapping.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(nextMRow, ColumnKamokuCode, currentMCol)
                        End If
                    End If

                Case ColumnHojoCode
                    ' Backward from a sub-subject cell always goes to the same row's subject cell.
                    dgdAccountMapping.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(currentMRow, ColumnKamokuCode, currentMCol)
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Turns the typed code into a subject row through GetKamokuRow, which only returns subjects in
    ''' use, then writes it. The default isSetHojo True also re-resolves the sub-subject from the
    ''' row's HojoCode text.
    ''' </summary>
    Private Sub SetKamoku(ByVal mRow As Integer, ByVal kamokuCodeCell As GrapeCity.Win.ElTabelle.MCell, Optional isSetHojo As Boolean = True)
        Dim kamokuRow As Fw.Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow


        '科目コードから科目データを引き当てる
        kamokuRow = Me.GetKamokuRow(NullReplace.NInt(kamokuCodeCell.Value))

        SetKamoku(mRow, kamokuRow, isSetHojo)

    End Sub

    Private Sub SetKamoku(ByVal mRow As Integer, ByVal kamokuRow As Fw.Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow, Optional isSetHojo As Boolean = True)
        ' For an unknown or unused subject, the name, internal ID and all sub-subject cells are
        ' cleared and the sub-subject cells are disabled. The typed KamokuCode text stays, so the
        ' user can see and correct it.
        If kamokuRow Is Nothing OrElse kamokuRow.ShiyoKbn <> "1" Then
            '使われていない科目の場合
            dgdAccountMapping.MRows(mRow)("KamokuName").Value = DBNull.Value
            dgdAccountMapping.MRows(mRow)("KamokuNaibuID").Value = DBNull.Value
            'クラウドFW2_補助選択可能科目追加対応(2015/06/29) ADD 範囲開始
            dgdAccountMapping.MRows(mRow)("HojoCode").Value = DBNull.Value
            dgdAccountMapping.MRows(mRow)("HojoName").Value = DBNull.Value
            dgdAccountMapping.MRows(mRow)("HojoNaibuID").Value = DBNull.Value
            dgdAccountMapping.MRows(mRow)("HojoCode").Enabled = False
            dgdAccountMapping.MRows(mRow)("HojoName").Enabled = False
        Else
            '使われている科目の場合
            dgdAccountMapping.MRows(mRow)("KamokuCode").Value = kamokuRow.KamokuCode
            dgdAccountMapping.MRows(mRow)("KamokuName").Value = kamokuRow.HyojiName

            '科目内部IDも保存する
            dgdAccountMapping.MRows(mRow)("KamokuNaibuID").Value = kamokuRow.KamokuNaibuID
            'クラウドFW2_補助選択可能科目追加対応(2015/06/29) ADD 範囲開始
            dgdAccountMapping.MRows(mRow)("HojoCode").Enabled = kamokuRow.HojoShiyoKbn
            ' HojoShiyoKbn controls whether the sub-subject cells can be edited. SetNextFocus and
            ' the backward paths use this enabled state to skip them.
            dgdAccountMapping.MRows(mRow)("HojoName").Enabled = kamokuRow.HojoShiyoKbn

            '補助科目使用区分がオフの場合
            If kamokuRow.HojoShiyoKbn = False Then
                '補助科目をクリアする
                dgdAccountMapping.MRows(mRow)("HojoCode").Value = DBNull.Value
                dgdAccountMapping.MRows(mRow)("HojoName").Value = DBNull.Value
                dgdAccountMapping.MRows(mRow)("HojoNaibuID").Value = DBNull.Value
            Else
                If isSetHojo = True Then
                    ' Resolves the existing HojoCode text against the new subject. A code that
                    ' does not belong to it loses its name and ID.
                    Call SetHojoKamoku(mRow, dgdAccountMapping.Item(mRow, "HojoCode"))
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Uses the row's current subject code, so the sub-subject is always looked up within that
    ''' subject.
    ''' </summary>
    Private Sub SetHojoKamoku(ByVal mRow As Integer, ByVal hojoCodeCell As GrapeCity.Win.ElTabelle.MCell)
        Dim kamokuCodeCell As GrapeCity.Win.ElTabelle.MCell

        kamokuCodeCell = dgdAccountMapping.Item(mRow, "KamokuCode")
        SetHojoKamoku(mRow, GetKamokuRow(NullReplace.NInt(kamokuCodeCell.Value)), GetHojoRow(NullReplace.NInt(kamokuCodeCell.Value), NullReplace.NStr(hojoCodeCell.Text)))

    End Sub

    Private Sub SetHojoKamoku(ByVal mRow As Integer, ByVal kamokuRow As Fw.Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow, ByVal hojoRow As Fw.Data.ZaiHojoKamokuData.M_ZaiHojoKamokuRow)

        ' With no usable subject, nothing is written, and the sub-subject cells keep whatever
        ' SetKamoku left.
        If kamokuRow Is Nothing Then Exit Sub

        '科目が使用中でない場合、処理を行わない
        If kamokuRow.ShiyoKbn <> "1" Then
            Exit Sub
        End If

        ' An unknown sub-subject code clears the name and ID but keeps the typed code.
        If hojoRow Is Nothing Then
            dgdAccountMapping.MRows(mRow)("HojoName").Value = DBNull.Value
            dgdAccountMapping.MRows(mRow)("HojoNaibuID").Value = DBNull.Value
        Else
            '科目の補助科目使用区分がオンの場合

            If kamokuRow.HojoShiyoKbn = True Then
                ' Written only when the subject allows sub-subjects. Otherwise a found row changes
                ' nothing.
                dgdAccountMapping.MRows(mRow)("HojoCode").Value = hojoRow.HojoCode
                dgdAccountMapping.MRows(mRow)("HojoName").Value = hojoRow.HyojiName
                dgdAccountMapping.MRows(mRow)("HojoNaibuID").Value = hojoRow.HojoNaibuID
            End If
        End If

    End Sub


    ''' <summary>
    ''' Checks every row before saving, stopping at the first bad code with focus on that cell. Each
    ''' row is also committed through SetKamoku and SetHojoKamoku, so the IDs match the codes before
    ''' UpdateData runs.
    ''' </summary>
    Private Function IsValid() As Boolean
        ' CellChange pushes a pending edit or autocomplete choice into the active cell, so the
        ' loop sees the value on screen.
        If Me.ActiveControl Is dgdAccountMapping Then
            '選択中の行の値を対象セルに反映
            'クラウドFW2_AutoCompleteToolStrip標準仕様変更対応(2015/10/09) ADD 範囲開始
            dgdAccountMapping.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.CellChange)
            'クラウドFW2_AutoCompleteToolStrip標準仕様変更対応(2015/10/09) ADD 範囲終了
        End If

        '行データに不足がないことのチェック
        For i As Integer = 0 To dgdAccountMapping.MaxMRows - 1
            Dim pos As GrapeCity.Win.ElTabelle.MPosition

            ' An empty subject code passes here. FormClosing rejects empty codes separately.
            If Not IsValidKamokuCode(i) Then
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_KamokuCode", "", "", "", "", "", "")
                pos = New GrapeCity.Win.ElTabelle.MPosition(i, 1, 0)
                dgdAccountMapping.ActivePosition = pos
                dgdAccountMapping.Focus()
                Return False
            End If
            ' isSetHojo is False because the sub-subject is checked and committed separately in
            ' the next steps.
            SetKamoku(i, dgdAccountMapping.Item(i, "KamokuCode"), False)

            ' Checked only after the subject has been committed, since validity depends on that
            ' subject.
            If Not IsValidHojoCode(i) Then
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_HojoCode", "", "", "", "", "", "")
                pos = New GrapeCity.Win.ElTabelle.MPosition(i, 3, 0)
                dgdAccountMapping.ActivePosition = pos
                dgdAccountMapping.Focus()
                Return False
            End If
            SetHojoKamoku(i, dgdAccountMapping.Item(i, "HojoCode"))

        Next

        Dim rsl As Boolean

        ' The form's own Validate runs last, and its result is the final answer.
        rsl = Me.Validate()

        If rsl = False Then
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' Empty or whitespace-only text counts as valid. Otherwise the code must resolve to an
    ''' internal ID, and -1 from the guide means it does not exist.
    ''' </summary>
    Private Function IsValidKamokuCode(ByVal kamokuCodeCell As GrapeCity.Win.ElTabelle.MCell) As Boolean

        '空である場合、有効とする
        If String.IsNullOrEmpty(kamokuCodeCell.Text.Trim) Then
            Return True
        End If

        '科目マスタに存在するか判定　なかった場合は有効ではない
        If Me.guiKamoku.GetKamokuNaibuID(NullReplace.NInt(kamokuCodeCell.Value)) = -1 Then
            Return False
        End If

        Return True

    End Function

    Private Function IsValidKamokuCode(ByVal mRow As Integer) As Boolean
        Dim kamokuCodeCell As GrapeCity.Win.ElTabelle.MCell

        kamokuCodeCell = dgdAccountMapping.Item(mRow, "KamokuCode")
        Return IsValidKamokuCode(kamokuCodeCell)
    End Function

    ''' <summary>
    ''' Valid whenever there is nothing to check: an empty subject code, an empty sub-subject code,
    ''' an unknown subject (the subject check reports that), or a subject without sub-subjects. Only
    ''' then must the code exist under this subject; for example, code "01" is rejected if it
    ''' belongs only to another subject.
    ''' </summary>
    Private Function IsValidHojoCode(ByVal mRow As Integer, ByVal hojoCodeCell As GrapeCity.Win.ElTabelle.MCell) As Boolean
        Dim kamokuCodeCell As GrapeCity.Win.ElTabelle.MCell
        Dim kamokuRow As Fw.Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        Dim hojoRow As Fw.Data.ZaiHojoKamokuData.M_ZaiHojoKamokuRow

        kamokuCodeCell = dgdAccountMapping.Item(mRow, "KamokuCode")

        '科目が空である場合、有効とする
        If String.IsNullOrEmpty(kamokuCodeCell.Text.Trim) Then
            Return True
        End If

        '補助科目が空である場合、有効とする
        If String.IsNullOrEmpty(hojoCodeCell.Text) Then
            Return True
        End If

        kamokuRow = GetKamokuRow(NullReplace.NInt(kamokuCodeCell.Value))

        '科目無し、または科目の補助科目使用区分がオフの場合、有効とする
        If kamokuRow Is Nothing Then
            Return True
        Else
            If kamokuRow.HojoShiyoKbn = False Then
                Return True
            End If
        End If

        ' The subject's code is passed and resolved again inside GetHojoRow.
        hojoRow = Me.GetHojoRow(kamokuRow.KamokuCode, NullReplace.NStr(hojoCodeCell.Text))

        '科目に使われない場合、補助科目は有効ではない
        If hojoRow Is Nothing Then
            Return False
        End If

        Return True

    End Function

    Private Function IsValidHojoCode(ByVal mRow As Integer) As Boolean
        Dim hojoCodeCell As GrapeCity.Win.ElTabelle.MCell

        hojoCodeCell = dgdAccountMapping.Item(mRow, "HojoCode")
        Return IsValidHojoCode(mRow, hojoCodeCell)

    End Function

    Private Function GetKamokuRow(ByVal kamokuCode As Integer) As Fw.Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        ' A linear search over the subject guide data. It matches only rows in use (ShiyoKbn "1")
        ' whose code equals the integer, and returns the first match or Nothing.
        Return guiKamoku.GuideData.M_ZaiKanjoKamoku.AsEnumerable.FirstOrDefault(Function(x) NullReplace.NStr(x("ShiyoKbn")) = "1" AndAlso NullReplace.NInt(x("KamokuCode")) = kamokuCode)
    End Function

    Private Function GetHojoRow(ByVal kamokuCode As Integer, ByVal hojoCode As String) As Fw.Data.ZaiHojoKamokuData.M_ZaiHojoKamokuRow
        Dim kamokuRow As Fw.Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        Dim resultRows() As Fw.Data.ZaiHojoKamokuData.M_ZaiHojoKamokuRow


        kamokuRow = GetKamokuRow(kamokuCode)

        ' Returns Nothing for an unknown or unused subject or an empty code.
        If kamokuRow Is Nothing OrElse kamokuRow.ShiyoKbn <> "1" OrElse hojoCode = String.Empty Then
            Return Nothing
        End If

        'クラウドFW1_二重仕訳選択時のパフォーマンス低下(2015/09/24) MOD 範囲開始
        resultRows = guiHojo.GuideData.M_ZaiHojoKamoku.Select(String.Format("KamokuNaibuID={0} and HojoCode='{1}'", kamokuRow.KamokuNaibuID, hojoCode.Replace("'", "''")))
        'クラウドFW1_二重仕訳選択時のパフォーマンス低下(2015/09/24) MOD 範囲終了

        If resultRows.Length = 0 Then
            Return Nothing
        End If

        Return resultRows(0)

    End Function

#Region "例外処理"

    ''' <summary>
    ''' 画面でキーを押下した時のイベントをオーバーライドする。
    ''' </summary>
    ''' <param name="keyData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function ProcessDialogKey(keyData As System.Windows.Forms.Keys) As Boolean
        ' Handles the keys that Windows Forms would otherwise use for its own tab movement.
        Try
            If Me.ActiveControl Is cboAiteKamoku Then
                ' Tab on the combo goes forward into the grid's first row. Returning True stops
                ' the default tab movement.
                If keyData = Keys.Tab Then
                    '相手科目の取込方法のタブキー制御
                    SetNextFocus(True, Me.ActiveControl)
                    Return True
                End If
            End If


            If Me.ActiveControl Is Me.uclGenkinKamokuHojo Then
                ' Shift+Tab or Shift+Enter on the cash control goes back into the grid's last row.
                If (keyData = (Keys.Tab Or Keys.Shift) OrElse
                    keyData = (Keys.Enter Or Keys.Shift)) Then

                    SetNextFocus(False, Me.ActiveControl)
                    Return True
                End If
            End If
            ' Every other key keeps its default handling.
            Return MyBase.ProcessDialogKey(keyData)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面でキーを押下した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            ' After an error the key is still consumed, so it is not processed a second time.
            Return True

        End Try
    End Function

    ''' <summary>
    ''' プロパティのWndProcをオーバーライドする。
    ''' </summary>
    ''' <param name="m"></param>
    ''' <remarks></remarks>
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)

        '20107 2016/07/12 INS-S
        'システムメニューのクローズを呼ぶときにも相手科目のバリデーションが起動するので、その場合についてのみ、バリデーションを起動しない
        If m.Msg = WM_SYSCOMMAND AndAlso m.WParam.ToInt32() = SC_CLOSE Then
            ' AutoValidate is disabled before the base class handles the message, so the close
            ' goes on to FormClosing, which turns validation back on.
            Me.AutoValidate = Windows.Forms.AutoValidate.Disable
        End If
        '20107 2016/07/12 INS-E

        MyBase.WndProc(m)
    End Sub

#End Region

#Region "共通処理（画面で統一的に行うべき処理）"

    ''' <summary>
    ''' The subject code cell starts in half-width katakana when the input setting asks for it, and
    ''' with IME off otherwise.
    ''' </summary>
    Private Function GetKamokuIMEMode() As Windows.Forms.ImeMode
        If Framework.UI.FwkInputSetting.Instance.KamokuInitIMEMode = True Then
            Return Windows.Forms.ImeMode.KatakanaHalf
        Else
            Return Windows.Forms.ImeMode.Off
        End If
    End Function

    ''' <summary>
    ''' 各種ファンクションキーの状態制御
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetFunctionState()

        '明細内ボタンイベント
        If Me.ActiveControl Is Me.dgdAccountMapping Then
            'シートにフォーカスがある場合、F4の制御は設定されている規定のオペレーションによる
            Select Case Me.dgdAccountMapping.ActivePosition.Column
                ' F4 is offered only on the two code columns, matching the columns DispGuide can
                ' open a guide for.
                Case ColumnKamokuCode, ColumnHojoCode
                    Me.uclBaseFunction.F4Enabled = True
                    Me.uclBaseFunction.F4KeyText = "ガイド" & vbNewLine & "表示"
                Case Else
                    Me.uclBaseFunction.F4Enabled = False
                    Me.uclBaseFunction.F4KeyText = String.Empty
            End Select

            ' SF2 and SF3 are enabled only while one of the grid guides is showing.
            If DirectCast(Me.guiKamoku, frmZaiFwGuideBase).IsShowGuide OrElse
                DirectCast(Me.guiHojo, frmZaiFwGuideBase).IsShowGuide Then
                '案内が表示されている場合
                Me.uclBaseFunction.SF2Enabled = True
                Me.uclBaseFunction.SF3Enabled = True
                Me.uclBaseFunction.SF2KeyText = "案内前進"
                Me.uclBaseFunction.SF3KeyText = "案内後退"
            Else
                Me.uclBaseFunction.SF2Enabled = False
                Me.uclBaseFunction.SF3Enabled = False
                Me.uclBaseFunction.SF2KeyText = String.Empty
                Me.uclBaseFunction.SF3KeyText = String.Empty
            End If

            ' SF6 and SF7 page the grid, so they are always enabled while the grid has focus.
            Me.uclBaseFunction.SF6Enabled = True
            Me.uclBaseFunction.SF7Enabled = True
            Me.uclBaseFunction.SF6KeyText = "明細前進"
            Me.uclBaseFunction.SF7KeyText = "明細後退"
        Else
            'シートにフォーカスがない場合、すべてのボタンを制御する
            Me.uclBaseFunction.F4Enabled = False
            Me.uclBaseFunction.SF6Enabled = False
            Me.uclBaseFunction.SF7Enabled = False

            Me.uclBaseFunction.F4KeyText = String.Empty
            Me.uclBaseFunction.SF6KeyText = String.Empty
            Me.uclBaseFunction.SF7KeyText = String.Empty

            If Me.ActiveControl Is Me.uclGenkinKamokuHojo Then
                ' The cash control is the only place outside the grid where SF2 and SF3 stay
                ' enabled.
                Me.uclBaseFunction.SF2Enabled = True
                Me.uclBaseFunction.SF3Enabled = True

                Me.uclBaseFunction.SF2KeyText = "案内前進"
                Me.uclBaseFunction.SF3KeyText = "案内後退"
            Else
                Me.uclBaseFunction.SF2Enabled = False
                Me.uclBaseFunction.SF3Enabled = False

                Me.uclBaseFunction.SF2KeyText = String.Empty
                Me.uclBaseFunction.SF3KeyText = String.Empty
            End If
        End If

    End Sub

    ''' <summary>
    ''' ガイド表示処理
    ''' </summary>
    ''' <param name="isJudgementValue">値の存在検査を行う場合、true</param>
    ''' <remarks></remarks>
    Private Sub DispGuide(ByVal isJudgementValue As Boolean)

        ' Opens the guide for the active code column. With isJudgementValue True, as on cell
        ' entry, it opens only when the cell is empty; F4 passes False to open it regardless. An
        ' already open guide is left as is.
        If Me.dgdAccountMapping.ActiveMRowIndex = -1 Then
            '行が選択されていない場合、処理を行わない
            Exit Sub
        End If

        '現在のセルに値が入っている場合は、ガイドは表示しない
        If isJudgementValue AndAlso Me.dgdAccountMapping.ActiveCell.Text <> String.Empty Then
            Exit Sub
        End If

        Select Case Me.dgdAccountMapping.ActivePosition.Column
            Case ColumnKamokuCode
                If DirectCast(Me.guiKamoku, frmZaiFwGuideBase).IsShowGuide = False Then
                    '科目案内が表示されていない場合
                    Me.guiKamoku.TargetMRowSheetPosition = Me.dgdAccountMapping.ActivePosition
                    ' Sets the subject IME mode and attaches furigana right before the guide
                    ' opens, so typed readings search it.
                    Me.dgdAccountMapping.ActiveCell.ImeMode = GetKamokuIMEMode()

                    '案内を呼び出す直前に設定し、呼び出し後に初期化すること
                    'イベント終了と同時にフォーカスが変更する制御を行い、その制御をプロパティに記録して、次フォーカス移動
                    '時にイベントを発生させるかの制御を行うのですが、その後GuideClose場合、フォーカス移動はないため、イベント
                    '起動の判定を行わないようです。そのため、テキストボックスのValidationイベントを無視する制御が動作し、
                    'ガイドが閉じられてしまう問題へ行きついた
                    furigana = Me.dgdAccountMapping.Ime
                    Me.guiKamoku.DisplayGuide()
                End If
            Case ColumnHojoCode
                If DirectCast(Me.guiHojo, frmZaiFwGuideBase).IsShowGuide = False Then
                    '補助科目案内が表示されていない場合
                    '科目コードセルを使用する
                    Dim hojoKamokuCodeCell As GrapeCity.Win.ElTabelle.MCell
                    Dim kamokuRow2 As Fw.Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

                    ' The sub-subject guide needs the row's subject. If that subject is unknown or
                    ' not in use, no guide opens.
                    hojoKamokuCodeCell = Me.dgdAccountMapping.Item(Me.dgdAccountMapping.ActiveMRowIndex, "KamokuCode")
                    kamokuRow2 = GetKamokuRow(NullReplace.NInt(hojoKamokuCodeCell.Value))

                    If kamokuRow2 IsNot Nothing Then
                        ' Restricts the sub-subject guide to the subject in this row.
                        Me.guiHojo.KamokuNaibuID = kamokuRow2.KamokuNaibuID

                        '案内を呼び出す直前に設定し、呼び出し後に初期化すること
                        'イベント終了と同時にフォーカスが変更する制御を行い、その制御をプロパティに記録して、次フォーカス移動
                        '時にイベントを発生させるかの制御を行うのですが、その後GuideClose場合、フォーカス移動はないため、イベント
                        '起動の判定を行わないようです。そのため、テキストボックスのValidationイベントを無視する制御が動作し、
                        'ガイドが閉じられてしまう問題へ行きついた
                        Me.guiHojo.TargetMRowSheetPosition = Me.dgdAccountMapping.ActivePosition
                        ' IME is off for sub-subject codes, unlike subject codes, whose mode comes
                        ' from GetKamokuIMEMode.
                        Me.dgdAccountMapping.ActiveCell.ImeMode = Windows.Forms.ImeMode.Off
                        furigana = Me.dgdAccountMapping.Ime
                        Me.guiHojo.DisplayGuide()
                    End If
                End If
        End Select

    End Sub

#End Region

#End Region

#End Region

    ''' <summary>
    ''' One account taken from the import result. It is a structure, so Distinct in Load treats two
    ''' values with equal fields as one.
    ''' </summary>
    Private Structure AccountInfo
        Public BankCode As String
        Public BankName As String
        Public BranchCode As String
        Public BranchName As String
        Public AccountType As String
        Public AccountNumber As String
        Public AccountName As String
    End Structure


End Class
