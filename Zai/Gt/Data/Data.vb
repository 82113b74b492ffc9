''' <summary>
''' Defines property holders that carry search conditions, per-entry ledger values and report output
''' sets between other parts of the program. Each class keeps private fields (a few properties are
''' auto-implemented), and every property getter returns its value while every setter stores what it
''' is given, with no validation, conversion or cross-field checks. All classes but the last inherit
''' Framework.Data.ResultData; ZaiGtSuitochoOutputResultData derives from
''' Fw2.Data.ZaiFw2MotochoOutputResultDataBase. There are no Shared members and no required call
''' order: anything left unset keeps its type default unless the field has an initializer.
''' Array-typed properties store and return the caller's array reference itself, so element changes
''' made anywhere show up in every holder that references that array.
''' </summary>
Public Class ZaiGtSearchMotochoLogicData
    Inherits Framework.Data.ResultData

    ''' <summary>
    ''' Backing store for KiKbn; like every Integer criterion in this class it starts at 0 and no
    ''' range is enforced, so any value a caller assigns is kept exactly as given.
    ''' </summary>
    Private m_KiKbn As Integer
    '抽出条件指定　対象
    Private m_TsukiFrom As Integer
    '抽出条件指定　対象
    Private m_TsukiTo As Integer
    '抽出条件指定　対象
    Private m_KessanShiwakeKbn As Integer
    '抽出条件指定　対象
    Private m_JiKamokuCode As Integer
    '抽出条件指定　対象
    Private m_JiHojoCode As String
    '抽出条件指定　対象
    Private m_JiBumonCode As String
    '抽出条件指定　発生(間隔)
    Private m_DenpyoDateFrom As DateTime
    '抽出条件指定　発生(間隔)
    Private m_DenpyoDateTo As DateTime
    '抽出条件指定　発生(間隔)
    Private m_DenpyoNumberFrom As Integer
    '抽出条件指定　発生(間隔)
    Private m_DenpyoNumberTo As Integer
    '抽出条件指定　対象/相手
    Private m_AiteKamokuCodeFrom As Integer
    '抽出条件指定　対象/相手
    Private m_AiteHojoCodeFrom As String
    '抽出条件指定　対象/相手
    Private m_AiteKamokuCodeTo As Integer
    '抽出条件指定　対象/相手
    Private m_AiteHojoCodeTo As String
    '抽出条件指定　対象/相手
    Private m_AiteKariKashiKbn As Integer
    '抽出条件指定　対象/相手
    Private m_AiteBumonCodeFrom As String
    '抽出条件指定　対象/相手
    Private m_AiteBumonCodeTo As String
    '抽出条件指定　対象/相手
    Private m_KingakuFrom As Object
    '抽出条件指定　対象/相手
    Private m_KingakuTo As Object
    '抽出条件指定　対象/相手
    Private m_InputKbn As String
    '抽出条件指定　対象/相手
    Private m_ZeiritsuKbn As String
    '抽出条件指定　対象/相手
    Private m_KazeiKbnFrom As Integer
    '抽出条件指定　対象/相手
    Private m_KazeiKbnTo As Integer
    '抽出条件指定　対象/相手
    Private m_SeikyuKbn As String
    '抽出条件指定　対象/相手
    Private m_ZeikomiSanmanKbn As Integer
    '抽出条件指定　その他
    Private m_KakuninMarkNaibuID As Integer
    '抽出条件指定　その他
    Private m_FusenColorKbn As String
    '抽出条件指定　その他
    Private m_FusenText As String
    '抽出条件指定　その他
    Private m_NaibuTorihikiKbn As Integer
    '摘要
    Private m_Tekiyo1 As String
    '摘要１の期首残高
    Private m_KaishiZandaka1 As Decimal
    '摘要
    Private m_Tekiyo2 As String
    '摘要２の期首残高
    Private m_KaishiZandaka2 As Decimal
    '摘要
    Private m_Tekiyo3 As String
    '摘要３の期首残高
    Private m_KaishiZandaka3 As Decimal
    '摘要
    Private m_Tekiyo4 As String
    '摘要４の期首残高
    Private m_KaishiZandaka4 As Decimal
    '摘要
    Private m_Tekiyo5 As String
    '摘要５の期首残高
    Private m_KaishiZandaka5 As Decimal
    '摘要
    Private m_Tekiyo6 As String
    '摘要６の期首残高
    Private m_KaishiZandaka6 As Decimal
    '摘要
    Private m_Tekiyo7 As String
    '摘要７の期首残高
    Private m_KaishiZandaka7 As Decimal
    '摘要
    Private m_Tekiyo8 As String
    '摘要８の期首残高
    Private m_KaishiZandaka8 As Decimal
    '摘要
    Private m_Tekiyo9 As String
    '摘要９の期首残高
    Private m_KaishiZandaka9 As Decimal
    '摘要
    Private m_Tekiyo10 As String
    '摘要１０の期首残高
    Private m_KaishiZandaka10 As Decimal
    '仕訳パターン_インポート
    Private _ImportShiwake As Integer = 0
    '特例名称（適格請求書）
    Private _TokureiName As String = String.Empty
    '期区分
    Public Property KiKbn() As Integer
        Get
            Return Me.m_KiKbn
        End Get
        Set(ByVal Value As Integer)
            ' The value is stored verbatim; any check on which codes are acceptable has to happen
            ' before assignment, because nothing here rejects one.
            Me.m_KiKbn = Value
        End Set
    End Property
    '抽出条件指定　対象
    Public Property TsukiFrom() As Integer
        Get
            ' Reading this before any assignment yields 0, which cannot be told apart from an
            ' explicitly chosen 0.
            Return Me.m_TsukiFrom
        End Get
        Set(ByVal Value As Integer)
            ' TsukiFrom and TsukiTo are stored independently: setting TsukiFrom to 5 and TsukiTo
            ' to 3 keeps 5 and 3, so a consumer that needs From to be no greater than To must
            ' check or swap them itself.
            Me.m_TsukiFrom = Value
        End Set
    End Property
    '抽出条件指定　対象
    Public Property TsukiTo() As Integer
        Get
            Return Me.m_TsukiTo
        End Get
        Set(ByVal Value As Integer)
            ' Accepts any Integer, including one below TsukiFrom; no ordering between the two
            ' bounds is maintained here.
            Me.m_TsukiTo = Value
        End Set
    End Property
    '抽出条件指定　対象
    Public Property KessanShiwakeKbn() As Integer
        Get
            Return Me.m_KessanShiwakeKbn
        End Get
        Set(ByVal Value As Integer)
            ' Integer code with no validation; an unset holder reports 0.
            Me.m_KessanShiwakeKbn = Value
        End Set
    End Property
    '抽出条件指定　対象
    Public Property JiKamokuCode() As Integer
        Get
            Return Me.m_JiKamokuCode
        End Get
        Set(ByVal Value As Integer)
            ' Unlike JiHojoCode and JiBumonCode, which are Strings, this code is numeric, so
            ' leading zeros are lost: converting the text "012" and assigning it stores 12.
            Me.m_JiKamokuCode = Value
        End Set
    End Property
    '抽出条件指定　対象
    Public Property JiHojoCode() As String
        Get
            ' Has no initializer, so it returns Nothing until set; calling String members on the
            ' result without a Nothing check throws NullReferenceException.
            Return Me.m_JiHojoCode
        End Get
        Set(ByVal Value As String)
            Me.m_JiHojoCode = Value
        End Set
    End Property
    '抽出条件指定　対象
    Public Property JiBumonCode() As String
        Get
            ' Same Nothing default as JiHojoCode, since this field has no initializer either.
            Return Me.m_JiBumonCode
        End Get
        Set(ByVal Value As String)
            Me.m_JiBumonCode = Value
        End Set
    End Property
    '抽出条件指定　発生(間隔)
    Public Property DenpyoDateFrom() As DateTime
        Get
            ' DateTime is a value type and this field is not Nullable, so an unset bound reads as
            ' DateTime.MinValue and cannot be distinguished from a deliberately assigned MinValue.
            Return Me.m_DenpyoDateFrom
        End Get
        Set(ByVal Value As DateTime)
            ' Time of day is stored along with the date: a value assigned as 15:30 on some day
            ' keeps 15:30, so a date-only comparison must use its Date part.
            Me.m_DenpyoDateFrom = Value
        End Set
    End Property
    '抽出条件指定　発生(間隔)
    Public Property DenpyoDateTo() As DateTime
        Get
            Return Me.m_DenpyoDateTo
        End Get
        Set(ByVal Value As DateTime)
            ' No check ties this to DenpyoDateFrom; an upper bound earlier than the lower bound is
            ' stored unchanged.
            Me.m_DenpyoDateTo = Value
        End Set
    End Property
    '抽出条件指定　発生(間隔)
    Public Property DenpyoNumberFrom() As Integer
        Get
            ' With neither number bound set, both read 0, so the pair reads as the range 0 to 0.
            Return Me.m_DenpyoNumberFrom
        End Get
        Set(ByVal Value As Integer)
            Me.m_DenpyoNumberFrom = Value
        End Set
    End Property
    '抽出条件指定　発生(間隔)
    Public Property DenpyoNumberTo() As Integer
        Get
            Return Me.m_DenpyoNumberTo
        End Get
        Set(ByVal Value As Integer)
            ' Stored independently of DenpyoNumberFrom; for example From 100 and To 50 are both
            ' kept as set.
            Me.m_DenpyoNumberTo = Value
        End Set
    End Property
    '抽出条件指定　対象/相手
    Public Property AiteKamokuCodeFrom() As Integer
        Get
            ' The account bounds are Integer while the matching sub-account and department bounds
            ' are Strings; each from/to pair is two separate fields with no shared check.
            Return Me.m_AiteKamokuCodeFrom
        End Get
        Set(ByVal Value As Integer)
            Me.m_AiteKamokuCodeFrom = Value
        End Set
    End Property
    '抽出条件指定　対象/相手
    Public Property AiteHojoCodeFrom() As String
        Get
            Return Me.m_AiteHojoCodeFrom
        End Get
        Set(ByVal Value As String)
            ' Sub-account bounds are Strings, so any comparison a reader makes is textual unless
            ' it converts them: compared as text, "10" sorts before "9".
            Me.m_AiteHojoCodeFrom = Value
        End Set
    End Property
    '抽出条件指定　対象/相手
    Public Property AiteKamokuCodeTo() As Integer
        Get
            Return Me.m_AiteKamokuCodeTo
        End Get
        Set(ByVal Value As Integer)
            Me.m_AiteKamokuCodeTo = Value
        End Set
    End Property
    '抽出条件指定　対象/相手
    Public Property AiteHojoCodeTo() As String
        Get
            Return Me.m_AiteHojoCodeTo
        End Get
        Set(ByVal Value As String)
            Me.m_AiteHojoCodeTo = Value
        End Set
    End Property
    '抽出条件指定　対象/相手
    Public Property AiteKariKashiKbn() As Integer
        Get
            Return Me.m_AiteKariKashiKbn
        End Get
        Set(ByVal Value As Integer)
            ' Integer code kept as given; 0 is both the default and any explicit 0.
            Me.m_AiteKariKashiKbn = Value
        End Set
    End Property
    '抽出条件指定　対象/相手
    Public Property AiteBumonCodeFrom() As String
        Get
            Return Me.m_AiteBumonCodeFrom
        End Get
        Set(ByVal Value As String)
            ' Department bounds are Strings that start as Nothing, like the sub-account bounds.
            Me.m_AiteBumonCodeFrom = Value
        End Set
    End Property
    '抽出条件指定　対象/相手
    Public Property AiteBumonCodeTo() As String
        Get
            Return Me.m_AiteBumonCodeTo
        End Get
        Set(ByVal Value As String)
            Me.m_AiteBumonCodeTo = Value
        End Set
    End Property
    '抽出条件指定　対象/相手
    Public Property KingakuFrom() As Object
        Get
            ' Typed Object rather than Decimal, so it may hold Nothing, a boxed number or any
            ' other value; a boxed Integer 500 and a boxed Decimal 500 are different runtime
            ' types, so readers must check for Nothing and convert before comparing.
            Return Me.m_KingakuFrom
        End Get
        Set(ByVal Value As Object)
            ' Stores the value as given with no numeric check, so a string such as "abc" is
            ' accepted here and only fails when a reader converts it.
            Me.m_KingakuFrom = Value
        End Set
    End Property
    '抽出条件指定　対象/相手
    Public Property KingakuTo() As Object
        Get
            Return Me.m_KingakuTo
        End Get
        Set(ByVal Value As Object)
            ' Independent of KingakuFrom; because both are Object, comparing the two needs
            ' conversion to a common numeric type first.
            Me.m_KingakuTo = Value
        End Set
    End Property
    '抽出条件指定　対象/相手
    Public Property InputKbn() As String
        Get
            Return Me.m_InputKbn
        End Get
        Set(ByVal Value As String)
            ' InputKbn, ZeiritsuKbn and SeikyuKbn are String codes while KazeiKbnFrom and
            ' KazeiKbnTo are Integer, so the same kind of code is compared differently depending
            ' on which property holds it.
            Me.m_InputKbn = Value
        End Set
    End Property
    '抽出条件指定　対象/相手
    Public Property ZeiritsuKbn() As String
        Get
            Return Me.m_ZeiritsuKbn
        End Get
        Set(ByVal Value As String)
            Me.m_ZeiritsuKbn = Value
        End Set
    End Property
    '抽出条件指定　対象/相手
    Public Property KazeiKbnFrom() As Integer
        Get
            Return Me.m_KazeiKbnFrom
        End Get
        Set(ByVal Value As Integer)
            ' The tax-class bounds follow the same rule as the other ranges here: no ordering
            ' between From and To is enforced.
            Me.m_KazeiKbnFrom = Value
        End Set
    End Property
    '抽出条件指定　対象/相手
    Public Property KazeiKbnTo() As Integer
        Get
            Return Me.m_KazeiKbnTo
        End Get
        Set(ByVal Value As Integer)
            Me.m_KazeiKbnTo = Value
        End Set
    End Property
    '抽出条件指定　対象/相手
    Public Property SeikyuKbn() As String
        Get
            Return Me.m_SeikyuKbn
        End Get
        Set(ByVal Value As String)
            Me.m_SeikyuKbn = Value
        End Set
    End Property
    '抽出条件指定　対象/相手
    Public Property ZeikomiSanmanKbn() As Integer
        Get
            Return Me.m_ZeikomiSanmanKbn
        End Get
        Set(ByVal Value As Integer)
            ' Integer code with no range check; unset reads 0.
            Me.m_ZeikomiSanmanKbn = Value
        End Set
    End Property
    '抽出条件指定　その他
    Public Property KakuninMarkNaibuID() As Integer
        Get
            Return Me.m_KakuninMarkNaibuID
        End Get
        Set(ByVal Value As Integer)
            ' An internal ID stored as Integer; 0 is its default, and nothing in this class marks
            ' it as unset any other way.
            Me.m_KakuninMarkNaibuID = Value
        End Set
    End Property
    '抽出条件指定　その他
    Public Property FusenColorKbn() As String
        Get
            Return Me.m_FusenColorKbn
        End Get
        Set(ByVal Value As String)
            ' FusenColorKbn and FusenText are Strings without initializers, so both return Nothing
            ' until assigned.
            Me.m_FusenColorKbn = Value
        End Set
    End Property
    '抽出条件指定　その他
    Public Property FusenText() As String
        Get
            Return Me.m_FusenText
        End Get
        Set(ByVal Value As String)
            Me.m_FusenText = Value
        End Set
    End Property
    '抽出条件指定　その他
    Public Property NaibuTorihikiKbn() As Integer
        Get
            Return Me.m_NaibuTorihikiKbn
        End Get
        Set(ByVal Value As Integer)
            ' Integer code kept as given; like the other Integer criteria it cannot be Nothing.
            Me.m_NaibuTorihikiKbn = Value
        End Set
    End Property
    '摘要
    Public Property Tekiyo1() As String
        Get
            ' Tekiyo1 to Tekiyo10 and KaishiZandaka1 to KaishiZandaka10 are ten separate pairs,
            ' not an array, so code that walks the slots must name each property, and adding an
            ' eleventh slot means adding both a field and a property.
            Return Me.m_Tekiyo1
        End Get
        Set(ByVal Value As String)
            Me.m_Tekiyo1 = Value
        End Set
    End Property
    '摘要１の期首残高
    Public Property KaishiZandaka1() As Decimal
        Get
            ' Decimal keeps exact base-10 amounts, so a balance of 1234.50 comes back as 1234.50
            ' without binary rounding; an unset slot reads 0.
            Return Me.m_KaishiZandaka1
        End Get
        Set(ByVal Value As Decimal)
            Me.m_KaishiZandaka1 = Value
        End Set
    End Property
    '摘要
    Public Property Tekiyo2() As String
        Get
            Return Me.m_Tekiyo2
        End Get
        Set(ByVal Value As String)
            ' Each label returns Nothing until set, even when its paired balance has a value.
            Me.m_Tekiyo2 = Value
        End Set
    End Property
    '摘要２の期首残高
    Public Property KaishiZandaka2() As Decimal
        Get
            Return Me.m_KaishiZandaka2
        End Get
        Set(ByVal Value As Decimal)
            Me.m_KaishiZandaka2 = Value
        End Set
    End Property
    '摘要
    Public Property Tekiyo3() As String
        Get
            Return Me.m_Tekiyo3
        End Get
        Set(ByVal Value As String)
            Me.m_Tekiyo3 = Value
        End Set
    End Property
    '摘要３の期首残高
    Public Property KaishiZandaka3() As Decimal
        Get
            Return Me.m_KaishiZandaka3
        End Get
        Set(ByVal Value As Decimal)
            Me.m_KaishiZandaka3 = Value
        End Set
    End Property
    '摘要
    Public Property Tekiyo4() As String
        Get
            Return Me.m_Tekiyo4
        End Get
        Set(ByVal Value As String)
            ' Slot 4 follows the same pattern as the others: an independent label with its own
            ' balance.
            Me.m_Tekiyo4 = Value
        End Set
    End Property
    '摘要４の期首残高
    Public Property KaishiZandaka4() As Decimal
        Get
            Return Me.m_KaishiZandaka4
        End Get
        Set(ByVal Value As Decimal)
            Me.m_KaishiZandaka4 = Value
        End Set
    End Property
    '摘要
    Public Property Tekiyo5() As String
        Get
            Return Me.m_Tekiyo5
        End Get
        Set(ByVal Value As String)
            Me.m_Tekiyo5 = Value
        End Set
    End Property
    '摘要５の期首残高
    Public Property KaishiZandaka5() As Decimal
        Get
            Return Me.m_KaishiZandaka5
        End Get
        Set(ByVal Value As Decimal)
            ' Setting a balance does not touch its label, so slot 5 can hold a nonzero balance
            ' under a Nothing label.
            Me.m_KaishiZandaka5 = Value
        End Set
    End Property
    '摘要
    Public Property Tekiyo6() As String
        Get
            Return Me.m_Tekiyo6
        End Get
        Set(ByVal Value As String)
            Me.m_Tekiyo6 = Value
        End Set
    End Property
    '摘要６の期首残高
    Public Property KaishiZandaka6() As Decimal
        Get
            Return Me.m_KaishiZandaka6
        End Get
        Set(ByVal Value As Decimal)
            Me.m_KaishiZandaka6 = Value
        End Set
    End Property
    '摘要
    Public Property Tekiyo7() As String
        Get
            Return Me.m_Tekiyo7
        End Get
        Set(ByVal Value As String)
            Me.m_Tekiyo7 = Value
        End Set
    End Property
    '摘要７の期首残高
    Public Property KaishiZandaka7() As Decimal
        Get
            Return Me.m_KaishiZandaka7
        End Get
        Set(ByVal Value As Decimal)
            Me.m_KaishiZandaka7 = Value
        End Set
    End Property
    '摘要
    Public Property Tekiyo8() As String
        Get
            Return Me.m_Tekiyo8
        End Get
        Set(ByVal Value As String)
            Me.m_Tekiyo8 = Value
        End Set
    End Property
    '摘要８の期首残高
    Public Property KaishiZandaka8() As Decimal
        Get
            Return Me.m_KaishiZandaka8
        End Get
        Set(ByVal Value As Decimal)
            Me.m_KaishiZandaka8 = Value
        End Set
    End Property
    '摘要
    Public Property Tekiyo9() As String
        Get
            Return Me.m_Tekiyo9
        End Get
        Set(ByVal Value As String)
            ' Slot 9 label; like every Tekiyo field it has no initializer.
            Me.m_Tekiyo9 = Value
        End Set
    End Property
    '摘要９の期首残高
    Public Property KaishiZandaka9() As Decimal
        Get
            Return Me.m_KaishiZandaka9
        End Get
        Set(ByVal Value As Decimal)
            Me.m_KaishiZandaka9 = Value
        End Set
    End Property
    '摘要
    Public Property Tekiyo10() As String
        Get
            Return Me.m_Tekiyo10
        End Get
        Set(ByVal Value As String)
            Me.m_Tekiyo10 = Value
        End Set
    End Property
    '摘要１０の期首残高
    Public Property KaishiZandaka10() As Decimal
        Get
            Return Me.m_KaishiZandaka10
        End Get
        Set(ByVal Value As Decimal)
            ' Last of the ten pairs; setting KaishiZandaka10 neither clears nor checks Tekiyo10.
            Me.m_KaishiZandaka10 = Value
        End Set
    End Property
    ''' <summary>
    '''仕訳パターン_インポート
    ''' </summary>
    Public Property ImportShiwake As Integer
        Get
            ' Starts at 0 through its explicit initializer, the same value an Integer field would
            ' have without one.
            Return Me._ImportShiwake
        End Get
        Set(value As Integer)
            Me._ImportShiwake = value
        End Set
    End Property

    ''' <summary>
    ''' 特例名称（適格請求書）
    ''' </summary>
    Public Property TokureiName As String
        Get
            ' Because of its String.Empty initializer this reads as an empty string rather than
            ' Nothing until assigned; assigning Nothing afterwards does make it return Nothing.
            Return Me._TokureiName
        End Get
        Set(value As String)
            Me._TokureiName = value
        End Set
    End Property

End Class

''' <summary>
''' Carries per-entry values (date, month count, own and counterpart IDs, debit, credit, balance,
''' text, sort key, flag and page) as separate properties; nothing here computes Zandaka from the
''' two amounts, so whoever fills a holder must keep them consistent.
''' </summary>
Public Class ZaiGtSearchMotochoOutData
    Inherits Framework.Data.ResultData


    '種別
    Private m_Syubetsu As Integer
    '伝票日付
    Private m_DenpyoDate As DateTime
    '月数
    Private m_Tsukisuu As Integer
    '自科目内部ＩＤ
    Private m_JiKamokuNaibuID As Integer
    '自補助内部ＩＤ
    Private m_JiHojoNaibuID As Integer
    '相手科目内部ＩＤ
    Private m_AiteKamokuNaibuID As Integer
    '相手補助内部ＩＤ
    Private m_AiteHojoNaibuID As Integer
    '借方金額
    Private m_KariKingaku As Object
    '貸方金額
    Private m_KashiKingaku As Object
    '残高
    Private m_Zandaka As Object
    '摘要
    Private m_Tekiyo As String
    '元帳ソートキー
    Private m_MotochoSortKey As Integer
    '日付変更フラグ
    Private m_DateChangeFlg As Integer
    'ページ
    Private m_Page As Integer
    '摘要用元帳枚数
    Private m_TekiyoMotochoNo As Integer

    ''' <summary>
    '''免税仕入レート
    ''' </summary>
    Public Property IsMenzei As Boolean


    ''' <summary>
    ''' The explicit parameterless constructor does nothing: every field keeps its type default, and
    ''' the auto-implemented IsMenzei starts as False.
    ''' </summary>
    Public Sub New()
    End Sub

    '種別
    Public Property Syubetsu() As Integer
        Get
            Return Me.m_Syubetsu
        End Get
        Set(ByVal Value As Integer)
            Me.m_Syubetsu = Value
        End Set
    End Property
    '伝票日付
    Public Property DenpyoDate() As DateTime
        Get
            ' Not Nullable, so an entry whose date was never set reads as DateTime.MinValue.
            Return Me.m_DenpyoDate
        End Get
        Set(ByVal Value As DateTime)
            Me.m_DenpyoDate = Value
        End Set
    End Property
    '月数
    Public Property Tsukisuu() As Integer
        Get
            Return Me.m_Tsukisuu
        End Get
        Set(ByVal Value As Integer)
            Me.m_Tsukisuu = Value
        End Set
    End Property
    '自科目内部ＩＤ
    Public Property JiKamokuNaibuID() As Integer
        Get
            ' Internal IDs here are Integers, while ZaiGtSearchMotochoLogicData holds account
            ' codes; nothing in this file maps one to the other.
            Return Me.m_JiKamokuNaibuID
        End Get
        Set(ByVal Value As Integer)
            Me.m_JiKamokuNaibuID = Value
        End Set
    End Property
    '自補助内部ＩＤ
    Public Property JiHojoNaibuID() As Integer
        Get
            Return Me.m_JiHojoNaibuID
        End Get
        Set(ByVal Value As Integer)
            Me.m_JiHojoNaibuID = Value
        End Set
    End Property
    '相手科目内部ＩＤ
    Public Property AiteKamokuNaibuID() As Integer
        Get
            Return Me.m_AiteKamokuNaibuID
        End Get
        Set(ByVal Value As Integer)
            Me.m_AiteKamokuNaibuID = Value
        End Set
    End Property
    '相手補助内部ＩＤ
    Public Property AiteHojoNaibuID() As Integer
        Get
            Return Me.m_AiteHojoNaibuID
        End Get
        Set(ByVal Value As Integer)
            Me.m_AiteHojoNaibuID = Value
        End Set
    End Property
    '借方金額
    Public Property KariKingaku() As Object
        Get
            ' KariKingaku, KashiKingaku and Zandaka are Object, so any of them can be left
            ' Nothing; readers must check for Nothing and convert to a numeric type before use.
            Return Me.m_KariKingaku
        End Get
        Set(ByVal Value As Object)
            Me.m_KariKingaku = Value
        End Set
    End Property
    '貸方金額
    Public Property KashiKingaku() As Object
        Get
            Return Me.m_KashiKingaku
        End Get
        Set(ByVal Value As Object)
            Me.m_KashiKingaku = Value
        End Set
    End Property
    '残高
    Public Property Zandaka() As Object
        Get
            ' Stored independently of the two amounts: debit 1000 and credit 300 do not produce a
            ' balance of 700 here; the caller sets this itself.
            Return Me.m_Zandaka
        End Get
        Set(ByVal Value As Object)
            Me.m_Zandaka = Value
        End Set
    End Property
    '摘要
    Public Property Tekiyo() As String
        Get
            Return Me.m_Tekiyo
        End Get
        Set(ByVal Value As String)
            Me.m_Tekiyo = Value
        End Set
    End Property
    '元帳ソートキー
    Public Property MotochoSortKey() As Integer
        Get
            ' Integer key held as given; this class defines no comparer, so ordering entries by it
            ' is up to the consumer.
            Return Me.m_MotochoSortKey
        End Get
        Set(ByVal Value As Integer)
            Me.m_MotochoSortKey = Value
        End Set
    End Property
    '日付変更フラグ
    Public Property DateChangeFlg() As Integer
        Get
            ' An Integer rather than a Boolean, so values other than 0 and 1 can be stored and are
            ' kept as given.
            Return Me.m_DateChangeFlg
        End Get
        Set(ByVal Value As Integer)
            Me.m_DateChangeFlg = Value
        End Set
    End Property
    'ページ
    Public Property Page() As Integer
        Get
            ' Page and TekiyoMotochoNo are plain Integers that start at 0 and are not derived from
            ' any other property.
            Return Me.m_Page
        End Get
        Set(ByVal Value As Integer)
            Me.m_Page = Value
        End Set
    End Property
    '摘要用元帳枚数
    Public Property TekiyoMotochoNo() As Integer
        Get
            Return Me.m_TekiyoMotochoNo
        End Get
        Set(ByVal Value As Integer)
            Me.m_TekiyoMotochoNo = Value
        End Set
    End Property
End Class

''' <summary>
''' Bundles the KomonsakiInfo, BasicInfo and TokureiData values; each keeps its type default until
''' assigned, and no property depends on another.
''' </summary>
Public Class ZaiGtSearchMotochoShijiResultData
    Inherits Framework.Data.ResultData

    ''' <summary>
    ''' Without an initializer this field keeps its type default until KomonsakiInfo is assigned.
    ''' </summary>
    Private m_KomonsakiInfo As Fw.Data.CmmKomonsakiInfoData
    '端数区分
    Private m_BasicInfo As Fw.Data.ZaiBasicInfoData

    ''' <summary>
    ''' 適格請求書
    ''' </summary>
    Public Property TokureiData As Fw.Data.ZaiInvoiceTokureiInfoData

    ''' <summary>
    ''' Empty constructor; none of the three values is created here.
    ''' </summary>
    Public Sub New()
    End Sub

    Public Property KomonsakiInfo() As Fw.Data.CmmKomonsakiInfoData
        Get
            Return Me.m_KomonsakiInfo
        End Get
        Set(ByVal Value As Fw.Data.CmmKomonsakiInfoData)
            Me.m_KomonsakiInfo = Value
        End Set
    End Property
    '端数区分
    Public Property BasicInfo() As Fw.Data.ZaiBasicInfoData
        Get
            ' Returns whatever was last assigned to BasicInfo with no transformation.
            Return Me.m_BasicInfo
        End Get
        Set(ByVal Value As Fw.Data.ZaiBasicInfoData)
            Me.m_BasicInfo = Value
        End Set
    End Property

