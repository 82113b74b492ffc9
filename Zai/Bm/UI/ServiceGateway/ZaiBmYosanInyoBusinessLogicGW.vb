Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

Namespace ServiceGateway

    ''' <summary>
    ''' Gateway to ZaiBmYosanInyoBusinessLogic (Zai.Bm.BusinessLogic). No Bm service-gateway part ships with the code, so
    ''' the gateway the screens create stands here, in its namespace.
    ''' </summary>
    Public Class ZaiBmYosanInyoBusinessLogicGW
        Inherits ServiceGatewayBase

        Public Function GetData(ByVal userContext As UserContextData, ByVal kbnNameID As Integer) As ZaiBmYosanInyoResultData

            Dim args As Object() = New Object() {kbnNameID}
            Dim result As Object = Me.Invoke(userContext, "GetData", args)
            Return CType(result, ZaiBmYosanInyoResultData)

        End Function

    End Class

End Namespace
