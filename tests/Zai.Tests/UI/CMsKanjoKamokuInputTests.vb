' Reads the stored flag for showing unused accounts, opens the account input screen from the menu
' on the shared UI thread, checks the radio button for the opposite choice and closes the screen.
' It then asserts that the stored flag flipped. The original flag is written back in any case.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.UI

''' <summary>
''' The account input (003 frmZaiMsKanjoKamokuInput, menu mnuMsKanjoKamokuInput): its close saves the
''' screen through the gateway; the choice to show unused accounts is saved in the basic information.
''' </summary>
<Collection("Database")>
Public Class CMsKanjoKamokuInputTests

    ''' <summary>
    ''' Every screen in the test is created and driven on this shared menu thread, never on the
    ''' test's own thread.
    ''' </summary>
    Private ReadOnly ui As MenuJobTests.MenuThread = UiThread.Common

    Private Shared Function ShowsUnused(ByVal context As Jalnorex.Ixvorio.Framework.Data.UserContextData) As Boolean
        ' Takes the first basic-info row for the context's office and client, so at least one such
        ' row must exist.
        Return DirectCast(New ZaiBasicInfoDac().SelectInfo(context.JimushoID, context.Komonsaki.NaibuID), ZaiBasicInfoData).M_ZaiBasicInfo(0).MishiyoKamokuHyojiKbn
    End Function

    <Fact>
    Public Sub ClosingSavesTheUnusedAccountsChoice()
        Dim context = Program.CreateMenu().UserContext
        ' Captured before the Try so the Finally can write the same value back.
        Dim kept As Boolean = ShowsUnused(context)
        Try
            ' The lambda returns Nothing on success or a message naming the failed step, and that
            ' message is asserted once Run returns.
            Dim failure As String = ui.Run(Function()
                                               Dim menu As frmZaiFwMenu = Program.CreateMenu()
                                               menu.Show()
                                               Application.DoEvents()
                                               Try
                                                   menu.ButtonClick(New ZaiFwMenuButton() With {.MenuID = "mnuMsKanjoKamokuInput"}, EventArgs.Empty)
                                                   Application.DoEvents()
                                                   Dim frm As Form = Application.OpenForms.Cast(Of Form)().SingleOrDefault(Function(f) f.Name = "frmZaiMsKanjoKamokuInput" AndAlso f.Visible)
                                                   If frm Is Nothing Then Return "the menu opened no screen"
                                                   ' The test expects optNotUseKamoku0 to store False
                                                   ' and optNotUseKamoku1 to store True: when kept is
                                                   ' True, button 0 is checked and False is expected
                                                   ' after the close.
                                                   DirectCast(frm.Controls.Find(If(kept, "optNotUseKamoku0", "optNotUseKamoku1"), True)(0), RadioButton).Checked = True
                                                   frm.Close()
                                                   Application.DoEvents()
                                                   If Not frm.IsDisposed Then Return "the screen did not close"
                                               Finally
                                                   ' Runs even after an early Return, so the menu is
                                                   ' closed and, if still undisposed, its lock is
                                                   ' released and it is disposed.
                                                   ui.CloseMenu()
                                                   menu.Close()
                                                   If Not menu.IsDisposed Then menu.ReleaseExclusion() : menu.Dispose()
                                                   Application.DoEvents()
                                               End Try
                                               Return Nothing
                                           End Function, TimeSpan.FromSeconds(90))
            Assert.True(failure Is Nothing, failure)
            Assert.Equal(Not kept, ShowsUnused(context))
        Finally
            ' Re-reads the row before writing, so the update starts from what the close stored.
            Dim info = DirectCast(New ZaiBasicInfoDac().SelectInfo(context.JimushoID, context.Komonsaki.NaibuID), ZaiBasicInfoData)
            info.M_ZaiBasicInfo(0).MishiyoKamokuHyojiKbn = kept
            Call New ZaiBasicInfoDac().UpdateInfo(info)
        End Try
    End Sub

End Class
