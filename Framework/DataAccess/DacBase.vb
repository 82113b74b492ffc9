' Runs parameterized SQL against SQL Server for derived data-access classes and builds simple
' SELECT and DELETE text from typed datasets. The Exec methods come in pairs: an overload without
' a connection opens one from the FINANCE_ENTRY connection string, calls the overload that takes a
' connection, and disposes the connection on return. Passing Nothing as the connection to that
' overload routes back to the self-opening one. Every path ends in CreateCommand, which strips the
' year token, adds a missing @ to parameter names and maps Nothing to DBNull. A caller that passes
' a connection must have opened it, and it keeps ownership of it and of any transaction.
Imports System.Data.SqlClient

Namespace Jalnorex.Ixvorio.Framework.DataAccess

    ''' <summary>
    ''' データアクセスクラスの基底。SQL をパラメータ付きで実行する。
    ''' 接続を渡さないときは "Pap05DB" の接続を開いて実行後に閉じ、
    ''' 接続とトランザクションを渡したときはそれを使う。
    ''' </summary>
    Public MustInherit Class DacBase

        ''' <summary>接続文字列名</summary>
        Protected NotInheritable Class ConnectionName
            ''' <summary>既定の接続文字列名</summary>
            Public Const FINANCE_ENTRY As String = "Pap05DB"
        End Class

        ''' <summary>取得件数を制限しない既定値</summary>
        Protected Const RECORD_NOTLIMIT_NUM_DEFAULT As Integer = 0

        ''' <summary>事務所IDのパラメータ名</summary>
        Protected Const JIMUSHO_ID As String = "@JimushoID"

        ''' <summary>内部IDのパラメータ名</summary>
        Protected Const NAIBU_ID As String = "@NaibuID"

        ''' <summary>SQL 中の年度置換トークン（単一データベースなので空に置き換える）</summary>
        Private Const NendoToken As String = "%NENDO%"

        ''' <summary>検索結果を入れる型付きデータセットを作るメソッド</summary>
        Public Delegate Function GetDataSet() As DataSet

        ''' <summary>検索結果の 1 行を値に変換するメソッド</summary>
        Public Delegate Function ConvertRow(ByVal reader As SqlDataReader) As Object

#Region "Parameter"

        ''' <summary>SQL パラメータ（名前と値）</summary>
        <Serializable()>
        Public Class Parameter
            ''' <summary>パラメータ名（@ 付き）</summary>
            Public Property ParameterName As String
            ''' <summary>値。Nothing は DBNull として渡す</summary>
            Public Property Value As Object

            Public Sub New(ByVal parameterName As String, ByVal value As Object)
                Me.ParameterName = parameterName
                Me.Value = value
            End Sub
        End Class

        ''' <summary>SQL パラメータの集合</summary>
        <Serializable()>
        Public Class ParameterCollection
            Implements IEnumerable

            ''' <summary>
            ''' Parameters keep the order in which they were first added, and CreateCommand adds
            ''' them and GetWhere joins their conditions in that order.
            ''' </summary>
            Private ReadOnly m_List As New List(Of Parameter)

            ''' <summary>パラメータを追加する。同名があれば値を置き換える</summary>
            Public Sub Add(ByVal parameterName As String, Optional ByVal value As Object = Nothing)
                ' Lookup ignores case, so Add("@a", 1) followed by Add("@A", 2) leaves one
                ' parameter with value 2. Names are otherwise compared as given, so "A" and "@A"
                ' stay two entries.
                Dim p As Parameter = Find(parameterName)
                If p Is Nothing Then
                    m_List.Add(New Parameter(parameterName, value))
                Else
                    p.Value = value
                End If
            End Sub

            ''' <summary>位置でパラメータを得る</summary>
            Public ReadOnly Property Items(ByVal index As Integer) As Parameter
                Get
                    ' An index outside 0 to Length - 1 throws from the list.
                    Return m_List(index)
                End Get
            End Property

            ''' <summary>名前でパラメータを得る</summary>
            Public ReadOnly Property Items(ByVal parameterName As String) As Parameter
                Get
                    ' Returns Nothing when no parameter has the name.
                    Return Find(parameterName)
                End Get
            End Property

            ''' <summary>名前でパラメータを得る（Items と同じ）</summary>
            Public ReadOnly Property Item(ByVal parameterName As String) As Parameter
                Get
                    Return Find(parameterName)
                End Get
            End Property

            ''' <summary>パラメータの数</summary>
            Public ReadOnly Property Length As Integer
                Get
                    Return m_List.Count
                End Get
            End Property

            Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
                Return m_List.GetEnumerator()
            End Function

            Private Function Find(ByVal parameterName As String) As Parameter
                For Each p As Parameter In m_List
                    ' This is a linear search, and Add never stores two names that differ only in
                    ' case.
                    If String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase) Then Return p
                Next
                Return Nothing
            End Function
        End Class

