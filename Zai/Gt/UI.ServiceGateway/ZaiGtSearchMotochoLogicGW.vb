Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Gt.Data

''' <summary>
'''元帳検索ビジネスロジックサービスゲートウェイ
''' </summary>
''' <remarks></remarks>
Public Class ZaiGtSearchMotochoLogicGW
    Inherits ServiceGatewayBase

    ''' <summary>
    ''' getMotochoList"
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="outputKbn">
    ''' 0:状態保持しない
    ''' 1:状態保持する
    ''' </param>
    ''' <param name="pageGyosuu"></param>
    ''' <param name="searchMotochoLogicData">フォーム情報補完</param>
    ''' <returns>CZaiMotochoResultData</returns>
    ''' <remarks></remarks>
    Public Function GetMotochoList(ByVal userContext As UserContextData,
                                   ByVal outputKbn As Integer,
                                   ByVal pageGyosuu As Integer,
                                   ByVal searchMotochoLogicData As ZaiGtSearchMotochoLogicData) As CZaiMotochoResultData

        ' outputKbn is forwarded as given, and the 0/1 meaning in the doc comment is not checked
        ' here. Unlike ZaiGtMotochoLogicGW.GetMotochoList, no syoriKbn is sent.
        Return DirectCast(
            Me.Invoke(userContext, "GetMotochoList", outputKbn, pageGyosuu, searchMotochoLogicData), CZaiMotochoResultData)
    End Function

    ''' <summary>
    ''' getMotochoListの動作
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="outputKbn">
    ''' 0:状態保持しない
    ''' 1:状態保持する
    ''' </param>
    ''' <param name="pageGyosuu"></param>
    ''' <param name="searchMotochoLogicData">フォーム情報補完</param>
    ''' <returns>
    ''' True:検索結果が基本情報に格納されている
    ''' False:ない
    ''' </returns>
    ''' <remarks></remarks>
    Public Function IsMotochoList(ByVal userContext As UserContextData,
                                  ByVal outputKbn As Integer,
                                  ByVal pageGyosuu As Integer,
                                  ByVal searchMotochoLogicData As ZaiGtSearchMotochoLogicData) As Boolean

        ' Sends the same three arguments as GetMotochoList. CBool maps a Nothing reply to False.
        Return CBool(
            Me.Invoke(userContext, "IsMotochoList", outputKbn, pageGyosuu, searchMotochoLogicData))
    End Function

End Class
