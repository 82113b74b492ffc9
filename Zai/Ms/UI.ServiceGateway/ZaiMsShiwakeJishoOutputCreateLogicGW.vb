' A single report call that passes a from code and a to code to the inherited Invoke.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ms.Data

Public Class ZaiMsShiwakeJishoOutputCreateLogicGW
    Inherits ServiceGatewayBase

    ''' <summary>  
    ''' レポートデータを作成する  
    ''' </summary>
    ''' <returns>レポートデータ</returns>
    Public Function CreateReportData(ByVal userContext As UserContextData, ByVal fromJishoCode As String, ByVal toJishoCode As String) As ZaiMsShiwakeJishoListOutputResultData
        ' The result is cast to the list output type, not to a type named after this class. If
        ' Invoke returns anything else, CType throws.
        Return CType(MyBase.Invoke(userContext, "CreateReportData", fromJishoCode, toJishoCode), ZaiMsShiwakeJishoListOutputResultData)
    End Function

End Class
