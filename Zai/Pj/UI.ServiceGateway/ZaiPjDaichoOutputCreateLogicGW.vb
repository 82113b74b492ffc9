' Passes one report request to the inherited Invoke, with the user context and the input data
' wrapped in a one-element argument array.
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Pj.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersionAttribute("1.7.0")> _
 Public Class ZaiPjDaichoOutputCreateLogicGW
    Inherits ServiceGatewayBase

    Public Function CreateReportData(ByVal userContext As UserContextData, ByVal daichoInputData As ZaiPjDaichoInputData) As ZaiPjDaichoOutputResultData


        ' A Nothing reply stays Nothing through CType; any other type throws InvalidCastException.
        Return CType(Me.Invoke(userContext, "CreateReportData", New Object() {daichoInputData}), ZaiPjDaichoOutputResultData)

    End Function


End Class
