Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

Namespace ServiceGateway

    ''' <summary>
    ''' Gateway to ZaiBmHaifuShukeiInputBusinessLogic (Zai.Bm.BusinessLogic). No Bm service-gateway part ships with the code, so
    ''' the gateway the screens create stands here, in its namespace.
    ''' </summary>
    Public Class ZaiBmHaifuShukeiInputBusinessLogicGW
        Inherits ServiceGatewayBase

        Public Function GetData(ByVal userContext As UserContextData, ByVal kyotsuhiBumon As String) As ZaiBmHaifuShukeiInputResultData

            Dim args As Object() = New Object() {kyotsuhiBumon}
            Dim result As Object = Me.Invoke(userContext, "GetData", args)
            Return CType(result, ZaiBmHaifuShukeiInputResultData)

        End Function

        Public Sub SetData(ByVal userContext As UserContextData, ByVal kyotsuhiBumon As String, ByVal resultData As ZaiBmHaifuShukeiInputResultData)

            Dim args As Object() = New Object() {kyotsuhiBumon, resultData}
            Me.Invoke(userContext, "SetData", args)

        End Sub

    End Class

End Namespace
