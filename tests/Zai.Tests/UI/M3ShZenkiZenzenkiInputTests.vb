' Drives the prior-periods consumption-tax screen on a UI thread, then checks the database. The
' first test opens the form through FormController from a fresh menu, writes two figures straight
' into the grid, closes the form, and reads each period back with the screen's data-access class.
' The second test types the figures as keystrokes inside a BMenuJob and reads the stored value
' with a raw query. Each test deletes the client's rows in its Finally, so a failed assertion
' leaves nothing behind for the next test in the Database collection.
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.UI

''' <summary>
''' The prior-periods' consumption-tax figures (072 frmZaiShZenkiZenzenkiInput, menu
''' mnuShZenkiZenZenkiInput): figures typed into the previous period's and the one before's column are
''' saved when the screen closes, each under its own period (KiKbn "2" and "3", the column index).
''' </summary>
<Collection("Database")>
Public Class M3ShZenkiZenzenkiInputTests

    ''' <summary>
    ''' Shared UI thread that the first test runs its screen work on; a result other than Nothing
    ''' from Run is used as the failure message.
    ''' </summary>
    Private ReadOnly ui As MenuJobTests.MenuThread = UiThread.Common

    <Fact>
    Public Sub ClosingSavesEachColumnUnderItsPeriod()
        ' The context is taken before the UI work starts, so the checks and the cleanup have the
        ' office and client IDs even if the UI part fails.
        Dim context = Program.CreateMenu().UserContext
        Try
            Dim failure As String = ui.Run(Function()
                                               Dim menu As frmZaiFwMenu = Program.CreateMenu()
                                               menu.Show()
                                               Application.DoEvents()
                                               Try
                                                   ' The forms already open are remembered, so the new
                                                   ' screen can be found as the one that was not open
                                                   ' before; Single fails the run if it did not open or
                                                   ' opened twice.
                                                   Dim before As Form() = Application.OpenForms.Cast(Of Form)().ToArray()
                                                   FormController.Instance.Open("frmZaiShZenkiZenzenkiInput", menu, Nothing)
                                                   Application.DoEvents()
                                                   Dim frm As Form = Application.OpenForms.Cast(Of Form)().Single(Function(f) Not before.Contains(f) AndAlso f.Name = "frmZaiShZenkiZenzenkiInput")
                                                   Dim sheet = DirectCast(frm.Controls.Find("dgdZenkiZenzenkiShohizei", True)(0), JalnorexMultiRowSheetEx)
                                                   ' Sheet row 0 is the taxable base (SheetRow.KazeiHyojungaku); columns 2 and 3 the two periods.
                                                   sheet.SetDBValue(New MPosition(0, 2, 0), 1200000D, False, False, "")
                                                   ' SetDBValue puts the values in without typing, so
                                                   ' this test rests only on the close path saving them
                                                   ' and not on keyboard handling.
                                                   sheet.SetDBValue(New MPosition(0, 3, 0), 900000D, False, False, "")
                                                   ' Closing is the only step that can save here,
                                                   ' because no confirm button is pressed.
                                                   frm.Close()
                                                   Application.DoEvents()
                                               Finally
                                                   ' The menu is closed in Finally, so a failed lookup
                                                   ' does not leave it open on the shared thread for
                                                   ' later tests.
                                                   menu.Close()
                                                   Application.DoEvents()
                                               End Try
                                               Return Nothing
                                           End Function, TimeSpan.FromSeconds(90))
            Assert.True(failure Is Nothing, failure)

            Dim dac As New ZaiZenkiZenzenkiShohizeigakuDac()
            ' Period "2" and period "3" are read separately and each must hold exactly one row, so
            ' a figure saved under the wrong period, or saved twice, fails the counts.
            Dim zenki = DirectCast(dac.SelectInfo(context.JimushoID, context.Komonsaki.NaibuID, "2"), ZaiZenkiZenzenkiShohizeigakuData).M_ZaiZenkiZenzenkiShohizeigaku
            Dim zenzenki = DirectCast(dac.SelectInfo(context.JimushoID, context.Komonsaki.NaibuID, "3"), ZaiZenkiZenzenkiShohizeigakuData).M_ZaiZenkiZenzenkiShohizeigaku
            Assert.Equal(1, zenki.Count)
            Assert.Equal(1200000D, CDec(zenki(0)("KazeiHyojungaku")))
            Assert.Equal(1, zenzenki.Count)
            Assert.Equal(900000D, CDec(zenzenki(0)("KazeiHyojungaku")))
        Finally
            ' DeleteInfo is given no period, and it is the only cleanup for both saved rows.
            Call New ZaiZenkiZenzenkiShohizeigakuDac().DeleteInfo(context.JimushoID, context.Komonsaki.NaibuID)
        End Try
    End Sub

    ''' <summary>
    ''' 03-43 by its menu button: Tab goes from cell to cell (the screen turns the grid's Tab ring on) and from the last
    ''' cell to 確認; the figure typed after Tab from the previous period's 課税標準額 is saved as the one before's.
    ''' </summary>
    <Fact>
    Public Sub TabMovesFromCellToCellAndFromTheLastToConfirm()
        Dim stored As Object = Nothing
        Dim confirm As Boolean
        ' The callback returns False for every form it is handed; the job also gathers the Errors
        ' that are checked at the end.
        Dim job As New BMenuJob(Function(f) False)
        Try
            job.Run("mnuShZenkiZenZenkiInput", Sub(screen)
                                                   Dim grid = DirectCast(screen.Controls.Find("dgdZenkiZenzenkiShohizei", True).Single(), MultiRowSheet)
                                                   grid.Focus()
                                                   ' Column 2 of row 0 is the previous period's taxable
                                                   ' base, so the first Tab must move the cursor to
                                                   ' column 3 for the second figure to land under the
                                                   ' period before.
                                                   grid.ActivePosition = New MPosition(0, 2, 0)
                                                   ' These are real keystrokes: 1200000, Tab, 900000,
                                                   ' Tab. A stored KiKbn "3" value of 900000 shows that
                                                   ' the first Tab moved exactly one cell to the right.
                                                   PMsPage01JobTests.KeyIn(screen, "1200000" & vbTab & "900000" & vbTab)
                                                   ' Jumping to BottomRight keeps the second check
                                                   ' separate from the first: a Tab from the grid's
                                                   ' last cell must leave the grid.
                                                   grid.ActivePosition = grid.BottomRight
                                                   PMsPage01JobTests.KeyIn(screen, vbTab)
                                                   ' Focus is read inside the job, while the screen is
                                                   ' still open.
                                                   confirm = screen.Controls.Find("btnBaseAffirmation", True).Single().Focused
                                               End Sub)
            ' The query runs after the job has finished, so it sees whatever the screen saved
            ' during the job.
            stored = PMsPage01JobTests.Scalar("SELECT KazeiHyojungaku FROM M_ZaiZenkiZenzenkiShohizeigaku WHERE JimushoID = '0001' AND NaibuID = 1 AND KiKbn = '3'")
        Finally
            ' Cleanup uses the fixed office '0001' and client 1, the same IDs the query above
            ' filters on.
            PMsPage01JobTests.Exec("DELETE FROM M_ZaiZenkiZenzenkiShohizeigaku WHERE JimushoID = '0001' AND NaibuID = 1")
        End Try
        Assert.Empty(job.Errors)
        Assert.Equal(900000D, CDec(stored))
        Assert.True(confirm, "Tab on the last cell did not go to 確認")
    End Sub

End Class
