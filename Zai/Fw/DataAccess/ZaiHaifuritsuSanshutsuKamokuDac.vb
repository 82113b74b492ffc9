' Reads, inserts, updates and deletes rows of M_ZaiHaifuritsuSanshutsuKamoku through
' ZaiDacInterface, on top of ZaiDacBase. The interface select and delete work on the JimushoID and
' NaibuID pair. Wider overloads narrow that further by BumonNaibuID, KamokuNaibuID and
' SanshutsuKamokuNaibuID. Query results are created through GetZaiHaifuritsuSanshutsuKamokuSet as
' a new ZaiHaifuritsuSanshutsuKamokuData. Inserts and updates forward the caller's DataSet to the
' base class, and a Nothing connection selects the overloads that take no con or trans.
Option Strict On
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess

<Framework.Library.Attribute.ClassVersionAttribute("11.0.0")>
Public Class ZaiHaifuritsuSanshutsuKamokuDac
	Inherits ZaiDacBase
	Implements ZaiDacInterface

	''' <summary>
	''' Returns the name of the typed DataSet class that GetZaiHaifuritsuSanshutsuKamokuSet
	''' instantiates.
	''' </summary>
	Public ReadOnly Property TypeDataSetId As String Implements ZaiDacInterface.TypeDataSetId
		Get
			TypeDataSetId = "ZaiHaifuritsuSanshutsuKamokuData"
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
		sql &= "FROM M_ZaiHaifuritsuSanshutsuKamoku "
		' Only JimushoID and NaibuID are matched, so every BumonNaibuID, KamokuNaibuID and
		' SanshutsuKamokuNaibuID row under the pair is returned.
		sql &= "where JimushoID = @JimushoID "
		sql &= "AND "
		sql &= "NaibuID = @NaibuID "
		sql &= "ORDER BY "
		sql &= "JimushoID, "
		sql &= "NaibuID"

		'Where文の条件設定
		prmList.Add("@JimushoID", JimushoID) '00. 事務所ID
		prmList.Add("@NaibuID", NaibuID)

		' If con is Nothing, ExecSelect runs without a caller connection. Otherwise con and trans
		' are passed so the read shares the caller's connection and transaction.
		If con Is Nothing Then
			Return ExecSelect(sql, prmList, AddressOf GetZaiHaifuritsuSanshutsuKamokuSet, DataVersion)
		Else
			Return ExecSelect(con, trans, sql, prmList, AddressOf GetZaiHaifuritsuSanshutsuKamokuSet, DataVersion)
		End If
	End Function

	''' <summary>
	''' 財務値取得
	''' </summary>
	''' <returns>DataSet</returns>
	Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal BumonNaibuID As Integer, ByVal KamokuNaibuID As Integer, _
							   ByVal SanshutsuKamokuNaibuID As Integer, _
							   Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
							   Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet
		Dim prmList As New DacBase.ParameterCollection
		Dim sql As String = ""

		'SQL作成
		sql &= "SELECT * "
		sql &= "FROM M_ZaiHaifuritsuSanshutsuKamoku "
		' All five columns must match. For example, NaibuID 1, BumonNaibuID 2, KamokuNaibuID 3 and
		' SanshutsuKamokuNaibuID 4 under one JimushoID return only rows holding exactly those four
		' numbers.
		sql &= "where JimushoID = @JimushoID "
		sql &= "AND "
		sql &= "NaibuID = @NaibuID "
		sql &= "AND "
		sql &= "BumonNaibuID = @BumonNaibuID "
		sql &= "AND "
		sql &= "KamokuNaibuID = @KamokuNaibuID "
		sql &= "AND "
		sql &= "SanshutsuKamokuNaibuID = @SanshutsuKamokuNaibuID "
		sql &= "ORDER BY "
		sql &= "JimushoID, "
		sql &= "NaibuID, "
		sql &= "BumonNaibuID, "
		sql &= "KamokuNaibuID, "
		sql &= "SanshutsuKamokuNaibuID"

		'Where文の条件設定
		prmList.Add("@JimushoID", JimushoID) '00. 事務所ID
		' Each of the five @ names added here must appear in the text above. The values are sent
		' as parameters, not concatenated into the SQL.
		prmList.Add("@NaibuID", NaibuID)
		prmList.Add("@BumonNaibuID", BumonNaibuID)
		prmList.Add("@KamokuNaibuID", KamokuNaibuID)
		prmList.Add("@SanshutsuKamokuNaibuID", SanshutsuKamokuNaibuID)

		If con Is Nothing Then
			Return ExecSelect(sql, prmList, AddressOf GetZaiHaifuritsuSanshutsuKamokuSet, DataVersion)
		Else
			Return ExecSelect(con, trans, sql, prmList, AddressOf GetZaiHaifuritsuSanshutsuKamokuSet, DataVersion)
		End If
	End Function

	''' <summary>
	''' Creates a new ZaiHaifuritsuSanshutsuKamokuData on each call, so every query fills its own
	''' DataSet. CaseSensitive = True makes string comparisons within its tables treat case
	''' differences as distinct.
	''' </summary>
	Private Function GetZaiHaifuritsuSanshutsuKamokuSet() As System.Data.DataSet
		Dim data As New ZaiHaifuritsuSanshutsuKamokuData
		data.CaseSensitive = True
		Return data
	End Function

	''' <summary>
	''' 財務インサート
	''' </summary>
	''' <param name="ds">[in]データセット</param>
	Public Overrides Function InsertInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo
		' Inserts go through InsertInfoBulkCopy rather than the base InsertInfo, with every
		' argument unchanged.
		Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)
	End Function

	''' <summary>
	''' 財務更新
	''' </summary>
	''' <param name="ds">[in]データセット</param>
	Public Overrides Function UpdateInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo
		' Passes the DataSet and options as received to the base UpdateInfo.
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

		' Deletes every row for the JimushoID and NaibuID pair, whatever values the other three
		' key columns hold.
		sql &= "DELETE FROM M_ZaiHaifuritsuSanshutsuKamoku "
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
	Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal BumonNaibuID As Integer, ByVal KamokuNaibuID As Integer, ByVal SanshutsuKamokuNaibuID As Integer, _
							   Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
							   Optional ByVal DataVersion As Integer = 0) As Integer
		Dim prmList As New DacBase.ParameterCollection
		Dim sql As String = ""

		' Removes only rows matching all five keys, which is the same set the five-key SelectInfo
		' returns.
		sql &= "DELETE FROM M_ZaiHaifuritsuSanshutsuKamoku "
		sql &= "WHERE (JimushoID = @JimushoID) "
		sql &= "AND "
		sql &= "(NaibuID = @NaibuID)"
		sql &= "AND "
		sql &= "(BumonNaibuID = @BumonNaibuID)"
		sql &= "AND "
		sql &= "(KamokuNaibuID = @KamokuNaibuID)"
		sql &= "AND "
		sql &= "(SanshutsuKamokuNaibuID = @SanshutsuKamokuNaibuID)"

		prmList.Add("@JimushoID", JimushoID)
		prmList.Add("@NaibuID", NaibuID)
		prmList.Add("@BumonNaibuID", BumonNaibuID)
		prmList.Add("@KamokuNaibuID", KamokuNaibuID)
		prmList.Add("@SanshutsuKamokuNaibuID", SanshutsuKamokuNaibuID)

		' As with the selects, a Nothing connection calls ExecDelete without con and trans, and
		' otherwise the caller's connection and transaction are used.
		If con Is Nothing Then
			Return ExecDelete(sql, prmList, DataVersion)
		Else
			Return ExecDelete(con, trans, sql, prmList, DataVersion)
		End If
	End Function
End Class
