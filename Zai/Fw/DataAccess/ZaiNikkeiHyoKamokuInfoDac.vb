' Reads, adds, changes and removes rows of table M_ZaiNikkeiHyoKamokuInfo, keyed by JimushoID and
' NaibuID and, in the narrower overloads, also by the integer KamokuNaibuID. Select and delete
' methods each assemble parameterized SQL and a new ParameterCollection, then call the inherited
' ExecSelect or ExecDelete. They choose the overload that takes a connection only when the caller
' passes one. Selects pass GetZaiNikkeiHyoKamokuInfoSet as a GetDataSet delegate so results arrive
' in a case-sensitive ZaiNikkeiHyoKamokuInfoData. Inserts and updates forward the DataSet to the
' base class untouched, and only the two-key select and delete, not the KamokuNaibuID overloads,
' implement ZaiDacInterface.
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports System.Data.SqlClient

''' <summary>
''' ZaiNikkeiHyoKamokuInfoDac -Dac
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("11.0.0")> _
Public Class ZaiNikkeiHyoKamokuInfoDac
  Inherits ZaiDacBase
  Implements ZaiDacInterface

#Region "Special"
  ''' <summary>
  ''' TypeDataSetId
  ''' </summary>
  ''' <value></value>
  ''' <returns></returns>
  ''' <remarks></remarks>
    Public ReadOnly Property TypeDataSetId() As String _
                  Implements ZaiDacInterface.TypeDataSetId
    Get
      ' Must stay equal to the name of the typed DataSet class built in
      ' GetZaiNikkeiHyoKamokuInfoSet, since both identify the same dataset type.
      Return "ZaiNikkeiHyoKamokuInfoData"
    End Get
  End Property
#End Region

