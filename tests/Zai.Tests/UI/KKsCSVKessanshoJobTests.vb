Imports System.IO
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI

''' <summary>
''' The CSV closing-statement jobs of 006 (089 opens frmZaiKsCSVKessanshoCommon in mode "0" output, "1" preview; the
''' mapping screen frmZaiKsCSVKessanshoMappingInput by its FormID), behind their VerR04 option licence (opened as the menu
''' opens them once it is granted). The client's closing statements stand as their conditions dialog leaves them (year-end,
''' 12 months) with the test's May voucher (売掛金 80,000 to 売上高); the balance sheet then doesn't balance (its net assets
''' hold no profit line), which the user goes on past. Output writes HOT010_3.0_&lt;name&gt;_&lt;era year&gt;年度.csv in the
''' client's 財務分析 export folder, each line with its e-Tax account (the seeded standard mapping); preview shows that
''' file; the mapping screen keeps the e-Tax account the user types for a line. The voucher, the statement's state, the
''' mapping and the file are put back at the end.
''' </summary>
<Collection("Database")>
Public Class KKsCSVKessanshoJobTests

    Private Const SerialNumber As Integer = 99273

    <Fact>
    Public Sub OutputWritesTheClientsStatement()
        Dim written As String = Nothing
        Dim job As BMenuJob = Output(Sub(j, file) written = If(IO.File.Exists(file), IO.File.ReadAllText(file, Text.Encoding.GetEncoding("shift_jis")), Nothing))
        Assert.Empty(job.Errors)
        Assert.Contains("OK CSV形式決算書データを作成しました。", job.Messages)
        Assert.NotNull(written)
        Assert.Contains("B,サンプル商事株式会社,,," & vbCrLf & "C1,2026-04-01,,," & vbCrLf & "C2,2027-03-31,,,", written)
        Assert.Contains("売掛金,80000,1,3,10A01030", written)
        Assert.Contains("売上高,80000,1,2,10D01010", written)
    End Sub

    <Fact>
    Public Sub PreviewShowsTheWrittenStatement()
        Dim shown As String() = Nothing
        Dim job As BMenuJob = Output(Sub(j, file) shown = Printed.Reports("ZaiKsCSVKessanshoOutputEdit", Sub() j.OpenBehindCheck("mnuKsCSVKessanshoPreview")))
        Assert.Empty(job.Errors)
        Assert.Equal(1, shown.Length)
        Assert.Contains("KamokuName02:   売掛金", shown(0))
        Assert.Contains("80,000", shown(0))
    End Sub

    ''' <summary>
    ''' The screen offers e-Tax industries for the account systems 0, 2 and 4 (its Load picks 10, 28, 11); the client takes
    ''' system 0 (10 一般商工業) for the run. The user types input number 2 (受取手形) on the line 売掛金 and closes (F12),
    ''' which saves; opened again, the line shows 受取手形.
    ''' </summary>
    <Fact>
    Public Sub MappingIsSavedAndShownAgain()
        Dim shown As String = Nothing
        Dim first As New BMenuJob(Function(f) False)
        Dim again As New BMenuJob(Function(f) False)
        Prepared(Sub()
                     Dim taikei As Object = Db.Scalar("SELECT KamokuTaikeiID FROM M_ZaiBasicInfo WHERE JimushoID = '0001' AND NaibuID = 1")
                     Try
                         Db.Exec("UPDATE M_ZaiBasicInfo SET KamokuTaikeiID = 0 WHERE JimushoID = '0001' AND NaibuID = 1")
                         first.Run("mnuKsCSVKessanshoMappingInput", Sub(screen)
                                                                       Dim sheet = DirectCast(screen.Controls.Find("shtTaishaku", True).Single(), JalnorexSheetEx)
                                                                       Dim row As Integer = Enumerable.Range(0, sheet.MaxRows).First(Function(r) sheet(1, r).Text = "売掛金")
                                                                       sheet.ActivePosition = New GrapeCity.Win.ElTabelle.Position(5, row)
                                                                       sheet.EditState = True
                                                                       sheet.Controls.OfType(Of DataGridView)().Single().EditingControl.Text = "2"
                                                                       sheet.EditState = False
                                                                       Application.DoEvents()
                                                                       BMenuJob.Press(screen, 12)
                                                                   End Sub, behindCheck:=True)
                         again.Run("mnuKsCSVKessanshoMappingInput", Sub(screen)
                                                                       Dim sheet = DirectCast(screen.Controls.Find("shtTaishaku", True).Single(), JalnorexSheetEx)
                                                                       Dim row As Integer = Enumerable.Range(0, sheet.MaxRows).First(Function(r) sheet(1, r).Text = "売掛金")
                                                                       shown = sheet(3, row).Text & " " & sheet(4, row).Text & " " & sheet(5, row).Text
                                                                   End Sub, behindCheck:=True)
                     Finally
                         Db.Exec("UPDATE M_ZaiBasicInfo SET KamokuTaikeiID = @p0 WHERE JimushoID = '0001' AND NaibuID = 1", taikei)
                     End Try
                 End Sub)
        Assert.Empty(first.Errors)
        Assert.Empty(again.Errors)
        Assert.Equal("受取手形 10 002", shown)
    End Sub

    ''' <summary>
    ''' The mapping screen's F9 (ﾌﾟﾚﾋﾞｭｰ) previews the mapping (as the client takes system 0 for the run): each statement's
    ''' lines with the e-Tax account each is mapped to (売掛金 to the seeded standard mapping's 10A01030).
    ''' </summary>
    <Fact>
    Public Sub MappingPreviewListsTheLinesWithTheirETaxAccounts()
        Dim shown As String() = Nothing
        Dim job As New BMenuJob(Function(f) False)
        Prepared(Sub()
                     Dim taikei As Object = Db.Scalar("SELECT KamokuTaikeiID FROM M_ZaiBasicInfo WHERE JimushoID = '0001' AND NaibuID = 1")
                     Try
                         Db.Exec("UPDATE M_ZaiBasicInfo SET KamokuTaikeiID = 0 WHERE JimushoID = '0001' AND NaibuID = 1")
                         shown = Printed.Reports("ZaiKsCSVKessanshoMappingOutputEdit", Sub() job.Run("mnuKsCSVKessanshoMappingInput", Sub(screen) BMenuJob.Press(screen, 9), behindCheck:=True))
                     Finally
                         Db.Exec("UPDATE M_ZaiBasicInfo SET KamokuTaikeiID = @p0 WHERE JimushoID = '0001' AND NaibuID = 1", taikei)
                     End Try
                 End Sub)
        Assert.Empty(job.Errors)
        Dim text As String = Assert.Single(shown)
        Assert.Contains("Label lblTitle: CSV形式決算書引用設定", text)
        Assert.Matches("HyoKbn: 貸借対照表\s+\[[^\]]*\] TextBox KamokuCode: 135\s+\[[^\]]*\] TextBox KamokuName: 売掛金\s+\[[^\]]*\] TextBox InputCode: 10 003\s+\[[^\]]*\] TextBox eTaxKamokuName: 売掛金\s+\[[^\]]*\] TextBox eTaxCode: 10A01030", text)
    End Sub

    ''' <summary>Writes the statement (mnuKsCSVKessanshoOutput), then hands the job and the file's path to the work.</summary>
    Private Shared Function Output(ByVal work As Action(Of BMenuJob, String)) As BMenuJob
        Dim job As New BMenuJob(Function(f) False)
        Dim file As String = Nothing
        Try
            Prepared(Sub() job.Run("mnuKsCSVKessanshoOutput", Sub(screen) work(job, file), Sub()
                                                                                              Dim menu = Application.OpenForms.OfType(Of frmZaiFwMenu)().Single()
                                                                                              file = Path.Combine(New ServiceGateway.FwkFolderSettingLogicGW().GetFolderPath(menu.UserContext, "ExportFolderPath"),
                                                                                                                  "1001", "財務分析", "HOT010_3.0_" & menu.UserContext.Komonsaki.Name & "_令和8年度.csv")
                                                                                          End Sub, behindCheck:=True))
        Finally
            If file IsNot Nothing AndAlso IO.File.Exists(file) Then IO.File.Delete(file)
        End Try
        Return job
    End Function

    ''' <summary>Runs the work on the closing statements as they stand after the conditions dialog, with the test's voucher.</summary>
    Private Shared Sub Prepared(ByVal work As Action)
        Try
            Db.Exec("INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoDate, KariKamokuNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku) VALUES ('0001', 1, @p0, 0, '0', @p1, 3, 80000, 5, 80000, 80000)",
                    SerialNumber, New Date(2026, 5, 20))
            Db.Exec("UPDATE M_ZaiKessansho SET KessanKbn = 0, FromOutputTsukisu = 12 WHERE JimushoID = '0001' AND NaibuID = 1")
            work()
        Finally
            Db.Exec("UPDATE M_ZaiKessansho SET KessanKbn = NULL, FromOutputTsukisu = NULL WHERE JimushoID = '0001' AND NaibuID = 1")
            Db.Exec("DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber = @p0", SerialNumber)
            Db.Exec("DELETE FROM M_ZaiEtaxKanjoKamokuMapping WHERE JimushoID = '0001' AND NaibuID = 1")
        End Try
    End Sub

End Class
