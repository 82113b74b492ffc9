' Forwards a ZaiGtShisanhyoInputData to ServiceGatewayBase.Invoke as CreateReportData and returns
' the reply cast to ZaiGtHokokushikiShisanhyoA4OutputResultData.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Gt.Data

Public Class ZaiGtHokokushikiShisanhyoA4OutputCreateLogicGW
    Inherits ServiceGatewayBase
    Public Function CreateReportData(ByVal userContext As UserContextData, _
                                    ByVal shisanhyoInputData As ZaiGtShisanhyoInputData) As ZaiGtHokokushikiShisanhyoA4OutputResultData
        ' This takes the same input type as ZaiGtHakushiShisanhyoOutputCreateLogicGW but expects a
        ' different result type, and DirectCast throws if the reply does not match it.
        Return DirectCast( _
            Me.Invoke( _
                userContext, _
                    "CreateReportData", _
                    shisanhyoInputData _
                ), ZaiGtHokokushikiShisanhyoA4OutputResultData)
    End Function
End Class
