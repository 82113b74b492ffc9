' Holds a ZaiHojoKamokuData and a ZaiHojoZandakaData, both created with the object, as a
' ResultData, and releases both in Dispose.
Option Strict On
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersionAttribute("1.0.1")>
Public Class ZaiMsHojoIkkatsuInputResultData
    Inherits ResultData

#Region " Class Member Declarations "
    Private m_ZaiHojoKamokuData As ZaiHojoKamokuData = New ZaiHojoKamokuData()
    Private m_ZaiHojoZandakaData As ZaiHojoZandakaData = New ZaiHojoZandakaData()
#End Region

#Region " Class Property Declarations "
    ''' <summary>
    ''' The getter hands back the stored dataset itself; the setter swaps it for any value, Nothing
    ''' included.
    ''' </summary>
    Public Property ZaiHojoKamokuData() As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiHojoKamokuData
        Get
            Return m_ZaiHojoKamokuData
        End Get
        Set(value As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiHojoKamokuData)
            m_ZaiHojoKamokuData = value
        End Set
    End Property

    Public Property ZaiHojoZandakaData() As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiHojoZandakaData
        Get
            Return m_ZaiHojoZandakaData
        End Get
        Set(value As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiHojoZandakaData)
            m_ZaiHojoZandakaData = value
        End Set
    End Property
#End Region

#Region " Class Method Declarations "
    ''' <summary>
    ''' Releases the objects currently held, in declaration order; a Nothing stored in the first
    ''' stops the method with NullReferenceException before the second is disposed.
    ''' </summary>
    Public Sub Dispose()
        m_ZaiHojoKamokuData.Dispose()
        m_ZaiHojoZandakaData.Dispose()
    End Sub

#End Region

End Class
