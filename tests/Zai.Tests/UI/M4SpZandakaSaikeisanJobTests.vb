' Drives the balance recalculation screen end to end against the database. The test inserts one
' journal voucher, opens the screen on the UI thread the way the menu does, and reads the rebuilt
' balance rows back over the same open connection. Scalar, Exec and AddKeys bind one fixed key
' set, so every statement, cleanup included, is scoped to the same client and voucher serial.
' Cleanup runs in Finally before any assert, so a failing run still removes what it wrote.
Imports System.Data.SqlClient
Imports System.Threading
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI

''' <summary>
''' The balance recalculation job of 019 (mnuSpZandakaSaikeisan, frmZaiSpZandakaSaikeisan): F10 from the first
''' month rebuilds the stored account balances of the current year from the journal, so a voucher of the first
''' month (現金 1,000 / 売上高 1,000) gives 現金 a month-1 debit total of 1,000 and 売上高 a month-1 credit total of
''' 1,000 (M_ZaiKamokuZandaka, KiKbn 1). The voucher and the balance rows (none before the test) are deleted at the
''' end.
''' </summary>
<Collection("Database")>
Public Class M4SpZandakaSaikeisanJobTests

    Private Const SerialNumber As Integer = 99401

    <Fact>
    Public Sub F10RebuildsTheBalancesFromTheJournal()
        Dim rowsBefore As Integer
        Dim kari As Object = Nothing
        Dim kashi As Object = Nothing
        Dim errors As New List(Of String)()
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            ' Counted before anything is written: a nonzero count fails the test at the end and
            ' also stops cleanup from deleting balance rows the test did not create.
            rowsBefore = CInt(Scalar(con, "SELECT COUNT(*) FROM M_ZaiKamokuZandaka WHERE JimushoID = @p0 AND NaibuID = @p1"))
            Try
                ' Account internal ID 1 is the debit side and 5 the credit side; @p3 supplies the
                ' voucher date, whose month (4) matches the start month set on the screen below.
                Exec(con, "INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoDate, KariKamokuNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku) VALUES (@p0, @p1, @p2, 0, '0', @p3, 1, 1000, 5, 1000, 1000)")
                UiThread.Run(Sub()
                                 ' Exceptions raised on the UI thread reach
                                 ' Application.ThreadException instead of leaving UiThread.Run, so
                                 ' they are collected here and asserted empty later.
                                 Dim onError As ThreadExceptionEventHandler = Sub(s, e) errors.Add(e.Exception.ToString())
                                 AddHandler Application.ThreadException, onError
                                 Dim menu As frmZaiFwMenu = Program.CreateMenu()
                                 Dim opened As Form = Nothing
                                 Try
                                     menu.Show()
                                     Application.DoEvents()
                                     ' Snapshot of the open forms, so the new screen is found by
                                     ' being absent from it, not by its name alone.
                                     Dim before As Form() = Application.OpenForms.Cast(Of Form)().ToArray()
                                     FormController.Instance.Open("frmZaiSpZandakaSaikeisan", menu, Nothing)
                                     Application.DoEvents()
                                     opened = Application.OpenForms.Cast(Of Form)().First(Function(f) Not before.Contains(f) AndAlso f.Name = "frmZaiSpZandakaSaikeisan")
                                     ' Start month 4 is the voucher's month, so the rebuild covers
                                     ' it.
                                     DirectCast(opened.Controls.Find("uclStartMonth", True).Single(), ZaiFwTsukiAppointTextEditor).DBValue = 4
                                     DirectCast(opened.Controls.Find("uclBaseFunction", True).Single(), JalnorexFunctionControl).PerformFunctionKey(10, False)
                                     Application.DoEvents()
                                 Finally
                                     ' Close may already dispose the form, hence the second
                                     ' IsDisposed check; DoEvents in between lets the close events
                                     ' run first.
                                     If opened IsNot Nothing AndAlso Not opened.IsDisposed Then opened.Close()
                                     Application.DoEvents()
                                     If opened IsNot Nothing AndAlso Not opened.IsDisposed Then opened.Dispose()
                                     menu.Close()
                                     Application.DoEvents()
                                     ' Removed last so exceptions raised while the forms close are
                                     ' still collected.
                                     RemoveHandler Application.ThreadException, onError
                                 End Try
                             End Sub)
                ' Read after the UI run returns, so the rebuild has finished; suffix 1 is the
                ' first month's debit total.
                kari = Scalar(con, "SELECT KarikataHasseiGaku1 FROM M_ZaiKamokuZandaka WHERE JimushoID = @p0 AND NaibuID = @p1 AND KiKbn = '1' AND KamokuNaibuID = 1")
                kashi = Scalar(con, "SELECT KashikataHasseiGaku1 FROM M_ZaiKamokuZandaka WHERE JimushoID = @p0 AND NaibuID = @p1 AND KiKbn = '1' AND KamokuNaibuID = 5")
            Finally
                Exec(con, "DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = @p0 AND NaibuID = @p1 AND SerialNumber = @p2")
                ' Only when the client had no balance rows before the test.
                If rowsBefore = 0 Then Exec(con, "DELETE FROM M_ZaiKamokuZandaka WHERE JimushoID = @p0 AND NaibuID = @p1")
            End Try
        End Using
        Assert.Equal(0, rowsBefore)
        Assert.Empty(errors)
        Assert.Equal(1000D, CDec(kari))
        Assert.Equal(1000D, CDec(kashi))
    End Sub

    Private Shared Function Scalar(ByVal con As SqlConnection, ByVal sql As String) As Object
        Using cmd As New SqlCommand(sql, con)
            AddKeys(cmd)
            Return cmd.ExecuteScalar()
        End Using
    End Function

    Private Shared Sub Exec(ByVal con As SqlConnection, ByVal sql As String)
        Using cmd As New SqlCommand(sql, con)
            AddKeys(cmd)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Private Shared Sub AddKeys(ByVal cmd As SqlCommand)
        cmd.Parameters.AddWithValue("@p0", "0001")
        cmd.Parameters.AddWithValue("@p1", 1)
        cmd.Parameters.AddWithValue("@p2", SerialNumber)
        cmd.Parameters.AddWithValue("@p3", New Date(2026, 4, 15))
    End Sub

End Class
