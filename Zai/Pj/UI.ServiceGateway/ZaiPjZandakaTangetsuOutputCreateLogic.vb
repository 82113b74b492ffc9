' Requests single-month balance report data: the month count, the amount unit and a project-code
' range are passed to the inherited Invoke and the reply is cast to the Tangetsu result type.
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Pj.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute


<ClassVersionAttribute("1.7.0")> _
Public Class ZaiPjZandakaTangetsuOutputCreateLogic
    Inherits ServiceGatewayBase

    Public Function CreateReportData(ByVal userContext As UserContextData, ByVal tsukisu As Integer, _
                                    ByVal kingakuTanni As Integer, ByVal fromProjectCode As String, ByVal toProjectCode As String) As ZaiPjZandakaTangetsuOutputResultData

        ' Array order is tsukisu, kingakuTanni, fromProjectCode, toProjectCode, which matches the
        ' parameter order.
        Return CType(Me.Invoke(userContext, "CreateReportData", New Object() {tsukisu, kingakuTanni, fromProjectCode, toProjectCode}), ZaiPjZandakaTangetsuOutputResultData)

    End Function


End Class
