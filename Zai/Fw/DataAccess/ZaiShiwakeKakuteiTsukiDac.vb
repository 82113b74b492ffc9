' Reads and deletes rows of M_ZaiShiwakeKakuteiTsuki by JimushoID and NaibuID, and hands inserts
' and updates of a filled DataSet straight to ZaiDacBase. Each query concatenates its SQL text,
' carries the key values as named parameters, and for reads passes GetZaiShiwakeKakuteiTsukiSet as
' a factory so ExecSelect fills a typed ZaiShiwakeKakuteiTsukiData. Every method that builds SQL
' picks a base overload by whether a connection was given. With con, the caller's connection and
' transaction go along; without it, no transaction is passed at all.
Option Explicit On

Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.DataAccess.Common
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase

Public Class ZaiShiwakeKakuteiTsukiDac : Inherits Zai.Fw.DataAccess.ZaiDacBase : Implements Zai.Fw.DataAccess.ZaiDacInterface
#Region "定数定義"

  ''' <summary>
  ''' Equals the class name of the typed DataSet that GetZaiShiwakeKakuteiTsukiSet creates, so
  ''' renaming either means changing both.
  ''' </summary>
  Public ReadOnly Property TypeDataSetId() As String Implements Zai.Fw.DataAccess.ZaiDacInterface.TypeDataSetId
    Get
      Return "ZaiShiwakeKakuteiTsukiData"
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

    ' Values travel in sqlParams, not in the SQL text; each name added below must match a
    ' placeholder in the statement character for character.
    Dim sqlParams As New ParameterCollection
    Dim sql As String = ""
    ' Every fragment ends in a space so the pieces join cleanly into '... NaibuID = @NaibuID ORDER
    ' BY JimushoID, NaibuID'; dropping one would fuse tokens such as '@NaibuIDORDER'.
    sql += "SELECT * "
    sql += "FROM M_ZaiShiwakeKakuteiTsuki "
    sql += "where JimushoID = @JimushoID "
    sql += "AND "
    sql += "NaibuID = @NaibuID "
    sql += "ORDER BY "
    sql += "JimushoID, "
    sql += "NaibuID"
    sqlParams.Add("@JimushoID", JimushoID)
    sqlParams.Add("@NaibuID", NaibuID)
    ' A trans passed without con is dropped here, because the connection-less ExecSelect overload
    ' takes no transaction.
    If con Is Nothing Then
      Return Me.ExecSelect(sql, sqlParams, _
                           AddressOf Me.GetZaiShiwakeKakuteiTsukiSet, DataVersion)
    Else
      Return Me.ExecSelect(con, trans, sql, sqlParams, _
                           AddressOf Me.GetZaiShiwakeKakuteiTsukiSet, DataVersion)
    End If
  End Function
#End Region


  Private Function GetZaiShiwakeKakuteiTsukiSet() As DataSet

    ' A new instance is built on each call, so separate selects never share one DataSet.
    Dim ds As New Zai.Fw.Data.ZaiShiwakeKakuteiTsukiData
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

      ' Forwards all five arguments unchanged; the Implements clause makes calls through
      ' ZaiDacInterface reach the same base logic.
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

    ' Passes every argument through unchanged to the base UpdateInfo, mirroring InsertInfo.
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
    Dim sqlParams As New ParameterCollection
    Dim sql As String = ""
    ' Deletes every row matching both keys; the return value is the count ExecDelete reports.
    sql += "DELETE FROM M_ZaiShiwakeKakuteiTsuki "
    sql += "WHERE (JimushoID = @JimushoID) "
    sql += "AND "
    sql += "(NaibuID = @NaibuID)"
    sqlParams.Add("@JimushoID", JimushoID)
    sqlParams.Add("@NaibuID", NaibuID)
    ' Same connection rule as SelectInfo: without con, any trans is left out.
    If con Is Nothing Then
      Return Me.ExecDelete(sql, sqlParams, DataVersion)
    Else
      Return Me.ExecDelete(con, trans, sql, sqlParams, DataVersion)
    End If
  End Function
#End Region

End Class
