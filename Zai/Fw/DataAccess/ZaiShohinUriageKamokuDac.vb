' Reads and deletes rows of M_ZaiShohinUriageKamoku at two key depths, either JimushoID with
' NaibuID or those plus ShohinUriageKamokuNaibuID, and passes DataSet inserts and updates to
' ZaiDacBase. Both select overloads feed ExecSelect the same factory, so either one returns a
' typed ZaiShohinUriageKamokuData with case-sensitive comparisons. Inserts go through the base's
' InsertInfoBulkCopy rather than InsertInfo. Each SQL-building method passes the caller's
' connection and transaction to the base only when a connection is supplied; otherwise neither is
' passed.
Option Explicit On

Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.DataAccess.Common
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersion("11.0.0")>
Public Class ZaiShohinUriageKamokuDac : Inherits Zai.Fw.DataAccess.ZaiDacBase : Implements Zai.Fw.DataAccess.ZaiDacInterface
#Region "定数定義"

  ''' <summary>
  ''' Matches the typed DataSet class built in GetZaiShohinUriageKamokuSet; keep the two names in
  ''' step.
  ''' </summary>
  Public ReadOnly Property TypeDataSetId() As String Implements Zai.Fw.DataAccess.ZaiDacInterface.TypeDataSetId
    Get
      Return "ZaiShohinUriageKamokuData"
    End Get
  End Property
#End Region

#Region " Select"
#Region "主キーによるSELECT"
  ''' <summary>
  ''' Two-key select that ZaiDacInterface binds to; it returns every row under the JimushoID and
  ''' NaibuID pair, whatever their ShohinUriageKamokuNaibuID.
  ''' </summary>
  Public Function SelectInfo(ByVal JimushoID As String, _
                        ByVal NaibuID As Integer, _
                        Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                        Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                        Optional ByVal DataVersion As Integer = 0) As DataSet _
                Implements Zai.Fw.DataAccess.ZaiDacInterface.SelectInfo

    Dim sqlParams As New ParameterCollection
    Dim sql As String = ""
    ' Trailing spaces on each fragment keep keywords apart once joined, giving '...@NaibuID ORDER
    ' BY...'.
    sql += "SELECT * "
    sql += "FROM M_ZaiShohinUriageKamoku "
    sql += "where JimushoID = @JimushoID "
    sql += "AND "
    sql += "NaibuID = @NaibuID "
    sql += "ORDER BY "
    sql += "JimushoID, "
    sql += "NaibuID"
    sqlParams.Add("@JimushoID", JimushoID)
    sqlParams.Add("@NaibuID", NaibuID)
    ' Without con, trans is not forwarded, since this ExecSelect overload has no transaction
    ' parameter.
    If con Is Nothing Then
      Return Me.ExecSelect(sql, sqlParams, _
                           AddressOf Me.GetZaiShohinUriageKamokuSet, DataVersion)
    Else
      Return Me.ExecSelect(con, trans, sql, sqlParams, _
                           AddressOf Me.GetZaiShohinUriageKamokuSet, DataVersion)
    End If
  End Function
#End Region

