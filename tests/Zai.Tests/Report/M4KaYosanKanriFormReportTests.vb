Imports System.IO
Imports System.Text.RegularExpressions
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Ka.Data

''' <summary>
''' The budget control sheet in its form layout (080 ZaiKaYosanKanriFormOutputEditControl with the
''' sales sheet ZaiKaYosanKanriFormEigyoOutputEdit), printed for the seeded client with the output style
''' asking for the sales sheet only and negatives as a triangle: only the rows of table kind 1 print,
''' a budget ratio of 10000 % or more prints clamped to 9999.99, and a zero sales ratio prints blank.
''' </summary>
<Collection("Database")>
Public Class M4KaYosanKanriFormReportTests

    <Fact>
    Public Sub FormSalesSheetPrintsKind1RowsWithClampedRatiosAndTriangleSign()
        Dim context = Program.CreateMenu().UserContext

        Dim result As New ZaiKaYosanKanriFormOutputResultData()
        Dim style As New ZaiOutputStyleData()
        Dim s = style.M_ZaiOutputStyle.NewM_ZaiOutputStyleRow()
        For Each c As DataColumn In style.M_ZaiOutputStyle.Columns
            If Not c.AllowDBNull AndAlso c.DefaultValue Is DBNull.Value Then
                s(c) = If(c.DataType Is GetType(String), CObj(""), If(c.DataType Is GetType(Boolean), CObj(False), If(c.DataType Is GetType(DateTime), CObj(Date.Today), Convert.ChangeType(0, c.DataType))))
            End If
        Next
        s.YosanKanriHyoSonnekiOutput = True
        s.YosanKanriHyoSeizoOutput = False
        s.ShosaiFugoKbn = "1"
        style.M_ZaiOutputStyle.AddM_ZaiOutputStyleRow(s)
        result.OutputStyleDs = style

        Dim header As New CZaiYosanKanriFormOutputHeaderData()
        Dim h = header.C_ZaiYosanKanriFormOutputHeader.NewC_ZaiYosanKanriFormOutputHeaderRow()
        For Each c As DataColumn In header.C_ZaiYosanKanriFormOutputHeader.Columns
            h(c) = If(c.DataType Is GetType(String), CObj(""), If(c.DataType Is GetType(DateTime), CObj(Date.Today), Convert.ChangeType(0, c.DataType)))
        Next
        h("TeishutsuTsukiSu") = "3"
        h("TogetsuEigyoNinzu") = 2D
        header.C_ZaiYosanKanriFormOutputHeader.AddC_ZaiYosanKanriFormOutputHeaderRow(h)
        result.YosanKanriFormHeaderDs = New List(Of CZaiYosanKanriFormOutputHeaderData) From {header}

        Dim meisai As New CZaiYosanKanriFormOutputMeisaiData()
        AddRow(meisai, 1, 1, "売上高", 0D, 12000D, -24000D)
        AddRow(meisai, 2, 2, "製造原価", 0D, 50D, 100D)
        result.YosanKanriFormMeisaiDs = New List(Of CZaiYosanKanriFormOutputMeisaiData) From {meisai}

        Dim info As New PrintShijiDataInfo()
        info.Add("ZaiKaYosanKanriFormOutputEditControl", Nothing, result)
        Dim dir As String = Path.Combine(Path.GetTempPath(), "ReportPrint")
        Directory.CreateDirectory(dir)
        Dim before = Directory.GetFiles(dir, "ZaiKaYosanKanriFormOutputEditControl-*")
        UiThread.Run(Sub()
                         Using frm As New frmZaiFwPrintShijiBase()
                             frm.UserContext = context
                             DirectCast(frm.Controls.Find("optPdf", True)(0), RadioButton).Checked = True
                             frm.ReportStartCallingAuto(info)
                         End Using
                     End Sub)

        Dim text As String = File.ReadAllText(Directory.GetFiles(dir, "ZaiKaYosanKanriFormOutputEditControl-*").Except(before).Single())
        ' The style asks for the sales sheet only: one page, on the sales form.
        Assert.Matches(New Regex("=== Page 1 / 1 ", RegexOptions.Multiline), text)
        Assert.Contains("Form ZaiKaYosanKanriFormEigyoOutputEdit", text)
        Assert.DoesNotContain("ZaiKaYosanKanriFormSeizoOutputEdit", text)
        ' Only the row of table kind 1 prints.
        Assert.Matches(New Regex(" KamokuName\(1\): 売上高\r?$", RegexOptions.Multiline), text)
        Assert.DoesNotContain("製造原価", text)
        ' 12000 % is clamped to the field; the negative budget gets the triangle; a zero sales ratio is blank.
        Assert.Matches(New Regex(" YosanWariai\(1\): +9999\.99\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" YosanGaku\(1\): +△24,000\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" UriWariai\(1\): *\r?$", RegexOptions.Multiline), text)
    End Sub

    Private Shared Sub AddRow(meisai As CZaiYosanKanriFormOutputMeisaiData, hyoKbn As Integer, renban As Integer, name As String, uriageWariai As Decimal, yosanShokaritsu As Decimal, nenkanYosan As Decimal)
        Dim t = meisai.C_ZaiYosanKanriFormOutputMeisai
        Dim m = t.NewC_ZaiYosanKanriFormOutputMeisaiRow()
        For Each c As DataColumn In t.Columns
            m(c) = If(c.DataType Is GetType(String), CObj(""), If(c.DataType Is GetType(DateTime), CObj(Date.Today), Convert.ChangeType(0, c.DataType)))
        Next
        m("HyoKbn") = hyoKbn
        m("Renban") = renban
        m("KamokuName") = name
        m("UriageWariai") = uriageWariai
        m("YosanShokaritsu") = yosanShokaritsu
        m("NenkanYosan") = nenkanYosan
        t.AddC_ZaiYosanKanriFormOutputMeisaiRow(m)
    End Sub

End Class
