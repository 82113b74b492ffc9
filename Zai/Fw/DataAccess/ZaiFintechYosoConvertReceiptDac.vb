' Accesses M_ZaiFintechYosoConvertReceipt through ZaiDacBase. SelectInfo returns an office's rows
' in a case-sensitive ZaiFintechYosoConvertReceiptData made by
' GetZaiFintechYosoConvertReceiptData, InsertInfo bulk-copies a DataSet, UpdateInfo defers to the
' base class, and DeleteInfo removes rows matching office and internal id. Select and delete use
' the caller's connection and transaction if given.
Imports System
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class ZaiFintechYosoConvertReceiptDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

#Region "プロパティ"

    ''' <summary>
    ''' データセットID(getter)
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            ' A compile-time string equal to the data class name; renaming that class changes it.
            Return NameOf(ZaiFintechYosoConvertReceiptData)
        End Get
    End Property

#End Region

#Region "＋データ抽出＋"

    ''' <summary>
    ''' データを抽出する
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部id</param>
    Public Function SelectInfo(ByVal JimushoID As String, _
                               ByVal NaibuID As Integer, _
                               Optional ByVal con As SqlConnection = Nothing, _
                               Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet Implements ZaiDacInterface.SelectInfo

        Dim paramCollection As New ParameterCollection()
        Dim selectSql As String = ""

        selectSql += "SELECT * "
        selectSql += "FROM M_ZaiFintechYosoConvertReceipt "
        ' The select is keyed on JimushoID alone, so rows of every internal id in the office are
        ' returned, while DeleteInfo removes by both keys.
        selectSql += "where JimushoID = @JimushoID "


        ' パラメータを設定
        paramCollection.Add("@JimushoID", JimushoID)

        ' SQL文を実行 
        ' IN:SQL文, DataSet, パラメータのコレクション OUT:抽出結果
        If con Is Nothing Then
            ' Without a connection, the connection-less ExecSelect overload runs the query.
            Return ExecSelect(selectSql, paramCollection, AddressOf GetZaiFintechYosoConvertReceiptData, DataVersion)
        Else
            ' With a connection, the read shares the caller's connection and transaction.
            Return ExecSelect(con, trans, selectSql, paramCollection, AddressOf GetZaiFintechYosoConvertReceiptData, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' データセット定義取得
    ''' </summary>
    Private Function GetZaiFintechYosoConvertReceiptData() As DataSet

        Dim sel As New ZaiFintechYosoConvertReceiptData
        ' The set is case-sensitive, so later Select or filter calls on it treat "A" and "a" as
        ' different.
        sel.CaseSensitive = True

        Return sel
    End Function

#End Region

#Region "＋データ挿入＋"

    ''' <summary>
    ''' データを挿入
    ''' </summary>
    Public Overrides Function InsertInfo(ByVal ds As DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo

        ' Inserts take the bulk-copy path of the base class, with all arguments passed on
        ' unchanged.
        Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)

    End Function

#End Region

#Region "＋データ更新＋"

    ''' <summary>
    ''' データを更新する
    ''' </summary>
    Public Overrides Function UpdateInfo(ByVal ds As DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo
        ' The base update does all the work; this override binds it to ZaiDacInterface.UpdateInfo.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function

#End Region

#Region "＋データ削除＋"

    ''' <summary>
    ''' データを削除する
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部id</param>
    Public Function DeleteInfo(ByVal JimushoID As String, _
                               ByVal NaibuID As Integer, _
                               Optional ByVal con As SqlConnection = Nothing,
                               Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo

        Dim paramCollection As New ParameterCollection()

        paramCollection.Add("@JimushoID", JimushoID)
        ' Both keys are in the collection before GetDeleteSQL and ExecDelete each receive it.
        paramCollection.Add("@NaibuID", NaibuID)

        If con Is Nothing Then
            ' A new typed ZaiFintechYosoConvertReceiptData is built for GetDeleteSQL on every
            ' call.
            Return ExecDelete(GetDeleteSQL(New ZaiFintechYosoConvertReceiptData, paramCollection), paramCollection, DataVersion)
        Else
            Return ExecDelete(con, trans, GetDeleteSQL(New ZaiFintechYosoConvertReceiptData, paramCollection), paramCollection, DataVersion)
        End If
    End Function

#End Region


End Class
