Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.UI

''' <summary>
''' The department budget job of 060 (05-36 mnuBmYosanInput, frmZaiBmYosanInput) from its menu button, with the client's
''' department management on: after a department code is typed, 実績引用 (F7) opens its dialog with the 基準値 choices,
''' whose 設定 quotes the department's accounts; back on the screen an annual budget typed on the first account's row
''' is spread over the months and stored for that department, account and the current period (M_ZaiBumonYosan, KiKbn 1)
''' by 確認; accounts left blank get no row. The
''' department is this test's own (the sales account 511 is a department account in the seed); its
''' rows are deleted at the end.
''' </summary>
<Collection("Database")>
Public Class M4BmYosanInputJobTests

    Private Const BumonNaibuID As Integer = 9402

    <Fact>
    Public Sub CloseStoresTheTypedBudgetOfTheDepartment()
        Dim typedCode As String = Nothing
        Dim stored As New List(Of String)()
        Dim bases As String = Nothing, quoted As Integer = -1
        ' 実績引用's dialog: its 基準値 list, and the accounts 設定 quotes (its question answered Yes); then closed.
        Dim job As New BMenuJob(Function(f)
                                    If f.Name <> "frmZaiBmYosanInyo" Then Return False
                                    Dim kijun = DirectCast(f.Controls.Find("cboKijyunchi", True).Single(), ComboBox)
                                    bases = kijun.Items.Count & " " & kijun.Text
                                    DirectCast(f.Controls.Find("btnSettei", True).Single(), Button).PerformClick()
                                    Application.DoEvents()
                                    quoted = DirectCast(f.Controls.Find("shtBumonYosan", True).Single(), JalnorexSheetEx).MaxRows
                                    Return False
                                End Function)
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            Try
                Exec(con, "INSERT INTO M_CmmZaiKomonsakiBumonInfo (JimushoID, NaibuID, BumonNaibuID, BumonCode, BumonName, BumonLevel, SortNumber, KyotsuhiBumon) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7)",
                     "0001", 1, BumonNaibuID, "M4Y", "M4予算部門", "0", BumonNaibuID, "0")
                Dim departments As Object()() = New Object()() {New Object() {"M_ZaiBasicInfo", "BumonKanriShiyoKbn", True}}
                Dim bumonKanri As Object() = ClientSettings.Switch(departments)
                Try
                    job.Run("mnuBmYosanInput", Sub(screen)
                                                   Dim bumon As Control = screen.Controls.Find("uclBumonCode", True).Single()
                                                   J02SwJobTests.TypeInto(bumon, "M4Y")
                                                   PMsPage01JobTests.Validated(bumon)
                                                   Dim sheet = DirectCast(screen.Controls.Find("shtBumonYosan", True).Single(), JalnorexSheetEx)
                                                   If sheet.MaxRows = 0 Then Return
                                                   typedCode = sheet(0, 0).Text
                                                   ' 実績引用 (F7): its dialog is looked at and closed by the job's answer above.
                                                   BMenuJob.Press(screen, 7)
                                                   ' The annual budget (年間予算額) typed on the first account's row.
                                                   sheet.ActivePosition = New GrapeCity.Win.ElTabelle.Position(2, 0)
                                                   sheet.EditState = True
                                                   sheet.Controls.OfType(Of DataGridView)().Single().EditingControl.Text = "120000"
                                                   sheet.EditState = False
                                                   Application.DoEvents()
                                                   DirectCast(screen.Controls.Find("btnBaseAffirmation", True).Single(), Button).PerformClick()
                                                   Application.DoEvents()
                                               End Sub)
                Finally
                    ClientSettings.Restore(departments, bumonKanri)
                End Try
                Using cmd As New SqlCommand("SELECT K.KamokuCode, Y.KiKbn, Y.YosanGaku1, Y.YosanGaku2 FROM M_ZaiBumonYosan AS Y INNER JOIN M_ZaiKanjoKamoku AS K ON K.JimushoID = Y.JimushoID AND K.NaibuID = Y.NaibuID AND K.KamokuNaibuID = Y.KamokuNaibuID WHERE Y.JimushoID = @p0 AND Y.NaibuID = @p1 AND Y.BumonNaibuID = @p2", con)
                    cmd.Parameters.AddWithValue("@p0", "0001")
                    cmd.Parameters.AddWithValue("@p1", 1)
                    cmd.Parameters.AddWithValue("@p2", BumonNaibuID)
                    Using reader As SqlDataReader = cmd.ExecuteReader()
                        While reader.Read()
                            stored.Add(String.Format("{0} {1} {2:0} {3:0}", reader(0), reader(1), reader(2), reader(3)))
                        End While
                    End Using
                End Using
            Finally
                Exec(con, "DELETE FROM M_ZaiBumonYosan WHERE JimushoID = @p0 AND NaibuID = @p1 AND BumonNaibuID = @p2", "0001", 1, BumonNaibuID)
                Exec(con, "DELETE FROM M_CmmZaiKomonsakiBumonInfo WHERE JimushoID = @p0 AND NaibuID = @p1 AND BumonNaibuID = @p2", "0001", 1, BumonNaibuID)
            End Try
        End Using
        Assert.Empty(job.Errors)
        Assert.Equal("511", typedCode)
        Assert.Equal("1 前期実績推定値", bases)
        Assert.Equal(4, quoted)
        Assert.Equal(New String() {"511 1 10000 10000"}, stored.ToArray())
    End Sub

    ''' <summary>
    ''' 出力指示 (F9) of 05-36 from its menu button, after an annual budget is typed on the department's first account: the
    ''' print dialog's PDF and 印刷 (F9) print the department's budget list (ZaiBmYosanOutputEdit, which no part held): the
    ''' account with its twelve months and the year.
    ''' </summary>
    <Fact>
    Public Sub PrintListsTheTypedBudget()
        Dim reports As String() = Nothing
        Dim job As New BMenuJob(Function(f)
                                    If Not f.Controls.Find("optPdf", True).Any() Then Return False
                                    DirectCast(f.Controls.Find("optPdf", True).Single(), RadioButton).Checked = True
                                    BMenuJob.Press(f, 9)
                                    Return False
                                End Function)
        Try
            Db.Exec("INSERT INTO M_CmmZaiKomonsakiBumonInfo (JimushoID, NaibuID, BumonNaibuID, BumonCode, BumonName, BumonLevel, SortNumber, KyotsuhiBumon) VALUES ('0001', 1, @p0, 'M4P', N'M4予算印刷', '0', @p0, '0')", BumonNaibuID)
            ClientSettings.Run({New Object() {"M_ZaiBasicInfo", "BumonKanriShiyoKbn", True}},
                Sub() reports = Printed.Reports("ZaiBmYosanOutputEdit", Sub() job.Run("mnuBmYosanInput", Sub(screen)
                                                                                                        Dim bumon As Control = screen.Controls.Find("uclBumonCode", True).Single()
                                                                                                        J02SwJobTests.TypeInto(bumon, "M4P")
                                                                                                        PMsPage01JobTests.Validated(bumon)
                                                                                                        Dim sheet = DirectCast(screen.Controls.Find("shtBumonYosan", True).Single(), JalnorexSheetEx)
                                                                                                        sheet.ActivePosition = New GrapeCity.Win.ElTabelle.Position(2, 0)
                                                                                                        sheet.EditState = True
                                                                                                        sheet.Controls.OfType(Of DataGridView)().Single().EditingControl.Text = "120000"
                                                                                                        sheet.EditState = False
                                                                                                        Application.DoEvents()
                                                                                                        BMenuJob.Press(screen, 9)
                                                                                                    End Sub)))
        Finally
            Db.Exec("DELETE FROM M_ZaiBumonYosan WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID = @p0", BumonNaibuID)
            Db.Exec("DELETE FROM M_CmmZaiKomonsakiBumonInfo WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID = @p0", BumonNaibuID)
        End Try
        Assert.True(job.Errors.Count = 0, String.Join(vbLf, job.Errors) & vbLf & String.Join(" | ", job.Messages))
        Dim text As String = Assert.Single(reports)
        Assert.Contains("BumonName: M4予算印刷", text)
        Assert.Contains("KamokuName: 売上高", text)
        Assert.Contains("YosanGaku1: 10,000", text)
        Assert.Contains("NenYosanGaku: 120,000", text)
        ' Its fourteen amount columns stand within the landscape page.
        Assert.Empty(Printed.PastTheEdge(text))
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
