Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Sp.UI.ServiceGateway

''' <summary>
''' The month-closing job of 019 (mnuSpShiwakeKakuteiTsukiSettei, frmZaiSpShiwakeKakuteiTsukiSettei): the
''' month of the active row, closed with [確定], is stored for the office and the client when the screen is
''' confirmed (row 1 is the year's 2nd month, column KakuteiTsukiKbn2 / KomonsakiKakuteiTsukiKbn2), and no
''' other month changes. Opened by the job's own menu button on the shared UI thread; the
''' stored flags are read through the screen's gateway and put back at the end.
''' </summary>
<Collection("Database")>
Public Class M4SpKakuteiTsukiJobTests

    <Fact>
    Public Sub ClosingTheActiveMonthStoresItForOfficeAndClient()
        Dim before As DataRow = Nothing
        Dim after As DataRow = Nothing
        Dim restored As Boolean = False
        Dim gw As New ZaiSpShiwakeKakuteiTsukiBusinessLogicGW()
        Dim context As Jalnorex.Ixvorio.Framework.Data.UserContextData = Nothing
        Dim job As New BMenuJob(Function(f) False)
        job.Run("mnuSpShiwakeKakuteiTsukiSettei", Sub(screen)
                                                     context = DirectCast(screen, FormBase).UserContext
                                                     before = gw.GetData(context).ZaiShiwakeKakuteiTsukiData.M_ZaiShiwakeKakuteiTsuki(0)
                                                     Dim sheet = DirectCast(screen.Controls.Find("shtShiwakeKakuteiTsuki", True).Single(), GrapeCity.Win.ElTabelle.Sheet)
                                                     sheet.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, 1)
                                                     Application.DoEvents()
                                                     DirectCast(screen.Controls.Find("btnKakutei", True).Single(), Button).PerformClick()
                                                     Application.DoEvents()
                                                     DirectCast(screen.Controls.Find("btnBaseAffirmation", True).Single(), Button).PerformClick()
                                                     Application.DoEvents()
                                                 End Sub)
        If context IsNot Nothing Then
            after = gw.GetData(context).ZaiShiwakeKakuteiTsukiData.M_ZaiShiwakeKakuteiTsuki(0)
            ' Put the month-2 flags back as they were, on the row as stored now.
            Dim now = gw.GetData(context)
            Dim row = now.ZaiShiwakeKakuteiTsukiData.M_ZaiShiwakeKakuteiTsuki(0)
            For Each name As String In {"KakuteiTsukiKbn2", "KomonsakiKakuteiTsukiKbn2"}
                row(name) = before(name)
            Next
            gw.SetData(context, now)
            restored = Flag(gw.GetData(context).ZaiShiwakeKakuteiTsukiData.M_ZaiShiwakeKakuteiTsuki(0), "KakuteiTsukiKbn2") = Flag(before, "KakuteiTsukiKbn2")
        End If
        Assert.Empty(job.Errors)
        Assert.False(Flag(before, "KakuteiTsukiKbn2"), "month 2 was closed before the test")
        Assert.True(Flag(after, "KakuteiTsukiKbn2"), "month 2 is not closed for the office")
        Assert.True(Flag(after, "KomonsakiKakuteiTsukiKbn2"), "month 2 is not closed for the client")
        For Each name As String In {"KakuteiTsukiKbn1", "KakuteiTsukiKbn3", "KomonsakiKakuteiTsukiKbn1", "KomonsakiKakuteiTsukiKbn3"}
            Assert.Equal(Flag(before, name), Flag(after, name))
        Next
        Assert.True(restored, "the month-2 flag could not be put back (later tests see month 2 closed)")
    End Sub

    ''' <summary>13-40: Space on the focused check cell switches it as its click does (month 2's office cell on, then off again).</summary>
    <Fact>
    Public Sub SpaceSwitchesTheFocusedCheckCell()
        Dim shown As New List(Of String)()
        Dim job As New BMenuJob(Function(f) False)
        job.Run("mnuSpShiwakeKakuteiTsukiSettei", Sub(screen)
                                                     Dim sheet = DirectCast(screen.Controls.Find("shtShiwakeKakuteiTsuki", True).Single(), GrapeCity.Win.ElTabelle.Sheet)
                                                     sheet.Focus()
                                                     sheet.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, 1)
                                                     For Each press As Integer In {1, 2}
                                                         PMsPage01JobTests.KeyIn(screen, " ")
                                                         shown.Add(sheet(0, 1).Text)
                                                     Next
                                                 End Sub)
        Assert.Empty(job.Errors)
        Assert.Equal({"Checked", "Unchecked"}, shown)
    End Sub

    Private Shared Function Flag(row As DataRow, name As String) As Boolean
        Return Not IsDBNull(row(name)) AndAlso CBool(row(name))
    End Function

End Class
