Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess

''' <summary>
''' The year-batch transfer calculation of 038 (mnuGtNenIkkatsuFurikaeKeisan, frmZaiGtNenIkkatsuFurikaeKeisan):
''' F10 asks whether to calculate (Zai_Con_Under13NenIkkatsuFurikae); answered Yes, 031 runs the balance
''' procedure in its year-batch mode, the screen reports the end (Zai_Inf_ShoriEnd) and closes itself, and the
''' stored balances of the current year carry the journal's month (a June voucher 未成工事支出金 2,000 /
''' 買掛金 2,000, accounts the other tests leave alone: the month-3 debit of 未成工事支出金). The voucher is
''' deleted at the end, and so are the balance rows where there were none before the test. The menu offers the button
''' only when the client's direct-debit setting is "2" (089 frmZaiFwMenu.4.vb:488-499, a basic-information setting the
''' user switches in 003, no licence; the seed has "1"): the test sets it and puts it back.
''' </summary>
<Collection("Database")>
Public Class KGtNenIkkatsuFurikaeJobTests

    Private Const Serial As Integer = 8800992

    <Fact>
    Public Sub F10AnsweredYesCalculatesAndClosesTheScreen()
        Dim tables As String() = {"M_ZaiKamokuZandaka", "M_ZaiHojoZandaka", "M_ZaiBumonKamokuZandaka", "M_ZaiBumonHojoKamokuZandaka"}
        Dim empty As New List(Of String)()
        Dim kari As Object
        Dim closed As Boolean
        ' Each box F10 shows is answered Yes (or OK).
        Dim job As New BMenuJob(Function(f) False)
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            For Each table As String In tables
                Using cmd As New SqlCommand("SELECT COUNT(*) FROM " & table & " WHERE JimushoID = '0001' AND NaibuID = 1", con)
                    If CInt(cmd.ExecuteScalar()) = 0 Then empty.Add(table)
                End Using
            Next
            Dim transfer As Object()() = {New Object() {"M_ZaiBasicInfo", "DirectDebitKbn", "2"}}
            Dim directDebit As Object() = ClientSettings.Switch(transfer)
            Try
                Exec(con, "INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoDate, KariKamokuNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku) VALUES ('0001', 1, @p0, 0, '0', @p1, 8, 2000, 4, 2000, 2000)",
                     Serial, New Date(2026, 6, 12))
                job.Run("mnuGtNenIkkatsuFurikaeKeisan", Sub(screen)
                                                            BMenuJob.Press(screen, 10)
                                                            closed = screen.IsDisposed OrElse Not screen.Visible
                                                        End Sub)
                Using cmd As New SqlCommand("SELECT KarikataHasseiGaku3 FROM M_ZaiKamokuZandaka WHERE JimushoID = '0001' AND NaibuID = 1 AND KiKbn = '1' AND KamokuNaibuID = 8", con)
                    kari = cmd.ExecuteScalar()
                End Using
            Finally
                ClientSettings.Restore(transfer, directDebit)
                Exec(con, "DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber = @p0", Serial)
                For Each table As String In empty
                    Exec(con, "DELETE FROM " & table & " WHERE JimushoID = '0001' AND NaibuID = 1")
                Next
            End Try
        End Using
        Assert.Empty(job.Errors)
        Assert.Equal(2, job.Messages.Count)
        Assert.Contains("年一括振替を13月より前の月に計上します。", job.Messages(0))
        Assert.Contains("処理が終了しました。", job.Messages(1))
        Assert.True(closed)
        Assert.Equal(2000D, Convert.ToDecimal(kari))
    End Sub

    Private Shared Sub Exec(ByVal con As SqlConnection, ByVal sql As String, ParamArray values() As Object)
        Using cmd As New SqlCommand(sql, con)
            For i As Integer = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i.ToString(), values(i))
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub

End Class
