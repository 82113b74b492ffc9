' Reads, writes and deletes rows of M_ZaiBumonHaifuHassei, keyed by JimushoID and NaibuID and,
' within those, by KyotsuhiBumonNaibuID, BumonNaibuID, KamokuNaibuID and KiKbn. Every query builds
' parameterized SQL and hands it to ZaiDacBase. It uses the self-connecting overload when con is
' Nothing and the caller's con and trans otherwise. The three SELECT methods load results into a
' new ZaiBumonHaifuHasseiData from GetZaiBumonHaifuHasseiSet; they differ in how many key columns
' they filter on and in argument order. Dataset inserts use the base bulk-copy path and updates
' use the base UpdateInfo. Deletes remove either a whole JimushoID/NaibuID group or one full key
' combination.
Option Strict On
Option Explicit On 

Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase


<ClassVersionAttribute("11.0.0")> _
Public Class ZaiBumonHaifuHasseiDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

#Region "プロパティー宣言"

#End Region

#Region "データセット取得メソッド"

#Region "SELECT処理"

    ''' <summary>
    ''' Identifier reported through ZaiDacInterface; it equals the name of the typed dataset class
    ''' built by GetZaiBumonHaifuHasseiSet.
    ''' </summary>
    Private Const TYPE_DATASET_ID As String = "ZaiBumonHaifuHasseiData"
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
        ' Returns every row of the JimushoID/NaibuID group, across all departments, accounts and
        ' KiKbn values. ORDER BY uses only the two filtered columns, so rows within the group come
        ' back in no guaranteed order.
        Dim params As New DacBase.ParameterCollection
        Dim sql As String = String.Empty & _
                            "SELECT * " & _
                            "FROM M_ZaiBumonHaifuHassei " & _
                            "where JimushoID = @JimushoID " & _
                            "AND " & _
                            "NaibuID = @NaibuID " & _
                            "ORDER BY " & _
                            "JimushoID, " & _
                            "NaibuID"

        params.Add("@JimushoID", JimushoID)
        params.Add("@NaibuID", NaibuID)

        ' trans is consulted only when con is non-Nothing; a transaction passed alone goes into
        ' the first branch and is dropped.
        If con Is Nothing Then
            '標準メソッド(接続～切断)
            Return MyBase.ExecSelect(sql, params, AddressOf Me.GetZaiBumonHaifuHasseiSet, DataVersion)
        Else
            '通常メソッド
            '   con, transを指定する
            Return MyBase.ExecSelect(con, trans, sql, params, AddressOf Me.GetZaiBumonHaifuHasseiSet, DataVersion)
        End If
    End Function

    ''' <summary>
    '''  指定された条件値に該当する行をSELECTする〔オーバーロード〕
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="KyotsuhiBumonNaibuID">共通費部門内部ID</param>
    ''' <param name="BumonNaibuID">部門内部ID</param>
    ''' <param name="KamokuNaibuID">科目内部ID</param>
    ''' <param name="KiKbn">期区分</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>データセット</returns>
    Public Function SelectInfo(ByVal JimushoID As String, _
                              ByVal NaibuID As Integer, _
                              ByVal KyotsuhiBumonNaibuID As Integer, _
                              ByVal BumonNaibuID As Integer, _
                              ByVal KamokuNaibuID As Integer, _
                              ByVal KiKbn As String, _
                              Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                              Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                              Optional ByVal DataVersion As Integer = 0) As DataSet
        ' All six key columns are matched with equality, narrowing the result to one key
        ' combination; every ORDER BY column is therefore fixed and does not reorder anything.
        Dim params As New DacBase.ParameterCollection
        Dim sql As String = String.Empty & _
                            "SELECT * " & _
                            "FROM M_ZaiBumonHaifuHassei " & _
                            "where JimushoID = @JimushoID " & _
                            "AND " & _
                            "NaibuID = @NaibuID " & _
                            "AND " & _
                            "KyotsuhiBumonNaibuID = @KyotsuhiBumonNaibuID " & _
                            "AND " & _
                            "BumonNaibuID = @BumonNaibuID " & _
                            "AND " & _
                            "KamokuNaibuID = @KamokuNaibuID " & _
                            "AND " & _
                            "KiKbn = @KiKbn " & _
                            "ORDER BY " & _
                            "JimushoID, " & _
                            "NaibuID, " & _
                            "KyotsuhiBumonNaibuID, " & _
                            "BumonNaibuID, " & _
                            "KamokuNaibuID, " & _
                            "KiKbn"

        ' The three department and account IDs are all Integer, so passing them in the wrong
        ' position still compiles; the order here is Kyotsuhi, Bumon, Kamoku.
        params.Add("@JimushoID", JimushoID)
        params.Add("@NaibuID", NaibuID)
        params.Add("@KyotsuhiBumonNaibuID", KyotsuhiBumonNaibuID)
        params.Add("@BumonNaibuID", BumonNaibuID)
        params.Add("@KamokuNaibuID", KamokuNaibuID)
        params.Add("@KiKbn", KiKbn)

        If con Is Nothing Then
            '標準メソッド(接続～切断)
            Return MyBase.ExecSelect(sql, params, AddressOf Me.GetZaiBumonHaifuHasseiSet, DataVersion)
        Else
            '通常メソッド
            '   con, transを指定する
            Return MyBase.ExecSelect(con, trans, sql, params, AddressOf Me.GetZaiBumonHaifuHasseiSet, DataVersion)
        End If
    End Function

#Region "【f_ZaihkJchoに対するメソッド】"

    '部門配賦発生_別_J帳において抽出を効率化するため関数を追加
    ''' <summary>
    '''  指定された条件値に該当する行をSELECTする〔オーバーロード〕
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="BumonNaibuID">部門内部ID</param>
    ''' <param name="KamokuNaibuID">科目内部ID</param>
    ''' <param name="KiKbn">期区分</param>
    ''' <param name="KyotsuhiBumonNaibuID">共通費部門内部ID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>データセット</returns>
    Public Function SelectInfoFwIdx1(ByVal JimushoID As String, _
                              ByVal NaibuID As Integer, _
                              ByVal BumonNaibuID As Integer, _
                              ByVal KamokuNaibuID As Integer, _
                              ByVal KiKbn As String, _
                              ByVal KyotsuhiBumonNaibuID As Integer, _
                              Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                              Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                              Optional ByVal DataVersion As Integer = 0) As DataSet
        ' Same filter as the six-key SelectInfo, but KyotsuhiBumonNaibuID comes last in the
        ' argument list instead of third. For example, SelectInfo(j, n, 10, 20, 30, k) equals
        ' SelectInfoFwIdx1(j, n, 20, 30, k, 10), so switching a call between the two means
        ' reordering its arguments.
        Dim params As New DacBase.ParameterCollection
        ' WHERE and ORDER BY list the columns in Bumon, Kamoku, KiKbn, Kyotsuhi order; the rows
        ' matched are the same as the six-key SelectInfo because AND conditions do not depend on
        ' their order.
        Dim sql As String = String.Empty & _
                            "SELECT * " & _
                            "FROM M_ZaiBumonHaifuHassei " & _
                            "where JimushoID = @JimushoID " & _
                            "AND " & _
                            "NaibuID = @NaibuID " & _
                            "AND " & _
                            "BumonNaibuID = @BumonNaibuID " & _
                            "AND " & _
                            "KamokuNaibuID = @KamokuNaibuID " & _
                            "AND " & _
                            "KiKbn = @KiKbn " & _
                            "AND " & _
                            "KyotsuhiBumonNaibuID = @KyotsuhiBumonNaibuID " & _
                            "ORDER BY " & _
                            "JimushoID, " & _
                            "NaibuID, " & _
                            "BumonNaibuID, " & _
                            "KamokuNaibuID, " & _
                            "KiKbn, " & _
                            "KyotsuhiBumonNaibuID"

        ' Parameter names are identical to those of the six-key overload, so both queries bind the
        ' same values to the same columns.
        params.Add("@JimushoID", JimushoID)
        params.Add("@NaibuID", NaibuID)
        params.Add("@BumonNaibuID", BumonNaibuID)
        params.Add("@KamokuNaibuID", KamokuNaibuID)
        params.Add("@KiKbn", KiKbn)
        params.Add("@KyotsuhiBumonNaibuID", KyotsuhiBumonNaibuID)

        If con Is Nothing Then
            '標準メソッド(接続～切断)
            Return MyBase.ExecSelect(sql, params, AddressOf Me.GetZaiBumonHaifuHasseiSet, DataVersion)
        Else
            '通常メソッド
            '   con, transを指定する
            Return MyBase.ExecSelect(con, trans, sql, params, AddressOf Me.GetZaiBumonHaifuHasseiSet, DataVersion)
        End If
    End Function
