Imports System.Data.SqlClient
Imports System.Reflection
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Sw.UI

Namespace UI

    ''' <summary>
    ''' The journal entry screen (mnuSwShiwakeInput, frmZaiSwZaimu2Input), opened by the menu button: with the
    ''' month of May chosen on its month selector, a voucher typed into its input area (number 77, 12 May, debit 131, credit 111,
    ''' 7,777) and confirmed is written to the vouchers when the screen closes (its Closing runs WriteDB), and
    ''' can be read back; the closed screen leaves no client lock behind.
    ''' </summary>
    <Collection("Database")>
    Public Class M2SwShiwakeInputTests
        Private ReadOnly ui As MenuJobTests.MenuThread = UiThread.Common

        <Fact>
        Public Sub AVoucherEnteredOnTheScreenIsSaved()
            Dim saved As Object(,) = Nothing
            Dim locksLeft As Integer = 0
            Try
                Dim failure As String = ui.Run(Function()
                                                   Dim menu As frmZaiFwMenu = Program.CreateMenu()
                                                   Try
                                                       menu.Show()
                                                       Application.DoEvents()
                                                       menu.ButtonClick(New ZaiFwMenuButton() With {.MenuID = "mnuSwShiwakeInput"}, EventArgs.Empty)
                                                       Application.DoEvents()
                                                       Dim f As frmZaiSwZaimu2Input = Application.OpenForms.OfType(Of frmZaiSwZaimu2Input)().FirstOrDefault()
                                                       If f Is Nothing Then Return "the menu opened no journal screen"
                                                       Click(CType(f.Controls.Find("Button2", True).Single(), Control))
                                                       Application.DoEvents()
                                                       For Each typed In {({"txtDenpyoNumber", "77"}), ({"txtDenpyoDateMonth", "5"}), ({"txtDenpyoDateDay", "12"}),
                                                                          ({"uclKariKamokuCode", "131"}), ({"uclKashiKamokuCode", "111"}), ({"txtKingaku", "7777"})}
                                                           TypeInto(CType(Field(f, typed(0)), Control), typed(1))
                                                       Next
                                                       CType(Field(f, "uclTekiyo"), Control).Focus()
                                                       Application.DoEvents()
                                                       CType(Field(f, "btnBaseAffirmation"), Button).PerformClick()
                                                       Application.DoEvents()
                                                       f.Close()
                                                       Application.DoEvents()
                                                       Return Nothing
                                                   Finally
                                                       ui.CloseMenu()
                                                       If Not menu.IsDisposed Then
                                                           menu.Close()
                                                           If Not menu.IsDisposed Then menu.ReleaseExclusion() : menu.Dispose()
                                                       End If
                                                   End Try
                                               End Function, TimeSpan.FromSeconds(120))
                Assert.True(failure Is Nothing, failure)
                saved = Vouchers()
            Finally
                Using con = Jalnorex.Ixvorio.Framework.DataAccess.Connection.Create("Pap05DB")
                    con.Open()
                    Dim cmd As New SqlCommand("DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND Kingaku = @Kingaku", con)
                    cmd.Parameters.AddWithValue("@JimushoID", "0001")
                    cmd.Parameters.AddWithValue("@NaibuID", 1)
                    cmd.Parameters.AddWithValue("@Kingaku", 7777)
                    cmd.ExecuteNonQuery()
                    ' A voucher confirmed but not written by the close stays in the entry table; it goes too.
                    cmd.CommandText = "DELETE FROM T_ZaiShiwakeDenpyoTemp WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND Kingaku = @Kingaku"
                    cmd.ExecuteNonQuery()
                    ' The journal screen's client lock (DetailesFuncID "ZaiF") must be gone with its close; one left by a close
                    ' that stopped is counted, then removed, so that later screens of the client can open.
                    cmd.CommandText = "SELECT COUNT(*) FROM T_FwkExclusion WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND DetailesFuncID = 'ZaiF'"
                    locksLeft = CInt(cmd.ExecuteScalar())
                    cmd.CommandText = "DELETE FROM T_FwkExclusion WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND DetailesFuncID = 'ZaiF'"
                    cmd.ExecuteNonQuery()
                End Using
            End Try
            Assert.Equal(0, locksLeft)
            Assert.Equal(1, saved.GetLength(0))
            Assert.Equal(New Date(2026, 5, 12), CDate(saved(0, 0)))
            Assert.Equal(2, CInt(saved(0, 1)))
            Assert.Equal(1, CInt(saved(0, 2)))
        End Sub

        ''' <summary>The client's vouchers of 7,777: date, debit and credit account.</summary>
        Private Shared Function Vouchers() As Object(,)
            Dim rows As New List(Of Object())
            Using con = Jalnorex.Ixvorio.Framework.DataAccess.Connection.Create("Pap05DB")
                con.Open()
                Dim cmd As New SqlCommand("SELECT DenpyoDate, KariKamokuNaibuID, KashiKamokuNaibuID FROM M_ZaiShiwakeDenpyo WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND Kingaku = @Kingaku AND DeleteKbn = 0", con)
                cmd.Parameters.AddWithValue("@JimushoID", "0001")
                cmd.Parameters.AddWithValue("@NaibuID", 1)
                cmd.Parameters.AddWithValue("@Kingaku", 7777)
                Using r = cmd.ExecuteReader()
                    While r.Read()
                        rows.Add({r(0), r(1), r(2)})
                    End While
                End Using
            End Using
            Dim result(rows.Count - 1, 2) As Object
            For i As Integer = 0 To rows.Count - 1
                For j As Integer = 0 To 2
                    result(i, j) = rows(i)(j)
                Next
            Next
            Return result
        End Function

        ''' <summary>A control of the screen by its name (the screen's fields are Friend to its part).</summary>
        Private Shared Function Field(f As Form, name As String) As Object
            Return f.GetType().GetProperty(name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).GetValue(f)
        End Function

        ''' <summary>Types the text into the field as a user does (the box counts as edited); the next field's Focus leaves it, which validates it.</summary>
        Private Shared Sub TypeInto(c As Control, text As String)
            c.Focus()
            Application.DoEvents()
            c.Text = text
            Dim modified = c.GetType().GetProperty("Modified")
            If modified IsNot Nothing AndAlso modified.CanWrite Then modified.SetValue(c, True)
            Application.DoEvents()
        End Sub

        ''' <summary>A left click on the control, with the pointer over it (the month selector reads the pointer).</summary>
        Private Shared Sub Click(c As Control)
            Cursor.Position = c.PointToScreen(New System.Drawing.Point(c.Width \ 2, c.Height \ 2))
            Dim e As New MouseEventArgs(MouseButtons.Left, 1, c.Width \ 2, c.Height \ 2, 0)
            GetType(Control).GetMethod("OnMouseDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {e})
            GetType(Control).GetMethod("OnMouseUp", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {e})
        End Sub

    End Class

End Namespace
