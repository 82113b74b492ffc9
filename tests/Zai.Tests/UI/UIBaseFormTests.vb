Imports System.Threading
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai
Imports Jalnorex.Ixvorio.Zai.Fw.UI

''' <summary>
''' The screens of the UI base parts (Zai.Fw.UI, Zai.Fw2.UI) that the menu or another screen opens:
''' each is opened the way its opener does (a FormBase screen through FormController from the menu, so it
''' gets the menu's user context; a plain Form directly) on the menu's STA thread, and its Load must run
''' without an exception reaching the thread.
''' </summary>
<Collection("Database")>
Public Class UIBaseFormTests
    Private ReadOnly ui As MenuJobTests.MenuThread = UiThread.Common

    ''' <summary>The screens and who opens them.</summary>
    Public Shared Iterator Function Screens() As IEnumerable(Of Object())
        ' Zai.Fw.UI
        Yield New Object() {"frmZaiFwKamokuTaikeiList"}            ' 019 frmZaiSpKamokuTaikeiHenko
        Yield New Object() {"frmZaiFwKamokutaikeiNameChange"}      ' frmZaiFwKamokuTaikeiList
        Yield New Object() {"frmZaiFwKamokutaikeiduplicate"}       ' frmZaiFwKamokuTaikeiList
        Yield New Object() {"frmZaiFwKansetsuhiWarningList"}       ' 014 frmZaiFwPrintShijiBase
        Yield New Object() {"frmZaiFwTorihikisakiFilter"}          ' frmZaiFwShiwakeInputBase
        Yield New Object() {"frmZaiFwShiwakeFilter"}               ' ZaiFwShiwakeFilterControl
        Yield New Object() {"frmZaiFwGetsujiSelectorKikanShitei"}  ' ZaiFwGetsujiSelector
        Yield New Object() {"frmZaiFwUserMenuPreview"}             ' frmZaiFwUserMenuSettei
        Yield New Object() {"frmZaiFwClipNote"}                    ' ZaiFwClipNoteButton, 058 journal list
        Yield New Object() {"frmZaiFwZandakaGuideform"}            ' frmZaiFwZandakaGuide
        Yield New Object() {"frmZaiFwVoucherImage"}               ' 068 imports, 083 journal input
        ' Zai.Fw2.UI
        Yield New Object() {"frmZaiFw2PrintStyleInput"}            ' F6 of the output screens (038, 055, 073, 003 ...)
        Yield New Object() {"frmZaiFw2UchiwakeSettei"}             ' frmZaiFw2ShisanhyoYoshikiSettei
        Yield New Object() {"frmZaiFw2ShokuchiSettei"}             ' frmZaiFw2SoKanjoMotochoYoshikiSettei
        Yield New Object() {"frmZaiFw2KessanYoshikiDesignSelect"}  ' frmZaiFw2KessanYoshikiSettei
    End Function

    ''' <summary>Screens that don't open yet ("name: reason"). This list only shrinks.</summary>
    Private Shared ReadOnly KnownGaps As String() = {
    }

    <Theory, MemberData(NameOf(Screens))>
    Public Sub ScreenLoadsWithoutException(formName As String)
        Dim failure As String = ui.Run(Function() Open(formName), TimeSpan.FromSeconds(90))
        If KnownGaps.Any(Function(g) g.StartsWith(formName & ":")) Then
            Assert.True(failure IsNot Nothing, formName & " opens now: take it out of KnownGaps.")
        Else
            Assert.True(failure Is Nothing, formName & ": " & failure)
        End If
    End Sub

    ''' <summary>
    ''' Screen parts that build their controls from their own resources (ComponentResourceManager) and are
    ''' not opened above: the journal input base (083's journal screens), the guides and lists the journal
    ''' screens embed, the chart-of-accounts menu and the user menu setting. A missing .resx stops them
    ''' in InitializeComponent with MissingManifestResourceException.
    ''' </summary>
    Public Shared Iterator Function ResourceParts() As IEnumerable(Of Object())
        Yield New Object() {"frmZaiFwShiwakeInputBase"}
        Yield New Object() {"ZaiFwFintechImageList"}
        Yield New Object() {"ZaiFwNarrowClipNote"}
        Yield New Object() {"frmZaiFwInnerShiwakeGuide"}
        Yield New Object() {"frmZaiFwKamokuGuideForm"}
        Yield New Object() {"frmZaiFwKamokuTaikeiMenu"}
        Yield New Object() {"frmZaiFwUserMenuSettei"}
    End Function

    <Theory, MemberData(NameOf(ResourceParts))>
    Public Sub ScreenPartBuildsFromItsResources(className As String)
        Dim failure As String = ui.Run(Function()
                                           Dim part As Object = Activator.CreateInstance(GetType(frmZaiFwMenu).Assembly.GetType("Jalnorex.Ixvorio.Zai.Fw.UI." & className, True))
                                           DirectCast(part, IDisposable).Dispose()
                                           Return Nothing
                                       End Function, TimeSpan.FromSeconds(90))
        Assert.True(failure Is Nothing, className & ": " & failure)
    End Sub

    ''' <summary>Opens the screen from a started menu; returns Nothing when its Load ran without an exception.</summary>
    Private Shared Function Open(formName As String) As String
        Dim errors As New List(Of String)()
        Dim onError As ThreadExceptionEventHandler = Sub(s, e) errors.Add(e.Exception.ToString())
        AddHandler Application.ThreadException, onError
        Dim menu As frmZaiFwMenu = Program.CreateMenu()
        Dim opened As Form = Nothing
        Try
            menu.Show()
            Application.DoEvents()
            Dim type As Type = FormController.Instance.FindFormType(formName)
            If type Is Nothing Then Return "no such screen"
            If GetType(FormBase).IsAssignableFrom(type) Then
                Dim before As Form() = Application.OpenForms.Cast(Of Form)().ToArray()
                FormController.Instance.Open(formName, menu, Nothing)
                opened = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) Not before.Contains(f) AndAlso f.GetType() Is type)
            Else
                opened = CType(Activator.CreateInstance(type), Form)
                opened.Show(menu)
            End If
            Application.DoEvents()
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
    End Function

End Class
