' Pairs a GetData fetch with a SetData write for the function-selection data, both going through
' the inherited Invoke and using the same result type.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Sw.Data

''' <summary>
''' 機能選択ビジネスロジックへのゲートウェイクラス
''' </summary>
''' <version>14.00</version>
Public Class ZaiSwKinoSelectBusinessLogicGW
    Inherits Framework.UI.ServiceGateway.ServiceGatewayBase

    ''' <summary>
    ''' データを取得する
    ''' </summary>
    ''' <version>14.00</version>
    Public Function GetData(ByVal userContext As Framework.Data.UserContextData) As ZaiSwKinoSelectResultData
        ' A Nothing reply passes through unchanged; any other type throws InvalidCastException.
        Return DirectCast(Invoke(userContext, "GetData"), ZaiSwKinoSelectResultData)
    End Function

    ''' <summary>
    ''' データを変更する
    ''' </summary>
    ''' <version>14.00</version>
    Public Sub SetData(ByVal userContext As Framework.Data.UserContextData, _
                                      ByVal dataResult As ZaiSwKinoSelectResultData)
        ' Sends back an object of the type GetData returns; Invoke's reply is ignored.
        Invoke(userContext, "SetData", dataResult)
    End Sub

End Class
