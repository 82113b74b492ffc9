' Reads and deletes rows of M_ZaiShzErrCheckTsukibetsuJokyo either by JimushoID and NaibuID or by
' those plus KiKbn and Tsukisu, and passes DataSet inserts and updates to ZaiDacBase's InsertInfo
' and UpdateInfo. Both select overloads give ExecSelect the same factory, so either returns a
' typed ZaiShzErrCheckTsukibetsuJokyoData. The two-key members implement ZaiDacInterface; the
' four-key overloads are reached only through the class itself. In every SQL-building method the
' caller's transaction reaches the base only when a connection is passed as well.
Option Explicit On

Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.DataAccess.Common
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase

Public Class ZaiShzErrCheckTsukibetsuJokyoDac : Inherits Zai.Fw.DataAccess.ZaiDacBase : Implements Zai.Fw.DataAccess.ZaiDacInterface
#Region "定数定義"

  ''' <summary>
  ''' Must match the typed DataSet created in GetZaiShzErrCheckTsukibetsuJokyoSet.
  ''' </summary>
  Public ReadOnly Property TypeDataSetId() As String Implements Zai.Fw.DataAccess.ZaiDacInterface.TypeDataSetId
    Get
      Return "ZaiShzErrCheckTsukibetsuJokyoData"
    End Get
  End Property
#End Region

#Region " Select"
#Region "主キーによるSELECT"
  ''' <summary>
  ''' Returns every row under the JimushoID and NaibuID pair, across all KiKbn and Tsukisu values.
  ''' </summary>
  Public Function SelectInfo(ByVal JimushoID As String, _
                        ByVal NaibuID As Integer, _
                        Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                        Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                        Optional ByVal DataVersion As Integer = 0) As DataSet _
                    Implements Zai.Fw.DataAccess.ZaiDacInterface.SelectInfo

    Dim sqlParams As New ParameterCollection
    Dim sql As String = ""
    sql += "SELECT * "
    ' The double space before the table name is ignored by SQL Server; each fragment's trailing
    ' space keeps tokens apart after joining.
    sql += "FROM  M_ZaiShzErrCheckTsukibetsuJokyo "
    sql += "where JimushoID = @JimushoID "
    sql += "AND "
    sql += "NaibuID = @NaibuID "
    sql += "ORDER BY "
    sql += "JimushoID, "
    sql += "NaibuID"
    sqlParams.Add("@JimushoID", JimushoID)
    sqlParams.Add("@NaibuID", NaibuID)
    ' Without con, trans is not passed on, since this ExecSelect overload takes none.
    If con Is Nothing Then
      Return Me.ExecSelect(sql, sqlParams, _
                           AddressOf Me.GetZaiShzErrCheckTsukibetsuJokyoSet, DataVersion)
    Else
      Return Me.ExecSelect(con, trans, sql, sqlParams, _
                           AddressOf Me.GetZaiShzErrCheckTsukibetsuJokyoSet, DataVersion)
    End If
  End Function
#End Region
#Region "主キーによるSELECT"
  ''' <summary>
  ''' Chosen when a String and an Integer follow NaibuID: SelectInfo(j, 1, "2", 3) lands here, while
  ''' SelectInfo(j, 1, con) resolves to the two-key version.
  ''' </summary>
  Public Function SelectInfo(ByVal JimushoID As String, _
                        ByVal NaibuID As Integer, _
                        ByVal KiKbn As String, _
                        ByVal Tsukisu As Integer, _
                        Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                        Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                        Optional ByVal DataVersion As Integer = 0) As DataSet

    Dim sqlParams As New ParameterCollection
    Dim sql As String = ""
    sql += "SELECT * "
    sql += "FROM  M_ZaiShzErrCheckTsukibetsuJokyo "
    sql += "where JimushoID = @JimushoID "
    sql += "AND "
    sql += "NaibuID = @NaibuID "
    sql += "AND "
    ' KiKbn is compared as a string and Tsukisu as an integer, matching the parameter types added
    ' below.
    sql += "KiKbn = @KiKbn "
    sql += "AND "
    sql += "Tsukisu = @Tsukisu "
    sql += "ORDER BY "
    sql += "JimushoID, "
    sql += "NaibuID, "
    sql += "KiKbn, "
    sql += "Tsukisu"
    sqlParams.Add("@JimushoID", JimushoID)
    sqlParams.Add("@NaibuID", NaibuID)
    sqlParams.Add("@KiKbn", KiKbn)
    sqlParams.Add("@Tsukisu", Tsukisu)
    ' Connection rule as above: a transaction without its connection is not used.
    If con Is Nothing Then
      Return Me.ExecSelect(sql, sqlParams, _
                           AddressOf Me.GetZaiShzErrCheckTsukibetsuJokyoSet, DataVersion)
    Else
      Return Me.ExecSelect(con, trans, sql, sqlParams, _
                           AddressOf Me.GetZaiShzErrCheckTsukibetsuJokyoSet, DataVersion)
    End If
  End Function
#End Region

  ''' <summary>
  ''' Single factory for both selects; each call builds a new DataSet, so results from separate
  ''' queries never share one instance.
  ''' </summary>
  Private Function GetZaiShzErrCheckTsukibetsuJokyoSet() As DataSet

    Dim ds As New Zai.Fw.Data.ZaiShzErrCheckTsukibetsuJokyoData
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

      ' Forwards all arguments unchanged; the Implements clause routes interface calls to the same
      ' base InsertInfo.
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

    ' Passes through unchanged to the base UpdateInfo.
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
    ' Interface delete: removes every row under the JimushoID and NaibuID pair, for example rows
    ' with KiKbn '1', Tsukisu 1 and KiKbn '1', Tsukisu 2 alike.
    Dim sqlParams As New ParameterCollection
    Dim sql As String = ""
    sql += "DELETE FROM  M_ZaiShzErrCheckTsukibetsuJokyo "
    sql += "WHERE (JimushoID = @JimushoID) "
    sql += "AND "
    sql += "(NaibuID = @NaibuID)"
    sqlParams.Add("@JimushoID", JimushoID)
    sqlParams.Add("@NaibuID", NaibuID)
    ' As in the selects, trans is dropped when con is Nothing.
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
                    ByVal KiKbn As String, _
                    ByVal Tsukisu As Integer, _
                    Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                    Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                    Optional ByVal DataVersion As Integer = 0) As Integer
    ' Four-key delete: with the rows above, DeleteInfo(j, n, "1", 2) removes only the Tsukisu 2
    ' row.
    Dim sqlParams As New ParameterCollection
    Dim sql As String = ""
    sql += "DELETE FROM  M_ZaiShzErrCheckTsukibetsuJokyo "
    sql += "WHERE (JimushoID = @JimushoID) "
    sql += "AND "
    sql += "(NaibuID = @NaibuID) "
    sql += "AND "
    sql += "(KiKbn = @KiKbn) "
    sql += "AND "
    ' The last condition has no trailing space because nothing follows it in the statement.
    sql += "(Tsukisu = @Tsukisu)"
    sqlParams.Add("@JimushoID", JimushoID)
    sqlParams.Add("@NaibuID", NaibuID)
    sqlParams.Add("@KiKbn", KiKbn)
    sqlParams.Add("@Tsukisu", Tsukisu)
    ' Same rule: the transaction goes along only with a supplied connection.
    If con Is Nothing Then
      Return Me.ExecDelete(sql, sqlParams, DataVersion)
    Else
      Return Me.ExecDelete(con, trans, sql, sqlParams, DataVersion)
    End If
  End Function
#End Region

End Class
