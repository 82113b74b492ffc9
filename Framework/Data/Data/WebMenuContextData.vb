Namespace Jalnorex.Ixvorio.Framework.Data

    ''' <summary>
    ''' Web メニュー(外部サイト)を開くための情報
    ''' </summary>
    <Serializable()>
    Public Class WebMenuContextData

        ''' <summary>開くページの URL(設定がなければ空文字)</summary>
        Public Property Url As String = String.Empty
        ''' <summary>サイトに接続できるか</summary>
        Public Property IsInternetConnect As Boolean = False

    End Class

End Namespace
