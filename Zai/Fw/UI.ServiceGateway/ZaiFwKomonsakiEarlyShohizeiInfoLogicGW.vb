' Fetches the client's early consumption-tax information by sending the user context and operation
' name through the inherited Invoke, then DirectCasting the reply to
' CmmKomonsakiEarlyShohizeiInfoData.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Data

Public Class ZaiFwKomonsakiEarlyShohizeiInfoLogicGW
  Inherits Jalnorex.Ixvorio.Framework.UI.ServiceGateway.ServiceGatewayBase

#Region " GetKomonsakiEarlyShohizeiInfoData : 顧問先情報を取得する "

  ''' <summary>
  ''' 顧問先情報を取得する
  ''' </summary>
  ''' <param name="UserContext">ユーザーコンテキスト</param>
  ''' <returns>顧問先情報データDS</returns>
  Public Function GetKomonsakiEarlyShohizeiInfoData(ByVal UserContext As UserContextData) As CmmKomonsakiEarlyShohizeiInfoData
    Return DirectCast(Me.Invoke(UserContext, "GetKomonsakiEarlyShohizeiInfoData"), CmmKomonsakiEarlyShohizeiInfoData)
  End Function

#End Region

End Class
