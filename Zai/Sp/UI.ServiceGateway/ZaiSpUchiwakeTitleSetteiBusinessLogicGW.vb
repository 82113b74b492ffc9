' Forwards both calls through the inherited Invoke, with each operation named by string; GetData
' and SetData share one result type, so data read by one can be handed to the other.
Imports Jalnorex.Ixvorio.Framework.Data
Public Class ZaiSpUchiwakeTitleSetteiBusinessLogicGW
    Inherits Jalnorex.Ixvorio.Framework.UI.ServiceGateway.ServiceGatewayBase

    Public Function GetData(ByVal userContext As UserContextData, ByVal chohyoNumber As Integer) As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpUchiwakeTitleSetteiResultData
        ' Same as the Genpon version, but keyed by report number only.
        Return CType(Me.Invoke(userContext, "GetData", chohyoNumber), Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpUchiwakeTitleSetteiResultData)
    End Function

    Public Sub SetData(ByVal userContext As UserContextData, ByVal resultData As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpUchiwakeTitleSetteiResultData)
        ' Whatever Invoke returns is discarded here.
        Me.Invoke(userContext, "SetData", resultData)
    End Sub
End Class
