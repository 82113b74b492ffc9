' Fetches a ZaiGtSearchMotochoShijiResultData through ServiceGatewayBase.Invoke using only the
' user context.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Gt.Data

Public Class ZaiGtSearchMotochoShijiBusinessLogicGW
    Inherits ServiceGatewayBase
    Public Function GetData(ByVal userContext As UserContextData) As ZaiGtSearchMotochoShijiResultData
        ' GetData sends no arguments besides the context, and CType throws if the reply is another
        ' type.
        Return CType(Me.Invoke(userContext, _
                               "GetData"
                               ), ZaiGtSearchMotochoShijiResultData)
    End Function
End Class
