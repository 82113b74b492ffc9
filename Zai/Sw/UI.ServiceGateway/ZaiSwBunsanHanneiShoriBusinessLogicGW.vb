' Exposes one typed call that forwards a parameterless GetData request, with only the user
' context, through the inherited Invoke.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Sw.Data

''' <summary>
''' 分散反映処理ビジネスロジックへのゲートウェイクラス
''' </summary>
''' <version>10.00</version>
Public Class ZaiSwBunsanHanneiShoriBusinessLogicGW
    Inherits Framework.UI.ServiceGateway.ServiceGatewayBase

    ''' <summary>
    ''' データを取得する
    ''' </summary>
    ''' <version>10.00</version>
    Public Function GetData(ByVal userContext As Framework.Data.UserContextData) As ZaiSwBunsanHanneiResultData
        ' DirectCast passes a Nothing reply through unchanged but throws InvalidCastException if
        ' Invoke returns any other type.
        Return DirectCast(Invoke(userContext, "GetData"), ZaiSwBunsanHanneiResultData)
    End Function

End Class
