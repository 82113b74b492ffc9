' Drives a spreadsheet application through late-bound reflection calls on its automation object,
' so no interop assembly is referenced at compile time. The constructor creates the application
' and gets its workbook collection. Open then loads one workbook and its sheet collection, which
' Sheets, Sheet.Cell and Cells.Value read and write. Each wrapper keeps the child wrappers it
' hands out in a list, so that Close and Quit can release cells, then sheets, then the book. The
' expected order is New, Open, sheet and cell work, SaveAs, Close, Quit and finally Dispose.
Imports System.Runtime.InteropServices

Imports System.Runtime.InteropServices.Marshal
Imports System.Reflection
Imports System.ComponentModel
Imports System.Globalization

Namespace Evrilix.Fw.Report
    Public Class TinyExcelCreator2007
        Implements IDisposable

#Region " Initial "

        ''' <summary>
        ''' The application object is released only by Dispose; Quit releases the book and
        ''' collection fields below it.
        ''' </summary>
        Dim xlsApp As Object = Nothing

        Dim xlsBooks As Object = Nothing
        Dim xlsBook As Object = Nothing
        Dim xlsSheets As Object = Nothing

        ''' <summary>
        ''' Filled by Sheets and emptied by Close or Quit, after every listed wrapper has been
        ''' disposed.
        ''' </summary>
        Dim SheetsList As New List(Of Sheet)

        ' IDisposable
        Private disposedValue As Boolean ' To detect redundant calls

        ' IDisposable
        Protected Overridable Sub Dispose(ByVal disposing As Boolean)
            ' Only the application reference is released here, without calling Quit, so Quit
            ' should run first. The flag is set even when disposing is False.
            If Not Me.disposedValue Then
                If disposing Then
                    ReleaseComObject(xlsApp)
                End If
            End If
            Me.disposedValue = True
        End Sub

        ''' <summary>
        ''' Any exception from Marshal.ReleaseComObject is swallowed, so passing Nothing, or an
        ''' object that is not a COM wrapper, does nothing.
        ''' </summary>
        Private Sub ReleaseComObject(ByVal obj As Object)
            Try
                Marshal.ReleaseComObject(obj)
            Catch
            Finally
                obj = Nothing
            End Try
        End Sub


        ''' <summary>
        ''' If the Mono runtime type is absent, the class comes from the ProgID. Otherwise First
        ''' throws when no type in ExcelCreator carries a ProgIdAttribute equal to
        ''' "Excel.Application".
        ''' </summary>
        Public Sub New()
            ' If the ProgID is not registered, GetTypeFromProgID returns Nothing and
            ' CreateInstance throws.
            ' Mono activates no COM class: there the class registered under that ProgID is taken from the Excel stand-in
            ' assembly (ExcelCreator) beside the program.
            xlsApp = Activator.CreateInstance(If(Type.GetType("Mono.Runtime") Is Nothing, Type.GetTypeFromProgID("Excel.Application"),
                Assembly.Load("ExcelCreator").GetTypes().First(Function(t) t.GetCustomAttributes(GetType(ProgIdAttribute), False).Cast(Of ProgIdAttribute)().Any(Function(a) a.Value = "Excel.Application"))))
            ' Workbooks is read once here and reused by every Open call.
            xlsBooks = xlsApp.GetType.InvokeMember("WorkBooks", BindingFlags.GetProperty, Nothing, xlsApp, Nothing)
        End Sub

        ' This code added by Visual Basic to correctly implement the disposable pattern.
        Public Sub Dispose() Implements IDisposable.Dispose
            ' Do not change this code.  Put cleanup code in Dispose(ByVal disposing As Boolean) above.
            Dispose(True)
            GC.SuppressFinalize(Me)
        End Sub

#End Region


#Region " Properties & Methods "


        ''' <summary>
        ''' Must run before Sheets, SaveAs or Close can use a book. Otherwise xlsBook and xlsSheets
        ''' are still Nothing.
        ''' </summary>
        Public Sub Open(ByVal FileName As String)

            xlsBook = xlsBooks.GetType.InvokeMember("Open", BindingFlags.InvokeMethod, Nothing, xlsBooks, New Object() {FileName})
            xlsSheets = xlsBook.GetType.InvokeMember("Sheets", BindingFlags.GetProperty, Nothing, xlsBook, Nothing)

        End Sub

        ''' <summary>
        ''' Only the file name is passed. Every other SaveAs argument is left to the application's
        ''' defaults.
        ''' </summary>
        Public Sub SaveAs(ByVal FileName As String)
            xlsBook.GetType.InvokeMember("SaveAs", BindingFlags.InvokeMethod, Nothing, xlsBook, New Object() {FileName})
        End Sub

        ''' <summary>
        ''' isSaveMessage is passed as the first positional argument of the workbook's Close method.
        ''' </summary>
        Public Sub Close(Optional isSaveMessage As Boolean = True)

            ' Each sheet disposes its own cells first, so no range or sheet reference outlives the
            ' collection released next.
            For Each sheetItem In SheetsList
                sheetItem.Dispose()
            Next
            SheetsList.Clear()
            ReleaseComObject(xlsSheets)

            If xlsBook IsNot Nothing Then
                xlsBook.GetType.InvokeMember("Close", BindingFlags.InvokeMethod, Nothing, xlsBook, New Object() {isSaveMessage})
            End If

        End Sub

        ''' <summary>
        ''' Repeats Close's wrapper cleanup, so it works whether or not Close ran first. It then
        ''' releases the book and workbook collection before asking the application to quit.
        ''' </summary>
        Public Sub Quit()

            For Each sheetItem In SheetsList
                sheetItem.Dispose()
            Next

            SheetsList.Clear()
            ReleaseComObject(xlsSheets)

            ReleaseComObject(xlsBook)
            ReleaseComObject(xlsBooks)

            If xlsApp IsNot Nothing Then
                xlsApp.GetType.InvokeMember("Quit", BindingFlags.InvokeMethod, Nothing, xlsApp, Nothing)
            End If

        End Sub

        ''' <summary>
        ''' With the invariant culture, a version text such as "16.0" becomes 16.0D whatever the
        ''' thread culture is. With no application, Nothing turns into the Decimal 0.
        ''' </summary>
        Public Function Version() As Decimal
            If xlsApp IsNot Nothing Then
                Return Convert.ToDecimal(xlsApp.GetType.InvokeMember("Version", BindingFlags.GetProperty, Nothing, xlsApp, Nothing), CultureInfo.InvariantCulture)
            End If
            Return Nothing
        End Function

        Public Property Calculation As xlCalculation
            Get
                ' The raw value goes through Integer before the enum cast, so a number not listed
                ' in xlCalculation still comes back as that enum type.
                Return CType(CInt(xlsApp.GetType.InvokeMember("Calculation", BindingFlags.GetProperty, Nothing, xlsApp, Nothing)), xlCalculation)
            End Get
            Set(value As xlCalculation)
                xlsApp.GetType.InvokeMember("Calculation", BindingFlags.SetProperty, Nothing, xlsApp, New Object() {value})
            End Set
        End Property


