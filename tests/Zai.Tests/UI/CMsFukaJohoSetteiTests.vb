Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway

''' <summary>
''' The additional information setting (003 frmZaiMsFukaJohoSettei, menu mnuMsFukaJohoSettei): with the
''' account breakdown chosen, closing asks to create the additional information first; answered Yes,
''' the choice is saved in the basic information.
''' </summary>
<Collection("Database")>
Public Class CMsFukaJohoSetteiTests

    <Fact>
    Public Sub ChoosingTheBreakdownAskedYesSavesTheChoice()
        Dim context = Program.CreateMenu().UserContext
        Try
            Dim closed As Boolean = False
            Dim job As New BMenuJob(Function(f) False)
            job.Run("mnuMsFukaJohoSettei", Sub(frm)
                                               DirectCast(frm.Controls.Find("optKamokuUchiwakeInfoKbn1", True)(0), RadioButton).Checked = True
                                               frm.Close()
                                               Application.DoEvents()
                                               closed = frm.IsDisposed
                                           End Sub)
            Assert.Empty(job.Errors)
            Assert.True(closed, "the screen did not close")
            Assert.True(job.Messages.Any(Function(m) m.Contains("付加情報を作成します。")), "the close asked nothing: " & String.Join(" | ", job.Messages))

            Dim saved = New ZaiMsFukaJohoSetteiBusinessLogicGW().GetData(context)
            Assert.True(saved.ZaiBasicInfoData.M_ZaiBasicInfo(0).UchiwakeshoShiyoKbn)
        Finally
            Dim data = New ZaiMsFukaJohoSetteiBusinessLogicGW().GetData(context)
            data.ZaiBasicInfoData.M_ZaiBasicInfo(0).UchiwakeshoShiyoKbn = False
            Call New ZaiMsFukaJohoSetteiBusinessLogicGW().SetData(context, data, True, False)
            Call New ZaiFukaInfoKamokuSetteiDac().DeleteInfo(context.JimushoID, context.Komonsaki.NaibuID)
            Call New ZaiFukaInfoShiyoDac().DeleteInfo(context.JimushoID, context.Komonsaki.NaibuID)
        End Try
    End Sub

End Class
