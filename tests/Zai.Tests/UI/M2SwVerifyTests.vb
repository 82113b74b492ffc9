Imports System.Reflection
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Sw.UI

Namespace UI

    ''' <summary>
    ''' The journal verify screen (mnuSwVerify, frmZaiSwVerify, in the build since this session): the billing-kbn code
    ''' typed on a side must be the code of one of the billing kbns valid on the voucher's date (IsCheckSeikyuKbn, the
    ''' check F10 and the field's exit run); an unknown code is refused, a listed one passes. The screen is opened by its
    ''' menu button (built with the menu's user context, which its InitializeComponent already reads; its message boxes are answered).
    ''' </summary>
    <Collection("Database")>
    Public Class M2SwVerifyTests

        <Fact>
        Public Sub TheTypedBillingCodeMustBeAKbnOfTheDate()
            Dim unknownRefused As Boolean = False
            Dim listedPasses As Boolean = False
            Dim listed As String = Nothing
            Dim failure As String = Nothing
            Dim job As New BMenuJob(Function(f) False)
            job.Run("mnuSwVerify", Sub(f)
                                       Dim context As Jalnorex.Ixvorio.Framework.Data.UserContextData = DirectCast(f, frmZaiSwVerify).UserContext
                                       Dim check As MethodInfo = GetType(frmZaiSwVerify).GetMethod("IsCheckSeikyuKbn", BindingFlags.NonPublic Or BindingFlags.Instance)
                                       Dim kbns = New Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway.ZaiFwSeikyuKbnLogicGW().GetSeikyuKbn(context, ZaiFwUIUtil.GetZeiritsuValidDate(context, ZaiFwConst.KiKbn.TouKi), False, False)
                                       If kbns Is Nothing OrElse kbns.Count = 0 Then failure = "no billing kbn in the seed for the date" : Return
                                       listed = kbns(0).Code.ToString()
                                       unknownRefused = CBool(check.Invoke(f, New Object() {"98765", True}))
                                       listedPasses = Not CBool(check.Invoke(f, New Object() {listed, True}))
                                   End Sub)
            Assert.Null(failure)
            Assert.Empty(job.Errors)
            Assert.True(unknownRefused, "an unknown code passed")
            Assert.True(listedPasses, "the listed code " & listed & " was refused")
        End Sub

        ''' <summary>
        ''' Choosing the month to verify loads that month's vouchers into the screen (SelectVerifyTsuki): a voucher
        ''' written in May 2026 (the seeded fiscal year's 2nd month) is among the vouchers shown and counted.
        ''' </summary>
        <Fact>
        Public Sub ChoosingTheMonthLoadsItsVouchers()
            Dim ds As New ZaiShiwakeDenpyoData()
            Dim row = ds.M_ZaiShiwakeDenpyo.NewM_ZaiShiwakeDenpyoRow()
            row.JimushoID = "0001" : row.NaibuID = 1 : row.SerialNumber = 9831 : row.DeleteKbn = False : row.KessanKbn = "0"
            row.DenpyoDate = New Date(2026, 5, 12) : row.KariKamokuNaibuID = 7 : row.KashiKamokuNaibuID = 1
            row.KariKazeiKbn = 0 : row.KashiKazeiKbn = 0 : row.KariZeiritsuKbn = "0" : row.KashiZeiritsuKbn = "0"
            row.KariInputKbn = "0" : row.KashiInputKbn = "0" : row.Kingaku = 5432 : row.Tekiyo = "verify"
            ds.M_ZaiShiwakeDenpyo.AddM_ZaiShiwakeDenpyoRow(row)
            Call New Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiShiwakeDenpyoDac().InsertInfo(ds, UserID:="zai01")

            Dim shown As Decimal() = Nothing
            Dim count As String = Nothing
            Dim job As New BMenuJob(Function(f) False)
            Try
                job.Run("mnuSwVerify", Sub(f)
                                           CType(f.Controls.Find("uclVerifyTsuki", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 5
                                           GetType(frmZaiSwVerify).GetMethod("SelectVerifyTsuki", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, Nothing)
                                           Dim rows = CType(GetType(frmZaiSwVerify).GetField("rowShiwakeDenpyo", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow())
                                           shown = rows.Select(Function(r) r.Kingaku).ToArray()
                                           count = f.Controls.Find("lblDenpyoMaisu", True).Single().Text
                                       End Sub)
            Finally
                Call New Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiShiwakeDenpyoDac().DeleteInfo("0001", 1, 9831)
            End Try
            Assert.Empty(job.Errors)
            Assert.Contains(5432D, shown)
            Assert.Equal(shown.Length.ToString(), count)
        End Sub

    End Class

End Namespace
