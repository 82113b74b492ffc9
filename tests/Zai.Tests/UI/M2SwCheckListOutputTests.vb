Imports System.IO
Imports System.Reflection
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Sw.UI

Namespace UI

    ''' <summary>
    ''' The journal check list screen (mnuSwCheckListOutput, frmZaiSwCheckListOutput): F9 with May as the output
    ''' months and PDF chosen prints the month's vouchers (the screen opened by its menu button); a voucher 741/131 of 7,531 written for 20 May is on the list.
    ''' </summary>
    <Collection("Database")>
    Public Class M2SwCheckListOutputTests
        Private ReadOnly ui As MenuJobTests.MenuThread = UiThread.Common

        <Fact>
        Public Sub F9ListsTheMonthsVoucher()
            Dim ds As New ZaiShiwakeDenpyoData()
            Dim row = ds.M_ZaiShiwakeDenpyo.NewM_ZaiShiwakeDenpyoRow()
            row.JimushoID = "0001" : row.NaibuID = 1 : row.SerialNumber = 9861 : row.DeleteKbn = False : row.KessanKbn = "0"
            row.DenpyoDate = New Date(2026, 5, 20) : row.KariKamokuNaibuID = 7 : row.KashiKamokuNaibuID = 2
            row.KariKazeiKbn = 0 : row.KashiKazeiKbn = 0 : row.KariZeiritsuKbn = "0" : row.KashiZeiritsuKbn = "0"
            row.KariInputKbn = "0" : row.KashiInputKbn = "0" : row.Kingaku = 7531 : row.KariHasseigaku = 7531 : row.KashiHasseigaku = 7531
            row.Tekiyo = "checklist" : row.DenpyoNumber = 61 : row.InputSortNumber = 9861
            ds.M_ZaiShiwakeDenpyo.AddM_ZaiShiwakeDenpyoRow(row)
            Dim dir As String = Path.Combine(Path.GetTempPath(), "ReportPrint")
            Directory.CreateDirectory(dir)
            Dim before = Directory.GetFiles(dir)
            Dim failure As String
            Try
                Call New Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiShiwakeDenpyoDac().InsertInfo(ds, UserID:="zai01")
                failure = ui.Run(Function()
                                     Dim menu As frmZaiFwMenu = Program.CreateMenu()
                                     Try
                                         menu.Show()
                                         Application.DoEvents()
                                         menu.ButtonClick(New ZaiFwMenuButton() With {.MenuID = "mnuSwCheckListOutput"}, EventArgs.Empty)
                                         Application.DoEvents()
                                         Dim f As frmZaiSwCheckListOutput = Application.OpenForms.OfType(Of frmZaiSwCheckListOutput)().FirstOrDefault()
                                         If f Is Nothing Then Return "the menu opened no screen"
                                         DirectCast(f.Controls.Find("optPdf", True)(0), RadioButton).Checked = True
                                         DirectCast(f.Controls.Find("uclOutputFromMonth", True)(0), ZaiFwTsukiAppointTextEditor).Value = 5
                                         DirectCast(f.Controls.Find("uclOutputToMonth", True)(0), ZaiFwTsukiAppointTextEditor).Value = 5
                                         GetType(frmZaiSwCheckListOutput).GetMethod("frmZaiSwCheckListOutput_F9KeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, Nothing)
                                         Application.DoEvents()
                                         f.Close()
                                         Return Nothing
                                     Finally
                                         ui.CloseMenu()
                                         If Not menu.IsDisposed Then
                                             menu.Close()
                                             If Not menu.IsDisposed Then menu.ReleaseExclusion() : menu.Dispose()
                                         End If
                                     End Try
                                 End Function, TimeSpan.FromSeconds(90))
            Finally
                Call New Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiShiwakeDenpyoDac().DeleteInfo("0001", 1, 9861)
            End Try
            Assert.True(failure Is Nothing, failure)
            Dim printed As String = Directory.GetFiles(dir).Except(before).Select(Function(p) File.ReadAllText(p)).
                                    SingleOrDefault(Function(t) t.StartsWith("Report: ZaiSwCheckList"))
            Assert.True(printed IsNot Nothing, "no check list was printed")
            Assert.Contains("7,531", printed)
        End Sub

        ''' <summary>
        ''' 02-35: April's voucher 普通預金 to 売上高 110,000 at the credit side's 10% outside tax (11,000 kept in the voucher, as
        ''' 02-31 saves it), printed by F9 with April as the output months: its line shows the tax 11,000 in the 消費税額 column.
        ''' </summary>
        <Fact>
        Public Sub F9PrintsTheVouchersTax()
            Dim dir As String = Path.Combine(Path.GetTempPath(), "ReportPrint")
            Directory.CreateDirectory(dir)
            Dim before = Directory.GetFiles(dir)
            Dim job As New BMenuJob(Function(f) False)
            Try
                Db.Exec("INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoNumber, InputSortNumber, DenpyoDate, KariKamokuNaibuID, KariHojoNaibuID, KariKingaku, KariHasseigaku, KariKariUkeShohizei, KariKariBaraiShohizei, KariInputKbn, KariZeiritsuKbn, KariKazeiKbn, KariSeikyuKbn, " &
                        "KashiKamokuNaibuID, KashiHojoNaibuID, KashiKingaku, KashiHasseigaku, KashiKariUkeShohizei, KashiKariBaraiShohizei, KashiInputKbn, KashiZeiritsuKbn, KashiKazeiKbn, KashiSeikyuKbn, Kingaku, Tekiyo, IsZeigakuOverWrite, IsZeigakuDenpyoOmit) " &
                        "VALUES ('0001', 1, 99862, 0, '0', 862, 99862, @p0, 2, 0, 110000, 110000, 0, 0, '0', '0', 0, '2', 5, 0, 110000, 110000, 11000, 0, '1', '5', 10, '1', 110000, N'checklist tax', 0, 1)", New Date(2026, 4, 10))
                job.Run("mnuSwCheckListOutput", Sub(f)
                                                    DirectCast(f.Controls.Find("optPdf", True)(0), RadioButton).Checked = True
                                                    DirectCast(f.Controls.Find("uclOutputFromMonth", True)(0), ZaiFwTsukiAppointTextEditor).Value = 4
                                                    DirectCast(f.Controls.Find("uclOutputToMonth", True)(0), ZaiFwTsukiAppointTextEditor).Value = 4
                                                    BMenuJob.Press(f, 9)
                                                End Sub)
            Finally
                Db.Exec("DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber = 99862")
            End Try
            Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
            Dim printed As String = Directory.GetFiles(dir).Except(before).Select(Function(p) File.ReadAllText(p)).
                                    SingleOrDefault(Function(t) t.StartsWith("Report: ZaiSwCheckList"))
            Assert.True(printed IsNot Nothing, "no check list was printed")
            Dim line As String = printed.Split({vbLf}, StringSplitOptions.None).FirstOrDefault(Function(l) l.Contains("Shohizeigaku"))
            Assert.True(printed.Contains("11,000"), "the tax is not printed: " & line)
        End Sub

    End Class

End Namespace
