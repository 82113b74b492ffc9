Imports System.IO
Imports System.Reflection
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI

''' <summary>
''' The three-period consumption-tax forecast (072 frmZaiShYosokuhyoOutput, menu mnuShYosokuhyoOutput):
''' F9 over the whole period writes its workbook (Excel is the screen's only choice) with the settings
''' sheet naming the client, its fiscal year's start and the months counted.
''' </summary>
<Collection("Database")>
Public Class CShYosokuhyoOutputTests

    Private ReadOnly ui As MenuJobTests.MenuThread = UiThread.Common

    <Fact>
    Public Sub F9WritesTheWorkbookForTheClientsPeriod()
        Dim context = Program.CreateMenu().UserContext
        Dim dir As String = Path.Combine(Path.GetTempPath(), "ReportPrint")
        Directory.CreateDirectory(dir)
        Dim before = Directory.GetFiles(dir)
        Dim failure As String = ui.Run(Function()
                                           Dim menu As frmZaiFwMenu = Program.CreateMenu()
                                           menu.Show()
                                           Application.DoEvents()
                                           Try
                                               menu.ButtonClick(New ZaiFwMenuButton() With {.MenuID = "mnuShYosokuhyoOutput"}, EventArgs.Empty)
                                               Application.DoEvents()
                                               Dim frm As Form = Application.OpenForms.Cast(Of Form)().SingleOrDefault(Function(f) f.Name = "frmZaiShYosokuhyoOutput" AndAlso f.Visible)
                                               If frm Is Nothing Then Return "the menu opened no screen"
                                               ' April to March, the seeded client's whole period.
                                               DirectCast(frm.Controls.Find("uclFromOutputMonth", True)(0), ZaiFwTsukiAppointTextEditor).Value = 4
                                               DirectCast(frm.Controls.Find("uclToOutputMonth", True)(0), ZaiFwTsukiAppointTextEditor).Value = 3
                                               frm.GetType().GetMethod("frmZaiShYosokuhyoOutput_F9KeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm, Nothing)
                                               Application.DoEvents()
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
        Dim book As String = Directory.GetFiles(dir, "ZaiShYosokuhyoOutputEdit-*.xlsx").Except(before).SingleOrDefault()
        Assert.True(book IsNot Nothing, "no workbook was written")
        Using xls As New ExcelCreator.XlsCreator()
            xls.ReadBook(book)
            xls.SheetNo = Enumerable.Range(0, xls.SheetCount).First(Function(i)
                                                                       xls.SheetNo = i
                                                                       Return xls.SheetName = "各種設定"
                                                                   End Function)
            ' The template's named cells stand in no part: the stand-in book keeps each name in column A with its cell beside it.
            Dim named = Function(name As String) xls.Cell("B" & Enumerable.Range(1, 40).First(Function(r) Convert.ToString(xls.Cell("A" & r).Value) = name)).Value
            Assert.Equal(context.Komonsaki.Name, Convert.ToString(named("KomonsakiName")))
            Assert.Equal(context.Komonsaki.FromJigyoNendo, DateTime.FromOADate(Convert.ToDouble(named("FromJigyoNendo"))))
            Assert.Equal(12, Convert.ToInt32(named("Tsukisu")))
        End Using
    End Sub

End Class
