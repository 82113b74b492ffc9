' Reads, deletes, inserts and updates rows of M_ZaiKakuchoKanjoKus, keyed by JimushoID and NaibuID
' and optionally narrowed by KamokuNaibuID. Each read or delete builds its SQL text, puts the key
' values into a ParameterCollection and hands both to a ZaiDacBase helper. When the caller
' supplies a connection, the helper overload that also takes the transaction is used, so the work
' joins the caller's unit of work. Reads pass GetZaiKakuchoKanjoKusSet as the factory for the
' result set. Inserts and updates are forwarded to base methods with the arguments unchanged.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' ZaiKakuchoKanjoKusDac
''' </summary>
''' <remarks>
''' ZaiKakuchoKanjoKusのデータアクセスクラス
''' 自動生成ツールにより出力されました。
''' </remarks>
<ClassVersionAttribute("11.0.0")> _
Public Class ZaiKakuchoKanjoKusDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

    ''' <summary>
    ''' The string equals the class name of the set that GetZaiKakuchoKanjoKusSet creates,
    ''' ZaiKakuchoKanjoKusData.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            Return "ZaiKakuchoKanjoKusData"
        End Get
    End Property


    ''' <summary>
    ''' ZaiKakuchoKanjoKusの情報を１行取得する
    ''' </summary>
    ''' <param name="JimushoID">JimushoID(PK)</param>
    ''' <param name="NaibuID">NaibuID(PK)</param>
    ''' <param name="con">トランザクションのコネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>ZaiKakuchoKanjoKusの情報が１行取得されたZaiKakuchoKanjoKusDataDataSet</returns>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet Implements ZaiDacInterface.SelectInfo


        ' Only JimushoID and NaibuID are fixed, so every row under that pair comes back whatever
        ' its KamokuNaibuID, and the set can hold several rows. Every match has the same values in
        ' both ORDER BY columns, so the order among them is left to the server.
        Dim Params As New ParameterCollection
        Dim SQL As String = ""
        SQL &= "SELECT * "
        SQL &= "FROM M_ZaiKakuchoKanjoKus "
        SQL &= "where JimushoID = @JimushoID "
        SQL &= "AND "
        SQL &= "NaibuID = @NaibuID "
        SQL &= "ORDER BY "
        SQL &= "JimushoID, "
        SQL &= "NaibuID"

        ' The parameter names must match the @ placeholders in the SQL text exactly, or the
        ' statement has an unbound variable.
        Params.Add("@JimushoID", JimushoID)
        Params.Add("@NaibuID", NaibuID)

        ' trans is only passed on together with con, so a transaction given without its connection
        ' has no effect on this call.
        If con Is Nothing Then
            Return Me.ExecSelect(SQL, Params, AddressOf Me.GetZaiKakuchoKanjoKusSet, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, SQL, Params, AddressOf Me.GetZaiKakuchoKanjoKusSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' ZaiKakuchoKanjoKusの情報を１行取得する
    ''' </summary>
    ''' <param name="JimushoID">JimushoID(PK)</param>
    ''' <param name="NaibuID">NaibuID(PK)</param>
    ''' <param name="KamokuNaibuID">KamokuNaibuID(PK)</param>
    ''' <param name="con">トランザクションのコネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>ZaiKakuchoKanjoKusの情報が１行取得されたZaiKakuchoKanjoKusDataDataSet</returns>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal KamokuNaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet


        ' With KamokuNaibuID added, all three columns marked as key must match, which narrows the
        ' result to the rows of a single key value.
        Dim Params As New ParameterCollection
        Dim SQL As String = ""
        SQL &= "SELECT * "
        SQL &= "FROM M_ZaiKakuchoKanjoKus "
        SQL &= "where JimushoID = @JimushoID "
        SQL &= "AND "
        SQL &= "NaibuID = @NaibuID "
        SQL &= "AND "
        SQL &= "KamokuNaibuID = @KamokuNaibuID "
        SQL &= "ORDER BY "
        SQL &= "JimushoID, "
        SQL &= "NaibuID, "
        SQL &= "KamokuNaibuID"

        Params.Add("@JimushoID", JimushoID)
        Params.Add("@NaibuID", NaibuID)
        Params.Add("@KamokuNaibuID", KamokuNaibuID)

        ' Same split as the two-key overload: the caller's connection and transaction are used
        ' only when con is given.
        If con Is Nothing Then
            Return Me.ExecSelect(SQL, Params, AddressOf Me.GetZaiKakuchoKanjoKusSet, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, SQL, Params, AddressOf Me.GetZaiKakuchoKanjoKusSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' ZaiKakuchoKanjoKusについて、Set生成
    ''' </summary>
    ''' <returns>ZaiKakuchoKanjoKusデータセット</returns>
    Private Function GetZaiKakuchoKanjoKusSet() As System.Data.DataSet

        ' A new set is created on each call, so one read never hands back rows left in the set by
        ' an earlier read.
        Dim ds As New ZaiKakuchoKanjoKusData
        ' CaseSensitive True makes string comparisons inside the set, such as Select filters and
        ' unique constraints, tell case apart: "ab" and "AB" count as different values.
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

        ' Inserts use the base bulk-copy path rather than the plain base InsertInfo; the returned
        ' count is whatever that path reports.
        Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)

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

        ' Nothing is added to the base behaviour; the override exists to bind
        ' ZaiDacInterface.UpdateInfo to the base update.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)

    End Function


    '2019/9/26追加

    ''' <summary>
    ''' ZaiKakuchoKanjoKusの情報を１行削除する
    ''' </summary>
    ''' <param name="JimushoID">JimushoID(PK)</param>
    ''' <param name="NaibuID">NaibuID(PK)</param>
    ''' <param name="con">トランザクションのコネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>影響のあった行数</returns>
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo

        ' The two-key delete removes every row under the JimushoID and NaibuID pair, including all
        ' KamokuNaibuID values, so the returned count can be above one.
        Dim Params As New ParameterCollection
        Dim SQL As String = ""
        SQL &= "DELETE FROM M_ZaiKakuchoKanjoKus "
        SQL &= "WHERE (JimushoID = @JimushoID) "
        SQL &= "AND "
        SQL &= "(NaibuID = @NaibuID)"
        Params.Add("@JimushoID", JimushoID)
        Params.Add("@NaibuID", NaibuID)

        ' As with the reads, trans reaches the helper only when con is given.
        If con Is Nothing Then
            Return Me.ExecDelete(SQL, Params, DataVersion)
        Else
            Return Me.ExecDelete(con, trans, SQL, Params, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' ZaiKakuchoKanjoKusの情報を１行削除する
    ''' </summary>
    ''' <param name="JimushoID">JimushoID(PK)</param>
    ''' <param name="NaibuID">NaibuID(PK)</param>
    ''' <param name="KamokuNaibuID">KamokuNaibuID(PK)</param>
    ''' <param name="con">トランザクションのコネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>影響のあった行数</returns>
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal KamokuNaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer

        ' Only rows that match all three key values are removed, leaving the other KamokuNaibuID
        ' rows of the same pair in place.
        Dim Params As New ParameterCollection
        Dim SQL As String = ""
        SQL &= "DELETE FROM M_ZaiKakuchoKanjoKus "
        SQL &= "WHERE (JimushoID = @JimushoID) "
        SQL &= "AND "
        ' The trailing space after the closing parenthesis keeps "AND" apart from the previous
        ' condition when the strings are joined.
        SQL &= "(NaibuID = @NaibuID) "
        SQL &= "AND "
        SQL &= "(KamokuNaibuID = @KamokuNaibuID)"
        Params.Add("@JimushoID", JimushoID)
        Params.Add("@NaibuID", NaibuID)
        Params.Add("@KamokuNaibuID", KamokuNaibuID)

        ' The value returned is the helper's count of affected rows; zero means no row carried
        ' that key.
        If con Is Nothing Then
            Return Me.ExecDelete(SQL, Params, DataVersion)
        Else
            Return Me.ExecDelete(con, trans, SQL, Params, DataVersion)
        End If

    End Function

End Class
