' Looks up display text in MessageCatalog by message ID, then by key when the key differs, and
' returns defaultText only when both lookups give Nothing; an empty string from the catalog is
' returned as is.
Namespace Jalnorex.Ixvorio.Framework.UI

    ''' <summary>
    ''' 表示言語の文字列(メッセージ一覧 MessageCatalog から引きます)
    ''' </summary>
    Public NotInheritable Class LanguageUtil

        Private Sub New()
        End Sub

        ''' <summary>メッセージIDの文字列、なければキーの文字列、どちらもなければ既定の文字列を返します</summary>
        Public Shared Function GetMessageText(ByVal messageID As String, ByVal key As String, ByVal defaultText As String) As String
            Dim text As String = MessageCatalog.GetText(messageID)
            If text Is Nothing AndAlso key <> messageID Then text = MessageCatalog.GetText(key)
            Return If(text, defaultText)
        End Function

    End Class

End Namespace
