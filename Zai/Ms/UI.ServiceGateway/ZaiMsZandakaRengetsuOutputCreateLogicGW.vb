' A single report call that forwards kiKbn and kingakuTanni to the inherited Invoke and casts the
' returned object to its report result type.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ms.Data

Public Class ZaiMsZandakaRengetsuOutputCreateLogicGW
    Inherits ServiceGatewayBase

    ''' <summary>  
    ''' レポートデータを作成する  
    ''' </summary>
    ''' <returns>レポートデータ</returns>
    Public Function CreateReportData(ByVal userContext As UserContextData, ByVal kiKbn As Integer, ByVal kingakuTanni As Integer) As ZaiMsZandakaRengetsuOutputResultData
        ' Both values are integers, so the compiler would not catch a swap of kiKbn and
        ' kingakuTanni.
        Return CType(MyBase.Invoke(userContext, "CreateReportData", kiKbn, kingakuTanni), ZaiMsZandakaRengetsuOutputResultData)
    End Function

End Class
