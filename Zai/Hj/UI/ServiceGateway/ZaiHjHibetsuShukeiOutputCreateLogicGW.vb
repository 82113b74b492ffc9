Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Hj.Data

Namespace ServiceGateway

    ''' <summary>
    ''' Gateway to ZaiHjHibetsuShukeiOutputCreateLogic (Zai.Hj.BusinessLogic). No Hj service-gateway part
    ''' ships with the code, so the gateway the screen creates stands here, in its namespace.
    ''' </summary>
    Public Class ZaiHjHibetsuShukeiOutputCreateLogicGW
        Inherits ServiceGatewayBase

        Public Function CreateReportData(ByVal userContext As UserContextData, ByVal hibetsuShukeiInputData As ZaiHjHibetsuShukeiInputData) As ZaiHjHibetsuShukeiOutputResultData

            Return CType(Me.Invoke(userContext, "CreateReportData", New Object() {hibetsuShukeiInputData}), ZaiHjHibetsuShukeiOutputResultData)

        End Function

    End Class

End Namespace
