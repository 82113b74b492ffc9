' Opens the department profit-and-loss output screen from a new menu on the shared UI thread. It
' fills in valid output months and a to-code with an empty from-code, presses F9 through the
' function-key control, and records which inputs are flagged IsError. The four flags are joined
' into one string, so a single Equal shows every mark at once. Exceptions reaching
' Application.ThreadException are collected and must be none. The form and the menu are closed in
' Finally and the handler is removed, so the shared thread stays usable for later tests.
Imports System.Threading
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI

''' <summary>
''' Input rule of the department profit-and-loss output (060 frmZaiBmSonnekiOutput, mnuBmSonnekiOutput): with
''' the arbitrary-aggregation department range chosen, F9 refuses a range that has a to-code but no
''' from-code, on the from-code (Zai_Err_BumonCode), after the output months have passed. Opened through
''' FormController from the started menu on the shared UI thread (its message boxes are closed there).
''' </summary>
<Collection("Database")>
Public Class M4BmSonnekiRuleTests

    <Fact>
    Public Sub OutputRefusesADepartmentRangeWithoutItsStart()
        Dim marks As String = Nothing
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
                             FormController.Instance.Open("frmZaiBmSonnekiOutput", menu, Nothing)
                             Application.DoEvents()
                             opened = Application.OpenForms.Cast(Of Form)().First(Function(f) Not before.Contains(f) AndAlso f.Name = "frmZaiBmSonnekiOutput")
                             Dim fromMonth = DirectCast(Find(opened, "uclFromOutputMonth"), ZaiFwTsukiAppointTextEditor)
                             Dim toMonth = DirectCast(Find(opened, "uclToOutputMonth"), ZaiFwTsukiAppointTextEditor)
                             ' Months 4 to 5 form a valid range, so the month checks pass and any
                             ' refusal must come from the department range.
                             fromMonth.DBValue = 4
                             toMonth.DBValue = 5
                             DirectCast(Find(opened, "optBumonHanniSelect0"), RadioButton).Checked = True
                             Dim fromCode = DirectCast(Find(opened, "uclFromNinniShukeiCode"), ZaiFwBumonIDTextEditor)
                             Dim toCode = DirectCast(Find(opened, "uclToNinniShukeiCode"), ZaiFwBumonIDTextEditor)
                             fromCode.Text = ""
                             ' An empty from-code with to-code 999 is the case the rule refuses.
                             toCode.Text = "999"
                             Application.DoEvents()
                             ' PerformFunctionKey(9, False) presses F9 through the screen's own
                             ' function-key control.
                             DirectCast(Find(opened, "uclFunction"), JalnorexFunctionControl).PerformFunctionKey(9, False)
                             Application.DoEvents()
                             marks = String.Format("fromMonth={0} toMonth={1} fromCode={2} toCode={3}", fromMonth.IsError, toMonth.IsError, fromCode.IsError, toCode.IsError)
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
        ' Only fromCode may be marked: the error must fall on the missing start, not on to-code
        ' 999.
        Assert.Equal("fromMonth=False toMonth=False fromCode=True toCode=False", marks)
    End Sub

    ''' <summary>
    ''' Single makes a missing or duplicated control name fail at once.
    ''' </summary>
    Private Shared Function Find(f As Form, name As String) As Control
        Return f.Controls.Find(name, True).Single()
    End Function

End Class