#Region "主キーによるSELECT"
  ''' <summary>
  ''' Chosen by an Integer third argument: SelectInfo(j, 5, 2) reaches here, while SelectInfo(j, 5,
  ''' con) binds to the two-key version because a SqlConnection cannot fill
  ''' ShohinUriageKamokuNaibuID. It is not part of ZaiDacInterface, so callers need the concrete
  ''' class.
  ''' </summary>
  Public Function SelectInfo(ByVal JimushoID As String, _
                        ByVal NaibuID As Integer, _
                        ByVal ShohinUriageKamokuNaibuID As Integer, _
                        Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                        Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                        Optional ByVal DataVersion As Integer = 0) As DataSet

    Dim sqlParams As New ParameterCollection
    Dim sql As String = ""
    sql += "SELECT * "
    sql += "FROM M_ZaiShohinUriageKamoku "
    sql += "where JimushoID = @JimushoID "
    sql += "AND "
    sql += "NaibuID = @NaibuID "
    sql += "AND "
      sql += "ShohinUriageKamokuNaibuID = @ShohinUriageKamokuNaibuID "
    sql += "ORDER BY "
    sql += "JimushoID, "
    sql += "NaibuID, "
      sql += "ShohinUriageKamokuNaibuID"
    sqlParams.Add("@JimushoID", JimushoID)
    sqlParams.Add("@NaibuID", NaibuID)
      ' Three parameters for three placeholders; a name that differs here from the SQL leaves its
      ' placeholder unmatched.
      sqlParams.Add("@ShohinUriageKamokuNaibuID", ShohinUriageKamokuNaibuID)
      If con Is Nothing Then
          Return Me.ExecSelect(sql, sqlParams, _
                               AddressOf Me.GetZaiShohinUriageKamokuSet, DataVersion)
      Else
          Return Me.ExecSelect(con, trans, sql, sqlParams, _
                               AddressOf Me.GetZaiShohinUriageKamokuSet, DataVersion)
      End If
  End Function
#End Region

  ''' <summary>
  ''' Factory passed to every ExecSelect call in this class; it returns a fresh DataSet each time,
  ''' so results from separate selects never share an instance.
  ''' </summary>
  Private Function GetZaiShohinUriageKamokuSet() As DataSet

    Dim ds As New ZaiShohinUriageKamokuData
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
  Public Overrides Function InsertInfo(ByVal ds As DataSet, _
                                       Optional ByVal con As SqlConnection = Nothing, _
                                       Optional ByVal trans As SqlTransaction = Nothing, _
                                       Optional ByVal DataVersion As Integer = 0, _
                                       Optional ByVal UserID As String = "") As Integer _
                                       Implements Zai.Fw.DataAccess.ZaiDacInterface.InsertInfo

      ' Unlike UpdateInfo, inserts go through the base's InsertInfoBulkCopy; the connection,
      ' transaction, DataVersion and UserID are forwarded unchanged.
      Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)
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

    ' Forwards every argument unchanged to the base UpdateInfo.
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
    ' Interface delete by two keys: it removes every row under the pair, so rows (J, 5, 1) and (J,
    ' 5, 2) both go.
    Dim sqlParams As New ParameterCollection
    Dim sql As String = ""
    sql += "DELETE FROM M_ZaiShohinUriageKamoku "
    sql += "WHERE (JimushoID = @JimushoID) "
    sql += "AND "
    sql += "(NaibuID = @NaibuID)"
    sqlParams.Add("@JimushoID", JimushoID)
    sqlParams.Add("@NaibuID", NaibuID)
    ' With con Nothing, any trans is ignored, as in the selects.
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
                        ByVal NaibuID As Integer, _
                        ByVal ShohinUriageKamokuNaibuID As Integer, _
                        Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                        Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                        Optional ByVal DataVersion As Integer = 0) As Integer
    ' Three-key delete: for the rows above, DeleteInfo(J, 5, 2) removes only (J, 5, 2). Overload
    ' choice follows the type of the third argument, as in SelectInfo.
    Dim sqlParams As New ParameterCollection
    Dim sql As String = ""
    sql += "DELETE FROM M_ZaiShohinUriageKamoku "
    sql += "WHERE (JimushoID = @JimushoID) "
    sql += "AND "
    sql += "(NaibuID = @NaibuID) "
    sql += "AND "
      ' The trailing space after the last condition is harmless at the end of the statement.
      sql += "(ShohinUriageKamokuNaibuID = @ShohinUriageKamokuNaibuID) "
    sqlParams.Add("@JimushoID", JimushoID)
    sqlParams.Add("@NaibuID", NaibuID)
    sqlParams.Add("@ShohinUriageKamokuNaibuID", ShohinUriageKamokuNaibuID)
    ' Same connection rule: trans reaches the base only together with con.
    If con Is Nothing Then
      Return Me.ExecDelete(sql, sqlParams, DataVersion)
    Else
      Return Me.ExecDelete(con, trans, sql, sqlParams, DataVersion)
    End If
  End Function
#End Region

End Class
