' Tests for the transfer-slip output screen, which follow the same seed, print and clean-up
' pattern as the check-list tests. The first test inserts one May voucher through the data-access
' class and drives the screen on the shared menu thread. It then finds the newly written slip text
' in the temp ReportPrint folder. The second test hands the menu ID, report name and month control
' names to a shared print helper and checks the Errors, Messages and Text it returns.
Imports System.IO
Imports System.Reflection
Imports System.Text.RegularExpressions
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Sw.UI

Namespace UI

    ''' <summary>
    ''' The transfer-slip output screen (mnuSwFurikaeDenpyoOutput, frmZaiSwFurikaeDenpyoOutput): F9 with May as
    ''' the output months and PDF chosen prints the month's vouchers (the screen opened by its menu button) on transfer slips; a voucher 741/131 of 8,642
    ''' written for 20 May is on the printed slip with its 摘要.
    ''' </summary>
    <Collection("Database")>
    Public Class M2SwFurikaeDenpyoOutputTests
        ''' <summary>
        ''' The shared menu thread; its Run returns the lambda's failure message, or Nothing on
        ''' success.
        ''' </summary>
        Private ReadOnly ui As MenuJobTests.MenuThread = UiThread.Common

        <Fact>
        Public Sub F9PrintsTheMonthsVoucher()
            Dim ds As New ZaiShiwakeDenpyoData()
            Dim row = ds.M_ZaiShiwakeDenpyo.NewM_ZaiShiwakeDenpyoRow()
            row.JimushoID = "0001" : row.NaibuID = 1 : row.SerialNumber = 9851 : row.DeleteKbn = False : row.KessanKbn = "0"
            row.DenpyoDate = New Date(2026, 5, 20) : row.KariKamokuNaibuID = 7 : row.KashiKamokuNaibuID = 2
            row.KariKazeiKbn = 0 : row.KashiKazeiKbn = 0 : row.KariZeiritsuKbn = "0" : row.KashiZeiritsuKbn = "0"
            row.KariInputKbn = "0" : row.KashiInputKbn = "0" : row.Kingaku = 8642 : row.KariHasseigaku = 8642 : row.KashiHasseigaku = 8642
            ' The voucher number 51 and the sort number 9851 belong only to this seeded row.
            row.Tekiyo = "furikae" : row.DenpyoNumber = 51 : row.InputSortNumber = 9851
            ds.M_ZaiShiwakeDenpyo.AddM_ZaiShiwakeDenpyoRow(row)
            Dim dir As String = Path.Combine(Path.GetTempPath(), "ReportPrint")
            Directory.CreateDirectory(dir)
            ' The existing files are listed so that only the slip from this run is read below.
            Dim before = Directory.GetFiles(dir)
            Dim failure As String
            Try
                Call New Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiShiwakeDenpyoDac().InsertInfo(ds, UserID:="zai01")
                ' Allows 90 seconds for the menu, the screen and the print to finish.
                failure = ui.Run(Function()
                                     Dim menu As frmZaiFwMenu = Program.CreateMenu()
                                     Try
                                         menu.Show()
                                         Application.DoEvents()
                                         menu.ButtonClick(New ZaiFwMenuButton() With {.MenuID = "mnuSwFurikaeDenpyoOutput"}, EventArgs.Empty)
                                         Application.DoEvents()
                                         ' The screen is looked up among the open forms, since the
                                         ' simulated click returns nothing that points to it.
                                         Dim f As frmZaiSwFurikaeDenpyoOutput = Application.OpenForms.OfType(Of frmZaiSwFurikaeDenpyoOutput)().FirstOrDefault()
                                         If f Is Nothing Then Return "the menu opened no screen"
                                         DirectCast(f.Controls.Find("optPdf", True)(0), RadioButton).Checked = True
                                         ' These month controls are named uclFromOutputMonth and
                                         ' uclToOutputMonth, not the check-list screen's
                                         ' uclOutputFromMonth. Both set to 5 limit the print to
                                         ' May.
                                         DirectCast(f.Controls.Find("uclFromOutputMonth", True)(0), ZaiFwTsukiAppointTextEditor).Value = 5
                                         DirectCast(f.Controls.Find("uclToOutputMonth", True)(0), ZaiFwTsukiAppointTextEditor).Value = 5
                                         ' The non-public F9 handler is called by reflection with
                                         ' no arguments; a wrong name makes GetMethod return
                                         ' Nothing and the call throw.
                                         GetType(frmZaiSwFurikaeDenpyoOutput).GetMethod("frmZaiSwFurikaeDenpyoOutput_F9KeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, Nothing)
                                         Application.DoEvents()
                                         f.Close()
                                         Return Nothing
                                     Finally
                                         ' Closes the menu even after an early Return or an
                                         ' exception, so the shared thread is left without it.
                                         ui.CloseMenu()
                                         If Not menu.IsDisposed Then
                                             menu.Close()
                                             ' Used only when Close left the menu undisposed.
                                             If Not menu.IsDisposed Then menu.ReleaseExclusion() : menu.Dispose()
                                         End If
                                     End Try
                                 End Function, TimeSpan.FromSeconds(90))
            Finally
                ' The seeded voucher is removed before any assertion can fail.
                Call New Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiShiwakeDenpyoDac().DeleteInfo("0001", 1, 9851)
            End Try
            Assert.True(failure Is Nothing, failure)
            Dim printed As String = Directory.GetFiles(dir).Except(before).Select(Function(p) File.ReadAllText(p)).
                                    SingleOrDefault(Function(t) t.StartsWith("Report: ZaiSwFurikaeDenpyoOutputEdit"))
            Assert.True(printed IsNot Nothing, "no transfer slip was printed")
            ' The seeded amount 8642, printed with a thousands separator.
            Assert.Contains("8,642", printed)
            ' its 摘要 too, with the output style as seeded (出力の方法 自動, the choice its style page shows first)
            Assert.Contains("furikae", printed)
        End Sub

        ''' <summary>
        ''' F9 for April over a voucher that keeps its outside tax (税額仕訳入力を省略: 普通預金 110,000 to 売上高, tax 11,000):
        ''' the slip prints the tax on a line of its own, 普通預金 11,000 to 仮受消費税, beside the 110,000.
        ''' </summary>
        <Fact>
        Public Sub F9PrintsTheOmittedTaxOnALineOfItsOwn()
            ' The last argument names both month controls in one space-separated string. The
            ' helper's result carries Errors, Messages and the printed Text.
            Dim result = J02GtOutputJobTests.Print("mnuSwFurikaeDenpyoOutput", "ZaiSwFurikaeDenpyoOutputEdit", "uclFromOutputMonth uclToOutputMonth")
            ' The screen messages are appended to the failure text, so a refused print shows its
            ' reason.
            Assert.True(result.Errors.Count = 0, String.Join(Environment.NewLine, result.Errors) & String.Join(" | ", result.Messages))
            Assert.True(result.Text IsNot Nothing, String.Join(" | ", result.Messages))
            ' The \d parts accept any line and column index, so the test does not depend on where
            ' the tax line falls on the slip.
            Assert.Matches(New Regex("KashiKamokuName\d\(\d\)C: 仮受消費税"), result.Text)
            ' " +" allows for the padding before a right-aligned amount.
            Assert.Matches(New Regex("KashiKingaku\d\(\d\): +11,000"), result.Text)
        End Sub

    End Class

End Namespace
