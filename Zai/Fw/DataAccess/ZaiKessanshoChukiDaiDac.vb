' Reads, saves and deletes rows of M_ZaiKessanshoChukiDai keyed by office ID and NaibuID,
' optionally narrowed to one DaiKomokuID, and returns select results in a ZaiKessanshoChukiDaiData
' instance. Selects and deletes build parameterised SQL and pass it, with the bound keys, to the
' inherited ExecSelect or ExecDelete. Selects also pass GetZaiKessanshoChukiDaiSet as the result
' factory. Inserts go to the base InsertInfoBulkCopy rather than the base InsertInfo, and updates
' go to the base UpdateInfo. A connection argument, when given, carries the caller's transaction
' into the base call.
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Data.SqlTypes

Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase

Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>DQ01060:資産変動額推移</summary>
''' <remarks>
''' 作成日: 2010/10/22
''' </remarks>
<ClassVersionAttribute("11.0.0")> _
Public Class ZaiKessanshoChukiDaiDac
  Inherits ZaiDacBase
  Implements ZaiDacInterface

  ''' <summary>資産変動額推移データセットID</summary>
  Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
    Get
      ' Equals the class name of the DataSet built by GetZaiKessanshoChukiDaiSet.
      Return "ZaiKessanshoChukiDaiData"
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

    sql &= "SELECT * "
    sql &= "FROM M_ZaiKessanshoChukiDai "
    ' Rows are scoped by office and NaibuID together, so this returns every DaiKomokuID row under
    ' one NaibuID, or none.
    sql &= "where JimushoID = @JimushoID "
    sql &= "AND "
    sql &= "NaibuID = @NaibuID "
    sql &= "ORDER BY "
    sql &= "JimushoID, "
    sql &= "NaibuID"

    '条件
    params.Add("@JimushoID", JimushoID)
    params.Add("@NaibuID", NaibuID)

    ' Without a connection neither connection nor transaction reaches ExecSelect; with one, both
    ' are handed on as given.
    If (con Is Nothing) Then
      Return ExecSelect(sql, params, AddressOf GetZaiKessanshoChukiDaiSet, DataVersion)
    Else
      Return ExecSelect(con, trans, sql, params, AddressOf GetZaiKessanshoChukiDaiSet, DataVersion)
    End If
  End Function

  ''' <summary>
  ''' 資産変動額推移データセットで返すSelect関数
  ''' </summary>
  ''' <param name="JimushoID">事務所ID</param>
  ''' <param name="NaibuID">内部ID</param>
  Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal DaiKomokuID As Integer, _
    Optional ByVal con As SqlConnection = Nothing, _
    Optional ByVal trans As SqlTransaction = Nothing, _
    Optional ByVal DataVersion As Integer = 0) As DataSet

    Dim params As New Jalnorex.Ixvorio.Framework.DataAccess.DacBase.ParameterCollection

    Dim sql As String = ""

    ' Argument order matters: ZaiKessanshoChukiShoGenponDac has a SelectInfo of the same (String,
    ' Integer, Integer) shape whose integers mean DaiKomokuID and ShoKomokuID. A call copied
    ' between the two classes therefore compiles but filters different columns.
    sql &= "SELECT * "
    sql &= "FROM M_ZaiKessanshoChukiDai "
    sql &= "where JimushoID = @JimushoID "
    sql &= "AND "
    sql &= "NaibuID = @NaibuID "
    sql &= "AND "
    sql &= "DaiKomokuID = @DaiKomokuID "
    sql &= "ORDER BY "
    sql &= "JimushoID, "
    sql &= "NaibuID, "
    sql &= "DaiKomokuID"

    '条件
    params.Add("@JimushoID", JimushoID)
    ' Example: office "J1", NaibuID 5 and DaiKomokuID 2 return only the rows with exactly those
    ' three values.
    params.Add("@NaibuID", NaibuID)
    params.Add("@DaiKomokuID", DaiKomokuID)

    If (con Is Nothing) Then
      Return ExecSelect(sql, params, AddressOf GetZaiKessanshoChukiDaiSet, DataVersion)
    Else
      Return ExecSelect(con, trans, sql, params, AddressOf GetZaiKessanshoChukiDaiSet, DataVersion)
    End If
  End Function

  ''' <summary>
  ''' 資産変動額推移データセットで返すGetDataSet
  ''' </summary>
  Private Function GetZaiKessanshoChukiDaiSet() As DataSet
    ' Reached only through the delegate handed to ExecSelect; a new, empty
    ' ZaiKessanshoChukiDaiData is made on each call.
    Dim ds As DataSet = New ZaiKessanshoChukiDaiData
    ' Makes string comparison inside the DataSet case-sensitive, so its filters and constraints
    ' tell "ab" from "AB".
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

    ' Inserts use the base InsertInfoBulkCopy, not InsertInfo. All five arguments pass unchanged
    ' and its Integer result is returned.
    Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)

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

    ' Updates, unlike inserts, use the ordinary base UpdateInfo as a pure pass-through.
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

    ' Removes every DaiKomokuID row of one office and NaibuID in a single statement.
    sql &= "DELETE FROM M_ZaiKessanshoChukiDai "
    sql &= "WHERE (JimushoID = @JimushoID) "
    sql &= "AND "
    sql &= "(NaibuID = @NaibuID)"

    '条件
    params.Add("@JimushoID", JimushoID)
    params.Add("@NaibuID", NaibuID)

    ' trans reaches ExecDelete only when a connection is also given.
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
  ''' <param name="NaibuID">内部ID</param>
  Public Overloads Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal DaiKomokuID As Integer, _
                            Optional ByVal con As SqlConnection = Nothing, _
                            Optional ByVal trans As SqlTransaction = Nothing, _
                            Optional ByVal DataVersion As Integer = 0) As Integer

    Dim params As New Jalnorex.Ixvorio.Framework.DataAccess.DacBase.ParameterCollection

    Dim sql As String = ""

    sql &= "DELETE FROM M_ZaiKessanshoChukiDai "
    sql &= "WHERE (JimushoID = @JimushoID) "
    sql &= "AND "
    ' The closing parenthesis lets "AND " follow without a space: "(NaibuID = @NaibuID)AND " still
    ' parses, whereas an unparenthesised "@NaibuIDAND" would read as one token.
    sql &= "(NaibuID = @NaibuID)"
    sql &= "AND "
    sql &= "(DaiKomokuID = @DaiKomokuID)"

    '条件
    params.Add("@JimushoID", JimushoID)
    ' Binds all three keys, so only the rows of one DaiKomokuID under that office and NaibuID are
    ' deleted.
    params.Add("@NaibuID", NaibuID)
    params.Add("@DaiKomokuID", DaiKomokuID)

    If (con Is Nothing) Then
      Return ExecDelete(sql, params, DataVersion)
    Else
      Return ExecDelete(con, trans, sql, params, DataVersion)
    End If

  End Function
End Class
