' Lets the user pick a bank statement file, has it converted into journal rows by the fintech
' logic, shows those rows for review in the embedded journal input control, and imports the
' checked rows. Load checks the login and fintech status, takes an exclusion lock and wires up the
' input control; DataFileImportSatrt then runs the file dialog, the conversion, the
' account-mapping dialog and the grid fill. After a successful import the same cycle restarts for
' the next file. F5 opens a mapping dialog for the current row, and the edited mapping is saved
' after an import or when the form closes. The flags isDataSet, isImport and isMappingBankInsert
' are shared by these paths and decide whether closing asks for confirmation and whether mapping
' data is written.
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ft.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ft.Data
Imports System.IO

Public Class frmZaiFtBankFileDataImport
    Inherits frmZaiFwFormBase


#Region "変数"

    ''' <summary>
    ''' OpenFileDialogで使う
    ''' </summary>
    Private Const pathFilter As String = "全てのﾌｧｲﾙ|*.*|APIﾌｧｲﾙ(*.api)|*.api|CSVﾌｧｲﾙ(*.csv)|*.csv|DATﾌｧｲﾙ(*.dat)|*.dat|ﾃｷｽﾄﾌｧｲﾙ(*.txt)|*.txt"

    ''' <summary>
    ''' データセット
    ''' </summary>
    ''' <remarks></remarks>
    Private bankFileDataImportData As ZaiFtBankFileDataImportData

    ''' <summary>
    ''' データ変換サービスの結果
    ''' </summary>
    Private bankFileDataConvertResult As ZaiFwFintechBankFileDataConvertResultModel
    ''' <summary>
    ''' Copy of the account list chosen in the account-input dialog, taken before that dialog is
    ''' disposed.
    ''' </summary>
    Private useAccountList As ZaiFintechBankFileMappingAccountData
    Private shiwakeData As CZaiShiwakeListInputControlUseData
    ''' <summary>
    ''' Date passed to the tax-setting lookup and used as the fallback date for the tax-rate list;
    ''' it must be set in Load before _ShohizeiSetting is built and before any file is read.
    ''' </summary>
    Private yokkiToDate As Date
    Private industryType As String = String.Empty
    ''' <summary>
    ''' Becomes True when the F5 mapping dialog returns OK. While it is True, the mapping data is
    ''' written after an OK import and when the form is closing. DataFileImportSatrt resets it, so
    ''' one edit is not written twice.
    ''' </summary>
    Private isMappingBankInsert As Boolean = False
    ''' <summary>
    ''' True only after a file has been converted and the grid is fully prepared. Together with
    ''' isImport, it decides whether closing asks for confirmation.
    ''' </summary>
    Private isDataSet As Boolean = False
    ''' <summary>
    ''' Set once an import call returns anything other than Cancel, so closing after that point does
    ''' not warn about unimported data.
    ''' </summary>
    Private isImport As Boolean = False
    Private fintechUILogic As New ZaiFwFintechUILogic
    Private myProgress As JalnorexProgressDialog
    Private dateUtil As New DateUtil
    ''' <summary>
    ''' Per-row original account of each bank line, read with the grid's active row index when the
    ''' F5 dialog is filled.
    ''' </summary>
    Private originAccountKamokuData As New List(Of OrignAccountInfo)

    Private isMainInput As Boolean
    ''' <summary>
    ''' Shadows hides any base-class member of the same name for code in this class.
    ''' </summary>
    Private Shadows seikyuLogicGW As New ZaiFwSeikyuKbnLogicGW
    Private _ShohizeiSetting As ZaiShohizeiSetting
    ''' <summary>
    ''' "1" when the converted file's DataType is 100 or more, otherwise "0". It is handed to both
    ''' mapping dialogs.
    ''' </summary>
    Private dataType As String = "0"
    ''' <summary>
    ''' KarikataOnly, KashikataOnly and KariKashi get 0, 1 and 2 by default numbering; none is set
    ''' explicitly to -1.
    ''' </summary>
    Private Enum ShohizeiKbnDefaultMode
        '借方のみ消費税区分有
        KarikataOnly

        '貸方のみ消費税区分有
        KashikataOnly

        '貸借両方のマスタに消費税区分有
        KariKashi

        'マスタ設定無し
        none = -1
    End Enum
#End Region

#Region "プロパティ"

    ''' <summary>
    ''' This property and the ones below only pass through the master data held by uclShiwakeInput,
    ''' so they reflect whatever that control has loaded.
    ''' </summary>
    Private ReadOnly Property CmmKomonsakiInfo() As CmmKomonsakiInfoData
        Get
            Return uclShiwakeInput.KomonsakiData
        End Get
    End Property

    Private ReadOnly Property CmmKomonsakiEarlyShohizeiInfo() As CmmKomonsakiEarlyShohizeiInfoData
        Get
            Return uclShiwakeInput.KomonsakiEarlyShohizeiData
        End Get
    End Property

    Private ReadOnly Property BasicInfoData() As ZaiBasicInfoData
        Get
            Return uclShiwakeInput.BasicInfoData
        End Get
    End Property

    Public ReadOnly Property KanjoKamokuData() As ZaiKanjoKamokuData
        Get
            Return uclShiwakeInput.KamokuData
        End Get
    End Property

    Private ReadOnly Property HojoKamoku() As ZaiHojoKamokuData
        Get
            Return uclShiwakeInput.HojoData
        End Get
    End Property

    Private ReadOnly Property KomonsakiBumonInfo() As CmmZaiKomonsakiBumonInfoData
        Get
            Return uclShiwakeInput.BumonData
        End Get
    End Property

    Private ReadOnly Property KazeiKbn() As ZaiKazeiKbnData
        Get
            Return uclShiwakeInput.KazeiKbnData
        End Get
    End Property

    Private ReadOnly Property KazeiKbnSetteiData() As ZaiKazeiKbnSetteiData
        Get
            Return uclShiwakeInput.KazeiKbnSetteiData
        End Get
    End Property

    Private ReadOnly Property YosoShikibetsu() As ZaiYosoShikibetsuData
        Get
            Return uclShiwakeInput.YosoShikibetsuData
        End Get
    End Property

    Private ReadOnly Property YosoShikibetsuShohizeiKbn() As ZaiYosoShikibetsuData
        Get
            Return uclShiwakeInput.YosoShikibetsuShohizeiKbn
        End Get
    End Property

    Private ReadOnly Property Zeiritsu() As ZaiZeiritsuData
        Get
            Return uclShiwakeInput.ZeiritsuData
        End Get
    End Property

    Private ReadOnly Property KariukeShohizeiNaibuID() As Integer
        Get
            Return uclShiwakeInput.KariukeShohizeiNaibuID
        End Get
    End Property

    Private ReadOnly Property KaribaraiShohizeiNaibuID() As Integer
        Get
            Return uclShiwakeInput.KaribaraiShohizeiNaibuID
        End Get
    End Property

    ''' <summary>
    ''' False when the tax setting for yokkiToDate is exempt, otherwise True. It depends on
    ''' _ShohizeiSetting, which exists only after Load has built it.
    ''' </summary>
    Private ReadOnly Property IsShohizeiEnable() As Boolean
        Get
            If _ShohizeiSetting.GetShohizeiSetting(yokkiToDate).IsMenzei Then
                '免税
                Return False
            End If
            Return True
        End Get
    End Property

