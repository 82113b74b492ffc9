' Reads, writes and deletes rows of M_ZaiKazeiKbnSettei for an office (JimushoID), either for the
' whole office or for one exact combination of the four search columns SearchKariYoso1,
' SearchKariShikibetsuKbn1, SearchKashiYoso1 and SearchKashiShikibetsuKbn1. Each query binds its
' values by @ name and runs through ExecSelect or ExecDelete, on the caller's connection and
' transaction when one is given. Selects fill a case-sensitive ZaiKazeiKbnSetteiData from
' GetZaiKazeiKbnSetteiSet. Inserts use MyBase.InsertInfo and updates MyBase.UpdateInfo.
Option Explicit On
Option Strict On

Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data

#Region " ZaiKazeiKbnSetteiDac "

''' <summary>
''' ZaiKazeiKbnSetteiDac
''' </summary>
''' <remarks>
'''   Sub New
'''   TypeDataSetId
'''   SelectInfo
'''   InsertInfo
'''   UpdateInfo
'''   DeleteInfo
''' </remarks>
Public Class ZaiKazeiKbnSetteiDac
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
            ' This literal names the typed DataSet class that GetZaiKazeiKbnSetteiSet creates, so
            ' a rename must touch both.
            TypeDataSetId = "ZaiKazeiKbnSetteiData"
        End Get
    End Property

#End Region 'TypeDataSetId

#Region " SelectInfo "

    ''' <summary>
    ''' SelectInfo
    ''' </summary>
    Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer _
                                , Optional ByVal con As SqlConnection = Nothing _
                                , Optional ByVal trans As SqlTransaction = Nothing _
                                , Optional ByVal DataVersion As Integer = 0) As DataSet Implements ZaiDacInterface.SelectInfo
        ' The WHERE clause tests only JimushoID, so every setting row of the office is returned.
        ' Ordering by the constant JimushoID leaves the order among those rows unspecified by the
        ' query.
        Dim paramList As New ParameterCollection()
        Dim sb As String = ""
        sb &= "SELECT * "
        sb &= "FROM M_ZaiKazeiKbnSettei "
        sb &= "where JimushoID = @JimushoID "
        sb &= "ORDER BY "
        sb &= "JimushoID"

        ' Only @JimushoID appears in the SQL text, so the NaibuID value does not affect which rows
        ' come back.
        paramList.Add("@JimushoID", JimushoID)
        paramList.Add("@NaibuID", NaibuID)
        If (con Is Nothing) Then
            SelectInfo = ExecSelect(sb, paramList, AddressOf GetZaiKazeiKbnSetteiSet, DataVersion)
        Else
            SelectInfo = ExecSelect(con, trans, sb, paramList, AddressOf GetZaiKazeiKbnSetteiSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' SelectInfo
    ''' </summary>
    Public Function SelectInfo(ByVal JimushoID As String, _
                                ByVal SearchKariYoso1 As String, _
                                ByVal SearchKariShikibetsuKbn1 As String, _
                                ByVal SearchKashiYoso1 As String, _
                                ByVal SearchKashiShikibetsuKbn1 As String _
                                , Optional ByVal con As SqlConnection = Nothing _
                                , Optional ByVal trans As SqlTransaction = Nothing _
                                , Optional ByVal DataVersion As Integer = 0) As DataSet
        ' All four search columns must equal their arguments; a row whose column is NULL never
        ' satisfies "=". For example, to read one row the caller must pass all four values exactly
        ' as stored, apart from what the database collation treats as equal.
        Dim paramList As New ParameterCollection()
        Dim sb As String = ""
        sb &= "SELECT * "
        sb &= "FROM M_ZaiKazeiKbnSettei "
        sb &= "where JimushoID = @JimushoID "
        sb &= "AND "
        sb &= "SearchKariYoso1 = @SearchKariYoso1 "
        sb &= "AND "
        sb &= "SearchKariShikibetsuKbn1 = @SearchKariShikibetsuKbn1 "
        sb &= "AND "
        sb &= "SearchKashiYoso1 = @SearchKashiYoso1 "
        sb &= "AND "
        sb &= "SearchKashiShikibetsuKbn1 = @SearchKashiShikibetsuKbn1 "
        sb &= "ORDER BY "
        sb &= "JimushoID, "
        sb &= "SearchKariYoso1, "
        sb &= "SearchKariShikibetsuKbn1, "
        sb &= "SearchKashiYoso1, "
        sb &= "SearchKashiShikibetsuKbn1"

        ' Each value is bound under its @ name, so the order of these Add calls need not follow
        ' the order of the columns in the SQL.
        paramList.Add("@JimushoID", JimushoID)
        paramList.Add("@SearchKariShikibetsuKbn1", SearchKariShikibetsuKbn1)
        paramList.Add("@SearchKariYoso1", SearchKariYoso1)
        paramList.Add("@SearchKashiShikibetsuKbn1", SearchKashiShikibetsuKbn1)
        paramList.Add("@SearchKashiYoso1", SearchKashiYoso1)
        If (con Is Nothing) Then
            SelectInfo = ExecSelect(sb, paramList, AddressOf GetZaiKazeiKbnSetteiSet, DataVersion)
        Else
            SelectInfo = ExecSelect(con, trans, sb, paramList, AddressOf GetZaiKazeiKbnSetteiSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' GetZaiKazeiKbnSetteiSet
    ''' </summary>
    ''' <returns>DataSet</returns>
    Private Function GetZaiKazeiKbnSetteiSet() As DataSet
        ' A new instance per call. CaseSensitive affects only in-memory comparisons on the
        ' returned set, while the WHERE equality follows the database collation.
        Dim ds As New ZaiKazeiKbnSetteiData()

        ' 大文字小文字区別(true大,false小)
        ds.CaseSensitive = True

        GetZaiKazeiKbnSetteiSet = ds

    End Function 'GetZaiKazeiKbnSetteiSet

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

        ' Uses the base InsertInfo rather than InsertInfoBulkCopy and returns its result
        ' unchanged.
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

        ' Delegates to the base update and passes every optional argument on.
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
        ' The filter is the office alone, so this removes all setting rows of the office; NaibuID
        ' takes no part in the delete.
        Dim paramList As New ParameterCollection()
        Dim sb As String = ""
        sb &= "DELETE FROM M_ZaiKazeiKbnSettei "
        sb &= "WHERE (JimushoID = @JimushoID) "

        paramList.Add("@JimushoID", JimushoID)
        If (con Is Nothing) Then
            DeleteInfo = ExecDelete(sb, paramList, DataVersion)
        Else
            DeleteInfo = ExecDelete(con, trans, sb, paramList, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' DeleteInfo
    ''' </summary>
    Public Function DeleteInfo(ByVal JimushoID As String, _
                                ByVal SearchKariYoso1 As String, _
                                ByVal SearchKariShikibetsuKbn1 As String, _
                                ByVal SearchKashiYoso1 As String, _
                                ByVal SearchKashiShikibetsuKbn1 As String _
                                , Optional ByVal con As SqlConnection = Nothing _
                                , Optional ByVal trans As SqlTransaction = Nothing _
                                , Optional ByVal DataVersion As Integer = 0) As Integer
        ' Deletes only rows matching all four search values within the office. A closing
        ' parenthesis before AND keeps the SQL valid without a space.
        Dim paramList As New ParameterCollection()
        Dim sb As String = ""
        sb &= "DELETE FROM M_ZaiKazeiKbnSettei "
        sb &= "WHERE (JimushoID = @JimushoID) "
        sb &= "AND "
        sb &= "(SearchKariYoso1 = @SearchKariYoso1)"
        sb &= "AND "
        sb &= "(SearchKariShikibetsuKbn1 = @SearchKariShikibetsuKbn1)"
        sb &= "AND "
        sb &= "(SearchKashiYoso1 = @SearchKashiYoso1)"
        sb &= "AND "
        sb &= "(SearchKashiShikibetsuKbn1 = @SearchKashiShikibetsuKbn1)"

        ' These are bound by name in a different order from the SQL text, which is harmless
        ' because each placeholder is matched by its @ name.
        paramList.Add("@JimushoID", JimushoID)
        paramList.Add("@SearchKariShikibetsuKbn1", SearchKariShikibetsuKbn1)
        paramList.Add("@SearchKariYoso1", SearchKariYoso1)
        paramList.Add("@SearchKashiShikibetsuKbn1", SearchKashiShikibetsuKbn1)
        paramList.Add("@SearchKashiYoso1", SearchKashiYoso1)
        ' The caller's con and trans are used when con is given, so this delete can be part of the
        ' caller's transaction.
        If (con Is Nothing) Then
            DeleteInfo = ExecDelete(sb, paramList, DataVersion)
        Else
            DeleteInfo = ExecDelete(con, trans, sb, paramList, DataVersion)
        End If

    End Function


#End Region 'DeleteInfo

End Class 'ZaiKazeiKbnSetteiDac

#End Region 'ZaiKazeiKbnSetteiDac
