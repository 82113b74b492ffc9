' Reads and deletes rows of M_CmmKomonsakiJigyoshoInfo either for a whole JimushoID and NaibuID
' pair or for one JigyoshoCode within that pair. Each select or delete builds its SQL text from
' literals and binds the key values as named parameters. It then calls ExecSelect or ExecDelete,
' either without a connection or on the caller's connection and transaction. Both selects share
' one factory, so every result is a case-sensitive CmmKomonsakiJigyoshoInfoData set. Insert and
' update forward to the base class unchanged. Only the two-key select and delete implement
' ZaiDacInterface, so callers through the interface cannot reach the JigyoshoCode overloads.
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
'''顧問先事業所関連情報DACクラス
''' </summary>
Public Class CmmKomonsakiJigyoshoInfoDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

#Region " プロパティー "

    ''' <summary>
    '''型付データセットオブジェクトID取得
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            ' Returns the bare type name "CmmKomonsakiJigyoshoInfoData", without its namespace.
            Return GetType(CmmKomonsakiJigyoshoInfoData).Name
        End Get
    End Property

#End Region

#Region " 顧問先事業所関連情報の取得 "
    ''' <summary>
    ''' 顧問先事業所関連情報の取得
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="con">SQL接続オブジェクト</param>
    ''' <param name="trans">SQLトランザクションオブジェクト</param>
    ''' <param name="DataVersion">リモート用データバージョン</param>
    ''' <returns>データセット</returns>
    Public Function SelectInfo(ByVal JimushoID As String, _
                               ByVal NaibuID As Integer,
                               Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                               Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                               Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet Implements ZaiDacInterface.SelectInfo

        'パラメータコレクションオブジェクト作成
        Dim Prm As New DacBase.ParameterCollection

        ' Filters on the pair alone, so the result holds every JigyoshoCode row of that JimushoID
        ' and NaibuID, or no rows if none exist.
        Dim Sql As String = ""
        Sql &= "SELECT * "
        Sql &= "FROM M_CmmKomonsakiJigyoshoInfo "
        Sql &= "where JimushoID = @JimushoID "
        Sql &= "AND "
        Sql &= "NaibuID = @NaibuID "
        Sql &= "ORDER BY "
        Sql &= "JimushoID, "
        Sql &= "NaibuID"

        'パラメータコレクションにSQL文内の変数名と変数値を追加
        Prm.Add("@JimushoID", JimushoID)
        ' The names must match the SQL placeholders exactly, @ included; NaibuID is bound as an
        ' Integer.
        Prm.Add("@NaibuID", NaibuID)

        ' trans is used only in the Else branch; passing it without a connection has no effect on
        ' this call.
        If con Is Nothing Then
            Return ExecSelect(Sql, _
                              Prm, _
                              AddressOf GetCmmKomonsakiJigyoshoInfoSet, _
                              DataVersion)
        Else
            Return ExecSelect(con, _
                              trans, _
                              Sql, _
                              Prm, _
                              AddressOf GetCmmKomonsakiJigyoshoInfoSet, _
                              DataVersion)
        End If
    End Function

    ''' <summary>
    ''' 顧問先事業所関連情報の取得
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="JigyoshoCode">事業所コード</param>
    ''' <param name="con">SQL接続オブジェクト</param>
    ''' <param name="trans">SQLトランザクションオブジェクト</param>
    ''' <param name="DataVersion">リモート用データバージョン</param>
    ''' <returns>データセット</returns>
    Public Function SelectInfo(ByVal JimushoID As String, _
                               ByVal NaibuID As Integer, _
                               ByVal JigyoshoCode As Integer, _
                               Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                               Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                               Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet

        'パラメータコレクションオブジェクト作成
        Dim Prm As New DacBase.ParameterCollection

        ' This overload has no Implements clause and is chosen by its third positional argument,
        ' an Integer JigyoshoCode; it narrows the two-key query to a single code.
        Dim Sql As String = ""
        Sql &= "SELECT * "
        Sql &= "FROM M_CmmKomonsakiJigyoshoInfo "
        Sql &= "where JimushoID = @JimushoID "
        Sql &= "AND "
        Sql &= "NaibuID = @NaibuID "
        Sql &= "AND "
        Sql &= "JigyoshoCode = @JigyoshoCode "
        Sql &= "ORDER BY "
        Sql &= "JimushoID, "
        Sql &= "NaibuID, "
        ' Each piece ends in a space or has none where the text ends, so the concatenated ORDER BY
        ' list reads JimushoID, NaibuID, JigyoshoCode.
        Sql &= "JigyoshoCode"

        'パラメータコレクションにSQL文内の変数名と変数値を追加
        Prm.Add("@JimushoID", JimushoID)
        Prm.Add("@NaibuID", NaibuID)
        ' JigyoshoCode is bound as an Integer, so the third placeholder gets a numeric value, not
        ' text.
        Prm.Add("@JigyoshoCode", JigyoshoCode)

        ' Same branching as the two-key select: the caller's transaction is passed only when a
        ' connection is given.
        If con Is Nothing Then
            Return ExecSelect(Sql, _
                              Prm, _
                              AddressOf GetCmmKomonsakiJigyoshoInfoSet, _
                              DataVersion)
        Else
            Return ExecSelect(con, _
                              trans, _
                              Sql, _
                              Prm, _
                              AddressOf GetCmmKomonsakiJigyoshoInfoSet, _
                              DataVersion)
        End If
    End Function

    ''' <summary>
    ''' Shared by both SelectInfo overloads as the delegate passed by AddressOf; each call returns a
    ''' new typed set.
    ''' </summary>
    Private Function GetCmmKomonsakiJigyoshoInfoSet() As DataSet
        Dim ds As New CmmKomonsakiJigyoshoInfoData
        ' CaseSensitive makes string comparisons inside the returned set, such as Select filters,
        ' sorting and unique constraints, treat upper and lower case as different.
        ds.CaseSensitive = True
        Return ds
    End Function
#End Region

    ''' <summary>
    ''' 顧問先事業所関連情報の登録
    ''' </summary>
    ''' <param name="ds">データセット</param>
    ''' <param name="con">SQL接続オブジェクト</param>
    ''' <param name="trans">SQLトランザクションオブジェクト</param>
    ''' <param name="DataVersion">リモート用データバージョン</param>
    ''' <returns>更新行数</returns>
    Public Overrides Function InsertInfo(ByVal ds As System.Data.DataSet, _
                               Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                               Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                               Optional ByVal DataVersion As Integer = 0, _
                               Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo

        ' Forwards every argument unchanged, including the defaults, to the base InsertInfo.
        Return MyBase.InsertInfo(ds, con, trans, DataVersion, UserID)

    End Function


    ''' <summary>
    ''' 顧問先事業所関連情報の更新
    ''' </summary>
    ''' <param name="ds">データセット</param>
    ''' <param name="con">SQL接続オブジェクト</param>
    ''' <param name="trans">SQLトランザクションオブジェクト</param>
    ''' <param name="DataVersion">リモート用データバージョン</param>
    ''' <returns>更新行数</returns>
    Public Overrides Function UpdateInfo(ByVal ds As System.Data.DataSet, _
                               Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                               Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                               Optional ByVal DataVersion As Integer = 0, _
                               Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo

        ' Forwards every argument unchanged to the base UpdateInfo.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)

    End Function


    ''' <summary>
    ''' 顧問先事業所関連情報の削除
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="con">SQL接続オブジェクト</param>
    ''' <param name="trans">SQLトランザクションオブジェクト</param>
    ''' <param name="DataVersion">リモート用データバージョン</param>
    ''' <returns>削除行数</returns>
    Overloads Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
                               Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                               Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                               Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo

        Dim Prm As New DacBase.ParameterCollection

        Dim Sql As String = ""
        ' The WHERE clause fixes only the pair, so this removes every JigyoshoCode row of that
        ' JimushoID and NaibuID at once.
        Sql &= "DELETE FROM M_CmmKomonsakiJigyoshoInfo "
        Sql &= "WHERE (JimushoID = @JimushoID) "
        Sql &= "AND "
        Sql &= "(NaibuID = @NaibuID)"

        'パラメータコレクションにSQL文内の変数名と変数値を追加
        Prm.Add("@JimushoID", JimushoID)
        Prm.Add("@NaibuID", NaibuID)

        ' With con Nothing, ExecDelete runs without the caller's transaction even if one was
        ' passed.
        If con Is Nothing Then
            Return ExecDelete(Sql, _
                              Prm, _
                              DataVersion)
        Else
            Return ExecDelete(con, _
                              trans, _
                              Sql, _
                              Prm, _
                              DataVersion)
        End If

    End Function

    ''' <summary>
    ''' 事業所情報の削除
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="JigyoshoCode">事業所コード</param>
    ''' <param name="con">SQL接続オブジェクト</param>
    ''' <param name="trans">SQLトランザクションオブジェクト</param>
    ''' <param name="DataVersion">リモート用データバージョン</param>
    ''' <returns>削除行数</returns>
    Overloads Function DeleteInfo(ByVal JimushoID As String,
                        ByVal NaibuID As Integer,
                        ByVal JigyoshoCode As Integer,
                    Optional ByVal con As SqlClient.SqlConnection = Nothing,
                    Optional ByVal trans As SqlClient.SqlTransaction = Nothing,
                    Optional ByVal DataVersion As Integer = 0) As Integer

        Dim Prm As New DacBase.ParameterCollection

        Dim Sql As String = ""
        ' The extra JigyoshoCode condition limits the delete to rows of that one code; other codes
        ' of the same pair stay.
        Sql &= "DELETE FROM M_CmmKomonsakiJigyoshoInfo "
        Sql &= "WHERE (JimushoID = @JimushoID) "
        Sql &= "AND "
        Sql &= "(NaibuID = @NaibuID) "
        Sql &= "AND "
        Sql &= "(JigyoshoCode = @JigyoshoCode)"


        'パラメータコレクションにSQL文内の変数名と変数値を追加
        Prm.Add("@JimushoID", JimushoID)
        Prm.Add("@NaibuID", NaibuID)
        ' Three names are added to match the three placeholders; a name missing here would leave
        ' its placeholder unbound.
        Prm.Add("@JigyoshoCode", JigyoshoCode)

        ' Same branching as the other overloads: trans is passed only together with a connection.
        If con Is Nothing Then
            Return ExecDelete(Sql, _
                              Prm, _
                              DataVersion)
        Else
            Return ExecDelete(con, _
                              trans, _
                              Sql, _
                              Prm, _
                              DataVersion)
        End If

    End Function

End Class
