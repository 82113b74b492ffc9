Imports Jalnorex.Ixvorio.Zai
Imports Jalnorex.Ixvorio.Zai.Fw.UI

''' <summary>
''' The program's own start path signs in, builds the user context for the seeded office and
''' client, and brings up the main menu with its pages.
''' </summary>
<Collection("Database")>
Public Class StartTests

    <Fact>
    Public Sub StartShowsMainMenuWithItsPages()
        UiThread.Run(Sub()
                         Dim messages As New List(Of String)()
                         ' A message box would wait for a click: note its text and close it, so the test fails
                         ' with what the program said instead of hanging.
                         Dim watch As New Timer() With {.Interval = 200}
                         AddHandler watch.Tick, Sub()
                                                    For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                                        If f.Modal Then
                                                            messages.Add(f.Text & ": " & String.Join(" ", f.Controls.Cast(Of Control)().Select(Function(c) c.Text)))
                                                            f.Close()
                                                        End If
                                                    Next
                                                End Sub
                         watch.Start()
                         Dim menu = Program.CreateMenu()
                         Try
                             menu.Show()
                             Application.DoEvents()
                             Assert.Empty(messages)
                             Assert.True(menu.Visible)
                             Dim page = menu.Controls.Find("pnlPage", True).Single().Controls.OfType(Of ZaiFwMenuPageBase)().FirstOrDefault()
                             Assert.NotNull(page)
                             Assert.NotEmpty(menu.MenuData.M_ZaiMenuControl)
                         Finally
                             watch.Stop()
                             menu.Close()
                             ' As MenuJobTests.MenuThread.CloseMenu: a menu that still counts a screen of the client as open
                             ' (an earlier test's) only hides itself and keeps its lock, which a later start would find.
                             If Not menu.IsDisposed Then
                                 menu.ReleaseExclusion()
                                 menu.Dispose()
                             End If
                         End Try
                     End Sub)
    End Sub

    ''' <summary>
    ''' The menu's 終了 ends the program (the menu closes, so Application.Run returns) after a screen that closed itself in
    ''' its Load: 13-33 journal list with its month dialog cancelled.
    ''' </summary>
    <Fact>
    Public Sub TheMenusEndClosesItAfterAScreenCancelledInItsLoad()
        Dim left As String = Nothing
        Dim job As New BMenuJob(Function(f) False)
        job.Run("mnuSwNikkeiHyo", Sub(screen)
                                      screen.Close()
                                      Application.DoEvents()
                                      job.Open("mnuSpShiwakeList")
                                      Dim menu As frmZaiFwMenu = Application.OpenForms.OfType(Of frmZaiFwMenu)().Single()
                                      BMenuJob.Press(menu, 12)
                                      If Not menu.IsDisposed Then left = String.Join(", ", Application.OpenForms.Cast(Of Form)().Select(Function(f) f.Name))
                                  End Sub)
        Assert.True(left Is Nothing, "the menu only hid itself; open forms: " & left)
    End Sub

End Class
