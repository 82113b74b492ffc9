Imports System.Data.SqlClient
Imports System.IO
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI

''' <summary>
''' The accounting-data extraction jobs of 019. The menu's start gives the office its default extraction title
''' (ZaiFwMenuLogic.SetKaikeiDataChushutsuDefaultData: 残高出力用, file 抽出１, eight detail items).
''' mnuSpKaikeiDataChushutsu (frmZaiSpKaikeiDataChushutsu): the title is added to the chosen list, month April typed (its
''' box shows its voucher-count popup), F10 answered Yes, its folder dialog cancelled (the popup no longer shows), then F10 typed on the keyboard (the screen has the focus again), answered Yes,
''' and the folder dialog OK on the office's export folder (M_FwkFolderSetting ExportFolderPath, set
''' by the test to a temp folder): the file is written there with the seeded client's name and accounts.
''' mnuSpKaikeiDataHyodaiInput (frmZaiSpKaikeiDataHyodaiInput): the title's line names its kinds; SF8 on the second line copies the title above;
''' closing the screen saves it: the copy and its detail items are read back. Rows and folders are removed at the end.
''' </summary>
<Collection("Database")>
Public Class BSpKaikeiDataJobTests

    Private Const Serial As Integer = 99451

    <Fact>
    Public Sub F10WritesTheTitlesFileIntoTheChosenFolder()
        Dim folder As String = Path.Combine(Path.GetTempPath(), "bkaikei" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        ' The folder dialog of the first F10 is cancelled (a dialog of the screen's own, not the framework's): the screen keeps
        ' the focus, so F10 typed on the keyboard reaches it again and the second dialog is answered OK.
        Dim cancelled As Boolean = False
        Dim job As New BMenuJob(Function(f)
                                    If cancelled OrElse TypeOf f Is FormBase OrElse f.GetType().Name = "MessageBoxForm" Then Return False
                                    cancelled = True
                                    f.Close()
                                    Return True
                                End Function)
        Dim written As String() = Nothing
        Dim popupShown, popupAfter As Boolean
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            Try
                Exec(con, "INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoDate, KariKamokuNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku) VALUES ('0001', 1, @p0, 0, '0', @p1, 1, 4321, 5, 4321, 4321)", Serial, New Date(2026, 4, 20))
                Exec(con, "INSERT INTO M_FwkFolderSetting (FolderPath, JimushoID, FolderKey) VALUES (@p0, '0001', 'ExportFolderPath')", folder)
                job.Run("mnuSpKaikeiDataChushutsu", Sub(screen)
                                                        DirectCast(screen.Controls.Find("dgdHyodai", True).Single(), JalnorexMultiRowSheetEx).ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
                                                        DirectCast(screen.Controls.Find("btnTsuika", True).Single(), Button).PerformClick()
                                                        ' the month typed into its box, which shows its voucher-count popup while it has the focus
                                                        Dim month As Control = screen.Controls.Find("txtTsukiAppoint", True).Single()
                                                        Dim earlier = Application.OpenForms.OfType(Of JalnorexGuideForm2)().Where(Function(f) f.Visible).ToList()
                                                        BMenuJob.Type(month, "4")
                                                        popupShown = Application.OpenForms.OfType(Of JalnorexGuideForm2)().Any(Function(f) f.Visible AndAlso Not earlier.Contains(f))
                                                        BMenuJob.Press(screen, 10)
                                                        popupAfter = Application.OpenForms.OfType(Of JalnorexGuideForm2)().Any(Function(f) f.Visible AndAlso Not earlier.Contains(f))
                                                        U2AcrossScreensTests.KeyToFocused(screen, Keys.F10)
                                                    End Sub)
                Dim file As String = Path.Combine(folder, "1001", "抽出１.CSV")
                If IO.File.Exists(file) Then written = IO.File.ReadAllLines(file, Text.Encoding.GetEncoding("shift_jis"))
            Finally
                Exec(con, "DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber = @p0", Serial)
                Exec(con, "DELETE FROM M_FwkFolderSetting WHERE JimushoID = '0001' AND FolderKey = 'ExportFolderPath'")
                Directory.Delete(folder, True)
            End Try
        End Using
        Assert.Empty(job.Errors)
        Assert.True(cancelled)
        Assert.True(popupShown, "the month box showed no popup")
        Assert.False(popupAfter, "the month popup stayed visible over the screen after the dialogs")
        Assert.NotNull(written)
        Assert.Equal("""サンプル商事株式会社""", written(0))
        Assert.Contains("""現金"",111,"""",0,""P"",""B"",4321,0,4321,4321,0,0,4321,4321", written)
    End Sub

    <Fact>
    Public Sub SF8CopiesTheTitleAboveAndClosingSavesIt()
        Dim titles As New List(Of String)()
        Dim items As New Dictionary(Of Integer, Integer)()
        Dim kinds As String = Nothing
        Dim job As New BMenuJob(Function(f) False)
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            Try
                job.Run("mnuSpKaikeiDataHyodaiInput", Sub(screen)
                                                          Dim list = DirectCast(screen.Controls.Find("dgdKaikeiDataHyodai", True).Single(), JalnorexMultiRowSheetEx)
                                                          kinds = String.Join(" ", Enumerable.Range(1, 3).Select(Function(c) list(0, c, 0).Text))
                                                          list.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(1, 4, 0)
                                                          DirectCast(screen.Controls.Find("uclBaseFunction", True).Single(), JalnorexFunctionControl).PerformFunctionKey(8, True)
                                                      End Sub)
                Using cmd As New SqlCommand("SELECT SortNumber, SerialNumber, Hyodai FROM M_ZaiKaikeiDataExportShiji WHERE JimushoID = '0001' ORDER BY SortNumber", con)
                    Using reader As SqlDataReader = cmd.ExecuteReader()
                        While reader.Read()
                            titles.Add(String.Format("{0} {1} {2}", reader(0), reader(1), reader(2)))
                        End While
                    End Using
                End Using
                Using cmd As New SqlCommand("SELECT SerialNumber, COUNT(*) FROM M_ZaiKaikeiDataExportShijiShosai WHERE JimushoID = '0001' GROUP BY SerialNumber", con)
                    Using reader As SqlDataReader = cmd.ExecuteReader()
                        While reader.Read()
                            items(CInt(reader(0))) = CInt(reader(1))
                        End While
                    End Using
                End Using
            Finally
                Exec(con, "DELETE FROM M_ZaiKaikeiDataExportShijiShosai WHERE JimushoID = '0001' AND SerialNumber <> 1")
                Exec(con, "DELETE FROM M_ZaiKaikeiDataExportShiji WHERE JimushoID = '0001' AND SerialNumber <> 1")
            End Try
        End Using
        Assert.Empty(job.Errors)
        ' the default title's kinds by their names (データ区分, 決算仕訳区分, 明細合計区分)
        Assert.Equal("勘定科目 含む 明細/合計", kinds)
        Assert.Equal({"1 1 残高出力用", "2 2 残高出力用"}, titles)
        Assert.Equal(8, items(1))
        Assert.Equal(8, items(2))
    End Sub

    ''' <summary>
    ''' 13-51: Enter on the first title's 設定 opens its details (its columns, the saved items with their kinds' names); an item typed on
    ''' the first free line (name, data type 3 借方発生額, period 1, month count 1, months back 1) and 確認 hand it back, and
    ''' closing 13-51 saves it: 13-52 then writes the item's column, the account's April debits under it.
    ''' </summary>
    <Fact>
    Public Sub DetailItemSetOnTheTitleIsWrittenByTheExtraction()
        Dim folder As String = Path.Combine(Path.GetTempPath(), "bkaikei" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Dim headers As String = Nothing, shown As String = Nothing, typed As String = Nothing, written As String() = Nothing
        Dim job As New BMenuJob(Function(f) False)
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            Try
                Exec(con, "INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoDate, KariKamokuNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku) VALUES ('0001', 1, @p0, 0, '0', @p1, 1, 4321, 5, 4321, 4321)", Serial, New Date(2026, 4, 20))
                Exec(con, "INSERT INTO M_FwkFolderSetting (FolderPath, JimushoID, FolderKey) VALUES (@p0, '0001', 'ExportFolderPath')", folder)
                job.Run("mnuSpKaikeiDataHyodaiInput", Sub(screen)
                                                          Dim list = DirectCast(screen.Controls.Find("dgdKaikeiDataHyodai", True).Single(), JalnorexMultiRowSheetEx)
                                                          Dim before As Form() = Application.OpenForms.Cast(Of Form)().ToArray()
                                                          BMenuJob.Click(list, 4, 0)
                                                          U2AcrossScreensTests.KeyToFocused(screen, Keys.Enter)
                                                          Dim detail As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) Not before.Contains(f) AndAlso f.Visible)
                                                          If detail Is Nothing Then Return
                                                          Dim grid = DirectCast(detail.Controls.Find("dgdKaikeiDataShosai", True).Single(), JalnorexMultiRowSheetEx)
                                                          headers = String.Join(" ", BMenuJob.GridView(grid).Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).Select(Function(c) c.HeaderText))
                                                          shown = String.Join(" ", Enumerable.Range(0, 10).Select(Function(c) grid(0, c, 0).Text))
                                                          For Each cell As String() In {({"0", "J13借方"}), ({"2", "3"}), ({"4", "1"}), ({"6", "1"}), ({"8", "1"})}
                                                              PMsPage01JobTests.TypeInto(grid, 8, CInt(cell(0)), cell(1))
                                                          Next
                                                          typed = String.Join(" ", Enumerable.Range(0, 10).Select(Function(c) grid(8, c, 0).Text))
                                                          DirectCast(detail.Controls.Find("btnBaseAffirmation", True).Single(), Button).PerformClick()
                                                          Application.DoEvents()
                                                          screen.Close()
                                                          Application.DoEvents()
                                                          Dim output As Form = job.Open("mnuSpKaikeiDataChushutsu")
                                                          DirectCast(output.Controls.Find("dgdHyodai", True).Single(), JalnorexMultiRowSheetEx).ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
                                                          DirectCast(output.Controls.Find("btnTsuika", True).Single(), Button).PerformClick()
                                                          BMenuJob.Type(output.Controls.Find("txtTsukiAppoint", True).Single(), "4")
                                                          BMenuJob.Press(output, 10)
                                                      End Sub)
                Dim file As String = Path.Combine(folder, "1001", "抽出１.CSV")
                If IO.File.Exists(file) Then written = IO.File.ReadAllLines(file, Text.Encoding.GetEncoding("shift_jis"))
            Finally
                Exec(con, "DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber = @p0", Serial)
                Exec(con, "DELETE FROM M_FwkFolderSetting WHERE JimushoID = '0001' AND FolderKey = 'ExportFolderPath'")
                Exec(con, "DELETE FROM M_ZaiKaikeiDataExportShijiShosai WHERE JimushoID = '0001' AND SortNumber > 8")
                Directory.Delete(folder, True)
            End Try
        End Using
        Assert.True(job.Errors.Count = 0 AndAlso Not job.Messages.Any(Function(m) m.Contains("エラー")), String.Join(Environment.NewLine, job.Errors.Concat(job.Messages)))
        Assert.Equal("項目名 部門コード No. データ種別 No. 年度区分 No. 月数 No. 前月区分", headers)
        Assert.Equal("残高  1 残高 1 当期 1 当月 1 当月", shown)
        Assert.Equal("J13借方  3 借方発生額 1 当期 1 当月 1 当月", typed)
        Assert.NotNull(written)
        Assert.EndsWith(""",""J13借方""", written.Single(Function(line) line.StartsWith("""勘定科目名称""")))
        Assert.Contains("""現金"",111,"""",0,""P"",""B"",4321,0,4321,4321,0,0,4321,4321,4321", written)
    End Sub

    ''' <summary>13-51's list: F10 (確認へ) typed on the keyboard while the list has the focus puts the focus on 確認.</summary>
    <Fact>
    Public Sub F10OnTheListGoesToTheConfirmButton()
        Dim job As New BMenuJob(Function(f) False)
        Dim focused As Boolean
        job.Run("mnuSpKaikeiDataHyodaiInput", Sub(screen)
                                                  Dim view As DataGridView = BMenuJob.GridView(screen.Controls.Find("dgdKaikeiDataHyodai", True).Single())
                                                  view.Focus()
                                                  Application.DoEvents()
                                                  ' as the message loop hands the key on: first its preprocessing, then the view itself
                                                  Dim down As Message = Message.Create(view.Handle, &H100, New IntPtr(CInt(Keys.F10)), IntPtr.Zero)
                                                  If view.PreProcessControlMessage(down) <> PreProcessControlState.MessageProcessed Then GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(view, {down})
                                                  Application.DoEvents()
                                                  focused = screen.Controls.Find("btnBaseAffirmation", True).Single().Focused
                                              End Sub)
        Assert.Empty(job.Errors)
        Assert.True(focused, "F10 left the focus in the list")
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
