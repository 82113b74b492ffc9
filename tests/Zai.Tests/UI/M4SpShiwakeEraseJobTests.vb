' Tests drive the voucher erase screen through BMenuJob and check the database afterwards. Each
' test seeds or types its own vouchers for office "0001", internal ID 1. It then runs the screen
' with the chosen options and F10, and reads back what is left through the same open connection.
' Its rows are deleted in Finally, so later tests in the Database collection do not see them. The
' last two tests answer No to the "can't be brought back" warning. Exec binds its values
' positionally as @p0, @p1 and so on.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess

''' <summary>
''' The voucher erase job of 019 (mnuSpShiwakeErase, frmZaiSpShiwakeErase): with "deleted vouchers" and "all
''' vouchers" chosen, F10 answered Yes erases the client's vouchers marked deleted and keeps its live ones. Both
''' vouchers are this test's own (a live one and a deleted one of the first month) and are removed at the end.
''' </summary>
<Collection("Database")>
Public Class M4SpShiwakeEraseJobTests

    ''' <summary>
    ''' Serial numbers of the vouchers inserted here. The first test uses both, the third reuses
    ''' LiveSerial, and cleanup deletes by them.
    ''' </summary>
    Private Const LiveSerial As Integer = 99411
    Private Const DeletedSerial As Integer = 99412

    ''' <summary>
    ''' Both vouchers are dated 2026-04-20 and only DeleteKbn differs, so the erase's choice can
    ''' rest only on the deleted mark.
    ''' </summary>
    <Fact>
    Public Sub F10ErasesTheDeletedVouchersOnly()
        Dim left As New List(Of Integer)()
        Dim job As New BMenuJob(Function(f) False)
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            Try
                ' Deleted 0 gives a live voucher and 1 one marked deleted. Debit 1 and credit 5
                ' are both 500, so each voucher balances.
                For Each v In {New With {.Serial = LiveSerial, .Deleted = 0}, New With {.Serial = DeletedSerial, .Deleted = 1}}
                    Exec(con, "INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoDate, KariKamokuNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku) VALUES (@p0, @p1, @p2, @p3, '0', @p4, 1, 500, 5, 500, 500)",
                         "0001", 1, v.Serial, v.Deleted, New Date(2026, 4, 20))
                Next
                ' The start question (Zai_Con_DenpyoClearStart) is answered Yes, as the user does.
                job.Run("mnuSpShiwakeErase", Sub(screen)
                                                 ' optEraseObject1 picks "deleted vouchers" and
                                                 ' optAllDelete0 picks "all vouchers". F10 then
                                                 ' starts the erase, and the job answers its
                                                 ' question.
                                                 DirectCast(screen.Controls.Find("optEraseObject1", True).Single(), RadioButton).PerformClick()
                                                 DirectCast(screen.Controls.Find("optAllDelete0", True).Single(), RadioButton).PerformClick()
                                                 BMenuJob.Press(screen, 10)
                                             End Sub)
                ' Only the two seeded serials are counted, so other vouchers in the database do
                ' not affect the result. The expected result is just LiveSerial.
                Using cmd As New SqlCommand("SELECT SerialNumber FROM M_ZaiShiwakeDenpyo WHERE JimushoID = @p0 AND NaibuID = @p1 AND SerialNumber IN (@p2, @p3)", con)
                    cmd.Parameters.AddWithValue("@p0", "0001")
                    cmd.Parameters.AddWithValue("@p1", 1)
                    cmd.Parameters.AddWithValue("@p2", LiveSerial)
                    cmd.Parameters.AddWithValue("@p3", DeletedSerial)
                    Using reader As SqlDataReader = cmd.ExecuteReader()
                        While reader.Read()
                            left.Add(CInt(reader(0)))
                        End While
                    End Using
                End Using
            Finally
                ' Deletes both serials whether or not the erase removed them, so a failed run
                ' leaves nothing behind.
                Exec(con, "DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = @p0 AND NaibuID = @p1 AND SerialNumber IN (@p2, @p3)", "0001", 1, LiveSerial, DeletedSerial)
            End Try
        End Using
        ' job.Errors holds any exceptions the screens raised; an empty list means the run itself
        ' did not fail.
        Assert.Empty(job.Errors)
        Assert.Equal(New Integer() {LiveSerial}, left.ToArray())
    End Sub

    ''' <summary>
    ''' With "journal vouchers" and month 4 chosen, F10 answered Yes to the start and No to the warning that erased vouchers
    ''' can't be brought back erases the month's vouchers: one typed in 02-31 first (No. 79, 4/20, 131 to 511, 500).
    ''' </summary>
    <Fact>
    Public Sub F10ErasesTheChosenMonthsVouchers()
        ' job is declared first because the lambda reads job.Messages, which it can only reach
        ' through the captured variable once job is assigned. The check applies only to forms that
        ' are not FormBase and whose latest message contains 元に戻せません. For those, AndAlso calls
        ' BMenuJob.No(f), and No is the answer.
        Dim job As BMenuJob = Nothing
        job = New BMenuJob(Function(f) Not TypeOf f Is Jalnorex.Ixvorio.Framework.UI.FormBase AndAlso job.Messages.Last().Contains("元に戻せません") AndAlso BMenuJob.No(f))
        Dim typed As Object = Nothing, left As Object
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            Try
                ' The voucher is first typed on the journal input screen (mnuSwShiwakeInput), so
                ' it is stored with whatever that screen writes.
                job.Run("mnuSwShiwakeInput", Sub(input)
                                                 Dim selector = input.Controls.Find("GetsujiSelector1", True).Single()
                                                 ' Button01SelectState is read by reflection. If the
                                                 ' first month button isn't selected, it is clicked
                                                 ' so the typed date falls in a selected month.
                                                 If Not CBool(selector.GetType().GetProperty("Button01SelectState").GetValue(selector)) Then
                                                     J02SwJobTests.ClickMonth(input.Controls.Find("Button1", True).Single())
                                                 End If
                                                 ' Fields are separated by "~": No. 79, month 4, day
                                                 ' 20, debit 131, credit 511, amount 500.
                                                 J02SwJobTests.Keyboard(input, "79~4~20~131~511~500~")
                                                 BMenuJob.Press(input, 10)
                                                 BMenuJob.Press(input, 12)
                                                 ' Count should be 1 here, which shows the voucher
                                                 ' was stored before the erase runs.
                                                 typed = Count(con)
                                                 ' The erase screen opens inside the same job run,
                                                 ' after the input screen.
                                                 Dim screen As Form = job.Open("mnuSpShiwakeErase")
                                                 ' optEraseObject0 picks journal vouchers and
                                                 ' optAllDelete1 restricts the erase to one month.
                                                 ' Month 4 goes into the inner txtTsukiAppoint box.
                                                 DirectCast(screen.Controls.Find("optEraseObject0", True).Single(), RadioButton).PerformClick()
                                                 DirectCast(screen.Controls.Find("optAllDelete1", True).Single(), RadioButton).PerformClick()
                                                 BMenuJob.Type(screen.Controls.Find("uclMonth", True).Single().Controls.Find("txtTsukiAppoint", True).Single(), "4")
                                                 BMenuJob.Press(screen, 10)
                                             End Sub)
                left = Count(con)
            Finally
                ' The input screen assigns the serial, so cleanup matches on No. 79 and amount
                ' 500. History rows and 'ZaiF' rows in T_FwkExclusion are cleared too.
                Exec(con, "DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = @p0 AND NaibuID = @p1 AND DenpyoNumber = 79 AND Kingaku = 500", "0001", 1)
                Exec(con, "DELETE FROM M_ZaiHistory WHERE JimushoID = @p0 AND NaibuID = @p1 AND DenpyoNumber = 79 AND Kingaku = 500", "0001", 1)
                Exec(con, "DELETE FROM T_FwkExclusion WHERE JimushoID = @p0 AND NaibuID = @p1 AND DetailesFuncID = 'ZaiF'", "0001", 1)
            End Try
        End Using
        Assert.Empty(job.Errors)
        Assert.Equal(1, CInt(typed))
        ' The recorded messages are shown if the voucher survived.
        Assert.True(CInt(left) = 0, String.Join(" | ", job.Messages))
    End Sub

    ''' <summary>
    ''' As above, the month's voucher one that has no history row yet (No. 78, 4/20, 131 to 511, 500, stored without the
    ''' journal screens): it is erased, its history starting at 1.
    ''' </summary>
    <Fact>
    Public Sub F10ErasesTheChosenMonthsVoucherWithoutHistory()
        Dim job As BMenuJob = Nothing
        job = New BMenuJob(Function(f) Not TypeOf f Is Jalnorex.Ixvorio.Framework.UI.FormBase AndAlso job.Messages.Last().Contains("元に戻せません") AndAlso BMenuJob.No(f))
        Dim left As Object, renban As Object
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            Try
                ' DenpyoNumber 78 is inserted directly, so no M_ZaiHistory row exists for it
                ' before the erase.
                Exec(con, "INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoNumber, DenpyoDate, KariKamokuNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku) VALUES (@p0, @p1, @p2, 0, '0', 78, @p3, 2, 500, 5, 500, 500)",
                     "0001", 1, LiveSerial, New Date(2026, 4, 20))
                job.Run("mnuSpShiwakeErase", Sub(screen)
                                                 DirectCast(screen.Controls.Find("optEraseObject0", True).Single(), RadioButton).PerformClick()
                                                 DirectCast(screen.Controls.Find("optAllDelete1", True).Single(), RadioButton).PerformClick()
                                                 BMenuJob.Type(screen.Controls.Find("uclMonth", True).Single().Controls.Find("txtTsukiAppoint", True).Single(), "4")
                                                 BMenuJob.Press(screen, 10)
                                             End Sub)
                left = Db.Scalar("SELECT COUNT(*) FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber = @p0", LiveSerial)
                ' Renban is read after the erase; the expected value is 1 because the erase writes
                ' this voucher's first history row.
                renban = Db.Scalar("SELECT Renban FROM M_ZaiHistory WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber = @p0", LiveSerial)
            Finally
                Exec(con, "DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = @p0 AND NaibuID = @p1 AND SerialNumber = @p2", "0001", 1, LiveSerial)
                Exec(con, "DELETE FROM M_ZaiHistory WHERE JimushoID = @p0 AND NaibuID = @p1 AND SerialNumber = @p2", "0001", 1, LiveSerial)
            End Try
        End Using
        Assert.Empty(job.Errors)
        Assert.True(CInt(left) = 0, String.Join(" | ", job.Messages))
        Assert.Equal(1, CInt(renban))
    End Sub

    ''' <summary>
    ''' Returns the ExecuteScalar result as Object, which callers convert with CInt. It counts by
    ''' No. 79 and amount 500, the same key the cleanup uses.
    ''' </summary>
    Private Shared Function Count(ByVal con As SqlConnection) As Object
        Using cmd As New SqlCommand("SELECT COUNT(*) FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND DenpyoNumber = 79 AND Kingaku = 500", con)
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
