' Reads and writes the ledger display instruction data as a round trip: GetData returns the result
' object, and SetData sends an object of that same type back through the inherited Invoke.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Sw.Data

''' <summary>
''' 元帳表示指示ビジネスロジックへのゲートウェイクラス
''' </summary>
''' <version>14.00</version>
Public Class ZaiSwMotochoHyojiShijiBusinessLogicGW
    Inherits Framework.UI.ServiceGateway.ServiceGatewayBase

    ''' <summary>
    ''' データを取得する
    ''' </summary>
    ''' <version>14.00</version>
    Public Function GetData(ByVal userContext As Framework.Data.UserContextData) As ZaiSwMotochoHyojiShijiResultData
        ' Only the user context is sent; DirectCast lets a Nothing reply through.
        Return DirectCast(Invoke(userContext, "GetData"), ZaiSwMotochoHyojiShijiResultData)
    End Function

    ''' <summary>
    ''' データを変更する
    ''' </summary>
    ''' <version>14.00</version>
    Public Sub SetData(ByVal userContext As Framework.Data.UserContextData, _
                                        ByVal dataResult As ZaiSwMotochoHyojiShijiResultData)
        ' Invoke's return value is discarded here, so the caller receives no updated object.
        Invoke(userContext, "SetData", dataResult)
    End Sub

End Class
