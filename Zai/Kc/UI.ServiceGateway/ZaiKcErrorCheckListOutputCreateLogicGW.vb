' Wraps one call to the inherited Invoke under the name "CreateReportData", passing the input data
' as the only array element and casting the result to the output result type.
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Kc.Data

Public Class ZaiKcErrorCheckListOutputCreateLogicGW
    Inherits ServiceGatewayBase

    Public Function CreateReportData(ByVal userContext As UserContextData, ByVal inputData As ZaiKcErrorCheckListOutputInputData) As ZaiKcErrorCheckListOutputResultData
        Return DirectCast(MyBase.Invoke(userContext, "CreateReportData", New Object() {inputData}), ZaiKcErrorCheckListOutputResultData)
    End Function
End Class
