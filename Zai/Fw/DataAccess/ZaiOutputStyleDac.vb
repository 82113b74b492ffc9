' Reads, adds, changes and removes rows of table M_ZaiOutputStyle, addressed only by JimushoID and
' NaibuID. The select and the delete each build parameterized SQL and a new ParameterCollection,
' then call ExecSelect or ExecDelete, using the connection-taking overload only when con is
' supplied. The select binds GetZaiOutputStyleSet as its GetDataSet delegate, so results fill an
' empty, case-sensitive ZaiOutputStyleData. Unlike the other accessors in this folder, InsertInfo
' here forwards to MyBase.InsertInfo rather than InsertInfoBulkCopy, and the class carries no
' ClassVersionAttribute.
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports System.Data.SqlClient

''' <summary>
''' ZaiOutputStyleDac -Dac
''' </summary>
''' <remarks></remarks>
Public Class ZaiOutputStyleDac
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
      ' Equals the typed dataset class name created in GetZaiOutputStyleSet; rename both together.
      Return "ZaiOutputStyleData"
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
  ''' <returns>DataSet [ZaiOutputStyleData]</returns>
  Public Overloads Function SelectInfo(ByVal JimushoID As String, _
                                       ByVal NaibuID As Integer, _
                                       Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                       Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                       Optional ByVal DataVersion As Integer = Nothing) As DataSet _
                                       Implements ZaiDacInterface.SelectInfo

    ' A new collection per call whose names must match the @JimushoID and @NaibuID placeholders
    ' exactly.
    Dim cmd_param As New Framework.DataAccess.DacBase.ParameterCollection
    Dim sql As String = ""
    sql &= "SELECT * "
    sql &= "FROM M_ZaiOutputStyle "
    sql &= "where JimushoID = @JimushoID "
    sql &= "AND "
    sql &= "NaibuID = @NaibuID "
    ' Every returned row has the same JimushoID and NaibuID, so this ordering leaves the rows in
    ' no guaranteed order among themselves.
    sql &= "ORDER BY "
    sql &= "JimushoID, "
    sql &= "NaibuID"
    cmd_param.Add("@JimushoID", JimushoID)
    cmd_param.Add("@NaibuID", NaibuID)
    ' When con is Nothing any trans is ignored, and an omitted DataVersion reaches ExecSelect as
    ' 0.
    If con Is Nothing Then
      Return ExecSelect(sql, _
                        cmd_param, _
                        New Framework.DataAccess.DacBase.GetDataSet(AddressOf GetZaiOutputStyleSet), _
                        DataVersion)
    Else
      ' The caller's connection and transaction go through together so the read uses that
      ' connection.
      Return ExecSelect(con, _
                        trans, _
                        sql, _
                        cmd_param, _
                        New Framework.DataAccess.DacBase.GetDataSet(AddressOf GetZaiOutputStyleSet), _
                        DataVersion)
    End If

  End Function

  ''' <summary>
  ''' DataSet structure のみを取得
  ''' </summary>
  ''' <returns>DataSet [ZaiOutputStyleData]</returns>
  ''' <remarks></remarks>
  Private Function GetZaiOutputStyleSet() As DataSet

    ' Passed to ExecSelect as a delegate, so each invocation yields a new empty
    ' ZaiOutputStyleData.
    Dim ret As New Jalnorex.Ixvorio.Zai.Fw.Data.ZaiOutputStyleData
    ' Tables that do not set their own CaseSensitive compare strings with case, so "ab" and "AB"
    ' differ in filters and key lookups.
    ret.CaseSensitive = True

    Return ret

  End Function
#End Region

#Region "InsertInfo(データ追加)"
  ''' <summary>
  ''' ZaiOutputStyleData をデータベースに追加する
  ''' </summary>
  ''' <param name="ds">DataSet [ZaiOutputStyleData]</param>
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

    ' This accessor calls MyBase.InsertInfo where the sibling accessors call InsertInfoBulkCopy;
    ' switching between them changes which base routine writes the rows.
    Return MyBase.InsertInfo(ds, con, trans, DataVersion, UserID)

  End Function

#End Region

#Region "UpdateInfo(データ更新)"
  ''' <summary>
  ''' ZaiOutputStyleData をデータベースに更新する
  ''' </summary>
  ''' <param name="ds">DataSet [ZaiOutputStyleData]</param>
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

    ' Forwards the dataset and every optional argument to the base UpdateInfo and returns its
    ' result.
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

    ' The only delete offered: every row with this JimushoID and NaibuID is removed, so there is
    ' no way here to delete a single row within the pair.
    Dim cmd_param As New Framework.DataAccess.DacBase.ParameterCollection
    Dim sql As String = ""
    sql &= "DELETE FROM M_ZaiOutputStyle "
    sql &= "WHERE (JimushoID = @JimushoID) "
    sql &= "AND "
    sql &= "(NaibuID = @NaibuID)"
    cmd_param.Add("@JimushoID", JimushoID)
    cmd_param.Add("@NaibuID", NaibuID)
    ' Without con, ExecDelete receives SQL, parameters and DataVersion, and a trans given alone is
    ' not used.
    If con Is Nothing Then
      Return ExecDelete(sql, _
                        cmd_param, _
                        DataVersion)
    Else
      ' Reuses the caller's connection and transaction; the ExecDelete result is returned
      ' unchanged.
      Return ExecDelete(con, _
                        trans, _
                        sql, _
                        cmd_param, _
                        DataVersion)
    End If
  End Function
#End Region

End Class
