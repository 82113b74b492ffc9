' Queries and maintains M_ZaiGokeiKamoku rows scoped by a JimushoID and NaibuID pair. Each select
' builds parameterized SQL and passes GetZaiGokeiKamokuSet to the ZaiDacBase ExecSelect helper, so
' results fill the typed ZaiGokeiKamokuData set. When the caller passes a connection, its
' transaction argument goes along with it. Lookups cover the whole pair, one GokeiNaibuID, an
' exact or prefix YosoKbn, and the YosoKbn prefixes registered under an M_ZaiYosoShikibetsu ID.
' Inserts use the base bulk-copy routine and updates the base update, and the two deletes mirror
' the first two selects.
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports System.Data.SqlClient

<ClassVersionAttribute("11.0.1")>
Public Class ZaiGokeiKamokuDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

    ''' <summary>
    ''' Returns the name of the typed DataSet class that GetZaiGokeiKamokuSet instantiates.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            Return "ZaiGokeiKamokuData"
        End Get
    End Property

    ''' <summary>
    ''' Interface select returning every row for the pair, all GokeiNaibuID and YosoKbn values
    ''' included.
    ''' </summary>
    Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet Implements ZaiDacInterface.SelectInfo

        Dim pc As ParameterCollection = New ParameterCollection()
        Dim sql As String = ""

        sql &= "SELECT * "
        sql &= "FROM M_ZaiGokeiKamoku "
        sql &= "where JimushoID = @JimushoID "
        sql &= "AND "
        sql &= "NaibuID = @NaibuID "
        sql &= "ORDER BY "
        sql &= "JimushoID, "
        sql &= "NaibuID"

        pc.Add("@JimushoID", JimushoID)
        pc.Add("@NaibuID", NaibuID)

        If con Is Nothing Then
            Return ExecSelect(sql, pc, AddressOf GetZaiGokeiKamokuSet, DataVersion)
        Else
            Return ExecSelect(con, trans, sql, pc, AddressOf GetZaiGokeiKamokuSet, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' Overload that narrows the interface select to one GokeiNaibuID; the extra Integer comes
    ''' before the optional connection, so positional calls must supply it there.
    ''' </summary>
    Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal GokeiNaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet

        Dim pc As ParameterCollection = New ParameterCollection()
        Dim sql As String = ""

        sql &= "SELECT * "
        sql &= "FROM M_ZaiGokeiKamoku "
        sql &= "where JimushoID = @JimushoID "
        sql &= "AND "
        sql &= "NaibuID = @NaibuID "
        sql &= "AND "
        sql &= "GokeiNaibuID = @GokeiNaibuID "
        sql &= "ORDER BY "
        sql &= "JimushoID, "
        sql &= "NaibuID, "
        sql &= "GokeiNaibuID"

        pc.Add("@JimushoID", JimushoID)
        pc.Add("@NaibuID", NaibuID)
        pc.Add("@GokeiNaibuID", GokeiNaibuID)

        ' As in every method here, a supplied connection selects the helper overload that also
        ' takes the caller's transaction; otherwise the helper works without them.
        If con Is Nothing Then
            Return ExecSelect(sql, pc, AddressOf GetZaiGokeiKamokuSet, DataVersion)
        Else
            Return ExecSelect(con, trans, sql, pc, AddressOf GetZaiGokeiKamokuSet, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' Exact YosoKbn match. SelectInfoByYosoKbn treats the same argument as a prefix instead.
    ''' </summary>
    Public Function SelectInfoFwIdx1(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal YosoKbn As String, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet

        Dim pc As ParameterCollection = New ParameterCollection()
        Dim sql As String = ""

        sql &= "SELECT * "
        sql &= "FROM M_ZaiGokeiKamoku "
        sql &= "where JimushoID = @JimushoID "
        sql &= "AND "
        sql &= "NaibuID = @NaibuID "
        sql &= "AND "
        sql &= "YosoKbn = @YosoKbn "
        sql &= "ORDER BY "
        sql &= "JimushoID, "
        sql &= "NaibuID, "
        sql &= "YosoKbn"

        pc.Add("@JimushoID", JimushoID)
        pc.Add("@NaibuID", NaibuID)
        pc.Add("@YosoKbn", YosoKbn)

        If con Is Nothing Then
            Return ExecSelect(sql, pc, AddressOf GetZaiGokeiKamokuSet, DataVersion)
        Else
            Return ExecSelect(con, trans, sql, pc, AddressOf GetZaiGokeiKamokuSet, DataVersion)
        End If

    End Function

    Public Function SelectInfoByYosoKbn(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal YosoKbn As String, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet

        Dim pc As ParameterCollection = New ParameterCollection()
        Dim sql As String = ""

        sql &= "SELECT * "
        sql &= "FROM M_ZaiGokeiKamoku "
        sql &= "where JimushoID = @JimushoID "
        sql &= "AND "
        sql &= "NaibuID = @NaibuID "
        sql &= "AND "
        ' The trailing % makes YosoKbn a prefix, so '01' matches '01' and '0102' but not '101'.
        ' Any % or _ inside the argument also acts as a LIKE wildcard.
        sql &= "YosoKbn LIKE @YosoKbn + '%' "
        sql &= "ORDER BY "
        sql &= "JimushoID, "
        sql &= "NaibuID, "
        sql &= "YosoKbn"

        pc.Add("@JimushoID", JimushoID)
        pc.Add("@NaibuID", NaibuID)
        ' Nothing becomes an empty string, giving the pattern '%', which matches every row of the
        ' pair whose YosoKbn is not NULL.
        pc.Add("@YosoKbn", If(YosoKbn, ""))

        If con Is Nothing Then
            Return ExecSelect(sql, pc, AddressOf GetZaiGokeiKamokuSet, DataVersion)
        Else
            Return ExecSelect(con, trans, sql, pc, AddressOf GetZaiGokeiKamokuSet, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' 要素分解識別IDから集計科目を取得する
    ''' </summary>
    ''' <param name="jimushoID"></param>
    ''' <param name="naibuID"></param>
    ''' <param name="yosoShikibetsuID"></param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <param name="dataVersion"></param>
    ''' <returns></returns>
    Public Function SelectInfoByYosoShikibetsuID(ByVal jimushoID As String, ByVal naibuID As Integer, ByVal yosoShikibetsuID As String, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0) As DataSet

        ' Returns the M_ZaiGokeiKamoku rows of the pair whose YosoKbn begins with the YosoKbn of
        ' an M_ZaiYosoShikibetsu row that has KamokuKbn '1' and the given ID. The join compares
        ' JimushoID only, and Y rows are not filtered by NaibuID. Because the WHERE clause tests G
        ' columns, Y rows with no matching G row drop out, as with an inner join.
        Dim pc As New ParameterCollection()

        pc.Add("@JimushoID", jimushoID)
        pc.Add("@NaibuID", naibuID)
        pc.Add("@YosoShikibetsuID", yosoShikibetsuID)

        ' SQL文の作成
        Dim sql As String = "SELECT G.* " _
                          & " FROM M_ZaiYosoShikibetsu AS Y " _
                          & " LEFT JOIN M_ZaiGokeiKamoku AS G " _
                          & "   ON Y.JimushoID = G.JimushoID" _
                          & " WHERE G.JimushoID = @JimushoID" _
                          & "   AND G.NaibuID = @NaibuID" _
                          & "   AND Y.KamokuKbn = '1'" _
                          & "   AND Y.YosoShikibetsuID = @YosoShikibetsuID" _
                          & "   AND G.YosoKbn LIKE Y.YosoKbn + '%'" _
                          & " ORDER BY Y.JimushoID, Y.KamokuKbn, Y.YosoShikibetsuID, Y.YosoKbn"

        ' A G row whose YosoKbn starts with the YosoKbn of two matching Y rows comes back once for
        ' each of them.
        If con Is Nothing Then
            Return ExecSelect(sql, pc, AddressOf GetZaiGokeiKamokuSet, dataVersion)
        Else
            Return ExecSelect(con, trans, sql, pc, AddressOf GetZaiGokeiKamokuSet, dataVersion)
        End If

    End Function

    ''' <summary>
    ''' Factory handed to ExecSelect by delegate; CaseSensitive makes string comparisons inside the
    ''' returned set distinguish case.
    ''' </summary>
    Private Function GetZaiGokeiKamokuSet() As DataSet

        Dim ds As New ZaiGokeiKamokuData()
        ds.CaseSensitive = True

        Return ds

    End Function


    ''' <summary>
    ''' Inserts are delegated to InsertInfoBulkCopy, not the base InsertInfo, with the same
    ''' arguments; the result is whatever that routine reports.
    ''' </summary>
    Public Overrides Overloads Function InsertInfo(ByVal ds As DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo
        Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)
    End Function

    ''' <summary>
    ''' Updates defer to the base class unchanged.
    ''' </summary>
    Public Overrides Overloads Function UpdateInfo(ByVal ds As DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function

    ''' <summary>
    ''' Removes every row for the pair, all GokeiNaibuID values included.
    ''' </summary>
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo

        Dim pc As ParameterCollection = New ParameterCollection()
        Dim sql As String = ""

        sql &= "DELETE FROM M_ZaiGokeiKamoku "
        sql &= "WHERE (JimushoID = @JimushoID) "
        sql &= "AND "
        sql &= "(NaibuID = @NaibuID)"

        pc.Add("@JimushoID", JimushoID)
        pc.Add("@NaibuID", NaibuID)

        If con Is Nothing Then
            Return ExecDelete(sql, pc, DataVersion)
        Else
            Return ExecDelete(con, trans, sql, pc, DataVersion)
        End If

    End Function


    ''' <summary>
    ''' Removes only the rows of one GokeiNaibuID within the pair, leaving the pair's other rows in
    ''' place.
    ''' </summary>
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal GokeiNaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer

        Dim pc As ParameterCollection = New ParameterCollection()
        Dim sql As String = ""

        sql &= "DELETE FROM M_ZaiGokeiKamoku "
        sql &= "WHERE (JimushoID = @JimushoID) "
        sql &= "AND "
        sql &= "(NaibuID = @NaibuID)"
        sql &= "AND "
        sql &= "(GokeiNaibuID = @GokeiNaibuID)"

        pc.Add("@JimushoID", JimushoID)
        pc.Add("@NaibuID", NaibuID)
        pc.Add("@GokeiNaibuID", GokeiNaibuID)

        ' A supplied connection runs the delete through the helper overload that also takes the
        ' caller's transaction, which is left open for the caller.
        If con Is Nothing Then
            Return ExecDelete(sql, pc, DataVersion)
        Else
            Return ExecDelete(con, trans, sql, pc, DataVersion)
        End If

    End Function


End Class
