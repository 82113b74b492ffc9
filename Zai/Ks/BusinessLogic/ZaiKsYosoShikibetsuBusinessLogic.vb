' Maps element-identification IDs (YosoShikibetsuId member names as text) to YosoKbn codes through
' a master table loaded once in the constructor, then uses those codes to read balances from
' statement and account-balance DataSets. The public checks write results onto the
' ZaiKsKessanshoResultData they are given and return that same object: they set HonShitenFlag, set
' TokiErrFlag, or append one balance-check row per call. Item balances are looked up with kamoku
' kbn Kamoku ("0") and totals with Goukei ("1"), while month-indexed balances go through
' GetKamokuKessanAriZandaka. The constructor must have loaded the master before any lookup, since
' every YosoKbn lookup reads that field.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Const
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.Text
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 各種要素識別情報取得クラス
''' </summary>
<ClassVersionAttribute("1.8.60")> _
Public Class ZaiKsYosoShikibetsuBusinessLogic
    Inherits BusinessLogicBase
#Region "定数定義"
    ''' <summary>
    ''' 区分 科目
    ''' </summary>
    ''' <remarks></remarks>
    Public Const Kamoku As String = "0"
    ''' <summary>
    ''' 区分 計
    ''' </summary>
    ''' <remarks></remarks>
    Public Const Goukei As String = "1"

    ''' <summary>
    ''' 区分 1:固定資産圧縮額
    ''' </summary>
    ''' <remarks></remarks>
    Public Const YosoKbnKoteiShisanAsshukuGaku As String = "1"
    ''' <summary>
    ''' 区分 2:減価償却累計額
    ''' </summary>
    ''' <remarks></remarks>
    Public Const YosoKbnGenkaShokyakuRuikeiGaku As String = "2"
    ''' <summary>
    ''' 区分 3:減損損失累計額
    ''' </summary>
    ''' <remarks></remarks>
    Public Const YosoKbnGensonSonshitsuRuikeiGaku As String = "3"
    ''' <summary>
    ''' 区分 6:貸倒引当金
    ''' </summary>
    ''' <remarks></remarks>
    Public Const YosoKbnKashidaoreHikiateKin As String = "6"
    ''' <summary>
    ''' 区分 5:徴収不能引当金
    ''' </summary>
    ''' <remarks></remarks>
    Public Const YosoKbnChoshuFunoHikiateKin As String = "5"

#End Region

#Region "列挙型定義"

    ''' <summary>
    ''' 要素識別ID
    ''' コードアクセス用のText値は、必要に応じて[要素識別ID].ToString()のように参照する。
    ''' </summary>
    Public Enum YosoShikibetsuId As Integer
        ''' <summary>0:受取手形(割引手形)対象歴年上の決算書(1表)</summary>
        WaribikiTegata = 0

        ''' <summary>1:関係会社受取手形(関係会社割引)</summary>
        KankeigaishaWaribikiTegata = 1

        ''' <summary>2:受取手形(裏書手形)歴年上の決算書(1表)</summary>
        UragakiTegata = 2

        ''' <summary>3:関係会社受取手形(関係会社裏書手形)歴年上の決算書(1表)</summary>
        KankeigaishaUragakiTegata = 3

        ''' <summary>4:本支店勘定</summary>
        HonshitenKanjo = 4

        ''' <summary>5:資産総計</summary>
        Shisan = 5

        ''' <summary>6:負債純資産総計</summary>
        Fusaijunsisan = 6

        ''' <summary>7:当期純損益利益金又は当期純損益損失金の額</summary>
        TokiJunsoneki = 7

        ''' <summary>8:現金預金(範囲)</summary>
        RangeGenkinYokin = 8

        ''' <summary>9:現金預金</summary>
        GenkinYokin = 9

        ''' <summary>10:現金</summary>
        Genkin = 10

        ''' <summary>11:当座預金</summary>
        TozaYokin = 11

        ''' <summary>12:普通預金</summary>
        FutsuuYokin = 12

        ''' <summary>13:その他預金</summary>
        SonotaYokin = 13

        ''' <summary>14:定期預金</summary>
        TeikiseiYokin = 14

        ''' <summary>15:(貸借対照表)現金預金流動資産(範囲)</summary>
        RangeRyudoShisan = 15

        ''' <summary>16:(貸借対照表)現金預金固定資産期末(範囲)</summary>
        RangeKoteiShisan = 16

        ''' <summary>17:貸倒れによる流動資産減少額</summary>
        KashidaoreRyudoShisan = 17

        ''' <summary>18:貸倒れによる固定資産減少額</summary>
        KashidaoreKoteiShisan = 18

        ''' <summary>19:徴収不能の流動資産に係る控除科目による控除額</summary>
        ChoshufunoRyudoShisan = 19

        ''' <summary>20:適用特例額一括償却資産の必要経費算入額の計算に関する明細書1</summary>
        IkkatsuGensonsonshitsuRuikei = 20

        ''' <summary>21:適用特例額一括償却資産の必要経費算入額の計算に関する明細書2</summary>
        IkkatsuGenkaShokyakuRuikei = 21

        ''' <summary>22:受取手形</summary>
        Uketoritegata = 22

        ''' <summary>23:関係会社受取手形</summary>
        KankeigaishaUketoriTegata = 23

        ''' <summary>24:繰延ヘッジ損益に係る繰延税金資産の額に反映されている現金預金(範囲)</summary>
        KurinobeZeikinShisan = 24

        ''' <summary>25:繰延ヘッジ損益に係る繰延税金負債の額に反映されている現金預金(範囲)</summary>
        KurinobeZeikinFusai = 25

        ''' <summary>26:長期繰延ヘッジ損益に係る繰延税金資産の額に反映されている現金預金(範囲)</summary>
        ChokiKurinobeZeikinShisan = 26

        ''' <summary>27:長期繰延ヘッジ損益に係る繰延税金負債の額に反映されている現金預金(範囲)</summary>
        ChokiKurinobeZeikinFusai = 27

        ''' <summary>28:法人税、住民税及び事業税の税引後当期純利益金額に費用計上した金額(範囲)</summary>
        RangeHojinzeito = 28

        ''' <summary>29:損益調整</summary>
        SonnekiChosei = 29

        ''' <summary>30:損益調整(範囲)</summary>
        RangeSonnekiChosei = 30

        ''' <summary>31:A-B-C</summary>
        UriageSoSoneki = 31

        ''' <summary>32:A-B-C-D</summary>
        UchiTokiJunSoneki = 32

        ''' <summary>33:計算に影響のない情報（期首科目残高から削除する科目）</summary>
        RangeKessanJunShisanKanjoDel = 33
        ''' <summary>34:計算に影響のない情報（表示から削除する科目）</summary>
        RangeKessanJunShisanHokokuDel = 34
        ''' <summary>35:計算に影響のない情報（内部設定）</summary>
        RangeKessanJunShisanSetting = 35
        ''' <summary>36:計算に影響のない情報（SPメニューへの表示対象）</summary>
        RangeKessanJunShisanKanjoSP = 36

        ''' <summary>
        ''' 37:財務諸表（税抜）との比較（貸対）
        ''' 【内部貸借対照表用】
        ''' </summary>
        RangeKessanJunShisanHikaku = 37

        ''' <summary>38:当期製造原価</summary>
        TokiSeizoGenka = 38
        ''' <summary>39:純売上計</summary>
        JunUriageKei = 39
        ''' <summary>40:純売上</summary>
        JunUriage = 40


    End Enum

    ''' <summary>
    ''' バランスエラー区分
    ''' </summary>
    ''' <remarks></remarks>
    Public Enum BalanceErrorKbn As Integer
        ''' <summary>バランスエラーなし</summary>
        ErrorNashi = 0
        ''' <summary>バランスエラーあり</summary>
        ErrorAri = 1

    End Enum

#End Region

#Region "メンバー変数"
    ''' <summary>
    ''' ユーザーコンテキスト情報
    ''' </summary>
    Private m_userContext As UserContextData = Nothing

    ''' <summary>
    ''' Master rows that map a YosoShikibetsuID and KamokuKbn pair to a YosoKbn; filled only in the
    ''' constructor and read by GetYosoKbn and GetYosoKbnArray without a null check.
    ''' </summary>
    Private m_YosoShikibetsuDs As ZaiYosoShikibetsuData = Nothing

