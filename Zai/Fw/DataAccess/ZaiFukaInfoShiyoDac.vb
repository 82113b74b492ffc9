' Reads, inserts, updates and deletes rows of table M_ZaiFukaInfoShiyo, keyed by office ID and
' internal ID and optionally narrowed by ChohyoKbn and ChohyoID. Each query method builds a
' parameterised SQL string and a ParameterCollection. It then calls the ExecSelect or ExecDelete
' overload that takes the caller's connection and transaction when one is supplied, or the
' overload without them when it is not. Selects hand ExecSelect the private factory
' GetZaiFukaInfoShiyoSet, which yields a case-sensitive ZaiFukaInfoShiyoData. Inserts take the
' base InsertInfoBulkCopy path, while updates use the base UpdateInfo.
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
Public Class ZaiFukaInfoShiyoDac : Inherits ZaiDacBase : Implements ZaiDacInterface
    ''' <summary>
    ''' テーブル名
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            ' This string equals the name of the typed dataset class created in
            ' GetZaiFukaInfoShiyoSet, so the two must change together.
            TypeDataSetId = "ZaiFukaInfoShiyoData"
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
        ' Both JimushoID and NaibuID must match, so the result covers one internal ID of one
        ' office. For example, ("001", 5) binds @JimushoID = "001" and @NaibuID = 5.
        Dim params As New ParameterCollection
        Dim sql As String = ""
        sql += "SELECT * "
        sql += "FROM M_ZaiFukaInfoShiyo "
        sql += "where JimushoID = @JimushoID "
        sql += "AND "
        sql += "NaibuID = @NaibuID "
        sql += "ORDER BY "
        sql += "JimushoID, "
        sql += "NaibuID"

        ' NaibuID is bound as an Integer and JimushoID as a string, following the declared
        ' parameter types.
        params.Add("@JimushoID", JimushoID)
        params.Add("@NaibuID", NaibuID)

        ' A transaction given without its connection is not passed to ExecSelect, because this
        ' branch uses the overload that takes neither.
        If (con Is Nothing) Then
            ' The factory goes in by delegate, so any dataset ExecSelect requests is a fresh
            ' ZaiFukaInfoShiyoData; DataVersion passes through untouched.
            SelectInfo = Me.ExecSelect(sql, params, AddressOf GetZaiFukaInfoShiyoSet, DataVersion)
        Else
            SelectInfo = Me.ExecSelect(con, trans, sql, params, AddressOf GetZaiFukaInfoShiyoSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' データの検索
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>　<param name="NaibuID">内部ID</param>　<param name="ChohyoKbn">帳票区分</param>　<param name="ChohyoID">帳票ID</param>
    ''' <param name="con"></param><param name="trans"></param><param name="DataVersion"></param>
    ''' <returns>TypeDataSetId</returns>
    ''' <remarks></remarks>
    Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal ChohyoKbn As String, ByVal ChohyoID As Integer, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet
        ' This adds ChohyoKbn and ChohyoID to the two base keys with AND, so it returns only the
        ' rows for one ChohyoKbn and ChohyoID pair inside that office and internal ID.
        Dim params As New ParameterCollection
        Dim sql As String = ""
        sql += "SELECT * "
        sql += "FROM M_ZaiFukaInfoShiyo "
        sql += "where JimushoID = @JimushoID "
        sql += "AND "
        sql += "NaibuID = @NaibuID "
        sql += "AND "
        sql += "ChohyoKbn = @ChohyoKbn "
        sql += "AND "
        sql += "ChohyoID = @ChohyoID "
        sql += "ORDER BY "
        sql += "JimushoID, "
        sql += "NaibuID, "
        sql += "ChohyoKbn, "
        sql += "ChohyoID"

        ' The four names must match the @ placeholders in the SQL above. JimushoID and ChohyoKbn
        ' are strings, and NaibuID and ChohyoID are Integers.
        params.Add("@JimushoID", JimushoID)
        params.Add("@NaibuID", NaibuID)
        params.Add("@ChohyoKbn", ChohyoKbn)
        params.Add("@ChohyoID", ChohyoID)

        ' This uses the same rule as the two-key form: con and trans are used together, otherwise
        ' the connection-less overload is called.
        If (con Is Nothing) Then
            SelectInfo = Me.ExecSelect(sql, params, AddressOf GetZaiFukaInfoShiyoSet, DataVersion)
        Else
            SelectInfo = Me.ExecSelect(con, trans, sql, params, AddressOf GetZaiFukaInfoShiyoSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' データセット取得
    ''' </summary>
    ''' <returns>データセット</returns>
    ''' <remarks></remarks>
    Private Function GetZaiFukaInfoShiyoSet() As System.Data.DataSet
        Dim ds As New ZaiFukaInfoShiyoData
        ' With CaseSensitive True, in-memory filters, sorts and unique constraints on this dataset
        ' treat strings that differ only in letter case as different.
        ds.CaseSensitive = True

        GetZaiFukaInfoShiyoSet = ds
    End Function

    ''' <summary>
    ''' データの追加
    ''' </summary>
    ''' <param name="ds">データセット</param><param name="con"></param><param name="trans"></param><param name="DataVersion"></param>
    ''' <returns>処理件数</returns>
    ''' <remarks></remarks>
    Overrides Function InsertInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo
        ' Unlike UpdateInfo, which calls the base method of the same name, inserts go through the
        ' base InsertInfoBulkCopy. The arguments and the returned count pass through unchanged.
        InsertInfo = MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)
    End Function

    ''' <summary>
    ''' データの更新
    ''' </summary>
    ''' <param name="ds">データセット</param><param name="con"></param><param name="trans"></param><param name="DataVersion"></param>
    ''' <returns>処理件数</returns>
    ''' <remarks></remarks>
    Overrides Function UpdateInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo
        ' Forwards updates unchanged to ZaiDacBase.UpdateInfo and returns its count.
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
        ' The WHERE clause matches JimushoID and NaibuID only, so one call removes every row under
        ' that internal ID, whatever its ChohyoKbn or ChohyoID.
        Dim params As New ParameterCollection
        Dim sql As String = ""
        sql += "DELETE FROM M_ZaiFukaInfoShiyo "
        sql += "WHERE (JimushoID = @JimushoID) "
        sql += "AND "
        sql += "(NaibuID = @NaibuID)"
        params.Add("@JimushoID", JimushoID)
        params.Add("@NaibuID", NaibuID)

        ' Without con the trans argument is dropped, so a delete that must join an outer
        ' transaction needs both con and trans.
        If (con Is Nothing) Then
            DeleteInfo = Me.ExecDelete(sql, params, DataVersion)
        Else
            DeleteInfo = Me.ExecDelete(con, trans, sql, params, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' データの削除
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param><param name="NaibuID">内部ID</param>　<param name="ChohyoKbn">帳票区分</param>　<param name="ChohyoID">帳票ID</param>
    ''' <param name="con"></param><param name="trans"></param><param name="DataVersion"></param>
    ''' <returns>処理件数</returns>
    ''' <remarks></remarks>
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal ChohyoKbn As String, ByVal ChohyoID As Integer, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer
        ' This adds ChohyoKbn and ChohyoID with AND, so only the rows for that one pair are
        ' removed and other rows under the same internal ID stay.
        Dim params As New ParameterCollection
        Dim sql As String = ""
        sql += "DELETE FROM M_ZaiFukaInfoShiyo "
        sql += "WHERE (JimushoID = @JimushoID) "
        sql += "AND "
        sql += "(NaibuID = @NaibuID) "
        sql += "AND "
        sql += "(ChohyoKbn = @ChohyoKbn) "
        sql += "AND "
        sql += "(ChohyoID = @ChohyoID) "
        params.Add("@JimushoID", JimushoID)
        params.Add("@NaibuID", NaibuID)
        params.Add("@ChohyoKbn", ChohyoKbn)
        params.Add("@ChohyoID", ChohyoID)

        ' Returns ExecDelete's result, documented above as the processed row count.
        If (con Is Nothing) Then
            DeleteInfo = Me.ExecDelete(sql, params, DataVersion)
        Else
            DeleteInfo = Me.ExecDelete(con, trans, sql, params, DataVersion)
        End If
    End Function
End Class
