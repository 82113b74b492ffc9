Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess

''' <summary>
''' Common-cost allocation by the bases of 05-35 other than 配賦率指定: a common-cost department (981) that allocates
''' 支払手数料 to two departments (982, 983) as 05-31/05-32 store them, by the basis 05-35 stores for it (M_ZaiHaifuKijun).
''' The departments, their rows and vouchers are the tests' own and removed at the end.
''' </summary>
<Collection("Database")>
Public Class BBmHaifuKijunJobTests

    Private Shared ReadOnly Departments As Integer() = {99681, 99682, 99683}

    Private Shared Sub SetUp(basis As String)
        For i As Integer = 0 To 2
            Db.Exec("INSERT INTO M_CmmZaiKomonsakiBumonInfo (JimushoID, NaibuID, BumonNaibuID, BumonCode, BumonName, Furigana, KyotsuhiBumon, BumonLevel, JigyoKbn, HaifuGakuKbn, SortNumber) VALUES ('0001', 1, @p0, @p1, @p2, '', @p3, '0', '0', '0', @p4)",
                    Departments(i), CStr(981 + i), If(i = 0, "共通部門", "部門" & (981 + i)), If(i = 0, "1", "0"), i + 1)
            If i > 0 Then Db.Exec("INSERT INTO M_ZaiBumonHaifuShukei (JimushoID, NaibuID, BumonNaibuID, HaihusakiBumonNaibuID, BumonCode, KyotsuhiBumon) VALUES ('0001', 1, @p0, @p1, '981', '1')", Departments(0), Departments(i))
        Next
        Db.Exec("INSERT INTO M_ZaiHaifuKijun (JimushoID, NaibuID, BumonNaibuID, KamokuNaibuID, HaifuKijunCode) VALUES ('0001', 1, @p0, 7, @p1)", Departments(0), basis)
    End Sub

    Private Shared Sub TearDown()
        For Each table As String In {"M_ZaiShiwakeDenpyo", "T_ZaiShiwakeDenpyoTemp"}
            Db.Exec("DELETE FROM " & table & " WHERE JimushoID = '0001' AND NaibuID = 1 AND (KariBumonNaibuID IN (@p0, @p1, @p2) OR KashiBumonNaibuID IN (@p0, @p1, @p2))", Departments(0), Departments(1), Departments(2))
        Next
        For Each table As String In {"M_ZaiBumonKamokuZandaka", "M_ZaiBumonNinzuMenseki", "M_CmmZaiKomonsakiBumonInfo"}
            Db.Exec("DELETE FROM " & table & " WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID IN (@p0, @p1, @p2)", Departments(0), Departments(1), Departments(2))
        Next
        Db.Exec("DELETE FROM M_ZaiBumonHaifuHassei WHERE JimushoID = '0001' AND NaibuID = 1 AND KyotsuhiBumonNaibuID = @p0", Departments(0))
        For Each table As String In {"M_ZaiHaifuKijun", "M_ZaiBumonHaifuShukei"}
            Db.Exec("DELETE FROM " & table & " WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID = @p0", Departments(0))
        Next
    End Sub

    ''' <summary>
    ''' 05-54 配賦額計算書 with 支払手数料 allocated by 2 (人数比率): April head counts 3 (982) and 1 (983) as 05-34 stores
    ''' them (営業人数, SetteiKbn 1), and an April voucher of 10,000 on 981 typed on 02-31 and saved as the screen closes. April,
    ''' PDF, F9 prints 981's 10,000 and its allocation by the head counts: 7,500 to 982 and 2,500 to 983 (75 % and 25 %).
    ''' </summary>
    <Fact>
    Public Sub AllocationStatementAllocatesByHeadCounts()
        Dim job As New BMenuJob(Function(f) False)
        Dim reports As String() = Nothing
        ClientSettings.Run({New Object() {"M_ZaiBasicInfo", "BumonKanriShiyoKbn", True}},
            Sub()
                Try
                    SetUp("2")
                    Db.Exec("INSERT INTO M_ZaiBumonNinzuMenseki (JimushoID, NaibuID, BumonNaibuID, SetteiKbn, Tsuki1) VALUES ('0001', 1, @p0, '1', 3)", Departments(1))
                    Db.Exec("INSERT INTO M_ZaiBumonNinzuMenseki (JimushoID, NaibuID, BumonNaibuID, SetteiKbn, Tsuki1) VALUES ('0001', 1, @p0, '1', 1)", Departments(2))
                    ' 02-31 on April: No. 98, 4/12, 支払手数料 on department 981 to 現金, 10,000; 確認 (F10), then 終了 (F12) saves it.
                    job.Run("mnuSwShiwakeInput", Sub(screen)
                                                     J02SwJobTests.ChooseApril(screen)
                                                     J02SwJobTests.Keyboard(screen, "98~4~12~741~981~111~10000~")
                                                     BMenuJob.Press(screen, 10)
                                                     BMenuJob.Press(screen, 12)
                                                 End Sub)
                    reports = Printed.Reports("ZaiBmHaifugakuOutputEditControl", Sub() job.Run("mnuBmHaifugakuOutput", Sub(screen)
                                                        DirectCast(screen.Controls.Find("uclFromOutputMonth", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 4
                                                        DirectCast(screen.Controls.Find("uclToOutputMonth", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 4
                                                        DirectCast(screen.Controls.Find("optPdf", True).Single(), RadioButton).Checked = True
                                                        BMenuJob.Press(screen, 9)
                                                    End Sub))
                Finally
                    TearDown()
                End Try
            End Sub)
        Assert.Empty(job.Errors)
        Assert.True(reports.Length = 1, String.Join(" | ", job.Messages))
        For Each shown As String In {"lblKingaku1: 共通部門", "lblKingaku2: 部門982", "lblKingaku3: 部門983", "KamokuName: 支払手数料", "Kingaku1: 10,000", "Kingaku2: 7,500", "Haifuritsu2: 75.00", "Kingaku3: 2,500", "Haifuritsu3: 25.00"}
            Assert.Contains(shown, reports(0))
        Next
    End Sub

    ''' <summary>
    ''' The allocation as 05-54 reads it (UF_ZaiFw2GetBumonHaifuCalc through ZaiFw2BumonKamokuZandakaDac), April: 10,000 on 981
    ''' and sales (売上高) of 30,000 on 982 and 10,000 on 983. By 5 (売上高比率) 982 gets 7,500 and 983 2,500; by 8 (販管費比率),
    ''' where neither has any selling and administrative expense, nothing is allocated.
    ''' </summary>
    <Fact>
    Public Sub SalesShareAllocatesAndAllZeroBasisAllocatesNothing()
        Dim allocated As New List(Of String)
        Try
            SetUp("5")
            ' one voucher per department (its serial number the department's), both sides on it: 支払手数料 to 現金, 現金 to 売上高
            For Each v In {(Departments(0), 7, 1, 10000), (Departments(1), 1, 5, 30000), (Departments(2), 1, 5, 10000)}
                Db.Exec("INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoDate, KariKamokuNaibuID, KariBumonNaibuID, KariKingaku, KashiKamokuNaibuID, KashiBumonNaibuID, KashiKingaku, Kingaku) VALUES ('0001', 1, @p0, 0, '0', @p1, @p2, @p0, @p4, @p3, @p0, @p4, @p4)",
                        v.Item1, New Date(2026, 4, 12), v.Item2, v.Item3, v.Item4)
            Next
            For Each basis As String In {"5", "8"}
                Db.Exec("UPDATE M_ZaiHaifuKijun SET HaifuKijunCode = @p1 WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID = @p0", Departments(0), basis)
                Dim rows = DirectCast(New ZaiFw2BumonKamokuZandakaDac().SelectInfoFw2BumonHaifuCalc(FtScreen.Context(), 1, "False"), CZaiBumonKyotsuhiHaifuData).C_ZaiBumonKyotsuhiHaifu.Select("KyotsuhiBumonNaibuID = " & Departments(0) & " AND BumonNaibuID <> " & Departments(0), "BumonCode")
                allocated.Add(String.Join("/", rows.Select(Function(r) CDec(r("HaifuHasseiGaku1KessanNashi")).ToString("0"))))
            Next
        Finally
            TearDown()
        End Try
        Assert.Equal({"7500/2500", "0/0"}, allocated.ToArray())
    End Sub

End Class
