' A single read call that obtains search data through the inherited Invoke using only the user
' context, casting the returned object to its result type.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ms.Data

Public Class ZaiMsShiwakeJishoShiwakeSearchShijiBusinessLogicGW
    Inherits ServiceGatewayBase

    Public Function GetData(ByVal userContext As UserContextData) As ZaiMsShiwakeJishoShiwakeSearchShijiResultData
        Return CType(MyBase.Invoke(userContext, "GetData"), ZaiMsShiwakeJishoShiwakeSearchShijiResultData)
    End Function

End Class
