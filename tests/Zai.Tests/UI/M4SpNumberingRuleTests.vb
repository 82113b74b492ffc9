Imports System.Threading
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI

''' <summary>
''' Input rule of the journal renumbering job (019 frmZaiSpNumbering, mnuSpNumbering): F10 checks the
''' month range before it asks to start, and a to-month before the from-month is refused on the to-month
''' (Zai_Err_JiOver), with the from-month left valid. Opened through FormController from the started menu
''' on the shared UI thread (its message boxes are closed there); months of the seeded year, April to
''' March, all open for entry.
''' </summary>
<Collection("Database")>
Public Class M4SpNumberingRuleTests

    <Fact>
    Public Sub NumberingRefusesAToMonthBeforeTheFromMonth()
        Dim fromError As Boolean = True
        Dim toError As Boolean = False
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
                             FormController.Instance.Open("frmZaiSpNumbering", menu, Nothing)
                             Application.DoEvents()
                             opened = Application.OpenForms.Cast(Of Form)().First(Function(f) Not before.Contains(f) AndAlso f.Name = "frmZaiSpNumbering")
                             Dim fromMonth = DirectCast(opened.Controls.Find("uclFromMonth", True).Single(), ZaiFwTsukiAppointTextEditor)
                             Dim toMonth = DirectCast(opened.Controls.Find("uclToMonth", True).Single(), ZaiFwTsukiAppointTextEditor)
                             fromMonth.DBValue = 8
                             toMonth.DBValue = 5
                             Application.DoEvents()
                             DirectCast(opened.Controls.Find("uclBaseFunction", True).Single(), JalnorexFunctionControl).PerformFunctionKey(10, False)
                             Application.DoEvents()
                             fromError = fromMonth.IsError
                             toError = toMonth.IsError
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
        Assert.True(toError, "the to-month is not marked in error")
        Assert.False(fromError, "the from-month is marked in error")
    End Sub

End Class
