' Requests the project report for a range of project codes: both codes go to the inherited Invoke
' in a two-element array, and the reply is cast to ZaiPjOutputResultData.
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Pj.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersionAttribute("1.7.0")> _
Public Class ZaiPjOutputCreateLogicGW
    Inherits ServiceGatewayBase

    Public Function CreateReportData(ByVal userContext As UserContextData, ByVal fromProjectCode As String, ByVal toProjectCode As String) As ZaiPjOutputResultData


        ' Array positions follow the parameter order, so swapping the arguments swaps the range
        ' bounds that are sent.
        Return CType(Me.Invoke(userContext, "CreateReportData", New Object() {fromProjectCode, toProjectCode}), ZaiPjOutputResultData)

    End Function


End Class
