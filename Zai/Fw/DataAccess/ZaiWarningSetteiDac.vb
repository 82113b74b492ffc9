' Reads and deletes rows of the M_ZaiWarningSettei table, and passes inserts and updates of whole
' datasets on to the inherited ZaiDacBase routines. Each query method follows one path. It builds
' a fixed SQL text with @ placeholders and binds the values in a ParameterCollection. It then
' calls ExecSelect or ExecDelete, picking the overload by whether the caller supplied a
' connection. Selects also pass GetZaiWarningSetteiSet by delegate, so ExecSelect has a way to
' create a case-sensitive ZaiWarningSetteiData typed dataset. The class declares no fields, so its
' methods share no state and need no call order.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data


<ClassVersionAttribute("11.0.0")> _
Public Class ZaiWarningSetteiDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

#Region " 共通 "

    ''' <summary>
    ''' Names the typed dataset for this access class through ZaiDacInterface. The literal spells
    ''' the same class name that GetZaiWarningSetteiSet instantiates. The two are written
    ''' separately, so renaming one does not change the other.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            Return "ZaiWarningSetteiData"
        End Get
    End Property

#End Region
#Region " 照会 "

    ''' <summary>
    ''' 警告設定マスタの取得
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">警告設定内部ID</param>
    ''' <param name="con">SqlConnection：任意項目、デフォルト値：Nothing</param>
    ''' <param name="trans">SqlTransaction：任意項目、デフォルト値：Nothing</param>
    ''' <param name="DataVersion">Integer:任意項目、デフォルト値：0、-1 の場合論理削除された行も取得する</param>
    ''' <returns>DataSet</returns>
    ''' <remarks></remarks>
    Public Function SelectInfo(ByVal JimushoID As String, _
                                 ByVal NaibuID As Integer, _
                                 Optional ByVal con As SqlConnection = Nothing, _
                                 Optional ByVal trans As SqlTransaction = Nothing, _
                                 Optional ByVal DataVersion As Integer = 0) As DataSet Implements ZaiDacInterface.SelectInfo

        ' Filters on the office and internal ID pair only. Rows for that pair match whatever their
        ' CheckType, WarningType or KamokuNaibuID, subject to how ExecSelect handles DataVersion.
        ' For example, with two settings under JimushoID J1 and NaibuID 5 that differ only in
        ' CheckType, both rows match.
        Dim pc As New ParameterCollection
        Dim strSQL As String = ""
        strSQL &= "SELECT * "
        strSQL &= "FROM M_ZaiWarningSettei "
        strSQL &= "where JimushoID = @JimushoID "

        strSQL &= "AND "
        strSQL &= "NaibuID = @NaibuID "

        strSQL &= "ORDER BY "
        strSQL &= "JimushoID, "
        strSQL &= "NaibuID"
        ' The names added here must match the placeholders in strSQL exactly. Values travel only
        ' through pc, so the SQL text is identical on every call.
        pc.Add("@JimushoID", JimushoID)
        pc.Add("@NaibuID", NaibuID)

        ' Without a connection, the base class runs the query on its own. With one, the caller's
        ' connection and transaction are both passed. A transaction given without a connection
        ' takes the first branch and is not forwarded.
        If con Is Nothing Then
            Return ExecSelect(strSQL, pc, AddressOf GetZaiWarningSetteiSet, DataVersion)
        Else
            Return ExecSelect(con, trans, strSQL, pc, AddressOf GetZaiWarningSetteiSet, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' 警告設定マスタの取得
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">警告設定内部ID</param>
    ''' <param name="CheckType">検証区分</param>
    ''' <param name="WarningType">警告種類</param>
    ''' <param name="KamokuNaibuID">科目内部ID</param>
    ''' <param name="con">SqlConnection：任意項目、デフォルト値：Nothing</param>
    ''' <param name="trans">SqlTransaction：任意項目、デフォルト値：Nothing</param>
    ''' <param name="DataVersion">Integer:任意項目、デフォルト値：0、-1 の場合論理削除された行も取得する</param>
    ''' <returns>DataSet</returns>
    ''' <remarks></remarks>
    Public Function SelectInfo(ByVal JimushoID As String, _
                                 ByVal NaibuID As Integer, _
                                 ByVal CheckType As String, _
                                 ByVal WarningType As String, _
                                 ByVal KamokuNaibuID As Integer, _
                                 Optional ByVal con As SqlConnection = Nothing, _
                                 Optional ByVal trans As SqlTransaction = Nothing, _
                                 Optional ByVal DataVersion As Integer = 0) As DataSet

        ' Adds CheckType, WarningType and KamokuNaibuID to the filter. From the rows the two-key
        ' overload would return for the same pair, only those matching all five columns remain.
        Dim pc As New ParameterCollection
        Dim strSQL As String = ""
        strSQL &= "SELECT * "
        strSQL &= "FROM M_ZaiWarningSettei "
        strSQL &= "where JimushoID = @JimushoID "

        strSQL &= "AND "
        strSQL &= "NaibuID = @NaibuID "

        strSQL &= "AND "
        strSQL &= "CheckType = @CheckType "

        strSQL &= "AND "
        strSQL &= "WarningType = @WarningType "

        strSQL &= "AND "
        strSQL &= "KamokuNaibuID = @KamokuNaibuID "

        strSQL &= "ORDER BY "
        strSQL &= "JimushoID, "
        strSQL &= "NaibuID, "
        strSQL &= "CheckType, "
        strSQL &= "WarningType, "
        strSQL &= "KamokuNaibuID"
        pc.Add("@JimushoID", JimushoID)
        pc.Add("@NaibuID", NaibuID)
        ' CheckType and WarningType are bound as strings and KamokuNaibuID as an integer,
        ' following this overload's parameter types.
        pc.Add("@CheckType", CheckType)
        pc.Add("@WarningType", WarningType)
        pc.Add("@KamokuNaibuID", KamokuNaibuID)

        ' Uses the same connection rule as the two-key overload: trans reaches ExecSelect only
        ' together with a non-Nothing con.
        If con Is Nothing Then
            Return ExecSelect(strSQL, pc, AddressOf GetZaiWarningSetteiSet, DataVersion)
        Else
            Return ExecSelect(con, trans, strSQL, pc, AddressOf GetZaiWarningSetteiSet, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' 警告設定マスタの取得
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">警告設定内部ID</param>
    ''' <param name="CheckType">検証区分</param>
    ''' <param name="WarningType">警告種類</param>
    ''' <param name="KamokuNaibuID">科目内部ID</param>
    ''' <param name="con">SqlConnection：任意項目、デフォルト値：Nothing</param>
    ''' <param name="trans">SqlTransaction：任意項目、デフォルト値：Nothing</param>
    ''' <param name="DataVersion">Integer:任意項目、デフォルト値：0、-1 の場合論理削除された行も取得する</param>
    ''' <returns>DataSet</returns>
    ''' <remarks></remarks>
    Public Function SelectInfoFwIdx1(ByVal JimushoID As String, _
                          ByVal NaibuID As Integer, _
                          ByVal CheckType As String, _
                          ByVal WarningType As String, _
                          ByVal KamokuNaibuID As Integer, _
                          Optional ByVal con As SqlConnection = Nothing, _
                          Optional ByVal trans As SqlTransaction = Nothing, _
                          Optional ByVal DataVersion As Integer = 0) As DataSet

        ' Uses the same five-column WHERE clause as the five-argument SelectInfo. The ORDER BY
        ' differs: KamokuNaibuID sorts third here, ahead of CheckType and WarningType, instead of
        ' last. The parameters are also added in a different order.
        Dim pc As New ParameterCollection
        Dim strSQL As String = ""
        strSQL &= "SELECT * "
        strSQL &= "FROM M_ZaiWarningSettei "
        strSQL &= "where JimushoID = @JimushoID "

        strSQL &= "AND "
        strSQL &= "NaibuID = @NaibuID "

        strSQL &= "AND "
        strSQL &= "CheckType = @CheckType "

        strSQL &= "AND "
        strSQL &= "WarningType = @WarningType "

        strSQL &= "AND "
        strSQL &= "KamokuNaibuID = @KamokuNaibuID "

        strSQL &= "ORDER BY "
        strSQL &= "JimushoID, "
        strSQL &= "NaibuID, "
        strSQL &= "KamokuNaibuID, "
        strSQL &= "CheckType, "
        strSQL &= "WarningType"
        pc.Add("@JimushoID", JimushoID)
        pc.Add("@NaibuID", NaibuID)
        pc.Add("@KamokuNaibuID", KamokuNaibuID)
        pc.Add("@CheckType", CheckType)
        pc.Add("@WarningType", WarningType)

        ' Chooses the connection exactly as the other selects do, so this query can join a
        ' caller's transaction when con is supplied.
        If con Is Nothing Then
            Return ExecSelect(strSQL, pc, AddressOf GetZaiWarningSetteiSet, DataVersion)
        Else
            Return ExecSelect(con, trans, strSQL, pc, AddressOf GetZaiWarningSetteiSet, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' 警告設定マスタのデータセット生成
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetZaiWarningSetteiSet() As DataSet

        ' Creates the empty typed dataset that ExecSelect is given by delegate. With CaseSensitive
        ' set to True, string comparisons inside the dataset treat 'abc' and 'ABC' as different
        ' values. This covers DataTable.Select filters, sorting and unique constraints.
        Dim ds As New ZaiWarningSetteiData
        ds.CaseSensitive = True
        ' The conversion only widens the reference to DataSet to fit the delegate's return type;
        ' the same ZaiWarningSetteiData object is returned.
        Return CType(ds, DataSet)

    End Function

#End Region

#Region " 登録（INSERT） "

    ''' <summary>
    ''' 警告設定マスタへのデータの登録
    ''' </summary>
    ''' <param name="ds">登録するデータを格納したデータセット</param>
    ''' <param name="con">SqlConnection：任意項目、デフォルト値：Nothing</param>
    ''' <param name="trans">SqlTransaction：任意項目、デフォルト値：Nothing</param>
    ''' <param name="DataVersion">Integer:任意項目、デフォルト値：0、-1 の場合論理削除された行も取得する</param>
    ''' <param name="UserID">String:任意項目、デフォルト値：""、ユーザID</param>
    ''' <returns>登録された行数</returns>
    ''' <remarks></remarks>
    Public Overrides Function InsertInfo(ByVal ds As DataSet, _
                                         Optional ByVal con As SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0, _
                                         Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo

        ' Overrides the base insert so that it takes the bulk-copy route, passing every argument
        ' through unchanged. Whatever InsertInfoBulkCopy returns is the count given back to the
        ' caller.
        Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)

    End Function

#End Region
#Region " 更新（UPDATE） "

    ''' <summary>
    ''' 警告設定マスタのデータの更新
    ''' </summary>
    ''' <param name="ds">更新されたデータを格納したデータセット</param>
    ''' <param name="con">SqlConnection：任意項目、デフォルト値：Nothing</param>
    ''' <param name="trans">SqlTransaction：任意項目、デフォルト値：Nothing</param>
    ''' <param name="DataVersion">Integer:任意項目、デフォルト値：0、-1 の場合論理削除された行も取得する</param>
    ''' <param name="UserID">String:任意項目、デフォルト値：""、ユーザID</param>
    ''' <returns>更新された行数</returns>
    ''' <remarks></remarks>
    Public Overrides Function UpdateInfo(ByVal ds As DataSet, _
                                         Optional ByVal con As SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0, _
                                         Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo

        ' MyBase is required here. This method overrides UpdateInfo, so an unqualified call would
        ' dispatch back into this override and recurse without end.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)

    End Function

#End Region

#Region " 削除（DELETE） "

    ''' <summary>
    ''' 警告設定マスタのデータの削除
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">警告設定内部ID</param>
    ''' <param name="con">SqlConnection：任意項目、デフォルト値：Nothing</param>
    ''' <param name="trans">SqlTransaction：任意項目、デフォルト値：Nothing</param>
    ''' <param name="DataVersion">Integer:任意項目、デフォルト値：0、-1 の場合論理削除された行も取得する</param>
    ''' <returns>削除行数</returns>
    ''' <remarks></remarks>
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, _
                                         ByVal NaibuID As Integer, _
                                         Optional ByVal con As SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo

        ' Targets all rows for the office and internal ID pair, across every CheckType,
        ' WarningType and KamokuNaibuID value. The five-key overload removes a narrower set.
        Dim pc As New ParameterCollection
        Dim strSQL As String = ""
        strSQL &= "DELETE FROM M_ZaiWarningSettei "
        ' The statement text is fixed; JimushoID and NaibuID reach it only as bound parameters.
        strSQL &= "WHERE (JimushoID = @JimushoID) "
        strSQL &= "AND "
        strSQL &= "(NaibuID = @NaibuID)"
        pc.Add("@JimushoID", JimushoID)
        pc.Add("@NaibuID", NaibuID)

        ' The same rule as the selects applies here: trans is forwarded only when con is not
        ' Nothing.
        If con Is Nothing Then
            Return ExecDelete(strSQL, pc, DataVersion)
        Else
            Return ExecDelete(con, trans, strSQL, pc, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' 警告設定マスタのデータの削除
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">警告設定内部ID</param>
    ''' <param name="CheckType">検証区分</param>
    ''' <param name="WarningType">警告種類</param>
    ''' <param name="KamokuNaibuID">科目内部ID</param>
    ''' <param name="con">SqlConnection：任意項目、デフォルト値：Nothing</param>
    ''' <param name="trans">SqlTransaction：任意項目、デフォルト値：Nothing</param>
    ''' <param name="DataVersion">Integer:任意項目、デフォルト値：0、-1 の場合論理削除された行も取得する</param>
    ''' <returns>削除行数</returns>
    ''' <remarks></remarks>
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, _
                                         ByVal NaibuID As Integer, _
                                         ByVal CheckType As String, _
                                         ByVal WarningType As String, _
                                         ByVal KamokuNaibuID As Integer, _
                                         Optional ByVal con As SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0) As Integer

        ' Matches only rows equal on all five key columns. For example, deleting J1, 5, CheckType
        ' A, WarningType W, KamokuNaibuID 10 leaves a row that differs only by CheckType B.
        Dim pc As New ParameterCollection
        Dim strSQL As String = ""
        strSQL &= "DELETE FROM M_ZaiWarningSettei "
        strSQL &= "WHERE (JimushoID = @JimushoID) "
        strSQL &= "AND "
        strSQL &= "(NaibuID = @NaibuID) "
        strSQL &= "AND "
        strSQL &= "(CheckType = @CheckType) "
        strSQL &= "AND "
        strSQL &= "(WarningType = @WarningType) "
        strSQL &= "AND "
        strSQL &= "(KamokuNaibuID = @KamokuNaibuID)"
        pc.Add("@JimushoID", JimushoID)
        pc.Add("@NaibuID", NaibuID)
        pc.Add("@CheckType", CheckType)
        pc.Add("@WarningType", WarningType)
        pc.Add("@KamokuNaibuID", KamokuNaibuID)

        ' The connection choice mirrors the two-key delete, so both overloads can run inside the
        ' same caller transaction.
        If con Is Nothing Then
            Return ExecDelete(strSQL, pc, DataVersion)
        Else
            Return ExecDelete(con, trans, strSQL, pc, DataVersion)
        End If

    End Function

#End Region

End Class
