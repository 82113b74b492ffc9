' Wraps the grid library's single-row and multi-row sheets with a shared controller and shared
' Enter/Tab handling. Each sheet class builds a JalnorexSheetController over itself in its
' constructor. The controller works on whichever sheet kind it was given, and it keeps error,
' result-cell and overwrite state as position keys of the form "record,column,row". Both sheet
' classes send Enter and Tab through ProcessCmdKey in a fixed order: the pending edit is
' committed, the screen's KeyDown gets the key first, and only then does SheetKeys move between
' cells or controls. The multi-row sheet can also write record values back to its bound DataView,
' and TemplateColumns fills a multi-row template from string arrays.
Imports System.ComponentModel
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Framework.Data

Namespace Jalnorex.Ixvorio.Framework.UI

    ''' <summary>
    ''' 一覧シートの操作(値の設定・取得、セルの色・エラー表示、行の追加・削除、ページスクロール)。
    ''' 位置は Position(列, 行)、複数行シートでは MPosition(レコード, 列, 行) または レコードとセル名で指定します。
    ''' </summary>
    Public Class JalnorexSheetController
        Implements IDisposable

        ''' <summary>
        ''' Set by TryCast in the constructor when the wrapped grid is a Sheet. Methods test it
        ''' before m_MSheet. If neither cast succeeds, cell lookups return Nothing, while the
        ''' row-count helpers still dereference m_MSheet.
        ''' </summary>
        Private ReadOnly m_Sheet As Sheet
        Private ReadOnly m_MSheet As MultiRowSheet
        ''' <summary>
        ''' Keys, in KeyOf form, of the cells that are currently marked as errors.
        ''' </summary>
        Private ReadOnly m_Errors As New HashSet(Of String)()
        ''' <summary>
        ''' For each error key, the cell's back color from before its first error mark, used to
        ''' restore the cell when the mark is cleared.
        ''' </summary>
        Private ReadOnly m_ErrorColors As New Dictionary(Of String, Color)()
        ''' <summary>
        ''' Keys of result (auto-calculated) cells. Only membership is tracked here; no cell
        ''' property is changed.
        ''' </summary>
        Private ReadOnly m_ResultCells As New HashSet(Of String)()
        ''' <summary>
        ''' Keys of result cells that are being overwritten by hand. They are toggled through
        ''' SetCellWriteOnly, for example by ToggleOverWrite.
        ''' </summary>
        Private ReadOnly m_WriteOnlyCells As New HashSet(Of String)()

        ''' <summary>
        ''' Accepts any GridBase; the two TryCast calls decide which sheet kind every later call
        ''' works on.
        ''' </summary>
        Public Sub New(ByVal sheet As GridBase)
            m_Sheet = TryCast(sheet, Sheet)
            m_MSheet = TryCast(sheet, MultiRowSheet)
        End Sub

        ''' <summary>Enter キーで次のセルへ移動するか(False: シートは Enter で移動しません)</summary>
        Public Property IsFocusMoveOnEnter As Boolean = True
        ''' <summary>Tab キーでコントロール間を移動するか</summary>
        Public Property IsMoveOnTab As Boolean = True
        ''' <summary>Tab キーでセル間を移動するか</summary>
        Public Property IsCellMoveOnTab As Boolean
        Public Property IsSubstituteTextEditor As Boolean
        Public Property IsComboDropDown As Boolean

        ''' <summary>
        ''' Builds the key for positional state. MPosition(3, 2, 1) gives "3,2,1", and a Position
        ''' with column 2, row 5 gives "0,2,5". A single-row position therefore shares its key with
        ''' record 0 of a multi-row sheet, which matches how CellAt maps a Position there. Any other
        ''' object is keyed by its ToString, and Nothing is keyed as "".
        ''' </summary>
        Private Shared Function KeyOf(ByVal p As Object) As String
            If TypeOf p Is MPosition Then
                Dim m As MPosition = DirectCast(p, MPosition)
                Return m.MRow & "," & m.Column & "," & m.Row
            ElseIf TypeOf p Is Position Then
                Dim s As Position = DirectCast(p, Position)
                Return "0," & s.Column & "," & s.Row
            End If
            Return If(p Is Nothing, "", p.ToString())
        End Function

        ''' <summary>
        ''' Resolves a position argument to a cell. A Cell passes through. An MPosition needs a
        ''' multi-row sheet. A Position is used directly on a single-row sheet, or as record 0 on a
        ''' multi-row sheet. Anything else, including an MPosition on a single-row sheet, gives
        ''' Nothing, and callers then do nothing.
        ''' </summary>
        Private Function CellAt(ByVal position As Object) As Cell
            If TypeOf position Is Cell Then Return DirectCast(position, Cell)
            If m_MSheet IsNot Nothing AndAlso TypeOf position Is MPosition Then Return m_MSheet(DirectCast(position, MPosition))
            If m_Sheet IsNot Nothing AndAlso TypeOf position Is Position Then Return m_Sheet(DirectCast(position, Position))
            If m_MSheet IsNot Nothing AndAlso TypeOf position Is Position Then
                Dim p As Position = DirectCast(position, Position)
                Return m_MSheet(New MPosition(0, p.Column, p.Row))
            End If
            Return Nothing
        End Function

        ''' <summary>
        ''' Turns a template cell name into the position of that cell within record mRow: GetIndex
        ''' returns the column in X and the row inside the template in Y. It works only for a
        ''' multi-row sheet, because m_MSheet is dereferenced.
        ''' </summary>
        Private Function PositionOf(ByVal mRow As Integer, ByVal key As String) As MPosition
            Dim p As Point = m_MSheet.Template.Cells.GetIndex(key)
            Return New MPosition(mRow, p.X, p.Y)
        End Function

