' Reads, adds, changes and removes rows of table M_ZaiPrintYoyaku, keyed by JimushoID and NaibuID
' and, in the narrower overloads, also by the string YoyakuGroupCode. Each select and delete
' writes parameterized SQL and a new ParameterCollection, then calls ExecSelect or ExecDelete,
' taking the connection-based overload only when con is supplied. Selects pass
' GetZaiPrintYoyakuSet as a GetDataSet delegate so results arrive in an empty, case-sensitive
' ZaiPrintYoyakuData. Insert and update forward the DataSet to the base class unchanged. The
' YoyakuGroupCode overloads have no Implements clause, so ZaiDacInterface callers reach only the
' two-key forms.
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports System.Data.SqlClient

''' <summary>
''' ZaiPrintYoyakuDac -Dac
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("11.0.0")> _
Public Class ZaiPrintYoyakuDac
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
      ' Matches the typed DataSet class created in GetZaiPrintYoyakuSet; the two names must stay
      ' equal.
      Return "ZaiPrintYoyakuData"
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
  ''' <returns>DataSet [ZaiPrintYoyakuData]</returns>
  Public Overloads Function SelectInfo(ByVal JimushoID As String, _
                                       ByVal NaibuID As Integer, _
                                       Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                       Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                       Optional ByVal DataVersion As Integer = Nothing) As DataSet _
                                       Implements ZaiDacInterface.SelectInfo

    ' Built fresh each call; entries must use the same names as the placeholders in sql.
    Dim cmd_param As New Framework.DataAccess.DacBase.ParameterCollection
    Dim sql As String = ""
    sql &= "SELECT * "
    sql &= "FROM M_ZaiPrintYoyaku "
    ' Values are bound through placeholders only, so the SQL text never varies with JimushoID or
    ' NaibuID.
    sql &= "where JimushoID = @JimushoID "
    sql &= "AND "
    sql &= "NaibuID = @NaibuID "
    ' Both sort columns are fixed by WHERE, so the matching rows tie and their relative order is
    ' left to the database.
    sql &= "ORDER BY "
    sql &= "JimushoID, "
    sql &= "NaibuID"
    cmd_param.Add("@JimushoID", JimushoID)
    cmd_param.Add("@NaibuID", NaibuID)
    ' If con is Nothing, trans is not passed on even if supplied; an omitted DataVersion reaches
    ' ExecSelect as 0.
    If con Is Nothing Then
      Return ExecSelect(sql, _
                        cmd_param, _
                        New Framework.DataAccess.DacBase.GetDataSet(AddressOf GetZaiPrintYoyakuSet), _
                        DataVersion)
    Else
      ' The caller's connection and its transaction, possibly Nothing, are forwarded together.
      Return ExecSelect(con, _
                        trans, _
                        sql, _
                        cmd_param, _
                        New Framework.DataAccess.DacBase.GetDataSet(AddressOf GetZaiPrintYoyakuSet), _
                        DataVersion)
    End If

  End Function

  ''' <summary>
  ''' 取得
  ''' </summary>
  ''' <param name="JimushoID">事務所コード</param>
  ''' <param name="NaibuID">内部コード</param>
  ''' <param name="YoyakuGroupCode">予約グループコード</param>
  ''' <param name="con">SqlConnection インスタンス</param>
  ''' <param name="trans">SqlTransaction インスタンス</param>
  ''' <param name="DataVersion"></param>
  ''' <returns>DataSet [ZaiPrintYoyakuData]</returns>
  ''' <remarks></remarks>
  Public Overloads Function SelectInfo(ByVal JimushoID As String, _
                                       ByVal NaibuID As Integer, _
                                       ByVal YoyakuGroupCode As String, _
                                       Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                       Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                       Optional ByVal DataVersion As Integer = Nothing) As DataSet

    ' Adds a YoyakuGroupCode filter to the two-key query; with no Implements clause, only a
    ' ZaiPrintYoyakuDac reference can call it.
    Dim cmd_param As New Framework.DataAccess.DacBase.ParameterCollection
    Dim sql As String = ""
    sql &= "SELECT * "
    sql &= "FROM M_ZaiPrintYoyaku "
    sql &= "where JimushoID = @JimushoID "
    sql &= "AND "
    sql &= "NaibuID = @NaibuID "
    sql &= "AND "
    sql &= "YoyakuGroupCode = @YoyakuGroupCode "
    ' All three ORDER BY columns are fixed by WHERE, so the sort cannot order the returned rows
    ' among themselves.
    sql &= "ORDER BY "
    sql &= "JimushoID, "
    sql &= "NaibuID, "
    sql &= "YoyakuGroupCode"
    cmd_param.Add("@JimushoID", JimushoID)
    cmd_param.Add("@NaibuID", NaibuID)
    cmd_param.Add("@YoyakuGroupCode", YoyakuGroupCode)
    ' Same connection rule as above: trans is used only together with a supplied con.
    If con Is Nothing Then
      Return ExecSelect(sql, _
                        cmd_param, _
                        New Framework.DataAccess.DacBase.GetDataSet(AddressOf GetZaiPrintYoyakuSet), _
                        DataVersion)
    Else
      Return ExecSelect(con, _
                        trans, _
                        sql, _
                        cmd_param, _
                        New Framework.DataAccess.DacBase.GetDataSet(AddressOf GetZaiPrintYoyakuSet), _
                        DataVersion)
    End If

  End Function

  ''' <summary>
  ''' DataSet structure のみを取得
  ''' </summary>
  ''' <returns>DataSet [ZaiPrintYoyakuData]</returns>
  ''' <remarks></remarks>
  Private Function GetZaiPrintYoyakuSet() As DataSet

    ' ExecSelect gets this as a delegate, so each invocation builds a separate empty
    ' ZaiPrintYoyakuData.
    Dim ret As New Jalnorex.Ixvorio.Zai.Fw.Data.ZaiPrintYoyakuData
    ' Tables that do not set their own CaseSensitive compare strings with case, so group codes
    ' "a1" and "A1" are distinct in filters and key lookups.
    ret.CaseSensitive = True

    Return ret

  End Function
#End Region

#Region "InsertInfo(データ追加)"
  ''' <summary>
  ''' ZaiPrintYoyakuData をデータベースに追加する
  ''' </summary>
  ''' <param name="ds">DataSet [ZaiPrintYoyakuData]</param>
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

    ' Delegates to the base InsertInfoBulkCopy with every argument unchanged and returns its
    ' result.
    Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)

  End Function

#End Region

#Region "UpdateInfo(データ更新)"
  ''' <summary>
  ''' ZaiPrintYoyakuData をデータベースに更新する
  ''' </summary>
  ''' <param name="ds">DataSet [ZaiPrintYoyakuData]</param>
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

    ' Only forwards to the base UpdateInfo; no table-specific logic applies to updates here.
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

    ' Removes every row for the pair across all group codes: given (A,1,"G1"), (A,1,"G2") and
    ' (A,2,"G1"), DeleteInfo("A", 1) removes two rows and keeps (A,2,"G1").
    Dim cmd_param As New Framework.DataAccess.DacBase.ParameterCollection
    Dim sql As String = ""
    sql &= "DELETE FROM M_ZaiPrintYoyaku "
    sql &= "WHERE (JimushoID = @JimushoID) "
    sql &= "AND "
    sql &= "(NaibuID = @NaibuID)"
    cmd_param.Add("@JimushoID", JimushoID)
    cmd_param.Add("@NaibuID", NaibuID)
    ' With no connection, ExecDelete gets SQL, parameters and DataVersion, and a lone trans is
    ' dropped.
    If con Is Nothing Then
      Return ExecDelete(sql, _
                        cmd_param, _
                        DataVersion)
    Else
      ' Reuses the caller's connection and transaction for the delete.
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
  ''' <param name="YoyakuGroupCode">予約グループコード</param>
  ''' <param name="con">SqlConnection インスタンス</param>
  ''' <param name="trans">SqlTransaction インスタンス</param>
  ''' <param name="DataVersion"></param>
  ''' <returns>削除された行数 [Integer]</returns>
  ''' <remarks></remarks>
  Public Overloads Function DeleteInfo(ByVal JimushoID As String, _
                                       ByVal NaibuID As Integer, _
                                       ByVal YoyakuGroupCode As String, _
                                       Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                       Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                       Optional ByVal DataVersion As Integer = Nothing) As Integer

    ' Narrowest delete: with the rows above, DeleteInfo("A", 1, "G2") removes only (A,1,"G2"); how
    ' YoyakuGroupCode compares for case depends on the database column's collation.
    Dim cmd_param As New Framework.DataAccess.DacBase.ParameterCollection
    Dim sql As String = ""
    sql &= "DELETE FROM M_ZaiPrintYoyaku "
    sql &= "WHERE (JimushoID = @JimushoID) "
    sql &= "AND "
    sql &= "(NaibuID = @NaibuID)"
    sql &= "AND "
    ' The fragments join as "...(NaibuID = @NaibuID)AND (YoyakuGroupCode = @YoyakuGroupCode)", and
    ' the parenthesis separates the tokens, so SQL Server reads three ANDed conditions.
    sql &= "(YoyakuGroupCode = @YoyakuGroupCode)"
    cmd_param.Add("@JimushoID", JimushoID)
    cmd_param.Add("@NaibuID", NaibuID)
    cmd_param.Add("@YoyakuGroupCode", YoyakuGroupCode)
    If con Is Nothing Then
      Return ExecDelete(sql, _
                        cmd_param, _
                        DataVersion)
    Else
      ' The ExecDelete result passes back unchanged, with trans forwarded only because con was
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
