' Reads and removes M_ZaiUserSetteiMenuUser rows for one JimushoID and UserID through
' SelectInfoUser and DeleteInfoUser. Each chooses the standalone or caller-transaction base
' overload by whether con is passed. Selects fill a case-sensitive ZaiUserSetteiMenuUserData from
' GetZaiUserSetteiMenuSet. InsertInfo writes rows through the base bulk copy.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' ユーザ別メニュー設定
''' </summary>
''' <remarks></remarks>
Public Class ZaiUserSetteiMenuUserDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

    ''' <summary>
    ''' データセット名称を取得する
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            ' Names ZaiUserSetteiMenuUserData, the class GetZaiUserSetteiMenuSet builds.
            Return "ZaiUserSetteiMenuUserData"
        End Get
    End Property

    ''' <summary>
    ''' 取得処理を行います。
    ''' </summary>
    ''' <param name="jimushoID">事務所コード</param>
    ''' <param name="userID">ユーザーID</param>
    ''' <param name="con">排他処理時のコネクション</param>
    ''' <param name="trans">排他処理時のトランザクション</param>
    ''' <param name="DataVersion">排他処理時のデータバージョン</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overloads Function SelectInfoUser(ByVal jimushoID As String, _
                                             ByVal userID As String, _
                                             Optional ByVal con As SqlConnection = Nothing, _
                                             Optional ByVal trans As SqlTransaction = Nothing, _
                                             Optional ByVal DataVersion As Integer = 0) As DataSet

        Dim ps As New ParameterCollection

        Dim commandtext As String

        commandtext = ""

        commandtext += "SELECT * "
        commandtext += "FROM M_ZaiUserSetteiMenuUser "
        ' Both JimushoID and UserID narrow the rows, so only one user's menu settings return. How
        ' UserID text compares is up to the column's collation on the server, while comparisons
        ' inside the returned dataset are case-sensitive.
        commandtext += "where JimushoID = @JimushoID And UserID = @UserID "
        commandtext += "ORDER BY "
        commandtext += "JimushoID"

        ' Both values are bound as parameters rather than pasted into the SQL text.
        ps.Add("@JimushoID", jimushoID)
        ps.Add("@UserID", userID)

        ' DataVersion is passed through unchanged on both branches.
        If con Is Nothing Then
            Return MyBase.ExecSelect(commandtext, ps, _
               New GetDataSet(AddressOf GetZaiUserSetteiMenuSet), DataVersion)
        Else
            Return MyBase.ExecSelect(con, trans, commandtext, ps, _
               New GetDataSet(AddressOf GetZaiUserSetteiMenuSet), DataVersion)
        End If

    End Function

    ''' <summary>
    ''' ユーザー別メニュー設定データセット取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetZaiUserSetteiMenuSet() As DataSet
        ' Has the same name as the factory in ZaiUserSetteiMenuDac but is Private here and builds
        ' ZaiUserSetteiMenuUserData, so each class keeps its own.
        Dim dsSet = New ZaiUserSetteiMenuUserData
        dsSet.CaseSensitive = True

        Return dsSet
    End Function

    ''' <summary>
    ''' 取得処理を行います。
    ''' </summary>
    ''' <param name="JimushoID">事務所コード</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="con">排他処理時のコネクション</param>
    ''' <param name="trans">排他処理時のトランザクション</param>
    ''' <param name="DataVersion">排他処理時のデータバージョン</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, _
                                         ByVal NaibuID As Integer, _
                                         Optional ByVal con As SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0) As DataSet Implements ZaiDacInterface.SelectInfo

    End Function

    ''' <summary>
    ''' 追加処理を行います。
    ''' </summary>
    ''' <param name="ds">データセット</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overrides Function InsertInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo

        ' Writes ds through the base bulk-copy insert with the arguments passed straight through.
        Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)

    End Function

    ''' <summary>
    ''' 更新処理を行います。
    ''' </summary>
    ''' <param name="ds">データセット</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overrides Function UpdateInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo

    End Function

    ''' <summary>
    ''' 削除処理を行います。
    ''' </summary>
    ''' <param name="jimushoID">事務所コード</param>
    ''' <param name="userID">ユーザーID</param>
    ''' <param name="con">排他処理時のコネクション</param>
    ''' <param name="trans">排他処理時のトランザクション</param>
    ''' <param name="DataVersion">排他処理時のデータバージョン</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function DeleteInfoUser(ByVal jimushoID As String, _
                                   ByVal userID As String, _
                                   Optional ByVal con As SqlConnection = Nothing, _
                                   Optional ByVal trans As SqlTransaction = Nothing, _
                                   Optional ByVal DataVersion As Integer = 0) As Integer

        Dim ps As New ParameterCollection

        Dim commandtext As String

        commandtext = ""

        commandtext += "DELETE FROM M_ZaiUserSetteiMenuUser "
        ' Removes every menu row of that UserID in that JimushoID; other users of the same
        ' JimushoID keep theirs.
        commandtext += "WHERE JimushoID = @JimushoID And UserID = @UserID"

        ' UserID is bound as a String, matching the placeholder in the WHERE clause.
        ps.Add("@JimushoID", jimushoID)
        ps.Add("@UserID", userID)

        ' With con and trans, this delete can be rolled back together with a following InsertInfo
        ' on the same transaction, so a user's rows are replaced as one unit.
        If (con Is Nothing) Then
            Return MyBase.ExecDelete(commandtext, ps, DataVersion)
        Else
            Return MyBase.ExecDelete(con, trans, commandtext, ps, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' 削除処理を行います。
    ''' </summary>
    ''' <param name="JimushoID">事務所コード</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="con">排他処理時のコネクション</param>
    ''' <param name="trans">排他処理時のトランザクション</param>
    ''' <param name="DataVersion">排他処理時のデータバージョン</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function DeleteInfo(ByVal JimushoID As String, _
                               ByVal NaibuID As Integer, _
                               Optional ByVal con As SqlConnection = Nothing, _
                               Optional ByVal trans As SqlTransaction = Nothing, _
                               Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo

    End Function

End Class
