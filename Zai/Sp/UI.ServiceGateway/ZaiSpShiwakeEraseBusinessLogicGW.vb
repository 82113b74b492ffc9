' Forwards one ZaiSpShiwakeEraseResultData to the inherited Invoke under the name SetData and
' returns nothing to the caller.
Imports Jalnorex.Ixvorio.Framework.Data

Public Class ZaiSpShiwakeEraseBusinessLogicGW
    Inherits Jalnorex.Ixvorio.Framework.UI.ServiceGateway.ServiceGatewayBase

    Public Sub SetData(ByVal userContext As UserContextData, ByVal dataResult As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpShiwakeEraseResultData)
        Me.Invoke(userContext, "SetData", dataResult)
    End Sub
End Class
