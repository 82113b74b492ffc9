Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.DataAccess

''' <summary>
''' The journal jobs of page 02 (仕訳入力・月次処理), each pressed on its own menu button: the journal entry (31) of a typed
''' voucher, the verify (34) of a month's voucher, the daily totals (37) recounted for a typed day, the distributed-input reflection (39) posting the chosen
''' user's pending vouchers, and the machine setting (41), which opens the common module's screen (its stand-in).
''' </summary>
<Collection("Database")>
Public Class J02SwJobTests

    ''' <summary>Types the text into the field as a user does (the box counts as edited); leaving it validates it.</summary>
    Friend Shared Sub TypeInto(c As Control, text As String)
        c.Focus()
        Application.DoEvents()
        c.Text = text
        Dim modified = c.GetType().GetProperty("Modified")
        If modified IsNot Nothing AndAlso modified.CanWrite Then modified.SetValue(c, True)
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' 02-31: with April chosen on the month selector, a voucher typed key by key where the focus goes, Enter to go on (No. 77, 4/10, 普通預金 131 to
    ''' 売上高 511, 120,000 at the credit side's 10% outside tax) shows its tax 12,000; 確認 (F10) puts it into the list above
    ''' (No., accounts, amount and tax), and 伝票番号 (F11) with its number typed in its dialog brings it back into the input area. Closing the
    ''' screen (F12) saves it with its tax and leaves no client lock; the screen pressed open again lists it as before (with its
    ''' input kind, rate, tax category and invoice kind names), 確認 there with no voucher
    ''' typed says what is missing, and 伝票番号 with the number brings the saved voucher back.
    ''' </summary>
    <Fact>
    Public Sub AVoucherTypedIsListedFoundAndSavedWithItsTax()
        Dim typedTax As String = Nothing, listed As String = Nothing, found As String = Nothing, foundSaved As String = Nothing, typedInto As String = Nothing, relisted As String = Nothing
        Dim dialogFocus As New List(Of String)()
        Dim saved As New List(Of String)()
        Dim locksLeft As Integer
        Dim job As New BMenuJob(Function(f)
                                    If TypeOf f Is Jalnorex.Ixvorio.Zai.Sw.UI.frmZaiSwDenpyoNumberSearch Then
                                        dialogFocus.Add(Keyboard(f, "77"))
                                        DirectCast(f.Controls.Find("btnOK", True).Single(), Button).PerformClick()
                                        Return True
                                    End If
                                    Return False
                                End Function)
        Try
            job.Run("mnuSwShiwakeInput", Sub(screen)
                                             ' April, unless the screen opened on it (a month holding vouchers is chosen at the start;
                                             ' pressing the only chosen month again would let it go).
                                             Dim selector = screen.Controls.Find("GetsujiSelector1", True).Single()
                                             If Not CBool(selector.GetType().GetProperty("Button01SelectState").GetValue(selector)) Then
                                                 ClickMonth(screen.Controls.Find("Button1", True).Single())
                                             End If
                                             ' No., month, day, the debit account, the credit account, the amount: each typed where the focus is,
                                             ' Enter to go on (the internal-transaction box and the tax fields, which the seeded input settings
                                             ' pass over, are passed over).
                                             typedInto = Keyboard(screen, "77~4~10~131~511~120000~")
                                             typedTax = screen.Controls.Find("txtShohizeigaku", True).Single().Text
                                             BMenuJob.Press(screen, 10)
                                             ' The list's row of No. 77: accounts, amount, tax, and its third line's names and kinds (課区,
                                             ' 請求 and its name of the debit side; 入力, 税率, 課区, 請求 and its name of the credit side).
                                             Dim listedRow = Function(f As Form)
                                                                 Dim list = DirectCast(f.Controls.Find("dgdShiwakeDenpyo", True).Single(), GrapeCity.Win.ElTabelle.MultiRowSheet)
                                                                 For r As Integer = 0 To list.MaxMRows - 1
                                                                     If list(r, 4, 0).Text = "77" Then Return String.Join(" ", {list(r, 7, 0).Text, list(r, 12, 0).Text, list(r, 16, 0).Text, list(r, 17, 2).Text}.
                                                                         Concat(Enumerable.Range(9, 8).Select(Function(c) list(r, c, 2).Text)))
                                                                 Next
                                                                 Return Nothing
                                                             End Function
                                             listed = listedRow(screen)
                                             Dim inputArea = Function(f As Form) String.Join(" ", {"txtDenpyoNumber", "uclKariKamokuCode", "uclKashiKamokuCode", "txtKingaku", "txtShohizeigaku"}.
                                                                                               Select(Function(n) f.Controls.Find(n, True).Single().Text))
                                             BMenuJob.Press(screen, 11)
                                             found = inputArea(screen)
                                             BMenuJob.Press(screen, 12)
                                             Dim again As Form = job.Open("mnuSwShiwakeInput")
                                             relisted = listedRow(again)
                                             BMenuJob.Press(again, 10)
                                             BMenuJob.Press(again, 11)
                                             foundSaved = inputArea(again)
                                         End Sub)
        Finally
            Using con As SqlConnection = Connection.Create("Pap05DB")
                con.Open()
                Using cmd As New SqlCommand("SELECT DenpyoDate, KariKamokuNaibuID, KashiKamokuNaibuID, Kingaku, KashiKariUkeShohizei FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND DenpyoNumber = 77 AND Kingaku = 120000 AND DeleteKbn = 0", con)
                    Using r = cmd.ExecuteReader()
                        While r.Read()
                            saved.Add(String.Format("{0:yyyy-MM-dd} {1} {2} {3:0} {4:0}", r(0), r(1), r(2), r(3), r(4)))
                        End While
                    End Using
                End Using
                locksLeft = CInt(New SqlCommand("SELECT COUNT(*) FROM T_FwkExclusion WHERE JimushoID = '0001' AND NaibuID = 1 AND DetailesFuncID = 'ZaiF'", con).ExecuteScalar())
                J02GtOutputJobTests.Exec(con, "DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND DenpyoNumber = 77 AND Kingaku = 120000")
                J02GtOutputJobTests.Exec(con, "DELETE FROM T_ZaiShiwakeDenpyoTemp WHERE JimushoID = '0001' AND NaibuID = 1 AND DenpyoNumber = 77 AND Kingaku = 120000")
                J02GtOutputJobTests.Exec(con, "DELETE FROM T_FwkExclusion WHERE JimushoID = '0001' AND NaibuID = 1 AND DetailesFuncID = 'ZaiF'")
            End Using
        End Try
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
        Assert.Equal("txtDenpyoNumber txtDenpyoDateMonth txtDenpyoDateDay uclKariKamokuCode uclKashiKamokuCode txtKingaku", typedInto)
        Assert.Equal({"txtDenpyoNumber", "txtDenpyoNumber"}, dialogFocus)
        Assert.Equal("12,000", typedTax)
        Assert.Equal("131 511 120,000 12,000 対象外 2 対象外 税抜 10% 課税売上 2 対象外", listed)
        Assert.Equal(listed, relisted)
        Assert.Equal("77 131 511 120,000 12,000", found)
        Assert.Contains(job.Messages, Function(m) m.Contains("伝票番号を入力してください。"))
        Assert.Equal("77 131 511 120,000 12,000", foundSaved)
        Assert.Equal({"2026-04-10 2 5 120000 12000"}, saved)
        Assert.Equal(0, locksLeft)
    End Sub

    ''' <summary>
    ''' 02-31 with the summary and tax guides switched on (the client's 機能選択 settings) and a summary of 売上高 (the test's
    ''' own): a voucher typed key by key (No. 78, 4/10, 131 to 511, 120,000): at the debit side's 入力 box, clicked, the tax
    ''' guide lists the input kinds, rates, tax categories and invoice kinds under its labels (入力区分 … 請求書等有無区分); at
    ''' the summary the 連想摘要 guide lists the summary as 51 under the credit account's label 売上高. Neither grid shows a
    ''' header row of its own under the labels. The voucher is not confirmed.
    ''' </summary>
    <Fact>
    Public Sub GuidesHeadTheirColumnsAndListTheirRows()
        Dim tax As String = Nothing, summary As String = Nothing
        Dim settings As Object()() = {({"M_ZaiBasicInfo", "TekiyoGuideDispKbn", 1}), ({"M_ZaiBasicInfo", "ShohizeiGuideDispKbn", 1})}
        Db.Exec("INSERT INTO M_ZaiTekiyoRenso (JimushoID, NaibuID, KamokuNaibuID, RensoTekiyoNumber, UseCount, Tekiyo, Furigana, LastUpdateUserID, LastUpdateTime, TokureiName) VALUES ('0001', 1, 5, 1, 0, @p0, '', 'zai01', '2026-04-01', '')", "商品売上")
        Dim job As New BMenuJob(Function(f) False)
        Try
            ClientSettings.Run(settings, Sub()
                                             job.Run("mnuSwShiwakeInput", Sub(screen)
                                                                              Dim selector = screen.Controls.Find("GetsujiSelector1", True).Single()
                                                                              If Not CBool(selector.GetType().GetProperty("Button01SelectState").GetValue(selector)) Then
                                                                                  ClickMonth(screen.Controls.Find("Button1", True).Single())
                                                                              End If
                                                                              Keyboard(screen, "78~4~10~131~")
                                                                              screen.Controls.Find("uclKariInputKbn", True).Single().Select() ' the user clicks the passed-over 入力 box
                                                                              Application.DoEvents()
                                                                              tax = GuideFirstRow(screen, "shtShohizei")
                                                                              Keyboard(screen, "~511~120000~")
                                                                              summary = GuideFirstRow(screen, "shtRensoTekiyo")
                                                                              screen.Close()
                                                                              Application.DoEvents()
                                                                          End Sub)
                                         End Sub)
        Finally
            Db.Exec("DELETE FROM M_ZaiTekiyoRenso WHERE JimushoID = '0001' AND NaibuID = 1 AND Tekiyo = @p0", "商品売上")
            Db.Exec("DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND DenpyoNumber = 78")
            Db.Exec("DELETE FROM T_FwkExclusion WHERE JimushoID = '0001' AND NaibuID = 1 AND DetailesFuncID = 'ZaiF'")
        End Try
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
        Assert.Equal("入力区分=0,入力区分=税外,税率区分=0,税率区分=0.00%,課　　税　　区　　分=0,課　　税　　区　　分=対象外,請求書等有無区分=0,請求書等有無区分=請求対象外", tax)
        Assert.Equal("売上高=51,売上高=商品売上", summary)
    End Sub

    ''' <summary>
    ''' 02-31 with the account guide shown (the client's 機能選択 setting): at the debit account box of a voucher typed key by
    ''' key (No. 78, 4/10) the 勘定科目一覧 lists each group's first account, code and name, under its label (資産科目 111 現金,
    ''' 負債・純資産科目 311 買掛金, 費用科目 611 仕入高, 収益科目 511 売上高, 製造科目 811 材料仕入高), with no header row of its own.
    ''' </summary>
    <Fact>
    Public Sub AccountGuideListsTheAccountsUnderTheirGroups()
        Dim accounts As String = Nothing
        Dim job As New BMenuJob(Function(f) False)
        Try
            ClientSettings.Run({({"M_ZaiBasicInfo", "KanjoGuideDispKbn", 1})}, Sub()
                                                                                   job.Run("mnuSwShiwakeInput", Sub(screen)
                                                                                                                    Dim selector = screen.Controls.Find("GetsujiSelector1", True).Single()
                                                                                                                    If Not CBool(selector.GetType().GetProperty("Button01SelectState").GetValue(selector)) Then
                                                                                                                        ClickMonth(screen.Controls.Find("Button1", True).Single())
                                                                                                                    End If
                                                                                                                    Keyboard(screen, "78~4~10~")
                                                                                                                    accounts = GuideFirstRow(screen, "shtKamoku")
                                                                                                                    screen.Close()
                                                                                                                    Application.DoEvents()
                                                                                                                End Sub)
                                                                               End Sub)
        Finally
            Db.Exec("DELETE FROM T_FwkExclusion WHERE JimushoID = '0001' AND NaibuID = 1 AND DetailesFuncID = 'ZaiF'")
        End Try
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
        Assert.Equal("資産科目=111,資産科目=現金,負債・純資産科目=311,負債・純資産科目=買掛金,費用科目=611,費用科目=仕入高,収益科目=511,収益科目=売上高,製造科目=811,製造科目=材料仕入高", accounts)
    End Sub

    ''' <summary>
    ''' 02-31 with the sub-account, department and summary guides switched on and departments in use (the client's 機能選択
    ''' and basic settings), 131 with a sub-account 001 あさひ銀行, 511 with departments, a department 101 本社, a key
    ''' summary ｶﾞｽ (ガス代) and a code summary 101 (事務用品購入), the test's own: a voucher typed key by key (No. 82, 4/10):
    ''' after 131 the 補助科目一覧 lists 001 あさひ銀行 under 補助コード順 and in the reading list's first pair (under あ か);
    ''' after 001 and 511 the 部門一覧 lists 101 本社; after 101 and 5,000, at the summary, 摘要切替 (Shift+F9) shows the
    ''' キー摘要一覧表 (ｶﾞｽ under キー項目, 01 ガス代 under 摘要内容１) and, pressed again, the コード摘要一覧表 (101
    ''' 事務用品購入). No grid shows a header row of its own under its labels. The voucher is not confirmed.
    ''' </summary>
    <Fact>
    Public Sub SubAccountDepartmentAndSummaryGuidesListTheirRows()
        Dim hojo As String = Nothing, bumon As String = Nothing, keys As String = Nothing, code As String = Nothing
        Dim settings As Object()() = {({"M_ZaiBasicInfo", "HojoGuideDispKbn", 1}), ({"M_ZaiBasicInfo", "BumonGuideDispKbn", 1}), ({"M_ZaiBasicInfo", "TekiyoGuideDispKbn", 1}), ({"M_ZaiBasicInfo", "BumonKanriShiyoKbn", 1})}
        Db.Exec("UPDATE M_ZaiKanjoKamoku SET HojoShiyoKbn = 1 WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuNaibuID = 2")
        Db.Exec("INSERT INTO M_ZaiHojoKamoku (JimushoID, NaibuID, KamokuNaibuID, HojoCode, HojoNaibuID, HojoName, HyojiName, Furigana, KazeiKbn, DeleteKbn, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 2, '001', 9082, @p0, @p0, @p1, 0, 0, 'zai01', '2026-04-01')", "あさひ銀行", "ｱｻﾋ")
        Db.Exec("INSERT INTO M_CmmZaiKomonsakiBumonInfo (JimushoID, NaibuID, BumonNaibuID, BumonCode, BumonName, Furigana, KyotsuhiBumon, BumonLevel, JigyoKbn, HaifuGakuKbn, SortNumber) VALUES ('0001', 1, 9082, '101', @p0, '', '0', '0', '0', '0', 1)", "本社")
        Db.Exec("INSERT INTO M_ZaiTekiyoKey (JimushoID, NaibuID, KeyTekiyoNaibuID, KeyTekiyoKey, KeyTekiyoNumber, UseCount, Furigana, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 9082, @p0, 1, 0, @p0, 'zai01', '2026-04-01')", "ｶﾞｽ")
        Db.Exec("INSERT INTO M_ZaiTekiyoKeyMeisai (JimushoID, NaibuID, KeyTekiyoNaibuID, KeyTekiyoNumber, UseCount, Tekiyo, Furigana, KariKashiKbn, KazeiKbn, ZeiRituKbn, InputKbn, SeikyuKbn, LastUpdateUserID, LastUpdateTime, TokureiName) VALUES ('0001', 1, 9082, 1, 0, @p0, @p1, '0', 0, '0', '0', '0', 'zai01', '2026-04-01', '')", "ガス代", "ｶﾞｽﾀﾞｲ")
        Db.Exec("INSERT INTO M_ZaiTekiyoCode (JimushoID, NaibuID, CodeTekiyoID, Tekiyo, Furigana, KazeiKbn, ZeiRituKbn, KariKashiKbn, InputKbn, SeikyuKbn, TokureiName, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, '101', @p0, @p1, 0, '0', '0', '0', '0', '', 'zai01', '2026-04-01')", "事務用品購入", "ｼﾞﾑﾖｳﾋﾝ")
        Dim job As New BMenuJob(Function(f) False)
        Try
            ClientSettings.Run(settings, Sub()
                                             job.Run("mnuSwShiwakeInput", Sub(screen)
                                                                              Dim selector = screen.Controls.Find("GetsujiSelector1", True).Single()
                                                                              If Not CBool(selector.GetType().GetProperty("Button01SelectState").GetValue(selector)) Then
                                                                                  ClickMonth(screen.Controls.Find("Button1", True).Single())
                                                                              End If
                                                                              Keyboard(screen, "82~4~10~131~")
                                                                              hojo = GuideFirstRow(screen, "shtHojoCode") & " / " & GuideFirstRow(screen, "shtHojoName")
                                                                              Keyboard(screen, "001~511~")
                                                                              bumon = GuideFirstRow(screen, "shtBumon")
                                                                              Keyboard(screen, "101~5000~")
                                                                              BMenuJob.Press(screen, 9, True)
                                                                              keys = GuideFirstRow(screen, "shtKeyList") & " / " & GuideFirstRow(screen, "shtKeyTekiyo")
                                                                              BMenuJob.Press(screen, 9, True)
                                                                              code = GuideFirstRow(screen, "shtKoteiTekiyo")
                                                                              screen.Close()
                                                                              Application.DoEvents()
                                                                          End Sub)
                                         End Sub)
        Finally
            Db.Exec("DELETE FROM M_ZaiTekiyoCode WHERE JimushoID = '0001' AND NaibuID = 1 AND CodeTekiyoID = '101'")
            Db.Exec("DELETE FROM M_ZaiTekiyoKeyMeisai WHERE JimushoID = '0001' AND NaibuID = 1 AND KeyTekiyoNaibuID = 9082")
            Db.Exec("DELETE FROM M_ZaiTekiyoKey WHERE JimushoID = '0001' AND NaibuID = 1 AND KeyTekiyoNaibuID = 9082")
            Db.Exec("DELETE FROM M_CmmZaiKomonsakiBumonInfo WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID = 9082")
            Db.Exec("DELETE FROM M_ZaiHojoKamoku WHERE JimushoID = '0001' AND NaibuID = 1 AND HojoNaibuID = 9082")
            Db.Exec("UPDATE M_ZaiKanjoKamoku SET HojoShiyoKbn = 0 WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuNaibuID = 2")
            Db.Exec("DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND DenpyoNumber = 82")
            Db.Exec("DELETE FROM T_FwkExclusion WHERE JimushoID = '0001' AND NaibuID = 1 AND DetailesFuncID = 'ZaiF'")
        End Try
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
        Assert.Equal("補助コード順=001,補助コード順=あさひ銀行 / あ=001,か=あさひ銀行", hojo)
        Assert.Equal("部     門     一     覧=101,部     門     一     覧=本社", bumon)
        Assert.Equal("キー項目=ｶﾞｽ / 摘  要  内  容  １=01,摘  要  内  容  １=ガス代", keys)
        Assert.Equal("コ  ー  ド  摘  要  一  覧  表=101,コ  ー  ド  摘  要  一  覧  表=事務用品購入", code)
    End Sub

    ''' <summary>
    ''' 02-31 with the journal dictionary in use (the client's 機能選択 setting) and a dictionary entry 5 売上入金 (131 to 511,
    ''' 110,000, 商品売上; the test's own): after the voucher number (No. 83) 辞書呼出 (Shift+F2) shows the 仕訳辞書一覧, the
    ''' entry's code and summary in its list and its line's accounts and summary under 借方科目, 貸方科目 and 摘要, with no header
    ''' rows of their own; the entry double-clicked with the mouse quotes its line into the input area (131, 511, 110,000). The
    ''' voucher is not confirmed.
    ''' </summary>
    <Fact>
    Public Sub DictionaryGuideListsItsEntriesAndQuotesTheChosenOne()
        Dim entries As String = Nothing, lines As String = Nothing
        Dim quoted As String = QuoteFromDictionary(83, Sub(screen)
                                                            entries = GuideFirstRow(screen, "shtShiwakeJisho")
                                                            lines = GuideFirstRow(screen, "shtShiwakeJishoMeisai")
                                                            DoubleClickShown(screen, "shtShiwakeJisho", "売上入金")
                                                        End Sub)
        Assert.Equal("すべて=5,は=売上入金", entries)
        Assert.Equal("借方科目=普通預金,貸方科目=売上高,摘要=商品売上", lines)
        Assert.Equal("131 511 110,000", quoted)
    End Sub

    ''' <summary>
    ''' 02-31 with the journal dictionary in use and a dictionary entry 5 売上入金 (131 to 511, 110,000; the test's own): after the
    ''' voucher number (No. 84) 辞書呼出 (Shift+F2), the entry's code 5 typed into the 仕訳辞書 box and Enter quote its line into the
    ''' input area (131, 511, 110,000). The voucher is not confirmed.
    ''' </summary>
    <Fact>
    Public Sub ADictionaryCodeTypedQuotesItsEntry()
        Assert.Equal("131 511 110,000", QuoteFromDictionary(84, Sub(screen) Keyboard(screen, "5~")))
    End Sub

    ''' <summary>
    ''' Opens 02-31 with the dictionary in use and the entry 5 売上入金 (131 to 511, 110,000, 商品売上), types the voucher number,
    ''' presses 辞書呼出 (Shift+F2), lets <paramref name="choose"/> pick the entry and returns the input area's debit, credit and
    ''' amount; the entry and the voucher are removed again.
    ''' </summary>
    Private Shared Function QuoteFromDictionary(ByVal voucher As Integer, ByVal choose As Action(Of Form)) As String
        Dim quoted As String = Nothing
        Dim jishoID As Integer = 9000 + voucher
        Db.Exec("INSERT INTO M_ZaiShiwakeJisho (JimushoID, NaibuID, EntryStyleKbn, JishoID, JishoCode, TorihikiTekiyoName, TorihikiTekiyoNameFurigana, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, '0', @p0, '5', @p1, @p2, 'zai01', '2026-04-01')", jishoID, "売上入金", "ｳﾘｱｹﾞ")
        Db.Exec("INSERT INTO M_ZaiShiwakeJishoMeisai (JimushoID, NaibuID, JishoID, MeisaiID, KariKamokuNaibuID, KashiKamokuNaibuID, KariInputKbn, KariZeiritsuKbn, KariKazeiKbn, KashiInputKbn, KashiZeiritsuKbn, KashiKazeiKbn, Kingaku, Tekiyo, KariSeikyuKbn, KashiSeikyuKbn, ShohizeiKingaku, TokureiName, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, @p0, 1, 2, 5, '0', '0', 0, '1', '5', 10, 110000, @p1, '2', '2', 10000, '', 'zai01', '2026-04-01')", jishoID, "商品売上")
        Dim job As New BMenuJob(Function(f) False)
        Try
            ClientSettings.Run({({"M_ZaiBasicInfo", "ShiwakeJishoKbn", 1})}, Sub()
                                                                                  job.Run("mnuSwShiwakeInput", Sub(screen)
                                                                                                                   Dim selector = screen.Controls.Find("GetsujiSelector1", True).Single()
                                                                                                                   If Not CBool(selector.GetType().GetProperty("Button01SelectState").GetValue(selector)) Then
                                                                                                                       ClickMonth(screen.Controls.Find("Button1", True).Single())
                                                                                                                   End If
                                                                                                                   Keyboard(screen, voucher & "~")
                                                                                                                   BMenuJob.Press(screen, 2, True)
                                                                                                                   choose(screen)
                                                                                                                   quoted = String.Join(" ", {"uclKariKamokuCode", "uclKashiKamokuCode", "txtKingaku"}.Select(Function(n) screen.Controls.Find(n, True).Single().Text))
                                                                                                                   screen.Close()
                                                                                                                   Application.DoEvents()
                                                                                                               End Sub)
                                                                              End Sub)
        Finally
            Db.Exec("DELETE FROM M_ZaiShiwakeJishoMeisai WHERE JimushoID = '0001' AND NaibuID = 1 AND JishoID = @p0", jishoID)
            Db.Exec("DELETE FROM M_ZaiShiwakeJisho WHERE JimushoID = '0001' AND NaibuID = 1 AND JishoID = @p0", jishoID)
            Db.Exec("DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND DenpyoNumber = @p0", voucher)
            Db.Exec("DELETE FROM T_FwkExclusion WHERE JimushoID = '0001' AND NaibuID = 1 AND DetailesFuncID = 'ZaiF'")
        End Try
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
        Return quoted
    End Function

    ''' <summary>
    ''' 02-31 with the summary guide switched on and a summary of 売上高 (the test's own): a voucher typed key by key (No. 79,
    ''' 4/10, 131 to 511, 120,000) stops at the 摘要 box with the 連想摘要 guide shown; its summary double-clicked with the mouse
    ''' goes into the 摘要 box. The voucher is not confirmed.
    ''' </summary>
    <Fact>
    Public Sub ADoubleClickedSummaryGoesIntoTheSummaryBox()
        Dim typed As String = Nothing
        Db.Exec("INSERT INTO M_ZaiTekiyoRenso (JimushoID, NaibuID, KamokuNaibuID, RensoTekiyoNumber, UseCount, Tekiyo, Furigana, LastUpdateUserID, LastUpdateTime, TokureiName) VALUES ('0001', 1, 5, 1, 0, @p0, '', 'zai01', '2026-04-01', '')", "商品売上")
        Dim job As New BMenuJob(Function(f) False)
        Try
            ClientSettings.Run({({"M_ZaiBasicInfo", "TekiyoGuideDispKbn", 1})}, Sub()
                                                                                    job.Run("mnuSwShiwakeInput", Sub(screen)
                                                                                                                     Dim selector = screen.Controls.Find("GetsujiSelector1", True).Single()
                                                                                                                     If Not CBool(selector.GetType().GetProperty("Button01SelectState").GetValue(selector)) Then
                                                                                                                         ClickMonth(screen.Controls.Find("Button1", True).Single())
                                                                                                                     End If
                                                                                                                     Keyboard(screen, "79~4~10~131~511~120000~")
                                                                                                                     DoubleClickShown(screen, "shtRensoTekiyo", "商品売上")
                                                                                                                     typed = screen.Controls.Find("uclTekiyo", True).Single().Text
                                                                                                                     screen.Close()
                                                                                                                     Application.DoEvents()
                                                                                                                 End Sub)
                                                                                End Sub)
        Finally
            Db.Exec("DELETE FROM M_ZaiTekiyoRenso WHERE JimushoID = '0001' AND NaibuID = 1 AND Tekiyo = @p0", "商品売上")
            Db.Exec("DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND DenpyoNumber = 79")
            Db.Exec("DELETE FROM T_FwkExclusion WHERE JimushoID = '0001' AND NaibuID = 1 AND DetailesFuncID = 'ZaiF'")
        End Try
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
        Assert.Equal("商品売上", typed)
    End Sub

    ''' <summary>
    ''' 02-31 with the account guide shown: a voucher typed key by key (No. 80, 4/10) stops at the debit account box with the
    ''' 勘定科目一覧 shown; its account 現金 double-clicked with the mouse puts its code 111 into the account box. The voucher is
    ''' not confirmed.
    ''' </summary>
    <Fact>
    Public Sub ADoubleClickedAccountGoesIntoTheAccountBox()
        Dim typed As String = Nothing
        Dim job As New BMenuJob(Function(f) False)
        Try
            ClientSettings.Run({({"M_ZaiBasicInfo", "KanjoGuideDispKbn", 1})}, Sub()
                                                                                   job.Run("mnuSwShiwakeInput", Sub(screen)
                                                                                                                    Dim selector = screen.Controls.Find("GetsujiSelector1", True).Single()
                                                                                                                    If Not CBool(selector.GetType().GetProperty("Button01SelectState").GetValue(selector)) Then
                                                                                                                        ClickMonth(screen.Controls.Find("Button1", True).Single())
                                                                                                                    End If
                                                                                                                    Keyboard(screen, "80~4~10~")
                                                                                                                    DoubleClickShown(screen, "shtKamoku", "現金")
                                                                                                                    typed = screen.Controls.Find("uclKariKamokuCode", True).Single().Text
                                                                                                                    screen.Close()
                                                                                                                    Application.DoEvents()
                                                                                                                End Sub)
                                                                               End Sub)
        Finally
            Db.Exec("DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND DenpyoNumber = 80")
            Db.Exec("DELETE FROM T_FwkExclusion WHERE JimushoID = '0001' AND NaibuID = 1 AND DetailesFuncID = 'ZaiF'")
        End Try
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
        Assert.Equal("111", typed)
    End Sub

    ''' <summary>
    ''' 02-31 with the tax guide shown: a voucher typed key by key (No. 81, 4/10, 131) and its debit 入力 box clicked shows the
    ''' 消費税区分一覧表; its input kind 税抜き double-clicked with the mouse puts its code 1 into the 入力 box. The voucher is not
    ''' confirmed.
    ''' </summary>
    <Fact>
    Public Sub ADoubleClickedInputKindGoesIntoTheInputBox()
        Dim typed As String = Nothing
        Dim job As New BMenuJob(Function(f) False)
        Try
            ClientSettings.Run({({"M_ZaiBasicInfo", "ShohizeiGuideDispKbn", 1})}, Sub()
                                                                                      job.Run("mnuSwShiwakeInput", Sub(screen)
                                                                                                                       Dim selector = screen.Controls.Find("GetsujiSelector1", True).Single()
                                                                                                                       If Not CBool(selector.GetType().GetProperty("Button01SelectState").GetValue(selector)) Then
                                                                                                                           ClickMonth(screen.Controls.Find("Button1", True).Single())
                                                                                                                       End If
                                                                                                                       Keyboard(screen, "81~4~10~131~")
                                                                                                                       Dim box = screen.Controls.Find("uclKariInputKbn", True).Single()
                                                                                                                       box.Select() ' the user clicks the passed-over 入力 box
                                                                                                                       Application.DoEvents()
                                                                                                                       DoubleClickShown(screen, "shtShohizei", "税抜き")
                                                                                                                       typed = box.Text
                                                                                                                       screen.Close()
                                                                                                                       Application.DoEvents()
                                                                                                                   End Sub)
                                                                                  End Sub)
        Finally
            Db.Exec("DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND DenpyoNumber = 81")
            Db.Exec("DELETE FROM T_FwkExclusion WHERE JimushoID = '0001' AND NaibuID = 1 AND DetailesFuncID = 'ZaiF'")
        End Try
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
        Assert.Equal("1", typed)
    End Sub

    ''' <summary>
    ''' The first cell of a journal guide's list that shows the given text, double-clicked with the mouse: the left button
    ''' pressed and released twice over it through the list's mouse messages, the second press a double-click.
    ''' </summary>
    Private Shared Sub DoubleClickShown(screen As Form, name As String, text As String)
        Dim view As DataGridView = BMenuJob.GridView(screen.Controls.Find(name, True).Single(Function(g) g.Visible))
        Dim cell As DataGridViewCell = view.Rows.Cast(Of DataGridViewRow)().SelectMany(Function(r) r.Cells.Cast(Of DataGridViewCell)()).First(Function(c) CStr(c.FormattedValue) = text)
        Dim box As System.Drawing.Rectangle = view.GetCellDisplayRectangle(cell.ColumnIndex, cell.RowIndex, False)
        Dim at As New System.Drawing.Point(box.X + box.Width \ 2, box.Y + box.Height \ 2)
        Cursor.Position = view.PointToScreen(at)
        For Each msg As Integer In {&H201, &H202, &H203, &H202}
            GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(view, New Object() {Message.Create(view.Handle, msg, New IntPtr(If(msg = &H202, 0, 1)), New IntPtr(at.Y << 16 Or at.X))})
            Application.DoEvents()
        Next
    End Sub

    ''' <summary>
    ''' The first row of a journal guide's list as the user reads it: each cell shown with a value, as the label right over
    ''' its column (the guide's heading) = the value; a header row the grid shows of its own comes first, with its words.
    ''' </summary>
    Private Shared Function GuideFirstRow(screen As Form, name As String) As String
        Dim grid As Control = screen.Controls.Find(name, True).FirstOrDefault(Function(g) g.Visible)
        If grid Is Nothing Then Return name & " not shown"
        Dim view As DataGridView = BMenuJob.GridView(grid)
        If view.RowCount = 0 Then Return name & " empty"
        Dim top As Integer = grid.PointToScreen(System.Drawing.Point.Empty).Y
        Dim headings As New List(Of Tuple(Of System.Drawing.Rectangle, String))()
        Dim walk As Action(Of Control) = Nothing
        walk = Sub(parent As Control)
                   For Each c As Control In parent.Controls
                       If c Is grid OrElse Not c.Visible Then Continue For
                       Dim shownAt As System.Drawing.Rectangle = c.RectangleToScreen(c.ClientRectangle)
                       If c.GetType().Name.Contains("Label") AndAlso shownAt.Top < top AndAlso shownAt.Bottom >= top - 2 Then headings.Add(Tuple.Create(shownAt, c.Text))
                       walk(c)
                   Next
               End Sub
        walk(grid.Parent)
        Dim shown = view.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible AndAlso CStr(view(c.Index, 0).FormattedValue) <> "").
            Select(Function(c)
                       Dim x As Integer = view.PointToScreen(New System.Drawing.Point(view.GetColumnDisplayRectangle(c.Index, False).X + c.Width \ 2, 0)).X
                       Dim over = headings.FirstOrDefault(Function(l) l.Item1.Left <= x AndAlso x < l.Item1.Right)
                       Return If(over Is Nothing, "", over.Item2) & "=" & CStr(view(c.Index, 0).FormattedValue)
                   End Function)
        Dim header As String = If(view.ColumnHeadersVisible, "header row " & String.Join(",", view.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).Select(Function(c) c.HeaderText)) & ": ", "")
        Return header & String.Join(",", shown)
    End Function

    ''' <summary>
    ''' Keys from the keyboard to the control that has the focus, as the message loop hands them on: digits as typed
    ''' characters, "~" as Enter, "v" as the Down arrow, "<" as BackSpace, "^" as Escape. Returns the names of the fields that took the digits, in turn.
    ''' </summary>
    Friend Shared Function Keyboard(form As Form, keys As String) As String
        Dim took As New List(Of String)()
        Dim wndProc = GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        For Each ch As Char In keys
            Dim focused As Control = FocusedIn(form)
            If focused Is Nothing Then Continue For
            Dim key As New IntPtr(If(ch = "~"c, Windows.Forms.Keys.Enter, If(ch = "v"c, Windows.Forms.Keys.Down, If(ch = "<"c, Windows.Forms.Keys.Back, If(ch = "^"c, Windows.Forms.Keys.Escape, Windows.Forms.Keys.D0 + AscW(ch) - AscW("0"c))))))
            Dim down As Message = Message.Create(focused.Handle, &H100, key, IntPtr.Zero)
            If focused.PreProcessControlMessage(down) <> PreProcessControlState.MessageProcessed Then
                wndProc.Invoke(focused, New Object() {down})
                Dim typed As Message = Message.Create(focused.Handle, &H102, New IntPtr(If(ch = "~"c, 13, If(ch = "<"c, 8, If(ch = "^"c, 27, AscW(ch))))), IntPtr.Zero)
                If ch <> "v"c AndAlso focused.PreProcessControlMessage(typed) <> PreProcessControlState.MessageProcessed Then wndProc.Invoke(focused, New Object() {typed})
                wndProc.Invoke(focused, New Object() {Message.Create(focused.Handle, &H101, key, IntPtr.Zero)})
                If ch <> "~"c AndAlso ch <> "v"c AndAlso ch <> "<"c AndAlso ch <> "^"c Then
                    Dim field As Control = focused
                    While Not (TypeOf field.Parent Is Form OrElse field.Parent.Name.StartsWith("pnl"))
                        field = field.Parent
                    End While
                    If took.LastOrDefault() <> field.Name Then took.Add(field.Name)
                End If
            End If
            Application.DoEvents()
        Next
        Return String.Join(" ", took)
    End Function

    ''' <summary>The control the keyboard reaches: the form's active control, down through the user controls.</summary>
    Private Shared Function FocusedIn(form As Form) As Control
        Dim c As Control = form.ActiveControl
        While TypeOf c Is ContainerControl AndAlso DirectCast(c, ContainerControl).ActiveControl IsNot Nothing
            c = DirectCast(c, ContainerControl).ActiveControl
        End While
        Return c
    End Function

    ''' <summary>April chosen on the journal screen (unless it is already), then its menu item pressed: the screen it opens.</summary>
    Private Shared Function PressAprilsMenu(journal As Form, item As String) As Form
        ChooseApril(journal)
        Return M2SwJournalScreensTests.PressMenu(journal, item)
    End Function

    ''' <summary>April clicked on a journal screen's month selector, unless it is chosen (a click on the chosen month lets it go): its button.</summary>
    Friend Shared Function ChooseApril(screen As Form) As Control
        Dim april As Control = screen.Controls.Find("Button1", True).Single()
        Dim selector = screen.Controls.Find("GetsujiSelector1", True).Single()
        If Not CBool(selector.GetType().GetProperty("Button01SelectState").GetValue(selector)) Then ClickMonth(april)
        Return april
    End Function

    ''' <summary>A left click on a month of the month selector, with the pointer over it (the selector reads the pointer).</summary>
    Friend Shared Sub ClickMonth(month As Control)
        Cursor.Position = month.PointToScreen(New System.Drawing.Point(month.Width \ 2, month.Height \ 2))
        Dim e As New MouseEventArgs(MouseButtons.Left, 1, month.Width \ 2, month.Height \ 2, 0)
        For Each handler As String In {"OnMouseDown", "OnMouseUp"}
            GetType(Control).GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(month, New Object() {e})
        Next
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' 02-31: a voucher typed (No. 79, 4/10, 131 to 511, 110,000) and confirmed (F10), 4月 clicked in the month list (the
    ''' voucher is written), and after a while (the notices of updates are read every 3 seconds) 4月 clicked again: the
    ''' user's own save is no other user's update, so no refresh of other users' updates runs (its progress window,
    ''' closing on a thread of its own, ended the program's message loop under Mono), and the screen goes on.
    ''' </summary>
    <Fact>
    Public Sub AMonthClickedAfterSavingKeepsTheScreen()
        Dim shown As New Concurrent.ConcurrentQueue(Of String)(), open As Boolean
        Dim job As New BMenuJob(Function(f) False)
        Try
            job.Run("mnuSwShiwakeInput", Sub(screen)
                                             Dim april = screen.Controls.Find("Button1", True).Single()
                                             Dim selector = screen.Controls.Find("GetsujiSelector1", True).Single()
                                             If Not CBool(selector.GetType().GetProperty("Button01SelectState").GetValue(selector)) Then ClickMonth(april)
                                             Keyboard(screen, "79~4~10~131~511~110000~")
                                             BMenuJob.Press(screen, 10)
                                             ClickMonth(april)
                                             ClickMonth(april)
                                             Dim until As Date = Date.Now.AddSeconds(4)
                                             While Date.Now < until
                                                 Application.DoEvents()
                                                 Threading.Thread.Sleep(50)
                                             End While
                                             ' The windows shown meanwhile, on any thread (the refresh shows its progress on a thread of its own).
                                             Dim watching As Boolean = True
                                             Dim watcher As New Threading.Thread(Sub()
                                                                                     While Threading.Volatile.Read(watching)
                                                                                         Try
                                                                                             For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                                                                                 If f.GetType().Name = "frmDataUpdateProgress" Then shown.Enqueue(String.Join(" ", f.Controls.Cast(Of Control)().Select(Function(c) c.Text)))
                                                                                             Next
                                                                                         Catch ex As InvalidOperationException
                                                                                         End Try
                                                                                         Threading.Thread.Sleep(10)
                                                                                     End While
                                                                                 End Sub) With {.IsBackground = True}
                                             watcher.Start()
                                             ClickMonth(april)
                                             Threading.Volatile.Write(watching, False)
                                             watcher.Join()
                                             open = Not screen.IsDisposed AndAlso screen.Visible
                                         End Sub)
        Finally
            Using con As SqlConnection = Connection.Create("Pap05DB")
                con.Open()
                J02GtOutputJobTests.Exec(con, "DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND DenpyoNumber = 79 AND Kingaku = 110000")
                J02GtOutputJobTests.Exec(con, "DELETE FROM T_FwkExclusion WHERE JimushoID = '0001' AND NaibuID = 1 AND DetailesFuncID = 'ZaiF'")
            End Using
        End Try
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
        Assert.Empty(shown.Distinct())
        Assert.True(open)
    End Sub

    ''' <summary>
    ''' 02-31 with April chosen, its menu 表示 > 合計残高試算表（勘定集計） opens the trial balance in the journal's place: its
    ''' grid heads コード, 科目名, 前月残高, 借方発生, 貸方発生, 当月残高 and shows the April voucher (普通預金 6,543 to 現金, the
    ''' test's own) in the debit of 131, its month's balance grown by it; F7 勘定集計 lists the accounts alone with 131 still in
    ''' it, and F12 brings the journal screen back.
    ''' </summary>
    <Fact>
    Public Sub TheTrialBalanceFromTheMenuShowsTheMonthsAccounts()
        Dim headings As String = Nothing, debit As String = Nothing, grown As Decimal, accountsAlone As String = Nothing
        Dim back As Boolean = False
        Dim job As New BMenuJob(Function(f) False)
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            Try
                J02GtOutputJobTests.Exec(con, "INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoDate, KariKamokuNaibuID, KariHojoNaibuID, KariKingaku, KariHasseigaku, KashiKamokuNaibuID, KashiHojoNaibuID, KashiKingaku, KashiHasseigaku, Kingaku, Tekiyo) " &
                                              "VALUES ('0001', 1, 99031, 0, '0', @p0, 2, 0, 6543, 6543, 1, 0, 6543, 6543, 6543, N'shisanhyo')", New Date(2026, 4, 27))
                job.Run("mnuSwShiwakeInput", Sub(journal)
                                                 Dim shisanhyo As Form = PressAprilsMenu(journal, "mnuKcGokeiZandaka1Item")
                                                 If shisanhyo Is Nothing Then Return
                                                 Dim sheet = DirectCast(shisanhyo.Controls.Find("shtShisanhyo", True).Single(), JalnorexSheetEx)
                                                 headings = String.Join(" ", Enumerable.Range(0, sheet.MaxColumns).Select(Function(c) sheet.Columns(c).Caption).Where(Function(c) c <> ""))
                                                 Dim row131 = Function() Enumerable.Range(0, sheet.MaxRows).Where(Function(r) CStr(sheet(0, r).Value) = "131").DefaultIfEmpty(-1).First()
                                                 Dim r131 As Integer = row131()
                                                 If r131 >= 0 Then
                                                     debit = sheet(5, r131).Text
                                                     grown = CDec(sheet(7, r131).Value) - CDec(sheet(4, r131).Value)
                                                 End If
                                                 BMenuJob.Press(shisanhyo, 7)
                                                 accountsAlone = If(Enumerable.Range(0, sheet.MaxRows).Any(Function(r) CStr(sheet(0, r).Value) = ""), "with totals", If(row131() >= 0, "131", Nothing))
                                                 BMenuJob.Press(shisanhyo, 12)
                                                 back = shisanhyo.IsDisposed AndAlso Not journal.IsDisposed AndAlso journal.Visible
                                             End Sub)
            Finally
                J02GtOutputJobTests.Exec(con, "DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber = 99031")
                J02GtOutputJobTests.Exec(con, "DELETE FROM T_FwkExclusion WHERE JimushoID = '0001' AND NaibuID = 1 AND DetailesFuncID = 'ZaiF'")
            End Try
        End Using
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors.Concat(job.Messages)))
        Assert.Equal("コード 科目名 前月残高 借方発生 貸方発生 当月残高", headings)
        Assert.Equal("6,543", debit)
        Assert.Equal(6543D, grown)
        Assert.Equal("131", accountsAlone)
        Assert.True(back)
    End Sub

    ''' <summary>
    ''' 02-31 for a client that uses the transitional measure's period-end transfer (01-31's 経過措置の税額を期末振替する請求区分を使用する):
    ''' with April's purchase of the kind 経過期末 (支払手数料 11,000 with its tax 1,000 at 10%, the test's own) listed, the menu
    ''' その他の機能 > インボイス経過措置 opens 経過措置 期末残高確認, whose grid heads its columns and shows for 10% and the
    ''' purchase's tax category the debit tax 1,000, its transferred part 800 (80%) and the total 800; OK closes it.
    ''' </summary>
    <Fact>
    Public Sub TheTransitionalMeasureDialogTotalsThePurchasesTax()
        Dim headings As String = Nothing, shown As String = Nothing
        Dim closed As Boolean = False
        Dim job As New BMenuJob(Function(f) False)
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            Try
                J02GtOutputJobTests.Exec(con, "UPDATE M_ZaiBasicInfo SET UseKeikasochiKimatsu = 1 WHERE JimushoID = '0001' AND NaibuID = 1")
                J02GtOutputJobTests.Exec(con, "INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoNumber, DenpyoDate, KariKamokuNaibuID, KariHojoNaibuID, KariKingaku, KariHasseigaku, KariKariUkeShohizei, KariKariBaraiShohizei, KariInputKbn, KariZeiritsuKbn, KariKazeiKbn, KariSeikyuKbn, " &
                                              "KashiKamokuNaibuID, KashiHojoNaibuID, KashiKingaku, KashiHasseigaku, KashiKariUkeShohizei, KashiKariBaraiShohizei, KashiInputKbn, KashiZeiritsuKbn, KashiKazeiKbn, KashiSeikyuKbn, Kingaku, Tekiyo, IsZeigakuOverWrite, IsZeigakuDenpyoOmit) " &
                                              "VALUES ('0001', 1, 99041, 0, '0', 904, @p0, 7, 0, 11000, 10000, 0, 1000, '1', '5', 40, '4', 1, 0, 11000, 11000, 0, 0, '0', '0', 0, '2', 11000, N'keikasochi', 0, 0)", New Date(2026, 4, 20))
                job.Run("mnuSwShiwakeInput", Sub(journal)
                                                 Dim dialog As Form = PressAprilsMenu(journal, "mnuSwInvoiceKeikasochiMenuItem")
                                                 If dialog Is Nothing Then Return
                                                 Dim sheet = DirectCast(dialog.Controls.Find("shtToukiHendouSagaku", True).Single(), JalnorexSheetEx)
                                                 headings = String.Join(" ", Enumerable.Range(0, sheet.MaxColumns).Select(Function(c) sheet.Columns(c).Caption))
                                                 shown = String.Join(" ", Enumerable.Range(0, sheet.MaxRows).Select(Function(r) String.Join(" ", Enumerable.Range(0, sheet.MaxColumns).Select(Function(c) sheet(c, r).Text))))
                                                 DirectCast(dialog.Controls.Find("btnOK", True).Single(), Button).PerformClick()
                                                 Application.DoEvents()
                                                 closed = dialog.IsDisposed
                                             End Sub)
            Finally
                J02GtOutputJobTests.Exec(con, "DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber = 99041")
                J02GtOutputJobTests.Exec(con, "UPDATE M_ZaiBasicInfo SET UseKeikasochiKimatsu = 0 WHERE JimushoID = '0001' AND NaibuID = 1")
                J02GtOutputJobTests.Exec(con, "DELETE FROM T_FwkExclusion WHERE JimushoID = '0001' AND NaibuID = 1 AND DetailesFuncID = 'ZaiF'")
            End Try
        End Using
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors.Concat(job.Messages)))
        Assert.Equal("税率 課税区分 借方消費税額 貸方消費税額 借方振替額 貸方振替額 振替額合計", headings)
        Assert.Equal("10% 40 1,000 0 800 0 800", shown)
        Assert.True(closed)
    End Sub

    ''' <summary>
    ''' 02-31 as above, with the purchase's tax 1,003 (支払手数料 11,033, the test's own): its 80% is 802.4, and the dialog
    ''' rounds it by the seeded client's 消費税額端数処理 (四捨五入) to the transferred part 802, not up to 803.
    ''' </summary>
    <Fact>
    Public Sub TheTransitionalMeasureDialogRoundsByTheClientsSetting()
        Dim shown As String = Nothing
        Dim job As New BMenuJob(Function(f) False)
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            Try
                J02GtOutputJobTests.Exec(con, "UPDATE M_ZaiBasicInfo SET UseKeikasochiKimatsu = 1 WHERE JimushoID = '0001' AND NaibuID = 1")
                J02GtOutputJobTests.Exec(con, "INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoNumber, DenpyoDate, KariKamokuNaibuID, KariHojoNaibuID, KariKingaku, KariHasseigaku, KariKariUkeShohizei, KariKariBaraiShohizei, KariInputKbn, KariZeiritsuKbn, KariKazeiKbn, KariSeikyuKbn, " &
                                              "KashiKamokuNaibuID, KashiHojoNaibuID, KashiKingaku, KashiHasseigaku, KashiKariUkeShohizei, KashiKariBaraiShohizei, KashiInputKbn, KashiZeiritsuKbn, KashiKazeiKbn, KashiSeikyuKbn, Kingaku, Tekiyo, IsZeigakuOverWrite, IsZeigakuDenpyoOmit) " &
                                              "VALUES ('0001', 1, 99042, 0, '0', 905, @p0, 7, 0, 11033, 10030, 0, 1003, '1', '5', 40, '4', 1, 0, 11033, 11033, 0, 0, '0', '0', 0, '2', 11033, N'keikasochi', 0, 0)", New Date(2026, 4, 20))
                job.Run("mnuSwShiwakeInput", Sub(journal)
                                                 Dim dialog As Form = PressAprilsMenu(journal, "mnuSwInvoiceKeikasochiMenuItem")
                                                 If dialog Is Nothing Then Return
                                                 Dim sheet = DirectCast(dialog.Controls.Find("shtToukiHendouSagaku", True).Single(), JalnorexSheetEx)
                                                 shown = String.Join(" ", Enumerable.Range(0, sheet.MaxRows).Select(Function(r) String.Join(" ", Enumerable.Range(0, sheet.MaxColumns).Select(Function(c) sheet(c, r).Text))))
                                                 DirectCast(dialog.Controls.Find("btnOK", True).Single(), Button).PerformClick()
                                                 Application.DoEvents()
                                             End Sub)
            Finally
                J02GtOutputJobTests.Exec(con, "DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber = 99042")
                J02GtOutputJobTests.Exec(con, "UPDATE M_ZaiBasicInfo SET UseKeikasochiKimatsu = 0 WHERE JimushoID = '0001' AND NaibuID = 1")
                J02GtOutputJobTests.Exec(con, "DELETE FROM T_FwkExclusion WHERE JimushoID = '0001' AND NaibuID = 1 AND DetailesFuncID = 'ZaiF'")
            End Try
        End Using
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors.Concat(job.Messages)))
        Assert.Equal("10% 40 1,003 0 802 0 802", shown)
    End Sub

    ''' <summary>
    ''' 02-37: with 27 May typed and 再集計 pressed, the grid lists the accounts with the day's voucher (普通預金 6,543 to
    ''' 現金, the test's own) in the debit column of 131 and the credit column of 111. With a second voucher of the day that
    ''' keeps its tax in it, as 02-31 saves 普通預金 to 売上高 110,000 at 10% outside tax (11,000 on the credit side), the
    ''' day's debits and credits shown add up to the same.
    ''' </summary>
    <Fact>
    Public Sub DailyTotalsRecountTheTypedDay()
        Dim debit As String = Nothing, credit As String = Nothing, header As String = Nothing, totals As String = Nothing
        Dim job As New BMenuJob(Function(f) False)
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            Try
                J02GtOutputJobTests.Exec(con, "INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoDate, KariKamokuNaibuID, KariHojoNaibuID, KariKingaku, KariHasseigaku, KashiKamokuNaibuID, KashiHojoNaibuID, KashiKingaku, KashiHasseigaku, Kingaku, Tekiyo) " &
                                              "VALUES ('0001', 1, 99022, 0, '0', @p0, 2, 0, 6543, 6543, 1, 0, 6543, 6543, 6543, N'nikkei')", New Date(2026, 5, 27))
                J02GtOutputJobTests.Exec(con, "INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoDate, KariKamokuNaibuID, KariHojoNaibuID, KariHasseigaku, KariKariUkeShohizei, KariKariBaraiShohizei, KariInputKbn, KashiKamokuNaibuID, KashiHojoNaibuID, KashiHasseigaku, KashiKariUkeShohizei, KashiKariBaraiShohizei, KashiInputKbn, Kingaku, Tekiyo, IsZeigakuDenpyoOmit) " &
                                              "VALUES ('0001', 1, 99023, 0, '0', @p0, 2, 0, 110000, 0, 0, '0', 5, 0, 110000, 11000, 0, '1', 110000, N'nikkei', 1)", New Date(2026, 5, 27))
                job.Run("mnuSwNikkeiHyo", Sub(screen)
                                              TypeInto(screen.Controls.Find("txtTsuki", True).Single(), "5")
                                              TypeInto(screen.Controls.Find("txtDay", True).Single(), "27")
                                              DirectCast(screen.Controls.Find("btnReCalc", True).Single(), Button).PerformClick()
                                              Application.DoEvents()
                                              Dim sheet = DirectCast(screen.Controls.Find("dgdNikkeiHyo", True).Single(), JalnorexMultiRowSheetEx)
                                              header = sheet.Template.ColumnHeaders(3, 0).Text
                                              Dim debits As Decimal, credits As Decimal
                                              For r As Integer = 0 To sheet.MaxMRows - 1
                                                  If sheet(r, 0, 0).Text = "131" Then debit = sheet(r, 3, 0).Text
                                                  If sheet(r, 0, 0).Text = "111" Then credit = sheet(r, 4, 0).Text
                                                  If sheet(r, 3, 0).Text <> "" Then debits += Decimal.Parse(sheet(r, 3, 0).Text, Globalization.NumberStyles.Number)
                                                  If sheet(r, 4, 0).Text <> "" Then credits += Decimal.Parse(sheet(r, 4, 0).Text, Globalization.NumberStyles.Number)
                                              Next
                                              totals = String.Format("{0:#,0} {1:#,0}", debits, credits)
                                          End Sub)
            Finally
                J02GtOutputJobTests.Exec(con, "DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber IN (99022, 99023)")
            End Try
        End Using
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
        Assert.Equal("借方", header)
        Assert.Equal("127,543", debit)
        Assert.Equal("6,543", credit)
        Assert.Equal("127,543 127,543", totals)
    End Sub

    ''' <summary>
    ''' 02-37: closing the screen with an account code typed on the grid's last row that no account has (987) is refused with
    ''' its message and the screen stays open; it keeps its hold on the client (its T_FwkExclusion row) until it is closed.
    ''' </summary>
    <Fact>
    Public Sub ARefusedCloseKeepsTheScreensLock()
        Dim locksOpen As Integer = -1, locksAfterRefusal As Integer = -1
        Dim stayedOpen As Boolean
        Dim countLocks = Function()
                             Using con As SqlConnection = Connection.Create("Pap05DB")
                                 con.Open()
                                 Return CInt(New SqlCommand("SELECT COUNT(*) FROM T_FwkExclusion WHERE JimushoID = '0001' AND NaibuID = 1", con).ExecuteScalar())
                             End Using
                         End Function
        Dim job As New BMenuJob(Function(f) False)
        job.Run("mnuSwNikkeiHyo", Sub(screen)
                                      Dim sheet = DirectCast(screen.Controls.Find("dgdNikkeiHyo", True).Single(), JalnorexMultiRowSheetEx)
                                      Dim last As Integer = sheet.MaxMRows - 1
                                      Dim code As String = sheet(last, 0, 0).Text
                                      sheet.Focus()
                                      sheet.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(last, 0, 0)
                                      sheet(last, 0, 0).Text = "987"
                                      Application.DoEvents()
                                      locksOpen = countLocks()
                                      screen.Close()
                                      Application.DoEvents()
                                      stayedOpen = Not screen.IsDisposed
                                      locksAfterRefusal = countLocks()
                                      ' The row's own code typed back, as the user does, so the job's end closes the screen.
                                      sheet(last, 0, 0).Text = code
                                  End Sub)
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
        Assert.True(stayedOpen, "the close was not refused; messages: " & String.Join(" | ", job.Messages))
        Assert.True(locksOpen > 0)
        Assert.Equal(locksOpen, locksAfterRefusal)
    End Sub

    ''' <summary>
    ''' 02-39: the list shows each user with vouchers entered apart (two users of the test's own, February 2027); with the
    ''' first user's row chosen, F10 (and Yes) posts only that user's voucher to the journal.
    ''' </summary>
    <Fact>
    Public Sub ReflectionPostsTheChosenUsersVouchers()
        ' Two users of the office signed in on other machines (the menu drops entries of users not signed in).
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            For Each user As String In {"j02user1", "j02user2"}
                J02GtOutputJobTests.Exec(con, "INSERT INTO M_FwkUser (UserID, UserName, UserNameRyakusyo, ZaiUserSetteiMenuKbn, JimushoID, LastUpdateUserID, LastUpdateTime) VALUES (@p0, @p0, @p0, '0', '0001', 'zai01', '2026-04-01')", user)
                J02GtOutputJobTests.Exec(con, "INSERT INTO T_FwkLoginUser (JimushoID, UserID, LastUpdateUserID, LastUpdateTime) VALUES ('0001', @p0, @p0, '2026-04-01')", user)
            Next
        End Using
        Enter("j02user1", 1111)
        Enter("j02user2", 2222)
        Dim listed As New List(Of String)()
        Dim job As New BMenuJob(Function(f) False)
        Dim posted As Integer, pending As Integer
        Try
            job.Run("mnuSwBunsanHanneiShori", Sub(screen)
                                                  Dim sheet = DirectCast(screen.Controls.Find("dgdShiwakeDenpyoTemp", True).Single(), JalnorexMultiRowSheetEx)
                                                  For r As Integer = 0 To sheet.MaxMRows - 1
                                                      listed.Add(sheet(r, 0, 0).Text & " " & sheet(r, 1, 0).Text)
                                                  Next
                                                  Dim mine As Integer = listed.FindIndex(Function(l) l.StartsWith("j02user1"))
                                                  If mine >= 0 Then sheet.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(mine, 0, 0)
                                                  Application.DoEvents()
                                                  BMenuJob.Press(screen, 10)
                                              End Sub)
            Using con As SqlConnection = Connection.Create("Pap05DB")
                con.Open()
                posted = CInt(New SqlCommand("SELECT COUNT(*) FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND Kingaku = 1111 AND DenpyoDate >= '2027-02-01'", con).ExecuteScalar())
            End Using
            pending = New ZaiBunsanControlDac().AbnormalEndRestore(Context("zai01"), "j02user2", 0).Tables(0).Rows.Count
        Finally
            Using con As SqlConnection = Connection.Create("Pap05DB")
                con.Open()
                J02GtOutputJobTests.Exec(con, "DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND Kingaku IN (1111, 2222) AND DenpyoDate >= '2027-02-01'")
                J02GtOutputJobTests.Exec(con, "DELETE FROM T_ZaiShiwakeDenpyoTemp WHERE JimushoID = '0001' AND NaibuID = 1 AND Kingaku IN (1111, 2222)")
                J02GtOutputJobTests.Exec(con, "DELETE FROM T_FwkLoginUser WHERE JimushoID = '0001' AND UserID IN ('j02user1', 'j02user2')")
                J02GtOutputJobTests.Exec(con, "DELETE FROM M_FwkUser WHERE JimushoID = '0001' AND UserID IN ('j02user1', 'j02user2')")
            End Using
        End Try
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
        Assert.Contains(listed, Function(l) l.StartsWith("j02user1") AndAlso l.EndsWith(" 1"))
        Assert.Contains(listed, Function(l) l.StartsWith("j02user2"))
        Assert.Equal(1, posted)
        Assert.Equal(1, pending)
    End Sub

    ''' <summary>
    ''' 02-34: April typed as the month to verify and Enter pressed: the April sale (110,000 at 10% outside tax, the test's
    ''' own) stands as the voucher to verify with its tax 11,000, and no error box is shown.
    ''' </summary>
    <Fact>
    Public Sub VerifyShowsTheMonthsVoucherWithItsTax()
        Dim amount As String = Nothing, tax As String = Nothing
        Dim job As New BMenuJob(Function(f) False)
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            Try
                J02GtOutputJobTests.Exec(con, "INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoNumber, DenpyoDate, KariKamokuNaibuID, KariHojoNaibuID, KariKingaku, KariHasseigaku, KariKariUkeShohizei, KariKariBaraiShohizei, KariInputKbn, KariZeiritsuKbn, KariKazeiKbn, KariSeikyuKbn, " &
                                              "KashiKamokuNaibuID, KashiHojoNaibuID, KashiKingaku, KashiHasseigaku, KashiKariUkeShohizei, KashiKariBaraiShohizei, KashiInputKbn, KashiZeiritsuKbn, KashiKazeiKbn, KashiSeikyuKbn, Kingaku, Tekiyo, IsZeigakuOverWrite, IsZeigakuDenpyoOmit) " &
                                              "VALUES ('0001', 1, 99023, 0, '0', 903, @p0, 1, 0, 110000, 110000, 0, 0, '0', '0', 0, '2', 5, 0, 110000, 110000, 11000, 0, '1', '5', 10, '1', 110000, N'verify', 0, 1)", New Date(2026, 4, 10))
                job.Run("mnuSwVerify", Sub(screen)
                                           Dim month = screen.Controls.Find("uclVerifyTsuki", True).Single().Controls.Find("txtTsukiAppoint", True).Single()
                                           TypeInto(month, "4")
                                           GetType(Control).GetMethod("ProcessDialogKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(month, New Object() {Keys.Enter})
                                           Application.DoEvents()
                                           amount = screen.Controls.Find("txtPreKingaku", True).Single().Text
                                           tax = screen.Controls.Find("txtPreShohizeigaku", True).Single().Text
                                       End Sub)
            Finally
                J02GtOutputJobTests.Exec(con, "DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber = 99023")
            End Try
        End Using
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
        Assert.DoesNotContain(job.Messages, Function(m) m.Contains("例外"))
        Assert.Equal("110,000", amount)
        Assert.Equal("11,000", tax)
    End Sub

    ''' <summary>
    ''' 02-34: on April's voucher (credit tax category 10), a credit tax category typed that the client has none of (77) is
    ''' refused by 訂正 (F7) with its message, and the voucher keeps 10; a category it has (34) is taken.
    ''' </summary>
    <Fact>
    Public Sub VerifyCorrectionTakesOnlyARegisteredTaxCategory()
        Dim afterUnknown As String = Nothing, afterKnown As String = Nothing, messagesAfterUnknown As Integer = -1
        Dim job As New BMenuJob(Function(f) False)
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            Try
                J02GtOutputJobTests.Exec(con, "INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoNumber, DenpyoDate, KariKamokuNaibuID, KariHojoNaibuID, KariKingaku, KariHasseigaku, KariKariUkeShohizei, KariKariBaraiShohizei, KariInputKbn, KariZeiritsuKbn, KariKazeiKbn, KariSeikyuKbn, " &
                                              "KashiKamokuNaibuID, KashiHojoNaibuID, KashiKingaku, KashiHasseigaku, KashiKariUkeShohizei, KashiKariBaraiShohizei, KashiInputKbn, KashiZeiritsuKbn, KashiKazeiKbn, KashiSeikyuKbn, Kingaku, Tekiyo, IsZeigakuOverWrite, IsZeigakuDenpyoOmit) " &
                                              "VALUES ('0001', 1, 99024, 0, '0', 904, @p0, 1, 0, 110000, 110000, 0, 0, '0', '0', 0, '2', 5, 0, 110000, 110000, 11000, 0, '1', '5', 10, '1', 110000, N'verify', 0, 1)", New Date(2026, 4, 10))
                job.Run("mnuSwVerify", Sub(screen)
                                           Dim month = screen.Controls.Find("uclVerifyTsuki", True).Single().Controls.Find("txtTsukiAppoint", True).Single()
                                           TypeInto(month, "4")
                                           GetType(Control).GetMethod("ProcessDialogKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(month, New Object() {Keys.Enter})
                                           Application.DoEvents()
                                           Dim typed = screen.Controls.Find("txtKashiKazeiKbn", True).Single().Controls.Find("txtKazeiKbn", True).Single()
                                           Dim confirmed = screen.Controls.Find("txtPreKashiKazeiKbn", True).Single().Controls.Find("txtKazeiKbn", True).Single()
                                           TypeInto(typed, "77")
                                           BMenuJob.Press(screen, 7)
                                           afterUnknown = confirmed.Text
                                           messagesAfterUnknown = job.Messages.Count
                                           TypeInto(typed, "34")
                                           BMenuJob.Press(screen, 7)
                                           afterKnown = confirmed.Text
                                       End Sub)
            Finally
                J02GtOutputJobTests.Exec(con, "DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber = 99024")
            End Try
        End Using
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
        Assert.Equal("10", afterUnknown)
        Assert.True(messagesAfterUnknown > 0)
        Assert.Equal("34", afterKnown)
    End Sub

    ''' <summary>
    ''' 02-34: April's sale (110,000, the test's own) to verify; 100,000 typed into 金額 and the Down arrow pressed (the
    ''' verify key): the box is marked as differing from the stored amount, and the cursor stays in it.
    ''' </summary>
    <Fact>
    Public Sub VerifyFlagsARetypedAmountThatDiffers()
        Dim flagged As Boolean, focusedName As String = Nothing
        Dim job As New BMenuJob(Function(f) False)
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            Try
                J02GtOutputJobTests.Exec(con, "INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoNumber, DenpyoDate, KariKamokuNaibuID, KariHojoNaibuID, KariKingaku, KariHasseigaku, KariKariUkeShohizei, KariKariBaraiShohizei, KariInputKbn, KariZeiritsuKbn, KariKazeiKbn, KariSeikyuKbn, " &
                                              "KashiKamokuNaibuID, KashiHojoNaibuID, KashiKingaku, KashiHasseigaku, KashiKariUkeShohizei, KashiKariBaraiShohizei, KashiInputKbn, KashiZeiritsuKbn, KashiKazeiKbn, KashiSeikyuKbn, Kingaku, Tekiyo, IsZeigakuOverWrite, IsZeigakuDenpyoOmit) " &
                                              "VALUES ('0001', 1, 99024, 0, '0', 904, @p0, 1, 0, 110000, 110000, 0, 0, '0', '0', 0, '2', 5, 0, 110000, 110000, 11000, 0, '1', '5', 10, '1', 110000, N'verify', 0, 1)", New Date(2026, 4, 10))
                job.Run("mnuSwVerify", Sub(screen)
                                           Dim month = screen.Controls.Find("uclVerifyTsuki", True).Single().Controls.Find("txtTsukiAppoint", True).Single()
                                           TypeInto(month, "4")
                                           GetType(Control).GetMethod("ProcessDialogKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(month, New Object() {Keys.Enter})
                                           Application.DoEvents()
                                           Dim kingaku = DirectCast(screen.Controls.Find("txtKingaku", True).Single(), JalnorexNumericEditor)
                                           kingaku.Focus()
                                           Application.DoEvents()
                                           Keyboard(screen, "100000v")
                                           flagged = kingaku.IsError
                                           focusedName = FocusedIn(screen).Name
                                       End Sub)
            Finally
                J02GtOutputJobTests.Exec(con, "DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber = 99024")
            End Try
        End Using
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
        Assert.True(flagged, "100,000 for the stored 110,000 was not marked")
        Assert.Equal("txtKingaku", focusedName)
    End Sub

    ''' <summary>02-41: the machine setting (the common module's frmCmmMachineSetting) opens as its stand-in, which says what it stands in for and that the menu handed it nothing, and closes on 閉じる.</summary>
    <Fact>
    Public Sub MachineSettingOpensItsStandInScreen()
        Dim job As New BMenuJob(Function(f) False)
        Dim shown As String = Nothing
        Dim closed As Boolean
        job.Run("mnuCmmMachineSetting", Sub(screen)
                                            shown = screen.Name & " | " & screen.Controls.Find("lblStandsFor", True).Single().Text & " | " & screen.Controls.Find("lblHanded", True).Single().Text
                                            DirectCast(screen.Controls.Find("btnClose", True).Single(), Button).PerformClick()
                                            Application.DoEvents()
                                            closed = screen.IsDisposed
                                        End Sub)
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
        Assert.Equal("frmCmmMachineSetting | 共通モジュールの画面 frmCmmMachineSetting（端末環境設定）の代役です。 | メニューから受け取った値：なし", shown)
        Assert.True(closed)
    End Sub

    Private Shared Function Context(ByVal userID As String) As UserContextData
        Dim user As New UserContextData() With {.JimushoID = "0001", .SubSystemID = "Zai"}
        user.User.UserID = userID
        user.Komonsaki.NaibuID = 1
        user.Komonsaki.FromJigyoNendo = New Date(2026, 4, 1)
        user.Komonsaki.ToJigyoNendo = New Date(2027, 3, 31)
        Return user
    End Function

    ''' <summary>A voucher the user entered apart (distributed input), through the program's entry DAC.</summary>
    Private Shared Sub Enter(ByVal userID As String, ByVal kingaku As Decimal)
        Dim entry As New ZaiSwTempResultData()
        Dim row = entry.ZaiShiwakeDenpyoTemp.T_ZaiShiwakeDenpyoTemp.NewT_ZaiShiwakeDenpyoTempRow()
        row.JimushoID = "0001"
        row.NaibuID = 1
        row.DenpyoKanriNumber = -1
        row.DeleteKbn = False
        row.KessanKbn = "0"
        row.DenpyoDate = New Date(2027, 2, 15)
        row.KariKamokuNaibuID = 6
        row.KashiKamokuNaibuID = 1
        row.Kingaku = kingaku
        row.SakuseiKbn = "1"
        row.KakuteiKbn = "1"
        entry.ZaiShiwakeDenpyoTemp.T_ZaiShiwakeDenpyoTemp.AddT_ZaiShiwakeDenpyoTempRow(row)
        Call New ZaiSwTempResultDac().WriteData(Context(userID), entry)
    End Sub

End Class
