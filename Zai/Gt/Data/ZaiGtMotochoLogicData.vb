' Carries one working record: processing and output codes, a data-present flag, a period code, and
' month and subsidiary ranges. It also holds several tax and business-type settings, a group of
' display switches, five references to related data objects, a set of internal IDs and element
' codes, and Decimal totals. The class does no work itself; each property only reads or writes its
' field. Whatever fills the IDs, settings and data objects must therefore do so before any code
' that reads them, and each total holds whatever was last assigned. Because it is Serializable,
' serializing an instance also serializes every data object it references, and that fails if any
' of them is of a non-serializable type.
Imports System
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

<Serializable()> _
<ClassVersion("1.0.2")> _
Public Class ZaiGtMotochoLogicData
    Inherits ResultData

#Region "Properties"
    ''' <summary>
    ''' 処理区分
    ''' </summary>
    Private m_SyoriKbn As Integer
    ''' <summary>
    ''' A bare Integer code with no range check; it reads 0 until assigned.
    ''' </summary>
    Public Property SyoriKbn() As Integer
        Get
            Return Me.m_SyoriKbn
        End Get
        Set(ByVal Value As Integer)
            Me.m_SyoriKbn = Value
        End Set
    End Property

    ''' <summary>
    ''' 出力区分
    ''' </summary>
    Private m_OutputKbn As Integer
    Public Property OutputKbn() As Integer
        Get
            Return Me.m_OutputKbn
        End Get
        Set(ByVal Value As Integer)
            Me.m_OutputKbn = Value
        End Set
    End Property

    ''' <summary>
    ''' データ有フラグ
    ''' </summary>
    Private m_DataFlg As Boolean
    ''' <summary>
    ''' False on a new instance. The class never sets it from the data objects below, so it becomes
    ''' True only when a caller assigns it.
    ''' </summary>
    Public Property DataFlg() As Boolean
        Get
            Return Me.m_DataFlg
        End Get
        Set(ByVal Value As Boolean)
            Me.m_DataFlg = Value
        End Set
    End Property

    ''' <summary>
    ''' 期区分
    ''' </summary>
    Private m_KiKbn As Integer
    Public Property KiKbn() As Integer
        Get
            Return Me.m_KiKbn
        End Get
        Set(ByVal Value As Integer)
            Me.m_KiKbn = Value
        End Set
    End Property

    ''' <summary>
    ''' 決算仕訳区分
    ''' </summary>
    Private m_KessanShiwakeKbn As Integer
    Public Property KessanShiwakeKbn() As Integer
        Get
            Return Me.m_KessanShiwakeKbn
        End Get
        Set(ByVal Value As Integer)
            Me.m_KessanShiwakeKbn = Value
        End Set
    End Property

    ''' <summary>
    ''' 月数(開始)
    ''' </summary>
    Private m_TsukisuuFrom As Integer
    ''' <summary>
    ''' A month range with no ordering check between TsukisuuFrom and TsukisuuTo. These fields are
    ''' separate from ZaiGtMotochoData's TsukiFrom and TsukiTo, so moving a range between the two
    ''' classes is a property-by-property copy.
    ''' </summary>
    Public Property TsukisuuFrom() As Integer
        Get
            Return Me.m_TsukisuuFrom
        End Get
        Set(ByVal Value As Integer)
            Me.m_TsukisuuFrom = Value
        End Set
    End Property

    ''' <summary>
    ''' 月数(終了)
    ''' </summary>
    Private m_TsukisuuTo As Integer
    Public Property TsukisuuTo() As Integer
        Get
            Return Me.m_TsukisuuTo
        End Get
        Set(ByVal Value As Integer)
            Me.m_TsukisuuTo = Value
        End Set
    End Property

    ''' <summary>
    ''' 補助範囲(開始)
    ''' </summary>
    Private m_HojoHanniFrom As String
    ''' <summary>
    ''' Subsidiary bounds are Strings, so their ordering depends on how the reading code compares
    ''' text, and "001" stays distinct from "1".
    ''' </summary>
    Public Property HojoHanniFrom() As String
        Get
            Return Me.m_HojoHanniFrom
        End Get
        Set(ByVal Value As String)
            Me.m_HojoHanniFrom = Value
        End Set
    End Property

    ''' <summary>
    ''' 補助範囲(終了)
    ''' </summary>
    Private m_HojoHanniTo As String
    Public Property HojoHanniTo() As String
        Get
            Return Me.m_HojoHanniTo
        End Get
        Set(ByVal Value As String)
            Me.m_HojoHanniTo = Value
        End Set
    End Property

    ''' <summary>
    ''' 免税・消費税計算区分
    ''' </summary>
    Private m_MenzeiShohizeiCalcKbn As Boolean
    ''' <summary>
    ''' A Boolean, whereas DirectDebitKbn, KazeiKbn and ShohizeiShoriHoho hold String values. Each
    ''' setting must therefore be tested in its own way: True/False here, a string comparison there.
    ''' </summary>
    Public Property MenzeiShohizeiCalcKbn() As Boolean
        Get
            Return Me.m_MenzeiShohizeiCalcKbn
        End Get
        Set(ByVal Value As Boolean)
            Me.m_MenzeiShohizeiCalcKbn = Value
        End Set
    End Property

    ''' <summary>
    ''' 口座振替区分
    ''' </summary>
    Private m_DirectDebitKbn As String
    Public Property DirectDebitKbn() As String
        Get
            Return Me.m_DirectDebitKbn
        End Get
        Set(ByVal Value As String)
            Me.m_DirectDebitKbn = Value
        End Set
    End Property

    ''' <summary>
    ''' 法人個人区分
    ''' </summary>
    Private m_HojinKojinKbn As Boolean
    ''' <summary>
    ''' Another Boolean setting, False on a new instance. No property links it to the tax settings
    ''' around it.
    ''' </summary>
    Public Property HojinKojinKbn() As Boolean
        Get
            Return Me.m_HojinKojinKbn
        End Get
        Set(ByVal Value As Boolean)
            Me.m_HojinKojinKbn = Value
        End Set
    End Property

    ''' <summary>
    ''' 課税区分
    ''' </summary>
    Private m_KazeiKbn As String
    Public Property KazeiKbn() As String
        Get
            Return Me.m_KazeiKbn
        End Get
        Set(ByVal Value As String)
            Me.m_KazeiKbn = Value
        End Set
    End Property

    ''' <summary>
    ''' 消費税処理方法
    ''' </summary>
    Private m_ShohizeiShoriHoho As String
    Public Property ShohizeiShoriHoho() As String
        Get
            Return Me.m_ShohizeiShoriHoho
        End Get
        Set(ByVal Value As String)
            Me.m_ShohizeiShoriHoho = Value
        End Set
    End Property

    ''' <summary>
    ''' 仕入控除按分区分
    ''' </summary>
    Private m_ShirekojoAnbunKbn As Boolean
    ''' <summary>
    ''' A Boolean defaulting to False. It is independent of ShohizeiShoriHoho; the class keeps no
    ''' rule tying the two together.
    ''' </summary>
    Public Property ShirekojoAnbunKbn() As Boolean
        Get
            Return Me.m_ShirekojoAnbunKbn
        End Get
        Set(ByVal Value As Boolean)
            Me.m_ShirekojoAnbunKbn = Value
        End Set
    End Property

#Region "元帳振分メニュー設定情報"

    ''' <summary>
    ''' 累計行表示区分
    ''' </summary>
    Private m_MotoRuikeiKbn As Boolean
    ''' <summary>
    ''' Every switch in this region is a Boolean defaulting to False, except MotoPageRenbanKbn,
    ''' which is a String defaulting to Nothing. A new instance therefore has every Boolean switch
    ''' off.
    ''' </summary>
    Public Property MotoRuikeiKbn() As Boolean
        Get
            Return Me.m_MotoRuikeiKbn
        End Get
        Set(ByVal Value As Boolean)
            Me.m_MotoRuikeiKbn = Value
        End Set
    End Property

    ''' <summary>
    ''' 複合仕訳表示区分
    ''' </summary>
    Private m_MotoFukugoKanjoKbn As Boolean
    Public Property MotoFukugoKanjoKbn() As Boolean
        Get
            Return Me.m_MotoFukugoKanjoKbn
        End Get
        Set(ByVal Value As Boolean)
            Me.m_MotoFukugoKanjoKbn = Value
        End Set
    End Property

    ''' <summary>
    ''' 振替相殺仕訳明細表示区分
    ''' </summary>
    Private m_MotoFurikaeMeisaiKbn As Boolean
    Public Property MotoFurikaeMeisaiKbn() As Boolean
        Get
            Return Me.m_MotoFurikaeMeisaiKbn
        End Get
        Set(ByVal Value As Boolean)
            Me.m_MotoFurikaeMeisaiKbn = Value
        End Set
    End Property

    ''' <summary>
    ''' 取引なし科目表示区分
    ''' </summary>
    Private m_MotoTorihikiNashiKamokuKbn As Boolean
    Public Property MotoTorihikiNashiKamokuKbn() As Boolean
        Get
            Return Me.m_MotoTorihikiNashiKamokuKbn
        End Get
        Set(ByVal Value As Boolean)
            Me.m_MotoTorihikiNashiKamokuKbn = Value
        End Set
    End Property

    ''' <summary>
    ''' 取引なし補助科目表示区分
    ''' </summary>
    Private m_MotoTorihikiNashiHojoKbn As Boolean
    Public Property MotoTorihikiNashiHojoKbn() As Boolean
        Get
            Return Me.m_MotoTorihikiNashiHojoKbn
        End Get
        Set(ByVal Value As Boolean)
            Me.m_MotoTorihikiNashiHojoKbn = Value
        End Set
    End Property

    ''' <summary>
    ''' 月次課目別ページ変更区分
    ''' </summary>
    Private m_MotoChangePageMonthlyKbn As Boolean
    Public Property MotoChangePageMonthlyKbn() As Boolean
        Get
            Return Me.m_MotoChangePageMonthlyKbn
        End Get
        Set(ByVal Value As Boolean)
            Me.m_MotoChangePageMonthlyKbn = Value
        End Set
    End Property

    ''' <summary>
    ''' 元帳ページ連番区分
    ''' </summary>
    Private m_MotoPageRenbanKbn As String
    ''' <summary>
    ''' A String, unlike its Boolean neighbours, so readers compare it with a code value rather than
    ''' using it directly as a condition. It stays Nothing until set.
    ''' </summary>
    Public Property MotoPageRenbanKbn() As String
        Get
            Return Me.m_MotoPageRenbanKbn
        End Get
        Set(ByVal Value As String)
            Me.m_MotoPageRenbanKbn = Value
        End Set
    End Property

    ''' <summary>
    ''' 部門コードを出力
    ''' </summary>
    Private m_MotoBumonCodeKbn As Boolean
    Public Property MotoBumonCodeKbn() As Boolean
        Get
            Return Me.m_MotoBumonCodeKbn
        End Get
        Set(ByVal Value As Boolean)
            Me.m_MotoBumonCodeKbn = Value
        End Set
    End Property

