' Tests that open consumption-tax check screens through their menu entries and read back what
' those screens show. Each test seeds rows with PMsPage01JobTests.Exec and gives BMenuJob two
' things: a form handler that answers dialogs as they appear, and a callback that runs on the
' opened screen and copies grid text into local variables. A Finally block removes the seeded rows
' before any assertion runs, so a failed comparison never leaves data behind for the next test.
' The "Database" collection keeps these tests from running in parallel with other tests in that
' collection that share the same database. ShowsTick checks a check-box cell by rendering the grid
' and looking at its pixels.
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Zai.Fw.UI

''' <summary>
''' Page 10's check jobs from their menu buttons. 10-32 消費税計算内訳表チェック: April typed in its period dialog and OK; the breakdown screen
''' shows its first breakdown (課税標準額) with the April sale's account and its 10% total row, the sale's amounts under
''' their headings (税抜取引 本体金額 110,000, 消費税 11,000, 課税売上高 110,000), and F12 closes it, leaving no lock.
''' </summary>
<Collection("Database")>
Public Class KcCheckJobTests

    ''' <summary>
    ''' Seeds one sale voucher and reads three things from the same screen: the breakdown choice
    ''' with its first cells, the amounts under their headings, and the lock table after F12.
    ''' </summary>
    <Fact>
    Public Sub TheBreakdownShowsTheMonthsSaleAndF12LeavesNoLock()
        ' The callback fills these; they are compared only after cleanup, so if the callback never
        ' runs they stay Nothing and the equality checks fail.
        Dim shown As String = Nothing, opened As String = Nothing, amounts As String = Nothing
        ' The handler returns True only for the period dialog, after it has filled the dialog in;
        ' for any other form it returns False and leaves that form alone.
        Dim job As New BMenuJob(Function(f)
                                    If f.GetType().Name <> "frmZaiKcShohizeiErrorCheckKikanSettei" Then Return False
                                    ' Both ends are set to 4, so the period is the single month of
                                    ' April, which holds the voucher dated 2026-04-10.
                                    DirectCast(f.Controls.Find("uclFromCheckKikan", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 4
                                    DirectCast(f.Controls.Find("uclToCheckKikan", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 4
                                    ' OK is clicked only after both months are set, because the
                                    ' dialog reads the values when OK is clicked.
                                    DirectCast(f.Controls.Find("btnOK", True).Single(), Button).PerformClick()
                                    Return True
                                End Function)
        Try
            ' Sale voucher: debit account 2, credit account 5 for 110,000, with 11,000 credit-side
            ' tax. The 110,000 and 11,000 are the 本体金額 and 消費税 values asserted below, and serial
            ' 99321 is the key the Finally deletes by.
            PMsPage01JobTests.Exec("INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoNumber, DenpyoDate, KariKamokuNaibuID, KariHojoNaibuID, KariKingaku, KariHasseigaku, KariKariUkeShohizei, KariKariBaraiShohizei, KariInputKbn, KariZeiritsuKbn, KariKazeiKbn, KariSeikyuKbn, " &
                                   "KashiKamokuNaibuID, KashiHojoNaibuID, KashiKingaku, KashiHasseigaku, KashiKariUkeShohizei, KashiKariBaraiShohizei, KashiInputKbn, KashiZeiritsuKbn, KashiKazeiKbn, KashiSeikyuKbn, Kingaku, Tekiyo, IsZeigakuOverWrite, IsZeigakuDenpyoOmit) " &
                                   "VALUES ('0001', 1, 99321, 0, '0', 901, '2026-04-10', 2, 0, 110000, 110000, 0, 0, '0', '0', 0, '2', 5, 0, 110000, 110000, 11000, 0, '1', '5', 10, '1', 110000, N'K10売上', 0, 1)")
            job.Run("mnuKcShohizeiUchiwakeCheck", Sub(screen)
                                                      ' The form's Name is kept so the test can check
                                                      ' which screen the menu opened.
                                                      opened = screen.Name
                                                      ' A recursive Find can return hidden sheets that
                                                      ' share the name, so the first visible one is taken.
                                                      ' Select is lazy, so this lookup runs again each
                                                      ' time sheets is enumerated.
                                                      Dim sheets = {"shtKazeiList", "shtGokeiList"}.Select(Function(n) screen.Controls.Find(n, True).OfType(Of Sheet)().First(Function(s) s.Visible))
                                                      ' Builds "combo text:first cell|first cell", for
                                                      ' example "課税標準額:売上高|10%税率分合計".
                                                      shown = screen.Controls.Find("cboUchiwakehyo", True).Single().Text & ":" & String.Join("|", sheets.Select(Function(s) s(0, 0).Text))
                                                      ' Reads GridBase's non-public View property through
                                                      ' reflection to reach the DataGridView behind the
                                                      ' first visible sheet.
                                                      Dim view = DirectCast(GetType(GridBase).GetProperty("View", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(sheets.First()), DataGridView)
                                                      ' Each visible column becomes "header=row 0
                                                      ' formatted value", joined by "|". FormattedValue
                                                      ' carries the thousands separator, so an amount
                                                      ' reads 110,000.
                                                      amounts = String.Join("|", view.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).Select(Function(c) c.HeaderText & "=" & Convert.ToString(view(c.Index, 0).FormattedValue)))
                                                      BMenuJob.Press(screen, 12)
                                                      ' Checked straight after the key press, while the
                                                      ' callback is still running.
                                                      Assert.True(screen.IsDisposed, "F12 left the screen open")
                                                  End Sub)
        Finally
            ' Deletes by the full key of the seeded voucher only, so other vouchers for office
            ' 0001 stay.
            PMsPage01JobTests.Exec("DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber = 99321")
        End Try
        ' Errors are checked first, so anything BMenuJob recorded during the run is reported
        ' before the value comparisons.
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
        Assert.Equal("frmZaiKcShohizeiKeisanUchiwakeHyo", opened)
        Assert.Equal("課税標準額:売上高|10%税率分合計", shown)
        Assert.Contains("税抜取引 本体金額=110,000|消費税=11,000|", amounts)
        ' The "|" on both sides makes this match a whole column entry that is neither the first
        ' nor the last in the row.
        Assert.Contains("|課税売上高=110,000|", amounts)
        ' Counts every row in T_FwkExclusion, not only this office's, so a row left there by any
        ' run fails this check.
        Assert.Equal(0L, CLng(PMsPage01JobTests.Scalar("SELECT COUNT(*) FROM T_FwkExclusion")))
    End Sub

    ''' <summary>
    ''' 10-32 after a sale on 511's sub-account 001 (110,000, set up as 01-33 stores it) and one on 511 itself (50,000):
    ''' 売上高's line holds both (160,000, tax 16,000), as 03-32 totals them; a click on its row header (＋) shows its 001
    ''' line under it with the one sale.
    ''' </summary>
    <Fact>
    Public Sub TheBreakdownCountsASaleOnASubAccount()
        ' Receives two snapshots of the grid: one before the row-header click and one after it.
        Dim shown As New List(Of String)()
        ' The same period handler as the first test: April to April, then OK.
        Dim job As New BMenuJob(Function(f)
                                    If f.GetType().Name <> "frmZaiKcShohizeiErrorCheckKikanSettei" Then Return False
                                    DirectCast(f.Controls.Find("uclFromCheckKikan", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 4
                                    DirectCast(f.Controls.Find("uclToCheckKikan", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 4
                                    DirectCast(f.Controls.Find("btnOK", True).Single(), Button).PerformClick()
                                    Return True
                                End Function)
        Try
            ' Turns on account 5's sub-account flags so that its sub-account can be used. The
            ' Finally sets them to 0 rather than to whatever they held before.
            PMsPage01JobTests.Exec("UPDATE M_ZaiKanjoKamoku SET HojoShiyoKbn = 1, SpaceHojoShiyoKbn = 1 WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuNaibuID = 5")
            ' Sub-account 001 gets HojoNaibuID 1, the value the first voucher below puts in
            ' KashiHojoNaibuID.
            PMsPage01JobTests.Exec("INSERT INTO M_ZaiHojoKamoku (JimushoID, NaibuID, KamokuNaibuID, HojoCode, HojoNaibuID, HojoName, HyojiName, DeleteKbn, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 5, '001', 1, N'東京', N'東京', 0, 'zai01', '2026-04-01')")
            ' Each entry is serial, credit sub-account id, amount, credit tax. Together they give
            ' 110,000 + 50,000 = 160,000 and 11,000 + 5,000 = 16,000, the 511 line's totals.
            For Each v In {"99323,1,110000,11000", "99324,0,50000,5000"}
                Dim x As String() = v.Split(","c)
                ' The serial is used as both SerialNumber and DenpyoNumber, and the credit side
                ' takes the entry's sub-account id and tax.
                PMsPage01JobTests.Exec("INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoNumber, DenpyoDate, KariKamokuNaibuID, KariHojoNaibuID, KariKingaku, KariHasseigaku, KariKariUkeShohizei, KariKariBaraiShohizei, KariInputKbn, KariZeiritsuKbn, KariKazeiKbn, KariSeikyuKbn, " &
                                       "KashiKamokuNaibuID, KashiHojoNaibuID, KashiKingaku, KashiHasseigaku, KashiKariUkeShohizei, KashiKariBaraiShohizei, KashiInputKbn, KashiZeiritsuKbn, KashiKazeiKbn, KashiSeikyuKbn, Kingaku, Tekiyo, IsZeigakuOverWrite, IsZeigakuDenpyoOmit) " &
                                       "VALUES ('0001', 1, " & x(0) & ", 0, '0', " & x(0) & ", '2026-04-10', 2, 0, " & x(2) & ", " & x(2) & ", 0, 0, '0', '0', 0, '2', 5, " & x(1) & ", " & x(2) & ", " & x(2) & ", " & x(3) & ", 0, '1', '5', 10, '1', " & x(2) & ", N'K10売上', 0, 1)")
            Next
            job.Run("mnuKcShohizeiUchiwakeCheck", Sub(screen)
                                                      Dim sheet = screen.Controls.Find("shtKazeiList", True).OfType(Of Sheet)().First(Function(s) s.Visible)
                                                      Dim view = BMenuJob.GridView(sheet)
                                                      ' Finds the index of the first visible column with
                                                      ' each heading. First throws if a heading is
                                                      ' missing, which ends the callback there.
                                                      Dim columns = {"コード", "税抜取引 本体金額", "消費税"}.Select(Function(h) view.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.Visible AndAlso c.HeaderText = h).Index).ToArray()
                                                      ' Kept as a function so that it reads the rows again
                                                      ' after the click. Each visible row becomes "code
                                                      ' amount tax", and rows are joined by "|".
                                                      Dim rows = Function() String.Join("|", view.Rows.Cast(Of DataGridViewRow)().Where(Function(r) r.Visible).Select(Function(r) String.Join(" ", columns.Select(Function(c) Convert.ToString(r.Cells(c).FormattedValue)))))
                                                      shown.Add(rows())
                                                      ' Column index -1 gives row 0's row header, so the
                                                      ' click lands on the row's header rather than on a
                                                      ' cell.
                                                      Dim header As System.Drawing.Rectangle = view.GetCellDisplayRectangle(-1, 0, False)
                                                      ' Down and then up are sent to the same point,
                                                      ' because DataGridView raises its click events only
                                                      ' on a mouse-up that follows a mouse-down.
                                                      For Each m In {"OnMouseDown", "OnMouseUp"}
                                                          ' The protected handlers are called through
                                                          ' reflection with the header's centre point, so no
                                                          ' real mouse input is needed.
                                                          GetType(DataGridView).GetMethod(m, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(view, {New MouseEventArgs(MouseButtons.Left, 1, header.X + header.Width \ 2, header.Y + header.Height \ 2, 0)})
                                                      Next
                                                      ' Lets queued messages run before the grid is read
                                                      ' again.
                                                      Application.DoEvents()
                                                      shown.Add(rows())
                                                  End Sub)
        Finally
            ' Vouchers are deleted first, then the sub-account they refer to, then the account
            ' flags are reset.
            PMsPage01JobTests.Exec("DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber IN (99323, 99324)")
            PMsPage01JobTests.Exec("DELETE FROM M_ZaiHojoKamoku WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuNaibuID = 5")
            PMsPage01JobTests.Exec("UPDATE M_ZaiKanjoKamoku SET HojoShiyoKbn = 0, SpaceHojoShiyoKbn = 0 WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuNaibuID = 5")
        End Try
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
        ' Before the click only the 511 line shows (160,000, 16,000); after it, the 001 line
        ' follows with 110,000 and 11,000.
        Assert.Equal({"511 160,000 16,000", "511 160,000 16,000|001 110,000 11,000"}, shown.ToArray())
    End Sub

    ''' <summary>
    ''' 10-32 after an April purchase (741 20,000, tax 2,000 kept apart, 課税仕入 10%): F3 次へ from the purchases breakdown
    ''' shows 課税仕入及び課税貨物に係る税額, its list headed by account, rate, kind and the three groups' amounts, the
    ''' purchase's 20,000 under 課税売上 税抜取引; that cell clicked and Space pressed (the list's drill-down key) opens the
    ''' journal list with the purchase's voucher, and leaves the figure as it was.
    ''' </summary>
    <Fact>
    Public Sub ThePurchasesAndImportsBreakdownShowsItsHeadedColumns()
        ' shown holds the second breakdown's headings and values; drilled holds the clicked cell's
        ' value and the journal row it opens.
        Dim shown As String = Nothing, drilled As String = Nothing
        Dim job As New BMenuJob(Function(f)
                                    If f.GetType().Name <> "frmZaiKcShohizeiErrorCheckKikanSettei" Then Return False
                                    DirectCast(f.Controls.Find("uclFromCheckKikan", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 4
                                    DirectCast(f.Controls.Find("uclToCheckKikan", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 4
                                    DirectCast(f.Controls.Find("btnOK", True).Single(), Button).PerformClick()
                                    Return True
                                End Function)
        Try
            ' Purchase voucher: debit account 7 for 20,000 with 2,000 in KariKariBaraiShohizei,
            ' credit account 2, voucher 902 dated 2026-04-12.
            PMsPage01JobTests.Exec("INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoNumber, DenpyoDate, KariKamokuNaibuID, KariHojoNaibuID, KariKingaku, KariHasseigaku, KariKariUkeShohizei, KariKariBaraiShohizei, KariInputKbn, KariZeiritsuKbn, KariKazeiKbn, KariSeikyuKbn, " &
                                   "KashiKamokuNaibuID, KashiHojoNaibuID, KashiKingaku, KashiHasseigaku, KashiKariUkeShohizei, KashiKariBaraiShohizei, KashiInputKbn, KashiZeiritsuKbn, KashiKazeiKbn, KashiSeikyuKbn, Kingaku, Tekiyo, IsZeigakuOverWrite, IsZeigakuDenpyoOmit) " &
                                   "VALUES ('0001', 1, 99325, 0, '0', 902, '2026-04-12', 7, 0, 20000, 20000, 0, 2000, '1', '5', 40, '1', 2, 0, 20000, 20000, 0, 0, '0', '0', 0, '2', 20000, N'K10手数料', 0, 1)")
            job.Run("mnuKcShohizeiUchiwakeCheck", Sub(screen)
                                                      ' F3 moves to the next breakdown before anything is
                                                      ' read.
                                                      BMenuJob.Press(screen, 3)
                                                      Dim view = BMenuJob.GridView(screen.Controls.Find("shtKazeiList", True).OfType(Of Sheet)().First(Function(s) s.Visible))
                                                      shown = screen.Controls.Find("cboUchiwakehyo", True).Single().Text & ":" & String.Join("|", view.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).Select(Function(c) c.HeaderText & "=" & Convert.ToString(view(c.Index, 0).FormattedValue)))
                                                      ' Row 0, column 4 is the cell that is clicked and
                                                      ' whose value drilled reads back afterwards.
                                                      Dim cell = view.GetCellDisplayRectangle(4, 0, False)
                                                      ' Packs the point as a mouse message lParam: y in
                                                      ' the high 16 bits, x in the low. For example, a
                                                      ' cell at X 200, width 100, Y 40, height 20 gives
                                                      ' (50 << 16) Or 250.
                                                      Dim at As New IntPtr((cell.Y + cell.Height \ 2) << 16 Or (cell.X + cell.Width \ 2))
                                                      Dim wndProc = GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                                      ' Left button down (wParam 1) and up at the point,
                                                      ' then WM_KEYDOWN, WM_CHAR 32 and WM_KEYUP for
                                                      ' Space, in the order a real key press arrives.
                                                      For Each m In {Message.Create(view.Handle, &H201, New IntPtr(1), at), Message.Create(view.Handle, &H202, IntPtr.Zero, at),
                                                                     Message.Create(view.Handle, &H100, New IntPtr(Keys.Space), IntPtr.Zero), Message.Create(view.Handle, &H102, New IntPtr(32), IntPtr.Zero), Message.Create(view.Handle, &H101, New IntPtr(Keys.Space), IntPtr.Zero)}
                                                          ' Chosen again for each message, because after the
                                                          ' click the grid may have opened an editing control
                                                          ' that should receive the keys.
                                                          Dim target As Control = If(view.EditingControl, view)
                                                          ' The messages were created with the view's handle,
                                                          ' so each one is pointed at the control that will
                                                          ' actually receive it.
                                                          m.HWnd = target.Handle
                                                          ' Runs the same pre-processing the message loop
                                                          ' does, so key handling at that stage sees Space.
                                                          ' WndProc is called only when pre-processing did not
                                                          ' consume the message.
                                                          If target.PreProcessControlMessage(m) <> PreProcessControlState.MessageProcessed Then wndProc.Invoke(target, {m})
                                                          Application.DoEvents()
                                                      Next
                                                      ' The journal list is looked up among open forms by
                                                      ' name; it is Nothing if the drill-down opened no
                                                      ' journal.
                                                      Dim journal = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Name = "frmZaiSwNikkichoInput")
                                                      ' Produces "cell value:journal row 0", joining only
                                                      ' the non-empty cell texts of row 0, or "no journal"
                                                      ' when no journal opened.
                                                      drilled = Convert.ToString(view(4, 0).FormattedValue) & ":" & If(journal Is Nothing, "no journal", String.Join(" ", BMenuJob.GridView(journal.Controls.Find("dgdNikkiChoList", True).Single()).Rows(0).Cells.Cast(Of DataGridViewCell)().Select(Function(c) Convert.ToString(c.FormattedValue)).Where(Function(t) t <> "")))
                                                      ' Closes the journal here so it is not left open
                                                      ' when the breakdown screen finishes.
                                                      journal?.Close()
                                                  End Sub)
        Finally
            PMsPage01JobTests.Exec("DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber = 99325")
        End Try
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
        Assert.Equal("課税仕入及び課税貨物に係る税額:勘定科目=支払手数料|コード=741|税率=10%|区分=|課税売上 税抜取引=20,000|税込取引=0|消費税=0|" &
                     "非課税売上 税抜取引=0|税込取引=0|消費税=0|課・非課 税抜取引=0|税込取引=0|消費税=0", shown)
        ' The cell still reads 20,000, and the journal row shows voucher 902 on 4/12, 741 against
        ' 131, and the description K10手数料.
        Assert.Equal("20,000:902 4 12 741 支払手数料 課税仕入 131 普通預金 対象外 20,000 K10手数料", drilled)
    End Sub

    ''' <summary>
    ''' 10-41 仕訳エラーチェック: a pattern as its setting screen stores it (amounts 100,000 to 999,999,999, the rest left as
    ''' the screen clears it), its 実行 clicked in the pattern grid (the cell then shows a tick), 当期 4/1 to 4/30 typed (the end day 30 typed again after a click
    ''' before its digits, which its two-digit box refuses) and F10 開始: the error list shows the
    ''' April sale of 110,000 under the pattern (voucher number and amount, with its separator), not the 50,000 one, and counts one voucher
    ''' (a second pattern, stored ticked, for 1,000,000,000 finds none and says so: 該当データはありません。); its
    ''' credit side's tax words (抜 課税売上 over 10%) under its 課税区分/税率 heading and the account names under 科目名/補助名; its
    ''' F9 output dialog shows its guide text; once it has closed, F12 from the keyboard closes the list and then the check screen.
    ''' </summary>
    <Fact>
    Public Sub F10ListsTheVoucherOfTheTickedPattern()
        ' Everything the callback reads is held here and compared after cleanup.
        Dim total As String = Nothing, pattern As String = Nothing
        Dim ticked As Boolean
        Dim closed As String = Nothing
        Dim rows As New List(Of String)()
        Dim taxes As New List(Of String)()
        Dim nameHeading As String = Nothing, noData As String = Nothing
        Dim guide As String = Nothing
        ' The handler always returns False. Its only job is to copy the guide text from the output
        ' dialog when that dialog appears.
        Dim job As New BMenuJob(Function(f)
                                    If f.Name = "frmZaiKcErrorCheckListOutput" Then guide = f.Controls.Find("JalnorexFixGuide1", True).Single().Controls(0).Text
                                    Return False
                                End Function)
        Try
            ' Each entry is serial, voucher number, amount. Only 110,000 falls inside the first
            ' pattern's range of 100,000 to 999,999,999; 50,000 does not.
            For Each v In {"99321,901,110000", "99322,902,50000"}
                Dim x As String() = v.Split(","c)
                ' InputSortNumber takes the serial, the one column this insert adds to the other
                ' tests' voucher insert.
                PMsPage01JobTests.Exec("INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoNumber, DenpyoDate, KariKamokuNaibuID, KariHojoNaibuID, KariKingaku, KariHasseigaku, KariKariUkeShohizei, KariKariBaraiShohizei, KariInputKbn, KariZeiritsuKbn, KariKazeiKbn, KariSeikyuKbn, " &
                                       "KashiKamokuNaibuID, KashiHojoNaibuID, KashiKingaku, KashiHasseigaku, KashiKariUkeShohizei, KashiKariBaraiShohizei, KashiInputKbn, KashiZeiritsuKbn, KashiKazeiKbn, KashiSeikyuKbn, Kingaku, Tekiyo, IsZeigakuOverWrite, IsZeigakuDenpyoOmit, InputSortNumber) " &
                                       "VALUES ('0001', 1, " & x(0) & ", 0, '0', " & x(1) & ", '2026-04-10', 2, 0, " & x(2) & ", " & x(2) & ", 0, 0, '0', '0', 0, '2', 5, 0, " & x(2) & ", " & x(2) & ", 0, 0, '1', '5', 10, '1', " & x(2) & ", N'K10売上', 0, 1, " & x(0) & ")")
            Next
            ' Pattern 1 is stored with JikkoKbn '0' and is ticked by the click below. Pattern 2 is
            ' stored with '1' and searches 1,000,000,000 only, so it finds neither voucher.
            PMsPage01JobTests.Exec("INSERT INTO M_ZaiShiwakeErrCheck (JimushoID, NaibuID, SerialNumber, JikkoKbn, SearchPatternName, KariKamokuNaibuIDFrom, KariHojoNaibuIDFrom, KariKamokuNaibuIDTo, KariHojoNaibuIDTo, KariRonriKbn, " &
                                   "KashiKamokuNaibuIDFrom, KashiHojoNaibuIDFrom, KashiKamokuNaibuIDTo, KashiHojoNaibuIDTo, KessanShiwakeKbn, KingakuFrom, KingakuTo, Tekiyo1, Tekiyo2, Tekiyo3, TekiyoRonriKbn, BumonKariKashiKbn, " &
                                   "InputKariKashiKbn, InputMatchKbn, ZeiritsuKariKashiKbn, ZeiritsuMatchKbn, ZeiritsuKbn, KazeiKariKashiKbn, KazeiMatchKbn, KazeiKbnFrom, KazeiKbnTo, SeikyuKariKashiKbn, SeikyuMatchKbn, SeikyuKbn, " &
                                   "ZeikomiSanmanKbn, KakuninMarkNaibuID, FusenText, NaibuTorihikiKbn, DeleteKbn, SortNumber, TokureiName, LastUpdateUserID, LastUpdateTime) " &
                                   "VALUES ('0001', 1, 1, '0', N'高額', -1, -1, -1, -1, '0', -1, -1, -1, -1, '0', 100000, 999999999, '', '', '', '0', '0', " &
                                   "'0', '0', '0', '0', '', '0', '0', -1, -1, '0', '0', '', 0, 0, '', '0', '0', '0', '', 'zai01', '2026-04-01'), " &
                                   "('0001', 1, 2, '1', N'超高額', -1, -1, -1, -1, '0', -1, -1, -1, -1, '0', 1000000000, 1000000000, '', '', '', '0', '0', " &
                                   "'0', '0', '0', '0', '', '0', '0', -1, -1, '0', '0', '', 0, 0, '', '0', '0', '1', '', 'zai01', '2026-04-01')")
            job.Run("mnuKcShiwakeErrorCheckShiji", Sub(screen)
                                                       Dim sheet As Control = screen.Controls.Find("shtSearchPattern", True).Single()
                                                       ' Clicks pattern row 0's first cell, its 実行 cell,
                                                       ' and then reads the painted tick from it.
                                                       BMenuJob.Click(sheet, 0, 0)
                                                       ticked = ShowsTick(BMenuJob.GridView(sheet), 0, 0)
                                                       ' Each entry is "control name:text", split on the
                                                       ' colon.
                                                       For Each box In {"txtFromCheckKikanMonth:4", "txtFromCheckKikanDay:1", "txtToCheckKikanMonth:4", "txtToCheckKikanDay:30"}
                                                           BMenuJob.Type(screen.Controls.Find(box.Split(":"c)(0), True).Single(), box.Split(":"c)(1))
                                                       Next
                                                       Dim toDay As Control = screen.Controls.Find("txtToCheckKikanDay", True).Single()
                                                       ' Clicks at x 2, the left edge of the day box,
                                                       ' before its digits, and then types 30 again.
                                                       GetType(Control).GetMethod("OnMouseDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(toDay, {New MouseEventArgs(MouseButtons.Left, 1, 2, toDay.Height \ 2, 0)})
                                                       GetType(Control).GetMethod("OnMouseUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(toDay, {New MouseEventArgs(MouseButtons.Left, 1, 2, toDay.Height \ 2, 0)})
                                                       BMenuJob.Type(toDay, "30")
                                                       ' F10 starts the check; the list form is looked up
                                                       ' once the key press returns.
                                                       BMenuJob.Press(screen, 10)
                                                       Dim list As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Name = "frmZaiKcErrorList" AndAlso Not f.IsDisposed)
                                                       ' With no list open the callback stops, leaving the
                                                       ' strings Nothing so the assertions below fail.
                                                       If list Is Nothing Then Return
                                                       total = list.Controls.Find("txtErrorShiwakeTotal", True).Single().Text
                                                       ' The first child of the panel is taken as the
                                                       ' pattern that found vouchers, and the second as the
                                                       ' one that found none.
                                                       Dim control As Control = list.Controls.Find("pnlErrorCheckArea", True).Single().Controls(0)
                                                       pattern = control.Controls.Find("lblSerchPattern", True).Single().Text
                                                       Dim grid = DirectCast(control.Controls.Find("dgdShiwakeErrorList", True).Single(), MultiRowSheet)
                                                       ' Each error row gives voucher number and amount
                                                       ' from cells (0,0) and (9,0), and the tax words from
                                                       ' (8,0) and (8,1).
                                                       For r As Integer = 0 To grid.MaxMRows - 1
                                                           rows.Add(grid(r, 0, 0).Text & ":" & grid(r, 9, 0).Text)
                                                           taxes.Add(grid(r, 8, 0).Text & "/" & grid(r, 8, 1).Text)
                                                       Next
                                                       Dim nothingFound As Control = list.Controls.Find("pnlErrorCheckArea", True).Single().Controls(1)
                                                       noData = nothingFound.Controls.Find("lblSerchPattern", True).Single().Text & ":" &
                                                                String.Join("", nothingFound.Controls.Find("dgdNoDataMessage", True).Where(Function(g) g.Visible).Select(Function(g) DirectCast(g, MultiRowSheet)(0, 0, 0).Text))
                                                       Dim heading = DirectCast(list.Controls.Find("dgdHeaderArea", True).Single(), MultiRowSheet)
                                                       ' Reads both lines of the heading cell in column 4.
                                                       nameHeading = heading(0, 4, 0).Text & "/" & heading(0, 4, 1).Text
                                                       ' F9 opens the output dialog, where the handler
                                                       ' copies its guide text.
                                                       BMenuJob.Press(list, 9)
                                                       ' F12 from the keyboard closes the list, and then the check screen under it
                                                       U2AcrossScreensTests.KeyToFocused(list, Keys.F12)
                                                       ' Sent to the screen only after the list, so the
                                                       ' second F12 reaches the check screen that was under
                                                       ' the list.
                                                       U2AcrossScreensTests.KeyToFocused(screen, Keys.F12)
                                                       ' Becomes "list screen" only when both forms were
                                                       ' disposed.
                                                       closed = If(list.IsDisposed, "list ", "") & If(screen.IsDisposed, "screen", "")
                                                   End Sub)
        Finally
            ' Deletes every pattern stored for office 0001 and book 1, not only the two this test
            ' added.
            PMsPage01JobTests.Exec("DELETE FROM M_ZaiShiwakeErrCheck WHERE JimushoID = '0001' AND NaibuID = 1")
            PMsPage01JobTests.Exec("DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber IN (99321, 99322)")
        End Try
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
        Assert.True(ticked, "the clicked 実行 cell doesn't show a tick")
        ' Composed as "pattern total: number:amount", giving "高額 1: 901:110,000" when the single
        ' hit is listed.
        Assert.Equal("高額 1: 901:110,000", pattern & " " & total & ": " & String.Join(" ", rows))
        ' the credit side's tax words (input kind and category; rate) under its heading, and the account name under 科目名
        Assert.Equal("抜 課税売上/10%", String.Join(" ", taxes))
        Assert.Equal("科目名/補助名", nameHeading)
        Assert.Equal("超高額:該当データはありません。", noData)
        Assert.Equal("仕訳エラーチェックリストを出力します。出力する帳表、出力の種類と、チェック期間・実施ユーザ名・実施日時を出力するかを選んでください。", guide)
        Assert.Equal("list screen", closed)
    End Sub

    ''' <summary>Whether the cell, as the view paints it, shows a tick: dark marks inside its check box (an empty box has none)</summary>
    Private Shared Function ShowsTick(view As DataGridView, column As Integer, row As Integer) As Boolean
        ' Rectangle of the cell as shown on screen, in the view's coordinates.
        Dim cell As System.Drawing.Rectangle = view.GetCellDisplayRectangle(column, row, False)
        ' The whole view is drawn into one bitmap, so the cell's coordinates can be used on it
        ' directly.
        Using picture As New System.Drawing.Bitmap(view.Width, view.Height)
            view.DrawToBitmap(picture, New System.Drawing.Rectangle(0, 0, view.Width, view.Height))
            ' The box is taken as at most 13 pixels and 4 less than the cell height, vertically
            ' centred. A 22-pixel row gives size 13 and top Y + 4.
            Dim size As Integer = Math.Min(13, cell.Height - 4)
            Dim top As Integer = cell.Y + (cell.Height - size) \ 2
            ' Scans the middle of the box. With size 13 that is x from X+6 to X+13 and y from
            ' top+3 to top+10, which stays clear of the box's own border.
            For x As Integer = cell.X + 6 To cell.X + size
                For y As Integer = top + 3 To top + size - 3
                    Dim p As System.Drawing.Color = picture.GetPixel(x, y)
                    ' A pixel counts as a tick mark only if its red, green and blue values are all
                    ' below 100.
                    If p.R < 100 AndAlso p.G < 100 AndAlso p.B < 100 Then Return True
                Next
            Next
        End Using
        ' Reached when no pixel in the scanned area was dark.
        Return False
    End Function

End Class
