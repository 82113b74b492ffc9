' Sends one ZaiSpShiwakeDataErrorOutputData through the inherited Invoke under the name
' CreateReportData and casts the reply to ZaiSpShiwakeDataErrorOutputResultData; a reply of
' another type makes CType throw InvalidCastException.
Imports Jalnorex.Ixvorio.Framework.Data

Public Class ZaiSpShiwakeDataErrorOutputCreateLogicGW
    Inherits Jalnorex.Ixvorio.Framework.UI.ServiceGateway.ServiceGatewayBase

    Public Function CreateReportData(ByVal userContext As UserContextData, ByVal shiwakeDataErrorOutputData As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpShiwakeDataErrorOutputData) As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpShiwakeDataErrorOutputResultData
        Return CType(Me.Invoke(userContext, "CreateReportData", shiwakeDataErrorOutputData), Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpShiwakeDataErrorOutputResultData)
    End Function
End Class
