' Reads and deletes ZaiInvoiceTokureiInfoData rows for a JimushoID, letting the base class
' generate the SQL from the typed dataset instead of writing it here. The select passes a new
' ZaiInvoiceTokureiInfoData and the parameter collection to GetSelectSQL, and the delete passes
' them to GetDeleteSQL. The resulting text and the same collection then go to ExecSelect or
' ExecDelete, with con and trans added when con is given. Inserts go through InsertInfoBulkCopy,
' and updates go to MyBase.UpdateInfo.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' Invoice特例LDF情報
''' </summary>
''' <remarks>
''' Invoice特例LDF情報の操作クラス
''' </remarks>
Public Class ZaiInvoiceTokureiInfoDac : Inherits ZaiDacBase : Implements ZaiDacInterface

    ''' <summary>
    ''' Fixed identifier exposed through ZaiDacInterface. It equals the class name of the dataset
    ''' used for SQL generation and by GetDataSet.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            Return "ZaiInvoiceTokureiInfoData"
        End Get
    End Property

    ''' <summary>
    ''' 選択処理
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部コード</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns></returns>
    ''' <remarks>
    ''' 処理条件により、処理を上書き出来ます。
    ''' </remarks>
    Public Overloads Function SelectInfo( _
            ByVal JimushoID As String, _
            ByVal NaibuID As Integer, _
            Optional ByVal con As SqlConnection = Nothing, _
            Optional ByVal trans As SqlTransaction = Nothing, _
            Optional ByVal DataVersion As Integer = 0) As DataSet Implements ZaiDacInterface.SelectInfo
        ' Only @JimushoID is placed in the collection before the SQL is generated, and that same
        ' collection object is then passed to both GetSelectSQL and ExecSelect.
        Dim alParams As New ParameterCollection

        'SQL文の発行
        alParams.Add("@JimushoID", JimushoID)

        'SQL文の発行
        If (con Is Nothing) Then
            ' GetSelectSQL runs inside whichever branch is taken, so the statement is generated
            ' once per call. It receives a throwaway dataset instance and an empty string as its
            ' third argument.
            Return ExecSelect(GetSelectSQL(New ZaiInvoiceTokureiInfoData(), alParams, ""), alParams, AddressOf GetDataSet, DataVersion)
        End If

        ' With a connection, con and trans are forwarded alongside the generated SQL; trans may be
        ' Nothing.
        Return ExecSelect(con, trans, GetSelectSQL(New ZaiInvoiceTokureiInfoData(), alParams, ""), alParams, AddressOf GetDataSet, DataVersion)

    End Function

    ''' <summary>
    ''' 【内部関数】
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetDataSet() As DataSet

        ' Factory handed to ExecSelect. It creates a new ZaiInvoiceTokureiInfoData on each call,
        ' and CaseSensitive True makes string comparisons within it, such as filters and unique
        ' constraints, distinguish letter case.
        Dim dsList As New ZaiInvoiceTokureiInfoData
        dsList.CaseSensitive = True

        Return dsList

    End Function

    ''' <summary>
    ''' 挿入処理
    ''' </summary>
    ''' <param name="ds">挿入データセット</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <param name="UserID">処理を行ったユーザーID</param>
    ''' <returns></returns>
    ''' <remarks>
    ''' 処理条件により、処理を上書き出来ます。
    ''' </remarks>
    Public Overrides Function InsertInfo(ByVal ds As DataSet, _
                                     Optional ByVal con As SqlConnection = Nothing, _
                                     Optional ByVal trans As SqlTransaction = Nothing, _
                                     Optional ByVal DataVersion As Integer = 0, _
                                     Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo
        'データの挿入
        Return InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)
    End Function

    ''' <summary>
    ''' 更新処理
    ''' </summary>
    ''' <param name="ds">更新データセット</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <param name="UserID">処理を行ったユーザーID</param>
    ''' <returns></returns>
    ''' <remarks>
    ''' 処理条件により、処理を上書き出来ます。
    ''' </remarks>
    Public Overrides Function UpdateInfo(ByVal ds As DataSet, _
                                     Optional ByVal con As SqlConnection = Nothing, _
                                     Optional ByVal trans As SqlTransaction = Nothing, _
                                     Optional ByVal DataVersion As Integer = 0, _
                                     Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo
        ' Updates need no table-specific handling; all arguments pass straight to ZaiDacBase.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function

    ''' <summary>
    ''' 削除処理
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部コード</param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <param name="DataVersion"></param>
    ''' <returns></returns>
    Public Overloads Function DeleteInfo( _
            ByVal JimushoID As String, _
            ByVal NaibuID As Integer, _
            Optional ByVal con As SqlConnection = Nothing, _
            Optional ByVal trans As SqlTransaction = Nothing, _
            Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo
        ' As in SelectInfo, only @JimushoID is added, and the same collection is given to
        ' GetDeleteSQL and ExecDelete.
        Dim alParams As New ParameterCollection

        'SQL文の発行
        alParams.Add("@JimushoID", JimushoID)

        'SQL文の発行
        If (con Is Nothing) Then
            ' The DELETE text is generated from a new ZaiInvoiceTokureiInfoData inside the branch
            ' taken, so it is built once per call.
            Return ExecDelete(GetDeleteSQL(New ZaiInvoiceTokureiInfoData(), alParams), alParams, DataVersion)
        End If

        ' With a connection, con and trans go to ExecDelete, and its Integer result is returned
        ' unchanged.
        Return ExecDelete(con, trans, GetDeleteSQL(New ZaiInvoiceTokureiInfoData(), alParams), alParams, DataVersion)

    End Function

End Class
