' Keeps one in-memory table of 27 columns in a DataSet subclass, with nested typed table, row and
' event-argument classes. The dataset creates the table, the table creates its columns and builds
' every row as the typed row class, and each row reads and writes values through column objects
' the table caches. Two caches must match the live collections: the dataset's table field and the
' table's 27 column fields. InitVars rebinds both by name after cloning, merging or deserializing,
' and must run only after the columns exist. Binary, XML and designer serialization go through
' overrides that rebuild the typed structure before rows load.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CZaiBumonGyosekiHyokaOutputHeaderData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class CZaiBumonGyosekiHyokaOutputHeaderData
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Public name string that InitClass assigns as DataSetName. The IncludeSchema deserialization
    ''' paths and ReadXmlSerializable replace DataSetName with the payload's value, so after those
    ''' paths DataSetName need not equal this constant.
    ''' </summary>
    Public Const TypeDataSetId As String = "CZaiBumonGyosekiHyokaOutputHeaderData"
    
    ''' <summary>
    ''' Points at the one typed table held in MyBase.Tables; the collection owns the table and this
    ''' field only refers to it. InitClass and InitVars write it, and the
    ''' C_ZaiBumonGyosekiHyokaOutputHeader property reads it.
    ''' </summary>
    Private tableC_ZaiBumonGyosekiHyokaOutputHeader As C_ZaiBumonGyosekiHyokaOutputHeaderDataTable
    
    ''' <summary>
    ''' IncludeSchema means serialized data carries its schema. Clone copies this value by hand
    ''' because it lives in this private field.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds an empty dataset whose one table already has all 27 columns. Rows can be created at
    ''' once through the table's NewC_ZaiBumonGyosekiHyokaOutputHeaderRow or
    ''' AddC_ZaiBumonGyosekiHyokaOutputHeaderRow, with no further setup call.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        ' MyBase.New yields an empty DataSet; the typed table does not exist until InitClass runs
        ' below.
        MyBase.New
        ' InitClass runs inside BeginInit/EndInit, so the table and its columns are set up as one
        ' initialization block.
        Me.BeginInit
        Me.InitClass
        ' One handler watches both collections; it rebinds the table field whenever something is
        ' removed.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        ' Attached only after InitClass has added the table, so that addition raises no
        ' SchemaChanged call.
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        ' EndInit closes the block opened before InitClass; the handlers are already in place when
        ' it runs.
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Invoked by formatter-based deserialization with the SerializationInfo the base DataSet
    ''' filled when it was serialized. Two payload forms are handled. In the binary remoting form
    ''' the base restores tables and rows itself. In the XML form a schema string is read from info
    ''' first, then the data.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' With False the base does not build the schema from the XML form. For a binary payload
        ' the tables already exist after this call, and the branch below relies on that.
        MyBase.New(info, context, false)
        ' IsBinarySerialized reports whether info holds the binary remoting form rather than the
        ' XML form; exactly one of the two paths below runs.
        If (Me.IsBinarySerialized(info, context) = true) Then
            ' The binary payload has already restored each typed table through its own
            ' serialization constructor, which runs InitVars. False therefore rebinds only the
            ' dataset's table field.
            Me.InitVars(false)
            ' Handlers are attached on this path too, because it returns before the attachment at
            ' the end of the constructor.
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            ' Returning here skips GetSerializationData; the binary path has no separate data
            ' step.
            Return
        End If
        ' XmlSchema holds the schema text written at serialization time. The structure is rebuilt
        ' from it before any rows are loaded.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' DetermineSchemaSerializationMode reads the mode the sender stored in info. IncludeSchema
        ' takes the wrap-and-merge path below; any other mode reads the stored schema text
        ' directly into this instance.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Staging DataSet used only for its table definitions and settings; nothing keeps it
            ' after the merge below.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ' The schema is read into a plain DataSet first so the table it describes can be
            ' wrapped in the typed table class rather than kept as an untyped DataTable.
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' If the payload has no table of this name, no typed table is added and the field
            ' stays Nothing after InitVars.
            If (Not (ds.Tables("C_ZaiBumonGyosekiHyokaOutputHeader")) Is Nothing) Then
                ' The Friend constructor copies only table-level settings. Columns arrive with the
                ' Merge below, so the typed table must be added first for the merge to fill it
                ' rather than add an untyped one.
                MyBase.Tables.Add(New C_ZaiBumonGyosekiHyokaOutputHeaderDataTable(ds.Tables("C_ZaiBumonGyosekiHyokaOutputHeader")))
            End If
            ' InitClass does not run on this path, so these dataset-level settings come only from
            ' the payload.
            Me.DataSetName = ds.DataSetName
            ' Prefix, Namespace and Locale follow the payload, so XML written later from this
            ' instance uses the sender's namespace, not the one a fresh instance would have.
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            ' EnforceConstraints is copied before any rows exist here, so the rows that
            ' GetSerializationData loads later are checked under the sender's setting, not the one
            ' InitClass would set.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add creates on the typed table every column the payload schema
            ' has. The column set after deserialization therefore follows the payload, not
            ' InitClass.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' This must follow the merge, because the columns exist only now; called earlier,
            ' every column field would be Nothing.
            Me.InitVars
        Else
            ' Reads the stored schema text into this instance itself rather than through a staging
            ' DataSet. InitVars is not called on this path.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Rows are loaded only after the structure is in place.
        Me.GetSerializationData(info, context)
        ' Handlers are attached last so that table changes made while rebuilding do not call
        ' InitVars part-way through.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Typed entry point to the one table. The property is read-only; replacing the table means
    ''' changing MyBase.Tables, after which SchemaChanged or an InitVars call updates the field.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property C_ZaiBumonGyosekiHyokaOutputHeader() As C_ZaiBumonGyosekiHyokaOutputHeaderDataTable
        Get
            ' Returns the cached field. That is Nothing if the table was removed, or if a
            ' deserialized payload had no table of this name.
            Return Me.tableC_ZaiBumonGyosekiHyokaOutputHeader
        End Get
    End Property
    
    ''' <summary>
    ''' Overridden so the value lives in _schemaSerializationMode. The base DataSet reads it through
    ''' this property when serializing, to decide whether the schema travels with the data.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            ' Any enum value is stored as given; nothing here checks it.
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    ''' <summary>
    ''' Shadows, not Overrides: code that holds the object as DataSet still calls DataSet.Tables.
    ''' Both routes return the same collection, so they see the same tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            ' Hidden from designer serialization; the contents are rebuilt by InitClass rather
            ' than persisted.
            Return MyBase.Tables
        End Get
    End Property
    
    ''' <summary>
    ''' No relation is created anywhere in this class. The collection stays empty unless a caller
    ''' adds one, or a payload merged with MissingSchemaAction.Add brings one in.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    ''' <summary>
    ''' No InitVars call is needed here, because InitClass assigns the table field and the table's
    ''' own constructor assigns every column field directly.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        ' Base-class hook that builds the typed table as the public constructor does, but without
        ' attaching the schema-change handlers.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Returns the copy typed as DataSet; cast it back to this class to reach the typed table
    ''' property.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base clone copies structure only, without rows.
        Dim cln As CZaiBumonGyosekiHyokaOutputHeaderData = CType(MyBase.Clone,CZaiBumonGyosekiHyokaOutputHeaderData)
        ' Makes the clone's table and column fields refer to the clone's own objects, not this
        ' instance's.
        cln.InitVars
        ' Kept in a private field here, so the base clone does not carry it across.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Stops designer serialization from writing the Tables collection out.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Same for Relations; the dataset defines none.
        Return false
    End Function
    
    ''' <summary>
    ''' Called when XmlSerializer reads this dataset through IXmlSerializable. It fills an instance
    ''' that the public constructor has already built from reader. Both paths end with InitVars, so
    ''' the fields match whatever structure results.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' The mode comes from the XML document itself, not from this instance's
        ' SchemaSerializationMode property.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset drops the existing tables, including the one InitClass created. Without it,
            ' adding the payload's table under the same name would throw DuplicateNameException.
            Me.Reset
            ' Staging DataSet that receives the whole document, schema and rows, before anything
            ' reaches this instance.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ' Reads both schema and rows; the Merge below carries the rows into the typed table.
            ds.ReadXml(reader)
            ' Same wrap-then-merge order as the serialization constructor: the typed table is
            ' added first and gets its columns from the merge.
            If (Not (ds.Tables("C_ZaiBumonGyosekiHyokaOutputHeader")) Is Nothing) Then
                ' New typed table, still without columns or rows, added under the payload's table
                ' name so that InitVars finds it.
                MyBase.Tables.Add(New C_ZaiBumonGyosekiHyokaOutputHeaderDataTable(ds.Tables("C_ZaiBumonGyosekiHyokaOutputHeader")))
            End If
            ' The staging DataSet's settings replace the ones InitClass set on this instance. For
            ' example, a payload written with CaseSensitive False leaves this dataset with False,
            ' not the True that InitClass sets.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With preserveChanges False, incoming values take precedence. MissingSchemaAction.Add
            ' creates any table or column this instance lacks, and the rows read above arrive in
            ' the typed table here.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' This must follow the merge so the column fields bind to the merged columns.
            Me.InitVars
        Else
            ' Without an inline schema, the XML is read into the existing structure, so the typed
            ' table built by InitClass is kept.
            Me.ReadXml(reader)
            ' Runs after ReadXml as well, so the table and column fields are rebound to whatever
            ' structure ReadXml left.
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Turns the live structure into an XmlSchema object: it writes XSD text into memory and parses
    ''' it back. GetTypedDataSetSchema and GetTypedTableSchema both call it on a fresh instance.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        ' XmlTextWriter with a Nothing encoding writes UTF-8.
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinds the stream; without this, XmlSchema.Read would start at the end and find no
        ' document.
        stream.Position = 0
        ' With a Nothing validation handler, XmlSchema.Read throws on a schema error rather than
        ' reporting it through a callback.
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Full rebind of the dataset's table field and every column field of that table. Clone,
    ''' SchemaChanged, the XML-reading paths and the serialization constructor's XML path call this
    ''' form.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        ' True also rebinds every column field of the table.
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' initTable sets how deep the rebind goes. For example, once a merge has added the 27 columns
    ''' to the typed table, InitVars(True) points the dataset's field at that table and then sets
    ''' its 27 column fields. InitVars(False) would leave the column fields as they were.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' Found by name. This is Nothing if no such table exists, and CType throws
        ' InvalidCastException if a table of that name exists but is not the typed class.
        Me.tableC_ZaiBumonGyosekiHyokaOutputHeader = CType(MyBase.Tables("C_ZaiBumonGyosekiHyokaOutputHeader"),C_ZaiBumonGyosekiHyokaOutputHeaderDataTable)
        If (initTable = true) Then
            ' Guards the case where no table of this name exists; the field is then Nothing and
            ' nothing further is rebound.
            If (Not (Me.tableC_ZaiBumonGyosekiHyokaOutputHeader) Is Nothing) Then
                ' Re-finds the table's 27 column fields by name through the table's own InitVars.
                Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Builds the structure of a fresh instance: dataset settings first, then the single table.
    ''' Runs only from the public constructor and from InitializeDerivedDataSet, and each of them
    ''' wraps it in BeginInit and EndInit.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        ' The XmlRoot attribute on the class carries the same literal; change both together.
        Me.DataSetName = CZaiBumonGyosekiHyokaOutputHeaderData.TypeDataSetId
        Me.Prefix = ""
        ' Constraint checking is on from the start. The IncludeSchema deserialization paths and
        ' ReadXmlSerializable replace this with the payload's value.
        Me.EnforceConstraints = true
        ' Sets the value the field already starts with, so an instance built through
        ' InitializeDerivedDataSet also ends with IncludeSchema.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The table must be created before any typed access, since every accessor goes through
        ' this field.
        Me.tableC_ZaiBumonGyosekiHyokaOutputHeader = New C_ZaiBumonGyosekiHyokaOutputHeaderDataTable
        ' From here the Tables collection owns the table, and InitVars later finds it there by
        ' name.
        MyBase.Tables.Add(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader)
        ' String comparisons in filters, sorts and Select distinguish case.
        Me.CaseSensitive = true
    End Sub
    
    ''' <summary>
    ''' Private, but designer serialization still finds it through the
    ''' ShouldSerialize-plus-property-name pattern for the C_ZaiBumonGyosekiHyokaOutputHeader
    ''' property.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeC_ZaiBumonGyosekiHyokaOutputHeader() As Boolean
        ' Keeps designer serialization from writing the typed table out.
        Return false
    End Function
    
    ''' <summary>
    ''' Handles both Tables.CollectionChanged and Relations.CollectionChanged. A removal from either
    ''' collection triggers a full rebind, even when the removed item is a relation unrelated to the
    ''' table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals are handled: the cached field would otherwise keep pointing at a table
        ' that has left the collection. Additions are ignored, so a table added later under this
        ' name is picked up only when InitVars next runs.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            ' Full InitVars. After the table is removed the field becomes Nothing; after a
            ' relation is removed the same objects are found again.
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' The XmlSchemaProvider attribute on this class names this method, so XmlSerializer calls it
    ''' to learn the dataset's XML type. It registers the dataset's full schema in xs and returns a
    ''' small wrapper type.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A fresh instance is built only to produce the schema text.
        Dim ds As CZaiBumonGyosekiHyokaOutputHeaderData = New CZaiBumonGyosekiHyokaOutputHeaderData
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        ' The returned type is only a wildcard in the dataset's namespace; the actual structure is
        ' in the schema added to xs.
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        ' The wildcard accepts elements in the dataset's namespace, the same namespace the XSD
        ' from GetSchemaSerializable targets.
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        ' Built from the fresh instance, so the schema reflects the structure InitClass creates,
        ' not that of any particular loaded instance.
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' Registers the schema in xs only when no schema with identical serialized bytes already
        ' exists under the same target namespace. This keeps xs from holding duplicate definitions
        ' when the type is referenced more than once.
        If xs.Contains(dsSchema.TargetNamespace) Then
            ' s1 receives this dataset's schema bytes and s2 each candidate's bytes. Both are
            ' MemoryStreams, so closing them only releases their buffers.
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' s1 is written once and reused for every candidate.
                dsSchema.Write(s1)
                ' Only schemas already registered under the same target namespace are compared;
                ' schemas in other namespaces never stop the Add below.
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                ' Each pass handles one candidate. When no candidate matches, the loop ends
                ' normally and control falls through to xs.Add.
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' Truncated for each candidate so bytes left over from a longer earlier schema
                    ' cannot remain.
                    s2.SetLength(0)
                    ' Write serializes the candidate as XML text. Two schemas therefore match only
                    ' when their written forms are identical byte for byte, formatting included.
                    schema.Write(s2)
                    ' Lengths are compared first; only equal-length candidates are compared byte
                    ' by byte.
                    If (s1.Length = s2.Length) Then
                        ' Both streams are rewound so ReadByte starts at the first byte. Example:
                        ' s1 is 1200 bytes and a candidate of 1200 bytes first differs at index
                        ' 37. The loop reads index 37 and stops with s1.Position at 38; since 38
                        ' is not 1200, the next candidate is tried.
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Stops at the first differing byte or at the end of s1.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 is treated as a match; xs is left unchanged and
                        ' the wildcard type is returned.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally also runs on the early Return, so both streams are closed on every
                ' path.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when the namespace is new or no candidate matched.
        xs.Add(dsSchema)
        ' The same wrapper type is returned whether the schema was just added or a matching one
        ' was already registered.
        Return type
    End Function
    
    ''' <summary>
    ''' Handler shape for the four typed row events. e gives the row already cast to
    ''' C_ZaiBumonGyosekiHyokaOutputHeaderRow, so handlers need no cast of their own.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub C_ZaiBumonGyosekiHyokaOutputHeaderRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiBumonGyosekiHyokaOutputHeaderRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class C_ZaiBumonGyosekiHyokaOutputHeaderDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiBumonGyosekiHyokaOutputHeaderRow)
        
        ''' <summary>
        ''' Column fields. Each caches the DataColumn that matches one of InitVars' lookup strings.
        ''' InitClass creates and assigns them, and InitVars finds them again after a clone, merge
        ''' or deserialization. Every row property reads ColumnName from one of them on each access.
        ''' </summary>
        Private columnTsukisu As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Ordinal 1. Like Tsukisu at ordinal 0, this Integer column rejects DBNull.
        ''' </summary>
        Private columnRenBan As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Ordinals 2 to 5 hold one String column followed by three Integer columns. Each can be
        ''' DBNull on its own; nothing in this class ties the four values together.
        ''' </summary>
        Private columnFromJigyoNendoEra As Global.System.Data.DataColumn
        
        Private columnFromJigyoNendoYY As Global.System.Data.DataColumn
        
        Private columnFromJigyoNendoMM As Global.System.Data.DataColumn
        
        Private columnFromJigyoNendoDD As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Ordinals 6 to 8 hold one String column and two Integer columns, each independently
        ''' nullable.
        ''' </summary>
        Private columnTeishutsuEra As Global.System.Data.DataColumn
        
        Private columnTeishutsuNen As Global.System.Data.DataColumn
        
        Private columnTeishutsuTsuki As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Ordinal 9, a nullable String column.
        ''' </summary>
        Private columnYosanKbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Ordinals 10 to 13 repeat the layout of ordinals 2 to 5: one String column, then three
        ''' Integer columns.
        ''' </summary>
        Private columnToJigyoNendoEra As Global.System.Data.DataColumn
        
        Private columnToJigyoNendoYY As Global.System.Data.DataColumn
        
        Private columnToJigyoNendoMM As Global.System.Data.DataColumn
        
        Private columnToJigyoNendoDD As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Ordinals 14 to 25 hold six code-and-name pairs of String columns, code first. Pair n
        ''' sits at ordinals 12 + 2n and 13 + 2n, so pair 3 is at 18 and 19.
        ''' </summary>
        Private columnBumonCode1 As Global.System.Data.DataColumn
        
        Private columnBumonName1 As Global.System.Data.DataColumn
        
        Private columnBumonCode2 As Global.System.Data.DataColumn
        
        Private columnBumonName2 As Global.System.Data.DataColumn
        
        Private columnBumonCode3 As Global.System.Data.DataColumn
        
        Private columnBumonName3 As Global.System.Data.DataColumn
        
        Private columnBumonCode4 As Global.System.Data.DataColumn
        
        Private columnBumonName4 As Global.System.Data.DataColumn
        
        Private columnBumonCode5 As Global.System.Data.DataColumn
        
        Private columnBumonName5 As Global.System.Data.DataColumn
        
        Private columnBumonCode6 As Global.System.Data.DataColumn
        
        Private columnBumonName6 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Ordinal 26, the last column; AddC_ZaiBumonGyosekiHyokaOutputHeaderRow passes it as the
        ''' 27th value.
        ''' </summary>
        Private columnJimushoName As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Creates a standalone table with all 27 columns. The dataset's InitClass calls this and
        ''' then adds the table to MyBase.Tables.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' TableName is set before InitClass. InitVars, the dataset's lookups and both
            ' deserialization paths find the table by this exact string, so every copy of it must
            ' change together.
            Me.TableName = "C_ZaiBumonGyosekiHyokaOutputHeader"
            ' BeginInit and EndInit bracket the column setup, just as the dataset brackets its own
            ' InitClass.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Called only from the dataset's IncludeSchema paths. It wraps a table read from a payload
        ''' in this typed class before Merge fills it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            ' The payload's table name is kept, so the dataset's InitVars finds this table under
            ' the expected name.
            Me.TableName = table.TableName
            ' table.DataSet is read without a check, so the source table must belong to a dataset
            ' or this throws NullReferenceException. Each setting is copied only when it differs
            ' from the owning dataset, so a table that matched its dataset keeps inheriting from
            ' its new one.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                ' Example: payload dataset has CaseSensitive False and payload table has True.
                ' They differ, so this table gets True explicitly. Had both been False, nothing
                ' would be set here and the table would follow its new dataset.
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their text form, so two culture objects with the same name
            ' count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                ' Example: with the dataset's Locale text en-US and the table's ja-JP, the two
                ' differ, so the table's Locale is copied.
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Only settings are copied here; no columns and no rows. Those come from the Merge
            ' that follows in the dataset.
            Me.Prefix = table.Prefix
            ' MinimumCapacity presizes row storage; copying it keeps the payload's initial
            ' capacity.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base DataSet's binary deserialization uses this to rebuild the table from info,
        ''' columns and rows included.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            ' The base restores the columns from the payload; InitVars then binds the fields to
            ' them by name.
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Ordinal 0, Integer, AllowDBNull False. Returns the cached field, so it is Nothing only
        ''' if InitVars found no column of this name. A row can also be indexed directly as
        ''' row(table.TsukisuColumn).
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TsukisuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsukisu
            End Get
        End Property
        
        ''' <summary>
        ''' Ordinal 1, Integer, AllowDBNull False; the second value in
        ''' AddC_ZaiBumonGyosekiHyokaOutputHeaderRow's array.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RenBanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRenBan
            End Get
        End Property
        
        ''' <summary>
        ''' Ordinal 2, String, nullable; first of the four From columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FromJigyoNendoEraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromJigyoNendoEra
            End Get
        End Property
        
        ''' <summary>
        ''' Ordinal 3, Integer, nullable; its row getter wraps cast failures in
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FromJigyoNendoYYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromJigyoNendoYY
            End Get
        End Property
        
        ''' <summary>
        ''' Ordinal 4, Integer, nullable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FromJigyoNendoMMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromJigyoNendoMM
            End Get
        End Property
        
        ''' <summary>
        ''' Ordinal 5, Integer, nullable; last of the From group.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FromJigyoNendoDDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromJigyoNendoDD
            End Get
        End Property
        
        ''' <summary>
        ''' Ordinal 6, String, nullable; first of the three Teishutsu columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TeishutsuEraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTeishutsuEra
            End Get
        End Property
        
        ''' <summary>
        ''' Ordinal 7, Integer, nullable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TeishutsuNenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTeishutsuNen
            End Get
        End Property
        
        ''' <summary>
        ''' Ordinal 8, Integer, nullable; last of the Teishutsu group.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TeishutsuTsukiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTeishutsuTsuki
            End Get
        End Property
        
        ''' <summary>
        ''' Ordinal 9, String, nullable; sits alone between the Teishutsu and To groups.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YosanKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYosanKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Ordinal 10, String, nullable. The To group repeats the From group's types in the same
        ''' order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToJigyoNendoEraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToJigyoNendoEra
            End Get
        End Property
        
        ''' <summary>
        ''' Ordinal 11, Integer, nullable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToJigyoNendoYYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToJigyoNendoYY
            End Get
        End Property
        
        ''' <summary>
        ''' Ordinal 12, Integer, nullable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToJigyoNendoMMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToJigyoNendoMM
            End Get
        End Property
        
        ''' <summary>
        ''' Ordinal 13, Integer, nullable; the last Integer column in add order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToJigyoNendoDDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToJigyoNendoDD
            End Get
        End Property
        
        ''' <summary>
        ''' Ordinal 14, String, nullable; code of pair 1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BumonCode1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBumonCode1
            End Get
        End Property
        
        ''' <summary>
        ''' Ordinal 15, String, nullable; name of pair 1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BumonName1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBumonName1
            End Get
        End Property
        
        ''' <summary>
        ''' Ordinal 16; code of pair 2.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BumonCode2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBumonCode2
            End Get
        End Property
        
        ''' <summary>
        ''' Ordinal 17; name of pair 2.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BumonName2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBumonName2
            End Get
        End Property
        
        ''' <summary>
        ''' Ordinal 18; code of pair 3.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BumonCode3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBumonCode3
            End Get
        End Property
        
        ''' <summary>
        ''' Ordinal 19; name of pair 3.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BumonName3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBumonName3
            End Get
        End Property
        
        ''' <summary>
        ''' Ordinal 20; code of pair 4.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BumonCode4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBumonCode4
            End Get
        End Property
        
        ''' <summary>
        ''' Ordinal 21; name of pair 4.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BumonName4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBumonName4
            End Get
        End Property
        
        ''' <summary>
        ''' Ordinal 22; code of pair 5.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BumonCode5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBumonCode5
            End Get
        End Property
        
        ''' <summary>
        ''' Ordinal 23; name of pair 5.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BumonName5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBumonName5
            End Get
        End Property
        
        ''' <summary>
        ''' Ordinal 24; code of pair 6.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BumonCode6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBumonCode6
            End Get
        End Property
        
        ''' <summary>
        ''' Ordinal 25; name of pair 6, the last pair.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BumonName6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBumonName6
            End Get
        End Property
        
        ''' <summary>
        ''' Ordinal 26, String, nullable; the last column in add order and the last value in the Add
        ''' method's array.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JimushoNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoName
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable False hides it from property grids. Example: three rows added, then one
        ''' deleted before AcceptChanges, still gives 3.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count, which includes rows marked deleted but not yet accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Default property, so table(0) returns the first row already typed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiBumonGyosekiHyokaOutputHeaderRow
            Get
                ' Indexes in Rows order; an index outside 0 to Count - 1 throws
                ' IndexOutOfRangeException from the Rows collection.
                Return CType(Me.Rows(index),C_ZaiBumonGyosekiHyokaOutputHeaderRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Each typed event is raised right after the base DataTable handling of the same kind, and
        ''' only when a handler is attached.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiBumonGyosekiHyokaOutputHeaderRowChanging As C_ZaiBumonGyosekiHyokaOutputHeaderRowChangeEventHandler
        
        ''' <summary>
        ''' Fires once a change is complete; for example, after Rows.Add has placed a new row, with
        ''' Action Add.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiBumonGyosekiHyokaOutputHeaderRowChanged As C_ZaiBumonGyosekiHyokaOutputHeaderRowChangeEventHandler
        
        ''' <summary>
        ''' Fires from OnRowDeleting, before the row is marked deleted.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiBumonGyosekiHyokaOutputHeaderRowDeleting As C_ZaiBumonGyosekiHyokaOutputHeaderRowChangeEventHandler
        
        ''' <summary>
        ''' Handlers receive the row after Delete. Its RowState is then Deleted, or Detached if it
        ''' had been added and never accepted, and reading its current values throws
        ''' DeletedRowInaccessibleException.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiBumonGyosekiHyokaOutputHeaderRowDeleted As C_ZaiBumonGyosekiHyokaOutputHeaderRowChangeEventHandler
        
        ''' <summary>
        ''' Adding a row whose Tsukisu or RenBan still holds DBNull throws NoNullAllowedException
        ''' while constraints are enforced.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddC_ZaiBumonGyosekiHyokaOutputHeaderRow(ByVal row As C_ZaiBumonGyosekiHyokaOutputHeaderRow)
            ' The row must be detached and come from this table's NewRow. A row already in a table
            ' makes Rows.Add throw ArgumentException.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and attaches a row in one call, then returns it. Example: passing Tsukisu
        ''' 3 and RenBan 1 puts 3 at ordinal 0 and 1 at ordinal 1, and the remaining 25 arguments
        ''' fill ordinals 2 to 26 in order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddC_ZaiBumonGyosekiHyokaOutputHeaderRow(ByVal Tsukisu As Integer, ByVal RenBan As Integer, ByVal FromJigyoNendoEra As String, ByVal FromJigyoNendoYY As Integer, ByVal FromJigyoNendoMM As Integer, ByVal FromJigyoNendoDD As Integer, ByVal TeishutsuEra As String, ByVal TeishutsuNen As Integer, ByVal TeishutsuTsuki As Integer, ByVal YosanKbn As String, ByVal ToJigyoNendoEra As String, ByVal ToJigyoNendoYY As Integer, ByVal ToJigyoNendoMM As Integer, ByVal ToJigyoNendoDD As Integer, ByVal BumonCode1 As String, ByVal BumonName1 As String, ByVal BumonCode2 As String, ByVal BumonName2 As String, ByVal BumonCode3 As String, ByVal BumonName3 As String, ByVal BumonCode4 As String, ByVal BumonName4 As String, ByVal BumonCode5 As String, ByVal BumonName5 As String, ByVal BumonCode6 As String, ByVal BumonName6 As String, ByVal JimushoName As String) As C_ZaiBumonGyosekiHyokaOutputHeaderRow
            ' NewRow goes through NewRowFromBuilder, so the cast to the typed row always succeeds.
            Dim rowC_ZaiBumonGyosekiHyokaOutputHeaderRow As C_ZaiBumonGyosekiHyokaOutputHeaderRow = CType(Me.NewRow,C_ZaiBumonGyosekiHyokaOutputHeaderRow)
            ' Values are matched to columns by position, so this array must list them in exactly
            ' the order InitClass adds the columns. Moving a column there without moving it here
            ' shifts every later value into the wrong column. A value that cannot be converted to
            ' that column's type then throws. Tsukisu and RenBan are Integer parameters, so the
            ' two columns that reject DBNull always receive a value.
            Dim columnValuesArray() As Object = New Object() {Tsukisu, RenBan, FromJigyoNendoEra, FromJigyoNendoYY, FromJigyoNendoMM, FromJigyoNendoDD, TeishutsuEra, TeishutsuNen, TeishutsuTsuki, YosanKbn, ToJigyoNendoEra, ToJigyoNendoYY, ToJigyoNendoMM, ToJigyoNendoDD, BumonCode1, BumonName1, BumonCode2, BumonName2, BumonCode3, BumonName3, BumonCode4, BumonName4, BumonCode5, BumonName5, BumonCode6, BumonName6, JimushoName}
            ' ItemArray sets all 27 columns in one step, converting each value to its column type.
            ' If it throws, the row is still detached and has not been added.
            rowC_ZaiBumonGyosekiHyokaOutputHeaderRow.ItemArray = columnValuesArray
            ' Rows.Add raises RowChanging and RowChanged with Action Add, so the typed events fire
            ' from here.
            Me.Rows.Add(rowC_ZaiBumonGyosekiHyokaOutputHeaderRow)
            ' The returned row is attached, with RowState Added until AcceptChanges.
            Return rowC_ZaiBumonGyosekiHyokaOutputHeaderRow
        End Function
        
        ''' <summary>
        ''' Returns the copy as DataTable; cast it back to reach the typed column properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base clone copies structure only, without rows.
            Dim cln As C_ZaiBumonGyosekiHyokaOutputHeaderDataTable = CType(MyBase.Clone,C_ZaiBumonGyosekiHyokaOutputHeaderDataTable)
            ' Rebinds the column fields so they refer to the clone's columns.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Base Clone and Copy create their copies through this method, so the copies stay
            ' typed.
            Return New C_ZaiBumonGyosekiHyokaOutputHeaderDataTable
        End Function
        
        ''' <summary>
        ''' Rebinds all 27 column fields from MyBase.Columns. The table's serialization constructor,
        ''' its Clone and the dataset's InitVars(True) call it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Columns are looked up by name, so each string must match the name given in
            ' InitClass. A mismatch leaves the field Nothing, and the matching row property then
            ' fails with NullReferenceException when it reads ColumnName.
            Me.columnTsukisu = MyBase.Columns("Tsukisu")
            ' Each lookup stands on its own, so the order here does not matter, unlike the add
            ' order in InitClass.
            Me.columnRenBan = MyBase.Columns("RenBan")
            ' Columns(name) tries an exact match first and then a case-insensitive one. A payload
            ' column that differs only in letter case from the lookup string would still bind
            ' here.
            Me.columnFromJigyoNendoEra = MyBase.Columns("FromJigyoNendoEra")
            Me.columnFromJigyoNendoYY = MyBase.Columns("FromJigyoNendoYY")
            Me.columnFromJigyoNendoMM = MyBase.Columns("FromJigyoNendoMM")
            Me.columnFromJigyoNendoDD = MyBase.Columns("FromJigyoNendoDD")
            Me.columnTeishutsuEra = MyBase.Columns("TeishutsuEra")
            Me.columnTeishutsuNen = MyBase.Columns("TeishutsuNen")
            Me.columnTeishutsuTsuki = MyBase.Columns("TeishutsuTsuki")
            Me.columnYosanKbn = MyBase.Columns("YosanKbn")
            Me.columnToJigyoNendoEra = MyBase.Columns("ToJigyoNendoEra")
            Me.columnToJigyoNendoYY = MyBase.Columns("ToJigyoNendoYY")
            Me.columnToJigyoNendoMM = MyBase.Columns("ToJigyoNendoMM")
            Me.columnToJigyoNendoDD = MyBase.Columns("ToJigyoNendoDD")
            Me.columnBumonCode1 = MyBase.Columns("BumonCode1")
            Me.columnBumonName1 = MyBase.Columns("BumonName1")
            Me.columnBumonCode2 = MyBase.Columns("BumonCode2")
            Me.columnBumonName2 = MyBase.Columns("BumonName2")
            Me.columnBumonCode3 = MyBase.Columns("BumonCode3")
            Me.columnBumonName3 = MyBase.Columns("BumonName3")
            Me.columnBumonCode4 = MyBase.Columns("BumonCode4")
            Me.columnBumonName4 = MyBase.Columns("BumonName4")
            Me.columnBumonCode5 = MyBase.Columns("BumonCode5")
            Me.columnBumonName5 = MyBase.Columns("BumonName5")
            Me.columnBumonCode6 = MyBase.Columns("BumonCode6")
            Me.columnBumonName6 = MyBase.Columns("BumonName6")
            ' A column added to InitClass also needs a field, a lookup here, a Column property,
            ' row properties and a slot in the Add method's value array.
            Me.columnJimushoName = MyBase.Columns("JimushoName")
        End Sub
        
        ''' <summary>
        ''' Creates the 27 columns of a fresh table, then applies the two null rules and case
        ''' sensitivity. Runs once per instance, from the public constructor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Add order fixes each column's ordinal. AddC_ZaiBumonGyosekiHyokaOutputHeaderRow
            ' depends on that order, and so does any ItemArray built elsewhere.
            Me.columnTsukisu = New Global.System.Data.DataColumn("Tsukisu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            ' Constructor arguments are name, data type, Nothing for no expression, so the column
            ' is stored rather than computed, and MappingType.Element, so XML writes the value as
            ' a child element rather than an attribute. Columns.Add gives this column ordinal 0.
            MyBase.Columns.Add(Me.columnTsukisu)
            Me.columnRenBan = New Global.System.Data.DataColumn("RenBan", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRenBan)
            Me.columnFromJigyoNendoEra = New Global.System.Data.DataColumn("FromJigyoNendoEra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromJigyoNendoEra)
            ' Integer columns store Int32. A String such as "7" assigned through an N property is
            ' converted on assignment; one that does not parse throws ArgumentException.
            Me.columnFromJigyoNendoYY = New Global.System.Data.DataColumn("FromJigyoNendoYY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromJigyoNendoYY)
            Me.columnFromJigyoNendoMM = New Global.System.Data.DataColumn("FromJigyoNendoMM", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromJigyoNendoMM)
            Me.columnFromJigyoNendoDD = New Global.System.Data.DataColumn("FromJigyoNendoDD", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromJigyoNendoDD)
            Me.columnTeishutsuEra = New Global.System.Data.DataColumn("TeishutsuEra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTeishutsuEra)
            Me.columnTeishutsuNen = New Global.System.Data.DataColumn("TeishutsuNen", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTeishutsuNen)
            Me.columnTeishutsuTsuki = New Global.System.Data.DataColumn("TeishutsuTsuki", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTeishutsuTsuki)
            Me.columnYosanKbn = New Global.System.Data.DataColumn("YosanKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYosanKbn)
            Me.columnToJigyoNendoEra = New Global.System.Data.DataColumn("ToJigyoNendoEra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToJigyoNendoEra)
            Me.columnToJigyoNendoYY = New Global.System.Data.DataColumn("ToJigyoNendoYY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToJigyoNendoYY)
            Me.columnToJigyoNendoMM = New Global.System.Data.DataColumn("ToJigyoNendoMM", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToJigyoNendoMM)
            Me.columnToJigyoNendoDD = New Global.System.Data.DataColumn("ToJigyoNendoDD", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToJigyoNendoDD)
            ' String columns get no MaxLength here, so any length is accepted in memory.
            Me.columnBumonCode1 = New Global.System.Data.DataColumn("BumonCode1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonCode1)
            Me.columnBumonName1 = New Global.System.Data.DataColumn("BumonName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonName1)
            Me.columnBumonCode2 = New Global.System.Data.DataColumn("BumonCode2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonCode2)
            Me.columnBumonName2 = New Global.System.Data.DataColumn("BumonName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonName2)
            Me.columnBumonCode3 = New Global.System.Data.DataColumn("BumonCode3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonCode3)
            Me.columnBumonName3 = New Global.System.Data.DataColumn("BumonName3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonName3)
            Me.columnBumonCode4 = New Global.System.Data.DataColumn("BumonCode4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonCode4)
            Me.columnBumonName4 = New Global.System.Data.DataColumn("BumonName4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonName4)
            Me.columnBumonCode5 = New Global.System.Data.DataColumn("BumonCode5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonCode5)
            Me.columnBumonName5 = New Global.System.Data.DataColumn("BumonName5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonName5)
            Me.columnBumonCode6 = New Global.System.Data.DataColumn("BumonCode6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonCode6)
            Me.columnBumonName6 = New Global.System.Data.DataColumn("BumonName6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonName6)
            Me.columnJimushoName = New Global.System.Data.DataColumn("JimushoName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoName)
            ' Only Tsukisu and RenBan reject DBNull. That is why those two have no IsNull/SetNull
            ' helpers and their getters have no StrongTypingException wrapper.
            Me.columnTsukisu.AllowDBNull = false
            Me.columnRenBan.AllowDBNull = false
            ' Set explicitly on the table, so it stays True even if the table is later placed in a
            ' dataset whose CaseSensitive is False.
            Me.CaseSensitive = true
        End Sub
        
        ''' <summary>
        ''' Every column of the new row starts as DBNull, Tsukisu and RenBan included, so those two
        ''' must be set before the row is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewC_ZaiBumonGyosekiHyokaOutputHeaderRow() As C_ZaiBumonGyosekiHyokaOutputHeaderRow
            ' The row is detached until it is passed to AddC_ZaiBumonGyosekiHyokaOutputHeaderRow
            ' or Rows.Add.
            Return CType(Me.NewRow,C_ZaiBumonGyosekiHyokaOutputHeaderRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row this table creates is of the typed row class; the casts in Item, the event
            ' raisers and the row constructor depend on that.
            Return New C_ZaiBumonGyosekiHyokaOutputHeaderRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base which row class this table holds. The base uses it, for example, to
        ''' create the arrays Select returns, so those arrays can be cast to arrays of the typed
        ''' row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(C_ZaiBumonGyosekiHyokaOutputHeaderRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Base handling runs first, so untyped RowChanged handlers see the change before typed
            ' ones do.
            MyBase.OnRowChanged(e)
            ' Checked so the event argument is only built when someone is listening.
            If (Not (Me.C_ZaiBumonGyosekiHyokaOutputHeaderRowChangedEvent) Is Nothing) Then
                ' The cast cannot fail, since this table only holds typed rows.
                RaiseEvent C_ZaiBumonGyosekiHyokaOutputHeaderRowChanged(Me, New C_ZaiBumonGyosekiHyokaOutputHeaderRowChangeEvent(CType(e.Row,C_ZaiBumonGyosekiHyokaOutputHeaderRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' RowChanging fires before the change is committed. An exception thrown by a typed handler
        ''' propagates to the code that made the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.C_ZaiBumonGyosekiHyokaOutputHeaderRowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiBumonGyosekiHyokaOutputHeaderRowChanging(Me, New C_ZaiBumonGyosekiHyokaOutputHeaderRowChangeEvent(CType(e.Row,C_ZaiBumonGyosekiHyokaOutputHeaderRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ZaiBumonGyosekiHyokaOutputHeaderRowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiBumonGyosekiHyokaOutputHeaderRowDeleted(Me, New C_ZaiBumonGyosekiHyokaOutputHeaderRowChangeEvent(CType(e.Row,C_ZaiBumonGyosekiHyokaOutputHeaderRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the row is marked deleted, so handlers can still read its current
            ' values.
            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ZaiBumonGyosekiHyokaOutputHeaderRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiBumonGyosekiHyokaOutputHeaderRowDeleting(Me, New C_ZaiBumonGyosekiHyokaOutputHeaderRowChangeEvent(CType(e.Row,C_ZaiBumonGyosekiHyokaOutputHeaderRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveC_ZaiBumonGyosekiHyokaOutputHeaderRow(ByVal row As C_ZaiBumonGyosekiHyokaOutputHeaderRow)
            ' The row must belong to this table. Remove takes it out outright instead of marking
            ' it deleted, so no deleted row remains to track.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' The XmlSchemaProvider attribute on the table class names this method, so XmlSerializer
        ''' calls it when the table is serialized on its own. It registers the whole dataset schema
        ''' in xs and returns a type that describes a DataTable's serialized content.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            ' A dataset instance is built because the table's definition is written as part of the
            ' dataset schema.
            Dim ds As CZaiBumonGyosekiHyokaOutputHeaderData = New CZaiBumonGyosekiHyokaOutputHeaderData
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            ' Any number of elements from the XML Schema namespace, checked laxly, may come first.
            any1.Namespace = Global.System.Xml.Schema.XmlSchema.Namespace
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax: elements whose schema is known are validated, and unknown ones are accepted as
            ' they are.
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            ' At least one element in the diffgram namespace must follow. Diffgram is the format
            ' DataSet and DataTable use to write rows together with their change state.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MaxOccurs stays at its default of 1, so together with MinOccurs 1 the diffgram
            ' element appears exactly once.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            ' Fixed attributes that record the dataset namespace and the typed table's class name
            ' alongside the content.
            attribute1.Name = "namespace"
            ' FixedValue means a document may carry only this value for the attribute.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            ' Must match the table class's name. Renaming the class without changing this string
            ' leaves the schema naming a type that no longer exists.
            attribute2.FixedValue = "C_ZaiBumonGyosekiHyokaOutputHeaderDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Same fresh-instance schema as in GetTypedDataSetSchema, so when both methods run the
            ' second one normally finds the first one's schema and adds nothing.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Same duplicate check as GetTypedDataSetSchema: the dataset schema is added to xs
            ' only when no byte-identical schema is registered under its namespace.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncated per candidate so bytes from an earlier, longer schema do not
                        ' remain.
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            ' Rewinds both streams before the byte loop; the 1200-byte example in
                            ' GetTypedDataSetSchema applies here unchanged.
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 is treated as a match, and xs is not changed.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on the early Return as well.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' The dataset schema, not a table-only schema, is what enters xs, because the returned
            ' type only wraps content described there.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class C_ZaiBumonGyosekiHyokaOutputHeaderRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed view of Me.Table. A row never moves to another table, so this reference stays
        ''' valid for the row's lifetime.
        ''' </summary>
        Private tableC_ZaiBumonGyosekiHyokaOutputHeader As C_ZaiBumonGyosekiHyokaOutputHeaderDataTable
        
        ''' <summary>
        ''' NewRowFromBuilder calls this through the table's NewRow; the builder ties the row to
        ''' that table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' MyBase.New(rb) attaches the row to the builder's table, so Me.Table is already set
            ' on the next statement.
            MyBase.New(rb)
            ' Cached once; every property reads its column through this field. The CType throws if
            ' the row's table is not the typed class.
            Me.tableC_ZaiBumonGyosekiHyokaOutputHeader = CType(Me.Table,C_ZaiBumonGyosekiHyokaOutputHeaderDataTable)
        End Sub
        
        ''' <summary>
        ''' Example: on a row fresh from NewRow, NTsukisu returns DBNull.Value, while Tsukisu hands
        ''' that DBNull to NullReplace.NInt.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsukisu() As Object
            Get
                ' The N properties return the stored value unconverted, DBNull included. Their
                ' setters accept DBNull, which the typed setters cannot pass.
                Return Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.TsukisuColumn.ColumnName)
            End Get
            Set
                ' Outside BeginEdit, each assignment raises the table's RowChanging and RowChanged
                ' with Action Change, so the typed events fire once per value.
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.TsukisuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads pass through NullReplace.NInt even though the column rejects DBNull, because a
        ''' detached new row still holds DBNull here until a value is set.
        ''' </summary>
        Public Property Tsukisu() As Integer
            Get
                ' Read through NullReplace.NInt with no StrongTypingException wrapper, since this
                ' column rejects DBNull.
                Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.TsukisuColumn.ColumnName))
            End Get
            Set
                ' Assigning DBNull through NTsukisu instead fails, because the column does not
                ' allow it.
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.TsukisuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Object twin of RenBan at ordinal 1. Reads skip NullReplace, so a new detached row shows
        ''' DBNull.Value here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRenBan() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.RenBanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.RenBanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RenBan() As Integer
            Get
                ' Same as Tsukisu: RenBan rejects DBNull, so there is no wrapper and no
                ' IsNull/SetNull pair.
                Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.RenBanColumn.ColumnName))
            End Get
            Set
                ' The Integer is boxed and stored; the column is already Int32, so no conversion
                ' takes place.
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.RenBanColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 2; returns the stored String or DBNull.Value, and accepts either on assignment.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromJigyoNendoEra() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.FromJigyoNendoEraColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.FromJigyoNendoEraColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromJigyoNendoEra() As String
            Get
                Try 
                    ' The value passes through NullReplace.NStr. Any InvalidCastException is
                    ' rethrown as StrongTypingException naming the table and column, with the
                    ' original exception kept as the inner exception.
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.FromJigyoNendoEraColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonGyosekiHyokaOutputHeader' にある列 'FromJigyoNendoEra' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                ' No NullReplace call runs on writes, only on reads.
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.FromJigyoNendoEraColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 3; returns a boxed Integer or DBNull.Value. Assigning the String "12" stores
        ''' Integer 12 once the column converts it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromJigyoNendoYY() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.FromJigyoNendoYYColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.FromJigyoNendoYYColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromJigyoNendoYY() As Integer
            Get
                Try 
                    ' NInt is used for the Integer columns. A cast failure is wrapped the same
                    ' way, so callers catch StrongTypingException, not InvalidCastException.
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.FromJigyoNendoYYColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonGyosekiHyokaOutputHeader' にある列 'FromJigyoNendoYY' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.FromJigyoNendoYYColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 4. Besides SetFromJigyoNendoMMNull, this Object setter is the only way to write
        ''' DBNull to the column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromJigyoNendoMM() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.FromJigyoNendoMMColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.FromJigyoNendoMMColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same NInt read and StrongTypingException wrapping as FromJigyoNendoYY, here for ordinal
        ''' 4.
        ''' </summary>
        Public Property FromJigyoNendoMM() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.FromJigyoNendoMMColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonGyosekiHyokaOutputHeader' にある列 'FromJigyoNendoMM' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.FromJigyoNendoMMColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 5; returns a boxed Integer or DBNull.Value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromJigyoNendoDD() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.FromJigyoNendoDDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.FromJigyoNendoDDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 5, with the same read-and-wrap pattern.
        ''' </summary>
        Public Property FromJigyoNendoDD() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.FromJigyoNendoDDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonGyosekiHyokaOutputHeader' にある列 'FromJigyoNendoDD' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.FromJigyoNendoDDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 6; the raw String or DBNull.Value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTeishutsuEra() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.TeishutsuEraColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.TeishutsuEraColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TeishutsuEra() As String
            Get
                Try 
                    ' Same wrapping as FromJigyoNendoEra; the message names TeishutsuEra.
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.TeishutsuEraColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonGyosekiHyokaOutputHeader' にある列 'TeishutsuEra' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.TeishutsuEraColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 7; a raw boxed Integer or DBNull.Value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTeishutsuNen() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.TeishutsuNenColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.TeishutsuNenColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TeishutsuNen() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.TeishutsuNenColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonGyosekiHyokaOutputHeader' にある列 'TeishutsuNen' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.TeishutsuNenColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 8; the raw value, with no NullReplace call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTeishutsuTsuki() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.TeishutsuTsukiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.TeishutsuTsukiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 8; the exception message names TeishutsuTsuki.
        ''' </summary>
        Public Property TeishutsuTsuki() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.TeishutsuTsukiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonGyosekiHyokaOutputHeader' にある列 'TeishutsuTsuki' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.TeishutsuTsukiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 9; the raw String or DBNull.Value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYosanKbn() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.YosanKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.YosanKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YosanKbn() As String
            Get
                Try 
                    ' Same wrapping; the message names YosanKbn.
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.YosanKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonGyosekiHyokaOutputHeader' にある列 'YosanKbn' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.YosanKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 10; the raw value of the first To column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToJigyoNendoEra() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.ToJigyoNendoEraColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.ToJigyoNendoEraColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 10; read through NullReplace.NStr like the other String columns.
        ''' </summary>
        Public Property ToJigyoNendoEra() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.ToJigyoNendoEraColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonGyosekiHyokaOutputHeader' にある列 'ToJigyoNendoEra' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.ToJigyoNendoEraColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 11; a raw boxed Integer or DBNull.Value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToJigyoNendoYY() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.ToJigyoNendoYYColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.ToJigyoNendoYYColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 11; NInt read with the usual wrapping.
        ''' </summary>
        Public Property ToJigyoNendoYY() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.ToJigyoNendoYYColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonGyosekiHyokaOutputHeader' にある列 'ToJigyoNendoYY' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.ToJigyoNendoYYColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 12; the raw value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToJigyoNendoMM() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.ToJigyoNendoMMColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.ToJigyoNendoMMColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToJigyoNendoMM() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.ToJigyoNendoMMColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonGyosekiHyokaOutputHeader' にある列 'ToJigyoNendoMM' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.ToJigyoNendoMMColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 13; the raw value of the last Integer column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToJigyoNendoDD() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.ToJigyoNendoDDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.ToJigyoNendoDDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToJigyoNendoDD() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.ToJigyoNendoDDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonGyosekiHyokaOutputHeader' にある列 'ToJigyoNendoDD' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.ToJigyoNendoDDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 14; the raw code of pair 1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonCode1() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonCode1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonCode1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property BumonCode1() As String
            Get
                Try 
                    ' The six code and name pairs share this pattern. Each slot can be DBNull on
                    ' its own, so a caller cannot assume that slot 2 being filled means slot 1 is
                    ' filled.
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonCode1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonGyosekiHyokaOutputHeader' にある列 'BumonCode1' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonCode1Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 15; the raw name of pair 1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonName1() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonName1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonName1Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Name of pair 1, read independently of BumonCode1.
        ''' </summary>
        Public Property BumonName1() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonName1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonGyosekiHyokaOutputHeader' にある列 'BumonName1' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonName1Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 16; the raw code of pair 2.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonCode2() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonCode2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonCode2Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Code of pair 2. The catch converts only InvalidCastException, so any other exception
        ''' from NStr passes through unchanged.
        ''' </summary>
        Public Property BumonCode2() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonCode2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonGyosekiHyokaOutputHeader' にある列 'BumonCode2' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonCode2Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 17; the raw name of pair 2.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonName2() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonName2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonName2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property BumonName2() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonName2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonGyosekiHyokaOutputHeader' にある列 'BumonName2' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonName2Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 18; the raw code of pair 3.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonCode3() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonCode3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonCode3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property BumonCode3() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonCode3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonGyosekiHyokaOutputHeader' にある列 'BumonCode3' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonCode3Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 19; the raw name of pair 3.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonName3() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonName3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonName3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property BumonName3() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonName3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonGyosekiHyokaOutputHeader' にある列 'BumonName3' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonName3Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 20; the raw code of pair 4.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonCode4() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonCode4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonCode4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property BumonCode4() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonCode4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonGyosekiHyokaOutputHeader' にある列 'BumonCode4' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonCode4Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 21; the raw name of pair 4.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonName4() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonName4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonName4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property BumonName4() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonName4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonGyosekiHyokaOutputHeader' にある列 'BumonName4' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonName4Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 22; the raw code of pair 5.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonCode5() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonCode5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonCode5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property BumonCode5() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonCode5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonGyosekiHyokaOutputHeader' にある列 'BumonCode5' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonCode5Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 23; the raw name of pair 5.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonName5() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonName5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonName5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property BumonName5() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonName5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonGyosekiHyokaOutputHeader' にある列 'BumonName5' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonName5Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 24; the raw code of pair 6.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonCode6() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonCode6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonCode6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property BumonCode6() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonCode6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonGyosekiHyokaOutputHeader' にある列 'BumonCode6' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonCode6Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 25; the raw name of pair 6, the last pair column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonName6() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonName6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonName6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property BumonName6() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonName6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonGyosekiHyokaOutputHeader' にある列 'BumonName6' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonName6Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 26; the raw value of the last column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoName() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.JimushoNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.JimushoNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoName() As String
            Get
                Try 
                    ' Same wrapping; the message names JimushoName.
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.JimushoNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonGyosekiHyokaOutputHeader' にある列 'JimushoName' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                ' The last typed setter; writes ordinal 26.
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.JimushoNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromJigyoNendoEraNull() As Boolean
            ' Typed getters pass the value through NullReplace, so this check is the way to tell
            ' whether DBNull is actually stored.
            Return Me.IsNull(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.FromJigyoNendoEraColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromJigyoNendoEraNull()
            ' The typed setter takes a String; this is the typed way to store DBNull.
            Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.FromJigyoNendoEraColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromJigyoNendoYYNull() As Boolean
            ' The Integer getter does not reveal a stored DBNull; check here before relying on its
            ' value.
            Return Me.IsNull(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.FromJigyoNendoYYColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromJigyoNendoYYNull()
            ' An Integer property cannot hold null, so DBNull can only be stored here or through
            ' NFromJigyoNendoYY.
            Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.FromJigyoNendoYYColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only when DBNull is stored; a stored 0 gives False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromJigyoNendoMMNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.FromJigyoNendoMMColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Afterwards IsFromJigyoNendoMMNull returns True and NFromJigyoNendoMM returns
        ''' DBNull.Value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromJigyoNendoMMNull()
            Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.FromJigyoNendoMMColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks ordinal 5 by the cached column's name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromJigyoNendoDDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.FromJigyoNendoDDColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' An indexer assignment, so it raises the same change events as setting a value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromJigyoNendoDDNull()
            Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.FromJigyoNendoDDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only for DBNull at ordinal 6, never for any stored String.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTeishutsuEraNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.TeishutsuEraColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Allowed because ordinal 6 keeps AllowDBNull True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTeishutsuEraNull()
            Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.TeishutsuEraColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTeishutsuNenNull() As Boolean
            ' Same for TeishutsuNen: the typed getter does not reveal a stored DBNull.
            Return Me.IsNull(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.TeishutsuNenColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Stores DBNull at ordinal 7.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTeishutsuNenNull()
            Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.TeishutsuNenColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks ordinal 8.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTeishutsuTsukiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.TeishutsuTsukiColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Stores DBNull at ordinal 8; afterwards NTeishutsuTsuki returns DBNull.Value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTeishutsuTsukiNull()
            Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.TeishutsuTsukiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks ordinal 9.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYosanKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.YosanKbnColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Stores DBNull at ordinal 9.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYosanKbnNull()
            Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.YosanKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks ordinal 10, independently of FromJigyoNendoEra at ordinal 2.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToJigyoNendoEraNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.ToJigyoNendoEraColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Clears ordinal 10 only; the other To columns keep their values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToJigyoNendoEraNull()
            Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.ToJigyoNendoEraColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks ordinal 11.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToJigyoNendoYYNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.ToJigyoNendoYYColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Stores DBNull at ordinal 11.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToJigyoNendoYYNull()
            Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.ToJigyoNendoYYColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks ordinal 12.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToJigyoNendoMMNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.ToJigyoNendoMMColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Stores DBNull at ordinal 12.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToJigyoNendoMMNull()
            Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.ToJigyoNendoMMColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks ordinal 13.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToJigyoNendoDDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.ToJigyoNendoDDColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Stores DBNull at ordinal 13, the last Integer column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToJigyoNendoDDNull()
            Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.ToJigyoNendoDDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBumonCode1Null() As Boolean
            ' Each BumonCode and BumonName column has its own null check; the pairs are not
            ' linked.
            Return Me.IsNull(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonCode1Column.ColumnName)
        End Function
        
        ''' <summary>
        ''' Clears only the code of pair 1; BumonName1 keeps its value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBumonCode1Null()
            Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonCode1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks the name of pair 1 on its own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBumonName1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonName1Column.ColumnName)
        End Function
        
        ''' <summary>
        ''' Clears only the name of pair 1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBumonName1Null()
            Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonName1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks the code of pair 2 at ordinal 16.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBumonCode2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonCode2Column.ColumnName)
        End Function
        
        ''' <summary>
        ''' Clears ordinal 16 only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBumonCode2Null()
            Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonCode2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks the name of pair 2 at ordinal 17.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBumonName2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonName2Column.ColumnName)
        End Function
        
        ''' <summary>
        ''' Clears ordinal 17 only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBumonName2Null()
            Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonName2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks the code of pair 3 at ordinal 18.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBumonCode3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonCode3Column.ColumnName)
        End Function
        
        ''' <summary>
        ''' Clears ordinal 18 only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBumonCode3Null()
            Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonCode3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks the name of pair 3 at ordinal 19.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBumonName3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonName3Column.ColumnName)
        End Function
        
        ''' <summary>
        ''' Clears ordinal 19 only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBumonName3Null()
            Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonName3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks the code of pair 4 at ordinal 20.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBumonCode4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonCode4Column.ColumnName)
        End Function
        
        ''' <summary>
        ''' Clears ordinal 20 only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBumonCode4Null()
            Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonCode4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks the name of pair 4 at ordinal 21.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBumonName4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonName4Column.ColumnName)
        End Function
        
        ''' <summary>
        ''' Clears ordinal 21 only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBumonName4Null()
            Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonName4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks the code of pair 5 at ordinal 22.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBumonCode5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonCode5Column.ColumnName)
        End Function
        
        ''' <summary>
        ''' Clears ordinal 22 only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBumonCode5Null()
            Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonCode5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks the name of pair 5 at ordinal 23.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBumonName5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonName5Column.ColumnName)
        End Function
        
        ''' <summary>
        ''' Clears ordinal 23 only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBumonName5Null()
            Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonName5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks the code of pair 6 at ordinal 24.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBumonCode6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonCode6Column.ColumnName)
        End Function
        
        ''' <summary>
        ''' Clears ordinal 24 only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBumonCode6Null()
            Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonCode6Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks the name of pair 6 at ordinal 25.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBumonName6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonName6Column.ColumnName)
        End Function
        
        ''' <summary>
        ''' Clears ordinal 25 only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBumonName6Null()
            Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.BumonName6Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks ordinal 26.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJimushoNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.JimushoNameColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Stores DBNull at ordinal 26, the last column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJimushoNameNull()
            Me(Me.tableC_ZaiBumonGyosekiHyokaOutputHeader.JimushoNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class C_ZaiBumonGyosekiHyokaOutputHeaderRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Set once in the constructor. The class has no setter, so the row and action stay fixed
        ''' for each event.
        ''' </summary>
        Private eventRow As C_ZaiBumonGyosekiHyokaOutputHeaderRow
        
        ''' <summary>
        ''' The DataRowAction taken from the base event's arguments.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' The table's four On overrides create this from the base event's Row and Action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As C_ZaiBumonGyosekiHyokaOutputHeaderRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' Stored as given; rows from this table's events are never Nothing.
            Me.eventRow = row
            ' The action reported by the base event: Add, Change, Delete, Commit, Rollback and so
            ' on.
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the reference the constructor stored; no copy is made here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As C_ZaiBumonGyosekiHyokaOutputHeaderRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Tells handlers why the event fired; for example, Add for Rows.Add and Delete for
        ''' Row.Delete.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
