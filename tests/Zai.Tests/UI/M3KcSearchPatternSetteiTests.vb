' Drives the journal error search pattern screens through their UI on the shared UI thread, then
' checks what the screens or the database show. The first test opens the setting screen directly
' through FormController with a fresh holder and collects UI-thread exceptions. The other three
' start the mnuKcShiwakeErrorCheckShiji screen through a BMenuJob, reach the setting screen from
' the first row's 設定 cell, enter values, and read back what the list or a reopened screen shows.
' Each of those three deletes the stored patterns for JimushoID '0001', NaibuID 1 in a Finally
' block, so later runs start without them.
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
        ' The whole check runs inside ui.Run with a 90-second limit; the function returns Nothing
        ' on success or the failure text, which the assertion at the end reports.
        Dim failure As String = ui.Run(Function()
                                           Dim errors As New List(Of String)()
                                           ' Exceptions raised while WinForms pumps messages reach
                                           ' Application.ThreadException instead of the caller, so
                                           ' they are collected here as text.
                                           Dim onError As ThreadExceptionEventHandler = Sub(s, e) errors.Add(e.Exception.ToString())
                                           AddHandler Application.ThreadException, onError
                                           Dim messages As New List(Of String)()
                                           Dim menu As frmZaiFwMenu = Program.CreateMenu()
                                           Dim opened As Form = Nothing
                                           Try
                                               menu.Show()
                                               Application.DoEvents()
                                               Dim holder As New ZaiKcShiwakeErrorSearchPatternSetteiHolder(menu.UserContext.JimushoID, menu.UserContext.Komonsaki.NaibuID, 1)
                                               ' Snapshot of the forms already open, so that the
                                               ' lookup after the open matches only a form created
                                               ' by this call.
                                               Dim before As Form() = Application.OpenForms.Cast(Of Form)().ToArray()
                                               FormController.Instance.Open("frmZaiKcShiwakeErrorSearchPatternSettei", menu, holder)
                                               Application.DoEvents()
                                               opened = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) Not before.Contains(f) AndAlso f.Name = "frmZaiKcShiwakeErrorSearchPatternSettei")
                                               ' Only reports a missing form when no exception was
                                               ' seen; otherwise the first collected exception is
                                               ' returned below as the more useful failure.
                                               If errors.Count = 0 AndAlso (opened Is Nothing OrElse opened.IsDisposed) Then Return "the screen did not stay open"
                                           Finally
                                               ' Close first so the screen's closing handlers run;
                                               ' the later Dispose covers a form that is still
                                               ' alive after Close and DoEvents.
                                               If opened IsNot Nothing AndAlso Not opened.IsDisposed Then opened.Close()
                                               Application.DoEvents()
                                               If opened IsNot Nothing AndAlso Not opened.IsDisposed Then opened.Dispose()
                                               menu.Close()
                                               Application.DoEvents()
                                               ' The handler is removed because the event is static
                                               ' and the UI thread is shared, so it would otherwise
                                               ' keep collecting from later tests.
                                               RemoveHandler Application.ThreadException, onError
                                           End Try
                                           Return If(errors.Count = 0, Nothing, errors(0))
                                       End Function, TimeSpan.FromSeconds(90))
        Assert.True(failure Is Nothing, failure)
    End Sub

    ''' <summary>
    ''' From 10-41's menu button, the first row's 設定: a pattern name typed, 確認へ (F10) takes the user to the 確認
    ''' button, which is in view (not under the input panel), and pressing it stores the pattern: 10-41 lists it.
    ''' </summary>
    <Fact>
    Public Sub KakuninHeSavesTheTypedPattern()
        Dim focused As String = Nothing, atButton As String = Nothing, listed As String = Nothing
        Dim job As New BMenuJob(Function(f) False)
        Try
            job.Run("mnuKcShiwakeErrorCheckShiji", Sub(screen)
                                                       Dim sheet As Control = screen.Controls.Find("shtSearchPattern", True).Single()
                                                       ' Clicks cell (2, 0), which the summary describes as
                                                       ' the first row's 設定; the setting screen should open
                                                       ' from it.
                                                       BMenuJob.Click(sheet, 2, 0)
                                                       Dim setting As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Name = "frmZaiKcShiwakeErrorSearchPatternSettei" AndAlso Not f.IsDisposed)
                                                       ' An early return leaves the captured values at
                                                       ' Nothing, so the assertions below fail with a
                                                       ' mismatch instead of an exception in the callback.
                                                       If setting Is Nothing Then Return
                                                       BMenuJob.Type(setting.Controls.Find("txtSearchPatternName", True).Single(), "K41高額")
                                                       ' Key 10 is F10 (確認へ), which should move focus to
                                                       ' the 確認 button, read next through ActiveControl.
                                                       BMenuJob.Press(setting, 10)
                                                       Dim button As Control = setting.ActiveControl
                                                       focused = button?.Name
                                                       If button Is Nothing Then Return
                                                       ' Converts the button's centre from its own
                                                       ' coordinates to screen coordinates and then to the
                                                       ' form's client coordinates, so the point is right
                                                       ' even when the button sits inside nested
                                                       ' containers.
                                                       Dim centre As System.Drawing.Point = setting.PointToClient(button.PointToScreen(New System.Drawing.Point(button.Width \ 2, button.Height \ 2)))
                                                       ' GetChildAtPoint returns the form's direct child at
                                                       ' that point, skipping invisible ones; the name
                                                       ' equals the button's only when the button itself is
                                                       ' the visible child there, not a panel covering it.
                                                       atButton = setting.GetChildAtPoint(centre, GetChildAtPointSkip.Invisible)?.Name
                                                       DirectCast(button, Button).PerformClick()
                                                       Application.DoEvents()
                                                       ' After the save, the first row's name column should
                                                       ' hold the typed pattern name.
                                                       listed = DirectCast(sheet, GrapeCity.Win.ElTabelle.Sheet)(1, 0).Text
                                                   End Sub)
        Finally
            PMsPage01JobTests.Exec("DELETE FROM M_ZaiShiwakeErrCheck WHERE JimushoID = '0001' AND NaibuID = 1")
        End Try
        ' Errors are asserted first, so an exception on the UI thread is reported before the value
        ' comparisons.
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
        Assert.Equal("btnBaseAffirmation", focused)
        Assert.Equal("btnBaseAffirmation", atButton)
        Assert.Equal("K41高額", listed)
    End Sub

    ''' <summary>
    ''' 10-41: a pattern saved with its 入力/税率/課税/請求 drop-downs chosen (借方のみ, 10%, 借貸いずれか as offered, 貸方のみ and
    ''' 適格) opens again from its row's 設定 with each drop-down showing its choice.
    ''' </summary>
    <Fact>
    Public Sub ASavedPatternShowsItsChosenKindsAgain()
        ' The order of these names sets the order of the joined text checked at the end; index 2
        ' is left unchanged, so it shows whatever is offered by default.
        Dim names As String() = {"cboInputKariKashiKbn", "uclZeiritsuKbn", "cboKazeiKariKashiKbn", "cboSeikyuKariKashiKbn", "cmbSeikyuKbn"}
        Dim shown As String = Nothing
        Dim job As New BMenuJob(Function(f) False)
        Try
            job.Run("mnuKcShiwakeErrorCheckShiji", Sub(screen)
                                                       Dim sheet As Control = screen.Controls.Find("shtSearchPattern", True).Single()
                                                       BMenuJob.Click(sheet, 2, 0)
                                                       Dim setting As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Name = "frmZaiKcShiwakeErrorSearchPatternSettei" AndAlso Not f.IsDisposed)
                                                       If setting Is Nothing Then Return
                                                       BMenuJob.Type(setting.Controls.Find("txtSearchPatternName", True).Single(), "K41区分")
                                                       Dim boxes As ComboBox() = names.Select(Function(n) Box(setting, n)).ToArray()
                                                       ' FindStringExact gives -1 when the text is absent,
                                                       ' and SelectedIndex -1 clears the selection, so a
                                                       ' missing item shows up as a mismatch in the final
                                                       ' assertion.
                                                       boxes(0).SelectedIndex = boxes(0).FindStringExact("借方のみ")
                                                       boxes(1).SelectedIndex = boxes(1).FindStringExact("5:10.00%")
                                                       boxes(3).SelectedIndex = boxes(3).FindStringExact("貸方のみ")
                                                       boxes(4).SelectedIndex = boxes(4).FindStringExact("1 :適格")
                                                       BMenuJob.Press(setting, 10)
                                                       DirectCast(setting.ActiveControl, Button).PerformClick()
                                                       Application.DoEvents()
                                                       ' Clicking 設定 again reopens the pattern that was
                                                       ' just saved.
                                                       BMenuJob.Click(sheet, 2, 0)
                                                       ' Searched again and filtered on IsDisposed, so the
                                                       ' values are read from the screen opened by this
                                                       ' second click.
                                                       setting = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Name = "frmZaiKcShiwakeErrorSearchPatternSettei" AndAlso Not f.IsDisposed)
                                                       If setting Is Nothing Then Return
                                                       boxes = names.Select(Function(n) Box(setting, n)).ToArray()
                                                       ' Joins the five texts in the order of names, for
                                                       ' example "借方のみ,5:10.00%,…".
                                                       shown = String.Join(",", boxes.Select(Function(b) b.Text))
                                                       ' Closed here so an open setting screen does not
                                                       ' stay behind for the job's teardown.
                                                       setting.Close()
                                                   End Sub)
        Finally
            PMsPage01JobTests.Exec("DELETE FROM M_ZaiShiwakeErrCheck WHERE JimushoID = '0001' AND NaibuID = 1")
        End Try
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
        Assert.Equal("借方のみ,5:10.00%,借貸いずれか,貸方のみ,1 :適格", shown)
    End Sub

    ''' <summary>
    ''' 10-41: 5 typed into the first row's 検索パターン名 is not taken (the name is set through 設定); the name typed on the
    ''' row's 設定 and stored (確認) is listed, and after F12 listed again when 10-41 is opened again.
    ''' </summary>
    <Fact>
    Public Sub ThePatternNameIsSetThroughItsSettingOnly()
        Dim typed As String = Nothing, listed As String = Nothing, kept As String = Nothing
        Dim job As New BMenuJob(Function(f) False)
        Try
            job.Run("mnuKcShiwakeErrorCheckShiji", Sub(screen)
                                                       Dim sheet As GrapeCity.Win.ElTabelle.Sheet = DirectCast(screen.Controls.Find("shtSearchPattern", True).Single(), GrapeCity.Win.ElTabelle.Sheet)
                                                       ' Selects cell (1, 0), the first row's name column,
                                                       ' before typing into it.
                                                       BMenuJob.Click(sheet, 1, 0)
                                                       J02SwJobTests.Keyboard(screen, "5~")
                                                       ' The expected empty text shows that the typed 5 was
                                                       ' not accepted into the cell.
                                                       typed = sheet(1, 0).Text
                                                       BMenuJob.Click(sheet, 2, 0)
                                                       Dim setting As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Name = "frmZaiKcShiwakeErrorSearchPatternSettei" AndAlso Not f.IsDisposed)
                                                       If setting Is Nothing Then Return
                                                       BMenuJob.Type(setting.Controls.Find("txtSearchPatternName", True).Single(), "K41名")
                                                       BMenuJob.Press(setting, 10)
                                                       DirectCast(setting.ActiveControl, Button).PerformClick()
                                                       Application.DoEvents()
                                                       listed = sheet(1, 0).Text
                                                       ' Key 12 is F12 on the list screen; the screen is
                                                       ' then opened again so the name is read from a fresh
                                                       ' load, not from the same sheet.
                                                       BMenuJob.Press(screen, 12)
                                                       Dim again As Form = job.Open("mnuKcShiwakeErrorCheckShiji")
                                                       If again Is Nothing Then Return
                                                       ' A name read from the reopened screen shows that
                                                       ' the name outlived the first screen.
                                                       kept = DirectCast(again.Controls.Find("shtSearchPattern", True).Single(), GrapeCity.Win.ElTabelle.Sheet)(1, 0).Text
                                                   End Sub)
        Finally
            PMsPage01JobTests.Exec("DELETE FROM M_ZaiShiwakeErrCheck WHERE JimushoID = '0001' AND NaibuID = 1")
        End Try
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
        Assert.Equal("", typed)
        Assert.Equal("K41名", listed)
        Assert.Equal("K41名", kept)
    End Sub

    ''' <summary>The drop-down named, or the one inside the control named.</summary>
    Private Shared Function Box(ByVal screen As Form, ByVal name As String) As ComboBox
        Dim c As Control = screen.Controls.Find(name, True).Single()
        ' The two-argument If returns the ComboBox itself when the cast succeeds; otherwise Single
        ' takes the one ComboBox inside the control and throws if there are none or several.
        Return If(TryCast(c, ComboBox), c.Controls.OfType(Of ComboBox)().Single())
    End Function

End Class
