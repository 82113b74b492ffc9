' Reads, adds, changes and removes rows of table M_ZaiMotoChoSearchPattern, keyed by JimushoID and
' NaibuID and, in the narrower overloads, also by SerialNumber. Each select and delete builds a
' parameterized SQL string and fills a new ParameterCollection. It then passes both to the
' inherited ExecSelect or ExecDelete, picking the overload by whether the caller supplied a
' connection. Selects also pass a GetDataSet delegate bound to GetZaiMotoChoSearchPatternSet,
' which supplies an empty, case-sensitive ZaiMotoChoSearchPatternData. Inserts and updates build
' no SQL here and hand the whole DataSet to the base class, and the three-key overloads carry no
' Implements clause, so ZaiDacInterface exposes only the two-key select and delete.
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports System.Data.SqlClient

''' <summary>
''' ZaiMotoChoSearchPatternDac -Dac
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("11.0.0")> _
Public Class ZaiMotoChoSearchPatternDac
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
      ' The returned string matches the name of the typed DataSet class that
      ' GetZaiMotoChoSearchPatternSet creates; keep the two in step if either is renamed.
      Return "ZaiMotoChoSearchPatternData"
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
  ''' <returns>DataSet [ZaiMotoChoSearchPatternData]</returns>
  Public Overloads Function SelectInfo(ByVal JimushoID As String, _
                                       ByVal NaibuID As Integer, _
                                       Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                       Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                       Optional ByVal DataVersion As Integer = Nothing) As DataSet _
                                       Implements ZaiDacInterface.SelectInfo

    ' A new collection is built on every call, so parameters never carry over between queries;
    ' each name added below must match an @ placeholder in sql exactly.
    Dim cmd_param As New Framework.DataAccess.DacBase.ParameterCollection
    Dim sql As String = ""
    sql &= "SELECT * "
    sql &= "FROM M_ZaiMotoChoSearchPattern "
    ' Key values reach the query only through the @JimushoID and @NaibuID placeholders and are
    ' never concatenated in, so the SQL text is identical for every key pair.
    sql &= "where JimushoID = @JimushoID "
    sql &= "AND "
    sql &= "NaibuID = @NaibuID "
    ' Both ORDER BY columns are fixed by the WHERE clause, so every returned row ties on them and
    ' rows sharing this key pair come back in no guaranteed order.
    sql &= "ORDER BY "
    sql &= "JimushoID, "
    sql &= "NaibuID"
    cmd_param.Add("@JimushoID", JimushoID)
    cmd_param.Add("@NaibuID", NaibuID)
    ' When con is Nothing, trans is not forwarded either, so a transaction passed without its
    ' connection is ignored; DataVersion, when omitted, is 0 because Nothing converts to 0 for an
    ' Integer.
    If con Is Nothing Then
      Return ExecSelect(sql, _
                        cmd_param, _
                        New Framework.DataAccess.DacBase.GetDataSet(AddressOf GetZaiMotoChoSearchPatternSet), _
                        DataVersion)
    Else
      ' The caller's connection and transaction, which may itself be Nothing, go to ExecSelect
      ' together so the read can share them.
      Return ExecSelect(con, _
                        trans, _
                        sql, _
                        cmd_param, _
                        New Framework.DataAccess.DacBase.GetDataSet(AddressOf GetZaiMotoChoSearchPatternSet), _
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
  ''' <returns>DataSet [ZaiMotoChoSearchPatternData]</returns>
  ''' <remarks></remarks>
  Public Overloads Function SelectInfo(ByVal JimushoID As String, _
                                       ByVal NaibuID As Integer, _
                                       ByVal SerialNumber As Integer, _
                                       Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                       Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                       Optional ByVal DataVersion As Integer = Nothing) As DataSet

    ' Same query as the two-key overload with an added SerialNumber filter; because it has no
    ' Implements clause, it can be called only through a ZaiMotoChoSearchPatternDac reference, not
    ' through ZaiDacInterface.
    Dim cmd_param As New Framework.DataAccess.DacBase.ParameterCollection
    Dim sql As String = ""
    sql &= "SELECT * "
    sql &= "FROM M_ZaiMotoChoSearchPattern "
    sql &= "where JimushoID = @JimushoID "
    sql &= "AND "
    sql &= "NaibuID = @NaibuID "
    sql &= "AND "
    sql &= "SerialNumber = @SerialNumber "
    ' All three sort columns are pinned by the WHERE clause, so the ORDER BY cannot separate the
    ' rows it returns from each other.
    sql &= "ORDER BY "
    sql &= "JimushoID, "
    sql &= "NaibuID, "
    sql &= "SerialNumber"
    cmd_param.Add("@JimushoID", JimushoID)
    cmd_param.Add("@NaibuID", NaibuID)
    cmd_param.Add("@SerialNumber", SerialNumber)
    ' Connection handling is the same as in the two-key overload: trans is used only together with
    ' a non-Nothing con.
    If con Is Nothing Then
      Return ExecSelect(sql, _
                        cmd_param, _
                        New Framework.DataAccess.DacBase.GetDataSet(AddressOf GetZaiMotoChoSearchPatternSet), _
                        DataVersion)
    Else
      Return ExecSelect(con, _
                        trans, _
                        sql, _
                        cmd_param, _
                        New Framework.DataAccess.DacBase.GetDataSet(AddressOf GetZaiMotoChoSearchPatternSet), _
                        DataVersion)
    End If

  End Function

  ''' <summary>
  ''' DataSet structure のみを取得
  ''' </summary>
  ''' <returns>DataSet [ZaiMotoChoSearchPatternData]</returns>
  ''' <remarks></remarks>
  Private Function GetZaiMotoChoSearchPatternSet() As DataSet

    ' ExecSelect receives this function as a GetDataSet delegate rather than as a ready instance,
    ' so every invocation yields a fresh, empty dataset with the table schema.
    Dim ret As New Jalnorex.Ixvorio.Zai.Fw.Data.ZaiMotoChoSearchPatternData
    ' String comparisons in the dataset's tables that do not set their own CaseSensitive, such as
    ' Select filters and primary-key lookups, treat "ab" and "AB" as different values.
    ret.CaseSensitive = True

    Return ret

  End Function