End Class

''' <summary>
''' Holds output settings, the header, detail and breakdown arrays for the form-style output, a
''' balance-check object and several Integer codes; because arrays are held by reference, a caller
''' that later runs ReDim on its own variable gets a new array while this holder still points at the
''' old one.
''' </summary>
<Framework.Library.Attribute.ClassVersion("11.1.20")> _
Public Class ZaiGtShisanhyoFormOutputResultData
    Inherits Framework.Data.ResultData

    '帳票　出力対象フラグ
    Private m_OutputDataFlg As Boolean
    '帳票　出力スタイル
    Private m_OutputStyleDs As Fw.Data.ZaiOutputStyleData
    '帳票　帳票面数
    Private m_ChohyoNumber As Integer
    '帳票　出力対象区分
    Private m_OutputTaiKbn As Integer
    '帳票　その他出力項目
    Private m_OutputSonKbn As Integer
    '出力種類（集計）
    Private m_OutputSyugouKbn As Integer
    '財務諸表形式　ヘッダー情報データセット
    Private m_ShisanhyoFormHeaderDs() As Fw2.Data.CZaiShisanhyoFormHeaderData
    '財務諸表形式　明細情報データセット
    Private m_ShisanhyoFormMeisaiDs() As Fw2.Data.CZaiShisanhyoFormMeisaiData
    '財務諸表形式　内訳情報データセット
    Private m_ShisanhyoFormUchiMeisaiDs() As Fw2.Data.CZaiShisanhyoFormUchiMeisaiData
    '財務諸表形式　バランスチェック　情報データセット
    Private m_BalanceCheckDs As Fw2.Data.CZaiBalanceCheckData
    '財務諸表形式　一発複合エラーチェック区分
    Private m_FukugoErrorKbn As Integer
    '財務諸表形式　配列個数
    Private m_HairetsuNumber As Integer
    '財務諸表形式　内訳明細出力区分
    Private m_OutputMeiUchisaiKbn As Integer
    ''' <summary>
    ''' 業種区分
    ''' </summary>
    Public Property GyoshuKbn() As String
        Get
            ' The property is declared before its backing field m_GyoshuKbn; VB resolves members
            ' regardless of order, so the placement has no effect.
            Return Me.m_GyoshuKbn
        End Get
        Set(ByVal value As String)
            Me.m_GyoshuKbn = value
        End Set
    End Property
    ''' <summary>
    ''' String with no initializer, so GyoshuKbn returns Nothing until set.
    ''' </summary>
    Private m_GyoshuKbn As String

    '付箋種別区分
    Private m_FusenshiKbn As Integer
    '帳票未使用科目リストデータセット
    Private m_MishiteiKamokuListDs As Fw.Data.CZaiChohyoMishiteiKamokuListData

    '帳票　出力対象フラグ
    Public Property OutputDataFlg() As Boolean
        Get
            ' Boolean defaulting to False until assigned.
            Return Me.m_OutputDataFlg
        End Get
        Set(ByVal Value As Boolean)
            Me.m_OutputDataFlg = Value
        End Set
    End Property
    '帳票　出力スタイル
    Public Property OutputStyleDs() As Fw.Data.ZaiOutputStyleData
        Get
            Return Me.m_OutputStyleDs
        End Get
        Set(ByVal Value As Fw.Data.ZaiOutputStyleData)
            Me.m_OutputStyleDs = Value
        End Set
    End Property
    '帳票　帳票面数
    Public Property ChohyoNumber() As Integer
        Get
            ' Integer count stored as given; it is not derived from any array held here.
            Return Me.m_ChohyoNumber
        End Get
        Set(ByVal Value As Integer)
            Me.m_ChohyoNumber = Value
        End Set
    End Property
    '帳票　出力対象区分
    Public Property OutputTaiKbn() As Integer
        Get
            Return Me.m_OutputTaiKbn
        End Get
        Set(ByVal Value As Integer)
            Me.m_OutputTaiKbn = Value
        End Set
    End Property
    '帳票　その他出力項目
    Public Property OutputSonKbn() As Integer
        Get
            Return Me.m_OutputSonKbn
        End Get
        Set(ByVal Value As Integer)
            Me.m_OutputSonKbn = Value
        End Set
    End Property
    '出力種類（集計）
    Public Property OutputSyugouKbn() As Integer
        Get
            Return Me.m_OutputSyugouKbn
        End Get
        Set(ByVal Value As Integer)
            Me.m_OutputSyugouKbn = Value
        End Set
    End Property
    '財務諸表形式　ヘッダー情報データセット
    Public Property ShisanhyoFormHeaderDs() As Fw2.Data.CZaiShisanhyoFormHeaderData()
        Get
            ' Returns the stored array itself, not a copy, so element changes by the caller change
            ' what this holder reports.
            Return Me.m_ShisanhyoFormHeaderDs
        End Get
        Set(ByVal Value As Fw2.Data.CZaiShisanhyoFormHeaderData())
            Me.m_ShisanhyoFormHeaderDs = Value
        End Set
    End Property
    '財務諸表形式　明細情報データセット
    Public Property ShisanhyoFormMeisaiDs() As Fw2.Data.CZaiShisanhyoFormMeisaiData()
        Get
            ' The detail array is set separately from the header array; nothing checks that their
            ' lengths correspond.
            Return Me.m_ShisanhyoFormMeisaiDs
        End Get
        Set(ByVal Value As Fw2.Data.CZaiShisanhyoFormMeisaiData())
            Me.m_ShisanhyoFormMeisaiDs = Value
        End Set
    End Property
    '財務諸表形式　内訳情報データセット
    Public Property ShisanhyoFormUchiMeisaiDs() As Fw2.Data.CZaiShisanhyoFormUchiMeisaiData()
        Get
            ' Breakdown array, held by reference like the other two; it stays Nothing until
            ' assigned.
            Return Me.m_ShisanhyoFormUchiMeisaiDs
        End Get
        Set(ByVal Value As Fw2.Data.CZaiShisanhyoFormUchiMeisaiData())
            Me.m_ShisanhyoFormUchiMeisaiDs = Value
        End Set
    End Property
    '財務諸表形式　バランスチェック　情報データセット
    Public Property BalanceCheckDs() As Fw2.Data.CZaiBalanceCheckData
        Get
            ' Returns the stored balance-check value unchanged.
            Return Me.m_BalanceCheckDs
        End Get
        Set(ByVal Value As Fw2.Data.CZaiBalanceCheckData)
            Me.m_BalanceCheckDs = Value
        End Set
    End Property
    '財務諸表形式　一発複合エラーチェック区分
    Public Property FukugoErrorKbn() As Integer
        Get
            Return Me.m_FukugoErrorKbn
        End Get
        Set(ByVal Value As Integer)
            Me.m_FukugoErrorKbn = Value
        End Set
    End Property
    '財務諸表形式　配列個数
    Public Property HairetsuNumber() As Integer
        Get
            ' A separate Integer, not derived from the arrays' Length, so it can disagree with
            ' them: after a 3-element header array is assigned it still reads 0 until set.
            Return Me.m_HairetsuNumber
        End Get
        Set(ByVal Value As Integer)
            Me.m_HairetsuNumber = Value
        End Set
    End Property
    '財務諸表形式　内訳明細出力区分
    Public Property OutputMeisaiKbn() As Integer
        Get
            ' The property OutputMeisaiKbn reads and writes m_OutputMeiUchisaiKbn; the names
            ' differ, so a text search for one will not find the other.
            Return Me.m_OutputMeiUchisaiKbn
        End Get
        Set(ByVal Value As Integer)
            Me.m_OutputMeiUchisaiKbn = Value
        End Set
    End Property

    '付箋種別区分
    Public Property FusenshiKbn() As Integer
        Get
            Return Me.m_FusenshiKbn
        End Get
        Set(ByVal Value As Integer)
            Me.m_FusenshiKbn = Value
        End Set
    End Property
    '帳票未使用科目リストデータセット
    Public Property MishiteiKamokuListDs() As Fw.Data.CZaiChohyoMishiteiKamokuListData
        Get
            ' Returns the stored list value unchanged; no copy is made here.
            Return Me.m_MishiteiKamokuListDs
        End Get
        Set(ByVal Value As Fw.Data.CZaiChohyoMishiteiKamokuListData)
            Me.m_MishiteiKamokuListDs = Value
        End Set
    End Property