#End Region

#Region "ExecSelect"

        ''' <summary>検索してファクトリが作ったデータセットに詰める（自前の接続）</summary>
        Public Function ExecSelect(ByVal sql As String, ByVal params As ParameterCollection, ByVal dsFactory As GetDataSet, Optional ByVal dataVersion As Integer = 0) As DataSet
            Return ExecSelect(CommandType.Text, sql, params, dsFactory, dataVersion)
        End Function

        ''' <summary>検索してファクトリが作ったデータセットに詰める（自前の接続、コマンド種別指定）</summary>
        Public Function ExecSelect(ByVal commandType As CommandType, ByVal sql As String, ByVal params As ParameterCollection, ByVal dsFactory As GetDataSet, Optional ByVal dataVersion As Integer = 0) As DataSet
            ' The connection is disposed when the inner call returns; the returned DataSet is
            ' disconnected, so it stays usable.
            Using con As SqlConnection = Connection.Create(ConnectionName.FINANCE_ENTRY)
                con.Open()
                Return ExecSelect(con, Nothing, commandType, sql, params, dsFactory, dataVersion)
            End Using
        End Function

        ''' <summary>検索してファクトリが作ったデータセットに詰める（呼び出し元の接続とトランザクション）</summary>
        Public Function ExecSelect(ByVal con As SqlConnection, ByVal trans As SqlTransaction, ByVal sql As String, ByVal params As ParameterCollection, ByVal dsFactory As GetDataSet, Optional ByVal dataVersion As Integer = 0) As DataSet
            Return ExecSelect(con, trans, CommandType.Text, sql, params, dsFactory, dataVersion)
        End Function

        ''' <summary>検索してファクトリが作ったデータセットに詰める（呼び出し元の接続とトランザクション、コマンド種別指定）</summary>
        Public Function ExecSelect(ByVal con As SqlConnection, ByVal trans As SqlTransaction, ByVal commandType As CommandType, ByVal sql As String, ByVal params As ParameterCollection, ByVal dsFactory As GetDataSet, Optional ByVal dataVersion As Integer = 0) As DataSet
            ' A Nothing connection falls back to the self-opening overload, which opens one and
            ' calls back here with it.
            If con Is Nothing Then Return ExecSelect(commandType, sql, params, dsFactory, dataVersion)
            ' Without a factory, the results go into an untyped DataSet whose tables the adapter
            ' creates.
            Dim ds As DataSet = If(dsFactory Is Nothing, New DataSet(), dsFactory.Invoke())
            Using cmd As SqlCommand = CreateCommand(con, trans, commandType, sql, params, dataVersion)
                Using da As New SqlDataAdapter(cmd)
                    If ds.Tables.Count > 0 Then
                        ' 型付きデータセットの最初のテーブルへ詰める（複数結果は定義順のテーブルへ）
                        For i As Integer = 0 To ds.Tables.Count - 1
                            If i = 0 Then
                                da.TableMappings.Add("Table", ds.Tables(0).TableName)
                            Else
                                da.TableMappings.Add("Table" & i.ToString(), ds.Tables(i).TableName)
                            End If
                        Next
                    End If
                    ' The caller's setting is saved so it can be restored after filling.
                    Dim enforce As Boolean = ds.EnforceConstraints
                    ' Constraints stay off during filling, so rows whose related rows arrive
                    ' later, or never, don't fail midway; they are checked once at the end.
                    ds.EnforceConstraints = False
                    If ds.Tables.Count > 1 Then
                        ' 結果ごとに定義順のテーブルへ詰める。ただしそのテーブルが結果の最初の列を持たず、ほかのテーブルが
                        ' 持つときはそのテーブルへ(レポート用のデータセットは、結果の表の前にマスタの表を持つことがある)
                        Dim results As New DataSet()
                        ' In this branch the adapter fills a scratch DataSet under its default
                        ' names, and the rows are then copied into the typed tables by the rules
                        ' below.
                        da.TableMappings.Clear()
                        da.Fill(results)
                        ' Results are matched to typed tables by position first, so the second
                        ' result normally goes to the second table.
                        For i As Integer = 0 To results.Tables.Count - 1
                            Dim result As DataTable = results.Tables(i)
                            ' A result with no typed table at its position is added as a copy
                            ' under its default name, such as Table2.
                            If i >= ds.Tables.Count Then ds.Tables.Add(result.Copy()) : Continue For
                            Dim target As DataTable = ds.Tables(i)
                            If result.Columns.Count > 0 AndAlso Not target.Columns.Contains(result.Columns(0).ColumnName) Then
                                ' The first typed table that has the result's first column is
                                ' taken; if no table has it, the table at the same position is
                                ' kept.
                                target = If(ds.Tables.Cast(Of DataTable)().FirstOrDefault(Function(t) t.Columns.Contains(result.Columns(0).ColumnName)), target)
                            End If
                            ' OverwriteChanges loads the rows as Unchanged and, where the table
                            ' has a primary key, replaces matching rows with the incoming values.
                            target.Load(result.CreateDataReader(), LoadOption.OverwriteChanges)
                        Next
                    Else
                        ' With one typed table or none, the adapter fills directly through the
                        ' mappings above.
                        da.Fill(ds)
                    End If
                    Try
                        ' Restoring the caller's setting checks all loaded rows at once.
                        ds.EnforceConstraints = enforce
                    Catch ex As ConstraintException
                        ' 結果が型付きデータセットの制約に合わないときは制約なしのまま返す
                    End Try
                End Using
            End Using
            Return ds
        End Function

        ''' <summary>検索して 1 行ずつ変換した値の一覧を返す（自前の接続）</summary>
        Public Function ExecSelect(ByVal commandType As CommandType, ByVal sql As String, ByVal params As ParameterCollection, ByVal converter As ConvertRow, Optional ByVal dataVersion As Integer = 0) As List(Of Object)
            Using con As SqlConnection = Connection.Create(ConnectionName.FINANCE_ENTRY)
                con.Open()
                Return ExecSelect(con, Nothing, commandType, sql, params, converter, dataVersion)
            End Using
        End Function

        ''' <summary>検索して 1 行ずつ変換した値の一覧を返す（呼び出し元の接続とトランザクション）</summary>
        Public Function ExecSelect(ByVal con As SqlConnection, ByVal trans As SqlTransaction, ByVal commandType As CommandType, ByVal sql As String, ByVal params As ParameterCollection, ByVal converter As ConvertRow, Optional ByVal dataVersion As Integer = 0) As List(Of Object)
            If con Is Nothing Then Return ExecSelect(commandType, sql, params, converter, dataVersion)
            Dim result As New List(Of Object)
            Using cmd As SqlCommand = CreateCommand(con, trans, commandType, sql, params, dataVersion)
                Using reader As SqlDataReader = cmd.ExecuteReader()
                    Do
                        While reader.Read()
                            ' The converter runs once for each row of every result set, with the
                            ' reader positioned on that row. The reader is closed when this method
                            ' returns, so the converter must copy values out instead of keeping
                            ' the reader.
                            result.Add(converter.Invoke(reader))
                        End While
                    Loop While reader.NextResult()
                End Using
            End Using
            Return result
        End Function

