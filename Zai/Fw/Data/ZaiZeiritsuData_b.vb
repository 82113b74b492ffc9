' Defines M_ZaiZeiritsuDataTable, the typed table of ZaiZeiritsuData. It has fourteen columns, and
' four of them form the primary key. A new table gets its columns, key and settings from
' InitClass. A table built by deserialization or by the base Clone already has its columns, so
' InitVars only rebinds the cached column fields by name, and every row accessor depends on those
' fields. Rows are created by NewRowFromBuilder as M_ZaiZeiritsuRow and enter through Rows.Add,
' where the key and non-null rules are enforced; Find looks them up by exact key. Base row events
' are re-raised as typed events, and GetTypedTableSchema builds the table's XML schema type.
Partial Public Class ZaiZeiritsuData

    ''' <summary>
    ''' Typed table of tax-rate rows. A row is identified by office, validity start, validity end
    ''' and tax class together; the unique constraint and Find both use that four-column key.
    ''' </summary>
    <Global.System.Serializable(),
     Global.System.Xml.Serialization.XmlSchemaProvider("GetTypedTableSchema")>
    Public Class M_ZaiZeiritsuDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_ZaiZeiritsuRow)

        ''' <summary>
        ''' Column fields are cached for typed access. InitClass sets them on construction, and
        ''' InitVars rebinds them by name after cloning, deserialization or merging.
        ''' </summary>
        Private columnJimushoID As Global.System.Data.DataColumn

        ''' <summary>
        ''' A cached field is only a reference to a column in Columns, so replacing a column in
        ''' Columns without calling InitVars leaves the field pointing at the old object.
        ''' </summary>
        Private columnZeiritsuTekiyoKikanFrom As Global.System.Data.DataColumn

        Private columnZeiritsuTekiyoKikanTo As Global.System.Data.DataColumn

        Private columnZeiritsuKbn As Global.System.Data.DataColumn

        Private columnZeiritsu As Global.System.Data.DataColumn

        Private columnZeiritsuName As Global.System.Data.DataColumn

        Private columnIsReducedTax As Global.System.Data.DataColumn

        Private columnNationalTexRate As Global.System.Data.DataColumn

        Private columnZeiritsuInputNo As Global.System.Data.DataColumn

        Private columnDisplayKbn As Global.System.Data.DataColumn

        Private columnSelectDisplayKbn As Global.System.Data.DataColumn

        Private columnRowVersion As Global.System.Data.DataColumn

        Private columnLastUpdateUserID As Global.System.Data.DataColumn

        Private columnLastUpdateTime As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub New()
            MyBase.New()
            ' The name is set before InitClass adds the columns. It is also the element name used
            ' when the table is written to or read from XML.
            Me.TableName = "M_ZaiZeiritsu"
            ' InitClass runs between BeginInit and EndInit, the table's ISupportInitialize bracket
            ' for setting up its schema in one step.
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        ''' <summary>
        ''' Copies only table-level settings from an existing table. It adds no columns, rows or
        ''' constraints and calls neither InitClass nor InitVars, so the column fields stay Nothing
        ''' here. The source table must belong to a DataSet, because table.DataSet is read without a
        ''' check and a Nothing DataSet throws NullReferenceException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            ' Each setting is copied only where the source differs from its DataSet, so a matching
            ' setting keeps following the DataSet this table joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their names as strings, so two CultureInfo objects for the
            ' same culture count as equal.
            If (table.Locale.ToString() <> table.DataSet.Locale.ToString()) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied whether or not they differ from the DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base restores columns and rows; InitVars then points the cached fields at them.
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property JimushoIDColumn() As Global.System.Data.DataColumn
            Get
                ' Each column property returns the cached field, not a fresh lookup in Columns.
                ' M_ZaiZeiritsuRow reads ColumnName through these properties on every get and set.
                Return Me.columnJimushoID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property ZeiritsuTekiyoKikanFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeiritsuTekiyoKikanFrom
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property ZeiritsuTekiyoKikanToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeiritsuTekiyoKikanTo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property ZeiritsuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeiritsuKbn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property ZeiritsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeiritsu
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property ZeiritsuNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeiritsuName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property IsReducedTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsReducedTax
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property NationalTexRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNationalTexRate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property ZeiritsuInputNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeiritsuInputNo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property DisplayKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisplayKbn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property SelectDisplayKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSelectDisplayKbn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property RowVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowVersion
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property LastUpdateUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property LastUpdateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateTime
            End Get
        End Property

        ''' <summary>
        ''' Browsable(False) hides Count from designers and property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),
         Global.System.ComponentModel.Browsable(False)>
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows in the Deleted state until changes are accepted.
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_ZaiZeiritsuRow
            Get
                ' Positional access over Rows, Deleted rows included. An index outside 0 to Count
                ' - 1 throws.
                Return CType(Me.Rows(index), M_ZaiZeiritsuRow)
            End Get
        End Property

        ''' <summary>
        ''' The four typed events are raised after the matching base event. They carry the row
        ''' already cast to M_ZaiZeiritsuRow.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Event M_ZaiZeiritsuRowChanging As M_ZaiZeiritsuRowChangeEventHandler

        ''' <summary>
        ''' Raised after an add, edit, AcceptChanges or RejectChanges has been applied; e.Action
        ''' says which of these it was.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Event M_ZaiZeiritsuRowChanged As M_ZaiZeiritsuRowChangeEventHandler

        ''' <summary>
        ''' Raised before the row is marked Deleted, while its current values can still be read.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Event M_ZaiZeiritsuRowDeleting As M_ZaiZeiritsuRowChangeEventHandler

        ''' <summary>
        ''' By the time this is raised the row is Deleted. For a row that was unchanged or modified
        ''' before Delete, the typed getters of M_ZaiZeiritsuRow read current values and so throw
        ''' DeletedRowInaccessibleException.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Event M_ZaiZeiritsuRowDeleted As M_ZaiZeiritsuRowChangeEventHandler

        ''' <summary>
        ''' The row must have been made by this table's NewM_ZaiZeiritsuRow. A row that already
        ''' belongs to a table, this one included, throws ArgumentException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Overloads Sub AddM_ZaiZeiritsuRow(ByVal row As M_ZaiZeiritsuRow)
            ' Adding enforces the primary key. A duplicate of the four key values throws
            ' ConstraintException, and a missing key value throws NoNullAllowedException.
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Every value-typed parameter always supplies a value, so rows added here never hold
        ''' DBNull in Zeiritsu, IsReducedTax, NationalTexRate, DisplayKbn, SelectDisplayKbn or
        ''' LastUpdateTime. To leave those empty, build the row with NewM_ZaiZeiritsuRow and the
        ''' Set...Null methods instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Overloads Function AddM_ZaiZeiritsuRow(ByVal JimushoID As String, ByVal ZeiritsuTekiyoKikanFrom As Date, ByVal ZeiritsuTekiyoKikanTo As Date, ByVal ZeiritsuKbn As String, ByVal Zeiritsu As Decimal, ByVal ZeiritsuName As String, ByVal IsReducedTax As Boolean, ByVal NationalTexRate As Decimal, ByVal ZeiritsuInputNo As String, ByVal DisplayKbn As Boolean, ByVal SelectDisplayKbn As Boolean, ByVal RowVersion() As Byte, ByVal LastUpdateUserID As String, ByVal LastUpdateTime As Date) As M_ZaiZeiritsuRow
            ' NewRow returns a detached row built by NewRowFromBuilder, so the cast to
            ' M_ZaiZeiritsuRow holds.
            Dim rowM_ZaiZeiritsuRow As M_ZaiZeiritsuRow = CType(Me.NewRow(), M_ZaiZeiritsuRow)
            ' Values are assigned by position, so this array must stay in the column order set up
            ' in InitClass.
            Dim columnValuesArray() As Object = New Object() {JimushoID, ZeiritsuTekiyoKikanFrom, ZeiritsuTekiyoKikanTo, ZeiritsuKbn, Zeiritsu, ZeiritsuName, IsReducedTax, NationalTexRate, ZeiritsuInputNo, DisplayKbn, SelectDisplayKbn, RowVersion, LastUpdateUserID, LastUpdateTime}
            ' Setting ItemArray on a detached row checks types but not the key. A value that
            ' cannot be converted to its column type throws ArgumentException here, before
            ' anything is added.
            rowM_ZaiZeiritsuRow.ItemArray = columnValuesArray
            ' The key and non-null checks run here, so a failure leaves the row detached and the
            ' table unchanged.
            Me.Rows.Add(rowM_ZaiZeiritsuRow)
            ' The returned row is in the table with RowState Added.
            Return rowM_ZaiZeiritsuRow
        End Function

        ''' <summary>
        ''' Example: with CaseSensitive True, a JimushoID of "a" does not find a row stored as "A",
        ''' even when the other three key values are equal.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Function FindByJimushoIDZeiritsuTekiyoKikanFromZeiritsuTekiyoKikanToZeiritsuKbn(ByVal JimushoID As String, ByVal ZeiritsuTekiyoKikanFrom As Date, ByVal ZeiritsuTekiyoKikanTo As Date, ByVal ZeiritsuKbn As String) As M_ZaiZeiritsuRow
            ' Returns Nothing when no row matches. Arguments follow the key column order, and
            ' dates must match exactly, time of day included. A date that merely falls inside a
            ' validity period does not find the row.
            Return CType(Me.Rows.Find(New Object() {JimushoID, ZeiritsuTekiyoKikanFrom, ZeiritsuTekiyoKikanTo, ZeiritsuKbn}), M_ZaiZeiritsuRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base clone copies the columns but not the cached fields, so they are rebound.
            Dim cln As M_ZaiZeiritsuDataTable = CType(MyBase.Clone(), M_ZaiZeiritsuDataTable)
            cln.InitVars()
            ' The returned table has the same columns, key and settings but no rows.
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets the base Clone and Copy create this typed table instead of a plain DataTable.
            Return New M_ZaiZeiritsuDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Friend Sub InitVars()
            ' Lookup is by column name. A column missing from the schema leaves its field Nothing,
            ' and the row accessors that go through it then throw NullReferenceException.
            Me.columnJimushoID = Me.Columns("JimushoID")
            Me.columnZeiritsuTekiyoKikanFrom = Me.Columns("ZeiritsuTekiyoKikanFrom")
            Me.columnZeiritsuTekiyoKikanTo = Me.Columns("ZeiritsuTekiyoKikanTo")
            Me.columnZeiritsuKbn = Me.Columns("ZeiritsuKbn")
            Me.columnZeiritsu = Me.Columns("Zeiritsu")
            Me.columnZeiritsuName = Me.Columns("ZeiritsuName")
            Me.columnIsReducedTax = Me.Columns("IsReducedTax")
            Me.columnNationalTexRate = Me.Columns("NationalTexRate")
            Me.columnZeiritsuInputNo = Me.Columns("ZeiritsuInputNo")
            Me.columnDisplayKbn = Me.Columns("DisplayKbn")
            Me.columnSelectDisplayKbn = Me.Columns("SelectDisplayKbn")
            Me.columnRowVersion = Me.Columns("RowVersion")
            Me.columnLastUpdateUserID = Me.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = Me.Columns("LastUpdateTime")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Private Sub InitClass()
            ' Column order here fixes the positions used by ItemArray and by AddM_ZaiZeiritsuRow.
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnJimushoID)
            Me.columnZeiritsuTekiyoKikanFrom = New Global.System.Data.DataColumn("ZeiritsuTekiyoKikanFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnZeiritsuTekiyoKikanFrom)
            Me.columnZeiritsuTekiyoKikanTo = New Global.System.Data.DataColumn("ZeiritsuTekiyoKikanTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnZeiritsuTekiyoKikanTo)
            Me.columnZeiritsuKbn = New Global.System.Data.DataColumn("ZeiritsuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnZeiritsuKbn)
            Me.columnZeiritsu = New Global.System.Data.DataColumn("Zeiritsu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnZeiritsu)
            Me.columnZeiritsuName = New Global.System.Data.DataColumn("ZeiritsuName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnZeiritsuName)
            Me.columnIsReducedTax = New Global.System.Data.DataColumn("IsReducedTax", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnIsReducedTax)
            Me.columnNationalTexRate = New Global.System.Data.DataColumn("NationalTexRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNationalTexRate)
            Me.columnZeiritsuInputNo = New Global.System.Data.DataColumn("ZeiritsuInputNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnZeiritsuInputNo)
            Me.columnDisplayKbn = New Global.System.Data.DataColumn("DisplayKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDisplayKbn)
            Me.columnSelectDisplayKbn = New Global.System.Data.DataColumn("SelectDisplayKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSelectDisplayKbn)
            ' RowVersion is typed as the array type Byte(), so only a Byte() or DBNull can be
            ' stored in it.
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLastUpdateUserID)
            ' No column here is given a default value, so every column of a new row starts as
            ' DBNull, and the four key columns must be set before the row is added.
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            ' The column list ends here at fourteen, matching the fourteen parameters of
            ' AddM_ZaiZeiritsuRow in the same order.
            Me.Columns.Add(Me.columnLastUpdateTime)
            ' The final True makes this the primary key. Rows may share an office and period when
            ' the tax class differs. Periods that overlap without sharing both dates are not
            ' rejected by this constraint.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnZeiritsuTekiyoKikanFrom, Me.columnZeiritsuTekiyoKikanTo, Me.columnZeiritsuKbn}, True))
            ' The key columns must hold values; only the remaining ten columns may be DBNull.
            Me.columnJimushoID.AllowDBNull = False
            Me.columnZeiritsuTekiyoKikanFrom.AllowDBNull = False
            Me.columnZeiritsuTekiyoKikanTo.AllowDBNull = False
            Me.columnZeiritsuKbn.AllowDBNull = False
            ' Matches the set's setting, so key comparison stays case-sensitive even when the
            ' table is used on its own.
            Me.CaseSensitive = True
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Function NewM_ZaiZeiritsuRow() As M_ZaiZeiritsuRow
            ' The new row is detached. It takes part in no constraint and raises no table event
            ' until AddM_ZaiZeiritsuRow adds it.
            Return CType(Me.NewRow(), M_ZaiZeiritsuRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row this table creates is an M_ZaiZeiritsuRow, which the casts in the events
            ' and the row constructor rely on.
            Return New M_ZaiZeiritsuRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Function GetRowType() As Global.System.Type
            ' DataTable uses this type to build typed row arrays, so the arrays returned by Select
            ' can be cast to M_ZaiZeiritsuRow().
            Return GetType(M_ZaiZeiritsuRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' Typed handlers run after the base has notified untyped RowChanged handlers. No event
            ' object is built when nobody has subscribed.
            If (Not (Me.M_ZaiZeiritsuRowChangedEvent) Is Nothing) Then
                ' A new event object is built for each raise, with the row cast to
                ' M_ZaiZeiritsuRow and e.Action passed through unchanged.
                RaiseEvent M_ZaiZeiritsuRowChanged(Me, New M_ZaiZeiritsuRowChangeEvent(CType(e.Row, M_ZaiZeiritsuRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' Follows the same pattern as OnRowChanged. A typed handler that throws here stops the
            ' add or edit, just as an untyped RowChanging handler would.
            If (Not (Me.M_ZaiZeiritsuRowChangingEvent) Is Nothing) Then
                RaiseEvent M_ZaiZeiritsuRowChanging(Me, New M_ZaiZeiritsuRowChangeEvent(CType(e.Row, M_ZaiZeiritsuRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' Raised only after the base has notified untyped RowDeleted handlers, the same order
            ' as in the other three overrides.
            If (Not (Me.M_ZaiZeiritsuRowDeletedEvent) Is Nothing) Then
                RaiseEvent M_ZaiZeiritsuRowDeleted(Me, New M_ZaiZeiritsuRowChangeEvent(CType(e.Row, M_ZaiZeiritsuRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' Typed Deleting handlers still see the row's current values, so this is the last
            ' point at which the typed getters can read them.
            If (Not (Me.M_ZaiZeiritsuRowDeletingEvent) Is Nothing) Then
                RaiseEvent M_ZaiZeiritsuRowDeleting(Me, New M_ZaiZeiritsuRowChangeEvent(CType(e.Row, M_ZaiZeiritsuRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub RemoveM_ZaiZeiritsuRow(ByVal row As M_ZaiZeiritsuRow)
            ' Unlike Delete, Remove leaves no Deleted row behind, so a later database update has
            ' nothing to delete for it.
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Builds the schema type used when the table is serialized on its own: any number of XML
        ''' Schema elements followed by one diffgram element, plus fixed namespace and tableTypeName
        ''' attributes. It also makes sure the set's schema is in xs, adding it only when no
        ''' byte-identical schema is registered under the same target namespace.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new ZaiZeiritsuData is created only to read its Namespace and its serializable
            ' schema.
            Dim ds As ZaiZeiritsuData = New ZaiZeiritsuData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 together with MaxOccurs Decimal.MaxValue allows any number of schema
            ' elements, including none.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates matching content when a schema for it is known and skips it
            ' otherwise.
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            ' The two wildcards are added in order, so the schema elements must come before the
            ' diffgram element.
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one diffgram element.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' A fixed value pins this attribute to the set's namespace, and the next attribute to
            ' the table type name.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' The type name is a literal string, so it does not change if the class is renamed.
            attribute2.FixedValue = "M_ZaiZeiritsuDataTable"
            type.Attributes.Add(attribute2)
            ' The sequence becomes the content model of the returned complex type.
            type.Particle = sequence
            ' The TargetNamespace of dsSchema decides which of the schemas in xs are compared.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable()
            ' The byte comparison runs only when xs already holds schemas for this target
            ' namespace; otherwise the set's schema is added below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The set's schema is written once to s1. Each registered candidate is written
                    ' to s2 and compared against it.
                    dsSchema.Write(s1)
                    ' xs.Schemas(namespace) returns every schema registered for that namespace, so
                    ' more than one candidate may be tried.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator()
                    Do While schemas.MoveNext()
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 keeps bytes of an earlier, longer candidate from affecting
                        ' this comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of unequal length cannot match, so the byte loop runs only for
                        ' candidates of the same length.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            ' Advances both streams together and stops at the first differing byte
                            ' or at the end of s1. Example: two 500-byte schemas that differ at
                            ' index 120 stop with s1.Position at 121, so the test below fails.
                            Do While ((s1.Position <> s1.Length) AndAlso (s1.ReadByte() = s2.ReadByte()))
                            Loop
                            ' Position equal to Length means every byte matched, so the schema is
                            ' already registered and type is returned without adding it again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                    Loop
                Finally
                    ' Runs on the early Return as well, so both streams are closed whichever way
                    ' the loop ends.
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' Reached when the namespace is new or no registered schema matched.
            xs.Add(dsSchema)
            ' xs.Add puts the set's schema into the caller's schema set. The returned type is the
            ' same on both paths.
            Return type
        End Function

    End Class

End Class
