' Reads and deletes M_ZaiCFZaimuZandaka rows through parameterized SQL passed to the inherited
' ExecSelect and ExecDelete helpers, sends inserts to the base bulk-copy insert and sends updates
' to the base update. Selects and deletes each come in two overloads. The ZaiDacInterface overload
' narrows to JimushoID and NaibuID, and a wider overload adds KiKbn, Renban, ShikibetsuKamokuKbn
' and ShikibetsuKamokuNaibuID to pin one key combination. Every one of them fills a
' ParameterCollection, concatenates the SQL and picks the helper overload by whether a connection
' was passed. Selects use GetZaiCFZaimuZandakaSet as the factory for their case-sensitive
' ZaiCFZaimuZandakaData result.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase.ParameterCollection
Imports Jalnorex.Ixvorio.Framework.Library.Attribute


''' <summary>
''' ZaiCFZaimuZandakaテーブルのDACクラス
''' </summary>
<ClassVersionAttribute("11.0.0")>
Public Class ZaiCFZaimuZandakaDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

#Region "プロパティ定義"

    ''' <summary>
    ''' データセットタイプID
    ''' </summary>
    Public ReadOnly Property TypeDataSetId As String Implements ZaiDacInterface.TypeDataSetId
        Get
            ' This string equals the name of the typed DataSet class that GetZaiCFZaimuZandakaSet
            ' instantiates.
            Return "ZaiCFZaimuZandakaData"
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
        ' The SQL is built by concatenation, and each fragment ends in a space so that adjacent
        ' words stay separate.
        Dim sqlText As String = ""

        '---------------------------------------------'
        'SQL文
        '---------------------------------------------'
        sqlText = sqlText + "SELECT * "
        sqlText = sqlText + "FROM M_ZaiCFZaimuZandaka "
        sqlText = sqlText + "where JimushoID = @JimushoID "
        sqlText = sqlText + "AND "
        ' Unlike in ZaiCFSagakuCheckDac, NaibuID is part of the filter here, so only one JimushoID
        ' and NaibuID pair is returned.
        sqlText = sqlText + "NaibuID = @NaibuID "
        sqlText = sqlText + "ORDER BY "
        sqlText = sqlText + "JimushoID, "
        ' The WHERE clause fixes both sort keys, so the returned rows all share the same values
        ' for them.
        sqlText = sqlText + "NaibuID"
        pc.Add("@JimushoID", JimushoID)
        ' The final text is "SELECT * FROM M_ZaiCFZaimuZandaka where JimushoID = @JimushoID AND
        ' NaibuID = @NaibuID ORDER BY JimushoID, NaibuID", and both names match their tokens.
        pc.Add("@NaibuID", NaibuID)

        '----------------------------------------------'
        'SELECT文の実行
        '----------------------------------------------'
        If con Is Nothing Then
            ' No connection was passed, so ExecSelect is called without connection arguments and
            ' trans is not forwarded even if it was given.
            Return ExecSelect(sqlText, pc, AddressOf GetZaiCFZaimuZandakaSet, DataVersion)
        Else
            ' The caller's connection goes on with trans, which may be Nothing because only con is
            ' checked.
            Return ExecSelect(con, trans, sqlText, pc, AddressOf GetZaiCFZaimuZandakaSet, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' This overload is separate from the interface SelectInfo because of its four extra required
    ''' key arguments. It matches all six columns at once, so it narrows the interface query down to
    ''' a single key combination.
    ''' </summary>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal KiKbn As String, ByVal Renban As Integer, ByVal ShikibetsuKamokuKbn As String, ByVal ShikibetsuKamokuNaibuID As Integer, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing,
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
        sqlText = sqlText + "FROM M_ZaiCFZaimuZandaka "
        sqlText = sqlText + "where JimushoID = @JimushoID "
        sqlText = sqlText + "AND "
        sqlText = sqlText + "NaibuID = @NaibuID "
        sqlText = sqlText + "AND "
        sqlText = sqlText + "KiKbn = @KiKbn "
        sqlText = sqlText + "AND "
        sqlText = sqlText + "Renban = @Renban "
        sqlText = sqlText + "AND "
        sqlText = sqlText + "ShikibetsuKamokuKbn = @ShikibetsuKamokuKbn "
        sqlText = sqlText + "AND "
        ' There are six equality conditions joined by AND, and a row must match every one of them
        ' to be returned.
        sqlText = sqlText + "ShikibetsuKamokuNaibuID = @ShikibetsuKamokuNaibuID "
        sqlText = sqlText + "ORDER BY "
        sqlText = sqlText + "JimushoID, "
        sqlText = sqlText + "NaibuID, "
        sqlText = sqlText + "KiKbn, "
        sqlText = sqlText + "Renban, "
        sqlText = sqlText + "ShikibetsuKamokuKbn, "
        ' The sort keys mirror the filter columns in the same order. Since all six are fixed by
        ' the WHERE clause, they do not separate the returned rows.
        sqlText = sqlText + "ShikibetsuKamokuNaibuID"
        pc.Add("@JimushoID", JimushoID)
        pc.Add("@NaibuID", NaibuID)
        pc.Add("@KiKbn", KiKbn)
        pc.Add("@Renban", Renban)
        pc.Add("@ShikibetsuKamokuKbn", ShikibetsuKamokuKbn)
        ' The six parameters are added in the same order as their tokens appear. Binding is by
        ' name, so each string must match its @ token exactly.
        pc.Add("@ShikibetsuKamokuNaibuID", ShikibetsuKamokuNaibuID)

        '----------------------------------------------'
        'SELECT文の実行
        '----------------------------------------------'
        If con Is Nothing Then
            ' Same connection branching as the two-key overload.
            Return ExecSelect(sqlText, pc, AddressOf GetZaiCFZaimuZandakaSet, DataVersion)
        Else
            Return ExecSelect(con, trans, sqlText, pc, AddressOf GetZaiCFZaimuZandakaSet, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' This is the factory handed to ExecSelect through AddressOf, and both select overloads share
    ''' it. Each call creates a new ZaiCFZaimuZandakaData.
    ''' </summary>
    Private Function GetZaiCFZaimuZandakaSet() As DataSet
        Dim Ds As New ZaiCFZaimuZandakaData
        ' Makes string comparisons within this DataSet, such as Select filters and
        ' unique-constraint checks, case-sensitive.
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

        ' Unlike ZaiCFSagakuCheckDac, inserts here go through the base InsertInfoBulkCopy, with
        ' the DataSet, connection, transaction, version and user passed on unchanged.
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

        ' This is a pure pass-through to the base update. The integer result comes back unchanged.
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
        ' The delete statement is assembled by concatenation.
        Dim sqlText As String = ""

        '---------------------------------------------'
        'SQL文
        '---------------------------------------------'
        sqlText = sqlText + "DELETE FROM M_ZaiCFZaimuZandaka "
        sqlText = sqlText + "WHERE (JimushoID = @JimushoID) "
        sqlText = sqlText + "AND "
        ' The last condition needs no trailing space because nothing is appended after it.
        sqlText = sqlText + "(NaibuID = @NaibuID)"
        pc.Add("@JimushoID", JimushoID)
        ' With both conditions, this removes every row under one JimushoID and NaibuID pair,
        ' across all KiKbn, Renban and Shikibetsu values.
        pc.Add("@NaibuID", NaibuID)

        '----------------------------------------------'
        'Delete文の実行
        '----------------------------------------------'
        If con Is Nothing Then
            ' Without con, ExecDelete gets only the SQL, the parameters and the version, and trans
            ' is ignored.
            Return ExecDelete(sqlText, pc, DataVersion)
        Else
            ' The caller's connection and transaction are forwarded, and the result of ExecDelete
            ' is returned as is.
            Return ExecDelete(con, trans, sqlText, pc, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' This six-key delete is chosen by overload resolution when the four extra key arguments are
    ''' supplied. It removes only rows matching the full combination, while the two-key DeleteInfo
    ''' clears the whole JimushoID and NaibuID group.
    ''' </summary>
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal KiKbn As String, ByVal Renban As Integer, ByVal ShikibetsuKamokuKbn As String, ByVal ShikibetsuKamokuNaibuID As Integer, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing,
                                       Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer


        '---------------------------------------------'
        'コマンド作成
        '---------------------------------------------'
        Dim pc As ParameterCollection = New ParameterCollection()
        Dim sqlText As String = ""

        '---------------------------------------------'
        'SQL文
        '---------------------------------------------'
        sqlText = sqlText + "DELETE FROM M_ZaiCFZaimuZandaka "
        sqlText = sqlText + "WHERE (JimushoID = @JimushoID) "
        sqlText = sqlText + "AND "
        sqlText = sqlText + "(NaibuID = @NaibuID) "
        sqlText = sqlText + "AND "
        sqlText = sqlText + "(KiKbn = @KiKbn) "
        sqlText = sqlText + "AND "
        sqlText = sqlText + "(Renban = @Renban) "
        sqlText = sqlText + "AND "
        sqlText = sqlText + "(ShikibetsuKamokuKbn = @ShikibetsuKamokuKbn) "
        sqlText = sqlText + "AND "
        ' Each condition is wrapped in parentheses, and the final one has no trailing space
        ' because the statement ends there.
        sqlText = sqlText + "(ShikibetsuKamokuNaibuID = @ShikibetsuKamokuNaibuID)"
        pc.Add("@JimushoID", JimushoID)
        pc.Add("@NaibuID", NaibuID)
        pc.Add("@KiKbn", KiKbn)
        pc.Add("@Renban", Renban)
        pc.Add("@ShikibetsuKamokuKbn", ShikibetsuKamokuKbn)
        ' These parameter names mirror the six tokens in the WHERE clause above. A name that does
        ' not match leaves its token unbound.
        pc.Add("@ShikibetsuKamokuNaibuID", ShikibetsuKamokuNaibuID)

        '----------------------------------------------'
        'Delete文の実行
        '----------------------------------------------'
        If con Is Nothing Then
            ' Same branching as the two-key delete: trans is used only when con is supplied.
            Return ExecDelete(sqlText, pc, DataVersion)
        Else
            Return ExecDelete(con, trans, sqlText, pc, DataVersion)
        End If

    End Function

#End Region

End Class