#End Region

#Region "プロパティ"
    ''' <summary>
    ''' ユーザーコンテキストのプロパティ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected ReadOnly Property UserContext() As UserContextData
        Get
            Return m_userContext
        End Get
    End Property

    ''' <summary>
    ''' 要素識別データディクショナリ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property YosoSikibetsuDs() As ZaiYosoShikibetsuData
        Get
            ' Nothing when the constructor's query returned something other than a
            ' ZaiYosoShikibetsuData.
            Return m_YosoShikibetsuDs
        End Get
    End Property

#End Region

#Region "コンストラクタ"
    ''' <summary>
    ''' 公開コンストラクタ
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <remarks></remarks>
    Public Sub New(ByVal userContext As UserContextData)
        ' On a new instance the field is still Nothing, so the master is queried once per
        ' construction, keyed by the office ID and the client's internal ID from the supplied
        ' context.
        If m_YosoShikibetsuDs Is Nothing Then
            Dim ds As DataSet
            Dim dac As New ZaiYosoShikibetsuDac
            ds = dac.SelectInfo(userContext.JimushoID, _
                                              userContext.Komonsaki.NaibuID, _
                                              Nothing, Nothing, 0)
            ' The TypeOf test guards the cast: if the data-access call returns another DataSet
            ' type, the field stays Nothing and any later YosoKbn lookup fails when it
            ' dereferences it.
            If TypeOf (ds) Is ZaiYosoShikibetsuData Then
                m_YosoShikibetsuDs = CType(ds, ZaiYosoShikibetsuData)
            End If
        End If

        ' Stored after the master load; CheckTokiJunsoneki and both CheckBalanceError overloads
        ' read it through the UserContext property for their own queries and the month lookup.
        m_userContext = userContext
    End Sub

