' Handles M_ZaiBumonHaifuritsu, a table keyed by JimushoID and NaibuID plus BumonNaibuID,
' KamokuNaibuID and HaihusakiBumonNaibuID. Reads and deletes come at two widths: the whole
' JimushoID/NaibuID group, or one exact combination of source department, account and target
' department. Every method writes parameterized SQL, fills a ParameterCollection and calls
' ZaiDacBase. It uses the base's own connection when con is Nothing and the caller's con and trans
' otherwise. Selected rows are loaded into a ZaiBumonHaifuritsuData built by
' GetZaiBumonHaifuritsuSet, while dataset inserts and updates are handed to the base bulk-copy
' insert and the base UpdateInfo.
Option Explicit On 
Option Strict On

Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase

<ClassVersionAttribute("11.0.0")> _
Public Class ZaiBumonHaifuritsuDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

#Region "プロパティー宣言"

#End Region

#Region "データセット取得メソッド"

#Region "SELECT処理"

    ''' <summary>
    ''' Reported as TypeDataSetId; it is the same name as the typed dataset class instantiated in
    ''' GetZaiBumonHaifuritsuSet.
    ''' </summary>
    Private Const TYPE_DATASET_ID As String = "ZaiBumonHaifuritsuData"
    ''' <summary>
    ''' TypeDataSetIDプロパティー
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            Return TYPE_DATASET_ID
        End Get
    End Property

    ''' <summary>
    '''  指定された条件値に該当する行をSELECTする
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>データセット</returns>
    Public Function SelectInfo(ByVal JimushoID As String, _
                              ByVal NaibuID As Integer, _
                              Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                              Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                              Optional ByVal DataVersion As Integer = 0) As DataSet Implements ZaiDacInterface.SelectInfo
        ' Returns every row of the group; ordering only by the two fixed key columns leaves the
        ' rows within it unordered.
        Dim params As New DacBase.ParameterCollection
        Dim sql As String = String.Empty & _
                            "SELECT * " & _
                            "FROM M_ZaiBumonHaifuritsu " & _
                            "where JimushoID = @JimushoID " & _
                            "AND " & _
                            "NaibuID = @NaibuID " & _
                            "ORDER BY " & _
                            "JimushoID, " & _
                            "NaibuID"

        params.Add("@JimushoID", JimushoID)
        params.Add("@NaibuID", NaibuID)

        ' The branch depends on con only: a trans without a con falls into the first branch and is
        ' not used.
        If con Is Nothing Then
            '標準メソッド(接続～切断)
            Return MyBase.ExecSelect(sql, params, AddressOf Me.GetZaiBumonHaifuritsuSet, DataVersion)
        Else
            '通常メソッド
            '   con, transを指定する
            Return MyBase.ExecSelect(con, trans, sql, params, AddressOf Me.GetZaiBumonHaifuritsuSet, DataVersion)
        End If
    End Function

    ''' <summary>
    '''  指定された条件値に該当する行をSELECTする〔オーバーロード〕
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="BumonNaibuID">部門内部ID</param>
    ''' <param name="KamokuNaibuID">科目内部ID</param>
    ''' <param name="HaihusakiBumonNaibuID">配賦先部門内部ID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>データセット</returns>
    Public Function SelectInfo(ByVal JimushoID As String, _
                              ByVal NaibuID As Integer, _
                              ByVal BumonNaibuID As Integer, _
                              ByVal KamokuNaibuID As Integer, _
                              ByVal HaihusakiBumonNaibuID As Integer, _
                              Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                              Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                              Optional ByVal DataVersion As Integer = 0) As DataSet
        ' Five-key lookup. For example, BumonNaibuID=3, KamokuNaibuID=100 and
        ' HaihusakiBumonNaibuID=8 return only rows that have all three values, and the ORDER BY
        ' changes nothing because every listed column is fixed.
        Dim params As New DacBase.ParameterCollection
        Dim sql As String = String.Empty & _
                            "SELECT * " & _
                            "FROM M_ZaiBumonHaifuritsu " & _
                            "where JimushoID = @JimushoID " & _
                            "AND " & _
                            "NaibuID = @NaibuID " & _
                            "AND " & _
                            "BumonNaibuID = @BumonNaibuID " & _
                            "AND " & _
                            "KamokuNaibuID = @KamokuNaibuID " & _
                            "AND " & _
                            "HaihusakiBumonNaibuID = @HaihusakiBumonNaibuID " & _
                            "ORDER BY " & _
                            "JimushoID, " & _
                            "NaibuID, " & _
                            "BumonNaibuID, " & _
                            "KamokuNaibuID, " & _
                            "HaihusakiBumonNaibuID"

        ' The three Integer keys share a type, so arguments passed in the wrong position still
        ' compile; the signature order is Bumon, Kamoku, Haihusaki.
        params.Add("@JimushoID", JimushoID)
        params.Add("@NaibuID", NaibuID)
        params.Add("@BumonNaibuID", BumonNaibuID)
        params.Add("@KamokuNaibuID", KamokuNaibuID)
        params.Add("@HaihusakiBumonNaibuID", HaihusakiBumonNaibuID)

        If con Is Nothing Then
            '標準メソッド(接続～切断)
            Return MyBase.ExecSelect(sql, params, AddressOf Me.GetZaiBumonHaifuritsuSet, DataVersion)
        Else
            '通常メソッド
            '   con, transを指定する
            Return MyBase.ExecSelect(con, trans, sql, params, AddressOf Me.GetZaiBumonHaifuritsuSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' Selectに使う空のデータセット作成メソッド
    ''' </summary>
    Private Function GetZaiBumonHaifuritsuSet() As DataSet
        '   適切なデータテーブルを持ったデータセットを生成
        Dim ds As New ZaiBumonHaifuritsuData
        ' Letter case counts in comparisons on this dataset, including DataTable.Select, RowFilter
        ' and unique-constraint checks.
        ds.CaseSensitive = True
        Return ds
    End Function

#End Region

#Region "INSERT処理"

    '  Protected無しINSERTメソッド〔後はBase側でやってもらう！〕
    Public Overrides Function InsertInfo(ByVal ds As DataSet, _
                                        Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                        Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                        Optional ByVal DataVersion As Integer = 0, _
                                        Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo
        ' Inserts use the base bulk-copy helper, the same path as the other department allocation
        ' DACs in this document, with all arguments forwarded unchanged.
        Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)
    End Function

#End Region

#Region "UPDATE処理"

    '  Protected無しUPDATEメソッド〔後はBase側でやってもらう！〕
    Public Overrides Function UpdateInfo(ByVal ds As DataSet, _
                                       Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                       Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                       Optional ByVal DataVersion As Integer = 0, _
                                       Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo
        ' No per-table logic: the dataset, connection, transaction, DataVersion and UserID go
        ' straight to the base UpdateInfo.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function

#End Region

#End Region

#Region "DELETE処理"

    ''' <summary>
    '''  指定された条件値に該当する行をDELETEする
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>処理結果コード</returns>
    Public Function DeleteInfo(ByVal JimushoID As String, _
                              ByVal NaibuID As Integer, _
                              Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                              Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                              Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo
        ' Deletes every row in the JimushoID/NaibuID group, whatever the department, account or
        ' target.
        Dim params As New ParameterCollection
        Dim sqlCmd As String = String.Empty & _
                        "DELETE FROM M_ZaiBumonHaifuritsu " & _
                        "WHERE (JimushoID = @JimushoID) " & _
                        "AND " & _
                        "(NaibuID = @NaibuID)"

        params.Add("@JimushoID", JimushoID)
        params.Add("@NaibuID", NaibuID)
        If con Is Nothing Then
            '標準メソッド(接続～切断)
            Return MyBase.ExecDelete(sqlCmd, params, DataVersion)
        Else
            '通常メソッド
            '   con, transを指定する
            Return MyBase.ExecDelete(con, trans, sqlCmd, params, DataVersion)
        End If

    End Function

    ''' <summary>
    '''  指定された条件値に該当する行をDELETEする〔オーバーロード〕
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="BumonNaibuID">部門内部ID</param>
    ''' <param name="KamokuNaibuID">科目内部ID</param>
    ''' <param name="HaihusakiBumonNaibuID">配賦先部門内部ID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>処理結果コード</returns>
    Public Function DeleteInfo(ByVal JimushoID As String, _
                              ByVal NaibuID As Integer, _
                              ByVal BumonNaibuID As Integer, _
                              ByVal KamokuNaibuID As Integer, _
                              ByVal HaihusakiBumonNaibuID As Integer, _
                              Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                              Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                              Optional ByVal DataVersion As Integer = 0) As Integer

        ' Deletes one exact Bumon/Kamoku/Haihusaki combination; if that triple has no rows, the
        ' DELETE matches nothing and removes nothing.
        Dim params As New DacBase.ParameterCollection
        Dim sqlCmd As String = String.Empty & _
                            "DELETE FROM M_ZaiBumonHaifuritsu " & _
                            "WHERE (JimushoID = @JimushoID) " & _
                            "AND " & _
                            "(NaibuID = @NaibuID) " & _
                            "AND " & _
                            "(BumonNaibuID = @BumonNaibuID) " & _
                            "AND " & _
                            "(KamokuNaibuID = @KamokuNaibuID) " & _
                            "AND " & _
                            "(HaihusakiBumonNaibuID = @HaihusakiBumonNaibuID)"

        ' Argument order matches the five-key SelectInfo, so the same values can be passed to both
        ' to read and then remove one combination.
        params.Add("@JimushoID", JimushoID)
        params.Add("@NaibuID", NaibuID)
        params.Add("@BumonNaibuID", BumonNaibuID)
        params.Add("@KamokuNaibuID", KamokuNaibuID)
        params.Add("@HaihusakiBumonNaibuID", HaihusakiBumonNaibuID)
        ' The Integer from ExecDelete goes back to the caller as is, in either branch.
        If con Is Nothing Then
            '標準メソッド(接続～切断)
            Return MyBase.ExecDelete(sqlCmd, params, DataVersion)
        Else
            '通常メソッド
            '   con, transを指定する
            Return MyBase.ExecDelete(con, trans, sqlCmd, params, DataVersion)
        End If

    End Function

#End Region

End Class
