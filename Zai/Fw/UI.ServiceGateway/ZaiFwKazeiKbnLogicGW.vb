' Fetches the taxable and non-taxable category dataset by sending the user context and operation
' name through the inherited Invoke, then DirectCasting the reply to ZaiKazeiKbnData.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Data

Public Class ZaiFwKazeiKbnLogicGW
  Inherits Jalnorex.Ixvorio.Framework.UI.ServiceGateway.ServiceGatewayBase

#Region " GetKazeiKbn : 課税／非課税区分の取得 "

  ''' <summary>
  ''' 課税／非課税区分の取得
  ''' </summary>
  ''' <param name="userContext">ユーザーコンテキスト</param>
  ''' <returns>課税／非課税区分データDS</returns>
  Public Function GetKazeiKbn(ByVal userContext As UserContextData) As ZaiKazeiKbnData
    Return DirectCast(Me.Invoke(userContext, "GetKazeiKbn"), ZaiKazeiKbnData)
  End Function

#End Region

End Class
