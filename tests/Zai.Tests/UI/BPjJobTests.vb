' Drives the project-cost menu jobs end to end through BMenuJob.Run, which opens the menu's screen
' and hands it to a lambda that fills controls, clicks buttons or presses function keys. The
' assertions then read what the screen stored with Db.Scalar, or check the report text captured by
' Printed.Reports. WithProject writes the shared fixture rows under fixed internal IDs, runs the
' test body and deletes them in Finally. PrintIndirectCostAllocation nests its own department,
' voucher and rate inside WithProject. Tests that check figures must run mnuPjKeisan with F10
' before the output job, because the outputs print what that calculation totals. Tests in the same
' xUnit collection run one after another, which keeps the fixed IDs from colliding between tests.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI

''' <summary>
''' The project-cost jobs of 062 (page 15, mnuPj*), behind the project-cost option licence (licenseInfo(1), which the
''' seed doesn't grant): each opened as the menu opens it once the licence is granted, on the seeded client. Where a job
''' needs a project, the test writes what its user sets up first: the project B62 (a project department, KyotsuhiBumon
''' 5, with its dates), 材料仕入高 (811, the seed's manufacturing-cost account) made a project account of the cost element
''' 材料費 (an element Zairyohi of its own, M_ZaiYosoShikibetsu, on a total account 材料費 that 811 totals into: the seed
''' names no cost elements) and, where figures are read, the project's budget of 50,000 on 811 and its April purchase of
''' 8,800; for the allocation, the
''' indirect-cost department B63 with its own April purchase and its rate to B62 (the test's own: no screen writes a rate).
''' The profit-and-loss and allocation sheets print the seed's line of 811 in their cost table (report 1, table 5). All of
''' it, and what the jobs store, is removed at the end.
''' </summary>
<Collection("Database")>
Public Class BPjJobTests

    ''' <summary>
    ''' Internal ID of the project department B62. Every project row (info, budget, balances,
    ''' voucher department) is keyed by it, and WithProject's cleanup loop deletes by it in each
    ''' table it lists.
    ''' </summary>
    Private Const BumonNaibuID As Integer = 99621
    ''' <summary>
    ''' Serial of B62's April purchase voucher. B63's voucher uses SerialNumber + 1, so each voucher
    ''' is deleted by its own serial.
    ''' </summary>
    Private Const SerialNumber As Integer = 99621
    ''' <summary>
    ''' ID of the total account 材料費. It is also written as its GokeiCode, as 811's ShukeisakiNaibuID
    ''' and, in the total-line test, as the report line's quoted account. It shares its value with
    ''' BumonNaibuID, but the two live in different tables.
    ''' </summary>
    Private Const GokeiNaibuID As Integer = 99621
    ''' <summary>
    ''' Internal ID of the indirect-cost department B63. It also serves as KansetsuhiNaibuID in its
    ''' rate row and is the key its cleanup deletes by.
    ''' </summary>
    Private Const KansetsuhiNaibuID As Integer = 99622

    <Fact>
    Public Sub InputStoresTheNewProjectWithItsDates()
        ' The function handed to BMenuJob answers False for every form f. The warning test shows
        ' the other case: it acts on one form itself and returns True.
        Dim job As New BMenuJob(Function(f) False)
        Try
            job.Run("mnuPjInput", Sub(screen)
                                      Find(Of JalnorexTextEditor)(screen, "txtProjectCode").Text = "942"
                                      Find(Of JalnorexTextEditor)(screen, "txtProjectName").Text = "B62登録工事"
                                      Find(Of JalnorexDateTimeEditor2)(screen, "txtDateKaishi").DBValue = New Date(2026, 5, 1)
                                      Find(Of JalnorexDateTimeEditor2)(screen, "txtDateShuryo").DBValue = New Date(2026, 9, 30)
                                      ' Lets the editors' pending change handling run before the
                                      ' affirmation button reads them.
                                      Application.DoEvents()
                                      Find(Of Button)(screen, "btnBaseAffirmation").PerformClick()
                                      Application.DoEvents()
                                  End Sub, behindCheck:=True)
            ' The job collects errors raised while the screen ran, and an empty list means none
            ' surfaced.
            Assert.Empty(job.Errors)
            Assert.Equal("B62登録工事", Db.Scalar("SELECT BumonName FROM M_CmmZaiKomonsakiBumonInfo WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonCode = '942'"))
            ' Joins the project info to its department on BumonNaibuID. CONVERT style 111 formats
            ' each date as yyyy/mm/dd, so both dates compare in one string.
            Assert.Equal("2026/05/01-2026/09/30", Db.Scalar("SELECT CONVERT(nvarchar(10), P.KaishiDate, 111) + '-' + CONVERT(nvarchar(10), P.ShuryoDate, 111) FROM M_ZaiProjectInfo AS P INNER JOIN M_CmmZaiKomonsakiBumonInfo AS B ON B.JimushoID = P.JimushoID AND B.NaibuID = P.NaibuID AND B.BumonNaibuID = P.BumonNaibuID WHERE B.JimushoID = '0001' AND B.NaibuID = 1 AND B.BumonCode = '942'"))
            ' Exactly one history row, of master kind '4' and action '00', is expected for the new
            ' code.
            Assert.Equal(1, CInt(Db.Scalar("SELECT COUNT(*) FROM M_ZaiHistoryMaster WHERE JimushoID = '0001' AND NaibuID = 1 AND Code = '942' AND MasterKbn = '4' AND ActionKbn = '00'")))
        Finally
            ' The project info goes first, because its subquery finds the BumonNaibuID through the
            ' department row that the next statement deletes.
            Db.Exec("DELETE FROM M_ZaiProjectInfo WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID IN (SELECT BumonNaibuID FROM M_CmmZaiKomonsakiBumonInfo WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonCode = '942')")
            Db.Exec("DELETE FROM M_CmmZaiKomonsakiBumonInfo WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonCode = '942'")
            Db.Exec("DELETE FROM M_ZaiHistoryMaster WHERE JimushoID = '0001' AND NaibuID = 1 AND Code = '942' AND MasterKbn = '4'")
        End Try
    End Sub

    <Fact>
    Public Sub OutputNameInputStoresTheChangedTitle()
        ' The current title is read before the screen changes it, so Finally can write it back
        ' whatever the test's outcome.
        Dim original As Object = Db.Scalar("SELECT ChohyoNameKanri FROM M_ZaiProjectChohyoName WHERE JimushoID = '0001' AND NaibuID = 1")
        Dim job As New BMenuJob(Function(f) False)
        Try
            job.Run("mnuPjOutputNameInput", Sub(screen)
                                                ' DBValue is set rather than Text here, unlike the
                                                ' registration test's text editors.
                                                Find(Of JalnorexTextEditor)(screen, "txtChohyoNameKanri").DBValue = "B62管理一覧表"
                                                Find(Of Button)(screen, "btnBaseAffirmation").PerformClick()
                                                Application.DoEvents()
                                            End Sub, behindCheck:=True)
            Assert.Empty(job.Errors)
            Assert.Equal("B62管理一覧表", Db.Scalar("SELECT ChohyoNameKanri FROM M_ZaiProjectChohyoName WHERE JimushoID = '0001' AND NaibuID = 1"))
        Finally
            ' Restores the saved title as a parameter, so the shared seed row is left as the test
            ' found it.
            Db.Exec("UPDATE M_ZaiProjectChohyoName SET ChohyoNameKanri = @p0 WHERE JimushoID = '0001' AND NaibuID = 1", original)
        End Try
    End Sub

    ''' <summary>
    ''' The balance job (frmZaiPjZandakaInput): the project's code typed, the opening balance typed into 811's 残高 under
    ''' the month sheet's headings shows under 期首残高 of the consecutive-months sheet (連月入力), is stored as the
    ''' screen closes and shows again when the project is opened again.
    ''' </summary>
    <Fact>
    Public Sub ZandakaInputStoresTheTypedOpeningBalanceOfTheProject()
        ' These are filled inside the screen lambda and asserted only after Run returns, once the
        ' screen is gone.
        Dim tsukiShown As String = Nothing
        Dim rengetsuShown As String = Nothing
        Dim reopenedShown As String = Nothing
        Dim job As New BMenuJob(Function(f) False)
        ' Renders row 0 of a sheet as "header=formatted value" pairs joined by "|". Only visible
        ' columns wider than 2 pixels are kept, so hidden or collapsed columns never enter the
        ' compared string. Example: "コード=811|科目=材料仕入高|借方=|貸方=|残高=70000".
        Dim seen = Function(grid As Control) String.Join("|", BMenuJob.GridView(grid).Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible AndAlso c.Width > 2).Select(Function(c) c.HeaderText & "=" & Convert.ToString(BMenuJob.GridView(grid)(c.Index, 0).FormattedValue)))
        WithProject(False, Sub()
                               job.Run("mnuPjZandakaInput", Sub(screen)
                                                                ' The code editor sits inside the project-code user
                                                                ' control, so it is searched recursively. Single
                                                                ' throws unless exactly one matches.
                                                                Dim code As Control = Find(Of Control)(screen, "uclProjectCode").Controls.Find("txtBumonCode", True).Single()
                                                                code.Text = "B62"
                                                                ' Raising Validated makes the screen handle the
                                                                ' typed code as though focus had left it, so the
                                                                ' sheet for B62's accounts is in place before it is
                                                                ' read.
                                                                Validated(code)
                                                                ' 811's 残高 clicked (the focus leaves the code for the sheet) and the opening balance typed there
                                                                Dim sheet = Find(Of JalnorexSheetEx)(screen, "shtProjectKamokuZandakaTsuki")
                                                                ' The grid is focused first, so the click at row 0,
                                                                ' column index 4 (the cell the asserted string shows
                                                                ' as 残高) lands as a user's would.
                                                                BMenuJob.GridView(sheet).Focus()
                                                                BMenuJob.Click(sheet, 4, 0)
                                                                PMsPage01JobTests.TypeInto(sheet, 0, 4, "70000")
                                                                tsukiShown = seen(sheet)
                                                                ' Choosing the second input style switches to the
                                                                ' consecutive-months sheet. DoEvents lets that
                                                                ' switch finish before the sheet is read.
                                                                Find(Of RadioButton)(screen, "optInputStyle1").Checked = True
                                                                Application.DoEvents()
                                                                rengetsuShown = seen(Find(Of JalnorexSheetEx)(screen, "shtProjectKamokuZandakaRengetsu"))
                                                                ' Closing the screen is what stores the typed
                                                                ' balance, as the database assertion below relies
                                                                ' on.
                                                                screen.Close()
                                                                Application.DoEvents()
                                                            End Sub, behindCheck:=True)
                               Assert.Empty(job.Errors)
                               Assert.Equal("コード=811|科目=材料仕入高|借方=|貸方=|残高=70000", tsukiShown)
                               ' With only an opening balance and no movements, the assertion
                               ' expects every month and the settlement month to carry the same
                               ' 70000.
                               Assert.Equal("コード=811|科目=材料仕入高|期首残高=70000|4月=70000|5月=70000|6月=70000|7月=70000|8月=70000|9月=70000|10月=70000|11月=70000|12月=70000|1月=70000|2月=70000|3月=70000|決算月=70000", rengetsuShown)
                               ' Account 25 (811), current period, month 0 (the opening row), on the debit side of a debit account.
                               Assert.Equal("25 1 0 70000 0", Db.Scalar("SELECT CAST(KamokuNaibuID AS nvarchar(9)) + ' ' + KiKbn + ' ' + CAST(Tsukisu AS nvarchar(9)) + ' ' + CAST(CAST(KarikataHasseiGaku AS int) AS nvarchar(20)) + ' ' + CAST(CAST(KashikataHasseiGaku AS int) AS nvarchar(20)) FROM M_ZaiProjectKamokuZandaka WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID = @p0", BumonNaibuID))
                               ' The project opened again: the stored opening balance under 残高
                               job.Run("mnuPjZandakaInput", Sub(screen)
                                                                Dim code As Control = Find(Of Control)(screen, "uclProjectCode").Controls.Find("txtBumonCode", True).Single()
                                                                code.Text = "B62"
                                                                ' The same code-and-validate steps as the first run,
                                                                ' so the reopened sheet is loaded from what was
                                                                ' stored.
                                                                Validated(code)
                                                                reopenedShown = seen(Find(Of JalnorexSheetEx)(screen, "shtProjectKamokuZandakaTsuki"))
                                                            End Sub, behindCheck:=True)
                               Assert.Empty(job.Errors)
                               Assert.Equal("コード=811|科目=材料仕入高|借方=|貸方=|残高=70000", reopenedShown)
                           End Sub)
    End Sub

    <Fact>
    Public Sub KeisanTotalsTheProjectsVoucherIntoItsBalance()
        Dim job As New BMenuJob(Function(f) False)
        WithProject(True, Sub()
                              ' F10 starts the cost calculation, which totals B62's April voucher
                              ' into its project balances.
                              job.Run("mnuPjKeisan", Sub(screen) BMenuJob.Press(screen, 10), behindCheck:=True)
                              Assert.Empty(job.Errors)
                              ' The voucher, dated in April, is expected at Tsukisu 1, one after
                              ' the opening row 0 that the balance test writes. Its 8,800 debit is
                              ' summed for account 25 in the current period.
                              Assert.Equal(8800D, CDec(Db.Scalar("SELECT SUM(KarikataHasseiGaku) FROM M_ZaiProjectKamokuZandaka WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID = @p0 AND KamokuNaibuID = 25 AND KiKbn = '1' AND Tsukisu = 1", BumonNaibuID)))
                          End Sub)
    End Sub

    ''' <summary>The cost outputs after the cost calculation (F10 of mnuPjKeisan), April printed: the project's material cost of the month, and where they show it its budget.</summary>
    <Theory>
    <InlineData("mnuPjRengetsuOutput", "ZaiPjGenkaRengetsuOutputEdit", " Zairyo1\(1\): +8,800\r?$", "B62")>
    <InlineData("mnuPjGenkaOutput", "ZaiPjGenkaOutputEdit", " Togetsu1\(1\): +8,800\r?$", "B62")>
    <InlineData("mnuPjDaichoOutput", "ZaiPjDaichoOutputEdit", " Zairyohi\(1\): +8,800\r?$", " ZairyohiYosan: +50,000")>
    <InlineData("mnuPjKanriOutput", "ZaiPjKanriOutputEdit", " PjCode1: B62\r?$", " JikkoYosan1: +50,000")>
    Public Sub CostOutputsPrintTheProjectsFiguresOfTheMonth(menuID As String, report As String, line As String, also As String)
        Dim job As New BMenuJob(Function(f) False)
        Dim reports As String() = Nothing
        ' Printed.Reports captures the reports named report that are produced while its action
        ' runs. The calculation and the output both run inside it, so only their print is
        ' gathered.
        WithProject(True, Sub() reports = Printed.Reports(report, Sub()
                                                                     job.Run("mnuPjKeisan", Sub(screen) BMenuJob.Press(screen, 10), behindCheck:=True)
                                                                     job.Run(menuID, Sub(screen) PrintApril(screen), behindCheck:=True)
                                                                 End Sub))
        Assert.Empty(job.Errors)
        ' Exactly one report is expected, and Assert.Single throws on zero or several.
        Dim text As String = Assert.Single(reports)
        ' Multiline lets $ match at each line end. \r? accepts CRLF endings, and " +" allows the
        ' padding printed before the amount.
        Assert.Matches(New System.Text.RegularExpressions.Regex(line, System.Text.RegularExpressions.RegexOptions.Multiline), text)
        ' This second check is a plain pattern matched anywhere in the text, with no line
        ' anchoring.
        Assert.Matches(also, text)
    End Sub

    ''' <summary>The project profit-and-loss sheet (frmZaiPjSonnekiOutput), April printed after the cost calculation: its user's
    ''' report line (811, in the seed's cost table) shows the project's April purchase in the project's column.</summary>
    <Fact>
    Public Sub SonnekiOutputPrintsTheProjectsPurchaseOnItsLine()
        Dim job As New BMenuJob(Function(f) False)
        Dim reports As String() = Nothing
        ' The same sequence as the cost outputs: F10 first, then the profit-and-loss sheet printed
        ' for April.
        WithProject(True, Sub() reports = Printed.Reports("ZaiPjSonnekiOutputEditControl", Sub()
                                                                                             job.Run("mnuPjKeisan", Sub(screen) BMenuJob.Press(screen, 10), behindCheck:=True)
                                                                                             job.Run("mnuPjSonnekiOutput", Sub(screen) PrintApril(screen), behindCheck:=True)
                                                                                         End Sub))
        Assert.Empty(job.Errors)
        Dim text As String = Assert.Single(reports)
        Assert.Matches(" KamokuName: 材料仕入高", text)
        Assert.Matches(" PjCode1: B62", text)
        ' Only the amount is anchored to its line end, so a longer figure such as 8,8000 cannot
        ' pass.
        Assert.Matches(New System.Text.RegularExpressions.Regex(" HasseiKin1: 8,800\r?$", System.Text.RegularExpressions.RegexOptions.Multiline), text)
    End Sub

    ''' <summary>The project profit-and-loss sheet with a total on its cost table: its user's line 2 of report 1, table 5, the
    ''' total 材料費 that 811 totals into, prints with the seed's line of 811 (the seeded client names no indirect-cost
    ''' output totals, RangePjKansetsuhiOutput). The line is removed at the end.</summary>
    <Fact>
    Public Sub SonnekiOutputPrintsACostTableHoldingATotal()
        Dim job As New BMenuJob(Function(f) False)
        Dim reports As String() = Nothing
        Try
            WithProject(True, Sub()
                                  Db.Exec("INSERT INTO M_ZaiChohyoOrder (JimushoID, NaibuID, ChohyoNumber, HyoKbn, Renban, UchiwakeNumber, NameKbn, SeifuKbn, NameKakkoKbn, KingakuKakkoKbn, KasenKbn, HasseiHyogenKbn, ZeroOutputKbn, CodeOutputKbn, KingakuOutputKbn, HaichiKbn, TokushuLineKbn, TitleNumberingKbn, NameOutPutPos, KamokuTaikeiNaibuID) VALUES ('0001', 1, 1, 5, 2, 0, '0', 'P', '0', '0', '0', '0', '0', '0', 1, '0', 0, 0, 0, 1)")
                                  ' The line quotes the total account by GokeiNaibuID, with code
                                  ' text '9962' matching the total account WithProject writes. The
                                  ' total therefore exists only while WithProject's body runs.
                                  Db.Exec("INSERT INTO M_ZaiChohyoInyoKamoku (JimushoID, NaibuID, ChohyoNumber, HyoKbn, GyoRenban, ShiyoKbn, InyoKamokuKbn, InyoKamokuNaibuID, KamokuCode, KamokuCodeChar, KamokuTaikeiNaibuID) VALUES ('0001', 1, 1, 5, 2, '1', '1', @p0, @p0, '9962', 1)", GokeiNaibuID)
                                  reports = Printed.Reports("ZaiPjSonnekiOutputEditControl", Sub()
                                                                                                job.Run("mnuPjKeisan", Sub(screen) BMenuJob.Press(screen, 10), behindCheck:=True)
                                                                                                job.Run("mnuPjSonnekiOutput", Sub(screen) PrintApril(screen), behindCheck:=True)
                                                                                            End Sub)
                              End Sub)
        Finally
            ' This Finally runs after WithProject's own cleanup, so the report line outlives the
            ' total account it quotes only briefly. It is removed even if the print throws.
            Db.Exec("DELETE FROM M_ZaiChohyoInyoKamoku WHERE JimushoID = '0001' AND NaibuID = 1 AND ChohyoNumber = 1 AND HyoKbn = 5 AND GyoRenban = 2")
            Db.Exec("DELETE FROM M_ZaiChohyoOrder WHERE JimushoID = '0001' AND NaibuID = 1 AND ChohyoNumber = 1 AND HyoKbn = 5 AND Renban = 2")
        End Try
        ' The assertions run after all cleanup, on the text already captured.
        Assert.Empty(job.Errors)
        Dim text As String = Assert.Single(reports)
        Assert.Matches(" KamokuName: 材料仕入高", text)
        Assert.Matches(" KamokuName: 材料費", text)
    End Sub

    ''' <summary>The indirect-cost allocation sheet (frmZaiPjHaifugakuOutput), April printed: the April purchase of the
    ''' indirect-cost department B63, allocated wholly to the project B62 (the test's rate), on the seed's line of 811
    ''' under the department's own column and the project's.</summary>
    <Fact>
    Public Sub HaifugakuOutputPrintsTheAllocatedPurchaseOnItsLine()
        Dim job As New BMenuJob(Function(f) False)
        ' withRate True writes a rate that sends B63's whole purchase to B62.
        Dim reports As String() = PrintIndirectCostAllocation(job, True)
        Assert.Empty(job.Errors)
        Dim text As String = Assert.Single(reports)
        Assert.Matches(" PjCode1: B63", text)
        Assert.Matches(" PjCode2: B62", text)
        Assert.Matches(" KamokuName\(1\): 材料仕入高", text)
        ' The department's own column (what it hands out) and the project's (its share, the whole: rate 100).
        Assert.Matches(New System.Text.RegularExpressions.Regex(" Kingaku1\(1\): +8,800\r?$", System.Text.RegularExpressions.RegexOptions.Multiline), text)
        ' The rate row in PrintIndirectCostAllocation stores HaifuRitsu 1. This expects it printed
        ' as 100.
        Assert.Matches(New System.Text.RegularExpressions.Regex(" Haifuritsu2: 100\r?$", System.Text.RegularExpressions.RegexOptions.Multiline), text)
        Assert.Matches(New System.Text.RegularExpressions.Regex(" Kingaku2\(1\): +8,800\r?$", System.Text.RegularExpressions.RegexOptions.Multiline), text)
    End Sub

    ''' <summary>The allocation sheet (frmZaiPjHaifugakuOutput) printed while the April purchase of the indirect-cost
    ''' department B63 has no rate to any project: before it prints, its warning list (frmZaiFwKansetsuhiWarningList) says
    ''' 未配賦の間接費があります。 and under it B63, its name, period and month in columns that fit the list; いいえ stops the print.</summary>
    <Fact>
    Public Sub HaifugakuOutputWarnsOfTheUnallocatedIndirectCost()
        Dim shown As New List(Of String)()
        Dim job As New BMenuJob(Function(f)
                                    ' Any form other than the warning list gets False, leaving it
                                    ' to the job.
                                    Dim warning = TryCast(f, frmZaiFwKansetsuhiWarningList)
                                    If warning Is Nothing Then Return False
                                    Dim view As DataGridView = BMenuJob.GridView(warning.Controls.Find("shtWarningList", True).Single())
                                    ' Each row as the list shows it: the cells of the columns within its width.
                                    For row As Integer = 0 To view.RowCount - 1
                                        ' Keeps visible columns whose display rectangle ends
                                        ' within the view's width. Each cell's formatted value is
                                        ' trimmed and joined by "|".
                                        shown.Add(String.Join("|", view.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible AndAlso view.GetColumnDisplayRectangle(c.Index, False).Right <= view.DisplayRectangle.Width).Select(Function(c) Convert.ToString(view(c.Index, row).FormattedValue).Trim())))
                                    Next
                                    ' いいえ is clicked, and returning True tells the job this form
                                    ' was dealt with here.
                                    DirectCast(warning.Controls.Find("btnNo", True).Single(), Button).PerformClick()
                                    Return True
                                End Function)
        ' withRate False leaves B63's purchase with no rate row, which is what raises the warning.
        Dim reports As String() = PrintIndirectCostAllocation(job, False)
        Assert.Empty(job.Errors)
        ' Two rows of seven cells each: the message alone in the first cell, then B63, its name,
        ' the period 当期 and month 4 after an empty first cell.
        Assert.Equal({"未配賦の間接費があります。||||||", "|B63|B63間接費|当期|4||"}, shown.ToArray())
        ' No report is captured, because いいえ stopped the print.
        Assert.Empty(reports)
    End Sub

    ''' <summary>Rule of the project registration (frmZaiPjInput): an end date before the start is refused on the end date, and nothing is stored.</summary>
    <Fact>
    Public Sub InputRefusesAnEndDateBeforeTheStart()
        Dim endMarked As Boolean
        ' startMarked starts True, so its assertion passes only if the lambda really ran and read
        ' a cleared flag. endMarked starts False for the same reason.
        Dim startMarked As Boolean = True
        Dim job As New BMenuJob(Function(f) False)
        job.Run("mnuPjInput", Sub(screen)
                                  Dim startDate = Find(Of JalnorexDateTimeEditor2)(screen, "txtDateKaishi")
                                  Dim endDate = Find(Of JalnorexDateTimeEditor2)(screen, "txtDateShuryo")
                                  Find(Of JalnorexTextEditor)(screen, "txtProjectCode").Text = "941"
                                  Find(Of JalnorexTextEditor)(screen, "txtProjectName").Text = "B62工事"
                                  startDate.DBValue = New Date(2026, 6, 1)
                                  ' The end date lies a month before the start, which the screen
                                  ' must refuse.
                                  endDate.DBValue = New Date(2026, 5, 1)
                                  Application.DoEvents()
                                  Find(Of Button)(screen, "btnBaseAffirmation").PerformClick()
                                  Application.DoEvents()
                                  ' The flags are read right after the affirmation, before the
                                  ' clearing steps below reset the editors.
                                  endMarked = endDate.IsError
                                  startMarked = startDate.IsError
                                  ' The entry is cleared, so the screen closes without asking to save it.
                                  endDate.ClearError()
                                  Find(Of JalnorexTextEditor)(screen, "txtProjectCode").Text = ""
                                  Find(Of JalnorexTextEditor)(screen, "txtProjectName").Text = ""
                                  startDate.DBValue = DBNull.Value
                                  endDate.DBValue = DBNull.Value
                                  Application.DoEvents()
                              End Sub, behindCheck:=True)
        Assert.Empty(job.Errors)
        Assert.True(endMarked, "the end date is not marked in error")
        Assert.False(startMarked, "the start date is marked in error")
        ' No department row under code 941 shows the refused entry never reached the database.
        Assert.Equal(0, CInt(Db.Scalar("SELECT COUNT(*) FROM M_CmmZaiKomonsakiBumonInfo WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonCode = '941'")))
    End Sub

    ''' <summary>Rule of the report-name job (frmZaiPjOutputNameInput): a blank title keeps the screen open and stores nothing.</summary>
    <Fact>
    Public Sub OutputNameInputKeepsABlankTitleFromBeingStored()
        ' The seed's budget title is kept both to restore it on the screen and to compare the
        ' stored value after.
        Dim before As Object = Db.Scalar("SELECT ChohyoNameYosan FROM M_ZaiProjectChohyoName WHERE JimushoID = '0001' AND NaibuID = 1")
        Dim staysOpen As Boolean
        Dim job As New BMenuJob(Function(f) False)
        job.Run("mnuPjOutputNameInput", Sub(screen)
                                            Dim title = Find(Of JalnorexTextEditor)(screen, "txtChohyoNameYosan")
                                            title.DBValue = ""
                                            Find(Of Button)(screen, "btnBaseAffirmation").PerformClick()
                                            Application.DoEvents()
                                            ' The screen counts as open only if it is not disposed
                                            ' and still visible after the affirmation.
                                            staysOpen = Not screen.IsDisposed AndAlso screen.Visible
                                            ' Putting the old title back lets the screen close
                                            ' with a valid title. If it had closed, there is
                                            ' nothing to restore.
                                            If staysOpen Then title.DBValue = before
                                        End Sub, behindCheck:=True)
        Assert.Empty(job.Errors)
        Assert.True(staysOpen, "the screen closed with a blank title")
        ' The stored title must equal the one read before, showing the blank was never written.
        Assert.Equal(before, Db.Scalar("SELECT ChohyoNameYosan FROM M_ZaiProjectChohyoName WHERE JimushoID = '0001' AND NaibuID = 1"))
    End Sub

    ''' <summary>The budget job (frmZaiPjYosanInput): an amount typed on 811 is stored as the screen closes and shown again.</summary>
    <Fact>
    Public Sub YosanInputKeepsTheTypedBudgetOfTheProject()
        Dim shown As String = Nothing
        Dim job As New BMenuJob(Function(f) False)
        ' Without figures no budget row exists beforehand, so the only budget row for 811 is the
        ' one the screen stores.
        WithProject(False, Sub()
                               ' The first run types and closes, which stores the amount. The
                               ' second run reopens the project and only reads.
                               For Each typing As Boolean In {True, False}
                                   job.Run("mnuPjYosanInput", Sub(screen)
                                                                  Dim code As Control = Find(Of Control)(screen, "uclProjectCode").Controls.Find("txtBumonCode", True).Single()
                                                                  code.Text = "B62"
                                                                  Validated(code)
                                                                  Dim sheet = Find(Of JalnorexSheetEx)(screen, "shtProjectYosan")
                                                                  ' Rows are scanned for the one whose first column
                                                                  ' reads 811. Other accounts are skipped.
                                                                  For row As Integer = 0 To sheet.MaxRows - 1
                                                                      If sheet(0, row).Text <> "811" Then Continue For
                                                                      If typing Then
                                                                          ' Column 2 of the row holds the budget. EditState
                                                                          ' True opens the cell's editing control, and False
                                                                          ' ends the edit so the typed text is taken into the
                                                                          ' cell.
                                                                          sheet.ActivePosition = New GrapeCity.Win.ElTabelle.Position(2, row)
                                                                          sheet.EditState = True
                                                                          sheet.Controls.OfType(Of DataGridView)().Single().EditingControl.Text = "60000"
                                                                          sheet.EditState = False
                                                                          Application.DoEvents()
                                                                      Else
                                                                          ' The reopened sheet shows the stored amount
                                                                          ' formatted with a thousands separator, 60,000.
                                                                          shown = sheet(2, row).Text
                                                                      End If
                                                                  Next
                                                                  ' Closing is what stores the typed budget, as the
                                                                  ' database assertion below relies on.
                                                                  screen.Close()
                                                                  Application.DoEvents()
                                                              End Sub, behindCheck:=True)
                               Next
                               Assert.Empty(job.Errors)
                               Assert.Equal(60000D, CDec(Db.Scalar("SELECT YosanGaku FROM M_ZaiProjectYosan WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID = @p0 AND KamokuNaibuID = 25", BumonNaibuID)))
                               Assert.Equal("60,000", shown)
                           End Sub)
    End Sub

    ''' <summary>The allocation job (frmZaiPjHaifusakiInput): an indirect-cost department typed on a blank line (name, then code: the code sorts the line into place) is stored as the screen closes and shown again.</summary>
    <Fact>
    Public Sub HaifusakiInputKeepsTheTypedIndirectCostDepartment()
        Dim shown As String = Nothing
        Dim job As New BMenuJob(Function(f) False)
        Try
            ' The first run types a new department and closes. The second reopens the list and
            ' reads the stored name back.
            For Each typing As Boolean In {True, False}
                job.Run("mnuPjHaifusakiInput", Sub(screen)
                                                   Dim sheet = Find(Of JalnorexMultiRowSheetEx)(screen, "dgdKansetsuhi")
                                                   Dim view As DataGridView = sheet.Controls.OfType(Of DataGridView)().Single()
                                                   For row As Integer = 0 To sheet.MaxMRows - 1
                                                       ' Only the first line whose code cell is blank is
                                                       ' used, and Exit For stops after it is typed.
                                                       If typing AndAlso sheet(row, 0, 0).Text.Trim() = "" Then
                                                           ' The name goes in column 1 before the code in
                                                           ' column 0, because typing the code sorts the line
                                                           ' into place.
                                                           For Each typed In {New With {.Column = 1, .Text = "B62間接費"}, New With {.Column = 0, .Text = "B63"}}
                                                               sheet.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(row, typed.Column, 0)
                                                               sheet.EditState = True
                                                               view.EditingControl.Text = typed.Text
                                                               sheet.EditState = False
                                                               Application.DoEvents()
                                                           Next
                                                           Exit For
                                                       ElseIf Not typing AndAlso sheet(row, 0, 0).Text.Trim() = "B63" Then
                                                           shown = sheet(row, 1, 0).Text
                                                       End If
                                                   Next
                                                   screen.Close()
                                                   Application.DoEvents()
                                               End Sub, behindCheck:=True)
            Next
            Assert.Empty(job.Errors)
            ' The department must be stored with KyotsuhiBumon '6', the value the fixtures give
            ' indirect-cost departments.
            Assert.Equal("B62間接費", Db.Scalar("SELECT BumonName FROM M_CmmZaiKomonsakiBumonInfo WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonCode = 'B63' AND KyotsuhiBumon = '6'"))
            Assert.Equal("B62間接費", shown)
        Finally
            ' The department and its history rows of master kind '5' are removed whether or not
            ' the assertions passed.
            Db.Exec("DELETE FROM M_CmmZaiKomonsakiBumonInfo WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonCode = 'B63'")
            Db.Exec("DELETE FROM M_ZaiHistoryMaster WHERE JimushoID = '0001' AND NaibuID = 1 AND Code = 'B63' AND MasterKbn = '5'")
        End Try
    End Sub

    ''' <summary>The allocation job (frmZaiPjHaifusakiInput): the indirect-cost department holding the highest internal ID (B64)
    ''' deleted with F8 and B63 typed on a blank line: as the screen closes B63 is stored under an ID of its own, not B64's.</summary>
    <Fact>
    Public Sub HaifusakiInputGivesTheNewDepartmentAnIdOfItsOwn()
        Dim job As New BMenuJob(Function(f) False)
        ' The next free ID is one above the current maximum, or 1 when there are none, so B64
        ' holds the highest ID once inserted.
        Dim deletedID As Integer = CInt(Db.Scalar("SELECT COALESCE(MAX(BumonNaibuID), 0) + 1 FROM M_CmmZaiKomonsakiBumonInfo WHERE JimushoID = '0001' AND NaibuID = 1"))
        Try
            Db.Exec("INSERT INTO M_CmmZaiKomonsakiBumonInfo (JimushoID, NaibuID, BumonNaibuID, BumonCode, BumonName, Furigana, KyotsuhiBumon, BumonLevel, JigyoKbn, HaifuGakuKbn, SortNumber) VALUES ('0001', 1, @p0, 'B64', N'B64間接費', '', '6', '0', '0', '0', 1)", deletedID)
            job.Run("mnuPjHaifusakiInput", Sub(screen)
                                               Dim sheet = Find(Of JalnorexMultiRowSheetEx)(screen, "dgdKansetsuhi")
                                               Dim view As DataGridView = sheet.Controls.OfType(Of DataGridView)().Single()
                                               For row As Integer = 0 To sheet.MaxMRows - 1
                                                   ' The B64 line is selected and F8 deletes it on the
                                                   ' screen, leaving its ID the highest one freed.
                                                   If sheet(row, 0, 0).Text.Trim() = "B64" Then
                                                       sheet.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(row, 0, 0)
                                                       Application.DoEvents()
                                                       BMenuJob.Press(screen, 8)
                                                       Application.DoEvents()
                                                       Exit For
                                                   End If
                                               Next
                                               ' A fresh scan after the deletion finds the first
                                               ' blank line for B63, typed name first and then
                                               ' code.
                                               For row As Integer = 0 To sheet.MaxMRows - 1
                                                   If sheet(row, 0, 0).Text.Trim() = "" Then
                                                       For Each typed In {New With {.Column = 1, .Text = "B63間接費"}, New With {.Column = 0, .Text = "B63"}}
                                                           sheet.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(row, typed.Column, 0)
                                                           sheet.EditState = True
                                                           view.EditingControl.Text = typed.Text
                                                           sheet.EditState = False
                                                           Application.DoEvents()
                                                       Next
                                                       Exit For
                                                   End If
                                               Next
                                               screen.Close()
                                               Application.DoEvents()
                                           End Sub, behindCheck:=True)
            Assert.Empty(job.Errors)
            ' B64 must be gone after the close, so the deletion was stored.
            Assert.Equal(0, CInt(Db.Scalar("SELECT COUNT(*) FROM M_CmmZaiKomonsakiBumonInfo WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonCode = 'B64'")))
            ' B63's stored ID must differ from the one B64 held, even though B64's row no longer
            ' exists.
            Assert.NotEqual(deletedID, CInt(Db.Scalar("SELECT BumonNaibuID FROM M_CmmZaiKomonsakiBumonInfo WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonCode = 'B63' AND KyotsuhiBumon = '6'")))
        Finally
            ' Both codes are cleared along with their history rows, whichever of them remain.
            Db.Exec("DELETE FROM M_CmmZaiKomonsakiBumonInfo WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonCode IN ('B63', 'B64')")
            Db.Exec("DELETE FROM M_ZaiHistoryMaster WHERE JimushoID = '0001' AND NaibuID = 1 AND Code IN ('B63', 'B64') AND MasterKbn = '5'")
        End Try
    End Sub

    ''' <summary>Writes the project (and, with figures, its budget and April purchase), runs the body, removes them and what the jobs stored.</summary>
    Private Shared Sub WithProject(withFigures As Boolean, body As Action)
        ' Counts the client's account balances before the body. If there were none, every row the
        ' jobs wrote there is deleted afterwards, and existing rows are left alone.
        Dim balances As Integer = CInt(Db.Scalar("SELECT COUNT(*) FROM M_ZaiKamokuZandaka WHERE JimushoID = '0001' AND NaibuID = 1"))
        ' 811's element kind and total account are saved, so Finally can put them back after the
        ' body has run with its own values.
        Dim yoso As Object = Db.Scalar("SELECT YosoKbn FROM M_ZaiKanjoKamoku WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuNaibuID = 25")
        Dim shukeisaki As Object = Db.Scalar("SELECT ShukeisakiNaibuID FROM M_ZaiKanjoKamoku WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuNaibuID = 25")
        Try
            ' B62 is written with KyotsuhiBumon '5', the project department kind.
            Db.Exec("INSERT INTO M_CmmZaiKomonsakiBumonInfo (JimushoID, NaibuID, BumonNaibuID, BumonCode, BumonName, Furigana, KyotsuhiBumon, BumonLevel, JigyoKbn, HaifuGakuKbn, SortNumber) VALUES ('0001', 1, @p0, 'B62', N'B62工事', '', '5', '0', '0', '0', 1)", BumonNaibuID)
            ' The project's dates span a whole year starting in April, which covers the April
            ' voucher.
            Db.Exec("INSERT INTO M_ZaiProjectInfo (JimushoID, NaibuID, BumonNaibuID, KaishiDate, ShuryoDate, KanseiSetteiKbn, BumonCode) VALUES ('0001', 1, @p0, @p1, @p2, 0, 'B62')", BumonNaibuID, New Date(2026, 4, 1), New Date(2027, 3, 31))
            Db.Exec("INSERT INTO M_ZaiYosoShikibetsu (JimushoID, NaibuID, YosoShikibetsuID, YosoKbn, KamokuKbn) VALUES ('0001', 1, 'Zairyohi', 'Z9', '1')")
            Db.Exec("INSERT INTO M_ZaiGokeiKamoku (JimushoID, NaibuID, GokeiNaibuID, GokeiCode, GokeiCodeChar, GokeiName, HyojiName, YosoKbn, KariKashiKbn, BSPLKbn, ShiyoKbn, HyoKbn, GyoKbn, LevelKbn, SeifuKbn, ShukeisakiNaibuID, BumonShiyoKbn, ProjectShiyoKbn) VALUES ('0001', 1, @p0, @p0, '9962', N'材料費', N'材料費', 'Z9', '0', 'P', '1', 0, 0, '0', '0', 0, 0, 1)", GokeiNaibuID)
            ' Makes 811 (account 25) a project account of element Z9 that totals into 材料費. The
            ' element and total written just above must exist for it.
            Db.Exec("UPDATE M_ZaiKanjoKamoku SET ProjectShiyoKbn = 1, YosoKbn = 'Z9', ShukeisakiNaibuID = @p0 WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuNaibuID = 25", GokeiNaibuID)
            If withFigures Then
                ' The budget of 50,000 on 811 that the ledger and management outputs print.
                Db.Exec("INSERT INTO M_ZaiProjectYosan (JimushoID, NaibuID, BumonNaibuID, KamokuNaibuID, YosanGaku) VALUES ('0001', 1, @p0, 25, 50000)", BumonNaibuID)
                ' Debits 8,800 on account 25 for department B62 against account 1, dated in April.
                Db.Exec("INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoDate, KariKamokuNaibuID, KariBumonNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku) VALUES ('0001', 1, @p0, 0, '0', @p1, 25, @p2, 8800, 1, 8800, 8800)",
                        SerialNumber, New Date(2026, 4, 25), BumonNaibuID)
            End If
            body()
        Finally
            ' The voucher is removed first. The loop then deletes by B62's ID the budget, the
            ' balances the calculation wrote, the project info and the department.
            Db.Exec("DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber = @p0", SerialNumber)
            For Each table As String In {"M_ZaiProjectYosan", "M_ZaiProjectKamokuZandaka", "M_ZaiBumonKamokuZandaka", "M_ZaiProjectInfo", "M_CmmZaiKomonsakiBumonInfo"}
                Db.Exec("DELETE FROM " & table & " WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID = @p0", BumonNaibuID)
            Next
            ' Balances the jobs created are removed only when the client had none before.
            If balances = 0 Then Db.Exec("DELETE FROM M_ZaiKamokuZandaka WHERE JimushoID = '0001' AND NaibuID = 1")
            ' 811 is pointed back at its saved total account before that total is deleted, and
            ' ProjectShiyoKbn is set to 0.
            Db.Exec("UPDATE M_ZaiKanjoKamoku SET ProjectShiyoKbn = 0, YosoKbn = @p0, ShukeisakiNaibuID = @p1 WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuNaibuID = 25", yoso, shukeisaki)
            Db.Exec("DELETE FROM M_ZaiGokeiKamoku WHERE JimushoID = '0001' AND NaibuID = 1 AND GokeiNaibuID = @p0", GokeiNaibuID)
            Db.Exec("DELETE FROM M_ZaiYosoShikibetsu WHERE JimushoID = '0001' AND NaibuID = 1 AND YosoShikibetsuID = 'Zairyohi' AND YosoKbn = 'Z9'")
        End Try
    End Sub

    ''' <summary>Writes the project, the indirect-cost department B63 with its April purchase (and, withRate, its rate to the
    ''' project: the test's own setup, as no screen writes M_ZaiProjectHaifuRitsu; 031's year-end transfer,
    ''' ZaiTransferLogic.UpdateZaiProjectHaifuRitsu, only carries next year's rates over, and nothing starts it), runs the
    ''' cost calculation and prints April's allocation sheet (frmZaiPjHaifugakuOutput); removes them and what the jobs stored.</summary>
    Private Shared Function PrintIndirectCostAllocation(job As BMenuJob, withRate As Boolean) As String()
        ' Filled inside the nested lambdas and returned once WithProject has cleaned up.
        Dim reports As String() = Nothing
        ' Without figures B62 has no voucher or budget, so B63's purchase is the only cost the
        ' calculation sees.
        WithProject(False, Sub()
                               Try
                                   ' B63 is written with KyotsuhiBumon '6', the indirect-cost
                                   ' department kind.
                                   Db.Exec("INSERT INTO M_CmmZaiKomonsakiBumonInfo (JimushoID, NaibuID, BumonNaibuID, BumonCode, BumonName, Furigana, KyotsuhiBumon, BumonLevel, JigyoKbn, HaifuGakuKbn, SortNumber) VALUES ('0001', 1, @p0, 'B63', N'B63間接費', '', '6', '0', '0', '0', 1)", KansetsuhiNaibuID)
                                   ' One rate row for the current period and month 1, with
                                   ' HaifuRitsu 1 from B63 to B62.
                                   If withRate Then Db.Exec("INSERT INTO M_ZaiProjectHaifuRitsu (JimushoID, NaibuID, KiKbn, KansetsuhiNaibuID, BumonNaibuID, Tsukisu, HaifuRitsu, HaifuRitsuKessanNashi, HasuFutan, HasuFutanKessanNashi, HaifuKijunGaku, HaifuKijunGakuKessanNashi) VALUES ('0001', 1, '1', @p0, @p1, 1, 1, 1, 0, 0, 0, 0)", KansetsuhiNaibuID, BumonNaibuID)
                                   ' B63's own purchase of 8,800 on account 25, using the next
                                   ' serial so that both vouchers can coexist and be deleted
                                   ' separately.
                                   Db.Exec("INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoDate, KariKamokuNaibuID, KariBumonNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku) VALUES ('0001', 1, @p0, 0, '0', @p1, 25, @p2, 8800, 1, 8800, 8800)",
                                           SerialNumber + 1, New Date(2026, 4, 25), KansetsuhiNaibuID)
                                   reports = Printed.Reports("ZaiPjHaifugakuOutputEdit", Sub()
                                                                                             job.Run("mnuPjKeisan", Sub(screen) BMenuJob.Press(screen, 10), behindCheck:=True)
                                                                                             job.Run("mnuPjHaifugakuOutput", Sub(screen) PrintApril(screen), behindCheck:=True)
                                                                                         End Sub)
                               Finally
                                   Db.Exec("DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber = @p0", SerialNumber + 1)
                                   ' The allocation rows the calculation may have written for B63
                                   ' are removed along with its rate.
                                   Db.Exec("DELETE FROM M_ZaiProjectHaifuHassei WHERE JimushoID = '0001' AND NaibuID = 1 AND KansetsuhiNaibuID = @p0", KansetsuhiNaibuID)
                                   Db.Exec("DELETE FROM M_ZaiProjectHaifuRitsu WHERE JimushoID = '0001' AND NaibuID = 1 AND KansetsuhiNaibuID = @p0", KansetsuhiNaibuID)
                                   ' This inner Finally runs before WithProject's, so B63's
                                   ' balances and department row are gone before B62's cleanup
                                   ' starts.
                                   For Each table As String In {"M_ZaiProjectKamokuZandaka", "M_ZaiBumonKamokuZandaka", "M_CmmZaiKomonsakiBumonInfo"}
                                       Db.Exec("DELETE FROM " & table & " WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID = @p0", KansetsuhiNaibuID)
                                   Next
                               End Try
                           End Sub)
        Return reports
    End Function

    ''' <summary>An output screen's April (the months it has) printed as PDF.</summary>
    Private Shared Sub PrintApril(screen As Form)
        ' Output screens have either a from-to month pair or a single month editor. Each name is
        ' searched, and names a screen lacks simply match nothing.
        For Each name As String In {"uclFromOutputMonth", "uclToOutputMonth", "uclOutputMonth"}
            For Each editor In screen.Controls.Find(name, True).OfType(Of ZaiFwTsukiAppointTextEditor)()
                ' Month 4 is April, as the month headings of the balance test show.
                editor.Value = 4
            Next
        Next
        ' PDF output is chosen. Find throws if the screen has no such option.
        Find(Of RadioButton)(screen, "optPdf").Checked = True
        ' F9 starts the print, which Printed.Reports captures.
        BMenuJob.Press(screen, 9)
    End Sub

    ''' <summary>
    ''' Searches the whole control tree for the name. Single throws when none or several match, and
    ''' DirectCast throws when the control is not of type T.
    ''' </summary>
    Private Shared Function Find(Of T As Control)(screen As Form, name As String) As T
        Return DirectCast(screen.Controls.Find(name, True).Single(), T)
    End Function

    Private Shared Sub Validated(c As Control)
        ' OnValidated is protected on Control, so it is invoked through reflection. That raises
        ' the control's Validated handlers without moving focus.
        GetType(Control).GetMethod("OnValidated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
        ' Lets any work those handlers posted run before the caller reads the screen.
        Application.DoEvents()
    End Sub

End Class
