' Gets the result data by handing the caller's user context to the Invoke method inherited from
' ServiceGatewayBase.
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway

Public Class ZaiGtYoyakuRenzokuOutputBusinessLogicGW : Inherits ServiceGatewayBase

    ''' <summary>
    ''' 連続データを取得する
    ''' </summary>
    Public Function GetData(userContext As Framework.Data.UserContextData) As Ixvorio.Zai.Gt.Data.ZaiGtYoyakuRenzokuOutputResultData
        ' Calls the operation by the name "GetData" and passes an empty argument array, so only
        ' the user context goes with the call.
        Return Invoke(userContext, "GetData", New Object() {})
    End Function

End Class