#End Region

#Region "ExecScalar"

        ''' <summary>SQL を実行して最初の行の最初の列を返す（自前の接続）</summary>
        Public Function ExecScalar(ByVal sql As String, ByVal params As ParameterCollection, Optional ByVal dataVersion As Integer = 0) As Object
            Return ExecScalar(CommandType.Text, sql, params, dataVersion)
        End Function

        ''' <summary>SQL を実行して最初の行の最初の列を返す（自前の接続、コマンド種別指定）</summary>
        Public Function ExecScalar(ByVal commandType As CommandType, ByVal sql As String, ByVal params As ParameterCollection, Optional ByVal dataVersion As Integer = 0) As Object
            Using con As SqlConnection = Connection.Create(ConnectionName.FINANCE_ENTRY)
                con.Open()
                Return ExecScalar(con, Nothing, commandType, sql, params, dataVersion)
            End Using
        End Function

        ''' <summary>SQL を実行して最初の行の最初の列を返す（呼び出し元の接続とトランザクション）</summary>
        Public Function ExecScalar(ByVal con As SqlConnection, ByVal trans As SqlTransaction, ByVal sql As String, ByVal params As ParameterCollection, Optional ByVal dataVersion As Integer = 0) As Object
            Return ExecScalar(con, trans, CommandType.Text, sql, params, dataVersion)
        End Function

        ''' <summary>SQL を実行して最初の行の最初の列を返す（呼び出し元の接続とトランザクション、コマンド種別指定）</summary>
        Public Function ExecScalar(ByVal con As SqlConnection, ByVal trans As SqlTransaction, ByVal commandType As CommandType, ByVal sql As String, ByVal params As ParameterCollection, Optional ByVal dataVersion As Integer = 0) As Object
            If con Is Nothing Then Return ExecScalar(commandType, sql, params, dataVersion)
            Using cmd As SqlCommand = CreateCommand(con, trans, commandType, sql, params, dataVersion)
                ' Returns Nothing when the query returns no rows and DBNull.Value when that first
                ' column is NULL, so callers must check for both.
                Return cmd.ExecuteScalar()
            End Using
        End Function

