' Joins the array of internal IDs into one comma-separated string and passes it, along with the
' month range and flag values, to the data access object's Honshiten call. A new data access
' object is made for each call, and the class keeps no state between calls.
Imports System
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Sp.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data


''' <summary>
''' ZAI_SP_本支店付替処理ビジネスロジック
''' </summary>
''' <remarks>
''' </remarks>
<ClassVersion("1.4.0")> _
Public Class ZaiSpHonshitenLogic
	Inherits BusinessLogicBase

#Region "コンストラクタ"
#Region "デフォルトコンストラクタ"
	''' <summary>
	''' デフォルトコンストラクタ
	''' </summary>
	''' <remarks></remarks>
	Public Sub New()
		'処理なし
	End Sub
#End Region
#End Region

#Region "公開メソッド"

	''' <summary>
	''' 本支店付替処理を行います。
	''' </summary>
	''' <param name="userContext">ユーザーコンテキスト</param>
	''' <param name="kikbn">会計区分</param>
	''' <param name="fromMonth">集計開始月</param>
	''' <param name="toMonth">集計終了月</param>
	''' <param name="zenkiIzenZandakaKbn">前期以前残高区分</param>
	''' <param name="naibuTorihikiKbn">内部取引区分</param>
	''' <param name="naibuID">内訳IDの配列</param>
	''' <returns>成功したらtrue、失敗したらfalse
	''' <para>(但しエラー発生時はhasErrorの値で判断)</para>
	''' </returns>
	''' <remarks>
	''' </remarks>
	Public Function HonshitenMerge(userContext As UserContextData,
																	kikbn As Integer,
																	fromMonth As Integer,
																	toMonth As Integer,
																	zenkiIzenZandakaKbn As Boolean,
																	naibuTorihikiKbn As Boolean,
																	naibuID() As Integer,
																	isDenpyoNoReset As Boolean) As Boolean

		'データアクセスオブジェクトを作成
		Dim dac As New ZaiSpHonshitenLogicDac
		'内部取引区分に該当する抽出する内訳ID
		Dim naibuStr As String = ""

		' The array is sized to match naibuID, so an empty naibuID gives an empty string array. A
		' naibuID of Nothing throws at .Length before anything is registered.
		Dim naibuIDStrings As String() = New String(naibuID.Length - 1) {}
		For index As Integer = 0 To naibuID.Length - 1
			naibuIDStrings(index) = naibuID(index).ToString
		Next

		' For example, {3, 12, 7} becomes "3,12,7", and an empty array becomes an empty string.
		naibuStr = String.Join(",", naibuIDStrings)

		'本支店付替処理データの登録
		dac.Honshiten(userContext, kikbn, fromMonth, toMonth, zenkiIzenZandakaKbn, naibuTorihikiKbn, naibuStr, isDenpyoNoReset, Nothing, Nothing, 0)

		' Clearing the reference here means nothing from this call outlives it.
		dac = Nothing
		' True is returned whenever Honshiten returns without throwing. The return value carries
		' nothing else about the outcome.
		Return True
	End Function

#End Region


End Class
