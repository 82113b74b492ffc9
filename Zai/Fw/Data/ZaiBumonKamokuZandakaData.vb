' Defines a typed ADO.NET DataSet holding one table, M_ZaiBumonKamokuZandaka, with 60 columns: a
' five-part key (JimushoID, NaibuID, BumonNaibuID, KamokuNaibuID, KiKbn), two groups of 13 paired
' Decimal amounts, a RowVersion byte array, and last-update user and time. The outer DataSet
' builds the table in InitClass, or rebuilds it from a serialized schema or an XML stream. In
' every case InitVars then points the cached table and column fields at the objects the
' collections actually hold. The nested table class creates typed rows through NewRowFromBuilder
' and re-raises the base row events as typed events. Row properties read and write by column name:
' the N-prefixed ones pass raw values, including DBNull, and the typed ones convert through
' NullReplace.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

Imports Jalnorex.Ixvorio.Framework.Library


''' <summary>
''' Typed DataSet root. The Serializable attribute together with the protected SerializationInfo
''' constructor lets binary or remoting serialization round-trip the set. DebuggerStepThrough makes
''' the debugger step over every member instead of into it. The two ComponentModel attributes
''' control how a designer opens and lists the class; they do not affect runtime behaviour. The
''' nested table, row, event-argument and delegate types are all declared inside this class, so
''' outside code names them through it.
''' </summary>
<Serializable(), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.DesignerCategory("code"), _
 System.ComponentModel.ToolboxItem(True)> _
