' Reads and deletes M_ZaiCFZandaka rows through parameterized SQL passed to the inherited
' ExecSelect and ExecDelete helpers, with inserts sent to the base bulk-copy insert and updates to
' the base update. The ZaiDacInterface select and delete narrow to one JimushoID and NaibuID pair.
' A second overload of each adds KiKbn and CFKamokuNaibuID to match a single four-part key. Every
' query method fills a ParameterCollection, concatenates its SQL and picks the helper overload by
' whether a connection was supplied. Selects rely on GetZaiCFZandakaSet for the case-sensitive
' ZaiCFZandakaData they return.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase.ParameterCollection
Imports Jalnorex.Ixvorio.Framework.Library.Attribute


''' <summary>
''' ZaiCFZandakaテーブルのDACクラス
''' </summary>
<ClassVersionAttribute("11.0.0")>
Public Class ZaiCFZandakaDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

#Region "プロパティ定義"

    ''' <summary>
    ''' データセットタイプID
    ''' </summary>
    Public ReadOnly Property TypeDataSetId As String Implements ZaiDacInterface.TypeDataSetId
        Get
            ' This string is the same as the name of the typed DataSet class that
            ' GetZaiCFZandakaSet constructs.
            Return "ZaiCFZandakaData"
        End Get
    End Property

#End Region

