Imports Jalnorex.Ixvorio.Framework.UI

''' <summary>
''' 02-31's 表示 › 日別集計 and 表示 › 科目別連月集計 (017 frmZaiKcHibetsushukei, frmZaiKcKamokubetsuRengetsuShukei), opened
''' from the journal screen (財務2) with April chosen. Two April cash payments of the test's own, each keeping its 10% tax in
''' the voucher: 仕入高 22,000 (+2,200) on 4/12 and 支払手数料 20,000 (+2,000) on 4/15; removed at the end.
''' </summary>
<Collection("Database")>
Public Class M2KcShukeiFromJournalTests

    Private Const SerialNumber As Integer = 98871

    ''' <summary>
    ''' 111 typed and F9 on each screen: the daily table's 4/12 and 4/15 (貸方, 残高) and the monthly table's April (貸方, 当月残高)
    ''' and May (前月残高); F12 closes each and the journal screen is there again.
    ''' </summary>
    <Fact>
    Public Sub BothTablesShowTheCashPaymentsAndF12ReturnsToTheJournal()
        Dim shown As New List(Of String)()
        Dim back As New List(Of Boolean)()
        Dim job As New BMenuJob(Function(f) False)
        Try
            For Each v In {(SerialNumber, 12, 6, 22000, 2200), (SerialNumber + 1, 15, 7, 20000, 2000)}
                Db.Exec("INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoNumber, DenpyoDate, KariKamokuNaibuID, KariHojoNaibuID, KariKingaku, KariHasseigaku, KariKariUkeShohizei, KariKariBaraiShohizei, KariInputKbn, KariZeiritsuKbn, KariKazeiKbn, KariSeikyuKbn, " &
                     "KashiKamokuNaibuID, KashiHojoNaibuID, KashiKingaku, KashiHasseigaku, KashiKariUkeShohizei, KashiKariBaraiShohizei, KashiInputKbn, KashiZeiritsuKbn, KashiKazeiKbn, KashiSeikyuKbn, Kingaku, IsZeigakuOverWrite, IsZeigakuDenpyoOmit) " &
                     "VALUES ('0001', 1, @p0, 0, '0', 1, @p1, @p2, 0, @p3, @p3, 0, @p4, '1', '5', 40, '1', 1, 0, @p3, @p3, 0, 0, '0', '0', 0, '2', @p3, 0, 1)",
                     v.Item1, New Date(2026, 4, v.Item2), v.Item3, v.Item4, v.Item5)
            Next
            ClientSettings.Run(M2SwJournalScreensTests.JournalStyle, Sub() job.Run("mnuSwShiwakeInput", Sub(journal)
                J02SwJobTests.ChooseApril(journal)
                For Each screen In {("mnuKcHibetsushukeiItem", "shtHibetsushukei", {"4/12", "4/15"}, {2, 3}), ("mnuKcKamokubetsuRengetsuShukeiItem", "shtRengetsuShukei", {"4月", "5月"}, {1, 3, 4})}
                    Dim shukei As Form = M2SwJournalScreensTests.PressMenu(journal, screen.Item1)
                    If shukei Is Nothing Then Return
                    J02SwJobTests.Keyboard(shukei, "111~")
                    BMenuJob.Press(shukei, 9)
                    Dim sheet = DirectCast(shukei.Controls.Find(screen.Item2, True).Single(), JalnorexSheetEx)
                    For Each label As String In screen.Item3
                        Dim row As Integer = Enumerable.Range(0, sheet.MaxRows).FirstOrDefault(Function(r) CStr(sheet(0, r).Value) = label)
                        shown.Add(label & " " & String.Join(" ", screen.Item4.Select(Function(c) CStr(sheet(c, row).Value))))
                    Next
                    BMenuJob.Press(shukei, 12)
                    back.Add(shukei.IsDisposed AndAlso Not journal.IsDisposed AndAlso journal.Visible)
                Next
            End Sub))
        Finally
            Db.Exec("DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber IN (@p0, @p1)", SerialNumber, SerialNumber + 1)
        End Try
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors.Concat(job.Messages)))
        Assert.Equal({"4/12 24,200 △24,200", "4/15 22,000 △46,200", "4月 0 46,200 △46,200", "5月 △46,200  △46,200"}, shown)
        Assert.Equal({True, True}, back)
    End Sub

End Class
