' Holds one in-memory table of 54 columns as a typed DataSet, with nested types for that table,
' its rows, the row event arguments and the event delegate. Rows are created by the table through
' NewRowFromBuilder. Each row then reads and writes its cells by fetching a column name from the
' table's column accessors, so those accessors must be bound before any row property is used. Both
' the set and the table cache references in fields that InitVars re-reads by name after
' deserialization, Clone, ReadXmlSerializable, Merge or a table removal. For XmlSerializer, two
' shared schema providers build a wrapper type and add the compiled schema to the caller's schema
' set, unless a byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CZaiEigyoShushihyoHeaderData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class CZaiEigyoShushihyoHeaderData
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' The set holds exactly one table, C_ZaiEigyoShushihyoHeader, with no relations and no key.
    ''' TypeDataSetId becomes DataSetName in InitClass and is the same text as the XmlRoot name on
    ''' the class. Keep the two equal so the root element name is the same for WriteXml and for
    ''' XmlSerializer output.
    ''' </summary>
    Public Const TypeDataSetId As String = "CZaiEigyoShushihyoHeaderData"
    
    ''' <summary>
    ''' Cached reference to the one typed table. InitVars reads it back from Tables by name. It is
    ''' stale between any rebuild of the table collection and the next InitVars call. Rebuilds
    ''' happen in the serialization constructor, in Clone, in ReadXmlSerializable after Reset, and
    ''' on table removal.
    ''' </summary>
    Private tableC_ZaiEigyoShushihyoHeader As C_ZaiEigyoShushihyoHeaderDataTable
    
    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode. It defaults to IncludeSchema, and
    ''' InitClass sets it again. Clone copies it onto the new instance by hand.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds the fixed schema in one begin/end initialisation bracket. The order matters:
    ''' InitClass must set the table field and add the table before the collection handlers exist.
    ''' SchemaChanged then only ever sees changes made after construction. It reacts only to
    ''' removals, so a later Remove finds the field already bound and re-reads it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        ' The base constructor leaves Tables and Relations empty. The typed table and all
        ' set-level settings come from InitClass on the next lines, so nothing typed can be
        ' reached until InitClass returns.
        MyBase.New
        ' BeginInit and EndInit bracket the setup through ISupportInitialize. Work the DataSet
        ' postpones while initialisation is in progress is then done once, at EndInit, after the
        ' table is already in place.
        Me.BeginInit
        Me.InitClass
        ' One delegate instance serves both collections. SchemaChanged receives the collection as
        ' sender but never looks at it, only at the action, so a removal from either collection
        ' triggers the same re-read of the cached fields.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        ' Attached only after InitClass has added the table, so the Add made during construction
        ' never reaches SchemaChanged. Only changes made after the constructor returns are seen.
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        ' This class defines no relation. The subscription matters only if code adds relations
        ' through Relations and later removes them; each such removal then re-runs InitVars on the
        ' set and on its table.
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        ' Closes the bracket opened above. From here the set holds its one table with constraints
        ' on and IncludeSchema mode, and both collection handlers are live.
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Deserialization constructor; it handles both the binary and the XML remoting formats.
    ''' Passing false to the base constructor leaves schema and row loading to the code below. Every
    ''' path must end with the cached table field bound and the two collection handlers attached.
    ''' Otherwise the typed property and later removals behave differently from a freshly
    ''' constructed set.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' The third argument, False, tells the base constructor not to build the schema itself.
        ' The branches below then decide how the schema is built, depending on whether the payload
        ' is binary or XML.
        MyBase.New(info, context, false)
        ' In the binary format the code below expects the table and its rows to be in Tables
        ' already. It only rebinds the cached table field and attaches the handlers. It passes
        ' false so the table's column fields are not rebound here. The table type's own
        ' serialization constructor calls its InitVars for that.
        If (Me.IsBinarySerialized(info, context) = true) Then
            ' False skips the table's own InitVars; only the set's cached table field is bound
            ' here, by name. If the binary payload held no table of that name, the field ends as
            ' Nothing and the typed property returns Nothing.
            Me.InitVars(false)
            ' Built again in this branch because the branch returns before the shared handler
            ' setup at the end of the constructor is reached.
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            ' Returning here skips both the schema text handling and GetSerializationData below,
            ' which this constructor uses only for the XML format.
            Return
        End If
        ' Both XML branches need the schema text stored under the "XmlSchema" entry. If the entry
        ' is missing, GetValue throws and the set is not built.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema the serialized schema may differ from the compiled one. So it is
        ' loaded into a plain DataSet first, and only the parts this class knows are carried
        ' across.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' A plain DataSet receives the serialized schema first, so tables, columns or settings
            ' this class does not know never touch this typed instance directly. Only the named
            ' table and the set-level values are taken from it.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' Only the schema is read here; rows are not part of the schema text and arrive later
            ' through GetSerializationData. A malformed schema string throws from ReadXmlSchema,
            ' and then the constructor fails.
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' If the serialized schema has no table of this name, nothing is added. InitVars then
            ' leaves the cached field Nothing, and the C_ZaiEigyoShushihyoHeader property returns
            ' Nothing.
            If (Not (ds.Tables("C_ZaiEigyoShushihyoHeader")) Is Nothing) Then
                ' The typed wrapper is added before Merge so that Merge fills this typed instance
                ' rather than adding a plain DataTable of the same name. The Friend constructor
                ' copies no columns. MissingSchemaAction.Add in the Merge below is what gives the
                ' wrapper its columns.
                MyBase.Tables.Add(New C_ZaiEigyoShushihyoHeaderDataTable(ds.Tables("C_ZaiEigyoShushihyoHeader")))
            End If
            ' Set-level settings are copied from the deserialized schema before Merge, so the
            ' merged table is built under the serialized name, namespace, locale, case rule and
            ' constraint setting.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            ' The serialized Namespace replaces the one InitClass gave. The typed table inherits
            ' it unless the Friend table constructor set a different namespace of its own on the
            ' wrapper.
            Me.Namespace = ds.Namespace
            ' Locale is copied with the other settings. It drives culture-dependent string
            ' comparison in the merged table, except where the Friend table constructor gave the
            ' wrapper its own Locale because the serialized table differed from its set.
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            ' No key or unique constraint exists in the compiled schema, so this copied setting
            ' can only matter for constraints that the serialized schema brings in through the
            ' Merge below.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' preserveChanges is False, so incoming values overwrite the current ones.
            ' MissingSchemaAction.Add creates every column and table the serialized schema has
            ' that this set lacks, including ones InitVars never binds.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' InitVars here is the overload that also binds the table's column fields. Those
            ' columns exist only after the Merge above, so this call cannot move earlier.
            Me.InitVars
        Else
            ' With ExcludeSchema the schema text is read straight into this set instead of going
            ' through a temporary copy.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Rows are restored only after a schema is in place. Calling this before the schema steps
        ' would leave the rows nowhere to go.
        Me.GetSerializationData(info, context)
        ' Handlers are attached last so the table additions above do not reach SchemaChanged.
        ' Relations are hooked through Me and Tables through MyBase. Both resolve to the base
        ' collections because the shadowing properties return the base ones.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Browsable False keeps the table out of property grids. Content visibility would let a
    ''' designer write the table's contents rather than the reference, but
    ''' ShouldSerializeC_ZaiEigyoShushihyoHeader returns False, so that writing does not happen.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property C_ZaiEigyoShushihyoHeader() As C_ZaiEigyoShushihyoHeaderDataTable
        Get
            ' Returns Nothing after the table has been removed from Tables, or when a deserialized
            ' schema lacked it. SchemaChanged refreshes this field on removal, so it never points
            ' at a detached table.
            Return Me.tableC_ZaiEigyoShushihyoHeader
        End Get
    End Property
    
    ''' <summary>
    ''' The override keeps the mode in a field of this class. InitClass and Clone both set it
    ''' through this property, while the deserialization constructor and ReadXmlSerializable read
    ''' the mode from the payload instead of from here.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            ' Returns only the locally stored value. The setter below keeps no other state in step
            ' with it.
            Return Me._schemaSerializationMode
        End Get
        Set
            ' Any enum value is accepted without a check. The base DataSet reads this virtual
            ' property when it serializes, so changing it alters what later serialization of this
            ' instance writes.
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    ''' <summary>
    ''' Hidden visibility stops designers from writing the collection. Together with
    ''' ShouldSerializeTables returning False, nothing about the table collection is emitted by
    ''' designer serialization.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            ' Shadowed only to hide the collection from designer serialization; it returns the
            ' base collection unchanged.
            Return MyBase.Tables
        End Get
    End Property
    
    ''' <summary>
    ''' Same treatment as Tables. With no relations defined, Hidden visibility and
    ''' ShouldSerializeRelations returning False keep an always-empty collection out of designer
    ''' output.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            ' Same as Tables: it is hidden from designer serialization and returns the base
            ' relations collection.
            Return MyBase.Relations
        End Get
    End Property
    
    ''' <summary>
    ''' Rebuilds the compiled schema through InitClass. InitClass adds a table named
    ''' C_ZaiEigyoShushihyoHeader without removing anything first. So this expects Tables not to
    ''' hold a table of that name already; adding a second one throws DuplicateNameException.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        ' BeginInit comes before InitClass so the table is added under the same initialisation
        ' bracket the public constructor uses.
        Me.BeginInit
        ' Besides adding the table, InitClass resets DataSetName, Prefix, EnforceConstraints,
        ' SchemaSerializationMode and CaseSensitive to their compiled values, overwriting whatever
        ' this instance held before.
        Me.InitClass
        ' Ends the bracket. After this the cached table field points at the freshly added table,
        ' because InitClass assigns the field itself.
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base Clone rebuilds the table collection of the new instance. So the copy must re-read
    ''' its cached table and column fields with InitVars before its typed properties can be used.
    ''' Rows are not copied, only the schema.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The cast holds because the base Clone creates the new instance from this object's
        ' runtime type, so a class derived from this set would come back as that derived type.
        Dim cln As CZaiEigyoShushihyoHeaderData = CType(MyBase.Clone,CZaiEigyoShushihyoHeaderData)
        cln.InitVars
        ' SchemaSerializationMode is copied by hand so the clone serializes with the same schema
        ' setting as the source.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        ' Declared as DataSet to match the override. Callers cast the result back to
        ' CZaiEigyoShushihyoHeaderData to reach the typed table property.
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' False keeps Tables out of designer serialization. The typed table property is likewise
        ' marked not to be written.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' False keeps Relations out of designer serialization; this set defines no relations.
        Return false
    End Function
    
    ''' <summary>
    ''' Called when the set is read through IXmlSerializable. With IncludeSchema the whole set is
    ''' cleared and rebuilt from the incoming XML. Otherwise the XML is read into the existing typed
    ''' table, which keeps the compiled schema.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' The mode is decided from the incoming reader, not from this instance's own
        ' SchemaSerializationMode property, so the branch follows what the writer put into the
        ' document.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset drops every table and relation, so the cached table field is stale from here
            ' until InitVars at the end. Reading through the typed property inside this block
            ' would give the old, detached table.
            Me.Reset
            ' A fresh plain set lets ReadXml read or infer whatever schema the document carries
            ' without being limited by the compiled one.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' The whole document, schema and data, is read into the temporary set first. The typed
            ' wrapper and the set-level settings are then taken from it, as in the deserialization
            ' constructor.
            ds.ReadXml(reader)
            ' If the document has no table of this name, the set stays empty after Reset, and
            ' after InitVars the typed property returns Nothing.
            If (Not (ds.Tables("C_ZaiEigyoShushihyoHeader")) Is Nothing) Then
                ' The wrapper is added before Merge so Merge fills the typed table instead of
                ' adding an untyped one. MissingSchemaAction.Add supplies its columns.
                MyBase.Tables.Add(New C_ZaiEigyoShushihyoHeaderDataTable(ds.Tables("C_ZaiEigyoShushihyoHeader")))
            End If
            ' The document's set-level values replace those InitClass gave. For example,
            ' CaseSensitive becomes False here if the document's schema says so, changing how
            ' later Select filters compare text.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            ' The document's Locale becomes the comparison culture for this set and for every
            ' table that does not set its own.
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' preserveChanges False: row values in the incoming XML win. Columns that only the
            ' incoming schema has are added to the typed table, but no typed property reaches
            ' them.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Binds the typed table and its columns. Without this call the cached field would
            ' still point at the table that Reset removed.
            Me.InitVars
        Else
            ' The existing columns are kept. XML elements that match no column are handled by
            ' ReadXml's usual rules, not by this class.
            Me.ReadXml(reader)
            ' Rebinds the table and column fields even on this path, because ReadXml can add
            ' tables or columns.
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Gives the XML schema that WriteXmlSchema would write for the current state of the set. It is
    ''' rebuilt on every call, so a set whose schema was changed at run time reports the changed
    ''' schema.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' An in-memory buffer lets the schema round-trip: WriteXmlSchema needs a writer and
        ' XmlSchema.Read needs a reader, so the text passes through this stream.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        ' The XmlTextWriter is given no encoding, so the schema is written as UTF-8 into the
        ' memory stream.
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' The stream must be rewound before XmlSchema.Read. Left at its end, the reader would find
        ' no content to read.
        stream.Position = 0
        ' No validation callback is passed, so a schema that fails to parse throws rather than
        ' being reported through an event.
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Friend, so only code in the same assembly can force a rebind. Within this class the callers
    ''' are SchemaChanged, Clone and the deserialization and XML reading paths.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        ' Default overload: it binds the table field and also the table's column fields.
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' initTable False is used only where the table's column fields are already bound by the
    ''' table's own serialization constructor.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' The lookup is by table name. If no table of that name exists, the field becomes Nothing
        ' rather than throwing. The CType fails if a plain DataTable with that name is present
        ' instead of the typed one.
        Me.tableC_ZaiEigyoShushihyoHeader = CType(MyBase.Tables("C_ZaiEigyoShushihyoHeader"),C_ZaiEigyoShushihyoHeaderDataTable)
        ' Only the True case touches the table. False leaves the 54 column fields exactly as they
        ' already are.
        If (initTable = true) Then
            ' A Nothing table is skipped, so a set without the table stays usable through Tables
            ' even though the typed property returns Nothing.
            If (Not (Me.tableC_ZaiEigyoShushihyoHeader) Is Nothing) Then
                ' Rebinds the table's 54 column fields by name, which the row properties depend
                ' on.
                Me.tableC_ZaiEigyoShushihyoHeader.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Defines the whole compiled schema: one table, case-sensitive comparison, constraints on, and
    ''' IncludeSchema for serialization.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        ' DataSetName comes from TypeDataSetId, the same text as the XmlRoot name on the class.
        Me.DataSetName = TypeDataSetId
        Me.Prefix = ""
        ' EnforceConstraints is on, but no key or unique constraint is defined for the table, so
        ' duplicate rows are accepted.
        Me.EnforceConstraints = true
        ' Goes through the overridden property, so the value lands in the local field that Clone
        ' later copies by hand.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The field is set before the table is added, so a handler on the table collection never
        ' sees the set with the field still Nothing.
        Me.tableC_ZaiEigyoShushihyoHeader = New C_ZaiEigyoShushihyoHeaderDataTable()
        ' MyBase.Tables is used directly. It is the same collection the shadowing Tables property
        ' returns, so either form adds to the one collection.
        MyBase.Tables.Add(Me.tableC_ZaiEigyoShushihyoHeader)
        ' CaseSensitive True makes string comparisons in Select, filters and sorting on the text
        ' columns distinguish upper and lower case.
        Me.CaseSensitive = true
    End Sub
    
    ''' <summary>
    ''' The name pairs with the property C_ZaiEigyoShushihyoHeader through the ShouldSerialize
    ''' naming convention that designer serialization follows. Renaming one without the other breaks
    ''' that pairing.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeC_ZaiEigyoShushihyoHeader() As Boolean
        ' Always False, so designer serialization never writes the typed table property itself.
        Return false
    End Function
    
    ''' <summary>
    ''' Handles changes to both the Tables and the Relations collection. Only a removal re-reads the
    ''' cached fields, and then the typed property reports Nothing for a removed table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Add and Refresh actions are ignored. After a table is removed and another of the same
        ' name is added, the typed property stays Nothing until a later removal or an explicit
        ' InitVars call rebinds it.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            ' The default overload, so the column fields of any remaining table are rebound as
            ' well as the set's table field.
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Schema provider for XmlSerializer, named in XmlSchemaProviderAttribute on the class. It
    ''' returns a complex type holding a single wildcard for the set's namespace. It adds the set's
    ''' full schema to xs unless a byte-identical schema for the same target namespace is already
    ''' there. Adding an equal schema twice would put duplicate declarations into the set.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A throwaway instance supplies the namespace and the schema text. The constructor runs
        ' InitClass, so this is the compiled schema, not that of any instance in use.
        Dim ds As CZaiEigyoShushihyoHeaderData = New CZaiEigyoShushihyoHeaderData()
        ' The returned complex type is only a wrapper. Its sequence holds one wildcard, and the
        ' real content model lives in the schema added to xs.
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        ' MinOccurs and MaxOccurs stay at their default of 1, so exactly one element from the
        ' set's namespace is expected inside the wrapper.
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        ' The wildcard accepts any element in the set's namespace. The real content model lives in
        ' the schema added to xs below.
        any.Namespace = ds.Namespace
        ' The wildcard is the sequence's only item; nothing else is declared in the wrapper.
        sequence.Items.Add(any)
        ' Assigning the sequence as the particle gives the wrapper its content model; without it
        ' the type would have empty content.
        type.Particle = sequence
        ' GetSchemaSerializable writes the schema and parses it back, so dsSchema is a new
        ' XmlSchema object on every call. It can only be matched against schemas already in xs by
        ' its written bytes, never by reference.
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' Comparison is needed only when xs already holds schemas for the target namespace.
        ' Otherwise the schema is added at once.
        If xs.Contains(dsSchema.TargetNamespace) Then
            ' s1 holds this set's schema bytes, and s2 takes each existing schema in turn. Two
            ' streams are needed because s1 is written once and reused for every comparison.
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' The set's own schema is written once into s1 and compared against each candidate
                ' in turn.
                dsSchema.Write(s1)
                ' Every schema in xs under the same target namespace is a candidate. The first
                ' byte-identical one ends the search.
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                ' Enumerates the XmlSchema objects xs holds for the target namespace. When every
                ' candidate differs, the loop ends without a match and control falls through to
                ' the Add after the block.
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' s2 is truncated before each candidate is written, so no bytes from an
                    ' earlier, longer candidate stay behind. Truncating to zero also brings the
                    ' position back to zero.
                    s2.SetLength(0)
                    ' Writes the candidate the same way dsSchema was written into s1, so two equal
                    ' schemas produce equal byte sequences.
                    schema.Write(s2)
                    ' Lengths are compared first, and only equal lengths are compared byte by
                    ' byte. For example, 812 bytes against 790 skips the byte loop for that
                    ' candidate.
                    If (s1.Length = s2.Length) Then
                        ' Both streams are rewound before each byte comparison, because writing
                        ' and earlier comparisons left them at their ends.
                        s1.Position = 0
                        ' Rewinding s2 is needed because Write left its position at the end of the
                        ' candidate's bytes.
                        s2.Position = 0
                        
                        ' The loop stops at the first differing byte or at the end of s1. Example
                        ' with two 812-byte streams differing at byte 40: the loop stops with
                        ' s1.Position at 40, which is not 812, so this candidate is rejected.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 means every byte matched. The schema is then
                        ' already in xs, and the type is returned without adding a duplicate.
                        If (s1.Position = s1.Length) Then
                            ' A Return inside Try still runs the Finally block, so both streams
                            ' are closed before the caller receives the wrapper type.
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally closes both memory streams on every exit, including the early Return
                ' inside the loop.
                If (Not (s1) Is Nothing) Then
                    ' s1 and s2 are assigned before the Try, so these Nothing checks pass on every
                    ' path and Close always runs for both.
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when xs has nothing for this namespace or no candidate matched byte for byte.
        ' The schema is then added.
        xs.Add(dsSchema)
        ' The same wrapper type is returned whether or not the schema was added; only the contents
        ' of xs differ.
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class C_ZaiEigyoShushihyoHeaderDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiEigyoShushihyoHeaderRow)
        
        ''' <summary>
        ''' Typed table with 54 columns and no key, so any number of rows, including duplicates, can
        ''' be added. Column order is fixed by InitClass and must match the value array in
        ''' AddC_ZaiEigyoShushihyoHeaderRow. Every column accepts DBNull because no AllowDBNull or
        ''' default is set. The fields below are bound by InitVars by column name.
        ''' </summary>
        Private columnKomonsakiName As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The From fields are created and bound in the same order in InitClass and InitVars.
        ''' AddC_ZaiEigyoShushihyoHeaderRow takes their values at array positions 1 to 4.
        ''' </summary>
        Private columnFromJigyoNendoEra As Global.System.Data.DataColumn
        
        Private columnFromJigyoNendoYear As Global.System.Data.DataColumn
        
        Private columnFromJigyoNendoMonth As Global.System.Data.DataColumn
        
        Private columnFromJigyoNendoDay As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The To fields occupy positions 5 to 8 of the value array, laid out exactly like the From
        ''' fields.
        ''' </summary>
        Private columnToJigyoNendoEra As Global.System.Data.DataColumn
        
        Private columnToJigyoNendoYear As Global.System.Data.DataColumn
        
        Private columnToJigyoNendoMonth As Global.System.Data.DataColumn
        
        Private columnToJigyoNendoDay As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The Output fields sit at positions 9 to 12. OutputTsukisu, at 12, is the only String of
        ''' the three that follow OutputEra.
        ''' </summary>
        Private columnOutputEra As Global.System.Data.DataColumn
        
        Private columnOutputNen As Global.System.Data.DataColumn
        
        Private columnOutputTsuki As Global.System.Data.DataColumn
        
        Private columnOutputTsukisu As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Tanni sits at position 13, the last column before the twelve numbered groups.
        ''' </summary>
        Private columnTanni As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Group 1 of 12 is at positions 14, 15 and 16. Group k starts at 14 + 3 × (k − 1), so Era5
        ''' is at 26, Nen5 at 27 and Tsuki5 at 28.
        ''' </summary>
        Private columnEra1 As Global.System.Data.DataColumn
        
        Private columnNen1 As Global.System.Data.DataColumn
        
        Private columnTsuki1 As Global.System.Data.DataColumn
        
        Private columnEra2 As Global.System.Data.DataColumn
        
        Private columnNen2 As Global.System.Data.DataColumn
        
        Private columnTsuki2 As Global.System.Data.DataColumn
        
        Private columnEra3 As Global.System.Data.DataColumn
        
        Private columnNen3 As Global.System.Data.DataColumn
        
        Private columnTsuki3 As Global.System.Data.DataColumn
        
        Private columnEra4 As Global.System.Data.DataColumn
        
        Private columnNen4 As Global.System.Data.DataColumn
        
        Private columnTsuki4 As Global.System.Data.DataColumn
        
        Private columnEra5 As Global.System.Data.DataColumn
        
        Private columnNen5 As Global.System.Data.DataColumn
        
        Private columnTsuki5 As Global.System.Data.DataColumn
        
        Private columnEra6 As Global.System.Data.DataColumn
        
        Private columnNen6 As Global.System.Data.DataColumn
        
        Private columnTsuki6 As Global.System.Data.DataColumn
        
        Private columnEra7 As Global.System.Data.DataColumn
        
        Private columnNen7 As Global.System.Data.DataColumn
        
        Private columnTsuki7 As Global.System.Data.DataColumn
        
        Private columnEra8 As Global.System.Data.DataColumn
        
        Private columnNen8 As Global.System.Data.DataColumn
        
        Private columnTsuki8 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Group 9 is at positions 38, 39 and 40, from 14 + 3 × 8 = 38.
        ''' </summary>
        Private columnEra9 As Global.System.Data.DataColumn
        
        Private columnNen9 As Global.System.Data.DataColumn
        
        Private columnTsuki9 As Global.System.Data.DataColumn
        
        Private columnEra10 As Global.System.Data.DataColumn
        
        Private columnNen10 As Global.System.Data.DataColumn
        
        Private columnTsuki10 As Global.System.Data.DataColumn
        
        Private columnEra11 As Global.System.Data.DataColumn
        
        Private columnNen11 As Global.System.Data.DataColumn
        
        Private columnTsuki11 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Group 12 ends the numbered run at positions 47, 48 and 49.
        ''' </summary>
        Private columnEra12 As Global.System.Data.DataColumn
        
        Private columnNen12 As Global.System.Data.DataColumn
        
        Private columnTsuki12 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' KikanTsukiFrom and KikanTsukiTo follow the numbered groups at positions 50 and 51.
        ''' </summary>
        Private columnKikanTsukiFrom As Global.System.Data.DataColumn
        
        Private columnKikanTsukiTo As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' JimushoName and Fusen close the layout at positions 52 and 53, giving 54 columns counted
        ''' from zero.
        ''' </summary>
        Private columnJimushoName As Global.System.Data.DataColumn
        
        Private columnFusen As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Public constructor for a standalone table. The table name is set before InitClass so the
        ''' columns are added to a table that already has its final name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "C_ZaiEigyoShushihyoHeader"
            Me.BeginInit
            ' InitClass both creates the columns and assigns the column fields, so a table built
            ' through this constructor needs no InitVars call before use.
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Wraps the table settings of a schema-only table read during deserialization. Only
        ''' table-level settings are copied, no columns and no rows. The caller must Merge
        ''' afterwards to give it columns, then call InitVars. The source table must belong to a
        ''' DataSet, because table.DataSet is read without a check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            ' The set's InitVars finds the table only under the name C_ZaiEigyoShushihyoHeader.
            ' The callers pass a source table they looked up by that name, so the copied name
            ' always matches.
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are set only when the source table differs
            ' from its own set. When they match, the wrapper keeps following whatever set it is
            ' added to, rather than fixing the value on the table.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString name, so two different CultureInfo objects
            ' for the same culture count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are always copied, whether or not they differ from the
            ' set.
            Me.Prefix = table.Prefix
            ' MinimumCapacity only presizes row storage. Copying it affects memory use, not
            ' content.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Runs when a serialized typed table is restored. It binds the column fields at once,
        ''' which is why the set's binary path calls InitVars(False).
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores columns and rows from the payload. The column fields
            ' stay Nothing until the next line binds them.
            MyBase.New(info, context)
            ' Binds every column field by name right after restoration, before any row property
            ' can be used on this table.
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The column accessors return the fields bound by InitVars. A column missing from Columns
        ''' leaves its field Nothing. Every row property that reads ColumnName through that accessor
        ''' then throws NullReferenceException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KomonsakiNameColumn() As Global.System.Data.DataColumn
            Get
                ' Callers can index a row with this DataColumn object directly. That skips the
                ' by-name lookup that the row properties repeat on every call, which matters in
                ' loops over many rows.
                Return Me.columnKomonsakiName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FromJigyoNendoEraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromJigyoNendoEra
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FromJigyoNendoYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromJigyoNendoYear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FromJigyoNendoMonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromJigyoNendoMonth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FromJigyoNendoDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromJigyoNendoDay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToJigyoNendoEraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToJigyoNendoEra
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToJigyoNendoYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToJigyoNendoYear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToJigyoNendoMonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToJigyoNendoMonth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToJigyoNendoDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToJigyoNendoDay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OutputEraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOutputEra
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OutputNenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOutputNen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OutputTsukiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOutputTsuki
            End Get
        End Property
        
        ''' <summary>
        ''' Code that inspects column types should note that DataType here reports String, while
        ''' OutputNenColumn and OutputTsukiColumn report Int32.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OutputTsukisuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOutputTsukisu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TanniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTanni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Era1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEra1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Nen1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNen1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tsuki1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsuki1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Era2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEra2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Nen2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNen2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tsuki2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsuki2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Era3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEra3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Nen3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNen3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tsuki3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsuki3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Era4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEra4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Nen4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNen4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tsuki4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsuki4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Era5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEra5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Nen5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNen5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tsuki5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsuki5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Era6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEra6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Nen6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNen6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tsuki6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsuki6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Era7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEra7
            End Get
        End Property
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Era8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEra8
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Era9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEra9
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Era10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEra10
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Era11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEra11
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Era12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEra12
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KikanTsukiFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKikanTsukiFrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KikanTsukiToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKikanTsukiTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JimushoNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FusenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFusen
            End Get
        End Property
        
        ''' <summary>
        ''' Same as Rows.Count; it is hidden from property browsers only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted until AcceptChanges runs. It can
                ' therefore exceed the number of rows a DataView with the default CurrentRows
                ' filter shows.
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Index is zero-based into Rows. An index out of range throws from Rows. Deleted rows stay
        ''' in Rows until changes are accepted, so they are counted here and returned too.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiEigyoShushihyoHeaderRow
            Get
                ' The cast cannot fail for rows held by this table, since every row it creates is
                ' built by NewRowFromBuilder as the typed row.
                Return CType(Me.Rows(index),C_ZaiEigyoShushihyoHeaderRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of RowChanging, RowChanged, RowDeleting and RowDeleted. The On...
        ''' overrides below raise them after the base events.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiEigyoShushihyoHeaderRowChanging As C_ZaiEigyoShushihyoHeaderRowChangeEventHandler
        
        ''' <summary>
        ''' RaiseEvent in VB does nothing when no handler is attached, so the typed events are
        ''' optional for callers. The untyped base events still fire either way.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiEigyoShushihyoHeaderRowChanged As C_ZaiEigyoShushihyoHeaderRowChangeEventHandler
        
        ''' <summary>
        ''' Deleting subscribers run inside the delete call itself, so an exception thrown by one of
        ''' them aborts the delete and reaches the caller of Delete or Remove.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiEigyoShushihyoHeaderRowDeleting As C_ZaiEigyoShushihyoHeaderRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiEigyoShushihyoHeaderRowDeleted As C_ZaiEigyoShushihyoHeaderRowChangeEventHandler
        
        ''' <summary>
        ''' The row must come from NewC_ZaiEigyoShushihyoHeaderRow of this table and must not
        ''' already be in a table. Otherwise Rows.Add throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddC_ZaiEigyoShushihyoHeaderRow(ByVal row As C_ZaiEigyoShushihyoHeaderRow)
            ' Rows.Add raises RowChanging and RowChanged with action Add. The overrides below turn
            ' them into the typed events, after the base handlers have run.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Adds a fully filled row in one call. Every Integer parameter is a non-nullable value, so
        ''' this overload cannot store DBNull in any integer column. For that, build the row with
        ''' NewC_ZaiEigyoShushihyoHeaderRow and use the SetXNull methods or the N-prefixed
        ''' properties. OutputTsukisu is a String, unlike OutputNen and OutputTsuki.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddC_ZaiEigyoShushihyoHeaderRow( _
                    ByVal KomonsakiName As String,  _
                    ByVal FromJigyoNendoEra As String,  _
                    ByVal FromJigyoNendoYear As Integer,  _
                    ByVal FromJigyoNendoMonth As Integer,  _
                    ByVal FromJigyoNendoDay As Integer,  _
                    ByVal ToJigyoNendoEra As String,  _
                    ByVal ToJigyoNendoYear As Integer,  _
                    ByVal ToJigyoNendoMonth As Integer,  _
                    ByVal ToJigyoNendoDay As Integer,  _
                    ByVal OutputEra As String,  _
                    ByVal OutputNen As Integer,  _
                    ByVal OutputTsuki As Integer,  _
                    ByVal OutputTsukisu As String,  _
                    ByVal Tanni As String,  _
                    ByVal Era1 As String,  _
                    ByVal Nen1 As Integer,  _
                    ByVal Tsuki1 As Integer,  _
                    ByVal Era2 As String,  _
                    ByVal Nen2 As Integer,  _
                    ByVal Tsuki2 As Integer,  _
                    ByVal Era3 As String,  _
                    ByVal Nen3 As Integer,  _
                    ByVal Tsuki3 As Integer,  _
                    ByVal Era4 As String,  _
                    ByVal Nen4 As Integer,  _
                    ByVal Tsuki4 As Integer,  _
                    ByVal Era5 As String,  _
                    ByVal Nen5 As Integer,  _
                    ByVal Tsuki5 As Integer,  _
                    ByVal Era6 As String,  _
                    ByVal Nen6 As Integer,  _
                    ByVal Tsuki6 As Integer,  _
                    ByVal Era7 As String,  _
                    ByVal Nen7 As Integer,  _
                    ByVal Tsuki7 As Integer,  _
                    ByVal Era8 As String,  _
                    ByVal Nen8 As Integer,  _
                    ByVal Tsuki8 As Integer,  _
                    ByVal Era9 As String,  _
                    ByVal Nen9 As Integer,  _
                    ByVal Tsuki9 As Integer,  _
                    ByVal Era10 As String,  _
                    ByVal Nen10 As Integer,  _
                    ByVal Tsuki10 As Integer,  _
                    ByVal Era11 As String,  _
                    ByVal Nen11 As Integer,  _
                    ByVal Tsuki11 As Integer,  _
                    ByVal Era12 As String,  _
                    ByVal Nen12 As Integer,  _
                    ByVal Tsuki12 As Integer,  _
                    ByVal KikanTsukiFrom As Integer,  _
                    ByVal KikanTsukiTo As Integer,  _
                    ByVal JimushoName As String,  _
                    ByVal Fusen As String) As C_ZaiEigyoShushihyoHeaderRow
            ' NewRow returns the typed row because NewRowFromBuilder is overridden, so the CType
            ' cannot fail for this table.
            Dim rowC_ZaiEigyoShushihyoHeaderRow As C_ZaiEigyoShushihyoHeaderRow = CType(Me.NewRow,C_ZaiEigyoShushihyoHeaderRow)
            ' Values are positional: element n goes to column n in the order InitClass added them,
            ' 54 in all. Reordering columns in InitClass without reordering this array shifts
            ' every following value into the wrong column. A string landing in an Integer column
            ' then fails conversion.
            Dim columnValuesArray() As Object = New Object() {KomonsakiName, FromJigyoNendoEra, FromJigyoNendoYear, FromJigyoNendoMonth, FromJigyoNendoDay, ToJigyoNendoEra, ToJigyoNendoYear, ToJigyoNendoMonth, ToJigyoNendoDay, OutputEra, OutputNen, OutputTsuki, OutputTsukisu, Tanni, Era1, Nen1, Tsuki1, Era2, Nen2, Tsuki2, Era3, Nen3, Tsuki3, Era4, Nen4, Tsuki4, Era5, Nen5, Tsuki5, Era6, Nen6, Tsuki6, Era7, Nen7, Tsuki7, Era8, Nen8, Tsuki8, Era9, Nen9, Tsuki9, Era10, Nen10, Tsuki10, Era11, Nen11, Tsuki11, Era12, Nen12, Tsuki12, KikanTsukiFrom, KikanTsukiTo, JimushoName, Fusen}
            ' ItemArray converts each value to its column's type. One failing conversion throws,
            ' and the row is not added.
            rowC_ZaiEigyoShushihyoHeaderRow.ItemArray = columnValuesArray
            ' The row is added only after all values are set, so the Changing and Changed events
            ' fire once, for the complete row.
            Me.Rows.Add(rowC_ZaiEigyoShushihyoHeaderRow)
            ' Returns the same row object that is now in Rows, so later property sets on it raise
            ' Change events on this table.
            Return rowC_ZaiEigyoShushihyoHeaderRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone builds the copy through CreateInstance, so the cast holds. The copy's
            ' column fields must be re-read before its typed accessors work.
            Dim cln As C_ZaiEigyoShushihyoHeaderDataTable = CType(MyBase.Clone,C_ZaiEigyoShushihyoHeaderDataTable)
            cln.InitVars
            ' Declared as DataTable to match the override. Cast the result back to
            ' C_ZaiEigyoShushihyoHeaderDataTable to reach the typed accessors.
            Return cln
        End Function
        
        ''' <summary>
        ''' The base Clone and Copy call this, so they produce the typed table rather than a plain
        ''' DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Each call builds a new standalone table through the public constructor, so the 54
            ' columns already exist on the returned object.
            Return New C_ZaiEigyoShushihyoHeaderDataTable()
        End Function
        
        ''' <summary>
        ''' Re-reads every column field by name after the column collection has been built outside
        ''' InitClass, for example by Merge, Clone or deserialization. Each name here must equal the
        ''' name given in InitClass. A mismatch leaves the field Nothing and breaks that column's
        ''' row properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' MyBase.Columns is looked up by name. A missing name yields Nothing, not an
            ' exception.
            Me.columnKomonsakiName = MyBase.Columns("KomonsakiName")
            ' Same order as InitClass. The order does not affect binding, since each lookup is by
            ' name, but keeping it parallel makes a missing line easy to spot.
            Me.columnFromJigyoNendoEra = MyBase.Columns("FromJigyoNendoEra")
            Me.columnFromJigyoNendoYear = MyBase.Columns("FromJigyoNendoYear")
            Me.columnFromJigyoNendoMonth = MyBase.Columns("FromJigyoNendoMonth")
            Me.columnFromJigyoNendoDay = MyBase.Columns("FromJigyoNendoDay")
            Me.columnToJigyoNendoEra = MyBase.Columns("ToJigyoNendoEra")
            Me.columnToJigyoNendoYear = MyBase.Columns("ToJigyoNendoYear")
            Me.columnToJigyoNendoMonth = MyBase.Columns("ToJigyoNendoMonth")
            Me.columnToJigyoNendoDay = MyBase.Columns("ToJigyoNendoDay")
            Me.columnOutputEra = MyBase.Columns("OutputEra")
            ' Binding checks only the name. A column named OutputNen of another type, brought in
            ' by a serialized schema, still binds here, and the row properties then read whatever
            ' type that column stores.
            Me.columnOutputNen = MyBase.Columns("OutputNen")
            Me.columnOutputTsuki = MyBase.Columns("OutputTsuki")
            Me.columnOutputTsukisu = MyBase.Columns("OutputTsukisu")
            Me.columnTanni = MyBase.Columns("Tanni")
            ' Each group of three lines binds one numbered group. A misspelt name, for example
            ' "Nen01", would leave that field Nothing and break Nen1's row properties.
            Me.columnEra1 = MyBase.Columns("Era1")
            Me.columnNen1 = MyBase.Columns("Nen1")
            Me.columnTsuki1 = MyBase.Columns("Tsuki1")
            Me.columnEra2 = MyBase.Columns("Era2")
            Me.columnNen2 = MyBase.Columns("Nen2")
            Me.columnTsuki2 = MyBase.Columns("Tsuki2")
            Me.columnEra3 = MyBase.Columns("Era3")
            Me.columnNen3 = MyBase.Columns("Nen3")
            Me.columnTsuki3 = MyBase.Columns("Tsuki3")
            Me.columnEra4 = MyBase.Columns("Era4")
            Me.columnNen4 = MyBase.Columns("Nen4")
            Me.columnTsuki4 = MyBase.Columns("Tsuki4")
            Me.columnEra5 = MyBase.Columns("Era5")
            Me.columnNen5 = MyBase.Columns("Nen5")
            Me.columnTsuki5 = MyBase.Columns("Tsuki5")
            Me.columnEra6 = MyBase.Columns("Era6")
            Me.columnNen6 = MyBase.Columns("Nen6")
            Me.columnTsuki6 = MyBase.Columns("Tsuki6")
            Me.columnEra7 = MyBase.Columns("Era7")
            Me.columnNen7 = MyBase.Columns("Nen7")
            Me.columnTsuki7 = MyBase.Columns("Tsuki7")
            Me.columnEra8 = MyBase.Columns("Era8")
            Me.columnNen8 = MyBase.Columns("Nen8")
            Me.columnTsuki8 = MyBase.Columns("Tsuki8")
            Me.columnEra9 = MyBase.Columns("Era9")
            Me.columnNen9 = MyBase.Columns("Nen9")
            Me.columnTsuki9 = MyBase.Columns("Tsuki9")
            Me.columnEra10 = MyBase.Columns("Era10")
            Me.columnNen10 = MyBase.Columns("Nen10")
            Me.columnTsuki10 = MyBase.Columns("Tsuki10")
            Me.columnEra11 = MyBase.Columns("Era11")
            Me.columnNen11 = MyBase.Columns("Nen11")
            Me.columnTsuki11 = MyBase.Columns("Tsuki11")
            Me.columnEra12 = MyBase.Columns("Era12")
            Me.columnNen12 = MyBase.Columns("Nen12")
            Me.columnTsuki12 = MyBase.Columns("Tsuki12")
            Me.columnKikanTsukiFrom = MyBase.Columns("KikanTsukiFrom")
            Me.columnKikanTsukiTo = MyBase.Columns("KikanTsukiTo")
            Me.columnJimushoName = MyBase.Columns("JimushoName")
            ' Last of the 54 lookups. Extra columns added by Merge are not bound to any field and
            ' are reachable only through Columns.
            Me.columnFusen = MyBase.Columns("Fusen")
        End Sub
        
        ''' <summary>
        ''' Defines the 54 columns in their fixed order. The order is the ItemArray order used by
        ''' AddC_ZaiEigyoShushihyoHeaderRow and the element order in written XML. All columns are
        ''' stored as elements, and none sets AllowDBNull, MaxLength or a default value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Client name, stored as String.
            Me.columnKomonsakiName = New Global.System.Data.DataColumn("KomonsakiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' Columns.Add appends, so the order of these Add calls determines column ordinals 0 to
            ' 53.
            MyBase.Columns.Add(Me.columnKomonsakiName)
            ' Start of the fiscal period: the era as a String, then the year, month and day as
            ' Integer. The end of the period follows in the same layout.
            Me.columnFromJigyoNendoEra = New Global.System.Data.DataColumn("FromJigyoNendoEra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromJigyoNendoEra)
            ' GetType(Integer) is Int32. Later assignments are converted to it, so the text "7"
            ' stores 7 while "seven" throws.
            Me.columnFromJigyoNendoYear = New Global.System.Data.DataColumn("FromJigyoNendoYear", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromJigyoNendoYear)
            Me.columnFromJigyoNendoMonth = New Global.System.Data.DataColumn("FromJigyoNendoMonth", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromJigyoNendoMonth)
            Me.columnFromJigyoNendoDay = New Global.System.Data.DataColumn("FromJigyoNendoDay", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromJigyoNendoDay)
            Me.columnToJigyoNendoEra = New Global.System.Data.DataColumn("ToJigyoNendoEra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToJigyoNendoEra)
            Me.columnToJigyoNendoYear = New Global.System.Data.DataColumn("ToJigyoNendoYear", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToJigyoNendoYear)
            Me.columnToJigyoNendoMonth = New Global.System.Data.DataColumn("ToJigyoNendoMonth", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToJigyoNendoMonth)
            Me.columnToJigyoNendoDay = New Global.System.Data.DataColumn("ToJigyoNendoDay", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToJigyoNendoDay)
            ' Output date: era as String, then year and month as Integer.
            Me.columnOutputEra = New Global.System.Data.DataColumn("OutputEra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutputEra)
            ' OutputNen is Integer while OutputEra before it is String. The value array in
            ' AddC_ZaiEigyoShushihyoHeaderRow must keep an Integer at position 10.
            Me.columnOutputNen = New Global.System.Data.DataColumn("OutputNen", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutputNen)
            Me.columnOutputTsuki = New Global.System.Data.DataColumn("OutputTsuki", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutputTsuki)
            ' Month count is a String column, not an Integer. Numeric comparison or sorting on it
            ' needs an explicit conversion; as text, "12" sorts before "3".
            Me.columnOutputTsukisu = New Global.System.Data.DataColumn("OutputTsukisu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutputTsukisu)
            ' Amount unit, stored as text.
            Me.columnTanni = New Global.System.Data.DataColumn("Tanni", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTanni)
            ' Twelve column labels follow, each an era String plus year and month Integers,
            ' numbered 1 to 12. The number is the position in the group, so Era5, Nen5 and Tsuki5
            ' describe the same label.
            Me.columnEra1 = New Global.System.Data.DataColumn("Era1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEra1)
            ' Nen1, at ordinal 15, is the first Integer column of the numbered groups; each Era
            ' column before a Nen is String.
            Me.columnNen1 = New Global.System.Data.DataColumn("Nen1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNen1)
            Me.columnTsuki1 = New Global.System.Data.DataColumn("Tsuki1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsuki1)
            Me.columnEra2 = New Global.System.Data.DataColumn("Era2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEra2)
            Me.columnNen2 = New Global.System.Data.DataColumn("Nen2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNen2)
            Me.columnTsuki2 = New Global.System.Data.DataColumn("Tsuki2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsuki2)
            Me.columnEra3 = New Global.System.Data.DataColumn("Era3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEra3)
            Me.columnNen3 = New Global.System.Data.DataColumn("Nen3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNen3)
            Me.columnTsuki3 = New Global.System.Data.DataColumn("Tsuki3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsuki3)
            Me.columnEra4 = New Global.System.Data.DataColumn("Era4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEra4)
            Me.columnNen4 = New Global.System.Data.DataColumn("Nen4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNen4)
            Me.columnTsuki4 = New Global.System.Data.DataColumn("Tsuki4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsuki4)
            Me.columnEra5 = New Global.System.Data.DataColumn("Era5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEra5)
            Me.columnNen5 = New Global.System.Data.DataColumn("Nen5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNen5)
            Me.columnTsuki5 = New Global.System.Data.DataColumn("Tsuki5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsuki5)
            Me.columnEra6 = New Global.System.Data.DataColumn("Era6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEra6)
            Me.columnNen6 = New Global.System.Data.DataColumn("Nen6", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNen6)
            Me.columnTsuki6 = New Global.System.Data.DataColumn("Tsuki6", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsuki6)
            Me.columnEra7 = New Global.System.Data.DataColumn("Era7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEra7)
            Me.columnNen7 = New Global.System.Data.DataColumn("Nen7", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNen7)
            Me.columnTsuki7 = New Global.System.Data.DataColumn("Tsuki7", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsuki7)
            Me.columnEra8 = New Global.System.Data.DataColumn("Era8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEra8)
            Me.columnNen8 = New Global.System.Data.DataColumn("Nen8", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNen8)
            Me.columnTsuki8 = New Global.System.Data.DataColumn("Tsuki8", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsuki8)
            Me.columnEra9 = New Global.System.Data.DataColumn("Era9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEra9)
            Me.columnNen9 = New Global.System.Data.DataColumn("Nen9", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNen9)
            Me.columnTsuki9 = New Global.System.Data.DataColumn("Tsuki9", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsuki9)
            Me.columnEra10 = New Global.System.Data.DataColumn("Era10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEra10)
            Me.columnNen10 = New Global.System.Data.DataColumn("Nen10", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNen10)
            Me.columnTsuki10 = New Global.System.Data.DataColumn("Tsuki10", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsuki10)
            Me.columnEra11 = New Global.System.Data.DataColumn("Era11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEra11)
            Me.columnNen11 = New Global.System.Data.DataColumn("Nen11", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNen11)
            Me.columnTsuki11 = New Global.System.Data.DataColumn("Tsuki11", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsuki11)
            Me.columnEra12 = New Global.System.Data.DataColumn("Era12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEra12)
            Me.columnNen12 = New Global.System.Data.DataColumn("Nen12", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNen12)
            ' Tsuki12, at ordinal 49, closes the numbered groups.
            Me.columnTsuki12 = New Global.System.Data.DataColumn("Tsuki12", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsuki12)
            ' Period range as two Integer month values.
            Me.columnKikanTsukiFrom = New Global.System.Data.DataColumn("KikanTsukiFrom", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            ' KikanTsukiFrom takes ordinal 50. No expression or constraint links it to
            ' KikanTsukiTo at 51.
            MyBase.Columns.Add(Me.columnKikanTsukiFrom)
            Me.columnKikanTsukiTo = New Global.System.Data.DataColumn("KikanTsukiTo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKikanTsukiTo)
            ' Office name and note, both as text.
            Me.columnJimushoName = New Global.System.Data.DataColumn("JimushoName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoName)
            Me.columnFusen = New Global.System.Data.DataColumn("Fusen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' Fusen, at ordinal 53, is the last column.
            MyBase.Columns.Add(Me.columnFusen)
            ' The table is case-sensitive even when used on its own outside the set.
            Me.CaseSensitive = true
        End Sub
        
        ''' <summary>
        ''' The row constructor is Friend, so outside the assembly this method and
        ''' AddC_ZaiEigyoShushihyoHeaderRow are the only ways to obtain a row for this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewC_ZaiEigyoShushihyoHeaderRow() As C_ZaiEigyoShushihyoHeaderRow
            ' Gives a detached typed row with every column DBNull. It is not in Rows until it is
            ' added.
            Return CType(Me.NewRow,C_ZaiEigyoShushihyoHeaderRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Makes every row created by this table a C_ZaiEigyoShushihyoHeaderRow, which the
            ' casts in Item and the event overrides rely on.
            Return New C_ZaiEigyoShushihyoHeaderRow(builder)
        End Function
        
        ''' <summary>
        ''' The base classes use this type where the row type is needed, for example as the element
        ''' type of arrays from Select. Those arrays can therefore be cast to arrays of
        ''' C_ZaiEigyoShushihyoHeaderRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base class which row type to create and expect.
            Return GetType(C_ZaiEigyoShushihyoHeaderRow)
        End Function
        
        ''' <summary>
        ''' The base event is raised first. Untyped RowChanged subscribers therefore run before
        ''' typed subscribers, and an exception in one of them keeps the typed event from being
        ''' raised.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' e.Row is cast back to the typed row. The cast holds because this table only creates
            ' typed rows.
            RaiseEvent C_ZaiEigyoShushihyoHeaderRowChanged(Me, New C_ZaiEigyoShushihyoHeaderRowChangeEvent(CType(e.Row,C_ZaiEigyoShushihyoHeaderRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before the change is committed. An exception thrown by a subscriber of either
        ''' event cancels the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' e.Action reports Add, Change, Delete and so on. A handler that should veto only
            ' updates must check it before throwing, since a throw here cancels any kind of
            ' change.
            RaiseEvent C_ZaiEigyoShushihyoHeaderRowChanging(Me, New C_ZaiEigyoShushihyoHeaderRowChangeEvent(CType(e.Row,C_ZaiEigyoShushihyoHeaderRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' After deletion the row's current values can no longer be read, so handlers must not use
        ''' the typed getters on e.Row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' e.Row is in the Deleted state. Its original version can still be read only when the
            ' row had one, that is when it was not newly added before the delete.
            RaiseEvent C_ZaiEigyoShushihyoHeaderRowDeleted(Me, New C_ZaiEigyoShushihyoHeaderRowChangeEvent(CType(e.Row,C_ZaiEigyoShushihyoHeaderRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before the row is marked deleted; values can still be read here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' The typed event fires only after the base RowDeleting handlers have all returned
            ' without throwing.
            RaiseEvent C_ZaiEigyoShushihyoHeaderRowDeleting(Me, New C_ZaiEigyoShushihyoHeaderRowChangeEvent(CType(e.Row,C_ZaiEigyoShushihyoHeaderRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove deletes the row and accepts that change at once. So no Deleted row remains
        ''' for GetChanges or an adapter to pick up. Passing a row not in this table throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveC_ZaiEigyoShushihyoHeaderRow(ByVal row As C_ZaiEigyoShushihyoHeaderRow)
            ' Raises the Deleting and Deleted events through the overrides above before the row
            ' leaves Rows.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for XmlSerializer when the table is serialized alone. The type allows
        ''' any number of loosely checked elements, followed by exactly one diffgram element. Two
        ''' fixed attributes name the namespace and the table type. The set schema is added to xs
        ''' under the same duplicate check as the set's own provider.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' The type describes the wrapper element XmlSerializer uses when this table is
            ' serialized without the set.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway set supplies the namespace and the compiled schema text for the checks
            ' below.
            Dim ds As CZaiEigyoShushihyoHeaderData = New CZaiEigyoShushihyoHeaderData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard admits elements from the XML Schema namespace, the namespace of
            ' an inline schema written ahead of the data.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 lets the leading wildcard be absent.
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how System.Xml.Schema expresses an unbounded MaxOccurs.
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates elements only when a matching declaration is known and
            ' accepts the rest unchecked.
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            ' The order of items in the sequence matters: any inline schema elements must come
            ' before the diffgram element.
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard is limited to the diffgram namespace. MinOccurs 1 and the
            ' default MaxOccurs of 1 require exactly one such element.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            ' The second wildcard follows the first in the sequence, giving the order schema
            ' first, then diffgram.
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            ' Both attributes are optional declarations with fixed values. When present in a
            ' document, they must equal these values for it to validate.
            attribute1.Name = "namespace"
            ' Fixed to the namespace of a new set. A changed Namespace on a live instance is not
            ' reflected here.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' Fixed to the table type name so the reader can identify which typed table the
            ' content belongs to.
            attribute2.FixedValue = "C_ZaiEigyoShushihyoHeaderDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' As in the set's provider, dsSchema is parsed from freshly written text. Comparing
            ' object references against xs could never find a match, so the byte comparison below
            ' is needed.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The same check as in the set's provider. The schema is added only if no schema
            ' already in xs for that namespace is byte-for-byte equal. Both streams are closed on
            ' every exit.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' Written once; s1 keeps these bytes for every candidate in the loop.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Example: with candidates of 900 and then 812 bytes, the second write
                        ' starts from an empty stream. s2.Length is then 812 and can match an
                        ' 812-byte s1.
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams are read in step. ReadByte returns −1 only past the
                            ' end, which the Position check prevents for s1, and the equal lengths
                            ' prevent for s2.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' An early mismatch leaves s1.Position short of Length, and the loop
                            ' moves on to the next candidate.
                            If (s1.Position = s1.Length) Then
                                ' Returns without touching xs, because an identical schema is
                                ' already registered.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no identical schema was found. The returned type is the same either
            ' way.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class C_ZaiEigyoShushihyoHeaderRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed row. It keeps a reference to its owning table to reach the column accessors. Each
        ''' column has three forms. The N-prefixed property reads and writes the raw value, DBNull
        ''' included. The typed property goes through NullReplace. IsXNull and SetXNull test and
        ''' clear the column. Every accessor looks the column up by name on each call.
        ''' </summary>
        Private tableC_ZaiEigyoShushihyoHeader As C_ZaiEigyoShushihyoHeaderDataTable
        
        ''' <summary>
        ''' Rows are built only through NewRowFromBuilder of the typed table. So the CType of
        ''' Me.Table succeeds, and the reference is fixed for the life of the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The DataRowBuilder comes from the table's NewRow. This constructor is Friend, so it
            ' is the table that builds rows, never outside code.
            MyBase.New(rb)
            ' Me.Table is valid as soon as the base constructor returns, so the cached table
            ' reference is set once, here.
            Me.tableC_ZaiEigyoShushihyoHeader = CType(Me.Table,C_ZaiEigyoShushihyoHeaderDataTable)
        End Sub
        
        ''' <summary>
        ''' Raw access without conversion: the getter returns DBNull.Value for an empty column, and
        ''' the setter takes any value the column can convert. Use this form where a stored DBNull
        ''' must be kept or told apart from an empty or zero value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKomonsakiName() As Object
            Get
                ' Returns the stored object as it is: a String, or DBNull.Value when the column
                ' was cleared or never set on a new row.
                Return Me(Me.tableC_ZaiEigyoShushihyoHeader.KomonsakiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.KomonsakiNameColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The value goes through NullReplace.NStr before it is returned. Only an
        ''' InvalidCastException escaping that call is turned into StrongTypingException; other
        ''' exceptions pass through unchanged.
        ''' </summary>
        Public Property KomonsakiName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiEigyoShushihyoHeader.KomonsakiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message text is fixed and says the value is DBNull, whatever the actual
                    ' cause of the cast failure. The original exception is kept as the inner
                    ' exception.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiEigyoShushihyoHeader' にある列 'KomonsakiName' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                ' The value goes to the column as given. The setter does not clear the column for
                ' any particular input; SetKomonsakiNameNull does that.
                Me(Me.tableC_ZaiEigyoShushihyoHeader.KomonsakiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromJigyoNendoEra() As Object
            Get
                ' Reading the raw value is the only accessor here whose result for a cleared
                ' column does not depend on NullReplace.
                Return Me(Me.tableC_ZaiEigyoShushihyoHeader.FromJigyoNendoEraColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.FromJigyoNendoEraColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromJigyoNendoEra() As String
            Get
                Try 
                    ' On a Deleted row the indexer throws DeletedRowInaccessibleException before
                    ' NStr runs. That is not an InvalidCastException, so it passes out unchanged.
                    Return NullReplace.NStr(Me(Me.tableC_ZaiEigyoShushihyoHeader.FromJigyoNendoEraColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiEigyoShushihyoHeader' にある列 'FromJigyoNendoEra' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                ' A String written into a String column needs no conversion. Apart from exceptions
                ' thrown by change handlers, the write fails only on a Deleted row.
                Me(Me.tableC_ZaiEigyoShushihyoHeader.FromJigyoNendoEraColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromJigyoNendoYear() As Object
            Get
                ' For an Integer column the raw getter returns a boxed Int32 or DBNull.Value.
                ' Casting the result straight to Integer without a check throws
                ' InvalidCastException on DBNull.
                Return Me(Me.tableC_ZaiEigyoShushihyoHeader.FromJigyoNendoYearColumn.ColumnName)
            End Get
            Set
                ' The column converts what it is given. Assigning the text "12" stores the Int32
                ' 12, while "ABC" throws ArgumentException naming the column.
                Me(Me.tableC_ZaiEigyoShushihyoHeader.FromJigyoNendoYearColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer getter: the raw value goes through NullReplace.NInt. As with the String getters,
        ''' only an InvalidCastException from that call becomes StrongTypingException. Where DBNull
        ''' must be detected, check IsFromJigyoNendoYearNull first.
        ''' </summary>
        Public Property FromJigyoNendoYear() As Integer
            Get
                Try 
                    ' A DBNull cell reaches NInt as DBNull.Value. Whether that becomes a number or
                    ' an exception is decided inside NInt, not here.
                    Return NullReplace.NInt(Me(Me.tableC_ZaiEigyoShushihyoHeader.FromJigyoNendoYearColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiEigyoShushihyoHeader' にある列 'FromJigyoNendoYear' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                ' An Integer always carries a number, so this setter can never store DBNull. Clear
                ' the column with SetFromJigyoNendoYearNull, or assign DBNull through
                ' NFromJigyoNendoYear.
                Me(Me.tableC_ZaiEigyoShushihyoHeader.FromJigyoNendoYearColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromJigyoNendoMonth() As Object
            Get
                Return Me(Me.tableC_ZaiEigyoShushihyoHeader.FromJigyoNendoMonthColumn.ColumnName)
            End Get
            Set
                ' Accepts DBNull.Value, which makes this setter an alternative to
                ' SetFromJigyoNendoMonthNull.
                Me(Me.tableC_ZaiEigyoShushihyoHeader.FromJigyoNendoMonthColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromJigyoNendoMonth() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiEigyoShushihyoHeader.FromJigyoNendoMonthColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiEigyoShushihyoHeader' にある列 'FromJigyoNendoMonth' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                ' The parameter is Integer, so a caller passing a Long of 3000000000 gets an
                ' OverflowException while converting to the parameter, before the column is
                ' touched.
                Me(Me.tableC_ZaiEigyoShushihyoHeader.FromJigyoNendoMonthColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromJigyoNendoDay() As Object
            Get
                Return Me(Me.tableC_ZaiEigyoShushihyoHeader.FromJigyoNendoDayColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.FromJigyoNendoDayColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromJigyoNendoDay() As Integer
            Get
                Try 
                    ' Nothing here checks that the From year, month and day form a real calendar
                    ' date. Day 31 with month 2 is stored and returned as given.
                    Return NullReplace.NInt(Me(Me.tableC_ZaiEigyoShushihyoHeader.FromJigyoNendoDayColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiEigyoShushihyoHeader' にある列 'FromJigyoNendoDay' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.FromJigyoNendoDayColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToJigyoNendoEra() As Object
            Get
                ' The To accessors mirror the From ones, accessor by accessor; no code here
                ' compares a From value with its To counterpart.
                Return Me(Me.tableC_ZaiEigyoShushihyoHeader.ToJigyoNendoEraColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.ToJigyoNendoEraColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToJigyoNendoEra() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiEigyoShushihyoHeader.ToJigyoNendoEraColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiEigyoShushihyoHeader' にある列 'ToJigyoNendoEra' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.ToJigyoNendoEraColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToJigyoNendoYear() As Object
            Get
                Return Me(Me.tableC_ZaiEigyoShushihyoHeader.ToJigyoNendoYearColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.ToJigyoNendoYearColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToJigyoNendoYear() As Integer
            Get
                Try 
                    ' Read independently of ToJigyoNendoEra. Combining the two into one value is
                    ' left to callers.
                    Return NullReplace.NInt(Me(Me.tableC_ZaiEigyoShushihyoHeader.ToJigyoNendoYearColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiEigyoShushihyoHeader' にある列 'ToJigyoNendoYear' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.ToJigyoNendoYearColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToJigyoNendoMonth() As Object
            Get
                Return Me(Me.tableC_ZaiEigyoShushihyoHeader.ToJigyoNendoMonthColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.ToJigyoNendoMonthColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToJigyoNendoMonth() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiEigyoShushihyoHeader.ToJigyoNendoMonthColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiEigyoShushihyoHeader' にある列 'ToJigyoNendoMonth' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.ToJigyoNendoMonthColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToJigyoNendoDay() As Object
            Get
                Return Me(Me.tableC_ZaiEigyoShushihyoHeader.ToJigyoNendoDayColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.ToJigyoNendoDayColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToJigyoNendoDay() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiEigyoShushihyoHeader.ToJigyoNendoDayColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiEigyoShushihyoHeader' にある列 'ToJigyoNendoDay' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.ToJigyoNendoDayColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOutputEra() As Object
            Get
                Return Me(Me.tableC_ZaiEigyoShushihyoHeader.OutputEraColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.OutputEraColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OutputEra() As String
            Get
                Try 
                    ' OutputEra, OutputNen and OutputTsuki are three separate columns, each with
                    ' its own null test, so one can be DBNull while the others hold values.
                    Return NullReplace.NStr(Me(Me.tableC_ZaiEigyoShushihyoHeader.OutputEraColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiEigyoShushihyoHeader' にある列 'OutputEra' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.OutputEraColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOutputNen() As Object
            Get
                Return Me(Me.tableC_ZaiEigyoShushihyoHeader.OutputNenColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.OutputNenColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OutputNen() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiEigyoShushihyoHeader.OutputNenColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiEigyoShushihyoHeader' にある列 'OutputNen' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                ' Stores the Integer as given. Zero and negative numbers are accepted, because the
                ' column has no constraint.
                Me(Me.tableC_ZaiEigyoShushihyoHeader.OutputNenColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOutputTsuki() As Object
            Get
                Return Me(Me.tableC_ZaiEigyoShushihyoHeader.OutputTsukiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.OutputTsukiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OutputTsuki() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiEigyoShushihyoHeader.OutputTsukiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiEigyoShushihyoHeader' にある列 'OutputTsuki' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.OutputTsukiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOutputTsukisu() As Object
            Get
                ' The raw setter converts into the String column, so assigning the Integer 6
                ' stores the text "6".
                Return Me(Me.tableC_ZaiEigyoShushihyoHeader.OutputTsukisuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.OutputTsukisuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the month count as text, matching its String column. Callers doing arithmetic
        ''' must convert it themselves.
        ''' </summary>
        Public Property OutputTsukisu() As String
            Get
                Try 
                    ' Unlike OutputTsuki, this getter goes through NStr rather than NInt, matching
                    ' the String column.
                    Return NullReplace.NStr(Me(Me.tableC_ZaiEigyoShushihyoHeader.OutputTsukisuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiEigyoShushihyoHeader' にある列 'OutputTsukisu' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                ' No trimming or parsing happens. "12", "012" and "12 " are three different stored
                ' values.
                Me(Me.tableC_ZaiEigyoShushihyoHeader.OutputTsukisuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTanni() As Object
            Get
                Return Me(Me.tableC_ZaiEigyoShushihyoHeader.TanniColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.TanniColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The amount unit is kept as text, so no validation of allowed units happens in this row.
        ''' </summary>
        Public Property Tanni() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiEigyoShushihyoHeader.TanniColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiEigyoShushihyoHeader' にある列 'Tanni' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Any text is stored. With CaseSensitive on, later Select filters treat "A" and
                ' "a" as different values.
                Me(Me.tableC_ZaiEigyoShushihyoHeader.TanniColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEra1() As Object
            Get
                Return Me(Me.tableC_ZaiEigyoShushihyoHeader.Era1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Era1Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Era1 through Era12 share this pattern. Each era is a String, read through NStr, and
        ''' pairs with the Nen and Tsuki of the same number.
        ''' </summary>
        Public Property Era1() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiEigyoShushihyoHeader.Era1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiEigyoShushihyoHeader' にある列 'Era1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Era1 is stored at column ordinal 14. The same setter pattern repeats for Era2 to
                ' Era12 at ordinals 17, 20, and so on up to 47.
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Era1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNen1() As Object
            Get
                Return Me(Me.tableC_ZaiEigyoShushihyoHeader.Nen1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Nen1Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nen1 through Nen12 and Tsuki1 through Tsuki12 are Integer columns read through NInt. No
        ''' range check on year or month happens here, so a month of 0 or 13 is stored as given.
        ''' </summary>
        Public Property Nen1() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiEigyoShushihyoHeader.Nen1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiEigyoShushihyoHeader' にある列 'Nen1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Nen1 is at ordinal 15. Nen k is at 15 + 3 × (k − 1), so Nen12 is at 48.
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Nen1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki1() As Object
            Get
                Return Me(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki1() As Integer
            Get
                Try 
                    ' Tsuki1 is at ordinal 16. Tsuki k is at 16 + 3 × (k − 1), ending with Tsuki12
                    ' at 49.
                    Return NullReplace.NInt(Me(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiEigyoShushihyoHeader' にある列 'Tsuki1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEra2() As Object
            Get
                Return Me(Me.tableC_ZaiEigyoShushihyoHeader.Era2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Era2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Era2() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiEigyoShushihyoHeader.Era2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiEigyoShushihyoHeader' にある列 'Era2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Era2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNen2() As Object
            Get
                Return Me(Me.tableC_ZaiEigyoShushihyoHeader.Nen2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Nen2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Nen2() As Integer
            Get
                Try 
                    ' Nen2 is read without reference to Nen1. No code here compares values across
                    ' the numbered groups, so they need not be in any order.
                    Return NullReplace.NInt(Me(Me.tableC_ZaiEigyoShushihyoHeader.Nen2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiEigyoShushihyoHeader' にある列 'Nen2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Nen2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki2() As Object
            Get
                Return Me(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki2() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiEigyoShushihyoHeader' にある列 'Tsuki2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEra3() As Object
            Get
                Return Me(Me.tableC_ZaiEigyoShushihyoHeader.Era3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Era3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Era3() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiEigyoShushihyoHeader.Era3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiEigyoShushihyoHeader' にある列 'Era3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Era3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNen3() As Object
            Get
                Return Me(Me.tableC_ZaiEigyoShushihyoHeader.Nen3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Nen3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Nen3() As Integer
            Get
                Try 
                    ' Each call does two lookups: the column field on the table, then the name in
                    ' the row's indexer. In a loop over many rows, reading Nen3Column once and
                    ' indexing rows by it avoids the second.
                    Return NullReplace.NInt(Me(Me.tableC_ZaiEigyoShushihyoHeader.Nen3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiEigyoShushihyoHeader' にある列 'Nen3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Nen3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki3() As Object
            Get
                Return Me(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki3() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiEigyoShushihyoHeader' にある列 'Tsuki3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEra4() As Object
            Get
                Return Me(Me.tableC_ZaiEigyoShushihyoHeader.Era4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Era4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Era4() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiEigyoShushihyoHeader.Era4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiEigyoShushihyoHeader' にある列 'Era4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Each assignment to an attached row outside BeginEdit raises its own RowChanging
                ' and RowChanged pair. Setting Era4, Nen4 and Tsuki4 in turn therefore raises
                ' three pairs.
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Era4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNen4() As Object
            Get
                Return Me(Me.tableC_ZaiEigyoShushihyoHeader.Nen4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Nen4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Nen4() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiEigyoShushihyoHeader.Nen4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiEigyoShushihyoHeader' にある列 'Nen4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Nen4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki4() As Object
            Get
                Return Me(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki4() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiEigyoShushihyoHeader' にある列 'Tsuki4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEra5() As Object
            Get
                Return Me(Me.tableC_ZaiEigyoShushihyoHeader.Era5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Era5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Era5() As String
            Get
                Try 
                    ' Era5, Nen5 and Tsuki5 sit at ordinals 26, 27 and 28 and at the same
                    ' positions in the AddC_ZaiEigyoShushihyoHeaderRow value array.
                    Return NullReplace.NStr(Me(Me.tableC_ZaiEigyoShushihyoHeader.Era5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiEigyoShushihyoHeader' にある列 'Era5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Era5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNen5() As Object
            Get
                Return Me(Me.tableC_ZaiEigyoShushihyoHeader.Nen5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Nen5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Nen5() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiEigyoShushihyoHeader.Nen5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiEigyoShushihyoHeader' にある列 'Nen5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Nen5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki5() As Object
            Get
                Return Me(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki5() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiEigyoShushihyoHeader' にある列 'Tsuki5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEra6() As Object
            Get
                Return Me(Me.tableC_ZaiEigyoShushihyoHeader.Era6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Era6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Era6() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiEigyoShushihyoHeader.Era6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiEigyoShushihyoHeader' にある列 'Era6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Era6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNen6() As Object
            Get
                Return Me(Me.tableC_ZaiEigyoShushihyoHeader.Nen6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Nen6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Nen6() As Integer
            Get
                Try 
                    ' These getters read the row's default version. Between BeginEdit and EndEdit
                    ' that is the proposed value, not the one last committed.
                    Return NullReplace.NInt(Me(Me.tableC_ZaiEigyoShushihyoHeader.Nen6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiEigyoShushihyoHeader' にある列 'Nen6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Nen6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki6() As Object
            Get
                Return Me(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki6() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiEigyoShushihyoHeader' にある列 'Tsuki6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEra7() As Object
            Get
                Return Me(Me.tableC_ZaiEigyoShushihyoHeader.Era7Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Era7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Era7() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiEigyoShushihyoHeader.Era7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiEigyoShushihyoHeader' にある列 'Era7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Era7Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNen7() As Object
            Get
                Return Me(Me.tableC_ZaiEigyoShushihyoHeader.Nen7Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Nen7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Nen7() As Integer
            Get
                Try 
                    ' This row class keeps no copy of any value. After RejectChanges the getter
                    ' returns the restored original, because every read goes to the row's storage.
                    Return NullReplace.NInt(Me(Me.tableC_ZaiEigyoShushihyoHeader.Nen7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiEigyoShushihyoHeader' にある列 'Nen7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Nen7Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki7() As Object
            Get
                Return Me(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki7Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki7() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiEigyoShushihyoHeader' にある列 'Tsuki7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki7Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEra8() As Object
            Get
                Return Me(Me.tableC_ZaiEigyoShushihyoHeader.Era8Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Era8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Era8() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiEigyoShushihyoHeader.Era8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiEigyoShushihyoHeader' にある列 'Era8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Era8Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNen8() As Object
            Get
                Return Me(Me.tableC_ZaiEigyoShushihyoHeader.Nen8Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Nen8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Nen8() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiEigyoShushihyoHeader.Nen8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiEigyoShushihyoHeader' にある列 'Nen8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Nen8Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki8() As Object
            Get
                Return Me(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki8Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki8() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiEigyoShushihyoHeader' にある列 'Tsuki8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' The setter does not compare with the current value. Assigning the value Tsuki8
                ' already holds still goes through the indexer and its change handling.
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki8Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEra9() As Object
            Get
                Return Me(Me.tableC_ZaiEigyoShushihyoHeader.Era9Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Era9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Era9() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiEigyoShushihyoHeader.Era9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiEigyoShushihyoHeader' にある列 'Era9' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Era9Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNen9() As Object
            Get
                Return Me(Me.tableC_ZaiEigyoShushihyoHeader.Nen9Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Nen9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Nen9() As Integer
            Get
                Try 
                    ' Nen9 is at ordinal 39; in ItemArray it is element 39, between Era9 at 38 and
                    ' Tsuki9 at 40.
                    Return NullReplace.NInt(Me(Me.tableC_ZaiEigyoShushihyoHeader.Nen9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiEigyoShushihyoHeader' にある列 'Nen9' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Nen9Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki9() As Object
            Get
                Return Me(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki9Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki9() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiEigyoShushihyoHeader' にある列 'Tsuki9' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki9Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEra10() As Object
            Get
                Return Me(Me.tableC_ZaiEigyoShushihyoHeader.Era10Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Era10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Era10() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiEigyoShushihyoHeader.Era10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiEigyoShushihyoHeader' にある列 'Era10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Era10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNen10() As Object
            Get
                Return Me(Me.tableC_ZaiEigyoShushihyoHeader.Nen10Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Nen10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Nen10() As Integer
            Get
                Try 
                    ' Nen10 is at ordinal 42, between Era10 at 41 and Tsuki10 at 43.
                    Return NullReplace.NInt(Me(Me.tableC_ZaiEigyoShushihyoHeader.Nen10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiEigyoShushihyoHeader' にある列 'Nen10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Nen10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki10() As Object
            Get
                Return Me(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki10Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki10() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiEigyoShushihyoHeader' にある列 'Tsuki10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEra11() As Object
            Get
                Return Me(Me.tableC_ZaiEigyoShushihyoHeader.Era11Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Era11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Era11() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiEigyoShushihyoHeader.Era11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiEigyoShushihyoHeader' にある列 'Era11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Era11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNen11() As Object
            Get
                Return Me(Me.tableC_ZaiEigyoShushihyoHeader.Nen11Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Nen11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Nen11() As Integer
            Get
                Try 
                    ' Nen11 is at ordinal 45, between Era11 at 44 and Tsuki11 at 46.
                    Return NullReplace.NInt(Me(Me.tableC_ZaiEigyoShushihyoHeader.Nen11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiEigyoShushihyoHeader' にある列 'Nen11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Nen11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki11() As Object
            Get
                Return Me(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki11Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki11() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiEigyoShushihyoHeader' にある列 'Tsuki11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEra12() As Object
            Get
                Return Me(Me.tableC_ZaiEigyoShushihyoHeader.Era12Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Era12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Era12() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiEigyoShushihyoHeader.Era12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiEigyoShushihyoHeader' にある列 'Era12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Era12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNen12() As Object
            Get
                Return Me(Me.tableC_ZaiEigyoShushihyoHeader.Nen12Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Nen12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Nen12() As Integer
            Get
                Try 
                    ' Nen12 is at ordinal 48, the last Nen column of the numbered groups.
                    Return NullReplace.NInt(Me(Me.tableC_ZaiEigyoShushihyoHeader.Nen12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiEigyoShushihyoHeader' にある列 'Nen12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Nen12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki12() As Object
            Get
                Return Me(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki12Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki12() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiEigyoShushihyoHeader' にある列 'Tsuki12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKikanTsukiFrom() As Object
            Get
                Return Me(Me.tableC_ZaiEigyoShushihyoHeader.KikanTsukiFromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.KikanTsukiFromColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' KikanTsukiFrom and KikanTsukiTo are independent Integer columns. Nothing here makes From
        ''' less than or equal to To, or keeps either within 1 to 12.
        ''' </summary>
        Public Property KikanTsukiFrom() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiEigyoShushihyoHeader.KikanTsukiFromColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiEigyoShushihyoHeader' にある列 'KikanTsukiFrom' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                ' Setting KikanTsukiFrom and KikanTsukiTo takes two statements and two separate
                ' change notifications. A RowChanging handler checking the pair sees the first new
                ' value while the second still holds its old one.
                Me(Me.tableC_ZaiEigyoShushihyoHeader.KikanTsukiFromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKikanTsukiTo() As Object
            Get
                Return Me(Me.tableC_ZaiEigyoShushihyoHeader.KikanTsukiToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.KikanTsukiToColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KikanTsukiTo() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiEigyoShushihyoHeader.KikanTsukiToColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiEigyoShushihyoHeader' にある列 'KikanTsukiTo' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.KikanTsukiToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoName() As Object
            Get
                Return Me(Me.tableC_ZaiEigyoShushihyoHeader.JimushoNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.JimushoNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiEigyoShushihyoHeader.JimushoNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiEigyoShushihyoHeader' にある列 'JimushoName' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.JimushoNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFusen() As Object
            Get
                Return Me(Me.tableC_ZaiEigyoShushihyoHeader.FusenColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiEigyoShushihyoHeader.FusenColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fusen() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiEigyoShushihyoHeader.FusenColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiEigyoShushihyoHeader' にある列 'Fusen' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Fusen is the last column, ordinal 53, and the final element of the
                ' AddC_ZaiEigyoShushihyoHeaderRow value array.
                Me(Me.tableC_ZaiEigyoShushihyoHeader.FusenColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True only for DBNull in the column. An empty string or a zero is not null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKomonsakiNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiEigyoShushihyoHeader.KomonsakiNameColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' This is the only typed way to clear a column. The typed setters always store a value,
        ''' and the Integer ones cannot express DBNull at all.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKomonsakiNameNull()
            Me(Me.tableC_ZaiEigyoShushihyoHeader.KomonsakiNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromJigyoNendoEraNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiEigyoShushihyoHeader.FromJigyoNendoEraColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromJigyoNendoEraNull()
            Me(Me.tableC_ZaiEigyoShushihyoHeader.FromJigyoNendoEraColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromJigyoNendoYearNull() As Boolean
            ' Use this before reading FromJigyoNendoYear when DBNull must be told apart from a
            ' stored number, since the typed getter's handling of DBNull lies inside NInt.
            Return Me.IsNull(Me.tableC_ZaiEigyoShushihyoHeader.FromJigyoNendoYearColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromJigyoNendoYearNull()
            ' Convert.DBNull is the same object as DBNull.Value. This assignment raises the same
            ' change events as any other set.
            Me(Me.tableC_ZaiEigyoShushihyoHeader.FromJigyoNendoYearColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromJigyoNendoMonthNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiEigyoShushihyoHeader.FromJigyoNendoMonthColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromJigyoNendoMonthNull()
            ' Afterwards IsFromJigyoNendoMonthNull returns True and NFromJigyoNendoMonth returns
            ' DBNull.Value, until a value is set again.
            Me(Me.tableC_ZaiEigyoShushihyoHeader.FromJigyoNendoMonthColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromJigyoNendoDayNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiEigyoShushihyoHeader.FromJigyoNendoDayColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromJigyoNendoDayNull()
            ' On an Unchanged row this makes the row Modified, and RejectChanges brings the
            ' previous day value back.
            Me(Me.tableC_ZaiEigyoShushihyoHeader.FromJigyoNendoDayColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToJigyoNendoEraNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiEigyoShushihyoHeader.ToJigyoNendoEraColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToJigyoNendoEraNull()
            ' Clears only ToJigyoNendoEra. The other three To columns keep their values, so a
            ' partly filled To group is possible.
            Me(Me.tableC_ZaiEigyoShushihyoHeader.ToJigyoNendoEraColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToJigyoNendoYearNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiEigyoShushihyoHeader.ToJigyoNendoYearColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToJigyoNendoYearNull()
            Me(Me.tableC_ZaiEigyoShushihyoHeader.ToJigyoNendoYearColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToJigyoNendoMonthNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiEigyoShushihyoHeader.ToJigyoNendoMonthColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToJigyoNendoMonthNull()
            Me(Me.tableC_ZaiEigyoShushihyoHeader.ToJigyoNendoMonthColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToJigyoNendoDayNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiEigyoShushihyoHeader.ToJigyoNendoDayColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToJigyoNendoDayNull()
            Me(Me.tableC_ZaiEigyoShushihyoHeader.ToJigyoNendoDayColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOutputEraNull() As Boolean
            ' For a row fresh from NewC_ZaiEigyoShushihyoHeaderRow this returns True, since no
            ' column has a default value.
            Return Me.IsNull(Me.tableC_ZaiEigyoShushihyoHeader.OutputEraColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOutputEraNull()
            Me(Me.tableC_ZaiEigyoShushihyoHeader.OutputEraColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOutputNenNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiEigyoShushihyoHeader.OutputNenColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOutputNenNull()
            Me(Me.tableC_ZaiEigyoShushihyoHeader.OutputNenColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOutputTsukiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiEigyoShushihyoHeader.OutputTsukiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOutputTsukiNull()
            Me(Me.tableC_ZaiEigyoShushihyoHeader.OutputTsukiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOutputTsukisuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiEigyoShushihyoHeader.OutputTsukisuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOutputTsukisuNull()
            Me(Me.tableC_ZaiEigyoShushihyoHeader.OutputTsukisuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTanniNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiEigyoShushihyoHeader.TanniColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTanniNull()
            ' Writing DBNull to a Deleted row throws, as with any other setter.
            Me(Me.tableC_ZaiEigyoShushihyoHeader.TanniColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEra1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiEigyoShushihyoHeader.Era1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEra1Null()
            Me(Me.tableC_ZaiEigyoShushihyoHeader.Era1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNen1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiEigyoShushihyoHeader.Nen1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNen1Null()
            Me(Me.tableC_ZaiEigyoShushihyoHeader.Nen1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsuki1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsuki1Null()
            Me(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEra2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiEigyoShushihyoHeader.Era2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEra2Null()
            ' Clearing Era2 leaves Nen2 and Tsuki2 untouched. Nothing here clears a group as a
            ' unit, so clear all three when a whole numbered group should be empty.
            Me(Me.tableC_ZaiEigyoShushihyoHeader.Era2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNen2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiEigyoShushihyoHeader.Nen2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNen2Null()
            Me(Me.tableC_ZaiEigyoShushihyoHeader.Nen2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsuki2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsuki2Null()
            Me(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEra3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiEigyoShushihyoHeader.Era3Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEra3Null()
            Me(Me.tableC_ZaiEigyoShushihyoHeader.Era3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNen3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiEigyoShushihyoHeader.Nen3Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNen3Null()
            Me(Me.tableC_ZaiEigyoShushihyoHeader.Nen3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsuki3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki3Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsuki3Null()
            Me(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEra4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiEigyoShushihyoHeader.Era4Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEra4Null()
            ' To clear group 4 as a whole, calling SetEra4Null, SetNen4Null and SetTsuki4Null
            ' between BeginEdit and EndEdit gives one change notification instead of three.
            Me(Me.tableC_ZaiEigyoShushihyoHeader.Era4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNen4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiEigyoShushihyoHeader.Nen4Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNen4Null()
            Me(Me.tableC_ZaiEigyoShushihyoHeader.Nen4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsuki4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki4Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsuki4Null()
            Me(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEra5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiEigyoShushihyoHeader.Era5Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEra5Null()
            Me(Me.tableC_ZaiEigyoShushihyoHeader.Era5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNen5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiEigyoShushihyoHeader.Nen5Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNen5Null()
            Me(Me.tableC_ZaiEigyoShushihyoHeader.Nen5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsuki5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki5Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsuki5Null()
            Me(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEra6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiEigyoShushihyoHeader.Era6Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEra6Null()
            Me(Me.tableC_ZaiEigyoShushihyoHeader.Era6Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNen6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiEigyoShushihyoHeader.Nen6Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNen6Null()
            Me(Me.tableC_ZaiEigyoShushihyoHeader.Nen6Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsuki6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki6Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsuki6Null()
            Me(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki6Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEra7Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiEigyoShushihyoHeader.Era7Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEra7Null()
            Me(Me.tableC_ZaiEigyoShushihyoHeader.Era7Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNen7Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiEigyoShushihyoHeader.Nen7Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNen7Null()
            Me(Me.tableC_ZaiEigyoShushihyoHeader.Nen7Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsuki7Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki7Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsuki7Null()
            Me(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki7Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEra8Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiEigyoShushihyoHeader.Era8Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEra8Null()
            Me(Me.tableC_ZaiEigyoShushihyoHeader.Era8Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNen8Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiEigyoShushihyoHeader.Nen8Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNen8Null()
            Me(Me.tableC_ZaiEigyoShushihyoHeader.Nen8Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsuki8Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki8Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsuki8Null()
            Me(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki8Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEra9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiEigyoShushihyoHeader.Era9Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEra9Null()
            Me(Me.tableC_ZaiEigyoShushihyoHeader.Era9Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNen9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiEigyoShushihyoHeader.Nen9Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNen9Null()
            Me(Me.tableC_ZaiEigyoShushihyoHeader.Nen9Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsuki9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki9Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsuki9Null()
            Me(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki9Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEra10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiEigyoShushihyoHeader.Era10Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEra10Null()
            Me(Me.tableC_ZaiEigyoShushihyoHeader.Era10Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNen10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiEigyoShushihyoHeader.Nen10Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNen10Null()
            Me(Me.tableC_ZaiEigyoShushihyoHeader.Nen10Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsuki10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki10Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsuki10Null()
            Me(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki10Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEra11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiEigyoShushihyoHeader.Era11Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEra11Null()
            Me(Me.tableC_ZaiEigyoShushihyoHeader.Era11Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNen11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiEigyoShushihyoHeader.Nen11Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNen11Null()
            Me(Me.tableC_ZaiEigyoShushihyoHeader.Nen11Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsuki11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki11Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsuki11Null()
            Me(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki11Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEra12Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiEigyoShushihyoHeader.Era12Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEra12Null()
            Me(Me.tableC_ZaiEigyoShushihyoHeader.Era12Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNen12Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiEigyoShushihyoHeader.Nen12Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNen12Null()
            Me(Me.tableC_ZaiEigyoShushihyoHeader.Nen12Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsuki12Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki12Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsuki12Null()
            Me(Me.tableC_ZaiEigyoShushihyoHeader.Tsuki12Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKikanTsukiFromNull() As Boolean
            ' Test both Kikan columns before comparing them. A DBNull in either leaves nothing
            ' meaningful to compare.
            Return Me.IsNull(Me.tableC_ZaiEigyoShushihyoHeader.KikanTsukiFromColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKikanTsukiFromNull()
            Me(Me.tableC_ZaiEigyoShushihyoHeader.KikanTsukiFromColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKikanTsukiToNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiEigyoShushihyoHeader.KikanTsukiToColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKikanTsukiToNull()
            Me(Me.tableC_ZaiEigyoShushihyoHeader.KikanTsukiToColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJimushoNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiEigyoShushihyoHeader.JimushoNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJimushoNameNull()
            Me(Me.tableC_ZaiEigyoShushihyoHeader.JimushoNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFusenNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiEigyoShushihyoHeader.FusenColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFusenNull()
            ' Like the other clear methods, this leaves the row's other 53 columns as they are.
            Me(Me.tableC_ZaiEigyoShushihyoHeader.FusenColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class C_ZaiEigyoShushihyoHeaderRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row the event refers to. For the Deleted event its current values can no longer be
        ''' read.
        ''' </summary>
        Private eventRow As C_ZaiEigyoShushihyoHeaderRow
        
        ''' <summary>
        ''' The row action passed through from the base event, for example Add, Change or Delete.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Carries the typed row and the action from the base event arguments. The row is stored as
        ''' the same reference, not a copy, so handlers that change it change the table's row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As C_ZaiEigyoShushihyoHeaderRow, ByVal action As Global.System.Data.DataRowAction)
            ' EventArgs holds no state of its own; the base call only runs its empty constructor.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As C_ZaiEigyoShushihyoHeaderRow
            Get
                ' This is the same row instance the table holds, so reading its properties during
                ' RowChanging sees the proposed values.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Tells Add from Change or Delete in a shared handler. Commit and Rollback also
                ' arrive here when changes are accepted or rejected.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event handler
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub C_ZaiEigyoShushihyoHeaderRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiEigyoShushihyoHeaderRowChangeEvent)
End Class
