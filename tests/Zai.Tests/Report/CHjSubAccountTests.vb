Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Hj.Data

''' <summary>
''' The sub-account outputs of 056 Hj UI for one account's sub-account. Each test writes an account with a
''' sub-account, its counter account and a voucher of 54,321 on the 5th day of the period's second month
''' through the program's DACs (keys 9371-9373) and removes them at the end.
''' </summary>
<Collection("Database")>
Public Class CHjSubAccountTests

    Private Const Urikake As Integer = 9371
    Private Const Uriage As Integer = 9372
    Private Const Tokuisaki As Integer = 9373

    ''' <summary>Writes the two accounts, the sub-account and the voucher, runs the body, removes them.</summary>
    Private Shared Sub WithSubAccountVoucher(ByVal body As Action(Of Jalnorex.Ixvorio.Framework.Data.UserContextData))
        Dim context = Program.CreateMenu().UserContext
        Dim jimushoID As String = context.JimushoID
        Dim naibuID As Integer = context.Komonsaki.NaibuID
        Dim kamoku As New ZaiKanjoKamokuData()
        For Each k As Object() In New Object()() {New Object() {Urikake, "0", 1}, New Object() {Uriage, "1", 0}}
            Dim row As DataRow = kamoku.M_ZaiKanjoKamoku.NewRow()
            For Each name As String In New String() {"KubunHenkoKbn", "TotalGyoKbn", "TotalLevelKbn", "BumonShiyoKbn", "ProjectShiyoKbn", "KazeiKbn", "GokeiTenkiKbn",
                                                     "SpaceHojoShiyoKbn", "HojoNameTenkiKbn", "HojoMeisaiOutputKbn", "ShuyoChangeKbn"}
                row(name) = 0
            Next
            row("HojoShiyoKbn") = k(2)
            row("JimushoID") = jimushoID
            row("NaibuID") = naibuID
            row("KamokuNaibuID") = k(0)
            row("ShiyoKbn") = "1"
            row("KamokuCode") = k(0)
            row("KamokuCodeChar") = CStr(k(0))
            row("KamokuName") = "補助" & CStr(k(0))
            row("HyojiName") = "補助" & CStr(k(0))
            row("YosoKbn") = "0"
            row("KariKashiKbn") = k(1)
            row("BSPLKbn") = If(k(1) = "0", "B", "P")
            row("TotalHyoKbn") = "0"
            row("TotalSeifuKbn") = "P"
            row("ShukeisakiNaibuID") = 9399
            kamoku.M_ZaiKanjoKamoku.Rows.Add(row)
        Next
        Dim hojo As New ZaiHojoKamokuData()
        Dim hr As DataRow = hojo.M_ZaiHojoKamoku.NewRow()
        hr("JimushoID") = jimushoID
        hr("NaibuID") = naibuID
        hr("KamokuNaibuID") = Urikake
        hr("HojoNaibuID") = Tokuisaki
        hr("HojoCode") = "1"
        hr("HojoName") = "補助得意先"
        hr("HyojiName") = "補助得意先"
        hr("KazeiKbn") = 0
        hr("DeleteKbn") = False
        hojo.M_ZaiHojoKamoku.Rows.Add(hr)
        Dim shiwake As New ZaiShiwakeDenpyoData()
        Dim s As DataRow = shiwake.M_ZaiShiwakeDenpyo.NewRow()
        s("JimushoID") = jimushoID
        s("NaibuID") = naibuID
        s("SerialNumber") = 9371
        s("DenpyoNumber") = 9371
        s("DeleteKbn") = False
        s("KessanKbn") = "0"
        s("DenpyoDate") = context.Komonsaki.FromJigyoNendo.AddMonths(1).AddDays(4)
        s("KariKamokuNaibuID") = Urikake
        s("KariHojoNaibuID") = Tokuisaki
        s("KashiKamokuNaibuID") = Uriage
        s("KashiHojoNaibuID") = 0
        s("Kingaku") = 54321D
        s("KariHasseigaku") = 54321D
        s("KashiHasseigaku") = 54321D
        shiwake.M_ZaiShiwakeDenpyo.Rows.Add(s)
        Assert.Equal(2, New ZaiKanjoKamokuDac().InsertInfo(kamoku))
        Try
            Assert.Equal(1, New ZaiHojoKamokuDac().InsertInfo(hojo))
            Assert.Equal(1, New ZaiShiwakeDenpyoDac().InsertInfo(shiwake))
            body(context)
        Finally
            Call New ZaiShiwakeDenpyoDac().DeleteInfo(jimushoID, naibuID, 9371)
            Call New ZaiHojoKamokuDac().DeleteInfo(jimushoID, naibuID, Urikake, Tokuisaki)
            Call New ZaiKanjoKamokuDac().DeleteInfo(jimushoID, naibuID, Urikake)
            Call New ZaiKanjoKamokuDac().DeleteInfo(jimushoID, naibuID, Uriage)
        End Try
    End Sub

    ''' <summary>Presses the job's button, lets the screen take its inputs, chooses PDF and presses F9; the printed report's text.</summary>
    Private Shared Function PrintPdf(menuID As String, reportClass As String, inputs As Action(Of Form)) As String
        Dim dir As String = IO.Path.Combine(IO.Path.GetTempPath(), "ReportPrint")
        IO.Directory.CreateDirectory(dir)
        Dim before = IO.Directory.GetFiles(dir)
        Dim job As New BMenuJob(Function(f) False)
        job.Run(menuID, Sub(frm)
                            inputs(frm)
                            DirectCast(frm.Controls.Find("optPdf", True).Single(), RadioButton).Checked = True
                            BMenuJob.Press(frm, 9)
                        End Sub)
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors) & String.Join(" | ", job.Messages))
        Dim printed = IO.Directory.GetFiles(dir, reportClass & "-*").Except(before).ToArray()
        Assert.True(printed.Length = 1, "no report was printed: " & String.Join(" | ", job.Messages))
        Return IO.File.ReadAllText(printed(0))
    End Function

    ''' <summary>
    ''' mnuHjRengetsuOutput (type 発生, every sub-account): the account typed, PDF, F9; the sub-account's line of the
    ''' report carries the voucher in the period's second month, the header the month typed (March) in its fiscal year;
    ''' a B/S account's report has no 累計 column (the logic's RuikeiOutKbn しない).
    ''' </summary>
    <Fact>
    Public Sub RengetsuPrintsTheSubAccountsMonthAmount()
        WithSubAccountVoucher(Sub(context)
                                  Dim text As String = PrintPdf("mnuHjRengetsuOutput", "ZaiHjRengetsuHasseiZanOutputEdit",
                                                                Sub(frm)
                                                                    frm.Controls.Find("uclOutputKamokuCode", True).Single().Text = CStr(Urikake)
                                                                    DirectCast(frm.Controls.Find("uclOutputMonth", True).Single(), Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor).Value = 3
                                                                End Sub)
                                  Assert.Contains("補助得意先", text)
                                  Assert.Contains("54,321", text)
                                  Assert.Contains("補助9371  令和 9年 3月分  自 令和 8年 4月 1日  至 令和 9年 3月31日", text)
                                  Assert.DoesNotContain("累計", text)
                                  Assert.Empty(Printed.PastTheEdge(text))
                              End Sub)
    End Sub

    ''' <summary>
    ''' mnuHjRengetsuOutput, 範囲指定 from 1 to 1 with the sub-account 2 listed to leave out (outside the range): F9 is
    ''' refused with the sub-account range's message (before: the account range's).
    ''' </summary>
    <Fact>
    Public Sub RengetsuRefusesAListedSubAccountOutsideTheRangeWithItsMessage()
        WithSubAccountVoucher(Sub(context)
                                  Dim job As New BMenuJob(Function(f) False)
                                  job.Run("mnuHjRengetsuOutput", Sub(frm)
                                                                     frm.Controls.Find("uclOutputKamokuCode", True).Single().Text = CStr(Urikake)
                                                                     DirectCast(frm.Controls.Find("optOutputHojo1", True).Single(), RadioButton).Checked = True
                                                                     frm.Controls.Find("uclFromHojoCode", True).Single().Text = "1"
                                                                     frm.Controls.Find("uclToHojoCode", True).Single().Text = "1"
                                                                     frm.Controls.Find("uclHojoCode1", True).Single().Text = "2"
                                                                     BMenuJob.Press(frm, 9)
                                                                 End Sub)
                                  Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
                                  Assert.Contains(job.Messages, Function(m) m.Contains("補助科目の範囲指定が正しくありません"))
                              End Sub)
    End Sub

    ''' <summary>
    ''' mnuHjShukeiOutput (all accounts, up to March): PDF, F9; the report carries the sub-account's line with the
    ''' voucher's 54,321.
    ''' </summary>
    <Fact>
    Public Sub ShukeiPrintsTheSubAccountsAmount()
        WithSubAccountVoucher(Sub(context)
                                  Dim text As String = PrintPdf("mnuHjShukeiOutput", "ZaiHjShukeiOutputEdit",
                                                                Sub(frm) DirectCast(frm.Controls.Find("uclOutputMonth", True).Single(), Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor).Value = 3)
                                  Assert.Contains("補助得意先", text)
                                  Assert.Contains("54,321", text)
                                  Assert.Empty(Printed.PastTheEdge(text))
                              End Sub)
    End Sub

    ''' <summary>
    ''' mnuHjNenkanShukeiOutput (04-53, 当期 up to March, the account and its sub-account 1, typed, as both ends of the range): PDF, F9; the
    ''' report carries the voucher's 54,321 on its day in the period's second month (a String column, "#,###"), and closing the screen leaves no error.
    ''' </summary>
    <Fact>
    Public Sub NenkanShukeiPrintsTheDaysAmount()
        WithSubAccountVoucher(Sub(context)
                                  Dim text As String = PrintPdf("mnuHjNenkanShukeiOutput", "ZaiHjNenkanShukeiOutputEdit",
                                                                Sub(frm)
                                                                    DirectCast(frm.Controls.Find("optOutputKbn0", True).Single(), RadioButton).Checked = True
                                                                    DirectCast(frm.Controls.Find("uclOutputMonth", True).Single(), Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor).Value = 3
                                                                    For Each name As String In {"uclFromKamokuCode", "uclToKamokuCode"}
                                                                        Dim range = DirectCast(frm.Controls.Find(name, True).Single(), Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor)
                                                                        range.KamokuCode = Urikake
                                                                        BMenuJob.Type(range.Controls.Find("txtHojoCode", True).Single(), "1")
                                                                    Next
                                                                    frm.Controls.Find("txtOutputTitle", True).Single().Focus()
                                                                    Application.DoEvents()
                                                                End Sub)
                                  Assert.Contains("TextBox HasseiGaku2: 54,321", text)
                              End Sub)
    End Sub

    ''' <summary>
    ''' mnuHjShukeiOutput (the sub-account totals, through its screen: the current period up to March, all
    ''' accounts, Excel chosen, its only edit 079 ZaiHjShukeiOutputEdit_exl): the sub-account's line of the
    ''' workbook carries the voucher's 54,321 as the period's movement.
    ''' </summary>
    <Fact>
    Public Sub ShukeiWritesTheSubAccountsAmount()
        WithSubAccountVoucher(Sub(context)
                                  ' Negatives with △, as the seeded output style has them (13-61's choice; the edit refused the empty value the seed had).
                                  Dim dir As String = IO.Path.Combine(IO.Path.GetTempPath(), "ReportPrint")
                                  IO.Directory.CreateDirectory(dir)
                                  Dim before = IO.Directory.GetFiles(dir)
                                  Dim job As New BMenuJob(Function(f) False)
                                  job.Run("mnuHjShukeiOutput", Sub(frm)
                                                                   DirectCast(frm.Controls.Find("optExcel", True)(0), RadioButton).Checked = True
                                                                   DirectCast(frm.Controls.Find("uclOutputMonth", True)(0), Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor).Value = 3
                                                                   frm.GetType().GetMethod("frmZaiHjShukeiOutput_F9KeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(frm, Nothing)
                                                                   Application.DoEvents()
                                                               End Sub)
                                  Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
                                  Dim book As String = IO.Directory.GetFiles(dir, "ZaiHjShukeiOutputEdit-*.xlsx").Except(before).SingleOrDefault()
                                  Assert.True(book IsNot Nothing, "no workbook was written")
                                  Using xls As New ExcelCreator.XlsCreator()
                                      xls.ReadBook(book)
                                      xls.SheetNo = Enumerable.Range(0, xls.SheetCount).First(Function(i)
                                                                                                 xls.SheetNo = i
                                                                                                 Return xls.SheetName = "補助集計表"
                                                                                             End Function)
                                      Dim line As Integer = Enumerable.Range(1, 60).First(Function(r) Convert.ToString(xls.Cell("C" & r).Value) = "補助得意先")
                                      ' Column H is the period's debit movement; Q, AC and AI carry the same amount on to the balance.
                                      Assert.Equal("54,321", Convert.ToString(xls.Cell("H" & line).Value).Trim())
                                  End Using
                              End Sub)
    End Sub

End Class