#End Region

    ''' <summary>
    ''' Selectに使う空のデータセット作成メソッド
    ''' </summary>
    Private Function GetZaiBumonHaifuHasseiSet() As DataSet
        '   適切なデータテーブルを持ったデータセットを生成
        Dim ds As New ZaiBumonHaifuHasseiData
        ' Turns on case-sensitive string comparison for the dataset's tables, which affects how
        ' string values such as KiKbn and JimushoID are matched by DataTable.Select, RowFilter and
        ' unique constraints after loading.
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
        ' Inserts go through InsertInfoBulkCopy rather than the base InsertInfo used by
        ' ZaiBasicInfoDac. DataVersion and UserID are passed on unchanged, and the return value is
        ' whatever the bulk-copy helper reports.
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
        ' Updates use the ordinary base UpdateInfo, not a bulk-copy variant, with all arguments
        ' forwarded unchanged.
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
        ' Deletes the entire JimushoID/NaibuID group in one statement, whatever the department,
        ' account or KiKbn; the six-key overload below removes a single combination instead.
        Dim params As New ParameterCollection
        Dim sqlCmd As String = String.Empty & _
                        "DELETE FROM M_ZaiBumonHaifuHassei " & _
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
    ''' <param name="KyotsuhiBumonNaibuID">共通費部門内部ID</param>
    ''' <param name="BumonNaibuID">部門内部ID</param>
    ''' <param name="KamokuNaibuID">科目内部ID</param>
    ''' <param name="KiKbn">期区分</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>処理結果コード</returns>
    Public Function DeleteInfo(ByVal JimushoID As String, _
                              ByVal NaibuID As Integer, _
                              ByVal KyotsuhiBumonNaibuID As Integer, _
                              ByVal BumonNaibuID As Integer, _
                              ByVal KamokuNaibuID As Integer, _
                              ByVal KiKbn As String, _
                              Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                              Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                              Optional ByVal DataVersion As Integer = 0) As Integer

        ' Takes the same key order as the six-key SelectInfo (Kyotsuhi, Bumon, Kamoku, KiKbn), not
        ' the order of SelectInfoFwIdx1, so arguments copied from an FwIdx1 call must be
        ' rearranged.
        Dim params As New DacBase.ParameterCollection
        Dim sqlCmd As String = String.Empty & _
                            "DELETE FROM M_ZaiBumonHaifuHassei " & _
                            "WHERE (JimushoID = @JimushoID) " & _
                            "AND " & _
                            "(NaibuID = @NaibuID) " & _
                            "AND " & _
                            "(KyotsuhiBumonNaibuID = @KyotsuhiBumonNaibuID) " & _
                            "AND " & _
                            "(BumonNaibuID = @BumonNaibuID) " & _
                            "AND " & _
                            "(KamokuNaibuID = @KamokuNaibuID) " & _
                            "AND " & _
                            "(KiKbn = @KiKbn)"

        ' Each of the six placeholders in sqlCmd needs exactly one matching Add; a missing one
        ' would leave an undeclared @ variable in the statement, which SQL Server rejects.
        params.Add("@JimushoID", JimushoID)
        params.Add("@NaibuID", NaibuID)
        params.Add("@KyotsuhiBumonNaibuID", KyotsuhiBumonNaibuID)
        params.Add("@BumonNaibuID", BumonNaibuID)
        params.Add("@KamokuNaibuID", KamokuNaibuID)
        params.Add("@KiKbn", KiKbn)
        ' The Integer result from ExecDelete is returned to the caller unchanged in either branch.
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
