Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Util
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports System.Data
Imports System.Data.SqlClient

''' <summary>
''' 主要株主・資本金の状況画面用　ビジネスロジックコンポーネントの機能を提供するモジュール
''' </summary>
Partial Public Class ZaiKsKabunushiShihonBusinessLogic
#Region "主要株主 選択処理"
	''' <summary>
	''' 主要株主　選択処理メソッド
	''' </summary>
	''' <returns>主要株主　データクラス</returns>
	''' <param name="userContext">ログインユーザー操作情報</param>
	''' <remarks></remarks>
	Public Function GetData(ByVal userContext As UserContextData) As ZaiKessanshoKabunushiGenponData
		'・ビジネスエンティティの作成処理
		Dim ZaiKessanshoKabunushiGenponDac As New ZaiKessanshoKabunushiGenponDac
		'・ビジネスエンティティの作成処理
		Dim zaiKessanshoKabunushiGenponData As ZaiKessanshoKabunushiGenponData
		'・データアクセスコンポーネントの作成処理
		zaiKessanshoKabunushiGenponData = ZaiKessanshoKabunushiGenponDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

		'・戻り値にデータクラスを返却する
		Return zaiKessanshoKabunushiGenponData
	End Function
#End Region

#Region "完成系の元本 選択処理"
	''' <summary>
	''' 完成系の元本　選択処理メソッド
	''' </summary>
	''' <returns></returns>
	''' <param name="userContext"></param>
	''' <remarks></remarks>
	Public Function GetData2(ByVal userContext As UserContextData) As ZaiYosoShikibetsuData
		'・ビジネスエンティティの作成処理
		Dim ZaiYosoShikibetsuDac As New ZaiYosoShikibetsuDac
		'・ビジネスエンティティの作成処理
		Dim ZaiYosoShikibetsuData As ZaiYosoShikibetsuData
		'・データアクセスコンポーネントの作成処理
		ZaiYosoShikibetsuData = ZaiYosoShikibetsuDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

		'・戻り値にデータクラスを返却する
		Return ZaiYosoShikibetsuData
	End Function
#End Region

#Region "主要株主・資本金の状況 更新処理"
	''' <summary>
	''' 主要株主・資本金の状況　更新処理メソッド
	''' </summary>
	''' <param name="usercontext">ログインユーザー情報操作</param>
	''' <param name="value">主要株主・資本金の状況　データソース</param>
	''' <remarks></remarks>
	Public Sub UpdateInfo(ByVal usercontext As UserContextData, ByVal value As DataSet)
		'・データアクセスコンポーネントの作成処理
		Dim zaiKessanshoKabunushiDac As New ZaiKessanshoKabunushiDac

		'・更新処理メソッドを呼ぶ
		zaiKessanshoKabunushiDac.UpdateInfo(value, Nothing, Nothing, 0, "")
	End Sub
#End Region

End Class
