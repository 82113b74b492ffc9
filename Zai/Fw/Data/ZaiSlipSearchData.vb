''' <summary>
''' Carries the criteria for a slip search as a mutable set of properties with no logic of its own.
''' Every property except TokureiName reads and writes a private m_ field of the same name, and
''' TokureiName is auto-implemented. Nothing is validated, converted or compared, so values may be
''' set in any order and each From/To pair can hold a reversed range. Unset criteria can be
''' recognized only by type defaults, which differ: 0 for Integer, Nothing for String and the two
''' amounts, Date.MinValue for dates, False for Boolean, and String.Empty for TokureiName.
''' </summary>
Public Class ZaiSlipSearchData
    ''' <summary>
    ''' Typed as Date despite the Str suffix, so it never holds text. An unassigned instance returns
    ''' Date.MinValue (midnight, 1 January of year 1), which a caller must itself treat as no start
    ''' date, because the class keeps no separate flag.
    ''' </summary>
    Private m_DenpyoDateStr As Date
    Public Property DenpyoDateStr() As Date
        Get
            Return (Me.m_DenpyoDateStr)
        End Get
        Set(ByVal value As Date)
            Me.m_DenpyoDateStr = value
        End Set
    End Property

    ''' <summary>
    ''' A plain Boolean stored next to the start date but independent of it. It defaults to False
    ''' and setting the date does not change it, so callers must set both when they mean them to go
    ''' together.
    ''' </summary>
    Private m_DenpyoDateStrKessanKbn As Boolean
    Public Property DenpyoDateStrKessanKbn() As Boolean
        Get
            Return (Me.m_DenpyoDateStrKessanKbn)
        End Get
        Set(ByVal value As Boolean)
            Me.m_DenpyoDateStrKessanKbn = value
        End Set
    End Property

    ''' <summary>
    ''' No check ties this to DenpyoDateStr, so an end earlier than the start is stored as given. An
    ''' unset end also reads as Date.MinValue, the same value as an unset start.
    ''' </summary>
    Private m_DenpyoDateEnd As Date
    Public Property DenpyoDateEnd() As Date
        Get
            Return (Me.m_DenpyoDateEnd)
        End Get
        Set(ByVal value As Date)
            Me.m_DenpyoDateEnd = value
        End Set
    End Property

    Private m_DenpyoDateEndKessanKbn As Boolean
    Public Property DenpyoDateEndKessanKbn() As Boolean
        Get
            Return (Me.m_DenpyoDateEndKessanKbn)
        End Get
        Set(ByVal value As Boolean)
            Me.m_DenpyoDateEndKessanKbn = value
        End Set
    End Property

    ''' <summary>
    ''' The NaibuID From/To Integer pairs default to 0, which cannot be told apart from an explicit
    ''' 0, so a consumer must decide whether 0 means no bound. Each Kamoku bound and its Hojo bound
    ''' are separate fields: a From of Kamoku 5 with Hojo 0 is just two numbers here, with no
    ''' combined ordering.
    ''' </summary>
    Private m_KariKamokuNaibuIDFrom As Integer
    Public Property KariKamokuNaibuIDFrom() As Integer
        Get
            Return (Me.m_KariKamokuNaibuIDFrom)
        End Get
        Set(ByVal value As Integer)
            Me.m_KariKamokuNaibuIDFrom = value
        End Set
    End Property

    Private m_KariHojoNaibuIDFrom As Integer
    Public Property KariHojoNaibuIDFrom() As Integer
        Get
            Return (Me.m_KariHojoNaibuIDFrom)
        End Get
        Set(ByVal value As Integer)
            Me.m_KariHojoNaibuIDFrom = value
        End Set
    End Property

    Private m_KariKamokuNaibuIDTo As Integer
    Public Property KariKamokuNaibuIDTo() As Integer
        Get
            Return (Me.m_KariKamokuNaibuIDTo)
        End Get
        Set(ByVal value As Integer)
            Me.m_KariKamokuNaibuIDTo = value
        End Set
    End Property

    Private m_KariHojoNaibuIDTo As Integer
    Public Property KariHojoNaibuIDTo() As Integer
        Get
            Return (Me.m_KariHojoNaibuIDTo)
        End Get
        Set(ByVal value As Integer)
            Me.m_KariHojoNaibuIDTo = value
        End Set
    End Property

    ''' <summary>
    ''' String-typed and Nothing until set. VB's = comparison treats Nothing and "" as equal while
    ''' Is Nothing tells them apart, so the test a consumer uses decides whether an empty assignment
    ''' counts as unset.
    ''' </summary>
    Private m_KariRonriKbn As String
    Public Property KariRonriKbn() As String
        Get
            Return (Me.m_KariRonriKbn)
        End Get
        Set(ByVal value As String)
            Me.m_KariRonriKbn = value
        End Set
    End Property

    ''' <summary>
    ''' Mirrors the Kari NaibuID block field for field, with the same 0 defaults and no From/To
    ''' ordering check.
    ''' </summary>
    Private m_KashiKamokuNaibuIDFrom As Integer
    Public Property KashiKamokuNaibuIDFrom() As Integer
        Get
            Return (Me.m_KashiKamokuNaibuIDFrom)
        End Get
        Set(ByVal value As Integer)
            Me.m_KashiKamokuNaibuIDFrom = value
        End Set
    End Property

    Private m_KashiHojoNaibuIDFrom As Integer
    Public Property KashiHojoNaibuIDFrom() As Integer
        Get
            Return (Me.m_KashiHojoNaibuIDFrom)
        End Get
        Set(ByVal value As Integer)
            Me.m_KashiHojoNaibuIDFrom = value
        End Set
    End Property

    Private m_KashiKamokuNaibuIDTo As Integer
    Public Property KashiKamokuNaibuIDTo() As Integer
        Get
            Return (Me.m_KashiKamokuNaibuIDTo)
        End Get
        Set(ByVal value As Integer)
            Me.m_KashiKamokuNaibuIDTo = value
        End Set
    End Property

    Private m_KashiHojoNaibuIDTo As Integer
    Public Property KashiHojoNaibuIDTo() As Integer
        Get
            Return (Me.m_KashiHojoNaibuIDTo)
        End Get
        Set(ByVal value As Integer)
            Me.m_KashiHojoNaibuIDTo = value
        End Set
    End Property

    Private m_KessanShiwakeKbn As String
    Public Property KessanShiwakeKbn() As String
        Get
            Return (Me.m_KessanShiwakeKbn)
        End Get
        Set(ByVal value As String)
            Me.m_KessanShiwakeKbn = value
        End Set
    End Property

    ''' <summary>
    ''' Slip number range as Integer. A From of 10 and a To of 5 are kept unchanged, and both read 0
    ''' until assigned, so an unset range looks the same as the exact range 0 to 0.
    ''' </summary>
    Private m_DenpyoNumberFrom As Integer
    Public Property DenpyoNumberFrom() As Integer
        Get
            Return (Me.m_DenpyoNumberFrom)
        End Get
        Set(ByVal value As Integer)
            Me.m_DenpyoNumberFrom = value
        End Set
    End Property

    Private m_DenpyoNumberTo As Integer
    Public Property DenpyoNumberTo() As Integer
        Get
            Return (Me.m_DenpyoNumberTo)
        End Get
        Set(ByVal value As Integer)
            Me.m_DenpyoNumberTo = value
        End Set
    End Property

    ''' <summary>
    ''' Declared without As, so the field and its property are Object. Any value, such as an
    ''' Integer, a Decimal or a String, is stored without conversion (value types boxed), and
    ''' readers must cast it back. Starting at Nothing lets an unset lower amount be told apart from
    ''' an amount of 0, unlike the Integer ranges.
    ''' </summary>
    Private m_KingakuFrom = Nothing
    Public Property KingakuFrom()
        Get
            Return (Me.m_KingakuFrom)
        End Get
        Set(ByVal value)
            Me.m_KingakuFrom = value
        End Set
    End Property

    ''' <summary>
    ''' Same Object typing as KingakuFrom. The two bounds may hold different runtime types, so
    ''' comparing them depends on the conversion the caller applies.
    ''' </summary>
    Private m_KingakuTo = Nothing
    Public Property KingakuTo()
        Get
            Return (Me.m_KingakuTo)
        End Get
        Set(ByVal value)
            Me.m_KingakuTo = value
        End Set
    End Property


    ''' <summary>
    ''' Three separate text slots rather than a list. Each is Nothing until set, and a caller
    ''' combining them must skip unset ones itself.
    ''' </summary>
    Private m_Tekiyo1 As String
    Public Property Tekiyo1() As String
        Get
            Return (Me.m_Tekiyo1)
        End Get
        Set(ByVal value As String)
            Me.m_Tekiyo1 = value
        End Set
    End Property

    Private m_Tekiyo2 As String
    Public Property Tekiyo2() As String
        Get
            Return (Me.m_Tekiyo2)
        End Get
        Set(ByVal value As String)
            Me.m_Tekiyo2 = value
        End Set
    End Property

    Private m_Tekiyo3 As String
    Public Property Tekiyo3() As String
        Get
            Return (Me.m_Tekiyo3)
        End Get
        Set(ByVal value As String)
            Me.m_Tekiyo3 = value
        End Set
    End Property

    ''' <summary>
    ''' Held as a String beside the three text slots. The class does not interpret it, so how it
    ''' relates Tekiyo1 to Tekiyo3 is decided wherever the criteria are consumed.
    ''' </summary>
    Private m_TekiyoRonriKbn As String
    Public Property TekiyoRonriKbn() As String
        Get
            Return (Me.m_TekiyoRonriKbn)
        End Get
        Set(ByVal value As String)
            Me.m_TekiyoRonriKbn = value
        End Set
    End Property

    ''' <summary>
    ''' The Bumon block mixes a String Kbn with Integer NaibuID bounds. The bounds default to 0 and
    ''' the Kbn defaults to Nothing, so an untouched block holds two kinds of empty value.
    ''' </summary>
    Private m_BumonKariKashiKbn As String
    Public Property BumonKariKashiKbn() As String
        Get
            Return (Me.m_BumonKariKashiKbn)
        End Get
        Set(ByVal value As String)
            Me.m_BumonKariKashiKbn = value
        End Set
    End Property

    Private m_BumonNaibuIDFrom As Integer
    Public Property BumonNaibuIDFrom() As Integer
        Get
            Return (Me.m_BumonNaibuIDFrom)
        End Get
        Set(ByVal value As Integer)
            Me.m_BumonNaibuIDFrom = value
        End Set
    End Property

    Private m_BumonNaibuIDTo As Integer
    Public Property BumonNaibuIDTo() As Integer
        Get
            Return (Me.m_BumonNaibuIDTo)
        End Get
        Set(ByVal value As Integer)
            Me.m_BumonNaibuIDTo = value
        End Set
    End Property

    ''' <summary>
    ''' Input, Zeiritsu, Kazei and Seikyu each repeat a KariKashiKbn/MatchKbn/value trio of Strings,
    ''' except that Kazei uses an Integer KazeiKbnFrom/KazeiKbnTo range in place of the single
    ''' value.
    ''' </summary>
    Private m_InputKariKashiKbn As String
    Public Property InputKariKashiKbn() As String
        Get
            Return (Me.m_InputKariKashiKbn)
        End Get
        Set(ByVal value As String)
            Me.m_InputKariKashiKbn = value
        End Set
    End Property

    Private m_InputMatchKbn As String
    Public Property InputMatchKbn() As String
        Get
            Return (Me.m_InputMatchKbn)
        End Get
        Set(ByVal value As String)
            Me.m_InputMatchKbn = value
        End Set
    End Property

    Private m_InputKbn As String
    Public Property InputKbn() As String
        Get
            Return (Me.m_InputKbn)
        End Get
        Set(ByVal value As String)
            Me.m_InputKbn = value
        End Set
    End Property

    Private m_ZeiritsuKariKashiKbn As String
    Public Property ZeiritsuKariKashiKbn() As String
        Get
            Return (Me.m_ZeiritsuKariKashiKbn)
        End Get
        Set(ByVal value As String)
            Me.m_ZeiritsuKariKashiKbn = value
        End Set
    End Property

    Private m_ZeiritsuMatchKbn As String
    Public Property ZeiritsuMatchKbn() As String
        Get
            Return (Me.m_ZeiritsuMatchKbn)
        End Get
        Set(ByVal value As String)
            Me.m_ZeiritsuMatchKbn = value
        End Set
    End Property

    Private m_ZeiritsuKbn As String
    Public Property ZeiritsuKbn() As String
        Get
            Return (Me.m_ZeiritsuKbn)
        End Get
        Set(ByVal value As String)
            Me.m_ZeiritsuKbn = value
        End Set
    End Property

    Private m_KazeiKariKashiKbn As String
    Public Property KazeiKariKashiKbn() As String
        Get
            Return (Me.m_KazeiKariKashiKbn)
        End Get
        Set(ByVal value As String)
            Me.m_KazeiKariKashiKbn = value
        End Set
    End Property

    Private m_KazeiMatchKbn As String
    Public Property KazeiMatchKbn() As String
        Get
            Return (Me.m_KazeiMatchKbn)
        End Get
        Set(ByVal value As String)
            Me.m_KazeiMatchKbn = value
        End Set
    End Property

    ''' <summary>
    ''' Integer bounds defaulting to 0. A From greater than its To is stored without complaint.
    ''' </summary>
    Private m_KazeiKbnFrom As Integer
    Public Property KazeiKbnFrom() As Integer
        Get
            Return (Me.m_KazeiKbnFrom)
        End Get
        Set(ByVal value As Integer)
            Me.m_KazeiKbnFrom = value
        End Set
    End Property

    Private m_KazeiKbnTo As Integer
    Public Property KazeiKbnTo() As Integer
        Get
            Return (Me.m_KazeiKbnTo)
        End Get
        Set(ByVal value As Integer)
            Me.m_KazeiKbnTo = value
        End Set
    End Property

    Private m_SeikyuKariKashiKbn As String
    Public Property SeikyuKariKashiKbn() As String
        Get
            Return (Me.m_SeikyuKariKashiKbn)
        End Get
        Set(ByVal value As String)
            Me.m_SeikyuKariKashiKbn = value
        End Set
    End Property

    Private m_SeikyuMatchKbn As String
    Public Property SeikyuMatchKbn() As String
        Get
            Return (Me.m_SeikyuMatchKbn)
        End Get
        Set(ByVal value As String)
            Me.m_SeikyuMatchKbn = value
        End Set
    End Property

    Private m_SeikyuKbn As String
    Public Property SeikyuKbn() As String
        Get
            Return (Me.m_SeikyuKbn)
        End Get
        Set(ByVal value As String)
            Me.m_SeikyuKbn = value
        End Set
    End Property

    ''' <summary>
    ''' Unlike the other Kbn members, this one is an Integer, so it reads 0 rather than Nothing when
    ''' never assigned.
    ''' </summary>
    Private m_ZeikomiSanmanKbn As Integer
    Public Property ZeikomiSanmanKbn() As Integer
        Get
            Return (Me.m_ZeikomiSanmanKbn)
        End Get
        Set(ByVal value As Integer)
            Me.m_ZeikomiSanmanKbn = value
        End Set
    End Property


    Private m_KakuninMarkNaibuID As Integer
    Public Property KakuninMarkNaibuID() As Integer
        Get
            Return (Me.m_KakuninMarkNaibuID)
        End Get
        Set(ByVal value As Integer)
            Me.m_KakuninMarkNaibuID = value
        End Set
    End Property

    ''' <summary>
    ''' Enum-typed, so a new instance holds the ClipNoteColorType value whose underlying number is
    ''' 0, whether or not the enum names such a member. Nothing here limits the field to named
    ''' members.
    ''' </summary>
    Private m_FusenColorKbn As ZaiFwConst.ClipNoteColorType
    Public Property FusenColorKbn() As ZaiFwConst.ClipNoteColorType
        Get
            Return (Me.m_FusenColorKbn)
        End Get
        Set(ByVal value As ZaiFwConst.ClipNoteColorType)
            Me.m_FusenColorKbn = value
        End Set
    End Property

    ''' <summary>
    ''' Independent of the color, so text can be set while the color keeps its default, and the
    ''' other way round.
    ''' </summary>
    Private m_FusenText As String
    Public Property FusenText() As String
        Get
            Return (Me.m_FusenText)
        End Get
        Set(ByVal value As String)
            Me.m_FusenText = value
        End Set
    End Property

    Private m_NaibuTorihikiKbn As String
    Public Property NaibuTorihikiKbn() As String
        Get
            Return (Me.m_NaibuTorihikiKbn)
        End Get
        Set(ByVal value As String)
            Me.m_NaibuTorihikiKbn = value
        End Set
    End Property

    ''' <summary>
    ''' Nothing until set, with no default applied. A consumer decides what an unset value means for
    ''' deleted slips.
    ''' </summary>
    Private m_DeleteKbn As String
    Public Property DeleteKbn() As String
        Get
            Return (Me.m_DeleteKbn)
        End Get
        Set(ByVal value As String)
            Me.m_DeleteKbn = value
        End Set
    End Property

    ''' <summary>
    ''' The Code bounds hold Kamoku codes as Integer but Hojo and Bumon codes as String. A String
    ''' keeps leading zeros such as "007", while an Integer Kamoku code entered as 007 is stored as
    ''' 7. Nothing keeps these Code fields consistent with the NaibuID fields.
    ''' </summary>
    Private m_KashiKamokuCodeFrom As Integer
    Public Property KashiKamokuCodeFrom() As Integer
        Get
            Return (Me.m_KashiKamokuCodeFrom)
        End Get
        Set(ByVal value As Integer)
            Me.m_KashiKamokuCodeFrom = value
        End Set
    End Property

    Private m_KashiHojoCodeFrom As String
    Public Property KashiHojoCodeFrom() As String
        Get
            Return (Me.m_KashiHojoCodeFrom)
        End Get
        Set(ByVal value As String)
            Me.m_KashiHojoCodeFrom = value
        End Set
    End Property

    Private m_BumonCodeFrom As String
    Public Property BumonCodeFrom() As String
        Get
            Return (Me.m_BumonCodeFrom)
        End Get
        Set(ByVal value As String)
            Me.m_BumonCodeFrom = value
        End Set
    End Property

    Private m_KashiKamokuCodeTo As Integer
    Public Property KashiKamokuCodeTo() As Integer
        Get
            Return (Me.m_KashiKamokuCodeTo)
        End Get
        Set(ByVal value As Integer)
            Me.m_KashiKamokuCodeTo = value
        End Set
    End Property

    Private m_KashiHojoCodeTo As String
    Public Property KashiHojoCodeTo() As String
        Get
            Return (Me.m_KashiHojoCodeTo)
        End Get
        Set(ByVal value As String)
            Me.m_KashiHojoCodeTo = value
        End Set
    End Property

    Private m_BumonCodeTo As String
    Public Property BumonCodeTo() As String
        Get
            Return (Me.m_BumonCodeTo)
        End Get
        Set(ByVal value As String)
            Me.m_BumonCodeTo = value
        End Set
    End Property

    ''' <summary>
    ''' The Kari Code bounds repeat the Kashi pattern with an Integer Kamoku and a String Hojo. The
    ''' class has only one BumonCodeFrom/To pair, declared among the Kashi members.
    ''' </summary>
    Private m_KariKamokuCodeFrom As Integer
    Public Property KariKamokuCodeFrom() As Integer
        Get
            Return (Me.m_KariKamokuCodeFrom)
        End Get
        Set(ByVal value As Integer)
            Me.m_KariKamokuCodeFrom = value
        End Set
    End Property

    Private m_KariHojoCodeFrom As String
    Public Property KariHojoCodeFrom() As String
        Get
            Return (Me.m_KariHojoCodeFrom)
        End Get
        Set(ByVal value As String)
            Me.m_KariHojoCodeFrom = value
        End Set
    End Property

    Private m_KariKamokuCodeTo As Integer
    Public Property KariKamokuCodeTo() As Integer
        Get
            Return (Me.m_KariKamokuCodeTo)
        End Get
        Set(ByVal value As Integer)
            Me.m_KariKamokuCodeTo = value
        End Set
    End Property

    Private m_KariHojoCodeTo As String
    Public Property KariHojoCodeTo() As String
        Get
            Return (Me.m_KariHojoCodeTo)
        End Get
        Set(ByVal value As String)
            Me.m_KariHojoCodeTo = value
        End Set
    End Property

    ''' <summary>
    ''' Its hidden backing field is _TokureiName. The String.Empty initializer makes a new instance
    ''' read "" rather than Nothing, so an Is Nothing test on it returns False, whereas = Nothing or
    ''' String.IsNullOrEmpty returns True.
    ''' </summary>
    Public Property TokureiName() As String = String.Empty
End Class
