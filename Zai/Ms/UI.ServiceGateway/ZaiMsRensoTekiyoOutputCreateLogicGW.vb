' A single report call that forwards a from/to code pair with the user context through the
' inherited Invoke.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ms.Data

Public Class ZaiMsRensoTekiyoOutputCreateLogicGW
    Inherits ServiceGatewayBase

    ''' <summary>  
    ''' レポートデータを作成する  
    ''' </summary>
    ''' <returns>レポートデータ</returns>
    Public Function CreateReportData(ByVal userContext As UserContextData, ByVal kamokuCodeFrom As String, ByVal kamokuCodeTo As String) As ZaiMsRensoTekiyoOutputResultData
        ' kamokuCodeFrom precedes kamokuCodeTo in the argument list, so swapping them would swap
        ' the bounds passed on.
        Return CType(MyBase.Invoke(userContext, "CreateReportData", kamokuCodeFrom, kamokuCodeTo), ZaiMsRensoTekiyoOutputResultData)
    End Function

End Class
