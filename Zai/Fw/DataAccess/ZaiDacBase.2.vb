' Builds SQL from the first table of a DataSet and runs it through the inherited DacBase Exec
' helpers, so derived data-access classes can insert, update, column-update or merge whole tables
' without hand-written SQL. Each write method first stamps audit columns on the rows, then uses
' the caller's connection and transaction when con is given, or the connection-less Exec overloads
' when con is Nothing. InsertInfo and UpdateInfo build one SQL text and one ParameterCollection,
' overwrite only the parameter values for each row, and sum the per-row counts. ExecMarge stages
' the rows in a #MargeData temp table and issues one MERGE inside a transaction, which it opens
' itself when none is passed. EditQueryData and AddParameter rename and merge the parameters of
' several QueryData objects so their queries can share one collection.
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.DataAccess

''' <summary>
''' The class declares no fields, so each member works only from its arguments and the inherited
''' DacBase helpers.
''' </summary>
Public MustInherit Class ZaiDacBase
    Inherits Framework.DataAccess.DacBase


#Region "QueryData"
    ''' <summary>
    ''' 発行するクエリデータ
    ''' </summary>
    Public Class QueryData
        ''' <summary>
        ''' Pairs a SQL text with its parameters; EditQueryData rewrites Query in place to match
        ''' renamed parameters.
        ''' </summary>
        Private _Query As String
        Public Property Query() As String
            Get
                Return _Query
            End Get
            Set(ByVal Value As String)
                _Query = Value
            End Set
        End Property

        ''' <summary>
        ''' Typed as Object, but EditQueryData and AddParameter cast it with CType to
        ''' DacBase.ParameterCollection, so it must hold one.
        ''' </summary>
        Private _Parameter As Object
        Public Property Parameter() As Object
            Get
                Return _Parameter
            End Get
            Set(ByVal Value As Object)
                _Parameter = Value
            End Set
        End Property
    End Class

#End Region

#Region "Insert"

    ''' <summary>
    ''' データセットの情報をDBにinsert（プライマリキー制約に注意）
    ''' </summary>
    ''' <param name="ds">insert情報が含まれているデータセット</param>
    ''' <returns>影響を受けたレコード数</returns>
    Public Overridable Overloads Function InsertInfo(ByVal ds As DataSet, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer

        ' useColumn is True only until the first name is written, so a comma goes between names
        ' and never before the first one.
        Dim useColumn As Boolean
        Dim result As Integer

        Dim params As New Framework.DataAccess.DacBase.ParameterCollection
        ' Only the first table is used, and its TableName becomes the target table in the SQL text
        ' exactly as given.
        Dim tableName As String = ds.Tables(0).TableName
        Dim sb As New StringBuilder

        ' RowVersion is removed from the caller's table itself, so it is neither listed nor
        ' parameterised; the empty Catch lets a table without that column pass through.
        Try
            ds.Tables(0).Columns.Remove("RowVersion")
        Catch
        End Try

        ' The table must have LastUpdateUserID and LastUpdateTime columns, or these assignments
        ' throw before any SQL is built.
        For Each r As DataRow In ds.Tables(0).Rows
            '値代入
            r("LastUpdateUserID") = UserID
            r("LastUpdateTime") = Now
        Next

        ' For table T with columns A and B the finished text is "insert T(A,B)values(@A,@B)".
        sb.Append("insert ")
        sb.Append(tableName)

        '項目名展開
        sb.Append("(")
        useColumn = True
        For Each col As DataColumn In ds.Tables(0).Columns
            If Not useColumn Then sb.Append(",")
            sb.Append(col.ColumnName)
            useColumn = False
        Next
        sb.Append(")")

        sb.Append("values")

        '項目名展開
        sb.Append("(")
        useColumn = True
        For Each col As DataColumn In ds.Tables(0).Columns
            If Not useColumn Then sb.Append(",")
            sb.Append("@")
            sb.Append(col.ColumnName)
            useColumn = False
        Next
        sb.Append(")")

        'SQL文作成
        Dim sql As String = sb.ToString()

        '全項目をパラメータに追加(既存パラメーターは量産しても大丈夫)
        For Each col As DataColumn In ds.Tables(0).Columns
            ' Each parameter is registered once with DBNull; only its Value changes per row, so
            ' one SQL text and one collection serve all rows.
            params.Add("@" & col.ColumnName, DBNull.Value)
        Next

        'クエリ発行（1行ごとにクエリを発行する）
        result = 0
        ' Each row is a separate ExecInsert call and the counts are summed, so two rows inserting
        ' one record each return 2, and an empty table returns 0 without any database call.
        For Each row As DataRow In ds.Tables(0).Rows
            For Each col As DataColumn In ds.Tables(0).Columns
                params.Items("@" & col.ColumnName).Value = row.Item(col.ColumnName)
            Next
            ' When con is Nothing, trans is ignored, because the overload without connection
            ' arguments is used.
            If con Is Nothing Then
                result += ExecInsert(sql, params, DataVersion)
            Else
                result += ExecInsert(con, trans, sql, params, DataVersion)
            End If

        Next

        Return result
    End Function

    ''' <summary>
    ''' データセットの情報をDBにinsert（プライマリキー制約に注意）
    ''' </summary>
    ''' <param name="ds">insert情報が含まれているデータセット</param>
    ''' <returns>影響を受けたレコード数</returns>
    Public Overridable Overloads Function InsertInfoBulkCopy(ByVal ds As DataSet, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0, Optional ByVal userID As String = "") As Integer

        ' Only stamps the audit columns; unlike InsertInfo it keeps RowVersion and passes the
        ' whole DataSet to ExecInsert, using the table name as both source and destination table.
        For Each dr As DataRow In ds.Tables(0).Rows
            dr("LastUpdateUserID") = userID
            dr("LastUpdateTime") = Now
        Next

        If con Is Nothing Then
            Return ExecInsert(ds, ds.Tables(0).TableName, ds.Tables(0).TableName, dataVersion)
        Else
            Return ExecInsert(ds, ds.Tables(0).TableName, ds.Tables(0).TableName, con, trans, dataVersion)
        End If

    End Function
#End Region

#Region "Update"

    ''' <summary>
    ''' ｄｓで更新されたレコードをデータベースにアップデートする
    ''' </summary>
    ''' <param name="ds">更新されたレコードを含むds</param>
    ''' <returns>影響を受けたレコード数</returns>
    ''' <remarks>ds.Table(0)の値を突っ込む（外部キーやｐｋに存在しないレコードの更新はできないので注意）</remarks>
    Public Overridable Overloads Function UpdateInfo(ByVal ds As DataSet, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer

        Dim useColumn As Boolean
        Dim result As Integer

        Dim params As New Framework.DataAccess.DacBase.ParameterCollection
        Dim tableName As String = ds.Tables(0).TableName
        Dim sb As New StringBuilder

        ' As in InsertInfo, RowVersion is dropped from the caller's table so it is neither set nor
        ' used as a parameter.
        Try
            ds.Tables(0).Columns.Remove("RowVersion")
        Catch
        End Try

        For Each r As DataRow In ds.Tables(0).Rows
            '値代入
            r("LastUpdateUserID") = UserID
            r("LastUpdateTime") = Now
        Next

        ' Each remaining column, primary key columns included, goes into SET; for columns A and B
        ' with key A the text is "update T set A = @A,B = @B WHERE A = @A".
        sb.Append("update ")
        sb.Append(tableName)
        sb.Append(" set ")

        useColumn = True
        For Each col As DataColumn In ds.Tables(0).Columns
            If Not useColumn Then sb.Append(",")
            sb.Append(col.ColumnName)
            sb.Append(" = ")
            sb.Append("@")
            sb.Append(col.ColumnName)
            useColumn = False
        Next

        sb.Append(" WHERE ")
        useColumn = True
        ' The WHERE conditions come only from ds.Tables(0).PrimaryKey, so the table needs a
        ' primary key for rows to be matched.
        For Each col As DataColumn In ds.Tables(0).PrimaryKey
            If Not useColumn Then sb.Append(" And ")
            sb.Append(col.ColumnName)
            sb.Append(" = ")
            sb.Append("@")
            sb.Append(col.ColumnName)
            useColumn = False
        Next

        'SQL文作成
        Dim sql As String = sb.ToString()

        '全項目をパラメータに追加(既存パラメーターは量産しても大丈夫)
        For Each col As DataColumn In ds.Tables(0).Columns
            params.Add("@" & col.ColumnName, DBNull.Value)
        Next

        'クエリ発行
        result = 0
        ' Every row is sent whatever its RowState, and the per-row counts are summed into the
        ' result.
        For Each row As DataRow In ds.Tables(0).Rows
            For Each col As DataColumn In ds.Tables(0).Columns
                params.Items("@" & col.ColumnName).Value = row.Item(col.ColumnName)
            Next
            If con Is Nothing Then
                result += ExecUpdate(sql, params, DataVersion)
            Else
                result += ExecUpdate(con, trans, sql, params, DataVersion)
            End If
        Next

        Return result
    End Function

#End Region

#Region "外部テーブルのデータに全て合わす"

    ''' <summary>
    ''' 外部テーブルとdsが同じになるようにテーブルをアップデートする。
    ''' </summary>
    ''' <param name="ds">ターゲットdata</param>
    ''' <param name="jimushoID">ターゲットのJimushoID(DsがPK指定なら必要ない)</param>
    ''' <param name="naibuID"> ターゲットのNaibuID(DsがPK指定なら必要ない)</param>
    ''' <param name="deleteCondition">削除区分がある場合にそのテーブルに対する条件を入れる(not nullで必要)</param>
    ''' <param name="margeDataUpdateSQL">事前にoracleテーブルをアップデートする必要がある場合に記述する(""または省略で省略可能)</param>
    ''' <param name="con">省略可</param>
    ''' <param name="trans">省略可</param>
    ''' <param name="dataVersion">省略可、conを指定している場合は絶対に指定しないとハマるよ</param>
    Public Overridable Overloads Function ExecMarge(ByVal ds As DataSet,
                                                      ByVal jimushoID As String, ByVal naibuID As Integer,
                                                      ByVal deleteCondition As String, Optional ByVal isStrictUpdate As Boolean = False, Optional ByVal isUnDelete As Boolean = False, Optional ByVal margeDataUpdateSQL As String = "",
                                                      Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing,
                                                      Optional ByVal dataVersion As Integer = Nothing, Optional ByVal userID As String = "") As Integer

        ' isOnTrans records that this call created and opened the connection, and isOpenTrans that
        ' it began the transaction; only those objects are committed or disposed here.
        Dim isOnTrans As Boolean = False
        Dim isJimushoID As Boolean = False
        Dim isNaibuID As Boolean = False
        Dim isOpenTrans As Boolean = False

        '日付指定が指定されていればそれは上書きする
        Dim dateColumnName As String

        '指定なしならクローズする
        Try
            'TRANS, CON展開
            If con Is Nothing Then con = Connection.Create("Pap05DB") : con.Open() : isOnTrans = True
            ' A transaction passed in by the caller is never committed or disposed here, so the
            ' caller keeps control of the unit of work.
            If trans Is Nothing Then trans = con.BeginTransaction() : isOpenTrans = True

            ' pkValue holds lower-cased key names for case-insensitive Contains tests, while
            ' pkColumnList keeps the original names for the temp-table index.
            Dim pkValue As New List(Of String)
            Dim pkComparison As New List(Of String)

            Dim pkColumnList As New List(Of String)

            '各値チェック
            For Each dc As DataColumn In ds.Tables(0).PrimaryKey

                Dim tempDCName As String = dc.ColumnName.ToLower()
                pkColumnList.Add(dc.ColumnName)
                pkValue.Add(tempDCName)


                ' Each key column except rowversion becomes a join condition; for keys JimushoID
                ' and NaibuID this gives "t0.JimushoID=t1.JimushoID and t0.NaibuID=t1.NaibuID".
                If Not tempDCName.Equals("rowversion") Then pkComparison.Add(String.Format("t0.{0}=t1.{0}", dc.ColumnName))

                ' Only when JimushoID or NaibuID is a key column do the jimushoID and naibuID
                ' arguments narrow the delete branch of the MERGE.
                If tempDCName = "jimushoid" Then
                    isJimushoID = True
                ElseIf tempDCName = "naibuid" Then
                    isNaibuID = True
                End If
            Next

            ' Only the user ID is written into the rows; LastUpdateTime is set by GetDate() inside
            ' the MERGE instead.
            For Each dr As DataRow In ds.Tables(0).Rows
                dr("LastUpdateUserID") = userID
            Next


            Dim updateSet As New List(Of String)
            Dim updateComparison As New List(Of String)
            Dim insertSet As New List(Of String)

            '書き込み
            For Each dc As DataColumn In ds.Tables(0).Columns


                Dim tempDCName As String = dc.ColumnName.ToLower()
                If Not tempDCName.Equals("rowversion") Then
                    If tempDCName.Equals("lastupdatetime") Then
                        ' Keeps the t1-qualified LastUpdateTime name so the INSERT value list can
                        ' swap it for GetDate().
                        dateColumnName = String.Format("t1.{0}", dc.ColumnName)
                    End If
                    insertSet.Add(String.Format("t1.{0}", dc.ColumnName))


                    ' Non-key columns form the UPDATE SET list; LastUpdateUserID and
                    ' LastUpdateTime stay out of updateComparison, so with isStrictUpdate a change
                    ' in only those two does not trigger an update.
                    If Not pkValue.Contains(tempDCName) Then
                        If tempDCName.Equals("lastupdatetime") Then
                            updateSet.Add(String.Format("t0.{0}=GetDate()", dc.ColumnName))
                        Else
                            updateSet.Add(String.Format("t0.{0}=t1.{0}", dc.ColumnName))
                        End If
                        If Not tempDCName.Equals("lastupdateuserid") AndAlso Not tempDCName.Equals("lastupdatetime") Then updateComparison.Add(String.Format("t0.{0}=t1.{0}", dc.ColumnName))

                    End If

                End If
            Next

            'テンポラリテーブルにdsの中身をいれる
            ExecScalar(con, trans, String.Format("select top 0 * into #MargeData from {0}%NENDO%;CREATE NONCLUSTERED INDEX #MargeData_INDEX_1 ON #MargeData({1});", ds.Tables(0).TableName, String.Join(",", pkColumnList.ToArray())), New Framework.DataAccess.DacBase.ParameterCollection, dataVersion)

            ' The temp table is filled on the same connection and transaction that created it,
            ' because a # table is visible only to the session that created it.
            ExecInsert(ds, ds.Tables(0).TableName, "#MargeData", con, trans, dataVersion)

            ' The optional margeDataUpdateSQL runs after the rows are staged and before the MERGE,
            ' so it can change #MargeData first.
            If Not margeDataUpdateSQL = String.Empty Then
                ExecScalar(con, trans, margeDataUpdateSQL, New Framework.DataAccess.DacBase.ParameterCollection, dataVersion)
            End If


            'マージ文
            Dim margeParams As New Framework.DataAccess.DacBase.ParameterCollection
            ' jimushoID is sent as a parameter, while naibuID is written into the text as an
            ' integer.
            If isJimushoID Then margeParams.Add("@MargeJimushoID", jimushoID)

            Dim sb As New StringBuilder
            ' The %NENDO% token in the target name goes unchanged to ExecScalar together with
            ' dataVersion, like the one in the temp-table statement.
            sb.AppendFormat("MERGE INTO {0}%NENDO% AS t0 ", ds.Tables(0).TableName)
            sb.AppendFormat("USING #MargeData AS t1 ON ({0}) ", String.Join(" and ", pkComparison.ToArray()))
            ' With isStrictUpdate, matched rows are updated only if a compared column differs; for
            ' column C the condition is "and not (t0.C=t1.C)".
            sb.AppendFormat("WHEN MATCHED {0} THEN ", If(isStrictUpdate, String.Format("and not ({0})", String.Join(" and ", updateComparison.ToArray())), String.Empty))
            ' Stripping "t0." leaves plain target names such as "C=t1.C", the form MERGE requires
            ' in UPDATE SET.
            sb.AppendFormat("UPDATE SET {0} ", String.Join(",", updateSet.ToArray()).Replace("t0.", String.Empty))
            ' The insert column list strips "t1.", while the value list keeps "t1.X" and replaces
            ' the LastUpdateTime entry with GetDate().
            sb.AppendFormat("WHEN NOT MATCHED THEN INSERT ({0}) VALUES ({1}) ", String.Join(",", insertSet.ToArray()).Replace("t1.", String.Empty), String.Join(",", insertSet.ToArray()).Replace(dateColumnName, "GetDate()"))
            ' Unless isUnDelete is set, target rows missing from #MargeData are deleted within the
            ' scope; keys JimushoID and NaibuID, naibuID 3 and an empty deleteCondition give "WHEN
            ' NOT MATCHED BY SOURCE AND JimushoID=@MargeJimushoID AND NaibuID=3 THEN DELETE;".
            sb.AppendFormat(If(isUnDelete, ";", "WHEN NOT MATCHED BY SOURCE {0} THEN DELETE;"), (If(isJimushoID, "AND JimushoID=@MargeJimushoID ", String.Empty) & If(isNaibuID, String.Format("AND NaibuID={0} ", naibuID), String.Empty) & If(deleteCondition = String.Empty, String.Empty, String.Format("AND {0}", deleteCondition))))
            ' The temp table is dropped in the same batch, so a later call on the same connection
            ' can create it again.
            sb.Append("DROP TABLE #MargeData;")


            '実行
            ExecScalar(con, trans, sb.ToString(), margeParams, dataVersion)

            If isOpenTrans Then trans.Commit()

            ' Returns the number of rows in the DataSet, not the number of rows the MERGE changed.
            Return ds.Tables(0).Rows.Count


        Catch ex As Exception
            ' Rollback also runs on a transaction the caller passed in, and the original exception
            ' is rethrown.
            If trans IsNot Nothing Then trans.Rollback()
            Throw
        Finally
            If isOpenTrans Then trans.Dispose() : trans = Nothing
            ' Only a connection created here is closed and disposed, so a caller's connection
            ' stays open.
            If isOnTrans Then con.Close() : con.Dispose() : con = Nothing

        End Try




    End Function

    ''' <summary>
    ''' Keeps isUnDelete False, so target rows missing from ds are deleted, and runs no
    ''' margeDataUpdateSQL.
    ''' </summary>
    Public Overridable Overloads Function ExecMarge(ByVal ds As DataSet,
                                                      ByVal jimushoID As String, ByVal naibuID As Integer,
                                                      ByVal deleteCondition As String, Optional ByVal isStrictUpdate As Boolean = False,
                                                      Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing,
                                                      Optional ByVal dataVersion As Integer = Nothing, Optional ByVal userID As String = "") As Integer
        Return ExecMarge(ds, jimushoID, naibuID, deleteCondition, isStrictUpdate, False, String.Empty, con, trans, dataVersion, userID)
    End Function

    ''' <summary>
    ''' Same as the full overload, but without a margeDataUpdateSQL step.
    ''' </summary>
    Public Overridable Overloads Function ExecMarge(ByVal ds As DataSet,
                                                  ByVal jimushoID As String, ByVal naibuID As Integer,
                                                  ByVal deleteCondition As String, Optional ByVal isStrictUpdate As Boolean = False, Optional ByVal isUnDelete As Boolean = False,
                                                  Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing,
                                                  Optional ByVal dataVersion As Integer = Nothing, Optional ByVal userID As String = "") As Integer
        Return ExecMarge(ds, jimushoID, naibuID, deleteCondition, isStrictUpdate, isUnDelete, String.Empty, con, trans, dataVersion, userID)
    End Function

#End Region

#Region "ColumnUpdate"

    ''' <summary>
    ''' 指定カラムのみ更新
    ''' 差分があった場合に[初期値のカラム]に対するアップデートが走る
    ''' </summary>
    ''' <param name="ds">更新対象のDataSet</param>
    ''' <returns>影響を受けたレコード数</returns>
    Public Function ColumnUpdate(ByVal ds As DataSet, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer

        Dim tableName As String = ds.Tables(0).TableName
        Dim sb As New StringBuilder

        'パラメーター
        Dim params As New Framework.DataAccess.DacBase.ParameterCollection

        Dim result As Integer = 0

        '項目名展開
        For Each r As DataRow In ds.Tables(0).Rows
            ' The user ID is written only when one is given, but LastUpdateTime is always reset,
            ' so it normally differs from its Original value and lands in each row's SET list.
            If UserID <> "" Then
                '値代入
                r("LastUpdateUserID") = UserID
            End If
            '値代入
            r("LastUpdateTime") = Now
        Next

        Dim pk As New List(Of String)

        For Each c As DataColumn In ds.Tables(0).PrimaryKey
            pk.Add(c.ColumnName)
        Next

        ' One UPDATE is issued per row, and its SET list holds only the columns that changed in
        ' that row.
        For i As Integer = 0 To ds.Tables(0).Rows.Count - 1

            Dim sets As New List(Of String)
            Dim wheres As New List(Of String)

            'チェック対象
            Dim dRow As DataRow = ds.Tables(0).Rows(i)

            For Each c As DataColumn In ds.Tables(0).Columns
                ' RowVersion is skipped by its exact name, unlike ExecMarge, which compares names
                ' case-insensitively.
                If c.ColumnName = "RowVersion" Then Continue For

                ' Key columns build WHERE; if B went from 1 to 2 and C is unchanged, key A gives
                ' "UPDATE T SET B=@B,LastUpdateTime=@LastUpdateTime WHERE A=@A;" in column order.
                If pk.Contains(c.ColumnName) Then
                    wheres.Add(String.Format("{0}=@{0}", c.ColumnName))
                    params.Add(String.Format("@{0}", c.ColumnName), dRow(c.ColumnName))
                Else
                    ' Reading DataRowVersion.Original needs the row to have an original version,
                    ' which rows still in the Added state lack.
                    If Not dRow(c.ColumnName).Equals(dRow.Item(c.ColumnName, DataRowVersion.Original)) Then
                        sets.Add(String.Format("{0}=@{0}", c.ColumnName))
                        params.Add(String.Format("@{0}", c.ColumnName), dRow(c.ColumnName))
                    End If
                End If

            Next

            ' A row with no changed non-key column sends no SQL and adds nothing to the result.
            If sets.Count = 0 Then Continue For

            ' Setting Length to 0 clears the builder, so each row's statement starts empty.
            sb.Length = 0
            sb.AppendFormat("UPDATE {0} SET {1} WHERE {2};", tableName, String.Join(",", sets.ToArray()), String.Join(" AND ", wheres.ToArray()))

            If con Is Nothing Then
                result += ExecUpdate(sb.ToString(), params, DataVersion)
            Else
                result += ExecUpdate(con, trans, sb.ToString(), params, DataVersion)
            End If

        Next

        Return result

    End Function

#End Region

#Region "EditQueryData"

    ''' <summary>
    ''' With文とmargedata[number]を一括置換する
    ''' </summary>
    ''' <param name="qd">クエリと引数</param>
    Protected Function EditQueryData(ByVal qd As QueryData, ByVal number As Integer) As QueryData

        ' Appends number to each parameter name in both the query and the collection, so number 2
        ' turns @ID into @ID2 and several QueryData can share one batch; qd is changed in place
        ' and returned.
        Dim params As Framework.DataAccess.DacBase.ParameterCollection = CType(qd.Parameter, Framework.DataAccess.DacBase.ParameterCollection)

        For i As Integer = 0 To params.Length - 1
            Dim newName As String = String.Concat(params.Items(i).ParameterName, number.ToString)
            qd.Query = qd.Query.Replace(params.Items(i).ParameterName, newName)
            params.Items(i).ParameterName = newName
        Next

        qd.Parameter = params

        Return qd

    End Function

#End Region

#Region "AddParameter"

    ''' <summary>
    ''' パラメーター追加
    ''' </summary>
    Protected Function AddParameter(ByVal result As Framework.DataAccess.DacBase.ParameterCollection, ByVal qd As QueryData) As Framework.DataAccess.DacBase.ParameterCollection

        ' Copies each parameter of qd into result unless result already has one with that name, in
        ' which case the value already in result is kept; result is changed in place and also
        ' returned.
        Dim params As Framework.DataAccess.DacBase.ParameterCollection = CType(qd.Parameter, Framework.DataAccess.DacBase.ParameterCollection)

        For i As Integer = 0 To params.Length - 1
            Dim p As Framework.DataAccess.DacBase.Parameter = params.Items(i)
            Dim exist As Boolean = False

            For j As Integer = 0 To result.Length - 1
                If result.Items(j).ParameterName = p.ParameterName Then exist = True
            Next

            If Not exist Then
                result.Add(p.ParameterName, p.Value)
            End If
        Next

        Return result

    End Function

#End Region

#Region "内部系列"

    ''' <summary>
    ''' プライマリキーに近い項目をキーとするレコードをデータベースから削除する
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="KamokuTaikeiNaibuID">科目体系</param>
    ''' <param name="tableName">対象となるテーブルの名前</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <returns>影響を受けたレコード数</returns>
    Friend Overridable Function GenponDeleteInfo(ByVal JimushoID As String, ByVal KamokuTaikeiNaibuID As Integer, ByVal tableName As String,
                                         Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing,
                                         Optional ByVal DataVersion As Integer = 0) As Integer

        ' Deletes every row of tableName that matches both the JimushoID and KamokuTaikeiNaibuID
        ' values; tableName goes into the text as given, and the two values are sent as
        ' parameters.
        Dim sql As String = String.Format("DELETE FROM {0} ", tableName) _
                          & "WHERE JimushoID = @JimushoID AND KamokuTaikeiNaibuID = @KamokuTaikeiNaibuID "

        Dim params As New Framework.DataAccess.DacBase.ParameterCollection

        params.Add("@JimushoID", JimushoID)
        params.Add("@KamokuTaikeiNaibuID", KamokuTaikeiNaibuID)

        ' Uses the connection-less overload when con is Nothing, otherwise the caller's connection
        ' and transaction.
        If con Is Nothing Then
            Return ExecDelete(sql, params, DataVersion)
        Else
            Return ExecDelete(con, trans, sql, params, DataVersion)
        End If

    End Function


#End Region

End Class
