' A single gateway call that obtains report data through the inherited Invoke, passing only the
' user context.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ms.Data

Public Class ZaiMsKeyTekiyoOutputCreateLogicGW
    Inherits ServiceGatewayBase

    ''' <summary>  
    ''' レポートデータを作成する  
    ''' </summary>
    ''' <returns>レポートデータ</returns>
    Public Function CreateReportData(ByVal userContext As UserContextData) As ZaiMsKeyTekiyoOutputResultData
        ' CType throws InvalidCastException if Invoke returns another type, and a Nothing result
        ' passes through as Nothing.
        Return CType(MyBase.Invoke(userContext, "CreateReportData"), ZaiMsKeyTekiyoOutputResultData)
    End Function
End Class
