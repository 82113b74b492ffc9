Imports Infragistics.Win.UltraWinTree
Imports Jalnorex.Ixvorio.Framework.UI

''' <summary>
''' Input rules of the framework controls that jobs rest on: a function key pressed on a tree input
''' screen reaches the page shown (the notes, cover and statement pages of Ks input handle F5-F8 there),
''' the overwrite switch of a result field tells its screen when it changes (the screen then restores
''' or keeps the computed value), an amount field's CalculateValue (the number totals are summed from),
''' and the era date field's own check and value.
''' Each case runs on the UI thread of a MenuThread (a running message loop that closes the message boxes it shows).
''' </summary>
<Collection("Database")>
Public Class FrameworkUITests
    Private ReadOnly ui As MenuJobTests.MenuThread = UiThread.Common

    <Fact>
    Public Sub FunctionKeyOnTheBarReachesTheShownPage()
        Dim pressed As Boolean
        OnUiThread(Sub()
                       Using f As New FrameworkUITestTreeForm()
                           f.Show()
                           Application.DoEvents()
                           Dim page As FrameworkUITestPage = DirectCast(f.CurrentPage, FrameworkUITestPage)
                           f.PressFunctionKey(5)
                           pressed = page.F5Pressed
                       End Using
                   End Sub)
        Assert.True(pressed)
    End Sub

    <Fact>
    Public Sub OverWriteSwitchTellsOnlyWhenItChanges()
        Dim raised As Integer
        Dim readOnlyAfter As Boolean
        OnUiThread(Sub()
                       Using editor As New JalnorexResultNumericEditor()
                           AddHandler editor.OverWriteCheckedChanged, Sub() raised += 1
                           editor.IsOverWrite = True
                           editor.IsOverWrite = True
                           editor.IsOverWrite = False
                           readOnlyAfter = editor.ReadOnly
                       End Using
                   End Sub)
        Assert.Equal(2, raised)
        Assert.True(readOnlyAfter)
    End Sub

    <Fact>
    Public Sub AmountFieldCalculatesWithItsValue()
        Dim entered As Decimal
        Dim empty As Decimal = -1
        OnUiThread(Sub()
                       Using editor As New JalnorexNumericEditor()
                           editor.Value = 1234.5D
                           entered = editor.CalculateValue
                           editor.Value = Nothing
                           empty = editor.CalculateValue
                       End Using
                   End Sub)
        Assert.Equal(1234.5D, entered)
        Assert.Equal(0D, empty)
    End Sub

    <Fact>
    Public Sub EraDateGivesTheWesternDateOfItsParts()
        Dim value As Object = Nothing
        Dim era As String = Nothing
        Dim year As Integer
        OnUiThread(Sub()
                       Using editor As New JalnorexDateTimeEditor2()
                           editor.Value = New Date(2019, 5, 1)
                           era = editor.Era
                           year = editor.Year
                           editor.Era = "H"
                           editor.Year = 30
                           value = editor.DBValue
                       End Using
                   End Sub)
        Assert.Equal("令和", era)
        Assert.Equal(1, year)
        Assert.Equal(New Date(2018, 5, 1), value)
    End Sub

    <Fact>
    Public Sub EraDateRefusesADayOutsideItsEra()
        Dim ok As Boolean = True
        Dim monthMarked As Boolean
        Dim value As Object = Nothing
        OnUiThread(Sub()
                       Using editor As New JalnorexDateTimeEditor2()
                           editor.Era = "平成"
                           editor.Year = 31
                           editor.Month = 5
                           editor.Day = 1
                           ok = editor.ErrorCheck()
                           monthMarked = editor.cmbMonth.IsError
                           value = editor.DBValue
                       End Using
                   End Sub)
        Assert.False(ok)
        Assert.True(monthMarked)
        Assert.Equal(DBNull.Value, value)
    End Sub

    <Fact>
    Public Sub EmptyEraDatePassesOnlyWhereBlankIsAllowed()
        Dim allowed As Boolean
        Dim required As Boolean = True
        OnUiThread(Sub()
                       Using editor As New JalnorexDateTimeEditor2() With {.SpaceEra = True, .SpaceYear = True, .SpaceMonth = True, .SpaceDay = True}
                           allowed = editor.ErrorCheck()
                           editor.SpaceDay = False
                           required = editor.ErrorCheck()
                       End Using
                   End Sub)
        Assert.True(allowed)
        Assert.False(required)
    End Sub

    Private Sub OnUiThread(body As Action)
        Dim failure As String = ui.Run(Function()
                                           body()
                                           Return Nothing
                                       End Function, TimeSpan.FromSeconds(60))
        Assert.True(failure Is Nothing, failure)
    End Sub

End Class

''' <summary>A tree input screen with one page, as the Ks input screen builds its tree.</summary>
Public Class FrameworkUITestTreeForm
    Inherits TreeInputBase2

    Public Sub New()
        MyBase.New()
        NodeAdd("page1", "Page", NameOf(FrameworkUITestPage), Nothing, Nothing, NodeStyle.Standard, CheckState.Unchecked, Nothing, True)
        CreateInstance()
    End Sub

    ''' <summary>What clicking the function bar's button (or pressing the key) does</summary>
    Public Sub PressFunctionKey(number As Integer)
        uclBaseFunction.PerformFunctionKey(number, False)
    End Sub
End Class

''' <summary>A page that handles F5 as the Ks pages do.</summary>
Public Class FrameworkUITestPage
    Inherits TreePageBase2

    Public Property F5Pressed As Boolean

    Private Sub Page_F5KeyDown() Handles Me.F5KeyDown
        F5Pressed = True
    End Sub
End Class
