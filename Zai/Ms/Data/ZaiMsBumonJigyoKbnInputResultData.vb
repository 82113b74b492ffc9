' Bundles three datasets into one ResultData and gives them a single Dispose that releases all
' three. Each is created empty with the object, so callers can fill them straight away without
' assigning first.
Option Strict On
Option Explicit On


Imports Jalnorex.Ixvorio.Zai.FW
Imports Jalnorex.Ixvorio.Zai.FW.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersionAttribute("1.0.1")>
Public Class ZaiMsBumonJigyoKbnInputResultData
    Inherits ResultData

    ''' <summary>
    ''' Does nothing beyond the field initializers, which have already created the three datasets by
    ''' the time this body runs.
    ''' </summary>
    Public Sub New()
    End Sub

#Region " Class Member Declarations "
    Private m_CmmKomonsakiInfo As CmmKomonsakiInfoData = New CmmKomonsakiInfoData( )
    Private m_ZaiKbnNameInfo As ZaiKbnNameInfoData = New ZaiKbnNameInfoData( )
    Private m_CmmZaiKomonsakiBumonInfo As CmmZaiKomonsakiBumonInfoData = New CmmZaiKomonsakiBumonInfoData( )
#End Region

#Region " Class Property Declarations "
    Public Property CmmKomonsakiInfo() As Jalnorex.Ixvorio.Zai.FW.Data.CmmKomonsakiInfoData
        Get
            Return m_CmmKomonsakiInfo
        End Get
        Set(ByVal Value As Jalnorex.Ixvorio.Zai.FW.Data.CmmKomonsakiInfoData)
            m_CmmKomonsakiInfo = Value
        End Set
    End Property


    Public Property ZaiKbnNameInfo() As ZaiKbnNameInfoData
        Get
            Return m_ZaiKbnNameInfo
        End Get
        Set(ByVal Value As ZaiKbnNameInfoData)
            m_ZaiKbnNameInfo = Value
        End Set
    End Property

    ''' <summary>
    '''財務用顧問先部門情報
    ''' </summary>
    Public Property CmmZaiKomonsakiBumonInfo() As Jalnorex.Ixvorio.Zai.FW.Data.CmmZaiKomonsakiBumonInfoData
        Get
            Return m_CmmZaiKomonsakiBumonInfo
        End Get
        Set(ByVal value As Jalnorex.Ixvorio.Zai.FW.Data.CmmZaiKomonsakiBumonInfoData)
            m_CmmZaiKomonsakiBumonInfo = value
        End Set
    End Property
#End Region

#Region " Class Method Declarations "
    ''' <summary>
    ''' Shadows hides rather than overrides any Dispose declared in ResultData, so a call made
    ''' through a ResultData-typed reference runs that base member instead of this one; if a
    ''' property was set to Nothing, the matching call here throws NullReferenceException.
    ''' </summary>
    Public Shadows Sub Dispose()

        m_CmmKomonsakiInfo.Dispose( )
        m_ZaiKbnNameInfo.Dispose( )
        m_CmmZaiKomonsakiBumonInfo.Dispose( )

    End Sub
#End Region

End Class
