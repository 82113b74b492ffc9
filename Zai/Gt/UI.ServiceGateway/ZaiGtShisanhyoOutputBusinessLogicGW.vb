' Fetches a ZaiGtShisanhyoOutputResultData through ServiceGatewayBase.Invoke using only the user
' context.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Gt.Data

Public Class ZaiGtShisanhyoOutputBusinessLogicGW
    Inherits ServiceGatewayBase
    Public Function GetData(ByVal userContext As UserContextData) As ZaiGtShisanhyoOutputResultData
        ' The GetData operation carries no arguments, and a reply of another type makes CType
        ' throw.
        Return CType(Me.Invoke(userContext, _
                               "GetData"
                               ), ZaiGtShisanhyoOutputResultData)
    End Function
End Class
