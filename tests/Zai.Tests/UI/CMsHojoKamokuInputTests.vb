Imports System.Data.SqlClient
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.UI

''' <summary>
''' The sub-account input (003 frmZaiMsHojoKamokuInput, menu mnuMsHojoKamokuInput): with the account 131 (普通預金)
''' chosen by its code and its sub-accounts switched on, a sub-account typed on the sheet's second line (code 001, name
''' テスト補助) is saved when the screen closes, and the screen opened again lists it for the account. The account's
''' settings, its sub-accounts and the history rows the save writes are put back at the end. On opening, the (disabled)
''' 拡張補助 button shows its caption.
''' </summary>
<Collection("Database")>
Public Class CMsHojoKamokuInputTests

    Private Const KamokuNaibuID As Integer = 2

    <Fact>
    Public Sub TypedSubAccountIsSavedAndListedAgain()
        Dim start As Date = Date.Now.AddMinutes(-1)
        Dim stored As New List(Of String)()
        Dim listed As String = Nothing
        Dim captioned As Boolean
        Dim job As New BMenuJob(Function(f) False)
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            Try
                job.Run("mnuMsHojoKamokuInput", Sub(screen)
                                                    captioned = ShowsCaption(screen.Controls.Find("btnKakuchoHojo", True).Single())
                                                    Dim sheet As JalnorexMultiRowSheetEx = ChooseAccount(screen)
                                                    DirectCast(screen.Controls.Find("optHojoShiyoKbn1", True).Single(), RadioButton).Checked = True
                                                    Application.DoEvents()
                                                    Dim view As DataGridView = sheet.Controls.OfType(Of DataGridView)().Single()
                                                    For Each typed In {New With {.Column = 0, .Text = "001"}, New With {.Column = 1, .Text = "テスト補助"}}
                                                        sheet.ActivePosition = New MPosition(1, typed.Column, 0)
                                                        sheet.EditState = True
                                                        view.EditingControl.Text = typed.Text
                                                        sheet.EditState = False
                                                        Application.DoEvents()
                                                    Next
                                                    screen.Close()
                                                    Application.DoEvents()
                                                End Sub)
                Using cmd As New SqlCommand("SELECT HojoNaibuID, HojoCode, HojoName FROM M_ZaiHojoKamoku WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuNaibuID = @p0 ORDER BY HojoNaibuID", con)
                    cmd.Parameters.AddWithValue("@p0", KamokuNaibuID)
                    Using reader As SqlDataReader = cmd.ExecuteReader()
                        While reader.Read()
                            stored.Add(String.Format("{0} {1} {2}", reader(0), reader(1).ToString().Trim(), reader(2)))
                        End While
                    End Using
                End Using
                job.Run("mnuMsHojoKamokuInput", Sub(screen)
                                                    Dim sheet As JalnorexMultiRowSheetEx = ChooseAccount(screen)
                                                    listed = sheet(1, 0, 0).Text & " " & sheet(1, 1, 0).Text
                                                End Sub)
            Finally
                PutBack(con, start)
            End Try
        End Using
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
        ' Line 0 is the account's blank sub-account (internal ID 0) the save creates; the typed one gets the next ID.
        Assert.Equal(New String() {"0  補助ｺｰﾄﾞ指定なし", "1 001 テスト補助"}, stored.ToArray())
        Assert.Equal("001 テスト補助", listed)
        Assert.True(captioned, "the 拡張補助 button shows no caption")
    End Sub

    ''' <summary>
    ''' 01-33 with 131's sub-account 001 テスト補助 typed and chosen: F3 (補助一括登録) shows it under its headings, 111 typed into
    ''' the account list shows 現金, and F10 (開始) copies the sub-account to 111; F2 (補助一覧呼出) with 111 typed lists it as
    ''' 111-001. Both accounts are put back at the end.
    ''' </summary>
    <Fact>
    Public Sub SubAccountsAreCopiedToTheTypedAccountAndListed()
        Dim start As Date = Date.Now.AddMinutes(-1)
        Dim shown As New List(Of String)()
        Dim stored As List(Of String) = Nothing
        Dim job As New BMenuJob(Function(f)
                                    If f.Name = "frmZaiMsHojoIkkatsuInput" Then
                                        shown.Add(ShownRow(f.Controls.Find("dgdHojoKamoku", True).Single()))
                                        Dim accounts As JalnorexMultiRowSheetEx = DirectCast(f.Controls.Find("dgdKanjoKamoku", True).Single(), JalnorexMultiRowSheetEx)
                                        accounts.Focus()
                                        accounts.ActivePosition = New MPosition(0, 0, 0)
                                        accounts.EditState = True
                                        BMenuJob.GridView(accounts).EditingControl.Text = "111"
                                        accounts.EditState = False
                                        Application.DoEvents()
                                        shown.Add(ShownRow(accounts))
                                        BMenuJob.Press(f, 10)
                                        Return True
                                    ElseIf f.Name = "frmZaiMsHojoList" Then
                                        Dim code As Control = f.Controls.Find("uclKamokuCode", True).Single()
                                        code.Text = "111"
                                        PMsPage01JobTests.Validated(code)
                                        shown.Add(ShownRow(f.Controls.Find("dgdHojoKamoku", True).Single()))
                                        Return False
                                    End If
                                    Return False
                                End Function)
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            Try
                job.Run("mnuMsHojoKamokuInput", Sub(screen)
                                                    Dim sheet As JalnorexMultiRowSheetEx = ChooseAccount(screen)
                                                    DirectCast(screen.Controls.Find("optHojoShiyoKbn1", True).Single(), RadioButton).Checked = True
                                                    Application.DoEvents()
                                                    Dim view As DataGridView = BMenuJob.GridView(sheet)
                                                    For Each typed In {New With {.Column = 0, .Text = "001"}, New With {.Column = 1, .Text = "テスト補助"}}
                                                        sheet.ActivePosition = New MPosition(1, typed.Column, 0)
                                                        sheet.EditState = True
                                                        view.EditingControl.Text = typed.Text
                                                        sheet.EditState = False
                                                        Application.DoEvents()
                                                    Next
                                                    sheet.ActivePosition = New MPosition(1, 0, 0)
                                                    BMenuJob.Press(screen, 3)
                                                    stored = FtScreen.Rows("SELECT HojoCode, HojoName FROM M_ZaiHojoKamoku WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuNaibuID = 1 AND HojoNaibuID > 0")
                                                    BMenuJob.Press(screen, 2)
                                                End Sub)
            Finally
                PutBack(con, start)
                PutBack(con, start, 1)
            End Try
        End Using
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
        Assert.Equal({"補助コード=001,補助名称=テスト補助", "科目コード=111,科目名称=現金", "補助コード=111-001,表示名称=テスト補助"}, shown)
        Assert.Equal({"001|テスト補助"}, stored)
    End Sub

    ''' <summary>
    ''' 01-33's F9 (補助科目一覧表) with 131's sub-account 001: 999 typed into 科目範囲(自) and F9 refused, 131 picked in the
    ''' account guide that opens stands in 自 with no exception, and F12, F12 leave the menu shown.
    ''' </summary>
    <Fact>
    Public Sub AnAccountPickedAfterARefusedRangeCodeKeepsTheScreenWorking()
        Dim start As Date = Date.Now.AddMinutes(-1)
        Dim picked As String = Nothing
        Dim menuShown As Boolean
        Dim job As New BMenuJob(Function(f)
                                    If f.Name <> "frmZaiMsHojoKamokuOutput" Then Return False
                                    Dim from As Control = f.Controls.Find("uclFromKamokuCode", True).Single()
                                    BMenuJob.Type(from.Controls.Find("txtKamokuCode", True).Single(), "999")
                                    BMenuJob.Press(f, 9)
                                    FtScreen.PickFromGuide("131")
                                    picked = from.Text
                                    BMenuJob.Press(f, 12)
                                    Return True
                                End Function)
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            Try
                Exec(con, "UPDATE M_ZaiKanjoKamoku SET HojoShiyoKbn = 1 WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuNaibuID = @p0", KamokuNaibuID)
                Exec(con, "INSERT INTO M_ZaiHojoKamoku (JimushoID, NaibuID, KamokuNaibuID, HojoCode, HojoNaibuID, HojoName, HyojiName, KazeiKbn, ZeirituKbn, ZeiritsuHenkoKbn, InputKbn, SeikyuKbn, DeleteKbn, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, @p0, '001', 1, 'テスト補助', 'テスト補助', 0, '0', '0', '0', '2', 0, 'zai01', '2026-04-01')", KamokuNaibuID)
                job.Run("mnuMsHojoKamokuInput", Sub(screen)
                                                    BMenuJob.Press(screen, 9)
                                                    BMenuJob.Press(screen, 12)
                                                    menuShown = Application.OpenForms.OfType(Of Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwMenu)().Single().Visible
                                                End Sub)
            Finally
                PutBack(con, start)
            End Try
        End Using
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
        Assert.Equal("131", picked)
        Assert.True(menuShown, "the menu is hidden")
    End Sub

    ''' <summary>
    ''' 01-32 then 01-33: 131 given the tax kind 99 (未確定, whose sub-accounts carry their own) by a pick in its 課税種別 guide and
    ''' saved by 確認; in 01-33 a sub-account typed with the tax kind 10 and printed by F9 (PDF): the list prints on the
    ''' sub-account's line the tax values its grid shows (課税区分, 税率, 税率変更, 入力, 請求; the grid's "code:" left off).
    ''' </summary>
    <Fact>
    Public Sub SubAccountTaxKindsShownArePrinted()
        Dim start As Date = Date.Now.AddMinutes(-1)
        Dim shown As String() = Nothing
        Dim job As New BMenuJob(Function(f)
                                    If f.Name <> "frmZaiMsHojoKamokuOutput" Then Return False
                                    DirectCast(f.Controls.Find("optPdf", True).Single(), RadioButton).Checked = True
                                    BMenuJob.Press(f, 9)
                                    Return False
                                End Function)
        Dim reports As String() = Nothing
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            Try
                job.Run("mnuMsKanjoKamokuInput", Sub(screen)
                                                     For Each f As Form In Application.OpenForms.Cast(Of Form)().Where(Function(g) TypeOf g Is JalnorexGuideForm2).ToList()
                                                         f.Close()
                                                     Next
                                                     Dim code As Control = screen.Controls.Find("uclAtamaDashiKamokuCode", True).Single()
                                                     code.Text = "131"
                                                     PMsPage01JobTests.Validated(code)
                                                     Dim accounts = DirectCast(screen.Controls.Find("shtKanjoKamoku", True).Single(), Sheet)
                                                     Dim view As DataGridView = BMenuJob.GridView(accounts)
                                                     view.Focus()
                                                     view.CurrentCell = view(8, accounts.ActivePosition.Row)
                                                     Application.DoEvents()
                                                     FtScreen.PickFromGuide("99")
                                                     DirectCast(screen.Controls.Find("btnBaseAffirmation", True).Single(), Button).PerformClick()
                                                     Application.DoEvents()
                                                 End Sub)
                reports = Printed.Reports("ZaiMsHojoKamokuOutputEdit", Sub() job.Run("mnuMsHojoKamokuInput", Sub(screen)
                                                     Dim sheet As JalnorexMultiRowSheetEx = ChooseAccount(screen)
                                                     DirectCast(screen.Controls.Find("optHojoShiyoKbn1", True).Single(), RadioButton).Checked = True
                                                     Application.DoEvents()
                                                     Dim view As DataGridView = sheet.Controls.OfType(Of DataGridView)().Single()
                                                     For Each typed In {New With {.Column = 0, .Text = "001"}, New With {.Column = 1, .Text = "テスト補助"}, New With {.Column = 4, .Text = "10"}}
                                                         sheet.ActivePosition = New MPosition(1, typed.Column, 0)
                                                         sheet.EditState = True
                                                         ' (a cell that can't be edited, as the tax kinds under an account not of kind 99, takes nothing)
                                                         If view.EditingControl IsNot Nothing Then view.EditingControl.Text = typed.Text
                                                         sheet.EditState = False
                                                         Application.DoEvents()
                                                     Next
                                                     shown = Enumerable.Range(4, 5).Select(Function(c) sheet(1, c, 0).Text).ToArray()
                                                     BMenuJob.Press(screen, 9)
                                                 End Sub))
            Finally
                PutBack(con, start)
            End Try
        End Using
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
        Assert.Equal("10", shown(0))
        Dim lines As String() = Assert.Single(reports).Split(ControlChars.Lf).Select(Function(l) l.TrimEnd(ControlChars.Cr)).ToArray()
        ' The sub-account's line: the text boxes printed at the height of its code, after code, names and reading.
        Dim at As String = lines.First(Function(l) l.EndsWith("] TextBox HojoCode: 001"))
        Dim onLine = lines.Where(Function(l) l.StartsWith(at.Substring(0, at.IndexOf(" x="))) AndAlso l.Contains("] TextBox ")).
                            Select(Function(l) l.Substring(l.IndexOf(": ", l.IndexOf("] TextBox ")) + 2)).Skip(4)
        Assert.Equal(shown.Select(Function(t) t.Substring(t.IndexOf(":") + 1).Trim()), onLine)
    End Sub

    ''' <summary>
    ''' 拡張補助 (the extended sub-account input, with 普通預金 set on the 預貯金 statement in 01-39 付加情報設定, as the test's rows
    ''' set it): its F9 (出力指示) opens the print screen, whose F9 writes the extended sub-account workbook (Excel) from its
    ''' template: the 預貯金 sheet with its column captions and the account's line, the other statements' sheets removed.
    ''' </summary>
    <Fact>
    Public Sub ExtendedSubAccountsArePrintedToTheirWorkbook()
        Dim dir As String = IO.Path.Combine(IO.Path.GetTempPath(), "ReportPrint")
        IO.Directory.CreateDirectory(dir)
        Dim before As String() = IO.Directory.GetFiles(dir)
        Dim job As New BMenuJob(Function(f)
                                    If f.Name = "frmZaiMsKakuchoHojoInput" OrElse f.Name = "frmZaiMsKakuchoHojoOutput" Then BMenuJob.Press(f, 9)
                                    Return False
                                End Function)
        ' The statements 01-39's 帳表別設定 makes (the combo of the print screen lists them)
        OnStatement({1, 2, 3, 4, 5, 6, 7, 9, 10, 11, 13, 18}, 0, Sub() job.Run("mnuMsHojoKamokuInput", AddressOf PressKakuchoHojo))
        Assert.Empty(job.Errors)
        Dim book As String = IO.Directory.GetFiles(dir, "ZaiMsKakuchoHojoOutputEdit-*.xlsx").Except(before).SingleOrDefault()
        Assert.True(book IsNot Nothing, "no workbook was written: " & String.Join(" | ", job.Messages))
        Using xls As New ExcelCreator.XlsCreator()
            xls.ReadBook(book)
            Assert.Equal(1, xls.SheetCount)
            Assert.Equal("預貯金等の内訳書", xls.SheetName)
            Assert.Equal("コード|科目・補助科目名|金融機関名・支店名", xls.Cell("B5").Str & "|" & xls.Cell("D5").Str & "|" & xls.Cell("G5").Str)
            Assert.Equal("【131|普通預金|】", xls.Cell("B6").Str & "|" & xls.Cell("D6").Str & "|" & xls.Cell("F6").Str)
        End Using
    End Sub

    ''' <summary>
    ''' 01-33 拡張補助 (as above) for each statement 01-39 can set on 普通預金, which here has its sub-accounts switched on and
    ''' one sub-account (001 テスト補助): the statement's grid heads the columns it shows, the sub-account's code and name
    ''' under コード and 科目・補助科目名 (預貯金 offers the name as the bank's while none is stored, 有価証券 shows its kind 0).
    ''' </summary>
    <Theory>
    <InlineData(1, "shtYochokin", "案内,金融機関名・支店名=テスト補助,種類,口座番号,摘要")>
    <InlineData(2, "shtUketoritegata", "案内,支払銀行名・支店名")>
    <InlineData(3, "shtUrikakekin", "相手先所在地,摘要")>
    <InlineData(4, "shtKaribaraikin", "相手先所在地,関係")>
    <InlineData(5, "shtKashitsukekin", "関係,所在地")>
    <InlineData(6, "shtTanaoroshi", "摘要")>
    <InlineData(7, "shtYukashoken", "区分=0,摘要")>
    <InlineData(9, "shtShiharaiTegata", "案内,支払銀行名・支店名")>
    <InlineData(10, "shtKaikakekin", "相手先所在地,摘要")>
    <InlineData(11, "shtKariukekin", "相手先所在地,関係")>
    <InlineData(13, "shtKariirekin", "関係,所在地")>
    <InlineData(18, "shtChidaiYachin", "物件の所在地,貸主の名称・所在地,支払対象期間(自)・(至),年,月,摘要")>
    Public Sub ExtendedSubAccountGridShowsItsHeadings(ByVal chohyoID As Integer, ByVal sheetName As String, ByVal columns As String)
        Dim shown As String = Nothing
        Dim job As New BMenuJob(Function(f)
                                    If f.Name <> "frmZaiMsKakuchoHojoInput" Then Return False
                                    Dim view As DataGridView = BMenuJob.GridView(f.Controls.Find(sheetName, True).Single())
                                    shown = String.Join(",", view.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).Select(Function(c) c.HeaderText & If(CStr(view(c.Index, 0).FormattedValue) = "", "", "=" & CStr(view(c.Index, 0).FormattedValue))))
                                    Return False
                                End Function)
        OnStatement({chohyoID}, 1, Sub() job.Run("mnuMsHojoKamokuInput", AddressOf PressKakuchoHojo))
        Assert.Empty(job.Errors)
        Assert.Equal("コード=001,科目・補助科目名=テスト補助," & columns, shown)
    End Sub

    ''' <summary>
    ''' 01-33 拡張補助 (as above) on each statement but 地代家賃, 普通預金 with two sub-accounts: the keys a user types from where
    ''' the cursor starts ("~" is Enter, after each value; 受取手形 and 支払手形 start from 案内, bank over branch), 閉じる,
    ''' 01-33's 終了; opened again, 出力指示 prints each value under its heading in the workbook. 有価証券 leaves its first 摘要
    ''' blank, and its close says nothing of an exception.
    ''' </summary>
    <Theory>
    <InlineData(1, "~MIZUHO~SHINJUKU~FUTSU~1234567~MAIN~~MUFG~UMEDA~TOZA~7654321~SUB~", "G5=金融機関名・支店名,G7=MIZUHO,G8=SHINJUKU,I5=種類,I7=FUTSU,K5=口座番号,K7=1234567,M5=摘要,M7=MAIN,G9=MUFG,G10=UMEDA,I9=TOZA,K9=7654321,M9=SUB")>
    <InlineData(2, "~MIZUHO~SHINJUKU~~MUFG~UMEDA~", "G5=支払銀行名・支店名,G7=MIZUHO,G8=SHINJUKU,G9=MUFG,G10=UMEDA")>
    <InlineData(3, "ADDR1~NOTE1~ADDR2~NOTE2~", "B7=001,G5=相手先所在地,G7=ADDR1,G8=ADDR2,I5=摘要,I7=NOTE1,I8=NOTE2")>
    <InlineData(4, "ADDR1~NOTE1~ADDR2~NOTE2~", "B7=001,G5=相手先所在地,G7=ADDR1,G8=ADDR2,I5=関係,I7=NOTE1,I8=NOTE2")>
    <InlineData(5, "DIRECTOR~TOKYO~OFFICER~OSAKA~", "G5=関係,G7=DIRECTOR,G8=OFFICER,I5=所在地,I7=TOKYO,I8=OSAKA")>
    <InlineData(6, "GOODS~MATERIALS~", "G5=摘要,G7=GOODS,G8=MATERIALS")>
    <InlineData(7, "~~~BONDS~", "I5=摘要,I7=,I8=BONDS")>
    <InlineData(9, "~MIZUHO~SHINJUKU~~MUFG~UMEDA~", "G5=支払銀行名・支店名,G7=MIZUHO,G8=SHINJUKU,G9=MUFG,G10=UMEDA")>
    <InlineData(10, "ADDR1~NOTE1~ADDR2~NOTE2~", "B7=001,G5=相手先所在地,G7=ADDR1,G8=ADDR2,I5=摘要,I7=NOTE1,I8=NOTE2")>
    <InlineData(11, "ADDR1~NOTE1~ADDR2~NOTE2~", "B7=001,G5=相手先所在地,G7=ADDR1,G8=ADDR2,I5=関係,I7=NOTE1,I8=NOTE2")>
    <InlineData(13, "BANK~NAGOYA~PARENT~KOBE~", "G5=関係,G7=BANK,G8=PARENT,I5=所在地,I7=NAGOYA,I8=KOBE")>
    Public Sub TypedValuesAreKeptAndPrintedUnderTheirHeadings(ByVal chohyoID As Integer, ByVal keys As String, ByVal cells As String)
        Dim dir As String = IO.Path.Combine(IO.Path.GetTempPath(), "ReportPrint")
        IO.Directory.CreateDirectory(dir)
        Dim before As String() = IO.Directory.GetFiles(dir)
        Dim typed As Boolean
        Dim job As New BMenuJob(Function(f)
                                    If f.Name = "frmZaiMsKakuchoHojoOutput" Then BMenuJob.Press(f, 9)
                                    If f.Name <> "frmZaiMsKakuchoHojoInput" Then Return False
                                    If typed Then
                                        BMenuJob.Press(f, 9)
                                        Return False
                                    End If
                                    typed = True
                                    Keyboard(f, keys)
                                    BMenuJob.Press(f, 12)
                                    Return True
                                End Function)
        OnStatement({chohyoID}, 2, Sub()
                                     For i As Integer = 1 To 2
                                         job.Run("mnuMsHojoKamokuInput", Sub(screen)
                                                                             PressKakuchoHojo(screen)
                                                                             BMenuJob.Press(screen, 12)
                                                                         End Sub)
                                     Next
                                 End Sub)
        Assert.Empty(job.Errors)
        Assert.DoesNotContain(job.Messages, Function(m) m.Contains("例外"))
        Dim book As String = IO.Directory.GetFiles(dir, "ZaiMsKakuchoHojoOutputEdit-*.xlsx").Except(before).SingleOrDefault()
        Assert.True(book IsNot Nothing, "no workbook was written: " & String.Join(" | ", job.Messages))
        Using xls As New ExcelCreator.XlsCreator()
            xls.ReadBook(book)
            Assert.Equal(cells, String.Join(",", cells.Split(","c).Select(Function(c) c.Split("="c)(0)).Select(Function(a) a & "=" & xls.Cell(a).Str)))
        End Using
    End Sub

    ''' <summary>
    ''' 01-33 拡張補助 (as above) with 普通預金 set on 地代家賃, two rows a sub-account: a rent period typed by the screen's keys
    ''' (property, landlord over its address, era key 5 (令和), year and month of start over end, summary; Enter between) is
    ''' kept when the screen closes, shown again when it is opened again, and printed under its headings in the workbook.
    ''' </summary>
    <Fact>
    Public Sub RentPeriodTypedIsKeptAndPrinted()
        Dim shown As String = Nothing
        Dim typing As New BMenuJob(Function(f)
                                       If f.Name = "frmZaiMsKakuchoHojoInput" Then Keyboard(f, "SHINJUKU 1~YAMADA~SHIBUYA 2~5~6~4~5~7~3~OFFICE~")
                                       Return False
                                   End Function)
        Dim printing As New BMenuJob(Function(f)
                                         If f.Name = "frmZaiMsKakuchoHojoInput" Then
                                             Dim view As DataGridView = BMenuJob.GridView(f.Controls.Find("shtChidaiYachin", True).Single())
                                             shown = String.Join(",", {2, 3, 5, 6, 8, 10}.SelectMany(Function(c) {view(c, 0).FormattedValue, view(c, 1).FormattedValue}))
                                         End If
                                         If f.Name = "frmZaiMsKakuchoHojoInput" OrElse f.Name = "frmZaiMsKakuchoHojoOutput" Then BMenuJob.Press(f, 9)
                                         Return False
                                     End Function)
        Dim dir As String = IO.Path.Combine(IO.Path.GetTempPath(), "ReportPrint")
        IO.Directory.CreateDirectory(dir)
        Dim before As String() = IO.Directory.GetFiles(dir)
        OnStatement({18}, 1, Sub()
                                 For Each job As BMenuJob In {typing, printing}
                                     job.Run("mnuMsHojoKamokuInput", AddressOf PressKakuchoHojo)
                                 Next
                             End Sub)
        Assert.Empty(typing.Errors.Concat(printing.Errors))
        Assert.Equal("SHINJUKU 1,,YAMADA,SHIBUYA 2,令和,令和,6,7,4,3,OFFICE,", shown)
        Dim book As String = IO.Directory.GetFiles(dir, "ZaiMsKakuchoHojoOutputEdit-*.xlsx").Except(before).SingleOrDefault()
        Assert.True(book IsNot Nothing, "no workbook was written: " & String.Join(" | ", printing.Messages))
        Using xls As New ExcelCreator.XlsCreator()
            xls.ReadBook(book)
            ' under the headings of rows 5 and 6, the sub-account's rows: property (G8), period from (row 8) over to (row 9),
            ' landlord (G10) over its address (G11), summary (I10)
            Assert.Equal({"物件の所在地", "SHINJUKU 1", "支払対象期間", "(自)", "令和", "6", "4", "(至)", "令和", "7", "3", "貸主の名称・所在地", "YAMADA", "SHIBUYA 2", "摘要", "OFFICE"},
                         "G5 G8 I5 I8 K8 L8 N8 I9 K9 L9 N9 G6 G10 G11 I6 I10".Split(" "c).Select(Function(r) xls.Cell(r).Str.Trim()))
        End Using
    End Sub

    ''' <summary>
    ''' Runs the work with 普通預金 set as 01-39 sets it on the first of the statements (付加情報 used, the statements made) and,
    ''' where count is not 0, 普通預金's sub-accounts switched on, count of them (001 テスト補助, 002 テスト補助2, ...); puts all
    ''' back afterwards.
    ''' </summary>
    Private Shared Sub OnStatement(ByVal chohyoIDs As Integer(), ByVal count As Integer, ByVal work As Action)
        Dim start As Date = Date.Now.AddMinutes(-1)
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            Try
                Exec(con, "UPDATE M_ZaiBasicInfo SET UchiwakeshoShiyoKbn = 1 WHERE JimushoID = '0001' AND NaibuID = 1")
                For Each chohyoID As Integer In chohyoIDs
                    Exec(con, "INSERT INTO M_ZaiFukaInfoShiyo (JimushoID, NaibuID, ChohyoID, MakeKbn, ChohyoKbn) VALUES ('0001', 1, @p0, '1', '1')", chohyoID)
                Next
                Exec(con, "INSERT INTO M_ZaiFukaInfoKamokuSettei (JimushoID, NaibuID, ChohyoKbn, ChohyoID, KamokuNaibuID) VALUES ('0001', 1, '1', @p0, @p1)", chohyoIDs(0), KamokuNaibuID)
                If count > 0 Then Exec(con, "UPDATE M_ZaiKanjoKamoku SET HojoShiyoKbn = 1 WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuNaibuID = @p0", KamokuNaibuID)
                For i As Integer = 1 To count
                    Exec(con, "INSERT INTO M_ZaiHojoKamoku (JimushoID, NaibuID, KamokuNaibuID, HojoCode, HojoNaibuID, HojoName, HyojiName, KazeiKbn, ZeirituKbn, ZeiritsuHenkoKbn, InputKbn, SeikyuKbn, DeleteKbn, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, @p0, @p1, @p2, @p3, @p3, 0, '0', '0', '0', '2', 0, 'zai01', '2026-04-01')",
                         KamokuNaibuID, i.ToString("000"), i, "テスト補助" & If(i = 1, "", i.ToString()))
                Next
                work()
            Finally
                Exec(con, "DELETE FROM M_ZaiKakuchoKanjoKus WHERE JimushoID = '0001' AND NaibuID = 1")
                Exec(con, "DELETE FROM M_ZaiKakuchoHojoKus WHERE JimushoID = '0001' AND NaibuID = 1")
                Exec(con, "DELETE FROM M_ZaiFukaInfoKamokuSettei WHERE JimushoID = '0001' AND NaibuID = 1")
                Exec(con, "DELETE FROM M_ZaiFukaInfoShiyo WHERE JimushoID = '0001' AND NaibuID = 1")
                Exec(con, "UPDATE M_ZaiBasicInfo SET UchiwakeshoShiyoKbn = 0 WHERE JimushoID = '0001' AND NaibuID = 1")
                PutBack(con, start)
            End Try
        End Using
    End Sub

    ''' <summary>Keys typed into the screen as the message loop hands them on: each key down to the focused control, then its
    ''' character to where the focus went ("~" is Enter).</summary>
    Private Shared Sub Keyboard(ByVal screen As Form, ByVal typed As String)
        Dim wndProc As Reflection.MethodInfo = GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Dim focused As Func(Of Control) = Function() FtScreen.All(screen).Last(Function(c) c.Focused)
        For Each ch As Char In typed
            Dim target As Control = focused()
            Dim down As Message = Message.Create(target.Handle, &H100, New IntPtr(If(ch = "~"c, Keys.Enter, CType(AscW(ch), Keys))), IntPtr.Zero)
            If target.PreProcessControlMessage(down) <> PreProcessControlState.MessageProcessed Then
                wndProc.Invoke(target, New Object() {down})
                target = focused()
                wndProc.Invoke(target, New Object() {Message.Create(target.Handle, &H102, New IntPtr(If(ch = "~"c, 13, AscW(ch))), IntPtr.Zero)})
            End If
            Application.DoEvents()
        Next
    End Sub

    ''' <summary>Puts back account 131 (its tax kinds and sub-account settings as seeded), its sub-accounts and the history rows written since start.</summary>
    Private Shared Sub PutBack(ByVal con As SqlConnection, ByVal start As Date, Optional ByVal account As Integer = KamokuNaibuID)
        Exec(con, "DELETE FROM M_ZaiHojoZandaka WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuNaibuID = @p0", account)
        Exec(con, "DELETE FROM M_ZaiHojoKamoku WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuNaibuID = @p0", account)
        Exec(con, "UPDATE M_ZaiKanjoKamoku SET HojoShiyoKbn = 0, SpaceHojoShiyoKbn = 0, HojoNameTenkiKbn = 0, HojoMeisaiOutputKbn = 0, KazeiKbn = 0, ZeirituKbn = '0', ZeiritsuHenkoKbn = '0', InputKbn = '0', SeikyuKbn = '2', TokureiName = '' WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuNaibuID = @p0", account)
        Exec(con, "DELETE FROM M_ZaiHistoryMaster WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuNaibuID = @p0 AND TimeStampDate >= @p1", account, start)
    End Sub

    ''' <summary>The headings of a grid's columns in view, each with what its first row shows (heading=value).</summary>
    Private Shared Function ShownRow(ByVal grid As Control) As String
        Dim view As DataGridView = BMenuJob.GridView(grid)
        Return String.Join(",", view.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).Select(Function(c) c.HeaderText & "=" & CStr(view(c.Index, 0).FormattedValue)))
    End Function

    ''' <summary>Whether the button's face, inside its border, holds the drawn caption's pixels.</summary>
    Private Shared Function ShowsCaption(ByVal b As Control) As Boolean
        Using bmp As New System.Drawing.Bitmap(b.Width, b.Height)
            b.DrawToBitmap(bmp, New System.Drawing.Rectangle(0, 0, b.Width, b.Height))
            Return Enumerable.Range(4, b.Width - 8).Any(Function(x) Enumerable.Range(4, b.Height - 8).Any(Function(y) Math.Abs(CInt(bmp.GetPixel(x, y).R) - b.BackColor.R) + Math.Abs(CInt(bmp.GetPixel(x, y).G) - b.BackColor.G) + Math.Abs(CInt(bmp.GetPixel(x, y).B) - b.BackColor.B) > 60))
        End Using
    End Function

    ''' <summary>Types the account code 131 as the user does (the code box's own Validated chooses the account).</summary>
    Private Shared Function ChooseAccount(ByVal screen As Form) As JalnorexMultiRowSheetEx
        Dim code As Control = screen.Controls.Find("uclKamokuCode", True).Single().Controls.Find("txtKamokuCode", True).Single()
        code.Text = "131"
        GetType(Control).GetMethod("OnValidated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(code, New Object() {EventArgs.Empty})
        Application.DoEvents()
        Return DirectCast(screen.Controls.Find("dgdHojoKamoku", True).Single(), JalnorexMultiRowSheetEx)
    End Function

    ''' <summary>Chooses 131 (as ChooseAccount) and presses 拡張補助.</summary>
    Private Shared Sub PressKakuchoHojo(ByVal screen As Form)
        ChooseAccount(screen)
        DirectCast(screen.Controls.Find("btnKakuchoHojo", True).Single(), Button).PerformClick()
        Application.DoEvents()
    End Sub

    Private Shared Sub Exec(ByVal con As SqlConnection, ByVal sql As String, ParamArray values() As Object)
        Using cmd As New SqlCommand(sql, con)
            For i As Integer = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i.ToString(), values(i))
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub

End Class
