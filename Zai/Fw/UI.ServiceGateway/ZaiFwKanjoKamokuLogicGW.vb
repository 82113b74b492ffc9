' Reads account-master data through the inherited Invoke, either whole or filtered by account
' code, internal ID, usage category or element identifier, and writes back the guide display
' setting. Each method makes one call with the user context, an operation name and at most one
' key, then DirectCasts the reply. The CF variants name different operations: GetCFKanjoKamoku
' still returns ZaiKanjoKamokuData, while GetCFKamokuDataByNaibuID expects the separate
' ZaiCFKanjoKamokuData type.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class ZaiFwKanjoKamokuLogicGW
  Inherits Jalnorex.Ixvorio.Framework.UI.ServiceGateway.ServiceGatewayBase

#Region " GetKanjoKamoku : 勘定科目マスタの取得 "

  ''' <summary>
  ''' 勘定科目マスタの取得
  ''' </summary>
  ''' <param name="userContext">ユーザーコンテキスト</param>
  ''' <returns>勘定科目データDS</returns>
  Public Function GetKanjoKamoku(ByVal userContext As UserContextData) As ZaiKanjoKamokuData
    Return DirectCast(Me.Invoke(userContext, "GetKanjoKamoku"), ZaiKanjoKamokuData)
  End Function

  ''' <summary>
  ''' CF勘定科目マスタの取得
  ''' </summary>
  ''' <param name="userContext">ユーザーコンテキスト</param>
  ''' <returns>勘定科目データDS</returns>
  Public Function GetCFKanjoKamoku(ByVal userContext As UserContextData) As ZaiKanjoKamokuData
    ' Differs from GetKanjoKamoku only in the operation name sent; the reply is cast to the same
    ' ZaiKanjoKamokuData type.
    Return DirectCast(Me.Invoke(userContext, "GetCFKanjoKamoku"), ZaiKanjoKamokuData)
  End Function

#End Region

#Region " GetKamokuDataByKamokuCode : 科目コードに指定されたデータを取得する "

  ''' <summary>
  ''' 科目コードに指定されたデータを取得する
  ''' </summary>
  ''' <param name="UserContext">ユーザーコンテキスト</param>
  ''' <param name="KamokuCode">科目コード</param>
  ''' <returns>勘定科目データDS</returns>
  Public Function GetKamokuDataByKamokuCode(ByVal UserContext As UserContextData, _
                                            ByVal KamokuCode As Integer) As ZaiKanjoKamokuData
    ' KamokuCode is an Integer, so a code written with leading zeros, such as 0101, reaches the
    ' call as 101.
    Return DirectCast(Me.Invoke(UserContext, "GetKamokuDataByKamokuCode", KamokuCode), ZaiKanjoKamokuData)
  End Function

#End Region

#Region " GetKamokuDataByNaibuID : 科目内部IDに指定されたデータを取得する "

  ''' <summary>
  ''' 科目内部IDに指定されたデータを取得する
  ''' </summary>
  ''' <param name="UserContext">ユーザーコンテキスト</param>
  ''' <param name="KamokuNaibuID">科目内部ID</param>
  ''' <returns>勘定科目データDS</returns>
  Public Function GetKamokuDataByNaibuID(ByVal UserContext As UserContextData, _
                                         ByVal KamokuNaibuID As Integer) As ZaiKanjoKamokuData
    ' Takes an Integer exactly like GetKamokuDataByKamokuCode, so passing an account code where an
    ' internal ID is meant compiles without warning.
    Return DirectCast(Me.Invoke(UserContext, "GetKamokuDataByNaibuID", KamokuNaibuID), ZaiKanjoKamokuData)
  End Function

  ''' <summary>
  ''' 科目内部IDに指定されたデータを取得する（CF補正用）
  ''' </summary>
  ''' <param name="UserContext">ユーザーコンテキスト</param>
  ''' <param name="KamokuNaibuID">科目内部ID</param>
  ''' <returns>勘定科目データDS</returns>
  Public Function GetCFKamokuDataByNaibuID(ByVal UserContext As UserContextData, _
                                         ByVal KamokuNaibuID As Integer) As ZaiCFKanjoKamokuData
    ' Expects ZaiCFKanjoKamokuData rather than ZaiKanjoKamokuData; a reply of any type that is
    ' neither this class nor derived from it throws InvalidCastException.
    Return DirectCast(Me.Invoke(UserContext, "GetCFKamokuDataByNaibuID", KamokuNaibuID), ZaiCFKanjoKamokuData)
  End Function

