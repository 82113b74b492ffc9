Imports Jalnorex.Ixvorio.Zai.Cf.DataAccess
Imports Jalnorex.Ixvorio.Zai.Cf.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

''' <summary>
''' The cash-flow calculation period (048 frmZaiCfKeisanKikanSettei, menu mnuCfKeisanKikanSettei): for a client
''' using cash flow with no period yet (as seeded), the screen opens on the full year (4 to 13) and F10 makes the
''' cash-flow accounts and saves the period (kind "1", the fiscal year); opened again, the half year chosen and F10,
''' its question naming the new period in words and answered Yes, saves kind "2" (the period's first month to its
''' sixth), after which the menu offers the other cash-flow jobs. The test puts the basic information back and
''' removes the cash-flow data F10 wrote at the end.
''' </summary>
<Collection("Database")>
Public Class CCfKeisanKikanSetteiTests

    Private Shared ReadOnly Kept As String() = {"CFKamokuTaikeiID", "JikkouKbn", "KeisanKikankbn", "ShihankiKbn", "KeisanKikanFrom", "KeisanKikanTo", "KessanTsukiShiteiKbn"}

    <Fact>
    Public Sub F10SavesTheFullYearThenTheChosenHalfYear()
        Dim context = Program.CreateMenu().UserContext
        Dim info = DirectCast(New ZaiBasicInfoDac().SelectInfo(context.JimushoID, context.Komonsaki.NaibuID), ZaiBasicInfoData)
        Dim before As Object() = Kept.Select(Function(c) info.M_ZaiBasicInfo(0)(c)).ToArray()
        Try
            Dim first As New BMenuJob(Function(f) False)
            Dim job As New BMenuJob(Function(f) False)
            Dim offered As New BMenuJob(Function(f) False)
            Dim fullYear As ZaiBasicInfoData.M_ZaiBasicInfoRow = Nothing
            Dim saved As ZaiBasicInfoData.M_ZaiBasicInfoRow = Nothing
            CCfCashFlowOn.Run(Nothing, Sub()
                                           first.Run("mnuCfKeisanKikanSettei", Sub(frm) BMenuJob.Press(frm, 10))
                                           fullYear = New ZaiCfKeisanKikanSetteiLogicGW().GetKeisanKiKan(context).M_ZaiBasicInfo(0)
                                           job.Run("mnuCfKeisanKikanSettei", Sub(frm)
                                                                                 DirectCast(frm.Controls.Find("optKeisanKikankbn1", True)(0), RadioButton).Checked = True
                                                                                 BMenuJob.Press(frm, 10)
                                                                             End Sub)
                                           saved = New ZaiCfKeisanKikanSetteiLogicGW().GetKeisanKiKan(context).M_ZaiBasicInfo(0)
                                           ' With a period saved, a new menu offers the other cash-flow jobs.
                                           offered.Run("mnuCfKamokuInput", Sub(frm)
                                                                           End Sub)
                                       End Sub)
            Assert.True(first.Errors.Count = 0, String.Join(Environment.NewLine, first.Errors) & String.Join(" | ", first.Messages))
            Assert.Equal("1", fullYear.KeisanKikankbn)
            Assert.Equal(context.Komonsaki.FromJigyoNendo, fullYear.KeisanKikanFrom)
            Assert.Equal(context.Komonsaki.ToJigyoNendo, fullYear.KeisanKikanTo)
            Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
            Assert.True(offered.Errors.Count = 0, String.Join(Environment.NewLine, offered.Errors))

            Assert.Equal("2", saved.KeisanKikankbn)
            Assert.Equal(context.Komonsaki.FromJigyoNendo, saved.KeisanKikanFrom)
            Assert.Equal(context.Komonsaki.FromJigyoNendo.AddMonths(6).AddDays(-1), saved.KeisanKikanTo)
            ' Its question names the new period in words, not the parameters' type name.
            Assert.Contains(job.Messages, Function(m) m.Contains("令和 8年 4月 1日") AndAlso m.Contains("半期"))
            Assert.DoesNotContain(job.Messages, Function(m) m.Contains("MessageParameter"))
        Finally
            Call New ZaiCfCfZaimuZandakaDac().DeleteInfoKikbnBetsuCfZaimuZandaka(context.JimushoID, context.Komonsaki.NaibuID, Jalnorex.Ixvorio.Zai.Cf.Data.ZaiCfConst.kikbn.futsuKi)
            Call New ZaiCFKanjoKamokuDac().DeleteInfo(context.JimushoID, context.Komonsaki.NaibuID)
            Call New ZaiCFHojoKamokuDac().DeleteInfo(context.JimushoID, context.Komonsaki.NaibuID)
            info = DirectCast(New ZaiBasicInfoDac().SelectInfo(context.JimushoID, context.Komonsaki.NaibuID), ZaiBasicInfoData)
            For i As Integer = 0 To Kept.Length - 1
                info.M_ZaiBasicInfo(0)(Kept(i)) = before(i)
            Next
            Call New ZaiBasicInfoDac().UpdateInfo(info)
        End Try
    End Sub

End Class
