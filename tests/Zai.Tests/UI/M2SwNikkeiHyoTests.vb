Imports System.Reflection
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.UI

Namespace UI

    ''' <summary>
    ''' The daily account summary screen (mnuSwNikkeiHyo, frmZaiSwNikkeiHyo): with the day typed in and
    ''' the recount pressed, each account's line takes that day's vouchers; a voucher written for the day
    ''' adds its amount to the debit of its debit account and the credit of its credit account.
    ''' </summary>
    <Collection("Database")>
    Public Class M2SwNikkeiHyoTests
        Private ReadOnly ui As MenuJobTests.MenuThread = UiThread.Common

        <Fact>
        Public Sub TheRecountTakesTheDaysVoucher()
            Dim before As Decimal() = Recount()
            Dim ds As New ZaiShiwakeDenpyoData()
            Dim row = ds.M_ZaiShiwakeDenpyo.NewM_ZaiShiwakeDenpyoRow()
            row.JimushoID = "0001" : row.NaibuID = 1 : row.SerialNumber = 9841 : row.DeleteKbn = False : row.KessanKbn = "0"
            row.DenpyoDate = New Date(2026, 5, 27) : row.KariKamokuNaibuID = 2 : row.KashiKamokuNaibuID = 1
            row.KariKazeiKbn = 0 : row.KashiKazeiKbn = 0 : row.KariZeiritsuKbn = "0" : row.KashiZeiritsuKbn = "0"
            row.KariInputKbn = "0" : row.KashiInputKbn = "0" : row.Kingaku = 6543 : row.KariHasseigaku = 6543 : row.KashiHasseigaku = 6543 : row.Tekiyo = "nikkei"
            ds.M_ZaiShiwakeDenpyo.AddM_ZaiShiwakeDenpyoRow(row)
            Dim after As Decimal()
            Try
                Call New Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiShiwakeDenpyoDac().InsertInfo(ds, UserID:="zai01")
                after = Recount()
            Finally
                Call New Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiShiwakeDenpyoDac().DeleteInfo("0001", 1, 9841)
            End Try
            Assert.Equal(before(0) + 6543D, after(0))
            Assert.Equal(before(1) + 6543D, after(1))
        End Sub

        ''' <summary>Opens the screen, types 27 May and presses the recount; the debit of 131 and the credit of 111.</summary>
        Private Function Recount() As Decimal()
            Dim result As Decimal() = Nothing
            Dim failure As String = ui.Run(Function()
                                               Dim menu As frmZaiFwMenu = Program.CreateMenu()
                                               Dim f As New frmZaiSwNikkeiHyo()
                                               Try
                                                   f.UserContext = menu.UserContext
                                                   f.Show()
                                                   Application.DoEvents()
                                                   f.Controls.Find("txtTsuki", True).Single().Text = "5"
                                                   f.Controls.Find("txtDay", True).Single().Text = "27"
                                                   CType(f.Controls.Find("btnReCalc", True).Single(), Button).PerformClick()
                                                   Application.DoEvents()
                                                   Dim data = CType(GetType(frmZaiSwNikkeiHyo).GetField("nikkeiHyoData", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), ZaiSwNikkeiHyoData)
                                                   Dim lines = data.NikkeihyoOutputMeisaiData.C_ZaiNikkeihyoOutputMeisai.Rows.Cast(Of CZaiNikkeihyoOutputMeisaiData.C_ZaiNikkeihyoOutputMeisaiRow)()
                                                   result = {lines.Single(Function(l) l.KamokuCode = "131").KariKingaku,
                                                             lines.Single(Function(l) l.KamokuCode = "111").KashiKingaku}
                                                   Return Nothing
                                               Finally
                                                   f.Close()
                                                   f.Dispose()
                                                   menu.Close()
                                                   menu.Dispose()
                                               End Try
                                           End Function, TimeSpan.FromSeconds(90))
            Assert.True(failure Is Nothing, failure)
            Return result
        End Function

    End Class

End Namespace
