' Stand-in written for this project: the in-memory workbook behind XlsCreator and the Excel
' stand-in (sheets, cells with values and attributes, merges, row heights, column widths).
Namespace ExcelCreator

    Friend Class XlsBook
        Public ReadOnly Sheets As New List(Of XlsSheet)()

        Public Function SheetByName(ByVal name As String) As XlsSheet
            For Each s As XlsSheet In Sheets
                If String.Equals(s.Name, name, StringComparison.OrdinalIgnoreCase) Then Return s
            Next
            Return Nothing
        End Function
    End Class

    Friend Class XlsCellData
        Public Value As Object
        Public Formula As String
        Public Format As String = ""
        Public PosHorz As xlPosHorz = xlPosHorz.General
        Public PosVert As xlPosVert = xlPosVert.Bottom
        Public Fit As Boolean
        Public Wrap As Boolean
        Public FontPoint As Double = 11
        Public FontStyle As Integer
        Public BackColor As xlColor = xlColor.Automatic
        Public FontColor As xlColor = xlColor.Automatic
        ''' <summary>The cell's ruled lines: style (xlBorderStyle, None for no line) and colour of each edge.</summary>
        Public LeftStyle, RightStyle, TopStyle, BottomStyle As xlBorderStyle
        Public LeftColor, RightColor, TopColor, BottomColor As xlColor

        Public Function Clone() As XlsCellData
            Return DirectCast(MemberwiseClone(), XlsCellData)
        End Function

        ''' <summary>The attributes alone, as a key for the styles part.</summary>
        Public Function StyleKey() As String
            Return String.Join(ChrW(1), Format, CInt(PosHorz), CInt(PosVert), Fit, Wrap, FontPoint, FontStyle, CInt(BackColor), CInt(FontColor),
                               CInt(LeftStyle), CInt(LeftColor), CInt(RightStyle), CInt(RightColor), CInt(TopStyle), CInt(TopColor), CInt(BottomStyle), CInt(BottomColor))
        End Function
    End Class

    Friend Class XlsSheet
        Public Name As String
        ''' <summary>Cells by Key(row, col), both 0 based.</summary>
        Public ReadOnly Cells As New Dictionary(Of Long, XlsCellData)()
        Public ReadOnly Merges As New List(Of XlsRange)()
        Public ReadOnly RowHeights As New Dictionary(Of Integer, Double)()
        Public ReadOnly ColWidths As New Dictionary(Of Integer, Double)()
        ''' <summary>Cells named on this sheet (a template's defined names), by name.</summary>
        Public ReadOnly Names As New Dictionary(Of String, XlsRange)(StringComparer.Ordinal)

        Public Sub New(ByVal name As String)
            Me.Name = name
        End Sub

        ''' <summary>
        ''' The cell of a name. A name the sheet doesn't define yet (no template holds it here) gets a row of
        ''' its own below the cells in use: the name in column A, its cell in column B.
        ''' </summary>
        Public Function NameRange(ByVal name As String) As XlsRange
            Dim r As XlsRange = Nothing
            If Names.TryGetValue(name, r) Then Return r
            Dim row As Integer = If(Cells.Count = 0, 0, Cells.Keys.Max(Function(k) RowOf(k)) + 1)
            GetOrAdd(row, 0).Value = name
            r = New XlsRange(row, 1, row, 1)
            Names(name) = r
            Return r
        End Function

        Public Shared Function Key(ByVal row As Integer, ByVal col As Integer) As Long
            Return CLng(row) * 100000L + col
        End Function

        Public Shared Function RowOf(ByVal k As Long) As Integer
            Return CInt(k \ 100000L)
        End Function

        Public Shared Function ColOf(ByVal k As Long) As Integer
            Return CInt(k Mod 100000L)
        End Function

        Public Function Find(ByVal row As Integer, ByVal col As Integer) As XlsCellData
            Dim d As XlsCellData = Nothing
            Cells.TryGetValue(Key(row, col), d)
            Return d
        End Function

        Public Function GetOrAdd(ByVal row As Integer, ByVal col As Integer) As XlsCellData
            Dim k As Long = Key(row, col)
            Dim d As XlsCellData = Nothing
            If Not Cells.TryGetValue(k, d) Then
                d = New XlsCellData()
                Cells(k) = d
            End If
            Return d
        End Function

        Public Sub AddMerge(ByVal r As XlsRange)
            If r.Row1 = r.Row2 AndAlso r.Col1 = r.Col2 Then Return
            Merges.RemoveAll(Function(m) m.Intersects(r))
            Merges.Add(r)
        End Sub

        Public Sub ClearRows(ByVal row As Integer, ByVal count As Integer)
            For Each k As Long In New List(Of Long)(Cells.Keys)
                Dim r As Integer = RowOf(k)
                If r >= row AndAlso r < row + count Then Cells.Remove(k)
            Next
        End Sub

        Public Sub DeleteRows(ByVal row As Integer, ByVal count As Integer)
            Dim moved As New Dictionary(Of Long, XlsCellData)()
            For Each kv As KeyValuePair(Of Long, XlsCellData) In Cells
                Dim r As Integer = RowOf(kv.Key)
                If r < row Then
                    moved(kv.Key) = kv.Value
                ElseIf r >= row + count Then
                    moved(Key(r - count, ColOf(kv.Key))) = kv.Value
                End If
            Next
            Cells.Clear()
            For Each kv As KeyValuePair(Of Long, XlsCellData) In moved
                Cells(kv.Key) = kv.Value
            Next
            Dim heights As New Dictionary(Of Integer, Double)()
            For Each kv As KeyValuePair(Of Integer, Double) In RowHeights
                If kv.Key < row Then heights(kv.Key) = kv.Value Else If kv.Key >= row + count Then heights(kv.Key - count) = kv.Value
            Next
            RowHeights.Clear()
            For Each kv As KeyValuePair(Of Integer, Double) In heights
                RowHeights(kv.Key) = kv.Value
            Next
            Dim merges As New List(Of XlsRange)()
            For Each m As XlsRange In Merges
                If m.Row2 < row Then
                    merges.Add(m)
                ElseIf m.Row1 >= row + count Then
                    merges.Add(New XlsRange(m.Row1 - count, m.Col1, m.Row2 - count, m.Col2))
                End If
            Next
            Me.Merges.Clear()
            Me.Merges.AddRange(merges)
        End Sub

        Public Sub DeleteColumns(ByVal col As Integer, ByVal count As Integer)
            Dim moved As New Dictionary(Of Long, XlsCellData)()
            For Each kv As KeyValuePair(Of Long, XlsCellData) In Cells
                Dim c As Integer = ColOf(kv.Key)
                If c < col Then
                    moved(kv.Key) = kv.Value
                ElseIf c >= col + count Then
                    moved(Key(RowOf(kv.Key), c - count)) = kv.Value
                End If
            Next
            Cells.Clear()
            For Each kv As KeyValuePair(Of Long, XlsCellData) In moved
                Cells(kv.Key) = kv.Value
            Next
            Dim widths As New Dictionary(Of Integer, Double)()
            For Each kv As KeyValuePair(Of Integer, Double) In ColWidths
                If kv.Key < col Then widths(kv.Key) = kv.Value Else If kv.Key >= col + count Then widths(kv.Key - count) = kv.Value
            Next
            ColWidths.Clear()
            For Each kv As KeyValuePair(Of Integer, Double) In widths
                ColWidths(kv.Key) = kv.Value
            Next
            Dim merges As New List(Of XlsRange)()
            For Each m As XlsRange In Merges
                If m.Col2 < col Then
                    merges.Add(m)
                ElseIf m.Col1 >= col + count Then
                    merges.Add(New XlsRange(m.Row1, m.Col1 - count, m.Row2, m.Col2 - count))
                End If
            Next
            Me.Merges.Clear()
            Me.Merges.AddRange(merges)
        End Sub
    End Class

    ''' <summary>A block of cells, 0 based, inclusive.</summary>
    Friend Class XlsRange
        Public ReadOnly Row1 As Integer, Col1 As Integer, Row2 As Integer, Col2 As Integer
        Private Const MaxRow As Integer = 1048575
        Private Const MaxCol As Integer = 16383

        Public Sub New(ByVal row1 As Integer, ByVal col1 As Integer, ByVal row2 As Integer, ByVal col2 As Integer)
            Me.Row1 = Math.Min(row1, row2) : Me.Row2 = Math.Max(row1, row2)
            Me.Col1 = Math.Min(col1, col2) : Me.Col2 = Math.Max(col1, col2)
        End Sub

        ''' <summary>"B3", "A1:C2", "L" (column), "L:N", "5" (row), "$A$1".</summary>
        Public Shared Function Parse(ByVal address As String) As XlsRange
            Dim parts As String() = address.Replace("$", "").Trim().Split(":"c)
            Dim a As Integer() = ParseRef(parts(0))
            Dim b As Integer() = If(parts.Length > 1, ParseRef(parts(1)), a)
            Dim r1 As Integer = a(0), c1 As Integer = a(1), r2 As Integer = b(0), c2 As Integer = b(1)
            ' A whole column such as "L" spans only rows 0 to 1000 in this stub (MaxRow is used
            ' only when one end of the address names a row), while a column of an Excel sheet runs
            ' to row 1048576; a whole row likewise stops at column 255 here, not 16383.
            If r1 < 0 OrElse r2 < 0 Then r1 = 0 : r2 = If(Math.Max(a(0), b(0)) < 0, 1000, MaxRow)
            If c1 < 0 OrElse c2 < 0 Then c1 = 0 : c2 = 255
            ' A whole column or row is limited to the cells in use, by Cells() below.
            Return New XlsRange(r1, c1, r2, c2)
        End Function

        ''' <summary>Whether the address is a cell reference (else it is a name).</summary>
        Public Shared Function IsReference(ByVal address As String) As Boolean
            Return address.Replace("$", "").Trim().Split(":"c).All(Function(p) System.Text.RegularExpressions.Regex.IsMatch(p, "^([A-Za-z]{1,3}[0-9]*|[0-9]+)$"))
        End Function

        ''' <summary>{row, col}; -1 where the part is missing.</summary>
        Public Shared Function ParseRef(ByVal s As String) As Integer()
            Dim i As Integer = 0
            Dim col As Integer = 0
            While i < s.Length AndAlso Char.IsLetter(s(i))
                col = col * 26 + (AscW(Char.ToUpperInvariant(s(i))) - AscW("A"c) + 1)
                i += 1
            End While
            Dim row As Integer = -1
            If i < s.Length Then row = Integer.Parse(s.Substring(i)) - 1
            Return New Integer() {row, If(i = 0, -1, col - 1)}
        End Function

        Public Shared Function ColName(ByVal col As Integer) As String
            Dim n As Integer = col + 1
            Dim s As String = ""
            While n > 0
                Dim m As Integer = (n - 1) Mod 26
                s = ChrW(AscW("A"c) + m) & s
                n = (n - 1) \ 26
            End While
            Return s
        End Function

        Public Function Ref() As String
            Dim a As String = ColName(Col1) & (Row1 + 1)
            If Row1 = Row2 AndAlso Col1 = Col2 Then Return a
            Return a & ":" & ColName(Col2) & (Row2 + 1)
        End Function

        Public Function Intersects(ByVal o As XlsRange) As Boolean
            Return Not (o.Row2 < Row1 OrElse o.Row1 > Row2 OrElse o.Col2 < Col1 OrElse o.Col1 > Col2)
        End Function

        Public Function Contains(ByVal o As XlsRange) As Boolean
            Return o.Row1 >= Row1 AndAlso o.Row2 <= Row2 AndAlso o.Col1 >= Col1 AndAlso o.Col2 <= Col2
        End Function

        ''' <summary>Each {row, col} of the block (at most 1000 rows x 256 columns for whole rows/columns).</summary>
        Public Iterator Function Cells() As IEnumerable(Of Integer())
            ' Every walk over a block stops after 1000 rows and 256 columns, so values, attributes
            ' and ruled lines set on a larger range reach only its top-left 1000 x 256 cells in
            ' this stub, whereas Excel applies them to the whole range.
            For r As Integer = Row1 To Math.Min(Row2, Row1 + 999)
                For c As Integer = Col1 To Math.Min(Col2, Col1 + 255)
                    Yield New Integer() {r, c}
                Next
            Next
        End Function
    End Class

End Namespace
