' Reads, writes and deletes rows of M_ZaiShiwakeDataExportPattern, filled into the typed
' ZaiShiwakeDataExportPatternData set. The interface methods work on a whole office by matching
' JimushoID alone. SelectInfo2 and DeleteInfo2 address one PatternID within an office. SQL is
' written out with placeholders bound through ParameterCollection, and inserts and updates
' delegate to the base class. Each call runs on its own connection when con is Nothing, or on the
' caller's connection and transaction.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class ZaiShiwakeDataExportPatternDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

#Region " TypeDataSetID "

    ''' <summary>
    ''' 個別処理情報取得
    ''' </summary>
    ''' <returns>ds</returns>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            ' Must equal the class name GetZaiShiwakeDataExportPatternSet creates.
            Return "ZaiShiwakeDataExportPatternData"
        End Get
    End Property

#End Region

#Region " SelectInfo "

    ''' <summary>
    ''' Tests JimushoID alone, returning every pattern row of the office. All rows share that
    ''' JimushoID, so the ORDER BY leaves their relative order open.
    ''' </summary>
    Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet Implements ZaiDacInterface.SelectInfo
        Dim param As New ParameterCollection
        Dim sql As String = ""
        sql += "SELECT * "
        sql += "FROM M_ZaiShiwakeDataExportPattern "
        sql += "where JimushoID = @JimushoID "
        sql += "ORDER BY "
        sql += "JimushoID"
        param.Add("@JimushoID", JimushoID)
        If con Is Nothing Then
            Return ExecSelect(sql, param, AddressOf GetZaiShiwakeDataExportPatternSet, DataVersion)
        Else
            Return ExecSelect(con, trans, sql, param, AddressOf GetZaiShiwakeDataExportPatternSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' Not bound to ZaiDacInterface. SelectInfo2("A01", 2) returns only pattern 2 of office "A01",
    ''' with PatternID bound as an Integer.
    ''' </summary>
    Public Function SelectInfo2(ByVal JimushoID As String, ByVal PatternID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet
        Dim param As New ParameterCollection
        Dim sql As String = ""
        sql += "SELECT * "
        sql += "FROM M_ZaiShiwakeDataExportPattern "
        sql += "where JimushoID = @JimushoID "
        sql += "AND "
        sql += "PatternID = @PatternID "
        sql += "ORDER BY "
        sql += "JimushoID, "
        sql += "PatternID"
        param.Add("@JimushoID", JimushoID)
        param.Add("@PatternID", PatternID)
        If con Is Nothing Then
            Return ExecSelect(sql, param, AddressOf GetZaiShiwakeDataExportPatternSet, DataVersion)
        Else
            Return ExecSelect(con, trans, sql, param, AddressOf GetZaiShiwakeDataExportPatternSet, DataVersion)
        End If
    End Function

#End Region

#Region " GetZaiShiwakeDataExportPatternSet "

    ''' <summary>
    ''' Factory handed to ExecSelect; CaseSensitive = True makes in-set comparisons and unique
    ''' constraints distinguish case.
    ''' </summary>
    Private Function GetZaiShiwakeDataExportPatternSet() As DataSet
        Dim ds As New ZaiShiwakeDataExportPatternData
        ds.CaseSensitive = True
        Return ds
    End Function

#End Region

#Region " InsertInfo "

    ''' <summary>
    ''' Uses the plain base insert, as the other export DAC does.
    ''' </summary>
    Public Overrides Function InsertInfo(ByVal ds As DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo
        Return MyBase.InsertInfo(ds, con, trans, DataVersion, UserID)
    End Function

#End Region

#Region " UpdateInfo "

    Public Overrides Function UpdateInfo(ByVal ds As DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function

#End Region

#Region " DeleteInfo "

    ''' <summary>
    ''' Removes every pattern of the office in one statement; this is the delete reached through
    ''' ZaiDacInterface.
    ''' </summary>
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo
        Dim param As New ParameterCollection
        Dim sql As String = ""
        sql += "DELETE FROM M_ZaiShiwakeDataExportPattern "
        sql += "WHERE (JimushoID = @JimushoID) "
        param.Add("@JimushoID", JimushoID)
        If con Is Nothing Then
            Return ExecDelete(sql, param, DataVersion)
        Else
            Return ExecDelete(con, trans, sql, param, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' Deletes one pattern: DeleteInfo2("A01", 2) keeps the office's other PatternID rows, matching
    ''' what SelectInfo2 reads.
    ''' </summary>
    Public Function DeleteInfo2(ByVal JimushoID As String, ByVal PatternID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer
        Dim param As New ParameterCollection
        Dim sql As String = ""
        sql += "DELETE FROM M_ZaiShiwakeDataExportPattern "
        sql += "WHERE (JimushoID = @JimushoID) "
        sql += "AND "
        sql += "(PatternID = @PatternID)"
        param.Add("@JimushoID", JimushoID)
        param.Add("@PatternID", PatternID)
        If con Is Nothing Then
            Return ExecDelete(sql, param, DataVersion)
        Else
            Return ExecDelete(con, trans, sql, param, DataVersion)
        End If
    End Function

#End Region

End Class
