' Reads and writes M_ZaiUserSetteiMenu rows per JimushoID, filling a case-sensitive
' ZaiUserSetteiMenuData from GetZaiUserSetteiMenuSet. SelectInfo and DeleteInfo cover every menu
' row of a JimushoID, while SelectInfo2 and DeleteInfo2 narrow that to one MenuNumber. Each select
' and delete runs either on its own or on the caller's connection and transaction, chosen by
' whether con is passed. Inserts and updates go through the base InsertInfo and UpdateInfo.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' ユーザ別メニュー設定（事務所分）
''' </summary>
''' <remarks></remarks>
Public Class ZaiUserSetteiMenuDac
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
            ' Names ZaiUserSetteiMenuData, the class GetZaiUserSetteiMenuSet builds.
            Return "ZaiUserSetteiMenuData"
        End Get
    End Property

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
    Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet Implements ZaiDacInterface.SelectInfo

        Dim ps As New ParameterCollection

        Dim commandtext As String

        commandtext = ""

        ' Filtered by JimushoID alone, so the result holds every MenuNumber of that JimushoID.
        ' Since every row shares one JimushoID, the ORDER BY leaves their order among themselves
        ' to the server.
        commandtext += "SELECT * "
        commandtext += "FROM M_ZaiUserSetteiMenu "
        commandtext += "where JimushoID = @JimushoID "
        commandtext += "ORDER BY "
        commandtext += "JimushoID"

        ' One parameter for the one placeholder in the text.
        ps.Add("@JimushoID", JimushoID)

        ' DataVersion reaches the base unchanged on both branches; passing con without trans hands
        ' the base a Nothing transaction.
        If con Is Nothing Then
            Return MyBase.ExecSelect(commandtext, ps, New GetDataSet(AddressOf GetZaiUserSetteiMenuSet), DataVersion)
        Else
            Return MyBase.ExecSelect(con, trans, commandtext, ps, New GetDataSet(AddressOf GetZaiUserSetteiMenuSet), DataVersion)
        End If

    End Function

    ''' <summary>
    ''' 取得処理を行います。
    ''' </summary>
    ''' <param name="JimushoID">事務所コード</param>
    ''' <param name="MenuNumber">メニュー番号</param>
    ''' <param name="con">排他処理時のコネクション</param>
    ''' <param name="trans">排他処理時のトランザクション</param>
    ''' <param name="DataVersion">排他処理時のデータバージョン</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overloads Function SelectInfo2(ByVal JimushoID As String, ByVal MenuNumber As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet

        Dim ps As New ParameterCollection

        Dim commandtext As String

        commandtext = ""

        commandtext += "SELECT * "
        commandtext += "FROM M_ZaiUserSetteiMenu "
        commandtext += "where JimushoID = @JimushoID "
        commandtext += "AND "
        ' Adds MenuNumber to the filter, so for MenuNumber 3 only the rows of menu 3 of that
        ' JimushoID come back.
        commandtext += "MenuNumber = @MenuNumber "
        commandtext += "ORDER BY "
        commandtext += "JimushoID, "
        commandtext += "MenuNumber"

        ps.Add("@JimushoID", JimushoID)
        ' MenuNumber is bound as an Integer, matching the parameter type.
        ps.Add("@MenuNumber", MenuNumber)

        If con Is Nothing Then
            Return MyBase.ExecSelect(commandtext, ps, New GetDataSet(AddressOf GetZaiUserSetteiMenuSet), DataVersion)
        Else
            Return MyBase.ExecSelect(con, trans, commandtext, ps, New GetDataSet(AddressOf GetZaiUserSetteiMenuSet), DataVersion)
        End If

    End Function

    ''' <summary>
    ''' Shared by SelectInfo and SelectInfo2, so both return ZaiUserSetteiMenuData with exact,
    ''' case-sensitive string comparisons inside it.
    ''' </summary>
    Private Function GetZaiUserSetteiMenuSet() As DataSet
        Dim dsSet = New ZaiUserSetteiMenuData
        dsSet.CaseSensitive = True

        Return dsSet
    End Function

    ''' <summary>
    ''' 追加処理を行います。
    ''' </summary>
    ''' <param name="ds">データセット</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overrides Function InsertInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo

        ' Goes through the base InsertInfo, not InsertInfoBulkCopy, with the arguments passed
        ' straight through.
        Return MyBase.InsertInfo(ds, con, trans, DataVersion, UserID)

    End Function

    ''' <summary>
    ''' 更新処理を行います。
    ''' </summary>
    ''' <param name="ds">データセット</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overrides Function UpdateInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo

        ' Left wholly to the base UpdateInfo.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)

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
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo

        Dim ps As New ParameterCollection

        Dim commandtext As String

        commandtext = ""

        commandtext += "DELETE FROM M_ZaiUserSetteiMenu "
        ' Deletes every menu row of the JimushoID, whatever its MenuNumber; DeleteInfo2 is the
        ' call for a single menu.
        commandtext += "WHERE (JimushoID = @JimushoID) "

        ps.Add("@JimushoID", JimushoID)

        ' Passing con and trans lets this delete roll back together with a following InsertInfo on
        ' the same transaction.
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
    ''' <param name="MenuNumber">メニュー番号</param>
    ''' <param name="con">排他処理時のコネクション</param>
    ''' <param name="trans">排他処理時のトランザクション</param>
    ''' <param name="DataVersion">排他処理時のデータバージョン</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overloads Function DeleteInfo2(ByVal JimushoID As String, ByVal MenuNumber As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer

        Dim ps As New ParameterCollection

        Dim commandtext As String

        commandtext = ""

        commandtext += "DELETE FROM M_ZaiUserSetteiMenu "
        commandtext += "WHERE (JimushoID = @JimushoID) "
        commandtext += "AND "
        ' Only the rows of one MenuNumber go; other menus of the same JimushoID stay untouched.
        commandtext += "(MenuNumber = @MenuNumber)"

        ps.Add("@JimushoID", JimushoID)
        ps.Add("@MenuNumber", MenuNumber)

        ' The return value is whatever ExecDelete reports for this one menu.
        If (con Is Nothing) Then
            Return MyBase.ExecDelete(commandtext, ps, DataVersion)
        Else
            Return MyBase.ExecDelete(con, trans, commandtext, ps, DataVersion)
        End If

    End Function

End Class
