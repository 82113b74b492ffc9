' Reads and deletes shared-import selection rows for one office and internal ID, and inserts or
' updates them from a typed ZaiSharedImportSelectInfoData set, all through ZaiDacBase. No SQL text
' is written here. Each query or delete comes from the base class's GetSelectSQL or GetDeleteSQL,
' built from a fresh ZaiSharedImportSelectInfoData and the parameter collection filled in the
' method, so the parameter names added must be ones that builder understands. Every method runs on
' its own connection when con is Nothing, or on the caller's connection and transaction otherwise,
' and passes DataVersion through unchanged.
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class ZaiSharedImportSelectInfoDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

#Region " TypeDataSetId "

    ''' <summary>
    ''' 個別処理情報取得
    ''' </summary>
    ''' <returns>ds</returns>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            ' Equals the class name of the typed dataset that GetSharedImportSelectInfoSet
            ' creates, so the id reported through ZaiDacInterface and the set actually filled
            ' agree; change both together.
            Return "ZaiSharedImportSelectInfoData"
        End Get
    End Property

#End Region

#Region " SelectInfo "

    ''' <summary>
    ''' 共有情報取込選択情報取得
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="con">DBコネクション</param>
    ''' <param name="trans">DBトランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet Implements ZaiDacInterface.SelectInfo
        ' The same collection is handed to GetSelectSQL to shape the statement and to ExecSelect
        ' to supply the values, so any key added here reaches both.
        Dim param As New ParameterCollection
        'SQL文の組立て時はフィールド名は省略しないでください
        param.Add("@JimushoID", JimushoID)
        param.Add("@NaibuID", NaibuID)
        ' A Nothing con selects the ExecSelect overload that takes no connection; any other value
        ' runs the query on con, with trans passed exactly as given, even when it is Nothing.
        If con Is Nothing Then
            ' GetSharedImportSelectInfoSet is passed as a delegate rather than a dataset, and it
            ' yields a new, empty ZaiSharedImportSelectInfoData each time it is invoked; the empty
            ' string is the third argument GetSelectSQL receives.
            Return ExecSelect(MyBase.GetSelectSQL(New ZaiSharedImportSelectInfoData, param, ""), param, AddressOf GetSharedImportSelectInfoSet, DataVersion)
        Else
            Return ExecSelect(con, trans, MyBase.GetSelectSQL(New ZaiSharedImportSelectInfoData, param, ""), param, AddressOf GetSharedImportSelectInfoSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' Factory given to ExecSelect. Setting CaseSensitive makes string comparisons inside the
    ''' returned set, such as DataTable.Select filters and unique constraints, treat "a" and "A" as
    ''' different values.
    ''' </summary>
    Private Function GetSharedImportSelectInfoSet() As DataSet
        Dim ds As New ZaiSharedImportSelectInfoData
        ds.CaseSensitive = True
        Return ds
    End Function

#End Region

#Region " InsertInfo "

    ''' <summary>
    ''' 登録
    ''' </summary>
    ''' <param name="ds">値情報データセット</param>
    ''' <param name="con">DBコネクション</param>
    ''' <param name="trans">DBトランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <param name="UserID">ユーザID</param>
    Public Overrides Function InsertInfo(ByVal ds As DataSet, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo
        ' Inserts go through the base bulk-copy path rather than MyBase.InsertInfo, which
        ' ZaiShikinGuriNameDac and the two export DACs below call instead.
        Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)
    End Function

#End Region

#Region " UpdateInfo "

    ''' <summary>
    ''' 更新
    ''' </summary>
    ''' <param name="ds">更新情報データセット</param>
    ''' <param name="con">DBコネクション</param>
    ''' <param name="trans">DBトランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <param name="UserID">ユーザID</param>
    Public Overrides Function UpdateInfo(ByVal ds As DataSet, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo
        ' Delegates unchanged to MyBase.UpdateInfo; the Implements clause on this override is what
        ' binds it to ZaiDacInterface.UpdateInfo.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function

#End Region

#Region " DeleteInfo "

    ''' <summary>
    ''' 削除
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="con">DBコネクション</param>
    ''' <param name="trans">DBトランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>更新レコード数</returns>
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo
        ' Uses the same two keys as SelectInfo, so the rows targeted are whatever GetDeleteSQL
        ' derives from @JimushoID and @NaibuID.
        Dim param As New ParameterCollection
        'SQL文の組立て時はフィールド名は省略しないでください
        param.Add("@JimushoID", JimushoID)
        param.Add("@NaibuID", NaibuID)
        ' Same connection rule as SelectInfo, and the count ExecDelete reports is returned as is.
        If con Is Nothing Then
            Return ExecDelete(MyBase.GetDeleteSQL(New ZaiSharedImportSelectInfoData, param), param, DataVersion)
        Else
            Return ExecDelete(con, trans, MyBase.GetDeleteSQL(New ZaiSharedImportSelectInfoData, param), param, DataVersion)
        End If
    End Function

#End Region

#Region " SelectServiceType "

    ''' <summary>
    ''' 共有情報取込情報取得(ID違い)
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="ServiceType">業種区分</param>
    ''' <param name="con">DBコネクション</param>
    ''' <param name="trans">DBトランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    Public Function SelectServiceType(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal ServiceType As String, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet
        ' Differs from SelectInfo only by the extra @ServiceType entry, so any narrowing by
        ' service type depends on how GetSelectSQL turns the collection into conditions. This
        ' overload has no Implements clause and is reached only through this class.
        Dim param As New ParameterCollection
        'SQL文の組立て時はフィールド名は省略しないでください
        param.Add("@JimushoID", JimushoID)
        param.Add("@NaibuID", NaibuID)
        param.Add("@ServiceType", ServiceType)
        If con Is Nothing Then
            Return ExecSelect(MyBase.GetSelectSQL(New ZaiSharedImportSelectInfoData, param, ""), param, AddressOf GetSharedImportSelectInfoSet, DataVersion)
        Else
            Return ExecSelect(con, trans, MyBase.GetSelectSQL(New ZaiSharedImportSelectInfoData, param, ""), param, AddressOf GetSharedImportSelectInfoSet, DataVersion)
        End If
    End Function

#End Region

#Region " DeleteServiceType "

    ''' <summary>
    ''' 共有情報取込情報削除(IDと業種区分違い)
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="ServiceType">業種区分</param>
    ''' <param name="con">DBコネクション</param>
    ''' <param name="trans">DBトランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    Public Function DeleteServiceType(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal ServiceType As String, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer
        ' Uses the same three parameter names as SelectServiceType, and like it is not part of
        ' ZaiDacInterface.
        Dim param As New ParameterCollection
        param.Add("@JimushoID", JimushoID)
        param.Add("@NaibuID", NaibuID)
        param.Add("@ServiceType", ServiceType)
        If con Is Nothing Then
            Return ExecDelete(MyBase.GetDeleteSQL(New ZaiSharedImportSelectInfoData, param), param, DataVersion)
        Else
            Return ExecDelete(con, trans, MyBase.GetDeleteSQL(New ZaiSharedImportSelectInfoData, param), param, DataVersion)
        End If
    End Function

#End Region

End Class
