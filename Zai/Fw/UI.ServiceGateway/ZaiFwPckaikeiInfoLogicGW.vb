' Looks up the logged-in user's package ID and the name of a given package through the inherited
' Invoke. Unlike the other gateways, the replies are converted with CInt and CStr rather than
' DirectCast.
Imports Jalnorex.Ixvorio.Framework.Data

Public Class ZaiFwPckaikeiInfoLogicGW
  Inherits Jalnorex.Ixvorio.Framework.UI.ServiceGateway.ServiceGatewayBase

#Region " GetPckaikeiPackageID : ログインユーザのパッケージを取得する "

  ''' <summary>
  ''' ログインユーザのパッケージを取得する
  ''' </summary>
  ''' <param name="UserContext">ユーザーコンテキスト</param>
  ''' <returns>パッケージID</returns>
  Public Function GetPckaikeiPackageID(ByVal UserContext As UserContextData) As Integer
    ' CInt converts rather than unboxes: a String "3" becomes 3, and a Double 2.5 rounds to even,
    ' giving 2.
    Return CInt(Me.Invoke(UserContext, "GetPckaikeiPackageID"))
  End Function

#End Region

#Region " GetPckaikeiPackageName : 指定パッケージ名称を取得する "

  ''' <summary>
  ''' 指定パッケージ名称を取得する
  ''' </summary>
  ''' <param name="UserContext">ユーザーコンテキスト</param>
  ''' <returns>パッケージ名称</returns>
  Public Function GetPckaikeiPackageName(ByVal UserContext As UserContextData, _
                                         ByVal PackageID As Integer) As String
    ' PackageID is the only argument, and CStr turns a non-string reply, such as an Integer, into
    ' its text form instead of throwing.
    Return CStr(Me.Invoke(UserContext, "GetPckaikeiPackageName", PackageID))
  End Function

#End Region

End Class
