' Journal-voucher verification form: the load handler pulls the client's master data through
' service gateways into form fields and sets up the entry controls, and the closing handler copies
' the settings sheet's check states into the check-setting row and saves them with the voucher and
' history data. The closed handler then disposes those same datasets. Load has to run first,
' because the closing path and the ValidDate setter read row 0 of datasets that only Load assigns.
' The billing-category lookups fill their cache lazily through UpdateSeikyuKbnData the first time
' one of them is called.
Imports System.Collections.ObjectModel
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwUIUtil
Imports Jalnorex.Ixvorio.Zai.Fw.Report

Partial Public Class frmZaiSwVerify : Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase


#Region "プロパティ"

#Region "テキスト日本語変換補助"

    ''' <summary>
    ''' テキスト日本語変換補助クラス
    ''' </summary>
    ''' <remarks></remarks>
    Private WithEvents Furigana As New GrapeCity.Win.Input.Ime

#End Region

#Region "モード"

    ''' <summary>修正・追加モード</summary>
    ''' <remarks>
    ''' True:追加 / False:修正
    ''' </remarks>
    Private Property Mode() As Boolean
        Get
            Return m_mode
        End Get
        Set(ByVal value As Boolean)
            ' The add-mode label's visibility follows this flag. Each of the eight debit and
            ' credit code and tax-category boxes below gets the same value for UseValid, so their
            ' validation is on only in add mode; Load sets Mode = False, which turns all eight
            ' off.
            m_mode = value

            Me.lblAddMode.Visible = m_mode

            'コード入力のVALID制御(追加時のVALID)

            '借方勘定科目コード
            Me.txtKariKamokuCode.UseValid = m_mode

            '借方補助科目コード
            Me.txtKariHojoCode.UseValid = m_mode

            '借方部門コード
            Me.txtKariBumonCode.UseValid = m_mode

            '借方課税区分
            Me.txtKariKazeiKbn.UseValid = m_mode

            '貸方勘定科目コード
            Me.txtKashiKamokuCode.UseValid = m_mode

            '貸方補助科目コード
            Me.txtKashiHojoCode.UseValid = m_mode

            '貸方部門コード
            Me.txtKashiBumonCode.UseValid = m_mode

            '貸方課税区分
            Me.txtKashiKazeiKbn.UseValid = m_mode
        End Set
    End Property

#End Region

#Region "仕訳金額簡易入力"

    ''' <summary>仕訳金額ゼロ入力可否区分</summary>
    Private ReadOnly Property ShiwakeKingakuZeroInputKbn() As Boolean
        Get
            ' Both amount flags are read-only views of the data fetched in Load from the
            ' system-info gateway; they are not cached separately here.
            Return m_ShiwakeKingakuInputControlData.ShiwakeKingakuZeroInputKbn
        End Get
    End Property

    ''' <summary>仕訳金額マイナス入力可否区分</summary>
    Private ReadOnly Property ShiwakeKingakuMinusInputKbn() As Boolean
        Get
            Return m_ShiwakeKingakuInputControlData.ShiwakeKingakuMinusInputKbn
        End Get
    End Property

#End Region

#Region "有効日付"
    Private Property ValidDate() As Date
        Get
            Return m_ValidDate
        End Get
        Set(ByVal value As Date)
            ' Assigning the date already held returns early, so the tax-rate list is fetched again
            ' only when the date actually changes.
            If value = m_ValidDate Then
                Exit Property
            End If
            m_ValidDate = value

            ' The rate list is rebuilt from zeiritsuData, the first basic-info row's
            ' UseBeforeTermNewTax flag and the new date, so this setter depends on zeiritsuData
            ' and basicInfoData having been loaded in Load.
            Dim sw As New Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway.ZaiFwShohizeiKbnLogicGW
            zeiritsuListData = sw.GetZeiritsuList(UserContext, zeiritsuData, _
                 basicInfoData.M_ZaiBasicInfo(0).UseBeforeTermNewTax, m_ValidDate)
        End Set
    End Property
#End Region

