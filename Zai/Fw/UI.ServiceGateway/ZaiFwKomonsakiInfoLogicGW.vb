' Gets client information and the client's processing category for one subsystem, each with a
' single Invoke call that carries the user context and an operation name. The subsystem ID is the
' only extra argument either method sends, and each reply is DirectCast to its Cmm dataset type.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Data

Public Class ZaiFwKomonsakiInfoLogicGW
  Inherits Jalnorex.Ixvorio.Framework.UI.ServiceGateway.ServiceGatewayBase

#Region " GetKomonsakiInfoData : 顧問先情報を取得する "

  ''' <summary>
  ''' 顧問先情報を取得する
  ''' </summary>
  ''' <param name="UserContext">ユーザーコンテキスト</param>
  ''' <returns>顧問先情報データDS</returns>
  Public Function GetKomonsakiInfoData(ByVal UserContext As UserContextData) As CmmKomonsakiInfoData
    Return DirectCast(Me.Invoke(UserContext, "GetKomonsakiInfoData"), CmmKomonsakiInfoData)
  End Function

#End Region

#Region " GetKomonsakiShoriKbnData : 顧問先処理区分を取得する "

  ''' <summary>
  ''' 顧問先処理区分を取得する
  ''' </summary>
  ''' <param name="UserContext">ユーザーコンテキスト</param>
  ''' <param name="SubSystemID">サブシステムID</param>
  ''' <returns>顧問先処理区分データDS</returns>
  Public Function GetKomonsakiShoriKbnData(ByVal UserContext As UserContextData, _
                                           ByVal SubSystemID As String) As CmmKomonsakiShoriKbnData
    ' SubSystemID goes out unchanged, so Nothing or an empty string is sent as it is.
    Return DirectCast(Me.Invoke(UserContext, "GetKomonsakiShoriKbnData", SubSystemID), CmmKomonsakiShoriKbnData)
  End Function

#End Region

End Class