#End Region

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

#Region "フォーム処理"

    ''' <summary>
    ''' Runs the startup checks in order: login, fintech status, then the exclusion lock. Any
    ''' failure minimizes, hides and closes the form before the grid is wired. Only when all pass
    ''' are the control hookups and the first file import done.
    ''' </summary>
    Private Sub frmZaiFtBankFileDataImport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Read once here. It later decides whether entering the input control enables the F5
            ' mapping key.
            isMainInput = ZaiFwUIUtil.CommonControl(Me.UserContext).isMainInput

            ' Kept hidden while the file and account dialogs run; DataFileImportSatrt shows the
            ' form only once rows are ready.
            Me.Visible = False

            'S-20170629_zai_001 ----------ADD START-------------------
            'IDが設定されていない場合
            If Me.CheckJalnorexID Then
                Me.CloseProgress()
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_JalnorexIDPasswordSetting")
                Me.WindowState = FormWindowState.Minimized
                Me.Hide()
                Me.CloseMe()
                Exit Sub
            End If
            'E-20170629_zai_001 ----------ADD END---------------------

            Dim fintechInfo As ZaiFwFintechInfoResultModel = fintechUILogic.GetFintechInfo(Me.UserContext)

            'エラーチェック(TEST)
            If ZaiFtUiUtil.CheckReturnCode(Me.UserContext, ZaiFtUiUtil.CheckType.Bank, fintechInfo) Then
                Me.WindowState = FormWindowState.Minimized
                Me.Hide()
                Me.CloseMe()
                Exit Sub
            End If

            If Not SetExclusion() Then
                Me.WindowState = FormWindowState.Minimized
                Me.Hide()
                Me.CloseMe()
                Exit Sub
            End If

            ' Lets the F7 label follow the active grid cell. FormClosed removes the same handler.
            AddHandler uclShiwakeInput.dgdShiwakeDenpyo.EnteredCell, AddressOf Me.uclShiwakeInput_EnteredCell

            uclShiwakeInput.FunctionControl = Me.uclBaseFunction
            uclShiwakeInput.fintechUILogic = Me.fintechUILogic
            uclShiwakeInput.FintechInfoResult = fintechInfo
            ' Both settings are applied before the first file is loaded into the control.
            uclShiwakeInput.SetDenpyoDateInputMode(False, True)

            ' Must come before _ShohizeiSetting and DataFileImportSatrt, which both read
            ' yokkiToDate.
            yokkiToDate = ZaiFwUIUtil.GetZeiritsuValidDate(Me.UserContext)

            _ShohizeiSetting = New ZaiShohizeiSetting(CmmKomonsakiInfo, BasicInfoData, CmmKomonsakiEarlyShohizeiInfo)

            ' Exceptions from the whole import cycle, including the file read, surface in the
            ' Catch blocks below.
            Me.DataFileImportSatrt()

        Catch We As System.Net.WebException
            UIUtil.ShowErrorMessage("インターネットに接続できませんでした。" + vbCrLf + "インターネット設定を確認した後に再度おこなってください。", We)
            Me.WindowState = FormWindowState.Minimized
            Me.Hide()
            Me.CloseMe()
        Catch ex As IO.FileNotFoundException
            UIUtil.ShowErrorMessage("指定したファイルは見つかりません。", ex)
            Me.WindowState = FormWindowState.Minimized
            Me.Hide()
            Me.CloseMe()
        Catch ex As IO.IOException
            UIUtil.ShowErrorMessage("指定したファイルは他で使用されています。", ex)
            Me.WindowState = FormWindowState.Minimized
            Me.Hide()
            Me.CloseMe()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面ロード時に例外が発生しました。", ex)
            Me.WindowState = FormWindowState.Minimized
            Me.Hide()
            Me.CloseMe()
        Finally
            ' Runs on every exit path, so a progress dialog left open by an early return or an
            ' exception is still closed.
            Me.CloseProgress()
        End Try

    End Sub

    ''' <summary>
    ''' 画面が閉じられる前に発生するイベントで、処理を中止する。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiFtBankFileDataImport_Closing(ByVal sender As Object, ByVal e As CancelEventArgs) Handles MyBase.Closing
        Try
            ' Asks for confirmation only when rows were loaded and nothing was imported. Any
            ' answer other than Yes cancels the close and also skips the mapping save.
            If isDataSet AndAlso Not isImport Then
                If UIUtil.ShowMessage(Me.UserContext, "Zai_Con_NotImport") <> DialogResult.Yes Then
                    e.Cancel = True
                    Exit Sub
                End If
            End If
            ' Writes mapping edits made with F5 that have not yet been saved by an OK import.
            If isMappingBankInsert Then
                Dim logicGW As New ZaiFtFintechBusinessLogicGW
                logicGW.SetMappingBankFileData(Me.UserContext, bankFileDataImportData.FintechMappingBankFileData)

            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了中の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub frmZaiFtBankFileDataImport_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Try
            ' Releases the handler and the exclusion lock taken in Load. With multi-user enabled,
            ' it also sends an empty list to the selector update, in contrast to the list 1 to 16
            ' sent when data was loaded.
            RemoveHandler uclShiwakeInput.dgdShiwakeDenpyo.EnteredCell, AddressOf Me.uclShiwakeInput_EnteredCell
            ReleaseExclusion()
            If ZaiFwUIUtil.IsMultiUserEnable Then
                Dim logicGW As New ZaiFwCommonLogicGW
                logicGW.UpdateGetsujiSelecterData(Me.UserContext, New List(Of Integer))
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Attached to the account-input dialog's Shown event. It detaches itself so it runs once, then
    ''' closes the reading progress dialog so it does not stay over the modal dialog. Errors are
    ''' ignored.
    ''' </summary>
    Private Sub MappingBankFileAccountInputShown(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            RemoveHandler CType(sender, Form).Shown, AddressOf MappingBankFileAccountInputShown
            Me.CloseProgress()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' F5 is enabled by its label text: F5KeyDown exits when the label is empty, so only main-input
    ''' users get the mapping key. The call below refreshes the F7 label for the current cell.
    ''' </summary>
    Private Sub uclShiwakeInput_Enter(sender As Object, e As EventArgs) Handles uclShiwakeInput.Enter
        Try
            If isMainInput Then
                uclBaseFunction.F5KeyText = "マッピング登録"
            Else
                uclBaseFunction.F5KeyText = ""
            End If
            uclShiwakeInput_EnteredCell(sender, e)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳訂正コントロールフォーカス時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub uclShiwakeInput_EnteredCell(sender As Object, e As EventArgs)
        Try
            ' An index of -1 means no data row is active, so the duplicate-check key is disabled.
            If uclShiwakeInput.ActiveDataRowIndex = -1 Then
                uclBaseFunction.F7KeyText = ""
                Exit Sub
            End If

            If uclShiwakeInput.ShiwakeData _
                .C_ZaiShiwakeListInputControlUse _
                .Item(uclShiwakeInput.ActiveDataRowIndex) _
                .IsNeedDuplicateCheck Then

                uclBaseFunction.F7KeyText = "重複仕訳確認"

            Else
                uclBaseFunction.F7KeyText = ""

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳訂正コントロールのセルフォーカス時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Clearing F4 and F5 while the import button has focus disables F5 there, because F5KeyDown
    ''' exits on an empty label.
    ''' </summary>
    Private Sub btnBaseAffirmation_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBaseAffirmation.Enter
        Try
            uclBaseFunction.F4KeyText = ""
            uclBaseFunction.F5KeyText = ""

        Catch ex As Exception
            UIUtil.ShowErrorMessage("取込ボタンフォーカス時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#Region "ファンクションキー処理"

    ''' <summary>
    ''' Opens the mapping dialog for the active row. The dialog gets the bank side, its original
    ''' account, the counter account and only those tax settings that differ from the computed
    ''' defaults. An OK result replaces the form's mapping data and marks it for saving.
    ''' </summary>
    Private Sub uclBaseFunction_F5KeyDown() Handles uclBaseFunction.F5KeyDown
        Dim CShiwakeDenpyoL2 As ZaiShiwakeDenpyoData
        Try
            If uclBaseFunction.F5KeyText = "" Then
                Exit Sub
            End If
            If uclShiwakeInput.ActiveDataRowIndex <> -1 Then
                ' Ends any pending cell edit, so the row read next holds the values just typed.
                uclShiwakeInput.dgdShiwakeDenpyo.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.EndEdit)

                ' The same active index is also used for bankFileDataConvertResult.CommonData and
                ' originAccountKamokuData, so these lists are read as parallel to the grid rows.
                Dim rowShiwake = uclShiwakeInput.ShiwakeData.C_ZaiShiwakeListInputControlUse.Item(uclShiwakeInput.ActiveDataRowIndex)

                ' Builds a throwaway one-row journal with serial 0 and the row's date, accounts
                ' and amount, only so CallShohizeiKbnDefault can compute the default tax classes
                ' for that account pair.
                CShiwakeDenpyoL2 = New ZaiShiwakeDenpyoData
                Dim rowShiwakeDenpyo As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow = CShiwakeDenpyoL2.M_ZaiShiwakeDenpyo.NewM_ZaiShiwakeDenpyoRow
                rowShiwakeDenpyo.JimushoID = UserContext.JimushoID
                rowShiwakeDenpyo.NaibuID = UserContext.Komonsaki.NaibuID
                rowShiwakeDenpyo.SerialNumber = 0
                CShiwakeDenpyoL2.M_ZaiShiwakeDenpyo.AddM_ZaiShiwakeDenpyoRow(rowShiwakeDenpyo)
                rowShiwakeDenpyo.DenpyoDate = rowShiwake.DenpyoDate
                rowShiwakeDenpyo.KariKamokuNaibuID = rowShiwake.KariKamokuNaibuID
                rowShiwakeDenpyo.KariHojoNaibuID = rowShiwake.KariHojoNaibuID
                rowShiwakeDenpyo.KariBumonNaibuID = rowShiwake.KariBumonNaibuID

                rowShiwakeDenpyo.KashiKamokuNaibuID = rowShiwake.KashiKamokuNaibuID
                rowShiwakeDenpyo.KashiHojoNaibuID = rowShiwake.KashiHojoNaibuID
                rowShiwakeDenpyo.KashiBumonNaibuID = rowShiwake.KashiBumonNaibuID
                rowShiwakeDenpyo.Kingaku = rowShiwake.Kingaku

                Dim ShiwakeShohizeiKbnDefaultSetteiOutputData As ZaiFw2ShiwakeShohizeiKbnDefaultSetteiOutputData = CallShohizeiKbnDefault(CShiwakeDenpyoL2)

                Using frmSetMappingBank As New frmZaiFtSetMappingBankFile
                    frmSetMappingBank.FintechMappingBankFileData = bankFileDataImportData.FintechMappingBankFileData
                    'add start 20110918
                    frmSetMappingBank.BasicInfo = Me.BasicInfoData
                    'add end 20110918

                    Dim rowDataConvertCommonMeisai As ZaiFwFintechBankFileDataConvertResultCommonDetail = bankFileDataConvertResult.CommonData(uclShiwakeInput.ActiveDataRowIndex)
                    frmSetMappingBank.InOutKbn = rowDataConvertCommonMeisai.InOutKbn
                    frmSetMappingBank.Summary = Strings.MidB(rowDataConvertCommonMeisai.Summary, 1, 72)

                    frmSetMappingBank.AccountKamokuNaibuID = originAccountKamokuData(uclShiwakeInput.ActiveDataRowIndex).KamokuNaibuID
                    ' -1 stands for no sub-account when the original entry had none.
                    frmSetMappingBank.AccountHojoNaibuID = If(originAccountKamokuData(uclShiwakeInput.ActiveDataRowIndex).isHojoNull, -1, originAccountKamokuData(uclShiwakeInput.ActiveDataRowIndex).HojoNaibuID)

                    ' InOutKbn "1" takes the mapping target from the credit (Kashi) side of the
                    ' row; any other value uses the debit (Kari) side.
                    If rowDataConvertCommonMeisai.InOutKbn = "1" Then
                        frmSetMappingBank.KamokuNaibuID = rowShiwake.KashiKamokuNaibuID
                        ' A sub-account ID of 0 with an empty code is sent as -1, meaning none. An
                        ' ID of 0 with a code present is passed as 0.
                        frmSetMappingBank.HojoNaibuID = If(rowShiwake.KashiHojoNaibuID = 0 _
                            AndAlso rowShiwake.KashiHojoCode = String.Empty, -1, rowShiwake.KashiHojoNaibuID)
                        frmSetMappingBank.BumonNaibuID = rowShiwake.KashiBumonNaibuID
                        ' Each tax field is sent only when it differs from the default; otherwise
                        ' a marker goes instead: Nothing for InputKbn, -1 for KazeiKbn, and an
                        ' empty string for the tax-rate and billing classes. For example, if the
                        ' row's credit KazeiKbn equals the computed default, the dialog receives
                        ' -1.
                        frmSetMappingBank.InputKbn = If(rowShiwake.KashiInputKbn <> ShiwakeShohizeiKbnDefaultSetteiOutputData.KashiInputKbn, rowShiwake.KashiInputKbn, Nothing)
                        frmSetMappingBank.KazeiKbn = If(rowShiwake.KashiKazeiKbn = ShiwakeShohizeiKbnDefaultSetteiOutputData.KashiKazeiKbn, -1, rowShiwake.KashiKazeiKbn)
                        frmSetMappingBank.ZeiritsuKbn = If(rowShiwake.KashiZeiritsuKbn <> ShiwakeShohizeiKbnDefaultSetteiOutputData.KashiZeiritsuKbn, rowShiwake.KashiZeiritsuKbn, String.Empty)
                        frmSetMappingBank.Seikyukbn = If(rowShiwake.KashiSeikyuKbn <> ShiwakeShohizeiKbnDefaultSetteiOutputData.KashiSeikyuKbn, rowShiwake.KashiSeikyuKbn, String.Empty)
                    Else
                        frmSetMappingBank.KamokuNaibuID = rowShiwake.KariKamokuNaibuID
                        frmSetMappingBank.HojoNaibuID = If(rowShiwake.KariHojoNaibuID = 0 AndAlso rowShiwake.KariHojoCode = String.Empty, -1, rowShiwake.KariHojoNaibuID)
                        frmSetMappingBank.BumonNaibuID = rowShiwake.KariBumonNaibuID
                        frmSetMappingBank.InputKbn = If(rowShiwake.KariInputKbn <> ShiwakeShohizeiKbnDefaultSetteiOutputData.KariInputKbn, rowShiwake.KariInputKbn, Nothing)
                        frmSetMappingBank.KazeiKbn = If(rowShiwake.KariKazeiKbn = ShiwakeShohizeiKbnDefaultSetteiOutputData.KariKazeiKbn, -1, rowShiwake.KariKazeiKbn)
                        frmSetMappingBank.ZeiritsuKbn = If(rowShiwake.KariZeiritsuKbn <> ShiwakeShohizeiKbnDefaultSetteiOutputData.KariZeiritsuKbn, rowShiwake.KariZeiritsuKbn, String.Empty)
                        frmSetMappingBank.Seikyukbn = If(rowShiwake.KariSeikyuKbn <> ShiwakeShohizeiKbnDefaultSetteiOutputData.KariSeikyuKbn, rowShiwake.KariSeikyuKbn, String.Empty)

                    End If

                    frmSetMappingBank.Tekiyo = rowShiwake.Tekiyo

                    ' A name that is blank after trimming is replaced by DBNull before being
                    ' passed through NullReplace.NStr.
                    frmSetMappingBank.Tokurei = NullReplace.NStr(If(rowShiwake.NTokureiName.ToString.Trim = String.Empty, DBNull.Value, rowShiwake.NTokureiName))
                    frmSetMappingBank.DataType = dataType
                    frmSetMappingBank.ShiwakeDate = rowShiwake.DenpyoDate
                    '以下追記　A-035K001　取込データに消費税計算を行う機能を付与する
                    frmSetMappingBank.IsShohizei = IsShohizeiEnable
                    ' 当件追記分ここまで

                    frmSetMappingBank.RiyoStoreName = Strings.MidB(rowDataConvertCommonMeisai.BranchName, 1, 72)
                    uclShiwakeInput.AllGuideClode()

                    ' Only OK takes the edited mapping back. Cancel leaves both the data and the
                    ' save flag unchanged.
                    If FormController.Instance.ShowDialog(frmSetMappingBank, Me) = Windows.Forms.DialogResult.OK Then
                        bankFileDataImportData.FintechMappingBankFileData = frmSetMappingBank.FintechMappingBankFileData
                        Me.isMappingBankInsert = True

                    End If

                End Using
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F5キー押下時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Shows earlier journals that share the active row's duplicate-check key. It finds their
    ''' serial numbers in the extension table, fetches them, and converts them into input-control
    ''' rows for a read-only viewer.
    ''' </summary>
    Private Sub uclBaseFunction_F7KeyDown() Handles uclBaseFunction.F7KeyDown
        Try
            If uclShiwakeInput.ActiveDataRowIndex <> -1 Then

                Dim row = uclShiwakeInput.ShiwakeData.C_ZaiShiwakeListInputControlUse.Item(uclShiwakeInput.ActiveDataRowIndex)

                If row.IsNeedDuplicateCheck Then

                    Dim serialSet As New List(Of String)
                    ' Collects the serial number of every extension row whose BankMeisaiKey equals
                    ' the row's DuplicateCheckData, for example "12" and "57". These are joined as
                    ' "12,57" for the lookup.
                    For Each r As ZaiShiwakeDenpyoExtensionData.M_ZaiShiwakeDenpyoExtensionRow In
                        bankFileDataImportData.ShiwakeDenpyoExtensionData.M_ZaiShiwakeDenpyoExtension.Where(
                                          Function(x) x.BankMeisaiKey = row.DuplicateCheckData)
                        serialSet.Add(r.SerialNumber.ToString)
                    Next

                    Dim shiwakeData = New ZaiFtFintechBusinessLogicGW() _
                                      .GetDuplicateCheckShiwake(Me.UserContext, String.Join(",", serialSet.ToArray))
                    ' Takes 11 characters from index 8 of the check key as the tax amount. A key
                    ' that is too short or not numeric throws, and the Catch below reports it.
                    Dim tax As Decimal = CDec(row.DuplicateCheckData.Substring(8, 11))

                    Dim shiwaketmp As New CZaiShiwakeListInputControlUseData

                    For Each row2 As VZaiShiwakeDenpyoData.V_ZaiShiwakeDenpyoRow In shiwakeData.V_ZaiShiwakeDenpyo
                        Dim newShiwakeRow As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow = Nothing
                        newShiwakeRow = shiwaketmp.C_ZaiShiwakeListInputControlUse.NewC_ZaiShiwakeListInputControlUseRow
                        newShiwakeRow.UniqueKey = row2.SerialNumber.ToString
                        ' Every viewer row uses its serial number as key with fixed numbers 1 and
                        ' 0, so each fetched journal is one single-line entry.
                        newShiwakeRow.UniqueKeyNumber = 1
                        newShiwakeRow.UniqueKeySubNumber = 0
                        newShiwakeRow.UniqueKeyNumberForSort = newShiwakeRow.UniqueKeyNumber
                        ' Rows flagged DeleteKbn are marked "削" in the status column.
                        newShiwakeRow.Status = If(row2.DeleteKbn, "削", "")
                        Dim denpyoDate As JapaneseEra = dateUtil.ToJapaneseEra(row2.DenpyoDate)
                        newShiwakeRow.DenpyoEra = CStr(denpyoDate.Symbol)
                        ' The era year is capped at 99: for example, a year of 100 shows as 99.
                        newShiwakeRow.DenpyoYear = If(99 < denpyoDate.Year, 99, denpyoDate.Year)
                        newShiwakeRow.DenpyoMonth = denpyoDate.Month
                        newShiwakeRow.DenpyoDay = denpyoDate.Day
                        newShiwakeRow.DenpyoNumber = row2.DenpyoNumber
                        newShiwakeRow.KariKamokuCode = row2.KariKamokuCodeChar
                        newShiwakeRow.KariKamokuName = row2.KariHyojiName
                        newShiwakeRow.KariHojoCode = row2.KariHojoCode
                        newShiwakeRow.KariHojoName = row2.KariHojoHyojiName
                        newShiwakeRow.KashiKamokuCode = row2.KashiKamokuCodeChar
                        newShiwakeRow.KashiKamokuName = row2.KashiHyojiName
                        newShiwakeRow.KashiHojoCode = row2.KashiHojoCode
                        newShiwakeRow.KashiHojoName = row2.KashiHojoHyojiName
                        newShiwakeRow.Kingaku = row2.Kingaku
                        ' The same tax value from the check key is shown on every fetched row, not
                        ' a per-row value.
                        newShiwakeRow.Shohizeigaku = tax
                        newShiwakeRow.Tekiyo = row2.Tekiyo
                        shiwaketmp.C_ZaiShiwakeListInputControlUse.AddC_ZaiShiwakeListInputControlUseRow(newShiwakeRow)

                    Next
                    Using frmDuplicateShiwakeViewer As New frmZaiFtDuplicateShiwakeViewer
                        frmDuplicateShiwakeViewer.DuplicateShiwakeData = shiwaketmp
                        FormController.Instance.ShowDialog(frmDuplicateShiwakeViewer, Me)
                    End Using
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F7キー押下時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' F10キー押下処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        Try
            ' Focusing first raises the button's Enter handler, which clears the F4 and F5 labels,
            ' before the click runs.
            Me.btnBaseAffirmation.Focus()
            Me.btnBaseAffirmation.PerformClick()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F10キー押下時に例外が発生しました。", ex)
        End Try

    End Sub

    ''' <summary>
    ''' F12キー押下処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12キー押下時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' SF12キー押下処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
        Try
            ' Closes all forms through FormController, not only this one.
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12キー押下時に例外が発生しました。", ex)
        End Try

    End Sub

#End Region

    ''' <summary>
    ''' Import sequence: validation, then at least one checked row, user confirmation, the
    ''' multi-user month lock, and the import itself. What happens next depends on the result
    ''' status.
    ''' </summary>
    Private Sub btnBaseAffirmation_Click(sender As Object, e As EventArgs) Handles btnBaseAffirmation.Click
        Try
            ' ShiwakeCheck returning True means the rows failed validation, so nothing is
            ' imported.
            If uclShiwakeInput.ShiwakeCheck() Then
                Exit Sub
            End If

            If (From x In uclShiwakeInput.ShiwakeData.C_ZaiShiwakeListInputControlUse
            Where x.ImportFlg = True).Count = 0 Then
                UIUtil.ShowMessage(UserContext, "Zai_Err_TargetNoData")
                Exit Sub
            End If
            If UIUtil.ShowMessage(UserContext, "Zai_Con_ImportStart") <> DialogResult.Yes Then
                Exit Sub
            End If

            If ZaiFwUIUtil.IsMultiUserEnable Then
                ' A return value of 1 means the months are held elsewhere, and the import stops
                ' before anything is written.
                If ZaiFtUiUtil.SetGetsujiSelecterLock(UserContext, uclShiwakeInput.ShiwakeData, yokkiToDate, uclShiwakeInput.TsukisuData) = 1 Then
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_OccupyShiwakeTsuki")
                    Exit Sub
                End If
            End If

            Dim result As ZaiFw2ShiwakeListInputImportResultData = uclShiwakeInput.ExecuteShiwakeDataImport

            ' On Cancel, isImport stays unchanged, so closing still warns about unimported data.
            If result.Status = ZaiFw2ShiwakeListInputImportResultData.StatusType.Cancel Then
                'キャンセルの場合は何もしない
                Exit Sub
            End If

            isImport = True

            ' IsImportFinish closes the form. isMappingBankInsert is not reset on this path, so
            ' the Closing handler writes any pending mapping.
            If result.Status = ZaiFw2ShiwakeListInputImportResultData.StatusType.IsImportFinish Then
                '取り込み完了
                CloseMe()
                Exit Sub
            ElseIf result.Status = ZaiFw2ShiwakeListInputImportResultData.StatusType.OK Then
                If Me.isMappingBankInsert Then
                    Dim logicGW As New ZaiFtFintechBusinessLogicGW
                    logicGW.SetMappingBankFileData(Me.UserContext, bankFileDataImportData.FintechMappingBankFileData)
                End If
                Me.DataFileImportSatrt()
            End If

        Catch We As System.Net.WebException
            UIUtil.ShowErrorMessage("インターネットに接続できませんでした。" + vbCrLf + "インターネット設定を確認した後に再度おこなってください。", We)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("取込ボタン押下時に例外が発生しました。", ex)
        End Try
    End Sub

#End Region

    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        Try
            ' These key combinations equal Shift+Tab and Shift+Return in the Keys enumeration.
            ' From the import button they move focus back into the grid at its last row, ending on
            ' the FusenButton cell. Plain Tab moves to the first row's ImportFlg cell.
            If Me.ActiveControl Is btnBaseAffirmation Then
                If keyData.Equals(Keys.LButton Or Keys.Back Or Keys.Shift) _
                    OrElse keyData.Equals(Keys.LButton Or Keys.MButton Or Keys.Back Or Keys.Shift) Then
                    Me.ActiveControl = Me.uclShiwakeInput
                    Me.uclShiwakeInput.dgdShiwakeDenpyo.ActiveCellKey = "ImportFlg"
                    Me.uclShiwakeInput.dgdShiwakeDenpyo.ActiveMRowIndex = Me.uclShiwakeInput.dgdShiwakeDenpyo.MRows.Count - 1
                    Me.uclShiwakeInput.dgdShiwakeDenpyo.ActiveCellKey = "FusenButton"
                    Return True
                End If
                If keyData.Equals(Keys.Tab) Then
                    Me.ActiveControl = Me.uclShiwakeInput
                    Me.uclShiwakeInput.dgdShiwakeDenpyo.ActiveCellKey = "ImportFlg"
                    Me.uclShiwakeInput.dgdShiwakeDenpyo.ActiveMRowIndex = 0
                    Return True
                End If
            End If
            ' Other keys get the base handling. After an exception the function returns False, the
            ' default Boolean value.
            Return MyBase.ProcessDialogKey(keyData)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("キー押下時の処理で例外が発生しました。", ex)
        End Try
    End Function

    ''' <summary>
    ''' ログインチェック
    ''' </summary>
    ''' <returns></returns>
    Private Function CheckJalnorexID() As Boolean

        ' True means the login result code was not "00"; the caller treats that as a missing ID
        ' setting.
        Dim result As ZaiFwFintechResultModel = fintechUILogic.GetLogin(Me.UserContext)

        If result.ReturnCode <> "00" Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' One import cycle: it picks a file, converts it, asks for the account mapping, fills the grid
    ''' and takes the month lock. It resets the three shared flags first and sets isDataSet only at
    ''' the very end. There is no Catch, so exceptions reach the handlers in Load or in the import
    ''' button.
    ''' </summary>
    Private Sub DataFileImportSatrt()
        Try

            '画面をしまう
            Me.Visible = False

            isImport = False
            isMappingBankInsert = False
            isDataSet = False

            'OpenFileDialogのファイルパス取得
            Dim sImportFilePath = GetImportFilePath()

            '取得できない場合は戻る
            If sImportFilePath = String.Empty Then
                Me.WindowState = FormWindowState.Minimized
                Me.Hide()
                Me.CloseMe()
                Exit Sub
            End If
            ShowProgress("処理中.....", "ファイルを読み込み、" + Chr(13) + Chr(10) + "データ形式を解析中です。" + Chr(13) + Chr(10) + "しばらくお待ちください。")
            bankFileDataConvertResult = fintechUILogic.BankFileDataConvert(Me.UserContext, sImportFilePath, industryType)

            ' Any code other than "00" is an error. "99" and unknown codes are logged with the
            ' path and data type name, while "12" and "13" show the service's own message. Every
            ' error branch then closes the form.
            If bankFileDataConvertResult.ReturnCode <> "00" Then
                'エラーの場合 
                If bankFileDataConvertResult.ReturnCode = "99" Then
                    'E-002=データ形式判定時に例外が発生しました。

                    Logger.Instance.WriteLine(LogLevel.Error, _
                                              String.Format("データ形式判定時に例外が発生しました。{0}{1}{0}{2} {3}", _
                                                            vbCrLf, sImportFilePath, _
                                                            bankFileDataConvertResult.DataTypeName, _
                                                            bankFileDataConvertResult.ReturnMessage))
                    UIUtil.ShowErrorMessage("データ形式判定時に例外が発生しました。")

                ElseIf bankFileDataConvertResult.ReturnCode = "12" OrElse bankFileDataConvertResult.ReturnCode = "13" Then
                    UIUtil.ShowErrorMessage(bankFileDataConvertResult.ReturnMessage)

                Else
                    'E-001=不明な形式のデータです。
                    Logger.Instance.WriteLine(LogLevel.Error, _
                                              String.Format("不明な形式のデータです。{0}{1}{0}{2} {3}", _
                                                            vbCrLf, sImportFilePath, _
                                                            bankFileDataConvertResult.DataTypeName, _
                                                            bankFileDataConvertResult.ReturnMessage))

                    UIUtil.ShowErrorMessage("不明な形式のデータです。" + vbCrLf + "指定ファイルを再確認するか、銀行からデータを出力する際に、対応データ形式で出力しているかを確認してください。")
                End If
                Me.WindowState = FormWindowState.Minimized
                Me.Hide()
                Me.CloseMe()
                Exit Sub
            End If

            '取引期間の最小値最大値をもとめる。
            Dim MinDate As DateTime = (From x In bankFileDataConvertResult.CommonData
                                       Select x.TradeDate).Min

            Dim MaxDate As DateTime = (From x In bankFileDataConvertResult.CommonData
                                       Select x.TradeDate).Max

            bankFileDataImportData = New ZaiFtFintechBusinessLogicGW().GetBankFileDataImportData(Me.UserContext)
            ' For example, a DataType of 105 gives "1" and 20 gives "0".
            dataType = If(bankFileDataConvertResult.DataType >= 100, "1", "0")
            'ダイアログにて口座名を出す　口座名；〇〇振込入金
            Using frmMappingAccountInput As New frmZaiFtMappingBankFileAccountInput
                frmMappingAccountInput.Basicinfo = Me.BasicInfoData
                frmMappingAccountInput.FintechInfo = bankFileDataImportData.FintechInfoData
                frmMappingAccountInput.ImportFilePath = Path.GetFileName(sImportFilePath)
                frmMappingAccountInput.BankFileDataConvertResult = bankFileDataConvertResult
                frmMappingAccountInput.MinDate = MinDate
                frmMappingAccountInput.MaxDate = MaxDate
                frmMappingAccountInput.YokkiToDate = yokkiToDate
                frmMappingAccountInput.TsukisuData = uclShiwakeInput.TsukisuData
                frmMappingAccountInput.DataType = dataType
                ' The progress dialog opened above is closed by this Shown handler once the
                ' account dialog appears.
                AddHandler frmMappingAccountInput.Shown, AddressOf MappingBankFileAccountInputShown

                If FormController.Instance.ShowDialog(frmMappingAccountInput, Me, _
                                                        Me.DataHolder) = DialogResult.Cancel Then

                    Me.WindowState = FormWindowState.Minimized
                    Me.Hide()
                    Me.CloseMe()
                    Exit Sub

                Else
                    ' Copied so the list is kept after the dialog is disposed at the end of the
                    ' Using block.
                    useAccountList = CType(frmMappingAccountInput.UseAccountList.Copy, ZaiFintechBankFileMappingAccountData)
                    Me.lblFileName.Text = Path.GetFileName(sImportFilePath)
                    Me.lblDataTypeName.Text = bankFileDataConvertResult.DataTypeName

                    Me.lblFinancialInstitutionName.Text = frmMappingAccountInput.FinancialInstitutionName

                End If

            End Using

            If bankFileDataConvertResult.WarningMessage <> String.Empty Then
                UIUtil.ShowWarningMessage(bankFileDataConvertResult.WarningMessage)
            End If

            ' A fresh set is created for each cycle. The conversion below fills it, and its row
            ' count decides whether anything is shown.
            shiwakeData = New CZaiShiwakeListInputControlUseData
            Me.Visible = True
            Me.Refresh()

            ShowProgress("処理中.....", "明細データを作成中です。" + Chr(13) + Chr(10) + "しばらくお待ちください。")
            CommonDataToShiwakeData(bankFileDataConvertResult)

            If shiwakeData.C_ZaiShiwakeListInputControlUse.Count = 0 Then
                'データがありません
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_FintechImportNoData")
                Me.CloseMe()
                Exit Sub
            End If

            If ZaiFwUIUtil.IsMultiUserEnable Then
                Dim demoTukiList As New List(Of Integer)
                ' Sends the month numbers 1 through 16 to the selector update. A result of 1 means
                ' they are held elsewhere, and the form closes without data.
                For demoTuki As Integer = 1 To 16
                    demoTukiList.Add(demoTuki)
                Next
                Dim logicGW As New ZaiFwCommonLogicGW
                Dim ret As Integer = logicGW.UpdateGetsujiSelecterData(Me.UserContext, demoTukiList)
                If ret = 1 Then
                    ' The progress dialog is closed and the form hidden before the message, so
                    ' nothing covers the message box.
                    CloseProgress()
                    Me.Hide()
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_OccupyShiwakeTsuki")
                    Me.CloseMe()
                    Exit Sub
                End If
            End If

            Me.uclShiwakeInput.dgdShiwakeDenpyo.Focus()
            ' Activates the first cell, then calls the cell handler directly to set the F7 label
            ' for that row, since setting the position here does not go through the user's entry.
            uclShiwakeInput.dgdShiwakeDenpyo.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)

            uclShiwakeInput_EnteredCell(Me.uclShiwakeInput.dgdShiwakeDenpyo, Nothing)

            ' Set last, so the close confirmation applies only once the grid is fully ready.
            isDataSet = True

        Finally
            Me.CloseProgress()
        End Try
    End Sub


    ''' <summary>
    ''' OpenFileDialogのファイルのフルパス取得
    ''' </summary>
    ''' <returns>ファイルのフルパス</returns>
    ''' <remarks></remarks>
    Private Function GetImportFilePath() As String
        ' Starts from the folder configured as "ExportFolderPath", and prefers its subfolder named
        ' after the client ID when that subfolder exists.
        Dim folderGW As New FwkFolderSettingLogicGW
        Dim initialFolder = folderGW.GetFolderPath(UserContext, "ExportFolderPath")
        Dim defaultFolder As String

        '各顧問先ID配下にフォルダがあれば、そちらをデフォルトフォルダとする。
        Dim checkFolder As String = System.IO.Path.Combine(initialFolder, UserContext.Komonsaki.KomonsakiID)

        If System.IO.Directory.Exists(checkFolder) Then
            defaultFolder = checkFolder
        Else
            defaultFolder = initialFolder
        End If

        ' Client users on a remote session get JalnorexOpenFileDialog; everyone else gets the
        ' standard OpenFileDialog.
        If UserContext.User.IsKomonsakiUser AndAlso AccessController.Instance.isRemote Then


            Dim ofd As New JalnorexOpenFileDialog
            ofd.InitialDirectory = defaultFolder
            ofd.Filter = pathFilter
            ofd.Title = "取込データ指定"
            If ofd.ShowDialog(Me) = DialogResult.OK Then
                Return ofd.FileName
            End If
        Else
            Dim ofd As New OpenFileDialog

            ofd.InitialDirectory = defaultFolder
            ofd.Filter = pathFilter
            ofd.Title = "取込データ指定"
            If ofd.ShowDialog(Me) = DialogResult.OK Then
                Return ofd.FileName
            End If
        End If


        Return String.Empty
    End Function

    ''' <summary>
    ''' 消費税区分デフォルト決定サブルーチン呼び出し
    ''' </summary>
    ''' <param name="dsShiwake"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CallShohizeiKbnDefault(
        ByVal dsShiwake As ZaiShiwakeDenpyoData
        ) As ZaiFw2ShiwakeShohizeiKbnDefaultSetteiOutputData

        ' Packs the one-row journal and the control's master data into the input for the default
        ' tax-class lookup.
        Dim ShiwakeShohizeiKbnDefaultSetteiInputData As New ZaiFw2ShiwakeShohizeiKbnDefaultSetteiInputData
        ShiwakeShohizeiKbnDefaultSetteiInputData.CShiwakeDs = dsShiwake
        ShiwakeShohizeiKbnDefaultSetteiInputData.KomonsakiInfoDs = CmmKomonsakiInfo
        ShiwakeShohizeiKbnDefaultSetteiInputData.KazeiKbnDs = KazeiKbn
        ShiwakeShohizeiKbnDefaultSetteiInputData.KazeiKbnSetteiDs = KazeiKbnSetteiData
        ShiwakeShohizeiKbnDefaultSetteiInputData.BasicInfoDs = BasicInfoData

        ' The tax-rate list is fetched for the journal's date, or for yokkiToDate when that date
        ' is Nothing. A row dated 1 April is looked up for 1 April, while an unset date uses
        ' yokkiToDate.
        Dim ZeiritsuListData() As ZaiFwZeiritsuListData = _
                        (New ZaiFwShohizeiKbnLogicGW).GetZeiritsuList(UserContext, _
                                                                                 Zeiritsu, _
                                                                                 BasicInfoData.M_ZaiBasicInfo(0).UseBeforeTermNewTax, _
                                                                                 If(dsShiwake.M_ZaiShiwakeDenpyo(0).DenpyoDate = Nothing, yokkiToDate, dsShiwake.M_ZaiShiwakeDenpyo(0).DenpyoDate))

        Return (New ZaiFw2ShohizeiKbnLogicGW) _
            .GetShiwakeShohizeiKbnDefaultDBLess2(Me.UserContext, _
                                                 ShiwakeShohizeiKbnDefaultSetteiInputData, _
                                                 KariukeShohizeiNaibuID, _
                                                 KaribaraiShohizeiNaibuID, _
                                                 YosoShikibetsuShohizeiKbn, _
                                                 KanjoKamokuData, _
                                                 HojoKamoku, _
                                                 KomonsakiBumonInfo, _
                                                 CmmKomonsakiEarlyShohizeiInfo, _
                                                 ZeiritsuListData _
                                                 )
    End Function


    ''' <summary>
    ''' Each call creates a new dialog and overwrites the reference, so CloseProgress closes only
    ''' the latest one. DataFileImportSatrt relies on the account dialog's Shown handler to close
    ''' the first one before opening the second.
    ''' </summary>
    Public Sub ShowProgress(ByVal title As String, ByVal message As String)
        myProgress = New JalnorexProgressDialog
        myProgress.Title = title
        myProgress.Message = message
        myProgress.TextVisible = True
        myProgress.UseWaitMessage = True
        myProgress.Maximum = 100
        myProgress.Value = 0
        myProgress.Style = Infragistics.Win.UltraWinProgressBar.ProgressBarStyle.Continuous
        myProgress.Show(Me)
    End Sub

    ''' <summary>
    ''' Clears the reference after closing, so a second call does nothing.
    ''' </summary>
    Public Sub CloseProgress()
        If myProgress IsNot Nothing Then
            myProgress.Close()
            myProgress = Nothing
        End If
    End Sub

    ''' <summary>
    ''' One entry per bank row holding its original account and sub-account. isHojoNull marks rows
    ''' without a sub-account; those are passed to the mapping dialog as -1.
    ''' </summary>
    Private Structure OrignAccountInfo
        Dim KamokuNaibuID As Integer
        Dim HojoNaibuID As Integer
        Dim isHojoNull As Boolean
    End Structure
End Class
