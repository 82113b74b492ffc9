' Reads and deletes rows of M_ZaiTekiyoCodeGenpon either for a whole JimushoID or for one
' JimushoID and CodeTekiyoID pair, and passes DataSet inserts and updates to ZaiDacBase's
' InsertInfo and UpdateInfo. Both selects use the GetZaiTekiyoCodeGenponSet factory, so results
' arrive in a typed, case-sensitive ZaiTekiyoCodeGenponData. The interface overloads and the
' CodeTekiyoID overloads differ only in the type of their second argument, so that type decides
' how many rows are read or deleted. A transaction reaches the base only when a connection is
' passed too.
Option Explicit On

Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.DataAccess.Common
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase

Public Class ZaiTekiyoCodeGenponDac : Inherits Zai.Fw.DataAccess.ZaiDacBase : Implements Zai.Fw.DataAccess.ZaiDacInterface
#Region "定数定義"

  ''' <summary>
  ''' Equals the typed DataSet class built in GetZaiTekiyoCodeGenponSet.
  ''' </summary>
  Public ReadOnly Property TypeDataSetId() As String Implements Zai.Fw.DataAccess.ZaiDacInterface.TypeDataSetId
    Get
      Return "ZaiTekiyoCodeGenponData"
    End Get
  End Property
#End Region

#Region " Select"
#Region "主キーによるSELECT"
  Public Function SelectInfo(ByVal JimushoID As String, _
                        ByVal NaibuID As Integer, _
                        Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                        Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                        Optional ByVal DataVersion As Integer = 0) As DataSet _
                    Implements Zai.Fw.DataAccess.ZaiDacInterface.SelectInfo

    ' Only @JimushoID appears in the statement and in sqlParams, so all rows under that JimushoID
    ' come back.
    Dim sqlParams As New ParameterCollection
    Dim sql As String = ""
    ' Fragments end in spaces; the double space before the table name is ignored.
    sql += "SELECT * "
    sql += "FROM  M_ZaiTekiyoCodeGenpon "
    sql += "where JimushoID = @JimushoID "
    sql += "ORDER BY "
    sql += "JimushoID"
    sqlParams.Add("@JimushoID", JimushoID)
    ' Without con, trans is not forwarded, since this ExecSelect overload takes none.
    If con Is Nothing Then
      Return Me.ExecSelect(sql, sqlParams, _
                           AddressOf Me.GetZaiTekiyoCodeGenponSet, DataVersion)
    Else
      Return Me.ExecSelect(con, trans, sql, sqlParams, _
                           AddressOf Me.GetZaiTekiyoCodeGenponSet, DataVersion)
    End If
  End Function
#End Region

#Region "主キーによるSELECT"
  ''' <summary>
  ''' A String second argument binds here: SelectInfo("J1", "0") returns only code '0', while
  ''' SelectInfo("J1", 0) binds to the Integer overload above and returns every J1 row.
  ''' </summary>
  Public Function SelectInfo(ByVal JimushoID As String, _
                        ByVal CodeTekiyoID As String, _
                        Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                        Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                        Optional ByVal DataVersion As Integer = 0) As DataSet

    Dim sqlParams As New ParameterCollection
    Dim sql As String = ""
    sql += "SELECT * "
    sql += "FROM  M_ZaiTekiyoCodeGenpon "
    sql += "where JimushoID = @JimushoID "
    sql += "AND "
    sql += "CodeTekiyoID = @CodeTekiyoID "
    sql += "ORDER BY "
    sql += "JimushoID, "
    sql += "CodeTekiyoID"
    sqlParams.Add("@JimushoID", JimushoID)
    sqlParams.Add("@CodeTekiyoID", CodeTekiyoID)
    ' Same connection rule as the JimushoID-only select.
    If con Is Nothing Then
      Return Me.ExecSelect(sql, sqlParams, _
                           AddressOf Me.GetZaiTekiyoCodeGenponSet, DataVersion)
    Else
      Return Me.ExecSelect(con, trans, sql, sqlParams, _
                           AddressOf Me.GetZaiTekiyoCodeGenponSet, DataVersion)
    End If
  End Function
#End Region

  Private Function GetZaiTekiyoCodeGenponSet() As DataSet

    ' A new instance per call, so the two selects never fill one DataSet.
    Dim ds As New Zai.Fw.Data.ZaiTekiyoCodeGenponData
    'DataSet内の大文字、小文字を識別する目的でCaseSensitiveプロパティを設定している
    'SQLインジェクション対策に利用しているUCase関数の利用を想定した設定
    ds.CaseSensitive = True
    Return ds
  End Function

#End Region

#Region " Insert"
#Region "DataSet型によりINSERT"
  ''' <summary>
  ''' DataSetに含まれる行をINSERT
  ''' </summary>
  ''' <param name="ds">挿入する行を含むデータセット</param>
  ''' <param name="con">任意: 既存のコネクション</param>
  ''' <param name="trans">任意: 既存のトランザクション</param>
  ''' <returns>影響を受けた行数</returns>
  Public Overrides Function InsertInfo(ByVal ds As System.Data.DataSet, _
                              Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
                              Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
                              Optional ByVal DataVersion As Integer = 0, _
                              Optional ByVal UserID As String = "") As Integer _
                              Implements Zai.Fw.DataAccess.ZaiDacInterface.InsertInfo

      ' Forwards all five arguments unchanged to the base InsertInfo.
      Return MyBase.InsertInfo(ds, con, trans, DataVersion, UserID)
  End Function

