' Runs one theory case per MenuID found in the seed script, pressing that menu's button on a
' single UI thread that the whole class shares through the MenuThread fixture. The fixture
' switches the client's settings on when the first test object is built, and starts its own
' message loop on the first press. It creates the menu once and reuses it, and when disposed it
' restores the settings and ends the thread. Each press returns Nothing for success, or text
' saying what went wrong. That result is checked against KnownGaps, whose entries must keep
' failing until they are removed.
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

    ''' <summary>Menu jobs whose screen doesn't open here ("MenuID: reason"), those the menu doesn't offer among them.</summary>
    Private Shared ReadOnly KnownGaps As String() = {
        "mnuBmNikiHikakuSonnekiOutput: not offered: its button needs the Ver27 option licence (frmZaiFwMenu.5.vb:310-365, :664-682), which the seed doesn't grant",
        "mnuBmSankiHikakuSonnekiOutput: not offered: its button needs the Ver27 option licence (frmZaiFwMenu.5.vb:310-365, :664-682), which the seed doesn't grant",
        "mnuFtBankFileDataImport: not offered: its button needs the client's fintech contract and bank contract (frmZaiFwMenu.5.vb:798-810); the fintech stand-in grants none outside a test's own call (stays in force); its work is tried behind the check (M1FtBankFileDataImportJobTests)",
        "mnuFtBillOneFileImport: not offered: the shared-import page (btnMenu11) needs the VerR06 option licence (frmZaiFwMenu.8.vb:603-607), which the seed doesn't grant; its work is tried behind the check (M1FtSharedImportJobTests)",
        "mnuFtBillOneFileMapping: not offered: the shared-import page (btnMenu11) needs the VerR06 option licence (frmZaiFwMenu.8.vb:603-607), which the seed doesn't grant; its work is tried behind the check (M1FtMappingJobTests)",
        "mnuFtFinancialSelect: not offered: its button needs the client's fintech contract and bank contract (frmZaiFwMenu.5.vb:798-810); the fintech stand-in grants none outside a test's own call (stays in force); its work is tried behind the check (M1FtBankLinkJobTests)",
        "mnuFtFreeFormat: not offered: its button is shown only in the other system kind (ZaimuDeFIRST) with a fintech contract (frmZaiFwMenu.5.vb:814-830); its work is tried behind the check (M1FtWebPageJobTests)",
        "mnuFtMappingAccountInput: not offered: its button needs the client's fintech contract and bank contract (frmZaiFwMenu.5.vb:798-810); the fintech stand-in grants none outside a test's own call (stays in force); its work is tried behind the check (M1FtBankLinkJobTests)",
        "mnuFtMappingBankFileInput: not offered: its button needs the client's fintech contract and bank contract (frmZaiFwMenu.5.vb:798-810); the fintech stand-in grants none outside a test's own call (stays in force); its work is tried behind the check (M1FtMappingBankFileJobTests)",
        "mnuFtMappingBankFileInput2: not offered: its button needs the client's fintech contract and bank contract (frmZaiFwMenu.5.vb:798-810); the fintech stand-in grants none outside a test's own call (stays in force); its work is tried behind the check (M1FtMappingBankFileJobTests)",
        "mnuFtMappingBankInput: not offered: its button needs the client's fintech contract and bank contract (frmZaiFwMenu.5.vb:798-810); the fintech stand-in grants none outside a test's own call (stays in force); its work is tried behind the check (M1FtBankLinkJobTests)",
        "mnuFtMappingReceiptInput: not offered: its button needs the client's fintech contract and receipt contract (frmZaiFwMenu.5.vb:744-776); the fintech stand-in grants none outside a test's own call (stays in force); its work is tried behind the check (M1FtMappingJobTests)",
        "mnuFtMappingReceiptInput2: not offered: its button needs the client's fintech contract and receipt contract (frmZaiFwMenu.5.vb:744-776); the fintech stand-in grants none outside a test's own call (stays in force); its work is tried behind the check (M1FtMappingJobTests)",
        "mnuFtMappingReceiptInput3: not offered: its button needs the client's fintech contract and receipt contract (frmZaiFwMenu.5.vb:744-776); the fintech stand-in grants none outside a test's own call (stays in force); its work is tried behind the check (M1FtMappingJobTests)",
        "mnuFtMappingReceiptInput4: not offered: its button needs the client's fintech contract and receipt contract (frmZaiFwMenu.5.vb:744-776); the fintech stand-in grants none outside a test's own call (stays in force); its work is tried behind the check (M1FtMappingJobTests)",
        "mnuFtMappingReceiptInput5: not offered: its button needs the client's fintech contract and receipt contract (frmZaiFwMenu.5.vb:744-776); the fintech stand-in grants none outside a test's own call (stays in force); its work is tried behind the check (M1FtMappingJobTests)",
        "mnuFtReceiptDataImport: not offered: its button needs the client's fintech contract and receipt contract (frmZaiFwMenu.5.vb:744-776); the fintech stand-in grants none outside a test's own call (stays in force); its work is tried behind the check (M1FtReceiptDataImportJobTests)",
        "mnuFtRiyoJisseki: not offered: its button needs the client's fintech contract and receipt contract (frmZaiFwMenu.5.vb:744-776); the fintech stand-in grants none outside a test's own call (stays in force); its work is tried behind the check (M1FtWebPageJobTests)",
        "mnuFtSmartSeikyuDataImport: not offered: the shared-import page (btnMenu11) needs the VerR06 option licence (frmZaiFwMenu.8.vb:603-607), which the seed doesn't grant; its work is tried behind the check (M1FtSharedImportJobTests)",
        "mnuFtSmartSeikyuMapping1: not offered: the shared-import page (btnMenu11) needs the VerR06 option licence (frmZaiFwMenu.8.vb:603-607), which the seed doesn't grant; its work is tried behind the check (M1FtMappingJobTests)",
        "mnuFtSmartSeikyuMapping2: not offered: the shared-import page (btnMenu11) needs the VerR06 option licence (frmZaiFwMenu.8.vb:603-607), which the seed doesn't grant; its work is tried behind the check (M1FtMappingJobTests)",
        "mnuFtSmartStorageImport: not offered: the shared-import page (btnMenu11) needs the VerR06 option licence (frmZaiFwMenu.8.vb:603-607), which the seed doesn't grant; its work is tried behind the check (M1FtSharedImportJobTests)",
        "mnuFtSmartStorageMapping1: not offered: the shared-import page (btnMenu11) needs the VerR06 option licence (frmZaiFwMenu.8.vb:603-607), which the seed doesn't grant; its work is tried behind the check (M1FtMappingJobTests)",
        "mnuFtSmartStorageMapping3: not offered: the shared-import page (btnMenu11) needs the VerR06 option licence (frmZaiFwMenu.8.vb:603-607), which the seed doesn't grant; its work is tried behind the check (M1FtMappingJobTests)",
        "mnuFtSmartStorageMapping4: not offered: the shared-import page (btnMenu11) needs the VerR06 option licence (frmZaiFwMenu.8.vb:603-607), which the seed doesn't grant; its work is tried behind the check (M1FtMappingJobTests)",
        "mnuFtSmartStorageMapping5: not offered: the shared-import page (btnMenu11) needs the VerR06 option licence (frmZaiFwMenu.8.vb:603-607), which the seed doesn't grant; its work is tried behind the check (M1FtMappingJobTests)",
        "mnuFtZaimPortal: a web page, not a screen: the settings point it at the local stand-in, then YurikagoUtil.ShowWeb hands the address to the system browser, which this machine lacks (""Cannot find the specified file"")",
        "mnuFtZaimRenkei: [Zai_Err_BankNotGetDataRenkeiSettei]: the client has no fintech company ID (M_FwkKomonsakiValue.CorporateID), and no value for one stands in the code",
        "mnuKbKeieiJikoShindan: not offered: its button needs the Ver27 option licence (frmZaiFwMenu.5.vb:310-365, :664-682), which the seed doesn't grant",
        "mnuKbMapKeiei3DataChushutsu: not offered: its button needs the management-simulation option licence (licenseInfo(4), frmZaiFwMenu.5.vb:327-333), which the seed doesn't grant",
        "mnuKsCSVKessanshoMappingInput: not offered: its button needs the VerR04 option licence (frmZaiFwMenu.5.vb:686-698, :876-903), which the seed doesn't grant",
        "mnuKsCSVKessanshoOutput: not offered: its button needs the VerR04 option licence (frmZaiFwMenu.5.vb:686-698, :876-903), which the seed doesn't grant",
        "mnuKsCSVKessanshoPreview: not offered: its button needs the VerR04 option licence (frmZaiFwMenu.5.vb:686-698, :876-903), which the seed doesn't grant",
        "mnuKsKeieiJotaiBunsekiOutput: not offered: its group is shown only under the Ver27/Ver29 option licences (frmZaiFwMenu.3.vb:400-418), which the seed doesn't grant; its work is tried from behind it in KKsOptionOutputJobTests",
        "mnuKsKinyuKakudukeOutput: not offered: its group is shown only under the Ver27/Ver29 option licences (frmZaiFwMenu.3.vb:400-418); its M_ZaiMenuControl row names neither FormID nor MethodName either, and no part holds a screen for it",
        "mnuKsKojBasicInfo: not offered: its page is shown only for an individual client (frmZaiFwMenu.2.vb:772-784), the seeded client is a company; the individual-settlement product (Koj.UI) and its screens stand in no part",
        "mnuKsKojGenkaUchiwakeOutput: not offered: its page is shown only for an individual client (frmZaiFwMenu.2.vb:772-784), the seeded client is a company; the individual-settlement product (Koj.UI) and its screens stand in no part",
        "mnuKsKojKessanCalc: not offered: its page is shown only for an individual client (frmZaiFwMenu.2.vb:772-784), the seeded client is a company; the individual-settlement product (Koj.UI) and its screens stand in no part",
        "mnuKsKojShinkokushoInput: not offered: its page is shown only for an individual client (frmZaiFwMenu.2.vb:772-784), the seeded client is a company; the individual-settlement product (Koj.UI) and its screens stand in no part",
        "mnuKsKojTeishutsuShiryoOutput: not offered: its page is shown only for an individual client (frmZaiFwMenu.2.vb:772-784), the seeded client is a company; the individual-settlement product (Koj.UI) and its screens stand in no part",
        "mnuKsKojYoshikiSettei: not offered: its page is shown only for an individual client (frmZaiFwMenu.2.vb:772-784), the seeded client is a company; the individual-settlement product (Koj.UI) and its screens stand in no part",
        "mnuKsTaishakuSonekiSuiihyoOutput: not offered: its group is shown only under the Ver27/Ver29 option licences (frmZaiFwMenu.3.vb:400-418), which the seed doesn't grant; its work is tried from behind it in KKsOptionOutputJobTests",
        "mnuKsXBRLInyoSettei: not offered: its button needs the Ver27 option licence (frmZaiFwMenu.5.vb:310-365, :664-682), which the seed doesn't grant; its work is tried from behind it in KKsXBRLJobTests",
        "mnuKsXBRLOutput: not offered: its button needs the Ver27 option licence (frmZaiFwMenu.5.vb:310-365, :664-682), which the seed doesn't grant; its work is tried from behind it in KKsXBRLJobTests",
        "mnuKsXBRLPreview: not offered: its button needs the Ver27 option licence (frmZaiFwMenu.5.vb:310-365, :664-682), which the seed doesn't grant",
        "mnuPcShiwakeDataImport: the screen first asks for the file in frmZaiSpImportDataShitei (modal); this test closes every dialog (not OK), and the screen closes itself as its code says (frmZaiSpShiwakeDataImport.2.vb:264-270); M4SpShiwakeDataImport tests run the job's work",
        "mnuPjDaichoOutput: not offered: the project-cost page (btnMenu15) needs the project-cost option licence (licenseInfo(1), frmZaiFwMenu.4.vb:107-116), which the seed doesn't grant; its work is tried from behind it in BPjJobTests",
        "mnuPjGenkaOutput: not offered: the project-cost page (btnMenu15) needs the project-cost option licence (licenseInfo(1), frmZaiFwMenu.4.vb:107-116), which the seed doesn't grant; its work is tried from behind it in BPjJobTests",
        "mnuPjHaifugakuOutput: not offered: the project-cost page (btnMenu15) needs the project-cost option licence (licenseInfo(1), frmZaiFwMenu.4.vb:107-116), which the seed doesn't grant; its work is tried from behind it in BPjJobTests",
        "mnuPjHaifusakiInput: not offered: the project-cost page (btnMenu15) needs the project-cost option licence (licenseInfo(1), frmZaiFwMenu.4.vb:107-116), which the seed doesn't grant; its work is tried from behind it in BPjJobTests",
        "mnuPjInput: not offered: the project-cost page (btnMenu15) needs the project-cost option licence (licenseInfo(1), frmZaiFwMenu.4.vb:107-116), which the seed doesn't grant; its work is tried from behind it in BPjJobTests",
        "mnuPjKanriOutput: not offered: the project-cost page (btnMenu15) needs the project-cost option licence (licenseInfo(1), frmZaiFwMenu.4.vb:107-116), which the seed doesn't grant; its work is tried from behind it in BPjJobTests",
        "mnuPjKeisan: not offered: the project-cost page (btnMenu15) needs the project-cost option licence (licenseInfo(1), frmZaiFwMenu.4.vb:107-116), which the seed doesn't grant; its work is tried from behind it in BPjJobTests",
        "mnuPjOutputNameInput: not offered: the project-cost page (btnMenu15) needs the project-cost option licence (licenseInfo(1), frmZaiFwMenu.4.vb:107-116), which the seed doesn't grant; its work is tried from behind it in BPjJobTests",
        "mnuPjRengetsuOutput: not offered: the project-cost page (btnMenu15) needs the project-cost option licence (licenseInfo(1), frmZaiFwMenu.4.vb:107-116), which the seed doesn't grant; its work is tried from behind it in BPjJobTests",
        "mnuPjSonnekiOutput: not offered: the project-cost page (btnMenu15) needs the project-cost option licence (licenseInfo(1), frmZaiFwMenu.4.vb:107-116), which the seed doesn't grant; its work is tried from behind it in BPjJobTests",
        "mnuPjYosanInput: not offered: the project-cost page (btnMenu15) needs the project-cost option licence (licenseInfo(1), frmZaiFwMenu.4.vb:107-116), which the seed doesn't grant; its work is tried from behind it in BPjJobTests",
        "mnuPjZandakaInput: not offered: the project-cost page (btnMenu15) needs the project-cost option licence (licenseInfo(1), frmZaiFwMenu.4.vb:107-116), which the seed doesn't grant; its work is tried from behind it in BPjJobTests",
        "mnuSh6ShuYoshikiSelect: not offered: the consumption-tax filing product (Shz) is not installed (UseShzSystem, frmZaiFwMenu.2.vb:79; .5.vb:28-115); its screens stand in no part (stubs/Shz stands in for its logic only)",
        "mnuShKikanShitei: not offered: the consumption-tax filing product (Shz) is not installed (UseShzSystem, frmZaiFwMenu.2.vb:79; .5.vb:28-115); its screens stand in no part (stubs/Shz stands in for its logic only)",
        "mnuShNofushoInput: not offered: the consumption-tax filing product (Shz) is not installed (UseShzSystem, frmZaiFwMenu.2.vb:79; .5.vb:28-115); its screens stand in no part (stubs/Shz stands in for its logic only)",
        "mnuShTeiOut: not offered: the consumption-tax filing product (Shz) is not installed (UseShzSystem, frmZaiFwMenu.2.vb:79; .5.vb:28-115); its screens stand in no part (stubs/Shz stands in for its logic only)",
        "mnuShTodokedeInput: not offered: the consumption-tax filing product (Shz) is not installed (UseShzSystem, frmZaiFwMenu.2.vb:79; .5.vb:28-115); its screens stand in no part (stubs/Shz stands in for its logic only)",
        "mnuSpDenshiChoboHistoryOutput: not offered: its button needs the VerR04 option licence (frmZaiFwMenu.5.vb:686-698, :876-903), which the seed doesn't grant; its work is tried from behind it in BSpDenshiChoboHistoryJobTests",
        "mnuSpExchangeKamokuYoso: not offered: the designer hides and disables its button (ZaiFwMenuPageTokubetsu.Designer.vb:474,485) and no code shows it",
        "mnuSpShiwakeDataImport: the screen first asks for the file in frmZaiSpImportDataShitei (modal); this test closes every dialog (not OK), and the screen closes itself as its code says (frmZaiSpShiwakeDataImport.2.vb:264-270); M4SpShiwakeDataImport tests run the job's work",
        "mnuSpShiwakeJishoZeiritsuChikanSelect: not offered: the menu disables its button after every rule (frmZaiFwMenu.4.vb:376-382)",
        "mnuSpShiwakeList: the screen first asks for the month in frmZaiSpTsukiShitei (modal); this test closes every dialog (not OK), and the screen closes itself as its code says",
        "mnuSwJidoTanaoroshiKeisan: the screen first asks for the months in frmZaiSwJidoTanaoroshiTsukiShitei (modal); this test closes every dialog (not OK), and the screen closes itself as its code says (frmZaiSwJidoTanaoroshiKeisan.2.vb:556-563); M2SwJournalScreensTests runs the job's work",
        "mnuSwShiwakeOverlapCheck: its screen first shows the conditions dialog frmZaiSwShiwakeOverlapCheckShiji modally; this test closes every dialog (not OK), and the screen then closes itself as its code says (frmZaiSwShiwakeOverlapCheck.vb:59-66); M2SwShiwakeOverlapCheckTests runs the job's work"
    }

    ''' <summary>
    ''' Because the class implements IClassFixture, xUnit gives every case the same MenuThread, so
    ''' one thread and one menu serve all presses.
    ''' </summary>
    Private ReadOnly ui As MenuThread

    ''' <summary>
    ''' Runs for each case's new test object. The fixture's own guard keeps the switch to the first
    ''' call, so the values saved for restoring are the seeded ones, not values already switched.
    ''' </summary>
    Public Sub New(ui As MenuThread)
        Me.ui = ui
        ui.SwitchSettingsOn()
    End Sub

    ''' <summary>Every MenuID of the seed's M_ZaiMenuControl rows.</summary>
    Public Shared Iterator Function MenuIDs() As IEnumerable(Of Object())
        ' The cases come from the seed script's text in the repository's db folder, not from the
        ' running database.
        Dim seed As String = File.ReadAllText(Path.Combine(SqlServerFixture.RepositoryRoot(), "db", "seed.sql"))
        ' Captures the second N'...' literal of each M_ZaiMenuControl insert, which is the MenuID.
        ' For example, VALUES (N'X', N'mnuSpShiwakeList', ... yields mnuSpShiwakeList. An insert
        ' written in any other shape, or whose MenuID holds an apostrophe, gives no case.
        For Each m As Match In Regex.Matches(seed, "INSERT INTO M_ZaiMenuControl \([^)]*\) VALUES \(N'[^']*', N'([^']*)'")
            Yield New Object() {m.Groups(1).Value}
        Next
    End Function

    <Theory, MemberData(NameOf(MenuIDs))>
    Public Sub MenuButtonOpensItsScreen(menuID As String)
        ' An entry whose reason starts with "hangs:" is not pressed at all. A timeout marks the
        ' whole fixture as stuck, and every later case would then fail with it.
        If KnownGaps.Any(Function(g) g.StartsWith(menuID & ": hangs:")) Then Return
        ' The press runs on the menu's thread with 90 seconds to finish. Run turns a timeout or an
        ' exception into failure text as well.
        Dim failure As String = ui.Run(Function() ui.Press(menuID), TimeSpan.FromSeconds(90))
        ' Entries are matched on the MenuID followed by a colon, so an ID that is a prefix of
        ' another (mnuFtMappingReceiptInput and mnuFtMappingReceiptInput2) never picks the wrong
        ' entry.
        If KnownGaps.Any(Function(g) g.StartsWith(menuID & ":")) Then
            ' A known gap must still fail. Once its screen opens, the assertion asks for the entry
            ' to be removed.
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

        ''' <summary>
        ''' Stays Nothing until the first Run starts the thread. Dispose checks it to know whether
        ''' there is a loop to end.
        ''' </summary>
        Private uiThread As Thread
        ''' <summary>
        ''' Set by the first timeout and never cleared. From then on, every Run returns it at once
        ''' without posting to the thread.
        ''' </summary>
        Private hung As String
        ''' <summary>
        ''' A hidden control created on the UI thread only so that BeginInvoke can post work into
        ''' that thread's loop.
        ''' </summary>
        Private invoker As Control
        ''' <summary>
        ''' Created by Press on demand and kept across presses, so one menu and its sign-in serve
        ''' many cases. CloseMenu and Dispose close it.
        ''' </summary>
        Private menu As frmZaiFwMenu
        ''' <summary>
        ''' Titles and texts of the non-screen modal boxes that the timer closed during the current
        ''' press or run.
        ''' </summary>
        Private ReadOnly messages As New List(Of String)()
        ''' <summary>
        ''' Names of FormBase screens that the timer found shown modally. Press adds them to the
        ''' names it matches against FormID.
        ''' </summary>
        Private ReadOnly dialogs As New List(Of String)()
        ''' <summary>
        ''' Collects what the program writes to Trace and the UI thread's unhandled exceptions. Any
        ''' line in it makes a press fail.
        ''' </summary>
        Private ReadOnly errors As New Recorder()

        ''' <summary>Runs the work on the menu's thread; returns its result or the timeout/exception as text.</summary>
        Public Function Run(work As Func(Of String), timeout As TimeSpan) As String
            ' After a timeout the thread may still be blocked in the old work, so nothing new is
            ' posted to it.
            If hung IsNot Nothing Then Return hung
            ' The thread and its loop start on the first call only.
            If uiThread Is Nothing Then Start()
            Dim result As String = Nothing
            ' Set on the UI thread when the work ends, whether it returned or threw. The test
            ' thread reads result only after this is set.
            Dim done As New ManualResetEventSlim()
            ' BeginInvoke queues the work on the menu thread's loop and returns at once, so the
            ' test thread can wait with a limit instead of blocking.
            invoker.BeginInvoke(New MethodInvoker(Sub()
                                                      ' A timeout names the boxes of this case only, not those closed in earlier cases
                                                      messages.Clear()
                                                      Try
                                                          result = work()
                                                      Catch ex As Exception
                                                          ' An exception from the work is shortened by
                                                          ' Describe, the same form Press uses for traced
                                                          ' errors.
                                                          result = Describe(ex.ToString())
                                                      Finally
                                                          done.Set()
                                                      End Try
                                                  End Sub))
            ' The work ended in time: its own result is returned, Nothing meaning success.
            If done.Wait(timeout) Then Return result
            ' The menu's thread is stuck and its menu holds the office's lock, so later presses can't run.
            hung = "the menu stopped answering in an earlier case"
            ' The timeout text lists the boxes closed in this case and appends every thread's
            ' stack, so the frame where the menu thread stopped can be found.
            Return String.Format("no answer within {0}s; messages: {1}{2}{3}", timeout.TotalSeconds, String.Join(" | ", messages), vbLf, ThreadDump())
        End Function

        ''' <summary>
        ''' These C library imports let the test point the process's standard output (descriptor 1)
        ''' at a file and send a signal to its own process.
        ''' </summary>
        <Runtime.InteropServices.DllImport("libc")> Private Shared Function dup(fd As Integer) As Integer
        End Function
        <Runtime.InteropServices.DllImport("libc")> Private Shared Function dup2(fd As Integer, target As Integer) As Integer
        End Function
        <Runtime.InteropServices.DllImport("libc")> Private Shared Function fflush(stream As IntPtr) As Integer
        End Function
        ''' <summary>
        ''' Used with signal 3, which is SIGQUIT on Linux.
        ''' </summary>
        <Runtime.InteropServices.DllImport("libc")> Private Shared Function kill(pid As Integer, signal As Integer) As Integer
        End Function
        <Runtime.InteropServices.DllImport("libc")> Private Shared Function close(fd As Integer) As Integer
        End Function

        ''' <summary>
        ''' Every thread's stack as Mono prints it on SIGQUIT to standard output, caught in a file for a few seconds,
        ''' so a stuck menu thread names the frame it stopped in.
        ''' </summary>
        Private Shared Function ThreadDump() As String
            Dim dumpFile As String = Path.GetTempFileName()
            Using dump As New FileStream(dumpFile, FileMode.Create)
                ' Keeps a duplicate of the current standard output so it can be put back after the
                ' dump.
                Dim standardOutput As Integer = dup(1)
                ' fflush with a null stream flushes every open C output stream, so text buffered
                ' before the switch goes to the old output and not into the dump.
                fflush(IntPtr.Zero)
                ' Descriptor 1 now refers to the dump file. On this platform the FileStream's
                ' handle is an OS file descriptor, which is why its integer value can be passed to
                ' dup2.
                dup2(dump.SafeFileHandle.DangerousGetHandle().ToInt32(), 1)
                ' SIGQUIT sent to this process makes the runtime print every thread's stack to
                ' standard output, which is now the file.
                kill(Process.GetCurrentProcess().Id, 3)
                ' Nothing signals when the dump is complete, so a fixed five seconds is waited.
                ' Output arriving later goes to the restored output.
                Thread.Sleep(5000)
                fflush(IntPtr.Zero)
                ' Puts the saved descriptor back on 1, then closes the duplicate, which is no
                ' longer needed.
                dup2(standardOutput, 1)
                close(standardOutput)
            End Using
            ' The file is read after the FileStream is closed, then deleted, so each timeout
            ' leaves no temporary file behind.
            Dim text As String = File.ReadAllText(dumpFile)
            File.Delete(dumpFile)
            Return text
        End Function

        ''' <summary>
        ''' The client's own settings that offer pages of jobs (departments, cash flow and its calculation period,
        ''' business kinds, the one-year transfer, the fintech page): switched on for this run as its user does in the basic settings,
        ''' put back at its end. Option licences stay as seeded.
        ''' </summary>
        Private Shared ReadOnly Settings As Object()() = {
            New Object() {"M_ZaiBasicInfo", "BumonKanriShiyoKbn", True},
            New Object() {"M_ZaiBasicInfo", "CFShiyoKbn", True},
            New Object() {"M_ZaiBasicInfo", "KeisanKikankbn", "1"},
            New Object() {"M_ZaiBasicInfo", "JigyobunruiHohoKbn", "1"},
            New Object() {"M_ZaiBasicInfo", "DirectDebitKbn", "2"},
            New Object() {"M_ZaiBasicInfo", "FintechShiyoKbn", True},
            New Object() {"M_CmmKomonsakiInfo", "JigyobunruiKbn", True}}
        ''' <summary>
        ''' The values the settings held before the switch, as Switch returns them. Nothing means
        ''' nothing was switched, and Dispose restores the settings only when this is set.
        ''' </summary>
        Private seeded As Object()

        ''' <summary>Switches the settings on (once) for the menu jobs' own run; the shared UI thread leaves them as seeded.</summary>
        Public Sub SwitchSettingsOn()
            If seeded Is Nothing Then seeded = ClientSettings.Switch(Settings)
        End Sub

        Private Sub Start()
            ' Held until the loop thread has created invoker, so Run never posts through a control
            ' that doesn't exist yet.
            Dim ready As New ManualResetEventSlim()
            uiThread = New Thread(Sub()
                                    ' The control must be created on the loop thread, because
                                    ' BeginInvoke runs work on the thread that owns the control's
                                    ' handle.
                                    invoker = New Control()
                                    invoker.CreateControl()
                                    ' Reading Handle forces the window handle to exist;
                                    ' BeginInvoke on a control without a handle throws.
                                    Dim handle As IntPtr = invoker.Handle
                                    ' A Windows Forms timer ticks through this thread's message
                                    ' loop every 200 ms, even inside a modal dialog's own loop.
                                    ' That is how modal boxes get closed while a press is waiting
                                    ' in ShowDialog.
                                    Dim watch As New System.Windows.Forms.Timer() With {.Interval = 200}
                                    AddHandler watch.Tick, AddressOf CloseModalForms
                                    watch.Start()
                                    ' With a handler attached, unhandled exceptions from this
                                    ' thread's event handlers are recorded instead of showing the
                                    ' default error dialog.
                                    AddHandler Application.ThreadException, Sub(s, e) errors.WriteLine(e.Exception.ToString())
                                    ready.Set()
                                    ' Run with no form keeps the loop going until ExitThread is
                                    ' called or the thread is ended.
                                    Application.Run()
                                End Sub)
            ' Windows Forms needs a single-threaded apartment for its COM-based parts, such as the
            ' clipboard and common dialogs.
            uiThread.SetApartmentState(ApartmentState.STA)
            ' A background thread doesn't keep the test process alive if it can't be ended.
            uiThread.IsBackground = True
            uiThread.Start()
            ready.Wait()
            ' A new thread starts without a menu; the first press creates one.
            menu = Nothing
            ' Guarded so that a second start doesn't add the listener twice, which would record
            ' every traced line twice.
            If Not Trace.Listeners.Contains(errors) Then Trace.Listeners.Add(errors)
        End Sub

        ''' <summary>A screen shown modally counts as opened; any other modal box is a message.</summary>
        Private Sub CloseModalForms(sender As Object, e As EventArgs)
            ' Copied to an array first, because closing a form changes OpenForms during the loop.
            For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                ' Only modal forms owned by this thread are handled. A form of another thread
                ' can't be closed from here.
                If f.Modal AndAlso Not f.InvokeRequired Then
                    If TypeOf f Is FormBase Then
                        ' Recorded by Name, the value that Press compares with the row's FormID.
                        dialogs.Add(f.Name)
                    Else
                        messages.Add(f.Text & ": " & String.Join(" ", TextsOf(f)))
                    End If
                    ' A Yes/No question can't be closed without an answer: it is answered No.
                    Dim no As Button = f.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text = "No" OrElse b.DialogResult = DialogResult.No)
                    ' Screens are closed outright. A message box is answered with its No button
                    ' when it has one, and otherwise closed, which leaves a modal dialog with a
                    ' Cancel result.
                    If no IsNot Nothing AndAlso Not TypeOf f Is FormBase Then no.PerformClick() Else f.Close()
                End If
            Next
        End Sub

        ''' <summary>The box's texts: its controls' and, where it draws its message itself, its string fields.</summary>
        Private Shared Function TextsOf(f As Form) As IEnumerable(Of String)
            ' Private string fields are read by reflection from the box's own type. Null and empty
            ' texts are dropped, so the message lists only real words.
            Return f.Controls.Cast(Of Control)().Select(Function(c) c.Text).Concat(
                f.GetType().GetFields(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
                Where(Function(x) x.FieldType Is GetType(String)).Select(Function(x) CStr(x.GetValue(f)))).
                Where(Function(t) Not String.IsNullOrEmpty(t))
        End Function

        ''' <summary>Closes the menu this thread opened (and with it the office's lock), so that a later start can sign in.</summary>
        Public Function CloseMenu() As String
            ' There is nothing to close when no menu was created or it is already disposed.
            If menu IsNot Nothing AndAlso Not menu.IsDisposed Then
                menu.Close()
                ' A menu that still counts a screen as open only hides itself (its Closing handler):
                ' its lock then goes the way its own close releases it.
                If Not menu.IsDisposed Then
                    ' Runs only for a menu still alive after Close. A menu that did close is left
                    ' to release its lock in its own close.
                    menu.ReleaseExclusion()
                    menu.Dispose()
                End If
            End If
            ' Returns Nothing so the method fits Run's Func(Of String) and reads as success.
            Return Nothing
        End Function

        ''' <summary>Presses the menu button of the MenuID; returns Nothing when its screen opened without an exception.</summary>
        Public Function Press(menuID As String) As String
            ' Clears what earlier presses and the timer collected, so this result names only this
            ' press's boxes, screens and traces.
            messages.Clear()
            dialogs.Clear()
            errors.Lines.Clear()
            ' A menu closed or disposed in an earlier case is replaced by a new one, which signs
            ' in again.
            If menu Is Nothing OrElse menu.IsDisposed Then
                menu = Program.CreateMenu()
                menu.Show()
                ' DoEvents lets the menu's start-up messages run before the menu is checked.
                Application.DoEvents()
                ' A menu that closes itself while starting reports what it showed and traced,
                ' instead of pressing a button on a dead form.
                If menu.IsDisposed Then Return "the menu closed while starting: " & String.Join(" | ", messages.Concat(errors.Lines))
                ' Boxes and traces from start-up are dropped so they don't count against the first
                ' button pressed.
                messages.Clear()
                errors.Lines.Clear()
            End If
            ' Looks up the menu's loaded copy of M_ZaiMenuControl, not the seed. SingleOrDefault
            ' throws if the menu holds two rows with one ID, and Run reports that.
            Dim row As DataRow = menu.MenuData.M_ZaiMenuControl.Rows.Cast(Of DataRow)().SingleOrDefault(Function(r) r("MenuID").ToString() = menuID)
            If row Is Nothing Then Return "the menu has no M_ZaiMenuControl row"
            ' An empty FormID means the row works through its MethodName rather than a named
            ' screen. The check below then accepts any opened form.
            Dim formID As String = row("FormID").ToString()
            ' The forms open before the click, so that the forms the click opened can be told
            ' apart.
            Dim before As Form() = Application.OpenForms.Cast(Of Form)().ToArray()
            Dim notOffered As String = Nothing
            ' When OwnButton gives no button, the text it left in notOffered becomes the press's
            ' result.
            Dim button As ZaiFwMenuButton = BMenuJob.OwnButton(menu, menuID, notOffered)
            If button Is Nothing Then Return notOffered
            button.PerformClick()
            ' DoEvents runs what the click posted, so a screen opened with Show is listed below. A
            ' modal screen was already counted by the timer during the click.
            Application.DoEvents()
            ' Disposed forms are left out, so a screen that opened and closed itself during the
            ' click counts only if the timer saw it.
            Dim opened As Form() = Application.OpenForms.Cast(Of Form)().Where(Function(f) Not before.Contains(f) AndAlso Not f.IsDisposed).ToArray()
            ' The names matched against FormID: forms still open plus the modal screens the timer
            ' already closed.
            Dim names As String() = opened.Select(Function(f) f.Name).Concat(dialogs).ToArray()
            ' For the failure text: each opened form's type, plus its Name where it differs from
            ' the type name.
            Dim seen As String = String.Join(", ", opened.Select(Function(f) f.GetType().Name & If(f.Name = f.GetType().Name, "", " named " & f.Name)).Concat(dialogs))
            ' Forms are closed newest first, so a child closes before the form that opened it. A
            ' form still alive after Close and its messages is disposed.
            For Each f As Form In opened.Reverse()
                f.Close()
                Application.DoEvents()
                If Not f.IsDisposed Then f.Dispose()
            Next
            ' With no FormID any opened form counts as shown. Otherwise the FormID must be among
            ' the names, ignoring case. For example, FormID frmA is shown if frmA opened or was
            ' counted as a modal screen.
            Dim shown As Boolean = If(formID = "", names.Any(), names.Contains(formID, StringComparer.OrdinalIgnoreCase))
            ' An error box the program shows without a trace (its log flag off) counts as an error too.
            If shown AndAlso errors.Lines.Count = 0 AndAlso Not messages.Any(Function(m) m.Contains("例外") OrElse m.Contains("エラーが発生")) Then Return Nothing
            ' The text starts with the traced error, or is empty when the screen showed but a box
            ' reported an error, or reads "no screen opened". Boxes and opened forms follow. For
            ' example, with no trace, no screen and one box, the result is "no screen opened;
            ' messages: ...".
            Return If(errors.Lines.Count > 0, Describe(String.Join(Environment.NewLine, errors.Lines)),
                      If(shown, "", "no screen opened")) &
                   If(messages.Count > 0, "; messages: " & String.Join(" | ", messages), "") &
                   If(seen = "", "", "; opened: " & seen)
        End Function

        ''' <summary>The innermost exception's type and first line, and where it was thrown.</summary>
        Private Shared Function Describe(text As String) As String
            Dim lines As String() = text.Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)
            ' The first line naming an exception starts the outermost one; it may carry inner
            ' exceptions after arrows.
            Dim i As Integer = Array.FindIndex(lines, Function(l) l.Contains("Exception"))
            ' Text with no exception line is returned whole.
            If i < 0 Then Return text
            ' In "A ---> B ---> C", the last arrow marks the innermost exception. The six
            ' characters of the arrow are skipped and its text is kept.
            Dim inner As Integer = lines(i).LastIndexOf(" ---> ")
            ' The first frame after that line in the program's own namespace is where the
            ' innermost exception was thrown, skipping framework frames.
            Dim at As String = lines.Skip(i + 1).FirstOrDefault(Function(l) l.TrimStart().StartsWith("at Jalnorex."))
            ' The regex drops the IL offset " [0x..." or the argument list " (..." and everything
            ' after it, leaving only "at Namespace.Type.Method" in brackets.
            Return If(inner >= 0, lines(i).Substring(inner + 6), lines(i)).Trim() & If(at Is Nothing, "", " (" & Regex.Replace(at.Trim(), " \[0x.*| \(.*", "") & ")")
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            ' Removed first, so nothing the closing menu traces is recorded any more.
            Trace.Listeners.Remove(errors)
            ' The settings are put back even when the thread never started or hung.
            If seeded IsNot Nothing Then ClientSettings.Restore(Settings, seeded)
            ' A hung thread can't run posted work, so it is left behind as a background thread.
            If uiThread Is Nothing OrElse hung IsNot Nothing Then Return
            ' Closing the menu frees the office's lock for the next start in the collection. ExitThread closes the thread's
            ' forms, but Mono posts its quit to the queue of the thread that first opened the display, which in a test
            ' process is mostly another one: the loop would go on, so the thread is ended here.
            invoker.BeginInvoke(New MethodInvoker(Sub()
                                                      If menu IsNot Nothing AndAlso Not menu.IsDisposed Then menu.Close()
                                                      Application.ExitThread()
                                                      ' Aborting the loop thread ends Application.Run even
                                                      ' when ExitThread's quit message went to another
                                                      ' thread's queue.
                                                      Thread.CurrentThread.Abort()
                                                  End Sub))
            ' Waits up to 30 seconds. A thread still running after that is a background thread and
            ' doesn't hold the process open.
            uiThread.Join(TimeSpan.FromSeconds(30))
        End Sub

        ''' <summary>
        ''' Each Write or WriteLine call becomes one entry, so Lines counts calls, not text lines.
        ''' Press fails on any entry at all.
        ''' </summary>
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
