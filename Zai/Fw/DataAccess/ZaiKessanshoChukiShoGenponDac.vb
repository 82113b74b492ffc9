' Reads, saves and deletes rows of M_ZaiKessanshoChukiShoGenpon, which these queries address
' either by office ID alone or by office ID, DaiKomokuID and ShoKomokuID. Select results come back
' in a ZaiKessanshoChukiShoGenponData instance. The interface overloads of SelectInfo and
' DeleteInfo act on a whole office, while the three-argument overloads single out one DaiKomokuID
' and ShoKomokuID pair. Selects and deletes build parameterised SQL for the inherited ExecSelect
' or ExecDelete, and selects also pass GetZaiKessanshoChukiShoGenponSet as the result factory.
' Inserts and updates pass unchanged to the base InsertInfo and UpdateInfo.
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Data.SqlTypes

Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase

Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>DQ01060:資産変動額推移</summary>
''' <remarks>
''' 作成日: 2010/10/22
''' </remarks>
Public Class ZaiKessanshoChukiShoGenponDac
  Inherits ZaiDacBase
  Implements ZaiDacInterface

  ''' <summary>資産変動額推移データセットID</summary>
  Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
    Get
      ' Matches the class name of the DataSet that GetZaiKessanshoChukiShoGenponSet creates.
      Return "ZaiKessanshoChukiShoGenponData"
    End Get
  End Property

  ''' <summary>
  ''' 資産変動額推移データセットで返すSelect関数
  ''' </summary>
  ''' <param name="JimushoID">事務所ID</param>
  ''' <param name="NaibuID">内部ID</param>
  Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
    Optional ByVal con As SqlConnection = Nothing, _
    Optional ByVal trans As SqlTransaction = Nothing, _
    Optional ByVal DataVersion As Integer = 0) As DataSet Implements ZaiDacInterface.SelectInfo

    Dim params As New Jalnorex.Ixvorio.Framework.DataAccess.DacBase.ParameterCollection

    Dim sql As String = ""

    ' Filters on the office ID only, so every row of the office comes back, across all DaiKomokuID
    ' and ShoKomokuID values.
    sql &= "SELECT * "
    sql &= "FROM M_ZaiKessanshoChukiShoGenpon "
    sql &= "where JimushoID = @JimushoID "
    sql &= "ORDER BY "
    sql &= "JimushoID"

    '条件
    params.Add("@JimushoID", JimushoID)

    ' Only a non-null connection carries the caller's connection and transaction into ExecSelect.
    If (con Is Nothing) Then
      Return ExecSelect(sql, params, AddressOf GetZaiKessanshoChukiShoGenponSet, DataVersion)
    Else
      Return ExecSelect(con, trans, sql, params, AddressOf GetZaiKessanshoChukiShoGenponSet, DataVersion)
    End If
  End Function


  ''' <summary>
  ''' Argument order matters: ZaiKessanshoChukiDaiDac has a SelectInfo of this same (String,
  ''' Integer, Integer) shape whose integers mean NaibuID and DaiKomokuID. A call moved between the
  ''' classes therefore compiles but filters different columns.
  ''' </summary>
  Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal DaiKomokuID As Integer, ByVal ShoKomokuID As Integer, _
    Optional ByVal con As SqlConnection = Nothing, _
    Optional ByVal trans As SqlTransaction = Nothing, _
    Optional ByVal DataVersion As Integer = 0) As DataSet

    Dim params As New Jalnorex.Ixvorio.Framework.DataAccess.DacBase.ParameterCollection

    Dim sql As String = ""

    sql &= "SELECT * "
    sql &= "FROM M_ZaiKessanshoChukiShoGenpon "
    sql &= "where JimushoID = @JimushoID "
    sql &= "AND "
    sql &= "DaiKomokuID = @DaiKomokuID "
    sql &= "AND "
    sql &= "ShoKomokuID = @ShoKomokuID "
    sql &= "ORDER BY "
    sql &= "JimushoID, "
    sql &= "DaiKomokuID, "
    sql &= "ShoKomokuID"

    '条件
    params.Add("@JimushoID", JimushoID)
    ' Example: office "J1", DaiKomokuID 2 and ShoKomokuID 7 return only the rows equal on all
    ' three. No select in this class filters by DaiKomokuID alone.
    params.Add("@DaiKomokuID", DaiKomokuID)
    params.Add("@ShoKomokuID", ShoKomokuID)


    If (con Is Nothing) Then
      Return ExecSelect(sql, params, AddressOf GetZaiKessanshoChukiShoGenponSet, DataVersion)
    Else
      Return ExecSelect(con, trans, sql, params, AddressOf GetZaiKessanshoChukiShoGenponSet, DataVersion)
    End If
  End Function


  ''' <summary>
  ''' 資産変動額推移データセットで返すGetDataSet
  ''' </summary>
  Private Function GetZaiKessanshoChukiShoGenponSet() As DataSet
    ' Reached only through the delegate handed to ExecSelect; each call makes a new, empty result
    ' set.
    Dim ds As DataSet = New ZaiKessanshoChukiShoGenponData
    ' Makes string comparison within the DataSet case-sensitive, so filters and constraints there
    ' keep "ab" and "AB" apart.
    ds.CaseSensitive = True
    Return ds
  End Function

  ''' <summary>
  ''' データ挿入処理
  ''' </summary>
  ''' <param name="ds">Daoデータ</param>
  ''' <param name="con">SqlConnection</param>
  ''' <param name="trans">SqlTransaction</param>
  ''' <param name="DataVersion">該当クラスのVersion</param>
  ''' <param name="UserID">挿入更新者</param>
  ''' <returns>戻り地</returns>
  Public Overrides Function InsertInfo(ByVal ds As System.Data.DataSet, _
                                       Optional ByVal con As SqlConnection = Nothing, _
                                       Optional ByVal trans As SqlTransaction = Nothing, _
                                       Optional ByVal DataVersion As Integer = 0, _
                                       Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo

    ' Uses the base InsertInfo, not InsertInfoBulkCopy; arguments and the Integer result pass
    ' through unchanged.
    Return MyBase.InsertInfo(ds, con, trans, DataVersion, UserID)

  End Function


  ''' <summary>
  ''' データ更新処理
  ''' </summary>
  ''' <param name="ds">Daoデータ</param>
  ''' <param name="con">SqlConnection</param>
  ''' <param name="trans">SqlTransaction</param>
  ''' <param name="DataVersion">該当クラスのVersion</param>
  ''' <param name="UserID">更新者</param>
  Public Overrides Function UpdateInfo(ByVal ds As System.Data.DataSet, _
                                       Optional ByVal con As SqlConnection = Nothing, _
                                       Optional ByVal trans As SqlTransaction = Nothing, _
                                       Optional ByVal DataVersion As Integer = 0, _
                                       Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo

    ' Pass-through to the base UpdateInfo.
    Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)

  End Function


  ''' <summary>
  ''' 資産変動額推移削除
  ''' </summary>
  ''' <param name="JimushoID">事務所ID</param>
  ''' <param name="NaibuID">内部ID</param>
  Public Overloads Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
                             Optional ByVal con As SqlConnection = Nothing, _
                             Optional ByVal trans As SqlTransaction = Nothing, _
                             Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo

    Dim params As New Jalnorex.Ixvorio.Framework.DataAccess.DacBase.ParameterCollection

    Dim sql As String = ""

    ' One statement removes every row of the office, whatever its DaiKomokuID and ShoKomokuID.
    sql &= "DELETE FROM M_ZaiKessanshoChukiShoGenpon "
    sql &= "WHERE (JimushoID = @JimushoID) "

    '条件
    params.Add("@JimushoID", JimushoID)

    ' trans reaches ExecDelete only alongside a connection.
    If (con Is Nothing) Then
      Return ExecDelete(sql, params, DataVersion)
    Else
      Return ExecDelete(con, trans, sql, params, DataVersion)
    End If

  End Function

  ''' <summary>
  ''' 資産変動額推移削除
  ''' </summary>
  ''' <param name="JimushoID">事務所ID</param>
  ''' <param name="DaiKomokuID">大項目ID</param>
  ''' <param name="ShoKomokuID">小項目ID</param>
  Public Overloads Function DeleteInfo(ByVal JimushoID As String, ByVal DaiKomokuID As Integer, ByVal ShoKomokuID As Integer, _
                            Optional ByVal con As SqlConnection = Nothing, _
                            Optional ByVal trans As SqlTransaction = Nothing, _
                            Optional ByVal DataVersion As Integer = 0) As Integer

    Dim params As New Jalnorex.Ixvorio.Framework.DataAccess.DacBase.ParameterCollection

    Dim sql As String = ""

    sql &= "DELETE FROM M_ZaiKessanshoChukiShoGenpon "
    sql &= "WHERE (JimushoID = @JimushoID) "
    sql &= "AND "
    ' The parentheses let "AND " follow with no space: "(DaiKomokuID = @DaiKomokuID)AND " still
    ' parses, whereas "@DaiKomokuIDAND" would not split into two tokens.
    sql &= "(DaiKomokuID = @DaiKomokuID)"
    sql &= "AND "
    sql &= "(ShoKomokuID = @ShoKomokuID)"

    '条件
    params.Add("@JimushoID", JimushoID)
    ' The office and both item keys are bound, so only rows of that one DaiKomokuID and
    ' ShoKomokuID pair in the office are deleted.
    params.Add("@DaiKomokuID", DaiKomokuID)
    params.Add("@ShoKomokuID", ShoKomokuID)


    If (con Is Nothing) Then
      Return ExecDelete(sql, params, DataVersion)
    Else
      Return ExecDelete(con, trans, sql, params, DataVersion)
    End If

  End Function
End Class
