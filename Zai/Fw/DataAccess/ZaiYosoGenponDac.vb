' Reads and deletes rows of the M_ZaiYosoGenpon table, either for a whole office or narrowed to
' one KamokuTaikeiNaibuID and YosoKbn. Insert, update and a table-level GenponDeleteInfo are
' passed on to ZaiDacBase. Unlike the sibling access classes, this one implements
' ZaiDacGenponInterface, and its narrowed queries key on KamokuTaikeiNaibuID rather than NaibuID.
' Each query builds fixed SQL with @ placeholders, binds values in a ParameterCollection, and
' calls ExecSelect or ExecDelete. The caller's connection and transaction are used only when a
' connection is supplied. Selects give GetZaiYosoGenponSet to ExecSelect so a case-sensitive
' ZaiYosoGenponData dataset can be created.
Imports System.Data.SqlClient

Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase

Imports Jalnorex.Ixvorio.Zai.Fw.Data


Public Class ZaiYosoGenponDac
    Inherits ZaiDacBase
    Implements ZaiDacGenponInterface

#Region "  共通  "

    ''' <summary>
    ''' Returns the same name as the typed dataset class that GetZaiYosoGenponSet builds. The
    ''' literals are independent, so both must change together.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacGenponInterface.TypeDataSetId
        Get
            Return "ZaiYosoGenponData"
        End Get
    End Property

#End Region

#Region "  照会  "

    ''' <summary>
    ''' 予測原本の取得（事務所ＩＤ指定）
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">予測原本内部ID</param>
    ''' <param name="con">SqlConnection：任意項目、デフォルト値：Nothing</param>
    ''' <param name="trans">SqlTransaction：任意項目、デフォルト値：Nothing</param>
    ''' <param name="DataVersion">Integer:任意項目、デフォルト値：0、-1 の場合論理削除された行も取得する</param>
    ''' <returns>DataSet</returns>
    ''' <remarks></remarks>
    Public Function SelectInfo(ByVal JimushoID As String, _
                                 ByVal NaibuID As Integer, _
                                 Optional ByVal con As SqlConnection = Nothing, _
                                 Optional ByVal trans As SqlTransaction = Nothing, _
                                 Optional ByVal DataVersion As Integer = 0) As DataSet Implements ZaiDacGenponInterface.SelectInfo

        ' The WHERE clause tests JimushoID alone, so all rows of the office match. For example, an
        ' office with two KamokuTaikeiNaibuID values, each under two YosoKbn values, gives four
        ' rows.
        Dim pc As New ParameterCollection
        Dim strSQL As String = ""
        strSQL &= "SELECT * "
        strSQL &= "FROM  M_ZaiYosoGenpon "
        strSQL &= "where JimushoID = @JimushoID "

        ' Every returned row shares the same JimushoID, so this sort does not fix the relative
        ' order of rows within the result.
        strSQL &= "ORDER BY "
        strSQL &= "JimushoID"
        pc.Add("@JimushoID", JimushoID)

        ' trans is forwarded only together with a non-Nothing con. Otherwise the base class runs
        ' the query on its own.
        If con Is Nothing Then
            Return ExecSelect(strSQL, pc, AddressOf GetZaiYosoGenponSet, DataVersion)
        Else
            Return ExecSelect(con, trans, strSQL, pc, AddressOf GetZaiYosoGenponSet, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' W1010FTMaru用：予測原本の取得（事務所ＩＤ，科目体系内部ID,予測区分指定）
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="KamokuTaikeiNaibuID">科目体系内部ID</param>
    ''' <param name="YosoKbn">予測区分</param>
    ''' <param name="con">SqlConnection：任意項目、デフォルト値：Nothing</param>
    ''' <param name="trans">SqlTransaction：任意項目、デフォルト値：Nothing</param>
    ''' <param name="DataVersion">Integer:任意項目、デフォルト値：0、-1 の場合論理削除された行も取得する</param>
    ''' <returns>DataSet</returns>
    ''' <remarks></remarks>
    Public Function SelectInfo(ByVal JimushoID As String, _
                                 ByVal KamokuTaikeiNaibuID As Integer, _
                                 ByVal YosoKbn As String, _
                                 Optional ByVal con As SqlConnection = Nothing, _
                                 Optional ByVal trans As SqlTransaction = Nothing, _
                                 Optional ByVal DataVersion As Integer = 0) As DataSet

        ' Narrows the office's rows to one KamokuTaikeiNaibuID and one YosoKbn. In the four-row
        ' example above, this picks the rows for a single pair.
        Dim pc As New ParameterCollection
        Dim strSQL As String = ""
        strSQL &= "SELECT * "
        strSQL &= "FROM  M_ZaiYosoGenpon "
        strSQL &= "where JimushoID = @JimushoID "

        strSQL &= "AND "
        strSQL &= "KamokuTaikeiNaibuID = @KamokuTaikeiNaibuID "

        strSQL &= "AND "
        strSQL &= "YosoKbn = @YosoKbn "

        strSQL &= "ORDER BY "
        strSQL &= "JimushoID, "
        strSQL &= "KamokuTaikeiNaibuID, "
        strSQL &= "YosoKbn"
        pc.Add("@JimushoID", JimushoID)
        pc.Add("@KamokuTaikeiNaibuID", KamokuTaikeiNaibuID)
        ' KamokuTaikeiNaibuID is bound as an integer and YosoKbn as a string, following this
        ' overload's parameter types.
        pc.Add("@YosoKbn", YosoKbn)

        ' Uses the same connection rule as the office-wide select.
        If con Is Nothing Then
            Return ExecSelect(strSQL, pc, AddressOf GetZaiYosoGenponSet, DataVersion)
        Else
            Return ExecSelect(con, trans, strSQL, pc, AddressOf GetZaiYosoGenponSet, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' 予測原本のデータセット生成
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetZaiYosoGenponSet() As DataSet

        ' Creates the empty typed dataset that ExecSelect is given by delegate. CaseSensitive
        ' makes DataTable.Select, sorting and unique constraints inside it compare strings with
        ' case taken into account.
        Dim ds As New ZaiYosoGenponData
        ds.CaseSensitive = True
        ' An upcast only: the same ZaiYosoGenponData object is returned as a DataSet.
        Return CType(ds, DataSet)

    End Function

#End Region

#Region "  登録（INSERT）  "

    ''' <summary>
    ''' 予測原本へのデータの登録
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
                                         Optional ByVal UserID As String = "") As Integer Implements ZaiDacGenponInterface.InsertInfo

        ' Sends the insert down the base bulk-copy path with all arguments unchanged, and returns
        ' whatever count that path reports.
        Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)

    End Function

