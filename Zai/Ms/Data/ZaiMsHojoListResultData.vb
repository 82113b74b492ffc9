' Wraps one ZaiHojoKamokuData, created with the object, as a ResultData and releases it in
' Dispose.
Option Strict On
Option Explicit On


Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.FW
Imports Jalnorex.Ixvorio.Zai.FW.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersionAttribute("1.0.0")>
Public Class ZaiMsHojoListResultData
    Inherits ResultData

    ''' <summary>
    ''' Empty body; the field initializer has already built the dataset.
    ''' </summary>
    Public Sub New()
    End Sub

#Region " Class Member Declarations "
    Private m_ZaiHojoKamokuData As ZaiHojoKamokuData = New ZaiHojoKamokuData( )
#End Region

#Region " Class Property Declarations "
    Public Property ZaiHojoKamokuData() As ZaiHojoKamokuData
        Get
            Return m_ZaiHojoKamokuData
        End Get
        Set(ByVal Value As ZaiHojoKamokuData)
            m_ZaiHojoKamokuData = Value
        End Set
    End Property
#End Region

#Region " Class Method Declarations "
    ''' <summary>
    ''' Disposes whatever the property holds when called; if Nothing was assigned, this raises
    ''' NullReferenceException.
    ''' </summary>
    Public Sub Dispose()

        m_ZaiHojoKamokuData.Dispose( )

    End Sub
#End Region

End Class
