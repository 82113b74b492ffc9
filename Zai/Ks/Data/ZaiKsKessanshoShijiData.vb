' Carries a set of output choices as plain Integer and Boolean properties with no logic of their
' own. Each getter returns its field and each setter overwrites it, with no check on range or on
' how the values fit together. ZaiKsKessanshoResultData keeps one instance in KessanshoShiji and
' drops that reference on Dispose without disposing it.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersionAttribute("1.0.1")>
Public Class ZaiKsKessanshoShijiData
    Inherits ResultData

    ''' <summary>
    ''' Integer codes such as this one read 0 when unset, and nothing here limits them to known
    ''' values.
    ''' </summary>
    Dim m_KessanKbn As Integer
    Public Property KessanKbn() As Integer
        Get
            Return (Me.m_KessanKbn)
        End Get
        Set(ByVal Value As Integer)
            Me.m_KessanKbn = Value
        End Set
    End Property

    Dim m_OutputTsukisu As Integer
    Public Property OutputTsukisu() As Integer
        Get
            Return (Me.m_OutputTsukisu)
        End Get
        Set(ByVal Value As Integer)
            Me.m_OutputTsukisu = Value
        End Set
    End Property

    Dim m_ShihankiKbn As Integer
    Public Property ShihankiKbn() As Integer
        Get
            Return (Me.m_ShihankiKbn)
        End Get
        Set(ByVal Value As Integer)
            Me.m_ShihankiKbn = Value
        End Set
    End Property

    ''' <summary>
    ''' The name is spelled Tsukisuu with a double u, unlike FromTsukisu in
    ''' ZaiKsKessanshoResultData, so a search for one spelling misses the other.
    ''' </summary>
    Dim m_FromShihankiOutputTsukisuu As Integer
    Public Property FromShihankiOutputTsukisuu() As Integer
        Get
            Return (Me.m_FromShihankiOutputTsukisuu)
        End Get
        Set(ByVal Value As Integer)
            Me.m_FromShihankiOutputTsukisuu = Value
        End Set
    End Property
    ''' <summary>
    ''' Nothing checks this against FromShihankiOutputTsukisuu or OutputTsukisu. A To value below
    ''' the From value is stored as given.
    ''' </summary>
    Dim m_ToShihankiOutputTsukisuu As Integer
    Public Property ToShihankiOutputTsukisuu() As Integer
        Get
            Return (Me.m_ToShihankiOutputTsukisuu)
        End Get
        Set(ByVal Value As Integer)
            Me.m_ToShihankiOutputTsukisuu = Value
        End Set
    End Property

    Dim m_OutputShurui As Integer
    Public Property OutputShurui() As Integer
        Get
            Return (Me.m_OutputShurui)
        End Get
        Set(ByVal Value As Integer)
            Me.m_OutputShurui = Value
        End Set
    End Property

    Dim m_ExcelOutputKbn As Boolean
    Public Property ExcelOutputKbn() As Boolean
        Get
            Return (Me.m_ExcelOutputKbn)
        End Get
        Set(ByVal Value As Boolean)
            Me.m_ExcelOutputKbn = Value
        End Set
    End Property

    Dim m_ZenkiOutputKingaku As Integer
    Public Property ZenkiOutputKingaku() As Integer
        Get
            Return (Me.m_ZenkiOutputKingaku)
        End Get
        Set(ByVal Value As Integer)
            Me.m_ZenkiOutputKingaku = Value
        End Set
    End Property

    ''' <summary>
    ''' This is an Integer, while ZaiKsKessanshoResultData keeps Tanni as a String. No conversion
    ''' between the two appears in these classes.
    ''' </summary>
    Dim m_KingakuTanni As Integer
    Public Property KingakuTanni() As Integer
        Get
            Return (Me.m_KingakuTanni)
        End Get
        Set(ByVal Value As Integer)
            Me.m_KingakuTanni = Value
        End Set
    End Property

    ''' <summary>
    ''' The Boolean OutputKbn flags from here down are independent of one another. Each defaults to
    ''' False, so a newly created instance has every one of them off.
    ''' </summary>
    Dim m_HyoshiOutputKbn As Boolean
    Public Property HyoshiOutputKbn() As Boolean
        Get
            Return (Me.m_HyoshiOutputKbn)
        End Get
        Set(ByVal Value As Boolean)
            Me.m_HyoshiOutputKbn = Value
        End Set
    End Property

    Dim m_BsOutputKbn As Boolean
    Public Property BsOutputKbn() As Boolean
        Get
            Return (Me.m_BsOutputKbn)
        End Get
        Set(ByVal Value As Boolean)
            Me.m_BsOutputKbn = Value
        End Set
    End Property

    Dim m_ShisanOutputKbn As Boolean
    Public Property ShisanOutputKbn() As Boolean
        Get
            Return (Me.m_ShisanOutputKbn)
        End Get
        Set(ByVal Value As Boolean)
            Me.m_ShisanOutputKbn = Value
        End Set
    End Property

    Dim m_FusaiJunshisanOutputKbn As Boolean
    Public Property FusaiJunshisanOutputKbn() As Boolean
        Get
            Return (Me.m_FusaiJunshisanOutputKbn)
        End Get
        Set(ByVal Value As Boolean)
            Me.m_FusaiJunshisanOutputKbn = Value
        End Set
    End Property

    Dim m_PlOutputKbn As Boolean
    Public Property PlOutputKbn() As Boolean
        Get
            Return (Me.m_PlOutputKbn)
        End Get
        Set(ByVal Value As Boolean)
            Me.m_PlOutputKbn = Value
        End Set
    End Property

    Dim m_HanbaihiOutputKbn As Boolean
    Public Property HanbaihiOutputKbn() As Boolean
        Get
            Return (Me.m_HanbaihiOutputKbn)
        End Get
        Set(ByVal Value As Boolean)
            Me.m_HanbaihiOutputKbn = Value
        End Set
    End Property

    Dim m_SeizoOutputKbn As Boolean
    Public Property SeizoOutputKbn() As Boolean
        Get
            Return (Me.m_SeizoOutputKbn)
        End Get
        Set(ByVal Value As Boolean)
            Me.m_SeizoOutputKbn = Value
        End Set
    End Property

    Dim m_KabunushiOutputKbn As Boolean
    Public Property KabunushiOutputKbn() As Boolean
        Get
            Return (Me.m_KabunushiOutputKbn)
        End Get
        Set(ByVal Value As Boolean)
            Me.m_KabunushiOutputKbn = Value
        End Set
    End Property

    Dim m_ChukiOutputKbn As Boolean
    Public Property ChukiOutputKbn() As Boolean
        Get
            Return (Me.m_ChukiOutputKbn)
        End Get
        Set(ByVal Value As Boolean)
            Me.m_ChukiOutputKbn = Value
        End Set
    End Property

    Dim m_YakuinOutputKbn As Boolean
    Public Property YakuinOutputKbn() As Boolean
        Get
            Return (Me.m_YakuinOutputKbn)
        End Get
        Set(ByVal Value As Boolean)
            Me.m_YakuinOutputKbn = Value
        End Set
    End Property

    ''//2024.01.31 star XBRL対応
    Dim m_XbrlOutputKbn As Boolean = False
    ''' <summary>
    ''' The explicit False initializer equals the Boolean default, so this flag starts exactly like
    ''' the ones above it.
    ''' </summary>
    Public Property XbrlOutputKbn() As Boolean
        Get
            Return (Me.m_XbrlOutputKbn)
        End Get
        Set(ByVal Value As Boolean)
            Me.m_XbrlOutputKbn = Value
        End Set
    End Property
    ''//2024.01.31 end

End Class
