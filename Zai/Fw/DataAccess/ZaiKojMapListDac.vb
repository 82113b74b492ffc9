' Reads and deletes rows of table M_ZaiKojMapList for one JimushoID, either for the whole
' JimushoID or narrowed to one GyoshuKbn and YosoKbn pair. It also passes inserts and updates of a
' ZaiKojMapListData set on to ZaiDacBase. Each query method builds its SQL text and binds its
' values in a ParameterCollection. It then picks the ZaiDacBase overload by whether a connection
' was given, so a caller that passes con and trans keeps the work inside its own transaction.
' Select results go into the ZaiKojMapListData that GetZaiKojMapListSet creates. Of the overloads,
' only the JimushoID-and-NaibuID forms of SelectInfo and DeleteInfo are bound to ZaiDacInterface.
Imports Jalnorex.Ixvorio.Framework.Common
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports System.Data
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' ZaiKojMapListデータアクセスクラス
''' </summary>
''' <remarks></remarks>
Public Class ZaiKojMapListDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

#Region "データセットID"

    ''' <summary>型付データセットのデータセットID</summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            ' This string equals the name of the typed DataSet class that GetZaiKojMapListSet
            ' creates, so the identifier and the object the select methods return refer to the
            ' same type.
            Return "ZaiKojMapListData"
        End Get
    End Property

#End Region

#Region "削除SELECT処理"
    ''' <summary>
    ''' ZaiKojMapList削除SELECT処理　事務所IDをキーに取得します。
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
        ' Every fragment but the last ends in a space so the pieces stay separate tokens when
        ' joined; the finished text reads "SELECT * FROM  M_ZaiKojMapList where JimushoID =
        ' @JimushoID ORDER BY JimushoID".
        sql = ""
        sql = sql & "SELECT * "
        sql = sql & "FROM  M_ZaiKojMapList "
        sql = sql & "where JimushoID = @JimushoID "
        ' Every returned row already carries the given JimushoID, so this ordering does not rank
        ' the rows of the result against each other.
        sql = sql & "ORDER BY "
        sql = sql & "JimushoID"

        'パラメータの設定
        Params.Add("@JimushoID", JimushoID)

        ' With no connection, the overload without con and trans is used. A supplied connection
        ' goes to the other overload along with trans, which is passed as given even when it is
        ' Nothing.
        If con Is Nothing Then
            ' GetZaiKojMapListSet is handed over as a delegate rather than called here, and each
            ' call of it builds a new ZaiKojMapListData.
            Return MyBase.ExecSelect(sql, Params, AddressOf GetZaiKojMapListSet, DataVersion)
        Else
            Return MyBase.ExecSelect(con, trans, sql, Params, AddressOf GetZaiKojMapListSet, DataVersion)
        End If

    End Function
#End Region

#Region "更新用SELECT処理"
    ''' <summary>
    ''' ZaiKojMapList更新SELECT処理　事務所ID,業種区分,用地区分をキーに取得します。
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="GyoshuKbn">業種区分</param>
    ''' <param name="YosoKbn">用地区分</param>
    ''' <param name="con">sql接続子</param>
    ''' <param name="trans">sqlトランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>データセット</returns>
    ''' <remarks></remarks>
    Public Function SelectInfo(ByVal JimushoID As String, ByVal GyoshuKbn As String, ByVal YosoKbn As String, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet
        'パラメータコレクションの作成
        Dim Params As New DacBase.ParameterCollection

        'ＳＱＬ文の構築
        Dim sql As String
        ' The three conditions are joined by AND, so a row comes back only when all three columns
        ' match; for JimushoID "A01", GyoshuKbn "1" and YosoKbn "2", rows with GyoshuKbn "1" but
        ' another YosoKbn are left out.
        sql = ""
        sql = sql & "SELECT * "
        sql = sql & "FROM  M_ZaiKojMapList "
        sql = sql & "where JimushoID = @JimushoID "
        sql = sql & "AND "
        sql = sql & "GyoshuKbn = @GyoshuKbn "
        sql = sql & "AND "
        sql = sql & "YosoKbn = @YosoKbn "
        sql = sql & "ORDER BY "
        sql = sql & "JimushoID, "
        sql = sql & "GyoshuKbn, "
        sql = sql & "YosoKbn"

        'パラメータの設定
        Params.Add("@JimushoID", JimushoID)
        ' The names added here must match the @ placeholders in the SQL text; SQL Server rejects a
        ' command whose placeholder has no value bound.
        Params.Add("@GyoshuKbn", GyoshuKbn)
        Params.Add("@YosoKbn", YosoKbn)

        ' The same connection rule applies as in the JimushoID-only select, so both overloads
        ' behave alike inside or outside a caller's transaction.
        If con Is Nothing Then
            Return MyBase.ExecSelect(sql, Params, AddressOf GetZaiKojMapListSet, DataVersion)
        Else
            Return MyBase.ExecSelect(con, trans, sql, Params, AddressOf GetZaiKojMapListSet, DataVersion)
        End If

    End Function
#End Region

#Region "データセットの取得"
    ''' <summary>
    ''' データセットを取得します。
    ''' </summary>
    ''' <returns>データセット</returns>
    ''' <remarks></remarks>
    Private Function GetZaiKojMapListSet() As DataSet
        ' Setting CaseSensitive makes string comparisons inside the DataSet case sensitive (Select
        ' filters, sorting, unique constraints), so values such as "a" and "A" count as different
        ' keys.
        Dim ChildData As New ZaiKojMapListData
        ChildData.CaseSensitive = True
        Return ChildData
    End Function