#End Region

#Region "  更新（UPDATE）  "

    ''' <summary>
    ''' 予測原本のデータの更新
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
                                         Optional ByVal UserID As String = "") As Integer Implements ZaiDacGenponInterface.UpdateInfo

        ' MyBase keeps this call from dispatching back into this override, which would otherwise
        ' recurse without end.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)

    End Function

#End Region

#Region "  削除（DELETE）  "

    ''' <summary>
    ''' 予測原本のデータの削除
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">予測原本内部ID</param>
    ''' <param name="con">SqlConnection：任意項目、デフォルト値：Nothing</param>
    ''' <param name="trans">SqlTransaction：任意項目、デフォルト値：Nothing</param>
    ''' <param name="DataVersion">Integer:任意項目、デフォルト値：0、-1 の場合論理削除された行も取得する</param>
    ''' <returns>削除行数</returns>
    ''' <remarks></remarks>
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, _
                                         ByVal NaibuID As Integer, _
                                         Optional ByVal con As SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacGenponInterface.DeleteInfo

        ' The WHERE clause tests JimushoID alone, so it targets all rows of the office across
        ' every KamokuTaikeiNaibuID and YosoKbn.
        Dim pc As New ParameterCollection
        Dim strSQL As String = ""
        strSQL &= "DELETE FROM  M_ZaiYosoGenpon "
        strSQL &= "WHERE (JimushoID = @JimushoID) "
        pc.Add("@JimushoID", JimushoID)

        ' trans reaches ExecDelete only when con is supplied.
        If con Is Nothing Then
            Return ExecDelete(strSQL, pc, DataVersion)
        Else
            Return ExecDelete(con, trans, strSQL, pc, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' 予測原本のデータの削除
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="KamokuTaikeiNaibuID">科目体系内部ID</param>
    ''' <param name="YosoKbn">予測区分</param>
    ''' <param name="con">SqlConnection：任意項目、デフォルト値：Nothing</param>
    ''' <param name="trans">SqlTransaction：任意項目、デフォルト値：Nothing</param>
    ''' <param name="DataVersion">Integer:任意項目、デフォルト値：0、-1 の場合論理削除された行も取得する</param>
    ''' <returns>削除行数</returns>
    ''' <remarks></remarks>
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, _
                                         ByVal KamokuTaikeiNaibuID As Integer, _
                                         ByVal YosoKbn As String, _
                                         Optional ByVal con As SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0) As Integer

        ' Targets only the rows for one KamokuTaikeiNaibuID and YosoKbn pair. Other pairs in the
        ' same office stay in place.
        Dim pc As New ParameterCollection
        Dim strSQL As String = ""
        strSQL &= "DELETE FROM  M_ZaiYosoGenpon "
        strSQL &= "WHERE (JimushoID = @JimushoID) "

        strSQL &= "AND "
        strSQL &= "(KamokuTaikeiNaibuID = @KamokuTaikeiNaibuID) "

        strSQL &= "AND "
        strSQL &= "(YosoKbn = @YosoKbn)"
        pc.Add("@JimushoID", JimushoID)
        pc.Add("@KamokuTaikeiNaibuID", KamokuTaikeiNaibuID)
        pc.Add("@YosoKbn", YosoKbn)

        ' The connection choice mirrors the office-wide delete, so both can run in one caller
        ' transaction.
        If con Is Nothing Then
            Return ExecDelete(strSQL, pc, DataVersion)
        Else
            Return ExecDelete(con, trans, strSQL, pc, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' 原本凍結時の予測原本の削除（予測原本データ削除用）
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="KamokuTaikeiNaibuID">科目体系内部ID</param>
    ''' <param name="con">SqlConnection：任意項目、デフォルト値：Nothing</param>
    ''' <param name="trans">SqlTransaction：任意項目、デフォルト値：Nothing</param>
    ''' <param name="DataVersion">Integer:任意項目、デフォルト値：0、-1 の場合論理削除された行も取得する</param>
    ''' <returns>削除行数</returns>
    ''' <remarks></remarks>
    Public Function GenponDeleteInfo(ByVal JimushoID As String, _
                                     ByVal KamokuTaikeiNaibuID As Integer, _
                                     Optional ByVal con As SqlConnection = Nothing, _
                                     Optional ByVal trans As SqlTransaction = Nothing, _
                                     Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacGenponInterface.GenponDeleteInfo

        ' The table name is the only argument specific to this class. The office ID,
        ' KamokuTaikeiNaibuID, connection, transaction and DataVersion pass through unchanged, and
        ' the base routine's result is returned as the deleted-row count.
        Return MyBase.GenponDeleteInfo(JimushoID, KamokuTaikeiNaibuID, _
                                       "M_ZaiYosoGenpon", _
                                       con, trans, DataVersion)

    End Function

#End Region

End Class