#Region "SELECT系メソッド"

    ''' <summary>
    ''' データセットを取得する
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">取得データのバージョン</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing,
                                       Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet Implements ZaiDacInterface.SelectInfo


        '---------------------------------------------'
        'コマンド作成
        '---------------------------------------------'
        Dim pc As ParameterCollection = New ParameterCollection()
        ' The SQL is assembled piece by piece, and the trailing spaces keep keywords and column
        ' names apart.
        Dim sqlText As String = ""

        '---------------------------------------------'
        'SQL文
        '---------------------------------------------'
        sqlText = sqlText + "SELECT * "
        sqlText = sqlText + "FROM M_ZaiCFZandaka "
        sqlText = sqlText + "where JimushoID = @JimushoID "
        sqlText = sqlText + "AND "
        ' NaibuID is a second equality condition, so only rows of one JimushoID and NaibuID pair
        ' are returned.
        sqlText = sqlText + "NaibuID = @NaibuID "
        sqlText = sqlText + "ORDER BY "
        sqlText = sqlText + "JimushoID, "
        ' Both sort keys are fixed by the WHERE clause, so every returned row has the same values
        ' in them.
        sqlText = sqlText + "NaibuID"
        pc.Add("@JimushoID", JimushoID)
        ' The result is "SELECT * FROM M_ZaiCFZandaka where JimushoID = @JimushoID AND NaibuID =
        ' @NaibuID ORDER BY JimushoID, NaibuID".
        pc.Add("@NaibuID", NaibuID)

        '----------------------------------------------'
        'SELECT文の実行
        '----------------------------------------------'
        If con Is Nothing Then
            ' Without a connection, ExecSelect runs with no connection arguments and any trans
            ' value is not passed on.
            Return ExecSelect(sqlText, pc, AddressOf GetZaiCFZandakaSet, DataVersion)
        Else
            ' The caller's connection goes through with trans, which may still be Nothing.
            Return ExecSelect(con, trans, sqlText, pc, AddressOf GetZaiCFZandakaSet, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' The two extra required arguments, KiKbn and CFKamokuNaibuID, set this overload apart from
    ''' the interface SelectInfo. It matches all four key columns.
    ''' </summary>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal KiKbn As String, ByVal CFKamokuNaibuID As Integer, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing,
                                       Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet


        '---------------------------------------------'
        'コマンド作成
        '---------------------------------------------'
        Dim pc As ParameterCollection = New ParameterCollection()
        Dim sqlText As String = ""

        '---------------------------------------------'
        'SQL文
        '---------------------------------------------'
        sqlText = sqlText + "SELECT * "
        sqlText = sqlText + "FROM M_ZaiCFZandaka "
        sqlText = sqlText + "where JimushoID = @JimushoID "
        sqlText = sqlText + "AND "
        sqlText = sqlText + "NaibuID = @NaibuID "
        sqlText = sqlText + "AND "
        sqlText = sqlText + "KiKbn = @KiKbn "
        sqlText = sqlText + "AND "
        ' There are four AND-joined equality conditions, so a row is returned only if it matches
        ' all of them.
        sqlText = sqlText + "CFKamokuNaibuID = @CFKamokuNaibuID "
        sqlText = sqlText + "ORDER BY "
        sqlText = sqlText + "JimushoID, "
        sqlText = sqlText + "NaibuID, "
        sqlText = sqlText + "KiKbn, "
        ' The sort keys repeat the four filter columns in the same order.
        sqlText = sqlText + "CFKamokuNaibuID"
        pc.Add("@JimushoID", JimushoID)
        pc.Add("@NaibuID", NaibuID)
        pc.Add("@KiKbn", KiKbn)
        ' For example, ("A01", 5, "1", 12) binds @JimushoID="A01", @NaibuID=5, @KiKbn="1" and
        ' @CFKamokuNaibuID=12 against the four tokens of the WHERE clause.
        pc.Add("@CFKamokuNaibuID", CFKamokuNaibuID)

        '----------------------------------------------'
        'SELECT文の実行
        '----------------------------------------------'
        If con Is Nothing Then
            ' Same connection branching as the two-key select.
            Return ExecSelect(sqlText, pc, AddressOf GetZaiCFZandakaSet, DataVersion)
        Else
            Return ExecSelect(con, trans, sqlText, pc, AddressOf GetZaiCFZandakaSet, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' This is the factory delegate that both select overloads give to ExecSelect. Each call
    ''' returns a new ZaiCFZandakaData.
    ''' </summary>
    Private Function GetZaiCFZandakaSet() As DataSet
        Dim Ds As New ZaiCFZandakaData
        ' Turns on case-sensitive string comparison for searches and constraints within this
        ' DataSet.
        Ds.CaseSensitive = True
        Return Ds

    End Function

#End Region

#Region "INSERT系メソッド"

    ''' <summary>
    ''' データセットを追加する
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overrides Function InsertInfo(ByVal ds As DataSet, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo

        ' This matches ZaiCFZaimuZandakaDac in using the base InsertInfoBulkCopy rather than the
        ' plain base InsertInfo, with all arguments passed unchanged.
        Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)

    End Function

#End Region

#Region "Update系メソッド"

    ''' <summary>
    ''' データセットを更新する
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overrides Function UpdateInfo(ByVal ds As DataSet,
                                         Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing,
                                         Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing,
                                         Optional ByVal DataVersion As Integer = 0,
                                         Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo

        ' The update is delegated entirely to the base class, and its integer result is returned.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)

    End Function

#End Region

#Region "Delete系メソッド"

    ''' <summary>
    ''' データセットを削除する
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing,
                                       Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo


        '---------------------------------------------'
        'コマンド作成
        '---------------------------------------------'
        Dim pc As ParameterCollection = New ParameterCollection()
        ' The delete text is concatenated in the same way as the selects.
        Dim sqlText As String = ""

        '---------------------------------------------'
        'SQL文
        '---------------------------------------------'
        sqlText = sqlText + "DELETE FROM M_ZaiCFZandaka "
        sqlText = sqlText + "WHERE (JimushoID = @JimushoID) "
        sqlText = sqlText + "AND "
        ' The final condition has no trailing space because nothing follows it.
        sqlText = sqlText + "(NaibuID = @NaibuID)"
        pc.Add("@JimushoID", JimushoID)
        ' Both conditions together remove every row under one JimushoID and NaibuID, across all
        ' KiKbn and CFKamokuNaibuID values.
        pc.Add("@NaibuID", NaibuID)

        '----------------------------------------------'
        'Delete文の実行
        '----------------------------------------------'
        If con Is Nothing Then
            ' Without con, ExecDelete gets only the SQL, the parameters and the version, and trans
            ' is ignored.
            Return ExecDelete(sqlText, pc, DataVersion)
        Else
            ' The caller's connection and transaction are passed on, and the integer from
            ' ExecDelete is returned unchanged.
            Return ExecDelete(con, trans, sqlText, pc, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' Overload resolution picks this four-key delete when KiKbn and CFKamokuNaibuID are supplied.
    ''' It removes only the rows of that exact combination.
    ''' </summary>
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal KiKbn As String, ByVal CFKamokuNaibuID As Integer, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing,
                                       Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer


        '---------------------------------------------'
        'コマンド作成
        '---------------------------------------------'
        Dim pc As ParameterCollection = New ParameterCollection()
        Dim sqlText As String = ""

        '---------------------------------------------'
        'SQL文
        '---------------------------------------------'
        sqlText = sqlText + "DELETE FROM M_ZaiCFZandaka "
        sqlText = sqlText + "WHERE (JimushoID = @JimushoID) "
        sqlText = sqlText + "AND "
        sqlText = sqlText + "(NaibuID = @NaibuID) "
        sqlText = sqlText + "AND "
        sqlText = sqlText + "(KiKbn = @KiKbn) "
        sqlText = sqlText + "AND "
        ' Each condition is in parentheses, and the closing one ends the statement without a
        ' trailing space.
        sqlText = sqlText + "(CFKamokuNaibuID = @CFKamokuNaibuID)"
        pc.Add("@JimushoID", JimushoID)
        pc.Add("@NaibuID", NaibuID)
        pc.Add("@KiKbn", KiKbn)
        ' These names mirror the four tokens above and are bound by name.
        pc.Add("@CFKamokuNaibuID", CFKamokuNaibuID)

        '----------------------------------------------'
        'Delete文の実行
        '----------------------------------------------'
        If con Is Nothing Then
            ' Same branching as the two-key delete: trans is forwarded only together with con.
            Return ExecDelete(sqlText, pc, DataVersion)
        Else
            Return ExecDelete(con, trans, sqlText, pc, DataVersion)
        End If

    End Function

#End Region

End Class
