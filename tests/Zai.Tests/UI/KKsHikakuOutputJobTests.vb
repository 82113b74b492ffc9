Imports System.Data.SqlClient
Imports System.IO
Imports System.Text.RegularExpressions
Imports System.Threading
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI

''' <summary>
''' The five-period and three-period comparisons of 006 (mnuKsGokiTaihiTaishakuOutput,
''' mnuKsGokiTaihiSonnekiOutput, mnuKsSankiHikakuSonnekiOutput): F9 on the screen, PDF chosen, March
''' (month 12) of the seeded year, prints the figures 032 builds from the report order rows, the balances
''' of each period and the seeded total accounts, whose balances are the ratios' denominators (資産 for the
''' balance sheet, 純売上 for the income statements; before they were seeded, 032 stopped with a
''' NullReferenceException). The test writes what it relies on: the screen's output style (F6: earlier
''' periods at their year-end, as seeded), and what the seed leaves to the user: report order
''' rows for 普通預金 / 仕入高 (accounts the other tests' vouchers leave alone), 普通預金 totalling into 資産,
''' opening balances of 普通預金 for the five years and one purchase paid from it in June of the year
''' before (the current year's figures are left to the ratios: other tests' vouchers of the current year
''' may stand); it puts all of it back at the end.
''' </summary>
<Collection("Database")>
Public Class KKsHikakuOutputJobTests

    Private Const Renban As Integer = 990
    Private Const Serial As Integer = 8800990

    <Fact>
    Public Sub GokiTaihiTaishakuPrintsEachPeriodsYearEndBalance()
        Dim text As String = PrintThroughScreen("frmZaiKsGokiTaihiTaishakuOutput", "ZaiKsGokiTaihiTaishakuOutputEdit")
        ' 普通預金's opening balances: 100,000 four years back, 300,000 two years back, 400,000 the year
        ' before, whose year-end is 100,000 after the 300,000 paid.
        Assert.Matches(New Regex(" KamokuName: 普通預金\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Kingaku1: 100,000\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Kingaku3: 300,000\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Kingaku4: 100,000\r?$", RegexOptions.Multiline), text)
        ' 普通預金 is all of 資産 in every period.
        Assert.Matches(New Regex(" Koseihi1: 100\.0\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Koseihi5: 100\.0\r?$", RegexOptions.Multiline), text)
    End Sub

    <Fact>
    Public Sub GokiTaihiSonnekiPrintsTheYearBeforesPurchases()
        Dim text As String = PrintThroughScreen("frmZaiKsGokiTaihiSonnekiOutput", "ZaiKsGokiTaihiSonnekiOutputEdit")
        Assert.Matches(New Regex(" KamokuName: 仕入高\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Kingaku4: 300,000\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Kingaku3: 0\r?$", RegexOptions.Multiline), text)
    End Sub

    <Fact>
    Public Sub SankiHikakuSonnekiPrintsTheYearBeforesPurchases()
        ' Cumulative amounts (累計), which read the earlier periods' year-end.
        Dim text As String = PrintThroughScreen("frmZaiKsSankiHikakuSonnekiOutput", "ZaiKsSankiHikakuSonnekiOutputEditControl", "optOutputKingaku1")
        Assert.Matches(New Regex(" KamokuName: 仕入高\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" ZenkiKingaku: 300,000\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" ZenzenkiKingaku: 0\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" ZenkiZougenGaku: 300,000\r?$", RegexOptions.Multiline), text)
    End Sub

    Private Shared Function PrintThroughScreen(ByVal formID As String, ByVal editName As String, Optional ByVal choice As String = Nothing) As String
        Dim errors As New List(Of String)()
        Dim dir As String = Path.Combine(Path.GetTempPath(), "ReportPrint")
        Directory.CreateDirectory(dir)
        Dim before As String() = Directory.GetFiles(dir, editName & "-*")
        Dim styles As String() = {"GokiBSZennnenOutput", "GokiBSSuseiKijunNen", "GokiPLZennnenOutput", "GokiPLSuseiKijunNen", "SankiPLZennnenOutput", "SankiPLSeizoGenkaKoseihiBunbo"}
        Dim kept As New Dictionary(Of String, Object)()
        Dim openings As New Dictionary(Of Integer, Object)()
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            Using cmd As New SqlCommand("SELECT " & String.Join(", ", styles) & " FROM M_ZaiOutputStyle WHERE JimushoID = '0001' AND NaibuID = 1", con)
                Using reader As SqlDataReader = cmd.ExecuteReader()
                    reader.Read()
                    For Each name As String In styles
                        kept(name) = reader(name)
                    Next
                End Using
            End Using
            ' 普通預金 totals into 資産 (GokeiNaibuID 12), the balance sheet's denominator.
            Dim member As Object
            Using cmd As New SqlCommand("SELECT ShukeisakiNaibuID FROM M_ZaiKanjoKamoku WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuNaibuID = 2", con)
                member = cmd.ExecuteScalar()
            End Using
            Try
                Exec(con, "UPDATE M_ZaiKanjoKamoku SET ShukeisakiNaibuID = 12 WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuNaibuID = 2")
                ' The output style's choices: earlier periods at their year-end ("0"), trend base the
                ' period before ("0"), the manufacturing-cost ratio on net sales ("0").
                For Each name As String In styles
                    Exec(con, "UPDATE M_ZaiOutputStyle SET " & name & " = @p0 WHERE JimushoID = '0001' AND NaibuID = 1", "0")
                Next
                For Each line As Integer() In {New Integer() {1, 2}, New Integer() {3, 6}}
                    Exec(con, "INSERT INTO M_ZaiChohyoOrder (JimushoID, NaibuID, ChohyoNumber, HyoKbn, Renban, NameKbn, SeifuKbn, NameKakkoKbn, KingakuKakkoKbn, KasenKbn, ZeroOutputKbn) VALUES ('0001', 1, 1, @p0, @p1, '0', 'P', '0', '0', '0', '0')", line(0), Renban)
                    Exec(con, "INSERT INTO M_ZaiChohyoInyoKamoku (JimushoID, NaibuID, ChohyoNumber, HyoKbn, GyoRenban, InyoKamokuKbn, InyoKamokuNaibuID) VALUES ('0001', 1, 1, @p0, @p1, '0', @p2)", line(0), Renban, line(1))
                Next
                For kiKbn As Integer = 1 To 5
                    Using cmd As New SqlCommand("SELECT KishuZandaka FROM M_ZaiKamokuZandaka WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuNaibuID = 2 AND KiKbn = @p0", con)
                        cmd.Parameters.AddWithValue("@p0", kiKbn.ToString())
                        Dim found As Object = cmd.ExecuteScalar()
                        If found IsNot Nothing Then openings(kiKbn) = found
                    End Using
                    If openings.ContainsKey(kiKbn) Then
                        Exec(con, "UPDATE M_ZaiKamokuZandaka SET KishuZandaka = @p1 WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuNaibuID = 2 AND KiKbn = @p0", kiKbn.ToString(), (6 - kiKbn) * 100000D)
                    Else
                        Exec(con, "INSERT INTO M_ZaiKamokuZandaka (JimushoID, NaibuID, KamokuNaibuID, KiKbn, KishuZandaka) VALUES ('0001', 1, 2, @p0, @p1)", kiKbn.ToString(), (6 - kiKbn) * 100000D)
                    End If
                Next
                Exec(con, "INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoDate, KariKamokuNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku) VALUES ('0001', 1, @p0, 0, '0', @p1, 6, 300000, 2, 300000, 300000)",
                     Serial, New Date(2025, 6, 10))
                UiThread.Run(Sub()
                                 Dim onError As ThreadExceptionEventHandler = Sub(s, e) errors.Add(e.Exception.ToString())
                                 AddHandler Application.ThreadException, onError
                                 Dim menu As frmZaiFwMenu = Program.CreateMenu()
                                 Dim opened As Form = Nothing
                                 Try
                                     menu.Show()
                                     Application.DoEvents()
                                     Dim shown As Form() = Application.OpenForms.Cast(Of Form)().ToArray()
                                     FormController.Instance.Open(formID, menu, Nothing)
                                     Application.DoEvents()
                                     opened = Application.OpenForms.Cast(Of Form)().First(Function(f) Not shown.Contains(f) AndAlso f.Name = formID)
                                     DirectCast(Find(opened, "uclFromOutputMonth"), ZaiFwTsukiAppointTextEditor).DBValue = 3
                                     DirectCast(Find(opened, "uclToOutputMonth"), ZaiFwTsukiAppointTextEditor).DBValue = 3
                                     DirectCast(Find(opened, "optPdf"), RadioButton).Checked = True
                                     If choice IsNot Nothing Then DirectCast(Find(opened, choice), RadioButton).Checked = True
                                     Application.DoEvents()
                                     DirectCast(Find(opened, "uclFunction"), JalnorexFunctionControl).PerformFunctionKey(9, False)
                                     Application.DoEvents()
                                 Finally
                                     If opened IsNot Nothing AndAlso Not opened.IsDisposed Then opened.Close()
                                     Application.DoEvents()
                                     If opened IsNot Nothing AndAlso Not opened.IsDisposed Then opened.Dispose()
                                     menu.Close()
                                     Application.DoEvents()
                                     If Not menu.IsDisposed Then
                                         menu.ReleaseExclusion()
                                         menu.Dispose()
                                     End If
                                     RemoveHandler Application.ThreadException, onError
                                 End Try
                             End Sub)
            Finally
                Exec(con, "UPDATE M_ZaiKanjoKamoku SET ShukeisakiNaibuID = @p0 WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuNaibuID = 2", member)
                For Each name As String In styles
                    Exec(con, "UPDATE M_ZaiOutputStyle SET " & name & " = @p0 WHERE JimushoID = '0001' AND NaibuID = 1", kept(name))
                Next
                Exec(con, "DELETE FROM M_ZaiChohyoOrder WHERE JimushoID = '0001' AND NaibuID = 1 AND Renban >= @p0", Renban)
                Exec(con, "DELETE FROM M_ZaiChohyoInyoKamoku WHERE JimushoID = '0001' AND NaibuID = 1 AND GyoRenban >= @p0", Renban)
                For kiKbn As Integer = 1 To 5
                    If openings.ContainsKey(kiKbn) Then
                        Exec(con, "UPDATE M_ZaiKamokuZandaka SET KishuZandaka = @p1 WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuNaibuID = 2 AND KiKbn = @p0", kiKbn.ToString(), openings(kiKbn))
                    Else
                        Exec(con, "DELETE FROM M_ZaiKamokuZandaka WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuNaibuID = 2 AND KiKbn = @p0", kiKbn.ToString())
                    End If
                Next
                Exec(con, "DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber = @p0", Serial)
            End Try
        End Using
        Assert.Empty(errors)
        Dim printed As String() = Directory.GetFiles(dir, editName & "-*").Except(before).ToArray()
        Assert.True(printed.Length = 1, "F9 printed " & printed.Length & " files")
        Return File.ReadAllText(printed(0))
    End Function

    Private Shared Function Find(ByVal f As Form, ByVal name As String) As Control
        Return f.Controls.Find(name, True).Single()
    End Function

    Private Shared Sub Exec(ByVal con As SqlConnection, ByVal sql As String, ParamArray values() As Object)
        Using cmd As New SqlCommand(sql, con)
            For i As Integer = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i.ToString(), values(i))
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub

End Class
