' Reads and writes margin settings and the office and client voucher images through the inherited
' Invoke. The getters DirectCast each reply to a dataset, while the setters are Subs that send a
' DataSet or a Byte array and ignore the reply. System.Collections is imported for the ArrayList
' of group codes.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.Collections

Public Class ZaiFwRangaiSetteiLogicGW
  Inherits Jalnorex.Ixvorio.Framework.UI.ServiceGateway.ServiceGatewayBase

#Region " GetRangaiSettei : 欄外設定の取得 "

  ''' <summary>
  ''' 欄外設定の取得
  ''' </summary>
  ''' <param name="userContext">ユーザコンテキスト</param>
  ''' <param name="GroupCode">グループコード</param>
  ''' <returns>欄外設定データ</returns>
  Public Function GetRangaiSettei(ByVal userContext As UserContextData, _
                                  ByVal GroupCode As ArrayList) As DataSet
    ' GroupCode is an untyped ArrayList, so this code does not check the type of its elements; the
    ' reply may be any DataSet subclass.
    Return DirectCast(Me.Invoke(userContext, "GetRangaiSettei", GroupCode), DataSet)
  End Function

#End Region

#Region " GetOneMarginData : 欄外情報データを１ケース取得する(共通) "

  ''' <summary>
  ''' 欄外情報データを１ケース取得する(共通)
  ''' </summary>
  ''' <param name="userContext">ユーザコンテキスト</param>
  ''' <param name="ClassName">クラス名</param>
  ''' <returns>ZaiOutputMarginInfo データセット</returns>
  Public Function GetOneMarginData(ByVal userContext As UserContextData, ByVal ClassName As String) As ZaiOutputMarginData
    ' ClassName goes out unchanged, so Nothing or an empty string is not caught here.
    Return DirectCast(Me.Invoke(userContext, "GetOneMarginData", ClassName), ZaiOutputMarginData)
  End Function

#End Region

#Region " SetMarginData : 欄外情報データをセットする(共通) "

  Public Sub SetMarginData(ByVal userContext As UserContextData, ByVal setData As DataSet)
    ' Accepts any DataSet and ignores the reply, so a failure shows only as an exception from
    ' Invoke.
    Me.Invoke(userContext, "SetMarginData", setData)
  End Sub

#End Region

#Region " GetJimushoShohyo : 事務所用の証憑を取得する "

  ''' <summary>
  ''' 事務所用の証憑を取得する
  ''' </summary>
  ''' <param name="userContext">ユーザーコンテキスト</param>
  ''' <returns>事務所用の証憑データ</returns>
  Public Function GetJimushoShohyo(ByVal userContext As UserContextData) As CmmJimushoShohyoData
    ' Returns the office voucher as a dataset; setJimushoShohyo writes it back as a raw Byte array
    ' instead.
    Return DirectCast(Me.Invoke(userContext, "GetJimushoShohyo"), CmmJimushoShohyoData)
  End Function

#End Region

#Region " GetKomonsakiShohyo : 顧問先用の証憑を取得する "

  ''' <summary>
  ''' 顧問先用の証憑を取得する
  ''' </summary>
  ''' <param name="userContext">ユーザーコンテキスト</param>
  ''' <returns>顧問先用の証憑データ</returns>
  Public Function GetKomonsakiShohyo(ByVal userContext As UserContextData) As CmmKomonsakiShohyoData
    Return DirectCast(Me.Invoke(userContext, "GetKomonsakiShohyo"), CmmKomonsakiShohyoData)
  End Function

#End Region

#Region " SetJimushoShohyo : 事務所用の証憑を更新する "

  ''' <summary>
  ''' 事務所用の証憑を更新する
  ''' </summary>
  ''' <param name="userContext">ユーザーコンテキスト</param>
  ''' <param name="image">イメージデータ</param>
  Public Sub setJimushoShohyo(ByVal userContext As UserContextData, ByVal image As Byte())
    ' The method name starts in lowercase, but VB identifiers are case-insensitive, so callers may
    ' write SetJimushoShohyo; the operation string sent is "SetJimushoShohyo".
    Me.Invoke(userContext, "SetJimushoShohyo", image)
  End Sub

#End Region

#Region " SetKomonsakiShohyo : 顧問先用の証憑を更新する "

  ''' <summary>
  ''' 顧問先用の証憑を更新する
  ''' </summary>
  ''' <param name="userContext">ユーザーコンテキスト</param>
  ''' <param name="image">イメージデータ</param>
  Public Sub setKomonsakiShohyo(ByVal userContext As UserContextData, ByVal image As Byte())
    ' image is sent as it is; a Nothing array is not rejected before the call, and the reply is
    ' ignored.
    Me.Invoke(userContext, "SetKomonsakiShohyo", image)
  End Sub

#End Region

End Class
