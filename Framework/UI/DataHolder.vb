' Defines the data a caller passes to a screen it opens: an empty serializable base type, and a
' general form holding an ordered list of values.
Namespace Jalnorex.Ixvorio.Framework.UI

    ''' <summary>
    ''' 画面を開くときに呼び出し元から渡すデータの基底クラス
    ''' </summary>
    <Serializable()>
    Public Class DataHolder
    End Class

    ''' <summary>
    ''' 汎用の受け渡しデータ(順に並べた値)
    ''' </summary>
    <Serializable()>
    Public Class GeneralDataHolder
        Inherits DataHolder

        ''' <summary>
        ''' Starts as an empty list, and the setter may replace it with any list or Nothing.
        ''' </summary>
        Private m_GeneralData As New ArrayList()

        Public Property GeneralData() As ArrayList
            Get
                Return m_GeneralData
            End Get
            Set(ByVal value As ArrayList)
                m_GeneralData = value
            End Set
        End Property

    End Class

End Namespace
