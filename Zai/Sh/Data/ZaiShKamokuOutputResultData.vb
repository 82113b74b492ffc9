' Holds the result of an output run as a ResultData subclass. It carries a Boolean flag, an output
' style data set, separate detail and total data sets, a from/to range kept as a String plus year,
' month and day Integers on each side, an Integer DirectDebitKbn and a Boolean
' ShiwakeFirstInputKbn. Every property is a plain get/set over its own private field, with no
' checks or derived values, so callers can fill it in any order and read back exactly what they
' stored. No reference field is created here, so each stays Nothing until a caller assigns it.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class ZaiShKamokuOutputResultData
    Inherits ResultData

    Private m_OutputDataFlg As Boolean
    Private m_OutputStyleDs As ZaiOutputStyleData
    ''' <summary>
    ''' The detail and total data sets are independent references with nothing here linking them, so
    ''' each must be assigned on its own.
    ''' </summary>
    Private m_ShKamokuOutputMeisaiDs As CZaiKamokuOutputMeisaiData
    Private m_ShKamokuOutputGokeiDs As CZaiKamokuOutputGokeiData

    ''' <summary>
    ''' The from and to bounds are stored as separate parts, not as a date value, so nothing checks
    ''' that a day fits its month or that the from bound precedes the to bound; FromMonth 2 with
    ''' FromDay 30 is kept exactly as given.
    ''' </summary>
    Private m_FromGengo As String
    Private m_FromYear As Integer
    Private m_FromMonth As Integer
    Private m_FromDay As Integer
    Private m_ToGengo As String
    Private m_ToYear As Integer
    Private m_ToMonth As Integer
    Private m_ToDay As Integer
    ''' <summary>
    ''' Integer code stored as given; no range is checked, so any Integer value, including
    ''' negatives, round-trips through the property unchanged.
    ''' </summary>
    Private m_DirectDebitKbn As Integer

    Private m_ShiwakeFirstInputKbn As Boolean

    ''' <summary>
    ''' Setters keep the value as passed; the data set properties hold references, so later changes
    ''' to a passed object are visible through its getter.
    ''' </summary>
    Public Property OutputDataFlg() As Boolean
        Get
            Return Me.m_OutputDataFlg
        End Get
        Set(ByVal value As Boolean)
            Me.m_OutputDataFlg = value
        End Set
    End Property
    Public Property OutputStyleDs() As ZaiOutputStyleData
        Get
            Return Me.m_OutputStyleDs
        End Get
        Set(ByVal value As ZaiOutputStyleData)
            Me.m_OutputStyleDs = value
        End Set
    End Property
    Public Property ShKamokuOutputMeisaiDs() As CZaiKamokuOutputMeisaiData
        Get
            Return Me.m_ShKamokuOutputMeisaiDs
        End Get
        Set(ByVal value As CZaiKamokuOutputMeisaiData)
            Me.m_ShKamokuOutputMeisaiDs = value
        End Set
    End Property
    Public Property ShKamokuOutputGokeiDs() As CZaiKamokuOutputGokeiData
        Get
            Return Me.m_ShKamokuOutputGokeiDs
        End Get
        Set(ByVal value As CZaiKamokuOutputGokeiData)
            Me.m_ShKamokuOutputGokeiDs = value
        End Set
    End Property

    Public Property FromGengo() As String
        Get
            Return m_FromGengo
        End Get
        Set(ByVal value As String)
            m_FromGengo = value
        End Set
    End Property

    Public Property FromYear() As Integer
        Get
            Return m_FromYear
        End Get
        Set(ByVal value As Integer)
            m_FromYear = value
        End Set
    End Property

    Public Property FromMonth() As Integer
        Get
            Return m_FromMonth
        End Get
        Set(ByVal value As Integer)
            m_FromMonth = value
        End Set
    End Property

    Public Property FromDay() As Integer
        Get
            Return m_FromDay
        End Get
        Set(ByVal value As Integer)
            m_FromDay = value
        End Set
    End Property

    Public Property ToGengo() As String
        Get
            Return m_ToGengo
        End Get
        Set(ByVal value As String)
            m_ToGengo = value
        End Set
    End Property

    Public Property ToYear() As Integer
        Get
            Return m_ToYear
        End Get
        Set(ByVal value As Integer)
            m_ToYear = value
        End Set
    End Property

    Public Property ToMonth() As Integer
        Get
            Return m_ToMonth
        End Get
        Set(ByVal value As Integer)
            m_ToMonth = value
        End Set
    End Property

    Public Property ToDay() As Integer
        Get
            Return m_ToDay
        End Get
        Set(ByVal value As Integer)
            m_ToDay = value
        End Set
    End Property

    Public Property DirectDebitKbn() As Integer
        Get
            Return m_DirectDebitKbn
        End Get
        Set(ByVal value As Integer)
            m_DirectDebitKbn = value
        End Set
    End Property

    Public Property ShiwakeFirstInputKbn() As Boolean
        Get
            Return m_ShiwakeFirstInputKbn
        End Get
        Set(ByVal value As Boolean)
            m_ShiwakeFirstInputKbn = value
        End Set
    End Property

End Class