#Region "SelectInfo(データ取得)"
  ''' <summary>
  ''' 取得
  ''' </summary>
  ''' <param name="JimushoID">事務所コード</param>
  ''' <param name="NaibuID">内部コード</param>
  ''' <param name="con">SqlConnection インスタンス</param>
  ''' <param name="trans">SqlTransaction インスタンス</param>
  ''' <param name="DataVersion"></param>
  ''' <returns>DataSet [ZaiNikkeiHyoKamokuInfoData]</returns>
  Public Overloads Function SelectInfo(ByVal JimushoID As String, _
                                       ByVal NaibuID As Integer, _
                                       Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                       Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                       Optional ByVal DataVersion As Integer = Nothing) As DataSet _
                                       Implements ZaiDacInterface.SelectInfo

    ' Fresh per call; the names @JimushoID and @NaibuID added below have to match the placeholders
    ' written into sql.
    Dim cmd_param As New Framework.DataAccess.DacBase.ParameterCollection
    Dim sql As String = ""
    sql &= "SELECT * "
    sql &= "FROM M_ZaiNikkeiHyoKamokuInfo "
    ' Filtering uses placeholders only, so no JimushoID value is ever spliced into the SQL text
    ' and the statement stays the same for all inputs.
    sql &= "where JimushoID = @JimushoID "
    sql &= "AND "
    sql &= "NaibuID = @NaibuID "
    ' Because JimushoID and NaibuID are fixed by the WHERE clause, this ORDER BY ties on every
    ' row, and the order of matching rows is left to the database.
    sql &= "ORDER BY "
    sql &= "JimushoID, "
    sql &= "NaibuID"
    cmd_param.Add("@JimushoID", JimushoID)
    cmd_param.Add("@NaibuID", NaibuID)
    ' With no connection, only the SQL, parameters, factory delegate and DataVersion are passed,
    ' and any trans argument is dropped; an omitted DataVersion arrives as 0.
    If con Is Nothing Then
      Return ExecSelect(sql, _
                        cmd_param, _
                        New Framework.DataAccess.DacBase.GetDataSet(AddressOf GetZaiNikkeiHyoKamokuInfoSet), _
                        DataVersion)
    Else
      ' The caller's connection is passed with its transaction, which may be Nothing, so the read
      ' runs on the caller's connection.
      Return ExecSelect(con, _
                        trans, _
                        sql, _
                        cmd_param, _
                        New Framework.DataAccess.DacBase.GetDataSet(AddressOf GetZaiNikkeiHyoKamokuInfoSet), _
                        DataVersion)
    End If

  End Function

  ''' <summary>
  ''' 取得
  ''' </summary>
  ''' <param name="JimushoID">事務所コード</param>
  ''' <param name="NaibuID">内部コード</param>
  ''' <param name="KamokuNaibuID">科目内部コード</param>
  ''' <param name="con">SqlConnection インスタンス</param>
  ''' <param name="trans">SqlTransaction インスタンス</param>
  ''' <param name="DataVersion"></param>
  ''' <returns>DataSet [ZaiNikkeiHyoKamokuInfoData]</returns>
  ''' <remarks></remarks>
  Public Overloads Function SelectInfo(ByVal JimushoID As String, _
                                       ByVal NaibuID As Integer, _
                                       ByVal KamokuNaibuID As Integer, _
                                       Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                       Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                       Optional ByVal DataVersion As Integer = Nothing) As DataSet

    ' Adds a KamokuNaibuID filter to the two-key query; lacking an Implements clause, this
    ' overload is visible only through a ZaiNikkeiHyoKamokuInfoDac reference.
    Dim cmd_param As New Framework.DataAccess.DacBase.ParameterCollection
    Dim sql As String = ""
    sql &= "SELECT * "
    sql &= "FROM M_ZaiNikkeiHyoKamokuInfo "
    sql &= "where JimushoID = @JimushoID "
    sql &= "AND "
    sql &= "NaibuID = @NaibuID "
    sql &= "AND "
    sql &= "KamokuNaibuID = @KamokuNaibuID "
    ' Each ORDER BY column is held to a single value by the WHERE clause, so sorting cannot order
    ' the matching rows among themselves.
    sql &= "ORDER BY "
    sql &= "JimushoID, "
    sql &= "NaibuID, "
    sql &= "KamokuNaibuID"
    cmd_param.Add("@JimushoID", JimushoID)
    cmd_param.Add("@NaibuID", NaibuID)
    cmd_param.Add("@KamokuNaibuID", KamokuNaibuID)
    ' Connection choice mirrors the two-key overload, and trans is forwarded only with a supplied
    ' con.
    If con Is Nothing Then
      Return ExecSelect(sql, _
                        cmd_param, _
                        New Framework.DataAccess.DacBase.GetDataSet(AddressOf GetZaiNikkeiHyoKamokuInfoSet), _
                        DataVersion)
    Else
      Return ExecSelect(con, _
                        trans, _
                        sql, _
                        cmd_param, _
                        New Framework.DataAccess.DacBase.GetDataSet(AddressOf GetZaiNikkeiHyoKamokuInfoSet), _
                        DataVersion)
    End If

  End Function

  ''' <summary>
  ''' DataSet structure のみを取得
  ''' </summary>
  ''' <returns>DataSet [ZaiNikkeiHyoKamokuInfoData]</returns>
  ''' <remarks></remarks>
  Private Function GetZaiNikkeiHyoKamokuInfoSet() As DataSet

    ' Serves as the GetDataSet callback handed to ExecSelect; each invocation creates a new empty
    ' typed dataset, so no two calls share rows.
    Dim ret As New Jalnorex.Ixvorio.Zai.Fw.Data.ZaiNikkeiHyoKamokuInfoData
    ' Tables without their own CaseSensitive setting compare strings case-sensitively, so a Select
    ' filter for "x" does not match a stored "X".
    ret.CaseSensitive = True

    Return ret

  End Function
#End Region

#Region "InsertInfo(データ追加)"
  ''' <summary>
  ''' ZaiNikkeiHyoKamokuInfoData をデータベースに追加する
  ''' </summary>
  ''' <param name="ds">DataSet [ZaiNikkeiHyoKamokuInfoData]</param>
  ''' <param name="con">SqlConnection インスタンス</param>
  ''' <param name="trans">SqlTransaction インスタンス</param>
  ''' <param name="DataVersion"></param>
  ''' <returns>追加された行数 [Integer]</returns>
  Public Overrides Overloads Function InsertInfo(ByVal ds As System.Data.DataSet, _
                                                 Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                                 Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                                 Optional ByVal DataVersion As Integer = Nothing, _
                                                 Optional ByVal UserID As String = "") As Integer _
                                                 Implements ZaiDacInterface.InsertInfo

    ' Delegates to the base InsertInfoBulkCopy, not MyBase.InsertInfo, forwarding every argument
    ' including UserID and returning the base result.
    Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)

  End Function

#End Region

#Region "UpdateInfo(データ更新)"
  ''' <summary>
  ''' ZaiNikkeiHyoKamokuInfoData をデータベースに更新する
  ''' </summary>
  ''' <param name="ds">DataSet [ZaiNikkeiHyoKamokuInfoData]</param>
  ''' <param name="con">SqlConnection インスタンス</param>
  ''' <param name="trans">SqlTransaction インスタンス</param>
  ''' <param name="DataVersion"></param>
  ''' <returns>更新された行数 [Integer]</returns>
  Public Overrides Overloads Function UpdateInfo(ByVal ds As System.Data.DataSet, _
                                                 Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                                 Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                                 Optional ByVal DataVersion As Integer = Nothing, _
                                                 Optional ByVal UserID As String = "") As Integer _
                                                 Implements ZaiDacInterface.UpdateInfo

    ' Updates carry no table-specific SQL; the dataset and all optional arguments go to the base
    ' UpdateInfo and its return value passes straight back.
    Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)

  End Function

#End Region

#Region "DeleteInfo"
  ''' <summary>
  ''' データベースから削除する
  ''' </summary>
  ''' <param name="JimushoID">事務所コード</param>
  ''' <param name="NaibuID">内部コード</param>
  ''' <param name="con">SqlConnection インスタンス</param>
  ''' <param name="trans">SqlTransaction インスタンス</param>
  ''' <param name="DataVersion"></param>
  ''' <returns>削除された行数 [Integer]</returns>
  ''' <remarks></remarks>
  Public Overloads Function DeleteInfo(ByVal JimushoID As String, _
                                       ByVal NaibuID As Integer, _
                                       Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                       Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                       Optional ByVal DataVersion As Integer = Nothing) As Integer _
                                       Implements ZaiDacInterface.DeleteInfo

    ' Removes every row for this JimushoID and NaibuID across all KamokuNaibuID values: given rows
    ' (A,1,10), (A,1,20) and (B,1,10), DeleteInfo("A", 1) removes two rows and keeps (B,1,10).
    Dim cmd_param As New Framework.DataAccess.DacBase.ParameterCollection
    Dim sql As String = ""
    sql &= "DELETE FROM M_ZaiNikkeiHyoKamokuInfo "
    sql &= "WHERE (JimushoID = @JimushoID) "
    sql &= "AND "
    sql &= "(NaibuID = @NaibuID)"
    cmd_param.Add("@JimushoID", JimushoID)
    cmd_param.Add("@NaibuID", NaibuID)
    ' Without con, ExecDelete gets only SQL, parameters and DataVersion, and a passed trans is
    ' ignored.
    If con Is Nothing Then
      Return ExecDelete(sql, _
                        cmd_param, _
                        DataVersion)
    Else
      ' The caller's connection and transaction are reused so the delete can sit alongside other
      ' work on that connection.
      Return ExecDelete(con, _
                        trans, _
                        sql, _
                        cmd_param, _
                        DataVersion)
    End If

  End Function

  ''' <summary>
  ''' データベースから削除する
  ''' </summary>
  ''' <param name="JimushoID">事務所コード</param>
  ''' <param name="NaibuID">内部コード</param>
  ''' <param name="KamokuNaibuID">科目内部コード</param>
  ''' <param name="con">SqlConnection インスタンス</param>
  ''' <param name="trans">SqlTransaction インスタンス</param>
  ''' <param name="DataVersion"></param>
  ''' <returns>削除された行数 [Integer]</returns>
  ''' <remarks></remarks>
  Public Overloads Function DeleteInfo(ByVal JimushoID As String, _
                                       ByVal NaibuID As Integer, _
                                       ByVal KamokuNaibuID As Integer, _
                                       Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                       Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                       Optional ByVal DataVersion As Integer = Nothing) As Integer

    ' Narrowest delete: with the rows above, DeleteInfo("A", 1, 20) removes only (A,1,20); it is
    ' not part of ZaiDacInterface.
    Dim cmd_param As New Framework.DataAccess.DacBase.ParameterCollection
    Dim sql As String = ""
    sql &= "DELETE FROM M_ZaiNikkeiHyoKamokuInfo "
    sql &= "WHERE (JimushoID = @JimushoID) "
    sql &= "AND "
    sql &= "(NaibuID = @NaibuID) "
    sql &= "AND "
    ' All three conditions are joined with AND and each value arrives through a placeholder, so
    ' only an exact match on all three keys is deleted.
    sql &= "(KamokuNaibuID = @KamokuNaibuID)"
    cmd_param.Add("@JimushoID", JimushoID)
    cmd_param.Add("@NaibuID", NaibuID)
    cmd_param.Add("@KamokuNaibuID", KamokuNaibuID)
    If con Is Nothing Then
      Return ExecDelete(sql, _
                        cmd_param, _
                        DataVersion)
    Else
      ' The ExecDelete result is returned as is, with trans forwarded only because con was
      ' supplied.
      Return ExecDelete(con, _
                        trans, _
                        sql, _
                        cmd_param, _
                        DataVersion)
    End If

  End Function
#End Region

End Class
