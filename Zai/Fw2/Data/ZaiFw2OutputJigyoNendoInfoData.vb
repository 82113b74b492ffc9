' Holds a From and To pair of JigyoNendo values plus a CZaiOutputTsukisuData object, through plain
' get/set properties with no logic. Each end is stored twice: once as a DateTime and once as
' separate era, year, month and day fields. Nothing in the class links the two forms, so a caller
' that changes one form must set the other itself. No field is validated.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
<ClassVersionAttribute("1.7.0")>
Public Class ZaiFw2OutputJigyoNendoInfoData
    ''' <summary>
    ''' Starts at the DateTime default, midnight on 1 January of year 1, until FromJigyoNendo is
    ''' assigned.
    ''' </summary>
    Private m_FromJigyoNendo As DateTime
    ''' <summary>
    ''' The era string starts as Nothing, and the year, month and day fields below start at 0. Any
    ''' Integer is accepted, so a month of 13 is stored unchanged.
    ''' </summary>
    Private m_FromJigyoNendoEra As String
    Private m_FromJigyoNendoYear As Integer
    Private m_FromJigyoNendoMonth As Integer
    Private m_FromJigyoNendoDay As Integer
    ''' <summary>
    ''' The To side mirrors the From side field for field, with the same defaults. Nothing checks
    ''' that it falls after the From value.
    ''' </summary>
    Private m_ToJigyoNendo As DateTime
    Private m_ToJigyoNendoEra As String
    Private m_ToJigyoNendoYear As Integer
    Private m_ToJigyoNendoMonth As Integer
    Private m_ToJigyoNendoDay As Integer
    ''' <summary>
    ''' Created with each instance, so OutputTsukisuData returns a ready object until a caller
    ''' assigns Nothing through the setter.
    ''' </summary>
    Private m_OutputTsukisuData As CZaiOutputTsukisuData = New CZaiOutputTsukisuData

    ''' <summary>
    ''' The constructor does nothing, so every starting value comes from the field declarations
    ''' above.
    ''' </summary>
    Public Sub New()
    End Sub

    Public Property FromJigyoNendo() As DateTime
        Get
            Return Me.m_FromJigyoNendo
        End Get
        Set(ByVal Value As DateTime)
            ' Stores the DateTime as given, and the era, year, month and day properties are not
            ' recomputed from it.
            Me.m_FromJigyoNendo = Value
        End Set
    End Property

    Public Property FromJigyoNendoEra() As String
        Get
            Return Me.m_FromJigyoNendoEra
        End Get
        Set(ByVal Value As String)
            Me.m_FromJigyoNendoEra = Value
        End Set
    End Property

    Public Property FromJigyoNendoYear() As Integer
        Get
            Return Me.m_FromJigyoNendoYear
        End Get
        Set(ByVal Value As Integer)
            Me.m_FromJigyoNendoYear = Value
        End Set
    End Property

    Public Property FromJigyoNendoMonth() As Integer
        Get
            Return Me.m_FromJigyoNendoMonth
        End Get
        Set(ByVal Value As Integer)
            Me.m_FromJigyoNendoMonth = Value
        End Set
    End Property

    Public Property FromJigyoNendoDay() As Integer
        Get
            Return Me.m_FromJigyoNendoDay
        End Get
        Set(ByVal Value As Integer)
            Me.m_FromJigyoNendoDay = Value
        End Set
    End Property

    Public Property ToJigyoNendo() As DateTime
        Get
            Return Me.m_ToJigyoNendo
        End Get
        Set(ByVal Value As DateTime)
            Me.m_ToJigyoNendo = Value
        End Set
    End Property

    Public Property ToJigyoNendoEra() As String
        Get
            Return Me.m_ToJigyoNendoEra
        End Get
        Set(ByVal Value As String)
            Me.m_ToJigyoNendoEra = Value
        End Set
    End Property

    Public Property ToJigyoNendoYear() As Integer
        Get
            Return Me.m_ToJigyoNendoYear
        End Get
        Set(ByVal Value As Integer)
            Me.m_ToJigyoNendoYear = Value
        End Set
    End Property

    Public Property ToJigyoNendoMonth() As Integer
        Get
            Return Me.m_ToJigyoNendoMonth
        End Get
        Set(ByVal Value As Integer)
            Me.m_ToJigyoNendoMonth = Value
        End Set
    End Property

    Public Property ToJigyoNendoDay() As Integer
        Get
            Return Me.m_ToJigyoNendoDay
        End Get
        Set(ByVal Value As Integer)
            Me.m_ToJigyoNendoDay = Value
        End Set
    End Property

    Public Property OutputTsukisuData() As CZaiOutputTsukisuData
        Get
            Return Me.m_OutputTsukisuData
        End Get
        Set(ByVal Value As CZaiOutputTsukisuData)
            Me.m_OutputTsukisuData = Value
        End Set
    End Property

End Class
