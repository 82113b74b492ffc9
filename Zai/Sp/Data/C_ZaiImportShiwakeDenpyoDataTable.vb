' Defines a typed DataTable nested in the CZaiImportShiwakeDenpyoData DataSet, with 57 columns
' whose DataColumn objects are cached in private fields. InitVars looks each column up by name and
' stores it, and the read-only ...Column properties return those cached objects, so they give
' Nothing until InitVars has run against a filled Columns collection. Rows come in through the two
' AddC_ZaiImportShiwakeDenpyoRow overloads, the long one filling a NewRow positionally through
' ItemArray before attaching it. Rows are read back by position through Item or by key through
' FindByKanriID. Clone gets its new object from CreateInstance, then calls InitVars so the copy's
' fields point at its own columns.
Option Strict Off
Option Explicit On

Partial Public Class CZaiImportShiwakeDenpyoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiImportShiwakeDenpyoDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiImportShiwakeDenpyoRow)
        
        ''' <summary>
        ''' Each column field stays Nothing until InitVars assigns it from the Columns collection by
        ''' name, and it is never written anywhere else in this class. FindByKanriID takes a KanriID
        ''' value, but Rows.Find matches that value against whatever primary key the table holds,
        ''' not against this field.
        ''' </summary>
        Private columnKanriID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Declared in the same order as the values in the long AddC_ZaiImportShiwakeDenpyoRow
        ''' overload. Keeping declarations, InitVars assignments and that array in one sequence
        ''' makes a missing or misplaced column easy to spot.
        ''' </summary>
        Private columnErrorKbn As Global.System.Data.DataColumn
        
        Private columnErrorDescription As Global.System.Data.DataColumn
        
        Private columnGyoNumber As Global.System.Data.DataColumn
        
        Private columnDeleteKbn As Global.System.Data.DataColumn
        
        Private columnKessanKbn As Global.System.Data.DataColumn
        
        Private columnDenpyoNumber As Global.System.Data.DataColumn
        
        Private columnDenpyoDate As Global.System.Data.DataColumn
        
        Private columnNaibuTorihikiKbn As Global.System.Data.DataColumn
        
        Private columnKariKamokuNaibuID As Global.System.Data.DataColumn
        
        Private columnKariKamokuCode As Global.System.Data.DataColumn
        
        Private columnKariKamokuName As Global.System.Data.DataColumn
        
        Private columnKariHojoNaibuID As Global.System.Data.DataColumn
        
        Private columnKariHojoCode As Global.System.Data.DataColumn
        
        Private columnKariHojoName As Global.System.Data.DataColumn
        
        Private columnKariBumonNaibuID As Global.System.Data.DataColumn
        
        Private columnKariBumonCode As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The Kari and Kashi groups each hold the same 16 kinds of value, and they appear in the
        ''' same order in the field list, the add overload and InitVars.
        ''' </summary>
        Private columnKariKamokuNameAndBumonCode As Global.System.Data.DataColumn
        
        Private columnKariInputKbn As Global.System.Data.DataColumn
        
        Private columnKariZeiritsuKbn As Global.System.Data.DataColumn
        
        Private columnKariKazeiKbn As Global.System.Data.DataColumn
        
        Private columnKariSeikyuCode As Global.System.Data.DataColumn
        
        Private columnKariSeikyuKbn As Global.System.Data.DataColumn
        
        Private columnKariShohizeiKbnNameJodan As Global.System.Data.DataColumn
        
        Private columnKariShohizeiKbnNameGedan As Global.System.Data.DataColumn
        
        Private columnKashiKamokuNaibuID As Global.System.Data.DataColumn
        
        Private columnKashiKamokuCode As Global.System.Data.DataColumn
        
        Private columnKashiKamokuName As Global.System.Data.DataColumn
        
        Private columnKashiHojoNaibuID As Global.System.Data.DataColumn
        
        Private columnKashiHojoCode As Global.System.Data.DataColumn
        
        Private columnKashiHojoName As Global.System.Data.DataColumn
        
        Private columnKashiBumonNaibuID As Global.System.Data.DataColumn
        
        Private columnKashiBumonCode As Global.System.Data.DataColumn
        
        Private columnKashiKamokuNameAndBumonCode As Global.System.Data.DataColumn
        
        Private columnKashiInputKbn As Global.System.Data.DataColumn
        
        Private columnKashiZeiritsuKbn As Global.System.Data.DataColumn
        
        Private columnKashiKazeiKbn As Global.System.Data.DataColumn
        
        Private columnKashiSeikyuCode As Global.System.Data.DataColumn
        
        Private columnKashiSeikyuKbn As Global.System.Data.DataColumn
        
        Private columnKashiShohizeiKbnNameJodan As Global.System.Data.DataColumn
        
        Private columnKashiShohizeiKbnNameGedan As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Kingaku is passed to the add overload as a String, while KariKingaku and KashiKingaku
        ''' further down are passed as Decimal. ItemArray converts each value to the DataType of its
        ''' column, so a value that cannot be converted makes the add fail.
        ''' </summary>
        Private columnKingaku As Global.System.Data.DataColumn
        
        Private columnTekiyo As Global.System.Data.DataColumn
        
        Private columnKakuninMarkNaibuID As Global.System.Data.DataColumn
        
        Private columnKakuninMarkName As Global.System.Data.DataColumn
        
        Private columnInputStyleKbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The eight amount and tax fields from here to columnKashiKariBaraiShohizei are two
        ''' parallel groups of four, Kari first and Kashi second. They follow the same order in the
        ''' add overload and in InitVars.
        ''' </summary>
        Private columnKariKingaku As Global.System.Data.DataColumn
        
        Private columnKariHasseigaku As Global.System.Data.DataColumn
        
        Private columnKariKariUkeShohizei As Global.System.Data.DataColumn
        
        Private columnKariKariBaraiShohizei As Global.System.Data.DataColumn
        
        Private columnKashiKingaku As Global.System.Data.DataColumn
        
        Private columnKashiHasseigaku As Global.System.Data.DataColumn
        
        Private columnKashiKariUkeShohizei As Global.System.Data.DataColumn
        
        Private columnKashiKariBaraiShohizei As Global.System.Data.DataColumn
        
        Private columnTokureiName As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The two IsZeigaku fields are the last two entries of the value array in the add
        ''' overload, and they are passed as Boolean.
        ''' </summary>
        Private columnIsZeigakuOverWrite As Global.System.Data.DataColumn
        
        Private columnIsZeigakuDenpyoOmit As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiShohizeiKbnNameJodanColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the cached field rather than looking the column up by name. The property
                ' therefore costs nothing per call, but it reflects only the state from the last
                ' InitVars run.
                Return Me.columnKashiShohizeiKbnNameJodan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiShohizeiKbnNameGedanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiShohizeiKbnNameGedan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KingakuColumn() As Global.System.Data.DataColumn
            Get
                ' Callers can use this DataColumn object as an index on a row, for example
                ' row(table.KingakuColumn), which skips the name lookup that row("Kingaku") would
                ' need.
                Return Me.columnKingaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TekiyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTekiyo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KakuninMarkNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKakuninMarkNaibuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KakuninMarkNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKakuninMarkName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InputStyleKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInputStyleKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariKingakuColumn() As Global.System.Data.DataColumn
            Get
                ' After Clone, this returns the copy's own column, because Clone calls InitVars on
                ' the new table before handing it back.
                Return Me.columnKariKingaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariHasseigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariHasseigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariKariUkeShohizeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariKariUkeShohizei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariKariBaraiShohizeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariKariBaraiShohizei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiKingaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiHasseigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiHasseigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiKariUkeShohizeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiKariUkeShohizei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiKariBaraiShohizeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiKariBaraiShohizei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokureiNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokureiName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsZeigakuOverWriteColumn() As Global.System.Data.DataColumn
            Get
                ' If the table's schema has no column named IsZeigakuOverWrite, InitVars stores
                ' Nothing here and this property returns Nothing instead of throwing.
                Return Me.columnIsZeigakuOverWrite
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsZeigakuDenpyoOmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsZeigakuDenpyoOmit
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(false) keeps Count out of property grids and designer browsing. It has no
        ''' effect on code that calls it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in the Rows collection, including rows marked deleted that have
                ' not yet been accepted. An empty table returns 0.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As C_ZaiImportShiwakeDenpyoRow
            Get
                ' Rows(index) throws IndexOutOfRangeException for an index below 0 or at or above
                ' Count, so Item(0) on an empty table throws. The CType cast assumes every row in
                ' the collection is a C_ZaiImportShiwakeDenpyoRow, which holds for rows made by
                ' this table's NewRow.
                Return CType(Me.Rows(index),C_ZaiImportShiwakeDenpyoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Handlers for these four events receive the typed row through
        ''' C_ZaiImportShiwakeDenpyoRowChangeEventHandler, so they can read it without casting from
        ''' DataRow.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiImportShiwakeDenpyoRowChanging As C_ZaiImportShiwakeDenpyoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiImportShiwakeDenpyoRowChanged As C_ZaiImportShiwakeDenpyoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiImportShiwakeDenpyoRowDeleting As C_ZaiImportShiwakeDenpyoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiImportShiwakeDenpyoRowDeleted As C_ZaiImportShiwakeDenpyoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddC_ZaiImportShiwakeDenpyoRow(ByVal row As C_ZaiImportShiwakeDenpyoRow)
            ' The row must be detached and must belong to this table. DataRowCollection.Add throws
            ' if the row is already in a table or was made by another table, and throws on a
            ' constraint violation such as a duplicate primary key.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and attaches a row in one call and returns it, so the caller can keep a reference
        ''' without looking the row up again. Every column must be supplied, because there are no
        ''' optional parameters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddC_ZaiImportShiwakeDenpyoRow( _
                    ByVal KanriID As Integer,  _
                    ByVal ErrorKbn As Boolean,  _
                    ByVal ErrorDescription As String,  _
                    ByVal GyoNumber As Integer,  _
                    ByVal DeleteKbn As String,  _
                    ByVal KessanKbn As String,  _
                    ByVal DenpyoNumber As String,  _
                    ByVal DenpyoDate As String,  _
                    ByVal NaibuTorihikiKbn As Boolean,  _
                    ByVal KariKamokuNaibuID As Integer,  _
                    ByVal KariKamokuCode As String,  _
                    ByVal KariKamokuName As String,  _
                    ByVal KariHojoNaibuID As Integer,  _
                    ByVal KariHojoCode As String,  _
                    ByVal KariHojoName As String,  _
                    ByVal KariBumonNaibuID As Integer,  _
                    ByVal KariBumonCode As String,  _
                    ByVal KariKamokuNameAndBumonCode As String,  _
                    ByVal KariInputKbn As String,  _
                    ByVal KariZeiritsuKbn As String,  _
                    ByVal KariKazeiKbn As String,  _
                    ByVal KariSeikyuCode As String,  _
                    ByVal KariSeikyuKbn As String,  _
                    ByVal KariShohizeiKbnNameJodan As String,  _
                    ByVal KariShohizeiKbnNameGedan As String,  _
                    ByVal KashiKamokuNaibuID As Integer,  _
                    ByVal KashiKamokuCode As String,  _
                    ByVal KashiKamokuName As String,  _
                    ByVal KashiHojoNaibuID As Integer,  _
                    ByVal KashiHojoCode As String,  _
                    ByVal KashiHojoName As String,  _
                    ByVal KashiBumonNaibuID As Integer,  _
                    ByVal KashiBumonCode As String,  _
                    ByVal KashiKamokuNameAndBumonCode As String,  _
                    ByVal KashiInputKbn As String,  _
                    ByVal KashiZeiritsuKbn As String,  _
                    ByVal KashiKazeiKbn As String,  _
                    ByVal KashiSeikyuCode As String,  _
                    ByVal KashiSeikyuKbn As String,  _
                    ByVal KashiShohizeiKbnNameJodan As String,  _
                    ByVal KashiShohizeiKbnNameGedan As String,  _
                    ByVal Kingaku As String,  _
                    ByVal Tekiyo As String,  _
                    ByVal KakuninMarkNaibuID As Integer,  _
                    ByVal KakuninMarkName As String,  _
                    ByVal InputStyleKbn As String,  _
                    ByVal KariKingaku As Decimal,  _
                    ByVal KariHasseigaku As Decimal,  _
                    ByVal KariKariUkeShohizei As String,  _
                    ByVal KariKariBaraiShohizei As String,  _
                    ByVal KashiKingaku As Decimal,  _
                    ByVal KashiHasseigaku As Decimal,  _
                    ByVal KashiKariUkeShohizei As String,  _
                    ByVal KashiKariBaraiShohizei As String,  _
                    ByVal TokureiName As String,  _
                    ByVal IsZeigakuOverWrite As Boolean,  _
                    ByVal IsZeigakuDenpyoOmit As Boolean) As C_ZaiImportShiwakeDenpyoRow
            ' NewRow creates a detached row that carries this table's schema and default values.
            ' The row only joins the table at Rows.Add below, so a failure before then leaves the
            ' table unchanged.
            Dim rowC_ZaiImportShiwakeDenpyoRow As C_ZaiImportShiwakeDenpyoRow = CType(Me.NewRow,C_ZaiImportShiwakeDenpyoRow)
            ' ItemArray assigns by position. The first element goes to column ordinal 0 and the
            ' tenth, KariKamokuNaibuID, goes to ordinal 9. This array's 57 entries must therefore
            ' follow the table's column order exactly, or values land in the wrong columns.
            Dim columnValuesArray() As Object = New Object() {KanriID, ErrorKbn, ErrorDescription, GyoNumber, DeleteKbn, KessanKbn, DenpyoNumber, DenpyoDate, NaibuTorihikiKbn, KariKamokuNaibuID, KariKamokuCode, KariKamokuName, KariHojoNaibuID, KariHojoCode, KariHojoName, KariBumonNaibuID, KariBumonCode, KariKamokuNameAndBumonCode, KariInputKbn, KariZeiritsuKbn, KariKazeiKbn, KariSeikyuCode, KariSeikyuKbn, KariShohizeiKbnNameJodan, KariShohizeiKbnNameGedan, KashiKamokuNaibuID, KashiKamokuCode, KashiKamokuName, KashiHojoNaibuID, KashiHojoCode, KashiHojoName, KashiBumonNaibuID, KashiBumonCode, KashiKamokuNameAndBumonCode, KashiInputKbn, KashiZeiritsuKbn, KashiKazeiKbn, KashiSeikyuCode, KashiSeikyuKbn, KashiShohizeiKbnNameJodan, KashiShohizeiKbnNameGedan, Kingaku, Tekiyo, KakuninMarkNaibuID, KakuninMarkName, InputStyleKbn, KariKingaku, KariHasseigaku, KariKariUkeShohizei, KariKariBaraiShohizei, KashiKingaku, KashiHasseigaku, KashiKariUkeShohizei, KashiKariBaraiShohizei, TokureiName, IsZeigakuOverWrite, IsZeigakuDenpyoOmit}
            ' Setting ItemArray converts each value to its column's DataType. If any conversion
            ' fails, an exception is thrown here and the row is never added.
            rowC_ZaiImportShiwakeDenpyoRow.ItemArray = columnValuesArray
            ' Constraints such as unique keys and non-null columns are checked at this point. A
            ' ConstraintException or NoNullAllowedException leaves the row detached and the table
            ' as it was.
            Me.Rows.Add(rowC_ZaiImportShiwakeDenpyoRow)
            ' The returned row is now attached and in the Added state until AcceptChanges is
            ' called on the table or DataSet.
            Return rowC_ZaiImportShiwakeDenpyoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByKanriID(ByVal KanriID As Integer) As C_ZaiImportShiwakeDenpyoRow
            ' DataRowCollection.Find throws MissingPrimaryKeyException when the table has no
            ' primary key. A one-element key array only matches a one-column key. When no row has
            ' that key the result is Nothing, for example FindByKanriID(5) on a table with no key
            ' 5.
            Return CType(Me.Rows.Find(New Object() {KanriID}),C_ZaiImportShiwakeDenpyoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' DataTable.Clone copies the schema but no rows, and it gets the new table object from
            ' the CreateInstance override below. The new object is therefore of this type, which
            ' is what makes the CType succeed.
            Dim cln As C_ZaiImportShiwakeDenpyoDataTable = CType(MyBase.Clone,C_ZaiImportShiwakeDenpyoDataTable)
            ' Rebinds the clone's column fields to the columns the clone now holds. Without this
            ' call, the typed ...Column properties on the copy would not be guaranteed to return
            ' the copy's own columns.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Base DataTable operations that need a fresh table of this type, such as Clone and
            ' Copy, create it through this method instead of making a plain DataTable.
            Return New C_ZaiImportShiwakeDenpyoDataTable()
        End Function
        
        ''' <summary>
        ''' Friend, so code in the same assembly, such as the enclosing DataSet, can refresh the
        ''' cached fields whenever the Columns collection is built or replaced. It must run after
        ''' the columns exist, since it only reads them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' The DataColumnCollection indexer returns Nothing when no column has the given name.
            ' A renamed or missing column therefore leaves its field Nothing here, and the failure
            ' only shows up later where that column property is used.
            Me.columnKanriID = MyBase.Columns("KanriID")
            Me.columnErrorKbn = MyBase.Columns("ErrorKbn")
            Me.columnErrorDescription = MyBase.Columns("ErrorDescription")
            Me.columnGyoNumber = MyBase.Columns("GyoNumber")
            Me.columnDeleteKbn = MyBase.Columns("DeleteKbn")
            Me.columnKessanKbn = MyBase.Columns("KessanKbn")
            Me.columnDenpyoNumber = MyBase.Columns("DenpyoNumber")
            Me.columnDenpyoDate = MyBase.Columns("DenpyoDate")
            Me.columnNaibuTorihikiKbn = MyBase.Columns("NaibuTorihikiKbn")
            Me.columnKariKamokuNaibuID = MyBase.Columns("KariKamokuNaibuID")
            Me.columnKariKamokuCode = MyBase.Columns("KariKamokuCode")
            Me.columnKariKamokuName = MyBase.Columns("KariKamokuName")
            Me.columnKariHojoNaibuID = MyBase.Columns("KariHojoNaibuID")
            Me.columnKariHojoCode = MyBase.Columns("KariHojoCode")
            Me.columnKariHojoName = MyBase.Columns("KariHojoName")
            Me.columnKariBumonNaibuID = MyBase.Columns("KariBumonNaibuID")
            Me.columnKariBumonCode = MyBase.Columns("KariBumonCode")
            Me.columnKariKamokuNameAndBumonCode = MyBase.Columns("KariKamokuNameAndBumonCode")
            Me.columnKariInputKbn = MyBase.Columns("KariInputKbn")
            Me.columnKariZeiritsuKbn = MyBase.Columns("KariZeiritsuKbn")
            Me.columnKariKazeiKbn = MyBase.Columns("KariKazeiKbn")
            Me.columnKariSeikyuCode = MyBase.Columns("KariSeikyuCode")
            Me.columnKariSeikyuKbn = MyBase.Columns("KariSeikyuKbn")
            Me.columnKariShohizeiKbnNameJodan = MyBase.Columns("KariShohizeiKbnNameJodan")
            Me.columnKariShohizeiKbnNameGedan = MyBase.Columns("KariShohizeiKbnNameGedan")
            Me.columnKashiKamokuNaibuID = MyBase.Columns("KashiKamokuNaibuID")
            Me.columnKashiKamokuCode = MyBase.Columns("KashiKamokuCode")
            Me.columnKashiKamokuName = MyBase.Columns("KashiKamokuName")
            Me.columnKashiHojoNaibuID = MyBase.Columns("KashiHojoNaibuID")
            Me.columnKashiHojoCode = MyBase.Columns("KashiHojoCode")
            Me.columnKashiHojoName = MyBase.Columns("KashiHojoName")
            Me.columnKashiBumonNaibuID = MyBase.Columns("KashiBumonNaibuID")
            Me.columnKashiBumonCode = MyBase.Columns("KashiBumonCode")
            Me.columnKashiKamokuNameAndBumonCode = MyBase.Columns("KashiKamokuNameAndBumonCode")
            Me.columnKashiInputKbn = MyBase.Columns("KashiInputKbn")
            Me.columnKashiZeiritsuKbn = MyBase.Columns("KashiZeiritsuKbn")
            Me.columnKashiKazeiKbn = MyBase.Columns("KashiKazeiKbn")
            Me.columnKashiSeikyuCode = MyBase.Columns("KashiSeikyuCode")
            Me.columnKashiSeikyuKbn = MyBase.Columns("KashiSeikyuKbn")
            Me.columnKashiShohizeiKbnNameJodan = MyBase.Columns("KashiShohizeiKbnNameJodan")
            Me.columnKashiShohizeiKbnNameGedan = MyBase.Columns("KashiShohizeiKbnNameGedan")
            ' Each field is looked up by its own name string, so the order of these assignments
            ' does not matter. Only the name has to match the schema.
            Me.columnKingaku = MyBase.Columns("Kingaku")
            Me.columnTekiyo = MyBase.Columns("Tekiyo")
            Me.columnKakuninMarkNaibuID = MyBase.Columns("KakuninMarkNaibuID")
            Me.columnKakuninMarkName = MyBase.Columns("KakuninMarkName")
            Me.columnInputStyleKbn = MyBase.Columns("InputStyleKbn")
            Me.columnKariKingaku = MyBase.Columns("KariKingaku")
            Me.columnKariHasseigaku = MyBase.Columns("KariHasseigaku")
            Me.columnKariKariUkeShohizei = MyBase.Columns("KariKariUkeShohizei")
            Me.columnKariKariBaraiShohizei = MyBase.Columns("KariKariBaraiShohizei")
            Me.columnKashiKingaku = MyBase.Columns("KashiKingaku")
            Me.columnKashiHasseigaku = MyBase.Columns("KashiHasseigaku")
            Me.columnKashiKariUkeShohizei = MyBase.Columns("KashiKariUkeShohizei")
            Me.columnKashiKariBaraiShohizei = MyBase.Columns("KashiKariBaraiShohizei")
            Me.columnTokureiName = MyBase.Columns("TokureiName")
            Me.columnIsZeigakuOverWrite = MyBase.Columns("IsZeigakuOverWrite")
            ' This is the last of the 57 assignments, which match the 57 private fields one for
            ' one. Any column added to the schema needs a field, a property, an entry here and a
            ' slot in the add overload's array, at its ordinal position.
            Me.columnIsZeigakuDenpyoOmit = MyBase.Columns("IsZeigakuDenpyoOmit")
        End Sub
        
    End Class
    
End Class
