Namespace Jalnorex.Ixvorio.Framework.Data

    ''' <summary>
    ''' Codes of the selected client (UserContextData.Komonsaki), read as Komonsaki.KubunNo.Hojin.
    ''' </summary>
    Public NotInheritable Class Komonsaki

        Private Sub New()
        End Sub

        ''' <summary>
        ''' UserContextData.Komonsaki.Kubun: Hojin the corporation (KomonsakiKubun.Zaimu).
        ''' </summary>
        Public Enum KubunNo As Integer
            Hojin = KomonsakiKubun.Zaimu
        End Enum

    End Class

End Namespace
