' Reads and replaces the tax-rate settings and the custom tax-rate information of the current
' customer. Both replace methods open their own connection and transaction. They delete all
' existing rows for the office and customer internal ID, then insert the supplied dataset, so a
' failed insert also undoes the delete. Every failure reaches the caller as Pap05DBException.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sp.Data

Public Class ZaiSpZeiritsuSetteiResultDac
    Inherits ZaiDacBase

    Public Function GetZeiritsuSettei(ByVal userContext As UserContextData) As ZaiSpZeiritsuSetteiResultData
        Try
            Dim resultData As New ZaiSpZeiritsuSetteiResultData
            Dim ds As DataSet

            Dim zaiZeiritsuDac As New ZaiZeiritsuDac()
            ' The office ID and the customer's internal ID from the user context form the key,
            ' together with the subsystem version as data version.
            ds = zaiZeiritsuDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, dataVersion:=userContext.SubSystemVersion)

            ' The dataset is cast directly. A Nothing result stays Nothing, and a dataset of
            ' another type throws, which the Catch below wraps.
            resultData.ZaiSpZeiritsuSetteiDs = CType(ds, ZaiZeiritsuData)

            Return resultData
        Catch ex As Exception
            Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
        End Try
    End Function


    Public Sub DeleteInsertZeiritsuSettei(ByVal userContext As UserContextData, ByVal resultData As ZaiSpZeiritsuSetteiResultData)
        Dim con As SqlClient.SqlConnection
        Dim trans As SqlClient.SqlTransaction
        Try
            con = Connection.Create("Pap05DB")
            con.Open()
            ' The delete and the insert share this transaction, so readers never see the customer
            ' with no tax-rate rows after a commit.
            trans = con.BeginTransaction()
            Try

                Dim zaiZeiritsuDac As New ZaiZeiritsuDac()

                ' The delete must come first, because the insert adds the full set from the
                ' dataset rather than merging with existing rows.
                zaiZeiritsuDac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con, trans, dataVersion:=userContext.SubSystemVersion)
                zaiZeiritsuDac.InsertInfo(resultData.ZaiSpZeiritsuSetteiDs, con, trans, dataVersion:=userContext.SubSystemVersion, userID:=userContext.User.UserID)

                trans.Commit()
            Catch ex As Exception
                ' Rollback restores the deleted rows if the insert fails, and Throw keeps the
                ' original exception for the outer wrapper.
                trans.Rollback()
                Throw
            Finally
                If Not con Is Nothing Then
                    con.Close()
                End If
            End Try
        Catch ex As Exception
            ' This handler catches all exception types, including the one rethrown after rollback,
            ' and wraps each in Pap05DBException.
            Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
        Finally
            If Not con Is Nothing Then
                con.Dispose()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' 税率カスタム情報を削除後に登録する
    ''' </summary>
    ''' <param name="userContext">ユーザー権限</param>
    ''' <param name="ds">保存する情報</param>
    ''' <remarks></remarks>
    Public Sub DeleteInsertZeiritsuCustomInfo(ByVal userContext As UserContextData, _
                                              ByVal ds As ZaiZeiritsuCustomInfoData)
        Dim con As SqlClient.SqlConnection
        Dim trans As SqlClient.SqlTransaction
        Try
            con = Connection.Create("Pap05DB")
            con.Open()
            trans = con.BeginTransaction()
            Try

                Dim dac As New ZaiZeiritsuCustomInfoDac

                ' As with tax-rate settings, existing custom info for the office and customer
                ' internal ID is removed before the new set is inserted in the same transaction.
                dac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con, trans, dataVersion:=userContext.SubSystemVersion)
                dac.InsertInfo(ds, con, trans, dataVersion:=userContext.SubSystemVersion, userID:=userContext.User.UserID)

                trans.Commit()
            Catch ex As Exception
                trans.Rollback()
                Throw
            Finally
                If Not con Is Nothing Then
                    con.Close()
                End If
            End Try
        Catch ex As Exception
            ' Any failure, whether opening the connection or inside the rolled-back transaction,
            ' is reported as Pap05DBException, and the connection is disposed when it was created.
            Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
        Finally
            If Not con Is Nothing Then
                con.Dispose()
            End If
        End Try
    End Sub

End Class
