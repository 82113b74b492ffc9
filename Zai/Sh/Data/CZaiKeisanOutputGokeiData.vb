' Holds one in-memory table as a strongly typed DataSet whose rows are keyed by a non-null,
' case-sensitive, unique ZeiritsuKbn string. The outer class builds the table in InitClass and
' caches a reference to it. InitVars re-reads that reference by name after cloning,
' deserialization, XML reads or table removal. The nested table class creates twenty-two columns,
' caches them in fields and raises typed row events. The row class reads and writes each column by
' name and passes typed reads through NullReplace helpers. Shared schema-provider methods hand the
' layout to XmlSchemaSet callers and add it only when the comparison finds no matching schema
' there.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

''' <summary>
''' The XmlSchemaProvider attribute makes XML serialization call the shared GetTypedDataSetSchema
''' for this type's schema instead of reflecting over its members. The root element name equals
''' TypeDataSetId, which InitClass also uses as DataSetName. Serializable enables the binary path
''' through the protected constructor that takes SerializationInfo.
''' </summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CZaiKeisanOutputGokeiData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class CZaiKeisanOutputGokeiData
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' InitClass assigns this to DataSetName, and the XmlRoot attribute repeats the same text.
    ''' Renaming one without the other makes a new instance's DataSetName differ from its XML root
    ''' element name.
    ''' </summary>
    Public Const TypeDataSetId As String = "CZaiKeisanOutputGokeiData"
    
    ''' <summary>
    ''' Cached reference to the typed table, re-read from Tables by name in InitVars. It is Nothing
    ''' after a removal or a schema read that leaves no table of that name, and the
    ''' C_ZaiKeisanOutputGokei property then returns Nothing.
    ''' </summary>
    Private tableC_ZaiKeisanOutputGokei As C_ZaiKeisanOutputGokeiDataTable
    
    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode. It starts at IncludeSchema,
    ''' InitClass assigns the same value again, and Clone copies it explicitly to the new instance.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Public constructor: BeginInit and EndInit bracket InitClass, so the table, its columns and
    ''' its key constraint are set up as one initialization. The collection handlers are attached
    ''' only after InitClass, so adding the table there never reaches SchemaChanged.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' One handler instance serves both collections. It reacts only to removals, re-running
        ' InitVars so the cached table field does not keep pointing at a table that has left
        ' Tables.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Deserialization constructor. Passing False to the base constructor stops the base from
    ''' building schema and data itself, so this body restores them. The binary branch relies on the
    ''' base having already restored the tables. The other branches rebuild the schema from the
    ''' XmlSchema string and then load the rows.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        ' Binary format: the tables already exist with their columns, so only the DataSet's table
        ' field is rebound. InitVars(False) skips the table's own rebinding because the table's
        ' deserialization constructor already called its InitVars. The handlers are attached
        ' before the early Return so later removals still rebind.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' SerializationInfo.GetValue throws SerializationException when the XmlSchema entry is
        ' absent, so a stream without it fails here before any schema work begins.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' IncludeSchema: the schema is parsed into a scratch DataSet first, so the named table can
        ' be wrapped in the typed table class before the rest is merged in. Reading the schema
        ' straight into this empty instance would add a plain DataTable, and the cast in InitVars
        ' cannot convert that to the typed class.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' The typed table is added only when the incoming schema holds a table of exactly this
            ' name. Otherwise the cached field stays Nothing after InitVars, and any other tables
            ' still arrive through the Merge below.
            If (Not (ds.Tables("C_ZaiKeisanOutputGokei")) Is Nothing) Then
                ' The copy constructor carries only table-level settings, not columns. The
                ' columns, the key constraint and any extra tables come from the Merge call, which
                ' finds the typed table already present by name and adds the missing schema to it.
                MyBase.Tables.Add(New C_ZaiKeisanOutputGokeiDataTable(ds.Tables("C_ZaiKeisanOutputGokei")))
            End If
            ' Copies the DataSet-level settings from the parsed schema, so a name, prefix,
            ' namespace, locale or case setting carried in the stream replaces the defaults of
            ' this empty instance.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            ' EnforceConstraints follows the stream's value. A stream with constraints turned off
            ' leaves ZeiritsuKbn uniqueness unchecked until the flag is set to True again.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with preserveChanges False and MissingSchemaAction.Add copies every column,
            ' constraint and table from the scratch set that this instance lacks. InitVars then
            ' binds the cached table field and its column fields to the merged columns.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' ExcludeSchema branch: the schema text is read directly into this instance rather
            ' than through a scratch set.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is read only after the schema is in place, because the values load into the
        ' columns created or merged above.
        Me.GetSerializationData(info, context)
        ' The handlers are attached last, so the table additions and merges above never trigger
        ' SchemaChanged during construction.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Typed access to the single table. It returns the cached field, which is Nothing after a
    ''' removal or after a schema read without this table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property C_ZaiKeisanOutputGokei() As C_ZaiKeisanOutputGokeiDataTable
        Get
            Return Me.tableC_ZaiKeisanOutputGokei
        End Get
    End Property
    
    ''' <summary>
    ''' Overrides the base property with the private field, so InitClass and Clone control the
    ''' value. The base DataSet consults this property when it decides whether its serialized form
    ''' carries the schema.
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
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    ''' <summary>
    ''' Shadows the base collection only to mark it Hidden for designer serialization; it returns
    ''' the same collection object. ShouldSerializeTables returning False keeps the designer from
    ''' writing it as well.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    ''' <summary>
    ''' No relations are defined by InitClass, so this collection holds only what a merge or a
    ''' caller adds. Hidden visibility and ShouldSerializeRelations keep the designer from writing
    ''' it.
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
    ''' Hook that the base DataSet calls when a derived instance must build its own schema. It
    ''' reuses the InitClass path of the public constructor, so both produce the identical table
    ''' layout.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Clone copies the schema without rows. InitVars rebinds the clone's cached table and column
    ''' fields to the clone's own table. The serialization mode is copied by hand because the base
    ''' clone cannot see this class's private field.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As CZaiKeisanOutputGokeiData = CType(MyBase.Clone,CZaiKeisanOutputGokeiData)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning False for Tables and Relations keeps designer code serialization from emitting
    ''' these collections; InitClass recreates the table instead.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' XML read path used when this DataSet is read back as an IXmlSerializable. With an inline
    ''' schema it clears everything, loads schema and data into a scratch DataSet, wraps the named
    ''' table in the typed class, copies the DataSet settings and merges. Without an inline schema
    ''' it reads into the typed schema this instance already has and then rebinds the cached fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset clears the existing tables and rows first, so the merge below starts from an
            ' empty instance rather than layering the stream's schema over the one InitClass
            ' built.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' ReadXml on the scratch set reads both the inline schema and the rows, so the Merge
            ' below carries data as well as schema. In the constructor path, by contrast, rows
            ' come later from GetSerializationData.
            ds.ReadXml(reader)
            If (Not (ds.Tables("C_ZaiKeisanOutputGokei")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiKeisanOutputGokeiDataTable(ds.Tables("C_ZaiKeisanOutputGokei")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' No inline schema: rows are read into the existing typed columns, and InitVars then
            ' re-reads the table and column fields by name.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Produces this DataSet's schema as an XmlSchema object by writing it to a memory stream and
    ''' parsing it back. The position reset to zero is needed because the writer leaves the stream
    ''' at its end, where the reader would find nothing to parse.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Rebinds both the DataSet's table field and the table's column fields. It is used after
    ''' Clone, after merges, after XML reads and when the table is removed.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' With initTable False, only the table reference is refreshed. MyBase.Tables by name returns
    ''' Nothing when no table has that name. The CType throws InvalidCastException if a table of
    ''' that name exists but is a plain DataTable rather than the typed class.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableC_ZaiKeisanOutputGokei = CType(MyBase.Tables("C_ZaiKeisanOutputGokei"),C_ZaiKeisanOutputGokeiDataTable)
        If (initTable = true) Then
            ' The Nothing check lets this run after the table has been removed, leaving the field
            ' Nothing instead of failing.
            If (Not (Me.tableC_ZaiKeisanOutputGokei) Is Nothing) Then
                Me.tableC_ZaiKeisanOutputGokei.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Sets up a fresh instance. It names the set from TypeDataSetId, turns constraints on, creates
    ''' the typed table with its columns and key before adding it, and makes comparisons
    ''' case-sensitive. With CaseSensitive True, the ZeiritsuKbn values "a" and "A" count as
    ''' different keys, so rows with both values can coexist.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = TypeDataSetId
        Me.Prefix = ""
        ' With EnforceConstraints True, adding a second row with an existing ZeiritsuKbn throws
        ' ConstraintException at once rather than deferring the check.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableC_ZaiKeisanOutputGokei = New C_ZaiKeisanOutputGokeiDataTable()
        MyBase.Tables.Add(Me.tableC_ZaiKeisanOutputGokei)
        Me.CaseSensitive = true
    End Sub
    
    ''' <summary>
    ''' Keeps designers from serializing the typed table property; InitClass rebuilds the table
    ''' instead.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeC_ZaiKeisanOutputGokei() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Only removals trigger a rebind. After Tables.Remove of the typed table, InitVars sets the
    ''' cached field to Nothing, so C_ZaiKeisanOutputGokei returns Nothing rather than the detached
    ''' table. Additions are not handled here, which is why each path that adds the table calls
    ''' InitVars itself.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Schema provider named in the class attribute. It returns a complex type that is only a
    ''' sequence holding one wildcard element in this DataSet's namespace. Separately, it makes sure
    ''' the full schema taken from a new instance is in the caller's set. Each call builds a new
    ''' DataSet only to read its namespace and schema.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As CZaiKeisanOutputGokeiData = New CZaiKeisanOutputGokeiData()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' When the set already holds schemas for the same target namespace, each one is serialized
        ' and compared with this one byte by byte. The full schema is added only when no candidate
        ' passes the comparison.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' This DataSet's schema is written once into s1 and reused for every comparison;
                ' s2 holds one existing schema at a time.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' SetLength(0) empties s2 before each write, so bytes from a longer earlier
                    ' candidate cannot inflate the length test. For example, a 900-byte candidate
                    ' followed by a 700-byte one leaves s2 at 700 bytes, not 900.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Candidates of a different length are skipped without reading any bytes. Both
                    ' positions are rewound to zero because the writes left them at the end of the
                    ' stream.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Each pass reads one byte from each stream, and the loop stops when s1
                        ' reaches its end or a pair differs; the empty body is intended because
                        ' the condition does all the work. For example, equal 3-byte streams
                        ' advance to position 3 and exit, while a difference in the first byte
                        ' exits at position 1.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 is taken as a match, so the type is returned
                        ' without adding the schema again. The Finally block still closes both
                        ' streams on this early Return.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' Finally runs on the early Return inside the loop as well, so both memory streams
                ' are closed on every path out of the Try block.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when the namespace is new to the set or no candidate passed the comparison; the
        ' full schema is added and the wildcard type is returned.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Signature shared by the four typed row events. The handler receives the table as sender and
    ''' an argument carrying the typed row and the DataRowAction that caused the event.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub C_ZaiKeisanOutputGokeiRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiKeisanOutputGokeiRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class C_ZaiKeisanOutputGokeiDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiKeisanOutputGokeiRow)
        
        ''' <summary>
        ''' Column fields are assigned at two points in a table's life: InitClass creates them for a
        ''' new table, and InitVars re-reads them by name after cloning, merging or deserialization.
        ''' A field is Nothing if its column name is absent at that point. Row accessors that read
        ''' its ColumnName then throw NullReferenceException.
        ''' </summary>
        Private columnZeiritsu As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The key column. InitClass makes it non-null, unique and the primary key, and
        ''' FindByZeiritsuKbn relies on that key.
        ''' </summary>
        Private columnZeiritsuKbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Decimal column. Its name is used exactly as written here in the column, its accessors
        ''' and its null helpers.
        ''' </summary>
        Private columnNationalTexRate As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The only Boolean column; its typed getter goes through NullReplace.NBool instead of
        ''' NDec.
        ''' </summary>
        Private columnIsReducedTax As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' One of five String columns, together with ZeiritsuKbn, ZeinukiZeikomiKingakuName,
        ''' ZeinukiZeikomiKingakuKeisan and ShohizeigakuKeisan. Apart from IsReducedTax, the other
        ''' sixteen columns are Decimal.
        ''' </summary>
        Private columnShinKyuLabel As Global.System.Data.DataColumn
        
        Private columnZeinukiTorihikiKingaku As Global.System.Data.DataColumn
        
        Private columnZeinukiTorihikiShohizei As Global.System.Data.DataColumn
        
        Private columnZeikomiTorihikiKingaku As Global.System.Data.DataColumn
        
        Private columnZeikomiTorihikiFurikaeShohizei As Global.System.Data.DataColumn
        
        Private columnKazeiUriagedaka As Global.System.Data.DataColumn
        
        Private columnYushutsu As Global.System.Data.DataColumn
        
        Private columnHiKazeiYushutsu As Global.System.Data.DataColumn
        
        Private columnHikazei As Global.System.Data.DataColumn
        
        Private columnZeinukiZeikomiKingaku As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Fifteenth column in creation order. Its position determines which slot of the ItemArray
        ''' in AddC_ZaiKeisanOutputGokeiRow fills it.
        ''' </summary>
        Private columnZeinukiZeikomiKingakuName As Global.System.Data.DataColumn
        
        Private columnZeinukiZeikomiKingakuKeisan As Global.System.Data.DataColumn
        
        Private columnKazeiHyojungakuGokei As Global.System.Data.DataColumn
        
        Private columnShohizeigaku As Global.System.Data.DataColumn
        
        Private columnShohizeigakuKeisan As Global.System.Data.DataColumn
        
        Private columnKokuzei As Global.System.Data.DataColumn
        
        Private columnChihoShohizei As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Last column. Of the twenty-two columns InitClass creates, it sits at ordinal 21, the
        ''' final slot of the ItemArray built in AddC_ZaiKeisanOutputGokeiRow.
        ''' </summary>
        Private columnTokuteiKazeiShiire As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Public constructor. The table name is set before InitClass so the owning DataSet can
        ''' later find the table by that name in InitVars. BeginInit and EndInit bracket the column
        ''' and constraint setup.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "C_ZaiKeisanOutputGokei"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copy constructor used by the deserialization and XML read paths. It copies the name,
        ''' prefix and minimum capacity. It takes case sensitivity, locale and namespace only when
        ''' they differ from the source's DataSet, so settings the source merely inherited keep
        ''' following the new DataSet. It adds no columns; callers merge those in. The source must
        ''' belong to a DataSet, or the table.DataSet accesses throw NullReferenceException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names, so two CultureInfo objects for the
            ' same culture count as equal; if both are "en-US", no override is applied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Binary deserialization constructor: the base restores the columns and rows, then
        ''' InitVars binds the cached column fields to the restored columns. The DataSet's
        ''' InitVars(False) relies on this step having run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Column accessors return the cached fields. The row class reads ColumnName through them
        ''' on every get and set, so each field must be bound before rows are used.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeiritsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeiritsu
            End Get
        End Property
        
        ''' <summary>
        ''' Key column accessor. FindByZeiritsuKbn searches through the primary key rather than
        ''' through this property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeiritsuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeiritsuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NationalTexRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNationalTexRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsReducedTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsReducedTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShinKyuLabelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShinKyuLabel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeinukiTorihikiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeinukiTorihikiKingaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeinukiTorihikiShohizeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeinukiTorihikiShohizei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeikomiTorihikiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeikomiTorihikiKingaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeikomiTorihikiFurikaeShohizeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeikomiTorihikiFurikaeShohizei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriagedakaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriagedaka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YushutsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYushutsu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HiKazeiYushutsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHiKazeiYushutsu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HikazeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikazei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeinukiZeikomiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeinukiZeikomiKingaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeinukiZeikomiKingakuNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeinukiZeikomiKingakuName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeinukiZeikomiKingakuKeisanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeinukiZeikomiKingakuKeisan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiHyojungakuGokeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiHyojungakuGokei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShohizeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShohizeigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShohizeigakuKeisanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShohizeigakuKeisan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KokuzeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKokuzei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChihoShohizeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoShohizei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokuteiKazeiShiireColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokuteiKazeiShiire
            End Get
        End Property
        
        ''' <summary>
        ''' Same as Rows.Count, and zero for an empty table; Browsable False hides it from property
        ''' grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Indexes rows by position in Rows, from 0 to Count - 1; an index outside that range
        ''' throws IndexOutOfRangeException from the collection. The cast succeeds because
        ''' NewRowFromBuilder makes every row of this table a C_ZaiKeisanOutputGokeiRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiKeisanOutputGokeiRow
            Get
                Return CType(Me.Rows(index),C_ZaiKeisanOutputGokeiRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from OnRowChanging after the base class has run its own handling, and only when
        ''' at least one handler is attached.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiKeisanOutputGokeiRowChanging As C_ZaiKeisanOutputGokeiRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowChanged after the untyped RowChanged handling of the base class.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiKeisanOutputGokeiRowChanged As C_ZaiKeisanOutputGokeiRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting before the row's state changes, after the base handling.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiKeisanOutputGokeiRowDeleting As C_ZaiKeisanOutputGokeiRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted once the base has completed the delete.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiKeisanOutputGokeiRowDeleted As C_ZaiKeisanOutputGokeiRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row obtained from this table's NewC_ZaiKeisanOutputGokeiRow. Rows.Add enforces
        ''' the key: a DBNull ZeiritsuKbn throws NoNullAllowedException, a value already present
        ''' throws ConstraintException, and a row already in a table throws ArgumentException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddC_ZaiKeisanOutputGokeiRow(ByVal row As C_ZaiKeisanOutputGokeiRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and adds a row in one call. Values are assigned by position through
        ''' ItemArray, so the argument order must follow the column order of InitClass exactly; for
        ''' example, the third value, NationalTexRate, lands in ordinal 2. Setting ItemArray on the
        ''' detached row checks no key. A duplicate ZeiritsuKbn surfaces only at Rows.Add, and no
        ''' row is returned then.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddC_ZaiKeisanOutputGokeiRow( _
                    ByVal Zeiritsu As Decimal,  _
                    ByVal ZeiritsuKbn As String,  _
                    ByVal NationalTexRate As Decimal,  _
                    ByVal IsReducedTax As Boolean,  _
                    ByVal ShinKyuLabel As String,  _
                    ByVal ZeinukiTorihikiKingaku As Decimal,  _
                    ByVal ZeinukiTorihikiShohizei As Decimal,  _
                    ByVal ZeikomiTorihikiKingaku As Decimal,  _
                    ByVal ZeikomiTorihikiFurikaeShohizei As Decimal,  _
                    ByVal KazeiUriagedaka As Decimal,  _
                    ByVal Yushutsu As Decimal,  _
                    ByVal HiKazeiYushutsu As Decimal,  _
                    ByVal Hikazei As Decimal,  _
                    ByVal ZeinukiZeikomiKingaku As Decimal,  _
                    ByVal ZeinukiZeikomiKingakuName As String,  _
                    ByVal ZeinukiZeikomiKingakuKeisan As String,  _
                    ByVal KazeiHyojungakuGokei As Decimal,  _
                    ByVal Shohizeigaku As Decimal,  _
                    ByVal ShohizeigakuKeisan As String,  _
                    ByVal Kokuzei As Decimal,  _
                    ByVal ChihoShohizei As Decimal,  _
                    ByVal TokuteiKazeiShiire As Decimal) As C_ZaiKeisanOutputGokeiRow
            Dim rowC_ZaiKeisanOutputGokeiRow As C_ZaiKeisanOutputGokeiRow = CType(Me.NewRow,C_ZaiKeisanOutputGokeiRow)
            ' This order mirrors the column creation order. Inserting a new column in InitClass
            ' without putting its value at the same position here shifts every later value into
            ' the wrong column.
            Dim columnValuesArray() As Object = New Object() {Zeiritsu, ZeiritsuKbn, NationalTexRate, IsReducedTax, ShinKyuLabel, ZeinukiTorihikiKingaku, ZeinukiTorihikiShohizei, ZeikomiTorihikiKingaku, ZeikomiTorihikiFurikaeShohizei, KazeiUriagedaka, Yushutsu, HiKazeiYushutsu, Hikazei, ZeinukiZeikomiKingaku, ZeinukiZeikomiKingakuName, ZeinukiZeikomiKingakuKeisan, KazeiHyojungakuGokei, Shohizeigaku, ShohizeigakuKeisan, Kokuzei, ChihoShohizei, TokuteiKazeiShiire}
            rowC_ZaiKeisanOutputGokeiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowC_ZaiKeisanOutputGokeiRow)
            Return rowC_ZaiKeisanOutputGokeiRow
        End Function
        
        ''' <summary>
        ''' Looks up by primary key, which works because the unique constraint on ZeiritsuKbn was
        ''' created as the primary key. Returns Nothing when no row matches. Matching is
        ''' case-sensitive, so searching for "a" does not find a row keyed "A".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByZeiritsuKbn(ByVal ZeiritsuKbn As String) As C_ZaiKeisanOutputGokeiRow
            Return CType(Me.Rows.Find(New Object() {ZeiritsuKbn}),C_ZaiKeisanOutputGokeiRow)
        End Function
        
        ''' <summary>
        ''' Returns a copy of the schema without rows. InitVars then re-reads the clone's column
        ''' fields by name, so they match the columns the clone actually holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As C_ZaiKeisanOutputGokeiDataTable = CType(MyBase.Clone,C_ZaiKeisanOutputGokeiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base class uses this when it needs an empty instance of this type, as in Clone. The
        ''' new table runs InitClass, so it already holds all columns and the key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New C_ZaiKeisanOutputGokeiDataTable()
        End Function
        
        ''' <summary>
        ''' Re-reads every column field by name. Columns by name returns Nothing for a missing name,
        ''' so that field becomes Nothing instead of throwing here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnZeiritsu = MyBase.Columns("Zeiritsu")
            Me.columnZeiritsuKbn = MyBase.Columns("ZeiritsuKbn")
            Me.columnNationalTexRate = MyBase.Columns("NationalTexRate")
            Me.columnIsReducedTax = MyBase.Columns("IsReducedTax")
            Me.columnShinKyuLabel = MyBase.Columns("ShinKyuLabel")
            Me.columnZeinukiTorihikiKingaku = MyBase.Columns("ZeinukiTorihikiKingaku")
            Me.columnZeinukiTorihikiShohizei = MyBase.Columns("ZeinukiTorihikiShohizei")
            Me.columnZeikomiTorihikiKingaku = MyBase.Columns("ZeikomiTorihikiKingaku")
            Me.columnZeikomiTorihikiFurikaeShohizei = MyBase.Columns("ZeikomiTorihikiFurikaeShohizei")
            Me.columnKazeiUriagedaka = MyBase.Columns("KazeiUriagedaka")
            Me.columnYushutsu = MyBase.Columns("Yushutsu")
            Me.columnHiKazeiYushutsu = MyBase.Columns("HiKazeiYushutsu")
            Me.columnHikazei = MyBase.Columns("Hikazei")
            Me.columnZeinukiZeikomiKingaku = MyBase.Columns("ZeinukiZeikomiKingaku")
            Me.columnZeinukiZeikomiKingakuName = MyBase.Columns("ZeinukiZeikomiKingakuName")
            Me.columnZeinukiZeikomiKingakuKeisan = MyBase.Columns("ZeinukiZeikomiKingakuKeisan")
            Me.columnKazeiHyojungakuGokei = MyBase.Columns("KazeiHyojungakuGokei")
            Me.columnShohizeigaku = MyBase.Columns("Shohizeigaku")
            Me.columnShohizeigakuKeisan = MyBase.Columns("ShohizeigakuKeisan")
            Me.columnKokuzei = MyBase.Columns("Kokuzei")
            Me.columnChihoShohizei = MyBase.Columns("ChihoShohizei")
            Me.columnTokuteiKazeiShiire = MyBase.Columns("TokuteiKazeiShiire")
        End Sub
        
        ''' <summary>
        ''' Creates the twenty-two columns in a fixed order that defines their ordinals, then sets
        ''' up the key. The key is a unique constraint flagged as primary key, with AllowDBNull
        ''' False and Unique True on ZeiritsuKbn, and CaseSensitive True makes key comparison exact.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnZeiritsu = New Global.System.Data.DataColumn("Zeiritsu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeiritsu)
            Me.columnZeiritsuKbn = New Global.System.Data.DataColumn("ZeiritsuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeiritsuKbn)
            Me.columnNationalTexRate = New Global.System.Data.DataColumn("NationalTexRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNationalTexRate)
            Me.columnIsReducedTax = New Global.System.Data.DataColumn("IsReducedTax", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsReducedTax)
            Me.columnShinKyuLabel = New Global.System.Data.DataColumn("ShinKyuLabel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShinKyuLabel)
            Me.columnZeinukiTorihikiKingaku = New Global.System.Data.DataColumn("ZeinukiTorihikiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeinukiTorihikiKingaku)
            Me.columnZeinukiTorihikiShohizei = New Global.System.Data.DataColumn("ZeinukiTorihikiShohizei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeinukiTorihikiShohizei)
            Me.columnZeikomiTorihikiKingaku = New Global.System.Data.DataColumn("ZeikomiTorihikiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeikomiTorihikiKingaku)
            Me.columnZeikomiTorihikiFurikaeShohizei = New Global.System.Data.DataColumn("ZeikomiTorihikiFurikaeShohizei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeikomiTorihikiFurikaeShohizei)
            Me.columnKazeiUriagedaka = New Global.System.Data.DataColumn("KazeiUriagedaka", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriagedaka)
            Me.columnYushutsu = New Global.System.Data.DataColumn("Yushutsu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYushutsu)
            Me.columnHiKazeiYushutsu = New Global.System.Data.DataColumn("HiKazeiYushutsu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHiKazeiYushutsu)
            Me.columnHikazei = New Global.System.Data.DataColumn("Hikazei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikazei)
            Me.columnZeinukiZeikomiKingaku = New Global.System.Data.DataColumn("ZeinukiZeikomiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeinukiZeikomiKingaku)
            Me.columnZeinukiZeikomiKingakuName = New Global.System.Data.DataColumn("ZeinukiZeikomiKingakuName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeinukiZeikomiKingakuName)
            Me.columnZeinukiZeikomiKingakuKeisan = New Global.System.Data.DataColumn("ZeinukiZeikomiKingakuKeisan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeinukiZeikomiKingakuKeisan)
            Me.columnKazeiHyojungakuGokei = New Global.System.Data.DataColumn("KazeiHyojungakuGokei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiHyojungakuGokei)
            Me.columnShohizeigaku = New Global.System.Data.DataColumn("Shohizeigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizeigaku)
            Me.columnShohizeigakuKeisan = New Global.System.Data.DataColumn("ShohizeigakuKeisan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizeigakuKeisan)
            Me.columnKokuzei = New Global.System.Data.DataColumn("Kokuzei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKokuzei)
            Me.columnChihoShohizei = New Global.System.Data.DataColumn("ChihoShohizei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChihoShohizei)
            Me.columnTokuteiKazeiShiire = New Global.System.Data.DataColumn("TokuteiKazeiShiire", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokuteiKazeiShiire)
            ' The third argument marks Constraint1 as the primary key, which Rows.Find in
            ' FindByZeiritsuKbn needs; without a primary key, Find throws
            ' MissingPrimaryKeyException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnZeiritsuKbn}, true))
            Me.columnZeiritsuKbn.AllowDBNull = false
            Me.columnZeiritsuKbn.Unique = true
            Me.CaseSensitive = true
        End Sub
        
        ''' <summary>
        ''' Creates a detached row in which every column starts as DBNull, since no defaults are
        ''' set. ZeiritsuKbn must be given a value before the row goes to
        ''' AddC_ZaiKeisanOutputGokeiRow, or Rows.Add rejects it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewC_ZaiKeisanOutputGokeiRow() As C_ZaiKeisanOutputGokeiRow
            Return CType(Me.NewRow,C_ZaiKeisanOutputGokeiRow)
        End Function
        
        ''' <summary>
        ''' The base calls this for every new row, so all rows of this table are the typed row
        ''' class, and the casts in Item, Find and the event overrides succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New C_ZaiKeisanOutputGokeiRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base which row type this table holds, matching what NewRowFromBuilder creates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(C_ZaiKeisanOutputGokeiRow)
        End Function
        
        ''' <summary>
        ''' Each event override runs the base handling first, so the untyped event fires before the
        ''' typed one. The typed event is raised only when a handler is attached, with e.Row cast to
        ''' the typed row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.C_ZaiKeisanOutputGokeiRowChangedEvent) Is Nothing) Then
                RaiseEvent C_ZaiKeisanOutputGokeiRowChanged(Me, New C_ZaiKeisanOutputGokeiRowChangeEvent(CType(e.Row,C_ZaiKeisanOutputGokeiRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern for the changing notification. A handler that throws here stops the change,
        ''' because the exception reaches the code that was modifying the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.C_ZaiKeisanOutputGokeiRowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiKeisanOutputGokeiRowChanging(Me, New C_ZaiKeisanOutputGokeiRowChangeEvent(CType(e.Row,C_ZaiKeisanOutputGokeiRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern after deletion; reading columns of the deleted row through the typed
        ''' accessors throws DeletedRowInaccessibleException, so handlers should use the Action and
        ''' the row reference only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ZaiKeisanOutputGokeiRowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiKeisanOutputGokeiRowDeleted(Me, New C_ZaiKeisanOutputGokeiRowChangeEvent(CType(e.Row,C_ZaiKeisanOutputGokeiRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern before deletion, while the row's current values can still be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ZaiKeisanOutputGokeiRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiKeisanOutputGokeiRowDeleting(Me, New C_ZaiKeisanOutputGokeiRowChangeEvent(CType(e.Row,C_ZaiKeisanOutputGokeiRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove deletes the row and takes it out of the collection at once, so no row in the
        ''' Deleted state remains to record the removal.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveC_ZaiKeisanOutputGokeiRow(ByVal row As C_ZaiKeisanOutputGokeiRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for the table type alone. The returned type is a sequence of any number
        ''' of XML Schema elements, processed laxly, followed by one diffgram element. It also
        ''' carries two fixed attributes naming this DataSet's namespace and the table class. The
        ''' full DataSet schema is then added to the set with the same comparison as in
        ''' GetTypedDataSetSchema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CZaiKeisanOutputGokeiData = New CZaiKeisanOutputGokeiData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the schema part appear any number
            ' of times, including not at all.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 requires the diffgram element that carries the rows.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "C_ZaiKeisanOutputGokeiDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Same check as in GetTypedDataSetSchema: candidates in the target namespace are
            ' serialized and compared by length, then byte by byte.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Stops at the end of s1 or at the first differing byte pair; the test
                            ' below then reads reaching the end of s1 as a match.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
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
            ' Adds the full DataSet schema when the namespace was new or no candidate matched,
            ' then returns the table type.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class C_ZaiKeisanOutputGokeiRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed table cached at construction. Every accessor reaches its column through it, and a
        ''' row's Table does not change during its life, so the cache stays valid.
        ''' </summary>
        Private tableC_ZaiKeisanOutputGokei As C_ZaiKeisanOutputGokeiDataTable
        
        ''' <summary>
        ''' Rows are created only through the table's NewRowFromBuilder, which supplies the builder.
        ''' The constructor is Friend, so code outside the assembly cannot build a row directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiKeisanOutputGokei = CType(Me.Table,C_ZaiKeisanOutputGokeiDataTable)
        End Sub
        
        ''' <summary>
        ''' The N-prefixed properties give untyped access. The getter returns the stored object as
        ''' it is, DBNull included, and the setter passes any object to the column, which converts
        ''' it to the column type or throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeiritsu() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputGokei.ZeiritsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputGokei.ZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed getter: the stored value goes through NullReplace.NDec and is then cast to
        ''' Decimal. An InvalidCastException on that path is rethrown as StrongTypingException,
        ''' whose message names the table and column and says the value is DBNull. IsZeiritsuNull
        ''' reads the raw value without going through NDec.
        ''' </summary>
        Public Property Zeiritsu() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiKeisanOutputGokei.ZeiritsuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputGokei' にある列 'Zeiritsu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' The setter stores the Decimal directly; to store DBNull, use SetZeiritsuNull or
                ' the untyped NZeiritsu.
                Me(Me.tableC_ZaiKeisanOutputGokei.ZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeiritsuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputGokei.ZeiritsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputGokei.ZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike the other typed getters, this one has no Try block, so an InvalidCastException
        ''' from the NStr path reaches the caller unwrapped. Once the row is in the table, this
        ''' column cannot hold DBNull.
        ''' </summary>
        Public Property ZeiritsuKbn() As String
            Get
                Return CType(NullReplace.NStr(Me(Me.tableC_ZaiKeisanOutputGokei.ZeiritsuKbnColumn.ColumnName)),String)
            End Get
            Set
                ' On an attached row, setting a value another row already uses throws
                ' ConstraintException at once, because the key is enforced on every change.
                Me(Me.tableC_ZaiKeisanOutputGokei.ZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNationalTexRate() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputGokei.NationalTexRateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputGokei.NationalTexRateColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal getter through NDec, with the same StrongTypingException wrapping as Zeiritsu;
        ''' the setter stores the value unchanged.
        ''' </summary>
        Public Property NationalTexRate() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiKeisanOutputGokei.NationalTexRateColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputGokei' にある列 'NationalTexRate' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputGokei.NationalTexRateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsReducedTax() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputGokei.IsReducedTaxColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputGokei.IsReducedTaxColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads through NullReplace.NBool and casts to Boolean. The Catch converts only
        ''' InvalidCastException, so any other exception from the helper passes through unwrapped.
        ''' </summary>
        Public Property IsReducedTax() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableC_ZaiKeisanOutputGokei.IsReducedTaxColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputGokei' にある列 'IsReducedTax' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputGokei.IsReducedTaxColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShinKyuLabel() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputGokei.ShinKyuLabelColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputGokei.ShinKyuLabelColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String getter through NStr. It keeps the Try block, unlike ZeiritsuKbn, because this
        ''' column allows DBNull.
        ''' </summary>
        Public Property ShinKyuLabel() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableC_ZaiKeisanOutputGokei.ShinKyuLabelColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputGokei' にある列 'ShinKyuLabel' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputGokei.ShinKyuLabelColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeinukiTorihikiKingaku() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputGokei.ZeinukiTorihikiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputGokei.ZeinukiTorihikiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal getter through NDec. Any InvalidCastException becomes a StrongTypingException
        ''' whose message names this column.
        ''' </summary>
        Public Property ZeinukiTorihikiKingaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiKeisanOutputGokei.ZeinukiTorihikiKingakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputGokei' にある列 'ZeinukiTorihikiKingaku' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputGokei.ZeinukiTorihikiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeinukiTorihikiShohizei() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputGokei.ZeinukiTorihikiShohizeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputGokei.ZeinukiTorihikiShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeinukiTorihikiShohizei() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiKeisanOutputGokei.ZeinukiTorihikiShohizeiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputGokei' にある列 'ZeinukiTorihikiShohizei' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputGokei.ZeinukiTorihikiShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeikomiTorihikiKingaku() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputGokei.ZeikomiTorihikiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputGokei.ZeikomiTorihikiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same NDec pattern; the original InvalidCastException is kept as the inner exception of
        ''' the StrongTypingException.
        ''' </summary>
        Public Property ZeikomiTorihikiKingaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiKeisanOutputGokei.ZeikomiTorihikiKingakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputGokei' にある列 'ZeikomiTorihikiKingaku' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputGokei.ZeikomiTorihikiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeikomiTorihikiFurikaeShohizei() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputGokei.ZeikomiTorihikiFurikaeShohizeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputGokei.ZeikomiTorihikiFurikaeShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeikomiTorihikiFurikaeShohizei() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiKeisanOutputGokei.ZeikomiTorihikiFurikaeShohizeiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputGokei' にある列 'ZeikomiTorihikiFurikaeShohize"& _ 
                            "i' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputGokei.ZeikomiTorihikiFurikaeShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriagedaka() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputGokei.KazeiUriagedakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputGokei.KazeiUriagedakaColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same NDec pattern. The untyped NKazeiUriagedaka is the way to see the raw stored object,
        ''' DBNull included.
        ''' </summary>
        Public Property KazeiUriagedaka() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiKeisanOutputGokei.KazeiUriagedakaColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputGokei' にある列 'KazeiUriagedaka' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputGokei.KazeiUriagedakaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYushutsu() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputGokei.YushutsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputGokei.YushutsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Yushutsu() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiKeisanOutputGokei.YushutsuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputGokei' にある列 'Yushutsu' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputGokei.YushutsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHiKazeiYushutsu() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputGokei.HiKazeiYushutsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputGokei.HiKazeiYushutsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HiKazeiYushutsu() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiKeisanOutputGokei.HiKazeiYushutsuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputGokei' にある列 'HiKazeiYushutsu' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputGokei.HiKazeiYushutsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikazei() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputGokei.HikazeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputGokei.HikazeiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same NDec pattern; the error text is built from two literals joined with an empty one,
        ''' which yields the same message shape as the other columns.
        ''' </summary>
        Public Property Hikazei() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiKeisanOutputGokei.HikazeiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputGokei' にある列 'Hikazei' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputGokei.HikazeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeinukiZeikomiKingaku() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputGokei.ZeinukiZeikomiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputGokei.ZeinukiZeikomiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeinukiZeikomiKingaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiKeisanOutputGokei.ZeinukiZeikomiKingakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputGokei' にある列 'ZeinukiZeikomiKingaku' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputGokei.ZeinukiZeikomiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeinukiZeikomiKingakuName() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputGokei.ZeinukiZeikomiKingakuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputGokei.ZeinukiZeikomiKingakuNameColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String getter through NStr, wrapping InvalidCastException in StrongTypingException like
        ''' the Decimal getters.
        ''' </summary>
        Public Property ZeinukiZeikomiKingakuName() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableC_ZaiKeisanOutputGokei.ZeinukiZeikomiKingakuNameColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputGokei' にある列 'ZeinukiZeikomiKingakuName' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputGokei.ZeinukiZeikomiKingakuNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeinukiZeikomiKingakuKeisan() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputGokei.ZeinukiZeikomiKingakuKeisanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputGokei.ZeinukiZeikomiKingakuKeisanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeinukiZeikomiKingakuKeisan() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableC_ZaiKeisanOutputGokei.ZeinukiZeikomiKingakuKeisanColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputGokei' にある列 'ZeinukiZeikomiKingakuKeisan' "& _ 
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputGokei.ZeinukiZeikomiKingakuKeisanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiHyojungakuGokei() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputGokei.KazeiHyojungakuGokeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputGokei.KazeiHyojungakuGokeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiHyojungakuGokei() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiKeisanOutputGokei.KazeiHyojungakuGokeiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputGokei' にある列 'KazeiHyojungakuGokei' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputGokei.KazeiHyojungakuGokeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeigaku() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputGokei.ShohizeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputGokei.ShohizeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same NDec pattern; the setter writes through the cached column's name, so it raises the
        ''' table's row events when the row is attached.
        ''' </summary>
        Public Property Shohizeigaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiKeisanOutputGokei.ShohizeigakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputGokei' にある列 'Shohizeigaku' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputGokei.ShohizeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeigakuKeisan() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputGokei.ShohizeigakuKeisanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputGokei.ShohizeigakuKeisanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShohizeigakuKeisan() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableC_ZaiKeisanOutputGokei.ShohizeigakuKeisanColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputGokei' にある列 'ShohizeigakuKeisan' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputGokei.ShohizeigakuKeisanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKokuzei() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputGokei.KokuzeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputGokei.KokuzeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Kokuzei() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiKeisanOutputGokei.KokuzeiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputGokei' にある列 'Kokuzei' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputGokei.KokuzeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoShohizei() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputGokei.ChihoShohizeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputGokei.ChihoShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same NDec pattern, with the StrongTypingException message naming ChihoShohizei.
        ''' </summary>
        Public Property ChihoShohizei() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiKeisanOutputGokei.ChihoShohizeiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputGokei' にある列 'ChihoShohizei' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputGokei.ChihoShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokuteiKazeiShiire() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputGokei.TokuteiKazeiShiireColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputGokei.TokuteiKazeiShiireColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same NDec pattern for the last column, ordinal 21.
        ''' </summary>
        Public Property TokuteiKazeiShiire() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiKeisanOutputGokei.TokuteiKazeiShiireColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputGokei' にある列 'TokuteiKazeiShiire' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputGokei.TokuteiKazeiShiireColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNull reads the raw stored value, independently of the NullReplace helper the typed
        ''' getter uses. ZeiritsuKbn has no such pair because its column never accepts DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeiritsuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputGokei.ZeiritsuColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Writes DBNull, after which IsZeiritsuNull returns True. For an attached row, the change
        ''' raises the table's changing and changed events.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeiritsuNull()
            Me(Me.tableC_ZaiKeisanOutputGokei.ZeiritsuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNationalTexRateNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputGokei.NationalTexRateColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNationalTexRateNull()
            Me(Me.tableC_ZaiKeisanOutputGokei.NationalTexRateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests the Boolean column for DBNull without going through NBool.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIsReducedTaxNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputGokei.IsReducedTaxColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIsReducedTaxNull()
            Me(Me.tableC_ZaiKeisanOutputGokei.IsReducedTaxColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests the raw string value for DBNull; an empty string stored in the column is not
        ''' DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShinKyuLabelNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputGokei.ShinKyuLabelColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShinKyuLabelNull()
            Me(Me.tableC_ZaiKeisanOutputGokei.ShinKyuLabelColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeinukiTorihikiKingakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputGokei.ZeinukiTorihikiKingakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeinukiTorihikiKingakuNull()
            Me(Me.tableC_ZaiKeisanOutputGokei.ZeinukiTorihikiKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeinukiTorihikiShohizeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputGokei.ZeinukiTorihikiShohizeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeinukiTorihikiShohizeiNull()
            Me(Me.tableC_ZaiKeisanOutputGokei.ZeinukiTorihikiShohizeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeikomiTorihikiKingakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputGokei.ZeikomiTorihikiKingakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeikomiTorihikiKingakuNull()
            Me(Me.tableC_ZaiKeisanOutputGokei.ZeikomiTorihikiKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeikomiTorihikiFurikaeShohizeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputGokei.ZeikomiTorihikiFurikaeShohizeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeikomiTorihikiFurikaeShohizeiNull()
            Me(Me.tableC_ZaiKeisanOutputGokei.ZeikomiTorihikiFurikaeShohizeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriagedakaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputGokei.KazeiUriagedakaColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriagedakaNull()
            Me(Me.tableC_ZaiKeisanOutputGokei.KazeiUriagedakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYushutsuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputGokei.YushutsuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYushutsuNull()
            Me(Me.tableC_ZaiKeisanOutputGokei.YushutsuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHiKazeiYushutsuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputGokei.HiKazeiYushutsuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHiKazeiYushutsuNull()
            Me(Me.tableC_ZaiKeisanOutputGokei.HiKazeiYushutsuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHikazeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputGokei.HikazeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHikazeiNull()
            Me(Me.tableC_ZaiKeisanOutputGokei.HikazeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeinukiZeikomiKingakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputGokei.ZeinukiZeikomiKingakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeinukiZeikomiKingakuNull()
            Me(Me.tableC_ZaiKeisanOutputGokei.ZeinukiZeikomiKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeinukiZeikomiKingakuNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputGokei.ZeinukiZeikomiKingakuNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeinukiZeikomiKingakuNameNull()
            Me(Me.tableC_ZaiKeisanOutputGokei.ZeinukiZeikomiKingakuNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeinukiZeikomiKingakuKeisanNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputGokei.ZeinukiZeikomiKingakuKeisanColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeinukiZeikomiKingakuKeisanNull()
            Me(Me.tableC_ZaiKeisanOutputGokei.ZeinukiZeikomiKingakuKeisanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiHyojungakuGokeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputGokei.KazeiHyojungakuGokeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiHyojungakuGokeiNull()
            Me(Me.tableC_ZaiKeisanOutputGokei.KazeiHyojungakuGokeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShohizeigakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputGokei.ShohizeigakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShohizeigakuNull()
            Me(Me.tableC_ZaiKeisanOutputGokei.ShohizeigakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShohizeigakuKeisanNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputGokei.ShohizeigakuKeisanColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShohizeigakuKeisanNull()
            Me(Me.tableC_ZaiKeisanOutputGokei.ShohizeigakuKeisanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Raw DBNull test for Kokuzei, independent of what the typed getter returns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKokuzeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputGokei.KokuzeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKokuzeiNull()
            Me(Me.tableC_ZaiKeisanOutputGokei.KokuzeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChihoShohizeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputGokei.ChihoShohizeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChihoShohizeiNull()
            Me(Me.tableC_ZaiKeisanOutputGokei.ChihoShohizeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokuteiKazeiShiireNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputGokei.TokuteiKazeiShiireColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to the last column; the typed TokuteiKazeiShiire getter then reads it
        ''' through NDec.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokuteiKazeiShiireNull()
            Me(Me.tableC_ZaiKeisanOutputGokei.TokuteiKazeiShiireColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class C_ZaiKeisanOutputGokeiRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Row the event concerns, as passed by the table's event overrides; for the deleted event
        ''' it refers to a row whose values can no longer be read.
        ''' </summary>
        Private eventRow As C_ZaiKeisanOutputGokeiRow
        
        ''' <summary>
        ''' The DataRowAction reported by the base event, such as Add, Change or Delete.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the pair unchanged; the table's On… overrides create one instance per raised
        ''' typed event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As C_ZaiKeisanOutputGokeiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the typed row stored at construction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As C_ZaiKeisanOutputGokeiRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the action stored at construction, letting one handler tell an Add apart from a
        ''' Change or a Delete.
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
