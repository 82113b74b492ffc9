Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.UI

''' <summary>
''' The department registration of 060 (05-31 mnuBmInput, frmZaiBmInput), offered with the client's department management
''' on: a department typed into the first row (階層 0, コード, 部門名), 行追加 (F6) takes the cursor to the next blank row
''' (as its code does while the sheet has one) and keeps its caption, a second department typed there, 行挿入 (F7) on it
''' puts an empty row in its place (the department moves one row down), and 確認 saves both (M_CmmZaiKomonsakiBumonInfo)
''' and closes the screen.
''' The departments are the test's own and removed at the end.
''' </summary>
<Collection("Database")>
Public Class BBmInputJobTests

    <Fact>
    Public Sub TypedDepartmentsAreAddedAndSaved()
        Dim caption As String = Nothing
        Dim rowAfterF6 As Integer = -1
        Dim shownAfterF7 As String = Nothing
        Dim stored As New List(Of String)()
        Dim job As New BMenuJob(Function(f) False)
        Dim departments As Object()() = New Object()() {New Object() {"M_ZaiBasicInfo", "BumonKanriShiyoKbn", True}}
        Dim bumonKanri As Object() = ClientSettings.Switch(departments)
        Try
            job.Run("mnuBmInput", Sub(screen)
                                      Dim sheet = DirectCast(screen.Controls.Find("shtBumonInfo", True).Single(), JalnorexSheetEx)
                                      sheet.Focus()
                                      Application.DoEvents()
                                      TypeRow(sheet, 0, "B31", "B31営業")
                                      BMenuJob.Press(screen, 6)
                                      rowAfterF6 = sheet.ActivePosition.Row
                                      caption = DirectCast(screen.Controls.Find("uclBaseFunction", True).Single(), JalnorexFunctionControl).F6KeyText
                                      TypeRow(sheet, sheet.ActivePosition.Row, "B32", "B32管理")
                                      BMenuJob.Press(screen, 7)
                                      Dim view As DataGridView = BMenuJob.GridView(sheet)
                                      shownAfterF7 = String.Join("|", {0, 1, 10}.Select(Function(c) Convert.ToString(view(c, 1).FormattedValue) & "/" & Convert.ToString(view(c, 2).FormattedValue)))
                                      DirectCast(screen.Controls.Find("btnBaseAffirmation", True).Single(), Button).PerformClick()
                                      Application.DoEvents()
                                  End Sub)
            stored = Saved("B31", "B32")
        Finally
            Forget("B31", "B32")
            ClientSettings.Restore(departments, bumonKanri)
        End Try
        Assert.Empty(job.Errors)
        Assert.Equal(1, rowAfterF6)
        Assert.Equal("行追加", caption)
        Assert.Equal("/0|/B32|/B32管理", shownAfterF7)
        Assert.Equal(New String() {"B31 B31営業 0", "B32 B32管理 0"}, stored.ToArray())
    End Sub

    ''' <summary>
    ''' 05-31 by the keys, the screen opened again on B33 and B34: B33 typed over B34's code and Enter: 部門コードが重複しています。
    ''' (answered), Escape gives the cell B34 back, and 終了 (F12) saves B33 and B34 once each.
    ''' </summary>
    <Fact>
    Public Sub EscapedDuplicateCodeIsNotSaved()
        Dim shown As String = Nothing
        Dim stored As New List(Of String)()
        Dim job As New BMenuJob(Function(f) False)
        Dim departments As Object()() = New Object()() {New Object() {"M_ZaiBasicInfo", "BumonKanriShiyoKbn", True}}
        Dim bumonKanri As Object() = ClientSettings.Switch(departments)
        Try
            job.Run("mnuBmInput", Sub(screen)
                                      Dim sheet = DirectCast(screen.Controls.Find("shtBumonInfo", True).Single(), JalnorexSheetEx)
                                      sheet.Focus()
                                      TypeRow(sheet, 0, "B33", "B33営業")
                                      TypeRow(sheet, 1, "B34", "B34総務")
                                      DirectCast(screen.Controls.Find("btnBaseAffirmation", True).Single(), Button).PerformClick()
                                      Application.DoEvents()
                                      Dim again As Form = job.Open("mnuBmInput")
                                      sheet = DirectCast(again.Controls.Find("shtBumonInfo", True).Single(), JalnorexSheetEx)
                                      sheet.Focus()
                                      sheet.ActivePosition = New GrapeCity.Win.ElTabelle.Position(1, 1)
                                      J02SwJobTests.Keyboard(again, "B33~^")
                                      shown = sheet(1, 1).Text
                                      U2AcrossScreensTests.KeyToFocused(again, Keys.F12)
                                  End Sub)
            stored = Saved("B33", "B34")
        Finally
            Forget("B33", "B34")
            ClientSettings.Restore(departments, bumonKanri)
        End Try
        Assert.Empty(job.Errors)
        Assert.Contains(job.Messages, Function(m) m.Contains("部門コードが重複しています"))
        Assert.Equal("B34", shown)
        Assert.Equal(New String() {"B33 B33営業 0", "B34 B34総務 0"}, stored.ToArray())
    End Sub

    ''' <summary>
    ''' 05-31: a level-1 department typed (its name one column left of the level-0 names, in the merged cell) stands so
    ''' after the screen is opened again: Return from its code lands on its name.
    ''' </summary>
    <Fact>
    Public Sub LevelOneNameStandsInItsMergedCellAfterReopening()
        Dim landed As String = Nothing
        Dim job As New BMenuJob(Function(f) False)
        Dim departments As Object()() = New Object()() {New Object() {"M_ZaiBasicInfo", "BumonKanriShiyoKbn", True}}
        Dim bumonKanri As Object() = ClientSettings.Switch(departments)
        Try
            job.Run("mnuBmInput", Sub(screen)
                                      Dim sheet = DirectCast(screen.Controls.Find("shtBumonInfo", True).Single(), JalnorexSheetEx)
                                      sheet.Focus()
                                      TypeRow(sheet, 0, "B35", "B35全社", 1)
                                      DirectCast(screen.Controls.Find("btnBaseAffirmation", True).Single(), Button).PerformClick()
                                      Application.DoEvents()
                                      Dim again As Form = job.Open("mnuBmInput")
                                      sheet = DirectCast(again.Controls.Find("shtBumonInfo", True).Single(), JalnorexSheetEx)
                                      sheet.Focus()
                                      Dim row As Integer = Enumerable.Range(0, sheet.MaxRows).First(Function(r) sheet(1, r).Text = "B35")
                                      sheet.ActivePosition = New GrapeCity.Win.ElTabelle.Position(1, row)
                                      J02SwJobTests.Keyboard(again, "~")
                                      landed = sheet.ActivePosition.Column & " " & sheet.ActiveCell.Text
                                  End Sub)
        Finally
            Forget("B35")
            ClientSettings.Restore(departments, bumonKanri)
        End Try
        Assert.Empty(job.Errors)
        Assert.Equal("9 B35全社", landed)
    End Sub

    ''' <summary>The departments of the given codes as saved (code, name, level), in code order</summary>
    Private Shared Function Saved(ParamArray codes As String()) As List(Of String)
        Dim stored As New List(Of String)()
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            Using cmd As SqlCommand = ForCodes("SELECT BumonCode, BumonName, BumonLevel FROM M_CmmZaiKomonsakiBumonInfo WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonCode IN ({0}) ORDER BY BumonCode, BumonName", con, codes)
                Using reader As SqlDataReader = cmd.ExecuteReader()
                    While reader.Read()
                        stored.Add(String.Format("{0} {1} {2}", reader(0), reader(1), reader(2)))
                    End While
                End Using
            End Using
        End Using
        Return stored
    End Function

    ''' <summary>Removes the departments of the given codes from both department tables</summary>
    Private Shared Sub Forget(ParamArray codes As String())
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            For Each table As String In {"M_CmmZaiKomonsakiBumonInfo", "M_CmmKomonsakiBumonInfo"}
                Using cmd As SqlCommand = ForCodes("DELETE FROM " & table & " WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonCode IN ({0})", con, codes)
                    cmd.ExecuteNonQuery()
                End Using
            Next
        End Using
    End Sub

    ''' <summary>The statement with the codes as its parameters @c0, @c1, ... in place of {0}</summary>
    Private Shared Function ForCodes(sql As String, con As SqlConnection, codes As String()) As SqlCommand
        Dim cmd As New SqlCommand(String.Format(sql, String.Join(", ", codes.Select(Function(c, i) "@c" & i))), con)
        For i As Integer = 0 To codes.Length - 1
            cmd.Parameters.AddWithValue("@c" & i, codes(i))
        Next
        Return cmd
    End Function

    ''' <summary>Types the level (0 unless given), the code and the name into the row's cells, each as the user types into a cell.</summary>
    Private Shared Sub TypeRow(sheet As JalnorexSheetEx, row As Integer, code As String, name As String, Optional level As Integer = 0)
        Dim view As DataGridView = sheet.Controls.OfType(Of DataGridView)().Single()
        For Each cell As KeyValuePair(Of Integer, String) In {New KeyValuePair(Of Integer, String)(0, CStr(level)), New KeyValuePair(Of Integer, String)(1, code), New KeyValuePair(Of Integer, String)(10 - level, name)}
            sheet.ActivePosition = New GrapeCity.Win.ElTabelle.Position(cell.Key, row)
            sheet.EditState = True
            view.EditingControl.Text = cell.Value
            sheet.EditState = False
            Application.DoEvents()
        Next
    End Sub

End Class
