' Fetches screen data by passing the user context to Invoke under the name GetData and casting the
' reply to ZaiKsOutputResultData.
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway

Public Class ZaiKsOutputBusinessLogicGW
    Inherits ServiceGatewayBase


    ''' <summary>
    ''' 帳票出力を画面に表示するデータをゲットします。
    ''' </summary>
    Public Function GetData(userContext As UserContextData) As ZaiKsOutputResultData
        Return CType(Me.Invoke(userContext, "GetData"), ZaiKsOutputResultData)
    End Function
End Class
