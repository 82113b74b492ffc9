Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.UI

''' <summary>
''' The voucher tax-category job of 019 (mnuSpShiwakeKazeiKubunSettei, frmZaiSpShiwakeKazeiKubunSettei): F10 over
''' months 4-4 of the current period, answered Yes, gives each side of the month's vouchers the tax category its
''' account sets: a voucher (現金 / 売上高) whose credit side carries no category gets 売上高's category 10. The
''' voucher is the test's own and 売上高's category is set to 10 for the test; both are put back at the end.
''' </summary>
<Collection("Database")>
Public Class BSpShiwakeKazeiKubunJobTests

    Private Const SerialNumber As Integer = 99461

    ''' <summary>13-36 opened from its menu button: the blue note in its frame holds its last line (消費税区分が設定されている仕訳は…).</summary>
    <Fact>
    Public Sub TheNoteShowsItsLastLine()
        Dim needed As Single, shown As Integer
        Dim job As New BMenuJob(Function(f) False)
        job.Run("mnuSpShiwakeKazeiKubunSettei", Sub(screen)
                                                    Dim note As Label = DirectCast(screen.Controls.Find("lblKakuteiTsuki1", True).Single(), Label)
                                                    Using g As Drawing.Graphics = note.CreateGraphics()
                                                        needed = g.MeasureString(note.Text, note.Font, note.ClientSize.Width).Height
                                                    End Using
                                                    shown = Math.Min(note.ClientSize.Height, note.Parent.ClientSize.Height - note.Top)
                                                    screen.Close()
                                                End Sub)
        Assert.Empty(job.Errors)
        Assert.True(needed <= shown, String.Format("the note needs {0} px, shows {1}", needed, shown))
    End Sub

    <Fact>
    Public Sub F10GivesTheVoucherItsAccountsTaxCategory()
        Dim kashiKazei As Object = Nothing
        Dim job As New BMenuJob(Function(f) False)
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            Dim before As Object = Scalar(con, "SELECT KazeiKbn FROM M_ZaiKanjoKamoku WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuNaibuID = 5")
            Try
                Exec(con, "UPDATE M_ZaiKanjoKamoku SET KazeiKbn = 10 WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuNaibuID = 5")
                Exec(con, "INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoDate, KariKamokuNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku) VALUES ('0001', 1, @p0, 0, '0', @p1, 1, 2000, 5, 2000, 2000)",
                     SerialNumber, New Date(2026, 4, 22))
                job.Run("mnuSpShiwakeKazeiKubunSettei", Sub(screen)
                                                            DirectCast(screen.Controls.Find("uclFromMonth", True).Single(), ZaiFwTsukiAppointTextEditor).DBValue = 4
                                                            DirectCast(screen.Controls.Find("uclToMonth", True).Single(), ZaiFwTsukiAppointTextEditor).DBValue = 4
                                                            BMenuJob.Press(screen, 10)
                                                        End Sub)
                kashiKazei = Scalar(con, "SELECT KashiKazeiKbn FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber = " & SerialNumber.ToString())
            Finally
                Exec(con, "DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber = @p0", SerialNumber)
                Exec(con, "UPDATE M_ZaiKanjoKamoku SET KazeiKbn = @p0 WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuNaibuID = 5", before)
            End Try
        End Using
        Assert.Empty(job.Errors)
        Assert.Equal(10, CInt(kashiKazei))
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
