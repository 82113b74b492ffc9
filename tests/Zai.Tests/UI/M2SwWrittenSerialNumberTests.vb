Imports GrapeCity.Win.ElTabelle

''' <summary>
''' 02-31 after it writes the vouchers typed in it (a month of the month list clicked): the list's vouchers keep the serial
''' numbers the journal holds, so the screens that find a voucher of the list by its number (the day book, the cash
''' book's delete) find that one. Vouchers a test writes are the client's April vouchers of the test's own numbers and
''' are removed at the end.
''' </summary>
<Collection("Database")>
Public Class M2SwWrittenSerialNumberTests

    ''' <summary>
    ''' April chosen, three vouchers typed and confirmed (F10): No. 81, 4/10 普通預金 131 to 売上高 511 110,000; No. 82, 4/12
    ''' 仕入高 611 to 現金 111 22,000; No. 83, 4/15 支払手数料 741 to 現金 111 20,000; April clicked (they are written) and
    ''' clicked again; 表示 > 日記帳訂正画面 confirmed for April opens with the three.
    ''' </summary>
    <Fact>
    Public Sub TheDayBookOpensWithTheVouchersJustWritten()
        Dim amounts As String() = Nothing
        Dim job As New BMenuJob(Function(f) False)
        Try
            ClientSettings.Run(M2SwJournalScreensTests.JournalStyle, Sub() job.Run("mnuSwShiwakeInput", Sub(journal)
                Dim april As Control = J02SwJobTests.ChooseApril(journal)
                For Each v In {({"81", "10", "131", "511", "110000"}), ({"82", "12", "611", "111", "22000"}), ({"83", "15", "741", "111", "20000"})}
                    For Each typed In {({"txtDenpyoNumber", v(0)}), ({"txtDenpyoDateMonth", "4"}), ({"txtDenpyoDateDay", v(1)}), ({"uclKariKamokuCode", v(2)}), ({"uclKashiKamokuCode", v(3)}), ({"txtKingaku", v(4)})}
                        J02SwJobTests.TypeInto(FtScreen.Find(Of Control)(journal, typed(0)), typed(1))
                    Next
                    FtScreen.Find(Of Control)(journal, "uclTekiyo").Focus()
                    Application.DoEvents()
                    BMenuJob.Press(journal, 10)
                Next
                J02SwJobTests.ClickMonth(april)
                J02SwJobTests.ClickMonth(april)
                Dim shiji As Form = M2SwJournalScreensTests.PressMenu(journal, "mnuSwNikkichoInputItem")
                FtScreen.Find(Of Button)(shiji, "btnBaseAffirmation").PerformClick()
                Application.DoEvents()
                Dim list As Form = Application.OpenForms.OfType(Of Jalnorex.Ixvorio.Zai.Sw.UI.frmZaiSwNikkichoInput)().SingleOrDefault()
                If list Is Nothing Then Return
                Dim sheet = FtScreen.Find(Of MultiRowSheet)(list, "dgdNikkiChoList")
                amounts = Enumerable.Range(0, sheet.MaxMRows).Select(Function(m) sheet(m, 10, 0).Text).Where(Function(t) t <> "").ToArray()
                list.Close()
                Application.DoEvents()
                shiji.Close()
                Application.DoEvents()
            End Sub))
        Finally
            FtScreen.Sql("DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND DenpyoNumber IN (81, 82, 83)")
        End Try
        Assert.True(job.Errors.Count = 0 AndAlso job.Messages.Count = 0, String.Join(Environment.NewLine, job.Errors.Concat(job.Messages)))
        Assert.Equal({"110,000", "22,000", "20,000"}, amounts)
    End Sub

    ''' <summary>
    ''' 入力形式選択 > 帳簿入力, April and book 111 現金: No. 84, 4/5 入金 5,000 from 売上高 511 and No. 85, 4/6 出金 3,000 to 支払手数料
    ''' 741 confirmed; the 4/6 entry (前の伝票) corrected to 3,500 and confirmed, April clicked (written) and clicked again;
    ''' the 4/5 entry (前の伝票 twice) deleted (F5, Yes) and the book closed: the journal holds the 4/5 voucher deleted and
    ''' the 4/6 one as corrected.
    ''' </summary>
    <Fact>
    Public Sub TheCashBookDeletesTheEntryChosenAfterAWrite()
        Dim deleting As String = Nothing
        Dim job As New BMenuJob(Function(f) False)
        Try
            ClientSettings.Run(M2SwJournalScreensTests.JournalStyle, Sub() job.Run("mnuSwShiwakeInput", Sub(journal)
                Dim book As Form = M2SwJournalScreensTests.PressMenu(journal, "mnuSwSuitochoInputItem")
                Dim april As Control = J02SwJobTests.ChooseApril(book)
                J02SwJobTests.TypeInto(FtScreen.Find(Of Control)(book, "uclKamokuCode"), "111")
                FtScreen.Find(Of Control)(book, "GetsujiSelector1").Focus()
                Application.DoEvents()
                For Each v In {({"84", "5", "511", "txtNyukingaku", "5000"}), ({"85", "6", "741", "txtShukkingaku", "3000"})}
                    For Each typed In {({"txtDenpyoNumber", v(0)}), ({"txtDenpyoDateMonth", "4"}), ({"txtDenpyoDateDay", v(1)}), ({"uclAitekataKamokuCode", v(2)}), ({v(3), v(4)})}
                        J02SwJobTests.TypeInto(FtScreen.Find(Of Control)(book, typed(0)), typed(1))
                    Next
                    Confirm(book)
                Next
                BMenuJob.Press(book, 8)
                J02SwJobTests.TypeInto(FtScreen.Find(Of Control)(book, "txtShukkingaku"), "3500")
                Confirm(book)
                J02SwJobTests.ClickMonth(april)
                J02SwJobTests.ClickMonth(april)
                BMenuJob.Press(book, 8)
                BMenuJob.Press(book, 8)
                deleting = FtScreen.Find(Of Control)(book, "txtDenpyoDateDay").Text
                BMenuJob.Press(book, 5)
                book.Close()
                Application.DoEvents()
            End Sub))
            Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors.Concat(job.Messages)))
            Assert.Equal("5", deleting)
            Assert.Equal({"5|True|5000", "6|False|3500"}, FtScreen.Rows("SELECT DAY(DenpyoDate), DeleteKbn, Kingaku FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND DenpyoNumber IN (84, 85) ORDER BY DenpyoDate"))
        Finally
            FtScreen.Sql("DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND DenpyoNumber IN (84, 85)")
        End Try
    End Sub

    ''' <summary>Leaves the entry's last field (the 摘要) and presses 確認.</summary>
    Private Shared Sub Confirm(screen As Form)
        FtScreen.Find(Of Control)(screen, "uclTekiyo").Focus()
        Application.DoEvents()
        FtScreen.Find(Of Button)(screen, "btnBaseAffirmation").PerformClick()
        Application.DoEvents()
    End Sub

End Class
