' Drives the detailed-output settings screen through its menu item and checks in the database what
' each edit stores and what the screens show when opened again. Each test builds a BMenuJob with a
' handler that is offered forms as they open and returns False for any form it does not work on.
' It then runs the menu item with a routine that clicks the report list, and asserts on strings
' the handler captured. Locals captured by the lambdas (tabs, row, first, opened, heading) tell
' the first opening, where edits are made, from later ones that only read back. Rows the screens
' write are snapshotted first and put back or deleted in Finally blocks, with Read and Restore
' covering the two output-style columns, and the tests share the xUnit "Database" collection.
Imports System.Data.SqlClient
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.UI

''' <summary>
''' The detailed-output settings job of 019 (mnuSpShosaiOutputSetteiInput, frmZaiSpShosaiOutputSetteiInput): opened by
''' its menu button it lists the office's reports (決算書, 試算表, and those whose number the code fixes: 営業収支表, 限界利益推移表,
''' 部門別業績評価表) with their 設定 buttons, and those three reports' 設定 open showing their tables as tabs; the manufacturing-cost statement
''' title typed and the minus-sign option chosen, F10 (to 確認) and 確認 save them, and the screen opened again shows them.
''' The two stored values are put back at the end.
''' </summary>
<Collection("Database")>
Public Class M4SpShosaiOutputSetteiJobTests

    <Fact>
    Public Sub ConfirmedTitleAndSignOptionShowAgain()
        ' Filled inside the lambdas and asserted only after the Using ends, so a failure in the
        ' run still reaches the restore before any assertion.
        Dim listed As String = Nothing, shown As String = Nothing, focused As String = Nothing
        Dim minusShown As Boolean
        Dim errors As New List(Of String)()
        Dim tabs As New List(Of String)()
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            ' Snapshot of the title and sign option, taken before the screen can write them, so
            ' Restore can put them back and the assertions below can show the saved values are
            ' new.
            Dim before As Object() = Read(con)
            Try
                Dim job As New BMenuJob(Function(f)
                                            If f.Name <> "frmZaiSpChohyobetsuSettei" Then Return False
                                            ' The tab captions are the Button texts inside each
                                            ' child of mstHyoKbnName, joined with "|"; one string
                                            ' is added per opening, so tabs gets one entry for
                                            ' each 設定 clicked below.
                                            tabs.Add(String.Join("|", f.Controls.Find("mstHyoKbnName", True).Single().Controls.Cast(Of Control)().SelectMany(Function(c) c.Controls.OfType(Of Button)()).Select(Function(b) b.Text)))
                                            f.Close()
                                            Return True
                                        End Function)
                job.Run("mnuSpShosaiOutputSetteiInput", Sub(screen)
                                                           Dim sheet As Sheet = DirectCast(screen.Controls.Find("shtChohyoBetuSetteiInfo", True).Single(), Sheet)
                                                           ' Six rows of column 1 are read although five
                                                           ' reports exist; the sixth is blank, which is why
                                                           ' the expected string at the end of the test ends
                                                           ' with a trailing "|".
                                                           listed = String.Join("|", Enumerable.Range(0, 6).Select(Function(r) sheet(1, r).Text))
                                                           ' Rows 2, 3 and 4 are 営業収支表, 限界利益推移表 and 部門別業績評価表 in
                                                           ' the listed order, so tabs fills in that order and
                                                           ' must match the three-entry array asserted later.
                                                           For row As Integer = 2 To 4
                                                               BMenuJob.Click(sheet, 2, row)
                                                           Next
                                                           DirectCast(screen.Controls.Find("txtShosaiSeizogenkaHyodai", True).Single(), JalnorexTextEditor).Text = "M4製造原価報告書"
                                                           DirectCast(screen.Controls.Find("optShosaiFugoKbn0", True).Single(), RadioButton).Checked = True
                                                           ' F10 is pressed before 確認 is clicked, and the focus
                                                           ' is read in between, so the test checks that F10
                                                           ' moves the focus to btnBaseAffirmation rather than
                                                           ' saving on its own.
                                                           BMenuJob.Press(screen, 10)
                                                           focused = screen.ActiveControl?.Name
                                                           DirectCast(screen.Controls.Find("btnBaseAffirmation", True).Single(), Button).PerformClick()
                                                           ' Lets the messages raised by the confirm click run
                                                           ' before the screen is opened again, so the reopened
                                                           ' form loads what was just stored.
                                                           Application.DoEvents()
                                                           Dim again As Form = job.Open("mnuSpShosaiOutputSetteiInput")
                                                           ' With no form, shown stays Nothing and the title
                                                           ' assertion fails instead of this routine throwing.
                                                           If again Is Nothing Then Return
                                                           shown = again.Controls.Find("txtShosaiSeizogenkaHyodai", True).Single().Text
                                                           minusShown = DirectCast(again.Controls.Find("optShosaiFugoKbn0", True).Single(), RadioButton).Checked
                                                       End Sub)
                errors.AddRange(job.Errors)
                ' Messages are only counted as failures when they contain エラー; other prompts the
                ' screen shows do not fail this test.
                errors.AddRange(job.Messages.Where(Function(m) m.Contains("エラー")))
            Finally
                ' Runs even when the job throws, so the shared output-style row is always put back
                ' for the other tests.
                Restore(con, before)
            End Try
            ' Both checks run on the snapshot after Restore: if the stored values already equalled
            ' what the test writes, the read-back below would prove nothing about the save.
            Assert.NotEqual("M4製造原価報告書", before(0).ToString())
            Assert.NotEqual("0", before(1).ToString())
        End Using
        Assert.True(errors.Count = 0, String.Join(Environment.NewLine, errors))
        Assert.Equal("決算書|試算表|営業収支表|限界利益推移表|部門別業績評価表|", listed)
        Assert.Equal({"1.収入|2.費用|3.資産|4.負債", "1.限界利益推移表", "1.部門別業績評価表"}, tabs)
        Assert.Equal("btnBaseAffirmation", focused)
        Assert.Equal("M4製造原価報告書", shown)
        Assert.True(minusShown, "the minus-sign option is not shown chosen")
    End Sub

    ''' <summary>
    ''' 13-61, 決算書's 設定 (frmZaiSpChohyobetsuSettei): the report's tables show as tabs; on 3.損益計算書, 611 typed into the
    ''' second account cell of the line of 741 支払手数料 and the screen closed stores it, with no question about accounts no line
    ''' holds (every account has its line): 設定 again shows the line with 611 and 741. The stored account is removed at the end.
    ''' </summary>
    <Fact>
    Public Sub AnAccountPutOnALineShowsAgain()
        ' row is found on the first 設定 opening and reused on the second, so the read-back looks at
        ' the same sheet line.
        Dim tabs As String = Nothing, shown As String = Nothing, row As Integer = -1
        Dim job As New BMenuJob(Function(f)
                                    If f.Name <> "frmZaiSpChohyobetsuSettei" Then Return False
                                    ' The handler runs once for each 設定 opening; tabs is still
                                    ' Nothing only on the first, which is where the edit is made.
                                    Dim first As Boolean = tabs Is Nothing
                                    Dim tabButtons As Button() = f.Controls.Find("mstHyoKbnName", True).Single().Controls.Cast(Of Control)().SelectMany(Function(c) c.Controls.OfType(Of Button)()).ToArray()
                                    tabs = String.Join("|", tabButtons.Select(Function(b) b.Text))
                                    ' The 損益計算書 tab has to be shown before shtChohyoInyoKamoku2
                                    ' holds that table's lines, and DoEvents lets the tab switch
                                    ' finish.
                                    tabButtons.Single(Function(b) b.Text = "3.損益計算書").PerformClick()
                                    Application.DoEvents()
                                    Dim sheet As JalnorexSheetEx = DirectCast(f.Controls.Find("shtChohyoInyoKamoku2", True).Single(), JalnorexSheetEx)
                                    If first Then
                                        ' First throws if no line's column 4 holds 741, which
                                        ' fails the test with the seed not matching.
                                        row = Enumerable.Range(0, sheet.MaxRows).First(Function(r) sheet(4, r).Text = "741")
                                        BMenuJob.Click(sheet, 5, row)
                                        ' The value goes in through the grid's editing control
                                        ' between EditState True and False, and the click on
                                        ' column 6 moves off the cell so the typed 611 is taken
                                        ' before F12 closes the screen.
                                        sheet.EditState = True
                                        BMenuJob.GridView(sheet).EditingControl.Text = "611"
                                        sheet.EditState = False
                                        BMenuJob.Click(sheet, 6, row)
                                        BMenuJob.Press(f, 12)
                                    Else
                                        ' Name, first code and second code of the line. The
                                        ' expected "仕入高 611 741" shows the stored codes come back
                                        ' in ascending order, 611 ahead of the 741 that was there,
                                        ' with the line named after 611.
                                        shown = sheet(1, row).Text & " " & sheet(4, row).Text & " " & sheet(5, row).Text
                                        f.Close()
                                    End If
                                    Return True
                                End Function)
        Dim before As Object() = Nothing
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            ' The snapshot is read on its own connection, closed before the run, so no connection
            ' stays open while the screens work.
            before = Read(con)
        End Using
        Try
            job.Run("mnuSpShosaiOutputSetteiInput", Sub(screen)
                                                       Dim list As Control = screen.Controls.Find("shtChohyoBetuSetteiInfo", True).Single()
                                                       ' Row 0 is 決算書. Each click opens its 設定, so the
                                                       ' handler runs twice: the first opening edits and
                                                       ' closes with F12, the second reads back.
                                                       BMenuJob.Click(list, 2, 0)
                                                       BMenuJob.Click(list, 2, 0)
                                                   End Sub)
        Finally
            Db.Exec("DELETE FROM M_ZaiChohyoInyoKamoku WHERE JimushoID = '0001' AND NaibuID = 1 AND ChohyoNumber = 1 AND HyoKbn = 3 AND GyoRenban = 741 AND InyoKamokuNaibuID = 6")
            ' Leaving the screen stores its output style (the minus-sign choice other reports read): put back as it was.
            Using con As SqlConnection = Connection.Create("Pap05DB")
                con.Open()
                Restore(con, before)
            End Using
        End Try
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors.Concat(job.Messages)))
        Assert.Equal("1.貸借対照表(資産の部)|2.貸借対照表(負債・純資産の部)|3.損益計算書|4.販管費の内訳|5.製造原価報告書", tabs)
        Assert.Equal("仕入高 611 741", shown)
        ' A message about accounts no report line holds would mean the save checked accounts and
        ' found one left out; none is expected here.
        Assert.DoesNotContain(job.Messages, Function(m) m.Contains("帳表に出力されない科目"))
    End Sub

    ''' <summary>
    ''' 13-61, 決算書's 設定, tab 3.損益計算書 clicked: the blank second account cell of the line of 611 仕入高 clicked and 511 typed
    ''' with Enter where the keyboard is, stays (the line's codes in order, 511 611); 閉じる (F12) and its question answered Yes store it:
    ''' 設定 again shows 511 611 on the line, named after its first account (the seed's lines print the account's name, NameKbn 0).
    ''' </summary>
    <Fact>
    Public Sub AnAccountTypedIntoABlankCellShowsAgain()
        ' typed records the line straight after the keys, before F12, so the reordering can be
        ' checked apart from the save.
        Dim shown As String = Nothing, typed As String = Nothing, row As Integer = -1
        Dim job As New BMenuJob(Function(f)
                                    If f.Name <> "frmZaiSpChohyobetsuSettei" Then Return False
                                    ' row is still -1 only on the first opening, since the first
                                    ' branch sets it.
                                    Dim first As Boolean = row < 0
                                    ' the tab clicked with the mouse, as its user does (the clicked tab holds the focus)
                                    Dim tab As Button = f.Controls.Find("mstHyoKbnName", True).Single().Controls.Cast(Of Control)().SelectMany(Function(c) c.Controls.OfType(Of Button)()).Single(Function(b) b.Text = "3.損益計算書")
                                    ' The tab is clicked through mouse messages rather than
                                    ' PerformClick so the tab takes the focus, as a user's click
                                    ' does; MouseClick pumps messages afterwards, so no extra
                                    ' DoEvents is needed.
                                    MouseClick(tab, New System.Drawing.Rectangle(System.Drawing.Point.Empty, tab.Size))
                                    Dim sheet As JalnorexSheetEx = DirectCast(f.Controls.Find("shtChohyoInyoKamoku2", True).Single(), JalnorexSheetEx)
                                    If first Then
                                        row = Enumerable.Range(0, sheet.MaxRows).First(Function(r) sheet(4, r).Text = "611")
                                        Dim view As DataGridView = BMenuJob.GridView(sheet)
                                        ' Clicking column 5 of the 611 line through the grid's
                                        ' mouse handling puts that cell under the keyboard the way
                                        ' a user's click would.
                                        MouseClick(view, view.GetCellDisplayRectangle(5, row, False))
                                        ' the keys typed where the keyboard is (the form holding the focus)
                                        Dim keyboard As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.ContainsFocus)
                                        ' The keys go to whichever open form holds the focus; when
                                        ' none does, nothing is typed and the assertion on typed
                                        ' fails.
                                        If keyboard IsNot Nothing Then J02SwJobTests.Keyboard(keyboard, "511~")
                                        ' Expected "511 611": the typed 511 moves ahead of 611
                                        ' into the first account cell, because the line's codes
                                        ' are kept in order.
                                        typed = sheet(4, row).Text & " " & sheet(5, row).Text
                                        BMenuJob.Press(f, 12)
                                    Else
                                        shown = sheet(1, row).Text & " " & sheet(4, row).Text & " " & sheet(5, row).Text
                                        f.Close()
                                    End If
                                    Return True
                                End Function)
        Dim before As Object() = Nothing
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            before = Read(con)
        End Using
        Try
            job.Run("mnuSpShosaiOutputSetteiInput", Sub(screen)
                                                       Dim list As Control = screen.Controls.Find("shtChohyoBetuSetteiInfo", True).Single()
                                                       BMenuJob.Click(list, 2, 0)
                                                       BMenuJob.Click(list, 2, 0)
                                                   End Sub)
        Finally
            Db.Exec("DELETE FROM M_ZaiChohyoInyoKamoku WHERE JimushoID = '0001' AND NaibuID = 1 AND ChohyoNumber = 1 AND HyoKbn = 3 AND GyoRenban = 611 AND InyoKamokuNaibuID = 5")
            Using con As SqlConnection = Connection.Create("Pap05DB")
                con.Open()
                Restore(con, before)
            End Using
        End Try
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors.Concat(job.Messages)))
        Assert.Equal("511 611", typed)
        Assert.Equal("売上高 511 611", shown)
    End Sub

    ''' <summary>
    ''' 13-61, 試算表's 設定, its 普通預金 line: 5 typed into the line's 科目名称 is not taken (the name is set through 詳細);
    ''' 136 typed with Return into the line's blank second account cell is added and stored (確認); 13-61 opened again, 設定's
    ''' 136 typed over and erased with BackSpace, Return moves on without a message, and 確認 stores the line: 設定 again
    ''' shows it with 131 only (the option 表示しない, focused on load, is clicked as on Windows: its handler sets the columns
    ''' a stored account is found by).
    ''' </summary>
    <Fact>
    Public Sub AnAccountErasedFromALineIsRemoved()
        ' opened counts 設定 openings across both runs of the list screen: the first adds 136, the
        ' second erases it, and the third only reads the line back.
        Dim named As String = Nothing, added As String = Nothing, moved As String = Nothing, shown As String = Nothing, row As Integer = -1, opened As Integer = 0
        Dim job As New BMenuJob(Function(f)
                                    If f.Name <> "frmZaiSpChohyobetsuSettei" Then Return False
                                    ' shtChohyoInyoKamoku0 is the first table of 試算表, the only
                                    ' table this test touches, so no tab is clicked.
                                    Dim sheet As JalnorexSheetEx = DirectCast(f.Controls.Find("shtChohyoInyoKamoku0", True).Single(), JalnorexSheetEx)
                                    opened += 1
                                    If opened < 3 Then
                                        ' The 普通預金 line is found by its code 131 once and kept,
                                        ' because the later openings read the same row index.
                                        If row < 0 Then row = Enumerable.Range(0, sheet.MaxRows).First(Function(r) sheet(4, r).Text = "131")
                                        Dim view As DataGridView = BMenuJob.GridView(sheet)
                                        ' Each pair is a column and the keys typed there. The
                                        ' first opening types 5 into the name in column 1, then
                                        ' 136 with Return into column 5. The second types over
                                        ' column 5's 136, erases it with BackSpace and presses
                                        ' Return.
                                        For Each typed As String() In If(opened = 1, {({"1", "5"}), ({"5", "136~"})}, {({"5", "1<~"})})
                                            MouseClick(view, view.GetCellDisplayRectangle(CInt(typed(0)), row, False))
                                            Dim keyboard As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.ContainsFocus)
                                            If keyboard IsNot Nothing Then J02SwJobTests.Keyboard(keyboard, typed(1))
                                            ' Read right after typing 5 into the name; it must
                                            ' still be 普通預金, because the name is only set through
                                            ' 詳細.
                                            If typed(1) = "5" Then named = sheet(1, row).Text
                                            If typed(1) = "136~" Then added = sheet(5, row).Text
                                        Next
                                        ' Expected "6 131 ": after Return the active column is 6,
                                        ' column 4 keeps 131, and column 5 is blank, leaving the
                                        ' trailing space.
                                        If opened = 2 Then moved = sheet.ActivePosition.Column & " " & sheet(4, row).Text & " " & sheet(5, row).Text
                                        ' Both openings that edit save with F10 then 確認, unlike
                                        ' the tests that close with F12.
                                        BMenuJob.Press(f, 10)
                                        DirectCast(f.Controls.Find("btnBaseAffirmation", True).Single(), Button).PerformClick()
                                    Else
                                        shown = sheet(1, row).Text & " " & sheet(4, row).Text & " " & sheet(5, row).Text
                                        f.Close()
                                    End If
                                    Return True
                                End Function)
        Dim before As Object() = Nothing
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            before = Read(con)
        End Using
        Try
            job.Run("mnuSpShosaiOutputSetteiInput", Sub(screen)
                                                       ' The first 設定 opening comes from a single click;
                                                       ' closing the list and opening it again gives the
                                                       ' reopening the summary describes, whose two clicks
                                                       ' give openings two and three.
                                                       BMenuJob.Click(screen.Controls.Find("shtChohyoBetuSetteiInfo", True).Single(), 2, 1)
                                                       screen.Close()
                                                       Dim again As Form = job.Open("mnuSpShosaiOutputSetteiInput")
                                                       If again Is Nothing Then Return
                                                       Dim list As Control = again.Controls.Find("shtChohyoBetuSetteiInfo", True).Single()
                                                       BMenuJob.Click(list, 2, 1)
                                                       BMenuJob.Click(list, 2, 1)
                                                   End Sub)
        Finally
            Db.Exec("DELETE FROM M_ZaiChohyoInyoKamoku WHERE JimushoID = '0001' AND NaibuID = 1 AND ChohyoNumber = 5 AND HyoKbn = 1 AND GyoRenban = 131 AND InyoKamokuNaibuID <> 2")
            Using con As SqlConnection = Connection.Create("Pap05DB")
                con.Open()
                Restore(con, before)
            End Using
        End Try
        ' Stricter than the other tests: any message at all fails, since erasing the account must
        ' move on without one.
        Assert.True(job.Errors.Count = 0 AndAlso job.Messages.Count = 0, String.Join(Environment.NewLine, job.Errors.Concat(job.Messages)))
        Assert.Equal("普通預金", named)
        Assert.Equal("136", added)
        Assert.Equal("6 131 ", moved)
        Assert.Equal("普通預金 131 ", shown)
    End Sub

    ''' <summary>
    ''' 13-61, 決算書's 設定, tab 3.損益計算書: the 詳細 button of the line of 741 opens the line's details; 下線 太線 chosen, 確認へ
    ''' (F10) and 確認 store it without an error: the report's lines then hold a line underlined 太線 ('2') more. The
    ''' stored underlines are put back at the end.
    ''' </summary>
    <Fact>
    Public Sub ALinesUnderlineChosenInItsDetailsIsStored()
        ' Set only when the details form opens, so the test can tell a save without errors from a
        ' details form that never appeared.
        Dim shown As Boolean
        Dim job As New BMenuJob(Function(f)
                                    ' The details form opens from inside the 設定 handler's click,
                                    ' so it is recognised first, before the name check for 設定.
                                    If f.Name = "frmZaiSpShosaiSettei" Then
                                        shown = True
                                        DirectCast(f.Controls.Find("optKasenKbn2", True).Single(), RadioButton).PerformClick()
                                        BMenuJob.Press(f, 10)
                                        DirectCast(f.Controls.Find("btnBaseAffirmation", True).Single(), Button).PerformClick()
                                        Return True
                                    End If
                                    If f.Name <> "frmZaiSpChohyobetsuSettei" Then Return False
                                    f.Controls.Find("mstHyoKbnName", True).Single().Controls.Cast(Of Control)().SelectMany(Function(c) c.Controls.OfType(Of Button)()).Single(Function(b) b.Text = "3.損益計算書").PerformClick()
                                    Application.DoEvents()
                                    Dim sheet As JalnorexSheetEx = DirectCast(f.Controls.Find("shtChohyoInyoKamoku2", True).Single(), JalnorexSheetEx)
                                    ' Column 3 of the 741 line is the 詳細 button; the DoEvents
                                    ' after it lets the details form open and finish before 設定 is
                                    ' closed.
                                    BMenuJob.Click(sheet, 3, Enumerable.Range(0, sheet.MaxRows).First(Function(r) sheet(4, r).Text = "741"))
                                    Application.DoEvents()
                                    f.Close()
                                    Return True
                                End Function)
        Dim underlined As Integer = 0
        ' before holds each line's Renban and KasenKbn, and after the Renbans found once the run
        ' is done, so lines the save added can be told from the seed's.
        Dim before As New List(Of Object())(), after As New List(Of Object)()
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            ' Lines are read on the same connection as the later checks and the cleanup; each
            ' reader is closed by its Using before the next command runs.
            Using cmd As New SqlCommand("SELECT Renban, KasenKbn FROM M_ZaiChohyoOrder WHERE JimushoID = '0001' AND NaibuID = 1 AND ChohyoNumber = 1 AND HyoKbn = 3", con)
                Using reader As SqlDataReader = cmd.ExecuteReader()
                    While reader.Read()
                        before.Add({reader(0), reader(1)})
                    End While
                End Using
            End Using
            Try
                job.Run("mnuSpShosaiOutputSetteiInput", Sub(screen)
                                                           Dim list As Control = screen.Controls.Find("shtChohyoBetuSetteiInfo", True).Single()
                                                           BMenuJob.Click(list, 2, 0)
                                                           BMenuJob.Click(list, 2, 0)
                                                       End Sub)
                Using cmd As New SqlCommand("SELECT Renban, KasenKbn FROM M_ZaiChohyoOrder WHERE JimushoID = '0001' AND NaibuID = 1 AND ChohyoNumber = 1 AND HyoKbn = 3", con)
                    Using reader As SqlDataReader = cmd.ExecuteReader()
                        While reader.Read()
                            ' Counts the lines of table 3 underlined with '2' after the save.
                            If reader(1).ToString() = "2" Then underlined += 1
                            after.Add(reader(0))
                        End While
                    End Using
                End Using
            Finally
                ' Each snapshotted line gets its KasenKbn back by Renban, undoing the change
                ' however many lines the save rewrote.
                For Each line As Object() In before
                    Using cmd As New SqlCommand("UPDATE M_ZaiChohyoOrder SET KasenKbn = @p1 WHERE JimushoID = '0001' AND NaibuID = 1 AND ChohyoNumber = 1 AND HyoKbn = 3 AND Renban = @p0", con)
                        cmd.Parameters.AddWithValue("@p0", line(0))
                        cmd.Parameters.AddWithValue("@p1", line(1))
                        cmd.ExecuteNonQuery()
                    End Using
                Next
                ' Any Renban present after the run but not before is a line the save added, and it
                ' is deleted.
                For Each added As Object In after.Where(Function(r) Not before.Any(Function(line) Object.Equals(line(0), r)))
                    Using cmd As New SqlCommand("DELETE FROM M_ZaiChohyoOrder WHERE JimushoID = '0001' AND NaibuID = 1 AND ChohyoNumber = 1 AND HyoKbn = 3 AND Renban = @p0", con)
                        cmd.Parameters.AddWithValue("@p0", added)
                        cmd.ExecuteNonQuery()
                    End Using
                Next
            End Try
        End Using
        Assert.True(job.Errors.Count = 0 AndAlso Not job.Messages.Any(Function(m) m.Contains("エラー")), String.Join(Environment.NewLine, job.Errors.Concat(job.Messages)))
        Assert.True(shown, "the line's details did not open")
        ' Exactly one more '2' than in the snapshot: a seed with none underlined must give one, a
        ' seed with two must give three.
        Assert.Equal(before.Where(Function(line) line(1).ToString() = "2").Count() + 1, underlined)
    End Sub

    ''' <summary>
    ''' 13-61, 限界利益推移表's 設定 (its line 1 empty in the seed): 511 typed with Enter into the first account cell of line 1
    ''' stays, and 閉じる (F12) with its question answered Yes stores it: 設定 again shows 売上高 511 on the line. 06-41 with
    ''' 月次限界利益分析表 and 5期比較限界利益分析表 ticked on 出力様式 then prints the line with April's sale (110 thousand yen)
    ''' in each. The stored account and the style's ticks are put back at the end.
    ''' </summary>
    <Fact>
    Public Sub AnAccountPutOnAMarginalProfitLineIsPrinted()
        ' first marks the opening that edits; it is set False at once so the second opening only
        ' reads back.
        Dim typed As String = Nothing, shown As String = Nothing, first As Boolean = True
        Dim job As New BMenuJob(Function(f)
                                    If f.Name <> "frmZaiSpChohyobetsuSettei" Then Return False
                                    Dim sheet As JalnorexSheetEx = DirectCast(f.Controls.Find("shtChohyoInyoKamoku0", True).Single(), JalnorexSheetEx)
                                    If first Then
                                        first = False
                                        Dim view As DataGridView = BMenuJob.GridView(sheet)
                                        MouseClick(view, view.GetCellDisplayRectangle(4, 0, False))
                                        Dim keyboard As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.ContainsFocus)
                                        If keyboard IsNot Nothing Then J02SwJobTests.Keyboard(keyboard, "511~")
                                        typed = sheet.RowHeaders(0).Caption & " " & sheet(4, 0).Text
                                        BMenuJob.Press(f, 12)
                                    Else
                                        shown = sheet(1, 0).Text & " " & sheet(4, 0).Text
                                        f.Close()
                                    End If
                                    Return True
                                End Function)
        ' Filled by Print; Text is the printed output the patterns below search.
        Dim result As (Errors As List(Of String), Messages As List(Of String), Text As String)
        Try
            job.Run("mnuSpShosaiOutputSetteiInput", Sub(screen)
                                                       Dim list As Control = screen.Controls.Find("shtChohyoBetuSetteiInfo", True).Single()
                                                       ' Row 3 of the list is 限界利益推移表, the fourth report
                                                       ' listed; two clicks give the edit opening and the
                                                       ' read-back opening.
                                                       BMenuJob.Click(list, 2, 3)
                                                       BMenuJob.Click(list, 2, 3)
                                                   End Sub)
            result = J02GtOutputJobTests.Print("mnuKbKeieiBunsekiOutput", "ZaiKbKeieiBunsekiOutputEdit", "uclFromOutputMonth uclToOutputMonth",
                                               Sub(screen) BMenuJob.Press(screen, 6),
                                               Function(f)
                                                   ' The print style form is handled here: ticks in
                                                   ' rows 5 and 6 of column 1 choose the two
                                                   ' marginal-profit forms, and F12 closes it so
                                                   ' printing can go on.
                                                   If f.Name <> "frmZaiFw2PrintStyleInput" Then Return False
                                                   Dim ticks As Control = f.Controls.Find("shtKeieiBunsekiOutputList", True).Single()
                                                   BMenuJob.Click(ticks, 1, 5)
                                                   BMenuJob.Click(ticks, 1, 6)
                                                   BMenuJob.Press(f, 12)
                                                   Return True
                                               End Function)
        Finally
            Db.Exec("DELETE FROM M_ZaiChohyoInyoKamoku WHERE JimushoID = '0001' AND NaibuID = 1 AND ChohyoNumber = 12 AND GyoRenban = 1")
            Db.Exec("UPDATE M_ZaiOutputStyle SET KbRengetsuGenkaiOutputKbn = NULL, Kb5kiGenkaiOutputKbn = NULL WHERE JimushoID = '0001' AND NaibuID = 1")
        End Try
        Assert.True(job.Errors.Count = 0 AndAlso Not job.Messages.Any(Function(m) m.Contains("エラー")), String.Join(Environment.NewLine, job.Errors.Concat(job.Messages)))
        Assert.Equal("1 511", typed)
        Assert.Equal("売上高 511", shown)
        Assert.True(result.Errors.Count = 0, String.Join(Environment.NewLine, result.Errors) & String.Join(" | ", result.Messages))
        Assert.True(result.Text IsNot Nothing, String.Join(" | ", result.Messages))
        ' each form's page (up to the next form) names the line and gives its April amount (the current period's, in 5期)
        Dim within As String = "(?:(?!\nForm ).)*"
        ' Each pair is a form name and the amount field holding the April value in that form.
        For Each form As String() In {({"ZaiKbRengetsuGenkaiRiekiOutputEdit", "Kingaku8"}), ({"ZaiKbGokiHikakuGenkaiRiekiOutputEdit", "Kingaku5"})}
            ' For the monthly form the pattern needs, within its section, "KamokuName(1):" then
            ' 売上高 and later "Kingaku8(1):" then 110; the 5期 form is checked the same way against
            ' Kingaku5.
            Assert.Matches(New Text.RegularExpressions.Regex("Form " & form(0) & within & "KamokuName\(1\):\s+売上高" & within & form(1) & "\(1\):\s+110", Text.RegularExpressions.RegexOptions.Singleline), result.Text)
        Next
    End Sub

    ''' <summary>
    ''' 13-61, 試算表's 設定, F5 内訳表題 (frmZaiSpUchiwakeTitleSettei): the breakdowns' titles stand in one column headed
    ''' 内訳表題; a title typed with Enter into the first row and 閉じる (F12) store it as the title of breakdown 1 of report 5,
    ''' and F5 again shows it. The title is put back at the end.
    ''' </summary>
    <Fact>
    Public Sub ABreakdownTitleTypedIsStoredAndShowsAgain()
        ' heading is Nothing only on the first opening of the title form, which is where the title
        ' is typed.
        Dim heading As String = Nothing, shown As String = Nothing
        Dim job As New BMenuJob(Function(f)
                                    If f.Name = "frmZaiSpUchiwakeTitleSettei" Then
                                        Dim sheet As JalnorexSheetEx = DirectCast(f.Controls.Find("shtUchiwakeTitleSettei", True).Single(), JalnorexSheetEx)
                                        Dim view As DataGridView = BMenuJob.GridView(sheet)
                                        If heading Is Nothing Then
                                            ' Only visible columns are joined, so hidden key
                                            ' columns do not count; a single 内訳表題 proves the
                                            ' titles stand in one column.
                                            heading = String.Join("|", view.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).Select(Function(c) c.HeaderText))
                                            MouseClick(view, view.GetCellDisplayRectangle(0, 0, False))
                                            Dim keyboard As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.ContainsFocus)
                                            If keyboard IsNot Nothing Then J02SwJobTests.Keyboard(keyboard, "M4T1~")
                                            BMenuJob.Press(f, 12)
                                        Else
                                            shown = sheet(0, 0).Text
                                            f.Close()
                                        End If
                                        Return True
                                    End If
                                    If f.Name <> "frmZaiSpChohyobetsuSettei" Then Return False
                                    ' F5 is pressed twice on each 設定 opening, so the title form
                                    ' opens more than once; after the first stores the title,
                                    ' every later one only reads it, and shown keeps the last
                                    ' read.
                                    BMenuJob.Press(f, 5)
                                    BMenuJob.Press(f, 5)
                                    f.Close()
                                    Return True
                                End Function)
        Dim before As Object() = Nothing, stored As Object = Nothing
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            before = Read(con)
        End Using
        Try
            job.Run("mnuSpShosaiOutputSetteiInput", Sub(screen)
                                                       Dim list As Control = screen.Controls.Find("shtChohyoBetuSetteiInfo", True).Single()
                                                       ' Row 1 is 試算表; the two clicks open its 設定 twice,
                                                       ' each running the handler above.
                                                       BMenuJob.Click(list, 2, 1)
                                                       BMenuJob.Click(list, 2, 1)
                                                   End Sub)
            ' Read inside the Try so the stored value is taken before the Finally overwrites it.
            stored = Db.Scalar("SELECT UchiwakeHyodai FROM M_ZaiGokeiUchiwake WHERE JimushoID = '0001' AND NaibuID = 1 AND ChohyoNumber = 5 AND UchiwakeNumber = 1")
        Finally
            ' Every breakdown title of report 5 is overwritten, not only breakdown 1, and the
            ' output style is restored because leaving the screen writes it.
            Db.Exec("UPDATE M_ZaiGokeiUchiwake SET UchiwakeHyodai = N'' WHERE JimushoID = '0001' AND NaibuID = 1 AND ChohyoNumber = 5")
            Using con As SqlConnection = Connection.Create("Pap05DB")
                con.Open()
                Restore(con, before)
            End Using
        End Try
        Assert.True(job.Errors.Count = 0 AndAlso Not job.Messages.Any(Function(m) m.Contains("エラー")), String.Join(Environment.NewLine, job.Errors.Concat(job.Messages)))
        Assert.Equal("内訳表題", heading)
        Assert.Equal("M4T1", stored)
        Assert.Equal("M4T1", shown)
    End Sub

    ''' <summary>A left click in the middle of the area of the control, through its mouse messages</summary>
    Friend Shared Sub MouseClick(ByVal target As Control, ByVal area As System.Drawing.Rectangle)
        ' lParam packs the point with y in the high 16 bits and x in the low 16: an area at 10,20
        ' sized 100 by 30 gives x 60 and y 35, so (35 << 16) Or 60.
        Dim at As New IntPtr((area.Y + area.Height \ 2) << 16 Or (area.X + area.Width \ 2))
        ' Left button down, then up. The down message carries wParam 1 to mark the left button
        ' held, and the up message carries 0.
        For Each msg As Integer In {&H201, &H202}
            ' WndProc is protected, so it is called through reflection on the Control type; the
            ' control's own mouse handling runs, including focus, without moving the real cursor.
            GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, New Object() {Message.Create(target.Handle, msg, New IntPtr(If(msg = &H201, 1, 0)), at)})
        Next
        ' Lets work posted by the click handlers run before the caller looks at the result.
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Writes both snapshotted values back positionally: before(0) to the title and before(1) to
    ''' the sign option. A NULL read as DBNull goes back as NULL.
    ''' </summary>
    Private Shared Sub Restore(ByVal con As SqlConnection, ByVal before As Object())
        Using cmd As New SqlCommand("UPDATE M_ZaiOutputStyle SET ShosaiSeizogenkaHyodai = @p2, ShosaiFugoKbn = @p3 WHERE JimushoID = @p0 AND NaibuID = @p1", con)
            cmd.Parameters.AddWithValue("@p0", "0001")
            cmd.Parameters.AddWithValue("@p1", 1)
            cmd.Parameters.AddWithValue("@p2", before(0))
            cmd.Parameters.AddWithValue("@p3", before(1))
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Reads the office's output-style row and returns its two values in the order Restore and the
    ''' assertions index them. The row must exist: if it does not, GetValues has no current row and
    ''' throws.
    ''' </summary>
    Private Shared Function Read(ByVal con As SqlConnection) As Object()
        Using cmd As New SqlCommand("SELECT ShosaiSeizogenkaHyodai, ShosaiFugoKbn FROM M_ZaiOutputStyle WHERE JimushoID = @p0 AND NaibuID = @p1", con)
            cmd.Parameters.AddWithValue("@p0", "0001")
            cmd.Parameters.AddWithValue("@p1", 1)
            Using reader As SqlDataReader = cmd.ExecuteReader()
                reader.Read()
                Dim values(1) As Object
                reader.GetValues(values)
                Return values
            End Using
        End Using
    End Function

End Class
