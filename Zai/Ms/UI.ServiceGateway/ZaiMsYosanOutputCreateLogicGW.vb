' A single report call that forwards kiKbn and kingakuTanni, in that order, to the inherited
' Invoke and casts the answer to its report result type.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ms.Data

Public Class ZaiMsYosanOutputCreateLogicGW
    Inherits ServiceGatewayBase

    ''' <summary>  
    ''' レポートデータを作成する  
    ''' </summary>
    ''' <returns>レポートデータ</returns>
    Public Function CreateReportData(ByVal userContext As UserContextData, _
            ByVal kiKbn As Integer, ByVal kingakuTanni As Integer) As ZaiMsYosanOutputResultData
        Return CType(MyBase.Invoke(userContext, "CreateReportData", kiKbn, kingakuTanni), ZaiMsYosanOutputResultData)
    End Function

End Class
