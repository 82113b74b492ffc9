' Each test drives the journal list screen through a BMenuJob, seeding its own vouchers for client
' '0001', NaibuID 1, under fixed serials from 99431 to 99439, and deleting them again in a Finally
' block. Before the test acts, a callback answers every dialog the screen opens, picking each by
' its form name. Values seen inside the callbacks are kept in outer locals. The asserts come only
' after the connection is closed and the seeded rows are deleted, so a failing assert leaves no
' rows behind. All writes go through the shared Exec helper, which binds its values by position.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.UI

''' <summary>
''' The journal list job of 019 (mnuSpShiwakeList, frmZaiSpShiwakeList): the screen first asks for the months in
''' frmZaiSpTsukiShitei; answered with April to April of the current period and OK, the list shows the client's
''' vouchers of that month, headed in words with each value under its heading (the first, 4/20 現金 4,321). Two vouchers of the
''' test's own are seeded and removed at the end.
''' </summary>
<Collection("Database")>
Public Class BSpShiwakeListJobTests

    <Fact>
    Public Sub TheListShowsTheVouchersOfTheChosenMonths()
        ' Serial numbers of every row bound to the list; the asserts check only that the two
        ' seeded ones are present, so other April rows and the row order don't matter.
        Dim shown As New List(Of Integer)()
        Dim headings As String = Nothing, first As String = Nothing
        ' Only the month dialog is filled here, with April to April before OK, and the callback
        ' returns True for it; any other form is passed to BMenuJob.Yes and its result returned.
        Dim job As New BMenuJob(Function(f)
                                    If f.Name <> "frmZaiSpTsukiShitei" Then Return BMenuJob.Yes(f)
                                    DirectCast(f.Controls.Find("uclFromDenpyoMonth", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 4
                                    DirectCast(f.Controls.Find("uclToDenpyoMonth", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 4
                                    DirectCast(f.Controls.Find("btnOK", True).Single(), Button).PerformClick()
                                    Return True
                                End Function)
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            Try
                ' Both vouchers fall on 2026-04-20, debit internal ID 1 and credit 5; the amount
                ' sits at position 4, so @p4 fills KariKingaku, KashiKingaku and Kingaku alike,
                ' e.g. 4321 three times.
                For Each v In {New With {.Serial = 99431, .Kingaku = 4321D}, New With {.Serial = 99432, .Kingaku = 8765D}}
                    Exec(con, "INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoDate, KariKamokuNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku) VALUES (@p0, @p1, @p2, 0, '0', @p3, 1, @p4, 5, @p4, @p4)",
                         "0001", 1, v.Serial, New Date(2026, 4, 20), v.Kingaku)
                Next
                job.Run("mnuSpShiwakeList", Sub(screen)
                                                ' With no screen the callback returns at once,
                                                ' leaving shown empty so that the Contains asserts
                                                ' fail.
                                                If screen Is Nothing Then Return
                                                ' The rows are read from the bound DataTable, not
                                                ' from the cells, so shown holds raw SerialNumber
                                                ' values whatever the grid displays.
                                                Dim list As DataTable = DirectCast(DirectCast(screen.Controls.Find("dgdShiwakeDenpyo", True).Single(), Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx).DataSource, DataTable)
                                                shown.AddRange(list.Rows.Cast(Of DataRow)().Select(Function(r) CInt(r("SerialNumber"))))
                                                ' The same control is also cast to MultiRowSheet so
                                                ' its cells can be read as displayed text through
                                                ' the row, column and 0 indexer.
                                                Dim grid = DirectCast(screen.Controls.Find("dgdShiwakeDenpyo", True).Single(), GrapeCity.Win.ElTabelle.MultiRowSheet)
                                                ' Only the first four visible headers are compared,
                                                ' so later columns may change without breaking this
                                                ' test.
                                                headings = String.Join(" ", BMenuJob.GridView(grid).Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).Take(4).Select(Function(c) c.HeaderText))
                                                ' The index is found in the DataTable and then used
                                                ' as the grid row, which takes the grid rows to
                                                ' follow the table's row order.
                                                Dim at As Integer = list.Rows.Cast(Of DataRow)().ToList().FindIndex(Function(r) CInt(r("SerialNumber")) = 99431)
                                                ' Columns 1, 2, 3, 4 and 9 of voucher 99431: date
                                                ' 4/20 gives 4 and 20, debit internal ID 1 shows as
                                                ' 111 and 現金, and 4321 is formatted as 4,321.
                                                first = String.Join("|", {1, 2, 3, 4, 9}.Select(Function(c) grid(at, c, 0).Text))
                                            End Sub)
            Finally
                ' The Finally block deletes both serials even when Run throws, so a failed run
                ' leaves no seeded vouchers behind.
                Exec(con, "DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = @p0 AND NaibuID = @p1 AND SerialNumber IN (@p2, @p3)", "0001", 1, 99431, 99432)
            End Try
        End Using
        Assert.Empty(job.Errors)
        Assert.Contains(99431, shown)
        Assert.Contains(99432, shown)
        ' headed in words, each value under its own heading: month, day, debit account code and name, amount
        Assert.Equal("伝票番号 月 日 借方科目", headings)
        Assert.Equal("4|20|111|現金|4,321", first)
    End Sub

    ''' <summary>
    ''' 13-33's F7 一括置換 over April's list: 摘要 GENKIN put in the text to replace and CASH in its replacement (the boxes'
    ''' text; keys sent to them one by one are not taken here), 置換確認, then 置換 on the preview and Yes: the screen opens
    ''' without an error and the voucher's text is CASH uriage.
    ''' </summary>
    <Fact>
    Public Sub F7ReplacesTheTypedText()
        ' Object, because ExecuteScalar returns Nothing when the row is gone; CStr then turns that
        ' into an empty string for the message.
        Dim tekiyo As Object = Nothing
        Dim job As New BMenuJob(Function(f)
                                    ' Each known form is filled and its button clicked, in the
                                    ' order the screen opens them: months, the replace conditions,
                                    ' then the preview; anything else, such as a confirmation, is
                                    ' answered Yes.
                                    Select Case f.Name
                                        Case "frmZaiSpTsukiShitei"
                                            DirectCast(f.Controls.Find("uclFromDenpyoMonth", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 4
                                            DirectCast(f.Controls.Find("uclToDenpyoMonth", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 4
                                            DirectCast(f.Controls.Find("btnOK", True).Single(), Button).PerformClick()
                                        Case "frmZaiSpIkkatsuChikan"
                                            f.Controls.Find("txtFromTekiyo", True).Single().Text = "GENKIN"
                                            f.Controls.Find("txtToTekiyo", True).Single().Text = "CASH"
                                            DirectCast(f.Controls.Find("btnChikan", True).Single(), Button).PerformClick()
                                        Case "frmZaiSpIkkatsuChikanList"
                                            DirectCast(f.Controls.Find("btnBaseAffirmation", True).Single(), Button).PerformClick()
                                        Case Else
                                            Return BMenuJob.Yes(f)
                                    End Select
                                    Return True
                                End Function)
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            Try
                ' The debit is internal ID 2 and the credit 5; the text GENKIN uriage contains the
                ' search text, so a replacement from GENKIN to CASH gives CASH uriage.
                Exec(con, "INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoDate, KariKamokuNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku, Tekiyo) VALUES (@p0, @p1, @p2, 0, '0', @p3, 2, 5000, 5, 5000, 5000, N'GENKIN uriage')",
                     "0001", 1, 99433, New Date(2026, 4, 20))
                ' Pressing F7 is all the screen callback does; the dialogs it opens are handled by
                ' the callback given to the job.
                job.Run("mnuSpShiwakeList", Sub(screen) BMenuJob.Press(screen, 7))
                Using cmd As New SqlCommand("SELECT Tekiyo FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber = 99433", con)
                    tekiyo = cmd.ExecuteScalar()
                End Using
            Finally
                Exec(con, "DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = @p0 AND NaibuID = @p1 AND SerialNumber = @p2", "0001", 1, 99433)
            End Try
        End Using
        ' Assert.True with the joined errors as its message, so a failure shows the error texts.
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
        ' Any recorded message containing が発生しました fails the test even when no error was raised.
        Assert.DoesNotContain(job.Messages, Function(m) m.Contains("が発生しました"))
        Assert.True("CASH uriage" = CStr(tekiyo), CStr(tekiyo) & "; messages: " & String.Join(" | ", job.Messages))
    End Sub

    ''' <summary>
    ''' 13-33's F7 一括置換 preview (frmZaiSpIkkatsuChikanList) over two April vouchers, 摘要 GENKIN to CASH and 置換確認: it
    ''' lists both under headings in words, each ticked (■) with its month, day, debit account, amount and replaced text;
    ''' a click on the second's tick leaves it out (□), and 置換 with Yes replaces the first alone.
    ''' </summary>
    <Fact>
    Public Sub ThePreviewListsTheVouchersAndAnUntickedOneIsNotReplaced()
        ' Both values are filled only inside the preview branch, so they stay empty if the preview
        ' never opens.
        Dim headings As String = Nothing, shown As New List(Of String)()
        Dim job As New BMenuJob(Function(f)
                                    Select Case f.Name
                                        Case "frmZaiSpTsukiShitei"
                                            DirectCast(f.Controls.Find("uclFromDenpyoMonth", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 4
                                            DirectCast(f.Controls.Find("uclToDenpyoMonth", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 4
                                            DirectCast(f.Controls.Find("btnOK", True).Single(), Button).PerformClick()
                                        Case "frmZaiSpIkkatsuChikan"
                                            f.Controls.Find("txtFromTekiyo", True).Single().Text = "GENKIN"
                                            f.Controls.Find("txtToTekiyo", True).Single().Text = "CASH"
                                            DirectCast(f.Controls.Find("btnChikan", True).Single(), Button).PerformClick()
                                        Case "frmZaiSpIkkatsuChikanList"
                                            Dim grid As Control = f.Controls.Find("dgdShiwakeDenpyo", True).Single()
                                            Dim view As DataGridView = BMenuJob.GridView(grid)
                                            ' The first five visible headers include the tick
                                            ' column 選択, which the list screen itself does not
                                            ' show.
                                            headings = String.Join(" ", view.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).Take(5).Select(Function(c) c.HeaderText))
                                            ' Reads columns 0, 2, 3, 4, 16 and 17 of one view row:
                                            ' the tick, month, day, debit code, amount and
                                            ' replaced text, e.g. row 0 gives
                                            ' ■|4|20|111|5,000|CASH uriage.
                                            Dim voucher = Function(row As Integer) String.Join("|", {0, 2, 3, 4, 16, 17}.Select(Function(c) CStr(view(c, row).FormattedValue)))
                                            shown.Add(voucher(0))
                                            ' The expected strings put the second voucher at view
                                            ' row 3, so the first voucher takes up view rows 0 to
                                            ' 2.
                                            shown.Add(voucher(3))
                                            ' Clicking the second voucher's tick cell; the same
                                            ' row is then read again and must show □ in place of
                                            ' ■.
                                            BMenuJob.Click(grid, 0, 3)
                                            shown.Add(voucher(3))
                                            ' 置換 runs with only the first voucher ticked; the Yes
                                            ' that follows is given by the Case Else branch.
                                            DirectCast(f.Controls.Find("btnBaseAffirmation", True).Single(), Button).PerformClick()
                                        Case Else
                                            Return BMenuJob.Yes(f)
                                    End Select
                                    Return True
                                End Function)
        ' The texts are read in SerialNumber order, so 99435 comes first: CASH uriage, then GENKIN
        ' shiire, which was left out of the replacement.
        Dim kept As New List(Of String)()
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            Try
                ' Both vouchers debit internal ID 1 and credit 5, on days 20 and 22, and both
                ' texts contain GENKIN, so the preview lists both before one is unticked.
                For Each v In {New With {.Serial = 99435, .Day = 20, .Kingaku = 5000D, .Tekiyo = "GENKIN uriage"}, New With {.Serial = 99436, .Day = 22, .Kingaku = 3000D, .Tekiyo = "GENKIN shiire"}}
                    Exec(con, "INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoDate, KariKamokuNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku, Tekiyo) VALUES (@p0, @p1, @p2, 0, '0', @p3, 1, @p4, 5, @p4, @p4, @p5)",
                         "0001", 1, v.Serial, New Date(2026, 4, v.Day), v.Kingaku, v.Tekiyo)
                Next
                job.Run("mnuSpShiwakeList", Sub(screen) BMenuJob.Press(screen, 7))
                Using cmd As New SqlCommand("SELECT Tekiyo FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber IN (99435, 99436) ORDER BY SerialNumber", con)
                    Using reader As SqlDataReader = cmd.ExecuteReader()
                        While reader.Read()
                            kept.Add(CStr(reader(0)))
                        End While
                    End Using
                End Using
            Finally
                Exec(con, "DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = @p0 AND NaibuID = @p1 AND SerialNumber IN (@p2, @p3)", "0001", 1, 99435, 99436)
            End Try
        End Using
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
        Assert.Equal("選択 伝票番号 月 日 借方科目", headings)
        ' The third entry matches the second except for its tick, which shows that the click
        ' changed only the selection.
        Assert.Equal({"■|4|20|111|5,000|CASH uriage", "■|4|22|111|3,000|CASH shiire", "□|4|22|111|3,000|CASH shiire"}, shown)
        Assert.Equal({"CASH uriage", "GENKIN shiire"}, kept)
    End Sub

    ''' <summary>
    ''' 13-33's month dialog answered with 6月 to 4月 and its OK: the range is refused with its message, once, and the
    ''' dialog stays for the months to be typed again (the screen sets its DialogResult back to None; the OK button's
    ''' result had closed it already, before its Click handler ran).
    ''' </summary>
    <Fact>
    Public Sub AReversedMonthRangeKeepsTheMonthDialogOpen()
        Dim afterRefusal As String = Nothing
        Dim job As New BMenuJob(Function(f)
                                    If f.Name <> "frmZaiSpTsukiShitei" Then Return BMenuJob.Yes(f)
                                    DirectCast(f.Controls.Find("uclFromDenpyoMonth", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 6
                                    DirectCast(f.Controls.Find("uclToDenpyoMonth", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 4
                                    ' A fresh flag on each call, set by FormClosed, tells whether
                                    ' the dialog closed during this OK click.
                                    Dim closed As Boolean = False
                                    AddHandler f.FormClosed, Sub() closed = True
                                    DirectCast(f.Controls.Find("btnOK", True).Single(), Button).PerformClick()
                                    ' Read right after PerformClick, so it shows the dialog's
                                    ' state once the OK handler has refused the range.
                                    afterRefusal = If(closed, "closed", "open")
                                    Return False
                                End Function)
        ' The screen callback does nothing; the test only watches how the month dialog behaves.
        job.Run("mnuSpShiwakeList", Sub(screen)
                                    End Sub)
        Assert.Equal("open", afterRefusal)
        ' Exactly one message was recorded, so the refusal was shown once and not again.
        Assert.Single(job.Messages)
    End Sub

    ''' <summary>
    ''' 13-33's F5 仕訳検索 over April's list with 貸方科目 131 - 131 typed and 確認: the list shows the vouchers that credit
    ''' 普通預金 (4/12 611/131 22,000 and 4/15 741/131 20,000), not the one that doesn't (4/10 131/511 110,000).
    ''' </summary>
    <Fact>
    Public Sub ASearchByTheCreditAccountListsItsVouchers()
        Dim shown As New List(Of Integer)()
        Dim job As New BMenuJob(Function(f)
                                    If f.Name <> "frmZaiSpTsukiShitei" Then Return BMenuJob.Yes(f)
                                    DirectCast(f.Controls.Find("uclFromDenpyoMonth", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 4
                                    DirectCast(f.Controls.Find("uclToDenpyoMonth", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 4
                                    DirectCast(f.Controls.Find("btnOK", True).Single(), Button).PerformClick()
                                    Return True
                                End Function)
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            Try
                ' Internal IDs map to codes as in the expected results: 2 to 131, 5 to 511, 6 to
                ' 611 and 7 to 741; only 99438 and 99439 credit ID 2.
                For Each v In {New With {.Serial = 99437, .Day = 10, .Kari = 2, .Kashi = 5, .Kingaku = 110000D}, New With {.Serial = 99438, .Day = 12, .Kari = 6, .Kashi = 2, .Kingaku = 22000D},
                               New With {.Serial = 99439, .Day = 15, .Kari = 7, .Kashi = 2, .Kingaku = 20000D}}
                    ' The parameter order differs from the column order: @p4 is the debit account,
                    ' @p5 the credit account, and @p6 fills all three amount columns.
                    Exec(con, "INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoDate, KariKamokuNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku) VALUES (@p0, @p1, @p2, 0, '0', @p3, @p4, @p6, @p5, @p6, @p6)",
                         "0001", 1, v.Serial, New Date(2026, 4, v.Day), v.Kari, v.Kashi, v.Kingaku)
                Next
                job.Run("mnuSpShiwakeList", Sub(screen)
                                                BMenuJob.Press(screen, 5)
                                                Dim search As Form = Application.OpenForms.Cast(Of Form)().Single(Function(f) f.Name = "frmZaiSpShiwakeSearchShiji")
                                                For Each name As String In {"uclKashiKamokuHojoFrom", "uclKashiKamokuHojoTo"}
                                                    ' The account entry is found by name, then its
                                                    ' direct child txtKamokuCode; the code is typed into
                                                    ' the inner txtKamokuCode found inside that child.
                                                    Dim account As Control = search.Controls.Find(name, True).Single().Controls.Find("txtKamokuCode", False).Single()
                                                    BMenuJob.Type(account.Controls.Find("txtKamokuCode", False).Single(), "131")
                                                    ' After the code is typed, the outer txtKamokuCode
                                                    ' control is passed to PMsPage01JobTests.Validated.
                                                    PMsPage01JobTests.Validated(account)
                                                Next
                                                DirectCast(search.Controls.Find("btnBaseAffirmation", True).Single(), Button).PerformClick()
                                                ' Lets pending window messages run after 確認, so the
                                                ' list's DataSource is read after the search has
                                                ' been applied.
                                                Application.DoEvents()
                                                Dim list As DataTable = DirectCast(DirectCast(screen.Controls.Find("dgdShiwakeDenpyo", True).Single(), Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx).DataSource, DataTable)
                                                shown.AddRange(list.Rows.Cast(Of DataRow)().Select(Function(r) CInt(r("SerialNumber"))))
                                            End Sub)
            Finally
                Exec(con, "DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = @p0 AND NaibuID = @p1 AND SerialNumber IN (@p2, @p3, @p4)", "0001", 1, 99437, 99438, 99439)
            End Try
        End Using
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
        ' An exact, ordered match: the voucher crediting 511 must be absent, and the two crediting
        ' 131 must appear in serial order.
        Assert.Equal({99438, 99439}, shown.ToArray())
    End Sub

    ''' <summary>
    ''' 13-33's F7 一括置換 over April's list, on a client that types its 10% as 1 and its 3% as 5 (税率区分 5 and 1 given
    ''' those input numbers, as the rate setting stores them in M_ZaiZeiritsuCustomInfo), with 税率 10.00% chosen to be
    ''' replaced by 軽8.00%, 置換確認, then 置換 on the preview and Yes: the April sale at 10% is stored at 軽8% (税率区分 4).
    ''' </summary>
    <Fact>
    Public Sub F7ReplacesTheChosenRate()
        Dim rate As Object = Nothing
        ' Selects the first item whose displayed text ends with a colon and the given label, e.g.
        ' :10.00%; First throws if no item matches.
        Dim choose = Sub(f As Form, name As String, shown As String)
                         Dim box As ComboBox = f.Controls.Find(name, True).Single().Controls.OfType(Of ComboBox)().Single()
                         box.SelectedIndex = Enumerable.Range(0, box.Items.Count).First(Function(i) box.GetItemText(box.Items(i)).EndsWith(":" & shown))
                     End Sub
        Dim job As New BMenuJob(Function(f)
                                    Select Case f.Name
                                        Case "frmZaiSpTsukiShitei"
                                            DirectCast(f.Controls.Find("uclFromDenpyoMonth", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 4
                                            DirectCast(f.Controls.Find("uclToDenpyoMonth", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 4
                                            DirectCast(f.Controls.Find("btnOK", True).Single(), Button).PerformClick()
                                        Case "frmZaiSpIkkatsuChikan"
                                            choose(f, "uclFromZeiritsuKbn", "10.00%")
                                            choose(f, "uclToZeiritsuKbn", "軽8.00%")
                                            DirectCast(f.Controls.Find("btnChikan", True).Single(), Button).PerformClick()
                                        Case "frmZaiSpIkkatsuChikanList"
                                            DirectCast(f.Controls.Find("btnBaseAffirmation", True).Single(), Button).PerformClick()
                                        Case Else
                                            Return BMenuJob.Yes(f)
                                    End Select
                                    Return True
                                End Function)
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            Try
                ' One INSERT adds two rows valid from 2019-10-01 to 9999-12-31, which covers the
                ' voucher's date: 税率区分 '5' typed as 1, and '1' typed as 5.
                Exec(con, "INSERT INTO M_ZaiZeiritsuCustomInfo (JimushoID, NaibuID, ZeiritsuTekiyoKikanFrom, ZeiritsuTekiyoKikanTo, ZeiritsuKbn, ZeiritsuInputNo, DisplayKbn) VALUES (@p0, @p1, @p2, @p3, '5', '1', 1), (@p0, @p1, @p2, @p3, '1', '5', 1)",
                     "0001", 1, New Date(2019, 10, 1), New Date(9999, 12, 31))
                ' The credit side is stored with 税率区分 '5', the 10% of the summary; after the
                ' replacement it must read '4'.
                Exec(con, "INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoDate, KariKamokuNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, KashiZeiritsuKbn, Kingaku, Tekiyo) VALUES (@p0, @p1, @p2, 0, '0', @p3, 2, 5500, 5, 5500, '5', 5500, N'J33 uriage')",
                     "0001", 1, 99434, New Date(2026, 4, 20))
                ' As in the text test, F7 is the only action; the month dialog, replace
                ' conditions, preview and Yes are handled by the callback.
                job.Run("mnuSpShiwakeList", Sub(screen) BMenuJob.Press(screen, 7))
                Using cmd As New SqlCommand("SELECT KashiZeiritsuKbn FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber = 99434", con)
                    rate = cmd.ExecuteScalar()
                End Using
            Finally
                Exec(con, "DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = @p0 AND NaibuID = @p1 AND SerialNumber = @p2", "0001", 1, 99434)
                ' Deletes every custom rate row of the client, not only the two inserted above.
                Exec(con, "DELETE FROM M_ZaiZeiritsuCustomInfo WHERE JimushoID = @p0 AND NaibuID = @p1", "0001", 1)
            End Try
        End Using
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
        Assert.DoesNotContain(job.Messages, Function(m) m.Contains("が発生しました"))
        ' Compared as text, since KashiZeiritsuKbn was inserted as a string; a missing row gives
        ' an empty string and fails.
        Assert.True("4" = CStr(rate), CStr(rate) & "; messages: " & String.Join(" | ", job.Messages))
    End Sub

    Private Shared Sub Exec(ByVal con As SqlConnection, ByVal sql As String, ParamArray values() As Object)
        Using cmd As New SqlCommand(sql, con)
            For i As Integer = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i.ToString(), values(i))
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub

End Class
