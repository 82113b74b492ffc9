Imports System.Data.SqlClient
Imports System.Reflection
Imports System.Drawing
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Framework.DataAccess

''' <summary>
''' The journal entry's other screens (083), opened where the program opens them from the journal screen
''' (mnuSwShiwakeInput): the cash book of its input-mode menu, the ledger and day book of its display menu, the
''' continuous search, the input settings and the function select; and the inventory calculation of its own menu
''' button (mnuSwJidoTanaoroshiKeisan). Vouchers a test writes are the client's May vouchers of the test's own numbers and
''' are removed at the end.
''' </summary>
<Collection("Database")>
Public Class M2SwJournalScreensTests

    ''' <summary>The journal screen's input style (0 the journal) is the client's last choice: each test starts from it.</summary>
    Friend Shared ReadOnly JournalStyle As Object()() = {New Object() {"M_ZaiBasicInfo", "ShiwakeInputStyleKbn", "0"}}

    ''' <summary>
    ''' 入力形態 > 出納帳: cash book 111 with May chosen, a receipt of 8,888 from 売上高 typed with Enter through each field of
    ''' the line (the seeded input settings stop at every field; Enter leaves the 摘要) and confirmed is written when
    ''' the book closes, and the journal button opens the book again (the style is remembered) showing it with its balance:
    ''' 8,888 and its 10% tax of 889, which the client keeps in the voucher (ZeinukiOmitZeiShiwakeKbn).
    ''' </summary>
    <Fact>
    Public Sub TheCashBookSavesAVoucherAndShowsItAgain()
        Dim balance As Object = Nothing, typedInto As String = Nothing
        Dim job As New BMenuJob(Function(f) False)
        Try
            ClientSettings.Run(JournalStyle, Sub() job.Run("mnuSwShiwakeInput", Sub(journal)
                Dim book As Form = PressMenu(journal, "mnuSwSuitochoInputItem")
                ChooseCashBook(book)
                Field(Of Control)(book, "txtDenpyoNumber").Focus()
                Application.DoEvents()
                typedInto = J02SwJobTests.Keyboard(book, "88~5~12~~511~~~~~~~8888~")
                Field(Of Control)(book, "uclTekiyo").Focus()
                Application.DoEvents()
                Field(Of Button)(book, "btnBaseAffirmation").PerformClick()
                Application.DoEvents()
                book.Close()
                Application.DoEvents()
                Dim again As Form = job.Open("mnuSwShiwakeInput")
                ChooseCashBook(again)
                balance = Field(Of DataView)(again, "ShiwakeDataView").Cast(Of DataRowView)().
                    Where(Function(r) Object.Equals(r("NyukinKingaku"), 8888D)).Select(Function(r) r("GenzaiZandaka")).FirstOrDefault()
            End Sub))
            Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors.Concat(job.Messages)))
            Assert.Equal("txtDenpyoNumber txtDenpyoDateMonth txtDenpyoDateDay uclAitekataKamokuCode txtNyukingaku", typedInto)
            Assert.Equal({New Date(2026, 5, 12), 1, 5}, Voucher("SELECT DenpyoDate, KariKamokuNaibuID, KashiKamokuNaibuID FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND Kingaku = 8888"))
            Assert.Equal(9777D, CDec(balance))
        Finally
            Exec("DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND Kingaku = 8888")
        End Try
    End Sub

    ''' <summary>
    ''' 入力項目設定 of the cash book set back by its 初期値へ戻す (month copied, internal transaction and tax fields passed
    ''' over) and confirmed: the first line has no voucher before it to copy its month from, so Enter stops at the month
    ''' the screen shows (May) and the line typed on with Enter is saved and shown again (the settings are put back).
    ''' </summary>
    <Fact>
    Public Sub TheCashBooksFirstLineKeepsItsMonthWithTheInitialInputSettings()
        Dim balance As Object = Nothing
        Dim job As New BMenuJob(Function(f) False)
        Dim initial As Object()() = {"Month", "NaibuTorihiki", "AiteInputKbn", "AiteZeiritsuKbn", "AiteKazeiKbn", "AiteSeikyuKbn", "Fusen", "KakuninMark"}.
            Select(Function(c) New Object() {"M_ZaiInputSettei", "Suitocho" & c & "InputSettei", "0"}).ToArray()
        Try
            ClientSettings.Run(JournalStyle.Concat(initial).ToArray(), Sub() job.Run("mnuSwShiwakeInput", Sub(journal)
                Dim book As Form = PressMenu(journal, "mnuSwSuitochoInputItem")
                Dim settei As Form = PressMenu(book, "mnuInputItemSelectItem")
                Field(Of Button)(settei, "btnClear").PerformClick()
                Application.DoEvents()
                Field(Of Button)(settei, "btnBaseAffirmation").PerformClick()
                Application.DoEvents()
                ChooseCashBook(book)
                Field(Of Control)(book, "txtDenpyoNumber").Focus()
                Application.DoEvents()
                J02SwJobTests.Keyboard(book, "88~~12~~511~~~8888~")
                Field(Of Control)(book, "uclTekiyo").Focus()
                Application.DoEvents()
                Field(Of Button)(book, "btnBaseAffirmation").PerformClick()
                Application.DoEvents()
                book.Close()
                Application.DoEvents()
                Dim again As Form = job.Open("mnuSwShiwakeInput")
                ChooseCashBook(again)
                balance = Field(Of DataView)(again, "ShiwakeDataView").Cast(Of DataRowView)().
                    Where(Function(r) Object.Equals(r("NyukinKingaku"), 8888D)).Select(Function(r) r("GenzaiZandaka")).FirstOrDefault()
            End Sub))
            Assert.True(job.Errors.Count = 0 AndAlso job.Messages.Count = 1, String.Join(Environment.NewLine, job.Errors.Concat(job.Messages)))
            Assert.Equal({New Date(2026, 5, 12), 1, 5}, Voucher("SELECT DenpyoDate, KariKamokuNaibuID, KashiKamokuNaibuID FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND Kingaku = 8888"))
            Assert.Equal(9777D, CDec(balance))
        Finally
            Exec("DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND Kingaku = 8888")
        End Try
    End Sub

    ''' <summary>
    ''' 入力形式選択 > 複合仕訳入力 with its 入力項目設定 set back by 初期値へ戻す and confirmed: May chosen, a voucher (No. 90,
    ''' 14 May, 現金 / 売上高 4,444) typed with Enter, its line confirmed (行確定) and the voucher (確認) is written when the
    ''' screen closes (the settings are put back).
    ''' </summary>
    <Fact>
    Public Sub TheCompoundVoucherSavesAVoucherWithTheInitialInputSettings()
        Dim job As New BMenuJob(Function(f) False)
        Dim initial As Object()() = {"Month", "NaibuTorihiki", "InputKbn", "ZeiritsuKbn", "KazeiKbn", "SeikyuKbn", "Fusen", "KakuninMark"}.
            Select(Function(c) New Object() {"M_ZaiInputSettei", "Fukugo" & c & "InputSettei", "0"}).ToArray()
        Try
            ClientSettings.Run(JournalStyle.Concat(initial).ToArray(), Sub() job.Run("mnuSwShiwakeInput", Sub(journal)
                Dim fukugo As Form = PressMenu(journal, "mnuSwFukugoInputItem")
                Dim settei As Form = PressMenu(fukugo, "mnuInputItemSelectItem")
                Field(Of Button)(settei, "btnClear").PerformClick()
                Application.DoEvents()
                Field(Of Button)(settei, "btnBaseAffirmation").PerformClick()
                Application.DoEvents()
                ClickMay(fukugo)
                Field(Of Control)(fukugo, "txtDenpyoNumber").Focus()
                Application.DoEvents()
                J02SwJobTests.Keyboard(fukugo, "90~~14~111~511~4444~~")
                Field(Of Button)(fukugo, "btnRowAffirmation").PerformClick()
                Application.DoEvents()
                Field(Of Button)(fukugo, "btnBaseAffirmation").PerformClick()
                Application.DoEvents()
                fukugo.Close()
                Application.DoEvents()
            End Sub))
            Assert.True(job.Errors.Count = 0 AndAlso job.Messages.Count = 1, String.Join(Environment.NewLine, job.Errors.Concat(job.Messages)))
            Assert.Equal({New Date(2026, 5, 14), 1, 5}, Voucher("SELECT DenpyoDate, KariKamokuNaibuID, KashiKamokuNaibuID FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND Kingaku = 4444"))
        Finally
            Exec("DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND Kingaku = 4444")
        End Try
    End Sub

    ''' <summary>
    ''' 02-31 with the transfer-voucher style (ShiwakeInputStyleKbn 2) opens the compound voucher itself: May chosen, a
    ''' voucher (No. 93, 14 May, 現金 / 売上高 3,333 and its 10% tax) typed with Enter through the seeded input settings and
    ''' its line confirmed (行確定) is listed under the list's headings, and the voucher (確認) is written when the screen
    ''' closes (the style is put back).
    ''' </summary>
    <Fact>
    Public Sub TheTransferStyleListsTheTypedLineUnderItsHeadingsAndSavesIt()
        Dim lines As String() = Nothing
        Dim job As New BMenuJob(Function(f) False)
        Try
            ClientSettings.Run({New Object() {"M_ZaiBasicInfo", "ShiwakeInputStyleKbn", "2"}}, Sub() job.Run("mnuSwShiwakeInput", Sub(furikae)
                ClickMay(furikae)
                Field(Of Control)(furikae, "txtDenpyoNumber").Focus()
                Application.DoEvents()
                J02SwJobTests.Keyboard(furikae, "93~~14~~111~~~~511~~~~3333~~")
                Field(Of Button)(furikae, "btnRowAffirmation").PerformClick()
                Application.DoEvents()
                Dim view As DataGridView = BMenuJob.GridView(Field(Of Control)(furikae, "dgdDenpyoList"))
                lines = {0, 2}.Select(Function(r) String.Join(" ", view.Columns.Cast(Of DataGridViewColumn)().
                    Where(Function(c) c.Visible AndAlso Convert.ToString(view(c.Index, r).FormattedValue) <> "").
                    Select(Function(c) c.HeaderText & "=" & Convert.ToString(view(c.Index, r).FormattedValue)))).ToArray()
                Field(Of Button)(furikae, "btnBaseAffirmation").PerformClick()
                Application.DoEvents()
                furikae.Close()
                Application.DoEvents()
            End Sub))
            Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors.Concat(job.Messages)))
            Assert.Equal({"明細=1 金額=3,666 借方=111 科目名=現金 貸方=511 科目名=売上高 金額=3,333 消費税額=外",
                          "消費税額=0 科目名=税抜 税率=10% 課区=10 消費税額=333"}, lines)
            Assert.Equal({New Date(2026, 5, 14), 1, 5}, Voucher("SELECT DenpyoDate, KariKamokuNaibuID, KashiKamokuNaibuID FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND Kingaku = 3333"))
        Finally
            Exec("DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND Kingaku = 3333")
        End Try
    End Sub

    ''' <summary>
    ''' 表示 > 元帳: the months 5 to 5 and account 111 confirmed open the ledger with the voucher it holds (4,321 on the
    ''' credit side); its copy to the stacker (behind the VerR07 option, pressed behind it) runs the ledger's own handler;
    ''' the voucher corrected in the input area (No. 8, 23 May, 売上高, 2,468) is written when the ledger closes (戻る, back to
    ''' its settings) and the ledger confirmed again shows it on the debit side.
    ''' </summary>
    <Fact>
    Public Sub TheLedgerSavesAVoucherCorrectedInItAndShowsItAgain()
        Dim info As String = Nothing
        Dim before As String() = Nothing
        Dim after As String() = Nothing
        Dim job As New BMenuJob(Function(f) False)
        Try
            Exec("INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoNumber, DenpyoDate, KariKamokuNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku, Tekiyo) VALUES ('0001', 1, 99504, 0, '0', 6, @p0, 2, 4321, 1, 4321, 4321, N'元帳')", New Date(2026, 5, 21))
            ClientSettings.Run(JournalStyle, Sub() job.Run("mnuSwShiwakeInput", Sub(journal)
                Dim shiji As Form = Nothing
                Dim ledger As Form = OpenMayLedger(journal, "111", shiji)
                before = LedgerRow(ledger)
                PressMenu(ledger, "mnuSwStackerDuplicateMenuItem")
                info = Field(Of Control)(ledger, "lblInfo").Text
                For Each typed In {({"txtDenpyoNumber", "8"}), ({"txtDenpyoDateMonth", "5"}), ({"txtDenpyoDateDay", "23"}),
                                   ({"uclKariKamokuCode", "111"}), ({"uclKashiKamokuCode", "511"}), ({"txtKingaku", "2468"})}
                    TypeInto(Field(Of Control)(ledger, typed(0)), typed(1))
                Next
                Field(Of Control)(ledger, "uclTekiyo").Focus()
                Application.DoEvents()
                Field(Of Button)(ledger, "btnBaseAffirmation").PerformClick()
                Application.DoEvents()
                Field(Of Button)(ledger, "btnBack").PerformClick()
                Application.DoEvents()
                Dim again As Form = Confirm(shiji)
                after = LedgerRow(again)
                again.Close()
                Application.DoEvents()
                shiji.Close()
                Application.DoEvents()
            End Sub))
            Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors.Concat(job.Messages)))
            Assert.Equal({"6", "5", "21", "131", "0", "4,321"}, before)
            Assert.Equal("≪仕訳をコピーしました≫", info)
            Assert.Equal({"8", "5", "23", "511", "2,468", "0"}, after)
        Finally
            Exec("DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber = 99504")
        End Try
    End Sub

    ''' <summary>
    ''' 表示 > 元帳 confirmed, then F12 on the ledger (which closes its settings screen first): the journal screen takes F12
    ''' from the keyboard at once and closes.
    ''' </summary>
    <Fact>
    Public Sub TheJournalTakesF12AfterTheLedgerClosesByF12()
        Dim gone As Boolean
        Dim job As New BMenuJob(Function(f) False)
        Try
            Exec("INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoNumber, DenpyoDate, KariKamokuNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku) VALUES ('0001', 1, 99505, 0, '0', 7, @p0, 1, 4321, 5, 4321, 4321)", New Date(2026, 5, 21))
            ClientSettings.Run(JournalStyle, Sub() job.Run("mnuSwShiwakeInput", Sub(journal)
                Dim shiji As Form = Nothing
                Dim ledger As Form = OpenMayLedger(journal, "111", shiji)
                U2AcrossScreensTests.KeyToFocused(ledger, Keys.F12)
                U2AcrossScreensTests.KeyToFocused(journal, Keys.F12)
                gone = ledger.IsDisposed AndAlso shiji.IsDisposed AndAlso journal.IsDisposed
            End Sub))
        Finally
            Exec("DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber = 99505")
        End Try
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors.Concat(job.Messages)))
        Assert.True(gone, "F12 did not reach the journal screen after the ledger closed")
    End Sub

    ''' <summary>
    ''' 表示 > 元帳 of 511 in May, 軽減 colouring on (its default): of two sales, only the one at the rate the ledger colours
    ''' as 軽減 (税率区分 3, frmZaiSwMotochoInput.3.vb) is painted in the 軽減 colour, the 10% one (区分 5) is not.
    ''' </summary>
    <Fact>
    Public Sub TheLedgerColoursOnlyTheLinesAtTheReducedRate()
        Dim colours As Color() = Nothing, keigen As Color
        Dim job As New BMenuJob(Function(f) False)
        Try
            For Each v In {({99506, 1111, "5"}), ({99507, 2222, "3"})}
                Exec("INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoNumber, DenpyoDate, KariKamokuNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku, KashiZeiritsuKbn) VALUES ('0001', 1, @p0, 0, '0', 9, @p1, 1, @p2, 5, @p2, @p2, @p3)", v(0), New Date(2026, 5, 22), v(1), v(2))
            Next
            ClientSettings.Run(JournalStyle, Sub() job.Run("mnuSwShiwakeInput", Sub(journal)
                Dim shiji As Form = Nothing
                Dim ledger As Form = OpenMayLedger(journal, "511", shiji)
                keigen = Field(Of Object)(ledger, "ShiwakeInputBaseDataHolder").ColorSearchShijiData.KeigenBackColor
                Dim sheet = Field(Of MultiRowSheet)(ledger, "dgdMotochoList")
                colours = {"1,111", "2,222"}.Select(Function(t) Enumerable.Range(0, sheet.MaxMRows).
                    Where(Function(m) sheet(m, 11, 0).Text = t).Select(Function(m) sheet(m, 0, 0).BackColor).Single()).ToArray()
                ledger.Close()
                shiji.Close()
                Application.DoEvents()
            End Sub))
        Finally
            Exec("DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber IN (99506, 99507)")
        End Try
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors.Concat(job.Messages)))
        Assert.Equal(keigen, colours(1))
        Assert.NotEqual(keigen, colours(0))
    End Sub

    ''' <summary>
    ''' 表示 > 元帳 of 511 in May with two sales (No. 97 and 98), narrowed by its 伝票番号 filter to No. 97: F5 削除 of that
    ''' voucher (its question answered Yes), the last one the filter shows, clears the filter, says so and shows the other.
    ''' </summary>
    <Fact>
    Public Sub TheLedgerClearsItsFilterWhenTheLastVoucherItShowsIsDeleted()
        Dim info As String = Nothing, shown As String() = Nothing
        Dim job As New BMenuJob(Function(f)
                                    If f.GetType().Name <> "frmZaiFwShiwakeFilter" Then Return False
                                    Dim list As CheckedListBox = DirectCast(f.Controls.Find("shtSelectData", True).Single(), CheckedListBox)
                                    For i As Integer = 0 To list.Items.Count - 1
                                        list.SetItemChecked(i, list.Items(i).ToString().Trim() = "97")
                                    Next
                                    CallByName(f.Controls.Find("btnFilter", True).Single(), "PerformClick", CallType.Method)
                                    Return True
                                End Function)
        Try
            For Each v In {({99510, 97, 1111}), ({99511, 98, 2222})}
                Exec("INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoNumber, DenpyoDate, KariKamokuNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku) VALUES ('0001', 1, @p0, 0, '0', @p1, @p2, 1, @p3, 5, @p3, @p3)", v(0), v(1), New Date(2026, 5, 22), v(2))
            Next
            ClientSettings.Run(JournalStyle, Sub() job.Run("mnuSwShiwakeInput", Sub(journal)
                Dim shiji As Form = Nothing
                Dim ledger As Form = OpenMayLedger(journal, "511", shiji)
                CallByName(Field(Of Object)(ledger, "uclFilter01"), "ShowList", CallType.Method)
                Application.DoEvents()
                BMenuJob.Press(ledger, 5)
                info = Field(Of Control)(ledger, "lblInfo").Text
                shown = LedgerRow(ledger)
                ledger.Close()
                Application.DoEvents()
                shiji.Close()
                Application.DoEvents()
            End Sub))
        Finally
            Exec("DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber IN (99510, 99511)")
        End Try
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors.Concat(job.Messages)))
        Assert.Equal("≪表示仕訳がないため絞込解除≫", info)
        Assert.Equal("98", shown(0))
    End Sub

    ''' <summary>表示 > 日記帳: 1 to 31 May confirmed open the day book listing the month's voucher.</summary>
    <Fact>
    Public Sub TheDayBookListsTheVouchersOfTheChosenMonth()
        Dim shown As String() = Nothing
        Dim job As New BMenuJob(Function(f) False)
        Try
            Exec("INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoNumber, DenpyoDate, KariKamokuNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku, Tekiyo) VALUES ('0001', 1, 99501, 0, '0', 5, @p0, 1, 5678, 5, 5678, 5678, N'日記帳')", New Date(2026, 5, 20))
            ClientSettings.Run(JournalStyle, Sub() job.Run("mnuSwShiwakeInput", Sub(journal)
                Dim shiji As Form = PressMenu(journal, "mnuSwNikkichoInputItem")
                For Each typed In {({"txtFromDenpyoMonth", "5"}), ({"txtFromDenpyoDay", "1"}), ({"txtToDenpyoMonth", "5"}), ({"txtToDenpyoDay", "31"})}
                    TypeInto(Field(Of Control)(shiji, typed(0)), typed(1))
                Next
                Dim list As Form = Confirm(shiji)
                Dim sheet = Field(Of MultiRowSheet)(list, "dgdNikkiChoList")
                shown = {1, 2, 3, 4, 7, 10, 11}.Select(Function(c) sheet(0, c, 0).Text).ToArray()
                list.Close()
                Application.DoEvents()
                shiji.Close()
                Application.DoEvents()
            End Sub))
            Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors.Concat(job.Messages)))
            Assert.Equal({"5", "5", "20", "111", "511", "5,678", "日記帳"}, shown)
        Finally
            Exec("DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber = 99501")
        End Try
    End Sub

    ''' <summary>
    ''' 表示 > 日記帳's F5 opens 色分け表示, whose own keys work from its 課税区分 box: F5 puts back its initial values
    ''' (課税区分 34), F10 closes it as its OK does; opened again, F12 closes it as キャンセル.
    ''' </summary>
    <Fact>
    Public Sub TheColourDialogTakesItsFunctionKeys()
        Dim shown As New List(Of String)()
        Dim job As New BMenuJob(Function(f)
                                    If f.Name <> "frmZaiSwMotochoColorSearchShiji" Then Return False
                                    Dim kazei As Control = Field(Of Control)(f, "uclFromMotoChoKazeiKbn")
                                    If shown.Count = 0 Then
                                        CallByName(kazei, "DBValue", CallType.Let, DBNull.Value)
                                        PressKey(Field(Of Control)(kazei, "txtKazeiKbn"), Keys.F5)
                                        shown.Add(Convert.ToString(CallByName(kazei, "DBValue", CallType.Get)))
                                    End If
                                    PressKey(Field(Of Control)(kazei, "txtKazeiKbn"), If(shown.Count = 1, Keys.F10, Keys.F12))
                                    shown.Add(f.DialogResult.ToString())
                                    Return True
                                End Function)
        ClientSettings.Run(JournalStyle, Sub() job.Run("mnuSwShiwakeInput", Sub(journal)
                                                                              Dim shiji As Form = PressMenu(journal, "mnuSwNikkichoInputItem")
                                                                              BMenuJob.Press(shiji, 5)
                                                                              BMenuJob.Press(shiji, 5)
                                                                              shiji.Close()
                                                                              Application.DoEvents()
                                                                          End Sub))
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors.Concat(job.Messages)))
        Assert.Equal({"34", "OK", "Cancel"}, shown.ToArray())
    End Sub

    ''' <summary>表示 > 連続検索: an amount of 6,789 to 6,789 confirmed shows the voucher of that amount in the journal's input area.</summary>
    <Fact>
    Public Sub TheContinuousSearchFindsAVoucherByItsAmount()
        Dim found As String() = Nothing
        Dim job As New BMenuJob(Function(f)
                                    If f.Name <> "frmZaiSwRenzokuSearchShiji" Then Return False
                                    TypeInto(Field(Of Control)(f, "txtKingakuFrom"), "6789")
                                    TypeInto(Field(Of Control)(f, "txtKingakuTo"), "6789")
                                    Field(Of Control)(f, "txtTekiyo1").Focus()
                                    Application.DoEvents()
                                    Field(Of Button)(f, "btnBaseAffirmation").PerformClick()
                                    Return True
                                End Function)
        Try
            Exec("INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoNumber, DenpyoDate, KariKamokuNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku, Tekiyo) VALUES ('0001', 1, 99502, 0, '0', 6, @p0, 1, 6789, 5, 6789, 6789, N'検索')", New Date(2026, 5, 21))
            Exec("INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoNumber, DenpyoDate, KariKamokuNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku, Tekiyo) VALUES ('0001', 1, 99503, 0, '0', 7, @p0, 2, 1111, 5, 1111, 1111, N'他')", New Date(2026, 5, 22))
            ClientSettings.Run(JournalStyle, Sub() job.Run("mnuSwShiwakeInput", Sub(journal)
                PressMenu(journal, "mnuSwRenzokuSearchItem")
                found = {"txtDenpyoNumber", "txtDenpyoDateDay", "uclKariKamokuCode", "txtKingaku"}.Select(Function(n) Field(Of Control)(journal, n).Text).ToArray()
            End Sub))
            Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors.Concat(job.Messages)))
            Assert.Equal({"6", "21", "111", "6,789"}, found)
        Finally
            Exec("DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber IN (99502, 99503)")
        End Try
    End Sub

    ''' <summary>
    ''' 入力項目選択: 借方補助 set to 固定コピー and confirmed, the journal's debit sub-account box takes the colour of a field
    ''' that is not typed in (the setting is put back at the end).
    ''' </summary>
    <Fact>
    Public Sub AChangedInputSettingChangesTheJournalScreen()
        Dim before As Color, after As Color
        Dim job As New BMenuJob(Function(f) False)
        ClientSettings.Run(JournalStyle.Concat({New Object() {"M_ZaiInputSettei", "TanitsuKariHojoInputSettei", "0"}}).ToArray(),
                           Sub() job.Run("mnuSwShiwakeInput", Sub(journal)
                               ClickMay(journal)
                               before = Field(Of Control)(journal, "uclKariHojoCode").BackColor
                               Dim settei As Form = PressMenu(journal, "mnuInputItemSelectItem")
                               Field(Of RadioButton)(settei, "optTanitsuKariHojoInputSettei1").Checked = True
                               Field(Of Button)(settei, "btnBaseAffirmation").PerformClick()
                               Application.DoEvents()
                               after = Field(Of Control)(journal, "uclKariHojoCode").BackColor
                           End Sub))
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors.Concat(job.Messages)))
        Assert.Equal(SystemColors.Window, before)
        Assert.NotEqual(before, after)
    End Sub

    ''' <summary>
    ''' The journal's internal-transaction box (passed over on a forward move, as seeded) left by Tab: focus goes on to
    ''' the debit account, and the box, clicked again, keeps it (the Tab's forward move is used up where it landed).
    ''' </summary>
    <Fact>
    Public Sub TheInternalTransactionBoxKeepsTheFocusAfterTab()
        Dim landed As Boolean, keeps As Boolean
        Dim job As New BMenuJob(Function(f) False)
        ClientSettings.Run(JournalStyle, Sub() job.Run("mnuSwShiwakeInput", Sub(journal)
                                                                              ClickMay(journal)
                                                                              Dim box As Control = Field(Of Control)(journal, "chkNaibuTorihikiKbn")
                                                                              box.Focus()
                                                                              Application.DoEvents()
                                                                              box.PreProcessControlMessage(Message.Create(box.Handle, &H100, New IntPtr(Keys.Tab), IntPtr.Zero))
                                                                              Application.DoEvents()
                                                                              landed = Field(Of Control)(journal, "uclKariKamokuCode").ContainsFocus
                                                                              box.Focus()
                                                                              Application.DoEvents()
                                                                              keeps = box.Focused
                                                                          End Sub))
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors.Concat(job.Messages)))
        Assert.True(landed)
        Assert.True(keeps)
    End Sub

    ''' <summary>機能選択: the function select opens with the client's settings (3 rows a voucher in the journal's list).</summary>
    <Fact>
    Public Sub TheFunctionSelectShowsTheClientsSettings()
        Dim threeRows As Boolean
        Dim job As New BMenuJob(Function(f) False)
        ClientSettings.Run(JournalStyle, Sub() job.Run("mnuSwShiwakeInput", Sub(journal)
                                                                              Dim kino As Form = PressMenu(journal, "mnuSwKinoSelectItem")
                                                                              threeRows = Field(Of RadioButton)(kino, "optShiwakeRowKbn1").Checked
                                                                              kino.Close()
                                                                              Application.DoEvents()
                                                                          End Sub))
        Assert.True(job.Errors.Count = 0 AndAlso job.Messages.Count = 0, String.Join(Environment.NewLine, job.Errors.Concat(job.Messages)))
        Assert.True(threeRows)
    End Sub

    ''' <summary>
    ''' mnuSwJidoTanaoroshiKeisan: with April's purchases of 300,000 and sales of 200,000, April chosen (the last month
    ''' processed) and a cost ratio of 70%, the calculation shows closing stock of 160,000 and 確認 writes the month-end
    ''' voucher 商品 / 期末商品棚卸高; run again for April with 60%, it shows 180,000 and 確認 books it in that voucher's place.
    ''' </summary>
    <Fact>
    Public Sub TheInventoryCalculationWritesItsVoucher()
        Dim shown As String = Nothing, again As String = Nothing, ratio As String = "70"
        Dim job As New BMenuJob(Function(f)
                                    If f.Name = "frmZaiSwJidoTanaoroshiTsukiShitei" Then
                                        TypeInto(Field(Of Control)(Field(Of Control)(f, "uclFromShoriTsuki"), "txtTsukiAppoint"), "4")
                                        TypeInto(Field(Of Control)(Field(Of Control)(f, "uclToShoriTsuki"), "txtTsukiAppoint"), "4")
                                    ElseIf f.Name = "frmZaiSwGenkaHiritsuShitei" Then
                                        TypeInto(Field(Of Control)(f, "txtTokiGenkaHiritsu"), ratio)
                                    Else
                                        Return False
                                    End If
                                    Field(Of Control)(f, "btnOK").Focus()
                                    Application.DoEvents()
                                    Field(Of Button)(f, "btnOK").PerformClick()
                                    Return True
                                End Function)
        Try
            Exec("INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoNumber, DenpyoDate, KariKamokuNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku, Tekiyo) VALUES ('0001', 1, 99511, 0, '0', 1, @p0, 6, 300000, 1, 300000, 300000, N'仕入')", New Date(2026, 4, 10))
            Exec("INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoNumber, DenpyoDate, KariKamokuNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku, Tekiyo) VALUES ('0001', 1, 99512, 0, '0', 2, @p0, 1, 200000, 5, 200000, 200000, N'売上')", New Date(2026, 4, 20))
            ' The last month processed (the month of the client's latest voucher, which the year's transfer records) is April.
            ClientSettings.Run({New Object() {"M_ZaiBasicInfo", "SaishuShoriTsukiToki", 4}, New Object() {"M_ZaiBasicInfo", "GenkaHiritsu", 0}},
                               Sub() job.Run("mnuSwJidoTanaoroshiKeisan", Sub(screen)
                                   shown = Field(Of MultiRowSheet)(screen, "dgdShohinTanaoroshiKeisan")(1, "Key14").Text
                                   Field(Of Button)(screen, "btnBaseAffirmation").PerformClick()
                                   Application.DoEvents()
                                   ratio = "60"
                                   If Not screen.IsDisposed Then screen.Close()
                                   Dim second As Form = job.Open("mnuSwJidoTanaoroshiKeisan")
                                   again = Field(Of MultiRowSheet)(second, "dgdShohinTanaoroshiKeisan")(1, "Key14").Text
                                   Field(Of Button)(second, "btnBaseAffirmation").PerformClick()
                                   Application.DoEvents()
                               End Sub))
            Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors.Concat(job.Messages)))
            Assert.Equal("160,000", shown)
            Assert.Equal("180,000", again)
            ' April's one month-end voucher (the count in the middle), replaced by 180,000.
            Assert.Equal({New Date(2026, 4, 30), 1, 180000}, Voucher("SELECT DenpyoDate, COUNT(*), MAX(Kingaku) FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND KariKamokuNaibuID = 21 AND KashiKamokuNaibuID = 23 AND DeleteKbn = 0 GROUP BY DenpyoDate"))
        Finally
            Exec("DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND (SerialNumber IN (99511, 99512) OR Kingaku IN (160000, 180000))")
        End Try
    End Sub

    ''' <summary>
    ''' 02-38 after a voucher typed in 02-31 (No. 89, 5/12, 普通預金 131 to 売上高 511, 5,000, with May chosen) and saved as
    ''' the journal closes: its month dialog shows May as the last processed month, takes 5 to 5, and the inventory screen
    ''' opens on May to May.
    ''' </summary>
    <Fact>
    Public Sub TheInventoryMonthsReachTheLastVoucherEntered()
        Dim last As String = Nothing, months As String = Nothing
        Dim job As New BMenuJob(Function(f)
                                    If f.Name <> "frmZaiSwJidoTanaoroshiTsukiShitei" Then Return False
                                    last = Field(Of Control)(f, "lblSaishuShoriTsuki").Text
                                    TypeInto(Field(Of Control)(Field(Of Control)(f, "uclFromShoriTsuki"), "txtTsukiAppoint"), "5")
                                    TypeInto(Field(Of Control)(Field(Of Control)(f, "uclToShoriTsuki"), "txtTsukiAppoint"), "5")
                                    Field(Of Control)(f, "btnOK").Focus()
                                    Application.DoEvents()
                                    Field(Of Button)(f, "btnOK").PerformClick()
                                    Return True
                                End Function)
        Try
            ' A client with no month processed yet (the seed's), as the test finds it.
            ClientSettings.Run(JournalStyle.Concat({New Object() {"M_ZaiBasicInfo", "SaishuShoriTsukiToki", 0}}).ToArray(),
                               Sub() job.Run("mnuSwShiwakeInput", Sub(journal)
                                   ClickMay(journal)
                                   For Each typed In {({"txtDenpyoNumber", "89"}), ({"txtDenpyoDateMonth", "5"}), ({"txtDenpyoDateDay", "12"}),
                                                      ({"uclKariKamokuCode", "131"}), ({"uclKashiKamokuCode", "511"}), ({"txtKingaku", "5000"})}
                                       TypeInto(Field(Of Control)(journal, typed(0)), typed(1))
                                   Next
                                   Field(Of Control)(journal, "uclTekiyo").Focus()
                                   Application.DoEvents()
                                   BMenuJob.Press(journal, 10)
                                   journal.Close()
                                   Application.DoEvents()
                                   Dim inventory As Form = job.Open("mnuSwJidoTanaoroshiKeisan")
                                   If inventory IsNot Nothing Then months = Field(Of Control)(inventory, "txtFromMonth").Text & "-" & Field(Of Control)(inventory, "txtToMonth").Text
                               End Sub))
        Finally
            Exec("DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND DenpyoNumber = 89 AND Kingaku = 5000")
        End Try
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors.Concat(job.Messages)))
        Assert.Equal("5", last)
        Assert.Equal("5-5", months)
    End Sub

    ''' <summary>
    ''' 02-38's 売上科目指定 (F3): the sales accounts dialog lists the account the calculation takes its sales from under
    ''' its headings, 511 売上高, and no more columns.
    ''' </summary>
    <Fact>
    Public Sub TheSalesAccountsDialogListsTheSalesAccountUnderItsHeadings()
        Dim shown As String = Nothing
        Dim job As New BMenuJob(Function(f)
                                    If f.Name = "frmZaiSwJidoTanaoroshiTsukiShitei" Then
                                        TypeInto(Field(Of Control)(Field(Of Control)(f, "uclFromShoriTsuki"), "txtTsukiAppoint"), "4")
                                        TypeInto(Field(Of Control)(Field(Of Control)(f, "uclToShoriTsuki"), "txtTsukiAppoint"), "4")
                                    ElseIf f.Name = "frmZaiSwGenkaHiritsuShitei" Then
                                        TypeInto(Field(Of Control)(f, "txtTokiGenkaHiritsu"), "70")
                                    ElseIf f.Name = "frmZaiSwShohinUriageKamokuCode" Then
                                        Dim view = BMenuJob.GridView(Field(Of Control)(f, "shtKamokuList"))
                                        shown = String.Join("|", view.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).Select(Function(c) c.HeaderText & "=" & CStr(view(c.Index, 0).FormattedValue)))
                                        f.Close()
                                        Return True
                                    Else
                                        Return False
                                    End If
                                    Field(Of Control)(f, "btnOK").Focus()
                                    Application.DoEvents()
                                    Field(Of Button)(f, "btnOK").PerformClick()
                                    Return True
                                End Function)
        ClientSettings.Run({New Object() {"M_ZaiBasicInfo", "SaishuShoriTsukiToki", 4}, New Object() {"M_ZaiBasicInfo", "GenkaHiritsu", 0}},
                           Sub() job.Run("mnuSwJidoTanaoroshiKeisan", Sub(screen) BMenuJob.Press(screen, 3)))
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors.Concat(job.Messages)))
        Assert.Equal("コード=511|勘定科目名称=売上高", shown)
    End Sub

    ''' <summary>The cash book's May (the month selector's second month) and book 111 (taken when the box is left).</summary>
    Private Shared Sub ChooseCashBook(book As Form)
        ClickMay(book)
        TypeInto(Field(Of Control)(book, "uclKamokuCode"), "111")
        Field(Of Control)(book, "GetsujiSelector1").Focus()
        Application.DoEvents()
    End Sub

    ''' <summary>Chooses May on the screen's month selector, unless the screen opened on a month (the one last chosen).</summary>
    Friend Shared Sub ClickMay(screen As Form)
        Dim may As Control = screen.Controls.Find("Button2", True).Single()
        If CInt(CallByName(Field(Of Object)(screen, "GetsujiSelector1"), "GetSelectedCount", CallType.Method)) > 0 Then Return
        Cursor.Position = may.PointToScreen(New Point(may.Width \ 2, may.Height \ 2))
        Dim e As New MouseEventArgs(MouseButtons.Left, 1, may.Width \ 2, may.Height \ 2, 0)
        GetType(Control).GetMethod("OnMouseDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(may, New Object() {e})
        GetType(Control).GetMethod("OnMouseUp", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(may, New Object() {e})
        Application.DoEvents()
    End Sub

    ''' <summary>The ledger's first voucher row: No., month, day, counter account, debit and credit.</summary>
    Private Shared Function LedgerRow(ledger As Form) As String()
        Dim sheet = Field(Of MultiRowSheet)(ledger, "dgdMotochoList")
        For m As Integer = 0 To sheet.MaxMRows - 1
            If sheet(m, 0, 0).Text <> "" Then Return {0, 2, 3, 4, 10, 11}.Select(Function(c) sheet(m, c, 0).Text).ToArray()
        Next
        Return Nothing
    End Function

    ''' <summary>表示 > 元帳 for May and the account typed, confirmed: the ledger, and in shiji its settings screen.</summary>
    Private Shared Function OpenMayLedger(journal As Form, account As String, ByRef shiji As Form) As Form
        shiji = PressMenu(journal, "mnuSwMotochoInputItem")
        TypeInto(Field(Of Control)(shiji, "uclFromMonth"), "5")
        TypeInto(Field(Of Control)(shiji, "uclToMonth"), "5")
        Dim code As Object = Field(Of Control)(shiji, "uclKamokuHojoCode")
        TypeInto(Field(Of Control)(code, "txtKamokuCode"), account)
        Field(Of Control)(code, "txtHojoKamokuCode").Focus()
        Return Confirm(shiji)
    End Function

    ''' <summary>Presses the screen's 確認 and returns the screen it opened.</summary>
    Private Shared Function Confirm(screen As Form) As Form
        Dim before As Form() = Application.OpenForms.Cast(Of Form)().ToArray()
        Field(Of Button)(screen, "btnBaseAffirmation").PerformClick()
        Application.DoEvents()
        Return Application.OpenForms.Cast(Of Form)().Single(Function(f) Not before.Contains(f) AndAlso f.Visible AndAlso TypeOf f Is Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwShiwakeInputBase)
    End Function

    ''' <summary>Clicks the item of the screen's menu bar and returns the screen it opened (Nothing for a dialog that closed).</summary>
    Friend Shared Function PressMenu(screen As Form, item As String) As Form
        Dim before As Form() = Application.OpenForms.Cast(Of Form)().ToArray()
        Field(Of MenuItem)(screen.Menu, item).PerformClick()
        Application.DoEvents()
        Return Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) Not before.Contains(f) AndAlso Not f.IsDisposed AndAlso f.Visible)
    End Function

    ''' <summary>A control or member of the screen (or its part) by name, declared on it or a base class.</summary>
    Private Shared Function Field(Of T)(owner As Object, name As String) As T
        Dim type As Type = owner.GetType()
        Const flags As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.DeclaredOnly
        Do While type IsNot Nothing
            Dim p As PropertyInfo = type.GetProperty(name, flags)
            If p IsNot Nothing AndAlso p.GetIndexParameters().Length = 0 Then Return DirectCast(p.GetValue(owner), T)
            Dim f As FieldInfo = type.GetField(name, flags)
            If f IsNot Nothing Then Return DirectCast(f.GetValue(owner), T)
            type = type.BaseType
        Loop
        Throw New ArgumentException(name)
    End Function

    ''' <summary>
    ''' A key pressed in the focused box as the message loop hands it on: first the box's command-key preprocessing
    ''' (ProcessCmdKey, up to its form), then, if that leaves it, the box itself.
    ''' </summary>
    Friend Shared Sub PressKey(box As Control, key As Keys)
        box.Focus()
        Application.DoEvents()
        Dim down As Message = Message.Create(box.Handle, &H100, New IntPtr(CInt(key And Keys.KeyCode)), IntPtr.Zero)
        If Not CBool(GetType(Control).GetMethod("ProcessCmdKey", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, New Object() {down, key})) Then
            GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, New Object() {down})
        End If
        Application.DoEvents()
    End Sub

    ''' <summary>Types the text into the box as a user does (the box counts as edited).</summary>
    Private Shared Sub TypeInto(c As Control, text As String)
        c.Focus()
        Application.DoEvents()
        c.Text = text
        Dim modified = c.GetType().GetProperty("Modified")
        If modified IsNot Nothing AndAlso modified.CanWrite Then modified.SetValue(c, True)
        Application.DoEvents()
    End Sub

    Private Shared Sub Exec(sql As String, ParamArray values() As Object)
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            Using cmd As New SqlCommand(sql, con)
                For i As Integer = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i.ToString(), values(i))
                Next
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>The first row the query reads, as date and two integers; Nothing when it reads none.</summary>
    Private Shared Function Voucher(sql As String) As Object()
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            Using r As SqlDataReader = New SqlCommand(sql, con).ExecuteReader()
                If Not r.Read() Then Return Nothing
                Return {CDate(r(0)), CInt(r(1)), CInt(r(2))}
            End Using
        End Using
    End Function

End Class
