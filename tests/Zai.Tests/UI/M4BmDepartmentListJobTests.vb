' Checks the department-list screens and their 設定 dialogs against the database. The Theory opens
' each list screen by form name through FormController. Before that, it stores one department of
' the screen's own kind and one of the other kind through the same business-logic gateway the
' screen saves with, and afterwards it removes every department whose code starts with M4. The
' BMenuJob tests switch the client's department management on with ClientSettings.Switch, insert
' fixture rows with Db.Exec and drive the screen inside job.Run. In Finally they delete their rows
' and pass Switch's returned values to Restore. The callback given to each BMenuJob constructor
' receives forms, and on them it looks for the child grid dgdBumonHaifuShukei.
Imports System.Threading
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Bm.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI

''' <summary>
''' The department-list jobs of 060 (mnuBmHaifusakiInput: the allocation departments, kind "1";
''' mnuBmNinniShukeisakiInput: the summary departments, kind "2"): the screen lists the client's
''' departments of its own kind, by code, and none of the other kind. One department of each kind
''' is stored through the screens' own gateway first and taken out again at the end.
''' </summary>
<Collection("Database")>
Public Class M4BmDepartmentListJobTests

    ''' <summary>
    ''' Each case pairs a form with its own kind and the other kind; the other kind's department is
    ''' stored only to show that it is filtered out.
    ''' </summary>
    <Theory>
    <InlineData("frmZaiBmHaifusakiInput", "1", "2")>
    <InlineData("frmZaiBmNinniShukeisakiInput", "2", "1")>
    Public Sub ScreenListsTheDepartmentsOfItsKindOnly(formName As String, kind As String, otherKind As String)
        Dim shown As New List(Of String)()
        Dim errors As New List(Of String)()
        UiThread.Run(Sub()
                         ' Application.ThreadException receives exceptions left unhandled in UI
                         ' event code; collecting them lets the test assert on an empty list after
                         ' the thread returns.
                         Dim onError As ThreadExceptionEventHandler = Sub(s, e) errors.Add(e.Exception.ToString())
                         AddHandler Application.ThreadException, onError
                         Dim menu As frmZaiFwMenu = Program.CreateMenu()
                         Dim opened As Form = Nothing
                         Try
                             ' Both kinds are stored before the screen opens, so the screen's
                             ' first load must already filter by kind; codes M41 and M42 both
                             ' start with M4, so RemoveAll clears them.
                             Store(menu.UserContext, kind, "M41", "M4部門" & kind)
                             Store(menu.UserContext, otherKind, "M42", "M4部門" & otherKind)
                             menu.Show()
                             Application.DoEvents()
                             Dim before As Form() = Application.OpenForms.Cast(Of Form)().ToArray()
                             FormController.Instance.Open(formName, menu, Nothing)
                             Application.DoEvents()
                             ' The new form is the first one that was not open before the call and
                             ' that has the expected name.
                             opened = Application.OpenForms.Cast(Of Form)().First(Function(f) Not before.Contains(f) AndAlso f.Name = formName)
                             Dim sheet = DirectCast(opened.Controls.Find("dgdBumonInfo", True).Single(), JalnorexMultiRowSheetEx)
                             ' Every row up to MaxMRows is scanned and blank codes are skipped, so
                             ' empty entry rows do not count; for kind "1" the only expected entry
                             ' is "M41 M4部門1".
                             For r As Integer = 0 To sheet.MaxMRows - 1
                                 Dim code As Object = sheet(r, 0, 0).Value
                                 If code IsNot Nothing AndAlso Not IsDBNull(code) AndAlso code.ToString().Trim() <> "" Then
                                     ' The code and the name from column 1 are joined with one
                                     ' space to match the expected strings.
                                     shown.Add(code.ToString().Trim() & " " & sheet(r, 1, 0).Text)
                                 End If
                             Next
                         Finally
                             ' Close followed by DoEvents lets the form run its closing handlers;
                             ' Dispose runs only if closing did not already dispose the form.
                             If opened IsNot Nothing AndAlso Not opened.IsDisposed Then opened.Close()
                             Application.DoEvents()
                             If opened IsNot Nothing AndAlso Not opened.IsDisposed Then opened.Dispose()
                             ' RemoveAll is called once per kind because the gateway's GetData and
                             ' SetData are given a kind.
                             RemoveAll(menu.UserContext, kind)
                             RemoveAll(menu.UserContext, otherKind)
                             menu.Close()
                             Application.DoEvents()
                             RemoveHandler Application.ThreadException, onError
                         End Try
                     End Sub)
        Assert.Empty(errors)
        ' The expected array holds exactly the screen's own department, so an extra row of the
        ' other kind fails the comparison.
        Assert.Equal(New String() {"M41 M4部門" & kind}, shown.ToArray())
    End Sub

    ''' <summary>
    ''' 05-32 / 05-33 from their menu buttons (offered with the client's department management on): a department's code,
    ''' name and reading typed into the list's first row are saved by 確認 as a department of the screen's kind, and the
    ''' screen opened again lists it. The code is typed first as one a department has (953) and Enter: refused with its
    ''' message, the cursor stays in the code cell, and the code typed next there (954) is the one taken.
    ''' </summary>
    <Theory>
    <InlineData("mnuBmHaifusakiInput", "1")>
    <InlineData("mnuBmNinniShukeisakiInput", "2")>
    Public Sub TypedDepartmentIsSavedAsTheScreensKind(menuID As String, kind As String)
        Dim stored As Object = Nothing
        Dim shownAgain As String = Nothing
        Dim job As New BMenuJob(Function(f) False)
        ' Each entry names a table, a column and the value to set; Switch returns the previous
        ' values, and Restore takes the same list back in Finally.
        Dim departments As Object()() = New Object()() {New Object() {"M_ZaiBasicInfo", "BumonKanriShiyoKbn", True}}
        Dim bumonKanri As Object() = ClientSettings.Switch(departments)
        Try
            ' An existing department with code 953 makes the first code typed on the screen a
            ' duplicate; its KyotsuhiBumon is '0', neither tested kind, yet the test still expects
            ' the duplicate message.
            Db.Exec("INSERT INTO M_CmmZaiKomonsakiBumonInfo (JimushoID, NaibuID, BumonNaibuID, BumonCode, BumonName, Furigana, KyotsuhiBumon, BumonLevel, JigyoKbn, HaifuGakuKbn, SortNumber) VALUES ('0001', 1, 99441, '953', N'M4既存', '', '0', '0', '0', '0', 1)")
            job.Run(menuID, Sub(screen)
                                Dim sheet = DirectCast(screen.Controls.Find("dgdBumonInfo", True).Single(), JalnorexMultiRowSheetEx)
                                Dim view As DataGridView = sheet.Controls.OfType(Of DataGridView)().Single()
                                sheet.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
                                sheet.Focus()
                                Application.DoEvents()
                                ' In the keystroke string, ~ is Enter. "953 Enter" must be refused
                                ' as a duplicate, and "954 Enter" only lands in the code cell if
                                ' the cursor stayed there.
                                J02SwJobTests.Keyboard(DirectCast(screen, Form), "953~954~")
                                ' The name and the reading are set through the grid's DataGridView
                                ' editing control, with EditState turned on and then off around
                                ' each value so it is committed as an edit.
                                For Each typed In {New With {.Column = 1, .Text = "M4入力部門"}, New With {.Column = 2, .Text = "M4ﾆｭｳﾘｮｸ"}}
                                    sheet.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(0, typed.Column, 0)
                                    sheet.EditState = True
                                    view.EditingControl.Text = typed.Text
                                    sheet.EditState = False
                                    Application.DoEvents()
                                Next
                                DirectCast(screen.Controls.Find("btnBaseAffirmation", True).Single(), Button).PerformClick()
                                Application.DoEvents()
                                ' job.Open opens the same menu entry again, and its row 0 is read,
                                ' so 954 must be the first department of this kind that the fresh
                                ' list shows.
                                Dim again = DirectCast(job.Open(menuID).Controls.Find("dgdBumonInfo", True).Single(), JalnorexMultiRowSheetEx)
                                shownAgain = again(0, 0, 0).Text & " " & again(0, 1, 0).Text
                            End Sub)
            ' KyotsuhiBumon of the saved 954 row is the kind the screen stored it under, compared
            ' below with the InlineData kind.
            stored = Db.Scalar("SELECT KyotsuhiBumon FROM M_CmmZaiKomonsakiBumonInfo WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonCode = '954'")
        Finally
            ' Both codes are deleted: 953 was inserted by the test and 954 was saved by the
            ' screen.
            Db.Exec("DELETE FROM M_CmmZaiKomonsakiBumonInfo WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonCode IN ('953', '954')")
            ClientSettings.Restore(departments, bumonKanri)
        End Try
        Assert.Empty(job.Errors)
        ' The duplicate message must appear, which shows that 953 was refused by the screen's
        ' check.
        Assert.Contains(job.Messages, Function(m) m.Contains("部門コードが重複しています"))
        Assert.Equal(kind, CStr(stored))
        Assert.Equal("954 M4入力部門", shownAgain)
    End Sub

    ''' <summary>
    ''' 05-32 配賦先 from its menu button: the 設定 button of a typed common-cost department opens the allocation-target
    ''' dialog, whose department guide opens beside its target list (its Designer's GuidePosition BottomRight), not
    ''' over the rows the user types into.
    ''' </summary>
    <Fact>
    Public Sub SettingDialogsGuideOpensBesideTheTargetList()
        ' covers stays Nothing unless a visible guide was seen while the dialog was up, so the
        ' final Equal(False, covers) also fails when no guide opened.
        Dim covers As Object = Nothing
        Dim job As New BMenuJob(Function(f)
                                    Dim targets As Control() = f.Controls.Find("dgdBumonHaifuShukei", True)
                                    ' Forms without the target grid are skipped, so the overlap is
                                    ' measured only on the 設定 dialog.
                                    If targets.Length = 0 Then Return False
                                    Dim guide = Application.OpenForms.OfType(Of JalnorexGuideForm2)().FirstOrDefault(Function(g) g.Visible)
                                    ' The guide's screen bounds are compared with the target
                                    ' grid's client area converted to screen coordinates, so both
                                    ' rectangles share one origin.
                                    If guide IsNot Nothing Then covers = guide.Bounds.IntersectsWith(targets(0).RectangleToScreen(targets(0).ClientRectangle))
                                    Return False
                                End Function)
        Dim departments As Object()() = New Object()() {New Object() {"M_ZaiBasicInfo", "BumonKanriShiyoKbn", True}}
        Dim bumonKanri As Object() = ClientSettings.Switch(departments)
        Try
            job.Run("mnuBmHaifusakiInput", Sub(screen)
                                               Dim sheet = DirectCast(screen.Controls.Find("dgdBumonInfo", True).Single(), JalnorexMultiRowSheetEx)
                                               Dim view As DataGridView = sheet.Controls.OfType(Of DataGridView)().Single()
                                               ' Only the code and the name are entered in the
                                               ' first row before its 設定 cell is clicked.
                                               For Each typed In {New With {.Column = 0, .Text = "M44"}, New With {.Column = 1, .Text = "M4共通"}}
                                                   sheet.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(0, typed.Column, 0)
                                                   sheet.EditState = True
                                                   view.EditingControl.Text = typed.Text
                                                   sheet.EditState = False
                                                   Application.DoEvents()
                                               Next
                                               ' A click on the row's 設定 button cell
                                               Dim button As Drawing.Rectangle = sheet.PositionToRectangle(New GrapeCity.Win.ElTabelle.MPosition(0, 3, 0))
                                               ' A hit test two pixels inside the cell's rectangle
                                               ' converts the sheet position into the
                                               ' DataGridView's column and row indexes.
                                               Dim hit = view.HitTest(button.X + 2, button.Y + 2)
                                               ' OnCellClick is protected, so it is invoked through
                                               ' reflection to raise CellClick as a mouse click
                                               ' would.
                                               GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(view, {New DataGridViewCellEventArgs(hit.ColumnIndex, hit.RowIndex)})
                                               Application.DoEvents()
                                               DirectCast(screen.Controls.Find("btnBaseAffirmation", True).Single(), Button).PerformClick()
                                               Application.DoEvents()
                                           End Sub)
        Finally
            ' Only the typed department M44 is deleted; this test inserted nothing else.
            Db.Exec("DELETE FROM M_CmmZaiKomonsakiBumonInfo WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonCode = 'M44'")
            ClientSettings.Restore(departments, bumonKanri)
        End Try
        Assert.Empty(job.Errors)
        ' False means a guide was seen and did not overlap the list; Nothing (no guide was seen)
        ' and True both fail.
        Assert.Equal(False, covers)
    End Sub

    ''' <summary>Stores a department of the kind through the gateway the screen saves with.</summary>
    Private Shared Sub Store(context As Jalnorex.Ixvorio.Framework.Data.UserContextData, kind As String, code As String, name As String)
        Dim gw As New ZaiBmHaifuShukeiInputBusinessLogicGW()
        Dim data = gw.GetData(context, kind)
        Dim table = data.BumonInfo.M_CmmZaiKomonsakiBumonInfo
        Dim row = table.NewM_CmmZaiKomonsakiBumonInfoRow()
        ' The new BumonNaibuID is one above the largest among the rows loaded for this kind, for
        ' example 8 when the highest is 7; with no rows, Compute returns DBNull and the ID becomes
        ' 1.
        Dim max As Object = table.Compute("MAX(BumonNaibuID)", "")
        row("BumonNaibuID") = If(IsDBNull(max), 0, CInt(max)) + 1
        row("JimushoID") = context.JimushoID
        row("NaibuID") = context.Komonsaki.NaibuID
        ' Kind "1" rows get BumonLevel "0", and any other kind gets "1".
        row("BumonLevel") = If(kind = "1", "0", "1")
        row("KyotsuhiBumon") = kind
        row("HaifuGakuKbn") = "0"
        row("JigyoKbn") = "0"
        row("BumonCode") = code
        row("BumonName") = name
        row("Furigana") = ""
        table.AddM_CmmZaiKomonsakiBumonInfoRow(row)
        ' SetData writes the whole loaded set back, including the added row.
        gw.SetData(context, kind, data)
    End Sub

    ''' <summary>
    ''' Deletes every loaded department of the kind whose code begins with M4, the prefix all of
    ''' this file's fixtures use, and writes the deletions back through the gateway.
    ''' </summary>
    Private Shared Sub RemoveAll(context As Jalnorex.Ixvorio.Framework.Data.UserContextData, kind As String)
        Dim gw As New ZaiBmHaifuShukeiInputBusinessLogicGW()
        Dim data = gw.GetData(context, kind)
        ' Select returns an array, so deleting inside the loop does not disturb the enumeration;
        ' Delete marks the rows so that SetData receives them as deletions.
        For Each row As DataRow In data.BumonInfo.M_CmmZaiKomonsakiBumonInfo.Select("BumonCode LIKE 'M4%'")
            row.Delete()
        Next
        gw.SetData(context, kind, data)
    End Sub

    ''' <summary>
    ''' 05-33 任意集計先 from its menu button: in the 設定 dialog of a summary department, a child code no department has
    ''' (555) is refused with its message alone (before: "Index was outside the bounds of the array." first), and the
    ''' child's code typed next into the same cell is saved by 確認 as the summary department's child.
    ''' </summary>
    ''' <summary>05-32: Enter on a common-cost department's 設定 cell opens its allocation dialog, as a click on it does.</summary>
    <Fact>
    Public Sub EnterOnTheSettingCellOpensTheDialog()
        ' Set by the callback as soon as any form holding the child grid appears.
        Dim opened As Boolean
        Dim job As New BMenuJob(Function(f)
                                    If f.Controls.Find("dgdBumonHaifuShukei", True).Any() Then opened = True
                                    Return False
                                End Function)
        Dim departments As Object()() = New Object()() {New Object() {"M_ZaiBasicInfo", "BumonKanriShiyoKbn", True}}
        Dim bumonKanri As Object() = ClientSettings.Switch(departments)
        Try
            ' A department of kind '1' with code M48 is inserted so that it is listed on the 配賦先
            ' screen with a 設定 cell.
            Db.Exec("INSERT INTO M_CmmZaiKomonsakiBumonInfo (JimushoID, NaibuID, BumonNaibuID, BumonCode, BumonName, Furigana, KyotsuhiBumon, BumonLevel, JigyoKbn, HaifuGakuKbn, SortNumber) VALUES ('0001', 1, 99481, 'M48', N'M4共通', '', '1', '0', '0', '0', 1)")
            job.Run("mnuBmHaifusakiInput", Sub(screen)
                                               Dim sheet = DirectCast(screen.Controls.Find("dgdBumonInfo", True).Single(), JalnorexMultiRowSheetEx)
                                               sheet.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(0, 3, 0)
                                               sheet.Focus()
                                               Application.DoEvents()
                                               ' A single Enter on column 3 of row 0, the 設定 cell
                                               ' chosen above.
                                               J02SwJobTests.Keyboard(DirectCast(screen, Form), "~")
                                           End Sub)
        Finally
            ' Any allocation rows saved for the department are deleted before the department
            ' itself.
            Db.Exec("DELETE FROM M_ZaiBumonHaifuShukei WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID = 99481")
            Db.Exec("DELETE FROM M_CmmZaiKomonsakiBumonInfo WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID = 99481")
            ClientSettings.Restore(departments, bumonKanri)
        End Try
        Assert.True(job.Errors.Count = 0, String.Join(vbLf, job.Errors))
        Assert.True(opened, "Enter on 設定 opened no dialog")
    End Sub

    <Fact>
    Public Sub ARefusedChildCodeLetsTheNextCodeBeSaved()
        ' typed lets the callback act only once, on the first form with the child grid, and
        ' afterwards shows that the dialog opened.
        Dim typed As Boolean = False
        Dim job As New BMenuJob(Function(f)
                                    If typed OrElse Not f.Controls.Find("dgdBumonHaifuShukei", True).Any() Then Return False
                                    typed = True
                                    Dim children = DirectCast(f.Controls.Find("dgdBumonHaifuShukei", True).Single(), JalnorexMultiRowSheetEx)
                                    Dim view As DataGridView = children.Controls.OfType(Of DataGridView)().Single()
                                    ' Code 555 is written first and must be refused; M47 then goes
                                    ' into the same cell, row 0 column 0, and must be accepted.
                                    For Each code As String In {"555", "M47"}
                                        children.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
                                        children.EditState = True
                                        view.EditingControl.Text = code
                                        children.EditState = False
                                        Application.DoEvents()
                                    Next
                                    DirectCast(f.Controls.Find("btnBaseAffirmation", True).Single(), Button).PerformClick()
                                    Application.DoEvents()
                                    Return False
                                End Function)
        Dim departments As Object()() = New Object()() {New Object() {"M_ZaiBasicInfo", "BumonKanriShiyoKbn", True}}
        Dim bumonKanri As Object() = ClientSettings.Switch(departments)
        Dim saved As Object = Nothing
        Try
            ' Summary department M46, kind '2', owns the 設定 dialog, and M47, kind '0', is the
            ' child to be attached to it.
            Db.Exec("INSERT INTO M_CmmZaiKomonsakiBumonInfo (JimushoID, NaibuID, BumonNaibuID, BumonCode, BumonName, Furigana, KyotsuhiBumon, BumonLevel, JigyoKbn, HaifuGakuKbn, SortNumber) VALUES ('0001', 1, 99461, 'M46', N'M4集計', '', '2', '0', '0', '0', 1)")
            Db.Exec("INSERT INTO M_CmmZaiKomonsakiBumonInfo (JimushoID, NaibuID, BumonNaibuID, BumonCode, BumonName, Furigana, KyotsuhiBumon, BumonLevel, JigyoKbn, HaifuGakuKbn, SortNumber) VALUES ('0001', 1, 99471, 'M47', N'M4子部門', '', '0', '0', '0', '0', 2)")
            job.Run("mnuBmNinniShukeisakiInput", Sub(screen)
                                                     Dim sheet = DirectCast(screen.Controls.Find("dgdBumonInfo", True).Single(), JalnorexMultiRowSheetEx)
                                                     Dim view As DataGridView = sheet.Controls.OfType(Of DataGridView)().Single()
                                                     ' A click on the summary department's 設定 button cell opens the dialog answered above.
                                                     Dim button As Drawing.Rectangle = sheet.PositionToRectangle(New GrapeCity.Win.ElTabelle.MPosition(0, 3, 0))
                                                     Dim hit = view.HitTest(button.X + 2, button.Y + 2)
                                                     GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(view, {New DataGridViewCellEventArgs(hit.ColumnIndex, hit.RowIndex)})
                                                     Application.DoEvents()
                                                 End Sub)
            ' The allocation row for M46 must point at M47's BumonNaibuID, 99471.
            saved = Db.Scalar("SELECT HaihusakiBumonNaibuID FROM M_ZaiBumonHaifuShukei WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID = 99461")
        Finally
            Db.Exec("DELETE FROM M_ZaiBumonHaifuShukei WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID = 99461")
            Db.Exec("DELETE FROM M_CmmZaiKomonsakiBumonInfo WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID IN (99461, 99471)")
            ClientSettings.Restore(departments, bumonKanri)
        End Try
        Assert.True(typed, "the 設定 dialog did not open")
        ' Both message checks scan every message the job recorded: the bounds error must be absent
        ' and the invalid-code message must be present.
        Assert.DoesNotContain(job.Messages, Function(m) m.Contains("Index was outside"))
        Assert.Contains(job.Messages, Function(m) m.Contains("部門コードが正しくありません"))
        Assert.True(job.Errors.Count = 0, String.Join(vbLf, job.Errors))
        Assert.Equal(99471, CInt(saved))
    End Sub

End Class
