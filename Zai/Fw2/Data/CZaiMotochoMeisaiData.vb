' Holds general-ledger detail lines in a DataSet subclass with one table, C_ZaiMotochoMeisai. That
' table has 24 columns and is keyed by the pair TotalPage and Row. CZaiMotochoMeisaiData builds
' the table in InitClass and keeps a field that points at it. InitVars binds that field again by
' name after cloning, deserializing, reading XML or removing a table. The nested table class
' creates the columns, the key and the typed row events, and its own InitVars binds its column
' fields the same way. Rows read and write cells by column name and convert typed reads through
' NullReplace.
Option Strict Off
Option Explicit On

'''<summary>
'''総勘定元帳明細
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CZaiMotochoMeisaiData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class CZaiMotochoMeisaiData
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Equals the DataSetName set in InitClass and the XmlRoot name of this class.
    ''' </summary>
    Public Const TypeDataSetId As String = "CZaiMotochoMeisaiData"
    
    ''' <summary>
    ''' Set by InitClass and InitVars. Every typed access to the table goes through this field.
    ''' </summary>
    Private tableC_ZaiMotochoMeisai As C_ZaiMotochoMeisaiDataTable
    
    ''' <summary>
    ''' The default is IncludeSchema, so serialized forms carry the schema along with the rows.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Creates an empty dataset whose single table already has all 24 columns and the key. Typed
    ''' access works as soon as construction ends, with no InitVars call: Tables.Count is 1 and
    ''' C_ZaiMotochoMeisai.Count is 0.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        ' The base constructor leaves Tables and Relations empty. The typed schema appears only
        ' when InitClass runs below, so nothing may use the table field before that call.
        MyBase.New
        ' BeginInit and EndInit bracket InitClass, so the schema is built as one initialization.
        Me.BeginInit
        ' InitClass assigns tableC_ZaiMotochoMeisai while it creates the table, so this path needs
        ' no InitVars. The table's own constructor has already bound its column fields.
        Me.InitClass
        ' SchemaChanged binds the table field again when a table is removed later, for example by
        ' Reset or Tables.Remove.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        ' This dataset defines no relations, so this handler fires only for relations a caller
        ' adds or removes. A removed relation still runs InitVars, which then binds the same table
        ' again.
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        ' No Try surrounds these steps. An exception from InitClass leaves the constructor before
        ' EndInit, and no instance is returned to the caller.
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Rebuilds an instance from an ISerializable stream. The binary and the XML remoting formats
    ''' take separate routes below, and both finish by attaching the schema-change handlers to the
    ''' final tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' When the stream uses the XML remoting format, passing false as the third argument makes
        ' the base read neither schema nor rows, and the code below does both. In the binary
        ' format the base restores tables and rows itself whatever this flag says.
        MyBase.New(info, context, false)
        ' IsBinarySerialized reads the remoting format the sender recorded in info. The route
        ' taken therefore follows how the data was written, not how this instance is set up.
        If (Me.IsBinarySerialized(info, context) = true) Then
            ' In binary form the base constructor has already rebuilt the tables. The typed table
            ' was rebuilt through its own serialization constructor, which binds its own columns.
            ' Only the dataset's table field needs binding here, so false is passed.
            Me.InitVars(false)
            ' One delegate instance serves both collections, as in the public constructor, so
            ' Tables and Relations changes go to the same SchemaChanged method.
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            ' Handlers are attached last, once the tables are final. A later removal of a table
            ' then binds the field again through SchemaChanged.
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            ' Everything after this point reads the XML form, with its XmlSchema entry and XML
            ' rows. The binary route must stop here so that none of it runs on binary data.
            Return
        End If
        ' The schema string is read for both modes. With ExcludeSchema it is loaded straight into
        ' this instance below.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' The mode is the one the sender wrote into info. This instance's own
        ' SchemaSerializationMode field plays no part in the choice.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' A plain DataSet serves as scratch space. The incoming schema can then be checked for
            ' the table before anything is added to this instance.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' If strSchema is not well-formed XML, the reader throws here, and deserialization
            ' fails before any table is added to this instance.
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' When the incoming schema has no C_ZaiMotochoMeisai table, no typed table is created.
            ' Merge may still bring other tables in as plain DataTables, and InitVars later leaves
            ' the typed field Nothing.
            If (Not (ds.Tables("C_ZaiMotochoMeisai")) Is Nothing) Then
                ' The wrapper constructor copies only table-level settings such as name, prefix
                ' and minimum capacity, and adds no columns. The columns reach this typed table
                ' through the Merge below, because MissingSchemaAction.Add is passed.
                MyBase.Tables.Add(New C_ZaiMotochoMeisaiDataTable(ds.Tables("C_ZaiMotochoMeisai")))
            End If
            ' Dataset-wide settings are taken from the incoming schema before Merge runs.
            ' EnforceConstraints in particular then decides whether a duplicate TotalPage and Row
            ' pair in later data throws.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            ' Both key columns are Integer, so CaseSensitive and Locale do not affect the key
            ' check. They matter for Select, filters and sorts on the String columns.
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Here ds holds the schema only, so the merge supplies the columns and any tables this
            ' instance lacks. It must follow the Tables.Add above, so that C_ZaiMotochoMeisai ends
            ' up as the typed table and not as a plain DataTable. Rows are loaded afterwards by
            ' GetSerializationData.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' InitVars with its default of true binds both the table field and the table's column
            ' fields. Until it runs, the column fields of the wrapped table are Nothing, and every
            ' typed row accessor would throw NullReferenceException.
            Me.InitVars
        Else
            ' Here no schema travels with the data. For this mode the base constructor has already
            ' called InitializeDerivedDataSet, so tableC_ZaiMotochoMeisai already points at the
            ' typed table built there, and no InitVars follows.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Rows are read only now, after the schema and the typed table exist, so each row is built
        ' through NewRowFromBuilder as a C_ZaiMotochoMeisaiRow.
        Me.GetSerializationData(info, context)
        ' As in the binary path, the handlers go on only after the schema and rows are in place.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        ' The binary route attaches through Me.Tables and this one through MyBase.Tables. Both
        ' refer to the same collection, because the Tables property returns MyBase.Tables.
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Returns the cached field and does not look the table up. It is only as current as the last
    ''' InitClass or InitVars run. Browsable false hides it from property grids, and Content tells
    ''' designers to persist its contents, not the reference.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property C_ZaiMotochoMeisai() As C_ZaiMotochoMeisaiDataTable
        Get
            ' This is Nothing when the table was removed or when a loaded schema did not contain
            ' it.
            Return Me.tableC_ZaiMotochoMeisai
        End Get
    End Property
    
    ''' <summary>
    ''' Overrides the base property with a field of this class. A caller sets it before serializing
    ''' to choose whether the schema is written along with the rows.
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
            ' Any SchemaSerializationMode value is stored as given, with no checks. The stored
            ' value then takes part in the next serialization of this instance.
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    ''' <summary>
    ''' Shadows the base Tables only to hide it from designer serialization. It returns the same
    ''' collection, so adding or removing a table through it still fires SchemaChanged.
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
    ''' Like Tables, this shadowing property only changes designer visibility. It returns the base
    ''' collection unchanged.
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
    ''' The base deserialization constructor calls this override when the stream was written with
    ''' ExcludeSchema. The typed table therefore exists before the rows are read into it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        ' Builds the typed schema on this instance again through the same steps as the
        ' constructor. The schema-change handlers are not attached a second time.
        Me.BeginInit
        ' InitClass adds a new table named C_ZaiMotochoMeisai. This must run on a dataset that
        ' holds no table of that name yet, or Tables.Add throws DuplicateNameException.
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Produces a copy of the structure only. Rows are not copied, so cln.C_ZaiMotochoMeisai.Count
    ''' is 0 even when this dataset holds rows.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base clone builds a new instance and copies the schema into it, which can replace
        ' the table the constructor made. InitVars binds the table field to the table that is
        ' actually in the clone.
        Dim cln As CZaiMotochoMeisaiData = CType(MyBase.Clone,CZaiMotochoMeisaiData)
        cln.InitVars
        ' SchemaSerializationMode lives in a field of this class, so the base clone does not carry
        ' it over.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        ' The clone is built through the parameterless constructor, so its own schema-change
        ' handlers are attached as well. Later removals on the clone bind the clone's field again,
        ' not this one.
        Return cln
    End Function
    
    ''' <summary>
    ''' Tells designer serialization to skip the Tables collection when it writes component code.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' The schema set up in InitClass recreates the tables and relations, so they are not
        ' written out as separate designer content.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Relations are skipped for the same reason as Tables in ShouldSerializeTables.
        Return false
    End Function
    
    ''' <summary>
    ''' Runs when the dataset is read through IXmlSerializable, for example by XmlSerializer. The
    ''' IncludeSchema branch replaces this instance's schema with the incoming one. The other branch
    ''' keeps the existing schema and reads only data into it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' The mode comes from the incoming XML itself, not from this instance's
        ' SchemaSerializationMode field.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset drops the current tables and relations, so the incoming schema replaces the
            ' one the constructor built instead of being added to it.
            Me.Reset
            ' Scratch dataset. The payload, both schema and rows, lands here first and reaches
            ' this instance only through the Merge below.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' Unlike the deserialization constructor, ds here reads the schema and the data
            ' together.
            ds.ReadXml(reader)
            ' If the payload has no such table, no typed table is created. After InitVars the
            ' C_ZaiMotochoMeisai property then returns Nothing, and callers must check for it.
            If (Not (ds.Tables("C_ZaiMotochoMeisai")) Is Nothing) Then
                ' As in the deserialization constructor, the wrapper brings no columns. The Merge
                ' below supplies them, together with the rows read into ds.
                MyBase.Tables.Add(New C_ZaiMotochoMeisaiDataTable(ds.Tables("C_ZaiMotochoMeisai")))
            End If
            ' The settings are copied before Merge. EnforceConstraints, for instance, then already
            ' holds the incoming value when the merged rows are checked against the key.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' preserveChanges is false, so incoming values overwrite matching rows. After Reset
            ' there are none to keep, and every row of ds is added to this instance.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Without an inline schema, the XML is read into the schema this instance already has.
            Me.ReadXml(reader)
            ' The tables may have changed during ReadXml, so the fields are bound again.
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Builds an XmlSchema object from the current schema: it writes the schema to memory and reads
    ''' it back. Both schema-provider methods call this on a fresh instance.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' The stream stays open after the writer finishes, so it can be rewound and read below.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        ' A Nothing encoding makes XmlTextWriter write UTF-8 and leave the encoding attribute out
        ' of the XML declaration.
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' WriteXmlSchema leaves the position at the end of the stream. Without the rewind,
        ' XmlSchema.Read would start at the end and find nothing to read.
        stream.Position = 0
        ' With Nothing as the validation handler, XmlSchema.Read throws XmlSchemaException on
        ' schema errors instead of reporting them to a callback.
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Short form used after cloning, XML reads and removals. It binds the table field and the
    ''' table's column fields again.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Only the binary deserialization route passes initTable as False, because there the table has
    ''' already bound its own columns.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' The table is looked up by name and cast. If no such table exists, the field becomes
        ' Nothing. A table of that name that is not the typed class throws InvalidCastException.
        Me.tableC_ZaiMotochoMeisai = CType(MyBase.Tables("C_ZaiMotochoMeisai"),C_ZaiMotochoMeisaiDataTable)
        ' With False, only the dataset field changes, and the table's column fields keep their
        ' current values.
        If (initTable = true) Then
            ' Guards against the Nothing result of the lookup above, so a dataset without the
            ' table does not throw here.
            If (Not (Me.tableC_ZaiMotochoMeisai) Is Nothing) Then
                ' Binds all 24 column fields by name on the table that was just found.
                Me.tableC_ZaiMotochoMeisai.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Builds the schema from scratch: dataset settings first, then the table, then case
    ''' sensitivity. The constructor and InitializeDerivedDataSet call it between BeginInit and
    ''' EndInit.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        ' Matches TypeDataSetId, so both name the dataset the same way.
        Me.DataSetName = "CZaiMotochoMeisaiData"
        Me.Prefix = ""
        ' Constraints, including the key on TotalPage and Row, are checked as rows are added or
        ' changed.
        Me.EnforceConstraints = true
        ' The schema travels with the serialized data by default, so the receiver needs no prior
        ' copy of it.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The table constructor has already created all the columns and the key, so the table is
        ' complete when it is added.
        Me.tableC_ZaiMotochoMeisai = New C_ZaiMotochoMeisaiDataTable()
        MyBase.Tables.Add(Me.tableC_ZaiMotochoMeisai)
        ' Set after the table is added. The table sets its own CaseSensitive in its own InitClass,
        ' so the table's value does not depend on this line.
        Me.CaseSensitive = true
    End Sub
    
    ''' <summary>
    ''' Designers call this ShouldSerialize method for the C_ZaiMotochoMeisai property. False keeps
    ''' the table out of designer code, because InitClass builds it again.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeC_ZaiMotochoMeisai() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Handles change events from both Tables and Relations. The constructors attach it in both
    ''' deserialization routes as well as in New().
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals are handled, so the field never keeps pointing at a table that has left
        ' the dataset. Additions are bound by the code that makes them.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            ' InitVars with its default of True binds the column fields too. Once the table itself
            ' has been removed, the lookup finds nothing and the field becomes Nothing.
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' XmlSerializer calls this, as the XmlSchemaProvider attribute on the class names it, to
    ''' describe the dataset's XML type. It returns a complex type built from one wildcard and makes
    ''' sure xs holds the dataset's schema.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' Each call runs the constructor and builds the full typed schema, so the cost of this
        ' method includes one dataset construction.
        Dim ds As CZaiMotochoMeisaiData = New CZaiMotochoMeisaiData()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        ' The dataset is described as a wildcard limited to its own namespace. The element details
        ' live in the schema that is added to xs.
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        ' The wildcard accepts elements from the dataset's namespace. InitClass never sets that
        ' namespace, so it is whatever a new dataset has.
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        ' The sequence holds only the wildcard, so the returned type lists no columns itself. The
        ' columns are described only in the schema added to xs.
        type.Particle = sequence
        ' A fresh instance supplies the schema, so the result never depends on rows a caller has
        ' loaded.
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' A duplicate check is needed only when xs already holds schemas for this target
        ' namespace. Otherwise the schema is added straight away.
        If xs.Contains(dsSchema.TargetNamespace) Then
            ' s1 holds this schema's bytes once, and s2 is reused for each candidate it is
            ' compared with.
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            ' The Finally closes both streams on every way out: the early Return on a match, a
            ' full scan without a match, and an exception from Write.
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' This schema is serialized once into s1. Each existing schema of the namespace is
                ' serialized into s2 and compared with it.
                dsSchema.Write(s1)
                ' Only schemas with the same target namespace are compared. Schemas for other
                ' namespaces in xs are never examined.
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    ' Schemas returns a collection of XmlSchema objects, so each entry can be cast
                    ' straight to XmlSchema.
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' s2 is emptied for each candidate, so an earlier candidate leaves no stale
                    ' bytes behind for the length check.
                    s2.SetLength(0)
                    ' The candidate is written with the same XmlSchema.Write as s1, so both byte
                    ' sequences are produced the same way.
                    schema.Write(s2)
                    ' Streams of different lengths are never taken as the same schema, so the byte
                    ' loop runs only when the lengths are equal.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        ' For example, s1 and s2 are both 1200 bytes long and first differ at byte
                        ' 40. The loop stops with s1.Position at 41, which is not 1200, so the
                        ' next candidate is tried.
                        s2.Position = 0
                        
                        ' Reads both streams in step and stops at the first unequal byte or at the
                        ' end of s1.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 counts as a match. The schema is then taken as
                        ' already present in xs, so it is not added again and only the wrapper
                        ' type is returned.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' These checks run in the Finally whatever ended the Try, including a match found
                ' midway through the candidates.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' No equal schema was found, so this one is added. Skipping the add on a match keeps a
        ' single copy in the set when the method is called repeatedly.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' The signature of the four typed row events raised by C_ZaiMotochoMeisaiDataTable.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub C_ZaiMotochoMeisaiRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiMotochoMeisaiRowChangeEvent)
    
    '''<summary>
    '''総勘定元帳明細を表します。
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class C_ZaiMotochoMeisaiDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiMotochoMeisaiRow)
        
        ''' <summary>
        ''' The single table of this dataset, keyed by TotalPage and Row. The column fields below
        ''' are listed in the order in which InitClass creates the columns.
        ''' </summary>
        Private columnTotalPage As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Second key column. Together with columnTotalPage it forms the primary key, and it
        ''' rejects DBNull.
        ''' </summary>
        Private columnRow As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Tsukihi is stored as String, so sorting and filtering on it compare text character by
        ''' character. For example, '10' sorts before '9'.
        ''' </summary>
        Private columnTsukihi As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column. Unlike the two key columns it accepts DBNull, so IsSerialNumberNull is
        ''' needed before a typed read means anything.
        ''' </summary>
        Private columnSerialNumber As Global.System.Data.DataColumn
        
        Private columnDenpyoNumber As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' KamokuCode is Integer, while JiBumonCode, AiteBumonCode and HojoCode are String. A
        ''' string '0123' assigned through NKamokuCode is converted and stored as 123, so the
        ''' leading zero is lost.
        ''' </summary>
        Private columnKamokuCode As Global.System.Data.DataColumn
        
        Private columnKamokuHyojiName As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column, so a code keeps leading zeros: '0010' is stored and read back as '0010'.
        ''' </summary>
        Private columnJiBumonCode As Global.System.Data.DataColumn
        
        Private columnAiteBumonCode As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Boolean, like IsMenzei. Both also have IsNull and SetNull members, so each of these
        ''' cells can be True, False or DBNull.
        ''' </summary>
        Private columnHojoShiyoKbn As Global.System.Data.DataColumn
        
        Private columnHojoCode As Global.System.Data.DataColumn
        
        Private columnHojoHyojiName As Global.System.Data.DataColumn
        
        Private columnTekiyo As Global.System.Data.DataColumn
        
        Private columnJiJodanInputKazeiKbnName As Global.System.Data.DataColumn
        
        Private columnJiGedanZeiritsuKbnName As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' First of the five Decimal columns, KariKingaku through Zandaka, in InitClass order.
        ''' </summary>
        Private columnKariKingaku As Global.System.Data.DataColumn
        
        Private columnKashiKingaku As Global.System.Data.DataColumn
        
        Private columnKariShohizeiKingaku As Global.System.Data.DataColumn
        
        Private columnKashiShohizeiKingaku As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Zandaka is stored per row as given. No expression or code in this table computes it from
        ''' the amount columns.
        ''' </summary>
        Private columnZandaka As Global.System.Data.DataColumn
        
        Private columnSyubetsu As Global.System.Data.DataColumn
        
        Private columnAnMatchKbn As Global.System.Data.DataColumn
        
        Private columnIsMenzei As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Last column in creation order, so it sits at index 23 of ItemArray.
        ''' </summary>
        Private columnJiInvoceAddName As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds a standalone table with the full schema. It belongs to no dataset until it is
        ''' added, as the dataset's InitClass does.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The dataset finds the table by this exact name in InitVars and GetTypedTableSchema.
            ' A different name would leave the typed field Nothing after any InitVars.
            Me.TableName = "C_ZaiMotochoMeisai"
            Me.BeginInit
            ' InitClass creates the columns and binds the column fields as it goes, so InitVars is
            ' not needed here.
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Wraps the settings of an untyped table read from a schema. The result has no columns of
        ''' its own until a Merge adds them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            ' The name is taken from the source so that Merge matches this table to the source
            ' table by name.
            Me.TableName = table.TableName
            ' table.DataSet is read without a check, so the source table must belong to a dataset.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                ' CaseSensitive, Locale and Namespace are each copied only when the source table
                ' overrides its dataset's setting. Otherwise this table keeps following whatever
                ' dataset it joins.
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through ToString, that is by culture name, so two cultures with
            ' the same name count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, whatever the dataset holds.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Runs when a table serialized on its own is rebuilt, and inside the binary route of the
        ''' dataset's deserialization constructor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base restores columns and rows from the stream, and InitVars then binds the
            ' column fields by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the column object held in Columns, so changing its properties, such as Caption
        ''' or DefaultValue, changes the table schema itself. It is Nothing on a wrapper table until
        ''' Merge and InitVars have run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TotalPageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalPage
            End Get
        End Property
        
        ''' <summary>
        ''' The table keeps no sort order of its own. A DataView whose Sort is 'TotalPage, Row'
        ''' lists rows in key order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRow
            End Get
        End Property
        
        ''' <summary>
        ''' This property and every column property below return a cached field and do not search
        ''' Columns. Each reflects the last InitClass or InitVars run on this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TsukihiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsukihi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SerialNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerialNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DenpyoNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDenpyoNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KamokuCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamokuCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KamokuHyojiNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamokuHyojiName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JiBumonCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJiBumonCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AiteBumonCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAiteBumonCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HojoShiyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojoShiyoKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HojoCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojoCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HojoHyojiNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojoHyojiName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TekiyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTekiyo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JiJodanInputKazeiKbnNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJiJodanInputKazeiKbnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JiGedanZeiritsuKbnNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJiGedanZeiritsuKbnName
            End Get
        End Property
        
        ''' <summary>
        ''' KariKingaku is Decimal, so aggregates work on it directly. For example,
        ''' Compute("SUM(KariKingaku)", "") totals the column over the table's rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariKingaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiKingaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariShohizeiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariShohizeiKingaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiShohizeiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiShohizeiKingaku
            End Get
        End Property
        
        ''' <summary>
        ''' Because Zandaka is Decimal, filters compare it numerically, for example Select("Zandaka
        ''' &lt; 0").
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZandakaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZandaka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SyubetsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSyubetsu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AnMatchKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnMatchKbn
            End Get
        End Property
        
        ''' <summary>
        ''' IsMenzei is Boolean, so filters compare it with true or false, for example
        ''' Select("IsMenzei = true").
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsMenzeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsMenzei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JiInvoceAddNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJiInvoceAddName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' This counts rows in every state, including rows marked Deleted, which stay until
                ' AcceptChanges.
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The index runs from 0 to Count - 1. Any other value throws IndexOutOfRangeException from
        ''' the Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiMotochoMeisaiRow
            Get
                ' The index follows the order of the Rows collection, not key order. A Deleted row
                ' can be returned here, and reading its fields throws
                ' DeletedRowInaccessibleException.
                Return CType(Me.Rows(index),C_ZaiMotochoMeisaiRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from OnRowChanging before a change is committed. An exception thrown by a handler
        ''' propagates to the caller, and the change does not take place.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiMotochoMeisaiRowChanging As C_ZaiMotochoMeisaiRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowChanged after a row has been added, changed, committed or rolled back.
        ''' The Action of the argument tells which of these happened.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiMotochoMeisaiRowChanged As C_ZaiMotochoMeisaiRowChangeEventHandler
        
        ''' <summary>
        ''' Raised before a row is deleted or removed. The row's values can still be read inside the
        ''' handler.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiMotochoMeisaiRowDeleting As C_ZaiMotochoMeisaiRowChangeEventHandler
        
        ''' <summary>
        ''' Raised after deletion, when the row is marked Deleted. Reading its current values in the
        ''' handler throws DeletedRowInaccessibleException.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiMotochoMeisaiRowDeleted As C_ZaiMotochoMeisaiRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row from NewC_ZaiMotochoMeisaiRow after its cells are set. The key is checked
        ''' here: a duplicate TotalPage and Row pair throws ConstraintException, and an unset key
        ''' cell throws NoNullAllowedException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddC_ZaiMotochoMeisaiRow(ByVal row As C_ZaiMotochoMeisaiRow)
            ' The row must come from NewC_ZaiMotochoMeisaiRow of this table. A row that already
            ' belongs to a table is rejected with ArgumentException.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and adds a row in one call and returns it in the Added state. TotalPage
        ''' and Row are Integer parameters, so this overload never leaves the key DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddC_ZaiMotochoMeisaiRow( _
                    ByVal TotalPage As Integer,  _
                    ByVal Row As Integer,  _
                    ByVal Tsukihi As String,  _
                    ByVal SerialNumber As Integer,  _
                    ByVal DenpyoNumber As Integer,  _
                    ByVal KamokuCode As Integer,  _
                    ByVal KamokuHyojiName As String,  _
                    ByVal JiBumonCode As String,  _
                    ByVal AiteBumonCode As String,  _
                    ByVal HojoShiyoKbn As Boolean,  _
                    ByVal HojoCode As String,  _
                    ByVal HojoHyojiName As String,  _
                    ByVal Tekiyo As String,  _
                    ByVal JiJodanInputKazeiKbnName As String,  _
                    ByVal JiGedanZeiritsuKbnName As String,  _
                    ByVal KariKingaku As Decimal,  _
                    ByVal KashiKingaku As Decimal,  _
                    ByVal KariShohizeiKingaku As Decimal,  _
                    ByVal KashiShohizeiKingaku As Decimal,  _
                    ByVal Zandaka As Decimal,  _
                    ByVal Syubetsu As Integer,  _
                    ByVal AnMatchKbn As String,  _
                    ByVal IsMenzei As Boolean,  _
                    ByVal JiInvoceAddName As String) As C_ZaiMotochoMeisaiRow
            ' NewRow returns the detached typed row. A String argument passed as Nothing leaves
            ' that cell at DBNull, because ItemArray treats a null entry as no value given.
            Dim rowC_ZaiMotochoMeisaiRow As C_ZaiMotochoMeisaiRow = CType(Me.NewRow,C_ZaiMotochoMeisaiRow)
            ' Values are positional: the nth entry goes to the nth column created in InitClass, 24
            ' in all.
            Dim columnValuesArray() As Object = New Object() {TotalPage, Row, Tsukihi, SerialNumber, DenpyoNumber, KamokuCode, KamokuHyojiName, JiBumonCode, AiteBumonCode, HojoShiyoKbn, HojoCode, HojoHyojiName, Tekiyo, JiJodanInputKazeiKbnName, JiGedanZeiritsuKbnName, KariKingaku, KashiKingaku, KariShohizeiKingaku, KashiShohizeiKingaku, Zandaka, Syubetsu, AnMatchKbn, IsMenzei, JiInvoceAddName}
            ' A value that cannot be stored in its column's type throws ArgumentException here,
            ' before the row is added, so the table stays unchanged.
            rowC_ZaiMotochoMeisaiRow.ItemArray = columnValuesArray
            ' A TotalPage and Row pair already in the table throws ConstraintException, and the
            ' row is not added.
            Me.Rows.Add(rowC_ZaiMotochoMeisaiRow)
            ' The returned row is the same object that is now in Rows, so later changes made
            ' through it show in the table.
            Return rowC_ZaiMotochoMeisaiRow
        End Function
        
        ''' <summary>
        ''' FindByTotalPageRow(3, 7) looks up the row whose TotalPage is 3 and whose Row is 7. The
        ''' arguments follow the key's column order, TotalPage first. A table whose schema lacks the
        ''' primary key throws MissingPrimaryKeyException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByTotalPageRow(ByVal TotalPage As Integer, ByVal Row As Integer) As C_ZaiMotochoMeisaiRow
            ' Looks the row up by primary key and returns Nothing when no row has this pair.
            Return CType(Me.Rows.Find(New Object() {TotalPage, Row}),C_ZaiMotochoMeisaiRow)
        End Function
        
        ''' <summary>
        ''' Copies the table's structure, including columns and key, but none of its rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' InitVars binds the clone's column fields to its own columns. Without it they would
            ' stay Nothing.
            Dim cln As C_ZaiMotochoMeisaiDataTable = CType(MyBase.Clone,C_ZaiMotochoMeisaiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Makes the base create this typed table, not a plain DataTable, whenever it clones or
            ' copies the table.
            Return New C_ZaiMotochoMeisaiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Columns are looked up by name. A schema without one of these columns leaves that
            ' field Nothing, and the matching typed row accessors then throw
            ' NullReferenceException.
            Me.columnTotalPage = MyBase.Columns("TotalPage")
            ' Each name here must match the name InitClass gives its column. A column renamed in
            ' one place only leaves its field Nothing after this runs.
            Me.columnRow = MyBase.Columns("Row")
            Me.columnTsukihi = MyBase.Columns("Tsukihi")
            Me.columnSerialNumber = MyBase.Columns("SerialNumber")
            Me.columnDenpyoNumber = MyBase.Columns("DenpyoNumber")
            Me.columnKamokuCode = MyBase.Columns("KamokuCode")
            Me.columnKamokuHyojiName = MyBase.Columns("KamokuHyojiName")
            Me.columnJiBumonCode = MyBase.Columns("JiBumonCode")
            Me.columnAiteBumonCode = MyBase.Columns("AiteBumonCode")
            Me.columnHojoShiyoKbn = MyBase.Columns("HojoShiyoKbn")
            Me.columnHojoCode = MyBase.Columns("HojoCode")
            Me.columnHojoHyojiName = MyBase.Columns("HojoHyojiName")
            Me.columnTekiyo = MyBase.Columns("Tekiyo")
            Me.columnJiJodanInputKazeiKbnName = MyBase.Columns("JiJodanInputKazeiKbnName")
            Me.columnJiGedanZeiritsuKbnName = MyBase.Columns("JiGedanZeiritsuKbnName")
            Me.columnKariKingaku = MyBase.Columns("KariKingaku")
            Me.columnKashiKingaku = MyBase.Columns("KashiKingaku")
            Me.columnKariShohizeiKingaku = MyBase.Columns("KariShohizeiKingaku")
            Me.columnKashiShohizeiKingaku = MyBase.Columns("KashiShohizeiKingaku")
            Me.columnZandaka = MyBase.Columns("Zandaka")
            Me.columnSyubetsu = MyBase.Columns("Syubetsu")
            Me.columnAnMatchKbn = MyBase.Columns("AnMatchKbn")
            Me.columnIsMenzei = MyBase.Columns("IsMenzei")
            Me.columnJiInvoceAddName = MyBase.Columns("JiInvoceAddName")
        End Sub
        
        ''' <summary>
        ''' Defines the 24 columns, the key and case sensitivity. The parameterless constructor
        ''' calls it once, between BeginInit and EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in the order in which AddC_ZaiMotochoMeisaiRow fills ItemArray.
            ' Reordering them here without reordering that array puts values in the wrong columns,
            ' or throws where the types do not match.
            Me.columnTotalPage = New Global.System.Data.DataColumn("TotalPage", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            ' The third DataColumn argument is the column Expression. Nothing makes each column
            ' store values rather than compute them, and MappingType.Element writes each value as
            ' its own child element in XML.
            MyBase.Columns.Add(Me.columnTotalPage)
            Me.columnRow = New Global.System.Data.DataColumn("Row", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRow)
            ' Tsukihi, index 2, is the first String column. No MaxLength is set on any column
            ' here, so strings of any length are stored.
            Me.columnTsukihi = New Global.System.Data.DataColumn("Tsukihi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsukihi)
            Me.columnSerialNumber = New Global.System.Data.DataColumn("SerialNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerialNumber)
            Me.columnDenpyoNumber = New Global.System.Data.DataColumn("DenpyoNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDenpyoNumber)
            Me.columnKamokuCode = New Global.System.Data.DataColumn("KamokuCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuCode)
            Me.columnKamokuHyojiName = New Global.System.Data.DataColumn("KamokuHyojiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuHyojiName)
            Me.columnJiBumonCode = New Global.System.Data.DataColumn("JiBumonCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJiBumonCode)
            Me.columnAiteBumonCode = New Global.System.Data.DataColumn("AiteBumonCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAiteBumonCode)
            ' HojoShiyoKbn, index 9, is the first Boolean column. A string 'True' or 'False'
            ' assigned to it is converted on store.
            Me.columnHojoShiyoKbn = New Global.System.Data.DataColumn("HojoShiyoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojoShiyoKbn)
            Me.columnHojoCode = New Global.System.Data.DataColumn("HojoCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojoCode)
            Me.columnHojoHyojiName = New Global.System.Data.DataColumn("HojoHyojiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojoHyojiName)
            Me.columnTekiyo = New Global.System.Data.DataColumn("Tekiyo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyo)
            Me.columnJiJodanInputKazeiKbnName = New Global.System.Data.DataColumn("JiJodanInputKazeiKbnName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJiJodanInputKazeiKbnName)
            Me.columnJiGedanZeiritsuKbnName = New Global.System.Data.DataColumn("JiGedanZeiritsuKbnName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJiGedanZeiritsuKbnName)
            ' Indices 15 to 19 are the Decimal columns. A Double such as 1.5 assigned to one of
            ' them is converted to Decimal 1.5 on store.
            Me.columnKariKingaku = New Global.System.Data.DataColumn("KariKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariKingaku)
            Me.columnKashiKingaku = New Global.System.Data.DataColumn("KashiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiKingaku)
            Me.columnKariShohizeiKingaku = New Global.System.Data.DataColumn("KariShohizeiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariShohizeiKingaku)
            Me.columnKashiShohizeiKingaku = New Global.System.Data.DataColumn("KashiShohizeiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiShohizeiKingaku)
            Me.columnZandaka = New Global.System.Data.DataColumn("Zandaka", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZandaka)
            ' Syubetsu, index 20, is the last Integer column, after the Decimal amounts.
            Me.columnSyubetsu = New Global.System.Data.DataColumn("Syubetsu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyubetsu)
            Me.columnAnMatchKbn = New Global.System.Data.DataColumn("AnMatchKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnMatchKbn)
            ' IsMenzei, index 22, is the second Boolean column.
            Me.columnIsMenzei = New Global.System.Data.DataColumn("IsMenzei", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsMenzei)
            Me.columnJiInvoceAddName = New Global.System.Data.DataColumn("JiInvoceAddName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' After this Add the table has 24 columns. ItemArray may hold at most 24 entries, and
            ' a longer array throws ArgumentException.
            MyBase.Columns.Add(Me.columnJiInvoceAddName)
            ' isPrimaryKey is true, so (TotalPage, Row) becomes the table's PrimaryKey, and
            ' FindByTotalPageRow depends on that. With EnforceConstraints on, rows (1, 1) and (1,
            ' 2) may coexist, but a later (1, 2) throws ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTotalPage, Me.columnRow}, true))
            ' The key columns never hold DBNull in a row that is in the table. Every other column
            ' accepts DBNull, which is what the IsXNull and SetXNull members cover.
            Me.columnTotalPage.AllowDBNull = false
            Me.columnRow.AllowDBNull = false
            ' This is set on the table itself, so string comparisons in Select, filters and sorts
            ' stay case-sensitive even in a dataset with another setting.
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewC_ZaiMotochoMeisaiRow() As C_ZaiMotochoMeisaiRow
            ' Until the row is added, each cell holds its DefaultValue. InitClass sets none, so
            ' every cell, the key cells included, starts as DBNull.
            Return CType(Me.NewRow,C_ZaiMotochoMeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row the table creates, including rows loaded from XML or streams, becomes a
            ' C_ZaiMotochoMeisaiRow.
            Return New C_ZaiMotochoMeisaiRow(builder)
        End Function
        
        ''' <summary>
        ''' The base uses this type when it creates rows or row arrays for the table, so the arrays
        ''' it builds hold C_ZaiMotochoMeisaiRow elements.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(C_ZaiMotochoMeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handling runs first. The typed event follows with the row cast to
            ' C_ZaiMotochoMeisaiRow and the same action, and its argument object is built only
            ' when a handler is attached. The three overrides below follow the same order.
            MyBase.OnRowChanged(e)
            ' C_ZaiMotochoMeisaiRowChangedEvent is the delegate field behind the event. It is
            ' Nothing when no handler is attached, and then no argument object is built.
            If (Not (Me.C_ZaiMotochoMeisaiRowChangedEvent) Is Nothing) Then
                ' The cast cannot fail, because NewRowFromBuilder makes every row of this table a
                ' C_ZaiMotochoMeisaiRow.
                RaiseEvent C_ZaiMotochoMeisaiRowChanged(Me, New C_ZaiMotochoMeisaiRowChangeEvent(CType(e.Row,C_ZaiMotochoMeisaiRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before a change is applied. An exception from a typed handler stops the change in
        ''' the same way as one from a base handler.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.C_ZaiMotochoMeisaiRowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiMotochoMeisaiRowChanging(Me, New C_ZaiMotochoMeisaiRowChangeEvent(CType(e.Row,C_ZaiMotochoMeisaiRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Follows the base OnRowDeleted, so handlers of the untyped RowDeleted event run before
        ''' typed handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ZaiMotochoMeisaiRowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiMotochoMeisaiRowDeleted(Me, New C_ZaiMotochoMeisaiRowChangeEvent(CType(e.Row,C_ZaiMotochoMeisaiRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same order for deleting: base RowDeleting handlers run first, then the typed ones.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ZaiMotochoMeisaiRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiMotochoMeisaiRowDeleting(Me, New C_ZaiMotochoMeisaiRowChangeEvent(CType(e.Row,C_ZaiMotochoMeisaiRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes a row outright and raises the Deleting and Deleted events for it. Passing a row
        ''' that is not in this table throws from the Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveC_ZaiMotochoMeisaiRow(ByVal row As C_ZaiMotochoMeisaiRow)
            ' Remove takes the row out at once instead of marking it Deleted, so it does not
            ' appear among the table's changes.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Counterpart of GetTypedDataSetSchema for the table type alone, named by the
        ''' XmlSchemaProvider attribute on this class. The type it returns describes a table
        ''' payload: optional schema elements, then one diffgram element, plus two fixed attributes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dataset is created only to get the namespace and the schema, so the result
            ' does not depend on any caller's data.
            Dim ds As CZaiMotochoMeisaiData = New CZaiMotochoMeisaiData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' This first wildcard lets the table's inline schema come before the data in the
            ' payload.
            any1.Namespace = Global.System.Xml.Schema.XmlSchema.Namespace
            any1.MinOccurs = New Decimal(0)
            ' Together with MinOccurs 0, this allows zero or more elements of the XML Schema
            ' namespace, processed laxly. Decimal.MaxValue is how XmlSchemaParticle expresses unbounded.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' Exactly one element from the diffgram namespace is required, which is the form in
            ' which a DataTable's rows are written as XML.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            ' Fixed attributes tie the wire form to this dataset's namespace and to the table type
            ' name, so that it maps back to C_ZaiMotochoMeisaiDataTable.
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "C_ZaiMotochoMeisaiDataTable"
            type.Attributes.Add(attribute2)
            ' The sequence is attached after both wildcards are added, so the order is schema
            ' first and data second.
            type.Particle = sequence
            ' The full dataset schema, not a schema of this table alone, is the one that goes into
            ' xs.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' From here to the end, the schema reaches xs the same way as in
            ' GetTypedDataSetSchema. It is compared byte for byte with each schema of the same
            ' namespace and added only when none matches.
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
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''総勘定元帳明細を表します。
    '''</summary>
    Public Class C_ZaiMotochoMeisaiRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed access to one row. Each column has an N-prefixed property that returns the stored
        ''' object as is, DBNull included, and a typed property that converts through NullReplace.
        ''' </summary>
        Private tableC_ZaiMotochoMeisai As C_ZaiMotochoMeisaiDataTable
        
        ''' <summary>
        ''' The constructor is Friend and takes a DataRowBuilder, which the base supplies when the
        ''' table calls NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' This is cached once, since a row never changes tables, and every accessor reads its
            ' column names through it.
            Me.tableC_ZaiMotochoMeisai = CType(Me.Table,C_ZaiMotochoMeisaiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTotalPage() As Object
            Get
                ' Returns the raw value, so DBNull comes back unchanged. Setting checks the value
                ' against the column type and throws ArgumentException on a mismatch.
                Return Me(Me.tableC_ZaiMotochoMeisai.TotalPageColumn.ColumnName)
            End Get
            Set
                ' On a row in the table, assigning DBNull throws NoNullAllowedException, because
                ' the column rejects DBNull. A string such as '12' is converted to 12 before it is
                ' stored.
                Me(Me.tableC_ZaiMotochoMeisai.TotalPageColumn.ColumnName) = value
            End Set
        End Property
        Public Property TotalPage() As Integer
            Get
                ' Unlike the other typed getters, this one does not wrap exceptions into
                ' StrongTypingException. A row in the table cannot hold DBNull here. A detached
                ' row from NewC_ZaiMotochoMeisaiRow still holds DBNull until TotalPage is set.
                Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiMotochoMeisai.TotalPageColumn.ColumnName))
            End Get
            Set
                ' On a row in the table, changing TotalPage checks the key again. A pair already
                ' used by another row throws ConstraintException.
                Me(Me.tableC_ZaiMotochoMeisai.TotalPageColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to the Row key column. Assign through it when the value arrives as an Object,
        ''' for example copied from another DataRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRow() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoMeisai.RowColumn.ColumnName)
            End Get
            Set
                ' Changing the key of a row in the table: with another row at (1, 2), setting NRow
                ' to 2 on row (1, 5) throws ConstraintException, and the row keeps 5.
                Me(Me.tableC_ZaiMotochoMeisai.RowColumn.ColumnName) = value
            End Set
        End Property
        Public Property Row() As Integer
            Get
                ' The same rules as TotalPage apply: no StrongTypingException wrapping, and a
                ' change is checked against the key.
                Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiMotochoMeisai.RowColumn.ColumnName))
            End Get
            Set
                Me(Me.tableC_ZaiMotochoMeisai.RowColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Copying NTsukihi from one row to another carries DBNull across unchanged. The typed
        ''' Tsukihi instead passes the value through NullReplace.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsukihi() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoMeisai.TsukihiColumn.ColumnName)
            End Get
            Set
                ' Accepts DBNull, so assigning DBNull.Value here has the same effect as
                ' SetTsukihiNull.
                Me(Me.tableC_ZaiMotochoMeisai.TsukihiColumn.ColumnName) = value
            End Set
        End Property
        Public Property Tsukihi() As String
            Get
                ' An InvalidCastException from the NullReplace conversion is rethrown as
                ' StrongTypingException, with the original as inner exception. The same pattern
                ' repeats in every typed getter below.
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMotochoMeisai.TsukihiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message names the table and the column. Only InvalidCastException is
                    ' caught, so any other exception from NStr or from the row reaches the caller
                    ' unchanged.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoMeisai' にある列 'Tsukihi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Assigning on a row in the table raises the typed Changing and Changed events.
                ' While the row is inside BeginEdit, those events come at EndEdit instead.
                Me(Me.tableC_ZaiMotochoMeisai.TsukihiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the boxed Integer or DBNull. Callers can test it with IsDBNull without going
        ''' through NullReplace.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSerialNumber() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoMeisai.SerialNumberColumn.ColumnName)
            End Get
            Set
                ' A Long such as 5L is converted to Integer 5. A value outside the Integer range
                ' cannot be stored, and the assignment throws ArgumentException.
                Me(Me.tableC_ZaiMotochoMeisai.SerialNumberColumn.ColumnName) = value
            End Set
        End Property
        Public Property SerialNumber() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiMotochoMeisai.SerialNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoMeisai' にある列 'SerialNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' An Integer needs no conversion, so this cannot fail on type. On a Deleted row,
                ' setting any cell throws DeletedRowInaccessibleException.
                Me(Me.tableC_ZaiMotochoMeisai.SerialNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDenpyoNumber() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoMeisai.DenpyoNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoMeisai.DenpyoNumberColumn.ColumnName) = value
            End Set
        End Property
        Public Property DenpyoNumber() As Integer
            Get
                Try 
                    ' Reads the Default version of the cell. Inside BeginEdit, that is the
                    ' proposed value once one has been set.
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiMotochoMeisai.DenpyoNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoMeisai' にある列 'DenpyoNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoMeisai.DenpyoNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuCode() As Object
            Get
                ' These properties always read the Default version. The value before edits is
                ' reachable only through the base indexer with DataRowVersion.Original.
                Return Me(Me.tableC_ZaiMotochoMeisai.KamokuCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoMeisai.KamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        Public Property KamokuCode() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiMotochoMeisai.KamokuCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoMeisai' にある列 'KamokuCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoMeisai.KamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuHyojiName() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoMeisai.KamokuHyojiNameColumn.ColumnName)
            End Get
            Set
                ' A non-String value is converted to its string form on store. For example,
                ' Integer 5 becomes '5'.
                Me(Me.tableC_ZaiMotochoMeisai.KamokuHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        Public Property KamokuHyojiName() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMotochoMeisai.KamokuHyojiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoMeisai' にある列 'KamokuHyojiName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoMeisai.KamokuHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJiBumonCode() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoMeisai.JiBumonCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoMeisai.JiBumonCodeColumn.ColumnName) = value
            End Set
        End Property
        Public Property JiBumonCode() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMotochoMeisai.JiBumonCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoMeisai' にある列 'JiBumonCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Stored as given. With CaseSensitive on the table, 'a10' and 'A10' are different
                ' values for Select and filters.
                Me(Me.tableC_ZaiMotochoMeisai.JiBumonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteBumonCode() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoMeisai.AiteBumonCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoMeisai.AiteBumonCodeColumn.ColumnName) = value
            End Set
        End Property
        Public Property AiteBumonCode() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMotochoMeisai.AiteBumonCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoMeisai' にある列 'AiteBumonCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoMeisai.AiteBumonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojoShiyoKbn() As Object
            Get
                ' Returns True, False or DBNull. Use this, or IsHojoShiyoKbnNull, when DBNull must
                ' not be read as a Boolean value.
                Return Me(Me.tableC_ZaiMotochoMeisai.HojoShiyoKbnColumn.ColumnName)
            End Get
            Set
                ' The strings 'True' and 'False' are converted on store. Other strings that do not
                ' parse as Boolean throw ArgumentException.
                Me(Me.tableC_ZaiMotochoMeisai.HojoShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        Public Property HojoShiyoKbn() As Boolean
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiMotochoMeisai.HojoShiyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoMeisai' にある列 'HojoShiyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoMeisai.HojoShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojoCode() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoMeisai.HojoCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoMeisai.HojoCodeColumn.ColumnName) = value
            End Set
        End Property
        Public Property HojoCode() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMotochoMeisai.HojoCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoMeisai' にある列 'HojoCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoMeisai.HojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojoHyojiName() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoMeisai.HojoHyojiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoMeisai.HojoHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        Public Property HojoHyojiName() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMotochoMeisai.HojoHyojiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoMeisai' にある列 'HojoHyojiName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoMeisai.HojoHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTekiyo() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoMeisai.TekiyoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoMeisai.TekiyoColumn.ColumnName) = value
            End Set
        End Property
        Public Property Tekiyo() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMotochoMeisai.TekiyoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoMeisai' にある列 'Tekiyo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoMeisai.TekiyoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJiJodanInputKazeiKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoMeisai.JiJodanInputKazeiKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoMeisai.JiJodanInputKazeiKbnNameColumn.ColumnName) = value
            End Set
        End Property
        Public Property JiJodanInputKazeiKbnName() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMotochoMeisai.JiJodanInputKazeiKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoMeisai' にある列 'JiJodanInputKazeiKbnName' の値は DBNull " &
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoMeisai.JiJodanInputKazeiKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJiGedanZeiritsuKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoMeisai.JiGedanZeiritsuKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoMeisai.JiGedanZeiritsuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        Public Property JiGedanZeiritsuKbnName() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMotochoMeisai.JiGedanZeiritsuKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoMeisai' にある列 'JiGedanZeiritsuKbnName' の値は DBNull " &
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoMeisai.JiGedanZeiritsuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKingaku() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoMeisai.KariKingakuColumn.ColumnName)
            End Get
            Set
                ' An Integer such as 100 is stored as Decimal 100. Amounts keep the scale of the
                ' Decimal they are given.
                Me(Me.tableC_ZaiMotochoMeisai.KariKingakuColumn.ColumnName) = value
            End Set
        End Property
        Public Property KariKingaku() As Decimal
            Get
                Try 
                    ' Amounts are stored as Decimal, so nothing is rounded on store or read.
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiMotochoMeisai.KariKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoMeisai' にある列 'KariKingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoMeisai.KariKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKingaku() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoMeisai.KashiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoMeisai.KashiKingakuColumn.ColumnName) = value
            End Set
        End Property
        Public Property KashiKingaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiMotochoMeisai.KashiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoMeisai' にある列 'KashiKingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Setting one amount changes only this cell. Zandaka and the other amount columns
                ' are left as they are.
                Me(Me.tableC_ZaiMotochoMeisai.KashiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariShohizeiKingaku() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoMeisai.KariShohizeiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoMeisai.KariShohizeiKingakuColumn.ColumnName) = value
            End Set
        End Property
        Public Property KariShohizeiKingaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiMotochoMeisai.KariShohizeiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoMeisai' にある列 'KariShohizeiKingaku' の値は DBNull で" &
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoMeisai.KariShohizeiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiShohizeiKingaku() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoMeisai.KashiShohizeiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoMeisai.KashiShohizeiKingakuColumn.ColumnName) = value
            End Set
        End Property
        Public Property KashiShohizeiKingaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiMotochoMeisai.KashiShohizeiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoMeisai' にある列 'KashiShohizeiKingaku' の値は DBNull " &
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoMeisai.KashiShohizeiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoMeisai.ZandakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoMeisai.ZandakaColumn.ColumnName) = value
            End Set
        End Property
        Public Property Zandaka() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiMotochoMeisai.ZandakaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoMeisai' にある列 'Zandaka' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' The column has no range check, so a negative value such as -500 is stored as
                ' given.
                Me(Me.tableC_ZaiMotochoMeisai.ZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSyubetsu() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoMeisai.SyubetsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoMeisai.SyubetsuColumn.ColumnName) = value
            End Set
        End Property
        Public Property Syubetsu() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiMotochoMeisai.SyubetsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoMeisai' にある列 'Syubetsu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoMeisai.SyubetsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAnMatchKbn() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoMeisai.AnMatchKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoMeisai.AnMatchKbnColumn.ColumnName) = value
            End Set
        End Property
        Public Property AnMatchKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMotochoMeisai.AnMatchKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoMeisai' にある列 'AnMatchKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoMeisai.AnMatchKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsMenzei() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoMeisai.IsMenzeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoMeisai.IsMenzeiColumn.ColumnName) = value
            End Set
        End Property
        Public Property IsMenzei() As Boolean
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiMotochoMeisai.IsMenzeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoMeisai' にある列 'IsMenzei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoMeisai.IsMenzeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJiInvoceAddName() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoMeisai.JiInvoceAddNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoMeisai.JiInvoceAddNameColumn.ColumnName) = value
            End Set
        End Property
        Public Property JiInvoceAddName() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMotochoMeisai.JiInvoceAddNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoMeisai' にある列 'JiInvoceAddName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoMeisai.JiInvoceAddNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsukihiNull() As Boolean
            ' Use this to tell a stored DBNull apart. The typed getter passes the value through
            ' NullReplace rather than reporting DBNull itself.
            Return Me.IsNull(Me.tableC_ZaiMotochoMeisai.TsukihiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsukihiNull()
            ' This is the way to store DBNull through the typed members. TotalPage and Row have no
            ' such member, because their columns reject DBNull.
            Me(Me.tableC_ZaiMotochoMeisai.TsukihiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSerialNumberNull() As Boolean
            ' Checks the Default version, so inside BeginEdit it reports on the proposed value,
            ' not the committed one.
            Return Me.IsNull(Me.tableC_ZaiMotochoMeisai.SerialNumberColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSerialNumberNull()
            Me(Me.tableC_ZaiMotochoMeisai.SerialNumberColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDenpyoNumberNull() As Boolean
            ' Typical use: read DenpyoNumber only when IsDenpyoNumberNull returns False, and treat
            ' the cell as empty otherwise.
            Return Me.IsNull(Me.tableC_ZaiMotochoMeisai.DenpyoNumberColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDenpyoNumberNull()
            Me(Me.tableC_ZaiMotochoMeisai.DenpyoNumberColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiMotochoMeisai.KamokuCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuCodeNull()
            Me(Me.tableC_ZaiMotochoMeisai.KamokuCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuHyojiNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiMotochoMeisai.KamokuHyojiNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuHyojiNameNull()
            Me(Me.tableC_ZaiMotochoMeisai.KamokuHyojiNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJiBumonCodeNull() As Boolean
            ' On a Deleted row this throws DeletedRowInaccessibleException, because the row has no
            ' current value to test.
            Return Me.IsNull(Me.tableC_ZaiMotochoMeisai.JiBumonCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJiBumonCodeNull()
            Me(Me.tableC_ZaiMotochoMeisai.JiBumonCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAiteBumonCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiMotochoMeisai.AiteBumonCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAiteBumonCodeNull()
            Me(Me.tableC_ZaiMotochoMeisai.AiteBumonCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHojoShiyoKbnNull() As Boolean
            ' For a Boolean cell, False and DBNull are different states. This returns True only
            ' for DBNull.
            Return Me.IsNull(Me.tableC_ZaiMotochoMeisai.HojoShiyoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHojoShiyoKbnNull()
            ' Afterwards IsHojoShiyoKbnNull returns True and NHojoShiyoKbn returns DBNull.
            Me(Me.tableC_ZaiMotochoMeisai.HojoShiyoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHojoCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiMotochoMeisai.HojoCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHojoCodeNull()
            Me(Me.tableC_ZaiMotochoMeisai.HojoCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHojoHyojiNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiMotochoMeisai.HojoHyojiNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHojoHyojiNameNull()
            Me(Me.tableC_ZaiMotochoMeisai.HojoHyojiNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTekiyoNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiMotochoMeisai.TekiyoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTekiyoNull()
            Me(Me.tableC_ZaiMotochoMeisai.TekiyoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJiJodanInputKazeiKbnNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiMotochoMeisai.JiJodanInputKazeiKbnNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJiJodanInputKazeiKbnNameNull()
            Me(Me.tableC_ZaiMotochoMeisai.JiJodanInputKazeiKbnNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJiGedanZeiritsuKbnNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiMotochoMeisai.JiGedanZeiritsuKbnNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJiGedanZeiritsuKbnNameNull()
            Me(Me.tableC_ZaiMotochoMeisai.JiGedanZeiritsuKbnNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariKingakuNull() As Boolean
            ' All five amount columns accept DBNull, so a row can hold KariKingaku without
            ' KashiKingaku. Check each cell separately before combining amounts.
            Return Me.IsNull(Me.tableC_ZaiMotochoMeisai.KariKingakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariKingakuNull()
            Me(Me.tableC_ZaiMotochoMeisai.KariKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiKingakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiMotochoMeisai.KashiKingakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiKingakuNull()
            Me(Me.tableC_ZaiMotochoMeisai.KashiKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariShohizeiKingakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiMotochoMeisai.KariShohizeiKingakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariShohizeiKingakuNull()
            Me(Me.tableC_ZaiMotochoMeisai.KariShohizeiKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiShohizeiKingakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiMotochoMeisai.KashiShohizeiKingakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiShohizeiKingakuNull()
            Me(Me.tableC_ZaiMotochoMeisai.KashiShohizeiKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZandakaNull() As Boolean
            ' A DBNull Zandaka is not the same as a balance of 0, and this method tells the two
            ' apart.
            Return Me.IsNull(Me.tableC_ZaiMotochoMeisai.ZandakaColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZandakaNull()
            Me(Me.tableC_ZaiMotochoMeisai.ZandakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSyubetsuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiMotochoMeisai.SyubetsuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSyubetsuNull()
            Me(Me.tableC_ZaiMotochoMeisai.SyubetsuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAnMatchKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiMotochoMeisai.AnMatchKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAnMatchKbnNull()
            Me(Me.tableC_ZaiMotochoMeisai.AnMatchKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIsMenzeiNull() As Boolean
            ' Checks only for DBNull. The stored Boolean itself is read through IsMenzei.
            Return Me.IsNull(Me.tableC_ZaiMotochoMeisai.IsMenzeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIsMenzeiNull()
            Me(Me.tableC_ZaiMotochoMeisai.IsMenzeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJiInvoceAddNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiMotochoMeisai.JiInvoceAddNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJiInvoceAddNameNull()
            ' SetNull members exist for 22 of the 24 columns, every column except TotalPage and
            ' Row.
            Me(Me.tableC_ZaiMotochoMeisai.JiInvoceAddNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class C_ZaiMotochoMeisaiRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Arguments of the typed row events: the affected row and the DataRowAction reported by
        ''' the base event, both fixed at construction.
        ''' </summary>
        Private eventRow As C_ZaiMotochoMeisaiRow
        
        ''' <summary>
        ''' Set once in the constructor. No member of this class changes it afterwards.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' The table's four On overrides build this from the base event's row and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As C_ZaiMotochoMeisaiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the same row object the table holds, so changes made through it in a handler
        ''' change the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As C_ZaiMotochoMeisaiRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the DataRowAction from the base event: for example Add for a new row, Change for
        ''' an edit and Delete for a deletion.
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
