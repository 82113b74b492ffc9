Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.UI

''' <summary>
''' The department business kind input (003 frmZaiMsBumonJigyoKbnInput, menu mnuMsBumonJigyoKbnInput):
''' the kind chosen on a department's line is saved as the department's JigyoKbn when the screen closes.
''' The test writes the department (key 9396) through the program's DAC and removes it at the end.
''' </summary>
<Collection("Database")>
Public Class CMsBumonJigyoKbnInputTests

    Private ReadOnly ui As MenuJobTests.MenuThread = UiThread.Common

    <Fact>
    Public Sub ClosingSavesTheChosenKind()
        Dim context = Program.CreateMenu().UserContext
        Dim bumon As New CmmZaiKomonsakiBumonInfoData()
        Dim row = bumon.M_CmmZaiKomonsakiBumonInfo.NewM_CmmZaiKomonsakiBumonInfoRow()
        row("JimushoID") = context.JimushoID
        row("NaibuID") = context.Komonsaki.NaibuID
        row("BumonNaibuID") = 9396
        row("BumonLevel") = "0"
        row("KyotsuhiBumon") = "0"
        row("HaifuGakuKbn") = "0"
        row("JigyoKbn") = "0"
        row("BumonCode") = "9396"
        row("BumonName") = "事業区分テスト"
        row("Furigana") = ""
        bumon.M_CmmZaiKomonsakiBumonInfo.AddM_CmmZaiKomonsakiBumonInfoRow(row)
        Assert.Equal(1, New CmmZaiKomonsakiBumonInfoDac().InsertInfo(bumon))
        Try
            Dim failure As String = ui.Run(Function()
                                               Dim menu As frmZaiFwMenu = Program.CreateMenu()
                                               menu.Show()
                                               Application.DoEvents()
                                               Try
                                                   menu.ButtonClick(New ZaiFwMenuButton() With {.MenuID = "mnuMsBumonJigyoKbnInput"}, EventArgs.Empty)
                                                   Application.DoEvents()
                                                   Dim frm As Form = Application.OpenForms.Cast(Of Form)().SingleOrDefault(Function(f) f.Name = "frmZaiMsBumonJigyoKbnInput" AndAlso f.Visible)
                                                   If frm Is Nothing Then Return "the menu opened no screen"
                                                   Dim list = DirectCast(frm.Controls.Find("dgdCmmKomonsakiBumonInfo", True)(0), JalnorexMultiRowSheetEx)
                                                   Dim r As Integer = Enumerable.Range(0, list.MaxMRows).Where(Function(i) Convert.ToString(list.GetDBValue(New MPosition(i, 0, 0))) = "9396").DefaultIfEmpty(-1).First()
                                                   If r < 0 Then
                                                       frm.Close()
                                                       Return "the list doesn't show the department (" & list.MaxMRows & " rows)"
                                                   End If
                                                   ' Column 3 is the business kind (ColumnJigyoKbnIndex); kind 2 is chosen.
                                                   list.SetDBValue(New MPosition(r, 3, 0), "2", False, False, "")
                                                   frm.Close()
                                                   Application.DoEvents()
                                               Finally
                                                   ui.CloseMenu()
                                                   menu.Close()
                                                   If Not menu.IsDisposed Then menu.ReleaseExclusion() : menu.Dispose()
                                                   Application.DoEvents()
                                               End Try
                                               Return Nothing
                                           End Function, TimeSpan.FromSeconds(90))
            Assert.True(failure Is Nothing, failure)

            Dim saved = DirectCast(New CmmZaiKomonsakiBumonInfoDac().SelectInfo(context.JimushoID, context.Komonsaki.NaibuID, 9396), CmmZaiKomonsakiBumonInfoData).M_CmmZaiKomonsakiBumonInfo
            Assert.Equal("2", CStr(saved(0)("JigyoKbn")))
        Finally
            Call New CmmZaiKomonsakiBumonInfoDac().DeleteInfo(context.JimushoID, context.Komonsaki.NaibuID, 9396)
        End Try
    End Sub

End Class
