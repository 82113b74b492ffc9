' Fetches input instruction data by passing the user context to Invoke under the name GetData and
' casting the reply to ZaiKsInputShijiResultData.
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway

Public Class ZaiKsInputShijiBusinessLogicGW
    Inherits ServiceGatewayBase

    ''' <summary>
    ''' 入力パラメーター指示をゲットします。
    ''' </summary>
    Public Function GetData(userContext As UserContextData) As ZaiKsInputShijiResultData
        Return CType(Me.Invoke(userContext, "GetData"), ZaiKsInputShijiResultData)
    End Function

End Class
