' Provides parameterized reads and deletes over the sub-account master M_ZaiHojoKamoku, plus
' insert and update of whole datasets, behind ZaiDacInterface. Every select builds its SQL text,
' by concatenation or a StringBuilder, and collects @-named values in a ParameterCollection. It
' passes both, with the GetZaiHojoKamokuSet factory, to the ExecSelect overload picked by whether
' a connection was given; deletes take the same route through ExecDelete. Lookups cover the key,
' account plus sub-account code, reading, account alone, and the parent account's space
' sub-account flag; the last of these joins M_ZaiKanjoKamoku. Inserts use the base
' InsertInfoBulkCopy, while updates use the ordinary base UpdateInfo.
Imports System.Text
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 財産補助科目マスタテーブルDACクラスです。
''' </summary>
Public Class ZaiHojoKamokuDac
   Inherits ZaiDacBase
   Implements ZaiDacInterface

   ''' <summary>
   ''' DataSet型式のデータタイプ値を所得します。
   ''' </summary>
   Public ReadOnly Property TypeDataSetId As String Implements ZaiDacInterface.TypeDataSetId
      Get
         ' Returns the name of the typed dataset that GetZaiHojoKamokuSet creates.
         Return "ZaiHojoKamokuData"
      End Get
   End Property

   '-----------------------------------------------------------------------------
   '                    SELECT
   '-----------------------------------------------------------------------------
   ''' <summary>
   ''' 指定された条件にて財産補助科目マスタテーブル一覧情報を所得します。<br/>
   ''' </summary>
   ''' <param name="JimushoID">事務所ID（@JimushoID）</param>
   ''' <param name="NaibuID">内部ID（@NaibuID）</param>
   ''' <returns>財産補助科目マスタテーブル[DBSelect]結果をセットしたデータセットクラス</returns>
   Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
         Optional ByVal con As SqlClient.SqlConnection = Nothing, _
         Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
         Optional ByVal DataVersion As Integer = 0) As DataSet Implements ZaiDacInterface.SelectInfo

      ' Interface overload: it returns all sub-account rows for the office and internal ID pair,
      ' across every account.
      Dim prmCol As New ParameterCollection

      'SELECT文の生成
      Dim sql As String = ""
      sql = sql & "SELECT * "
      sql = sql & "FROM M_ZaiHojoKamoku "
      sql = sql & "where JimushoID = @JimushoID "
      sql = sql & "AND "
      sql = sql & "NaibuID = @NaibuID "
      sql = sql & "ORDER BY "
      sql = sql & "JimushoID, "
      sql = sql & "NaibuID"

      ' パラメータを生成
      prmCol.Add("@JimushoID", JimushoID)
        ' @JimushoID is bound as a String and @NaibuID as an Integer, mirroring the argument
        ' types. The names must equal the placeholders in the SQL text.
        prmCol.Add("@NaibuID", NaibuID)

      'テーブルを読み込んだ結果を返す
      If con Is Nothing Then
         ' The caller's connection and transaction are used only when con is supplied; otherwise
         ' the connection-less overload runs the query.
         Return Me.ExecSelect(sql, prmCol, AddressOf GetZaiHojoKamokuSet, DataVersion)
      Else
         Return Me.ExecSelect(con, trans, sql, prmCol, AddressOf GetZaiHojoKamokuSet, DataVersion)
      End If

   End Function

   ''' <summary>
   ''' 指定された条件にて財産補助科目マスタテーブル一覧情報を所得します。<br/>
   ''' </summary>
   ''' <param name="JimushoID">事務所ID（@JimushoID）</param>
   ''' <param name="NaibuID">内部ID（@NaibuID）</param>
   ''' <param name="KamokuNaibuID">勘定科目内部ID（@KamokuNaibuID）</param>
   ''' <param name="HojoNaibuID">補助科目内部ID（@HojoNaibuID）</param>
   ''' <returns>財産補助科目マスタテーブル[DBSelect]結果をセットしたデータセットクラス</returns>
   Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal KamokuNaibuID As Integer, ByVal HojoNaibuID As Integer, _
         Optional ByVal con As SqlClient.SqlConnection = Nothing, _
         Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
         Optional ByVal DataVersion As Integer = 0) As DataSet

      ' Looks up one sub-account by its account and sub-account internal IDs. This overload and
      ' the other lookups below are reachable only through the concrete ZaiHojoKamokuDac type, not
      ' through ZaiDacInterface.
      Dim prmCol As New ParameterCollection

      'SELECT文の生成
      Dim sql As String = ""
      sql = sql & "SELECT * "
      sql = sql & "FROM M_ZaiHojoKamoku "
      sql = sql & "where JimushoID = @JimushoID "
      sql = sql & "AND "
      sql = sql & "NaibuID = @NaibuID "
      sql = sql & "AND "
      sql = sql & "KamokuNaibuID = @KamokuNaibuID "
      sql = sql & "AND "
      sql = sql & "HojoNaibuID = @HojoNaibuID "
      sql = sql & "ORDER BY "
      sql = sql & "JimushoID, "
      sql = sql & "NaibuID, "
      sql = sql & "KamokuNaibuID, "
      sql = sql & "HojoNaibuID"

      ' パラメータを生成
      prmCol.Add("@JimushoID", JimushoID)
        prmCol.Add("@NaibuID", NaibuID)
        prmCol.Add("@KamokuNaibuID", KamokuNaibuID)
        prmCol.Add("@HojoNaibuID", HojoNaibuID)

      'テーブルを読み込んだ結果を返す
      If con Is Nothing Then
         Return Me.ExecSelect(sql, prmCol, AddressOf GetZaiHojoKamokuSet, DataVersion)
      Else
         Return Me.ExecSelect(con, trans, sql, prmCol, AddressOf GetZaiHojoKamokuSet, DataVersion)
      End If

   End Function

   ''' <summary>
   ''' 指定された条件にて財産補助科目マスタテーブル一覧情報を所得します。<br/>
   ''' </summary>
   ''' <param name="JimushoID">事務所ID（@JimushoID）</param>
   ''' <param name="NaibuID">内部ID（@NaibuID）</param>
   ''' <param name="KamokuNaibuID">勘定科目内部ID（@KamokuNaibuID）</param>
   ''' <param name="HojoCode">補助科目コード（@HojoCode）</param>
   ''' <returns>財産補助科目マスタテーブル[DBSelect]結果をセットしたデータセットクラス</returns>
   Public Overloads Function SelectInfoFwIdx1(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal KamokuNaibuID As Integer, ByVal HojoCode As String, _
         Optional ByVal con As SqlClient.SqlConnection = Nothing, _
         Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
         Optional ByVal DataVersion As Integer = 0) As DataSet

      ' Looks a sub-account up by HojoCode instead of HojoNaibuID. HojoCode is bound as a String,
      ' unlike the Integer internal IDs.
      Dim prmCol As New ParameterCollection

      'SELECT文の生成
      Dim sql As String = ""
      sql = sql & "SELECT * "
      sql = sql & "FROM M_ZaiHojoKamoku "
      sql = sql & "where JimushoID = @JimushoID "
      sql = sql & "AND "
      sql = sql & "NaibuID = @NaibuID "
      sql = sql & "AND "
      sql = sql & "KamokuNaibuID = @KamokuNaibuID "
      sql = sql & "AND "
      ' With KamokuNaibuID 10 and HojoCode "A01", only rows of account 10 whose code equals "A01"
      ' match; the same code under another account is not returned.
      sql = sql & "HojoCode = @HojoCode "
      sql = sql & "ORDER BY "
      sql = sql & "JimushoID, "
      sql = sql & "NaibuID, "
      sql = sql & "KamokuNaibuID, "
      sql = sql & "HojoCode"

      ' パラメータを生成
      prmCol.Add("@JimushoID", JimushoID)
        prmCol.Add("@NaibuID", NaibuID)
        prmCol.Add("@KamokuNaibuID", KamokuNaibuID)
        prmCol.Add("@HojoCode", HojoCode)

      'テーブルを読み込んだ結果を返す
      If con Is Nothing Then
         Return Me.ExecSelect(sql, prmCol, AddressOf GetZaiHojoKamokuSet, DataVersion)
      Else
         Return Me.ExecSelect(con, trans, sql, prmCol, AddressOf GetZaiHojoKamokuSet, DataVersion)
      End If

   End Function

   ''' <summary>
   ''' 指定された条件にて財産補助科目マスタテーブル一覧情報を所得します。<br/>
   ''' </summary>
   ''' <param name="JimushoID">事務所ID（@JimushoID）</param>
   ''' <param name="NaibuID">内部ID（@NaibuID）</param>
   ''' <param name="Furigana">補助科目フリガナ（@Furigana）</param>
   ''' <returns>財産補助科目マスタテーブル[DBSelect]結果をセットしたデータセットクラス</returns>
   Public Overloads Function SelectInfoFwIdx2(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal Furigana As String, _
         Optional ByVal con As SqlClient.SqlConnection = Nothing, _
         Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
         Optional ByVal DataVersion As Integer = 0) As DataSet

      ' KamokuNaibuID is not filtered, so the reading is matched across all accounts of the pair.
      ' Sub-accounts of two accounts that share one Furigana both come back.
      Dim prmCol As New ParameterCollection

      'SELECT文の生成
      Dim sql As String = ""
      sql = sql & "SELECT * "
      sql = sql & "FROM M_ZaiHojoKamoku "
      sql = sql & "where JimushoID = @JimushoID "
      sql = sql & "AND "
      sql = sql & "NaibuID = @NaibuID "
      sql = sql & "AND "
      ' This is an equality test, not LIKE, so a partial reading matches nothing.
      sql = sql & "Furigana = @Furigana "
      sql = sql & "ORDER BY "
      sql = sql & "JimushoID, "
      sql = sql & "NaibuID, "
      sql = sql & "Furigana"

      ' パラメータを生成
      prmCol.Add("@JimushoID", JimushoID)
        prmCol.Add("@NaibuID", NaibuID)
        prmCol.Add("@Furigana", Furigana)

      'テーブルを読み込んだ結果を返す
      If con Is Nothing Then
         Return Me.ExecSelect(sql, prmCol, AddressOf GetZaiHojoKamokuSet, DataVersion)
      Else
         Return Me.ExecSelect(con, trans, sql, prmCol, AddressOf GetZaiHojoKamokuSet, DataVersion)
      End If

   End Function

   ''' <summary>
   ''' 補助科目名称一覧を取得します。
   ''' </summary>
   Public Overloads Function SelectInfoFwIdx3(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal KamokuNaibuID As Integer, _
         Optional ByVal con As SqlClient.SqlConnection = Nothing, _
         Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
         Optional ByVal DataVersion As Integer = 0) As DataSet

        ' Returns every sub-account of one account. Unlike the other selects it has no ORDER BY,
        ' so the row order is left to the server.
        Dim prmCol As New ParameterCollection

        ' SQL文生成
        Dim sql As New StringBuilder
        ' The StringBuilder fragments also end in spaces, so further Append calls do not fuse
        ' words.
        sql.Append("SELECT * ")
        sql.Append("FROM M_ZaiHojoKamoku ")
        sql.Append("WHERE JimushoID = @JimushoID ")
        sql.Append("AND ")
        sql.Append("NaibuID = @NaibuID ")
        sql.Append("AND KamokuNaibuID = @KamokuNaibuID ")

        ' パラメータを生成
        prmCol.Add("@JimushoID", JimushoID)
        prmCol.Add("@NaibuID", NaibuID)
        prmCol.Add("@KamokuNaibuID", KamokuNaibuID)

        ' 明細行を返す
        If con Is Nothing Then
            ' ToString yields the finished SQL text at call time; the builder itself is not passed
            ' on.
            Return Me.ExecSelect(sql.ToString, prmCol, AddressOf GetZaiHojoKamokuSet, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, sql.ToString, prmCol, AddressOf GetZaiHojoKamokuSet, DataVersion)
        End If
    End Function

   ''' <summary>
   ''' 「スペース補助」を利用する項目をSELECTします。<br/>
   ''' </summary>
   ''' <param name="JimushoID">事務所ID（@JimushoID）</param>
   ''' <param name="NaibuID">内部ID（@NaibuID）</param>
   ''' <returns>財産補助科目マスタテーブル[DBSpace]結果をセットしたデータセットクラス</returns>
   Public Overloads Function SelectInfoSpaceHojoShiyoKbn(ByVal JimushoID As String, ByVal NaibuID As Integer, _
         Optional ByVal con As SqlClient.SqlConnection = Nothing, _
         Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
         Optional ByVal DataVersion As Integer = 0) As DataSet

      ' パラメーターを定義
      Dim prmCol As New ParameterCollection

      ' SELECT文の生成
      Dim sql As String = ""
      ' Only M_ZaiHojoKamoku columns are selected, so the joined account table filters rows
      ' without adding columns to the dataset. The INNER JOIN drops any sub-account whose account
      ' row is missing for the same office, internal ID and KamokuNaibuID.
      sql = sql & "SELECT M_ZaiHojoKamoku.* "
      sql = sql & "FROM M_ZaiHojoKamoku "
      sql = sql & "INNER JOIN "
      sql = sql & "M_ZaiKanjoKamoku "
      sql = sql & "ON "
      sql = sql & "M_ZaiHojoKamoku.JimushoID = M_ZaiKanjoKamoku.JimushoID "
      sql = sql & "AND "
      sql = sql & "M_ZaiHojoKamoku.NaibuID = M_ZaiKanjoKamoku.NaibuID "
      sql = sql & "AND "
      sql = sql & "M_ZaiHojoKamoku.KamokuNaibuID = M_ZaiKanjoKamoku.KamokuNaibuID "
      sql = sql & "WHERE "
      sql = sql & "M_ZaiHojoKamoku.JimushoID = @JimushoID "
      sql = sql & "and "
      sql = sql & "M_ZaiHojoKamoku.NaibuID = @NaibuID "
      sql = sql & "and "
      ' AND binds tighter than OR, so the test reads: flag '1', OR (flag null or '0' AND
      ' HojoNaibuID <> 0). Under an account flagged '1', a row with HojoNaibuID 0 is returned.
      ' Under an account flagged '0' or null, that row is dropped while HojoNaibuID 5 is kept. Any
      ' other flag value returns nothing for that account.
      sql = sql & "(M_ZaiKanjoKamoku.SpaceHojoShiyoKbn = '1' "
      sql = sql & "or "
      sql = sql & "(M_ZaiKanjoKamoku.SpaceHojoShiyoKbn is null or M_ZaiKanjoKamoku.SpaceHojoShiyoKbn = '0') AND M_ZaiHojoKamoku.HojoNaibuID <> 0) "
      sql = sql & "ORDER BY "
      sql = sql & "JimushoID, "
      sql = sql & "NaibuID, "
      sql = sql & "KamokuNaibuID, "
      sql = sql & "HojoNaibuID"

      ' パラメータを生成
      prmCol.Add("@JimushoID", JimushoID)
        ' Only the office and internal ID are bound; the '0' and '1' flag values are literals in
        ' the SQL text.
        prmCol.Add("@NaibuID", NaibuID)

      'テーブルを読み込んだ結果を返す
      If con Is Nothing Then
         Return Me.ExecSelect(sql, prmCol, AddressOf GetZaiHojoKamokuSet, DataVersion)
      Else
         Return Me.ExecSelect(con, trans, sql, prmCol, AddressOf GetZaiHojoKamokuSet, DataVersion)
      End If

   End Function

   ''' <summary>
   ''' 財産補助科目マスタテーブルに格納されたデータをデータセットに取得します。<br/>
   ''' </summary>
   ''' <returns>財産補助科目マスタテーブル[DBSelect]結果をセットしたデータセットクラス</returns>
   Private Function GetZaiHojoKamokuSet() As DataSet
      ' Each invocation through the ExecSelect delegate yields a new ZaiHojoKamokuData, with
      ' CaseSensitive set as in the other factories.
      Dim NewDs As New ZaiHojoKamokuData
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
   ''' <param name="ds">[IN]財産補助科目マスタテーブル[DBInsert]データセットクラス</param>
   Public Overrides Function InsertInfo(ByVal ds As DataSet, _
         Optional ByVal con As SqlClient.SqlConnection = Nothing, _
         Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
         Optional ByVal DataVersion As Integer = 0, _
         Optional ByVal UserID As String = "") _
         As Integer Implements ZaiDacInterface.InsertInfo

      ' Unlike ZaiHistoryTempDac, inserts here go through the base InsertInfoBulkCopy rather than
      ' InsertInfo; its row count is returned as is.
      Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)

   End Function

   '-----------------------------------------------------------------------------
   '                    UPDATE
   '-----------------------------------------------------------------------------
   ''' <summary>
   ''' データを更新します。
   ''' </summary>
   ''' <returns>更新行数</returns>
   ''' <param name="ds">[IN]財産補助科目マスタテーブル[DBUpdate]データセットクラス</param>
   Public Overrides Function UpdateInfo(ByVal ds As DataSet, _
         Optional ByVal con As SqlClient.SqlConnection = Nothing, _
         Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
         Optional ByVal DataVersion As Integer = 0, _
         Optional ByVal UserID As String = "") _
         As Integer Implements ZaiDacInterface.UpdateInfo

      ' A plain pass-through to the base update, with all optional arguments forwarded.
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

      ' Clears the whole sub-account master for the office and internal ID pair, every account and
      ' sub-account included.
      sql = sql & "DELETE FROM M_ZaiHojoKamoku "
      sql = sql & "WHERE (JimushoID = @JimushoID) "
      sql = sql & "AND "
      sql = sql & "(NaibuID = @NaibuID)"

        ' パラメータを生成
        prmCol.Add("@JimushoID", JimushoID)
        prmCol.Add("@NaibuID", NaibuID)

      'データを更新
      If con Is Nothing Then
         ' The same connection choice as the selects, returning the row count from ExecDelete.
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
   ''' <param name="KamokuNaibuID">勘定科目内部ID（@KamokuNaibuID）</param>
   ''' <param name="HojoNaibuID">補助科目内部ID（@HojoNaibuID）</param>
   ''' <returns>削除行数</returns>
   Public Overloads Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal KamokuNaibuID As Integer, ByVal HojoNaibuID As Integer, _
         Optional ByVal con As SqlClient.SqlConnection = Nothing, _
         Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
         Optional ByVal DataVersion As Integer = 0) As Integer

      'パラメーターの設定
      Dim prmCol As New ParameterCollection

      ' SQL文の生成
      Dim sql As String = ""

      ' Deletes the single key given by account and sub-account internal IDs. For example,
      ' KamokuNaibuID 10 with HojoNaibuID 3 leaves HojoNaibuID 4 of account 10 in place. The
      ' parenthesized fragments carry no trailing space, so keep the parentheses on any added
      ' condition.
      sql = sql & "DELETE FROM M_ZaiHojoKamoku "
      sql = sql & "WHERE (JimushoID = @JimushoID) "
      sql = sql & "AND "
      sql = sql & "(NaibuID = @NaibuID)"
      sql = sql & "AND "
      sql = sql & "(KamokuNaibuID = @KamokuNaibuID)"
      sql = sql & "AND "
      sql = sql & "(HojoNaibuID = @HojoNaibuID)"

        ' パラメータを生成
        prmCol.Add("@JimushoID", JimushoID)
        prmCol.Add("@NaibuID", NaibuID)
        prmCol.Add("@KamokuNaibuID", KamokuNaibuID)
        prmCol.Add("@HojoNaibuID", HojoNaibuID)

      'データを更新
      If con Is Nothing Then
         Return Me.ExecDelete(sql, prmCol, DataVersion)
      Else
         Return Me.ExecDelete(con, trans, sql, prmCol, DataVersion)
      End If

   End Function

   ''' <summary>
   ''' 指定されたＰＫデータを削除します。
   ''' </summary>
   ''' <param name="jimushoID">事務所ID（@jimushoID）</param>
   ''' <param name="naibuID">内部ID（@naibuID）</param>
   ''' <param name="kamokuNaibuID">勘定科目内部ID(@kamokuNaibuID)</param>
   ''' <returns>削除行数</returns>
   Public Overloads Function DeleteInfoFwIdx2(ByVal jimushoID As String, ByVal naibuID As Integer, ByVal kamokuNaibuID As Integer, _
         Optional ByVal con As SqlClient.SqlConnection = Nothing, _
         Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
         Optional ByVal dataVersion As Integer = 0) As Integer

        'パラメーターの設定
        Dim prmCol As New ParameterCollection

        ' SQL文の生成
        Dim sql As New StringBuilder

        ' Removes every sub-account of one account. The lower-case VB arguments feed the same
        ' capitalised placeholders used elsewhere.
        sql.Append("DELETE FROM M_ZaiHojoKamoku ")
        sql.Append("WHERE JimushoID = @JimushoID ")
        sql.Append("AND ")
        sql.Append("NaibuID = @NaibuID ")
        sql.Append("AND KamokuNaibuID = @KamokuNaibuID ")

        ' パラメータを生成
        prmCol.Add("@JimushoID", jimushoID)
        prmCol.Add("@NaibuID", naibuID)
        prmCol.Add("@KamokuNaibuID", kamokuNaibuID)

        'データを更新
        If con Is Nothing Then
            ' dataVersion is forwarded exactly like DataVersion in the other methods; only its
            ' casing differs.
            Return Me.ExecDelete(sql.ToString, prmCol, dataVersion)
        Else
            Return Me.ExecDelete(con, trans, sql.ToString, prmCol, dataVersion)
        End If
    End Function

End Class
