' Reads and deletes rows of M_ZaiCFChoseiKamoku by JimushoID and NaibuID, optionally narrowed by
' ChoseiInputKbn and ChoseiKamokuNaibuID, and passes inserts and updates to ZaiDacBase routines.
' Each query method builds fixed SQL text and binds its values through a
' DacBase.ParameterCollection. It then picks the ExecSelect or ExecDelete overload that either
' runs on its own or joins the caller's connection and transaction. Every select hands ExecSelect
' GetZaiCFChoseiKamokuSet, which makes a fresh case-sensitive ZaiCFChoseiKamokuData. Only the
' two-key SelectInfo and DeleteInfo, InsertInfo, UpdateInfo and TypeDataSetId satisfy
' ZaiDacInterface; the four-key overloads and SelectInfo2 are reached through this class directly.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 諸費用調整科目のデータアクセス層
''' </summary>
''' <remarks>M_ZaiCFChoseiKamoku をアクセス</remarks>
<ClassVersion("11.0.0")> _
Public Class ZaiCFChoseiKamokuDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

    '------------------------------------------------------------
    ' Property
    '------------------------------------------------------------
    Public ReadOnly Property TypeDataSetId() As String Implements Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiDacInterface.TypeDataSetId
        Get
            ' The text equals the name of the typed DataSet class, ZaiCFChoseiKamokuData, that
            ' GetZaiCFChoseiKamokuSet creates.
            Return "ZaiCFChoseiKamokuData"
        End Get
    End Property

    '------------------------------------------------------------
    ' Method
    '------------------------------------------------------------
    ''' <summary>
    ''' 諸費用調整科目テーブルから情報（DataSet)を取得する
    ''' </summary>
    ''' <returns>取得したデータセット</returns>
    ''' <remarks>諸費用調整科目テーブル(M_ZaiCFChoseiKamoku)から該当データを取得します</remarks>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet Implements Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiDacInterface.SelectInfo
        Dim pc As New DacBase.ParameterCollection
        Dim SQL As String = ""

        ' The SQL is built in pieces, each ending in a space because += adds none; without it
        ' "NaibuID = @NaibuID " and "ORDER BY " would fuse into "@NaibuIDORDER BY" and the
        ' statement would not parse.
        SQL += "SELECT * "
        SQL += "FROM M_ZaiCFChoseiKamoku "
        SQL += "where JimushoID = @JimushoID "
        SQL += "AND "
        SQL += "NaibuID = @NaibuID "
        ' Both sort columns are pinned to single values by the WHERE clause, so the order among
        ' the returned rows is left to the database; SelectInfo2 sorts by DisplayOrder instead.
        SQL += "ORDER BY "
        SQL += "JimushoID, "
        SQL += "NaibuID"
        ' Each name must match its @ placeholder exactly, and values travel as parameters rather
        ' than inside the SQL text, so a JimushoID containing a quote stays a plain value.
        pc.Add("@JimushoID", JimushoID)
        pc.Add("@NaibuID", NaibuID)

        ' With no connection, the self-contained ExecSelect overload runs; with one, the query
        ' shares the caller's con and trans, and trans is passed on as given, even Nothing.
        If con Is Nothing Then
            Return ExecSelect(SQL, pc, AddressOf GetZaiCFChoseiKamokuSet, DataVersion)
        Else
            Return ExecSelect(con, trans, SQL, pc, AddressOf GetZaiCFChoseiKamokuSet, DataVersion)
        End If

    End Function
    ''' <summary>
    ''' 諸費用調整科目テーブルから情報（DataSet)を取得する
    ''' </summary>
    ''' <returns>取得したデータセット</returns>
    ''' <remarks>諸費用調整科目テーブル(M_ZaiCFChoseiKamoku)から該当データを取得します</remarks>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal ChoseiInputKbn As String, ByVal ChoseiKamokuNaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet
        ' Narrows the two-key select by two more columns. For example, JimushoID "J1", NaibuID 5,
        ' ChoseiInputKbn "1" and ChoseiKamokuNaibuID 3 return only rows matching all four values.
        ' ZaiDacInterface does not expose this overload.
        Dim pc As New DacBase.ParameterCollection
        Dim SQL As String = ""

        SQL += "SELECT * "
        SQL += "FROM M_ZaiCFChoseiKamoku "
        SQL += "where JimushoID = @JimushoID "
        SQL += "AND "
        SQL += "NaibuID = @NaibuID "
        SQL += "AND "
        SQL += "ChoseiInputKbn = @ChoseiInputKbn "
        SQL += "AND "
        SQL += "ChoseiKamokuNaibuID = @ChoseiKamokuNaibuID "
        SQL += "ORDER BY "
        SQL += "JimushoID, "
        SQL += "NaibuID, "
        SQL += "ChoseiInputKbn, "
        SQL += "ChoseiKamokuNaibuID"
        pc.Add("@JimushoID", JimushoID)
        pc.Add("@NaibuID", NaibuID)
        pc.Add("@ChoseiInputKbn", ChoseiInputKbn)
        pc.Add("@ChoseiKamokuNaibuID", ChoseiKamokuNaibuID)

        If con Is Nothing Then
            Return ExecSelect(SQL, pc, AddressOf GetZaiCFChoseiKamokuSet, DataVersion)
        Else
            Return ExecSelect(con, trans, SQL, pc, AddressOf GetZaiCFChoseiKamokuSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' 諸費用調整科目テーブルから情報（DataSet)を取得する(QueryAllで使用する）
    ''' </summary>
    ''' <returns>取得したデータセット</returns>
    ''' <remarks>諸費用調整科目テーブル(M_ZaiCFChoseiKamoku)から該当データを取得します</remarks>
    Public Overloads Function SelectInfo2(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet
        ' Uses the same filter as the two-key SelectInfo; only the ORDER BY differs, ending with
        ' DisplayOrder so the rows of one JimushoID and NaibuID come back in display order.
        Dim pc As New DacBase.ParameterCollection
        Dim SQL As String = ""

        SQL += "SELECT * "
        SQL += "FROM M_ZaiCFChoseiKamoku "
        SQL += "where JimushoID = @JimushoID "
        SQL += "AND "
        SQL += "NaibuID = @NaibuID "
        SQL += "ORDER BY "
        SQL += "JimushoID, "
        SQL += "NaibuID, "
        SQL += "DisplayOrder"
        pc.Add("@JimushoID", JimushoID)
        pc.Add("@NaibuID", NaibuID)

        If con Is Nothing Then
            Return ExecSelect(SQL, pc, AddressOf GetZaiCFChoseiKamokuSet, DataVersion)
        Else
            Return ExecSelect(con, trans, SQL, pc, AddressOf GetZaiCFChoseiKamokuSet, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' 空のデータセットを返します
    ''' </summary>
    ''' <returns>空のデータセット</returns>
    Private Function GetZaiCFChoseiKamokuSet() As DataSet
        ' Each select here passes this as the factory to ExecSelect, so every call gets a new
        ' ZaiCFChoseiKamokuData instead of a shared one.
        Dim ds As New ZaiCFChoseiKamokuData
        ' CaseSensitive makes string comparisons in the set's tables, such as filters and sorts,
        ' tell case apart, so "a01" and "A01" count as different values.
        ds.CaseSensitive = True
        Return ds
    End Function

    ''' <summary>
    ''' 諸費用調整科目テーブルに追加する
    ''' </summary>
    ''' <param name="ds">追加する内容</param>
    Public Overrides Function InsertInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiDacInterface.InsertInfo
        ' Inserts go through InsertInfoBulkCopy, not the base InsertInfo that the Genpon classes
        ' call; con, trans, DataVersion and UserID are forwarded unchanged.
        Return InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)
    End Function

    ''' <summary>
    ''' 諸費用調整科目テーブルを更新する
    ''' </summary>
    Public Overrides Function UpdateInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiDacInterface.UpdateInfo
        ' A plain pass-through to ZaiDacBase.UpdateInfo that satisfies ZaiDacInterface.UpdateInfo.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function

    ''' <summary>
    ''' 諸費用調整科目テーブルを削除する
    ''' </summary>
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiDacInterface.DeleteInfo
        ' Removes every row of the JimushoID and NaibuID pair, whatever its ChoseiInputKbn and
        ' ChoseiKamokuNaibuID; the four-key overload narrows the delete.
        Dim pc As New DacBase.ParameterCollection
        Dim SQL As String = ""

        '削除用SQL
        SQL += "DELETE FROM M_ZaiCFChoseiKamoku "
        SQL += "WHERE (JimushoID = @JimushoID) "
        SQL += "AND "
        SQL += "(NaibuID = @NaibuID)"
        pc.Add("@JimushoID", JimushoID)
        pc.Add("@NaibuID", NaibuID)

        ' When con is given, the delete runs inside the caller's transaction, so a rollback there
        ' undoes it along with related writes.
        If con Is Nothing Then
            Return ExecDelete(SQL, pc, DataVersion)
        Else
            Return ExecDelete(con, trans, SQL, pc, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' 諸費用調整科目テーブルを削除する
    ''' </summary>
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal ChoseiInputKbn As String, ByVal ChoseiKamokuNaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer
        ' Deletes only rows matching all four values, leaving other entries under the same
        ' JimushoID and NaibuID in place.
        Dim pc As New DacBase.ParameterCollection
        Dim SQL As String = ""

        '削除用SQL
        SQL += "DELETE FROM M_ZaiCFChoseiKamoku "
        SQL += "WHERE (JimushoID = @JimushoID) "
        SQL += "AND "
        SQL += "(NaibuID = @NaibuID) "
        SQL += "AND "
        SQL += "(ChoseiInputKbn = @ChoseiInputKbn) "
        SQL += "AND "
        SQL += "(ChoseiKamokuNaibuID = @ChoseiKamokuNaibuID)"
        pc.Add("@JimushoID", JimushoID)
        pc.Add("@NaibuID", NaibuID)
        pc.Add("@ChoseiInputKbn", ChoseiInputKbn)
        pc.Add("@ChoseiKamokuNaibuID", ChoseiKamokuNaibuID)

        If con Is Nothing Then
            Return ExecDelete(SQL, pc, DataVersion)
        Else
            Return ExecDelete(con, trans, SQL, pc, DataVersion)
        End If
    End Function
End Class
