' Stand-in for the GrapeCity ElTabelle grids (Sheet, MultiRowSheet, WorkBook), written for this
' project from the way its files call them (not the vendor's code). Each grid is a UserControl
' holding a DataGridView in virtual mode over a table of cells that grows as cells are asked for;
' a multi-row sheet shows each record (MRow) as the rows of its template, cells found by name.
Imports System.ComponentModel

Namespace GrapeCity.Win.ElTabelle

    ''' <summary>What Sheet and MultiRowSheet share: the cells, the view and the settings.</summary>
    Public MustInherit Class GridBase
        Inherits System.Windows.Forms.UserControl
        Implements ISupportInitialize

        Friend WithEvents View As DataGridView
        Private ReadOnly m_Cells As New Dictionary(Of Long, Cell)()
        Private m_Redraw As Boolean = True
        Private m_Initializing As Boolean
        Private m_LastRow As Integer = -1
        Private m_LastColumn As Integer = -1
        Private m_Moving As Boolean
        Private m_Laying As Boolean

        Protected Sub New()
            MyBase.New()
            View = New GridView()
            View.VirtualMode = True
            View.Dock = DockStyle.Fill
            View.AllowUserToAddRows = False
            View.AllowUserToDeleteRows = False
            View.AllowUserToResizeRows = False
            View.RowHeadersVisible = False
            View.SelectionMode = DataGridViewSelectionMode.CellSelect
            View.MultiSelect = False
            View.EditMode = DataGridViewEditMode.EditOnKeystrokeOrF2
            View.BackgroundColor = SystemColors.Window
            View.RowTemplate.Height = 20
            Me.Controls.Add(View)
            Columns = New LineCollection(Of Column)(Me, Function() GridColumnCount())
            Rows = New LineCollection(Of Row)(Me, Function() GridRowCount())
        End Sub

        ''' <summary>The view: a DataGridView that tells while it binds anew (it then picks its first cell itself).</summary>
        Private Class GridView
            Inherits DataGridView
            Friend Rebinding As Boolean
            ''' <summary>
            ''' Mono's view ends the preview of a key its cell's editing box takes (every key but the arrows) here; a
            ''' function key goes on to the form's preview (KeyPreview) as it does outside an edit
            ''' </summary>
            Protected Overrides Function ProcessKeyPreview(ByRef m As Message) As Boolean
                If MyBase.ProcessKeyPreview(m) Then Return True
                Dim key As Keys = CType(m.WParam.ToInt32(), Keys) Or Control.ModifierKeys
                Dim editing As IDataGridViewEditingControl = TryCast(EditingControl, IDataGridViewEditingControl)
                If m.Msg <> &H100 OrElse Not IsCurrentCellInEditMode OrElse editing Is Nothing OrElse (key And Keys.KeyCode) < Keys.F1 OrElse (key And Keys.KeyCode) > Keys.F12 OrElse Not editing.EditingControlWantsInputKey(key, False) Then Return False
                Return DirectCast(Parent, GridBase).PreviewKey(m)
            End Function
            ''' <summary>F4 or Alt+Down on a list cell opens its list (before the form takes F4 or the view moves down)</summary>
            Protected Overrides Function ProcessCmdKey(ByRef msg As Message, keyData As Keys) As Boolean
                If GridCell.IsListKey(keyData) AndAlso DirectCast(Parent, GridBase).OpenList() Then Return True
                Return MyBase.ProcessCmdKey(msg, keyData)
            End Function
            ''' <summary>Mono hands a key to the cell's editing box and then to the view: a key of an open list is the list's alone; Escape cancels the edit</summary>
            Protected Overrides Function ProcessDataGridViewKey(e As KeyEventArgs) As Boolean
                If TypeOf EditingControl Is ListEditBox AndAlso DirectCast(EditingControl, ListEditBox).ListKey(e.KeyData) Then Return True
                If e.KeyData = Keys.Escape AndAlso IsCurrentCellInEditMode Then
                    ' Escape cancels the edit as .NET's view does (Mono's CancelEdit raises no CellEndEdit and leaves the
                    ' focus on the editing box it removes): the cell takes its value from before the edit back, the view
                    ' takes the focus back, the edit ends (LeaveEdit)
                    Dim cell As DataGridViewCell = CurrentCell
                    Dim focused As Boolean = EditingControl.ContainsFocus
                    DirectCast(Parent, GridBase).TakeBackBeforeEdit(cell.RowIndex, cell.ColumnIndex)
                    CancelEdit()
                    If focused Then Focus()
                    OnCellEndEdit(New DataGridViewCellEventArgs(cell.ColumnIndex, cell.RowIndex))
                    Return True
                End If
                Return MyBase.ProcessDataGridViewKey(e)
            End Function
            Protected Overrides Sub OnHandleCreated(e As EventArgs)
                Rebinding = True
                Try
                    MyBase.OnHandleCreated(e)
                Finally
                    Rebinding = False
                End Try
            End Sub
            Protected Overrides Sub OnBindingContextChanged(e As EventArgs)
                Rebinding = True
                Try
                    MyBase.OnBindingContextChanged(e)
                Finally
                    Rebinding = False
                End Try
            End Sub
        End Class

        ''' <summary>A cell of the view: a list cell (ComboBoxEditor) shows its button and edits in a box that opens its list
        ''' (the button's click, F4, Alt+Down); the list's item or the text typed is stored as a typed text is</summary>
        Private Class GridCell
            Inherits DataGridViewTextBoxCell
            Private Function Combo(ByVal row As Integer) As Editors.ComboBoxEditor
                Dim grid As GridBase = If(DataGridView Is Nothing, Nothing, TryCast(DataGridView.Parent, GridBase))
                Return If(grid Is Nothing OrElse row < 0, Nothing, TryCast(grid.EditorAt(row, ColumnIndex), Editors.ComboBoxEditor))
            End Function
            Public Overrides ReadOnly Property EditType As Type
                Get
                    Return If(Combo(RowIndex) Is Nothing, MyBase.EditType, GetType(ListEditBox))
                End Get
            End Property
            Public Overrides Sub InitializeEditingControl(rowIndex As Integer, initialFormattedValue As Object, style As DataGridViewCellStyle)
                Dim box As ComboBox = TryCast(DataGridView.EditingControl, ListEditBox)
                If box Is Nothing Then
                    MyBase.InitializeEditingControl(rowIndex, initialFormattedValue, style)
                    Return
                End If
                box.DropDownStyle = ComboBoxStyle.DropDown
                box.Font = style.Font
                box.Items.Clear()
                box.Items.AddRange(Combo(rowIndex).Items.Select(Function(i) CObj(i.ToString())).ToArray())
                box.Text = If(initialFormattedValue, "").ToString()
            End Sub
            Friend Shared Function IsListKey(ByVal key As Keys) As Boolean
                Return key = Keys.F4 OrElse key = (Keys.Alt Or Keys.Down)
            End Function
            ''' <summary>Whether a list cell shows its button (not where its editor hides it, or shows it only while edited)</summary>
            Friend Shared Function ShowsButton(ByVal combo As Editors.ComboBoxEditor) As Boolean
                Return combo IsNot Nothing AndAlso Not {Editors.Visibility.Never, Editors.Visibility.NotShown, Editors.Visibility.Hide, Editors.Visibility.Editing}.Contains(combo.ShowDropDown)
            End Function
            Friend Shared Function ButtonBounds(ByVal cell As Rectangle) As Rectangle
                Return New Rectangle(cell.Right - 18, cell.Top + 1, 17, cell.Height - 3)
            End Function
            Protected Overrides Sub Paint(graphics As Graphics, clipBounds As Rectangle, cellBounds As Rectangle, rowIndex As Integer, cellState As DataGridViewElementStates, value As Object, formattedValue As Object, errorText As String, cellStyle As DataGridViewCellStyle, advancedBorderStyle As DataGridViewAdvancedBorderStyle, paintParts As DataGridViewPaintParts)
                MyBase.Paint(graphics, clipBounds, cellBounds, rowIndex, cellState, value, formattedValue, errorText, cellStyle, advancedBorderStyle, paintParts)
                If ShowsButton(Combo(rowIndex)) Then ControlPaint.DrawComboButton(graphics, ButtonBounds(cellBounds), ButtonState.Normal)
            End Sub
        End Class

        ''' <summary>The box a list cell edits in: while its list is open, the arrows, Enter and Esc are the list's</summary>
        Private Class ListEditBox
            Inherits DataGridViewComboBoxEditingControl
            Friend Function ListKey(ByVal keyData As Keys) As Boolean
                Return DroppedDown AndAlso {Keys.Up, Keys.Down, Keys.Enter, Keys.Escape}.Contains(keyData)
            End Function
            Public Overrides Function EditingControlWantsInputKey(keyData As Keys, dataGridViewWantsInputKey As Boolean) As Boolean
                Return ListKey(keyData) OrElse MyBase.EditingControlWantsInputKey(keyData, dataGridViewWantsInputKey)
            End Function
        End Class

        ''' <summary>A click on a list cell's button opens its list</summary>
        Private Sub View_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles View.CellMouseClick
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 OrElse e.Button <> MouseButtons.Left Then Return
            Dim cell As Rectangle = View.GetCellDisplayRectangle(e.ColumnIndex, e.RowIndex, False)
            If GridCell.ShowsButton(TryCast(EditorAt(e.RowIndex, e.ColumnIndex), Editors.ComboBoxEditor)) AndAlso GridCell.ButtonBounds(New Rectangle(0, 0, cell.Width, cell.Height)).Contains(e.Location) Then OpenList()
        End Sub

        ''' <summary>Opens the list of the current cell when it is a list cell that takes input (False when it isn't)</summary>
        Private Function OpenList() As Boolean
            If View.CurrentCell Is Nothing OrElse Not TypeOf EditorAt(View.CurrentCell.RowIndex, View.CurrentCell.ColumnIndex) Is Editors.ComboBoxEditor Then Return False
            If Not View.IsCurrentCellInEditMode Then View.BeginEdit(False)
            Dim box As ComboBox = TryCast(View.EditingControl, ComboBox)
            If box IsNot Nothing Then box.DroppedDown = True
            Return box IsNot Nothing
        End Function

        ''' <summary>Passes a key of the view to the form's preview</summary>
        Friend Function PreviewKey(ByRef m As Message) As Boolean
            Return MyBase.ProcessKeyPreview(m)
        End Function

        ''' <summary>Number of rows of the view</summary>
        Protected MustOverride Function GridRowCount() As Integer
        ''' <summary>Number of columns of the view</summary>
        Protected MustOverride Function GridColumnCount() As Integer
        Friend Function ColumnCount() As Integer
            Return GridColumnCount()
        End Function
        Protected MustOverride Function CreateCell() As Cell
        Protected Overridable Function ColumnCaption(ByVal column As Integer) As String
            Return Nothing
        End Function
        Protected Overridable Function RowCaption(ByVal row As Integer) As String
            Return Nothing
        End Function

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public ReadOnly Property Columns As LineCollection(Of Column)
        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public ReadOnly Property Rows As LineCollection(Of Row)

        Private m_Data As SheetData
        ''' <summary>The grid's data: indexed by (column, row) it gives the sheet's cells</summary>
        Public Property Data As SheetData
            Get
                If m_Data Is Nothing Then m_Data = New SheetData()
                m_Data.Owner = TryCast(Me, Sheet)
                Return m_Data
            End Get
            Set(value As SheetData)
                m_Data = value
            End Set
        End Property
        Public Property EditType As EditType
        Public Property SelectableArea As SelectableArea
        Public Property SelectionType As SelectionType
        Public Property ScrollBarStyle As ScrollBarStyle
        Public Property MouseWheelAction As MouseWheelAction
        Public Property ExitOnArrows As Boolean
        ''' <summary>Whether locked cells (and columns) are protected from editing</summary>
        Public Property Protect As Boolean
        Public Property KeepHighlighted As Boolean
        Public Property HighlightEditText As Boolean
        Public Property HighlightColor As Color = Color.Empty
        Public Property FocusBackColor As Color = Color.Empty
        Public Property FocusForeColor As Color = Color.Empty
        Public Property GrayAreaColor As Color = Color.Empty
        Public Property DisabledBackColor As Color = Color.Empty
        Public Property DisabledForeColor As Color = Color.Empty
        Public Property AlterLineColor As Boolean
        Public Property EvenBackColor As Color = Color.Empty
        Public Property CellsStyle As VisualStyle
        Public Property ActiveBorder As BorderLine
        Public Property GridLine As BorderLine
        Public Property FreezeColumns As Integer
        Public Property VScrollCount As Integer = 1
        Public Property AllowIteration As Boolean
        ''' <summary>Whether Tab moves between cells (False: Tab leaves the grid)</summary>
        Public Shadows Property ProcessTabKey As Boolean = True

        Public Property ScrollBars As ScrollBars
            Get
                Return View.ScrollBars
            End Get
            Set(value As ScrollBars)
                View.ScrollBars = value
            End Set
        End Property

        ''' <summary>Whether changes are painted at once (False while the caller fills the grid)</summary>
        <DefaultValue(True)>
        Public Property Redraw As Boolean
            Get
                Return m_Redraw
            End Get
            Set(value As Boolean)
                m_Redraw = value
                If value Then
                    ApplyLayout()
                    View.Invalidate()
                End If
            End Set
        End Property

        ''' <summary>Whether a cell is being edited; False ends the edit</summary>
        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property EditState As Boolean
            Get
                Return View.IsCurrentCellInEditMode
            End Get
            Set(value As Boolean)
                If value Then View.BeginEdit(True) Else View.EndEdit()
            End Set
        End Property

        Public Shadows Property ContextMenuStrip As ContextMenuStrip
            Get
                Return View.ContextMenuStrip
            End Get
            Set(value As ContextMenuStrip)
                View.ContextMenuStrip = value
            End Set
        End Property

        Public Overrides ReadOnly Property Focused As Boolean
            Get
                Return MyBase.Focused OrElse View.ContainsFocus
            End Get
        End Property

        Public Shadows Function Focus() As Boolean
            Return View.Focus()
        End Function

        ''' <summary>
        ''' Moved to by a key (Tab, Enter ...): the grid goes on into its view only when its form gave it the focus, as on
        ''' Windows. Mono's ContainerControl.Select goes on when the box being left refused the move in its Validating: the
        ''' box's checks ran (and its message showed) a second time, and the grid kept the refusing box as its ActiveControl,
        ''' outside it, so the grid's next focus message threw "Cannot activate invisible or disabled control."
        ''' </summary>
        Protected Overrides Sub [Select](directed As Boolean, forward As Boolean)
            Dim container As IContainerControl = If(Parent Is Nothing, Nothing, Parent.GetContainerControl())
            If container IsNot Nothing Then
                container.ActiveControl = Me
                If container.ActiveControl IsNot Me Then Return
            End If
            If directed Then SelectNextControl(Nothing, forward, True, True, False)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            m_Initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            m_Initializing = False
            ApplyLayout()
        End Sub

#Region "cells"

        Private Shared Function Key(ByVal row As Integer, ByVal column As Integer) As Long
            Return (CLng(row) << 20) Or CLng(column)
        End Function

        ''' <summary>The cell at a view row/column (created when first asked for)</summary>
        Protected Function GetCell(ByVal row As Integer, ByVal column As Integer) As Cell
            Dim c As Cell = Nothing
            If Not m_Cells.TryGetValue(Key(row, column), c) Then
                c = CreateCell()
                c.Owner = Me : c.GridRow = row : c.GridColumn = column
                m_Cells(Key(row, column)) = c
            End If
            Return c
        End Function

        Protected Function FindCell(ByVal row As Integer, ByVal column As Integer) As Cell
            Dim c As Cell = Nothing
            m_Cells.TryGetValue(Key(row, column), c)
            Return c
        End Function

        ''' <summary>Removes one cell (value and style)</summary>
        Protected Sub RemoveCell(ByVal row As Integer, ByVal column As Integer)
            m_Cells.Remove(Key(row, column))
        End Sub

        ''' <summary>Removes every cell (values and styles)</summary>
        Protected Sub ClearCells()
            m_Cells.Clear()
            RefreshView()
        End Sub

        ''' <summary>Moves the cells of view rows from fromRow on down by count rows</summary>
        Protected Sub InsertViewRows(ByVal fromRow As Integer, ByVal count As Integer)
            Dim moved As New Dictionary(Of Long, Cell)()
            For Each kv As KeyValuePair(Of Long, Cell) In m_Cells
                Dim c As Cell = kv.Value
                If c.GridRow >= fromRow Then c.GridRow += count
                moved(Key(c.GridRow, c.GridColumn)) = c
            Next
            m_Cells.Clear()
            For Each kv As KeyValuePair(Of Long, Cell) In moved
                m_Cells(kv.Key) = kv.Value
            Next
        End Sub

        ''' <summary>Removes the cells of view columns fromColumn..fromColumn+count-1 and moves the columns right of them left</summary>
        Protected Sub ShiftColumns(ByVal fromColumn As Integer, ByVal count As Integer)
            Dim moved As New Dictionary(Of Long, Cell)()
            For Each kv As KeyValuePair(Of Long, Cell) In m_Cells
                Dim c As Cell = kv.Value
                If c.GridColumn < fromColumn Then
                    moved(kv.Key) = c
                ElseIf c.GridColumn >= fromColumn + count Then
                    c.GridColumn -= count
                    moved(Key(c.GridRow, c.GridColumn)) = c
                End If
            Next
            m_Cells.Clear()
            For Each kv As KeyValuePair(Of Long, Cell) In moved
                m_Cells(kv.Key) = kv.Value
            Next
        End Sub

        ''' <summary>Removes the cells of view rows from..to and moves the rows below up by count</summary>
        Protected Sub ShiftRows(ByVal fromRow As Integer, ByVal count As Integer)
            Dim moved As New Dictionary(Of Long, Cell)()
            For Each kv As KeyValuePair(Of Long, Cell) In m_Cells
                Dim c As Cell = kv.Value
                If c.GridRow < fromRow Then
                    moved(kv.Key) = c
                ElseIf c.GridRow >= fromRow + count Then
                    c.GridRow -= count
                    moved(Key(c.GridRow, c.GridColumn)) = c
                End If
            Next
            m_Cells.Clear()
            For Each kv As KeyValuePair(Of Long, Cell) In moved
                m_Cells(kv.Key) = kv.Value
            Next
        End Sub

        ''' <summary>The editor of a view cell: its own, else its column's or template's (none made for it)</summary>
        Friend Function EditorAt(ByVal row As Integer, ByVal column As Integer) As Object
            Dim c As Cell = FindCell(row, column)
            Return If(If(c IsNot Nothing, c.OwnEditor, Nothing), DefaultEditor(row, column))
        End Function

        Friend Overridable Function DefaultEditor(ByVal row As Integer, ByVal column As Integer) As Object
            Dim col As Column = Columns.Find(column)
            Return If(col Is Nothing, Nothing, col.Editor)
        End Function

        Friend Sub RefreshView()
            If m_Redraw AndAlso Not m_Initializing Then View.Invalidate()
        End Sub

        ''' <summary>Sizes the view to the grid's rows and columns</summary>
        Friend Sub ApplyLayout()
            If m_Initializing OrElse Not m_Redraw Then Return
            m_Laying = True
            Try
                LayoutView()
            Finally
                m_Laying = False
            End Try
            If m_PendingRow >= 0 Then
                Dim row As Integer = m_PendingRow
                m_PendingRow = -1
                MoveTo(row, m_PendingColumn)
            End If
        End Sub

        Private Sub LayoutView()
            Dim cols As Integer = Math.Max(0, GridColumnCount())
            Dim rws As Integer = Math.Max(0, GridRowCount())
            ' rows without columns show nothing; and Mono's DataGridView (with AllowUserToAddRows off)
            ' throws ArgumentOutOfRangeException when RowCount is set while it has no column
            If cols = 0 Then rws = 0
            If View.ColumnCount > cols Then View.ColumnCount = cols
            Do While View.ColumnCount < cols
                View.Columns.Add(New DataGridViewColumn(New GridCell()))
            Loop
            ' Mono's DataGridView moves a current cell out of the rows it removes to a row that may be gone too
            If View.RowCount > rws AndAlso View.CurrentCell IsNot Nothing AndAlso View.CurrentCell.RowIndex >= rws Then View.CurrentCell = Nothing
            If View.RowCount <> rws Then View.RowCount = rws
            For i As Integer = 0 To cols - 1
                Dim col As Column = Columns.Find(i)
                If col IsNot Nothing Then
                    View.Columns(i).Width = Math.Max(View.Columns(i).MinimumWidth, col.Width)
                    View.Columns(i).Visible = Not col.Hidden AndAlso col.Width > 0
                End If
                View.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
                View.Columns(i).HeaderText = If(ColumnCaption(i), "")
            Next
            For i As Integer = 0 To rws - 1
                Dim r As Row = Rows.Find(i)
                ' a row with no settings of its own takes its template row's height (a multi-row sheet's; 0 hides it)
                Dim height As Integer = If(r IsNot Nothing, r.Height, TemplateRowHeight(i))
                Dim hidden As Boolean = If(r IsNot Nothing, r.Hidden, height = 0)
                If height > 0 AndAlso View.Rows(i).Height <> Math.Max(View.Rows(i).MinimumHeight, height) Then View.Rows(i).Height = Math.Max(View.Rows(i).MinimumHeight, height)
                If height >= 0 AndAlso View.Rows(i).Visible = hidden Then
                    If View.CurrentCell IsNot Nothing AndAlso View.CurrentCell.RowIndex = i Then View.CurrentCell = Nothing
                    View.Rows(i).Visible = Not hidden
                End If
            Next
            ' row-header captions the code gave (a month or row number) are shown in a header column
            Dim rowCaptions As String() = Enumerable.Range(0, rws).Select(Function(i) RowCaption(i)).ToArray()
            View.RowHeadersVisible = rowCaptions.Any(Function(t) Not String.IsNullOrEmpty(t))
            If View.RowHeadersVisible Then
                For i As Integer = 0 To rws - 1
                    View.Rows(i).HeaderCell.Value = If(rowCaptions(i), "")
                Next
                View.RowHeadersWidth = rowCaptions.Max(Function(t) TextRenderer.MeasureText(If(t, ""), View.Font).Width) + 16
            End If
            ' the first cell the view takes itself is never one that can't be activated: the next of its row that can
            Dim cur As DataGridViewCell = View.CurrentCell
            If cur IsNot Nothing AndAlso m_LastRow < 0 AndAlso Not CanEnter(cur.RowIndex, cur.ColumnIndex) Then
                For c As Integer = cur.ColumnIndex + 1 To cols - 1
                    If CanEnter(cur.RowIndex, c) Then View.CurrentCell = View(c, cur.RowIndex) : Exit For
                Next
            End If
            View.Invalidate()
        End Sub

        ''' <summary>Whether a view cell takes input</summary>
        Protected Function IsEditable(ByVal row As Integer, ByVal column As Integer) As Boolean
            If EditType = EditType.NonEditable OrElse EditType = EditType.ReadOnly Then Return False
            Dim c As Cell = FindCell(row, column)
            Dim col As Column = Columns.Find(column)
            If col IsNot Nothing AndAlso col.Lock AndAlso (EditType = EditType.Protect OrElse Protect) Then Return False
            If c IsNot Nothing AndAlso (Not c.Enabled OrElse (c.Lock AndAlso EditType <> EditType.Normal)) Then Return False
            If c IsNot Nothing AndAlso c.Lock Then Return False
            If TemplateLocked(row, column) Then Return False
            If TypeOf EditorAt(row, column) Is Editors.ButtonEditor Then Return False
            ' a read-only editor's cell is entered but takes no typing
            If TypeOf EditorAt(row, column) Is Editors.Editor AndAlso DirectCast(EditorAt(row, column), Editors.Editor).ReadOnly Then Return False
            Return CanEnter(row, column)
        End Function

        ''' <summary>Locks or unlocks each cell of a view row (the row's Lock)</summary>
        Friend Sub LockRow(ByVal row As Integer, ByVal value As Boolean)
            For c As Integer = 0 To GridColumnCount() - 1
                GetCell(row, c).Lock = value
            Next
        End Sub

        ''' <summary>Whether a view cell's template cell is locked (a multi-row sheet's template locks every record's cell there)</summary>
        Friend Overridable Function TemplateLocked(ByVal row As Integer, ByVal column As Integer) As Boolean
            Return False
        End Function

        ''' <summary>Height a view row takes from the grid's template (a multi-row sheet's row the template sets: 0 hides it; -1 none)</summary>
        Friend Overridable Function TemplateRowHeight(ByVal row As Integer) As Integer
            Return -1
        End Function

        ''' <summary>Whether a view cell can be made the current one by a move between cells (its column shown, the cell activatable)</summary>
        Friend Overridable Function CanEnter(ByVal row As Integer, ByVal column As Integer) As Boolean
            Dim c As Cell = FindCell(row, column)
            Dim col As Column = Columns.Find(column)
            Return View.Columns(column).Visible AndAlso (col Is Nothing OrElse col.CanActivate) AndAlso (c Is Nothing OrElse c.CanActivate)
        End Function

        Private Sub View_CellValueNeeded(sender As Object, e As DataGridViewCellValueEventArgs) Handles View.CellValueNeeded
            Dim c As Cell = FindCell(e.RowIndex, e.ColumnIndex)
            Dim button As Editors.ButtonEditor = TryCast(EditorAt(e.RowIndex, e.ColumnIndex), Editors.ButtonEditor)
            If button IsNot Nothing Then
                ' a button cell shows its caption (or the text its caller gave it)
                e.Value = If(c IsNot Nothing AndAlso c.Text <> "", c.Text, If(button.Caption, ""))
                Return
            End If
            If TypeOf EditorAt(e.RowIndex, e.ColumnIndex) Is Editors.CheckBoxEditor Then
                e.Value = If(IsChecked(c), "■", "□")
                Return
            End If
            If c Is Nothing Then Return
            e.Value = c.Text
        End Sub

        Private Shared Function IsChecked(ByVal c As Cell) As Boolean
            Return c IsNot Nothing AndAlso c.Value IsNot Nothing AndAlso Not IsDBNull(c.Value) AndAlso CStr(c.Value) <> "" AndAlso CBool(c.Value)
        End Function

        ''' <summary>A check box cell is drawn as a check box: its mark as text in the selection's colours reads the other way (a white ■ on blue looks like □)</summary>
        Private Sub View_CellPainting(sender As Object, e As DataGridViewCellPaintingEventArgs) Handles View.CellPainting
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 OrElse Not TypeOf EditorAt(e.RowIndex, e.ColumnIndex) Is Editors.CheckBoxEditor Then Return
            Dim c As Cell = FindCell(e.RowIndex, e.ColumnIndex)
            Dim selected As Boolean = (e.State And DataGridViewElementStates.Selected) <> 0
            Using back As New SolidBrush(If(selected, e.CellStyle.SelectionBackColor, e.CellStyle.BackColor)), line As New Pen(View.GridColor)
                e.Graphics.FillRectangle(back, e.CellBounds)
                e.Graphics.DrawLine(line, e.CellBounds.Left, e.CellBounds.Bottom - 1, e.CellBounds.Right - 1, e.CellBounds.Bottom - 1)
                e.Graphics.DrawLine(line, e.CellBounds.Right - 1, e.CellBounds.Top, e.CellBounds.Right - 1, e.CellBounds.Bottom - 1)
            End Using
            Dim size As Integer = Math.Max(1, Math.Min(13, e.CellBounds.Height - 4))
            Dim left As Integer = If(e.CellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter, e.CellBounds.Left + (e.CellBounds.Width - size) \ 2, e.CellBounds.Left + 3)
            Dim state As ButtonState = ButtonState.Flat Or If(IsChecked(c), ButtonState.Checked, ButtonState.Normal) Or If(c IsNot Nothing AndAlso Not c.Enabled, ButtonState.Inactive, ButtonState.Normal)
            ControlPaint.DrawCheckBox(e.Graphics, New Rectangle(left, e.CellBounds.Top + (e.CellBounds.Height - size) \ 2, size, size), state)
            e.Handled = True
        End Sub

        ''' <summary>The cell an edit commits into, as it was before (Nothing before the first commit of an edit)</summary>
        Protected BeforeEdit As Cell
        ''' <summary>That cell as it was before the edit last left (a refused edit kept open goes on from it)</summary>
        Private m_LeftBeforeEdit As Cell

        ''' <summary>The edited cell takes its value from before the edit back (Escape)</summary>
        Private Sub TakeBackBeforeEdit(ByVal row As Integer, ByVal column As Integer)
            If BeforeEdit IsNot Nothing AndAlso BeforeEdit.GridRow = row AndAlso BeforeEdit.GridColumn = column Then FindCell(row, column)?.TakeValue(BeforeEdit)
            BeforeEdit = Nothing
        End Sub

        ''' <summary>The edited cell while its edit is left (LeaveEdit): the value typed, which the sheet's cell takes when a
        ''' handler validates the edit or after the event; and that cell</summary>
        Protected Edited As Cell
        Private m_EditedCell As Cell

        ''' <summary>
        ''' Raises the leaving of the edit of the cell: while the edit is left, the sheet's cell holds its value from before
        ''' and the active cell (Edited) the value typed; the cell takes it (as the handlers left it) when a handler validates
        ''' the edit (CommitEdit) or once the event is over
        ''' </summary>
        Protected Sub LeaveEditing(ByVal row As Integer, ByVal column As Integer, ByVal raise As Action)
            Dim cell As Cell = FindCell(row, column)
            If BeforeEdit IsNot Nothing AndAlso cell IsNot Nothing AndAlso BeforeEdit.GridRow = row AndAlso BeforeEdit.GridColumn = column Then
                Edited = cell.Copy() : m_EditedCell = cell
                cell.TakeValue(BeforeEdit)
            End If
            m_LeftBeforeEdit = BeforeEdit
            BeforeEdit = Nothing
            Try
                raise()
            Finally
                CommitEdit()
            End Try
        End Sub

        ''' <summary>The sheet's cell takes the value of the edit being left (as the handlers left it through ActiveCell)</summary>
        Protected Sub CommitEdit()
            If Edited Is Nothing Then Return
            m_EditedCell.TakeValue(Edited) : m_EditedCell.ImeMode = Edited.ImeMode
            Edited = Nothing
        End Sub

        ''' <summary>The edited cell while its edit is left, if it is the current one</summary>
        Protected Function EditedCurrent() As Cell
            If Edited IsNot Nothing AndAlso Edited.GridRow = CurrentRow AndAlso Edited.GridColumn = CurrentColumn Then Return Edited
            Return Nothing
        End Function

        Private Sub View_CellValuePushed(sender As Object, e As DataGridViewCellValueEventArgs) Handles View.CellValuePushed
            Dim c As Cell = GetCell(e.RowIndex, e.ColumnIndex)
            If BeforeEdit Is Nothing Then BeforeEdit = c.Copy()
            Dim s As String = If(e.Value Is Nothing, "", e.Value.ToString())
            Dim combo As Editors.ComboBoxEditor = TryCast(EditorAt(e.RowIndex, e.ColumnIndex), Editors.ComboBoxEditor)
            If combo IsNot Nothing AndAlso s <> "" AndAlso Not combo.Items.Any(Function(i) i.Text = s) Then
                ' a list cell takes the first item whose text begins with what was typed (a list that can't be
                ' typed into keeps its value when none does)
                Dim item As Editors.ComboItem = combo.Items.FirstOrDefault(Function(i) i.Text IsNot Nothing AndAlso i.Text.StartsWith(s.Trim(), StringComparison.Ordinal))
                If item IsNot Nothing Then
                    s = item.Text
                ElseIf Not combo.Editable Then
                    Return
                End If
            End If
            ' nor does an empty edit blank it (its value was set while the edit was open, as the era cell's KeyDown sets it)
            If combo IsNot Nothing AndAlso s = "" AndAlso Not combo.Editable Then Return
            StoringEdit = True
            If TypeOf c.Editor Is Editors.NumberEditor Then
                Dim d As Decimal
                If s.Trim() = "" Then
                    c.Value = Nothing
                ElseIf Decimal.TryParse(s.Replace(",", ""), d) Then
                    c.Value = d
                End If
            Else
                ' an emptied cell holds no value, as one never typed into
                c.Value = If(s = "", Nothing, s)
            End If
            StoringEdit = False
            OnCellEdited(e.RowIndex, e.ColumnIndex)
        End Sub

        Private Sub View_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles View.CellFormatting
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            Dim c As Cell = FindCell(e.RowIndex, e.ColumnIndex)
            Dim col As Column = Columns.Find(e.ColumnIndex)
            Dim r As Row = Rows.Find(e.RowIndex)
            Dim back As Color = Color.Empty
            Dim fore As Color = Color.Empty
            If AlterLineColor AndAlso Not EvenBackColor.IsEmpty AndAlso e.RowIndex Mod 2 = 1 Then back = EvenBackColor
            If col IsNot Nothing AndAlso Not col.BackColor.IsEmpty Then back = col.BackColor
            If r IsNot Nothing AndAlso Not r.BackColor.IsEmpty Then back = r.BackColor
            If c IsNot Nothing AndAlso Not c.BackColor.IsEmpty Then back = c.BackColor
            If col IsNot Nothing AndAlso Not col.ForeColor.IsEmpty Then fore = col.ForeColor
            If c IsNot Nothing AndAlso Not c.ForeColor.IsEmpty Then fore = c.ForeColor
            If c IsNot Nothing AndAlso Not c.Enabled Then
                Dim df As Color = If(Not c.DisabledForeColor.IsEmpty, c.DisabledForeColor, If(col IsNot Nothing AndAlso Not col.DisabledForeColor.IsEmpty, col.DisabledForeColor, DisabledForeColor))
                Dim db As Color = If(Not c.DisabledBackColor.IsEmpty, c.DisabledBackColor, If(col IsNot Nothing AndAlso Not col.DisabledBackColor.IsEmpty, col.DisabledBackColor, DisabledBackColor))
                If Not df.IsEmpty Then fore = df
                If Not db.IsEmpty Then back = db
            End If
            If Not back.IsEmpty AndAlso back.A = 255 Then e.CellStyle.BackColor = back
            If Not fore.IsEmpty Then e.CellStyle.ForeColor = fore
            Dim align As AlignHorizontal = If(c IsNot Nothing, c.AlignHorizontal, If(col IsNot Nothing, col.AlignHorizontal, AlignHorizontal.General))
            If align = AlignHorizontal.General AndAlso col IsNot Nothing Then align = col.AlignHorizontal
            If align = AlignHorizontal.General AndAlso c IsNot Nothing AndAlso TypeOf c.Editor Is Editors.NumberEditor Then align = AlignHorizontal.Right
            Select Case align
                Case AlignHorizontal.Center : e.CellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                Case AlignHorizontal.Right : e.CellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                Case Else : e.CellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            End Select
        End Sub

        Private Sub View_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs) Handles View.CellBeginEdit
            BeforeEdit = Nothing
            If Not IsEditable(e.RowIndex, e.ColumnIndex) Then e.Cancel = True
            ' a check box cell is not typed into: its click (View_CellClick) sets its value, not the mark it shows
            If TypeOf EditorAt(e.RowIndex, e.ColumnIndex) Is Editors.CheckBoxEditor Then e.Cancel = True
            If Not e.Cancel AndAlso Not m_KeptEditing AndAlso Not OnEditBeginning(e.RowIndex, e.ColumnIndex) Then e.Cancel = True
        End Sub

        ''' <summary>While a refused edit is taken up again (its edit, as the grid's, never ended: no EnterEdit)</summary>
        Private m_KeptEditing As Boolean

        ''' <summary>
        ''' A handler refused the edit left (LeaveEdit's Cancel): its cell is made current again and edited, its text as
        ''' typed (after the move that ended the edit, as a refused LeaveCell goes back)
        ''' </summary>
        Protected Sub KeepEditing(ByVal row As Integer, ByVal column As Integer)
            If Not Me.IsHandleCreated Then Return
            Dim before As Cell = m_LeftBeforeEdit
            Me.BeginInvoke(New Action(Sub()
                                          If IsDisposed Then Return
                                          MoveTo(row, column)
                                          m_KeptEditing = True
                                          Try
                                              View.BeginEdit(True)
                                              ' the edit goes on from the cell's value before it (which Escape gives back)
                                              If View.IsCurrentCellInEditMode Then BeforeEdit = before
                                          Finally
                                              m_KeptEditing = False
                                          End Try
                                      End Sub))
        End Sub

        Private Sub View_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles View.CellEndEdit
            OnEditEnded(e.RowIndex, e.ColumnIndex)
        End Sub

        Private Sub View_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles View.CellClick
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
                SwitchCheck(e.RowIndex, e.ColumnIndex)
                Dim c As Cell = FindCell(e.RowIndex, e.ColumnIndex)
                If TypeOf EditorAt(e.RowIndex, e.ColumnIndex) Is Editors.ButtonEditor AndAlso (c Is Nothing OrElse c.Enabled) Then
                    OnButtonClicked(e.RowIndex, e.ColumnIndex)
                End If
                OnGridCellClick(e.RowIndex, e.ColumnIndex, False)
            End If
            OnClick(EventArgs.Empty)
        End Sub

        ''' <summary>Switches a check box cell that takes input (by its click or Space); False for any other cell</summary>
        Private Function SwitchCheck(ByVal row As Integer, ByVal column As Integer) As Boolean
            Dim check As Editors.CheckBoxEditor = TryCast(EditorAt(row, column), Editors.CheckBoxEditor)
            If check Is Nothing OrElse Not IsEditable(row, column) Then Return False
            Dim c As Cell = GetCell(row, column)
            ' the value the check box's editor gives (True/False unless it names others, 1/0 say)
            StoringEdit = True
            c.Value = If(IsChecked(c), check.FalseValue, check.TrueValue)
            StoringEdit = False
            OnCellEdited(row, column)
            OnCheckChanged(row, column)
            Return True
        End Function

        Private Sub View_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles View.CellDoubleClick
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then OnGridCellClick(e.RowIndex, e.ColumnIndex, True)
            OnDoubleClick(EventArgs.Empty)
        End Sub

        Private Sub View_CurrentCellChanged(sender As Object, e As EventArgs) Handles View.CurrentCellChanged
            ' the view sets its first cell itself while the grid is laid out (rows/template) and when it binds anew (its
            ' handle created, its parent's binding context set: before the form's Load has run): not a move into a cell
            If m_Moving OrElse m_Laying OrElse DirectCast(View, GridView).Rebinding Then Return
            Dim cur As DataGridViewCell = View.CurrentCell
            If cur Is Nothing Then Return
            If cur.RowIndex = m_LastRow AndAlso cur.ColumnIndex = m_LastColumn Then Return
            ' nor is the first cell the view takes when its window is made, before the grid has had the focus
            If m_LastRow < 0 AndAlso Not ContainsFocus Then
                m_LastRow = cur.RowIndex : m_LastColumn = cur.ColumnIndex
                Return
            End If
            Dim oldRow As Integer = m_LastRow, oldColumn As Integer = m_LastColumn
            ' while the grid tells that a cell is left, its active cell is still the one left (as the grid's own
            ' LeaveCell handlers read it)
            m_Leaving = oldRow >= 0
            Dim left As Boolean
            Try
                left = oldRow < 0 OrElse OnGridLeaveCell(oldRow, oldColumn, cur.RowIndex, cur.ColumnIndex)
            Finally
                m_Leaving = False
            End Try
            If Not left Then
                ' the caller cancelled leaving the cell: go back (after this event has finished)
                Me.BeginInvoke(New Action(Sub() MoveTo(oldRow, oldColumn)))
                Return
            End If
            m_LastRow = cur.RowIndex : m_LastColumn = cur.ColumnIndex
            OnGridEnteredCell(cur.RowIndex, cur.ColumnIndex)
        End Sub

        Private Sub View_Scroll(sender As Object, e As ScrollEventArgs) Handles View.Scroll
            OnScroll(e)
        End Sub

        Private Sub View_KeyDown(sender As Object, e As KeyEventArgs) Handles View.KeyDown
            OnKeyDown(e)
            ' Space switches the current check box cell as its click does (unless a KeyDown handler took the key)
            If Not e.Handled AndAlso e.KeyData = Keys.Space AndAlso View.CurrentCell IsNot Nothing Then e.Handled = SwitchCheck(View.CurrentCell.RowIndex, View.CurrentCell.ColumnIndex)
        End Sub

        Private Sub View_KeyPress(sender As Object, e As KeyPressEventArgs) Handles View.KeyPress
            OnKeyPress(e)
        End Sub

        Private Sub View_KeyUp(sender As Object, e As KeyEventArgs) Handles View.KeyUp
            OnKeyUp(e)
        End Sub

        Private Sub View_MouseDown(sender As Object, e As MouseEventArgs) Handles View.MouseDown
            OnMouseDown(e)
        End Sub

        Private Sub View_MouseUp(sender As Object, e As MouseEventArgs) Handles View.MouseUp
            OnMouseUp(e)
        End Sub

        Private Sub View_MouseMove(sender As Object, e As MouseEventArgs) Handles View.MouseMove
            OnMouseMove(e)
        End Sub

        Private Sub View_MouseWheel(sender As Object, e As MouseEventArgs) Handles View.MouseWheel
            OnMouseWheel(e)
        End Sub

        Private Sub View_Enter(sender As Object, e As EventArgs) Handles View.Enter
            If View.CurrentCell IsNot Nothing Then
                m_LastRow = View.CurrentCell.RowIndex : m_LastColumn = View.CurrentCell.ColumnIndex
            End If
            If m_EnterPending Then
                m_EnterPending = False
                MyBase.OnEnter(e)
            End If
        End Sub

        ''' <summary>Entered by a key while the box left still has the focus, the grid tells it with its view: once that box has lost the focus (and raised its KeyExit)</summary>
        Private m_EnterPending As Boolean
        Protected Overrides Sub OnEnter(e As EventArgs)
            m_EnterPending = Not View.ContainsFocus
            If Not m_EnterPending Then MyBase.OnEnter(e)
        End Sub

        ''' <summary>The grid gets the focus with its view</summary>
        Private Sub View_GotFocus(sender As Object, e As EventArgs) Handles View.GotFocus
            OnGotFocus(e)
        End Sub

        Private Sub View_EditingControlShowing(sender As Object, e As DataGridViewEditingControlShowingEventArgs) Handles View.EditingControlShowing
            Dim c As Cell = FindCell(View.CurrentCell.RowIndex, View.CurrentCell.ColumnIndex)
            If c IsNot Nothing AndAlso c.ImeMode <> ImeMode.NoControl Then e.Control.ImeMode = c.ImeMode
            Dim te As Editors.TextEditor = TryCast(If(c IsNot Nothing AndAlso c.Editor IsNot Nothing, c.Editor, DefaultEditor(View.CurrentCell.RowIndex, View.CurrentCell.ColumnIndex)), Editors.TextEditor)
            If te IsNot Nothing Then te.EditingControl = TryCast(e.Control, TextBoxBase)
        End Sub

        Protected Overridable Sub OnGridCellClick(ByVal row As Integer, ByVal column As Integer, ByVal doubleClick As Boolean)
        End Sub
        ''' <summary>The button of a button cell was pressed</summary>
        Protected Overridable Sub OnButtonClicked(ByVal row As Integer, ByVal column As Integer)
        End Sub
        ''' <summary>The user switched a check box cell</summary>
        Protected Overridable Sub OnCheckChanged(ByVal row As Integer, ByVal column As Integer)
        End Sub
        ''' <summary>The user dragged a column to a new width</summary>
        Protected Overridable Sub OnUserColumnResized(ByVal column As Integer, ByVal width As Integer)
        End Sub
        ''' <summary>A row of the view got a new height</summary>
        Protected Overridable Sub OnRowResized(ByVal row As Integer, ByVal height As Integer)
        End Sub

        Private Sub View_ColumnWidthChanged(sender As Object, e As DataGridViewColumnEventArgs) Handles View.ColumnWidthChanged
            If m_Laying Then Return
            Dim col As Column = Columns(e.Column.Index)
            If col.Width <> e.Column.Width Then col.Width = e.Column.Width
            OnUserColumnResized(e.Column.Index, e.Column.Width)
        End Sub

        Private m_InRowResized As Boolean

        ''' <summary>A row's height changed (by the user or by the caller's layout)</summary>
        Private Sub View_RowHeightChanged(sender As Object, e As DataGridViewRowEventArgs) Handles View.RowHeightChanged
            If m_InRowResized Then Return
            m_InRowResized = True
            Try
                Dim r As Row = Rows.Find(e.Row.Index)
                OnRowResized(e.Row.Index, If(r IsNot Nothing, r.Height, e.Row.Height))
            Finally
                m_InRowResized = False
            End Try
        End Sub
        ''' <summary>Called before the current cell leaves; returns False when the caller cancelled</summary>
        Protected Overridable Function OnGridLeaveCell(ByVal row As Integer, ByVal column As Integer, ByVal newRow As Integer, ByVal newColumn As Integer) As Boolean
            Return True
        End Function
        Protected Overridable Sub OnGridEnteredCell(ByVal row As Integer, ByVal column As Integer)
        End Sub
        Protected Overridable Sub OnCellEdited(ByVal row As Integer, ByVal column As Integer)
        End Sub
        ''' <summary>While the user's edit is stored in its cell (OnCellEdited then tells of it)</summary>
        Protected StoringEdit As Boolean
        ''' <summary>A cell's value was changed by a set (by code, or while the user's edit is stored)</summary>
        Friend Overridable Sub OnValueSet(ByVal cell As Cell)
        End Sub
        Protected Overridable Sub OnEditEnded(ByVal row As Integer, ByVal column As Integer)
        End Sub
        ''' <summary>An edit is about to start; False cancels it</summary>
        Protected Overridable Function OnEditBeginning(ByVal row As Integer, ByVal column As Integer) As Boolean
            Return True
        End Function

#End Region

#Region "current cell and scrolling"

        ''' <summary>Makes a view cell the current one</summary>
        Protected Sub MoveTo(ByVal row As Integer, ByVal column As Integer)
            ApplyLayout()
            m_PendingRow = -1
            If row < 0 OrElse column < 0 Then Return
            If row >= View.RowCount OrElse column >= View.ColumnCount Then
                ' a cell of rows the caller is filling with Redraw off is made current once they are laid out
                If m_Initializing OrElse Not m_Redraw Then m_PendingRow = row : m_PendingColumn = column
                Return
            End If
            If Not View.Rows(row).Visible OrElse Not View.Columns(column).Visible Then Return
            m_Moving = True
            Try
                View.CurrentCell = View(column, row)
            Catch ex As InvalidOperationException
            Finally
                m_Moving = False
            End Try
            m_LastRow = row : m_LastColumn = column
        End Sub

        Private m_Leaving As Boolean
        Private m_PendingRow As Integer = -1, m_PendingColumn As Integer

        Protected ReadOnly Property CurrentRow As Integer
            Get
                If m_Leaving Then Return m_LastRow
                ' a cell made current while the rows are not laid out yet (Redraw off) is the current one already
                If m_PendingRow >= 0 Then Return m_PendingRow
                Return If(View.CurrentCell Is Nothing, Math.Max(0, m_LastRow), View.CurrentCell.RowIndex)
            End Get
        End Property

        Protected ReadOnly Property CurrentColumn As Integer
            Get
                If m_Leaving Then Return m_LastColumn
                ' a cell made current while the rows are not laid out yet (Redraw off) is the current one already
                If m_PendingRow >= 0 Then Return m_PendingColumn
                Return If(View.CurrentCell Is Nothing, Math.Max(0, m_LastColumn), View.CurrentCell.ColumnIndex)
            End Get
        End Property

        Protected Property FirstRow As Integer
            Get
                Return Math.Max(0, View.FirstDisplayedScrollingRowIndex)
            End Get
            Set(value As Integer)
                ApplyLayout()
                If value >= 0 AndAlso value < View.RowCount AndAlso View.Rows(value).Visible Then
                    Try
                        View.FirstDisplayedScrollingRowIndex = value
                    Catch ex As InvalidOperationException
                    End Try
                End If
            End Set
        End Property

        Protected Property FirstColumn As Integer
            Get
                Return Math.Max(0, View.FirstDisplayedScrollingColumnIndex)
            End Get
            Set(value As Integer)
                If value >= 0 AndAlso value < View.ColumnCount AndAlso View.Columns(value).Visible Then
                    Try
                        View.FirstDisplayedScrollingColumnIndex = value
                    Catch ex As InvalidOperationException
                    End Try
                End If
            End Set
        End Property

        Protected ReadOnly Property LastDisplayedRow As Integer
            Get
                Return Math.Max(0, FirstRow + View.DisplayedRowCount(False) - 1)
            End Get
        End Property

        Protected ReadOnly Property LastDisplayedColumn As Integer
            Get
                Return Math.Max(0, FirstColumn + View.DisplayedColumnCount(False) - 1)
            End Get
        End Property

        ''' <summary>Rectangle of a view cell in the grid's coordinates</summary>
        Protected Function CellRectangle(ByVal row As Integer, ByVal column As Integer) As Rectangle
            If row < 0 OrElse column < 0 OrElse row >= View.RowCount OrElse column >= View.ColumnCount Then Return Rectangle.Empty
            Return View.GetCellDisplayRectangle(column, row, False)
        End Function

        ''' <summary>View row/column under a point (-1 outside the cells)</summary>
        Protected Function HitCell(ByVal p As Point, ByRef row As Integer, ByRef column As Integer) As SheetArea
            Dim h As DataGridView.HitTestInfo = View.HitTest(p.X, p.Y)
            row = h.RowIndex : column = h.ColumnIndex
            Select Case h.Type
                Case DataGridViewHitTestType.Cell : Return SheetArea.GridArea
                Case DataGridViewHitTestType.ColumnHeader : Return SheetArea.ColumnHeader
                Case DataGridViewHitTestType.RowHeader : Return SheetArea.RowHeader
                Case DataGridViewHitTestType.TopLeftHeader : Return SheetArea.Corner
            End Select
            Return SheetArea.None
        End Function

        ''' <summary>The current cell, made one that can't be entered, is left for the next one of its row (or after) that can</summary>
        Friend Sub LeaveIfCurrent(ByVal row As Integer, ByVal column As Integer)
            If CurrentRow = row AndAlso CurrentColumn = column AndAlso row < View.RowCount AndAlso column < View.ColumnCount AndAlso Not CanEnter(row, column) Then MoveBy(0, 1, True)
        End Sub

        ''' <summary>The first cell of the merged range a view cell lies in (the cell itself if none)</summary>
        Friend Overridable Function MergedFirst(ByVal row As Integer, ByVal column As Integer) As Point
            Return New Point(column, row)
        End Function

        ''' <summary>Moves the current cell by a key action</summary>
        Protected Sub MoveBy(ByVal rows As Integer, ByVal columns As Integer, ByVal wrap As Boolean)
            Dim r As Integer = CurrentRow + rows
            Dim c As Integer = CurrentColumn + columns
            If wrap Then
                ' a move from cell to cell passes over the cells it can't enter, and, once on another row, over the cells
                ' of a range merged from a row above (003's 受取手形: from the bank on to the branch below it)
                For tries As Integer = 0 To View.ColumnCount * View.RowCount
                    If c >= View.ColumnCount Then c = 0 : r += 1
                    If c < 0 Then c = View.ColumnCount - 1 : r -= 1
                    If r < 0 OrElse r >= View.RowCount OrElse (CanEnter(r, c) AndAlso (r = CurrentRow OrElse MergedFirst(r, c).Y = r)) Then Exit For
                    c += Math.Sign(columns)
                Next
            End If
            r = Math.Max(0, Math.Min(View.RowCount - 1, r))
            c = Math.Max(0, Math.Min(View.ColumnCount - 1, c))
            Dim first As Point = MergedFirst(r, c) : r = first.Y : c = first.X
            View.EndEdit()
            If View.RowCount > 0 AndAlso View.ColumnCount > 0 Then View.CurrentCell = View(c, r)
        End Sub

        Protected Function SelectedViewCells() As List(Of Point)
            Dim result As New List(Of Point)()
            For Each c As DataGridViewCell In View.SelectedCells
                result.Add(New Point(c.ColumnIndex, c.RowIndex))
            Next
            ' With no other cell selected, the active cell is the selection
            If result.Count = 0 AndAlso View.CurrentCell IsNot Nothing Then
                result.Add(New Point(View.CurrentCell.ColumnIndex, View.CurrentCell.RowIndex))
            End If
            Return result
        End Function

#End Region

    End Class

    ''' <summary>Grid of cells by column and row.</summary>
    Public Class Sheet
        Inherits GridBase

        Public Event CellClick(ByVal sender As Object, ByVal e As ClickEventArgs)
        Public Event CellDoubleClick(ByVal sender As Object, ByVal e As ClickEventArgs)
        Public Event LeaveCell(ByVal sender As Object, ByVal e As LeaveCellEventArgs)
        Public Event EnteredCell(ByVal sender As Object, ByVal e As EventArgs)
        Public Event CellNotify(ByVal sender As Object, ByVal e As CellNotifyEventArgs)
        Public Event LeaveEdit(ByVal sender As Object, ByVal e As LeaveEditEventArgs)
        Public Event ValueChanged(ByVal sender As Object, ByVal e As ValueChangedEventArgs)
        Public Event EnterEdit(ByVal sender As Object, ByVal e As EnterEditEventArgs)
        Public Event EnteringCell(ByVal sender As Object, ByVal e As EnteringCellEventArgs)

        Private m_MaxRows As Integer = 1
        Private m_MaxColumns As Integer = 1

        Public Sub New()
            MyBase.New()
            ColumnHeaders = New HeaderArea() With {.Owner = Me, .IsColumnHeaders = True}
            RowHeaders = New HeaderArea() With {.Owner = Me}
            ' Mono's DataGridView raises no RowHeaderMouseClick (a click on a row header gives MouseDown and MouseUp only):
            ' the row header click is read off MouseUp's hit test.
            AddHandler View.MouseUp, Sub(s, e)
                                         Dim hit As DataGridView.HitTestInfo = View.HitTest(e.X, e.Y)
                                         If hit.Type = DataGridViewHitTestType.RowHeader Then RowHeaders.OnHeaderClick(New ClickEventArgs(New Position(-1, hit.RowIndex)))
                                     End Sub
            AddHandler View.ColumnHeaderMouseClick, Sub(s, e) ColumnHeaders.OnHeaderClick(New ClickEventArgs(New Position(e.ColumnIndex, -1)))
            AddHandler View.CellPainting, AddressOf PaintMerged
        End Sub

        Public ReadOnly Property ColumnHeaders As HeaderArea
        Public ReadOnly Property RowHeaders As HeaderArea

        Protected Overrides Function GridRowCount() As Integer
            Return m_MaxRows
        End Function
        Protected Overrides Function GridColumnCount() As Integer
            Return m_MaxColumns
        End Function
        Protected Overrides Function CreateCell() As Cell
            Return New Cell()
        End Function
        Protected Overrides Function ColumnCaption(ByVal column As Integer) As String
            Dim c As Column = Columns.Find(column)
            If c IsNot Nothing AndAlso c.Caption IsNot Nothing Then Return c.Caption
            Return ColumnHeaders.Caption(column)
        End Function
        Protected Overrides Function RowCaption(ByVal row As Integer) As String
            Return If(RowHeaders.Visible, RowHeaders.RowCaption(row), Nothing)
        End Function

        Public Property MaxRows As Integer
            Get
                Return m_MaxRows
            End Get
            Set(value As Integer)
                m_MaxRows = Math.Max(0, value) : ApplyLayout()
            End Set
        End Property

        Public Property MaxColumns As Integer
            Get
                Return m_MaxColumns
            End Get
            Set(value As Integer)
                m_MaxColumns = Math.Max(0, value) : ApplyLayout()
            End Set
        End Property

        ''' <summary>Cell at (column, row); same as Item</summary>
        Public ReadOnly Property Cells(ByVal column As Integer, ByVal row As Integer) As Cell
            Get
                Return Me(column, row)
            End Get
        End Property

        ''' <summary>Cell at (column, row); same as Item</summary>
        Public ReadOnly Property Values(ByVal column As Integer, ByVal row As Integer) As Cell
            Get
                Return Me(column, row)
            End Get
        End Property

        ''' <summary>Cell at (column, row); same as Item</summary>
        Public ReadOnly Property Cell(ByVal column As Integer, ByVal row As Integer) As Cell
            Get
                Return Me(column, row)
            End Get
        End Property

        ''' <summary>Sets the border of every cell of a range</summary>
        Public Sub SetBorder(ByVal range As Range, ByVal line As BorderLine, ByVal borders As Borders)
            For r As Integer = Math.Max(0, range.TopRow) To Math.Min(range.BottomRow, m_MaxRows - 1)
                For c As Integer = Math.Max(0, range.LeftColumn) To Math.Min(range.RightColumn, m_MaxColumns - 1)
                    GetCell(r, c).SetBorder(line, borders)
                Next
            Next
            RefreshView()
        End Sub

        ''' <summary>IME mode of every cell (sets each existing cell and the columns)</summary>
        Public WriteOnly Property CellImeMode As ImeMode
            Set(value As ImeMode)
                For c As Integer = 0 To m_MaxColumns - 1
                    Columns(c).ImeMode = value
                    For r As Integer = 0 To m_MaxRows - 1
                        GetCell(r, c).ImeMode = value
                    Next
                Next
            End Set
        End Property

        ''' <summary>Whether every cell can be made current (sets each cell)</summary>
        Public WriteOnly Property CellCanActivate As Boolean
            Set(value As Boolean)
                For c As Integer = 0 To m_MaxColumns - 1
                    For r As Integer = 0 To m_MaxRows - 1
                        GetCell(r, c).CanActivate = value
                    Next
                Next
            End Set
        End Property

        ''' <summary>Whether locked cells are protected from editing (same as Protect)</summary>
        Public Property CellLock As Boolean
            Get
                Return Protect
            End Get
            Set(value As Boolean)
                Protect = value
            End Set
        End Property

        ''' <summary>Takes the merged ranges that lie within a range out of the merged ranges</summary>
        Public Sub UnMerge(ByVal range As Range)
            m_MergedRanges.RemoveAll(Function(m) m.LeftColumn >= range.LeftColumn AndAlso m.TopRow >= range.TopRow AndAlso m.RightColumn <= range.RightColumn AndAlso m.BottomRow <= range.BottomRow)
            RefreshView()
        End Sub

        Private ReadOnly m_MergedRanges As New List(Of Range)()

        ''' <summary>Merges a range of cells (kept in the list of merged ranges, shown as one cell, entered at its first cell)</summary>
        Public Sub Merge(ByVal range As Range)
            m_MergedRanges.Add(range)
            RefreshView()
        End Sub

        Friend Overrides Function MergedFirst(ByVal row As Integer, ByVal column As Integer) As Point
            Dim m As Range = m_MergedRanges.LastOrDefault(Function(r) r.TopRow <= row AndAlso row <= r.BottomRow AndAlso r.LeftColumn <= column AndAlso column <= r.RightColumn)
            Return If(m Is Nothing, New Point(column, row), New Point(m.LeftColumn, m.TopRow))
        End Function

        ''' <summary>Paints each cell of a merged range as its part of one cell that shows the range's first cell</summary>
        Private Sub PaintMerged(ByVal sender As Object, ByVal e As DataGridViewCellPaintingEventArgs)
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            Dim m As Range = m_MergedRanges.LastOrDefault(Function(r) r.TopRow <= e.RowIndex AndAlso e.RowIndex <= r.BottomRow AndAlso (r.LeftColumn < r.RightColumn OrElse r.TopRow < r.BottomRow) AndAlso r.LeftColumn <= e.ColumnIndex AndAlso e.ColumnIndex <= r.RightColumn)
            If m Is Nothing Then Return
            Dim bounds As Rectangle = e.CellBounds
            For c As Integer = m.LeftColumn To Math.Min(m.RightColumn, View.ColumnCount - 1)
                If c = e.ColumnIndex OrElse Not View.Columns(c).Visible Then Continue For
                If c < e.ColumnIndex Then bounds.X -= View.Columns(c).Width
                bounds.Width += View.Columns(c).Width
            Next
            For r As Integer = m.TopRow To Math.Min(m.BottomRow, View.RowCount - 1)
                If r = e.RowIndex OrElse Not View.Rows(r).Visible Then Continue For
                If r < e.RowIndex Then bounds.Y -= View.Rows(r).Height
                bounds.Height += View.Rows(r).Height
            Next
            Dim first As DataGridViewCell = View(m.LeftColumn, m.TopRow)
            Dim selected As Boolean = View.CurrentCell IsNot Nothing AndAlso View.CurrentCell.RowIndex >= m.TopRow AndAlso View.CurrentCell.RowIndex <= m.BottomRow AndAlso View.CurrentCell.ColumnIndex >= m.LeftColumn AndAlso View.CurrentCell.ColumnIndex <= m.RightColumn
            e.Graphics.SetClip(e.CellBounds)
            Using back As New SolidBrush(If(selected, e.CellStyle.SelectionBackColor, e.CellStyle.BackColor)), line As New Pen(View.GridColor)
                e.Graphics.FillRectangle(back, bounds)
                e.Graphics.DrawLine(line, bounds.Left, bounds.Bottom - 1, bounds.Right - 1, bounds.Bottom - 1)
                e.Graphics.DrawLine(line, bounds.Right - 1, bounds.Top, bounds.Right - 1, bounds.Bottom - 1)
            End Using
            TextRenderer.DrawText(e.Graphics, Convert.ToString(first.FormattedValue), e.CellStyle.Font, bounds,
                                  If(selected, e.CellStyle.SelectionForeColor, e.CellStyle.ForeColor), TextFormatFlags.VerticalCenter Or TextFormatFlags.Left Or TextFormatFlags.EndEllipsis)
            e.Graphics.ResetClip()
            e.Handled = True
        End Sub

        Private m_Ime As ImeHandler

        ''' <summary>The IME reading handler of this grid</summary>
        <Browsable(False)>
        Public ReadOnly Property Ime As ImeHandler
            Get
                If m_Ime Is Nothing Then m_Ime = New ImeHandler() With {.Target = Me}
                Return m_Ime
            End Get
        End Property

        ''' <summary>Row coloring mode</summary>
        Public Property ViewMode As ViewMode

        Default Public ReadOnly Property Item(ByVal column As Integer, ByVal row As Integer) As Cell
            Get
                Return GetCell(row, column)
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal position As Position) As Cell
            Get
                Return GetCell(position.Row, position.Column)
            End Get
        End Property

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property ActivePosition As Position
            Get
                Return New Position(CurrentColumn, CurrentRow)
            End Get
            Set(value As Position)
                Dim first As Point = MergedFirst(value.Row, value.Column) : value = New Position(first.X, first.Y)
                ' a move the caller makes while the user is in the grid leaves the cell as the user's own move does
                ' (LeaveCell, which may refuse it), where its handlers take in what was typed
                Dim moved As Boolean = value.Row <> CurrentRow OrElse value.Column <> CurrentColumn
                If ContainsFocus AndAlso Not m_InLeaveCell AndAlso moved _
                    AndAlso Not OnGridLeaveCell(CurrentRow, CurrentColumn, value.Row, value.Column) Then Return
                MoveTo(value.Row, value.Column)
                ' the cell made current is entered (EnteredCell), as one the user moves to (003's 頭出し: its 科目コード cell keeps its code before an edit)
                If moved AndAlso Not m_InLeaveCell AndAlso View.CurrentCell IsNot Nothing AndAlso View.CurrentCell.RowIndex = value.Row AndAlso View.CurrentCell.ColumnIndex = value.Column Then OnGridEnteredCell(value.Row, value.Column)
            End Set
        End Property

        ''' <summary>The current cell; while its edit is left, the editor's (the value typed, the sheet's cell still the one before)</summary>
        <Browsable(False)>
        Public ReadOnly Property ActiveCell As Cell
            Get
                If EditedCurrent() IsNot Nothing Then Return Edited
                Return GetCell(CurrentRow, CurrentColumn)
            End Get
        End Property

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property TopLeft As Position
            Get
                Return New Position(FirstColumn, FirstRow)
            End Get
            Set(value As Position)
                FirstRow = value.Row : FirstColumn = value.Column
            End Set
        End Property

        <Browsable(False)>
        Public ReadOnly Property BottomRight As Position
            Get
                Return New Position(LastDisplayedColumn, LastDisplayedRow)
            End Get
        End Property

        Public Function PositionToRectangle(ByVal position As Position) As Rectangle
            Return CellRectangle(position.Row, position.Column)
        End Function

        ''' <summary>Scrolls so that the cell is at the top left</summary>
        Public Sub ScrollTopLeft(ByVal position As Position)
            TopLeft = position
        End Sub

        ''' <summary>Rectangle covering a range of cells, in the grid's coordinates</summary>
        Public Function RangeToRectangle(ByVal range As Range) As Rectangle
            Dim a As Rectangle = CellRectangle(range.TopRow, range.LeftColumn)
            Dim b As Rectangle = CellRectangle(range.BottomRow, range.RightColumn)
            If a.IsEmpty Then Return b
            If b.IsEmpty Then Return a
            Return Rectangle.Union(a, b)
        End Function

        Private m_DataSource As Object
        Private m_DataMember As String = ""

        Public Property DataBindingMode As DataBindingMode

        ''' <summary>Rows shown from a DataTable, DataView or DataSet (with DataMember): one row per record,
        ''' each column showing the record's field named by the column's DataField</summary>
        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property DataSource As Object
            Get
                Return m_DataSource
            End Get
            Set(value As Object)
                m_DataSource = value
                FillFromSource()
            End Set
        End Property

        Public Property DataMember As String
            Get
                Return m_DataMember
            End Get
            Set(value As String)
                m_DataMember = If(value, "")
                FillFromSource()
            End Set
        End Property

        Private Sub FillFromSource()
            Dim view As System.Data.DataView = Nothing
            If TypeOf m_DataSource Is System.Data.DataView Then
                view = DirectCast(m_DataSource, System.Data.DataView)
            ElseIf TypeOf m_DataSource Is System.Data.DataTable Then
                view = DirectCast(m_DataSource, System.Data.DataTable).DefaultView
            ElseIf TypeOf m_DataSource Is System.Data.DataSet Then
                Dim ds As System.Data.DataSet = DirectCast(m_DataSource, System.Data.DataSet)
                If m_DataMember <> "" AndAlso ds.Tables.Contains(m_DataMember) Then
                    view = ds.Tables(m_DataMember).DefaultView
                ElseIf ds.Tables.Count > 0 AndAlso m_DataMember = "" Then
                    view = ds.Tables(0).DefaultView
                End If
            End If
            If view Is Nothing Then Return
            MaxRows = view.Count
            For c As Integer = 0 To m_MaxColumns - 1
                Dim col As Column = Columns.Find(c)
                If col Is Nothing OrElse String.IsNullOrEmpty(col.DataField) OrElse Not view.Table.Columns.Contains(col.DataField) Then Continue For
                For r As Integer = 0 To view.Count - 1
                    Dim v As Object = view(r)(col.DataField)
                    GetCell(r, c).Value = If(IsDBNull(v), Nothing, v)
                Next
            Next
            RefreshView()
        End Sub

        Public Function HitTest(ByVal p As Point, ByRef range As Range) As SheetArea
            Dim r As Integer, c As Integer
            Dim area As SheetArea = HitCell(p, r, c)
            range = New Range(c, r, c, r)
            Return area
        End Function

        Public Function GetSelectionRanges() As Range()
            Return SelectedViewCells().Select(Function(p) New Range(p.X, p.Y, p.X, p.Y)).ToArray()
        End Function

        ''' <summary>Rectangle of a range (the region is always the cells area here)</summary>
        Public Function RangeToRectangle(ByVal range As Range, ByVal region As SheetRegion) As Rectangle
            Return RangeToRectangle(range)
        End Function

        ''' <summary>Does what a key would do</summary>
        Public Sub KeyAction(ByVal action As KeyAction)
            ' Return from a LeaveCell handler (048's AllLeaveCell) ends the edit only: the cell's move is already under way
            ' (so does 08-42's UpCell, from its code cell's LeaveCell)
            If (action = ElTabelle.KeyAction.Return OrElse action = ElTabelle.KeyAction.UpCell) AndAlso m_InLeaveCell Then action = ElTabelle.KeyAction.EndEdit
            Select Case action
                Case ElTabelle.KeyAction.NextRow : MoveBy(1, 0, False)
                Case ElTabelle.KeyAction.PreviousRow, ElTabelle.KeyAction.UpCell : MoveBy(-1, 0, False)
                ' from the row's end on to the next row; a list of one column has no next column (01-34's key list stays on its key)
                Case ElTabelle.KeyAction.NextColumn, ElTabelle.KeyAction.ColumnNext : MoveBy(0, 1, CurrentColumn = View.ColumnCount - 1 AndAlso CurrentRow < View.RowCount - 1 AndAlso View.ColumnCount > 1)
                Case ElTabelle.KeyAction.PreviousColumn : MoveBy(0, -1, False)
                Case ElTabelle.KeyAction.ForwardCell, ElTabelle.KeyAction.Return, ElTabelle.KeyAction.NextCell, ElTabelle.KeyAction.NextCellEnter, ElTabelle.KeyAction.MoveNext, ElTabelle.KeyAction.MoveNextForceCell : MoveBy(0, 1, True)
                Case ElTabelle.KeyAction.BackwardCell, ElTabelle.KeyAction.PreviousCell, ElTabelle.KeyAction.PreviousCellEnter, ElTabelle.KeyAction.MoveReverse, ElTabelle.KeyAction.MovePrevForceCell : MoveBy(0, -1, True)
                Case ElTabelle.KeyAction.MoveToNextColumnOrHome : MoveBy(0, 1, True)
                Case ElTabelle.KeyAction.MoveToNextRowOrTop
                    ' the row below the current cell (below its merged range), else the top of the next column
                    Dim below As Integer = CurrentRow + 1
                    For Each m As Range In m_MergedRanges.Where(Function(x) x.TopRow <= CurrentRow AndAlso CurrentRow <= x.BottomRow AndAlso x.LeftColumn <= CurrentColumn AndAlso CurrentColumn <= x.RightColumn)
                        below = Math.Max(below, m.BottomRow + 1)
                    Next
                    If below < View.RowCount Then MoveBy(below - CurrentRow, 0, False) Else MoveBy(-CurrentRow, 1, True)
                Case ElTabelle.KeyAction.EndRow : MoveBy(View.RowCount - 1 - CurrentRow, 0, False)
                Case ElTabelle.KeyAction.EndEdit, ElTabelle.KeyAction.StopEdit, ElTabelle.KeyAction.ExitCellEditing, ElTabelle.KeyAction.CompleteEdit : EditState = False
                Case ElTabelle.KeyAction.BeginEdit : EditState = True
                Case ElTabelle.KeyAction.Cancel : View.CancelEdit() : EditState = False
            End Select
        End Sub

        ''' <summary>Removes every value and style</summary>
        Public Sub Clear()
            ClearCells()
        End Sub

        ''' <summary>Clears the values of the range's cells</summary>
        Public Sub Clear(ByVal range As Range)
            Clear(range, DataTransferMode.Data)
        End Sub

        ''' <summary>Clears the values of the range's cells; with All also their attributes</summary>
        Public Sub Clear(ByVal range As Range, ByVal mode As DataTransferMode)
            For r As Integer = range.TopRow To Math.Min(range.BottomRow, m_MaxRows - 1)
                For c As Integer = range.LeftColumn To Math.Min(range.RightColumn, m_MaxColumns - 1)
                    If mode = DataTransferMode.All Then
                        RemoveCell(r, c)
                    Else
                        Dim cell As Cell = FindCell(r, c)
                        If cell IsNot Nothing Then cell.Value = Nothing
                    End If
                Next
            Next
            RefreshView()
        End Sub

        ''' <summary>Copies the range's cells to the block starting at the destination: values, with
        ''' ValueAttributesAndLayout also editor, colours, lock and alignment; All carries those cell settings alone
        ''' (05-31's 行挿入 lays the settings of the row below onto its new blank row, then locks that row as blank); every mode
        ''' also carries the merged ranges within the source (003's 預貯金, 受取手形, 支払手形 and 地代家賃 lay their two-row template onto each
        ''' sub-account's pair of rows)</summary>
        Public Sub Copy(ByVal source As Range, ByVal destination As Position, Optional ByVal mode As DataTransferMode = DataTransferMode.Data)
            Dim withStyle As Boolean = (mode = DataTransferMode.All OrElse mode = DataTransferMode.ValueAttributesAndLayout)
            Dim values As New List(Of Tuple(Of Integer, Integer, Cell))()
            For r As Integer = source.TopRow To Math.Min(source.BottomRow, m_MaxRows - 1)
                For c As Integer = source.LeftColumn To Math.Min(source.RightColumn, m_MaxColumns - 1)
                    values.Add(Tuple.Create(r - source.TopRow, c - source.LeftColumn, FindCell(r, c)))
                Next
            Next
            For Each v As Tuple(Of Integer, Integer, Cell) In values
                Dim r As Integer = destination.Row + v.Item1, c As Integer = destination.Column + v.Item2
                If r >= m_MaxRows OrElse c >= m_MaxColumns Then Continue For
                Dim src As Cell = v.Item3
                Dim dst As Cell = GetCell(r, c)
                If mode <> DataTransferMode.All Then dst.Value = If(src Is Nothing, Nothing, src.Value)
                If withStyle AndAlso src IsNot Nothing Then
                    dst.Editor = src.Editor : dst.BackColor = src.BackColor : dst.ForeColor = src.ForeColor
                    dst.Lock = src.Lock : dst.Enabled = src.Enabled : dst.CanActivate = src.CanActivate
                    dst.AlignHorizontal = src.AlignHorizontal : dst.AlignVertical = src.AlignVertical
                    dst.Font = src.Font : dst.ImeMode = src.ImeMode : dst.Border = src.Border
                End If
            Next
            ' the merged ranges within the source go with it
            For Each m As Range In m_MergedRanges.Where(Function(r) r.LeftColumn >= source.LeftColumn AndAlso r.RightColumn <= source.RightColumn AndAlso r.TopRow >= source.TopRow AndAlso r.BottomRow <= source.BottomRow).ToList()
                m_MergedRanges.Add(New Range(m.LeftColumn - source.LeftColumn + destination.Column, m.TopRow - source.TopRow + destination.Row, m.RightColumn - source.LeftColumn + destination.Column, m.BottomRow - source.TopRow + destination.Row))
            Next
            RefreshView()
        End Sub

        ''' <summary>Removes a row: the rows below move up and MaxRows drops by one.
        ''' (Every caller passes False for the second argument; the stand-in reads nothing from it.)</summary>
        Public Sub RemoveRow(ByVal row As Integer, ByVal flag As Boolean)
            If row < 0 OrElse row >= m_MaxRows Then Return
            ShiftRows(row, 1)
            MaxRows = m_MaxRows - 1
        End Sub

        ''' <summary>Inserts count empty rows before a row; MaxRows grows by count.
        ''' (Every caller passes False for the flag; the stand-in reads nothing from it.)</summary>
        Public Sub InsertRow(ByVal row As Integer, ByVal count As Integer, ByVal flag As Boolean)
            If count <= 0 OrElse row < 0 Then Return
            InsertViewRows(row, count)
            MaxRows = m_MaxRows + count
        End Sub

        ''' <summary>Removes count columns from a column on: the columns right of them move left and MaxColumns drops</summary>
        Public Sub RemoveColumn(ByVal column As Integer, ByVal count As Integer)
            If column < 0 OrElse column >= m_MaxColumns OrElse count <= 0 Then Return
            count = Math.Min(count, m_MaxColumns - column)
            ShiftColumns(column, count)
            MaxColumns = m_MaxColumns - count
        End Sub

        ''' <summary>The selected blocks (each selected cell as a block; the active cell if none)</summary>
        Public Function GetBlocks(Optional ByVal type As BlocksType = BlocksType.All) As Range()
            Dim blocks As Range() = GetSelectionRanges()
            If blocks.Length = 0 AndAlso m_MaxRows > 0 AndAlso m_MaxColumns > 0 Then
                Dim p As Position = ActivePosition
                blocks = New Range() {New Range(p.Column, p.Row, p.Column, p.Row)}
            End If
            Return blocks
        End Function

        Protected Overrides Sub OnGridCellClick(row As Integer, column As Integer, doubleClick As Boolean)
            Dim e As New ClickEventArgs(New Position(column, row))
            If doubleClick Then RaiseEvent CellDoubleClick(Me, e) Else RaiseEvent CellClick(Me, e)
        End Sub

        Protected Overrides Sub OnButtonClicked(row As Integer, column As Integer)
            RaiseEvent CellNotify(Me, New CellNotifyEventArgs(New Position(column, row), CellNotifyEvents.ButtonClicked))
        End Sub

        Protected Overrides Sub OnCheckChanged(row As Integer, column As Integer)
            RaiseEvent CellNotify(Me, New CellNotifyEventArgs(New Position(column, row), CellNotifyEvents.CheckedChanged))
        End Sub

        ''' <summary>While LeaveCell and EnteringCell are raised (a handler's move then is no leaving of its own)</summary>
        Private m_InLeaveCell As Boolean

        Protected Overrides Function OnGridLeaveCell(row As Integer, column As Integer, newRow As Integer, newColumn As Integer) As Boolean
            If m_InLeaveCell Then Return True
            m_InLeaveCell = True
            Try
                Return LeaveCellTo(row, column, newRow, newColumn)
            Finally
                m_InLeaveCell = False
            End Try
        End Function

        Private Function LeaveCellTo(row As Integer, column As Integer, newRow As Integer, newColumn As Integer) As Boolean
            Dim e As New LeaveCellEventArgs(New Position(column, row), New Position(newColumn, newRow), MoveStatus.OnChanged)
            RaiseEvent LeaveCell(Me, e)
            If e.Cancel Then Return False
            Dim target As New Position(newColumn, newRow)
            Dim en As New EnteringCellEventArgs(target)
            RaiseEvent EnteringCell(Me, en)
            If en.Cancel Then Return False
            If en.NewPosition.Column <> target.Column OrElse en.NewPosition.Row <> target.Row Then
                ' a handler chose another cell: go there once this move has been refused
                Dim redirect As Position = en.NewPosition
                If Me.IsHandleCreated Then Me.BeginInvoke(New Action(Sub() ActivePosition = redirect)) Else ActivePosition = redirect
                Return False
            End If
            Return True
        End Function

        Protected Overrides Sub OnGridEnteredCell(row As Integer, column As Integer)
            RaiseEvent EnteredCell(Me, EventArgs.Empty)
        End Sub

        ''' <summary>The cell whose typed value was stored: its change is told once its edit is left and not refused</summary>
        Private m_Changed As Position?

        Protected Overrides Sub OnCellEdited(row As Integer, column As Integer)
            Rows(row).Modified = True
            RaiseEvent CellNotify(Me, New CellNotifyEventArgs(New Position(column, row), CellNotifyEvents.DataValueChanged))
            ' a check box or list cell also notifies the change of its editor's value
            Dim editor As Object = EditorAt(row, column)
            If TypeOf editor Is Editors.CheckBoxEditor OrElse TypeOf editor Is Editors.ComboBoxEditor Then
                RaiseEvent CellNotify(Me, New CellNotifyEventArgs(New Position(column, row), CellNotifyEvents.ValueChanged))
            End If
            ' a typed value changes the cell as the control does, after LeaveEdit (which may refuse it)
            If BeforeEdit IsNot Nothing AndAlso View.IsCurrentCellInEditMode Then
                m_Changed = New Position(column, row)
                Return
            End If
            RaiseEvent ValueChanged(Me, New ValueChangedEventArgs() With {.Position = New Position(column, row)})
        End Sub

        ''' <summary>A value set by code on one of the sheet's cells raises ValueChanged too, as the control does (the user's
        ''' edit raises it once left unrefused, in OnEditEnded; a copy of a cell raises none, nor a set while an edit is left: its
        ''' cell then holds its value from before, which a handler would read and keep over the edit's)</summary>
        Friend Overrides Sub OnValueSet(ByVal cell As Cell)
            If StoringEdit OrElse Edited IsNot Nothing OrElse FindCell(cell.GridRow, cell.GridColumn) IsNot cell Then Return
            RaiseEvent ValueChanged(Me, New ValueChangedEventArgs() With {.Position = New Position(cell.GridColumn, cell.GridRow)})
        End Sub

        Protected Overrides Sub OnEditEnded(row As Integer, column As Integer)
            Dim e As New LeaveEditEventArgs() With {.Position = New Position(column, row)}
            LeaveEditing(row, column, Sub() RaiseEvent LeaveEdit(Me, e))
            Dim changed As Position? = m_Changed
            m_Changed = Nothing
            If changed.HasValue AndAlso Not e.Cancel Then RaiseEvent ValueChanged(Me, New ValueChangedEventArgs() With {.Position = changed.Value})
            If e.Cancel Then KeepEditing(row, column)
            If e.NewPositionSet Then
                ' a handler chose the cell to go to after the edit
                Dim redirect As Position = e.NewPosition
                If Me.IsHandleCreated Then Me.BeginInvoke(New Action(Sub() ActivePosition = redirect)) Else ActivePosition = redirect
            End If
        End Sub

        Protected Overrides Function OnEditBeginning(row As Integer, column As Integer) As Boolean
            Dim e As New EnterEditEventArgs() With {.Position = New Position(column, row)}
            RaiseEvent EnterEdit(Me, e)
            Return Not e.Cancel
        End Function

    End Class

    ''' <summary>Several cells set together.</summary>
    Public Class CellRange
        Private ReadOnly m_Cells As List(Of Cell)
        Public Sub New(ByVal cells As List(Of Cell))
            m_Cells = cells
        End Sub
        ''' <summary>Sets the border line of every cell of the range</summary>
        Public Sub SetBorder(ByVal line As BorderLine, ByVal borders As Borders)
            For Each c As Cell In m_Cells
                c.SetBorder(line, borders)
            Next
        End Sub
    End Class

    ''' <summary>Cells of a multi-row template: rows and columns, names of the cells, row heights and editors.</summary>
    Public Class TemplateCells
        Private ReadOnly m_Keys As New Dictionary(Of String, Point)(StringComparer.OrdinalIgnoreCase)
        Private ReadOnly m_Cells As New Dictionary(Of Long, Cell)()
        Private m_MaxColumns As Integer
        Public Property MaxRows As Integer = 1
        Public Property RowHeight As Integer = 20

        Public Property MaxColumns As Integer
            Get
                Return m_MaxColumns
            End Get
            Set(value As Integer)
                m_MaxColumns = Math.Max(0, value)
            End Set
        End Property

        Friend ReadOnly RowHeights As New Dictionary(Of Integer, Integer)()
        ''' <summary>The cells whose rows these share (a template's row headers share its cells' rows)</summary>
        Friend RowsOf As TemplateCells
        Friend ReadOnly ColumnWidths As New Dictionary(Of Integer, Integer)()

        Public Function GetRowHeight(ByVal row As Integer) As Integer
            Dim h As Integer
            If RowHeights.TryGetValue(row, h) Then Return h
            Return RowHeight
        End Function

        ''' <summary>Sets the height of one row of the template</summary>
        Public Sub SetRowHeight(ByVal row As Integer, ByVal height As Integer)
            RowHeights(row) = height
        End Sub

        ''' <summary>Sets the width of one column of the template (applied to the grid with the template)</summary>
        Public Sub SetColumnWidth(ByVal column As Integer, ByVal width As Integer)
            ColumnWidths(column) = width
        End Sub

        ''' <summary>Sets the border line of the template cells of a range</summary>
        Public Sub SetBorder(ByVal range As TRange, ByVal line As BorderLine, ByVal borders As Borders)
            For r As Integer = range.TopRow To range.BottomRow
                For c As Integer = range.LeftColumn To range.RightColumn
                    Me(c, r).SetBorder(line, borders)
                Next
            Next
        End Sub

        Private ReadOnly m_Merged As New List(Of TRange)()

        ''' <summary>Merged ranges of the template</summary>
        Public Function GetMergedRanges() As List(Of TRange)
            Return New List(Of TRange)(m_Merged)
        End Function

        ''' <summary>Template cells from (column1, row1) to (column2, row2)</summary>
        Default Public ReadOnly Property Item(ByVal column1 As Integer, ByVal row1 As Integer, ByVal column2 As Integer, ByVal row2 As Integer) As CellRange
            Get
                Dim cells As New List(Of Cell)()
                For r As Integer = Math.Min(row1, row2) To Math.Max(row1, row2)
                    For c As Integer = Math.Min(column1, column2) To Math.Max(column1, column2)
                        cells.Add(Me(c, r))
                    Next
                Next
                Return New CellRange(cells)
            End Get
        End Property

        ''' <summary>Merges a range of template cells</summary>
        Public Sub Merge(ByVal range As TRange)
            m_Merged.Add(range)
        End Sub

        ''' <summary>Removes the merge of a range</summary>
        Public Sub Unmerge(ByVal range As TRange)
            m_Merged.RemoveAll(Function(r) r.LeftColumn = range.LeftColumn AndAlso r.TopRow = range.TopRow AndAlso r.RightColumn = range.RightColumn AndAlso r.BottomRow = range.BottomRow)
        End Sub

        ''' <summary>Line drawn around each record's cells</summary>
        Public Property EdgeLine As GridLine

        ''' <summary>Fore color of every template cell (set on each cell)</summary>
        Public Property ForeColor As Color
            Get
                Return m_ForeColor
            End Get
            Set(value As Color)
                m_ForeColor = value
                For Each c As Cell In m_Cells.Values : c.ForeColor = value : Next
            End Set
        End Property
        Private m_ForeColor As Color = Color.Empty

        ''' <summary>Back color of every template cell (set on each cell)</summary>
        Public Property BackColor As Color
            Get
                Return m_BackColor
            End Get
            Set(value As Color)
                m_BackColor = value
                For Each c As Cell In m_Cells.Values : c.BackColor = value : Next
            End Set
        End Property
        Private m_BackColor As Color = Color.Empty

        ''' <summary>Colors of disabled template cells</summary>
        Public Property DisabledForeColor As Color = SystemColors.GrayText
        Public Property DisabledBackColor As Color = SystemColors.Control

        ''' <summary>Template cell (its editor and style are those of every record's cell there)</summary>
        Default Public ReadOnly Property Item(ByVal column As Integer, ByVal row As Integer) As TCell
            Get
                Dim k As Long = (CLng(row) << 20) Or column
                Dim c As Cell = Nothing
                If Not m_Cells.TryGetValue(k, c) Then
                    c = New TCell() With {.GridRow = row, .GridColumn = column}
                    c.Editor = New Editors.TextEditor()
                    m_Cells(k) = c
                    If column >= m_MaxColumns Then m_MaxColumns = column + 1
                    If row >= MaxRows Then MaxRows = row + 1
                End If
                c.Key = GetKey(column, row)
                ' a row header is as high as its template row where the template sets that row's height
                If RowsOf IsNot Nothing AndAlso RowsOf.RowHeights.ContainsKey(row) Then c.Size = New Size(c.Size.Width, RowsOf.RowHeights(row))
                Return DirectCast(c, TCell)
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal key As String) As TCell
            Get
                Dim p As Point = GetIndex(key)
                Return Item(p.X, p.Y)
            End Get
        End Property

        ''' <summary>Column (X) and row (Y) of the template cell bound to a data column by its DataField (-1, -1 if none)</summary>
        Public Function GetDataFieldIndex(ByVal dataField As String) As Point
            For Each c As Cell In m_Cells.Values
                If Not String.IsNullOrEmpty(c.DataField) AndAlso String.Equals(c.DataField, dataField, StringComparison.OrdinalIgnoreCase) Then Return New Point(c.GridColumn, c.GridRow)
            Next
            Return New Point(-1, -1)
        End Function

        Friend Function FindTemplateCell(ByVal row As Integer, ByVal column As Integer) As Cell
            Dim c As Cell = Nothing
            m_Cells.TryGetValue((CLng(row) << 20) Or column, c)
            Return c
        End Function

        ''' <summary>Column (X) and row (Y) of a named cell; a new name gets the next column of the first row</summary>
        Public Function GetIndex(ByVal key As String) As Point
            Dim p As Point
            If Not m_Keys.TryGetValue(key, p) Then
                p = New Point(m_MaxColumns, 0)
                m_Keys(key) = p
                m_MaxColumns += 1
            End If
            Return p
        End Function

        Public Function HasKey(ByVal key As String) As Boolean
            Return m_Keys.ContainsKey(key)
        End Function

        ''' <summary>Name of the cell at a column/row (Nothing if unnamed)</summary>
        Public Function GetKey(ByVal column As Integer, ByVal row As Integer) As String
            For Each kv As KeyValuePair(Of String, Point) In m_Keys
                If kv.Value.X = column AndAlso kv.Value.Y = row Then Return kv.Key
            Next
            Return Nothing
        End Function

        Public Sub SetKey(ByVal key As String, ByVal column As Integer, ByVal row As Integer)
            m_Keys(key) = New Point(column, row)
            If column >= m_MaxColumns Then m_MaxColumns = column + 1
            If row >= MaxRows Then MaxRows = row + 1
        End Sub

        Friend Function CopyTo(ByVal target As TemplateCells) As TemplateCells
            For Each kv As KeyValuePair(Of String, Point) In m_Keys
                target.m_Keys(kv.Key) = kv.Value
            Next
            For Each kv As KeyValuePair(Of Long, Cell) In m_Cells
                Dim c As New TCell() With {.GridRow = kv.Value.GridRow, .GridColumn = kv.Value.GridColumn}
                Dim ed As ICloneable = TryCast(kv.Value.Editor, ICloneable)
                c.Caption = TryCast(kv.Value, TCell)?.Caption
                c.Value = kv.Value.Value
                c.Editor = If(ed Is Nothing, kv.Value.Editor, ed.Clone())
                c.BackColor = kv.Value.BackColor : c.ForeColor = kv.Value.ForeColor : c.Lock = kv.Value.Lock
                c.DataField = kv.Value.DataField : c.Enabled = kv.Value.Enabled
                target.m_Cells(kv.Key) = c
            Next
            For Each kv As KeyValuePair(Of Integer, Integer) In RowHeights
                target.RowHeights(kv.Key) = kv.Value
            Next
            target.m_MaxColumns = m_MaxColumns : target.MaxRows = MaxRows : target.RowHeight = RowHeight
            Return target
        End Function
    End Class

    ''' <summary>Layout of one record of a multi-row sheet.</summary>
    Public Class Template
        Implements ICloneable
        Public Property Cells As New TemplateCells()
        Public Property ColumnHeaders As New TemplateCells()
        Public Property RowHeaders As New TemplateCells()
        Public ReadOnly Property ColumnWidths As New Dictionary(Of Integer, Integer)()
        Public Sub New()
            RowHeaders.RowsOf = Cells
        End Sub
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim t As New Template()
            Cells.CopyTo(t.Cells) : ColumnHeaders.CopyTo(t.ColumnHeaders) : RowHeaders.CopyTo(t.RowHeaders)
            For Each kv As KeyValuePair(Of Integer, Integer) In ColumnWidths
                t.ColumnWidths(kv.Key) = kv.Value
            Next
            Return t
        End Function
    End Class

    ''' <summary>One record of a multi-row sheet.</summary>
    Public Class MRow
        Private ReadOnly m_Sheet As MultiRowSheet
        Private ReadOnly m_Index As Integer
        Friend Sub New(ByVal sheet As MultiRowSheet, ByVal index As Integer)
            m_Sheet = sheet : m_Index = index
        End Sub
        Default Public ReadOnly Property Item(ByVal key As String) As MCell
            Get
                Return m_Sheet.Item(m_Index, key)
            End Get
        End Property
        Default Public ReadOnly Property Item(ByVal column As Integer, ByVal row As Integer) As MCell
            Get
                Return m_Sheet.Item(m_Index, column, row)
            End Get
        End Property
        Public ReadOnly Property Index As Integer
            Get
                Return m_Index
            End Get
        End Property
        ''' <summary>Number of rows of one record</summary>
        Public ReadOnly Property MaxRows As Integer
            Get
                Return m_Sheet.RowsPerMRowCount
            End Get
        End Property
        ''' <summary>Height of one of the record's rows</summary>
        Public Function GetRowHeight(ByVal row As Integer) As Integer
            Return m_Sheet.Rows(m_Index * m_Sheet.RowsPerMRowCount + row).Height
        End Function
        ''' <summary>Sets the height of one row of the record (0 hides it)</summary>
        Public Sub SetRowHeight(ByVal row As Integer, ByVal height As Integer)
            SetRowHeight(row, 1, height)
        End Sub
        ''' <summary>Every cell of the record (column, row within the record)</summary>
        Private Iterator Function Cells() As IEnumerable(Of MCell)
            For r As Integer = 0 To m_Sheet.RowsPerMRowCount - 1
                For c As Integer = 0 To m_Sheet.MaxColumns - 1
                    Yield Item(c, r)
                Next
            Next
        End Function
        ''' <summary>Whether the record's rows are hidden</summary>
        Public Property Hidden As Boolean
            Get
                Return Enumerable.Range(0, m_Sheet.RowsPerMRowCount).All(Function(r) m_Sheet.Rows(m_Index * m_Sheet.RowsPerMRowCount + r).Hidden)
            End Get
            Set(value As Boolean)
                For r As Integer = 0 To m_Sheet.RowsPerMRowCount - 1
                    m_Sheet.Rows(m_Index * m_Sheet.RowsPerMRowCount + r).Hidden = value
                Next
            End Set
        End Property
        ''' <summary>Back colour of the record's cells (that of its first cell)</summary>
        Public Property BackColor As Color
            Get
                Return Item(0, 0).BackColor
            End Get
            Set(value As Color)
                For Each c As MCell In Cells()
                    c.BackColor = value
                Next
            End Set
        End Property
        ''' <summary>Whether the record's cells are enabled (all of them)</summary>
        Public Property Enabled As Boolean
            Get
                Return Cells().All(Function(c) c.Enabled)
            End Get
            Set(value As Boolean)
                For Each c As MCell In Cells()
                    c.Enabled = value
                Next
            End Set
        End Property
        ''' <summary>Whether a cell of the record can become the active cell</summary>
        Public Property CanActivate As Boolean
            Get
                Return Cells().Any(Function(c) c.CanActivate AndAlso c.Enabled)
            End Get
            Set(value As Boolean)
                For Each c As MCell In Cells()
                    c.CanActivate = value
                Next
            End Set
        End Property
        ''' <summary>Clears the values of the record's cells</summary>
        Public Sub Clear(ByVal mode As DataTransferMode)
            m_Sheet.Clear(New MRange(m_Index, 0, 0, m_Index, m_Sheet.MaxColumns - 1, m_Sheet.RowsPerMRowCount - 1))
        End Sub
        ''' <summary>Sets the height of count rows of the record from row (0 hides them; rows past the record's last are left alone)</summary>
        Public Sub SetRowHeight(ByVal row As Integer, ByVal count As Integer, ByVal height As Integer)
            For r As Integer = Math.Max(0, row) To Math.Min(row + count, m_Sheet.RowsPerMRowCount) - 1
                Dim line As Row = m_Sheet.Rows(m_Index * m_Sheet.RowsPerMRowCount + r)
                If height > 0 Then line.Height = height
                line.Hidden = (height <= 0)
            Next
        End Sub
    End Class

    Public Class MRowCollection
        Private ReadOnly m_Sheet As MultiRowSheet
        Friend Sub New(ByVal sheet As MultiRowSheet)
            m_Sheet = sheet
        End Sub
        Default Public ReadOnly Property Item(ByVal index As Integer) As MRow
            Get
                Return New MRow(m_Sheet, index)
            End Get
        End Property
        Public ReadOnly Property Count As Integer
            Get
                Return m_Sheet.MaxMRows
            End Get
        End Property
    End Class

    ''' <summary>Grid whose records (MRows) each hold the cells of the template, found by name.</summary>
    Public Class MultiRowSheet
        Inherits GridBase

        Public Event CellClick(ByVal sender As Object, ByVal e As MClickEventArgs)
        Public Event CellDoubleClick(ByVal sender As Object, ByVal e As MClickEventArgs)
        Public Event LeaveCell(ByVal sender As Object, ByVal e As MLeaveCellEventArgs)
        Public Event EnteringCell(ByVal sender As Object, ByVal e As MEnteringCellEventArgs)
        Public Event EnteredCell(ByVal sender As Object, ByVal e As EventArgs)
        Public Event LeaveEdit(ByVal sender As Object, ByVal e As MLeaveEditEventArgs)
        Public Event CellNotify(ByVal sender As Object, ByVal e As MCellNotifyEventArgs)
        Public Event ResultString(ByVal sender As Object, ByVal e As ResultStringEventArgs)
        Public Event EnterEdit(ByVal sender As Object, ByVal e As MEnterEditEventArgs)
        Public Event CellValueChanged(ByVal sender As Object, ByVal e As MCellValueChangedEventArgs)
        Public Event RowHeightChanged(ByVal sender As Object, ByVal e As MRowResizedEventArgs)
        Public Event ColumnWidthChanged(ByVal sender As Object, ByVal e As ResizedEventArgs)

        Private m_Template As New Template()
        Private m_MaxMRows As Integer
        Private m_DataSource As Object
        Private m_DataMember As String = ""

        Public Sub New()
            MyBase.New()
            ColumnHeaders = New HeaderArea() With {.Owner = Me, .IsColumnHeaders = True}
            RowHeaders = New HeaderArea() With {.Owner = Me}
            RowFooters = New HeaderArea() With {.Owner = Me}
            MRows = New MRowCollection(Me)
        End Sub

        Public ReadOnly Property ColumnHeaders As HeaderArea
        Public ReadOnly Property RowHeaders As HeaderArea
        Public ReadOnly Property RowFooters As HeaderArea
        <Browsable(False)>
        Public ReadOnly Property MRows As MRowCollection
        ''' <summary>Columns of the template</summary>
        Public ReadOnly Property MaxColumns As Integer
            Get
                Return If(Template Is Nothing, 0, Template.Cells.MaxColumns)
            End Get
        End Property

        Public Property ViewMode As MViewMode
        Public Property VScrollUnit As VScrollUnit
        Public Property VScrollOnMRow As Boolean
        Public Property AlternateMRowColor As Boolean
        Public Property MRowColorPattern As Color()
        Public Property DataBindingMode As DataBindingMode
        Public Property ShowResizeTip As DirectionMode

        Friend ReadOnly Property RowsPerMRowCount As Integer
            Get
                Return RowsPerMRow
            End Get
        End Property

        ''' <summary>Copies the values of a block of records' cells to the block starting at the destination</summary>
        Public Sub Copy(ByVal source As MRange, ByVal destination As MPosition)
            Dim values As New List(Of Tuple(Of Integer, Integer, Integer, Object))()
            For m As Integer = source.TopMRow To source.BottomMRow
                For r As Integer = source.TopRow To source.BottomRow
                    For c As Integer = source.LeftColumn To source.RightColumn
                        Dim cell As Cell = FindCell(ViewRow(m, r), c)
                        values.Add(Tuple.Create(m - source.TopMRow, r - source.TopRow, c - source.LeftColumn, If(cell Is Nothing, Nothing, cell.Value)))
                    Next
                Next
            Next
            For Each v As Tuple(Of Integer, Integer, Integer, Object) In values
                Dim m As Integer = destination.MRow + v.Item1
                If m >= m_MaxMRows Then Continue For
                Item(m, destination.Column + v.Item3, destination.Row + v.Item2).Value = v.Item4
            Next
            RefreshView()
        End Sub

        ''' <summary>Inserts an empty record before a record: the records from it move down and MaxMRows grows by one.
        ''' (The flag the callers pass is not read by the stand-in.)</summary>
        Public Sub InsertMRow(ByVal mRow As Integer, Optional ByVal flag As Boolean = False)
            If mRow < 0 OrElse mRow > m_MaxMRows Then Return
            InsertViewRows(mRow * RowsPerMRow, RowsPerMRow)
            m_MaxMRows += 1
            ApplyLayout()
            RefreshView()
        End Sub

        ''' <summary>Removes a record: the records below move up and MaxMRows drops by one.
        ''' (The flag the callers pass is not read by the stand-in.)</summary>
        Public Sub RemoveMRow(ByVal mRow As Integer, Optional ByVal flag As Boolean = False)
            If mRow < 0 OrElse mRow >= m_MaxMRows Then Return
            ShiftRows(mRow * RowsPerMRow, RowsPerMRow)
            m_MaxMRows -= 1
            ApplyLayout()
            RefreshView()
        End Sub

        ''' <summary>Takes the template written to a stream by TemplateFileProcessor.Save</summary>
        Public Sub LoadTemplate(ByVal stream As System.IO.Stream)
            Template = TemplateFileProcessor.Load(stream)
        End Sub

        ''' <summary>One record of the grid</summary>
        Public Function GetMRow(ByVal mRow As Integer) As MRow
            Return New MRow(Me, mRow)
        End Function

        Private ReadOnly Property RowsPerMRow As Integer
            Get
                Return Math.Max(1, m_Template.Cells.MaxRows)
            End Get
        End Property

        Protected Overrides Function GridRowCount() As Integer
            Return m_MaxMRows * RowsPerMRow
        End Function
        Protected Overrides Function GridColumnCount() As Integer
            Return m_Template.Cells.MaxColumns
        End Function
        Protected Overrides Function CreateCell() As Cell
            Return New MCell()
        End Function
        Protected Overrides Function ColumnCaption(ByVal column As Integer) As String
            ' every header row the template defines, on one line (a header cell's caption, else its text)
            Dim captions As New List(Of String)()
            For r As Integer = 0 To m_Template.ColumnHeaders.MaxRows - 1
                Dim h As TCell = TryCast(m_Template.ColumnHeaders.FindTemplateCell(r, column), TCell)
                If h IsNot Nothing Then captions.Add(If(h.Caption, h.Text))
            Next
            If captions.Count > 0 Then Return String.Join(" ", captions.Where(Function(t) t <> ""))
            Dim hc As String = ColumnHeaders.Caption(column)
            If hc IsNot Nothing Then Return hc
            Return m_Template.Cells.GetKey(column, 0)
        End Function

        Friend Overrides Function DefaultEditor(ByVal row As Integer, ByVal column As Integer) As Object
            Dim t As Cell = m_Template.Cells.FindTemplateCell(row Mod RowsPerMRow, column)
            If t IsNot Nothing Then Return t.Editor
            Return MyBase.DefaultEditor(row, column)
        End Function

        Friend Overrides Function CanEnter(ByVal row As Integer, ByVal column As Integer) As Boolean
            Dim t As Cell = m_Template.Cells.FindTemplateCell(row Mod RowsPerMRow, column)
            Return MyBase.CanEnter(row, column) AndAlso (t Is Nothing OrElse t.CanActivate)
        End Function

        Friend Overrides Function TemplateLocked(ByVal row As Integer, ByVal column As Integer) As Boolean
            Dim t As Cell = m_Template.Cells.FindTemplateCell(row Mod RowsPerMRow, column)
            Return t IsNot Nothing AndAlso t.Lock
        End Function

        Friend Overrides Function TemplateRowHeight(ByVal row As Integer) As Integer
            Dim h As Integer
            Return If(m_Template.Cells.RowHeights.TryGetValue(row Mod RowsPerMRow, h), h, -1)
        End Function

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property Template As Template
            Get
                Return m_Template
            End Get
            Set(value As Template)
                m_Template = If(value, New Template())
                For Each kv As KeyValuePair(Of Integer, Integer) In m_Template.ColumnWidths
                    Columns(kv.Key).Width = kv.Value
                Next
                For Each kv As KeyValuePair(Of Integer, Integer) In m_Template.Cells.ColumnWidths
                    Columns(kv.Key).Width = kv.Value
                    Columns(kv.Key).Hidden = (kv.Value <= 0)
                Next
                ApplyLayout()
            End Set
        End Property

        Public Property MaxMRows As Integer
            Get
                Return m_MaxMRows
            End Get
            Set(value As Integer)
                value = Math.Max(0, value)
                If value < m_MaxMRows Then ShiftRows(value * RowsPerMRow, (m_MaxMRows - value) * RowsPerMRow)
                m_MaxMRows = value
                ApplyLayout()
            End Set
        End Property

        Private Function ViewRow(ByVal mRow As Integer, ByVal row As Integer) As Integer
            Return mRow * RowsPerMRow + row
        End Function

        Private Function ToMPosition(ByVal viewRow As Integer, ByVal column As Integer) As MPosition
            Return New MPosition(viewRow \ RowsPerMRow, column, viewRow Mod RowsPerMRow)
        End Function

        ''' <summary>Area under a point; the cell there (record, column, row) in range</summary>
        Public Function HitTest(ByVal p As Point, ByRef range As MRange) As SheetArea
            Dim r As Integer, c As Integer
            Dim area As SheetArea = HitCell(p, r, c)
            Dim pos As MPosition = If(r >= 0, ToMPosition(r, c), New MPosition(-1, c, -1))
            range = New MRange(pos.MRow, pos.Column, pos.Row, pos.MRow, pos.Column, pos.Row)
            Return area
        End Function

        Default Public ReadOnly Property Item(ByVal mRow As Integer, ByVal key As String) As MCell
            Get
                Dim p As Point = m_Template.Cells.GetIndex(key)
                Dim c As MCell = Item(mRow, p.X, p.Y)
                c.Key = key
                Return c
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal mRow As Integer, ByVal column As Integer, ByVal row As Integer) As MCell
            Get
                Dim c As MCell = DirectCast(GetCell(ViewRow(mRow, row), column), MCell)
                ' a record's cell is bound to the data column of its template cell
                If String.IsNullOrEmpty(c.DataField) Then
                    Dim t As Cell = m_Template.Cells.FindTemplateCell(row, column)
                    If t IsNot Nothing Then c.DataField = t.DataField
                End If
                Return c
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal position As MPosition) As MCell
            Get
                Return Item(position.MRow, position.Column, position.Row)
            End Get
        End Property

        ''' <summary>The cell of a record's column in its first row (as MPosition(mRow, column) names it)</summary>
        Default Public ReadOnly Property Item(ByVal mRow As Integer, ByVal column As Integer) As MCell
            Get
                Return Item(mRow, column, 0)
            End Get
        End Property

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property ActivePosition As MPosition
            Get
                Return ToMPosition(CurrentRow, CurrentColumn)
            End Get
            Set(value As MPosition)
                MoveTo(ViewRow(value.MRow, value.Row), value.Column)
            End Set
        End Property

        ''' <summary>The current cell; while its edit is left, the editor's (the value typed, the record's cell still the one before)</summary>
        <Browsable(False)>
        Public ReadOnly Property ActiveCell As MCell
            Get
                If EditedCurrent() IsNot Nothing Then Return DirectCast(Edited, MCell)
                Dim p As MPosition = ActivePosition
                Return Item(p)
            End Get
        End Property

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property ActiveMRowIndex As Integer
            Get
                Return ActivePosition.MRow
            End Get
            Set(value As Integer)
                Dim p As MPosition = ActivePosition
                ActivePosition = New MPosition(value, p.Column, p.Row)
            End Set
        End Property

        ''' <summary>Name of the current cell</summary>
        <Browsable(False)>
        Public Property ActiveCellKey As String
            Get
                Dim p As MPosition = ActivePosition
                Return If(m_Template.Cells.GetKey(p.Column, p.Row), "")
            End Get
            Set(value As String)
                ' moves to the named cell of the current record
                If value Is Nothing OrElse Not m_Template.Cells.HasKey(value) Then Return
                Dim p As Point = m_Template.Cells.GetIndex(value)
                ActivePosition = New MPosition(ActiveMRowIndex, p.X, p.Y)
            End Set
        End Property

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property TopLeft As MPosition
            Get
                Return ToMPosition(FirstRow, FirstColumn)
            End Get
            Set(value As MPosition)
                FirstRow = ViewRow(value.MRow, value.Row) : FirstColumn = value.Column
            End Set
        End Property

        <Browsable(False)>
        Public ReadOnly Property BottomRight As MPosition
            Get
                Return ToMPosition(LastDisplayedRow, LastDisplayedColumn)
            End Get
        End Property

        Public Function GetColumnWidth(ByVal column As Integer) As Integer
            Dim c As Column = Columns.Find(column)
            Return If(c Is Nothing, 80, If(c.Hidden, 0, c.Width))
        End Function

        Public Function GetColumnWidth(ByVal fromColumn As Integer, ByVal toColumn As Integer) As Integer()
            Dim result As New List(Of Integer)()
            For i As Integer = fromColumn To toColumn
                result.Add(GetColumnWidth(i))
            Next
            Return result.ToArray()
        End Function

        Public Sub SetColumnWidth(ByVal column As Integer, ByVal width As Integer)
            Columns(column).Width = width
            Columns(column).Hidden = (width <= 0)
        End Sub

        ''' <summary>Sets the width of a column at a template row (the stand-in's columns have one width for every row)</summary>
        Public Sub SetColumnWidth(ByVal column As Integer, ByVal row As Integer, ByVal width As Integer)
            SetColumnWidth(column, width)
        End Sub

        Public Function PositionToRectangle(ByVal position As MPosition) As Rectangle
            Return CellRectangle(ViewRow(position.MRow, position.Row), position.Column)
        End Function

        ''' <summary>View row and column of every cell of a range (rows of the records from TopRow of the first to BottomRow of the last)</summary>
        Private Iterator Function RangeViewCells(ByVal range As MRange) As IEnumerable(Of Point)
            For m As Integer = range.TopMRow To range.BottomMRow
                For r As Integer = If(m = range.TopMRow, range.TopRow, 0) To If(m = range.BottomMRow, range.BottomRow, RowsPerMRow - 1)
                    Dim vr As Integer = ViewRow(m, r)
                    If vr < 0 OrElse vr >= GridRowCount() Then Continue For
                    For c As Integer = Math.Max(0, range.LeftColumn) To Math.Min(GridColumnCount() - 1, range.RightColumn)
                        Yield New Point(c, vr)
                    Next
                Next
            Next
        End Function

        ''' <summary>Clears the values of the range's cells</summary>
        Public Sub Clear(ByVal range As MRange)
            For Each p As Point In RangeViewCells(range)
                Dim cell As Cell = FindCell(p.Y, p.X)
                If cell IsNot Nothing Then cell.Value = Nothing
            Next
            RefreshView()
        End Sub

        ''' <summary>Unselects every cell</summary>
        Protected Sub ClearViewSelection()
            View.ClearSelection()
        End Sub

        ''' <summary>Adds the cells of a range to the selection</summary>
        Protected Sub SelectRange(ByVal range As MRange)
            For Each p As Point In RangeViewCells(range)
                If p.Y < View.RowCount AndAlso p.X < View.ColumnCount Then View(p.X, p.Y).Selected = True
            Next
        End Sub

        Public Function GetSelectionRanges() As MRange()
            Return SelectedViewCells().Select(Function(p)
                                                  Dim m As MPosition = ToMPosition(p.Y, p.X)
                                                  Return New MRange(m.MRow, m.Column, m.Row, m.MRow, m.Column, m.Row)
                                              End Function).ToArray()
        End Function

        ''' <summary>Does what a key would do, count times</summary>
        Public Sub KeyAction(ByVal action As MKeyAction, ByVal count As Integer)
            For i As Integer = 1 To count
                KeyAction(action)
            Next
        End Sub

        Public Sub KeyAction(ByVal action As MKeyAction)
            ' a button cell takes the keys while it is the active cell (no text edit opens on it): a key that ends the
            ' edit or moves on leaves its edit (LeaveEdit), as 060's 設定 opens its dialog from LeaveEdit after its Enter
            Dim moves As MKeyAction() = {MKeyAction.EndEdit, MKeyAction.Up, MKeyAction.Down, MKeyAction.RightCell, MKeyAction.NextCell, MKeyAction.MTabNext, MKeyAction.Tab, MKeyAction.PreviousCell, MKeyAction.MTabPrevious}
            If moves.Contains(action) AndAlso CurrentRow >= 0 AndAlso CurrentColumn >= 0 AndAlso Not View.IsCurrentCellInEditMode AndAlso TypeOf EditorAt(CurrentRow, CurrentColumn) Is Editors.ButtonEditor Then OnEditEnded(CurrentRow, CurrentColumn)
            Select Case action
                Case MKeyAction.Up : MoveBy(-1, 0, False)
                Case MKeyAction.Down : MoveBy(1, 0, False)
                Case MKeyAction.Left : MoveBy(0, -1, False)
                Case MKeyAction.Right : MoveBy(0, 1, False)
                Case MKeyAction.RightCell : MoveBy(0, 1, True)
                Case MKeyAction.NextCell, MKeyAction.MTabNext, MKeyAction.Tab : MoveBy(0, 1, True)
                Case MKeyAction.NextColumn : MoveBy(0, 1, False)
                Case MKeyAction.RightMargin : MoveBy(0, GridColumnCount(), False)
                Case MKeyAction.PreviousCell, MKeyAction.MTabPrevious : MoveBy(0, -1, True)
                Case MKeyAction.EndKey : CommitEdit() : MoveBy(0, GridColumnCount(), False)
                Case MKeyAction.HomeKey : MoveBy(0, -GridColumnCount(), False)
                Case MKeyAction.EndEdit : EditState = False
                Case MKeyAction.Validation : CommitEdit()
            End Select
        End Sub

        ''' <summary>Rows shown from a DataTable, DataView or DataSet (with DataMember): one record per row, cells by column name</summary>
        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property DataSource As Object
            Get
                Return m_DataSource
            End Get
            Set(value As Object)
                m_DataSource = value
                FillFromSource()
            End Set
        End Property

        Public Property DataMember As String
            Get
                Return m_DataMember
            End Get
            Set(value As String)
                m_DataMember = If(value, "")
                FillFromSource()
            End Set
        End Property

        Private Sub FillFromSource(Optional ByVal following As Boolean = False)
            Dim view As System.Data.DataView = Nothing
            If TypeOf m_DataSource Is System.Data.DataView Then
                view = DirectCast(m_DataSource, System.Data.DataView)
            ElseIf TypeOf m_DataSource Is System.Data.DataTable Then
                view = DirectCast(m_DataSource, System.Data.DataTable).DefaultView
            ElseIf TypeOf m_DataSource Is System.Data.DataSet Then
                Dim ds As System.Data.DataSet = DirectCast(m_DataSource, System.Data.DataSet)
                If m_DataMember <> "" AndAlso ds.Tables.Contains(m_DataMember) Then
                    view = ds.Tables(m_DataMember).DefaultView
                ElseIf ds.Tables.Count > 0 AndAlso m_DataMember = "" Then
                    view = ds.Tables(0).DefaultView
                End If
            End If
            ' a bound grid follows its rows: added, removed or reordered records fill it again, a record changed in
            ' code fills its own row once the change is over (one the sheet is editing then keeps its edit)
            If view IsNot m_BoundView Then
                If m_BoundView IsNot Nothing Then RemoveHandler m_BoundView.ListChanged, AddressOf BoundView_ListChanged
                m_BoundView = view
                If view IsNot Nothing Then AddHandler view.ListChanged, AddressOf BoundView_ListChanged
            End If
            If view Is Nothing Then Return
            ClearCells()
            ' following its records, the grid keeps the (blank) rows its caller added past them
            m_MaxMRows = view.Count + If(following, Math.Max(0, m_MaxMRows - m_BoundCount), 0)
            m_BoundCount = view.Count
            For i As Integer = 0 To view.Count - 1
                FillRecord(view, i)
            Next
            ApplyLayout()
        End Sub

        Private m_BoundView As System.Data.DataView
        Private m_BoundCount As Integer

        Private Sub FillRecord(ByVal view As System.Data.DataView, ByVal i As Integer)
            ' a template that binds its cells by DataField shows those alone; one that binds none takes a cell per column
            Dim bound As Boolean = False
            For Each c As System.Data.DataColumn In view.Table.Columns
                If m_Template.Cells.GetDataFieldIndex(c.ColumnName).X >= 0 Then bound = True
            Next
            For Each col As System.Data.DataColumn In view.Table.Columns
                Dim v As Object = view(i)(col.ColumnName)
                ' the cell whose DataField names the column, else the cell of that name
                Dim p As Point = m_Template.Cells.GetDataFieldIndex(col.ColumnName)
                If p.X < 0 AndAlso bound AndAlso Not m_Template.Cells.HasKey(col.ColumnName) Then Continue For
                Dim cell As MCell = If(p.X >= 0, Item(i, p.X, p.Y), Item(i, col.ColumnName))
                cell.Value = If(IsDBNull(v), Nothing, v)
            Next
        End Sub

        Private Sub BoundView_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs)
            If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded OrElse e.ListChangedType = System.ComponentModel.ListChangedType.ItemDeleted OrElse
                   e.ListChangedType = System.ComponentModel.ListChangedType.ItemMoved OrElse e.ListChangedType = System.ComponentModel.ListChangedType.Reset Then
                FillFromSource(True)
            ElseIf e.ListChangedType = System.ComponentModel.ListChangedType.ItemChanged AndAlso Me.IsHandleCreated Then
                ' once the change is over (a caller writing a row's cells back one by one keeps the ones not written yet)
                Dim view As System.Data.DataView = m_BoundView, index As Integer = e.NewIndex
                Me.BeginInvoke(New Action(Sub()
                                              If view Is m_BoundView AndAlso Not EditState AndAlso index >= 0 AndAlso index < m_MaxMRows AndAlso index < view.Count Then FillRecord(view, index)
                                          End Sub))
            End If
        End Sub

        Protected Overrides Sub OnGridCellClick(row As Integer, column As Integer, doubleClick As Boolean)
            Dim e As New MClickEventArgs(ToMPosition(row, column))
            If doubleClick Then RaiseEvent CellDoubleClick(Me, e) Else RaiseEvent CellClick(Me, e)
        End Sub

        Protected Overrides Sub OnButtonClicked(row As Integer, column As Integer)
            RaiseEvent CellNotify(Me, New MCellNotifyEventArgs(ToMPosition(row, column), CellNotifyEvents.ButtonClicked))
        End Sub

        Protected Overrides Sub OnCheckChanged(row As Integer, column As Integer)
            RaiseEvent CellNotify(Me, New MCellNotifyEventArgs(ToMPosition(row, column), CellNotifyEvents.CheckedChanged))
            ' a check box cell's change is also the change of its value, as the sheet tells it (OnCellEdited)
            RaiseEvent CellNotify(Me, New MCellNotifyEventArgs(ToMPosition(row, column), CellNotifyEvents.ValueChanged))
        End Sub

        Protected Overrides Function OnGridLeaveCell(row As Integer, column As Integer, newRow As Integer, newColumn As Integer) As Boolean
            Dim e As New MLeaveCellEventArgs(ToMPosition(row, column), ToMPosition(newRow, newColumn), MoveStatus.OnChanged)
            RaiseEvent LeaveCell(Me, e)
            If e.Cancel Then Return False
            Dim target As MPosition = ToMPosition(newRow, newColumn)
            Dim en As New MEnteringCellEventArgs(target)
            RaiseEvent EnteringCell(Me, en)
            If en.Cancel Then Return False
            If en.NewPosition <> target Then
                ' a handler chose another cell: go there once this move has been refused
                Dim redirect As MPosition = en.NewPosition
                If Me.IsHandleCreated Then Me.BeginInvoke(New Action(Sub() ActivePosition = redirect)) Else ActivePosition = redirect
                Return False
            End If
            Return True
        End Function

        Protected Overrides Sub OnGridEnteredCell(row As Integer, column As Integer)
            RaiseEvent EnteredCell(Me, EventArgs.Empty)
        End Sub

        ''' <summary>The cell whose typed value was stored: its change is told once its edit is left and not refused</summary>
        Private m_Changed As MPosition?

        Protected Overrides Sub OnCellEdited(row As Integer, column As Integer)
            RaiseEvent CellNotify(Me, New MCellNotifyEventArgs(ToMPosition(row, column), CellNotifyEvents.DataValueChanged))
            ' a typed value changes the cell as the control does, after LeaveEdit (which may refuse it)
            If BeforeEdit IsNot Nothing AndAlso View.IsCurrentCellInEditMode Then
                m_Changed = ToMPosition(row, column)
                Return
            End If
            RaiseEvent CellValueChanged(Me, New MCellValueChangedEventArgs(ToMPosition(row, column)))
        End Sub

        ''' <summary>A value the caller sets changes the cell as a typed one does (the screens hold their handlers off while they fill a grid)</summary>
        Friend Overrides Sub OnValueSet(ByVal cell As Cell)
            If StoringEdit OrElse Edited IsNot Nothing OrElse FindCell(cell.GridRow, cell.GridColumn) IsNot cell Then Return
            RaiseEvent CellValueChanged(Me, New MCellValueChangedEventArgs(ToMPosition(cell.GridRow, cell.GridColumn)))
        End Sub

        Protected Overrides Function OnEditBeginning(row As Integer, column As Integer) As Boolean
            Dim e As New MEnterEditEventArgs(ToMPosition(row, column))
            RaiseEvent EnterEdit(Me, e)
            Return Not e.Cancel
        End Function

        Protected Overrides Sub OnUserColumnResized(column As Integer, width As Integer)
            RaiseEvent ColumnWidthChanged(Me, New ResizedEventArgs(column, width))
        End Sub

        Protected Overrides Sub OnRowResized(row As Integer, height As Integer)
            RaiseEvent RowHeightChanged(Me, New MRowResizedEventArgs(ToMPosition(row, 0), height))
        End Sub

        Protected Overrides Sub OnEditEnded(row As Integer, column As Integer)
            Dim e As New MLeaveEditEventArgs(ToMPosition(row, column))
            ' a handler validates the edit with MKeyAction.Validation or LastColumn (CommitEdit)
            LeaveEditing(row, column, Sub() RaiseEvent LeaveEdit(Me, e))
            Dim changed As MPosition? = m_Changed
            m_Changed = Nothing
            If changed.HasValue AndAlso Not e.Cancel Then RaiseEvent CellValueChanged(Me, New MCellValueChangedEventArgs(changed.Value))
            If e.Cancel Then KeepEditing(row, column)
            If e.NewPositionSet Then
                ' a handler chose the cell to go to after the edit
                Dim redirect As MPosition = e.NewPosition
                If Me.IsHandleCreated Then Me.BeginInvoke(New Action(Sub() ActivePosition = redirect)) Else ActivePosition = redirect
            End If
        End Sub

        ''' <summary>Passes the IME reading of typed text to ResultString handlers (and to the Ime handler)</summary>
        Public Sub OnResultString(ByVal readString As String)
            RaiseEvent ResultString(Me, New ResultStringEventArgs(readString))
            If m_Ime IsNot Nothing Then m_Ime.OnResultString(readString)
        End Sub

        Private m_Ime As ImeHandler
        Private ReadOnly m_Shortcuts As New ShortcutKeys()

        ''' <summary>The IME reading handler of this grid</summary>
        <Browsable(False)>
        Public ReadOnly Property Ime As ImeHandler
            Get
                If m_Ime Is Nothing Then m_Ime = New ImeHandler() With {.Target = Me}
                Return m_Ime
            End Get
        End Property

        ''' <summary>Keys registered as shortcuts of the grid, with the columns they apply to (-1: all)</summary>
        <Browsable(False)>
        Public ReadOnly Property Shortcuts As ShortcutKeys
            Get
                Return m_Shortcuts
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Writes a template to a stream and reads it back. The stand-in keeps a copy of the template in
    ''' memory and writes only its key to the stream, so a stream is read back in the same program run.
    ''' </summary>
    Public NotInheritable Class TemplateFileProcessor
        Private Shared ReadOnly Saved As New Dictionary(Of Guid, Template)()
        Private Sub New()
        End Sub
        Public Shared Sub Save(ByVal stream As System.IO.Stream, ByVal template As Template)
            Dim key As Guid = Guid.NewGuid()
            SyncLock Saved
                Saved(key) = DirectCast(template.Clone(), Template)
            End SyncLock
            Dim bytes As Byte() = key.ToByteArray()
            stream.Write(bytes, 0, bytes.Length)
        End Sub
        Friend Shared Function Load(ByVal stream As System.IO.Stream) As Template
            If stream.CanSeek Then stream.Position = 0
            Dim bytes(15) As Byte
            If stream.Read(bytes, 0, 16) <> 16 Then Throw New System.IO.InvalidDataException("not a template stream")
            SyncLock Saved
                Return DirectCast(Saved(New Guid(bytes)).Clone(), Template)
            End SyncLock
        End Function
    End Class

    ''' <summary>Keys registered on a grid, each with the columns it applies to.</summary>
    Public Class ShortcutKeys
        Private ReadOnly m_Keys As New Dictionary(Of Keys, Integer())()
        Public Sub Add(ByVal key As Keys, ByVal columns As Integer())
            m_Keys(key) = columns
        End Sub
        Public Sub Remove(ByVal key As Keys)
            m_Keys.Remove(key)
        End Sub
        Public Function Contains(ByVal key As Keys) As Boolean
            Return m_Keys.ContainsKey(key)
        End Function
    End Class

    ''' <summary>Book of sheets: a panel holding the sheet controls placed on it.</summary>
    Public Class WorkBook
        Inherits System.Windows.Forms.Panel
        Implements ISupportInitialize
        Public Property ShowTabs As Boolean
        Public Property TabFont As Font
        Public Property SyncFormula As Boolean
        Public Property ProcessTabKey As Boolean
        Public Property KeepHighlighted As Boolean
        Public Property AutoCalculate As Boolean
        Public Property AllowTabsResize As Boolean
        Public Property AllowIteration As Boolean
        Public Property ScrollBars As ScrollBars
        Public Property ScrollBarStyle As ScrollBarStyle
        Public Property TabStyle As TabStyle
        Public Property ScrollOnThumbTrack As ScrollOnThumbTrack
        Private m_Redraw As Boolean = True
        Private m_ActiveSheet As Sheet

        ''' <summary>The sheets placed on the book</summary>
        <Browsable(False)>
        Public ReadOnly Property Sheets As List(Of Sheet)
            Get
                Return Me.Controls.OfType(Of Sheet)().ToList()
            End Get
        End Property

        ''' <summary>The sheet shown (the first one placed, until another is set); the others are hidden</summary>
        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property ActiveSheet As Sheet
            Get
                If m_ActiveSheet Is Nothing OrElse m_ActiveSheet.Parent IsNot Me Then m_ActiveSheet = Sheets.FirstOrDefault()
                Return m_ActiveSheet
            End Get
            Set(value As Sheet)
                m_ActiveSheet = value
                ShowActiveSheet()
            End Set
        End Property

        Private Sub ShowActiveSheet()
            Dim active As Sheet = ActiveSheet
            For Each s As Sheet In Sheets
                s.Visible = (s Is active)
            Next
            If active IsNot Nothing Then active.BringToFront()
        End Sub

        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            If TypeOf e.Control Is Sheet AndAlso Sheets.Count > 1 Then
                ' a book of several sheets shows one at a time, each filling the book
                For Each s As Sheet In Sheets
                    s.Dock = DockStyle.Fill
                Next
                ShowActiveSheet()
            End If
        End Sub
        ' The book lays its sheets out itself, each filling it, whatever a sheet's designer Anchor (None keeps a
        ' sheet centred, so a screen that resizes its book pushed the sheet out of view)
        Protected Overrides Sub OnLayout(levent As LayoutEventArgs)
            MyBase.OnLayout(levent)
            For Each s As Sheet In Sheets
                If s.Dock = DockStyle.None AndAlso s.Anchor = AnchorStyles.None Then s.Bounds = DisplayRectangle
            Next
        End Sub
        ''' <summary>Whether the book's sheets paint changes at once</summary>
        Public Property Redraw As Boolean
            Get
                Return m_Redraw
            End Get
            Set(value As Boolean)
                m_Redraw = value
                For Each c As Control In Me.Controls
                    Dim g As GridBase = TryCast(c, GridBase)
                    If g IsNot Nothing Then g.Redraw = value
                Next
            End Set
        End Property
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
