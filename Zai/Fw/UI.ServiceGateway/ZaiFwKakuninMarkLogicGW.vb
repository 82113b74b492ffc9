' Fetches the confirmation mark dataset by sending only the user context and the operation name
' through the inherited Invoke, then DirectCasting the reply to ZaiKakuninMarkData.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Data

Public Class ZaiFwKakuninMarkLogicGW
  Inherits Jalnorex.Ixvorio.Framework.UI.ServiceGateway.ServiceGatewayBase

#Region " GetKakuninMark : 確認マークの取得 "

  ''' <summary>
  ''' 確認マークの取得
  ''' </summary>
  ''' <param name="userContext">ユーザーコンテキスト</param>
  ''' <returns>確認マークデータDS</returns>
  Public Function GetKakuninMark(ByVal userContext As UserContextData) As ZaiKakuninMarkData
    Return DirectCast(Me.Invoke(userContext, "GetKakuninMark"), ZaiKakuninMarkData)
  End Function

#End Region

End Class
