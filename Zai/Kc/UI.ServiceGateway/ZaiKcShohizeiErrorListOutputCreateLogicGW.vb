' Passes the input data to the inherited Invoke under "CreateReportData" as the sole element of
' the argument array, and casts the result to the output result type.
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Kc.Data

Public Class ZaiKcShohizeiErrorListOutputCreateLogicGW
    Inherits ServiceGatewayBase

    Public Function CreateReportData(ByVal userContext As UserContextData, ByVal inputData As ZaiKcShohizeiErrorListOutputInputData) As ZaiKcShohizeiErrorListOutputResultData
        Return DirectCast(MyBase.Invoke(userContext, "CreateReportData", New Object() {inputData}), ZaiKcShohizeiErrorListOutputResultData)
    End Function

End Class
