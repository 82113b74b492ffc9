Imports System.IO
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway

''' <summary>
''' The XBRL closing-statement jobs of 006 (089 opens frmZaiKsTsudoiRenkeiXBRLOutput in mode "0" output, "1" preview, "2"
''' citation settings), behind their Ver27 option licence (opened as the menu opens them once it is granted). Output: the XBRL
''' module of the closing-statement program (stubs/XBRL) writes the client's XBRL.XML, which the screen merges into the
''' original statement file and saves as RHO0010_&lt;client ID&gt;_&lt;name&gt;.XTX in the client's 財務分析 export folder:
''' with the test's May voucher, 売掛金 shows its debit of 80,000. Citation settings: the module's mapping dialog opens
''' and closes. The voucher and the files are removed at the end.
''' </summary>
<Collection("Database")>
Public Class KKsXBRLJobTests

    Private Const SerialNumber As Integer = 99271

    <Fact>
    Public Sub OutputWritesTheClientsStatementFile()
        Dim job As New BMenuJob(Function(f) False)
        Dim file As String = Nothing
        Dim written As String = Nothing
        Try
            Db.Exec("INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoDate, KariKamokuNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku) VALUES ('0001', 1, @p0, 0, '0', @p1, 3, 80000, 5, 80000, 80000)",
                    SerialNumber, New Date(2026, 5, 20))
            job.Run("mnuKsXBRLOutput", Sub(screen) Application.DoEvents(), Sub()
                                                             Dim menu = Application.OpenForms.OfType(Of Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwMenu)().Single()
                                                             file = Path.Combine(New FwkFolderSettingLogicGW().GetFolderPath(menu.UserContext, "ExportFolderPath"), "1001", "財務分析", "RHO0010_1001_" & menu.UserContext.Komonsaki.Name & ".XTX")
                                                         End Sub, behindCheck:=True)
            written = If(IO.File.Exists(file), IO.File.ReadAllText(file), Nothing)
        Finally
            Db.Exec("DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber = @p0", SerialNumber)
            If file IsNot Nothing AndAlso IO.File.Exists(file) Then IO.File.Delete(file)
        End Try
        Assert.Empty(job.Errors)
        Assert.Contains("OK XBRL決算書データを作成しました。", job.Messages)
        Assert.NotNull(written)
        Assert.Contains("<Komonsaki ID=""1001"" Name=""サンプル商事株式会社""", written)
        Assert.Contains("<Kamoku Code=""135"" Name=""売掛金"" Kari=""80000"" Kashi=""0"" />", written)
    End Sub

    <Fact>
    Public Sub CitationSettingsOpensAndClosesTheMappingDialog()
        Dim shown As String = Nothing
        Dim job As New BMenuJob(Function(f)
                                    shown = f.Text
                                    Return False
                                End Function)
        job.Run("mnuKsXBRLInyoSettei", Sub(screen) Application.DoEvents(), behindCheck:=True)
        Assert.Empty(job.Errors)
        Assert.Equal("XBRL引用設定", shown)
        Assert.Empty(Application.OpenForms.OfType(Of Jalnorex.Ixvorio.XBRL.UI.frmZaiXBRLMapping)())
    End Sub

    ''' <summary>
    ''' Preview ("1") first asks for Excel's COM class by its ProgID, which Mono can't activate ("Unmanaged activation"): the
    ''' screen says its preview failed.
    ''' </summary>
    <Fact>
    Public Sub PreviewSaysItFailedWithoutExcel()
        Dim job As New BMenuJob(Function(f) False)
        job.Run("mnuKsXBRLPreview", Sub(screen) Application.DoEvents(), behindCheck:=True)
        Assert.Empty(job.Errors)
        Assert.Contains(job.Messages, Function(m) m.StartsWith("OK XBRL決算書プレビュー処理に失敗しました。") AndAlso m.Contains("Unmanaged activation"))
    End Sub

End Class
