' Reads and deletes allocation-basis rows in M_ZaiHaifuKijun for one office and internal ID,
' narrowed to a single department internal ID or to a list of them, adding to the inherited
' ZaiHaifuKijunDac. Each method builds SQL with the office and internal IDs as parameters and
' hands it to the inherited ExecSelect or ExecDelete. It picks the overload that takes the
' caller's connection and transaction whenever a connection is passed. The select also passes the
' private factory, so its results land in an empty, case-sensitive ZaiHaifuKijunData. The bulk
' delete is the only method that writes key values into the SQL text itself, after first
' normalising each one to an integer.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

''' <summary>
''' 配賦基準情報管理テーブル用データアクセスクラス
''' </summary>
''' <remarks>
''' Version:11.0.0(2021/07/07)
''' 変更履歴
''' </remarks>
<ClassVersion("11.0.0")>
Public Class ZaiFw2HaifuKijunDac
    Inherits ZaiHaifuKijunDac
#Region "メソッド"

#Region "部門内部ID"
    ''' <summary>
    ''' 事務所ID、内部ID、及び部門内部IDをキーに検索を行います。
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="bumonNaibuID">部門内部ID</param>
    ''' <param name="con">SQL接続情報</param>
    ''' <param name="trans">SQLトランザクション情報</param>
    ''' <param name="dataVersion">DataSetバージョン</param>
    ''' <returns>DataSet</returns>
    Public Function SelectInfoFw2BumonNaibuID(ByVal jimushoID As String,
                                               ByVal naibuID As Integer,
                                               ByVal bumonNaibuID As Integer,
                                               Optional ByVal con As SqlClient.SqlConnection = Nothing,
                                               Optional ByVal trans As SqlClient.SqlTransaction = Nothing,
                                               Optional ByVal dataVersion As Integer = 0) As DataSet
        Dim SelectString As String
        Dim param As Framework.DataAccess.DacBase.ParameterCollection

        ' There is no ORDER BY, so the row order is whatever the database returns.
        SelectString = "SELECT JimushoID, NaibuID, BumonNaibuID, KamokuNaibuID, HaifuKijunCode, RowVersion, LastUpdateUserID, LastUpdateTime " &
                       "FROM M_ZaiHaifuKijun " &
                       "WHERE JimushoID = @jimushoID " &
                       "AND NaibuID = @naibuID " &
                       "AND BumonNaibuID = @BumonNaibuID"
        param = New Framework.DataAccess.DacBase.ParameterCollection
        param.Add("@jimushoID", jimushoID)
        param.Add("@naibuID", naibuID)
        param.Add("@BumonNaibuID", bumonNaibuID)

        If con Is Nothing Then
            Return (ExecSelect(SelectString, param, AddressOf GetZaiHaifuKijunData, dataVersion))
        Else
            Return (ExecSelect(con, trans, SelectString, param, AddressOf GetZaiHaifuKijunData, dataVersion))
        End If
    End Function

    ''' <summary>
    ''' 事務所ID、内部ID、及び部門内部IDをキーにデータを削除します。
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="bumonNaibuID">部門内部ID</param>
    ''' <param name="con">SQL接続情報</param>
    ''' <param name="trans">SQLトランザクション情報</param>
    ''' <param name="dataVersion">DataSetバージョン</param>
    ''' <returns>更新成功時:1</returns>
    Public Function DeleteInfoFw2BumonNaibuID(ByVal jimushoID As String,
                                     ByVal naibuID As Integer,
                                     ByVal bumonNaibuID As Integer,
                                     Optional ByVal con As SqlClient.SqlConnection = Nothing,
                                     Optional ByVal trans As SqlClient.SqlTransaction = Nothing,
                                     Optional ByVal dataVersion As Integer = 0) As Integer
        Dim strSQL As String
        Dim param As Framework.DataAccess.DacBase.ParameterCollection

        ' Removes every row matching the office, internal ID and department at once, whatever
        ' KamokuNaibuID those rows hold. The Integer returned is whatever ExecDelete returns.
        strSQL = "DELETE FROM M_ZaiHaifuKijun " &
                 "WHERE JimushoID = @jimushoID " &
                 "AND NaibuID = @naibuID " &
                 "AND BumonNaibuID = @BumonNaibuID"
        param = New Framework.DataAccess.DacBase.ParameterCollection
        param.Add("@jimushoID", jimushoID)
        param.Add("@naibuID", naibuID)
        param.Add("@BumonNaibuID", bumonNaibuID)

        ' Pass con and trans together to keep the delete inside the caller's transaction. With con
        ' as Nothing, the trans argument is dropped.
        If con Is Nothing Then
            Return (ExecDelete(strSQL, param, dataVersion))
        Else
            Return (ExecDelete(con, trans, strSQL, param, dataVersion))
        End If
    End Function

    ''' <summary>
    ''' 事務所ID、内部ID、及び部門内部IDをキーにデータを一括削除します。
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="bumonNaibuIDList">部門内部ID(リスト)</param>
    ''' <param name="con">SQL接続情報</param>
    ''' <param name="trans">SQLトランザクション情報</param>
    ''' <param name="dataVersion">DataSetバージョン</param>
    ''' <returns>更新成功時:1</returns>
    Public Function DeleteInfoFw2BumonNaibuIDIkkatsu(ByVal jimushoID As String,
                                     ByVal naibuID As Integer,
                                     ByVal bumonNaibuIDList As List(Of String),
                                     Optional ByVal con As SqlClient.SqlConnection = Nothing,
                                     Optional ByVal trans As SqlClient.SqlTransaction = Nothing,
                                     Optional ByVal dataVersion As Integer = 0) As Integer
        Dim strSQL As String
        Dim param As Framework.DataAccess.DacBase.ParameterCollection
        ' Holds the normalised text of each ID, so the caller's list itself is left unchanged.
        Dim bumonNaibuIDs As New List(Of String)

        ' Each entry is parsed as an Integer and written back in invariant culture, so only digits
        ' and an optional minus sign reach the SQL text; for example " 012" becomes "12". Text
        ' that is not an integer raises FormatException, and a value outside the Integer range
        ' raises OverflowException, both before any SQL is built. A Nothing list raises
        ' NullReferenceException at the For Each.
        For Each bumonNaibuIDText As String In bumonNaibuIDList
            bumonNaibuIDs.Add(Integer.Parse(bumonNaibuIDText, System.Globalization.CultureInfo.InvariantCulture).ToString(System.Globalization.CultureInfo.InvariantCulture))
        Next

        ' The normalised IDs are joined with commas into the IN list; for example {"3", " 012",
        ' "7"} gives "BumonNaibuID IN(3,12,7)". Duplicates such as "5" and "05" both become 5 and
        ' match the same rows. An empty list produces the text "BumonNaibuID IN()".
        strSQL = "DELETE FROM M_ZaiHaifuKijun " &
                 "WHERE JimushoID = @jimushoID " &
                 "AND NaibuID = @naibuID " &
                 "AND " & String.Format("BumonNaibuID IN({0})", String.Join(",", bumonNaibuIDs.ToArray))
        ' Only the office and internal IDs are bound as parameters, because the department IDs are
        ' already part of the text.
        param = New Framework.DataAccess.DacBase.ParameterCollection
        param.Add("@jimushoID", jimushoID)
        param.Add("@naibuID", naibuID)
        If con Is Nothing Then
            Return (ExecDelete(strSQL, param, dataVersion))
        Else
            Return (ExecDelete(con, trans, strSQL, param, dataVersion))
        End If
    End Function
#End Region

    ''' <summary>
    ''' 配賦基準情報の新しいDataSetを取得
    ''' </summary>
    ''' <returns>取得時に最適なDataSet</returns>
    ''' <remarks></remarks>
    Private Function GetZaiHaifuKijunData() As DataSet
        ' A new, empty instance is made for each select. CaseSensitive True makes string
        ' comparisons on its rows distinguish upper and lower case.
        Dim ds As DataSet = New ZaiHaifuKijunData()
        ds.CaseSensitive = True
        Return ds
    End Function
#End Region
End Class
