' Reads, writes and deletes rows of M_ZaiKanjoKamokuGenpon for one office (JimushoID) on top of
' the ZaiDacBase helpers. Each select builds a parameterised SQL string and binds its keys into a
' ParameterCollection. It passes both to ExecSelect along with GetZaiKanjoKamokuGenponSet, which
' supplies the case-sensitive typed DataSet to fill; the count query supplies GetData instead and
' returns one table. Reads and deletes pick the ExecSelect or ExecDelete overload by whether a
' connection was passed, so callers that pass con and trans can keep the work inside their own
' transaction. Inserts, updates and the per-system Genpon delete go to the base class.
Option Explicit On
Option Strict Off

Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data

#Region " ZaiKanjoKamokuGenponDac "

''' <summary>
''' ZaiKanjoKamokuGenponDac
''' </summary>
''' <remarks>
''' Sub New
''' TypeDataSetId
''' SelectInfo(key@ x 4)
''' InsertInfo
''' UpdateInfo
''' DeleteInfo
''' GetKamokuGenponCount
''' GenponDeleteInfo
''' </remarks>
Public Class ZaiKanjoKamokuGenponDac
    Inherits ZaiDacBase
    Implements ZaiDacGenponInterface

#Region " Sub New "

#End Region

#Region " TypeDataSetId "

    ''' <summary>
    ''' TypeDataSetId
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacGenponInterface.TypeDataSetId
        Get
            ' This literal names the same typed DataSet class that GetZaiKanjoKamokuGenponSet
            ' creates, so a rename of ZaiKanjoKamokuGenponData has to change both places.
            TypeDataSetId = "ZaiKanjoKamokuGenponData"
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
                                , Optional ByVal DataVersion As Integer = 0) As DataSet Implements ZaiDacGenponInterface.SelectInfo
        ' Only the office key reaches the WHERE clause and NaibuID is never bound, so the result
        ' holds every row of the office across all KamokuTaikeiNaibuID values. For example, office
        ' "001" returns the rows of every subject system it has.
        Dim paramList As New ParameterCollection()
        Dim sb As String = ""
        sb &= "SELECT * "
        sb &= "FROM  M_ZaiKanjoKamokuGenpon "
        sb &= "where JimushoID = @JimushoID "
        ' Rows are grouped by subject system and then ordered by KamokuCodeChar rather than by the
        ' integer KamokuCode that SelectInfoFwKamokuCode filters on.
        sb &= "ORDER BY "
        sb &= "JimushoID,"
        sb &= "KamokuTaikeiNaibuID,"
        sb &= "KamokuCodeChar"

        paramList.Add("@JimushoID", JimushoID)
        ' With no caller connection the connectionless overload is used. Otherwise con and trans
        ' are passed through as given (trans may still be Nothing), so the read can run on the
        ' caller's connection and transaction.
        If (con Is Nothing) Then
            SelectInfo = ExecSelect(sb, paramList, AddressOf GetZaiKanjoKamokuGenponSet, DataVersion)
        Else
            SelectInfo = ExecSelect(con, trans, sb, paramList, AddressOf GetZaiKanjoKamokuGenponSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' SelectInfoKamokuTaikeiNaibuID
    ''' </summary>
    ''' <param name="JimushoID">事務所ID(Key)</param>
    ''' <param name="KamokuTaikeiNaibuID">科目体系内部ID(Key)</param>
    Public Function SelectInfoKamokuTaikeiNaibuID(ByVal JimushoID As String, ByVal KamokuTaikeiNaibuID As Integer _
                                , Optional ByVal con As SqlConnection = Nothing _
                                , Optional ByVal trans As SqlTransaction = Nothing _
                                , Optional ByVal DataVersion As Integer = 0) As DataSet
        ' Adds the subject-system key to the office filter, so only one KamokuTaikeiNaibuID of the
        ' office is read; the sort order is the same as in SelectInfo.
        Dim paramList As New ParameterCollection()
        Dim sb As String = ""
        sb &= "SELECT * "
        sb &= "FROM  M_ZaiKanjoKamokuGenpon "
        sb &= "where JimushoID = @JimushoID "
        sb &= "AND "
        sb &= "KamokuTaikeiNaibuID = @KamokuTaikeiNaibuID "
        sb &= "ORDER BY "
        sb &= "JimushoID, "
        sb &= "KamokuTaikeiNaibuID, "
        sb &= "KamokuCodeChar"

        paramList.Add("@JimushoID", JimushoID)
        paramList.Add("@KamokuTaikeiNaibuID", KamokuTaikeiNaibuID)
        If (con Is Nothing) Then
            SelectInfoKamokuTaikeiNaibuID = ExecSelect(sb, paramList, AddressOf GetZaiKanjoKamokuGenponSet, DataVersion)
        Else
            SelectInfoKamokuTaikeiNaibuID = ExecSelect(con, trans, sb, paramList, AddressOf GetZaiKanjoKamokuGenponSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' SelectInfo
    ''' </summary>
    ''' <param name="JimushoID">事務所ID(Key)</param>
    ''' <param name="KamokuTaikeiNaibuID">科目体系内部ID(Key)</param>
    ''' <param name="KamokuNaibuID">科目内部ID(Key)</param>
    Public Function SelectInfo(ByVal JimushoID As String, ByVal KamokuTaikeiNaibuID As Integer, ByVal KamokuNaibuID As Integer _
                                , Optional ByVal con As SqlConnection = Nothing _
                                , Optional ByVal trans As SqlTransaction = Nothing _
                                , Optional ByVal DataVersion As Integer = 0) As DataSet
        ' Filters on all three keys; the ORDER BY still applies if more than one row matches the
        ' combination.
        Dim paramList As New ParameterCollection()
        Dim sb As String = ""
        sb &= "SELECT * "
        sb &= "FROM  M_ZaiKanjoKamokuGenpon "
        sb &= "where JimushoID = @JimushoID "
        sb &= "AND "
        sb &= "KamokuTaikeiNaibuID = @KamokuTaikeiNaibuID "
        sb &= "AND "
        sb &= "KamokuNaibuID = @KamokuNaibuID "
        sb &= "ORDER BY "
        sb &= "JimushoID, "
        sb &= "KamokuTaikeiNaibuID, "
        sb &= "KamokuCodeChar"

        paramList.Add("@JimushoID", JimushoID)
        paramList.Add("@KamokuTaikeiNaibuID", KamokuTaikeiNaibuID)
        paramList.Add("@KamokuNaibuID", KamokuNaibuID)
        If (con Is Nothing) Then
            SelectInfo = ExecSelect(sb, paramList, AddressOf GetZaiKanjoKamokuGenponSet, DataVersion)
        Else
            SelectInfo = ExecSelect(con, trans, sb, paramList, AddressOf GetZaiKanjoKamokuGenponSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' SelectInfoFwKamokuCode
    ''' </summary>
    ''' <param name="JimushoID">事務所ID(Key)</param>
    ''' <param name="KamokuTaikeiNaibuID">科目体系内部ID(Key)</param>
    ''' <param name="KamokuCode">科目コード(Key)</param>
    Public Function SelectInfoFwKamokuCode(ByVal JimushoID As String, ByVal KamokuTaikeiNaibuID As Integer, ByVal KamokuCode As Integer _
                        , Optional ByVal con As SqlConnection = Nothing _
                        , Optional ByVal trans As SqlTransaction = Nothing _
                        , Optional ByVal DataVersion As Integer = 0) As DataSet
        ' Matches the integer KamokuCode inside one subject system. The ORDER BY leaves out
        ' KamokuTaikeiNaibuID because the filter already fixes it, and sorts by the character
        ' column KamokuCodeChar.
        Dim paramList As New ParameterCollection()
        Dim sb As String = ""
        sb &= "SELECT * "
        sb &= "FROM M_ZaiKanjoKamokuGenpon "
        sb &= "where JimushoID = @JimushoID "
        sb &= "AND "
        sb &= "KamokuTaikeiNaibuID = @KamokuTaikeiNaibuID "
        sb &= "AND "
        sb &= "KamokuCode = @KamokuCode "
        sb &= "ORDER BY "
        sb &= "JimushoID, "
        sb &= "KamokuCodeChar"

        paramList.Add("@JimushoID", JimushoID)
        paramList.Add("@KamokuTaikeiNaibuID", KamokuTaikeiNaibuID)
        paramList.Add("@KamokuCode", KamokuCode)
        If (con Is Nothing) Then
            SelectInfoFwKamokuCode = ExecSelect(sb, paramList, AddressOf GetZaiKanjoKamokuGenponSet, DataVersion)
        Else
            SelectInfoFwKamokuCode = ExecSelect(con, trans, sb, paramList, AddressOf GetZaiKanjoKamokuGenponSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' SelectInfoShiyoKbn
    ''' </summary>
    ''' <param name="JimushoID">事務所ID(Key)</param>
    ''' <param name="KamokuTaikeiNaibuID">科目体系内部ID</param>
    ''' <param name="ShiyoKbn">使用区分</param>
    Public Function SelectInfoShiyoKbn(ByVal JimushoID As String, ByVal KamokuTaikeiNaibuID As Integer, ByVal ShiyoKbn As Integer _
                                , Optional ByVal con As SqlConnection = Nothing _
                                , Optional ByVal trans As SqlTransaction = Nothing _
                                , Optional ByVal DataVersion As Integer = 0) As DataSet
        ' Exact match on ShiyoKbn. Unlike the other selects, rows are ordered by NaibuID before
        ' KamokuCodeChar, so they come back in internal-ID order within the office.
        Dim paramList As New ParameterCollection()
        Dim sb As String = ""
        sb &= "SELECT * "
        sb &= "FROM M_ZaiKanjoKamokuGenpon "
        sb &= "where JimushoID = @JimushoID "
        sb &= "AND "
        sb &= "KamokuTaikeiNaibuID = @KamokuTaikeiNaibuID "
        sb &= "AND "
        sb &= "ShiyoKbn = @ShiyoKbn  "
        sb &= "ORDER BY "
        sb &= "JimushoID, "
        sb &= "NaibuID, "
        sb &= "KamokuCodeChar"

        paramList.Add("@JimushoID", JimushoID)
        paramList.Add("@KamokuTaikeiNaibuID", KamokuTaikeiNaibuID)
        paramList.Add("@ShiyoKbn", ShiyoKbn)
        If (con Is Nothing) Then
            SelectInfoShiyoKbn = ExecSelect(sb, paramList, AddressOf GetZaiKanjoKamokuGenponSet, DataVersion)
        Else
            SelectInfoShiyoKbn = ExecSelect(con, trans, sb, paramList, AddressOf GetZaiKanjoKamokuGenponSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' SelectInfoYosoKbn
    ''' </summary>
    ''' <param name="JimushoID">事務所ID(Key)</param>
    ''' <param name="KamokuTaikeiNaibuID">科目体系内部ID</param>
    ''' <param name="YosoKbn">要素区分</param>
    Public Function SelectInfoYosoKbn(ByVal JimushoID As String, ByVal KamokuTaikeiNaibuID As Integer, ByVal YosoKbn As String _
                                , Optional ByVal con As SqlConnection = Nothing _
                                , Optional ByVal trans As SqlTransaction = Nothing _
                                , Optional ByVal DataVersion As Integer = 0) As DataSet
        Dim paramList As New ParameterCollection()
        Dim sb As String = ""
        sb &= "SELECT * "
        sb &= "FROM M_ZaiKanjoKamokuGenpon "
        sb &= "WHERE JimushoID = @JimushoID "
        sb &= "AND "
        sb &= "KamokuTaikeiNaibuID = @KamokuTaikeiNaibuID "
        sb &= "AND "
        ' A prefix match built in SQL: YosoKbn "A1" matches stored values "A1", "A10" and "A1B".
        ' Any % or _ in the argument acts as a LIKE wildcard, and rows whose YosoKbn is NULL never
        ' match.
        sb &= "YosoKbn LIKE @YosoKbn + '%' "
        sb &= "ORDER BY "
        sb &= "JimushoID, "
        sb &= "KamokuTaikeiNaibuID, "
        sb &= "KamokuCodeChar"

        paramList.Add("@JimushoID", JimushoID)
        paramList.Add("@KamokuTaikeiNaibuID", KamokuTaikeiNaibuID)
        ' A Nothing argument becomes "", so the pattern is just '%' and every row with a non-NULL
        ' YosoKbn in the subject system is returned.
        paramList.Add("@YosoKbn", If(YosoKbn, ""))
        If (con Is Nothing) Then
            SelectInfoYosoKbn = ExecSelect(sb, paramList, AddressOf GetZaiKanjoKamokuGenponSet, DataVersion)
        Else
            SelectInfoYosoKbn = ExecSelect(con, trans, sb, paramList, AddressOf GetZaiKanjoKamokuGenponSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' GetZaiKanjoKamokuGenponSet
    ''' </summary>
    ''' <returns>DataSet</returns>
    Private Function GetZaiKanjoKamokuGenponSet() As DataSet
        ' A new instance is built on every call, so each ExecSelect fills its own set.
        ' CaseSensitive governs only in-memory comparisons such as Select, sort and unique
        ' constraints on the DataSet; case handling in the SQL WHERE clause follows the database
        ' collation.
        Dim ds As New ZaiKanjoKamokuGenponData()

        ' 大文字小文字区別(true大,false小)
        ds.CaseSensitive = True

        GetZaiKanjoKamokuGenponSet = ds

    End Function 'GetZaiKanjoKamokuGenponSet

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
                                    , Optional ByVal UserID As String = "") As Integer Implements ZaiDacGenponInterface.InsertInfo

        ' Inserts for this table go through the base class's bulk-copy path, unlike
        ' ZaiKazeiKbnGenponDac and ZaiKazeiKbnSetteiDac, which call MyBase.InsertInfo; the base
        ' result is returned unchanged.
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
                                    , Optional ByVal UserID As String = "") As Integer Implements ZaiDacGenponInterface.UpdateInfo

        ' Delegates to the base update with the same connection, transaction, version and user
        ' arguments and returns its Integer result as is.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)

    End Function

#End Region 'UpdateInfo

#Region " DeleteInfo "

    ''' <summary>
    ''' DeleteInfo
    ''' </summary>
    ''' <param name="JimushoID">事務所ID(Key)</param>
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer _
                                , Optional ByVal con As SqlConnection = Nothing _
                                , Optional ByVal trans As SqlTransaction = Nothing _
                                , Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacGenponInterface.DeleteInfo
        ' The WHERE clause has only the office key, so this removes every row of the office in all
        ' subject systems. NaibuID does not narrow the delete.
        Dim paramList As New ParameterCollection()
        Dim sb As String = ""
        sb &= "DELETE FROM M_ZaiKanjoKamokuGenpon "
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
    ''' <param name="JimushoID">事務所ID(Key)</param>
    ''' <param name="KamokuTaikeiNaibuID">科目体系内部ID(Key)</param>
    ''' <param name="KamokuNaibuID">科目内部ID(Key)</param>
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal KamokuTaikeiNaibuID As Integer, ByVal KamokuNaibuID As Integer _
                                , Optional ByVal con As SqlConnection = Nothing _
                                , Optional ByVal trans As SqlTransaction = Nothing _
                                , Optional ByVal DataVersion As Integer = 0) As Integer
        ' Removes only rows matching office, subject system and subject internal ID together;
        ' other subjects of the same system are kept.
        Dim paramList As New ParameterCollection()
        Dim sb As String = ""
        sb &= "DELETE FROM M_ZaiKanjoKamokuGenpon "
        sb &= "WHERE (JimushoID = @JimushoID) "
        sb &= "AND "
        sb &= "(KamokuTaikeiNaibuID = @KamokuTaikeiNaibuID) "
        sb &= "AND "
        sb &= "(KamokuNaibuID = @KamokuNaibuID)"

        paramList.Add("@JimushoID", JimushoID)
        paramList.Add("@KamokuTaikeiNaibuID", KamokuTaikeiNaibuID)
        paramList.Add("@KamokuNaibuID", KamokuNaibuID)
        If (con Is Nothing) Then
            DeleteInfo = ExecDelete(sb, paramList, DataVersion)
        Else
            DeleteInfo = ExecDelete(con, trans, sb, paramList, DataVersion)
        End If

    End Function

#End Region 'DeleteInfo

#Region " GetKamokuGenponCount "

    ''' <summary>
    ''' GetKamokuGenponCount
    ''' </summary>
    ''' <param name="JimushoID">事務所ID(必須キー)</param>
    Public Function GetKamokuGenponCount(ByVal JimushoID As String _
                                       , Optional ByVal con As SqlConnection = Nothing _
                                       , Optional ByVal trans As SqlTransaction = Nothing _
                                       , Optional ByVal DataVersion As Integer = 0) As DataTable

        Dim paramList As New ParameterCollection()
        Dim sb As String

        ' Counts, per subject system, only the rows with ShiyoKbn = 1. For example, system 10 with
        ' three such rows and one row with ShiyoKbn 0 yields (10, 3), and a system with no
        ' ShiyoKbn = 1 rows gets no result row at all.
        sb = "SELECT KamokuTaikeiNaibuID, COUNT(*) AS 'Count'"
        sb &= " FROM M_ZaiKanjoKamokuGenpon"
        sb &= " WHERE (JimushoID = @JimushoID) AND (ShiyoKbn = 1)"
        sb &= " GROUP BY KamokuTaikeiNaibuID"
        sb &= " ORDER BY KamokuTaikeiNaibuID"

        paramList.Add("@JimushoID", JimushoID)

        ' This always calls the connectionless ExecSelect overload with version 0, whatever con,
        ' trans and DataVersion hold. The table named KamokuGenponCount is taken from the DataSet
        ' that GetData supplies.
        GetKamokuGenponCount = ExecSelect(sb, paramList, AddressOf GetData, 0).Tables("KamokuGenponCount")

    End Function 'GetKamokuGenponCount

    ''' <summary>
    ''' GetData
    ''' </summary>
    Private Function GetData() As DataSet

        Dim GenponCountSet As New DataSet()

        ' This table name has to match the Tables("KamokuGenponCount") lookup in
        ' GetKamokuGenponCount, or that lookup returns no table.
        GenponCountSet.Tables.Add("KamokuGenponCount")

        GetData = GenponCountSet

    End Function

#End Region 'GetKamokuGenponCount

#Region " GenponDeleteInfo "

    ''' <summary>
    ''' GenponDeleteInfo
    ''' </summary>
    ''' <param name="JimushoID">事務所ID(必須キー)</param>
    Overloads Function GenponDeleteInfo(ByVal JimushoID As String, ByVal KamokuTaikeiNaibuID As Integer _
                                             , Optional ByVal con As SqlConnection = Nothing _
                                             , Optional ByVal trans As SqlTransaction = Nothing _
                                             , Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacGenponInterface.GenponDeleteInfo

        ' The base helper receives the table name as a literal, which must stay equal to the table
        ' the selects and deletes in this class use.
        Return MyBase.GenponDeleteInfo(JimushoID, KamokuTaikeiNaibuID, "M_ZaiKanjoKamokuGenpon", con, trans, DataVersion)

    End Function 'GenponDeleteInfo

#End Region 'GenponDeleteInfo

End Class 'ZaiKanjoKamokuGenponDac

#End Region 'ZaiKanjoKamokuGenponDac
