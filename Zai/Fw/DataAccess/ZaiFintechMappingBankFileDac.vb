' Reads, writes and checks rows of the M_ZaiFintechMappingBankFile table for one office
' (JimushoID) and internal id (NaibuID) through the ZaiDacBase helpers. SelectInfo fills a typed
' ZaiFintechMappingBankFileData set produced by GetZaiFintechMappingBankFileData. Insert, update
' and delete pass the DataSet or the key parameters straight to base routines. The SelectInfoChk
' functions return how many mapping rows refer to a given department, subject or
' subject/sub-subject pair. Each public function takes an optional connection and transaction, and
' the select, delete and check functions call the base overload that takes them when a connection
' is given.
Imports System
Imports System.Data.SqlClient
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' Only TypeDataSetId, SelectInfo, InsertInfo, UpdateInfo and DeleteInfo are bound to
''' ZaiDacInterface; the SelectInfoChk functions are reachable only through this concrete type.
''' </summary>
Public Class ZaiFintechMappingBankFileDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface


#Region "プロパティ"

    ''' <summary>
    ''' データセットID(getter)
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            ' NameOf gives the class name as a compile-time string, so renaming
            ' ZaiFintechMappingBankFileData changes this id.
            Return NameOf(ZaiFintechMappingBankFileData)
        End Get
    End Property

#End Region

