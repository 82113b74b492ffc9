' Gateway that reads ZaiInputSetteiData through Invoke.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class ZaiFwInputSetteiLogicGW
    Inherits ServiceGatewayBase

    ''' <summary>入力設定情報取得</summary>
    ''' <param name="UserContext">ユーザーコンテキスト</param>
    ''' <returns>入力設定情報</returns>
    Public Function SelectInputSetteiData(
                ByVal UserContext As UserContextData
            ) As ZaiInputSetteiData

        ' The operation name is an unchecked string literal, and a Nothing result passes through
        ' CType as Nothing.
        Return CType(Invoke(UserContext, "SelectInputSetteiData"), ZaiInputSetteiData)

    End Function
End Class
