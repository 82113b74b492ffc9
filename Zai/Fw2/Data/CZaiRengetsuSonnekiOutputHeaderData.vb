' Defines a typed DataSet holding one table of report header rows: fourteen header columns
' followed by twelve numbered groups of Era, Abbreviation, Nen and Tsuki, sixty-two columns in
' all. InitVars looks up each column by name in the base Columns collection and caches it in a
' private field, and the typed ColumnName properties hand those cached fields back. The value-list
' Add overload fills a new row purely by position, so its argument order and the table's column
' order must stay in step. Clone creates a copy and then reruns InitVars so the copy's fields
' point at the copy's own columns. Option Strict Off lets narrowing and late-bound conversions
' compile silently, so type mismatches in this file surface only at run time.
Option Strict Off
Option Explicit On

Partial Public Class CZaiRengetsuSonnekiOutputHeaderData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiRengetsuSonnekiOutputHeaderDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiRengetsuSonnekiOutputHeaderRow)
        
        ''' <summary>
        ''' First of sixty-two cached column references. Each stays Nothing until InitVars runs, and
        ''' its position in the declaration list matches its position in the ItemArray built by the
        ''' value-list Add.
        ''' </summary>
        Private columnKomonsakiID As Global.System.Data.DataColumn
        
        Private columnKomonsakiName As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' FromJigyoNendo is split into four columns: GGG is passed to Add as a String, while YY,
        ''' MM and DD are passed as Integers.
        ''' </summary>
        Private columnFromJigyoNendoGGG As Global.System.Data.DataColumn
        
        Private columnFromJigyoNendoYY As Global.System.Data.DataColumn
        
        Private columnFromJigyoNendoMM As Global.System.Data.DataColumn
        
        Private columnFromJigyoNendoDD As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' ToJigyoNendo uses the same four-part split as FromJigyoNendo, with a String GGG followed
        ''' by Integer YY, MM and DD, and fills positions 6 to 9 of the row.
        ''' </summary>
        Private columnToJigyoNendoGGG As Global.System.Data.DataColumn
        
        Private columnToJigyoNendoYY As Global.System.Data.DataColumn
        
        Private columnToJigyoNendoMM As Global.System.Data.DataColumn
        
        Private columnToJigyoNendoDD As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' TeishutsuGengo is passed as a String and TeishutsuNen and TeishutsuTsuki as Integers, at
        ''' positions 10 to 12.
        ''' </summary>
        Private columnTeishutsuGengo As Global.System.Data.DataColumn
        
        Private columnTeishutsuNen As Global.System.Data.DataColumn
        
        Private columnTeishutsuTsuki As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Tsukisu is stored as an Integer at position 13; nothing in this table compares it with
        ''' how many of the twelve groups actually carry values.
        ''' </summary>
        Private columnTsukisu As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Start of the repeating groups. Each group n has Era (String), Abbreviation (String), Nen
        ''' (Integer) and Tsuki (Integer), and group n's Era sits at position 14 + 4*(n-1), so Era1
        ''' is at 14 and Era2 at 18.
        ''' </summary>
        Private columnEra1 As Global.System.Data.DataColumn
        
        Private columnAbbreviation1 As Global.System.Data.DataColumn
        
        Private columnNen1 As Global.System.Data.DataColumn
        
        Private columnTsuki1 As Global.System.Data.DataColumn
        
        Private columnEra2 As Global.System.Data.DataColumn
        
        Private columnAbbreviation2 As Global.System.Data.DataColumn
        
        Private columnNen2 As Global.System.Data.DataColumn
        
        Private columnTsuki2 As Global.System.Data.DataColumn
        
        Private columnEra3 As Global.System.Data.DataColumn
        
        Private columnAbbreviation3 As Global.System.Data.DataColumn
        
        Private columnNen3 As Global.System.Data.DataColumn
        
        Private columnTsuki3 As Global.System.Data.DataColumn
        
        Private columnEra4 As Global.System.Data.DataColumn
        
        Private columnAbbreviation4 As Global.System.Data.DataColumn
        
        Private columnNen4 As Global.System.Data.DataColumn
        
        Private columnTsuki4 As Global.System.Data.DataColumn
        
        Private columnEra5 As Global.System.Data.DataColumn
        
        Private columnAbbreviation5 As Global.System.Data.DataColumn
        
        Private columnNen5 As Global.System.Data.DataColumn
        
        Private columnTsuki5 As Global.System.Data.DataColumn
        
        Private columnEra6 As Global.System.Data.DataColumn
        
        Private columnAbbreviation6 As Global.System.Data.DataColumn
        
        Private columnNen6 As Global.System.Data.DataColumn
        
        Private columnTsuki6 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Group 7 starts at position 14 + 4*6 = 38: Era7 at 38, Abbreviation7 at 39, Nen7 at 40
        ''' and Tsuki7 at 41.
        ''' </summary>
        Private columnEra7 As Global.System.Data.DataColumn
        
        Private columnAbbreviation7 As Global.System.Data.DataColumn
        
        Private columnNen7 As Global.System.Data.DataColumn
        
        Private columnTsuki7 As Global.System.Data.DataColumn
        
        Private columnEra8 As Global.System.Data.DataColumn
        
        Private columnAbbreviation8 As Global.System.Data.DataColumn
        
        Private columnNen8 As Global.System.Data.DataColumn
        
        Private columnTsuki8 As Global.System.Data.DataColumn
        
        Private columnEra9 As Global.System.Data.DataColumn
        
        Private columnAbbreviation9 As Global.System.Data.DataColumn
        
        Private columnNen9 As Global.System.Data.DataColumn
        
        Private columnTsuki9 As Global.System.Data.DataColumn
        
        Private columnEra10 As Global.System.Data.DataColumn
        
        Private columnAbbreviation10 As Global.System.Data.DataColumn
        
        Private columnNen10 As Global.System.Data.DataColumn
        
        Private columnTsuki10 As Global.System.Data.DataColumn
        
        Private columnEra11 As Global.System.Data.DataColumn
        
        Private columnAbbreviation11 As Global.System.Data.DataColumn
        
        Private columnNen11 As Global.System.Data.DataColumn
        
        Private columnTsuki11 As Global.System.Data.DataColumn
        
        Private columnEra12 As Global.System.Data.DataColumn
        
        Private columnAbbreviation12 As Global.System.Data.DataColumn
        
        Private columnNen12 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Tsuki12 is the last column, at position 14 + 4*11 + 3 = 61, which makes sixty-two
        ''' positions in all.
        ''' </summary>
        Private columnTsuki12 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Nen7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNen7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tsuki7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsuki7
            End Get
        End Property
        
        ''' <summary>
        ''' The Era accessors follow the same pattern as the other column accessors; group 8's
        ''' columns occupy positions 42 to 45.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Era8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEra8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Abbreviation8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAbbreviation8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Nen8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNen8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tsuki8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsuki8
            End Get
        End Property
        
        ''' <summary>
        ''' Group 9's columns occupy positions 46 to 49 of the ItemArray order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Era9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEra9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Abbreviation9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAbbreviation9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Nen9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNen9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tsuki9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsuki9
            End Get
        End Property
        
        ''' <summary>
        ''' Group 10's columns occupy positions 50 to 53.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Era10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEra10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Abbreviation10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAbbreviation10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Nen10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNen10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tsuki10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsuki10
            End Get
        End Property
        
        ''' <summary>
        ''' Group 11's columns occupy positions 54 to 57.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Era11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEra11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Abbreviation11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAbbreviation11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Nen11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNen11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tsuki11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsuki11
            End Get
        End Property
        
        ''' <summary>
        ''' Group 12's columns occupy positions 58 to 61, the end of the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Era12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEra12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Abbreviation12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAbbreviation12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Nen12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNen12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tsuki12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsuki12
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every entry in Rows. That includes rows whose RowState is Deleted until
        ''' AcceptChanges removes them, so this is not necessarily the number of live rows.
        ''' Browsable(false) keeps the property out of designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Casts the untyped row at the given index to the typed row class. An index outside 0 to
        ''' Count-1 makes the Rows indexer throw IndexOutOfRangeException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiRengetsuSonnekiOutputHeaderRow
            Get
                Return CType(Me.Rows(index),C_ZaiRengetsuSonnekiOutputHeaderRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four row events share one delegate type, and each handler receives the typed row
        ''' rather than a plain DataRow.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiRengetsuSonnekiOutputHeaderRowChanging As C_ZaiRengetsuSonnekiOutputHeaderRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiRengetsuSonnekiOutputHeaderRowChanged As C_ZaiRengetsuSonnekiOutputHeaderRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiRengetsuSonnekiOutputHeaderRowDeleting As C_ZaiRengetsuSonnekiOutputHeaderRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiRengetsuSonnekiOutputHeaderRowDeleted As C_ZaiRengetsuSonnekiOutputHeaderRowChangeEventHandler
        
        ''' <summary>
        ''' The row should come from this table's NewRow. The Rows collection rejects a row that
        ''' already belongs to this or another table with an ArgumentException, and it checks
        ''' constraints as the row is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddC_ZaiRengetsuSonnekiOutputHeaderRow(ByVal row As C_ZaiRengetsuSonnekiOutputHeaderRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and attaches a row in one call from sixty-two values given in column order. For
        ''' example, Tsukisu is the 14th argument and lands at index 13, and Nen12 lands at index 14
        ''' + 44 + 2 = 60. Reordering parameters or columns silently moves values into the wrong
        ''' columns, or fails at run time if the types cannot convert.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddC_ZaiRengetsuSonnekiOutputHeaderRow(ByVal KomonsakiID As String, ByVal KomonsakiName As String, ByVal FromJigyoNendoGGG As String, ByVal FromJigyoNendoYY As Integer, ByVal FromJigyoNendoMM As Integer, ByVal FromJigyoNendoDD As Integer, ByVal ToJigyoNendoGGG As String, ByVal ToJigyoNendoYY As Integer, ByVal ToJigyoNendoMM As Integer, ByVal ToJigyoNendoDD As Integer, ByVal TeishutsuGengo As String, ByVal TeishutsuNen As Integer, ByVal TeishutsuTsuki As Integer, ByVal Tsukisu As Integer, ByVal Era1 As String, ByVal Abbreviation1 As String, ByVal Nen1 As Integer, ByVal Tsuki1 As Integer, ByVal Era2 As String, ByVal Abbreviation2 As String, ByVal Nen2 As Integer, ByVal Tsuki2 As Integer, ByVal Era3 As String, ByVal Abbreviation3 As String, ByVal Nen3 As Integer, ByVal Tsuki3 As Integer, ByVal Era4 As String, ByVal Abbreviation4 As String, ByVal Nen4 As Integer, ByVal Tsuki4 As Integer, ByVal Era5 As String, ByVal Abbreviation5 As String, ByVal Nen5 As Integer, ByVal Tsuki5 As Integer, ByVal Era6 As String, ByVal Abbreviation6 As String, ByVal Nen6 As Integer, ByVal Tsuki6 As Integer, ByVal Era7 As String, ByVal Abbreviation7 As String, ByVal Nen7 As Integer, ByVal Tsuki7 As Integer, ByVal Era8 As String, ByVal Abbreviation8 As String, ByVal Nen8 As Integer, ByVal Tsuki8 As Integer, ByVal Era9 As String, ByVal Abbreviation9 As String, ByVal Nen9 As Integer, ByVal Tsuki9 As Integer, ByVal Era10 As String, ByVal Abbreviation10 As String, ByVal Nen10 As Integer, ByVal Tsuki10 As Integer, ByVal Era11 As String, ByVal Abbreviation11 As String, ByVal Nen11 As Integer, ByVal Tsuki11 As Integer, ByVal Era12 As String, ByVal Abbreviation12 As String, ByVal Nen12 As Integer, ByVal Tsuki12 As Integer) As C_ZaiRengetsuSonnekiOutputHeaderRow
            ' NewRow gives a detached row with this table's schema and defaults. The cast relies
            ' on the table producing its typed row class; any other row type would throw
            ' InvalidCastException here.
            Dim rowC_ZaiRengetsuSonnekiOutputHeaderRow As C_ZaiRengetsuSonnekiOutputHeaderRow = CType(Me.NewRow,C_ZaiRengetsuSonnekiOutputHeaderRow)
            ' The array order is the only thing tying each argument to its column. Integer
            ' arguments are boxed into Object here, and conversion to each column's DataType
            ' happens when the array is assigned.
            Dim columnValuesArray() As Object = New Object() {KomonsakiID, KomonsakiName, FromJigyoNendoGGG, FromJigyoNendoYY, FromJigyoNendoMM, FromJigyoNendoDD, ToJigyoNendoGGG, ToJigyoNendoYY, ToJigyoNendoMM, ToJigyoNendoDD, TeishutsuGengo, TeishutsuNen, TeishutsuTsuki, Tsukisu, Era1, Abbreviation1, Nen1, Tsuki1, Era2, Abbreviation2, Nen2, Tsuki2, Era3, Abbreviation3, Nen3, Tsuki3, Era4, Abbreviation4, Nen4, Tsuki4, Era5, Abbreviation5, Nen5, Tsuki5, Era6, Abbreviation6, Nen6, Tsuki6, Era7, Abbreviation7, Nen7, Tsuki7, Era8, Abbreviation8, Nen8, Tsuki8, Era9, Abbreviation9, Nen9, Tsuki9, Era10, Abbreviation10, Nen10, Tsuki10, Era11, Abbreviation11, Nen11, Tsuki11, Era12, Abbreviation12, Nen12, Tsuki12}
            ' Assigning ItemArray sets the columns by position. An array longer than the column
            ' count, or a value that cannot be converted to its column's DataType, throws
            ' ArgumentException before the row ever reaches the table.
            rowC_ZaiRengetsuSonnekiOutputHeaderRow.ItemArray = columnValuesArray
            ' The values are filled in while the row is still detached, so the table sees a
            ' complete row when Add checks constraints and raises its change notification.
            Me.Rows.Add(rowC_ZaiRengetsuSonnekiOutputHeaderRow)
            ' Returns the same instance that is now attached, so the caller can keep editing it
            ' and see the changes in the table.
            Return rowC_ZaiRengetsuSonnekiOutputHeaderRow
        End Function
        
        ''' <summary>
        ''' Copies the schema but not the data into a new instance of this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone builds the copy through CreateInstance, which is why the cast to the
            ' typed table succeeds.
            Dim cln As C_ZaiRengetsuSonnekiOutputHeaderDataTable = CType(MyBase.Clone,C_ZaiRengetsuSonnekiOutputHeaderDataTable)
            ' Without this call, the clone's cached column fields would not be bound to the
            ' clone's own Columns collection, and its typed accessors would not refer to its
            ' columns.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Overridden so the base Clone and Copy produce this typed table rather than a plain
        ''' DataTable; a plain DataTable would make the cast in Clone fail.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Returns an empty table; Clone supplies the schema and then InitVars binds the
            ' fields.
            Return New C_ZaiRengetsuSonnekiOutputHeaderDataTable()
        End Function
        
        ''' <summary>
        ''' Refreshes all sixty-two cached column fields from the current Columns collection. It
        ''' must run after the columns exist and again whenever the table instance changes, as Clone
        ''' does. A name that is not found gives Nothing from the collection's string indexer
        ''' instead of an exception, so a renamed column shows up only when its accessor returns
        ''' Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' The header columns are looked up first, KomonsakiID through Tsukisu, and each name
            ' string must match the column name exactly for the lookup to find it.
            Me.columnKomonsakiID = MyBase.Columns("KomonsakiID")
            Me.columnKomonsakiName = MyBase.Columns("KomonsakiName")
            Me.columnFromJigyoNendoGGG = MyBase.Columns("FromJigyoNendoGGG")
            Me.columnFromJigyoNendoYY = MyBase.Columns("FromJigyoNendoYY")
            Me.columnFromJigyoNendoMM = MyBase.Columns("FromJigyoNendoMM")
            Me.columnFromJigyoNendoDD = MyBase.Columns("FromJigyoNendoDD")
            Me.columnToJigyoNendoGGG = MyBase.Columns("ToJigyoNendoGGG")
            Me.columnToJigyoNendoYY = MyBase.Columns("ToJigyoNendoYY")
            Me.columnToJigyoNendoMM = MyBase.Columns("ToJigyoNendoMM")
            Me.columnToJigyoNendoDD = MyBase.Columns("ToJigyoNendoDD")
            Me.columnTeishutsuGengo = MyBase.Columns("TeishutsuGengo")
            Me.columnTeishutsuNen = MyBase.Columns("TeishutsuNen")
            Me.columnTeishutsuTsuki = MyBase.Columns("TeishutsuTsuki")
            Me.columnTsukisu = MyBase.Columns("Tsukisu")
            ' From here the twelve groups are bound in the same Era, Abbreviation, Nen, Tsuki
            ' order used by the value-list Add.
            Me.columnEra1 = MyBase.Columns("Era1")
            Me.columnAbbreviation1 = MyBase.Columns("Abbreviation1")
            Me.columnNen1 = MyBase.Columns("Nen1")
            Me.columnTsuki1 = MyBase.Columns("Tsuki1")
            Me.columnEra2 = MyBase.Columns("Era2")
            Me.columnAbbreviation2 = MyBase.Columns("Abbreviation2")
            Me.columnNen2 = MyBase.Columns("Nen2")
            Me.columnTsuki2 = MyBase.Columns("Tsuki2")
            Me.columnEra3 = MyBase.Columns("Era3")
            Me.columnAbbreviation3 = MyBase.Columns("Abbreviation3")
            Me.columnNen3 = MyBase.Columns("Nen3")
            Me.columnTsuki3 = MyBase.Columns("Tsuki3")
            Me.columnEra4 = MyBase.Columns("Era4")
            Me.columnAbbreviation4 = MyBase.Columns("Abbreviation4")
            Me.columnNen4 = MyBase.Columns("Nen4")
            Me.columnTsuki4 = MyBase.Columns("Tsuki4")
            Me.columnEra5 = MyBase.Columns("Era5")
            Me.columnAbbreviation5 = MyBase.Columns("Abbreviation5")
            Me.columnNen5 = MyBase.Columns("Nen5")
            Me.columnTsuki5 = MyBase.Columns("Tsuki5")
            Me.columnEra6 = MyBase.Columns("Era6")
            Me.columnAbbreviation6 = MyBase.Columns("Abbreviation6")
            Me.columnNen6 = MyBase.Columns("Nen6")
            Me.columnTsuki6 = MyBase.Columns("Tsuki6")
            Me.columnEra7 = MyBase.Columns("Era7")
            Me.columnAbbreviation7 = MyBase.Columns("Abbreviation7")
            Me.columnNen7 = MyBase.Columns("Nen7")
            Me.columnTsuki7 = MyBase.Columns("Tsuki7")
            Me.columnEra8 = MyBase.Columns("Era8")
            Me.columnAbbreviation8 = MyBase.Columns("Abbreviation8")
            Me.columnNen8 = MyBase.Columns("Nen8")
            Me.columnTsuki8 = MyBase.Columns("Tsuki8")
            Me.columnEra9 = MyBase.Columns("Era9")
            Me.columnAbbreviation9 = MyBase.Columns("Abbreviation9")
            Me.columnNen9 = MyBase.Columns("Nen9")
            Me.columnTsuki9 = MyBase.Columns("Tsuki9")
            Me.columnEra10 = MyBase.Columns("Era10")
            Me.columnAbbreviation10 = MyBase.Columns("Abbreviation10")
            Me.columnNen10 = MyBase.Columns("Nen10")
            Me.columnTsuki10 = MyBase.Columns("Tsuki10")
            Me.columnEra11 = MyBase.Columns("Era11")
            Me.columnAbbreviation11 = MyBase.Columns("Abbreviation11")
            Me.columnNen11 = MyBase.Columns("Nen11")
            Me.columnTsuki11 = MyBase.Columns("Tsuki11")
            Me.columnEra12 = MyBase.Columns("Era12")
            Me.columnAbbreviation12 = MyBase.Columns("Abbreviation12")
            Me.columnNen12 = MyBase.Columns("Nen12")
            ' Tsuki12 is the last binding; any column added to the table later needs its own
            ' field, accessor, Add parameter and line here, or it will only be reachable by name.
            Me.columnTsuki12 = MyBase.Columns("Tsuki12")
        End Sub
        
    End Class
    
End Class
