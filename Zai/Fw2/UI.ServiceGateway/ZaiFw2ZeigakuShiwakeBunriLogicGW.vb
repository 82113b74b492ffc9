' Passes tax-amount journal splitting to the named operation "ZeigakuShiwakeBunriDBLess" through
' the inherited Invoke. It forwards the input data, the account master data set, the early
' consumption tax data set and two consumption tax internal IDs.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

''' <summary>
''' 税額仕訳分割ロジックのSG
''' </summary>
Public Class ZaiFw2ZeigakuShiwakeBunriLogicGW
Inherits ServiceGatewayBase

#Region "税額仕訳分割ロジック(DB用) ZeigakuShiwakeBunriDBLess"
''' <summary>
''' 税額仕訳分割ロジック(DB用)
''' </summary>
''' <param name="userContext">アプリケーションのユーザコンテキスト</param> 
''' <param name="zeigakuShiwakeBunriInputData">クラス[税額仕訳分割ロジック用入力データ]</param>
    ''' <param name="kanjoKamokuDs">海外拡張：科目マスタのデータセット</param>
    Public Function ZeigakuShiwakeBunriDBLess(ByVal userContext As UserContextData, _
                                                ByVal zeigakuShiwakeBunriInputData As ZaiFw2ZeigakuShiwakeBunriInputData, ByVal kanjoKamokuDs As Zai.Fw.Data.ZaiKanjoKamokuData, ByVal komonsakiEarlyShohizeiDS As Zai.Fw.Data.CmmKomonsakiEarlyShohizeiInfoData, _
                                              ByVal kariukeShohizeiNaibuID As Integer, ByVal karibaraiShohizeiNaibuID As Integer) _
                                             As ZaiFw2ZeigakuShiwakeBunriOutputData


        ' The five values are forwarded after the operation name in declaration order, and the
        ' result is returned as ZaiFw2ZeigakuShiwakeBunriOutputData.
        Return Invoke(userContext, _
                      "ZeigakuShiwakeBunriDBLess", zeigakuShiwakeBunriInputData, kanjoKamokuDs, komonsakiEarlyShohizeiDS, kariukeShohizeiNaibuID, karibaraiShohizeiNaibuID)

    End Function
#End Region

End Class
