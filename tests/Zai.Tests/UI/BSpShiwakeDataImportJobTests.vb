Imports System.Data.SqlClient
Imports System.IO
Imports Jalnorex.Ixvorio.Framework.DataAccess

''' <summary>
''' The journal import job of 019 (mnuSpShiwakeDataImport and, on the conversion menu page, mnuPcShiwakeDataImport:
''' frmZaiSpShiwakeDataImport). The screen first asks for the file in frmZaiSpImportDataShitei; answered with a CSV
''' file in the columns its code reads (削除フラグ, 年月日, 借方勘定科目コード, 貸方勘定科目コード, 金額, 摘要; its line ends in a
''' comma, one field more than its title row) and OK, and
''' the start question Yes, F10 writes the file's voucher: it is read back from M_ZaiShiwakeDenpyo. The voucher, and the
''' balances its import recalculated (none before), are removed at the end.
''' </summary>
<Collection("Database")>
Public Class BSpShiwakeDataImportJobTests

    <Theory>
    <InlineData("mnuSpShiwakeDataImport")>
    <InlineData("mnuPcShiwakeDataImport")>
    Public Sub F10WritesTheVoucherOfTheChosenFile(menuID As String)
        Dim tekiyo As String = "B import " & menuID
        Dim csv As String = Path.Combine(Path.GetTempPath(), "bimport" & Guid.NewGuid().ToString("N") & ".csv")
        File.WriteAllText(csv, "削除フラグ,年月日,借方勘定科目コード,貸方勘定科目コード,金額,摘要" & vbCrLf &
                               ",20260421,111,511,7777," & tekiyo & "," & vbCrLf, Text.Encoding.GetEncoding("shift_jis"))
        Dim written As New List(Of Object())()
        Dim job As New BMenuJob(Function(f)
                                    If f.Name <> "frmZaiSpImportDataShitei" Then Return False
                                    f.Controls.Find("txtImportDataShiteiPath", True).Single().Text = csv
                                    DirectCast(f.Controls.Find("btnOK", True).Single(), Button).PerformClick()
                                    Return True
                                End Function)
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            Dim balancesBefore As Integer
            Using cmd As New SqlCommand("SELECT COUNT(*) FROM M_ZaiKamokuZandaka WHERE JimushoID = '0001' AND NaibuID = 1", con)
                balancesBefore = CInt(cmd.ExecuteScalar())
            End Using
            Try
                job.Run(menuID, Sub(screen)
                                    If screen IsNot Nothing Then BMenuJob.Press(screen, 10)
                                End Sub)
                Using cmd As New SqlCommand("SELECT DenpyoDate, KariKamokuNaibuID, KashiKamokuNaibuID, Kingaku, DeleteKbn FROM M_ZaiShiwakeDenpyo WHERE JimushoID = @p0 AND NaibuID = @p1 AND Tekiyo = @p2", con)
                    cmd.Parameters.AddWithValue("@p0", "0001")
                    cmd.Parameters.AddWithValue("@p1", 1)
                    cmd.Parameters.AddWithValue("@p2", tekiyo)
                    Using reader As SqlDataReader = cmd.ExecuteReader()
                        While reader.Read()
                            written.Add(New Object() {CDate(reader(0)), CInt(reader(1)), CInt(reader(2)), CDec(reader(3)), CBool(reader(4))})
                        End While
                    End Using
                End Using
            Finally
                Using cmd As New SqlCommand("DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = @p0 AND NaibuID = @p1 AND Tekiyo = @p2", con)
                    cmd.Parameters.AddWithValue("@p0", "0001")
                    cmd.Parameters.AddWithValue("@p1", 1)
                    cmd.Parameters.AddWithValue("@p2", tekiyo)
                    cmd.ExecuteNonQuery()
                End Using
                If balancesBefore = 0 Then
                    Using cmd As New SqlCommand("DELETE FROM M_ZaiKamokuZandaka WHERE JimushoID = '0001' AND NaibuID = 1", con)
                        cmd.ExecuteNonQuery()
                    End Using
                End If
                File.Delete(csv)
            End Try
        End Using
        Assert.Empty(job.Errors)
        Dim voucher As Object() = Assert.Single(written)
        Assert.Equal(New Object() {New Date(2026, 4, 21), 1, 5, 7777D, False}, voucher)
    End Sub

    ''' <summary>
    ''' 13-55 with a file whose line dates 2026/04/31: the import refuses it and its error list (frmZaiSpShiwakeDataErrorList)
    ''' shows the line under headings in words, the reason under エラー内容 and each value under its own heading; after its
    ''' 終了 (F12), 13-55 opens again from the menu and, given the file again, lists the line again.
    ''' </summary>
    <Fact>
    Public Sub AFileLineWithAWrongDateIsListedUnderItsHeadings()
        Dim csv As String = Path.Combine(Path.GetTempPath(), "bimport" & Guid.NewGuid().ToString("N") & ".csv")
        File.WriteAllText(csv, "削除フラグ,年月日,借方勘定科目コード,貸方勘定科目コード,金額,摘要" & vbCrLf &
                               ",20260431,111,511,7777,B import wrong date" & vbCrLf, Text.Encoding.GetEncoding("shift_jis"))
        Dim headings As String = Nothing, shown As String = Nothing, reopened As String = Nothing
        Dim job As New BMenuJob(Function(f)
                                    If f.Name <> "frmZaiSpImportDataShitei" Then Return False
                                    f.Controls.Find("txtImportDataShiteiPath", True).Single().Text = csv
                                    DirectCast(f.Controls.Find("btnOK", True).Single(), Button).PerformClick()
                                    Return True
                                End Function)
        Try
            job.Run("mnuSpShiwakeDataImport", Sub(screen)
                                                  Dim list As Form = Application.OpenForms.Cast(Of Form)().Single(Function(f) f.Name = "frmZaiSpShiwakeDataErrorList")
                                                  Dim view As DataGridView = BMenuJob.GridView(list.Controls.Find("dgdShiwakeErrorList", True).Single())
                                                  headings = String.Join(" ", view.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).Select(Function(c) c.HeaderText))
                                                  shown = String.Join("|", {0, 3, 4, 5, 7, 8, 10}.Select(Function(c) CStr(view(c, 0).FormattedValue)))
                                                  BMenuJob.Press(list, 12)
                                                  Dim again As Form = job.Open("mnuSpShiwakeDataImport")
                                                  reopened = If(again Is Nothing, "no screen; messages: " & String.Join(" | ", job.Messages),
                                                                again.Name & ": " & CStr(BMenuJob.GridView(again.Controls.Find("dgdShiwakeErrorList", True).Single())(0, 0).FormattedValue))
                                              End Sub)
        Finally
            File.Delete(csv)
        End Try
        Assert.Empty(job.Errors)
        Assert.Equal("エラー内容 行番号 伝票No. 年月日 借方科目 科目名・補助名 消費税区分等 貸方科目 科目名・補助名 消費税区分等 金額", headings)
        Assert.Equal("日付が正しくありません。|20260431|111|現金|511|売上高|7777", shown)
        Assert.Equal("frmZaiSpShiwakeDataErrorList: 日付が正しくありません。", reopened)
    End Sub

End Class
