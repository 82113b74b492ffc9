Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Hj.Data

Namespace ServiceGateway

    ''' <summary>
    ''' Gateway to ZaiHjNenkanShukeiOutputCreateLogic (Zai.Hj.BusinessLogic). No Hj service-gateway part
    ''' ships with the code, so the gateway the screen creates stands here, in its namespace.
    ''' </summary>
    Public Class ZaiHjNenkanShukeiOutputCreateLogicGW
        Inherits ServiceGatewayBase

        Public Function CreateReportData(ByVal userContext As UserContextData, ByVal nenkanShukeiInputData As ZaiHjNenkanShukeiInputData) As ZaiHjNenkanShukeiOutputResultData

            Return CType(Me.Invoke(userContext, "CreateReportData", New Object() {nenkanShukeiInputData}), ZaiHjNenkanShukeiOutputResultData)

        End Function

    End Class

End Namespace
