' Carries the conditions for an output request: a code string, a from/to pair of month counts, a
' detail-number condition, a start number and a search-condition object. Each property only stores
' and returns its backing field. Nothing here validates the values, so the rule that TsukisuFrom
' is not greater than TsukisuTo is not enforced by this class. DetailNumber and StartNumber have
' the same names and types as the properties on ZaiShShohyoHozonchoOutputResultData.
Imports Jalnorex.Ixvorio.Framework.Data

''' <summary>
''' The version string is only passed to the framework's ClassVersionAttribute; this class does not
''' read it.
''' </summary>
<Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("1.0.0")> _
Public Class ZaiShShohyoHozonchoInputData
    Inherits Jalnorex.Ixvorio.Framework.Data.ResultData

#Region "プロパティ"

    Public Property KiKbn() As String
        Get
            Return Me.m_KiKbn
        End Get
        Set(ByVal Value As String)
            Me.m_KiKbn = Value
        End Set
    End Property

    ''' <summary>
    ''' Unset, this reads as Nothing, not an empty string.
    ''' </summary>
    Private m_KiKbn As String

    Public Property TsukisuFrom() As Integer
        Get
            Return Me.m_TsukisuFrom
        End Get
        Set(ByVal Value As Integer)
            Me.m_TsukisuFrom = Value
        End Set
    End Property

    ''' <summary>
    ''' Integer fields default to 0, so if neither bound is set the range reads as 0 to 0.
    ''' </summary>
    Private m_TsukisuFrom As Integer

    Public Property TsukisuTo() As Integer
        Get
            Return Me.m_TsukisuTo
        End Get
        Set(ByVal Value As Integer)
            Me.m_TsukisuTo = Value
        End Set
    End Property

    Private m_TsukisuTo As Integer

    ''' <summary>
    ''' 明細番号（出力条件）
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property DetailNumber() As String
        Get
            Return Me.m_DetailNumber
        End Get
        Set(ByVal Value As String)
            Me.m_DetailNumber = Value
        End Set
    End Property
    ''' <summary>
    ''' Nothing until set, so code comparing the condition must allow for Nothing.
    ''' </summary>
    Private m_DetailNumber As String

    ''' <summary>
    ''' 開始番号
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property StartNumber() As Integer
        Get
            Return Me.m_StartNumber
        End Get
        Set(ByVal Value As Integer)
            Me.m_StartNumber = Value
        End Set
    End Property
    ''' <summary>
    ''' Defaults to 0 when the caller does not set a start number.
    ''' </summary>
    Private m_StartNumber As Integer

    Public Property SearchJyoken() As Zai.Fw2.Data.ZaiFw2SearchJyokenData
        Get
            Return Me.m_SearchJyoken
        End Get
        Set(ByVal Value As Zai.Fw2.Data.ZaiFw2SearchJyokenData)
            Me.m_SearchJyoken = Value
        End Set
    End Property
    ''' <summary>
    ''' This is the only reference-type member that is pre-created, so SearchJyoken is non-Nothing
    ''' from construction unless it is overwritten.
    ''' </summary>
    Private m_SearchJyoken As New Zai.Fw2.Data.ZaiFw2SearchJyokenData

#End Region

End Class
