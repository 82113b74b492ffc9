' Reads and deletes rows of M_ZaiShiwakeDataExportPatternUser for one office and one user, passing
' inserts to the base InsertInfoBulkCopy and updates to the base UpdateInfo. SelectInfoUser fills
' a case-sensitive ZaiShiwakeDataExportPatternData, created by the private factory, with
' JimushoID, PatternID, ExportPatternName, RowVersion, LastUpdateUserID and LastUpdateTime of the
' matching rows. Each public method takes an optional connection and transaction. When con is
' Nothing the base overload without a connection is used; otherwise both are forwarded, so the
' statement can share the caller's transaction.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.Data.SqlClient

<ClassVersion("11.0.0")>
Public Class ZaiShiwakeDataExportPatternUserDac
	Inherits ZaiDacBase
	Implements ZaiDacInterface

	''' <summary>
	''' Identifies the typed DataSet by its class name ZaiShiwakeDataExportPatternUserData.
	''' </summary>
	Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
		Get
			Return "ZaiShiwakeDataExportPatternUserData"
		End Get
	End Property

	''' <summary>
	''' システム接続キーを基に、データを検索する
	''' </summary>
	''' <param name="JimushoID">事務所コード</param>
	''' <param name="NaibuID">内部コード</param>
	''' <returns>取得データ</returns>
	''' <remarks></remarks>
	Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet Implements ZaiDacInterface.SelectInfo
	End Function

	''' <summary>
	''' Returns the patterns stored for one user of one office. Only the six listed columns come
	''' back, so code reading the result must not expect other columns of the table to be filled.
	''' </summary>
	Public Function SelectInfoUser(ByVal JimushoID As String, ByVal UserID As String, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet

		Dim prm As New DacBase.ParameterCollection
		Dim SQLStr As String = ""
		SQLStr += "SELECT JimushoID, PatternID, ExportPatternName, "
		SQLStr += "RowVersion, LastUpdateUserID, LastUpdateTime "
		SQLStr += "FROM M_ZaiShiwakeDataExportPatternUser "
           ' Both JimushoID and UserID must match, so a user with no saved patterns gives no rows.
           SQLStr += "Where JimushoID = @JimushoID And UserID = @UserID "

		prm.Add("@JimushoID", JimushoID)
		prm.Add("@UserID", UserID)

		' A missing connection selects the base overload without one; otherwise the caller's con
		' and trans are passed on.
		If con Is Nothing Then
			Return Me.ExecSelect(SQLStr, prm, AddressOf GetZaiShiwakeDataExportPatternSet, DataVersion)
		Else
			Return Me.ExecSelect(con, trans, SQLStr, prm, AddressOf GetZaiShiwakeDataExportPatternSet, DataVersion)
		End If
	End Function

       ''' <summary>
       ''' Factory delegate for SelectInfoUser. CaseSensitive = True makes DataSet-level string
       ''' comparisons such as DataTable.Select case-sensitive, so pattern names "Std" and "STD"
       ''' stay distinct.
       ''' </summary>
       Private Function GetZaiShiwakeDataExportPatternSet() As System.Data.DataSet
           Dim ds As New ZaiShiwakeDataExportPatternData
           ds.CaseSensitive = True
           Return ds

       End Function

       Public Overrides Function InsertInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo
           ' Inserts use the base InsertInfoBulkCopy, as in
           ' ZaiShiwakeDataExportPatternMeisaiUserDac, with every argument passed unchanged.
           Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)
       End Function

       Public Overrides Function UpdateInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo
           ' Updates go unchanged to the base UpdateInfo.
           Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
       End Function

       ''' <summary>
       ''' キーに該当するレコードを削除する。
       ''' </summary>
       ''' <returns>影響を受けたレコード件数</returns>
       Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo
       End Function

       ''' <summary>
       ''' ユーザーコードに該当するレコードを削除する。
       ''' </summary>
       ''' <returns>影響を受けたレコード件数</returns>
       Public Function DeleteInfoUser(ByVal JimushoID As String, ByVal UserID As String, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer
		Dim prm As New DacBase.ParameterCollection

		Dim SQLStr As String = ""

		' Deletes all of this user's patterns in the office. Other users' rows, and the rows in
		' M_ZaiShiwakeDataExportPatternMeisaiUser, are not touched by this statement.
		SQLStr += "DELETE FROM M_ZaiShiwakeDataExportPatternUser "
		SQLStr += "WHERE (JimushoID = @JimushoID And UserID = @UserID) "

		' Both values are bound as parameters matching the @JimushoID and @UserID placeholders
		' above.
		prm.Add("@JimushoID", JimushoID)
		prm.Add("@UserID", UserID)

		If con Is Nothing Then
			Return Me.ExecDelete(SQLStr, prm, DataVersion)
		Else
			Return Me.ExecDelete(con, trans, SQLStr, prm, DataVersion)
		End If
	End Function

End Class
