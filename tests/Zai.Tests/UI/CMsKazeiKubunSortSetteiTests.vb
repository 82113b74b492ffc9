Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway

''' <summary>
''' The tax category guide order (003 frmZaiMsKazeiKubunSortSettei, menu mnuMsKazeiKubunSortSettei):
''' [↑] on the second category moves it above the first, and closing saves the new order (the two
''' categories exchange their sort numbers). The third box's header, wider than the box, goes on on its second line
''' (the box is laid out a line taller for it) inside the frame.
''' </summary>
<Collection("Database")>
Public Class CMsKazeiKubunSortSetteiTests

    Private ReadOnly ui As MenuJobTests.MenuThread = UiThread.Common

    ''' <summary>Whether the box's header colour stands between its first line and the box's contents.</summary>
    Private Shared Function SecondHeaderLineDrawn(ByVal box As Control) As Boolean
        Dim top As Integer = TextRenderer.MeasureText(box.Text, box.Font).Height
        Dim bottom As Integer = box.Controls.Cast(Of Control)().Min(Function(c) c.Top)
        Using bmp As New System.Drawing.Bitmap(box.Width, box.Height)
            box.DrawToBitmap(bmp, New System.Drawing.Rectangle(0, 0, box.Width, box.Height))
            Return Enumerable.Range(8, box.Width - 16).Any(Function(x) Enumerable.Range(top, bottom - top).Any(Function(y) Math.Abs(CInt(bmp.GetPixel(x, y).R) - box.ForeColor.R) + Math.Abs(CInt(bmp.GetPixel(x, y).G) - box.ForeColor.G) + Math.Abs(CInt(bmp.GetPixel(x, y).B) - box.ForeColor.B) < 120))
        End Using
    End Function

    ''' <summary>F9 (出力指示) opens the print screen, whose F9 prints the guide's order (PDF): each category's place, code and name.</summary>
    <Fact>
    Public Sub F9PrintsTheGuideOrder()
        Dim job As New BMenuJob(Function(f)
                                    If f.Name <> "frmZaiMsKazeiKubunOutput" Then Return False
                                    DirectCast(f.Controls.Find("optPdf", True).Single(), RadioButton).Checked = True
                                    BMenuJob.Press(f, 9)
                                    Return False
                                End Function)
        Dim reports As String() = Printed.Reports("ZaiMsKazeiKubunOutputEdit", Sub() job.Run("mnuMsKazeiKubunSortSettei", Sub(screen) BMenuJob.Press(screen, 9)))
        Assert.Empty(job.Errors)
        Dim text As String = Assert.Single(reports)
        Assert.Contains("消費税課税区分ガイド表示位置一覧表", text)
        Assert.Matches("TextBox Junban: 2\s+\[[^\]]*\] TextBox KazeiKbn: 10\s+\[[^\]]*\] TextBox Name: 課税売上", text)
    End Sub

    <Fact>
    Public Sub UpOnTheSecondCategorySavesItFirst()
        Dim context = Program.CreateMenu().UserContext
        Dim seeded = New ZaiMsKazeiKubunBusinessLogicGW().GetData(context).ZaiFwKazeiKbnData.ToDictionary(Function(k) CStr(k.KazeiKbn), Function(k) k.SortNumber)
        Dim before As String() = seeded.OrderBy(Function(k) k.Value).Select(Function(k) k.Key).ToArray()
        Assert.True(before.Length >= 2)
        Try
            Dim failure As String = ui.Run(Function()
                                               Dim menu As frmZaiFwMenu = Program.CreateMenu()
                                               menu.Show()
                                               Application.DoEvents()
                                               Dim frm As Form = Nothing
                                               Try
                                                   menu.ButtonClick(New ZaiFwMenuButton() With {.MenuID = "mnuMsKazeiKubunSortSettei"}, EventArgs.Empty)
                                                   Application.DoEvents()
                                                   frm = Application.OpenForms.Cast(Of Form)().SingleOrDefault(Function(f) f.Name = "frmZaiMsKazeiKubunSortSettei" AndAlso f.Visible)
                                                   If frm Is Nothing Then Return "the menu opened no screen"
                                                   If Not SecondHeaderLineDrawn(frm.Controls.Find("gpbUseKazeiKbnReverseCharge", True)(0)) Then Return "the third box's header has no second line"
                                                   DirectCast(frm.Controls.Find("dgdKazeiKbn", True)(0), JalnorexMultiRowSheetEx).ActivePosition = New MPosition(1, 0, 0)
                                                   DirectCast(frm.Controls.Find("btnUp", True)(0), Button).PerformClick()
                                                   frm.Close()
                                                   Application.DoEvents()
                                               Finally
                                                   ' A close that fails keeps the screen's lock; it is given up here so later tests can open screens.
                                                   If TypeOf frm Is frmZaiFwFormBase Then DirectCast(frm, frmZaiFwFormBase).ReleaseExclusion()
                                                   ui.CloseMenu()
                                                   menu.Close()
                                                   If Not menu.IsDisposed Then menu.ReleaseExclusion() : menu.Dispose()
                                                   Application.DoEvents()
                                               End Try
                                               Return Nothing
                                           End Function, TimeSpan.FromSeconds(90))
            Assert.True(failure Is Nothing, failure)

            Dim after As String() = New ZaiMsKazeiKubunBusinessLogicGW().GetData(context).ZaiFwKazeiKbnData.OrderBy(Function(k) k.SortNumber).Select(Function(k) CStr(k.KazeiKbn)).ToArray()
            Assert.Equal(before(1), after(0))
            Assert.Equal(before(0), after(1))
            Assert.Equal(before.Skip(2), after.Skip(2))
        Finally
            ' Puts the seeded order back.
            Dim data = New ZaiMsKazeiKubunBusinessLogicGW().GetData(context)
            For Each k In data.ZaiFwKazeiKbnData
                k.SortNumber = seeded(CStr(k.KazeiKbn))
            Next
            data.ZaiBasicInfo = Nothing
            Call New ZaiMsKazeiKubunBusinessLogicGW().SetData(context, data)
        End Try
    End Sub

End Class
