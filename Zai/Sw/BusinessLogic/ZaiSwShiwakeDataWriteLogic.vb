' Copies journal data from the temporary store into the main store inside one transaction on the
' "Pap05DB" connection. Both methods follow the same order: open the connection, begin a
' transaction, call the data access write, and optionally record a KianDateHaneiInsert master
' update on the same connection and transaction. They then commit. Any exception rolls back the
' write and the master update together and is rethrown, and the connection and transaction are
' disposed in Finally.
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Public Class ZaiSwShiwakeDataWriteLogic
    Inherits Framework.BusinessLogic.BusinessLogicBase

    ''' <summary>起案日付　処理区分（通常処理）</summary>
    Private Const ProcessKbnNormal As Integer = 0

    ''' <summary>
    ''' 仕訳データ反映処理
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキストデータ</param>
    ''' <param name="isMultiUserEnable">マルチユーザーによらず更新</param>
    ''' <returns>処理結果</returns>
    ''' <remarks></remarks>
    Public Function WriteKariDBToHonDB(ByVal userContext As Framework.Data.UserContextData, ByVal processKbn As Integer, ByVal isMultiUserEnable As Boolean, ByVal userID() As String) As Boolean
        ' The method returns True whenever it returns at all. Failures reach the caller as
        ' rethrown exceptions, not as False.
        Dim returnValue As Boolean = True          '処理結果
        Dim conn As SqlClient.SqlConnection = Nothing
        Dim trn As SqlClient.SqlTransaction = Nothing
        Dim dac As New DataAccess.ZaiSwShiwakeDataWriteLogicDac

        Try
            conn = Framework.DataAccess.Connection.Create("Pap05DB")
            conn.Open()
            ' The user IDs are passed to the data access as one comma-separated string. An empty
            ' array gives an empty string.
            trn = conn.BeginTransaction
            '起案日付反映
            Dim ds As DataSet = dac.ShiwakeWriteKariDBToHonDB(userContext, String.Join(",", userID), processKbn, conn, trn, 0)
            '起案日付反映チェック
            If isMultiUserEnable Then
                ' The master update runs only for processKbn 1, or for processKbn 2 when the first
                ' returned table has rows. ProcessKbnNormal (0) never triggers it, even when
                ' isMultiUserEnable is True.
                If processKbn = 1 OrElse (processKbn = 2 AndAlso ds IsNot Nothing AndAlso ds.Tables(0).Rows.Count <> 0) Then
                    Dim commonLogic As New ZaiFwCommonLogic
                    '資産_起案日付更新
                    commonLogic.SetMasterUpdate(userContext, ZaiFwConst.UpdateMaster.KianDateHaneiInsert, "", "", conn, trn)
                End If
            End If
            trn.Commit()
            returnValue = True
        Catch ex As Exception
            If trn IsNot Nothing Then
                ' The rollback undoes the write and the master update together, because both ran
                ' on trn.
                trn.Rollback()
            End If
            Throw
        Finally
            ' The transaction is disposed only inside the connection check. It is always assigned
            ' after the connection, so a non-null trn implies a non-null conn.
            If conn IsNot Nothing Then
                conn.Dispose()
                conn = Nothing
                If trn IsNot Nothing Then
                    trn.Dispose()
                    trn = Nothing
                End If
            End If
            dac = Nothing
        End Try
        Return returnValue
    End Function
    ''' <summary>
    ''' 仕訳データ反映処理
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキストデータ</param>
    ''' <param name="isMultiUserEnable">マルチユーザーによらず更新</param>
    ''' <returns>処理結果</returns>
    ''' <remarks></remarks>
    Public Function ShiwakeWriteKariDBToHonDB(ByVal userContext As Framework.Data.UserContextData, ByVal isMultiUserEnable As Boolean) As DataSet
        Dim returnValue As DataSet = Nothing          '処理結果
        Dim conn As SqlClient.SqlConnection = Nothing
        Dim trn As SqlClient.SqlTransaction = Nothing
        Dim dac As New DataAccess.ZaiSwShiwakeDataWriteLogicDac

        Try
            conn = Framework.DataAccess.Connection.Create("Pap05DB")
            conn.Open()
            trn = conn.BeginTransaction

            ' This variant always passes an empty user list and processKbn 0, and it returns the
            ' dataset from the write to the caller.
            returnValue = dac.ShiwakeWriteKariDBToHonDB(userContext, String.Empty, 0, conn, trn, 0)

            ' Unlike WriteKariDBToHonDB, only isMultiUserEnable decides whether the master update
            ' is recorded. The returned rows are not checked.
            If isMultiUserEnable Then
                Dim commonLogic As New ZaiFwCommonLogic
                '資産_起案日付更新
                commonLogic.SetMasterUpdate(userContext, ZaiFwConst.UpdateMaster.KianDateHaneiInsert, "", "", conn, trn)
            End If
            trn.Commit()
        Catch ex As Exception
            If trn IsNot Nothing Then
                trn.Rollback()
            End If
            Throw
        Finally
            If conn IsNot Nothing Then
                conn.Dispose()
                conn = Nothing
                If trn IsNot Nothing Then
                    trn.Dispose()
                    trn = Nothing
                End If
            End If
            dac = Nothing
        End Try
        Return returnValue
    End Function
End Class
