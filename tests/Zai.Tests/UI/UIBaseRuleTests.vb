Imports System.Threading
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI

''' <summary>
''' Input rules of the UI base screens that jobs rest on: the period dialog of the month selector
''' (frmZaiFwGetsujiSelectorKikanShitei, opened from every output screen's month selector) checks both
''' months before it hands a range back (in the order of the seeded fiscal year, April to March: May is
''' its 2nd month, August its 5th), and Esc cancels it.
''' Each case runs on the menu's STA thread (MenuJobTests.MenuThread, which closes message boxes) with the
''' seeded user context, as the menu gives it.
''' </summary>
<Collection("Database")>
Public Class UIBaseRuleTests
    Private ReadOnly ui As MenuJobTests.MenuThread = UiThread.Common

    <Fact>
    Public Sub PeriodDialogRefusesAnEmptyPeriod()
        Dim r As DialogRun = Execute(Sub(f) Press(f, "btnOK"))
        Assert.NotEqual(DialogResult.OK, r.Result)
        Assert.True(r.StaysOpen)
    End Sub

    <Fact>
    Public Sub PeriodDialogRefusesAnEndBeforeTheStart()
        Dim r As DialogRun = Execute(Sub(f)
                                             Editor(f, "uclFromKikan").DBValue = 8
                                             Editor(f, "uclToKikan").DBValue = 5
                                             Press(f, "btnOK")
                                         End Sub)
        Assert.NotEqual(DialogResult.OK, r.Result)
        Assert.True(r.StaysOpen)
    End Sub

    <Fact>
    Public Sub PeriodDialogHandsBackTheMonthsOfTheCurrentTerm()
        Dim r As DialogRun = Execute(Sub(f)
                                             Editor(f, "uclFromKikan").DBValue = 5
                                             Editor(f, "uclToKikan").DBValue = 8
                                             Press(f, "btnOK")
                                         End Sub)
        Assert.Equal(DialogResult.OK, r.Result)
        Assert.Equal(ZaiFwConst.KiKbn.TOUKI, r.Form.KiKbn)
        Assert.True(r.Form.FromTsukisu > 0 AndAlso r.Form.FromTsukisu < r.Form.ToTsukisu, r.Form.FromTsukisu & "-" & r.Form.ToTsukisu)
        Assert.False(r.Form.isKessanShiwake)
    End Sub

    <Fact>
    Public Sub PeriodDialogClosesWithCancelOnEscape()
        Dim r As DialogRun = Execute(Sub(f)
                                             Dim onKeyDown = GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                             onKeyDown.Invoke(f, New Object() {New KeyEventArgs(Keys.Escape)})
                                         End Sub)
        Assert.Equal(DialogResult.Cancel, r.Result)
    End Sub

    ''' <summary>
    ''' A progress window shown while another of the same screen is open (a screen's Load under UseProgress
    ''' showing its own) takes that one's place: once the screen closes its progress, none stays on screen.
    ''' </summary>
    <Fact>
    Public Sub ASecondProgressWindowLeavesNoneBehindWhenClosed()
        Dim left As Integer = -1
        Dim failure As String = ui.Run(Function()
                                           Dim menu As frmZaiFwMenu = Program.CreateMenu()
                                           Dim host As New frmZaiFwFormBase() With {.UserContext = menu.UserContext}
                                           Try
                                               host.Show()
                                               Application.DoEvents()
                                               Dim before As Integer = Application.OpenForms.OfType(Of JalnorexProgressDialog)().Count(Function(f) f.Visible)
                                               host.ShowProgress("ロード", "起動中です…")
                                               host.ShowProgress()
                                               host.CloseProgress()
                                               Application.DoEvents()
                                               left = Application.OpenForms.OfType(Of JalnorexProgressDialog)().Count(Function(f) f.Visible) - before
                                           Finally
                                               host.Dispose()
                                               menu.Dispose()
                                               Application.DoEvents()
                                           End Try
                                           Return Nothing
                                       End Function, TimeSpan.FromSeconds(90))
        Assert.True(failure Is Nothing, failure)
        Assert.Equal(0, left)
    End Sub

    Private Shared Function Editor(f As Form, name As String) As Object
        Return f.Controls.Find(name, True).Single()
    End Function

    Private Shared Sub Press(f As Form, name As String)
        CType(f.Controls.Find(name, True).Single(), Button).PerformClick()
    End Sub

    ''' <summary>Shows the period dialog with the seeded user context on the menu's thread, runs the steps, and notes what came of it.</summary>
    Private Function Execute(steps As Action(Of frmZaiFwGetsujiSelectorKikanShitei)) As DialogRun
        Dim run As New DialogRun()
        Dim errors As New List(Of String)()
        Dim failure As String = ui.Run(Function()
                                           Dim onError As ThreadExceptionEventHandler = Sub(s, e) errors.Add(e.Exception.ToString())
                                           AddHandler Application.ThreadException, onError
                                           Dim menu As frmZaiFwMenu = Program.CreateMenu()
                                           Try
                                               run.Form = New frmZaiFwGetsujiSelectorKikanShitei()
                                               run.Form.UserContext = menu.UserContext
                                               run.Form.Show()
                                               Application.DoEvents()
                                               steps(run.Form)
                                               Application.DoEvents()
                                               run.Result = run.Form.DialogResult
                                               run.StaysOpen = Not run.Form.IsDisposed AndAlso run.Form.Visible
                                           Finally
                                               If run.Form IsNot Nothing AndAlso Not run.Form.IsDisposed Then run.Form.Dispose()
                                               menu.Dispose()
                                               Application.DoEvents()
                                               RemoveHandler Application.ThreadException, onError
                                           End Try
                                           Return If(errors.Count = 0, Nothing, errors(0))
                                       End Function, TimeSpan.FromSeconds(90))
        Assert.True(failure Is Nothing, failure)
        Return run
    End Function

    Private Class DialogRun
        Public Property Form As frmZaiFwGetsujiSelectorKikanShitei
        Public Property Result As DialogResult
        Public Property StaysOpen As Boolean
    End Class

End Class