#End Region

#Region "検索処理（税理士法人仕様追加）"


#Region "(内部帳票用で使用)貸借対照表の本支店勘定チェック処理"
    ''' <summary>(内部帳票用で使用)貸借対照表の本支店勘定チェック処理</summary>
    ''' <param name="kessandata"></param>
    ''' <param name="ds"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function CheckHonshitenKanjoZandak(ByVal kessandata As ZaiKsKessanshoResultData, ByVal ds As CZaiKessanshoZandakaData) As ZaiKsKessanshoResultData
        ' Uses the item-level (Kamoku) code for the branch-account element. Any non-zero balance,
        ' positive or negative, sets the flag, while a missing row reads as zero and clears it.
        Dim honnshitennkanjo As Decimal = GetZandaka(ds, YosoShikibetsuId.HonshitenKanjo.ToString)

        If honnshitennkanjo = 0 Then
            kessandata.HonShitenFlag = False
        Else
            kessandata.HonShitenFlag = True
        End If
        Return kessandata
    End Function
#End Region

#Region "貸借対照表の本支店勘定チェック処理"
    ''' <summary>
    ''' 貸借対照表の本支店勘定チェック処理
    ''' </summary>
    ''' <param name="kessandata">貸借対照表処理対象データ</param>
    ''' <param name="tokiZandaka">貸借対照表(当期)処理対象データDataTable</param>
    ''' <param name="zenkiZandaka">貸借対照表(前期)処理対象データDataTable</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function CheckHonshitenKanjoZandak(ByVal kessandata As ZaiKsKessanshoResultData, ByVal tokiZandaka As CZaiKessanshoZandakaData, ByVal zenkiZandaka As CZaiKessanshoZandakaData) As ZaiKsKessanshoResultData

        'チェック処理
        Dim honnshitennkanjo_Toki As Decimal = GetZandaka(tokiZandaka, YosoShikibetsuId.HonshitenKanjo.ToString)
        ' The prior-period balance is read with the same item-level lookup as the current one.
        Dim honnshitennkanjo_Zenki As Decimal = GetZandaka(zenkiZandaka, YosoShikibetsuId.HonshitenKanjo.ToString)


        ' Either period is enough. For example, current 0 and prior 500 gives True, and only both
        ' zero gives False.
        If honnshitennkanjo_Toki <> 0 OrElse honnshitennkanjo_Zenki <> 0 Then
            kessandata.HonShitenFlag = True
        Else
            kessandata.HonShitenFlag = False
        End If
        Return kessandata
    End Function
#End Region

#Region "貸借対照表のバランスエラー情報チェック処理"
    ''' <summary>
    ''' 当期残高の貸借対照表のバランスエラー情報チェック処理
    ''' ・比較の対象は、資産総計と負債純資産総計
    ''' </summary>
    ''' <param name="kessandata">貸借対照表処理対象データ</param>
    ''' <param name="ds">貸借対照表(当期)処理対象データDataTable</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function CheckBalanceError(ByVal kessandata As ZaiKsKessanshoResultData, ByVal ds As CZaiKessanshoZandakaData) As ZaiKsKessanshoResultData
        ' Created lazily, so successive calls on the same result object append rows to one table
        ' instead of replacing it.
        If kessandata.ZaiBalanceCheckDS Is Nothing Then
            Dim csv As New CZaiBalanceCheckData
            kessandata.ZaiBalanceCheckDS = csv
        End If
        'チェック処理
        Dim shisantokizandaka As Decimal = GetGokeiZandaka(ds, YosoShikibetsuId.Shisan.ToString)
        ' Both figures are totals (Goukei code). A missing total row counts as zero, so two
        ' missing totals compare equal and report no error.
        Dim fusaijunsisantokizandaka As Decimal = GetGokeiZandaka(ds, YosoShikibetsuId.Fusaijunsisan.ToString)

        ' Positive when assets exceed liabilities plus net assets. For example, 1,000,000 −
        ' 999,999 = 1 is stored as Sagaku2.
        Dim sa As Decimal = shisantokizandaka - fusaijunsisantokizandaka


        Dim row As CZaiBalanceCheckData.C_ZaiBalanceCheckRow = _
            CType(kessandata.ZaiBalanceCheckDS.C_ZaiBalanceCheck.NewC_ZaiBalanceCheckRow, _
                                CZaiBalanceCheckData.C_ZaiBalanceCheckRow)

        ' Exact Decimal comparison with no tolerance, so a difference of 1 already gives ErrorAri.
        If shisantokizandaka = fusaijunsisantokizandaka Then
            row.BalanceErrorKbn = BalanceErrorKbn.ErrorNashi
        Else
            row.BalanceErrorKbn = BalanceErrorKbn.ErrorAri
        End If
        row.Shisannobu2 = shisantokizandaka
        row.FusaiJunshisannobu2 = fusaijunsisantokizandaka
        ' In the single-period form the current figures go in the "2" columns and the prior-period
        ' "1" columns are zeroed; Sagaku1 is not assigned here.
        row.Shisannobu1 = Decimal.Zero
        row.FusaiJunshisannobu1 = Decimal.Zero
        row.Sagaku2 = sa
        ' Converts kessandata.ToTsukisu to a calendar month for the current period (kikbn 1).
        ' ConvertTsukisuToTsuki throws Pap05Exception when no row has that Tsukisu, and the
        ' prepared row is then never added.
        Dim calc As ZaiKsTsukisuCalcLogic = New ZaiKsTsukisuCalcLogic
        Dim tsuki As Integer = 0

        'TO:月数から月を取得
        tsuki = calc.ConvertTsukisuToTsuki(Me.UserContext, _
                                                           kessandata.ToTsukisu, _
                                                           1)

        row.Tsuki = tsuki
        ' The add comes last, so a failed month lookup leaves the balance-check table unchanged.
        kessandata.ZaiBalanceCheckDS.C_ZaiBalanceCheck.AddC_ZaiBalanceCheckRow(row)

        Return kessandata
    End Function

    ''' <summary>
    ''' 貸借対照表のバランスエラー情報チェック処理
    ''' </summary>
    ''' <param name="kessandata">貸借対照表処理対象データ</param>
    ''' <param name="tokiZandaka">貸借対照表(当期)処理対象データDataTable</param>
    ''' <param name="zenkiZandaka">貸借対照表(前期)処理対象データDataTable</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function CheckBalanceError(ByVal kessandata As ZaiKsKessanshoResultData, ByVal tokiZandaka As CZaiKessanshoZandakaData, ByVal zenkiZandaka As CZaiKessanshoZandakaData) As ZaiKsKessanshoResultData
        ' Same lazy creation as the single-period overload, so both overloads can add rows to one
        ' table.
        If kessandata.ZaiBalanceCheckDS Is Nothing Then
            Dim csv As New CZaiBalanceCheckData
            kessandata.ZaiBalanceCheckDS = csv
        End If
        'チェック処理
        Dim shisantokitokizandaka As Decimal = GetGokeiZandaka(tokiZandaka, YosoShikibetsuId.Shisan.ToString)
        ' The current and prior totals are read from separate DataSets with the same Goukei
        ' lookup.
        Dim shisantokizenkizandaka As Decimal = GetGokeiZandaka(zenkiZandaka, YosoShikibetsuId.Shisan.ToString)

        Dim fusaijunsisantokitokizandaka As Decimal = GetGokeiZandaka(tokiZandaka, YosoShikibetsuId.Fusaijunsisan.ToString)
        Dim fusaijunsisantokizenkiZandaka As Decimal = GetGokeiZandaka(zenkiZandaka, YosoShikibetsuId.Fusaijunsisan.ToString)


        ' Each difference is assets minus liabilities-plus-net-assets for its own period.
        Dim satoki As Decimal = shisantokitokizandaka - fusaijunsisantokitokizandaka
        ' For example, a balanced current period and a prior period 300 over give Sagaku2 = 0 and
        ' Sagaku1 = 300.
        Dim zenkisa As Decimal = shisantokizenkizandaka - fusaijunsisantokizenkiZandaka


        Dim row As CZaiBalanceCheckData.C_ZaiBalanceCheckRow = _
            CType(kessandata.ZaiBalanceCheckDS.C_ZaiBalanceCheck.NewC_ZaiBalanceCheckRow, _
                                CZaiBalanceCheckData.C_ZaiBalanceCheckRow)


        ' An imbalance in either period marks the row ErrorAri; only both periods balanced gives
        ' ErrorNashi.
        If shisantokitokizandaka <> fusaijunsisantokitokizandaka OrElse shisantokizenkizandaka <> fusaijunsisantokizenkiZandaka Then
            row.BalanceErrorKbn = BalanceErrorKbn.ErrorAri
        Else
            row.BalanceErrorKbn = BalanceErrorKbn.ErrorNashi

        End If

        row.Shisannobu2 = shisantokitokizandaka
        row.FusaiJunshisannobu2 = fusaijunsisantokitokizandaka
        row.Shisannobu1 = shisantokizenkizandaka
        row.FusaiJunshisannobu1 = fusaijunsisantokizenkiZandaka
        row.Sagaku2 = satoki
        row.Sagaku1 = zenkisa

        ' The month is resolved for the current period (kikbn 1) even though both periods are
        ' checked, and a missing Tsukisu again throws before the row is added.
        Dim calc As ZaiKsTsukisuCalcLogic = New ZaiKsTsukisuCalcLogic
        Dim tsuki As Integer = 0

        'TO:月数から月を取得
        tsuki = calc.ConvertTsukisuToTsuki(Me.UserContext, _
                                                           kessandata.ToTsukisu, _
                                                           1)

        row.Tsuki = tsuki
        kessandata.ZaiBalanceCheckDS.C_ZaiBalanceCheck.AddC_ZaiBalanceCheckRow(row)

        Return kessandata
    End Function
#End Region

#Region "貸借対照表の当期純損益毎期チェック処理"
    ''' <summary>
    ''' 決算書、計画書の当期純損益毎期チェック処理
    ''' ・残高マスタの「当期純損益利益金又は当期純損益損失金の額」が特殊マスタの「当期純損益」と相違するか
    ''' </summary>
    ''' <param name="kessandata">決算書・計画書処理対象データ</param>
    ''' <param name="ds">貸借対照表(当期)処理対象データDataTable</param>
    ''' <returns>ZaiKsKessanshoResultData</returns>
    ''' <remarks></remarks>
    Public Function CheckTokiJunsoneki(ByVal kessandata As ZaiKsKessanshoResultData, ByVal ds As CZaiKessanshoZandakaData) As ZaiKsKessanshoResultData

        'チェック処理
        Dim junsonekitokizandaka As Decimal = GetGokeiZandaka(ds, YosoShikibetsuId.TokiJunsoneki.ToString)

        ' Loads the ZaiKessanshoKabunushi master for the same office and client taken from the
        ' stored context.
        Dim zaikyakudac As New ZaiKessanshoKabunushiDac

        ' CType expects SelectInfo to hand back the typed ZaiKessanshoKabunushiData; the filter
        ' keeps only Renban 15 rows.
        Dim zaikyakuds As ZaiKessanshoKabunushiData = CType(zaikyakudac.SelectInfo(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiKessanshoKabunushiData)
        Dim rows As ZaiKessanshoKabunushiData.M_ZaiKessanshoKabunushiRow() = _
       CType(zaikyakuds.M_ZaiKessanshoKabunushi.Select("Renban = 15"), _
             ZaiKessanshoKabunushiData.M_ZaiKessanshoKabunushiRow())

        '一致チェック
        If rows.Length = 1 Then
            ' Compares that row's KurinobeRiekiJoyokin with the TokiJunsoneki total. When zero or
            ' several rows have Renban 15 this block is skipped and TokiErrFlag keeps whatever
            ' value it already had.
            If rows(0).KurinobeRiekiJoyokin = junsonekitokizandaka Then
                kessandata.TokiErrFlag = False
            Else
                kessandata.TokiErrFlag = True
            End If

        End If

        Return kessandata
    End Function

#End Region

#Region "脚注金額取得処理"

    ''' <summary>
    '''脚注金額取得処理（割引手形）
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetKyakuchuKingaku1(ByVal ds As CZaiKamokuZandakaData, ByVal outputtsukisu As Integer) As Decimal
        ' Each part is the month-indexed balance of the first account row for its YosoKbn, and a
        ' missing row counts as zero. For example, 200 + 50 gives 250.
        Dim waribikitegata As Decimal = GetZandakaFromKamokuZandaka(ds, YosoShikibetsuId.WaribikiTegata.ToString, outputtsukisu)
        Dim kankeiwaribikitegata As Decimal = GetZandakaFromKamokuZandaka(ds, YosoShikibetsuId.KankeigaishaWaribikiTegata.ToString, outputtsukisu)

        Dim kyakuchu As Decimal = waribikitegata + kankeiwaribikitegata

        Return kyakuchu
    End Function

    ''' <summary>
    '''脚注金額取得処理（裏書手形）
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetKyakuchuKingaku2(ByVal ds As CZaiKamokuZandakaData, ByVal outputtsukisu As Integer) As Decimal
        ' Same pattern as GetKyakuchuKingaku1, using the UragakiTegata and
        ' KankeigaishaUragakiTegata elements.
        Dim uragakitegata As Decimal = GetZandakaFromKamokuZandaka(ds, YosoShikibetsuId.UragakiTegata.ToString, outputtsukisu)
        Dim kankeiuragakitegata As Decimal = GetZandakaFromKamokuZandaka(ds, YosoShikibetsuId.KankeigaishaUragakiTegata.ToString, outputtsukisu)

        Dim kyakuchu As Decimal = uragakitegata + kankeiuragakitegata

        Return kyakuchu
    End Function
#End Region

#End Region

#Region "Privateメソッド"

    ''' <summary>
    ''' 決算書残高取得処理（科目）
    ''' </summary>
    ''' <param name="yosoShikibetsuId">要素識別ID</param>
    ''' <returns>決算書残高</returns>
    ''' <remarks></remarks>
    Private Function GetZandaka(ByVal ds As CZaiKessanshoZandakaData, ByVal yosoShikibetsuId As String) As Decimal

        ' yosoShikibetsuId arrives as an enum member name, because callers use ToString;
        ' HonshitenKanjo becomes 'HonshitenKanjo', not '4'. That name is matched against the
        ' master's YosoShikibetsuID column.
        Dim wheresb As New StringBuilder("YosoKbn = '")
        wheresb.Append(GetYosoKbn(yosoShikibetsuId, Kamoku))
        wheresb.Append("'")
        Dim rows As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow() = _
            CType(ds.C_ZaiKessanshoZandaka.Select(wheresb.ToString()), _
                  CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow())
        ' Integer-to-Boolean conversion: any non-zero count is True. When several rows share the
        ' YosoKbn only the first one is used; no match returns zero.
        If rows.Length Then
            Return rows(0).Zandaka
        Else
            Return Decimal.Zero
        End If
    End Function

    ''' <summary>
    ''' 科目残高から指定月数の残高を取得する処理
    ''' </summary>
    ''' <param name="yosoShikibetsuId">要素識別ID</param>
    ''' <returns>科目残高</returns>
    ''' <remarks></remarks>
    Private Function GetZandakaFromKamokuZandaka(ByVal ds As CZaiKamokuZandakaData, ByVal yosoShikibetsuId As String, ByVal outputtsukisu As Integer) As Decimal

        ' Same YosoKbn resolution as GetZandaka with the Kamoku code, but against the
        ' account-balance table, which holds one column per month.
        Dim wheresb As New StringBuilder("YosoKbn = '")
        wheresb.Append(GetYosoKbn(yosoShikibetsuId, Kamoku))
        wheresb.Append("'")
        Dim rows As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow() = _
            CType(ds.C_ZaiKamokuZandaka.Select(wheresb.ToString()), _
                  CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        If rows.Length Then

            ' Passes the month index through; values outside 0–13 yield zero in
            ' GetKamokuKessanAriZandaka.
            Return GetKamokuKessanAriZandaka(rows(0), outputtsukisu)
        Else
            Return Decimal.Zero
        End If
    End Function

    ''' <summary>
    ''' 要素識別ID、科目区分からその要素区分を返す
    ''' </summary>
    ''' <param name="yosoShikibetsuId">要素識別ID</param>
    ''' <param name="kamokuKbn">科目区分</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetYosoKbn(ByVal yosoShikibetsuId As String, ByVal kamokuKbn As String) As String
        'マスタ検索
        Dim sb As New StringBuilder("YosoShikibetsuID = '")
        ' Matches on both the element name and the kamoku kbn, so the same element can map to
        ' different YosoKbn codes for item and total.
        sb.Append(yosoShikibetsuId)
        sb.Append("' AND KamokuKbn = '")
        sb.Append(kamokuKbn)
        sb.Append("'")

        Dim rows As ZaiYosoShikibetsuData.M_ZaiYosoShikibetsuRow() = _
            CType(m_YosoShikibetsuDs.M_ZaiYosoShikibetsu.Select(sb.ToString), ZaiYosoShikibetsuData.M_ZaiYosoShikibetsuRow())
        'リターン設定
        Dim ret As String = String.Empty

        ' Nothing for Integer is 0, so this tests for a non-zero row count. No match returns
        ' String.Empty, and several matches return the first row's YosoKbn.
        If rows.Length <> Nothing Then
            ret = rows(0).YosoKbn
        End If

        Return ret

    End Function

    ''' <summary>
    ''' 要素識別ID、科目区分からその要素区分を返す
    ''' </summary>
    ''' <param name="yosoShikibetsuId">要素識別ID</param>
    ''' <param name="kamokuKbn">科目区分</param>
    '''<remarks>要素区分を返す。該当が複数の場合、配列として返す。</remarks>
    Public Function GetYosoKbnArray(ByVal yosoShikibetsuId As String, ByVal kamokuKbn As String) As String()
        'マスタ検索
        Dim readSb As New StringBuilder("YosoShikibetsuID = '")
        readSb.Append(yosoShikibetsuId)
        readSb.Append("' AND KamokuKbn = '")
        readSb.Append(kamokuKbn)
        readSb.Append("'")

        Dim datarows As ZaiYosoShikibetsuData.M_ZaiYosoShikibetsuRow() = _
            CType(m_YosoShikibetsuDs.M_ZaiYosoShikibetsu.Select(readSb.ToString), ZaiYosoShikibetsuData.M_ZaiYosoShikibetsuRow())
        Dim arlYosoKbn As New ArrayList
        ' Unlike GetYosoKbn, every matching row contributes its YosoKbn, duplicates included.
        If datarows.Length <> 0 Then
            For cnt As Integer = 0 To datarows.Length - 1
                arlYosoKbn.Add(datarows(cnt).YosoKbn)
            Next
        End If
        ' Starts as an empty array, so no match returns a zero-length array rather than Nothing.
        Dim result As String() = New String() {}
        If arlYosoKbn.ToArray.Length > 0 Then
            ' ToArray(GetType(String)) builds a typed String() array so the cast succeeds.
            result = CType(arlYosoKbn.ToArray(GetType(String)), String())
        End If
        Return result
    End Function

