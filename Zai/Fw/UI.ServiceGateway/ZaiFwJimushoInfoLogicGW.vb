' Fetches the office information dataset by passing the user context and the operation name
' "GetJimushoInfoData" to the inherited Invoke and casting the reply to CmmJimushoInfoData.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Data

Public Class ZaiFwJimushoInfoLogicGW
  Inherits Jalnorex.Ixvorio.Framework.UI.ServiceGateway.ServiceGatewayBase

#Region " GetJimushoInfoData : 事務所情報を取得する "

  ''' <summary>
  ''' 事務所情報を取得する
  ''' </summary>
  ''' <param name="UserContext">ユーザーコンテキスト</param>
  ''' <returns>事務所情報データDS</returns>
  Public Function GetJimushoInfoData(ByVal UserContext As UserContextData) As CmmJimushoInfoData
    Return DirectCast(Me.Invoke(UserContext, "GetJimushoInfoData"), CmmJimushoInfoData)
  End Function

#End Region

End Class
