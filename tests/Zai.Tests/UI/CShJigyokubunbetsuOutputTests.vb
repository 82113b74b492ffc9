Imports System.IO
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Sh.UI

''' <summary>
''' The statement by kind of business (072 frmZaiShJigyokubunbetsuOutput, menu mnuShJigyokubunbetsuOutput): F9 over
''' May to May prints, through the report stand-in, the month's taxable sale (account 511 売上高, tax category 10 at 10%,
''' 12,345 with its tax kept apart) on the sales account's line. The menu offers the job to a taxable client that
''' classifies its business (089 frmZaiFwMenu.4.vb:536-543): the test switches the client's JigyobunruiKbn on, as the
''' user does in the basic settings, and back at the end. The voucher (key 9931) is the test's own and removed too.
''' </summary>
<Collection("Database")>
Public Class CShJigyokubunbetsuOutputTests

    <Fact>
    Public Sub F9PrintsTheMonthsTaxableSaleOnItsAccountsLine()
        Dim ds As New ZaiShiwakeDenpyoData()
        Dim row = ds.M_ZaiShiwakeDenpyo.NewM_ZaiShiwakeDenpyoRow()
        row.JimushoID = "0001" : row.NaibuID = 1 : row.SerialNumber = 9931 : row.DeleteKbn = False : row.KessanKbn = "0"
        row.DenpyoDate = New Date(2026, 5, 21) : row.KariKamokuNaibuID = 1 : row.KashiKamokuNaibuID = 5
        row.KariKazeiKbn = 0 : row.KashiKazeiKbn = 10 : row.KariZeiritsuKbn = "0" : row.KashiZeiritsuKbn = "5"
        row.KariInputKbn = "0" : row.KashiInputKbn = "1" : row.Kingaku = 12345 : row.KariHasseigaku = 12345 : row.KashiHasseigaku = 12345 : row.Tekiyo = "sh jigyo" : row.InputSortNumber = 9931
        ds.M_ZaiShiwakeDenpyo.AddM_ZaiShiwakeDenpyoRow(row)
        Dim dir As String = Path.Combine(Path.GetTempPath(), "ReportPrint")
        Directory.CreateDirectory(dir)
        Dim before = Directory.GetFiles(dir)
        ' Vouchers in error in the month (none of the test's own) bring the error list first: the user goes on with OK.
        Dim job As New BMenuJob(Function(f)
                                    If TypeOf f IsNot frmZaiShShohizeiErrorList Then Return False
                                    DirectCast(f.Controls.Find("btnOK", True).Single(), Button).PerformClick()
                                    Return True
                                End Function)
        Dim businessKinds As Object()() = {New Object() {"M_CmmKomonsakiInfo", "JigyobunruiKbn", True}}
        Dim classified As Object() = ClientSettings.Switch(businessKinds)
        Try
            Call New ZaiShiwakeDenpyoDac().InsertInfo(ds, UserID:="zai01")
            job.Run("mnuShJigyokubunbetsuOutput", Sub(screen)
                                                      DirectCast(screen.Controls.Find("uclFromOutputMonth", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 5
                                                      DirectCast(screen.Controls.Find("uclToOutputMonth", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 5
                                                      BMenuJob.Press(screen, 9)
                                                  End Sub)
        Finally
            Call New ZaiShiwakeDenpyoDac().DeleteInfo("0001", 1, 9931)
            ClientSettings.Restore(businessKinds, classified)
        End Try
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
        ' Another test process on this machine may print the same statement into the shared folder meanwhile.
        Dim printed As String() = Directory.GetFiles(dir, "ZaiShJigyokubunbetsuOutputEdit-*.txt").Except(before).ToArray()
        Assert.True(printed.Length > 0, "nothing was printed; messages: " & String.Join(" | ", job.Messages))
        ' The sales account's line runs from its name to the line's end mark (KasenKbn).
        Assert.Contains(printed, Function(p) File.ReadAllLines(p).SkipWhile(Function(l) Not l.EndsWith("KamokuName: 売上高")).
                                             TakeWhile(Function(l) Not l.Contains("KasenKbn")).Any(Function(l) l.EndsWith("ZeinukiKingaku1: 12,345")))
    End Sub

End Class
