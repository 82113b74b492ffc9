' Forwards a rengetsu report request to the inherited Invoke, passing the input object as the only
' element of the argument array.
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Pj.Data

Public Class ZaiPjGenkaRengetsuOutputCreateLogicGW
    Inherits ServiceGatewayBase


    Public Function CreateReportData(ByVal userContext As UserContextData, ByVal GenkaRengetsuInputData As ZaiPjGenkaRengetsuInputData) As ZaiPjGenkaRengetsuOutputResultData


        ' A Nothing reply passes through the cast unchanged.
        Return CType(Me.Invoke(userContext, "CreateReportData", New Object() {GenkaRengetsuInputData}), ZaiPjGenkaRengetsuOutputResultData)

    End Function

End Class
