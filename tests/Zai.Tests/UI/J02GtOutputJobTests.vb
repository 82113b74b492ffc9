Imports System.Data.SqlClient
Imports System.IO
Imports System.Text.RegularExpressions
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.UI

''' <summary>
''' The month-end outputs of page 02 (仕訳入力・月次処理), each pressed on its own menu button with the months typed and
''' PDF chosen, printed with F9: an April voucher of the test's own (普通預金 110,000 to 売上高, its 11,000 tax kept in
''' the voucher) shows in the printed report. The voucher is removed at the end.
''' </summary>
<Collection("Database")>
Public Class J02GtOutputJobTests

    Private Const SerialNumber As Integer = 99021

    ''' <summary>Presses the job's button, types April to April, chooses PDF and presses F9; the printed report's text.</summary>
    Friend Shared Function Print(menuID As String, reportClass As String, Optional months As String = "uclFromMonth uclToMonth", Optional more As Action(Of Form) = Nothing, Optional answer As Func(Of Form, Boolean) = Nothing) As (Errors As List(Of String), Messages As List(Of String), Text As String)
        Dim dir As String = Path.Combine(Path.GetTempPath(), "ReportPrint")
        Directory.CreateDirectory(dir)
        Dim before = Directory.GetFiles(dir)
        Dim job As New BMenuJob(If(answer, Function(f) False))
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            Try
                InsertVoucher(con)
                job.Run(menuID, Sub(screen)
                                    For Each month As String In months.Split(" "c)
                                        DirectCast(screen.Controls.Find(month, True).Single(), ZaiFwTsukiAppointTextEditor).Value = 4
                                    Next
                                    DirectCast(screen.Controls.Find("optPdf", True).Single(), RadioButton).Checked = True
                                    If more IsNot Nothing Then more(screen)
                                    BMenuJob.Press(screen, 9)
                                End Sub)
            Finally
                DeleteVoucher(con)
            End Try
        End Using
        Dim printed = Directory.GetFiles(dir, reportClass & "-*").Except(before).ToArray()
        Return (job.Errors, job.Messages, If(printed.Length = 1, File.ReadAllText(printed(0)), Nothing))
    End Function

    <Fact>
    Public Sub JournalDayBookPrintsTheVoucher()
        Dim result = Print("mnuGtShiwakeNikkichoOutput", "ZaiGtShiwakeNikkichoOutputEdit")
        Assert.True(result.Errors.Count = 0, String.Join(Environment.NewLine, result.Errors))
        Assert.NotNull(result.Text)
        Assert.Contains("J02売上", result.Text)
        Assert.Contains("110,000", result.Text)
        ' The tax the voucher keeps out stands on a line of its own, and the total holds it (121,000 as the ledger).
        Assert.Matches(New Regex("KashiKanjoKamokuName4\(\d+\): 仮受消費税"), result.Text)
        Assert.Matches(New Regex("Kingaku\(\d+\): +121,000"), result.Text)
    End Sub

    ''' <summary>02-51: CSV chosen and then プレビュー again: the one-page and several-page layouts can be chosen again.</summary>
    <Fact>
    Public Sub JournalDayBookLayoutsComeBackWhenCsvIsLeft()
        Dim onePage As Boolean, pages As Boolean
        Dim job As New BMenuJob(Function(f) False)
        job.Run("mnuGtShiwakeNikkichoOutput", Sub(screen)
                                                  DirectCast(screen.Controls.Find("optCSV", True).Single(), RadioButton).Checked = True
                                                  DirectCast(screen.Controls.Find("optPreview", True).Single(), RadioButton).Checked = True
                                                  onePage = screen.Controls.Find("optSinglePage", True).Single().Enabled
                                                  pages = screen.Controls.Find("optMultiPage", True).Single().Enabled
                                              End Sub)
        Assert.Empty(job.Errors)
        Assert.True(onePage AndAlso pages)
    End Sub

    ''' <summary>02-51 with April's cash vouchers, 支払手数料 20,000 paid from 現金 and 現金 5,000 from 売上高: 入金合計 5,000 and
    ''' 出金合計 20,000, the cash account's debit and credit sums.</summary>
    <Fact>
    Public Sub JournalDayBookTotalsTheCashReceivedAndPaid()
        Dim result As (Errors As List(Of String), Messages As List(Of String), Text As String)
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            Try
                For Each voucher In {(SerialNumber + 7, 7, 1, 20000), (SerialNumber + 8, 1, 5, 5000)}
                    Exec(con, "INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoNumber, DenpyoDate, KariKamokuNaibuID, KariHojoNaibuID, KariKingaku, KariHasseigaku, KariKariUkeShohizei, KariKariBaraiShohizei, KariInputKbn, KariZeiritsuKbn, KariKazeiKbn, KariSeikyuKbn, " &
                              "KashiKamokuNaibuID, KashiHojoNaibuID, KashiKingaku, KashiHasseigaku, KashiKariUkeShohizei, KashiKariBaraiShohizei, KashiInputKbn, KashiZeiritsuKbn, KashiKazeiKbn, KashiSeikyuKbn, Kingaku, Tekiyo, IsZeigakuOverWrite, IsZeigakuDenpyoOmit) " &
                              "VALUES ('0001', 1, @p0, 0, '0', 907, @p1, @p2, 0, @p4, @p4, 0, 0, '0', '0', 0, '2', @p3, 0, @p4, @p4, 0, 0, '0', '0', 0, '2', @p4, N'J02現金', 0, 1)",
                         voucher.Item1, New Date(2026, 4, 12), voucher.Item2, voucher.Item3, voucher.Item4)
                Next
                result = Print("mnuGtShiwakeNikkichoOutput", "ZaiGtShiwakeNikkichoOutputEdit")
            Finally
                Exec(con, "DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber IN (@p0, @p1)", SerialNumber + 7, SerialNumber + 8)
            End Try
        End Using
        Assert.True(result.Text IsNot Nothing, String.Join(" | ", result.Errors.Concat(result.Messages)))
        Assert.Matches(New Regex("入金合計\r?\n.*Kingaku\(\d+\): +5,000\r?\n"), result.Text)
        Assert.Matches(New Regex("出金合計\r?\n.*Kingaku\(\d+\): +20,000\r?\n"), result.Text)
    End Sub

    ''' <summary>02-57 出納帳 with 範囲指定 131 to 131 (typed, Enter through the boxes: an empty 至 takes the 自): 普通預金's 預金出納帳 with the voucher.</summary>
    <Fact>
    Public Sub CashBookPrintsTheVoucher()
        Dim result = Print("mnuGtSuitochoOutput", "ZaiGtSuitochoOutputEdit", "uclFromOutputMonth uclToOutputMonth",
                           Sub(screen)
                               DirectCast(screen.Controls.Find("optOutputKamoku1", True).Single(), RadioButton).Checked = True
                               screen.Controls.Find("uclKamokuCodeShiteiFrom", True).Single().Controls.Find("txtKamokuCode", True).OfType(Of Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor)().Single().Focus()
                               Application.DoEvents()
                               J02SwJobTests.Keyboard(screen, "131~~~")
                           End Sub)
        Assert.True(result.Errors.Count = 0 AndAlso result.Messages.Count = 0, String.Join(Environment.NewLine, result.Errors.Concat(result.Messages)))
        Assert.NotNull(result.Text)
        Assert.Contains("Title: 預金出納帳", result.Text)
        Assert.Contains("KanjoKamokuCode: 131", result.Text)
        Assert.Contains("J02売上", result.Text)
        Assert.Contains("121,000", result.Text)
    End Sub

    <Fact>
    Public Sub LedgerPrintsTheCreditAccountsBalance()
        Dim result = Print("mnuGtMotochoOutput", "ZaiGtMotochoOutputEdit", "uclFromOutputMonth uclToOutputMonth")
        Assert.True(result.Errors.Count = 0, String.Join(Environment.NewLine, result.Errors))
        Assert.NotNull(result.Text)
        Assert.Contains("J02売上", result.Text)
        ' As the trial balance: the voucher's tax a line on 仮受消費税's page, and 普通預金's line the tax included.
        Assert.Matches(New Regex("KanjoKamokuCode: 341\r?\n(?:(?!===).*\r?\n)*?.*KashiKingaku\(\d+\):\s+11,000"), result.Text)
        Assert.Matches(New Regex("KanjoKamokuCode: 131\r?\n(?:(?!===).*\r?\n)*?.*KariKingaku\(\d+\):\s+121,000"), result.Text)
    End Sub

    ''' <summary>
    ''' 02-52, April to July, CSV (written where the save dialog is told): 普通預金's July line (給料手当 25,000 paid on 7/25)
    ''' goes on from April's 121,000 to 96,000, and the sale's line on 売上高 (税抜, 10%) gives its rate 10.0%.
    ''' </summary>
    <Fact>
    Public Sub LedgerCsvGoesOnFromTheMonthBeforeAndGivesTheRate()
        Dim csv As String = Path.Combine(Path.GetTempPath(), "J02Motocho" & Guid.NewGuid().ToString("N") & ".csv")
        Dim result As (Errors As List(Of String), Messages As List(Of String), Text As String)
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            Exec(con, "INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoNumber, DenpyoDate, KariKamokuNaibuID, KariHojoNaibuID, KariKingaku, KariHasseigaku, KariKariUkeShohizei, KariKariBaraiShohizei, KariInputKbn, KariZeiritsuKbn, KariKazeiKbn, KariSeikyuKbn, " &
                      "KashiKamokuNaibuID, KashiHojoNaibuID, KashiKingaku, KashiHasseigaku, KashiKariUkeShohizei, KashiKariBaraiShohizei, KashiInputKbn, KashiZeiritsuKbn, KashiKazeiKbn, KashiSeikyuKbn, Kingaku, Tekiyo, IsZeigakuOverWrite, IsZeigakuDenpyoOmit) " &
                      "VALUES ('0001', 1, @p0, 0, '0', 906, @p1, 37, 0, 25000, 25000, 0, 0, '0', '0', 0, '2', 2, 0, 25000, 25000, 0, 0, '0', '0', 0, '2', 25000, N'J02給料', 0, 1)",
                 SerialNumber + 6, New Date(2026, 7, 25))
        End Using
        Try
            result = Print("mnuGtMotochoOutput", "ZaiGtMotochoOutputEdit", "uclFromOutputMonth uclToOutputMonth",
                           Sub(screen)
                               DirectCast(screen.Controls.Find("uclToOutputMonth", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 7
                               DirectCast(screen.Controls.Find("optCSV", True).Single(), RadioButton).Checked = True
                           End Sub,
                           Function(f)
                               If Not FtScreen.IsFileDialog(f) Then Return False
                               FtScreen.All(f).OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = csv
                               FtScreen.All(f).OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = "Save").PerformClick()
                               Return True
                           End Function)
        Finally
            Using con As SqlConnection = Connection.Create("Pap05DB")
                con.Open()
                Exec(con, "DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber = @p0", SerialNumber + 6)
            End Using
        End Try
        Assert.True(result.Errors.Count = 0, String.Join(Environment.NewLine, result.Errors))
        Assert.True(File.Exists(csv), String.Join(" | ", result.Messages))
        Dim rows As String()() = File.ReadAllLines(csv, System.Text.Encoding.GetEncoding("shift_jis")).Select(Function(l) l.Split(","c)).ToArray()
        File.Delete(csv)
        Dim rate As Integer = Array.IndexOf(rows(0), "自税率"), balance As Integer = Array.IndexOf(rows(0), "残高"), day As Integer = Array.IndexOf(rows(0), "西暦年月日")
        Assert.Equal("96000", rows.Single(Function(r) r(0) = "131" AndAlso r(day) = "2026/07/25")(balance))
        Assert.Equal("10.0%", rows.Single(Function(r) r(0) = "511" AndAlso r(day) = "2026/04/10")(rate))
    End Sub

    ''' <summary>
    ''' 02-52 as 検索元帳: its search sheet is headed 摘要 and 開始残高, and the account typed (普通預金, May to May) shows
    ''' its opening balance, April's 121,000, under 開始残高; from April, F9 prints its ledger with the April voucher's line.
    ''' The voucher is removed at the end.
    ''' </summary>
    <Fact>
    Public Sub SearchLedgerShowsTheOpeningBalanceAndPrintsTheAccountsLines()
        Dim headings As String = Nothing
        Dim balance As String = Nothing
        Dim result = Print("mnuGtMotochoOutput", "ZaiGtMotochoOutputEdit", "uclFromOutputMonth uclToOutputMonth",
                           Sub(screen)
                               DirectCast(screen.Controls.Find("optMotochoKino1", True).Single(), RadioButton).Checked = True
                               For Each month As String In {"uclFromOutputMonth", "uclToOutputMonth"}
                                   TypeMonth(screen, month, "5")
                               Next
                               Dim account As Control = screen.Controls.Find("uclShoriKamokuHojoCode", True).Single().Controls(1)
                               BMenuJob.Type(account.Controls.Find("txtKamokuCode", True).Single(), "131")
                               PMsPage01JobTests.Validated(account)
                               Dim view = BMenuJob.GridView(screen.Controls.Find("shtTekiyo", True).Single())
                               headings = String.Join("|", view.Columns.Cast(Of DataGridViewColumn)().Select(Function(c) c.HeaderText))
                               balance = CStr(view(1, 0).FormattedValue)
                               TypeMonth(screen, "uclFromOutputMonth", "4")
                           End Sub)
        Assert.True(result.Errors.Count = 0, String.Join(Environment.NewLine, result.Errors) & String.Join(" | ", result.Messages))
        Assert.Equal("摘要|開始残高", headings)
        Assert.Equal("121,000", balance)
        ' F9 (April to May): the ledger of 普通預金 holds the April voucher's line, 110,000 against 売上高.
        Assert.NotNull(result.Text)
        Assert.Contains("J02売上", result.Text)
        Assert.Matches(New Regex("KariKingaku\(\d+\):\s+110,000"), result.Text)
    End Sub

    ''' <summary>02-54 with the sale and April purchases (材料仕入高 8,080 and 支払手数料 20,000 from 買掛金): the sale's amounts
    ''' and the totals, 当期製造原価 on its line before 売上総利益, 販売費及び一般管理費 on its line between the expenses and
    ''' 営業損益; 材料仕入高 under the cost report's title (the style's 製造原価報告書) after the income statement.</summary>
    <Fact>
    Public Sub TrialBalancePrintsAprilsAmounts()
        Dim result As (Errors As List(Of String), Messages As List(Of String), Text As String)
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            Try
                InsertMaterialsVoucher(con)
                result = Print("mnuGtShisanhyoOutput", "ZaiGtHokokushikiShisanhyoOutputEditControl", "uclFromOutputMonthID uclToOutputMonthID")
            Finally
                DeleteMaterialsVoucher(con)
            End Try
        End Using
        Assert.True(result.Errors.Count = 0, String.Join(Environment.NewLine, result.Errors) & String.Join(" | ", result.Messages))
        Assert.True(result.Text IsNot Nothing, String.Join(" | ", result.Messages))
        Assert.Contains("110,000", result.Text)
        ' The assets total line (普通預金 totals into 資産): its balance, the voucher's tax included, and 普通預金's share of it.
        Assert.Matches(New Regex("\[y=\s*([\d.]+) [^\]]*\] TextBox KamokuName: 資産\r?\n(?:.*\r?\n)*?\s*\[y=\s*\1 [^\]]*\] TextBox TogetsuZandaka: 121,000"), result.Text)
        ' The voucher's tax on 仮受消費税's credit side.
        Assert.Matches(New Regex("\[y=\s*([\d.]+) [^\]]*\] TextBox KamokuName: 仮受消費税\r?\n(?:.*\r?\n)*?\s*\[y=\s*\1 [^\]]*\] TextBox KashikataHasseiGaku: 11,000"), result.Text)
        ' Its total lines: the assets total's debit side, the net assets and 負債純資産 (the sheet balances), the profit.
        For Each total As String In {"資産\r?\n(?:.*\r?\n)*?\s*\[y=\s*\1 [^\]]*\] TextBox KarikataHasseiGaku: 121,000", "純資産\r?\n(?:.*\r?\n)*?\s*\[y=\s*\1 [^\]]*\] TextBox TogetsuZandaka: 81,920",
                                     "負債純資産\r?\n(?:.*\r?\n)*?\s*\[y=\s*\1 [^\]]*\] TextBox TogetsuZandaka: 121,000", "当期純損益\r?\n(?:.*\r?\n)*?\s*\[y=\s*\1 [^\]]*\] TextBox TogetsuZandaka: 81,920",
                                     "当期製造原価\r?\n(?:.*\r?\n)*?\s*\[y=\s*\1 [^\]]*\] TextBox TogetsuZandaka: 8,080", "売上総利益\r?\n(?:.*\r?\n)*?\s*\[y=\s*\1 [^\]]*\] TextBox TogetsuZandaka: 101,920"}
            Assert.Matches(New Regex("\[y=\s*([\d.]+) [^\]]*\] TextBox KamokuName: " & total), result.Text)
        Next
        ' The fee's total 販売費及び一般管理費 on its line after the expenses' last, 支払手数料, and before 営業損益.
        Assert.Matches(New Regex("KamokuName: 支払手数料\r?\n(?:.*\r?\n)*?\s*\[y=\s*([\d.]+) [^\]]*\] TextBox KamokuName: 販売費及び一般管理費\r?\n(?:.*\r?\n)*?\s*\[y=\s*\1 [^\]]*\] TextBox TogetsuZandaka: 20,000\r?\n(?:.*\r?\n)*?.*\] TextBox KamokuName: 営業損益\r?\n"), result.Text)
        ' The cost report under its title, after the income statement's last line.
        Assert.Matches(New Regex("KamokuName: 当期純損益\r?\n(?:.*\r?\n)*?.*\] TextBox txtTitleName: 製造原価報告書\r?\n(?:.*\r?\n)*?\s*\[y=\s*([\d.]+) [^\]]*\] TextBox KamokuName: 材料仕入高\r?\n(?:\s*\[y=\s*\1 .*\r?\n)*?\s*\[y=\s*\1 [^\]]*\] TextBox TogetsuZandaka: 8,080\r?\n"), result.Text)
    End Sub

    ''' <summary>02-56 with the sale and April purchases (材料仕入高 8,080 and 支払手数料 20,000 from 買掛金): each account's balance
    ''' under its table's headings, 販売費及び一般管理費 on its line between the expenses and 営業損益; 材料仕入高 under the cost
    ''' report's title after the income statement.</summary>
    <Fact>
    Public Sub WorksheetPrintsAprilsAmounts()
        Dim title As String = Nothing
        Dim result As (Errors As List(Of String), Messages As List(Of String), Text As String)
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            Try
                InsertMaterialsVoucher(con)
                result = Print("mnuGtSeisanhyoOutput", "ZaiGtHokokushikiShisanhyoOutputEditControl", "uclFromOutputMonthID uclToOutputMonthID", Sub(screen) title = screen.Text)
            Finally
                DeleteMaterialsVoucher(con)
            End Try
        End Using
        Assert.Equal("精算表出力", title)
        Assert.True(result.Errors.Count = 0, String.Join(Environment.NewLine, result.Errors) & String.Join(" | ", result.Messages))
        Assert.True(result.Text IsNot Nothing, String.Join(" | ", result.Messages))
        Assert.Contains("110,000", result.Text)
        ' Each table's column headings, under its title and above its first account.
        Assert.Matches(New Regex("\] TextBox txtTitleName: 損 益 計 算 書\r?\n(?:.*\r?\n)*?.* x=\s*([\d.]+) [^\]]*\] Label lblKamokuName: 科目\r?\n(?:.*\r?\n)*?.* x=\s*\1 [^\]]*\] TextBox KamokuName: 売上高\r?\n"), result.Text)
        ' The worksheet's one amount, each account's balance (046 fills it alone), under its own heading; no columns of zeros.
        Assert.Contains("Label lblZengetsuZandaka: 残高", result.Text)
        Assert.Matches(New Regex("\[y=\s*([\d.]+) [^\]]*\] TextBox KamokuName: 売上高\r?\n(?:.*\r?\n)*?\s*\[y=\s*\1 [^\]]*\] TextBox ZengetsuZandaka: 110,000"), result.Text)
        Assert.DoesNotContain("TogetsuZandaka", result.Text)
        Assert.DoesNotContain("HasseiGaku", result.Text)
        Assert.Matches(New Regex("\[y=\s*([\d.]+) [^\]]*\] TextBox KamokuName: 当期製造原価\r?\n(?:.*\r?\n)*?\s*\[y=\s*\1 [^\]]*\] TextBox ZengetsuZandaka: 8,080"), result.Text)
        ' The fee's total 販売費及び一般管理費 on its line after the expenses' last, 支払手数料, and before 営業損益.
        Assert.Matches(New Regex("KamokuName: 支払手数料\r?\n(?:.*\r?\n)*?\s*\[y=\s*([\d.]+) [^\]]*\] TextBox KamokuName: 販売費及び一般管理費\r?\n(?:.*\r?\n)*?\s*\[y=\s*\1 [^\]]*\] TextBox ZengetsuZandaka: 20,000\r?\n(?:.*\r?\n)*?.*\] TextBox KamokuName: 営業損益\r?\n"), result.Text)
        ' The cost report under its title, after the income statement's last line.
        Assert.Matches(New Regex("KamokuName: 当期純損益\r?\n(?:.*\r?\n)*?.*\] TextBox txtTitleName: 製造原価報告書\r?\n(?:.*\r?\n)*?\s*\[y=\s*([\d.]+) [^\]]*\] TextBox KamokuName: 材料仕入高\r?\n(?:\s*\[y=\s*\1 .*\r?\n)*?\s*\[y=\s*\1 [^\]]*\] TextBox ZengetsuZandaka: 8,080\r?\n"), result.Text)
    End Sub

    ''' <summary>
    ''' 02-35: the check list prints the voucher's credit side with its input kind's short name, tax category and 10% rate;
    ''' with 出力する chosen for the tax's lower line on its 出力様式 (F6), the amount and below it the tax in brackets.
    ''' </summary>
    <Fact>
    Public Sub CheckListPrintsTheCreditSidesTaxCategoryAndRate()
        Dim chose As Boolean
        Dim result As (Errors As List(Of String), Messages As List(Of String), Text As String)
        Try
            result = Print("mnuSwCheckListOutput", "ZaiSwCheckListStandardOutputEdit", "uclOutputFromMonth uclOutputToMonth",
                           Sub(screen) BMenuJob.Press(screen, 6),
                           Function(f)
                               Dim output = f.Controls.Find("optZeigakuGedanOutput2", True)
                               If output.Length = 0 Then Return False
                               DirectCast(output(0), RadioButton).Checked = True
                               chose = True
                               BMenuJob.Press(f, 12)
                               Return True
                           End Function)
        Finally
            Using con As SqlConnection = Connection.Create("Pap05DB")
                con.Open()
                Exec(con, "UPDATE M_ZaiOutputStyle SET CheckListZeigakuGedanOutputKbn = NULL WHERE JimushoID = '0001' AND NaibuID = 1")
            End Using
        End Try
        Assert.True(chose, "出力様式 showed no choice for the tax's lower line")
        Assert.True(result.Errors.Count = 0, String.Join(Environment.NewLine, result.Errors) & String.Join(" | ", result.Messages))
        Assert.True(result.Text IsNot Nothing, String.Join(" | ", result.Messages))
        Assert.Contains("TextBox KingakuU: 110,000", result.Text)
        Assert.Contains("TextBox Shohizeigaku: (11,000)", result.Text)
        Assert.Contains("TextBox KashiInputKbn: 税抜", result.Text)
        Assert.Contains("TextBox KashiKazeiKbn: 10", result.Text)
        Assert.Contains("TextBox KashiZeiritsuKbn: 10.00%", result.Text)
        ' Its one page numbered 1 in the header (the page count runs by month).
        Assert.Matches(New Regex(" TextBox Page: 1\r?$", RegexOptions.Multiline), result.Text)
    End Sub

    ''' <summary>02-55: the April voucher's sides on 売上高 and on the assets total 資産 (lines whose sides follow the output style);
    ''' with an April materials purchase (材料仕入高 8,080 from 買掛金) the cost report follows on a page of its own, the one page
    ''' whose header bears the cost report's title (the style's 製造原価報告書); so in 02-60 and 02-62. 当期製造原価 adds into 売上原価
    ''' and so into the profit: the books balance (資産 = 負債純資産, 121,000) and no balance-error dialog shows. The income statement's
    ''' page prints that total on its line before 売上総利益, the sale less it (101,920).</summary>
    <Theory>
    <InlineData("mnuGtNikiHikakuShisanhyoOutput", "ZaiGtNikiHikakuShisanhyoOutputEditControl")>
    <InlineData("mnuGtRengetsuSonnekiOutput", "ZaiGtRengetsuSonnekiOutputEditControl")>
    <InlineData("mnuGtNikiHikakuSonnekiOutput", "ZaiGtNikiHikakuSonnekiOutputEditControl")>
    Public Sub StatementsPrintTheCostReportOnAPageOfItsOwn(menuID As String, reportClass As String)
        Dim result As (Errors As List(Of String), Messages As List(Of String), Text As String)
        Dim balanceError As Boolean
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            Try
                Exec(con, "INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoNumber, DenpyoDate, KariKamokuNaibuID, KariHojoNaibuID, KariKingaku, KariHasseigaku, KariKariUkeShohizei, KariKariBaraiShohizei, KariInputKbn, KariZeiritsuKbn, KariKazeiKbn, KariSeikyuKbn, " &
                          "KashiKamokuNaibuID, KashiHojoNaibuID, KashiKingaku, KashiHasseigaku, KashiKariUkeShohizei, KashiKariBaraiShohizei, KashiInputKbn, KashiZeiritsuKbn, KashiKazeiKbn, KashiSeikyuKbn, Kingaku, Tekiyo, IsZeigakuOverWrite, IsZeigakuDenpyoOmit) " &
                          "VALUES ('0001', 1, @p0, 0, '0', 904, @p1, 25, 0, 8080, 8080, 0, 0, '0', '0', 0, '2', 4, 0, 8080, 8080, 0, 0, '0', '0', 0, '2', 8080, N'J02材料', 0, 1)",
                     SerialNumber + 3, New Date(2026, 4, 15))
                result = Print(menuID, reportClass, "uclFromOutputMonth uclToOutputMonth",
                               answer:=Function(f)
                                           If f.Name <> "frmZaiFw2BalanceError" Then Return False
                                           balanceError = True
                                           DirectCast(f.Controls.Find("btnOK", True).Single(), Button).PerformClick()
                                           Return True
                                       End Function)
            Finally
                Exec(con, "DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber = @p0", SerialNumber + 3)
            End Try
        End Using
        Assert.True(result.Errors.Count = 0, String.Join(Environment.NewLine, result.Errors) & String.Join(" | ", result.Messages))
        Assert.True(result.Text IsNot Nothing, String.Join(" | ", result.Messages))
        Assert.False(balanceError, "the balance-error dialog showed")
        If menuID = "mnuGtNikiHikakuShisanhyoOutput" Then
            Assert.Matches(New Regex("TextBox KamokuName: 売上高\r?\n.*TextBox ZengetsuZandaka: 0\r?\n.*TextBox Karikata: 0\r?\n.*TextBox Kashikata: 110,000\r?\n"), result.Text)
            Assert.Contains("前 期 同 月 残 高", result.Text)
            Assert.Matches(New Regex("TextBox KamokuName: 資産\r?\n.*TextBox ZengetsuZandaka: 0\r?\n.*TextBox Karikata: 121,000\r?\n.*TextBox Kashikata: 0\r?\n.*TextBox Zandaka: 121,000\r?\n"), result.Text)
            Assert.Matches(New Regex("TextBox KamokuName: 負債純資産\r?\n(?:.*\r?\n){3}.*TextBox Zandaka: 121,000\r?\n"), result.Text)
        End If
        Dim pages As String() = Regex.Split(result.Text, "=== Page ")
        Dim income As String = pages.Single(Function(page) page.Contains("KamokuName: 売上高"))
        Assert.Matches("txtKomonsakiName: サンプル商事株式会社\r?\n", income)
        For Each line As String In {"当期製造原価\r?\n(?:\s*\[y=\s*\1 .*\r?\n)*?\s*\[y=\s*\1 [^\]]*\] TextBox \w+: 8,080\r?\n", "売上総利益\r?\n(?:\s*\[y=\s*\1 .*\r?\n)*?\s*\[y=\s*\1 [^\]]*\] TextBox \w+: 101,920\r?\n"}
            Assert.Matches(New Regex("\[y=\s*([\d.]+) [^\]]*\] TextBox (?:Kamoku|Gokei)Name: " & line), income)
        Next
        Assert.Contains("txtKomonsakiName: サンプル商事株式会社　製造原価報告書", pages.Single(Function(page) page.Contains("KamokuName: 材料仕入高")))
    End Sub

    <Theory>
    <InlineData("mnuGtRengetsuTaishakuOutput", "ZaiGtRengetsuTaishakuOutputEditControl", "121,000", "KamokuName: 負債純資産\r?\n(?:.*\r?\n)*?.* Zandaka1: 121,000")>
    <InlineData("mnuGtRengetsuSonnekiOutput", "ZaiGtRengetsuSonnekiOutputEditControl", "110,000", "GokeiName: 当期純損益\r?\n(?:.*\r?\n)*?.* Kingaku1: 110,000", "txtKikan: 令和8年4月分　（令和8年4月1日～令和9年3月31日）　（単位：円）")>
    <InlineData("mnuGtNikiHikakuSonnekiOutput", "ZaiGtNikiHikakuSonnekiOutputEditControl", "110,000", Nothing, "txtKikan: 令和8年4月分　（令和8年4月1日～令和9年3月31日）　（単位：円）")>
    Public Sub ComparisonAndMonthlyStatementsPrintAprilsAmounts(menuID As String, reportClass As String, amount As String, Optional total As String = Nothing, Optional period As String = Nothing)
        Dim result = Print(menuID, reportClass, "uclFromOutputMonth uclToOutputMonth")
        Assert.True(result.Errors.Count = 0, String.Join(Environment.NewLine, result.Errors) & String.Join(" | ", result.Messages))
        Assert.True(result.Text IsNot Nothing, String.Join(" | ", result.Messages))
        Assert.Contains(amount, result.Text)
        ' The statement's last total line (負債純資産, 当期純損益) with the voucher's amount.
        If total IsNot Nothing Then Assert.Matches(New Regex(total), result.Text)
        ' The period: the month typed (April to April), in its fiscal year.
        If period IsNot Nothing Then Assert.Contains(period, result.Text)
    End Sub

    ''' <summary>02-55, 02-60 and 02-62 with an April purchase besides the sale (仕入高 22,000 from 普通預金): the income
    ''' statement prints 仕入高 on its one line, not again in the cost report after it (report 1's table 5). With an April
    ''' salary too (給料手当 25,000 from 普通預金), 02-54 and 02-55 as the others print its line with its 25,000 and no
    ''' negative figure (the trial balances fold 当期純損益's movements into the line whose id is 純資産's).</summary>
    <Theory>
    <InlineData("mnuGtShisanhyoOutput", "ZaiGtHokokushikiShisanhyoOutputEditControl", "uclFromOutputMonthID uclToOutputMonthID")>
    <InlineData("mnuGtNikiHikakuShisanhyoOutput", "ZaiGtNikiHikakuShisanhyoOutputEditControl")>
    <InlineData("mnuGtRengetsuSonnekiOutput", "ZaiGtRengetsuSonnekiOutputEditControl")>
    <InlineData("mnuGtNikiHikakuSonnekiOutput", "ZaiGtNikiHikakuSonnekiOutputEditControl")>
    Public Sub StatementsPrintAPurchaseOnItsOneLine(menuID As String, reportClass As String, Optional months As String = "uclFromOutputMonth uclToOutputMonth")
        Dim result As (Errors As List(Of String), Messages As List(Of String), Text As String)
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            Try
                Exec(con, "INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoNumber, DenpyoDate, KariKamokuNaibuID, KariHojoNaibuID, KariKingaku, KariHasseigaku, KariKariUkeShohizei, KariKariBaraiShohizei, KariInputKbn, KariZeiritsuKbn, KariKazeiKbn, KariSeikyuKbn, " &
                          "KashiKamokuNaibuID, KashiHojoNaibuID, KashiKingaku, KashiHasseigaku, KashiKariUkeShohizei, KashiKariBaraiShohizei, KashiInputKbn, KashiZeiritsuKbn, KashiKazeiKbn, KashiSeikyuKbn, Kingaku, Tekiyo, IsZeigakuOverWrite, IsZeigakuDenpyoOmit) " &
                          "VALUES ('0001', 1, @p0, 0, '0', 902, @p1, 6, 0, 22000, 22000, 0, 0, '0', '0', 0, '2', 2, 0, 22000, 22000, 0, 0, '0', '0', 0, '2', 22000, N'J02仕入', 0, 1)",
                     SerialNumber + 1, New Date(2026, 4, 12))
                Exec(con, "INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoNumber, DenpyoDate, KariKamokuNaibuID, KariHojoNaibuID, KariKingaku, KariHasseigaku, KariKariUkeShohizei, KariKariBaraiShohizei, KariInputKbn, KariZeiritsuKbn, KariKazeiKbn, KariSeikyuKbn, " &
                          "KashiKamokuNaibuID, KashiHojoNaibuID, KashiKingaku, KashiHasseigaku, KashiKariUkeShohizei, KashiKariBaraiShohizei, KashiInputKbn, KashiZeiritsuKbn, KashiKazeiKbn, KashiSeikyuKbn, Kingaku, Tekiyo, IsZeigakuOverWrite, IsZeigakuDenpyoOmit) " &
                          "VALUES ('0001', 1, @p0, 0, '0', 905, @p1, (SELECT KamokuNaibuID FROM M_ZaiKanjoKamoku WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuCode = 721), 0, 25000, 25000, 0, 0, '0', '0', 0, '2', 2, 0, 25000, 25000, 0, 0, '0', '0', 0, '2', 25000, N'J02給料', 0, 1)",
                     SerialNumber + 4, New Date(2026, 4, 25))
                result = Print(menuID, reportClass, months)
            Finally
                Exec(con, "DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber IN (@p0, @p1)", SerialNumber + 1, SerialNumber + 4)
            End Try
        End Using
        Assert.True(result.Errors.Count = 0, String.Join(Environment.NewLine, result.Errors) & String.Join(" | ", result.Messages))
        Assert.True(result.Text IsNot Nothing, String.Join(" | ", result.Messages))
        Assert.Contains("22,000", result.Text)
        Assert.Equal(1, Regex.Matches(result.Text, " KamokuName: 仕入高\r?$", RegexOptions.Multiline).Count)
        ' The salary's line: the items printed after its name up to the next line's name.
        Dim salary As String = Regex.Match(result.Text, " KamokuName: 給料手当\r?\n((?:(?!.* KamokuName: ).*\r?\n)*)").Groups(1).Value
        Assert.Matches("\w+: 25,000\r?\n", salary)
        Assert.DoesNotMatch("[△-][\d,]+\r?\n", salary)
    End Sub

    ''' <summary>02-54 to 02-62 with an April closing stock besides the sale (商品 11,000 from 期末商品棚卸高, accounts seeded after
    ''' the others): each statement prints the line of the account it holds with the amount, and none asks about accounts it
    ''' leaves out.</summary>
    <Theory>
    <InlineData("mnuGtShisanhyoOutput", "ZaiGtHokokushikiShisanhyoOutputEditControl", "uclFromOutputMonthID uclToOutputMonthID", "商品 期末商品棚卸高")>
    <InlineData("mnuGtNikiHikakuShisanhyoOutput", "ZaiGtNikiHikakuShisanhyoOutputEditControl", "uclFromOutputMonth uclToOutputMonth", "商品 期末商品棚卸高")>
    <InlineData("mnuGtSeisanhyoOutput", "ZaiGtHokokushikiShisanhyoOutputEditControl", "uclFromOutputMonthID uclToOutputMonthID", "商品 期末商品棚卸高")>
    <InlineData("mnuGtRengetsuTaishakuOutput", "ZaiGtRengetsuTaishakuOutputEditControl", "uclFromOutputMonth uclToOutputMonth", "商品")>
    <InlineData("mnuGtRengetsuSonnekiOutput", "ZaiGtRengetsuSonnekiOutputEditControl", "uclFromOutputMonth uclToOutputMonth", "期末商品棚卸高")>
    <InlineData("mnuGtNikiHikakuTaishakuOutput", "ZaiGtNikiHikakuTaishakuOutputEditControl", "uclFromOutputMonth uclToOutputMonth", "商品")>
    <InlineData("mnuGtNikiHikakuSonnekiOutput", "ZaiGtNikiHikakuSonnekiOutputEditControl", "uclFromOutputMonth uclToOutputMonth", "期末商品棚卸高")>
    Public Sub StatementsPrintTheClosingStockOnItsLines(menuID As String, reportClass As String, months As String, names As String)
        Dim result As (Errors As List(Of String), Messages As List(Of String), Text As String)
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            Try
                Exec(con, "INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoNumber, DenpyoDate, KariKamokuNaibuID, KariHojoNaibuID, KariKingaku, KariHasseigaku, KariKariUkeShohizei, KariKariBaraiShohizei, KariInputKbn, KariZeiritsuKbn, KariKazeiKbn, KariSeikyuKbn, " &
                          "KashiKamokuNaibuID, KashiHojoNaibuID, KashiKingaku, KashiHasseigaku, KashiKariUkeShohizei, KashiKariBaraiShohizei, KashiInputKbn, KashiZeiritsuKbn, KashiKazeiKbn, KashiSeikyuKbn, Kingaku, Tekiyo, IsZeigakuOverWrite, IsZeigakuDenpyoOmit) " &
                          "VALUES ('0001', 1, @p0, 0, '0', 903, @p1, 21, 0, 11000, 11000, 0, 0, '0', '0', 0, '2', 23, 0, 11000, 11000, 0, 0, '0', '0', 0, '2', 11000, N'J02棚卸', 0, 1)",
                     SerialNumber + 2, New Date(2026, 4, 30))
                result = Print(menuID, reportClass, months)
            Finally
                Exec(con, "DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber = @p0", SerialNumber + 2)
            End Try
        End Using
        Assert.True(result.Errors.Count = 0, String.Join(Environment.NewLine, result.Errors) & String.Join(" | ", result.Messages))
        Assert.True(result.Text IsNot Nothing, String.Join(" | ", result.Messages))
        Assert.DoesNotContain(result.Messages, Function(m) m.Contains("出力されない科目"))
        For Each name As String In names.Split(" "c)
            Assert.Matches(New Regex("\[y=\s*([\d.]+) [^\]]*\] TextBox KamokuName: " & name & "\r?\n(?:\s*\[y=\s*\1 .*\r?\n)*?\s*\[y=\s*\1 [^\]]*\] TextBox \w+: 11,000\r?\n"), result.Text)
        Next
    End Sub

    ''' <summary>
    ''' 02-52 on B5 blank paper without voucher numbers, chosen on its 出力様式 (F6, 用紙の種類 and 伝票番号 出力しない): the
    ''' ledger prints on its B5 second form, 普通預金's line as on A4. The style is put back at the end.
    ''' </summary>
    <Fact>
    Public Sub LedgerOnB5PaperPrintsTheDebitAccountsBalance()
        Dim chose As Boolean
        Dim result As (Errors As List(Of String), Messages As List(Of String), Text As String)
        Try
            result = Print("mnuGtMotochoOutput", "ZaiGtMotochoOutputEdit", "uclFromOutputMonth uclToOutputMonth",
                           Sub(screen) BMenuJob.Press(screen, 6),
                           Function(f)
                               If Not ChoosePaper(f, "cboMotoPaperKbn", "Ｂ５白紙") Then Return False
                               DirectCast(f.Controls.Find("optMotoDenpyoNumberKbn1", True).Single(), RadioButton).Checked = True
                               chose = True
                               BMenuJob.Press(f, 12)
                               Return True
                           End Function)
        Finally
            Using con As SqlConnection = Connection.Create("Pap05DB")
                con.Open()
                Exec(con, "UPDATE M_ZaiOutputStyle SET MotoPaperKbn = N'0', MotoDenpyoNumberKbn = NULL WHERE JimushoID = '0001' AND NaibuID = 1")
            End Using
        End Try
        Assert.True(chose, "出力様式 offered no paper Ｂ５白紙")
        Assert.True(result.Errors.Count = 0, String.Join(Environment.NewLine, result.Errors) & String.Join(" | ", result.Messages))
        Assert.True(result.Text IsNot Nothing, String.Join(" | ", result.Messages))
        Assert.Contains("Form ZaiGtMotochoB5OutputEdit2:", result.Text)
        Assert.Matches(New Regex("KanjoKamokuCode: 131\r?\n(?:(?!===).*\r?\n)*?.*KariKingaku\(\d+\):\s+121,000"), result.Text)
    End Sub

    ''' <summary>
    ''' 02-53 on B5 blank paper (F6, 用紙の種類 of the style it shares with 02-52): the April voucher posted to a sub-account
    ''' of 普通預金 (an account that uses sub-accounts) prints the sub-account totals and the sub-ledger on their B5 forms.
    ''' Sub-account, account and style are put back.
    ''' </summary>
    <Fact>
    Public Sub SubLedgerOnB5PaperPrintsTheSubAccount()
        Dim chose As Boolean
        Dim result As (Errors As List(Of String), Messages As List(Of String), Text As String)
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            Try
                Exec(con, "INSERT INTO M_ZaiHojoKamoku (JimushoID, NaibuID, KamokuNaibuID, HojoCode, HojoNaibuID, HojoName, HyojiName, KazeiKbn, DeleteKbn, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 2, '1', 99, N'J02口座', N'J02口座', 0, 0, 'zai01', '2026-04-01')")
                Exec(con, "UPDATE M_ZaiKanjoKamoku SET HojoShiyoKbn = 1 WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuNaibuID = 2")
                result = Print("mnuGtHojoMotochoOutput", "ZaiGtHojoMotochoOutputEditControl", "uclFromOutputMonth uclToOutputMonth",
                               Sub(screen)
                                   BMenuJob.Press(screen, 6)
                                   Exec(con, "UPDATE M_ZaiShiwakeDenpyo SET KariHojoNaibuID = 99 WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber = @p0", SerialNumber)
                               End Sub,
                               Function(f)
                                   If Not ChoosePaper(f, "cboMotoPaperKbn", "Ｂ５白紙") Then Return False
                                   chose = True
                                   BMenuJob.Press(f, 12)
                                   Return True
                               End Function)
            Finally
                Exec(con, "DELETE FROM M_ZaiHojoKamoku WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuNaibuID = 2 AND HojoNaibuID = 99")
                Exec(con, "UPDATE M_ZaiKanjoKamoku SET HojoShiyoKbn = 0 WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuNaibuID = 2")
                Exec(con, "UPDATE M_ZaiOutputStyle SET MotoPaperKbn = N'0' WHERE JimushoID = '0001' AND NaibuID = 1")
            End Try
        End Using
        Assert.True(chose, "出力様式 offered no paper Ｂ５白紙")
        Assert.True(result.Errors.Count = 0, String.Join(Environment.NewLine, result.Errors) & String.Join(" | ", result.Messages))
        Assert.True(result.Text IsNot Nothing, String.Join(" | ", result.Messages))
        Assert.Contains("Form ZaiGtHojoMotochoGokeiB5FormOutputEdit2:", result.Text)
        Assert.Contains("Form ZaiGtMotochoB5OutputEdit2:", result.Text)
        Assert.Contains("J02口座", result.Text)
        Assert.Contains("121,000", result.Text)
    End Sub

    ''' <summary>
    ''' 02-54 on the other papers of its 出力様式 (F6, 用紙の種類): the A4 report-style and the account-style blank trial
    ''' balance print April's sale; the report-style form of a medical client (business kind 1) prints on its own form,
    ''' with its heading (its lines, set up per form, are not in the seed).
    ''' The paper and business kind are put back at the end.
    ''' </summary>
    <Theory>
    <InlineData("報告式(A4白紙)", "0", "ZaiGtHokokushikiShisanhyoA4OutputEditControl", "KamokuName: 売上高", "110,000")>
    <InlineData("勘定式(白紙)", "0", "ZaiGtKanjoshikiShisanhyoOutputEditControl", "TextBox SubTitle_c1: 資 産 の 部", "TextBox KashiKingaku: 110,000")>
    <InlineData("報告式(フォーム)", "1", "ZaiGtHokokuShisanhyoFormOutputEditControl", "Form ZaiGtIgyoHojinShisanhyoFormSonOutputEdit:", "KomonsakiName: サンプル商事株式会社")>
    Public Sub TrialBalanceOnTheChosenPaperPrintsAprilsSale(paper As String, gyoshu As String, reportClass As String, line As String, amount As String)
        Dim chose As Boolean
        Dim result As (Errors As List(Of String), Messages As List(Of String), Text As String)
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            Try
                Exec(con, "UPDATE M_ZaiBasicInfo SET GyoshuKbn = @p0 WHERE JimushoID = '0001' AND NaibuID = 1", gyoshu)
                result = Print("mnuGtShisanhyoOutput", reportClass, "uclFromOutputMonthID uclToOutputMonthID",
                               Sub(screen)
                                   BMenuJob.Press(screen, 6)
                                   For Each month As String In {"uclFromOutputMonthID", "uclToOutputMonthID"}
                                       DirectCast(screen.Controls.Find(month, True).Single(), ZaiFwTsukiAppointTextEditor).Value = 4
                                   Next
                               End Sub,
                               Function(f)
                                   If Not ChoosePaper(f, "cboShisanhyoPaperKbn", paper) Then Return False
                                   chose = True
                                   BMenuJob.Press(f, 12)
                                   Return True
                               End Function)
            Finally
                Exec(con, "UPDATE M_ZaiBasicInfo SET GyoshuKbn = N'0' WHERE JimushoID = '0001' AND NaibuID = 1")
                Exec(con, "UPDATE M_ZaiOutputStyle SET ShisanhyoPaperKbn = N'1' WHERE JimushoID = '0001' AND NaibuID = 1")
            End Try
        End Using
        Assert.True(chose, "出力様式 offered no paper " & paper)
        Assert.True(result.Errors.Count = 0, String.Join(Environment.NewLine, result.Errors) & String.Join(" | ", result.Messages))
        Assert.True(result.Text IsNot Nothing, String.Join(" | ", result.Messages))
        Assert.Contains(line, result.Text)
        Assert.Contains(amount, result.Text)
    End Sub

    ''' <summary>
    ''' 02-54 with 科目コード and 構成比 chosen on its 出力様式 (F6, 出力しない or 出力する, the paper it has): the trial balance
    ''' prints the code and ratio columns (普通預金 131, its share of the assets 100.0) only when 出力する is chosen. The
    ''' style is put back at the end.
    ''' </summary>
    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub TrialBalancePrintsTheCodeAndRatioAsTheStyleSays(output As Boolean)
        Dim chose As Boolean
        Dim result As (Errors As List(Of String), Messages As List(Of String), Text As String)
        Try
            result = Print("mnuGtShisanhyoOutput", "ZaiGtHokokushikiShisanhyoOutputEditControl", "uclFromOutputMonthID uclToOutputMonthID",
                           Sub(screen)
                               BMenuJob.Press(screen, 6)
                               For Each month As String In {"uclFromOutputMonthID", "uclToOutputMonthID"}
                                   DirectCast(screen.Controls.Find(month, True).Single(), ZaiFwTsukiAppointTextEditor).Value = 4
                               Next
                           End Sub,
                           Function(f)
                               Dim code = f.Controls.Find("optHakushiKamokuCodeOutputKbn" & If(output, "1", "0"), True)
                               If code.Length = 0 Then Return False
                               DirectCast(code(0), RadioButton).Checked = True
                               DirectCast(f.Controls.Find("optHakushiKoseihiOutputKbn" & If(output, "1", "0"), True).Single(), RadioButton).Checked = True
                               chose = True
                               BMenuJob.Press(f, 12)
                               Return True
                           End Function)
        Finally
            Using con As SqlConnection = Connection.Create("Pap05DB")
                con.Open()
                Exec(con, "UPDATE M_ZaiOutputStyle SET KamokuCodeOutputKbn = NULL, KoseihiOutputKbn = NULL WHERE JimushoID = '0001' AND NaibuID = 1")
            End Using
        End Try
        Assert.True(chose, "出力様式 showed no choice for 科目コード")
        Assert.True(result.Errors.Count = 0, String.Join(Environment.NewLine, result.Errors) & String.Join(" | ", result.Messages))
        Assert.True(result.Text IsNot Nothing, String.Join(" | ", result.Messages))
        Assert.Contains("TextBox KamokuName: 普通預金", result.Text)
        Assert.Equal(output, result.Text.Contains("TextBox KamokuCode: 131"))
        Assert.Equal(output, result.Text.Contains("Label lblKamokuCode: コード"))
        Assert.Equal(output, result.Text.Contains("Label lblKoseihi: 構成比(%)"))
        Assert.Equal(output, result.Text.Contains("TextBox Koseihi: 100.0"))
    End Sub

    ''' <summary>
    ''' 02-54 on its account-style blank paper (F6, 用紙の種類 勘定式(白紙), 科目コード left at 出力しない): the income
    ''' statement's page is titled 損益計算書, the title its own detail sets, and no ｺｰﾄﾞ heading stands over the code
    ''' column left out. The paper is put back at the end.
    ''' </summary>
    <Fact>
    Public Sub AccountStyleTrialBalanceTitlesTheIncomeStatementsPage()
        Dim chose As Boolean
        Dim result As (Errors As List(Of String), Messages As List(Of String), Text As String)
        Try
            result = Print("mnuGtShisanhyoOutput", "ZaiGtKanjoshikiShisanhyoOutputEditControl", "uclFromOutputMonthID uclToOutputMonthID",
                           Sub(screen)
                               BMenuJob.Press(screen, 6)
                               For Each month As String In {"uclFromOutputMonthID", "uclToOutputMonthID"}
                                   DirectCast(screen.Controls.Find(month, True).Single(), ZaiFwTsukiAppointTextEditor).Value = 4
                               Next
                           End Sub,
                           Function(f)
                               If Not ChoosePaper(f, "cboShisanhyoPaperKbn", "勘定式(白紙)") Then Return False
                               chose = True
                               BMenuJob.Press(f, 12)
                               Return True
                           End Function)
        Finally
            Using con As SqlConnection = Connection.Create("Pap05DB")
                con.Open()
                Exec(con, "UPDATE M_ZaiOutputStyle SET ShisanhyoPaperKbn = N'1' WHERE JimushoID = '0001' AND NaibuID = 1")
            End Using
        End Try
        Assert.True(chose, "出力様式 offered no paper 勘定式(白紙)")
        Assert.True(result.Errors.Count = 0, String.Join(Environment.NewLine, result.Errors) & String.Join(" | ", result.Messages))
        Assert.True(result.Text IsNot Nothing, String.Join(" | ", result.Messages))
        Assert.Matches(New Regex("TextBox Title_c1: 損  益  計  算  書\r?\n(?:(?!===).*\r?\n)*?.*TextBox KamokuName: 売　+上　+高"), result.Text)
        Assert.DoesNotContain("Label lblCode_c3", result.Text)
    End Sub

    ''' <summary>
    ''' 02-54's 出力様式 (F6), 内訳設定 (frmZaiFw2UchiwakeSettei): the breakdowns stand in rows under the headings 内訳 and
    ''' 出力設定; 内訳 chosen in the 出力設定 of the first row and ＯＫ store it as the output kind of breakdown 1 of the
    ''' trial balance (報告式, report 5): '2'. The kinds are put back at the end.
    ''' </summary>
    <Fact>
    Public Sub ABreakdownsOutputChosenInTheStylesBreakdownSettingIsStored()
        Dim headings As String = Nothing
        Dim job As New BMenuJob(Function(f)
                                    If f.Name = "frmZaiFw2UchiwakeSettei" Then
                                        Dim sheet = DirectCast(f.Controls.Find("shtUchiwakeSettei", True).Single(), Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx)
                                        Dim view As DataGridView = BMenuJob.GridView(sheet)
                                        headings = String.Join("|", view.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).Select(Function(c) c.HeaderText))
                                        BMenuJob.Click(sheet, 1, 0)
                                        sheet.EditState = True
                                        view.EditingControl.Text = "内訳"
                                        sheet.EditState = False
                                        Application.DoEvents()
                                        DirectCast(f.Controls.Find("btnOK", True).Single(), Button).PerformClick()
                                        Return True
                                    End If
                                    Dim found = f.Controls.Find("btnUchiwakeSettei", True)
                                    If found.Length = 0 Then Return False
                                    DirectCast(found(0), Button).PerformClick()
                                    BMenuJob.Press(f, 12)
                                    Return True
                                End Function)
        Dim stored As Object = Nothing
        Try
            job.Run("mnuGtShisanhyoOutput", Sub(screen) BMenuJob.Press(screen, 6))
            stored = Db.Scalar("SELECT OutputKbn FROM M_ZaiGokeiUchiwake WHERE JimushoID = '0001' AND NaibuID = 1 AND ChohyoNumber = 5 AND UchiwakeNumber = 1")
        Finally
            Db.Exec("UPDATE M_ZaiGokeiUchiwake SET OutputKbn = N'1' WHERE JimushoID = '0001' AND NaibuID = 1")
        End Try
        Assert.True(job.Errors.Count = 0 AndAlso Not job.Messages.Any(Function(m) m.Contains("エラー")), String.Join(Environment.NewLine, job.Errors.Concat(job.Messages)))
        Assert.Equal("内訳|出力設定", headings)
        Assert.Equal("2", stored)
    End Sub

    ''' <summary>On a style dialog: chooses the paper of that name in its 用紙の種類 list (False if the dialog has no such list or choice).</summary>
    Private Shared Function ChoosePaper(dialog As Form, list As String, paper As String) As Boolean
        Dim found = dialog.Controls.Find(list, True)
        If found.Length = 0 Then Return False
        Dim combo As ComboBox = DirectCast(found(0), ComboBox)
        Dim index As Integer = combo.FindStringExact(paper)
        If index < 0 Then Return False
        combo.SelectedIndex = index
        Return True
    End Function

    ''' <summary>A month typed into a month box and left, as its user does (the search ledger takes its dates when a month is left).</summary>
    Private Shared Sub TypeMonth(ByVal screen As Form, ByVal name As String, ByVal month As String)
        Dim box As Control = screen.Controls.Find(name, True).Single()
        J02SwJobTests.TypeInto(box.Controls.Find("txtTsukiAppoint", True).Single(), month)
        PMsPage01JobTests.Validated(box)
    End Sub

    ''' <summary>The test's April voucher: 普通預金 110,000 to 売上高 (its 11,000 tax kept in the voucher).</summary>
    Friend Shared Sub InsertVoucher(ByVal con As SqlConnection)
        Exec(con, "INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoNumber, DenpyoDate, KariKamokuNaibuID, KariHojoNaibuID, KariKingaku, KariHasseigaku, KariKariUkeShohizei, KariKariBaraiShohizei, KariInputKbn, KariZeiritsuKbn, KariKazeiKbn, KariSeikyuKbn, " &
                          "KashiKamokuNaibuID, KashiHojoNaibuID, KashiKingaku, KashiHasseigaku, KashiKariUkeShohizei, KashiKariBaraiShohizei, KashiInputKbn, KashiZeiritsuKbn, KashiKazeiKbn, KashiSeikyuKbn, Kingaku, Tekiyo, IsZeigakuOverWrite, IsZeigakuDenpyoOmit) " &
                          "VALUES ('0001', 1, @p0, 0, '0', 901, @p1, 2, 0, 110000, 110000, 0, 0, '0', '0', 0, '2', 5, 0, 110000, 110000, 11000, 0, '1', '5', 10, '1', 110000, N'J02売上', 0, 1)",
             SerialNumber, New Date(2026, 4, 10))
    End Sub

    Friend Shared Sub DeleteVoucher(ByVal con As SqlConnection)
        Exec(con, "DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber = @p0", SerialNumber)
    End Sub

    ''' <summary>April purchases from 買掛金: materials, 材料仕入高 (811, a manufacturing cost) 8,080; and a fee, 支払手数料 (741,
    ''' under 販売費及び一般管理費) 20,000.</summary>
    Private Shared Sub InsertMaterialsVoucher(ByVal con As SqlConnection)
        For Each voucher In {(SerialNumber + 4, 25, 8080, "J02材料"), (SerialNumber + 5, 7, 20000, "J02手数料")}
            Exec(con, "INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoNumber, DenpyoDate, KariKamokuNaibuID, KariHojoNaibuID, KariKingaku, KariHasseigaku, KariKariUkeShohizei, KariKariBaraiShohizei, KariInputKbn, KariZeiritsuKbn, KariKazeiKbn, KariSeikyuKbn, " &
                      "KashiKamokuNaibuID, KashiHojoNaibuID, KashiKingaku, KashiHasseigaku, KashiKariUkeShohizei, KashiKariBaraiShohizei, KashiInputKbn, KashiZeiritsuKbn, KashiKazeiKbn, KashiSeikyuKbn, Kingaku, Tekiyo, IsZeigakuOverWrite, IsZeigakuDenpyoOmit) " &
                      "VALUES ('0001', 1, @p0, 0, '0', 905, @p1, @p2, 0, @p3, @p3, 0, 0, '0', '0', 0, '2', 4, 0, @p3, @p3, 0, 0, '0', '0', 0, '2', @p3, @p4, 0, 1)",
                 voucher.Item1, New Date(2026, 4, 15), voucher.Item2, voucher.Item3, voucher.Item4)
        Next
    End Sub

    Private Shared Sub DeleteMaterialsVoucher(ByVal con As SqlConnection)
        Exec(con, "DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber IN (@p0, @p1)", SerialNumber + 4, SerialNumber + 5)
    End Sub

    Friend Shared Sub Exec(ByVal con As SqlConnection, ByVal sql As String, ParamArray values() As Object)
        Using cmd As New SqlCommand(sql, con)
            For i As Integer = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i.ToString(), values(i))
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub

End Class
