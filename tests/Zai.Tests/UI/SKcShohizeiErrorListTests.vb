' Runs the consumption-tax error check on one voucher written through ZaiShiwakeDenpyoDac and
' checks what the list screen holds and shows. A typed dataset row is built and inserted; the menu
' job's form callback answers the period dialog; the screen lambda reads the listed serial
' numbers, the voucher's grid row and its formatted amount, then presses F9, and the same callback
' records the output dialog's guide text. The voucher is deleted in Finally whatever the job does.
Imports System.Reflection
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Kc.UI

Namespace UI

    ''' <summary>
    ''' The consumption-tax error check (mnuKcShohizeiErrorList, frmZaiKcShohizeiErrorList): its period dialog
    ''' answered with May to May and OK, the screen lists the month's voucher whose debit tax category is none of the
    ''' client's (50), among its error vouchers, in a section list that shows all its rows (the heading over the sections
    ''' names the columns) and the amount with a thousands separator; its F9 output dialog shows its guide text.
    ''' </summary>
    <Collection("Database")>
    Public Class SKcShohizeiErrorListTests

        <Fact>
        Public Sub TheMonthsVoucherWithAnUnknownTaxCategoryIsListed()
            Dim ds As New ZaiShiwakeDenpyoData()
            Dim row = ds.M_ZaiShiwakeDenpyo.NewM_ZaiShiwakeDenpyoRow()
            ' DeleteKbn False and KessanKbn "0" keep the row among the vouchers the check reads;
            ' serial 9871 is what the listed array and the cleanup use.
            row.JimushoID = "0001" : row.NaibuID = 1 : row.SerialNumber = 9871 : row.DeleteKbn = False : row.KessanKbn = "0"
            row.DenpyoDate = New Date(2026, 5, 21) : row.KariKamokuNaibuID = 7 : row.KashiKamokuNaibuID = 2
            ' Debit tax category 50 is the one the check must flag.
            row.KariKazeiKbn = 50 : row.KashiKazeiKbn = 0 : row.KariZeiritsuKbn = "0" : row.KashiZeiritsuKbn = "0"
            ' Tekiyo "kc error" is the text the grid row is found by.
            row.KariInputKbn = "0" : row.KashiInputKbn = "0" : row.Kingaku = 4321 : row.Tekiyo = "kc error" : row.InputSortNumber = 9871
            ds.M_ZaiShiwakeDenpyo.AddM_ZaiShiwakeDenpyoRow(row)
            Dim listed As Integer() = Nothing
            Dim guide As String = Nothing, amount As String = Nothing
            Dim displayed As Integer, rows As Integer
            Dim job As New BMenuJob(Function(f)
                                        ' The guide is read before the type check, so it is
                                        ' captured even for the output form, which the callback
                                        ' otherwise declines.
                                        If f.Name = "frmZaiKcShohizeiErrorListOutput" Then guide = f.Controls.Find("JalnorexFixGuide1", True).Single().Controls(0).Text
                                        If TypeOf f IsNot frmZaiKcShohizeiErrorCheckKikanSettei Then Return False
                                        ' Months 5 to 5 cover the voucher's month; OK then starts
                                        ' the check.
                                        DirectCast(f.Controls.Find("uclFromCheckKikan", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 5
                                        DirectCast(f.Controls.Find("uclToCheckKikan", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 5
                                        DirectCast(f.Controls.Find("btnOK", True).Single(), Button).PerformClick()
                                        Return True
                                    End Function)
            Try
                ' InsertInfo writes the dataset's row as user zai01; the Finally deletes it by
                ' office, internal id and serial.
                Call New Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiShiwakeDenpyoDac().InsertInfo(ds, UserID:="zai01")
                job.Run("mnuKcShohizeiErrorList", Sub(screen)
                                                      Assert.IsType(Of frmZaiKcShohizeiErrorList)(screen)
                                                      ' ShohizeiErrorSerialNumber, a non-public instance
                                                      ' property, is read by reflection for the serials
                                                      ' the check found.
                                                      listed = DirectCast(GetType(frmZaiKcShohizeiErrorList).GetProperty("ShohizeiErrorSerialNumber", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(screen), Integer())
                                                      ' Searches every dgdShiwakeErrorList grid on the
                                                      ' screen, one per section, for the row whose column
                                                      ' 10 shows "kc error"; First throws if no section
                                                      ' holds it.
                                                      Dim line = screen.Controls.Find("dgdShiwakeErrorList", True).SelectMany(Function(g) BMenuJob.GridView(g).Rows.Cast(Of DataGridViewRow)()).First(Function(r) Convert.ToString(r.Cells(10).FormattedValue) = "kc error")
                                                      ' DisplayedRowCount(False) counts only fully shown
                                                      ' rows, so it equals RowCount only when the
                                                      ' section's list shows every row without scrolling.
                                                      displayed = line.DataGridView.DisplayedRowCount(False) : rows = line.DataGridView.RowCount
                                                      ' FormattedValue is the displayed text, so 4321 must
                                                      ' show as 4,321.
                                                      amount = Convert.ToString(line.Cells(9).FormattedValue)
                                                      ' F9 opens the output dialog, whose guide text the
                                                      ' form callback stores.
                                                      BMenuJob.Press(screen, 9)
                                                  End Sub)
            Finally
                Call New Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiShiwakeDenpyoDac().DeleteInfo("0001", 1, 9871)
            End Try
            ' The errors are joined into the failure message so that each one shows.
            Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
            Assert.Contains(9871, listed)
            Assert.True(displayed = rows, displayed & " of the list's " & rows & " rows shown")
            Assert.Equal("4,321", amount)
            Assert.Equal("消費税エラーチェックリストを出力します。出力する帳表、出力の種類と、チェック期間・実施ユーザ名・実施日時を出力するかを選んでください。", guide)
        End Sub

    End Class

End Namespace
