' Reads and deletes rows of the M_ZaiCFKanjoKamoku table, always scoped by the pair JimushoID and
' NaibuID. Selects narrow that pair further by KamokuNaibuID, KamokuCode, Furigana or YosoKbn, and
' deletes remove either the whole pair or one KamokuNaibuID within it. Inserts go to the base
' InsertInfoBulkCopy and updates to the base UpdateInfo. Every statement is built as text with
' @-placeholders and a DacBase.ParameterCollection, then runs through ExecSelect or ExecDelete,
' with or without the caller's connection depending on con. All five selects fill the same
' case-sensitive ZaiCFKanjoKamokuData from GetZaiCFKanjoKamokuSet.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>管理会計 財務会計管理科目 データアクセスクラス</summary>
<ClassVersion("11.0.0")>
Public Class ZaiCFKanjoKamokuDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

    ''' <summary>データセットID</summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            ' The literal names the typed DataSet class created in GetZaiCFKanjoKamokuSet;
            ' renaming that class does not update this string.
            Return "ZaiCFKanjoKamokuData"
 End Get
  End Property


    ''' <summary>
    ''' 指定した Query キーで該当データを取得します．
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <returns>該当データのデータセット</returns>
    Public Function SelectInfo(ByVal JimushoID As String, _
                              ByVal NaibuID As Integer, _
                              Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                              Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                              Optional ByVal DataVersion As Integer = 0) As DataSet Implements ZaiDacInterface.SelectInfo

        Dim prms As New DacBase.ParameterCollection()
        Dim sql As String = ""

        sql &= "SELECT * "
        sql &= "FROM M_ZaiCFKanjoKamoku "
        ' Each fragment ends with a space so the joined text keeps tokens such as "@JimushoID" and
        ' "AND" apart.
        sql &= "where JimushoID = @JimushoID "
        sql &= "AND "
        ' Both conditions must hold, so the result is every row for that office ID and NaibuID
        ' together.
        sql &= "NaibuID = @NaibuID "
        sql &= "ORDER BY "
        sql &= "JimushoID, "
        ' The sort columns equal the filtered values on every row, so the order among returned
        ' rows is left to the database.
        sql &= "NaibuID"

        prms.Add("@JimushoID", JimushoID)
        prms.Add("@NaibuID", NaibuID)

        ' With no connection, the overload without con and trans runs. Otherwise the caller's
        ' connection and transaction are passed through, and DataVersion goes on unchanged in both
        ' cases.
        If con Is Nothing Then
            'データセットを返す()
            Return Me.ExecSelect(sql, prms, New GetDataSet(AddressOf GetZaiCFKanjoKamokuSet), DataVersion)
        Else
            'データセットを返す()
            Return Me.ExecSelect(con, trans, sql, prms, New GetDataSet(AddressOf GetZaiCFKanjoKamokuSet), DataVersion)
        End If

    End Function


    ''' <summary>
    ''' This overload narrows the pair to one KamokuNaibuID and is not part of ZaiDacInterface.
    ''' </summary>
    Public Function SelectInfo(ByVal JimushoID As String, _
                              ByVal NaibuID As Integer, _
                              ByVal KamokuNaibuID As Integer, _
                              Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                              Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                              Optional ByVal DataVersion As Integer = 0) As DataSet

        Dim prms As New DacBase.ParameterCollection()
        Dim sql As String = ""

        sql &= "SELECT * "
        sql &= "FROM M_ZaiCFKanjoKamoku "
        sql &= "where JimushoID = @JimushoID "
        sql &= "AND "
        sql &= "NaibuID = @NaibuID "
        sql &= "AND "
        ' The third AND condition means, for example, that office "A", NaibuID 2 and KamokuNaibuID
        ' 10 skips rows in the same pair whose KamokuNaibuID is 11.
        sql &= "KamokuNaibuID = @KamokuNaibuID "
        sql &= "ORDER BY "
        sql &= "JimushoID, "
        sql &= "NaibuID, "
        sql &= "KamokuNaibuID"

        prms.Add("@JimushoID", JimushoID)
        prms.Add("@NaibuID", NaibuID)
        ' The three Add calls pair one to one with the three placeholders by name.
        prms.Add("@KamokuNaibuID", KamokuNaibuID)

        If con Is Nothing Then
            'データセットを返す()
            Return Me.ExecSelect(sql, prms, New GetDataSet(AddressOf GetZaiCFKanjoKamokuSet), DataVersion)
        Else
            'データセットを返す()
            Return Me.ExecSelect(con, trans, sql, prms, New GetDataSet(AddressOf GetZaiCFKanjoKamokuSet), DataVersion)
        End If

    End Function


    ''' <summary>
    ''' 指定した FW キーで該当データを取得します．
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="KamokuCode">勘定科目コード</param>
    ''' <returns>該当データのデータセット</returns>
    Public Function SelectInfoFwIdx1(ByVal JimushoID As String, _
                              ByVal NaibuID As Integer, _
                              ByVal KamokuCode As Integer, _
                              Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                              Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                              Optional ByVal DataVersion As Integer = 0) As DataSet

        Dim prms As New DacBase.ParameterCollection()
        Dim sql As String = ""

        sql &= "SELECT * "
        sql &= "FROM M_ZaiCFKanjoKamoku "
        sql &= "where JimushoID = @JimushoID "
        sql &= "AND "
        sql &= "NaibuID = @NaibuID "
        sql &= "AND "
        ' KamokuCode is compared as an Integer with plain equality, so a code is matched by its
        ' numeric value, not by its digits as text.
        sql &= "KamokuCode = @KamokuCode "
        sql &= "ORDER BY "
        sql &= "JimushoID, "
        sql &= "NaibuID, "
        sql &= "KamokuCode"

        prms.Add("@JimushoID", JimushoID)
        prms.Add("@NaibuID", NaibuID)
        ' KamokuCode is passed as the Integer received, so the comparison is numeric as the column
        ' allows.
        prms.Add("@KamokuCode", KamokuCode)

        ' The connection choice and the typed dataset are the same as in SelectInfo, so results
        ' from this lookup have the same shape as the key-based reads.
        If con Is Nothing Then
            'データセットを返す()
            Return Me.ExecSelect(sql, prms, New GetDataSet(AddressOf GetZaiCFKanjoKamokuSet), DataVersion)
        Else
            'データセットを返す()
            Return Me.ExecSelect(con, trans, sql, prms, New GetDataSet(AddressOf GetZaiCFKanjoKamokuSet), DataVersion)
        End If

    End Function

    ''' <summary>
    ''' 指定した FW キーで該当データを取得します．
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="Furigana">フリガナ</param>
    ''' <returns>該当データのデータセット</returns>
    Public Function SelectInfoFwIdx2(ByVal JimushoID As String, _
                              ByVal NaibuID As Integer, _
                              ByVal Furigana As String, _
                              Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                              Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                              Optional ByVal DataVersion As Integer = 0) As DataSet

        Dim prms As New DacBase.ParameterCollection()
        Dim sql As String = ""

        sql &= "SELECT * "
        sql &= "FROM M_ZaiCFKanjoKamoku "
        sql &= "where JimushoID = @JimushoID "
        sql &= "AND "
        sql &= "NaibuID = @NaibuID "
        sql &= "AND "
        ' Furigana is matched with "=" rather than LIKE, so only whole values match; a shorter
        ' reading that is just the start of a stored reading finds nothing.
        sql &= "Furigana = @Furigana "
        sql &= "ORDER BY "
        sql &= "JimushoID, "
        sql &= "NaibuID, "
        ' Every returned row has the same Furigana, so sorting by it adds no order beyond the
        ' filter.
        sql &= "Furigana"

        prms.Add("@JimushoID", JimushoID)
        prms.Add("@NaibuID", NaibuID)
        ' The string is bound as a parameter, so kana or quote characters in it never become part
        ' of the SQL text.
        prms.Add("@Furigana", Furigana)

        If con Is Nothing Then
            'データセットを返す()
            Return Me.ExecSelect(sql, prms, New GetDataSet(AddressOf GetZaiCFKanjoKamokuSet), DataVersion)
        Else
            'データセットを返す()
            Return Me.ExecSelect(con, trans, sql, prms, New GetDataSet(AddressOf GetZaiCFKanjoKamokuSet), DataVersion)
        End If

    End Function

    ''' <summary>
    ''' 指定した FW キーで該当データを取得します．
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="YosoKbn">要素区分</param>
    ''' <returns>該当データのデータセット</returns>
    Public Function SelectInfoFwIdx3(ByVal JimushoID As String, _
                              ByVal NaibuID As Integer, _
                              ByVal YosoKbn As String, _
                              Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                              Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                              Optional ByVal DataVersion As Integer = 0) As DataSet

        Dim prms As New DacBase.ParameterCollection()
        Dim sql As String = ""

        sql &= "SELECT * "
        sql &= "FROM M_ZaiCFKanjoKamoku "
        sql &= "where JimushoID = @JimushoID "
        sql &= "AND "
        sql &= "NaibuID = @NaibuID "
        sql &= "AND "
        ' YosoKbn is a string compared by exact equality, so the value passed must match the
        ' stored text in full.
        sql &= "YosoKbn = @YosoKbn "
        sql &= "ORDER BY "
        sql &= "JimushoID, "
        sql &= "NaibuID, "
        sql &= "YosoKbn"

        prms.Add("@JimushoID", JimushoID)
        prms.Add("@NaibuID", NaibuID)
        ' The three names must match the placeholders above letter for letter.
        prms.Add("@YosoKbn", YosoKbn)

        ' Both branches hand the same delegate to ExecSelect, so this lookup also fills a
        ' ZaiCFKanjoKamokuData.
        If con Is Nothing Then
            'データセットを返す()
            Return Me.ExecSelect(sql, prms, New GetDataSet(AddressOf GetZaiCFKanjoKamokuSet), DataVersion)
        Else
            'データセットを返す()
            Return Me.ExecSelect(con, trans, sql, prms, New GetDataSet(AddressOf GetZaiCFKanjoKamokuSet), DataVersion)
        End If

    End Function


    ''' <summary>管理会計 財務会計管理科目 データセットを返します．</summary>
    ''' <returns>管理会計 財務会計管理科目 データセット</returns>
    Private Function GetZaiCFKanjoKamokuSet() As DataSet

        ' Each invocation of this factory gives ExecSelect a separate typed instance through the
        ' GetDataSet delegate.
        Dim data As New ZaiCFKanjoKamokuData

        ' With CaseSensitive on, the DataSet's Select filters, key lookups and constraints treat
        ' values differing only in case, such as "abc" and "ABC", as different. Database
        ' comparisons are unaffected.
        data.CaseSensitive = True

        Return data

    End Function


    ''' <summary>
    ''' 新しい行を挿入します．
    ''' </summary>
    Public Overrides Function InsertInfo(ByVal ds As DataSet, _
                                         Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0, _
                                         Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo

        ' Inserts go to the base InsertInfoBulkCopy, with every argument, including UserID and its
        ' empty default, forwarded unchanged.
        Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)

    End Function


    ''' <summary>
    ''' 更新します．
    ''' </summary>
    Public Overrides Function UpdateInfo(ByVal ds As DataSet, _
                                         Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0, _
                                         Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo

        ' Updates are forwarded to the base UpdateInfo as received.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)

    End Function


    Public Function DeleteInfo(ByVal JimushoID As String, _
                                ByVal NaibuID As Integer, _
                                Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo


        Dim prms As New DacBase.ParameterCollection()
        Dim sql As String = ""

        sql &= "DELETE FROM M_ZaiCFKanjoKamoku "
        sql &= "WHERE (JimushoID = @JimushoID) "
        sql &= "AND "
        ' Both conditions are required, so one call removes every row for the office ID and
        ' NaibuID pair, the same rows the two-argument SelectInfo returns.
        sql &= "(NaibuID = @NaibuID)"
        prms.Add("@JimushoID", JimushoID)
        prms.Add("@NaibuID", NaibuID)

        ' A supplied con makes the delete run on the caller's connection and transaction;
        ' otherwise the overload without them is used.
        If con Is Nothing Then
            Return Me.ExecDelete(sql, prms, DataVersion)
        Else
            Return Me.ExecDelete(con, trans, sql, prms, DataVersion)
        End If

    End Function


    ''' <summary>
    ''' This overload is outside ZaiDacInterface and removes only rows of one KamokuNaibuID within
    ''' the pair, the same rows that the three-argument SelectInfo reads.
    ''' </summary>
    Public Function DeleteInfo(ByVal JimushoID As String, _
                                ByVal NaibuID As Integer, _
                                ByVal KamokuNaibuID As Integer, _
                                Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                Optional ByVal DataVersion As Integer = 0) As Integer


        Dim prms As New DacBase.ParameterCollection()
        Dim sql As String = ""

        sql &= "DELETE FROM M_ZaiCFKanjoKamoku "
        sql &= "WHERE (JimushoID = @JimushoID) "
        sql &= "AND "
        sql &= "(NaibuID = @NaibuID) "
        sql &= "AND "
        ' This last condition has no trailing space, which is fine because nothing is appended
        ' after it.
        sql &= "(KamokuNaibuID = @KamokuNaibuID)"
        prms.Add("@JimushoID", JimushoID)
        prms.Add("@NaibuID", NaibuID)
        prms.Add("@KamokuNaibuID", KamokuNaibuID)

        ' Both branches return the Integer that ExecDelete produces, with DataVersion forwarded
        ' unchanged.
        If con Is Nothing Then
            Return Me.ExecDelete(sql, prms, DataVersion)
        Else
            Return Me.ExecDelete(con, trans, sql, prms, DataVersion)
        End If

    End Function


End Class
