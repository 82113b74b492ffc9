Imports System.IO
Imports System.Text
Imports Jalnorex.Ixvorio.Zai.Fw.UI

''' <summary>
''' Two jobs of the management-analysis page behind option licences (opened as the menu opens them once the check has
''' passed): the management self-check (mnuKbKeieiJikoShindan, Ver27; the menu's mnuKbKeieiJikoShindan_Click) and the
''' data extraction for the management simulation (mnuKbMapKeiei3DataChushutsu, licenseInfo(4);
''' frmZaiKbMapKeiei3DataChushutsu).
''' </summary>
<Collection("Database")>
Public Class KKbOptionJobTests

    Private Const SerialNumber As Integer = 99273

    ''' <summary>
    ''' The self-check asks the service stand-in for its web-menu page (setting WebMenu.crd.EtcSideMenu.KeieiJikoShindanCRD)
    ''' and hands it to the system browser, which this machine lacks: the handler's own message tells that the page could
    ''' not be shown (an unreachable service shows the connection message instead).
    ''' </summary>
    <Fact>
    Public Sub KeieiJikoShindanHandsThePageToTheBrowser()
        Dim job As New BMenuJob(Function(f) False)
        job.Run("mnuKbKeieiJikoShindan", Sub(screen) Assert.Null(screen), behindCheck:=True)
        Dim lines As String() = job.Messages.Single().Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)
        Assert.EndsWith("ホームページの表示処理に失敗しました。", lines.First().Trim())
        Assert.Equal("Cannot find the specified file", lines.Last().Trim())
    End Sub

    ''' <summary>
    ''' The one-year file (the screen's defaults: one year month by month, closing entries included, balances by account)
    ''' up to May, typed by the user, written where the user typed: the cash line carries the test's April voucher (現金
    ''' 8,000 to 売上高) as its month-end balance from April on.
    ''' </summary>
    <Fact>
    Public Sub MapKeiei3DataChushutsuWritesTheAccountsBalances()
        Dim file As String = Path.Combine(Path.GetTempPath(), "KKbOptionJobTests-" & Guid.NewGuid().ToString("N") & ".csv")
        Dim job As New BMenuJob(Function(f) False)
        Try
            Db.Exec("INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoDate, KariKamokuNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku) VALUES ('0001', 1, @p0, 0, '0', @p1, 1, 8000, 5, 8000, 8000)",
                    SerialNumber, New Date(2026, 4, 20))
            job.Run("mnuKbMapKeiei3DataChushutsu", Sub(screen)
                                                       DirectCast(screen.Controls.Find("uclMonth", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 5
                                                       screen.Controls.Find("txtExportData", True).Single().Text = file
                                                       BMenuJob.Press(screen, 10)
                                                   End Sub, behindCheck:=True)
            Assert.True(job.Errors.Count = 0, String.Join(vbLf, job.Errors) & vbLf & String.Join(" | ", job.Messages))
            Assert.True(System.IO.File.Exists(file), String.Join(" | ", job.Messages))
            Dim cash As String = System.IO.File.ReadAllLines(file, Encoding.GetEncoding("Shift-JIS")).Single(Function(l) l.Contains(",111,"))
            Assert.Equal("111,""現金"",0,8000,8000", String.Join(",", cash.Split(","c).Skip(2).Take(5)))
        Finally
            Db.Exec("DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber = @p0", SerialNumber)
            If System.IO.File.Exists(file) Then System.IO.File.Delete(file)
        End Try
    End Sub

End Class
