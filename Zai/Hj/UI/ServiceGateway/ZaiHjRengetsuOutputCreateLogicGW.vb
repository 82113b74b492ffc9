Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Hj.Data

Namespace ServiceGateway

    ''' <summary>
    ''' Gateway to ZaiHjRengetsuOutputCreateLogic (Zai.Hj.BusinessLogic). No Hj service-gateway part
    ''' ships with the code, so the gateway the screen creates stands here, in its namespace.
    ''' </summary>
    Public Class ZaiHjRengetsuOutputCreateLogicGW
        Inherits ServiceGatewayBase

        Public Function CreateReportData(ByVal userContext As UserContextData, ByVal hjRengetsuInputData As ZaiHjRengetsuInputData) As ZaiHjRengetsuOutputResultData

            Return CType(Me.Invoke(userContext, "CreateReportData", New Object() {hjRengetsuInputData}), ZaiHjRengetsuOutputResultData)

        End Function

    End Class

End Namespace
