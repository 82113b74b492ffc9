' Reads and deletes rows of the M_ZaiYosan table by office and internal ID, optionally narrowed by
' KamokuNaibuID and KiKbn. Inserts and updates of whole datasets are passed on to the inherited
' ZaiDacBase routines. Each query method builds a fixed SQL text with @ placeholders, binds the
' values in a ParameterCollection, and calls ExecSelect or ExecDelete. The caller's connection and
' transaction are used only when a connection is given. Selects pass GetZaiYosanSet by delegate so
' ExecSelect can obtain a case-sensitive ZaiYosanData typed dataset. No fields are declared, so no
' call order is required.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data


<ClassVersionAttribute("11.0.0")> _
Public Class ZaiYosanDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

#Region " 共通 "

    ''' <summary>
    ''' The literal equals the name of the typed dataset class that GetZaiYosanSet creates. The two
    ''' are written separately and must be renamed together.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            Return "ZaiYosanData"
        End Get
    End Property

#End Region
#Region " 照会 "

    ''' <summary>
    ''' 予算の取得（事務所、内部ＩＤ１つ指定）
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">予算内部ID</param>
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

        ' Filters on JimushoID and NaibuID alone, so rows for every KamokuNaibuID and KiKbn under
        ' that pair match. For example, KamokuNaibuID 10 and 20, each stored under two KiKbn
        ' values, give four matching rows.
        Dim pc As New ParameterCollection
        Dim strSQL As String = ""
        strSQL &= "SELECT * "
        strSQL &= "FROM M_ZaiYosan "
        strSQL &= "where JimushoID = @JimushoID "

        strSQL &= "AND "
        strSQL &= "NaibuID = @NaibuID "

        strSQL &= "ORDER BY "
        strSQL &= "JimushoID, "
        strSQL &= "NaibuID"
        ' Both names must match the placeholders written into strSQL above.
        pc.Add("@JimushoID", JimushoID)
        pc.Add("@NaibuID", NaibuID)

        ' trans is forwarded only alongside a non-Nothing con. Otherwise the base class runs the
        ' query without the caller's connection.
        If con Is Nothing Then
            Return ExecSelect(strSQL, pc, AddressOf GetZaiYosanSet, DataVersion)
        Else
            Return ExecSelect(con, trans, strSQL, pc, AddressOf GetZaiYosanSet, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' K0110FTMaru用：予算の取得（事務所、内部ＩＤ、科目内部ID、期区分指定）
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">予算内部ID</param>
    ''' <param name="KamokuNaibuID">科目内部ID</param>
    ''' <param name="KiKbn">期区分</param>
    ''' <param name="con">SqlConnection：任意項目、デフォルト値：Nothing</param>
    ''' <param name="trans">SqlTransaction：任意項目、デフォルト値：Nothing</param>
    ''' <param name="DataVersion">Integer:任意項目、デフォルト値：0、-1 の場合論理削除された行も取得する</param>
    ''' <returns>DataSet</returns>
    ''' <remarks></remarks>
    Public Function SelectInfo(ByVal JimushoID As String, _
                                 ByVal NaibuID As Integer, _
                                 ByVal KamokuNaibuID As Integer, _
                                 ByVal KiKbn As String, _
                                 Optional ByVal con As SqlConnection = Nothing, _
                                 Optional ByVal trans As SqlTransaction = Nothing, _
                                 Optional ByVal DataVersion As Integer = 0) As DataSet

        ' Adds KamokuNaibuID and KiKbn to the filter. In the four-row example above, asking for
        ' KamokuNaibuID 10 with one KiKbn narrows the match to the rows for that pair.
        Dim pc As New ParameterCollection
        Dim strSQL As String = ""
        strSQL &= "SELECT * "
        strSQL &= "FROM M_ZaiYosan "
        strSQL &= "where JimushoID = @JimushoID "

        strSQL &= "AND "
        strSQL &= "NaibuID = @NaibuID "

        strSQL &= "AND "
        strSQL &= "KamokuNaibuID = @KamokuNaibuID "

        strSQL &= "AND "
        strSQL &= "KiKbn = @KiKbn "

        strSQL &= "ORDER BY "
        strSQL &= "JimushoID, "
        strSQL &= "NaibuID, "
        strSQL &= "KamokuNaibuID, "
        strSQL &= "KiKbn"
        pc.Add("@JimushoID", JimushoID)
        pc.Add("@NaibuID", NaibuID)
        pc.Add("@KamokuNaibuID", KamokuNaibuID)
        pc.Add("@KiKbn", KiKbn)

        ' Uses the same connection rule as the two-key select.
        If con Is Nothing Then
            Return ExecSelect(strSQL, pc, AddressOf GetZaiYosanSet, DataVersion)
        Else
            Return ExecSelect(con, trans, strSQL, pc, AddressOf GetZaiYosanSet, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' 予算のデータセット生成
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetZaiYosanSet() As DataSet

        ' Creates the empty typed dataset that ExecSelect is given by delegate. CaseSensitive
        ' makes DataTable.Select, sorting and unique constraints inside it compare strings such as
        ' KiKbn values with case taken into account.
        Dim ds As New ZaiYosanData
        ds.CaseSensitive = True
        ' An upcast only: the same ZaiYosanData object comes back typed as DataSet.
        Return CType(ds, DataSet)

    End Function

#End Region

#Region " 登録（INSERT） "

    ''' <summary>
    ''' 予算へのデータの登録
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

        ' Sends the insert down the base bulk-copy path with all arguments unchanged, so this
        ' class adds no per-row logic of its own.
        Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)

    End Function

