' Edits the settings for creating and printing a financial statement, with one page per section
' chosen from a tree. Load first takes a business-level lock when the form is opened from the
' menu. It then fetches the whole data set, keeps a private copy of each table as a baseline, asks
' for output settings in a dialog, and builds the tree. Pages and tree checkboxes write straight
' into ResultData. On closing, the current page is read back and the data is sent to the server
' only when some table differs from its baseline; then the lock is freed. F9 checks note length,
' other capital surplus and net income before opening the output dialog.
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports Jalnorex.Ixvorio.Zai.Ks.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ks.Data.ZaiKsConst
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

Public Class frmZaiKsInput

    ''' <summary>
    ''' FormKbn equal to this value selects the comparative mode. That mode changes the root
    ''' caption, the window title and the page classes used for the profit appropriation and surplus
    ''' pages. It also makes NameValue return the comparative column name and makes F9 open
    ''' frmZaiKsHikakuOutput instead of frmZaiKsOutput.
    ''' </summary>
    Private Const DispHikakuKessansho As Integer = 1            '比較決算書フラグ（１）（DB未接続状態では必要）

    '決算書作成出力情報のキー名称定数 
    Private Const TargetKey As String = "Kessansho"
    ''' <summary>
    ''' Sent as DetailesFuncID in the lock parameters, so the lock registered in SetExclusion and
    ''' the one released in ReleaseExclusion name the same function.
    ''' </summary>
    Private Const Excfuncid As String = "ZaiF"
    Private Const ExcfuncError As String = "Zai_Con_Save"
    ''' <summary>
    ''' Message key shown when ExclusionRegister reports that the lock could not be taken; the form
    ''' then closes without loading data.
    ''' </summary>
    Private Const ExclusionErr As String = "Exclusion_Err_Komonsaki"

    ''' <summary>
    ''' IsDsCheck skips these three column names, so a table whose only differences are row-version
    ''' or last-update bookkeeping does not count as edited and does not cause a save.
    ''' </summary>
    Private Const RowVersion As String = "RowVersion"
    Private Const LastUpdateUserID As String = "LastUpdateUserID"
    Private Const LastUpdateTime As String = "LastUpdateTime"

    '画面名囲み項目取得用の文字列
    Private Const StrHyoshi As String = "表紙"
    Private Const StrYakuin As String = "役員等"
    ''' <summary>
    ''' StrKabunushi and StrShain label the same page class, ClassKabunushi; AddNewNodeFromDataset
    ''' picks the caption from the make flag, "0" for this one and "2" for StrShain.
    ''' </summary>
    Private Const StrKabunushi As String = "株主資本等変動計算書の作成"
    Private Const StrShain As String = "社員資本等変動計算書の作成"
    Private Const StrRiekikin As String = "利益金処分計算書の作成"
    Private Const StrSonotaShihon As String = "その他資本剰余金の処分"
    Private Const StrChuki As String = "注記の作成・出力"
    Private Const StrKyakutyu As String = "脚注"

    '画面クラス定数
    Private Const ClassHyoshi As String = "frmZaiKsHyoshi"
    ''' <summary>
    ''' Page class names passed to NodeAdd for each node and compared against CurrentPage.Name to
    ''' decide which page to validate, check or read back.
    ''' </summary>
    Private Const ClassYakuin As String = "frmZaiKsYakuin"
    Private Const ClassKabunushi As String = "frmZaiKsKabunushiShihon"
    Private Const ClassRiekikin As String = "frmZaiKsRiekikinShobun"
    Private Const ClassSonotaShihon As String = "frmZaiKsShihonJoyokin"
    Private Const ClassHikakuRiekikin As String = "frmZaiKsHikakuRiekikinShobun"
    Private Const ClassHikakuSonotaShihon As String = "frmZaiKsHikakuShihonJoyokin"
    Private Const ClassChuki As String = "frmZaiKsChukiInput"
    Private Const ClassKyakutyu As String = "frmZaiKsKyakuchuInput"
    '注記大分類ソート順
    Private Const DisplayOrder As String = "DisplayOrder ASC"

    'ツリーキー名称定義
    Private Const KeyYakuin As String = "frmZaiKsYakusyoku"
    ''' <summary>
    ''' Tree node keys. These fixed keys contain no underscore, and treBase_AfterCheck and
    ''' GetSelectedNodesKeyName rely on that to tell them apart from note keys of the form
    ''' "&lt;DaiKomokuID&gt;_D" and "&lt;DaiKomokuID&gt;_&lt;ShoKomokuID&gt;".
    ''' </summary>
    Private Const KeyKabunushi As String = "kabunushi"
    Private Const KeyRiekikin As String = "riekikin"
    Private Const KeySonotaShihon As String = "sonotaShihon"
    Private Const KeyHikakuRiekikin As String = "hikakuRiekikin"
    Private Const KeyHikakuSonotaShihon As String = "hikakuSonotaShihon"
    Private Const KeyKyakuchu As String = "Kyakuchu"
    Private Const KeyChuki As String = "Chuki"


    ''' <summary>
    ''' Message key shown whenever the note page's ByteCheck returns True; F9, F12, Shift+F12 and
    ''' closing all stop on it.
    ''' </summary>
    Private Const ErrLimitOver As String = "Zai_Err_CharactersLimitOver"

    '四半期
    ''' <summary>１月～３月</summary>
    Private Const DaiitiFirstMonth As Integer = 0
    ''' <summary>３月末日</summary>
    Private Const DaiitiLastMonth As Integer = 3
    ''' <summary>４月～６月</summary>
    Private Const DainiFirstMonth As Integer = 3
    ''' <summary>半年末日</summary>
    Private Const DainiLastMonth As Integer = 6
    ''' <summary>７月～９月</summary>
    Private Const DaisanFirstMonth As Integer = 6
    ''' <summary>９月末日</summary>
    Private Const DaisanLastMonth As Integer = 9
    ''' <summary>１０月～１２月</summary>
    Private Const DaiyonFirstMonth As Integer = 9
    ''' <summary>１２月末日</summary>
    Private Const DaiyonLastMonth As Integer = 12

    '決算区分定数
    '四半期決算が有効な場合、決算区分は中間、期の２種類となる。
    ''' <summary>四半期決算</summary>
    Private Const SihankiKessanKbn As Integer = 2
    ''' <summary>第１四半期</summary>
    Private Const SihankiKbnIti As Integer = 0
    ''' <summary>第２四半期</summary>
    Private Const SihankiKbnNi As Integer = 1
    ''' <summary>第３四半期</summary>
    Private Const SihankiKbnSan As Integer = 2
    ''' <summary>第４四半期</summary>
    Private Const SihankiKbnYon As Integer = 3

    ''期区分
    Private Const KiKbnTouki As Integer = 1
    ''' <summary>
    ''' Period codes passed to GetGokeiKamokuZandakaInfo. GokeiKamokuZandakaToKikbn keeps one cached
    ''' result per code, and CheckfrmZaiKsShihonJoyokin maps HikakuKessanTaishoNendo onto pairs of
    ''' them.
    ''' </summary>
    Private Const KiKbnZenki As Integer = 2
    Private Const KiKbnZenzenki As Integer = 3

    ''' <summary>
    ''' The live data set shared with every page through ResultData; pages and tree checkboxes
    ''' change its rows directly, and CloseSave sends it whole to the server.
    ''' </summary>
    Private m_ZaiKsInputResultData As ZaiKsInputResultData
    ''' <summary>
    ''' Baseline copies of the ResultData tables, taken at Load and again after each save.
    ''' IsSaveCheck compares fresh copies against them, so they must only be replaced right after
    ''' the data has been stored.
    ''' </summary>
    Private m_CmmKomonsakiInfoData As New CmmKomonsakiInfoData
    Private m_ZaiKessanshoData As New ZaiKessanshoData
    Private m_ZaiOutputStyle As New ZaiOutputStyleData
    Private m_ZaiKessanshoYakuinKansayakuData As New ZaiKessanshoYakuinKansayakuData
    Private m_ZaiKessanshoKabunushiData As New ZaiKessanshoKabunushiData
    Private m_ZaiKessanshoRiekikinShobunData As New ZaiKessanshoRiekikinShobunData
    Private m_ZaiKessanshoRiekikinShobunNameData As New ZaiKessanshoRiekikinShobunNameData
    Private m_ZaiKessanshoChukiDaiData As New ZaiKessanshoChukiDaiData
    Private m_ZaiKessanshoChukiShoData As New ZaiKessanshoChukiShoData
    '損益計算書項目
    Private m_gokeiKamokuZandakaData As CZaiGokeiKamokuZandakaData = Nothing
    '期区分：期
    Private m_gokeiKamokuZandakaDataZenki As CZaiGokeiKamokuZandakaData = Nothing
    '期区分：前期
    Private m_gokeiKamokuZandakaDataZenzenki As CZaiGokeiKamokuZandakaData = Nothing
    ''' <summary>
    ''' Filled on first use by the ZaiKessanshoRiekikinShobunNameGenponData property and then kept
    ''' for the life of the form.
    ''' </summary>
    Private m_ZaiKessanshoRiekikinShobunNameGenponData As ZaiKessanshoRiekikinShobunNameGenponData
    ''' <summary>
    ''' 利益金処分・その他資本剰余の処分項目
    ''' </summary>
    ''' <remarks></remarks>
    Private m_GokeiKamokuData As ZaiGokeiKamokuData = Nothing

    ''' <summary>
    ''' Identifier whose totals row is held in m_GokeiKamokuData; GetGokeiZandaka refetches only
    ''' when a different identifier is asked for, so the cache holds a single entry.
    ''' </summary>
    Private beforeYososhikibetsuID As String = String.Empty

    ''' <summary>
    ''' Filled by SetExclusion, including a fresh GUID, and passed unchanged to ReleaseExclusion, so
    ''' the release names the same lock that was registered.
    ''' </summary>
    Protected m_ExParam As ExclusionResultData.ExclusionParameters

    '決算書作成出力情報を一括できめる構造
    Private m_ZaiKsInputHolder As New ZaiKsInputHolder

    ''' <summary>
    ''' Scratch values reused on each pass of the note loops in AddNewNodeFromDataset; they carry no
    ''' meaning outside that method.
    ''' </summary>
    Private m_KeyName As String
    Private m_NodeState As Boolean
    Private m_CheckState As Boolean
    Private m_NodeCaption As String
    Private m_TargetKey As String
    Private m_KessanKbn As Integer
    Private m_ShihankiKbn As Integer
    Private m_FromOutputMonth As Integer
    Private m_ToOutputMonth As Integer
    'ノード初期化済フラグ
    Private m_NodeInitFlg As Boolean = False
    ''' <summary>
    ''' Holds the note page while its ByteCheck runs so it can be focused on failure; m_ByteCheckFlg
    ''' is passed to every ByteCheck call.
    ''' </summary>
    Private m_ChukiByteCheck As frmZaiKsChukiInput  '注記画面
    Private m_ByteCheckFlg As Boolean
    ''' <summary>
    ''' 期数
    ''' </summary>
    Private m_OutputTsukisu As Integer
    '決算書作成しOKの時に、排他制御が行われたか？
    Private hasExclusion As Boolean = False

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

    ''' <summary>
    ''' Zero is also the large-item ID that AddNewNodeFromDataset makes checkable when its control
    ''' flag is null.
    ''' </summary>
    Public Enum DaikomokuID As Integer
        DaikomokuIDZero = 0
    End Enum

#Region "プロパティ"
    Friend Property ResultData() As ZaiKsInputResultData
        Get
            Return m_ZaiKsInputResultData
        End Get
        Set(ByVal Value As ZaiKsInputResultData)
            m_ZaiKsInputResultData = Value
        End Set
    End Property

    ''' <summary>
    ''' Replaced at Load by the DataHolder returned from frmZaiKsInputShiji, then passed to both
    ''' output dialogs; its KessanKbn, output months, FormKbn and ZenkiKingakuKbn steer most
    ''' calculations below.
    ''' </summary>
    Friend Property InputHolder() As ZaiKsInputHolder
        Get
            Return m_ZaiKsInputHolder
        End Get
        Set(ByVal value As ZaiKsInputHolder)
            m_ZaiKsInputHolder = value
        End Set
    End Property

    ''' <summary>
    ''' 会社単位の総計科目を取得するプロパティ
    ''' </summary>
    ''' <value></value>
    ''' <returns>CZaiGokeiKamokuZandakaData</returns>
    ''' <remarks>
    ''' 会社単位の総計科目を取得するプロパティ
    ''' </remarks>
    ''' <history>
    ''' 2010/5/28	取得項目の見直し
    ''' </history>
    Private ReadOnly Property GokeiKamokuZandaka() As CZaiGokeiKamokuZandakaData
        Get
            ' Fetched once for the current period and cached for the life of the form, so later
            ' saves do not refresh it; GokeiKamokuZandakaToKikbn reaches the same cache for
            ' KiKbnTouki.
            If (IsNothing(m_gokeiKamokuZandakaData)) Then
                Dim logicGW As New ZaiFw2ZandakaLogicGW()
                m_gokeiKamokuZandakaData = logicGW.GetGokeiKamokuZandakaInfo(UserContext, KiKbnTouki)
                logicGW = Nothing
                Return m_gokeiKamokuZandakaData
            Else
                Return m_gokeiKamokuZandakaData
            End If
        End Get
    End Property

    ''' <summary>
    ''' 期区分に対応する損益計算書項目を返します
    ''' </summary>
    ''' <param name="kikbn"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GokeiKamokuZandakaToKikbn(ByVal kikbn As Integer) As CZaiGokeiKamokuZandakaData
        ' Each period has its own lazily filled cache; the current period goes through the
        ' GokeiKamokuZandaka property so both share one copy. An unknown code returns Nothing,
        ' which GetGokeiZandaka turns into 0.
        Select Case kikbn
            Case KiKbnTouki
                Return GokeiKamokuZandaka
            Case KiKbnZenki
                If (IsNothing(m_gokeiKamokuZandakaDataZenki)) Then
                    Dim logicGW As New ZaiFw2ZandakaLogicGW()
                    m_gokeiKamokuZandakaDataZenki = logicGW.GetGokeiKamokuZandakaInfo(UserContext, kikbn)
                End If
                Return m_gokeiKamokuZandakaDataZenki
            Case KiKbnZenzenki
                If (IsNothing(m_gokeiKamokuZandakaDataZenzenki)) Then
                    Dim logicGW As New ZaiFw2ZandakaLogicGW()
                    m_gokeiKamokuZandakaDataZenzenki = logicGW.GetGokeiKamokuZandakaInfo(UserContext, kikbn)
                End If
                Return m_gokeiKamokuZandakaDataZenzenki
            Case Else : Return Nothing
        End Select
    End Function

    Friend ReadOnly Property ZaiKessanshoRiekikinShobunNameGenponData() As ZaiKessanshoRiekikinShobunNameGenponData
        Get
            ' Lazy fetch. A Nothing result is not remembered as empty, so each later read retries
            ' the call.
            If (IsNothing(m_ZaiKessanshoRiekikinShobunNameGenponData)) Then
                Dim logicGW As New ZaiKsInputBusinessLogicGW()
                m_ZaiKessanshoRiekikinShobunNameGenponData = logicGW.GetRiekikinShobunNameGenpon(UserContext)
            End If
            Return m_ZaiKessanshoRiekikinShobunNameGenponData
        End Get
    End Property

#End Region

#Region "イベント"

    ''' <summary>
    ''' フォームロード処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2010/004/07 チェックボックスのON/OFFを追加。
    ''' 2010/04/20 粗利チェック移行
    ''' 2010/05/11 四半期、期中等も持った場合の条件に見直し。
    ''' </history>
    Private Sub frmZaiKsInput_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load

        ''決算書サービスゲイトウェイ
        Dim zaiKsInputBusinessLogicGW As ZaiKsInputBusinessLogicGW

        ' The lock is taken before any data is read, so a refused lock closes the form without
        ' touching the server data.
        Try
            '排他制御チェック
            If Not SetExclusion() Then
                CloseMe()
                Exit Sub
            End If

            zaiKsInputBusinessLogicGW = New ZaiKsInputBusinessLogicGW

            ' One call returns every table the pages use; the copies below become the baselines
            ' that IsSaveCheck compares against on closing.
            ResultData = zaiKsInputBusinessLogicGW.GetData(UserContext)

            zaiKsInputBusinessLogicGW = Nothing


            ' Baselines are copies, so edits made through ResultData do not reach them; this
            ' difference is how a change is detected later.
            m_CmmKomonsakiInfoData = ResultData.CmmKomonsakiInfoData.Copy()
            m_ZaiKessanshoData = ResultData.ZaiKessanshoData.Copy()
            m_ZaiOutputStyle = ResultData.ZaiOutputStyleData.Copy()
            m_ZaiKessanshoYakuinKansayakuData = ResultData.ZaiKessanshoYakuinKansayakuData.Copy()
            m_ZaiKessanshoKabunushiData = ResultData.ZaiKessanshoKabunushiData.Copy()
            m_ZaiKessanshoRiekikinShobunData = ResultData.ZaiKessanshoRiekikinShobunData.Copy()
            m_ZaiKessanshoRiekikinShobunNameData = ResultData.ZaiKessanshoRiekikinShobunNameData.Copy()
            m_ZaiKessanshoChukiDaiData = ResultData.ZaiKessanshoChukiDaiData.Copy()
            m_ZaiKessanshoChukiShoData = ResultData.ZaiKessanshoChukiShoData.Copy()

            ' CreateInstance also runs from SetNode, the first time the tree is built, so on Load
            ' it is called twice.
            CreateInstance()
            ' Cancel in the settings dialog closes this form. OK replaces InputHolder with the
            ' dialog's holder, so values set on m_ZaiKsInputHolder before the dialog survive only
            ' if the dialog carries them over.
            Using FrmSiji As New frmZaiKsInputShiji()

                ''決算書作成出力情報の初期化
                If (FormController.Instance.ShowDialog(FrmSiji, Me, m_ZaiKsInputHolder) = DialogResult.Cancel) Then
                    CloseMe()
                    Exit Sub
                Else
                    InputHolder = CType(FrmSiji.DataHolder, ZaiKsInputHolder)
                    ' The chosen settings are written into the first statement row after its
                    ' baseline was copied, so any setting that differs from the stored one makes
                    ' IsSaveCheck true and is saved on close.
                    With ResultData.ZaiKessanshoData.M_ZaiKessansho(0)
                        .KessanKbn = InputHolder.KessanKbn
                        .FromOutputTsukisu = InputHolder.FromOutputTsukisu
                        .ToOutputTsukisu = InputHolder.ToOutputTsukisu
                        .QuarterKbn = InputHolder.ShihankiKbn
                    End With
                End If
            End Using

            ' When the caller passed a general data holder, its first value decides FormKbn;
            ' otherwise the value set by the settings dialog is kept.
            If (Not (DataHolder Is Nothing)) Then
                InputHolder.FormKbn = NullReplace.NInt(CType(DataHolder, Framework.UI.GeneralDataHolder).GeneralData(0))
            End If


            ' m_OutputTsukisu is the default month index for GetGokeiZandaka. Quarterly settlement
            ' takes it from ToOutputMonth and turns ZenkiKingakuKbn off; any other kind takes it
            ' from FromOutputMonth and turns it on, which later makes the prior period read month
            ' 13.
            If (InputHolder.KessanKbn = SihankiKessanKbn) Then
                '四半期の場合は中間の処理とする
                m_OutputTsukisu = (New ZaiFwTsukisuCalcLogicGW).ConvertTsukiToTsukisu(UserContext, KiKbnTouki, InputHolder.ToOutputMonth)
                InputHolder.ZenkiKingakuKbn = False
            Else
                m_OutputTsukisu = (New ZaiFwTsukisuCalcLogicGW).ConvertTsukiToTsukisu(UserContext, KiKbnTouki, InputHolder.FromOutputMonth)
                InputHolder.ZenkiKingakuKbn = True
            End If


            ' Builds the tree from ResultData and activates the root node; this needs
            ' InputHolder.FormKbn and the note tables to be final.
            SetNode()

            MoveNext()

            ''株主資本画面のデータオープン（小科目であるため個別取得）
            If ResultData.ZaiBasicInfoData.M_ZaiBasicInfo(0).KabunushiShihontoKeisanshoMakeKbn <> "1" AndAlso Not ResultData.ZaiKessanshoData.M_ZaiKessansho(0).KabunushiShihonInyoKaijoKbn Then
                GetKabunushiShihon()
            End If

            ' The window title follows the same FormKbn test as the root node caption in
            ' AddNewNodeFromDataset.
            If InputHolder.FormKbn = 1 Then
                Me.Text = "比較決算書作成・出力"
            Else
                Me.Text = "決算書作成・出力"
            End If

            ' Runs after Me.Text is set, so the cover page can take the final title when it is the
            ' first page shown.
            If Me.CurrentPage.Name = ClassHyoshi Then
                CType(Me.CurrentPage, frmZaiKsHyoshi).HyodaiTitleChange()
            End If

        Catch ex As Exception
            ' Any failure during load is only shown; the form is not closed here and keeps
            ' whatever state was reached.
            UIUtil.ShowErrorMessage("画面をロードするときにエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F9:出力指示ボタン押下時処理
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2010/04/2 粗利チェック移行
    ''' 2010/4/22　比較バージョンの条件を変更（出力指示を　未実施とする）
    ''' 2010/5/11　行コレクションを取る位置を修正
    ''' </history>
    Private Sub frmZaiKsInput_F9KeyDown() Handles Me.F9KeyDown
        Try
            ' Too much note text blocks output before anything else is checked or saved.
            If (CurrentPage.Name.Equals(ClassChuki)) Then
                m_ChukiByteCheck = CType(CurrentPage, frmZaiKsChukiInput)
                If m_ChukiByteCheck.ByteCheck(m_ByteCheckFlg) Then
                    UIUtil.ShowMessage(UserContext, ErrLimitOver, "", "", "", "", "", "")
                    m_ChukiByteCheck.Focus()
                    Exit Sub
                End If
            End If

            '粗利チェック移行
            If Not CheckfrmZaiKsShihonJoyokin() Then
                Exit Sub
            End If

            ' The equity statement's net assets total, compared with the income statement in
            ' SonekiCheck; it stays 0 when neither source below yields a value.
            Dim zenKessanToki As Decimal = 0
            Dim FormClassKabunushi As String = String.Empty

            ' Looks through the loaded page controls, so the equity page is found even when it is
            ' not the current page. Validate and SumCell run first so pending cell edits and
            ' totals are included before the total is read.
            For Each ctrl As Control In Me.pnlBaseApp.Controls
                If ctrl.Name.Equals(ClassKabunushi) Then
                    FormClassKabunushi = ctrl.Name
                    Dim KabunushiShihon As frmZaiKsKabunushiShihon = CType(ctrl, frmZaiKsKabunushiShihon)

                    KabunushiShihon.Validate()

                    '粗利（総額3%以上の場合配分が必要）
                    KabunushiShihon.SumCell()
                    zenKessanToki = KabunushiShihon.GetTokiJunSonekiJunshisanGoukei()

                    Exit For
                End If
            Next

            'DBにインストールされている決算書を判断する。
            If FormClassKabunushi.Equals(ClassKabunushi) = False Then
                Dim ksKabunushiArray() As ZaiKessanshoKabunushiData.M_ZaiKessanshoKabunushiRow = CType(ResultData.ZaiKessanshoKabunushiData.M_ZaiKessanshoKabunushi.Select("Renban = 15"), ZaiKessanshoKabunushiData.M_ZaiKessanshoKabunushiRow())
                If (ksKabunushiArray.Length = 1) Then
                    zenKessanToki = ksKabunushiArray(0).JunShisanGokei
                End If
            End If

            ' SonekiCheck returns False when amounts match or the user confirms going on; the data
            ' is then saved through CloseSave before output. True means the user chose to stay and
            ' fix the figures.
            If Not SonekiCheck(zenKessanToki) Then
                CloseSave()
            Else
                Exit Sub
            End If

            ' IsAllClose mirrors Shift+F12 availability, which SetExclusion turns off when the
            ' form was not opened from the menu.
            If m_ZaiKsInputHolder.FormKbn = DispHikakuKessansho Then
                Dim frmZaiKsHikakuOutput As New frmZaiKsHikakuOutput()
                Try
                    frmZaiKsHikakuOutput.IsAllClose = Me.uclBaseFunction.SF12Enabled
                    FormController.Instance.ShowDialog(frmZaiKsHikakuOutput, Me, m_ZaiKsInputHolder)
                Finally
                    If (Not frmZaiKsHikakuOutput Is Nothing) Then
                        frmZaiKsHikakuOutput.Dispose()
                    End If
                End Try

                ' The output dialog can close this form; otherwise the output style is reloaded
                ' and its baseline refreshed together, so a style change made in the dialog does
                ' not count as an unsaved edit.
                If Me.IsClosed Then
                    Exit Sub
                Else

                    Dim zaiKsInputBusinessLogicGW As ZaiKsInputBusinessLogicGW

                    zaiKsInputBusinessLogicGW = New ZaiKsInputBusinessLogicGW

                    ResultData.ZaiOutputStyleData = zaiKsInputBusinessLogicGW.GetOutputStyleData(UserContext)

                    zaiKsInputBusinessLogicGW = Nothing

                    m_ZaiOutputStyle = ResultData.ZaiOutputStyleData.Copy()
                End If

                ' Comparative pages redraw from data after the style reload, since the style can
                ' change which periods they show.
                If TypeOf (CurrentPage) Is frmZaiKsHikakuRiekikinShobun Then
                    CType(CurrentPage, frmZaiKsHikakuRiekikinShobun).SetData()
                ElseIf (TypeOf (CurrentPage) Is frmZaiKsHikakuShihonJoyokin) Then
                    CType(CurrentPage, frmZaiKsHikakuShihonJoyokin).SetData()
                End If
            Else
                Dim frmZaiKsOutput As New frmZaiKsOutput()
                Try
                    frmZaiKsOutput.IsAllClose = Me.uclBaseFunction.SF12Enabled
                    FormController.Instance.ShowDialog(frmZaiKsOutput, Me, m_ZaiKsInputHolder)
                Finally
                    If (Not frmZaiKsOutput Is Nothing) Then
                        frmZaiKsOutput.Dispose()
                    End If
                End Try
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力指示画面呼び出しの処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F10:確認ボタン押下時処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiKsInput_F10KeyDown() Handles Me.F10KeyDown
        Try
            Dim KakuninButton As JalnorexButton
            ' Only moves focus to the current page's confirm button, if it has one; no check or
            ' save happens here.
            KakuninButton = CType(UIUtil.FindControl(CurrentPage, "btnAffirmation"), JalnorexButton)
            If Not KakuninButton Is Nothing Then
                KakuninButton.Focus()
            End If
            KakuninButton = Nothing
        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタンが押されたときの処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F12:閉じるボタン押下時処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiKsInput_F12KeyDown() Handles Me.F12KeyDown
        Try
            ' On the equity page, edits are committed and totals recalculated before
            ' SagakuSonekiCheck; True from that check keeps the form open.
            If (CurrentPage.Name.Equals(ClassKabunushi)) Then
                Dim KabunushiShihon As frmZaiKsKabunushiShihon = CType(CurrentPage, frmZaiKsKabunushiShihon)

                KabunushiShihon.Validate()

                '粗利（総額3%以上の場合配分が必要
                KabunushiShihon.SumCell()
                If KabunushiShihon.SagakuSonekiCheck() Then
                    Exit Sub
                End If
            End If

            ' The same note length check as F9 runs here, so an over-long note stops the close
            ' before the Closing handler starts.
            If (CurrentPage.Name.Equals(ClassChuki)) Then
                '注記で値がある場合は、終了前に確認を行う
                m_ChukiByteCheck = CType(CurrentPage, frmZaiKsChukiInput)
                If m_ChukiByteCheck.ByteCheck(m_ByteCheckFlg) Then
                    UIUtil.ShowMessage(UserContext, ErrLimitOver, "", "", "", "", "", "")
                    m_ChukiByteCheck.Focus()
                    Exit Sub
                End If
            End If
            ' Closing runs next and repeats the note and surplus checks, saves through CloseSave
            ' and releases the lock.
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    ''' <summary>
    ''' shift+F12:システム全終了
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF12KeyDown() Handles MyBase.SF12KeyDown
        Try
            ' A failed Validate on this form stops the whole shutdown before any page check runs.
            If Me.Validate() Then

                If (CurrentPage.Name.Equals(ClassKabunushi)) Then
                    Dim KabunushiShihon As frmZaiKsKabunushiShihon = CType(CurrentPage, frmZaiKsKabunushiShihon)

                    KabunushiShihon.Validate()

                    '粗利（総額3%以上の場合配分が必要）
                    KabunushiShihon.SumCell()

                    If KabunushiShihon.SagakuSonekiCheck() Then
                        Exit Sub
                    End If
                End If

                ' Same checks as F12; only when all pass are all forms closed through
                ' FormController, which also raises this form's Closing handler.
                If (CurrentPage.Name.Equals(ClassChuki)) Then
                    '注記で値がある場合は、終了前に確認を行う
                    m_ChukiByteCheck = CType(CurrentPage, frmZaiKsChukiInput)
                    If m_ChukiByteCheck.ByteCheck(m_ByteCheckFlg) Then
                        UIUtil.ShowMessage(UserContext, ErrLimitOver, "", "", "", "", "", "")
                        m_ChukiByteCheck.Focus()
                        Exit Sub
                    End If
                End If

                FormController.Instance.AllClose()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("システム全終了時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' フォームクローズ処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiKsInput_Closing(ByVal sender As Object, ByVal e As CancelEventArgs) Handles MyBase.Closing
        Try

            ' Load may close the form before any page is shown (lock refused, settings
            ' dialog cancelled); then there is nothing to check or save, only the lock to free.
            If CurrentPage IsNot Nothing Then
            ' Cancelling the close here keeps the note page open and focused so the text can be
            ' shortened.
            If (CurrentPage.Name.Equals(ClassChuki)) Then
                m_ChukiByteCheck = CType(CurrentPage, frmZaiKsChukiInput)
                If m_ChukiByteCheck.ByteCheck(m_ByteCheckFlg) Then
                    UIUtil.ShowMessage(UserContext, ErrLimitOver, "", "", "", "", "", "")
                    m_ChukiByteCheck.Focus()
                    e.Cancel = True
                    Exit Sub
                End If
            End If

            '粗利チェック移行
            If Not CheckfrmZaiKsShihonJoyokin() Then
                e.Cancel = True
                Exit Sub
            End If

            ' Reads the current page back and saves only if some table changed; errors inside are
            ' shown there and do not cancel the close.
            CloseSave()
            End If
            Dim parent As FormBase = FormController.Instance.FindParentForm(Me)

            '排他解除
            If (hasExclusion) Then
                hasExclusion = False
                ReleaseExclusion()
            End If

        Catch ex As Exception
            ' An error here is shown and the close is not cancelled, so a lock this screen still
            ' holds is released here.
            UIUtil.ShowErrorMessage("画面クローズ時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            If hasExclusion Then
                hasExclusion = False
                Try
                    ReleaseExclusion()
                Catch
                    ' A release that fails again leaves the lock, as before, and the close goes on.
                End Try
            End If
        End Try
    End Sub

    ''' <summary>
    ''' treeチェックボックスのチェック時に、ツリーの子ノードキーを取得し
    '''現在特表するノードの子ノードならば、画面のチェックボックスの状態を連動する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub treBase_AfterCheck(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinTree.NodeEventArgs) Handles treBase.AfterCheck
        ' Note keys are "<DaiKomokuID>_D" for large items and "<DaiKomokuID>_<ShoKomokuID>" for
        ' small items. Fixed keys such as "Chuki" have no underscore and are ignored. For example,
        ' "5_D" selects with "DaiKomokuID = 5".
        Dim NodeKey As String = e.TreeNode.Key
        If 0 < NodeKey.IndexOf("_"c) Then
            Dim names As String() = NodeKey.Split(New Char() {"_"c})

            If names(1).Equals("D") Then
                Dim t As ZaiKessanshoChukiDaiData = ResultData.ZaiKessanshoChukiDaiData
                Dim condition As String = "DaiKomokuID = " & names(0)
                Dim rows As ZaiKessanshoChukiDaiData.M_ZaiKessanshoChukiDaiRow() = CType(t.M_ZaiKessanshoChukiDai.Select(condition), ZaiKessanshoChukiDaiData.M_ZaiKessanshoChukiDaiRow())

                If rows.Length = 1 Then
                    ' Only Checked and Unchecked change OutputKbn; an indeterminate state leaves
                    ' the row as it was.
                    If e.TreeNode.CheckedState = CheckState.Checked Then
                        rows(0).OutputKbn = True
                    ElseIf e.TreeNode.CheckedState = CheckState.Unchecked Then
                        rows(0).OutputKbn = False
                    End If

                    ' When the checked node is also the active one, the note page on screen gets
                    ' the same value, keeping its print checkbox in step with the tree.
                    Dim keynames() As String = GetSelectedNodesKeyName()
                    If keynames.Length = 2 Then
                        If (names(0)) = keynames(0) And names(1) = keynames(1) Then
                            CType(CurrentPage, frmZaiKsChukiInput).SetPrintCheck(rows(0).OutputKbn)
                        End If
                    End If
                End If

            Else
                Dim t As ZaiKessanshoChukiShoData = ResultData.ZaiKessanshoChukiShoData
                ' For key "5_12" the filter is "DaiKomokuID = 5 AND ShoKomokuID = 12". Exactly one
                ' matching row is needed; otherwise nothing is updated.
                Dim condition As String = "DaiKomokuID = " & names(0) & " AND ShoKomokuID = " & names(1)
                Dim rows As ZaiKessanshoChukiShoData.M_ZaiKessanshoChukiShoRow() = CType(t.M_ZaiKessanshoChukiSho.Select(condition), ZaiKessanshoChukiShoData.M_ZaiKessanshoChukiShoRow())

                If rows.Length = 1 Then
                    If e.TreeNode.CheckedState = CheckState.Checked Then
                        rows(0).OutputKbn = True
                    ElseIf e.TreeNode.CheckedState = CheckState.Unchecked Then
                        rows(0).OutputKbn = False
                    End If

                    Dim keynames() As String = GetSelectedNodesKeyName()
                    If keynames.Length = 2 Then
                        If (names(0)) = keynames(0) And names(1) = keynames(1) Then
                            CType(CurrentPage, frmZaiKsChukiInput).SetPrintCheck(rows(0).OutputKbn)
                        End If
                    End If
                End If
            End If
        End If
    End Sub
#End Region

#Region "メソッド"
    ''' <summary>
    ''' 決算書作成出力情報のTree構造を作成する処理
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub SetNode(Optional ByVal ActiveNodeKey() As String = Nothing)
        '決算書作成出力情報のTree構造を作成
        AddNewNodeFromDataset()
        'ツリー初期表示時にカレントノードをセットするようにする。
        If (Not m_NodeInitFlg) Then
            ' CreateInstance runs only on the first build; later rebuilds reuse the existing pages
            ' and only rebuild the node list.
            CreateInstance()
            m_NodeInitFlg = True
        End If
        ' A two-part key such as {"5","12"} is joined to "5_12" to find the node; without one the
        ' root node is activated.
        If ActiveNodeKey IsNot Nothing Then
            treeActiveControl(ActiveNodeKey(0) & "_" & ActiveNodeKey(1))
        Else
            treeActiveControl(TargetKey)
        End If

        Me.treBase.ExpandAll()
    End Sub

    ''' <summary>
    ''' treeのactual nodeのキーを配列で返す
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetSelectedNodesKeyName() As String()
        ' The tree must have an active node. "5_D" returns {"5","D"}, while a fixed key such as
        ' "Chuki" returns a one-element array, which callers recognise by its length.
        Dim name As String = Me.treBase.ActiveNode.Key
        If 0 < name.IndexOf("_"c) Then
            Return name.Split(New Char() {"_"c})
        Else
            Return New String() {Me.treBase.ActiveNode.Key}
        End If
    End Function

    ''' <summary>
    ''' 決算書作成出力情報データセットをもとにTree構造を作成する処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AddNewNodeFromDataset()
        ' The whole tree is rebuilt from ResultData each time, so the check states shown come from
        ' the rows' OutputKbn values, not from the previous tree.
        Me.treBase.Nodes.Clear()

        '決算書作成出力情報
        If InputHolder.FormKbn = DispHikakuKessansho Then
            ' The root caption follows FormKbn, which Load takes from the first general-data value.
            NodeAdd(TargetKey, "比較決算書作成・出力", "", Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.Default, CheckState.Indeterminate, "", False)
        Else
            NodeAdd(TargetKey, "決算書作成・出力", "", Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.Default, CheckState.Indeterminate, "", False)
        End If

        ' Cover and officers pages are always present and are given the root key as their
        ' enclosing node, while the statement and note header nodes below are passed Nothing.
        NodeAdd(ClassHyoshi, StrHyoshi, ClassHyoshi, Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.CheckBox, CheckState.Checked, TargetKey, True)
        NodeAdd(KeyYakuin, StrYakuin, ClassYakuin, Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.CheckBox, CheckState.Checked, TargetKey, True)

        ' Make flag "0" adds the equity statement and "2" adds the same page with the
        ' member-equity caption. "1" adds profit appropriation and other surplus pages, in their
        ' comparative form when FormKbn is 1. Any other value adds neither.
        Select Case ResultData.ZaiBasicInfoData.M_ZaiBasicInfo(0).KabunushiShihontoKeisanshoMakeKbn

            Case "0"
                NodeAdd(KeyKabunushi, StrKabunushi, ClassKabunushi, Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.CheckBox, CheckState.Checked, Nothing, False)

            Case "1"
                If InputHolder.FormKbn = DispHikakuKessansho Then
                    NodeAdd(KeyHikakuRiekikin, StrRiekikin, ClassHikakuRiekikin, Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.CheckBox, CheckState.Checked, Nothing, False)
                    NodeAdd(KeyHikakuSonotaShihon, StrSonotaShihon, ClassHikakuSonotaShihon, Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.CheckBox, CheckState.Checked, Nothing, False)
                Else
                    NodeAdd(KeyRiekikin, StrRiekikin, ClassRiekikin, Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.CheckBox, CheckState.Checked, Nothing, False)
                    NodeAdd(KeySonotaShihon, StrSonotaShihon, ClassSonotaShihon, Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.CheckBox, CheckState.Checked, Nothing, False)
                End If

            Case "2"
                NodeAdd(KeyKabunushi, StrShain, ClassKabunushi, Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.CheckBox, CheckState.Checked, Nothing, False)

        End Select


        ' The note header has no page class and no checkbox; the footnote node follows it, so the
        ' note items added below appear under the header.
        NodeAdd(KeyChuki, StrChuki, "", Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.Default, CheckState.Indeterminate, Nothing, False)
        NodeAdd(KeyKyakuchu, StrKyakutyu, ClassKyakutyu, Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.CheckBox, CheckState.Checked, Nothing, False)

        '注記データがある場合のみ表示する
        '注記表示項目は３階層までなので以下のようなロジックとする

        Dim myChukiDaiData As ZaiKessanshoChukiDaiData.M_ZaiKessanshoChukiDaiDataTable = ResultData.ZaiKessanshoChukiDaiData.M_ZaiKessanshoChukiDai
        Dim myChukiShoData As ZaiKessanshoChukiShoData.M_ZaiKessanshoChukiShoDataTable = ResultData.ZaiKessanshoChukiShoData.M_ZaiKessanshoChukiSho
        Dim childNodeStyle As Infragistics.Win.UltraWinTree.NodeStyle

        ' Small items are added only inside this test, so without any large-item rows no note node
        ' is added at all.
        If 0 < myChukiDaiData.Rows.Count Then

            Dim ksChukiDaiArray() As ZaiKessanshoChukiDaiData.M_ZaiKessanshoChukiDaiRow
            Dim ksChukiShoArray() As ZaiKessanshoChukiShoData.M_ZaiKessanshoChukiShoRow
            '表示順序の昇順で取得
            ksChukiDaiArray = CType(myChukiDaiData.Select("", DisplayOrder), ZaiKessanshoChukiDaiData.M_ZaiKessanshoChukiDaiRow())
            For i As Integer = 0 To ksChukiDaiArray.Length - 1
                m_KeyName = NullReplace.NStr(ksChukiDaiArray(i).DaiKomokuID) & "_D"

                m_NodeState = ksChukiDaiArray(i).OutputKbnControlKbn

                '任意の科目情報は対象外
                If ksChukiDaiArray(i).DaiKomokuID = 0 AndAlso ksChukiDaiArray(i).IsOutputKbnControlKbnNull Then
                    m_NodeState = True
                    ksChukiDaiArray(i).OutputKbnControlKbn = True
                End If

                m_CheckState = ksChukiDaiArray(i).OutputKbn
                m_NodeCaption = ksChukiDaiArray(i).DaiKomokuName

                ' A false control flag gives a plain node without a checkbox, though its check
                ' state is still passed from OutputKbn.
                If m_NodeState = True Then
                    childNodeStyle = Infragistics.Win.UltraWinTree.NodeStyle.CheckBox
                Else
                    childNodeStyle = Infragistics.Win.UltraWinTree.NodeStyle.Standard
                End If
                '注記名称の設定

                Dim me_cs As CheckState
                If m_CheckState = True Then
                    me_cs = CheckState.Checked
                Else
                    me_cs = CheckState.Unchecked
                End If
                NodeAdd(m_KeyName, m_NodeCaption, ClassChuki, Nothing, Nothing, childNodeStyle, me_cs, KeyChuki, True)
            Next

            ksChukiShoArray = CType(myChukiShoData.Select("", DisplayOrder), ZaiKessanshoChukiShoData.M_ZaiKessanshoChukiShoRow())
            For i As Integer = 0 To ksChukiShoArray.Length - 1
                ' Key built from both IDs, for example "5_12", enclosed by "5_D";
                ' treBase_AfterCheck later splits this same key to find the row.
                m_KeyName = NullReplace.NStr(ksChukiShoArray(i).DaiKomokuID) & "_" & NullReplace.NStr(ksChukiShoArray(i).ShoKomokuID)

                m_NodeState = ksChukiShoArray(i).OutputKbnControlKbn
                m_CheckState = ksChukiShoArray(i).OutputKbn
                m_NodeCaption = ksChukiShoArray(i).ShoKomokuName
                m_TargetKey = NullReplace.NStr(ksChukiShoArray(i).DaiKomokuID) & "_D"

                If m_NodeState = True Then
                    childNodeStyle = Infragistics.Win.UltraWinTree.NodeStyle.CheckBox
                Else
                    childNodeStyle = Infragistics.Win.UltraWinTree.NodeStyle.Standard
                End If
                '注記名称の設定
                Dim me_cs As CheckState
                If m_CheckState = True Then
                    me_cs = CheckState.Checked
                Else
                    me_cs = CheckState.Unchecked
                End If
                NodeAdd(m_KeyName, m_NodeCaption, ClassChuki, Nothing, Nothing, childNodeStyle, me_cs, m_TargetKey, True)
            Next
        End If

    End Sub

#Region "排他制御"
    ''' <summary>
    ''' 排他制御
    ''' </summary>
    ''' <remarks>処理を行った結果True(true=OK  false=NG)を返す </remarks>
    Private Function SetExclusion() As Boolean
        Dim result As Boolean
        Try
            ' Only a launch from the menu form registers a lock; any other caller gets no lock and
            ' loses Shift+F12 so the whole system cannot be shut down from here.
            Dim _formSelect As FormBase = FormController.Instance.FindParentForm(Me)

            'メニューからの起動
            If _formSelect IsNot Nothing AndAlso GetType(frmZaiFwMenu).Name.Equals(_formSelect.FormID) Then
                ' A new GUID per launch identifies this screen's lock; the other fields describe
                ' user, client and fiscal years for the lock register.
                m_ExParam.ExclusionGuid = System.Guid.NewGuid.ToString()
                m_ExParam.JimushoID = UserContext.JimushoID                 '事務所ID
                m_ExParam.UserID = UserContext.User.UserID                  'ユーザーID
                m_ExParam.NaibuID = UserContext.Komonsaki.NaibuID           '内部ID
                m_ExParam.FromNendo = UserContext.Komonsaki.FromBasicJigyoNendo   'HDの事業年度(開始) DB接続時
                m_ExParam.ToNendo = UserContext.Komonsaki.ToBasicJigyoNendo       'HDの事業年度(終了) DB接続時
                m_ExParam.SystemFromNendo = UserContext.Komonsaki.FromJigyoNendo  'システムの事業年度(開始)
                m_ExParam.SystemToNendo = UserContext.Komonsaki.ToJigyoNendo      'システムの事業年度(終了)
                m_ExParam.SubSystemID = UserContext.SubSystemID             'サブシステムID
                m_ExParam.DetailesFuncID = Excfuncid              '機能ID

                Dim exDs As New ExclusionResultData()

                Dim exclusionController As New ExclusionController
                exDs = exclusionController.ExclusionRegister(UserContext, m_ExParam, ExclusionResultData.ExclusionLevel.Business, False)

                '排他制御でエラーがあった場合は、メッセージを表示し、処理を終了する
                If exDs.CheckResult = False Then
                    UIUtil.ShowMessage(UserContext, ExclusionErr, "", "", "", "", "", "")
                    Me.WindowState = FormWindowState.Minimized
                    Me.Hide()

                    Me.CloseMe()
                    Return False
                End If

                ' Set only after a successful registration; Closing and its catch release the lock
                ' only while this is True.
                hasExclusion = True

                Return exDs.CheckResult
            Else
                '決算書出力を起動した時は、全終了は無効にする
                uclBaseFunction.SF12Enabled = False
                uclBaseFunction.SF12KeyText = String.Empty

                Return True

            End If

        Catch ex As Exception
            ' Failures are wrapped and rethrown, so Load's handler shows them and the form is not
            ' closed by this method.
            Throw New Pap05Exception("排他制御でエラーが発生しました。", ex)
        End Try
        Return result
    End Function

    Private Sub ReleaseExclusion()
        Try
            ' Uses the same m_ExParam, including its GUID, that SetExclusion registered.
            Dim exclusionController As New ExclusionController
            exclusionController.ExclusionRelease(UserContext, m_ExParam, True)
        Catch ex As Exception
            Throw New Pap05Exception("排他制御でエラーが発生しました。", ex)
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' 閉じるボタン、画面右上のキャンセルボタンをクリックしたときのデータ更新処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CloseSave()
        Try
            ' Only the current page is asked for its data; each page class is matched by name and
            ' cast to call its own GetData before the change test.
            Dim formName As String = CurrentPage.Name
            If formName = GetType(frmZaiKsHyoshi).Name Then
                CType(CurrentPage, frmZaiKsHyoshi).GetData()

            ElseIf formName = GetType(frmZaiKsYakuin).Name Then
                CType(CurrentPage, frmZaiKsYakuin).GetData()

            ElseIf formName = GetType(frmZaiKsKabunushiShihon).Name Then
                CType(CurrentPage, frmZaiKsKabunushiShihon).GetData()

            ElseIf formName = GetType(frmZaiKsRiekikinShobun).Name Then
                CType(CurrentPage, frmZaiKsRiekikinShobun).GetData()

            ElseIf formName = GetType(frmZaiKsHikakuRiekikinShobun).Name Then
                CType(CurrentPage, frmZaiKsHikakuRiekikinShobun).GetData()

            ElseIf formName = GetType(frmZaiKsShihonJoyokin).Name Then
                CType(CurrentPage, frmZaiKsShihonJoyokin).GetData()

            ElseIf formName = GetType(frmZaiKsHikakuShihonJoyokin).Name Then
                CType(CurrentPage, frmZaiKsHikakuShihonJoyokin).GetData()

            ElseIf formName = GetType(frmZaiKsChukiInput).Name Then
                CType(CurrentPage, frmZaiKsChukiInput).GetData()

            ElseIf formName = GetType(frmZaiKsKyakuchuInput).Name Then
                CType(CurrentPage, frmZaiKsKyakuchuInput).GetData()
            End If

            ' The server is called only when a table differs from its baseline; after a save the
            ' baselines are copied again so a later close does not save the same data twice.
            If (IsSaveCheck()) Then
                Dim zaiKsInputBusinessLogicGW As ZaiKsInputBusinessLogicGW

                zaiKsInputBusinessLogicGW = New ZaiKsInputBusinessLogicGW

                zaiKsInputBusinessLogicGW.SetData(UserContext, ResultData)
                zaiKsInputBusinessLogicGW = Nothing

                m_CmmKomonsakiInfoData = ResultData.CmmKomonsakiInfoData.Copy()
                m_ZaiKessanshoData = ResultData.ZaiKessanshoData.Copy()
                m_ZaiOutputStyle = ResultData.ZaiOutputStyleData.Copy()
                m_ZaiKessanshoYakuinKansayakuData = ResultData.ZaiKessanshoYakuinKansayakuData.Copy()
                m_ZaiKessanshoKabunushiData = ResultData.ZaiKessanshoKabunushiData.Copy()
                m_ZaiKessanshoRiekikinShobunData = ResultData.ZaiKessanshoRiekikinShobunData.Copy()
                m_ZaiKessanshoChukiDaiData = ResultData.ZaiKessanshoChukiDaiData.Copy()
                m_ZaiKessanshoChukiShoData = ResultData.ZaiKessanshoChukiShoData.Copy()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("決算書作成・出力画面を閉じる時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' データに変更があるかのチェック
    ''' </summary>
    ''' <returns></returns>
    Private Function IsSaveCheck() As Boolean
        ' Fresh copies of eight tables are compared with their baselines in a fixed order,
        ' stopping at the first difference. The output style table is not among them, and a
        ' missing ResultData counts as no change.
        If (ResultData IsNot Nothing) Then
            Dim ksChukiDaiData As ZaiKessanshoChukiDaiData
            Dim ksChukiShoData As ZaiKessanshoChukiShoData

            Dim ksCmmKomonsakiInfoData As CmmKomonsakiInfoData = ResultData.CmmKomonsakiInfoData.Copy()
            Dim ksZaiKessanshoData As ZaiKessanshoData = ResultData.ZaiKessanshoData.Copy()
            Dim ksZaiKessanshoYakuinKansayakuData As ZaiKessanshoYakuinKansayakuData = ResultData.ZaiKessanshoYakuinKansayakuData.Copy()
            Dim ksZaiKessanshoKabunushiData As ZaiKessanshoKabunushiData = ResultData.ZaiKessanshoKabunushiData.Copy()
            Dim ksZaiKessanshoRiekikinShobunData As ZaiKessanshoRiekikinShobunData = ResultData.ZaiKessanshoRiekikinShobunData.Copy()
            Dim ksZaiKessanshoRiekikinShobunNameData As ZaiKessanshoRiekikinShobunNameData = ResultData.ZaiKessanshoRiekikinShobunNameData.Copy()
            ksChukiDaiData = ResultData.ZaiKessanshoChukiDaiData.Copy()
            ksChukiShoData = ResultData.ZaiKessanshoChukiShoData.Copy()

            If IsDsCheck(m_CmmKomonsakiInfoData, ksCmmKomonsakiInfoData) Then Return True
            If IsDsCheck(m_ZaiKessanshoData, ksZaiKessanshoData) Then Return True
            If IsDsCheck(m_ZaiKessanshoYakuinKansayakuData, ksZaiKessanshoYakuinKansayakuData) Then Return True
            If IsDsCheck(m_ZaiKessanshoKabunushiData, ksZaiKessanshoKabunushiData) Then Return True
            If IsDsCheck(m_ZaiKessanshoRiekikinShobunData, ksZaiKessanshoRiekikinShobunData) Then Return True
            If IsDsCheck(m_ZaiKessanshoRiekikinShobunNameData, ksZaiKessanshoRiekikinShobunNameData) Then Return True
            If IsDsCheck(m_ZaiKessanshoChukiDaiData, ksChukiDaiData) Then Return True
            If IsDsCheck(m_ZaiKessanshoChukiShoData, ksChukiShoData) Then Return True
        End If
        Return False

    End Function

    ''' <summary>
    ''' Only the first table of each set is compared. Row counts differ: changed. Either side empty:
    ''' unchanged. Otherwise rows are paired by position and each column, except the three
    ''' bookkeeping ones, is compared as text, so 3 rows against 4 rows returns True.
    ''' </summary>
    Private Function IsDsCheck(ByVal inDs As DataSet, ByVal outDs As DataSet) As Boolean
        If inDs Is Nothing AndAlso outDs Is Nothing Then Return False

        If Not inDs.Tables(0).Rows.Count.Equals(outDs.Tables(0).Rows.Count) Then Return True

        If inDs.Tables(0).Rows.Count = 0 Or outDs.Tables(0).Rows.Count = 0 Then Return False

        Dim inSource As DataRow, outSource As DataRow, column As DataColumn
        For i As Integer = 0 To inDs.Tables(0).Rows.Count - 1
            inSource = inDs.Tables(0).Rows(i)
            outSource = outDs.Tables(0).Rows(i)
            For j As Integer = 0 To inSource.ItemArray.Length - 1
                column = inSource.Table.Columns(j)
                If Not column.ColumnName.Equals(RowVersion) _
                AndAlso Not column.ColumnName.Equals(LastUpdateUserID) _
                AndAlso Not column.ColumnName.Equals(LastUpdateTime) _
                AndAlso Not NullReplace.NStr(inSource.Item(j)).Equals(NullReplace.NStr(outSource.Item(j))) Then
                    Return True
                End If
            Next
        Next
        Return False
    End Function

    ''' <summary>
    ''' Treeと連動するCheckBoxのチェック処理
    ''' </summary>
    ''' <param name="valueKey"></param>
    ''' <remarks></remarks>
    Friend Sub SetNodoCheck(ByVal valueKey() As String, ByVal checkFlg As Boolean)
        ' The key must name an existing note node, since the node from GetNodeByKey is used
        ' without a check; {"5","D"} addresses "5_D".
        Dim keyName As String = valueKey(0) & "_" & valueKey(1)
        If checkFlg Then
            treBase.GetNodeByKey(keyName).CheckedState = CheckState.Checked
        Else
            treBase.GetNodeByKey(keyName).CheckedState = CheckState.Unchecked
        End If
    End Sub

    Friend Sub SetNodoText(ByVal valueKey() As String, ByVal Value As String)
        ' Renames the note node for the given two-part key, for example after the caption is
        ' edited on the note page.
        Dim keyName As String = valueKey(0) & "_" & valueKey(1)
        Me.treBase.GetNodeByKey(keyName).Text = Value
    End Sub

    ''' <summary>
    ''' 粗利チェック
    ''' </summary>
    ''' <returns>差額がある場合、Trueを返す：Falseで終了チェック非表示</returns>
    ''' <param name="gamenKessanToukiJunSoneki">画面の当期純利合計</param>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2010/04/20 粗利チェック移行
    ''' </history>
    Friend Function SonekiCheck(ByVal gamenKessanToukiJunSoneki As Decimal) As Boolean
        ' False lets the caller go on; True means the user chose to go back. With make flag "1"
        ' the equity statement is not used and no comparison is made.
        Dim result As Boolean = False

        '画面不整合チェック_株主資本計算書を使用しない場合
        If ResultData.ZaiBasicInfoData.M_ZaiBasicInfo(0).KabunushiShihontoKeisanshoMakeKbn = "1" Then
            Return result
        End If

        '損益計算書の当期純利を求める
        Dim yosoShikibetsuID As String = "UchiTokiJunSoneki"
        Dim shikibetsuLogic As New ZaiKsKabunushiShihonBusinessLogicGW
        Dim shikibetsuData As New ZaiYosoShikibetsuData()
        shikibetsuData = shikibetsuLogic.GetData2(UserContext)
        shikibetsuLogic = Nothing

        Dim ksShikibetuMDataTable As ZaiYosoShikibetsuData.M_ZaiYosoShikibetsuDataTable = shikibetsuData.M_ZaiYosoShikibetsu

        Dim ksShikibetsuArray() As DataRow = ksShikibetuMDataTable.Select("JimushoID = '" & _
                                    UserContext.JimushoID & _
                                    "' AND YosoShikibetsuID = '" & _
                                    yosoShikibetsuID & "'")
        Dim yosokbn As String = NullReplace.NStr(ksShikibetsuArray(0)("YosoKbn"))

        '損益計算書の内容を取込む
        Dim ksArray() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow = CType(GokeiKamokuZandaka.C_ZaiGokeiKamokuZandaka.Select("YosoKbn = " & yosokbn), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())

        Dim tsukisu As Integer
        Dim sonekiSyuushi As Decimal
        Dim sonekiTsukisu1 As Integer
        Dim sonekiTsukisu2 As Integer

        Dim tsukisuGW As New ZaiFwTsukisuCalcLogicGW

        ' Non-quarter settlement reads the balance at the FromOutputMonth index. Quarter
        ' settlement takes the movement over the quarter: with month indexes 4 to 6 the value is
        ' Zandaka6 minus Zandaka3.
        If (InputHolder.KessanKbn <> 2) Then

            tsukisu = tsukisuGW.ConvertTsukiToTsukisu(UserContext, KiKbnTouki, InputHolder.FromOutputMonth)

            '当年度の項目を取る
            If ksArray.Length > 0 Then
                sonekiSyuushi = GetZandakaFromGokeiZandaka(ksArray(0), tsukisu)
            Else
                sonekiSyuushi = 0
            End If
        ElseIf (InputHolder.KessanKbn = 2) Then

            sonekiTsukisu1 = tsukisuGW.ConvertTsukiToTsukisu(UserContext, KiKbnTouki, InputHolder.FromOutputMonth) - 1
            sonekiTsukisu2 = tsukisuGW.ConvertTsukiToTsukisu(UserContext, KiKbnTouki, InputHolder.ToOutputMonth)

            '当年度の項目を取る
            If ksArray.Length > 0 Then
                sonekiSyuushi = GetZandakaFromGokeiZandaka(ksArray(0), sonekiTsukisu2) - GetZandakaFromGokeiZandaka(ksArray(0), sonekiTsukisu1)
            Else
                sonekiSyuushi = 0
            End If
        End If

        '差額計算
        Dim sagaku As Decimal = NullReplace.NDec(gamenKessanToukiJunSoneki - sonekiSyuushi)

        '差額がゼロならばOK
        If sagaku = 0 Then
            Return False
        End If

        'エラーメッセージを表示する(メッセージに強制修正なし)
        If sagaku <> 0 Then
            ' The message key differs for make flag "2". Yes lets processing go on despite the
            ' difference; any other answer returns True so the caller stays on the form.
            If UIUtil.ShowMessage(UserContext, If((ResultData.ZaiBasicInfoData.M_ZaiBasicInfo(0).KabunushiShihontoKeisanshoMakeKbn <> "2"), "Zai_Con_KessanKabunushiUnMatch", "Zai_Con_KessanShainShihonUnMatch"), "", "", "", "", "", "") = DialogResult.Yes Then
                '強制終了する（当期純利計算書作成へ誘導）
                Return False
            Else
                Return True
            End If
        Else
            Return result
        End If
    End Function


    ''' <summary>
    ''' Index 0 gives the opening balance and 1 to 13 give the month columns; any other value, such
    ''' as -1 from a start index of 0 minus one, gives 0.
    ''' </summary>
    Private Function GetZandakaFromGokeiZandaka(ByVal row As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow, ByVal tsukisu As Integer) As Decimal

        Select Case tsukisu
            Case 0 : Return row.KishuZandaka
            Case 1 : Return row.Zandaka1
            Case 2 : Return row.Zandaka2
            Case 3 : Return row.Zandaka3
            Case 4 : Return row.Zandaka4
            Case 5 : Return row.Zandaka5
            Case 6 : Return row.Zandaka6
            Case 7 : Return row.Zandaka7
            Case 8 : Return row.Zandaka8
            Case 9 : Return row.Zandaka9
            Case 10 : Return row.Zandaka10
            Case 11 : Return row.Zandaka11
            Case 12 : Return row.Zandaka12
            Case 13 : Return row.Zandaka13
            Case Else : Return 0D
        End Select

    End Function

    ''' <summary>
    ''' アクティブなTreeNodeを設定する処理
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub SetActiveNode(Optional ByVal ActiveNodeKey() As String = Nothing)
        ' Without a key the equity statement node is activated, matching the usual callers that
        ' need to return to that page.
        If ActiveNodeKey IsNot Nothing Then
            treeActiveControl(ActiveNodeKey(0) & "_" & ActiveNodeKey(1))
        Else
            treeActiveControl(KeyKabunushi)
        End If
    End Sub

    ''' <summary>
    ''' Defaults to the current period and then to m_OutputTsukisu, the month index fixed at Load.
    ''' </summary>
    Friend Function GetGokeiZandaka(ByVal yosoShikibetsuID As String) As Decimal
        Return GetGokeiZandaka(yosoShikibetsuID, KiKbnTouki)
    End Function

    Friend Function GetGokeiZandaka(ByVal yosoShikibetsuID As String, kikbn As Integer) As Decimal
        Return GetGokeiZandaka(yosoShikibetsuID, kikbn, m_OutputTsukisu)
    End Function
    ''' <summary>
    ''' 総計残高を取得する
    ''' </summary>
    ''' <param name="yosoShikibetsuID"></param>
    ''' <param name="tsukisu"></param>
    ''' <returns></returns>
    ''' <remarks>総計残高を取得する</remarks>
    Friend Function GetGokeiZandaka(ByVal yosoShikibetsuID As String, kikbn As Integer, tsukisu As Integer) As Decimal
        Dim zandaka As Decimal = 0


        ' Single-entry cache: asking for another identifier replaces the stored totals row, so
        ' alternating identifiers refetch each time.
        If (beforeYososhikibetsuID <> yosoShikibetsuID OrElse m_GokeiKamokuData Is Nothing) Then
            Dim fwLogic As New ZaiFwGokeiKamokuLogicGW
            m_GokeiKamokuData = fwLogic.GetGokeiKamokuDataByYosoShikibetsuID((UserContext), yosoShikibetsuID)
            beforeYososhikibetsuID = yosoShikibetsuID
        End If

        ' The first totals row's element code selects the balance row in the period's income
        ' statement data; no totals row, no period data or no matching row all give 0.
        If (Not m_GokeiKamokuData Is Nothing) AndAlso m_GokeiKamokuData.M_ZaiGokeiKamoku.Rows.Count > 0 Then
            Dim yosokbn As String
            yosokbn = m_GokeiKamokuData.M_ZaiGokeiKamoku(0).YosoKbn

            '一旦損益計算書データを取り出す。
            Dim rows() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
            Dim SonekiData As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiGokeiKamokuZandakaData
            SonekiData = Me.GokeiKamokuZandakaToKikbn(kikbn)

            If IsNothing(SonekiData) Then
                '本来ここに来てはいけない
                Return 0
            Else
                rows = CType((SonekiData.C_ZaiGokeiKamokuZandaka.Select(String.Format("YosoKbn='{0}'", yosokbn))), Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())

                If rows.Length > 0 Then
                    zandaka = GetZandakaFromGokeiZandaka(rows(0), tsukisu)
                End If
            End If

        End If
        Return zandaka
    End Function

    ''' <summary>
    ''' 粗利チェック（処理は指示に依存しないため当該メソッドで統一）
    ''' </summary>
    ''' <returns>進める場合Trueだが、現状処理上は「現在表示項目をスキップする」の斜め返し</returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2010/4/20　粗利チェックを移行
    ''' </history>
    Private Function CheckfrmZaiKsShihonJoyokin() As Boolean
        '粗利チェック
        If ResultData Is Nothing OrElse ResultData.ZaiBasicInfoData.M_ZaiBasicInfo(0).KabunushiShihontoKeisanshoMakeKbn <> "1" Then
            ' The check applies only when the make flag is "1"; other settings pass without any
            ' calculation.
            Return True
        End If

        '配分後の値を取る
        If (TypeOf (CurrentPage) Is frmZaiKsShihonJoyokin) Then
            Dim ksZaiKessanshoShihonJoyokin As frmZaiKsShihonJoyokin
            ksZaiKessanshoShihonJoyokin = CType(CurrentPage, frmZaiKsShihonJoyokin)

            'フォーカスはずし　イベント発生＝値が取得される
            ksZaiKessanshoShihonJoyokin.Validate()
            ksZaiKessanshoShihonJoyokin.GetData()
        ElseIf (TypeOf (CurrentPage) Is frmZaiKsHikakuShihonJoyokin) Then
            Dim ksZaiKessanshoHikakuShihonJoyokin As frmZaiKsHikakuShihonJoyokin
            ksZaiKessanshoHikakuShihonJoyokin = CType(CurrentPage, frmZaiKsHikakuShihonJoyokin)

            'フォーカスはずし　イベント発生＝値が取得される
            ksZaiKessanshoHikakuShihonJoyokin.Validate()
            ksZaiKessanshoHikakuShihonJoyokin.GetData()
        End If

        Dim sonekiKurikoshiHaibun As Decimal
        Dim sonekiKurikoshiHaibunNext As Decimal

        ' Comparative mode checks two periods: "0" checks current and previous, "1" previous and
        ' the one before. The second period reads month 13 when ZenkiKingakuKbn is on, and
        ' m_OutputTsukisu otherwise.
        If (InputHolder.FormKbn = DispHikakuKessansho) Then
            Dim kk1 As Integer = 1
            Dim kk2 As Integer = 2

            Select Case ResultData.ZaiOutputStyleData.M_ZaiOutputStyle(0).HikakuKessanTaishoNendo
                Case "0"
                    kk1 = 1
                    kk2 = 2
                Case "1"
                    kk1 = 2
                    kk2 = 3
            End Select
            sonekiKurikoshiHaibun = GetGokeiZandaka("SonotaShihonJoyokin", kk1)

            If (InputHolder.ZenkiKingakuKbn) Then
                sonekiKurikoshiHaibunNext = GetGokeiZandaka("SonotaShihonJoyokin", kk2, 13)
            Else
                sonekiKurikoshiHaibunNext = GetGokeiZandaka("SonotaShihonJoyokin", kk2)
            End If

            ' Only a positive balance is checked. If either period's carried-forward amount would
            ' drop below zero, the surplus name is shown, the page activated, its field focused
            ' and False returned.
            If (sonekiKurikoshiHaibun > 0 OrElse sonekiKurikoshiHaibunNext > 0) Then
                Dim wkZaiKSRiekikinShobun As ZaiKessanshoRiekikinShobunData = ResultData.ZaiKessanshoRiekikinShobunData

                If ((frmZaiKsHikakuShihonJoyokin.CalcSonotaJikiKurikoshiKin(wkZaiKSRiekikinShobun, UserContext, sonekiKurikoshiHaibun, kk1) < 0) OrElse (frmZaiKsHikakuShihonJoyokin.CalcSonotaJikiKurikoshiKin(wkZaiKSRiekikinShobun, UserContext, sonekiKurikoshiHaibunNext, kk2) < 0)) Then
                    UIUtil.ShowMessage(UserContext, "Zai_Err_SonotaShihonJoyokinZanMinusData", "SonotaShihonJoyoName", NullReplace.NStr(Me(RiekiKomokuName.SihonJoyokinName)), "", "", "", "")
                    treeActiveControl(KeyHikakuSonotaShihon)
                    CType(CurrentPage, frmZaiKsHikakuShihonJoyokin).SetFocus_txtSonotaRiekiJunbiKingaku()
                    Return False
                End If
            End If
        Else
            ' Single-period form: the current-period balance at m_OutputTsukisu is tested the same
            ' way against the non-comparative page's calculation.
            sonekiKurikoshiHaibun = GetGokeiZandaka("SonotaShihonJoyokin")

            If (sonekiKurikoshiHaibun > 0) Then
                Dim wkZaiKSRiekikinShobun As ZaiKessanshoRiekikinShobunData = ResultData.ZaiKessanshoRiekikinShobunData

                If (frmZaiKsShihonJoyokin.CalcSonotaJikiKurikoshiKin(wkZaiKSRiekikinShobun, UserContext, sonekiKurikoshiHaibun) < 0) Then
                    UIUtil.ShowMessage(UserContext, "Zai_Err_SonotaShihonJoyokinZanMinusData", "SonotaShihonJoyoName", NullReplace.NStr(Me(RiekiKomokuName.SihonJoyokinName)), "", "", "", "")

                    treeActiveControl(KeySonotaShihon)
                    CType(CurrentPage, frmZaiKsShihonJoyokin).SetFocus_txtSonotaRiekiJunbiKingaku()
                    Return False
                End If
            End If
        End If

        Return True
    End Function

    ''' <summary>
    ''' 株主資本から金額を取得し、返す(前期純利を表示する必要があるので)
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history></history>
    ''' <Comment>2010/02/18 ２月の試験運用で中止、再開は未定時</Comment>
    ''' <Comment>2010/04/06 再開にともない移行</Comment>
    Private Sub GetKabunushiShihon()

        ' Report figures come back keyed by column letter plus row number; for example "A3" fills
        ' Shihonkin of the row with Renban 3. A missing key is read through NullReplace.NDec.
        Dim ksKessanHokokushoLogicGW As New ZaiKsKessanHokokushoLogicGW

        Dim junSonekiFlg As Boolean

        'ヘッダー部分の処理
        Dim mKabunushiShihonDir As New Hashtable
        mKabunushiShihonDir = ksKessanHokokushoLogicGW.KabunushiShihonInnyo(UserContext, InputHolder.KessanKbn, InputHolder.FromOutputMonth, InputHolder.ToOutputMonth)

        '自己株式等を処理区分と判定するフラグを立てる
        junSonekiFlg = (ResultData.ZaiBasicInfoData.M_ZaiBasicInfo(0).KabunushiShihontoKeisanshoMakeKbn = "0")

        Dim Ghi_shihonkin As Decimal = 0, Ghi_shihonJunbikin As Decimal = 0, Ghi_SonotaShihonjoyokin As Decimal = 0
        Dim Ghi_RiekiJunbikin As Decimal = 0
        Dim Ghi_Tsumitatekin1 As Decimal = 0
        Dim Ghi_Tsumitatekin2 As Decimal = 0
        Dim Ghi_KurinobeRiekiJoyokin As Decimal = 0
        Dim Ghi_JikoKabusiki As Decimal = 0
        Dim Ghi_SonotaYukashokenHyokasagakukin As Decimal = 0
        Dim Ghi_KurinobeHedgeSonneki As Decimal = 0
        Dim Ghi_ShinkabuYoyakuken As Decimal = 0

        Dim ksKabunushiShihonRowArrayItem As ZaiKessanshoKabunushiData.M_ZaiKessanshoKabunushiRow
        For Each ksKabunushiShihonRowArrayItem In ResultData.ZaiKessanshoKabunushiData.M_ZaiKessanshoKabunushi.Rows
            Select Case ksKabunushiShihonRowArrayItem.Renban
                Case 1
                    ksKabunushiShihonRowArrayItem.Shihonkin = NullReplace.NDec(mKabunushiShihonDir("A1"))
                    ksKabunushiShihonRowArrayItem.ShihonJunbikin = NullReplace.NDec(mKabunushiShihonDir("B1"))
                    ksKabunushiShihonRowArrayItem.SonotaShihonjoyokin = NullReplace.NDec(mKabunushiShihonDir("C1"))
                    ksKabunushiShihonRowArrayItem.RiekiJunbikin = NullReplace.NDec(mKabunushiShihonDir("E1"))
                    ksKabunushiShihonRowArrayItem.Tsumitatekin1 = NullReplace.NDec(mKabunushiShihonDir("F1"))
                    ksKabunushiShihonRowArrayItem.Tsumitatekin2 = NullReplace.NDec(mKabunushiShihonDir("G1"))
                    ksKabunushiShihonRowArrayItem.KurinobeRiekiJoyokin = NullReplace.NDec(mKabunushiShihonDir("H1"))
                    ksKabunushiShihonRowArrayItem.JikoKabusiki = NullReplace.NDec(mKabunushiShihonDir("J1"))
                    ksKabunushiShihonRowArrayItem.SonotaYukashokenHyokasagakukin = NullReplace.NDec(mKabunushiShihonDir("L1"))
                    ksKabunushiShihonRowArrayItem.KurinobeHedgeSonneki = NullReplace.NDec(mKabunushiShihonDir("M1"))
                    ksKabunushiShihonRowArrayItem.ShinkabuYoyakuken = NullReplace.NDec(mKabunushiShihonDir("O1"))
                Case 3
                    ksKabunushiShihonRowArrayItem.Shihonkin = NullReplace.NDec(mKabunushiShihonDir("A3"))
                    ksKabunushiShihonRowArrayItem.ShihonJunbikin = NullReplace.NDec(mKabunushiShihonDir("B3"))
                Case 6
                    ksKabunushiShihonRowArrayItem.Shihonkin = NullReplace.NDec(mKabunushiShihonDir("A6"))
                    ksKabunushiShihonRowArrayItem.SonotaShihonjoyokin = NullReplace.NDec(mKabunushiShihonDir("C6"))
                Case 7
                    ksKabunushiShihonRowArrayItem.Shihonkin = NullReplace.NDec(mKabunushiShihonDir("A7"))
                    ksKabunushiShihonRowArrayItem.ShihonJunbikin = NullReplace.NDec(mKabunushiShihonDir("B7"))
                Case 8
                    ksKabunushiShihonRowArrayItem.ShihonJunbikin = NullReplace.NDec(mKabunushiShihonDir("B8"))
                    ksKabunushiShihonRowArrayItem.SonotaShihonjoyokin = NullReplace.NDec(mKabunushiShihonDir("C8"))
                Case 10
                    ksKabunushiShihonRowArrayItem.SonotaShihonjoyokin = NullReplace.NDec(mKabunushiShihonDir("C10"))
                    ksKabunushiShihonRowArrayItem.RiekiJunbikin = NullReplace.NDec(mKabunushiShihonDir("E10"))
                    ksKabunushiShihonRowArrayItem.KurinobeRiekiJoyokin = NullReplace.NDec(mKabunushiShihonDir("H10"))
                Case 11
                    ksKabunushiShihonRowArrayItem.Tsumitatekin1 = NullReplace.NDec(mKabunushiShihonDir("F11"))
                    ksKabunushiShihonRowArrayItem.Tsumitatekin2 = NullReplace.NDec(mKabunushiShihonDir("G11"))
                    ksKabunushiShihonRowArrayItem.KurinobeRiekiJoyokin = NullReplace.NDec(mKabunushiShihonDir("H11"))
                Case 15
                    ksKabunushiShihonRowArrayItem.KurinobeRiekiJoyokin = NullReplace.NDec(mKabunushiShihonDir("H15"))
                Case 17
                    ksKabunushiShihonRowArrayItem.JikoKabusiki = NullReplace.NDec(mKabunushiShihonDir("J17"))
                Case 18
                    ksKabunushiShihonRowArrayItem.SonotaShihonjoyokin = NullReplace.NDec(mKabunushiShihonDir("C18"))
                    ksKabunushiShihonRowArrayItem.JikoKabusiki = NullReplace.NDec(mKabunushiShihonDir("J18"))
                Case 20
                    ksKabunushiShihonRowArrayItem.JikoKabusiki = NullReplace.NDec(mKabunushiShihonDir("J20"))
                Case 21
                    ksKabunushiShihonRowArrayItem.SonotaYukashokenHyokasagakukin = NullReplace.NDec(mKabunushiShihonDir("L21"))
                    ksKabunushiShihonRowArrayItem.KurinobeHedgeSonneki = NullReplace.NDec(mKabunushiShihonDir("M21"))
                    ksKabunushiShihonRowArrayItem.ShinkabuYoyakuken = NullReplace.NDec(mKabunushiShihonDir("O21"))
                Case 23
                    ksKabunushiShihonRowArrayItem.Shihonkin = NullReplace.NDec(mKabunushiShihonDir("A23"))
                    ksKabunushiShihonRowArrayItem.ShihonJunbikin = NullReplace.NDec(mKabunushiShihonDir("B23"))
                    ksKabunushiShihonRowArrayItem.SonotaShihonjoyokin = NullReplace.NDec(mKabunushiShihonDir("C23"))
                    ksKabunushiShihonRowArrayItem.RiekiJunbikin = NullReplace.NDec(mKabunushiShihonDir("E23"))
                    ksKabunushiShihonRowArrayItem.Tsumitatekin1 = NullReplace.NDec(mKabunushiShihonDir("F23"))
                    ksKabunushiShihonRowArrayItem.Tsumitatekin2 = NullReplace.NDec(mKabunushiShihonDir("G23"))
                    ksKabunushiShihonRowArrayItem.KurinobeRiekiJoyokin = NullReplace.NDec(mKabunushiShihonDir("H23"))
                    ksKabunushiShihonRowArrayItem.JikoKabusiki = NullReplace.NDec(mKabunushiShihonDir("J23"))
                    ksKabunushiShihonRowArrayItem.SonotaYukashokenHyokasagakukin = NullReplace.NDec(mKabunushiShihonDir("L23"))
                    ksKabunushiShihonRowArrayItem.KurinobeHedgeSonneki = NullReplace.NDec(mKabunushiShihonDir("M23"))
                    ksKabunushiShihonRowArrayItem.ShinkabuYoyakuken = NullReplace.NDec(mKabunushiShihonDir("O23"))
            End Select

            ' Rows 2 to 21 are summed, while opening row 1, total row 22 and row 23 are not. Every
            ' running sum is clipped to plus or minus 9999999999999 by CutDecimal.
            If ksKabunushiShihonRowArrayItem.Renban > 1 AndAlso ksKabunushiShihonRowArrayItem.Renban < 22 Then
                Ghi_shihonkin = DecimalUtil.CutDecimal((Ghi_shihonkin + ksKabunushiShihonRowArrayItem.Shihonkin), 9999999999999D, -9999999999999D)
                Ghi_shihonJunbikin = DecimalUtil.CutDecimal(Ghi_shihonJunbikin + ksKabunushiShihonRowArrayItem.ShihonJunbikin, 9999999999999D, -9999999999999D)
                Ghi_SonotaShihonjoyokin = DecimalUtil.CutDecimal(Ghi_SonotaShihonjoyokin + ksKabunushiShihonRowArrayItem.SonotaShihonjoyokin, 9999999999999D, -9999999999999D)
                Ghi_RiekiJunbikin = DecimalUtil.CutDecimal(Ghi_RiekiJunbikin + ksKabunushiShihonRowArrayItem.RiekiJunbikin, 9999999999999D, -9999999999999D)
                Ghi_Tsumitatekin1 = DecimalUtil.CutDecimal(Ghi_Tsumitatekin1 + ksKabunushiShihonRowArrayItem.Tsumitatekin1, 9999999999999D, -9999999999999D)
                Ghi_Tsumitatekin2 = DecimalUtil.CutDecimal(Ghi_Tsumitatekin2 + ksKabunushiShihonRowArrayItem.Tsumitatekin2, 9999999999999D, -9999999999999D)
                Ghi_KurinobeRiekiJoyokin = DecimalUtil.CutDecimal(Ghi_KurinobeRiekiJoyokin + ksKabunushiShihonRowArrayItem.KurinobeRiekiJoyokin, 9999999999999D, -9999999999999D)
                Ghi_JikoKabusiki = DecimalUtil.CutDecimal(Ghi_JikoKabusiki + ksKabunushiShihonRowArrayItem.JikoKabusiki, 9999999999999D, -9999999999999D)
                Ghi_SonotaYukashokenHyokasagakukin = DecimalUtil.CutDecimal(Ghi_SonotaYukashokenHyokasagakukin + ksKabunushiShihonRowArrayItem.SonotaYukashokenHyokasagakukin, 9999999999999D, -9999999999999D)
                Ghi_KurinobeHedgeSonneki = DecimalUtil.CutDecimal(Ghi_KurinobeHedgeSonneki + ksKabunushiShihonRowArrayItem.KurinobeHedgeSonneki, 9999999999999D, -9999999999999D)
                Ghi_ShinkabuYoyakuken = DecimalUtil.CutDecimal(Ghi_ShinkabuYoyakuken + ksKabunushiShihonRowArrayItem.ShinkabuYoyakuken, 9999999999999D, -9999999999999D)
            End If
        Next

        Dim ksKabunushiShihonTotalRowArray() As ZaiKessanshoKabunushiData.M_ZaiKessanshoKabunushiRow
        ' The total row with Renban 22 must exist, since its first match is written without a
        ' check.
        ksKabunushiShihonTotalRowArray = CType(ResultData.ZaiKessanshoKabunushiData.M_ZaiKessanshoKabunushi.Select("Renban=22"), ZaiKessanshoKabunushiData.M_ZaiKessanshoKabunushiRow())

        ksKabunushiShihonTotalRowArray(0).Shihonkin = Ghi_shihonkin
        ksKabunushiShihonTotalRowArray(0).ShihonJunbikin = Ghi_shihonJunbikin
        ksKabunushiShihonTotalRowArray(0).SonotaShihonjoyokin = Ghi_SonotaShihonjoyokin
        ksKabunushiShihonTotalRowArray(0).RiekiJunbikin = Ghi_RiekiJunbikin
        ksKabunushiShihonTotalRowArray(0).Tsumitatekin1 = Ghi_Tsumitatekin1
        ksKabunushiShihonTotalRowArray(0).Tsumitatekin2 = Ghi_Tsumitatekin2
        ksKabunushiShihonTotalRowArray(0).KurinobeRiekiJoyokin = Ghi_KurinobeRiekiJoyokin
        ksKabunushiShihonTotalRowArray(0).JikoKabusiki = Ghi_JikoKabusiki
        ksKabunushiShihonTotalRowArray(0).SonotaYukashokenHyokasagakukin = Ghi_SonotaYukashokenHyokasagakukin
        ksKabunushiShihonTotalRowArray(0).KurinobeHedgeSonneki = Ghi_KurinobeHedgeSonneki
        ksKabunushiShihonTotalRowArray(0).ShinkabuYoyakuken = Ghi_ShinkabuYoyakuken

        ' Derived totals are recalculated for every row, including the total row just filled, so
        ' they always match the columns set above.
        For Each ksKabunushiShihonRowArrayItem In ResultData.ZaiKessanshoKabunushiData.M_ZaiKessanshoKabunushi.Rows
            ' 資本金等合計 
            ksKabunushiShihonRowArrayItem.ShihonjoyokinGokei = DecimalUtil.CutDecimal(ksKabunushiShihonRowArrayItem.ShihonJunbikin + _
                                    ksKabunushiShihonRowArrayItem.SonotaShihonjoyokin, 9999999999999D, -9999999999999D)
            ' 利益剰余金等合計
            ksKabunushiShihonRowArrayItem.RiekiJoyokinGokei = DecimalUtil.CutDecimal(ksKabunushiShihonRowArrayItem.RiekiJunbikin + _
                                    ksKabunushiShihonRowArrayItem.Tsumitatekin1 + _
                                    ksKabunushiShihonRowArrayItem.Tsumitatekin2 + _
                                    ksKabunushiShihonRowArrayItem.KurinobeRiekiJoyokin, 9999999999999D, -9999999999999D)
            ' 株主資本合計 
            ksKabunushiShihonRowArrayItem.KabunushiShihonGokei = DecimalUtil.CutDecimal(ksKabunushiShihonRowArrayItem.Shihonkin + _
                                    ksKabunushiShihonRowArrayItem.ShihonJunbikin + _
                                    ksKabunushiShihonRowArrayItem.SonotaShihonjoyokin + _
                                    ksKabunushiShihonRowArrayItem.RiekiJunbikin + _
                                    ksKabunushiShihonRowArrayItem.Tsumitatekin1 + _
                                    ksKabunushiShihonRowArrayItem.Tsumitatekin2 + _
                                    ksKabunushiShihonRowArrayItem.KurinobeRiekiJoyokin + _
                                    If(junSonekiFlg, ksKabunushiShihonRowArrayItem.JikoKabusiki, 0D), 9999999999999D, -9999999999999D)
            ' 評価・換算差額等合計
            ksKabunushiShihonRowArrayItem.HyokaKansanSagakutoGokei = DecimalUtil.CutDecimal(ksKabunushiShihonRowArrayItem.SonotaYukashokenHyokasagakukin + _
                                        ksKabunushiShihonRowArrayItem.KurinobeHedgeSonneki, 9999999999999D, -9999999999999D)
            ' 純資産の部合計（負債及び純資産の部計)
            ksKabunushiShihonRowArrayItem.JunShisanGokei = DecimalUtil.CutDecimal(ksKabunushiShihonRowArrayItem.KabunushiShihonGokei + _
                                        ksKabunushiShihonRowArrayItem.HyokaKansanSagakutoGokei + _
                                        If(junSonekiFlg, ksKabunushiShihonRowArrayItem.ShinkabuYoyakuken, 0D), 9999999999999D, -9999999999999D)
        Next
        ' The table of report figures is only needed for this fill, so it is cleared once the rows
        ' are written.
        mKabunushiShihonDir.Clear()
    End Sub

    ''' <summary>
    ''' 利益金処分項目の名称を返す
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Default Friend ReadOnly Property NameValue(ByVal Column As RiekiKomokuName) As Object
        Get
            ' Used as the default property, as in Me(RiekiKomokuName.SihonJoyokinName). Exactly
            ' one row must match the item ID; otherwise an empty string comes back. Comparative
            ' mode returns the comparative column name.
            Dim rows As ZaiKessanshoRiekikinShobunNameData.M_ZaiKessanshoRiekikinShobunNameRow() = GetRiekikinShobunNameRow(Column)
            If rows.Length = 1 Then
                If (InputHolder.FormKbn = DispHikakuKessansho) Then
                    Return rows(0).NHikakuColumnName
                Else
                    Return rows(0).NColumnName
                End If
            End If
            Return String.Empty
        End Get
    End Property

    Private Function GetRiekikinShobunNameRow(ByVal Column As RiekiKomokuName) As ZaiKessanshoRiekikinShobunNameData.M_ZaiKessanshoRiekikinShobunNameRow()
        ' The enum value is cast to its integer and used as the KomokuID filter, for example
        ' "KomokuID=3".
        Return CType(ResultData.ZaiKessanshoRiekikinShobunNameData.M_ZaiKessanshoRiekikinShobunName.Select(String.Format("KomokuID={0}", CInt(Column))), ZaiKessanshoRiekikinShobunNameData.M_ZaiKessanshoRiekikinShobunNameRow())
    End Function

#End Region

End Class
