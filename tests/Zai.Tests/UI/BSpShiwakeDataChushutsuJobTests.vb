Imports System.IO
Imports System.Text
Imports Jalnorex.Ixvorio.Zai.Fw.UI

''' <summary>
''' The journal extraction of 019 (mnuSpShiwakeDataChushutsu, frmZaiSpShiwakeDataChushutsu): with every export item
''' (the pattern combo's first entry, listed in the item sheet), April of the current year and a file of the test's
''' own, F10 answered Yes writes the CSV: the item names as its title line after the deletion flag, and each voucher
''' of the month with its date, accounts and amount under their items. The voucher and the file are removed at the end.
''' </summary>
<Collection("Database")>
Public Class BSpShiwakeDataChushutsuJobTests

    Private Const SerialNumber As Integer = 99531

    <Fact>
    Public Sub F10WritesTheVouchersOfTheMonthUnderTheItemTitles()
        Dim csv As String = Path.Combine(Path.GetTempPath(), "BSpShiwakeDataChushutsu.csv")
        Dim listed As String = Nothing
        Dim job As New BMenuJob(Function(f) False)
        Try
            Db.Exec("INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoNumber, DenpyoDate, KariKamokuNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku, Tekiyo) VALUES ('0001', 1, @p0, 0, '0', 53, @p1, 7, 5300, 1, 5300, 5300, N'抽出手数料')",
                    SerialNumber, New Date(2026, 4, 15))
            job.Run("mnuSpShiwakeDataChushutsu", Sub(screen)
                                                     listed = DirectCast(screen.Controls.Find("shtExportKomoku", True).Single(), Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx)(0, 0).Text
                                                     screen.Controls.Find("txtExportData", True).Single().Text = csv
                                                     DirectCast(screen.Controls.Find("uclFromMonth", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 4
                                                     DirectCast(screen.Controls.Find("uclToMonth", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 4
                                                     BMenuJob.Press(screen, 10)
                                                 End Sub)
            Assert.Empty(job.Errors)
            Assert.Equal("一連番号", listed)
            Assert.True(File.Exists(csv), String.Join(" | ", job.Messages))
            Dim lines As String() = File.ReadAllLines(csv, Encoding.GetEncoding("shift_jis"))
            Assert.StartsWith("削除フラグ,一連番号,伝票番号,", lines(0))
            Dim titles As String() = lines(0).Split(","c)
            Dim voucher As String() = Assert.Single(lines.Skip(1), Function(l) l.Contains("抽出手数料")).Split(","c)
            Assert.Equal({"", "20260415", "741", "111", "5300"},
                         {"削除フラグ", "年月日", "借方勘定科目コード", "貸方勘定科目コード", "金額"}.Select(Function(t) voucher(Array.IndexOf(titles, t))).ToArray())
        Finally
            Db.Exec("DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber = @p0", SerialNumber)
            If File.Exists(csv) Then File.Delete(csv)
        End Try
    End Sub

    ''' <summary>F7 (抽出パターン登録) opens the item settings, whose two lists head their one column 選択項目 and 抽出項目.</summary>
    <Fact>
    Public Sub PatternSettingsHeadTheirLists()
        Dim heads As New List(Of String)()
        Dim closed As Boolean
        ' Leaving asks whether to store the pattern name: No.
        Dim job As New BMenuJob(Function(f) Not TypeOf f Is Jalnorex.Ixvorio.Framework.UI.FormBase AndAlso BMenuJob.No(f))
        job.Run("mnuSpShiwakeDataChushutsu", Sub(screen)
                                                 BMenuJob.Press(screen, 7)
                                                 Dim settings As Form = Application.OpenForms.Cast(Of Form)().Single(Function(f) f.Name = "frmZaiSpChushutsuKomokuSettei")
                                                 For Each name As String In {"shtSelectKomoku", "shtExportKomoku"}
                                                     Dim view As DataGridView = settings.Controls.Find(name, True).Single().Controls.OfType(Of DataGridView)().Single()
                                                     heads.AddRange(view.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible AndAlso c.Width > 2).Select(Function(c) c.HeaderText))
                                                 Next
                                                 ' Its 終了, as the user leaves it (a settings screen left open keeps later menus from ending).
                                                 BMenuJob.Press(settings, 12)
                                                 Application.DoEvents()
                                                 closed = settings.IsDisposed
                                             End Sub)
        Assert.Empty(job.Errors)
        Assert.Equal({"選択項目", "抽出項目"}, heads)
        Assert.True(closed, "the settings screen stayed open; messages: " & String.Join(" | ", job.Messages))
    End Sub

End Class