#Region "生産管理連携システムインナル処理"

    ''' <summary>請求区分データ</summary>
    ''' <remarks></remarks>
    Private ReadOnly Property SeikyuKbnData() As ReadOnlyCollection(Of ZaiFwSeikyuKbnData)
        Get
            ' Hands back the cache as it stands; unlike the lookups below, this property never
            ' calls UpdateSeikyuKbnData itself.
            Return Me._SeikyuKbnData
        End Get
    End Property

    ''' <summary>
    ''' 請求区分データを取得します
    ''' </summary>
    ''' <value>生産管理請求区分コード</value>
    ''' <returns>請求区分データ</returns>
    Default Friend ReadOnly Property GetSeikyuKbnData(ByVal seikyuKbn As String) As ZaiFwSeikyuKbnData
        Get
            '請求区分データの更新
            If Me._SeikyuKbnData Is Nothing Then
                ' Lazy fill: the first lookup that finds the cache empty loads it, and later
                ' lookups reuse it. Being the default property, form("X") looks up the entry whose
                ' SeikyuKbn is "X".
                Me.UpdateSeikyuKbnData()
            End If

            '請求区分データが存在しない場合はNothingを返す
            Return Me._SeikyuKbnData.FirstOrDefault(Function(n) n.SeikyuKbn = seikyuKbn)
        End Get
    End Property

    ''' <summary>
    ''' 請求区分データを取得します
    ''' </summary>
    ''' <param name="code">請求区分コード</param>
    ''' <value></value>
    ''' <returns>請求区分データ</returns>
    Private ReadOnly Property GetSeikyuDataWithCode(ByVal code As Integer) As ZaiFwSeikyuKbnData
        Get
            '請求区分データの更新
            If Me._SeikyuKbnData Is Nothing Then
                ' Same lazy fill as the default property, so either lookup may be the one that
                ' loads the cache.
                Me.UpdateSeikyuKbnData()
            End If

            '請求区分データをコードから取得
            Return Me._SeikyuKbnData.FirstOrDefault(Function(n) n.Code = code)
        End Get
    End Property

    ''' <summary>
    ''' 請求区分データを取得します
    ''' </summary>
    ''' <param name="code">請求区分コード</param>
    ''' <value></value>
    ''' <returns>生産管理請求区分</returns>
    Private ReadOnly Property GetSeikyuKbnWithCode(ByVal code As Object) As Object
        Get
            ' DBNull passes straight through, and a code with no matching entry also yields
            ' DBNull, so callers get the SeikyuKbn of the matched entry or DBNull.
            If code Is DBNull.Value Then
                Return DBNull.Value
            End If

            ' The object is converted with NullReplace.NInt before being compared against Code.
            Dim seikyuKbnData As ZaiFwSeikyuKbnData = Me.GetSeikyuDataWithCode( _
                            NullReplace.NInt(code))

            If seikyuKbnData Is Nothing Then
                Return DBNull.Value
            Else
                Return seikyuKbnData.SeikyuKbn
            End If
        End Get
    End Property

    ''' <summary>
    ''' 請求区分をコードから取得します
    ''' </summary>
    ''' <param name="seikyuKbn">請求区分コード</param>
    ''' <value></value>
    ''' <returns>請求区分コード</returns>
    Private ReadOnly Property GetSeikyuCode(ByVal seikyuKbn As String) As String
        Get
            ' Reverse of GetSeikyuKbnWithCode, going through the default property so the lazy fill
            ' applies. For example, an entry whose Code is 3 yields "3"; an unknown key yields
            ' String.Empty.
            Dim seikyuKbnData As ZaiFwSeikyuKbnData = Me.GetSeikyuKbnData(seikyuKbn)

            If seikyuKbnData Is Nothing Then
                Return String.Empty
            End If

            Return seikyuKbnData.Code.ToString
        End Get
    End Property

#End Region

    '''--------------------<現在の仕訳伝票データ取得用プロパティ追加>--------------------
    Private ReadOnly Property CurrentShiwakeDenpyo() As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow
        Get
            ' With no voucher rows held, or denpyoPos at -1, there is no current voucher;
            ' otherwise denpyoPos indexes rowShiwakeDenpyo directly, e.g. 0 gives the first row.
            If rowShiwakeDenpyo Is Nothing OrElse denpyoPos = -1 Then
                Return Nothing
            End If
            Return rowShiwakeDenpyo(denpyoPos)
        End Get
    End Property

#End Region

