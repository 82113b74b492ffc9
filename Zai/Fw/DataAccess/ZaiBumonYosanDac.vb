' Reads, inserts, updates and deletes rows of the M_ZaiBumonYosan table for one office (JimushoID)
' and internal ID (NaibuID). Select and delete calls can be narrowed further to one BumonNaibuID,
' KamokuNaibuID and KiKbn. Each query method builds parameterized SQL text and hands it to the
' ZaiDacBase ExecSelect or ExecDelete overloads. It uses the overload that takes a connection only
' when the caller supplies one. Selects pass GetZaiBumonYosanSet so results land in a typed
' ZaiBumonYosanData set, while inserts and updates take a DataSet the caller has already filled
' and pass it straight to the base class.
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.Data
Imports System.Data.SqlClient
Imports System

''' <summary>
''' M_ZaiBumonYosan DAC 用モジュール
''' </summary>
''' <remarks>
''' YYYY/MM/DD 更新者　　　：　更新内容
'''</remarks>
<ClassVersionAttribute("11.0.0")> _
Public Class ZaiBumonYosanDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

    ''' <summary>
    ''' ＤataSetIDを返す
    ''' </summary>
    ''' <returns>ZaiBumonYosanData用のDataSetのID</returns>
    ''' <remarks></remarks>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            ' The string equals the name of the typed DataSet class that GetZaiBumonYosanSet
            ' instantiates for every select in this class.
            Return "ZaiBumonYosanData"
        End Get
    End Property

    ''' <summary>
    ''' 予算執行部門情報の複数レコードを取得する
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>DataSetオブジェクト</returns>
    ''' <remarks></remarks>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
                                         Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0) As DataSet Implements ZaiDacInterface.SelectInfo
        ' Values travel as named parameters rather than being spliced into the SQL text, so a
        ' JimushoID containing quotes is compared literally.
        Dim prms As ParameterCollection = New ParameterCollection()
        Dim sql As String = ""
        ' Matches on JimushoID and NaibuID only, so one call returns the rows for every
        ' department, account and KiKbn of that office and internal ID.
        sql += "SELECT * "
        sql += "FROM M_ZaiBumonYosan "
        sql += "where JimushoID = @JimushoID "
        sql += "AND "
        sql += "NaibuID = @NaibuID "
        sql += "ORDER BY "
        sql += "JimushoID, "
        sql += "NaibuID"

        ' The names added here must equal the @ placeholders in the SQL text above, or the
        ' statement fails for an unbound variable.
        prms.Add("@JimushoID", JimushoID)
        prms.Add("@NaibuID", NaibuID)

        ' With no connection, the base overload gets only the SQL and DataVersion. When a
        ' connection is passed, trans goes with it (it may still be Nothing), so the read can run
        ' inside the caller's open transaction.
        If con Is Nothing Then
            SelectInfo = ExecSelect(sql, prms, AddressOf GetZaiBumonYosanSet, DataVersion)
        Else
            SelectInfo = ExecSelect(con, trans, sql, prms, AddressOf GetZaiBumonYosanSet, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' 予算執行部門情報の１レコードを取得する
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="BumonNaibuID">部門内部ID</param>
    ''' <param name="KamokuNaibuID">勘定科目内部ID</param>
    ''' <param name="KiKbn">期区分</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>DataSetオブジェクト</returns>
    ''' <remarks></remarks>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal BumonNaibuID As Integer, ByVal KamokuNaibuID As Integer, ByVal KiKbn As String, _
                                         Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0) As DataSet
        Dim prms As ParameterCollection = New ParameterCollection()
        Dim sql As String = ""
        ' Filters on all five columns, narrowing the result to the rows for one department,
        ' account and KiKbn within the office and internal ID.
        sql += "SELECT * "
        sql += "FROM M_ZaiBumonYosan "
        sql += "where JimushoID = @JimushoID "
        sql += "AND "
        sql += "NaibuID = @NaibuID "
        sql += "AND "
        sql += "BumonNaibuID = @BumonNaibuID "
        sql += "AND "
        sql += "KamokuNaibuID = @KamokuNaibuID "
        sql += "AND "
        sql += "KiKbn = @KiKbn "
        sql += "ORDER BY "
        sql += "JimushoID, "
        sql += "NaibuID, "
        sql += "BumonNaibuID, "
        sql += "KamokuNaibuID, "
        sql += "KiKbn"

        ' One parameter per placeholder; BumonNaibuID and KamokuNaibuID are Integers, while KiKbn
        ' is passed as the String the caller gives.
        prms.Add("@JimushoID", JimushoID)
        prms.Add("@NaibuID", NaibuID)
        prms.Add("@BumonNaibuID", BumonNaibuID)
        prms.Add("@KamokuNaibuID", KamokuNaibuID)
        prms.Add("@KiKbn", KiKbn)

        ' Same connection choice as the office-wide overload; pass con and trans to read rows the
        ' caller has just written in that transaction.
        If con Is Nothing Then
            SelectInfo = ExecSelect(sql, prms, AddressOf GetZaiBumonYosanSet, DataVersion)
        Else
            SelectInfo = ExecSelect(con, trans, sql, prms, AddressOf GetZaiBumonYosanSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' 予算執行部門情報の新しい DataSet オブジェクトを作成する
    ''' </summary>
    ''' <returns>新規生成された DataSet オブジェクト</returns>
    ''' <remarks></remarks>
    Private Function GetZaiBumonYosanSet() As DataSet
        ' Passed as the factory delegate to every ExecSelect in this class, so each select gets a
        ' fresh typed ZaiBumonYosanData set rather than a plain DataSet.
        Dim ds As DataSet = New ZaiBumonYosanData()
        ' Makes string comparisons inside the DataSet (Select, filters, unique constraints)
        ' case-sensitive, so key values differing only in letter case stay distinct.
        ds.CaseSensitive = True
        Return ds
    End Function

    ''' <summary>
    ''' 一括追加。INSERT SQL 文を発行し、新しい行をデータベースに追加します。
    ''' </summary>
    ''' <param name="ds">行を追加するのに使用する DataSet</param>
    ''' <param name="con">使用する SqlConnection</param>
    ''' <param name="trans">使用する SqlTransaction</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>挿入された行の数</returns>
    ''' <remarks></remarks>
    Public Overrides Function InsertInfo(ByVal ds As DataSet, _
        Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, _
        Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo
        ' Unlike the other DAC classes here, which call MyBase.InsertInfo, this one goes through
        ' the base InsertInfoBulkCopy; DataVersion and UserID pass through unchanged.
        Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)
    End Function

    ''' <summary>
    ''' UPDATE SQL 文を発行し、DataSet の変更をデータベースに適用します。
    ''' </summary>
    ''' <param name="ds">更新するのに使用する DataSet</param>
    ''' <param name="con">使用する SqlConnection</param>
    ''' <param name="trans">使用する SqlTransaction</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>更新された行の数</returns>
    ''' <remarks></remarks>
    Public Overrides Function UpdateInfo(ByVal ds As DataSet, _
        Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, _
        Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo
        ' No SQL is built here, so which rows change depends wholly on the DataSet the caller
        ' supplies and on the base UpdateInfo.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function

    ''' <summary>
    ''' 予算執行部門情報テーブルの指定された条件のレコードを削除する
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>処理件数</returns>
    ''' <remarks></remarks>
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
                                         Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo
        Dim prms As ParameterCollection = New ParameterCollection()
        Dim sql As String = ""
        ' Removes every row for the office and internal ID across all departments, accounts and
        ' KiKbn values in a single statement.
        sql += "DELETE FROM M_ZaiBumonYosan "
        sql += "WHERE (JimushoID = @JimushoID) "
        sql += "AND "
        sql += "(NaibuID = @NaibuID)"

        prms.Add("@JimushoID", JimushoID)
        prms.Add("@NaibuID", NaibuID)

        ' Passing con and trans lets this delete commit or roll back together with the caller's
        ' other work on that transaction.
        If con Is Nothing Then
            DeleteInfo = ExecDelete(sql, prms, DataVersion)
        Else
            DeleteInfo = ExecDelete(con, trans, sql, prms, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' 予算執行部門情報テーブルの指定された条件のレコードを削除する
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="BumonNaibuID">部門内部ID</param>
    ''' <param name="KamokuNaibuID">勘定科目内部ID</param>
    ''' <param name="KiKbn">期区分</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>処理件数</returns>
    ''' <remarks></remarks>
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal BumonNaibuID As Integer, ByVal KamokuNaibuID As Integer, ByVal KiKbn As String, _
                                         Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0) As Integer
        Dim prms As ParameterCollection = New ParameterCollection()
        Dim sql As String = ""
        ' Deletes only the rows matching all five values. Each closing parenthesis ends a token,
        ' so the following "AND " needs no leading space.
        sql += "DELETE FROM M_ZaiBumonYosan "
        sql += "WHERE (JimushoID = @JimushoID) "
        sql += "AND "
        sql += "(NaibuID = @NaibuID)"
        sql += "AND "
        sql += "(BumonNaibuID = @BumonNaibuID)"
        sql += "AND "
        sql += "(KamokuNaibuID = @KamokuNaibuID)"
        sql += "AND "
        sql += "(KiKbn = @KiKbn)"

        ' Binding is by name, so the order of these Add calls does not have to follow the
        ' placeholder order.
        prms.Add("@JimushoID", JimushoID)
        prms.Add("@NaibuID", NaibuID)
        prms.Add("@BumonNaibuID", BumonNaibuID)
        prms.Add("@KamokuNaibuID", KamokuNaibuID)
        prms.Add("@KiKbn", KiKbn)

        ' The returned count is whatever ExecDelete reports for this statement; no rows matching
        ' is not treated specially here.
        If con Is Nothing Then
            DeleteInfo = ExecDelete(sql, prms, DataVersion)
        Else
            DeleteInfo = ExecDelete(con, trans, sql, prms, DataVersion)
        End If
    End Function

End Class
