' Reads and deletes M_ZaiChohyoHyoKbn rows through parameterized SQL passed to the inherited
' ExecSelect and ExecDelete helpers, and passes inserts and updates straight to the base
' InsertInfo and UpdateInfo. The interface-bound SelectInfo and DeleteInfo filter on JimushoID
' alone and ignore the NaibuID argument. The second overloads add ChohyoNumber and HyoKbn to reach
' specific rows. Each query method fills a ParameterCollection, concatenates its SQL and picks the
' helper overload by whether a connection was given, with selects using GetZaiChohyoHyoKbnSet to
' supply a case-sensitive ZaiChohyoHyoKbnData.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase.ParameterCollection

''' <summary>
''' ZaiChohyoHyoKbnテーブルのDACクラス
''' </summary>
Public Class ZaiChohyoHyoKbnDac
      Inherits ZaiDacBase
      Implements ZaiDacInterface

#Region "プロパティ定義"

  ''' <summary>
  ''' データセットタイプID
  ''' </summary>
  Public ReadOnly Property TypeDataSetId As String Implements ZaiDacInterface.TypeDataSetId
    Get
      ' The returned string equals the name of the typed DataSet class that GetZaiChohyoHyoKbnSet
      ' creates.
      Return "ZaiChohyoHyoKbnData"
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
    ' The SQL is built by concatenation, and each piece ends in a space to keep tokens apart.
    Dim sqlText As String = ""

    '---------------------------------------------'
    'SQL文
    '---------------------------------------------'
    sqlText = sqlText + "SELECT * "
    sqlText = sqlText + "FROM M_ZaiChohyoHyoKbn "
    ' The NaibuID parameter does not appear in the query, so every row for the JimushoID is
    ' returned.
    sqlText = sqlText + "where JimushoID = @JimushoID "
    sqlText = sqlText + "ORDER BY "
    ' JimushoID is fixed by the filter, so this sort key does not order the returned rows among
    ' themselves.
    sqlText = sqlText + "JimushoID"
    ' The final text is "SELECT * FROM M_ZaiChohyoHyoKbn where JimushoID = @JimushoID ORDER BY
    ' JimushoID".
    pc.Add("@JimushoID", JimushoID)

    '----------------------------------------------'
    'SELECT文の実行
    '----------------------------------------------'
    If con Is Nothing Then
      ' No connection was passed, so ExecSelect runs without connection arguments and trans is not
      ' used.
      Return ExecSelect(sqlText, pc, AddressOf GetZaiChohyoHyoKbnSet, DataVersion)
    Else
      ' The caller's connection goes through with trans, which may be Nothing.
      Return ExecSelect(con, trans, sqlText, pc, AddressOf GetZaiChohyoHyoKbnSet, DataVersion)
    End If

  End Function

  ''' <summary>
  ''' The third argument is a String, and there are no further required arguments. A call with
  ''' JimushoID, a number and a string therefore reaches this overload rather than the interface
  ''' SelectInfo.
  ''' </summary>
  Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal ChohyoNumber As Integer, ByVal HyoKbn As String, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing,
                               Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet


    '---------------------------------------------'
    'コマンド作成
    '---------------------------------------------'
    Dim pc As ParameterCollection = New ParameterCollection()
    Dim sqlText As String = ""

    '---------------------------------------------'
    'SQL文
    '---------------------------------------------'
    sqlText = sqlText + "SELECT * "
    sqlText = sqlText + "FROM M_ZaiChohyoHyoKbn "
    sqlText = sqlText + "where JimushoID = @JimushoID "
    sqlText = sqlText + "AND "
    sqlText = sqlText + "ChohyoNumber = @ChohyoNumber "
    sqlText = sqlText + "AND "
    ' There are three AND-joined equality conditions, so a row must match the JimushoID,
    ' ChohyoNumber and HyoKbn together.
    sqlText = sqlText + "HyoKbn = @HyoKbn "
    sqlText = sqlText + "ORDER BY "
    sqlText = sqlText + "JimushoID, "
    sqlText = sqlText + "ChohyoNumber, "
    sqlText = sqlText + "HyoKbn"
    pc.Add("@JimushoID", JimushoID)
    pc.Add("@ChohyoNumber", ChohyoNumber)
    ' HyoKbn is passed as the String received by this overload, bound by name to the @HyoKbn
    ' token.
    pc.Add("@HyoKbn", HyoKbn)

    '----------------------------------------------'
    'SELECT文の実行
    '----------------------------------------------'
    If con Is Nothing Then
      ' Same connection branching as the single-key select.
      Return ExecSelect(sqlText, pc, AddressOf GetZaiChohyoHyoKbnSet, DataVersion)
    Else
      Return ExecSelect(con, trans, sqlText, pc, AddressOf GetZaiChohyoHyoKbnSet, DataVersion)
    End If

  End Function

  ''' <summary>
  ''' This is the factory passed to ExecSelect through AddressOf by both select overloads. Each call
  ''' builds a new ZaiChohyoHyoKbnData.
  ''' </summary>
  Private Function GetZaiChohyoHyoKbnSet() As DataSet
    Dim Ds As New ZaiChohyoHyoKbnData()
    ' Makes string comparisons inside this DataSet, such as Select filters and constraint checks,
    ' case-sensitive.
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

    ' Inserts use the base InsertInfo, as in ZaiCFSagakuCheckDac, rather than the bulk-copy path,
    ' and all arguments are passed unchanged.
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

    ' The update is delegated to the base class without changes, and its integer result is
    ' returned.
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
    ' The delete text is assembled in the same way as the selects.
    Dim sqlText As String = ""

    '---------------------------------------------'
    'SQL文
    '---------------------------------------------'
    sqlText = sqlText + "DELETE FROM M_ZaiChohyoHyoKbn "
    ' Only JimushoID is tested, so every M_ZaiChohyoHyoKbn row for that JimushoID is deleted,
    ' whatever NaibuID is given.
    sqlText = sqlText + "WHERE (JimushoID = @JimushoID) "
    pc.Add("@JimushoID", JimushoID)

    '----------------------------------------------'
    'Delete文の実行
    '----------------------------------------------'
    If con Is Nothing Then
      ' Without con, ExecDelete is called with only the SQL, the parameters and the version.
      Return ExecDelete(sqlText, pc, DataVersion)
    Else
      ' The caller's connection and transaction are forwarded, and ExecDelete's integer result
      ' comes back unchanged.
      Return ExecDelete(con, trans, sqlText, pc, DataVersion)
    End If

  End Function

  ''' <summary>
  ''' This overload takes HyoKbn as an Integer. A call passing JimushoID and two integers selects it
  ''' over the interface DeleteInfo, whose third parameter is a SqlConnection.
  ''' </summary>
  Public Overloads Function DeleteInfo(ByVal JimushoID As String, ByVal ChohyoNumber As Integer, ByVal HyoKbn As Integer, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing,
                               Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer


    '---------------------------------------------'
    'コマンド作成
    '---------------------------------------------'
    Dim pc As ParameterCollection = New ParameterCollection()
    Dim sqlText As String = ""

    '---------------------------------------------'
    'SQL文
    '---------------------------------------------'
    sqlText = sqlText + "DELETE FROM M_ZaiChohyoHyoKbn "
    sqlText = sqlText + "WHERE (JimushoID = @JimushoID) "
    sqlText = sqlText + "AND "
    ' No space is needed before the AND that follows, because the closing parenthesis already ends
    ' the token. The text becomes "(ChohyoNumber = @ChohyoNumber)AND (HyoKbn = @HyoKbn)".
    sqlText = sqlText + "(ChohyoNumber = @ChohyoNumber)"
    sqlText = sqlText + "AND "
    sqlText = sqlText + "(HyoKbn = @HyoKbn)"
    pc.Add("@JimushoID", JimushoID)
    pc.Add("@ChohyoNumber", ChohyoNumber)
    ' The three names match the tokens above. Only rows matching all three values are deleted, and
    ' a combination that matches nothing leaves the table unchanged.
    pc.Add("@HyoKbn", HyoKbn)

    '----------------------------------------------'
    'Delete文の実行
    '----------------------------------------------'
    If con Is Nothing Then
      ' Same branching as the single-key delete: trans is used only when con is present.
      Return ExecDelete(sqlText, pc, DataVersion)
    Else
      Return ExecDelete(con, trans, sqlText, pc, DataVersion)
    End If

  End Function

#End Region

End Class