#Region "フォームロード・クローズ"

    Private Sub frmZaiSwVerify_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            ' A single GetData call returns most of the masters together; the account, department
            ' and element-identification data are fetched by separate gateways further down.
            Dim bs As New ServiceGateway.ZaiSwVerifyBusinessLogicGW
            Dim retValue As ZaiSwVerifyResultData = bs.GetData(UserContext)
            ' The stopwatch starts after the initial fetch, so it does not time GetData; Closed
            ' stops it.
            myStopwatch.Start()

            bs = Nothing

            '顧問先情報
            komonsakiInfoData = retValue.CmmKomonsakiInfoData
            '税額転換情報（顧問先情報）
            komonsakiEarlyShohizeiInfoData = retValue.CmmKomonsakiEarlyShohizeiInfoData '#3078
            '基本情報
            basicInfoData = retValue.ZaiBasicInfoData
            '税率
            zeiritsuData = retValue.ZaiZeiritsuData
            '課税区分
            kazeiKbnData = retValue.ZaiKazeiKbnData
            '課税区分設定
            kazeiKbnSetteiData = retValue.ZaiKazeiKbnSetteiData
            'ベリファイ設定
            verifyItemData = retValue.ZaiVerifyItemCheckSetteiData
            '補助科目
            hojoKamokuData = retValue.ZaiHojoKamokuData
            '特例用マスタ
            tokureiData = retValue.TokureiData

            '勘定科目マスタ
            Dim fwKamokuBS As New Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway.ZaiFwKanjoKamokuLogicGW
            ' Account, department and element-identification masters are kept in form fields and
            ' disposed in Closed.
            KanjoKamokuData = fwKamokuBS.GetKanjoKamoku(UserContext)

            '部門
            Dim fwBumonBS As New Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway.ZaiFwBumonLogicGW
            KomonsakiBumonInfo = fwBumonBS.GetKomonsakiBumonInfo_Level0(UserContext)

            '要素識別マスタ
            Dim fwYosoShikibetsuBS As New Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway.ZaiFwYosoShikibetsuLogicGW
            YosoShikibetsu = fwYosoShikibetsuBS.SelectInfoYosoShikibetsuData(UserContext)

            'DBの現在時刻を取得
            dbDateTime = retValue.DBDateTime

            '消費税設定インスタンス生成
            shohizeiSetting = New ZaiShohizeiSetting(komonsakiInfoData, basicInfoData, komonsakiEarlyShohizeiInfoData) '#3078

            'システム環境設定クラスから仕訳金額についての属性情報取得
            Dim systemBS As New Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway.ZaiFwSystemInfoLogicGW
            ' Source of the zero and minus amount-input flags exposed by the properties above.
            m_ShiwakeKingakuInputControlData = systemBS.GetShiwakeKingakuInputControlData(Me.UserContext)



            ' Debit and credit tax-category boxes both take KazeiKbn and JigyobunruiKbn from the
            ' first client-info row, which must exist.
            txtKariKazeiKbn.KazeiType = komonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn
            txtKariKazeiKbn.JigyoBunnruiType = komonsakiInfoData.M_CmmKomonsakiInfo(0).JigyobunruiKbn

            '貸方課税区分
            txtKashiKazeiKbn.KazeiType = komonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn
            txtKashiKazeiKbn.JigyoBunnruiType = komonsakiInfoData.M_CmmKomonsakiInfo(0).JigyobunruiKbn

            'メッセージ情報を取得
            Dim msgBs As New Jalnorex.Ixvorio.Framework.UI.ServiceGateway.FwkMessageInfoLogicGW
            ' This new instance is replaced by the GetMessageInfo result on the next statement.
            Dim msgBsData As New MessageInfoData

            '該当メッセージの取得
            msgBsData = msgBs.GetMessageInfo(UserContext, "Zai_Err_Verify", "", "", "", "", "", "")

            ' Title and body of the "Zai_Err_Verify" message are kept in fields for use elsewhere
            ' in the form.
            msgTitle = msgBsData.MessageTitle         'タイトル
            msgContents = msgBsData.MessageContents   '内容

            '諸口勘定用
            Dim fwLg As New Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway.ZaiFwKanjoKamokuLogicGW
            ' The account list for the "ShokuchiKanjo" element is kept for the form's lifetime and
            ' disposed in Closed.
            kamokuListShokuchi = fwLg.GetKamokuDataByYosoShikibetsuID(MyBase.UserContext, "ShokuchiKanjo")

            Dim KamokuKariukeShohizei As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKanjoKamokuData = _
                    fwLg.GetKamokuDataByYosoShikibetsuID(MyBase.UserContext, "KariukeShohizei")
            If Not KamokuKariukeShohizei Is Nothing Then
                ' Rows.Count is used as a Boolean, so any non-zero count takes the first row's
                ' internal ID; with no rows the ID field keeps its prior value.
                If KamokuKariukeShohizei.M_ZaiKanjoKamoku.Rows.Count Then
                    KariukeShohizeiNaibuID = KamokuKariukeShohizei.M_ZaiKanjoKamoku(0).KamokuNaibuID
                End If
            End If

            Dim KamokuKaribaraiShohizei As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKanjoKamokuData = _
                    fwLg.GetKamokuDataByYosoShikibetsuID(MyBase.UserContext, "KaribaraiShohizei")
            If Not KamokuKaribaraiShohizei Is Nothing Then
                ' Same rule as the KariukeShohizei lookup above: the first row's internal ID is
                ' taken only when at least one row came back.
                If KamokuKaribaraiShohizei.M_ZaiKanjoKamoku.Rows.Count Then
                    KaribaraiShohizeiNaibuID = KamokuKaribaraiShohizei.M_ZaiKanjoKamoku(0).KamokuNaibuID
                End If
            End If

            fwLg = Nothing
            KamokuKaribaraiShohizei = Nothing

            '要素識別の課税区分を取得
            YosoShikibetsuShohizeiKbn = _
                GetYosoShikibestu(Zai.Fw.UI.ZaiFwUIUtil.KamokuKbn.Shiwake, _
                "'KariukeShohizei','KaribaraiShohizei','RangeBS','RangeShueki'", YosoShikibetsu)

            '対象月を初期化
            uclVerifyTsuki.KiKbn = KiKbn.Jigyo

            '税額計算および分離コントロールのインスタンス生成
            zeigakuShiwakeBunriInputData = New ZaiFw2ZeigakuShiwakeBunriInputData
            ' The bunri input object holds references to the same dataset instances loaded above,
            ' which is why Closed clears these four properties before disposing the datasets.
            zeigakuShiwakeBunriInputData.KazeiKbnDs = kazeiKbnData
            zeigakuShiwakeBunriInputData.CmmKomonsakiDs = komonsakiInfoData
            zeigakuShiwakeBunriInputData.ZaiBasicInfoDs = basicInfoData
            zeigakuShiwakeBunriInputData.ZaiZeiritsuDs = zeiritsuData

            'ベリファイ設定シート
            shtVerifySettei.Controller.InitSheet()
            ' Tab moves between cells of the settings sheet instead of leaving it.
            shtVerifySettei.Controller.IsCellMoveOnTab = True
            ' ParentForm is set on the guide, through a cast to JalnorexGuide2, before
            ' InitializeGuide runs.
            DirectCast(Me.guiTokureiGuide, JalnorexGuide2).ParentForm = Me
            guiTokureiGuide.InitializeGuide()
            ' Turns on IME events for the summary box, which reach the WithEvents Furigana field.
            Furigana.SetCausesImeEvent(txtTekiyo, True)

            '修正モードにする
            Mode = False

            '初期化処理
            InitVerifySettei()
            ' Runs after Mode = False and InitVerifySettei, so it sees modify mode and the
            ' initialised settings sheet.
            SetNyuryokuHuka()

            'loadEventにて呼び出し
            SetEnabledKomoku()

            '--- 部門設定 
            If basicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn = False Then
                ' Department management off but project management on: all four department code
                ' controls (the two preset ones and the two entry ones) accept project and
                ' kansetsuhi codes and refuse hassei and kyotsuhi ones.
                If basicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn Then
                    uclPreKariBumonCode.IsHasseiBumon = False
                    uclPreKariBumonCode.IsKyotsuhiBumon = False
                    uclPreKariBumonCode.IsProject = True
                    uclPreKariBumonCode.IsKansetsuhi = True
                    uclPreKashiBumonCode.IsHasseiBumon = False
                    uclPreKashiBumonCode.IsKyotsuhiBumon = False
                    uclPreKashiBumonCode.IsProject = True
                    uclPreKashiBumonCode.IsKansetsuhi = True
                    txtKariBumonCode.IsHasseiBumon = False
                    txtKariBumonCode.IsKyotsuhiBumon = False
                    txtKariBumonCode.IsProject = True
                    txtKariBumonCode.IsKansetsuhi = True
                    txtKashiBumonCode.IsHasseiBumon = False
                    txtKashiBumonCode.IsKyotsuhiBumon = False
                    txtKashiBumonCode.IsProject = True
                    txtKashiBumonCode.IsKansetsuhi = True
                End If
            Else
                ' Department management on and project management off is the reverse case; when
                ' both are on or both are off, none of these control flags are set here.
                If basicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn = False Then
                    uclPreKariBumonCode.IsHasseiBumon = True
                    uclPreKariBumonCode.IsKyotsuhiBumon = True
                    uclPreKariBumonCode.IsProject = False
                    uclPreKariBumonCode.IsKansetsuhi = False
                    uclPreKashiBumonCode.IsHasseiBumon = True
                    uclPreKashiBumonCode.IsKyotsuhiBumon = True
                    uclPreKashiBumonCode.IsProject = False
                    uclPreKashiBumonCode.IsKansetsuhi = False
                    txtKariBumonCode.IsHasseiBumon = True
                    txtKariBumonCode.IsKyotsuhiBumon = True
                    txtKariBumonCode.IsProject = False
                    txtKariBumonCode.IsKansetsuhi = False
                    txtKashiBumonCode.IsHasseiBumon = True
                    txtKashiBumonCode.IsKyotsuhiBumon = True
                    txtKashiBumonCode.IsProject = False
                    txtKashiBumonCode.IsKansetsuhi = False
                End If
            End If

        Catch ex As Exception
            ' Any failure in Load is reported once and swallowed, so the form still opens; fields
            ' the failing step had not reached stay unassigned.
            UIUtil.ShowErrorMessage("仕訳伝票ベリファイが起動するときに行われる処理で失敗しました。" _
                            , ex, System.Windows.Forms.MessageBoxButtons.OK, _
                             System.Windows.Forms.MessageBoxIcon.Error, False)
        Finally

        End Try

    End Sub

    ''' <summary>
    ''' フォームのクローズ処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiSwVerify_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Stays 0 when calcTsuki is 99. A value of 0 still goes to SetData but suppresses the
        ' progress dialog through the 0 < check.
        Dim wLggetudoVal As Integer '// 月度

        Try
            ' If an earlier handler has already cancelled, nothing is saved. The Finally block
            ' also sees e.Cancel set, so the multi-user release is skipped too.
            If e.Cancel Then
                Exit Sub
            End If
            ' DataMerge runs before allHistoryData and allShiwakeData are packed into the save
            ' payload.
            DataMerge()

            Dim gw As ServiceGateway.ZaiSwVerifyBusinessLogicGW

            ' The payload references verifyItemData itself, so the flag writes below change that
            ' dataset's first row in place.
            Dim saveData As New ZaiSwVerifyResultData
            '履歴データ
            saveData.ZaiHistoryData = allHistoryData
            '仕訳伝票
            saveData.ZaiShiwakeDenpyoData = allShiwakeData
            'ベリファイ項目設定
            saveData.ZaiVerifyItemCheckSetteiData = verifyItemData
            '基本情報
            saveData.ZaiBasicInfoData = basicInfoData

            ' Each settings-sheet row is read from column 0, and any text other than Unchecked
            ' counts as checked. Rows 0–4 map to voucher number, month, day, debit account and
            ' debit sub-account; rows 10 and 11 map to credit account and sub-account; row 17 is
            ' amount and row 19 is summary.
            If Unchecked.Equals(shtVerifySettei(0, 0).Text) Then
                saveData.ZaiVerifyItemCheckSetteiData.M_ZaiVerifyItemCheckSettei(0).DenpyoNumberCheckSettei = False
            Else
                saveData.ZaiVerifyItemCheckSetteiData.M_ZaiVerifyItemCheckSettei(0).DenpyoNumberCheckSettei = True
            End If

            If Unchecked.Equals(shtVerifySettei(1, 0).Text) Then
                saveData.ZaiVerifyItemCheckSetteiData.M_ZaiVerifyItemCheckSettei(0).MonthCheckSettei = False
            Else
                saveData.ZaiVerifyItemCheckSetteiData.M_ZaiVerifyItemCheckSettei(0).MonthCheckSettei = True
            End If

            If Unchecked.Equals(shtVerifySettei(2, 0).Text) Then
                saveData.ZaiVerifyItemCheckSetteiData.M_ZaiVerifyItemCheckSettei(0).DayCheckSettei = False
            Else
                saveData.ZaiVerifyItemCheckSetteiData.M_ZaiVerifyItemCheckSettei(0).DayCheckSettei = True
            End If

            If Unchecked.Equals(shtVerifySettei(3, 0).Text) Then
                saveData.ZaiVerifyItemCheckSetteiData.M_ZaiVerifyItemCheckSettei(0).KariKamokuCheckSettei = False
            Else
                saveData.ZaiVerifyItemCheckSetteiData.M_ZaiVerifyItemCheckSettei(0).KariKamokuCheckSettei = True
            End If

            If Unchecked.Equals(shtVerifySettei(4, 0).Text) Then
                saveData.ZaiVerifyItemCheckSetteiData.M_ZaiVerifyItemCheckSettei(0).KariHojoCheckSettei = False
            Else
                saveData.ZaiVerifyItemCheckSetteiData.M_ZaiVerifyItemCheckSettei(0).KariHojoCheckSettei = True
            End If

            If Unchecked.Equals(shtVerifySettei(10, 0).Text) Then
                saveData.ZaiVerifyItemCheckSetteiData.M_ZaiVerifyItemCheckSettei(0).KashiKamokuCheckSettei = False
            Else
                saveData.ZaiVerifyItemCheckSetteiData.M_ZaiVerifyItemCheckSettei(0).KashiKamokuCheckSettei = True
            End If

            If Unchecked.Equals(shtVerifySettei(11, 0).Text) Then
                saveData.ZaiVerifyItemCheckSetteiData.M_ZaiVerifyItemCheckSettei(0).KashiHojoCheckSettei = False
            Else
                saveData.ZaiVerifyItemCheckSetteiData.M_ZaiVerifyItemCheckSettei(0).KashiHojoCheckSettei = True
            End If

            If Unchecked.Equals(shtVerifySettei(17, 0).Text) Then
                saveData.ZaiVerifyItemCheckSetteiData.M_ZaiVerifyItemCheckSettei(0).KingakuCheckSettei = False
            Else
                saveData.ZaiVerifyItemCheckSetteiData.M_ZaiVerifyItemCheckSettei(0).KingakuCheckSettei = True
            End If

            If Unchecked.Equals(shtVerifySettei(19, 0).Text) Then
                saveData.ZaiVerifyItemCheckSetteiData.M_ZaiVerifyItemCheckSettei(0).TekiyoCheckSettei = False
            Else
                saveData.ZaiVerifyItemCheckSetteiData.M_ZaiVerifyItemCheckSettei(0).TekiyoCheckSettei = True
            End If
            ' Count is used as a Boolean: with no basic-info row, the department flags are not
            ' touched.
            If basicInfoData.M_ZaiBasicInfo.Count Then

                ' Rows 5 and 12 (debit and credit department) are saved only when department or
                ' project management is enabled; otherwise the stored flags keep their loaded
                ' values.
                If (basicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn) OrElse (basicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn) Then

                    If Unchecked.Equals(shtVerifySettei(5, 0).Text) Then
                        saveData.ZaiVerifyItemCheckSetteiData.M_ZaiVerifyItemCheckSettei(0).KariBumonCheckSettei = False
                    Else
                        saveData.ZaiVerifyItemCheckSetteiData.M_ZaiVerifyItemCheckSettei(0).KariBumonCheckSettei = True
                    End If

                    If Unchecked.Equals(shtVerifySettei(12, 0).Text) Then
                        saveData.ZaiVerifyItemCheckSetteiData.M_ZaiVerifyItemCheckSettei(0).KashiBumonCheckSettei = False
                    Else
                        saveData.ZaiVerifyItemCheckSetteiData.M_ZaiVerifyItemCheckSettei(0).KashiBumonCheckSettei = True
                    End If


                End If
            End If
            ' Tax rows are saved when the client's KazeiKbn is not "0", when MenzeiShohizeiCalcKbn
            ' is set, or when an early-tax row exists whose ApplyDate differs from FromJigyoNendo.
            ' Debit uses rows 6–9, credit uses 14–16, and row 18 holds the tax-amount flag.
            If Not komonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn.Equals("0") _
                    OrElse basicInfoData.M_ZaiBasicInfo(0).MenzeiShohizeiCalcKbn _
                    OrElse (komonsakiEarlyShohizeiInfoData IsNot Nothing AndAlso 0 < komonsakiEarlyShohizeiInfoData.M_CmmKomonsakiEarlyShohizeiInfo.Rows.Count _
                            AndAlso komonsakiEarlyShohizeiInfoData.M_CmmKomonsakiEarlyShohizeiInfo(0).ApplyDate <> UserContext.Komonsaki.FromJigyoNendo) Then '#3078#3082
                '課税事業者、または消費税計算を行う免税事業者の場合

                '借方課税区分

                If Unchecked.Equals(shtVerifySettei(6, 0).Text) Then
                    saveData.ZaiVerifyItemCheckSetteiData.M_ZaiVerifyItemCheckSettei(0).KariInputKbnCheckSettei = False
                Else
                    saveData.ZaiVerifyItemCheckSetteiData.M_ZaiVerifyItemCheckSettei(0).KariInputKbnCheckSettei = True
                End If

                If Unchecked.Equals(shtVerifySettei(7, 0).Text) Then
                    saveData.ZaiVerifyItemCheckSetteiData.M_ZaiVerifyItemCheckSettei(0).KariZeiritsuKbnCheckSettei = False
                Else
                    saveData.ZaiVerifyItemCheckSetteiData.M_ZaiVerifyItemCheckSettei(0).KariZeiritsuKbnCheckSettei = True
                End If

                If Unchecked.Equals(shtVerifySettei(8, 0).Text) Then
                    saveData.ZaiVerifyItemCheckSetteiData.M_ZaiVerifyItemCheckSettei(0).KariKazeiKbnCheckSettei = False
                Else
                    saveData.ZaiVerifyItemCheckSetteiData.M_ZaiVerifyItemCheckSettei(0).KariKazeiKbnCheckSettei = True
                End If

                If Unchecked.Equals(shtVerifySettei(9, 0).Text) Then
                    saveData.ZaiVerifyItemCheckSetteiData.M_ZaiVerifyItemCheckSettei(0).KariSeikyuKbnCheckSettei = False
                Else
                    saveData.ZaiVerifyItemCheckSetteiData.M_ZaiVerifyItemCheckSettei(0).KariSeikyuKbnCheckSettei = True
                End If

                '貸方課税区分

                If Unchecked.Equals(shtVerifySettei(KessanTsuki, 0).Text) Then
                    saveData.ZaiVerifyItemCheckSetteiData.M_ZaiVerifyItemCheckSettei(0).KashiInputKbnCheckSettei = False
                Else
                    saveData.ZaiVerifyItemCheckSetteiData.M_ZaiVerifyItemCheckSettei(0).KashiInputKbnCheckSettei = True
                End If

                If Unchecked.Equals(shtVerifySettei(14, 0).Text) Then
                    saveData.ZaiVerifyItemCheckSetteiData.M_ZaiVerifyItemCheckSettei(0).KashiZeiritsuKbnCheckSettei = False
                Else
                    saveData.ZaiVerifyItemCheckSetteiData.M_ZaiVerifyItemCheckSettei(0).KashiZeiritsuKbnCheckSettei = True
                End If

                If Unchecked.Equals(shtVerifySettei(15, 0).Text) Then
                    saveData.ZaiVerifyItemCheckSetteiData.M_ZaiVerifyItemCheckSettei(0).KashiKazeiKbnCheckSettei = False
                Else
                    saveData.ZaiVerifyItemCheckSetteiData.M_ZaiVerifyItemCheckSettei(0).KashiKazeiKbnCheckSettei = True
                End If

                If Unchecked.Equals(shtVerifySettei(16, 0).Text) Then
                    saveData.ZaiVerifyItemCheckSetteiData.M_ZaiVerifyItemCheckSettei(0).KashiSeikyuKbnCheckSettei = False
                Else
                    saveData.ZaiVerifyItemCheckSetteiData.M_ZaiVerifyItemCheckSettei(0).KashiSeikyuKbnCheckSettei = True
                End If

                If Unchecked.Equals(shtVerifySettei(18, 0).Text) Then
                    saveData.ZaiVerifyItemCheckSetteiData.M_ZaiVerifyItemCheckSettei(0).ShohizeigakuCheckSettei = False
                Else
                    saveData.ZaiVerifyItemCheckSetteiData.M_ZaiVerifyItemCheckSettei(0).ShohizeigakuCheckSettei = True
                End If

                ' In this branch the tokurei-name check is always stored as False, whatever the
                ' sheet shows.
                saveData.ZaiVerifyItemCheckSetteiData.M_ZaiVerifyItemCheckSettei(0).TokureiNameCheckSettei = False

            End If

            gw = New ServiceGateway.ZaiSwVerifyBusinessLogicGW

            ' Example: calcTsuki 5 with calsTsukiToki True gives 5; with it False, KessanTsuki is
            ' used instead.
            If calcTsuki <> 99 Then
                If calsTsukiToki = True Then
                    wLggetudoVal = calcTsuki
                Else
                    wLggetudoVal = KessanTsuki
                End If
            End If

            ' The progress dialog appears only when project management and ProjectCalcHoho are
            ' both on and there is a month to process.
            If basicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn AndAlso basicInfoData.M_ZaiBasicInfo(0).ProjectCalcHoho AndAlso 0 < wLggetudoVal Then
                ShowProgress("処理中.....", "原価計算処理中です。" & ControlChars.NewLine & "しばらくお待ちください。")
            End If

            ' Saves the history, voucher, check-setting and basic-info data together with the
            ' chosen month.
            gw.SetData(UserContext, saveData, wLggetudoVal)

            If calcTsuki <> 99 Then
                ' The master-update notice is sent only in multi-user mode, and only when
                ' calcTsuki is not 99.
                If ZaiFwUIUtil.IsMultiUserEnable() Then
                    Dim cmmBs As New Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway.ZaiFwCommonLogicGW
                    cmmBs.SetMasterUpdate(UserContext, ZaiFwConst.UpdateMaster.UpdateMasterHCurrent)
                End If
            End If

            ' CloseProgress runs on both the success and failure paths, whether or not the dialog
            ' was shown.
            CloseProgress()
        Catch ex As Exception
            CloseProgress()
            '例外の処理
            If CloseException(ex) Then
                e.Cancel = True
            End If
        Finally
            If Not e.Cancel Then
                ' On a close that goes ahead, in multi-user mode with IsSelfExclusive set,
                ' UpdateGetsujiSelecterData is sent an empty list.
                If ZaiFwUIUtil.IsMultiUserEnable AndAlso IsSelfExclusive Then
                    Dim clgw As New Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway.ZaiFwCommonLogicGW
                    clgw.UpdateGetsujiSelecterData(UserContext, New List(Of Integer))
                End If
            End If
        End Try
    End Sub

    ''' <summary>
    ''' フォームクローズ後処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiSwVerify_Closed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        ' The empty Catch swallows any error here, and every release after the failing step is
        ' then skipped.
        Try
            ' The bunri input's references are cleared before the shared datasets are disposed
            ' below.
            Me.zeigakuShiwakeBunriInputData.CmmKomonsakiDs = Nothing
            Me.zeigakuShiwakeBunriInputData.KazeiKbnDs = Nothing
            Me.zeigakuShiwakeBunriInputData.ZaiBasicInfoDs = Nothing
            Me.zeigakuShiwakeBunriInputData.ZaiZeiritsuDs = Nothing
            Me.zeigakuShiwakeBunriInputData = Nothing

            ' Each master dataset is disposed and set to Nothing behind a null check, so fields
            ' Load never assigned are passed over.
            If komonsakiInfoData IsNot Nothing Then
                '顧問先情報
                komonsakiInfoData.Dispose()
                komonsakiInfoData = Nothing
            End If
            If basicInfoData IsNot Nothing Then
                '基本情報
                basicInfoData.Dispose()
                basicInfoData = Nothing
            End If
            If zeiritsuData IsNot Nothing Then
                '税率
                zeiritsuData.Dispose()
                zeiritsuData = Nothing
            End If
            If kazeiKbnData IsNot Nothing Then
                '課税区分
                kazeiKbnData.Dispose()
                kazeiKbnData = Nothing
            End If
            If kazeiKbnSetteiData IsNot Nothing Then
                '課税区分設定
                kazeiKbnSetteiData.Dispose()
                kazeiKbnSetteiData = Nothing
            End If
            If tokureiData IsNot Nothing Then
                tokureiData.Dispose()
                tokureiData = Nothing
            End If

            '仕訳伝票データ
            shiwakeDenpyoData = Nothing
            '履歴データ
            historyData = Nothing
            If verifyItemData IsNot Nothing Then
                'ベリファイ項目設定
                verifyItemData.Dispose()
                verifyItemData = Nothing
            End If

            If hojoKamokuData IsNot Nothing Then
                '補助科目
                hojoKamokuData.Dispose()
                hojoKamokuData = Nothing
            End If
            If KanjoKamokuData IsNot Nothing Then
                '勘定科目マスタ
                KanjoKamokuData.Dispose()
                KanjoKamokuData = Nothing
            End If
            If KomonsakiBumonInfo IsNot Nothing Then
                '部門
                KomonsakiBumonInfo.Dispose()
                KomonsakiBumonInfo = Nothing
            End If
            If YosoShikibetsuShohizeiKbn IsNot Nothing Then
                YosoShikibetsuShohizeiKbn.Dispose()
                YosoShikibetsuShohizeiKbn = Nothing
            End If
            If YosoShikibetsu IsNot Nothing Then
                YosoShikibetsu.Dispose()
                YosoShikibetsu = Nothing
            End If
            If kamokuListShokuchi IsNot Nothing Then
                '諸口勘定科目
                kamokuListShokuchi.Dispose()
                kamokuListShokuchi = Nothing
            End If
            If onShiwakeData IsNot Nothing Then
                '当月仕訳伝票データ
                onShiwakeData.Dispose()
            End If
            ' The monthly and all-month voucher and history fields are set to Nothing whether or
            ' not they were disposed.
            onShiwakeData = Nothing
            If onHistoryData IsNot Nothing Then
                '当月履歴データ
                onHistoryData.Dispose()
            End If
            onHistoryData = Nothing
            If allShiwakeData IsNot Nothing Then
                '全月仕訳伝票データ
                allShiwakeData.Dispose()
            End If
            allShiwakeData = Nothing
            If allHistoryData IsNot Nothing Then
                '全月履歴データ
                allHistoryData.Dispose()
            End If
            allHistoryData = Nothing

            ' Stops the stopwatch started in Load, then drops it.
            If Not myStopwatch Is Nothing Then
                myStopwatch.Stop()
                myStopwatch = Nothing
            End If
        Catch ex As Exception

        End Try

    End Sub

#End Region

End Class
