' Starts from the seeded output style, sets four of its flags, builds one header row and three
' detail rows, and prints them through ReportPdfText.Print as the report-style trial balance.
' AddRow gives each detail row the same figure as its debit and its current balance, so the
' printed balance equals that figure. The asserts read fields by name: suffix 1 is the left
' column, 2 the right, and the number in brackets the line.
Imports System.Text.RegularExpressions
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Gt.Data

''' <summary>
''' The report-style trial balance's income statement page (063 ZaiGtHokokuShisanhyoFormSonOutputEdit
''' through ZaiGtHokokuShisanhyoFormOutputEditControl, the class 038 frmZaiGtShisanhyoOutput prints):
''' HyoKbn 3 rows fill the left column and HyoKbn 4 rows the right one at their GyoRenban; the
''' composition ratio prints with two decimals, and a negative one as dashes unless the style asks
''' for red ratios.
''' </summary>
<Collection("Database")>
Public Class M5GtHokokuShisanhyoReportTests

    <Fact>
    Public Sub IncomeStatementPagePutsEachRowAtItsLineWithItsFigures()
        Dim context = Program.CreateMenu().UserContext

        Dim style As ZaiOutputStyleData = New Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway.ZaiFw2OutputStyleLogicGW().GetData(context)
        Dim s = style.M_ZaiOutputStyle(0)
        s.ShosaiFugoKbn = "1"
        s.KomonsakiNumberOutputKbn = True
        ' Red ratios are off, so the negative ratio of the 雑損失 row is expected to print as dashes.
        s.ShisanhyoRedKouseihiKbn = False
        s.JimushoNameOutputKbn = True

        Dim header As New CZaiShisanhyoFormHeaderData()
        Dim h = header.C_ZaiShisanhyoFormHeader.NewC_ZaiShisanhyoFormHeaderRow()
        h.ChohyoKbn = 0
        h.RuisekiKbn1 = "累計"
        h.RuisekiKbn2 = "累計"
        h.KomonsakiCode = "1001"
        h.KomonsakiName = "試算商事"
        h.FromJigyoNendoEra = "令和"
        h.FromJigyoNendoYear = 7
        h.FromJigyoNendoMonth = 4
        h.FromJigyoNendoDay = 1
        h.ToJigyoNendoEra = "令和"
        h.ToJigyoNendoYear = 8
        h.ToJigyoNendoMonth = 3
        h.ToJigyoNendoDay = 31
        h.OutputEra = "令和"
        h.OutputNen = 8
        h.OutputTsuki = 3
        h.OutputTsukisu = "12"
        h.Tanni = "円"
        h.JimushoName = "事務所"
        h.Fusen = String.Empty
        header.C_ZaiShisanhyoFormHeader.AddC_ZaiShisanhyoFormHeaderRow(h)

        Dim meisai As New CZaiShisanhyoFormMeisaiData()
        AddRow(meisai, 3, 1, "仕入高", 500, 100000D, 12.5D)
        AddRow(meisai, 3, 3, "雑損失", 720, 3000D, -0.4D)
        AddRow(meisai, 4, 2, "売上高", 400, 800000D, 100D)

        Dim data As New ZaiGtShisanhyoFormOutputResultData()
        data.GyoshuKbn = "0"
        data.OutputStyleDs = style
        ' These four output kinds are the values under which the test expects exactly one page.
        data.OutputTaiKbn = 1
        data.OutputSonKbn = 0
        data.OutputMeisaiKbn = 1
        data.OutputSyugouKbn = 0
        ' Header and detail sets are passed as one-element arrays.
        data.ShisanhyoFormHeaderDs = New CZaiShisanhyoFormHeaderData() {header}
        data.ShisanhyoFormMeisaiDs = New CZaiShisanhyoFormMeisaiData() {meisai}

        Dim text As String = ReportPdfText.Print(context, "ZaiGtHokokuShisanhyoFormOutputEditControl", data)

        Assert.Matches(New Regex("^=== Page 1 / 1 ", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Text KomonsakiName: 試算商事\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Text KamokuName1\(1\): 仕入高\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Text Zandaka1\(1\): +100,000\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Text Uriagehi1\(1\): +12\.50\r?$", RegexOptions.Multiline), text)
        ' No row has HyoKbn 3 with GyoRenban 2, so that line's name field must not print at all.
        Assert.DoesNotMatch(New Regex(" Text KamokuName1\(2\):", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Text KamokuName1\(3\): 雑損失\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Text Uriagehi1\(3\): ------\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Text KamokuName2\(2\): 売上高\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Text Zandaka2\(2\): +800,000\r?$", RegexOptions.Multiline), text)
        ' A ratio of 100 prints with two decimals as 100.00.
        Assert.Matches(New Regex(" Text Uriagehi2\(2\): +100\.00\r?$", RegexOptions.Multiline), text)
    End Sub

    ''' <summary>
    ''' Sets the prior balance and the credit to zero and both the debit and the current balance to
    ''' zandaka, so a row given 100000 moves from 0 to 100000. Kouseihi is the ratio the asserts
    ''' read as Uriagehi.
    ''' </summary>
    Private Shared Sub AddRow(ByVal meisai As CZaiShisanhyoFormMeisaiData, ByVal hyoKbn As Integer, ByVal gyoRenban As Integer,
                              ByVal name As String, ByVal code As Integer, ByVal zandaka As Decimal, ByVal kouseihi As Decimal)
        Dim r = meisai.C_ZaiShisanhyoFormMeisai.NewC_ZaiShisanhyoFormMeisaiRow()
        r.HyoKbn = hyoKbn
        r.GyoRenban = gyoRenban
        r.KamokuName = name
        r.KamokuCode = code
        r.ZengetsuZandaka = 0D
        r.KarikataHasseiGaku = zandaka
        r.KashikataHasseiGaku = 0D
        r.TougetsuZandaka = zandaka
        r.Kouseihi = kouseihi
        meisai.C_ZaiShisanhyoFormMeisai.AddC_ZaiShisanhyoFormMeisaiRow(r)
    End Sub

End Class
