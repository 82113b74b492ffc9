' Drives the department allocation-rate screen through the menu job and checks what it lists,
' shows, saves and prints against rows each test seeds and then deletes. Each test runs its body
' inside ClientSettings.Run with BumonKanriShiyoKbn set to True. Inside, the test seeds
' departments, links, rates or bases, opens the screen one or more times, and copies what it reads
' into local variables. The assertions run only after Run returns, so the Finally cleanup has
' already removed the seeded rows, whatever the outcome.
Imports System.Text.RegularExpressions
Imports Jalnorex.Ixvorio.Framework.UI

''' <summary>
''' The allocation rates of 060 (05-35 mnuBmHaifuritsuInput, frmZaiBmHaifuritsuInput), offered with the client's department
''' management on: the common-cost department's code typed lists the accounts with a column per allocation target; on
''' 支払手数料's row the basis typed as 1 (配賦率指定) and 100 (%) typed for the target (each cell clicked, its keys typed)
''' are saved by 確認, which closes the screen (M_ZaiHaifuKijun, M_ZaiBumonHaifuritsu 1.0000); pressed open again, the row
''' shows them (the rate as 100.0, in its cell's format) and 確認 closes it. The departments, their link (as 05-32 writes it) and the rows saved are the test's own
''' and removed at the end.
''' </summary>
<Collection("Database")>
Public Class BBmHaifuritsuInputJobTests

    ''' <summary>
    ''' BumonNaibuID of the seeded common-cost department; every cleanup deletes by it, so it must
    ''' not collide with a real department.
    ''' </summary>
    Private Const Kyotsuhi As Integer = 99351
    ''' <summary>
    ''' BumonNaibuID of the allocation target; the print test also seeds Target + 1 as a second
    ''' target.
    ''' </summary>
    Private Const Target As Integer = 99352

    <Fact>
    Public Sub TypedBasisAndRateAreSaved()
        ' Filled inside the screen callbacks and asserted only after ClientSettings.Run returns.
        Dim listed As String = Nothing, shown As String = Nothing, reopened As String = Nothing, closed As Boolean
        Dim basis As Object = Nothing, rate As Object = Nothing
        ' The form callback returns False for every form; only the print test acts on a form
        ' there.
        Dim job As New BMenuJob(Function(f) False)
        ClientSettings.Run({New Object() {"M_ZaiBasicInfo", "BumonKanriShiyoKbn", True}},
            Sub()
                Try
                    ' KyotsuhiBumon '1' makes K35 the common-cost department whose code the screen
                    ' accepts.
                    Db.Exec("INSERT INTO M_CmmZaiKomonsakiBumonInfo (JimushoID, NaibuID, BumonNaibuID, BumonCode, BumonName, Furigana, KyotsuhiBumon, BumonLevel, JigyoKbn, HaifuGakuKbn, SortNumber) VALUES ('0001', 1, @p0, 'K35', N'K35共通', '', '1', '0', '0', '0', 1)", Kyotsuhi)
                    Db.Exec("INSERT INTO M_CmmZaiKomonsakiBumonInfo (JimushoID, NaibuID, BumonNaibuID, BumonCode, BumonName, Furigana, KyotsuhiBumon, BumonLevel, JigyoKbn, HaifuGakuKbn, SortNumber) VALUES ('0001', 1, @p0, 'T35', N'T35部門', '', '0', '0', '0', '0', 1)", Target)
                    ' Links T35 as K35's allocation target; without this link the sheet has no
                    ' target column to assert on.
                    Db.Exec("INSERT INTO M_ZaiBumonHaifuShukei (JimushoID, NaibuID, BumonNaibuID, HaihusakiBumonNaibuID, KyotsuhiBumon) VALUES ('0001', 1, @p0, @p1, '1')", Kyotsuhi, Target)
                    job.Run("mnuBmHaifuritsuInput", Sub(screen)
                                                        ' The trailing ~ stands for Enter, which makes the
                                                        ' screen load K35's accounts into the sheet.
                                                        J02SwJobTests.Keyboard(screen, "K35~")
                                                        Dim sheet = DirectCast(screen.Controls.Find("shtBumonHaifuritsu", True).Single(), JalnorexSheetEx)
                                                        ' First throws if no row has account code 741,
                                                        ' failing the test before anything is typed.
                                                        Dim row As Integer = Enumerable.Range(0, sheet.MaxRows).First(Function(r) sheet(0, r).Text = "741")
                                                        ' Header row 2 of column 3 carries the target's
                                                        ' code, so listed reads as "支払手数料 T35".
                                                        listed = sheet(1, row).Text & " " & sheet.ColumnHeaders(3, 2).Caption
                                                        ' the cell clicked, its keys typed where the keyboard is (the form holding the focus)
                                                        For Each typed In {New With {.Column = 2, .Keys = "1~"}, New With {.Column = 3, .Keys = "100~"}}
                                                            ' Columns 2 (basis) and 3 (rate) are clicked in that
                                                            ' order, and the sheet's column and row numbers are
                                                            ' used as the view's own.
                                                            Dim view As DataGridView = BMenuJob.GridView(sheet)
                                                            Dim cell As System.Drawing.Rectangle = view.GetCellDisplayRectangle(typed.Column, row, False)
                                                            ' Packs the cell centre as y in the high word and x
                                                            ' in the low word; e.g. X 100, Y 40, 80 by 20 gives
                                                            ' (50 << 16) Or 140 = 3276940.
                                                            Dim at As New IntPtr((cell.Y + cell.Height \ 2) << 16 Or (cell.X + cell.Width \ 2))
                                                            ' Windows left-button down then up, a full click.
                                                            For Each msg As Integer In {&H201, &H202}
                                                                ' Control.WndProc is protected, so reflection calls
                                                                ' it to hand the messages straight to the grid;
                                                                ' wParam 1 flags the left button as held on the down
                                                                ' message.
                                                                GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(view, New Object() {Message.Create(view.Handle, msg, New IntPtr(If(msg = &H201, 1, 0)), at)})
                                                            Next
                                                            ' Lets the click's handling run so that the form
                                                            ' that should receive the keys has the focus before
                                                            ' it is looked up.
                                                            Application.DoEvents()
                                                            Dim keyboard As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.ContainsFocus)
                                                            ' With no focused form, no keys are typed, and
                                                            ' `shown` records the cell as it stands.
                                                            If keyboard IsNot Nothing Then J02SwJobTests.Keyboard(keyboard, typed.Keys)
                                                            ' Each value is followed by a space, which is why
                                                            ' the expected string ends with one.
                                                            shown &= sheet(typed.Column, row).Text & " "
                                                        Next
                                                        DirectCast(screen.Controls.Find("btnBaseAffirmation", True).Single(), Button).PerformClick()
                                                        Application.DoEvents()
                                                        ' A screen counts as closed once it is disposed or
                                                        ' hidden.
                                                        closed = screen.IsDisposed OrElse Not screen.Visible
                                                    End Sub)
                    ' pressed open again: the row shows what was saved, and 確認 closes the screen (the rate read as 100 %)
                    job.Run("mnuBmHaifuritsuInput", Sub(screen)
                                                        ' The second run re-reads K35 from the database, so
                                                        ' the values shown come from what the first 確認
                                                        ' saved.
                                                        J02SwJobTests.Keyboard(screen, "K35~")
                                                        Dim sheet = DirectCast(screen.Controls.Find("shtBumonHaifuritsu", True).Single(), JalnorexSheetEx)
                                                        Dim row As Integer = Enumerable.Range(0, sheet.MaxRows).First(Function(r) sheet(0, r).Text = "741")
                                                        ' Rereads the basis and rate cells; the stored
                                                        ' 1.0000 must come back as 100.0.
                                                        reopened = sheet(2, row).Text & " " & sheet(3, row).Text
                                                        DirectCast(screen.Controls.Find("btnBaseAffirmation", True).Single(), Button).PerformClick()
                                                        Application.DoEvents()
                                                        ' ANDed with the first run's result, so both screens
                                                        ' must have closed.
                                                        closed = closed AndAlso (screen.IsDisposed OrElse Not screen.Visible)
                                                    End Sub)
                    ' Read inside the Try so the query runs before the Finally deletes the rows;
                    ' KamokuNaibuID 7 is the account listed as 741.
                    basis = Db.Scalar("SELECT HaifuKijunCode FROM M_ZaiHaifuKijun WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID = @p0 AND KamokuNaibuID = 7", Kyotsuhi)
                    rate = Db.Scalar("SELECT Haifuritsu FROM M_ZaiBumonHaifuritsu WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID = @p0 AND KamokuNaibuID = 7 AND HaihusakiBumonNaibuID = @p1", Kyotsuhi, Target)
                Finally
                    ' Deletes rates, then bases, then the link, then the departments, so that no
                    ' row still pointing at K35 or T35 is left when the departments go.
                    Db.Exec("DELETE FROM M_ZaiBumonHaifuritsu WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID = @p0", Kyotsuhi)
                    Db.Exec("DELETE FROM M_ZaiHaifuKijun WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID = @p0", Kyotsuhi)
                    Db.Exec("DELETE FROM M_ZaiBumonHaifuShukei WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID = @p0", Kyotsuhi)
                    Db.Exec("DELETE FROM M_CmmZaiKomonsakiBumonInfo WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID IN (@p0, @p1)", Kyotsuhi, Target)
                End Try
            End Sub)
        Assert.Empty(job.Errors)
        Assert.Equal("支払手数料 T35", listed)
        Assert.Equal("1：配賦率指定 100.0 ", shown)
        Assert.Equal("1：配賦率指定 100.0", reopened)
        ' Typing 100 for the only target must not bring up any message that mentions 100%.
        Assert.DoesNotContain(job.Messages, Function(m) m.Contains("100%"))
        Assert.True(closed)
        Assert.Equal("1", CStr(basis))
        ' 100 typed as a percentage is stored as a fraction: 100 / 100 = 1.
        Assert.Equal(1D, CDec(rate))
    End Sub

    ''' <summary>
    ''' A code no common-cost department has (100), typed with Enter, is refused (its message, the field marked); 終了 (F12)
    ''' with the code still in the field leaves the screen open, and with the field emptied (BackSpace) closes it.
    ''' </summary>
    <Fact>
    Public Sub ARefusedCodeEmptiedLetsEndClose()
        Dim marked As Boolean, keptOpen As Boolean, emptied As String = Nothing, closed As Boolean
        Dim job As New BMenuJob(Function(f) False)
        ClientSettings.Run({New Object() {"M_ZaiBasicInfo", "BumonKanriShiyoKbn", True}},
            Sub()
                job.Run("mnuBmHaifuritsuInput", Sub(screen)
                                                    Dim code As Control = screen.Controls.Find("uclBumonCode", True).Single()
                                                    ' 100 is not the code of any common-cost department,
                                                    ' so Enter makes the screen refuse it.
                                                    J02SwJobTests.Keyboard(screen, "100~")
                                                    ' Read straight after Enter; the code control must
                                                    ' carry the error mark.
                                                    marked = DirectCast(code, IJalnorexErrorControl).IsError
                                                    ' F12 while the refused code is still in the field
                                                    ' must leave the screen open.
                                                    BMenuJob.Press(screen, 12)
                                                    keptOpen = Not screen.IsDisposed AndAlso screen.Visible
                                                    ' Three BackSpaces, one for each character of "100",
                                                    ' leaving the field empty.
                                                    J02SwJobTests.Keyboard(screen, "<<<")
                                                    emptied = code.Text
                                                    ' With the field empty, the same F12 must close the
                                                    ' screen.
                                                    BMenuJob.Press(screen, 12)
                                                    closed = screen.IsDisposed OrElse Not screen.Visible
                                                End Sub)
            End Sub)
        Assert.Empty(job.Errors)
        Assert.Contains(job.Messages, Function(m) m.Contains("部門コードが正しくありません"))
        Assert.True(marked)
        Assert.True(keptOpen)
        Assert.Equal("", emptied)
        Assert.True(closed)
    End Sub

    ''' <summary>
    ''' 出力指示 (F9) on the rates the screen shows as 60.0 / 40.0 (stored as 0.6 / 0.4), then 印刷 (F9, PDF) in its dialog: the
    ''' list prints each rate as the screen reads it, in percent.
    ''' </summary>
    <Fact>
    Public Sub PrintedRateReadsAsTheScreens()
        Dim texts As String() = Nothing
        ' Acts only on the output dialog, choosing PDF and pressing 印刷 (F9); every other form is
        ' passed through with False.
        Dim job As New BMenuJob(Function(f)
                                    If Not TypeOf f Is Jalnorex.Ixvorio.Zai.Bm.UI.frmZaiBmHaifuritsuOutput Then Return False
                                    DirectCast(f.Controls.Find("optPdf", True).Single(), RadioButton).Checked = True
                                    BMenuJob.Press(f, 9)
                                    Return False
                                End Function)
        ClientSettings.Run({New Object() {"M_ZaiBasicInfo", "BumonKanriShiyoKbn", True}},
            Sub()
                Try
                    Db.Exec("INSERT INTO M_CmmZaiKomonsakiBumonInfo (JimushoID, NaibuID, BumonNaibuID, BumonCode, BumonName, Furigana, KyotsuhiBumon, BumonLevel, JigyoKbn, HaifuGakuKbn, SortNumber) VALUES ('0001', 1, @p0, 'K35', N'K35共通', '', '1', '0', '0', '0', 1)", Kyotsuhi)
                    ' The two rates add up to 1, i.e. 60.0 % and 40.0 % on the screen.
                    For Each share In {New With {.Bumon = Target, .Rate = 0.6D}, New With {.Bumon = Target + 1, .Rate = 0.4D}}
                        ' Codes are "T" plus the ID less 99300, e.g. 99352 gives T52 and 99353
                        ' gives T53.
                        Db.Exec("INSERT INTO M_CmmZaiKomonsakiBumonInfo (JimushoID, NaibuID, BumonNaibuID, BumonCode, BumonName, Furigana, KyotsuhiBumon, BumonLevel, JigyoKbn, HaifuGakuKbn, SortNumber) VALUES ('0001', 1, @p0, @p1, N'部門', '', '0', '0', '0', '0', 1)", share.Bumon, "T" & (share.Bumon - 99300))
                        Db.Exec("INSERT INTO M_ZaiBumonHaifuShukei (JimushoID, NaibuID, BumonNaibuID, HaihusakiBumonNaibuID, KyotsuhiBumon) VALUES ('0001', 1, @p0, @p1, '1')", Kyotsuhi, share.Bumon)
                        Db.Exec("INSERT INTO M_ZaiBumonHaifuritsu (JimushoID, NaibuID, BumonNaibuID, KamokuNaibuID, HaihusakiBumonNaibuID, Haifuritsu) VALUES ('0001', 1, @p0, 7, @p1, @p2)", Kyotsuhi, share.Bumon, share.Rate)
                    Next
                    ' Basis '1' for account 7, the same value the first test expects the screen to
                    ' save.
                    Db.Exec("INSERT INTO M_ZaiHaifuKijun (JimushoID, NaibuID, BumonNaibuID, KamokuNaibuID, HaifuKijunCode) VALUES ('0001', 1, @p0, 7, '1')", Kyotsuhi)
                    ' Collects the text of each report of that name that is printed while the
                    ' screen runs.
                    texts = Printed.Reports("ZaiBmHaifuritsuOutputEdit", Sub() job.Run("mnuBmHaifuritsuInput", Sub(screen)
                                                                                                                   J02SwJobTests.Keyboard(screen, "K35~")
                                                                                                                   ' F9 on the main screen opens the output dialog that
                                                                                                                   ' the job's form callback answers.
                                                                                                                   BMenuJob.Press(screen, 9)
                                                                                                               End Sub))
                Finally
                    Db.Exec("DELETE FROM M_ZaiBumonHaifuritsu WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID = @p0", Kyotsuhi)
                    Db.Exec("DELETE FROM M_ZaiHaifuKijun WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID = @p0", Kyotsuhi)
                    Db.Exec("DELETE FROM M_ZaiBumonHaifuShukei WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID = @p0", Kyotsuhi)
                    ' Target + 1 has to be listed here too, otherwise the second seeded department
                    ' would be left behind.
                    Db.Exec("DELETE FROM M_CmmZaiKomonsakiBumonInfo WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID IN (@p0, @p1, @p2)", Kyotsuhi, Target, Target + 1)
                End Try
            End Sub)
        Assert.Empty(job.Errors)
        ' Single fails unless exactly one report was printed.
        Dim text As String = texts.Single()
        ' Multiline with \r?$ matches the line end whether lines are split by CRLF or LF; 0.6 must
        ' print as 60.0%.
        Assert.Matches(New Regex(" TextBox Haifuritsu: 60\.0%\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" TextBox Haifuritsu: 40\.0%\r?$", RegexOptions.Multiline), text)
    End Sub

    ''' <summary>
    ''' The common-cost department's code typed, 終了 (F12) at once closes the screen without an error, saving the
    ''' accounts' bases as listed (the sheet's cursor starts on the basis column, not on the account code). The sheet lists
    ''' the accounts in use for departments (支払手数料, not 現金), so no basis is saved for an account not found (-1).
    ''' </summary>
    <Fact>
    Public Sub EndRightAfterTheCodeClosesAndSaves()
        Dim closed As Boolean, saved As Object = Nothing, listed As String = Nothing, unknown As Object = Nothing
        Dim job As New BMenuJob(Function(f) False)
        ClientSettings.Run({New Object() {"M_ZaiBasicInfo", "BumonKanriShiyoKbn", True}},
            Sub()
                Try
                    Db.Exec("INSERT INTO M_CmmZaiKomonsakiBumonInfo (JimushoID, NaibuID, BumonNaibuID, BumonCode, BumonName, Furigana, KyotsuhiBumon, BumonLevel, JigyoKbn, HaifuGakuKbn, SortNumber) VALUES ('0001', 1, @p0, 'K35', N'K35共通', '', '1', '0', '0', '0', 1)", Kyotsuhi)
                    job.Run("mnuBmHaifuritsuInput", Sub(screen)
                                                        Dim code As Control = screen.Controls.Find("uclBumonCode", True).Single()
                                                        ' Puts the code in without Enter; raising Validated
                                                        ' afterwards loads the sheet just as leaving the
                                                        ' field would.
                                                        J02SwJobTests.TypeInto(code, "K35")
                                                        PMsPage01JobTests.Validated(code)
                                                        Dim sheet = DirectCast(screen.Controls.Find("shtBumonHaifuritsu", True).Single(), JalnorexSheetEx)
                                                        ' Joins every row's account code so that the
                                                        ' presence of 741 and the absence of 111 can both be
                                                        ' checked.
                                                        listed = String.Join(",", Enumerable.Range(0, sheet.MaxRows).Select(Function(r) sheet(0, r).Text))
                                                        ' F12 straight after loading, with the cursor still
                                                        ' on the sheet where it starts.
                                                        BMenuJob.Press(screen, 12)
                                                        closed = screen.IsDisposed OrElse Not screen.Visible
                                                    End Sub)
                    saved = Db.Scalar("SELECT HaifuKijunCode FROM M_ZaiHaifuKijun WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID = @p0 AND KamokuNaibuID = 7", Kyotsuhi)
                    ' Counts rows saved under KamokuNaibuID -1, which must be zero.
                    unknown = Db.Scalar("SELECT COUNT(*) FROM M_ZaiHaifuKijun WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID = @p0 AND KamokuNaibuID = -1", Kyotsuhi)
                Finally
                    Db.Exec("DELETE FROM M_ZaiHaifuKijun WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID = @p0", Kyotsuhi)
                    Db.Exec("DELETE FROM M_CmmZaiKomonsakiBumonInfo WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID = @p0", Kyotsuhi)
                End Try
            End Sub)
        Assert.Empty(job.Errors)
        Assert.DoesNotContain(job.Messages, Function(m) m.Contains("エラー"))
        Assert.True(closed)
        Assert.Contains("741", listed.Split(","c))
        Assert.DoesNotContain("111", listed.Split(","c))
        ' A basis of "0" must be saved for account 7 even though nothing was typed into the sheet.
        Assert.Equal("0", CStr(saved))
        Assert.Equal(0, CInt(unknown))
    End Sub

End Class
