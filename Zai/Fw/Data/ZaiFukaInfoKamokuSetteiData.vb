' Defines a typed DataSet with one table, M_ZaiFukaInfoKamokuSettei, whose rows are keyed by
' JimushoID, NaibuID, ChohyoKbn, ChohyoID and KamokuNaibuID, and which also carry a row version
' and the last-update user and time. The outer class builds that schema when constructed, or
' rebuilds it from a serialized schema or from XML. It caches a reference to the typed table, and
' InitVars refreshes that reference after a clone, a reload or a table removal. The nested table
' class creates the columns and primary key, makes typed rows and re-raises row events with typed
' arguments. The row class exposes each column both as a raw Object and as a typed value.
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(), _
 Global.System.Diagnostics.DebuggerStepThrough(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(True)> _
Public Class ZaiFukaInfoKamokuSetteiData
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Used as the DataSetName that InitClass assigns to a freshly built set.
    ''' </summary>
    Public Const TypeDataSetId = "ZaiFukaInfoKamokuSetteiData"

    ''' <summary>
    ''' Cached typed table behind the M_ZaiFukaInfoKamokuSettei property; it is Nothing if the set
    ''' holds no table of that name, and InitVars keeps it in step with the Tables collection.
    ''' </summary>
    Private tableM_ZaiFukaInfoKamokuSettei As M_ZaiFukaInfoKamokuSetteiDataTable

    Public Sub New()
        MyBase.New()
        Me.InitClass()
        ' The handlers are attached only after InitClass has added the table, so building the
        ' schema does not trigger SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    ''' <summary>
    ''' Deserialization constructor: the schema comes from the "XmlSchema" entry, and
    ''' GetSerializationData then loads the row data into whatever schema was rebuilt.
    ''' </summary>
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New()
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(Global.System.String)))
        ' Without a stored schema, the default schema from InitClass is built instead, so the data
        ' still lands in the typed table.
        If (Not (strSchema) Is Nothing) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' The typed table is added before Merge so that Merge, which matches tables by name,
            ' fills this typed instance instead of adding a plain DataTable under the same name.
            If (Not (ds.Tables("M_ZaiFukaInfoKamokuSettei")) Is Nothing) Then
                ' The copying constructor takes only table-level settings; the columns reach the
                ' typed table through the Merge below, because MissingSchemaAction.Add creates any
                ' column it lacks.
                Me.Tables.Add(New M_ZaiFukaInfoKamokuSetteiDataTable(ds.Tables("M_ZaiFukaInfoKamokuSettei")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' False keeps no pending changes from the source set. After the merge, InitVars binds
            ' the cached table and column fields to the merged objects by name.
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        Me.GetSerializationData(info, context)
        ' As in the default constructor, the handlers are wired last so that the tables added
        ' during deserialization do not call InitVars midway through.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property M_ZaiFukaInfoKamokuSettei() As M_ZaiFukaInfoKamokuSetteiDataTable
        Get
            ' Returns the cached field rather than looking the table up in Tables, so the value is
            ' only as current as the last InitVars call.
            Return Me.tableM_ZaiFukaInfoKamokuSettei
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base clone copies the schema into a new ZaiFukaInfoKamokuSetteiData. InitVars then
        ' re-reads the table from the clone's own Tables collection, so the clone's typed property
        ' returns its own table.
        Dim cln As ZaiFukaInfoKamokuSetteiData = CType(MyBase.Clone, ZaiFukaInfoKamokuSetteiData)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Returning False keeps designer serialization from writing the Tables collection, since the
    ''' constructor already creates the table.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Reset empties the set first. The incoming XML, schema and data together, is then read into a
    ''' scratch DataSet and rebuilt with the same add-then-merge order used by the deserialization
    ''' constructor.
    ''' </summary>
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        Me.Reset()
        Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
        ds.ReadXml(reader)
        ' If the XML has no table of this name, nothing is added and InitVars leaves the cached
        ' field as Nothing.
        If (Not (ds.Tables("M_ZaiFukaInfoKamokuSettei")) Is Nothing) Then
            Me.Tables.Add(New M_ZaiFukaInfoKamokuSetteiDataTable(ds.Tables("M_ZaiFukaInfoKamokuSettei")))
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

    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' The schema is written into memory and read back as an XmlSchema object.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' The writer leaves the stream positioned at its end; rewinding to 0 lets XmlSchema.Read
        ' start from the first byte instead of reading nothing.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    ''' <summary>
    ''' Re-binds the cached table field, and through the table's own InitVars its column fields, to
    ''' the objects now in the collections. A table with this name that is not the typed class makes
    ''' the CType throw InvalidCastException.
    ''' </summary>
    Friend Sub InitVars()
        Me.tableM_ZaiFukaInfoKamokuSettei = CType(Me.Tables("M_ZaiFukaInfoKamokuSettei"), M_ZaiFukaInfoKamokuSetteiDataTable)
        ' The table may be absent, for example after removal or when loaded XML lacked it, so the
        ' column rebinding is skipped rather than called on Nothing.
        If (Not (Me.tableM_ZaiFukaInfoKamokuSettei) Is Nothing) Then
            Me.tableM_ZaiFukaInfoKamokuSettei.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Default schema: the name, an empty prefix, the en-US culture, case-insensitive comparisons
    ''' and enforced constraints, so duplicate keys are rejected as rows are added.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = TypeDataSetId
        Me.Prefix = ""
        Me.Locale = New Global.System.Globalization.CultureInfo("en-US")
        Me.CaseSensitive = False
        Me.EnforceConstraints = True
        Me.tableM_ZaiFukaInfoKamokuSettei = New M_ZaiFukaInfoKamokuSetteiDataTable()
        Me.Tables.Add(Me.tableM_ZaiFukaInfoKamokuSettei)
    End Sub

    Private Function ShouldSerializeM_ZaiFukaInfoKamokuSettei() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Only removals refresh the cached references. After an addition the field keeps its old value
    ''' until InitVars runs again.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    Public Delegate Sub M_ZaiFukaInfoKamokuSetteiRowChangeEventHandler(ByVal sender As Object, ByVal e As M_ZaiFukaInfoKamokuSetteiRowChangeEvent)

    ''' <summary>
    ''' Typed table whose column fields are created by InitClass for a new schema, or bound by
    ''' InitVars to the columns of an existing one.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class M_ZaiFukaInfoKamokuSetteiDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnJimushoID As Global.System.Data.DataColumn

        Private columnNaibuID As Global.System.Data.DataColumn

        Private columnChohyoKbn As Global.System.Data.DataColumn

        Private columnChohyoID As Global.System.Data.DataColumn

        Private columnKamokuNaibuID As Global.System.Data.DataColumn

        Private columnRowVersion As Global.System.Data.DataColumn

        Private columnLastUpdateUserID As Global.System.Data.DataColumn

        Private columnLastUpdateTime As Global.System.Data.DataColumn

        ''' <summary>
        ''' Builds the full schema; CreateInstance also uses this constructor when the base class
        ''' clones or copies the table.
        ''' </summary>
        Friend Sub New()
            MyBase.New("M_ZaiFukaInfoKamokuSettei")
            Me.InitClass()
        End Sub

        ''' <summary>
        ''' Copies settings only, never columns or rows. Case sensitivity, locale and namespace are
        ''' copied only when they differ from the source's DataSet, otherwise this table follows its
        ''' own set. The source table must belong to a DataSet, or the comparisons dereference
        ''' Nothing.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Cultures are compared by their name text; for example, en-US against en-US leaves
            ' the locale inherited.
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

        <Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts all rows in the collection, including rows marked Deleted that have not
                ' yet been accepted.
                Return Me.Rows.Count
            End Get
        End Property

        Friend ReadOnly Property JimushoIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoID
            End Get
        End Property

        Friend ReadOnly Property NaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaibuID
            End Get
        End Property

        Friend ReadOnly Property ChohyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChohyoKbn
            End Get
        End Property

        Friend ReadOnly Property ChohyoIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChohyoID
            End Get
        End Property

        Friend ReadOnly Property KamokuNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamokuNaibuID
            End Get
        End Property

        Friend ReadOnly Property RowVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowVersion
            End Get
        End Property

        Friend ReadOnly Property LastUpdateUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property

        Friend ReadOnly Property LastUpdateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateTime
            End Get
        End Property

        ''' <summary>
        ''' Typed positional access; an index outside 0 to Count - 1 makes the Rows collection throw
        ''' before the cast runs.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_ZaiFukaInfoKamokuSetteiRow
            Get
                Return CType(Me.Rows(index), M_ZaiFukaInfoKamokuSetteiRow)
            End Get
        End Property

        Public Event M_ZaiFukaInfoKamokuSetteiRowChanged As M_ZaiFukaInfoKamokuSetteiRowChangeEventHandler

        Public Event M_ZaiFukaInfoKamokuSetteiRowChanging As M_ZaiFukaInfoKamokuSetteiRowChangeEventHandler

        Public Event M_ZaiFukaInfoKamokuSetteiRowDeleted As M_ZaiFukaInfoKamokuSetteiRowChangeEventHandler

        Public Event M_ZaiFukaInfoKamokuSetteiRowDeleting As M_ZaiFukaInfoKamokuSetteiRowChangeEventHandler

        Public Overloads Sub AddM_ZaiFukaInfoKamokuSetteiRow(ByVal row As M_ZaiFukaInfoKamokuSetteiRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' The values must follow the column order set in InitClass. With constraints enforced,
        ''' adding a second row with the same five key values, for example ("A", 1, "K", 2, 3),
        ''' fails at Rows.Add, and a Nothing key value fails AllowDBNull.
        ''' </summary>
        Public Overloads Function AddM_ZaiFukaInfoKamokuSetteiRow(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal ChohyoKbn As String, ByVal ChohyoID As Integer, ByVal KamokuNaibuID As Integer, ByVal RowVersion As Byte(), ByVal LastUpdateUserID As String, ByVal LastUpdateTime As Date) As M_ZaiFukaInfoKamokuSetteiRow
            Dim rowM_ZaiFukaInfoKamokuSetteiRow As M_ZaiFukaInfoKamokuSetteiRow = CType(Me.NewRow, M_ZaiFukaInfoKamokuSetteiRow)
            rowM_ZaiFukaInfoKamokuSetteiRow.ItemArray = New Object() {JimushoID, NaibuID, ChohyoKbn, ChohyoID, KamokuNaibuID, RowVersion, LastUpdateUserID, LastUpdateTime}
            Me.Rows.Add(rowM_ZaiFukaInfoKamokuSetteiRow)
            Return rowM_ZaiFukaInfoKamokuSetteiRow
        End Function

        Public Function FindByJimushoIDNaibuIDChohyoKbnChohyoIDKamokuNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal ChohyoKbn As String, ByVal ChohyoID As Integer, ByVal KamokuNaibuID As Integer) As M_ZaiFukaInfoKamokuSetteiRow
            ' Find works because the unique constraint in InitClass is the primary key. The values
            ' must come in key-column order, and the result is Nothing when no row matches.
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID, ChohyoKbn, ChohyoID, KamokuNaibuID}), M_ZaiFukaInfoKamokuSetteiRow)
        End Function

        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' Rows are yielded as plain DataRow objects, so callers cast each one to
            ' M_ZaiFukaInfoKamokuSetteiRow.
            Return Me.Rows.GetEnumerator()
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_ZaiFukaInfoKamokuSetteiDataTable = CType(MyBase.Clone, M_ZaiFukaInfoKamokuSetteiDataTable)
            cln.InitVars()
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets the base Clone and Copy produce this typed table instead of a plain DataTable.
            Return New M_ZaiFukaInfoKamokuSetteiDataTable()
        End Function

        ''' <summary>
        ''' Looks each column up by name; any column not present in the current schema leaves its
        ''' field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnChohyoKbn = MyBase.Columns("ChohyoKbn")
            Me.columnChohyoID = MyBase.Columns("ChohyoID")
            Me.columnKamokuNaibuID = MyBase.Columns("KamokuNaibuID")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub

        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnChohyoKbn = New Global.System.Data.DataColumn("ChohyoKbn", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChohyoKbn)
            Me.columnChohyoID = New Global.System.Data.DataColumn("ChohyoID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChohyoID)
            Me.columnKamokuNaibuID = New Global.System.Data.DataColumn("KamokuNaibuID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuNaibuID)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Global.System.Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            ' The True argument makes this five-column constraint the table's primary key, which
            ' Rows.Find relies on and which rejects duplicate key combinations.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("ZaiFukaInfoKamokuSetteiDataKey1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID, Me.columnChohyoKbn, Me.columnChohyoID, Me.columnKamokuNaibuID}, True))
            ' The key columns reject DBNull. RowVersion, LastUpdateUserID and LastUpdateTime stay
            ' nullable, which is why only they have IsNull and SetNull helpers on the row.
            Me.columnJimushoID.AllowDBNull = False
            Me.columnNaibuID.AllowDBNull = False
            Me.columnChohyoKbn.AllowDBNull = False
            Me.columnChohyoID.AllowDBNull = False
            Me.columnKamokuNaibuID.AllowDBNull = False
        End Sub

        Public Function NewM_ZaiFukaInfoKamokuSetteiRow() As M_ZaiFukaInfoKamokuSetteiRow
            ' The row is created detached and becomes part of the table only after
            ' AddM_ZaiFukaInfoKamokuSetteiRow or Rows.Add.
            Return CType(Me.NewRow, M_ZaiFukaInfoKamokuSetteiRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' NewRow reaches this override, so every row the table creates is an
            ' M_ZaiFukaInfoKamokuSetteiRow and the casts elsewhere hold.
            Return New M_ZaiFukaInfoKamokuSetteiRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_ZaiFukaInfoKamokuSetteiRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so the untyped RowChanged event fires before the typed
            ' one. The typed event is built and raised only when it has at least one subscriber.
            MyBase.OnRowChanged(e)
            If (Not (Me.M_ZaiFukaInfoKamokuSetteiRowChangedEvent) Is Nothing) Then
                RaiseEvent M_ZaiFukaInfoKamokuSetteiRowChanged(Me, New M_ZaiFukaInfoKamokuSetteiRowChangeEvent(CType(e.Row, M_ZaiFukaInfoKamokuSetteiRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same pattern for the pre-change notification; an exception thrown by a subscriber
            ' propagates out of the base change operation.
            MyBase.OnRowChanging(e)
            If (Not (Me.M_ZaiFukaInfoKamokuSetteiRowChangingEvent) Is Nothing) Then
                RaiseEvent M_ZaiFukaInfoKamokuSetteiRowChanging(Me, New M_ZaiFukaInfoKamokuSetteiRowChangeEvent(CType(e.Row, M_ZaiFukaInfoKamokuSetteiRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised after a row is marked deleted; the row stays in the table until changes are
            ' accepted.
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_ZaiFukaInfoKamokuSetteiRowDeletedEvent) Is Nothing) Then
                RaiseEvent M_ZaiFukaInfoKamokuSetteiRowDeleted(Me, New M_ZaiFukaInfoKamokuSetteiRowChangeEvent(CType(e.Row, M_ZaiFukaInfoKamokuSetteiRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the deletion takes effect, again after the base event.
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_ZaiFukaInfoKamokuSetteiRowDeletingEvent) Is Nothing) Then
                RaiseEvent M_ZaiFukaInfoKamokuSetteiRowDeleting(Me, New M_ZaiFukaInfoKamokuSetteiRowChangeEvent(CType(e.Row, M_ZaiFukaInfoKamokuSetteiRow), e.Action))
            End If
        End Sub

        Public Sub RemoveM_ZaiFukaInfoKamokuSetteiRow(ByVal row As M_ZaiFukaInfoKamokuSetteiRow)
            ' Rows.Remove takes the row out of the collection immediately, unlike Delete, which
            ' only marks it and waits for AcceptChanges.
            Me.Rows.Remove(row)
        End Sub

    End Class

    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class M_ZaiFukaInfoKamokuSetteiRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning table, cached once at construction so that every property can reach the column
        ''' objects and their names.
        ''' </summary>
        Private tableM_ZaiFukaInfoKamokuSettei As M_ZaiFukaInfoKamokuSetteiDataTable

        ''' <summary>
        ''' Called only through the table's NewRowFromBuilder, so Me.Table is always the typed table
        ''' and the cast succeeds.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_ZaiFukaInfoKamokuSettei = CType(Me.Table, M_ZaiFukaInfoKamokuSetteiDataTable)
        End Sub

        ''' <summary>
        ''' The N-prefixed properties pass values through untouched, so reads can return DBNull and
        ''' writes can store it, subject to the column's AllowDBNull.
        ''' </summary>
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_ZaiFukaInfoKamokuSettei.JimushoIDColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiFukaInfoKamokuSettei.JimushoIDColumn.ColumnName) = Value
            End Set
        End Property

        Public Property JimushoID() As String
            Get
                ' The raw value is handed to NullReplace.NStr rather than cast directly; any
                ' DBNull handling on read is that helper's.
                Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiFukaInfoKamokuSettei.JimushoIDColumn.ColumnName))
            End Get
            Set(ByVal Value As String)
                Me(Me.tableM_ZaiFukaInfoKamokuSettei.JimushoIDColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_ZaiFukaInfoKamokuSettei.NaibuIDColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiFukaInfoKamokuSettei.NaibuIDColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NaibuID() As Integer
            Get
                ' Reads go through NullReplace.NInt. Writes store the Integer as is, and changing
                ' a key column is checked against the primary key.
                Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiFukaInfoKamokuSettei.NaibuIDColumn.ColumnName))
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableM_ZaiFukaInfoKamokuSettei.NaibuIDColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NChohyoKbn() As Object
            Get
                Return Me(Me.tableM_ZaiFukaInfoKamokuSettei.ChohyoKbnColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiFukaInfoKamokuSettei.ChohyoKbnColumn.ColumnName) = Value
            End Set
        End Property

        Public Property ChohyoKbn() As String
            Get
                Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiFukaInfoKamokuSettei.ChohyoKbnColumn.ColumnName))
            End Get
            Set(ByVal Value As String)
                Me(Me.tableM_ZaiFukaInfoKamokuSettei.ChohyoKbnColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NChohyoID() As Object
            Get
                Return Me(Me.tableM_ZaiFukaInfoKamokuSettei.ChohyoIDColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiFukaInfoKamokuSettei.ChohyoIDColumn.ColumnName) = Value
            End Set
        End Property

        Public Property ChohyoID() As Integer
            Get
                Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiFukaInfoKamokuSettei.ChohyoIDColumn.ColumnName))
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableM_ZaiFukaInfoKamokuSettei.ChohyoIDColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NKamokuNaibuID() As Object
            Get
                Return Me(Me.tableM_ZaiFukaInfoKamokuSettei.KamokuNaibuIDColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiFukaInfoKamokuSettei.KamokuNaibuIDColumn.ColumnName) = Value
            End Set
        End Property

        Public Property KamokuNaibuID() As Integer
            Get
                Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiFukaInfoKamokuSettei.KamokuNaibuIDColumn.ColumnName))
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableM_ZaiFukaInfoKamokuSettei.KamokuNaibuIDColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_ZaiFukaInfoKamokuSettei.RowVersionColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiFukaInfoKamokuSettei.RowVersionColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' RowVersion has no null-replacing helper: casting DBNull to Byte() throws
        ''' InvalidCastException, which is rethrown as StrongTypingException, so call
        ''' IsRowVersionNull before reading.
        ''' </summary>
        Public Property RowVersion() As Byte()
            Get
                Try
                    Return CType(Me(Me.tableM_ZaiFukaInfoKamokuSettei.RowVersionColumn.ColumnName), Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Byte())
                Me(Me.tableM_ZaiFukaInfoKamokuSettei.RowVersionColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_ZaiFukaInfoKamokuSettei.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiFukaInfoKamokuSettei.LastUpdateUserIDColumn.ColumnName) = Value
            End Set
        End Property

        Public Property LastUpdateUserID() As String
            Get
                Try
                    ' The read goes through NullReplace.NStr inside the same try block used for
                    ' the direct casts.
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiFukaInfoKamokuSettei.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableM_ZaiFukaInfoKamokuSettei.LastUpdateUserIDColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_ZaiFukaInfoKamokuSettei.LastUpdateTimeColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiFukaInfoKamokuSettei.LastUpdateTimeColumn.ColumnName) = Value
            End Set
        End Property

        Public Property LastUpdateTime() As Date
            Get
                Try
                    ' A DBNull value cannot be cast to Date, so an unset LastUpdateTime surfaces
                    ' as StrongTypingException; check IsLastUpdateTimeNull first.
                    Return CType(Me(Me.tableM_ZaiFukaInfoKamokuSettei.LastUpdateTimeColumn.ColumnName), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Date)
                Me(Me.tableM_ZaiFukaInfoKamokuSettei.LastUpdateTimeColumn.ColumnName) = Value
            End Set
        End Property

        Public Function IsRowVersionNull() As Boolean
            ' Null checks and setters exist only for the three nullable columns; the key columns
            ' cannot hold DBNull.
            Return Me.IsNull(Me.tableM_ZaiFukaInfoKamokuSettei.RowVersionColumn.ColumnName)
        End Function

        Public Sub SetRowVersionNull()
            ' Storing Convert.DBNull, not Nothing, marks the column as null so that
            ' IsRowVersionNull returns True.
            Me(Me.tableM_ZaiFukaInfoKamokuSettei.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiFukaInfoKamokuSettei.LastUpdateUserIDColumn.ColumnName)
        End Function

        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_ZaiFukaInfoKamokuSettei.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiFukaInfoKamokuSettei.LastUpdateTimeColumn.ColumnName)
        End Function

        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_ZaiFukaInfoKamokuSettei.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Event data for the table's typed row events: the affected row together with the
    ''' DataRowAction taken from the base event.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class M_ZaiFukaInfoKamokuSetteiRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As M_ZaiFukaInfoKamokuSetteiRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Both values are fixed at construction, and the class offers only read-only access to
        ''' them.
        ''' </summary>
        Public Sub New(ByVal row As M_ZaiFukaInfoKamokuSetteiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As M_ZaiFukaInfoKamokuSetteiRow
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
