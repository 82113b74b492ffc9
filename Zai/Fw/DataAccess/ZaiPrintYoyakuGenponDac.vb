' Reads, writes and deletes rows of the M_ZaiPrintYoyakuGenpon table on top of ZaiDacBase. Each
' select builds a parameterised SQL string and hands it to the base ExecSelect along with the
' private factory GetZaiPrintYoyakuGenponSet, which supplies a case-sensitive
' ZaiPrintYoyakuGenponData. Inserts and updates pass the DataSet straight through to the base.
' Select and delete come in pairs: one keyed on JimushoID alone, and one on JimushoID plus
' YoyakuGroupCode. Every method runs on the caller's connection and transaction when a connection
' is passed, and on the base's connectionless overload otherwise.
Option Strict On

Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class ZaiPrintYoyakuGenponDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

    ''' <summary>
    ''' The returned name matches the class of the DataSet built in GetZaiPrintYoyakuGenponSet.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            Return "ZaiPrintYoyakuGenponData"
        End Get
    End Property

    '--------------------------------------------------------------------------
    '   メンテナンス情報マスタのデータを取得する
    '   【引数】
    '       プライマリキー
    '   【戻り値】
    '       取得レコードのデータセット
    '--------------------------------------------------------------------------
    Public Overloads Function SelectInfo( _
            ByVal JimushoID As String, _
            ByVal NaibuID As Integer, _
            Optional ByVal con As SqlClient.SqlConnection = Nothing, _
            Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
            Optional ByVal DataVersion As Integer = 0 _
            ) As DataSet Implements ZaiDacInterface.SelectInfo

        ' Values travel as named parameters, so JimushoID is passed alongside the SQL text rather
        ' than spliced into it.
        Dim _prmList As New ParameterCollection()
        Dim sql As String = ""

        sql &= "SELECT * "
        sql &= "FROM M_ZaiPrintYoyakuGenpon "

        ' Rows are matched on JimushoID alone, so the result holds every row for that JimushoID
        ' whatever NaibuID is passed.
        sql &= "where JimushoID = @JimushoID "
        sql &= "ORDER BY "
        sql &= "JimushoID"
        _prmList.Add("@JimushoID", JimushoID)

        ' With no connection, the base's connectionless ExecSelect overload runs the query. With
        ' one, con and trans are both forwarded, so the read runs inside the caller's transaction
        ' when trans is set.
        If con Is Nothing Then
            ' GetZaiPrintYoyakuGenponSet is passed as a delegate rather than called here, so the
            ' typed DataSet is created wherever the base invokes it.
            Return MyBase.ExecSelect( _
                        sql _
                        , _prmList _
                        , AddressOf GetZaiPrintYoyakuGenponSet _
                        , DataVersion _
                        )
        Else
            Return MyBase.ExecSelect( _
                        con _
                        , trans _
                        , sql _
                        , _prmList _
                        , AddressOf GetZaiPrintYoyakuGenponSet _
                        , DataVersion _
                        )
        End If
    End Function

    '--------------------------------------------------------------------------
    '   メンテナンス情報マスタのデータを取得する
    '   【引数】
    '       プライマリキー
    '   【戻り値】
    '       取得レコードのデータセット
    '--------------------------------------------------------------------------
    Public Overloads Function SelectInfo( _
                ByVal JimushoID As String, _
                ByVal YoyakuGroupCode As String, _
                Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                Optional ByVal DataVersion As Integer = 0 _
        ) As DataSet

        ' This overload is picked when the second argument is a String. SelectInfo("J1", "G1")
        ' lands here, while SelectInfo("J1", 5) goes to the NaibuID version, which returns every
        ' group for J1.
        Dim _prmList As New ParameterCollection()
        Dim sql As String = ""

        sql &= "SELECT * "
        sql &= "FROM M_ZaiPrintYoyakuGenpon "

        ' Both JimushoID and YoyakuGroupCode must match, so only the rows of one group for one
        ' JimushoID come back, sorted by those two columns.
        sql &= "where JimushoID = @JimushoID "
        sql &= "AND "
        sql &= "YoyakuGroupCode = @YoyakuGroupCode "
        sql &= "ORDER BY "
        sql &= "JimushoID, "
        sql &= "YoyakuGroupCode"
        _prmList.Add("@JimushoID", JimushoID)
        _prmList.Add("@YoyakuGroupCode", YoyakuGroupCode)

        ' This follows the same connection rule as the other select: a supplied con and trans are
        ' used as given, and only a missing connection switches to the connectionless overload.
        If con Is Nothing Then
            Return MyBase.ExecSelect( _
                        sql _
                        , _prmList _
                        , AddressOf GetZaiPrintYoyakuGenponSet _
                        , DataVersion _
                        )
        Else
            Return MyBase.ExecSelect( _
                        con _
                        , trans _
                        , sql _
                        , _prmList _
                        , AddressOf GetZaiPrintYoyakuGenponSet _
                        , DataVersion _
                        )
        End If
    End Function

    ''' <summary>
    ''' This is the factory handed to both ExecSelect overloads. Each call creates a new
    ''' ZaiPrintYoyakuGenponData, so no rows carry over from an earlier read.
    ''' </summary>
    Private Function GetZaiPrintYoyakuGenponSet() As DataSet
        Dim ds As New ZaiPrintYoyakuGenponData()
        ' CaseSensitive makes string comparisons inside the DataSet, such as DataTable.Select
        ' filters and sorting, treat "a" and "A" as different values.
        ds.CaseSensitive = True
        Return ds
    End Function

    Public Overrides Function InsertInfo( _
            ByVal ds As DataSet, _
            Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
            Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
            Optional ByVal DataVersion As Integer = 0, _
            Optional ByVal UserID As String = "" _
            ) As Integer Implements ZaiDacInterface.InsertInfo
        ' There is no table-specific work here. The DataSet goes unchanged to
        ' ZaiDacBase.InsertInfo together with the connection, transaction, DataVersion and UserID.
        Return MyBase.InsertInfo(ds, con, trans, DataVersion, UserID)
    End Function

    Public Overrides Function UpdateInfo( _
            ByVal ds As DataSet, _
            Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
            Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
            Optional ByVal DataVersion As Integer = 0, _
            Optional ByVal UserID As String = "" _
            ) As Integer Implements ZaiDacInterface.UpdateInfo
        ' Updates are likewise delegated whole to ZaiDacBase.UpdateInfo, with every argument
        ' forwarded as received.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function


    Public Overloads Function DeleteInfo( _
                ByVal JimushoID As String, _
                ByVal NaibuID As Integer, _
                Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
                Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
                Optional ByVal DataVersion As Integer = 0 _
        ) As Integer Implements ZaiDacInterface.DeleteInfo

        Dim prmList As New Framework.DataAccess.DacBase.ParameterCollection()
        Dim sql As String = ""

        sql &= "DELETE FROM M_ZaiPrintYoyakuGenpon "
        ' The WHERE clause tests JimushoID only, so one call removes every row of that JimushoID
        ' across all groups, for any NaibuID passed.
        sql &= "WHERE (JimushoID = @JimushoID) "

        prmList.Add("@JimushoID", CType(JimushoID, String))

        ' A supplied connection and transaction are forwarded, so this delete can share one
        ' transaction with inserts that follow it on the same connection.
        If con Is Nothing Then
            Return MyBase.ExecDelete(sql, prmList, DataVersion)
        Else
            Return MyBase.ExecDelete(con, trans, sql, prmList, DataVersion)
        End If
    End Function

    Public Overloads Function DeleteInfo( _
            ByVal JimushoID As String, _
            ByVal YoyakuGroupCode As String, _
            Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
            Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
            Optional ByVal DataVersion As Integer = 0 _
    ) As Integer

        ' DeleteInfo("J1", "G1") resolves to this overload because its second argument is a
        ' String, not an Integer.
        Dim prmList As New Framework.DataAccess.DacBase.ParameterCollection()
        Dim sql As String = ""

        sql &= "DELETE FROM M_ZaiPrintYoyakuGenpon "
        ' This is narrower than the NaibuID overload: only rows with both the JimushoID and the
        ' YoyakuGroupCode go. For example, ("J1", "G1") leaves J1's G2 rows in place.
        sql &= "WHERE (JimushoID = @JimushoID) "
        sql &= "AND "
        sql &= "(YoyakuGroupCode = @YoyakuGroupCode)"

        prmList.Add("@JimushoID", CType(JimushoID, String))
        prmList.Add("@YoyakuGroupCode", YoyakuGroupCode)

        ' The connection choice matches the other methods: the caller's con and trans are used
        ' when given, and the connectionless ExecDelete overload runs otherwise.
        If con Is Nothing Then
            Return MyBase.ExecDelete(sql, prmList, DataVersion)
        Else
            Return MyBase.ExecDelete(con, trans, sql, prmList, DataVersion)
        End If
    End Function

End Class
