' Reads and deletes rows of M_ZaiCFSagakuCheck by building parameterized SQL text and handing it
' to the inherited ExecSelect and ExecDelete helpers, while inserts and updates go straight to the
' ZaiDacBase implementations. Each select and delete method takes the same path: create a
' ParameterCollection, concatenate the SQL, then pick the helper overload according to whether the
' caller passed a connection. Selects pass GetZaiCFSagakuCheckSet as a factory, so results land in
' a case-sensitive ZaiCFSagakuCheckData. The interface-bound SelectInfo and DeleteInfo filter on
' JimushoID alone, while SelectInfo2 and DeleteInfo2 narrow the match to one Renban within that
' JimushoID.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase.ParameterCollection

''' <summary>
''' ZaiCFSagakuCheckテーブルのDACクラス
''' </summary>
Public Class ZaiCFSagakuCheckDac
      Inherits ZaiDacBase
      Implements ZaiDacInterface

#Region "プロパティ定義"

  ''' <summary>
  ''' データセットタイプID
  ''' </summary>
  Public ReadOnly Property TypeDataSetId As String Implements ZaiDacInterface.TypeDataSetId
    Get
      ' The returned string is the same as the name of the typed DataSet class that
      ' GetZaiCFSagakuCheckSet creates, so the two names are kept in step.
      Return "ZaiCFSagakuCheckData"
    End Get
  End Property

#End Region

