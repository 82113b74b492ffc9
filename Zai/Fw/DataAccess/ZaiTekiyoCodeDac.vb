' Reads and deletes rows of M_ZaiTekiyoCode, keyed by JimushoID and NaibuID and narrowed either by
' CodeTekiyoID or, through the secondary-key query, by Furigana; inserts and updates of a filled
' DataSet pass to ZaiDacBase. All three selects share the GetZaiTekiyoCodeSet factory, so each
' returns a typed, case-sensitive ZaiTekiyoCodeData. Inserts use the base's InsertInfoBulkCopy,
' updates its UpdateInfo. Every SQL-building method forwards the caller's transaction only when a
' connection is given as well.
Option Explicit On

Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.DataAccess.Common
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersion("11.0.0")>
Public Class ZaiTekiyoCodeDac : Inherits Zai.Fw.DataAccess.ZaiDacBase : Implements Zai.Fw.DataAccess.ZaiDacInterface
#Region "定数定義"

  ''' <summary>
  ''' Names the typed DataSet class that GetZaiTekiyoCodeSet builds; keep the two in step.
  ''' </summary>
  Public ReadOnly Property TypeDataSetId() As String Implements Zai.Fw.DataAccess.ZaiDacInterface.TypeDataSetId
    Get
      Return "ZaiTekiyoCodeData"
    End Get
  End Property
#End Region

#Region " Select"
#Region "主キーによるSELECT"
  ''' <summary>
  ''' Interface select: returns every row under the JimushoID and NaibuID pair, whatever its
  ''' CodeTekiyoID.
  ''' </summary>
  Public Function SelectInfo(ByVal JimushoID As String, _
                        ByVal NaibuID As Integer, _
                        Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                        Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                        Optional ByVal DataVersion As Integer = 0) As DataSet _
                Implements Zai.Fw.DataAccess.ZaiDacInterface.SelectInfo

    Dim sqlParams As New ParameterCollection
    Dim sql As String = ""
    ' Each fragment ends in a space so joined keywords stay apart.
    sql += "SELECT * "
    sql += "FROM M_ZaiTekiyoCode "
    sql += "where JimushoID = @JimushoID "
    sql += "AND "
    sql += "NaibuID = @NaibuID "
    sql += "ORDER BY "
    sql += "JimushoID, "
    sql += "NaibuID"
    sqlParams.Add("@JimushoID", JimushoID)
    sqlParams.Add("@NaibuID", NaibuID)
    ' Without con, trans is not passed, since this ExecSelect overload takes no transaction.
    If con Is Nothing Then
      Return Me.ExecSelect(sql, sqlParams, _
                           AddressOf Me.GetZaiTekiyoCodeSet, DataVersion)
    Else
      Return Me.ExecSelect(con, trans, sql, sqlParams, _
                           AddressOf Me.GetZaiTekiyoCodeSet, DataVersion)
    End If
  End Function
#End Region

#Region "主キーによるSELECT"
  ''' <summary>
  ''' Picked by a String third argument: SelectInfo(j, 5, "A1") comes here, while SelectInfo(j, 5,
  ''' con) goes to the two-key version.
  ''' </summary>
  Public Function SelectInfo(ByVal JimushoID As String, _
                        ByVal NaibuID As Integer, _
                        ByVal CodeTekiyoID As String, _
                        Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                        Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                        Optional ByVal DataVersion As Integer = 0) As DataSet

    Dim sqlParams As New ParameterCollection
    Dim sql As String = ""
    sql += "SELECT * "
    sql += "FROM M_ZaiTekiyoCode "
    sql += "where JimushoID = @JimushoID "
    sql += "AND "
    sql += "NaibuID = @NaibuID "
    sql += "AND "
    sql += "CodeTekiyoID = @CodeTekiyoID "
    sql += "ORDER BY "
    sql += "JimushoID, "
    sql += "NaibuID, "
    sql += "CodeTekiyoID"
    sqlParams.Add("@JimushoID", JimushoID)
    sqlParams.Add("@NaibuID", NaibuID)
    ' CodeTekiyoID is bound as a String, matching the overload's parameter type.
    sqlParams.Add("@CodeTekiyoID", CodeTekiyoID)
    ' Same connection rule as the two-key select.
    If con Is Nothing Then
      Return Me.ExecSelect(sql, sqlParams, _
                           AddressOf Me.GetZaiTekiyoCodeSet, DataVersion)
    Else
      Return Me.ExecSelect(con, trans, sql, sqlParams, _
                           AddressOf Me.GetZaiTekiyoCodeSet, DataVersion)
    End If
  End Function
#End Region

#Region "セカンダリキーによるSELECT 1"
  ''' <summary>
  ''' Carries its own name because its parameter types (String, Integer, String) equal those of the
  ''' CodeTekiyoID overload, so VB could not tell two SelectInfo overloads apart.
  ''' </summary>
  Public Function SelectInfoFwIdx1(ByVal JimushoID As String, _
                        ByVal NaibuID As Integer, _
                        ByVal Furigana As String, _
                        Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                        Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                        Optional ByVal DataVersion As Integer = 0) As DataSet

    Dim sqlParams As New ParameterCollection
    Dim sql As String = ""
    sql += "SELECT * "
    sql += "FROM M_ZaiTekiyoCode "
    sql += "where JimushoID = @JimushoID "
    sql += "AND "
    sql += "NaibuID = @NaibuID "
    sql += "AND "
      ' Furigana must equal the argument at the database, where case and width follow the column's
      ' collation, not the DataSet's CaseSensitive setting.
      sql += "Furigana = @Furigana "
    sql += "ORDER BY "
    sql += "JimushoID, "
    sql += "NaibuID, "
      sql += "Furigana"
    sqlParams.Add("@JimushoID", JimushoID)
    sqlParams.Add("@NaibuID", NaibuID)
      sqlParams.Add("@Furigana", Furigana)
      ' The transaction is handed on only together with con, as in the other selects.
      If con Is Nothing Then
          Return Me.ExecSelect(sql, sqlParams, _
                               AddressOf Me.GetZaiTekiyoCodeSet, DataVersion)
      Else
          Return Me.ExecSelect(con, trans, sql, sqlParams, _
                               AddressOf Me.GetZaiTekiyoCodeSet, DataVersion)
      End If
  End Function
#End Region

  Private Function GetZaiTekiyoCodeSet() As DataSet

      ' A fresh instance per call, so results of the three selects never share a DataSet.
      Dim ds As New ZaiTekiyoCodeData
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

      ' Inserts use the base's InsertInfoBulkCopy rather than InsertInfo; all five arguments are
      ' forwarded unchanged.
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
      ' Interface delete: removes every row under the JimushoID and NaibuID pair, so codes 'A1'
      ' and 'B2' under (J, 5) both go.
      Dim sqlParams As New ParameterCollection
      Dim sql As String = ""
      sql += "DELETE FROM M_ZaiTekiyoCode "
      sql += "WHERE (JimushoID = @JimushoID) "
      sql += "AND "
      sql += "(NaibuID = @NaibuID)"
      sqlParams.Add("@JimushoID", JimushoID)
      sqlParams.Add("@NaibuID", NaibuID)
      ' Trans is ignored when con is Nothing.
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
                    ByVal CodeTekiyoID As String, _
                    Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                    Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                    Optional ByVal DataVersion As Integer = 0) As Integer
    ' Three-key delete: DeleteInfo(J, 5, "A1") removes only code 'A1'; a String third argument
    ' selects this overload.
    Dim sqlParams As New ParameterCollection
    Dim sql As String = ""
    sql += "DELETE FROM M_ZaiTekiyoCode "
    sql += "WHERE (JimushoID = @JimushoID) "
    sql += "AND "
    ' No space follows the closing parenthesis, so the joined text reads '(NaibuID = @NaibuID)AND
    ' (CodeTekiyoID = ...)'; the parentheses keep it parsable, and removing them would fuse
    ' '@NaibuIDAND'.
    sql += "(NaibuID = @NaibuID)"
    sql += "AND "
    sql += "(CodeTekiyoID = @CodeTekiyoID)"
    sqlParams.Add("@JimushoID", JimushoID)
    sqlParams.Add("@NaibuID", NaibuID)
    sqlParams.Add("@CodeTekiyoID", CodeTekiyoID)
    ' Same connection rule as the other methods.
    If con Is Nothing Then
      Return Me.ExecDelete(sql, sqlParams, DataVersion)
    Else
      Return Me.ExecDelete(con, trans, sql, sqlParams, DataVersion)
    End If
  End Function
#End Region

End Class
