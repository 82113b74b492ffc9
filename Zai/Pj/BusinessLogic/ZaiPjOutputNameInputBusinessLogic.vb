' Backs a screen for editing project report names. GetData loads the basic info and the current
' report name dataset for the user's office and client. SetData writes back only ChohyoNameDs from
' the dataset it is given, and never saves BasicInfoDs. GetInitialData supplies default report
' names for a given kamokuTaikeiID. Each method creates its own data access object, and the class
' keeps no state between calls.
Imports Jalnorex.Ixvorio.Zai.Pj
Imports System
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

Imports Jalnorex.Ixvorio.Zai.Pj.Data
Imports Jalnorex.Ixvorio.Zai.Pj.DataAccess

''' <summary>
''' ZaiPjOutputNameInputBusinessLogicクラスの定義を行います。
''' </summary>
<Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("1.7.0")> _
Public Class ZaiPjOutputNameInputBusinessLogic
	Inherits Jalnorex.Ixvorio.Framework.BusinessLogic.BusinessLogicBase

#Region "メソッド"
	''' <summary>画面表示時のデータを取得する</summary>
	''' <param name="userContext">ログインしたユーザ情報が格納された<see cref="Jalnorex.Ixvorio.Framework.Data.UserContextData" />オブジェクト</param>
	''' <returns>ZaiPjOutputNameInputBusinessLogicで表示する画面項目が含まれた<see cref="Jalnorex.Ixvorio.Zai.Pj.Data.ZaiPjOutputNameInputResultData" />オブジェクト</returns>
	Public Function GetData(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData) As ZaiPjOutputNameInputResultData
		Dim result As New ZaiPjOutputNameInputResultData
		Dim zaiBasicInfoDac As New ZaiBasicInfoDac
		' Both reads use the office ID and the client's internal ID from userContext, so the
		' screen shows only that client's settings.
		result.BasicInfoDs = zaiBasicInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

		Dim zaiChohyoNameDac As New ZaiProjectChohyoNameDac
		result.ChohyoNameDs = zaiChohyoNameDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

		Return result
	End Function

	''' <summary>引数に設定されたデータをデータベースに格納する</summary>
	''' <param name="userContext">ログインしたユーザ情報が格納された<see cref="Jalnorex.Ixvorio.Framework.Data.UserContextData" />オブジェクト</param>
	''' <param name="dataResult">格納するデータ</param>
	Public Sub SetData(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData, ByVal dataResult As ZaiPjOutputNameInputResultData)
		Dim zaiChohyoNameDac As New ZaiProjectChohyoNameDac
		' userContext is not used here. The dataset is passed straight to UpdateInfo, so which
		' rows are saved depends on what ChohyoNameDs holds.
		zaiChohyoNameDac.UpdateInfo(dataResult.ChohyoNameDs, Nothing, Nothing, 0, "")
	End Sub

	''' <summary>初期データ取得</summary>
	''' <param name="userContext">ログインしたユーザ情報が格納された<see cref="Jalnorex.Ixvorio.Framework.Data.UserContextData" />オブジェクト</param>
	''' <param name="kamokuTaikeiID">科目体系コード</param>
	''' <returns>Pj帳票名の初期データ</returns>
	Public Function GetInitialData(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData, ByVal kamokuTaikeiID As Integer) As ZaiProjectChohyoNameData
		Dim zaiPjInitialDac As New ZaiPjChohyoNameInitialDac
		' Returns the initial names as a report name dataset, the same type GetData places in
		' ChohyoNameDs.
		Return zaiPjInitialDac.SelectChohyoNameInitialData(userContext, kamokuTaikeiID, Nothing, Nothing, 0)
	End Function

#End Region

End Class
