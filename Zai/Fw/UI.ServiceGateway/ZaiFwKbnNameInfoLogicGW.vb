' Fetches category-name data through the inherited Invoke, either all of it or only the entries
' for one Integer kbnNameID, and casts each reply to ZaiKbnNameInfoData. The second region is
' nested inside the first, so collapsing the outer region hides both methods.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Data

Public Class ZaiFwKbnNameInfoLogicGW
  Inherits Jalnorex.Ixvorio.Framework.UI.ServiceGateway.ServiceGatewayBase

#Region " GetKbnNameData : 区分名称データの取得 "

  ''' <summary>
  ''' 区分名称データの取得
  ''' </summary>
  ''' <param name="userContext">ユーザーコンテキスト</param>
  ''' <returns>区分名称データDS</returns>
  Public Function GetKbnNameData(ByVal userContext As UserContextData) As ZaiKbnNameInfoData
    Return DirectCast(Me.Invoke(userContext, "GetKbnNameData"), ZaiKbnNameInfoData)
  End Function


#Region " GetKbnNameDataByKbnNameID : 区分名称データの取得 "

  ''' <summary>
  ''' 区分名称データの取得
  ''' </summary>
  ''' <param name="userContext">ユーザーコンテキスト</param>
  ''' <returns>区分名称データDS</returns>
  Public Function GetKbnNameDataByKbnNameID(ByVal userContext As UserContextData, _
                                            ByVal kbnNameID As Integer) As ZaiKbnNameInfoData
    ' kbnNameID is the only extra argument and is sent without a range check.
    Return DirectCast(Me.Invoke(userContext, "GetKbnNameDataByKbnNameID", kbnNameID), ZaiKbnNameInfoData)
  End Function

#End Region

#End Region

End Class
