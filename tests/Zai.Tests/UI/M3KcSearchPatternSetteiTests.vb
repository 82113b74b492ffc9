Imports System.Threading
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Kc.UI

''' <summary>
''' The journal error search pattern screen (017 frmZaiKcShiwakeErrorSearchPatternSettei), opened the
''' way frmZaiKcShiwakeErrorCheckShiji opens it to add a pattern below the last one: with a new
''' ZaiKcShiwakeErrorSearchPatternSetteiHolder for the client; its Load must run without an exception.
''' </summary>
<Collection("Database")>
Public Class M3KcSearchPatternSetteiTests

    Private ReadOnly ui As MenuJobTests.MenuThread = UiThread.Common

    <Fact>
    Public Sub AddingAPatternOpensTheScreen()
        Dim failure As String = ui.Run(Function()
                                           Dim errors As New List(Of String)()
                                           Dim onError As ThreadExceptionEventHandler = Sub(s, e) errors.Add(e.Exception.ToString())
                                           AddHandler Application.ThreadException, onError
                                           Dim messages As New List(Of String)()
                                           Dim menu As frmZaiFwMenu = Program.CreateMenu()
                                           Dim opened As Form = Nothing
                                           Try
                                               menu.Show()
                                               Application.DoEvents()
                                               Dim holder As New ZaiKcShiwakeErrorSearchPatternSetteiHolder(menu.UserContext.JimushoID, menu.UserContext.Komonsaki.NaibuID, 1)
                                               Dim before As Form() = Application.OpenForms.Cast(Of Form)().ToArray()
                                               FormController.Instance.Open("frmZaiKcShiwakeErrorSearchPatternSettei", menu, holder)
                                               Application.DoEvents()
                                               opened = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) Not before.Contains(f) AndAlso f.Name = "frmZaiKcShiwakeErrorSearchPatternSettei")
                                               If errors.Count = 0 AndAlso (opened Is Nothing OrElse opened.IsDisposed) Then Return "the screen did not stay open"
                                           Finally
                                               If opened IsNot Nothing AndAlso Not opened.IsDisposed Then opened.Close()
                                               Application.DoEvents()
                                               If opened IsNot Nothing AndAlso Not opened.IsDisposed Then opened.Dispose()
                                               menu.Close()
                                               Application.DoEvents()
                                               RemoveHandler Application.ThreadException, onError
                                           End Try
                                           Return If(errors.Count = 0, Nothing, errors(0))
                                       End Function, TimeSpan.FromSeconds(90))
        Assert.True(failure Is Nothing, failure)
    End Sub

End Class
