' Reads and deletes rows of M_CmmKomonsakiNozeishaKazoku, either for a whole JimushoID and NaibuID
' pair or for one KazokuID within that pair. Each select or delete builds its SQL text from
' literals and binds the key values as named parameters. It then calls ExecSelect or ExecDelete,
' either without a connection or on the caller's connection and transaction. Both selects fill a
' case-sensitive CmmKomonsakiNozeishaKazokuData set made by one shared factory. Insert and update
' forward to the base class unchanged. Only the two-key select and delete implement
' ZaiDacInterface; the KazokuID overloads are reached only through this class.
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
'''顧問先納税者家族DACクラス
''' </summary>
Public Class CmmKomonsakiNozeishaKazokuDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

#Region " プロパティー "

    ''' <summary>
    '''型付データセットオブジェクトID取得
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            ' Returns the bare type name "CmmKomonsakiNozeishaKazokuData", without its namespace.
            Return GetType(CmmKomonsakiNozeishaKazokuData).Name
        End Get
    End Property

#End Region

#Region " 顧問先納税者家族情報の取得 "
    ''' <summary>
    ''' 顧問先納税者家族情報の取得
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="con">SQLコネクションオブジェクト</param>
    ''' <param name="trans">SQLトランザクションオブジェクト</param>
    ''' <param name="DataVersion">リモート用データバージョン</param>
    ''' <returns>データセット</returns>
    Public Function SelectInfo(ByVal JimushoID As String, _
                               ByVal NaibuID As Integer, _
                               Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                               Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                               Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet Implements ZaiDacInterface.SelectInfo

        'パラメータコレクションオブジェクト作成
        Dim Prm As New DacBase.ParameterCollection

        ' Filters on the pair only, so every KazokuID row of that JimushoID and NaibuID is
        ' returned, or none if the pair has no rows.
        Dim Sql As String = ""
        Sql &= "SELECT * "
        Sql &= "FROM M_CmmKomonsakiNozeishaKazoku "
        Sql &= "where JimushoID = @JimushoID "
        Sql &= "AND "
        Sql &= "NaibuID = @NaibuID "
        Sql &= "ORDER BY "
        Sql &= "JimushoID, "
        Sql &= "NaibuID"

        'パラメータコレクションにSQL文内の変数名と変数値を追加
        Prm.Add("@JimushoID", JimushoID)
        ' Placeholder names must match the SQL exactly, @ included; NaibuID is bound as an
        ' Integer, JimushoID as a String.
        Prm.Add("@NaibuID", NaibuID)

        ' The transaction is read only in the Else branch; without a connection it is not passed
        ' on.
        If con Is Nothing Then
            Return ExecSelect(Sql, _
                              Prm, _
                              AddressOf GetCmmKomonsakiNozeishaKazokuSet, _
                              DataVersion)
        Else
            ' Runs on the caller's connection and transaction, so the read is part of that
            ' transaction.
            Return ExecSelect(con, _
                              trans, _
                              Sql, _
                              Prm, _
                              AddressOf GetCmmKomonsakiNozeishaKazokuSet, _
                              DataVersion)
        End If
    End Function
    ''' <summary>
    ''' 顧問先納税者家族情報の取得
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="KazokuID">家族ID</param>
    ''' <param name="con">SQLコネクションオブジェクト</param>
    ''' <param name="trans">SQLトランザクションオブジェクト</param>
    ''' <param name="DataVersion">リモート用データバージョン</param>
    ''' <returns>データセット</returns>
    Public Function SelectInfo(ByVal JimushoID As String, _
                               ByVal NaibuID As Integer, _
                               ByVal KazokuID As String, _
                               Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                               Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                               Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet

        'パラメータコレクションオブジェクト作成
        Dim Prm As New DacBase.ParameterCollection

        ' This overload has no Implements clause; a String KazokuID as third argument selects it
        ' and narrows the query to that one ID.
        Dim Sql As String = ""
        Sql &= "SELECT * "
        Sql &= "FROM M_CmmKomonsakiNozeishaKazoku "
        Sql &= "where JimushoID = @JimushoID "
        Sql &= "AND "
        Sql &= "NaibuID = @NaibuID "
        Sql &= "AND "
        Sql &= "KazokuID = @KazokuID "
        Sql &= "ORDER BY "
        Sql &= "JimushoID, "
        Sql &= "NaibuID, "
        ' The ORDER BY pieces join into JimushoID, NaibuID, KazokuID; the final piece needs no
        ' trailing space since nothing follows.
        Sql &= "KazokuID"

        'パラメータコレクションにSQL文内の変数名と変数値を追加
        Prm.Add("@JimushoID", JimushoID)
        Prm.Add("@NaibuID", NaibuID)
        ' KazokuID is bound as a String, matching its String parameter type.
        Prm.Add("@KazokuID", KazokuID)

        ' Same branching as the two-key select: with con Nothing the transaction is not used.
        If con Is Nothing Then
            Return ExecSelect(Sql, _
                              Prm, _
                              AddressOf GetCmmKomonsakiNozeishaKazokuSet, _
                              DataVersion)
        Else
            Return ExecSelect(con, _
                              trans, _
                              Sql, _
                              Prm, _
                              AddressOf GetCmmKomonsakiNozeishaKazokuSet, _
                              DataVersion)
        End If
    End Function

    ''' <summary>
    ''' Shared by both SelectInfo overloads as the delegate passed by AddressOf; each call returns a
    ''' new typed set.
    ''' </summary>
    Private Function GetCmmKomonsakiNozeishaKazokuSet() As DataSet
        Dim ds As New CmmKomonsakiNozeishaKazokuData
        ' CaseSensitive makes string comparisons within the returned set distinguish case, so IDs
        ' such as "k1" and "K1" count as different in its filters, sorting and unique constraints.
        ds.CaseSensitive = True
        Return ds
    End Function
#End Region

    ''' <summary>
    ''' 顧問先納税者家族情報の登録
    ''' </summary>
    ''' <param name="ds">データセット</param>
    ''' <param name="con">SQLコネクションオブジェクト</param>
    ''' <param name="trans">SQLトランザクションオブジェクト</param>
    ''' <param name="DataVersion">リモート用データバージョン</param>
    ''' <returns>登録行数</returns>
    Public Overrides Function InsertInfo(ByVal ds As System.Data.DataSet, _
                               Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                               Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                               Optional ByVal DataVersion As Integer = 0, _
                               Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo

        ' Forwards all five arguments unchanged, defaults included, to the base InsertInfo.
        Return MyBase.InsertInfo(ds, con, trans, DataVersion, UserID)

    End Function

    ''' <summary>
    ''' 顧問先納税者家族情報の更新
    ''' </summary>
    ''' <param name="ds">データセット</param>
    ''' <param name="con">SQLコネクションオブジェクト</param>
    ''' <param name="trans">SQLトランザクションオブジェクト</param>
    ''' <param name="DataVersion">リモート用データバージョン</param>
    ''' <returns>更新行数</returns>
    Public Overrides Function UpdateInfo(ByVal ds As System.Data.DataSet, _
                               Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                               Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                               Optional ByVal DataVersion As Integer = 0, _
                               Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo

        ' Forwards all five arguments unchanged to the base UpdateInfo.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)

    End Function

    ''' <summary>
    ''' 顧問先納税者家族情報の削除
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="con">SQLコネクションオブジェクト</param>
    ''' <param name="trans">SQLトランザクションオブジェクト</param>
    ''' <param name="DataVersion">リモート用データバージョン</param>
    ''' <returns>削除行数</returns>
    Overloads Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
                               Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                               Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                               Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo

        Dim Prm As New DacBase.ParameterCollection

        Dim Sql As String = ""
        ' The WHERE clause fixes only the pair, so all KazokuID rows of that JimushoID and NaibuID
        ' are deleted together.
        Sql &= "DELETE FROM M_CmmKomonsakiNozeishaKazoku "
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
            ' On the caller's connection and transaction, the delete commits or rolls back along
            ' with the caller's other work.
            Return ExecDelete(con, _
                              trans, _
                              Sql, _
                              Prm, _
                              DataVersion)
        End If

    End Function

    ''' <summary>
    ''' 顧問先納税者家族情報の削除
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="KazokuID">家族ID</param>
    ''' <param name="con">SQLコネクションオブジェクト</param>
    ''' <param name="trans">SQLトランザクションオブジェクト</param>
    ''' <param name="DataVersion">リモート用データバージョン</param>
    ''' <returns>削除行数</returns>
    Overloads Function DeleteInfo(ByVal JimushoID As String, _
                        ByVal NaibuID As Integer, _
                        ByVal KazokuID As String, _
                    Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                    Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                    Optional ByVal DataVersion As Integer = 0) As Integer

        Dim Prm As New DacBase.ParameterCollection

        Dim Sql As String = ""
        ' The added KazokuID condition limits the delete to that one ID's rows; the pair's other
        ' IDs stay.
        Sql &= "DELETE FROM M_CmmKomonsakiNozeishaKazoku "
        Sql &= "WHERE (JimushoID = @JimushoID) "
        Sql &= "AND "
        Sql &= "(NaibuID = @NaibuID) "
        Sql &= "AND "
        Sql &= "(KazokuID = @KazokuID)"


        'パラメータコレクションにSQL文内の変数名と変数値を追加
        Prm.Add("@JimushoID", JimushoID)
        Prm.Add("@NaibuID", NaibuID)
        ' Three parameters for the three placeholders; KazokuID is bound as a String.
        Prm.Add("@KazokuID", KazokuID)

        ' Same branching as the other deletes: trans is passed only together with a connection.
        If con Is Nothing Then
            Return ExecDelete(Sql, _
                              Prm, _
                              DataVersion)
        Else
            ' Statement and parameters are identical in both branches; only where the command runs
            ' differs.
            Return ExecDelete(con, _
                              trans, _
                              Sql, _
                              Prm, _
                              DataVersion)
        End If

    End Function

End Class
