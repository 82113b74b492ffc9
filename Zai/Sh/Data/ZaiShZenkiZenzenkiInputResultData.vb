' Carries consumption-tax amount data for the previous period and the period before it, each with
' a flag saying whether that period's data exists. Both data objects are created with the
' instance. Because of that, the IsExist flags, not Nothing checks, show whether real data was
' loaded. Dispose releases both objects.
Imports Jalnorex.Ixvorio.Framework.Data

''' <summary>
''' Version metadata for the framework attribute only.
''' </summary>
<Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("1.0.0")>
Public Class ZaiShZenkiZenzenkiInputResultData
    Inherits Jalnorex.Ixvorio.Framework.Data.ResultData

#Region "プロパティ"
    ''' <summary>
    ''' 前期消費税額
    ''' </summary>
    Public Property ZaiZenkiShohizeigaku() As Zai.Fw.Data.ZaiZenkiZenzenkiShohizeigakuData
        Get
            Return Me.m_ZaiZenkiShohizeigaku
        End Get
        Set(ByVal Value As Zai.Fw.Data.ZaiZenkiZenzenkiShohizeigakuData)
            Me.m_ZaiZenkiShohizeigaku = Value
        End Set
    End Property
    ''' <summary>
    ''' Pre-created, so the property is non-Nothing even when IsExistZenki is False.
    ''' </summary>
    Private m_ZaiZenkiShohizeigaku As New Zai.Fw.Data.ZaiZenkiZenzenkiShohizeigakuData

    ''' <summary>
    ''' 前々期消費税額
    ''' </summary>
    Public Property ZaiZenzenkiShohizeigaku() As Zai.Fw.Data.ZaiZenkiZenzenkiShohizeigakuData
        Get
            Return Me.m_ZaiZenzenkiShohizeigaku
        End Get
        Set(ByVal Value As Zai.Fw.Data.ZaiZenkiZenzenkiShohizeigakuData)
            Me.m_ZaiZenzenkiShohizeigaku = Value
        End Set
    End Property
    ''' <summary>
    ''' Pre-created like the previous-period object.
    ''' </summary>
    Private m_ZaiZenzenkiShohizeigaku As New Zai.Fw.Data.ZaiZenkiZenzenkiShohizeigakuData

    ''' <summary>
    ''' 前期データがあればTrue
    ''' </summary>
    ''' <remarks></remarks>
    Public Property IsExistZenki() As Boolean
        Get
            Return Me.m_IsExistZenki
        End Get
        Set(ByVal Value As Boolean)
            Me.m_IsExistZenki = Value
        End Set
    End Property
    ''' <summary>
    ''' Not derived from the data object; the loader must set it, and it reads False otherwise.
    ''' </summary>
    Private m_IsExistZenki As Boolean = False

    ''' <summary>
    ''' 前々期データがあればTrue
    ''' </summary>
    ''' <remarks></remarks>
    Public Property IsExistZenzenki() As Boolean
        Get
            Return Me.m_IsExistZenzenki
        End Get
        Set(ByVal Value As Boolean)
            Me.m_IsExistZenzenki = Value
        End Set
    End Property
    ''' <summary>
    ''' Same rule as IsExistZenki, for the period before the previous one.
    ''' </summary>
    Private m_IsExistZenzenki As Boolean = False

#End Region
    Public Sub Dispose()
        ' There is no Nothing check, so if a caller has set either property to Nothing, this line
        ' or the next raises NullReferenceException.
        Me.m_ZaiZenkiShohizeigaku.Dispose()
        Me.m_ZaiZenzenkiShohizeigaku.Dispose()
    End Sub
End Class