#End Region

#Region " GetKamokuDataByShiyoKbn : 科目使用区分に指定されたデータを取得する "

  ''' <summary>
  ''' 科目使用区分に指定されたデータを取得する
  ''' </summary>
  ''' <param name="UserContext">ユーザーコンテキスト</param>
  ''' <param name="ShiyoKbn">科目使用区分</param>
  ''' <returns>勘定科目データDS</returns>
  Public Function GetKamokuDataByShiyoKbn(ByVal UserContext As UserContextData, _
                                          ByVal ShiyoKbn As Integer) As ZaiKanjoKamokuData
    ' ShiyoKbn is forwarded unchecked, so any Integer, including 0 or a negative value, reaches
    ' the service.
    Return DirectCast(Me.Invoke(UserContext, "GetKamokuDataByShiyoKbn", ShiyoKbn), ZaiKanjoKamokuData)
  End Function

#End Region

#Region " GetKamokuDataByYosoShikibetsuID : 要素識別IDに指定された科目データを取得する "

  ''' <summary>
  ''' 要素識別IDに指定された科目データを取得する
  ''' </summary>
  ''' <param name="UserContext">ユーザーコンテキスト</param>
  ''' <param name="YosoShikibetsuID">要素識別ID</param>
  ''' <returns>勘定科目データDS</returns>
  Public Function GetKamokuDataByYosoShikibetsuID(ByVal UserContext As UserContextData, _
                                                  ByVal YosoShikibetsuID As String) As ZaiKanjoKamokuData
    ' YosoShikibetsuID is passed as given; Nothing or an empty string is not filtered out here.
    Return DirectCast(Me.Invoke(UserContext, "GetKamokuDataByYosoShikibetsuID", YosoShikibetsuID), ZaiKanjoKamokuData)
  End Function

#End Region

#Region " UpdateGuideDispKbn : 科目のガイド表示区分を更新する "

  ''' <summary>
  ''' 科目のガイド表示区分を更新する
  ''' </summary>
  ''' <param name="UserContext">ユーザーコンテキスト</param>
  ''' <param name="KanjoKamokuDS">勘定科目データDS</param>
  Public Function UpdateGuideDispKbn(ByVal UserContext As UserContextData, _
                                     ByVal KanjoKamokuDS As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKanjoKamokuData) As Integer
    ' The whole dataset is sent as the one argument, and the reply must be a boxed Integer for the
    ' DirectCast to succeed.
    Return DirectCast(Me.Invoke(UserContext, "UpdateGuideDispKbn", KanjoKamokuDS), Integer)
  End Function

#End Region

#Region " GetYosoShikibetsuData : 勘定科目に紐づく要素識別IDを取得する "

  ''' <summary>
  ''' 勘定科目に紐づく要素識別IDを取得する
  ''' </summary>
  ''' <param name="UserContext">ユーザーコンテキスト</param>
  ''' <param name="YosoShikibetsuID">要素識別ID</param>
  ''' <returns>勘定科目データDS</returns>
  Public Function GetYosoShikibetsuData(ByVal UserContext As UserContextData, _
                                        ByVal YosoShikibetsuID As String) As ZaiYosoShikibetsuData
    ' Takes the same String key as GetKamokuDataByYosoShikibetsuID but names a different operation
    ' and expects ZaiYosoShikibetsuData back, not ZaiKanjoKamokuData.
    Return DirectCast(Me.Invoke(UserContext, "GetYosoShikibetsuData", YosoShikibetsuID), ZaiYosoShikibetsuData)
  End Function

#End Region

End Class
