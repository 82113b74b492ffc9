' Reads, adds, changes and removes rows of table M_ZaiNikkiChoRenzokuSearchPattern, keyed by
' JimushoID and NaibuID and, in the narrower overloads, also by SerialNumber. Every select and
' delete builds its SQL from fixed fragments plus @ placeholders and collects the values in a new
' ParameterCollection. It then calls ExecSelect or ExecDelete, using the connection-taking
' overload only when con is supplied. Selects bind GetZaiNikkiChoRenzokuSearchPatternSet as a
' GetDataSet delegate, so results fill an empty, case-sensitive
' ZaiNikkiChoRenzokuSearchPatternData. Insert and update add nothing table-specific and pass
' straight to the base class; the SerialNumber overloads sit outside ZaiDacInterface.
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports System.Data.SqlClient

''' <summary>
''' ZaiNikkiChoRenzokuSearchPatternDac -Dac
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("11.0.0")> _
Public Class ZaiNikkiChoRenzokuSearchPatternDac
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
      ' Equal to the class name of the typed dataset created by
      ' GetZaiNikkiChoRenzokuSearchPatternSet; rename both together.
      Return "ZaiNikkiChoRenzokuSearchPatternData"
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
  ''' <returns>DataSet [ZaiNikkiChoRenzokuSearchPatternData]</returns>
  Public Overloads Function SelectInfo(ByVal JimushoID As String, _
                                       ByVal NaibuID As Integer, _
                                       Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                       Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                       Optional ByVal DataVersion As Integer = Nothing) As DataSet _
                                       Implements ZaiDacInterface.SelectInfo

    ' A local collection per call, so parameters never leak between invocations; its entry names
    ' must equal the @ placeholders in sql.
    Dim cmd_param As New Framework.DataAccess.DacBase.ParameterCollection
    Dim sql As String = ""
    sql &= "SELECT * "
    sql &= "FROM M_ZaiNikkiChoRenzokuSearchPattern "
    ' Keys enter only as parameters, never as text, so the statement is the same for every
    ' JimushoID and NaibuID.
    sql &= "where JimushoID = @JimushoID "
    sql &= "AND "
    sql &= "NaibuID = @NaibuID "
    ' Since WHERE fixes both sort columns, all matching rows tie and their relative order is not
    ' guaranteed.
    sql &= "ORDER BY "
    sql &= "JimushoID, "
    sql &= "NaibuID"
    cmd_param.Add("@JimushoID", JimushoID)
    cmd_param.Add("@NaibuID", NaibuID)
    ' When con is Nothing, trans goes unused even if supplied; an omitted DataVersion is 0, the
    ' Integer value of Nothing.
    If con Is Nothing Then
      Return ExecSelect(sql, _
                        cmd_param, _
                        New Framework.DataAccess.DacBase.GetDataSet(AddressOf GetZaiNikkiChoRenzokuSearchPatternSet), _
                        DataVersion)
    Else
      ' The supplied connection travels with its transaction, possibly Nothing, so the query uses
      ' the caller's connection.
      Return ExecSelect(con, _
                        trans, _
                        sql, _
                        cmd_param, _
                        New Framework.DataAccess.DacBase.GetDataSet(AddressOf GetZaiNikkiChoRenzokuSearchPatternSet), _
                        DataVersion)
    End If

  End Function

  ''' <summary>
  ''' 取得
  ''' </summary>
  ''' <param name="JimushoID">事務所コード</param>
  ''' <param name="NaibuID">内部コード</param>
  ''' <param name="SerialNumber">連番</param>
  ''' <param name="con">SqlConnection インスタンス</param>
  ''' <param name="trans">SqlTransaction インスタンス</param>
  ''' <param name="DataVersion"></param>
  ''' <returns>DataSet [ZaiNikkiChoRenzokuSearchPatternData]</returns>
  ''' <remarks></remarks>
  Public Overloads Function SelectInfo(ByVal JimushoID As String, _
                                       ByVal NaibuID As Integer, _
                                       ByVal SerialNumber As Integer, _
                                       Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                       Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                       Optional ByVal DataVersion As Integer = Nothing) As DataSet

    ' Extends the two-key select with a SerialNumber condition; with no Implements clause, only a
    ' ZaiNikkiChoRenzokuSearchPatternDac reference can call it.
    Dim cmd_param As New Framework.DataAccess.DacBase.ParameterCollection
    Dim sql As String = ""
    sql &= "SELECT * "
    sql &= "FROM M_ZaiNikkiChoRenzokuSearchPattern "
    sql &= "where JimushoID = @JimushoID "
    sql &= "AND "
    sql &= "NaibuID = @NaibuID "
    sql &= "AND "
    sql &= "SerialNumber = @SerialNumber "
    ' Each column in this ORDER BY is fixed by WHERE, so the sort leaves the returned rows in no
    ' defined order among themselves.
    sql &= "ORDER BY "
    sql &= "JimushoID, "
    sql &= "NaibuID, "
    sql &= "SerialNumber"
    cmd_param.Add("@JimushoID", JimushoID)
    cmd_param.Add("@NaibuID", NaibuID)
    cmd_param.Add("@SerialNumber", SerialNumber)
    ' Connection handling matches the two-key select, including that trans is used only when con
    ' is also supplied.
    If con Is Nothing Then
      Return ExecSelect(sql, _
                        cmd_param, _
                        New Framework.DataAccess.DacBase.GetDataSet(AddressOf GetZaiNikkiChoRenzokuSearchPatternSet), _
                        DataVersion)
    Else
      Return ExecSelect(con, _
                        trans, _
                        sql, _
                        cmd_param, _
                        New Framework.DataAccess.DacBase.GetDataSet(AddressOf GetZaiNikkiChoRenzokuSearchPatternSet), _
                        DataVersion)
    End If

  End Function

  ''' <summary>
  ''' DataSet structure のみを取得
  ''' </summary>
  ''' <returns>DataSet [ZaiNikkiChoRenzokuSearchPatternData]</returns>
  ''' <remarks></remarks>
  Private Function GetZaiNikkiChoRenzokuSearchPatternSet() As DataSet

    ' ExecSelect is given this function as a delegate rather than a dataset, so each invocation
    ' produces its own new, empty typed dataset.
    Dim ret As New Jalnorex.Ixvorio.Zai.Fw.Data.ZaiNikkiChoRenzokuSearchPatternData
    ' Tables that do not set their own CaseSensitive inherit case-sensitive string comparison, so
    ' filters and key lookups treat "ab" and "AB" as different.
    ret.CaseSensitive = True

    Return ret

  End Function
#End Region

#Region "InsertInfo(データ追加)"
  ''' <summary>
  ''' ZaiNikkiChoRenzokuSearchPatternData をデータベースに追加する
  ''' </summary>
  ''' <param name="ds">DataSet [ZaiNikkiChoRenzokuSearchPatternData]</param>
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

    ' Inserts use the base InsertInfoBulkCopy, receiving the dataset and every optional argument
    ' unchanged, and return its result directly.
    Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)

  End Function

#End Region

#Region "UpdateInfo(データ更新)"
  ''' <summary>
  ''' ZaiNikkiChoRenzokuSearchPatternData をデータベースに更新する
  ''' </summary>
  ''' <param name="ds">DataSet [ZaiNikkiChoRenzokuSearchPatternData]</param>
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

    ' The base UpdateInfo does the work; this override only forwards dataset, connection,
    ' transaction, DataVersion and UserID.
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

    ' Deletes all rows for the pair, across every SerialNumber: given (A,1,1), (A,1,2) and
    ' (A,3,1), DeleteInfo("A", 1) removes two rows and keeps (A,3,1).
    Dim cmd_param As New Framework.DataAccess.DacBase.ParameterCollection
    Dim sql As String = ""
    sql &= "DELETE FROM M_ZaiNikkiChoRenzokuSearchPattern "
    sql &= "WHERE (JimushoID = @JimushoID) "
    sql &= "AND "
    sql &= "(NaibuID = @NaibuID)"
    cmd_param.Add("@JimushoID", JimushoID)
    cmd_param.Add("@NaibuID", NaibuID)
    ' Without a connection only SQL, parameters and DataVersion reach ExecDelete; a trans given
    ' alone is ignored.
    If con Is Nothing Then
      Return ExecDelete(sql, _
                        cmd_param, _
                        DataVersion)
    Else
      ' The caller's connection and its transaction are reused, so this delete runs on the
      ' caller's connection.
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
  ''' <param name="SerialNumber">連番</param>
  ''' <param name="con">SqlConnection インスタンス</param>
  ''' <param name="trans">SqlTransaction インスタンス</param>
  ''' <param name="DataVersion"></param>
  ''' <returns>削除された行数 [Integer]</returns>
  ''' <remarks></remarks>
  Public Overloads Function DeleteInfo(ByVal JimushoID As String, _
                                       ByVal NaibuID As Integer, _
                                       ByVal SerialNumber As Integer, _
                                       Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                       Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                       Optional ByVal DataVersion As Integer = Nothing) As Integer

    ' Deletes a single serial entry: with the rows above, DeleteInfo("A", 1, 2) removes only
    ' (A,1,2); it is not reachable through ZaiDacInterface.
    Dim cmd_param As New Framework.DataAccess.DacBase.ParameterCollection
    Dim sql As String = ""
    sql &= "DELETE FROM M_ZaiNikkiChoRenzokuSearchPattern "
    sql &= "WHERE (JimushoID = @JimushoID) "
    sql &= "AND "
    sql &= "(NaibuID = @NaibuID)"
    sql &= "AND "
    ' The fragments join as "...(NaibuID = @NaibuID)AND (SerialNumber = @SerialNumber)", and the
    ' parenthesis keeps the tokens apart, so SQL Server reads it as three ANDed conditions.
    sql &= "(SerialNumber = @SerialNumber)"
    cmd_param.Add("@JimushoID", JimushoID)
    cmd_param.Add("@NaibuID", NaibuID)
    cmd_param.Add("@SerialNumber", SerialNumber)
    If con Is Nothing Then
      Return ExecDelete(sql, _
                        cmd_param, _
                        DataVersion)
    Else
      ' Returns the ExecDelete result unchanged, with trans forwarded only because con was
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
