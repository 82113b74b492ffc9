Imports System.Data.SqlClient
Imports System.Reflection
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.UI

''' <summary>
''' What a user does on the fintech screens (068), for their job tests: the file dialog answered with a file, a code
''' picked from the open guide's list, a sheet cell typed and left with Enter; and the SQL the tests set up and read with.
''' </summary>
Friend NotInheritable Class FtScreen

    ''' <summary>Answers an open-file dialog (Mono's) with the path: typed into its file name and Open pressed.</summary>
    Friend Shared Function OpenFile(dialog As Form, path As String) As Boolean
        Dim name As ComboBox = All(dialog).OfType(Of ComboBox)().FirstOrDefault(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
        Dim open As Button = All(dialog).OfType(Of Button)().FirstOrDefault(Function(b) b.Text.Replace("&", "") = "Open")
        If name Is Nothing OrElse open Is Nothing Then Return False
        name.Text = path
        open.PerformClick()
        Return True
    End Function

    ''' <summary>True for Mono's file dialog form.</summary>
    Friend Shared Function IsFileDialog(f As Form) As Boolean
        Return f.GetType().FullName.StartsWith("System.Windows.Forms.CommonDialog")
    End Function

    ''' <summary>Double-clicks the row of the code in the open guide's list (the guide then sets the code where it was opened).</summary>
    Friend Shared Function PickFromGuide(code As String) As Boolean
        Dim guide As JalnorexGuideForm2 = Application.OpenForms.OfType(Of JalnorexGuideForm2)().LastOrDefault()
        If guide Is Nothing Then Return False
        Dim view As DataGridView = guide.DgdGuide.Controls.OfType(Of DataGridView)().Single()
        For r As Integer = 0 To view.RowCount - 1
            If Convert.ToString(view(0, r).Value).Trim() = code Then
                view.CurrentCell = view(0, r)
                GetType(DataGridView).GetMethod("OnCellDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(view, {New DataGridViewCellEventArgs(0, r)})
                Application.DoEvents()
                Return True
            End If
        Next
        Return False
    End Function

    ''' <summary>Types the text into a cell of a multi-row sheet (its edit box) and presses Enter on the sheet.</summary>
    Friend Shared Sub TypeCell(sheet As MultiRowSheet, mRow As Integer, cellKey As String, text As String)
        sheet.Focus()
        sheet.ActiveMRowIndex = mRow
        sheet.ActiveCellKey = cellKey
        sheet.EditState = True
        sheet.Controls.OfType(Of DataGridView)().Single().EditingControl.Text = text
        sheet.EditState = False
        Press(sheet, Keys.Enter)
    End Sub

    ''' <summary>A key pressed on a control.</summary>
    Friend Shared Sub Press(target As Control, keyData As Keys)
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {New KeyEventArgs(keyData)})
        Application.DoEvents()
    End Sub

    ''' <summary>The control of the name on the form (the only one).</summary>
    Friend Shared Function Find(Of T As Control)(parent As Control, name As String) As T
        Return DirectCast(parent.Controls.Find(name, True).Single(), T)
    End Function

    Friend Shared Function All(parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(All(c)))
    End Function

    ''' <summary>The seeded office, user and client, as the start signs in.</summary>
    Friend Shared Function Context() As Jalnorex.Ixvorio.Framework.Data.UserContextData
        Dim c As New Jalnorex.Ixvorio.Framework.Data.UserContextData() With {.JimushoID = "0001", .SubSystemID = "Zai"}
        c.User.UserID = "zai01"
        c.Komonsaki.NaibuID = 1
        c.Komonsaki.KomonsakiID = "1001"
        c.Komonsaki.FromJigyoNendo = New Date(2026, 4, 1)
        c.Komonsaki.ToJigyoNendo = New Date(2027, 3, 31)
        Return c
    End Function

    ''' <summary>Runs SQL with the values @p0, @p1... on the seeded client's database; returns the first value.</summary>
    Friend Shared Function Sql(text As String, ParamArray values As Object()) As Object
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            Using cmd As New SqlCommand(text, con)
                For i As Integer = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, values(i))
                Next
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>Rows of a query, each as its values joined by "|".</summary>
    Friend Shared Function Rows(text As String, ParamArray values As Object()) As List(Of String)
        Dim result As New List(Of String)()
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            Using cmd As New SqlCommand(text, con)
                For i As Integer = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, values(i))
                Next
                Using r As SqlDataReader = cmd.ExecuteReader()
                    While r.Read()
                        result.Add(String.Join("|", Enumerable.Range(0, r.FieldCount).Select(Function(c) Convert.ToString(r(c), Globalization.CultureInfo.InvariantCulture))))
                    End While
                End Using
            End Using
        End Using
        Return result
    End Function

End Class