#End Region

#Region "InsertInfo(データ追加)"
  ''' <summary>
  ''' ZaiMotoChoSearchPatternData をデータベースに追加する
  ''' </summary>
  ''' <param name="ds">DataSet [ZaiMotoChoSearchPatternData]</param>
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

    ' Inserts go through the base InsertInfoBulkCopy rather than MyBase.InsertInfo, with the
    ' dataset, connection, transaction, DataVersion and UserID passed unchanged and the base
    ' result returned as is.
    Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)

  End Function

#End Region

#Region "UpdateInfo(データ更新)"
  ''' <summary>
  ''' ZaiMotoChoSearchPatternData をデータベースに更新する
  ''' </summary>
  ''' <param name="ds">DataSet [ZaiMotoChoSearchPatternData]</param>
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

    ' No table-specific SQL is built; the base UpdateInfo receives the dataset and the same
    ' connection, transaction, DataVersion and UserID, and its count is returned unchanged.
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

    ' Removes every row with this JimushoID and NaibuID whatever its SerialNumber: given rows
    ' (A,1,1), (A,1,2) and (A,2,1), DeleteInfo("A", 1) removes the first two and leaves (A,2,1).
    Dim cmd_param As New Framework.DataAccess.DacBase.ParameterCollection
    Dim sql As String = ""
    sql &= "DELETE FROM M_ZaiMotoChoSearchPattern "
    sql &= "WHERE (JimushoID = @JimushoID) "
    sql &= "AND "
    sql &= "(NaibuID = @NaibuID)"
    cmd_param.Add("@JimushoID", JimushoID)
    cmd_param.Add("@NaibuID", NaibuID)
    ' As with the selects, trans reaches ExecDelete only when a connection is also supplied.
    If con Is Nothing Then
      Return ExecDelete(sql, _
                        cmd_param, _
                        DataVersion)
    Else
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

    ' The narrowest delete: with the rows above, DeleteInfo("A", 1, 2) removes only (A,1,2); with
    ' no Implements clause, it is callable only on this concrete class.
    Dim cmd_param As New Framework.DataAccess.DacBase.ParameterCollection
    Dim sql As String = ""
    sql &= "DELETE FROM M_ZaiMotoChoSearchPattern "
    sql &= "WHERE (JimushoID = @JimushoID) "
    sql &= "AND "
    sql &= "(NaibuID = @NaibuID)"
    sql &= "AND "
    ' With no space after the NaibuID condition, the text reads "...@NaibuID)AND (SerialNumber =
    ' @SerialNumber)"; the closing parenthesis already separates the tokens for SQL Server.
    sql &= "(SerialNumber = @SerialNumber)"
    cmd_param.Add("@JimushoID", JimushoID)
    cmd_param.Add("@NaibuID", NaibuID)
    cmd_param.Add("@SerialNumber", SerialNumber)
    If con Is Nothing Then
      Return ExecDelete(sql, _
                        cmd_param, _
                        DataVersion)
    Else
      ' The value from ExecDelete is returned unchanged, and trans is used only because con was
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
