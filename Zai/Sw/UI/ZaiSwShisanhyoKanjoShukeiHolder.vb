' Carries the inputs of a simplified trial balance screen: a common holder, a month range, account
' and sub-account internal IDs and a closing class. Unlike the other holders that use the common
' holder, it forwards no property to it and does not create one. CommonData therefore reads
' Nothing until a caller assigns it. Each property is a plain read/write over its field.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
''' <summary>
''' 試算表（簡易）（短期入力）で使用する共通Holderを保持するHolder
''' </summary>
''' <VersionInfo>
''' 1.2.0
''' </VersionInfo>
<ClassVersionAttribute(("1.2.0"))> _
Public Class ZaiSwShisanhyoKanjoShukeiHolder
    Inherits DataHolder

#Region " メンバ変数"

    ''' <summary>
    ''' The common holder is left as Nothing on construction. Code that reads CommonData and then
    ''' its members must assign one first, or it gets NullReferenceException.
    ''' </summary>
    Private m_CommonData As ZaiSwMotochoNikkichoCommonHolder

    ''' <summary>自月</summary>
    Private m_FromTsuki As Integer

    ''' <summary>至月</summary>
    Private m_ToTsuki As Integer

    ''' <summary>科目内部ID</summary>
    Private m_KamokuNaibuID As Integer = -1

    ''' <summary>補助内部ID</summary>
    Private m_HojoNaibuID As Integer = -1

    ''' <summary>決算区分</summary>
    Private m_KessanKbn As String

#End Region

#Region " プロパティ"

    ''' <summary>共通Holder</summary>
    Public Property CommonData() As ZaiSwMotochoNikkichoCommonHolder
        Get
            Return m_CommonData
        End Get
        Set(ByVal value As ZaiSwMotochoNikkichoCommonHolder)
            m_CommonData = value
        End Set
    End Property

    ''' <summary>自月</summary>
    Public Property FromTsuki() As Integer
        Get
            ' The months are stored as given, with no check against each other or against the
            ' common holder's effective months.
            Return m_FromTsuki
        End Get
        Set(ByVal Value As Integer)
            m_FromTsuki = Value
        End Set
    End Property

    ''' <summary>至月</summary>
    Public Property ToTsuki() As Integer
        Get
            Return m_ToTsuki
        End Get
        Set(ByVal Value As Integer)
            m_ToTsuki = Value
        End Set
    End Property

    ''' <summary>科目内部ID</summary>
    Public Property KamokuNaibuID() As Integer
        Get
            ' The internal IDs return -1 until assigned, instead of the Integer default 0.
            Return m_KamokuNaibuID
        End Get
        Set(ByVal Value As Integer)
            m_KamokuNaibuID = Value
        End Set
    End Property

    ''' <summary>補助内部ID</summary>
    Public Property HojoNaibuID() As Integer
        Get
            Return m_HojoNaibuID
        End Get
        Set(ByVal Value As Integer)
            m_HojoNaibuID = Value
        End Set
    End Property

    ''' <summary>決算区分</summary>
    Public Property KessanKbn() As String
        Get
            ' The closing class is held as a String that starts as Nothing, while
            ' ZaiSwMotochoInputHolder keeps its closing class as an Integer.
            Return m_KessanKbn
        End Get
        Set(ByVal Value As String)
            m_KessanKbn = Value
        End Set
    End Property

#End Region

End Class
