' Reads and writes e-Tax account mapping records scoped to one JimushoID and NaibuID, implementing
' ZaiDacInterface on top of ZaiDacBase. SelectInfo fills a case-sensitive typed dataset,
' InsertInfo uses the base bulk-copy path, UpdateInfo uses the base per-row UPDATE keyed on the
' table's primary key, and DeleteInfo gets its statement from the inherited GetDeleteSQL. When con
' is Nothing, each method uses the connection-less base overloads; otherwise it uses the caller's
' connection and transaction.
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class ZaiEtaxKanjoKamokuMappingDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface
#Region "DataSetId"

    ''' <summary>
    ''' データセットid
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            ' Names the typed dataset class that GetETaxKanjoKamokuMappingData creates.
            Return "ZaiEtaxKanjoKamokuMappingData"
        End Get
    End Property

#End Region

#Region "Select"

#Region "Select 全体指定"

    ''' <summary>
    ''' e-Tax勘定科目マッピング情報を取得する
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">年度</param>
    ''' <returns>データセットにデータがセットされて返ります</returns>
    Public Function SelectInfo(ByVal jimushoID As String, ByVal naibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0) As DataSet Implements ZaiDacInterface.SelectInfo

        Dim sb As New StringBuilder
        sb.Append("select * from M_ZaiEtaxKanjoKamokuMapping ")
        ' Unlike the account class, both JimushoID and NaibuID narrow the query, so one call
        ' returns a single JimushoID and NaibuID pair.
        sb.Append("where JimushoID=@JimushoID AND NaibuID=@NaibuID")


        'パラメータ抽出
        Dim params As New Jalnorex.Ixvorio.Framework.DataAccess.DacBase.ParameterCollection
        params.Add("@JimushoID", jimushoID)
        params.Add("@NaibuID", naibuID)

        If con Is Nothing Then
            ' GetETaxKanjoKamokuMappingData is passed as a delegate that returns a new typed
            ' dataset to hold the results.
            Return ExecSelect(sb.ToString(), params, AddressOf GetETaxKanjoKamokuMappingData, dataVersion)
        Else
            Return ExecSelect(con, trans, sb.ToString(), params, AddressOf GetETaxKanjoKamokuMappingData, dataVersion)
        End If
    End Function

    ''' <summary>
    ''' クエリデータを取得
    ''' </summary>
    Private Function GetETaxKanjoKamokuMappingData() As ZaiEtaxKanjoKamokuMappingData
        Dim data As New ZaiEtaxKanjoKamokuMappingData
        ' CaseSensitive makes string comparisons inside the dataset, such as in Select filters and
        ' unique constraints, case-sensitive.
        data.CaseSensitive = True
        Return data
    End Function

#End Region

#End Region

#Region "Insert"

    ''' <summary>
    ''' e-Tax勘定科目マッピング情報を追加する
    ''' </summary>
    ''' <param name="ds">追加するレコードが含まれたデータセット</param>
    Public Overloads Function InsertInfo(ByVal ds As DataSet, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0, Optional userID As String = "") As Integer Implements ZaiDacInterface.InsertInfo

        ' Sets LastUpdateUserID and LastUpdateTime on each row and then bulk-inserts the first
        ' table, keeping RowVersion.
        Return InsertInfoBulkCopy(ds, con, trans, dataVersion, userID)

    End Function

#End Region

#Region "Update"

    ''' <summary>
    ''' データセット中の更新されたレコードをデータベースに反映する
    ''' </summary>
    ''' <param name="ds">更新されたレコードが含まれたデータセット</param>
    Public Overloads Function UpdateInfo(ByVal ds As DataSet, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0, Optional userID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo

        ' The base UpdateInfo removes RowVersion from ds, sends every row whatever its state, and
        ' matches rows by the first table's PrimaryKey.
        Return MyBase.UpdateInfo(ds, con, trans, dataVersion, userID)

    End Function


#End Region

#Region "Delete"

    ''' <summary>
    ''' データベースから該当する事務所、年度のe-Tax勘定科目マッピングデータを削除する
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">年度</param>
    Public Function DeleteInfo(ByVal jimushoID As String, ByVal naibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo

        Dim params As New Framework.DataAccess.DacBase.ParameterCollection
        ' Both values go into one collection; GetDeleteSQL builds the statement from a new typed
        ' dataset and these parameters, and the same collection then goes to ExecDelete.
        params.Add("@JimushoID", jimushoID)
        params.Add("@NaibuID", naibuID)

        If con Is Nothing Then
            Return ExecDelete(MyBase.GetDeleteSQL(New ZaiEtaxKanjoKamokuMappingData, params), params, dataVersion)
        Else
            Return ExecDelete(con, trans, MyBase.GetDeleteSQL(New ZaiEtaxKanjoKamokuMappingData, params), params, dataVersion)
        End If


    End Function


#End Region

End Class
