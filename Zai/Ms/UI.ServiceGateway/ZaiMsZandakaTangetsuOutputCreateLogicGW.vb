' A single report call that forwards kiKbn, tsukisu and kingakuTanni to the inherited Invoke and
' casts the result to its report result type.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class ZaiMsZandakaTangetsuOutputCreateLogicGW
    Inherits ServiceGatewayBase

    ''' <summary>  
    ''' レポートデータを作成する  
    ''' </summary>
    ''' <returns>レポートデータ</returns>
    Public Function CreatereportData(ByVal userContext As UserContextData, ByVal kiKbn As Integer, ByVal tsukisu As Integer, ByVal kingakuTanni As Integer) As ZaiMsZandakaTangetsuOutputResultData
        ' The literal keeps the lowercase r of the method name and is sent exactly as written. All
        ' three integers are positional.
        Return CType(MyBase.Invoke(userContext, "CreatereportData", kiKbn, tsukisu, kingakuTanni), ZaiMsZandakaTangetsuOutputResultData)
    End Function

End Class
