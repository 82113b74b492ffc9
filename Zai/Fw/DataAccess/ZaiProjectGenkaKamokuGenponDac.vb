' Maintains M_ZaiProjectGenkaKamokuGenpon over ZaiDacBase, with selects and deletes that act on
' whole JimushoID blocks. SelectInfo and DeleteInfo keep the ZaiDacInterface signature with a
' NaibuID but filter on JimushoID alone, while InsertInfo and UpdateInfo pass through to the base.
' UpdateInfo_DeleteInsert replaces data per JimushoID. It gathers the distinct JimushoIDs in the
' incoming DataSet, deletes each one's rows, inserts the DataSet, and returns the sum of all
' delete and insert results. It uses the caller's connection and transaction when given, and
' otherwise opens and commits its own.
Option Strict On

Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Library


<ClassVersion("1.8.0")> _
Public Class ZaiProjectGenkaKamokuGenponDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

    ''' <summary>
    ''' The returned name matches the class that GetZaiProjectGenkaKamokuGenponSet creates.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            Return "ZaiProjectGenkaKamokuGenponData"
        End Get
    End Property

    ''' <summary>
    ''' メンテナンス情報マスタのデータを取得する
    ''' </summary>
    Public Overloads Function SelectInfo( _
            ByVal JimushoID As String, _
            ByVal NaibuID As Integer, _
            Optional ByVal con As SqlClient.SqlConnection = Nothing, _
            Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
            Optional ByVal DataVersion As Integer = 0 _
            ) As DataSet Implements ZaiDacInterface.SelectInfo
        Dim _prmList As New ParameterCollection
        Dim sql As String = ""
        sql &= "SELECT * "
        sql &= "FROM M_ZaiProjectGenkaKamokuGenpon "

        ' Every row for the JimushoID is returned whatever NaibuID is passed, ordered by
        ' KamokuTaikeiID within it.
        sql &= "where JimushoID = @JimushoID "


        sql &= "ORDER BY "
        sql &= "JimushoID, KamokuTaikeiID "

        _prmList.Add("@JimushoID", JimushoID)


        ' Passing con and trans together keeps the read inside the caller's transaction. With no
        ' connection, the connectionless overload is used.
        If con Is Nothing Then
            Return MyBase.ExecSelect( _
                        sql _
                        , _prmList _
                        , AddressOf GetZaiProjectGenkaKamokuGenponSet _
                        , DataVersion _
                        )
        Else
            Return MyBase.ExecSelect( _
                        con _
                        , trans _
                        , sql _
                        , _prmList _
                        , AddressOf GetZaiProjectGenkaKamokuGenponSet _
                        , DataVersion _
                        )
        End If
    End Function

    ''' <summary>
    ''' 追加した行のデータセットを返す
    ''' </summary>
    Private Function GetZaiProjectGenkaKamokuGenponSet() As DataSet
        ' This is called through the ExecSelect delegate, and each read gets a new instance.
        Dim ds As New ZaiProjectGenkaKamokuGenponData()
        ' Filters and sorts on the returned tables compare strings case-sensitively.
        ds.CaseSensitive = True
        Return ds
    End Function

    ''' <summary>
    ''' データを追加する
    ''' </summary>
    Public Overrides Function InsertInfo( _
            ByVal ds As DataSet, _
            Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
            Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
            Optional ByVal DataVersion As Integer = 0, _
            Optional ByVal UserID As String = "" _
            ) As Integer Implements ZaiDacInterface.InsertInfo
        ' This uses the plain base insert, not the bulk-copy path used by
        ' ZaiProjectGenkaKamokuDac.
        Return MyBase.InsertInfo(ds, con, trans, DataVersion, UserID)
    End Function

    ''' <summary>
    ''' データを更新する
    ''' </summary>
    Public Overrides Function UpdateInfo( _
            ByVal ds As DataSet, _
            Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
            Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
            Optional ByVal DataVersion As Integer = 0, _
            Optional ByVal UserID As String = "" _
            ) As Integer Implements ZaiDacInterface.UpdateInfo
        ' Updates go whole to ZaiDacBase.UpdateInfo.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function

    ''' <summary>
    ''' プロジェクト原価一覧科目データを更新する（いったん該当するジムショIDのデータを削除し、追加する）
    ''' </summary>
    Public Function UpdateInfo_DeleteInsert( _
            ByVal ds As DataSet, _
            Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
            Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
            Optional ByVal DataVersion As Integer = 0, _
            Optional ByVal UserID As String = "" _
            ) As Integer

        ' The distinct JimushoIDs from ds.Tables(0) decide which blocks are cleared. For example,
        ' incoming rows for J1, J1 and J2 give two entries and two DeleteInfo calls.
        Dim dsMng As New DataSet
        dsMng.Tables.Add("Management")

        dsMng.Tables("Management").Columns.Add("JimushoID", GetType(String))

        For Each dataRow As System.Data.DataRow In ds.Tables(0).Rows
            Dim tmpJID As String = NullReplace.NStr(dataRow("JimushoID"))
            ' The lookup drops JimushoIDs already collected, so each block is deleted once.
            Dim rows() As DataRow = dsMng.Tables("Management").Select(String.Format("JimushoID='{0}' ", tmpJID))
            If (rows.Length = 0) Then
                Dim mngRow As System.Data.DataRow = dsMng.Tables("Management").NewRow

                mngRow("JimushoID") = tmpJID
                dsMng.Tables("Management").Rows.Add(mngRow)
            End If
        Next

        ' A missing connection makes this method the owner: it opens the connection and
        ' transaction, commits, and disposes both in Finally. A supplied con and trans are used as
        ' given, and committing or disposing them is left to the caller.
        Dim bIsConTrans As Boolean = (con Is Nothing)
        ' iResult accumulates the delete results and the insert result. For example, deletes
        ' returning 3 and 1 followed by an insert returning 3 give 7.
        Dim iResult As Integer = 0
        Dim bCon As SqlClient.SqlConnection
        Dim bTrans As SqlClient.SqlTransaction
        If (bIsConTrans) Then
            bCon = Framework.DataAccess.Connection.Create("Pap05DB")
            bCon.Open()
        Else
            bCon = con
            bTrans = trans
        End If
        Try
            If (bIsConTrans) Then
                ' The transaction begins inside Try, so a failure here still reaches the Finally
                ' that disposes the new connection.
                bTrans = bCon.BeginTransaction
            End If
            '既存のデータを削除
            For Each dataRow As System.Data.DataRow In dsMng.Tables("Management").Rows

                ' The 0 for NaibuID does not narrow the delete, because DeleteInfo tests JimushoID
                ' only, so the whole block for that JimushoID goes. Deleting before inserting
                ' means the block ends up holding just the incoming rows.
                iResult += Me.DeleteInfo( _
                NullReplace.NStr(dataRow("JimushoID")) _
                , 0 _
                , bCon, bTrans, DataVersion)

            Next

            '新規データを追加
            iResult += Me.InsertInfo(ds, bCon, bTrans, DataVersion, UserID)


            ' Only a transaction opened here is committed. A caller's transaction stays open for
            ' the caller.
            If bIsConTrans Then
                bTrans.Commit()
            End If
        Catch ex As SqlClient.SqlException

            ' On a SqlException, an owned transaction is rolled back and the error is rethrown
            ' inside a new Exception that keeps the original as InnerException. Other exception
            ' types bypass this block.
            If (bIsConTrans) AndAlso (bTrans IsNot Nothing) Then
                bTrans.Rollback()
            End If
            Throw New Exception("プロジェクト原価一覧科目の更新処理でエラーが発生しました。", ex)
        Finally
            ' Only objects created by this method are disposed, so a supplied connection remains
            ' usable.
            If (bIsConTrans) Then
                If (bTrans IsNot Nothing) Then
                    bTrans.Dispose()
                End If
                If (bCon IsNot Nothing) Then
                    bCon.Dispose()
                End If
            End If
        End Try
        ' The return sits after Try, so it is reached only when no exception escaped. With a
        ' caller's connection, the total still counts work the caller may later roll back.
        Return iResult

    End Function

    ''' <summary>
    ''' データを削除する
    ''' </summary>
    Public Overloads Function DeleteInfo( _
                ByVal JimushoID As String, _
                ByVal NaibuID As Integer, _
                Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
                Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
                Optional ByVal DataVersion As Integer = 0 _
        ) As Integer Implements ZaiDacInterface.DeleteInfo

        Dim prmList As New Framework.DataAccess.DacBase.ParameterCollection()
        Dim sql As String = ""

        sql &= "DELETE FROM M_ZaiProjectGenkaKamokuGenpon "
        ' Removes every row of the JimushoID in one statement. DeleteInfo("J1", 5) and
        ' DeleteInfo("J1", 0) remove the same rows.
        sql &= "WHERE (JimushoID = @JimushoID) "

        prmList.Add("@JimushoID", CType(JimushoID, String))

        ' Forwarding con and trans is what lets UpdateInfo_DeleteInsert run its deletes in the
        ' same transaction as its insert.
        If con Is Nothing Then
            Return MyBase.ExecDelete(sql, prmList, DataVersion)
        Else
            Return MyBase.ExecDelete(con, trans, sql, prmList, DataVersion)
        End If
    End Function

End Class
