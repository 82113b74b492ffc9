Imports System.Text.RegularExpressions
Imports Jalnorex.Ixvorio.Zai.Cf.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

''' <summary>
''' The cash-flow lists a user prints after the calculation period (048: 08-52, 08-53, 08-56, each by its menu button and F9 with PDF
''' chosen): the April voucher 普通預金 / 売上高 110,000 is taken in by 08-31's F10 (the first half year), and the
''' list prints it on its line. The test writes the voucher (serial 99852), and removes it, what F10 and F9 wrote
''' and the period at the end.
''' </summary>
<Collection("Database")>
Public Class CCfPeriodReportsTests

    Private Shared ReadOnly Kept As String() = {"CFKamokuTaikeiID", "JikkouKbn", "KeisanKikankbn", "ShihankiKbn", "KeisanKikanFrom", "KeisanKikanTo", "KessanTsukiShiteiKbn"}

    ''' <summary>Takes in the voucher through 08-31, prints the list by its menu button, and returns the report's text.</summary>
    Private Shared Function PrintAfterPeriod(menuID As String, edit As String) As String
        Dim job As New BMenuJob(Function(f) False)
        Dim reports As String() = Nothing
        AfterPeriod(Sub() reports = Printed.Reports(edit, Sub() job.Run(menuID, Sub(frm)
                                                                                 DirectCast(frm.Controls.Find("optPdf", True)(0), RadioButton).Checked = True
                                                                                 BMenuJob.Press(frm, 9)
                                                                             End Sub)))
        Assert.Empty(job.Errors)
        Return Assert.Single(reports)
    End Function

    ''' <summary>Writes the voucher, takes it in through 08-31's F10 (cash flow on), runs the body, and removes them.</summary>
    Friend Shared Sub AfterPeriod(body As Action)
        Dim context = Program.CreateMenu().UserContext
        Dim info = DirectCast(New ZaiBasicInfoDac().SelectInfo(context.JimushoID, context.Komonsaki.NaibuID), ZaiBasicInfoData)
        Dim before As Object() = Kept.Select(Function(c) info.M_ZaiBasicInfo(0)(c)).ToArray()
        info.M_ZaiBasicInfo(0)("CFKamokuTaikeiID") = info.M_ZaiBasicInfo(0)("KamokuTaikeiID")
        Call New ZaiBasicInfoDac().UpdateInfo(info)
        Db.Exec("INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoDate, KariKamokuNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku) VALUES ('0001', 1, 99852, 0, '0', @p0, 2, 110000, 5, 110000, 110000)", New Date(2026, 4, 10))
        Dim period As New BMenuJob(Function(f) False)
        Try
            CCfCashFlowOn.Run(Nothing, Sub()
                                           period.Run("mnuCfKeisanKikanSettei", Sub(frm)
                                                                                    DirectCast(frm.Controls.Find("optKeisanKikankbn1", True)(0), RadioButton).Checked = True
                                                                                    BMenuJob.Press(frm, 10)
                                                                                End Sub)
                                           body()
                                       End Sub)
        Finally
            Db.Exec("DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber = 99852")
            Db.Exec("DELETE FROM M_ZaiCFZandaka WHERE JimushoID = '0001' AND NaibuID = 1")
            Call New ZaiCfCfZaimuZandakaDac().DeleteInfoKikbnBetsuCfZaimuZandaka(context.JimushoID, context.Komonsaki.NaibuID, Cf.Data.ZaiCfConst.kikbn.futsuKi)
            Call New ZaiCFKanjoKamokuDac().DeleteInfo(context.JimushoID, context.Komonsaki.NaibuID)
            Call New ZaiCFHojoKamokuDac().DeleteInfo(context.JimushoID, context.Komonsaki.NaibuID)
            info = DirectCast(New ZaiBasicInfoDac().SelectInfo(context.JimushoID, context.Komonsaki.NaibuID), ZaiBasicInfoData)
            For i As Integer = 0 To Kept.Length - 1
                info.M_ZaiBasicInfo(0)(Kept(i)) = before(i)
            Next
            Call New ZaiBasicInfoDac().UpdateInfo(info)
        End Try
        Assert.Empty(period.Errors)
    End Sub

    ''' <summary>The printed items standing on the line (the same height) of the item that shows the text.</summary>
    Private Shared Function LineOf(report As String, text As String) As String
        Dim y As String = Regex.Match(report, "\[y=\s*([\d.]+)[^\]]*\] \w+ \w+: " & text & "\r?$", RegexOptions.Multiline).Groups(1).Value
        Assert.True(y <> "", text & " is on no line")
        Return String.Join(vbLf, report.Split(ControlChars.Lf).Where(Function(l) Regex.IsMatch(l, "\[y=\s*" & Regex.Escape(y) & " ")))
    End Function

    ''' <summary>08-52 CF内訳表: 営業収入's quoted account 511 with its credit movement.</summary>
    <Fact>
    Public Sub BreakdownPrintsTheQuotedAccountWithItsMovement()
        Dim line As String = LineOf(PrintAfterPeriod("mnuCfUchiwakehyoOutput", "ZaiCfUchiwakehyoOutputEdit"), "売上高")
        Assert.Contains("CFKamokuName: 営業収入", line)
        Assert.Contains("Kingaku: 110,000", line)
    End Sub

    ''' <summary>08-56 財務科目引用確認表: 511 with the cash-flow item that quotes it.</summary>
    <Fact>
    Public Sub QuoteCheckListPrintsTheAccountWithItsItem()
        Dim line As String = LineOf(PrintAfterPeriod("mnuCfZaimuKamokuInyoKakuninHyoOutput", "ZaiCfZaimuKamokuInyoKakuninHyoOutputEdit"), "売上高")
        Assert.Contains("CFChoseiName: 営業収入", line)
    End Sub

    ''' <summary>08-53 現金同等物調整内容一覧表: its five rows with their titles, the voucher's cash at the period's end in the balance
    ''' sheet's row and in the cash of the statement, none in the deposits kept out.</summary>
    <Fact>
    Public Sub CashEquivalentsListPrintsTheRowWithItsCash()
        Dim report As String = PrintAfterPeriod("mnuCfGenkinDotobutsuNaiyoOutput", "ZaiCfGenkinDotobutsuNaiyoOutputEdit")
        For Each shown In {"DataTitle1: 貸借対照表の現預金残高", "DataTitle2: 資金に加えない預金残高", "DataTitle3: 有価証券の資金の加算高",
                           "DataTitle41: 現金及び現金同等物", "DataTitle42: （１－２＋３）", "DataTitle51: キャッシュフロー計算上の", "DataTitle52: 現金及び現金同等物",
                           "KimatsuZandaka1: 110,000", "KimatsuZandaka2: 0", "KimatsuZandaka4: 110,000", "KimatsuZandaka5: 110,000"}
            Assert.Contains(shown, report)
        Next
    End Sub

End Class
