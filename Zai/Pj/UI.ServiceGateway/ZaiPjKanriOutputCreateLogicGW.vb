' Takes the same ZaiPjCommonInputData type that the Genka and Sonneki gateways take and passes it
' unchanged, in a one-element array, to the inherited Invoke.
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Pj.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute


<ClassVersionAttribute("1.7.0")> _
Public Class ZaiPjKanriOutputCreateLogicGW
    Inherits ServiceGatewayBase

    Public Function CreateReportData(ByVal userContext As UserContextData, ByVal kanriInputData As ZaiPjCommonInputData) As ZaiPjKanriOutputResultData


        ' The reply is cast to the Kanri result type.
        Return CType(Me.Invoke(userContext, "CreateReportData", New Object() {kanriInputData}), ZaiPjKanriOutputResultData)

    End Function

End Class
