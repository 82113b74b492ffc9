' Fetches the tax category settings table by sending only the user context and the operation name
' through the inherited Invoke, then DirectCasting the reply to ZaiKazeiKbnSetteiData.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Data

Public Class ZaiFwKazeiKbnSetteiLogicGW
    Inherits Jalnorex.Ixvorio.Framework.UI.ServiceGateway.ServiceGatewayBase

#Region " GetKazeiKbnSettei : 課税区分設定テーブルの取得 "

    ''' <summary>
    ''' 課税区分設定テーブルの取得
    ''' </summary>
    ''' <param name="UserContext">ユーザーコンテキスト</param>
    ''' <returns>ZaiKazeiKbnSetteiData</returns>
    Public Function GetKazeiKbnSettei(ByVal UserContext As UserContextData) As ZaiKazeiKbnSetteiData
        Return DirectCast(Me.Invoke(UserContext, "GetKazeiKbnSettei"), ZaiKazeiKbnSetteiData)
    End Function

#End Region

End Class
