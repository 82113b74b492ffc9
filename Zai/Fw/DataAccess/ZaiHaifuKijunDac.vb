' Reads, inserts, updates and deletes rows of M_ZaiHaifuKijun under the ZaiDacInterface contract,
' built on ZaiDacBase. Select and delete each come in two forms. The interface form is keyed by
' JimushoID and NaibuID, and a wider overload also matches BumonNaibuID and KamokuNaibuID. Selects
' give GetZaiHaifuKijunSet to ExecSelect so the rows land in a new ZaiHaifuKijunData. Writes pass
' the caller's DataSet to the base class, and the con argument decides which execution overload
' runs.
Option Strict On
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess

<Framework.Library.Attribute.ClassVersionAttribute("11.0.0")>
Public Class ZaiHaifuKijunDac
	Inherits ZaiDacBase
	Implements ZaiDacInterface

	''' <summary>
	''' Returns the name of the typed DataSet class built by GetZaiHaifuKijunSet.
	''' </summary>
	Public ReadOnly Property TypeDataSetId As String Implements ZaiDacInterface.TypeDataSetId
		Get
			TypeDataSetId = "ZaiHaifuKijunData"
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
		sql &= "FROM M_ZaiHaifuKijun "
		' Both JimushoID and NaibuID must match, so every BumonNaibuID and KamokuNaibuID row under
		' that pair comes back together.
		sql &= "where JimushoID = @JimushoID "
		sql &= "AND "
		sql &= "NaibuID = @NaibuID "
		sql &= "ORDER BY "
		sql &= "JimushoID, "
		sql &= "NaibuID"

		'Where文の条件設定
		prmList.Add("@JimushoID", JimushoID) '00. 事務所ID
		prmList.Add("@NaibuID", NaibuID)

		' When con is Nothing, the ExecSelect overload without a connection is used. Otherwise con
		' and trans go to the other overload so the read can take part in the caller's
		' transaction.
		If con Is Nothing Then
			Return ExecSelect(sql, prmList, AddressOf GetZaiHaifuKijunSet, DataVersion)
		Else
			Return ExecSelect(con, trans, sql, prmList, AddressOf GetZaiHaifuKijunSet, DataVersion)
		End If
	End Function

	''' <summary>
	''' 財務値取得
	''' </summary>
	''' <returns>DataSet</returns>
	Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal BumonNaibuID As Integer, ByVal KamokuNaibuID As Integer, _
							   Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
							   Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet
		Dim prmList As New DacBase.ParameterCollection
		Dim sql As String = ""

		'SQL作成
		sql &= "SELECT * "
		sql &= "FROM M_ZaiHaifuKijun "
		' Matching all four columns narrows the result to a single BumonNaibuID and KamokuNaibuID
		' under one JimushoID and NaibuID. For example, NaibuID 5, BumonNaibuID 2 and
		' KamokuNaibuID 7 return only rows holding those three numbers.
		sql &= "where JimushoID = @JimushoID "
		sql &= "AND "
		sql &= "NaibuID = @NaibuID "
		sql &= "AND "
		sql &= "BumonNaibuID = @BumonNaibuID "
		sql &= "AND "
		sql &= "KamokuNaibuID = @KamokuNaibuID "
		sql &= "ORDER BY "
		sql &= "JimushoID, "
		sql &= "NaibuID, "
		sql &= "BumonNaibuID, "
		sql &= "KamokuNaibuID"

		'Where文の条件設定
		prmList.Add("@JimushoID", JimushoID) '00. 事務所ID
		' Every @ name bound here must appear in the text above. Values are sent as parameters and
		' are not spliced into the SQL.
		prmList.Add("@NaibuID", NaibuID)
		prmList.Add("@BumonNaibuID", BumonNaibuID)
		prmList.Add("@KamokuNaibuID", KamokuNaibuID)

		If con Is Nothing Then
			Return ExecSelect(sql, prmList, AddressOf GetZaiHaifuKijunSet, DataVersion)
		Else
			Return ExecSelect(con, trans, sql, prmList, AddressOf GetZaiHaifuKijunSet, DataVersion)
		End If
	End Function

	''' <summary>
	''' Supplies a fresh ZaiHaifuKijunData for each ExecSelect call. CaseSensitive = True makes
	''' string comparisons within its tables distinguish upper and lower case.
	''' </summary>
	Private Function GetZaiHaifuKijunSet() As System.Data.DataSet
		Dim data As New ZaiHaifuKijunData
		data.CaseSensitive = True
		Return data
	End Function

	''' <summary>
	''' 財務インサート
	''' </summary>
	''' <param name="ds">[in]データセット</param>
	Public Overrides Function InsertInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo
		' Insert goes through InsertInfoBulkCopy instead of the base InsertInfo, with all
		' arguments passed as received.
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

		' Removes every row for the JimushoID and NaibuID pair, across all BumonNaibuID and
		' KamokuNaibuID values under it.
		sql &= "DELETE FROM M_ZaiHaifuKijun "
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
	Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal BumonNaibuID As Integer, ByVal KamokuNaibuID As Integer, _
							   Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
							   Optional ByVal DataVersion As Integer = 0) As Integer
		Dim prmList As New DacBase.ParameterCollection
		Dim sql As String = ""

		' Deletes only the rows matching all four keys, which is the same set the four-key
		' SelectInfo returns.
		sql &= "DELETE FROM M_ZaiHaifuKijun "
		sql &= "WHERE (JimushoID = @JimushoID) "
		sql &= "AND "
		sql &= "(NaibuID = @NaibuID)"
		sql &= "AND "
		sql &= "(BumonNaibuID = @BumonNaibuID)"
		sql &= "AND "
		sql &= "(KamokuNaibuID = @KamokuNaibuID)"

		prmList.Add("@JimushoID", JimushoID)
		prmList.Add("@NaibuID", NaibuID)
		prmList.Add("@BumonNaibuID", BumonNaibuID)
		prmList.Add("@KamokuNaibuID", KamokuNaibuID)

		' The connection check mirrors the selects: Nothing calls ExecDelete without a connection,
		' and otherwise the caller's con and trans are used.
		If con Is Nothing Then
			Return ExecDelete(sql, prmList, DataVersion)
		Else
			Return ExecDelete(con, trans, sql, prmList, DataVersion)
		End If
	End Function
End Class
