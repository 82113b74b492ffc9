Imports System.IO
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Zai.Ft.UI

''' <summary>
''' The receipt import (mnuFtReceiptDataImport, 068 frmZaiFtReceiptDataImport), behind the fintech receipt contract:
''' opened as the menu opens it once its check has passed, while the seeded online account holds a receipt contract
''' for the test (the screen asks the service again in its Load). An image made for the test lies in the client's
''' library folder (the office's export folder, set for the test, and the client's stored choice of that folder); the
''' thumbnail screen starts its analysis by the service stand-in, which reads the image's text; the screen converts the
''' result through the receipt mappings saved for the test and lists it. The mappings, vouchers and settings are taken
''' away at the end.
''' </summary>
<Collection("Database")>
Public Class M1FtReceiptDataImportJobTests

    ''' <summary>A receipt of コンビニABC is listed with 支払手数料 against 現金 (the own and counter default rules), and F10 saves it net of its 10% tax (the client's tax line is left out of the vouchers).</summary>
    <Fact>
    Public Sub AReceiptIsAnalysedListedAndSaved()
        Dim listed As String = Nothing, images As String = Nothing
        Dim lastSerial As Integer = CInt(FtScreen.Sql("SELECT COALESCE(MAX(SerialNumber), 0) FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1"))
        Dim saved As List(Of String) = Nothing
        Dim job As BMenuJob = Import("コンビニABC" & vbLf & "2026/04/15" & vbLf & "合計 ¥1,100", Nothing,
            Sub(screen, grid)
                listed = String.Join(" ", {"DenpyoMonth", "DenpyoDay", "KariKamokuName", "KashiKamokuName", "Kingaku", "Tekiyo"}.Select(Function(k) grid(0, k).Text))
                Dim list As MultiRowSheet = FtScreen.Find(Of MultiRowSheet)(screen, "dgdDataList")
                images = String.Join(" ", {"TradeDateWareki", "DataTypeName", "TradeName", "AmauntOrCount"}.Select(Function(k) list(0, k).Text))
                ' the list shows before the analysis thread ends, and F10 meanwhile only says 処理中です: pressed once the bar shows its end
                Wait(Function() FtScreen.Find(Of Jalnorex.Ixvorio.Framework.UI.JalnorexFunctionControl)(screen, "uclBaseFunction").SF11KeyText, Function(t) t = "一時保存終了")
                BMenuJob.Press(screen, 10)
                saved = FtScreen.Rows("SELECT DenpyoDate, KariKamokuNaibuID, KashiKamokuNaibuID, Kingaku FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber > @p0 ORDER BY SerialNumber", lastSerial)
            End Sub,
            Sub()
                FtScreen.Sql("DELETE FROM M_ZaiShiwakeDenpyoExtension WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber > @p0", lastSerial)
                FtScreen.Sql("DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber > @p0", lastSerial)
            End Sub)
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
        Assert.Equal("R08.04.15 ﾚｼｰﾄ･領収書 コンビニABC 1100", images)
        Assert.Equal("4 15 支払手数料 現金 1,100 コンビニABC", listed)
        Assert.Equal({"04/15/2026 00:00:00|7|1|1000"}, saved)
    End Sub

    ''' <summary>
    ''' A passbook line has no deposit account (no passbook rule): entering the list shows the deposit dialog
    ''' (uclShiwakeInput.FastYokin), and 普通預金 chosen there goes on the line's deposit side.
    ''' </summary>
    <Fact>
    Public Sub FastYokinPutsTheChosenDepositAccountOnThePassbookLine()
        Dim listed As String = Nothing
        Dim job As BMenuJob = Import("通帳 テスト銀行" & vbLf & "2026/04/20,振込 カ）トリヒキ,,30000", 
            Function(f)
                If f.Name <> "frmZaiFtDepositInput" Then Return False
                f.Controls.Find("uclKamokuCode", True).Single().Controls.Find("txtKamokuCode", True).Last().Text = "131"
                FtScreen.Find(Of Button)(f, "btnOK").PerformClick()
                Return True
            End Function,
            Sub(screen, grid)
                grid.Focus()
                FtScreen.Press(grid, Keys.Enter)
                listed = String.Join(" ", {"DenpyoMonth", "DenpyoDay", "KariKamokuName", "Kingaku"}.Select(Function(k) grid(0, k).Text))
            End Sub, Nothing)
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
        Assert.Equal("4 20 普通預金 30,000", listed)
    End Sub

    ''' <summary>
    ''' Runs the import of an image holding the text: the thumbnail screen checks it and starts the analysis, the work
    ''' gets the screen and its list once analysed; the answer takes other dialogs first. Cleanup runs before the
    ''' settings are put back.
    ''' </summary>
    Private Shared Function Import(text As String, answer As Func(Of Form, Boolean), work As Action(Of Form, MultiRowSheet), cleanup As Action) As BMenuJob
        Dim folder As String = Path.Combine(Path.GetTempPath(), "m1receipt" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(folder, "1001"))
        Using bmp As New Drawing.Bitmap(120, 160), ms As New MemoryStream()
            bmp.Save(ms, Drawing.Imaging.ImageFormat.Jpeg)
            ' the text as the JPEG's comment segment, right after its start marker
            Dim comment As Byte() = System.Text.Encoding.UTF8.GetBytes(text)
            Dim image As New List(Of Byte) From {&HFF, &HD8, &HFF, &HFE, CByte((comment.Length + 2) >> 8), CByte((comment.Length + 2) And &HFF)}
            image.AddRange(comment)
            image.AddRange(ms.ToArray().Skip(2))
            File.WriteAllBytes(Path.Combine(folder, "1001", "image1.jpg"), image.ToArray())
        End Using
        Dim thumbnails As Integer = 0
        Dim job As New BMenuJob(Function(f)
                                    If answer IsNot Nothing AndAlso answer(f) Then Return True
                                    ' the thumbnail screen: its image checked once loaded and the analysis started; shown again once
                                    ' the list is saved, it is closed, and the import with it
                                    If f.Name <> "frmZaiFtReceiptDataImportThumbnail" Then Return False
                                    thumbnails += 1
                                    If thumbnails > 1 Then Return False
                                    For Each thumb In Wait(Function() FtScreen.All(f).OfType(Of ZaiFtFintechThumbnailControl)().ToList(), Function(t) t.Count > 0 AndAlso t.All(Function(x) x.ImageHash IsNot Nothing))
                                        thumb.Checked = True
                                    Next
                                    BMenuJob.Press(f, 10)
                                    Return True
                                End Function)
        FtScreen.Sql("INSERT INTO M_FwkFolderSetting (FolderPath, JimushoID, FolderKey) VALUES (@p0, '0001', 'ExportFolderPath')", folder)
        FtScreen.Sql("UPDATE M_ZaiFintechInfo SET ImageStorageType = '1' WHERE JimushoID = '0001' AND NaibuID = 1")
        ' the own and counter default rules of the receipt mappings (mnuFtMappingReceiptInput and its counter screen): 現金, 支払手数料
        For Each rule In {New With {.Type = "0", .Kamoku = 1}, New With {.Type = "1", .Kamoku = 7}}
            FtScreen.Sql("INSERT INTO M_ZaiSharedImportMapping (JimushoID, NaibuID, ServiceType, KamokuType, DataClass, Payment, Renban, AiteRenban, PreferenceOrder, IsAutoRegist, IsPointPay, ContentsConditions, KingakuConditions, KamokuNaibuID, TekiyoConditions) " &
                         "VALUES ('0001', 1, 'F01', @p0, '001', '1', 0, 0, 0, 0, 0, '0', 0, @p1, '0')", rule.Type, rule.Kamoku)
        Next
        ' the screen's work folder (its copies of the images, in the user's application data) in the test's own folder:
        ' test runs side by side share the user's, where another run's image1.jpg took the place of this one's
        Dim configHome As String = Environment.GetEnvironmentVariable("XDG_CONFIG_HOME")
        FintechStandIn.WithContract(True, False, False,
            Sub()
                Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", folder)
                Try
                    job.Run("mnuFtReceiptDataImport",
                            Sub(opened)
                                ' the screen opens behind the analysis' progress dialog, and is closed here with its lock
                                Dim screen As frmZaiFtReceiptDataImport = Application.OpenForms.OfType(Of frmZaiFtReceiptDataImport)().Single()
                                Try
                                    work(screen, Wait(Function() FtScreen.Find(Of MultiRowSheet)(screen, "dgdShiwakeDenpyo"), Function(g) g.MaxMRows > 0))
                                Finally
                                    If Not screen.IsDisposed Then screen.Close()
                                    Application.DoEvents()
                                    If Not screen.IsDisposed Then screen.ReleaseExclusion() : screen.Dispose()
                                End Try
                            End Sub,
                            behindCheck:=True)
                Finally
                    If cleanup IsNot Nothing Then cleanup()
                    FtScreen.Sql("DELETE FROM M_ZaiSharedImportMapping WHERE JimushoID = '0001' AND NaibuID = 1 AND ServiceType = 'F01'")
                    FtScreen.Sql("UPDATE M_ZaiFintechInfo SET ImageStorageType = '0' WHERE JimushoID = '0001' AND NaibuID = 1")
                    FtScreen.Sql("DELETE FROM M_FwkFolderSetting WHERE JimushoID = '0001' AND FolderKey = 'ExportFolderPath'")
                    Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", configHome)
                    Directory.Delete(folder, True)
                End Try
            End Sub)
        Return job
    End Function

    ''' <summary>The value once it meets the condition (the screen's threads at work meanwhile), or as it is after 20 seconds.</summary>
    Private Shared Function Wait(Of T)(value As Func(Of T), done As Func(Of T, Boolean)) As T
        Dim until As Date = Date.Now.AddSeconds(20)
        Dim v As T = value()
        While Not done(v) AndAlso Date.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(50)
            v = value()
        End While
        Return v
    End Function

End Class
