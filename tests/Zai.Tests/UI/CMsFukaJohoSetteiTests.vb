Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway

''' <summary>
''' The additional information setting (003 frmZaiMsFukaJohoSettei, menu mnuMsFukaJohoSettei): with the
''' account breakdown chosen, closing asks to create the additional information first; answered Yes,
''' the choice is saved in the basic information. (The usage rows it creates come one per breakdown
''' form of M_ZaiKbnNameInfo 84, which the seed doesn't hold.)
''' </summary>
<Collection("Database")>
Public Class CMsFukaJohoSetteiTests

    Private ReadOnly ui As MenuJobTests.MenuThread = UiThread.Common

    <Fact>
    Public Sub ChoosingTheBreakdownAskedYesSavesTheChoice()
        Dim context = Program.CreateMenu().UserContext
        Try
            Dim answer As New CYesToBoxes()
            Dim failure As String = ui.Run(Function()
                                               Dim menu As frmZaiFwMenu = Program.CreateMenu()
                                               menu.Show()
                                               Application.DoEvents()
                                               Try
                                                   menu.ButtonClick(New ZaiFwMenuButton() With {.MenuID = "mnuMsFukaJohoSettei"}, EventArgs.Empty)
                                                   Application.DoEvents()
                                                   Dim frm As Form = Application.OpenForms.Cast(Of Form)().SingleOrDefault(Function(f) f.Name = "frmZaiMsFukaJohoSettei" AndAlso f.Visible)
                                                   If frm Is Nothing Then Return "the menu opened no screen"
                                                   DirectCast(frm.Controls.Find("optKamokuUchiwakeInfoKbn1", True)(0), RadioButton).Checked = True
                                                   Application.AddMessageFilter(answer)
                                                   frm.Close()
                                                   Application.DoEvents()
                                                   If Not frm.IsDisposed Then Return "the screen did not close"
                                               Finally
                                                   Application.RemoveMessageFilter(answer)
                                                   ui.CloseMenu()
                                                   menu.Close()
                                                   If Not menu.IsDisposed Then menu.ReleaseExclusion() : menu.Dispose()
                                                   Application.DoEvents()
                                               End Try
                                               Return Nothing
                                           End Function, TimeSpan.FromSeconds(90))
            Assert.True(failure Is Nothing, failure)
            Assert.True(answer.Asked.Any(), "the close asked nothing")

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
