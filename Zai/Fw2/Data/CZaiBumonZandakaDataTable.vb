' Defines a typed DataSet that holds one table named C_ZaiBumonZandaka, exposes it through a
' strongly typed property, and nests the table class whose Friend properties hand out its columns.
' On normal construction the table is built in InitClass. On deserialization or XML reading, the
' schema is first loaded into a scratch DataSet. A typed table shell is then made from it, the
' set-level settings are copied over, and Merge adds the rest. Every path that can replace or drop
' the table ends in InitVars, which re-reads the table from the Tables collection into the cached
' field that the property returns.
Option Strict Off
Option Explicit On

<Global.System.Serializable(),
 Global.System.ComponentModel.ToolboxItem(True),
 Global.System.ComponentModel.DesignerCategory("code"),
 Global.System.Diagnostics.DebuggerStepThrough()>
Partial Public Class CZaiBumonZandakaData
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Used by InitClass as the DataSetName, so a freshly built set is named after this constant.
    ''' The serialization constructor and ReadXmlSerializable overwrite the name with whatever the
    ''' incoming schema or XML carries.
    ''' </summary>
    Public Const TypeDataSetId As String = "CZaiBumonZandakaData"

    ''' <summary>
    ''' Cached reference to the typed table, read by the C_ZaiBumonZandaka property. It is set by
    ''' InitClass and refreshed by InitVars. After the table is removed from Tables it holds
    ''' Nothing.
    ''' </summary>
    Private tableC_ZaiBumonZandaka As C_ZaiBumonZandakaDataTable

    ''' <summary>
    ''' Builds the schema first, then hooks the collection-change handlers. Adding the table inside
    ''' InitClass therefore happens before any handler is attached, and SchemaChanged reacts only to
    ''' removals anyway.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
        ' One delegate serves both Tables and Relations, so removing either a table or a relation
        ' triggers InitVars.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    ''' <summary>
    ''' Deserialization path. The schema travels as an XML string under the key "XmlSchema". When it
    ''' is present, the typed table is rebuilt from it. Otherwise the default layout from InitClass
    ''' is used. In both cases GetSerializationData then loads the serialized content into the
    ''' schema now in place.
    ''' </summary>
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New()
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        ' A Nothing schema string means no schema was stored, so the set falls back to InitClass
        ' rather than reading an empty reader.
        If (Not (strSchema) Is Nothing) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' Only a table with exactly this name is wrapped in the typed class. Any other tables
            ' in the schema arrive later through Merge as plain DataTables.
            If (Not (ds.Tables("C_ZaiBumonZandaka")) Is Nothing) Then
                ' The constructor used here copies only table-level settings, not columns. The
                ' typed table starts empty, and its columns are added by the Merge below.
                Me.Tables.Add(New C_ZaiBumonZandakaDataTable(ds.Tables("C_ZaiBumonZandaka")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add lets the merge create the columns and any tables this set
            ' lacks. preserveChanges False means incoming values replace existing ones.
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            ' Must run after Merge so the cached field points at the table as it stands once the
            ' merge has finished.
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        ' Runs after the schema is settled, so the serialized data is read into tables that
        ' already have their columns.
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    ''' <summary>
    ''' Content visibility makes the designer serialize the table's contents rather than the
    ''' reference. Browsable(False) keeps the property out of property grids.
    ''' </summary>
    <ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content),
    Global.System.ComponentModel.Browsable(False)>
    Public ReadOnly Property C_ZaiBumonZandaka() As C_ZaiBumonZandakaDataTable
        Get
            ' Returns the cached field, not a lookup. After the table is removed this yields
            ' Nothing, because SchemaChanged has refreshed the cache.
            Return Me.tableC_ZaiBumonZandaka
        End Get
    End Property

    ''' <summary>
    ''' MyBase.Clone produces a new instance of this type with the same schema. InitVars then
    ''' re-points the clone's cached field at the table inside the clone's own Tables collection, so
    ''' its property reads that table.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As CZaiBumonZandakaData = CType(MyBase.Clone, CZaiBumonZandakaData)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Returning False stops the Tables collection from being written out as a separate piece of
    ''' state; the typed layout is rebuilt by the constructors and InitClass instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same as ShouldSerializeTables, but for the Relations collection.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Mirrors the schema half of the serialization constructor, but reads schema and data together
    ''' from the XML reader. Reset empties the set first, so tables, relations and data from earlier
    ''' use are dropped before the typed table is re-added.
    ''' </summary>
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        Me.Reset()
        Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
        ds.ReadXml(reader)
        ' If the XML has no table under this name, none is added here. InitVars then leaves the
        ' cached field Nothing unless Merge brought one in.
        If (Not (ds.Tables("C_ZaiBumonZandaka")) Is Nothing) Then
            Me.Tables.Add(New C_ZaiBumonZandakaDataTable(ds.Tables("C_ZaiBumonZandaka")))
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
    ''' Writes this set's schema into a memory stream and parses it back as an XmlSchema object, so
    ''' callers get the schema of the typed layout as it currently stands.
    ''' </summary>
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinds to the start. Without it, the reader would begin at the end of what was just
        ' written and find no schema.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    ''' <summary>
    ''' Re-reads the table named C_ZaiBumonZandaka from Tables into the cache. If that name is
    ''' absent, the cache becomes Nothing and the table-level InitVars is skipped. If a table by
    ''' that name is not of the typed class, the cast throws.
    ''' </summary>
    Friend Sub InitVars()
        Me.tableC_ZaiBumonZandaka = CType(MyBase.Tables("C_ZaiBumonZandaka"), C_ZaiBumonZandakaDataTable)
        If (Not (Me.tableC_ZaiBumonZandaka) Is Nothing) Then
            Me.tableC_ZaiBumonZandaka.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Default layout used by the parameterless constructor and when no serialized schema is found.
    ''' It fixes the locale to en-US, makes string comparisons case-insensitive (so "ABC" and "abc"
    ''' count as equal in lookups and unique checks) and turns constraint checking on.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = TypeDataSetId
        Me.Prefix = ""
        Me.Locale = New Global.System.Globalization.CultureInfo("en-US")
        Me.CaseSensitive = False
        Me.EnforceConstraints = True
        ' The typed table is created and added here, and the field is set directly, so InitVars is
        ' not needed on this path.
        Me.tableC_ZaiBumonZandaka = New C_ZaiBumonZandakaDataTable()
        Me.Tables.Add(Me.tableC_ZaiBumonZandaka)
    End Sub

    ''' <summary>
    ''' Returning False tells designer serialization not to persist the C_ZaiBumonZandaka property
    ''' on its own.
    ''' </summary>
    Private Function ShouldSerializeC_ZaiBumonZandaka() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Collection-change handler for both Tables and Relations. Adds and refreshes are ignored. On
    ''' a removal the cache is refreshed. For example, after Tables.Remove("C_ZaiBumonZandaka"),
    ''' InitVars finds no such table, the field becomes Nothing, and the property returns Nothing
    ''' instead of the detached table.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerStepThrough()>
    Partial Public Class C_ZaiBumonZandakaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Creates the table under the fixed name C_ZaiBumonZandaka, which is the name every lookup
        ''' in the outer class uses, and then runs the table's own InitClass.
        ''' </summary>
        Friend Sub New()
            MyBase.New("C_ZaiBumonZandaka")
            Me.InitClass()
        End Sub

        ''' <summary>
        ''' Copies table-level settings from a plain table read out of a schema; columns are not
        ''' copied. The source table must belong to a DataSet, since its settings are compared with
        ''' those of that set.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            ' CaseSensitive, Locale and Namespace are copied only where the source table differs
            ' from its set. Where they match, the typed table keeps following whatever set it is
            ' added to.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names, so two CultureInfo objects for the same
            ' culture count as equal and nothing is copied.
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
        ''' Number of rows currently in the table. Browsable(False) keeps it out of property grids.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(False)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Each column property is Friend and returns its stored DataColumn field directly, with no
        ''' lookup by name. Code outside this assembly cannot reach the column objects this way.
        ''' </summary>
        Friend ReadOnly Property BumonNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBumonNaibuID
            End Get
        End Property

        Friend ReadOnly Property KamokuNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamokuNaibuID
            End Get
        End Property

        Friend ReadOnly Property BumonCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBumonCode
            End Get
        End Property

        Friend ReadOnly Property KamokuCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamokuCode
            End Get
        End Property

        Friend ReadOnly Property KamokuCodeCharColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamokuCodeChar
            End Get
        End Property

        Friend ReadOnly Property KamokuHyojiNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamokuHyojiName
            End Get
        End Property

        Friend ReadOnly Property KariKashiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariKashiKbn
            End Get
        End Property

        Friend ReadOnly Property HyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHyoKbn
            End Get
        End Property

        Friend ReadOnly Property LevelKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLevelKbn
            End Get
        End Property

        Friend ReadOnly Property SeifuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeifuKbn
            End Get
        End Property

        Friend ReadOnly Property ShukeisakiNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShukeisakiNaibuID
            End Get
        End Property

        ''' <summary>
        ''' From here on the column properties come in a repeating group of six per numeric suffix:
        ''' Karikata, Kashikata, Hassei, Zandaka, HaifuHassei and HaifuRuikei. This group carries
        ''' suffix 1 and ends at HaifuRuikeiGaku1KessanNashiColumn.
        ''' </summary>
        Friend ReadOnly Property KarikataHasseiGaku1KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKarikataHasseiGaku1KessanNashi
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku1KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashikataHasseiGaku1KessanNashi
            End Get
        End Property

        Friend ReadOnly Property HasseiGaku1KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHasseiGaku1KessanNashi
            End Get
        End Property

        Friend ReadOnly Property Zandaka1KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZandaka1KessanNashi
            End Get
        End Property

        Friend ReadOnly Property HaifuHasseiGaku1KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuHasseiGaku1KessanNashi
            End Get
        End Property

        Friend ReadOnly Property HaifuRuikeiGaku1KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuRuikeiGaku1KessanNashi
            End Get
        End Property

        ''' <summary>
        ''' The six-column group repeats with suffix 2 in the same order. Anything that walks the
        ''' groups by number must keep this order and naming.
        ''' </summary>
        Friend ReadOnly Property KarikataHasseiGaku2KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKarikataHasseiGaku2KessanNashi
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku2KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashikataHasseiGaku2KessanNashi
            End Get
        End Property

        Friend ReadOnly Property HasseiGaku2KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHasseiGaku2KessanNashi
            End Get
        End Property

        Friend ReadOnly Property Zandaka2KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZandaka2KessanNashi
            End Get
        End Property

        Friend ReadOnly Property HaifuHasseiGaku2KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuHasseiGaku2KessanNashi
            End Get
        End Property

        Friend ReadOnly Property HaifuRuikeiGaku2KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuRuikeiGaku2KessanNashi
            End Get
        End Property

        Friend ReadOnly Property KarikataHasseiGaku3KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKarikataHasseiGaku3KessanNashi
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku3KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashikataHasseiGaku3KessanNashi
            End Get
        End Property

        Friend ReadOnly Property HasseiGaku3KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHasseiGaku3KessanNashi
            End Get
        End Property

        Friend ReadOnly Property Zandaka3KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZandaka3KessanNashi
            End Get
        End Property

        Friend ReadOnly Property HaifuHasseiGaku3KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuHasseiGaku3KessanNashi
            End Get
        End Property

        Friend ReadOnly Property HaifuRuikeiGaku3KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuRuikeiGaku3KessanNashi
            End Get
        End Property

        Friend ReadOnly Property KarikataHasseiGaku4KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKarikataHasseiGaku4KessanNashi
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku4KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashikataHasseiGaku4KessanNashi
            End Get
        End Property

        Friend ReadOnly Property HasseiGaku4KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHasseiGaku4KessanNashi
            End Get
        End Property

        Friend ReadOnly Property Zandaka4KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZandaka4KessanNashi
            End Get
        End Property

        Friend ReadOnly Property HaifuHasseiGaku4KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuHasseiGaku4KessanNashi
            End Get
        End Property

        Friend ReadOnly Property HaifuRuikeiGaku4KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuRuikeiGaku4KessanNashi
            End Get
        End Property

        Friend ReadOnly Property KarikataHasseiGaku5KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKarikataHasseiGaku5KessanNashi
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku5KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashikataHasseiGaku5KessanNashi
            End Get
        End Property

        Friend ReadOnly Property HasseiGaku5KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHasseiGaku5KessanNashi
            End Get
        End Property

        Friend ReadOnly Property Zandaka5KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZandaka5KessanNashi
            End Get
        End Property

        Friend ReadOnly Property HaifuHasseiGaku5KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuHasseiGaku5KessanNashi
            End Get
        End Property

        Friend ReadOnly Property HaifuRuikeiGaku5KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuRuikeiGaku5KessanNashi
            End Get
        End Property

        ''' <summary>
        ''' Suffix 6 group, same six columns in the same order as suffix 1.
        ''' </summary>
        Friend ReadOnly Property KarikataHasseiGaku6KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKarikataHasseiGaku6KessanNashi
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku6KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashikataHasseiGaku6KessanNashi
            End Get
        End Property

        Friend ReadOnly Property HasseiGaku6KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHasseiGaku6KessanNashi
            End Get
        End Property

        Friend ReadOnly Property Zandaka6KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZandaka6KessanNashi
            End Get
        End Property

        Friend ReadOnly Property HaifuHasseiGaku6KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuHasseiGaku6KessanNashi
            End Get
        End Property

        Friend ReadOnly Property HaifuRuikeiGaku6KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuRuikeiGaku6KessanNashi
            End Get
        End Property

        Friend ReadOnly Property KarikataHasseiGaku7KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKarikataHasseiGaku7KessanNashi
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku7KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashikataHasseiGaku7KessanNashi
            End Get
        End Property

        Friend ReadOnly Property HasseiGaku7KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHasseiGaku7KessanNashi
            End Get
        End Property

        Friend ReadOnly Property Zandaka7KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZandaka7KessanNashi
            End Get
        End Property

        Friend ReadOnly Property HaifuHasseiGaku7KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuHasseiGaku7KessanNashi
            End Get
        End Property

        Friend ReadOnly Property HaifuRuikeiGaku7KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuRuikeiGaku7KessanNashi
            End Get
        End Property

        Friend ReadOnly Property KarikataHasseiGaku8KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKarikataHasseiGaku8KessanNashi
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku8KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashikataHasseiGaku8KessanNashi
            End Get
        End Property

        Friend ReadOnly Property HasseiGaku8KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHasseiGaku8KessanNashi
            End Get
        End Property

        Friend ReadOnly Property Zandaka8KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZandaka8KessanNashi
            End Get
        End Property

        Friend ReadOnly Property HaifuHasseiGaku8KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuHasseiGaku8KessanNashi
            End Get
        End Property

        Friend ReadOnly Property HaifuRuikeiGaku8KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuRuikeiGaku8KessanNashi
            End Get
        End Property

        Friend ReadOnly Property KarikataHasseiGaku9KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKarikataHasseiGaku9KessanNashi
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku9KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashikataHasseiGaku9KessanNashi
            End Get
        End Property

        Friend ReadOnly Property HasseiGaku9KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHasseiGaku9KessanNashi
            End Get
        End Property

        Friend ReadOnly Property Zandaka9KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZandaka9KessanNashi
            End Get
        End Property

        Friend ReadOnly Property HaifuHasseiGaku9KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuHasseiGaku9KessanNashi
            End Get
        End Property

        Friend ReadOnly Property HaifuRuikeiGaku9KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuRuikeiGaku9KessanNashi
            End Get
        End Property

        ''' <summary>
        ''' Suffix 10 group. The numbers climb by one per group, so suffix 10 follows 9 with no gap.
        ''' </summary>
        Friend ReadOnly Property KarikataHasseiGaku10KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKarikataHasseiGaku10KessanNashi
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku10KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashikataHasseiGaku10KessanNashi
            End Get
        End Property

        Friend ReadOnly Property HasseiGaku10KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHasseiGaku10KessanNashi
            End Get
        End Property

        Friend ReadOnly Property Zandaka10KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZandaka10KessanNashi
            End Get
        End Property

        Friend ReadOnly Property HaifuHasseiGaku10KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuHasseiGaku10KessanNashi
            End Get
        End Property

        Friend ReadOnly Property HaifuRuikeiGaku10KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuRuikeiGaku10KessanNashi
            End Get
        End Property

        Friend ReadOnly Property KarikataHasseiGaku11KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKarikataHasseiGaku11KessanNashi
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku11KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashikataHasseiGaku11KessanNashi
            End Get
        End Property

        Friend ReadOnly Property HasseiGaku11KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHasseiGaku11KessanNashi
            End Get
        End Property

        Friend ReadOnly Property Zandaka11KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZandaka11KessanNashi
            End Get
        End Property

        Friend ReadOnly Property HaifuHasseiGaku11KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuHasseiGaku11KessanNashi
            End Get
        End Property

        Friend ReadOnly Property HaifuRuikeiGaku11KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuRuikeiGaku11KessanNashi
            End Get
        End Property

        ''' <summary>
        ''' Suffix 12 group, the last group in which all six column properties appear.
        ''' </summary>
        Friend ReadOnly Property KarikataHasseiGaku12KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKarikataHasseiGaku12KessanNashi
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku12KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashikataHasseiGaku12KessanNashi
            End Get
        End Property

        Friend ReadOnly Property HasseiGaku12KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHasseiGaku12KessanNashi
            End Get
        End Property

        Friend ReadOnly Property Zandaka12KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZandaka12KessanNashi
            End Get
        End Property

        Friend ReadOnly Property HaifuHasseiGaku12KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuHasseiGaku12KessanNashi
            End Get
        End Property

        Friend ReadOnly Property HaifuRuikeiGaku12KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuRuikeiGaku12KessanNashi
            End Get
        End Property

        ''' <summary>
        ''' With suffix 13, only the Karikata column property is exposed here, so the group for 13
        ''' holds just this one accessor.
        ''' </summary>
        Friend ReadOnly Property KarikataHasseiGaku13KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKarikataHasseiGaku13KessanNashi
            End Get
        End Property

    End Class

End Class
