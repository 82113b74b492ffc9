' Fetches the menu bar control dataset by sending the user context and the operation name through
' the inherited Invoke, then DirectCasting the reply to ZaiMenuBarControlData.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Data

Public Class ZaiFwMenuBarControlLogicGW
  Inherits Jalnorex.Ixvorio.Framework.UI.ServiceGateway.ServiceGatewayBase

#Region " GetMenuBarControlData : メニューバーコントロールデータの取得 "

  ''' <summary>
  ''' メニューバーコントロールデータの取得
  ''' </summary>
  ''' <param name="UserContext">ユーザーコンテキスト</param>
  ''' <returns>メニューバーコントロールデータDS</returns>
  Public Function GetMenuBarControlData(ByVal UserContext As UserContextData) As ZaiMenuBarControlData
    Return DirectCast(Me.Invoke(UserContext, "GetMenuBarControlData"), ZaiMenuBarControlData)
  End Function

#End Region

End Class
