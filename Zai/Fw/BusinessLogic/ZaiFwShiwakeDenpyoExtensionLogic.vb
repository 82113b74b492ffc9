' Returns ZaiShiwakeDenpyoExtensionData for the caller's JimushoID and Komonsaki.NaibuID, querying
' anew on every call with no cache.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Data

Public Class ZaiFwShiwakeDenpyoExtensionLogic
    Inherits BusinessLogicBase

    Public Sub New()
        MyBase.New()
    End Sub

    Public Function GetShiwakeDenpyoExtensionData(ByVal userContext As UserContextData) As ZaiShiwakeDenpyoExtensionData

        Dim dac As New DataAccess.ZaiShiwakeDenpyoExtensionDac
        Return dac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

    End Function

End Class
