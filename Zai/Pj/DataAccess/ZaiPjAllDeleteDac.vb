' Deletes one client's project data, keyed by office ID and client internal ID, for a
' comma-separated list of department internal IDs. The delete runs on each of the five tables in
' ProjectTables in turn, and the method returns the summed row count. A single parameter
' collection is built once and reused for every table's DELETE, with one numbered parameter per
' department ID. When the caller passes a connection, every delete runs on it and its transaction;
' otherwise ExecDelete is called without them.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

''' <summary>
''' ZaiPjAllDeleteDac: 削除されたプロジェクト部門のデータを全削除する
''' (written for the build from its callers in 086; the project's own class was missing)
''' </summary>
Public Class ZaiPjAllDeleteDac

    Inherits ZaiDacBase

    ''' <summary>プロジェクト毎の各テーブル</summary>
    Private Shared ReadOnly ProjectTables() As String = { _
        "M_ZaiProjectInfo", _
        "M_ZaiProjectKamokuZandaka", _
        "M_ZaiProjectYosan", _
        "M_ZaiProjectHaifuHassei", _
        "M_ZaiProjectHaifuRitsu"}

    ''' <summary>
    ''' プロジェクト全削除.
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">顧問先内部ID</param>
    ''' <param name="bumonNaibuIDList">削除するプロジェクト部門内部IDのカンマ区切り（例 "3,12"）</param>
    ''' <returns>削除件数</returns>
    Public Function DeleteProject(ByVal jimushoID As String, _
                                  ByVal naibuID As Integer, _
                                  ByVal bumonNaibuIDList As String, _
                                  ByVal con As SqlConnection, _
                                  ByVal trans As SqlTransaction, _
                                  Optional ByVal dataVersion As Integer = 0) As Integer

        ' These parameters are shared by all five DELETE statements, so each must appear in every
        ' statement's text.
        Dim dalParam As New DacBase.ParameterCollection
        dalParam.Add("@JimushoID", jimushoID)
        dalParam.Add("@NaibuID", naibuID)

        Dim inList As String = String.Empty
        Dim index As Integer = 0
        ' Blank entries are skipped. For example, "3,,12 " yields @BumonNaibuID0 = 3 and
        ' @BumonNaibuID1 = 12, with inList "@BumonNaibuID0, @BumonNaibuID1". A non-numeric entry
        ' makes CInt throw.
        For Each id As String In bumonNaibuIDList.Split(","c)
            If id.Trim().Length = 0 Then
                Continue For
            End If
            If inList <> String.Empty Then
                inList &= ", "
            End If
            inList &= "@BumonNaibuID" & index.ToString()
            dalParam.Add("@BumonNaibuID" & index.ToString(), CInt(id.Trim()))
            index += 1
        Next
        ' With no usable IDs the SQL would end in an empty "IN ()", so the method returns 0
        ' without touching any table.
        If index = 0 Then
            Return 0
        End If

        Dim count As Integer = 0
        ' Tables are deleted in array order, and each table's deleted row count is added to the
        ' total.
        For Each table As String In ProjectTables
            Dim sql As String = "DELETE FROM " & table & " " & _
                                "WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND BumonNaibuID IN (" & inList & ")"
            If con Is Nothing Then
                count += ExecDelete(sql, dalParam, dataVersion)
            Else
                count += ExecDelete(con, trans, sql, dalParam, dataVersion)
            End If
        Next
        Return count
    End Function

End Class
