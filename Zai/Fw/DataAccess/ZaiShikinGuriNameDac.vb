' Reads, writes and deletes rows of M_ZaiShikinGuriName, returned in the typed
' ZaiShikinGuriNameData set. The interface-bound select and delete work on every row of one
' office, matching JimushoID alone. The extra overloads target one GyoshuKbn and ShikinGuriCode
' pair within that office. Statements are written out in full with values bound through
' ParameterCollection. Inserts and updates go to the plain base InsertInfo and UpdateInfo, and
' each call either manages its own connection or runs on the caller's.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class ZaiShikinGuriNameDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

#Region " TypeDataSetID "

    ''' <summary>
    ''' 個別処理情報取得
    ''' </summary>
    ''' <returns>ds</returns>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            ' Equal to the class name GetZaiShikinGuriNameSet instantiates.
            Return "ZaiShikinGuriNameData"
        End Get
    End Property

#End Region

#Region " SelectInfo "

    ''' <summary>
    ''' The WHERE clause tests JimushoID alone, so the result holds every GyoshuKbn and
    ''' ShikinGuriCode stored for the office. Every returned row shares that JimushoID, so the ORDER
    ''' BY does not fix the order of rows among them.
    ''' </summary>
    Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet Implements ZaiDacInterface.SelectInfo
        Dim param As New ParameterCollection
        Dim sql As String = ""
        sql += "SELECT * "
        sql += "FROM  M_ZaiShikinGuriName "
        sql += "where JimushoID = @JimushoID "
        sql += "ORDER BY "
        sql += "JimushoID"
        ' Only @JimushoID is bound, matching the single placeholder in the statement.
        param.Add("@JimushoID", JimushoID)
        If con Is Nothing Then
            Return ExecSelect(sql, param, AddressOf GetZaiShikinGuriNameSet, DataVersion)
        Else
            Return ExecSelect(con, trans, sql, param, AddressOf GetZaiShikinGuriNameSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' Not bound to ZaiDacInterface and takes no NaibuID. It narrows the office to one GyoshuKbn
    ''' and ShikinGuriCode pair.
    ''' </summary>
    Public Function SelectInfo(ByVal JimushoID As String, ByVal GyoshuKbn As String, ByVal ShikinGuriCode As String, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet
        Dim param As New ParameterCollection
        Dim sql As String = ""
        sql += "SELECT * "
        sql += "FROM  M_ZaiShikinGuriName "
        sql += "where JimushoID = @JimushoID "
        sql += "AND "
        sql += "GyoshuKbn = @GyoshuKbn "
        sql += "AND "
        sql += "ShikinGuriCode = @ShikinGuriCode "
        sql += "ORDER BY "
        sql += "JimushoID, "
        sql += "GyoshuKbn, "
        sql += "ShikinGuriCode"
        param.Add("@JimushoID", JimushoID)
        param.Add("@GyoshuKbn", GyoshuKbn)
        param.Add("@ShikinGuriCode", ShikinGuriCode)
        If con Is Nothing Then
            Return ExecSelect(sql, param, AddressOf GetZaiShikinGuriNameSet, DataVersion)
        Else
            Return ExecSelect(con, trans, sql, param, AddressOf GetZaiShikinGuriNameSet, DataVersion)
        End If
    End Function

#End Region

#Region " GetZaiShikinGuriNameSet "

    ''' <summary>
    ''' CaseSensitive = True makes in-set comparisons, such as Select filters and unique
    ''' constraints, distinguish upper and lower case.
    ''' </summary>
    Private Function GetZaiShikinGuriNameSet() As DataSet
        Dim ds As New ZaiShikinGuriNameData
        ds.CaseSensitive = True
        Return ds
    End Function

#End Region

#Region " InsertInfo "

    Public Overrides Function InsertInfo(ByVal ds As DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo
        ' Uses the ordinary base insert, not the bulk-copy path ZaiShikinGuriDac takes.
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
    ''' Deletes every row of the office regardless of GyoshuKbn or ShikinGuriCode; this is the
    ''' delete reached through ZaiDacInterface.
    ''' </summary>
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo
        Dim param As New ParameterCollection
        Dim sql As String = ""
        sql += "DELETE FROM  M_ZaiShikinGuriName "
        sql += "WHERE (JimushoID = @JimushoID) "
        param.Add("@JimushoID", JimushoID)
        If con Is Nothing Then
            Return ExecDelete(sql, param, DataVersion)
        Else
            Return ExecDelete(con, trans, sql, param, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' Removes only rows with the given GyoshuKbn and ShikinGuriCode in the office, the same rows
    ''' the three-argument SelectInfo returns.
    ''' </summary>
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal GyoshuKbn As String, ByVal ShikinGuriCode As String, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer
        Dim param As New ParameterCollection
        Dim sql As String = ""
        sql += "DELETE FROM  M_ZaiShikinGuriName "
        sql += "WHERE (JimushoID = @JimushoID) "
        sql += "AND "
        sql += "(GyoshuKbn = @GyoshuKbn) "
        sql += "AND "
        sql += "(ShikinGuriCode = @ShikinGuriCode)"
        param.Add("@JimushoID", JimushoID)
        param.Add("@GyoshuKbn", GyoshuKbn)
        param.Add("@ShikinGuriCode", ShikinGuriCode)
        If con Is Nothing Then
            Return ExecDelete(sql, param, DataVersion)
        Else
            Return ExecDelete(con, trans, sql, param, DataVersion)
        End If
    End Function

#End Region

End Class
