Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI

''' <summary>
''' Three department outputs of 060 on the department page (offered with the client's department management on, its
''' user's own setting): the income statement (05-51 mnuBmSonnekiOutput, report ZaiBmSonnekiOutputEditControl), the
''' monthly table (mnuBmRengetsuOutput, frmZaiBmRengetsuOutput, report ZaiBmRengetsuOutputEditControl) and the budget
''' control table (mnuBmYosanKanriOutput, frmZaiBmYosanKanriOutput, report ZaiBmYosanKanriOutputEditControl), and the
''' client's budget control table of page 07 (07-31 mnuKaYosanKanriOutput, report ZaiKaYosanKanriOutputEditControl).
''' April of the current year printed (PDF) shows the test's department (on the department outputs) and its April
''' voucher (支払手数料 to 現金; 07-31 in thousand yen, its style's unit). The income statement's range is chosen as the
''' departments under their parents (its first choice, the summary targets, holds none). 支払手数料 prints on its seeded
''' line of the income statement (report 1, section 3); a second voucher (材料仕入高 8,080 to 現金) on the cost report's line (section
''' 5): the budget tables print each part on its own page under its title, 損益計算書 and the style's 製造原価報告書. The test writes
''' the department and its vouchers, removed at the end.
''' </summary>
<Collection("Database")>
Public Class BBmRengetsuYosanKanriJobTests

    Private Const BumonNaibuID As Integer = 99601
    Private Const SerialNumber As Integer = 99601

    <Theory>
    <InlineData("mnuBmSonnekiOutput", "ZaiBmSonnekiOutputEditControl", "B60部門", "6,060", True, "txtKikan: 令和8年4月分　（令和8年4月1日～令和9年3月31日）")>
    <InlineData("mnuBmRengetsuOutput", "ZaiBmRengetsuOutputEditControl", "B60部門", "6,060", False, "txtKikan: 令和8年4月分　（令和8年4月1日～令和9年3月31日）　（単位：円）", "txtBumonName: B60 B60部門　")>
    <InlineData("mnuBmYosanKanriOutput", "ZaiBmYosanKanriOutputEditControl", "B60部門", "6,060", False, "txtKikan: 令和8年4月分　（令和8年4月1日～令和9年3月31日）　（単位：円）|Label lblTogetsuYosan: 当月予算(千円)", "txtBumonName: B60 B60部門　")>
    <InlineData("mnuKaYosanKanriOutput", "ZaiKaYosanKanriOutputEditControl", "支払手数料", "TogetsuHassei: 6", False, Nothing, "TextBox Title: ")>
    Public Sub PrintsTheDepartmentsVoucherOfTheMonth(menuID As String, report As String, shown As String, amount As String, byParents As Boolean, Optional header As String = Nothing, Optional title As String = Nothing)
        Dim job As New BMenuJob(Function(f) False)
        Dim reports As String() = Nothing
        ClientSettings.Run({New Object() {"M_ZaiBasicInfo", "BumonKanriShiyoKbn", True}},
            Sub()
                Try
                    Db.Exec("INSERT INTO M_CmmZaiKomonsakiBumonInfo (JimushoID, NaibuID, BumonNaibuID, BumonCode, BumonName, Furigana, KyotsuhiBumon, BumonLevel, JigyoKbn, HaifuGakuKbn, SortNumber) VALUES ('0001', 1, @p0, 'B60', N'B60部門', '', '0', '0', '0', '0', 1)", BumonNaibuID)
                    Db.Exec("INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoDate, KariKamokuNaibuID, KariBumonNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku) VALUES ('0001', 1, @p0, 0, '0', @p1, 7, @p2, 6060, 1, 6060, 6060)",
                            SerialNumber, New Date(2026, 4, 20), BumonNaibuID)
                    Db.Exec("INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoDate, KariKamokuNaibuID, KariBumonNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku) VALUES ('0001', 1, @p0, 0, '0', @p1, 25, @p2, 8080, 1, 8080, 8080)",
                            SerialNumber + 1, New Date(2026, 4, 21), BumonNaibuID)
                    reports = Printed.Reports(report, Sub() job.Run(menuID, Sub(screen)
                                                                               DirectCast(screen.Controls.Find("uclFromOutputMonth", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 4
                                                                               DirectCast(screen.Controls.Find("uclToOutputMonth", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 4
                                                                               ' The income statement's range chosen as the departments under their parents (親部門), not summary targets.
                                                                               If byParents Then DirectCast(screen.Controls.Find("optBumonHanniSelect1", True).Single(), RadioButton).Checked = True
                                                                               DirectCast(screen.Controls.Find("optPdf", True).Single(), RadioButton).Checked = True
                                                                               BMenuJob.Press(screen, 9)
                                                                           End Sub))
                Finally
                    Db.Exec("DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber IN (@p0, @p1)", SerialNumber, SerialNumber + 1)
                    Db.Exec("DELETE FROM M_ZaiBumonKamokuZandaka WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID = @p0", BumonNaibuID)
                    Db.Exec("DELETE FROM M_CmmZaiKomonsakiBumonInfo WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID = @p0", BumonNaibuID)
                End Try
            End Sub)
        Assert.Empty(job.Errors)
        Assert.True(reports.Length = 1, String.Join(" | ", job.Messages))
        Dim text As String = Assert.Single(reports)
        Assert.Contains(shown, text)
        Assert.Contains(amount, text)
        ' The header's period: the month printed, in its fiscal year; a table in yen says its budgets are in thousands (087 divides them alone).
        If header IsNot Nothing Then
            For Each part As String In header.Split("|"c)
                Assert.Contains(part, text)
            Next
        End If
        ' The budget tables: the income statement's page under 損益計算書, the cost report's under its title.
        If title IsNot Nothing Then
            Dim pages As String() = text.Split({"=== Page "}, StringSplitOptions.None)
            Assert.Contains(title & "損益計算書", pages.Single(Function(page) page.Contains("KamokuName: 支払手数料")))
            Assert.Contains(title & "製造原価報告書", pages.Single(Function(page) page.Contains("KamokuName: 材料仕入高")))
        End If
    End Sub

    ''' <summary>
    ''' 05-54 配賦額計算書 (mnuBmHaifugakuOutput): a common-cost department (961) that allocates to a department (962) as
    ''' 05-31/05-32 store them, 支払手数料 allocated by basis 1 (配賦率指定) at 100 % as 05-35 stores it (a fraction, 1), and an
    ''' April voucher of 20,000 on 961 typed on 02-31 and saved as the screen closes (no balance typed on 05-37: the save keeps
    ''' the department balances, which 05-54 looks for, from the vouchers). April typed, PDF chosen, F9 prints 支払手数料 with
    ''' 961's own 20,000 and the 20,000 allocated to 962, each at 100 %, and the profit totals (営業損益) at △20,000, the seeded output style's sign.
    ''' </summary>
    <Fact>
    Public Sub AllocationStatementPrintsTheCommonCostAndItsAllocation()
        Dim job As New BMenuJob(Function(f) False)
        Dim reports As String() = Nothing
        ClientSettings.Run({New Object() {"M_ZaiBasicInfo", "BumonKanriShiyoKbn", True}},
            Sub()
                Try
                    Db.Exec("INSERT INTO M_CmmZaiKomonsakiBumonInfo (JimushoID, NaibuID, BumonNaibuID, BumonCode, BumonName, Furigana, KyotsuhiBumon, BumonLevel, JigyoKbn, HaifuGakuKbn, SortNumber) VALUES ('0001', 1, 99611, '961', N'共通部門', '', '1', '0', '0', '0', 1)")
                    Db.Exec("INSERT INTO M_CmmZaiKomonsakiBumonInfo (JimushoID, NaibuID, BumonNaibuID, BumonCode, BumonName, Furigana, KyotsuhiBumon, BumonLevel, JigyoKbn, HaifuGakuKbn, SortNumber) VALUES ('0001', 1, 99612, '962', N'営業部門', '', '0', '0', '0', '0', 2)")
                    Db.Exec("INSERT INTO M_ZaiBumonHaifuShukei (JimushoID, NaibuID, BumonNaibuID, HaihusakiBumonNaibuID, BumonCode, KyotsuhiBumon) VALUES ('0001', 1, 99611, 99612, '961', '1')")
                    Db.Exec("INSERT INTO M_ZaiHaifuKijun (JimushoID, NaibuID, BumonNaibuID, KamokuNaibuID, HaifuKijunCode) VALUES ('0001', 1, 99611, 7, '1')")
                    Db.Exec("INSERT INTO M_ZaiBumonHaifuritsu (JimushoID, NaibuID, BumonNaibuID, KamokuNaibuID, HaihusakiBumonNaibuID, Haifuritsu) VALUES ('0001', 1, 99611, 7, 99612, 1)")
                    ' 02-31 on April: No. 96, 4/12, 支払手数料 on department 961 to 現金, 20,000; 確認 (F10), then 終了 (F12) saves it.
                    job.Run("mnuSwShiwakeInput", Sub(screen)
                                                     Dim selector = screen.Controls.Find("GetsujiSelector1", True).Single()
                                                     If Not CBool(selector.GetType().GetProperty("Button01SelectState").GetValue(selector)) Then J02SwJobTests.ClickMonth(screen.Controls.Find("Button1", True).Single())
                                                     J02SwJobTests.Keyboard(screen, "96~4~12~741~961~111~20000~")
                                                     BMenuJob.Press(screen, 10)
                                                     BMenuJob.Press(screen, 12)
                                                 End Sub)
                    reports = Printed.Reports("ZaiBmHaifugakuOutputEditControl", Sub() job.Run("mnuBmHaifugakuOutput", Sub(screen)
                                                        DirectCast(screen.Controls.Find("uclFromOutputMonth", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 4
                                                        DirectCast(screen.Controls.Find("uclToOutputMonth", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 4
                                                        DirectCast(screen.Controls.Find("optPdf", True).Single(), RadioButton).Checked = True
                                                        BMenuJob.Press(screen, 9)
                                                    End Sub))
                Finally
                    Db.Exec("DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND KariBumonNaibuID = 99611")
                    Db.Exec("DELETE FROM T_ZaiShiwakeDenpyoTemp WHERE JimushoID = '0001' AND NaibuID = 1 AND KariBumonNaibuID = 99611")
                    Db.Exec("DELETE FROM M_ZaiBumonKamokuZandaka WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID IN (99611, 99612)")
                    Db.Exec("DELETE FROM M_ZaiBumonHaifuHassei WHERE JimushoID = '0001' AND NaibuID = 1 AND KyotsuhiBumonNaibuID = 99611")
                    Db.Exec("DELETE FROM M_ZaiBumonHaifuritsu WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID = 99611")
                    Db.Exec("DELETE FROM M_ZaiHaifuKijun WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID = 99611")
                    Db.Exec("DELETE FROM M_ZaiBumonHaifuShukei WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID = 99611")
                    Db.Exec("DELETE FROM M_CmmZaiKomonsakiBumonInfo WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID IN (99611, 99612)")
                End Try
            End Sub)
        Assert.Empty(job.Errors)
        Assert.True(reports.Length = 1, String.Join(" | ", job.Messages))
        Dim text As String = reports(0)
        For Each shown As String In {"txtKikan: 令和8年4月分　（令和8年4月1日～令和9年3月31日）", "lblKingaku1: 共通部門", "lblKingaku2: 営業部門", "KamokuName: 支払手数料", "Kingaku1: 20,000", "Haifuritsu1: 100.00", "Kingaku2: 20,000", "Haifuritsu2: 100.00"}
            Assert.Contains(shown, text)
        Next
        ' the profit totals lowered by the cost (they rose by it while the seed gave the cost totals the sign P)
        Assert.Matches("KamokuName: 営業損益\r?\n(?:(?!.*KamokuName).*\r?\n)*?.*Kingaku2: △20,000", text)
    End Sub

    ''' <summary>
    ''' 05-51 部門別損益計算書 and 05-52 部門別予算管理表 with 配賦額設定 含む (the screens' first choice): a common-cost
    ''' department (971) that allocates 支払手数料 at 100 % to a department (972), as 05-32/05-35 store them, and an April
    ''' voucher of 20,000 on 971. April, PDF (05-51: the departments under their parents), F9: the receiving department's
    ''' 販売費及び一般管理費 holds the 20,000 allocated, printed under it as (内共通費配賦額), and its 営業損益 is lowered by it.
    ''' </summary>
    <Theory>
    <InlineData("mnuBmSonnekiOutput", "ZaiBmSonnekiOutputEditControl", True, "KamokuName: 販売費及び一般管理費\n(?:(?!.*KamokuName).*\n)*?.*RuikeiKingaku2: 20,000\n(?:.*\n)*?.*KamokuName: \(内共通費配賦額\)\n(?:(?!.*KamokuName).*\n)*?.*RuikeiKingaku2: 20,000\n(?:.*\n)*?.*KamokuName: 営業損益\n(?:(?!.*KamokuName).*\n)*?.*RuikeiKingaku2: △20,000\n")>
    <InlineData("mnuBmYosanKanriOutput", "ZaiBmYosanKanriOutputEditControl", False, "KamokuName: 販売費及び一般管理費\n(?:(?!.*KamokuName).*\n)*?.*TogetsuHassei: 20,000\n(?:.*\n)*?.*KamokuName: \(内共通費配賦額\)\n(?:(?!.*KamokuName).*\n)*?.*TogetsuHassei: 20,000\n(?:.*\n)*?.*KamokuName: 営業損益\n(?:(?!.*KamokuName).*\n)*?.*TogetsuHassei: △20,000\n")>
    Public Sub AllocationIncludedCountsInTheReceivingDepartmentsTotals(menuID As String, report As String, byParents As Boolean, shown As String)
        Dim job As New BMenuJob(Function(f) False)
        Dim reports As String() = Nothing
        ClientSettings.Run({New Object() {"M_ZaiBasicInfo", "BumonKanriShiyoKbn", True}},
            Sub()
                Try
                    Db.Exec("INSERT INTO M_CmmZaiKomonsakiBumonInfo (JimushoID, NaibuID, BumonNaibuID, BumonCode, BumonName, Furigana, KyotsuhiBumon, BumonLevel, JigyoKbn, HaifuGakuKbn, SortNumber) VALUES ('0001', 1, 99631, '971', N'共通部門', '', '1', '0', '0', '0', 1)")
                    Db.Exec("INSERT INTO M_CmmZaiKomonsakiBumonInfo (JimushoID, NaibuID, BumonNaibuID, BumonCode, BumonName, Furigana, KyotsuhiBumon, BumonLevel, JigyoKbn, HaifuGakuKbn, SortNumber) VALUES ('0001', 1, 99632, '972', N'受入部門', '', '0', '0', '0', '0', 2)")
                    Db.Exec("INSERT INTO M_ZaiBumonHaifuShukei (JimushoID, NaibuID, BumonNaibuID, HaihusakiBumonNaibuID, BumonCode, KyotsuhiBumon) VALUES ('0001', 1, 99631, 99632, '971', '1')")
                    Db.Exec("INSERT INTO M_ZaiHaifuKijun (JimushoID, NaibuID, BumonNaibuID, KamokuNaibuID, HaifuKijunCode) VALUES ('0001', 1, 99631, 7, '1')")
                    Db.Exec("INSERT INTO M_ZaiBumonHaifuritsu (JimushoID, NaibuID, BumonNaibuID, KamokuNaibuID, HaihusakiBumonNaibuID, Haifuritsu) VALUES ('0001', 1, 99631, 7, 99632, 1)")
                    Db.Exec("INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoDate, KariKamokuNaibuID, KariBumonNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku) VALUES ('0001', 1, 99631, 0, '0', @p0, 7, 99631, 20000, 1, 20000, 20000)", New Date(2026, 4, 12))
                    reports = Printed.Reports(report, Sub() job.Run(menuID, Sub(screen)
                                                                               DirectCast(screen.Controls.Find("uclFromOutputMonth", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 4
                                                                               DirectCast(screen.Controls.Find("uclToOutputMonth", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 4
                                                                               If byParents Then DirectCast(screen.Controls.Find("optBumonHanniSelect1", True).Single(), RadioButton).Checked = True
                                                                               DirectCast(screen.Controls.Find("optPdf", True).Single(), RadioButton).Checked = True
                                                                               BMenuJob.Press(screen, 9)
                                                                           End Sub))
                Finally
                    Db.Exec("DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber = 99631")
                    Db.Exec("DELETE FROM M_ZaiBumonHaifuritsu WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID = 99631")
                    Db.Exec("DELETE FROM M_ZaiHaifuKijun WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID = 99631")
                    Db.Exec("DELETE FROM M_ZaiBumonHaifuShukei WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID = 99631")
                    Db.Exec("DELETE FROM M_CmmZaiKomonsakiBumonInfo WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID IN (99631, 99632)")
                End Try
            End Sub)
        Assert.Empty(job.Errors)
        Assert.True(reports.Length = 1, String.Join(" | ", job.Messages))
        Assert.Matches(shown, reports(0).Replace(vbCrLf, vbLf))
    End Sub

    ''' <summary>
    ''' 05-51 部門別損益計算書 with its first choice, 任意集計: a summary department (880, kind 2) whose 設定 on 05-33
    ''' 任意集計先 takes two departments (881, 882, typed into the dialog and saved by its 確認), and April vouchers of
    ''' 支払手数料 on 881 (6,060) and 882 (3,030). April, PDF, F9: the page heads 880's column first with its members' sum,
    ''' 9,090, and the two departments' own columns after it, their ratios taken against 880's. Then 05-52 部門別予算管理表 with
    ''' April's budget for 支払手数料 of 100,000 on 881 (as 05-36 saves it; it takes none for 880), 任意集計 chosen: 880's page
    ''' prints its members' budget, 100 (thousand yen), beside their 9,090.
    ''' </summary>
    <Fact>
    Public Sub SummaryDepartmentsColumnSumsItsMembers()
        Dim job As New BMenuJob(Function(f)
                                    If Not f.Controls.Find("dgdBumonHaifuShukei", True).Any() Then Return False
                                    f.Controls.Find("dgdBumonHaifuShukei", True).Single().Focus()
                                    Application.DoEvents()
                                    J02SwJobTests.Keyboard(f, "881~882~")
                                    DirectCast(f.Controls.Find("btnBaseAffirmation", True).Single(), Button).PerformClick()
                                    Application.DoEvents()
                                    Return False
                                End Function)
        Dim reports As String() = Nothing
        Dim budget As String() = Nothing
        ClientSettings.Run({New Object() {"M_ZaiBasicInfo", "BumonKanriShiyoKbn", True}},
            Sub()
                Try
                    Db.Exec("INSERT INTO M_CmmZaiKomonsakiBumonInfo (JimushoID, NaibuID, BumonNaibuID, BumonCode, BumonName, Furigana, KyotsuhiBumon, BumonLevel, JigyoKbn, HaifuGakuKbn, SortNumber) VALUES ('0001', 1, 99641, '880', N'集計部門', '', '2', '1', '0', '0', 1)")
                    Db.Exec("INSERT INTO M_CmmZaiKomonsakiBumonInfo (JimushoID, NaibuID, BumonNaibuID, BumonCode, BumonName, Furigana, KyotsuhiBumon, BumonLevel, JigyoKbn, HaifuGakuKbn, SortNumber) VALUES ('0001', 1, 99642, '881', N'第一部門', '', '0', '0', '0', '0', 2)")
                    Db.Exec("INSERT INTO M_CmmZaiKomonsakiBumonInfo (JimushoID, NaibuID, BumonNaibuID, BumonCode, BumonName, Furigana, KyotsuhiBumon, BumonLevel, JigyoKbn, HaifuGakuKbn, SortNumber) VALUES ('0001', 1, 99643, '882', N'第二部門', '', '0', '0', '0', '0', 3)")
                    Db.Exec("INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoDate, KariKamokuNaibuID, KariBumonNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku) VALUES ('0001', 1, 99641, 0, '0', @p0, 7, 99642, 6060, 1, 6060, 6060)", New Date(2026, 4, 12))
                    Db.Exec("INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoDate, KariKamokuNaibuID, KariBumonNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku) VALUES ('0001', 1, 99642, 0, '0', @p0, 7, 99643, 3030, 1, 3030, 3030)", New Date(2026, 4, 13))
                    job.Run("mnuBmNinniShukeisakiInput", Sub(screen)
                                                             Dim sheet = DirectCast(screen.Controls.Find("dgdBumonInfo", True).Single(), JalnorexMultiRowSheetEx)
                                                             Dim view As DataGridView = sheet.Controls.OfType(Of DataGridView)().Single()
                                                             ' A click on 880's 設定 button cell opens the dialog answered above.
                                                             Dim button As Drawing.Rectangle = sheet.PositionToRectangle(New GrapeCity.Win.ElTabelle.MPosition(0, 3, 0))
                                                             Dim hit = view.HitTest(button.X + 2, button.Y + 2)
                                                             GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(view, {New DataGridViewCellEventArgs(hit.ColumnIndex, hit.RowIndex)})
                                                             Application.DoEvents()
                                                         End Sub)
                    reports = Printed.Reports("ZaiBmSonnekiOutputEditControl", Sub() job.Run("mnuBmSonnekiOutput", Sub(screen)
                                                        DirectCast(screen.Controls.Find("uclFromOutputMonth", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 4
                                                        DirectCast(screen.Controls.Find("uclToOutputMonth", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 4
                                                        DirectCast(screen.Controls.Find("optPdf", True).Single(), RadioButton).Checked = True
                                                        BMenuJob.Press(screen, 9)
                                                    End Sub))
                    Db.Exec("INSERT INTO M_ZaiBumonYosan (JimushoID, NaibuID, BumonNaibuID, KamokuNaibuID, KiKbn, YosanGaku1) VALUES ('0001', 1, 99642, 7, '1', 100000)")
                    budget = Printed.Reports("ZaiBmYosanKanriOutputEditControl", Sub() job.Run("mnuBmYosanKanriOutput", Sub(screen)
                                                        DirectCast(screen.Controls.Find("uclFromOutputMonth", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 4
                                                        DirectCast(screen.Controls.Find("uclToOutputMonth", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 4
                                                        DirectCast(screen.Controls.Find("optBumonHanniSelect1", True).Single(), RadioButton).Checked = True
                                                        DirectCast(screen.Controls.Find("optPdf", True).Single(), RadioButton).Checked = True
                                                        BMenuJob.Press(screen, 9)
                                                    End Sub))
                Finally
                    Db.Exec("DELETE FROM M_ZaiBumonYosan WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID = 99642")
                    Db.Exec("DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber IN (99641, 99642)")
                    Db.Exec("DELETE FROM M_ZaiBumonKamokuZandaka WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID IN (99641, 99642, 99643)")
                    Db.Exec("DELETE FROM M_ZaiBumonHaifuShukei WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID = 99641")
                    Db.Exec("DELETE FROM M_CmmZaiKomonsakiBumonInfo WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID IN (99641, 99642, 99643)")
                End Try
            End Sub)
        Assert.Empty(job.Errors)
        Assert.True(reports.Length = 1, String.Join(" | ", job.Messages))
        Dim text As String = reports(0)
        For Each shown As String In {"lblRuikeiKingaku1: 集計部門", "lblRuikeiKingaku2: 第一部門", "lblRuikeiKingaku3: 第二部門"}
            Assert.Contains(shown, text)
        Next
        ' The ratios taken against the summary department's sum (before: 第一部門 first at 100.0, 第二部門 at 50.0).
        Assert.Matches("KamokuName: 支払手数料\n.*RuikeiKingaku1: 9,090\n.*Koseihi1: 100.0\n.*RuikeiKingaku2: 6,060\n.*Koseihi2: 66.7\n.*RuikeiKingaku3: 3,030\n.*Koseihi3: 33.3\n", text.Replace(vbCrLf, vbLf))
        ' 880's budget is its members' (before: 0, its own, which 05-36 takes none of).
        Assert.Contains("txtBumonName: 880 集計部門", Assert.Single(budget))
        Assert.Matches("KamokuName: 支払手数料\n.*TogetsuHassei: 9,090\n.*TogetsuYosan: 100\n", budget(0).Replace(vbCrLf, vbLf))
    End Sub

    ''' <summary>
    ''' 05-55 業績評価表 (mnuBmGyosekiHyokaOutput): an aggregation department (G1, kind 2 as 05-33 stores it, level 1) that
    ''' sums a department (A2, as its 設定 links it) and April vouchers on A2 (its balances recalculated as saving a voucher
    ''' does): a sale of 50,000, a purchase of 10,000 and 支払手数料 6,060. April typed, the screen's first choice (the
    ''' aggregation departments), PDF chosen: F9 prints G1's page, G1's column first with the figures of A2 it sums, then A2's
    ''' (before, G1's column was left out, as the logic leaves a column without figures out), each voucher on its seeded line
    ''' (report 14, in thousands, the output style's unit: 売上高 50 at line 6, 仕入高 10 at 7, 支払手数料 6 at 13) and the
    ''' form's closing rows with their names: 売上原価 10 (11), 売上総利益 40 (12: line 6 less line 11), 販売費及び一般管理費 6 (50).
    ''' </summary>
    <Fact>
    Public Sub PerformanceTablePrintsTheAggregatedDepartmentsVoucher()
        Dim job As New BMenuJob(Function(f) False)
        Dim reports As String() = Nothing
        ClientSettings.Run({New Object() {"M_ZaiBasicInfo", "BumonKanriShiyoKbn", True}},
            Sub()
                Try
                    Db.Exec("INSERT INTO M_CmmZaiKomonsakiBumonInfo (JimushoID, NaibuID, BumonNaibuID, BumonCode, BumonName, Furigana, KyotsuhiBumon, BumonLevel, JigyoKbn, HaifuGakuKbn, SortNumber) VALUES ('0001', 1, 99621, 'G1', N'集計部門', '', '2', '1', '0', '0', 1)")
                    Db.Exec("INSERT INTO M_CmmZaiKomonsakiBumonInfo (JimushoID, NaibuID, BumonNaibuID, BumonCode, BumonName, Furigana, KyotsuhiBumon, BumonLevel, JigyoKbn, HaifuGakuKbn, SortNumber) VALUES ('0001', 1, 99622, 'A2', N'第二部門', '', '0', '0', '0', '0', 2)")
                    Db.Exec("INSERT INTO M_ZaiBumonHaifuShukei (JimushoID, NaibuID, BumonNaibuID, HaihusakiBumonNaibuID, BumonCode, KyotsuhiBumon) VALUES ('0001', 1, 99621, 99622, 'G1', '2')")
                    Db.Exec("INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoDate, KariKamokuNaibuID, KariBumonNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku) VALUES ('0001', 1, 99621, 0, '0', @p0, 7, 99622, 6060, 1, 6060, 6060)", New Date(2026, 4, 12))
                    Db.Exec("INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoDate, KariKamokuNaibuID, KariKingaku, KashiKamokuNaibuID, KashiBumonNaibuID, KashiKingaku, Kingaku) VALUES ('0001', 1, 99622, 0, '0', @p0, 1, 50000, 5, 99622, 50000, 50000)", New Date(2026, 4, 13))
                    Db.Exec("INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoDate, KariKamokuNaibuID, KariBumonNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku) VALUES ('0001', 1, 99623, 0, '0', @p0, 6, 99622, 10000, 1, 10000, 10000)", New Date(2026, 4, 14))
                    Dim user As New Jalnorex.Ixvorio.Framework.Data.UserContextData() With {.JimushoID = "0001", .SubSystemID = "Zai"}
                    user.User.UserID = "zai01"
                    user.Komonsaki.NaibuID = 1
                    Call New Jalnorex.Ixvorio.Zai.Fw2.DataAccess.ZaiFw2ZandakaCalcLogicDac().ZandakaCalc(user, 1, 13, 0, 0, 1, 0)
                    reports = Printed.Reports("ZaiBmGyosekiHyokaOutputEditControl", Sub() job.Run("mnuBmGyosekiHyokaOutput", Sub(screen)
                                                        DirectCast(screen.Controls.Find("uclFromOutputMonth", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 4
                                                        DirectCast(screen.Controls.Find("uclToOutputMonth", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 4
                                                        DirectCast(screen.Controls.Find("optPdf", True).Single(), RadioButton).Checked = True
                                                        BMenuJob.Press(screen, 9)
                                                    End Sub))
                Finally
                    Db.Exec("DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber IN (99621, 99622, 99623)")
                    Db.Exec("DELETE FROM M_ZaiBumonKamokuZandaka WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID IN (99621, 99622)")
                    Db.Exec("DELETE FROM M_ZaiBumonHaifuShukei WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID = 99621")
                    Db.Exec("DELETE FROM M_CmmZaiKomonsakiBumonInfo WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID IN (99621, 99622)")
                End Try
            End Sub)
        Assert.Empty(job.Errors)
        Assert.True(reports.Length = 1, String.Join(" | ", job.Messages))
        Dim text As String = reports(0)
        Assert.Contains("BumonName(1): 集計部門", text)
        Assert.Contains("BumonName(2): 第二部門", text)
        ' In thousand yen, the output style's unit.
        For Each line As String() In {({"6", "売上高", "50"}), ({"7", "仕入高", "10"}), ({"13", "支払手数料", "6"})}
            Assert.Contains("KamokuName(" & line(0) & "): " & line(1), text)
            Assert.Matches("TogetsuKingaku1\(" & line(0) & "\): +" & line(2) & "\s", text)
        Next
        For Each total As String() In {({"11", "売上原価", "10"}), ({"12", "売上総利益", "40"}), ({"50", "販売費及び一般管理費", "6"})}
            Assert.Contains("Label Midashi(" & total(0) & "): " & total(1), text)
            Assert.Matches("TogetsuKingaku1\(" & total(0) & "\): +" & total(2) & "\s", text)
        Next
    End Sub

    ''' <summary>
    ''' 05-52 部門別連続損益計算書 (mnuBmRengetsuOutput) for April, a department with an April voucher of 支払手数料 (6,060), its
    ''' line's sign set to minus (SeifuKbn M, as a user sets a report line's sign): the line prints April's amount and the total
    ''' with the sign and leaves the months after April blank, as the other lines do (before, the sign flip turned them into 0).
    ''' </summary>
    <Fact>
    Public Sub MonthlyTableLeavesTheLaterMonthsOfAMinusLineBlank()
        Dim job As New BMenuJob(Function(f) False)
        Dim reports As String() = Nothing
        ClientSettings.Run({New Object() {"M_ZaiBasicInfo", "BumonKanriShiyoKbn", True}},
            Sub()
                Try
                    Db.Exec("UPDATE M_ZaiChohyoOrder SET SeifuKbn = 'M' WHERE JimushoID = '0001' AND NaibuID = 1 AND ChohyoNumber = 1 AND HyoKbn = 3 AND Renban = 741")
                    Db.Exec("INSERT INTO M_CmmZaiKomonsakiBumonInfo (JimushoID, NaibuID, BumonNaibuID, BumonCode, BumonName, Furigana, KyotsuhiBumon, BumonLevel, JigyoKbn, HaifuGakuKbn, SortNumber) VALUES ('0001', 1, @p0, 'B60', N'B60部門', '', '0', '0', '0', '0', 1)", BumonNaibuID)
                    Db.Exec("INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoDate, KariKamokuNaibuID, KariBumonNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku) VALUES ('0001', 1, @p0, 0, '0', @p1, 7, @p2, 6060, 1, 6060, 6060)",
                            SerialNumber, New Date(2026, 4, 20), BumonNaibuID)
                    reports = Printed.Reports("ZaiBmRengetsuOutputEditControl", Sub() job.Run("mnuBmRengetsuOutput", Sub(screen)
                                                        DirectCast(screen.Controls.Find("uclFromOutputMonth", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 4
                                                        DirectCast(screen.Controls.Find("uclToOutputMonth", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 4
                                                        DirectCast(screen.Controls.Find("optPdf", True).Single(), RadioButton).Checked = True
                                                        BMenuJob.Press(screen, 9)
                                                    End Sub))
                Finally
                    Db.Exec("DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber = @p0", SerialNumber)
                    Db.Exec("DELETE FROM M_ZaiBumonKamokuZandaka WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID = @p0", BumonNaibuID)
                    Db.Exec("DELETE FROM M_CmmZaiKomonsakiBumonInfo WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID = @p0", BumonNaibuID)
                    Db.Exec("UPDATE M_ZaiChohyoOrder SET SeifuKbn = 'P' WHERE JimushoID = '0001' AND NaibuID = 1 AND ChohyoNumber = 1 AND HyoKbn = 3 AND Renban = 741")
                End Try
            End Sub)
        Assert.Empty(job.Errors)
        Assert.True(reports.Length = 1, String.Join(" | ", job.Messages))
        Assert.Matches("KamokuName: 支払手数料\n.*Kingaku1: △6,060\n.*Kingaku2: \n(?:.*\n){9}.*Kingaku12: \n.*RuikeiKingaku: △6,060\n", reports(0).Replace(vbCrLf, vbLf))
    End Sub

End Class
