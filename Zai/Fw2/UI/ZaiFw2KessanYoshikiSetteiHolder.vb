' Holds a single integer output kind for the settlement format settings, as a DataHolder subclass
' whose only state of its own is that value.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI

''' <summary>
''' 決算書式設定データを保持するクラス
''' </summary>
''' <remarks></remarks>
<ClassVersion("1.0.0")>
Public Class ZaiFw2KessanYoshikiSetteiHolder
    Inherits DataHolder

    '============================================================================================
    ' フィールド
    '============================================================================================
    '出力種類
    Private m_OutputShurui As Integer = 0

    '============================================================================================
    ' プロパティ
    '============================================================================================
    ''' <summary>出力種類</summary>
    Public Property OutputShurui() As Integer
        Get
            ' Returns 0 until a value is set, because the backing field starts at zero.
            Return m_OutputShurui
        End Get
        Set(ByVal value As Integer)
            ' Stores any integer as given, with no range check or change notification here.
            m_OutputShurui = value
        End Set
    End Property

End Class
