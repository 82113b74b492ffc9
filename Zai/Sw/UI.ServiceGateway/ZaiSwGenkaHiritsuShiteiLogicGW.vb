' Requests display data for the cost-ratio screen by passing the basic-info and sales-account data
' to the inherited Invoke as "GetDispData".
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.Data

''' <summary>
''' 原価率指定ビジネスロジックへのゲートウェイクラス
''' </summary>
''' <version>14.00</version>
Public Class ZaiSwGenkaHiritsuShiteiLogicGW
    Inherits Framework.UI.ServiceGateway.ServiceGatewayBase

    ''' <summary>
    ''' 表示用データを取得する
    ''' </summary>
    ''' <version>14.00</version>
    Public Function GetDispData(ByVal userContext As Framework.Data.UserContextData, _
                                  ByVal zaiBasicInfo As ZaiBasicInfoData, _
                                  ByVal shohinUriageKamokuData As CZaiShohinUriageKamokuData _
                                  ) As ZaiSwGenkaHiritsuShiteiData
        ' Both inputs have the types that ZaiSwJidoTanaoroshiKeisanLogicGW.GetBasicInfo and
        ' GetShohinUriageKamoku return, so those results can be passed here directly.
        Return DirectCast(Invoke(userContext, "GetDispData", zaiBasicInfo, shohinUriageKamokuData), ZaiSwGenkaHiritsuShiteiData)
    End Function

End Class
