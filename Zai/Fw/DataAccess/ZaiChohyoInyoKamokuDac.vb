' Reads and deletes M_ZaiChohyoInyoKamoku rows through parameterized SQL passed to the inherited
' ExecSelect and ExecDelete helpers, with inserts sent to the base bulk-copy insert and updates to
' the base update. The ZaiDacInterface select and delete work on one JimushoID and NaibuID pair. A
' wider overload of each also matches ChohyoNumber, HyoKbn, GyoRenban, InyoKamokuKbn and
' InyoKamokuNaibuID, so it reaches a single seven-part key. Every query method fills a
' ParameterCollection, concatenates its SQL and picks the helper overload by whether a connection
' was passed. Selects obtain their case-sensitive ZaiChohyoInyoKamokuData from
' GetZaiChohyoInyoKamokuSet.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase.ParameterCollection
Imports Jalnorex.Ixvorio.Framework.Library.Attribute


''' <summary>
''' ZaiChohyoInyoKamokuテーブルのDACクラス
''' </summary>
<ClassVersionAttribute("11.0.0")>
Public Class ZaiChohyoInyoKamokuDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

#Region "プロパティ定義"

    ''' <summary>
    ''' データセットタイプID
    ''' </summary>
    Public ReadOnly Property TypeDataSetId As String Implements ZaiDacInterface.TypeDataSetId
        Get
            ' This string is the same as the name of the typed DataSet class constructed by
            ' GetZaiChohyoInyoKamokuSet.
            Return "ZaiChohyoInyoKamokuData"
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
        ' The SQL is concatenated fragment by fragment, and each fragment ends in a space.
        Dim sqlText As String = ""

        '---------------------------------------------'
        'SQL文
        '---------------------------------------------'
        sqlText = sqlText + "SELECT * "
        sqlText = sqlText + "FROM M_ZaiChohyoInyoKamoku "
        sqlText = sqlText + "where JimushoID = @JimushoID "
        sqlText = sqlText + "AND "
        ' NaibuID is the second equality condition, so only rows of one JimushoID and NaibuID pair
        ' are returned.
        sqlText = sqlText + "NaibuID = @NaibuID "
        sqlText = sqlText + "ORDER BY "
        sqlText = sqlText + "JimushoID, "
        ' Both sort keys are fixed by the WHERE clause, so they have the same value on every
        ' returned row.
        sqlText = sqlText + "NaibuID"
        pc.Add("@JimushoID", JimushoID)
        ' The text becomes "SELECT * FROM M_ZaiChohyoInyoKamoku where JimushoID = @JimushoID AND
        ' NaibuID = @NaibuID ORDER BY JimushoID, NaibuID".
        pc.Add("@NaibuID", NaibuID)

        '----------------------------------------------'
        'SELECT文の実行
        '----------------------------------------------'
        If con Is Nothing Then
            ' Without a connection, ExecSelect is called with no connection arguments, and any
            ' trans passed is not forwarded.
            Return ExecSelect(sqlText, pc, AddressOf GetZaiChohyoInyoKamokuSet, DataVersion)
        Else
            ' The caller's connection is used together with trans, which may be Nothing because
            ' only con is checked.
            Return ExecSelect(con, trans, sqlText, pc, AddressOf GetZaiChohyoInyoKamokuSet, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' This overload is told apart from the interface SelectInfo by its five extra required key
    ''' arguments. It filters on all seven columns, returning only the rows of that exact
    ''' combination.
    ''' </summary>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal ChohyoNumber As Integer, ByVal HyoKbn As Integer, ByVal GyoRenban As Integer, ByVal InyoKamokuKbn As String, ByVal InyoKamokuNaibuID As Integer, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing,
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
        sqlText = sqlText + "FROM M_ZaiChohyoInyoKamoku "
        sqlText = sqlText + "where JimushoID = @JimushoID "
        sqlText = sqlText + "AND "
        sqlText = sqlText + "NaibuID = @NaibuID "
        sqlText = sqlText + "AND "
        sqlText = sqlText + "ChohyoNumber = @ChohyoNumber "
        sqlText = sqlText + "AND "
        sqlText = sqlText + "HyoKbn = @HyoKbn "
        sqlText = sqlText + "AND "
        sqlText = sqlText + "GyoRenban = @GyoRenban "
        sqlText = sqlText + "AND "
        sqlText = sqlText + "InyoKamokuKbn = @InyoKamokuKbn "
        sqlText = sqlText + "AND "
        ' There are seven AND-joined equality conditions, so a row must match every one of them to
        ' be returned.
        sqlText = sqlText + "InyoKamokuNaibuID = @InyoKamokuNaibuID "
        sqlText = sqlText + "ORDER BY "
        sqlText = sqlText + "JimushoID, "
        sqlText = sqlText + "NaibuID, "
        sqlText = sqlText + "ChohyoNumber, "
        sqlText = sqlText + "HyoKbn, "
        sqlText = sqlText + "GyoRenban, "
        sqlText = sqlText + "InyoKamokuKbn, "
        ' The sort keys repeat the seven filter columns in the same order.
        sqlText = sqlText + "InyoKamokuNaibuID"
        pc.Add("@JimushoID", JimushoID)
        pc.Add("@NaibuID", NaibuID)
        pc.Add("@ChohyoNumber", ChohyoNumber)
        pc.Add("@HyoKbn", HyoKbn)
        pc.Add("@GyoRenban", GyoRenban)
        pc.Add("@InyoKamokuKbn", InyoKamokuKbn)
        ' For example, ("A01", 5, 2, 1, 3, "K", 40) binds each value by name to the matching
        ' token. InyoKamokuKbn is the only string after JimushoID; HyoKbn is an Integer here,
        ' unlike the String HyoKbn in the ZaiChohyoHyoKbnDac select.
        pc.Add("@InyoKamokuNaibuID", InyoKamokuNaibuID)

        '----------------------------------------------'
        'SELECT文の実行
        '----------------------------------------------'
        If con Is Nothing Then
            ' Same connection branching as the two-key select.
            Return ExecSelect(sqlText, pc, AddressOf GetZaiChohyoInyoKamokuSet, DataVersion)
        Else
            Return ExecSelect(con, trans, sqlText, pc, AddressOf GetZaiChohyoInyoKamokuSet, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' This is the factory delegate that both select overloads pass to ExecSelect. Each call yields
    ''' a new ZaiChohyoInyoKamokuData.
    ''' </summary>
    Private Function GetZaiChohyoInyoKamokuSet() As DataSet
        Dim Ds As New ZaiChohyoInyoKamokuData
        ' Enables case-sensitive string comparison for searches and constraints within this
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

        ' Inserts go through the base InsertInfoBulkCopy, as in ZaiCFZaimuZandakaDac and
        ' ZaiCFZandakaDac, and every argument is passed on unchanged.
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

        ' The update is delegated to the base class, which receives the same connection,
        ' transaction, version and user, and its integer result is returned.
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
        ' The delete statement is concatenated in the same way as the selects.
        Dim sqlText As String = ""

        '---------------------------------------------'
        'SQL文
        '---------------------------------------------'
        sqlText = sqlText + "DELETE FROM M_ZaiChohyoInyoKamoku "
        sqlText = sqlText + "WHERE (JimushoID = @JimushoID) "
        sqlText = sqlText + "AND "
        ' No trailing space is needed, because this is the last fragment of the statement.
        sqlText = sqlText + "(NaibuID = @NaibuID)"
        pc.Add("@JimushoID", JimushoID)
        ' With both conditions, this removes every row under one JimushoID and NaibuID, across all
        ' report, row and referenced-item values.
        pc.Add("@NaibuID", NaibuID)

        '----------------------------------------------'
        'Delete文の実行
        '----------------------------------------------'
        If con Is Nothing Then
            ' Without con, ExecDelete gets only the SQL, the parameters and the version, so trans
            ' is ignored.
            Return ExecDelete(sqlText, pc, DataVersion)
        Else
            ' The caller's connection and transaction are forwarded, and the integer from
            ' ExecDelete is returned unchanged.
            Return ExecDelete(con, trans, sqlText, pc, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' Overload resolution chooses this seven-key delete when the five extra key arguments are
    ''' given. It removes only the rows of that full combination, whereas the two-key DeleteInfo
    ''' clears the whole JimushoID and NaibuID group.
    ''' </summary>
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal ChohyoNumber As Integer, ByVal HyoKbn As Integer, ByVal GyoRenban As Integer, ByVal InyoKamokuKbn As String, ByVal InyoKamokuNaibuID As Integer, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing,
                                       Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer


        '---------------------------------------------'
        'コマンド作成
        '---------------------------------------------'
        Dim pc As ParameterCollection = New ParameterCollection()
        Dim sqlText As String = ""

        '---------------------------------------------'
        'SQL文
        '---------------------------------------------'
        sqlText = sqlText + "DELETE FROM M_ZaiChohyoInyoKamoku "
        sqlText = sqlText + "WHERE (JimushoID = @JimushoID) "
        sqlText = sqlText + "AND "
        ' This fragment and the ones after it end with a closing parenthesis and no space. That is
        ' enough to separate each condition from the next AND, giving text such as "(NaibuID =
        ' @NaibuID)AND (ChohyoNumber = @ChohyoNumber)".
        sqlText = sqlText + "(NaibuID = @NaibuID)"
        sqlText = sqlText + "AND "
        sqlText = sqlText + "(ChohyoNumber = @ChohyoNumber)"
        sqlText = sqlText + "AND "
        sqlText = sqlText + "(HyoKbn = @HyoKbn)"
        sqlText = sqlText + "AND "
        sqlText = sqlText + "(GyoRenban = @GyoRenban)"
        sqlText = sqlText + "AND "
        sqlText = sqlText + "(InyoKamokuKbn = @InyoKamokuKbn)"
        sqlText = sqlText + "AND "
        sqlText = sqlText + "(InyoKamokuNaibuID = @InyoKamokuNaibuID)"
        pc.Add("@JimushoID", JimushoID)
        pc.Add("@NaibuID", NaibuID)
        pc.Add("@ChohyoNumber", ChohyoNumber)
        pc.Add("@HyoKbn", HyoKbn)
        pc.Add("@GyoRenban", GyoRenban)
        pc.Add("@InyoKamokuKbn", InyoKamokuKbn)
        ' These seven names match the tokens in the WHERE clause. A key combination with no
        ' matching rows leaves the table unchanged.
        pc.Add("@InyoKamokuNaibuID", InyoKamokuNaibuID)

        '----------------------------------------------'
        'Delete文の実行
        '----------------------------------------------'
        If con Is Nothing Then
            ' Same branching as the two-key delete: trans is used only when a connection is
            ' passed.
            Return ExecDelete(sqlText, pc, DataVersion)
        Else
            Return ExecDelete(con, trans, sqlText, pc, DataVersion)
        End If

    End Function

#End Region

End Class
