' Reads and deletes rows of M_ZaiGokeiUchiwake for an office and NaibuID, either across the whole
' NaibuID or for one ChohyoNumber and UchiwakeNumber pair, and hands inserts and updates to
' ZaiDacBase. Each select or delete builds parameterized SQL and calls ExecSelect or ExecDelete.
' When the caller passes a connection and transaction, those are used, so several calls can share
' one transaction. Selects pass GetZaiGokeiUchiwakeSet as the factory for the typed DataSet that
' ExecSelect fills. The narrower overloads sit outside ZaiDacInterface and are reachable only
' through this class.
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports System.Data.SqlClient

''' <summary>
''' Breakdowns of total accounts per office and NaibuID, keyed further by ChohyoNumber and
''' UchiwakeNumber.
''' </summary>
<ClassVersionAttribute("11.0.0")>
Public Class ZaiGokeiUchiwakeDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

    ''' <summary>
    ''' Equals the name of the typed DataSet class that GetZaiGokeiUchiwakeSet creates.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            Return "ZaiGokeiUchiwakeData"
        End Get
    End Property

    ''' <summary>
    ''' Both ORDER BY keys are fixed by the WHERE clause, so the order among returned rows is
    ''' not determined.
    ''' </summary>
    Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet Implements ZaiDacInterface.SelectInfo

        Dim pc As ParameterCollection = New ParameterCollection()
        Dim sql As String = ""

        sql &= "SELECT * "
        sql &= "FROM M_ZaiGokeiUchiwake "
        sql &= "where JimushoID = @JimushoID "
        sql &= "AND "
        sql &= "NaibuID = @NaibuID "
        sql &= "ORDER BY "
        sql &= "JimushoID, "
        sql &= "NaibuID"

        ' Both values go out as parameters whose names match the placeholders in the WHERE clause.
        pc.Add("@JimushoID", JimushoID)
        pc.Add("@NaibuID", NaibuID)

        ' Without a connection, the overload that takes none runs. Otherwise the caller's con and
        ' trans are used, and trans may be Nothing.
        If con Is Nothing Then
            Return ExecSelect(sql, pc, AddressOf GetZaiGokeiUchiwakeSet, DataVersion)
        Else
            Return ExecSelect(con, trans, sql, pc, AddressOf GetZaiGokeiUchiwakeSet, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' Narrows to one ChohyoNumber and UchiwakeNumber. Every ORDER BY key is fixed by the WHERE
    ''' clause.
    ''' </summary>
    Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal ChohyoNumber As Integer, ByVal UchiwakeNumber As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet

        Dim pc As ParameterCollection = New ParameterCollection()
        Dim sql As String = ""

        sql &= "SELECT * "
        sql &= "FROM M_ZaiGokeiUchiwake "
        sql &= "where JimushoID = @JimushoID "
        sql &= "AND "
        sql &= "NaibuID = @NaibuID "
        sql &= "AND "
        sql &= "ChohyoNumber = @ChohyoNumber "
        sql &= "AND "
        sql &= "UchiwakeNumber = @UchiwakeNumber "
        sql &= "ORDER BY "
        sql &= "JimushoID, "
        sql &= "NaibuID, "
        sql &= "ChohyoNumber, "
        sql &= "UchiwakeNumber"

        ' All four keys are bound by name. A row must match every one, so at most the rows of one
        ' ChohyoNumber and UchiwakeNumber pair return.
        pc.Add("@JimushoID", JimushoID)
        pc.Add("@NaibuID", NaibuID)
        pc.Add("@ChohyoNumber", ChohyoNumber)
        pc.Add("@UchiwakeNumber", UchiwakeNumber)

        If con Is Nothing Then
            Return ExecSelect(sql, pc, AddressOf GetZaiGokeiUchiwakeSet, DataVersion)
        Else
            Return ExecSelect(con, trans, sql, pc, AddressOf GetZaiGokeiUchiwakeSet, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' A new, empty ZaiGokeiUchiwakeData is created on every call for ExecSelect to fill.
    ''' </summary>
    Private Function GetZaiGokeiUchiwakeSet() As DataSet

        Dim ds As New ZaiGokeiUchiwakeData()
        ' Makes string comparisons inside the returned DataSet case-sensitive.
        ds.CaseSensitive = True

        Return ds

    End Function


    Public Overrides Overloads Function InsertInfo(ByVal ds As DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo
        ' Inserts go through InsertInfoBulkCopy, as in the other total-account Dacs.
        Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)
    End Function

    ''' <summary>
    ''' Updates are left entirely to the base UpdateInfo, with every argument passed on unchanged.
    ''' </summary>
    Public Overrides Overloads Function UpdateInfo(ByVal ds As DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function

    ''' <summary>
    ''' Removes every breakdown of the office and NaibuID, across all ChohyoNumber and
    ''' UchiwakeNumber values.
    ''' </summary>
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo

        Dim pc As ParameterCollection = New ParameterCollection()
        Dim sql As String = ""

        ' The parentheses only group the tests. Both must hold for a row to be deleted.
        sql &= "DELETE FROM M_ZaiGokeiUchiwake "
        sql &= "WHERE (JimushoID = @JimushoID) "
        sql &= "AND "
        sql &= "(NaibuID = @NaibuID)"

        pc.Add("@JimushoID", JimushoID)
        pc.Add("@NaibuID", NaibuID)

        ' The value that ExecDelete returns goes straight back to the caller.
        If con Is Nothing Then
            Return ExecDelete(sql, pc, DataVersion)
        Else
            Return ExecDelete(con, trans, sql, pc, DataVersion)
        End If

    End Function


    ''' <summary>
    ''' Removes only the rows of one ChohyoNumber and UchiwakeNumber.
    ''' </summary>
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal ChohyoNumber As Integer, ByVal UchiwakeNumber As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer

        Dim pc As ParameterCollection = New ParameterCollection()
        Dim sql As String = ""

        sql &= "DELETE FROM M_ZaiGokeiUchiwake "
        sql &= "WHERE (JimushoID = @JimushoID) "
        sql &= "AND "
        ' No space follows the closing parenthesis, so the text reads ")AND (". The parentheses
        ' still separate the tokens, so SQL Server parses the conditions as intended.
        sql &= "(NaibuID = @NaibuID)"
        sql &= "AND "
        sql &= "(ChohyoNumber = @ChohyoNumber)"
        sql &= "AND "
        sql &= "(UchiwakeNumber = @UchiwakeNumber)"

        ' Each name matches one placeholder in the WHERE clause, and all four must match for a row
        ' to be removed.
        pc.Add("@JimushoID", JimushoID)
        pc.Add("@NaibuID", NaibuID)
        pc.Add("@ChohyoNumber", ChohyoNumber)
        pc.Add("@UchiwakeNumber", UchiwakeNumber)

        ' Uses the caller's connection and transaction when given, so this delete can share a
        ' transaction with related inserts.
        If con Is Nothing Then
            Return ExecDelete(sql, pc, DataVersion)
        Else
            Return ExecDelete(con, trans, sql, pc, DataVersion)
        End If

    End Function


End Class
