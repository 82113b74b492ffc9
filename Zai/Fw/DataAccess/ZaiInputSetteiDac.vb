' Reads and deletes rows of the M_ZaiInputSettei table for a JimushoID and NaibuID pair, and
' forwards whole-dataset inserts and updates unchanged to ZaiDacBase. The select and the delete
' each build a parameterised SQL string with two named parameters. Each then calls the base
' execute method without a connection when con is Nothing, or with the caller's con and trans
' otherwise. The select gives ExecSelect the GetZaiInputSetteiSet factory, which creates a new
' case-sensitive ZaiInputSetteiData.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' M_ZaiInputSettei 
''' </summary>
Public Class ZaiInputSetteiDac : Inherits ZaiDacBase : Implements ZaiDacInterface

    ''' <summary>
    ''' Fixed identifier exposed through ZaiDacInterface. It equals the class name of the dataset
    ''' that GetZaiInputSetteiSet builds.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            Return "ZaiInputSetteiData"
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

        ' One named value per @ placeholder in strSQL, so the keys are sent as parameters, not as
        ' statement text.
        Dim alParams As New ParameterCollection()
        Dim strSQL As String = ""

        'SQL文の作成
        strSQL &= "SELECT * "
        strSQL &= "FROM M_ZaiInputSettei "
        strSQL &= "where JimushoID = @JimushoID "
        strSQL &= "AND "
        strSQL &= "NaibuID = @NaibuID "
        ' Rows returned all share the requested JimushoID and NaibuID, so this ordering leaves
        ' their relative order to the database.
        strSQL &= "ORDER BY "
        strSQL &= "JimushoID, "
        strSQL &= "NaibuID"

        ' These names must equal the placeholders in strSQL, @ prefix included.
        alParams.Add("@JimushoID", JimushoID)
        alParams.Add("@NaibuID", NaibuID)

        '選択処理実行
        If (con Is Nothing) Then
            ' With no connection, the overload without con and trans is used, so a trans passed
            ' with a Nothing con is not used.
            Return ExecSelect(strSQL, alParams, AddressOf GetZaiInputSetteiSet, DataVersion)
        End If
        ' With a connection, con and trans are both forwarded so the read can run inside the
        ' caller's work; trans may be Nothing.
        Return ExecSelect(con, trans, strSQL, alParams, AddressOf GetZaiInputSetteiSet, DataVersion)
    End Function

    ''' <summary>
    ''' 【内部関数】
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetZaiInputSetteiSet() As DataSet

        ' Factory handed to ExecSelect. It creates a new ZaiInputSetteiData on each call, and
        ' CaseSensitive True makes its string comparisons, such as filters and unique constraints,
        ' distinguish letter case.
        Dim dsList As New ZaiInputSetteiData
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
        ' Insert logic lives entirely in ZaiDacBase; every argument is passed through unchanged.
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
        ' Update logic likewise lives in ZaiDacBase, and its Integer result is returned as is.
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

        ' Removes every row matching both JimushoID and NaibuID.
        StrSQL &= "DELETE FROM M_ZaiInputSettei "
        StrSQL &= "WHERE (JimushoID = @JimushoID) "
        StrSQL &= "AND "
        StrSQL &= "(NaibuID = @NaibuID)"

        alParams.Add("@JimushoID", JimushoID)
        alParams.Add("@NaibuID", NaibuID)

        ' A Nothing con picks the ExecDelete overload without connection and transaction;
        ' otherwise the caller's con and trans are passed on.
        If (con Is Nothing) Then
            Return ExecDelete(StrSQL, alParams, DataVersion)
        End If

        ' The Integer result of ExecDelete is handed back unchanged.
        Return ExecDelete(con, trans, StrSQL, alParams, DataVersion)
    End Function

End Class