#Region "SELECT系メソッド"

  ''' <summary>
  ''' データセットを取得する
  ''' </summary>
  ''' <param name="JimushoID">事務所ID</param>
  ''' <param name="NaibuID">内部ID</param>
  ''' <param name="con">コネクション</param>
  ''' <param name="trans">トランザクション</param>
  ''' <param name="DataVersion">取得データのバージョン</param>
  ''' <returns></returns>
  ''' <remarks></remarks>
  Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing,
                               Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet Implements ZaiDacInterface.SelectInfo


    '---------------------------------------------'
    'コマンド作成
    '---------------------------------------------'
    Dim pc As ParameterCollection = New ParameterCollection()
    ' The SQL is built up by concatenation below, and each fragment ends in a space so that
    ' keywords and identifiers do not run together.
    Dim sqlText As String = ""

    '---------------------------------------------'
    'SQL文
    '---------------------------------------------'
    sqlText = sqlText + "SELECT * "
    sqlText = sqlText + "FROM M_ZaiCFSagakuCheck "
    ' Only JimushoID goes into the condition. The NaibuID argument that ZaiDacInterface requires
    ' is accepted but never used in the query, so every row for that JimushoID comes back.
    sqlText = sqlText + "where JimushoID = @JimushoID "
    sqlText = sqlText + "ORDER BY "
    ' The WHERE clause fixes JimushoID, so this sort key has the same value on every returned row
    ' and does not order those rows among themselves.
    sqlText = sqlText + "JimushoID"
    ' The finished text is "SELECT * FROM M_ZaiCFSagakuCheck where JimushoID = @JimushoID ORDER BY
    ' JimushoID". The name added here must match the @JimushoID token exactly for the value to
    ' bind.
    pc.Add("@JimushoID", JimushoID)

    '----------------------------------------------'
    'SELECT文の実行
    '----------------------------------------------'
    If con Is Nothing Then
      ' No connection was passed, so the ExecSelect overload without connection arguments is used.
      ' Any trans value the caller passed is dropped on this path.
      Return ExecSelect(sqlText, pc, AddressOf GetZaiCFSagakuCheckSet, DataVersion)
    Else
      ' The caller's connection is forwarded together with trans, which may still be Nothing
      ' because only con is tested.
      Return ExecSelect(con, trans, sqlText, pc, AddressOf GetZaiCFSagakuCheckSet, DataVersion)
    End If

  End Function
      ''' <summary>
      ''' データセットを取得する
      ''' </summary>
      ''' <param name="JimushoID">事務所ID</param>
      ''' <param name="Renban">連番号</param>
      ''' <param name="con">コネクション</param>
      ''' <param name="trans">トランザクション</param>
      ''' <param name="DataVersion">取得データのバージョン</param>
      ''' <returns></returns>
      ''' <remarks></remarks>
      Public Overloads Function SelectInfo2(ByVal JimushoID As String, ByVal Renban As Integer, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing,
                           Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet


          '---------------------------------------------'
          'コマンド作成
          '---------------------------------------------'
          Dim pc As ParameterCollection = New ParameterCollection()
          ' The SQL is assembled the same way as in SelectInfo, with one more condition on Renban.
          Dim sqlText As String = ""

          '---------------------------------------------'
          'SQL文
          '---------------------------------------------'
          sqlText = sqlText + "SELECT * "
          sqlText = sqlText + "FROM M_ZaiCFSagakuCheck "
          sqlText = sqlText + "where JimushoID = @JimushoID "
          sqlText = sqlText + "AND "
          ' Renban is a second equality condition, so only rows matching both the JimushoID and
          ' this Renban are returned.
          sqlText = sqlText + "Renban = @Renban "
          sqlText = sqlText + "ORDER BY "
          sqlText = sqlText + "JimushoID, "
          sqlText = sqlText + "Renban"
          pc.Add("@JimushoID", JimushoID)
          ' For example, JimushoID "A01" and Renban 3 produce "... where JimushoID = @JimushoID
          ' AND Renban = @Renban ORDER BY JimushoID, Renban", with @JimushoID bound to "A01" and
          ' @Renban to 3.
          pc.Add("@Renban", Renban)

          '----------------------------------------------'
          'SELECT文の実行
          '----------------------------------------------'
          If con Is Nothing Then
              ' Same branching as in SelectInfo: without con, trans is not forwarded.
              Return ExecSelect(sqlText, pc, AddressOf GetZaiCFSagakuCheckSet, DataVersion)
          Else
              Return ExecSelect(con, trans, sqlText, pc, AddressOf GetZaiCFSagakuCheckSet, DataVersion)
          End If

      End Function

      ''' <summary>
      ''' This is the factory passed to ExecSelect through AddressOf. Each call constructs a new
      ''' ZaiCFSagakuCheckData, so one result DataSet is never reused by a later select.
      ''' </summary>
      Private Function GetZaiCFSagakuCheckSet() As DataSet
    Dim Ds As New ZaiCFSagakuCheckData()
    ' Makes string comparisons inside the DataSet, such as DataTable.Select filters and
    ' unique-constraint checks, distinguish upper and lower case.
    Ds.CaseSensitive = True
    Return Ds

  End Function

#End Region

#Region "INSERT系メソッド"

  ''' <summary>
  ''' データセットを追加する
  ''' </summary>
  ''' <returns></returns>
  ''' <remarks></remarks>
  Public Overrides Function InsertInfo(ByVal ds As DataSet,
                                        Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing,
                                        Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing,
                                        Optional ByVal DataVersion As Integer = 0,
                                        Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo

          ' All arguments are passed unchanged to the base InsertInfo. ZaiChohyoHyoKbnDac does the
          ' same, whereas ZaiCFZaimuZandakaDac, ZaiCFZandakaDac and ZaiChohyoInyoKamokuDac route
          ' inserts to InsertInfoBulkCopy.
          Return MyBase.InsertInfo(ds, con, trans, DataVersion, UserID)

      End Function

#End Region

#Region "Update系メソッド"

  ''' <summary>
  ''' データセットを更新する
  ''' </summary>
  ''' <returns></returns>
  ''' <remarks></remarks>
  Public Overrides Function UpdateInfo(ByVal ds As DataSet,
                                        Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing,
                                        Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing,
                                        Optional ByVal DataVersion As Integer = 0,
                                        Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo

    ' No table-specific logic is added here. The integer result of the base UpdateInfo is returned
    ' as is.
    Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)

  End Function

#End Region

#Region "Delete系メソッド"

  ''' <summary>
  ''' データセットを削除する
  ''' </summary>
  ''' <returns></returns>
  ''' <remarks></remarks>
  Public Overloads Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing,
                               Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo


    '---------------------------------------------'
    'コマンド作成
    '---------------------------------------------'
    Dim pc As ParameterCollection = New ParameterCollection()
    ' The delete statement is assembled by concatenation, and the trailing spaces keep the tokens
    ' apart.
    Dim sqlText As String = ""

    '---------------------------------------------'
    'SQL文
    '---------------------------------------------'
    sqlText = sqlText + "DELETE FROM M_ZaiCFSagakuCheck "
    ' Only JimushoID is in the condition, so this removes every M_ZaiCFSagakuCheck row for that
    ' JimushoID, whatever NaibuID is passed.
    sqlText = sqlText + "WHERE (JimushoID = @JimushoID) "
    pc.Add("@JimushoID", JimushoID)

    '----------------------------------------------'
    'Delete文の実行
    '----------------------------------------------'
    If con Is Nothing Then
      ' Without a connection, ExecDelete gets only the SQL, the parameters and the version. A
      ' trans passed by the caller is not used on this path.
      Return ExecDelete(sqlText, pc, DataVersion)
    Else
      ' The caller's connection and transaction are handed on; trans may be Nothing even here.
      Return ExecDelete(con, trans, sqlText, pc, DataVersion)
    End If

  End Function

  ''' <summary>
  ''' データセットを削除する
  ''' </summary>
  ''' <returns></returns>
  ''' <remarks></remarks>
  Public Overloads Function DeleteInfo2(ByVal JimushoID As String, ByVal Renban As Integer, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing,
                               Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer


      '---------------------------------------------'
      'コマンド作成
      '---------------------------------------------'
      Dim pc As ParameterCollection = New ParameterCollection()
      Dim sqlText As String = ""

      '---------------------------------------------'
      'SQL文
      '---------------------------------------------'
      sqlText = sqlText + "DELETE FROM M_ZaiCFSagakuCheck "
      sqlText = sqlText + "WHERE (JimushoID = @JimushoID) "
      sqlText = sqlText + "AND "
      ' Together with the JimushoID condition, this limits the delete to rows with one Renban. A
      ' pair that matches nothing leaves the table unchanged.
      sqlText = sqlText + "(Renban = @Renban)"
      pc.Add("@JimushoID", JimushoID)
      ' The parameter names match the @JimushoID and @Renban tokens. The values are bound rather
      ' than written into the SQL text.
      pc.Add("@Renban", Renban)

      '----------------------------------------------'
      'Delete文の実行
      '----------------------------------------------'
      If con Is Nothing Then
          ' The integer that ExecDelete reports is returned unchanged on both branches.
          Return ExecDelete(sqlText, pc, DataVersion)
      Else
          Return ExecDelete(con, trans, sqlText, pc, DataVersion)
      End If

  End Function
#End Region

End Class
