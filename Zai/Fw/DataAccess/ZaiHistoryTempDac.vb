' Reads, inserts, updates and deletes rows of T_ZaiHistoryTemp, and returns query results in a
' ZaiHistoryTempData typed dataset. Each query method builds a parameterized SQL string and puts
' the matching @-named values into a ParameterCollection. It then passes both to the ZaiDacBase
' ExecSelect or ExecDelete overload, chosen by whether the caller supplied a connection. The
' selects pass GetZaiHistoryTempSet as a factory, so each result is filled into a fresh
' case-sensitive dataset. Insert and update take a whole DataSet and forward it unchanged to the
' base class.
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 財産履歴検索（臨時）テーブルDACクラスです。
''' </summary>
Public Class ZaiHistoryTempDac
   Inherits ZaiDacBase
   Implements ZaiDacInterface

   ''' <summary>
   ''' DataSet型式のデータタイプ値を所得します。
   ''' </summary>
   Public ReadOnly Property TypeDataSetId As String Implements ZaiDacInterface.TypeDataSetId
      Get
         ' Returns the dataset type's name as text; it names the same ZaiHistoryTempData type that
         ' GetZaiHistoryTempSet instantiates.
         Return "ZaiHistoryTempData"
      End Get
   End Property

'-----------------------------------------------------------------------------
   '                    SELECT
   '-----------------------------------------------------------------------------
   ''' <summary>
   ''' 指定された条件にて財産履歴検索（臨時）テーブル一覧情報を所得します。<br/>
   ''' </summary>
   ''' <param name="JimushoID">事務所ID（@JimushoID）</param>
   ''' <param name="NaibuID">内部ID（@NaibuID）</param>
   ''' <returns>財産履歴検索（臨時）テーブル[DBSelect]結果をセットしたデータセットクラス</returns>
   Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
         Optional ByVal con As SqlClient.SqlConnection = Nothing, _
         Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
         Optional ByVal DataVersion As Integer = 0) As DataSet Implements ZaiDacInterface.SelectInfo

      ' Only this two-key overload implements ZaiDacInterface.SelectInfo, so callers holding the
      ' interface reach this one. It returns every row for the office and internal ID pair, across
      ' all DenpyoKanriNumber and RirekiKanriNumber values.
      Dim prmCol As New ParameterCollection

      'SELECT文の生成
      Dim sql As String = ""
      ' Each fragment ends with a space; dropping one would fuse keywords, e.g. "T_ZaiHistoryTemp
      ' where" would become "T_ZaiHistoryTempwhere".
      sql = sql & "SELECT * "
      sql = sql & "FROM T_ZaiHistoryTemp "
      sql = sql & "where JimushoID = @JimushoID "
      sql = sql & "AND "
      sql = sql & "NaibuID = @NaibuID "
      sql = sql & "ORDER BY "
      sql = sql & "JimushoID, "
      sql = sql & "NaibuID"

      ' パラメータを生成
        prmCol.Add("@JimushoID", JimushoID)
        ' The names added here must equal the SQL placeholders exactly; the values travel as
        ' parameters and are not spliced into the SQL text.
        prmCol.Add("@NaibuID", NaibuID)

      'テーブルを読み込んだ結果を返す
      If con Is Nothing Then
         ' With no connection, the connection-less ExecSelect overload is used. Otherwise con and
         ' trans are handed on together, and trans may still be Nothing. DataVersion defaults to 0
         ' and is passed through untouched.
         Return Me.ExecSelect(sql, prmCol, AddressOf GetZaiHistoryTempSet, DataVersion)
      Else
         Return Me.ExecSelect(con, trans, sql, prmCol, AddressOf GetZaiHistoryTempSet, DataVersion)
      End If

   End Function

   ''' <summary>
   ''' 指定された条件にて財産履歴検索（臨時）テーブル一覧情報を所得します。<br/>
   ''' </summary>
   ''' <param name="JimushoID">事務所ID（@JimushoID）</param>
   ''' <param name="NaibuID">内部ID（@NaibuID）</param>
   ''' <param name="DenpyoKanriNumber">伝票管理番号（@DenpyoKanriNumber）</param>
   ''' <param name="RirekiKanriNumber">履歴管理番号（@RirekiKanriNumber）</param>
   ''' <returns>財産履歴検索（臨時）テーブル[DBSelect]結果をセットしたデータセットクラス</returns>
   Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal DenpyoKanriNumber As Integer, ByVal RirekiKanriNumber As Integer, _
         Optional ByVal con As SqlClient.SqlConnection = Nothing, _
         Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
         Optional ByVal DataVersion As Integer = 0) As DataSet

      ' Narrows the pair to one slip and history number. All four sort columns are fixed by the
      ' WHERE clause, so every returned row has identical sort keys.
      Dim prmCol As New ParameterCollection

      'SELECT文の生成
      Dim sql As String = ""
      sql = sql & "SELECT * "
      sql = sql & "FROM T_ZaiHistoryTemp "
      sql = sql & "where JimushoID = @JimushoID "
      sql = sql & "AND "
      sql = sql & "NaibuID = @NaibuID "
      sql = sql & "AND "
      sql = sql & "DenpyoKanriNumber = @DenpyoKanriNumber "
      sql = sql & "AND "
      sql = sql & "RirekiKanriNumber = @RirekiKanriNumber "
      sql = sql & "ORDER BY "
      sql = sql & "JimushoID, "
      sql = sql & "NaibuID, "
      sql = sql & "DenpyoKanriNumber, "
      sql = sql & "RirekiKanriNumber"

      ' パラメータを生成
        prmCol.Add("@JimushoID", JimushoID)
        prmCol.Add("@NaibuID", NaibuID)
        prmCol.Add("@DenpyoKanriNumber", DenpyoKanriNumber)
        prmCol.Add("@RirekiKanriNumber", RirekiKanriNumber)

      'テーブルを読み込んだ結果を返す
      If con Is Nothing Then
         Return Me.ExecSelect(sql, prmCol, AddressOf GetZaiHistoryTempSet, DataVersion)
      Else
         Return Me.ExecSelect(con, trans, sql, prmCol, AddressOf GetZaiHistoryTempSet, DataVersion)
      End If

   End Function

   ''' <summary>
   ''' 財産履歴検索（臨時）テーブルに格納されたデータをデータセットに取得します。<br/>
   ''' </summary>
   ''' <returns>財産履歴検索（臨時）テーブル[DBSelect]結果をセットしたデータセットクラス</returns>
   Private Function GetZaiHistoryTempSet() As DataSet
      ' Passed as a delegate to ExecSelect; each invocation creates a new ZaiHistoryTempData
      ' instance rather than reusing one.
      Dim NewDs As New ZaiHistoryTempData
      ' CaseSensitive on a DataSet makes string comparisons in its tables' Select, filtering and
      ' sorting case-sensitive, so "abc" and "ABC" count as different values.
      DirectCast(NewDs, DataSet).CaseSensitive = True
      Return NewDs
   End Function

   '-----------------------------------------------------------------------------
   '                    INSERT
   '-----------------------------------------------------------------------------
   ''' <summary>
   ''' データを追加します。
   ''' </summary>
   ''' <returns>追加行数</returns>
   ''' <param name="ds">[IN]財産履歴検索（臨時）テーブル[DBInsert]データセットクラス</param>
   Public Overrides Function InsertInfo(ByVal ds As DataSet, _
         Optional ByVal con As SqlClient.SqlConnection = Nothing, _
         Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
         Optional ByVal DataVersion As Integer = 0, _
         Optional ByVal UserID As String = "") _
         As Integer Implements ZaiDacInterface.InsertInfo

      ' Forwards all arguments unchanged to ZaiDacBase.InsertInfo and returns its row count as is.
      Return MyBase.InsertInfo(ds, con, trans, DataVersion, UserID)

   End Function

   '-----------------------------------------------------------------------------
   '                    UPDATE
   '-----------------------------------------------------------------------------
   ''' <summary>
   ''' データを更新します。
   ''' </summary>
   ''' <returns>更新行数</returns>
   ''' <param name="ds">[IN]財産履歴検索（臨時）テーブル[DBUpdate]データセットクラス</param>
   Public Overrides Function UpdateInfo(ByVal ds As DataSet, _
         Optional ByVal con As SqlClient.SqlConnection = Nothing, _
         Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
         Optional ByVal DataVersion As Integer = 0, _
         Optional ByVal UserID As String = "") _
         As Integer Implements ZaiDacInterface.UpdateInfo

      ' The same pass-through for updates, with every optional argument forwarded as received.
      Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)

   End Function

   '-----------------------------------------------------------------------------
   '                    DELETE
   '-----------------------------------------------------------------------------
   ''' <summary>
   ''' 指定されたＰＫデータを削除します。
   ''' </summary>
   ''' <param name="JimushoID">事務所ID（@JimushoID）</param>
   ''' <param name="NaibuID">内部ID（@NaibuID）</param>
   ''' <returns>削除行数</returns>
   Public Overloads Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
         Optional ByVal con As SqlClient.SqlConnection = Nothing, _
         Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
         Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo

      'パラメーターの設定
      Dim prmCol As New ParameterCollection

      ' SQL文の生成
      Dim sql As String = ""

      ' Removes every row of the office and internal ID pair, whatever its slip and history
      ' numbers. For example, NaibuID 7 clears all rows kept under internal ID 7 for that office.
      sql = sql & "DELETE FROM T_ZaiHistoryTemp "
      sql = sql & "WHERE (JimushoID = @JimushoID) "
      sql = sql & "AND "
      sql = sql & "(NaibuID = @NaibuID)"

        ' パラメータを生成
        prmCol.Add("@JimushoID", JimushoID)
        prmCol.Add("@NaibuID", NaibuID)

      'データを更新
      If con Is Nothing Then
         ' The same connection choice as in SelectInfo: the caller's con and trans are used only
         ' when con is set.
         Return Me.ExecDelete(sql, prmCol, DataVersion)
      Else
         Return Me.ExecDelete(con, trans, sql, prmCol, DataVersion)
      End If

   End Function

   ''' <summary>
   ''' 指定されたＰＫデータを削除します。
   ''' </summary>
   ''' <param name="JimushoID">事務所ID（@JimushoID）</param>
   ''' <param name="NaibuID">内部ID（@NaibuID）</param>
   ''' <param name="DenpyoKanriNumber">伝票管理番号（@DenpyoKanriNumber）</param>
   ''' <param name="RirekiKanriNumber">履歴管理番号（@RirekiKanriNumber）</param>
   ''' <returns>削除行数</returns>
   Public Overloads Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal DenpyoKanriNumber As Integer, ByVal RirekiKanriNumber As Integer, _
         Optional ByVal con As SqlClient.SqlConnection = Nothing, _
         Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
         Optional ByVal DataVersion As Integer = 0) As Integer

      'パラメーターの設定
      Dim prmCol As New ParameterCollection

      ' SQL文の生成
      Dim sql As String = ""

      ' After the NaibuID test, the fragments end in a closing parenthesis with no trailing space.
      ' Text such as "@NaibuID)AND" still parses because the parenthesis separates the tokens, so
      ' any new unparenthesized condition needs its own space.
      sql = sql & "DELETE FROM T_ZaiHistoryTemp "
      sql = sql & "WHERE (JimushoID = @JimushoID) "
      sql = sql & "AND "
      sql = sql & "(NaibuID = @NaibuID)"
      sql = sql & "AND "
      sql = sql & "(DenpyoKanriNumber = @DenpyoKanriNumber)"
      sql = sql & "AND "
      sql = sql & "(RirekiKanriNumber = @RirekiKanriNumber)"

        ' パラメータを生成
        prmCol.Add("@JimushoID", JimushoID)
        ' These four names pair one-to-one with the four placeholders; leaving one out would leave
        ' a placeholder with no value.
        prmCol.Add("@NaibuID", NaibuID)
        prmCol.Add("@DenpyoKanriNumber", DenpyoKanriNumber)
        prmCol.Add("@RirekiKanriNumber", RirekiKanriNumber)

      'データを更新
      If con Is Nothing Then
         Return Me.ExecDelete(sql, prmCol, DataVersion)
      Else
         Return Me.ExecDelete(con, trans, sql, prmCol, DataVersion)
      End If
   End Function

End Class
