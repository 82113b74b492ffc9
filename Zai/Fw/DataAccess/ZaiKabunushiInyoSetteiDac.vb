' Reads and deletes rows of the M_ZaiKabunushiInyoSettei table, either for a whole JimushoID or
' for a single JimushoID, ColumnID, RowID and Renban key, and forwards whole-dataset inserts and
' updates to ZaiDacBase. The interface overloads of SelectInfo and DeleteInfo filter on JimushoID
' alone, while the four-key overloads pin one row key. Every statement uses named parameters and
' calls the base execute method without a connection when con is Nothing, or with the caller's con
' and trans otherwise. Selects use the GetZaiKabunushiInyoSetteiSet factory.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' M_ZaiKabunushiInyoSettei 
''' </summary>
Public Class ZaiKabunushiInyoSetteiDac : Inherits ZaiDacBase : Implements ZaiDacInterface

    ''' <summary>
    ''' Fixed identifier exposed through ZaiDacInterface. It equals the class name of the dataset
    ''' that GetZaiKabunushiInyoSetteiSet builds.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            Return "ZaiKabunushiInyoSetteiData"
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

        ' Its WHERE clause tests JimushoID only, so every ColumnID, RowID and Renban row under
        ' that JimushoID comes back.
        Dim alParams As New ParameterCollection()
        Dim strSQL As String = ""

        'SQL文の作成
        strSQL &= "SELECT * "
        strSQL &= "FROM M_ZaiKabunushiInyoSettei "
        strSQL &= "where JimushoID = @JimushoID "
        ' All returned rows share one JimushoID, so this ordering leaves their relative order to
        ' the database.
        strSQL &= "ORDER BY "
        strSQL &= "JimushoID"

        ' The single placeholder's value; the name must match strSQL exactly, @ prefix included.
        alParams.Add("@JimushoID", JimushoID)

        '選択処理実行
        If (con Is Nothing) Then
            ' With no connection, the overload without con and trans is used, so a trans passed
            ' with a Nothing con is not used.
            Return ExecSelect(strSQL, alParams, AddressOf GetZaiKabunushiInyoSetteiSet, DataVersion)
        End If
        ' With a connection, con and trans are both forwarded so the read can run inside the
        ' caller's work; trans may be Nothing.
        Return ExecSelect(con, trans, strSQL, alParams, AddressOf GetZaiKabunushiInyoSetteiSet, DataVersion)
    End Function

    ''' <summary>
    ''' 選択処理
    ''' </summary>
    ''' <param name="JimushoID">事務所コード</param>
    ''' <param name="ColumnID">項目ID</param>
    ''' <param name="RowID">行ID</param>
    ''' <param name="Renban">列値</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns></returns>
    Public Overloads Function SelectInfo( _
            ByVal JimushoID As String, _
            ByVal ColumnID As String, _
            ByVal RowID As Integer, _
            ByVal Renban As Integer, _
            Optional ByVal con As SqlConnection = Nothing, _
            Optional ByVal trans As SqlTransaction = Nothing, _
            Optional ByVal DataVersion As Integer = 0) As DataSet

        ' Four-key read. For example, JimushoID "A01", ColumnID "C1", RowID 2 and Renban 1 return
        ' only rows that are equal on all four columns.
        Dim alParams As New ParameterCollection()
        Dim strSQL As String = ""

        'SQL文の作成
        strSQL &= "SELECT * "
        strSQL &= "FROM M_ZaiKabunushiInyoSettei "
        strSQL &= "where JimushoID = @JimushoID "
        strSQL &= "AND "
        strSQL &= "ColumnID = @ColumnID "
        strSQL &= "AND "
        strSQL &= "RowID = @RowID "
        strSQL &= "AND "
        strSQL &= "Renban = @Renban "
        strSQL &= "ORDER BY "
        strSQL &= "JimushoID, "
        strSQL &= "ColumnID, "
        strSQL &= "RowID, "
        strSQL &= "Renban"

        alParams.Add("@JimushoID", JimushoID)
        alParams.Add("@ColumnID", ColumnID)
        alParams.Add("@RowID", RowID)
        ' ColumnID goes in as a String, and RowID and Renban as Integers; all four names must
        ' match strSQL.
        alParams.Add("@Renban", Renban)

        '選択処理実行
        If (con Is Nothing) Then
            ' Same connection choice and factory as the JimushoID-only select.
            Return ExecSelect(strSQL, alParams, AddressOf GetZaiKabunushiInyoSetteiSet, DataVersion)
        End If
        Return ExecSelect(con, trans, strSQL, alParams, AddressOf GetZaiKabunushiInyoSetteiSet, DataVersion)
    End Function

    ''' <summary>
    ''' 【内部関数】
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetZaiKabunushiInyoSetteiSet() As DataSet

        ' Factory used by both selects. It creates a new ZaiKabunushiInyoSetteiData per call, and
        ' CaseSensitive True makes its string comparisons, for example on ColumnID, distinguish
        ' letter case.
        Dim dsList As New ZaiKabunushiInyoSetteiData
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
        ' Updates go straight to ZaiDacBase, and the Integer result is returned as is.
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

        ' Its WHERE clause tests JimushoID only, so this clears every ColumnID, RowID and Renban
        ' row for that JimushoID.
        StrSQL &= "DELETE FROM M_ZaiKabunushiInyoSettei "
        StrSQL &= "WHERE (JimushoID = @JimushoID) "

        ' The only parameter this statement uses.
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
    ''' <param name="RowID">行ID</param>
    ''' <param name="Renban">列値</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns></returns>
    Public Overloads Function DeleteInfo( _
            ByVal JimushoID As String, _
            ByVal ColumnID As String, _
            ByVal RowID As Integer, _
            ByVal Renban As Integer, _
            Optional ByVal con As SqlConnection = Nothing, _
            Optional ByVal trans As SqlTransaction = Nothing, _
            Optional ByVal DataVersion As Integer = 0) As Integer
        '削除処理パラメータの設定
        Dim alParams As New ParameterCollection
        Dim StrSQL As String = ""

        ' Four-key delete: it removes only the rows equal on JimushoID, ColumnID, RowID and
        ' Renban, and leaves the other rows for the JimushoID in place.
        StrSQL &= "DELETE FROM M_ZaiKabunushiInyoSettei "
        StrSQL &= "WHERE (JimushoID = @JimushoID) "
        StrSQL &= "AND "
        StrSQL &= "(ColumnID = @ColumnID) "
        StrSQL &= "AND "
        StrSQL &= "(RowID = @RowID) "
        StrSQL &= "AND "
        StrSQL &= "(Renban = @Renban)"

        alParams.Add("@JimushoID", JimushoID)
        alParams.Add("@ColumnID", ColumnID)
        alParams.Add("@RowID", RowID)
        ' Each of the four placeholders in StrSQL gets its value here, with types as declared in
        ' the signature.
        alParams.Add("@Renban", Renban)

        ' Uses the same con-based choice of ExecDelete overload as the JimushoID-only delete.
        If (con Is Nothing) Then
            Return ExecDelete(StrSQL, alParams, DataVersion)
        End If

        ' The Integer result of ExecDelete is passed back to the caller unchanged.
        Return ExecDelete(con, trans, StrSQL, alParams, DataVersion)
    End Function

End Class
