' Reads, writes and deletes rows of M_ZaiKazeiKbnGenpon for an office (JimushoID), either for the
' whole office or narrowed by KazeiKbn through SelectInfo2 and DeleteInfo2. Each query binds its
' keys into a ParameterCollection and runs through ExecSelect or ExecDelete, on the caller's
' connection and transaction when one is passed. Selects fill a case-sensitive
' ZaiKazeiKbnGenponData from GetZaiKazeiKbnGenponSet. Inserts use MyBase.InsertInfo rather than
' the bulk-copy path, and updates also go to the base class.
Option Explicit On
Option Strict On

Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data

#Region " ZaiKazeiKbnGenponDac "

''' <summary>
''' ZaiKazeiKbnGenponDac
''' </summary>
''' <remarks>
'''   Sub New
'''   TypeDataSetId
'''   SelectInfo
'''   InsertInfo
'''   UpdateInfo
'''   DeleteInfo
''' </remarks>
Public Class ZaiKazeiKbnGenponDac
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
            ' This literal names the typed DataSet class that GetZaiKazeiKbnGenponSet creates, so
            ' the two must stay in step.
            TypeDataSetId = "ZaiKazeiKbnGenponData"
        End Get
    End Property

#End Region 'TypeDataSetId

#Region " SelectInfo "

    ''' <summary>
    ''' SelectInfo
    ''' </summary>
    ''' <param name="JimushoID">事務所ID(Key)</param>
    Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer _
                                , Optional ByVal con As SqlConnection = Nothing _
                                , Optional ByVal trans As SqlTransaction = Nothing _
                                , Optional ByVal DataVersion As Integer = 0) As DataSet Implements ZaiDacInterface.SelectInfo
        ' Only JimushoID filters the rows and NaibuID is not bound, so all KazeiKbn rows of the
        ' office are returned. The ORDER BY covers only JimushoID, which is constant here, so the
        ' query does not fix the order of the rows among themselves.
        Dim paramList As New ParameterCollection()
        Dim sb As String = ""
        sb &= "SELECT * "
        sb &= "FROM  M_ZaiKazeiKbnGenpon "
        sb &= "where JimushoID = @JimushoID "
        sb &= "ORDER BY "
        sb &= "JimushoID"

        paramList.Add("@JimushoID", JimushoID)
        If (con Is Nothing) Then
            SelectInfo = ExecSelect(sb, paramList, AddressOf GetZaiKazeiKbnGenponSet, DataVersion)
        Else
            SelectInfo = ExecSelect(con, trans, sb, paramList, AddressOf GetZaiKazeiKbnGenponSet, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' SelectInfo2
    ''' </summary>
    ''' <param name="JimushoID">事務所ID(Key)</param>
    ''' <param name="KazeiKbn">課税区分(Key)</param>
    Public Function SelectInfo2(ByVal JimushoID As String, ByVal KazeiKbn As Integer _
                                , Optional ByVal con As SqlConnection = Nothing _
                                , Optional ByVal trans As SqlTransaction = Nothing _
                                , Optional ByVal DataVersion As Integer = 0) As DataSet
        ' Narrows the office read to one KazeiKbn value and sorts by it; this is the variant to
        ' use when a single classification is needed.
        Dim paramList As New ParameterCollection()
        Dim sb As String = ""
        sb &= "SELECT * "
        sb &= "FROM  M_ZaiKazeiKbnGenpon "
        sb &= "where JimushoID = @JimushoID "
        sb &= "AND "
        sb &= "KazeiKbn = @KazeiKbn "
        sb &= "ORDER BY "
        sb &= "JimushoID, "
        sb &= "KazeiKbn"

        paramList.Add("@JimushoID", JimushoID)
        paramList.Add("@KazeiKbn", KazeiKbn)
        If (con Is Nothing) Then
            SelectInfo2 = ExecSelect(sb, paramList, AddressOf GetZaiKazeiKbnGenponSet, DataVersion)
        Else
            SelectInfo2 = ExecSelect(con, trans, sb, paramList, AddressOf GetZaiKazeiKbnGenponSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' GetZaiKazeiKbnGenponSet
    ''' </summary>
    ''' <returns>DataSet</returns>
    Private Function GetZaiKazeiKbnGenponSet() As DataSet
        ' A fresh instance per call. CaseSensitive affects only in-memory comparisons such as
        ' Select and unique constraints, not the SQL filter.
        Dim ds As New ZaiKazeiKbnGenponData()

        ' 大文字小文字区別(true大,false小)
        ds.CaseSensitive = True

        GetZaiKazeiKbnGenponSet = ds

    End Function 'GetZaiKazeiKbnGenponSet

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

        ' Goes through the base InsertInfo, not the InsertInfoBulkCopy used by ZaiKazeiKbnDac, and
        ' returns its result unchanged.
        Return MyBase.InsertInfo(ds, con, trans, DataVersion, UserID)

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

        ' Forwards every argument to the base update and returns its result.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)

    End Function 'UpdateInfo

#End Region 'UpdateInfo

#Region " DeleteInfo "

    ''' <summary>
    ''' DeleteInfo
    ''' </summary>
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer _
                                , Optional ByVal con As SqlConnection = Nothing _
                                , Optional ByVal trans As SqlTransaction = Nothing _
                                , Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo
        ' Deletes all rows of the office regardless of NaibuID, which is not bound; use
        ' DeleteInfo2 to remove a single KazeiKbn.
        Dim paramList As New ParameterCollection()
        Dim sb As String = ""
        sb &= "DELETE FROM M_ZaiKazeiKbnGenpon "
        sb &= "WHERE (JimushoID = @JimushoID) "

        paramList.Add("@JimushoID", JimushoID)
        If (con Is Nothing) Then
            DeleteInfo = ExecDelete(sb, paramList, DataVersion)
        Else
            DeleteInfo = ExecDelete(con, trans, sb, paramList, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' DeleteInfo2
    ''' </summary>
    ''' <param name="JimushoID">事務所ID(Key)</param>
    ''' <param name="KazeiKbn">課税区分(Key)</param>
    Public Function DeleteInfo2(ByVal JimushoID As String, ByVal KazeiKbn As Integer _
                                , Optional ByVal con As SqlConnection = Nothing _
                                , Optional ByVal trans As SqlTransaction = Nothing _
                                , Optional ByVal DataVersion As Integer = 0) As Integer
        ' Removes only the rows of one KazeiKbn within the office; the other classifications of
        ' that office remain.
        Dim paramList As New ParameterCollection()
        Dim sb As String = ""
        sb &= "DELETE FROM M_ZaiKazeiKbnGenpon "
        sb &= "WHERE (JimushoID = @JimushoID) "
        sb &= "AND "
        sb &= "(KazeiKbn = @KazeiKbn )"

        paramList.Add("@JimushoID", JimushoID)
        paramList.Add("@KazeiKbn", KazeiKbn)
        ' Same connection split as the selects: the connectionless overload when con is Nothing,
        ' otherwise con and trans are passed through.
        If (con Is Nothing) Then
            DeleteInfo2 = ExecDelete(sb, paramList, DataVersion)
        Else
            DeleteInfo2 = ExecDelete(con, trans, sb, paramList, DataVersion)
        End If
    End Function

#End Region 'DeleteInfo

End Class 'ZaiKazeiKbnGenponDac

#End Region 'ZaiKazeiKbnGenponDac
