' Fetches trial-balance aggregation results by sending a period division, a settlement-flag string
' and a month to the inherited Invoke as "GetData".
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.Data

''' <summary>
''' 試算表勘定集計ビジネスロジックへのゲートウェイクラス
''' </summary>
''' <version>14.00</version>
Public Class ZaiSwShisanhyoKanjoShukeiLogicGW
    Inherits Framework.UI.ServiceGateway.ServiceGatewayBase

    ''' <summary>
    ''' データを取得する
    ''' </summary>
    ''' <param name="userContext">利用者コンテキスト</param>
    ''' <param name="kiKbn">期区分</param>
    ''' <param name="kessanUmuKbn">決算有無区分</param>
    ''' <param name="month">月</param>
    ''' <returns>試算表勘定集計画面へのビジネスロジックリザルトデータ</returns>
    ''' <version>14.00</version>
    Public Function GetData(ByVal userContext As Framework.Data.UserContextData, _
                            ByVal kiKbn As ZaiFwConst.KiKbn, _
                            ByVal kessanUmuKbn As String, _
                            ByVal month As Integer _
                            ) As ZaiSwShisanhyoKanjoShukeiResultData

        ' kiKbn goes to Invoke as the ZaiFwConst.KiKbn enum value itself. month is not checked, so
        ' 0 or 13 reaches the remote logic as given, and a Nothing reply passes through
        ' DirectCast.
        Return DirectCast(Invoke(userContext, "GetData", kiKbn, kessanUmuKbn, month), ZaiSwShisanhyoKanjoShukeiResultData)

    End Function

End Class
