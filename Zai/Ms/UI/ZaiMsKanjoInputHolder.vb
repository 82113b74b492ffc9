' Holds a single HasUpdateData flag in a plain property over a private field; it stays False until
' a caller sets it.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersion("1.0.0")>
Public Class ZaiMsKanjoInputHolder
    Inherits Framework.UI.DataHolder

    Private m_HasUpdateData As Boolean
    Public Property HasUpdateData() As Boolean
        Get
            Return (m_HasUpdateData)
        End Get
        Set(ByVal Value As Boolean)
            m_HasUpdateData = Value
        End Set
    End Property

End Class
