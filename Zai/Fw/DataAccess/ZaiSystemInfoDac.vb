' Reads and deletes rows of M_ZaiSystemInfo, where both SQL statements filter on JimushoID alone,
' and passes DataSet inserts and updates through to ZaiDacBase unchanged. SelectInfo hands
' ExecSelect the GetZaiSystemInfoSet factory so results arrive in a typed, case-sensitive
' ZaiSystemInfoData. In both SQL-building methods the caller's transaction reaches the base only
' when a connection is passed too.
Option Explicit On

Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.DataAccess.Common
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase

Public Class ZaiSystemInfoDac : Inherits Zai.Fw.DataAccess.ZaiDacBase : Implements Zai.Fw.DataAccess.ZaiDacInterface
#Region "定数定義"

  ''' <summary>
  ''' Equal to the typed DataSet class created in GetZaiSystemInfoSet; rename both together.
  ''' </summary>
  Public ReadOnly Property TypeDataSetId() As String Implements Zai.Fw.DataAccess.ZaiDacInterface.TypeDataSetId
    Get
      Return "ZaiSystemInfoData"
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

    ' Only @JimushoID is placed in the statement and in sqlParams, so every row under that
    ' JimushoID is returned.
    Dim sqlParams As New ParameterCollection
    Dim sql As String = ""
    ' Fragments end in spaces so the joined text reads '... JimushoID = @JimushoID ORDER BY
    ' JimushoID'.
    sql += "SELECT * "
    sql += "FROM M_ZaiSystemInfo "
    sql += "where JimushoID = @JimushoID "
    sql += "ORDER BY "
    sql += "JimushoID"
    sqlParams.Add("@JimushoID", JimushoID)
    ' Without con, any trans is left out, because this ExecSelect overload takes no transaction.
    If con Is Nothing Then
      Return Me.ExecSelect(sql, sqlParams, _
                           AddressOf Me.GetZaiSystemInfoSet, DataVersion)
    Else
      Return Me.ExecSelect(con, trans, sql, sqlParams, _
                           AddressOf Me.GetZaiSystemInfoSet, DataVersion)
    End If
  End Function
#End Region

  Private Function GetZaiSystemInfoSet() As DataSet

    ' A new instance per call, so two selects never fill the same DataSet.
    Dim ds As New Zai.Fw.Data.ZaiSystemInfoData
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
    ' The WHERE holds JimushoID only, so the delete removes every row under that JimushoID; the
    ' return value is ExecDelete's count.
    Dim sqlParams As New ParameterCollection
    Dim sql As String = ""
    sql += "DELETE FROM M_ZaiSystemInfo "
    sql += "WHERE (JimushoID = @JimushoID) "
    sqlParams.Add("@JimushoID", JimushoID)
    ' Same connection rule as SelectInfo: a transaction is used only alongside con.
    If con Is Nothing Then
      Return Me.ExecDelete(sql, sqlParams, DataVersion)
    Else
      Return Me.ExecDelete(con, trans, sql, sqlParams, DataVersion)
    End If
  End Function
#End Region

End Class