End Class

''' <summary>
''' Mirrors the form-style output holder but has the Integer code OutputUchiKbn and only header and
''' detail arrays; both classes inherit ResultData directly and share nothing else, so a change to
''' one is not reflected in the other.
''' </summary>
<Framework.Library.Attribute.ClassVersion("11.1.2")> _
Public Class ZaiGtShisanhyoHakushiOutputResultData
    Inherits Framework.Data.ResultData

    '帳票　出力対象フラグ
    Private m_OutputDataFlg As Boolean
    '帳票　出力スタイル
    Private m_OutputStyleDs As Fw.Data.ZaiOutputStyleData
    '帳票　帳票面数
    Private m_ChohyoNumber As Integer
    '帳票　出力対象区分
    Private m_OutputTaiKbn As Integer
    '帳票　その他出力項目
    Private m_OutputSonKbn As Integer
    '帳票　内訳出力区分
    Private m_OutputUchiKbn As Integer
    '財務諸表白紙　ヘッダー情報データセット
    Private m_ShisanhyoHakushiHeaderDs() As Fw2.Data.CZaiShisanhyoHakushiHeaderData
    '財務諸表白紙　明細情報データセット
    Private m_ShisanhyoHakushiMeisaiDs() As Fw2.Data.CZaiShisanhyoHakushiMeisaiData
    '財務諸表白紙  バランスチェック　情報データセット
    Private m_BalanceCheckDs As Fw2.Data.CZaiBalanceCheckData
    '財務諸表白紙　一発複合エラーチェック区分
    Private m_FukugoErrorKbn As Integer
    '財務諸表白紙　配列個数
    Private m_HairetsuNumber As Integer
    ''' <summary>
    ''' 業種区分
    ''' </summary>
    Public Property GyoshuKbn() As String
        Get
            ' As in the form-style holder, the property precedes its backing field, which has no
            ' effect on behaviour.
            Return Me.m_GyoshuKbn
        End Get
        Set(ByVal value As String)
            Me.m_GyoshuKbn = value
        End Set
    End Property
    ''' <summary>
    ''' String with no initializer; GyoshuKbn returns Nothing until set.
    ''' </summary>
    Private m_GyoshuKbn As String
    '付箋種別区分
    Private m_FusenshiKbn As Integer
    '帳票未使用科目リストデータセット
    Private m_MishiteiKamokuListDs As Fw.Data.CZaiChohyoMishiteiKamokuListData

    '帳票　出力対象フラグ
    Public Property OutputDataFlg() As Boolean
        Get
            Return Me.m_OutputDataFlg
        End Get
        Set(ByVal Value As Boolean)
            Me.m_OutputDataFlg = Value
        End Set
    End Property
    '帳票　出力スタイル
    Public Property OutputStyleDs() As Fw.Data.ZaiOutputStyleData
        Get
            Return Me.m_OutputStyleDs
        End Get
        Set(ByVal Value As Fw.Data.ZaiOutputStyleData)
            Me.m_OutputStyleDs = Value
        End Set
    End Property
    '帳票　帳票面数
    Public Property ChohyoNumber() As Integer
        Get
            Return Me.m_ChohyoNumber
        End Get
        Set(ByVal Value As Integer)
            Me.m_ChohyoNumber = Value
        End Set
    End Property
    '帳票　出力対象区分
    Public Property OutputTaiKbn() As Integer
        Get
            Return Me.m_OutputTaiKbn
        End Get
        Set(ByVal Value As Integer)
            Me.m_OutputTaiKbn = Value
        End Set
    End Property
    '帳票　その他出力項目
    Public Property OutputSonKbn() As Integer
        Get
            Return Me.m_OutputSonKbn
        End Get
        Set(ByVal Value As Integer)
            Me.m_OutputSonKbn = Value
        End Set
    End Property
    '帳票　内訳出力区分
    Public Property OutputUchiKbn() As Integer
        Get
            Return Me.m_OutputUchiKbn
        End Get
        Set(ByVal Value As Integer)
            ' Integer code stored as given; it is separate from OutputTaiKbn and OutputSonKbn and
            ' not checked against them.
            Me.m_OutputUchiKbn = Value
        End Set
    End Property
    '財務諸表白紙　ヘッダー情報データセット
    Public Property ShisanhyoHakushiHeaderDs() As Fw2.Data.CZaiShisanhyoHakushiHeaderData()
        Get
            ' Returns the caller's array reference, so later element changes by the caller are
            ' visible here.
            Return Me.m_ShisanhyoHakushiHeaderDs
        End Get
        Set(ByVal Value As Fw2.Data.CZaiShisanhyoHakushiHeaderData())
            Me.m_ShisanhyoHakushiHeaderDs = Value
        End Set
    End Property
    '財務諸表白紙　明細情報データセット
    Public Property ShisanhyoHakushiMeisaiDs() As Fw2.Data.CZaiShisanhyoHakushiMeisaiData()
        Get
            ' Detail array set independently of the header array; their lengths are not compared.
            Return Me.m_ShisanhyoHakushiMeisaiDs
        End Get
        Set(ByVal Value As Fw2.Data.CZaiShisanhyoHakushiMeisaiData())
            Me.m_ShisanhyoHakushiMeisaiDs = Value
        End Set
    End Property
    '財務諸表白紙　バランスチェック　情報データセット
    Public Property BalanceCheckDs() As Fw2.Data.CZaiBalanceCheckData
        Get
            Return Me.m_BalanceCheckDs
        End Get
        Set(ByVal Value As Fw2.Data.CZaiBalanceCheckData)
            Me.m_BalanceCheckDs = Value
        End Set
    End Property
    '財務諸表白紙　一発複合エラーチェック区分
    Public Property FukugoErrorKbn() As Integer
        Get
            Return Me.m_FukugoErrorKbn
        End Get
        Set(ByVal Value As Integer)
            Me.m_FukugoErrorKbn = Value
        End Set
    End Property
    '財務諸表白紙　配列個数
    Public Property HairetsuNumber() As Integer
        Get
            ' Not computed from either array's Length; it only holds what was last assigned.
            Return Me.m_HairetsuNumber
        End Get
        Set(ByVal Value As Integer)
            Me.m_HairetsuNumber = Value
        End Set
    End Property

    '付箋種別区分
    Public Property FusenshiKbn() As Integer
        Get
            Return Me.m_FusenshiKbn
        End Get
        Set(ByVal Value As Integer)
            Me.m_FusenshiKbn = Value
        End Set
    End Property
    '帳票未使用科目リストデータセット
    Public Property MishiteiKamokuListDs() As Fw.Data.CZaiChohyoMishiteiKamokuListData
        Get
            Return Me.m_MishiteiKamokuListDs
        End Get
        Set(ByVal Value As Fw.Data.CZaiChohyoMishiteiKamokuListData)
            Me.m_MishiteiKamokuListDs = Value
        End Set
    End Property

End Class

''' <summary>
''' Twelve Integer settings with no comments or initializers, all 0 until assigned; the class
''' performs no validation and no property depends on another.
''' </summary>
<Framework.Library.Attribute.ClassVersion("1.0.0")> _
Public Class ZaiGtShisanhyoInputData
    Inherits Framework.Data.ResultData

    Private m_OutputRuiseki As Integer
    Private m_KiKbn As Integer
    ''' <summary>
    ''' TsukisuFrom and TsukisuTo are spelled differently from TsukiFrom and TsukiTo in
    ''' ZaiGtSearchMotochoLogicData, so code copying between the two classes must map them by name.
    ''' </summary>
    Private m_TsukisuFrom As Integer
    ''' <summary>
    ''' Stored independently of TsukisuFrom; a reversed range is kept as given.
    ''' </summary>
    Private m_TsukisuTo As Integer
    Private m_KessanShiwakeKbn As Integer
    ''' <summary>
    ''' Integer code kept as given; 0 when unset.
    ''' </summary>
    Private m_KingakuTanni As Integer
    Private m_TaishakuOutputKbn As Integer
    Private m_SonnekiOutputKbn As Integer
    Private m_UchiwakeOutputKbn As Integer
    Private m_UmeisaiOutputKbn As Integer
    Private m_ChohyoKbn As Integer
    ''' <summary>
    ''' Integer rather than Boolean, so it can hold codes beyond 0 and 1.
    ''' </summary>
    Private m_ExcelOutputKbn As Integer

    Public Property OutputRuiseki() As Integer
        Get
            Return Me.m_OutputRuiseki
        End Get
        Set(ByVal Value As Integer)
            Me.m_OutputRuiseki = Value
        End Set
    End Property
    Public Property KiKbn() As Integer
        Get
            Return Me.m_KiKbn
        End Get
        Set(ByVal Value As Integer)
            Me.m_KiKbn = Value
        End Set
    End Property
    Public Property TsukisuFrom() As Integer
        Get
            Return Me.m_TsukisuFrom
        End Get
        Set(ByVal Value As Integer)
            Me.m_TsukisuFrom = Value
        End Set
    End Property
    Public Property TsukisuTo() As Integer
        Get
            Return Me.m_TsukisuTo
        End Get
        Set(ByVal Value As Integer)
            Me.m_TsukisuTo = Value
        End Set
    End Property
    Public Property KessanShiwakeKbn() As Integer
        Get
            Return Me.m_KessanShiwakeKbn
        End Get
        Set(ByVal Value As Integer)
            Me.m_KessanShiwakeKbn = Value
        End Set
    End Property
    Public Property KingakuTanni() As Integer
        Get
            Return Me.m_KingakuTanni
        End Get
        Set(ByVal Value As Integer)
            Me.m_KingakuTanni = Value
        End Set
    End Property
    Public Property TaishakuOutputKbn() As Integer
        Get
            Return Me.m_TaishakuOutputKbn
        End Get
        Set(ByVal Value As Integer)
            Me.m_TaishakuOutputKbn = Value
        End Set
    End Property

    Public Property SonnekiOutputKbn() As Integer
        Get
            Return Me.m_SonnekiOutputKbn
        End Get
        Set(ByVal Value As Integer)
            Me.m_SonnekiOutputKbn = Value
        End Set
    End Property

    Public Property UchiwakeOutputKbn() As Integer
        Get
            Return Me.m_UchiwakeOutputKbn
        End Get
        Set(ByVal Value As Integer)
            Me.m_UchiwakeOutputKbn = Value
        End Set
    End Property

    ''' <summary>
    ''' ChohyoKbn comes before UmeisaiOutputKbn among the properties but after it among the fields;
    ''' member order has no effect in VB.
    ''' </summary>
    Public Property ChohyoKbn() As Integer
        Get
            Return Me.m_ChohyoKbn
        End Get
        Set(ByVal Value As Integer)
            Me.m_ChohyoKbn = Value
        End Set
    End Property
    Public Property UmeisaiOutputKbn() As Integer
        Get
            Return Me.m_UmeisaiOutputKbn
        End Get
        Set(ByVal Value As Integer)
            Me.m_UmeisaiOutputKbn = Value
        End Set
    End Property

    Public Property ExcelOutputKbn() As Integer
        Get
            Return Me.m_ExcelOutputKbn
        End Get
        Set(ByVal Value As Integer)
            Me.m_ExcelOutputKbn = Value
        End Set
    End Property

