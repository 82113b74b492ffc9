' Reads and deletes rows of M_ZaiHojoNenIkkatsu through parameterized SQL, and passes whole
' datasets to ZaiDacBase for insert and update, implementing ZaiDacInterface. Each select or
' delete builds its SQL and fills a ParameterCollection with values named to match the
' placeholders. It calls the ExecSelect or ExecDelete overload that takes a connection and
' transaction only when the caller gave a connection. Selects pass GetZaiHojoNenIkkatsuSet, so
' results land in a new case-sensitive ZaiHojoNenIkkatsuData. Keys run from the office and
' internal ID pair down to account, sub-account and KiKbn; the two-key overloads serve the
' interface and act on every row of the pair.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
''' <summary>
''' 財産補助科目年度一括データDACクラスです。
''' </summary>
<ClassVersion("11.0.0")> _
Public Class ZaiHojoNenIkkatsuDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

    ''' <summary>
    ''' DataSet型式のデータタイプ値を所得します。
    ''' </summary>
    Public ReadOnly Property TypeDataSetId As String Implements ZaiDacInterface.TypeDataSetId
        Get
            ' Returns the name of the typed dataset that GetZaiHojoNenIkkatsuSet creates.
            Return "ZaiHojoNenIkkatsuData"
        End Get
    End Property

    '-----------------------------------------------------------------------------
    '                    SELECT
    '-----------------------------------------------------------------------------
    ''' <summary>
    ''' 指定された条件にて財産補助科目年度一括データテーブル一覧情報を所得します。<br/>
    ''' </summary>
    ''' <param name="JimushoID">事務所ID（@JimushoID）</param>
    ''' <param name="NaibuID">内部ID（@NaibuID）</param>
    ''' <returns>財産補助科目年度一括データテーブル[DBSelect]結果をセットしたデータセットクラス</returns>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
          Optional ByVal con As SqlClient.SqlConnection = Nothing, _
          Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
          Optional ByVal DataVersion As Integer = 0) As DataSet Implements ZaiDacInterface.SelectInfo

        ' Interface overload: it returns every row for the pair, across all accounts, sub-accounts
        ' and KiKbn values.
        Dim prmCol As New ParameterCollection

        'SELECT文の生成
        Dim sql As String = ""
        sql = sql & "SELECT * "
        sql = sql & "FROM M_ZaiHojoNenIkkatsu "
        sql = sql & "where JimushoID = @JimushoID "
        sql = sql & "AND "
        sql = sql & "NaibuID = @NaibuID "
        sql = sql & "ORDER BY "
        sql = sql & "JimushoID, "
        sql = sql & "NaibuID"

        ' パラメータを生成
        prmCol.Add("@JimushoID", JimushoID)
        ' Parameter names must equal the placeholders; the values are bound, not concatenated into
        ' the SQL.
        prmCol.Add("@NaibuID", NaibuID)

        'テーブルを読み込んだ結果を返す
        If con Is Nothing Then
            ' The caller's con and trans are used only when con is supplied; DataVersion passes
            ' through unchanged.
            Return Me.ExecSelect(sql, prmCol, AddressOf GetZaiHojoNenIkkatsuSet, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, sql, prmCol, AddressOf GetZaiHojoNenIkkatsuSet, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' 指定された条件にて財産補助科目年度一括データテーブル一覧情報を所得します。<br/>
    ''' </summary>
    ''' <param name="JimushoID">事務所ID（@JimushoID）</param>
    ''' <param name="NaibuID">内部ID（@NaibuID）</param>
    ''' <param name="KamokuNaibuID">勘定科目内部ID（@KamokuNaibuID）</param>
    ''' <param name="HojoNaibuID">補助科目内部ID（@HojoNaibuID）</param>
    ''' <param name="KiKbn">期区分（@KiKbn）</param>
    ''' <returns>財産補助科目年度一括データテーブル[DBSelect]結果をセットしたデータセットクラス</returns>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal KamokuNaibuID As Integer, ByVal HojoNaibuID As Integer, ByVal KiKbn As String, _
          Optional ByVal con As SqlClient.SqlConnection = Nothing, _
          Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
          Optional ByVal DataVersion As Integer = 0) As DataSet

        ' Five-key lookup. KiKbn is a String parameter, while the other IDs after JimushoID are
        ' Integers, so callers pass it as text.
        Dim prmCol As New ParameterCollection

        'SELECT文の生成
        Dim sql As String = ""
        sql = sql & "SELECT * "
        sql = sql & "FROM M_ZaiHojoNenIkkatsu "
        sql = sql & "where JimushoID = @JimushoID "
        sql = sql & "AND "
        sql = sql & "NaibuID = @NaibuID "
        sql = sql & "AND "
        sql = sql & "KamokuNaibuID = @KamokuNaibuID "
        sql = sql & "AND "
        sql = sql & "HojoNaibuID = @HojoNaibuID "
        sql = sql & "AND "
        ' Only the given KiKbn matches, so rows for the same sub-account under another KiKbn value
        ' are left out.
        sql = sql & "KiKbn = @KiKbn "
        sql = sql & "ORDER BY "
        sql = sql & "JimushoID, "
        sql = sql & "NaibuID, "
        sql = sql & "KamokuNaibuID, "
        sql = sql & "HojoNaibuID, "
        sql = sql & "KiKbn"

        ' パラメータを生成
        prmCol.Add("@JimushoID", JimushoID)
        prmCol.Add("@NaibuID", NaibuID)
        prmCol.Add("@KamokuNaibuID", KamokuNaibuID)
        prmCol.Add("@HojoNaibuID", HojoNaibuID)
        ' Five Add calls pair with the five placeholders; each name must appear in the SQL text
        ' above.
        prmCol.Add("@KiKbn", KiKbn)

        'テーブルを読み込んだ結果を返す
        If con Is Nothing Then
            Return Me.ExecSelect(sql, prmCol, AddressOf GetZaiHojoNenIkkatsuSet, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, sql, prmCol, AddressOf GetZaiHojoNenIkkatsuSet, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' 財産補助科目年度一括データテーブルに格納されたデータをデータセットに取得します。<br/>
    ''' </summary>
    ''' <returns>財産補助科目年度一括データテーブル[DBSelect]結果をセットしたデータセットクラス</returns>
    Private Function GetZaiHojoNenIkkatsuSet() As DataSet
        ' Each invocation through the ExecSelect delegate builds a new ZaiHojoNenIkkatsuData
        ' instance.
        Dim NewDs As New ZaiHojoNenIkkatsuData
        ' The same case-sensitive setting as the other factories, so in-memory comparisons of text
        ' columns such as KiKbn distinguish letter case.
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
    ''' <param name="ds">[IN]財産補助科目年度一括データテーブル[DBInsert]データセットクラス</param>
    Public Overrides Function InsertInfo(ByVal ds As DataSet, _
          Optional ByVal con As SqlClient.SqlConnection = Nothing, _
          Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
          Optional ByVal DataVersion As Integer = 0, _
          Optional ByVal UserID As String = "") _
          As Integer Implements ZaiDacInterface.InsertInfo

        ' Inserts use the base bulk-copy path, as ZaiHojoKamokuDac does, and its row count is
        ' returned unchanged.
        Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)

    End Function

    '-----------------------------------------------------------------------------
    '                    UPDATE
    '-----------------------------------------------------------------------------
    ''' <summary>
    ''' データを更新します。
    ''' </summary>
    ''' <returns>更新行数</returns>
    ''' <param name="ds">[IN]財産補助科目年度一括データテーブル[DBUpdate]データセットクラス</param>
    Public Overrides Function UpdateInfo(ByVal ds As DataSet, _
          Optional ByVal con As SqlClient.SqlConnection = Nothing, _
          Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
          Optional ByVal DataVersion As Integer = 0, _
          Optional ByVal UserID As String = "") _
          As Integer Implements ZaiDacInterface.UpdateInfo

        ' A plain pass-through to the base update, with all optional arguments forwarded as
        ' received.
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

        ' Removes every row of the pair, across all accounts, sub-accounts and KiKbn values. The
        ' five-key overload below narrows this to a single key.
        sql = sql & "DELETE FROM M_ZaiHojoNenIkkatsu "
        sql = sql & "WHERE (JimushoID = @JimushoID) "
        sql = sql & "AND "
        sql = sql & "(NaibuID = @NaibuID)"

        ' パラメータを生成
        prmCol.Add("@JimushoID", JimushoID)
        prmCol.Add("@NaibuID", NaibuID)

        'データを更新
        If con Is Nothing Then
            ' The same connection choice as the selects; the count from ExecDelete is returned
            ' directly.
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
    ''' <param name="KiKbn">期区分（@KiKbn）</param>
    ''' <returns>削除行数</returns>
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal KamokuNaibuID As Integer, ByVal HojoNaibuID As Integer, ByVal KiKbn As String, _
          Optional ByVal con As SqlClient.SqlConnection = Nothing, _
          Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
          Optional ByVal DataVersion As Integer = 0) As Integer

        'パラメーターの設定
        Dim prmCol As New ParameterCollection

        ' SQL文の生成
        Dim sql As String = ""

        ' From the NaibuID test on, the fragments end at a closing parenthesis with no space; the
        ' parenthesis alone separates "@NaibuID)AND (", so keep it on any condition added here.
        sql = sql & "DELETE FROM M_ZaiHojoNenIkkatsu "
        sql = sql & "WHERE (JimushoID = @JimushoID) "
        sql = sql & "AND "
        sql = sql & "(NaibuID = @NaibuID)"
        sql = sql & "AND "
        sql = sql & "(KamokuNaibuID = @KamokuNaibuID)"
        sql = sql & "AND "
        sql = sql & "(HojoNaibuID = @HojoNaibuID)"
        sql = sql & "AND "
        sql = sql & "(KiKbn = @KiKbn)"

        ' パラメータを生成
        prmCol.Add("@JimushoID", JimushoID)
        prmCol.Add("@NaibuID", NaibuID)
        prmCol.Add("@KamokuNaibuID", KamokuNaibuID)
        prmCol.Add("@HojoNaibuID", HojoNaibuID)
        ' KiKbn is bound as text, like in the five-key select, so the same value deletes exactly
        ' the row that select returns.
        prmCol.Add("@KiKbn", KiKbn)

        'データを更新
        If con Is Nothing Then
            ' The caller's connection and transaction are used only when con is given.
            Return Me.ExecDelete(sql, prmCol, DataVersion)
        Else
            Return Me.ExecDelete(con, trans, sql, prmCol, DataVersion)
        End If

    End Function
End Class
