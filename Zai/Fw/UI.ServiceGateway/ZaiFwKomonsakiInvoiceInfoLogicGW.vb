' Fetches the client's invoice information by sending only the user context and operation name
' through the inherited Invoke, then DirectCasting the reply to CmmKomonsakiInvoiceInfoData.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Data

Public Class ZaiFwKomonsakiInvoiceInfoLogicGW
  Inherits Jalnorex.Ixvorio.Framework.UI.ServiceGateway.ServiceGatewayBase

#Region " GetKomonsakiInvoiceInfoData : 顧問先インボイス情報を取得する "

  ''' <summary>
  ''' 顧問先インボイス情報を取得する
  ''' </summary>
  ''' <param name="userContext">ユーザーコンテキスト</param>
  ''' <returns>顧問先インボイス情報データDS</returns>
  Public Function GetKomonsakiInvoiceInfoData(ByVal userContext As UserContextData) As CmmKomonsakiInvoiceInfoData
    Return DirectCast(Me.Invoke(userContext, "GetKomonsakiInvoiceInfoData"), CmmKomonsakiInvoiceInfoData)
  End Function

#End Region

End Class
