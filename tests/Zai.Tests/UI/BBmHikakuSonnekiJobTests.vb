Imports Jalnorex.Ixvorio.Zai.Fw.UI

''' <summary>
''' The department two- and three-period income statements of 060 (mnuBmNikiHikakuSonnekiOutput,
''' frmZaiBmNikiHikakuSonnekiOutput; mnuBmSankiHikakuSonnekiOutput, frmZaiBmSankiHikakuSonnekiOutput), behind the Ver27
''' option licence (opened as the menu opens them once it is granted), with the client's department management on (its
''' user's own setting). April of the current year printed (PDF) shows the test's department with its April voucher
''' (支払手数料 to 現金) on the seeded line of 支払手数料 (report 1, section 3), the prior period at its year-end.
''' The department and voucher are removed at the end.
''' </summary>
<Collection("Database")>
Public Class BBmHikakuSonnekiJobTests

    Private Const BumonNaibuID As Integer = 99602
    Private Const SerialNumber As Integer = 99602

    <Theory>
    <InlineData("mnuBmNikiHikakuSonnekiOutput", "ZaiBmNikiHikakuSonnekiOutputEditControl", "RuikeiZenKingaku")>
    <InlineData("mnuBmSankiHikakuSonnekiOutput", "ZaiBmSankiHikakuSonnekiOutputEditControl", "ZenkiKingaku")>
    Public Sub PrintsTheDepartmentsVoucherOfTheMonth(menuID As String, report As String, priorYearEnd As String)
        Dim job As New BMenuJob(Function(f) False)
        Dim reports As String() = Nothing
        ClientSettings.Run({New Object() {"M_ZaiBasicInfo", "BumonKanriShiyoKbn", True}},
            Sub()
                Try
                    Db.Exec("INSERT INTO M_CmmZaiKomonsakiBumonInfo (JimushoID, NaibuID, BumonNaibuID, BumonCode, BumonName, Furigana, KyotsuhiBumon, BumonLevel, JigyoKbn, HaifuGakuKbn, SortNumber) VALUES ('0001', 1, @p0, 'B61', N'B61部門', '', '0', '0', '0', '0', 1)", BumonNaibuID)
                    Db.Exec("INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoDate, KariKamokuNaibuID, KariBumonNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku) VALUES ('0001', 1, @p0, 0, '0', @p1, 7, @p2, 6161, 1, 6161, 6161)",
                            SerialNumber, New Date(2026, 4, 20), BumonNaibuID)
                    reports = Printed.Reports(report, Sub() job.Run(menuID, Sub(screen)
                                                                               DirectCast(screen.Controls.Find("uclFromOutputMonth", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 4
                                                                               DirectCast(screen.Controls.Find("uclToOutputMonth", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 4
                                                                               DirectCast(screen.Controls.Find("optPdf", True).Single(), RadioButton).Checked = True
                                                                               BMenuJob.Press(screen, 9)
                                                                           End Sub, behindCheck:=True))
                Finally
                    Db.Exec("DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber = @p0", SerialNumber)
                    Db.Exec("DELETE FROM M_ZaiBumonKamokuZandaka WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID = @p0", BumonNaibuID)
                    Db.Exec("DELETE FROM M_CmmZaiKomonsakiBumonInfo WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID = @p0", BumonNaibuID)
                End Try
            End Sub)
        Assert.True(job.Errors.Count = 0, String.Join(vbLf, job.Errors) & vbLf & String.Join(" | ", job.Messages))
        Dim text As String = Assert.Single(reports)
        Assert.Contains("B61部門", text)
        Assert.Contains("支払手数料", text)
        Assert.Contains("6,161", text)
        ' The header's period: the month printed, in its fiscal year.
        Assert.Contains("txtKikan: 令和8年4月分　（令和8年4月1日～令和9年3月31日）　（単位：円）", text)
        ' The prior period at its year-end (the style's first choice), 0 before this year.
        Assert.Matches(New System.Text.RegularExpressions.Regex(" " & priorYearEnd & ": 0\r?$", System.Text.RegularExpressions.RegexOptions.Multiline), text)
    End Sub

End Class
