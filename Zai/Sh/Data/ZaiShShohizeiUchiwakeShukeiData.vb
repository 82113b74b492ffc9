' Holds the result of a consumption-tax breakdown aggregation: a list of breakdown amount records,
' one taxable-purchase management record, and a Boolean flag. Each property is a plain get/set
' over its own backing field, with no checks or computation. The list and the record start as new
' empty instances, so a reader gets a usable object even if nothing was assigned.
Imports Jalnorex.Ixvorio.Framework.Data

''' <summary>
''' 消費税内訳集計クラス
''' </summary>
<Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("1.9.0")> _
Public Class ZaiShShohizeiUchiwakeShukeiData
    Inherits Jalnorex.Ixvorio.Framework.Data.ResultData

#Region "プロパティ領域"
    ''' <summary>
    ''' 消費税内訳金額情報
    ''' </summary>
    ''' <remarks></remarks>
    Public Property CZaiShohizeiUchiwakeInfoData() As List(Of CZaiShohizeiUchiwakeInfoData)
        Get
            Return Me.m_ShohizeiUchiwakeInfoData
        End Get
        Set(ByVal value As List(Of CZaiShohizeiUchiwakeInfoData))
            Me.m_ShohizeiUchiwakeInfoData = value
        End Set
    End Property
    ''' <summary>
    ''' Starts as an empty list, so the getter returns Nothing only if a caller explicitly sets
    ''' Nothing; the setter replaces the list reference and does not merge items.
    ''' </summary>
    Private m_ShohizeiUchiwakeInfoData As New List(Of CZaiShohizeiUchiwakeInfoData)

    ''' <summary>
    ''' 課税仕入れ等の管理情報
    ''' </summary>
    ''' <remarks></remarks>
    Public Property CZaiKazeiShiireKamotsuInfoData() As CZaiKazeiShiireKamotsuInfoData
        Get
            Return Me.m_KazeiShiireKamotsuInfoData
        End Get
        Set(ByVal value As CZaiKazeiShiireKamotsuInfoData)
            m_KazeiShiireKamotsuInfoData = value
        End Set
    End Property
    ''' <summary>
    ''' Pre-created for the same reason as the list above, so callers can fill its members without
    ''' assigning a new instance first.
    ''' </summary>
    Private m_KazeiShiireKamotsuInfoData As New CZaiKazeiShiireKamotsuInfoData

    ''' <summary>
    ''' 増額更正により納付すべき消費税額
    ''' </summary>
    ''' <remarks></remarks>
    Public Property ZengakuKojoKbn As Boolean
        Get
            Return Me.m_ZengakuKojoKbn
        End Get
        Set(ByVal value As Boolean)
            m_ZengakuKojoKbn = value
        End Set
    End Property
    ''' <summary>
    ''' A Boolean, so it reads False until a caller sets it.
    ''' </summary>
    Private m_ZengakuKojoKbn As Boolean
#End Region

End Class
