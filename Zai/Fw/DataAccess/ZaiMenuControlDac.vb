' Reads and deletes rows of table M_ZaiMenuControl, either all rows of one JimushoID or only those
' of one JimushoID and MenuID. Inserts and updates of a ZaiMenuControlData set go to the base
' ZaiDacBase methods. Each query builds parameterized SQL and runs it through ExecSelect or
' ExecDelete, using the overload with con and trans only when the caller passes a connection.
' Same-named overloads are resolved by the type of their second argument. An Integer NaibuID
' selects the ZaiDacInterface method, and a String MenuID selects the MenuID one.
Imports Jalnorex.Ixvorio.Framework.Common
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.Library
Imports System.Data
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' ZaiMenuControlデータアクセスクラス
''' </summary>
''' <remarks></remarks>
Public Class ZaiMenuControlDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

#Region "データセットID"
    ''' <summary>型付データセットのデータセットID</summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            ' This string equals the name of the DataSet class built by GetZaiMenuControlSet.
            Return "ZaiMenuControlData"
        End Get
    End Property
#End Region

#Region "削除用SELECT処理"
    ''' <summary>
    ''' ZaiMenuControl削除SELECT処理　事務所IDをキーに取得します。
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
        ' Joined, the text is "SELECT * FROM M_ZaiMenuControl where JimushoID = @JimushoID ORDER
        ' BY JimushoID"; the trailing spaces keep the tokens apart.
        sql = ""
        sql = sql & "SELECT * "
        sql = sql & "FROM M_ZaiMenuControl "
        sql = sql & "where JimushoID = @JimushoID "
        sql = sql & "ORDER BY "
        ' Every returned row has the same JimushoID, so this ordering does not rank the rows
        ' within the result.
        sql = sql & "JimushoID"

        'パラメータの設定
        Params.Add("@JimushoID", JimushoID)

        ' No connection means the overload without con and trans is used; otherwise the caller's
        ' connection and transaction are passed through as given.
        If con Is Nothing Then
            ' The address of GetZaiMenuControlSet is passed so the base can obtain an empty
            ' ZaiMenuControlData; each call of it returns a new instance.
            Return MyBase.ExecSelect(sql, Params, AddressOf GetZaiMenuControlSet, DataVersion)
        Else
            Return MyBase.ExecSelect(con, trans, sql, Params, AddressOf GetZaiMenuControlSet, DataVersion)
        End If

    End Function
#End Region

#Region "更新用SELECT処理"
    ''' <summary>
    ''' ZaiMenuControl更新SELECT処理　事務所ID,メニューIDをキーに取得します。
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="MenuID">メニューID</param>
    ''' <param name="con">sql接続子</param>
    ''' <param name="trans">sqlトランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>データセット</returns>
    ''' <remarks></remarks>
    Public Function SelectInfo(ByVal JimushoID As String, ByVal MenuID As String, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet
        'パラメータコレクションの作成
        Dim Params As New DacBase.ParameterCollection

        'ＳＱＬ文の構築
        Dim sql As String
        ' Calling SelectInfo("A01", "M01") resolves to this overload because MenuID is a String,
        ' while SelectInfo("A01", 0) resolves to the interface method.
        sql = ""
        sql = sql & "SELECT * "
        sql = sql & "FROM M_ZaiMenuControl "
        sql = sql & "where JimushoID = @JimushoID "
        sql = sql & "AND "
        ' The AND means a row must match both the JimushoID and the MenuID to be returned.
        sql = sql & "MenuID = @MenuID "
        sql = sql & "ORDER BY "
        sql = sql & "JimushoID, "
        sql = sql & "MenuID"

        'パラメータの設定
        Params.Add("@JimushoID", JimushoID)
        ' The parameter name must match the @MenuID placeholder, or SQL Server rejects the
        ' command.
        Params.Add("@MenuID", MenuID)

        ' The same connection rule applies as in the JimushoID-only select.
        If con Is Nothing Then
            Return MyBase.ExecSelect(sql, Params, AddressOf GetZaiMenuControlSet, DataVersion)
        Else
            Return MyBase.ExecSelect(con, trans, sql, Params, AddressOf GetZaiMenuControlSet, DataVersion)
        End If

    End Function
#End Region

#Region "データセットの取得"
    ''' <summary>
    ''' データセットを取得します。
    ''' </summary>
    ''' <returns>データセット</returns>
    ''' <remarks></remarks>
    Private Function GetZaiMenuControlSet() As DataSet
        ' CaseSensitive = True makes string comparisons in this DataSet case sensitive, so "m01"
        ' and "M01" are treated as distinct in filters, sorts and constraints.
        Dim ChildData As New ZaiMenuControlData
        ChildData.CaseSensitive = True
        Return ChildData
    End Function
#End Region

#Region "データ挿入処理"
    ''' <summary>
    ''' ZaiMenuControl挿入処理
    ''' </summary>
    ''' <param name="ds">ZaiMenuControlData</param>
    ''' <param name="con">sql接続子</param>
    ''' <param name="trans">sqlトランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <param name="UserID">ユーザＩＤ</param>
    ''' <returns>更新件数</returns>
    ''' <remarks></remarks>
    Public Overrides Function InsertInfo(ByVal ds As DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo
        ' InsertInfo is passed straight through to the base, with no handling specific to this
        ' table.
        Return MyBase.InsertInfo(ds, con, trans, DataVersion, UserID)
    End Function
#End Region

#Region "データ更新処理"
    ''' <summary>
    ''' ZaiMenuControl更新処理
    ''' </summary>
    ''' <param name="ds">ZaiMenuControlData</param>
    ''' <param name="con">sql接続子</param>
    ''' <param name="trans">sqlトランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <param name="UserID">ユーザＩＤ</param>
    ''' <returns>更新件数</returns>
    ''' <remarks></remarks>
    Public Overrides Function UpdateInfo(ByVal ds As DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo
        ' UpdateInfo forwards the same arguments to the base and returns its count unchanged.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function
#End Region

#Region "データ削除処理"
    ''' <summary>
    ''' ZaiMenuControl削除処理　事務所IDをキーに行います。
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

        ' This delete has no MenuID condition, so it removes all M_ZaiMenuControl rows of the
        ' JimushoID.
        strSql = strSql & "DELETE FROM M_ZaiMenuControl "
        strSql = strSql & "WHERE (JimushoID = @JimushoID) "

        'パラメータの設定
        Params.Add("@JimushoID", JimushoID)

        ' The deleted-row count from ExecDelete is returned as is; zero means nothing matched.
        If con Is Nothing Then
            Return MyBase.ExecDelete(strSql, Params, DataVersion)
        Else
            Return MyBase.ExecDelete(con, trans, strSql, Params, DataVersion)
        End If

    End Function
    ''' <summary>
    ''' ZaiMenuControl削除処理　事務所ID,メニューIDをキーに行います。
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="MenuID">メニューID</param>
    ''' <param name="con">sql接続子</param>
    ''' <param name="trans">sqlトランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>削除件数</returns>
    ''' <remarks></remarks>
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal MenuID As String, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer
        'パラメータコレクションの作成
        Dim Params As New ParameterCollection
        'SQL文の構築
        Dim strSql As String = ""

        ' This delete removes only the rows of the given JimushoID and MenuID pair, leaving the
        ' JimushoID's other menus in place.
        strSql = strSql & "DELETE FROM M_ZaiMenuControl "
        strSql = strSql & "WHERE (JimushoID = @JimushoID) "
        strSql = strSql & "AND "
        strSql = strSql & "(MenuID = @MenuID)"

        'パラメータの設定
        Params.Add("@JimushoID", JimushoID)
        ' MenuID is bound as a String, the type that separates this overload from the interface
        ' DeleteInfo.
        Params.Add("@MenuID", MenuID)

        ' As elsewhere, the overload with con and trans is used only when a connection is
        ' supplied.
        If con Is Nothing Then
            Return MyBase.ExecDelete(strSql, Params, DataVersion)
        Else
            Return MyBase.ExecDelete(con, trans, strSql, Params, DataVersion)
        End If

    End Function
#End Region

End Class
