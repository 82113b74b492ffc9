' Reads, inserts, updates and deletes rows of M_ZaiChohyoOrder keyed by JimushoID and NaibuID, and
' exposes the ZaiDacInterface members. Selects and deletes come in two forms: one by JimushoID and
' NaibuID, and one that adds ChohyoNumber, HyoKbn and Renban. Each builds parameterized SQL and
' calls ExecSelect or ExecDelete, taking the overload with con and trans only when a connection
' was passed. Selects supply GetZaiChohyoOrderSet as the dataset factory, inserts go to the base
' InsertInfoBulkCopy, and updates go to the base UpdateInfo.
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.DataAccess.IDac
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Imports Jalnorex.Ixvorio.Zai.Fw.Data

<ClassVersion("11.0.0")> Public Class ZaiChohyoOrderDac
	Inherits ZaiDacBase
	Implements ZaiDacInterface

#Region "=== 抽象メソッド実装 ==="

#Region "プロパティ"
	''' <summary>
	''' タイプデータセットID
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
		Get
			' Matches the name of the ZaiChohyoOrderData class that GetZaiChohyoOrderSet
			' instantiates.
			Return "ZaiChohyoOrderData"
		End Get
	End Property
#End Region

#Region "SELECT処理"
	''' <summary>
	''' データセットの取得
	''' </summary>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer _
		, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing _
		, Optional ByVal DataVersion As Integer = 0 _
		) As DataSet Implements ZaiDacInterface.SelectInfo
		' This table is filtered by NaibuID as well as JimushoID, so rows with other NaibuID
		' values under the same JimushoID are not returned.
		Dim pc As New ParameterCollection
		Dim sb As New StringBuilder
		sb.Append("SELECT * ")
		sb.Append("FROM M_ZaiChohyoOrder ")
		sb.Append("where JimushoID = @JimushoID ")
		sb.Append("AND ")
		sb.Append("NaibuID = @NaibuID ")
		sb.Append("ORDER BY ")
		sb.Append("JimushoID, ")
		sb.Append("NaibuID")
		' Both values are bound as named parameters whose names must match their placeholders in
		' the SQL text above.
		pc.Add("@JimushoID", JimushoID)
		pc.Add("@NaibuID", NaibuID)

		' When con is Nothing, the overload without con and trans is used. Otherwise both go
		' through, and trans may be Nothing.
		If con Is Nothing Then
			Return ExecSelect(sb.ToString(), pc, AddressOf GetZaiChohyoOrderSet, DataVersion)
		Else
			Return ExecSelect(con, trans, sb.ToString(), pc, AddressOf GetZaiChohyoOrderSet, DataVersion)
		End If
	End Function

	''' <summary>
	''' データセットの取得
	''' </summary>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
		 ByVal ChohyoNumber As Integer, ByVal HyoKbn As Integer, ByVal Renban As Integer _
		, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing _
		, Optional ByVal DataVersion As Integer = 0 _
		) As DataSet

		' All five key parts must match. For example, NaibuID 10, ChohyoNumber 2, HyoKbn 1 and
		' Renban 3 return only rows with exactly those values, ordered by the same five columns.
		Dim pc As New ParameterCollection
		Dim sb As New StringBuilder
		sb.Append("SELECT * ")
		sb.Append("FROM M_ZaiChohyoOrder ")
		sb.Append("where JimushoID = @JimushoID ")
		sb.Append("AND ")
		sb.Append("NaibuID = @NaibuID ")
		sb.Append("AND ")
		sb.Append("ChohyoNumber = @ChohyoNumber ")
		sb.Append("AND ")
		sb.Append("HyoKbn = @HyoKbn ")
		sb.Append("AND ")
		sb.Append("Renban = @Renban ")
		sb.Append("ORDER BY ")
		sb.Append("JimushoID, ")
		sb.Append("NaibuID, ")
		sb.Append("ChohyoNumber, ")
		sb.Append("HyoKbn, ")
		sb.Append("Renban")
		pc.Add("@JimushoID", JimushoID)
		pc.Add("@NaibuID", NaibuID)
		pc.Add("@ChohyoNumber", ChohyoNumber)
		pc.Add("@HyoKbn", HyoKbn)
		pc.Add("@Renban", Renban)

		If con Is Nothing Then
			Return ExecSelect(sb.ToString(), pc, AddressOf GetZaiChohyoOrderSet, DataVersion)
		Else
			Return ExecSelect(con, trans, sb.ToString(), pc, AddressOf GetZaiChohyoOrderSet, DataVersion)
		End If
	End Function

	''' <summary>
	''' データセットの型取得
	''' </summary>
	''' <returns></returns>
	''' <remarks></remarks>
	Private Function GetZaiChohyoOrderSet() As DataSet
		' CaseSensitive = True makes string filtering, sorting and constraint checks in the
		' returned dataset case-sensitive.
		Dim ds As New ZaiChohyoOrderData
		ds.CaseSensitive = True
		Return ds
	End Function
#End Region

#Region "INSERT処理"
	''' <summary>
	''' データの追加
	''' </summary>
	''' <param name="ds">データセット</param>
	''' <param name="con">接続文字列</param>
	''' <param name="trans">トランサクション</param>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Overloads Overrides Function InsertInfo(ByVal ds As DataSet, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo
		' Inserts go through the base InsertInfoBulkCopy with all arguments unchanged.
		Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)
	End Function
#End Region

#Region "UPDATE処理"

	''' <summary>
	''' データセット内のデータを更新する。
	''' </summary>
	''' <param name="ds">更新するデータセット</param>
	''' <param name="con">SQL接続文字列</param>
	''' <param name="trans">トランザクション</param>
	''' <remarks>
	''' データセット内のデータが更新される時に使用する。
	''' </remarks>
	Public Overrides Function UpdateInfo(ByVal ds As DataSet, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo
		' This is a pure pass-through to the base UpdateInfo.
		Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
	End Function
#End Region

#Region "DELETE処理"
	''' <summary>
	''' データの削除
	''' </summary>
	''' <param name="con">接続文字列</param>
	''' <param name="trans">トランサクション</param>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Overloads Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer _
		, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing _
		, Optional ByVal DataVersion As Integer = 0 _
		) As Integer Implements ZaiDacInterface.DeleteInfo
		' Removes every row for one JimushoID and NaibuID, across all ChohyoNumber, HyoKbn and
		' Renban values.
		Dim pc As New ParameterCollection
		Dim sb As New StringBuilder

		sb.Append("DELETE FROM M_ZaiChohyoOrder ")
		sb.Append("WHERE (JimushoID = @JimushoID) ")
		sb.Append("AND ")
		sb.Append("(NaibuID = @NaibuID)")
		pc.Add("@JimushoID", JimushoID)
		pc.Add("@NaibuID", NaibuID)

		If con Is Nothing Then
			Return ExecDelete(sb.ToString(), pc, DataVersion)
		Else
			Return ExecDelete(con, trans, sb.ToString(), pc, DataVersion)
		End If
	End Function

	''' <summary>
	''' データの削除
	''' </summary>
	''' <param name="con">接続文字列</param>
	''' <param name="trans">トランサクション</param>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Overloads Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
		 ByVal ChohyoNumber As Integer, ByVal HyoKbn As Integer, ByVal Renban As Integer _
		, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing _
		, Optional ByVal DataVersion As Integer = 0 _
		) As Integer

		' Deletes only the rows that match all five key parts, the same set the five-argument
		' SelectInfo returns for these values.
		Dim pc As New ParameterCollection
		Dim sb As New StringBuilder

		sb.Append("DELETE FROM M_ZaiChohyoOrder ")
		sb.Append("WHERE (JimushoID = @JimushoID) ")
		sb.Append("AND ")
		' Each condition ends in a closing parenthesis, so text such as (NaibuID = @NaibuID)AND
		' (ChohyoNumber = @ChohyoNumber) still parses without a space before AND.
		sb.Append("(NaibuID = @NaibuID)")
		sb.Append("AND ")
		sb.Append("(ChohyoNumber = @ChohyoNumber)")
		sb.Append("AND ")
		sb.Append("(HyoKbn = @HyoKbn)")
		sb.Append("AND ")
		sb.Append("(Renban = @Renban)")
		pc.Add("@JimushoID", JimushoID)
		pc.Add("@NaibuID", NaibuID)
		pc.Add("@ChohyoNumber", ChohyoNumber)
		pc.Add("@HyoKbn", HyoKbn)
		pc.Add("@Renban", Renban)

		' This uses the same connection choice as the other methods, and the parameters are
		' identical on both paths.
		If con Is Nothing Then
			Return ExecDelete(sb.ToString(), pc, DataVersion)
		Else
			Return ExecDelete(con, trans, sb.ToString(), pc, DataVersion)
		End If
	End Function
#End Region

#End Region

End Class
