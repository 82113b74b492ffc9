' Runs the department ledger screen end to end against the Pap05DB database. The test switches
' department management on, adds its own department and a voucher, sets April as both months with
' PDF output and presses F9. It then removes its rows and restores the setting before checking the
' new report file. Exec binds its values by position as @p0, @p1 and so on.
Imports System.Data.SqlClient
Imports System.IO
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.UI

''' <summary>
''' The department ledger output of 060 (mnuBmMotochoOutput, frmZaiBmMotochoOutput, report 023 ZaiBmMotochoOutputEdit):
''' months 4-4 of the current period printed (PDF) give the test's department a page with its voucher (支払手数料 to
''' 現金) and amount. Department and voucher are the test's own and removed at the end.
''' </summary>
<Collection("Database")>
Public Class BBmMotochoOutputJobTests

    Private Const BumonNaibuID As Integer = 99481
    Private Const SerialNumber As Integer = 99481

    <Fact>
    Public Sub PrintsTheDepartmentsVoucherOfTheMonth()
        Dim dir As String = Path.Combine(Path.GetTempPath(), "ReportPrint")
        Directory.CreateDirectory(dir)
        ' The files already in the folder are listed first so that Except keeps only the report
        ' written by this run; an older report would otherwise make Assert.Single fail.
        Dim before = Directory.GetFiles(dir)
        Dim job As New BMenuJob(Function(f) False)
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            ' The department menu is offered only with the client's department management on (the user's own setting).
            Dim departments As Object()() = New Object()() {New Object() {"M_ZaiBasicInfo", "BumonKanriShiyoKbn", True}}
            ' The returned values are kept so that the Finally block can put the user's own
            ' setting back.
            Dim bumonKanri As Object() = ClientSettings.Switch(departments)
            Try
                Exec(con, "INSERT INTO M_CmmZaiKomonsakiBumonInfo (JimushoID, NaibuID, BumonNaibuID, BumonCode, BumonName, Furigana, KyotsuhiBumon, BumonLevel, JigyoKbn, HaifuGakuKbn, SortNumber) VALUES ('0001', 1, @p0, 'B48', N'B48部門', '', '0', '0', '0', '0', 1)", BumonNaibuID)
                Exec(con, "INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoDate, KariKamokuNaibuID, KariBumonNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku, Tekiyo) VALUES ('0001', 1, @p0, 0, '0', @p1, 7, @p2, 4567, 1, 4567, 4567, N'B48手数料')",
                     SerialNumber, New Date(2026, 4, 24), BumonNaibuID)
                job.Run("mnuBmMotochoOutput", Sub(screen)
                                                  ' Both months set to 4 limit the output to April,
                                                  ' the month of the voucher dated the 24th.
                                                  DirectCast(screen.Controls.Find("uclFromOutputMonth", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 4
                                                  DirectCast(screen.Controls.Find("uclToOutputMonth", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 4
                                                  DirectCast(screen.Controls.Find("optPdf", True).Single(), RadioButton).Checked = True
                                                  BMenuJob.Press(screen, 9)
                                              End Sub)
            Finally
                ' The cleanup runs even if the screen run throws, so the fixed keys are free for
                ' the next run.
                Exec(con, "DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber = @p0", SerialNumber)
                Exec(con, "DELETE FROM M_CmmZaiKomonsakiBumonInfo WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID = @p0", BumonNaibuID)
                ClientSettings.Restore(departments, bumonKanri)
            End Try
        End Using
        ' The assertions come after the cleanup, so a failing check leaves no test rows behind.
        Dim printed = Directory.GetFiles(dir, "ZaiBmMotochoOutputEdit-*").Except(before).ToArray()
        Assert.Empty(job.Errors)
        Dim text As String = File.ReadAllText(Assert.Single(printed))
        Assert.Contains("B48部門", text)
        ' The voucher's 4567 prints with a thousands separator.
        Assert.Contains("4,567", text)
    End Sub

    Private Shared Sub Exec(ByVal con As SqlConnection, ByVal sql As String, ParamArray values() As Object)
        Using cmd As New SqlCommand(sql, con)
            For i As Integer = 0 To values.Length - 1
                ' Each value's position gives its name: values(0) becomes @p0 and values(1)
                ' becomes @p1.
                cmd.Parameters.AddWithValue("@p" & i.ToString(), values(i))
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub

End Class
