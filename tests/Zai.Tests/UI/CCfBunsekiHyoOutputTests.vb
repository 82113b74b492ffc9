Imports System.IO
Imports System.Reflection
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI

''' <summary>
''' The three-period cash-flow analysis (048 frmZaiCfBunsekiHyoOutput, menu mnuCfBunsekiHyoOutput): F9
''' (Excel, the screen's choice; 050 ZaiCfBunsekiHyoXlsOutputEdit) writes the analysis sheet for the
''' client, its code and name at its head.
''' </summary>
<Collection("Database")>
Public Class CCfBunsekiHyoOutputTests

    Private ReadOnly ui As MenuJobTests.MenuThread = UiThread.Common

    <Fact>
    Public Sub F9WritesTheAnalysisForTheClient()
        Dim context = Program.CreateMenu().UserContext
        Dim dir As String = Path.Combine(Path.GetTempPath(), "ReportPrint")
        Directory.CreateDirectory(dir)
        Dim before = Directory.GetFiles(dir)
        Dim failure As String = ui.Run(Function()
                                           Dim answer As New CYesToBoxes()
                                           Dim menu As frmZaiFwMenu = Program.CreateMenu()
                                           menu.Show()
                                           Application.DoEvents()
                                           Try
                                               menu.ButtonClick(New ZaiFwMenuButton() With {.MenuID = "mnuCfBunsekiHyoOutput"}, EventArgs.Empty)
                                               Application.DoEvents()
                                               Dim frm As Form = Application.OpenForms.Cast(Of Form)().SingleOrDefault(Function(f) f.Name = "frmZaiCfBunsekiHyoOutput" AndAlso f.Visible)
                                               If frm Is Nothing Then Return "the menu opened no screen"
                                               Application.AddMessageFilter(answer)
                                               frm.GetType().GetMethod("frmZaiCfBunsekiHyoOutput_F9KeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm, Nothing)
                                               Application.RemoveMessageFilter(answer)
                                               Application.DoEvents()
                                               frm.Close()
                                               Application.DoEvents()
                                           Finally
                                               Application.RemoveMessageFilter(answer)
                                               ui.CloseMenu()
                                               menu.Close()
                                               If Not menu.IsDisposed Then menu.ReleaseExclusion() : menu.Dispose()
                                               Application.DoEvents()
                                           End Try
                                           Return Nothing
                                       End Function, TimeSpan.FromSeconds(90))
        Assert.True(failure Is Nothing, failure)
        Dim book As String = Directory.GetFiles(dir, "ZaiCfBunsekiHyoOutputEdit-*.xlsx").Except(before).SingleOrDefault()
        Assert.True(book IsNot Nothing, "no analysis was written")
        Using xls As New ExcelCreator.XlsCreator()
            xls.ReadBook(book)
            xls.SheetNo = Enumerable.Range(0, xls.SheetCount).First(Function(i)
                                                                       xls.SheetNo = i
                                                                       Return xls.SheetName = "３期キャッシュ・フロー分析表"
                                                                   End Function)
            Assert.Equal(context.Komonsaki.KomonsakiID & context.Komonsaki.Name, Convert.ToString(xls.Cell("A3").Value))
        End Using
    End Sub

End Class
