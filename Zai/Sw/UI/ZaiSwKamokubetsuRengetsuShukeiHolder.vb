' Carries a selection of account, sub-account and department, plus an account category, a period
' category, a settlement flag and change-tracking values, between screens as plain get/set
' properties on a DataHolder subclass. Its members match ZaiSwHibetsushukeiHolder, except that
' this class adds KamokuKbn and has no Hyojitsuki or Year. Each getter returns the last value
' assigned or else the field's initial value. Nothing validates input or keeps an ID, code and
' name group consistent.
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class ZaiSwKamokubetsuRengetsuShukeiHolder
    Inherits Framework.UI.DataHolder

    Public Sub New()
    End Sub

    ''' <summary>
    ''' KamokuKbn, like every integer field here, starts at -1 rather than 0 until a caller assigns
    ''' it.
    ''' </summary>
    Private m_KamokuKbn As Integer = -1
    Public Property KamokuKbn() As Integer
        Get
            Return m_KamokuKbn
        End Get
        Set(ByVal value As Integer)
            m_KamokuKbn = value
        End Set
    End Property

    Private m_KamokuNaibuID As Integer = -1
    Public Property KamokuNaibuID() As Integer
        Get
            Return m_KamokuNaibuID
        End Get
        Set(ByVal value As Integer)
            m_KamokuNaibuID = value
        End Set
    End Property

    ''' <summary>
    ''' The account code is an Integer while the sub-account and department codes are strings, so
    ''' callers convert differently for each.
    ''' </summary>
    Private m_KamokuCode As Integer = -1
    Public Property KamokuCode() As Integer
        Get
            Return m_KamokuCode
        End Get
        Set(ByVal value As Integer)
            m_KamokuCode = value
        End Set
    End Property

    Private m_KamokuName As String = ""
    Public Property KamokuName() As String
        Get
            Return m_KamokuName
        End Get
        Set(ByVal value As String)
            m_KamokuName = value
        End Set
    End Property

    Private m_HojoNaibuID As Integer = -1
    Public Property HojoNaibuID() As Integer
        Get
            Return m_HojoNaibuID
        End Get
        Set(ByVal value As Integer)
            m_HojoNaibuID = value
        End Set
    End Property

    Private m_HojoCode As String = ""
    Public Property HojoCode() As String
        Get
            Return m_HojoCode
        End Get
        Set(ByVal value As String)
            m_HojoCode = value
        End Set
    End Property

    Private m_HojoName As String = ""
    Public Property HojoName() As String
        Get
            Return m_HojoName
        End Get
        Set(ByVal value As String)
            m_HojoName = value
        End Set
    End Property

    Private m_BumonNaibuID As Integer = -1
    Public Property BumonNaibuID() As Integer
        Get
            Return m_BumonNaibuID
        End Get
        Set(ByVal value As Integer)
            m_BumonNaibuID = value
        End Set
    End Property

    Private m_BumonCode As String = ""
    Public Property BumonCode() As String
        Get
            Return m_BumonCode
        End Get
        Set(ByVal value As String)
            m_BumonCode = value
        End Set
    End Property

    Private m_BumonName As String = ""
    Public Property BumonName() As String
        Get
            Return m_BumonName
        End Get
        Set(ByVal value As String)
            m_BumonName = value
        End Set
    End Property

    ''' <summary>
    ''' Starts at KiKbn.KaishiZandaka, and KessanUmu below starts at True, so these values are
    ''' passed on even when a caller never sets them.
    ''' </summary>
    Private m_KiKbn As ZaiFwConst.KiKbn = ZaiFwConst.KiKbn.KaishiZandaka
    Public Property KiKbn() As ZaiFwConst.KiKbn
        Get
            Return m_KiKbn
        End Get
        Set(ByVal value As ZaiFwConst.KiKbn)
            m_KiKbn = value
        End Set
    End Property

    Private m_KessanUmu As Boolean = True
    Public Property KessanUmu() As Boolean
        Get
            Return m_KessanUmu
        End Get
        Set(ByVal value As Boolean)
            m_KessanUmu = value
        End Set
    End Property

    ''' <summary>
    ''' Only stored: changing other properties does not raise IsModified, so the editing code must
    ''' set it.
    ''' </summary>
    Private m_IsModified As Boolean = False
    Public Property IsModified() As Boolean
        Get
            Return m_IsModified
        End Get
        Set(ByVal value As Boolean)
            m_IsModified = value
        End Set
    End Property

    ''' <summary>
    ''' Nothing until assigned. The setter keeps the caller's array reference, so edits to that
    ''' array after assignment are seen through the holder.
    ''' </summary>
    Private m_ModifiedSerialNumber() As Integer
    Public Property ModifiedSerialNumber() As Integer()
        Get
            Return m_ModifiedSerialNumber
        End Get
        Set(ByVal value As Integer())
            m_ModifiedSerialNumber = value
        End Set
    End Property

End Class
