Imports System.IO
Imports Jalnorex.Ixvorio.Framework.UI

Namespace BusinessLogic

    ''' <summary>
    ''' 09-33 中小会計要領チェックリスト (mnuKsChushoKaikeiOutput, 006 frmZaiKsChushoKaikeiYoryoCheckListOutput): the
    ''' submission date typed into its date box, F9 with its one output (Excel): the checklist's workbook holds, on the
    ''' sheet of its title, the client, its representative, its fiscal year, the date and the office that prepares it.
    ''' </summary>
    <Collection("Database")>
    Public Class KKsChushoKaikeiJobTests

        <Fact>
        Public Sub ChecklistWritesTheClientItsRepresentativeTheFiscalYearTheDateAndTheOffice()
            Dim dir As String = Path.Combine(Path.GetTempPath(), "ReportPrint")
            Directory.CreateDirectory(dir)
            Dim before = Directory.GetFiles(dir)
            Dim job As New BMenuJob(Function(f) False)
            job.Run("mnuKsChushoKaikeiOutput", Sub(screen)
                                                   Dim d As JalnorexDateTimeEditor2 = DirectCast(screen.Controls.Find("txtTeishutsuDate", True).Single(), JalnorexDateTimeEditor2)
                                                   d.cmbEra.Text = "令和" : d.cmbYear.Text = "9" : d.cmbMonth.Text = "5" : d.cmbDay.Text = "20"
                                                   BMenuJob.Press(screen, 9)
                                               End Sub)
            Assert.Empty(job.Errors)
            Using xls As New ExcelCreator.XlsCreator()
                xls.ReadBook(Assert.Single(Directory.GetFiles(dir, "ZaiKsChushoKaikeiOutputEdit-*.xlsx").Except(before)))
                Assert.Equal("中小企業の会計に関する基本要領の適用に関するチェックリスト", xls.SheetName)
                Dim line = Function(caption As String) xls.Cell("B" & Enumerable.Range(1, 20).First(Function(r) xls.Cell("A" & r).Str = caption)).Str
                Assert.Equal("サンプル商事株式会社|山田 太郎|令和 9年 5月20日", line("会社名") & "|" & line("代表者") & "|" & line("提出日"))
                Assert.Contains("令和 8年 4月 1日", line("事業年度"))
                Assert.Contains("テスト会計事務所", line("事務所"))
            End Using
        End Sub

        ''' <summary>印刷 (F9) with the submission date left as the screen opens (its era only): the date box marks its year and says, under it, what is wrong.</summary>
        <Fact>
        Public Sub PrintWithNoDateSaysWhatTheDateBoxWants()
            Dim said As String = Nothing, marked As String = Nothing
            Dim job As New BMenuJob(Function(f) False)
            job.Run("mnuKsChushoKaikeiOutput", Sub(screen)
                                                   Dim d As JalnorexDateTimeEditor2 = DirectCast(screen.Controls.Find("txtTeishutsuDate", True).Single(), JalnorexDateTimeEditor2)
                                                   BMenuJob.Press(screen, 9)
                                                   Dim part As JalnorexDatePartEditor = {d.cmbEra, d.cmbYear, d.cmbMonth, d.cmbDay}.First(Function(p) p.IsError)
                                                   marked = part.Name
                                                   ' the words the box shows: its error tip's window, on the screen
                                                   Dim tip = DirectCast(GetType(JalnorexDatePartEditor).GetField("m_ErrorTip", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(part), ToolTip)
                                                   Dim window = DirectCast(GetType(ToolTip).GetField("tooltip_window", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(tip), Control)
                                                   If window.Visible Then said = window.Text
                                               End Sub)
            Assert.Empty(job.Errors)
            Assert.Equal("cmbYear", marked)
            Assert.Equal("日付を正しく入力してください。", said)
        End Sub

        ''' <summary>The date box's era and day show in full: the part of each box before its ▼ button holds its text, clear of the box's own drop-down arrow.</summary>
        <Fact>
        Public Sub DateBoxShowsTheTypedEraAndDay()
            Dim job As New BMenuJob(Function(f) False)
            Dim shown As New List(Of String)()
            job.Run("mnuKsChushoKaikeiOutput", Sub(screen)
                                                   Dim d As JalnorexDateTimeEditor2 = DirectCast(screen.Controls.Find("txtTeishutsuDate", True).Single(), JalnorexDateTimeEditor2)
                                                   d.cmbEra.Text = "令和" : d.cmbDay.Text = "20"
                                                   Dim arrow As Integer = SystemInformation.VerticalScrollBarWidth + 2 * SystemInformation.Border3DSize.Width
                                                   For Each p As Tuple(Of ComboBox, Button) In {Tuple.Create(Of ComboBox, Button)(d.cmbEra, d.btnEra), Tuple.Create(Of ComboBox, Button)(d.cmbDay, d.btnDay)}
                                                       Dim room As Integer = Math.Min(p.Item2.Left, p.Item1.Right - arrow) - p.Item1.Left
                                                       If TextRenderer.MeasureText(p.Item1.Text, p.Item1.Font, System.Drawing.Size.Empty, TextFormatFlags.NoPadding).Width <= room + 2 Then shown.Add(p.Item1.Text) ' its edit runs on to the button's edge
                                                   Next
                                               End Sub)
            Assert.Empty(job.Errors)
            Assert.Equal({"令和", "20"}, shown)
        End Sub

    End Class

End Namespace
