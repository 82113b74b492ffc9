' Works on M_ZaiKamokuTaikei rows for one JimushoID. It reads them through several column filters,
' deletes them by JimushoID alone or together with KamokuTaikeiNaibuID, and reports the largest
' KamokuTaikeiNaibuID in use. A second group of methods reads, inserts and deletes rows of a table
' named at run time. The read fills an untyped DataSet from GetGenponDataSet instead of the typed
' set from GetZaiKamokuTaikeiSet. Every SQL call uses the same split: without a connection the
' helper overload that takes none runs, otherwise the caller's connection and transaction are
' passed on. Inserts go through the base InsertInfo, not the bulk-copy path the other classes here
' use.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class ZaiKamokuTaikeiDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            Return "ZaiBasicInfoData"
        End Get
    End Property

    ''' <summary>
    ''' ZaiKamokuTaikeiの情報を１行取得する
    ''' </summary>
    ''' <param name="JimushoID">JimushoID</param>
    ''' <param name="NaibuID">NaibuID</param>
    ''' <param name="con">トランザクションのコネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>ZaiKamokuTaikeiの情報が１行取得されたZaiKamokuTaikeiDataDataSet</returns>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet Implements ZaiDacInterface.SelectInfo

        ' NaibuID is accepted to fit ZaiDacInterface but never reaches the SQL. Every row of the
        ' JimushoID is returned, and since all of them share that value, the ORDER BY does not fix
        ' their order.
        Dim Params As New ParameterCollection
        Dim SQL As String = ""
        SQL &= "SELECT * "
        SQL &= "FROM M_ZaiKamokuTaikei "
        SQL &= "where JimushoID = @JimushoID "
        SQL &= "ORDER BY "
        SQL &= "JimushoID "

        ' Only @JimushoID is bound, which matches the single placeholder in the statement above.
        Params.Add("@JimushoID", JimushoID)

        If con Is Nothing Then
            Return Me.ExecSelect(SQL, Params, AddressOf Me.GetZaiKamokuTaikeiSet, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, SQL, Params, AddressOf Me.GetZaiKamokuTaikeiSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' Filters on KamokuTaikeiNaibuID as well as JimushoID, giving the keyed read that SelectInfo
    ''' does not, and uses the same typed-set factory.
    ''' </summary>
    Public Overloads Function SelectInfo2(ByVal JimushoID As String, ByVal KamokuTaikeiNaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet

        Dim Params As New ParameterCollection
        Dim SQL As String = ""
        SQL &= "SELECT * "
        SQL &= "FROM M_ZaiKamokuTaikei "
        SQL &= "where JimushoID = @JimushoID "
        SQL &= "AND "
        SQL &= "KamokuTaikeiNaibuID = @KamokuTaikeiNaibuID "
        SQL &= "ORDER BY "
        SQL &= "JimushoID, "
        SQL &= "KamokuTaikeiNaibuID"

        Params.Add("@JimushoID", JimushoID)
        Params.Add("@KamokuTaikeiNaibuID", KamokuTaikeiNaibuID)

        If con Is Nothing Then
            Return Me.ExecSelect(SQL, Params, AddressOf Me.GetZaiKamokuTaikeiSet, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, SQL, Params, AddressOf Me.GetZaiKamokuTaikeiSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' Returns every row of the JimushoID whose KamokuTaikeiDisplayNumber equals the given number,
    ''' in a typed ZaiKamokuTaikeiData set.
    ''' </summary>
    Public Function SelectInfoFwIdx1(ByVal JimushoID As String, ByVal KamokuTaikeiDisplayNumber As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet

        Dim Params As New ParameterCollection
        Dim SQL As String = ""
        SQL &= "SELECT * "
        SQL &= "FROM M_ZaiKamokuTaikei "
        SQL &= "where JimushoID = @JimushoID "
        SQL &= "AND "
        SQL &= "KamokuTaikeiDisplayNumber = @KamokuTaikeiDisplayNumber "
        SQL &= "ORDER BY "
        SQL &= "JimushoID, "
        SQL &= "KamokuTaikeiDisplayNumber"

        Params.Add("@JimushoID", JimushoID)
        Params.Add("@KamokuTaikeiDisplayNumber", KamokuTaikeiDisplayNumber)

        If con Is Nothing Then
            Return Me.ExecSelect(SQL, Params, AddressOf Me.GetZaiKamokuTaikeiSet, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, SQL, Params, AddressOf Me.GetZaiKamokuTaikeiSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' Filters on the Boolean HojinKojinKbn and sorts by KamokuTaikeiDisplayNumber, so the rows of
    ''' the chosen kind come back in display order, for example numbers 1, 3, 7 in that sequence.
    ''' </summary>
    Public Function SelectInfoFwIdx2(ByVal JimushoID As String, ByVal HojinKojinKbn As Boolean, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet

        Dim Params As New ParameterCollection
        Dim SQL As String = ""
        SQL &= "SELECT * "
        SQL &= "FROM M_ZaiKamokuTaikei "
        SQL &= "where JimushoID = @JimushoID "
        SQL &= "AND "
        SQL &= "HojinKojinKbn = @HojinKojinKbn "
        SQL &= "ORDER BY "
        SQL &= "JimushoID, "
        SQL &= "KamokuTaikeiDisplayNumber"

        Params.Add("@JimushoID", JimushoID)
        Params.Add("@HojinKojinKbn", HojinKojinKbn)

        If con Is Nothing Then
            Return Me.ExecSelect(SQL, Params, AddressOf Me.GetZaiKamokuTaikeiSet, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, SQL, Params, AddressOf Me.GetZaiKamokuTaikeiSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' Matches on KamokuTaikeiID rather than the internal KamokuTaikeiNaibuID, and sorts by display
    ''' number like SelectInfoFwIdx2.
    ''' </summary>
    Public Function SelectInfoFwIdx3(ByVal JimushoID As String, ByVal KamokuTaikeiID As Integer, _
                                     Optional ByVal con As SqlConnection = Nothing, _
                                     Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet

        Dim Params As New ParameterCollection
        Dim SQL As String = ""
        SQL &= "SELECT * "
        SQL &= "FROM M_ZaiKamokuTaikei "
        SQL &= "where JimushoID = @JimushoID "
        SQL &= "AND "
        SQL &= "KamokuTaikeiID = @KamokuTaikeiID "
        SQL &= "ORDER BY "
        SQL &= "JimushoID, "
        SQL &= "KamokuTaikeiDisplayNumber"

        Params.Add("@JimushoID", JimushoID)
        Params.Add("@KamokuTaikeiID", KamokuTaikeiID)

        If con Is Nothing Then
            Return Me.ExecSelect(SQL, Params, AddressOf Me.GetZaiKamokuTaikeiSet, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, SQL, Params, AddressOf Me.GetZaiKamokuTaikeiSet, DataVersion)
        End If
    End Function


    ''' <summary>
    ''' ZaiKamokuTaikeiについて、Set生成
    ''' </summary>
    ''' <returns>ZaiKamokuTaikeiデータセット</returns>
    Private Function GetZaiKamokuTaikeiSet() As System.Data.DataSet

        ' A new typed set per call, so separate reads never share rows.
        Dim ds As New ZaiKamokuTaikeiData
        ' With CaseSensitive True, filters and constraints inside the set treat "k" and "K" as
        ' different strings.
        ds.CaseSensitive = True
        Return ds
    End Function

    ''' <summary>
    ''' INSERT処理（オーバーライド）
    ''' </summary>
    ''' <param name="ds">データセット</param>
    ''' <param name="con">トランザクションのコネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <param name="UserID">ユーザーID</param>
    ''' <returns>影響のあった行数</returns>
    Public Overrides Function InsertInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo

        ' Uses the base InsertInfo rather than InsertInfoBulkCopy; the return is the count that
        ' method reports.
        Return MyBase.InsertInfo(ds, con, trans, DataVersion, UserID)

    End Function

    ''' <summary>
    ''' UPDATE処理（オーバーライド）
    ''' </summary>
    ''' <param name="ds">データセット</param>
    ''' <param name="con">トランザクションのコネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <param name="UserID">ユーザーID</param>
    ''' <returns>影響のあった行数</returns>
    Public Overrides Function UpdateInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo

        ' Forwards to the base update unchanged; the override binds ZaiDacInterface.UpdateInfo to
        ' it.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)

    End Function

    ''' <summary>
    ''' ZaiKamokuTaikeiの情報を１行削除する
    ''' </summary>
    ''' <param name="JimushoID">JimushoID</param>
    ''' <param name="KamokuTaikeiNaibuID">KamokuTaikeiNaibuID</param>
    ''' <param name="con">トランザクションのコネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>影響のあった行数</returns>
    Public Overloads Function DeleteInfo2(ByVal JimushoID As String, ByVal KamokuTaikeiNaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer

        ' Deletes the rows for one JimushoID and KamokuTaikeiNaibuID, mirroring the filter of
        ' SelectInfo2.
        Dim Params As New ParameterCollection
        Dim SQL As String = ""
        SQL &= "DELETE FROM M_ZaiKamokuTaikei "
        SQL &= "WHERE (JimushoID = @JimushoID) "
        SQL &= "AND "
        SQL &= "(KamokuTaikeiNaibuID = @KamokuTaikeiNaibuID)"
        Params.Add("@JimushoID", JimushoID)
        Params.Add("@KamokuTaikeiNaibuID", KamokuTaikeiNaibuID)

        ' The caller's transaction is passed on only together with its connection.
        If con Is Nothing Then
            Return Me.ExecDelete(SQL, Params, DataVersion)
        Else
            Return Me.ExecDelete(con, trans, SQL, Params, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' ZaiKamokuTaikeiの情報を課目事業年度情報一括作成あてのためセットテーブルのほうから削除する
    ''' </summary>
    ''' <param name="JimushoID">JimushoID</param>
    ''' <param name="NaibuID">NaibuID(PK)</param>
    ''' <param name="con">トランザクションのコネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>影響のあった行数</returns>
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo

        ' NaibuID is not used: the statement removes every M_ZaiKamokuTaikei row of the JimushoID,
        ' so a call through ZaiDacInterface.DeleteInfo clears the whole set for that JimushoID.
        Dim Params As New ParameterCollection
        Dim SQL As String = ""
        SQL &= "DELETE FROM M_ZaiKamokuTaikei "
        SQL &= "WHERE (JimushoID = @JimushoID) "

        Params.Add("@JimushoID", JimushoID)

        If con Is Nothing Then
            Return Me.ExecDelete(SQL, Params, DataVersion)
        Else
            Return Me.ExecDelete(con, trans, SQL, Params, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' ZaiKamokuTaikeiの最大内部IDを返す
    ''' </summary>
    ''' <param name="jimusyoID">所属先ID</param>
    ''' <param name="con">トランザクションのコネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>影響のあった最大内部ID</returns>
    Public Function GetMaxNaibuID(ByVal jimusyoID As String, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer

        ' value starts at 0, but both branches below overwrite it before it is returned.
        Dim Params As New ParameterCollection
        Dim value As Integer = 0

        ' MAX looks only at rows of the given JimushoID and ignores gaps: with ids 1, 2 and 5
        ' stored, the result is 5, not the row count 3.
        Dim SQL As String = "SELECT MAX(KamokuTaikeiNaibuID) FROM M_ZaiKamokuTaikei WHERE JimushoID = @JimushoID"

        Params.Add("@JimushoID", jimusyoID)

        If con Is Nothing Then
            ' CType turns the returned Object into an Integer. Nothing becomes 0, while a DBNull
            ' value would raise InvalidCastException; this matters because MAX over no rows yields
            ' NULL.
            value = CType(Me.ExecScalar(SQL, Params, 0), Integer)
        Else
            value = CType(Me.ExecScalar(con, trans, SQL, Params, 0), Integer)
        End If
        Return value

    End Function

    ''' <summary>
    ''' ZaiKamokuTaikeiの情報を１行取得する
    ''' </summary>
    ''' <param name="JimushoID">JimushoID</param>
    ''' <param name="KamokuTaikeiNaibuID">KamokuTaikeiNaibuID</param>
    ''' <param name="con">トランザクションのコネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>ZaiKamokuTaikeiの情報が１行取得されたZaiKamokuTaikeiDataDataSet</returns>
    Public Overloads Function SelectGenponInfo(ByVal JimushoID As String, ByVal DatatableName As String, ByVal KamokuTaikeiNaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet

        ' The table name cannot be a SQL parameter, so it is checked against word characters, dots
        ' and square brackets only. "dbo.[T_A]" passes, while "T_A WHERE 1=1" fails because of its
        ' spaces and "=". An empty or Nothing name skips the check.
        If Not String.IsNullOrEmpty(DatatableName) AndAlso Not System.Text.RegularExpressions.Regex.IsMatch(DatatableName, "^[\w\.\[\]]+$") Then
            Throw New ArgumentException("DatatableName")
        End If

        Dim Params As New ParameterCollection
        Dim SQL As String = ""
        SQL &= "SELECT * "
        ' Only the table name is concatenated; the key values stay bound parameters. The named
        ' table must have JimushoID and KamokuTaikeiNaibuID columns for the WHERE clause to
        ' compile.
        SQL &= "FROM " & DatatableName & " "
        SQL &= "WHERE (JimushoID = @JimushoID) "
        SQL &= "AND "
        SQL &= "(KamokuTaikeiNaibuID = @KamokuTaikeiNaibuID)"
        Params.Add("@JimushoID", JimushoID)
        Params.Add("@KamokuTaikeiNaibuID", KamokuTaikeiNaibuID)

        ' Uses GetGenponDataSet rather than the typed factory, because the columns depend on
        ' whichever table was named.
        If con Is Nothing Then
            Return Me.ExecSelect(SQL, Params, AddressOf Me.GetGenponDataSet, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, SQL, Params, AddressOf Me.GetGenponDataSet, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' ZaiKamokuTaikeiについて、Datasetを生成
    ''' （原本データ用に使用）
    ''' </summary>
    ''' <returns>ZaiKamokuTaikeiデータセット</returns>
    Private Function GetGenponDataSet() As System.Data.DataSet

        ' A plain DataSet with one table under a default name gives the helper an empty target
        ' whose columns can follow the chosen table. CaseSensitive keeps the DataSet default of
        ' False, so string comparisons in this set ignore case, unlike the typed sets here.
        Dim ds As New DataSet
        ds.Tables.Add()
        Return ds

    End Function

    ''' <summary>
    ''' フォーマットがはいっている新規データ
    ''' </summary>
    Public Function InsertNewGenponData(ByVal ds As System.Data.DataSet, Optional ByVal con As SqlConnection = Nothing, _
                     Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer

        ' The same base InsertInfo as InsertInfo above. No table name is passed, so which table
        ' receives the rows is decided by ds and the base method.
        Return MyBase.InsertInfo(ds, con, trans, DataVersion, UserID)

    End Function

    ''' <summary>
    ''' 今までの原本データ
    ''' </summary>
    Public Function DeleteGenponData(ByVal JimushoID As String, ByVal KamokuTaikeiNaibuID As Integer, ByVal DatatableName As String, Optional ByVal con As SqlConnection = Nothing, _
                              Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer

        ' Arguments are reordered for the base call, with DatatableName moved after the two key
        ' values; GenponDeleteInfo's count is returned unchanged.
        Return MyBase.GenponDeleteInfo(JimushoID, KamokuTaikeiNaibuID, DatatableName, con, trans, DataVersion)

    End Function

End Class
