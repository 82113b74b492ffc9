' Reads and deletes rows of the M_ZaiKabunushiColumnSettei table, keyed by JimushoID alone or by
' JimushoID plus ColumnID, and forwards whole-dataset inserts and updates to ZaiDacBase. The
' interface overloads of SelectInfo and DeleteInfo, which take an Integer second argument, filter
' on JimushoID alone. The extra overloads take ColumnID as a String, so the type of the second
' argument decides which overload runs. Every query uses named parameters and calls the base
' execute method with or without the caller's con and trans. Selects use the
' GetZaiKabunushiColumnSetteiSet factory.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' M_ZaiKabunushiColumnSettei 
''' </summary>
Public Class ZaiKabunushiColumnSetteiDac : Inherits ZaiDacBase : Implements ZaiDacInterface

    ''' <summary>
    ''' Fixed identifier exposed through ZaiDacInterface. It equals the class name of the dataset
    ''' that GetZaiKabunushiColumnSetteiSet builds.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            Return "ZaiKabunushiColumnSetteiData"
        End Get
    End Property

    ''' <summary>
    ''' 選択処理
    ''' </summary>
    ''' <param name="JimushoID">事務所コード</param>
    ''' <param name="NaibuID">内部コード</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns></returns>        
    Public Overloads Function SelectInfo( _
            ByVal JimushoID As String, _
            ByVal NaibuID As Integer, _
            Optional ByVal con As SqlConnection = Nothing, _
            Optional ByVal trans As SqlTransaction = Nothing, _
            Optional ByVal DataVersion As Integer = 0) As DataSet Implements ZaiDacInterface.SelectInfo

        ' Its WHERE clause tests JimushoID only, so every ColumnID row under that JimushoID is
        ' returned.
        Dim alParams As New ParameterCollection()
        Dim strSQL As String = ""

        'SQL文の作成
        strSQL &= "SELECT * "
        strSQL &= "FROM M_ZaiKabunushiColumnSettei "
        strSQL &= "where JimushoID = @JimushoID "
        ' Rows returned all share one JimushoID, so ordering by it leaves their relative order to
        ' the database.
        strSQL &= "ORDER BY "
        strSQL &= "JimushoID"

        ' The single placeholder gets its value here; the name must match strSQL, @ prefix
        ' included.
        alParams.Add("@JimushoID", JimushoID)

        '選択処理実行
        If (con Is Nothing) Then
            ' With no connection, the overload without con and trans is used, so a trans passed
            ' with a Nothing con is not used.
            Return ExecSelect(strSQL, alParams, AddressOf GetZaiKabunushiColumnSetteiSet, DataVersion)
        End If
        ' With a connection, both con and trans are forwarded so the read can run inside the
        ' caller's work; trans may be Nothing.
        Return ExecSelect(con, trans, strSQL, alParams, AddressOf GetZaiKabunushiColumnSetteiSet, DataVersion)
    End Function

    ''' <summary>
    ''' 選択処理
    ''' </summary>
    ''' <param name="JimushoID">事務所コード</param>
    ''' <param name="ColumnID">項目ID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns></returns>
    Public Overloads Function SelectInfo( _
            ByVal JimushoID As String, _
            ByVal ColumnID As String, _
            Optional ByVal con As SqlConnection = Nothing, _
            Optional ByVal trans As SqlTransaction = Nothing, _
            Optional ByVal DataVersion As Integer = 0) As DataSet

        ' This overload is chosen when the second argument is a String, and the Integer overload
        ' when it is an Integer. For example, SelectInfo("A01", "C1") returns only rows with
        ' JimushoID "A01" and ColumnID "C1".
        Dim alParams As New ParameterCollection()
        Dim strSQL As String = ""

        'SQL文の作成
        strSQL &= "SELECT * "
        strSQL &= "FROM M_ZaiKabunushiColumnSettei "
        strSQL &= "where JimushoID = @JimushoID "
        strSQL &= "AND "
        strSQL &= "ColumnID = @ColumnID "
        strSQL &= "ORDER BY "
        strSQL &= "JimushoID, "
        strSQL &= "ColumnID"

        alParams.Add("@JimushoID", JimushoID)
        ' ColumnID is sent as a String, matching its declared type.
        alParams.Add("@ColumnID", ColumnID)

        '選択処理実行
        If (con Is Nothing) Then
            ' Same connection choice and factory as the JimushoID-only overload, so both return
            ' the same dataset type.
            Return ExecSelect(strSQL, alParams, AddressOf GetZaiKabunushiColumnSetteiSet, DataVersion)
        End If
        Return ExecSelect(con, trans, strSQL, alParams, AddressOf GetZaiKabunushiColumnSetteiSet, DataVersion)
    End Function

    ''' <summary>
    ''' 【内部関数】
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetZaiKabunushiColumnSetteiSet() As DataSet

        ' Factory used by both selects. It creates a new ZaiKabunushiColumnSetteiData per call,
        ' and CaseSensitive True makes string comparisons in it distinguish letter case, for
        ' example when filtering on ColumnID.
        Dim dsList As New ZaiKabunushiColumnSetteiData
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
        ' Inserts are handled entirely by ZaiDacBase, with every argument forwarded unchanged.
        Return MyBase.InsertInfo(ds, con, trans, DataVersion, UserID)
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
        ' Updates likewise go straight to ZaiDacBase, and the Integer result is returned as is.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function

    ''' <summary>
    ''' 削除処理
    ''' </summary>
    ''' <param name="JimushoID">事務所コード</param>
    ''' <param name="NaibuID">内部コード</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns></returns>
    Public Overloads Function DeleteInfo( _
            ByVal JimushoID As String, _
            ByVal NaibuID As Integer, _
            Optional ByVal con As SqlConnection = Nothing, _
            Optional ByVal trans As SqlTransaction = Nothing, _
            Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo
        '削除処理パラメータの設定
        Dim alParams As New ParameterCollection
        Dim StrSQL As String = ""

        ' Its WHERE clause tests JimushoID only, so this removes every ColumnID row for that
        ' JimushoID.
        StrSQL &= "DELETE FROM M_ZaiKabunushiColumnSettei "
        StrSQL &= "WHERE (JimushoID = @JimushoID) "

        ' The only parameter this statement needs.
        alParams.Add("@JimushoID", JimushoID)

        ' A Nothing con picks the ExecDelete overload without connection and transaction;
        ' otherwise the caller's con and trans are forwarded.
        If (con Is Nothing) Then
            Return ExecDelete(StrSQL, alParams, DataVersion)
        End If

        Return ExecDelete(con, trans, StrSQL, alParams, DataVersion)
    End Function

    ''' <summary>
    ''' 削除処理
    ''' </summary>
    ''' <param name="JimushoID">事務所コード</param>
    ''' <param name="ColumnID">項目ID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns></returns>
    Public Overloads Function DeleteInfo( _
            ByVal JimushoID As String, _
            ByVal ColumnID As String, _
            Optional ByVal con As SqlConnection = Nothing, _
            Optional ByVal trans As SqlTransaction = Nothing, _
            Optional ByVal DataVersion As Integer = 0) As Integer
        '削除処理パラメータの設定
        Dim alParams As New ParameterCollection
        Dim StrSQL As String = ""

        ' Removes just the rows for one ColumnID under the JimushoID; other ColumnID rows stay.
        StrSQL &= "DELETE FROM M_ZaiKabunushiColumnSettei "
        StrSQL &= "WHERE (JimushoID = @JimushoID) "
        StrSQL &= "AND "
        StrSQL &= "(ColumnID = @ColumnID)"

        alParams.Add("@JimushoID", JimushoID)
        ' ColumnID is added as a String, as declared; both names must match StrSQL exactly.
        alParams.Add("@ColumnID", ColumnID)

        ' Uses the same con-based choice of ExecDelete overload as the JimushoID-only delete.
        If (con Is Nothing) Then
            Return ExecDelete(StrSQL, alParams, DataVersion)
        End If

        ' The Integer result of ExecDelete is returned to the caller unchanged.
        Return ExecDelete(con, trans, StrSQL, alParams, DataVersion)
    End Function

End Class
