' Reads, writes and checks rows of M_ZaiFintechMappingReceipt, keyed by office (JimushoID) and
' internal id (NaibuID), using the ZaiDacBase helpers. SelectInfo loads the rows into a fresh
' case-sensitive ZaiFintechMappingReceiptData from GetZaiFintechMappingReceiptData. Inserts go
' through bulk copy, updates through the base update, and deletes through SQL built by
' GetDeleteSQL. The SelectInfoChk functions count rows that use a given subject,
' subject/sub-subject pair or department. The select, delete and check functions switch on whether
' a connection is supplied, calling the base overload that takes it and the transaction, or the
' connection-less overload otherwise.
Imports System
Imports System.Data.SqlClient
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class ZaiFintechMappingReceiptDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

#Region "プロパティ"

    ''' <summary>
    ''' データセットID(getter)
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            ' The id is the literal class name produced by NameOf, fixed at compile time.
            Return NameOf(ZaiFintechMappingReceiptData)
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
        selectSql += "FROM M_ZaiFintechMappingReceipt "
        ' With the trailing space on each fragment, the joined text reads SELECT * FROM
        ' M_ZaiFintechMappingReceipt WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID,
        ' returning every column of the matching rows.
        selectSql += "WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID "

        ' パラメータを設定
        paramCollection.Add("@JimushoID", JimushoID)
        paramCollection.Add("@NaibuID", NaibuID)

        ' SQL文を実行 
        ' IN:SQL文, DataSet, パラメータのコレクション OUT:抽出結果
        If con Is Nothing Then
            ' ExecSelect gets the address of the factory, not an instance, so the result set type
            ' is decided here while the base class does the reading.
            Return ExecSelect(selectSql, paramCollection, AddressOf GetZaiFintechMappingReceiptData, DataVersion)
        Else
            ' When con is set, trans is passed as given, which may be Nothing if the caller has no
            ' open transaction.
            Return ExecSelect(con, trans, selectSql, paramCollection, AddressOf GetZaiFintechMappingReceiptData, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' データセット定義取得
    ''' </summary>
    Private Function GetZaiFintechMappingReceiptData() As DataSet

        Dim sel As New ZaiFintechMappingReceiptData
        ' Case-sensitive comparison applies to later Select, filter and constraint checks on this
        ' set, so "X1" and "x1" are distinct.
        sel.CaseSensitive = True

        Return sel
    End Function

#End Region

#Region "＋データ挿入＋"

    ''' <summary>
    ''' データを挿入
    ''' </summary>
    Public Overrides Function InsertInfo(ByVal ds As DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo

        ' Overrides the base InsertInfo to take the bulk-copy path instead; the arguments and the
        ' Integer result pass through untouched.
        Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)

    End Function

#End Region

#Region "＋データ更新＋"

    ''' <summary>
    ''' データを更新する
    ''' </summary>
    Public Overrides Function UpdateInfo(ByVal ds As DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo
        ' Defers wholly to the base UpdateInfo; the override is what ties it to
        ' ZaiDacInterface.UpdateInfo.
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

        ' GetDeleteSQL receives this collection together with a new ZaiFintechMappingReceiptData,
        ' and ExecDelete gets the same collection for binding, so both keys are in place before
        ' either call.
        Dim paramCollection As New ParameterCollection()

        paramCollection.Add("@JimushoID", JimushoID)
        paramCollection.Add("@NaibuID", NaibuID)

        If con Is Nothing Then
            Return ExecDelete(GetDeleteSQL(New ZaiFintechMappingReceiptData, paramCollection), paramCollection, DataVersion)
        Else
            Return ExecDelete(con, trans, GetDeleteSQL(New ZaiFintechMappingReceiptData, paramCollection), paramCollection, DataVersion)
        End If
    End Function

#End Region

#Region "科目存在チェック"
    ''' <summary>
    ''' データを抽出する
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部id</param>
    Public Function SelectInfoChkKamoku(ByVal jimushoID As String,
                               ByVal naibuID As Integer,
                               ByVal kamokuNaibuID As Integer,
                               Optional ByVal con As SqlConnection = Nothing,
                               Optional ByVal trans As SqlTransaction = Nothing,
                               Optional ByVal dataVersion As Integer = 0) As Integer

        Dim paramCollection As New ParameterCollection()
        ' SQL文を設定
        Dim sb As New StringBuilder
        ' Unlike the bank-file mapping, only KamokuNaibuID is compared here. A receipt mapping row
        ' counts when that column equals the given id within the office and internal id, and 0
        ' means no such row.
        sb.Append("SELECT COUNT(*) ")
        sb.Append("FROM M_ZaiFintechMappingReceipt ")
        sb.Append("WHERE JimushoID = @JimushoID ")
        sb.Append("AND ")
        sb.Append("NaibuID = @NaibuID ")
        sb.Append("AND ")
        sb.Append("KamokuNaibuID = @KamokuNaibuID ")

        ' パラメータを設定
        paramCollection.Add("@JimushoID", jimushoID)
        paramCollection.Add("@NaibuID", naibuID)
        paramCollection.Add("@KamokuNaibuID", kamokuNaibuID)
        ' SQL文を実行 
        ' IN:SQL文, パラメータのコレクション OUT:抽出結果
        If con Is Nothing Then
            Return ExecScalar(sb.ToString, paramCollection, dataVersion)
        Else
            Return ExecScalar(con, trans, sb.ToString, paramCollection, dataVersion)
        End If
    End Function

#End Region

#Region "補助科目存在チェック"
    ''' <summary>
    ''' データを抽出する
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="naibuID">内部id</param>
    Public Function SelectInfoChkHojo(ByVal JimushoID As String,
                               ByVal naibuID As Integer,
                               ByVal kamokuNaibuID As Integer,
                               ByVal hojoNaibuID As Integer,
                               Optional ByVal con As SqlConnection = Nothing,
                               Optional ByVal trans As SqlTransaction = Nothing,
                               Optional ByVal dataVersion As Integer = 0) As Integer

        Dim paramCollection As New ParameterCollection()


        ' SQL文を設定
        Dim sb As New StringBuilder
        ' Both conditions apply to the same row: for subject 5 and sub-subject 7, a row with
        ' KamokuNaibuID 5 and HojoNaibuID 9 is not counted. A NULL HojoNaibuID never matches.
        sb.Append("SELECT COUNT(*) ")
        sb.Append("FROM M_ZaiFintechMappingReceipt ")
        sb.Append("WHERE JimushoID = @JimushoID ")
        sb.Append("AND ")
        sb.Append("NaibuID = @NaibuID ")
        sb.Append("AND ")
        sb.Append("(KamokuNaibuID = @KamokuNaibuID ")
        sb.Append("AND HojoNaibuID = @HojoNaibuID) ")

        ' パラメータを設定
        paramCollection.Add("@JimushoID", JimushoID)
        paramCollection.Add("@NaibuID", naibuID)
        paramCollection.Add("@KamokuNaibuID", kamokuNaibuID)
        paramCollection.Add("@HojoNaibuID", hojoNaibuID)
        ' SQL文を実行 
        ' IN:SQL文, パラメータのコレクション OUT:抽出結果
        If con Is Nothing Then
            Return ExecScalar(sb.ToString, paramCollection, dataVersion)
        Else
            Return ExecScalar(con, trans, sb.ToString, paramCollection, dataVersion)
        End If
    End Function
#End Region


    ''' <summary>
    ''' データを抽出する
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部id</param>
    Public Function SelectInfoChkBumon(ByVal jimushoID As String,
                               ByVal naibuID As Integer,
                               ByVal bumonNaibuID As Integer,
                               Optional ByVal con As SqlConnection = Nothing,
                               Optional ByVal trans As SqlTransaction = Nothing,
                               Optional ByVal dataVersion As Integer = 0) As Integer


        Dim paramCollection As New ParameterCollection()
        ' SQL文を設定
        Dim sb As New StringBuilder
        ' COUNT(*) returns exactly one row, so the scalar is 0 rather than empty when no row in
        ' this office and internal id carries the department.
        sb.Append("SELECT COUNT(*) ")
        sb.Append("FROM M_ZaiFintechMappingReceipt ")
        sb.Append("WHERE JimushoID = @JimushoID ")
        sb.Append("AND ")
        sb.Append("NaibuID = @NaibuID ")
        sb.Append("AND ")
        sb.Append("BumonNaibuID = @BumonNaibuID ")

        ' パラメータを設定
        paramCollection.Add("@JimushoID", jimushoID)
        paramCollection.Add("@NaibuID", naibuID)
        paramCollection.Add("@BumonNaibuID", bumonNaibuID)
        ' SQL文を実行 
        ' IN:SQL文, パラメータのコレクション OUT:抽出結果
        If con Is Nothing Then
            ' The count comes back through ExecScalar as the Integer result; with three matching
            ' rows it is 3.
            Return ExecScalar(sb.ToString, paramCollection, dataVersion)
        Else
            Return ExecScalar(con, trans, sb.ToString, paramCollection, dataVersion)
        End If
    End Function

End Class
