' Offers two read-only entry points, one returning the result dataset for the current user context
' and one returning a count for a set of user IDs. Each call builds its own data access object, so
' the class holds no state between calls.
Imports System
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports Jalnorex.Ixvorio.Zai.Sp.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess

''' <summary>
''' 異常リストア処理ビジネスロジック
''' </summary>
''' <remarks></remarks>
<ClassVersion("1.0.1")> _
Public Class ZaiSpIjyoRestoreShoriBusinessLogic
	Inherits BusinessLogicBase

	''' <summary>
	''' データセット取得
	''' </summary>
	''' <param name="userContext">ユーザーコンテキスト</param>
	''' <returns>データセット</returns>
	Public Function GetData(userContext As UserContextData) As ZaiSpIjyoRestoreShoriResultData

		' A fresh data access object is created per call, so results are never cached on this
		' class.
		Dim score As New ZaiSpIjyoRestoreShoriResultDac
		Return score.SelectData(userContext)

	End Function

	''' <summary>
	''' 作成データ件数取得
	''' </summary>
	''' <param name="userContext">ユーザーコンテキスト</param>
	''' <param name="kubun">作成区分</param>
	''' <param name="userID">ユーザID</param>
	''' <returns>件数</returns>
	Public Function GetSakuseiCount(userContext As UserContextData, kubun As Integer, userID() As String) As Integer
		Dim zfs As New ZaiFw2ShiwakeDenpyoTempDac
		' The office ID and client internal ID come from userContext rather than from parameters,
		' so userContext.Komonsaki must not be Nothing.
		Return zfs.SelectInfoFw2SakuseiKbn(userContext.JimushoID, userContext.Komonsaki.NaibuID, userID, Nothing, Nothing, 0)
	End Function

End Class
