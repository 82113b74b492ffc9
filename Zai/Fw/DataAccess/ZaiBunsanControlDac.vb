' Manages the M_ZaiBunsanControl rows kept per office, internal ID and user, and runs the recovery
' queries for journal work that ended abnormally. Plain selects, a locking select, deletes and an
' update of SubInputKbn build parameterized SQL and pass it to ZaiDacBase's ExecSelect,
' ExecDelete, ExecUpdate or ExecScalar. GetAbnormalEndUserList and GetAbnormalEndUserByTsukisu
' find users with unconfirmed rows left in T_ZaiShiwakeDenpyoTemp, and AbnormalEndRestore runs a
' stored procedure for one user. DeleteNotLoginUser prunes rows of users absent from
' T_FwkLoginUser. Each method uses the connection-taking base overload only when a connection is
' given, so SelectLock's locks last only as long as the transaction that runs it.
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.Data
Imports System.Data.SqlClient
Imports System
Imports System.Text

''' <summary>
''' M_ZaiBunsanControl DAC 用モジュール
''' </summary>
''' <remarks>
''' YYYY/MM/DD 更新者　　　：　更新内容
''' </remarks>
Public Class ZaiBunsanControlDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

    ''' <summary>
    ''' ＤataSetIDを返す
    ''' </summary>
    ''' <returns>ZaiBunsanControlData用のDataSetのID</returns>
    ''' <remarks></remarks>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            ' The string equals the name of the typed DataSet class that GetZaiBunsanControlSet
            ' creates.
            Return "ZaiBunsanControlData"
        End Get
    End Property

    ''' <summary>
    ''' 財務分散制御マスタテーブルの複数レコードを取得する
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>DataSetオブジェクト</returns>
    ''' <remarks></remarks>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
                                         Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0) As DataSet Implements ZaiDacInterface.SelectInfo
        Dim prms As ParameterCollection = New ParameterCollection()
        Dim sql As String = ""
        ' Returns the rows of every user for the office and internal ID.
        sql += "SELECT * "
        sql += "FROM M_ZaiBunsanControl "
        sql += "where JimushoID = @JimushoID "
        sql += "AND "
        sql += "NaibuID = @NaibuID "
        sql += "ORDER BY "
        sql += "JimushoID, "
        sql += "NaibuID"

        prms.Add("@JimushoID", JimushoID)
        prms.Add("@NaibuID", NaibuID)

        ' Pass con and trans to read within the caller's transaction; otherwise the base class
        ' runs the query with DataVersion alone.
        If con Is Nothing Then
            SelectInfo = ExecSelect(sql, prms, AddressOf GetZaiBunsanControlSet, DataVersion)
        Else
            SelectInfo = ExecSelect(con, trans, sql, prms, AddressOf GetZaiBunsanControlSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' 財務分散制御(担当者単位)マスタテーブルのレコードを取得する
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="UserID">担当者ID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>DataSetオブジェクト</returns>
    ''' <remarks></remarks>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal UserID As String, _
                                         Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0) As DataSet
        Dim prms As ParameterCollection = New ParameterCollection()
        Dim sql As String = ""
        ' Adds UserID to the filter so only that user's rows for the office and internal ID come
        ' back.
        sql += "SELECT * "
        sql += "FROM M_ZaiBunsanControl "
        sql += "where JimushoID = @JimushoID "
        sql += "AND "
        sql += "NaibuID = @NaibuID "
        sql += "AND "
        sql += "UserID = @UserID "
        sql += "ORDER BY "
        sql += "JimushoID, "
        sql += "NaibuID, "
        sql += "UserID"

        prms.Add("@JimushoID", JimushoID)
        prms.Add("@NaibuID", NaibuID)
        ' UserID is bound as a String parameter, so its value is compared as given and is never
        ' part of the SQL text.
        prms.Add("@UserID", UserID)

        If con Is Nothing Then
            SelectInfo = ExecSelect(sql, prms, AddressOf GetZaiBunsanControlSet, DataVersion)
        Else
            SelectInfo = ExecSelect(con, trans, sql, prms, AddressOf GetZaiBunsanControlSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' 財務分散制御マスタテーブルの複数レコードをロックして取得する
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>DataSetオブジェクト</returns>
    ''' <remarks></remarks>
    Public Function SelectLock(ByVal JimushoID As String, ByVal NaibuID As Integer, _
                               Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, _
                               Optional ByVal DataVersion As Integer = 0) As DataSet
        Dim prms As ParameterCollection = New ParameterCollection()
        Dim sql As String = ""
        sql += "SELECT * "
        ' XLOCK takes exclusive locks on the rows read and ROWLOCK keeps them at row granularity.
        ' SQL Server holds exclusive locks until the transaction ends, so other sessions that read
        ' or change these rows with locking must wait. The NOLOCK queries elsewhere in this class
        ' do not wait.
        sql += "FROM M_ZaiBunsanControl WITH(XLOCK,ROWLOCK) "
        sql += "where JimushoID = @JimushoID "
        sql += "AND "
        sql += "NaibuID = @NaibuID "
        sql += "ORDER BY "
        sql += "JimushoID, "
        sql += "NaibuID"

        prms.Add("@JimushoID", JimushoID)
        prms.Add("@NaibuID", NaibuID)

        ' Called without con and trans, the statement runs in its own implicit transaction and the
        ' locks are released as soon as it finishes; pass both to keep the rows locked across
        ' later work.
        If con Is Nothing Then
            SelectLock = ExecSelect(sql, prms, AddressOf GetZaiBunsanControlSet, DataVersion)
        Else
            SelectLock = ExecSelect(con, trans, sql, prms, AddressOf GetZaiBunsanControlSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' Stringをキーにした新しい DataSet オブジェクトを作成する
    ''' </summary>
    ''' <returns>新規生成された DataSet オブジェクト</returns>
    ''' <remarks></remarks>
    Private Function GetZaiBunsanControlSet() As DataSet
        ' Factory delegate for the three selects on M_ZaiBunsanControl, so their results come back
        ' in typed ZaiBunsanControlData tables.
        Dim ds As DataSet = New ZaiBunsanControlData()
        ' UserID values differing only in letter case remain distinct in DataSet lookups and
        ' constraints.
        ds.CaseSensitive = True
        Return ds
    End Function

    ''' <summary>
    ''' 一括追加。INSERT SQL 文を発行し、新しい行をデータベースに追加します。
    ''' </summary>
    ''' <param name="ds">行を追加するのに使用する DataSet</param>
    ''' <param name="con">使用する SqlConnection</param>
    ''' <param name="trans">使用する SqlTransaction</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>挿入された行の数</returns>
    ''' <remarks></remarks>
    Public Overrides Function InsertInfo(ByVal ds As DataSet, _
        Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, _
        Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo
        ' Uses the plain base insert, not the bulk-copy variant used by ZaiBumonYosanDac.
        Return MyBase.InsertInfo(ds, con, trans, DataVersion, UserID)
    End Function

    ''' <summary>
    ''' UPDATE SQL 文を発行し、DataSet の変更をデータベースに適用します。
    ''' </summary>
    ''' <param name="ds">更新するのに使用する DataSet</param>
    ''' <param name="con">使用する SqlConnection</param>
    ''' <param name="trans">使用する SqlTransaction</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>更新された行の数</returns>
    ''' <remarks></remarks>
    Public Overrides Function UpdateInfo(ByVal ds As DataSet, _
        Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, _
        Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo
        ' Pass-through to the base update; the rows written are those changed in the caller's
        ' DataSet.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function

    ''' <summary>
    ''' 財務分散制御テーブルの指定された条件のレコードを削除する
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>処理件数</returns>
    ''' <remarks></remarks>
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
                                         Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo
        Dim prms As ParameterCollection = New ParameterCollection()
        Dim sql As String = ""
        ' Clears the rows of every user for the office and internal ID in one statement.
        sql += "DELETE FROM M_ZaiBunsanControl "
        sql += "WHERE (JimushoID = @JimushoID) "
        sql += "AND "
        sql += "(NaibuID = @NaibuID)"

        prms.Add("@JimushoID", JimushoID)
        prms.Add("@NaibuID", NaibuID)

        If con Is Nothing Then
            DeleteInfo = ExecDelete(sql, prms, DataVersion)
        Else
            DeleteInfo = ExecDelete(con, trans, sql, prms, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' 財務分散制御テーブルの指定された条件のレコードを削除する
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="UserID">担当者ID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>処理件数</returns>
    ''' <remarks></remarks>
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal UserID As String, _
                                         Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0) As Integer
        Dim prms As ParameterCollection = New ParameterCollection()
        Dim sql As String = ""
        ' Removes only the given user's rows. Each closing parenthesis ends a token, so the
        ' following "AND " needs no leading space.
        sql += "DELETE FROM M_ZaiBunsanControl "
        sql += "WHERE (JimushoID = @JimushoID) "
        sql += "AND "
        sql += "(NaibuID = @NaibuID)"
        sql += "AND "
        sql += "(UserID = @UserID)"

        prms.Add("@JimushoID", JimushoID)
        prms.Add("@NaibuID", NaibuID)
        prms.Add("@UserID", UserID)

        If con Is Nothing Then
            DeleteInfo = ExecDelete(sql, prms, DataVersion)
        Else
            DeleteInfo = ExecDelete(con, trans, sql, prms, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' 副入力区分を解除します。
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="userID">ユーザーID</param>
    ''' <param name="con">使用する SqlConnection</param>
    ''' <param name="trans">使用する SqlTransaction</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>実行件数</returns>
    ''' <remarks></remarks>
    Public Function RemoveSubInputKbn(ByVal jimushoID As String, ByVal naibuID As Integer, ByVal userID As String, _
                                    Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, _
                                    Optional ByVal DataVersion As Integer = 0) As Integer

        Dim prms As ParameterCollection = New ParameterCollection()
        Dim sql As String = ""
        ' Only SubInputKbn changes, to 0, for the one user; other columns stay as they are, and a
        ' user with no row updates nothing.
        sql += "UPDATE M_ZaiBunsanControl SET SubInputKbn=0 "
        sql += "WHERE JimushoID=@JimushoID AND NaibuID=@NaibuID AND UserID=@UserID"

        prms.Add("@JimushoID", jimushoID)
        prms.Add("@NaibuID", naibuID)
        prms.Add("@UserID", userID)

        ' Returns the ExecUpdate figure directly instead of assigning it to the function name as
        ' the other methods do.
        If con Is Nothing Then
            Return ExecUpdate(sql, prms, DataVersion)
        Else
            Return ExecUpdate(con, trans, sql, prms, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' 計上、一括起票、本口座一覧印刷が異常終了している場合 (カレントユーザーが
    ''' 本入力区分の場合は更に本入力区分以外で起票中のユーザーが存在しない場合)
    ''' に異常終了しているユーザー一覧を取得する
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="userID">ユーザーID</param>
    ''' <param name="isMainInputKbn">本入力区分フラグ</param>
    ''' <param name="con">SqlConnectionオブジェクト</param>
    ''' <param name="trans">SqlTransactionオブジェクト</param>
    ''' <param name="DataVersion">コネクションを取得する際のDataVersion</param>
    ''' <returns>id=AbnormalEndUserListテーブル</returns>
    ''' <remarks></remarks>
    Public Function GetAbnormalEndUserList(ByVal jimushoID As String, ByVal naibuID As Integer, _
                                           ByVal userID As String, ByVal isMainInputKbn As Boolean, _
                                           Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, _
                                           Optional ByVal DataVersion As Integer = 0) As DataSet
        Dim prms As New ParameterCollection()
        Dim sql As New StringBuilder()
        ' Reads unconfirmed (KakuteiKbn=0) rows of T_ZaiShiwakeDenpyoTemp under NOLOCK, so the
        ' query does not wait on locks and can see rows of transactions still in progress.
        ' DISTINCT reduces the result to one row per last-updating user, exposed as column UserID.
        sql.Append("SELECT DISTINCT t0.LastUpdateUserID AS UserID FROM T_ZaiShiwakeDenpyoTemp AS t0 WITH (NOLOCK) ")
        sql.Append("WHERE t0.JimushoID=@JimushoID AND t0.NaibuID=@NaibuID AND t0.KakuteiKbn=0 AND ")
        ' With the main input flag, other users' rows also count, but only when that user has no
        ' T_FwkLoginUser row for the office. Example: current user A, logged-in B and logged-out C
        ' all leave unconfirmed rows; a main input caller gets A and C, and any other caller gets
        ' A only.
        If isMainInputKbn Then
            sql.Append("      (t0.LastUpdateUserID=@UserID OR ")
            sql.Append("      (t0.LastUpdateUserID<>@UserID AND ")
            sql.Append("       NOT EXISTS (SELECT * FROM T_FwkLoginUser AS t1 WITH (NOLOCK) ")
            sql.Append("                   WHERE t1.JimushoID=t0.JimushoID AND t1.UserID=t0.LastUpdateUserID))) ")
        Else
            ' Without the flag, only the caller's own leftover rows are returned.
            sql.Append("      t0.LastUpdateUserID=@UserID ")
        End If

        ' @UserID is added in both branches because both forms of the WHERE clause reference it.
        prms.Add("@JimushoID", jimushoID)
        prms.Add("@NaibuID", naibuID)
        prms.Add("@UserID", userID)

        If con Is Nothing Then
            Return ExecSelect(sql.ToString(), prms, AddressOf GetAbnormalEndUserListSet, DataVersion)
        Else
            Return ExecSelect(con, trans, sql.ToString(), prms, AddressOf GetAbnormalEndUserListSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' 異常終了ユーザー一覧データセットオブジェクトを生成して返します。
    ''' </summary>
    ''' <returns>異常終了ユーザー一覧データセットオブジェクト</returns>
    ''' <remarks></remarks>
    Private Function GetAbnormalEndUserListSet() As DataSet
        ' An untyped DataSet holding one empty table named AbnormalEndUserList, which
        ' GetAbnormalEndUserList passes to ExecSelect as the target of its UserID rows.
        Dim ds As New DataSet()
        ds.Tables.Add("AbnormalEndUserList")
        Return ds
    End Function

    ''' <summary>
    ''' 指定されたユーザーIDの計上、一括起票、本口座仮DB書戻し処理を実行し、戻り値としてシーケンス番号取得用データセットを返します。
    ''' </summary>
    ''' <param name="userContext">ログインユーザーのUserContextDataクラスのオブジェクト</param>
    ''' <param name="userID">経理ユーザーID</param>
    ''' <param name="processKbn">処理区分</param>
    ''' <param name="con">使用チェックを行うコネクション</param>
    ''' <param name="trans">使用チェックを行うトランザクション</param>
    ''' <param name="dataVersion">データバージョン</param>
    ''' <returns>シーケンス番号取得用データセット</returns>
    ''' <remarks></remarks>
    Public Function AbnormalEndRestore(ByVal userContext As UserContextData, ByVal userID As String, ByVal processKbn As Integer, _
                                       Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, _
                                       Optional ByVal dataVersion As Integer = 0) As DataSet

        ' Two user IDs reach the procedure: @UpdateUserID is the logged-in user from userContext,
        ' and @UserID is the user whose work is processed, which may be someone else. NaibuID and
        ' HojinKojinKbn are read through userContext.Komonsaki, so a Nothing Komonsaki throws
        ' NullReferenceException before any SQL runs.
        Dim prms As New ParameterCollection()
        prms.Add("@JimushoID", userContext.JimushoID)
        prms.Add("@NaibuID", userContext.Komonsaki.NaibuID)
        prms.Add("@UpdateUserID", userContext.User.UserID)
        prms.Add("@HojinKojinKbn", userContext.Komonsaki.Kubun)
        prms.Add("@UserID", userID)
        ' processKbn passes through as given; this class does not check its value.
        prms.Add("@ProcessKbn", processKbn)

        If con Is Nothing Then
            ' CommandType.StoredProcedure makes the procedure name the command text. Its result
            ' rows go into the SerialNumberData set built by GetSerialNumber.
            Return MyBase.ExecSelect(CommandType.StoredProcedure, "UP_ZaiSwShiwakeWriteKariDBToHonDB", prms, AddressOf GetSerialNumber, dataVersion)
        Else
            Return MyBase.ExecSelect(con, trans, CommandType.StoredProcedure, "UP_ZaiSwShiwakeWriteKariDBToHonDB", prms, AddressOf GetSerialNumber, dataVersion)
        End If
    End Function

    ''' <summary>
    ''' シーケンス番号データセットオブジェクトを生成して返します。
    ''' </summary>
    ''' <returns>シーケンス番号データセットオブジェクト</returns>
    ''' <remarks></remarks>
    Private Function GetSerialNumber() As DataSet
        ' An untyped set with one table, SerialNumberData, that holds the stored procedure's
        ' result rows.
        Dim ds As New DataSet()
        ds.Tables.Add("SerialNumberData")
        Return ds
    End Function

    ''' <summary>
    ''' 指定された事務所ID・内部IDの反映待ちの分散会計済仕訳伝票の件数を返します。
    ''' </summary>
    ''' <param name="userContext">ログインユーザーのUserContextDataクラスのオブジェクト</param>
    ''' <param name="con">使用チェックを行うコネクション</param>
    ''' <param name="trans">使用チェックを行うトランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>反映待ち仕訳件数</returns>
    ''' <remarks></remarks>
    Public Function GetReflectWaitingBunsanShiwakeCount(ByVal userContext As UserContextData, _
                                    Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, _
                                    Optional ByVal DataVersion As Integer = 0) As Integer

        Dim prms As ParameterCollection = New ParameterCollection()
        Dim sql As String = ""

        ' Only the office and internal ID from userContext filter the count; the user does not, so
        ' the count covers every user's rows.
        prms.Add("@JimushoID", userContext.JimushoID)
        prms.Add("@NaibuID", userContext.Komonsaki.NaibuID)

        'SQL
        sql += "SELECT COUNT(*) FROM T_ZaiShiwakeDenpyoTemp WITH (NOLOCK) WHERE "
        ' Counts rows with SakuseiKbn '1' and KakuteiKbn '1'. NOLOCK lets rows of unfinished
        ' transactions be included, and COUNT(*) yields 0, not NULL, when nothing matches.
        sql += "JimushoID = @JimushoID AND NaibuID = @NaibuID AND SakuseiKbn = '1' AND KakuteiKbn = '1' "

        If con Is Nothing Then   'コネクションの指定無し
            ' ExecScalar returns an Object; NInt converts it to the Integer this method returns.
            Return NInt(Me.ExecScalar(sql, prms, DataVersion))
        Else    'コネクション指定あり
            Return NInt(Me.ExecScalar(con, trans, sql, prms, DataVersion))
        End If

    End Function

    ''' <summary>
    ''' ログインしていないユーザーのレコードを削除します。
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="con">使用するSQLコネクション</param>
    ''' <param name="trans">使用するSQLトランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>実行件数</returns>
    ''' <remarks></remarks>
    Public Function DeleteNotLoginUser(ByVal jimushoID As String, ByVal naibuID As Integer, _
                                       Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, _
                                       Optional ByVal DataVersion As Integer = 0) As Integer
        Dim prms As New ParameterCollection()
        Dim sql As New StringBuilder()

        ' Three steps run as one batch sharing the same two parameters; each statement ends with a
        ' semicolon in the SQL text.
        sql.Append("DELETE FROM M_ZaiBunsanControl ")
        sql.Append("WHERE JimushoID=@JimushoID AND NaibuID=@NaibuID AND ")
        ' The bracketed table name refers to the outer DELETE target inside the correlated
        ' subquery, because the target has no alias. A row goes when its user has no
        ' T_FwkLoginUser row for the same office, whatever the NaibuID.
        sql.Append("NOT EXISTS(SELECT * FROM T_FwkLoginUser AS t1 ")
        sql.Append("WHERE t1.JimushoID=[M_ZaiBunsanControl].JimushoID AND t1.UserID=[M_ZaiBunsanControl].UserID);")

        '月次選択独自情報
        sql.Append("DELETE FROM T_ZaiGetsujiSelecterInfo ")
        ' T_ZaiGetsujiSelecterInfo is pruned by the same rule, matched on its own JimushoID and
        ' UserID columns.
        sql.Append("WHERE JimushoID=@JimushoID AND NaibuID=@NaibuID AND ")
        sql.Append("NOT EXISTS(SELECT * FROM T_FwkLoginUser AS t1 ")
        sql.Append("WHERE t1.JimushoID=[T_ZaiGetsujiSelecterInfo].JimushoID AND t1.UserID=[T_ZaiGetsujiSelecterInfo].UserID);")

        ' This check must follow the first DELETE, because only once stale users are gone can the
        ' count reach 0. Example: if A is logged in and B is not, B's row goes, the count is 1 and
        ' the insert tables are kept; if A had also logged out, the count is 0 and both insert
        ' tables are cleared.
        sql.Append("IF (SELECT COUNT(*) FROM M_ZaiBunsanControl WHERE JimushoID=@JimushoID AND NaibuID=@NaibuID)=0 ")
        sql.Append("BEGIN ")
        sql.Append("    DELETE FROM T_ZaiShiwakeDenpyoInsert WHERE JimushoID=@JimushoID AND NaibuID=@NaibuID;")
        sql.Append("    DELETE FROM T_ZaiShiwakeDenpyoInsertPreData WHERE JimushoID=@JimushoID AND NaibuID=@NaibuID;")
        sql.Append("END ")

        prms.Add("@JimushoID", jimushoID)
        prms.Add("@NaibuID", naibuID)

        If con Is Nothing Then
            ' The returned figure is whatever ExecDelete reports for the whole multi-statement
            ' batch.
            Return ExecDelete(sql.ToString(), prms, DataVersion)
        Else
            Return ExecDelete(con, trans, sql.ToString(), prms, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' 計上、一括起票、本口座一覧印刷が異常終了しているかどうかを判定するためのDataSetを返します。
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="userID">ユーザーID</param>
    ''' <param name="con">使用チェックを行うコネクション</param>
    ''' <param name="trans">使用チェックを行うトランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>id=AbnormalEndUserByTsukisuListテーブル</returns>
    ''' <remarks></remarks>
    Public Function GetAbnormalEndUserByTsukisu(ByVal jimushoID As String, ByVal naibuID As Integer, _
                       ByVal userID As String, _
                       Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, _
                       Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet

        Dim sql As New System.Text.StringBuilder
        ' DISTINCT yields one output row per combination of user and computed month number.
        sql.Append("SELECT DISTINCT T.LastUpdateUserID AS UserID,")
        ' Month number rule: KessanKbn '2' gives 13. Otherwise a KiKbn of 0 adds 13 to TK.Tsukisu
        ' and any other KiKbn keeps it. Example: Tsukisu 4 gives 17 when KiKbn is 0 and 4 when
        ' KiKbn is 1.
        sql.Append("CASE T.KessanKbn WHEN '2' THEN 13 ELSE ")
        sql.Append("CASE TK.KiKbn WHEN 0 THEN TK.Tsukisu+13 ELSE TK.Tsukisu END END AS Tsukisu ")
        sql.Append("FROM T_ZaiShiwakeDenpyoTemp AS T WITH (NOLOCK) ")
        ' The left join keeps journal rows whose DenpyoDate falls in no period returned by
        ' UF_ZaiFwGetTsukiInfo, and their Tsukisu is NULL unless KessanKbn is '2'. Period rows
        ' with Tsukisu 13 never join.
        sql.Append("LEFT OUTER JOIN dbo.UF_ZaiFwGetTsukiInfo(@JimushoID,@NaibuID,1) AS TK ON ")
        sql.Append("T.DenpyoDate BETWEEN TK.KikanFrom AND TK.KikanTo AND TK.Tsukisu<>13 ")
        sql.Append("WHERE T.JimushoID=@JimushoID AND T.NaibuID=@NaibuID AND ")
        ' Only rows with SakuseiKbn '0' and KakuteiKbn '0' qualify; compare
        ' GetReflectWaitingBunsanShiwakeCount, which counts '1' and '1'.
        sql.Append("T.SakuseiKbn='0' AND T.KakuteiKbn='0'AND ")
        ' Unlike GetAbnormalEndUserList, another user's rows qualify when that user has no
        ' M_ZaiBunsanControl row for this office and internal ID, not when absent from the login
        ' table, and no main input flag is needed.
        sql.Append("(T.LastUpdateUserID=@UserID OR ")
        sql.Append("NOT EXISTS(SELECT * FROM M_ZaiBunsanControl AS B WITH (NOLOCK) ")
        sql.Append("WHERE B.JimushoID=T.JimushoID AND B.NaibuID=T.NaibuID AND B.UserID=T.LastUpdateUserID))")

        Dim prms As New ParameterCollection()
        prms.Add("@JimushoID", jimushoID)
        prms.Add("@NaibuID", naibuID)
        prms.Add("@UserID", userID)

        If con Is Nothing Then
            Return ExecSelect(sql.ToString, prms, AddressOf GetAbnormalEndUserByTsukisuSet, DataVersion)
        Else
            Return ExecSelect(con, trans, sql.ToString, prms, AddressOf GetAbnormalEndUserByTsukisuSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' 異常終了ユーザーによる月数データセットオブジェクトを生成して返します。
    ''' </summary>
    ''' <returns>異常終了ユーザーによる月数データセットオブジェクト</returns>
    ''' <remarks></remarks>
    Private Function GetAbnormalEndUserByTsukisuSet() As DataSet
        ' An untyped set with the one table AbnormalEndUserByTsukisuList, which receives the
        ' UserID and Tsukisu rows of GetAbnormalEndUserByTsukisu.
        Dim ds As New DataSet()
        ds.Tables.Add("AbnormalEndUserByTsukisuList")
        Return ds
    End Function

End Class
