' Holds the result of a keisan output run. It carries a flag array, an output style data set,
' arrays of header, detail and total lists, and single header, detail and total objects for shiire
' kamotsu output. It also keeps an uchiwake ID, a Decimal ratio and an Integer bunkatsuKikan. All
' properties are plain get/set; only the output style data set is created at construction, and
' Dispose releases what this object holds.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class ZaiShKeisanOutputResultData
    Inherits ResultData

    ''' <summary>
    ''' Declared without a size, so unlike the fixed two-slot array in the shukei result this is
    ''' Nothing until a caller assigns an array of any length.
    ''' </summary>
    Private m_OutputDataFlg() As Boolean

    ''' <summary>
    ''' The only field created at construction, so OutputStyleDs is never Nothing unless a caller
    ''' assigns Nothing, and Dispose can call into it directly.
    ''' </summary>
    Private m_OutputStyleDs As New ZaiOutputStyleData
    ''' <summary>
    ''' Each of these is an array of lists, one list per array slot, and both the array and its
    ''' slots stay Nothing until a caller supplies them.
    ''' </summary>
    Private m_KeisanOutputHeaderDs() As List(Of CZaiKeisanOutputHeaderData)
    Private m_KeisanOutputMeisaiDs() As List(Of CZaiKeisanOutputMeisaiData)
    Private m_KeisanOutputGokeiDs() As List(Of CZaiKeisanOutputGokeiData)
    Private m_KeisanShiireKamotsuOutputHeaderDs As CZaiShKeisanShiireKamotsuOutputHeaderData
    Private m_KeisanShiireKamotsuOutputMeisaiDs As CZaiShKeisanShiireKamotsuOutputMeisaiData
    Private m_KeisanShiireKamotsuOutputGokeiDs As CZaiShKeisanShiireKamotsuOutputGokeiData

    ''' <summary>
    ''' Value-type fields start at their defaults: the enum at its zero value, KazeiUriageWariai at
    ''' 0 and bunkatsuKikan at 0, until set.
    ''' </summary>
    Private m_ShohizeiUchiwakeID As ZaiShConst.ShohizeiUchiwakeID
    Private m_KazeiUriageWariai As Decimal
    Private m_bunkatsuKikan As Integer

    Public Property OutputDataFlg() As Boolean()
        Get
            Return Me.m_OutputDataFlg
        End Get
        Set(ByVal value As Boolean())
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
    Public Property KeisanOutputHeaderDs() As List(Of CZaiKeisanOutputHeaderData)()
        Get
            Return Me.m_KeisanOutputHeaderDs
        End Get
        Set(ByVal value As List(Of CZaiKeisanOutputHeaderData)())
            Me.m_KeisanOutputHeaderDs = value
        End Set
    End Property
    Public Property KeisanOutputMeisaiDs() As List(Of CZaiKeisanOutputMeisaiData)()
        Get
            Return Me.m_KeisanOutputMeisaiDs
        End Get
        Set(ByVal value As List(Of CZaiKeisanOutputMeisaiData)())
            Me.m_KeisanOutputMeisaiDs = value
        End Set
    End Property
    Public Property KeisanOutputGokeiDs() As List(Of CZaiKeisanOutputGokeiData)()
        Get
            Return Me.m_KeisanOutputGokeiDs
        End Get
        Set(ByVal value As List(Of CZaiKeisanOutputGokeiData)())
            Me.m_KeisanOutputGokeiDs = value
        End Set
    End Property
    Public Property KeisanShiireKamotsuOutputHeaderDs() As CZaiShKeisanShiireKamotsuOutputHeaderData
        Get
            Return Me.m_KeisanShiireKamotsuOutputHeaderDs
        End Get
        Set(ByVal value As CZaiShKeisanShiireKamotsuOutputHeaderData)
            Me.m_KeisanShiireKamotsuOutputHeaderDs = value
        End Set
    End Property
    Public Property KeisanShiireKamotsuOutputMeisaiDs() As CZaiShKeisanShiireKamotsuOutputMeisaiData
        Get
            Return Me.m_KeisanShiireKamotsuOutputMeisaiDs
        End Get
        Set(ByVal value As CZaiShKeisanShiireKamotsuOutputMeisaiData)
            Me.m_KeisanShiireKamotsuOutputMeisaiDs = value
        End Set
    End Property
    Public Property KeisanShiireKamotsuOutputGokeiDs() As CZaiShKeisanShiireKamotsuOutputGokeiData
        Get
            Return Me.m_KeisanShiireKamotsuOutputGokeiDs
        End Get
        Set(ByVal value As CZaiShKeisanShiireKamotsuOutputGokeiData)
            Me.m_KeisanShiireKamotsuOutputGokeiDs = value
        End Set
    End Property
    Public Property ShohizeiUchiwakeID() As ZaiShConst.ShohizeiUchiwakeID
        Get
            Return Me.m_ShohizeiUchiwakeID
        End Get
        Set(ByVal value As ZaiShConst.ShohizeiUchiwakeID)
            Me.m_ShohizeiUchiwakeID = value
        End Set
    End Property
    Public Property KazeiUriageWariai() As Decimal
        Get
            Return Me.m_KazeiUriageWariai
        End Get
        Set(ByVal value As Decimal)
            Me.m_KazeiUriageWariai = value
        End Set
    End Property

    Public Property bunkatsuKikan() As Integer
        Get
            Return Me.m_bunkatsuKikan
        End Get
        Set(ByVal value As Integer)
            Me.m_bunkatsuKikan = value
        End Set
    End Property

    ''' <summary>
    ''' Disposes the output style data set and the three shiire kamotsu objects, but only drops the
    ''' references to the list arrays without disposing the items inside them. The shiire kamotsu
    ''' objects are never created here, so they must all be set before this runs, or the call throws
    ''' at the first Nothing one. m_OutputStyleDs is disposed but not cleared, so OutputStyleDs
    ''' still returns the disposed object afterwards.
    ''' </summary>
    Public Sub Dispose()
        Me.m_OutputStyleDs.Dispose()
        Me.m_KeisanOutputHeaderDs = Nothing
        Me.m_KeisanOutputMeisaiDs = Nothing
        Me.m_KeisanOutputGokeiDs = Nothing
        Me.m_KeisanShiireKamotsuOutputHeaderDs.Dispose()
        Me.m_KeisanShiireKamotsuOutputMeisaiDs.Dispose()
        Me.m_KeisanShiireKamotsuOutputGokeiDs.Dispose()
    End Sub

End Class
