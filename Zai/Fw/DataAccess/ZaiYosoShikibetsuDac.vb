' Reads and deletes rows of the M_ZaiYosoShikibetsu table, and passes inserts and updates on to
' ZaiDacBase. Each select builds parameterised SQL text and a ParameterCollection, then calls
' ExecSelect with a delegate to GetZaiYosoShikibetsuSet, which supplies the case-sensitive typed
' dataset for the result. Every select and delete takes the same optional connection, transaction
' and DataVersion arguments. Each one picks an ExecSelect or ExecDelete overload by whether a
' connection was passed, so a caller can run several calls on one connection and transaction. The
' interface-bound members act on a whole JimushoID. The extra overloads narrow by the four columns
' or by a fixed KamokuKbn.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Base
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports System.Data
Imports System.Data.SqlClient


''' <summary>
''' Serves ZaiDacInterface for this table. Its interface-bound SelectInfo and DeleteInfo put only
''' JimushoID in their WHERE clause, so they read or remove every row with that JimushoID at once.
''' </summary>
Public Class ZaiYosoShikibetsuDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

#Region "定数"
#End Region

    ''' <summary>
    ''' データセット識別子
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            ' Equals the name of the typed dataset class created in GetZaiYosoShikibetsuSet, so if
            ' either is renamed the two should be kept in step.
            Return "ZaiYosoShikibetsuData"
        End Get
    End Property

    '-----------------------------------------------------------------------
    ' SelectInfo（主キーでの取得）
    '-----------------------------------------------------------------------
    ''' <summary>
    ''' 情報の取得
    ''' </summary>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, _
                                         ByVal NaibuID As Integer, _
                                         Optional ByVal con As SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0 _
                                         ) As DataSet Implements ZaiDacInterface.SelectInfo

        ' The SQL text and the parameter collection are locals rebuilt on every call, so nothing
        ' carries over between calls on the same instance.
        Dim param As New DacBase.ParameterCollection
        Dim sql As String = ""

        ' SQL文の作成
        sql += "SELECT * "
        sql += "FROM M_ZaiYosoShikibetsu "
        ' JimushoID reaches the server as the named parameter @JimushoID rather than being spliced
        ' into the text. The name here must match the key passed to param.Add below.
        sql += "where JimushoID = @JimushoID "
        ' Every returned row has the same JimushoID, so this ORDER BY does not fix the order of
        ' rows within the result.
        sql += "ORDER BY "
        sql += "JimushoID"

        ' パラメータの設定
        param.Add("@JimushoID", JimushoID)


        ' SQLを実行
        If (con Is Nothing) Then
            ' Without a connection, the overload with no connection or transaction is used, and
            ' trans is not passed on even if the caller supplied one.
            Return ExecSelect(sql, param, New DacBase.GetDataSet(AddressOf GetZaiYosoShikibetsuSet), DataVersion)
        Else
            ' With a connection, trans is forwarded exactly as given, Nothing included, so the
            ' read can take part in a transaction the caller already opened on con.
            Return ExecSelect(con, trans, sql, param, New DacBase.GetDataSet(AddressOf GetZaiYosoShikibetsuSet), DataVersion)
        End If

    End Function

    '-----------------------------------------------------------------------
    ' SelectInfo（主キーでの取得）
    '-----------------------------------------------------------------------
    ''' <summary>
    ''' 情報の取得
    ''' </summary>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, _
                                         ByVal KamokuKbn As String, _
                                         ByVal YosoShikibetsuID As String, _
                                         ByVal YosoKbn As String, _
                                         Optional ByVal con As SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0 _
                                         ) As DataSet

        ' Not bound to ZaiDacInterface, so it is reached only through a ZaiYosoShikibetsuDac
        ' reference. It pins JimushoID, KamokuKbn, YosoShikibetsuID and YosoKbn by equality.
        Dim param As New DacBase.ParameterCollection
        Dim sql As String = ""

        ' SQL文の作成
        sql += "SELECT * "
        sql += "FROM M_ZaiYosoShikibetsu "
        sql += "where JimushoID = @JimushoID "
        sql += "AND "
        sql += "KamokuKbn = @KamokuKbn "
        sql += "AND "
        sql += "YosoShikibetsuID = @YosoShikibetsuID "
        sql += "AND "
        sql += "YosoKbn = @YosoKbn "
        sql += "ORDER BY "
        sql += "JimushoID, "
        sql += "KamokuKbn, "
        sql += "YosoShikibetsuID, "
        sql += "YosoKbn"

        ' パラメータの設定
        param.Add("@JimushoID", JimushoID)
        ' Each placeholder in the WHERE clause has a matching Add here. Adding a condition to the
        ' text without its Add, or the reverse, leaves the statement and its parameters out of
        ' step.
        param.Add("@KamokuKbn", KamokuKbn)
        param.Add("@YosoShikibetsuID", YosoShikibetsuID)
        param.Add("@YosoKbn", YosoKbn)

        ' SQLを実行
        If (con Is Nothing) Then
            Return ExecSelect(sql, param, New DacBase.GetDataSet(AddressOf GetZaiYosoShikibetsuSet), DataVersion)
        Else
            Return ExecSelect(con, trans, sql, param, New DacBase.GetDataSet(AddressOf GetZaiYosoShikibetsuSet), DataVersion)
        End If

    End Function

    '-----------------------------------------------------------------------
    ' SelectInfo（科目での取得）
    '-----------------------------------------------------------------------
    ''' <summary>
    ''' 情報の取得
    ''' </summary>
    Public Function SelectInfoByKamoku(ByVal JimushoID As String, _
                                         ByVal YosoShikibetsuID As String, _
                                         Optional ByVal con As SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0 _
                                         ) As DataSet

        ' Same shape as the four-column overload, except that KamokuKbn is written into the SQL as
        ' the literal '0' and YosoKbn is left free. It returns every YosoKbn row for the given
        ' JimushoID and YosoShikibetsuID under that KamokuKbn.
        Dim param As New DacBase.ParameterCollection
        Dim sql As String = ""

        ' SQL文の作成
        sql += "SELECT * "
        sql += "FROM M_ZaiYosoShikibetsu "
        sql += "where JimushoID = @JimushoID "
        sql += "AND "
        ' This literal is the only difference from SelectInfoByGokei, which uses '1' in the same
        ' place.
        sql += "KamokuKbn = '0' "
        sql += "AND "
        sql += "YosoShikibetsuID = @YosoShikibetsuID "
        sql += "ORDER BY "
        sql += "JimushoID, "
        sql += "KamokuKbn, "
        sql += "YosoShikibetsuID, "
        ' YosoKbn is the only key column not pinned by the WHERE clause, so it alone decides the
        ' order. For example, rows with YosoKbn 'B' and 'A' come back as 'A' then 'B' under the
        ' server's collation.
        sql += "YosoKbn"

        ' パラメータの設定
        param.Add("@JimushoID", JimushoID)
        ' Only two parameters are needed because KamokuKbn is fixed in the text rather than bound.
        param.Add("@YosoShikibetsuID", YosoShikibetsuID)

        ' SQLを実行
        If (con Is Nothing) Then
            Return ExecSelect(sql, param, New DacBase.GetDataSet(AddressOf GetZaiYosoShikibetsuSet), DataVersion)
        Else
            Return ExecSelect(con, trans, sql, param, New DacBase.GetDataSet(AddressOf GetZaiYosoShikibetsuSet), DataVersion)
        End If

    End Function

    '-----------------------------------------------------------------------
    ' SelectInfo（合計での取得）
    '-----------------------------------------------------------------------
    ''' <summary>
    ''' 情報の取得
    ''' </summary>
    Public Function SelectInfoByGokei(ByVal JimushoID As String, _
                                         ByVal YosoShikibetsuID As String, _
                                         Optional ByVal con As SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0 _
                                         ) As DataSet

        ' Mirrors SelectInfoByKamoku with KamokuKbn fixed to '1'. A change to the column list,
        ' filter or ordering of one should be weighed against the other.
        Dim param As New DacBase.ParameterCollection
        Dim sql As String = ""

        ' SQL文の作成
        sql += "SELECT * "
        sql += "FROM M_ZaiYosoShikibetsu "
        sql += "where JimushoID = @JimushoID "
        sql += "AND "
        sql += "KamokuKbn = '1' "
        sql += "AND "
        sql += "YosoShikibetsuID = @YosoShikibetsuID "
        sql += "ORDER BY "
        sql += "JimushoID, "
        sql += "KamokuKbn, "
        sql += "YosoShikibetsuID, "
        sql += "YosoKbn"

        ' パラメータの設定
        param.Add("@JimushoID", JimushoID)
        param.Add("@YosoShikibetsuID", YosoShikibetsuID)

        ' SQLを実行
        If (con Is Nothing) Then
            Return ExecSelect(sql, param, New DacBase.GetDataSet(AddressOf GetZaiYosoShikibetsuSet), DataVersion)
        Else
            Return ExecSelect(con, trans, sql, param, New DacBase.GetDataSet(AddressOf GetZaiYosoShikibetsuSet), DataVersion)
        End If

    End Function

    '-----------------------------------------------------------------------
    ' データセットの取得
    '-----------------------------------------------------------------------
    ''' <summary>
    ''' データセットの取得
    ''' </summary>
    Private Function GetZaiYosoShikibetsuSet() As DataSet

        ' Invoked through the DacBase.GetDataSet delegate passed to ExecSelect by each select. It
        ' builds a new ZaiYosoShikibetsuData on every call, so no dataset instance is shared
        ' between results.
        Dim ds As New ZaiYosoShikibetsuData
        ' CaseSensitive makes string comparisons inside the dataset distinguish case, covering
        ' DataTable.Select, RowFilter, sorting and unique constraints. For example, 'a' and 'A'
        ' then count as different values.
        ds.CaseSensitive = True

        Return ds

    End Function

    '-----------------------------------------------------------------------
    ' InsertInfo
    '-----------------------------------------------------------------------
    ''' <summary>
    ''' 情報の登録
    ''' </summary>
    ''' <param name="ds">対象のデータセット</param>
    ''' <param name="con">使用するコネクション（Nothingの場合は内部でコネクション生成）</param>
    ''' <param name="trans">使用するトランザクション（Nothingの場合はトランザクション無し）</param>
    ''' <param name="DataVersion">データバージョン(0(現在),1(問い合わせ分),...)</param>
    ''' <returns>影響を受けたテーブルの行数</returns>
    Public Overrides Overloads Function InsertInfo(ByVal ds As DataSet, _
                                                   Optional ByVal con As SqlConnection = Nothing, _
                                                   Optional ByVal trans As SqlTransaction = Nothing, _
                                                   Optional ByVal DataVersion As Integer = 0, _
                                                   Optional ByVal UserID As String = "" _
                                                   ) As Integer Implements ZaiDacInterface.InsertInfo
        ' Adds no behaviour of its own. The override binds ZaiDacBase.InsertInfo to
        ' ZaiDacInterface.InsertInfo and returns whatever the base returns.
        Return MyBase.InsertInfo(ds, con, trans, DataVersion, UserID)
    End Function

    '-----------------------------------------------------------------------
    ' UpdateInfo
    '-----------------------------------------------------------------------
    ''' <summary>
    ''' 情報の更新
    ''' </summary>
    ''' <param name="ds">対象のデータセット</param>
    ''' <param name="con">使用するコネクション（Nothingの場合は内部でコネクション生成）</param>
    ''' <param name="trans">使用するトランザクション（Nothingの場合はトランザクション無し）</param>
    ''' <param name="DataVersion">データバージョン(0(現在),1(問い合わせ分),...)</param>
    ''' <returns>影響を受けたテーブルの行数</returns>
    Public Overrides Overloads Function UpdateInfo(ByVal ds As DataSet, _
                                                   Optional ByVal con As SqlConnection = Nothing, _
                                                   Optional ByVal trans As SqlTransaction = Nothing, _
                                                   Optional ByVal DataVersion As Integer = 0, _
                                                   Optional ByVal UserID As String = "" _
                                                   ) As Integer Implements ZaiDacInterface.UpdateInfo

        ' Likewise binds ZaiDacBase.UpdateInfo to ZaiDacInterface.UpdateInfo, passing every
        ' argument through unchanged.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function


    '-----------------------------------------------------------------------
    ' DeleteInfo（主キーの指定なし）
    '-----------------------------------------------------------------------
    ''' <summary>
    ''' 情報の削除
    ''' </summary>
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, _
                                         ByVal NaibuID As Integer, _
                                         Optional ByVal con As SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0 _
                                         ) As Integer Implements ZaiDacInterface.DeleteInfo

        ' parameter and sql
        Dim param As New DacBase.ParameterCollection
        ' Removes every M_ZaiYosoShikibetsu row with the given JimushoID, whatever the other
        ' column values. The returned count comes from ExecDelete.
        Dim sql As String = ""

        ' SQL文の作成
        sql += "DELETE FROM M_ZaiYosoShikibetsu "
        sql += "WHERE (JimushoID = @JimushoID) "

        ' パラメータの設定
        param.Add("@JimushoID", JimushoID)

        ' SQLを実行
        If (con Is Nothing) Then
            ' As in the selects, trans is used only when a connection is passed. Passing both lets
            ' this delete commit or roll back together with other work on that transaction.
            Return ExecDelete(sql, param, DataVersion)
        Else
            Return ExecDelete(con, trans, sql, param, DataVersion)
        End If

    End Function

    '-----------------------------------------------------------------------
    ' DeleteInfo（主キー指定）
    '-----------------------------------------------------------------------
    ''' <summary>
    ''' 情報の削除
    ''' </summary>
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, _
                                         ByVal KamokuKbn As String, _
                                         ByVal YosoShikibetsuID As String, _
                                         ByVal YosoKbn As String, _
                                         Optional ByVal con As SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0 _
                                         ) As Integer

        ' parameter and sql
        Dim param As New DacBase.ParameterCollection
        ' Removes only rows that match all four columns. Like its select counterpart, it is not
        ' bound to ZaiDacInterface.
        Dim sql As String = ""

        ' SQL文の作成
        sql += "DELETE FROM M_ZaiYosoShikibetsu "
        sql += "WHERE (JimushoID = @JimushoID) "
        sql += "AND "
        sql += "(KamokuKbn = @KamokuKbn)"
        sql += "AND "
        sql += "(YosoShikibetsuID = @YosoShikibetsuID)"
        sql += "AND "
        sql += "(YosoKbn = @YosoKbn)"


        ' パラメータの設定
        param.Add("@JimushoID", JimushoID)
        ' These four names must stay identical to the placeholders in the DELETE text above.
        param.Add("@KamokuKbn", KamokuKbn)
        param.Add("@YosoShikibetsuID", YosoShikibetsuID)
        param.Add("@YosoKbn", YosoKbn)

        ' SQLを実行
        If (con Is Nothing) Then
            Return ExecDelete(sql, param, DataVersion)
        Else
            Return ExecDelete(con, trans, sql, param, DataVersion)
        End If

    End Function

End Class