#End Region
#Region " 更新（UPDATE） "

    ''' <summary>
    ''' 予算のデータの更新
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

        ' MyBase keeps the call from dispatching back into this override, which would otherwise
        ' recurse without end.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)

    End Function

#End Region

#Region " 削除（DELETE） "

    ''' <summary>
    ''' 予算のデータの削除
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">予算内部ID</param>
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

        ' Targets all rows for the office and internal ID pair, whatever their KamokuNaibuID and
        ' KiKbn.
        Dim pc As New ParameterCollection
        Dim strSQL As String = ""
        strSQL &= "DELETE FROM M_ZaiYosan "
        strSQL &= "WHERE (JimushoID = @JimushoID) "
        strSQL &= "AND "
        strSQL &= "(NaibuID = @NaibuID)"
        pc.Add("@JimushoID", JimushoID)
        pc.Add("@NaibuID", NaibuID)

        ' trans goes to ExecDelete only together with a supplied con.
        If con Is Nothing Then
            Return ExecDelete(strSQL, pc, DataVersion)
        Else
            Return ExecDelete(con, trans, strSQL, pc, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' 予算のデータの削除
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">予算内部ID</param>
    ''' <param name="KamokuNaibuID">科目内部ID</param>
    ''' <param name="KiKbn">期区分</param>
    ''' <param name="con">SqlConnection：任意項目、デフォルト値：Nothing</param>
    ''' <param name="trans">SqlTransaction：任意項目、デフォルト値：Nothing</param>
    ''' <param name="DataVersion">Integer:任意項目、デフォルト値：0、-1 の場合論理削除された行も取得する</param>
    ''' <returns>削除行数</returns>
    ''' <remarks></remarks>
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, _
                                         ByVal NaibuID As Integer, _
                                         ByVal KamokuNaibuID As Integer, _
                                         ByVal KiKbn As String, _
                                         Optional ByVal con As SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0) As Integer

        ' Targets only the rows for one KamokuNaibuID and one KiKbn under the pair. Rows with
        ' other KamokuNaibuID or KiKbn values stay in place.
        Dim pc As New ParameterCollection
        Dim strSQL As String = ""
        strSQL &= "DELETE FROM M_ZaiYosan "
        strSQL &= "WHERE (JimushoID = @JimushoID) "
        strSQL &= "AND "
        ' No space follows the closing parentheses, so the text reads "(NaibuID = @NaibuID)AND
        ' (KamokuNaibuID = @KamokuNaibuID)AND (KiKbn = @KiKbn)". The parentheses are what keep
        ' each condition apart from the next AND.
        strSQL &= "(NaibuID = @NaibuID)"
        strSQL &= "AND "
        strSQL &= "(KamokuNaibuID = @KamokuNaibuID)"
        strSQL &= "AND "
        strSQL &= "(KiKbn = @KiKbn)"
        pc.Add("@JimushoID", JimushoID)
        pc.Add("@NaibuID", NaibuID)
        pc.Add("@KamokuNaibuID", KamokuNaibuID)
        pc.Add("@KiKbn", KiKbn)

        ' The connection choice mirrors the two-key delete.
        If con Is Nothing Then
            Return ExecDelete(strSQL, pc, DataVersion)
        Else
            Return ExecDelete(con, trans, strSQL, pc, DataVersion)
        End If

    End Function

#End Region

End Class
