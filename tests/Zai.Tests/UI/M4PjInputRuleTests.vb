Imports System.Threading
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Pj.UI.ServiceGateway

''' <summary>
''' Input rule of the project registration job (062 frmZaiPjInput, mnuPjInput): a project whose end date
''' lies before its start date is refused on the end date (Zai_Err_ShuryoDate) when it is confirmed, and
''' nothing is stored. Opened through FormController from the started menu on the shared UI thread (its
''' message boxes are closed there); the entry is cleared again so the screen closes without a save prompt.
''' </summary>
<Collection("Database")>
Public Class M4PjInputRuleTests

    <Fact>
    Public Sub ConfirmRefusesAnEndDateBeforeTheStart()
        Dim endMarked As Boolean = False
        Dim startMarked As Boolean = True
        Dim closed As Boolean = False
        Dim storedCodes As New List(Of String)()
        Dim errors As New List(Of String)()
        UiThread.Run(Sub()
                         Dim onError As ThreadExceptionEventHandler = Sub(s, e) errors.Add(e.Exception.ToString())
                         AddHandler Application.ThreadException, onError
                         Dim menu As frmZaiFwMenu = Program.CreateMenu()
                         Dim opened As Form = Nothing
                         Try
                             menu.Show()
                             Application.DoEvents()
                             Dim before As Form() = Application.OpenForms.Cast(Of Form)().ToArray()
                             FormController.Instance.Open("frmZaiPjInput", menu, Nothing)
                             Application.DoEvents()
                             opened = Application.OpenForms.Cast(Of Form)().First(Function(f) Not before.Contains(f) AndAlso f.Name = "frmZaiPjInput")
                             Dim code = DirectCast(Find(opened, "txtProjectCode"), JalnorexTextEditor)
                             Dim name = DirectCast(Find(opened, "txtProjectName"), JalnorexTextEditor)
                             Dim startDate = DirectCast(Find(opened, "txtDateKaishi"), JalnorexDateTimeEditor2)
                             Dim endDate = DirectCast(Find(opened, "txtDateShuryo"), JalnorexDateTimeEditor2)
                             code.Text = "941"
                             name.Text = "M4工事"
                             startDate.DBValue = New Date(2026, 6, 1)
                             endDate.DBValue = New Date(2026, 5, 1)
                             Application.DoEvents()
                             DirectCast(Find(opened, "btnBaseAffirmation"), Button).PerformClick()
                             Application.DoEvents()
                             endMarked = endDate.IsError
                             startMarked = startDate.IsError
                             For Each r As DataRow In New ZaiPjInputBusinessLogicGW().GetData(menu.UserContext, "0", "0", "", "", "", "").CZaiProjectBumonInfoDs.C_ZaiProjectBumonInfo.Rows
                                 storedCodes.Add(Convert.ToString(r("BumonCode")).Trim())
                             Next
                             endDate.ClearError()
                             code.Text = ""
                             name.Text = ""
                             startDate.DBValue = DBNull.Value
                             endDate.DBValue = DBNull.Value
                             Application.DoEvents()
                             opened.Close()
                             Application.DoEvents()
                             closed = opened.IsDisposed OrElse Not opened.Visible
                         Finally
                             If opened IsNot Nothing AndAlso Not opened.IsDisposed Then opened.Close()
                             Application.DoEvents()
                             If opened IsNot Nothing AndAlso Not opened.IsDisposed Then opened.Dispose()
                             menu.Close()
                             Application.DoEvents()
                             RemoveHandler Application.ThreadException, onError
                         End Try
                     End Sub)
        Assert.Empty(errors)
        Assert.True(endMarked, "the end date is not marked in error")
        Assert.False(startMarked, "the start date is marked in error")
        Assert.DoesNotContain("941", storedCodes)
        Assert.True(closed, "the screen did not close after the entry was cleared")
    End Sub

    Private Shared Function Find(f As Form, name As String) As Control
        Return f.Controls.Find(name, True).Single()
    End Function

End Class
