' Passes calls straight through to one data access class. GetData loads journal slip data for the
' user context, and IkkatsuChikan hands a result dataset and a mode to the same class.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports Jalnorex.Ixvorio.Zai.Sp.DataAccess

Public Class ZaiSpIkkatsuChikanBusinessLogic
	Inherits BusinessLogicBase

	''' <summary>
	''' データセット取得
	''' </summary>
	''' <param name="userContext">ユーザーコンテキスト</param>
	''' <returns>データセット</returns>
	Public Function GetData(userContext As UserContextData) As ZaiShiwakeDenpyoData

		Dim score As New ZaiSpIkkatsuChikanResultDac
		Return score.SelectData(userContext)

	End Function

	''' <summary>
	''' 一括置換処理実行
	''' </summary>
	''' <param name="userContext">ユーザーコンテキスト</param>
	''' <param name="resultData">一括置換処理結果作業データ</param>
	Public Function IkkatsuChikan(userContext As UserContextData, resultData As ZaiSpIkkatsuChikanResultData, mode As Integer) As CZaiTannitsuInfoData

		' Each call uses its own data access instance, as GetData does.
		Dim dac As New ZaiSpIkkatsuChikanResultDac
		' resultData and mode pass through unchanged, and the last three arguments are the same
		' fixed values on every call.
		Return dac.IkkatsuChikan(userContext, resultData, mode, Nothing, Nothing, 0)

	End Function


End Class
