' Reads, inserts, updates and deletes rows of table T_ZaiFusenTemp, keyed by office ID and
' internal ID and optionally by DenpyoKanriNumber. Each query method builds a parameterised SQL
' string and a ParameterCollection. It then calls the ExecSelect or ExecDelete overload that takes
' the caller's connection and transaction when a connection is supplied, or the one without them
' when it is not. Reads hand ExecSelect the private factory GetZaiFusenTempSet, which yields a
' case-sensitive ZaiFusenTempData. Inserts and updates forward unchanged to the ZaiDacBase methods
' of the same name.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBaseUtil
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class ZaiFusenTempDac : Inherits ZaiDacBase : Implements ZaiDacInterface
    ''' <summary>
    ''' テーブル名
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            ' This equals the name of the typed dataset class created in GetZaiFusenTempSet, so
            ' the two must change together.
            TypeDataSetId = "ZaiFusenTempData"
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
        ' Both JimushoID and NaibuID must match, so every row under that internal ID comes back,
        ' whatever its DenpyoKanriNumber.
        Dim params As New ParameterCollection
        Dim sql As String = ""
        sql += "SELECT * "
        sql += "FROM T_ZaiFusenTemp "
        sql += "where JimushoID = @JimushoID "
        sql += "AND "
        sql += "NaibuID = @NaibuID "
        sql += "ORDER BY "
        sql += "JimushoID, "
        sql += "NaibuID"

        ' JimushoID is bound as a string and NaibuID as an Integer, following the declared
        ' parameter types.
        params.Add("@JimushoID", JimushoID)
        params.Add("@NaibuID", NaibuID)

        ' A transaction given without its connection is not forwarded, because this branch calls
        ' the overload that takes neither.
        If (con Is Nothing) Then
            ' The factory goes in by delegate, so any dataset ExecSelect asks for is a new
            ' ZaiFusenTempData; DataVersion is passed through.
            SelectInfo = Me.ExecSelect(sql, params, AddressOf GetZaiFusenTempSet, DataVersion)
        Else
            SelectInfo = Me.ExecSelect(con, trans, sql, params, AddressOf GetZaiFusenTempSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' データの検索
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>　<param name="NaibuID">内部ID</param>　<param name="DenpyoKanriNumber">伝票管理番号</param>
    ''' <param name="con"></param><param name="trans"></param><param name="DataVersion"></param>
    ''' <returns>TypeDataSetId</returns>
    ''' <remarks></remarks>
    Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal DenpyoKanriNumber As Integer, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet
        ' This adds DenpyoKanriNumber with AND. For example, ("001", 5, 120) returns only rows
        ' with JimushoID "001", NaibuID 5 and DenpyoKanriNumber 120.
        Dim params As New ParameterCollection
        Dim sql As String = ""
        sql += "SELECT * "
        sql += "FROM T_ZaiFusenTemp "
        sql += "where JimushoID = @JimushoID "
        sql += "AND "
        sql += "NaibuID = @NaibuID "
        sql += "AND "
        sql += "DenpyoKanriNumber = @DenpyoKanriNumber "
        sql += "ORDER BY "
        sql += "JimushoID, "
        sql += "NaibuID, "
        sql += "DenpyoKanriNumber"

        ' The three names must match the @ placeholders in the SQL above. DenpyoKanriNumber is
        ' bound as an Integer.
        params.Add("@JimushoID", JimushoID)
        params.Add("@NaibuID", NaibuID)
        params.Add("@DenpyoKanriNumber", DenpyoKanriNumber)

        ' This uses the same connection rule as the two-key form: con and trans are used together,
        ' otherwise the connection-less overload is called.
        If (con Is Nothing) Then
            SelectInfo = Me.ExecSelect(sql, params, AddressOf GetZaiFusenTempSet, DataVersion)
        Else
            SelectInfo = Me.ExecSelect(con, trans, sql, params, AddressOf GetZaiFusenTempSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' データセット取得
    ''' </summary>
    ''' <returns>データセット</returns>
    ''' <remarks></remarks>
    Private Function GetZaiFusenTempSet() As System.Data.DataSet
        Dim ds As New ZaiFusenTempData
        ' With CaseSensitive True, Select filters, sorts and unique constraints inside this
        ' dataset treat strings that differ only in case as distinct.
        ds.CaseSensitive = True

        GetZaiFusenTempSet = ds
    End Function

    ''' <summary>
    ''' データの追加
    ''' </summary>
    ''' <param name="ds">データセット</param><param name="con"></param><param name="trans"></param><param name="DataVersion"></param>
    ''' <returns>処理件数</returns>
    ''' <remarks></remarks>
    Overrides Function InsertInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo
        ' Unlike the bulk-copy path used by ZaiFusenDac, inserts here call the base InsertInfo,
        ' passing every argument unchanged.
        InsertInfo = MyBase.InsertInfo(ds, con, trans, DataVersion, UserID)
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
        ' Matches JimushoID and NaibuID only, so one call removes every row under that internal
        ' ID, across all DenpyoKanriNumber values.
        Dim params As New ParameterCollection
        Dim sql As String = ""
        sql += "DELETE FROM T_ZaiFusenTemp "
        sql += "WHERE (JimushoID = @JimushoID) "
        sql += "AND "
        sql += "(NaibuID = @NaibuID)"
        params.Add("@JimushoID", JimushoID)
        params.Add("@NaibuID", NaibuID)

        ' Without con the trans argument is dropped, so joining an outer transaction needs both
        ' con and trans.
        If (con Is Nothing) Then
            DeleteInfo = Me.ExecDelete(sql, params, DataVersion)
        Else
            DeleteInfo = Me.ExecDelete(con, trans, sql, params, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' データの削除
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param><param name="NaibuID">内部ID</param>　<param name="DenpyoKanriNumber">伝票管理番号</param>　
    ''' <param name="con"></param><param name="trans"></param><param name="DataVersion"></param>
    ''' <returns>処理件数</returns>
    ''' <remarks></remarks>
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal DenpyoKanriNumber As Integer, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer
        ' This adds DenpyoKanriNumber, so only that number's rows are removed and other rows under
        ' the same internal ID stay.
        Dim params As New ParameterCollection
        Dim sql As String = ""
        sql += "DELETE FROM T_ZaiFusenTemp "
        sql += "WHERE (JimushoID = @JimushoID) "
        sql += "AND "
        sql += "(NaibuID = @NaibuID)"
        sql += "AND "
        sql += "(DenpyoKanriNumber = @DenpyoKanriNumber)"
        params.Add("@JimushoID", JimushoID)
        params.Add("@NaibuID", NaibuID)
        params.Add("@DenpyoKanriNumber", DenpyoKanriNumber)

        ' Returns ExecDelete's result, documented above as the processed row count.
        If (con Is Nothing) Then
            DeleteInfo = Me.ExecDelete(sql, params, DataVersion)
        Else
            DeleteInfo = Me.ExecDelete(con, trans, sql, params, DataVersion)
        End If
    End Function
End Class