#End Region

    ''' <summary>
    ''' 仕訳伝票データ
    ''' </summary>
    Private m_CZaiMotochoShiwakeDenpyo As CZaiMotochoShiwakeDenpyoData
    ''' <summary>
    ''' A reference to a separate data object. A new instance holds Nothing here, so any reader must
    ''' check for Nothing before touching its members. The same applies to the four data-object
    ''' properties that follow.
    ''' </summary>
    Public Property CZaiMotochoShiwakeDenpyo() As CZaiMotochoShiwakeDenpyoData
        Get
            Return Me.m_CZaiMotochoShiwakeDenpyo
        End Get
        Set(ByVal Value As CZaiMotochoShiwakeDenpyoData)
            Me.m_CZaiMotochoShiwakeDenpyo = Value
        End Set
    End Property

    ''' <summary>
    ''' 勘定科目データ
    ''' </summary>
    Private m_ZaiKanjoKamoku As ZaiKanjoKamokuData
    ''' <summary>
    ''' Holds whatever object the caller assigns; the setter neither copies it nor checks it.
    ''' Changes made through another reference to the same object are visible here.
    ''' </summary>
    Public Property ZaiKanjoKamoku() As ZaiKanjoKamokuData
        Get
            Return Me.m_ZaiKanjoKamoku
        End Get
        Set(ByVal Value As ZaiKanjoKamokuData)
            Me.m_ZaiKanjoKamoku = Value
        End Set
    End Property

    ''' <summary>
    ''' 補助科目データ
    ''' </summary>
    Private m_ZaiHojoKamoku As ZaiHojoKamokuData
    Public Property ZaiHojoKamoku() As ZaiHojoKamokuData
        Get
            Return Me.m_ZaiHojoKamoku
        End Get
        Set(ByVal Value As ZaiHojoKamokuData)
            Me.m_ZaiHojoKamoku = Value
        End Set
    End Property

    ''' <summary>
    ''' 顧問先部門情報データ
    ''' </summary>
    Private m_CmmZaiKomonsakiBumonInfo As CmmZaiKomonsakiBumonInfoData
    Public Property CmmZaiKomonsakiBumonInfo() As CmmZaiKomonsakiBumonInfoData
        Get
            Return Me.m_CmmZaiKomonsakiBumonInfo
        End Get
        Set(ByVal Value As CmmZaiKomonsakiBumonInfoData)
            Me.m_CmmZaiKomonsakiBumonInfo = Value
        End Set
    End Property

    ''' <summary>
    ''' (財務)月数データ
    ''' </summary>
    Private m_CZaiTsukisu As CZaiTsukisuData
    ''' <summary>
    ''' Like the other data-object references, this starts as Nothing and is filled only by
    ''' assignment from outside.
    ''' </summary>
    Public Property CZaiTsukisu() As CZaiTsukisuData
        Get
            Return Me.m_CZaiTsukisu
        End Get
        Set(ByVal Value As CZaiTsukisuData)
            Me.m_CZaiTsukisu = Value
        End Set
    End Property

    ''' <summary>
    ''' (財務)元帳伝票有無データ
    ''' </summary>
    Private m_CZaiMotochoDenpyoUmu As CZaiMotochoDenpyoUmuData
    Public Property CZaiMotochoDenpyoUmu() As CZaiMotochoDenpyoUmuData
        Get
            Return Me.m_CZaiMotochoDenpyoUmu
        End Get
        Set(ByVal Value As CZaiMotochoDenpyoUmuData)
            Me.m_CZaiMotochoDenpyoUmu = Value
        End Set
    End Property
#End Region '"Properties"

    ''' <summary>
    ''' 仮払内部ID
    ''' </summary>
    Private m_SpKariBaraiNaibuID As Integer
    ''' <summary>
    ''' The Sp...NaibuID properties hold internal IDs as plain Integers defaulting to 0. No property
    ''' checks that an ID refers to an existing record, so a reader sees 0 for any ID the caller
    ''' never set.
    ''' </summary>
    Public Property SpKariBaraiNaibuID() As Integer
        Get
            Return Me.m_SpKariBaraiNaibuID
        End Get
        Set(ByVal Value As Integer)
            Me.m_SpKariBaraiNaibuID = Value
        End Set
    End Property

    ''' <summary>
    ''' 仮受内部ID
    ''' </summary>
    Private m_SpKariUkeNaibuID As Integer
    Public Property SpKariUkeNaibuID() As Integer
        Get
            Return Me.m_SpKariUkeNaibuID
        End Get
        Set(ByVal Value As Integer)
            Me.m_SpKariUkeNaibuID = Value
        End Set
    End Property

    ''' <summary>
    ''' 事業主貸内部ID
    ''' </summary>
    Private m_SpJigyonushiKashiNaibuID As Integer
    Public Property SpJigyonushiKashiNaibuID() As Integer
        Get
            Return Me.m_SpJigyonushiKashiNaibuID
        End Get
        Set(ByVal Value As Integer)
            Me.m_SpJigyonushiKashiNaibuID = Value
        End Set
    End Property

    ''' <summary>
    ''' 事業主借内部ID
    ''' </summary>
    Private m_SpJigyonushiKariNaibuID As Integer
    Public Property SpJigyonushiKariNaibuID() As Integer
        Get
            Return Me.m_SpJigyonushiKariNaibuID
        End Get
        Set(ByVal Value As Integer)
            Me.m_SpJigyonushiKariNaibuID = Value
        End Set
    End Property

    ''' <summary>
    ''' 繰越利益剰余金内部ID
    ''' </summary>
    Private m_SpKurikoshiRiekiJoyokinNaibuID As Integer
    Public Property SpKurikoshiRiekiJoyokinNaibuID() As Integer
        Get
            Return Me.m_SpKurikoshiRiekiJoyokinNaibuID
        End Get
        Set(ByVal Value As Integer)
            Me.m_SpKurikoshiRiekiJoyokinNaibuID = Value
        End Set
    End Property

    ''' <summary>
    ''' 元入金内部ID
    ''' </summary>
    Private m_SpMotoirekinNaibuID As Integer
    Public Property SpMotoirekinNaibuID() As Integer
        Get
            Return Me.m_SpMotoirekinNaibuID
        End Get
        Set(ByVal Value As Integer)
            Me.m_SpMotoirekinNaibuID = Value
        End Set
    End Property

    ''' <summary>
    ''' 法人税内部ID
    ''' </summary>
    Private m_SpHojinzeitouNaibuID As Integer
    Public Property SpHojinzeitouNaibuID() As Integer
        Get
            Return Me.m_SpHojinzeitouNaibuID
        End Get
        Set(ByVal Value As Integer)
            Me.m_SpHojinzeitouNaibuID = Value
        End Set
    End Property

    ''' <summary>
    ''' 法人税、個人税内部ID
    ''' </summary>
    Private m_SpHojinKojinZeiNaibuID As Integer
    ''' <summary>
    ''' Kept in a separate field from SpHojinzeitouNaibuID. Setting one leaves the other unchanged.
    ''' </summary>
    Public Property SpHojinKojinZeiNaibuID() As Integer
        Get
            Return Me.m_SpHojinKojinZeiNaibuID
        End Get
        Set(ByVal Value As Integer)
            Me.m_SpHojinKojinZeiNaibuID = Value
        End Set
    End Property

    ''' <summary>
    ''' 複合勘定内部ID
    ''' </summary>
    Private m_SpFukugoKanjoNaibuID As Integer
    Public Property SpFukugoKanjoNaibuID() As Integer
        Get
            Return Me.m_SpFukugoKanjoNaibuID
        End Get
        Set(ByVal Value As Integer)
            Me.m_SpFukugoKanjoNaibuID = Value
        End Set
    End Property

    ''' <summary>
    ''' 事業主貸科目範囲の要素区分プロパティ
    ''' </summary>
    Private m_SpRangeJigyonushiKashiYosoKbn As String
    ''' <summary>
    ''' The element codes are Strings stored independently of the internal IDs above. The class does
    ''' not relate any range code to any ID, and each code reads Nothing until assigned.
    ''' </summary>
    Public Property SpRangeJigyonushiKashiYosoKbn() As String
        Get
            Return Me.m_SpRangeJigyonushiKashiYosoKbn
        End Get
        Set(ByVal Value As String)
            Me.m_SpRangeJigyonushiKashiYosoKbn = Value
        End Set
    End Property

    ''' <summary>
    ''' 事業主借科目範囲の要素区分プロパティ
    ''' </summary>
    Private m_SpRangeJigyonushiKariYosoKbn As String
    Public Property SpRangeJigyonushiKariYosoKbn() As String
        Get
            Return Me.m_SpRangeJigyonushiKariYosoKbn
        End Get
        Set(ByVal Value As String)
            Me.m_SpRangeJigyonushiKariYosoKbn = Value
        End Set
    End Property

    ''' <summary>
    ''' 営業外利益科目範囲の要素区分プロパティ
    ''' </summary>
    Private m_SpRangeEigyogaiRiekiYosoKbn As String
    Public Property SpRangeEigyogaiRiekiYosoKbn() As String
        Get
            Return Me.m_SpRangeEigyogaiRiekiYosoKbn
        End Get
        Set(ByVal Value As String)
            Me.m_SpRangeEigyogaiRiekiYosoKbn = Value
        End Set
    End Property

    ''' <summary>
    ''' 特別利益科目範囲の要素区分プロパティ
    ''' </summary>
    Private m_SpRangeTokubetsuRiekiYosoKbn As String
    Public Property SpRangeTokubetsuRiekiYosoKbn() As String
        Get
            Return Me.m_SpRangeTokubetsuRiekiYosoKbn
        End Get
        Set(ByVal Value As String)
            Me.m_SpRangeTokubetsuRiekiYosoKbn = Value
        End Set
    End Property

    ''' <summary>
    ''' 当月残高
    ''' </summary>
    Private m_TougetsuZandaka As Decimal
    ''' <summary>
    ''' The Decimal totals start at 0, and nothing in the class resets or recomputes them. Reusing
    ''' one instance for a second run carries the previous totals forward unless the caller sets
    ''' them back to 0.
    ''' </summary>
    Public Property TougetsuZandaka() As Decimal
        Get
            Return Me.m_TougetsuZandaka
        End Get
        Set(ByVal Value As Decimal)
            Me.m_TougetsuZandaka = Value
        End Set
    End Property

    ''' <summary>
    ''' 当月借方発生計
    ''' </summary>
    Private m_TougetsuKariHasseiGoukei As Decimal
    ''' <summary>
    ''' The class never adds anything itself. For example, if a caller assigns 500 and later assigns
    ''' 500 plus 250, this reads 750, while assigning 250 alone would overwrite it with 250.
    ''' </summary>
    Public Property TougetsuKariHasseiGoukei() As Decimal
        Get
            Return Me.m_TougetsuKariHasseiGoukei
        End Get
        Set(ByVal Value As Decimal)
            Me.m_TougetsuKariHasseiGoukei = Value
        End Set
    End Property

    ''' <summary>
    ''' 当月貸方発生計
    ''' </summary>
    Private m_TougetsuKashiHasseiGoukei As Decimal
    Public Property TougetsuKashiHasseiGoukei() As Decimal
        Get
            Return Me.m_TougetsuKashiHasseiGoukei
        End Get
        Set(ByVal Value As Decimal)
            Me.m_TougetsuKashiHasseiGoukei = Value
        End Set
    End Property

    ''' <summary>
    ''' 当月借方振替発生計
    ''' </summary>
    Private m_TougetsuKariFurikaeGoukei As Decimal
    ''' <summary>
    ''' The transfer totals are stored apart from the general debit and credit totals above. Neither
    ''' is included in the other here, so a combined figure must be summed by the caller.
    ''' </summary>
    Public Property TougetsuKariFurikaeGoukei() As Decimal
        Get
            Return Me.m_TougetsuKariFurikaeGoukei
        End Get
        Set(ByVal Value As Decimal)
            Me.m_TougetsuKariFurikaeGoukei = Value
        End Set
    End Property

    ''' <summary>
    ''' 当月貸方振替発生計
    ''' </summary>
    Private m_TougetsuKashiFurikaeGoukei As Decimal
    Public Property TougetsuKashiFurikaeGoukei() As Decimal
        Get
            Return Me.m_TougetsuKashiFurikaeGoukei
        End Get
        Set(ByVal Value As Decimal)
            Me.m_TougetsuKashiFurikaeGoukei = Value
        End Set
    End Property

    ''' <summary>
    ''' 検索期間内の借方発生累計
    ''' </summary>
    Private m_KensakuKariHasseiRuikei As Decimal
    ''' <summary>
    ''' The search-period totals are separate fields from the month totals. For example, a month
    ''' total of 100 and a search-period total of 400 can coexist; updating one never changes the
    ''' other.
    ''' </summary>
    Public Property KensakuKariHasseiRuikei() As Decimal
        Get
            Return Me.m_KensakuKariHasseiRuikei
        End Get
        Set(ByVal Value As Decimal)
            Me.m_KensakuKariHasseiRuikei = Value
        End Set
    End Property

    ''' <summary>
    ''' 検索期間内の貸方発生累計
    ''' </summary>
    Private m_KensakuKashiHasseiRuikei As Decimal
    Public Property KensakuKashiHasseiRuikei() As Decimal
        Get
            Return Me.m_KensakuKashiHasseiRuikei
        End Get
        Set(ByVal Value As Decimal)
            Me.m_KensakuKashiHasseiRuikei = Value
        End Set
    End Property

    ''' <summary>
    ''' Leaves every field at its type default: 0 for Integers and Decimals, False for Booleans, and
    ''' Nothing for Strings and the five data-object references.
    ''' </summary>
    Public Sub New()

    End Sub
End Class
