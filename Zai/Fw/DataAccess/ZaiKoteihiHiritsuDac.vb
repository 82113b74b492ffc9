' Reads and deletes rows of table M_ZaiKoteihiHiritsu, keyed by JimushoID and NaibuID and
' optionally narrowed further by KamokuNaibuID and KiKbn. It also forwards inserts and updates of
' a ZaiKoteihiHiritsuData set to ZaiDacBase. Each query method concatenates its SQL, binds its
' keys as named parameters, and runs through ExecSelect or ExecDelete. It uses the overload with
' con and trans only when a connection is supplied. Inserts take a different base method,
' InsertInfoBulkCopy, from the plain InsertInfo the menu and map-list classes call, while updates
' use the ordinary base UpdateInfo. The two-key SelectInfo and DeleteInfo are the ones bound to
' ZaiDacInterface.
Imports Jalnorex.Ixvorio.Framework.Common
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports System.Data
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' ZaiKoteihiHiritsuデータアクセスクラス
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("11.0.0")> _
Public Class ZaiKoteihiHiritsuDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

#Region "データセットID"

    ''' <summary>型付データセットのデータセットID</summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            ' This string equals the name of the DataSet class GetZaiKoteihiHiritsuSet creates, so
            ' the identifier and the returned set agree.
            Return "ZaiKoteihiHiritsuData"
        End Get
    End Property

#End Region

#Region "削除用SELECT処理"
    ''' <summary>
    ''' ZaiKoteihiHiritsu削除SELECT処理　事務所ID,内部IDをキーに取得します。
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="con">sql接続子</param>
    ''' <param name="trans">sqlトランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>データセット</returns>
    ''' <remarks></remarks>
    Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet Implements ZaiDacInterface.SelectInfo
        'パラメータコレクションの作成
        Dim Params As New DacBase.ParameterCollection

        'ＳＱＬ文の構築
        Dim sql As String
        ' The text is built in pieces, each ending in a space, giving "SELECT * FROM
        ' M_ZaiKoteihiHiritsu where JimushoID = @JimushoID AND NaibuID = @NaibuID ORDER BY
        ' JimushoID, NaibuID".
        sql = ""
        sql = sql & "SELECT * "
        sql = sql & "FROM  M_ZaiKoteihiHiritsu "
        sql = sql & "where JimushoID = @JimushoID "
        sql = sql & "AND "
        ' NaibuID takes part in the filter here, so one call returns only the rows of one
        ' JimushoID and NaibuID pair.
        sql = sql & "NaibuID = @NaibuID "
        sql = sql & "ORDER BY "
        sql = sql & "JimushoID, "
        sql = sql & "NaibuID"

        'パラメータの設定
        Params.Add("@JimushoID", JimushoID)
        ' NaibuID is bound as an Integer, the type of the method parameter.
        Params.Add("@NaibuID", NaibuID)

        ' With no connection, the ExecSelect overload without con and trans is used. Otherwise the
        ' caller's connection and transaction are passed through, so the read runs in that
        ' caller's transaction.
        If con Is Nothing Then
            ' The address of GetZaiKoteihiHiritsuSet is passed, not its result, so ExecSelect
            ' decides when the empty typed set is built; each call of the function yields a fresh
            ' instance.
            Return MyBase.ExecSelect(sql, Params, AddressOf GetZaiKoteihiHiritsuSet, DataVersion)
        Else
            Return MyBase.ExecSelect(con, trans, sql, Params, AddressOf GetZaiKoteihiHiritsuSet, DataVersion)
        End If

    End Function
#End Region

#Region "更新用SELECT処理"
    ''' <summary>
    ''' ZaiKoteihiHiritsu更新SELECT処理　事務所ID,内部ID,科目内部ID,起区分をキーに取得します。
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="KamokuNaibuID">科目内部ID</param>
    ''' <param name="KiKbn">起区分</param>
    ''' <param name="con">sql接続子</param>
    ''' <param name="trans">sqlトランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>データセット</returns>
    ''' <remarks></remarks>
    Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal KamokuNaibuID As Integer, ByVal KiKbn As String, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet
        'パラメータコレクションの作成
        Dim Params As New DacBase.ParameterCollection

        'ＳＱＬ文の構築
        Dim sql As String
        ' The four-key overload differs from the two-key one by arity alone, so a call with
        ' JimushoID, NaibuID, KamokuNaibuID and KiKbn resolves here, and one with only JimushoID
        ' and NaibuID resolves to the interface method.
        sql = ""
        sql = sql & "SELECT * "
        sql = sql & "FROM  M_ZaiKoteihiHiritsu "
        sql = sql & "where JimushoID = @JimushoID "
        sql = sql & "AND "
        sql = sql & "NaibuID = @NaibuID "
        sql = sql & "AND "
        sql = sql & "KamokuNaibuID = @KamokuNaibuID "
        sql = sql & "AND "
        ' All four conditions are joined by AND; for JimushoID "A01", NaibuID 3, KamokuNaibuID 10
        ' and KiKbn "1", a row with KamokuNaibuID 11 is not returned.
        sql = sql & "KiKbn = @KiKbn "
        sql = sql & "ORDER BY "
        sql = sql & "JimushoID, "
        sql = sql & "NaibuID, "
        sql = sql & "KamokuNaibuID, "
        sql = sql & "KiKbn"

        'パラメータの設定
        Params.Add("@JimushoID", JimushoID)
        ' The two Integer keys and the two String keys are bound with the types of their method
        ' parameters; the @ names must match those in the SQL text.
        Params.Add("@NaibuID", NaibuID)
        Params.Add("@KamokuNaibuID", KamokuNaibuID)
        Params.Add("@KiKbn", KiKbn)

        ' The same connection rule applies as in the two-key select.
        If con Is Nothing Then
            Return MyBase.ExecSelect(sql, Params, AddressOf GetZaiKoteihiHiritsuSet, DataVersion)
        Else
            Return MyBase.ExecSelect(con, trans, sql, Params, AddressOf GetZaiKoteihiHiritsuSet, DataVersion)
        End If

    End Function
#End Region

#Region "データセットの取得"
    ''' <summary>
    ''' データセットを取得します。
    ''' </summary>
    ''' <returns>データセット</returns>
    ''' <remarks></remarks>
    Private Function GetZaiKoteihiHiritsuSet() As DataSet
        ' CaseSensitive = True makes the DataSet compare strings case sensitively in filters,
        ' sorts and constraints, so "a" and "A" stay separate values.
        Dim ChildData As New ZaiKoteihiHiritsuData
        ChildData.CaseSensitive = True
        Return ChildData
    End Function
