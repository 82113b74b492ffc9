' Wraps a single ZaiReportCategoryData, created empty with the object, in a ResultData and offers
' Dispose to release it.
Option Strict On
Option Explicit On


Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.FW
Imports Jalnorex.Ixvorio.Zai.FW.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersionAttribute("1.0.0")>
Public Class ZaiMsColorSetteiResultData
    Inherits ResultData

    Public Sub New()
    End Sub

#Region " Class Member Declarations "
    Private m_ZaiReportCategory As ZaiReportCategoryData = New ZaiReportCategoryData( )
#End Region
#Region " Class Method Declarations "
    ''' <summary>
    ''' Disposes whatever the property holds at call time, so a replacement set earlier is released
    ''' instead of the original, and a stored Nothing throws NullReferenceException.
    ''' </summary>
    Public Sub Dispose()

        m_ZaiReportCategory.Dispose( )
    End Sub
#End Region

#Region " Class Property Declarations "
    Public Property ZaiReportCategory() As ZaiReportCategoryData
        Get
            Return m_ZaiReportCategory
        End Get
        Set(ByVal Value As ZaiReportCategoryData)
            m_ZaiReportCategory = Value
        End Set
    End Property
#End Region

End Class
