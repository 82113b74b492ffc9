' Stand-in written for this project: the spreadsheet writer the Excel reports use (no vendor
' code; only the members the report parts and the framework's Excel engine call). It keeps a
' workbook in memory and really writes it as an .xlsx file (SpreadsheetML in a zip), and reads
' such a file back (XlsxFile.vb).
Imports System.Globalization

Namespace ExcelCreator

    Public Class XlsCreator
        Implements IDisposable

        Friend Book As New XlsBook()
        Private m_FileName As String
        Private m_SheetNo As Integer

        ''' <summary>Starts a new workbook with sheetCount empty sheets; CloseBook(True) writes it to fileName.</summary>
        Public Sub CreateBook(ByVal fileName As String, ByVal sheetCount As Integer)
            Book = New XlsBook()
            For i As Integer = 1 To Math.Max(1, sheetCount)
                Book.Sheets.Add(New XlsSheet("Sheet" & i))
            Next
            m_FileName = fileName
            m_SheetNo = 0
        End Sub

        ''' <summary>Reads the template workbook; CloseBook(True) writes the result to fileName.</summary>
        Public Sub OpenBook(ByVal fileName As String, ByVal templateFileName As String)
            Book = XlsxFile.Read(templateFileName)
            m_FileName = fileName
            m_SheetNo = 0
        End Sub

        ''' <summary>Reads a workbook to look at (CloseBook(True) writes it back to the same file).</summary>
        Public Sub ReadBook(ByVal fileName As String)
            OpenBook(fileName, fileName)
        End Sub

        Public Sub CloseBook(ByVal save As Boolean)
            If save AndAlso Not String.IsNullOrEmpty(m_FileName) Then XlsxFile.Write(Book, m_FileName)
        End Sub

        ''' <summary>The file CloseBook(True) writes.</summary>
        Public ReadOnly Property FileName As String
            Get
                Return m_FileName
            End Get
        End Property

        ''' <summary>The current sheet (0 based).</summary>
        Public Property SheetNo As Integer
            Get
                Return m_SheetNo
            End Get
            Set(ByVal value As Integer)
                If value < 0 OrElse value >= Book.Sheets.Count Then Throw New ArgumentOutOfRangeException("SheetNo")
                m_SheetNo = value
            End Set
        End Property

        Public ReadOnly Property SheetCount As Integer
            Get
                Return Book.Sheets.Count
            End Get
        End Property

        ''' <summary>Adds an empty sheet at the end and returns its number.</summary>
        Public Function AddSheet(ByVal name As String) As Integer
            Book.Sheets.Add(New XlsSheet(name))
            Return Book.Sheets.Count - 1
        End Function

        ''' <summary>Removes the sheet; the current sheet becomes the first one.</summary>
        Public Sub DeleteSheet(ByVal sheetNo As Integer)
            Book.Sheets.RemoveAt(sheetNo)
            m_SheetNo = 0
        End Sub

        ''' <summary>Name of the current sheet.</summary>
        Public Property SheetName As String
            Get
                Return Sheet.Name
            End Get
            Set(ByVal value As String)
                Sheet.Name = value
            End Set
        End Property

        Friend ReadOnly Property Sheet As XlsSheet
            Get
                Return Book.Sheets(m_SheetNo)
            End Get
        End Property

        ''' <summary>A cell or range by address: "B3", "A1:C2", a column "L", a row "5", or a cell name of the sheet.</summary>
        Public Function Cell(ByVal address As String) As XlsCell
            Return New XlsCell(Sheet, If(XlsRange.IsReference(address), XlsRange.Parse(address), Sheet.NameRange(address)))
        End Function

        ''' <summary>A cell by position (column, row), both 0 based.</summary>
        Public Function Pos(ByVal col As Integer, ByVal row As Integer) As XlsCell
            Return New XlsCell(Sheet, New XlsRange(row, col, row, col))
        End Function

        ''' <summary>Copies row src to row dst (0 based): values, attributes and height.</summary>
        Public Sub RowCopy(ByVal src As Integer, ByVal dst As Integer)
            Dim s As XlsSheet = Sheet
            s.ClearRows(dst, 1)
            For Each kv As KeyValuePair(Of Long, XlsCellData) In New List(Of KeyValuePair(Of Long, XlsCellData))(s.Cells)
                If XlsSheet.RowOf(kv.Key) = src Then s.Cells(XlsSheet.Key(dst, XlsSheet.ColOf(kv.Key))) = kv.Value.Clone()
            Next
            If s.RowHeights.ContainsKey(src) Then s.RowHeights(dst) = s.RowHeights(src)
            For Each m As XlsRange In New List(Of XlsRange)(s.Merges)
                If m.Row1 = src AndAlso m.Row2 = src Then s.AddMerge(New XlsRange(dst, m.Col1, dst, m.Col2))
            Next
        End Sub

        ''' <summary>Deletes count rows from row (0 based); the rows below move up.</summary>
        Public Sub RowDelete(ByVal row As Integer, ByVal count As Integer)
            Sheet.DeleteRows(row, count)
        End Sub

        ''' <summary>Clears count columns from col (0 based): values and attributes.</summary>
        Public Sub ColumnClear(ByVal col As Integer, ByVal count As Integer)
            Dim s As XlsSheet = Sheet
            For Each k As Long In New List(Of Long)(s.Cells.Keys)
                Dim c As Integer = XlsSheet.ColOf(k)
                If c >= col AndAlso c < col + count Then s.Cells.Remove(k)
            Next
        End Sub

        ''' <summary>Deletes count columns from col (0 based); the columns to the right move left.</summary>
        Public Sub ColumnDelete(ByVal col As Integer, ByVal count As Integer)
            Sheet.DeleteColumns(col, count)
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    ''' <summary>A cell or a range of cells of the current sheet.</summary>
    Public Class XlsCell
        Private ReadOnly m_Sheet As XlsSheet
        Private ReadOnly m_Range As XlsRange

        Friend Sub New(ByVal sheet As XlsSheet, ByVal range As XlsRange)
            m_Sheet = sheet
            m_Range = range
        End Sub

        ''' <summary>The first cell's value; setting it sets every cell of the range. A leading ' marks text.</summary>
        Public Property Value As Object
            Get
                Dim d As XlsCellData = m_Sheet.Find(m_Range.Row1, m_Range.Col1)
                Return If(d Is Nothing, Nothing, d.Value)
            End Get
            Set(ByVal value As Object)
                If TypeOf value Is DBNull Then value = Nothing
                If TypeOf value Is String AndAlso DirectCast(value, String).StartsWith("'") Then value = DirectCast(value, String).Substring(1)
                For Each rc As Integer() In m_Range.Cells()
                    m_Sheet.GetOrAdd(rc(0), rc(1)).Value = value
                Next
            End Set
        End Property

        ''' <summary>The first cell's value as text.</summary>
        Public Property Str As String
            Get
                Return If(Convert.ToString(Value, CultureInfo.InvariantCulture), "")
            End Get
            Set(ByVal value As String)
                Me.Value = If(value, "")
            End Set
        End Property

        Public ReadOnly Property Attr As XlsAttr
            Get
                Return New XlsAttr(m_Sheet, m_Range)
            End Get
        End Property

        ''' <summary>Height of the first row, in points.</summary>
        Public Property RowHeight As Double
            Get
                Dim h As Double
                If m_Sheet.RowHeights.TryGetValue(m_Range.Row1, h) Then Return h
                Return 13.5
            End Get
            Set(ByVal value As Double)
                For r As Integer = m_Range.Row1 To m_Range.Row2
                    m_Sheet.RowHeights(r) = value
                Next
            End Set
        End Property

        Public Property RowHeight2 As Double
            Get
                Return RowHeight
            End Get
            Set(ByVal value As Double)
                RowHeight = value
            End Set
        End Property

        ''' <summary>Width of the first column, in characters.</summary>
        Public Property ColWidth As Double
            Get
                Dim w As Double
                If m_Sheet.ColWidths.TryGetValue(m_Range.Col1, w) Then Return w
                Return 8.43
            End Get
            Set(ByVal value As Double)
                For c As Integer = m_Range.Col1 To m_Range.Col2
                    m_Sheet.ColWidths(c) = value
                Next
            End Set
        End Property

        Public Property ColWidth2 As Integer
            Get
                Return CInt(Math.Round(ColWidth))
            End Get
            Set(ByVal value As Integer)
                ColWidth = value
            End Set
        End Property

        ''' <summary>Empties the range: values, attributes and merges.</summary>
        Public Sub Clear()
            For Each rc As Integer() In m_Range.Cells()
                m_Sheet.Cells.Remove(XlsSheet.Key(rc(0), rc(1)))
            Next
            m_Sheet.Merges.RemoveAll(Function(m) m.Intersects(m_Range))
        End Sub

        ''' <summary>Copies the range (values and attributes) to the cell at address (its top left).</summary>
        Public Sub Copy(ByVal address As String)
            Dim dst As XlsRange = XlsRange.Parse(address)
            Dim copies As New List(Of KeyValuePair(Of Long, XlsCellData))()
            For Each rc As Integer() In m_Range.Cells()
                Dim d As XlsCellData = m_Sheet.Find(rc(0), rc(1))
                Dim k As Long = XlsSheet.Key(rc(0) - m_Range.Row1 + dst.Row1, rc(1) - m_Range.Col1 + dst.Col1)
                copies.Add(New KeyValuePair(Of Long, XlsCellData)(k, If(d Is Nothing, Nothing, d.Clone())))
            Next
            For Each kv As KeyValuePair(Of Long, XlsCellData) In copies
                If kv.Value Is Nothing Then m_Sheet.Cells.Remove(kv.Key) Else m_Sheet.Cells(kv.Key) = kv.Value
            Next
            For Each m As XlsRange In New List(Of XlsRange)(m_Sheet.Merges)
                If m_Range.Contains(m) Then
                    m_Sheet.AddMerge(New XlsRange(m.Row1 - m_Range.Row1 + dst.Row1, m.Col1 - m_Range.Col1 + dst.Col1, m.Row2 - m_Range.Row1 + dst.Row1, m.Col2 - m_Range.Col1 + dst.Col1))
                End If
            Next
        End Sub
    End Class

    ''' <summary>Attributes of a cell or range; setting one sets it on every cell of the range.</summary>
    Public Class XlsAttr
        Private ReadOnly m_Sheet As XlsSheet
        Private ReadOnly m_Range As XlsRange

        Friend Sub New(ByVal sheet As XlsSheet, ByVal range As XlsRange)
            m_Sheet = sheet
            m_Range = range
        End Sub

        Private Function First() As XlsCellData
            Return If(m_Sheet.Find(m_Range.Row1, m_Range.Col1), New XlsCellData())
        End Function

        Private Sub ForAll(ByVal action As Action(Of XlsCellData))
            For Each rc As Integer() In m_Range.Cells()
                action(m_Sheet.GetOrAdd(rc(0), rc(1)))
            Next
        End Sub

        ''' <summary>Number format, e.g. "#,##0;△#,##0".</summary>
        Public Property Format As String
            Get
                Return First().Format
            End Get
            Set(ByVal value As String)
                ForAll(Sub(d) d.Format = value)
            End Set
        End Property

        Public Property PosHorz As xlPosHorz
            Get
                Return First().PosHorz
            End Get
            Set(ByVal value As xlPosHorz)
                ForAll(Sub(d) d.PosHorz = value)
            End Set
        End Property

        Public Property PosVert As xlPosVert
            Get
                Return First().PosVert
            End Get
            Set(ByVal value As xlPosVert)
                ForAll(Sub(d) d.PosVert = value)
            End Set
        End Property

        ''' <summary>Shrink the text to fit the cell.</summary>
        Public Property Fit As Boolean
            Get
                Return First().Fit
            End Get
            Set(ByVal value As Boolean)
                ForAll(Sub(d) d.Fit = value)
            End Set
        End Property

        ''' <summary>Wrap the text in the cell.</summary>
        Public Property OverReturn As Boolean
            Get
                Return First().Wrap
            End Get
            Set(ByVal value As Boolean)
                ForAll(Sub(d) d.Wrap = value)
            End Set
        End Property

        ''' <summary>True merges the range into one cell; False splits merges inside it.</summary>
        Public Property Joint As Boolean
            Get
                Return m_Sheet.Merges.Exists(Function(m) m.Intersects(m_Range))
            End Get
            Set(ByVal value As Boolean)
                If value Then
                    m_Sheet.AddMerge(m_Range)
                Else
                    m_Sheet.Merges.RemoveAll(Function(m) m.Intersects(m_Range))
                End If
            End Set
        End Property

        Public Property FontPoint As Double
            Get
                Return First().FontPoint
            End Get
            Set(ByVal value As Double)
                ForAll(Sub(d) d.FontPoint = value)
            End Set
        End Property

        ''' <summary>Font style bits: 1 = bold, 2 = italic.</summary>
        Public Property FontStyle As Integer
            Get
                Return First().FontStyle
            End Get
            Set(ByVal value As Integer)
                ForAll(Sub(d) d.FontStyle = value)
            End Set
        End Property

        ''' <summary>Fill colour (palette index).</summary>
        Public Property BackColor As xlColor
            Get
                Return First().BackColor
            End Get
            Set(ByVal value As xlColor)
                ForAll(Sub(d) d.BackColor = value)
            End Set
        End Property

        ''' <summary>Font colour (palette index).</summary>
        Public Property FontColor As xlColor
            Get
                Return First().FontColor
            End Get
            Set(ByVal value As xlColor)
                ForAll(Sub(d) d.FontColor = value)
            End Set
        End Property

        ''' <summary>
        ''' Rules lines of a style and colour: round the range (Box), on every cell's edges (Ltc), on one outer edge of the
        ''' range (Top, Bottom, Left, Right) or between its rows or columns (InsideH, InsideV).
        ''' </summary>
        Public Sub Box(ByVal type As xlBoxPlace, ByVal style As xlBorderStyle, ByVal color As xlColor)
            For Each rc As Integer() In m_Range.Cells()
                Dim r As Integer = rc(0), c As Integer = rc(1)
                Dim d As XlsCellData = m_Sheet.GetOrAdd(r, c)
                Dim top As Boolean = type = xlBoxPlace.Ltc OrElse (r = m_Range.Row1 AndAlso (type = xlBoxPlace.Box OrElse type = xlBoxPlace.Top)) OrElse (r > m_Range.Row1 AndAlso type = xlBoxPlace.InsideH)
                Dim bottom As Boolean = type = xlBoxPlace.Ltc OrElse (r = m_Range.Row2 AndAlso (type = xlBoxPlace.Box OrElse type = xlBoxPlace.Bottom))
                Dim left As Boolean = type = xlBoxPlace.Ltc OrElse (c = m_Range.Col1 AndAlso (type = xlBoxPlace.Box OrElse type = xlBoxPlace.Left)) OrElse (c > m_Range.Col1 AndAlso type = xlBoxPlace.InsideV)
                Dim right As Boolean = type = xlBoxPlace.Ltc OrElse (c = m_Range.Col2 AndAlso (type = xlBoxPlace.Box OrElse type = xlBoxPlace.Right))
                If top Then d.TopStyle = style : d.TopColor = color
                If bottom Then d.BottomStyle = style : d.BottomColor = color
                If left Then d.LeftStyle = style : d.LeftColor = color
                If right Then d.RightStyle = style : d.RightColor = color
            Next
        End Sub
    End Class

    ''' <summary>Horizontal alignment; several names stand for each alignment.</summary>
    Public Enum xlPosHorz
        General = 0
        xlPosHorzGeneral = 0
        Left = 1
        xlLeft = 1
        phLeft = 1
        ppLeft = 1
        xlPosHLeft = 1
        xlPosHorzLeft = 1
        xlHorzLeft = 1
        Center = 2
        xlCenter = 2
        phCenter = 2
        ppCenter = 2
        xlHorzCenter = 2
        Right = 3
        xlRight = 3
        phRight = 3
        ppRight = 3
        xlPosHRight = 3
        xlPosHorzRight = 3
        xlHorzRight = 3
        xlPosHFill = 4
        Justify = 5
        xlHorzJustify = 5
        xlPosHCenterAcrossSel = 6
        xlPosHorzCenterAcrossSel = 6
        phEven = 7
        Dist1 = 7
    End Enum

    Public Enum xlPosVert
        Bottom = 0
        Top = 1
        xlVertTop = 1
        Center = 2
    End Enum

    ''' <summary>Palette colour index (callers cast a number to it).</summary>
    Public Enum xlColor
        Automatic = 0
    End Enum

    ''' <summary>Where XlsAttr.Box rules its lines.</summary>
    Public Enum xlBoxPlace
        Box = 0
        Ltc = 1
        Top = 2
        Bottom = 3
        Left = 4
        Right = 5
        InsideH = 6
        InsideV = 7
    End Enum

    ''' <summary>A ruled line's style.</summary>
    Public Enum xlBorderStyle
        None = 0
        Thin = 1
        Dotted = 2
        Hair = 3
        [Double] = 4
        Medium = 5
        Thick = 6
        Dashed = 7
        DashDot = 8
    End Enum

End Namespace

Namespace ExcelCreator2
    ''' <summary>Marker: the namespace is imported by a report part that takes no type from it.</summary>
    Friend NotInheritable Class NamespaceMarker
    End Class
End Namespace