#End Region


#Region " Sheet "

        ''' <summary>
        ''' Each call makes a new wrapper, even for the same sheet name, and every wrapper is added
        ''' to SheetsList.
        ''' </summary>
        Public Function Sheets(ByVal SheetName As String) As Sheet
            Dim MySheet = New Sheet(xlsSheets.GetType.InvokeMember("Item", BindingFlags.InvokeMethod, Nothing, xlsSheets, New Object() {SheetName}))
            SheetsList.Add(MySheet)
            Return MySheet
        End Function

        Public Class Sheet
            Implements IDisposable

            Dim xlsSheet As Object

            Dim CellsList As New List(Of Cells)

            ' IDisposable
            Private disposedValue As Boolean ' To detect redundant calls

            ' IDisposable
            Protected Overridable Sub Dispose(ByVal disposing As Boolean)
                ' Cells are released before the sheet they were taken from.
                If Not Me.disposedValue Then
                    If disposing Then
                        For Each cellItem In CellsList
                            cellItem.Dispose()
                        Next
                        CellsList.Clear()
                        ReleaseComObject(xlsSheet)
                    End If
                End If
                Me.disposedValue = True
            End Sub

            Private Sub ReleaseComObject(ByVal obj As Object)
                Try
                    Marshal.ReleaseComObject(obj)
                Catch
                Finally
                    obj = Nothing
                End Try
            End Sub


            Public Sub New(ByVal Sheet As Object)
                xlsSheet = Sheet
            End Sub

            ' This code added by Visual Basic to correctly implement the disposable pattern.
            Public Sub Dispose() Implements IDisposable.Dispose
                ' Do not change this code.  Put cleanup code in Dispose(ByVal disposing As Boolean) above.
                Dispose(True)
                GC.SuppressFinalize(Me)
            End Sub


            ''' <summary>
            ''' A1 is a reference such as "B2" or "A1:C3".
            ''' </summary>
            Public Function Cell(ByVal A1 As String) As Cells
                Dim NewCell = New Cells(xlsSheet, A1)
                CellsList.Add(NewCell)
                Return NewCell
            End Function

#Region " Cells "

            ''' <summary>
            ''' These attributes hide the class from IntelliSense and property grids. Callers still
            ''' receive it from Sheet.Cell.
            ''' </summary>
            <EditorBrowsable(EditorBrowsableState.Never)>
            <Browsable(False)>
            Public Class Cells
                Implements IDisposable

                Dim xlsCells As Object

                ' IDisposable
                Private disposedValue As Boolean ' To detect redundant calls

                ' IDisposable
                Protected Overridable Sub Dispose(ByVal disposing As Boolean)
                    If Not Me.disposedValue Then
                        If disposing Then
                            ReleaseComObject(xlsCells)
                        End If
                    End If
                    Me.disposedValue = True
                End Sub

                Private Sub ReleaseComObject(ByVal obj As Object)
                    Try
                        Marshal.ReleaseComObject(obj)
                    Catch
                    Finally
                        obj = Nothing
                    End Try
                End Sub


                Public Sub New(ByVal Sheet As Object, ByVal A1 As String)
                    ' "A1:C3" splits into {"A1", "C3"}, which become the two arguments of Range,
                    ' while "B2" gives one argument. Range takes at most two arguments.
                    Dim SplitBy() As String = A1.Split(":"c)
                    xlsCells = Sheet.GetType.InvokeMember("Range", BindingFlags.GetProperty, Nothing, Sheet, SplitBy)
                End Sub

                ' This code added by Visual Basic to correctly implement the disposable pattern.
                Public Sub Dispose() Implements IDisposable.Dispose
                    ' Do not change this code.  Put cleanup code in Dispose(ByVal disposing As Boolean) above.
                    Dispose(True)
                    GC.SuppressFinalize(Me)
                End Sub


                Public Property Value As Object
                    Get
                        ' A multi-cell range returns a two-dimensional array, and a single cell
                        ' returns a scalar.
                        Return xlsCells.GetType.InvokeMember("Value", BindingFlags.GetProperty, Nothing, xlsCells, Nothing)
                    End Get
                    Set(value As Object)
                        ' Setting one scalar on a multi-cell range writes it to every cell in that
                        ' range.
                        xlsCells.GetType.InvokeMember("Value", BindingFlags.SetProperty, Nothing, xlsCells, New Object() {value})
                    End Set
                End Property


            End Class

#End Region

        End Class

#End Region

#Region " Enums "

        Public Enum xlCalculation
            Automatic = -4105
            Manual = -4135
            Semiautomatic = 2
            ''' <summary>
            ''' These aliases share the values of Automatic and Manual, so either name converts to
            ''' the same number.
            ''' </summary>
            xlCalculationAutomatic = Automatic
            xlCalculationManual = Manual
        End Enum


#End Region


    End Class
End Namespace
