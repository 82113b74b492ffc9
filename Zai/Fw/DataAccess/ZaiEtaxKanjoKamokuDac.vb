' Reads and writes e-Tax account records for one JimushoID, implementing ZaiDacInterface on top of
' ZaiDacBase. SelectInfo fills a case-sensitive typed dataset, InsertInfo uses the base bulk-copy
' path, UpdateInfo uses the base per-row UPDATE, and DeleteInfo gets its statement from the
' inherited GetDeleteSQL. Each method uses the caller's connection and transaction when con is
' given, and otherwise the connection-less base overloads.
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class ZaiEtaxKanjoKamokuDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

#Region "DataSetId"

    ''' <summary>
    ''' データセットid
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            ' Names the typed dataset class that GetETaxKanjoKamokuData creates.
            Return "ZaiEtaxKanjoKamokuData"
        End Get
    End Property

#End Region

#Region "Select"

#Region "Select 全体指定"

    ''' <summary>
    ''' e-Tax勘定科目情報を取得する
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">年度</param>
    ''' <returns>データセットにデータがセットされて返ります</returns>
    Public Function SelectInfo(ByVal jimushoID As String, ByVal naibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0) As DataSet Implements ZaiDacInterface.SelectInfo

        Dim sb As New StringBuilder
        ' Filters on JimushoID only, so the naibuID argument does not narrow the result.
        sb.Append("select * from M_ZaiEtaxKanjoKamoku ")
        sb.Append("where JimushoID=@JimushoID ")


        'パラメータ抽出
        Dim params As New Jalnorex.Ixvorio.Framework.DataAccess.DacBase.ParameterCollection
        params.Add("@JimushoID", jimushoID)

        If con Is Nothing Then
            ' GetETaxKanjoKamokuData is passed as a delegate that returns a new typed dataset to
            ' hold the results.
            Return ExecSelect(sb.ToString(), params, AddressOf GetETaxKanjoKamokuData, dataVersion)
        Else
            Return ExecSelect(con, trans, sb.ToString(), params, AddressOf GetETaxKanjoKamokuData, dataVersion)
        End If
    End Function

    ''' <summary>
    ''' クエリデータを取得
    ''' </summary>
    Private Function GetETaxKanjoKamokuData() As ZaiEtaxKanjoKamokuData
        Dim data As New ZaiEtaxKanjoKamokuData
        ' CaseSensitive makes string comparisons inside the dataset, such as in Select filters and
        ' unique constraints, case-sensitive.
        data.CaseSensitive = True
        Return data
    End Function

#End Region

#End Region

#Region "Insert"

    ''' <summary>
    ''' e-Tax勘定科目情報を追加する
    ''' </summary>
    ''' <param name="ds">追加するレコードが含まれたデータセット</param>
    Public Overloads Function InsertInfo(ByVal ds As DataSet, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0, Optional ByVal userID As String = "") As Integer Implements ZaiDacInterface.InsertInfo

        ' Sets LastUpdateUserID and LastUpdateTime on each row and then bulk-inserts the first
        ' table; RowVersion is kept on this path.
        Return InsertInfoBulkCopy(ds, con, trans, dataVersion, userID)

    End Function

#End Region

#Region "Update"

    ''' <summary>
    ''' データセット中の更新されたレコードをデータベースに反映する
    ''' </summary>
    ''' <param name="ds">更新されたレコードが含まれたデータセット</param>
    Public Overloads Function UpdateInfo(ByVal ds As DataSet, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo

        ' The base UpdateInfo removes RowVersion from ds, sends every row, and needs PrimaryKey
        ' set on the first table.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)

    End Function


#End Region

#Region "Delete"

    ''' <summary>
    ''' データベースから該当する事務所のe-Tax勘定科目データを削除する
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">年度</param>
    Public Function DeleteInfo(ByVal jimushoID As String, ByVal naibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo

        Dim params As New Framework.DataAccess.DacBase.ParameterCollection
        ' Only JimushoID is supplied; GetDeleteSQL builds the statement from a new typed dataset
        ' and this collection, and the same collection then goes to ExecDelete.
        params.Add("@JimushoID", jimushoID)

        If con Is Nothing Then
            Return ExecDelete(MyBase.GetDeleteSQL(New ZaiEtaxKanjoKamokuData, params), params, dataVersion)
        Else
            Return ExecDelete(con, trans, MyBase.GetDeleteSQL(New ZaiEtaxKanjoKamokuData, params), params, dataVersion)
        End If


    End Function


#End Region


End Class
