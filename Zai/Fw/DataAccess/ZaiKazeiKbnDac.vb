' Reads, writes and deletes rows of M_ZaiKazeiKbn, keyed by office (JimushoID) and internal ID
' (NaibuID), with KazeiKbn as an optional third key. Reads and deletes build parameterised SQL,
' bind the keys and pass them to ExecSelect or ExecDelete. The overload depends on whether a
' connection was supplied, so the work can run in the caller's transaction. Selects fill a fresh
' case-sensitive ZaiKazeiKbnData built by GetZaiKazeiKbnSet, and inserts and updates are handed to
' the base class.
Option Explicit On
Option Strict On

Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data


#Region " ZaiKazeiKbnDac "

''' <summary>
''' ZaiKazeiKbnDac
''' </summary>
<ClassVersionAttribute("11.0.0")> Public Class ZaiKazeiKbnDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

#Region " Sub New "
#End Region

#Region " TypeDataSetId "

    ''' <summary>
    ''' TypeDataSetId
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            ' This literal names the same typed DataSet class that GetZaiKazeiKbnSet creates, so
            ' both must change together.
            TypeDataSetId = "ZaiKazeiKbnData"
        End Get
    End Property

#End Region 'TypeDataSetId

#Region " SelectInfo "

    ''' <summary>
    ''' SelectInfo
    ''' </summary>
    ''' <param name="JimushoID">事務所ID(Key)</param>
    ''' <param name="NaibuID">内部ID(Key)</param>
    Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer _
                                , Optional ByVal con As SqlConnection = Nothing _
                                , Optional ByVal trans As SqlTransaction = Nothing _
                                , Optional ByVal DataVersion As Integer = 0) As DataSet Implements ZaiDacInterface.SelectInfo
        ' Both keys are bound and used in the WHERE clause, so the result holds every KazeiKbn row
        ' for that office and internal ID.
        Dim paramList As New ParameterCollection()
        Dim sb As String = ""
        sb &= "SELECT * "
        sb &= "FROM M_ZaiKazeiKbn "
        sb &= "where JimushoID = @JimushoID "
        sb &= "AND "
        sb &= "NaibuID = @NaibuID "
        sb &= "ORDER BY "
        sb &= "JimushoID, "
        sb &= "NaibuID"

        paramList.Add("@JimushoID", JimushoID)
        paramList.Add("@NaibuID", NaibuID)
        ' The connectionless overload runs when con is Nothing. Otherwise con and trans are passed
        ' through as given so the read can take part in the caller's transaction.
        If (con Is Nothing) Then
            SelectInfo = ExecSelect(sb, paramList, AddressOf GetZaiKazeiKbnSet, DataVersion)
        Else
            SelectInfo = ExecSelect(con, trans, sb, paramList, AddressOf GetZaiKazeiKbnSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' SelectInfo
    ''' </summary>
    ''' <param name="JimushoID">事務所ID(Key)</param>
    ''' <param name="NaibuID">内部ID(Key)</param>
    ''' <param name="KazeiKbn">課税区分(Key)</param>
    Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal KazeiKbn As Integer _
                                , Optional ByVal con As SqlConnection = Nothing _
                                , Optional ByVal trans As SqlTransaction = Nothing _
                                , Optional ByVal DataVersion As Integer = 0) As DataSet
        ' Adds KazeiKbn to the two keys, so only that one tax-classification row set for the
        ' internal ID is read.
        Dim paramList As New ParameterCollection()
        Dim sb As String = ""
        sb &= "SELECT * "
        sb &= "FROM M_ZaiKazeiKbn "
        sb &= "where JimushoID = @JimushoID "
        sb &= "AND "
        sb &= "NaibuID = @NaibuID "
        sb &= "AND "
        sb &= "KazeiKbn = @KazeiKbn "
        sb &= "ORDER BY "
        sb &= "JimushoID, "
        sb &= "NaibuID, "
        sb &= "KazeiKbn"

        paramList.Add("@JimushoID", JimushoID)
        paramList.Add("@NaibuID", NaibuID)
        paramList.Add("@KazeiKbn", KazeiKbn)
        If (con Is Nothing) Then
            SelectInfo = ExecSelect(sb, paramList, AddressOf GetZaiKazeiKbnSet, DataVersion)
        Else
            SelectInfo = ExecSelect(con, trans, sb, paramList, AddressOf GetZaiKazeiKbnSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' GetZaiKazeiKbnSet
    ''' </summary>
    ''' <returns>DataSet</returns>
    Private Function GetZaiKazeiKbnSet() As DataSet
        ' A new typed set per call keeps separate reads from sharing tables. CaseSensitive affects
        ' in-memory filtering and constraints only, not how the database compares strings.
        Dim ds As New ZaiKazeiKbnData()

        ' 大文字小文字区別(true大,false小)
        ds.CaseSensitive = True

        GetZaiKazeiKbnSet = ds

    End Function 'GetZaiKazeiKbnSet

#End Region 'SelectInfo

#Region " InsertInfo "

    ''' <summary>
    ''' InsertInfo
    ''' </summary>
    ''' <param name="ds">更新対象データセット</param>
    Public Overrides Function InsertInfo(ByVal ds As DataSet _
                                    , Optional ByVal con As SqlConnection = Nothing _
                                    , Optional ByVal trans As SqlTransaction = Nothing _
                                    , Optional ByVal DataVersion As Integer = 0 _
                                    , Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo

        ' Uses the base bulk-copy insert and returns the base result unchanged.
        Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)


    End Function 'InsertInfo

#End Region 'InsertInfo

#Region " UpdateInfo "

    ''' <summary>
    ''' UpdateInfo
    ''' </summary>
    ''' <param name="ds">更新対象データセット</param>
    Public Overrides Function UpdateInfo(ByVal ds As DataSet _
                                    , Optional ByVal con As SqlConnection = Nothing _
                                    , Optional ByVal trans As SqlTransaction = Nothing _
                                    , Optional ByVal DataVersion As Integer = 0 _
                                    , Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo

        ' Straight delegation to the base update, with every optional argument forwarded.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)

    End Function 'UpdateInfo

#End Region 'UpdateInfo

#Region " DeleteInfo "

    ''' <summary>
    ''' DeleteInfo
    ''' </summary>
    ''' <param name="JimushoID">事務所ID(Key)</param>
    ''' <param name="NaibuID">内部ID(Key)</param>
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer _
                                , Optional ByVal con As SqlConnection = Nothing _
                                , Optional ByVal trans As SqlTransaction = Nothing _
                                , Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo
        ' Deletes every KazeiKbn row under this office and internal ID, since KazeiKbn is not in
        ' the filter.
        Dim paramList As New ParameterCollection()
        Dim sb As String = ""

        sb &= "DELETE FROM M_ZaiKazeiKbn "
        sb &= "WHERE (JimushoID = @JimushoID) "
        sb &= "AND "
        sb &= "(NaibuID = @NaibuID)"

        paramList.Add("@JimushoID", JimushoID)
        paramList.Add("@NaibuID", NaibuID)
        If (con Is Nothing) Then
            DeleteInfo = ExecDelete(sb, paramList, DataVersion)
        Else
            DeleteInfo = ExecDelete(con, trans, sb, paramList, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' DeleteInfo
    ''' </summary>
    ''' <param name="JimushoID">事務所ID(Key)</param>
    ''' <param name="NaibuID">内部ID(Key)</param>
    ''' <param name="KazeiKbn">課税区分(Key)</param>
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal KazeiKbn As Integer _
                                , Optional ByVal con As SqlConnection = Nothing _
                                , Optional ByVal trans As SqlTransaction = Nothing _
                                , Optional ByVal DataVersion As Integer = 0) As Integer
        ' Narrows the delete to one KazeiKbn. The closing parenthesis before AND keeps the SQL
        ' valid even without a separating space.
        Dim paramList As New ParameterCollection()
        Dim sb As String = ""

        sb &= "DELETE FROM M_ZaiKazeiKbn "
        sb &= "WHERE (JimushoID = @JimushoID) "
        sb &= "AND "
        sb &= "(NaibuID = @NaibuID)"
        sb &= "AND "
        sb &= "(KazeiKbn = @KazeiKbn)"

        paramList.Add("@JimushoID", JimushoID)
        paramList.Add("@NaibuID", NaibuID)
        paramList.Add("@KazeiKbn", KazeiKbn)
        ' The delete runs on the caller's connection and transaction only when con is given, the
        ' same split as in the selects.
        If (con Is Nothing) Then
            DeleteInfo = ExecDelete(sb, paramList, DataVersion)
        Else
            DeleteInfo = ExecDelete(con, trans, sb, paramList, DataVersion)
        End If

    End Function

#End Region 'DeleteInfo

End Class 'ZaiKazeiKbnDac

#End Region 'ZaiKazeiKbnDac