#End Region

#Region "計算書の内部科目から情報を取得、設定するメソッド"

    ''' <summary>
    ''' 科目残高から指定月数の残高を取得する
    ''' </summary>
    ''' <param name="row">科目残高レコード</param>
    ''' <returns>指定月数の残高</returns>
    ''' <remarks></remarks>
    Private Function GetKamokuKessanAriZandaka(ByVal row As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, ByVal tsukisu As Integer) As Decimal

        ' A tsukisu of 0 selects the opening balance (KishuZandaka), and 1–13 select
        ' Zandaka1–Zandaka13, so 13 returns Zandaka13. Any other value, such as 14 or −1, matches
        ' no Case, and the function returns the Decimal default, zero.
        Select Case tsukisu
            Case 0
                Return row.KishuZandaka
            Case 1
                Return row.Zandaka1
            Case 2
                Return row.Zandaka2
            Case 3
                Return row.Zandaka3
            Case 4
                Return row.Zandaka4
            Case 5
                Return row.Zandaka5
            Case 6
                Return row.Zandaka6
            Case 7
                Return row.Zandaka7
            Case 8
                Return row.Zandaka8
            Case 9
                Return row.Zandaka9
            Case 10
                Return row.Zandaka10
            Case 11
                Return row.Zandaka11
            Case 12
                Return row.Zandaka12
            Case 13
                Return row.Zandaka13
        End Select

    End Function

    ''' <summary>
    ''' 決算書残高取得処理（計）
    ''' </summary>
    ''' <param name="yosoShikibetsuId">要素識別ID</param>
    ''' <returns>決算書残高</returns>
    ''' <remarks></remarks>
    Private Function GetGokeiZandaka(ByVal ds As CZaiKessanshoZandakaData, ByVal yosoShikibetsuId As String) As Decimal
        ' Same lookup as GetZandaka but with the Goukei code, so it reads the element's total row
        ' instead of its item row.
        Dim wheresb As New StringBuilder("YosoKbn = '")
        wheresb.Append(GetYosoKbn(yosoShikibetsuId, Goukei))
        wheresb.Append("'")
        Dim rows As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow() = _
            CType(ds.C_ZaiKessanshoZandaka.Select(wheresb.ToString()), _
                  CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow())
        ' Returns zero when no total row matches; the first row is used when several do.
        If rows.Length = 0 Then
            Return Decimal.Zero
        Else
            Return rows(0).Zandaka
        End If
    End Function

#End Region

End Class
