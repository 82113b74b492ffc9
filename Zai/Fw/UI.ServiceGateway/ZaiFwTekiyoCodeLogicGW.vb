' Forwards GetTekiyoCodeData with only the user context through the inherited Invoke and returns
' the ZaiTekiyoCodeData result.
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class ZaiFwTekiyoCodeLogicGW
    Inherits ServiceGatewayBase

    Public Function GetTekiyoCodeData(ByVal UserContext As Framework.Data.UserContextData) As ZaiTekiyoCodeData
        Return Me.Invoke(UserContext, "GetTekiyoCodeData")
    End Function

End Class
