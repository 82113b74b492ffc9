Imports System.Threading
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Sp.UI.ServiceGateway

''' <summary>
''' The month-closing job of 019 (mnuSpShiwakeKakuteiTsukiSettei, frmZaiSpShiwakeKakuteiTsukiSettei): the
''' month of the active row, closed with [確定], is stored for the office and the client when the screen is
''' confirmed (row 1 is the year's 2nd month, column KakuteiTsukiKbn2 / KomonsakiKakuteiTsukiKbn2), and no
''' other month changes. Opened through FormController from the started menu on the shared UI thread; the
''' stored flags are read through the screen's gateway and put back at the end.
''' </summary>
<Collection("Database")>
Public Class M4SpKakuteiTsukiJobTests

    <Fact>
    Public Sub ClosingTheActiveMonthStoresItForOfficeAndClient()
        Dim before As DataRow = Nothing
        Dim after As DataRow = Nothing
        Dim restored As Boolean = False
        Dim errors As New List(Of String)()
        UiThread.Run(Sub()
                         Dim onError As ThreadExceptionEventHandler = Sub(s, e) errors.Add(e.Exception.ToString())
                         AddHandler Application.ThreadException, onError
                         Dim menu As frmZaiFwMenu = Program.CreateMenu()
                         Dim opened As Form = Nothing
                         Dim gw As New ZaiSpShiwakeKakuteiTsukiBusinessLogicGW()
                         Dim stored = gw.GetData(menu.UserContext)
                         before = stored.ZaiShiwakeKakuteiTsukiData.M_ZaiShiwakeKakuteiTsuki(0)
                         Try
                             menu.Show()
                             Application.DoEvents()
                             Dim openedBefore As Form() = Application.OpenForms.Cast(Of Form)().ToArray()
                             FormController.Instance.Open("frmZaiSpShiwakeKakuteiTsukiSettei", menu, Nothing)
                             Application.DoEvents()
                             opened = Application.OpenForms.Cast(Of Form)().First(Function(f) Not openedBefore.Contains(f) AndAlso f.Name = "frmZaiSpShiwakeKakuteiTsukiSettei")
                             Dim sheet = DirectCast(opened.Controls.Find("shtShiwakeKakuteiTsuki", True).Single(), Object)
                             CallByName(sheet, "ActivePosition", CallType.Set, New GrapeCity.Win.ElTabelle.Position(0, 1))
                             Application.DoEvents()
                             DirectCast(opened.Controls.Find("btnKakutei", True).Single(), Button).PerformClick()
                             Application.DoEvents()
                             DirectCast(opened.Controls.Find("btnBaseAffirmation", True).Single(), Button).PerformClick()
                             Application.DoEvents()
                             after = gw.GetData(menu.UserContext).ZaiShiwakeKakuteiTsukiData.M_ZaiShiwakeKakuteiTsuki(0)
                         Finally
                             If opened IsNot Nothing AndAlso Not opened.IsDisposed Then opened.Close()
                             Application.DoEvents()
                             If opened IsNot Nothing AndAlso Not opened.IsDisposed Then opened.Dispose()
                             ' Put the month-2 flags back as they were, on the row as stored now.
                             Dim now = gw.GetData(menu.UserContext)
                             Dim row = now.ZaiShiwakeKakuteiTsukiData.M_ZaiShiwakeKakuteiTsuki(0)
                             For Each name As String In {"KakuteiTsukiKbn2", "KomonsakiKakuteiTsukiKbn2"}
                                 row(name) = before(name)
                             Next
                             gw.SetData(menu.UserContext, now)
                             restored = Flag(gw.GetData(menu.UserContext).ZaiShiwakeKakuteiTsukiData.M_ZaiShiwakeKakuteiTsuki(0), "KakuteiTsukiKbn2") = Flag(before, "KakuteiTsukiKbn2")
                             menu.Close()
                             Application.DoEvents()
                             RemoveHandler Application.ThreadException, onError
                         End Try
                     End Sub)
        Assert.Empty(errors)
        Assert.False(Flag(before, "KakuteiTsukiKbn2"), "month 2 was closed before the test")
        Assert.True(Flag(after, "KakuteiTsukiKbn2"), "month 2 is not closed for the office")
        Assert.True(Flag(after, "KomonsakiKakuteiTsukiKbn2"), "month 2 is not closed for the client")
        For Each name As String In {"KakuteiTsukiKbn1", "KakuteiTsukiKbn3", "KomonsakiKakuteiTsukiKbn1", "KomonsakiKakuteiTsukiKbn3"}
            Assert.Equal(Flag(before, name), Flag(after, name))
        Next
        Assert.True(restored, "the month-2 flag could not be put back (later tests see month 2 closed)")
    End Sub

    Private Shared Function Flag(row As DataRow, name As String) As Boolean
        Return Not IsDBNull(row(name)) AndAlso CBool(row(name))
    End Function

End Class
