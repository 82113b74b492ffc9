Imports System.Text.RegularExpressions
Imports Jalnorex.Ixvorio.Zai.Cf.UI.ServiceGateway

''' <summary>
''' The cash-flow account input (048 frmZaiCfKamokuInput, menu mnuCfKamokuInput): a name typed for the
''' item the screen opens on (the first item of the tree) is saved when the screen closes.
''' </summary>
<Collection("Database")>
Public Class CCfKamokuInputTests

    <Fact>
    Public Sub ClosingSavesTheTypedNameOfTheSelectedItem()
        Dim context = Program.CreateMenu().UserContext
        Dim before = New ZaiCfKamokuInputLogicGW().GetCFKamoku(context)
        Dim key As String = Nothing
        Try
            Dim closed As Boolean = False
            Dim job As New BMenuJob(Function(f) False)
            CCfCashFlowOn.Run("1", Sub() job.Run("mnuCfKamokuInput", Sub(frm)
                                                                         key = DirectCast(frm.Controls.Find("treBase", True)(0), Infragistics.Win.UltraWinTree.UltraTree).SelectedNodes(0).Key
                                                                         frm.Controls.Find("txtCashFlowKamokuName", True)(0).Text = "CF名称テスト"
                                                                         frm.Close()
                                                                         Application.DoEvents()
                                                                         closed = frm.IsDisposed
                                                                     End Sub))
            Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
            Assert.True(closed, "the screen did not close")

            Dim saved = New ZaiCfKamokuInputLogicGW().GetCFKamoku(context).M_ZaiCFKamoku.Single(Function(r) CStr(r.CFKamokuNaibuID) = key)
            Assert.Equal("CF名称テスト", saved.CFKamokuName)
        Finally
            ' Puts the seeded rows back as they were.
            Dim now = New ZaiCfKamokuInputLogicGW().GetCFKamoku(context)
            For Each r In now.M_ZaiCFKamoku
                Dim old = before.M_ZaiCFKamoku.Single(Function(o) o.CFKamokuNaibuID = r.CFKamokuNaibuID)
                For Each c As DataColumn In now.M_ZaiCFKamoku.Columns
                    If Not Object.Equals(r(c.ColumnName), old(c.ColumnName)) AndAlso Not c.ReadOnly Then r(c.ColumnName) = old(c.ColumnName)
                Next
            Next
            Call New ZaiCfKamokuInputLogicGW().SetCfKamokuData(context, now)
        End Try
    End Sub

    ''' <summary>
    ''' 出力指示 (F9) of 08-41 from its menu button: the print dialog's PDF and 印刷 (F9) print the cash-flow account list
    ''' (ZaiCfKamokuOutputEdit, which no part held): the seeded accounts by code and name.
    ''' </summary>
    <Fact>
    Public Sub PrintListsTheCashFlowAccounts()
        Dim reports As String() = Nothing
        Dim job As New BMenuJob(Function(f)
                                    If Not f.Controls.Find("optPdf", True).Any() Then Return False
                                    DirectCast(f.Controls.Find("optPdf", True).Single(), RadioButton).Checked = True
                                    BMenuJob.Press(f, 9)
                                    Return False
                                End Function)
        CCfCashFlowOn.Run("1", Sub() reports = Printed.Reports("ZaiCfKamokuOutputEdit", Sub() job.Run("mnuCfKamokuInput", Sub(frm) BMenuJob.Press(frm, 9))))
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
        Dim report As String = Assert.Single(reports)
        Assert.Contains("キャッシュ・フロー科目情報一覧表", report)
        Assert.Contains("CFKamokuCode: 0020", report)
        Assert.Contains("CFKamokuName: 営業収入", report)
        ' Its columns, 引用 the last, stand within the landscape page.
        Assert.Empty(Printed.PastTheEdge(report))
    End Sub

    ''' <summary>
    ''' 出力指示 (F9) of 08-41 with その他の営業支出 quoting an adjustment account of kind 引用 whose own quote setting (08-42's
    ''' 詳細設定: 普通預金, 借方発生) is saved: the account's row shows that quote type under 引用, not the fixed 調整額.
    ''' </summary>
    <Fact>
    Public Sub PrintShowsAnAdjustmentAccountsOwnQuoteType()
        Dim reports As String() = Nothing
        Dim job As New BMenuJob(Function(f)
                                    If Not f.Controls.Find("optPdf", True).Any() Then Return False
                                    DirectCast(f.Controls.Find("optPdf", True).Single(), RadioButton).Checked = True
                                    BMenuJob.Press(f, 9)
                                    Return False
                                End Function)
        Try
            Db.Exec("INSERT INTO M_ZaiCFChoseiKamoku (JimushoID, NaibuID, ChoseiInputKbn, ChoseiKamokuNaibuID, DisplayOrder, ChoseiKamokuCode, ChoseiKamokuName, ChoseiKamokuKbn, DeleteKahiKbn, Biko, Kingaku) VALUES ('0001', 1, '01', @p0, 98, @p1, @p2, '0', 1, '', 0)", 9848, "0098", "C引用調整科目")
            Db.Exec("INSERT INTO M_ZaiCFChoseiKamokuInyoSettei (JimushoID, NaibuID, ChoseiInputKbn, ChoseiKamokuNaibuID, Renban, ShikibetsuKamokuKbn, ShikibetsuKamokuNaibuID, KagenKbn, InyoKbn) VALUES ('0001', 1, '01', @p0, 1, '1', 2, '0', @p1)", 9848, "1")
            Db.Exec("INSERT INTO M_ZaiCFKamokuInyoSettei (JimushoID, NaibuID, CFKamokuNaibuID, Renban, ShikibetsuKamokuKbn, ShikibetsuKamokuNaibuID, ChoseiInputKbn, KagenKbn) VALUES ('0001', 1, 4, @p0, '3', @p1, '01', '0')", 98, 9848)
            CCfCashFlowOn.Run("1", Sub() reports = Printed.Reports("ZaiCfKamokuOutputEdit", Sub() job.Run("mnuCfKamokuInput", Sub(frm) BMenuJob.Press(frm, 9))))
        Finally
            Db.Exec("DELETE FROM M_ZaiCFKamokuInyoSettei WHERE JimushoID = '0001' AND NaibuID = 1 AND CFKamokuNaibuID = 4 AND Renban = @p0", 98)
            Db.Exec("DELETE FROM M_ZaiCFChoseiKamokuInyoSettei WHERE JimushoID = '0001' AND NaibuID = 1 AND ChoseiKamokuNaibuID = @p0", 9848)
            Db.Exec("DELETE FROM M_ZaiCFChoseiKamoku WHERE JimushoID = '0001' AND NaibuID = 1 AND ChoseiKamokuNaibuID = @p0", 9848)
        End Try
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
        Dim report As String = Assert.Single(reports)
        ' The row's items stand at one height: the account's name, and 借方発生 under 引用.
        Dim y As String = Regex.Match(report, "\[y=\s*([\d.]+)[^\]]*\] TextBox ChoseiKamokuName: C引用調整科目\r?$", RegexOptions.Multiline).Groups(1).Value
        Assert.True(y <> "", "the adjustment account is on no line")
        Assert.Matches(New Regex("\[y=\s*" & Regex.Escape(y) & " [^\]]*\] TextBox InyoKbn: 借方発生\r?$", RegexOptions.Multiline), report)
    End Sub

End Class
