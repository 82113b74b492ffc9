Imports Infragistics.Win.UltraWinTree
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI

''' <summary>
''' Rules of the framework screens that jobs rest on (U1, session 4):
''' the tree input screen's [次へ] tells the shown page before it moves (003's basic-info and summary pages validate
''' there, and a page that keeps an input error is not left), a multi-row list's UpdateData puts the edited
''' cells into its data before the screen reads them (019's tax-rate replacement reads the table right after it),
''' and a screen opened through FormController already has its opener's user context while it is being built
''' (Designer settings fire handlers that read it: 083's verify and check-list screens).
''' Session 5: a page that answers True to PageBeforeSelect (an input error) is not left, one that answers False is;
''' cells bound by DataField show and write back their column; InitSheet keeps the values it is called after.
''' Each case runs on the UI thread of a MenuThread.
''' </summary>
<Collection("Database")>
Public Class U1FrameworkUIRuleTests
    Private ReadOnly ui As MenuJobTests.MenuThread = UiThread.Common

    <Fact>
    Public Sub NextButtonTellsThePageThenMovesOn()
        Dim told As Boolean
        Dim shownAfter As String = Nothing
        OnUiThread(Sub()
                       Using f As New U1TreeTestForm()
                           f.Show()
                           Application.DoEvents()
                           Dim first As U1TreeTestPage = DirectCast(f.CurrentPage, U1TreeTestPage)
                           f.PressNext()
                           Application.DoEvents()
                           told = first.ToldNext
                           shownAfter = f.CurrentPage.Name
                       End Using
                   End Sub)
        Assert.True(told)
        Assert.Equal(NameOf(U1TreeTestPage2), shownAfter)
    End Sub

    <Fact>
    Public Sub NextButtonStaysOnAPageWithAnInputError()
        Dim shownAfter As String = Nothing
        OnUiThread(Sub()
                       Using f As New U1TreeTestForm()
                           f.Show()
                           Application.DoEvents()
                           DirectCast(f.CurrentPage, U1TreeTestPage).ErrorOnNext = True
                           f.PressNext()
                           Application.DoEvents()
                           shownAfter = f.CurrentPage.Name
                       End Using
                   End Sub)
        Assert.Equal(NameOf(U1TreeTestPage), shownAfter)
    End Sub

    <Fact>
    Public Sub UpdateDataPutsTheEditedCellsIntoTheTable()
        Dim stored As Object = Nothing
        OnUiThread(Sub()
                       Dim table As New DataTable()
                       table.Columns.Add("AfterKingaku", GetType(Decimal))
                       table.Rows.Add(100D)
                       Using sheet As New JalnorexMultiRowSheetEx()
                           sheet.Template.Cells.SetKey("AfterKingaku", 0, 0)
                           sheet.MaxMRows = 1
                           sheet.DataSource = table
                           sheet(0, "AfterKingaku").Value = 250D
                           sheet.UpdateData()
                       End Using
                       stored = table.Rows(0)("AfterKingaku")
                   End Sub)
        Assert.Equal(250D, stored)
    End Sub

    ''' <summary>
    ''' A multi-row list whose template binds its cells by DataField only (062's project list builds it so) shows each record's
    ''' values in those cells and writes the edited cell back to its column.
    ''' </summary>
    <Fact>
    Public Sub DataFieldBoundCellsShowAndWriteBackTheirColumn()
        Dim shown As Object = Nothing
        Dim stored As Object = Nothing
        OnUiThread(Sub()
                       Dim table As New DataTable()
                       table.Columns.Add("BumonCode", GetType(String))
                       table.Columns.Add("BumonName", GetType(String))
                       table.Rows.Add("101", "営業部")
                       Using sheet As New JalnorexMultiRowSheetEx()
                           Dim template As New GrapeCity.Win.ElTabelle.Template()
                           template.Cells(0, 0).DataField = "BumonCode"
                           template.Cells(1, 0).DataField = "BumonName"
                           sheet.Template = template
                           sheet.DataSource = table
                           shown = sheet(0, 1, 0).Value
                           sheet(0, 1, 0).Value = "総務部"
                           sheet.UpdateData()
                       End Using
                       stored = table.Rows(0)("BumonName")
                   End Sub)
        Assert.Equal("営業部", shown)
        Assert.Equal("総務部", stored)
    End Sub

    ''' <summary>
    ''' The sheet's InitSheet, which screens call after filling the sheet or binding its data (060's headcount list, 019's
    ''' client list), keeps the values: only the error marks go.
    ''' </summary>
    <Fact>
    Public Sub InitSheetKeepsTheValuesAndDropsTheErrorMarks()
        Dim kept As Object = Nothing
        Dim markedAfter As Boolean = True
        OnUiThread(Sub()
                       Using sheet As New JalnorexSheetEx()
                           sheet.MaxColumns = 2
                           sheet.MaxRows = 1
                           sheet(0, 0).Value = "M4N"
                           sheet.Controller.SetCellError(New GrapeCity.Win.ElTabelle.Position(1, 0))
                           sheet.Controller.InitSheet()
                           kept = sheet(0, 0).Value
                           markedAfter = sheet.Controller.IsCellError(New GrapeCity.Win.ElTabelle.Position(1, 0))
                       End Using
                   End Sub)
        Assert.Equal("M4N", kept)
        Assert.False(markedAfter)
    End Sub

    <Fact>
    Public Sub ScreenHasTheOpenersContextWhileItIsBuilt()
        Dim opener As UserContextData = Nothing
        Dim atBuild As UserContextData = Nothing
        OnUiThread(Sub()
                       Using parent As New U1ContextTestOpener() With {.UserContext = New UserContextData() With {.JimushoID = "0001"}}
                           parent.Show()
                           opener = parent.UserContext
                           U1ContextTestScreen.ContextAtBuild = Nothing
                           FormController.Instance.Open(NameOf(U1ContextTestScreen), parent, Nothing)
                           atBuild = U1ContextTestScreen.ContextAtBuild
                           For Each f As Form In Application.OpenForms.Cast(Of Form)().Where(Function(x) TypeOf x Is U1ContextTestScreen).ToArray()
                               f.Close()
                           Next
                       End Using
                   End Sub)
        Assert.NotNull(atBuild)
        Assert.Same(opener, atBuild)
    End Sub

    Private Sub OnUiThread(body As Action)
        Dim failure As String = ui.Run(Function()
                                           body()
                                           Return Nothing
                                       End Function, TimeSpan.FromSeconds(60))
        Assert.True(failure Is Nothing, failure)
    End Sub

End Class

''' <summary>A tree input screen with two pages, as 003's basic-info screen builds its tree.</summary>
Public Class U1TreeTestForm
    Inherits TreeInputBase2

    Public Sub New()
        MyBase.New()
        NodeAdd("page1", "Page 1", NameOf(U1TreeTestPage), Nothing, Nothing, NodeStyle.Standard, CheckState.Unchecked, Nothing, True)
        NodeAdd("page2", "Page 2", NameOf(U1TreeTestPage2), Nothing, Nothing, NodeStyle.Standard, CheckState.Unchecked, Nothing, True)
        CreateInstance()
    End Sub

    ''' <summary>What clicking [次へ] does</summary>
    Public Sub PressNext()
        btnBaseMoveNext.PerformClick()
    End Sub
End Class

''' <summary>A page that validates on [次へ] and refuses to be left with an error, as 003's pages do.</summary>
Public Class U1TreeTestPage
    Inherits TreePageBase2

    Public Property ToldNext As Boolean
    Public Property ErrorOnNext As Boolean
    Private m_HasError As Boolean

    Private Sub Page_Next() Handles Me.Click_btnBaseMoveNext
        ToldNext = True
        m_HasError = ErrorOnNext
    End Sub

    Protected Overrides Function PageBeforeSelect() As Boolean
        Return m_HasError
    End Function
End Class

Public Class U1TreeTestPage2
    Inherits TreePageBase2
End Class

Public Class U1ContextTestOpener
    Inherits FormBase
End Class

''' <summary>A screen that reads its user context while it is built, as a Designer-fired handler does.</summary>
Public Class U1ContextTestScreen
    Inherits FormBase

    Public Shared Property ContextAtBuild As UserContextData

    Public Sub New()
        MyBase.New()
        ContextAtBuild = Me.UserContext
    End Sub
End Class
