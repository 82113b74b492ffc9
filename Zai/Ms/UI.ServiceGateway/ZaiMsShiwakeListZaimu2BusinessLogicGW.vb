' A single read call through the inherited Invoke that needs only the user context and casts the
' returned object to its list result type.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ms.Data

Public Class ZaiMsShiwakeListZaimu2BusinessLogicGW
    Inherits ServiceGatewayBase

    Public Function GetData(ByVal userContext As UserContextData) As ZaiMsShiwakeListZaimu2ResultData
        Return CType(MyBase.Invoke(userContext, "GetData"), ZaiMsShiwakeListZaimu2ResultData)
    End Function

End Class
