' Reads, writes and deletes rows of table M_ZaiZenkiZenzenkiShohizeigaku for one JimushoID and
' NaibuID pair, with overloads that also require KiKbn to match. Each select and delete builds
' parameterized SQL and hands it to the inherited ExecSelect or ExecDelete. The overload that
' takes the caller's connection and transaction is chosen only when a connection is passed.
' Selects produce the typed ZaiZenkiZenzenkiShohizeigakuData built by the private factory; inserts
' go through the base bulk-copy routine and updates through the base update unchanged. Only the
' two-key forms belong to ZaiDacInterface, so the KiKbn overloads are reachable only through the
' concrete class.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Framework.DataAccess

<Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("11.0.0")> _
Public Class ZaiZenkiZenzenkiShohizeigakuDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

    ''' <summary>
    ''' The returned string matches the class name of the typed set that
    ''' GetZaiZenkiZenzenkiShohizeigakuSet creates.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            Return "ZaiZenkiZenzenkiShohizeigakuData"
        End Get
    End Property

    Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet Implements ZaiDacInterface.SelectInfo
        ' Returns every row of the pair, whatever its KiKbn. Both ORDER BY columns are pinned to
        ' one value by the WHERE clause, so they do not settle the order of rows within the
        ' result.
        Dim paramList As New DacBase.ParameterCollection
        Dim selectQuery As String = ""

        selectQuery += "SELECT * "
        selectQuery += "FROM  M_ZaiZenkiZenzenkiShohizeigaku "
        selectQuery += "where JimushoID = @JimushoID "
        selectQuery += "AND "
        selectQuery += "NaibuID = @NaibuID "
        selectQuery += "ORDER BY "
        selectQuery += "JimushoID, "
        selectQuery += "NaibuID"


        ' Values are bound as parameters rather than concatenated into the SQL text, so quotes
        ' inside JimushoID need no escaping.
        paramList.Add("@JimushoID", JimushoID)
        paramList.Add("@NaibuID", NaibuID)

        ' trans is forwarded only together with con. A transaction passed without a connection is
        ' ignored by this read.
        If con Is Nothing Then
            Return ExecSelect(selectQuery, paramList, AddressOf GetZaiZenkiZenzenkiShohizeigakuSet, DataVersion)
        Else
            Return ExecSelect(con, trans, selectQuery, paramList, AddressOf GetZaiZenkiZenzenkiShohizeigakuSet, DataVersion)
        End If

    End Function

    ''' <summary>データセット情報取得</summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="KiKbn">期区分</param>
    ''' <param name="con">データベース接続オブジェクト(省略可）</param>
    ''' <param name="trans">データベースでの処理のトランザクション(省略可）</param>
    ''' <param name="DataVersion">データバージョン（省略可）</param>
    ''' <returns>データセット</returns>
    Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal KiKbn As String, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet

        ' Same query as the two-key form plus an equality test on KiKbn, so rows of the pair with
        ' any other KiKbn are left out.
        Dim paramList As New DacBase.ParameterCollection
        Dim selectQuery As String = ""

        selectQuery += "SELECT * "
        selectQuery += "FROM  M_ZaiZenkiZenzenkiShohizeigaku "
        selectQuery += "where JimushoID = @JimushoID "
        selectQuery += "AND "
        selectQuery += "NaibuID = @NaibuID "
        selectQuery += "AND "
        selectQuery += "KiKbn = @KiKbn "
        selectQuery += "ORDER BY "
        selectQuery += "JimushoID, "
        selectQuery += "NaibuID, "
        selectQuery += "KiKbn"

        paramList.Add("@JimushoID", JimushoID)
        paramList.Add("@NaibuID", NaibuID)
        paramList.Add("@KiKbn", KiKbn)

        ' The connection choice is the same as in the two-key form: without con, trans is not
        ' used.
        If con Is Nothing Then
            Return ExecSelect(selectQuery, paramList, AddressOf GetZaiZenkiZenzenkiShohizeigakuSet, DataVersion)
        Else
            Return ExecSelect(con, trans, selectQuery, paramList, AddressOf GetZaiZenkiZenzenkiShohizeigakuSet, DataVersion)
        End If


    End Function

    ''' <summary>
    ''' Passed by AddressOf to every ExecSelect call in this class. It builds a new instance on each
    ''' call, so no result set is shared between selects. CaseSensitive = True makes string
    ''' comparisons inside the set, such as DataTable.Select filters and unique constraints,
    ''' distinguish upper and lower case.
    ''' </summary>
    Private Function GetZaiZenkiZenzenkiShohizeigakuSet() As DataSet

        Dim data As New Jalnorex.Ixvorio.Zai.Fw.Data.ZaiZenkiZenzenkiShohizeigakuData
        data.CaseSensitive = True

        Return data

    End Function

    ''' <summary>
    ''' Sends inserts to the base InsertInfoBulkCopy instead of MyBase.InsertInfo, passing all five
    ''' arguments unchanged and returning its count.
    ''' </summary>
    Public Overrides Function InsertInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo
        Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)
    End Function

    ''' <summary>
    ''' Adds nothing to MyBase.UpdateInfo beyond binding it to ZaiDacInterface.UpdateInfo.
    ''' </summary>
    Public Overrides Function UpdateInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function

    ''' <summary>
    ''' Deletes all rows of the pair across every KiKbn value. For example, if the pair has rows
    ''' under three KiKbn values, rows under all three are removed, and the returned count is
    ''' whatever ExecDelete reports.
    ''' </summary>
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo
        Dim paramList As New DacBase.ParameterCollection
        Dim deleteQuery As String

        deleteQuery = ""
        deleteQuery += "DELETE FROM  M_ZaiZenkiZenzenkiShohizeigaku "
        deleteQuery += "WHERE (JimushoID = @JimushoID) "
        deleteQuery += "AND "
        deleteQuery += "(NaibuID = @NaibuID)"

        paramList.Add("@JimushoID", JimushoID)
        paramList.Add("@NaibuID", NaibuID)

        ' As in the selects, trans reaches the database call only when con is also supplied.
        If con Is Nothing Then
            Return ExecDelete(deleteQuery, paramList, DataVersion)
        Else
            Return ExecDelete(con, trans, deleteQuery, paramList, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' Narrower delete that removes only rows whose KiKbn also matches, leaving rows of the pair
    ''' under other KiKbn values in place.
    ''' </summary>
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal KiKbn As String, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer


        Dim paramList As New DacBase.ParameterCollection
        Dim deleteQuery As String

        deleteQuery = ""
        deleteQuery += "DELETE FROM  M_ZaiZenkiZenzenkiShohizeigaku "
        deleteQuery += "WHERE (JimushoID = @JimushoID) "
        deleteQuery += "AND "
        deleteQuery += "(NaibuID = @NaibuID) "
        deleteQuery += "AND "
        deleteQuery += "(KiKbn = @KiKbn)"

        paramList.Add("@JimushoID", JimushoID)
        paramList.Add("@NaibuID", NaibuID)
        paramList.Add("@KiKbn", KiKbn)

        If con Is Nothing Then
            Return ExecDelete(deleteQuery, paramList, DataVersion)
        Else
            Return ExecDelete(con, trans, deleteQuery, paramList, DataVersion)
        End If

    End Function


End Class