#End Region

#Region "ExecInsert / ExecUpdate / ExecDelete"

        ''' <summary>INSERT を実行し、影響を受けた行数を返す（自前の接続）</summary>
        Public Function ExecInsert(ByVal sql As String, ByVal params As ParameterCollection, Optional ByVal dataVersion As Integer = 0) As Integer
            ' Passing Nothing as the connection makes ExecNonQuery open and close its own.
            Return ExecNonQuery(Nothing, Nothing, CommandType.Text, sql, params, dataVersion)
        End Function

        ''' <summary>INSERT を実行し、影響を受けた行数を返す（呼び出し元の接続とトランザクション）</summary>
        Public Function ExecInsert(ByVal con As SqlConnection, ByVal trans As SqlTransaction, ByVal sql As String, ByVal params As ParameterCollection, Optional ByVal dataVersion As Integer = 0) As Integer
            Return ExecNonQuery(con, trans, CommandType.Text, sql, params, dataVersion)
        End Function

        ''' <summary>データセットのテーブルの全行を指定テーブルへ一括で INSERT する（自前の接続）</summary>
        ''' <param name="ds">挿入する行を持つデータセット</param>
        ''' <param name="sourceTableName">データセット内のテーブル名</param>
        ''' <param name="destinationTableName">挿入先のテーブル名</param>
        Public Function ExecInsert(ByVal ds As DataSet, ByVal sourceTableName As String, ByVal destinationTableName As String, Optional ByVal dataVersion As Integer = 0) As Integer
            Using con As SqlConnection = Connection.Create(ConnectionName.FINANCE_ENTRY)
                con.Open()
                Return ExecInsert(ds, sourceTableName, destinationTableName, con, Nothing, dataVersion)
            End Using
        End Function

        ''' <summary>データセットのテーブルの全行を指定テーブルへ一括で INSERT する（呼び出し元の接続とトランザクション）</summary>
        Public Function ExecInsert(ByVal ds As DataSet, ByVal sourceTableName As String, ByVal destinationTableName As String, ByVal con As SqlConnection, ByVal trans As SqlTransaction, Optional ByVal dataVersion As Integer = 0) As Integer
            If con Is Nothing Then Return ExecInsert(ds, sourceTableName, destinationTableName, dataVersion)
            ' A name not in the dataset gives Nothing here, and reading its columns then throws.
            Dim table As DataTable = ds.Tables(sourceTableName)
            Dim columns As New List(Of DataColumn)
            For Each col As DataColumn In table.Columns
                ' RowVersion はサーバーが振るので挿入しない
                If Not String.Equals(col.ColumnName, "RowVersion", StringComparison.OrdinalIgnoreCase) Then columns.Add(col)
            Next
            Dim names As New List(Of String)
            Dim marks As New List(Of String)
            For i As Integer = 0 To columns.Count - 1
                ' Columns keep the dataset's order, so @p0 holds the first inserted column.
                names.Add(columns(i).ColumnName)
                marks.Add("@p" & i.ToString())
            Next
            ' One statement serves every row: columns A, RowVersion and B into T give "INSERT INTO
            ' T (A,B) VALUES (@p0,@p1)". Table and column names go into the text as given.
            Dim sql As String = String.Format("INSERT INTO {0} ({1}) VALUES ({2})", destinationTableName, String.Join(",", names.ToArray()), String.Join(",", marks.ToArray()))
            Dim result As Integer = 0
            For Each row As DataRow In table.Rows
                ' Deleted rows are skipped because their current values can't be read; added,
                ' modified and unchanged rows are all inserted.
                If row.RowState = DataRowState.Deleted Then Continue For
                Dim params As New ParameterCollection
                For i As Integer = 0 To columns.Count - 1
                    params.Add(marks(i), row(columns(i)))
                Next
                ' Each row runs as its own command, and the counts of affected rows are summed.
                ' Without a transaction, rows inserted before a failing row remain in the table.
                result += ExecNonQuery(con, trans, CommandType.Text, sql, params, dataVersion)
            Next
            Return result
        End Function

        ''' <summary>UPDATE を実行し、影響を受けた行数を返す（自前の接続）</summary>
        Public Function ExecUpdate(ByVal sql As String, ByVal params As ParameterCollection, Optional ByVal dataVersion As Integer = 0) As Integer
            Return ExecNonQuery(Nothing, Nothing, CommandType.Text, sql, params, dataVersion)
        End Function

        ''' <summary>UPDATE を実行し、影響を受けた行数を返す（自前の接続、コマンド種別指定）</summary>
        Public Function ExecUpdate(ByVal commandType As CommandType, ByVal sql As String, ByVal params As ParameterCollection, Optional ByVal dataVersion As Integer = 0) As Integer
            Return ExecNonQuery(Nothing, Nothing, commandType, sql, params, dataVersion)
        End Function

        ''' <summary>UPDATE を実行し、影響を受けた行数を返す（呼び出し元の接続とトランザクション）</summary>
        Public Function ExecUpdate(ByVal con As SqlConnection, ByVal trans As SqlTransaction, ByVal sql As String, ByVal params As ParameterCollection, Optional ByVal dataVersion As Integer = 0) As Integer
            Return ExecNonQuery(con, trans, CommandType.Text, sql, params, dataVersion)
        End Function

        ''' <summary>UPDATE を実行し、影響を受けた行数を返す（呼び出し元の接続とトランザクション、コマンド種別指定）</summary>
        Public Function ExecUpdate(ByVal con As SqlConnection, ByVal trans As SqlTransaction, ByVal commandType As CommandType, ByVal sql As String, ByVal params As ParameterCollection, Optional ByVal dataVersion As Integer = 0) As Integer
            Return ExecNonQuery(con, trans, commandType, sql, params, dataVersion)
        End Function

        ''' <summary>DELETE を実行し、影響を受けた行数を返す（自前の接続）</summary>
        Public Function ExecDelete(ByVal sql As String, ByVal params As ParameterCollection, Optional ByVal dataVersion As Integer = 0) As Integer
            Return ExecNonQuery(Nothing, Nothing, CommandType.Text, sql, params, dataVersion)
        End Function

        ''' <summary>DELETE を実行し、影響を受けた行数を返す（呼び出し元の接続とトランザクション）</summary>
        Public Function ExecDelete(ByVal con As SqlConnection, ByVal trans As SqlTransaction, ByVal sql As String, ByVal params As ParameterCollection, Optional ByVal dataVersion As Integer = 0) As Integer
            Return ExecNonQuery(con, trans, CommandType.Text, sql, params, dataVersion)
        End Function

#End Region

#Region "SQL 作成"

        ''' <summary>
        ''' 型付きデータセットの最初のテーブルの全列を読む SELECT 文を作る（条件なし）
        ''' </summary>
        ''' <param name="ds">テーブル名と列を与えるデータセット</param>
        ''' <param name="subName">テーブル名の後ろに付ける文字列（通常は空）</param>
        Public Function GetSelectSQL(ByVal ds As DataSet, ByVal subName As String) As String
            ' Only the first table is used, and a dataset without tables makes this index throw.
            Dim table As DataTable = ds.Tables(0)
            Dim names As New List(Of String)
            For Each col As DataColumn In table.Columns
                names.Add(col.ColumnName)
            Next
            ' For table T with columns A and B and an empty subName, this gives "SELECT A, B FROM
            ' T". subName is appended directly, with no space before it.
            Return String.Format("SELECT {0} FROM {1}{2}", String.Join(", ", names.ToArray()), table.TableName, subName)
        End Function

        ''' <summary>
        ''' 型付きデータセットの最初のテーブルの全列を、パラメータ名（@ を除く）の列が等しい行について読む SELECT 文を作る
        ''' </summary>
        Public Function GetSelectSQL(ByVal ds As DataSet, ByVal params As ParameterCollection, ByVal subName As String) As String
            ' With parameters JimushoID and NaibuID, this appends " WHERE JimushoID = @JimushoID
            ' AND NaibuID = @NaibuID", and the same parameters must be passed to the Exec call
            ' that runs the text.
            Return GetSelectSQL(ds, subName) & GetWhere(params)
        End Function

        ''' <summary>
        ''' 型付きデータセットの最初のテーブルから、パラメータ名（@ を除く）の列が等しい行を消す DELETE 文を作る
        ''' </summary>
        Public Function GetDeleteSQL(ByVal ds As DataSet, ByVal params As ParameterCollection) As String
            ' With no parameters there is no WHERE clause, so the statement deletes every row of
            ' the table.
            Return String.Format("DELETE FROM {0}", ds.Tables(0).TableName) & GetWhere(params)
        End Function

        ''' <summary>名前のテーブルの列名を並べる（withPrefix なら先頭に @ を付ける）</summary>
        Public Function GetColumnInfos(ByVal ds As DataSet, ByVal withPrefix As Boolean, ByVal tableName As String) As ArrayList
            Dim names As New ArrayList
            For Each col As DataColumn In ds.Tables(tableName).Columns
                ' withPrefix turns column A into "@A", the form CreateCommand gives parameter
                ' names.
                names.Add(If(withPrefix, "@", String.Empty) & col.ColumnName)
            Next
            Return names
        End Function

        ''' <summary>パラメータごとに "列 = @列" を AND でつないだ WHERE 句（パラメータなしは空）</summary>
        Private Shared Function GetWhere(ByVal params As ParameterCollection) As String
            Dim conditions As New List(Of String)
            If params IsNot Nothing Then
                For Each p As Parameter In params
                    ' Names are accepted with or without @, using the same rule as CreateCommand,
                    ' so each condition matches its command parameter.
                    Dim name As String = If(p.ParameterName.StartsWith("@"), p.ParameterName, "@" & p.ParameterName)
                    ' The column is the parameter name without its @, so each parameter name must
                    ' also be a column name of the table.
                    conditions.Add(String.Format("{0} = {1}", name.Substring(1), name))
                Next
            End If
            If conditions.Count = 0 Then Return String.Empty
            Return " WHERE " & String.Join(" AND ", conditions.ToArray())
        End Function

