' Reads and deletes rows of table M_ZaiKoteihiHiritsuGenpon, by JimushoID alone or by JimushoID,
' KamokuTaikeiNaibuID, KamokuNaibuID and PatternKbn together. It forwards inserts and updates of a
' ZaiKoteihiHiritsuGenponData set to ZaiDacBase. It adds GenponDeleteInfo, which hands this
' table's name to the base GenponDeleteInfo. The class implements ZaiDacGenponInterface, yet binds
' most members to ZaiDacInterface names, so that interface is part of what it implements. Each
' query builds parameterized SQL and uses the ExecSelect or ExecDelete overload with con and trans
' only when a connection is supplied. Select results are placed in the set that
' GetZaiKoteihiHiritsuGenponSet creates.
Imports Jalnorex.Ixvorio.Framework.Common
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.Library
Imports System.Data
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' ZaiKoteihiHiritsuGenponデータアクセスクラス
''' </summary>
''' <remarks></remarks>
Public Class ZaiKoteihiHiritsuGenponDac
    Inherits ZaiDacBase
    Implements ZaiDacGenponInterface

#Region "データセットID"

    ''' <summary>型付データセットのデータセットID</summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            ' This string equals the name of the DataSet class that GetZaiKoteihiHiritsuGenponSet
            ' creates.
            Return "ZaiKoteihiHiritsuGenponData"
        End Get
    End Property

#End Region

#Region "削除用SELECT処理"
    ''' <summary>
    ''' ZaiKoteihiHiritsuGenpon削除SELECT処理　事務所IDをキーに取得します。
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
        ' The joined text is "SELECT * FROM  M_ZaiKoteihiHiritsuGenpon where JimushoID =
        ' @JimushoID ORDER BY JimushoID"; the trailing space on each fragment keeps the tokens
        ' apart.
        sql = ""
        sql = sql & "SELECT * "
        sql = sql & "FROM  M_ZaiKoteihiHiritsuGenpon "
        sql = sql & "where JimushoID = @JimushoID "
        sql = sql & "ORDER BY "
        ' All returned rows share the given JimushoID, so this ORDER BY does not rank them against
        ' each other.
        sql = sql & "JimushoID"

        'パラメータの設定
        Params.Add("@JimushoID", JimushoID)

        ' Without a connection, the overload without con and trans is used; with one, the caller's
        ' connection and transaction are passed through.
        If con Is Nothing Then
            ' The factory GetZaiKoteihiHiritsuGenponSet is passed as a delegate; each call of it
            ' returns a new case-sensitive typed set.
            Return MyBase.ExecSelect(sql, Params, AddressOf GetZaiKoteihiHiritsuGenponSet, DataVersion)
        Else
            Return MyBase.ExecSelect(con, trans, sql, Params, AddressOf GetZaiKoteihiHiritsuGenponSet, DataVersion)
        End If

    End Function
#End Region

#Region "更新用SELECT処理"
    ''' <summary>
    ''' ZaiKoteihiHiritsuGenpon更新SELECT処理　事務所ID,科目体系内部ID,科目内部ID,パターン区分をキーに取得します。
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="KamokuTaikeiNaibuID">科目体系内部ID</param>
    ''' <param name="KamokuNaibuID">科目内部ID</param>
    ''' <param name="PatternKbn">パターン区分</param>
    ''' <param name="con">sql接続子</param>
    ''' <param name="trans">sqlトランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>データセット</returns>
    ''' <remarks></remarks>
    Public Function SelectInfo(ByVal JimushoID As String, ByVal KamokuTaikeiNaibuID As Integer, ByVal KamokuNaibuID As Integer, ByVal PatternKbn As String, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet
        'パラメータコレクションの作成
        Dim Params As New DacBase.ParameterCollection

        'ＳＱＬ文の構築
        Dim sql As String
        ' This overload differs from the interface one by arity (four keys instead of two), which
        ' is how a call picks between them.
        sql = ""
        sql = sql & "SELECT * "
        sql = sql & "FROM  M_ZaiKoteihiHiritsuGenpon "
        sql = sql & "where JimushoID = @JimushoID "
        sql = sql & "AND "
        sql = sql & "KamokuTaikeiNaibuID = @KamokuTaikeiNaibuID "
        sql = sql & "AND "
        sql = sql & "KamokuNaibuID = @KamokuNaibuID "
        sql = sql & "AND "
        ' With AND across all four keys, for JimushoID "A01", KamokuTaikeiNaibuID 1, KamokuNaibuID
        ' 20 and PatternKbn "2", rows of the same JimushoID with another PatternKbn are not
        ' returned.
        sql = sql & "PatternKbn = @PatternKbn "
        sql = sql & "ORDER BY "
        sql = sql & "JimushoID, "
        sql = sql & "KamokuTaikeiNaibuID, "
        sql = sql & "KamokuNaibuID, "
        sql = sql & "PatternKbn"

        'パラメータの設定
        Params.Add("@JimushoID", JimushoID)
        ' The two Integer keys are bound as Integers and PatternKbn as a String, matching the
        ' method parameters; each @ name must match its placeholder.
        Params.Add("@KamokuTaikeiNaibuID", KamokuTaikeiNaibuID)
        Params.Add("@KamokuNaibuID", KamokuNaibuID)
        Params.Add("@PatternKbn", PatternKbn)

        ' The same connection rule applies as in the single-key select.
        If con Is Nothing Then
            Return MyBase.ExecSelect(sql, Params, AddressOf GetZaiKoteihiHiritsuGenponSet, DataVersion)
        Else
            Return MyBase.ExecSelect(con, trans, sql, Params, AddressOf GetZaiKoteihiHiritsuGenponSet, DataVersion)
        End If

    End Function
#End Region

#Region "データセットの取得"
    ''' <summary>
    ''' データセットを取得します。
    ''' </summary>
    ''' <returns>データセット</returns>
    ''' <remarks></remarks>
    Private Function GetZaiKoteihiHiritsuGenponSet() As DataSet
        ' CaseSensitive = True makes string comparisons in this DataSet's filters, sorts and
        ' constraints case sensitive, so "a" and "A" are different values.
        Dim ChildData As New ZaiKoteihiHiritsuGenponData
        ChildData.CaseSensitive = True
        Return ChildData
    End Function
#End Region

#Region "データ挿入処理"
    ''' <summary>
    ''' ZaiKoteihiHiritsuGenpon挿入処理
    ''' </summary>
    ''' <param name="ds">ZaiKoteihiHiritsuGenponData</param>
    ''' <param name="con">sql接続子</param>
    ''' <param name="trans">sqlトランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <param name="UserID">ユーザＩＤ</param>
    ''' <returns>更新件数</returns>
    ''' <remarks></remarks>
    Public Overrides Function InsertInfo(ByVal ds As DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo
        ' Inserts go through InsertInfoBulkCopy rather than the base InsertInfo, as in
        ' ZaiKoteihiHiritsuDac; the arguments and the count pass through unchanged.
        Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)
    End Function
#End Region

#Region "データ更新処理"
    ''' <summary>
    ''' ZaiKoteihiHiritsuGenpon更新処理
    ''' </summary>
    ''' <param name="ds">ZaiKoteihiHiritsuGenponData</param>
    ''' <param name="con">sql接続子</param>
    ''' <param name="trans">sqlトランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <param name="UserID">ユーザＩＤ</param>
    ''' <returns>更新件数</returns>
    ''' <remarks></remarks>
    Public Overrides Function UpdateInfo(ByVal ds As DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo
        ' Updates use the ordinary base UpdateInfo, and its count is returned as is.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function
#End Region

#Region "データ削除処理"
    ''' <summary>
    ''' ZaiKoteihiHiritsuGenpon削除処理　事務所IDをキーに行います。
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

        ' With only the JimushoID condition, this removes every M_ZaiKoteihiHiritsuGenpon row of
        ' the JimushoID, across all KamokuTaikeiNaibuID, KamokuNaibuID and PatternKbn values.
        strSql = strSql & "DELETE FROM  M_ZaiKoteihiHiritsuGenpon "
        strSql = strSql & "WHERE (JimushoID = @JimushoID) "

        'パラメータの設定
        Params.Add("@JimushoID", JimushoID)

        ' The count from ExecDelete is returned unchanged; zero means no row matched.
        If con Is Nothing Then
            Return MyBase.ExecDelete(strSql, Params, DataVersion)
        Else
            Return MyBase.ExecDelete(con, trans, strSql, Params, DataVersion)
        End If

    End Function
    ''' <summary>
    ''' ZaiKoteihiHiritsuGenpon削除処理　事務所ID,科目体系内部ID,科目内部ID,パターン区分をキーに行います。
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="KamokuTaikeiNaibuID">科目体系内部ID</param>
    ''' <param name="KamokuNaibuID">科目内部ID</param>
    ''' <param name="PatternKbn">パターン区分</param>
    ''' <param name="con">sql接続子</param>
    ''' <param name="trans">sqlトランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>削除件数</returns>
    ''' <remarks></remarks>
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal KamokuTaikeiNaibuID As Integer, ByVal KamokuNaibuID As Integer, ByVal PatternKbn As String, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer
        'パラメータコレクションの作成
        Dim Params As New ParameterCollection

        'SQL文の構築
        Dim strSql As String = ""

        ' Narrows the delete to one row set keyed by all four columns, unlike the JimushoID-only
        ' delete above.
        strSql = strSql & "DELETE FROM  M_ZaiKoteihiHiritsuGenpon "
        strSql = strSql & "WHERE (JimushoID = @JimushoID) "
        strSql = strSql & "AND "
        strSql = strSql & "(KamokuTaikeiNaibuID = @KamokuTaikeiNaibuID) "
        strSql = strSql & "AND "
        strSql = strSql & "(KamokuNaibuID = @KamokuNaibuID) "
        strSql = strSql & "AND "
        ' This fragment ends the statement, so it carries no trailing space.
        strSql = strSql & "(PatternKbn = @PatternKbn)"

        'パラメータの設定
        Params.Add("@JimushoID", JimushoID)
        ' The parameters are bound with the names and types used by the four-key SelectInfo, so
        ' the same arguments address the same rows in both.
        Params.Add("@KamokuTaikeiNaibuID", KamokuTaikeiNaibuID)
        Params.Add("@KamokuNaibuID", KamokuNaibuID)
        Params.Add("@PatternKbn", PatternKbn)

        ' The overload with con and trans is used only when a connection is passed; trans goes
        ' along as given.
        If con Is Nothing Then
            Return MyBase.ExecDelete(strSql, Params, DataVersion)
        Else
            Return MyBase.ExecDelete(con, trans, strSql, Params, DataVersion)
        End If

    End Function
    ''' <summary>
    ''' Genpon削除処理
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="KamokuTaikeiNaibuID">科目体系内部ID</param>
    ''' <param name="con">sql接続子</param>
    ''' <param name="trans">sqlトランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>削除件数</returns>
    ''' <remarks></remarks>
    Public Function GenponDeleteInfo(ByVal JimushoID As String, ByVal KamokuTaikeiNaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacGenponInterface.GenponDeleteInfo
        ' The base GenponDeleteInfo receives the table name as a literal, which must stay equal to
        ' the table named in this class's other SQL; JimushoID, KamokuTaikeiNaibuID, the
        ' connection, the transaction and DataVersion pass through, and its count is returned.
        Return MyBase.GenponDeleteInfo(JimushoID, KamokuTaikeiNaibuID, "M_ZaiKoteihiHiritsuGenpon", con, trans, DataVersion)
    End Function


#End Region

End Class