#Region "＋データ抽出＋"

    ''' <summary>
    ''' データを抽出する
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部id</param>
    Public Function SelectInfo(ByVal jimushoID As String, _
                               ByVal naibuID As Integer, _
                               Optional ByVal con As SqlConnection = Nothing, _
                               Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet Implements ZaiDacInterface.SelectInfo

        Dim paramCollection As New ParameterCollection()
        Dim selectSql As String = ""

        ' Fragments are joined with no separator, so each must end in a space; without it the
        ' table name would run into WHERE as M_ZaiFintechMappingBankFileWHERE.
        selectSql += "SELECT * "
        selectSql += "FROM M_ZaiFintechMappingBankFile "
        selectSql += "WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID "

        ' パラメータを設定
        paramCollection.Add("@JimushoID", jimushoID)
        ' Values are bound by name and are never spliced into the SQL text, so the statement text
        ' is the same on every call.
        paramCollection.Add("@NaibuID", naibuID)

        ' SQL文を実行 
        ' IN:SQL文, DataSet, パラメータのコレクション OUT:抽出結果
        If con Is Nothing Then
            ' The factory is passed instead of a DataSet, so each call of it yields a new, empty,
            ' case-sensitive set.
            Return ExecSelect(selectSql, paramCollection, AddressOf GetZaiFintechMappingBankFileData, DataVersion)
        Else
            ' A supplied connection and transaction are handed through, so the read runs inside
            ' the caller's unit of work; trans may still be Nothing here.
            Return ExecSelect(con, trans, selectSql, paramCollection, AddressOf GetZaiFintechMappingBankFileData, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' データセット定義取得
    ''' </summary>
    Private Function GetZaiFintechMappingBankFileData() As DataSet

        Dim sel As New ZaiFintechMappingBankFileData
        ' With CaseSensitive set, Select, filter and unique-constraint checks in this set treat
        ' "ab" and "AB" as different values.
        sel.CaseSensitive = True

        Return sel
    End Function

#End Region

#Region "＋データ挿入＋"

    ''' <summary>
    ''' データを挿入
    ''' </summary>
    Public Overrides Function InsertInfo(ByVal ds As DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo

        ' Inserts use the base bulk-copy routine, not the base InsertInfo; all arguments pass
        ' through unchanged and its Integer result is returned as is.
        Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)

    End Function

#End Region

#Region "＋データ更新＋"

    ''' <summary>
    ''' データを更新する
    ''' </summary>
    Public Overrides Function UpdateInfo(ByVal ds As DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo
        ' Nothing is added to the base behaviour; the override carries the Implements clause that
        ' binds it to ZaiDacInterface.UpdateInfo.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function

#End Region

#Region "＋データ削除＋"

    ''' <summary>
    ''' データを削除する
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部id</param>
    Public Function DeleteInfo(ByVal jimushoID As String, _
                               ByVal naibuID As Integer, _
                               Optional ByVal con As SqlConnection = Nothing,
                               Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo

        ' One collection feeds both GetDeleteSQL, which builds the DELETE text from a fresh typed
        ' DataSet, and ExecDelete, which runs it, so both see the same names and values.
        Dim paramCollection As New ParameterCollection()

        paramCollection.Add("@JimushoID", jimushoID)
        paramCollection.Add("@NaibuID", naibuID)

        If con Is Nothing Then
            Return ExecDelete(GetDeleteSQL(New ZaiFintechMappingBankFileData, paramCollection), paramCollection, DataVersion)
        Else
            Return ExecDelete(con, trans, GetDeleteSQL(New ZaiFintechMappingBankFileData, paramCollection), paramCollection, DataVersion)
        End If
    End Function

#End Region

#Region "＋データ抽出＋"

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
        ' COUNT(*) always yields one row, so ExecScalar has a value even when nothing matches; 0
        ' then means no mapping row for this office and internal id uses the department. Rows
        ' whose BumonNaibuID is NULL never match.
        sb.Append("SELECT COUNT(*) ")
        sb.Append("FROM M_ZaiFintechMappingBankFile ")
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
            Return ExecScalar(sb.ToString, paramCollection, dataVersion)
        Else
            Return ExecScalar(con, trans, sb.ToString, paramCollection, dataVersion)
        End If
    End Function

    Public Function SelectInfoChkKamoku(ByVal jimushoID As String,
                               ByVal naibuID As Integer,
                               ByVal kamokuNaibuID As Integer,
                               Optional ByVal con As SqlConnection = Nothing,
                               Optional ByVal trans As SqlTransaction = Nothing,
                               Optional ByVal dataVersion As Integer = 0) As Integer

        Dim paramCollection As New ParameterCollection()
        ' SQL文を設定
        Dim sb As New StringBuilder
        sb.Append("SELECT COUNT(*) ")
        sb.Append("FROM M_ZaiFintechMappingBankFile ")
        sb.Append("WHERE JimushoID = @JimushoID ")
        sb.Append("AND ")
        sb.Append("NaibuID = @NaibuID ")
        sb.Append("AND ")
        ' The parentheses keep the OR under the office and internal-id filter; without them, a row
        ' of any office whose AccountKamokuNaibuID matched would be counted. One parameter serves
        ' both columns, and a row holding the id in both still counts once.
        sb.Append("(KamokuNaibuID = @KamokuNaibuID ")
        sb.Append("OR ")
        sb.Append("AccountKamokuNaibuID = @KamokuNaibuID)")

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

    ''' <summary>
    ''' データを抽出する
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部id</param>
    Public Function SelectInfoChkHojo(ByVal jimushoID As String,
                               ByVal naibuID As Integer,
                               ByVal kamokuNaibuID As Integer,
                               ByVal hojoNaibuID As Integer,
                               Optional ByVal con As SqlConnection = Nothing,
                               Optional ByVal trans As SqlTransaction = Nothing,
                               Optional ByVal dataVersion As Integer = 0) As Integer

        ' Subject and sub-subject must match in the same column pair. For 5 and 7, a row with
        ' KamokuNaibuID 5 and HojoNaibuID 7 counts, as does AccountKamokuNaibuID 5 with
        ' AccountHojoNaibuID 7, but KamokuNaibuID 5 with AccountHojoNaibuID 7 does not.
        Dim paramCollection As New ParameterCollection()


        ' SQL文を設定
        Dim sb As New StringBuilder
        sb.Append("SELECT COUNT(*) ")
        sb.Append("FROM M_ZaiFintechMappingBankFile ")
        sb.Append("WHERE JimushoID = @JimushoID ")
        sb.Append("AND ")
        sb.Append("NaibuID = @NaibuID ")
        sb.Append("AND ")
        ' 科目 と 補助科目との関連で
        sb.Append("((KamokuNaibuID = @KamokuNaibuID AND HojoNaibuID = @HojoNaibuID) ")
        ' 口座科目  と  口座補助科目との関連で
        sb.Append("OR ")
        sb.Append("(AccountKamokuNaibuID = @KamokuNaibuID AND AccountHojoNaibuID = @HojoNaibuID)) ")

        ' パラメータを設定
        paramCollection.Add("@JimushoID", jimushoID)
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

End Class
