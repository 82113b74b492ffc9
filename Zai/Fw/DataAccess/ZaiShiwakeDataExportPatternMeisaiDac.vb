' Reads and deletes rows of M_ZaiShiwakeDataExportPatternMeisai, either for a whole office
' (JimushoID) or for the single key JimushoID, PatternID and ExportKomokuID. Inserts and updates
' are handed unchanged to ZaiDacBase. Each query is SQL text with @-named placeholders whose
' values are collected in a DacBase.ParameterCollection and then passed to the base ExecSelect or
' ExecDelete. Every public method takes an optional connection and transaction. When con is
' Nothing the base overload without a connection is called; otherwise both are forwarded, so the
' statement can run on the caller's connection.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.Data.SqlClient

Public Class ZaiShiwakeDataExportPatternMeisaiDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

    ''' <summary>
    ''' Names the typed DataSet class ZaiShiwakeDataExportPatternMeisaiData, the same type
    ''' GetZaiShiwakeDataExportPatternMeisaiSet creates for query results.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            Return "ZaiShiwakeDataExportPatternMeisaiData"
        End Get
    End Property

    ''' <summary>
    ''' システム接続キーを基に、データを検索する
    ''' </summary>
    ''' <param name="JimushoID">事務所コード</param>
    ''' <param name="NaibuID">内部コード</param>
    ''' <returns>取得データ</returns>
    ''' <remarks></remarks>
    Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet Implements ZaiDacInterface.SelectInfo

        Dim prm As New DacBase.ParameterCollection
        Dim SQLStr As String = ""
        ' Each fragment ends in a space so the joined text stays valid, e.g. "@JimushoID "
        ' followed by "ORDER BY " rather than "@JimushoIDORDER BY".
        SQLStr += "SELECT * "
        SQLStr += "FROM M_ZaiShiwakeDataExportPatternMeisai "
        SQLStr += "where JimushoID = @JimushoID "
        SQLStr += "ORDER BY "
        SQLStr += "JimushoID"

        ' The office code is bound as a parameter rather than pasted into the SQL text, so its
        ' value is never parsed as SQL.
        prm.Add("@JimushoID", JimushoID)
        ' With no caller connection the base overload is used; with one, con and trans (trans may
        ' still be Nothing) are passed on, so the read can take part in the caller's transaction.
        If con Is Nothing Then
            ' The factory method is passed as a delegate, not as a DataSet instance.
            Return Me.ExecSelect(SQLStr, prm, AddressOf GetZaiShiwakeDataExportPatternMeisaiSet, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, SQLStr, prm, AddressOf GetZaiShiwakeDataExportPatternMeisaiSet, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' キーを基に、データを検索する
    ''' </summary>
    ''' <param name="JimushoID">事務所コード</param>
    ''' <param name="PatternID">パターンID</param>
    ''' <param name="ExportKomokuID">データ出力項目ID</param>
    ''' <returns>取得データ</returns>
    ''' <remarks></remarks>
    Public Function SelectInfo(ByVal JimushoID As String, ByVal PatternID As Integer, ByVal ExportKomokuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet
        Dim prm As New DacBase.ParameterCollection
        Dim SQLStr As String = ""
        SQLStr += "SELECT * "
        SQLStr += "FROM M_ZaiShiwakeDataExportPatternMeisai "
        ' All three conditions must hold, so a row for the same office and pattern but another
        ' ExportKomokuID is not returned.
        SQLStr += "where JimushoID = @JimushoID "
        SQLStr += "AND "
        SQLStr += "PatternID = @PatternID "
        SQLStr += "AND "
        SQLStr += "ExportKomokuID = @ExportKomokuID "
        SQLStr += "ORDER BY "
        SQLStr += "JimushoID, "
        SQLStr += "PatternID, "
        SQLStr += "ExportKomokuID"


        ' Each name must match an @ placeholder above exactly, so adding a condition needs both a
        ' SQL fragment and a matching prm.Add.
        prm.Add("@JimushoID", JimushoID)
        prm.Add("@PatternID", PatternID)
        prm.Add("@ExportKomokuID", ExportKomokuID)

        If con Is Nothing Then
            Return Me.ExecSelect(SQLStr, prm, AddressOf GetZaiShiwakeDataExportPatternMeisaiSet, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, SQLStr, prm, AddressOf GetZaiShiwakeDataExportPatternMeisaiSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' Factory handed to ExecSelect. CaseSensitive = True makes string comparisons inside the
    ''' DataSet (DataTable.Select, filters, unique constraints) case-sensitive, so JimushoID values
    ''' "a01" and "A01" count as different.
    ''' </summary>
    Private Function GetZaiShiwakeDataExportPatternMeisaiSet() As System.Data.DataSet
        Dim ds As New ZaiShiwakeDataExportPatternMeisaiData
        ds.CaseSensitive = True
        Return ds

    End Function

    Public Overrides Function InsertInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo
        ' Passes every argument unchanged to ZaiDacBase.InsertInfo, with no table-specific
        ' handling here.
        Return MyBase.InsertInfo(ds, con, trans, DataVersion, UserID)
    End Function

    Public Overrides Function UpdateInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo
        ' Passes every argument unchanged to ZaiDacBase.UpdateInfo.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function

    ''' <summary>
    ''' 事務所コードに該当するレコードを削除する。
    ''' </summary>
    ''' <param name="JimushoID">事務所コード</param>
    ''' <param name="NaibuID">内部コード</param>
    ''' <returns>影響を受けたレコード件数</returns>
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo

        Dim prm As New DacBase.ParameterCollection
        Dim SQLStr As String = ""
        ' Removes every row for the office across all PatternID and ExportKomokuID values; the
        ' three-key overload below removes a single item instead.
        SQLStr += "DELETE FROM M_ZaiShiwakeDataExportPatternMeisai "
        SQLStr += "WHERE (JimushoID = @JimushoID) "
        prm.Add("@JimushoID", JimushoID)

        If con Is Nothing Then
            Return Me.ExecDelete(SQLStr, prm, DataVersion)
        Else
            Return Me.ExecDelete(con, trans, SQLStr, prm, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' キーに該当するレコードを削除する。
    ''' </summary>
    ''' <param name="JimushoID">事務所コード</param>
    ''' <param name="PatternID">パターンID</param>
    ''' <param name="ExportKomokuID">データ出力項目ID</param>
    ''' <returns>影響を受けたレコード件数</returns>
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal PatternID As Integer, ByVal ExportKomokuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer
        Dim prm As New DacBase.ParameterCollection
        Dim SQLStr As String = ""
        ' The parenthesised conditions must all hold, so only the row with this exact office,
        ' pattern and output item is deleted, and a key with no match deletes nothing.
        SQLStr += "DELETE FROM M_ZaiShiwakeDataExportPatternMeisai "
        SQLStr += "WHERE (JimushoID = @JimushoID) "
        SQLStr += "AND "
        SQLStr += "(PatternID = @PatternID) "
        SQLStr += "AND "
        SQLStr += "(ExportKomokuID = @ExportKomokuID)"

        prm.Add("@JimushoID", JimushoID)
        prm.Add("@PatternID", PatternID)
        prm.Add("@ExportKomokuID", ExportKomokuID)

        ' Passing con and trans lets this delete share one transaction with other writes by the
        ' caller.
        If con Is Nothing Then
            Return Me.ExecDelete(SQLStr, prm, DataVersion)
        Else
            Return Me.ExecDelete(con, trans, SQLStr, prm, DataVersion)
        End If
    End Function

End Class
