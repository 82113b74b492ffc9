' Drives the journal dictionary list and its entry screen through BMenuJob. Each test acts on the
' opened screens inside a callback, copies what it sees into locals, and asserts on them after Run
' returns. Entries are written and read with ZaiShiwakeJishoDac for the menu context's office and
' client. Tests that store entries remove them in Finally, found by key or name, together with
' their line rows. Protected members such as ProcessDialogKey and a private Enter handler are
' invoked through reflection to stand in for focus moves.
Imports System.Data.SqlClient
Imports System.Reflection
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

''' <summary>
''' The journal dictionary list (003 frmZaiMsShiwakeJishoList, menu mnuMsShiwakeJishoList): it lists the
''' client's single-entry dictionary by code, and an entry deleted with F8 (answered Yes) is removed from
''' the database when the screen closes, which gives up its lock (it opens again). The test writes the
''' entry (key 9395) through the program's DAC.
''' </summary>
<Collection("Database")>
Public Class CMsShiwakeJishoListTests

    <Fact>
    Public Sub F8DeletesTheListedEntryOnClose()
        ' Only the menu's user context is used, for the office and client keys of every read,
        ' write and delete below.
        Dim context = Program.CreateMenu().UserContext
        Dim jisho As New ZaiShiwakeJishoData()
        Dim row = jisho.M_ZaiShiwakeJisho.NewM_ZaiShiwakeJishoRow()
        row.JimushoID = context.JimushoID
        row.NaibuID = context.Komonsaki.NaibuID
        ' The stored style "0" is the same style the later tests filter saved entries by.
        row.EntryStyleKbn = "0"
        row.JishoID = 9395
        row.JishoCode = "9395"
        row.TorihikiTekiyoName = "辞書テスト"
        jisho.M_ZaiShiwakeJisho.AddM_ZaiShiwakeJishoRow(row)
        ' The insert must report exactly one row; if it fails, the test stops before the Try and
        ' nothing needs deleting.
        Assert.Equal(1, New ZaiShiwakeJishoDac().InsertInfo(jisho))
        Try
            ' The callback fills these in; each default makes the matching assertion fail with its
            ' own message if a step is not reached.
            Dim listed As String = Nothing
            Dim shown As Integer = 0
            Dim closed As Boolean = False
            Dim again As Form = Nothing
            Dim job As New BMenuJob(Function(f) False)
            job.Run("mnuMsShiwakeJishoList", Sub(frm)
                                                 Dim list = DirectCast(frm.Controls.Find("dgdShiwakeJisho", True)(0), JalnorexMultiRowSheetEx)
                                                 ' Kept only for the failure message, which reports
                                                 ' how many rows the list had.
                                                 shown = list.MaxMRows
                                                 ' Searches column 0 (the code) on every row;
                                                 ' DefaultIfEmpty(-1) yields -1 when no row shows
                                                 ' 9395.
                                                 Dim r As Integer = Enumerable.Range(0, list.MaxMRows).Where(Function(i) list(i, 0, 0).Text = "9395").DefaultIfEmpty(-1).First()
                                                 ' Leaving listed as Nothing makes the first
                                                 ' assertion fail and report the row count.
                                                 If r < 0 Then Return
                                                 ' Column 1 of the same row holds the entry's name.
                                                 listed = list(r, 1, 0).Text
                                                 ' The user goes into the list (which turns on F6-F8), to the entry's line, and presses F8.
                                                 frm.GetType().GetMethod("dgdShiwakeJisho_Enter", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm, New Object() {list, EventArgs.Empty})
                                                 ' Puts the cursor on the entry's row, column 0, so
                                                 ' that F8 acts on that entry.
                                                 list.ActivePosition = New MPosition(r, 0, 0)
                                                 BMenuJob.Press(frm, 8)
                                                 frm.Close()
                                                 Application.DoEvents()
                                                 ' True only if Close actually disposed the form; a
                                                 ' cancelled close leaves it undisposed.
                                                 closed = frm.IsDisposed
                                                 ' Closing gave up the screen's lock: it opens again from the same menu.
                                                 If closed Then again = job.Open("mnuMsShiwakeJishoList")
                                             End Sub)
            ' Any error BMenuJob recorded while running the screens fails the test first.
            Assert.Empty(job.Errors)
            Assert.True(listed IsNot Nothing, "the list doesn't show the entry (" & shown & " rows)")
            Assert.True(closed, "the screen did not close")
            Assert.True(again IsNot Nothing, "the screen did not open a second time (its lock stayed)")
            Assert.Equal("辞書テスト", listed)
            ' Zero rows with key 9395 shows the delete reached the database and did not just clear
            ' the grid.
            Assert.Equal(0, DirectCast(New ZaiShiwakeJishoDac().SelectInfo(context.JimushoID, context.Komonsaki.NaibuID), ZaiShiwakeJishoData).M_ZaiShiwakeJisho.Cast(Of ZaiShiwakeJishoData.M_ZaiShiwakeJishoRow)().Count(Function(j) j.JishoID = 9395))
        Finally
            ' Runs whether or not the screen deleted the entry, so no row 9395 is left for a later
            ' run.
            Call New ZaiShiwakeJishoDac().DeleteInfo(context.JimushoID, context.Komonsaki.NaibuID, 0, 9395)
        End Try
    End Sub

    ''' <summary>
    ''' 01-36: 設定 clicked on the list's first line opens the dictionary entry screen; "abc" typed key by key into its name
    ''' (仕訳辞書名) and Tab: the name and its reading (フリガナ) each show "abc" once, as typed. A line typed below (131 / 511,
    ''' 1000) and 行確定: the line list above shows it under its headers.
    ''' </summary>
    <Fact>
    Public Sub ANameTypedKeyByKeyShowsOnceAsItsReading()
        ' Filled inside the callback; each stays Nothing if its step is not reached.
        Dim name As String = Nothing, reading As String = Nothing, listed As String = Nothing
        Dim job As New BMenuJob(Function(f) False)
        job.Run("mnuMsShiwakeJishoList", Sub(frm)
                                             ' BMenuJob.Click takes the column and then the row:
                                             ' column 3 on row 0 is the first line's 設定.
                                             BMenuJob.Click(frm.Controls.Find("dgdShiwakeJisho", True)(0), 3, 0)
                                             ' The entry screen is found by name among the open
                                             ' forms; disposed leftovers are skipped.
                                             Dim entry As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Name = "frmZaiMsShiwakeJishoZaimu2Input" AndAlso Not f.IsDisposed)
                                             If entry Is Nothing Then Return
                                             Dim box As Control = entry.Controls.Find("txtTorihikiTekiyoName", True)(0)
                                             ' Types one key at a time, so every key event the box
                                             ' handles runs.
                                             BMenuJob.Type(box, "abc")
                                             ' ProcessDialogKey is protected, so it is invoked
                                             ' through reflection; Tab then leaves the box as a
                                             ' user's Tab would, which lets the reading be filled
                                             ' in.
                                             GetType(Control).GetMethod("ProcessDialogKey", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, New Object() {Keys.Tab})
                                             Application.DoEvents()
                                             name = box.Text
                                             reading = entry.Controls.Find("txtTorihikiTekiyoNameFurigana", True)(0).Text
                                             ' Each pair is a control name and its text, typed in
                                             ' order: debit account, credit account, amount.
                                             For Each typed In {({"uclKariKamokuCode", "131"}), ({"uclKashiKamokuCode", "511"}), ({"txtKingaku", "1000"})}
                                                 Dim field As Control = entry.Controls.Find(typed(0), True)(0)
                                                 ' An account's box is the code box inside its control.
                                                 field = If(field.Controls.Find("txtKamokuCode", True).FirstOrDefault(), field)
                                                 BMenuJob.Type(field, typed(1))
                                                 GetType(Control).GetMethod("ProcessDialogKey", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(field, New Object() {Keys.Tab})
                                                 Application.DoEvents()
                                             Next
                                             ' 行確定 commits the typed line into the line list
                                             ' above.
                                             DirectCast(entry.Controls.Find("btnGyoAffirmation", True)(0), Button).PerformClick()
                                             Application.DoEvents()
                                             Dim list = DirectCast(entry.Controls.Find("dgdShiwakeJishoMeisai", True)(0), JalnorexMultiRowSheetEx)
                                             Dim view = BMenuJob.GridView(list)
                                             ' Takes the rows whose column 2 is not blank. Each
                                             ' row becomes its visible non-blank cells as
                                             ' header=text joined by commas, and rows are joined
                                             ' by "|". One committed line yields a string with no
                                             ' "|".
                                             listed = String.Join("|", Enumerable.Range(0, list.MaxMRows).Where(Function(r) list(r, 2, 0).Text <> "").Select(Function(r) String.Join(",", Enumerable.Range(0, view.ColumnCount).Where(Function(c) view.Columns(c).Visible AndAlso list(r, c, 0).Text <> "").Select(Function(c) view.Columns(c).HeaderText & "=" & list(r, c, 0).Text))))
                                             entry.Close()
                                             Application.DoEvents()
                                         End Sub)
        Assert.Empty(job.Errors)
        ' Both values go into one string, so a failure shows the name and the reading together.
        Assert.Equal("name abc, reading abc", "name " & name & ", reading " & reading)
        ' The amount comes back formatted with a thousands separator (1000 shows as 1,000), and
        ' the account names are looked up from the codes.
        Assert.Equal("借方=131,科目名=普通預金,貸方=511,科目名=売上高,金額=1,000", listed)
    End Sub

    ''' <summary>
    ''' 01-36: an entry typed (611 / 131 110,000, the purchase's kinds as its account offers them: taxed at 10%, invoice kind
    ''' 適格) and saved on closing; the list's F9 prints it with the purchase side's rate and invoice kind.
    ''' </summary>
    <Fact>
    Public Sub ThePrintedLineShowsItsRateAndInvoiceKinds()
        ' Needed only for the cleanup's office and client keys.
        Dim context = Program.CreateMenu().UserContext
        Dim job As New BMenuJob(Function(f)
                                    ' When the print screen opens, F9 on it prints; the hook
                                    ' returns False for every form.
                                    If f.Name = "frmZaiMsShiwakeJishoOutput" Then BMenuJob.Press(f, 9)
                                    Return False
                                End Function)
        ' Declared outside the Try so the assertions after the Finally can still read it.
        Dim reports As String() = Nothing
        Try
            ' Printed.Reports collects the text of the ZaiMsShiwakeJishoOutputEdit reports
            ' produced while the action runs.
            reports = Printed.Reports("ZaiMsShiwakeJishoOutputEdit", Sub() job.Run("mnuMsShiwakeJishoList", Sub(frm)
                                               BMenuJob.Click(frm.Controls.Find("dgdShiwakeJisho", True)(0), 3, 0)
                                               Dim entry As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Name = "frmZaiMsShiwakeJishoZaimu2Input" AndAlso Not f.IsDisposed)
                                               If entry Is Nothing Then Return
                                               For Each typed In {({"txtTorihikiTekiyoName", "JISHO2"}), ({"uclKariKamokuCode", "611"}), ({"uclKashiKamokuCode", "131"}), ({"txtKingaku", "110000"})}
                                                   Dim field As Control = entry.Controls.Find(typed(0), True)(0)
                                                   field = If(field.Controls.Find("txtKamokuCode", True).FirstOrDefault(), field)
                                                   BMenuJob.Type(field, typed(1))
                                                   GetType(Control).GetMethod("ProcessDialogKey", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(field, New Object() {Keys.Tab})
                                                   Application.DoEvents()
                                               Next
                                               DirectCast(entry.Controls.Find("btnGyoAffirmation", True)(0), Button).PerformClick()
                                               Application.DoEvents()
                                               entry.Close()
                                               Application.DoEvents()
                                               ' Uses the list if it is still open after the entry
                                               ' screen closes, or opens it again from the menu,
                                               ' then presses F9 on it.
                                               BMenuJob.Press(If(Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Name = "frmZaiMsShiwakeJishoList" AndAlso Not f.IsDisposed), job.Open("mnuMsShiwakeJishoList")), 9)
                                           End Sub))
        Finally
            ' The entries named JISHO2 are taken into an array before the deletes start; each
            ' entry's header row and its line rows are both removed.
            For Each j In DirectCast(New ZaiShiwakeJishoDac().SelectInfo(context.JimushoID, context.Komonsaki.NaibuID), ZaiShiwakeJishoData).M_ZaiShiwakeJisho.Cast(Of ZaiShiwakeJishoData.M_ZaiShiwakeJishoRow)().Where(Function(x) x.TorihikiTekiyoName = "JISHO2").ToArray()
                Call New ZaiShiwakeJishoDac().DeleteInfo(context.JimushoID, context.Komonsaki.NaibuID, 0, j.JishoID)
                Call New Jalnorex.Ixvorio.Zai.Fw2.DataAccess.ZaiFw2ShiwakeJishoMeisaiDac().DeleteInfoFw2JishoID(context.JimushoID, context.Komonsaki.NaibuID, j.JishoID)
            Next
        End Try
        ' Checked after the cleanup, so a failing assertion still leaves no JISHO2 entry behind.
        Assert.Empty(job.Errors)
        ' The entry's line: the boxes printed after its debit account (the list prints every entry, by code).
        Dim lines As String() = Assert.Single(reports).Split(ControlChars.Lf).SkipWhile(Function(l) Not l.Contains("] TextBox KariKamokuCode2: 611")).ToArray()
        ' Finds the first remaining line that has the box, with any trailing CR removed, and keeps
        ' the text after "box: ". For example, "] TextBox KariZeiritsuKbn: 10.00%" gives "10.00%".
        Dim onLine = Function(box As String) lines.Select(Function(l) l.TrimEnd(ControlChars.Cr)).First(Function(l) l.Contains("] TextBox " & box & ":")).Split({box & ": "}, StringSplitOptions.None).Last()
        ' The debit side's rate and invoice kind, in that order, must read 10.00% and 適格.
        Assert.Equal("10.00%,適格", String.Join(",", {"KariZeiritsuKbn", "KariSeikyuKbn"}.Select(onLine)))
    End Sub

    ''' <summary>01-36: 設定 on the list's first line opens the entry screen with its whole line in view, up to the last cell (登録番号) and its クリア.</summary>
    <Fact>
    Public Sub TheEntryLineShowsUpToItsLastCell()
        ' Stays Nothing if the entry screen does not open, which also fails the final assertion.
        Dim outside As String = Nothing
        Dim job As New BMenuJob(Function(f) False)
        job.Run("mnuMsShiwakeJishoList", Sub(frm)
                                             BMenuJob.Click(frm.Controls.Find("dgdShiwakeJisho", True)(0), 3, 0)
                                             Dim entry As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Name = "frmZaiMsShiwakeJishoZaimu2Input" AndAlso Not f.IsDisposed)
                                             If entry Is Nothing Then Return
                                             ' Collects the name of each control whose bounds,
                                             ' mapped from screen to entry-client coordinates, are
                                             ' not wholly inside the client area.
                                             ' Rectangle.Contains is true only when the control
                                             ' lies fully inside, so a control that is partly cut
                                             ' off is listed too.
                                             outside = String.Join(", ", {"txtInvoiceNumber", "btnClear", "lblTekiyo"}.Where(Function(n)
                                                                                                                                  Dim c As Control = entry.Controls.Find(n, True)(0)
                                                                                                                                  Return Not entry.ClientRectangle.Contains(entry.RectangleToClient(c.RectangleToScreen(c.ClientRectangle)))
                                                                                                                              End Function))
                                             entry.Close()
                                             Application.DoEvents()
                                         End Sub)
        Assert.Empty(job.Errors)
        ' An empty join means all three controls are fully in view; otherwise the message names
        ' the ones that are not.
        Assert.True(outside = "", "out of view: " & outside)
    End Sub

    ''' <summary>
    ''' 01-36: an entry typed on the blank entry 設定 opens on the list's first free line (its code as offered, JISHO1, 131 / 511 110,000, 行確定) and saved on closing; 設定 on its line
    ''' of the list opens it again with its name and line, and closing it leaves the entry and its line stored.
    ''' </summary>
    <Fact>
    Public Sub ASavedEntryOpensAgainWithItsNameAndLines()
        ' Needed only for the keys of the stored-data checks and the cleanup.
        Dim context = Program.CreateMenu().UserContext
        Dim name As String = Nothing, listed As String = Nothing
        Dim job As New BMenuJob(Function(f) False)
        Try
            job.Run("mnuMsShiwakeJishoList", Sub(frm)
                                                 ' 設定 on the list's first free line: a blank entry with the next free code.
                                                 Dim first = DirectCast(frm.Controls.Find("dgdShiwakeJisho", True)(0), JalnorexMultiRowSheetEx)
                                                 ' Row chosen: the first line with a blank code cell.
                                                 ' First throws if the list has no free line.
                                                 BMenuJob.Click(first, 3, Enumerable.Range(0, first.MaxMRows).First(Function(i) first(i, 0, 0).Text = ""))
                                                 Dim entry As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Name = "frmZaiMsShiwakeJishoZaimu2Input" AndAlso Not f.IsDisposed)
                                                 If entry Is Nothing Then Return
                                                 ' Same typing as the other tests, with the entry's
                                                 ' name typed first.
                                                 For Each typed In {({"txtTorihikiTekiyoName", "JISHO1"}), ({"uclKariKamokuCode", "131"}), ({"uclKashiKamokuCode", "511"}), ({"txtKingaku", "110000"})}
                                                     Dim field As Control = entry.Controls.Find(typed(0), True)(0)
                                                     field = If(field.Controls.Find("txtKamokuCode", True).FirstOrDefault(), field)
                                                     BMenuJob.Type(field, typed(1))
                                                     GetType(Control).GetMethod("ProcessDialogKey", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(field, New Object() {Keys.Tab})
                                                     Application.DoEvents()
                                                 Next
                                                 DirectCast(entry.Controls.Find("btnGyoAffirmation", True)(0), Button).PerformClick()
                                                 Application.DoEvents()
                                                 entry.Close()
                                                 Application.DoEvents()
                                                 ' Reuses the list if it is still open after the
                                                 ' entry closes, or opens it again from the menu.
                                                 Dim list As Form = If(Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Name = "frmZaiMsShiwakeJishoList" AndAlso Not f.IsDisposed), job.Open("mnuMsShiwakeJishoList"))
                                                 If list Is Nothing Then Return
                                                 Dim grid = DirectCast(list.Controls.Find("dgdShiwakeJisho", True)(0), JalnorexMultiRowSheetEx)
                                                 ' Looks the saved entry up by its name in column 1;
                                                 ' -1 if it is not listed.
                                                 Dim r As Integer = Enumerable.Range(0, grid.MaxMRows).Where(Function(i) grid(i, 1, 0).Text = "JISHO1").DefaultIfEmpty(-1).First()
                                                 If r < 0 Then Return
                                                 ' Opens the saved entry again through 設定 on its own
                                                 ' line.
                                                 BMenuJob.Click(grid, 3, r)
                                                 entry = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Name = "frmZaiMsShiwakeJishoZaimu2Input" AndAlso Not f.IsDisposed)
                                                 If entry Is Nothing Then Return
                                                 name = entry.Controls.Find("txtTorihikiTekiyoName", True)(0).Text
                                                 Dim lines = DirectCast(entry.Controls.Find("dgdShiwakeJishoMeisai", True)(0), JalnorexMultiRowSheetEx)
                                                 Dim view = BMenuJob.GridView(lines)
                                                 ' Built the same way as in the key-by-key test:
                                                 ' visible non-blank header=text pairs for each line
                                                 ' with a column-2 value.
                                                 listed = String.Join("|", Enumerable.Range(0, lines.MaxMRows).Where(Function(i) lines(i, 2, 0).Text <> "").Select(Function(i) String.Join(",", Enumerable.Range(0, view.ColumnCount).Where(Function(c) view.Columns(c).Visible AndAlso lines(i, c, 0).Text <> "").Select(Function(c) view.Columns(c).HeaderText & "=" & lines(i, c, 0).Text))))
                                                 entry.Close()
                                                 Application.DoEvents()
                                             End Sub)
            Assert.Empty(job.Errors)
            Assert.Equal("JISHO1", name)
            Assert.Equal("借方=131,科目名=普通預金,貸方=511,科目名=売上高,金額=110,000", listed)
            ' Only entries named JISHO1 with style "0" are counted; exactly one shows the close
            ' saved one entry and did not duplicate it.
            Dim stored = DirectCast(New ZaiShiwakeJishoDac().SelectInfo(context.JimushoID, context.Komonsaki.NaibuID), ZaiShiwakeJishoData).M_ZaiShiwakeJisho.Cast(Of ZaiShiwakeJishoData.M_ZaiShiwakeJishoRow)().Where(Function(j) j.TorihikiTekiyoName = "JISHO1" AndAlso j.EntryStyleKbn = "0").ToArray()
            Assert.Equal(1, stored.Length)
            ' Exactly one stored line row under the saved entry's JishoID shows the reopening and
            ' second close kept its single line.
            Assert.Equal(1, New VZaiShiwakeJishoMeisaiDac().SelectInfo(context.JimushoID, context.Komonsaki.NaibuID, stored(0).JishoID).Tables(0).Rows.Count)
        Finally
            ' Runs even when the callback returned early, removing every JISHO1 entry and its line
            ' rows.
            For Each j In DirectCast(New ZaiShiwakeJishoDac().SelectInfo(context.JimushoID, context.Komonsaki.NaibuID), ZaiShiwakeJishoData).M_ZaiShiwakeJisho.Cast(Of ZaiShiwakeJishoData.M_ZaiShiwakeJishoRow)().Where(Function(x) x.TorihikiTekiyoName = "JISHO1" AndAlso x.EntryStyleKbn = "0").ToArray()
                Call New ZaiShiwakeJishoDac().DeleteInfo(context.JimushoID, context.Komonsaki.NaibuID, 0, j.JishoID)
                Call New Jalnorex.Ixvorio.Zai.Fw2.DataAccess.ZaiFw2ShiwakeJishoMeisaiDac().DeleteInfoFw2JishoID(context.JimushoID, context.Komonsaki.NaibuID, j.JishoID)
            Next
        End Try
    End Sub

    ''' <summary>
    ''' 01-36: on the entry 設定 opens, Shift+F7 (仕訳検索) and its 確認 list the client's voucher (the test's April sale 901,
    ''' 普通預金 to 売上高 110,000) under the list's headings; its tick and 確認 bring it back to the entry, named by its summary.
    ''' </summary>
    <Fact>
    Public Sub TheJournalSearchListsTheVoucherToPick()
        Dim context = Program.CreateMenu().UserContext
        Dim listed As String = Nothing, name As String = Nothing
        Dim job As New BMenuJob(Function(f) False)
        ' The voucher goes straight into the Pap05DB database through the J02 job tests' helper,
        ' and the connection stays open for its deletion.
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            ' Inserted before the Try, so DeleteVoucher runs only once the insert has succeeded.
            J02GtOutputJobTests.InsertVoucher(con)
            Try
                job.Run("mnuMsShiwakeJishoList", Sub(frm)
                                                     BMenuJob.Click(frm.Controls.Find("dgdShiwakeJisho", True)(0), 3, 0)
                                                     Dim entry As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Name = "frmZaiMsShiwakeJishoZaimu2Input" AndAlso Not f.IsDisposed)
                                                     If entry Is Nothing Then Return
                                                     ' F7 with the third argument True is the Shift+F7
                                                     ' (仕訳検索) press.
                                                     BMenuJob.Press(entry, 7, True)
                                                     ' The two screens are handled in order: the search
                                                     ' conditions and then the voucher list. Each is
                                                     ' confirmed with its 確認, and a screen that did not
                                                     ' open ends the callback.
                                                     For Each screen In {"frmZaiMsShiwakeJishoShiwakeSearchShiji", "frmZaiMsShiwakeListZaimu2"}
                                                         Dim shown As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Name = screen AndAlso Not f.IsDisposed)
                                                         If shown Is Nothing Then Return
                                                         If screen = "frmZaiMsShiwakeListZaimu2" Then
                                                             Dim grid = DirectCast(shown.Controls.Find("dgdShiwakeDenpyo", True)(0), JalnorexMultiRowSheetEx)
                                                             Dim view = BMenuJob.GridView(grid)
                                                             ' Reads row 0 only, from column 1 on: column 0 is
                                                             ' the tick, which is clicked next and left out of
                                                             ' the text.
                                                             listed = String.Join(",", Enumerable.Range(1, view.ColumnCount - 1).Where(Function(c) view.Columns(c).Visible AndAlso grid(0, c, 0).Text <> "").Select(Function(c) view.Columns(c).HeaderText & "=" & grid(0, c, 0).Text))
                                                             BMenuJob.Click(grid, 0, 0)
                                                         End If
                                                         ' On the list, 確認 comes after the tick, so the
                                                         ' ticked voucher is what goes back to the entry.
                                                         DirectCast(shown.Controls.Find("btnBaseAffirmation", True)(0), Button).PerformClick()
                                                         Application.DoEvents()
                                                     Next
                                                     ' Read after both screens are confirmed: the entry's
                                                     ' name should now be the voucher's summary.
                                                     name = entry.Controls.Find("txtTorihikiTekiyoName", True)(0).Text
                                                     entry.Close()
                                                     Application.DoEvents()
                                                 End Sub)
            Finally
                J02GtOutputJobTests.DeleteVoucher(con)
                ' Also removes any entry named after the voucher's summary, in case closing the
                ' entry screen saved one.
                For Each j In DirectCast(New ZaiShiwakeJishoDac().SelectInfo(context.JimushoID, context.Komonsaki.NaibuID), ZaiShiwakeJishoData).M_ZaiShiwakeJisho.Cast(Of ZaiShiwakeJishoData.M_ZaiShiwakeJishoRow)().Where(Function(x) x.TorihikiTekiyoName = "J02売上").ToArray()
                    Call New ZaiShiwakeJishoDac().DeleteInfo(context.JimushoID, context.Komonsaki.NaibuID, 0, j.JishoID)
                    Call New Jalnorex.Ixvorio.Zai.Fw2.DataAccess.ZaiFw2ShiwakeJishoMeisaiDac().DeleteInfoFw2JishoID(context.JimushoID, context.Komonsaki.NaibuID, j.JishoID)
                Next
            End Try
        End Using
        Assert.Empty(job.Errors)
        ' One line of the first row: the voucher's number, month and day, both accounts with their
        ' names, the formatted amount and the summary.
        Assert.Equal("伝票番号=901,月=4,日=10,借方=131,科目名=普通預金,貸方=511,科目名=売上高,金額=110,000,摘要=J02売上", listed)
        Assert.Equal("J02売上", name)
    End Sub

End Class
