' Holds three independent Boolean flags, each exposed as a property over an underscored private
' field; the constructor sets all three to False.
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class ZaiMsTekiyoInputHolder
    Inherits Framework.UI.DataHolder

    Private _isTekiyoRenso As Boolean
    Private _isTekiyoKey As Boolean
    Private _isTekiyoCode As Boolean

    Public Sub New()
        ' Boolean fields already start as False, so these assignments only make the initial state
        ' explicit, and they go through the property setters.
        isTekiyoRenso = False
        isTekiyoKey = False
        isTekiyoCode = False
    End Sub

    ''' <summary>
    ''' 摘要連想を行うか否か(True:行う False:行わない)
    ''' </summary>
    Public Property isTekiyoRenso As Boolean
        Get
            Return _isTekiyoRenso
        End Get
        Set(value As Boolean)
            _isTekiyoRenso = value
        End Set
    End Property

    ''' <summary>
    ''' 摘要キーを押したか否か(True:押した False:押してない)
    ''' </summary>
    Public Property isTekiyoKey As Boolean
        Get
            Return _isTekiyoKey
        End Get
        Set(value As Boolean)
            ' The setters store the value as given, and setting one flag never changes the other
            ' two.
            _isTekiyoKey = value
        End Set
    End Property

    ''' <summary>
    ''' 摘要コード押したか否か(True:押した False:押してない)
    ''' </summary>
    Public Property isTekiyoCode As Boolean
        Get
            Return _isTekiyoCode
        End Get
        Set(value As Boolean)
            _isTekiyoCode = value
        End Set
    End Property

End Class
