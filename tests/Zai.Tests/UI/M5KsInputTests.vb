Namespace UI

    ''' <summary>
    ''' The closing-statement input (006 frmZaiKsInput, mnuKsKessanshoInput) takes the client's lock in
    ''' Load; when its settings dialog is cancelled the form closes before any page is shown and must
    ''' still free the lock, so the screen (or another Ks screen) can be opened again.
    ''' </summary>
    <Collection("Database")>
    Public Class M5KsInputTests
        Private ReadOnly ui As MenuJobTests.MenuThread = UiThread.Common

        <Fact>
        Public Sub CancelledSettingsDialogFreesTheClientLock()
            ' The menu thread closes every modal dialog, so the settings dialog is cancelled each time.
            Try
                Assert.Null(ui.Run(Function() ui.Press("mnuKsKessanshoInput"), TimeSpan.FromSeconds(90)))
                Assert.Null(ui.Run(Function() ui.Press("mnuKsKessanshoInput"), TimeSpan.FromSeconds(90)))
            Finally
                ui.Run(AddressOf ui.CloseMenu, TimeSpan.FromSeconds(30))
            End Try
        End Sub

    End Class

End Namespace
