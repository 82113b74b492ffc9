Imports Jalnorex.Ixvorio.Zai.Fw.UI

''' <summary>
''' The journal history output of 019 (mnuSpDenshiChoboHistoryOutput, frmZaiSpDenshiChoboHistoryOutput, report 071
''' ZaiSpDenshiChoboHistoryOutputEdit), behind its VerR04 option licence (opened as the menu opens it once the licence
''' is granted): April of the current year printed (PDF) lists the test's voucher with its two saves as the journal
''' screens note them in M_ZaiHistory (added, then its amount corrected; the correction noted, as some writers note
''' it, with its time only as its last update), each with its amount. Voucher and history are the test's own and
''' removed at the end.
''' </summary>
<Collection("Database")>
Public Class BSpDenshiChoboHistoryJobTests

    Private Const SerialNumber As Integer = 99231

    <Fact>
    Public Sub PrintsTheAddedAndCorrectedVoucherOfTheMonth()
        Dim job As New BMenuJob(Function(f) False)
        Dim history As String = "INSERT INTO M_ZaiHistory (JimushoID, NaibuID, SerialNumber, Renban, ActionKbn, UserID, TimeStampDate, LastUpdateTime, ActionKinoKbn, DeleteKbn, KessanKbn, DenpyoNumber, DenpyoDate, KariKamokuNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku, Tekiyo) " &
                                "VALUES ('0001', 1, @p0, @p1, @p2, 'zai01', @p3, @p6, '00', 0, '0', 23, @p4, 7, @p5, 1, @p5, @p5, N'履歴手数料')"
        Dim reports As String()
        Try
            Db.Exec("INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoNumber, DenpyoDate, KariKamokuNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku, Tekiyo) VALUES ('0001', 1, @p0, 0, '0', 23, @p1, 7, 2300, 1, 2300, 2300, N'履歴手数料')",
                    SerialNumber, New Date(2026, 4, 23))
            Db.Exec(history, SerialNumber, 1, "0", New Date(2026, 4, 23, 9, 0, 0), New Date(2026, 4, 23), 2200, New Date(2026, 4, 23, 9, 0, 0))
            ' The correction as the writers that copy history rows through a data set leave it: its time only as its last update.
            Db.Exec(history, SerialNumber, 2, "1", DBNull.Value, New Date(2026, 4, 23), 2300, New Date(2026, 6, 30, 9, 0, 0))
            reports = Printed.Reports("ZaiSpDenshiChoboHistoryOutputEdit",
                Sub() job.Run("mnuSpDenshiChoboHistoryOutput", Sub(screen)
                                                                   DirectCast(screen.Controls.Find("uclFromOutputMonth", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 4
                                                                   DirectCast(screen.Controls.Find("uclToOutputMonth", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 4
                                                                   DirectCast(screen.Controls.Find("optPdf", True).Single(), RadioButton).Checked = True
                                                                   BMenuJob.Press(screen, 9)
                                                               End Sub, behindCheck:=True))
        Finally
            Db.Exec("DELETE FROM M_ZaiHistory WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber = @p0", SerialNumber)
            Db.Exec("DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber = @p0", SerialNumber)
        End Try
        Assert.Empty(job.Errors)
        Dim text As String = Assert.Single(reports)
        Assert.Contains("追加", text)
        Assert.Contains("2,200", text)
        Assert.Contains("訂正", text)
        Assert.Contains("2,300", text)
    End Sub

    ''' <summary>
    ''' A voucher added and deleted, then another whose history begins with a correction: the second prints as a
    ''' correction, not as a restore of the first one's delete.
    ''' </summary>
    <Fact>
    Public Sub ACorrectionAfterAnotherVouchersDeleteIsNoRestore()
        Dim job As New BMenuJob(Function(f) False)
        Dim history As String = "INSERT INTO M_ZaiHistory (JimushoID, NaibuID, SerialNumber, Renban, ActionKbn, UserID, TimeStampDate, LastUpdateTime, ActionKinoKbn, DeleteKbn, KessanKbn, DenpyoNumber, DenpyoDate, KariKamokuNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku, Tekiyo) " &
                                "VALUES ('0001', 1, @p0, @p1, @p2, 'zai01', @p3, @p3, '00', @p4, '0', @p5, @p6, 7, 2300, 1, 2300, 2300, N'履歴手数料')"
        Dim reports As String()
        Try
            Db.Exec(history, SerialNumber + 1, 1, "0", New Date(2026, 4, 23, 9, 0, 0), 0, 24, New Date(2026, 4, 23))
            Db.Exec(history, SerialNumber + 1, 2, "2", New Date(2026, 4, 23, 10, 0, 0), 1, 24, New Date(2026, 4, 23))
            Db.Exec(history, SerialNumber + 2, 1, "1", New Date(2026, 4, 24, 9, 0, 0), 0, 25, New Date(2026, 4, 24))
            reports = Printed.Reports("ZaiSpDenshiChoboHistoryOutputEdit",
                Sub() job.Run("mnuSpDenshiChoboHistoryOutput", Sub(screen)
                                                                   DirectCast(screen.Controls.Find("uclFromOutputMonth", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 4
                                                                   DirectCast(screen.Controls.Find("uclToOutputMonth", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 4
                                                                   DirectCast(screen.Controls.Find("optPdf", True).Single(), RadioButton).Checked = True
                                                                   BMenuJob.Press(screen, 9)
                                                               End Sub, behindCheck:=True))
        Finally
            Db.Exec("DELETE FROM M_ZaiHistory WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber IN (@p0, @p1)", SerialNumber + 1, SerialNumber + 2)
        End Try
        Assert.Empty(job.Errors)
        Dim text As String = Assert.Single(reports)
        Assert.Contains("訂正", text)
        Assert.DoesNotContain("削除戻し", text)
    End Sub

End Class
