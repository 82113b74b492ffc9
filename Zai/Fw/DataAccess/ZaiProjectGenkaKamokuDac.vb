' Maintains M_ZaiProjectGenkaKamoku rows, keyed by JimushoID and NaibuID, over ZaiDacBase and adds
' a replace operation on top. SelectInfo and DeleteInfo run parameterised SQL on the key pair.
' InsertInfo goes to the base's bulk-copy insert and UpdateInfo to the base update.
' UpdateInfo_DeleteInsert ties them together: it collects the distinct key pairs in the incoming
' DataSet, deletes each pair's existing rows, then inserts the whole DataSet on one connection and
' transaction. It either joins the caller's transaction or opens, commits and disposes its own.
Option Strict On

Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Library

<ClassVersion("11.0.0")> _
Public Class ZaiProjectGenkaKamokuDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

    ''' <summary>
    ''' The returned name matches the class that GetZaiProjectGenkaKamokuSet creates.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            Return "ZaiProjectGenkaKamokuData"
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
        sql &= "FROM M_ZaiProjectGenkaKamoku "

        sql &= "where JimushoID = @JimushoID "

        sql &= "AND "

        ' Both JimushoID and NaibuID must match, so one call reads a single key pair. NaibuID 0
        ' matches only rows stored with 0.
        sql &= "NaibuID = @NaibuID "

        sql &= "ORDER BY "
        sql &= "JimushoID, "
        sql &= "NaibuID"

        _prmList.Add("@JimushoID", JimushoID)

        _prmList.Add("@NaibuID", NaibuID)

        ' A supplied connection is forwarded with trans; otherwise the connectionless ExecSelect
        ' overload runs.
        If con Is Nothing Then
            Return MyBase.ExecSelect( _
                        sql _
                        , _prmList _
                        , AddressOf GetZaiProjectGenkaKamokuSet _
                        , DataVersion _
                        )
        Else
            Return MyBase.ExecSelect( _
                        con _
                        , trans _
                        , sql _
                        , _prmList _
                        , AddressOf GetZaiProjectGenkaKamokuSet _
                        , DataVersion _
                        )
        End If
    End Function

    ''' <summary>
    ''' 追加した行のデータセットを返す
    ''' </summary>
    Private Function GetZaiProjectGenkaKamokuSet() As DataSet
        ' This is invoked through the ExecSelect delegate, and each read gets a new instance.
        Dim ds As New ZaiProjectGenkaKamokuData()
        ' Later filters and sorts on the returned tables compare strings case-sensitively.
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
        ' Unlike UpdateInfo, inserts go through the base's InsertInfoBulkCopy.
        ' UpdateInfo_DeleteInsert reaches this through Me.InsertInfo with its own connection and
        ' transaction.
        Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)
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
        ' Updates are passed whole to ZaiDacBase.UpdateInfo and do not go through the bulk-copy
        ' path.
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

        ' A scratch table of distinct key pairs, drawn from the incoming rows, decides which
        ' existing rows are deleted. For example, incoming rows (J1,1), (J1,1) and (J1,2) give two
        ' entries and so two DeleteInfo calls.
        Dim dsMng As New DataSet
        dsMng.Tables.Add("Management")

        dsMng.Tables("Management").Columns.Add("JimushoID", GetType(String))
        dsMng.Tables("Management").Columns.Add("NaibuID", GetType(Integer))

        ' Only ds.Tables(0) is read, so every row there needs JimushoID and NaibuID columns.
        For Each dataRow As System.Data.DataRow In ds.Tables(0).Rows
            Dim tmpJID As String = NullReplace.NStr(dataRow("JimushoID"))
            Dim tmpNID As Integer = NullReplace.NInt(dataRow("NaibuID"))
            ' The Select lookup skips pairs already collected, which keeps the method to one
            ' delete per pair.
            Dim rows() As DataRow = dsMng.Tables("Management").Select(String.Format("JimushoID='{0}' AND NaibuID={1}", tmpJID, tmpNID))
            If (rows.Length = 0) Then
                Dim mngRow As System.Data.DataRow = dsMng.Tables("Management").NewRow

                mngRow("JimushoID") = tmpJID
                mngRow("NaibuID") = tmpNID
                dsMng.Tables("Management").Rows.Add(mngRow)
            End If
        Next

        ' A missing connection means this method owns the connection and transaction: it opens
        ' them, commits, and disposes them in Finally. With a supplied connection it uses con and
        ' trans as given and neither commits nor disposes them, leaving that to the caller.
        Dim bIsConTrans As Boolean = (con Is Nothing)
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
                ' The transaction starts inside Try, so a failure here still reaches the Finally
                ' that disposes the new connection.
                bTrans = bCon.BeginTransaction
            End If
            '既存のデータを削除
            For Each dataRow As System.Data.DataRow In dsMng.Tables("Management").Rows
                ' Deletes run before the insert, so each pair ends up holding exactly the incoming
                ' rows rather than old and new rows together. Every delete uses bCon and bTrans,
                ' keeping it in the same transaction as the insert.
                Me.DeleteInfo( _
                NullReplace.NStr(dataRow("JimushoID")) _
                , NullReplace.NInt(dataRow("NaibuID")) _
                , bCon, bTrans, DataVersion)
            Next

            '新規データを追加
            Dim ret As Integer = Me.InsertInfo(ds, bCon, bTrans, DataVersion, UserID)

            ' Only a transaction this method opened is committed. The returned ret carries
            ' InsertInfo's result alone and excludes the delete results.
            If bIsConTrans Then
                bTrans.Commit()
            End If
            Return ret
        Catch ex As SqlClient.SqlException

            ' On a SqlException, a transaction this method owns is rolled back and the error is
            ' rethrown wrapped in a new Exception, with the original as InnerException. A caller's
            ' transaction is left for the caller to roll back. Other exception types skip this
            ' block and go straight to Finally.
            If (bIsConTrans) AndAlso (bTrans IsNot Nothing) Then
                bTrans.Rollback()
            End If
            Throw New Exception("プロジェクト原価一覧科目の更新処理でエラーが発生しました。", ex)
        Finally
            ' Disposal covers only the objects this method created, so a supplied connection stays
            ' open for the caller.
            If (bIsConTrans) Then
                If (bTrans IsNot Nothing) Then
                    bTrans.Dispose()
                End If
                If (bCon IsNot Nothing) Then
                    bCon.Dispose()
                End If
            End If
        End Try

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

        ' Removes only one JimushoID and NaibuID pair. This is what lets UpdateInfo_DeleteInsert
        ' replace pairs one at a time while other NaibuIDs of the same JimushoID stay untouched.
        sql &= "DELETE FROM M_ZaiProjectGenkaKamoku "
        sql &= "WHERE (JimushoID = @JimushoID) "
        sql &= "AND "
        sql &= "(NaibuID = @NaibuID)"


        prmList.Add("@JimushoID", CType(JimushoID, String))
        prmList.Add("@NaibuID", NaibuID)

        ' A supplied connection and transaction are forwarded, which is how the deletes in
        ' UpdateInfo_DeleteInsert join its transaction.
        If con Is Nothing Then
            Return MyBase.ExecDelete(sql, prmList, DataVersion)
        Else
            Return MyBase.ExecDelete(con, trans, sql, prmList, DataVersion)
        End If
    End Function

End Class