#End Region

#End Region

#Region " Update"
#Region "DataSet型によりUPDATE"
  ''' <summary>
  ''' DataSetに含まれる行をUPDATE
  ''' </summary>
  ''' <param name="ds">更新する行を含むデータセット</param>
  ''' <param name="con">任意: 既存のコネクション</param>
  ''' <param name="trans">任意: 既存のトランザクション</param>
  ''' <returns>影響を受けた行数</returns>
  Public Overrides Function UpdateInfo(ByVal ds As System.Data.DataSet, _
                        Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
                        Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
                        Optional ByVal DataVersion As Integer = 0, _
                        Optional ByVal UserID As String = "") As Integer _
                        Implements Zai.Fw.DataAccess.ZaiDacInterface.UpdateInfo

    ' Forwards all five arguments unchanged to the base UpdateInfo.
    Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
  End Function
#End Region

#End Region

#Region " Delete"
  ''' <summary>
  ''' 主キーを指定してDELETE
  ''' </summary>
  ''' <param name="JimushoID">削除する行のカラム値</param>
  ''' <param name="con">任意: 既存のコネクション</param>
  ''' <param name="trans">任意: 既存のトランザクション</param>
  ''' <returns>影響を受けた行数</returns>
  Public Function DeleteInfo(ByVal JimushoID As String, _
                    ByVal NaibuID As Integer, _
                    Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                    Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                    Optional ByVal DataVersion As Integer = 0) As Integer _
                    Implements Zai.Fw.DataAccess.ZaiDacInterface.DeleteInfo
    ' Interface delete: the statement and sqlParams hold JimushoID only, so it removes every row
    ' under that JimushoID, and DeleteInfo("J1", 0) clears all J1 codes.
    Dim sqlParams As New ParameterCollection
    Dim sql As String = ""
    sql += "DELETE FROM  M_ZaiTekiyoCodeGenpon "
    sql += "WHERE (JimushoID = @JimushoID) "
    sqlParams.Add("@JimushoID", JimushoID)
    ' Trans is used only together with con.
    If con Is Nothing Then
      Return Me.ExecDelete(sql, sqlParams, DataVersion)
    Else
      Return Me.ExecDelete(con, trans, sql, sqlParams, DataVersion)
    End If
  End Function

  ''' <summary>
  ''' 主キーを指定してDELETE
  ''' </summary>
  ''' <param name="JimushoID">削除する行のカラム値</param>
  ''' <param name="con">任意: 既存のコネクション</param>
  ''' <param name="trans">任意: 既存のトランザクション</param>
  ''' <returns>影響を受けた行数</returns>
  Public Function DeleteInfo(ByVal JimushoID As String, _
                    ByVal CodeTekiyoID As String, _
                    Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                    Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                    Optional ByVal DataVersion As Integer = 0) As Integer
    ' With a String second argument this overload runs instead: DeleteInfo("J1", "0") removes only
    ' code '0'. Passing an Integer by mistake widens the delete to every J1 row.
    Dim sqlParams As New ParameterCollection
    Dim sql As String = ""
    sql += "DELETE FROM  M_ZaiTekiyoCodeGenpon "
    sql += "WHERE (JimushoID = @JimushoID) "
    sql += "AND "
    ' The last condition closes the statement, so it needs no trailing space.
    sql += "(CodeTekiyoID = @CodeTekiyoID)"
    sqlParams.Add("@JimushoID", JimushoID)
    sqlParams.Add("@CodeTekiyoID", CodeTekiyoID)
    ' Same connection rule as above.
    If con Is Nothing Then
      Return Me.ExecDelete(sql, sqlParams, DataVersion)
    Else
      Return Me.ExecDelete(con, trans, sql, sqlParams, DataVersion)
    End If
  End Function
#End Region

End Class
