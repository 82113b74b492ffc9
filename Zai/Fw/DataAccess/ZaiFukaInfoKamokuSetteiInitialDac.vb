' Reads and deletes rows of table M_ZaiFukaInfoKamokuSetteiInitial, either by office ID alone or
' by office ID plus ChohyoKbn, ChohyoID and YosoKbn. Inserts and updates of a whole DataSet are
' passed straight to the ZaiDacBase versions. Each query method builds a parameterised SQL string
' and a ParameterCollection. It then picks the ExecSelect or ExecDelete overload by whether the
' caller supplied a connection, so the same call can run alone or inside the caller's own
' connection and transaction. Reads hand ExecSelect the private factory
' GetZaiFukaInfoKamokuSetteiInitialSet, which creates the typed ZaiFukaInfoKamokuSetteiInitialData
' with case-sensitive comparisons.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBaseUtil
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' ZaiDacInterface reaches only TypeDataSetId, InsertInfo, UpdateInfo and the overloads marked
''' Implements. The four-key SelectInfo and DeleteInfo overloads need a reference typed as this
''' class.
''' </summary>
Public Class ZaiFukaInfoKamokuSetteiInitialDac : Inherits ZaiDacBase : Implements ZaiDacInterface
    ''' <summary>
    ''' テーブル名
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            ' This name matches the typed dataset class built in
            ' GetZaiFukaInfoKamokuSetteiInitialSet, so renaming one means renaming the other.
            TypeDataSetId = "ZaiFukaInfoKamokuSetteiInitialData"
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
        ' The WHERE clause holds only JimushoID, so every row of that office comes back. For
        ' example, JimushoID "001" binds @JimushoID = "001" and returns all rows whose JimushoID
        ' is "001".
        Dim params As New ParameterCollection
        Dim sql As String = ""
        sql += "SELECT * "
        sql += "FROM  M_ZaiFukaInfoKamokuSetteiInitial "
        sql += "where JimushoID = @JimushoID "
        sql += "ORDER BY "
        sql += "JimushoID"

        params.Add("@JimushoID", JimushoID)

        ' With no connection, the shorter ExecSelect overload is called and trans is not passed
        ' on, so a transaction given without its connection is not used by this method.
        If (con Is Nothing) Then
            ' ExecSelect gets the factory as a delegate rather than a built dataset, so any
            ' dataset it asks for is a new case-sensitive ZaiFukaInfoKamokuSetteiInitialData.
            ' DataVersion is forwarded unchanged.
            SelectInfo = Me.ExecSelect(sql, params, AddressOf GetZaiFukaInfoKamokuSetteiInitialSet, DataVersion)
        Else
            SelectInfo = Me.ExecSelect(con, trans, sql, params, AddressOf GetZaiFukaInfoKamokuSetteiInitialSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' データの検索
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>　<param name="ChohyoKbn">帳票区分</param>　<param name="ChohyoID">帳票ID</param>　<param name="YosoKbn">要素区分</param>
    ''' <param name="con"></param><param name="trans"></param><param name="DataVersion"></param>
    ''' <returns>TypeDataSetId</returns>
    ''' <remarks></remarks>
    Public Function SelectInfo(ByVal JimushoID As String, ByVal ChohyoKbn As String, ByVal ChohyoID As Integer, ByVal YosoKbn As String, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet
        ' The four conditions are joined by AND, so a row comes back only when JimushoID,
        ' ChohyoKbn, ChohyoID and YosoKbn all equal the arguments. The ORDER BY runs over the same
        ' four columns.
        Dim params As New ParameterCollection
        Dim sql As String = ""
        sql += "SELECT * "
        sql += "FROM  M_ZaiFukaInfoKamokuSetteiInitial "
        sql += "where JimushoID = @JimushoID "
        sql += "AND "
        sql += "ChohyoKbn = @ChohyoKbn "
        sql += "AND "
        sql += "ChohyoID = @ChohyoID "
        sql += "AND "
        sql += "YosoKbn = @YosoKbn "
        sql += "ORDER BY "
        sql += "JimushoID, "
        sql += "ChohyoKbn, "
        sql += "ChohyoID, "
        sql += "YosoKbn"

        ' Each name added here must match an @ placeholder in the SQL text above. ChohyoID goes in
        ' as an Integer and the other three as strings.
        params.Add("@JimushoID", JimushoID)
        params.Add("@ChohyoKbn", ChohyoKbn)
        params.Add("@ChohyoID", ChohyoID)
        params.Add("@YosoKbn", YosoKbn)

        ' This uses the same connection choice as the office-only SelectInfo: con and trans are
        ' used together, otherwise the overload without them is called.
        If (con Is Nothing) Then
            SelectInfo = Me.ExecSelect(sql, params, AddressOf GetZaiFukaInfoKamokuSetteiInitialSet, DataVersion)
        Else
            SelectInfo = Me.ExecSelect(con, trans, sql, params, AddressOf GetZaiFukaInfoKamokuSetteiInitialSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' データセット取得
    ''' </summary>
    ''' <returns>データセット</returns>
    ''' <remarks></remarks>
    Private Function GetZaiFukaInfoKamokuSetteiInitialSet() As System.Data.DataSet
        Dim ds As New ZaiFukaInfoKamokuSetteiInitialData
        ' With CaseSensitive True, string comparisons inside the dataset, such as DataTable.Select
        ' filters, sorting and unique constraints, treat "a" and "A" as different values.
        ds.CaseSensitive = True

        GetZaiFukaInfoKamokuSetteiInitialSet = ds
    End Function

    ''' <summary>
    ''' データの追加
    ''' </summary>
    ''' <param name="ds">データセット</param><param name="con"></param><param name="trans"></param><param name="DataVersion"></param>
    ''' <returns>処理件数</returns>
    ''' <remarks></remarks>
    Overrides Function InsertInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo
        ' Forwards the DataSet and every option unchanged to ZaiDacBase.InsertInfo. The Implements
        ' clause is what exposes this override through ZaiDacInterface.
        InsertInfo = MyBase.InsertInfo(ds, con, trans, DataVersion, UserID)
    End Function

    ''' <summary>
    ''' データの更新
    ''' </summary>
    ''' <param name="ds">データセット</param><param name="con"></param><param name="trans"></param><param name="DataVersion"></param>
    ''' <returns>処理件数</returns>
    ''' <remarks></remarks>
    Overrides Function UpdateInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo
        ' Forwards updates the same way; the returned count is whatever the base UpdateInfo
        ' reports.
        UpdateInfo = MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function

    ''' <summary>
    ''' データの削除
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>　<param name="NaibuID">内部ID</param>
    ''' <param name="con"></param><param name="trans"></param><param name="DataVersion"></param>
    ''' <returns>処理件数</returns>
    ''' <remarks></remarks>
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo
        ' The WHERE clause holds only JimushoID, so one call removes every row of that office in
        ' this table, not a single record.
        Dim params As New ParameterCollection
        Dim sql As String = ""
        sql += "DELETE FROM M_ZaiFukaInfoKamokuSetteiInitial "
        sql += "WHERE (JimushoID = @JimushoID) "
        params.Add("@JimushoID", JimushoID)

        ' Without con the trans argument is dropped, so a delete that must roll back with other
        ' work needs both con and trans.
        If (con Is Nothing) Then
            DeleteInfo = Me.ExecDelete(sql, params, DataVersion)
        Else
            DeleteInfo = Me.ExecDelete(con, trans, sql, params, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' データの削除
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>　<param name="ChohyoKbn">帳票区分</param>　<param name="ChohyoID">帳票ID</param>　<param name="YosoKbn">要素区分</param>
    ''' <param name="con"></param><param name="trans"></param><param name="DataVersion"></param>
    ''' <returns>処理件数</returns>
    ''' <remarks></remarks>
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal ChohyoKbn As String, ByVal ChohyoID As Integer, ByVal YosoKbn As String, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer
        ' Narrows the delete to one JimushoID, ChohyoKbn, ChohyoID and YosoKbn combination; if any
        ' one key differs, the row stays.
        Dim params As New ParameterCollection
        Dim sql As String = ""
        sql += "DELETE FROM M_ZaiFukaInfoKamokuSetteiInitial "
        sql += "WHERE (JimushoID = @JimushoID) "
        sql += "AND "
        sql += "(ChohyoKbn = @ChohyoKbn) "
        sql += "AND "
        sql += "(ChohyoID = @ChohyoID) "
        sql += "AND "
        sql += "(YosoKbn = @YosoKbn) "
        params.Add("@JimushoID", JimushoID)
        params.Add("@ChohyoKbn", ChohyoKbn)
        params.Add("@ChohyoID", ChohyoID)
        params.Add("@YosoKbn", YosoKbn)

        ' The result is ExecDelete's return value, documented above as the processed row count.
        If (con Is Nothing) Then
            DeleteInfo = Me.ExecDelete(sql, params, DataVersion)
        Else
            DeleteInfo = Me.ExecDelete(con, trans, sql, params, DataVersion)
        End If
    End Function
End Class
