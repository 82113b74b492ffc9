' Reads, inserts, updates and deletes rows of table M_ZaiFusen, keyed by office ID and internal ID
' and optionally by SerialNumber. Two more lookups add either FusenColorKbn or FusenText to those
' keys. Every query method builds a parameterised SQL string and a ParameterCollection. It then
' calls the ExecSelect or ExecDelete overload that takes the caller's connection and transaction
' when a connection is supplied, or the one without them when it is not. All four reads hand
' ExecSelect the private factory GetZaiFusenSet, which yields a case-sensitive ZaiFusenData.
' Inserts go through the base InsertInfoBulkCopy, while updates use the base UpdateInfo.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBaseUtil
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' The class-level attribute comes from the framework library; nothing in this class reads it.
''' </summary>
<Framework.Library.Attribute.ClassVersionAttribute("11.0.0")> _
Public Class ZaiFusenDac : Inherits ZaiDacBase : Implements ZaiDacInterface
    ''' <summary>
    ''' テーブル名
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            ' This matches the typed dataset class created in GetZaiFusenSet, so the two names
            ' must change together.
            TypeDataSetId = "ZaiFusenData"
        End Get
    End Property

    ''' <summary>
    ''' データの検索
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>　<param name="NaibuID">内部ID</param>
    ''' <param name="con"></param><param name="trans"></param><param name="DataVersion"></param>
    ''' <returns>TypeDataSetId</returns>
    ''' <remarks></remarks>
    Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet Implements ZaiDacInterface.SelectInfo
        ' Matches on JimushoID and NaibuID only, so every row under that internal ID comes back,
        ' whatever its SerialNumber, FusenColorKbn or FusenText.
        Dim params As New ParameterCollection
        Dim sql As String = ""
        sql += "SELECT * "
        sql += "FROM M_ZaiFusen "
        sql += "where JimushoID = @JimushoID "
        sql += "AND "
        sql += "NaibuID = @NaibuID "
        sql += "ORDER BY "
        sql += "JimushoID, "
        sql += "NaibuID"

        ' JimushoID is bound as a string and NaibuID as an Integer, matching the declared
        ' parameter types.
        params.Add("@JimushoID", JimushoID)
        params.Add("@NaibuID", NaibuID)

        ' A transaction passed without its connection is not forwarded, because this branch calls
        ' the overload that takes neither.
        If (con Is Nothing) Then
            ' ExecSelect receives the factory by delegate, so any dataset it asks for is a fresh
            ' ZaiFusenData; DataVersion passes through unchanged.
            SelectInfo = Me.ExecSelect(sql, params, AddressOf GetZaiFusenSet, DataVersion)
        Else
            SelectInfo = Me.ExecSelect(con, trans, sql, params, AddressOf GetZaiFusenSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' データの検索
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>　<param name="NaibuID">内部ID</param>　<param name="SerialNumber">No.</param>
    ''' <param name="con"></param><param name="trans"></param><param name="DataVersion"></param>
    ''' <returns>TypeDataSetId</returns>
    ''' <remarks></remarks>
    Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal SerialNumber As Integer, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet
        ' This adds SerialNumber to the two base keys with AND. For example, ("001", 5, 3) returns
        ' only rows with JimushoID "001", NaibuID 5 and SerialNumber 3.
        Dim params As New ParameterCollection
        Dim sql As String = ""
        sql += "SELECT * "
        sql += "FROM M_ZaiFusen "
        sql += "where JimushoID = @JimushoID "
        sql += "AND "
        sql += "NaibuID = @NaibuID "
        sql += "AND "
        sql += "SerialNumber = @SerialNumber "
        sql += "ORDER BY "
        sql += "JimushoID, "
        sql += "NaibuID, "
        sql += "SerialNumber"

        ' All three names must match the @ placeholders in the SQL above. SerialNumber is bound as
        ' an Integer.
        params.Add("@JimushoID", JimushoID)
        params.Add("@NaibuID", NaibuID)
        params.Add("@SerialNumber", SerialNumber)

        ' This uses the same connection rule as the two-key form: con and trans are used together,
        ' otherwise the connection-less overload is called.
        If (con Is Nothing) Then
            SelectInfo = Me.ExecSelect(sql, params, AddressOf GetZaiFusenSet, DataVersion)
        Else
            SelectInfo = Me.ExecSelect(con, trans, sql, params, AddressOf GetZaiFusenSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' データの検索
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>　<param name="NaibuID">内部ID</param>　<param name="FusenColorKbn">付箋色</param>　<param name="SerialNumber">No.</param>
    ''' <param name="con"></param><param name="trans"></param><param name="DataVersion"></param>
    ''' <returns>TypeDataSetId</returns>
    ''' <remarks></remarks>
    Public Function SelectInfoFwIdx1(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal FusenColorKbn As String, ByVal SerialNumber As Integer, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet
        ' This lookup has its own name because its parameter list (String, Integer, String,
        ' Integer) is the same as SelectInfoFwIdx2's, and Visual Basic cannot overload two methods
        ' with identical parameter types. It adds FusenColorKbn to JimushoID, NaibuID and
        ' SerialNumber, so all four must match.
        Dim params As New ParameterCollection
        Dim sql As String = ""
        sql += "SELECT * "
        sql += "FROM M_ZaiFusen "
        sql += "where JimushoID = @JimushoID "
        sql += "AND "
        sql += "NaibuID = @NaibuID "
        sql += "AND "
        sql += "FusenColorKbn = @FusenColorKbn "
        sql += "AND "
        sql += "SerialNumber = @SerialNumber "
        sql += "ORDER BY "
        sql += "JimushoID, "
        sql += "NaibuID, "
        sql += "FusenColorKbn, "
        sql += "SerialNumber"

        ' FusenColorKbn is bound as a string and SerialNumber as an Integer. The names must match
        ' the placeholders above.
        params.Add("@JimushoID", JimushoID)
        params.Add("@NaibuID", NaibuID)
        params.Add("@FusenColorKbn", FusenColorKbn)
        params.Add("@SerialNumber", SerialNumber)

        ' The result is assigned to SelectInfoFwIdx1, the function's own name, in both branches.
        If (con Is Nothing) Then
            SelectInfoFwIdx1 = Me.ExecSelect(sql, params, AddressOf GetZaiFusenSet, DataVersion)
        Else
            SelectInfoFwIdx1 = Me.ExecSelect(con, trans, sql, params, AddressOf GetZaiFusenSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' データの検索
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>　<param name="NaibuID">内部ID</param>　<param name="FusenText">付箋テキスト</param>　<param name="SerialNumber">No.</param>
    ''' <param name="con"></param><param name="trans"></param><param name="DataVersion"></param>
    ''' <returns>TypeDataSetId</returns>
    ''' <remarks></remarks>
    Public Function SelectInfoFwIdx2(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal FusenText As String, ByVal SerialNumber As Integer, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet
        ' This filters on FusenText with "=", so the whole stored text must equal the argument; a
        ' partial text does not match. Letter case in this SQL comparison follows the column
        ' collation in SQL Server, not the dataset's CaseSensitive flag.
        Dim params As New ParameterCollection
        Dim sql As String = ""
        sql += "SELECT * "
        sql += "FROM M_ZaiFusen "
        sql += "where JimushoID = @JimushoID "
        sql += "AND "
        sql += "NaibuID = @NaibuID "
        sql += "AND "
        sql += "FusenText = @FusenText "
        sql += "AND "
        sql += "SerialNumber = @SerialNumber "
        sql += "ORDER BY "
        sql += "JimushoID, "
        sql += "NaibuID, "
        sql += "FusenText, "
        sql += "SerialNumber"

        ' FusenText goes in as a string, so the text needs no quoting or escaping in the SQL
        ' itself.
        params.Add("@JimushoID", JimushoID)
        params.Add("@NaibuID", NaibuID)
        params.Add("@FusenText", FusenText)
        params.Add("@SerialNumber", SerialNumber)

        ' This follows the same connection rule as the other reads, and the result is assigned to
        ' SelectInfoFwIdx2.
        If (con Is Nothing) Then
            SelectInfoFwIdx2 = Me.ExecSelect(sql, params, AddressOf GetZaiFusenSet, DataVersion)
        Else
            SelectInfoFwIdx2 = Me.ExecSelect(con, trans, sql, params, AddressOf GetZaiFusenSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' データセット取得
    ''' </summary>
    ''' <returns>データセット</returns>
    ''' <remarks></remarks>
    Private Function GetZaiFusenSet() As System.Data.DataSet
        Dim ds As New ZaiFusenData
        ' CaseSensitive True applies only to comparisons made inside the returned dataset, such as
        ' Select filters and unique constraints, not to the SQL queries above.
        ds.CaseSensitive = True

        GetZaiFusenSet = ds
    End Function

    ''' <summary>
    ''' データの追加
    ''' </summary>
    ''' <param name="ds">データセット</param><param name="con"></param><param name="trans"></param><param name="DataVersion"></param>
    ''' <returns>処理件数</returns>
    ''' <remarks></remarks>
    Overrides Function InsertInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo
        ' Inserts use the base InsertInfoBulkCopy rather than InsertInfo. The arguments and the
        ' returned count pass through unchanged.
        InsertInfo = MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)
    End Function

    ''' <summary>
    ''' データの更新
    ''' </summary>
    ''' <param name="ds">データセット</param><param name="con"></param><param name="trans"></param><param name="DataVersion"></param>
    ''' <returns>処理件数</returns>
    ''' <remarks></remarks>
    Overrides Function UpdateInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo
        ' Forwards updates unchanged to ZaiDacBase.UpdateInfo.
        UpdateInfo = MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function

    ''' <summary>
    ''' データの削除
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param><param name="NaibuID">内部ID</param>   
    ''' <param name="con"></param><param name="trans"></param><param name="DataVersion"></param>
    ''' <returns>処理件数</returns>
    ''' <remarks></remarks>
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo
        ' Matches JimushoID and NaibuID only, so one call removes every row under that internal
        ' ID, whatever its SerialNumber.
        Dim params As New ParameterCollection
        Dim sql As String = ""
        sql += "DELETE FROM M_ZaiFusen "
        sql += "WHERE (JimushoID = @JimushoID) "
        sql += "AND "
        sql += "(NaibuID = @NaibuID)"
        params.Add("@JimushoID", JimushoID)
        params.Add("@NaibuID", NaibuID)

        ' Without con the trans argument is dropped, so a delete inside an outer transaction needs
        ' both con and trans.
        If (con Is Nothing) Then
            DeleteInfo = Me.ExecDelete(sql, params, DataVersion)
        Else
            DeleteInfo = Me.ExecDelete(con, trans, sql, params, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' データの削除
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param><param name="NaibuID">内部ID</param>　<param name="SerialNumber">No.</param>　
    ''' <param name="con"></param><param name="trans"></param><param name="DataVersion"></param>
    ''' <returns>処理件数</returns>
    ''' <remarks></remarks>
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal SerialNumber As Integer, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer
        ' This adds SerialNumber, so only the rows with that number are removed and other rows
        ' under the same internal ID stay.
        Dim params As New ParameterCollection
        Dim sql As String = ""
        sql += "DELETE FROM M_ZaiFusen "
        sql += "WHERE (JimushoID = @JimushoID) "
        sql += "AND "
        sql += "(NaibuID = @NaibuID)"
        sql += "AND "
        sql += "(SerialNumber = @SerialNumber)"
        params.Add("@JimushoID", JimushoID)
        params.Add("@NaibuID", NaibuID)
        params.Add("@SerialNumber", SerialNumber)

        ' Returns ExecDelete's result, documented above as the processed row count.
        If (con Is Nothing) Then
            DeleteInfo = Me.ExecDelete(sql, params, DataVersion)
        Else
            DeleteInfo = Me.ExecDelete(con, trans, sql, params, DataVersion)
        End If
    End Function
End Class
