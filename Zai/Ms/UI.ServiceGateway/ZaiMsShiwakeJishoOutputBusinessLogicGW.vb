' A single read call that asks the inherited Invoke for output data using only the user context
' and casts the result.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ms.Data

Public Class ZaiMsShiwakeJishoOutputBusinessLogicGW
    Inherits ServiceGatewayBase

    Public Function GetData(ByVal userContext As UserContextData) As ZaiMsShiwakeJishoOutputResultData
        Return CType(MyBase.Invoke(userContext, "GetData"), ZaiMsShiwakeJishoOutputResultData)
    End Function

End Class
