' Holds five data-access classes, each bound to one M_Zai table. Each class reads and deletes rows
' with parameterized SQL keyed on JimushoID and NaibuID, and hands inserts and updates to the
' ZaiDacBase methods. Each method builds its SQL text and a ParameterCollection, then calls
' ExecSelect or ExecDelete. It chooses the overload that takes a connection and transaction only
' when the caller supplies a connection. Selects pass the address of a private factory that
' creates a case-sensitive typed dataset for that table, and TypeDataSetId reports that dataset's
' class name as a string. No class holds fields, so the connection, transaction and DataVersion
' arrive with every call.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data

#Region "ZaiBumonHojoKamokuZandakaDac"
'***********************************************************************************************************************************************************
' * ZaiBumonHojoKamokuZandakaDac 
' * 部門補助科目残高 (M_ZaiBumonHojoKamokuZandaka)
'************************************************************************************************************************************************************

<ClassVersion("11.0.0")>
Public Class ZaiBumonHojoKamokuZandakaDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

    ''' <summary>
    ''' データセットタイプ取得
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            ' The literal equals the name of the typed dataset class that
            ' GetZaiBumonHojoKamokuZandakaSet creates. Nothing checks that the two match, so
            ' renaming that class means editing this string as well.
            Return "ZaiBumonHojoKamokuZandakaData"
        End Get
    End Property

    ''' <summary>
    ''' 検索
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データベースバージョン</param>
    ''' <returns>データセット</returns>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet Implements ZaiDacInterface.SelectInfo

        ' Values are bound by name, so each name added below must match a placeholder in SqlStr
        ' exactly, including the @ prefix; a mismatch leaves a placeholder without a value.
        Dim prms As New ParameterCollection
        Dim SqlStr As String = ""

        ' Each fragment ends in a space so the pieces join into valid SQL. Traced, SqlStr becomes
        ' "SELECT * FROM M_ZaiBumonHojoKamokuZandaka where JimushoID = @JimushoID AND NaibuID =
        ' @NaibuID ORDER BY JimushoID, NaibuID".
        SqlStr &= "SELECT * "
        SqlStr &= "FROM M_ZaiBumonHojoKamokuZandaka "
        SqlStr &= "where JimushoID = @JimushoID "
        SqlStr &= "AND "
        SqlStr &= "NaibuID = @NaibuID "
        ' Both sort columns are pinned to one value each by the WHERE clause, so the order among
        ' the returned rows is whatever the server produces.
        SqlStr &= "ORDER BY "
        SqlStr &= "JimushoID, "
        SqlStr &= "NaibuID"

        ' JimushoID is added as a String and NaibuID as an Integer. Neither value is spliced into
        ' the SQL text, so characters such as quotes in JimushoID cannot alter the statement.
        prms.Add("@JimushoID", JimushoID)
        prms.Add("@NaibuID", NaibuID)

        ' When con is Nothing, the shorter ExecSelect overload runs and trans is dropped even if
        ' one was passed; a transaction reaches the query only together with a connection.
        If con Is Nothing Then
            ' The factory is handed over by address, not called here, so when it runs is up to
            ' ExecSelect. DataVersion is forwarded unchanged and defaults to 0 when the caller
            ' omits it.
            Return ExecSelect(SqlStr, prms, AddressOf GetZaiBumonHojoKamokuZandakaSet, DataVersion)
        Else
            ' Forwarding both con and trans lets a caller run this read inside a connection and
            ' transaction it already holds. Opening, closing or committing them is not done in
            ' this method.
            Return ExecSelect(con, trans, SqlStr, prms, AddressOf GetZaiBumonHojoKamokuZandakaSet, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' 検索
    ''' </summary>
    ''' <param name="JimushoID">JimushoID</param>
    ''' <param name="NaibuID">NaibuID</param>
    ''' <param name="BumonNaibuID">BumonNaibuID</param>
    ''' <param name="KamokuNaibuID">KamokuNaibuID</param>
    ''' <param name="HojoNaibuID">HojoNaibuID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データベースバージョン</param>
    ''' <returns>データセット</returns>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, _
                             ByVal NaibuID As Integer, _
                             ByVal BumonNaibuID As Integer, _
                             ByVal KamokuNaibuID As Integer, _
                             ByVal HojoNaibuID As Integer, _
                             ByVal KiKbn As String, _
                             Optional ByVal con As SqlConnection = Nothing, _
                             Optional ByVal trans As SqlTransaction = Nothing, _
                             Optional ByVal DataVersion As Integer = 0) As DataSet

        ' Adds BumonNaibuID, KamokuNaibuID, HojoNaibuID and KiKbn to the two-key filter to fetch
        ' one combination. This overload is not mapped to ZaiDacInterface, so code holding only
        ' the interface cannot call it.
        Dim prms As New ParameterCollection
        Dim SqlStr As String = ""

        SqlStr &= "SELECT * "
        SqlStr &= "FROM M_ZaiBumonHojoKamokuZandaka "
        SqlStr &= "where JimushoID = @JimushoID "
        SqlStr &= "AND "
        SqlStr &= "NaibuID = @NaibuID "
        SqlStr &= "AND "
        SqlStr &= "BumonNaibuID = @BumonNaibuID "
        SqlStr &= "AND "
        SqlStr &= "KamokuNaibuID = @KamokuNaibuID "
        SqlStr &= "AND "
        SqlStr &= "HojoNaibuID = @HojoNaibuID "
        SqlStr &= "AND "
        SqlStr &= "KiKbn = @KiKbn "
        ' The ORDER BY repeats the six WHERE columns, each fixed to a single value, so it adds no
        ' ordering among matching rows.
        SqlStr &= "ORDER BY "
        SqlStr &= "JimushoID, "
        SqlStr &= "NaibuID, "
        SqlStr &= "BumonNaibuID, "
        SqlStr &= "KamokuNaibuID, "
        SqlStr &= "HojoNaibuID, "
        SqlStr &= "KiKbn"

        ' Six Add calls for six placeholders. Adding a condition to SqlStr needs a matching Add
        ' here, and removing one needs its Add removed, or the names fall out of step.
        prms.Add("@JimushoID", JimushoID)
        prms.Add("@NaibuID", NaibuID)
        prms.Add("@BumonNaibuID", BumonNaibuID)
        prms.Add("@KamokuNaibuID", KamokuNaibuID)
        prms.Add("@HojoNaibuID", HojoNaibuID)
        prms.Add("@KiKbn", KiKbn)

        ' The branch follows the same rule as the two-key overload: trans takes effect only when
        ' con is supplied.
        If con Is Nothing Then
            Return ExecSelect(SqlStr, prms, AddressOf GetZaiBumonHojoKamokuZandakaSet, DataVersion)
        Else
            Return ExecSelect(con, trans, SqlStr, prms, AddressOf GetZaiBumonHojoKamokuZandakaSet, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' データセットテーブル定義取得
    ''' </summary>
    ''' <returns>データセット</returns>
    Private Function GetZaiBumonHojoKamokuZandakaSet() As DataSet

        ' The factory builds a new dataset on every call, so datasets returned by separate
        ' SelectInfo calls never share tables or rows.
        Dim ds As New ZaiBumonHojoKamokuZandakaData
        ' CaseSensitive = True makes string comparisons inside the dataset, such as
        ' DataTable.Select filters, sorting and unique-constraint checks, treat "a" and "A" as
        ' different. It has no effect on how the server matched rows in the query.
        ds.CaseSensitive = True
        Return ds


    End Function

    ''' <summary>
    ''' 追加処理
    ''' </summary>
    ''' <param name="ds">データセット</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データベースバージョン</param>
    ''' <param name="UserID">ログイン者ID</param>
    ''' <returns>OK:1</returns>
    Public Overrides Function InsertInfo(ByVal ds As System.Data.DataSet, _
                                         Optional ByVal con As SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0, _
                                         Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo
        ' Inserts go to InsertInfoBulkCopy rather than the base InsertInfo, with all five
        ' arguments passed through unchanged, including the empty-string UserID default.
        Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)

    End Function

    ''' <summary>
    ''' 更新処理
    ''' </summary>
    ''' <param name="ds">データセット</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データベースバージョン</param>
    ''' <param name="UserID">ログイン者ID</param>
    ''' <returns>OK:1</returns>
    Public Overrides Function UpdateInfo(ByVal ds As System.Data.DataSet, _
                                            Optional ByVal con As SqlConnection = Nothing, _
                                            Optional ByVal trans As SqlTransaction = Nothing, _
                                            Optional ByVal DataVersion As Integer = 0, _
                                            Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo
        ' The override calls the base UpdateInfo with the same arguments, so its only added effect
        ' is the Implements mapping to ZaiDacInterface.UpdateInfo.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)

    End Function

    ''' <summary>
    ''' 削除処理
    ''' </summary>
    ''' <param name="JimushoID">JimushoID</param>
    ''' <param name="NaibuID">NaibuID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データベースバージョン</param>
    ''' <returns>OK:1/NG:0</returns>
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, _
                                            ByVal NaibuID As Integer, _
                                            Optional ByVal con As SqlConnection = Nothing, _
                                            Optional ByVal trans As SqlTransaction = Nothing, _
                                            Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo

        ' The two-key delete removes every row for the JimushoID and NaibuID pair, whatever its
        ' BumonNaibuID, KamokuNaibuID, HojoNaibuID or KiKbn. To drop a single combination, use the
        ' six-key overload below.
        Dim prms As New ParameterCollection
        Dim SqlStr As String = ""

        ' Traced, SqlStr becomes "DELETE FROM M_ZaiBumonHojoKamokuZandaka WHERE (JimushoID =
        ' @JimushoID) AND (NaibuID = @NaibuID)"; no trailing space is needed because nothing
        ' follows.
        SqlStr &= "DELETE FROM M_ZaiBumonHojoKamokuZandaka "
        SqlStr &= "WHERE (JimushoID = @JimushoID) "
        SqlStr &= "AND "
        SqlStr &= "(NaibuID = @NaibuID)"

        prms.Add("@JimushoID", JimushoID)
        prms.Add("@NaibuID", NaibuID)

        ' With no connection, trans is ignored and the shorter ExecDelete overload runs. The
        ' Integer that ExecDelete gives back is returned unchanged.
        If con Is Nothing Then
            Return ExecDelete(SqlStr, prms, DataVersion)
        Else
            Return ExecDelete(con, trans, SqlStr, prms, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' 削除処理
    ''' </summary>
    ''' <param name="JimushoID">JimushoID</param>
    ''' <param name="NaibuID">NaibuID</param>
    ''' <param name="BumonNaibuID">BumonNaibuID</param>
    ''' <param name="KamokuNaibuID">KamokuNaibuID</param>
    ''' <param name="HojoNaibuID">HojoNaibuID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データベースバージョン</param>
    ''' <returns>OK:1/NG:0</returns>
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, _
                                    ByVal NaibuID As Integer, _
                                    ByVal BumonNaibuID As Integer, _
                                    ByVal KamokuNaibuID As Integer, _
                                    ByVal HojoNaibuID As Integer, _
                                    ByVal KiKbn As String, _
                                    Optional ByVal con As SqlConnection = Nothing, _
                                    Optional ByVal trans As SqlTransaction = Nothing, _
                                    Optional ByVal DataVersion As Integer = 0) As Integer

        ' Narrows the delete to one BumonNaibuID, KamokuNaibuID, HojoNaibuID and KiKbn combination
        ' under the JimushoID and NaibuID pair. Like the six-key select, it is reachable only
        ' through this concrete type.
        Dim prms As New ParameterCollection
        Dim SqlStr As String = ""

        SqlStr &= "DELETE FROM M_ZaiBumonHojoKamokuZandaka "
        SqlStr &= "WHERE (JimushoID = @JimushoID) "
        SqlStr &= "AND "
        ' No space follows the closing parenthesis, so the text reads "(NaibuID = @NaibuID)AND
        ' (BumonNaibuID = @BumonNaibuID)AND ...". SQL accepts this because the parenthesis ends
        ' the token. Removing the parentheses would fuse the text into "@NaibuIDAND" and break the
        ' statement.
        SqlStr &= "(NaibuID = @NaibuID)"
        SqlStr &= "AND "
        SqlStr &= "(BumonNaibuID = @BumonNaibuID)"
        SqlStr &= "AND "
        SqlStr &= "(KamokuNaibuID = @KamokuNaibuID)"
        SqlStr &= "AND "
        SqlStr &= "(HojoNaibuID = @HojoNaibuID)"
        SqlStr &= "AND "
        ' This is the last fragment, so the missing trailing space is harmless. A condition
        ' appended after it would need its own leading "AND " to stay valid.
        SqlStr &= "(KiKbn = @KiKbn)"


        ' The same six names appear in the WHERE text above; both lists must change together when
        ' a key column is added or removed.
        prms.Add("@JimushoID", JimushoID)
        prms.Add("@NaibuID", NaibuID)
        prms.Add("@BumonNaibuID", BumonNaibuID)
        prms.Add("@KamokuNaibuID", KamokuNaibuID)
        prms.Add("@HojoNaibuID", HojoNaibuID)
        prms.Add("@KiKbn", KiKbn)

        ' Same connection rule as the other methods: passing trans without con has no effect on
        ' where the delete runs.
        If con Is Nothing Then
            Return ExecDelete(SqlStr, prms, DataVersion)
        Else
            Return ExecDelete(con, trans, SqlStr, prms, DataVersion)
        End If

    End Function

End Class
#End Region

#Region "ZaiBumonHojoNenIkkatsuDac"
'***********************************************************************************************************************************************************
' * ZaiBumonHojoNenIkkatsuDac 
' * 部門補助年一括 (M_ZaiBumonHojoNenIkkatsu)
'************************************************************************************************************************************************************

Public Class ZaiBumonHojoNenIkkatsuDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

    ''' <summary>
    ''' データセットタイプ取得
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            ' Must stay equal to the class name created in GetZaiBumonHojoNenIkkatsuSet; the
            ' string is not derived from that type.
            Return "ZaiBumonHojoNenIkkatsuData"
        End Get
    End Property

    ''' <summary>
    ''' 検索
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データベースバージョン</param>
    ''' <returns>データセット</returns>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet Implements ZaiDacInterface.SelectInfo

        ' This class offers only the two-key forms of select and delete, so every read or delete
        ' here covers all rows stored under one JimushoID and NaibuID pair.
        Dim prms As New ParameterCollection
        Dim SqlStr As String = ""

        ' Traced, SqlStr becomes "SELECT * FROM M_ZaiBumonHojoNenIkkatsu where JimushoID =
        ' @JimushoID AND NaibuID = @NaibuID ORDER BY JimushoID, NaibuID". The trailing spaces keep
        ' keywords and names apart.
        SqlStr &= "SELECT * "
        SqlStr &= "FROM M_ZaiBumonHojoNenIkkatsu "
        SqlStr &= "where JimushoID = @JimushoID "
        SqlStr &= "AND "
        SqlStr &= "NaibuID = @NaibuID "
        SqlStr &= "ORDER BY "
        SqlStr &= "JimushoID, "
        SqlStr &= "NaibuID"

        ' The placeholder names match the WHERE text exactly; NaibuID goes in as an Integer and
        ' JimushoID as a String.
        prms.Add("@JimushoID", JimushoID)
        prms.Add("@NaibuID", NaibuID)

        ' trans is used only on the branch where con is supplied; otherwise ExecSelect runs
        ' without the caller's connection or transaction.
        If con Is Nothing Then
            Return ExecSelect(SqlStr, prms, AddressOf GetZaiBumonHojoNenIkkatsuSet, DataVersion)
        Else
            ' Forwards the caller's connection and transaction along with the factory address and
            ' DataVersion. Handling of those objects is left to ExecSelect.
            Return ExecSelect(con, trans, SqlStr, prms, AddressOf GetZaiBumonHojoNenIkkatsuSet, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' データセットテーブル定義取得
    ''' </summary>
    ''' <returns>データセット</returns>
    Private Function GetZaiBumonHojoNenIkkatsuSet() As DataSet

        ' A fresh ZaiBumonHojoNenIkkatsuData per call keeps results from separate reads
        ' independent of each other.
        Dim ds As New ZaiBumonHojoNenIkkatsuData
        ' With case-sensitive comparisons, filtering this dataset in memory for "ab" will not
        ' match a row holding "AB", even where the server's own comparison treated them as equal.
        ds.CaseSensitive = True
        Return ds

    End Function

    ''' <summary>
    ''' 追加処理
    ''' </summary>
    ''' <param name="ds">データセット</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データベースバージョン</param>
    ''' <param name="UserID">ログイン者ID</param>
    ''' <returns>OK:1</returns>
    Public Overrides Function InsertInfo(ByVal ds As System.Data.DataSet, _
                                         Optional ByVal con As SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0, _
                                         Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo
        ' The insert goes to InsertInfoBulkCopy, as in the other classes in this file, and not to
        ' the base InsertInfo.
        Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)

    End Function

    ''' <summary>
    ''' 更新処理
    ''' </summary>
    ''' <param name="ds">データセット</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データベースバージョン</param>
    ''' <param name="UserID">ログイン者ID</param>
    ''' <returns>OK:1</returns>
    Public Overrides Function UpdateInfo(ByVal ds As System.Data.DataSet, _
                                            Optional ByVal con As SqlConnection = Nothing, _
                                            Optional ByVal trans As SqlTransaction = Nothing, _
                                            Optional ByVal DataVersion As Integer = 0, _
                                            Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo
        ' The call passes straight to MyBase.UpdateInfo; this method adds only the ZaiDacInterface
        ' mapping.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)

    End Function

    ''' <summary>
    ''' 削除処理
    ''' </summary>
    ''' <param name="JimushoID">JimushoID</param>
    ''' <param name="NaibuID">NaibuID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データベースバージョン</param>
    ''' <returns>OK:1/NG:0</returns>
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, _
                                            ByVal NaibuID As Integer, _
                                            Optional ByVal con As SqlConnection = Nothing, _
                                            Optional ByVal trans As SqlTransaction = Nothing, _
                                            Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo

        ' Deletes all rows for the JimushoID and NaibuID pair. This is the only delete form in
        ' this class, so no narrower removal exists here.
        Dim prms As New ParameterCollection
        Dim SqlStr As String = ""

        ' Traced, SqlStr becomes "DELETE FROM M_ZaiBumonHojoNenIkkatsu WHERE (JimushoID =
        ' @JimushoID) AND (NaibuID = @NaibuID)".
        SqlStr &= "DELETE FROM M_ZaiBumonHojoNenIkkatsu "
        SqlStr &= "WHERE (JimushoID = @JimushoID) "
        SqlStr &= "AND "
        SqlStr &= "(NaibuID = @NaibuID)"

        prms.Add("@JimushoID", JimushoID)
        prms.Add("@NaibuID", NaibuID)

        ' Without con, any trans passed in is not used. The result of ExecDelete is returned as it
        ' comes.
        If con Is Nothing Then
            Return ExecDelete(SqlStr, prms, DataVersion)
        Else
            Return ExecDelete(con, trans, SqlStr, prms, DataVersion)
        End If

    End Function

End Class
#End Region

#Region "ZaiBumonKamokuNenIkkatsuDac"
'***********************************************************************************************************************************************************
' * ZaiBumonKamokuNenIkkatsuDac 
' * 部門科目年一括 (M_ZaiBumonKamokuNenIkkatsu)
'************************************************************************************************************************************************************

<ClassVersion("11.0.0")>
Public Class ZaiBumonKamokuNenIkkatsuDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

    ''' <summary>
    ''' データセットタイプ取得
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            ' The literal mirrors the ZaiBumonKamokuNenIkkatsuData class built by
            ' GetZaiBumonKamokuNenIkkatsuSet; keep the two in step.
            Return "ZaiBumonKamokuNenIkkatsuData"
        End Get
    End Property

    ''' <summary>
    ''' 検索
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データベースバージョン</param>
    ''' <returns>データセット</returns>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet Implements ZaiDacInterface.SelectInfo

        ' The two-key read returns every row stored under the JimushoID and NaibuID pair, across
        ' all BumonNaibuID, KamokuNaibuID and KiKbn values.
        Dim prms As New ParameterCollection
        Dim SqlStr As String = ""

        SqlStr &= "SELECT * "
        SqlStr &= "FROM M_ZaiBumonKamokuNenIkkatsu "
        SqlStr &= "where JimushoID = @JimushoID "
        SqlStr &= "AND "
        SqlStr &= "NaibuID = @NaibuID "
        SqlStr &= "ORDER BY "
        SqlStr &= "JimushoID, "
        SqlStr &= "NaibuID"

        prms.Add("@JimushoID", JimushoID)
        prms.Add("@NaibuID", NaibuID)

        ' trans is honoured only together with con. The factory address goes to ExecSelect
        ' uncalled, along with DataVersion.
        If con Is Nothing Then
            Return ExecSelect(SqlStr, prms, AddressOf GetZaiBumonKamokuNenIkkatsuSet, DataVersion)
        Else
            Return ExecSelect(con, trans, SqlStr, prms, AddressOf GetZaiBumonKamokuNenIkkatsuSet, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' 検索
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="BumonNaibuID">部門内部ID</param>
    ''' <param name="KamokuNaibuID">科目内部ID</param>
    ''' <param name="KiKbn">期区分</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データベースバージョン</param>
    ''' <returns>データセット</returns>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, _
                         ByVal NaibuID As Integer, _
                         ByVal BumonNaibuID As Integer, _
                         ByVal KamokuNaibuID As Integer, _
                         ByVal KiKbn As String, _
                         Optional ByVal con As SqlConnection = Nothing, _
                         Optional ByVal trans As SqlTransaction = Nothing, _
                         Optional ByVal DataVersion As Integer = 0) As DataSet

        ' Filters on five columns: the two-key pair plus BumonNaibuID, KamokuNaibuID and KiKbn.
        ' Unlike the HojoKamokuZandaka class, there is no HojoNaibuID here. The overload sits
        ' outside ZaiDacInterface.
        Dim prms As New ParameterCollection
        Dim SqlStr As String = ""

        ' Traced, the WHERE part becomes "where JimushoID = @JimushoID AND NaibuID = @NaibuID AND
        ' BumonNaibuID = @BumonNaibuID AND KamokuNaibuID = @KamokuNaibuID AND KiKbn = @KiKbn".
        SqlStr &= "SELECT * "
        SqlStr &= "FROM M_ZaiBumonKamokuNenIkkatsu "
        SqlStr &= "where JimushoID = @JimushoID "
        SqlStr &= "AND "
        SqlStr &= "NaibuID = @NaibuID "
        SqlStr &= "AND "
        SqlStr &= "BumonNaibuID = @BumonNaibuID "
        SqlStr &= "AND "
        SqlStr &= "KamokuNaibuID = @KamokuNaibuID "
        SqlStr &= "AND "
        SqlStr &= "KiKbn = @KiKbn "
        ' Every ORDER BY column is fixed by the WHERE clause, so the sort does not separate the
        ' matching rows.
        SqlStr &= "ORDER BY "
        SqlStr &= "JimushoID, "
        SqlStr &= "NaibuID, "
        SqlStr &= "BumonNaibuID, "
        SqlStr &= "KamokuNaibuID, "
        SqlStr &= "KiKbn"

        ' The five names match the five placeholders above; a new condition in SqlStr needs a
        ' matching Add here.
        prms.Add("@JimushoID", JimushoID)
        prms.Add("@NaibuID", NaibuID)
        prms.Add("@BumonNaibuID", BumonNaibuID)
        prms.Add("@KamokuNaibuID", KamokuNaibuID)
        prms.Add("@KiKbn", KiKbn)

        ' With no connection, the parameterless ExecSelect overload is used and trans is dropped.
        If con Is Nothing Then
            Return ExecSelect(SqlStr, prms, AddressOf GetZaiBumonKamokuNenIkkatsuSet, DataVersion)
        Else
            Return ExecSelect(con, trans, SqlStr, prms, AddressOf GetZaiBumonKamokuNenIkkatsuSet, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' データセットテーブル定義取得
    ''' </summary>
    ''' <returns>データセット</returns>
    Private Function GetZaiBumonKamokuNenIkkatsuSet() As DataSet

        ' The factory returns a new typed dataset on every call rather than reusing one.
        Dim ds As New ZaiBumonKamokuNenIkkatsuData
        ' Case-sensitive comparison applies to in-memory work on the returned dataset, such as
        ' Select filters and constraints, not to the server query.
        ds.CaseSensitive = True
        Return ds

    End Function

    ''' <summary>
    ''' 追加処理
    ''' </summary>
    ''' <param name="ds">データセット</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データベースバージョン</param>
    ''' <param name="UserID">ログイン者ID</param>
    ''' <returns>OK:1</returns>
    Public Overrides Function InsertInfo(ByVal ds As System.Data.DataSet, _
                                         Optional ByVal con As SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0, _
                                         Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo
        ' Inserts use InsertInfoBulkCopy, and every argument, including the default UserID of "",
        ' is passed through.
        Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)

    End Function

    ''' <summary>
    ''' 更新処理
    ''' </summary>
    ''' <param name="ds">データセット</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データベースバージョン</param>
    ''' <param name="UserID">ログイン者ID</param>
    ''' <returns>OK:1</returns>
    Public Overrides Function UpdateInfo(ByVal ds As System.Data.DataSet, _
                                            Optional ByVal con As SqlConnection = Nothing, _
                                            Optional ByVal trans As SqlTransaction = Nothing, _
                                            Optional ByVal DataVersion As Integer = 0, _
                                            Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo
        ' Delegates to MyBase.UpdateInfo unchanged; the override exists in the code only to carry
        ' the Implements clause.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)

    End Function

    ''' <summary>
    ''' 削除処理
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データベースバージョン</param>
    ''' <returns>OK:1/NG:0</returns>
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, _
                                            ByVal NaibuID As Integer, _
                                            Optional ByVal con As SqlConnection = Nothing, _
                                            Optional ByVal trans As SqlTransaction = Nothing, _
                                            Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo

        ' Removes all rows under the JimushoID and NaibuID pair, regardless of BumonNaibuID,
        ' KamokuNaibuID or KiKbn.
        Dim prms As New ParameterCollection
        Dim SqlStr As String = ""

        SqlStr &= "DELETE FROM M_ZaiBumonKamokuNenIkkatsu "
        SqlStr &= "WHERE (JimushoID = @JimushoID) "
        SqlStr &= "AND "
        SqlStr &= "(NaibuID = @NaibuID)"

        prms.Add("@JimushoID", JimushoID)
        prms.Add("@NaibuID", NaibuID)

        ' trans reaches ExecDelete only when con is also supplied.
        If con Is Nothing Then
            Return ExecDelete(SqlStr, prms, DataVersion)
        Else
            Return ExecDelete(con, trans, SqlStr, prms, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' 削除処理
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="BumonNaibuID">部門内部ID</param>
    ''' <param name="KamokuNaibuID">科目内部ID</param>
    ''' <param name="KiKbn">期区分</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データベースバージョン</param>
    ''' <returns>OK:1/NG:0</returns>
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, _
                                    ByVal NaibuID As Integer, _
                                    ByVal BumonNaibuID As Integer, _
                                    ByVal KamokuNaibuID As Integer, _
                                    ByVal KiKbn As String, _
                                    Optional ByVal con As SqlConnection = Nothing, _
                                    Optional ByVal trans As SqlTransaction = Nothing, _
                                    Optional ByVal DataVersion As Integer = 0) As Integer

        ' Deletes only rows matching all five values, leaving other BumonNaibuID, KamokuNaibuID or
        ' KiKbn rows under the same pair in place.
        Dim prms As New ParameterCollection
        Dim SqlStr As String = ""

        SqlStr &= "DELETE FROM M_ZaiBumonKamokuNenIkkatsu "
        SqlStr &= "WHERE (JimushoID = @JimushoID) "
        SqlStr &= "AND "
        ' The closing parenthesis separates "@NaibuID" from the following "AND", giving "(NaibuID
        ' = @NaibuID)AND (BumonNaibuID = ...". Keep the parentheses if these fragments are edited.
        SqlStr &= "(NaibuID = @NaibuID)"
        SqlStr &= "AND "
        SqlStr &= "(BumonNaibuID = @BumonNaibuID)"
        SqlStr &= "AND "
        SqlStr &= "(KamokuNaibuID = @KamokuNaibuID)"
        SqlStr &= "AND "
        SqlStr &= "(KiKbn = @KiKbn)"

        ' These five Add calls pair with the five placeholders in the DELETE text above.
        prms.Add("@JimushoID", JimushoID)
        prms.Add("@NaibuID", NaibuID)
        prms.Add("@BumonNaibuID", BumonNaibuID)
        prms.Add("@KamokuNaibuID", KamokuNaibuID)
        prms.Add("@KiKbn", KiKbn)


        ' Same branch rule as the select methods: passing a transaction without a connection
        ' leaves it unused.
        If con Is Nothing Then
            Return ExecDelete(SqlStr, prms, DataVersion)
        Else
            Return ExecDelete(con, trans, SqlStr, prms, DataVersion)
        End If

    End Function

End Class
#End Region

#Region "ZaiBumonKamokuZandakaDac"
'***********************************************************************************************************************************************************
' * ZaiBumonKamokuZandakaDac 
' * 部門科目残高 (M_ZaiBumonKamokuZandaka)
'************************************************************************************************************************************************************

<ClassVersion("11.0.0")>
Public Class ZaiBumonKamokuZandakaDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

    ''' <summary>
    ''' データセットタイプ取得
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            ' Equals the name of the typed dataset class created in GetZaiBumonKamokuZandakaSet;
            ' nothing ties the two together but this literal.
            Return "ZaiBumonKamokuZandakaData"
        End Get
    End Property

    ''' <summary>
    ''' 検索
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="con">コネクション</param> 
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データベースバージョン</param>
    ''' <returns>データセット</returns>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet Implements ZaiDacInterface.SelectInfo

        ' The two-key read covers every row of M_ZaiBumonKamokuZandaka under one JimushoID and
        ' NaibuID pair.
        Dim prms As New ParameterCollection
        Dim SqlStr As String = ""

        ' Traced, SqlStr becomes "SELECT * FROM M_ZaiBumonKamokuZandaka where JimushoID =
        ' @JimushoID AND NaibuID = @NaibuID ORDER BY JimushoID, NaibuID".
        SqlStr &= "SELECT * "
        SqlStr &= "FROM M_ZaiBumonKamokuZandaka "
        SqlStr &= "where JimushoID = @JimushoID "
        SqlStr &= "AND "
        SqlStr &= "NaibuID = @NaibuID "
        SqlStr &= "ORDER BY "
        SqlStr &= "JimushoID, "
        SqlStr &= "NaibuID"

        prms.Add("@JimushoID", JimushoID)
        prms.Add("@NaibuID", NaibuID)

        ' If con is Nothing, trans is ignored and ExecSelect receives only the SQL, parameters,
        ' factory address and DataVersion.
        If con Is Nothing Then
            Return ExecSelect(SqlStr, prms, AddressOf GetZaiBumonKamokuZandakaSet, DataVersion)
        Else
            Return ExecSelect(con, trans, SqlStr, prms, AddressOf GetZaiBumonKamokuZandakaSet, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' 検索
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="BumonNaibuID">部門内部ID</param>
    ''' <param name="KamokuNaibuID">科目内部ID</param>
    ''' <param name="KiKbn">期区分</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データベースバージョン</param>
    ''' <returns>データセット</returns>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, _
                             ByVal NaibuID As Integer, _
                             ByVal BumonNaibuID As Integer, _
                             ByVal KamokuNaibuID As Integer, _
                             ByVal KiKbn As String, _
                             Optional ByVal con As SqlConnection = Nothing, _
                             Optional ByVal trans As SqlTransaction = Nothing, _
                             Optional ByVal DataVersion As Integer = 0) As DataSet

        ' Selects one BumonNaibuID, KamokuNaibuID and KiKbn combination under the pair. Its filter
        ' has the same five columns as the matching overload of ZaiBumonKamokuNenIkkatsuDac,
        ' applied to this table. Not part of ZaiDacInterface.
        Dim prms As New ParameterCollection
        Dim SqlStr As String = ""

        SqlStr &= "SELECT * "
        SqlStr &= "FROM M_ZaiBumonKamokuZandaka "
        SqlStr &= "where JimushoID = @JimushoID "
        SqlStr &= "AND "
        SqlStr &= "NaibuID = @NaibuID "
        SqlStr &= "AND "
        SqlStr &= "BumonNaibuID = @BumonNaibuID "
        SqlStr &= "AND "
        SqlStr &= "KamokuNaibuID = @KamokuNaibuID "
        SqlStr &= "AND "
        SqlStr &= "KiKbn = @KiKbn "
        SqlStr &= "ORDER BY "
        SqlStr &= "JimushoID, "
        SqlStr &= "NaibuID, "
        SqlStr &= "BumonNaibuID, "
        SqlStr &= "KamokuNaibuID, "
        ' The trailing space after KiKbn ends the statement and is harmless to the SQL.
        SqlStr &= "KiKbn "

        ' The parameter names repeat the placeholders above one for one.
        prms.Add("@JimushoID", JimushoID)
        prms.Add("@NaibuID", NaibuID)
        prms.Add("@BumonNaibuID", BumonNaibuID)
        prms.Add("@KamokuNaibuID", KamokuNaibuID)
        prms.Add("@KiKbn", KiKbn)

        ' The connection branch follows the same rule as every method here: trans takes effect
        ' only when con is present.
        If con Is Nothing Then
            Return ExecSelect(SqlStr, prms, AddressOf GetZaiBumonKamokuZandakaSet, DataVersion)
        Else
            Return ExecSelect(con, trans, SqlStr, prms, AddressOf GetZaiBumonKamokuZandakaSet, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' データセットテーブル定義取得
    ''' </summary>
    ''' <returns>データセット</returns>
    Private Function GetZaiBumonKamokuZandakaSet() As DataSet

        ' A new ZaiBumonKamokuZandakaData is built on each call, so callers may modify the
        ' returned dataset without affecting later reads.
        Dim ds As New ZaiBumonKamokuZandakaData
        ' Turns on case-sensitive comparison for in-memory filtering, sorting and constraints on
        ' this dataset.
        ds.CaseSensitive = True
        Return ds


    End Function

    ''' <summary>
    ''' 追加処理
    ''' </summary>
    ''' <param name="ds">データセット</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データベースバージョン</param>
    ''' <param name="UserID">ログイン者ID</param>
    ''' <returns>OK:1</returns>
    Public Overrides Function InsertInfo(ByVal ds As System.Data.DataSet, _
                                         Optional ByVal con As SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0, _
                                         Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo
        ' Inserts route to InsertInfoBulkCopy with every argument unchanged.
        Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)

    End Function

    ''' <summary>
    ''' 更新処理
    ''' </summary>
    ''' <param name="ds">データセット</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データベースバージョン</param>
    ''' <param name="UserID">ログイン者ID</param>
    ''' <returns>OK:1</returns>
    Public Overrides Function UpdateInfo(ByVal ds As System.Data.DataSet, _
                                            Optional ByVal con As SqlConnection = Nothing, _
                                            Optional ByVal trans As SqlTransaction = Nothing, _
                                            Optional ByVal DataVersion As Integer = 0, _
                                            Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo
        ' Passes straight through to the base UpdateInfo; the override adds only the interface
        ' mapping.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)

    End Function

    ''' <summary>
    ''' 削除処理
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データベースバージョン</param>
    ''' <returns>OK:1/NG:0</returns>
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, _
                                            ByVal NaibuID As Integer, _
                                            Optional ByVal con As SqlConnection = Nothing, _
                                            Optional ByVal trans As SqlTransaction = Nothing, _
                                            Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo

        ' Removes all rows for the JimushoID and NaibuID pair, across every BumonNaibuID,
        ' KamokuNaibuID and KiKbn.
        Dim prms As New ParameterCollection
        Dim SqlStr As String = ""

        ' Traced, SqlStr becomes "DELETE FROM M_ZaiBumonKamokuZandaka WHERE (JimushoID =
        ' @JimushoID) AND (NaibuID = @NaibuID)".
        SqlStr &= "DELETE FROM M_ZaiBumonKamokuZandaka "
        SqlStr &= "WHERE (JimushoID = @JimushoID) "
        SqlStr &= "AND "
        SqlStr &= "(NaibuID = @NaibuID)"

        prms.Add("@JimushoID", JimushoID)
        prms.Add("@NaibuID", NaibuID)

        ' Without con, trans is not forwarded, and the Integer from ExecDelete is returned
        ' unchanged.
        If con Is Nothing Then
            Return ExecDelete(SqlStr, prms, DataVersion)
        Else
            Return ExecDelete(con, trans, SqlStr, prms, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' 削除処理
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="BumonNaibuID">部門内部ID</param>
    ''' <param name="KamokuNaibuID">科目内部ID</param>
    ''' <param name="KiKbn">期区分</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データベースバージョン</param>
    ''' <returns>OK:1/NG:0</returns>
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, _
                                    ByVal NaibuID As Integer, _
                                    ByVal BumonNaibuID As Integer, _
                                    ByVal KamokuNaibuID As Integer, _
                                    ByVal KiKbn As String, _
                                    Optional ByVal con As SqlConnection = Nothing, _
                                    Optional ByVal trans As SqlTransaction = Nothing, _
                                    Optional ByVal DataVersion As Integer = 0) As Integer

        ' Deletes only the rows matching all five values, leaving the rest of the pair's rows
        ' intact.
        Dim prms As New ParameterCollection
        Dim SqlStr As String = ""

        SqlStr &= "DELETE FROM M_ZaiBumonKamokuZandaka "
        SqlStr &= "WHERE (JimushoID = @JimushoID) "
        SqlStr &= "AND "
        ' The parentheses keep "@NaibuID" and the following "AND" apart even though no space is
        ' placed between them.
        SqlStr &= "(NaibuID = @NaibuID)"
        SqlStr &= "AND "
        SqlStr &= "(BumonNaibuID = @BumonNaibuID)"
        SqlStr &= "AND "
        SqlStr &= "(KamokuNaibuID = @KamokuNaibuID)"
        SqlStr &= "AND "
        SqlStr &= "(KiKbn = @KiKbn)"

        prms.Add("@JimushoID", JimushoID)
        prms.Add("@NaibuID", NaibuID)
        prms.Add("@BumonNaibuID", BumonNaibuID)
        prms.Add("@KamokuNaibuID", KamokuNaibuID)
        prms.Add("@KiKbn", KiKbn)

        ' A supplied trans is used only on the branch where con is also supplied.
        If con Is Nothing Then
            Return ExecDelete(SqlStr, prms, DataVersion)
        Else
            Return ExecDelete(con, trans, SqlStr, prms, DataVersion)
        End If

    End Function

End Class
#End Region

#Region "ZaiBumonNinzuMensekiDac"
'***********************************************************************************************************************************************************
' * ZaiBumonNinzuMensekiDac 
' * 部門人数面積 (M_ZaiBumonNinzuMenseki)
'************************************************************************************************************************************************************

<ClassVersion("11.0.0")>
Public Class ZaiBumonNinzuMensekiDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

    ''' <summary>
    ''' データセットタイプ取得
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            ' Must match the ZaiBumonNinzuMensekiData class created by GetZaiBumonNinzuMensekiSet.
            Return "ZaiBumonNinzuMensekiData"
        End Get
    End Property

    ''' <summary>
    ''' 検索
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データベースバージョン</param>
    ''' <returns>データセット</returns>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet Implements ZaiDacInterface.SelectInfo

        ' The two-key read returns every row under the JimushoID and NaibuID pair, across all
        ' BumonNaibuID and SetteiKbn values.
        Dim prms As New ParameterCollection
        Dim SqlStr As String = ""

        ' Traced, SqlStr becomes "SELECT * FROM M_ZaiBumonNinzuMenseki where JimushoID =
        ' @JimushoID AND NaibuID = @NaibuID ORDER BY JimushoID, NaibuID".
        SqlStr &= "SELECT * "
        SqlStr &= "FROM M_ZaiBumonNinzuMenseki "
        SqlStr &= "where JimushoID = @JimushoID "
        SqlStr &= "AND "
        SqlStr &= "NaibuID = @NaibuID "
        SqlStr &= "ORDER BY "
        SqlStr &= "JimushoID, "
        SqlStr &= "NaibuID"

        prms.Add("@JimushoID", JimushoID)
        prms.Add("@NaibuID", NaibuID)

        ' trans is passed on only when con is given; otherwise the shorter ExecSelect overload
        ' runs.
        If con Is Nothing Then
            Return ExecSelect(SqlStr, prms, AddressOf GetZaiBumonNinzuMensekiSet, DataVersion)
        Else
            Return ExecSelect(con, trans, SqlStr, prms, AddressOf GetZaiBumonNinzuMensekiSet, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' 検索
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="BumonNaibuID">部門内部ID</param>
    ''' <param name="SetteiKbn">設定区分</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データベースバージョン</param>
    ''' <returns>データセット</returns>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, _
                             ByVal NaibuID As Integer, _
                             ByVal BumonNaibuID As Integer, _
                             ByVal SetteiKbn As String, _
                             Optional ByVal con As SqlConnection = Nothing, _
                             Optional ByVal trans As SqlTransaction = Nothing, _
                             Optional ByVal DataVersion As Integer = 0) As DataSet

        ' Narrows the read to one BumonNaibuID and SetteiKbn combination. This table is keyed by
        ' SetteiKbn rather than by KamokuNaibuID or KiKbn. The overload is reachable only through
        ' this concrete type.
        Dim prms As New ParameterCollection
        Dim SqlStr As String = ""

        SqlStr &= "SELECT * "
        SqlStr &= "FROM M_ZaiBumonNinzuMenseki "
        SqlStr &= "where JimushoID = @JimushoID "
        SqlStr &= "AND "
        SqlStr &= "NaibuID = @NaibuID "
        SqlStr &= "AND "
        SqlStr &= "BumonNaibuID = @BumonNaibuID "
        SqlStr &= "AND "
        SqlStr &= "SetteiKbn = @SetteiKbn "
        ' The ORDER BY columns match the four WHERE columns, each fixed to one value, so they do
        ' not order the matching rows among themselves.
        SqlStr &= "ORDER BY "
        SqlStr &= "JimushoID, "
        SqlStr &= "NaibuID, "
        SqlStr &= "BumonNaibuID, "
        SqlStr &= "SetteiKbn"

        ' Four names, matching the four placeholders; SetteiKbn goes in as a String and
        ' BumonNaibuID as an Integer.
        prms.Add("@JimushoID", JimushoID)
        prms.Add("@NaibuID", NaibuID)
        prms.Add("@BumonNaibuID", BumonNaibuID)
        prms.Add("@SetteiKbn", SetteiKbn)

        ' Same connection rule: without con, the caller's trans is not used.
        If con Is Nothing Then
            Return ExecSelect(SqlStr, prms, AddressOf GetZaiBumonNinzuMensekiSet, DataVersion)
        Else
            Return ExecSelect(con, trans, SqlStr, prms, AddressOf GetZaiBumonNinzuMensekiSet, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' データセットテーブル定義取得
    ''' </summary>
    ''' <returns>データセット</returns>
    Private Function GetZaiBumonNinzuMensekiSet() As DataSet

        ' A new dataset per call keeps the results of separate reads apart.
        Dim ds As New ZaiBumonNinzuMensekiData
        ' Case-sensitive comparison affects in-memory filtering and constraint checks on this
        ' dataset only.
        ds.CaseSensitive = True
        Return ds


    End Function

    ''' <summary>
    ''' 追加処理
    ''' </summary>
    ''' <param name="ds">データセット</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データベースバージョン</param>
    ''' <param name="UserID">ログイン者ID</param>
    ''' <returns>OK:1</returns>
    Public Overrides Function InsertInfo(ByVal ds As System.Data.DataSet, _
                                         Optional ByVal con As SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0, _
                                         Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo
        ' Inserts go through InsertInfoBulkCopy with all arguments passed as received.
        Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)

    End Function

    ''' <summary>
    ''' 更新処理
    ''' </summary>
    ''' <param name="ds">データセット</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データベースバージョン</param>
    ''' <param name="UserID">ログイン者ID</param>
    ''' <returns>OK:1</returns>
    Public Overrides Function UpdateInfo(ByVal ds As System.Data.DataSet, _
                                            Optional ByVal con As SqlConnection = Nothing, _
                                            Optional ByVal trans As SqlTransaction = Nothing, _
                                            Optional ByVal DataVersion As Integer = 0, _
                                            Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo
        ' Calls the base UpdateInfo unchanged; only the ZaiDacInterface mapping is added here.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)

    End Function

    ''' <summary>
    ''' 削除処理
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データベースバージョン</param>
    ''' <returns>OK:1/NG:0</returns>
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, _
                                            ByVal NaibuID As Integer, _
                                            Optional ByVal con As SqlConnection = Nothing, _
                                            Optional ByVal trans As SqlTransaction = Nothing, _
                                            Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo

        ' Removes all rows under the JimushoID and NaibuID pair, whatever their BumonNaibuID or
        ' SetteiKbn.
        Dim prms As New ParameterCollection
        Dim SqlStr As String = ""

        SqlStr &= "DELETE FROM M_ZaiBumonNinzuMenseki "
        SqlStr &= "WHERE (JimushoID = @JimushoID) "
        SqlStr &= "AND "
        SqlStr &= "(NaibuID = @NaibuID)"

        prms.Add("@JimushoID", JimushoID)
        prms.Add("@NaibuID", NaibuID)

        ' When con is Nothing, trans is ignored and the shorter ExecDelete overload runs.
        If con Is Nothing Then
            Return ExecDelete(SqlStr, prms, DataVersion)
        Else
            Return ExecDelete(con, trans, SqlStr, prms, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' 削除処理
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="BumonNaibuID">部門内部ID</param>
    ''' <param name="SetteiKbn">設定区分</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データベースバージョン</param>
    ''' <returns>OK:1/NG:0</returns>
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, _
                                    ByVal NaibuID As Integer, _
                                    ByVal BumonNaibuID As Integer, _
                                    ByVal SetteiKbn As String, _
                                    Optional ByVal con As SqlConnection = Nothing, _
                                    Optional ByVal trans As SqlTransaction = Nothing, _
                                    Optional ByVal DataVersion As Integer = 0) As Integer

        ' Deletes only the rows for one BumonNaibuID and SetteiKbn under the pair; other rows of
        ' the pair remain.
        Dim prms As New ParameterCollection
        Dim SqlStr As String = ""

        SqlStr &= "DELETE FROM M_ZaiBumonNinzuMenseki "
        SqlStr &= "WHERE (JimushoID = @JimushoID) "
        SqlStr &= "AND "
        ' Traced, the text continues "(NaibuID = @NaibuID)AND (BumonNaibuID = @BumonNaibuID)AND
        ' (SetteiKbn = @SetteiKbn)". The parentheses keep each placeholder apart from the next
        ' "AND".
        SqlStr &= "(NaibuID = @NaibuID)"
        SqlStr &= "AND "
        SqlStr &= "(BumonNaibuID = @BumonNaibuID)"
        SqlStr &= "AND "
        SqlStr &= "(SetteiKbn = @SetteiKbn)"

        ' These four Add calls pair one to one with the placeholders in the DELETE text.
        prms.Add("@JimushoID", JimushoID)
        prms.Add("@NaibuID", NaibuID)
        prms.Add("@BumonNaibuID", BumonNaibuID)
        prms.Add("@SetteiKbn", SetteiKbn)

        ' As everywhere in this file, trans reaches ExecDelete only alongside a supplied con, and
        ' the result is returned unchanged.
        If con Is Nothing Then
            Return ExecDelete(SqlStr, prms, DataVersion)
        Else
            Return ExecDelete(con, trans, SqlStr, prms, DataVersion)
        End If

    End Function

End Class
#End Region