End Class

''' <summary>
''' Holds only an output-style value; its property is named OutputStyle rather than OutputStyleDs as
''' in the other output holders, so code written against those will not compile against this class
''' without renaming.
''' </summary>
<Framework.Library.Attribute.ClassVersion("1.0.0")> _
Public Class ZaiGtShisanhyoOutputResultData
    Inherits Framework.Data.ResultData

    ''' <summary>
    ''' No initializer, so OutputStyle keeps the type default until set.
    ''' </summary>
    Private m_ZaiOutputStyleData As Fw.Data.ZaiOutputStyleData
    Public Property OutputStyle() As Fw.Data.ZaiOutputStyleData
        Get
            Return Me.m_ZaiOutputStyleData
        End Get
        Set(ByVal Value As Fw.Data.ZaiOutputStyleData)
            Me.m_ZaiOutputStyleData = Value
        End Set
    End Property
End Class

''' <summary>
''' Holds output settings and the header, detail and total arrays for the journal output;
''' m_OutputStyleDs is initialized with New when the holder is constructed, unlike the same-named
''' field in the form-style and blank-sheet holders, which has no initializer.
''' </summary>
Public Class ZaiGtShiwakeNikkichoOutputResultData
    Inherits Framework.Data.ResultData

    '帳票　出力対象フラグ
    Private m_OutputDataFlg As Boolean
    '帳票　出力スタイル
    Private m_OutputStyleDs As New Fw.Data.ZaiOutputStyleData
    '仕訳日記帳　ヘッダー情報データセット
    Private m_ShiwakeNikkichoHeaderDs() As Fw2.Data.CZaiShiwakeNikkichoHeaderData
    '仕訳日記帳　明細情報データセット
    Private m_ShiwakeNikkichoMeisaiDs() As Fw2.Data.CZaiShiwakeNikkichoMeisaiData
    '仕訳日記帳　合計情報データセット
    Private m_ShiwakeNikkichoGokeiDs() As Fw2.Data.CZaiShiwakeNikkichoGokeiData

    '電子帳簿保存対象フラグ
    Private _DenshiChoboShiyoKbn As Boolean

    '電子帳簿保存対象フラグ
    Public Property DenshiChoboShiyoKbn() As Boolean
        Get
            ' Boolean, so it starts False and has only two states.
            Return Me._DenshiChoboShiyoKbn
        End Get
        Set(ByVal value As Boolean)
            Me._DenshiChoboShiyoKbn = value
        End Set
    End Property

    '帳票　出力対象フラグ
    Public Property OutputDataFlg() As Boolean
        Get
            Return Me.m_OutputDataFlg
        End Get
        Set(ByVal Value As Boolean)
            Me.m_OutputDataFlg = Value
        End Set
    End Property
    '帳票　出力スタイル
    Public Property OutputStyleDs() As Fw.Data.ZaiOutputStyleData
        Get
            Return Me.m_OutputStyleDs
        End Get
        Set(ByVal Value As Fw.Data.ZaiOutputStyleData)
            ' Assigning here replaces the value created by the field initializer.
            Me.m_OutputStyleDs = Value
        End Set
    End Property

    '仕訳日記帳　ヘッダー情報データセット
    Public Property ShiwakeNikkichoHeaderDs() As Fw2.Data.CZaiShiwakeNikkichoHeaderData()
        Get
            ' Header, detail and total arrays are set separately; nothing checks that they
            ' correspond, so 2 headers with 5 detail rows and no totals are all accepted.
            Return Me.m_ShiwakeNikkichoHeaderDs
        End Get
        Set(ByVal Value As Fw2.Data.CZaiShiwakeNikkichoHeaderData())
            Me.m_ShiwakeNikkichoHeaderDs = Value
        End Set
    End Property
    '仕訳日記帳　明細情報データセット
    Public Property ShiwakeNikkichoMeisaiDs() As Fw2.Data.CZaiShiwakeNikkichoMeisaiData()
        Get
            ' Returns the caller's array reference, not a copy.
            Return Me.m_ShiwakeNikkichoMeisaiDs
        End Get
        Set(ByVal Value As Fw2.Data.CZaiShiwakeNikkichoMeisaiData())
            Me.m_ShiwakeNikkichoMeisaiDs = Value
        End Set
    End Property
    '仕訳日記帳　合計情報データセット
    Public Property ShiwakeNikkichoGokeiDs() As Fw2.Data.CZaiShiwakeNikkichoGokeiData()
        Get
            ' Total array, Nothing until assigned, since its field has no initializer.
            Return Me.m_ShiwakeNikkichoGokeiDs
        End Get
        Set(ByVal Value As Fw2.Data.CZaiShiwakeNikkichoGokeiData())
            Me.m_ShiwakeNikkichoGokeiDs = Value
        End Set
    End Property
End Class

''' <summary>
''' Adds four ZaiGtSuitochoResultData slots to its base class, each explicitly initialized to
''' Nothing; any subset may be filled, so a reader must check each slot before use.
''' </summary>
Public Class ZaiGtSuitochoOutputResultData
    Inherits Fw2.Data.ZaiFw2MotochoOutputResultDataBase
    '現金出納帳帳票データセット
    Private _GenkinSuitochoDs As ZaiGtSuitochoResultData = Nothing
    '現金出納帳帳票データセット
    Public Property GenkinSuitochoDs() As ZaiGtSuitochoResultData
        Get
            ' Fields and properties are interleaved here, each field sitting just above its
            ' property; the order has no effect.
            Return Me._GenkinSuitochoDs
        End Get
        Set(ByVal Value As ZaiGtSuitochoResultData)
            Me._GenkinSuitochoDs = Value
        End Set
    End Property
    '預金出納帳帳票データセット
    Private _YokinSuitochoDs As ZaiGtSuitochoResultData = Nothing
    '預金出納帳帳票データセット
    Public Property YokinSuitochoDs() As ZaiGtSuitochoResultData
        Get
            ' Independent of GenkinSuitochoDs; nothing here prevents the same value from being
            ' assigned to more than one slot.
            Return Me._YokinSuitochoDs
        End Get
        Set(ByVal Value As ZaiGtSuitochoResultData)
            Me._YokinSuitochoDs = Value
        End Set
    End Property
    '売掛帳帳票データセット
    Private _UrikakechoDs As ZaiGtSuitochoResultData = Nothing
    '売掛帳帳票データセット
    Public Property UrikakechoDs() As ZaiGtSuitochoResultData
        Get
            ' Returns whatever was last assigned; it stays Nothing when never set.
            Return Me._UrikakechoDs
        End Get
        Set(ByVal Value As ZaiGtSuitochoResultData)
            Me._UrikakechoDs = Value
        End Set
    End Property
    '買掛帳帳票データセット
    Private _KaikakechoDs As ZaiGtSuitochoResultData = Nothing
    '買掛帳帳票データセット
    Public Property KaikakechoDs() As ZaiGtSuitochoResultData
        Get
            Return Me._KaikakechoDs
        End Get
        Set(ByVal Value As ZaiGtSuitochoResultData)
            ' Last of the four slots; the setter stores the value without checking the other
            ' three.
            Me._KaikakechoDs = Value
        End Set
    End Property
End Class