Public Class ZaiBumonKamokuZandakaData
    Inherits DataSet

    ''' <summary>
    ''' The fixed DataSetName applied by InitClass. It is public, so other code can compare a loaded
    ''' set's DataSetName against it. A deserialized or XML-read set instead takes its name from the
    ''' incoming data.
    ''' </summary>
    Public Const TypeDataSetId As String = "ZaiBumonKamokuZandakaData"

    ''' <summary>
    ''' Cached reference to the single typed table, exposed through the M_ZaiBumonKamokuZandaka
    ''' property. It is not kept in sync automatically. InitClass, InitVars and SchemaChanged are
    ''' the only places that reassign it, so any code that swaps the table in Tables must end by
    ''' calling InitVars.
    ''' </summary>
    Private tableM_ZaiBumonKamokuZandaka As M_ZaiBumonKamokuZandakaDataTable

    ''' <summary>
    ''' Default construction builds the full schema through InitClass first. The schema-change
    ''' handler is attached only afterwards, so adding the table inside InitClass does not trigger
    ''' SchemaChanged.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()

        ' A single handler instance is shared by the Tables and Relations collections.
        ' SchemaChanged reacts only to removals, so adding a table or relation leaves the cached
        ' fields untouched.
        Dim schemaChangedHandler As New System.ComponentModel.CollectionChangeEventHandler(AddressOf SchemaChanged)

        AddHandler Tables.CollectionChanged, schemaChangedHandler
        AddHandler Relations.CollectionChanged, schemaChangedHandler
    End Sub

    ''' <summary>
    ''' Deserialization constructor used by ISerializable. It first rebuilds the schema, from the
    ''' stored XML schema when one is present, otherwise from InitClass. Only then does
    ''' GetSerializationData load the data, so rows land in columns that already exist. Handlers are
    ''' attached last, as in the default constructor, so the rebuild does not fire SchemaChanged.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New()

        ' Reads the entry stored under the name XmlSchema. The Else branch below runs when that
        ' stored value is Nothing.
        Dim schema As String = CType((info.GetValue("XmlSchema", GetType(String))), String)

        ' With a stored schema, the table shape comes from the stream rather than from InitClass.
        ' Column sets saved by another build of the type therefore load as saved instead of being
        ' forced to the 60 columns defined here.
        If (Not (schema) Is Nothing) Then
            Dim ds As DataSet = New DataSet()

            ' Parses the schema into a throwaway untyped DataSet. The temporary set supplies the
            ' table name, the set-level properties and the columns, which the Merge below then
            ' copies into this instance.
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(schema)))

            ' Only a table with exactly this name is wrapped as the typed table. Other tables in
            ' the schema are not added here, but Merge with MissingSchemaAction.Add still brings
            ' them in as plain DataTables.
            If (Not (ds.Tables("M_ZaiBumonKamokuZandaka")) Is Nothing) Then
                ' The copying constructor copies only table-level settings and creates no columns.
                ' At this point the typed table is empty of schema, and its columns arrive through
                ' the Merge further down.
                Tables.Add(New M_ZaiBumonKamokuZandakaDataTable(ds.Tables("M_ZaiBumonKamokuZandaka")))
            End If

            ' Copies the set-level settings from the parsed schema before merging. This way, case
            ' sensitivity, locale and constraint enforcement are in force when Merge brings in the
            ' columns and constraints.
            DataSetName = ds.DataSetName
            Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Locale = ds.Locale
            CaseSensitive = ds.CaseSensitive
            EnforceConstraints = ds.EnforceConstraints

            ' Merges with preserveChanges False and MissingSchemaAction.Add, so every column and
            ' table missing from this instance is created from the parsed schema. ReadXmlSchema
            ' loads no rows, so this merge transfers schema only; the data comes later from
            ' GetSerializationData.
            Merge(ds, False, System.Data.MissingSchemaAction.Add)

            ' Must follow Merge. Before it, the typed table has no columns, so InitVars would
            ' cache Nothing in every column field, and every row property would then fail with
            ' NullReferenceException.
            InitVars()
        Else
            ' Fallback when the stored schema value is Nothing. It builds the same 60-column table
            ' as the default constructor.
            InitClass()
        End If

        ' Restores the serialized row data into the schema just built. Calling it before the
        ' schema exists would leave the rows with nowhere to go.
        GetSerializationData(info, context)

        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = New System.ComponentModel.CollectionChangeEventHandler(AddressOf SchemaChanged)

        ' Attached after all rebuilding is finished, mirroring the default constructor, so
        ' SchemaChanged only sees later changes made by callers.
        AddHandler Tables.CollectionChanged, schemaChangedHandler
        AddHandler Relations.CollectionChanged, schemaChangedHandler
    End Sub

    ''' <summary>
    ''' The designer attributes hide the property from property grids and make the designer
    ''' serialize the table's contents rather than the reference. Runtime code is unaffected.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content), System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property M_ZaiBumonKamokuZandaka() As M_ZaiBumonKamokuZandakaDataTable
        Get
            ' Returns the cached field rather than looking the table up in Tables. After the table
            ' has been removed, or after a load that found no table of this name, it returns
            ' Nothing.
            Return Me.tableM_ZaiBumonKamokuZandaka
        End Get
    End Property

    ''' <summary>
    ''' DataSet.Clone copies the structure into a new instance of this same type. The clone's cached
    ''' fields must then be re-pointed at its own table and columns. Without InitVars, the clone's
    ''' M_ZaiBumonKamokuZandaka property would refer to the table created by the clone's own
    ''' constructor instead of the table Clone populated.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As ZaiBumonKamokuZandakaData = CType(MyBase.Clone, ZaiBumonKamokuZandakaData)
        cln.InitVars()

        Return cln
    End Function

    ''' <summary>
    ''' Returning False here, and in ShouldSerializeRelations, keeps designer serialization from
    ''' writing the Tables and Relations collections. The typed constructor recreates them.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' XML deserialization path through IXmlSerializable. It follows the same sequence as the
    ''' schema branch of the deserialization constructor: the incoming XML is read into a temporary
    ''' untyped set, the typed table is added, the set-level settings are copied, then Merge and
    ''' InitVars run.
    ''' </summary>
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As XmlReader)
        ' Clears the existing tables and relations first. Without this, adding a second table
        ' named M_ZaiBumonKamokuZandaka below would collide with the one InitClass created, and
        ' Tables.Add would reject the duplicate name.
        Reset()
        Dim ds As DataSet = New DataSet()

        ' Unlike ReadXmlSchema in the constructor, ReadXml loads rows as well as schema. The Merge
        ' below therefore brings the data across together with the columns.
        ds.ReadXml(reader)

        ' If the XML carries no table of this name, no typed table is added. After InitVars, the
        ' M_ZaiBumonKamokuZandaka property then returns Nothing.
        If (Not (ds.Tables("M_ZaiBumonKamokuZandaka")) Is Nothing) Then
            Tables.Add(New M_ZaiBumonKamokuZandakaDataTable(ds.Tables("M_ZaiBumonKamokuZandaka")))
        End If

        DataSetName = ds.DataSetName
        Prefix = ds.Prefix
        Me.Namespace = ds.Namespace
        Locale = ds.Locale
        CaseSensitive = ds.CaseSensitive
        EnforceConstraints = ds.EnforceConstraints

        ' Copies the parsed columns and rows into the freshly reset instance. It must come after
        ' the typed table is added, so the rows go into the typed table, not into a plain table
        ' created by MissingSchemaAction.Add.
        Merge(ds, False, System.Data.MissingSchemaAction.Add)
        InitVars()
    End Sub

    ''' <summary>
    ''' Produces this instance's schema as an XmlSchema object for XML serialization. It writes the
    ''' schema text into memory and then parses that text back.
    ''' </summary>
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()

        WriteXmlSchema(New XmlTextWriter(stream, Nothing))
        ' Rewinds the stream that WriteXmlSchema has just filled. Without this, the reader would
        ' start at the end of the stream and find no schema.
        stream.Position = 0

        ' Passing Nothing as the validation handler means any schema error surfaces as an
        ' exception instead of being reported to a callback.
        Return System.Xml.Schema.XmlSchema.Read(New XmlTextReader(stream), Nothing)
    End Function

    ''' <summary>
    ''' Re-points the cached table field at whatever table named M_ZaiBumonKamokuZandaka is
    ''' currently in Tables. If it finds one, it also refreshes that table's column fields. It is
    ''' Friend so the clone, deserialization and XML-read paths, and SchemaChanged, can all
    ''' resynchronise after the collections change.
    ''' </summary>
    Friend Sub InitVars()
        Me.tableM_ZaiBumonKamokuZandaka = CType(Tables("M_ZaiBumonKamokuZandaka"), M_ZaiBumonKamokuZandakaDataTable)

        ' The table lookup yields Nothing when no such table exists, for example after removal.
        ' The guard skips the column refresh in that case instead of dereferencing Nothing.
        If (Not (Me.tableM_ZaiBumonKamokuZandaka) Is Nothing) Then
            Me.tableM_ZaiBumonKamokuZandaka.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Builds the default schema: set-level settings first, then the typed table, whose constructor
    ''' creates all 60 columns and the key constraint. Adding the table to Tables after the settings
    ''' lets it inherit this set's locale and case sensitivity.
    ''' </summary>
    Private Sub InitClass()
        DataSetName = TypeDataSetId
        Prefix = ""
        ' A fixed culture keeps string sorting and comparison in the table the same regardless of
        ' the machine's current culture.
        Locale = New System.Globalization.CultureInfo("en-US")
        ' Key strings compare without regard to case. For example, two rows that differ only in
        ' JimushoID "a01" versus "A01" count as duplicates under the key constraint, and Find with
        ' "a01" returns a row stored as "A01".
        CaseSensitive = False
        ' With enforcement on, a duplicate key or a Nothing key value is rejected as soon as the
        ' row is added, not only when it is saved.
        EnforceConstraints = True

        tableM_ZaiBumonKamokuZandaka = New M_ZaiBumonKamokuZandakaDataTable()
        Tables.Add(tableM_ZaiBumonKamokuZandaka)
    End Sub

    ''' <summary>
    ''' Follows the ShouldSerialize naming convention that the component designer looks up by name
    ''' for the M_ZaiBumonKamokuZandaka property. Returning False stops the designer from persisting
    ''' that property.
    ''' </summary>
    Private Function ShouldSerializeM_ZaiBumonKamokuZandaka() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Handler for changes to the Tables and Relations collections. It only acts on removals. When
    ''' the typed table is removed, InitVars finds nothing under its name and resets the cached
    ''' field to Nothing, so the property no longer hands out a detached table.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Typed table for the balance rows. It defines the 60 columns and their constraints and caches
    ''' each column in a field. It adds typed row creation, lookup by the five-part key, and typed
    ''' change events on top of DataTable. Implementing IEnumerable lets For Each run directly over
    ''' the table; each item is a row object.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class M_ZaiBumonKamokuZandakaDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Cached column objects, filled by InitClass for a new table or by InitVars for a cloned
        ''' or merged one. The row properties reach columns only through these fields, so a field
        ''' left as Nothing breaks every accessor for that column.
        ''' </summary>
        Private columnJimushoID As DataColumn
        Private columnNaibuID As DataColumn
        Private columnBumonNaibuID As DataColumn
        Private columnKamokuNaibuID As DataColumn
        Private columnKiKbn As DataColumn
        ''' <summary>
        ''' The amount columns come in debit/credit pairs numbered 1 to 13, and their declaration
        ''' order matches the order InitClass adds them. Pair n of this first group sits at column
        ''' indexes 3+2n and 4+2n. For example, pair 1 is at indexes 5 and 6, and pair 13 at 29 and
        ''' 30.
        ''' </summary>
        Private columnKarikataHasseiGaku1KessanNashi As DataColumn
        Private columnKashikataHasseiGaku1KessanNashi As DataColumn
        Private columnKarikataHasseiGaku2KessanNashi As DataColumn
        Private columnKashikataHasseiGaku2KessanNashi As DataColumn
        Private columnKarikataHasseiGaku3KessanNashi As DataColumn
        Private columnKashikataHasseiGaku3KessanNashi As DataColumn
        Private columnKarikataHasseiGaku4KessanNashi As DataColumn
        Private columnKashikataHasseiGaku4KessanNashi As DataColumn
        Private columnKarikataHasseiGaku5KessanNashi As DataColumn
        Private columnKashikataHasseiGaku5KessanNashi As DataColumn
        Private columnKarikataHasseiGaku6KessanNashi As DataColumn
        Private columnKashikataHasseiGaku6KessanNashi As DataColumn
        Private columnKarikataHasseiGaku7KessanNashi As DataColumn
        Private columnKashikataHasseiGaku7KessanNashi As DataColumn
        Private columnKarikataHasseiGaku8KessanNashi As DataColumn
        Private columnKashikataHasseiGaku8KessanNashi As DataColumn
        Private columnKarikataHasseiGaku9KessanNashi As DataColumn
        Private columnKashikataHasseiGaku9KessanNashi As DataColumn
        Private columnKarikataHasseiGaku10KessanNashi As DataColumn
        Private columnKashikataHasseiGaku10KessanNashi As DataColumn
        Private columnKarikataHasseiGaku11KessanNashi As DataColumn
        Private columnKashikataHasseiGaku11KessanNashi As DataColumn
        Private columnKarikataHasseiGaku12KessanNashi As DataColumn
        Private columnKashikataHasseiGaku12KessanNashi As DataColumn
        Private columnKarikataHasseiGaku13KessanNashi As DataColumn
        Private columnKashikataHasseiGaku13KessanNashi As DataColumn
        ''' <summary>
        ''' Second group of 13 pairs, placed after the first group. Pair n sits at indexes 29+2n and
        ''' 30+2n. For example, pair 1 is at 31 and 32, and pair 13 at 55 and 56.
        ''' </summary>
        Private columnKarikataHasseiGaku1 As DataColumn
        Private columnKashikataHasseiGaku1 As DataColumn
        Private columnKarikataHasseiGaku2 As DataColumn
        Private columnKashikataHasseiGaku2 As DataColumn
        Private columnKarikataHasseiGaku3 As DataColumn
        Private columnKashikataHasseiGaku3 As DataColumn
        Private columnKarikataHasseiGaku4 As DataColumn
        Private columnKashikataHasseiGaku4 As DataColumn
        Private columnKarikataHasseiGaku5 As DataColumn
        Private columnKashikataHasseiGaku5 As DataColumn
        Private columnKarikataHasseiGaku6 As DataColumn
        Private columnKashikataHasseiGaku6 As DataColumn
        Private columnKarikataHasseiGaku7 As DataColumn
        Private columnKashikataHasseiGaku7 As DataColumn
        Private columnKarikataHasseiGaku8 As DataColumn
        Private columnKashikataHasseiGaku8 As DataColumn
        Private columnKarikataHasseiGaku9 As DataColumn
        Private columnKashikataHasseiGaku9 As DataColumn
        Private columnKarikataHasseiGaku10 As DataColumn
        Private columnKashikataHasseiGaku10 As DataColumn
        Private columnKarikataHasseiGaku11 As DataColumn
        Private columnKashikataHasseiGaku11 As DataColumn
        Private columnKarikataHasseiGaku12 As DataColumn
        Private columnKashikataHasseiGaku12 As DataColumn
        Private columnKarikataHasseiGaku13 As DataColumn
        Private columnKashikataHasseiGaku13 As DataColumn
        ''' <summary>
        ''' The last three columns take indexes 57 (RowVersion), 58 (LastUpdateUserID) and 59
        ''' (LastUpdateTime), giving 60 columns in all.
        ''' </summary>
        Private columnRowVersion As DataColumn
        Private columnLastUpdateUserID As DataColumn
        Private columnLastUpdateTime As DataColumn

        ''' <summary>
        ''' Creates a table with the fixed name and the full column set. It is Friend, so outside
        ''' code gets the table through the DataSet rather than constructing one.
        ''' </summary>
        Friend Sub New()
            MyBase.New("M_ZaiBumonKamokuZandaka")
            InitClass()
        End Sub

        ''' <summary>
        ''' Used when a table is rebuilt from a parsed schema. It copies only table-level settings
        ''' from the source table. Columns are supplied later by Merge, and the column fields are
        ''' bound afterwards by InitVars.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)

            ' Copies CaseSensitive only when the source table overrides its own set's value.
            ' Otherwise the new table keeps inheriting from whatever set it is added to. The
            ' source table must belong to a DataSet, or reading table.DataSet here fails with
            ' NullReferenceException.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                CaseSensitive = table.CaseSensitive
            End If

            ' Cultures are compared by name. For example, a source table at ja-JP inside a set at
            ' en-US keeps ja-JP, while a table at the set's own culture inherits instead.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Locale = table.Locale
            End If

            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If

            ' Prefix, MinimumCapacity and DisplayExpression are copied unconditionally, unlike the
            ' three inherited settings above.
            Prefix = table.Prefix
            MinimumCapacity = table.MinimumCapacity
            DisplayExpression = table.DisplayExpression
        End Sub

        ''' <summary>
        ''' Shortcut for Rows.Count, hidden from property grids. It counts every row in the
        ''' collection, including rows marked deleted but not yet accepted.
        ''' </summary>
        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Friend accessors used by the row class to find column names. Each returns the cached
        ''' field, so the result is Nothing when InitVars found no column of that name.
        ''' </summary>
        Friend ReadOnly Property JimushoIDColumn() As DataColumn
            Get
                Return Me.columnJimushoID
            End Get
        End Property

        Friend ReadOnly Property NaibuIDColumn() As DataColumn
            Get
                Return Me.columnNaibuID
            End Get
        End Property

        Friend ReadOnly Property BumonNaibuIDColumn() As DataColumn
            Get
                Return Me.columnBumonNaibuID
            End Get
        End Property

        Friend ReadOnly Property KamokuNaibuIDColumn() As DataColumn
            Get
                Return Me.columnKamokuNaibuID
            End Get
        End Property

        Friend ReadOnly Property KiKbnColumn() As DataColumn
            Get
                Return Me.columnKiKbn
            End Get
        End Property

        ''' <summary>
        ''' The amount column accessors follow the same pattern. Each returns the DataColumn the row
        ''' properties use for the column name, so renaming a column in the collection is picked up
        ''' through ColumnName.
        ''' </summary>
        Friend ReadOnly Property KarikataHasseiGaku1KessanNashiColumn() As DataColumn
            Get
                Return Me.columnKarikataHasseiGaku1KessanNashi
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku1KessanNashiColumn() As DataColumn
            Get
                Return Me.columnKashikataHasseiGaku1KessanNashi
            End Get
        End Property

        Friend ReadOnly Property KarikataHasseiGaku2KessanNashiColumn() As DataColumn
            Get
                Return Me.columnKarikataHasseiGaku2KessanNashi
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku2KessanNashiColumn() As DataColumn
            Get
                Return Me.columnKashikataHasseiGaku2KessanNashi
            End Get
        End Property

        Friend ReadOnly Property KarikataHasseiGaku3KessanNashiColumn() As DataColumn
            Get
                Return Me.columnKarikataHasseiGaku3KessanNashi
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku3KessanNashiColumn() As DataColumn
            Get
                Return Me.columnKashikataHasseiGaku3KessanNashi
            End Get
        End Property

        Friend ReadOnly Property KarikataHasseiGaku4KessanNashiColumn() As DataColumn
            Get
                Return Me.columnKarikataHasseiGaku4KessanNashi
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku4KessanNashiColumn() As DataColumn
            Get
                Return Me.columnKashikataHasseiGaku4KessanNashi
            End Get
        End Property

        Friend ReadOnly Property KarikataHasseiGaku5KessanNashiColumn() As DataColumn
            Get
                Return Me.columnKarikataHasseiGaku5KessanNashi
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku5KessanNashiColumn() As DataColumn
            Get
                Return Me.columnKashikataHasseiGaku5KessanNashi
            End Get
        End Property

        Friend ReadOnly Property KarikataHasseiGaku6KessanNashiColumn() As DataColumn
            Get
                Return Me.columnKarikataHasseiGaku6KessanNashi
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku6KessanNashiColumn() As DataColumn
            Get
                Return Me.columnKashikataHasseiGaku6KessanNashi
            End Get
        End Property

        Friend ReadOnly Property KarikataHasseiGaku7KessanNashiColumn() As DataColumn
            Get
                Return Me.columnKarikataHasseiGaku7KessanNashi
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku7KessanNashiColumn() As DataColumn
            Get
                Return Me.columnKashikataHasseiGaku7KessanNashi
            End Get
        End Property

        Friend ReadOnly Property KarikataHasseiGaku8KessanNashiColumn() As DataColumn
            Get
                Return Me.columnKarikataHasseiGaku8KessanNashi
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku8KessanNashiColumn() As DataColumn
            Get
                Return Me.columnKashikataHasseiGaku8KessanNashi
            End Get
        End Property

        Friend ReadOnly Property KarikataHasseiGaku9KessanNashiColumn() As DataColumn
            Get
                Return Me.columnKarikataHasseiGaku9KessanNashi
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku9KessanNashiColumn() As DataColumn
            Get
                Return Me.columnKashikataHasseiGaku9KessanNashi
            End Get
        End Property

        Friend ReadOnly Property KarikataHasseiGaku10KessanNashiColumn() As DataColumn
            Get
                Return Me.columnKarikataHasseiGaku10KessanNashi
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku10KessanNashiColumn() As DataColumn
            Get
                Return Me.columnKashikataHasseiGaku10KessanNashi
            End Get
        End Property

        Friend ReadOnly Property KarikataHasseiGaku11KessanNashiColumn() As DataColumn
            Get
                Return Me.columnKarikataHasseiGaku11KessanNashi
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku11KessanNashiColumn() As DataColumn
            Get
                Return Me.columnKashikataHasseiGaku11KessanNashi
            End Get
        End Property

        Friend ReadOnly Property KarikataHasseiGaku12KessanNashiColumn() As DataColumn
            Get
                Return Me.columnKarikataHasseiGaku12KessanNashi
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku12KessanNashiColumn() As DataColumn
            Get
                Return Me.columnKashikataHasseiGaku12KessanNashi
            End Get
        End Property

        Friend ReadOnly Property KarikataHasseiGaku13KessanNashiColumn() As DataColumn
            Get
                Return Me.columnKarikataHasseiGaku13KessanNashi
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku13KessanNashiColumn() As DataColumn
            Get
                Return Me.columnKashikataHasseiGaku13KessanNashi
            End Get
        End Property

        Friend ReadOnly Property KarikataHasseiGaku1Column() As DataColumn
            Get
                Return Me.columnKarikataHasseiGaku1
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku1Column() As DataColumn
            Get
                Return Me.columnKashikataHasseiGaku1
            End Get
        End Property

        Friend ReadOnly Property KarikataHasseiGaku2Column() As DataColumn
            Get
                Return Me.columnKarikataHasseiGaku2
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku2Column() As DataColumn
            Get
                Return Me.columnKashikataHasseiGaku2
            End Get
        End Property

        Friend ReadOnly Property KarikataHasseiGaku3Column() As DataColumn
            Get
                Return Me.columnKarikataHasseiGaku3
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku3Column() As DataColumn
            Get
                Return Me.columnKashikataHasseiGaku3
            End Get
        End Property

        Friend ReadOnly Property KarikataHasseiGaku4Column() As DataColumn
            Get
                Return Me.columnKarikataHasseiGaku4
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku4Column() As DataColumn
            Get
                Return Me.columnKashikataHasseiGaku4
            End Get
        End Property

        Friend ReadOnly Property KarikataHasseiGaku5Column() As DataColumn
            Get
                Return Me.columnKarikataHasseiGaku5
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku5Column() As DataColumn
            Get
                Return Me.columnKashikataHasseiGaku5
            End Get
        End Property

        Friend ReadOnly Property KarikataHasseiGaku6Column() As DataColumn
            Get
                Return Me.columnKarikataHasseiGaku6
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku6Column() As DataColumn
            Get
                Return Me.columnKashikataHasseiGaku6
            End Get
        End Property

        Friend ReadOnly Property KarikataHasseiGaku7Column() As DataColumn
            Get
                Return Me.columnKarikataHasseiGaku7
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku7Column() As DataColumn
            Get
                Return Me.columnKashikataHasseiGaku7
            End Get
        End Property

        Friend ReadOnly Property KarikataHasseiGaku8Column() As DataColumn
            Get
                Return Me.columnKarikataHasseiGaku8
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku8Column() As DataColumn
            Get
                Return Me.columnKashikataHasseiGaku8
            End Get
        End Property

        Friend ReadOnly Property KarikataHasseiGaku9Column() As DataColumn
            Get
                Return Me.columnKarikataHasseiGaku9
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku9Column() As DataColumn
            Get
                Return Me.columnKashikataHasseiGaku9
            End Get
        End Property

        Friend ReadOnly Property KarikataHasseiGaku10Column() As DataColumn
            Get
                Return Me.columnKarikataHasseiGaku10
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku10Column() As DataColumn
            Get
                Return Me.columnKashikataHasseiGaku10
            End Get
        End Property

        Friend ReadOnly Property KarikataHasseiGaku11Column() As DataColumn
            Get
                Return Me.columnKarikataHasseiGaku11
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku11Column() As DataColumn
            Get
                Return Me.columnKashikataHasseiGaku11
            End Get
        End Property

        Friend ReadOnly Property KarikataHasseiGaku12Column() As DataColumn
            Get
                Return Me.columnKarikataHasseiGaku12
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku12Column() As DataColumn
            Get
                Return Me.columnKashikataHasseiGaku12
            End Get
        End Property

        Friend ReadOnly Property KarikataHasseiGaku13Column() As DataColumn
            Get
                Return Me.columnKarikataHasseiGaku13
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku13Column() As DataColumn
            Get
                Return Me.columnKashikataHasseiGaku13
            End Get
        End Property

        ''' <summary>
        ''' RowVersion is the column InitClass marks read-only. Its accessor returns that same
        ''' column object.
        ''' </summary>
        Friend ReadOnly Property RowVersionColumn() As DataColumn
            Get
                Return Me.columnRowVersion
            End Get
        End Property

        Friend ReadOnly Property LastUpdateUserIDColumn() As DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property

        Friend ReadOnly Property LastUpdateTimeColumn() As DataColumn
            Get
                Return Me.columnLastUpdateTime
            End Get
        End Property

        ''' <summary>
        ''' Default indexer that casts the row at the given position to the typed row class. An
        ''' index outside 0 to Count-1 fails in Rows with IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_ZaiBumonKamokuZandakaRow
            Get
                Return CType(Me.Rows(index), M_ZaiBumonKamokuZandakaRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed counterparts of the four DataTable row events. The overrides of OnRowChanged,
        ''' OnRowChanging, OnRowDeleted and OnRowDeleting raise them after the base events, and only
        ''' when at least one handler is attached.
        ''' </summary>
        Public Event M_ZaiBumonKamokuZandakaRowChanged As M_ZaiBumonKamokuZandakaRowChangeEventHandler

        Public Event M_ZaiBumonKamokuZandakaRowChanging As M_ZaiBumonKamokuZandakaRowChangeEventHandler

        Public Event M_ZaiBumonKamokuZandakaRowDeleted As M_ZaiBumonKamokuZandakaRowChangeEventHandler

        Public Event M_ZaiBumonKamokuZandakaRowDeleting As M_ZaiBumonKamokuZandakaRowChangeEventHandler

        ''' <summary>
        ''' Adds a row already built by NewM_ZaiBumonKamokuZandakaRow. The row must come from this
        ''' table; a row built by another table is rejected by Rows.Add.
        ''' </summary>
        Public Sub AddM_ZaiBumonKamokuZandakaRow(ByVal row As M_ZaiBumonKamokuZandakaRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds, fills and adds a row in one call. The parameters follow the column order
        ''' exactly: five key values, the 13 first-group pairs, the 13 second-group pairs, then
        ''' RowVersion, LastUpdateUserID and LastUpdateTime. It returns the added row so callers can
        ''' keep a reference.
        ''' </summary>
        Public Function AddM_ZaiBumonKamokuZandakaRow(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal BumonNaibuID As Integer, ByVal KamokuNaibuID As Integer, ByVal KiKbn As String, ByVal KarikataHasseiGaku1KessanNashi As Decimal, ByVal KashikataHasseiGaku1KessanNashi As Decimal, ByVal KarikataHasseiGaku2KessanNashi As Decimal, ByVal KashikataHasseiGaku2KessanNashi As Decimal, ByVal KarikataHasseiGaku3KessanNashi As Decimal, ByVal KashikataHasseiGaku3KessanNashi As Decimal, ByVal KarikataHasseiGaku4KessanNashi As Decimal, ByVal KashikataHasseiGaku4KessanNashi As Decimal, ByVal KarikataHasseiGaku5KessanNashi As Decimal, ByVal KashikataHasseiGaku5KessanNashi As Decimal, ByVal KarikataHasseiGaku6KessanNashi As Decimal, ByVal KashikataHasseiGaku6KessanNashi As Decimal, ByVal KarikataHasseiGaku7KessanNashi As Decimal, ByVal KashikataHasseiGaku7KessanNashi As Decimal, ByVal KarikataHasseiGaku8KessanNashi As Decimal, ByVal KashikataHasseiGaku8KessanNashi As Decimal, ByVal KarikataHasseiGaku9KessanNashi As Decimal, ByVal KashikataHasseiGaku9KessanNashi As Decimal, ByVal KarikataHasseiGaku10KessanNashi As Decimal, ByVal KashikataHasseiGaku10KessanNashi As Decimal, ByVal KarikataHasseiGaku11KessanNashi As Decimal, ByVal KashikataHasseiGaku11KessanNashi As Decimal, ByVal KarikataHasseiGaku12KessanNashi As Decimal, ByVal KashikataHasseiGaku12KessanNashi As Decimal, ByVal KarikataHasseiGaku13KessanNashi As Decimal, ByVal KashikataHasseiGaku13KessanNashi As Decimal, ByVal KarikataHasseiGaku1 As Decimal, ByVal KashikataHasseiGaku1 As Decimal, ByVal KarikataHasseiGaku2 As Decimal, ByVal KashikataHasseiGaku2 As Decimal, ByVal KarikataHasseiGaku3 As Decimal, ByVal KashikataHasseiGaku3 As Decimal, ByVal KarikataHasseiGaku4 As Decimal, ByVal KashikataHasseiGaku4 As Decimal, ByVal KarikataHasseiGaku5 As Decimal, ByVal KashikataHasseiGaku5 As Decimal, ByVal KarikataHasseiGaku6 As Decimal, ByVal KashikataHasseiGaku6 As Decimal, ByVal KarikataHasseiGaku7 As Decimal, ByVal KashikataHasseiGaku7 As Decimal, ByVal KarikataHasseiGaku8 As Decimal, ByVal KashikataHasseiGaku8 As Decimal, ByVal KarikataHasseiGaku9 As Decimal, ByVal KashikataHasseiGaku9 As Decimal, ByVal KarikataHasseiGaku10 As Decimal, ByVal KashikataHasseiGaku10 As Decimal, ByVal KarikataHasseiGaku11 As Decimal, ByVal KashikataHasseiGaku11 As Decimal, ByVal KarikataHasseiGaku12 As Decimal, ByVal KashikataHasseiGaku12 As Decimal, ByVal KarikataHasseiGaku13 As Decimal, ByVal KashikataHasseiGaku13 As Decimal, ByVal RowVersion() As Byte, ByVal LastUpdateUserID As String, ByVal LastUpdateTime As Date) As M_ZaiBumonKamokuZandakaRow
            Dim rowM_ZaiBumonKamokuZandakaRow As M_ZaiBumonKamokuZandakaRow = CType(Me.NewRow, M_ZaiBumonKamokuZandakaRow)
            ' ItemArray assigns values by position, so this array's order must match the order
            ' InitClass adds the columns. For example, KashikataHasseiGaku7 is element 44 and must
            ' correspond to column index 44. Reordering either list silently puts amounts into the
            ' wrong columns.
            rowM_ZaiBumonKamokuZandakaRow.ItemArray = New Object() {JimushoID, NaibuID, BumonNaibuID, KamokuNaibuID, KiKbn, KarikataHasseiGaku1KessanNashi, KashikataHasseiGaku1KessanNashi, KarikataHasseiGaku2KessanNashi, KashikataHasseiGaku2KessanNashi, KarikataHasseiGaku3KessanNashi, KashikataHasseiGaku3KessanNashi, KarikataHasseiGaku4KessanNashi, KashikataHasseiGaku4KessanNashi, KarikataHasseiGaku5KessanNashi, KashikataHasseiGaku5KessanNashi, KarikataHasseiGaku6KessanNashi, KashikataHasseiGaku6KessanNashi, KarikataHasseiGaku7KessanNashi, KashikataHasseiGaku7KessanNashi, KarikataHasseiGaku8KessanNashi, KashikataHasseiGaku8KessanNashi, KarikataHasseiGaku9KessanNashi, KashikataHasseiGaku9KessanNashi, KarikataHasseiGaku10KessanNashi, KashikataHasseiGaku10KessanNashi, KarikataHasseiGaku11KessanNashi, KashikataHasseiGaku11KessanNashi, KarikataHasseiGaku12KessanNashi, KashikataHasseiGaku12KessanNashi, KarikataHasseiGaku13KessanNashi, KashikataHasseiGaku13KessanNashi, KarikataHasseiGaku1, KashikataHasseiGaku1, KarikataHasseiGaku2, KashikataHasseiGaku2, KarikataHasseiGaku3, KashikataHasseiGaku3, KarikataHasseiGaku4, KashikataHasseiGaku4, KarikataHasseiGaku5, KashikataHasseiGaku5, KarikataHasseiGaku6, KashikataHasseiGaku6, KarikataHasseiGaku7, KashikataHasseiGaku7, KarikataHasseiGaku8, KashikataHasseiGaku8, KarikataHasseiGaku9, KashikataHasseiGaku9, KarikataHasseiGaku10, KashikataHasseiGaku10, KarikataHasseiGaku11, KashikataHasseiGaku11, KarikataHasseiGaku12, KashikataHasseiGaku12, KarikataHasseiGaku13, KashikataHasseiGaku13, RowVersion, LastUpdateUserID, LastUpdateTime}
            ' Adding the row runs the key constraint and the not-null checks. A row whose five key
            ' values match an existing row under case-insensitive comparison fails with
            ' ConstraintException, and the row is not added.
            Me.Rows.Add(rowM_ZaiBumonKamokuZandakaRow)
            Return rowM_ZaiBumonKamokuZandakaRow
        End Function

        ''' <summary>
        ''' Looks a row up through the primary key that the key constraint in InitClass establishes.
        ''' The five values must be given in key order: JimushoID, NaibuID, BumonNaibuID,
        ''' KamokuNaibuID, KiKbn. It returns Nothing when no row matches. String parts compare
        ''' case-insensitively, as described for InitClass.
        ''' </summary>
        Public Function FindByJimushoIDNaibuIDBumonNaibuIDKamokuNaibuIDKiKbn(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal BumonNaibuID As Integer, ByVal KamokuNaibuID As Integer, ByVal KiKbn As String) As M_ZaiBumonKamokuZandakaRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID, BumonNaibuID, KamokuNaibuID, KiKbn}), M_ZaiBumonKamokuZandakaRow)
        End Function

        ''' <summary>
        ''' Returns the Rows enumerator, so For Each over the table yields DataRow objects, which
        ''' are the typed rows created by NewRowFromBuilder.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' DataTable.Clone copies the structure into a new instance obtained from CreateInstance.
        ''' InitVars then re-points the clone's column fields at its own columns, so its rows read
        ''' and write the clone's columns rather than the source's.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As M_ZaiBumonKamokuZandakaDataTable = CType(MyBase.Clone, M_ZaiBumonKamokuZandakaDataTable)
            cln.InitVars()

            Return cln
        End Function

        ''' <summary>
        ''' Lets DataTable's cloning and copying create an instance of this typed class instead of a
        ''' plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As System.Data.DataTable
            Return New M_ZaiBumonKamokuZandakaDataTable()
        End Function

        ''' <summary>
        ''' Rebinds every column field by name lookup in Columns. A name missing from the collection
        ''' leaves that field Nothing. It is called after Clone and whenever the owning DataSet
        ''' resynchronises after a merge or read.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnJimushoID = Columns("JimushoID")
            Me.columnNaibuID = Columns("NaibuID")
            Me.columnBumonNaibuID = Columns("BumonNaibuID")
            Me.columnKamokuNaibuID = Columns("KamokuNaibuID")
            Me.columnKiKbn = Columns("KiKbn")
            Me.columnKarikataHasseiGaku1KessanNashi = Columns("KarikataHasseiGaku1KessanNashi")
            Me.columnKashikataHasseiGaku1KessanNashi = Columns("KashikataHasseiGaku1KessanNashi")
            Me.columnKarikataHasseiGaku2KessanNashi = Columns("KarikataHasseiGaku2KessanNashi")
            Me.columnKashikataHasseiGaku2KessanNashi = Columns("KashikataHasseiGaku2KessanNashi")
            Me.columnKarikataHasseiGaku3KessanNashi = Columns("KarikataHasseiGaku3KessanNashi")
            Me.columnKashikataHasseiGaku3KessanNashi = Columns("KashikataHasseiGaku3KessanNashi")
            Me.columnKarikataHasseiGaku4KessanNashi = Columns("KarikataHasseiGaku4KessanNashi")
            Me.columnKashikataHasseiGaku4KessanNashi = Columns("KashikataHasseiGaku4KessanNashi")
            Me.columnKarikataHasseiGaku5KessanNashi = Columns("KarikataHasseiGaku5KessanNashi")
            Me.columnKashikataHasseiGaku5KessanNashi = Columns("KashikataHasseiGaku5KessanNashi")
            Me.columnKarikataHasseiGaku6KessanNashi = Columns("KarikataHasseiGaku6KessanNashi")
            Me.columnKashikataHasseiGaku6KessanNashi = Columns("KashikataHasseiGaku6KessanNashi")
            Me.columnKarikataHasseiGaku7KessanNashi = Columns("KarikataHasseiGaku7KessanNashi")
            Me.columnKashikataHasseiGaku7KessanNashi = Columns("KashikataHasseiGaku7KessanNashi")
            Me.columnKarikataHasseiGaku8KessanNashi = Columns("KarikataHasseiGaku8KessanNashi")
            Me.columnKashikataHasseiGaku8KessanNashi = Columns("KashikataHasseiGaku8KessanNashi")
            Me.columnKarikataHasseiGaku9KessanNashi = Columns("KarikataHasseiGaku9KessanNashi")
            Me.columnKashikataHasseiGaku9KessanNashi = Columns("KashikataHasseiGaku9KessanNashi")
            Me.columnKarikataHasseiGaku10KessanNashi = Columns("KarikataHasseiGaku10KessanNashi")
            Me.columnKashikataHasseiGaku10KessanNashi = Columns("KashikataHasseiGaku10KessanNashi")
            Me.columnKarikataHasseiGaku11KessanNashi = Columns("KarikataHasseiGaku11KessanNashi")
            Me.columnKashikataHasseiGaku11KessanNashi = Columns("KashikataHasseiGaku11KessanNashi")
            Me.columnKarikataHasseiGaku12KessanNashi = Columns("KarikataHasseiGaku12KessanNashi")
            Me.columnKashikataHasseiGaku12KessanNashi = Columns("KashikataHasseiGaku12KessanNashi")
            Me.columnKarikataHasseiGaku13KessanNashi = Columns("KarikataHasseiGaku13KessanNashi")
            Me.columnKashikataHasseiGaku13KessanNashi = Columns("KashikataHasseiGaku13KessanNashi")
            Me.columnKarikataHasseiGaku1 = Columns("KarikataHasseiGaku1")
            Me.columnKashikataHasseiGaku1 = Columns("KashikataHasseiGaku1")
            Me.columnKarikataHasseiGaku2 = Columns("KarikataHasseiGaku2")
            Me.columnKashikataHasseiGaku2 = Columns("KashikataHasseiGaku2")
            Me.columnKarikataHasseiGaku3 = Columns("KarikataHasseiGaku3")
            Me.columnKashikataHasseiGaku3 = Columns("KashikataHasseiGaku3")
            Me.columnKarikataHasseiGaku4 = Columns("KarikataHasseiGaku4")
            Me.columnKashikataHasseiGaku4 = Columns("KashikataHasseiGaku4")
            Me.columnKarikataHasseiGaku5 = Columns("KarikataHasseiGaku5")
            Me.columnKashikataHasseiGaku5 = Columns("KashikataHasseiGaku5")
            Me.columnKarikataHasseiGaku6 = Columns("KarikataHasseiGaku6")
            Me.columnKashikataHasseiGaku6 = Columns("KashikataHasseiGaku6")
            Me.columnKarikataHasseiGaku7 = Columns("KarikataHasseiGaku7")
            Me.columnKashikataHasseiGaku7 = Columns("KashikataHasseiGaku7")
            Me.columnKarikataHasseiGaku8 = Columns("KarikataHasseiGaku8")
            Me.columnKashikataHasseiGaku8 = Columns("KashikataHasseiGaku8")
            Me.columnKarikataHasseiGaku9 = Columns("KarikataHasseiGaku9")
            Me.columnKashikataHasseiGaku9 = Columns("KashikataHasseiGaku9")
            Me.columnKarikataHasseiGaku10 = Columns("KarikataHasseiGaku10")
            Me.columnKashikataHasseiGaku10 = Columns("KashikataHasseiGaku10")
            Me.columnKarikataHasseiGaku11 = Columns("KarikataHasseiGaku11")
            Me.columnKashikataHasseiGaku11 = Columns("KashikataHasseiGaku11")
            Me.columnKarikataHasseiGaku12 = Columns("KarikataHasseiGaku12")
            Me.columnKashikataHasseiGaku12 = Columns("KashikataHasseiGaku12")
            Me.columnKarikataHasseiGaku13 = Columns("KarikataHasseiGaku13")
            Me.columnKashikataHasseiGaku13 = Columns("KashikataHasseiGaku13")
            Me.columnRowVersion = Columns("RowVersion")
            Me.columnLastUpdateUserID = Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = Columns("LastUpdateTime")
        End Sub

        ''' <summary>
        ''' Creates the 60 columns in the fixed order that ItemArray and the Add method rely on. It
        ''' then adds the key constraint and the column rules. Called only from the parameterless
        ''' constructor, so rebuilt and cloned tables get their columns elsewhere.
        ''' </summary>
        Private Sub InitClass()
            ' Every column uses MappingType.Element, so in XML each value is written as a child
            ' element of the row, not as an attribute.
            Me.columnJimushoID = New DataColumn("JimushoID", GetType(String), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New DataColumn("NaibuID", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnNaibuID)
            Me.columnBumonNaibuID = New DataColumn("BumonNaibuID", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnBumonNaibuID)
            Me.columnKamokuNaibuID = New DataColumn("KamokuNaibuID", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnKamokuNaibuID)
            Me.columnKiKbn = New DataColumn("KiKbn", GetType(String), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnKiKbn)
            ' All 52 amount columns are Decimal with no expression and, unlike the key columns,
            ' accept DBNull. That is why each amount has Is...Null and Set...Null helpers on the
            ' row.
            Me.columnKarikataHasseiGaku1KessanNashi = New DataColumn("KarikataHasseiGaku1KessanNashi", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnKarikataHasseiGaku1KessanNashi)
            Me.columnKashikataHasseiGaku1KessanNashi = New DataColumn("KashikataHasseiGaku1KessanNashi", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnKashikataHasseiGaku1KessanNashi)
            Me.columnKarikataHasseiGaku2KessanNashi = New DataColumn("KarikataHasseiGaku2KessanNashi", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnKarikataHasseiGaku2KessanNashi)
            Me.columnKashikataHasseiGaku2KessanNashi = New DataColumn("KashikataHasseiGaku2KessanNashi", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnKashikataHasseiGaku2KessanNashi)
            Me.columnKarikataHasseiGaku3KessanNashi = New DataColumn("KarikataHasseiGaku3KessanNashi", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnKarikataHasseiGaku3KessanNashi)
            Me.columnKashikataHasseiGaku3KessanNashi = New DataColumn("KashikataHasseiGaku3KessanNashi", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnKashikataHasseiGaku3KessanNashi)
            Me.columnKarikataHasseiGaku4KessanNashi = New DataColumn("KarikataHasseiGaku4KessanNashi", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnKarikataHasseiGaku4KessanNashi)
            Me.columnKashikataHasseiGaku4KessanNashi = New DataColumn("KashikataHasseiGaku4KessanNashi", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnKashikataHasseiGaku4KessanNashi)
            Me.columnKarikataHasseiGaku5KessanNashi = New DataColumn("KarikataHasseiGaku5KessanNashi", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnKarikataHasseiGaku5KessanNashi)
            Me.columnKashikataHasseiGaku5KessanNashi = New DataColumn("KashikataHasseiGaku5KessanNashi", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnKashikataHasseiGaku5KessanNashi)
            Me.columnKarikataHasseiGaku6KessanNashi = New DataColumn("KarikataHasseiGaku6KessanNashi", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnKarikataHasseiGaku6KessanNashi)
            Me.columnKashikataHasseiGaku6KessanNashi = New DataColumn("KashikataHasseiGaku6KessanNashi", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnKashikataHasseiGaku6KessanNashi)
            Me.columnKarikataHasseiGaku7KessanNashi = New DataColumn("KarikataHasseiGaku7KessanNashi", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnKarikataHasseiGaku7KessanNashi)
            Me.columnKashikataHasseiGaku7KessanNashi = New DataColumn("KashikataHasseiGaku7KessanNashi", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnKashikataHasseiGaku7KessanNashi)
            Me.columnKarikataHasseiGaku8KessanNashi = New DataColumn("KarikataHasseiGaku8KessanNashi", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnKarikataHasseiGaku8KessanNashi)
            Me.columnKashikataHasseiGaku8KessanNashi = New DataColumn("KashikataHasseiGaku8KessanNashi", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnKashikataHasseiGaku8KessanNashi)
            Me.columnKarikataHasseiGaku9KessanNashi = New DataColumn("KarikataHasseiGaku9KessanNashi", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnKarikataHasseiGaku9KessanNashi)
            Me.columnKashikataHasseiGaku9KessanNashi = New DataColumn("KashikataHasseiGaku9KessanNashi", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnKashikataHasseiGaku9KessanNashi)
            Me.columnKarikataHasseiGaku10KessanNashi = New DataColumn("KarikataHasseiGaku10KessanNashi", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnKarikataHasseiGaku10KessanNashi)
            Me.columnKashikataHasseiGaku10KessanNashi = New DataColumn("KashikataHasseiGaku10KessanNashi", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnKashikataHasseiGaku10KessanNashi)
            Me.columnKarikataHasseiGaku11KessanNashi = New DataColumn("KarikataHasseiGaku11KessanNashi", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnKarikataHasseiGaku11KessanNashi)
            Me.columnKashikataHasseiGaku11KessanNashi = New DataColumn("KashikataHasseiGaku11KessanNashi", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnKashikataHasseiGaku11KessanNashi)
            Me.columnKarikataHasseiGaku12KessanNashi = New DataColumn("KarikataHasseiGaku12KessanNashi", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnKarikataHasseiGaku12KessanNashi)
            Me.columnKashikataHasseiGaku12KessanNashi = New DataColumn("KashikataHasseiGaku12KessanNashi", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnKashikataHasseiGaku12KessanNashi)
            Me.columnKarikataHasseiGaku13KessanNashi = New DataColumn("KarikataHasseiGaku13KessanNashi", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnKarikataHasseiGaku13KessanNashi)
            Me.columnKashikataHasseiGaku13KessanNashi = New DataColumn("KashikataHasseiGaku13KessanNashi", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnKashikataHasseiGaku13KessanNashi)
            ' The second group of 26 amount columns starts here, at column index 31, with the same
            ' type and mapping as the first group.
            Me.columnKarikataHasseiGaku1 = New DataColumn("KarikataHasseiGaku1", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnKarikataHasseiGaku1)
            Me.columnKashikataHasseiGaku1 = New DataColumn("KashikataHasseiGaku1", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnKashikataHasseiGaku1)
            Me.columnKarikataHasseiGaku2 = New DataColumn("KarikataHasseiGaku2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnKarikataHasseiGaku2)
            Me.columnKashikataHasseiGaku2 = New DataColumn("KashikataHasseiGaku2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnKashikataHasseiGaku2)
            Me.columnKarikataHasseiGaku3 = New DataColumn("KarikataHasseiGaku3", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnKarikataHasseiGaku3)
            Me.columnKashikataHasseiGaku3 = New DataColumn("KashikataHasseiGaku3", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnKashikataHasseiGaku3)
            Me.columnKarikataHasseiGaku4 = New DataColumn("KarikataHasseiGaku4", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnKarikataHasseiGaku4)
            Me.columnKashikataHasseiGaku4 = New DataColumn("KashikataHasseiGaku4", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnKashikataHasseiGaku4)
            Me.columnKarikataHasseiGaku5 = New DataColumn("KarikataHasseiGaku5", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnKarikataHasseiGaku5)
            Me.columnKashikataHasseiGaku5 = New DataColumn("KashikataHasseiGaku5", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnKashikataHasseiGaku5)
            Me.columnKarikataHasseiGaku6 = New DataColumn("KarikataHasseiGaku6", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnKarikataHasseiGaku6)
            Me.columnKashikataHasseiGaku6 = New DataColumn("KashikataHasseiGaku6", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnKashikataHasseiGaku6)
            Me.columnKarikataHasseiGaku7 = New DataColumn("KarikataHasseiGaku7", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnKarikataHasseiGaku7)
            Me.columnKashikataHasseiGaku7 = New DataColumn("KashikataHasseiGaku7", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnKashikataHasseiGaku7)
            Me.columnKarikataHasseiGaku8 = New DataColumn("KarikataHasseiGaku8", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnKarikataHasseiGaku8)
            Me.columnKashikataHasseiGaku8 = New DataColumn("KashikataHasseiGaku8", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnKashikataHasseiGaku8)
            Me.columnKarikataHasseiGaku9 = New DataColumn("KarikataHasseiGaku9", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnKarikataHasseiGaku9)
            Me.columnKashikataHasseiGaku9 = New DataColumn("KashikataHasseiGaku9", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnKashikataHasseiGaku9)
            Me.columnKarikataHasseiGaku10 = New DataColumn("KarikataHasseiGaku10", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnKarikataHasseiGaku10)
            Me.columnKashikataHasseiGaku10 = New DataColumn("KashikataHasseiGaku10", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnKashikataHasseiGaku10)
            Me.columnKarikataHasseiGaku11 = New DataColumn("KarikataHasseiGaku11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnKarikataHasseiGaku11)
            Me.columnKashikataHasseiGaku11 = New DataColumn("KashikataHasseiGaku11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnKashikataHasseiGaku11)
            Me.columnKarikataHasseiGaku12 = New DataColumn("KarikataHasseiGaku12", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnKarikataHasseiGaku12)
            Me.columnKashikataHasseiGaku12 = New DataColumn("KashikataHasseiGaku12", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnKashikataHasseiGaku12)
            Me.columnKarikataHasseiGaku13 = New DataColumn("KarikataHasseiGaku13", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnKarikataHasseiGaku13)
            Me.columnKashikataHasseiGaku13 = New DataColumn("KashikataHasseiGaku13", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnKashikataHasseiGaku13)
            ' RowVersion holds a byte array, which is read back by a direct cast in the row
            ' property rather than through NullReplace.
            Me.columnRowVersion = New DataColumn("RowVersion", GetType(Byte()), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New DataColumn("LastUpdateUserID", GetType(String), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New DataColumn("LastUpdateTime", GetType(Date), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnLastUpdateTime)

            ' The unique constraint over the five key columns, with isPrimaryKey True, also
            ' becomes the table's PrimaryKey. This is what Find relies on and what rejects
            ' duplicate keys on add. The column order here fixes the order of Find's arguments.
            Constraints.Add(New UniqueConstraint("ZaiBumonKamokuZandakaDataKey1", New DataColumn() {Me.columnJimushoID, Me.columnNaibuID, Me.columnBumonNaibuID, Me.columnKamokuNaibuID, Me.columnKiKbn}, True))

            ' The five key columns reject DBNull. Adding a row with any of them unset fails with
            ' NoNullAllowedException, which is why the row class has no Set...Null helpers for
            ' these columns.
            Me.columnJimushoID.AllowDBNull = False
            Me.columnNaibuID.AllowDBNull = False
            Me.columnBumonNaibuID.AllowDBNull = False
            Me.columnKamokuNaibuID.AllowDBNull = False
            Me.columnKiKbn.AllowDBNull = False
            ' RowVersion is the only column marked read-only here, so writes through the row's
            ' RowVersion setter and SetRowVersionNull are subject to DataRow's read-only check.
            Me.columnRowVersion.ReadOnly = True
        End Sub

        ''' <summary>
        ''' Creates a detached typed row with this table's columns. The row is not part of the table
        ''' until it is passed to AddM_ZaiBumonKamokuZandakaRow or Rows.Add, so constraints are not
        ''' checked before then.
        ''' </summary>
        Public Function NewM_ZaiBumonKamokuZandakaRow() As M_ZaiBumonKamokuZandakaRow
            Return CType(Me.NewRow, M_ZaiBumonKamokuZandakaRow)
        End Function

        ''' <summary>
        ''' Called by NewRow and by row loading. It is what makes every row in this table an
        ''' M_ZaiBumonKamokuZandakaRow, so the casts in the indexer and the events succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New M_ZaiBumonKamokuZandakaRow(builder)
        End Function

        ''' <summary>
        ''' Reports the typed row class to DataTable so that row arrays it allocates have the
        ''' matching element type.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(M_ZaiBumonKamokuZandakaRow)
        End Function

        ''' <summary>
        ''' Runs the base handling first, so the standard RowChanged event fires before the typed
        ''' one. The typed event receives the same row and action, cast to the typed classes.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)

            ' The typed event is raised only when a handler exists, which skips building the
            ' event-argument object when nobody listens.
            If (Not (Me.M_ZaiBumonKamokuZandakaRowChangedEvent) Is Nothing) Then
                RaiseEvent M_ZaiBumonKamokuZandakaRowChanged(Me, New M_ZaiBumonKamokuZandakaRowChangeEvent(CType(e.Row, M_ZaiBumonKamokuZandakaRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised before a change is committed. A handler that throws here aborts the add or
        ''' change, since the base DataTable propagates the exception.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)

            If (Not (Me.M_ZaiBumonKamokuZandakaRowChangingEvent) Is Nothing) Then
                RaiseEvent M_ZaiBumonKamokuZandakaRowChanging(Me, New M_ZaiBumonKamokuZandakaRowChangeEvent(CType(e.Row, M_ZaiBumonKamokuZandakaRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised after Delete marks the row. The row is still in Rows, with RowState Deleted,
        ''' until AcceptChanges removes it.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)

            If (Not (Me.M_ZaiBumonKamokuZandakaRowDeletedEvent) Is Nothing) Then
                RaiseEvent M_ZaiBumonKamokuZandakaRowDeleted(Me, New M_ZaiBumonKamokuZandakaRowChangeEvent(CType(e.Row, M_ZaiBumonKamokuZandakaRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised before the deletion takes effect, with the row still in its previous state.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)

            If (Not (Me.M_ZaiBumonKamokuZandakaRowDeletingEvent) Is Nothing) Then
                RaiseEvent M_ZaiBumonKamokuZandakaRowDeleting(Me, New M_ZaiBumonKamokuZandakaRowChangeEvent(CType(e.Row, M_ZaiBumonKamokuZandakaRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Removes the row from the collection immediately rather than marking it deleted. No
        ''' deletion is recorded for a later update, unlike calling Delete on the row.
        ''' </summary>
        Public Sub RemoveM_ZaiBumonKamokuZandakaRow(ByVal row As M_ZaiBumonKamokuZandakaRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    ''' <summary>
    ''' Typed row. Each column has a pair of properties: the N-prefixed one reads and writes the raw
    ''' Object, including DBNull, and the plain one converts to the column's type. Each nullable
    ''' column also has Is...Null and Set...Null helpers.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class M_ZaiBumonKamokuZandakaRow
        Inherits DataRow

        ''' <summary>
        ''' The owning typed table, cached once at construction. Every property reaches its column
        ''' name through this reference.
        ''' </summary>
        Private tableM_ZaiBumonKamokuZandaka As M_ZaiBumonKamokuZandakaDataTable

        ''' <summary>
        ''' The builder is supplied only by DataTable's row creation, and Me.Table is already set
        ''' when the base constructor returns. The cast succeeds because NewRowFromBuilder is
        ''' overridden only in the typed table.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_ZaiBumonKamokuZandaka = CType(Me.Table, M_ZaiBumonKamokuZandakaDataTable)
        End Sub

        ''' <summary>
        ''' Raw access to JimushoID. The getter may return DBNull on a detached row, and the setter
        ''' accepts any value DataRow can convert to String. Assigning DBNull.Value is allowed here,
        ''' but AllowDBNull False rejects it once the row is in the table.
        ''' </summary>
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_ZaiBumonKamokuZandaka.JimushoIDColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiBumonKamokuZandaka.JimushoIDColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Typed JimushoID. The getter passes the stored value through NullReplace.NStr. Unlike the
        ''' amount getters, it has no Try block, so any exception from that call propagates
        ''' unchanged.
        ''' </summary>
        Public Property JimushoID() As String
            Get
                Return NullReplace.NStr(Me(Me.tableM_ZaiBumonKamokuZandaka.JimushoIDColumn.ColumnName))
            End Get
            Set(ByVal Value As String)
                Me(Me.tableM_ZaiBumonKamokuZandaka.JimushoIDColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_ZaiBumonKamokuZandaka.NaibuIDColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiBumonKamokuZandaka.NaibuIDColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Typed NaibuID through NullReplace.NInt, like the other two integer key parts. Any
        ''' exception from the conversion propagates unwrapped.
        ''' </summary>
        Public Property NaibuID() As Integer
            Get
                Return NullReplace.NInt(Me(Me.tableM_ZaiBumonKamokuZandaka.NaibuIDColumn.ColumnName))
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableM_ZaiBumonKamokuZandaka.NaibuIDColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NBumonNaibuID() As Object
            Get
                Return Me(Me.tableM_ZaiBumonKamokuZandaka.BumonNaibuIDColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiBumonKamokuZandaka.BumonNaibuIDColumn.ColumnName) = Value
            End Set
        End Property

        Public Property BumonNaibuID() As Integer
            Get
                Return NullReplace.NInt(Me(Me.tableM_ZaiBumonKamokuZandaka.BumonNaibuIDColumn.ColumnName))
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableM_ZaiBumonKamokuZandaka.BumonNaibuIDColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NKamokuNaibuID() As Object
            Get
                Return Me(Me.tableM_ZaiBumonKamokuZandaka.KamokuNaibuIDColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KamokuNaibuIDColumn.ColumnName) = Value
            End Set
        End Property

        Public Property KamokuNaibuID() As Integer
            Get
                Return NullReplace.NInt(Me(Me.tableM_ZaiBumonKamokuZandaka.KamokuNaibuIDColumn.ColumnName))
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KamokuNaibuIDColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NKiKbn() As Object
            Get
                Return Me(Me.tableM_ZaiBumonKamokuZandaka.KiKbnColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KiKbnColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Typed KiKbn, the last key part. It is read like JimushoID through NullReplace.NStr, with
        ''' no exception wrapping.
        ''' </summary>
        Public Property KiKbn() As String
            Get
                Return NullReplace.NStr(Me(Me.tableM_ZaiBumonKamokuZandaka.KiKbnColumn.ColumnName))
            End Get
            Set(ByVal Value As String)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KiKbnColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to the first debit amount of the first group, column index 5. Use this or
        ''' IsKarikataHasseiGaku1KessanNashiNull to tell a stored DBNull apart from a number.
        ''' </summary>
        Public Property NKarikataHasseiGaku1KessanNashi() As Object
            Get
                Return Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku1KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku1KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Typed first-group debit amount for period 1. The stored value goes through
        ''' NullReplace.NDec, and an InvalidCastException raised during that read is rethrown as
        ''' StrongTypingException. Callers catching cast errors must therefore catch
        ''' StrongTypingException instead.
        ''' </summary>
        Public Property KarikataHasseiGaku1KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku1KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    ' The original InvalidCastException is kept as the inner exception, so its
                    ' details stay available to handlers and logs.
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' Boxes the Decimal into the column. Through this setter a value can only be set,
                ' never cleared; use SetKarikataHasseiGaku1KessanNashiNull to store DBNull.
                Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku1KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NKashikataHasseiGaku1KessanNashi() As Object
            Get
                Return Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku1KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku1KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property KashikataHasseiGaku1KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku1KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku1KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NKarikataHasseiGaku2KessanNashi() As Object
            Get
                Return Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku2KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku2KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Period 2 of the first group sits at column index 7 (3+2×2). Its credit partner,
        ''' KashikataHasseiGaku2KessanNashi, follows at index 8.
        ''' </summary>
        Public Property KarikataHasseiGaku2KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku2KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku2KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NKashikataHasseiGaku2KessanNashi() As Object
            Get
                Return Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku2KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku2KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property KashikataHasseiGaku2KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku2KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku2KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NKarikataHasseiGaku3KessanNashi() As Object
            Get
                Return Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku3KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku3KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property KarikataHasseiGaku3KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku3KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku3KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NKashikataHasseiGaku3KessanNashi() As Object
            Get
                Return Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku3KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku3KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property KashikataHasseiGaku3KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku3KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku3KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NKarikataHasseiGaku4KessanNashi() As Object
            Get
                Return Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku4KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku4KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property KarikataHasseiGaku4KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku4KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku4KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NKashikataHasseiGaku4KessanNashi() As Object
            Get
                Return Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku4KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku4KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property KashikataHasseiGaku4KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku4KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku4KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NKarikataHasseiGaku5KessanNashi() As Object
            Get
                Return Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku5KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku5KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Period 5 of the first group uses column indexes 13 and 15 for debit and credit? No:
        ''' debit is 3+2×5 = 13 and credit is 4+2×5 = 14. The read path is the same NullReplace.NDec
        ''' conversion with StrongTypingException wrapping.
        ''' </summary>
        Public Property KarikataHasseiGaku5KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku5KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku5KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NKashikataHasseiGaku5KessanNashi() As Object
            Get
                Return Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku5KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku5KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property KashikataHasseiGaku5KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku5KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku5KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NKarikataHasseiGaku6KessanNashi() As Object
            Get
                Return Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku6KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku6KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property KarikataHasseiGaku6KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku6KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku6KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NKashikataHasseiGaku6KessanNashi() As Object
            Get
                Return Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku6KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku6KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property KashikataHasseiGaku6KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku6KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku6KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NKarikataHasseiGaku7KessanNashi() As Object
            Get
                Return Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku7KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku7KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property KarikataHasseiGaku7KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku7KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku7KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NKashikataHasseiGaku7KessanNashi() As Object
            Get
                Return Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku7KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku7KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property KashikataHasseiGaku7KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku7KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku7KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NKarikataHasseiGaku8KessanNashi() As Object
            Get
                Return Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku8KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku8KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property KarikataHasseiGaku8KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku8KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku8KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NKashikataHasseiGaku8KessanNashi() As Object
            Get
                Return Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku8KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku8KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property KashikataHasseiGaku8KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku8KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku8KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NKarikataHasseiGaku9KessanNashi() As Object
            Get
                Return Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku9KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku9KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Period 9 of the first group is at column index 21 (3+2×9), and its credit partner is at
        ''' 22.
        ''' </summary>
        Public Property KarikataHasseiGaku9KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku9KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku9KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NKashikataHasseiGaku9KessanNashi() As Object
            Get
                Return Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku9KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku9KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property KashikataHasseiGaku9KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku9KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku9KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NKarikataHasseiGaku10KessanNashi() As Object
            Get
                Return Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku10KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku10KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property KarikataHasseiGaku10KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku10KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku10KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NKashikataHasseiGaku10KessanNashi() As Object
            Get
                Return Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku10KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku10KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property KashikataHasseiGaku10KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku10KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku10KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NKarikataHasseiGaku11KessanNashi() As Object
            Get
                Return Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku11KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku11KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property KarikataHasseiGaku11KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku11KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku11KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NKashikataHasseiGaku11KessanNashi() As Object
            Get
                Return Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku11KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku11KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property KashikataHasseiGaku11KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku11KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku11KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NKarikataHasseiGaku12KessanNashi() As Object
            Get
                Return Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku12KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku12KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property KarikataHasseiGaku12KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku12KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku12KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NKashikataHasseiGaku12KessanNashi() As Object
            Get
                Return Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku12KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku12KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property KashikataHasseiGaku12KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku12KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku12KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NKarikataHasseiGaku13KessanNashi() As Object
            Get
                Return Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku13KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku13KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Last pair of the first group: debit at column index 29 and credit at 30. The second
        ''' group starts immediately after.
        ''' </summary>
        Public Property KarikataHasseiGaku13KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku13KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku13KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NKashikataHasseiGaku13KessanNashi() As Object
            Get
                Return Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku13KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku13KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property KashikataHasseiGaku13KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku13KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku13KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to the first debit amount of the second group, column index 31. It mirrors
        ''' the first group's raw properties, with a separate column.
        ''' </summary>
        Public Property NKarikataHasseiGaku1() As Object
            Get
                Return Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku1Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku1Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Typed second-group debit for period 1. It follows the same conversion and wrapping as
        ''' the first group, but reads its own column. Writing one group does not change the other.
        ''' </summary>
        Public Property KarikataHasseiGaku1() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku1Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku1Column.ColumnName) = Value
            End Set
        End Property

        Public Property NKashikataHasseiGaku1() As Object
            Get
                Return Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku1Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku1Column.ColumnName) = Value
            End Set
        End Property

        Public Property KashikataHasseiGaku1() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku1Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku1Column.ColumnName) = Value
            End Set
        End Property

        Public Property NKarikataHasseiGaku2() As Object
            Get
                Return Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku2Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku2Column.ColumnName) = Value
            End Set
        End Property

        Public Property KarikataHasseiGaku2() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku2Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku2Column.ColumnName) = Value
            End Set
        End Property

        Public Property NKashikataHasseiGaku2() As Object
            Get
                Return Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku2Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku2Column.ColumnName) = Value
            End Set
        End Property

        Public Property KashikataHasseiGaku2() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku2Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku2Column.ColumnName) = Value
            End Set
        End Property

        Public Property NKarikataHasseiGaku3() As Object
            Get
                Return Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku3Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku3Column.ColumnName) = Value
            End Set
        End Property

        Public Property KarikataHasseiGaku3() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku3Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku3Column.ColumnName) = Value
            End Set
        End Property

        Public Property NKashikataHasseiGaku3() As Object
            Get
                Return Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku3Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku3Column.ColumnName) = Value
            End Set
        End Property

        Public Property KashikataHasseiGaku3() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku3Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku3Column.ColumnName) = Value
            End Set
        End Property

        Public Property NKarikataHasseiGaku4() As Object
            Get
                Return Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku4Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku4Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Period 4 of the second group is at column index 37 (29+2×4), and its credit partner at
        ''' 38.
        ''' </summary>
        Public Property KarikataHasseiGaku4() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku4Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku4Column.ColumnName) = Value
            End Set
        End Property

        Public Property NKashikataHasseiGaku4() As Object
            Get
                Return Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku4Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku4Column.ColumnName) = Value
            End Set
        End Property

        Public Property KashikataHasseiGaku4() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku4Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku4Column.ColumnName) = Value
            End Set
        End Property

        Public Property NKarikataHasseiGaku5() As Object
            Get
                Return Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku5Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku5Column.ColumnName) = Value
            End Set
        End Property

        Public Property KarikataHasseiGaku5() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku5Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku5Column.ColumnName) = Value
            End Set
        End Property

        Public Property NKashikataHasseiGaku5() As Object
            Get
                Return Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku5Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku5Column.ColumnName) = Value
            End Set
        End Property

        Public Property KashikataHasseiGaku5() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku5Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku5Column.ColumnName) = Value
            End Set
        End Property

        Public Property NKarikataHasseiGaku6() As Object
            Get
                Return Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku6Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku6Column.ColumnName) = Value
            End Set
        End Property

        Public Property KarikataHasseiGaku6() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku6Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku6Column.ColumnName) = Value
            End Set
        End Property

        Public Property NKashikataHasseiGaku6() As Object
            Get
                Return Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku6Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku6Column.ColumnName) = Value
            End Set
        End Property

        Public Property KashikataHasseiGaku6() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku6Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku6Column.ColumnName) = Value
            End Set
        End Property

        Public Property NKarikataHasseiGaku7() As Object
            Get
                Return Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku7Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku7Column.ColumnName) = Value
            End Set
        End Property

        Public Property KarikataHasseiGaku7() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku7Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku7Column.ColumnName) = Value
            End Set
        End Property

        Public Property NKashikataHasseiGaku7() As Object
            Get
                Return Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku7Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku7Column.ColumnName) = Value
            End Set
        End Property

        Public Property KashikataHasseiGaku7() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku7Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku7Column.ColumnName) = Value
            End Set
        End Property

        Public Property NKarikataHasseiGaku8() As Object
            Get
                Return Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku8Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku8Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Period 8 of the second group is at column index 45 (29+2×8), and its credit partner at
        ''' 46.
        ''' </summary>
        Public Property KarikataHasseiGaku8() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku8Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku8Column.ColumnName) = Value
            End Set
        End Property

        Public Property NKashikataHasseiGaku8() As Object
            Get
                Return Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku8Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku8Column.ColumnName) = Value
            End Set
        End Property

        Public Property KashikataHasseiGaku8() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku8Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku8Column.ColumnName) = Value
            End Set
        End Property

        Public Property NKarikataHasseiGaku9() As Object
            Get
                Return Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku9Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku9Column.ColumnName) = Value
            End Set
        End Property

        Public Property KarikataHasseiGaku9() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku9Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku9Column.ColumnName) = Value
            End Set
        End Property

        Public Property NKashikataHasseiGaku9() As Object
            Get
                Return Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku9Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku9Column.ColumnName) = Value
            End Set
        End Property

        Public Property KashikataHasseiGaku9() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku9Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku9Column.ColumnName) = Value
            End Set
        End Property

        Public Property NKarikataHasseiGaku10() As Object
            Get
                Return Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku10Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku10Column.ColumnName) = Value
            End Set
        End Property

        Public Property KarikataHasseiGaku10() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku10Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku10Column.ColumnName) = Value
            End Set
        End Property

        Public Property NKashikataHasseiGaku10() As Object
            Get
                Return Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku10Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku10Column.ColumnName) = Value
            End Set
        End Property

        Public Property KashikataHasseiGaku10() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku10Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku10Column.ColumnName) = Value
            End Set
        End Property

        Public Property NKarikataHasseiGaku11() As Object
            Get
                Return Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku11Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku11Column.ColumnName) = Value
            End Set
        End Property

        Public Property KarikataHasseiGaku11() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku11Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku11Column.ColumnName) = Value
            End Set
        End Property

        Public Property NKashikataHasseiGaku11() As Object
            Get
                Return Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku11Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku11Column.ColumnName) = Value
            End Set
        End Property

        Public Property KashikataHasseiGaku11() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku11Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku11Column.ColumnName) = Value
            End Set
        End Property

        Public Property NKarikataHasseiGaku12() As Object
            Get
                Return Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku12Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku12Column.ColumnName) = Value
            End Set
        End Property

        Public Property KarikataHasseiGaku12() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku12Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku12Column.ColumnName) = Value
            End Set
        End Property

        Public Property NKashikataHasseiGaku12() As Object
            Get
                Return Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku12Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku12Column.ColumnName) = Value
            End Set
        End Property

        Public Property KashikataHasseiGaku12() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku12Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku12Column.ColumnName) = Value
            End Set
        End Property

        Public Property NKarikataHasseiGaku13() As Object
            Get
                Return Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku13Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku13Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Last pair of the second group: debit at column index 55 and credit at 56. After it come
        ''' RowVersion, LastUpdateUserID and LastUpdateTime.
        ''' </summary>
        Public Property KarikataHasseiGaku13() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku13Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku13Column.ColumnName) = Value
            End Set
        End Property

        Public Property NKashikataHasseiGaku13() As Object
            Get
                Return Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku13Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku13Column.ColumnName) = Value
            End Set
        End Property

        Public Property KashikataHasseiGaku13() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku13Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku13Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to RowVersion. It returns DBNull when no version is stored, which the typed
        ''' property cannot represent.
        ''' </summary>
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_ZaiBumonKamokuZandaka.RowVersionColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiBumonKamokuZandaka.RowVersionColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Typed RowVersion, read by a direct cast to a byte array rather than through NullReplace.
        ''' Casting a stored DBNull fails and surfaces as StrongTypingException, so check
        ''' IsRowVersionNull first.
        ''' </summary>
        Public Property RowVersion() As Byte()
            Get
                Try
                    ' The cast returns the array object held by the row, so changes made to its
                    ' elements change the stored value without going through the setter or raising
                    ' row events.
                    Return CType(Me(Me.tableM_ZaiBumonKamokuZandaka.RowVersionColumn.ColumnName), Byte())
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Byte())
                ' Writing goes through the same column, which is read-only, so this setter is
                ' subject to DataRow's read-only check.
                Me(Me.tableM_ZaiBumonKamokuZandaka.RowVersionColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_ZaiBumonKamokuZandaka.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiBumonKamokuZandaka.LastUpdateUserIDColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' LastUpdateUserID is the only string column whose getter wraps NullReplace.NStr in the
        ''' StrongTypingException Try block; the key string getters do not.
        ''' </summary>
        Public Property LastUpdateUserID() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableM_ZaiBumonKamokuZandaka.LastUpdateUserIDColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableM_ZaiBumonKamokuZandaka.LastUpdateUserIDColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_ZaiBumonKamokuZandaka.LastUpdateTimeColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiBumonKamokuZandaka.LastUpdateTimeColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Typed LastUpdateTime. CDate cannot convert a stored DBNull, and the resulting
        ''' InvalidCastException is rethrown as StrongTypingException, so check IsLastUpdateTimeNull
        ''' first.
        ''' </summary>
        Public Property LastUpdateTime() As Date
            Get
                Try
                    ' CDate conversion follows Visual Basic rules, so a stored Date passes through
                    ' unchanged.
                    Return CDate(Me(Me.tableM_ZaiBumonKamokuZandaka.LastUpdateTimeColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Date)
                Me(Me.tableM_ZaiBumonKamokuZandaka.LastUpdateTimeColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Checks whether the first-group period 1 debit holds DBNull, using the same column lookup
        ''' as the properties. This is the way to detect a missing amount before calling the typed
        ''' getter.
        ''' </summary>
        Public Function IsKarikataHasseiGaku1KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku1KessanNashiColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull in the column, which is possible because the amount columns allow nulls.
        ''' Like any value change, it raises the row changing and changed events.
        ''' </summary>
        Public Sub SetKarikataHasseiGaku1KessanNashiNull()
            Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku1KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku1KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku1KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku1KessanNashiNull()
            Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku1KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKarikataHasseiGaku2KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku2KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku2KessanNashiNull()
            Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku2KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku2KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku2KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku2KessanNashiNull()
            Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku2KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKarikataHasseiGaku3KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku3KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku3KessanNashiNull()
            Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku3KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku3KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku3KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku3KessanNashiNull()
            Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku3KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKarikataHasseiGaku4KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku4KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku4KessanNashiNull()
            Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku4KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku4KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku4KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku4KessanNashiNull()
            Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku4KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKarikataHasseiGaku5KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku5KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku5KessanNashiNull()
            Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku5KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku5KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku5KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku5KessanNashiNull()
            Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku5KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKarikataHasseiGaku6KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku6KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku6KessanNashiNull()
            Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku6KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku6KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku6KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku6KessanNashiNull()
            Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku6KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKarikataHasseiGaku7KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku7KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku7KessanNashiNull()
            Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku7KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku7KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku7KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku7KessanNashiNull()
            Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku7KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKarikataHasseiGaku8KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku8KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku8KessanNashiNull()
            Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku8KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku8KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku8KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku8KessanNashiNull()
            Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku8KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKarikataHasseiGaku9KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku9KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku9KessanNashiNull()
            Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku9KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku9KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku9KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku9KessanNashiNull()
            Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku9KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKarikataHasseiGaku10KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku10KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku10KessanNashiNull()
            Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku10KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku10KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku10KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku10KessanNashiNull()
            Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku10KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKarikataHasseiGaku11KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku11KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku11KessanNashiNull()
            Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku11KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku11KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku11KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku11KessanNashiNull()
            Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku11KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKarikataHasseiGaku12KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku12KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku12KessanNashiNull()
            Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku12KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku12KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku12KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku12KessanNashiNull()
            Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku12KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKarikataHasseiGaku13KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku13KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku13KessanNashiNull()
            Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku13KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku13KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku13KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku13KessanNashiNull()
            Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku13KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the second group's period 1 debit. It is independent of the first group's
        ''' helper for the same period.
        ''' </summary>
        Public Function IsKarikataHasseiGaku1Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku1Column.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku1Null()
            Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku1Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku1Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku1Column.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku1Null()
            Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku1Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKarikataHasseiGaku2Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku2Column.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku2Null()
            Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku2Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku2Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku2Column.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku2Null()
            Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku2Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKarikataHasseiGaku3Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku3Column.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku3Null()
            Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku3Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku3Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku3Column.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku3Null()
            Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku3Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKarikataHasseiGaku4Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku4Column.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku4Null()
            Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku4Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku4Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku4Column.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku4Null()
            Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku4Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKarikataHasseiGaku5Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku5Column.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku5Null()
            Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku5Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku5Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku5Column.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku5Null()
            Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku5Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKarikataHasseiGaku6Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku6Column.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku6Null()
            Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku6Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku6Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku6Column.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku6Null()
            Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku6Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKarikataHasseiGaku7Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku7Column.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku7Null()
            Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku7Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku7Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku7Column.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku7Null()
            Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku7Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKarikataHasseiGaku8Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku8Column.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku8Null()
            Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku8Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku8Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku8Column.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku8Null()
            Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku8Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKarikataHasseiGaku9Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku9Column.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku9Null()
            Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku9Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku9Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku9Column.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku9Null()
            Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku9Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKarikataHasseiGaku10Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku10Column.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku10Null()
            Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku10Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku10Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku10Column.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku10Null()
            Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku10Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKarikataHasseiGaku11Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku11Column.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku11Null()
            Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku11Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku11Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku11Column.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku11Null()
            Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku11Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKarikataHasseiGaku12Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku12Column.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku12Null()
            Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku12Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku12Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku12Column.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku12Null()
            Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku12Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKarikataHasseiGaku13Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku13Column.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku13Null()
            Me(Me.tableM_ZaiBumonKamokuZandaka.KarikataHasseiGaku13Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku13Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku13Column.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku13Null()
            Me(Me.tableM_ZaiBumonKamokuZandaka.KashikataHasseiGaku13Column.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for RowVersion. Use it before reading the typed RowVersion property, whose
        ''' direct cast cannot handle DBNull.
        ''' </summary>
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBumonKamokuZandaka.RowVersionColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clearing RowVersion writes to the read-only column, so it is subject to the same
        ''' read-only check as the RowVersion setter.
        ''' </summary>
        Public Sub SetRowVersionNull()
            Me(Me.tableM_ZaiBumonKamokuZandaka.RowVersionColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBumonKamokuZandaka.LastUpdateUserIDColumn.ColumnName)
        End Function

        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_ZaiBumonKamokuZandaka.LastUpdateUserIDColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for LastUpdateTime. Use it before reading the typed property, whose CDate
        ''' conversion cannot handle DBNull.
        ''' </summary>
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBumonKamokuZandaka.LastUpdateTimeColumn.ColumnName)
        End Function

        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_ZaiBumonKamokuZandaka.LastUpdateTimeColumn.ColumnName) = System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Event arguments for the four typed row events. They carry the typed row and the
    ''' DataRowAction from the base event, so handlers need no cast.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class M_ZaiBumonKamokuZandakaRowChangeEvent
        Inherits EventArgs

        Private eventRow As M_ZaiBumonKamokuZandakaRow
        Private eventAction As DataRowAction

        ''' <summary>
        ''' Stores the row and action exactly as the table's On... overrides pass them. The class is
        ''' never created with a row from another table.
        ''' </summary>
        Public Sub New(ByVal row As M_ZaiBumonKamokuZandakaRow, ByVal action As DataRowAction)
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As M_ZaiBumonKamokuZandakaRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' The DataRowAction from the base event, for example Add when a row is first added or
        ''' Delete when Delete is called.
        ''' </summary>
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Handler signature for the typed row events. The sender passed is the table itself, and e
    ''' carries the typed row and action.
    ''' </summary>
    Public Delegate Sub M_ZaiBumonKamokuZandakaRowChangeEventHandler(ByVal sender As Object, ByVal e As M_ZaiBumonKamokuZandakaRowChangeEvent)
End Class