#End Region

#Region "データ挿入処理"
    ''' <summary>
    ''' ZaiKoteihiHiritsu挿入処理
    ''' </summary>
    ''' <param name="ds">ZaiKoteihiHiritsuData</param>
    ''' <param name="con">sql接続子</param>
    ''' <param name="trans">sqlトランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <param name="UserID">ユーザＩＤ</param>
    ''' <returns>更新件数</returns>
    ''' <remarks></remarks>
    Public Overrides Function InsertInfo(ByVal ds As DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo
        ' Inserts go through InsertInfoBulkCopy instead of the base InsertInfo; all five arguments
        ' and the returned count pass through unchanged.
        Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)
    End Function
#End Region

#Region "データ更新処理"
    ''' <summary>
    ''' ZaiKoteihiHiritsu更新処理
    ''' </summary>
    ''' <param name="ds">ZaiKoteihiHiritsuData</param>
    ''' <param name="con">sql接続子</param>
    ''' <param name="trans">sqlトランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <param name="UserID">ユーザＩＤ</param>
    ''' <returns>更新件数</returns>
    ''' <remarks></remarks>
    Public Overrides Function UpdateInfo(ByVal ds As DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo
        ' Updates use the ordinary base UpdateInfo with the same arguments, and its count is
        ' returned as is.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function
#End Region

#Region "データ削除処理"
    ''' <summary>
    ''' ZaiKoteihiHiritsu削除処理　事務所ID,内部IDをキーに行います。
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="con">sql接続子</param>
    ''' <param name="trans">sqlトランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>削除件数</returns>
    ''' <remarks></remarks>
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo
        'パラメータコレクションの作成
        Dim Params As New ParameterCollection

        'SQL文の構築
        Dim strSql As String = ""

        ' This delete is scoped to one JimushoID and NaibuID pair; every KamokuNaibuID and KiKbn
        ' row under that pair is removed.
        strSql = strSql & "DELETE FROM  M_ZaiKoteihiHiritsu "
        strSql = strSql & "WHERE (JimushoID = @JimushoID) "
        ' The conditions are joined with AND and each one is in parentheses; the final fragment
        ' has no trailing space because nothing follows it.
        strSql = strSql & "AND "
        strSql = strSql & "(NaibuID = @NaibuID)"

        'パラメータの設定
        Params.Add("@JimushoID", JimushoID)
        ' Both key values are bound as parameters named to match the placeholders, with NaibuID as
        ' an Integer.
        Params.Add("@NaibuID", NaibuID)

        ' The deleted-row count from ExecDelete is returned unchanged, whichever overload runs;
        ' zero means nothing matched.
        If con Is Nothing Then
            Return MyBase.ExecDelete(strSql, Params, DataVersion)
        Else
            Return MyBase.ExecDelete(con, trans, strSql, Params, DataVersion)
        End If

    End Function
    ''' <summary>
    ''' ZaiKoteihiHiritsu削除処理　事務所ID,内部ID,科目内部ID,起区分をキーに行います。
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="KamokuNaibuID">科目内部ID</param>
    ''' <param name="KiKbn">起区分</param>
    ''' <param name="con">sql接続子</param>
    ''' <param name="trans">sqlトランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>削除件数</returns>
    ''' <remarks></remarks>
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal KamokuNaibuID As Integer, ByVal KiKbn As String, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer
        'パラメータコレクションの作成
        Dim Params As New ParameterCollection

        'SQL文の構築
        Dim strSql As String = ""

        ' Narrows the delete to a single JimushoID, NaibuID, KamokuNaibuID and KiKbn combination,
        ' leaving other rows of the same NaibuID in place.
        strSql = strSql & "DELETE FROM  M_ZaiKoteihiHiritsu "
        strSql = strSql & "WHERE (JimushoID = @JimushoID) "
        strSql = strSql & "AND "
        strSql = strSql & "(NaibuID = @NaibuID) "
        strSql = strSql & "AND "
        strSql = strSql & "(KamokuNaibuID = @KamokuNaibuID) "
        strSql = strSql & "AND "
        ' The four conditions are joined by AND; the last fragment has no trailing space because
        ' it ends the statement.
        strSql = strSql & "(KiKbn = @KiKbn)"

        'パラメータの設定
        Params.Add("@JimushoID", JimushoID)
        ' The bound names and types follow those of the four-key SelectInfo, so a select and a
        ' delete with the same arguments address the same rows.
        Params.Add("@NaibuID", NaibuID)
        Params.Add("@KamokuNaibuID", KamokuNaibuID)
        Params.Add("@KiKbn", KiKbn)

        ' The connection rule is the same as in the two-key delete: the overload with con and
        ' trans is used only when a connection is given.
        If con Is Nothing Then
            Return MyBase.ExecDelete(strSql, Params, DataVersion)
        Else
            Return MyBase.ExecDelete(con, trans, strSql, Params, DataVersion)
        End If

    End Function
#End Region

End Class
