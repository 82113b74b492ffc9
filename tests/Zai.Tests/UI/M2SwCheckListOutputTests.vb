' Tests that drive the journal check-list screen from start to finish and read the text files its
' print leaves in a ReportPrint folder under the temp path. Each test seeds vouchers, runs the
' screen, deletes the seeded rows in a Finally, and only then asserts, so a failed run leaves no
' vouchers behind for later tests. The new report is found by listing the folder before the run
' and keeping the files that appear afterwards whose text starts with the report's heading. The
' xUnit "Database" collection keeps these tests from running in parallel with the other tests in
' that collection.
Imports System.IO
Imports System.Reflection
Imports System.Text.RegularExpressions
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Sw.UI

Namespace UI

    ''' <summary>
    ''' The journal check list screen (mnuSwCheckListOutput, frmZaiSwCheckListOutput): F9 with April to May as the output
    ''' months and PDF chosen prints the months' vouchers (the screen opened by its menu button); a voucher 741/131 of 7,531 written for 20 May is on the list.
    ''' Each month's 合計 counts its own vouchers, in the standard and the 圧縮 style: April's two 伝票枚数 2, May's one 1.
    ''' </summary>
    <Collection("Database")>
    Public Class M2SwCheckListOutputTests
        ''' <summary>
        ''' The shared menu thread: all screen work in the first test goes through its Run, which
        ''' returns the lambda's string.
        ''' </summary>
        Private ReadOnly ui As MenuJobTests.MenuThread = UiThread.Common

        <Fact>
        Public Sub F9ListsTheMonthsVoucher()
            Dim ds As New ZaiShiwakeDenpyoData()
            ' The tuples are (serial, date, amount). Two April vouchers and one May voucher give
            ' each month a different count (2 and 1). The distinct amounts let each printed page
            ' be found by its amount, for example 7531 printed as "7,531".
            For Each v In {(9861, New Date(2026, 5, 20), 7531), (9862, New Date(2026, 4, 10), 4410), (9863, New Date(2026, 4, 12), 4412)}
                Dim row = ds.M_ZaiShiwakeDenpyo.NewM_ZaiShiwakeDenpyoRow()
                ' Office "0001" and internal ID 1 must match the DeleteInfo calls in the Finally,
                ' or the rows would outlive the test.
                row.JimushoID = "0001" : row.NaibuID = 1 : row.SerialNumber = v.Item1 : row.DeleteKbn = False : row.KessanKbn = "0"
                row.DenpyoDate = v.Item2 : row.KariKamokuNaibuID = 7 : row.KashiKamokuNaibuID = 2
                row.KariKazeiKbn = 0 : row.KashiKazeiKbn = 0 : row.KariZeiritsuKbn = "0" : row.KashiZeiritsuKbn = "0"
                row.KariInputKbn = "0" : row.KashiInputKbn = "0" : row.Kingaku = v.Item3 : row.KariHasseigaku = v.Item3 : row.KashiHasseigaku = v.Item3
                ' The voucher number is derived from the serial: 9861 gives 61, 9862 gives 62 and
                ' 9863 gives 63.
                row.Tekiyo = "checklist" : row.DenpyoNumber = v.Item1 - 9800 : row.InputSortNumber = v.Item1
                ds.M_ZaiShiwakeDenpyo.AddM_ZaiShiwakeDenpyoRow(row)
            Next
            Dim dir As String = Path.Combine(Path.GetTempPath(), "ReportPrint")
            Directory.CreateDirectory(dir)
            ' These are the files already present, so that only this run's output is compared
            ' below.
            Dim before = Directory.GetFiles(dir)
            ' Stays Nothing when the lambda succeeds; otherwise it holds the message that the
            ' assertion after cleanup shows.
            Dim failure As String
            Try
                ' The rows are inserted before the menu opens, so the screen reads them when it
                ' queries the months.
                Call New Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiShiwakeDenpyoDac().InsertInfo(ds, UserID:="zai01")
                failure = ui.Run(Function()
                                     Dim menu As frmZaiFwMenu = Program.CreateMenu()
                                     Try
                                         menu.Show()
                                         ' Lets the shown menu handle its pending messages before
                                         ' the button click is simulated.
                                         Application.DoEvents()
                                         menu.ButtonClick(New ZaiFwMenuButton() With {.MenuID = "mnuSwCheckListOutput"}, EventArgs.Empty)
                                         Application.DoEvents()
                                         ' The screen is looked up among the open forms because
                                         ' the click returns nothing that points to it.
                                         Dim f As frmZaiSwCheckListOutput = Application.OpenForms.OfType(Of frmZaiSwCheckListOutput)().FirstOrDefault()
                                         If f Is Nothing Then Return "the menu opened no screen"
                                         ' Find with True also searches nested containers; the (0)
                                         ' index throws if a control was renamed.
                                         DirectCast(f.Controls.Find("optPdf", True)(0), RadioButton).Checked = True
                                         DirectCast(f.Controls.Find("uclOutputFromMonth", True)(0), ZaiFwTsukiAppointTextEditor).Value = 4
                                         DirectCast(f.Controls.Find("uclOutputToMonth", True)(0), ZaiFwTsukiAppointTextEditor).Value = 5
                                         ' Each pass selects one output style and presses F9 once,
                                         ' so two reports are expected in the folder.
                                         For Each style As String In {"optOutputStyle0", "optOutputStyle1"}
                                             DirectCast(f.Controls.Find(style, True)(0), RadioButton).Checked = True
                                             ' The F9 handler is non-public and is called by
                                             ' reflection with no arguments. If the name were
                                             ' wrong, GetMethod would return Nothing and Invoke
                                             ' would throw.
                                             GetType(frmZaiSwCheckListOutput).GetMethod("frmZaiSwCheckListOutput_F9KeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, Nothing)
                                             Application.DoEvents()
                                         Next
                                         f.Close()
                                         Return Nothing
                                     Finally
                                         ' Runs on an early Return or an exception as well, so no
                                         ' menu stays open on the shared thread.
                                         ui.CloseMenu()
                                         If Not menu.IsDisposed Then
                                             menu.Close()
                                             ' Used only when Close did not dispose the menu: the
                                             ' exclusion is released before the explicit Dispose.
                                             If Not menu.IsDisposed Then menu.ReleaseExclusion() : menu.Dispose()
                                         End If
                                     End Try
                                 End Function, TimeSpan.FromSeconds(90))
            Finally
                ' All three serials are deleted even if the insert or the screen failed part way.
                For Each serial As Integer In {9861, 9862, 9863}
                    Call New Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiShiwakeDenpyoDac().DeleteInfo("0001", 1, serial)
                Next
            End Try
            Assert.True(failure Is Nothing, failure)
            For Each report As String In {"ZaiSwCheckListStandardOutputEdit", "ZaiSwCheckListAsshukuOutputEdit"}
                ' Only files new to this run are read. SingleOrDefault throws if two new files
                ' start with the same report heading.
                Dim printed As String = Directory.GetFiles(dir).Except(before).Select(Function(p) File.ReadAllText(p)).
                                        SingleOrDefault(Function(t) t.StartsWith("Report: " & report))
                Assert.True(printed IsNot Nothing, "no check list was printed: " & report)
                Assert.Contains("7,531", printed)
                ' Each month on a page of its own (月別改ページ する), its count in its 合計 line.
                Dim pages As String() = printed.Split({"=== Page "}, StringSplitOptions.None)
                ' Single fails unless exactly one page holds the April amount, which shows that
                ' the months are printed on separate pages.
                Dim april As String = pages.Single(Function(p) p.Contains("4,410"))
                Dim may As String = pages.Single(Function(p) p.Contains("7,531"))
                ' Multiline mode with \r?$ lets the count end a CRLF line. The leading ": " means
                ' a count such as 12 cannot pass for 2.
                Assert.Matches(New Regex(" TextBox DenpyoMaisu: 2\r?$", RegexOptions.Multiline), april)
                Assert.Matches(New Regex(" TextBox DenpyoMaisu: 1\r?$", RegexOptions.Multiline), may)
            Next
        End Sub

        ''' <summary>
        ''' 02-35: April's voucher 普通預金 to 売上高 110,000 at the credit side's 10% outside tax (11,000 kept in the voucher, as
        ''' 02-31 saves it), printed by F9 with April as the output months: its line shows the tax 11,000 in the 消費税額 column.
        ''' </summary>
        <Fact>
        Public Sub F9PrintsTheVouchersTax()
            Dim dir As String = Path.Combine(Path.GetTempPath(), "ReportPrint")
            Directory.CreateDirectory(dir)
            ' The folder is listed again before this test's print.
            Dim before = Directory.GetFiles(dir)
            Dim job As New BMenuJob(Function(f) False)
            Try
                ' Raw SQL sets the tax columns the DataSet path above leaves out: 11,000 of
                ' outside tax kept on the credit side with IsZeigakuDenpyoOmit 1. The date is
                ' passed as @p0.
                Db.Exec("INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoNumber, InputSortNumber, DenpyoDate, KariKamokuNaibuID, KariHojoNaibuID, KariKingaku, KariHasseigaku, KariKariUkeShohizei, KariKariBaraiShohizei, KariInputKbn, KariZeiritsuKbn, KariKazeiKbn, KariSeikyuKbn, " &
                        "KashiKamokuNaibuID, KashiHojoNaibuID, KashiKingaku, KashiHasseigaku, KashiKariUkeShohizei, KashiKariBaraiShohizei, KashiInputKbn, KashiZeiritsuKbn, KashiKazeiKbn, KashiSeikyuKbn, Kingaku, Tekiyo, IsZeigakuOverWrite, IsZeigakuDenpyoOmit) " &
                        "VALUES ('0001', 1, 99862, 0, '0', 862, 99862, @p0, 2, 0, 110000, 110000, 0, 0, '0', '0', 0, '2', 5, 0, 110000, 110000, 11000, 0, '1', '5', 10, '1', 110000, N'checklist tax', 0, 1)", New Date(2026, 4, 10))
                job.Run("mnuSwCheckListOutput", Sub(f)
                                                    DirectCast(f.Controls.Find("optPdf", True)(0), RadioButton).Checked = True
                                                    DirectCast(f.Controls.Find("uclOutputFromMonth", True)(0), ZaiFwTsukiAppointTextEditor).Value = 4
                                                    ' Setting both From and To to 4 limits the print to
                                                    ' April, the month of the seeded voucher.
                                                    DirectCast(f.Controls.Find("uclOutputToMonth", True)(0), ZaiFwTsukiAppointTextEditor).Value = 4
                                                    ' Presses F9 on the screen rather than invoking the
                                                    ' handler by reflection.
                                                    BMenuJob.Press(f, 9)
                                                End Sub)
            Finally
                ' Deleted by its serial, whatever the outcome of the run.
                Db.Exec("DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber = 99862")
            End Try
            Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
            Dim printed As String = Directory.GetFiles(dir).Except(before).Select(Function(p) File.ReadAllText(p)).
                                    SingleOrDefault(Function(t) t.StartsWith("Report: ZaiSwCheckList"))
            Assert.True(printed IsNot Nothing, "no check list was printed")
            ' This line is used only in the failure message, to show what the tax line printed.
            Dim line As String = printed.Split({vbLf}, StringSplitOptions.None).FirstOrDefault(Function(l) l.Contains("Shohizeigaku"))
            Assert.True(printed.Contains("11,000"), "the tax is not printed: " & line)
        End Sub

    End Class

End Namespace
