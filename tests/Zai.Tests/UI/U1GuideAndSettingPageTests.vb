' Drives the program's guides, output-style pages, detailed slip search, account box and user-menu
' setting screen on the shared UI thread, each inside a menu started for that case. Every case
' goes through Watch. Watch hooks Application.ThreadException and a trace listener, and reads the
' MenuThread's private messages and dialogs lists by reflection. It turns the first exception,
' error box or, failing those, trace output into the failure string the test checks. The work may
' call mark to drop what was recorded up to that point, so an opener's own load does not count
' against the case. Account-box cases share WithKamokuBox, and protected event methods are raised
' through Raise; tests that change database rows put them back in Finally before their asserts.
Imports System.Threading
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.UI

''' <summary>
''' The guides and setting pages of the UI base parts, opened the way the program opens them (U1, session 5):
''' each guide of 089 through its input control (the control's Load hands the screen to the guide and runs
''' InitializeGuide, DisplayGuide then shows the guide's list), each output-style page of 058 in its host
''' frmZaiFw2PrintStyleInput opened from the output screen whose type picks the page, and the detailed slip
''' search from the [詳細検索] button of the slip search control of an output screen.
''' Each must show without an exception or an error box (and a page's guide panel not the Designer's placeholder digits). Then the rules the account box and its guide hold
''' for input (code/ID conversion, the unknown-code check, leading zeros, Enter/Esc in the guide), and the
''' work of the user-menu setting screen (mnuFwUserMenuSettei).
''' </summary>
<Collection("Database")>
Public Class U1GuideAndSettingPageTests

    ''' <summary>The guide input controls of 089 (each holds one frmZaiFw*Guide).</summary>
    Public Shared Iterator Function GuideControls() As IEnumerable(Of Object())
        ' Each name is looked up by reflection in the Jalnorex.Ixvorio.Zai.Fw.UI namespace of the
        ' assembly that holds frmZaiFwMenu, so it must be the exact class name.
        Yield New Object() {"ZaiFwBumonIDTextEditor"}          ' frmZaiFwBumonGuide
        Yield New Object() {"ZaiFwChoseiKamokuTextEditor"}     ' frmZaiFwChoseiKamokuGuide
        Yield New Object() {"ZaiFwChoseiKbnTextEditor"}        ' frmZaiFwChoseiNyuryokuGuide
        Yield New Object() {"ZaiFwGenponKamokuIDTextEditor"}   ' frmZaiFwGenponKamokuGuide
        Yield New Object() {"ZaiFwGokeiKamokuIDTextEditor"}    ' frmZaiFwGokeiKamokuGuide
        Yield New Object() {"ZaiFwHojoIDTextEditor"}           ' frmZaiFwHojoKamokuGuide
        Yield New Object() {"ZaiFwKamokuIDTextEditor"}         ' frmZaiFwKamokuGuide
        Yield New Object() {"ZaiFwKazeiKbnTextEditor"}         ' frmZaiFwKazeiKbnGuide
        Yield New Object() {"ZaiFwTsukiAppointTextEditor"}     ' frmZaiFwShiwakeGuide
    End Function

    ''' <summary>
    ''' xUnit runs this once for every row GuideControls yields, passing the row's single element as
    ''' controlName.
    ''' </summary>
    <Theory, MemberData(NameOf(GuideControls))>
    Public Sub GuideShowsFromItsInputControl(controlName As String)
        ' shown and failure are set inside the UI-thread lambdas and only checked by the asserts
        ' after the run.
        Dim shown As Boolean
        Dim failure As String = Nothing
        UiThread.Run(Sub()
                         failure = Watch(Sub(menu, mark)
                                             ' The host is a plain frmZaiFwFormBase given the
                                             ' menu's UserContext, so the control's Load finds a
                                             ' screen with a context to pass on. Using disposes
                                             ' the host, and with it the editor it contains.
                                             Using host As New frmZaiFwFormBase() With {.UserContext = menu.UserContext}
                                                 ' Passing True makes GetType throw on a misspelt
                                                 ' name, which Watch records as the case's failure,
                                                 ' instead of handing Nothing to CreateInstance.
                                                 Dim editor As Control = CType(Activator.CreateInstance(GetType(frmZaiFwMenu).Assembly.GetType("Jalnorex.Ixvorio.Zai.Fw.UI." & controlName, True)), Control)
                                                 host.Controls.Add(editor)
                                                 ' Showing the host owned by the menu raises the
                                                 ' editor's Load, and the DoEvents after it lets that
                                                 ' Load finish before DisplayGuide is called.
                                                 host.Show(menu)
                                                 Application.DoEvents()
                                                 ' DisplayGuide is called late-bound because editor
                                                 ' is only typed as Control; a control without such a
                                                 ' public method throws, and Watch reports that.
                                                 CallByName(editor, "DisplayGuide", CallType.Method)
                                                 Application.DoEvents()
                                                 ' A guide counts only if some open
                                                 ' JalnorexGuideForm2 is visible, so a guide that was
                                                 ' built but never shown leaves shown False.
                                                 shown = Application.OpenForms.OfType(Of JalnorexGuideForm2)().Any(Function(f) f.Visible)
                                                 ' Guides are closed while the host still exists, so
                                                 ' none is left among the open forms that later cases
                                                 ' look through.
                                                 CloseGuides()
                                             End Using
                                         End Sub)
                     End Sub)
        ' failure is asserted first, so an exception or box explains the case before the vaguer
        ' no-list message can.
        Assert.True(failure Is Nothing, controlName & ": " & failure)
        Assert.True(shown, controlName & ": no guide list shown")
    End Sub

    ''' <summary>Each output-style page of 058 and an output screen of the program whose F6 hosts it.</summary>
    Public Shared Iterator Function SettingPages() As IEnumerable(Of Object())
        ' The second name must equal the owner screen's runtime type name, because
        ' SettingPageShowsInItsHost finds the opened screen by GetType().Name.
        Yield New Object() {"frmZaiFw2FuriKaeDenpyoYoshikiSettei", "frmZaiSwFurikaeDenpyoOutput"}
        Yield New Object() {"frmZaiFw2ShiwakeNikkichoYoshikiSettei", "frmZaiGtShiwakeNikkichoOutput"}
        Yield New Object() {"frmZaiFw2SoKanjoMotochoYoshikiSettei", "frmZaiGtMotochoOutput"}
        Yield New Object() {"frmZaiFw2ShisanhyoYoshikiSettei", "frmZaiGtShisanhyoOutput"}
        Yield New Object() {"frmZaiFw2NikiHikakuShisanhyoYoshikiSettei", "frmZaiGtNikiHikakuShisanhyoOutput"}
        Yield New Object() {"frmZaiFw2RengetsuTaishakuYoshikiSettei", "frmZaiGtRengetsuTaishakuOutput"}
        Yield New Object() {"frmZaiFw2RengetsuSonnekiYoshikiSettei", "frmZaiGtRengetsuSonnekiOutput"}
        ' All these pages share one owner screen, so the loop yields one row per page, each with
        ' frmZaiKbKeieiBunsekiOutput as its second element.
        For Each page As String In {"frmZaiFw2KeieiBunsekiOutputList", "frmZaiFw2KeieiHyoshiYoshikiSettei", "frmZaiFw2EigyoNaiyoShirabeYoshikiSettei",
                                    "frmZaiFw2KeieiNaiyoShirabeYoshikiSettei", "frmZaiFw2ShikinguriJikokinyu1YoshikiSettei", "frmZaiFw2ShikinguriJikokinyu2YoshikiSettei",
                                    "frmZaiFw2RengetsuGenkaiRiekiYoshikiSettei", "frmZaiFw2GokiHikakuGenkaiRiekiYoshikiSettei", "frmZaiFw2YoyakuGokiBSPLYoshikiSettei",
                                    "frmZaiFw2RengetsuSonnekihyoYoshikiSettei",
                                    "frmZaiFw2HikakuSonnekiBunkitenSettei", "frmZaiFw2GyosekiSuiiSettei", "frmZaiFw2BsPlKoseiSettei",
                                    "frmZaiFw2SankiHikakuBsKoseiSettei", "frmZaiFw2SankiHikakuPlKoseiSettei", "frmZaiFw2ZChartSettei",
                                    "frmZaiFw2SankiTsukibetsuSettei", "frmZaiFw2GokiUriageRiekiKankeiSettei"}
            Yield New Object() {page, "frmZaiKbKeieiBunsekiOutput"}
        Next
        Yield New Object() {"frmZaiFw2KessanYoshikiSettei", "frmZaiKsOutput"}
        Yield New Object() {"frmZaiFw2SankiHikakuSonnekiYoshikiSettei", "frmZaiKsSankiHikakuSonnekiOutput"}
        Yield New Object() {"frmZaiFw2GokiTaihiTaishakuYoshikiSettei", "frmZaiKsGokiTaihiTaishakuOutput"}
        Yield New Object() {"frmZaiFw2GokiTaihiSonnekiYoshikiSettei", "frmZaiKsGokiTaihiSonnekiOutput"}
        Yield New Object() {"frmZaiFw2YosanKanriYoshikiSettei", "frmZaiKaYosanKanriOutput"}
        Yield New Object() {"frmZaiFw2KessanKomokuYoshikiSettei", "frmZaiKbKessanKomokuOutput"}
        Yield New Object() {"frmZaiFw2ShKeisanUchiwakeYoshikiSettei", "frmZaiShKeisanOutput"}
        Yield New Object() {"frmZaiFw2ShKamokuShukeihyoYoshikiSettei", "frmZaiShKamokuShukeihyoOutput"}
        Yield New Object() {"frmZaiFw2CheckListYoshikiSettei", "frmZaiSwCheckListOutput"}
        Yield New Object() {"frmZaiFw2ShohyoHozonchoYoshikiSettei", "frmZaiShShohyoHozonchoOutput"}
        Yield New Object() {"frmZaiFw2ShohizeiKamokuUchiwakeYoshikiSettei", "frmZaiShKamokuOutput"}
        Yield New Object() {"frmZaiFw2DaichoYoshikiSettei", "frmZaiPjDaichoOutput"}
    End Function

    ''' <summary>
    ''' The host is stepped forward with MoveNext from whatever page it shows first until the wanted
    ''' page is current. The case fails if that page is never reached or its guide panel shows the
    ''' placeholder digits.
    ''' </summary>
    <Theory, MemberData(NameOf(SettingPages))>
    Public Sub SettingPageShowsInItsHost(pageName As String, ownerName As String)
        ' shownPage stays Nothing when the host has no current page, which the check after the run
        ' reports as "no page".
        Dim shownPage As String = Nothing, guide As String = Nothing
        Dim failure As String = Nothing
        UiThread.Run(Sub()
                         failure = Watch(Sub(menu, mark)
                                             ' The open forms are copied before Open, so the owner
                                             ' is found as the first form not in that copy with
                                             ' the given type name; First throws if Open showed no
                                             ' such form.
                                             Dim before As Form() = Application.OpenForms.Cast(Of Form)().ToArray()
                                             FormController.Instance.Open(ownerName, menu, Nothing)
                                             Dim owner As Form = Application.OpenForms.Cast(Of Form)().First(Function(f) Not before.Contains(f) AndAlso f.GetType().Name = ownerName)
                                             ' From here on, only what the host and its pages do
                                             ' can fail the case; the owner's own opening is
                                             ' dropped.
                                             mark()
                                             ' Not closed: the host saves changed styles when it closes; this only shows the page.
                                             Dim host As New frmZaiFw2PrintStyleInput() With {.UserContext = menu.UserContext}
                                             Try
                                                 host.Show(owner)
                                                 Application.DoEvents()
                                                 Dim lastPage As TreePageBase2 = Nothing
                                                 ' The loop ends at the wanted page, when there is no
                                                 ' current page, or when MoveNext left the same page
                                                 ' current because that page would not be left.
                                                 ' Without the lastPage check a page holding an input
                                                 ' error would keep the loop going forever.
                                                 While host.CurrentPage IsNot Nothing AndAlso host.CurrentPage.Name <> pageName AndAlso host.CurrentPage IsNot lastPage
                                                     lastPage = host.CurrentPage
                                                     ' This page is left only with one of its two statements to print: the user keeps
                                                     ' the sales statement (the seeded style's choice), as its message asks.
                                                     If lastPage.Name = "frmZaiFw2RengetsuSonnekihyoYoshikiSettei" Then
                                                         ' Single throws if the page has no such radio button
                                                         ' or more than one, and Watch then reports that as
                                                         ' the failure.
                                                         DirectCast(lastPage.Controls.Find("optKbRengetsuSonnekiEigyoOutput0", True).Single(), RadioButton).Checked = True
                                                     End If
                                                     ' A box an earlier page showed when it came up is that page's case, not this one's
                                                     mark()
                                                     ' DoEvents after MoveNext lets the next page load
                                                     ' before the loop condition reads CurrentPage again.
                                                     host.MoveNext()
                                                     Application.DoEvents()
                                                 End While
                                                 ' The name is taken only when a page is current; a
                                                 ' host with no page leaves shownPage Nothing.
                                                 If host.CurrentPage IsNot Nothing Then shownPage = host.CurrentPage.Name
                                                 ' the page's guide panel shows its guide text (M_FwkFixGuide by the page's name), not the Designer's placeholder digits
                                                 If host.CurrentPage IsNot Nothing Then guide = String.Concat(host.CurrentPage.Controls.OfType(Of JalnorexFixGuide)().Select(Function(g) g.Controls(0).Text))
                                             Finally
                                                 ' This runs even when a page throws: the host is
                                                 ' disposed, the owner closed and messages pumped, so
                                                 ' no form of this case is left open for the next
                                                 ' one.
                                                 host.Dispose()
                                                 owner.Close()
                                                 Application.DoEvents()
                                             End Try
                                         End Sub)
                     End Sub)
        ' These checks run after the UI work and only set failure when Watch saw nothing, so an
        ' exception or box stays the reported cause.
        If failure Is Nothing AndAlso shownPage <> pageName Then failure = "the host showed " & If(shownPage, "no page")
        ' guide joins the first child's text of every JalnorexFixGuide on the page; a page with
        ' none gives an empty string and cannot fail this check.
        If failure Is Nothing AndAlso If(guide, "").Contains("１２３４５６７８９０") Then failure = "its guide shows the placeholder digits"
        ' A page listed as "name: reason" is expected to fail; if it now shows, this assert fails
        ' so its entry gets taken out. The colon in the match keeps a page name from matching an
        ' entry for a longer name that starts with it.
        If KnownPageGaps.Any(Function(g) g.StartsWith(pageName & ":")) Then
            Assert.True(failure IsNot Nothing, pageName & " shows now: take it out of KnownPageGaps.")
        Else
            ' For every other page, any failure from the walk, the page check or the guide check
            ' fails the case with the page's name.
            Assert.True(failure Is Nothing, pageName & ": " & failure)
        End If
    End Sub

    ''' <summary>Pages that don't show yet ("page: reason"). This list only shrinks.</summary>
    Private Shared ReadOnly KnownPageGaps As String() = {
    }

    ''' <summary>
    ''' A client with no output style saved yet (no M_ZaiOutputStyle row, moved aside here): the receipt book's style page
    ''' shows with its Designer choices, and closing the host hands nothing to store and shows no error box.
    ''' </summary>
    <Fact>
    Public Sub StylePageOfAClientWithNoStyleRowClosesWithoutAnError()
        Dim failure As String = Nothing
        ' Moving client 0001's row with NaibuID 1 to -1 leaves that client with no style row for
        ' the case; the same statement with the two values swapped in Finally moves it back even
        ' if the run throws.
        Db.Exec("UPDATE M_ZaiOutputStyle SET NaibuID = @p0 WHERE JimushoID = '0001' AND NaibuID = @p1", -1, 1)
        Try
            UiThread.Run(Sub()
                             failure = Watch(Sub(menu, mark)
                                                 Dim before As Form() = Application.OpenForms.Cast(Of Form)().ToArray()
                                                 ' This is the owner SettingPages pairs with
                                                 ' frmZaiFw2ShohyoHozonchoYoshikiSettei, the receipt
                                                 ' book's style page.
                                                 FormController.Instance.Open("frmZaiShShohyoHozonchoOutput", menu, Nothing)
                                                 Dim owner As Form = Application.OpenForms.Cast(Of Form)().First(Function(f) Not before.Contains(f) AndAlso f.GetType().Name = "frmZaiShShohyoHozonchoOutput")
                                                 ' What the owner's own opening recorded is dropped,
                                                 ' so only the host's show and close can fail the
                                                 ' case.
                                                 mark()
                                                 Dim host As New frmZaiFw2PrintStyleInput() With {.UserContext = menu.UserContext}
                                                 Try
                                                     host.Show(owner)
                                                     Application.DoEvents()
                                                     ' Unlike SettingPageShowsInItsHost, the host is
                                                     ' closed here, since the case is about what closing
                                                     ' hands to storage; an error box raised then reaches
                                                     ' Watch's messages.
                                                     host.Close()
                                                     Application.DoEvents()
                                                 Finally
                                                     host.Dispose()
                                                     owner.Close()
                                                     Application.DoEvents()
                                                 End Try
                                             End Sub)
                         End Sub)
        Finally
            Db.Exec("UPDATE M_ZaiOutputStyle SET NaibuID = @p0 WHERE JimushoID = '0001' AND NaibuID = @p1", 1, -1)
        End Try
        ' Asserted after Finally has restored the row, so a failing case still leaves the table as
        ' it was.
        Assert.True(failure Is Nothing, failure)
    End Sub

    <Fact>
    Public Sub DetailedSlipSearchOpensFromTheSlipSearchButton()
        ' dialogs receives the names of the modal screens recorded during this run; Watch adds
        ' only those that came after it started.
        Dim dialogs As New List(Of String)()
        Dim failure As String = Nothing
        UiThread.Run(Sub()
                         failure = Watch(Sub(menu, mark)
                                             Dim before As Form() = Application.OpenForms.Cast(Of Form)().ToArray()
                                             FormController.Instance.Open("frmZaiSwFurikaeDenpyoOutput", menu, Nothing)
                                             ' Here the screen is simply the first form not open
                                             ' before, whatever its type.
                                             Dim screen As Form = Application.OpenForms.Cast(Of Form)().First(Function(f) Not before.Contains(f))
                                             Try
                                                 Application.DoEvents()
                                                 ' AllControls walks the whole control tree, so the
                                                 ' slip search control is found however deep the
                                                 ' output screen nests it; First throws if there is
                                                 ' none.
                                                 Dim search As ZaiFwSlipSearch = AllControls(screen).OfType(Of ZaiFwSlipSearch)().First()
                                                 Dim button As Control = search.Controls.Find("btnDetailedSearch", True)(0)
                                                 ' OnClick is protected, so it is invoked through
                                                 ' reflection; this runs the button's Click handlers
                                                 ' directly, as a click would.
                                                 GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(button, New Object() {EventArgs.Empty})
                                             Finally
                                                 ' The screen is closed in Finally, so a missing
                                                 ' control or a throwing handler still leaves no
                                                 ' screen behind.
                                                 screen.Close()
                                                 Application.DoEvents()
                                             End Try
                                         End Sub, dialogs)
                     End Sub)
        Assert.True(failure Is Nothing, failure)
        ' Modal screens are closed by the UI thread's watch and recorded by name, so the dialog is
        ' looked for in dialogs rather than among the open forms.
        Assert.Contains("frmZaiFwDetailedSlipSearch", dialogs)
    End Sub

    ''' <summary>
    ''' The detailed slip search before 2023-10-01 (its special-case group disabled): a saved special case is
    ''' not left selected in the disabled combo, and the conditions it hands back carry none.
    ''' </summary>
    <Fact>
    Public Sub DetailedSlipSearchBeforeTheCutoffDropsASavedSpecialCase()
        ' selected starts at -1, so a run that fails before reading the combo cannot pass the
        ' check for index 0.
        Dim selected As Integer = -1
        Dim handedBack As String = Nothing
        Dim failure As String = Nothing
        UiThread.Run(Sub()
                         failure = Watch(Sub(menu, mark)
                                             ' The dialog works on the search control it is given
                                             ' through SlipSearch; Using disposes both at the end.
                                             Using search As New ZaiFwSlipSearch() With {.TokureiName = "*"}, dialog As New frmZaiFwDetailedSlipSearch() With {.UserContext = menu.UserContext}
                                                 dialog.SlipSearch = search
                                                 ' TargetDate is set before Show, so the dialog's
                                                 ' load already sees a date before the cutoff.
                                                 dialog.TargetDate = #9/30/2023#
                                                 dialog.Show(menu)
                                                 Application.DoEvents()
                                                 ' SelectedIndex is read late-bound through
                                                 ' CallByName, so the combo's own type need not be
                                                 ' referenced; 0 is expected, not the saved case.
                                                 selected = CInt(CallByName(dialog.Controls.Find("cmbTokurei", True)(0), "SelectedIndex", CallType.Get))
                                                 ' IntoProperty is non-public, so it is invoked
                                                 ' through reflection; it writes the dialog's
                                                 ' conditions into the search control, whose
                                                 ' TokureiName is read next.
                                                 GetType(frmZaiFwDetailedSlipSearch).GetMethod("IntoProperty", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(dialog, Nothing)
                                                 handedBack = search.TokureiName
                                                 dialog.Close()
                                                 Application.DoEvents()
                                             End Using
                                         End Sub)
                     End Sub)
        Assert.True(failure Is Nothing, failure)
        Assert.Equal(0, selected)
        ' An empty string, not Nothing, is expected, so the handed-back name must be written even
        ' when no case is chosen.
        Assert.Equal(String.Empty, handedBack)
    End Sub

    ''' <summary>
    ''' The detailed slip search hands back a special case whose name holds a colon of its own whole, so
    ''' the search matches the slips that carry that name.
    ''' </summary>
    <Fact>
    Public Sub DetailedSlipSearchKeepsASpecialCaseNameWithAColonWhole()
        ' The colon sits inside the name, so code that cut the text at a colon would hand back
        ' only part of it; the whole string is expected back.
        Const Name As String = "公共交通機関:3万円未満"
        Dim handedBack As String = Nothing
        Dim failure As String = Nothing
        ' The row is added for client 0001 with Renban 901 so the dialog has this name to select;
        ' the DELETE in Finally removes just that row.
        Db.Exec("INSERT INTO M_ZaiInvoiceTokureiInfo (JimushoID, Renban, TokureiName, CheckType) VALUES ('0001', 901, @p0, '0')", Name)
        Try
            UiThread.Run(Sub()
                             failure = Watch(Sub(menu, mark)
                                                 Using search As New ZaiFwSlipSearch() With {.TokureiName = Name}, dialog As New frmZaiFwDetailedSlipSearch() With {.UserContext = menu.UserContext}
                                                     dialog.SlipSearch = search
                                                     ' A date after the cutoff leaves the special-case
                                                     ' group enabled, so the saved name can stay chosen.
                                                     dialog.TargetDate = #4/30/2026#
                                                     dialog.Show(menu)
                                                     Application.DoEvents()
                                                     GetType(frmZaiFwDetailedSlipSearch).GetMethod("IntoProperty", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(dialog, Nothing)
                                                     handedBack = search.TokureiName
                                                     dialog.Close()
                                                     Application.DoEvents()
                                                 End Using
                                             End Sub)
                         End Sub)
        Finally
            Db.Exec("DELETE FROM M_ZaiInvoiceTokureiInfo WHERE JimushoID = '0001' AND Renban = 901")
        End Try
        Assert.True(failure Is Nothing, failure)
        ' Equality with the full constant shows nothing was cut at the colon or dropped.
        Assert.Equal(Name, handedBack)
    End Sub

    ''' <summary>
    ''' mnuFwUserMenuSettei does its work: a select number typed into a slot of the user-menu list is stored
    ''' under that slot when the screen closes (Closing saves a valid list), with the menu ID it names, and
    ''' the user menu reads it back. The rows and the unit flag written are put back in Finally.
    ''' </summary>
    <Fact>
    Public Sub UserMenuSettingStoresTheChosenMenuUnderItsSlot()
        ' stored is read after the screen closes, from whichever table the unit flag points at.
        Dim stored As Zai.Fw.Data.ZaiUserSetteiMenuData = Nothing
        Dim failure As String = Nothing
        UiThread.Run(Sub()
                         failure = Watch(Sub(menu, mark)
                                             ' gw reads and deletes both sets of menu rows;
                                             ' userInfo reads and writes the flag, where "1" makes
                                             ' the test read GetUserSetteiMenuDataUser and any
                                             ' other value GetUserSetteiMenuData.
                                             Dim gw As New Zai.Fw.UI.ServiceGateway.ZaiFwUserSetteiMenuLogicGW()
                                             Dim userInfo As New Framework.UI.ServiceGateway.FwkUserInfoLogicGW()
                                             ' The flag is read before the screen runs, so Finally
                                             ' can write back the value it had.
                                             Dim kbnBefore As String = userInfo.GetZaiUserSetteiMenuKbn(menu.UserContext)
                                             Try
                                                 Dim before As Form() = Application.OpenForms.Cast(Of Form)().ToArray()
                                                 FormController.Instance.Open("frmZaiFwUserMenuSettei", menu, Nothing)
                                                 Dim screen As Form = Application.OpenForms.Cast(Of Form)().First(Function(f) Not before.Contains(f))
                                                 Application.DoEvents()
                                                 Dim list As JalnorexSheetEx = CType(screen.Controls.Find("shtUserSetteiMenu", True)(0), JalnorexSheetEx)
                                                 ' The cell about to be edited is made active first,
                                                 ' as typing into it would do.
                                                 list.ActivePosition = New GrapeCity.Win.ElTabelle.Position(1, 0)
                                                 list(1, 0).Value = "131"        ' page 01 (事前登録), button 31: mnuMsBasicInfoInput
                                                 ' Close raises Closing, which saves the list when it
                                                 ' is valid; the DoEvents lets that finish before
                                                 ' storage is read.
                                                 screen.Close()
                                                 Application.DoEvents()
                                                 stored = If(userInfo.GetZaiUserSetteiMenuKbn(menu.UserContext) = "1",
                                                             gw.GetUserSetteiMenuDataUser(menu.UserContext), gw.GetUserSetteiMenuData(menu.UserContext))
                                             Finally
                                                 ' Both sets of rows are deleted and the flag
                                                 ' restored even if the run throws, so nothing this
                                                 ' case wrote stays for later cases.
                                                 gw.DeleteUserSetteiMenuDataUser(menu.UserContext)
                                                 gw.DeleteUserSetteiMenuData(menu.UserContext)
                                                 userInfo.SetZaiUserSetteiMenuKbn(menu.UserContext, kbnBefore)
                                             End Try
                                         End Sub)
                     End Sub)
        Assert.True(failure Is Nothing, failure)
        ' Single fails unless exactly one row was stored; for "131" the row must carry button 31,
        ' the typed select number itself, and the menu ID it names.
        Dim row = stored.M_ZaiUserSetteiMenu.Single()
        Assert.Equal(31, CInt(row.MenuNumber))
        Assert.Equal("131", CStr(row.SelectMenuNumber))
        Assert.Equal("mnuMsBasicInfoInput", CStr(row.MenuID))
    End Sub

    ''' <summary>
    ''' Runs the body with an account box (ZaiFwKamokuIDTextEditor) on a screen of the started menu; its Load
    ''' has read the seeded chart of accounts into its guide.
    ''' </summary>
    Private Shared Function WithKamokuBox(body As Action(Of ZaiFwKamokuIDTextEditor)) As String
        ' The body's box and its guide live on a host owned by the started menu; Watch turns any
        ' exception or box during the body into the returned string.
        Return Watch(Sub(menu, mark)
                         Using host As New frmZaiFwFormBase() With {.UserContext = menu.UserContext}
                             Dim box As New ZaiFwKamokuIDTextEditor()
                             host.Controls.Add(box)
                             ' A second control on the form gives focus somewhere to go besides
                             ' the box.
                             host.Controls.Add(New TextBox())
                             ' Showing the host runs the box's Load, and DoEvents lets it finish
                             ' before the body starts.
                             host.Show(menu)
                             Application.DoEvents()
                             ' Try/Finally closes any guide the body opened even if it throws,
                             ' before Using disposes the host.
                             Try
                                 body(box)
                             Finally
                                 CloseGuides()
                             End Try
                         End Using
                     End Sub)
    End Function

    ''' <summary>
    ''' The open guides are copied first, because closing a form removes it from
    ''' Application.OpenForms while it would be enumerated.
    ''' </summary>
    Private Shared Sub CloseGuides()
        For Each f As JalnorexGuideForm2 In Application.OpenForms.OfType(Of JalnorexGuideForm2)().ToArray()
            f.Close()
        Next
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Runs a protected On… method of Control by name, such as OnValidating, OnLeave or OnKeyDown,
    ''' with the given arguments, so the target's handlers run as if the event had happened.
    ''' </summary>
    Private Shared Sub Raise(target As Control, methodName As String, e As EventArgs)
        GetType(Control).GetMethod(methodName, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, New Object() {e})
    End Sub

    <Fact>
    Public Sub KamokuBoxConvertsBetweenAccountIDAndCode()
        Dim shownCode As String = Nothing
        Dim idBack As Object = Nothing
        Dim unknownID As Object = Nothing
        Dim failure As String = Nothing
        UiThread.Run(Sub()
                         failure = WithKamokuBox(Sub(box)
                                                     ' Setting internal ID 2 should show code 131, and
                                                     ' reading the ID back from that text should give 2
                                                     ' again.
                                                     box.SetNaibuIDDBValue(2)            ' seeded 普通預金, code 131
                                                     shownCode = box.Text
                                                     idBack = box.GetNaibuIDDBValue()
                                                     ' A code that names no account reads back as
                                                     ' DBNull.Value, not Nothing or 0.
                                                     box.Text = "98765"
                                                     unknownID = box.GetNaibuIDDBValue()
                                                 End Sub)
                     End Sub)
        Assert.True(failure Is Nothing, failure)
        Assert.Equal("131", shownCode)
        Assert.Equal(2, idBack)
        Assert.Equal(DBNull.Value, unknownID)
    End Sub

    <Fact>
    Public Sub KamokuBoxRejectsAnUnknownCode()
        ' e is made outside the UI lambdas, so the Cancel flag the box's validation sets can be
        ' checked after the run.
        Dim e As New ComponentModel.CancelEventArgs()
        Dim failure As String = Nothing
        UiThread.Run(Sub()
                         failure = WithKamokuBox(Sub(box)
                                                     box.Text = "98765"
                                                     ' Validating is raised on the inner txtKamokuCode,
                                                     ' the control that holds the typed code.
                                                     Raise(box.Controls.Find("txtKamokuCode", True)(0), "OnValidating", e)
                                                 End Sub)
                     End Sub)
        Assert.True(e.Cancel, "an account code of no account was let through")
        ' The rejection shows an error box, which Watch returns as the failure prefixed "box: ",
        ' so here a failure is expected and must hold that message.
        Assert.Contains("科目コードが正しくありません。", If(failure, ""))
    End Sub

    <Fact>
    Public Sub KamokuBoxDropsLeadingZerosWhenLeft()
        Dim left As String = Nothing
        Dim failure As String = Nothing
        UiThread.Run(Sub()
                         failure = WithKamokuBox(Sub(box)
                                                     ' A code with a leading zero: leaving the box should
                                                     ' turn "0131" into "131".
                                                     box.Text = "0131"
                                                     Raise(box.Controls.Find("txtKamokuCode", True)(0), "OnLeave", EventArgs.Empty)
                                                     left = box.Text
                                                 End Sub)
                     End Sub)
        Assert.True(failure Is Nothing, failure)
        Assert.Equal("131", left)
    End Sub

    ''' <summary>A code typed into the box while its guide is open stays when the box is left (the guide's
    ''' row follows the typed code; it used to hand back its first row, 111, for any code).</summary>
    <Fact>
    Public Sub ATypedCodeStaysWhenTheBoxIsLeftWithItsGuideOpen()
        Dim left As String = Nothing
        Dim failure As String = Nothing
        UiThread.Run(Sub()
                         failure = WithKamokuBox(Sub(box)
                                                     ' The guide is opened first so that Leave is raised
                                                     ' while its list is up.
                                                     box.DisplayGuide()
                                                     Application.DoEvents()
                                                     box.Text = "131"            ' seeded 普通預金, not the guide's first row
                                                     Raise(box.Controls.Find("txtKamokuCode", True)(0), "OnLeave", EventArgs.Empty)
                                                     left = box.Text
                                                 End Sub)
                     End Sub)
        Assert.True(failure Is Nothing, failure)
        ' "131" differing from the guide's first row shows the typed code, not the guide's row,
        ' was kept.
        Assert.Equal("131", left)
    End Sub

    <Fact>
    Public Sub GuideEnterPutsTheChosenAccountInTheBox()
        Dim chosen As String = Nothing
        Dim taken As String = Nothing
        Dim stillOpen As Boolean
        Dim failure As String = Nothing
        UiThread.Run(Sub()
                         failure = WithKamokuBox(Sub(box)
                                                     box.DisplayGuide()
                                                     Application.DoEvents()
                                                     ' Single fails unless exactly one guide is open;
                                                     ' DgdGuide is its list.
                                                     Dim list As JalnorexSheetEx = Application.OpenForms.OfType(Of JalnorexGuideForm2)().Single().DgdGuide
                                                     ' Position(0, 1) is column 0 of the second row, the
                                                     ' row Enter should take.
                                                     list.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, 1)
                                                     chosen = list(0, 1).Text
                                                     ' Enter is raised as a KeyDown on the list itself;
                                                     ' the box should then hold that row's text and the
                                                     ' guide be closed.
                                                     Raise(list, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                                                     Application.DoEvents()
                                                     taken = box.Text
                                                     stillOpen = Application.OpenForms.OfType(Of JalnorexGuideForm2)().Any()
                                                 End Sub)
                     End Sub)
        Assert.True(failure Is Nothing, failure)
        ' A non-empty chosen value keeps an empty row from passing the equality check that
        ' follows.
        Assert.False(String.IsNullOrEmpty(chosen))
        Assert.Equal(chosen, taken)
        Assert.False(stillOpen)
    End Sub

    <Fact>
    Public Sub GuideEscapeClosesWithoutTakingAnAccount()
        Dim taken As String = Nothing
        Dim stillOpen As Boolean
        Dim failure As String = Nothing
        UiThread.Run(Sub()
                         failure = WithKamokuBox(Sub(box)
                                                     box.DisplayGuide()
                                                     Application.DoEvents()
                                                     Dim list As JalnorexSheetEx = Application.OpenForms.OfType(Of JalnorexGuideForm2)().Single().DgdGuide
                                                     list.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, 1)
                                                     ' Escape is raised on the same list with a row made
                                                     ' active, so taking nothing shows that row was not
                                                     ' taken.
                                                     Raise(list, "OnKeyDown", New KeyEventArgs(Keys.Escape))
                                                     Application.DoEvents()
                                                     taken = box.Text
                                                     stillOpen = Application.OpenForms.OfType(Of JalnorexGuideForm2)().Any()
                                                 End Sub)
                     End Sub)
        Assert.True(failure Is Nothing, failure)
        ' The box was empty before the guide opened, so "" means nothing was put into it.
        Assert.Equal("", taken)
        Assert.False(stillOpen)
    End Sub

    ''' <summary>
    ''' Yields each child and then its descendants, depth first, recursing until a control has no
    ''' children.
    ''' </summary>
    Private Shared Function AllControls(parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    ''' <summary>
    ''' Runs the work with a started menu on the UI thread; returns Nothing, or the first exception or error
    ''' box seen (since the work called mark, if it did). The UI thread's watch closes modal forms: error boxes
    ''' are read from its messages, modal screens (FormBase) from its dialogs.
    ''' </summary>
    Private Shared Function Watch(work As Action(Of frmZaiFwMenu, Action), Optional dialogs As List(Of String) = Nothing) As String
        ' errors holds exceptions in the order they came; boxes and trace text are added after the
        ' run.
        Dim errors As New List(Of String)()
        ' Exceptions that reach the UI thread's message loop are collected here rather than shown.
        Dim onError As ThreadExceptionEventHandler = Sub(s, e) errors.Add(e.Exception.ToString())
        ' The listener writes Trace output to a StringWriter; that text counts only when no
        ' exception or box was seen.
        Dim listener As New TextWriterTraceListener(New IO.StringWriter())
        Dim flags As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        ' messages and dialogs are private fields of the shared MenuThread read by reflection; the
        ' counts taken now let only entries added during this run be reported.
        Dim messages As List(Of String) = CType(GetType(MenuJobTests.MenuThread).GetField("messages", flags).GetValue(UiThread.Common), List(Of String))
        Dim shownDialogs As List(Of String) = CType(GetType(MenuJobTests.MenuThread).GetField("dialogs", flags).GetValue(UiThread.Common), List(Of String))
        Dim messagesBefore As Integer = messages.Count
        Dim dialogsBefore As Integer = shownDialogs.Count
        AddHandler Application.ThreadException, onError
        Trace.Listeners.Add(listener)
        ' Each call starts its own menu, which is closed in Finally whatever the work does.
        Dim menu As frmZaiFwMenu = Program.CreateMenu()
        Try
            menu.Show()
            Application.DoEvents()
            ' mark clears errors, moves the start of messages and replaces the trace writer;
            ' dialogsBefore is left alone, so dialogs count from the start of the run.
            work(menu, Sub()
                           ' What came before this point (the opener's own load) is not the case's
                           errors.Clear()
                           messagesBefore = messages.Count
                           listener.Writer = New IO.StringWriter()
                       End Sub)
        Catch ex As Exception
            ' An exception thrown by the work itself is recorded like one from the message loop,
            ' and the menu is still closed.
            errors.Add(ex.ToString())
        Finally
            menu.Close()
            Application.DoEvents()
            Trace.Listeners.Remove(listener)
            RemoveHandler Application.ThreadException, onError
        End Try
        ' Only dialogs shown after Watch began are handed to the caller's list.
        If dialogs IsNot Nothing Then dialogs.AddRange(shownDialogs.Skip(dialogsBefore))
        ' Boxes come after the exceptions, so an exception is reported before any box it led to.
        errors.AddRange(messages.Skip(messagesBefore).Select(Function(m) "box: " & m))
        Dim traced As String = listener.Writer.ToString()
        ' Trace text is reported only when nothing else was, so a case with an exception or box
        ' shows that cause.
        If errors.Count = 0 AndAlso traced <> "" Then errors.Add(traced)
        ' The first entry wins: the earliest exception, else the first box, else the trace text;
        ' Nothing means the case saw no problem.
        Return If(errors.Count = 0, Nothing, errors(0))
    End Function

End Class