#End Region

#Region "内部"

        ''' <summary>更新系 SQL を実行する。接続が Nothing なら自前で開いて閉じる</summary>
        Private Function ExecNonQuery(ByVal con As SqlConnection, ByVal trans As SqlTransaction, ByVal commandType As CommandType, ByVal sql As String, ByVal params As ParameterCollection, ByVal dataVersion As Integer) As Integer
            If con Is Nothing Then
                ' The connection opened here is disposed when the command returns, and with no
                ' transaction the statement commits on its own.
                Using own As SqlConnection = Connection.Create(ConnectionName.FINANCE_ENTRY)
                    own.Open()
                    Return ExecNonQuery(own, Nothing, commandType, sql, params, dataVersion)
                End Using
            End If
            Using cmd As SqlCommand = CreateCommand(con, trans, commandType, sql, params, dataVersion)
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        ''' <summary>パラメータ付きのコマンドを作る</summary>
        Private Shared Function CreateCommand(ByVal con As SqlConnection, ByVal trans As SqlTransaction, ByVal commandType As CommandType, ByVal sql As String, ByVal params As ParameterCollection, ByVal dataVersion As Integer) As SqlCommand
            ' The year token is removed wherever it appears, so "SELECT * FROM %NENDO%T" becomes
            ' "SELECT * FROM T". A transaction, when given, must belong to con.
            Dim cmd As New SqlCommand(sql.Replace(NendoToken, String.Empty), con, trans)
            cmd.CommandType = commandType
            ' A timeout of 0 lets commands run with no time limit.
            cmd.CommandTimeout = 0
            If params IsNot Nothing Then
                For Each p As Parameter In params
                    Dim name As String = If(p.ParameterName.StartsWith("@"), p.ParameterName, "@" & p.ParameterName)
                    ' AddWithValue infers the SQL type from the value's runtime type, and Nothing
                    ' becomes DBNull.Value because ADO.NET treats a null parameter value as not
                    ' supplied.
                    cmd.Parameters.AddWithValue(name, If(p.Value Is Nothing, DBNull.Value, p.Value))
                Next
            End If
            ' The caller disposes the returned command, and every caller here wraps it in Using.
            Return cmd
        End Function

#End Region

    End Class

End Namespace
