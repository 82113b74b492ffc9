' Stores one Integer, EntryStyle, in a plain property over a private field.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersion("1.2.0")>
Public Class ZaiMsShiwakeJishoShiwakeSearchShijiHolder
    Inherits Framework.UI.DataHolder

    ' 入力スタイル
    ' ・　ZAIENT_ETYPE_NO_LIST 0
    ' ・　ZAIENT_ETYPE_DENPYO_Z_LIST 1
    ' ・　ZAIENT_ETYPE_DENPYO_Z_LIST 2
    Private m_EntryStyle As Integer

    ''' <summary>
    ''' There is no range check, so any Integer is kept; the default is 0.
    ''' </summary>
    Public Property EntryStyle() As Integer
        Get
            Return (m_EntryStyle)
        End Get

        Set(ByVal Value As Integer)
            m_EntryStyle = Value
        End Set
    End Property
End Class
