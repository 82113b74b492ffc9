''' <summary>
''' The one UI thread the tests outside the menu test share: Mono's Windows Forms hung or crashed the test
''' host when forms were made on several threads in one process (each test class's own thread, xunit's
''' worker threads). Forms, controls and reports are made only inside Run.
''' </summary>
Friend Module UiThread

    Friend ReadOnly Common As New MenuJobTests.MenuThread()

    ''' <summary>
    ''' At the end of the run xunit unloads the tests' domain, and Mono then aborts its threads and finalizes every object
    ''' left in it: this thread, never ended, was still running its forms then, and a host crashed there after all its
    ''' tests passed ("double free or corruption (out)"). The thread is ended first, as the menu test's own one
    ''' is at the end of its class.
    ''' </summary>
    Sub New()
        AddHandler AppDomain.CurrentDomain.DomainUnload, Sub(sender, e) Common.Dispose()
    End Sub

    ''' <summary>Runs the body on the shared UI thread and fails the test with what went wrong there.</summary>
    Friend Sub Run(ByVal body As Action)
        Dim failure As String = Common.Run(Function()
                                               body()
                                               Return Nothing
                                           End Function, TimeSpan.FromSeconds(120))
        Assert.True(failure Is Nothing, failure)
    End Sub

End Module
