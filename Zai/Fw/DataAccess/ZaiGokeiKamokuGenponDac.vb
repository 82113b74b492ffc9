' Reads and deletes rows of M_ZaiGokeiKamokuGenpon with parameterized SQL, and hands inserts,
' updates and the per-KamokuTaikeiNaibuID delete to routines of ZaiDacBase. Each select or delete
' builds its SQL text and a ParameterCollection, then picks the ExecSelect or ExecDelete overload
' by whether a connection was passed. A caller can therefore run several calls in one transaction
' by passing its own con and trans. Selects give ExecSelect the factory
' GetZaiGokeiKamokuGenponSet, which supplies the typed DataSet to fill. The interface forms of
' SelectInfo and DeleteInfo take a NaibuID but never use it.
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.Data.SqlClient

''' <summary>
''' Master templates of total accounts, keyed by office, KamokuTaikeiNaibuID and GokeiNaibuID.
''' It implements ZaiDacGenponInterface rather than ZaiDacInterface.
''' </summary>
Public Class ZaiGokeiKamokuGenponDac
    Inherits ZaiDacBase
    Implements ZaiDacGenponInterface

    ''' <summary>
    ''' Equals the name of the typed DataSet class that GetZaiGokeiKamokuGenponSet creates.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacGenponInterface.TypeDataSetId
        Get
            Return "ZaiGokeiKamokuGenponData"
        End Get
    End Property

    ''' <summary>
    ''' Filters by JimushoID alone, so templates for every KamokuTaikeiNaibuID of the office
    ''' come back.
    ''' </summary>
    Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet Implements ZaiDacGenponInterface.SelectInfo

        Dim pc As ParameterCollection = New ParameterCollection()
        Dim sql As String = ""

        sql &= "SELECT * "
        sql &= "FROM  M_ZaiGokeiKamokuGenpon "
        sql &= "where JimushoID = @JimushoID "
        ' JimushoID is already fixed by the WHERE clause, so this ORDER BY leaves the order among
        ' the returned rows undetermined.
        sql &= "ORDER BY "
        sql &= "JimushoID"

        ' Only @JimushoID is added, so the NaibuID argument has no effect on the query.
        pc.Add("@JimushoID", JimushoID)

        ' With no connection, the overload without con and trans runs. Otherwise the caller's con
        ' and trans are passed on, and trans may still be Nothing if the caller gave only a
        ' connection.
        If con Is Nothing Then
            ' AddressOf passes the factory as a delegate, so ExecSelect decides when to create the
            ' DataSet. DataVersion is passed on unchanged.
            Return ExecSelect(sql, pc, AddressOf GetZaiGokeiKamokuGenponSet, DataVersion)
        Else
            Return ExecSelect(con, trans, sql, pc, AddressOf GetZaiGokeiKamokuGenponSet, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' Narrows to one GokeiNaibuID within one KamokuTaikeiNaibuID. All ORDER BY keys are fixed
    ''' by the WHERE clause.
    ''' </summary>
    Public Function SelectInfo(ByVal JimushoID As String, ByVal KamokuTaikeiNaibuID As Integer, ByVal GokeiNaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet

        Dim pc As ParameterCollection = New ParameterCollection()
        Dim sql As String = ""

        sql &= "SELECT * "
        sql &= "FROM  M_ZaiGokeiKamokuGenpon "
        sql &= "where JimushoID = @JimushoID "
        sql &= "AND "
        sql &= "KamokuTaikeiNaibuID = @KamokuTaikeiNaibuID "
        sql &= "AND "
        sql &= "GokeiNaibuID = @GokeiNaibuID "
        sql &= "ORDER BY "
        sql &= "JimushoID, "
        sql &= "KamokuTaikeiNaibuID, "
        sql &= "GokeiNaibuID"

        ' Each name added here must match a placeholder in the SQL text. The values travel as
        ' parameters and are never spliced into the statement.
        pc.Add("@JimushoID", JimushoID)
        pc.Add("@KamokuTaikeiNaibuID", KamokuTaikeiNaibuID)
        pc.Add("@GokeiNaibuID", GokeiNaibuID)

        If con Is Nothing Then
            Return ExecSelect(sql, pc, AddressOf GetZaiGokeiKamokuGenponSet, DataVersion)
        Else
            Return ExecSelect(con, trans, sql, pc, AddressOf GetZaiGokeiKamokuGenponSet, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' Builds a new, empty typed DataSet on every call, so results of separate selects never share
    ''' one instance.
    ''' </summary>
    Private Function GetZaiGokeiKamokuGenponSet() As DataSet

        Dim ds As New ZaiGokeiKamokuGenponData()
        ' Makes string comparisons inside the returned DataSet case-sensitive.
        ds.CaseSensitive = True

        Return ds

    End Function


    ''' <summary>
    ''' Inserts use the base bulk-copy routine, with con, trans, DataVersion and UserID passed on
    ''' unchanged.
    ''' </summary>
    Public Overrides Overloads Function InsertInfo(ByVal ds As DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacGenponInterface.InsertInfo
        Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)
    End Function

    ''' <summary>
    ''' Updates are left entirely to the base UpdateInfo.
    ''' </summary>
    Public Overrides Overloads Function UpdateInfo(ByVal ds As DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacGenponInterface.UpdateInfo
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function

    ''' <summary>
    ''' The WHERE clause holds only JimushoID, so every template row of the office is removed.
    ''' </summary>
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacGenponInterface.DeleteInfo

        Dim pc As ParameterCollection = New ParameterCollection()
        Dim sql As String = ""

        sql &= "DELETE FROM M_ZaiGokeiKamokuGenpon "
        sql &= "WHERE (JimushoID = @JimushoID) "

        ' NaibuID is not added, matching the WHERE clause, which names only JimushoID.
        pc.Add("@JimushoID", JimushoID)

        ' The count or status that ExecDelete returns is passed straight back to the caller.
        If con Is Nothing Then
            Return ExecDelete(sql, pc, DataVersion)
        Else
            Return ExecDelete(con, trans, sql, pc, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' Removes one template, identified by KamokuTaikeiNaibuID and GokeiNaibuID.
    ''' </summary>
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, ByVal KamokuTaikeiNaibuID As Integer, ByVal GokeiNaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer

        Dim pc As ParameterCollection = New ParameterCollection()
        Dim sql As String = ""

        ' The parentheses only group each test. The three conditions are joined by AND, so a row
        ' must match all of them to be deleted.
        sql &= "DELETE FROM M_ZaiGokeiKamokuGenpon "
        sql &= "WHERE (JimushoID = @JimushoID) "
        sql &= "AND "
        sql &= "(KamokuTaikeiNaibuID = @KamokuTaikeiNaibuID) "
        sql &= "AND "
        sql &= "(GokeiNaibuID = @GokeiNaibuID)"

        pc.Add("@JimushoID", JimushoID)
        pc.Add("@KamokuTaikeiNaibuID", KamokuTaikeiNaibuID)
        pc.Add("@GokeiNaibuID", GokeiNaibuID)

        If con Is Nothing Then
            Return ExecDelete(sql, pc, DataVersion)
        Else
            Return ExecDelete(con, trans, sql, pc, DataVersion)
        End If

    End Function


    ''' <summary>
    ''' The base routine decides the rows to remove from the office, the KamokuTaikeiNaibuID and the
    ''' table name. Its result is returned unchanged.
    ''' </summary>
    Public Overloads Function GenponDeleteInfo(ByVal JimushoID As String, ByVal KamokuTaikeiNaibuID As Integer,
                                     Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing,
                                     Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacGenponInterface.GenponDeleteInfo

        ' Hands this Dac's table name to the shared base routine, together with the office and
        ' KamokuTaikeiNaibuID.
        Return MyBase.GenponDeleteInfo(JimushoID, KamokuTaikeiNaibuID, "M_ZaiGokeiKamokuGenpon", con, trans, DataVersion)

    End Function

End Class
