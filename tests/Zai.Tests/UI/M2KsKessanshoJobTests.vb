Imports System.Data.SqlClient
Imports System.IO
Imports System.Text.RegularExpressions
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.UI

''' <summary>
''' The closing statements (mnuKsKessanshoInput: 006 frmZaiKsInput on the seeded statement row and equity lines): the
''' conditions dialog answered with March and OK, the screen loads its pages; its F9 出力指示 opens the output dialog
''' (frmZaiKsOutput), whose F9 with its choices as they open (the cover too, in the seeded design 0, which has no picture)
''' prints through 004 ZaiKsKessanshoOutputEdit; F12
''' closes the screen. With J02GtOutputJobTests' April voucher (普通預金 110,000 to 売上高) the balance sheet and the
''' income statement print its figures on the seeded lines of their report (7, the seeded paper's); with a voucher of
''' 仮払消費税 (191, a consumption-tax element account) against 現金 the balance sheet prints that balance too; with one of
''' 現金 against 買掛金 (a liability, so the two-column sheet pads its shorter side with copies of its blank line) it prints
''' the liability too; with one of 材料仕入高 (811, a manufacturing cost) against 買掛金 10,000 the 製造原価報告書 page
''' prints it (the output dialog's 出力する) and the income statement its total 当期製造原価 between 仕入高 and 売上総利益
''' (110,000 less 10,000); and the sheet's totals balance: 資産 126,000 against 負債純資産 126,000, 純資産 the year's profit
''' of 100,000. F9 asks no 株主資本等変動計算書の金額が貸借対照表と一致しません for these vouchers alone: the equity statement
''' quotes the year's net income (its line 当期純利益) and 繰越利益剰余金 at the year's end, 純資産合計 100,000; page 4
''' (役員等) prints its texts and the client's name.
''' </summary>
<Collection("Database")>
Public Class M2KsKessanshoJobTests

    <Fact>
    Public Sub F9PrintsAndF12Closes()
        Dim dir As String = Path.Combine(Path.GetTempPath(), "ReportPrint")
        Directory.CreateDirectory(dir)
        Dim before As String() = Directory.GetFiles(dir, "ZaiKsKessanshoOutputEdit-*")
        Dim output As Boolean = False
        Dim closed As Boolean = False
        Dim guide As String = Nothing
        Dim job As New BMenuJob(Function(f)
                                    If f.Name = "frmZaiKsInputShiji" Then
                                        DirectCast(f.Controls.Find("uclFromOutputMonth", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 3
                                        DirectCast(f.Controls.Find("btnOK", True).Single(), Button).PerformClick()
                                        Return True
                                    End If
                                    If f.Name = "frmZaiKsOutput" Then
                                        output = True
                                        guide = f.Controls.Find("JalnorexFixGuide1", True).Single().Controls(0).Text
                                        BMenuJob.Press(f, 9)
                                        f.Close()
                                        Return True
                                    End If
                                    Return False
                                End Function)
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            Try
                J02GtOutputJobTests.InsertVoucher(con)
                J02GtOutputJobTests.Exec(con, "INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoNumber, DenpyoDate, KariKamokuNaibuID, KariHojoNaibuID, KariKingaku, KariHasseigaku, KariKariUkeShohizei, KariKariBaraiShohizei, KariInputKbn, KariZeiritsuKbn, KariKazeiKbn, KariSeikyuKbn, " &
                                              "KashiKamokuNaibuID, KashiHojoNaibuID, KashiKingaku, KashiHasseigaku, KashiKariUkeShohizei, KashiKariBaraiShohizei, KashiInputKbn, KashiZeiritsuKbn, KashiKazeiKbn, KashiSeikyuKbn, Kingaku, Tekiyo, IsZeigakuOverWrite, IsZeigakuDenpyoOmit) " &
                                              "VALUES ('0001', 1, 99931, 0, '0', 931, @p0, 10, 0, 8000, 8000, 0, 0, '0', '0', 0, '2', 1, 0, 8000, 8000, 0, 0, '0', '0', 0, '2', 8000, N'M2仮払消費税', 0, 1)", New Date(2026, 4, 10))
                J02GtOutputJobTests.Exec(con, "INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoNumber, DenpyoDate, KariKamokuNaibuID, KariHojoNaibuID, KariKingaku, KariHasseigaku, KariKariUkeShohizei, KariKariBaraiShohizei, KariInputKbn, KariZeiritsuKbn, KariKazeiKbn, KariSeikyuKbn, " &
                                              "KashiKamokuNaibuID, KashiHojoNaibuID, KashiKingaku, KashiHasseigaku, KashiKariUkeShohizei, KashiKariBaraiShohizei, KashiInputKbn, KashiZeiritsuKbn, KashiKazeiKbn, KashiSeikyuKbn, Kingaku, Tekiyo, IsZeigakuOverWrite, IsZeigakuDenpyoOmit) " &
                                              "VALUES ('0001', 1, 99932, 0, '0', 932, @p0, 1, 0, 5000, 5000, 0, 0, '0', '0', 0, '2', 4, 0, 5000, 5000, 0, 0, '0', '0', 0, '2', 5000, N'M2買掛金', 0, 1)", New Date(2026, 4, 10))
                J02GtOutputJobTests.Exec(con, "INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoNumber, DenpyoDate, KariKamokuNaibuID, KariHojoNaibuID, KariKingaku, KariHasseigaku, KariKariUkeShohizei, KariKariBaraiShohizei, KariInputKbn, KariZeiritsuKbn, KariKazeiKbn, KariSeikyuKbn, " &
                                              "KashiKamokuNaibuID, KashiHojoNaibuID, KashiKingaku, KashiHasseigaku, KashiKariUkeShohizei, KashiKariBaraiShohizei, KashiInputKbn, KashiZeiritsuKbn, KashiKazeiKbn, KashiSeikyuKbn, Kingaku, Tekiyo, IsZeigakuOverWrite, IsZeigakuDenpyoOmit) " &
                                              "VALUES ('0001', 1, 99933, 0, '0', 933, @p0, 25, 0, 10000, 10000, 0, 0, '0', '0', 0, '2', 4, 0, 10000, 10000, 0, 0, '0', '0', 0, '2', 10000, N'M2材料', 0, 1)", New Date(2026, 4, 18))
                job.Run("mnuKsKessanshoInput", Sub(screen)
                                                   Assert.Equal("決算書作成・出力", screen.Text)
                                                   BMenuJob.Press(screen, 9)
                                                   BMenuJob.Press(screen, 12)
                                                   closed = screen.IsDisposed
                                               End Sub)
            Finally
                J02GtOutputJobTests.DeleteVoucher(con)
                J02GtOutputJobTests.Exec(con, "DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber IN (99931, 99932, 99933)")
                ClearEquityAmounts(con)
            End Try
        End Using
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
        Assert.DoesNotContain(job.Messages, Function(m) m.Contains("エラー"))
        Assert.DoesNotContain(job.Messages, Function(m) m.Contains("一致しません"))
        Assert.True(output, "F9 opened no output dialog")
        Assert.Equal("決算書を出力します。出力する帳表、出力の種類、金額単位を選んでください。", guide)
        Assert.True(closed, "F12 left the screen open")
        Dim printed As String() = Directory.GetFiles(dir, "ZaiKsKessanshoOutputEdit-*").Except(before).ToArray()
        Assert.True(printed.Length = 1, "F9 printed " & printed.Length & " files; messages: " & String.Join(" | ", job.Messages))
        Dim text As String = File.ReadAllText(printed(0))
        Assert.Contains("TextBox YakuinText1", text)
        ' The cover's title.
        Assert.Matches(New Regex(" Title: 決\s+算\s+報\s+告\s+書\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" KomonsakiName1: サンプル商事株式会社\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" KamokuName1: 普\s+通\s+預\s+金\r?\n(?:.*\r?\n)*?.* Kingaku: 121,000\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" KamokuName1: 仮\s+払\s+消\s+費\s+税\r?\n(?:.*\r?\n)*?.* Kingaku: 8,000\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" KamokuName1: 買\s+掛\s+金\r?\n(?:.*\r?\n)*?.* Kingaku: 15,000\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" KamokuNameL1: 売\s+上\s+高\r?\n(?:.*\r?\n)*?.* KingakuL: 110,000\r?$", RegexOptions.Multiline), text)
        ' The balance sheet's totals, each with its own amount (the next amount before another line's name).
        Assert.Matches(New Regex(" KamokuName1: 資\s+産\r?\n(?:(?!.* KamokuName1: ).*\r?\n)*?.* Kingaku: 126,000\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" KamokuName1: 純\s+資\s+産\r?\n(?:(?!.* KamokuName1: ).*\r?\n)*?.* Kingaku: 100,000\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" KamokuName1: 負\s+債\s+純\s+資\s+産\r?\n(?:(?!.* KamokuName1: ).*\r?\n)*?.* Kingaku: 126,000\r?$", RegexOptions.Multiline), text)
        ' The income statement's lines: the cost total 当期製造原価 after the cost accounts, which 売上総利益 takes off the sale, and the profit lines.
        Assert.Matches(New Regex(" KamokuNameL1: 当\s+期\s+製\s+造\s+原\s+価\r?\n(?:(?!.* KamokuNameL1: ).*\r?\n)*?.* KingakuL: 10,000\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" KamokuNameL1: 売\s+上\s+総\s+利\s+益\r?\n(?:(?!.* KamokuNameL1: ).*\r?\n)*?.* KingakuL: 100,000\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" KamokuNameL1: 営\s+業\s+損\s+益\r?\n(?:.*\r?\n)*?.* KingakuL: 100,000\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" KamokuNameL1: 当\s+期\s+純\s+損\s+益\r?\n(?:.*\r?\n)*?.* KingakuL: 100,000\r?$", RegexOptions.Multiline), text)
        ' The cost report's page, under its title: 材料仕入高 and its total.
        Dim cost As String = Regex.Split(text, "=== Page ").Single(Function(page) Regex.IsMatch(page, " Title: 製\s+造\s+原\s+価\s+報\s+告\s+書\r?$", RegexOptions.Multiline))
        Assert.Matches(New Regex(" KamokuNameL1: 材\s+料\s+仕\s+入\s+高\r?\n(?:(?!.* KamokuNameL1: ).*\r?\n)*?.* KingakuL: 10,000\r?$", RegexOptions.Multiline), cost)
        Assert.Matches(New Regex(" KamokuNameL1: 当\s+期\s+製\s+造\s+原\s+価\r?\n(?:(?!.* KamokuNameL1: ).*\r?\n)*?.* KingakuL: 10,000\r?$", RegexOptions.Multiline), cost)
        ' The equity statement: the year's net income and the closing balance, each in 純資産合計.
        Assert.Matches(New Regex(" KamokuNameS: 当期純利益\r?\n(?:.*\r?\n)*?.* JunShisanGokei: 100,000\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" KamokuNameL: 当期末残高\r?\n(?:.*\r?\n)*?.* JunShisanGokei: 100,000\r?$", RegexOptions.Multiline), text)
        ' Page 4 (役員等).
        Assert.Matches(New Regex(" YakuinText1: 以上の通り提出します\r?\n(?:.*\r?\n)*?.* KomonsakiName: サンプル商事株式会社\r?$", RegexOptions.Multiline), text)
    End Sub

    ''' <summary>
    ''' Page 役員等 (frmZaiKsYakuin): its officer and auditor grids show the columns 役職名 and 氏名; on the officers' first row
    ''' F4 opens the 役職名 list of the seeded titles (代表取締役, 取締役), Down and Enter pick 代表取締役, 山田太郎 typed beside it,
    ''' 取締役 / 鈴木一郎 and 取締役 / 田中次郎 on the next two rows, and 監査役 / 佐藤花子 on the auditors', F9 (出力指示) prints
    ''' them on a page of their own (the section before ends its column with NewColumn.After, one column: a new page), the
    ''' third officer above 以上の決算書を… (the officers' list grew and pushed it down), and F12 keeps them.
    ''' </summary>
    <Fact>
    Public Sub OfficersTypedOnTheirPageArePrintedAndKept()
        Dim dir As String = Path.Combine(Path.GetTempPath(), "ReportPrint")
        Directory.CreateDirectory(dir)
        Dim before As String() = Directory.GetFiles(dir, "ZaiKsKessanshoOutputEdit-*")
        Dim headers As String = Nothing
        Dim kept As String = Nothing
        Dim listed As String = Nothing
        Dim job As New BMenuJob(Function(f)
                                    If f.Name = "frmZaiKsInputShiji" Then
                                        DirectCast(f.Controls.Find("uclFromOutputMonth", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 3
                                        DirectCast(f.Controls.Find("btnOK", True).Single(), Button).PerformClick()
                                        Return True
                                    End If
                                    If f.Name = "frmZaiKsOutput" Then
                                        BMenuJob.Press(f, 9)
                                        f.Close()
                                        Return True
                                    End If
                                    Return False
                                End Function)
        Try
            job.Run("mnuKsKessanshoInput", Sub(screen)
                                               Dim tree As TreeView = DirectCast(screen.Controls.Find("treBase", True).Single(), TreeView)
                                               tree.SelectedNode = tree.Nodes.Find("frmZaiKsYakusyoku", True).Single()
                                               Application.DoEvents()
                                               Dim officers = DirectCast(screen.Controls.Find("shtKessanshoYakuin", True).Single(), GrapeCity.Win.ElTabelle.GridBase)
                                               Dim auditors = DirectCast(screen.Controls.Find("shtKessanshoKansayaku", True).Single(), GrapeCity.Win.ElTabelle.GridBase)
                                               headers = String.Join("|", {officers, auditors}.Select(Function(g) String.Join(",", BMenuJob.GridView(g).Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).Select(Function(c) c.HeaderText))))
                                               BMenuJob.Click(officers, 0, 0)
                                               Dim view As DataGridView = BMenuJob.GridView(officers)
                                               For Each key As Keys In {Keys.F4, Keys.Down, Keys.Enter}
                                                   ' each key as the keyboard hands it to the grid
                                                   Dim down As Message = Message.Create(view.Handle, &H100, New IntPtr(CInt(key)), IntPtr.Zero)
                                                   If view.PreProcessControlMessage(down) <> PreProcessControlState.MessageProcessed Then GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(view, {down})
                                                   Application.DoEvents()
                                                   Dim list As ComboBox = TryCast(view.EditingControl, ComboBox)
                                                   If key = Keys.F4 AndAlso list IsNot Nothing AndAlso list.DroppedDown Then listed = String.Join(",", list.Items.Cast(Of Object)())
                                               Next
                                               PMsPage01JobTests.TypeInto(officers, 0, 1, "山田太郎")
                                               PMsPage01JobTests.TypeInto(officers, 1, 0, "取締役")
                                               PMsPage01JobTests.TypeInto(officers, 1, 1, "鈴木一郎")
                                               PMsPage01JobTests.TypeInto(officers, 2, 0, "取締役")
                                               PMsPage01JobTests.TypeInto(officers, 2, 1, "田中次郎")
                                               PMsPage01JobTests.TypeInto(auditors, 0, 0, "監査役")
                                               PMsPage01JobTests.TypeInto(auditors, 0, 1, "佐藤花子")
                                               BMenuJob.Press(screen, 9)
                                               BMenuJob.Press(screen, 12)
                                           End Sub)
            Dim sql As String = "SELECT YakuinName FROM M_ZaiKessanshoYakuinKansayaku WHERE JimushoID = '0001' AND NaibuID = 1 AND YakushokuKbn = @p0 AND YakushokuName = @p1"
            kept = CStr(Db.Scalar(sql, "0", "代表取締役")) & "|" & CStr(Db.Scalar(sql, "1", "監査役"))
        Finally
            Using con As SqlConnection = Connection.Create("Pap05DB")
                con.Open()
                J02GtOutputJobTests.Exec(con, "DELETE FROM M_ZaiKessanshoYakuinKansayaku WHERE JimushoID = '0001' AND NaibuID = 1")
            End Using
        End Try
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
        Assert.DoesNotContain(job.Messages, Function(m) m.Contains("エラー"))
        Assert.Equal("役職名,氏名|役職名,氏名", headers)
        Assert.Equal("代表取締役,取締役", listed)
        Dim printed As String() = Directory.GetFiles(dir, "ZaiKsKessanshoOutputEdit-*").Except(before).ToArray()
        Assert.True(printed.Length = 1, "F9 printed " & printed.Length & " files")
        Dim text As String = File.ReadAllText(printed(0))
        Assert.Matches(New Regex(" Yakushoku2: 代\s+表\s+取\s+締\s+役\r?\n.* Name: 山田太郎\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Yakushoku2: 監\s+査\s+役\r?\n.* Name: 佐藤花子\r?$", RegexOptions.Multiline), text)
        Dim page As String = Regex.Split(text, "(?m)^=== Page ").Single(Function(p) p.Contains(" YakuinText1: "))
        Assert.DoesNotContain(" KamokuName", page)
        Dim third As Match = Regex.Match(page, "\[y=\s*([\d.]+) x=\s*[\d.]+ w=[\d.]+ h=([\d.]+)\] TextBox Name: 田中次郎")
        Dim closing As Match = Regex.Match(page, "\[y=\s*([\d.]+) .*\] TextBox YakuinText2: ")
        Assert.True(third.Success AndAlso closing.Success, page)
        Assert.True(Val(third.Groups(1).Value) + Val(third.Groups(2).Value) <= Val(closing.Groups(1).Value), page)
        Assert.Equal("山田太郎|佐藤花子", kept)
    End Sub

    ''' <summary>Puts the client's equity lines back as seeded (names of lines 1, 2, 15, 22, 23, no amounts).</summary>
    Friend Shared Sub ClearEquityAmounts(ByVal con As SqlConnection)
        J02GtOutputJobTests.Exec(con, "UPDATE M_ZaiKessanshoKabunushi SET Shihonkin = NULL, ShihonJunbikin = NULL, SonotaShihonjoyokin = NULL, ShihonjoyokinGokei = NULL, RiekiJunbikin = NULL, Tsumitatekin1 = NULL, Tsumitatekin2 = NULL, KurinobeRiekiJoyokin = NULL, RiekiJoyokinGokei = NULL, JikoKabusiki = NULL, KabunushiShihonGokei = NULL, SonotaYukashokenHyokasagakukin = NULL, KurinobeHedgeSonneki = NULL, HyokaKansanSagakutoGokei = NULL, ShinkabuYoyakuken = NULL, JunShisanGokei = NULL, LineItemName = CASE WHEN Renban IN (1, 2, 15, 22, 23) THEN LineItemName END WHERE JimushoID = '0001' AND NaibuID = 1")
    End Sub

    ''' <summary>
    ''' With the cover's title on the right (出力様式 表題位置 右, KessanHyoshiHyodaiPosKbn 1), F9 with A3 chosen prints the cover
    ''' moved to the right, and the balance sheet after it where it stands with the title on the left (its 資産の部 at x 1.114).
    ''' </summary>
    <Fact>
    Public Sub CoverTitleOnTheRightLeavesTheBalanceSheetInPlace()
        Dim dir As String = Path.Combine(Path.GetTempPath(), "ReportPrint")
        Directory.CreateDirectory(dir)
        Dim before As String() = Directory.GetFiles(dir, "ZaiKsKessanshoOutputEdit-*")
        Dim job As New BMenuJob(Function(f)
                                    If f.Name = "frmZaiKsInputShiji" Then
                                        DirectCast(f.Controls.Find("uclFromOutputMonth", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 3
                                        DirectCast(f.Controls.Find("btnOK", True).Single(), Button).PerformClick()
                                        Return True
                                    End If
                                    If f.Name = "frmZaiKsOutput" Then
                                        DirectCast(f.Controls.Find("optOutputSyurui1", True).Single(), RadioButton).Checked = True
                                        BMenuJob.Press(f, 9)
                                        f.Close()
                                        Return True
                                    End If
                                    Return False
                                End Function)
        ClientSettings.Run({New Object() {"M_ZaiOutputStyle", "KessanHyoshiHyodaiPosKbn", "1"}},
                           Sub() job.Run("mnuKsKessanshoInput", Sub(screen) BMenuJob.Press(screen, 9)))
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
        Dim printed As String() = Directory.GetFiles(dir, "ZaiKsKessanshoOutputEdit-*").Except(before).ToArray()
        Assert.True(printed.Length = 1, "F9 printed " & printed.Length & " files")
        Dim text As String = File.ReadAllText(printed(0))
        Assert.Matches(New Regex(" Title: 決\s+算\s+報\s+告\s+書\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex("^\s*\[y=\s*[0-9.]+ x=\s*1\.114 [^\]]*\] TextBox Title: 資\s+産\s+の\s+部\r?$", RegexOptions.Multiline), text)
    End Sub

    ''' <summary>
    ''' The output dialog's F6 出力様式 opens the style screen on its page 決算書出力様式設定 with the seeded choices
    ''' (現金・預金 科目別, 固定資産 一括間接控除法, 減損 しない, 注記 別紙で作成しない), no error; F12 closes it.
    ''' </summary>
    <Fact>
    Public Sub OutputDialogF6ShowsTheStatementStyle()
        Dim chosen As String = Nothing
        Dim job As New BMenuJob(Function(f)
                                    If f.Name = "frmZaiKsInputShiji" Then
                                        DirectCast(f.Controls.Find("uclFromOutputMonth", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 3
                                        DirectCast(f.Controls.Find("btnOK", True).Single(), Button).PerformClick()
                                        Return True
                                    End If
                                    If f.Name = "frmZaiKsOutput" Then
                                        BMenuJob.Press(f, 6)
                                        f.Close()
                                        Return True
                                    End If
                                    If f.Name = "frmZaiFw2PrintStyleInput" Then
                                        chosen = String.Join("|", {"optKessanGenkinYokinKbn2", "optKessanKoteiShisanKamokuKbn1", "optKessanGensonSonshitsuRuikeigakuKbn1", "optKessanChukiBesshiKbn1"}.
                                                             Where(Function(n) DirectCast(f.Controls.Find(n, True).Single(), RadioButton).Checked))
                                        BMenuJob.Press(f, 12)
                                        Return True
                                    End If
                                    Return False
                                End Function)
        job.Run("mnuKsKessanshoInput", Sub(screen) BMenuJob.Press(screen, 9))
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
        Assert.DoesNotContain(job.Messages, Function(m) m.Contains("エラー"))
        Assert.Equal("optKessanGenkinYokinKbn2|optKessanKoteiShisanKamokuKbn1|optKessanGensonSonshitsuRuikeigakuKbn1|optKessanChukiBesshiKbn1", chosen)
    End Sub

    ''' <summary>
    ''' With the client's equity-statement choice 0 (株主資本等変動計算書, as 01-31 saves it), 09-31's tree offers the page
    ''' 株主資本等変動計算書の作成: its grid shows the statement's columns and lines; F6 列名変更 names the first reserve 積立金;
    ''' 1,000,000 typed as 資本金 of 当期首残高 and of 当期末残高, F9 (出力指示) with the statement to be output prints it with
    ''' that amount and the reserve's name.
    ''' </summary>
    <Fact>
    Public Sub EquityStatementPageTakesAnAmountAndF9PrintsIt()
        Dim dir As String = Path.Combine(Path.GetTempPath(), "ReportPrint")
        Directory.CreateDirectory(dir)
        Dim before As String() = Directory.GetFiles(dir, "ZaiKsKessanshoOutputEdit-*")
        Dim headers As String = Nothing
        Dim lines As String = Nothing
        Dim job As New BMenuJob(Function(f)
                                    If f.Name = "frmZaiKsInputShiji" Then
                                        DirectCast(f.Controls.Find("uclFromOutputMonth", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 3
                                        DirectCast(f.Controls.Find("btnOK", True).Single(), Button).PerformClick()
                                        Return True
                                    End If
                                    If f.Name = "frmZaiKsRetsumeiChange" Then
                                        f.Controls.Find("txtAfterCoulmn0", True).Single().Text = "積立金"
                                        DirectCast(f.Controls.Find("btnOK", True).Single(), Button).PerformClick()
                                        Return True
                                    End If
                                    If f.Name = "frmZaiKsOutput" Then
                                        DirectCast(f.Controls.Find("optHyoshiKanjoshiki1", True).Single(), RadioButton).Checked = True
                                        DirectCast(f.Controls.Find("optKabunushiShihonshoKanjoshiki0", True).Single(), RadioButton).Checked = True
                                        BMenuJob.Press(f, 9)
                                        f.Close()
                                        Return True
                                    End If
                                    Return False
                                End Function)
        Dim equity As Object()() = {New Object() {"M_ZaiBasicInfo", "KabunushiShihontoKeisanshoMakeKbn", "0"}}
        Try
            ClientSettings.Run(equity, Sub() job.Run("mnuKsKessanshoInput", Sub(screen)
                                                                                Dim tree As TreeView = DirectCast(screen.Controls.Find("treBase", True).Single(), TreeView)
                                                                                tree.SelectedNode = tree.Nodes.Find("kabunushi", True).Single()
                                                                                Application.DoEvents()
                                                                                BMenuJob.Press(screen, 6)
                                                                                Dim sheet As Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx = DirectCast(screen.Controls.Find("shtKessanshoKabunushi", True).Single(), Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx)
                                                                                Dim view As DataGridView = sheet.Controls.OfType(Of DataGridView)().Single()
                                                                                headers = String.Join("|", view.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).Select(Function(c) c.HeaderText))
                                                                                lines = String.Join("|", view.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(0).FormattedValue) & CStr(r.Cells(1).FormattedValue)))
                                                                                For Each row As Integer In {0, 22}
                                                                                    sheet.ActivePosition = New GrapeCity.Win.ElTabelle.Position(2, row)
                                                                                    sheet.EditState = True
                                                                                    view.EditingControl.Text = "1000000"
                                                                                    sheet.EditState = False
                                                                                    Application.DoEvents()
                                                                                Next
                                                                                BMenuJob.Press(screen, 9)
                                                                            End Sub))
        Finally
            Using con As SqlConnection = Connection.Create("Pap05DB")
                con.Open()
                ClearEquityAmounts(con)
                J02GtOutputJobTests.Exec(con, "UPDATE M_ZaiKessansho SET KabunushiShihonRowName1 = NULL WHERE JimushoID = '0001' AND NaibuID = 1")
            End Using
        End Try
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
        Assert.DoesNotContain(job.Messages, Function(m) m.Contains("エラー"))
        Assert.Contains("積立金", headers)
        Assert.Contains("資本金", headers)
        Assert.Contains("その他資本剰余金", headers)
        Assert.Contains("純資産合計", headers)
        Assert.Contains("当期首残高", lines)
        Dim printed As String() = Directory.GetFiles(dir, "ZaiKsKessanshoOutputEdit-*").Except(before).ToArray()
        Assert.True(printed.Length = 1, "F9 printed " & printed.Length & " files")
        Dim text As String = File.ReadAllText(printed(0))
        Assert.Matches(New Regex(" KamokuNameL: 当期首残高\r?\n(?:.*\r?\n)*?.* Shihonkin: 1,000,000\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" KamokuNameL: 当期末残高\r?\n(?:.*\r?\n)*?.* Shihonkin: 1,000,000\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" RowName1: 積立金\r?$", RegexOptions.Multiline), text)
    End Sub

End Class
