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
        "mnuSwShiwakeOverlapCheck: its screen first shows the conditions dialog frmZaiSwShiwakeOverlapCheckShiji modally; this test closes every dialog (not OK), and the screen then closes itself as its code says (frmZaiSwShiwakeOverlapCheck.vb:59-66); M2SwShiwakeOverlapCheckTests runs the job's work",
        "mnuFtMappingAccountInput: [ZaiErr_FintechNoLicense] the screen refuses a client without a bank contract, as its code means; the seed grants none",
        "mnuFtMappingBankInput: [ZaiErr_FintechNoLicense] the screen refuses a client without a bank contract, as its code means; the seed grants none",
        "mnuMsShiwakeJishoList: [Exclusion_Err_Komonsaki] the client lock of frmZaiCfChoseiKamokuInput (mnuCfChoseiKamokuInput), pressed before it, is still held: that screen's Load stops (its sheet's combo editor comes from the sheet layout in its .resx designer data, which the ElTabelle stand-in doesn't read) and the lock it took is not released under Mono",
        "mnuMsHojoKamokuInput: [Exclusion_Err_Komonsaki] the client lock of frmZaiCfChoseiKamokuInput (mnuCfChoseiKamokuInput), pressed before it, is still held: that screen's Load stops (its sheet's combo editor comes from the sheet layout in its .resx designer data, which the ElTabelle stand-in doesn't read) and the lock it took is not released under Mono",
        "mnuKsHikakuKessanshoInput: [Exclusion_Err_Komonsaki] the client lock of frmZaiCfChoseiKamokuInput (mnuCfChoseiKamokuInput), pressed before it, is still held: that screen's Load stops (its sheet's combo editor comes from the sheet layout in its .resx designer data, which the ElTabelle stand-in doesn't read) and the lock it took is not released under Mono",
        "mnuPjHaifugakuOutput: hangs: the screen opens, but the menu test process then stops answering in a later case (seen with the menu test in its own process too); not pressed, so the cases after it can run; not traced yet",
        "mnuGtNenIkkatsuFurikaeKeisan: [Exclusion_Err_Komonsaki] the client lock of a screen opened before it in this run is still held (a screen whose Load or month check failed keeps its lock: frmZaiCfKeisanKikanSettei, frmZaiPjHaifusakiInput); not traced to the end",
        "mnuKcShiwakeErrorCheckShiji: [Exclusion_Err_Komonsaki] the client lock of a screen opened before it in this run is still held (a screen whose Load or month check failed keeps its lock: frmZaiCfKeisanKikanSettei, frmZaiPjHaifusakiInput); not traced to the end",
        "mnuBmNinzuMensekiInput: [Exclusion_Err_Komonsaki] the client lock taken by a screen opened before it in this run (mnuBmHaifuritsuInput) is still held; not traced yet",
        "mnuCfKamokuSaiInyo: [Exclusion_Err_Komonsaki] the client lock taken by a screen opened before it in this run (mnuBmHaifuritsuInput) is still held; not traced yet",
        "mnuKbShikinguriInput: [Exclusion_Err_Komonsaki] the client lock taken by a screen opened before it in this run (mnuBmHaifuritsuInput) is still held; not traced yet",
        "mnuPjKeisan: [Exclusion_Err_Komonsaki] the client lock taken by a screen opened before it in this run (mnuBmHaifuritsuInput) is still held; not traced yet",
        "mnuBmHaifusakiInput: frmZaiBmHaifusakiInput left out of the build (060)",
        "mnuBmInput: no screen opened; opened: frmZaiBmInput as a bare frmZaiFwFormBase: its .vb is left out, so InitializeComponent never runs",
        "mnuBmNinniShukeisakiInput: frmZaiBmNinniShukeisakiInput left out of the build (060)",
        "mnuBmRengetsuOutput: frmZaiBmRengetsuOutput left out of the build (060)",
        "mnuBmZandakaInput: NullReferenceException (at Zai.Fw.UI.frmZaiFwBumonGuide.InitializeGuide); opened: frmZaiBmZandakaInput",
        "mnuCf3kiHikakuCFKeisanshoOutput: frmZaiCf3kiHikakuCFKeisanshoOutput left out of the build (048)",
        "mnuCfChoseiKamokuInput: no screen opened; opened: frmZaiCfChoseiKamokuInput as a bare frmZaiFwFormBase: its .vb is left out, so InitializeComponent never runs",
        "mnuCfGenkinDotobutsuNaiyoOutput: frmZaiCfGenkinDotobutsuNaiyoOutput left out of the build (048)",
        "mnuCfKeisanKikanSettei: SqlException (0x80131904): Could not find stored procedure 'UP_ZaiFwGetShiwakeMaisuCount'. (at Framework.UI.ServiceGateway.ServiceGatewayBase.CallLogic); box: 画面をロードするときにエラーが発生しました。",
        "mnuCfKeisanshoOutput: frmZaiCfKeisanshoOutput left out of the build (048)",
        "mnuCfUchiwakehyoOutput: frmZaiCfUchiwakehyoOutput left out of the build (048)",
        "mnuCfZaimuKamokuInyoKakuninHyoOutput: frmZaiCfZaimuKamokuInyoKakuninHyoOutput left out of the build (048)",
        "mnuCmmMachineSetting: NullReferenceException (at Zai.Fw.UI.frmZaiFwMenu.ButtonClick); box: mnuCmmMachineSettingボタン押下時の処理でエラーが発生しました。",
        "mnuFtBillOneFileMapping: frmZaiFtSharedMappingJiKamoku left out of the build (068)",
        "mnuFtFinancialSelect: frmZaiFtFinancialSelect left out of the build (068)",
        "mnuFtFreeFormat: no screen opened; box: インターネットに接続できませんでした。",
        "mnuFtMappingReceiptInput2: frmZaiFtSharedMappingJiKamoku left out of the build (068)",
        "mnuFtMappingReceiptInput3: frmZaiFtSharedMappingJiKamoku left out of the build (068)",
        "mnuFtMappingReceiptInput4: frmZaiFtSharedMappingJiKamoku left out of the build (068)",
        "mnuFtMappingReceiptInput5: frmZaiFtSharedMappingJiKamoku left out of the build (068)",
        "mnuFtMappingReceiptInput: frmZaiFtSharedMappingJiKamoku left out of the build (068)",
        "mnuFtReceiptDataImport: frmZaiFtReceiptDataImport left out of the build (068)",
        "mnuFtRiyoJisseki: no screen opened; box: インターネットに接続できませんでした。",
        "mnuFtSmartSeikyuMapping1: frmZaiFtSharedMappingJiKamoku left out of the build (068)",
        "mnuFtSmartSeikyuMapping2: frmZaiFtSharedMappingJiKamoku left out of the build (068)",
        "mnuFtSmartStorageMapping1: frmZaiFtSharedMappingJiKamoku left out of the build (068)",
        "mnuFtSmartStorageMapping3: frmZaiFtSharedMappingJiKamoku left out of the build (068)",
        "mnuFtSmartStorageMapping4: frmZaiFtSharedMappingJiKamoku left out of the build (068)",
        "mnuFtSmartStorageMapping5: frmZaiFtSharedMappingJiKamoku left out of the build (068)",
        "mnuFtZaimPortal: no screen opened; box: インターネットに接続できませんでした。",
        "mnuFtZaimRenkei: no screen opened; box: [Zai_Err_BankNotGetDataRenkeiSettei]",
        "mnuFwUserMenuSettei: MissingManifestResourceException: missing Zai.Fw.UI.frmZaiFwUserMenuSettei.resources",
        "mnuGtNikiHikakuSonnekiOutput: frmZaiFw2NikiHikakuSonnekiSettei in Zai.Fw2.UI.dll is a TreePageBase2 page, not a Form",
        "mnuGtNikiHikakuTaishakuOutput: frmZaiFw2NikiHikakuTaishakuSettei in Zai.Fw2.UI.dll is a TreePageBase2 page, not a Form",
        "mnuJizenShKentouInput: no screen opened; opened: frmZaiShKentoInput with no Name: only a fragment of it compiles",
        "mnuKb2BsPlKosei: frmZaiFw2BsPlKoseiSettei in Zai.Fw2.UI.dll is a TreePageBase2 page, not a Form",
        "mnuKb2GokiUriageRiekiKankei: frmZaiFw2GokiUriageRiekiKankeiSettei in Zai.Fw2.UI.dll is a TreePageBase2 page, not a Form",
        "mnuKb2GyosekiSuii: frmZaiFw2GyosekiSuiiSettei in Zai.Fw2.UI.dll is a TreePageBase2 page, not a Form",
        "mnuKb2HikakuSonnekiBunkiten: frmZaiFw2HikakuSonnekiBunkitenSettei in Zai.Fw2.UI.dll is a TreePageBase2 page, not a Form",
        "mnuKb2SankiHikakuBsKosei: frmZaiFw2SankiHikakuBsKoseiSettei in Zai.Fw2.UI.dll is a TreePageBase2 page, not a Form",
        "mnuKb2SankiHikakuPlKosei: frmZaiFw2SankiHikakuPlKoseiSettei in Zai.Fw2.UI.dll is a TreePageBase2 page, not a Form",
        "mnuKb2SankiTsukibetsu: frmZaiFw2SankiTsukibetsuSettei in Zai.Fw2.UI.dll is a TreePageBase2 page, not a Form",
        "mnuKb2ZChart: frmZaiFw2ZChartSettei in Zai.Fw2.UI.dll is a TreePageBase2 page, not a Form",
        "mnuKbKeieiJikoShindan: no screen opened; box: インターネットに接続できませんでした。",
        "mnuKbKoteihiHiritsuInput: ArgumentOutOfRangeException: Specified argument was out of the range of valid values. (at Zai.Kb.UI.frmZaiKbKoteihiHiritsuInput.InitializeComponent); box: 固定費比率登録・訂正ボタン押下時の処理でエラーが発生しました。",
        "mnuKbMapKeiei3DataChushutsu: SqlException (0x80131904): Could not find stored procedure 'UP_ZaiFwGetShiwakeMaisuCount'. (at Framework.UI.ServiceGateway.ServiceGatewayBase.CallLogic); opened: frmZaiKbMapKeiei3DataChushutsu",
        "mnuKcGokeiZandaka: no part holds frmZaiKcBasicCheck",
        "mnuKcKamokuZandakaRengetsu: no part holds frmZaiKcBasicCheck",
        "mnuKcNikiHikakuShisanDogetsu: no part holds frmZaiKcBasicCheck",
        "mnuKcNikiHikakuShisanKimatsu: no part holds frmZaiKcBasicCheck",
        "mnuKcShohizeiErrorList: no screen opened; box: 消費税エラーチェックボタン押下時の処理でエラーが発生しました。",
        "mnuKcYosanJissekiHikaku: no part holds frmZaiKcBasicCheck",
        "mnuKcYosanhiRengetsu: no part holds frmZaiKcBasicCheck",
        "mnuKsCSVKessanshoMappingInput: frmZaiKsCSVKessanshoMappingInput left out of the build (006)",
        "mnuKsKinyuKakudukeOutput: NullReferenceException (at Zai.Fw.UI.frmZaiFwMenu.ButtonClick); box: mnuKsKinyuKakudukeOutputボタン押下時の処理でエラーが発生しました。",
        "mnuKsKojBasicInfo: no screen opened; box: [Zai_Err_MenuJigyonendoUnMatch]",
        "mnuKsKojGenkaUchiwakeOutput: no screen opened; box: [Zai_Err_MenuJigyonendoUnMatch]",
        "mnuKsKojKessanCalc: no screen opened; box: [Zai_Err_MenuJigyonendoUnMatch]",
        "mnuKsKojShinkokushoInput: no screen opened; box: [Zai_Err_MenuJigyonendoUnMatch]",
        "mnuKsKojTeishutsuShiryoOutput: no screen opened; box: [Zai_Err_MenuJigyonendoUnMatch]",
        "mnuKsKojYoshikiSettei: no screen opened; box: [Zai_Err_MenuJigyonendoUnMatch]",
        "mnuMsBasicInfoInput: frmZaiMsBasicInfoInput left out of the build (003)",
        "mnuMsFintechSetting: frmZaiMsFintechSetting left out of the build (003)",
        "mnuMsFukaJohoSettei: frmZaiMsFukaJohoSettei left out of the build (003)",
        "mnuMsKakuninMarkInput: frmZaiMsKakuninMarkInput left out of the build (003)",
        "mnuMsKazeiKubunSortSettei: frmZaiMsKazeiKubunSortSettei left out of the build (003)",
        "mnuMsTekiyoInput: frmZaiMsTekiyoInput left out of the build (003)",
        "mnuMsZandakaInput: frmZaiMsZandakaInput left out of the build (003)",
        "mnuPcShiwakeDataImport: frmZaiSpShiwakeDataImport left out of the build (019)",
        "mnuPckaikeiEditPackage: no part holds frmPckaikeiShiwakeMapping",
        "mnuPckaikeiMasterParamMapping0: no part holds frmPckaikeiMasterParamMapping",
        "mnuPckaikeiMasterParamMapping1: no part holds frmPckaikeiMasterParamMapping",
        "mnuPckaikeiMasterParamMapping2: no part holds frmPckaikeiMasterParamMapping",
        "mnuPckaikeiMasterParamMapping9: no part holds frmPckaikeiMasterParamMapping",
        "mnuPckaikeiOtherMasterList: no part holds frmPckaikeiOtherMasterList",
        "mnuPckaikeiSetting: no part holds frmPckaikeiSetting",
        "mnuPckaikeiShiwakeHenkanBatch: no part holds frmPckaikeiShiwakeHenkanBatch",
        "mnuPckaikeiShiwakeMapping: no part holds frmPckaikeiEditPackage",
        "mnuPjInput: no screen opened; opened: frmZaiPjInput as a bare frmZaiFwFormBase: its .vb is left out, so InitializeComponent never runs",
        "mnuSh6ShuYoshikiSelect: no screen opened; box: [Zai_Err_MenuJigyonendoUnMatch]",
        "mnuShKikanShitei: no screen opened; box: [Zai_Err_MenuJigyonendoUnMatch]",
        "mnuShNofushoInput: no screen opened; box: [Zai_Err_MenuJigyonendoUnMatch]",
        "mnuShTeiOut: no screen opened; box: [Zai_Err_MenuJigyonendoUnMatch]",
        "mnuShTodokedeInput: no screen opened; box: [Zai_Err_MenuJigyonendoUnMatch]",
        "mnuShZenkiZenZenkiInput: frmZaiShZenkiZenzenkiInput left out of the build (072)",
        "mnuSpKamokuTaikeiHenko: frmZaiSpKamokuTaikeiHenko left out of the build (019)",
        "mnuSpNumbering: frmZaiSpNumbering left out of the build (019)",
        "mnuSpShiwakeDataImport: frmZaiSpShiwakeDataImport left out of the build (019)",
        "mnuSpShiwakeJishoZeiritsuChikanSelect: frmZaiSpShiwakeJishoZeiritsuChikanSelect left out of the build (019)",
        "mnuSpShiwakeKakuteiTsukiSettei: frmZaiSpShiwakeKakuteiTsukiSettei left out of the build (019)",
        "mnuSpShiwakeKazeiKubunSettei: frmZaiSpShiwakeKazeiKubunSettei left out of the build (019)",
        "mnuSpShiwakeList: frmZaiSpShiwakeList left out of the build (019)",
        "mnuSpShosaiOutputSetteiInput: frmZaiSpShosaiOutputSetteiInput left out of the build (019)",
        "mnuSpTekiyoInyoInfo: frmZaiSpTekiyoInyoInfo left out of the build (019)",
        "mnuSpZandakaDataImport: frmZaiSpZandakaDataImport left out of the build (019)",
        "mnuSpZandakaSaikeisan: frmZaiSpZandakaSaikeisan left out of the build (019)",
        "mnuSwShiwakeInput: no screen opened"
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
                    f.Close()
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
            If shown AndAlso errors.Lines.Count = 0 Then Return Nothing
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
