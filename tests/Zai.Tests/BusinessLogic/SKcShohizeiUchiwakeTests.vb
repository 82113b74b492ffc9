' Runs the real menu start-up on the UI thread only to get a user context. It then inserts one
' journal slip straight into the database and asks the service gateway for the breakdown with that
' context. The slip is deleted in a Finally block, so a failing assertion does not leave it
' behind. The same serial number, 9873, keys both the insert and the delete.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports Jalnorex.Ixvorio.Zai.Sh.UI.ServiceGateway

Namespace BusinessLogic

    ''' <summary>
    ''' The consumption-tax breakdown the period dialog of mnuKcShohizeiUchiwakeCheck asks for on OK (017
    ''' frmZaiKcShohizeiErrorCheckKikanSettei.vb:310, 028 GetKeisanUchiwakeHyoReportDataWithShohizeiErrorSerialNumber):
    ''' a May sale of 11,000 whose tax of 1,000 is kept apart (credit 10,000) gives the taxable-sales totals line of
    ''' the month once, at 10,000 without its tax and 1,000 tax, with a tax base of 10,000 and national tax of 780.
    ''' </summary>
    <Collection("Database")>
    Public Class SKcShohizeiUchiwakeTests

        <Fact>
        Public Sub TheMonthsTaxableSaleIsTotalledOnceWithoutItsTax()
            Dim context As UserContextData = Nothing
            ' The menu form is created and disposed on the UI thread. Only its UserContext,
            ' captured through the closure, outlives the Using block.
            UiThread.Run(Sub()
                             Using menu As frmZaiFwMenu = Program.CreateMenu()
                                 context = menu.UserContext
                             End Using
                         End Sub)
            Dim ds As New ZaiShiwakeDenpyoData()
            Dim row = ds.M_ZaiShiwakeDenpyo.NewM_ZaiShiwakeDenpyoRow()
            row.JimushoID = "0001" : row.NaibuID = 1 : row.SerialNumber = 9873 : row.DeleteKbn = False : row.KessanKbn = "0"
            row.DenpyoDate = New Date(2026, 5, 23) : row.KariKamokuNaibuID = 2 : row.KashiKamokuNaibuID = 5
            row.KariKazeiKbn = 0 : row.KashiKazeiKbn = 10 : row.KariZeiritsuKbn = "0" : row.KashiZeiritsuKbn = "5"
            row.KariInputKbn = "0" : row.KashiInputKbn = "1" : row.KariSeikyuKbn = "2" : row.KashiSeikyuKbn = "1"
            ' Debit 11,000 against credit 10,000 plus 1,000 in KashiKariUkeShohizei is the sale
            ' with its tax kept apart; these are the 10,000 and 1,000 the breakdown must report.
            row.Kingaku = 11000 : row.KariHasseigaku = 11000 : row.KashiHasseigaku = 10000 : row.KashiKariUkeShohizei = 1000
            row.Tekiyo = "kc uchiwake bl" : row.InputSortNumber = 9873
            ds.M_ZaiShiwakeDenpyo.AddM_ZaiShiwakeDenpyoRow(row)
            Try
                Call New Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiShiwakeDenpyoDac().InsertInfo(ds, UserID:="zai01")

                Dim result = New ZaiShKeisanOutputCreateLogicGW().GetKeisanUchiwakeHyoReportDataWithShohizeiErrorSerialNumber(context, 1, 5, 5, New Integer() {}, "1", False)

                ' Single() on both the data set list and its totals table fails the test if the
                ' taxable-sales line is missing or appears more than once.
                Dim gokei = result.KeisanOutputGokeiDs(ZaiShConst.ShohizeiUchiwakeID.KazeiHyojun).Single().C_ZaiKeisanOutputGokei.Single()
                Assert.Equal(10000D, gokei.ZeinukiTorihikiKingaku)
                Assert.Equal(1000D, gokei.ZeinukiTorihikiShohizei)
                Assert.Equal(10000D, gokei.ZeinukiZeikomiKingaku)
                Assert.Equal(10000D, gokei.KazeiHyojungakuGokei)
                ' 780 is 7.8% of the 10,000 tax base.
                Assert.Equal(780D, gokei.Shohizeigaku)
            Finally
                ' Deletes by office, client and serial number, so the slip goes away whether the
                ' asserts passed or threw.
                Call New Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiShiwakeDenpyoDac().DeleteInfo("0001", 1, 9873)
            End Try
        End Sub

    End Class

End Namespace
