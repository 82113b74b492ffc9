' Runs the embedded script CreateKessanshoRiekikinShobunData.sql and returns the rows as a
' CZaiKessanshoRiekikinShobunData. The script gets the JimushoID and NaibuID from the user
' context, plus the period and output options. SelectInfo reads the script as Shift-JIS and binds
' seven parameters. It then casts the ExecSelect result to the typed DataSet that
' GetRiekikinDataSet creates.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Ks.Data

''' <summary>
''' 決算書（利益金の処分）データ内部処理用データアクセスクラス
''' </summary>
<ClassVersionAttribute("1.8.60")> _
Public Class ZaiKsKessanshoRiekikinShobunDac
	Inherits DacBase

	''' <summary>
	''' 決算書（利益金の処分）を全件取得する
	''' </summary>
	''' <param name="userContext">ログインユーザー情報</param>
	''' <param name="kikbn">期区分</param>
	''' <param name="tsukisu">月数</param>
	''' <param name="tanni">単位</param>
	''' <param name="isHokoku">報告書かどうか</param>
	''' <param name="isZenkiKimatu">出力期間が前期末かどうか</param>
	''' <param name="con">SQLコネクション（省略可）</param>
	''' <param name="trans">SQLトランザクション（省略可）</param>
	''' <param name="DataVersion">データバージョン（省略可）</param>
	''' <returns>決算書（利益金の処分）DataSet</returns>
	''' <remarks></remarks>
	Public Function SelectInfo(ByVal userContext As UserContextData, ByVal kikbn As ZaiKsConst.kikbn, ByVal tsukisu As Integer, _
	 ByVal tanni As Integer, ByVal isHokoku As String, ByVal isZenkiKimatu As Boolean, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
	 Optional ByVal DataVersion As Integer = 0) As CZaiKessanshoRiekikinShobunData

		Dim SQLStatement As String

		' A missing resource makes GetManifestResourceStream return Nothing, and the StreamReader
		' constructor then throws ArgumentNullException.
		Using sr As New IO.StreamReader(Me.GetType.Assembly.GetManifestResourceStream(Me.GetType, "CreateKessanshoRiekikinShobunData.sql"), _
		System.Text.Encoding.GetEncoding("Shift-Jis"))
			SQLStatement = sr.ReadToEnd()
		End Using

		Dim Params As New DacBase.ParameterCollection

		' Both key values come from userContext, so userContext.Komonsaki must be set before the
		' call or a NullReferenceException follows.
		Params.Add("@JimushoiD", userContext.JimushoID)
		Params.Add("@NaibuID", userContext.Komonsaki.NaibuID)
		' The enum is bound as its integer value in string form: a member whose value is 2 is sent
		' as "2".
		Params.Add("@Kikbn", CInt(kikbn).ToString)
		Params.Add("@Tsukisu", tsukisu)
		Params.Add("@Tani", tanni)
		Params.Add("@IsHokoku", isHokoku)
		Params.Add("@IsZenkiKimatu", isZenkiKimatu)

		If con Is Nothing Then
			' CType succeeds only when the returned DataSet is a CZaiKessanshoRiekikinShobunData,
			' such as the instance GetRiekikinDataSet builds. Any other type raises
			' InvalidCastException.
			Return CType(Me.ExecSelect(SQLStatement.ToString, Params, AddressOf GetRiekikinDataSet, DataVersion), CZaiKessanshoRiekikinShobunData)
		Else
			Return CType(Me.ExecSelect(con, trans, SQLStatement.ToString, Params, AddressOf GetRiekikinDataSet, DataVersion), CZaiKessanshoRiekikinShobunData)
		End If

	End Function

	''' <summary>
	''' 決算書（利益金の処分）データセット
	''' </summary>
	''' <returns>決算書（利益金の処分）DataSet</returns>
	''' <remarks></remarks>
	Private Function GetRiekikinDataSet() As DataSet
		Dim data As New CZaiKessanshoRiekikinShobunData

		DataSetUtil.SetCaseSensitive(data, True)

		Return data
	End Function

End Class
