Imports System.Data.SqlClient
Imports System.IO
Imports System.Text.RegularExpressions
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.UI

''' <summary>
''' The comparison closing statement (mnuKsHikakuKessanshoInput: 089 opens 006 frmZaiKsInput in mode "1"): the
''' conditions dialog (frmZaiKsInputShiji) answered with March and OK, F9 on the statement screen opens the comparison
''' output (frmZaiKsHikakuOutput); there PDF, no cover, F9 prints through 004 ZaiKsKessanshoOutputEdit the comparison
''' balance sheet with the client's name and 売掛金 (an account the other tests leave alone) at its May voucher of
''' 80,000 in the current column, the comparison years as the seeded style gives them (当期と前期). The test writes what
''' the seed leaves to the client's creation or to the user: the client's closing statement and its 23 equity lines with
''' nothing entered (M_ZaiKessansho, M_ZaiKessanshoKabunushi, as 031 ZaiFw2CreateKomonsakiLogic makes them; the screen's
''' Load reads them) where the seed holds none, and the voucher; it puts all of it back at the end, and the statement rows
''' the screen saves. 売掛金 prints on its seeded line of report 9. With a May voucher of 材料仕入高 (811) 9,090 from 現金 the
''' 比較製造原価報告書 page prints it and its total 当期製造原価 (report 9's cost table 6), and the income statement that total
''' between the cost accounts and 売上総利益 (80,000 less 9,090).
''' </summary>
<Collection("Database")>
Public Class KKsHikakuKessanshoJobTests

    Private Const Serial As Integer = 8800994

    <Fact>
    Public Sub F9PrintsTheComparisonBalanceSheet()
        Dim dir As String = Path.Combine(Path.GetTempPath(), "ReportPrint")
        Directory.CreateDirectory(dir)
        Dim before As String() = Directory.GetFiles(dir, "ZaiKsKessanshoOutputEdit-*")
        Dim guide As String = Nothing
        Dim job As New BMenuJob(Function(f)
                                    If f.Name = "frmZaiKsInputShiji" Then
                                        DirectCast(f.Controls.Find("uclFromOutputMonth", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 3
                                        DirectCast(f.Controls.Find("btnOK", True).Single(), Button).PerformClick()
                                        Return True
                                    End If
                                    If f.Name = "frmZaiKsHikakuOutput" Then
                                        guide = f.Controls.Find("JalnorexFixGuide1", True).Single().Controls(0).Text
                                        DirectCast(f.Controls.Find("optPdf", True).Single(), RadioButton).Checked = True
                                        DirectCast(f.Controls.Find("optHyoshi1", True).Single(), RadioButton).Checked = True
                                        BMenuJob.Press(f, 9)
                                        f.Close()
                                        Return True
                                    End If
                                    Return False
                                End Function)
        Dim tables As String() = {"M_ZaiKessansho", "M_ZaiKessanshoKabunushi", "M_ZaiKessanshoYakuinKansayaku", "M_ZaiKessanshoChukiDai", "M_ZaiKessanshoChukiSho", "M_ZaiKessanshoRiekikinShobun", "M_ZaiKessanshoRiekikinShobunName"}
        Dim empty As New List(Of String)()
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            For Each table As String In tables
                If CInt(Scalar(con, "SELECT COUNT(*) FROM " & table & " WHERE JimushoID = '0001' AND NaibuID = 1")) = 0 Then empty.Add(table)
            Next
            Try
                If empty.Contains("M_ZaiKessansho") Then Exec(con, "INSERT INTO M_ZaiKessansho (JimushoID, NaibuID) VALUES ('0001', 1)")
                If empty.Contains("M_ZaiKessanshoKabunushi") Then
                    For r As Integer = 1 To 23
                        Exec(con, "INSERT INTO M_ZaiKessanshoKabunushi (JimushoID, NaibuID, Renban) VALUES ('0001', 1, @p0)", r)
                    Next
                End If
                Exec(con, "INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoDate, KariKamokuNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku) VALUES ('0001', 1, @p0, 0, '0', @p1, 3, 80000, 5, 80000, 80000)",
                     Serial, New Date(2026, 5, 20))
                Exec(con, "INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoDate, KariKamokuNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku) VALUES ('0001', 1, @p0, 0, '0', @p1, 25, 9090, 1, 9090, 9090)",
                     Serial + 1, New Date(2026, 5, 21))
                job.Run("mnuKsHikakuKessanshoInput", Sub(screen) BMenuJob.Press(screen, 9))
            Finally
                Exec(con, "DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber IN (@p0, @p1)", Serial, Serial + 1)
                ' F9 saved the equity statement's figures the screen quoted from the voucher
                M2KsKessanshoJobTests.ClearEquityAmounts(con)
                For Each table As String In empty
                    Exec(con, "DELETE FROM " & table & " WHERE JimushoID = '0001' AND NaibuID = 1")
                Next
            End Try
        End Using
        Assert.Empty(job.Errors)
        Assert.DoesNotContain(job.Messages, Function(m) m.Contains("エラー"))
        Assert.Equal("比較決算書を出力します。出力する帳表、出力の種類、金額単位を選んでください。", guide)
        Dim printed As String() = Directory.GetFiles(dir, "ZaiKsKessanshoOutputEdit-*").Except(before).ToArray()
        Assert.True(printed.Length = 1, "F9 printed " & printed.Length & " files")
        Dim text As String = File.ReadAllText(printed(0))
        Assert.Matches(New Regex(" Title: 比\s+較\s+貸\s+借\s+対\s+照\s+表\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" KomonsakiNameUe: サンプル商事株式会社\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" KamokuName1: 売\s+掛\s+金\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" TokiZandaka: 80,000\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" ZenkihiZogengaku: 80,000\r?$", RegexOptions.Multiline), text)
        ' The income statement: 当期製造原価 after the cost accounts, 売上総利益 the sale less it.
        Assert.Matches(New Regex(" KamokuName1: 当\s+期\s+製\s+造\s+原\s+価\r?\n(?:(?!.* KamokuName1: ).*\r?\n)*?.* TokiZandaka: 9,090\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" KamokuName1: 売\s+上\s+総\s+利\s+益\r?\n(?:(?!.* KamokuName1: ).*\r?\n)*?.* TokiZandaka: 70,910\r?$", RegexOptions.Multiline), text)
        ' The cost report's page, under its title: 材料仕入高.
        Dim cost As String = Regex.Split(text, "=== Page ").Single(Function(page) Regex.IsMatch(page, " Title: 比\s*較\s*製\s*造\s*原\s*価\s*報\s*告\s*書\r?$", RegexOptions.Multiline))
        Assert.Matches(New Regex(" KamokuName1: 材\s+料\s+仕\s+入\s+高\r?\n(?:(?!.* KamokuName1: ).*\r?\n)*?.* TokiZandaka: 9,090\r?$", RegexOptions.Multiline), cost)
    End Sub

    Private Shared Function Scalar(ByVal con As SqlConnection, ByVal sql As String) As Object
        Using cmd As New SqlCommand(sql, con)
            Return cmd.ExecuteScalar()
        End Using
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
