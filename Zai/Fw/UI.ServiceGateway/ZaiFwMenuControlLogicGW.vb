' Fetches the menu control dataset by sending the user context and the operation name through the
' inherited Invoke, then DirectCasting the reply to ZaiMenuControlData.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Data

Public Class ZaiFwMenuControlLogicGW
  Inherits Jalnorex.Ixvorio.Framework.UI.ServiceGateway.ServiceGatewayBase

#Region " GetMenuControlData : メニューコントロールデータの取得 "

  ''' <summary>
  ''' メニューコントロールデータの取得
  ''' </summary>
  ''' <param name="UserContext">ユーザーコンテキスト</param>
  ''' <returns>メニューコントロールデータDS</returns>
  Public Function GetMenuControlData(ByVal UserContext As UserContextData) As ZaiMenuControlData
    Return DirectCast(Me.Invoke(UserContext, "GetMenuControlData"), ZaiMenuControlData)
  End Function

#End Region

End Class
