' Sends input-setting data through the inherited Invoke as a "SetData" request and returns nothing
' to the caller.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 振替伝票入力設定データ取得ビジネスロジック
''' </summary>
''' <version>14.00</version>
Public Class ZaiSwFurikaeDenpyoInputSetteiBusinessLogicGW
    Inherits Framework.UI.ServiceGateway.ServiceGatewayBase

    ''' <summary>
    ''' データ変更するビジネスロジック
    ''' </summary>
    ''' <version>14.00</version>
    Public Sub SetData(ByVal userContext As Framework.Data.UserContextData, _
                       ByVal data As ZaiInputSetteiData)
        ' Invoke's return value is discarded, so the caller gets no result object back from this
        ' call.
        Invoke(userContext, "SetData", data)
    End Sub

End Class
