' Sends the common project input to the inherited Invoke under the operation name CreateReportData
' and returns the reply typed as ZaiPjGenkaOutputResultData.
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Pj.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute


<ClassVersionAttribute("1.7.0")> _
Public Class ZaiPjGenkaOutputCreateLogicGW
    Inherits ServiceGatewayBase


    Public Function CreateReportData(ByVal userContext As UserContextData, ByVal ProjectCommonInputData As ZaiPjCommonInputData) As ZaiPjGenkaOutputResultData


        ' The operation name is a string literal, so renaming this method does not change what
        ' Invoke receives.
        Return CType(Me.Invoke(userContext, "CreateReportData", New Object() {ProjectCommonInputData}), ZaiPjGenkaOutputResultData)

    End Function


End Class
