Imports System.Threading
Imports System.Drawing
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

    ''' <summary>
    ''' Opened by its menu button, months 4-4, 101 typed into 開始伝票番号 and a single F10 from the keyboard while that box
    ''' has the focus: the start question comes and, answered Yes, April's two vouchers (numbers 1 and 2) are 101 and 102.
    ''' The month checks before the question take seconds; the progress window F10 shows first has its message on the
    ''' screen meanwhile (it stayed blank, and the screen seemed not to take the first F10).
    ''' </summary>
    <Fact>
    Public Sub OneF10TypedInTheStartNumberAsksAndNumbers()
        Dim ds As New Jalnorex.Ixvorio.Zai.Fw.Data.ZaiShiwakeDenpyoData()
        For n As Integer = 1 To 2
            Dim row = ds.M_ZaiShiwakeDenpyo.NewM_ZaiShiwakeDenpyoRow()
            row.JimushoID = "0001" : row.NaibuID = 1 : row.SerialNumber = 9940 + n : row.DeleteKbn = False : row.KessanKbn = "0" : row.DenpyoNumber = n
            row.DenpyoDate = New Date(2026, 4, n) : row.KariKamokuNaibuID = 1 : row.KashiKamokuNaibuID = 5 : row.Kingaku = 1000 : row.InputSortNumber = n
            ds.M_ZaiShiwakeDenpyo.AddM_ZaiShiwakeDenpyoRow(row)
        Next
        Dim dac As New Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiShiwakeDenpyoDac()
        Dim job As New BMenuJob(Function(f) False)
        Dim numbers As Integer()
        Dim shown As Boolean
        Try
            dac.InsertInfo(ds, UserID:="zai01")
            job.Run("mnuSpNumbering", Sub(screen)
                                          DirectCast(screen.Controls.Find("uclFromMonth", True).Single(), ZaiFwTsukiAppointTextEditor).DBValue = 4
                                          DirectCast(screen.Controls.Find("uclToMonth", True).Single(), ZaiFwTsukiAppointTextEditor).DBValue = 4
                                          ' F10's first step, the progress window: its message is on the screen at once
                                          DirectCast(screen, frmZaiFwFormBase).ShowProgress()
                                          Dim text As Control = Application.OpenForms.OfType(Of JalnorexProgressDialog)().Last(Function(f) f.Visible).Controls.OfType(Of Label)().Single()
                                          Dim r As Rectangle = text.RectangleToScreen(text.ClientRectangle)
                                          Using shot As New Bitmap(r.Width, r.Height), g As Graphics = Graphics.FromImage(shot)
                                              g.CopyFromScreen(r.Location, Point.Empty, r.Size)
                                              shown = Enumerable.Range(0, r.Width * r.Height).Any(Function(i) shot.GetPixel(i Mod r.Width, i \ r.Width).GetBrightness() < 0.3)
                                          End Using
                                          DirectCast(screen, frmZaiFwFormBase).CloseProgress()
                                          Dim box As Control = screen.Controls.Find("txtStartNo", True).Single()
                                          BMenuJob.Type(box, "101")
                                          M2SwJournalScreensTests.PressKey(box, Keys.F10)
                                      End Sub)
            numbers = {9941, 9942}.Select(Function(s) CType(dac.SelectInfo("0001", 1, s), Jalnorex.Ixvorio.Zai.Fw.Data.ZaiShiwakeDenpyoData).M_ZaiShiwakeDenpyo(0).DenpyoNumber).ToArray()
        Finally
            dac.DeleteInfo("0001", 1, 9941) : dac.DeleteInfo("0001", 1, 9942)
        End Try
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
        Assert.True(shown, "the progress window's message is not on the screen")
        Assert.True(job.Messages.Count >= 1, "no question after F10")
        Assert.Equal({101, 102}, numbers)
    End Sub

End Class
