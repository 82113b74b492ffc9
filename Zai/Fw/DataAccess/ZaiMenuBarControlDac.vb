' Reads and deletes rows of table M_ZaiMenuBarControl, either all rows of one JimushoID or the
' rows of one JimushoID and MenuID. Inserts and updates of a ZaiMenuBarControlData set are
' forwarded to ZaiDacBase. Each query concatenates its SQL, binds the keys as named parameters,
' and calls ExecSelect or ExecDelete. It uses the overload with con and trans only when a
' connection is supplied, so callers can enlist the work in their own transaction. Overloads that
' share a name are told apart by the type of the second argument: an Integer NaibuID picks the
' ZaiDacInterface method and a String MenuID picks the MenuID form.
Imports Jalnorex.Ixvorio.Framework.Common
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.Library
Imports System.Data
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' ZaiMenuBarControlデータアクセスクラス
''' </summary>
''' <remarks></remarks>
Public Class ZaiMenuBarControlDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

#Region "データセットID"
    ''' <summary>型付データセットのデータセットID</summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            ' This string equals the name of the DataSet class GetZaiMenuBarControlSet creates, so
            ' the identifier and the returned set agree.
            Return "ZaiMenuBarControlData"
        End Get
    End Property
#End Region

#Region "削除用SELECT処理"
    ''' <summary>
    ''' ZaiMenuBarControl削除SELECT処理　事務所IDをキーに取得します。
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
        ' The joined text is "SELECT * FROM M_ZaiMenuBarControl where JimushoID = @JimushoID ORDER
        ' BY JimushoID"; each fragment but the last ends in a space to keep the tokens apart.
        sql = ""
        sql = sql & "SELECT * "
        sql = sql & "FROM M_ZaiMenuBarControl "
        sql = sql & "where JimushoID = @JimushoID "
        sql = sql & "ORDER BY "
        ' Every row returned already shares the given JimushoID, so this ordering does not rank
        ' rows within the result.
        sql = sql & "JimushoID"

        'パラメータの設定
        Params.Add("@JimushoID", JimushoID)

        ' With no connection, the overload without con and trans is used; with one, the caller's
        ' connection and transaction go to the other overload.
        If con Is Nothing Then
            ' GetZaiMenuBarControlSet is passed by address as the factory for the result set; each
            ' call of it builds a new ZaiMenuBarControlData.
            Return MyBase.ExecSelect(sql, Params, AddressOf GetZaiMenuBarControlSet, DataVersion)
        Else
            Return MyBase.ExecSelect(con, trans, sql, Params, AddressOf GetZaiMenuBarControlSet, DataVersion)
        End If

    End Function
#End Region

#Region "更新用SELECT処理"
    ''' <summary>
    ''' ZaiMenuBarControl更新SELECT処理　事務所ID,メニューIDをキーに取得します。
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
        ' A String second argument, as in SelectInfo("A01", "M01"), resolves to this overload; an
        ' Integer one, as in SelectInfo("A01", 0), resolves to the JimushoID-only interface
        ' method.
        sql = ""
        sql = sql & "SELECT * "
        sql = sql & "FROM M_ZaiMenuBarControl "
        sql = sql & "where JimushoID = @JimushoID "
        sql = sql & "AND "
        ' With AND, only rows matching both the JimushoID and the MenuID come back.
        sql = sql & "MenuID = @MenuID "
        sql = sql & "ORDER BY "
        sql = sql & "JimushoID, "
        sql = sql & "MenuID"

        'パラメータの設定
        Params.Add("@JimushoID", JimushoID)
        ' MenuID is bound as a String under the same name as its placeholder in the SQL text.
        Params.Add("@MenuID", MenuID)

        ' The same connection rule applies as in the JimushoID-only select.
        If con Is Nothing Then
            Return MyBase.ExecSelect(sql, Params, AddressOf GetZaiMenuBarControlSet, DataVersion)
        Else
            Return MyBase.ExecSelect(con, trans, sql, Params, AddressOf GetZaiMenuBarControlSet, DataVersion)
        End If

    End Function
#End Region

#Region "データセットの取得"
    ''' <summary>
    ''' データセットを取得します。
    ''' </summary>
    ''' <returns>データセット</returns>
    ''' <remarks></remarks>
    Private Function GetZaiMenuBarControlSet() As DataSet
        ' CaseSensitive = True makes this DataSet compare strings case sensitively in filters,
        ' sorts and constraints, so MenuID values "m01" and "M01" are different keys.
        Dim ChildData As New ZaiMenuBarControlData
        ChildData.CaseSensitive = True
        Return ChildData
    End Function
#End Region

#Region "データ挿入処理"
    ''' <summary>
    ''' ZaiMenuBarControl挿入処理
    ''' </summary>
    ''' <param name="ds">ZaiMenuBarControlData</param>
    ''' <param name="con">sql接続子</param>
    ''' <param name="trans">sqlトランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <param name="UserID">ユーザＩＤ</param>
    ''' <returns>更新件数</returns>
    ''' <remarks></remarks>
    Public Overrides Function InsertInfo(ByVal ds As DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo
        ' All arguments pass through to the base InsertInfo, and its row count is returned
        ' unchanged.
        Return MyBase.InsertInfo(ds, con, trans, DataVersion, UserID)
    End Function
#End Region

#Region "データ更新処理"
    ''' <summary>
    ''' ZaiMenuBarControl更新処理
    ''' </summary>
    ''' <param name="ds">ZaiMenuBarControlData</param>
    ''' <param name="con">sql接続子</param>
    ''' <param name="trans">sqlトランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <param name="UserID">ユーザＩＤ</param>
    ''' <returns>更新件数</returns>
    ''' <remarks></remarks>
    Public Overrides Function UpdateInfo(ByVal ds As DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo
        ' Updates are handled entirely by the base UpdateInfo with the same arguments.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function
#End Region

#Region "データ削除処理"
    ''' <summary>
    ''' ZaiMenuBarControl削除処理　事務所IDをキーに行います。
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

        ' With only the JimushoID condition, this removes every M_ZaiMenuBarControl row of that
        ' JimushoID, whatever its MenuID.
        strSql = strSql & "DELETE FROM M_ZaiMenuBarControl "
        strSql = strSql & "WHERE (JimushoID = @JimushoID) "

        'パラメータの設定
        Params.Add("@JimushoID", JimushoID)

        ' The count from ExecDelete is returned unchanged whichever overload runs; zero means
        ' nothing matched.
        If con Is Nothing Then
            Return MyBase.ExecDelete(strSql, Params, DataVersion)
        Else
            Return MyBase.ExecDelete(con, trans, strSql, Params, DataVersion)
        End If

    End Function
    ''' <summary>
    ''' ZaiMenuBarControl削除処理　事務所ID,メニューIDをキーに行います。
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

        ' Limits the delete to the rows of one JimushoID and MenuID pair.
        strSql = strSql & "DELETE FROM M_ZaiMenuBarControl "
        strSql = strSql & "WHERE (JimushoID = @JimushoID) "
        strSql = strSql & "AND "
        strSql = strSql & "(MenuID = @MenuID)"

        'パラメータの設定
        Params.Add("@JimushoID", JimushoID)
        ' MenuID is bound as a String; overload resolution on that type separates this method from
        ' the interface DeleteInfo.
        Params.Add("@MenuID", MenuID)

        ' The overload with con and trans is used only when a connection is given.
        If con Is Nothing Then
            Return MyBase.ExecDelete(strSql, Params, DataVersion)
        Else
            Return MyBase.ExecDelete(con, trans, strSql, Params, DataVersion)
        End If

    End Function
#End Region

End Class
