Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

Namespace ServiceGateway

    ''' <summary>
    ''' Gateway to ZaiBmYosanOutputCreateLogic (Zai.Bm.BusinessLogic). No Bm service-gateway part ships with the code, so
    ''' the gateway the screens create stands here, in its namespace.
    ''' </summary>
    Public Class ZaiBmYosanOutputCreateLogicGW
        Inherits ServiceGatewayBase

        Public Function CreateReportData(ByVal userContext As UserContextData, ByVal kiKbn As Integer, ByVal kingakuTanni As Integer, ByVal fromBumonCode As String, ByVal toBumonCode As String) As ZaiBmYosanOutputResultData

            Dim args As Object() = New Object() {kiKbn, kingakuTanni, fromBumonCode, toBumonCode}
            Dim result As Object = Me.Invoke(userContext, "CreateReportData", args)
            Return CType(result, ZaiBmYosanOutputResultData)

        End Function

    End Class

End Namespace
