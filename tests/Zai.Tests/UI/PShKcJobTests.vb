' Drives menu jobs of the consumption-tax and 会計チェック pages through BMenuJob.Run, which opens a
' screen by its menu name and hands it to a lambda that clicks buttons, presses function keys or
' types values, copying what the screen shows into locals. Rows are seeded, read back and removed
' through the PMsPage01JobTests and J02GtOutputJobTests helpers, and the removal sits in a Finally
' so later tests in the Database collection start from the seeded client. Printed report text is
' captured with Printed.Reports and searched by item name and line index. Every assertion comes
' after cleanup, so a failing check cannot skip it.
Imports System.Data.SqlClient
Imports System.Reflection
Imports System.Text.RegularExpressions
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.UI

''' <summary>
''' Jobs of menu pages 01/03 (consumption tax) and 10 (会計チェック) as their user runs them on the seeded client: the
''' job's own button, typed values, the screen's own buttons or keys; what the screen shows and what is stored.
''' </summary>
<Collection("Database")>
Public Class PShKcJobTests

    ''' <summary>01-71: the current year shows the client's method (簡易, as in the basic information); confirming keeps it.</summary>
    <Fact>
    Public Sub TaxReviewKeepsTheClientsMethod()
        Dim shown As Boolean, notices As String = Nothing
        Dim stored As Object = Nothing
        ' The form callback returns False for every form it is given here; the error-check test
        ' below is the one case where it returns True, after driving a dialog itself.
        Dim job As New BMenuJob(Function(f) False)
        Try
            job.Run("mnuJizenShKentouInput", Sub(screen)
                                                 ' The option is read before confirming, so the
                                                 ' assertion sees what the screen loaded rather than
                                                 ' what the click left behind.
                                                 shown = DirectCast(screen.Controls.Find("optKani3", True).Single(), RadioButton).Checked
                                                 Dim sheet = DirectCast(screen.Controls.Find("shtHonnendoInfo", True).Single(), Sheet)
                                                 ' Caption and cell text are joined as "caption:text"
                                                 ' so that one Assert.Equal checks both the heading
                                                 ' and the value under it.
                                                 notices = sheet.Columns(0).Caption & ":" & sheet(0, 1).Text
                                                 DirectCast(screen.Controls.Find("btnAffirmation", True).Single(), Button).PerformClick()
                                                 ' DoEvents runs the window messages queued by the
                                                 ' click before the lambda returns.
                                                 Application.DoEvents()
                                             End Sub)
            ' Read after Run returns, while the row the confirmation wrote still exists; the
            ' Finally below removes it.
            stored = PMsPage01JobTests.Scalar("SELECT KazeiKbn FROM M_CmmKomonsakiEigyoSeiseki WHERE JimushoID = '0001' AND NaibuID = 1 AND Kisu = 1")
        Finally
            ' Deletes the client's rows for every Kisu, not just Kisu 1, so nothing the
            ' confirmation stored is left for the next test.
            PMsPage01JobTests.Exec("DELETE FROM M_CmmKomonsakiEigyoSeiseki WHERE JimushoID = '0001' AND NaibuID = 1")
        End Try
        Assert.Empty(job.Errors)
        Assert.True(shown, "簡易 is not chosen for the current year")
        Assert.Equal("届出書:消費税簡易課税制度選択届出書", notices)
        ' Assert.Equal compares the stored object with the string "1", so this passes only if the
        ' column reads back as a String.
        Assert.Equal("1", stored)
    End Sub

    ''' <summary>01-71 データ引用 (F9, Yes) after a purchase of 22,000 (611 仕入高) in April: 上期給与等支払額 counts no purchase.</summary>
    <Fact>
    Public Sub QuotedFirstHalfSalariesLeaveOutPurchases()
        Dim salaries As Object = Nothing
        Dim job As New BMenuJob(Function(f) False)
        Try
            ' Serial and voucher number 99171 are what the Finally deletes this row by; both sides
            ' carry 22,000.
            PMsPage01JobTests.Exec("INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoNumber, DenpyoDate, KariKamokuNaibuID, KariHojoNaibuID, KariKingaku, KariHasseigaku, KariKariUkeShohizei, KariKariBaraiShohizei, KariInputKbn, KariZeiritsuKbn, KariKazeiKbn, KariSeikyuKbn, " &
                                   "KashiKamokuNaibuID, KashiHojoNaibuID, KashiKingaku, KashiHasseigaku, KashiKariUkeShohizei, KashiKariBaraiShohizei, KashiInputKbn, KashiZeiritsuKbn, KashiKazeiKbn, KashiSeikyuKbn, Kingaku, Tekiyo, IsZeigakuOverWrite, IsZeigakuDenpyoOmit) " &
                                   "VALUES ('0001', 1, 99171, 0, '0', 99171, '2026-04-12', 6, 0, 22000, 22000, 0, 0, '0', '0', 0, '2', 2, 0, 22000, 22000, 0, 0, '0', '0', 0, '2', 22000, N'P01仕入', 0, 1)")
            job.Run("mnuJizenShKentouInput", Sub(screen)
                                                 ' F9 is the key the summary names for データ引用; the
                                                 ' editor is read right after, inside the same
                                                 ' lambda, while the screen is still open.
                                                 BMenuJob.Press(screen, 9)
                                                 salaries = DirectCast(screen.Controls.Find("txtKamikiKyuyoShiharaiGaku3", True).Single(), Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor).Value
                                             End Sub)
        Finally
            ' The seeded voucher goes first, then whatever the screen stored; both run even if Run
            ' throws.
            PMsPage01JobTests.Exec("DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber = 99171")
            PMsPage01JobTests.Exec("DELETE FROM M_CmmKomonsakiEigyoSeiseki WHERE JimushoID = '0001' AND NaibuID = 1")
        End Try
        Assert.Empty(job.Errors)
        ' CDec makes the editor's Value a Decimal, so 0 compares as a number whatever numeric type
        ' Value holds.
        Assert.Equal(0D, CDec(salaries))
    End Sub

    ''' <summary>03-43: the grid shows its items and periods; an amount typed for the previous period is stored on 確認.</summary>
    <Fact>
    Public Sub PriorPeriodAmountIsSaved()
        Dim headers As String = Nothing
        Dim stored As Object = Nothing
        Dim job As New BMenuJob(Function(f) False)
        Try
            job.Run("mnuShZenkiZenZenkiInput", Sub(screen)
                                                   Dim grid = DirectCast(screen.Controls.Find("dgdZenkiZenzenkiShohizei", True).Single(), MultiRowSheet)
                                                   ' Builds "caption,caption:text" from two column
                                                   ' headers and the first item cell, matched against
                                                   ' one expected string at the end.
                                                   headers = grid.ColumnHeaders(2).Caption & "," & grid.ColumnHeaders(3).Caption & ":" & grid(0, 0, 0).Text
                                                   ' The amount goes into row 0, column 2, the first
                                                   ' period column by the header check; the stored row
                                                   ' is read back under KiKbn '2'.
                                                   PMsPage01JobTests.TypeInto(grid, 0, 2, "500000")
                                                   DirectCast(screen.Controls.Find("btnBaseAffirmation", True).Single(), Button).PerformClick()
                                                   Application.DoEvents()
                                               End Sub)
            stored = PMsPage01JobTests.Scalar("SELECT KazeiHyojungaku FROM M_ZaiZenkiZenzenkiShohizeigaku WHERE JimushoID = '0001' AND NaibuID = 1 AND KiKbn = '2'")
        Finally
            ' Removes every period row of the client, so both what 確認 stored and any other period
            ' row are gone.
            PMsPage01JobTests.Exec("DELETE FROM M_ZaiZenkiZenzenkiShohizeigaku WHERE JimushoID = '0001' AND NaibuID = 1")
        End Try
        Assert.Empty(job.Errors)
        Assert.Equal("前期,前々期:課税標準額", headers)
        ' CDec compares the stored amount as a number, independent of the column's numeric type.
        Assert.Equal(500000D, CDec(stored))
    End Sub

    ''' <summary>03-34: with the months typed, F9 runs the summary without an error; after the April sale (110,000, its 11,000
    ''' tax kept apart) 仮受消費税 341 prints the tax as its change, as the balances post it, and 普通預金 131 prints among the
    ''' lines ahead of the sections, not in the 固定資産等 section that follows 支出（損益）計.</summary>
    <Fact>
    Public Sub AccountSummaryF9RunsForTheTypedMonths()
        Dim job As New BMenuJob(Function(f) False)
        Dim texts As String()
        ' This test opens its own connection because InsertVoucher and DeleteVoucher take one; it
        ' stays open through the job and the cleanup.
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            J02GtOutputJobTests.InsertVoucher(con)
            Try
                ' Printed.Reports lists the edit class's files before the work, runs it, and
                ' returns only files that appeared since, so files from earlier runs are not read.
                texts = Printed.Reports("ZaiShKamokuShukeihyoOutputEdit",
                    Sub() job.Run("mnuShKamokuShukeihyoOutput", Sub(screen)
                                                                  ' From and to month are both 4, so the summary
                                                                  ' covers that one month only.
                                                                  DirectCast(screen.Controls.Find("uclFromOutputMonth", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 4
                                                                  DirectCast(screen.Controls.Find("uclToOutputMonth", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 4
                                                                  BMenuJob.Press(screen, 9)
                                                              End Sub))
            Finally
                ' The voucher is deleted inside the Using, while the connection is still open.
                J02GtOutputJobTests.DeleteVoucher(con)
            End Try
        End Using
        Assert.Empty(job.Errors)
        ' Besides Errors, no recorded message may contain エラー, which catches an error the screen
        ' reports as a message instead.
        Assert.DoesNotContain(job.Messages, Function(m) m.Contains("エラー"))
        ' Takes the line index n from "Text KamokuCode(n): 341" in the single printed file;
        ' Multiline with \r?$ lets $ match before a CRLF end. Example: "Text KamokuCode(7): 341"
        ' gives "7", which picks ZogenGaku(7) next.
        Dim line As String = Regex.Match(texts.Single(), " Text KamokuCode\((\d+)\): 341\r?$", RegexOptions.Multiline).Groups(1).Value
        ' The change on that same index must be 11,000, after one or more padding spaces.
        Assert.Matches(New Regex(" Text ZogenGaku\(" & line & "\): +11,000\r?$", RegexOptions.Multiline), texts.Single())
        ' CInt throws if either item is absent, since an unmatched group's Value is empty.
        Dim bank As Integer = CInt(Regex.Match(texts.Single(), " Text KamokuCode\((\d+)\): 131\r?$", RegexOptions.Multiline).Groups(1).Value)
        Dim expenses As Integer = CInt(Regex.Match(texts.Single(), " Text HyojiName\((\d+)\): 支出（損益）計\r?$", RegexOptions.Multiline).Groups(1).Value)
        ' The bank line's index must be lower than the 支出（損益）計 caption's, so it prints ahead of
        ' the sections.
        Assert.True(bank < expenses, "普通預金 on line " & bank & ", after 支出（損益）計 on line " & expenses)
    End Sub

    ''' <summary>03-34 with its 出力様式 as seeded (補助明細 設定に従う, the choice its F6 page shows first) and 511 set to output
    ''' its sub-accounts (出力する, as 01-32 stores it), after a sale on 511's sub-account 001 (110,000, set up as 01-33 stores
    ''' it) and one on 511 itself (50,000): 売上高's line holds both (160,000) and its 001 line under it, named as the
    ''' sub-account, the one sale.</summary>
    <Fact>
    Public Sub AccountSummaryShowsTheSubAccountUnderItsAccount()
        Dim job As New BMenuJob(Function(f) False)
        Dim texts As String() = Nothing
        Try
            ' Turns on sub-account use and sub-account detail output for account internal id 5;
            ' the Finally sets both back to 0.
            PMsPage01JobTests.Exec("UPDATE M_ZaiKanjoKamoku SET HojoShiyoKbn = 1, HojoMeisaiOutputKbn = 1 WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuNaibuID = 5")
            ' Adds sub-account 001, internal id 1, under the same account, named 東京, the name its
            ' printed line must show.
            PMsPage01JobTests.Exec("INSERT INTO M_ZaiHojoKamoku (JimushoID, NaibuID, KamokuNaibuID, HojoCode, HojoNaibuID, HojoName, HyojiName, DeleteKbn, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 5, '001', 1, N'東京', N'東京', 0, 'zai01', '2026-04-01')")
            ' Each entry is "serial,credit sub-account id,amount,tax": 99334 books 110,000 with
            ' tax 11,000 on sub-account 1, and 99335 books 50,000 with tax 5,000 on the account
            ' itself (sub-account 0).
            For Each v In {"99334,1,110000,11000", "99335,0,50000,5000"}
                Dim x As String() = v.Split(","c)
                ' Both vouchers credit account 5 and debit account 2 in the same month; only
                ' serial, sub-account, amount and tax change per entry.
                PMsPage01JobTests.Exec("INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoNumber, DenpyoDate, KariKamokuNaibuID, KariHojoNaibuID, KariKingaku, KariHasseigaku, KariKariUkeShohizei, KariKariBaraiShohizei, KariInputKbn, KariZeiritsuKbn, KariKazeiKbn, KariSeikyuKbn, " &
                                       "KashiKamokuNaibuID, KashiHojoNaibuID, KashiKingaku, KashiHasseigaku, KashiKariUkeShohizei, KashiKariBaraiShohizei, KashiInputKbn, KashiZeiritsuKbn, KashiKazeiKbn, KashiSeikyuKbn, Kingaku, Tekiyo, IsZeigakuOverWrite, IsZeigakuDenpyoOmit) " &
                                       "VALUES ('0001', 1, " & x(0) & ", 0, '0', " & x(0) & ", '2026-04-10', 2, 0, " & x(2) & ", " & x(2) & ", 0, 0, '0', '0', 0, '2', 5, " & x(1) & ", " & x(2) & ", " & x(2) & ", " & x(3) & ", 0, '1', '5', 10, '1', " & x(2) & ", N'P03売上', 0, 1)")
            Next
            ' The report is captured for month 4 alone, the month both vouchers fall in.
            texts = Printed.Reports("ZaiShKamokuShukeihyoOutputEdit",
                Sub() job.Run("mnuShKamokuShukeihyoOutput", Sub(screen)
                                                              DirectCast(screen.Controls.Find("uclFromOutputMonth", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 4
                                                              DirectCast(screen.Controls.Find("uclToOutputMonth", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 4
                                                              BMenuJob.Press(screen, 9)
                                                          End Sub))
        Finally
            ' Cleanup runs in reverse order of setup: vouchers, then the sub-account, then the
            ' account's flags.
            PMsPage01JobTests.Exec("DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber IN (99334, 99335)")
            PMsPage01JobTests.Exec("DELETE FROM M_ZaiHojoKamoku WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuNaibuID = 5")
            PMsPage01JobTests.Exec("UPDATE M_ZaiKanjoKamoku SET HojoShiyoKbn = 0, HojoMeisaiOutputKbn = 0 WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuNaibuID = 5")
        End Try
        Assert.Empty(job.Errors)
        Dim text As String = texts.Single()
        ' The account's line and the sub-account's line are found by separate indices, so each
        ' amount below is checked on its own line.
        Dim account As String = Regex.Match(text, " Text KamokuCode\((\d+)\): 511\r?$", RegexOptions.Multiline).Groups(1).Value
        Dim hojo As String = Regex.Match(text, " Text HojoCode\((\d+)\): 001\r?$", RegexOptions.Multiline).Groups(1).Value
        ' 160,000 is 110,000 + 50,000: the account line sums its sub-account sale and the sale
        ' booked on the account itself.
        Assert.Matches(New Regex(" Text ZogenGaku\(" & account & "\): +160,000\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Text HyojiName\(" & hojo & "\): 東京\r?$", RegexOptions.Multiline), text)
        ' The 001 line holds only the sale on sub-account 1, 110,000.
        Assert.Matches(New Regex(" Text ZogenGaku\(" & hojo & "\): +110,000\r?$", RegexOptions.Multiline), text)
    End Sub

    ''' <summary>10-31: OK with no months is refused; OK again with the months runs the check (the progress dialog shows again).</summary>
    <Fact>
    Public Sub TaxErrorCheckRunsOnTheSecondOk()
        Dim job As New BMenuJob(Function(f)
                                    ' The callback acts only on the period dialog; for every other
                                    ' form it returns False.
                                    If f.GetType().Name <> "frmZaiKcShohizeiErrorCheckKikanSettei" Then Return False
                                    Dim ok = DirectCast(f.Controls.Find("btnOK", True).Single(), Button)
                                    ' The first OK is clicked with both months still empty, the
                                    ' case the summary says is refused.
                                    ok.PerformClick()
                                    ' DoEvents runs the messages of the first click before the
                                    ' months are set.
                                    Application.DoEvents()
                                    DirectCast(f.Controls.Find("uclFromCheckKikan", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 4
                                    DirectCast(f.Controls.Find("uclToCheckKikan", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 4
                                    ' The second OK, with months 4 to 4, is the one expected to
                                    ' run the check; the callback then returns True.
                                    ok.PerformClick()
                                    Return True
                                End Function)
        Dim opened As String = Nothing
        ' The screen lambda only records the form's name, showing the list screen opened after the
        ' dialog's second OK.
        job.Run("mnuKcShohizeiErrorList", Sub(screen) opened = screen.Name)
        Assert.Empty(job.Errors)
        ' No message may mention "disposed", such as the text of an ObjectDisposedException.
        Assert.DoesNotContain(job.Messages, Function(m) m.Contains("disposed"))
        Assert.Equal("frmZaiKcShohizeiErrorList", opened)
    End Sub

    ''' <summary>10-41: the pattern list shows its columns, and a row's 設定 button opens the pattern's setting.</summary>
    <Fact>
    Public Sub PatternSettingOpensFromTheRowsButton()
        Dim headers As String = Nothing
        Dim setting As String = Nothing
        Dim job As New BMenuJob(Function(f) False)
        job.Run("mnuKcShiwakeErrorCheckShiji", Sub(screen)
                                                   Dim sheet = DirectCast(screen.Controls.Find("shtSearchPattern", True).Single(), Sheet)
                                                   ' Joins the caption of every column, 0 to MaxColumns
                                                   ' - 1, with commas.
                                                   headers = String.Join(",", Enumerable.Range(0, sheet.MaxColumns).Select(Function(i) sheet.Columns(i).Caption))
                                                   ' The sheet's inner DataGridView is reached by
                                                   ' reflection through GridBase's non-public instance
                                                   ' property View.
                                                   Dim view = DirectCast(GetType(GridBase).GetProperty("View", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(sheet), DataGridView)
                                                   view.CurrentCell = view(2, 0)
                                                   ' OnCellClick is invoked by reflection with the same
                                                   ' column 2, row 0 as the current cell, raising
                                                   ' CellClick as a click on that cell would.
                                                   GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(view, New Object() {New DataGridViewCellEventArgs(2, 0)})
                                                   Application.DoEvents()
                                                   ' The setting form is looked up by name among the
                                                   ' open forms; setting stays Nothing if it did not
                                                   ' open.
                                                   Dim opened As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Name = "frmZaiKcShiwakeErrorSearchPatternSettei")
                                                   setting = opened?.Name
                                                   ' Closed here so the setting form does not outlive
                                                   ' the test.
                                                   If opened IsNot Nothing Then opened.Close()
                                                   Application.DoEvents()
                                               End Sub)
        Assert.Empty(job.Errors)
        Assert.Equal("実行,検索パターン名,設定", headers)
        Assert.Equal("frmZaiKcShiwakeErrorSearchPatternSettei", setting)
    End Sub

End Class
