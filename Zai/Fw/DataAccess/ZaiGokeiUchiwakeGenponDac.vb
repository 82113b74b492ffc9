' Reads, inserts, updates and deletes rows of the M_ZaiGokeiUchiwakeGenpon table for
' ZaiDacGenponInterface callers, using the shared helpers inherited from ZaiDacBase. Each select
' builds parameterized SQL text and a matching parameter collection, then hands both to ExecSelect
' together with GetZaiGokeiUchiwakeGenponSet, which supplies a new typed DataSet for the result.
' Inserts and updates pass the caller's DataSet to the base class unchanged. Deletes either build
' their own DELETE text or, in GenponDeleteInfo, give the base class the table name. Every data
' method takes an optional connection and transaction, and whether a connection was passed decides
' which ExecSelect or ExecDelete overload runs.
Option Strict On
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess

Public Class ZaiGokeiUchiwakeGenponDac
	Inherits ZaiDacBase
	Implements ZaiDacGenponInterface

	''' <summary>
	''' Returns the name of the typed DataSet class that GetZaiGokeiUchiwakeGenponSet creates.
	''' </summary>
	Public ReadOnly Property TypeDataSetId As String Implements ZaiDacGenponInterface.TypeDataSetId
		Get
			TypeDataSetId = "ZaiGokeiUchiwakeGenponData"
		End Get
	End Property

	''' <summary>
	''' 資産_合計内訳_現品データ取得
	''' </summary>
	''' <returns>DataSet</returns>
	Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet Implements ZaiDacGenponInterface.SelectInfo
		Dim prmList As New DacBase.ParameterCollection
		Dim sql As String = ""

		'SQL作成
		sql &= "SELECT * "
		sql &= "FROM  M_ZaiGokeiUchiwakeGenpon "
		' Only JimushoID filters this query, so one DataSet receives every row stored for that
		' JimushoID.
		sql &= "where JimushoID = @JimushoID "
		sql &= "ORDER BY "
		sql &= "JimushoID"

		'Where文の条件設定
		prmList.Add("@JimushoID", JimushoID) '00. 事務所ｺｰﾄﾞ

		' With no connection, the overload without con and trans is called and ZaiDacBase handles
		' the connection. Otherwise the caller's connection and transaction, which may be Nothing,
		' are passed on so the read can run inside the caller's unit of work.
		If con Is Nothing Then
			Return ExecSelect(sql, prmList, AddressOf GetZaiGokeiUchiwakeGenponSet, DataVersion)
		Else
			Return ExecSelect(con, trans, sql, prmList, AddressOf GetZaiGokeiUchiwakeGenponSet, DataVersion)
		End If
	End Function


	''' <summary>
	''' 資産_合計内訳_現品データ取得
	''' </summary>
	''' <returns>DataSet</returns>
	Public Function SelectInfo(ByVal JimushoID As String, ByVal KamokuTaikeiNaibuID As Integer, ByVal ChohyoNumber As Integer, ByVal UchiwakeNumber As Integer, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet
		Dim prmList As New DacBase.ParameterCollection
		Dim sql As String = ""

		'SQL作成
		sql &= "SELECT * "
		sql &= "FROM  M_ZaiGokeiUchiwakeGenpon "
		' All four columns must match. For example, JimushoID "A" with 1, 2 and 3 returns only the
		' rows that hold exactly those values in KamokuTaikeiNaibuID, ChohyoNumber and
		' UchiwakeNumber.
		sql &= "where JimushoID = @JimushoID "
		sql &= "AND "
		sql &= "KamokuTaikeiNaibuID = @KamokuTaikeiNaibuID "
		sql &= "AND "
		sql &= "ChohyoNumber = @ChohyoNumber "
		sql &= "AND "
		sql &= "UchiwakeNumber = @UchiwakeNumber "
		sql &= "ORDER BY "
		sql &= "JimushoID, "
		sql &= "KamokuTaikeiNaibuID, "
		sql &= "ChohyoNumber, "
		sql &= "UchiwakeNumber"

		'Where文の条件設定
		prmList.Add("@JimushoID", JimushoID) '00. 事務所ｺｰﾄﾞ
		' Each @ name added here has to match a placeholder in the text above. The values travel
		' as command parameters and are not joined into the SQL string.
		prmList.Add("@KamokuTaikeiNaibuID", KamokuTaikeiNaibuID) '01. 科目体系内部ID
		prmList.Add("@ChohyoNumber", ChohyoNumber) '02. 調書用番号
		prmList.Add("@UchiwakeNumber", UchiwakeNumber) '03. 内訳用番号

		If con Is Nothing Then
			Return ExecSelect(sql, prmList, AddressOf GetZaiGokeiUchiwakeGenponSet, DataVersion)
		Else
			Return ExecSelect(con, trans, sql, prmList, AddressOf GetZaiGokeiUchiwakeGenponSet, DataVersion)
		End If
	End Function


	''' <summary>
	''' Builds a new ZaiGokeiUchiwakeGenponData on every call and is passed by AddressOf, so each
	''' query gets its own typed DataSet. CaseSensitive = True makes string comparisons inside its
	''' tables, such as DataTable.Select and unique constraints, treat "a" and "A" as different.
	''' </summary>
	Private Function GetZaiGokeiUchiwakeGenponSet() As System.Data.DataSet
		Dim data As New ZaiGokeiUchiwakeGenponData
		data.CaseSensitive = True
		Return data
	End Function

	''' <summary>
	''' 資産_合計内訳_現品データインサート
	''' </summary>
	''' <param name="ds">[in]データセット</param>
	Public Overrides Function InsertInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacGenponInterface.InsertInfo
		' Forwards to InsertInfoBulkCopy rather than the base InsertInfo, with every argument
		' passed unchanged.
		Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)
	End Function


	''' <summary>
	''' 資産_合計内訳_現品データ更新
	''' </summary>
	''' <param name="ds">[in]データセット</param>
	Public Overrides Function UpdateInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacGenponInterface.UpdateInfo
		Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
	End Function

	''' <summary>
	''' 資産_合計内訳_現品データ削除
	''' </summary>
	''' <param name="JimushoID">[in]事務所ID</param>
	Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacGenponInterface.DeleteInfo
		Dim prmList As New DacBase.ParameterCollection
		Dim sql As String = ""

		' Filtering by JimushoID alone means one call removes every row of that JimushoID,
		' whatever the other key columns hold.
		sql &= "DELETE FROM M_ZaiGokeiUchiwakeGenpon "
		sql &= "WHERE (JimushoID = @JimushoID) "

		prmList.Add("@JimushoID", JimushoID)

		If con Is Nothing Then
			Return ExecDelete(sql, prmList, DataVersion)
		Else
			Return ExecDelete(con, trans, sql, prmList, DataVersion)
		End If
	End Function

	''' <summary>
	''' 資産_合計内訳_現品データ削除
	''' </summary>
	''' <param name="JimushoID">[in]事務所ID</param>
	Public Function DeleteInfo(ByVal JimushoID As String, ByVal KamokuTaikeiNaibuID As Integer, ByVal ChohyoNumber As Integer, ByVal UchiwakeNumber As Integer, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer
		Dim prmList As New DacBase.ParameterCollection
		Dim sql As String = ""

		' Limits the delete to rows matching all four values, which is the same set the four-key
		' SelectInfo reads.
		sql &= "DELETE FROM M_ZaiGokeiUchiwakeGenpon "
		sql &= "WHERE (JimushoID = @JimushoID) "
		sql &= "AND "
		sql &= "(KamokuTaikeiNaibuID = @KamokuTaikeiNaibuID) "
		sql &= "AND "
		sql &= "(ChohyoNumber = @ChohyoNumber) "
		sql &= "AND "
		sql &= "(UchiwakeNumber = @UchiwakeNumber)"

		prmList.Add("@JimushoID", JimushoID)
		prmList.Add("@KamokuTaikeiNaibuID", KamokuTaikeiNaibuID)
		prmList.Add("@ChohyoNumber", ChohyoNumber)
		prmList.Add("@UchiwakeNumber", UchiwakeNumber)

		If con Is Nothing Then
			Return ExecDelete(sql, prmList, DataVersion)
		Else
			Return ExecDelete(con, trans, sql, prmList, DataVersion)
		End If
	End Function


	''' <summary>
	''' 資産_合計内訳_現品データ削除
	''' </summary>
	''' <param name="JimushoID">[in]事務所ID</param>
	Public Function GenponDeleteInfo(ByVal JimushoID As String, ByVal KamokuTaikeiNaibuID As Integer, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacGenponInterface.GenponDeleteInfo
		' Passes the base GenponDeleteInfo the literal table name along with both keys. This
		' string alone decides which table the base class deletes from.
		Return MyBase.GenponDeleteInfo(JimushoID, KamokuTaikeiNaibuID, "M_ZaiGokeiUchiwakeGenpon", con, trans, DataVersion)
	End Function

End Class
