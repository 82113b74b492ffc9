''' <summary>
''' Sends a ZaiSpKomonsakiSelectResultData through the inherited Invoke and gets one of the same
''' type back.
''' </summary>
Public Class ZaiSpKomonsakiSelectBusinessLogicGW
    Inherits Framework.UI.ServiceGateway.ServiceGatewayBase

    Public Function GetData(ByVal userContext As Framework.Data.UserContextData, ByVal komonsakiSelectResult As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpKomonsakiSelectResultData) As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpKomonsakiSelectResultData
        ' Callers should use the returned reference, which is Nothing if Invoke returns Nothing.
        Return DirectCast(Me.Invoke(userContext, "GetData", komonsakiSelectResult), Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpKomonsakiSelectResultData)
    End Function

End Class
