' Reads, writes and deletes rows of the M_ZaiShikinGuri table, filled into the typed
' ZaiShikinGuriData set. Unlike DACs that let the base class build SQL, each select and delete
' here spells out its statement and binds values through a ParameterCollection. They work at two
' levels: every row for an office and internal ID, or one key that adds KiKbn and ShikinGuriCode.
' Inserts use the base bulk-copy path and updates the base update. Each call either opens its own
' connection or joins the caller's connection and transaction.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' Attaches the version string "11.0.0" as class metadata; nothing in this class reads it.
''' </summary>
<ClassVersionAttribute("11.0.0")> _
Public Class ZaiShikinGuriDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

#Region " TypeDataSetID "

    ''' <summary>
    ''' 個別処理情報取得
    ''' </summary>
    ''' <returns>ds</returns>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            ' Must equal the class name created by GetZaiShikinGuriSet, so the id and the filled
            ' set agree.
            Return "ZaiShikinGuriData"
        End Get
    End Property

#End Region

#Region " SelectInfo "

    ''' <summary>
    ''' Matches on JimushoID and NaibuID only, so SelectInfo("A01", 3) returns every KiKbn and
    ''' ShikinGuriCode row stored under that pair.
    ''' </summary>
    Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet Implements ZaiDacInterface.SelectInfo
        Dim param As New ParameterCollection
        Dim sql As String = ""
        ' Each fragment ends in a space because the pieces are joined with no separator; dropping
        ' one would fuse tokens, as in "@NaibuIDORDER".
        sql += "SELECT * "
        sql += "FROM  M_ZaiShikinGuri "
        sql += "where JimushoID = @JimushoID "
        sql += "AND "
        sql += "NaibuID = @NaibuID "
        sql += "ORDER BY "
        sql += "JimushoID, "
        sql += "NaibuID"
        ' Names must match the @ placeholders in the text exactly; NaibuID is bound as an Integer,
        ' JimushoID as a String.
        param.Add("@JimushoID", JimushoID)
        param.Add("@NaibuID", NaibuID)
        ' With no con, ExecSelect manages its own connection; otherwise the statement joins con
        ' and trans.
        If con Is Nothing Then
            Return ExecSelect(sql, param, AddressOf GetZaiShikinGuriSet, DataVersion)
        Else
            Return ExecSelect(con, trans, sql, param, AddressOf GetZaiShikinGuriSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' This four-key overload has no Implements clause, so it is reachable only through a
    ''' ZaiShikinGuriDac reference, not through ZaiDacInterface.
    ''' </summary>
    Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal KiKbn As String, ByVal ShikinGuriCode As String, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet
        Dim param As New ParameterCollection
        Dim sql As String = ""
        sql += "SELECT * "
        sql += "FROM  M_ZaiShikinGuri "
        sql += "where JimushoID = @JimushoID "
        sql += "AND "
        sql += "NaibuID = @NaibuID "
        sql += "AND "
        sql += "KiKbn = @KiKbn "
        sql += "AND "
        sql += "ShikinGuriCode = @ShikinGuriCode "
        sql += "ORDER BY "
        sql += "JimushoID, "
        sql += "NaibuID, "
        sql += "KiKbn, "
        sql += "ShikinGuriCode"
        param.Add("@JimushoID", JimushoID)
        param.Add("@NaibuID", NaibuID)
        param.Add("@KiKbn", KiKbn)
        param.Add("@ShikinGuriCode", ShikinGuriCode)
        If con Is Nothing Then
            Return ExecSelect(sql, param, AddressOf GetZaiShikinGuriSet, DataVersion)
        Else
            Return ExecSelect(con, trans, sql, param, AddressOf GetZaiShikinGuriSet, DataVersion)
        End If
    End Function

#End Region

#Region " GetZaiShikinGuriSet "

    ''' <summary>
    ''' CaseSensitive = True makes comparisons inside the set, such as Select filters and unique
    ''' constraints, treat codes differing only in case as distinct.
    ''' </summary>
    Private Function GetZaiShikinGuriSet() As DataSet
        Dim ds As New ZaiShikinGuriData
        ds.CaseSensitive = True
        Return ds
    End Function

#End Region

#Region " InsertInfo "

    ''' <summary>
    ''' Uses the bulk-copy insert of the base class, as ZaiSharedImportSelectInfoDac does.
    ''' </summary>
    Public Overrides Function InsertInfo(ByVal ds As DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo
        Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)
    End Function

#End Region

#Region " UpdateInfo "

    Public Overrides Function UpdateInfo(ByVal ds As DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function

#End Region

#Region " DeleteInfo "

    ''' <summary>
    ''' 削除
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="con">DBコネクション</param>
    ''' <param name="trans">DBトランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>更新レコード数</returns>
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo
        Dim param As New ParameterCollection
        Dim sql As String = ""
        ' The parentheses do not change the meaning; the statement removes every row for the
        ' office and internal ID, whatever its KiKbn or ShikinGuriCode.
        sql += "DELETE FROM  M_ZaiShikinGuri "
        sql += "WHERE (JimushoID = @JimushoID) "
        sql += "AND "
        sql += "(NaibuID = @NaibuID)"
        param.Add("@JimushoID", JimushoID)
        param.Add("@NaibuID", NaibuID)
        If con Is Nothing Then
            Return ExecDelete(sql, param, DataVersion)
        Else
            Return ExecDelete(con, trans, sql, param, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' Removes only the rows under one full four-part key, the same key the four-argument
    ''' SelectInfo reads, and returns ExecDelete's count. Like that overload, it sits outside
    ''' ZaiDacInterface.
    ''' </summary>
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal KiKbn As String, ByVal ShikinGuriCode As String, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer
        Dim param As New ParameterCollection
        Dim sql As String = ""
        sql += "DELETE FROM  M_ZaiShikinGuri "
        sql += "WHERE (JimushoID = @JimushoID) "
        sql += "AND "
        sql += "(NaibuID = @NaibuID) "
        sql += "AND "
        sql += "(KiKbn = @KiKbn) "
        sql += "AND "
        sql += "(ShikinGuriCode = @ShikinGuriCode)"
        param.Add("@JimushoID", JimushoID)
        param.Add("@NaibuID", NaibuID)
        param.Add("@KiKbn", KiKbn)
        param.Add("@ShikinGuriCode", ShikinGuriCode)
        If con Is Nothing Then
            Return ExecDelete(sql, param, DataVersion)
        Else
            Return ExecDelete(con, trans, sql, param, DataVersion)
        End If
    End Function

#End Region

End Class
