' Sends one ZaiGtShisanhyoInputData to ServiceGatewayBase.Invoke as the CreateReportData operation
' and returns the reply cast to ZaiGtShisanhyoHakushiOutputResultData.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Gt.Data

Public Class ZaiGtHakushiShisanhyoOutputCreateLogicGW
    Inherits ServiceGatewayBase
    Public Function CreateReportData(ByVal userContext As UserContextData, _
                                    ByVal shisanhyoInput As ZaiGtShisanhyoInputData) As ZaiGtShisanhyoHakushiOutputResultData
        ' The input object is the only argument, and a reply of another type makes DirectCast
        ' throw.
        Return DirectCast( _
            Me.Invoke( _
                userContext, _
                    "CreateReportData", _
                    shisanhyoInput _
                ), ZaiGtShisanhyoHakushiOutputResultData)
    End Function
End Class
