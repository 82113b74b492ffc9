Imports System.IO
Imports System.IO.Compression
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway

''' <summary>
''' The report colour setting (003 frmZaiMsColorSettei, menu mnuMsColorSettei): closing the screen
''' saves each category's colour, "無" (no colour) as ColorKbn 9, and the colour service the
''' reports ask then answers with the saved colours; a workbook printed after it takes the chosen colour.
''' </summary>
<Collection("Database")>
Public Class M3MsColorSetteiTests

    Private ReadOnly ui As MenuJobTests.MenuThread = UiThread.Common

    ''' <summary>Opens the screen from a started menu, picks the combo indexes, closes it (which saves).</summary>
    Private Sub PickAndClose(ByVal picks As Dictionary(Of String, Integer))
        Dim failure As String = ui.Run(Function()
                                           Dim menu As frmZaiFwMenu = Program.CreateMenu()
                                           menu.Show()
                                           Application.DoEvents()
                                           Try
                                               Dim before As Form() = Application.OpenForms.Cast(Of Form)().ToArray()
                                               FormController.Instance.Open("frmZaiMsColorSettei", menu, Nothing)
                                               Application.DoEvents()
                                               Dim frm As Form = Application.OpenForms.Cast(Of Form)().Single(Function(f) Not before.Contains(f) AndAlso f.Name = "frmZaiMsColorSettei")
                                               For Each p In picks
                                                   DirectCast(frm.Controls.Find(p.Key, True)(0), JalnorexComboEditor).SelectedIndex = p.Value
                                               Next
                                               frm.Close()
                                               Application.DoEvents()
                                           Finally
                                               menu.Close()
                                               Application.DoEvents()
                                           End Try
                                           Return Nothing
                                       End Function, TimeSpan.FromSeconds(90))
        Assert.True(failure Is Nothing, failure)
    End Sub

    <Fact>
    Public Sub ClosingSavesTheChosenColoursAndNoneAsNine()
        Dim context = Program.CreateMenu().UserContext
        Dim gw As New ZaiFwColorSettingLogicGW()
        Dim before1 As Integer = CInt(gw.GetCategoryColor(context, ZaiFwConst.Category.Category1))
        Dim before2 As Integer = CInt(gw.GetCategoryColor(context, ZaiFwConst.Category.Category2))
        Try
            PickAndClose(New Dictionary(Of String, Integer) From {{"cboCategoryKbn1", 3}, {"cboCategoryKbn2", 1}})

            Assert.Equal(9, CInt(gw.GetCategoryColor(context, ZaiFwConst.Category.Category1)))
            Assert.Equal(1, CInt(gw.GetCategoryColor(context, ZaiFwConst.Category.Category2)))
        Finally
            ' The other tests print with the seeded colours.
            PickAndClose(New Dictionary(Of String, Integer) From {{"cboCategoryKbn1", If(before1 = 9, 3, before1)}, {"cboCategoryKbn2", If(before2 = 9, 3, before2)}})
        End Try
    End Sub

    ''' <summary>
    ''' 01-42 with 試算表 set to 青 (its combo, then closed), then 02-54 printed to Excel for April: the workbook's title and
    ''' ruled lines take blue (the 青 set's c1, palette 12) and its headings blue's shading (b3, palette 48). 試算表 is put
    ''' back to 緑 at the end.
    ''' </summary>
    <Fact>
    Public Sub TrialBalanceWorkbookTakesTheChosenColour()
        Dim dir As String = Path.Combine(Path.GetTempPath(), "ReportPrint")
        Directory.CreateDirectory(dir)
        Dim before As String() = Directory.GetFiles(dir, "*.xlsx")
        Dim result As (Errors As List(Of String), Messages As List(Of String), Text As String)
        Try
            PickAndClose(New Dictionary(Of String, Integer) From {{"cboCategoryKbn0", 1}})
            result = J02GtOutputJobTests.Print("mnuGtShisanhyoOutput", "ZaiGtHokokushikiShisanhyoOutputEditControl", "uclFromOutputMonthID uclToOutputMonthID",
                                               Sub(screen) DirectCast(screen.Controls.Find("optExcel", True).Single(), RadioButton).Checked = True)
        Finally
            PickAndClose(New Dictionary(Of String, Integer) From {{"cboCategoryKbn0", 0}})
        End Try
        Assert.True(result.Errors.Count = 0, String.Join(Environment.NewLine, result.Errors))
        Dim styles As String
        Using zip As New ZipArchive(File.OpenRead(Directory.GetFiles(dir, "*.xlsx").Except(before).Single())), reader As New StreamReader(zip.GetEntry("xl/styles.xml").Open())
            styles = reader.ReadToEnd()
        End Using
        Assert.Matches("<font>(?:(?!</font>).)*<color indexed=""12""/>", styles)
        Assert.Matches("<border>(?:(?!</border>).)*<color indexed=""12""/>", styles)
        Assert.Contains("<fgColor indexed=""48""/>", styles)
    End Sub

End Class
