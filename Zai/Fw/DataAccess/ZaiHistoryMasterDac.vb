' Reads, inserts and deletes rows of the table behind ZaiHistoryMasterData through
' ZaiDacInterface. Unlike the neighbouring classes, it writes no SQL text itself: the SELECT and
' DELETE text come from MyBase.GetSelectSQL and MyBase.GetDeleteSQL, given a fresh
' ZaiHistoryMasterData and the parameter list. Inserts go through InsertInfoBulkCopy. UpdateInfo
' always throws.
Option Strict On

Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess

Public Class ZaiHistoryMasterDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface


    ''' <summary>
    ''' Returns the name of the typed DataSet class that GetZaiHistoryMasterSet creates.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As System.String Implements ZaiDacInterface.TypeDataSetId
        Get
            Return "ZaiHistoryMasterData"
        End Get
    End Property

    Public Function SelectInfo(ByVal jimushoID As String, ByVal naibuID As Integer, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0) As System.Data.DataSet Implements ZaiDacInterface.SelectInfo
        Dim prmList As New DacBase.ParameterCollection     'Prameter情報

        'Where文の条件設定
        prmList.Add("@JimushoID", jimushoID) '00. 事務所ID
        prmList.Add("@NaibuID", naibuID) '01. 資産ID

        If con Is Nothing Then
            ' The same prmList is given both to GetSelectSQL, which builds the text, and to
            ' ExecSelect, which binds the values. A Nothing con picks the overload without a
            ' connection.
            Return ExecSelect(MyBase.GetSelectSQL(New ZaiHistoryMasterData, prmList, ""), prmList, AddressOf GetZaiHistoryMasterSet, dataVersion)
        Else
            Return ExecSelect(con, trans, MyBase.GetSelectSQL(New ZaiHistoryMasterData, prmList, ""), prmList, AddressOf GetZaiHistoryMasterSet, dataVersion)
        End If
    End Function

    ''' <summary>
    ''' Supplies a new ZaiHistoryMasterData per query, with CaseSensitive = True so string
    ''' comparisons in its tables distinguish case.
    ''' </summary>
    Private Function GetZaiHistoryMasterSet() As System.Data.DataSet
        Dim data As New ZaiHistoryMasterData
        data.CaseSensitive = True
        Return data
    End Function

    Public Overrides Function InsertInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo
        Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)
    End Function

    ''' <summary>
    ''' Every call ends in an exception and no database work is done, so rows of this table cannot
    ''' be changed through this method.
    ''' </summary>
    Public Overrides Function UpdateInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo
        'プライマリーキーが無い本テーブルは本メソッドを使用しない。
        Throw New System.Exception("本テーブルにプライマリーキーがないため、本メソッドは使用できません。")
    End Function

    Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo
        Dim prmList As New DacBase.ParameterCollection     'Prameter情報
        prmList.Add("@JimushoID", JimushoID) '00. 事務所ID
        prmList.Add("@NaibuID", NaibuID) '01. 財務ID
        If con Is Nothing Then
            ' The DELETE text is built by GetDeleteSQL from a new ZaiHistoryMasterData and the two
            ' parameters above. The same list is then bound by ExecDelete.
            Return ExecDelete(MyBase.GetDeleteSQL(New ZaiHistoryMasterData, prmList), prmList, DataVersion)
        Else
            Return ExecDelete(con, trans, MyBase.GetDeleteSQL(New ZaiHistoryMasterData, prmList), prmList, DataVersion)
        End If
    End Function
End Class
