' Forwards a single request carrying only the user context to the service operation named
' GetShiwakeDenpyoExtensionData and returns that data set.
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class ZaiFwShiwakeDenpyoExtensionLogicGW
    Inherits ServiceGatewayBase

    Public Function GetShiwakeDenpyoExtensionData(ByVal UserContext As Framework.Data.UserContextData) As ZaiShiwakeDenpyoExtensionData
        Return Me.Invoke(UserContext, "GetShiwakeDenpyoExtensionData")
    End Function

End Class
