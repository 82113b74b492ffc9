Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.UI

''' <summary>
''' The jobs of page 06 (経営分析資料出力処理), each pressed on its own menu button as its user does.
''' </summary>
<Collection("Database")>
Public Class J06KbJobTests

    ''' <summary>
    ''' 06-31 固定費比率: the list shows the client's expense accounts (仕入高 611, 給料手当 721, 接待交際費 731, 支払手数料 741,
    ''' 材料仕入高 811) with their ratios; the account code 741 typed into 科目コード takes the cursor to its current-term ratio,
    ''' 40 typed there and 確認 saves it, and the screen opened again shows it.
    ''' </summary>
    <Fact>
    Public Sub FixedCostRatioTypedIsSavedAndShownAgain()
        Dim listed As New List(Of String)()
        Dim cursorAt As String = Nothing, shownAgain As String = Nothing
        Dim stored As Decimal = -1
        Dim job As New BMenuJob(Function(f) False)
        Try
            job.Run("mnuKbKoteihiHiritsuInput", Sub(screen)
                                                     Dim sheet = DirectCast(screen.Controls.Find("dgdKoteihiHiritsuInfo", True).Single(), JalnorexMultiRowSheetEx)
                                                     For r As Integer = 0 To sheet.MaxMRows - 1
                                                         listed.Add(sheet(r, 0, 0).Text & " " & sheet(r, 1, 0).Text)
                                                     Next
                                                     J02SwJobTests.TypeInto(screen.Controls.Find("uclAtamadashiKamokuCode", True).Single(), "741")
                                                     screen.Controls.Find("optCursorIdoSettei0", True).Single().Focus()
                                                     Application.DoEvents()
                                                     Dim at = sheet.ActivePosition
                                                     cursorAt = sheet(at.MRow, 0, 0).Text & " column " & at.Column
                                                     sheet(at.MRow, at.Column, at.Row).Value = 40
                                                     DirectCast(screen.Controls.Find("btnBaseAffirmation", True).Single(), Button).PerformClick()
                                                     Application.DoEvents()
                                                     Dim again As Form = job.Open("mnuKbKoteihiHiritsuInput")
                                                     Dim sheetAgain = DirectCast(again.Controls.Find("dgdKoteihiHiritsuInfo", True).Single(), JalnorexMultiRowSheetEx)
                                                     For r As Integer = 0 To sheetAgain.MaxMRows - 1
                                                         If sheetAgain(r, 0, 0).Text = "741" Then shownAgain = sheetAgain(r, 2, 0).Text
                                                     Next
                                                 End Sub)
        Finally
            Using con As SqlConnection = Connection.Create("Pap05DB")
                con.Open()
                stored = CDec(New SqlCommand("SELECT KoteihiHiritsu FROM M_ZaiKoteihiHiritsu WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuCode = 741 AND KiKbn = '1'", con).ExecuteScalar())
                J02GtOutputJobTests.Exec(con, "UPDATE M_ZaiKoteihiHiritsu SET KoteihiHiritsu = 0 WHERE JimushoID = '0001' AND NaibuID = 1")
            End Using
        End Try
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
        Assert.Equal({"611 仕入高", "721 給料手当", "731 接待交際費", "741 支払手数料", "811 材料仕入高"}, listed)
        Assert.Equal("741 column 2", cursorAt)
        Assert.Equal(40D, stored)
        Assert.Equal("40", shownAgain)
    End Sub

    ''' <summary>
    ''' 06-31: 741 typed into 科目コード takes the cursor to its row; on its previous-term cell F8 (列複写) copies the column
    ''' from its left neighbour and the cursor moves one column right on the same row (before: up to the first row).
    ''' </summary>
    <Fact>
    Public Sub ColumnCopyKeepsTheCursorOnItsRow()
        Dim cursorAt As String = Nothing
        Dim job As New BMenuJob(Function(f) False)
        Try
            job.Run("mnuKbKoteihiHiritsuInput", Sub(screen)
                                                     Dim sheet = DirectCast(screen.Controls.Find("dgdKoteihiHiritsuInfo", True).Single(), JalnorexMultiRowSheetEx)
                                                     J02SwJobTests.TypeInto(screen.Controls.Find("uclAtamadashiKamokuCode", True).Single(), "741")
                                                     screen.Controls.Find("optCursorIdoSettei0", True).Single().Focus()
                                                     Application.DoEvents()
                                                     ' a click on the row's previous-term cell
                                                     BMenuJob.Click(sheet, 3, sheet.ActivePosition.MRow)
                                                     BMenuJob.Press(screen, 8)
                                                     Dim at = sheet.ActivePosition
                                                     cursorAt = sheet(at.MRow, 0, 0).Text & " column " & at.Column
                                                 End Sub)
        Finally
            Db.Exec("UPDATE M_ZaiKoteihiHiritsu SET KoteihiHiritsu = 0 WHERE JimushoID = '0001' AND NaibuID = 1")
        End Try
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
        Assert.Equal("741 column 4", cursorAt)
    End Sub

    ''' <summary>
    ''' 06-31 with a salary of July (7/25 給料手当 721 / 普通預金 131, 25,000): 721 typed into 科目コード takes the cursor to
    ''' its row, 100 typed there and 確認 save it; 06-51 比較損益分岐点図, July and F9, F10, PDF and F9 print the salary as
    ''' 固定費, of the month and cumulative (721 was not listed: 給料手当 counted as wholly variable, 固定費 0).
    ''' </summary>
    <Fact>
    Public Sub SalariesWhollyFixedIn0631AreTheFixedCostOf0651()
        Dim cursorAt As String = Nothing
        Dim reports As String() = Nothing
        Dim job As New BMenuJob(Function(f)
                                    If f.Name <> "frmZaiKb2GraphPrint" Then Return False
                                    DirectCast(f.Controls.Find("optPdf", True).Single(), RadioButton).Checked = True
                                    BMenuJob.Press(f, 9)
                                    Return False
                                End Function)
        Try
            Db.Exec("INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoDate, KariKamokuNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku) VALUES ('0001', 1, 8800731, 0, '0', @p0, 37, 25000, 2, 25000, 25000)", New Date(2026, 7, 25))
            job.Run("mnuKbKoteihiHiritsuInput", Sub(screen)
                                                     Dim sheet = DirectCast(screen.Controls.Find("dgdKoteihiHiritsuInfo", True).Single(), JalnorexMultiRowSheetEx)
                                                     J02SwJobTests.TypeInto(screen.Controls.Find("uclAtamadashiKamokuCode", True).Single(), "721")
                                                     screen.Controls.Find("optCursorIdoSettei0", True).Single().Focus()
                                                     Application.DoEvents()
                                                     Dim at = sheet.ActivePosition
                                                     cursorAt = sheet(at.MRow, 0, 0).Text & " column " & at.Column
                                                     sheet(at.MRow, at.Column, at.Row).Value = 100
                                                     DirectCast(screen.Controls.Find("btnBaseAffirmation", True).Single(), Button).PerformClick()
                                                     Application.DoEvents()
                                                     reports = Printed.Reports("ZaiKbHikakuSonnekiBunkitenOutputEdit", Sub()
                                                                                                                             Dim graph As Form = job.Open("mnuKb2HikakuSonnekiBunkiten")
                                                                                                                             DirectCast(graph.Controls.Find("uclShiteiTsuki", True).Single(), Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor).Value = 7
                                                                                                                             BMenuJob.Press(graph, 9)
                                                                                                                             BMenuJob.Press(graph, 10)
                                                                                                                         End Sub)
                                                 End Sub)
        Finally
            Db.Exec("UPDATE M_ZaiKoteihiHiritsu SET KoteihiHiritsu = 0 WHERE JimushoID = '0001' AND NaibuID = 1")
            Db.Exec("DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber = 8800731")
        End Try
        ' The report logs that the chart image is no metafile (Mono's GDI+ writes none) and prints it as it is.
        Dim errors = job.Errors.Where(Function(x) Not x.Contains("チャートイメージ補正エラー")).ToList()
        Assert.True(errors.Count = 0, String.Join(Environment.NewLine, errors))
        Assert.Equal("721 column 2", cursorAt)
        Dim text As String = Assert.Single(reports)
        Assert.Matches("Komento2#02: +25,000\r?\n", text)
        Assert.Matches("Komento4#04: +25,000\r?\n", text)
    End Sub

    ''' <summary>
    ''' 06-31's account chooser (089 frmZaiFwKamokuGuideForm, shown as 科目コード takes the cursor) lists the accounts on its
    ''' book under its kind buttons (全て 資産 ...): the list's header and first row (611) are not under the buttons.
    ''' </summary>
    <Fact>
    Public Sub AccountChooserListsTheAccountsBelowItsKindButtons()
        Dim first As String = Nothing, listTop As Integer, buttonsBottom As Integer
        Dim job As New BMenuJob(Function(f) False)
        job.Run("mnuKbKoteihiHiritsuInput", Sub(screen)
                                                 screen.Controls.Find("uclAtamadashiKamokuCode", True).Single().Focus()
                                                 Application.DoEvents()
                                                 Dim chooser As Form = Application.OpenForms.Cast(Of Form)().Single(Function(f) f.GetType().Name = "frmZaiFwKamokuGuideForm" AndAlso f.Visible)
                                                 Dim list = DirectCast(chooser.Controls.Find("DgdGuide", True).Single(), GrapeCity.Win.ElTabelle.Sheet)
                                                 first = list(0, 0).Text
                                                 listTop = list.PointToScreen(System.Drawing.Point.Empty).Y
                                                 Dim all As Control = chooser.Controls.Find("btnAll", True).Single()
                                                 buttonsBottom = all.PointToScreen(New System.Drawing.Point(0, all.Height)).Y
                                             End Sub)
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
        Assert.Equal("611", first)
        Assert.True(listTop >= buttonsBottom, "list top " & listTop & " under the kind buttons, whose bottom is " & buttonsBottom)
    End Sub

    ''' <summary>
    ''' 06-32 資金繰: 1000 typed in the first month of 売上代金回収 and 確認 save it, the screen opened again shows it; F9 opens
    ''' the print dialog within the screen, which prints the list with the amount (PDF, F9).
    ''' </summary>
    <Fact>
    Public Sub CashFlowAmountTypedIsSavedShownAgainAndPrinted()
        Dim shownAgain As String = Nothing, dialog As Drawing.Rectangle, screenArea As Drawing.Rectangle
        Dim job As New BMenuJob(Function(f)
                                    dialog = f.Bounds
                                    screenArea = Screen.FromControl(f).WorkingArea
                                    DirectCast(f.Controls.Find("optPdf", True).Single(), RadioButton).Checked = True
                                    BMenuJob.Press(f, 9)
                                    Return False
                                End Function)
        Dim report As String() = Nothing
        Try
            report = Printed.Reports("ZaiKbShikinguriOutputEdit",
                Sub() job.Run("mnuKbShikinguriInput", Sub(screen)
                                                          Dim sheet = DirectCast(screen.Controls.Find("shtShikinguriEntry", True).Single(), JalnorexSheetEx)
                                                          sheet.ActivePosition = New GrapeCity.Win.ElTabelle.Position(2, 0)
                                                          sheet(2, 0).Value = 1000
                                                          DirectCast(screen.Controls.Find("btnBaseAffirmation", True).Single(), Button).PerformClick()
                                                          Application.DoEvents()
                                                          Dim again As Form = job.Open("mnuKbShikinguriInput")
                                                          Dim sheetAgain = DirectCast(again.Controls.Find("shtShikinguriEntry", True).Single(), JalnorexSheetEx)
                                                          shownAgain = sheetAgain(1, 0).Text & " " & sheetAgain.ColumnHeaders(2, 0).Caption & " " & sheetAgain(2, 0).Text
                                                          BMenuJob.Press(again, 9)
                                                      End Sub))
        Finally
            Using con As SqlConnection = Connection.Create("Pap05DB")
                con.Open()
                J02GtOutputJobTests.Exec(con, "DELETE FROM M_ZaiShikinGuri WHERE JimushoID = '0001' AND NaibuID = 1")
            End Using
        End Try
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
        Assert.Equal("売上代金回収 4月 1,000", shownAgain)
        Assert.True(screenArea.Contains(dialog), dialog.ToString() & " in " & screenArea.ToString())
        Assert.Contains("1,000", report.Single())
    End Sub

    ''' <summary>
    ''' 06-32 資金繰: in the first month of 売上代金回収 1000 typed and Enter, then 2000 typed into the cell Enter went to (the next
    ''' month, 横移動) and Enter; 確認 saves both, the screen opened again shows them.
    ''' </summary>
    <Fact>
    Public Sub CashFlowTwoAmountsTypedWithEnterAreBothSaved()
        Dim shownAgain As String = Nothing
        Dim job As New BMenuJob(Function(f) False)
        Try
            job.Run("mnuKbShikinguriInput", Sub(screen)
                                                Dim sheet = DirectCast(screen.Controls.Find("shtShikinguriEntry", True).Single(), JalnorexSheetEx)
                                                Dim view As DataGridView = sheet.Controls.OfType(Of DataGridView)().Single()
                                                sheet.Focus()
                                                sheet.ActivePosition = New GrapeCity.Win.ElTabelle.Position(2, 0)
                                                Application.DoEvents()
                                                For Each amount As String In {"1000", "2000"}
                                                    Dim target As Control = FocusedIn(screen)
                                                    If target Is sheet OrElse sheet.Contains(target) Then
                                                        ' typing into the grid's cell opens its edit box with the text
                                                        sheet.EditState = True
                                                        target = view.EditingControl
                                                        target.Text = amount
                                                    Else
                                                        BMenuJob.Type(target, amount)
                                                    End If
                                                    target.PreProcessMessage(Message.Create(target.Handle, &H100, New IntPtr(CInt(Keys.Enter)), IntPtr.Zero))
                                                    Application.DoEvents()
                                                Next
                                                DirectCast(screen.Controls.Find("btnBaseAffirmation", True).Single(), Button).PerformClick()
                                                Application.DoEvents()
                                                Dim again As Form = job.Open("mnuKbShikinguriInput")
                                                Dim sheetAgain = DirectCast(again.Controls.Find("shtShikinguriEntry", True).Single(), JalnorexSheetEx)
                                                shownAgain = sheetAgain(2, 0).Text & " " & sheetAgain(3, 0).Text
                                            End Sub)
        Finally
            Using con As SqlConnection = Connection.Create("Pap05DB")
                con.Open()
                J02GtOutputJobTests.Exec(con, "DELETE FROM M_ZaiShikinGuri WHERE JimushoID = '0001' AND NaibuID = 1")
            End Using
        End Try
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
        Assert.Equal("1,000 2,000", shownAgain)
    End Sub

    ''' <summary>The control the keyboard's keys go to.</summary>
    Private Shared Function FocusedIn(ByVal parent As Control) As Control
        For Each c As Control In parent.Controls
            If c.Focused Then Return c
            Dim inner As Control = FocusedIn(c)
            If inner IsNot Nothing Then Return inner
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' 06-41 経営分析資料 (its cover, named in the output style, then its survey 営業内容調べ with April's sales, 110 thousand,
    ''' in its first line) and 06-42 決算書項目内容 (the voucher's 121,000, its tax with it, under 流動資産 and 110,000 under 経常損益, the total accounts
    ''' 普通預金 and 売上高 total into; with April's purchases of goods 30,000 from the deposit and of a building 50,000 on
    ''' account, 30,000 under 棚卸資産 and 50,000 under 固定資産 and 有形固定資産): April typed, PDF chosen, F9 prints the
    ''' reports the list offers (06-42's cover first: the file bears its name).
    ''' </summary>
    <Theory>
    <InlineData("mnuKbKeieiBunsekiOutput", "ZaiKbKeieiBunsekiOutputEdit", "uclFromOutputMonth uclToOutputMonth", False, "Title: 経営分析資料|Form ZaiKbEigyoNaiyoShirabeOutputEdit|Kingaku(1):                 110")>
    <InlineData("mnuKbKessanKomokuOutput", "ZaiKbKessanKomokuHyoshiOutputEdit", "uclOutputMonth", True, "KomonsakiName: サンプル商事株式会社|FromJigyoNendo: 令和 8年 4月 1日|ToJigyoNendo: 令和 9年 3月31日|TaiKingaku(1):             121,000|SonKingaku(6):             110,000|TaiKingaku(5):              30,000|TaiKingaku(6):              50,000|TaiKingaku(7):              50,000")>
    Public Sub AnalysisReportIsListedAndPrinted(menuID As String, reportClass As String, months As String, purchases As Boolean, printed As String)
        Dim result As (Errors As List(Of String), Messages As List(Of String), Text As String)
        Try
            If purchases Then
                For Each line In {New With {.Serial = 99421, .Kari = 21, .Kashi = 2, .Kingaku = 30000}, New With {.Serial = 99422, .Kari = 24, .Kashi = 4, .Kingaku = 50000}}
                    Db.Exec("INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, InputSortNumber, DenpyoNumber, DenpyoDate, KariKamokuNaibuID, KariHojoNaibuID, KariKingaku, KariHasseigaku, KariInputKbn, KariZeiritsuKbn, KariKazeiKbn, KariSeikyuKbn, " &
                            "KashiKamokuNaibuID, KashiHojoNaibuID, KashiKingaku, KashiHasseigaku, KashiInputKbn, KashiZeiritsuKbn, KashiKazeiKbn, KashiSeikyuKbn, Kingaku, IsZeigakuOverWrite, IsZeigakuDenpyoOmit) " &
                            "VALUES ('0001', 1, @p0, 0, '0', 1, 942, @p1, @p2, 0, @p4, @p4, '0', '0', 0, '2', @p3, 0, @p4, @p4, '0', '0', 0, '2', @p4, 0, 1)",
                            line.Serial, New Date(2026, 4, 12), line.Kari, line.Kashi, line.Kingaku)
                Next
            End If
            result = J02GtOutputJobTests.Print(menuID, reportClass, months)
        Finally
            Db.Exec("DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber IN (99421, 99422)")
        End Try
        Assert.True(result.Errors.Count = 0, String.Join(Environment.NewLine, result.Errors) & String.Join(" | ", result.Messages))
        Assert.True(result.Text IsNot Nothing, String.Join(" | ", result.Messages))
        For Each part As String In printed.Split("|"c)
            Assert.Contains(part, result.Text)
        Next
    End Sub

    ''' <summary>
    ''' 06-41 with its business survey 経営内容調べ ticked on 出力様式 (F6, the list's check box, 閉じる): April typed, PDF
    ''' chosen, F9 prints the survey after the cover. The output style is put back after.
    ''' </summary>
    <Fact>
    Public Sub BusinessSurveyTickedOnTheStyleIsPrinted()
        Dim result As (Errors As List(Of String), Messages As List(Of String), Text As String)
        Try
            result = J02GtOutputJobTests.Print("mnuKbKeieiBunsekiOutput", "ZaiKbKeieiBunsekiOutputEdit", "uclFromOutputMonth uclToOutputMonth",
                                               Sub(screen) BMenuJob.Press(screen, 6),
                                               Function(f)
                                                   If f.Name <> "frmZaiFw2PrintStyleInput" Then Return False
                                                   BMenuJob.Click(f.Controls.Find("shtKeieiBunsekiOutputList", True).Single(), 1, 2)
                                                   BMenuJob.Press(f, 12)
                                                   Return True
                                               End Function)
        Finally
            PMsPage01JobTests.Exec("UPDATE M_ZaiOutputStyle SET KbKeieiShirabeOutputKbn = NULL WHERE JimushoID = '0001' AND NaibuID = 1")
        End Try
        Assert.True(result.Errors.Count = 0, String.Join(Environment.NewLine, result.Errors) & String.Join(" | ", result.Messages))
        Assert.True(result.Text IsNot Nothing, String.Join(" | ", result.Messages))
        Assert.Contains("Form ZaiKbKeieiNaiyoShirabe", result.Text)
        Assert.Matches("TaiKingaku\(1\):\s+121", result.Text)
    End Sub

    ''' <summary>
    ''' 06-41 with 資金繰りと自己金融力No2 ticked on 出力様式 (F6, the list's fifth check box, 閉じる): April typed, PDF chosen,
    ''' F9 prints it after the cover (it read the deposit and receivable totals and the cash-and-deposits range by element
    ''' id). The output style is put back after.
    ''' </summary>
    <Fact>
    Public Sub CashFlowNo2TickedOnTheStyleIsPrinted()
        Dim result As (Errors As List(Of String), Messages As List(Of String), Text As String)
        Try
            result = J02GtOutputJobTests.Print("mnuKbKeieiBunsekiOutput", "ZaiKbKeieiBunsekiOutputEdit", "uclFromOutputMonth uclToOutputMonth",
                                               Sub(screen) BMenuJob.Press(screen, 6),
                                               Function(f)
                                                   If f.Name <> "frmZaiFw2PrintStyleInput" Then Return False
                                                   BMenuJob.Click(f.Controls.Find("shtKeieiBunsekiOutputList", True).Single(), 1, 4)
                                                   BMenuJob.Press(f, 12)
                                                   Return True
                                               End Function)
        Finally
            PMsPage01JobTests.Exec("UPDATE M_ZaiOutputStyle SET KbShikinguri2OutputKbn = NULL WHERE JimushoID = '0001' AND NaibuID = 1")
        End Try
        Assert.True(result.Errors.Count = 0, String.Join(Environment.NewLine, result.Errors) & String.Join(" | ", result.Messages))
        Assert.True(result.Text IsNot Nothing, String.Join(" | ", result.Messages))
        Assert.Contains("Form ZaiKbShikinguriJikokinyu2", result.Text)
        Assert.Matches("Kingaku3\(1\):\s+110", result.Text)
    End Sub

    ''' <summary>
    ''' 06-41 with 月次損益計算表 ticked on 出力様式 (F6, the list's ninth check box, 閉じる): April typed, PDF chosen, F9 prints
    ''' it after the cover with the typed sale (110 thousand yen) on its 売上高 line in April's column (its lines are report
    ''' 13's), an April salary (25) on its 給料手当 line (18), and its profit rows: 売上総利益 (line 16) 110, 営業損益 (48) and
    ''' 当期純損益 (53) 85. The output style and the salary are put back after.
    ''' </summary>
    <Fact>
    Public Sub MonthlyIncomeStatementTickedOnTheStyleIsPrinted()
        Dim result As (Errors As List(Of String), Messages As List(Of String), Text As String)
        Db.Exec("INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoDate, KariKamokuNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku) VALUES ('0001', 1, 99647, 0, '0', @p0, (SELECT KamokuNaibuID FROM M_ZaiKanjoKamoku WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuCode = 721), 25000, 2, 25000, 25000)", New Date(2026, 4, 25))
        Try
            result = J02GtOutputJobTests.Print("mnuKbKeieiBunsekiOutput", "ZaiKbKeieiBunsekiOutputEdit", "uclFromOutputMonth uclToOutputMonth",
                                               Sub(screen) BMenuJob.Press(screen, 6),
                                               Function(f)
                                                   If f.Name <> "frmZaiFw2PrintStyleInput" Then Return False
                                                   BMenuJob.Click(f.Controls.Find("shtKeieiBunsekiOutputList", True).Single(), 1, 8)
                                                   BMenuJob.Press(f, 12)
                                                   Return True
                                               End Function)
        Finally
            PMsPage01JobTests.Exec("UPDATE M_ZaiOutputStyle SET KbRengetsuSonnekiOutputKbn = NULL WHERE JimushoID = '0001' AND NaibuID = 1")
            Db.Exec("DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber = 99647")
        End Try
        Assert.True(result.Errors.Count = 0, String.Join(Environment.NewLine, result.Errors) & String.Join(" | ", result.Messages))
        Assert.True(result.Text IsNot Nothing, String.Join(" | ", result.Messages))
        Assert.Contains("Form ZaiKbRengetsuSonnekihyoEigyo", result.Text)
        Assert.Matches("KamokuName\(1\):\s+売上高", result.Text)
        Assert.Matches("Kingaku1\(1\):\s+110", result.Text)
        Assert.Matches("KamokuName\(18\):\s+給料手当", result.Text)
        Assert.Matches("Kingaku1\(18\):\s+25\r?\n", result.Text)
        Assert.Matches("Kingaku1\(16\):\s+110", result.Text)
        Assert.Matches("Kingaku1\(48\):\s+85", result.Text)
        Assert.Matches("Kingaku1\(53\):\s+85", result.Text)
    End Sub

    ''' <summary>
    ''' 06-41 with 要約5期B/S及びP/L ticked on 出力様式 (F6, the list's eighth check box, 閉じる): September typed, PDF chosen,
    ''' F9 prints it after the cover, its lines report 11's (the trial balance's B/S, the P/L as report 1's table 3 has it), in
    ''' the current period's column: after the April sale (110 thousand yen, 121 with the tax), an April fee 20, May purchases
    ''' 30, June materials (811) 10, a July salary 25 and a September sale 130, all through the deposit, the balance sheet's 資産
    ''' (line 9) 166, and 売上高 240, 仕入高 30, 当期製造原価 10, 売上総利益 200, 給料手当 25, 支払手数料 20, 販売費及び一般管理費
    ''' 45, 営業損益, 経常損益 and 当期純損益 155 on lines 16 to 28, no 材料仕入高 line. The output style and vouchers are put back after.
    ''' </summary>
    <Fact>
    Public Sub FivePeriodSummaryTickedOnTheStyleIsPrinted()
        Dim result As (Errors As List(Of String), Messages As List(Of String), Text As String)
        For Each v In {(99647, 4, 12, 741, 131, 20000), (99648, 5, 20, 611, 131, 30000), (99649, 6, 15, 811, 131, 10000), (99650, 7, 25, 721, 131, 25000), (99651, 9, 10, 131, 511, 130000)}
            Db.Exec("INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoDate, KariKamokuNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku) VALUES ('0001', 1, @p0, 0, '0', @p1, " &
                    "(SELECT KamokuNaibuID FROM M_ZaiKanjoKamoku WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuCode = @p2), @p4, (SELECT KamokuNaibuID FROM M_ZaiKanjoKamoku WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuCode = @p3), @p4, @p4)",
                    v.Item1, New Date(2026, v.Item2, v.Item3), v.Item4, v.Item5, v.Item6)
        Next
        Try
            result = J02GtOutputJobTests.Print("mnuKbKeieiBunsekiOutput", "ZaiKbKeieiBunsekiOutputEdit", "uclFromOutputMonth uclToOutputMonth",
                                               Sub(screen)
                                                   For Each month As String In {"uclFromOutputMonth", "uclToOutputMonth"}
                                                       DirectCast(screen.Controls.Find(month, True).Single(), Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor).Value = 9
                                                   Next
                                                   BMenuJob.Press(screen, 6)
                                               End Sub,
                                               Function(f)
                                                   If f.Name <> "frmZaiFw2PrintStyleInput" Then Return False
                                                   BMenuJob.Click(f.Controls.Find("shtKeieiBunsekiOutputList", True).Single(), 1, 7)
                                                   BMenuJob.Press(f, 12)
                                                   Return True
                                               End Function)
        Finally
            PMsPage01JobTests.Exec("UPDATE M_ZaiOutputStyle SET KbYoyaku5kiOutputKbn = NULL WHERE JimushoID = '0001' AND NaibuID = 1")
            Db.Exec("DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber BETWEEN 99647 AND 99651")
        End Try
        Assert.True(result.Errors.Count = 0, String.Join(Environment.NewLine, result.Errors) & String.Join(" | ", result.Messages))
        Assert.True(result.Text IsNot Nothing, String.Join(" | ", result.Messages))
        Assert.Contains("Form ZaiKbYoyakuGokiBSPL", result.Text)
        Dim page As String = result.Text.Substring(result.Text.IndexOf("Form ZaiKbYoyakuGokiBSPL"))
        Assert.Matches("KamokuName\(9\):\s+資産", page)
        Assert.Matches("Kingaku5\(9\):\s+166\r?\n", page)
        For Each line In {(16, "売上高", 240), (17, "仕入高", 30), (20, "当期製造原価", 10), (21, "売上総利益", 200), (22, "給料手当", 25), (24, "支払手数料", 20),
                          (25, "販売費及び一般管理費", 45), (26, "営業損益", 155), (27, "経常損益", 155), (28, "当期純損益", 155)}
            Assert.Matches(String.Format("KamokuName\({0}\):\s+{1}\r?\n", line.Item1, line.Item2), page)
            Assert.Matches(String.Format("Kingaku5\({0}\):\s+{1}\r?\n", line.Item1, line.Item3), page)
        Next
        Assert.DoesNotContain("材料仕入高", page)
    End Sub

    ''' <summary>
    ''' 06-41 with 月次限界利益分析表 and 5期比較限界利益分析表 ticked on 出力様式, April to May typed, PDF and F9: after the
    ''' April sale (110 thousand yen), an April fee (741, 20) that 06-31 counts wholly fixed (100 %) and May purchases (611,
    ''' 30), each form's April page prints 変動費 (line 11) 0, 限界利益 (12) 110, 固定費 (34) 20 and 経常 (35) 90, its May
    ''' page 変動費 30 (no cost was printed: report 12's lines held no account). The style, ratio and vouchers are put back after.
    ''' </summary>
    <Fact>
    Public Sub MarginalProfitReportsSplitTheCostsOnReport12sLines()
        Dim result As (Errors As List(Of String), Messages As List(Of String), Text As String)
        For Each v In {(99652, 4, 12, 741, 20000), (99653, 5, 20, 611, 30000)}
            Db.Exec("INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoDate, KariKamokuNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku) VALUES ('0001', 1, @p0, 0, '0', @p1, " &
                    "(SELECT KamokuNaibuID FROM M_ZaiKanjoKamoku WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuCode = @p2), @p3, 2, @p3, @p3)", v.Item1, New Date(2026, v.Item2, v.Item3), v.Item4, v.Item5)
        Next
        Db.Exec("UPDATE M_ZaiKoteihiHiritsu SET KoteihiHiritsu = 100 WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuCode = 741 AND KiKbn = '1'")
        Try
            result = J02GtOutputJobTests.Print("mnuKbKeieiBunsekiOutput", "ZaiKbKeieiBunsekiOutputEdit", "uclFromOutputMonth uclToOutputMonth",
                                               Sub(screen)
                                                   DirectCast(screen.Controls.Find("uclToOutputMonth", True).Single(), Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor).Value = 5
                                                   BMenuJob.Press(screen, 6)
                                               End Sub,
                                               Function(f)
                                                   If f.Name <> "frmZaiFw2PrintStyleInput" Then Return False
                                                   Dim ticks As Control = f.Controls.Find("shtKeieiBunsekiOutputList", True).Single()
                                                   BMenuJob.Click(ticks, 1, 5)
                                                   BMenuJob.Click(ticks, 1, 6)
                                                   BMenuJob.Press(f, 12)
                                                   Return True
                                               End Function)
        Finally
            PMsPage01JobTests.Exec("UPDATE M_ZaiOutputStyle SET KbRengetsuGenkaiOutputKbn = NULL, Kb5kiGenkaiOutputKbn = NULL WHERE JimushoID = '0001' AND NaibuID = 1")
            Db.Exec("UPDATE M_ZaiKoteihiHiritsu SET KoteihiHiritsu = 0 WHERE JimushoID = '0001' AND NaibuID = 1")
            Db.Exec("DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber IN (99652, 99653)")
        End Try
        Assert.True(result.Errors.Count = 0, String.Join(Environment.NewLine, result.Errors) & String.Join(" | ", result.Messages))
        Assert.True(result.Text IsNot Nothing, String.Join(" | ", result.Messages))
        ' each form's page of the month (the pages part at "=== Page"); 0 prints blank
        Dim pages As String() = result.Text.Split({"=== Page "}, StringSplitOptions.None)
        Dim page As Func(Of String, Integer, String) = Function(form, month) pages.Single(Function(p) p.Contains("Form " & form & ":") AndAlso Text.RegularExpressions.Regex.IsMatch(p, "TeishutsuTsuki: " & month & "\r?\n"))
        For Each form As String() In {({"ZaiKbRengetsuGenkaiRiekiOutputEdit", "Kingaku8"}), ({"ZaiKbGokiHikakuGenkaiRiekiOutputEdit", "Kingaku5"})}
            For Each line In {(11, ""), (12, "110"), (34, "20"), (35, "90")}
                Assert.Matches(String.Format("{0}\({1}\): +{2}\r?\n", form(1), line.Item1, line.Item2), page(form(0), 4))
            Next
            Assert.Matches(form(1) & "\(11\): +30\r?\n", page(form(0), 5))
        Next
    End Sub

    ''' <summary>
    ''' 06-41 with 5期比較限界利益分析表 ticked on 出力様式 and 各期同月残高 chosen on its page (発生 kept), line 5 holding 接待交際費
    ''' 731 beside 支払手数料 741 (a second account on the line, as 13-61 puts it), an April fee (741, 20) and its May
    ''' reversal, April to May typed, PDF and F9: line 5 prints 20 on April's page and nothing on May's, where both
    ''' accounts' balances are 0 (before: April's 20 again). The line's account, the style and the vouchers are put back after.
    ''' </summary>
    <Fact>
    Public Sub SameMonthMarginalProfitLineWithNoBalanceLeftPrintsNoEarlierMonth()
        Dim result As (Errors As List(Of String), Messages As List(Of String), Text As String)
        For Each v In {(99654, 4, 12, 741, 131), (99655, 5, 20, 131, 741)}
            Db.Exec("INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoDate, KariKamokuNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku) VALUES ('0001', 1, @p0, 0, '0', @p1, " &
                    "(SELECT KamokuNaibuID FROM M_ZaiKanjoKamoku WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuCode = @p2), 20000, (SELECT KamokuNaibuID FROM M_ZaiKanjoKamoku WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuCode = @p3), 20000, 20000)",
                    v.Item1, New Date(2026, v.Item2, v.Item3), v.Item4, v.Item5)
        Next
        Db.Exec("INSERT INTO M_ZaiChohyoInyoKamoku (JimushoID, NaibuID, ChohyoNumber, HyoKbn, GyoRenban, ShiyoKbn, InyoKamokuKbn, InyoKamokuNaibuID, KamokuCode, KamokuCodeChar, KamokuTaikeiNaibuID) VALUES ('0001', 1, 12, 1, 5, '1', '0', 38, 731, '731', 1)")
        Try
            result = J02GtOutputJobTests.Print("mnuKbKeieiBunsekiOutput", "ZaiKbKeieiBunsekiOutputEdit", "uclFromOutputMonth uclToOutputMonth",
                                               Sub(screen)
                                                   DirectCast(screen.Controls.Find("uclToOutputMonth", True).Single(), Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor).Value = 5
                                                   BMenuJob.Press(screen, 6)
                                               End Sub,
                                               Function(f)
                                                   If f.Name <> "frmZaiFw2PrintStyleInput" Then Return False
                                                   BMenuJob.Click(f.Controls.Find("shtKeieiBunsekiOutputList", True).Single(), 1, 6)
                                                   Dim tree As TreeView = DirectCast(f.Controls.Find("treBase", True).Single(), TreeView)
                                                   tree.SelectedNode = tree.Nodes.Find("frmZaiFw2GokiHikakuGenkaiRiekiYoshikiSettei", True).Single()
                                                   Application.DoEvents()
                                                   DirectCast(f.Controls.Find("optKb5kiGenkaiZennnenOutput1", True).Single(), RadioButton).Checked = True
                                                   BMenuJob.Press(f, 12)
                                                   Return True
                                               End Function)
        Finally
            PMsPage01JobTests.Exec("UPDATE M_ZaiOutputStyle SET Kb5kiGenkaiOutputKbn = NULL, Kb5kiGenkaiZennnenOutput = '0', Kb5kiGenkaiKessanShiwakeKbn = NULL WHERE JimushoID = '0001' AND NaibuID = 1")
            Db.Exec("DELETE FROM M_ZaiChohyoInyoKamoku WHERE JimushoID = '0001' AND NaibuID = 1 AND ChohyoNumber = 12 AND GyoRenban = 5 AND InyoKamokuNaibuID = 38")
            Db.Exec("DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber IN (99654, 99655)")
        End Try
        Assert.True(result.Errors.Count = 0, String.Join(Environment.NewLine, result.Errors) & String.Join(" | ", result.Messages))
        Assert.True(result.Text IsNot Nothing, String.Join(" | ", result.Messages))
        Dim pages As String() = result.Text.Split({"=== Page "}, StringSplitOptions.None)
        Dim page As Func(Of Integer, String) = Function(month) pages.Single(Function(p) p.Contains("Form ZaiKbGokiHikakuGenkaiRiekiOutputEdit:") AndAlso Text.RegularExpressions.Regex.IsMatch(p, "TeishutsuTsuki: " & month & "\r?\n"))
        Assert.Matches("Kingaku5\(5\): +20\r?\n", page(4))
        Assert.Matches("Kingaku5\(5\): +\r?\n", page(5))
    End Sub

    ''' <summary>
    ''' 06-45 ローカルベンチマーク: the list offers its report, so F9 asks no report of the user but where to save the book
    ''' (a path typed into the save dialog), and writes the book there from its workbook template (the plain one shipped in
    ''' Crf/Zai/0, README): the client's name beside its caption on the input sheet, the periods' figures under theirs.
    ''' </summary>
    <Fact>
    Public Sub LocalBenchmarkWritesTheBookWhereTheUserSaysSo()
        Dim book As String = IO.Path.Combine(IO.Path.GetTempPath(), "J06LocalBenchmark.xlsm")
        If IO.File.Exists(book) Then IO.File.Delete(book)
        Dim listed As String = Nothing
        Dim job As New BMenuJob(Function(f)
                                    If Not FtScreen.IsFileDialog(f) Then Return False
                                    FtScreen.All(f).OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = book
                                    FtScreen.All(f).OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = "Save").PerformClick()
                                    Return True
                                End Function)
        job.Run("mnuKbLocalBenchmark", Sub(screen)
                                           Dim list = CType(screen, Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase).ReportListSheet
                                           listed = list.MaxRows & " " & list(0, 0).Text
                                           BMenuJob.Press(screen, 9)
                                       End Sub)
        Assert.Equal("1 ZaiKbLocalBenchmarkOutputEdit", listed)
        Assert.DoesNotContain(job.Messages, Function(m) m.Contains("印刷する帳表を指定してください"))
        Assert.Contains(job.Messages, Function(m) m.Contains("Save as type"))
        Assert.DoesNotContain(job.Messages, Function(m) m.Contains("エクセル出力時にエラーが発生しました"))
        Assert.True(IO.File.Exists(book), "no book was written: " & String.Join(" | ", job.Messages))
        Try
            Using xls As New ExcelCreator.XlsCreator()
                xls.ReadBook(book)
                Assert.Equal("【入力】財務分析", xls.SheetName)
                Assert.Equal("商号|サンプル商事株式会社", xls.Cell("C5").Str & "|" & xls.Cell("D5").Str)
                Assert.Equal("当期売上高", xls.Cell("C26").Str)
                Assert.True(xls.Cell("D26").Value IsNot Nothing, "the current period's sales are not written")
                ' 決算月: the current period's closing day, the text the edit hands Excel read as the date it is, shown in
                ' the template's era format (as 06-42 prints its dates).
                Assert.Equal(New Date(2027, 3, 31).ToOADate(), Convert.ToDouble(xls.Cell("D25").Value))
                Assert.Equal("[$-411]ggge""年""m""月""d""日""", xls.Cell("D25").Attr.Format)
            End Using
        Finally
            IO.File.Delete(book)
        End Try
    End Sub

    ''' <summary>
    ''' 06-45 with 0 typed in 出力月 and F9 pressed in the field: the month box says 月の範囲が正しくありません。, the screen
    ''' stays open, and no book is asked for or written.
    ''' </summary>
    <Fact>
    Public Sub LocalBenchmarkWithMonthZeroSaysTheRangeAndWritesNothing()
        Dim open As Boolean, said As String() = Nothing
        Dim job As New BMenuJob(Function(f) False)
        job.Run("mnuKbLocalBenchmark", Sub(screen)
                                           J02SwJobTests.TypeInto(screen.Controls.Find("uclOutputMonth", True).Single().Controls.Find("txtTsukiAppoint", True).Single(), "0")
                                           U2AcrossScreensTests.KeyToFocused(screen, Keys.F9)
                                           open = screen.Visible AndAlso Not screen.IsDisposed
                                           said = job.Messages.ToArray()
                                       End Sub)
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
        Assert.Equal({"月の範囲が正しくありません。"}, said.Select(Function(m) If(m.Contains("月の範囲が正しくありません。"), "月の範囲が正しくありません。", m)).ToArray())
        Assert.True(open)
    End Sub

    ''' <summary>06-45 with 0 typed into the list's 部数 and F9 pressed in the cell: 印刷する帳表を指定してください。 and no book asked for.</summary>
    <Fact>
    Public Sub LocalBenchmarkWithNoCopiesAsksForAReport()
        Dim said As String() = Nothing
        Dim job As New BMenuJob(Function(f) False)
        job.Run("mnuKbLocalBenchmark", Sub(screen)
                                           ShTaxSheetJobTests.TypeCopies(screen, 0, "0")
                                           U2AcrossScreensTests.KeyToFocused(screen, Keys.F9)
                                           said = job.Messages.ToArray()
                                       End Sub)
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
        Assert.Equal({"OK 印刷する帳表を指定してください。"}, said)
    End Sub

End Class
