' Reads and deletes rows of the M_ZaiYoso table by office and internal ID, optionally narrowed by
' YosoKbn. Inserts and updates of whole datasets are passed on to the inherited ZaiDacBase
' routines. Each query method builds a fixed SQL text with @ placeholders, binds the values in a
' ParameterCollection, and calls ExecSelect or ExecDelete. The caller's connection and transaction
' are used only when a connection is supplied. Selects hand GetZaiYosoSet to ExecSelect by
' delegate so a case-sensitive ZaiYosoData typed dataset can be created. The class declares no
' fields, so its calls share no state.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data


<ClassVersionAttribute("11.0.0")> _
Public Class ZaiYosoDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

#Region " 共通 "

    ''' <summary>
    ''' Returns the same name as the typed dataset class that GetZaiYosoSet builds. The two literals
    ''' are independent, so a rename must touch both.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            Return "ZaiYosoData"
        End Get
    End Property

#End Region
#Region " 照会 "

    ''' <summary>
    ''' 予測の取得（事務所、内部ＩＤ１つ指定）
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">予測内部ID</param>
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

        ' Filters on JimushoID and NaibuID only, so rows for every YosoKbn under that pair match.
        ' For example, a NaibuID stored under YosoKbn values A and B yields both rows.
        Dim pc As New ParameterCollection
        Dim strSQL As String = ""
        strSQL &= "SELECT * "
        strSQL &= "FROM M_ZaiYoso "
        strSQL &= "where JimushoID = @JimushoID "

        strSQL &= "AND "
        strSQL &= "NaibuID = @NaibuID "

        strSQL &= "ORDER BY "
        strSQL &= "JimushoID, "
        strSQL &= "NaibuID"
        pc.Add("@JimushoID", JimushoID)
        pc.Add("@NaibuID", NaibuID)

        ' With con left as Nothing, the base class runs the query on its own and any trans passed
        ' is not forwarded.
        If con Is Nothing Then
            Return ExecSelect(strSQL, pc, AddressOf GetZaiYosoSet, DataVersion)
        Else
            Return ExecSelect(con, trans, strSQL, pc, AddressOf GetZaiYosoSet, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' W1010FTMaru用：予測の取得（事務所、内部ＩＤ、予測区分指定）
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">予測内部ID</param>
    ''' <param name="YosoKbn">予測区分</param>
    ''' <param name="con">SqlConnection：任意項目、デフォルト値：Nothing</param>
    ''' <param name="trans">SqlTransaction：任意項目、デフォルト値：Nothing</param>
    ''' <param name="DataVersion">Integer:任意項目、デフォルト値：0、-1 の場合論理削除された行も取得する</param>
    ''' <returns>DataSet</returns>
    ''' <remarks></remarks>
    Public Function SelectInfo(ByVal JimushoID As String, _
                                 ByVal NaibuID As Integer, _
                                 ByVal YosoKbn As String, _
                                 Optional ByVal con As SqlConnection = Nothing, _
                                 Optional ByVal trans As SqlTransaction = Nothing, _
                                 Optional ByVal DataVersion As Integer = 0) As DataSet

        ' Adds YosoKbn to the two-key filter. In the example above, asking for YosoKbn A matches
        ' only the A row.
        Dim pc As New ParameterCollection
        Dim strSQL As String = ""
        strSQL &= "SELECT * "
        strSQL &= "FROM M_ZaiYoso "
        strSQL &= "where JimushoID = @JimushoID "

        strSQL &= "AND "
        strSQL &= "NaibuID = @NaibuID "

        strSQL &= "AND "
        strSQL &= "YosoKbn = @YosoKbn "

        strSQL &= "ORDER BY "
        strSQL &= "JimushoID, "
        strSQL &= "NaibuID, "
        strSQL &= "YosoKbn"
        pc.Add("@JimushoID", JimushoID)
        pc.Add("@NaibuID", NaibuID)
        ' YosoKbn is bound as a string, matching this overload's parameter type.
        pc.Add("@YosoKbn", YosoKbn)

        ' Uses the same connection rule as the two-key select.
        If con Is Nothing Then
            Return ExecSelect(strSQL, pc, AddressOf GetZaiYosoSet, DataVersion)
        Else
            Return ExecSelect(con, trans, strSQL, pc, AddressOf GetZaiYosoSet, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' 予測のデータセット生成
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetZaiYosoSet() As DataSet

        ' Creates the empty typed dataset that ExecSelect is given by delegate. CaseSensitive
        ' makes DataTable.Select, sorting and unique constraints inside it treat YosoKbn values
        ' differing only in case as different.
        Dim ds As New ZaiYosoData
        ds.CaseSensitive = True
        ' The cast widens the reference only; the returned object is the same ZaiYosoData
        ' instance.
        Return CType(ds, DataSet)

    End Function

#End Region

#Region " 登録（INSERT） "

    ''' <summary>
    ''' 予測へのデータの登録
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

        ' Routes the insert through the base bulk-copy routine, forwarding every argument
        ' unchanged, and returns its count.
        Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)

    End Function

#End Region
#Region " 更新（UPDATE） "

    ''' <summary>
    ''' 予測のデータの更新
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

        ' MyBase is needed because this method overrides UpdateInfo. Without it the call would
        ' re-enter this override and recurse without end.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)

    End Function

#End Region

#Region " 削除（DELETE） "

    ''' <summary>
    ''' 予測のデータの削除
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">予測内部ID</param>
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

        ' Targets all rows for the office and internal ID pair, across every YosoKbn value.
        Dim pc As New ParameterCollection
        Dim strSQL As String = ""
        strSQL &= "DELETE FROM M_ZaiYoso "
        strSQL &= "WHERE (JimushoID = @JimushoID) "
        strSQL &= "AND "
        strSQL &= "(NaibuID = @NaibuID)"
        pc.Add("@JimushoID", JimushoID)
        pc.Add("@NaibuID", NaibuID)

        ' trans reaches ExecDelete only when con is supplied.
        If con Is Nothing Then
            Return ExecDelete(strSQL, pc, DataVersion)
        Else
            Return ExecDelete(con, trans, strSQL, pc, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' 予測のデータの削除
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">予測内部ID</param>
    ''' <param name="YosoKbn">予測区分</param>
    ''' <param name="con">SqlConnection：任意項目、デフォルト値：Nothing</param>
    ''' <param name="trans">SqlTransaction：任意項目、デフォルト値：Nothing</param>
    ''' <param name="DataVersion">Integer:任意項目、デフォルト値：0、-1 の場合論理削除された行も取得する</param>
    ''' <returns>削除行数</returns>
    ''' <remarks></remarks>
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, _
                                         ByVal NaibuID As Integer, _
                                         ByVal YosoKbn As String, _
                                         Optional ByVal con As SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0) As Integer

        ' Targets only the rows for one YosoKbn under the pair. Rows for other YosoKbn values stay
        ' in place.
        Dim pc As New ParameterCollection
        Dim strSQL As String = ""
        strSQL &= "DELETE FROM M_ZaiYoso "
        strSQL &= "WHERE (JimushoID = @JimushoID) "
        strSQL &= "AND "
        ' No space follows the closing parenthesis, so the text reads "(NaibuID = @NaibuID)AND
        ' (YosoKbn = @YosoKbn)". The parenthesis is what separates the condition from the AND.
        strSQL &= "(NaibuID = @NaibuID)"
        strSQL &= "AND "
        strSQL &= "(YosoKbn = @YosoKbn)"
        pc.Add("@JimushoID", JimushoID)
        pc.Add("@NaibuID", NaibuID)
        pc.Add("@YosoKbn", YosoKbn)

        ' The connection choice mirrors the two-key delete.
        If con Is Nothing Then
            Return ExecDelete(strSQL, pc, DataVersion)
        Else
            Return ExecDelete(con, trans, strSQL, pc, DataVersion)
        End If

    End Function

#End Region

End Class
