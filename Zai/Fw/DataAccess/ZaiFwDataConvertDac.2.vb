' Runs per-office data conversion SQL, with one public method per conversion step and the office
' ID, plus an internal ID, version string or user ID for some steps, bound as named parameters.
' Most steps read their SQL from Shift-JIS text resources embedded beside this type and join
' several scripts into a single batch; ConvertTo2012 and part of ConvertTo2013 build their SQL
' inline. Methods with con and trans parameters use the caller's connection when one is given and
' otherwise call the connection-less ExecUpdate overload inherited from DacBase. Methods without
' those parameters open a "Pap05DB" connection of their own, wrap the batch in a transaction, and
' commit it or roll it back. GenericConvert combines both modes: it takes the list of resource
' names from the caller and opens its own connection only when none is passed in.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports System.Text

Partial Public Class ZaiFwDataConvertDac
    Inherits DacBase


    ''' <summary>
    ''' 振替伝票の変換
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="con">SqlConnection</param>
    ''' <param name="trans">SqlTransaction</param>
    Public Sub ConvertToFurikae(ByVal JimushoID As String, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0)

        'パラメータ
        Dim parameters As New ParameterCollection()
        ' The Items lookup below reads this entry back by the same name, so the two "@JimushoID"
        ' strings must stay identical.
        parameters.Add("@JimushoID", JimushoID)
        With parameters
            .Items("@JimushoID").Value = JimushoID
        End With

        ' GetManifestResourceStream with a Type argument scopes the resource name by that type's
        ' namespace. Me.GetType() is the runtime type, so the .sql file must be embedded under the
        ' namespace of the actual object.
        Dim executingAssembly As System.Reflection.Assembly = System.Reflection.Assembly.GetExecutingAssembly()
        Dim sr As IO.StreamReader
        Dim strmRes As IO.Stream
        ' If no resource has this name, the call returns Nothing, and the StreamReader constructor
        ' then throws ArgumentNullException before any SQL runs.
        strmRes = executingAssembly.GetManifestResourceStream(Me.GetType(), "ZaiFwConvertToFurikae.sql")
        ' Scripts are decoded as Shift-JIS, so any non-ASCII text in them must be saved in that
        ' encoding. When con is Nothing, any trans argument is ignored. This method never commits
        ' or rolls back, so transaction handling is left to ExecUpdate or the caller.
        sr = New System.IO.StreamReader(strmRes, System.Text.Encoding.GetEncoding("shift-jis"))
        '登録処理実行
        If con Is Nothing Then
            '新規コネクション
            Me.ExecUpdate(CommandType.Text, sr.ReadToEnd(), parameters, DataVersion)
        Else
            'GenericDacからのコール
            Me.ExecUpdate(con, trans, CommandType.Text, sr.ReadToEnd(), parameters, DataVersion)
        End If

        ' StreamReader.Close also closes the stream beneath it, so the strmRes.Close that follows
        ' finds the stream already closed.
        sr.Close()
        strmRes.Close()
    End Sub

    ''' <summary>
    ''' 会計年度変換
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="con">SqlConnection</param>
    ''' <param name="trans">SqlTransaction</param>
    Public Sub ConvertTo2010(ByVal jimushoID As String, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0)

        'パラメータ
        Dim parameters As New ParameterCollection()
        ' Only @JimushoID is bound, so any other @ name the embedded script uses must be declared
        ' inside the script itself.
        parameters.Add("@JimushoID", jimushoID)
        With parameters
            .Items("@JimushoID").Value = jimushoID
        End With

        Dim executingAssembly As System.Reflection.Assembly = System.Reflection.Assembly.GetExecutingAssembly()
        Dim sr As IO.StreamReader
        Dim strmRes As IO.Stream
        ' This uses the same loading pattern as ConvertToFurikae with a different resource. Each
        ' method repeats the pattern, so a change to how scripts are read or decoded must be made
        ' in every method separately.
        strmRes = executingAssembly.GetManifestResourceStream(Me.GetType(), "ZaiFwConvertTo2010.sql")
        sr = New System.IO.StreamReader(strmRes, System.Text.Encoding.GetEncoding("shift-jis"))
        '登録処理実行
        If con Is Nothing Then
            '新規コネクション
            Me.ExecUpdate(CommandType.Text, sr.ReadToEnd(), parameters, dataVersion)
        Else
            'GenericDacからのコール
            Me.ExecUpdate(con, trans, CommandType.Text, sr.ReadToEnd(), parameters, dataVersion)
        End If

        sr.Close()
        strmRes.Close()

    End Sub

    ''' <summary>
    ''' プロジェクト変換
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="con">SqlConnection</param>
    ''' <param name="trans">SqlTransaction</param>
    Public Sub ConvertToProject(ByVal jimushoID As String, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0)

        'パラメータ
        Dim parameters As New ParameterCollection()
        parameters.Add("@JimushoID", jimushoID)
        With parameters
            .Items("@JimushoID").Value = jimushoID
        End With

        Dim sr As IO.StreamReader
        ' Both scripts go into this builder and run as one ExecUpdate batch, so the second script
        ' starts only after the first has finished and sees its changes.
        Dim sqlStr As New StringBuilder

        Dim executingAssembly As System.Reflection.Assembly = System.Reflection.Assembly.GetExecutingAssembly()
        'プロジェクトマスタを創る（帳票データから）
        Dim strmRes As IO.Stream = executingAssembly.GetManifestResourceStream(Me.GetType(), "ZaiFwConvertToProjectByChohyoData.sql")
        sr = New System.IO.StreamReader(strmRes, System.Text.Encoding.GetEncoding("shift-jis"))
        ' Text is appended with no separator, so the first script must end with a line break,
        ' space or semicolon. Otherwise its last token would run into the first token of the next
        ' script.
        sqlStr.Append(sr.ReadToEnd())
        ' Closing the reader here releases the first resource stream, which matters because
        ' strmRes is reassigned to the second stream next.
        sr.Close()

        'プロジェクトマスタを創る(トップメニューから)
        strmRes = executingAssembly.GetManifestResourceStream(Me.GetType(), "ZaiFwConvertToProjectByTopMenu.sql")
        sr = New System.IO.StreamReader(strmRes, System.Text.Encoding.GetEncoding("shift-jis"))
        sqlStr.Append(sr.ReadToEnd())
        sr.Close()

        '登録処理実行
        If con Is Nothing Then
            '新規コネクション
            Me.ExecUpdate(CommandType.Text, sqlStr.ToString(), parameters, dataVersion)
        Else
            'GenericDacからのコール
            Me.ExecUpdate(con, trans, CommandType.Text, sqlStr.ToString(), parameters, dataVersion)
        End If
        ' strmRes now refers to the second stream, which was already closed along with its reader
        ' above.
        strmRes.Close()

    End Sub
    ''' <summary>
    ''' プロジェクト変換(単一メニュー）
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="dataVersion">データバージョン</param>
    Public Sub Convert24_1_0(ByVal jimushoID As String, ByVal naibuID As Integer, Optional ByVal dataVersion As Integer = 0)

        'パラメータ
        Dim parameters As New ParameterCollection()
        parameters.Add("@JimushoID", jimushoID)
        ' @NaibuID is bound as an Integer. The ChohyoData script is shared with ConvertToProject,
        ' which does not bind this parameter, so that script must not depend on @NaibuID, while
        ' the ZaimuMenu script may use it.
        parameters.Add("@NaibuID", naibuID)
        With parameters
            .Items("@JimushoID").Value = jimushoID
            .Items("@NaibuID").Value = naibuID
        End With

        Dim sr As IO.StreamReader
        Dim sqlStr As New StringBuilder

        Dim executingAssembly As System.Reflection.Assembly = System.Reflection.Assembly.GetExecutingAssembly()
        'プロジェクトマスタを創る（帳票データから）
        Dim strmRes As IO.Stream = executingAssembly.GetManifestResourceStream(Me.GetType(), "ZaiFwConvertToProjectByChohyoData.sql")
        sr = New System.IO.StreamReader(strmRes, System.Text.Encoding.GetEncoding("shift-jis"))
        sqlStr.Append(sr.ReadToEnd())
        sr.Close()

        'プロジェクトマスタを創る(財務メニューから)
        strmRes = executingAssembly.GetManifestResourceStream(Me.GetType(), "ZaiFwConvertToProjectByZaimuMenu.sql")
        sr = New System.IO.StreamReader(strmRes, System.Text.Encoding.GetEncoding("shift-jis"))
        sqlStr.Append(sr.ReadToEnd())
        sr.Close()

        ' Both resources are read before any database work starts, so a missing resource fails
        ' before a connection is opened.
        strmRes.Close()

        '登録処理実行
        Dim conn As SqlClient.SqlConnection = Nothing             'SQLコネクション
        Dim transaction As SqlClient.SqlTransaction = Nothing           'SQLトランザクション
        Try
            ' This method always opens its own connection from the "Pap05DB" setting rather than
            ' accepting one, so it cannot join a caller's transaction. Both scripts commit or roll
            ' back together.
            conn = Connection.Create("Pap05DB")
            conn.Open()
            transaction = conn.BeginTransaction()

            'バージョン更新
            ExecUpdate(conn, transaction, CommandType.Text, sqlStr.ToString(), parameters, dataVersion)

            'この時点で例外が発生しなければコミットする
            transaction.Commit()

        Catch ex As Exception
            ' If Create, Open or BeginTransaction throws, transaction is still Nothing, so no
            ' rollback is attempted and only the connection is cleaned up in Finally. The bare
            ' Throw rethrows the original exception with its stack intact.
            If transaction IsNot Nothing Then
                'エラーならばロールバック
                transaction.Rollback()
            End If
            '例外を再スロー
            Throw
        Finally
            ' Finally runs on both the success and the failure path, and the transaction is
            ' disposed before its connection is closed and disposed.
            If transaction IsNot Nothing Then
                transaction.Dispose()
            End If
            If conn IsNot Nothing Then
                conn.Close()
                conn.Dispose()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' 2012変換
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="con">SqlConnection</param>
    ''' <param name="trans">SqlTransaction</param>
    Public Sub ConvertTo2012(ByVal jimushoID As String, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0)

        'パラメータ
        Dim parameters As New ParameterCollection()
        parameters.Add("@JimushoID", jimushoID)
        With parameters
            .Items("@JimushoID").Value = jimushoID
        End With

        ' The SQL is built inline instead of read from a resource. Each fragment begins with a
        ' space or tab, so adjacent pieces never fuse into one token.
        Dim sqlStr As New System.Text.StringBuilder
        sqlStr.Append(" UPDATE M_ZaiKazeiKbn  ")
        sqlStr.Append(vbTab & "SET HyojiName3 = t0.HyojiName3 ")
        ' HyojiName3 is copied from the M_ZaiKazeiKbnGenpon row with the same office ID and
        ' KazeiKbn. For example, a row for this office with KazeiKbn k takes the HyojiName3 of the
        ' Genpon row for that office and k. A row with no matching Genpon row is left unchanged.
        sqlStr.Append(vbTab & "FROM (SELECT jimushoID,kazeiKbn,HyojiName3 FROM M_ZaiKazeiKbnGenpon) as t0 ")
        ' Only rows of the given office are updated. Each (jimushoID, KazeiKbn) pair needs at most
        ' one Genpon row, because with duplicates, which HyojiName3 gets written is not
        ' determined.
        sqlStr.Append(vbTab & "WHERE [M_ZaiKazeiKbn].jimushoID = @JimushoID and ")
        sqlStr.Append(vbTab & "[M_ZaiKazeiKbn].jimushoID = t0.jimushoID and ")
        sqlStr.Append(vbTab & "[M_ZaiKazeiKbn].KazeiKbn = t0.KazeiKbn ")

        '登録処理実行
        If con Is Nothing Then
            '新規コネクション
            Me.ExecUpdate(CommandType.Text, sqlStr.ToString(), parameters, dataVersion)
        Else
            'GenericDacからのコール
            Me.ExecUpdate(con, trans, CommandType.Text, sqlStr.ToString(), parameters, dataVersion)
        End If
    End Sub


    ''' <summary>
    ''' This follows the same two-script shape as ConvertToProject, pairing the 2012Second
    ''' ChohyoData script with the 2012Second TopMenu script. It runs on the caller's connection
    ''' when one is given and through the connection-less ExecUpdate otherwise.
    ''' </summary>
    Public Sub ConvertTo2012Second(ByVal jimushoID As String, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0)

        'パラメータ
        Dim parameters As New ParameterCollection()
        parameters.Add("@JimushoID", jimushoID)
        With parameters
            .Items("@JimushoID").Value = jimushoID
        End With

        Dim sr As IO.StreamReader
        Dim sqlStr As New StringBuilder

        Dim executingAssembly As System.Reflection.Assembly = System.Reflection.Assembly.GetExecutingAssembly()
        'プロジェクトマスタを創る（帳票データから）
        Dim strmRes As IO.Stream = executingAssembly.GetManifestResourceStream(Me.GetType(), "ZaiFwConvertTo2012SecondByChohyoData.sql")
        sr = New System.IO.StreamReader(strmRes, System.Text.Encoding.GetEncoding("shift-jis"))
        sqlStr.Append(sr.ReadToEnd())
        sr.Close()

        'プロジェクトマスタを創る(トップメニューから)
        strmRes = executingAssembly.GetManifestResourceStream(Me.GetType(), "ZaiFwConvertTo2012SecondByTopMenu.sql")
        sr = New System.IO.StreamReader(strmRes, System.Text.Encoding.GetEncoding("shift-jis"))
        sqlStr.Append(sr.ReadToEnd())
        sr.Close()

        '登録処理実行
        If con Is Nothing Then
            '新規コネクション
            Me.ExecUpdate(CommandType.Text, sqlStr.ToString(), parameters, dataVersion)
        Else
            'GenericDacからのコール
            Me.ExecUpdate(con, trans, CommandType.Text, sqlStr.ToString(), parameters, dataVersion)
        End If
        strmRes.Close()

    End Sub
    Public Sub ConvertTo2012SecondMenu(ByVal jimushoID As String, ByVal naibuID As Integer, Optional ByVal dataVersion As Integer = 0)

        'パラメータ
        Dim parameters As New ParameterCollection()
        parameters.Add("@JimushoID", jimushoID)
        parameters.Add("@NaibuID", naibuID)
        With parameters
            .Items("@JimushoID").Value = jimushoID
            .Items("@NaibuID").Value = naibuID
        End With

        Dim sr As IO.StreamReader
        Dim sqlStr As New StringBuilder

        Dim executingAssembly As System.Reflection.Assembly = System.Reflection.Assembly.GetExecutingAssembly()
        'プロジェクトマスタを創る（帳票データから）
        Dim strmRes As IO.Stream = executingAssembly.GetManifestResourceStream(Me.GetType(), "ZaiFwConvertTo2012SecondByChohyoData.sql")
        sr = New System.IO.StreamReader(strmRes, System.Text.Encoding.GetEncoding("shift-jis"))
        sqlStr.Append(sr.ReadToEnd())
        sr.Close()

        'プロジェクトマスタを創る(財務メニューから)
        strmRes = executingAssembly.GetManifestResourceStream(Me.GetType(), "ZaiFwConvertTo2012SecondByZaimuMenu.sql")
        sr = New System.IO.StreamReader(strmRes, System.Text.Encoding.GetEncoding("shift-jis"))
        sqlStr.Append(sr.ReadToEnd())
        sr.Close()

        ' Both streams are released here, before the connection opens, so a failure in the
        ' database step leaves no resource stream open.
        strmRes.Close()

        '登録処理実行
        Dim conn As SqlClient.SqlConnection = Nothing             'SQLコネクション
        Dim transaction As SqlClient.SqlTransaction = Nothing           'SQLトランザクション
        Try
            conn = Connection.Create("Pap05DB")
            conn.Open()
            ' Commit runs only after ExecUpdate returns. Any exception before Commit reaches the
            ' Catch, which rolls back the whole batch and rethrows the original exception.
            transaction = conn.BeginTransaction()

            'バージョン更新
            ExecUpdate(conn, transaction, CommandType.Text, sqlStr.ToString(), parameters, dataVersion)

            'この時点で例外が発生しなければコミットする
            transaction.Commit()

        Catch ex As Exception
            If transaction IsNot Nothing Then
                'エラーならばロールバック
                transaction.Rollback()
            End If
            '例外を再スロー
            Throw
        Finally
            If transaction IsNot Nothing Then
                transaction.Dispose()
            End If
            If conn IsNot Nothing Then
                conn.Close()
                conn.Dispose()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Runs the 2013 ChohyoData and TopMenu scripts and then the inline statements appended below,
    ''' all in one batch, so the inline updates execute after both scripts.
    ''' </summary>
    Public Sub ConvertTo2013(ByVal jimushoID As String, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0)

        'パラメータ
        Dim parameters As New ParameterCollection()
        parameters.Add("@JimushoID", jimushoID)
        With parameters
            .Items("@JimushoID").Value = jimushoID
        End With

        Dim sr As IO.StreamReader
        Dim sqlStr As New StringBuilder

        Dim executingAssembly As System.Reflection.Assembly = System.Reflection.Assembly.GetExecutingAssembly()
        'プロジェクトマスタを創る（帳票データから）
        Dim strmRes As IO.Stream = executingAssembly.GetManifestResourceStream(Me.GetType(), "ZaiFwConvertTo2013ByChohyoData.sql")
        sr = New System.IO.StreamReader(strmRes, System.Text.Encoding.GetEncoding("shift-jis"))
        sqlStr.Append(sr.ReadToEnd())
        sr.Close()

        'プロジェクトマスタを創る(トップメニューから)
        strmRes = executingAssembly.GetManifestResourceStream(Me.GetType(), "ZaiFwConvertTo2013ByTopMenu.sql")
        sr = New System.IO.StreamReader(strmRes, System.Text.Encoding.GetEncoding("shift-jis"))
        sqlStr.Append(sr.ReadToEnd())
        sr.Close()
        strmRes.Close()

        '仕訳科目の税率区分の変換
        sqlStr.Append(" UPDATE M_ZaiKanjoKamoku SET ZeirituKbn='*' WHERE JimushoID=@JimushoID and ZeirituKbn='2';")
        sqlStr.Append(" UPDATE M_ZaiHojoKamoku SET ZeirituKbn='*' WHERE JimushoID=@JimushoID and ZeirituKbn='2';")
        sqlStr.Append(" UPDATE M_ZaiTekiyoRenso SET ZeirituKbn='*' WHERE JimushoID=@JimushoID and ZeirituKbn='2';")
        sqlStr.Append(" UPDATE M_ZaiTekiyoKeyMeisai SET ZeirituKbn='*' WHERE JimushoID=@JimushoID and ZeirituKbn='2';")
        sqlStr.Append(" UPDATE M_ZaiTekiyoCode SET ZeirituKbn='*' WHERE JimushoID=@JimushoID and ZeirituKbn='2';")

        ' The same rule, '2' to '*' for this office, is applied to the three Genpon tables listed
        ' here.
        sqlStr.Append(" UPDATE M_ZaiKanjoKamokuGenpon SET ZeirituKbn='*' WHERE JimushoID=@JimushoID and ZeirituKbn='2';")
        sqlStr.Append(" UPDATE M_ZaiTekiyoRensoGenpon SET ZeirituKbn='*' WHERE JimushoID=@JimushoID and ZeirituKbn='2';")
        sqlStr.Append(" UPDATE M_ZaiTekiyoCodeGenpon SET ZeirituKbn='*' WHERE JimushoID=@JimushoID and ZeirituKbn='2';")
        '課税区分マスタの備考を消費名で上書き
        sqlStr.Append(" UPDATE M_ZaiKazeiKbn SET HyojiName1 = CASE ")
        ' CASE picks the new HyojiName1 from KazeiKbn: 74, 75 or 76 gives '課税', and 80, 81 or 82
        ' gives '不課税'. For example, a row with KazeiKbn 81 falls in the second list and becomes
        ' '不課税'.
        sqlStr.Append("   WHEN [M_ZaiKazeiKbn].KazeiKbn IN(74,75,76) THEN '課税' ")
        sqlStr.Append("   WHEN [M_ZaiKazeiKbn].KazeiKbn IN(80,81,82) THEN '不課税' ")
        ' The WHERE clause below limits the update to those six codes, so no row reaches this ELSE
        ' branch. A row with code 77, for instance, is not touched at all.
        sqlStr.Append("   ELSE [M_ZaiKazeiKbn].HyojiName1 END ")
        sqlStr.Append(" WHERE JimushoID=@JimushoID and KazeiKbn IN(74,75,76,80,81,82);")

        '登録処理実行
        If con Is Nothing Then
            '新規コネクション
            Me.ExecUpdate(CommandType.Text, sqlStr.ToString(), parameters, dataVersion)
        Else
            'GenericDacからのコール
            Me.ExecUpdate(con, trans, CommandType.Text, sqlStr.ToString(), parameters, dataVersion)
        End If


    End Sub
    ''' <summary>
    ''' This is the counterpart of ConvertTo2013 for one caller-given internal ID. It uses the
    ''' ZaimuMenu script instead of TopMenu and runs on its own "Pap05DB" transaction, and it does
    ''' not include ConvertTo2013's inline ZeirituKbn and HyojiName1 updates.
    ''' </summary>
    Public Sub ConvertTo2013Menu(ByVal jimushoID As String, ByVal naibuID As Integer, ByVal zaimuVersion As String, Optional ByVal dataVersion As Integer = 0)

        'パラメータ
        Dim parameters As New ParameterCollection()
        parameters.Add("@JimushoID", jimushoID)
        parameters.Add("@NaibuID", naibuID)
        ' Values are supplied only through Add, with no Items reassignment. @ZaimuVersion is a
        ' string and is available to both scripts.
        parameters.Add("@ZaimuVersion", zaimuVersion)

        Dim sr As IO.StreamReader
        Dim sqlStr As New StringBuilder

        Dim executingAssembly As System.Reflection.Assembly = System.Reflection.Assembly.GetExecutingAssembly()
        'プロジェクトマスタを創る（帳票データから）
        Dim strmRes As IO.Stream = executingAssembly.GetManifestResourceStream(Me.GetType(), "ZaiFwConvertTo2013ByChohyoData.sql")
        sr = New System.IO.StreamReader(strmRes, System.Text.Encoding.GetEncoding("shift-jis"))
        sqlStr.Append(sr.ReadToEnd())
        sr.Close()

        'プロジェクトマスタを創る(財務メニューから)
        strmRes = executingAssembly.GetManifestResourceStream(Me.GetType(), "ZaiFwConvertTo2013ByZaimuMenu.sql")
        sr = New System.IO.StreamReader(strmRes, System.Text.Encoding.GetEncoding("shift-jis"))
        sqlStr.Append(sr.ReadToEnd())
        sr.Close()
        strmRes.Close()

        '登録処理実行
        Dim conn As SqlClient.SqlConnection = Nothing             'SQLコネクション
        Dim transaction As SqlClient.SqlTransaction = Nothing           'SQLトランザクション
        Try
            conn = Connection.Create("Pap05DB")
            conn.Open()
            transaction = conn.BeginTransaction()

            'バージョン更新
            ExecUpdate(conn, transaction, CommandType.Text, sqlStr.ToString(), parameters, dataVersion)

            'この時点で例外が発生しなければコミットする
            transaction.Commit()

        Catch ex As Exception
            ' Both scripts were sent as one ExecUpdate call inside this transaction, so a rollback
            ' undoes the work of both.
            If transaction IsNot Nothing Then
                'エラーならばロールバック
                transaction.Rollback()
            End If
            '例外を再スロー
            Throw
        Finally
            If transaction IsNot Nothing Then
                transaction.Dispose()
            End If
            If conn IsNot Nothing Then
                conn.Close()
                conn.Dispose()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Runs the single Ver27 TopMenu script for one office. It uses the caller's connection and
    ''' transaction when con is given and the connection-less ExecUpdate otherwise.
    ''' </summary>
    Public Sub ConvertToVer27_0(ByVal jimushoID As String, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0)

        'パラメータ
        Dim parameters As New ParameterCollection()
        parameters.Add("@JimushoID", jimushoID)
        With parameters
            .Items("@JimushoID").Value = jimushoID
        End With

        Dim sr As IO.StreamReader
        Dim sqlStr As New StringBuilder

        Dim executingAssembly As System.Reflection.Assembly = System.Reflection.Assembly.GetExecutingAssembly()
        Dim strmRes As IO.Stream = executingAssembly.GetManifestResourceStream(Me.GetType(), "ZaiFwConvertToVer27ByTopMenu.sql")
        sr = New System.IO.StreamReader(strmRes, System.Text.Encoding.GetEncoding("shift-jis"))
        sqlStr.Append(sr.ReadToEnd())
        sr.Close()
        ' With only one resource, the reader and its stream are both closed before the SQL
        ' executes.
        strmRes.Close()

        '登録処理実行
        If con Is Nothing Then
            '新規コネクション
            Me.ExecUpdate(CommandType.Text, sqlStr.ToString(), parameters, dataVersion)
        Else
            'GenericDacからのコール
            Me.ExecUpdate(con, trans, CommandType.Text, sqlStr.ToString(), parameters, dataVersion)
        End If

    End Sub

    Public Sub ConvertToCloud(ByVal jimushoID As String, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0)

        'パラメータ
        Dim parameters As New ParameterCollection()
        parameters.Add("@JimushoID", jimushoID)
        With parameters
            .Items("@JimushoID").Value = jimushoID
        End With

        Dim sr As IO.StreamReader
        Dim sqlStr As New StringBuilder

        Dim executingAssembly As System.Reflection.Assembly = System.Reflection.Assembly.GetExecutingAssembly()
        Dim strmRes As IO.Stream = executingAssembly.GetManifestResourceStream(Me.GetType(), "ZaiFwConvertToCloud.sql")
        sr = New System.IO.StreamReader(strmRes, System.Text.Encoding.GetEncoding("shift-jis"))
        sqlStr.Append(sr.ReadToEnd())
        sr.Close()
        strmRes.Close()

        '登録処理実行
        If con Is Nothing Then
            '新規コネクション
            Me.ExecUpdate(CommandType.Text, sqlStr.ToString(), parameters, dataVersion)
        Else
            'GenericDacからのコール
            Me.ExecUpdate(con, trans, CommandType.Text, sqlStr.ToString(), parameters, dataVersion)
        End If
    End Sub

    ''' <summary>
    ''' Runs the Ver27_2 TopMenu script. Nothing here calls or checks ConvertToVer27_0, so whether
    ''' and in what order the two steps run is up to the caller.
    ''' </summary>
    Public Sub ConvertToVer27_2(ByVal jimushoID As String, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0)

        'パラメータ
        Dim parameters As New ParameterCollection()
        parameters.Add("@JimushoID", jimushoID)
        With parameters
            .Items("@JimushoID").Value = jimushoID
        End With

        Dim sr As IO.StreamReader
        Dim sqlStr As New StringBuilder

        Dim executingAssembly As System.Reflection.Assembly = System.Reflection.Assembly.GetExecutingAssembly()
        Dim strmRes As IO.Stream = executingAssembly.GetManifestResourceStream(Me.GetType(), "ZaiFwConvertToVer27_2ByTopMenu.sql")
        sr = New System.IO.StreamReader(strmRes, System.Text.Encoding.GetEncoding("shift-jis"))
        sqlStr.Append(sr.ReadToEnd())
        sr.Close()
        strmRes.Close()

        '登録処理実行
        If con Is Nothing Then
            '新規コネクション
            Me.ExecUpdate(CommandType.Text, sqlStr.ToString(), parameters, dataVersion)
        Else
            'GenericDacからのコール
            Me.ExecUpdate(con, trans, CommandType.Text, sqlStr.ToString(), parameters, dataVersion)
        End If

    End Sub

    ''' <summary>
    ''' Single-script step for the Ver31_0 TopMenu resource, with the same connection handling as
    ''' the other single-script methods.
    ''' </summary>
    Public Sub ConvertToVer31_0(ByVal jimushoID As String, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0)

        'パラメータ
        Dim parameters As New ParameterCollection()
        parameters.Add("@JimushoID", jimushoID)
        With parameters
            .Items("@JimushoID").Value = jimushoID
        End With

        Dim sr As IO.StreamReader
        Dim sqlStr As New StringBuilder

        Dim executingAssembly As System.Reflection.Assembly = System.Reflection.Assembly.GetExecutingAssembly()
        Dim strmRes As IO.Stream = executingAssembly.GetManifestResourceStream(Me.GetType(), "ZaiFwConvertToVer31_0ByTopMenu.sql")
        sr = New System.IO.StreamReader(strmRes, System.Text.Encoding.GetEncoding("shift-jis"))
        sqlStr.Append(sr.ReadToEnd())
        sr.Close()
        strmRes.Close()

        '登録処理実行
        If con Is Nothing Then
            '新規コネクション
            Me.ExecUpdate(CommandType.Text, sqlStr.ToString(), parameters, dataVersion)
        Else
            'GenericDacからのコール
            Me.ExecUpdate(con, trans, CommandType.Text, sqlStr.ToString(), parameters, dataVersion)
        End If
    End Sub

    Public Sub GenericConvert(ByVal jimushoID As String, ByVal naibuID As Integer, ByVal resourceName() As String, ByVal zaimuVersion As String, ByVal userID As String, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0)

        '新規コネクションフラグ
        Dim isNewConnect As Boolean = False
        ' Opening the connection happens inside Try as well, so a failure at any step reaches the
        ' same Catch and Finally.
        Try

            ' A Nothing con means this method owns the connection and the transaction, and any
            ' trans passed alongside it is replaced. With a caller's con, the caller's trans is
            ' used as given, and this method neither commits nor rolls back.
            If con Is Nothing Then
                '新規コネクション
                isNewConnect = True
                con = Connection.Create("Pap05DB")
                con.Open()
                trans = con.BeginTransaction()
            End If

            'パラメータ
            Dim parameters As New ParameterCollection()
            parameters.Add("@JimushoID", jimushoID)
            parameters.Add("@NaibuID", naibuID)
            parameters.Add("@ZaimuVersion", zaimuVersion)
            parameters.Add("@UserID", userID)

            'SQL
            Dim zaiSqls As New StringBuilder
            Dim assembly As System.Reflection.Assembly = System.Reflection.Assembly.GetExecutingAssembly()
            'SQL取得
            For Each r As String In resourceName

                ' Each name is resolved under this type's namespace. A name that is not found
                ' gives Nothing, the StreamReader constructor throws, and nothing is executed. A
                ' Nothing resourceName array makes For Each throw as well.
                Dim strm As IO.Stream = assembly.GetManifestResourceStream(Me.GetType(), r)

                ' Using disposes the reader even if ReadToEnd throws. The Close inside the block
                ' and strm.Close after it act on the same underlying stream.
                Using sr As IO.StreamReader = New System.IO.StreamReader(strm, System.Text.Encoding.GetEncoding("shift-jis"))

                    'SQLをストリームから取得する
                    zaiSqls.Append(sr.ReadToEnd())

                    sr.Close()

                End Using
                strm.Close()
            Next
            '登録処理実行
            ExecUpdate(con, trans, CommandType.Text, zaiSqls.ToString(), parameters, dataVersion)
            ' Commit only when this method began the transaction. A caller's transaction is left
            ' open for the caller to finish.
            If isNewConnect = True Then
                trans.Commit()
            End If
        Catch ex As Exception
            ' If Create, Open or BeginTransaction failed, trans is still Nothing, so no rollback
            ' is attempted. A caller-owned transaction is never rolled back here, even when
            ' ExecUpdate fails.
            If isNewConnect = True AndAlso trans IsNot Nothing Then
                'エラーならばロールバック
                trans.Rollback()
            End If

            Throw

        Finally
            ' Cleanup touches only objects this method created. Disposing a SqlConnection also
            ' closes it, so no separate Close call is needed.
            If isNewConnect Then
                If trans IsNot Nothing Then
                    trans.Dispose()
                End If
                If con IsNot Nothing Then
                    con.Dispose()
                End If
                ' con and trans are passed ByVal, so clearing them affects only the local copies
                ' and never the caller's variables.
                trans = Nothing
                con = Nothing
            End If
        End Try
    End Sub

End Class