#Region "値"

        ''' <summary>セルにデータベースの値を設定します(DBNull は空)</summary>
        Public Sub SetDBValue(ByVal position As Object, ByVal value As Object)
            Dim c As Cell = CellAt(position)
            ' Nothing and DBNull both empty the cell. A position that does not resolve is ignored.
            If c IsNot Nothing Then c.Value = If(value Is Nothing OrElse IsDBNull(value), Nothing, value)
        End Sub

        ''' <summary>セルの値をデータベースの値として返します(空は DBNull)</summary>
        Public Function GetDBValue(ByVal position As Object) As Object
            ' Inverse of SetDBValue: a missing cell, a null value or an empty string all come back
            ' as DBNull. A string of spaces or any other value is returned as it is.
            Dim c As Cell = CellAt(position)
            If c Is Nothing OrElse c.Value Is Nothing Then Return DBNull.Value
            If TypeOf c.Value Is String AndAlso CStr(c.Value) = "" Then Return DBNull.Value
            Return c.Value
        End Function

        ''' <summary>全セルのエラー表示を初期化します(値は残します)</summary>
        Public Sub InitCell()
            ' Only the error marks are undone; values and colors set by other calls stay.
            ClearErrors()
        End Sub

        ''' <summary>シートを初期状態(エラーなし、先頭表示)にします。値は残します(データの設定・連結の後にも呼ばれます)</summary>
        Public Sub InitSheet()
            ClearErrors()
            If m_Sheet IsNot Nothing Then m_Sheet.TopLeft = New Position(0, 0)
            ' The view is scrolled to record 0 only when at least one record exists.
            If m_MSheet IsNot Nothing AndAlso m_MSheet.MaxMRows > 0 Then m_MSheet.TopLeft = New MPosition(0, 0, 0)
        End Sub

        ''' <summary>全セルの値を消去します</summary>
        Public Sub ClearData()
            ' The error set is emptied without restoring the saved colors, because the loop below
            ' resets every cell's back color to Color.Empty anyway.
            m_Errors.Clear()
            ForEachCell(Sub(c)
                            c.Value = Nothing
                            c.BackColor = Color.Empty
                        End Sub)
        End Sub

        ''' <summary>
        ''' Has the same effect as ClearData.
        ''' </summary>
        Public Sub ClearRowsData()
            ClearData()
        End Sub

        ''' <summary>
        ''' Visits every cell. For a single-row sheet this is each row by each column. For a
        ''' multi-row sheet it is each record by each template row and column, so 10 records of a
        ''' 3-row, 4-column template give 120 calls.
        ''' </summary>
        Private Sub ForEachCell(ByVal action As Action(Of Cell))
            If m_Sheet IsNot Nothing Then
                For r As Integer = 0 To m_Sheet.MaxRows - 1
                    For c As Integer = 0 To m_Sheet.MaxColumns - 1
                        action(m_Sheet(c, r))
                    Next
                Next
            ElseIf m_MSheet IsNot Nothing Then
                For m As Integer = 0 To m_MSheet.MaxMRows - 1
                    For r As Integer = 0 To m_MSheet.Template.Cells.MaxRows - 1
                        For c As Integer = 0 To m_MSheet.Template.Cells.MaxColumns - 1
                            action(m_MSheet(m, c, r))
                        Next
                    Next
                Next
            End If
        End Sub

#End Region

#Region "色・エラー"

        ''' <summary>
        ''' A position that does not resolve is ignored, as in every method here that goes through
        ''' CellAt.
        ''' </summary>
        Public Sub SetCellBackColor(ByVal position As Object, ByVal color As Color)
            Dim c As Cell = CellAt(position)
            If c IsNot Nothing Then c.BackColor = color
        End Sub

        ''' <summary>
        ''' Addresses the cell by record index and template cell name through PositionOf, so it
        ''' needs a multi-row sheet.
        ''' </summary>
        Public Sub SetCellBackColor(ByVal mRow As Integer, ByVal key As String, ByVal color As Color)
            SetCellBackColor(PositionOf(mRow, key), color)
        End Sub

        Public Sub SetCellForeColor(ByVal position As Object, ByVal color As Color)
            Dim c As Cell = CellAt(position)
            If c IsNot Nothing Then c.ForeColor = color
        End Sub

        ''' <summary>セルをエラー表示にします</summary>
        Public Sub SetCellError(ByVal position As Object)
            Dim c As Cell = CellAt(position)
            If c Is Nothing Then Return
            Dim k As String = KeyOf(position)
            ' The back color is saved only when the key is new. Marking the same cell twice
            ' therefore keeps the color from before the first mark, not MistyRose.
            If m_Errors.Add(k) Then m_ErrorColors(k) = c.BackColor
            c.BackColor = Color.MistyRose
        End Sub

        ''' <summary>セルをエラー表示にし、エラーの見出しと内容をセルのエラー文字(複数行シートのセルのチップ)にします</summary>
        Public Sub SetCellError(ByVal position As Object, ByVal errorCaption As String, ByVal errorText As String)
            SetCellError(position)
            Dim mc As MCell = TryCast(CellAt(position), MCell)
            ' Caption and text are joined with a line break, and empty parts are left out: caption
            ' "Amount" with empty text gives just "Amount". Only multi-row cells (MCell) carry
            ' error text, so on a single-row sheet only the color changes.
            If mc IsNot Nothing Then mc.ErrorText = String.Join(Environment.NewLine, New String() {errorCaption, errorText}.Where(Function(s) Not String.IsNullOrEmpty(s)))
        End Sub

        ''' <summary>
        ''' Does nothing for a cell that SetCellError did not mark. Otherwise it removes the mark,
        ''' restores the saved back color and clears any MCell error text.
        ''' </summary>
        Public Sub ClearCellError(ByVal position As Object)
            Dim k As String = KeyOf(position)
            If Not m_Errors.Remove(k) Then Return
            Dim c As Cell = CellAt(position)
            If c IsNot Nothing Then c.BackColor = m_ErrorColors(k)
            If TypeOf c Is MCell Then DirectCast(c, MCell).ErrorText = Nothing
        End Sub

        ''' <summary>エラー表示のセルをすべて元に戻します</summary>
        Private Sub ClearErrors()
            ' Iterates over a copy, because ClearCellError removes keys from m_Errors while the
            ' loop runs.
            For Each k As String In m_Errors.ToArray()
                Dim p As String() = k.Split(","c)
                ' Only keys that split into exactly three parts can be turned back into a
                ' position. Any other key is skipped here and dropped by the Clear below.
                If p.Length <> 3 Then Continue For
                ' Rebuilds the position type the sheet uses. "2,4,1" becomes MPosition(2, 4, 1) on
                ' a multi-row sheet. On a single-row sheet the leading record part is ignored and
                ' Position(4, 1) is used.
                ClearCellError(If(m_MSheet IsNot Nothing, CObj(New MPosition(CInt(p(0)), CInt(p(1)), CInt(p(2)))), New Position(CInt(p(1)), CInt(p(2)))))
            Next
            ' Empties whatever the loop skipped.
            m_Errors.Clear()
        End Sub

        ''' <summary>
        ''' Checks the error set only, not the cell's current color.
        ''' </summary>
        Public Function IsCellError(ByVal position As Object) As Boolean
            Return m_Errors.Contains(KeyOf(position))
        End Function

#End Region

#Region "計算結果セル・上書き"

        ''' <summary>計算結果(自動計算)のセルか</summary>
        Public Function IsResultCell(ByVal mRow As Integer, ByVal key As String) As Boolean
            ' Result and overwrite flags are keyed by position. InsertLine and DeleteLine move
            ' only values, so these flags stay with the record index rather than following the
            ' data.
            Return m_ResultCells.Contains(KeyOf(PositionOf(mRow, key)))
        End Function

        Public Function IsResultCell(ByVal position As Object) As Boolean
            Return m_ResultCells.Contains(KeyOf(position))
        End Function

        Public Sub SetResultCell(ByVal mRow As Integer, ByVal key As String, ByVal value As Boolean)
            Dim k As String = KeyOf(PositionOf(mRow, key))
            If value Then m_ResultCells.Add(k) Else m_ResultCells.Remove(k)
        End Sub

        ''' <summary>計算結果のセルを手入力で上書きしているか</summary>
        Public Function IsCellWriteOnly(ByVal mRow As Integer, ByVal key As String) As Boolean
            Return m_WriteOnlyCells.Contains(KeyOf(PositionOf(mRow, key)))
        End Function

        ''' <summary>
        ''' Takes only an MPosition, so on a multi-row sheet a Position argument cannot reach this
        ''' overload.
        ''' </summary>
        Public Function IsCellWriteOnly(ByVal position As MPosition) As Boolean
            Return m_WriteOnlyCells.Contains(KeyOf(position))
        End Function

        Public Sub SetCellWriteOnly(ByVal mRow As Integer, ByVal key As String, ByVal value As Boolean)
            Dim k As String = KeyOf(PositionOf(mRow, key))
            If value Then m_WriteOnlyCells.Add(k) Else m_WriteOnlyCells.Remove(k)
        End Sub

#End Region

#Region "行"

        ''' <summary>
        ''' The count helpers fall through to m_MSheet whenever m_Sheet is Nothing, so one of the
        ''' two sheet kinds must be set.
        ''' </summary>
        Private Function ColumnCount() As Integer
            If m_Sheet IsNot Nothing Then Return m_Sheet.MaxColumns
            Return m_MSheet.Template.Cells.MaxColumns
        End Function

        ''' <summary>
        ''' Counts rows on a single-row sheet and records on a multi-row sheet. AddLine, InsertLine
        ''' and DeleteLine all work in these units.
        ''' </summary>
        Private Function RowCount() As Integer
            If m_Sheet IsNot Nothing Then Return m_Sheet.MaxRows
            Return m_MSheet.MaxMRows
        End Function

        Private Sub SetRowCount(ByVal count As Integer)
            If m_Sheet IsNot Nothing Then m_Sheet.MaxRows = count Else m_MSheet.MaxMRows = count
        End Sub

        ''' <summary>行(複数行シートではレコード)の全セルの値を写します</summary>
        Private Sub CopyRowValues(ByVal fromRow As Integer, ByVal toRow As Integer)
            ' Copies Value only. Colors, editors and error marks stay at their positions.
            If m_Sheet IsNot Nothing Then
                For c As Integer = 0 To m_Sheet.MaxColumns - 1
                    m_Sheet(c, toRow).Value = m_Sheet(c, fromRow).Value
                Next
            Else
                For r As Integer = 0 To m_MSheet.Template.Cells.MaxRows - 1
                    For c As Integer = 0 To m_MSheet.Template.Cells.MaxColumns - 1
                        m_MSheet(toRow, c, r).Value = m_MSheet(fromRow, c, r).Value
                    Next
                Next
            End If
        End Sub

        ''' <summary>
        ''' Empties the values of one row or record and leaves its formatting.
        ''' </summary>
        Private Sub ClearRowValues(ByVal row As Integer)
            If m_Sheet IsNot Nothing Then
                For c As Integer = 0 To m_Sheet.MaxColumns - 1
                    m_Sheet(c, row).Value = Nothing
                Next
            Else
                For r As Integer = 0 To m_MSheet.Template.Cells.MaxRows - 1
                    For c As Integer = 0 To m_MSheet.Template.Cells.MaxColumns - 1
                        m_MSheet(row, c, r).Value = Nothing
                    Next
                Next
            End If
        End Sub

        ''' <summary>末尾に行を追加します</summary>
        Public Sub AddLine()
            ' Appends one empty row or record at the end.
            SetRowCount(RowCount() + 1)
        End Sub

        ''' <summary>指定行の前に空行を挿入します</summary>
        Public Sub InsertLine(ByVal row As Integer)
            ' 一行シートは行ごと挿入します(値を写すと、その一つ一つがシートの ValueChanged になります)
            If m_Sheet IsNot Nothing Then
                ' The library inserts the row itself; the copy loop below runs only for multi-row
                ' sheets.
                m_Sheet.InsertRow(row, 1, False)
                Return
            End If
            Dim n As Integer = RowCount()
            SetRowCount(n + 1)
            ' Copying runs from the bottom up, so each record is moved before it is overwritten.
            ' With 5 records and row 2, the count becomes 6, then 4→5, 3→4 and 2→3 are copied and
            ' record 2 is emptied.
            For i As Integer = n - 1 To row Step -1
                CopyRowValues(i, i + 1)
            Next
            ClearRowValues(row)
        End Sub

        ''' <summary>指定行を削除し、下の行を詰めます</summary>
        Public Sub DeleteLine(ByVal row As Integer)
            Dim n As Integer = RowCount()
            ' An out-of-range row is ignored for both sheet kinds.
            If row < 0 OrElse row >= n Then Return
            If m_Sheet IsNot Nothing Then
                m_Sheet.RemoveRow(row, False)
                Return
            End If
            ' Later records shift up one by one before the last is dropped. With 5 records and row
            ' 1, 2→1, 3→2 and 4→3 are copied and the count falls to 4. Deleting the last record
            ' copies nothing.
            For i As Integer = row To n - 2
                CopyRowValues(i + 1, i)
            Next
            SetRowCount(n - 1)
        End Sub

        ''' <summary>行の値を別の行へ写します</summary>
        Public Sub CopyLine(ByVal fromRow As Integer, ByVal toRow As Integer)
            ' No range check is made, so both rows must exist.
            CopyRowValues(fromRow, toRow)
        End Sub

        ''' <summary>1ページ分スクロールします(True:次ページ)</summary>
        Public Sub PageScroll(ByVal forward As Boolean)
            If m_Sheet IsNot Nothing Then
                ' The page is the visible span BottomRight minus TopLeft, at least 1, so the last
                ' visible row becomes the new top. With rows 10 to 29 in view, the page is 19 and
                ' a forward scroll puts row 29 on top, clamped to 0..MaxRows-1.
                Dim page As Integer = Math.Max(1, m_Sheet.BottomRight.Row - m_Sheet.TopLeft.Row)
                Dim top As Integer = Math.Max(0, Math.Min(m_Sheet.MaxRows - 1, m_Sheet.TopLeft.Row + If(forward, page, -page)))
                m_Sheet.TopLeft = New Position(m_Sheet.TopLeft.Column, top)
                ' The active cell follows to the new top row and keeps its column.
                m_Sheet.ActivePosition = New Position(m_Sheet.ActivePosition.Column, top)
            ElseIf m_MSheet IsNot Nothing Then
                ' Multi-row sheets page by records in the same way, but only the view moves; the
                ' active cell stays where it was.
                Dim page As Integer = Math.Max(1, m_MSheet.BottomRight.MRow - m_MSheet.TopLeft.MRow)
                Dim top As Integer = Math.Max(0, Math.Min(m_MSheet.MaxMRows - 1, m_MSheet.TopLeft.MRow + If(forward, page, -page)))
                m_MSheet.TopLeft = New MPosition(top, m_MSheet.TopLeft.Column, 0)
            End If
        End Sub

