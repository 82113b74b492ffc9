Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

Namespace ServiceGateway

    ''' <summary>
    ''' Gateway to ZaiBmMotochoOutputCreateLogic (Zai.Bm.BusinessLogic). No Bm service-gateway part ships with the code, so
    ''' the gateway the screens create stands here, in its namespace.
    ''' </summary>
    Public Class ZaiBmMotochoOutputCreateLogicGW
        Inherits ServiceGatewayBase

        Public Function CreateReportData(ByVal userContext As UserContextData, ByVal motochoData As ZaiGtMotochoData) As Data.ZaiBmMotochoOutputResultData

            Dim args As Object() = New Object() {motochoData}
            Dim result As Object = Me.Invoke(userContext, "CreateReportData", args)
            Return CType(result, Data.ZaiBmMotochoOutputResultData)

        End Function

    End Class

End Namespace
