' Reads and rewrites the account and forecast exchange (科目・予想入替) data for the current client.
' SelectData loads four tables, each cast to its typed DataSet. WriteData replaces accounts and
' report-citation accounts in one transaction: it deletes rows, inserts the updated sets, commits,
' and then disposes the passed result object.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports System.Data
Imports System.Data.SqlClient

Public Class ZaiSpExchangeKamokuYosoResultDac
    Inherits ZaiDacBase
    ''' <summary>科目・予想入替結果を取得する</summary>
    Public Function SelectData(ByVal userContext As UserContextData) As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpExchangeKamokuYosoResultData
        Dim Result As New Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpExchangeKamokuYosoResultData

        Dim kanjokamokuDac As New ZaiKanjoKamokuDac
        Dim gokeikamokuDac As New ZaiGokeiKamokuDac
        Dim chohyoInyoKamokuDac As New ZaiChohyoInyoKamokuDac
        Dim yosoDac As New ZaiYosoDac

        Dim ds As DataSet

        ' Each query is keyed by the context client and passes SubSystemVersion as the data
        ' version. The CType casts require each DAC to return the typed DataSet named here.
        ds = kanjokamokuDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion)
        Result.ZaiKanjoKamoku = CType(ds, Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKanjoKamokuData)
        ds = gokeikamokuDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion)
        Result.ZaiGokeiKamoku = CType(ds, Jalnorex.Ixvorio.Zai.Fw.Data.ZaiGokeiKamokuData)
        ds = chohyoInyoKamokuDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion)
        Result.ZaiChohyoInyoKamoku = CType(ds, Jalnorex.Ixvorio.Zai.Fw.Data.ZaiChohyoInyoKamokuData)
        ds = yosoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion)
        Result.ZaiYoso = CType(ds, Jalnorex.Ixvorio.Zai.Fw.Data.ZaiYosoData)


        Return Result
    End Function

    ''' <summary>科目・予想入替結果を書き込む</summary>
    Public Sub WriteData(ByVal userContext As UserContextData, ByVal dataResult As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpExchangeKamokuYosoResultData)

        Try
            Using con As SqlConnection = Connection.Create("Pap05DB")

                Dim trans As SqlTransaction = Nothing

                Try
                    Dim jimushoID As String = userContext.JimushoID
                    Dim naibuID As Integer = userContext.Komonsaki.NaibuID
                    Dim userID As String = userContext.User.UserID
                    Dim dataVersion As Integer = userContext.SubSystemVersion

                    Dim kanjoKamoku As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKanjoKamokuData = dataResult.UpdateZaiKanjoKamoku
                    Dim chohyoInyoKamoku As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiChohyoInyoKamokuData = dataResult.UpdateZaiChohyoInyoKamoku

                    ' The keys are the KamokuNaibuID values of the update rows, as strings. Rows
                    ' with IDs 3 and 10 give {"3","10"}; with no rows, count is 0 and keys(-1)
                    ' declares an empty array.
                    Dim count As Integer = kanjoKamoku.M_ZaiKanjoKamoku.Count
                    Dim keys(count - 1) As String
                    Dim i As Integer
                    For i = 0 To count - 1
                        keys(i) = kanjoKamoku.M_ZaiKanjoKamoku(i).KamokuNaibuID.ToString
                    Next i

                    ' The keys are built before the connection opens, so a failure there never
                    ' starts a transaction.
                    con.Open()
                    trans = con.BeginTransaction()
                    Dim kanjoDac As New ZaiKanjoKamokuDac
                    Dim chohyoDac As New ZaiChohyoInyoKamokuDac

                    Dim fw2kanjoDac As New Zai.Fw2.DataAccess.ZaiFw2KanjoKamokuDac
                    ' Removes the existing rows for those same KamokuNaibuIDs so that the insert
                    ' below writes them anew.
                    fw2kanjoDac.DeleteInfo(jimushoID, naibuID, keys, con, trans, dataVersion)


                    kanjoDac.InsertInfo(kanjoKamoku, con, trans, dataVersion, userID)

                    Dim fw2chohyoDac As New Zai.Fw2.DataAccess.ZaiFw2ChohyoInyoKamokuDac
                    ' Report-citation rows to delete come from DeleteZaiChohyoInyoKamoku, a set
                    ' separate from the rows inserted next.
                    fw2chohyoDac.DeleteInfoFw2ChohyoInyoKamoku(jimushoID, naibuID, dataResult.DeleteZaiChohyoInyoKamoku, con, trans, dataVersion)

                    chohyoDac.InsertInfo(chohyoInyoKamoku, con, trans, dataVersion, userID)


                    trans.Commit()
                    ' dataResult is disposed only after a successful commit; on failure the caller
                    ' still holds it intact.
                    dataResult.Dispose()


                Catch x As Exception
                    ' trans is still Nothing if the failure came before BeginTransaction, so a
                    ' rollback is attempted only once a transaction exists.
                    If Not (trans Is Nothing) Then
                        trans.Rollback()
                    End If
                    Throw
                Finally
                    If Not (con Is Nothing) Then
                        con.Close()
                    End If

                End Try
            End Using
        Catch e As Exception
            ' Every failure is rethrown wrapped in Pap05DBException, with the original as the
            ' inner exception.
            Throw New Pap05DBException("データベースアクセス時に例外が発生しました", e)
        End Try
    End Sub

End Class
