' Reads, writes and deletes rows of the M_CmmKomonsakiInfo table, keyed by the pair JimushoID and
' NaibuID. SelectInfo and DeleteInfo build parameterised SQL text here and hand it, with the
' parameter collection and DataVersion, to ExecSelect or ExecDelete of ZaiDacBase. When the caller
' passes no connection, the overloads without a connection are used; otherwise the caller's
' connection and transaction are used. Results arrive in a CmmKomonsakiInfoData set produced by a
' local factory method. Insert and update have no SQL of their own and pass every argument
' straight to the base class.
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
'''顧問先情報DACクラス
''' </summary>
Public Class CmmKomonsakiInfoDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

#Region "プロパティー"

    ''' <summary>
    '''型付データセットオブジェクトID取得
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            ' GetType(...).Name gives the bare class name without its namespace, so this returns
            ' "CmmKomonsakiInfoData".
            Return GetType(CmmKomonsakiInfoData).Name
        End Get
    End Property

#End Region

#Region " 顧問先情報の取得 "
    ''' <summary>
    ''' 顧問先情報の取得
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="con">SQL接続オブジェクト</param>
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

        ' The SQL is built from fixed literals only; the two key values reach it solely through
        ' the @JimushoID and @NaibuID placeholders, and each literal ends in a space so the pieces
        ' join into valid text.
        Dim Sql As String = ""
        Sql &= "SELECT * "
        Sql &= "FROM M_CmmKomonsakiInfo "
        Sql &= "where JimushoID = @JimushoID "
        Sql &= "AND "
        Sql &= "NaibuID = @NaibuID "
        Sql &= "ORDER BY "
        Sql &= "JimushoID, "
        Sql &= "NaibuID"

        'パラメータコレクションにSQL文内の変数名と変数値を追加
        Prm.Add("@JimushoID", JimushoID)
        ' These names must match the placeholders in the SQL text exactly, @ included; NaibuID is
        ' bound as an Integer and JimushoID as a String.
        Prm.Add("@NaibuID", NaibuID)

        ' trans is read only in the Else branch, so a transaction passed without a connection is
        ' dropped and the select runs through the overload that takes no connection.
        If con Is Nothing Then
            Return ExecSelect(Sql, _
                              Prm, _
                              AddressOf GetCmmKomonsakiInfoSet, _
                              DataVersion)
        Else
            Return ExecSelect(con, _
                              trans, _
                              Sql, _
                              Prm, _
                              AddressOf GetCmmKomonsakiInfoSet, _
                              DataVersion)
        End If
    End Function

    ''' <summary>
    ''' Passed by AddressOf so ExecSelect receives a delegate rather than an instance; each call of
    ''' this factory returns a new, empty typed set.
    ''' </summary>
    Private Function GetCmmKomonsakiInfoSet() As DataSet
        Dim ds As New CmmKomonsakiInfoData
        ' With CaseSensitive set, string comparisons inside the returned set, such as Select
        ' filters, sorting and unique constraints, treat "a" and "A" as different values.
        ds.CaseSensitive = True
        Return ds
    End Function
#End Region

    ''' <summary>
    ''' 顧問先情報の登録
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

        ' Forwards all five arguments unchanged, so the defaults (no connection, DataVersion 0,
        ' empty UserID) reach the base method as they are.
        Return MyBase.InsertInfo(ds, con, trans, DataVersion, UserID)

    End Function

    ''' <summary>
    ''' 顧問先情報の更新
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

        ' Same pass-through as the insert: the base UpdateInfo gets the caller's data set,
        ' connection, transaction, DataVersion and UserID without change.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)

    End Function

    ''' <summary>
    ''' 顧問先情報の削除
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="con">SQL接続オブジェクト</param>
    ''' <param name="trans">SQLトランザクションオブジェクト</param>
    ''' <param name="DataVersion">リモート用データバージョン</param>
    ''' <returns>削除行数</returns>
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
                               Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                               Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                               Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo

        Dim Prm As New DacBase.ParameterCollection

        Dim Sql As String = ""
        ' The WHERE clause fixes both key columns, so every row with this JimushoID and NaibuID
        ' pair is deleted, and a pair with no rows matches nothing.
        Sql &= "DELETE FROM M_CmmKomonsakiInfo "
        Sql &= "WHERE (JimushoID = @JimushoID) "
        Sql &= "AND "
        Sql &= "(NaibuID = @NaibuID)"

        'パラメータコレクションにSQL文内の変数名と変数値を追加
        Prm.Add("@JimushoID", JimushoID)
        Prm.Add("@NaibuID", NaibuID)

        ' As in SelectInfo, the transaction is only passed along when a connection is given.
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
