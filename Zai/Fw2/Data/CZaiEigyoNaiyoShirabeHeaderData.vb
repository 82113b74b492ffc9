' Holds one typed table of header rows keyed by KomonsakiID and KomonsakiName, built on ADO.NET's
' DataSet, DataTable and DataRow so that callers use typed properties instead of column names and
' casts. The outer data set owns the table and reaches it through a field that InitVars looks up
' again by name after cloning, deserializing, XML reading or table removal. The table does the
' same for its six column fields through its own InitVars. The table overrides NewRowFromBuilder
' and GetRowType so that the rows it creates are of the typed row class, which its indexer and
' event overrides rely on when they cast. Each row keeps a reference to its table to find column
' names, and offers raw Object accessors next to string and integer accessors that pass values
' through NullReplace.
Imports Jalnorex.Ixvorio.Framework.Library

''' <summary>
''' Typed data set with a single table named C_ZaiEigyoNaiyoShirabeHeader; the nested classes below
''' define that table, its row, the row-event arguments and their handler delegate.
''' </summary>
<Serializable(), _
 System.ComponentModel.ToolboxItem(True), _
 System.ComponentModel.DesignerCategory("code"), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class CZaiEigyoNaiyoShirabeHeaderData
    Inherits DataSet

    '-------------------------------------------------------------------------
    Public Const TypeDataSetId As String = "CZaiEigyoNaiyoShirabeHeaderData"
    '-------------------------------------------------------------------------

    '-------------------------------------------------------------------------
    Private tableC_ZaiEigyoNaiyoShirabeHeader As C_ZaiEigyoNaiyoShirabeHeaderDataTable
    '-------------------------------------------------------------------------

    '-------------------------------------------------------------------------
    Public Sub New()
        ' The base constructor creates empty Tables and Relations collections, so InitClass can
        ' add the typed table to them afterwards.
        MyBase.New()

        ' Sets the data set defaults and creates the typed table with its columns and key
        ' constraint, leaving the field pointing at that table.
        Call Me.InitClass()

        ' The handler is hooked only after InitClass, so adding the initial table does not call
        ' SchemaChanged.
        Dim schemaChangedDelegate As New System.ComponentModel.CollectionChangeEventHandler(AddressOf Me.SchemaChanged)

        AddHandler Tables.CollectionChanged, schemaChangedDelegate

        ' SchemaChanged reacts only to removals, so removing a table or relation later makes
        ' InitVars look up the table field again.
        AddHandler Relations.CollectionChanged, schemaChangedDelegate
    End Sub
    '-------------------------------------------------------------------------
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' Deserialization constructor: rebuilds the schema from the "XmlSchema" entry if one was
        ' stored, otherwise builds the default schema, and then loads the serialized data in both
        ' cases.
        MyBase.New()

        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

        ' A missing schema entry means the default shape from InitClass is used instead of a
        ' stored one.
        If (Not (strSchema Is Nothing)) Then
            ' The schema is read into a plain DataSet first so that the typed table can be created
            ' from its table of the same name.
            Dim ds As DataSet = New DataSet()

            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

            ' If the stored schema has no table of this name, none is added, and InitVars below
            ' leaves the table field as Nothing.
            If (Not (ds.Tables("C_ZaiEigyoNaiyoShirabeHeader")) Is Nothing) Then
                ' The copying constructor takes only table-level settings, not columns; the Merge
                ' below adds the columns to this typed table because MissingSchemaAction.Add
                ' creates whatever is missing.
                Me.Tables.Add(New C_ZaiEigyoNaiyoShirabeHeaderDataTable(ds.Tables("C_ZaiEigyoNaiyoShirabeHeader")))
            End If

            ' Copies the data set settings from the stored schema, so they can differ from the
            ' defaults InitClass would set, such as the en-US locale.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge matches tables by name, so the typed table added above receives the columns,
            ' constraints and any rows of the temporary data set.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)

            ' Columns now exist only because of the Merge, so the column fields have to be looked
            ' up by name here.
            Me.InitVars()
        Else
            Me.InitClass()
        End If

        ' Loads the serialized rows into whichever schema was set up above; it must come after the
        ' tables exist.
        Me.GetSerializationData(info, context)

        Dim schemaChangedDelegate As New System.ComponentModel.CollectionChangeEventHandler(AddressOf Me.SchemaChanged)

        ' As in the default constructor, the handler is attached last so that building the schema
        ' does not trigger it.
        AddHandler Tables.CollectionChanged, schemaChangedDelegate

        AddHandler Relations.CollectionChanged, schemaChangedDelegate
    End Sub
    '-------------------------------------------------------------------------

    <System.ComponentModel.Browsable(False), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property C_ZaiEigyoNaiyoShirabeHeader() As C_ZaiEigyoNaiyoShirabeHeaderDataTable
        Get
            ' Can return Nothing when a deserialized or read schema lacked this table, or after
            ' the table was removed.
            Return Me.tableC_ZaiEigyoNaiyoShirabeHeader
        End Get
    End Property

    '-------------------------------------------------------------------------
    Public Overrides Function Clone() As DataSet
        ' The base Clone creates an instance of this class and copies the schema into it.
        Dim cln As CZaiEigyoNaiyoShirabeHeaderData = CType(MyBase.Clone, CZaiEigyoNaiyoShirabeHeaderData)

        ' The copy's table field is looked up again among the copy's own tables, so it does not
        ' point at this data set's table.
        cln.InitVars()

        Return cln
    End Function
    '-------------------------------------------------------------------------
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False keeps the designer from persisting the Tables collection; the shape
        ' comes from InitClass instead.
        Return False
    End Function
    '-------------------------------------------------------------------------
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Same as for tables: relations are not persisted by the designer.
        Return False
    End Function
    '-------------------------------------------------------------------------
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
        ' Called when the data set is read as XML; Reset clears existing tables and data before
        ' the content is rebuilt from the reader.
        Me.Reset()

        Dim ds As DataSet = New DataSet()

        ' ReadXml on a plain DataSet takes both schema and data from the reader, inferring a
        ' schema if none is inline.
        ds.ReadXml(reader)

        ' Same rebuilding steps as the deserialization constructor: create the typed table if the
        ' input has one, copy settings, then merge.
        If (Not (ds.Tables("C_ZaiEigyoNaiyoShirabeHeader")) Is Nothing) Then
            Me.Tables.Add(New C_ZaiEigyoNaiyoShirabeHeaderDataTable(ds.Tables("C_ZaiEigyoNaiyoShirabeHeader")))
        End If

        Me.DataSetName = ds.DataSetName
        Me.Prefix = ds.Prefix
        Me.Namespace = ds.Namespace
        Me.Locale = ds.Locale
        Me.CaseSensitive = ds.CaseSensitive
        Me.EnforceConstraints = ds.EnforceConstraints
        ' The Merge brings in the columns and rows read from the XML, adding any that the typed
        ' table lacks.
        Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)

        ' Rebinds the table and column fields to the objects that now exist after Reset and Merge.
        Me.InitVars()
    End Sub
    '-------------------------------------------------------------------------
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        ' Writes the current schema to memory and parses it back as an XmlSchema object.
        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()

        Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))

        ' Rewinding is needed because writing left the position at the end, where the reader would
        ' find no content.
        stream.Position = 0

        Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
    End Function
    '-------------------------------------------------------------------------
    Friend Sub InitVars()
        ' The lookup is by name; if no such table exists the cast of Nothing gives Nothing, so the
        ' field can be Nothing afterwards.
        tableC_ZaiEigyoNaiyoShirabeHeader = CType(Tables("C_ZaiEigyoNaiyoShirabeHeader"), C_ZaiEigyoNaiyoShirabeHeaderDataTable)

        ' Guards the column lookup, which would otherwise fail when the table is absent.
        If (Not (tableC_ZaiEigyoNaiyoShirabeHeader) Is Nothing) Then
            tableC_ZaiEigyoNaiyoShirabeHeader.InitVars()
        End If
    End Sub
    '-------------------------------------------------------------------------
    Private Sub InitClass()
        ' Defaults for a newly built data set; the deserialization and XML-reading paths may
        ' overwrite them with stored values.
        DataSetName = TypeDataSetId
        Prefix = ""
        Locale = New System.Globalization.CultureInfo("en-US")
        ' With CaseSensitive False, string comparisons in the table, including the key lookups,
        ' ignore case unless the table sets its own value, so "a01" and "A01" are treated as
        ' equal.
        CaseSensitive = False
        EnforceConstraints = True

        ' The parameterless table constructor builds all six columns and the primary key, so the
        ' table is ready to use once it is added.
        tableC_ZaiEigyoNaiyoShirabeHeader = New C_ZaiEigyoNaiyoShirabeHeaderDataTable()

        Tables.Add(tableC_ZaiEigyoNaiyoShirabeHeader)
    End Sub
    '-------------------------------------------------------------------------
    Private Function ShouldSerializeC_ZaiEigyoNaiyoShirabeHeader() As Boolean
        ' Keeps the designer from persisting the table property as well.
        Return False
    End Function
    '-------------------------------------------------------------------------
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals matter: after a table is removed, InitVars sets the field to Nothing, so
        ' it no longer points at a table outside this data set.
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub
    '-------------------------------------------------------------------------
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class C_ZaiEigyoNaiyoShirabeHeaderDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        '---------------------------------------------------------------------
        Private columnKomonsakiID As DataColumn
        ''' <summary>
        ''' The column fields are set either by InitClass when the table is built or by InitVars
        ''' when the columns came from a merge or a clone.
        ''' </summary>
        Private columnKomonsakiName As DataColumn
        Private columnTeishutsuGengo As DataColumn
        Private columnTeishutsuNen As DataColumn
        Private columnTeishutsuTsuki As DataColumn
        Private columnTeishutsuTsukisu As DataColumn
        '---------------------------------------------------------------------
        Friend Sub New()
            ' The table name must match the name the data set uses when it looks up the table in
            ' InitVars and when it merges.
            MyBase.New("C_ZaiEigyoNaiyoShirabeHeader")

            Me.InitClass()
        End Sub
        '---------------------------------------------------------------------
        Friend Sub New(ByVal table As DataTable)
            ' Used only when rebuilding from a schema; it takes the table's name and settings but
            ' no columns, which the caller's Merge adds.
            MyBase.New(table.TableName)

            ' table.DataSet must not be Nothing here; a setting is copied only when the source
            ' table overrides its data set's value, otherwise the value is inherited from the data
            ' set this table joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If

            ' Locales are compared by their names, for example "ja-JP" against "en-US", and are
            ' copied only when they differ.
            If (table.Locale.ToString() <> table.DataSet.Locale.ToString()) Then
                Me.Locale = table.Locale
            End If

            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If

            ' Prefix, capacity and display expression are copied in every case, with no
            ' comparison.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        '---------------------------------------------------------------------
        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts all rows in the collection, including rows marked deleted but not yet
                ' accepted.
                Return Me.Rows.Count
            End Get
        End Property
        '---------------------------------------------------------------------
        Friend ReadOnly Property KomonsakiIDColumn() As DataColumn
            Get
                Return Me.columnKomonsakiID
            End Get
        End Property
        '---------------------------------------------------------------------
        Friend ReadOnly Property KomonsakiNameColumn() As DataColumn
            Get
                Return Me.columnKomonsakiName
            End Get
        End Property
        '---------------------------------------------------------------------
        Friend ReadOnly Property TeishutsuGengoColumn() As DataColumn
            Get
                Return Me.columnTeishutsuGengo
            End Get
        End Property
        '---------------------------------------------------------------------
        Friend ReadOnly Property TeishutsuNenColumn() As DataColumn
            Get
                Return Me.columnTeishutsuNen
            End Get
        End Property
        '---------------------------------------------------------------------
        Friend ReadOnly Property TeishutsuTsukiColumn() As DataColumn
            Get
                Return Me.columnTeishutsuTsuki
            End Get
        End Property
        '---------------------------------------------------------------------
        Friend ReadOnly Property TeishutsuTsukisuColumn() As DataColumn
            Get
                Return Me.columnTeishutsuTsukisu
            End Get
        End Property
        '---------------------------------------------------------------------
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiEigyoNaiyoShirabeHeaderRow
            Get
                ' The cast holds because rows are created through NewRowFromBuilder; an index out
                ' of range throws from Rows.
                Return CType(Me.Rows(index), C_ZaiEigyoNaiyoShirabeHeaderRow)
            End Get
        End Property
        '---------------------------------------------------------------------
        Public Event C_ZaiEigyoNaiyoShirabeHeaderRowChanged As C_ZaiEigyoNaiyoShirabeHeaderRowChangeEventHandler
        '---------------------------------------------------------------------
        Public Event C_ZaiEigyoNaiyoShirabeHeaderRowChanging As C_ZaiEigyoNaiyoShirabeHeaderRowChangeEventHandler
        '---------------------------------------------------------------------
        Public Event C_ZaiEigyoNaiyoShirabeHeaderRowDeleted As C_ZaiEigyoNaiyoShirabeHeaderRowChangeEventHandler
        '---------------------------------------------------------------------
        Public Event C_ZaiEigyoNaiyoShirabeHeaderRowDeleting As C_ZaiEigyoNaiyoShirabeHeaderRowChangeEventHandler
        '---------------------------------------------------------------------
        Public Overloads Sub AddC_ZaiEigyoNaiyoShirabeHeaderRow(ByVal row As C_ZaiEigyoNaiyoShirabeHeaderRow)
            ' Adds a row already made by NewC_ZaiEigyoNaiyoShirabeHeaderRow; a Nothing key value
            ' or a duplicate key raises an exception here.
            Me.Rows.Add(row)
        End Sub
        '---------------------------------------------------------------------
        Public Overloads Function AddC_ZaiEigyoNaiyoShirabeHeaderRow(ByVal KomonsakiID As String, ByVal KomonsakiName As String, ByVal TeishutsuGengo As String, ByVal TeishutsuNen As Integer, ByVal TeishutsuTsuki As Integer, ByVal TeishutsuTsukisu As String) As C_ZaiEigyoNaiyoShirabeHeaderRow
            ' NewRow calls NewRowFromBuilder, so the row is already of the typed class and needs
            ' no conversion.
            Dim rowC_ZaiEigyoNaiyoShirabeHeaderRow As C_ZaiEigyoNaiyoShirabeHeaderRow = CType(Me.NewRow, C_ZaiEigyoNaiyoShirabeHeaderRow)

            ' The order of the values must match the column order in InitClass: ID, name, Gengo,
            ' Nen, Tsuki, Tsukisu.
            rowC_ZaiEigyoNaiyoShirabeHeaderRow.ItemArray = New Object() {KomonsakiID, KomonsakiName, TeishutsuGengo, TeishutsuNen, TeishutsuTsuki, TeishutsuTsukisu}

            ' A duplicate pair of KomonsakiID and KomonsakiName, such as ("A01", "X") added twice,
            ' raises a ConstraintException, and a Nothing ID or name raises a
            ' NoNullAllowedException.
            Me.Rows.Add(rowC_ZaiEigyoNaiyoShirabeHeaderRow)

            Return rowC_ZaiEigyoNaiyoShirabeHeaderRow
        End Function
        '---------------------------------------------------------------------
        Public Function FindByKomonsakiIDKomonsakiName(ByVal KomonsakiID As String, ByVal KomonsakiName As String) As C_ZaiEigyoNaiyoShirabeHeaderRow
            ' Rows.Find searches by the primary key set in InitClass, so the values must be given
            ' in the order ID then name; it returns Nothing when no row matches.
            Return CType(Me.Rows.Find(New Object() {KomonsakiID, KomonsakiName}), C_ZaiEigyoNaiyoShirabeHeaderRow)
        End Function
        '---------------------------------------------------------------------
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Lets For Each run over the table directly; each item is a typed row, returned as
            ' Object.
            Return Me.Rows.GetEnumerator
        End Function
        '---------------------------------------------------------------------
        Public Overrides Function Clone() As DataTable
            ' The base Clone builds the copy through CreateInstance and copies the schema into it.
            Dim cln As C_ZaiEigyoNaiyoShirabeHeaderDataTable = CType(MyBase.Clone, C_ZaiEigyoNaiyoShirabeHeaderDataTable)

            ' Points the column fields at the copy's own columns, found by name, rather than at
            ' this table's columns.
            cln.InitVars()

            Return cln
        End Function
        '---------------------------------------------------------------------
        Protected Overrides Function CreateInstance() As DataTable
            ' The base class calls this when it needs a new empty table of this type, for example
            ' during Clone.
            Return New C_ZaiEigyoNaiyoShirabeHeaderDataTable()
        End Function
        '---------------------------------------------------------------------
        Friend Sub InitVars()
            ' Looks up each column by name; a name missing from the current schema leaves that
            ' field as Nothing, and the typed row accessors for it would then fail.
            columnKomonsakiID = Me.Columns("KomonsakiID")
            columnKomonsakiName = Me.Columns("KomonsakiName")
            columnTeishutsuGengo = Me.Columns("TeishutsuGengo")
            columnTeishutsuNen = Me.Columns("TeishutsuNen")
            columnTeishutsuTsuki = Me.Columns("TeishutsuTsuki")
            columnTeishutsuTsukisu = Me.Columns("TeishutsuTsukisu")
        End Sub
        '---------------------------------------------------------------------
        Private Sub InitClass()
            ' Both key columns are strings; TeishutsuNen and TeishutsuTsuki are Int32 and the rest
            ' are strings.
            columnKomonsakiID = New DataColumn("KomonsakiID", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(columnKomonsakiID)

            columnKomonsakiName = New DataColumn("KomonsakiName", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(columnKomonsakiName)

            columnTeishutsuGengo = New DataColumn("TeishutsuGengo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(columnTeishutsuGengo)

            columnTeishutsuNen = New DataColumn("TeishutsuNen", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(columnTeishutsuNen)

            columnTeishutsuTsuki = New DataColumn("TeishutsuTsuki", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(columnTeishutsuTsuki)

            columnTeishutsuTsukisu = New DataColumn("TeishutsuTsukisu", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(columnTeishutsuTsukisu)

            ' The final True makes this unique constraint the table's primary key, which Rows.Find
            ' in FindByKomonsakiIDKomonsakiName depends on.
            Me.Constraints.Add(New UniqueConstraint("CZaiEigyoNaiyoShirabeHeaderDataKey1", New DataColumn() {columnKomonsakiID, columnKomonsakiName}, True))

            ' Primary key columns cannot hold DBNull, so both key columns must be set before a row
            ' is added; for this reason the row class has no null setters for them.
            columnKomonsakiID.AllowDBNull = False

            columnKomonsakiName.AllowDBNull = False
        End Sub

        '---------------------------------------------------------------------
        Public Function NewC_ZaiEigyoNaiyoShirabeHeaderRow() As C_ZaiEigyoNaiyoShirabeHeaderRow
            ' Creates a detached typed row; it joins the table only when it is passed to
            ' AddC_ZaiEigyoNaiyoShirabeHeaderRow.
            Return CType(Me.NewRow, C_ZaiEigyoNaiyoShirabeHeaderRow)
        End Function
        '---------------------------------------------------------------------
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Every row that NewRow, merges and loads create in this table passes through here, so
            ' the typed casts elsewhere hold.
            Return New C_ZaiEigyoNaiyoShirabeHeaderRow(builder)
        End Function
        '---------------------------------------------------------------------
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base class which row type this table holds.
            Return GetType(C_ZaiEigyoNaiyoShirabeHeaderRow)
        End Function
        '---------------------------------------------------------------------
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base call raises the untyped RowChanged event first; the typed event follows
            ' only when it has subscribers, so no event arguments are built when nobody listens.
            MyBase.OnRowChanged(e)
            If (Not (Me.C_ZaiEigyoNaiyoShirabeHeaderRowChangedEvent) Is Nothing) Then
                RaiseEvent C_ZaiEigyoNaiyoShirabeHeaderRowChanged(Me, New C_ZaiEigyoNaiyoShirabeHeaderRowChangeEvent(CType(e.Row, C_ZaiEigyoNaiyoShirabeHeaderRow), e.Action))
            End If
        End Sub
        '---------------------------------------------------------------------
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Raised before a change is committed; the base call runs first, as in the other event
            ' overrides.
            MyBase.OnRowChanging(e)
            If (Not (Me.C_ZaiEigyoNaiyoShirabeHeaderRowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiEigyoNaiyoShirabeHeaderRowChanging(Me, New C_ZaiEigyoNaiyoShirabeHeaderRowChangeEvent(CType(e.Row, C_ZaiEigyoNaiyoShirabeHeaderRow), e.Action))
            End If
        End Sub
        '---------------------------------------------------------------------
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Raised after deletion; the row passed on is marked deleted, so reading its current
            ' values throws.
            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ZaiEigyoNaiyoShirabeHeaderRowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiEigyoNaiyoShirabeHeaderRowDeleted(Me, New C_ZaiEigyoNaiyoShirabeHeaderRowChangeEvent(CType(e.Row, C_ZaiEigyoNaiyoShirabeHeaderRow), e.Action))
            End If
        End Sub
        '---------------------------------------------------------------------
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Raised before deletion, while the row's values can still be read.
            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ZaiEigyoNaiyoShirabeHeaderRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiEigyoNaiyoShirabeHeaderRowDeleting(Me, New C_ZaiEigyoNaiyoShirabeHeaderRowChangeEvent(CType(e.Row, C_ZaiEigyoNaiyoShirabeHeaderRow), e.Action))
            End If
        End Sub
        '---------------------------------------------------------------------
        Public Sub RemoveC_ZaiEigyoNaiyoShirabeHeaderRow(ByVal row As C_ZaiEigyoNaiyoShirabeHeaderRow)
            ' Rows.Remove deletes the row and removes it from the collection at once, unlike
            ' DataRow.Delete, which only marks it for later removal.
            Me.Rows.Remove(row)
        End Sub
        '---------------------------------------------------------------------
    End Class
    '-------------------------------------------------------------------------
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class C_ZaiEigyoNaiyoShirabeHeaderRow
        Inherits DataRow
        ''' <summary>
        ''' Cached table reference, used by every accessor to get column names.
        ''' </summary>
        Private tableC_ZaiEigyoNaiyoShirabeHeader As C_ZaiEigyoNaiyoShirabeHeaderDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)

            ' The builder has already attached the row to its table, so the cast gives the typed
            ' table the accessors use.
            Me.tableC_ZaiEigyoNaiyoShirabeHeader = CType(Me.Table, C_ZaiEigyoNaiyoShirabeHeaderDataTable)
        End Sub

        ''' <summary>
        ''' The N accessors read and write raw values, including DBNull, with no conversion.
        ''' </summary>
        Public Property NKomonsakiID() As Object
            Get
                Return CType(Me(Me.tableC_ZaiEigyoNaiyoShirabeHeader.KomonsakiIDColumn.ColumnName), Object)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiEigyoNaiyoShirabeHeader.KomonsakiIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property KomonsakiID() As String
            Get
                ' The value is passed through NullReplace.NStr instead of being cast directly, so
                ' the result depends on how that helper handles DBNull.
                Return NullReplace.NStr(CType(Me(Me.tableC_ZaiEigyoNaiyoShirabeHeader.KomonsakiIDColumn.ColumnName), Object))
            End Get
            Set(ByVal value As String)
                ' Writes the string as given; this column does not allow DBNull, so committing a
                ' row without an ID fails.
                Me(Me.tableC_ZaiEigyoNaiyoShirabeHeader.KomonsakiIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKomonsakiName() As Object
            Get
                Return CType(Me(Me.tableC_ZaiEigyoNaiyoShirabeHeader.KomonsakiNameColumn.ColumnName), Object)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiEigyoNaiyoShirabeHeader.KomonsakiNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property KomonsakiName() As String
            Get
                ' Read in the same way as KomonsakiID, through NullReplace.NStr.
                Return NullReplace.NStr(CType(Me(Me.tableC_ZaiEigyoNaiyoShirabeHeader.KomonsakiNameColumn.ColumnName), Object))
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiEigyoNaiyoShirabeHeader.KomonsakiNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property NTeishutsuGengo() As Object
            Get
                Return CType(Me(Me.tableC_ZaiEigyoNaiyoShirabeHeader.TeishutsuGengoColumn.ColumnName), Object)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiEigyoNaiyoShirabeHeader.TeishutsuGengoColumn.ColumnName) = value
            End Set
        End Property

        Public Property TeishutsuGengo() As String
            Get
                ' An InvalidCastException from the conversion is rethrown as a
                ' StrongTypingException whose message says the value is DBNull and cannot be read,
                ' with the original exception kept as the inner one.
                Try
                    Return NullReplace.NStr(CType(Me(Me.tableC_ZaiEigyoNaiyoShirabeHeader.TeishutsuGengoColumn.ColumnName), Object))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiEigyoNaiyoShirabeHeader.TeishutsuGengoColumn.ColumnName) = value
            End Set
        End Property

        Public Property NTeishutsuNen() As Object
            Get
                Return CType(Me(Me.tableC_ZaiEigyoNaiyoShirabeHeader.TeishutsuNenColumn.ColumnName), Object)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiEigyoNaiyoShirabeHeader.TeishutsuNenColumn.ColumnName) = value
            End Set
        End Property

        Public Property TeishutsuNen() As Integer
            Get
                Try
                    ' Converts through NullReplace.NInt instead of a direct cast, with the same
                    ' wrapping of cast failures as TeishutsuGengo.
                    Return NullReplace.NInt(CType(Me(Me.tableC_ZaiEigyoNaiyoShirabeHeader.TeishutsuNenColumn.ColumnName), Object))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                ' The Integer is boxed into the Int32 column; to store DBNull, use
                ' SetTeishutsuNenNull or NTeishutsuNen.
                Me(Me.tableC_ZaiEigyoNaiyoShirabeHeader.TeishutsuNenColumn.ColumnName) = value
            End Set
        End Property

        Public Property NTeishutsuTsuki() As Object
            Get
                Return CType(Me(Me.tableC_ZaiEigyoNaiyoShirabeHeader.TeishutsuTsukiColumn.ColumnName), Object)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiEigyoNaiyoShirabeHeader.TeishutsuTsukiColumn.ColumnName) = value
            End Set
        End Property

        Public Property TeishutsuTsuki() As Integer
            Get
                Try
                    ' Same conversion and exception wrapping as TeishutsuNen, using the month
                    ' column.
                    Return NullReplace.NInt(CType(Me(Me.tableC_ZaiEigyoNaiyoShirabeHeader.TeishutsuTsukiColumn.ColumnName), Object))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableC_ZaiEigyoNaiyoShirabeHeader.TeishutsuTsukiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NTeishutsuTsukisu() As Object
            Get
                Return CType(Me(Me.tableC_ZaiEigyoNaiyoShirabeHeader.TeishutsuTsukisuColumn.ColumnName), Object)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiEigyoNaiyoShirabeHeader.TeishutsuTsukisuColumn.ColumnName) = value
            End Set
        End Property

        Public Property TeishutsuTsukisu() As String
            Get
                Try
                    ' Stored as a string column, unlike the Int32 year and month columns, and read
                    ' through NStr with the same exception wrapping.
                    Return NullReplace.NStr(CType(Me(Me.tableC_ZaiEigyoNaiyoShirabeHeader.TeishutsuTsukisuColumn.ColumnName), Object))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiEigyoNaiyoShirabeHeader.TeishutsuTsukisuColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsTeishutsuGengoNull() As Boolean
            ' Checks for DBNull directly, without NullReplace, so it tells a missing value apart
            ' from whatever value NStr returns for DBNull.
            Return Me.IsNull(Me.tableC_ZaiEigyoNaiyoShirabeHeader.TeishutsuGengoColumn.ColumnName)
        End Function

        Public Sub SetTeishutsuGengoNull()
            ' Stores DBNull explicitly; only the four columns that allow DBNull have such setters.
            Me(Me.tableC_ZaiEigyoNaiyoShirabeHeader.TeishutsuGengoColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsTeishutsuNenNull() As Boolean
            ' Lets callers tell a stored DBNull apart from the value NInt returns for it.
            Return Me.IsNull(Me.tableC_ZaiEigyoNaiyoShirabeHeader.TeishutsuNenColumn.ColumnName)
        End Function

        Public Sub SetTeishutsuNenNull()
            Me(Me.tableC_ZaiEigyoNaiyoShirabeHeader.TeishutsuNenColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsTeishutsuTsukiNull() As Boolean
            ' Null check for the month column, read directly without NullReplace.
            Return Me.IsNull(Me.tableC_ZaiEigyoNaiyoShirabeHeader.TeishutsuTsukiColumn.ColumnName)
        End Function

        Public Sub SetTeishutsuTsukiNull()
            Me(Me.tableC_ZaiEigyoNaiyoShirabeHeader.TeishutsuTsukiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsTeishutsuTsukisuNull() As Boolean
            ' Null check for the Tsukisu column, read directly without NullReplace.
            Return Me.IsNull(Me.tableC_ZaiEigyoNaiyoShirabeHeader.TeishutsuTsukisuColumn.ColumnName)
        End Function

        Public Sub SetTeishutsuTsukisuNull()
            Me(Me.tableC_ZaiEigyoNaiyoShirabeHeader.TeishutsuTsukisuColumn.ColumnName) = System.Convert.DBNull
        End Sub
    End Class
    '-------------------------------------------------------------------------
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class C_ZaiEigyoNaiyoShirabeHeaderRowChangeEvent
        Inherits EventArgs

        ''' <summary>
        ''' Row and action are fixed when the object is built and can only be read afterwards.
        ''' </summary>
        Private eventRow As C_ZaiEigyoNaiyoShirabeHeaderRow

        ''' <summary>
        ''' Holds the action reported by the matching untyped event, such as Add, Change or Delete.
        ''' </summary>
        Private eventAction As DataRowAction

        ''' <summary>
        ''' Built by the table's event overrides from the untyped DataRowChangeEventArgs, after
        ''' casting the row.
        ''' </summary>
        Public Sub New(ByVal row As C_ZaiEigyoNaiyoShirabeHeaderRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As C_ZaiEigyoNaiyoShirabeHeaderRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    '-------------------------------------------------------------------------
    Public Delegate Sub C_ZaiEigyoNaiyoShirabeHeaderRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiEigyoNaiyoShirabeHeaderRowChangeEvent)
    '-------------------------------------------------------------------------
End Class
