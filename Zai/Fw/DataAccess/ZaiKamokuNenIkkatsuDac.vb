' Handles M_ZaiKamokuNenIkkatsu rows addressed by JimushoID and NaibuID, or by the full key that
' adds KamokuNaibuID and the string KiKbn. Reads and deletes build parameterized SQL and call the
' ZaiDacBase helpers. They pass the caller's connection and transaction only when a connection is
' given. Reads supply GetZaiKamokuNenIkkatsuSet so the helper fills a case-sensitive typed set.
' Inserts use the base bulk copy and updates the base update, both with the arguments as received.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' ZaiKamokuNenIkkatsuDac
''' </summary>
''' <remarks>
''' ZaiKamokuNenIkkatsuのデータアクセスクラス
''' 自動生成ツールにより出力されました。
''' </remarks>
<ClassVersionAttribute("11.0.0")> _
Public Class ZaiKamokuNenIkkatsuDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

    ''' <summary>
    ''' Matches the class name ZaiKamokuNenIkkatsuData of the set that GetZaiKamokuNenIkkatsuSet
    ''' creates.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            Return "ZaiKamokuNenIkkatsuData"
        End Get
    End Property


    ''' <summary>
    ''' ZaiKamokuNenIkkatsuの情報を１行取得する
    ''' </summary>
    ''' <param name="JimushoID">JimushoID(PK)</param>
    ''' <param name="NaibuID">NaibuID(PK)</param>
    ''' <param name="con">トランザクションのコネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>ZaiKamokuNenIkkatsuの情報が１行取得されたZaiKamokuNenIkkatsuDataDataSet</returns>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet Implements ZaiDacInterface.SelectInfo


        ' Fixing only JimushoID and NaibuID returns every KamokuNaibuID and KiKbn combination
        ' under that pair. The ORDER BY columns are constant across the matches, so they do not
        ' order those rows among themselves.
        Dim Params As New ParameterCollection
        Dim SQL As String = ""
        SQL &= "SELECT * "
        SQL &= "FROM M_ZaiKamokuNenIkkatsu "
        SQL &= "where JimushoID = @JimushoID "
        SQL &= "AND "
        SQL &= "NaibuID = @NaibuID "
        SQL &= "ORDER BY "
        SQL &= "JimushoID, "
        SQL &= "NaibuID"

        ' Parameter names have to match the @ placeholders exactly, since the values are bound by
        ' name.
        Params.Add("@JimushoID", JimushoID)
        Params.Add("@NaibuID", NaibuID)

        ' trans travels only with con; on the branch without a connection it is not used.
        If con Is Nothing Then
            Return Me.ExecSelect(SQL, Params, AddressOf Me.GetZaiKamokuNenIkkatsuSet, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, SQL, Params, AddressOf Me.GetZaiKamokuNenIkkatsuSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' ZaiKamokuNenIkkatsuの情報を１行取得する
    ''' </summary>
    ''' <param name="JimushoID">JimushoID(PK)</param>
    ''' <param name="NaibuID">NaibuID(PK)</param>
    ''' <param name="KamokuNaibuID">KamokuNaibuID(PK)</param>
    ''' <param name="KiKbn">KiKbn(PK)</param>
    ''' <param name="con">トランザクションのコネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>ZaiKamokuNenIkkatsuの情報が１行取得されたZaiKamokuNenIkkatsuDataDataSet</returns>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal KamokuNaibuID As Integer, ByVal KiKbn As String, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet


        ' All four key columns are compared, so only the row for one KamokuNaibuID and one KiKbn
        ' value under the pair can match.
        Dim Params As New ParameterCollection
        Dim SQL As String = ""
        SQL &= "SELECT * "
        SQL &= "FROM M_ZaiKamokuNenIkkatsu "
        SQL &= "where JimushoID = @JimushoID "
        SQL &= "AND "
        SQL &= "NaibuID = @NaibuID "
        SQL &= "AND "
        SQL &= "KamokuNaibuID = @KamokuNaibuID "
        SQL &= "AND "
        ' KiKbn is a string and is compared by the database, so whether "a" matches "A" depends on
        ' the column's collation, not on this code.
        SQL &= "KiKbn = @KiKbn "
        SQL &= "ORDER BY "
        SQL &= "JimushoID, "
        SQL &= "NaibuID, "
        SQL &= "KamokuNaibuID, "
        SQL &= "KiKbn"

        Params.Add("@JimushoID", JimushoID)
        Params.Add("@NaibuID", NaibuID)
        Params.Add("@KamokuNaibuID", KamokuNaibuID)
        Params.Add("@KiKbn", KiKbn)

        ' Same split as above: the caller's connection and transaction are used only when con is
        ' given.
        If con Is Nothing Then
            Return Me.ExecSelect(SQL, Params, AddressOf Me.GetZaiKamokuNenIkkatsuSet, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, SQL, Params, AddressOf Me.GetZaiKamokuNenIkkatsuSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' ZaiKamokuNenIkkatsuについて、Set生成
    ''' </summary>
    ''' <returns>ZaiKamokuNenIkkatsuデータセット</returns>
    Private Function GetZaiKamokuNenIkkatsuSet() As System.Data.DataSet

        ' Called by the helper as a factory, which gives each read a fresh typed set rather than
        ' one kept between calls.
        Dim ds As New ZaiKamokuNenIkkatsuData
        ' CaseSensitive True makes comparisons inside the set distinguish case, so KiKbn values
        ' "a" and "A" filter as different rows there.
        ds.CaseSensitive = True
        Return ds
    End Function

    ''' <summary>
    ''' INSERT処理（オーバーライド）
    ''' </summary>
    ''' <param name="ds">データセット</param>
    ''' <param name="con">トランザクションのコネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <param name="UserID">ユーザーID</param>
    ''' <returns>影響のあった行数</returns>
    Public Overrides Function InsertInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo

        ' The insert is routed to the base bulk-copy method, and its row count is returned as is.
        Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)

    End Function

    ''' <summary>
    ''' UPDATE処理（オーバーライド）
    ''' </summary>
    ''' <param name="ds">データセット</param>
    ''' <param name="con">トランザクションのコネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <param name="UserID">ユーザーID</param>
    ''' <returns>影響のあった行数</returns>
    Public Overrides Function UpdateInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo

        ' A pure pass-through to the base update, declared so ZaiDacInterface.UpdateInfo is served
        ' by it.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)

    End Function


    '2019/9/26追加

    ''' <summary>
    ''' ZaiKamokuNenIkkatsuの情報を１行削除する
    ''' </summary>
    ''' <param name="JimushoID">JimushoID(PK)</param>
    ''' <param name="NaibuID">NaibuID(PK)</param>
    ''' <param name="con">トランザクションのコネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>影響のあった行数</returns>
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo

        ' The two-key delete clears every KamokuNaibuID and KiKbn row under the pair; for example,
        ' two accounts with two KiKbn values each give a count of 4.
        Dim Params As New ParameterCollection
        Dim SQL As String = ""
        SQL &= "DELETE FROM M_ZaiKamokuNenIkkatsu "
        SQL &= "WHERE (JimushoID = @JimushoID) "
        SQL &= "AND "
        SQL &= "(NaibuID = @NaibuID)"
        Params.Add("@JimushoID", JimushoID)
        Params.Add("@NaibuID", NaibuID)

        ' The transaction is used only when its connection is also passed.
        If con Is Nothing Then
            Return Me.ExecDelete(SQL, Params, DataVersion)
        Else
            Return Me.ExecDelete(con, trans, SQL, Params, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' ZaiKamokuNenIkkatsuの情報を１行削除する
    ''' </summary>
    ''' <param name="JimushoID">JimushoID(PK)</param>
    ''' <param name="NaibuID">NaibuID(PK)</param>
    ''' <param name="KamokuNaibuID">KamokuNaibuID(PK)</param>
    ''' <param name="KiKbn">KiKbn(PK)</param>
    ''' <param name="con">トランザクションのコネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>影響のあった行数</returns>
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal KamokuNaibuID As Integer, ByVal KiKbn As String, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer

        ' All four key values must match, so only one KamokuNaibuID and KiKbn combination is
        ' deleted.
        Dim Params As New ParameterCollection
        Dim SQL As String = ""
        SQL &= "DELETE FROM M_ZaiKamokuNenIkkatsu "
        SQL &= "WHERE (JimushoID = @JimushoID) "
        SQL &= "AND "
        ' The conditions join as ")AND (" with no space, which parses because each condition is
        ' closed by its parenthesis; dropping the parentheses would need spaces added.
        SQL &= "(NaibuID = @NaibuID)"
        SQL &= "AND "
        SQL &= "(KamokuNaibuID = @KamokuNaibuID)"
        SQL &= "AND "
        SQL &= "(KiKbn = @KiKbn)"
        Params.Add("@JimushoID", JimushoID)
        Params.Add("@NaibuID", NaibuID)
        Params.Add("@KamokuNaibuID", KamokuNaibuID)
        Params.Add("@KiKbn", KiKbn)

        ' Returns the helper's affected-row count, zero if the full key was not present.
        If con Is Nothing Then
            Return Me.ExecDelete(SQL, Params, DataVersion)
        Else
            Return Me.ExecDelete(con, trans, SQL, Params, DataVersion)
        End If

    End Function

End Class
