' Reads and deletes M_ZaiKamokuZandaka rows by JimushoID and NaibuID, optionally narrowed by
' KamokuNaibuID and KiKbn, and hands inserts and updates of a filled dataset to the ZaiDacBase
' base class. Each select or delete builds SQL text with named parameters, then calls ExecSelect
' or ExecDelete. It uses the overload that takes the caller's connection and transaction when a
' connection is given, and the one without them otherwise. Selects pass GetZaiKamokuZandakaSet as
' a delegate that creates a new case-sensitive ZaiKamokuZandakaData for each call, and
' TypeDataSetId reports that same dataset name.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Zai.Fw.Data

<ClassVersion("11.0.0")>
Public Class ZaiKamokuZandakaDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

#Region " TypeDataSetId "

    ''' <summary>
    ''' TypeDataSetId
    ''' </summary>
    ''' <value></value>
    ''' <returns>"ZaiKamokuZandakaData"</returns>
    ''' <remarks></remarks>
    Public ReadOnly Property TypeDataSetId As String Implements ZaiDacInterface.TypeDataSetId
        Get
            ' The string equals the class name of the dataset that GetZaiKamokuZandakaSet creates,
            ' so the two must change together if the dataset type is renamed.
            Return "ZaiKamokuZandakaData"
        End Get
    End Property

#End Region

