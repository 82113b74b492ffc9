' Reads, deletes and saves rows of the M_ZaiKbnNameInfo table, and each select returns its rows in
' a ZaiKbnNameInfoData instance. Every select and delete builds a parameterised SQL string, binds
' the office ID plus any narrower keys, and hands the text and parameters to the inherited
' ExecSelect or ExecDelete. Selects also pass GetZaiKbnNameInfoSet as the factory for the result
' DataSet. Inserts and updates hold no SQL here and pass the caller's DataSet straight to the base
' class. All public methods take an optional connection and transaction, and only a non-null
' connection routes that pair into the base call.
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Data.SqlTypes

Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase

Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' Only the members marked Implements are reachable through ZaiDacInterface: TypeDataSetId, the
''' two-argument SelectInfo and DeleteInfo, InsertInfo and UpdateInfo. The three-key overloads and
''' SelectInfoFwKbnNameID need a ZaiKbnNameInfoDac reference.
''' </summary>
Public Class ZaiKbnNameInfoDac
  Inherits ZaiDacBase
  Implements ZaiDacInterface

  ''' <summary>資産汎用区分名称マスタデータセットID</summary>
  Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
    Get
      ' Equals the class name of the DataSet that GetZaiKbnNameInfoSet creates; the value is a
      ' constant, so reading it runs no query.
      Return "ZaiKbnNameInfoData"
    End Get
  End Property

  ''' <summary>
  ''' 資産汎用区分名称マスタデータセットで返すSelect関数
  ''' </summary>
  ''' <param name="JimushoID">事務所ID</param>
  ''' <param name="NaibuID">内部ID</param>
  Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
    Optional ByVal con As SqlConnection = Nothing, _
    Optional ByVal trans As SqlTransaction = Nothing, _
    Optional ByVal DataVersion As Integer = 0) As DataSet Implements ZaiDacInterface.SelectInfo

    Dim params As New Jalnorex.Ixvorio.Framework.DataAccess.DacBase.ParameterCollection

    Dim sql As String = ""

    ' The filter names the office ID only, so the result is every name row of that office, or an
    ' empty set when it has none.
    sql &= "SELECT * "
    sql &= "FROM M_ZaiKbnNameInfo "
    sql &= "where JimushoID = @JimushoID "
    sql &= "ORDER BY "
    sql &= "JimushoID"


    '条件
    params.Add("@JimushoID", JimushoID)

    ' Without a connection the base overload gets neither connection nor transaction, so a trans
    ' passed on its own has no effect on this path.
    If (con Is Nothing) Then
      Return ExecSelect(sql, params, AddressOf GetZaiKbnNameInfoSet, DataVersion)
    Else
      Return ExecSelect(con, trans, sql, params, AddressOf GetZaiKbnNameInfoSet, DataVersion)
    End If
  End Function

  ''' <summary>
  ''' 資産汎用区分名称マスタデータセットで返すSelect関数
  ''' </summary>
  ''' <param name="JimushoID">事務所ID</param>
  Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal KbnNameID As Integer, ByVal KbnNameItemID As String, _
    Optional ByVal con As SqlConnection = Nothing, _
    Optional ByVal trans As SqlTransaction = Nothing, _
    Optional ByVal DataVersion As Integer = 0) As DataSet

    Dim params As New Jalnorex.Ixvorio.Framework.DataAccess.DacBase.ParameterCollection

    Dim sql As String = ""

    ' Narrowest lookup: for office "J1", KbnNameID 3 and item "A", only rows equal on all three
    ' keys come back. KbnNameID is bound from an Integer and KbnNameItemID from a String.
    sql &= "SELECT * "
    sql &= "FROM M_ZaiKbnNameInfo "
    sql &= "where JimushoID = @JimushoID "
    sql &= "AND "
    sql &= "KbnNameID = @KbnNameID "
    sql &= "AND "
    sql &= "KbnNameItemID = @KbnNameItemID "
    sql &= "ORDER BY "
    sql &= "JimushoID, "
    sql &= "KbnNameID,"
    sql &= "KbnNameItemID"

    '条件
    params.Add("@JimushoID", JimushoID)
    params.Add("@KbnNameID", KbnNameID)
    params.Add("@KbnNameItemID", KbnNameItemID)

    If (con Is Nothing) Then
      Return ExecSelect(sql, params, AddressOf GetZaiKbnNameInfoSet, DataVersion)
    Else
      Return ExecSelect(con, trans, sql, params, AddressOf GetZaiKbnNameInfoSet, DataVersion)
    End If
  End Function

  ''' <summary>
  ''' Sits between the two SelectInfo overloads in scope: it filters on office plus KbnNameID and
  ''' returns every KbnNameItemID under that name ID, e.g. all items of KbnNameID 3 in office "J1".
  ''' </summary>
  Public Overloads Function SelectInfoFwKbnNameID(ByVal JimushoID As String, ByVal KbnNameID As Integer, _
    Optional ByVal con As SqlConnection = Nothing, _
    Optional ByVal trans As SqlTransaction = Nothing, _
    Optional ByVal DataVersion As Integer = 0) As DataSet

    Dim params As New Jalnorex.Ixvorio.Framework.DataAccess.DacBase.ParameterCollection

    Dim sql As String = ""

    sql &= "SELECT * "
    sql &= "FROM M_ZaiKbnNameInfo "
    sql &= "where JimushoID = @JimushoID "
    sql &= "AND "
    sql &= "KbnNameID = @KbnNameID "
    sql &= "ORDER BY "
    sql &= "JimushoID, "
    sql &= "KbnNameID"

    '条件
    params.Add("@JimushoID", JimushoID)
    params.Add("@KbnNameID", KbnNameID)

    If (con Is Nothing) Then
      Return ExecSelect(sql, params, AddressOf GetZaiKbnNameInfoSet, DataVersion)
    Else
      Return ExecSelect(con, trans, sql, params, AddressOf GetZaiKbnNameInfoSet, DataVersion)
    End If
  End Function

  ''' <summary>
  ''' 資産汎用区分名称マスタデータセットで返すGetDataSet
  ''' </summary>
  Private Function GetZaiKbnNameInfoSet() As DataSet
    ' Reached only through the delegate the selects pass to ExecSelect; each call creates a fresh,
    ' empty ZaiKbnNameInfoData, so no two results share a DataSet.
    Dim ds As DataSet = New ZaiKbnNameInfoData
    ' String comparisons within the DataSet become case-sensitive, so its Select filters and
    ' unique constraints treat "ab" and "AB" as different values.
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

    ' Pure pass-through: the DataSet and every optional argument reach the base InsertInfo
    ' unchanged, and its Integer result is returned. An omitted UserID arrives there as an empty
    ' string.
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

    ' Same pass-through, this time to the base UpdateInfo.
    Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)

  End Function


  ''' <summary>
  ''' 資産汎用区分名称マスタ削除
  ''' </summary>
  ''' <param name="JimushoID">事務所ID</param>
  ''' <param name="NaibuID">内部ID</param>
  Public Overloads Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
                             Optional ByVal con As SqlConnection = Nothing, _
                             Optional ByVal trans As SqlTransaction = Nothing, _
                             Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo

    Dim params As New Jalnorex.Ixvorio.Framework.DataAccess.DacBase.ParameterCollection

    Dim sql As String = ""

    ' The WHERE clause names the office ID only, so one call removes every name row of that
    ' office, across all KbnNameID and item values.
    sql &= "DELETE FROM M_ZaiKbnNameInfo "
    sql &= "WHERE (JimushoID = @JimushoID) "

    '条件
    params.Add("@JimushoID", JimushoID)

    If (con Is Nothing) Then
      Return ExecDelete(sql, params, DataVersion)
    Else
      Return ExecDelete(con, trans, sql, params, DataVersion)
    End If

  End Function

  ''' <summary>
  ''' 資産汎用区分名称マスタ削除
  ''' </summary>
  ''' <param name="JimushoID">事務所ID</param>
  Public Overloads Function DeleteInfo(ByVal JimushoID As String, ByVal KbnNameID As Integer, ByVal KbnNameItemID As String, _
                            Optional ByVal con As SqlConnection = Nothing, _
                            Optional ByVal trans As SqlTransaction = Nothing, _
                            Optional ByVal DataVersion As Integer = 0) As Integer

    Dim params As New Jalnorex.Ixvorio.Framework.DataAccess.DacBase.ParameterCollection

    Dim sql As String = ""

    sql &= "DELETE FROM M_ZaiKbnNameInfo "
    sql &= "WHERE (JimushoID = @JimushoID) "
    sql &= "AND "
    ' The parentheses let "AND " follow with no space: the text reads "(KbnNameID = @KbnNameID)AND
    ' ", which SQL Server parses, whereas without them "@KbnNameIDAND" would become one token.
    sql &= "(KbnNameID = @KbnNameID)"
    sql &= "AND "
    sql &= "(KbnNameItemID = @KbnNameItemID)"

    '条件
    params.Add("@JimushoID", JimushoID)
    ' Binds the full key, so only rows equal on office, name ID and item ID are removed.
    params.Add("@KbnNameID", KbnNameID)
    params.Add("@KbnNameItemID", KbnNameItemID)

    If (con Is Nothing) Then
      Return ExecDelete(sql, params, DataVersion)
    Else
      Return ExecDelete(con, trans, sql, params, DataVersion)
    End If

  End Function
End Class
