' Reads, inserts, updates and deletes rows of M_ZaiHistory through ZaiDacInterface, on top of
' ZaiDacBase. The interface select and delete cover all rows of a JimushoID and NaibuID pair.
' Overloads narrow them to one SerialNumber and Renban. Selects pass GetZaiHistorySet to
' ExecSelect so results arrive in a new ZaiHistoryData. Inserts and updates forward the caller's
' DataSet to the base class, and whether con is Nothing picks the execution overload.
Option Strict On
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess

<Framework.Library.Attribute.ClassVersionAttribute("11.0.0")>
Public Class ZaiHistoryDac
	Inherits ZaiDacBase
	Implements ZaiDacInterface

	''' <summary>
	''' Returns the name of the typed DataSet class built by GetZaiHistorySet.
	''' </summary>
	Public ReadOnly Property TypeDataSetId As String Implements ZaiDacInterface.TypeDataSetId
		Get
			TypeDataSetId = "ZaiHistoryData"
		End Get
	End Property

	''' <summary>
	''' 財務値取得
	''' </summary>
	''' <returns>DataSet</returns>
	Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
							   Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
							   Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet Implements ZaiDacInterface.SelectInfo
		Dim prmList As New DacBase.ParameterCollection
		Dim sql As String = ""

		'SQL作成
		sql &= "SELECT * "
		sql &= "FROM M_ZaiHistory "
		' Matching only JimushoID and NaibuID returns every SerialNumber and Renban row stored
		' under that pair.
		sql &= "where JimushoID = @JimushoID "
		sql &= "AND "
		sql &= "NaibuID = @NaibuID "
		sql &= "ORDER BY "
		sql &= "JimushoID, "
		sql &= "NaibuID"

		'Where文の条件設定
		prmList.Add("@JimushoID", JimushoID) '00. 事務所ID
		prmList.Add("@NaibuID", NaibuID)

		' Nothing for con calls ExecSelect without a connection. A supplied con and trans are
		' passed through so the read can join the caller's transaction.
		If con Is Nothing Then
			Return ExecSelect(sql, prmList, AddressOf GetZaiHistorySet, DataVersion)
		Else
			Return ExecSelect(con, trans, sql, prmList, AddressOf GetZaiHistorySet, DataVersion)
		End If
	End Function

	''' <summary>
	''' 財務値取得
	''' </summary>
	''' <returns>DataSet</returns>
	Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal SerialNumber As Integer, ByVal Renban As Integer, _
							   Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
							   Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet
		Dim prmList As New DacBase.ParameterCollection
		Dim sql As String = ""

		'SQL作成
		sql &= "SELECT * "
		sql &= "FROM M_ZaiHistory "
		' All four columns must match. For example, NaibuID 3 with SerialNumber 10 and Renban 2
		' returns only the rows holding those exact values for the given JimushoID.
		sql &= "where JimushoID = @JimushoID "
		sql &= "AND "
		sql &= "NaibuID = @NaibuID "
		sql &= "AND "
		sql &= "SerialNumber = @SerialNumber "
		sql &= "AND "
		sql &= "Renban = @Renban "
		sql &= "ORDER BY "
		sql &= "JimushoID, "
		sql &= "NaibuID, "
		sql &= "SerialNumber, "
		sql &= "Renban"

		'Where文の条件設定
		prmList.Add("@JimushoID", JimushoID) '00. 事務所ID
		' The four @ names bound here must each match a placeholder in the text above. Values go
		' in as parameters, not as SQL text.
		prmList.Add("@NaibuID", NaibuID)
		prmList.Add("@SerialNumber", SerialNumber)
		prmList.Add("@Renban", Renban)

		If con Is Nothing Then
			Return ExecSelect(sql, prmList, AddressOf GetZaiHistorySet, DataVersion)
		Else
			Return ExecSelect(con, trans, sql, prmList, AddressOf GetZaiHistorySet, DataVersion)
		End If
	End Function

	''' <summary>
	''' Gives each ExecSelect call a fresh ZaiHistoryData. CaseSensitive = True makes string
	''' comparisons inside its tables distinguish case.
	''' </summary>
	Private Function GetZaiHistorySet() As System.Data.DataSet
		Dim data As New ZaiHistoryData
		data.CaseSensitive = True
		Return data
	End Function

	''' <summary>
	''' 財務インサート
	''' </summary>
	''' <param name="ds">[in]データセット</param>
	Public Overrides Function InsertInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo
		' Forwards to InsertInfoBulkCopy instead of the base InsertInfo, with every argument
		' passed unchanged.
		Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)
	End Function

	''' <summary>
	''' 財務更新
	''' </summary>
	''' <param name="ds">[in]データセット</param>
	Public Overrides Function UpdateInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo
		Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
	End Function

	''' <summary>
	''' 財務削除
	''' </summary>
	''' <param name="con">[in]コネクション。トランザクション開始済みの場合、nullを渡さない。</param>
	''' <param name="trans">[in]トランザクション。nullを渡したときは、トランザクション非対応のマルチストアード実行(1トランザクションに複数SQL)</param>
	Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
							   Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
							   Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo
		Dim prmList As New DacBase.ParameterCollection
		Dim sql As String = ""

		' Deletes every row of the JimushoID and NaibuID pair across all SerialNumber and Renban
		' values.
		sql &= "DELETE FROM M_ZaiHistory "
		sql &= "WHERE (JimushoID = @JimushoID) "
		sql &= "AND "
		sql &= "(NaibuID = @NaibuID)"

		prmList.Add("@JimushoID", JimushoID)
		prmList.Add("@NaibuID", NaibuID)

		If con Is Nothing Then
			Return ExecDelete(sql, prmList, DataVersion)
		Else
			Return ExecDelete(con, trans, sql, prmList, DataVersion)
		End If
	End Function

	''' <summary>
	''' 財務削除
	''' </summary>
	''' <param name="con">[in]コネクション。トランザクション開始済みの場合、nullを渡さない。</param>
	''' <param name="trans">[in]トランザクション。nullを渡したときは、トランザクション非対応のマルチストアード実行(1トランザクションに複数SQL)</param>
	Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal SerialNumber As Integer, ByVal Renban As Integer, _
							   Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
							   Optional ByVal DataVersion As Integer = 0) As Integer
		Dim prmList As New DacBase.ParameterCollection
		Dim sql As String = ""

		' Removes only the rows matching all four keys, which is the same set the four-key
		' SelectInfo returns.
		sql &= "DELETE FROM M_ZaiHistory "
		sql &= "WHERE (JimushoID = @JimushoID) "
		sql &= "AND "
		sql &= "(NaibuID = @NaibuID)"
		sql &= "AND "
		sql &= "(SerialNumber = @SerialNumber)"
		sql &= "AND "
		sql &= "(Renban = @Renban)"

		prmList.Add("@JimushoID", JimushoID)
		prmList.Add("@NaibuID", NaibuID)
		prmList.Add("@SerialNumber", SerialNumber)
		prmList.Add("@Renban", Renban)

		' A Nothing connection calls ExecDelete without con and trans. Otherwise the caller's
		' connection and transaction are used.
		If con Is Nothing Then
			Return ExecDelete(sql, prmList, DataVersion)
		Else
			Return ExecDelete(con, trans, sql, prmList, DataVersion)
		End If
	End Function
End Class
