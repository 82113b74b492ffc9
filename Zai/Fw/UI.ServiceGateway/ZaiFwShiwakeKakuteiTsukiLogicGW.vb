' Asks the service for SelectShiwakeKakuteiTsukiData through the inherited Invoke, sending only
' the user context, and returns that data set.
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class ZaiFwShiwakeKakuteiTsukiLogicGW
    Inherits ServiceGatewayBase

    Public Function SelectShiwakeKakuteiTsukiData(ByVal UserContext As Framework.Data.UserContextData) As ZaiShiwakeKakuteiTsukiData
        Return Me.Invoke(UserContext, "SelectShiwakeKakuteiTsukiData")
    End Function

End Class
