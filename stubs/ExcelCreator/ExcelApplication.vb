' Stand-in written for this project: Excel itself, as far as the program reaches it by late binding
' (ProgId "Excel.Application"): Workbooks.Open, Sheets.Item(name), Range(a[, b]).Value, SaveAs,
' Close, Quit, Version, Calculation. It is no Excel and no vendor code: workbooks are read and
' written as real .xlsx files by the same code as XlsCreator (XlsxFile.vb). Formulas are kept but
' not calculated.
Imports System.Runtime.InteropServices

Namespace Excel

    <ComVisible(True)>
    <ProgId("Excel.Application")>
    Public Class Application
        Private ReadOnly m_Workbooks As New Workbooks()
        Private m_Calculation As Integer = -4105

        Public ReadOnly Property WorkBooks As Workbooks
            Get
                Return m_Workbooks
            End Get
        End Property

        Public ReadOnly Property Version As Decimal
            Get
                ' A fixed 16 in this stub, whereas Excel reports the installed version, and as
                ' text.
                Return 16D
            End Get
        End Property

        ''' <summary>Calculation mode as Excel's numbers (-4105 automatic, -4135 manual); only kept.</summary>
        Public Property Calculation As Object
            Get
                Return m_Calculation
            End Get
            Set(ByVal value As Object)
                m_Calculation = Convert.ToInt32(value)
            End Set
        End Property

        ''' <summary>
        ''' The body is empty in this stub: Excel's Quit ends the Excel application, while here
        ''' nothing is closed or released.
        ''' </summary>
        Public Sub Quit()
        End Sub
    End Class

    Public Class Workbooks
        Public Function Open(ByVal FileName As String) As Workbook
            Return New Workbook(FileName, ExcelCreator.XlsxFile.Read(FileName))
        End Function
    End Class

    Public Class Workbook
        Private ReadOnly m_Path As String
        Private ReadOnly m_Book As ExcelCreator.XlsBook
        Private ReadOnly m_Sheets As Sheets

        Friend Sub New(ByVal path As String, ByVal book As ExcelCreator.XlsBook)
            m_Path = path
            m_Book = book
            m_Sheets = New Sheets(book)
        End Sub

        Public ReadOnly Property Sheets As Sheets
            Get
                Return m_Sheets
            End Get
        End Property

        Public Sub SaveAs(ByVal FileName As String)
            ExcelCreator.XlsxFile.Write(m_Book, FileName)
        End Sub

        ''' <summary>
        ''' SaveChanges must be given here, while Excel's Close takes it as an optional argument.
        ''' </summary>
        Public Sub Close(ByVal SaveChanges As Boolean)
            If SaveChanges Then ExcelCreator.XlsxFile.Write(m_Book, m_Path)
        End Sub
    End Class

    Public Class Sheets
        Private ReadOnly m_Book As ExcelCreator.XlsBook

        Friend Sub New(ByVal book As ExcelCreator.XlsBook)
            m_Book = book
        End Sub

        ''' <summary>A sheet by name, or by number (1 based).</summary>
        Public Function Item(ByVal Index As Object) As Worksheet
            Dim s As ExcelCreator.XlsSheet
            If TypeOf Index Is String Then
                s = m_Book.SheetByName(DirectCast(Index, String))
            Else
                s = m_Book.Sheets(Convert.ToInt32(Index) - 1)
            End If
            If s Is Nothing Then Throw New COMException("No sheet " & Convert.ToString(Index))
            Return New Worksheet(s)
        End Function
    End Class

    Public Class Worksheet
        Private ReadOnly m_Sheet As ExcelCreator.XlsSheet

        Friend Sub New(ByVal sheet As ExcelCreator.XlsSheet)
            m_Sheet = sheet
        End Sub

        Public ReadOnly Property Range(ByVal Cell1 As String) As Range
            Get
                Return New Range(m_Sheet, ExcelCreator.XlsRange.Parse(Cell1))
            End Get
        End Property

        Public ReadOnly Property Range(ByVal Cell1 As String, ByVal Cell2 As String) As Range
            Get
                Return New Range(m_Sheet, ExcelCreator.XlsRange.Parse(Cell1 & ":" & Cell2))
            End Get
        End Property
    End Class

    Public Class Range
        Private ReadOnly m_Sheet As ExcelCreator.XlsSheet
        Private ReadOnly m_Range As ExcelCreator.XlsRange

        Friend Sub New(ByVal sheet As ExcelCreator.XlsSheet, ByVal range As ExcelCreator.XlsRange)
            m_Sheet = sheet
            m_Range = range
        End Sub

        ''' <summary>One cell: its value. Several: a 2-D array (1 based), as Excel gives.</summary>
        Public Property Value As Object
            Get
                If m_Range.Row1 = m_Range.Row2 AndAlso m_Range.Col1 = m_Range.Col2 Then Return CellValue(m_Range.Row1, m_Range.Col1)
                Dim a As Array = Array.CreateInstance(GetType(Object), New Integer() {m_Range.Row2 - m_Range.Row1 + 1, m_Range.Col2 - m_Range.Col1 + 1}, New Integer() {1, 1})
                For r As Integer = m_Range.Row1 To m_Range.Row2
                    For c As Integer = m_Range.Col1 To m_Range.Col2
                        a.SetValue(CellValue(r, c), r - m_Range.Row1 + 1, c - m_Range.Col1 + 1)
                    Next
                Next
                Return a
            End Get
            Set(ByVal value As Object)
                For Each rc As Integer() In m_Range.Cells()
                    Dim d As ExcelCreator.XlsCellData = m_Sheet.GetOrAdd(rc(0), rc(1))
                    Dim v As Object = value
                    If TypeOf value Is Array AndAlso DirectCast(value, Array).Rank = 2 Then
                        Dim arr As Array = DirectCast(value, Array)
                        v = arr.GetValue(arr.GetLowerBound(0) + rc(0) - m_Range.Row1, arr.GetLowerBound(1) + rc(1) - m_Range.Col1)
                    End If
                    Dim typedDate As Date
                    If TypeOf v Is String AndAlso DirectCast(v, String).StartsWith("=") Then
                        d.Formula = DirectCast(v, String).Substring(1)
                        d.Value = Nothing
                    ElseIf TypeOf v Is String AndAlso Date.TryParse(DirectCast(v, String), typedDate) Then
                        ' As Excel takes a text it is handed: one that reads as a date is that date, shown in the cell's
                        ' number format (Excel's date and time where the cell has none).
                        d.Formula = Nothing
                        d.Value = typedDate
                        If String.IsNullOrEmpty(d.Format) Then d.Format = "yyyy/m/d h:mm"
                    Else
                        d.Formula = Nothing
                        d.Value = v
                    End If
                Next
            End Set
        End Property

        Private Function CellValue(ByVal r As Integer, ByVal c As Integer) As Object
            Dim d As ExcelCreator.XlsCellData = m_Sheet.Find(r, c)
            If d Is Nothing Then Return Nothing
            If TypeOf d.Value Is Decimal Then Return Convert.ToDouble(d.Value)
            Return d.Value
        End Function
    End Class

End Namespace
