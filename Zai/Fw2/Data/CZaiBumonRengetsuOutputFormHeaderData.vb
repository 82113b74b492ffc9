' Holds one table of 54 columns as a typed DataSet. Three cells are required (Tsukisu, BumonCode,
' TitleKbn). The other 51 are nullable String or Integer cells: the From, Teishutsu and To groups,
' twelve Era/Nen/Tsuki slots, then KessanKbn and JimushoName. The outer set owns the table, the
' nested table class defines the columns and creates every row as the nested row class, and rows
' reach their cells through column fields the table caches. Every path that builds or rebuilds the
' schema must end with InitVars so those cached fields match the live objects. Typed getters pass
' cell values to NullReplace from the imported library.
Imports Jalnorex.Ixvorio.Framework.Library

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CZaiBumonRengetsuOutputFormHeaderData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class CZaiBumonRengetsuOutputFormHeaderData
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Root type of the form-header set: one typed table, C_ZaiBumonRengetsuOutputFormHeader, and
    ''' no relations. This constant is assigned to DataSetName in InitClass. The same text appears
    ''' in the XmlRoot attribute above, so renaming one without the other gives the set and its XML
    ''' root different names.
    ''' </summary>
    Public Const TypeDataSetId As String = "CZaiBumonRengetsuOutputFormHeaderData"
    
    ''' <summary>
    ''' Cached reference to the single table. InitVars refreshes it after deserialization, Clone,
    ''' XML reads and table removal, so callers must not assume it stays the same object across
    ''' those operations. It is Nothing once the table has been removed from Tables.
    ''' </summary>
    Private tableC_ZaiBumonRengetsuOutputFormHeader As C_ZaiBumonRengetsuOutputFormHeaderDataTable
    
    ''' <summary>
    ''' Starts as IncludeSchema. InitClass sets the same value again, so a freshly built set always
    ''' writes its schema along with its data unless a caller changes it.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds the fixed schema. BeginInit/EndInit bracket InitClass so the table and its columns
    ''' are added as one initialization. The schema handlers are attached only after the table is in
    ''' place, so the initial Add never reaches SchemaChanged.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        ' The base constructor leaves Tables and Relations empty. Nothing exists in them until
        ' InitClass adds the table below.
        MyBase.New
        ' Opens the initialization bracket before InitClass runs, so the table and the set
        ' properties are applied as one batch rather than one change at a time.
        Me.BeginInit
        ' InitClass assigns the table field itself, so unlike the other construction paths this
        ' one needs no InitVars call afterwards.
        Me.InitClass
        ' One delegate instance serves both collections, so a table removal and a relation removal
        ' end up in the same SchemaChanged handler.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        ' Attached only after InitClass has added the table. From here on, removing the table from
        ' Tables clears the cached field through SchemaChanged.
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        ' This set defines no relations, but a caller that adds and then removes one still
        ' triggers SchemaChanged and so rebinds the table field.
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        ' EndInit closes the bracket opened above. Leaving it out would keep the set in its
        ' initializing state.
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Deserialization constructor. It handles two formats: binary, where the base has already
    ''' restored typed tables, and XML, where the schema travels as a string and the typed table
    ''' must be rebuilt from it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' Passing false stops the base from building the schema itself. This constructor then
        ' builds it from the serialized form instead of from InitClass.
        MyBase.New(info, context, false)
        ' In binary form the base has already recreated the table as the typed class. That table's
        ' own deserialization constructor has bound its columns, so only the set-level field needs
        ' rebinding.
        If (Me.IsBinarySerialized(info, context) = true) Then
            ' InitVars(false) rebinds the table field without asking the table to rebind its
            ' columns a second time.
            Me.InitVars(false)
            ' The binary path attaches the same handler pair as the parameterless constructor. It
            ' does so only after InitVars(False) has bound the field, so the first binding is not
            ' driven by an event.
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            ' Returning here skips the schema-string path entirely; in binary form there is no XML
            ' schema to parse.
            Return
        End If
        ' The "XmlSchema" entry is read in both XML modes. IncludeSchema rebuilds the typed table
        ' from it, and the other mode reads it straight into this set.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' The mode comes from the serialized data. The instance field still holds its
        ' IncludeSchema initializer at this point and says nothing about how the data was written.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' A plain DataSet reads the schema first. Reading it directly into this set would
            ' produce an untyped table under the typed table's name.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' The schema text is parsed from memory. A malformed string makes ReadXmlSchema throw,
            ' and the constructor fails before any data is loaded.
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' The table is added only when the schema actually contains it. With a schema that
            ' lacks it, the field stays Nothing after InitVars below.
            If (Not (ds.Tables("C_ZaiBumonRengetsuOutputFormHeader")) Is Nothing) Then
                ' This wrapping constructor copies only the table-level settings, not the columns,
                ' so the typed table is added empty. Its columns arrive through the Merge below.
                MyBase.Tables.Add(New C_ZaiBumonRengetsuOutputFormHeaderDataTable(ds.Tables("C_ZaiBumonRengetsuOutputFormHeader")))
            End If
            ' Set-level properties are taken from the serialized schema rather than left at the
            ' values a new set would have.
            Me.DataSetName = ds.DataSetName
            ' Namespace and Locale are set on the set after the typed table was added. The
            ' wrapping constructor copied them to the table only where they differed from its
            ' source set, so in the matching case the table takes its value from these lines.
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            ' CaseSensitive follows the same rule. The wrapping constructor copied it only where
            ' table and set differed, so in the usual case this line governs the table's
            ' comparisons.
            Me.CaseSensitive = ds.CaseSensitive
            ' EnforceConstraints is copied as well, so a set serialized with constraints switched
            ' off deserializes the same way.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add lets the merge create in the typed table the columns the
            ' schema defines. False means incoming values are not treated as preserved local
            ' changes.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Must follow the Merge. Before it the columns do not exist yet, and every cached
            ' column field would be Nothing.
            Me.InitVars
        Else
            ' When the schema is excluded, it is read directly into this set instead of being
            ' rebuilt through a separate set.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Data is loaded only after the schema is in place. Loading it earlier would leave no
        ' typed columns to hold the values.
        Me.GetSerializationData(info, context)
        ' Handlers are attached last, so removals made while rebuilding the schema above do not
        ' trigger InitVars halfway through.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        ' MyBase.Tables and Me.Tables return the same collection, because the Tables property
        ' below only shadows the base one. The mix of MyBase and Me in these two lines changes
        ' nothing.
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Typed access to the only table. It returns the cached field, which is Nothing once the table
    ''' has been removed from Tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property C_ZaiBumonRengetsuOutputFormHeader() As C_ZaiBumonRengetsuOutputFormHeaderDataTable
        Get
            ' There is no lookup and no null check. A caller holding a set read from XML that
            ' lacked this table gets Nothing and must test for it before touching Rows or columns.
            Return Me.tableC_ZaiBumonRengetsuOutputFormHeader
        End Get
    End Property
    
    ''' <summary>
    ''' The mode is kept in a field of this class, so Clone can copy it and the designer can show
    ''' it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            ' Returns the stored field, not the base value. The base class's serialization reads
            ' the mode through this overridden property, so it sees whatever was last assigned
            ' here.
            Return Me._schemaSerializationMode
        End Get
        Set
            ' The value is stored without any check. InitClass writes IncludeSchema through this
            ' setter, and Clone copies the original's value through it.
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    ''' <summary>
    ''' Shadowed only to hide Tables from designer serialization; the collection itself is the base
    ''' one.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            ' Tables added or removed through this property still go to the base collection and
            ' still raise CollectionChanged, so SchemaChanged runs for removals made here.
            Return MyBase.Tables
        End Get
    End Property
    
    ''' <summary>
    ''' Shadowed only to hide Relations from designer serialization. This set defines no relations.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            ' Same base collection as before. A removal made here reaches SchemaChanged through
            ' the handler attached in the constructors.
            Return MyBase.Relations
        End Get
    End Property
    
    ''' <summary>
    ''' Rebuilds the fixed schema with the same steps as the parameterless constructor, but without
    ''' attaching the schema-change handlers.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        ' InitClass adds a new table named C_ZaiBumonRengetsuOutputFormHeader. If a table of that
        ' name is already in Tables, the Add inside it throws a duplicate-name error, so this runs
        ' only on a set without that table.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Copies the schema and settings into a new typed set.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base Clone creates a new instance of this same class, so the cast succeeds. It
        ' replaces that instance's own table with a structural copy of this set's table, without
        ' rows, which is why the fields need rebinding next.
        Dim cln As CZaiBumonRengetsuOutputFormHeaderData = CType(MyBase.Clone,CZaiBumonRengetsuOutputFormHeaderData)
        ' The base copy creates its own table, so the cached table and column fields are rebound
        ' to that new table. Without this the clone would keep pointing at this set's table.
        cln.InitVars
        ' The serialization mode is copied explicitly so the clone serializes its schema the same
        ' way as the original.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        ' The clone is returned typed as DataSet. Callers cast it back to this class to reach the
        ' typed table property.
        Return cln
    End Function
    
    ''' <summary>
    ''' Tables are never written out by the designer, because InitClass recreates the table on
    ''' construction.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Relations are never written out either; this set has none.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' XML read path used when the set is loaded through XmlSerializer. It handles both the
    ''' with-schema and without-schema forms.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' The choice is made from the incoming XML itself, not from this instance's
        ' SchemaSerializationMode field.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset removes the existing table first. Adding a second table named
            ' C_ZaiBumonRengetsuOutputFormHeader without this would fail with a duplicate-name
            ' error.
            Me.Reset
            ' A fresh untyped set is used for every read, so nothing from an earlier call carries
            ' over.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' A plain DataSet reads schema and data together, so the typed table can then be
            ' rebuilt from it as in the deserialization constructor.
            ds.ReadXml(reader)
            ' Without the table in the incoming XML, the set is left with no table, and the cached
            ' field becomes Nothing after InitVars.
            If (Not (ds.Tables("C_ZaiBumonRengetsuOutputFormHeader")) Is Nothing) Then
                ' The name check is exact. An incoming table under any other name is not wrapped,
                ' and the merge with MissingSchemaAction.Add brings it into this set as an untyped
                ' table.
                MyBase.Tables.Add(New C_ZaiBumonRengetsuOutputFormHeaderDataTable(ds.Tables("C_ZaiBumonRengetsuOutputFormHeader")))
            End If
            ' DataSetName comes from the XML, so after this read the set's name can differ from
            ' TypeDataSetId.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            ' A document written with constraints switched off is read back the same way, instead
            ' of being forced back to the True that InitClass sets.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' The merge brings over both the columns and the rows into the freshly added typed
            ' table.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Rebinds the cached fields to the table and columns created by the merge.
            Me.InitVars
        Else
            ' Without an embedded schema, the XML is read into the existing typed table. The
            ' cached fields are then refreshed below.
            Me.ReadXml(reader)
            ' Rebinds the set's table field and the table's column fields, in case the read
            ' replaced or removed the table or any of its columns.
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Returns this set's schema as an XmlSchema object by writing it out and reading it back.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' The schema is written to an in-memory buffer and read back from it; no file is involved.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        ' Passing Nothing as the encoding makes the XmlTextWriter write UTF-8. The reader below
        ' detects that encoding from the same bytes.
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' The stream must be rewound after writing. Reading from the end would yield an empty or
        ' invalid schema.
        stream.Position = 0
        ' With Nothing as the validation handler, XmlSchema.Read throws on a schema error instead
        ' of reporting it through a callback.
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Parameterless form used by every caller except the binary deserialization path. It rebinds
    ''' the set's table field and then, through the table, every column field.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' The Boolean decides only whether the table's own InitVars runs. The set-level field is
    ''' rebound either way.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' Finds the table by name. Missing gives Nothing. A table of that name that is not the
        ' typed class makes the cast throw InvalidCastException.
        Me.tableC_ZaiBumonRengetsuOutputFormHeader = CType(MyBase.Tables("C_ZaiBumonRengetsuOutputFormHeader"),C_ZaiBumonRengetsuOutputFormHeaderDataTable)
        ' Callers pass false only when the table has already bound its own columns, as in the
        ' binary deserialization path.
        If (initTable = true) Then
            If (Not (Me.tableC_ZaiBumonRengetsuOutputFormHeader) Is Nothing) Then
                ' Guarded because the table may be absent after a read or removal.
                Me.tableC_ZaiBumonRengetsuOutputFormHeader.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Defines the set: its name, an empty prefix, enforced constraints, the one table and
    ''' case-sensitive comparisons.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        ' InitClass runs on the paths that do not read a schema: the parameterless constructor and
        ' InitializeDerivedDataSet. Every set built that way starts with this name, an empty
        ' prefix, enforced constraints and IncludeSchema.
        Me.DataSetName = TypeDataSetId
        Me.Prefix = ""
        ' Constraints are on from the start, so the three non-null columns are checked when rows
        ' are added.
        Me.EnforceConstraints = true
        ' Because InitializeDerivedDataSet also runs InitClass, this line resets the mode to
        ' IncludeSchema there, even if a caller chose another mode earlier.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The parameterless table constructor has already created all 54 columns and bound its
        ' column fields by the time it returns here.
        Me.tableC_ZaiBumonRengetsuOutputFormHeader = New C_ZaiBumonRengetsuOutputFormHeaderDataTable()
        ' The table must be added to Tables, not only assigned to the field. Otherwise InitVars
        ' would later find no table by name and reset the field to Nothing.
        MyBase.Tables.Add(Me.tableC_ZaiBumonRengetsuOutputFormHeader)
        ' Set after the table is added. The table's own InitClass also sets CaseSensitive to True,
        ' so the table compares case-sensitively whichever order these run in.
        Me.CaseSensitive = true
    End Sub
    
    ''' <summary>
    ''' The table property itself is never persisted by the designer.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeC_ZaiBumonRengetsuOutputFormHeader() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Handles schema changes to Tables and Relations.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals are acted on. Additions are bound by the explicit InitVars calls in the
        ' constructors, Clone and the XML read paths.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            ' After a removal the table field is refreshed, so it becomes Nothing instead of
            ' pointing at a detached table.
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Schema provider named in the XmlSchemaProvider attribute. It describes the set as a sequence
    ''' of any elements in its namespace, and adds the set's schema to xs unless an identical one is
    ''' already there.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A throwaway instance is built only to obtain the namespace and the schema text.
        Dim ds As CZaiBumonRengetsuOutputFormHeaderData = New CZaiBumonRengetsuOutputFormHeaderData()
        ' The complex type handed back to XmlSerializer describes the set's content only as a
        ' wildcard. The actual column layout lives in the schema added to xs below.
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        ' This wildcard keeps the default occurrence of exactly one. The table-level provider, by
        ' contrast, allows any number of leading elements.
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        ' Restricts the wildcard to this set's namespace. For a new set this is whatever InitClass
        ' leaves, since InitClass does not assign it.
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        ' The schema text comes from the throwaway instance, so it describes the fixed layout from
        ' InitClass, not any layout a running set may have changed.
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' Only schemas already registered under the same target namespace can be duplicates, so
        ' the byte comparison runs only in that case.
        If xs.Contains(dsSchema.TargetNamespace) Then
            ' Two buffers: s1 holds this set's schema, and s2 is reused for each candidate in
            ' turn.
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' This set's schema is serialized once into s1 and compared against each existing
                ' schema in turn.
                dsSchema.Write(s1)
                ' Only schemas registered under the same target namespace are compared. A schema
                ' under any other namespace never counts as a duplicate.
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' s2 is cleared for every candidate. Otherwise the previous schema's bytes
                    ' would remain and the lengths would never match.
                    s2.SetLength(0)
                    ' Each candidate is written out in full before the length test, however much
                    ' longer or shorter it turns out to be.
                    schema.Write(s2)
                    ' Equal length is a quick filter. Schemas of different length cannot be
                    ' byte-identical, so they skip the byte loop.
                    If (s1.Length = s2.Length) Then
                        ' Both streams are rewound, because writing left their positions at the
                        ' end.
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Stops at the first differing byte or at the end of s1. Reaching the end
                        ' means every byte matched.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' An identical schema is already in xs, so the method returns without
                        ' adding a second copy.
                        If (s1.Position = s1.Length) Then
                            ' Worked example with s1 at 1200 bytes. A 1180-byte candidate fails
                            ' the length test. A 1200-byte candidate that first differs at index
                            ' 299 stops the loop with s1.Position at 300, which is not 1200, so
                            ' the search moves on. On a match the method returns here and leaves
                            ' xs unchanged.
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' Both streams are closed on every path, including the early Return from inside
                ' the loop.
                If (Not (s1) Is Nothing) Then
                    ' Closing a MemoryStream releases its buffer. The XmlSchema objects already
                    ' built are unaffected.
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when no identical schema exists. The schema is added so the returned type can be
        ' resolved against it.
        xs.Add(dsSchema)
        ' Each call either finds an identical registered schema and returns early, or adds exactly
        ' one schema here before returning the same type.
        Return type
    End Function
    
    ''' <summary>
    ''' Handler signature for the four typed row events, which pass the typed row and the action.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub C_ZaiBumonRengetsuOutputFormHeaderRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiBumonRengetsuOutputFormHeaderRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class C_ZaiBumonRengetsuOutputFormHeaderDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiBumonRengetsuOutputFormHeaderRow)
        
        ''' <summary>
        ''' Typed table for the header. The column fields are cached by InitClass and refreshed by
        ''' InitVars, and the order of the columns in InitClass is the order the positional add
        ''' method relies on. The first three columns are required and the rest accept DBNull.
        ''' Twelve Era/Nen/Tsuki triples follow the From, Teishutsu and To groups.
        ''' </summary>
        Private columnTsukisu As Global.System.Data.DataColumn
        
        Private columnBumonCode As Global.System.Data.DataColumn
        
        Private columnTitleKbn As Global.System.Data.DataColumn
        
        Private columnBumonName As Global.System.Data.DataColumn
        
        Private columnYosanKbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The From group is Era as String followed by Nen, Tsuki and Hi as Integer. The To group
        ''' repeats the same four-part split.
        ''' </summary>
        Private columnFromJigyoNendoEra As Global.System.Data.DataColumn
        
        Private columnFromJigyoNendoNen As Global.System.Data.DataColumn
        
        Private columnFromJigyoNendoTsuki As Global.System.Data.DataColumn
        
        Private columnFromJigyoNendoHi As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The Teishutsu group has Era, Nen and Tsuki but no Hi column.
        ''' </summary>
        Private columnTeishutsuEra As Global.System.Data.DataColumn
        
        Private columnTeishutsuNen As Global.System.Data.DataColumn
        
        Private columnTeishutsuTsuki As Global.System.Data.DataColumn
        
        Private columnToJigyoNendoEra As Global.System.Data.DataColumn
        
        Private columnToJigyoNendoNen As Global.System.Data.DataColumn
        
        Private columnToJigyoNendoTsuki As Global.System.Data.DataColumn
        
        Private columnToJigyoNendoHi As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' First of twelve Era/Nen/Tsuki slots. Each slot is one String and two Integer columns,
        ''' numbered 1 to 12 without gaps.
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
        
        Private columnEra9 As Global.System.Data.DataColumn
        
        Private columnNen9 As Global.System.Data.DataColumn
        
        Private columnTsuki9 As Global.System.Data.DataColumn
        
        Private columnEra10 As Global.System.Data.DataColumn
        
        Private columnNen10 As Global.System.Data.DataColumn
        
        Private columnTsuki10 As Global.System.Data.DataColumn
        
        Private columnEra11 As Global.System.Data.DataColumn
        
        Private columnNen11 As Global.System.Data.DataColumn
        
        Private columnTsuki11 As Global.System.Data.DataColumn
        
        Private columnEra12 As Global.System.Data.DataColumn
        
        Private columnNen12 As Global.System.Data.DataColumn
        
        Private columnTsuki12 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' KessanKbn and JimushoName are the last two columns. Both are String and both accept
        ''' DBNull.
        ''' </summary>
        Private columnKessanKbn As Global.System.Data.DataColumn
        
        Private columnJimushoName As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' New empty table with the full column set. The name set here must match the name the set
        ''' looks up in InitVars and the schema-rebuild paths.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            ' DataTable's parameterless base constructor. The name is set next, before InitClass,
            ' so the columns are created inside a table that is already named.
            MyBase.New
            ' This name is a literal here and again in the set's InitVars, the XML read paths and
            ' the row error messages. All copies must change together.
            Me.TableName = "C_ZaiBumonRengetsuOutputFormHeader"
            ' BeginInit and EndInit bracket the 54 column additions, just as the set brackets its
            ' own InitClass.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Wraps a table read from XML. It copies only name, case sensitivity, locale, namespace,
        ''' prefix and capacity, not columns or rows; the caller merges those in afterwards.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' Starts from a table with no columns. InitClass is not run here, so every column
            ' field stays Nothing until InitVars runs after the caller's merge.
            MyBase.New
            ' Keeping the source name is what lets the later Merge match incoming columns and rows
            ' to this table.
            Me.TableName = table.TableName
            ' The table argument must belong to a DataSet, because its settings are compared with
            ' its set's. A table with no set makes these comparisons fail.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                ' Copied only where the table differs from its set. Where they match, the value is
                ' left unset here so the table follows the set it is added to.
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through their ToString text, so two culture objects with the
            ' same culture name count as equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Namespace follows the same rule: it is copied only when the source table's value
            ' differs from its set's.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix is copied unconditionally, whether or not it matches the set's.
            Me.Prefix = table.Prefix
            ' Carries the reserved row capacity over from the source table.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Binary deserialization constructor. The base restores columns and rows, and InitVars
        ''' then binds the cached column fields to them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores this table's serialized columns and rows. This runs
            ' when the outer set's binary deserialization recreates its table as this class.
            MyBase.New(info, context)
            ' Without this the cached column fields would stay Nothing. Every column property and
            ' every row accessor depends on them.
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The column properties below return the cached fields. A field is Nothing if its column
        ''' was missing when InitVars last ran.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TsukisuColumn() As Global.System.Data.DataColumn
            Get
                ' The cached reference is returned without a lookup by name. If a column is later
                ' removed and InitVars has not run since, this still returns the detached column.
                Return Me.columnTsukisu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BumonCodeColumn() As Global.System.Data.DataColumn
            Get
                ' The row accessors read ColumnName from these properties on every access. A
                ' column renamed through the object returned here is therefore still found by the
                ' rows.
                Return Me.columnBumonCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TitleKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitleKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BumonNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBumonName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YosanKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYosanKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FromJigyoNendoEraColumn() As Global.System.Data.DataColumn
            Get
                ' The From group's four properties return columns that all accept DBNull, unlike
                ' the three required ones above.
                Return Me.columnFromJigyoNendoEra
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FromJigyoNendoNenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromJigyoNendoNen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FromJigyoNendoTsukiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromJigyoNendoTsuki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FromJigyoNendoHiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromJigyoNendoHi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TeishutsuEraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTeishutsuEra
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TeishutsuNenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTeishutsuNen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TeishutsuTsukiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTeishutsuTsuki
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
        Public ReadOnly Property ToJigyoNendoNenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToJigyoNendoNen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToJigyoNendoTsukiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToJigyoNendoTsuki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToJigyoNendoHiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToJigyoNendoHi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Era1Column() As Global.System.Data.DataColumn
            Get
                ' Era1Column through Tsuki12Column return the 36 slot columns in the same order
                ' InitClass creates them.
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
        Public ReadOnly Property KessanKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKessanKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JimushoNameColumn() As Global.System.Data.DataColumn
            Get
                ' Last column property. The properties mirror InitClass one to one, 54 in all.
                Return Me.columnJimushoName
            End Get
        End Property
        
        ''' <summary>
        ''' Row count of this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted that have not yet been accepted. This
                ' count can therefore exceed the number of rows a view filtered on current rows
                ' shows.
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Typed row by position. An index outside 0 to Count-1 throws, as DataRowCollection does.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiBumonRengetsuOutputFormHeaderRow
            Get
                ' The cast holds because NewRowFromBuilder makes every row of this table the typed
                ' row class.
                Return CType(Me.Rows(index),C_ZaiBumonRengetsuOutputFormHeaderRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Visual Basic backs this event with a hidden field named
        ''' C_ZaiBumonRengetsuOutputFormHeaderRowChangingEvent. OnRowChanging tests that field for
        ''' Nothing before building event args.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiBumonRengetsuOutputFormHeaderRowChanging As C_ZaiBumonRengetsuOutputFormHeaderRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowChanged, after the base RowChanged event, with the same row and action.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiBumonRengetsuOutputFormHeaderRowChanged As C_ZaiBumonRengetsuOutputFormHeaderRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting, after the base RowDeleting event and before the delete takes
        ''' effect.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiBumonRengetsuOutputFormHeaderRowDeleting As C_ZaiBumonRengetsuOutputFormHeaderRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted, after the base RowDeleted event, with the typed row and the
        ''' action the base reported.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiBumonRengetsuOutputFormHeaderRowDeleted As C_ZaiBumonRengetsuOutputFormHeaderRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row built by NewC_ZaiBumonRengetsuOutputFormHeaderRow. A row from another table,
        ''' or one already added, is rejected by Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddC_ZaiBumonRengetsuOutputFormHeaderRow(ByVal row As C_ZaiBumonRengetsuOutputFormHeaderRow)
            ' Rows.Add raises RowChanging and RowChanged with the Add action, so the typed
            ' Changing and Changed events fire for this row as well.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates and adds a row in one call. The arguments are positional, so their order must
        ''' stay the same as the column order in InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddC_ZaiBumonRengetsuOutputFormHeaderRow( _
                    ByVal Tsukisu As Integer,  _
                    ByVal BumonCode As String,  _
                    ByVal TitleKbn As Integer,  _
                    ByVal BumonName As String,  _
                    ByVal YosanKbn As String,  _
                    ByVal FromJigyoNendoEra As String,  _
                    ByVal FromJigyoNendoNen As Integer,  _
                    ByVal FromJigyoNendoTsuki As Integer,  _
                    ByVal FromJigyoNendoHi As Integer,  _
                    ByVal TeishutsuEra As String,  _
                    ByVal TeishutsuNen As Integer,  _
                    ByVal TeishutsuTsuki As Integer,  _
                    ByVal ToJigyoNendoEra As String,  _
                    ByVal ToJigyoNendoNen As Integer,  _
                    ByVal ToJigyoNendoTsuki As Integer,  _
                    ByVal ToJigyoNendoHi As Integer,  _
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
                    ByVal KessanKbn As String,  _
                    ByVal JimushoName As String) As C_ZaiBumonRengetsuOutputFormHeaderRow
            ' NewRow goes through NewRowFromBuilder, so the cast to the typed row holds. The row
            ' starts detached, with every cell at its column's default, which is DBNull for these
            ' columns.
            Dim rowC_ZaiBumonRengetsuOutputFormHeaderRow As C_ZaiBumonRengetsuOutputFormHeaderRow = CType(Me.NewRow,C_ZaiBumonRengetsuOutputFormHeaderRow)
            ' ItemArray assigns by position. This array has 54 entries, one per column in
            ' InitClass order; adding, removing or reordering a column without changing this list
            ' shifts every later value into the wrong column.
            Dim columnValuesArray() As Object = New Object() {Tsukisu, BumonCode, TitleKbn, BumonName, YosanKbn, FromJigyoNendoEra, FromJigyoNendoNen, FromJigyoNendoTsuki, FromJigyoNendoHi, TeishutsuEra, TeishutsuNen, TeishutsuTsuki, ToJigyoNendoEra, ToJigyoNendoNen, ToJigyoNendoTsuki, ToJigyoNendoHi, Era1, Nen1, Tsuki1, Era2, Nen2, Tsuki2, Era3, Nen3, Tsuki3, Era4, Nen4, Tsuki4, Era5, Nen5, Tsuki5, Era6, Nen6, Tsuki6, Era7, Nen7, Tsuki7, Era8, Nen8, Tsuki8, Era9, Nen9, Tsuki9, Era10, Nen10, Tsuki10, Era11, Nen11, Tsuki11, Era12, Nen12, Tsuki12, KessanKbn, JimushoName}
            ' Values are type-checked per column here. For example, a string that cannot convert
            ' to Integer for a Nen column fails at this point, before the row is added.
            rowC_ZaiBumonRengetsuOutputFormHeaderRow.ItemArray = columnValuesArray
            ' Tsukisu, BumonCode and TitleKbn refuse DBNull. A row without a value for any of them
            ' is rejected rather than added.
            Me.Rows.Add(rowC_ZaiBumonRengetsuOutputFormHeaderRow)
            ' The returned row is already in Rows. Passing it again to the other Add overload
            ' would be rejected.
            Return rowC_ZaiBumonRengetsuOutputFormHeaderRow
        End Function
        
        ''' <summary>
        ''' Copies schema into a new typed table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone takes a fresh instance from CreateInstance, so the cast holds. That
            ' instance's own 54 columns are discarded and replaced with copies of this table's
            ' columns, without rows.
            Dim cln As C_ZaiBumonRengetsuOutputFormHeaderDataTable = CType(MyBase.Clone,C_ZaiBumonRengetsuOutputFormHeaderDataTable)
            ' The base copy has its own columns. InitVars points the cached fields at them, not at
            ' this table's columns.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets the base create new instances of this class, so copies stay typed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The table built here runs InitClass in its constructor, so it has the full column
            ' set before the base copies anything into it.
            Return New C_ZaiBumonRengetsuOutputFormHeaderDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds every cached column field by name. A column missing from the table leaves its
        ''' field Nothing, so these names must match those used in InitClass and in any schema read
        ''' from XML.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Columns(name) returns Nothing for an unknown name instead of throwing. That is how a
            ' missing column ends up as a Nothing field rather than an error here.
            Me.columnTsukisu = MyBase.Columns("Tsukisu")
            Me.columnBumonCode = MyBase.Columns("BumonCode")
            Me.columnTitleKbn = MyBase.Columns("TitleKbn")
            Me.columnBumonName = MyBase.Columns("BumonName")
            Me.columnYosanKbn = MyBase.Columns("YosanKbn")
            ' The From group is rebound in the same order InitClass adds it. The order has no
            ' effect on the result, since each lookup is by name.
            Me.columnFromJigyoNendoEra = MyBase.Columns("FromJigyoNendoEra")
            Me.columnFromJigyoNendoNen = MyBase.Columns("FromJigyoNendoNen")
            Me.columnFromJigyoNendoTsuki = MyBase.Columns("FromJigyoNendoTsuki")
            Me.columnFromJigyoNendoHi = MyBase.Columns("FromJigyoNendoHi")
            Me.columnTeishutsuEra = MyBase.Columns("TeishutsuEra")
            Me.columnTeishutsuNen = MyBase.Columns("TeishutsuNen")
            Me.columnTeishutsuTsuki = MyBase.Columns("TeishutsuTsuki")
            Me.columnToJigyoNendoEra = MyBase.Columns("ToJigyoNendoEra")
            Me.columnToJigyoNendoNen = MyBase.Columns("ToJigyoNendoNen")
            Me.columnToJigyoNendoTsuki = MyBase.Columns("ToJigyoNendoTsuki")
            Me.columnToJigyoNendoHi = MyBase.Columns("ToJigyoNendoHi")
            ' Era1 through Tsuki12 follow, three lookups per slot, thirty-six in all.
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
            Me.columnKessanKbn = MyBase.Columns("KessanKbn")
            Me.columnJimushoName = MyBase.Columns("JimushoName")
        End Sub
        
        ''' <summary>
        ''' Defines the 54 columns in their fixed order, then marks the first three as required.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Era columns are String, and Nen, Tsuki and Hi columns are Integer. Tsukisu and
            ' TitleKbn are Integer, and the name, code and Kbn columns other than TitleKbn are
            ' String.
            Me.columnTsukisu = New Global.System.Data.DataColumn("Tsukisu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            ' MappingType.Element means each column is written as a child element, not an
            ' attribute, when the table is serialized to XML. Every column here uses Element.
            MyBase.Columns.Add(Me.columnTsukisu)
            Me.columnBumonCode = New Global.System.Data.DataColumn("BumonCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonCode)
            Me.columnTitleKbn = New Global.System.Data.DataColumn("TitleKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitleKbn)
            Me.columnBumonName = New Global.System.Data.DataColumn("BumonName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonName)
            Me.columnYosanKbn = New Global.System.Data.DataColumn("YosanKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYosanKbn)
            ' From group: a String Era followed by Integer Nen, Tsuki and Hi, at indexes 5 to 8.
            Me.columnFromJigyoNendoEra = New Global.System.Data.DataColumn("FromJigyoNendoEra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromJigyoNendoEra)
            Me.columnFromJigyoNendoNen = New Global.System.Data.DataColumn("FromJigyoNendoNen", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromJigyoNendoNen)
            Me.columnFromJigyoNendoTsuki = New Global.System.Data.DataColumn("FromJigyoNendoTsuki", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromJigyoNendoTsuki)
            Me.columnFromJigyoNendoHi = New Global.System.Data.DataColumn("FromJigyoNendoHi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromJigyoNendoHi)
            ' Teishutsu occupies indexes 9 to 11 and has no Hi. The positional add method
            ' therefore goes straight from TeishutsuTsuki to ToJigyoNendoEra.
            Me.columnTeishutsuEra = New Global.System.Data.DataColumn("TeishutsuEra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTeishutsuEra)
            Me.columnTeishutsuNen = New Global.System.Data.DataColumn("TeishutsuNen", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTeishutsuNen)
            Me.columnTeishutsuTsuki = New Global.System.Data.DataColumn("TeishutsuTsuki", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTeishutsuTsuki)
            Me.columnToJigyoNendoEra = New Global.System.Data.DataColumn("ToJigyoNendoEra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToJigyoNendoEra)
            Me.columnToJigyoNendoNen = New Global.System.Data.DataColumn("ToJigyoNendoNen", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToJigyoNendoNen)
            Me.columnToJigyoNendoTsuki = New Global.System.Data.DataColumn("ToJigyoNendoTsuki", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToJigyoNendoTsuki)
            Me.columnToJigyoNendoHi = New Global.System.Data.DataColumn("ToJigyoNendoHi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToJigyoNendoHi)
            ' Slot 1 starts at index 16. Slot N's Era sits at 16 + 3 × (N − 1), followed by its
            ' Nen and Tsuki. For example, Era12 is at 49 and Tsuki12 at 51. The positional add
            ' method's array must follow these indexes.
            Me.columnEra1 = New Global.System.Data.DataColumn("Era1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEra1)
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
            ' Slot 12 is the last repeating group. KessanKbn and JimushoName follow at indexes 52
            ' and 53, the final two.
            Me.columnEra12 = New Global.System.Data.DataColumn("Era12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEra12)
            Me.columnNen12 = New Global.System.Data.DataColumn("Nen12", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNen12)
            Me.columnTsuki12 = New Global.System.Data.DataColumn("Tsuki12", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsuki12)
            Me.columnKessanKbn = New Global.System.Data.DataColumn("KessanKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKessanKbn)
            Me.columnJimushoName = New Global.System.Data.DataColumn("JimushoName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoName)
            ' Only these three columns refuse DBNull. The other 51 accept it, which is why only
            ' they have IsNull/SetNull pairs on the row.
            Me.columnTsukisu.AllowDBNull = false
            ' BumonCode is the only String column that refuses DBNull. BumonName and all other
            ' String columns accept it.
            Me.columnBumonCode.AllowDBNull = false
            Me.columnTitleKbn.AllowDBNull = false
            ' Case-sensitive string comparisons for sorting, filtering and finding rows.
            Me.CaseSensitive = true
        End Sub
        
        ''' <summary>
        ''' Creates a detached typed row with this table's columns. It is not in Rows until it is
        ''' added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewC_ZaiBumonRengetsuOutputFormHeaderRow() As C_ZaiBumonRengetsuOutputFormHeaderRow
            ' The row is built with this table's current columns. It belongs to this table and can
            ' be added only to this table's Rows.
            Return CType(Me.NewRow,C_ZaiBumonRengetsuOutputFormHeaderRow)
        End Function
        
        ''' <summary>
        ''' Every row the table creates goes through here. That is what makes the casts to the typed
        ''' row class elsewhere succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The builder comes from the base table and is passed straight to the typed row's
            ' constructor, which caches this table for its accessors.
            Return New C_ZaiBumonRengetsuOutputFormHeaderRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base which row class this table holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base table and TypedTableBase which row type this table holds, matching
            ' the class NewRowFromBuilder creates.
            Return GetType(C_ZaiBumonRengetsuOutputFormHeaderRow)
        End Function
        
        ''' <summary>
        ''' The base runs first, so the standard DataTable RowChanged event fires before the typed
        ''' one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The typed event args are built only when a handler is attached, so nothing is
            ' allocated when no one listens.
            If (Not (Me.C_ZaiBumonRengetsuOutputFormHeaderRowChangedEvent) Is Nothing) Then
                ' e.Row is cast to the typed class. This holds for every row of this table because
                ' NewRowFromBuilder creates them all.
                RaiseEvent C_ZaiBumonRengetsuOutputFormHeaderRowChanged(Me, New C_ZaiBumonRengetsuOutputFormHeaderRowChangeEvent(CType(e.Row,C_ZaiBumonRengetsuOutputFormHeaderRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern before a change: base event first, typed event only when handled.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.C_ZaiBumonRengetsuOutputFormHeaderRowChangingEvent) Is Nothing) Then
                ' Raised before the change is applied. An exception thrown by a handler here
                ' propagates out of the operation that caused the change.
                RaiseEvent C_ZaiBumonRengetsuOutputFormHeaderRowChanging(Me, New C_ZaiBumonRengetsuOutputFormHeaderRowChangeEvent(CType(e.Row,C_ZaiBumonRengetsuOutputFormHeaderRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern after a delete.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ZaiBumonRengetsuOutputFormHeaderRowDeletedEvent) Is Nothing) Then
                ' Same cast and same order as the other three handlers: the base event first, then
                ' the typed one only when someone listens.
                RaiseEvent C_ZaiBumonRengetsuOutputFormHeaderRowDeleted(Me, New C_ZaiBumonRengetsuOutputFormHeaderRowChangeEvent(CType(e.Row,C_ZaiBumonRengetsuOutputFormHeaderRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern before a delete. A handler here still sees the row's values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ZaiBumonRengetsuOutputFormHeaderRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiBumonRengetsuOutputFormHeaderRowDeleting(Me, New C_ZaiBumonRengetsuOutputFormHeaderRowChangeEvent(CType(e.Row,C_ZaiBumonRengetsuOutputFormHeaderRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row from Rows outright. It is not marked Deleted, so no pending delete
        ''' remains for AcceptChanges or RejectChanges to act on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveC_ZaiBumonRengetsuOutputFormHeaderRow(ByVal row As C_ZaiBumonRengetsuOutputFormHeaderRow)
            ' DataRowCollection.Remove acts as Delete followed by AcceptChanges. RowDeleting and
            ' RowDeleted therefore still fire, and the typed delete events follow them.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for the table alone. It allows any number of lax elements followed by
        ''' one required diffgram element, and marks the type with the set's namespace and this
        ''' table's class name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' Only the namespace and the schema text are taken from this throwaway set; its empty
            ' table is never used.
            Dim ds As CZaiBumonRengetsuOutputFormHeaderData = New CZaiBumonRengetsuOutputFormHeaderData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard admits only elements in the XML Schema language's own namespace,
            ' the place for a schema written inline ahead of the data.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' Zero to unbounded leading elements, validated only where a schema for them is known.
            any1.MinOccurs = New Decimal(0)
            ' XmlSchemaAny expresses an unbounded maximum as Decimal.MaxValue.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard admits elements in the diffgram namespace, the format in which
            ' the table's rows travel.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' At least one element in the diffgram namespace is required after the wildcard
            ' elements.
            any2.MinOccurs = New Decimal(1)
            ' Lax processing validates the content only where the validator can find a declaration
            ' for it; anything else is accepted as is.
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Neither attribute is marked required, so a document may omit them. Where one is
            ' present, its value must equal the fixed value set below.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixed to the set's namespace, which a new set leaves at whatever InitClass does not
            ' change.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' Must match this class name. It is written as a literal, so renaming the class
            ' requires changing this string too.
            attribute2.FixedValue = "C_ZaiBumonRengetsuOutputFormHeaderDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The whole set's schema is registered, not just the table's, so the types referenced
            ' by the attributes can be resolved.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The same duplicate check as in the set's provider: a byte-identical schema already
            ' in xs is not added again.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' s1 is written once and reused for every candidate. Only s2 is cleared
                    ' between candidates.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Cleared for each candidate, so leftover bytes from an earlier schema
                        ' cannot affect the length test.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A difference in length rules a candidate out without reading any bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reaching the end of s1 means every byte matched the existing schema.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                ' Returning here skips the xs.Add below. The Finally block still
                                ' closes both streams.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Closed on every path, including the early Return.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs had no schema under this target namespace, or none of those matched
            ' byte for byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class C_ZaiBumonRengetsuOutputFormHeaderRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed row. It caches its table so each accessor can reach the column names. Every column
        ''' has two properties: an N-prefixed one that reads and writes the raw Object, and a typed
        ''' one whose getter goes through NullReplace.
        ''' </summary>
        Private tableC_ZaiBumonRengetsuOutputFormHeader As C_ZaiBumonRengetsuOutputFormHeaderDataTable
        
        ''' <summary>
        ''' Called from NewRowFromBuilder. Friend access keeps code outside the assembly from
        ''' building a row directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base row takes its record and its table from the builder. Me.Table is valid only
            ' after this call, which is why the table is cached next.
            MyBase.New(rb)
            ' Cached once. The row's table never changes, so the accessors do not look it up
            ' again.
            Me.tableC_ZaiBumonRengetsuOutputFormHeader = CType(Me.Table,C_ZaiBumonRengetsuOutputFormHeaderDataTable)
        End Sub
        
        ''' <summary>
        ''' Raw access: the getter returns the stored value without conversion, including
        ''' DBNull.Value. For this required column, assigning DBNull.Value through the setter is
        ''' rejected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsukisu() As Object
            Get
                ' Each access looks the column up by name. If InitVars left TsukisuColumn as
                ' Nothing, reading ColumnName throws NullReferenceException before the cell is
                ' reached. After a row is deleted, reading its cells throws
                ' DeletedRowInaccessibleException.
                Return Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.TsukisuColumn.ColumnName)
            End Get
            Set
                ' Accepts any Object, and the column converts it to Integer where it can. For
                ' example, "7" is stored as 7, while "abc" is rejected with an ArgumentException.
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.TsukisuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike the nullable columns, this getter has no try-block. Whatever NullReplace.NInt
        ''' throws passes through unchanged. The setter takes an Integer, so it can never store
        ''' DBNull.
        ''' </summary>
        Public Property Tsukisu() As Integer
            Get
                ' The required columns use the same NullReplace call as the nullable ones. Only
                ' the surrounding try-block differs.
                Return NullReplace.NInt(Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.TsukisuColumn.ColumnName))
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.TsukisuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonCode() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.BumonCodeColumn.ColumnName)
            End Get
            Set
                ' Any Object is accepted. For this String column a number such as 42 is converted
                ' and stored as text.
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.BumonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' No try-block here either, as for the other two required columns. Any exception from
        ''' NullReplace.NStr passes through as it is.
        ''' </summary>
        Public Property BumonCode() As String
            Get
                Return NullReplace.NStr(Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.BumonCodeColumn.ColumnName))
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.BumonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTitleKbn() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.TitleKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.TitleKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Third required column. The getter is unwrapped like Tsukisu and BumonCode.
        ''' </summary>
        Public Property TitleKbn() As Integer
            Get
                Return NullReplace.NInt(Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.TitleKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.TitleKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to a nullable column. The getter returns DBNull.Value for an empty cell, and
        ''' the setter accepts DBNull.Value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonName() As Object
            Get
                ' Reading through this property lets a caller see an empty cell without going
                ' through NullReplace: compare the result with DBNull.Value, or call
                ' IsBumonNameNull.
                Return Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.BumonNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.BumonNameColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed access to a nullable column. Only an InvalidCastException from NullReplace.NStr is
        ''' caught. It is rethrown as StrongTypingException naming the table and column, with the
        ''' original as inner exception; other exception types pass through.
        ''' </summary>
        Public Property BumonName() As String
            Get
                Try 
                    ' Only InvalidCastException is caught. A NullReferenceException from a Nothing
                    ' column field, or an ArgumentException from an unknown column name, passes
                    ' through unwrapped.
                    Return NullReplace.NStr(Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.BumonNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message joins two literals with & and a line continuation. The table and
                    ' column names in it are fixed text, not read from the column object.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputFormHeader' にある列 'BumonName' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                ' A String setter can assign Nothing. To clear the cell explicitly,
                ' SetBumonNameNull stores DBNull.
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.BumonNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYosanKbn() As Object
            Get
                ' Same raw access as NBumonName. Every nullable column below repeats this
                ' N-prefixed pattern.
                Return Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.YosanKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.YosanKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YosanKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.YosanKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputFormHeader' にある列 'YosanKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                ' Stores the String as given. Because this setter takes a String, storing DBNull
                ' needs SetYosanKbnNull or NYosanKbn.
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.YosanKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromJigyoNendoEra() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.FromJigyoNendoEraColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.FromJigyoNendoEraColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromJigyoNendoEra() As String
            Get
                Try 
                    ' For the Era columns the cell holds a String, so NullReplace.NStr receives
                    ' either that String or DBNull.Value.
                    Return NullReplace.NStr(Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.FromJigyoNendoEraColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputFormHeader' にある列 'FromJigyoNendoEra' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.FromJigyoNendoEraColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromJigyoNendoNen() As Object
            Get
                ' The value comes back boxed as Object. The caller must check it against
                ' DBNull.Value before unboxing an Integer cell, for example with CInt.
                Return Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.FromJigyoNendoNenColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.FromJigyoNendoNenColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer columns follow the same pattern: an InvalidCastException from NullReplace.NInt
        ''' becomes a StrongTypingException. The setter cannot store DBNull;
        ''' SetFromJigyoNendoNenNull does that.
        ''' </summary>
        Public Property FromJigyoNendoNen() As Integer
            Get
                Try 
                    ' NullReplace.NInt receives a boxed Integer or DBNull.Value. Use
                    ' IsFromJigyoNendoNenNull when it matters whether the cell is empty, because
                    ' this getter always produces an Integer.
                    Return NullReplace.NInt(Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.FromJigyoNendoNenColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputFormHeader' にある列 'FromJigyoNendoNen' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                ' The Integer setter always stores a number. Once assigned, the cell becomes
                ' DBNull again only through SetFromJigyoNendoNenNull or NFromJigyoNendoNen.
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.FromJigyoNendoNenColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromJigyoNendoTsuki() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.FromJigyoNendoTsukiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.FromJigyoNendoTsukiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromJigyoNendoTsuki() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.FromJigyoNendoTsukiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputFormHeader' にある列 'FromJigyoNendoTsuki' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.FromJigyoNendoTsukiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromJigyoNendoHi() As Object
            Get
                ' Hi columns exist only in the From and To groups. Teishutsu and the twelve slots
                ' have none.
                Return Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.FromJigyoNendoHiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.FromJigyoNendoHiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromJigyoNendoHi() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.FromJigyoNendoHiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputFormHeader' にある列 'FromJigyoNendoHi' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.FromJigyoNendoHiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTeishutsuEra() As Object
            Get
                ' Teishutsu group: Era, Nen and Tsuki accessors, with no Hi accessor to match.
                Return Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.TeishutsuEraColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.TeishutsuEraColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TeishutsuEra() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.TeishutsuEraColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputFormHeader' にある列 'TeishutsuEra' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.TeishutsuEraColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTeishutsuNen() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.TeishutsuNenColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.TeishutsuNenColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TeishutsuNen() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.TeishutsuNenColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputFormHeader' にある列 'TeishutsuNen' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.TeishutsuNenColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTeishutsuTsuki() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.TeishutsuTsukiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.TeishutsuTsukiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TeishutsuTsuki() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.TeishutsuTsukiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputFormHeader' にある列 'TeishutsuTsuki' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.TeishutsuTsukiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToJigyoNendoEra() As Object
            Get
                ' The To group mirrors From: Era, Nen, Tsuki and Hi, each with raw, typed and
                ' null-check accessors.
                Return Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.ToJigyoNendoEraColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.ToJigyoNendoEraColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToJigyoNendoEra() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.ToJigyoNendoEraColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputFormHeader' にある列 'ToJigyoNendoEra' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.ToJigyoNendoEraColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToJigyoNendoNen() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.ToJigyoNendoNenColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.ToJigyoNendoNenColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToJigyoNendoNen() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.ToJigyoNendoNenColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputFormHeader' にある列 'ToJigyoNendoNen' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.ToJigyoNendoNenColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToJigyoNendoTsuki() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.ToJigyoNendoTsukiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.ToJigyoNendoTsukiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToJigyoNendoTsuki() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.ToJigyoNendoTsukiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputFormHeader' にある列 'ToJigyoNendoTsuki' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.ToJigyoNendoTsukiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToJigyoNendoHi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.ToJigyoNendoHiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.ToJigyoNendoHiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToJigyoNendoHi() As Integer
            Get
                Try 
                    ' Last accessor of the To group. The twelve repeating slots come next.
                    Return NullReplace.NInt(Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.ToJigyoNendoHiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputFormHeader' にある列 'ToJigyoNendoHi' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.ToJigyoNendoHiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Era1 through Tsuki12 repeat the same accessors per slot. A change to one slot's pattern
        ''' must be repeated in all twelve, as well as in the positional add method and InitVars.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEra1() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Era1() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputFormHeader' にある列 'Era1' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNen1() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Nen1() As Integer
            Get
                Try 
                    ' Nothing ties a slot's three cells together. A row may hold Era1 and leave
                    ' Nen1 empty, and each typed getter handles its own cell independently.
                    Return NullReplace.NInt(Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputFormHeader' にある列 'Nen1' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki1() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki1() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputFormHeader' にある列 'Tsuki1' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEra2() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Era2() As String
            Get
                Try 
                    ' Slot 2 repeats slot 1 exactly. Only the column property, and so the column
                    ' name, changes.
                    Return NullReplace.NStr(Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputFormHeader' にある列 'Era2' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNen2() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Nen2() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputFormHeader' にある列 'Nen2' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki2() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki2() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputFormHeader' にある列 'Tsuki2' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEra3() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Era3() As String
            Get
                Try 
                    ' The wrapped StrongTypingException keeps the original InvalidCastException as
                    ' InnerException, so the cause stays visible to callers.
                    Return NullReplace.NStr(Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputFormHeader' にある列 'Era3' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNen3() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Nen3() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputFormHeader' にある列 'Nen3' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki3() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki3() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputFormHeader' にある列 'Tsuki3' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEra4() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Era4() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputFormHeader' にある列 'Era4' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNen4() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Nen4() As Integer
            Get
                Try 
                    ' Nen4 is the Integer cell at index 26 in InitClass order. Its accessors, like
                    ' all others, locate it by name rather than by position.
                    Return NullReplace.NInt(Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputFormHeader' にある列 'Nen4' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki4() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki4() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputFormHeader' にある列 'Tsuki4' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEra5() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Era5() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputFormHeader' にある列 'Era5' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNen5() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Nen5() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputFormHeader' にある列 'Nen5' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki5() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki5() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputFormHeader' にある列 'Tsuki5' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEra6() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Era6() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputFormHeader' にある列 'Era6' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNen6() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Nen6() As Integer
            Get
                Try 
                    ' Each slot's message text differs from the others only in the column name it
                    ' carries.
                    Return NullReplace.NInt(Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputFormHeader' にある列 'Nen6' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki6() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki6() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputFormHeader' にある列 'Tsuki6' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEra7() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era7Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Era7() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputFormHeader' にある列 'Era7' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era7Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNen7() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen7Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Nen7() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputFormHeader' にある列 'Nen7' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen7Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki7() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki7Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki7() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputFormHeader' にある列 'Tsuki7' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki7Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEra8() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era8Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Era8() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputFormHeader' にある列 'Era8' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era8Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNen8() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen8Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Nen8() As Integer
            Get
                Try 
                    ' A value written through NNen8 in a convertible form, such as "3", reads back
                    ' here as the Integer the column stored.
                    Return NullReplace.NInt(Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputFormHeader' にある列 'Nen8' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen8Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki8() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki8Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki8() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputFormHeader' にある列 'Tsuki8' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki8Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEra9() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era9Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Era9() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputFormHeader' にある列 'Era9' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era9Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNen9() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen9Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Nen9() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputFormHeader' にある列 'Nen9' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen9Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki9() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki9Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki9() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputFormHeader' にある列 'Tsuki9' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki9Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEra10() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era10Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Era10() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputFormHeader' にある列 'Era10' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNen10() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen10Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Nen10() As Integer
            Get
                Try 
                    ' The slot number is part of the name, so "Nen10" and "Nen1" are distinct
                    ' columns and a name lookup never confuses them.
                    Return NullReplace.NInt(Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputFormHeader' にある列 'Nen10' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki10() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki10Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki10() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputFormHeader' にある列 'Tsuki10' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEra11() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era11Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Era11() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputFormHeader' にある列 'Era11' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNen11() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen11Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Nen11() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputFormHeader' にある列 'Nen11' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki11() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki11Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki11() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputFormHeader' にある列 'Tsuki11' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEra12() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era12Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Era12() As String
            Get
                Try 
                    ' Era12 is the last slot's String cell, at index 49 in InitClass order.
                    Return NullReplace.NStr(Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputFormHeader' にある列 'Era12' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNen12() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen12Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Nen12() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputFormHeader' にある列 'Nen12' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki12() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki12Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki12() As Integer
            Get
                Try 
                    ' Last slot getter. KessanKbn and JimushoName below follow the same String
                    ' pattern as BumonName.
                    Return NullReplace.NInt(Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputFormHeader' にある列 'Tsuki12' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKessanKbn() As Object
            Get
                ' After the slots come two plain nullable String columns, KessanKbn and
                ' JimushoName, with the same raw, typed and null-check accessors.
                Return Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.KessanKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.KessanKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KessanKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.KessanKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputFormHeader' にある列 'KessanKbn' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.KessanKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoName() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.JimushoNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.JimushoNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoName() As String
            Get
                Try 
                    ' Last typed getter of the row, with the same InvalidCastException wrapping as
                    ' every other nullable column.
                    Return NullReplace.NStr(Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.JimushoNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputFormHeader' にある列 'JimushoName' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.JimushoNameColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNull/SetNull pairs exist only for the 51 nullable columns. Tsukisu, BumonCode and
        ''' TitleKbn have none, because they refuse DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBumonNameNull() As Boolean
            ' Checks by column name, so the name must still match the column bound in InitVars.
            Return Me.IsNull(Me.tableC_ZaiBumonRengetsuOutputFormHeader.BumonNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBumonNameNull()
            ' Stores DBNull. After this the typed getter goes through NullReplace.NStr, while the
            ' N-prefixed getter returns DBNull.Value.
            Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.BumonNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYosanKbnNull() As Boolean
            ' IsNull tests for DBNull only. A row whose YosanKbn was set to the empty string
            ' reports False here.
            Return Me.IsNull(Me.tableC_ZaiBumonRengetsuOutputFormHeader.YosanKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYosanKbnNull()
            ' Goes through the same row indexer as the setters, so it raises RowChanging and
            ' RowChanged like any other edit.
            Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.YosanKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromJigyoNendoEraNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonRengetsuOutputFormHeader.FromJigyoNendoEraColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromJigyoNendoEraNull()
            Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.FromJigyoNendoEraColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromJigyoNendoNenNull() As Boolean
            ' For Integer columns this is the dependable empty check, since the typed getter
            ' returns an Integer whatever NullReplace does with DBNull.
            Return Me.IsNull(Me.tableC_ZaiBumonRengetsuOutputFormHeader.FromJigyoNendoNenColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromJigyoNendoNenNull()
            ' After this call IsFromJigyoNendoNenNull returns True and NFromJigyoNendoNen returns
            ' DBNull.Value.
            Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.FromJigyoNendoNenColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromJigyoNendoTsukiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonRengetsuOutputFormHeader.FromJigyoNendoTsukiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromJigyoNendoTsukiNull()
            Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.FromJigyoNendoTsukiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromJigyoNendoHiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonRengetsuOutputFormHeader.FromJigyoNendoHiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromJigyoNendoHiNull()
            Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.FromJigyoNendoHiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTeishutsuEraNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonRengetsuOutputFormHeader.TeishutsuEraColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTeishutsuEraNull()
            Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.TeishutsuEraColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTeishutsuNenNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonRengetsuOutputFormHeader.TeishutsuNenColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTeishutsuNenNull()
            Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.TeishutsuNenColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTeishutsuTsukiNull() As Boolean
            ' Teishutsu has no Hi, so its null-check pairs end with Tsuki.
            Return Me.IsNull(Me.tableC_ZaiBumonRengetsuOutputFormHeader.TeishutsuTsukiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTeishutsuTsukiNull()
            Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.TeishutsuTsukiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToJigyoNendoEraNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonRengetsuOutputFormHeader.ToJigyoNendoEraColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToJigyoNendoEraNull()
            Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.ToJigyoNendoEraColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToJigyoNendoNenNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonRengetsuOutputFormHeader.ToJigyoNendoNenColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToJigyoNendoNenNull()
            Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.ToJigyoNendoNenColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToJigyoNendoTsukiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonRengetsuOutputFormHeader.ToJigyoNendoTsukiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToJigyoNendoTsukiNull()
            Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.ToJigyoNendoTsukiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToJigyoNendoHiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonRengetsuOutputFormHeader.ToJigyoNendoHiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToJigyoNendoHiNull()
            Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.ToJigyoNendoHiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEra1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEra1Null()
            ' Clearing one slot cell leaves the slot's other two unchanged. Call SetEra1Null,
            ' SetNen1Null and SetTsuki1Null to empty the whole slot.
            Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNen1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNen1Null()
            Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsuki1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsuki1Null()
            Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEra2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEra2Null()
            Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNen2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNen2Null()
            Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsuki2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsuki2Null()
            Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEra3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era3Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEra3Null()
            Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNen3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen3Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNen3Null()
            Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsuki3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki3Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsuki3Null()
            Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEra4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era4Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEra4Null()
            Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNen4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen4Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNen4Null()
            Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsuki4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki4Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsuki4Null()
            ' Each slot has three IsNull/SetNull pairs, one per cell, for 36 pairs across the
            ' twelve slots.
            Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEra5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era5Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEra5Null()
            Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNen5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen5Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNen5Null()
            Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsuki5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki5Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsuki5Null()
            Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEra6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era6Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEra6Null()
            Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era6Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNen6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen6Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNen6Null()
            Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen6Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsuki6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki6Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsuki6Null()
            Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki6Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEra7Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era7Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEra7Null()
            Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era7Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNen7Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen7Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNen7Null()
            Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen7Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsuki7Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki7Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsuki7Null()
            Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki7Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEra8Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era8Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEra8Null()
            Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era8Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNen8Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen8Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNen8Null()
            Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen8Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsuki8Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki8Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsuki8Null()
            Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki8Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEra9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era9Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEra9Null()
            Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era9Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNen9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen9Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNen9Null()
            Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen9Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsuki9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki9Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsuki9Null()
            Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki9Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEra10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era10Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEra10Null()
            Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era10Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNen10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen10Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNen10Null()
            Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen10Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsuki10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki10Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsuki10Null()
            Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki10Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEra11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era11Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEra11Null()
            Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era11Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNen11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen11Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNen11Null()
            Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen11Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsuki11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki11Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsuki11Null()
            Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki11Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEra12Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era12Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEra12Null()
            Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Era12Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNen12Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen12Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNen12Null()
            Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Nen12Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsuki12Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki12Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsuki12Null()
            Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.Tsuki12Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKessanKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonRengetsuOutputFormHeader.KessanKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKessanKbnNull()
            ' KessanKbn is cleared the same way as every other nullable String: DBNull is stored
            ' through the indexer.
            Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.KessanKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJimushoNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonRengetsuOutputFormHeader.JimushoNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJimushoNameNull()
            ' Last SetNull method. Together with the others it covers exactly the 51 columns that
            ' accept DBNull.
            Me(Me.tableC_ZaiBumonRengetsuOutputFormHeader.JimushoNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class C_ZaiBumonRengetsuOutputFormHeaderRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Event args for the typed row events. They hold the typed row and the action; both are
        ''' set once in the constructor.
        ''' </summary>
        Private eventRow As C_ZaiBumonRengetsuOutputFormHeaderRow
        
        ''' <summary>
        ''' Holds the DataRowAction the table received, such as Add, Change or Delete, unchanged.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As C_ZaiBumonRengetsuOutputFormHeaderRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' The row is the same instance the table raised the event for, not a copy.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As C_ZaiBumonRengetsuOutputFormHeaderRow
            Get
                ' Returns the live row. Changes a handler makes through it apply directly to the
                ' table's data.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' The same DataRowAction value the base event carried in e.Action.
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
