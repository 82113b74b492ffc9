' Routes the daily-summary screen's calls through the inherited Invoke, each passing a
' ZaiSwNikkeiHyoData object. GetInitializeData and DoProcZandaka return one of that type, while
' RegistKamokuInfoData returns nothing. The same data type carries through initialization, balance
' processing and registration.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.Data

''' <summary>
''' 日計表税込ビジネスロジックへのゲートウェイクラス
''' </summary>
Public Class ZaiSwNikkeiHyoBusinessLogicGW
    Inherits Framework.UI.ServiceGateway.ServiceGatewayBase


    ''' <summary>
    ''' 初期表示債務データを取得する
    ''' </summary>
    ''' <version>14.00</version>
    Public Function GetInitializeData(ByVal userContext As Framework.Data.UserContextData _
                                      , ByVal nikkeiHyoData As ZaiSwNikkeiHyoData _
                                      ) As ZaiSwNikkeiHyoData

        ' The caller's data object goes out and the reply is returned as that same type; this
        ' gateway does not merge the two.
        Return DirectCast(Invoke(userContext, "GetInitializeData", nikkeiHyoData), ZaiSwNikkeiHyoData)
    End Function

    ''' <summary>
    ''' 残高を計算して取得する
    ''' </summary>
    ''' <version>14.00</version>
    Public Function DoProcZandaka(ByVal userContext As Framework.Data.UserContextData _
                                  , ByVal nikkeiHyoData As ZaiSwNikkeiHyoData _
                                  , ByVal targetIndex As Integer _
                                  ) As ZaiSwNikkeiHyoData

        ' targetIndex is passed unchecked, so a negative or out-of-range value reaches the remote
        ' logic as given.
        Return DirectCast(Invoke(userContext, "DoProcZandaka", nikkeiHyoData, targetIndex), ZaiSwNikkeiHyoData)
    End Function

    ''' <summary>
    ''' 勘定科目データを登録する
    ''' </summary>
    ''' <version>14.00</version>
    Public Sub RegistKamokuInfoData(ByVal userContext As Framework.Data.UserContextData _
                                 , ByVal nikkeiHyoData As ZaiSwNikkeiHyoData _
                                 )
        ' Any reply from Invoke is discarded.
        Invoke(userContext, "RegistKamokuInfoData", nikkeiHyoData)
    End Sub

End Class