#Region " SelectInfo "

    ''' <summary>
    ''' 選択SQL取得
    ''' </summary>
    ''' <param name="JimushoID"
    ''' >事務所コード</param>
    ''' <param name="NaibuID"
    ''' >内部者コード</param>
    ''' <param name="con">SqlConnection</param>
    ''' <param name="trans">SqlTransaction</param>
    ''' <param name="DataVersion">DataVersion</param>
    ''' <returns>DataSet</returns>
    ''' <remarks></remarks>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, _
         ByVal NaibuID As Integer, _
         Optional ByVal con As SqlConnection = Nothing, _
         Optional ByVal trans As SqlTransaction = Nothing, _
         Optional ByVal DataVersion As Integer = 0) As DataSet _
                        Implements ZaiDacInterface.SelectInfo

        '条件：事務所コード
        '条件：内部者コード

        '実行するSQLを作成(SELECT)
        Dim pc As New ParameterCollection
        Dim sql As String = ""
        ' Caller values reach the query only through the @JimushoID and @NaibuID parameters, so
        ' the SQL text is the same for every call and quotes inside JimushoID are not read as SQL.
        sql &= "SELECT * "
        sql &= "FROM M_ZaiKamokuZandaka "
        sql &= "where JimushoID = @JimushoID "
        sql &= "AND "
        sql &= "NaibuID = @NaibuID "
        ' Both ORDER BY columns are pinned by the WHERE clause, so several rows for one JimushoID
        ' and NaibuID come back in whatever order the server picks.
        sql &= "ORDER BY "
        sql &= "JimushoID, "
        sql &= "NaibuID"

        '置き換えパラメータの設定()
        pc.Add("@JimushoID", JimushoID)
        pc.Add("@NaibuID", NaibuID)

        '取得結果判定
        If con Is Nothing Then
            ' Without a connection, the base overload that takes no con or trans is used, so a
            ' trans passed on its own is dropped here.
            Return ExecSelect(sql, pc, AddressOf GetZaiKamokuZandakaSet, DataVersion)
        Else
            ' With a connection, trans is forwarded as given, Nothing included, so the caller
            ' alone decides whether the query runs inside a transaction.
            Return ExecSelect(con, trans, sql, pc, AddressOf GetZaiKamokuZandakaSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' 選択SQL取得
    ''' </summary>
    ''' <param name="JimushoID"
    ''' >事務所コード</param>
    ''' <param name="NaibuID"
    ''' >内部者コード</param>
    ''' <param name="KamokuNaibuID"
    ''' >科目内部コード</param>
    ''' <param name="KiKbn"
    ''' >期区分</param>
    ''' <param name="con">SqlConnection</param>
    ''' <param name="trans">SqlTransaction</param>
    ''' <param name="DataVersion">DataVersion</param>
    ''' <returns>DataSet</returns>
    ''' <remarks></remarks>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, _
         ByVal NaibuID As Integer, _
         ByVal KamokuNaibuID As Integer, _
         ByVal KiKbn As String, _
         Optional ByVal con As SqlConnection = Nothing, _
         Optional ByVal trans As SqlTransaction = Nothing, _
         Optional ByVal DataVersion As Integer = 0) As DataSet

        '条件：事務所コード
        '条件：内部者コード
        '条件：科目内部コード
        '条件：期区分

        '実行するSQLを作成(SELECT)
        Dim pc As New ParameterCollection
        Dim sql As String = ""
        ' Adds KamokuNaibuID and KiKbn to the key; with all four sort columns fixed by the WHERE,
        ' the ORDER BY sets no order among matching rows.
        sql &= "SELECT * "
        sql &= "FROM M_ZaiKamokuZandaka "
        sql &= "where JimushoID = @JimushoID "
        sql &= "AND "
        sql &= "NaibuID = @NaibuID "
        sql &= "AND "
        sql &= "KamokuNaibuID = @KamokuNaibuID "
        sql &= "AND "
        sql &= "KiKbn = @KiKbn "
        sql &= "ORDER BY "
        sql &= "JimushoID, "
        sql &= "NaibuID, "
        sql &= "KamokuNaibuID, "
        sql &= "KiKbn"

        '置き換えパラメータの設定()
        pc.Add("@JimushoID", JimushoID)
        pc.Add("@NaibuID", NaibuID)
        pc.Add("@KamokuNaibuID", KamokuNaibuID)
        ' KiKbn is compared as a string with =, so it must match the stored value exactly, for
        ' example "1" does not match "01".
        pc.Add("@KiKbn", KiKbn)

        '取得結果判定
        If con Is Nothing Then
            Return ExecSelect(sql, pc, AddressOf GetZaiKamokuZandakaSet, DataVersion)
        Else
            Return ExecSelect(con, trans, sql, pc, AddressOf GetZaiKamokuZandakaSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' データセット取得
    ''' </summary>
    ''' <returns>DataSet</returns>
    ''' <remarks></remarks>
    Private Function GetZaiKamokuZandakaSet() As DataSet
        ' Handed to ExecSelect as a delegate; every call builds a new ZaiKamokuZandakaData, so no
        ' two queries share one dataset instance.
        Dim dsZaiKamokuZandaka As New ZaiKamokuZandakaData
        ' CaseSensitive = True makes string comparisons inside the dataset, such as
        ' DataTable.Select filters and unique constraints, treat "a" and "A" as different values.
        dsZaiKamokuZandaka.CaseSensitive = True
        Return dsZaiKamokuZandaka
    End Function
#End Region

#Region " InsertInfo "

    ''' <summary>
    ''' データテーブル分の挿入をするSQLを作成
    ''' </summary>
    ''' <param name="ds">DataSet</param>
    ''' <param name="con">SqlConnection</param>
    ''' <param name="trans">SqlTransaction</param>
    ''' <param name="DataVersion">DataVersion</param>
    ''' <returns>Integer</returns>
    ''' <remarks></remarks>
    Public Overrides Function InsertInfo(ByVal ds As System.Data.DataSet, _
        Optional ByVal con As SqlConnection = Nothing, _
        Optional ByVal trans As SqlTransaction = Nothing, _
        Optional ByVal DataVersion As Integer = 0, _
        Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo
        ' Inserts use the base class's InsertInfoBulkCopy rather than its InsertInfo, with all
        ' five arguments passed on unchanged.
        Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)
    End Function
#End Region

#Region " UpdateInfo "

    ''' <summary>
    ''' データテーブル分の更新をするSQLを作成
    ''' </summary>
    ''' <param name="ds">DataSet</param>
    ''' <param name="con">SqlConnection</param>
    ''' <param name="trans">SqlTransaction</param>
    ''' <param name="DataVersion">DataVersion</param>
    ''' <returns>Integer</returns>
    ''' <remarks></remarks>
    Public Overrides Function UpdateInfo(ByVal ds As System.Data.DataSet, _
        Optional ByVal con As SqlConnection = Nothing, _
        Optional ByVal trans As SqlTransaction = Nothing, _
        Optional ByVal DataVersion As Integer = 0, _
        Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo

        ' Updates need no SQL of their own here; the base class's UpdateInfo receives the same
        ' five arguments.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function
#End Region

#Region " DeleteInfo "

    ''' <summary>
    ''' 削除SQL実行
    ''' </summary>
    ''' <param name="JimushoID"
    ''' >事務所コード</param>
    ''' <param name="NaibuID"
    ''' >内部ID</param>
    ''' <param name="con">SqlConnection</param>
    ''' <param name="trans">SqlTransaction</param>
    ''' <param name="DataVersion">DataVersion</param>
    ''' <returns>Integer</returns>
    ''' <remarks></remarks>
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, _
                                       ByVal NaibuID As Integer, _
                                       Optional ByVal con As SqlConnection = Nothing, _
                                       Optional ByVal trans As SqlTransaction = Nothing, _
                                       Optional ByVal DataVersion As Integer = 0) As Integer _
                                       Implements ZaiDacInterface.DeleteInfo

        '実行するSQLを作成(DELETE)
        Dim pc As New ParameterCollection
        Dim sql As String = ""
        ' Deletes every row for the JimushoID and NaibuID pair, whatever its KamokuNaibuID or
        ' KiKbn; the narrower overload below limits it to one combination.
        sql &= "DELETE FROM M_ZaiKamokuZandaka "
        sql &= "WHERE (JimushoID = @JimushoID) "
        sql &= "AND "
        sql &= "(NaibuID = @NaibuID)"

        '置き換えパラメータの設定
        pc.Add("@JimushoID", JimushoID)
        pc.Add("@NaibuID", NaibuID)

        '取得結果判定
        If con Is Nothing Then
            ' Same branching as SelectInfo: trans reaches the base class only when con is
            ' supplied.
            Return ExecDelete(sql, pc, DataVersion)
        Else
            Return ExecDelete(con, trans, sql, pc, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' 削除SQL実行
    ''' </summary>
    ''' <param name="JimushoID"
    ''' >事務所コード</param>
    ''' <param name="NaibuID"
    ''' >内部ID</param>
    ''' <param name="KamokuNaibuID"
    ''' >科目内部コード</param>
    ''' <param name="KiKbn"
    ''' >期区分</param>
    ''' <param name="con">SqlConnection</param>
    ''' <param name="trans">SqlTransaction</param>
    ''' <param name="DataVersion">DataVersion</param>
    ''' <returns>Integer</returns>
    ''' <remarks></remarks>
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, _
                                       ByVal NaibuID As Integer, _
                                       ByVal KamokuNaibuID As Integer, _
                                       ByVal KiKbn As String, _
                                       Optional ByVal con As SqlConnection = Nothing, _
                                       Optional ByVal trans As SqlTransaction = Nothing, _
                                       Optional ByVal DataVersion As Integer = 0) As Integer

        '実行するSQLを作成(DELETE)
        Dim pc As New ParameterCollection
        Dim sql As String = ""
        sql &= "DELETE FROM M_ZaiKamokuZandaka "
        sql &= "WHERE (JimushoID = @JimushoID) "
        sql &= "AND "
        ' No space follows the closing parentheses here or below, giving text like "(NaibuID =
        ' @NaibuID)AND (KamokuNaibuID = @KamokuNaibuID)AND". It still parses because the
        ' parenthesis ends the token, but removing the parentheses would need spaces added.
        sql &= "(NaibuID = @NaibuID)"
        sql &= "AND "
        sql &= "(KamokuNaibuID = @KamokuNaibuID)"
        sql &= "AND "
        sql &= "(KiKbn = @KiKbn)"

        '置き換えパラメータの設定
        pc.Add("@JimushoID", JimushoID)
        pc.Add("@NaibuID", NaibuID)
        pc.Add("@KamokuNaibuID", KamokuNaibuID)
        pc.Add("@KiKbn", KiKbn)

        '取得結果判定
        If con Is Nothing Then
            Return ExecDelete(sql, pc, DataVersion)
        Else
            Return ExecDelete(con, trans, sql, pc, DataVersion)
        End If

    End Function

#End Region
End Class