#End Region

#Region "データ挿入処理"
    ''' <summary>
    ''' ZaiKojMapList挿入処理
    ''' </summary>
    ''' <param name="ds">ZaiKojMapListData</param>
    ''' <param name="con">sql接続子</param>
    ''' <param name="trans">sqlトランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <param name="UserID">ユーザＩＤ</param>
    ''' <returns>更新件数</returns>
    ''' <remarks></remarks>
    Public Overrides Function InsertInfo(ByVal ds As DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo
        ' All arguments pass straight through to the base InsertInfo, and the row count it returns
        ' is returned unchanged.
        Return MyBase.InsertInfo(ds, con, trans, DataVersion, UserID)
    End Function
#End Region

#Region "データ更新処理"
    ''' <summary>
    ''' ZaiKojMapList更新処理
    ''' </summary>
    ''' <param name="ds">ZaiKojMapListData</param>
    ''' <param name="con">sql接続子</param>
    ''' <param name="trans">sqlトランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <param name="UserID">ユーザＩＤ</param>
    ''' <returns>更新件数</returns>
    ''' <remarks></remarks>
    Public Overrides Function UpdateInfo(ByVal ds As DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo
        ' UpdateInfo adds nothing of its own: the base implementation receives the same arguments
        ' and its count is passed back.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function
#End Region

#Region "データ削除処理"
    ''' <summary>
    ''' ZaiKojMapList削除処理　事務所IDをキーに行います。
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

        ' With only the JimushoID condition, this removes every M_ZaiKojMapList row of that
        ' JimushoID, whatever its GyoshuKbn and YosoKbn.
        strSql = strSql & "DELETE FROM M_ZaiKojMapList "
        strSql = strSql & "WHERE (JimushoID = @JimushoID) "

        'パラメータの設定
        Params.Add("@JimushoID", JimushoID)

        ' The deleted-row count from ExecDelete is the return value; zero means no row matched.
        If con Is Nothing Then
            Return MyBase.ExecDelete(strSql, Params, DataVersion)
        Else
            Return MyBase.ExecDelete(con, trans, strSql, Params, DataVersion)
        End If

    End Function
    ''' <summary>
    ''' ZaiKojMapList削除処理　事務所ID,業種区分,用地区分をキーに行います。
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="GyoshuKbn">業種区分</param>
    ''' <param name="YosoKbn">用地区分</param>
    ''' <param name="con">sql接続子</param>
    ''' <param name="trans">sqlトランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>削除件数</returns>
    ''' <remarks></remarks>
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal GyoshuKbn As String, ByVal YosoKbn As String, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer
        'パラメータコレクションの作成
        Dim Params As New ParameterCollection

        'SQL文の構築
        Dim strSql As String = ""

        ' Unlike the JimushoID-only delete above, this removes at most the rows of one JimushoID,
        ' GyoshuKbn and YosoKbn combination.
        strSql = strSql & "DELETE FROM M_ZaiKojMapList "
        strSql = strSql & "WHERE (JimushoID = @JimushoID) "
        strSql = strSql & "AND "
        strSql = strSql & "(GyoshuKbn = @GyoshuKbn) "
        strSql = strSql & "AND "
        strSql = strSql & "(YosoKbn = @YosoKbn)"

        'パラメータの設定
        Params.Add("@JimushoID", JimushoID)
        ' Both keys are bound as strings, matching the String parameters of this overload.
        Params.Add("@GyoshuKbn", GyoshuKbn)
        Params.Add("@YosoKbn", YosoKbn)

        ' The choice of ExecDelete overload follows the same rule as the select methods: with no
        ' connection, the overload without con and trans is used.
        If con Is Nothing Then
            Return MyBase.ExecDelete(strSql, Params, DataVersion)
        Else
            Return MyBase.ExecDelete(con, trans, strSql, Params, DataVersion)
        End If

    End Function
#End Region

End Class
