Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

Namespace ServiceGateway

    ''' <summary>
    ''' Gateway to ZaiBmInputBusinessLogic (Zai.Bm.BusinessLogic). No Bm service-gateway part ships with the code, so
    ''' the gateway the screens create stands here, in its namespace.
    ''' </summary>
    Public Class ZaiBmInputBusinessLogicGW
        Inherits ServiceGatewayBase

        Public Function GetData(ByVal userContext As UserContextData) As ZaiBmInputResultData

            Dim args As Object() = New Object() {}
            Dim result As Object = Me.Invoke(userContext, "GetData", args)
            Return CType(result, ZaiBmInputResultData)

        End Function

        Public Sub SetData(ByVal userContext As UserContextData, ByVal resultData As ZaiBmInputResultData)

            Dim args As Object() = New Object() {resultData}
            Me.Invoke(userContext, "SetData", args)

        End Sub

    End Class

End Namespace
