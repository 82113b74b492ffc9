' Reads and deletes ZaiSharedImportMappingData rows by JimushoID and NaibuID, optionally with a
' ServiceType, and passes whole-DataSet inserts and updates to ZaiDacBase. Unlike the hand-written
' SQL elsewhere, the statement text comes from the base's GetSelectSQL and GetDeleteSQL, given a
' ZaiSharedImportMappingData instance and the filled parameter collection. Each method may join a
' caller's connection and transaction or run without one, and reads return a case-sensitive set
' from GetSharedImportMappingSet.
Option Explicit On
Option Strict On

Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
''' <summary>共通インポートマッピング情報データアクセスクラス</summary>
''' <remarks></remarks>
Public Class ZaiSharedImportMappingDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface
    ''' <summary>
    ''' Passed unchanged to every GetSelectSQL call in this class.
    ''' </summary>
    Private Const Subname As String = ""

    Public ReadOnly Property TypeDataSetId As String Implements ZaiDacInterface.TypeDataSetId
        Get
            ' Matches the set type that GetSharedImportMappingSet creates and that GetSelectSQL
            ' and GetDeleteSQL receive.
            Return "ZaiSharedImportMappingData"
        End Get
    End Property

#Region "    制約条件\主キーで取得"
    '制約条件\主キーで取得 
    Public Function SelectInfo(ByVal JimushoID As String, _
                               ByVal NaibuID As Int32, _
                               Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
                               Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
                               Optional ByVal DataVersion As Int32 = 0) As System.Data.DataSet _
                               Implements ZaiDacInterface.SelectInfo
        ' This instance is only handed to GetSelectSQL; the rows land in a separate set made by
        ' GetSharedImportMappingSet.
        Dim outds As New Zai.Fw.Data.ZaiSharedImportMappingData
        'パラメータ定義 
        Dim args As New DacBase.ParameterCollection
        'パラメータ設定 
        args.Add("@JimushoID", JimushoID)
        ' The parameters must all be added before GetSelectSQL is called, because it receives this
        ' collection.
        args.Add("@NaibuID", NaibuID)
        'SQL実行 
        If con Is Nothing Then
            ' GetSelectSQL runs inside whichever branch is taken, so the SQL is built once per
            ' call.
            Return ExecSelect(GetSelectSQL(outds, args, Subname), args, AddressOf GetSharedImportMappingSet, DataVersion)
        End If
        Return ExecSelect(con, trans, GetSelectSQL(outds, args, Subname), args, AddressOf GetSharedImportMappingSet, DataVersion)
    End Function

    '抽出結果の設定 
    Private Function GetSharedImportMappingSet() As System.Data.DataSet
        ' A fresh case-sensitive set for each read, shared by SelectInfo and SelectServiceType.
        Dim outds As New ZaiSharedImportMappingData
        outds.CaseSensitive = True
        Return outds
    End Function

#End Region

#Region "    更新系処理"
    Public Overrides Function InsertInfo(ByVal ds As System.Data.DataSet, _
                                  Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
                                  Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
                                  Optional ByVal DataVersion As Int32 = 0, _
                                  Optional ByVal UserID As String = "") _
                                  As Integer Implements ZaiDacInterface.InsertInfo
        ' Inserts are left to the base class's InsertInfoBulkCopy.
        Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)
    End Function

    Public Overrides Function UpdateInfo(ByVal ds As System.Data.DataSet, _
                                         Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
                                         Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Int32 = 0, _
                                         Optional ByVal UserID As String = "") _
                                         As Integer Implements ZaiDacInterface.UpdateInfo
        ' MyBase keeps this override from calling itself.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function
    Public Function DeleteInfo(ByVal JimushoID As String, _
                               ByVal NaibuID As Int32, _
                                  Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
                                  Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
                                  Optional ByVal DataVersion As Int32 = 0) As Integer Implements ZaiDacInterface.DeleteInfo
        ' The DELETE text comes from GetDeleteSQL, given a new empty typed set and the two key
        ' parameters.
        Dim args As New DacBase.ParameterCollection
        'パラメータ設定 
        args.Add("@JimushoID", JimushoID)
        args.Add("@NaibuID", NaibuID)
        'SQL実行 
        If con Is Nothing Then
            Return ExecDelete(GetDeleteSQL(New Zai.Fw.Data.ZaiSharedImportMappingData, args), args, DataVersion)
        End If
        Return ExecDelete(con, trans, GetDeleteSQL(New Zai.Fw.Data.ZaiSharedImportMappingData, args), args, DataVersion)
    End Function
    Public Function SelectServiceType(ByVal JimushoID As String, _
                                      ByVal NaibuID As Int32, _
                                      ByVal ServiceType As String, _
                                      Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
                                      Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
                                      Optional ByVal DataVersion As Int32 = 0) As System.Data.DataSet
        ' Differs from SelectInfo only by the extra @ServiceType parameter; any narrowing by
        ' service type depends on how GetSelectSQL uses that parameter.
        Dim outds As New Zai.Fw.Data.ZaiSharedImportMappingData
        'パラメータ定義 
        Dim args As New DacBase.ParameterCollection
        'パラメータ設定 
        args.Add("@JimushoID", JimushoID)
        args.Add("@NaibuID", NaibuID)
        ' ServiceType is bound as a String, unlike the Int32 NaibuID.
        args.Add("@ServiceType", ServiceType)
        'SQL実行 
        If con Is Nothing Then
            Return ExecSelect(GetSelectSQL(outds, args, Subname), args, AddressOf GetSharedImportMappingSet, DataVersion)
        End If
        Return ExecSelect(con, trans, GetSelectSQL(outds, args, Subname), args, AddressOf GetSharedImportMappingSet, DataVersion)
    End Function
    Public Function DeleteServiceType(ByVal JimushoID As String, _
                                      ByVal NaibuID As Int32, _
                                      ByVal ServiceType As String, _
                                      Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
                                      Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
                                      Optional ByVal DataVersion As Int32 = 0) As Integer
        ' Same build path as DeleteInfo, plus @ServiceType, which reaches GetDeleteSQL through
        ' args.
        Dim args As New DacBase.ParameterCollection
        'パラメータ設定 
        args.Add("@JimushoID", JimushoID)
        args.Add("@NaibuID", NaibuID)
        args.Add("@ServiceType", ServiceType)
        'SQL実行 
        If con Is Nothing Then
            ' Without a connection, trans is ignored, as in the other methods here.
            Return ExecDelete(GetDeleteSQL(New Zai.Fw.Data.ZaiSharedImportMappingData, args), args, DataVersion)
        End If
        Return ExecDelete(con, trans, GetDeleteSQL(New Zai.Fw.Data.ZaiSharedImportMappingData, args), args, DataVersion)
    End Function
#End Region

End Class
