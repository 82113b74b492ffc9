' A single gateway call that asks the inherited Invoke for report data and casts the returned
' object to the report result type.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ms.Data

Public Class ZaiMsKazeiKubunOutputCreateLogicGW
    Inherits ServiceGatewayBase

    ''' <summary>  
    ''' レポートデータを作成する  
    ''' </summary>
    ''' <returns>レポートデータ</returns>
    Public Function CreatereportData(ByVal userContext As UserContextData) As ZaiMsKazeiKubunOutputResultData
        ' The literal keeps its lowercase r and is sent exactly as written.
        Return CType(MyBase.Invoke(userContext, "CreatereportData"), ZaiMsKazeiKubunOutputResultData)
    End Function
End Class
