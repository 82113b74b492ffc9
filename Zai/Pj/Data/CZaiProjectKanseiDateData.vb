' Defines a typed ADO.NET DataSet that holds one table, C_ZaiProjectKanseiDate, whose rows each
' carry an integer ID, a date and a Boolean flag. The outer DataSet builds or restores that table,
' and cached fields point at the table and its columns. Typed rows read and write cells through
' those cached column objects. After any step that replaces or removes tables (cloning, merging,
' deserializing, table removal), InitVars must run again so the cached fields match the Tables and
' Columns collections. Row change events are raised again in typed form for listeners that want
' C_ZaiProjectKanseiDateRow instead of DataRow.
Imports Jalnorex.Ixvorio.Framework.Library

<Global.System.Serializable(), _
     Global.System.ComponentModel.ToolboxItem(True), _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.Diagnostics.DebuggerStepThrough()> _
Public Class CZaiProjectKanseiDateData
    Inherits Global.System.Data.DataSet
    ''' <summary>
    ''' Used as the DataSetName in InitClass, so a freshly built instance and its XML root carry
    ''' this name.
    ''' </summary>
    Public Const TypeDataSetId As String = "CZaiProjectKanseiDateData"
    ''' <summary>
    ''' Cached reference to the single typed table. It is reset by InitVars and may be Nothing after
    ''' deserialization if the incoming schema had no table of that name.
    ''' </summary>
    Private tableC_ZaiProjectKanseiDate As C_ZaiProjectKanseiDateDataTable

    ''' <summary>
    ''' Builds the schema from scratch through InitClass, then watches the Tables and Relations
    ''' collections so that removals refresh the cached table field.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
        ' One handler is shared by both collections; SchemaChanged only looks at the action, not
        ' at which collection raised the event.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = New Global.System.ComponentModel.CollectionChangeEventHandler(AddressOf Me.SchemaChanged)
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    ''' <summary>
    ''' Serialization constructor. The schema and the data are restored in two stages: the
    ''' "XmlSchema" entry rebuilds the structure, then GetSerializationData fills in the rows.
    ''' </summary>
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New()
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        ' When the stream carries a schema, the table is rebuilt from it and not from InitClass,
        ' so the restored column layout comes from the serialized data.
        If (Not (strSchema) Is Nothing) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' The copy constructor only copies table-level settings and adds no columns. The
            ' columns arrive through the Merge below, where MissingSchemaAction.Add adds every
            ' column missing from the empty typed table.
            If (Not (ds.Tables("C_ZaiProjectKanseiDate")) Is Nothing) Then
                Me.Tables.Add(New C_ZaiProjectKanseiDateDataTable(ds.Tables("C_ZaiProjectKanseiDate")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' The False argument means rows already in this DataSet are overwritten rather than
            ' kept when merged rows match them.
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            ' Must follow Merge: only then do the table's columns exist, so the cached column
            ' fields can be bound by name.
            Me.InitVars()
        Else
            ' No schema entry was found, so the default three-column layout is built instead.
            Me.InitClass()
        End If
        ' Runs after the schema branch so that the rows read from the stream have a matching table
        ' to land in.
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = New Global.System.ComponentModel.CollectionChangeEventHandler(AddressOf Me.SchemaChanged)
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property C_ZaiProjectKanseiDate() As C_ZaiProjectKanseiDateDataTable
        Get
            Return Me.tableC_ZaiProjectKanseiDate
        End Get
    End Property

    ''' <summary>
    ''' The base clone yields a new typed instance whose cached fields are not yet bound to its own
    ''' collections; InitVars binds them before the clone is returned.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As CZaiProjectKanseiDateData = CType(MyBase.Clone(), CZaiProjectKanseiDateData)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Returning False here and in ShouldSerializeRelations keeps designer serialization from
    ''' writing the tables and relations one by one; the schema-based path in this class handles
    ''' them.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Mirrors the serialization constructor for XML input: the reader's content goes into a plain
    ''' DataSet first, then its table is copied over as a typed table.
    ''' </summary>
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' Clears every existing table first, so the typed table added below does not clash by name
        ' with the one InitClass created.
        Me.Reset()
        Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
        ds.ReadXml(reader)
        If (Not (ds.Tables("C_ZaiProjectKanseiDate")) Is Nothing) Then
            Me.Tables.Add(New C_ZaiProjectKanseiDateDataTable(ds.Tables("C_ZaiProjectKanseiDate")))
        End If
        Me.DataSetName = ds.DataSetName
        Me.Prefix = ds.Prefix
        Me.Namespace = ds.Namespace
        Me.Locale = ds.Locale
        Me.CaseSensitive = ds.CaseSensitive
        Me.EnforceConstraints = ds.EnforceConstraints
        Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
        Me.InitVars()
    End Sub

    ''' <summary>
    ''' Writes this DataSet's schema into memory and parses it back as an XmlSchema object.
    ''' </summary>
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' The writer leaves the stream at its end; rewinding to position 0 lets XmlSchema.Read see
        ' the whole document and not an empty remainder.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    ''' <summary>
    ''' Looks the table up by name. If it is absent, the field becomes Nothing and the table-level
    ''' InitVars is skipped.
    ''' </summary>
    Friend Sub InitVars()
        Me.tableC_ZaiProjectKanseiDate = CType(Me.Tables("C_ZaiProjectKanseiDate"), C_ZaiProjectKanseiDateDataTable)
        If (Not (Me.tableC_ZaiProjectKanseiDate) Is Nothing) Then
            Me.tableC_ZaiProjectKanseiDate.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Sets up the default shape: a culture of "en-US", case-insensitive comparisons, constraints
    ''' on, and one empty typed table with its three columns.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = TypeDataSetId
        Me.Prefix = ""
        Me.Locale = New Global.System.Globalization.CultureInfo("en-US")
        Me.CaseSensitive = False
        Me.EnforceConstraints = True
        Me.tableC_ZaiProjectKanseiDate = New C_ZaiProjectKanseiDateDataTable()
        Me.Tables.Add(Me.tableC_ZaiProjectKanseiDate)
    End Sub

    Private Function ShouldSerializeC_ZaiProjectKanseiDate() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Only removals trigger a rebind. If the typed table was removed, InitVars finds no table of
    ''' that name and clears the cached field, so C_ZaiProjectKanseiDate returns Nothing and not a
    ''' detached table.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Signature shared by all four typed row events on the table.
    ''' </summary>
    Public Delegate Sub C_ZaiProjectKanseiDateRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiProjectKanseiDateRowChangeEvent)

    ''' <summary>
    ''' Typed table. It exposes rows as C_ZaiProjectKanseiDateRow and keeps cached DataColumn fields
    ''' that the row accessors use to find their cells.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class C_ZaiProjectKanseiDateDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' The three column fields are set by InitClass for a new table, or by InitVars when the
        ''' columns came from elsewhere (a clone or a merge).
        ''' </summary>
        Private columnBumonNaibuID As Global.System.Data.DataColumn

        Private columnKanseiDate As Global.System.Data.DataColumn

        Private columnKanseiDateKessanKbn As Global.System.Data.DataColumn

        ''' <summary>
        ''' Default constructor used by the DataSet's InitClass and by CreateInstance; it always
        ''' adds the three columns.
        ''' </summary>
        Friend Sub New()
            MyBase.New("C_ZaiProjectKanseiDate")
            Me.InitClass()
        End Sub

        ''' <summary>
        ''' Copy constructor for a table read from a schema. It copies settings but no columns, and
        ''' it needs table.DataSet to be non-Nothing because it reads the parent's settings.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            ' Each setting is copied only when the source table overrides its DataSet's value, so
            ' the new table otherwise inherits from whatever DataSet it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by name: a table with "ja-JP" inside a DataSet with "en-US"
            ' differs, so the table's own locale is kept.
            If (table.Locale.ToString() <> table.DataSet.Locale.ToString()) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub

        ''' <summary>
        ''' Counts every entry in Rows, which includes rows marked Deleted but not yet accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Friend ReadOnly Property BumonNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBumonNaibuID
            End Get
        End Property

        Friend ReadOnly Property KanseiDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanseiDate
            End Get
        End Property

        Friend ReadOnly Property KanseiDateKessanKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanseiDateKessanKbn
            End Get
        End Property

        ''' <summary>
        ''' Indexes Rows by position and casts the row. The cast works because NewRowFromBuilder
        ''' makes every row in this table typed.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As C_ZaiProjectKanseiDateRow
            Get
                Return CType(Me.Rows(index), C_ZaiProjectKanseiDateRow)
            End Get
        End Property

        ''' <summary>
        ''' These four events fire only after the matching base handler has run, and only if
        ''' something has subscribed.
        ''' </summary>
        Public Event C_ZaiProjectKanseiDateRowChanged As C_ZaiProjectKanseiDateRowChangeEventHandler

        Public Event C_ZaiProjectKanseiDateRowChanging As C_ZaiProjectKanseiDateRowChangeEventHandler

        Public Event C_ZaiProjectKanseiDateRowDeleted As C_ZaiProjectKanseiDateRowChangeEventHandler

        Public Event C_ZaiProjectKanseiDateRowDeleting As C_ZaiProjectKanseiDateRowChangeEventHandler

        ''' <summary>
        ''' Adds a row that must already belong to this table's schema, normally one made by
        ''' NewC_ZaiProjectKanseiDateRow.
        ''' </summary>
        Public Overloads Sub AddC_ZaiProjectKanseiDateRow(ByVal row As C_ZaiProjectKanseiDateRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates, fills and attaches a row in one call, then returns it for further use.
        ''' </summary>
        Public Overloads Function AddC_ZaiProjectKanseiDateRow(ByVal BumonNaibuID As Integer, ByVal KanseiDate As Date, ByVal KanseiDateKessanKbn As Boolean) As C_ZaiProjectKanseiDateRow
            Dim rowC_ZaiProjectKanseiDateRow As C_ZaiProjectKanseiDateRow = CType(Me.NewRow(), C_ZaiProjectKanseiDateRow)
            ' The array order must match the column order set up in InitClass. For example, (12,
            ' d, True) puts 12 in BumonNaibuID, d in KanseiDate and True in KanseiDateKessanKbn.
            rowC_ZaiProjectKanseiDateRow.ItemArray = New Object() {BumonNaibuID, KanseiDate, KanseiDateKessanKbn}
            Me.Rows.Add(rowC_ZaiProjectKanseiDateRow)
            Return rowC_ZaiProjectKanseiDateRow
        End Function

        ''' <summary>
        ''' Enumerates the untyped DataRow objects from Rows; callers cast each item to the row
        ''' type.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' As with the DataSet clone, the cloned table's column fields are rebound to its own
        ''' Columns collection.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As C_ZaiProjectKanseiDateDataTable = CType(MyBase.Clone(), C_ZaiProjectKanseiDateDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Lets base operations that build a new table of the same type, such as Clone, get this
        ''' typed table and not a plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New C_ZaiProjectKanseiDateDataTable()
        End Function

        ''' <summary>
        ''' Binds the cached fields by column name. A name that is absent leaves its field Nothing,
        ''' and row accessors that use that column then fail.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnBumonNaibuID = Me.Columns("BumonNaibuID")
            Me.columnKanseiDate = Me.Columns("KanseiDate")
            Me.columnKanseiDateKessanKbn = Me.Columns("KanseiDateKessanKbn")
        End Sub

        ''' <summary>
        ''' The columns are Int32, DateTime and Boolean, all with the default AllowDBNull, so each
        ''' cell may be DBNull.
        ''' </summary>
        Private Sub InitClass()
            Me.columnBumonNaibuID = New Global.System.Data.DataColumn("BumonNaibuID", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnBumonNaibuID)
            Me.columnKanseiDate = New Global.System.Data.DataColumn("KanseiDate", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKanseiDate)
            Me.columnKanseiDateKessanKbn = New Global.System.Data.DataColumn("KanseiDateKessanKbn", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKanseiDateKessanKbn)
        End Sub

        ''' <summary>
        ''' Creates a detached typed row. It must be added through AddC_ZaiProjectKanseiDateRow
        ''' before it belongs to the table.
        ''' </summary>
        Public Function NewC_ZaiProjectKanseiDateRow() As C_ZaiProjectKanseiDateRow
            Return CType(Me.NewRow(), C_ZaiProjectKanseiDateRow)
        End Function

        ''' <summary>
        ''' Called by NewRow, this is why every row this table creates is a
        ''' C_ZaiProjectKanseiDateRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New C_ZaiProjectKanseiDateRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(C_ZaiProjectKanseiDateRow)
        End Function

        ''' <summary>
        ''' The base handler runs first, so plain RowChanged listeners are notified before typed
        ''' listeners. The row is cast, which relies on every row here being typed.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.C_ZaiProjectKanseiDateRowChangedEvent) Is Nothing) Then
                RaiseEvent C_ZaiProjectKanseiDateRowChanged(Me, New C_ZaiProjectKanseiDateRowChangeEvent(CType(e.Row, C_ZaiProjectKanseiDateRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.C_ZaiProjectKanseiDateRowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiProjectKanseiDateRowChanging(Me, New C_ZaiProjectKanseiDateRowChangeEvent(CType(e.Row, C_ZaiProjectKanseiDateRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ZaiProjectKanseiDateRowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiProjectKanseiDateRowDeleted(Me, New C_ZaiProjectKanseiDateRowChangeEvent(CType(e.Row, C_ZaiProjectKanseiDateRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ZaiProjectKanseiDateRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiProjectKanseiDateRowDeleting(Me, New C_ZaiProjectKanseiDateRowChangeEvent(CType(e.Row, C_ZaiProjectKanseiDateRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Removes the row from Rows entirely rather than marking it Deleted, so no deletion is
        ''' kept for later change tracking.
        ''' </summary>
        Public Sub RemoveC_ZaiProjectKanseiDateRow(ByVal row As C_ZaiProjectKanseiDateRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    ''' <summary>
    ''' Typed row. Every accessor goes through the owning table's cached column to find the cell by
    ''' its column name.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class C_ZaiProjectKanseiDateRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Captured at construction from the row's table, so the row always uses the column fields
        ''' of the table that created it.
        ''' </summary>
        Private tableC_ZaiProjectKanseiDate As C_ZaiProjectKanseiDateDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiProjectKanseiDate = CType(Me.Table, C_ZaiProjectKanseiDateDataTable)
        End Sub

        ''' <summary>
        ''' The N-prefixed properties read and write the raw cell as Object, so DBNull can be seen
        ''' or stored without conversion.
        ''' </summary>
        Public Property NBumonNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiProjectKanseiDate.BumonNaibuIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectKanseiDate.BumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed read through NullReplace.NInt. An InvalidCastException from that call is wrapped
        ''' in a StrongTypingException whose message says the value could not be read because it is
        ''' DBNull.
        ''' </summary>
        Public Property BumonNaibuID() As Integer
            Get
                Try
                    Return NullReplace.NInt(Me(Me.tableC_ZaiProjectKanseiDate.BumonNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableC_ZaiProjectKanseiDate.BumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKanseiDate() As Object
            Get
                Return Me(Me.tableC_ZaiProjectKanseiDate.KanseiDateColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectKanseiDate.KanseiDateColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Unlike the other two typed getters, this one casts directly with CType. A DBNull cell
        ''' therefore raises InvalidCastException, which is turned into a StrongTypingException.
        ''' </summary>
        Public Property KanseiDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableC_ZaiProjectKanseiDate.KanseiDateColumn.ColumnName), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableC_ZaiProjectKanseiDate.KanseiDateColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKanseiDateKessanKbn() As Object
            Get
                Return Me(Me.tableC_ZaiProjectKanseiDate.KanseiDateKessanKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectKanseiDate.KanseiDateKessanKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Like BumonNaibuID, the value goes through a NullReplace helper (NBool here), and only an
        ''' InvalidCastException is rewrapped.
        ''' </summary>
        Public Property KanseiDateKessanKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableC_ZaiProjectKanseiDate.KanseiDateKessanKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableC_ZaiProjectKanseiDate.KanseiDateKessanKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Callers can check this before reading the typed property, to avoid the exception path on
        ''' a DBNull cell.
        ''' </summary>
        Public Function IsBumonNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectKanseiDate.BumonNaibuIDColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull, which the column allows. Afterward IsBumonNaibuIDNull returns True and
        ''' NBumonNaibuID returns DBNull.
        ''' </summary>
        Public Sub SetBumonNaibuIDNull()
            Me(Me.tableC_ZaiProjectKanseiDate.BumonNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKanseiDateNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectKanseiDate.KanseiDateColumn.ColumnName)
        End Function

        Public Sub SetKanseiDateNull()
            Me(Me.tableC_ZaiProjectKanseiDate.KanseiDateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKanseiDateKessanKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectKanseiDate.KanseiDateKessanKbnColumn.ColumnName)
        End Function

        Public Sub SetKanseiDateKessanKbnNull()
            Me(Me.tableC_ZaiProjectKanseiDate.KanseiDateKessanKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event data for the typed row events. It pairs the typed row with the DataRowAction passed in
    ''' from the base event.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class C_ZaiProjectKanseiDateRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As C_ZaiProjectKanseiDateRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Holds the row and action exactly as passed, and both are exposed read-only.
        ''' </summary>
        Public Sub New(ByVal row As C_ZaiProjectKanseiDateRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As C_ZaiProjectKanseiDateRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
