' Gives access to M_ZaiKakuninMark rows for one JimushoID and NaibuID, with KakuninMarkNaibuID as
' an optional third filter for reads and deletes. Each query is plain SQL text with named
' parameters. It runs either through the helper overload that opens its own path or, when a
' connection is supplied, through the one that also takes the caller's transaction. Reads build
' their result through GetZaiKakuninMarkSet. Insert and update add no logic of their own and
' forward to ZaiDacBase, the insert going through its bulk-copy method.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' ZaiKakuninMarkDac
''' </summary>
''' <remarks>
''' ZaiKakuninMarkのデータアクセスクラス
''' 自動生成ツールにより出力されました。
''' </remarks>
<ClassVersionAttribute("11.0.0")> _
Public Class ZaiKakuninMarkDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

    ''' <summary>
    ''' The returned string matches the name of the typed set ZaiKakuninMarkData that
    ''' GetZaiKakuninMarkSet creates.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            Return "ZaiKakuninMarkData"
        End Get
    End Property


    ''' <summary>
    ''' ZaiKakuninMarkの情報を１行取得する
    ''' </summary>
    ''' <param name="JimushoID">JimushoID</param>
    ''' <param name="NaibuID">NaibuID</param>
    ''' <param name="con">トランザクションのコネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>ZaiKakuninMarkの情報が１行取得されたZaiKakuninMarkDataDataSet</returns>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet Implements ZaiDacInterface.SelectInfo


        ' Without KakuninMarkNaibuID in the filter, all mark rows under the JimushoID and NaibuID
        ' pair are returned. Because the ORDER BY columns are the two filtered ones, they do not
        ' decide the order among those rows.
        Dim Params As New ParameterCollection
        Dim SQL As String = ""
        SQL &= "SELECT * "
        SQL &= "FROM M_ZaiKakuninMark "
        SQL &= "where JimushoID = @JimushoID "
        SQL &= "AND "
        SQL &= "NaibuID = @NaibuID "
        SQL &= "ORDER BY "
        SQL &= "JimushoID, "
        SQL &= "NaibuID"

        ' The values are bound as parameters, and their names must match the placeholders in the
        ' SQL text character for character.
        Params.Add("@JimushoID", JimushoID)
        Params.Add("@NaibuID", NaibuID)

        ' trans is used only in the branch where con is given; a transaction passed alone is
        ' ignored.
        If con Is Nothing Then
            Return Me.ExecSelect(SQL, Params, AddressOf Me.GetZaiKakuninMarkSet, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, SQL, Params, AddressOf Me.GetZaiKakuninMarkSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' ZaiKakuninMarkの情報を１行取得する
    ''' </summary>
    ''' <param name="JimushoID">JimushoID</param>
    ''' <param name="NaibuID">NaibuID</param>
    ''' <param name="KakuninMarkNaibuID">KakuninMarkNaibuID</param>
    ''' <param name="con">トランザクションのコネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>ZaiKakuninMarkの情報が１行取得されたZaiKakuninMarkDataDataSet</returns>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal KakuninMarkNaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet


        ' The third column narrows the read to the rows whose KakuninMarkNaibuID also matches, for
        ' example one mark under a pair that holds several.
        Dim Params As New ParameterCollection
        Dim SQL As String = ""
        SQL &= "SELECT * "
        SQL &= "FROM M_ZaiKakuninMark "
        SQL &= "where JimushoID = @JimushoID "
        SQL &= "AND "
        SQL &= "NaibuID = @NaibuID "
        SQL &= "AND "
        SQL &= "KakuninMarkNaibuID = @KakuninMarkNaibuID "
        SQL &= "ORDER BY "
        SQL &= "JimushoID, "
        SQL &= "NaibuID, "
        SQL &= "KakuninMarkNaibuID"

        Params.Add("@JimushoID", JimushoID)
        Params.Add("@NaibuID", NaibuID)
        Params.Add("@KakuninMarkNaibuID", KakuninMarkNaibuID)

        ' Same connection split as the two-key overload.
        If con Is Nothing Then
            Return Me.ExecSelect(SQL, Params, AddressOf Me.GetZaiKakuninMarkSet, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, SQL, Params, AddressOf Me.GetZaiKakuninMarkSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' ZaiKakuninMarkについて、Set生成
    ''' </summary>
    ''' <returns>ZaiKakuninMarkデータセット</returns>
    Private Function GetZaiKakuninMarkSet() As System.Data.DataSet

        ' Each call yields a new empty typed set, so results from separate reads never share a
        ' set.
        Dim ds As New ZaiKakuninMarkData
        ' With CaseSensitive True, string comparisons inside the set's tables treat "x" and "X" as
        ' different, for filters and constraints alike.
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

        ' Inserts take the base bulk-copy path; the return is the row count that method reports.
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

        ' The base update runs unchanged; the override only maps ZaiDacInterface.UpdateInfo onto
        ' it.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)

    End Function

    '2019/9/26追加

    ''' <summary>
    ''' ZaiKakuninMarkの情報を１行削除する
    ''' </summary>
    ''' <param name="JimushoID">JimushoID</param>
    ''' <param name="NaibuID">NaibuID</param>
    ''' <param name="con">トランザクションのコネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>影響のあった行数</returns>
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo

        ' The two-key delete removes all mark rows of the pair, whatever their KakuninMarkNaibuID,
        ' so the count returned may exceed one.
        Dim Params As New ParameterCollection
        Dim SQL As String = ""
        SQL &= "DELETE FROM M_ZaiKakuninMark "
        SQL &= "WHERE (JimushoID = @JimushoID) "
        SQL &= "AND "
        SQL &= "(NaibuID = @NaibuID)"
        Params.Add("@JimushoID", JimushoID)
        Params.Add("@NaibuID", NaibuID)

        ' The caller's transaction is passed on only together with its connection.
        If con Is Nothing Then
            Return Me.ExecDelete(SQL, Params, DataVersion)
        Else
            Return Me.ExecDelete(con, trans, SQL, Params, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' ZaiKakuninMarkの情報を１行削除する
    ''' </summary>
    ''' <param name="JimushoID">JimushoID</param>
    ''' <param name="NaibuID">NaibuID</param>
    ''' <param name="KakuninMarkNaibuID">KakuninMarkNaibuID</param>
    ''' <param name="con">トランザクションのコネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>影響のあった行数</returns>
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal KakuninMarkNaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer

        ' Only rows that match all three values are removed; other marks under the same pair
        ' remain.
        Dim Params As New ParameterCollection
        Dim SQL As String = ""
        SQL &= "DELETE FROM M_ZaiKakuninMark "
        SQL &= "WHERE (JimushoID = @JimushoID) "
        SQL &= "AND "
        ' No space follows the closing parenthesis, so the joined text reads ")AND"; the
        ' parenthesis alone separates the tokens, so a space is needed before AND if the
        ' parentheses are ever removed.
        SQL &= "(NaibuID = @NaibuID)"
        SQL &= "AND "
        SQL &= "(KakuninMarkNaibuID = @KakuninMarkNaibuID)"
        Params.Add("@JimushoID", JimushoID)
        Params.Add("@NaibuID", NaibuID)
        Params.Add("@KakuninMarkNaibuID", KakuninMarkNaibuID)

        ' Returns the helper's affected-row count; zero when no row had that key.
        If con Is Nothing Then
            Return Me.ExecDelete(SQL, Params, DataVersion)
        Else
            Return Me.ExecDelete(con, trans, SQL, Params, DataVersion)
        End If

    End Function

End Class
