Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Sh.UI.ServiceGateway

''' <summary>
''' The consumption-tax review input (072 frmZaiShKentoInput, menus mnuShKentouInput and
''' mnuJizenShKentouInput): the current period's number, dates and taxable sales typed in are saved
''' as the client's business results of that period when the screen closes.
''' </summary>
<Collection("Database")>
Public Class CShKentoInputTests

    Private ReadOnly ui As MenuJobTests.MenuThread = UiThread.Common

    <Fact>
    Public Sub ClosingSavesTheCurrentPeriodsFigures()
        Dim context = Program.CreateMenu().UserContext
        Try
            Dim failure As String = ui.Run(Function()
                                               Dim menu As frmZaiFwMenu = Program.CreateMenu()
                                               menu.Show()
                                               Application.DoEvents()
                                               Try
                                                   menu.ButtonClick(New ZaiFwMenuButton() With {.MenuID = "mnuShKentouInput"}, EventArgs.Empty)
                                                   Application.DoEvents()
                                                   Dim frm As Form = Application.OpenForms.Cast(Of Form)().SingleOrDefault(Function(f) f.Name = "frmZaiShKentoInput" AndAlso f.Visible)
                                                   If frm Is Nothing Then Return "the menu opened no screen"
                                                   DirectCast(frm.Controls.Find("txtKi3", True)(0), JalnorexNumericEditor).Value = 7
                                                   DirectCast(frm.Controls.Find("txtJi3", True)(0), JalnorexDateTimeEditor2).Value = #4/1/2026#
                                                   DirectCast(frm.Controls.Find("txtItaru3", True)(0), JalnorexDateTimeEditor2).Value = #3/31/2027#
                                                   DirectCast(frm.Controls.Find("txtKazeiUriage3", True)(0), JalnorexNumericEditor).Value = 4321000
                                                   frm.Close()
                                                   Application.DoEvents()
                                                   If Not frm.IsDisposed Then Return "the screen did not close"
                                               Finally
                                                   ui.CloseMenu()
                                                   menu.Close()
                                                   If Not menu.IsDisposed Then menu.ReleaseExclusion() : menu.Dispose()
                                                   Application.DoEvents()
                                               End Try
                                               Return Nothing
                                           End Function, TimeSpan.FromSeconds(90))
            Assert.True(failure Is Nothing, failure)

            Dim saved = New ZaiShKentouInputBusinessLogicGW().GetKomonsakiEigyoSeisekiData(context).M_CmmKomonsakiEigyoSeiseki.Single(Function(r) r.Kisu = 7)
            Assert.Equal(#4/1/2026#, saved.KishuHiduke)
            Assert.Equal(#3/31/2027#, saved.KimatsuHiduke)
            Assert.Equal(4321000D, saved.KazeiUriage)
        Finally
            Call New CmmKomonsakiEigyoSeisekiDac().DeleteInfo(context.JimushoID, context.Komonsaki.NaibuID, 7)
        End Try
    End Sub

End Class
