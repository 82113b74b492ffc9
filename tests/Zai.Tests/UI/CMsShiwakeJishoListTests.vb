Imports System.Reflection
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.UI

''' <summary>
''' The journal dictionary list (003 frmZaiMsShiwakeJishoList, menu mnuMsShiwakeJishoList): it lists the
''' client's single-entry dictionary by code, and an entry deleted with F8 (answered Yes) is removed from
''' the database when the screen closes, which gives up its lock (it opens again). The test writes the
''' entry (key 9395) through the program's DAC.
''' </summary>
<Collection("Database")>
Public Class CMsShiwakeJishoListTests

    Private ReadOnly ui As MenuJobTests.MenuThread = UiThread.Common

    <Fact>
    Public Sub F8DeletesTheListedEntryOnClose()
        Dim context = Program.CreateMenu().UserContext
        Dim jisho As New ZaiShiwakeJishoData()
        Dim row = jisho.M_ZaiShiwakeJisho.NewM_ZaiShiwakeJishoRow()
        row.JimushoID = context.JimushoID
        row.NaibuID = context.Komonsaki.NaibuID
        row.EntryStyleKbn = "0"
        row.JishoID = 9395
        row.JishoCode = "9395"
        row.TorihikiTekiyoName = "辞書テスト"
        jisho.M_ZaiShiwakeJisho.AddM_ZaiShiwakeJishoRow(row)
        Assert.Equal(1, New ZaiShiwakeJishoDac().InsertInfo(jisho))
        Try
            Dim listed As String = Nothing
            Dim failure As String = ui.Run(Function()
                                               Dim answer As New CYesToBoxes()
                                               Dim menu As frmZaiFwMenu = Program.CreateMenu()
                                               menu.Show()
                                               Application.DoEvents()
                                               Dim frm As Form = Nothing
                                               Try
                                                   menu.ButtonClick(New ZaiFwMenuButton() With {.MenuID = "mnuMsShiwakeJishoList"}, EventArgs.Empty)
                                                   Application.DoEvents()
                                                   frm = Application.OpenForms.Cast(Of Form)().SingleOrDefault(Function(f) f.Name = "frmZaiMsShiwakeJishoList" AndAlso f.Visible)
                                                   If frm Is Nothing Then Return "the menu opened no screen"
                                                   Dim list = DirectCast(frm.Controls.Find("dgdShiwakeJisho", True)(0), JalnorexMultiRowSheetEx)
                                                   Dim r As Integer = Enumerable.Range(0, list.MaxMRows).Where(Function(i) list(i, 0, 0).Text = "9395").DefaultIfEmpty(-1).First()
                                                   If r < 0 Then
                                                       frm.Close()
                                                       Return "the list doesn't show the entry (" & list.MaxMRows & " rows)"
                                                   End If
                                                   listed = list(r, 1, 0).Text
                                                   ' The user goes into the list (which turns on F6-F8), to the entry's line, and presses F8.
                                                   frm.GetType().GetMethod("dgdShiwakeJisho_Enter", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm, New Object() {list, EventArgs.Empty})
                                                   list.ActivePosition = New MPosition(r, 0, 0)
                                                   Application.AddMessageFilter(answer)
                                                   frm.GetType().GetMethod("uclBaseFunction_F8KeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm, Nothing)
                                                   Application.RemoveMessageFilter(answer)
                                                   frm.Close()
                                                   Application.DoEvents()
                                                   If Not frm.IsDisposed Then Return "the screen did not close"
                                                   ' Closing gave up the screen's lock: it opens again.
                                                   menu.ButtonClick(New ZaiFwMenuButton() With {.MenuID = "mnuMsShiwakeJishoList"}, EventArgs.Empty)
                                                   Application.DoEvents()
                                                   Dim again As Form = Application.OpenForms.Cast(Of Form)().SingleOrDefault(Function(f) f.Name = "frmZaiMsShiwakeJishoList" AndAlso f.Visible)
                                                   If again Is Nothing Then Return "the screen did not open a second time (its lock stayed)"
                                                   again.Close()
                                                   Application.DoEvents()
                                               Finally
                                                   ' A close that fails keeps the screen's lock; it is given up here so later tests can open screens.
                                                   If TypeOf frm Is frmZaiFwFormBase Then DirectCast(frm, frmZaiFwFormBase).ReleaseExclusion()
                                                   Application.RemoveMessageFilter(answer)
                                                   ui.CloseMenu()
                                                   menu.Close()
                                                   If Not menu.IsDisposed Then menu.ReleaseExclusion() : menu.Dispose()
                                                   Application.DoEvents()
                                               End Try
                                               Return Nothing
                                           End Function, TimeSpan.FromSeconds(90))
            Assert.True(failure Is Nothing, failure)
            Assert.Equal("辞書テスト", listed)
            Assert.Equal(0, DirectCast(New ZaiShiwakeJishoDac().SelectInfo(context.JimushoID, context.Komonsaki.NaibuID), ZaiShiwakeJishoData).M_ZaiShiwakeJisho.Cast(Of ZaiShiwakeJishoData.M_ZaiShiwakeJishoRow)().Count(Function(j) j.JishoID = 9395))
        Finally
            Call New ZaiShiwakeJishoDac().DeleteInfo(context.JimushoID, context.Komonsaki.NaibuID, 0, 9395)
        End Try
    End Sub

End Class
