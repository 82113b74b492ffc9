' Stores two values for other code to set and read, an Integer KamokuNaibuID and a HasUpdateData
' flag, both plain properties over private fields with no checks.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersion("1.0.0")>
Public Class ZaiMsHojoInputHolder
    Inherits Framework.UI.DataHolder

    ' 大分類内部ID
    Private m_KamokuNaibuID As Integer
    Public Property KamokuNaibuID() As Integer
        Get
            Return (m_KamokuNaibuID)
        End Get
        Set(ByVal Value As Integer)
            m_KamokuNaibuID = Value
        End Set
    End Property

    Private m_HasUpdateData As Boolean
    ''' <summary>
    ''' Defaults to False; only a caller's assignment changes it.
    ''' </summary>
    Public Property HasUpdateData() As Boolean
        Get
            Return (m_HasUpdateData)
        End Get
        Set(ByVal Value As Boolean)
            m_HasUpdateData = Value
        End Set
    End Property

End Class
