Imports GrapeCity.Win.ElTabelle

''' <summary>
''' The own-account mapping jobs of the fintech and shared-import menus (068 frmZaiFtSharedMappingJiKamoku, opened by
''' each job's &lt;MenuID&gt;_Click with the service and data class it hands over), behind the VerR06 licence and, for the
''' receipt ones, the receipt contract: opened as the menu opens them once the check has passed. The account cell is
''' in view under its heading 科目・補助・部門; 現金 (111) is typed into the default row, F10 checks and saves it and
''' closes the screen; the row is stored for the job's service and data class, and the job opened again shows it. The stored rows are taken away at the end.
''' </summary>
<Collection("Database")>
Public Class M1FtMappingJobTests

    <Theory>
    <InlineData("mnuFtMappingReceiptInput", "F01", "001")>
    <InlineData("mnuFtMappingReceiptInput2", "F01", "003")>
    <InlineData("mnuFtMappingReceiptInput3", "F01", "004")>
    <InlineData("mnuFtMappingReceiptInput4", "F01", "005")>
    <InlineData("mnuFtMappingReceiptInput5", "F01", "006")>
    <InlineData("mnuFtSmartStorageMapping1", "001", "001")>
    <InlineData("mnuFtSmartStorageMapping3", "001", "003")>
    <InlineData("mnuFtSmartStorageMapping4", "001", "004")>
    <InlineData("mnuFtSmartStorageMapping5", "001", "005")>
    <InlineData("mnuFtSmartSeikyuMapping1", "002", "100")>
    <InlineData("mnuFtSmartSeikyuMapping2", "002", "101")>
    <InlineData("mnuFtBillOneFileMapping", "B01", "003")>
    Public Sub TheAccountTypedIntoTheDefaultRowIsSavedAndShownAgain(menuID As String, serviceType As String, dataClass As String)
        Dim stored As List(Of String) = Nothing
        Dim shownAgain As String = Nothing
        Dim heading As String = Nothing
        Dim inView As Boolean = False
        Dim job As New BMenuJob(Function(f) False)
        Try
            job.Run(menuID,
                    Sub(screen)
                        Dim sheet As MultiRowSheet = FtScreen.Find(Of MultiRowSheet)(screen, "dgdMapping")
                        Dim view As DataGridView = sheet.Controls.OfType(Of DataGridView)().Single()
                        Dim column As Integer = sheet.Template.Cells.GetIndex("KamokuCode").X
                        heading = view.Columns(column).HeaderText
                        inView = view.GetColumnDisplayRectangle(column, True).Width = view.Columns(column).Width
                        FtScreen.TypeCell(sheet, 0, "KamokuCode", "111")
                        BMenuJob.Press(screen, 10)
                        stored = FtScreen.Rows("SELECT KamokuType, DataClass, Renban, KamokuNaibuID FROM M_ZaiSharedImportMapping WHERE JimushoID = '0001' AND NaibuID = 1 AND ServiceType = @p0", serviceType)
                        Dim again As Form = job.OpenBehindCheck(menuID)
                        shownAgain = FtScreen.Find(Of MultiRowSheet)(again, "dgdMapping")(0, "KamokuName").Text
                    End Sub,
                    behindCheck:=True)
        Finally
            FtScreen.Sql("DELETE FROM M_ZaiSharedImportMapping WHERE JimushoID = '0001' AND NaibuID = 1 AND ServiceType = @p0", serviceType)
        End Try
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
        Assert.Equal({"0|" & dataClass & "|0|1"}, stored)
        Assert.Equal("現金", shownAgain)
        Assert.Equal("科目・補助・部門", heading)
        Assert.True(inView, "the account cell is out of view")
    End Sub

    ''' <summary>The accounting-book job (F01, 006): its first two columns are headed as the screen heads them for the book.</summary>
    <Fact>
    Public Sub TheAccountingBookColumnsShowTheBookHeadings()
        Dim headings As String = Nothing
        Dim job As New BMenuJob(Function(f) False)
        job.Run("mnuFtMappingReceiptInput5",
                Sub(screen)
                    Dim view As DataGridView = BMenuJob.GridView(FtScreen.Find(Of MultiRowSheet)(screen, "dgdMapping"))
                    headings = view.Columns(0).HeaderText & "|" & view.Columns(1).HeaderText
                End Sub,
                behindCheck:=True)
        FtScreen.Sql("DELETE FROM M_ZaiSharedImportMapping WHERE JimushoID = '0001' AND NaibuID = 1 AND ServiceType = 'F01'")
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
        Assert.Equal("帳簿科目名称・条件|帳簿補助科目名称・条件", headings)
    End Sub

    ''' <summary>F5 相手科目設定 on the default row with 現金 typed opens the counter-account screen for that row.</summary>
    <Fact>
    Public Sub F5OpensTheCounterAccountScreenOfTheRow()
        Dim shown As String = Nothing
        Dim job As New BMenuJob(Function(f)
                                    If f.Name = "frmZaiFtSharedMappingAiteKamoku" Then shown = FtScreen.Find(Of Label)(f, "lblTrade").Text & FtScreen.Find(Of Label)(f, "lblTradeName").Text
                                    Return False
                                End Function)
        Try
            job.Run("mnuFtMappingReceiptInput",
                    Sub(screen)
                        FtScreen.TypeCell(FtScreen.Find(Of MultiRowSheet)(screen, "dgdMapping"), 0, "KamokuCode", "111")
                        BMenuJob.Press(screen, 5)
                    End Sub,
                    behindCheck:=True)
        Finally
            FtScreen.Sql("DELETE FROM M_ZaiSharedImportMapping WHERE JimushoID = '0001' AND NaibuID = 1 AND ServiceType = 'F01'")
        End Try
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
        Assert.Equal("取引先名称：すべての条件に該当しない場合", shown)
    End Sub

End Class
