' Checks that the fintech setting screen saves its radio-button choices when it closes. The test
' reads the stored values through the gateway, opens the screen on the shared UI thread to select
' the opposite option of each pair, then reads the values back. In Finally, the screen is used
' again to put back the original values.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway

''' <summary>
''' The bank/receipt link settings (003 frmZaiMsFintechSetting, menu mnuMsFintechSetting): the options
''' chosen on the screen are saved when it closes (option 1 of a pair as True), and shown again the
''' next time it opens.
''' </summary>
<Collection("Database")>
Public Class M3MsFintechSettingTests

    Private ReadOnly ui As MenuJobTests.MenuThread = UiThread.Common

    ''' <summary>Opens the screen from a started menu, checks the named options, closes it (which saves).</summary>
    Private Sub CheckAndClose(ByVal options As String())
        Dim failure As String = ui.Run(Function()
                                           Dim menu As frmZaiFwMenu = Program.CreateMenu()
                                           menu.Show()
                                           Application.DoEvents()
                                           Try
                                               Dim before As Form() = Application.OpenForms.Cast(Of Form)().ToArray()
                                               FormController.Instance.Open("frmZaiMsFintechSetting", menu, Nothing)
                                               Application.DoEvents()
                                               ' Single throws when the screen did not open or more
                                               ' than one new form has that name, and the exception
                                               ' becomes ui.Run's failure.
                                               Dim frm As Form = Application.OpenForms.Cast(Of Form)().Single(Function(f) Not before.Contains(f) AndAlso f.Name = "frmZaiMsFintechSetting")
                                               For Each name As String In options
                                                   ' Checking one radio button unchecks the other
                                                   ' button of its pair in the same container, so only
                                                   ' the named options need setting.
                                                   DirectCast(frm.Controls.Find(name, True)(0), RadioButton).Checked = True
                                               Next
                                               frm.Close()
                                               Application.DoEvents()
                                           Finally
                                               menu.Close()
                                               Application.DoEvents()
                                           End Try
                                           Return Nothing
                                       End Function, TimeSpan.FromSeconds(90))
        Assert.True(failure Is Nothing, failure)
    End Sub

    <Fact>
    Public Sub ClosingSavesTheChosenOptions()
        Dim context = Program.CreateMenu().UserContext
        Dim gw As New ZaiMsFintechSettingBusinessLogicGW()
        ' Row 0 is read before anything changes so the original values can be inverted and
        ' restored.
        Dim seeded = gw.GetData(context).M_ZaiFintechInfo(0)
        Dim creditDate As Boolean = seeded.CreditDateKbn
        Dim numbering As Boolean = seeded.SuitochoDenpyoNumbering
        Try
            ' Selects the option opposite each current value. Option 1 saves True, so if
            ' CreditDateKbn is True the test picks optCreditDateKbn0 and expects False.
            CheckAndClose({If(creditDate, "optCreditDateKbn0", "optCreditDateKbn1"), If(numbering, "optSuitochoDenpyoNumbering0", "optSuitochoDenpyoNumbering1")})

            Dim saved = gw.GetData(context).M_ZaiFintechInfo(0)
            Assert.Equal(Not creditDate, saved.CreditDateKbn)
            Assert.Equal(Not numbering, saved.SuitochoDenpyoNumbering)
        Finally
            ' Picks the option that matches each original value, so the seeded state is back for
            ' other tests.
            CheckAndClose({If(creditDate, "optCreditDateKbn1", "optCreditDateKbn0"), If(numbering, "optSuitochoDenpyoNumbering1", "optSuitochoDenpyoNumbering0")})
        End Try
    End Sub

End Class