#End Region

        Public Sub SetMenuEqualizeEnabled(ByVal position As Object, ByVal enabled As Boolean)
        End Sub

        ''' <summary>
        ''' Sets the maximum input length only when the cell's editor is of the library's
        ''' Editors.Editor type; other editors are left alone.
        ''' </summary>
        Public Sub SetCellEqualizeLength(ByVal position As Object, ByVal length As Integer)
            Dim c As Cell = CellAt(position)
            Dim te As Editors.Editor = If(c Is Nothing, Nothing, TryCast(c.Editor, Editors.Editor))
            If te IsNot Nothing Then te.MaxLength = length
        End Sub

        ''' <summary>セルのヘルプ(説明文)を表示します</summary>
        Public Sub ShowCellHelp(ByVal text As String)
            ' Uses whichever sheet the controller wraps. The tip is placed at the grid's
            ' bottom-left corner and shown for 3000 ms.
            Dim grid As Control = If(CType(m_Sheet, Control), m_MSheet)
            If grid IsNot Nothing AndAlso Not String.IsNullOrEmpty(text) Then
                Using tip As New ToolTip()
                    tip.Show(text, grid, 0, grid.Height, 3000)
                End Using
            End If
        End Sub

        ''' <summary>マウス位置のセル</summary>
        Public Function GetClickedCell(ByVal e As MouseEventArgs) As Object
            ' Only single-row sheets are hit-tested. A click outside the grid area, or any click
            ' on a multi-row sheet, returns Nothing. Otherwise the result is the top-left cell of
            ' the hit range as a Position.
            If m_Sheet IsNot Nothing Then
                Dim r As Range = Nothing
                If m_Sheet.HitTest(e.Location, r) = SheetArea.GridArea Then Return New Position(r.LeftColumn, r.TopRow)
            End If
            Return Nothing
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub

    End Class

    ''' <summary>
    ''' 一覧シート。フォーカス時の色・ツールチップ・ヘルプの設定と Controller による操作を持ちます。
    ''' </summary>
    Public Class JalnorexSheetEx
        Inherits GrapeCity.Win.ElTabelle.Sheet

        ''' <summary>
        ''' Many names share the two values 0 and 1. The only value the code tests is Down (1),
        ''' which makes Enter move by row in ProcessCmdKey; every alias written as Down behaves the
        ''' same way.
        ''' </summary>
        Public Enum Direction
            Right = 0
            Down = 1
            Vertical = Down
            Horizontal = Right
            R = Right
            D = Down
            Lengthwise = Down
            UpToDown = Down
            moveDown = Down
            Transversal = Right
            RightToLeft = Right
            moveRight = Right
        End Enum

        ''' <summary>
        ''' RIGHTMOST_COLUMN is a second name for RIGHTMOST.
        ''' </summary>
        Public Enum LastCellEnter
            None = 0
            [Next]
            NextControl
            Right
            RIGHTMOST
            RIGHTMOST_COLUMN = RIGHTMOST
        End Enum

        Public Sub New()
            MyBase.New()
            ' Each sheet owns one controller built over itself, so the wrapper methods below
            ' address this sheet's cells.
            Controller = New JalnorexSheetController(Me)
        End Sub

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public ReadOnly Property Controller As JalnorexSheetController
        ''' <summary>
        ''' These properties are only stored. Apart from EnterMoveDirection, none of them is read by
        ''' the code of this class.
        ''' </summary>
        Public Property HelpKind As FwkConst.SheetHelpKind
        Public Property CustomToolTipInfo As SheetToolTipDataCollection
        Public Property ToolTipDisplayPositionLowerRate As Decimal
        Public Property ToolTipDisplayAdjustYPosition As Integer
        Public Property HoldBackColor As Color = Color.Empty
        Public Property HoldForeColor As Color = Color.Empty
        Public Property EvenFocusBackColor As Color = Color.Empty
        Public Property OddFocusBackColor As Color = Color.Empty
        Public Property OutLineColor As Color = Color.Empty
        Public Property EnterMoveDirection As Direction
        Public Property LastEnter As LastCellEnter
        Public Property UseToolTip As Boolean
        Public Property IsUseCustomToolTipInfo As Boolean
        Public Property InvaridF4 As Boolean

        ''' <summary>セルにデータベースの値を設定します</summary>
        Public Sub SetDBValue(ByVal position As Position, ByVal value As Object)
            Controller.SetDBValue(position, value)
        End Sub

        ''' <summary>現在のセル(数値セル)に文字の数値を入れます(数値でなければ空)</summary>
        Public Sub SetTextToNumberEditor(ByVal text As String)
            Dim d As Decimal
            ' Commas are removed before parsing, so "1,234" becomes 1234. Nothing is treated as
            ' "", and any text that does not parse empties the active cell. Parsing follows the
            ' current culture.
            ActiveCell.Value = If(Decimal.TryParse(If(text, "").Replace(",", ""), d), CObj(d), Nothing)
        End Sub

        ''' <summary>
        ''' セルにデータベースの値を設定します。数値セルの範囲を超える値は設定せず、overflowMessage を表示します。
        ''' (呼び出し元はどれも二つの Boolean に False を渡しており、ここではそれ以上の意味を持たせていません)
        ''' </summary>
        Public Sub SetDBValue(ByVal position As Position, ByVal value As Object, ByVal flag1 As Boolean, ByVal flag2 As Boolean, ByVal overflowMessage As String)
            ' The range check applies only to cells with a NumberEditor and to values whose
            ' ToString parses as a decimal. With MaxValue 999, a value of 1000 shows
            ' overflowMessage and leaves the cell unchanged. Non-numeric values are passed on
            ' unchecked. flag1 and flag2 are not read.
            Dim ne As Editors.NumberEditor = TryCast(Me(position).Editor, Editors.NumberEditor)
            Dim d As Decimal
            If ne IsNot Nothing AndAlso value IsNot Nothing AndAlso Not IsDBNull(value) _
                AndAlso Decimal.TryParse(value.ToString(), d) AndAlso (d > ne.MaxValue OrElse d < ne.MinValue) Then
                ' The box uses the form's text as its caption, or Nothing when the sheet is not on
                ' a form.
                UIUtil.ReturningFocus(Function() MessageBox.Show(overflowMessage, Me.FindForm()?.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning))
                Return
            End If
            Controller.SetDBValue(position, value)
        End Sub

        ''' <summary>セルの値をデータベースの値として返します(空は DBNull)</summary>
        Public Function GetDBValue(ByVal position As Position) As Object
            Return Controller.GetDBValue(position)
        End Function

        ''' <summary>セルの属性を一つ設定します</summary>
        Public Sub SetCellInfo(ByVal column As Integer, ByVal row As Integer, ByVal info As CellInfo, ByVal value As Object)
            ' Each CellInfo case sets one property. Disable is inverted into Enabled, so passing
            ' True disables the cell. A CellInfo not listed is ignored, and a value of the wrong
            ' type makes the cast throw.
            Dim c As Cell = Me(column, row)
            Select Case info
                Case CellInfo.BackColor : c.BackColor = CType(value, Color)
                Case CellInfo.ForeColor : c.ForeColor = CType(value, Color)
                Case CellInfo.Disable : c.Enabled = Not CBool(value)
                Case CellInfo.Editor : c.Editor = value
                Case CellInfo.HorizontalAlignment : c.AlignHorizontal = CType(value, AlignHorizontal)
                Case CellInfo.VerticalAlignment : c.AlignVertical = CType(value, AlignVertical)
                Case CellInfo.Lock : c.Lock = CBool(value)
            End Select
        End Sub

        ''' <summary>範囲の全セルに属性を一つ設定します</summary>
        Public Sub SetCellInfo(ByVal range As Range, ByVal info As CellInfo, ByVal value As Object)
            ' The bottom and right edges are clamped to the sheet, so a range larger than the
            ' sheet is cut off. The top and left edges are used as given.
            For r As Integer = range.TopRow To Math.Min(range.BottomRow, MaxRows - 1)
                For c As Integer = range.LeftColumn To Math.Min(range.RightColumn, MaxColumns - 1)
                    SetCellInfo(c, r, info, value)
                Next
            Next
        End Sub

        ''' <summary>マウスがセル上にあるときのカーソル(Nothing で既定)</summary>
        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property CrossCursor As Cursor
            Get
                ' Maps Cursors.Default to Nothing and back, so setting Nothing restores the
                ' default cursor.
                Return If(Me.Cursor Is Cursors.Default, Nothing, Me.Cursor)
            End Get
            Set(value As Cursor)
                Me.Cursor = If(value, Cursors.Default)
            End Set
        End Property

        ''' <summary>アクティブセルの位置</summary>
        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property CellPosition As Position
            Get
                Return ActivePosition
            End Get
            Set(value As Position)
                ActivePosition = value
            End Set
        End Property

        ''' <summary>アクティブセル(CellPosition)の値</summary>
        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property CellValue As Object
            Get
                Return ActiveCell.Value
            End Get
            Set(value As Object)
                ActiveCell.Value = value
            End Set
        End Property

        ''' <summary>データ元の列名を見出しに表示するか(設定値として保持します。見出しは設定されたものを表示します)</summary>
        Public Property DataShowHeadings As Boolean = True

        ''' <summary>アクティブセルのエディタ</summary>
        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property CellEditor As Object
            Get
                Return ActiveCell.Editor
            End Get
            Set(value As Object)
                ActiveCell.Editor = value
            End Set
        End Property

        ''' <summary>
        ''' Written only by the CellRange setter; moving the active cell does not change it.
        ''' </summary>
        Private m_CellRange As Range

        ''' <summary>選択範囲(設定するとその左上のセルがアクティブになります)</summary>
        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property CellRange As Range
            Get
                ' Until a range is set, or after Nothing is set, the getter reports a one-cell
                ' range at the active position.
                If m_CellRange Is Nothing Then Return New Range(ActivePosition.Column, ActivePosition.Row, ActivePosition.Column, ActivePosition.Row)
                Return m_CellRange
            End Get
            Set(value As Range)
                m_CellRange = value
                ' Setting a range moves the active cell to the range's top-left position.
                If value IsNot Nothing Then ActivePosition = value.Position
            End Set
        End Property

        Protected Overrides Function ProcessCmdKey(ByRef msg As Message, keyData As Keys) As Boolean
            ' Enter と Tab は、入力中の値をセルに確定してから、まずシートの KeyDown に渡します(画面がセルを自分で
            ' 移して Handled にしたときは、シートは動かしません)。
            If (keyData And Keys.KeyCode) = Keys.Enter OrElse (keyData And Keys.KeyCode) = Keys.Tab Then
                ' Ending edit mode first commits the typed value, so KeyDown handlers and the
                ' moves below see it.
                EditState = False
                Dim e As New KeyEventArgs(keyData)
                ' Raising KeyDown here gives the screen the key before any movement. A handler
                ' that sets Handled stops both the SheetKeys movement and the library's default
                ' processing.
                OnKeyDown(e)
                If e.Handled Then Return True
            End If
            ' Enter moves by row only when EnterMoveDirection is Down; otherwise SheetKeys moves
            ' cell by cell. Keys that SheetKeys does not take go on to the library.
            If SheetKeys.Process(Me, keyData, Controller, EnterMoveDirection = Direction.Down) Then Return True
            Return MyBase.ProcessCmdKey(msg, keyData)
        End Function

    End Class

    ''' <summary>一覧シート(旧形式)</summary>
    Public Class JalnorexSheet
        Inherits JalnorexSheetEx
    End Class

    ''' <summary>セル結合のある一覧シート</summary>
    ''' <summary>一覧の編集の種類(EditType に設定します): READ_ONLY は読み取り専用、NORMAL は通常の編集</summary>
    Public Enum TypeEdit
        ''' <summary>
        ''' Each member takes the library's EditType value, so the two enums convert directly.
        ''' </summary>
        NORMAL = GrapeCity.Win.ElTabelle.EditType.Normal
        READ_ONLY = GrapeCity.Win.ElTabelle.EditType.ReadOnly
    End Enum

    ''' <summary>
    ''' Single-row sheet that merges a row's name cells to show a hierarchy level. SetParam should
    ''' be called before SetCellMerge, because every setting starts at 0.
    ''' </summary>
    Public Class JalnorexMergeSheet
        Inherits JalnorexSheetEx

        ''' <summary>
        ''' Column positions and limits set by SetParam; each is 0 until it is called.
        ''' </summary>
        Private m_LevelColumn As Integer
        Private m_NameStartColumn As Integer
        Private m_MaxLevel As Integer
        Private m_NameColumnCount As Integer

        ''' <summary>
        ''' 階層の名称を結合して表示するための列を設定します(階層の列、名称の最初の列、最大の階層、名称の列の数)
        ''' </summary>
        Public Sub SetParam(ByVal levelColumn As Integer, ByVal nameStartColumn As Integer, ByVal maxLevel As Integer, ByVal nameColumnCount As Integer)
            m_LevelColumn = levelColumn : m_NameStartColumn = nameStartColumn : m_MaxLevel = maxLevel : m_NameColumnCount = nameColumnCount
        End Sub

        ''' <summary>
        ''' アクティブな行の名称のセルを、その行の階層 L(空は 0)に合わせて結合し直します:
        ''' 名称の最初の列 + 最大の階層 - L の列から、階層 0 の名称の列数だけ続く最後の列
        ''' (最初の列 + 最大の階層 + 列の数 - 1)までです。名称は、名称の列のどれにあっても、結合したセル(その最初の列)に置きます。
        ''' </summary>
        Public Sub SetCellMerge()
            ' Only the active row is rebuilt, and a row outside 0..MaxRows-1 is ignored.
            Dim row As Integer = ActivePosition.Row
            If row < 0 OrElse row >= MaxRows Then Return
            Dim level As Integer
            ' A level that is empty or not a whole number parses as 0, then is clamped to
            ' 0..m_MaxLevel.
            Integer.TryParse(Convert.ToString(Me(m_LevelColumn, row).Value), level)
            level = Math.Max(0, Math.Min(m_MaxLevel, level))
            ' With name start 5, maximum level 3 and column count 2, lastColumn is 9. Level 1
            ' gives first 7 and merges 7 to 9; level 0 merges 8 to 9; level 3 merges 5 to 9.
            Dim lastColumn As Integer = m_NameStartColumn + m_MaxLevel + m_NameColumnCount - 1
            Dim first As Integer = m_NameStartColumn + m_MaxLevel - level
            For column As Integer = m_NameStartColumn To lastColumn
                ' Every non-empty name cell other than first is emptied. Its value moves into
                ' first only while first is still empty, so the leftmost value found wins and any
                ' others are dropped.
                If column <> first AndAlso Me(column, row).Value IsNot Nothing Then
                    If Me(first, row).Value Is Nothing Then Me(first, row).Value = Me(column, row).Value
                    Me(column, row).Value = Nothing
                End If
            Next
            ' The whole name span is unmerged before the new merge, so a merge left over from an
            ' earlier level cannot overlap it.
            UnMerge(New Range(m_NameStartColumn, row, lastColumn, row))
            Merge(New Range(first, row, lastColumn, row))
        End Sub

    End Class

    ''' <summary>Enter/Tab キーでのセル・コントロール間の移動</summary>
    Friend NotInheritable Class SheetKeys

        ''' <summary>
        ''' Has only shared members, so no instance is created.
        ''' </summary>
        Private Sub New()
        End Sub

        ''' <summary>
        ''' Returns True when it has dealt with the key. Combinations with Ctrl or Alt, and keys
        ''' other than Enter and Tab, are left to the library.
        ''' </summary>
        Public Shared Function Process(ByVal grid As Control, ByVal keyData As Keys, ByVal controller As JalnorexSheetController, ByVal down As Boolean) As Boolean
            Dim shift As Boolean = (keyData And Keys.Shift) = Keys.Shift
            Dim key As Keys = keyData And Keys.KeyCode
            If (keyData And (Keys.Control Or Keys.Alt)) <> Keys.None Then Return False
            Dim toControl As Boolean
            If key = Keys.Enter Then
                ' True: Enter moves the focus on to the next cell (past the last cell on to the next control);
                ' False: the sheet does not move on Enter (the screen's own KeyDown moves the cell)
                If Not controller.IsFocusMoveOnEnter Then
                    ' the active cell's edit still ends (a button cell's too: its LeaveEdit)
                    TryCast(grid, MultiRowSheet)?.KeyAction(MKeyAction.EndEdit)
                    ' The Enter key is consumed even though nothing moves. On a single-row sheet
                    ' the TryCast gives Nothing, so only this return happens.
                    Return True
                End If
            ElseIf key = Keys.Tab Then
                ' Tab moves between the cells when either says so (IsMoveOnTab False: the screen's Tab ring in the sheet)
                toControl = controller.IsMoveOnTab AndAlso Not controller.IsCellMoveOnTab
            Else
                Return False
            End If
            ' The form, or else the parent, is the container used to move focus. When neither
            ' exists, Tab falls back to moving between cells.
            Dim form As Control = If(grid.FindForm(), grid.Parent)
            If toControl AndAlso form IsNot Nothing Then
                ' Moves focus with tab stops only, including nested controls and wrapping around;
                ' Shift reverses the direction.
                form.SelectNextControl(grid, Not shift, True, True, True)
                Return True
            End If
            Dim sheet As Sheet = TryCast(grid, Sheet)
            If sheet IsNot Nothing Then
                Dim before As Position = sheet.ActivePosition
                ' Enter with the Down direction moves to the next or previous row. Tab, and Enter
                ' in any other direction, moves to the next or previous cell.
                If key = Keys.Enter AndAlso down Then
                    sheet.KeyAction(If(shift, KeyAction.PreviousRow, KeyAction.NextRow))
                Else
                    sheet.KeyAction(If(shift, KeyAction.BackwardCell, KeyAction.ForwardCell))
                End If
                ' When Enter leaves the active position unchanged, the sheet is at its edge, so
                ' focus goes on to the next control. Tab never leaves the sheet this way.
                If key = Keys.Enter AndAlso sheet.ActivePosition.Equals(before) AndAlso form IsNot Nothing Then form.SelectNextControl(grid, Not shift, True, True, True)
                Return True
            End If
            Dim msheet As MultiRowSheet = TryCast(grid, MultiRowSheet)
            If msheet IsNot Nothing Then
                Dim mBefore As MPosition = msheet.ActivePosition
                If key = Keys.Enter AndAlso down Then
                    ' Multi-row sheets follow the same rule with MKeyAction Up/Down and
                    ' PreviousCell/NextCell, including the hand-off to the next control when Enter
                    ' cannot move.
                    msheet.KeyAction(If(shift, MKeyAction.Up, MKeyAction.Down))
                Else
                    msheet.KeyAction(If(shift, MKeyAction.PreviousCell, MKeyAction.NextCell))
                End If
                If key = Keys.Enter AndAlso msheet.ActivePosition.Equals(mBefore) AndAlso form IsNot Nothing Then form.SelectNextControl(grid, Not shift, True, True, True)
                Return True
            End If
            ' A grid of neither kind is left to the library.
            Return False
        End Function

    End Class

    ''' <summary>
    ''' 複数行シート。レコードのセルをセル名で扱い、Controller による操作を持ちます。
    ''' </summary>
    Public Class JalnorexMultiRowSheetEx
        Inherits GrapeCity.Win.ElTabelle.MultiRowSheet

        ''' <summary>
        ''' BottomUp is 2 and so is not Down; with it, Enter moves by cell, just as with Right.
        ''' </summary>
        Public Enum Direction
            Right = 0
            Down = 1
            Vertical = Down
            Horizontal = Right
            TopDown = Down
            BottomUp = 2
            Row = Right
            Column = Down
            East = Right
            RightToLeft = Right
            Below = Down
        End Enum

        Public Enum LastCellEnter
            None = 0
            [Next]
            NextControl
        End Enum

        Public Sub New()
            MyBase.New()
            Controller = New JalnorexSheetController(Me)
        End Sub

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public ReadOnly Property Controller As JalnorexSheetController
        ''' <summary>
        ''' These settings are only stored; the code of this class reads only EnterMoveDirection
        ''' among them.
        ''' </summary>
        Public Property HelpKind As FwkConst.MultiRowSheetHelpKind
        Public Property CustomToolTipInfo As SheetToolTipDataCollection
        Public Property ToolTipDisplayPositionLowerRate As Decimal
        Public Property ToolTipDisplayAdjustYPosition As Integer
        Public Property EvenFocusBackColor As Color = Color.Empty
        Public Property OddFocusBackColor As Color = Color.Empty
        Public Property SingleBorderColor As Color = Color.Empty
        Public Property EnterMoveDirection As Direction
        Public Property LastEnter As LastCellEnter
        Public Property UseToolTip As Boolean
        Public Property IsUseCustomToolTipInfo As Boolean
        Public Property InvaridF4 As Boolean
        Public Property Shortcuts As New GrapeCity.Win.Input.ShortcutCollection()
        ''' <summary>選択行を反転色で表示するか(設定値として保持します)</summary>
        Public Property UseReverseColor As Boolean = True

        ''' <summary>現在のセル(数値セル)に文字の数値を入れます(数値でなければ空)</summary>
        Public Sub SetTextToNumberEditor(ByVal text As String)
            Dim d As Decimal
            ' Works like the single-row version: commas are removed, and text that does not parse
            ' empties the active cell.
            ActiveCell.Value = If(Decimal.TryParse(If(text, "").Replace(",", ""), d), CObj(d), Nothing)
        End Sub

        ''' <summary>
        ''' 一件(MRow)のセルの値を、一覧のデータ元(DataSource/DataMember)の同じ行の列(セルの DataField、なければセルの名前の列)へ書き戻します
        ''' (値のないセルは DBNull)。データ元のない一覧、範囲外の行では何もしません。
        ''' </summary>
        Public Sub UpdateMRowToDataSet(ByVal mRow As Integer)
            Dim view As DataView = Nothing
            ' The data source may be a DataView, a DataTable (through its DefaultView) or a
            ' DataSet. For a DataSet, a non-empty DataMember must name one of its tables, and an
            ' empty one uses the first table. Any other source, or a DataMember that is not found,
            ' leaves view as Nothing.
            If TypeOf DataSource Is DataView Then
                view = DirectCast(DataSource, DataView)
            ElseIf TypeOf DataSource Is DataTable Then
                view = DirectCast(DataSource, DataTable).DefaultView
            ElseIf TypeOf DataSource Is DataSet Then
                Dim ds As DataSet = DirectCast(DataSource, DataSet)
                If DataMember <> "" AndAlso ds.Tables.Contains(DataMember) Then view = ds.Tables(DataMember).DefaultView
                If DataMember = "" AndAlso ds.Tables.Count > 0 Then view = ds.Tables(0).DefaultView
            End If
            ' mRow indexes the view, so it follows the view's sort and filter order.
            If view Is Nothing OrElse mRow < 0 OrElse mRow >= view.Count Then Return
            ' all the cells are read before the record is written: a written sort column moves the record in a sorted view
            ' (and the list is filled again from it)
            Dim record As DataRowView = view(mRow), values As New Dictionary(Of String, Object)()
            For Each col As DataColumn In view.Table.Columns
                ' the cell whose DataField names the column, else the cell of that name
                Dim p As Point = Template.Cells.GetDataFieldIndex(col.ColumnName)
                If col.ReadOnly OrElse (p.X < 0 AndAlso Not Template.Cells.HasKey(col.ColumnName)) Then Continue For
                Dim v As Object = If(p.X >= 0, Me(mRow, p.X, p.Y), Me(mRow, col.ColumnName)).Value
                ' Nothing becomes DBNull, and so does an empty string unless the column holds
                ' strings: "" is stored as "" in a String column but as DBNull in a Decimal
                ' column.
                values(col.ColumnName) = If(v Is Nothing OrElse (TypeOf v Is String AndAlso CStr(v) = "" AndAlso col.DataType IsNot GetType(String)), DBNull.Value, v)
            Next
            For Each value As KeyValuePair(Of String, Object) In values
                record(value.Key) = value.Value
            Next
        End Sub

        ''' <summary>セルにデータベースの値を設定します</summary>
        ''' <summary>
        ''' セルにデータベースの値を設定します。数値セルの範囲を超える値は設定せず、overflowMessage を表示します。
        ''' (二つの Boolean は JalnorexSheetEx.SetDBValue と同じく、ここではそれ以上の意味を持たせていません)
        ''' </summary>
        Public Sub SetDBValue(ByVal position As MPosition, ByVal value As Object, ByVal flag1 As Boolean, ByVal flag2 As Boolean, ByVal overflowMessage As String)
            ' Applies the same range check as the single-row sheet, against this cell's
            ' NumberEditor.
            Dim ne As Editors.NumberEditor = TryCast(Me(position).Editor, Editors.NumberEditor)
            Dim d As Decimal
            If ne IsNot Nothing AndAlso value IsNot Nothing AndAlso Not IsDBNull(value) _
                AndAlso Decimal.TryParse(value.ToString(), d) AndAlso (d > ne.MaxValue OrElse d < ne.MinValue) Then
                UIUtil.ReturningFocus(Function() MessageBox.Show(overflowMessage, Me.FindForm()?.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning))
                Return
            End If
            Controller.SetDBValue(position, value)
        End Sub

        Public Sub SetDBValue(ByVal position As MPosition, ByVal value As Object)
            Controller.SetDBValue(position, value)
        End Sub

        ''' <summary>セルの値をデータベースの値として返します(空は DBNull)</summary>
        Public Function GetDBValue(ByVal position As MPosition) As Object
            Return Controller.GetDBValue(position)
        End Function

        ''' <summary>全セルの値と書式を消します</summary>
        Public Overloads Sub Clear()
            ' Delegates to the library's ClearCells.
            ClearCells()
        End Sub

        ''' <summary>一覧の内容が変更されたか(利用者がセルの値を変えると True。呼び出し側も設定します)</summary>
        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property Modified As Boolean

        Private Sub JalnorexMultiRowSheetEx_CellValueChanged(sender As Object, e As MCellValueChangedEventArgs) Handles Me.CellValueChanged
            ' Any change the library reports through CellValueChanged sets the flag. Nothing in
            ' this class sets it back to False.
            Modified = True
        End Sub

        ''' <summary>編集中のセルを確定し、全件の値を一覧のデータ元へ書き戻します(データ元がなければ確定のみ)</summary>
        Public Sub UpdateData()
            ' EndEdit commits the value being typed, so it is included in the write-back.
            KeyAction(MKeyAction.EndEdit)
            ' Every record index is tried. Indexes at or beyond the view's Count are skipped
            ' inside UpdateMRowToDataSet, and nothing is written when there is no usable data
            ' source.
            For m As Integer = 0 To MaxMRows - 1
                UpdateMRowToDataSet(m)
            Next
        End Sub

        ''' <summary>選択をすべて解除します</summary>
        Public Sub UIClearAllSelection()
            ClearViewSelection()
        End Sub

        ''' <summary>範囲のセルを選択に加えます</summary>
        Public Sub UIReSelection(ByVal range As MRange)
            SelectRange(range)
        End Sub

        ''' <summary>マウスがセル上にあるときのカーソル(Nothing で既定)</summary>
        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property CrossCursor As Cursor
            Get
                Return If(Me.Cursor Is Cursors.Default, Nothing, Me.Cursor)
            End Get
            Set(value As Cursor)
                Me.Cursor = If(value, Cursors.Default)
            End Set
        End Property

        ''' <summary>
        ''' Uses the same key order as the single-row sheet. A Down direction, or any alias equal to
        ''' it, makes Enter use MKeyAction.Down/Up.
        ''' </summary>
        Protected Overrides Function ProcessCmdKey(ByRef msg As Message, keyData As Keys) As Boolean
            ' Enter と Tab は、入力中の値をセルに確定してから、まずシートの KeyDown に渡します(画面がセルを自分で
            ' 移して Handled にしたときは、シートは動かしません)。
            If (keyData And Keys.KeyCode) = Keys.Enter OrElse (keyData And Keys.KeyCode) = Keys.Tab Then
                EditState = False
                Dim e As New KeyEventArgs(keyData)
                OnKeyDown(e)
                If e.Handled Then Return True
            End If
            If SheetKeys.Process(Me, keyData, Controller, EnterMoveDirection = Direction.Down) Then Return True
            Return MyBase.ProcessCmdKey(msg, keyData)
        End Function

    End Class

    ''' <summary>
    ''' 仕訳入力用の複数行シート。計算結果セルの上書き(上書き時の背景色)を扱います。
    ''' </summary>
    Public Class JalnorexMultiRowSheetEx2
        Inherits JalnorexMultiRowSheetEx

        ''' <summary>計算結果セルの上書きが切り替わったときに発生します</summary>
        Public Event OverWriteCheckedChanged(ByVal CellPosition As MPosition)

        ''' <summary>計算結果セルを上書きしているときの背景色</summary>
        Public Property UseOverWriteBackColor As Color = Color.LightYellow

        ''' <summary>計算結果セルの上書きを切り替えます</summary>
        Public Sub ToggleOverWrite(ByVal mRow As Integer, ByVal key As String)
            ' Only cells registered through SetResultCell can be toggled. For any other cell
            ' nothing changes and no event is raised.
            If Not Controller.IsResultCell(mRow, key) Then Return
            ' Flips the overwrite flag. No color is changed here; the event gives handlers the
            ' MPosition of the cell, built from the template index of key in record mRow.
            Controller.SetCellWriteOnly(mRow, key, Not Controller.IsCellWriteOnly(mRow, key))
            Dim p As Point = Template.Cells.GetIndex(key)
            RaiseEvent OverWriteCheckedChanged(New MPosition(mRow, p.X, p.Y))
        End Sub

    End Class

    ''' <summary>
    ''' Written for this build: the *.TemplateData.vb pieces give the templates that the designer's .resx entries, which no
    ''' file holds, would give. Each column is its heading, its width and, for rows 0 to 2, the DataField it shows, written
    ''' "Key=DataField" where the screen's code addresses that cell by a key.
    ''' </summary>
    Public Module TemplateColumns

        ''' <summary>見出し・幅・3行分のキーとデータ項目を列ごとにテンプレートへ設定します</summary>
        Public Sub LayOut(ByVal layout As Template, ByVal columns As String()())
            ' Each entry of columns holds heading, width, and the fields for rows 0, 1 and 2. The
            ' width must convert with CInt, and all five entries must be present and non-null.
            For c As Integer = 0 To columns.Length - 1
                ' The heading goes into header row 0 of column c.
                layout.ColumnHeaders(c, 0).Value = columns(c)(0)
                layout.Cells.SetColumnWidth(c, CInt(columns(c)(1)))
                For r As Integer = 0 To 2
                    Dim field As String = columns(c)(2 + r)
                    ' A field written "Key=DataField" is split at its first '=': "amt=AMOUNT"
                    ' gives cell (c, r) the key "amt" and the DataField "AMOUNT". A field without
                    ' '=' sets only the DataField.
                    If field.Contains("=") Then
                        layout.Cells.SetKey(field.Substring(0, field.IndexOf("="c)), c, r)
                        field = field.Substring(field.IndexOf("="c) + 1)
                    End If
                    layout.Cells(c, r).DataField = field
                Next
            Next
        End Sub

    End Module

End Namespace
