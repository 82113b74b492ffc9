Imports System.IO
Imports System.Text.RegularExpressions
Imports System.Threading
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai
Imports Jalnorex.Ixvorio.Zai.Fw.UI

''' <summary>
''' Each menu job opens its screen the way the main menu does when its button is pressed:
''' frmZaiFwMenu.ButtonClick with a button carrying the MenuID, which takes the M_ZaiMenuControl
''' row and opens its FormID through FormController or calls its MethodName.
''' </summary>
<Collection("Database")>
Public Class MenuJobTests
    Implements IClassFixture(Of MenuJobTests.MenuThread)

    ''' <summary>Menu jobs whose screen doesn't open yet ("MenuID: reason"). This list only shrinks.</summary>
    Private Shared ReadOnly KnownGaps As String() = {
        "mnuBmRengetsuOutput: frmZaiBmRengetsuOutput.vb is left out of 060 (its GyoshuType Shuppan/ShahakuJuki codes stand nowhere in the code), so only the print base's Designer runs",
        "mnuCmmMachineSetting: its M_ZaiMenuControl row names neither FormID nor MethodName: the menu-job list gives no screen, no part holds one and frmZaiFwMenu has no handler, so ButtonClick finds no method (NullReferenceException)",
        "mnuFtBankFileDataImport: frmZaiFtBankFileDataImport opens only as its shell: its .vb (Load and work) is left out of 068 (CommonDataToShiwakeData stands in no piece); the never set-up journal list control (058) ends in a stack overflow in its Enter handler under Mono",
        "mnuFtBillOneFileImport: frmZaiFtSharedImport opens only as its shell: its Load and work (.3-.7, .10-.12) are left out of 068 (SmartDataToShiwakeData stands in no piece), so the never set-up journal list control (058) shows error boxes in its cell events",
        "mnuFtFinancialSelect: [ZaiErr_FintechNoLicense]: the bank-contract check refuses the client, as its code means (stays in force; the seed grants none)",
        "mnuFtFreeFormat: box インターネットに接続できませんでした: ZaiFwFintechUILogic.GetFreeFormat calls an address written in the code (no setting names it), so it is not pointed at this machine",
        "mnuFtMappingAccountInput: [ZaiErr_FintechNoLicense]: the bank-contract check refuses the client, as its code means (stays in force; the seed grants none)",
        "mnuFtMappingBankFileInput: [ZaiErr_FintechNoLicense]: the bank-contract check refuses the client, as its code means (stays in force; the seed grants none)",
        "mnuFtMappingBankFileInput2: [ZaiErr_FintechNoLicense]: the bank-contract check refuses the client, as its code means (stays in force; the seed grants none)",
        "mnuFtMappingBankInput: [ZaiErr_FintechNoLicense]: the bank-contract check refuses the client, as its code means (stays in force; the seed grants none)",
        "mnuFtReceiptDataImport: frmZaiFtReceiptDataImport is left out of 068: its analysis hand-over SetAnalysisResult and a dozen other members stand in no piece",
        "mnuFtRiyoJisseki: a web page, not a screen: the settings point it at the local stand-in, then YurikagoUtil.ShowWeb hands the address to the system browser, which this machine lacks (""Cannot find the specified file"")",
        "mnuFtSmartSeikyuDataImport: frmZaiFtSharedImport opens only as its shell: its Load and work (.3-.7, .10-.12) are left out of 068 (SmartDataToShiwakeData stands in no piece), so the never set-up journal list control (058) shows error boxes in its cell events",
        "mnuFtSmartStorageImport: frmZaiFtSharedImport opens only as its shell: its Load and work (.3-.7, .10-.12) are left out of 068 (SmartDataToShiwakeData stands in no piece), so the never set-up journal list control (058) shows error boxes in its cell events",
        "mnuFtZaimPortal: a web page, not a screen: the settings point it at the local stand-in, then YurikagoUtil.ShowWeb hands the address to the system browser, which this machine lacks (""Cannot find the specified file"")",
        "mnuFtZaimRenkei: [Zai_Err_BankNotGetDataRenkeiSettei]: the client has no fintech company ID (M_FwkKomonsakiValue.CorporateID), and no value for one stands in the code",
        "mnuGtNikiHikakuSonnekiOutput: no part holds frmZaiGtNikiHikakuSonnekiOutput (only its 058 output-style page is here)",
        "mnuGtNikiHikakuTaishakuOutput: no part holds frmZaiGtNikiHikakuTaishakuOutput (only its 058 output-style page is here)",
        "mnuKb2BsPlKosei: no part holds frmZaiKb2BsPlKosei (Zai.Kb2.UI.dll, which 083 and 055 create by name; only its 058 output-style page is here)",
        "mnuKb2GokiUriageRiekiKankei: no part holds frmZaiKb2GokiUriageRiekiKankei (Zai.Kb2.UI.dll, which 083 and 055 create by name; only its 058 output-style page is here)",
        "mnuKb2GyosekiSuii: no part holds frmZaiKb2GyosekiSuii (Zai.Kb2.UI.dll, which 083 and 055 create by name; only its 058 output-style page is here)",
        "mnuKb2HikakuSonnekiBunkiten: no part holds frmZaiKb2HikakuSonnekiBunkiten (Zai.Kb2.UI.dll, which 083 and 055 create by name; only its 058 output-style page is here)",
        "mnuKb2SankiHikakuBsKosei: no part holds frmZaiKb2SankiHikakuBsKosei (Zai.Kb2.UI.dll, which 083 and 055 create by name; only its 058 output-style page is here)",
        "mnuKb2SankiHikakuPlKosei: no part holds frmZaiKb2SankiHikakuPlKosei (Zai.Kb2.UI.dll, which 083 and 055 create by name; only its 058 output-style page is here)",
        "mnuKb2SankiTsukibetsu: no part holds frmZaiKb2SankiTsukibetsu (Zai.Kb2.UI.dll, which 083 and 055 create by name; only its 058 output-style page is here)",
        "mnuKb2ZChart: no part holds frmZaiKb2ZChart (Zai.Kb2.UI.dll, which 083 and 055 create by name; only its 058 output-style page is here)",
        "mnuKbKeieiJikoShindan: a web page, not a screen: the settings point it at the local stand-in, then YurikagoUtil.ShowWeb hands the address to the system browser, which this machine lacks (""Cannot find the specified file"")",
        "mnuKcGokeiZandaka: no part holds frmZaiKcBasicCheck (the basic check screen 083 opens too); nothing in the code fixes what it shows",
        "mnuKcKamokuZandakaRengetsu: no part holds frmZaiKcBasicCheck (the basic check screen 083 opens too); nothing in the code fixes what it shows",
        "mnuKcNikiHikakuShisanDogetsu: no part holds frmZaiKcBasicCheck (the basic check screen 083 opens too); nothing in the code fixes what it shows",
        "mnuKcNikiHikakuShisanKimatsu: no part holds frmZaiKcBasicCheck (the basic check screen 083 opens too); nothing in the code fixes what it shows",
        "mnuKcYosanJissekiHikaku: no part holds frmZaiKcBasicCheck (the basic check screen 083 opens too); nothing in the code fixes what it shows",
        "mnuKcYosanhiRengetsu: no part holds frmZaiKcBasicCheck (the basic check screen 083 opens too); nothing in the code fixes what it shows",
        "mnuKsCSVKessanshoOutput: box [Zai_Err_CSVKessanNendo]: the job's own check: the seed has no closing statement (M_ZaiKessansho) for the client",
        "mnuKsCSVKessanshoPreview: box [Zai_Err_CSVKessanNoData]: the job's own check: no CSV file written by mnuKsCSVKessanshoOutput yet",
        "mnuKsKinyuKakudukeOutput: its M_ZaiMenuControl row names neither FormID nor MethodName: the menu-job list gives no screen, no part holds one and frmZaiFwMenu has no handler, so ButtonClick finds no method (NullReferenceException)",
        "mnuKsKojBasicInfo: [Zai_Err_MenuJigyonendoUnMatch]: the menu's own answer when the individual-settlement product (Koj.UI) is not installed; its screens stand in no part",
        "mnuKsKojGenkaUchiwakeOutput: [Zai_Err_MenuJigyonendoUnMatch]: the menu's own answer when the individual-settlement product (Koj.UI) is not installed; its screens stand in no part",
        "mnuKsKojKessanCalc: [Zai_Err_MenuJigyonendoUnMatch]: the menu's own answer when the individual-settlement product (Koj.UI) is not installed; its screens stand in no part",
        "mnuKsKojShinkokushoInput: [Zai_Err_MenuJigyonendoUnMatch]: the menu's own answer when the individual-settlement product (Koj.UI) is not installed; its screens stand in no part",
        "mnuKsKojTeishutsuShiryoOutput: [Zai_Err_MenuJigyonendoUnMatch]: the menu's own answer when the individual-settlement product (Koj.UI) is not installed; its screens stand in no part",
        "mnuKsKojYoshikiSettei: [Zai_Err_MenuJigyonendoUnMatch]: the menu's own answer when the individual-settlement product (Koj.UI) is not installed; its screens stand in no part",
        "mnuPcShiwakeDataImport: the screen first asks for the file in frmZaiSpImportDataShitei (modal); this test closes every dialog (not OK), and the screen closes itself as its code says (frmZaiSpShiwakeDataImport.2.vb:264-270); M4SpShiwakeDataImport tests run the job's work",
        "mnuPckaikeiEditPackage: no part holds its screen (frmPckaikei*: the conversion program for another accounting package, not among the 91 parts)",
        "mnuPckaikeiMasterParamMapping0: no part holds its screen (frmPckaikei*: the conversion program for another accounting package, not among the 91 parts)",
        "mnuPckaikeiMasterParamMapping1: no part holds its screen (frmPckaikei*: the conversion program for another accounting package, not among the 91 parts)",
        "mnuPckaikeiMasterParamMapping2: no part holds its screen (frmPckaikei*: the conversion program for another accounting package, not among the 91 parts)",
        "mnuPckaikeiMasterParamMapping9: no part holds its screen (frmPckaikei*: the conversion program for another accounting package, not among the 91 parts)",
        "mnuPckaikeiOtherMasterList: no part holds its screen (frmPckaikei*: the conversion program for another accounting package, not among the 91 parts)",
        "mnuPckaikeiSetting: no part holds its screen (frmPckaikei*: the conversion program for another accounting package, not among the 91 parts)",
        "mnuPckaikeiShiwakeHenkanBatch: no part holds its screen (frmPckaikei*: the conversion program for another accounting package, not among the 91 parts)",
        "mnuPckaikeiShiwakeMapping: no part holds its screen (frmPckaikei*: the conversion program for another accounting package, not among the 91 parts)",
        "mnuSh6ShuYoshikiSelect: [Zai_Err_MenuJigyonendoUnMatch]: the menu's own answer when the consumption-tax filing product (Shz) is not installed; the screens and Shz.BusinessLogic it hands on to stand in no part",
        "mnuShKikanShitei: [Zai_Err_MenuJigyonendoUnMatch]: the menu's own answer when the consumption-tax filing product (Shz) is not installed; the screens and Shz.BusinessLogic it hands on to stand in no part",
        "mnuShNofushoInput: [Zai_Err_MenuJigyonendoUnMatch]: the menu's own answer when the consumption-tax filing product (Shz) is not installed; the screens and Shz.BusinessLogic it hands on to stand in no part",
        "mnuShTeiOut: [Zai_Err_MenuJigyonendoUnMatch]: the menu's own answer when the consumption-tax filing product (Shz) is not installed; the screens and Shz.BusinessLogic it hands on to stand in no part",
        "mnuShTodokedeInput: [Zai_Err_MenuJigyonendoUnMatch]: the menu's own answer when the consumption-tax filing product (Shz) is not installed; the screens and Shz.BusinessLogic it hands on to stand in no part",
        "mnuSpShiwakeDataImport: the screen first asks for the file in frmZaiSpImportDataShitei (modal); this test closes every dialog (not OK), and the screen closes itself as its code says (frmZaiSpShiwakeDataImport.2.vb:264-270); M4SpShiwakeDataImport tests run the job's work",
        "mnuSpShiwakeJishoZeiritsuChikanSelect: the screen first shows its conditions in frmZaiSpShiwakeJishoZeiritsuChikanShiji (modal); this test closes every dialog (not OK), and the screen closes itself as its code says",
        "mnuSpShiwakeList: the screen first asks for the month in frmZaiSpTsukiShitei (modal); this test closes every dialog (not OK), and the screen closes itself as its code says",
        "mnuSwShiwakeOverlapCheck: its screen first shows the conditions dialog frmZaiSwShiwakeOverlapCheckShiji modally; this test closes every dialog (not OK), and the screen then closes itself as its code says (frmZaiSwShiwakeOverlapCheck.vb:59-66); M2SwShiwakeOverlapCheckTests runs the job's work"
    }

    Private ReadOnly ui As MenuThread

    Public Sub New(ui As MenuThread)
        Me.ui = ui
    End Sub

    ''' <summary>Every MenuID of the seed's M_ZaiMenuControl rows.</summary>
    Public Shared Iterator Function MenuIDs() As IEnumerable(Of Object())
        Dim seed As String = File.ReadAllText(Path.Combine(SqlServerFixture.RepositoryRoot(), "db", "seed.sql"))
        For Each m As Match In Regex.Matches(seed, "INSERT INTO M_ZaiMenuControl \([^)]*\) VALUES \(N'[^']*', N'([^']*)'")
            Yield New Object() {m.Groups(1).Value}
        Next
    End Function

    <Theory, MemberData(NameOf(MenuIDs))>
    Public Sub MenuButtonOpensItsScreen(menuID As String)
        If KnownGaps.Any(Function(g) g.StartsWith(menuID & ": hangs:")) Then Return
        Dim failure As String = ui.Run(Function() ui.Press(menuID), TimeSpan.FromSeconds(90))
        If KnownGaps.Any(Function(g) g.StartsWith(menuID & ":")) Then
            Assert.True(failure IsNot Nothing, menuID & " opens now: take it out of KnownGaps.")
        Else
            Assert.True(failure Is Nothing, menuID & ": " & failure)
        End If
    End Sub

    ''' <summary>
    ''' A thread of its own running the started menu, so each press can be given up after a timeout.
    ''' Message boxes are noted and closed; exceptions the program reports are noted through Trace.
    ''' </summary>
    Public Class MenuThread
        Implements IDisposable

        Private uiThread As Thread
        Private hung As String
        Private invoker As Control
        Private menu As frmZaiFwMenu
        Private ReadOnly messages As New List(Of String)()
        Private ReadOnly dialogs As New List(Of String)()
        Private ReadOnly errors As New Recorder()

        ''' <summary>Runs the work on the menu's thread; returns its result or the timeout/exception as text.</summary>
        Public Function Run(work As Func(Of String), timeout As TimeSpan) As String
            If hung IsNot Nothing Then Return hung
            If uiThread Is Nothing Then Start()
            Dim result As String = Nothing
            Dim done As New ManualResetEventSlim()
            invoker.BeginInvoke(New MethodInvoker(Sub()
                                                      Try
                                                          result = work()
                                                      Catch ex As Exception
                                                          result = Describe(ex.ToString())
                                                      Finally
                                                          done.Set()
                                                      End Try
                                                  End Sub))
            If done.Wait(timeout) Then Return result
            ' The menu's thread is stuck and its menu holds the office's lock, so later presses can't run.
            hung = "the menu stopped answering in an earlier case"
            Return String.Format("no answer within {0}s; messages: {1}", timeout.TotalSeconds, String.Join(" | ", messages))
        End Function

        Private Sub Start()
            Dim ready As New ManualResetEventSlim()
            uiThread = New Thread(Sub()
                                    invoker = New Control()
                                    invoker.CreateControl()
                                    Dim handle As IntPtr = invoker.Handle
                                    Dim watch As New System.Windows.Forms.Timer() With {.Interval = 200}
                                    AddHandler watch.Tick, AddressOf CloseModalForms
                                    watch.Start()
                                    AddHandler Application.ThreadException, Sub(s, e) errors.WriteLine(e.Exception.ToString())
                                    ready.Set()
                                    Application.Run()
                                End Sub)
            uiThread.SetApartmentState(ApartmentState.STA)
            uiThread.IsBackground = True
            uiThread.Start()
            ready.Wait()
            menu = Nothing
            If Not Trace.Listeners.Contains(errors) Then Trace.Listeners.Add(errors)
        End Sub

        ''' <summary>A screen shown modally counts as opened; any other modal box is a message.</summary>
        Private Sub CloseModalForms(sender As Object, e As EventArgs)
            For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                If f.Modal AndAlso Not f.InvokeRequired Then
                    If TypeOf f Is FormBase Then
                        dialogs.Add(f.Name)
                    Else
                        messages.Add(f.Text & ": " & String.Join(" ", TextsOf(f)))
                    End If
                    ' A Yes/No question can't be closed without an answer: it is answered No.
                    Dim no As Button = f.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text = "No" OrElse b.DialogResult = DialogResult.No)
                    If no IsNot Nothing AndAlso Not TypeOf f Is FormBase Then no.PerformClick() Else f.Close()
                End If
            Next
        End Sub

        ''' <summary>The box's texts: its controls' and, where it draws its message itself, its string fields.</summary>
        Private Shared Function TextsOf(f As Form) As IEnumerable(Of String)
            Return f.Controls.Cast(Of Control)().Select(Function(c) c.Text).Concat(
                f.GetType().GetFields(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
                Where(Function(x) x.FieldType Is GetType(String)).Select(Function(x) CStr(x.GetValue(f)))).
                Where(Function(t) Not String.IsNullOrEmpty(t))
        End Function

        ''' <summary>Closes the menu this thread opened (and with it the office's lock), so that a later start can sign in.</summary>
        Public Function CloseMenu() As String
            If menu IsNot Nothing AndAlso Not menu.IsDisposed Then
                menu.Close()
                ' A menu that still counts a screen as open only hides itself (its Closing handler):
                ' its lock then goes the way its own close releases it.
                If Not menu.IsDisposed Then
                    menu.ReleaseExclusion()
                    menu.Dispose()
                End If
            End If
            Return Nothing
        End Function

        ''' <summary>Presses the menu button of the MenuID; returns Nothing when its screen opened without an exception.</summary>
        Public Function Press(menuID As String) As String
            messages.Clear()
            dialogs.Clear()
            errors.Lines.Clear()
            If menu Is Nothing OrElse menu.IsDisposed Then
                menu = Program.CreateMenu()
                menu.Show()
                Application.DoEvents()
                If menu.IsDisposed Then Return "the menu closed while starting: " & String.Join(" | ", messages.Concat(errors.Lines))
                messages.Clear()
                errors.Lines.Clear()
            End If
            Dim row As DataRow = menu.MenuData.M_ZaiMenuControl.Rows.Cast(Of DataRow)().SingleOrDefault(Function(r) r("MenuID").ToString() = menuID)
            If row Is Nothing Then Return "the menu has no M_ZaiMenuControl row"
            Dim formID As String = row("FormID").ToString()
            Dim before As Form() = Application.OpenForms.Cast(Of Form)().ToArray()
            menu.ButtonClick(New ZaiFwMenuButton() With {.MenuID = menuID}, EventArgs.Empty)
            Application.DoEvents()
            Dim opened As Form() = Application.OpenForms.Cast(Of Form)().Where(Function(f) Not before.Contains(f) AndAlso Not f.IsDisposed).ToArray()
            Dim names As String() = opened.Select(Function(f) f.Name).Concat(dialogs).ToArray()
            Dim seen As String = String.Join(", ", opened.Select(Function(f) f.GetType().Name & If(f.Name = f.GetType().Name, "", " named " & f.Name)).Concat(dialogs))
            For Each f As Form In opened.Reverse()
                f.Close()
                Application.DoEvents()
                If Not f.IsDisposed Then f.Dispose()
            Next
            Dim shown As Boolean = If(formID = "", names.Any(), names.Contains(formID, StringComparer.OrdinalIgnoreCase))
            ' An error box the program shows without a trace (its log flag off) counts as an error too.
            If shown AndAlso errors.Lines.Count = 0 AndAlso Not messages.Any(Function(m) m.Contains("例外") OrElse m.Contains("エラーが発生")) Then Return Nothing
            Return If(errors.Lines.Count > 0, Describe(String.Join(Environment.NewLine, errors.Lines)),
                      If(shown, "", "no screen opened")) &
                   If(messages.Count > 0, "; messages: " & String.Join(" | ", messages), "") &
                   If(seen = "", "", "; opened: " & seen)
        End Function

        ''' <summary>The innermost exception's type and first line, and where it was thrown.</summary>
        Private Shared Function Describe(text As String) As String
            Dim lines As String() = text.Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)
            Dim i As Integer = Array.FindIndex(lines, Function(l) l.Contains("Exception"))
            If i < 0 Then Return text
            Dim inner As Integer = lines(i).LastIndexOf(" ---> ")
            Dim at As String = lines.Skip(i + 1).FirstOrDefault(Function(l) l.TrimStart().StartsWith("at Jalnorex."))
            Return If(inner >= 0, lines(i).Substring(inner + 6), lines(i)).Trim() & If(at Is Nothing, "", " (" & Regex.Replace(at.Trim(), " \[0x.*| \(.*", "") & ")")
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            Trace.Listeners.Remove(errors)
            If uiThread Is Nothing OrElse hung IsNot Nothing Then Return
            ' Closing the menu frees the office's lock for the next start in the collection.
            invoker.BeginInvoke(New MethodInvoker(Sub()
                                                      If menu IsNot Nothing AndAlso Not menu.IsDisposed Then menu.Close()
                                                      Application.ExitThread()
                                                  End Sub))
            uiThread.Join(TimeSpan.FromSeconds(30))
        End Sub

        Private Class Recorder
            Inherits TraceListener
            Public ReadOnly Lines As New List(Of String)()
            Public Overrides Sub Write(message As String)
                Lines.Add(message)
            End Sub
            Public Overrides Sub WriteLine(message As String)
                Lines.Add(message)
            End Sub
        End Class
    End Class

End Class
