' Loads and saves the per-report settings of the signed-in office's current client. SelectData
' collects the report's table kinds, line order and quoted accounts, plus the client's accounts,
' total accounts and basic information. SetData applies the caller's delete and insert sets of
' quoted accounts in one transaction on a new Pap05DB connection. Failures in either method come
' back as Pap05DBException.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sp.Data

''' <summary>
''' 帳票別設定のデータアクセスクラス
''' </summary>
Public Class ZaiSpChohyobetsuSetteiResultDac
    Inherits ZaiDacBase

    ''' <summary>
    ''' 帳票別設定データ取得: the sections, lines and quoted accounts of one report for the
    ''' client, with the client's accounts, total accounts and basic information.
    ''' </summary>
    Public Function SelectData(ByVal userContext As UserContextData, ByVal chohyoNumber As Integer) As ZaiSpChohyobetsuSetteiResultData
        Dim result As New ZaiSpChohyobetsuSetteiResultData
        Dim jimushoID As String = userContext.JimushoID
        ' The client ID comes from userContext.Komonsaki. These values are read outside the Try,
        ' so a Nothing context or client raises NullReferenceException without the wrapping.
        Dim naibuID As Integer = userContext.Komonsaki.NaibuID
        Dim version As Integer = userContext.SubSystemVersion

        Try
            ' Table kinds are keyed by office and report only; every other read adds the client.
            ' The account, total and basic-information reads ignore the report number.
            result.ZaiChohyoHyoKbn = DirectCast(New ZaiFw2ChohyoHyoKbnDac().SelectInfoFw2ByJimushoIDChohyoNumber(jimushoID, chohyoNumber, Nothing, Nothing, version), ZaiChohyoHyoKbnData)
            result.ZaiChohyoOrder = DirectCast(New ZaiFw2ChohyoOrderDac().SelectInfoFw2ByJimushoIDNaibuIDChohyoNumber(jimushoID, naibuID, chohyoNumber, Nothing, Nothing, version), ZaiChohyoOrderData)
            result.ZaiChohyoInyoKamoku = DirectCast(New ZaiFw2ChohyoInyoKamokuDac().SelectInfoFw2ByJimushoIDNaibuIDChohyoNumber(jimushoID, naibuID, chohyoNumber, Nothing, Nothing, version), ZaiChohyoInyoKamokuData)
            ' These three reads use the plain DACs, not the Fw2 ones. They still get no connection
            ' or transaction, and each must return the exact typed DataSet for DirectCast.
            result.ZaiKanjoKamoku = DirectCast(New ZaiKanjoKamokuDac().SelectInfo(jimushoID, naibuID, Nothing, Nothing, version), ZaiKanjoKamokuData)
            result.ZaiGokeiKamoku = DirectCast(New ZaiGokeiKamokuDac().SelectInfo(jimushoID, naibuID, Nothing, Nothing, version), ZaiGokeiKamokuData)
            result.ZaiBasicInfo = DirectCast(New ZaiBasicInfoDac().SelectInfo(jimushoID, naibuID, Nothing, Nothing, version), ZaiBasicInfoData)
        Catch ex As Exception
            Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
        End Try

        Return result
    End Function

    ''' <summary>
    ''' 帳票別設定データ登録: in one transaction, deletes the quoted accounts of
    ''' DeleteZaiChohyoInyoKamoku and inserts those of InsertZaiChohyoInyoKamoku.
    ''' </summary>
    Public Sub SetData(ByVal userContext As UserContextData, ByVal resultData As ZaiSpChohyobetsuSetteiResultData)
        Dim con As System.Data.SqlClient.SqlConnection = Nothing
        Dim tran As System.Data.SqlClient.SqlTransaction = Nothing

        Try
            con = Connection.Create("Pap05DB")
            con.Open()
            tran = con.BeginTransaction()

            Try
                ' The delete is scoped by the office and client IDs from userContext. It runs
                ' before the insert in the same transaction, and a Nothing or empty set skips its
                ' step.
                If resultData.DeleteZaiChohyoInyoKamoku IsNot Nothing AndAlso resultData.DeleteZaiChohyoInyoKamoku.M_ZaiChohyoInyoKamoku.Count > 0 Then
                    Dim deleteDac As New ZaiFw2ChohyoInyoKamokuDac
                    deleteDac.DeleteInfoFw2ChohyoInyoKamoku(userContext.JimushoID, userContext.Komonsaki.NaibuID, resultData.DeleteZaiChohyoInyoKamoku, con, tran, userContext.SubSystemVersion)
                End If

                If resultData.InsertZaiChohyoInyoKamoku IsNot Nothing AndAlso resultData.InsertZaiChohyoInyoKamoku.M_ZaiChohyoInyoKamoku.Count > 0 Then
                    Dim insertDac As New ZaiChohyoInyoKamokuDac
                    ' The insert records userContext.User.UserID, which is read only when there
                    ' are rows to insert.
                    insertDac.InsertInfo(resultData.InsertZaiChohyoInyoKamoku, con, tran, userContext.SubSystemVersion, userContext.User.UserID)
                End If

                tran.Commit()
            Catch ex As Exception
                ' If the insert fails, the rollback undoes the delete too. The outer Catch wraps
                ' the rethrown exception, and the connection is closed before the outer Finally
                ' disposes it.
                tran.Rollback()
                Throw
            Finally
                con.Close()
            End Try
        Catch ex As Exception
            Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
        Finally
            If tran IsNot Nothing Then
                tran.Dispose()
            End If
            If con IsNot Nothing Then
                con.Dispose()
            End If
        End Try
    End Sub

End Class
