' Builds the consumption-tax output data by hand with YoshiKbn 3, one output style row for the
' current office and client, empty part 1 and part 2 sets and a single part 3 row, then prints it
' to text. The asserts read the printed form names, the layer list and field values to check which
' forms print and how the wholesale line's sales and negative tax appear.
Imports System.Text.RegularExpressions
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sh.Data

''' <summary>
''' The consumption-tax amount list by business type (053 ZaiShZeigakuOutputEditControl), as
''' 072 frmZaiShZeigakuOutput prints it: a YoshiKbn of 3 or more takes the October 2019 forms,
''' part 2 is left out when it has no row, and part 3 prints the business types' sales and tax,
''' with a negative tax shown as 0 and the amount in brackets.
''' </summary>
<Collection("Database")>
Public Class M3ShZeigakuReportTests

    <Fact>
    Public Sub After201910PrintsPart3FiguresAndSkipsAnEmptyPart2()
        Dim context = Program.CreateMenu().UserContext

        Dim data As New ZaiShZeigakuOutputData()
        data.YoshiKbn = "3"
        data.OutputStyleDs = New ZaiOutputStyleData()
        Dim style = data.OutputStyleDs.M_ZaiOutputStyle.NewM_ZaiOutputStyleRow()
        ' The style row takes its office and client IDs from the seeded user context, so it
        ' belongs to the client the print runs for.
        style("JimushoID") = context.JimushoID
        style("NaibuID") = context.Komonsaki.NaibuID
        style("ShosaiFugoKbn") = "0"
        data.OutputStyleDs.M_ZaiOutputStyle.AddM_ZaiOutputStyleRow(style)
        data.ShZeigakuOutput1After201910Ds = New CZaiShZeigakuOutput1After201910Data()
        ' Part 2 gets a set with no rows, the case in which its form is expected to be left out.
        data.ShZeigakuOutput2After201910Ds = New CZaiShZeigakuOutput2After201910Data()
        data.ShZeigakuOutput3After201910Ds = New CZaiShZeigakuOutput3After201910Data()
        Dim r = data.ShZeigakuOutput3After201910Ds.C_ZaiShZeigakuOutput3After201910.NewC_ZaiShZeigakuOutput3After201910Row()
        r.LineCount = 2
        r.KazeiKbnName = "原則課税"
        r.FromKazeiKikanEra = "令和"
        r.FromKazeiKikanYY = 8
        r.FromKazeiKikanMM = 4
        r.FromKazeiKikanDD = 1
        r.ToKazeiKikanEra = "令和"
        r.ToKazeiKikanYY = 9
        r.ToKazeiKikanMM = 3
        r.ToKazeiKikanDD = 31
        r.Tokurei = ""
        r.SelectCalcKbnX = ""
        r.JigyoName1 = "卸売業"
        r.Uriage1A = 1234567D
        ' A tax of -1200 is the negative case: ShohizeiA(1)_Zero should print 0 and the bracket
        ' field ShohizeiA(1)_Kakko should be visible.
        r.Shohizei1A = -1200D
        r.UriageGokeiA = 1234567D
        r.ShohizeiGokeiA = -1200D
        ' Rows.Add places the typed row into the part 3 table.
        data.ShZeigakuOutput3After201910Ds.C_ZaiShZeigakuOutput3After201910.Rows.Add(r)

        Dim text As String = ReportPdfText.Print(context, "ZaiShZeigakuOutputEditControl", data)

        Assert.DoesNotContain("Form ZaiShZeigaku2After201910OutputEdit:", text)
        Assert.Contains("Form ZaiShZeigaku3After201910OutputEdit:", text)
        ' The layer list A,B,D,F,H must match exactly, with nothing after it on the line.
        Assert.Matches(New Regex(" Layer : A,B,D,F,H\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Text UriJigyoName1: 卸売業\r?$", RegexOptions.Multiline), text)
        ' The sales field is padded with leading spaces, which the pattern allows, and prints
        ' 1234567 as 1,234,567.
        Assert.Matches(New Regex(" Text UriageA\(1\): +1,234,567\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Text ShohizeiA\(1\)_Zero: 0\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Visible ShohizeiA\(1\)_Kakko: True\r?$", RegexOptions.Multiline), text)
        ' Column B has no negative tax, so its bracket must not show; DoesNotMatch fails only if a
        ' True line for it appears.
        Assert.DoesNotMatch(New Regex(" Visible ShohizeiB\(1\)_Kakko: True\r?$", RegexOptions.Multiline), text)
    End Sub

End Class
