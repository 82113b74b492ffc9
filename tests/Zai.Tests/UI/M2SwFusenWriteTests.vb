Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess

''' <summary>
''' 02-31's sticky notes (付箋) through the month's write: a note put on a voucher with the screen's keys is kept in the
''' journal's notes (M_ZaiFusen) when the month is written, shows again when the screen is opened again, and a change or
''' a removal (はがす) of it is written the same way.
''' </summary>
<Collection("Database")>
Public Class M2SwFusenWriteTests

    ''' <summary>
    ''' April chosen, a voucher typed (No. 86, 4/15, 支払手数料 741 to 現金 111, 8,686), Space on its 付箋 opens the note: F2
    ''' (赤), MEMO typed, F10 (登録); the voucher confirmed (F10) and April clicked (the write). The screen closed (F12) and
    ''' opened again, the voucher brought back by 伝票番号 (F11) shows its note red with MEMO; changed there to yellow (F3)
    ''' with MEMO2 and written, the journal's note is colour 2 with MEMO2; peeled off (F11 はがす, Yes) and written, the
    ''' voucher has no note.
    ''' </summary>
    <Fact>
    Public Sub ANoteAddedChangedAndRemovedIsWrittenWithTheMonth()
        Dim shown As String = Nothing, changed As String = Nothing, removed As String = "not read", stage As String = "add"
        Dim job As New BMenuJob(Function(f)
                                    If TypeOf f Is Jalnorex.Ixvorio.Zai.Sw.UI.frmZaiSwDenpyoNumberSearch Then
                                        J02SwJobTests.Keyboard(f, "86")
                                        DirectCast(f.Controls.Find("btnOK", True).Single(), Button).PerformClick()
                                        Return True
                                    End If
                                    Dim note = TryCast(f, Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwClipNote)
                                    If note Is Nothing Then Return False
                                    Dim text As Control = f.Controls.Find("txtNote", True).Single()
                                    If stage = "add" Then
                                        M2SwJournalScreensTests.PressKey(text, Keys.F2)
                                        BMenuJob.Type(text, "MEMO")
                                    ElseIf stage = "change" Then
                                        shown = CInt(note.BackColorMode).ToString() & " " & text.Text
                                        M2SwJournalScreensTests.PressKey(text, Keys.F3)
                                        J02SwJobTests.TypeInto(text, "MEMO2")
                                    Else
                                        M2SwJournalScreensTests.PressKey(text, Keys.F11)
                                        Return True
                                    End If
                                    M2SwJournalScreensTests.PressKey(text, Keys.F10)
                                    Return True
                                End Function)
        Try
            job.Run("mnuSwShiwakeInput", Sub(screen)
                                             Dim april As Control = J02SwJobTests.ChooseApril(screen)
                                             J02SwJobTests.Keyboard(screen, "86~4~15~741~111~8686~")
                                             M2SwJournalScreensTests.PressKey(screen.Controls.Find("uclFusen", True).Single(), Keys.Space)
                                             BMenuJob.Press(screen, 10)
                                             J02SwJobTests.ClickMonth(april)
                                             BMenuJob.Press(screen, 12)
                                             Dim again As Form = job.Open("mnuSwShiwakeInput")
                                             For Each s As String In {"change", "remove"}
                                                 stage = s
                                                 april = J02SwJobTests.ChooseApril(again)
                                                 BMenuJob.Press(again, 11)
                                                 M2SwJournalScreensTests.PressKey(again.Controls.Find("uclFusen", True).Single(), Keys.Space)
                                                 BMenuJob.Press(again, 10)
                                                 J02SwJobTests.ClickMonth(april)
                                                 If stage = "change" Then changed = Note() Else removed = Note()
                                             Next
                                         End Sub)
        Finally
            Using con As SqlConnection = Connection.Create("Pap05DB")
                con.Open()
                J02GtOutputJobTests.Exec(con, "DELETE FROM M_ZaiFusen WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber IN (SELECT SerialNumber FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND DenpyoNumber = 86 AND Kingaku = 8686)")
                J02GtOutputJobTests.Exec(con, "DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND DenpyoNumber = 86 AND Kingaku = 8686")
                J02GtOutputJobTests.Exec(con, "DELETE FROM T_ZaiFusenTemp WHERE JimushoID = '0001' AND NaibuID = 1 AND DenpyoKanriNumber IN (SELECT DenpyoKanriNumber FROM T_ZaiShiwakeDenpyoTemp WHERE JimushoID = '0001' AND NaibuID = 1 AND DenpyoNumber = 86 AND Kingaku = 8686)")
                J02GtOutputJobTests.Exec(con, "DELETE FROM T_ZaiShiwakeDenpyoTemp WHERE JimushoID = '0001' AND NaibuID = 1 AND DenpyoNumber = 86 AND Kingaku = 8686")
                J02GtOutputJobTests.Exec(con, "DELETE FROM T_FwkExclusion WHERE JimushoID = '0001' AND NaibuID = 1 AND DetailesFuncID = 'ZaiF'")
            End Using
        End Try
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
        Assert.Equal("1 MEMO", shown)
        Assert.Equal("2 MEMO2", changed)
        Assert.Null(removed)
    End Sub

    ''' <summary>
    ''' April chosen, a moment later one click on the 付箋 button opens the note (closed again unchanged).
    ''' </summary>
    <Fact>
    Public Sub AClickOnTheNoteButtonOpensTheNote()
        Dim shown As Boolean = False
        Dim job As New BMenuJob(Function(f)
                                    If TypeOf f Is Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwClipNote Then shown = True
                                    Return False
                                End Function)
        job.Run("mnuSwShiwakeInput", Sub(screen)
                                         J02SwJobTests.ChooseApril(screen)
                                         Threading.Thread.Sleep(600)
                                         DirectCast(screen.Controls.Find("uclFusen", True).Single(), Button).PerformClick()
                                         Application.DoEvents()
                                     End Sub)
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
        Assert.True(shown, "the note did not open")
    End Sub

    ''' <summary>The journal's note of voucher No. 86 (colour and text), Nothing when it has none.</summary>
    Private Shared Function Note() As String
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            Using r As SqlDataReader = New SqlCommand("SELECT F.FusenColorKbn, F.FusenText FROM M_ZaiFusen AS F JOIN M_ZaiShiwakeDenpyo AS D ON D.JimushoID = F.JimushoID AND D.NaibuID = F.NaibuID AND D.SerialNumber = F.SerialNumber WHERE D.JimushoID = '0001' AND D.NaibuID = 1 AND D.DenpyoNumber = 86 AND D.Kingaku = 8686", con).ExecuteReader()
                If Not r.Read() Then Return Nothing
                Return Convert.ToString(r(0)) & " " & Convert.ToString(r(1))
            End Using
        End Using
    End Function

End Class
