' Holds rows of 24 columns in memory as a typed DataSet with one table, keyed by the five columns
' Tsukisu, BumonCode, TitleKbn, GyoRenban and Edaban. The dataset builds the table in InitClass
' and keeps a cached reference to it. InitVars refreshes that reference by table name after
' deserialization, XML reading, cloning or a table removal. The table caches its column objects in
' the same way, and each row reaches its cells through those cached columns. Rows offer two
' accessors per column: an N-prefixed one that passes the raw Object, DBNull included, and a typed
' one that routes reads through NullReplace. Row events from the base DataTable are raised again
' as typed events, and two shared schema methods describe the types to XML serialization,
' registering an identical schema only once.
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
 Global.System.Xml.Serialization.XmlRootAttribute("CZaiBumonNikiHikakuSonnekiOutputMeisaiData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class CZaiBumonNikiHikakuSonnekiOutputMeisaiData
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Cached reference to the only table. InitVars re-reads it from Tables by name, so it is
    ''' Nothing whenever no table of that name exists, for example after a removal or after a
    ''' deserialized schema that lacks it. Every typed access through the
    ''' C_ZaiBumonNikiHikakuSonnekiOutputMeisai property goes through this field, so it must be
    ''' refreshed whenever Tables changes.
    ''' </summary>
    Private tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai As C_ZaiBumonNikiHikakuSonnekiOutputMeisaiDataTable
    
    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode. It starts as IncludeSchema,
    ''' InitClass sets the same value again, and Clone copies it to the new instance, so a clone
    ''' serializes its schema the same way as the original.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
	''' <summary>
	''' InitClass uses this as the DataSetName. It equals the XmlRoot name declared on the class, so
	''' the root element name and the dataset name stay identical unless one of them is changed
	''' alone.
	''' </summary>
	Public Const TypeDataSetId As String = "CZaiBumonNikiHikakuSonnekiOutputMeisaiData"
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket the schema build in InitClass, so the table and its
        ' primary key constraint are set up as one initialization step.
        Me.BeginInit
        Me.InitClass
        ' One handler serves both the table and relation collections and reacts only to removals,
        ' see SchemaChanged. It is attached after InitClass, so the initial Tables.Add happens
        ' before any handler exists.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' Passing false stops the base from building the schema. This constructor builds it
        ' itself, in one of two ways depending on how the data was serialized.
        MyBase.New(info, context, false)
        ' Binary branch: the base has already restored the tables, and the typed table's own
        ' deserialization constructor binds its column fields. InitVars(false) therefore only
        ' rebinds the cached table field and leaves the columns alone.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The XML path stores the schema text under the key XmlSchema. It is read before the mode
        ' check because the remaining code in both branches needs it.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema, the schema is first loaded into a plain DataSet. Its table is then
        ' rebuilt as the typed table and merged in, so the cached fields end up pointing at typed
        ' objects rather than plain DataTables.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' If the incoming schema has no table of this name, nothing is added. After InitVars,
            ' the cached table field and the typed property then stay Nothing.
            If (Not (ds.Tables("C_ZaiBumonNikiHikakuSonnekiOutputMeisai")) Is Nothing) Then
                ' The typed table built from the template copies only name, case sensitivity,
                ' locale, namespace, prefix and minimum capacity. It starts with no columns; they
                ' arrive through the Merge below.
                MyBase.Tables.Add(New C_ZaiBumonNikiHikakuSonnekiOutputMeisaiDataTable(ds.Tables("C_ZaiBumonNikiHikakuSonnekiOutputMeisai")))
            End If
            ' Dataset-level settings are copied from the incoming schema before merging, so
            ' EnforceConstraints, CaseSensitive and Locale take the serialized values rather than
            ' defaults.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add lets the merge add the columns and the constraint that the
            ' empty typed table lacks. The source DataSet holds only schema here, so no rows are
            ' merged at this point.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' InitVars with its default argument of true rebinds both the cached table and the
            ' table's column fields, now that the columns exist.
            Me.InitVars
        Else
            ' Without an included schema, the schema text is read straight into this instance
            ' instead of going through the copy-and-merge path.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded only after a schema is in place, because the rows need the columns to
        ' exist.
        Me.GetSerializationData(info, context)
        ' The handlers are attached only after the schema and the data are loaded, so the setup
        ' above runs with no SchemaChanged handler present.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property C_ZaiBumonNikiHikakuSonnekiOutputMeisai() As C_ZaiBumonNikiHikakuSonnekiOutputMeisaiDataTable
        Get
            ' Returns the cached table field. It is Nothing if InitVars found no table of this
            ' name, so code that runs after deserialization may need to check it.
            Return Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai
        End Get
    End Property
    
    ''' <summary>
    ''' Overridden to keep the mode in a field of this class. The base serialization code reads it
    ''' through this property to decide whether the schema is written together with the data.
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
    ''' Shadows the base property only to hide it from designer serialization. It returns the very
    ''' same collection as MyBase.Tables, so a removal through either one reaches SchemaChanged.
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
    ''' Same as Tables: it returns the same relation collection, hidden from designer serialization.
    ''' This dataset defines no relations itself, but removals from the collection still reach
    ''' SchemaChanged.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        ' The base DataSet calls this when it needs the derived schema built. It repeats the
        ' public constructor's BeginInit, InitClass and EndInit sequence but attaches no
        ' SchemaChanged handlers.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base Clone copies structure but not rows. InitVars then binds the clone's cached
        ' table and column fields to the clone's own Tables collection.
        Dim cln As CZaiBumonNikiHikakuSonnekiOutputMeisaiData = CType(MyBase.Clone,CZaiBumonNikiHikakuSonnekiOutputMeisaiData)
        cln.InitVars
        ' SchemaSerializationMode lives in a field of this class, so it is copied explicitly.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning false keeps designer serialization from writing the table collection as a
        ' property; the table is carried by the XML schema instead.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Returns false for the same reason as ShouldSerializeTables; this dataset defines no
        ' relations of its own.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' Called when the dataset is read through IXmlSerializable.
        ' DetermineSchemaSerializationMode inspects the incoming XML to see whether it carries a
        ' schema.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset clears the existing tables and relations first, so the incoming content
            ' replaces what this instance held instead of mixing with it. The cached table field
            ' is stale until InitVars runs below.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' Here ReadXml loads both schema and rows into the plain DataSet. The later Merge
            ' therefore brings columns and data into the typed table, and incoming values
            ' overwrite because preserveChanges is false.
            ds.ReadXml(reader)
            If (Not (ds.Tables("C_ZaiBumonNikiHikakuSonnekiOutputMeisai")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiBumonNikiHikakuSonnekiOutputMeisaiDataTable(ds.Tables("C_ZaiBumonNikiHikakuSonnekiOutputMeisai")))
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
            ' Without an included schema, the XML is read straight into this instance; InitVars
            ' then rebinds the cached fields to whatever table now exists.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' The schema is serialized into memory and parsed back into an XmlSchema object, the form
        ' that the two schema provider methods compare and register.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' The writer leaves the stream at its end. Rewinding is needed, or XmlSchema.Read would
        ' find no content.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        ' Shorthand that also refreshes the table's column fields. It is used after Clone, after
        ' XML reads and on schema removals.
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' Looks the table up by name and yields Nothing when no such table exists. CType raises
        ' InvalidCastException if a table of that name exists but is a plain DataTable rather than
        ' the typed one.
        Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai = CType(MyBase.Tables("C_ZaiBumonNikiHikakuSonnekiOutputMeisai"),C_ZaiBumonNikiHikakuSonnekiOutputMeisaiDataTable)
        ' initTable is false only on the binary deserialization path, where the typed table has
        ' already bound its own columns.
        If (initTable = true) Then
            If (Not (Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai) Is Nothing) Then
                Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
		' Builds the fixed dataset schema: the name from TypeDataSetId, an empty prefix, a fixed
		' XML namespace, constraint checking switched on, and the single table.
		Me.DataSetName = CZaiBumonNikiHikakuSonnekiOutputMeisaiData.TypeDataSetId
        Me.Prefix = ""
        ' GetTypedDataSetSchema also uses this namespace for its wildcard element, and
        ' GetTypedTableSchema writes it as the fixed namespace attribute, so changing it changes
        ' both schemas.
        Me.Namespace = "http://tempuri.org/CZaiBumonNikiHikakuSonnekiOutputMeisaiData.xsd"
        ' With constraints enforced, the table's five-column primary key is checked whenever rows
        ' are added, so a duplicate key raises ConstraintException at once.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The table builds its own columns and key in its constructor. The field is set before
        ' Tables.Add, so it is already valid when the collection changes.
        Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai = New C_ZaiBumonNikiHikakuSonnekiOutputMeisaiDataTable()
        MyBase.Tables.Add(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeC_ZaiBumonNikiHikakuSonnekiOutputMeisai() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals matter. InitVars re-reads the table by name, so after Tables.Remove of
        ' this table the cached field becomes Nothing instead of pointing at a detached table.
        ' Adds and refreshes are ignored, so a table added later is picked up only by the next
        ' InitVars call.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A temporary instance is built only to read its namespace and its schema; it holds no
        ' data.
        Dim ds As CZaiBumonNikiHikakuSonnekiOutputMeisaiData = New CZaiBumonNikiHikakuSonnekiOutputMeisaiData()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' A duplicate is possible only when xs already has schemas for this namespace; otherwise
        ' the schema is added directly below.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' The dataset's schema is written once into s1. Each candidate is written into s2,
                ' which SetLength(0) empties before reuse so that bytes from an earlier candidate
                ' never remain.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' A candidate of a different length is ruled out without reading any bytes.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Advances both streams while their bytes match. Example: two 800-byte
                        ' schemas that first differ at the byte with index 40 stop with
                        ' s1.Position at 41. That is not 800, so the next candidate is tried;
                        ' identical schemas end with Position equal to 800.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 means an identical schema is already registered,
                        ' so the type is returned without adding a second copy.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally block closes both streams on every exit, including the early return
                ' on a match and any exception from writing a schema.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when xs had no schema for the namespace or no candidate matched byte for byte.
        xs.Add(dsSchema)
        Return type
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub C_ZaiBumonNikiHikakuSonnekiOutputMeisaiRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiBumonNikiHikakuSonnekiOutputMeisaiRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class C_ZaiBumonNikiHikakuSonnekiOutputMeisaiDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiBumonNikiHikakuSonnekiOutputMeisaiRow)
        
        ''' <summary>
        ''' Column fields are set either by InitClass, for a table built by its own constructor, or
        ''' by InitVars, for a table whose columns came from a schema or from deserialization. Until
        ''' then they are Nothing, and the row accessors and column properties need them set.
        ''' </summary>
        Private columnTsukisu As Global.System.Data.DataColumn
        
        Private columnBumonCode As Global.System.Data.DataColumn
        
        Private columnTitleKbn As Global.System.Data.DataColumn
        
        Private columnGyoRenban As Global.System.Data.DataColumn
        
        Private columnEdaban As Global.System.Data.DataColumn
        
        Private columnGyoKbn As Global.System.Data.DataColumn
        
        Private columnKakko1 As Global.System.Data.DataColumn
        
        Private columnKamokuName As Global.System.Data.DataColumn
        
        Private columnKakko2 As Global.System.Data.DataColumn
        
        Private columnKamokuCode As Global.System.Data.DataColumn
        
        Private columnTogetsuZenKingaku As Global.System.Data.DataColumn
        
        Private columnTogetsuZenKoseihi As Global.System.Data.DataColumn
        
        Private columnTogetsuTokiKingaku As Global.System.Data.DataColumn
        
        Private columnTogetsuTokiKoseihi As Global.System.Data.DataColumn
        
        Private columnTogetsuZogen As Global.System.Data.DataColumn
        
        Private columnTogetsuHiritsu As Global.System.Data.DataColumn
        
        Private columnRuikeiZenKingaku As Global.System.Data.DataColumn
        
        Private columnRuikeiZenKoseihi As Global.System.Data.DataColumn
        
        Private columnRuikeiTokiKingaku As Global.System.Data.DataColumn
        
        Private columnRuikeiTokiKoseihi As Global.System.Data.DataColumn
        
        Private columnRuikeiZogen As Global.System.Data.DataColumn
        
        Private columnRuikeiHiritsu As Global.System.Data.DataColumn
        
        Private columnKasenKbn As Global.System.Data.DataColumn
        
        Private columnAmikakeKbn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The name is set before InitClass. It must match the name that the dataset's InitVars
            ' and its schema-merge paths look up, or the dataset's cached table field ends up
            ' Nothing.
            Me.TableName = "C_ZaiBumonNikiHikakuSonnekiOutputMeisai"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are set only when the template overrides its
            ' DataSet's value; otherwise this table keeps inheriting them from the DataSet it
            ' joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name. A template in en-US inside a ja-JP dataset
            ' gets its Locale set here, while matching names leave the locale inherited.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base restores the columns from the serialized data, and InitVars then binds the
            ' column fields by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TsukisuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsukisu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BumonCodeColumn() As Global.System.Data.DataColumn
            Get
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
        Public ReadOnly Property GyoRenbanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGyoRenban
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EdabanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEdaban
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGyoKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kakko1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKakko1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KamokuNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamokuName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kakko2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKakko2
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
        Public ReadOnly Property TogetsuZenKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTogetsuZenKingaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TogetsuZenKoseihiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTogetsuZenKoseihi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TogetsuTokiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTogetsuTokiKingaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TogetsuTokiKoseihiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTogetsuTokiKoseihi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TogetsuZogenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTogetsuZogen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TogetsuHiritsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTogetsuHiritsu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RuikeiZenKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuikeiZenKingaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RuikeiZenKoseihiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuikeiZenKoseihi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RuikeiTokiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuikeiTokiKingaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RuikeiTokiKoseihiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuikeiTokiKoseihi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RuikeiZogenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuikeiZogen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RuikeiHiritsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuikeiHiritsu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KasenKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKasenKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AmikakeKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmikakeKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in the Rows collection, including rows marked Deleted whose
                ' deletion has not yet been accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiBumonNikiHikakuSonnekiOutputMeisaiRow
            Get
                ' Valid indexes run from 0 to Count minus 1. The cast matches because this table
                ' creates its rows through NewRowFromBuilder, which makes typed rows.
                Return CType(Me.Rows(index),C_ZaiBumonNikiHikakuSonnekiOutputMeisaiRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiBumonNikiHikakuSonnekiOutputMeisaiRowChanging As C_ZaiBumonNikiHikakuSonnekiOutputMeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiBumonNikiHikakuSonnekiOutputMeisaiRowChanged As C_ZaiBumonNikiHikakuSonnekiOutputMeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiBumonNikiHikakuSonnekiOutputMeisaiRowDeleting As C_ZaiBumonNikiHikakuSonnekiOutputMeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiBumonNikiHikakuSonnekiOutputMeisaiRowDeleted As C_ZaiBumonNikiHikakuSonnekiOutputMeisaiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddC_ZaiBumonNikiHikakuSonnekiOutputMeisaiRow(ByVal row As C_ZaiBumonNikiHikakuSonnekiOutputMeisaiRow)
            ' The row should come from this table's NewRow and must not already be attached. The
            ' add fails if a key column holds DBNull or if another row has the same key.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddC_ZaiBumonNikiHikakuSonnekiOutputMeisaiRow( _
                    ByVal Tsukisu As Integer,  _
                    ByVal BumonCode As String,  _
                    ByVal TitleKbn As Integer,  _
                    ByVal GyoRenban As Integer,  _
                    ByVal Edaban As Integer,  _
                    ByVal GyoKbn As String,  _
                    ByVal Kakko1 As String,  _
                    ByVal KamokuName As String,  _
                    ByVal Kakko2 As String,  _
                    ByVal KamokuCode As String,  _
                    ByVal TogetsuZenKingaku As Decimal,  _
                    ByVal TogetsuZenKoseihi As Decimal,  _
                    ByVal TogetsuTokiKingaku As Decimal,  _
                    ByVal TogetsuTokiKoseihi As Decimal,  _
                    ByVal TogetsuZogen As Decimal,  _
                    ByVal TogetsuHiritsu As Decimal,  _
                    ByVal RuikeiZenKingaku As Decimal,  _
                    ByVal RuikeiZenKoseihi As Decimal,  _
                    ByVal RuikeiTokiKingaku As Decimal,  _
                    ByVal RuikeiTokiKoseihi As Decimal,  _
                    ByVal RuikeiZogen As Decimal,  _
                    ByVal RuikeiHiritsu As Decimal,  _
                    ByVal KasenKbn As Integer,  _
                    ByVal AmikakeKbn As Integer) As C_ZaiBumonNikiHikakuSonnekiOutputMeisaiRow
            ' Creates a detached typed row, fills every cell by position and adds it, which runs
            ' the key and null checks.
            Dim rowC_ZaiBumonNikiHikakuSonnekiOutputMeisaiRow As C_ZaiBumonNikiHikakuSonnekiOutputMeisaiRow = CType(Me.NewRow,C_ZaiBumonNikiHikakuSonnekiOutputMeisaiRow)
            ' The array order must match the column order in InitClass, because ItemArray assigns
            ' by position: index 0 is Tsukisu, 4 is Edaban, 9 is KamokuCode, 15 is TogetsuHiritsu,
            ' 21 is RuikeiHiritsu and 23 is AmikakeKbn, 24 values in all. The numeric parameters
            ' cannot carry DBNull, so clearing a cell needs the N-prefixed properties or a
            ' Set…Null method.
            Dim columnValuesArray() As Object = New Object() {Tsukisu, BumonCode, TitleKbn, GyoRenban, Edaban, GyoKbn, Kakko1, KamokuName, Kakko2, KamokuCode, TogetsuZenKingaku, TogetsuZenKoseihi, TogetsuTokiKingaku, TogetsuTokiKoseihi, TogetsuZogen, TogetsuHiritsu, RuikeiZenKingaku, RuikeiZenKoseihi, RuikeiTokiKingaku, RuikeiTokiKoseihi, RuikeiZogen, RuikeiHiritsu, KasenKbn, AmikakeKbn}
            rowC_ZaiBumonNikiHikakuSonnekiOutputMeisaiRow.ItemArray = columnValuesArray
            ' If another row already has the same five key values, Rows.Add raises
            ' ConstraintException and the row is not added, so the method returns only after a
            ' successful add.
            Me.Rows.Add(rowC_ZaiBumonNikiHikakuSonnekiOutputMeisaiRow)
            Return rowC_ZaiBumonNikiHikakuSonnekiOutputMeisaiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByTsukisuBumonCodeTitleKbnGyoRenbanEdaban(ByVal Tsukisu As Integer, ByVal BumonCode As String, ByVal TitleKbn As Integer, ByVal GyoRenban As Integer, ByVal Edaban As Integer) As C_ZaiBumonNikiHikakuSonnekiOutputMeisaiRow
            ' Searches by the primary key set in InitClass; the values must be given in the key's
            ' column order. Example: Find(4, "0100", 1, 10, 0) returns the row whose five key
            ' cells hold exactly those values, or Nothing when there is none.
            Return CType(Me.Rows.Find(New Object() {Tsukisu, BumonCode, TitleKbn, GyoRenban, Edaban}),C_ZaiBumonNikiHikakuSonnekiOutputMeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base copies columns and constraints but no rows. InitVars then binds the clone's
            ' column fields to the clone's own columns.
            Dim cln As C_ZaiBumonNikiHikakuSonnekiOutputMeisaiDataTable = CType(MyBase.Clone,C_ZaiBumonNikiHikakuSonnekiOutputMeisaiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Base operations such as Clone call this to create the typed class instead of a plain
            ' DataTable.
            Return New C_ZaiBumonNikiHikakuSonnekiOutputMeisaiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Binds each field by column name. A name missing from the current schema leaves that
            ' field Nothing without raising an error.
            Me.columnTsukisu = MyBase.Columns("Tsukisu")
            Me.columnBumonCode = MyBase.Columns("BumonCode")
            Me.columnTitleKbn = MyBase.Columns("TitleKbn")
            Me.columnGyoRenban = MyBase.Columns("GyoRenban")
            Me.columnEdaban = MyBase.Columns("Edaban")
            Me.columnGyoKbn = MyBase.Columns("GyoKbn")
            Me.columnKakko1 = MyBase.Columns("Kakko1")
            Me.columnKamokuName = MyBase.Columns("KamokuName")
            Me.columnKakko2 = MyBase.Columns("Kakko2")
            Me.columnKamokuCode = MyBase.Columns("KamokuCode")
            Me.columnTogetsuZenKingaku = MyBase.Columns("TogetsuZenKingaku")
            Me.columnTogetsuZenKoseihi = MyBase.Columns("TogetsuZenKoseihi")
            Me.columnTogetsuTokiKingaku = MyBase.Columns("TogetsuTokiKingaku")
            Me.columnTogetsuTokiKoseihi = MyBase.Columns("TogetsuTokiKoseihi")
            Me.columnTogetsuZogen = MyBase.Columns("TogetsuZogen")
            Me.columnTogetsuHiritsu = MyBase.Columns("TogetsuHiritsu")
            Me.columnRuikeiZenKingaku = MyBase.Columns("RuikeiZenKingaku")
            Me.columnRuikeiZenKoseihi = MyBase.Columns("RuikeiZenKoseihi")
            Me.columnRuikeiTokiKingaku = MyBase.Columns("RuikeiTokiKingaku")
            Me.columnRuikeiTokiKoseihi = MyBase.Columns("RuikeiTokiKoseihi")
            Me.columnRuikeiZogen = MyBase.Columns("RuikeiZogen")
            Me.columnRuikeiHiritsu = MyBase.Columns("RuikeiHiritsu")
            Me.columnKasenKbn = MyBase.Columns("KasenKbn")
            Me.columnAmikakeKbn = MyBase.Columns("AmikakeKbn")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in a fixed order that the value array of the add-row overload
            ' relies on: 6 Integer, 6 String and 12 Decimal columns.
            Me.columnTsukisu = New Global.System.Data.DataColumn("Tsukisu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsukisu)
            Me.columnBumonCode = New Global.System.Data.DataColumn("BumonCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonCode)
            Me.columnTitleKbn = New Global.System.Data.DataColumn("TitleKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitleKbn)
            Me.columnGyoRenban = New Global.System.Data.DataColumn("GyoRenban", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoRenban)
            Me.columnEdaban = New Global.System.Data.DataColumn("Edaban", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEdaban)
            Me.columnGyoKbn = New Global.System.Data.DataColumn("GyoKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoKbn)
            Me.columnKakko1 = New Global.System.Data.DataColumn("Kakko1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKakko1)
            Me.columnKamokuName = New Global.System.Data.DataColumn("KamokuName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuName)
            Me.columnKakko2 = New Global.System.Data.DataColumn("Kakko2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKakko2)
            Me.columnKamokuCode = New Global.System.Data.DataColumn("KamokuCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuCode)
            Me.columnTogetsuZenKingaku = New Global.System.Data.DataColumn("TogetsuZenKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTogetsuZenKingaku)
            Me.columnTogetsuZenKoseihi = New Global.System.Data.DataColumn("TogetsuZenKoseihi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTogetsuZenKoseihi)
            Me.columnTogetsuTokiKingaku = New Global.System.Data.DataColumn("TogetsuTokiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTogetsuTokiKingaku)
            Me.columnTogetsuTokiKoseihi = New Global.System.Data.DataColumn("TogetsuTokiKoseihi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTogetsuTokiKoseihi)
            Me.columnTogetsuZogen = New Global.System.Data.DataColumn("TogetsuZogen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTogetsuZogen)
            Me.columnTogetsuHiritsu = New Global.System.Data.DataColumn("TogetsuHiritsu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTogetsuHiritsu)
            Me.columnRuikeiZenKingaku = New Global.System.Data.DataColumn("RuikeiZenKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuikeiZenKingaku)
            Me.columnRuikeiZenKoseihi = New Global.System.Data.DataColumn("RuikeiZenKoseihi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuikeiZenKoseihi)
            Me.columnRuikeiTokiKingaku = New Global.System.Data.DataColumn("RuikeiTokiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuikeiTokiKingaku)
            Me.columnRuikeiTokiKoseihi = New Global.System.Data.DataColumn("RuikeiTokiKoseihi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuikeiTokiKoseihi)
            Me.columnRuikeiZogen = New Global.System.Data.DataColumn("RuikeiZogen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuikeiZogen)
            Me.columnRuikeiHiritsu = New Global.System.Data.DataColumn("RuikeiHiritsu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuikeiHiritsu)
            Me.columnKasenKbn = New Global.System.Data.DataColumn("KasenKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKasenKbn)
            Me.columnAmikakeKbn = New Global.System.Data.DataColumn("AmikakeKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmikakeKbn)
            ' The final true makes these five columns the table's primary key, which Rows.Find and
            ' the FindBy method depend on. With EnforceConstraints on, rows that duplicate the key
            ' are rejected when added.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTsukisu, Me.columnBumonCode, Me.columnTitleKbn, Me.columnGyoRenban, Me.columnEdaban}, true))
            ' Only the five key columns reject DBNull. The other 19 columns keep the default and
            ' accept it, and only those 19 have the Is…Null and Set…Null methods in the row class.
            Me.columnTsukisu.AllowDBNull = false
            Me.columnBumonCode.AllowDBNull = false
            Me.columnTitleKbn.AllowDBNull = false
            Me.columnGyoRenban.AllowDBNull = false
            Me.columnEdaban.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewC_ZaiBumonNikiHikakuSonnekiOutputMeisaiRow() As C_ZaiBumonNikiHikakuSonnekiOutputMeisaiRow
            ' Returns a detached typed row with every cell at its default of DBNull. The row joins
            ' the table only when it is passed to an add method.
            Return CType(Me.NewRow,C_ZaiBumonNikiHikakuSonnekiOutputMeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base calls this for every row it creates, which makes the rows of this table
            ' instances of the typed row class.
            Return New C_ZaiBumonNikiHikakuSonnekiOutputMeisaiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base which row type to use when it creates arrays of rows.
            Return GetType(C_ZaiBumonNikiHikakuSonnekiOutputMeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base raises its untyped RowChanged first. The typed event follows only if a
            ' handler is attached, which is checked through the event's implicit backing delegate
            ' field.
            MyBase.OnRowChanged(e)
            If (Not (Me.C_ZaiBumonNikiHikakuSonnekiOutputMeisaiRowChangedEvent) Is Nothing) Then
                RaiseEvent C_ZaiBumonNikiHikakuSonnekiOutputMeisaiRowChanged(Me, New C_ZaiBumonNikiHikakuSonnekiOutputMeisaiRowChangeEvent(CType(e.Row,C_ZaiBumonNikiHikakuSonnekiOutputMeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same order as in OnRowChanged: the untyped RowChanging comes first, then the typed
            ' event for the row that is about to change.
            MyBase.OnRowChanging(e)
            If (Not (Me.C_ZaiBumonNikiHikakuSonnekiOutputMeisaiRowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiBumonNikiHikakuSonnekiOutputMeisaiRowChanging(Me, New C_ZaiBumonNikiHikakuSonnekiOutputMeisaiRowChangeEvent(CType(e.Row,C_ZaiBumonNikiHikakuSonnekiOutputMeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' When this runs, the row is already in the Deleted state. Handlers that read its
            ' current values get an exception, while its original values stay readable.
            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ZaiBumonNikiHikakuSonnekiOutputMeisaiRowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiBumonNikiHikakuSonnekiOutputMeisaiRowDeleted(Me, New C_ZaiBumonNikiHikakuSonnekiOutputMeisaiRowChangeEvent(CType(e.Row,C_ZaiBumonNikiHikakuSonnekiOutputMeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Runs before the deletion, so handlers can still read the row's current values.
            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ZaiBumonNikiHikakuSonnekiOutputMeisaiRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiBumonNikiHikakuSonnekiOutputMeisaiRowDeleting(Me, New C_ZaiBumonNikiHikakuSonnekiOutputMeisaiRowChangeEvent(CType(e.Row,C_ZaiBumonNikiHikakuSonnekiOutputMeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveC_ZaiBumonNikiHikakuSonnekiOutputMeisaiRow(ByVal row As C_ZaiBumonNikiHikakuSonnekiOutputMeisaiRow)
            ' Rows.Remove deletes the row and accepts the deletion in one step. The row therefore
            ' disappears instead of staying behind in the Deleted state, as DataRow.Delete would
            ' leave it.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CZaiBumonNikiHikakuSonnekiOutputMeisaiData = New CZaiBumonNikiHikakuSonnekiOutputMeisaiData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs of Decimal.MaxValue makes the schema part optional and
            ' unbounded. Lax processing validates content only where a matching declaration is
            ' found.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 makes the diffgram element required, while Lax processing again
            ' validates only what has a declaration.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed attributes record the dataset namespace and this table's class name, so
            ' the XML can be tied back to this type.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "C_ZaiBumonNikiHikakuSonnekiOutputMeisaiDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Same byte-for-byte check as in GetTypedDataSetSchema: the schema is added only if no
            ' candidate of equal length matches it in every byte.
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class C_ZaiBumonNikiHikakuSonnekiOutputMeisaiRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Set once from the owning table when the row is built. Every accessor reads its column
        ''' objects from here, so the table's column fields must already be bound.
        ''' </summary>
        Private tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai As C_ZaiBumonNikiHikakuSonnekiOutputMeisaiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast assumes the builder belongs to the typed table, as it does when this
            ' constructor is called from NewRowFromBuilder.
            Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai = CType(Me.Table,C_ZaiBumonNikiHikakuSonnekiOutputMeisaiDataTable)
        End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property NTsukisu() As Object
			Get
				' N-prefixed properties pass cell values as Object with no conversion, so reads
				' can return DBNull.Value. Tsukisu is a key column, so storing DBNull through the
				' setter is rejected once the row is in the table.
				Return Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.TsukisuColumn)
			End Get
			Set(ByVal value As Object)
				Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.TsukisuColumn) = value
			End Set
		End Property

		Public Property Tsukisu() As Integer
			Get
				' The typed getter hands the raw cell to NullReplace.NInt and returns its result.
				' The setter stores the Integer unchanged.
				Return NullReplace.NInt(Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.TsukisuColumn))
			End Get
			Set(ByVal value As Integer)
				Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.TsukisuColumn) = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property NBumonCode() As Object
			Get
				Return Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.BumonCodeColumn)
			End Get
			Set(ByVal value As Object)
				Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.BumonCodeColumn) = value
			End Set
		End Property

		Public Property BumonCode() As String
			Get
				' Reads go through NullReplace.NStr. BumonCode is a key column, so a row that is
				' in the table always holds a value here.
				Return NullReplace.NStr(Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.BumonCodeColumn))
			End Get
			Set(ByVal value As String)
				Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.BumonCodeColumn) = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property NTitleKbn() As Object
			Get
				Return Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.TitleKbnColumn)
			End Get
			Set(ByVal value As Object)
				Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.TitleKbnColumn) = value
			End Set
		End Property

		Public Property TitleKbn() As Integer
			Get
				Return NullReplace.NInt(Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.TitleKbnColumn))
			End Get
			Set(ByVal value As Integer)
				Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.TitleKbnColumn) = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property NGyoRenban() As Object
			Get
				Return Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.GyoRenbanColumn)
			End Get
			Set(ByVal value As Object)
				Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.GyoRenbanColumn) = value
			End Set
		End Property

		Public Property GyoRenban() As Integer
			Get
				Return NullReplace.NInt(Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.GyoRenbanColumn))
			End Get
			Set(ByVal value As Integer)
				Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.GyoRenbanColumn) = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property NEdaban() As Object
			Get
				Return Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.EdabanColumn)
			End Get
			Set(ByVal value As Object)
				Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.EdabanColumn) = value
			End Set
		End Property

		Public Property Edaban() As Integer
			Get
				Return NullReplace.NInt(Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.EdabanColumn))
			End Get
			Set(ByVal value As Integer)
				Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.EdabanColumn) = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property NGyoKbn() As Object
			Get
				' Raw access to GyoKbn. Unlike the key columns, this column accepts DBNull, so
				' reads may return DBNull.Value and writes may store it.
				Return Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.GyoKbnColumn)
			End Get
			Set(ByVal value As Object)
				Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.GyoKbnColumn) = value
			End Set
		End Property

		Public Property GyoKbn() As String
			Get
				Try
					' For the nullable columns, the typed getter wraps the NullReplace call. An
					' InvalidCastException raised there is rethrown as a StrongTypingException
					' whose message names the table and this column, with the original exception
					' kept as the inner exception.
					Return NullReplace.NStr(Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.GyoKbnColumn))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonNikiHikakuSonnekiOutputMeisai' にある列 'GyoKbn' の値は DBNull " & _
							"です。", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.GyoKbnColumn) = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property NKakko1() As Object
			Get
				Return Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.Kakko1Column)
			End Get
			Set(ByVal value As Object)
				Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.Kakko1Column) = value
			End Set
		End Property

		Public Property Kakko1() As String
			Get
				Try
					' Same pattern as GyoKbn. IsKakko1Null tells a stored DBNull apart from
					' whatever NullReplace.NStr returns for it.
					Return NullReplace.NStr(Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.Kakko1Column))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonNikiHikakuSonnekiOutputMeisai' にある列 'Kakko1' の値は DBN" & _
							"ull です。", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.Kakko1Column) = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property NKamokuName() As Object
			Get
				' Returns DBNull.Value when the cell is empty, unlike KamokuName, which passes the
				' cell through NullReplace.NStr first.
				Return Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.KamokuNameColumn)
			End Get
			Set(ByVal value As Object)
				Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.KamokuNameColumn) = value
			End Set
		End Property

		Public Property KamokuName() As String
			Get
				Try
					Return NullReplace.NStr(Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.KamokuNameColumn))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonNikiHikakuSonnekiOutputMeisai' にある列 'KamokuName' の値は DB" & _
							"Null です。", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.KamokuNameColumn) = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property NKakko2() As Object
			Get
				Return Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.Kakko2Column)
			End Get
			Set(ByVal value As Object)
				Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.Kakko2Column) = value
			End Set
		End Property

		Public Property Kakko2() As String
			Get
				Try
					Return NullReplace.NStr(Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.Kakko2Column))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonNikiHikakuSonnekiOutputMeisai' にある列 'Kakko2' の値は DBN" & _
							"ull です。", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.Kakko2Column) = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property NKamokuCode() As Object
			Get
				Return Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.KamokuCodeColumn)
			End Get
			Set(ByVal value As Object)
				Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.KamokuCodeColumn) = value
			End Set
		End Property

		Public Property KamokuCode() As String
			Get
				Try
					Return NullReplace.NStr(Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.KamokuCodeColumn))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonNikiHikakuSonnekiOutputMeisai' にある列 'KamokuCode' の値は" & _
							" DBNull です。", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.KamokuCodeColumn) = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property NTogetsuZenKingaku() As Object
			Get
				Return Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.TogetsuZenKingakuColumn)
			End Get
			Set(ByVal value As Object)
				Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.TogetsuZenKingakuColumn) = value
			End Set
		End Property

		Public Property TogetsuZenKingaku() As Decimal
			Get
				Try
					' Decimal columns use NullReplace.NDec in the same way. The setter always
					' stores a Decimal, so clearing this cell needs SetTogetsuZenKingakuNull or
					' NTogetsuZenKingaku.
					Return NullReplace.NDec(Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.TogetsuZenKingakuColumn))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonNikiHikakuSonnekiOutputMeisai' にある列 'TogetsuZenKingaku'" & _
							" の値は DBNull です。", e)
				End Try
			End Get
			Set(ByVal value As Decimal)
				Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.TogetsuZenKingakuColumn) = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property NTogetsuZenKoseihi() As Object
			Get
				Return Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.TogetsuZenKoseihiColumn)
			End Get
			Set(ByVal value As Object)
				Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.TogetsuZenKoseihiColumn) = value
			End Set
		End Property

		Public Property TogetsuZenKoseihi() As Decimal
			Get
				Try
					Return NullReplace.NDec(Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.TogetsuZenKoseihiColumn))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonNikiHikakuSonnekiOutputMeisai' にある列 'TogetsuZenKoseihi'" & _
							" の値は DBNull です。", e)
				End Try
			End Get
			Set(ByVal value As Decimal)
				Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.TogetsuZenKoseihiColumn) = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property NTogetsuTokiKingaku() As Object
			Get
				Return Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.TogetsuTokiKingakuColumn)
			End Get
			Set(ByVal value As Object)
				Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.TogetsuTokiKingakuColumn) = value
			End Set
		End Property

		Public Property TogetsuTokiKingaku() As Decimal
			Get
				Try
					Return NullReplace.NDec(Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.TogetsuTokiKingakuColumn))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonNikiHikakuSonnekiOutputMeisai' にある列 'TogetsuTokiKingaku'" & _
							" の値は DBNull です。", e)
				End Try
			End Get
			Set(ByVal value As Decimal)
				Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.TogetsuTokiKingakuColumn) = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property NTogetsuTokiKoseihi() As Object
			Get
				Return Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.TogetsuTokiKoseihiColumn)
			End Get
			Set(ByVal value As Object)
				Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.TogetsuTokiKoseihiColumn) = value
			End Set
		End Property

		Public Property TogetsuTokiKoseihi() As Decimal
			Get
				Try
					Return NullReplace.NDec(Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.TogetsuTokiKoseihiColumn))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonNikiHikakuSonnekiOutputMeisai' にある列 'TogetsuTokiKoseihi'" & _
							" の値は DBNull です。", e)
				End Try
			End Get
			Set(ByVal value As Decimal)
				Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.TogetsuTokiKoseihiColumn) = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property NTogetsuZogen() As Object
			Get
				' Writing Nothing or DBNull.Value here clears the cell, because the column allows
				' DBNull. A value the column's Decimal type cannot hold is rejected by the
				' DataRow.
				Return Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.TogetsuZogenColumn)
			End Get
			Set(ByVal value As Object)
				Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.TogetsuZogenColumn) = value
			End Set
		End Property

		Public Property TogetsuZogen() As Decimal
			Get
				Try
					Return NullReplace.NDec(Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.TogetsuZogenColumn))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonNikiHikakuSonnekiOutputMeisai' にある列 'TogetsuZogen' の値は" & _
							" DBNull です。", e)
				End Try
			End Get
			Set(ByVal value As Decimal)
				Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.TogetsuZogenColumn) = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property NTogetsuHiritsu() As Object
			Get
				Return Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.TogetsuHiritsuColumn)
			End Get
			Set(ByVal value As Object)
				Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.TogetsuHiritsuColumn) = value
			End Set
		End Property

		Public Property TogetsuHiritsu() As Decimal
			Get
				Try
					' Returns the stored value. Nothing in this class derives it from the other
					' Togetsu columns, so whoever fills the row sets it too.
					Return NullReplace.NDec(Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.TogetsuHiritsuColumn))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonNikiHikakuSonnekiOutputMeisai' にある列 'TogetsuHiritsu' の値" & _
							"は DBNull です。", e)
				End Try
			End Get
			Set(ByVal value As Decimal)
				Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.TogetsuHiritsuColumn) = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property NRuikeiZenKingaku() As Object
			Get
				Return Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.RuikeiZenKingakuColumn)
			End Get
			Set(ByVal value As Object)
				Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.RuikeiZenKingakuColumn) = value
			End Set
		End Property

		Public Property RuikeiZenKingaku() As Decimal
			Get
				Try
					' Read through NullReplace.NDec with the same StrongTypingException wrapper as
					' the other decimal columns.
					Return NullReplace.NDec(Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.RuikeiZenKingakuColumn))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonNikiHikakuSonnekiOutputMeisai' にある列 'RuikeiZenKingaku' の値" & _
							"は DBNull です。", e)
				End Try
			End Get
			Set(ByVal value As Decimal)
				Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.RuikeiZenKingakuColumn) = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property NRuikeiZenKoseihi() As Object
			Get
				Return Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.RuikeiZenKoseihiColumn)
			End Get
			Set(ByVal value As Object)
				Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.RuikeiZenKoseihiColumn) = value
			End Set
		End Property

		Public Property RuikeiZenKoseihi() As Decimal
			Get
				Try
					Return NullReplace.NDec(Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.RuikeiZenKoseihiColumn))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonNikiHikakuSonnekiOutputMeisai' にある列 'RuikeiZenKoseihi' の" & _
							"値は DBNull です。", e)
				End Try
			End Get
			Set(ByVal value As Decimal)
				Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.RuikeiZenKoseihiColumn) = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property NRuikeiTokiKingaku() As Object
			Get
				Return Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.RuikeiTokiKingakuColumn)
			End Get
			Set(ByVal value As Object)
				Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.RuikeiTokiKingakuColumn) = value
			End Set
		End Property

		Public Property RuikeiTokiKingaku() As Decimal
			Get
				Try
					Return NullReplace.NDec(Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.RuikeiTokiKingakuColumn))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonNikiHikakuSonnekiOutputMeisai' にある列 'RuikeiTokiKingaku' の" & _
							"値は DBNull です。", e)
				End Try
			End Get
			Set(ByVal value As Decimal)
				Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.RuikeiTokiKingakuColumn) = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property NRuikeiTokiKoseihi() As Object
			Get
				Return Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.RuikeiTokiKoseihiColumn)
			End Get
			Set(ByVal value As Object)
				Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.RuikeiTokiKoseihiColumn) = value
			End Set
		End Property

		Public Property RuikeiTokiKoseihi() As Decimal
			Get
				Try
					Return NullReplace.NDec(Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.RuikeiTokiKoseihiColumn))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonNikiHikakuSonnekiOutputMeisai' にある列 'RuikeiTokiKoseihi' の" & _
							"値は DBNull です。", e)
				End Try
			End Get
			Set(ByVal value As Decimal)
				Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.RuikeiTokiKoseihiColumn) = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property NRuikeiZogen() As Object
			Get
				Return Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.RuikeiZogenColumn)
			End Get
			Set(ByVal value As Object)
				Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.RuikeiZogenColumn) = value
			End Set
		End Property

		Public Property RuikeiZogen() As Decimal
			Get
				Try
					' Like the other Ruikei values, this is stored exactly as passed; no column of
					' this table is computed from another.
					Return NullReplace.NDec(Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.RuikeiZogenColumn))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonNikiHikakuSonnekiOutputMeisai' にある列 'RuikeiZogen' の値は" & _
							" DBNull です。", e)
				End Try
			End Get
			Set(ByVal value As Decimal)
				Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.RuikeiZogenColumn) = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property NRuikeiHiritsu() As Object
			Get
				Return Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.RuikeiHiritsuColumn)
			End Get
			Set(ByVal value As Object)
				Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.RuikeiHiritsuColumn) = value
			End Set
		End Property

		Public Property RuikeiHiritsu() As Decimal
			Get
				Try
					Return NullReplace.NDec(Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.RuikeiHiritsuColumn))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonNikiHikakuSonnekiOutputMeisai' にある列 'RuikeiHiritsu' の値は" & _
							" DBNull です。", e)
				End Try
			End Get
			Set(ByVal value As Decimal)
				Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.RuikeiHiritsuColumn) = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property NKasenKbn() As Object
			Get
				Return Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.KasenKbnColumn)
			End Get
			Set(ByVal value As Object)
				Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.KasenKbnColumn) = value
			End Set
		End Property

		Public Property KasenKbn() As Integer
			Get
				Try
					' Integer columns outside the key use NullReplace.NInt, wrapped in the same
					' way as the string and decimal columns.
					Return NullReplace.NInt(Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.KasenKbnColumn))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonNikiHikakuSonnekiOutputMeisai' にある列 'KasenKbn' の値は DB" & _
							"Null です。", e)
				End Try
			End Get
			Set(ByVal value As Integer)
				Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.KasenKbnColumn) = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property NAmikakeKbn() As Object
			Get
				Return Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.AmikakeKbnColumn)
			End Get
			Set(ByVal value As Object)
				Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.AmikakeKbnColumn) = value
			End Set
		End Property

		Public Property AmikakeKbn() As Integer
			Get
				Try
					' AmikakeKbn is the last column; its typed getter follows the same wrapped
					' NullReplace.NInt pattern as KasenKbn.
					Return NullReplace.NInt(Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.AmikakeKbnColumn))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonNikiHikakuSonnekiOutputMeisai' にある列 'AmikakeKbn' の値は D" & _
							"BNull です。", e)
				End Try
			End Get
			Set(ByVal value As Integer)
				Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.AmikakeKbnColumn) = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		  Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Function IsGyoKbnNull() As Boolean
			' The Is…Null methods test for DBNull through DataRow.IsNull and bypass NullReplace,
			' so they tell a stored null apart from a real value.
			Return Me.IsNull(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.GyoKbnColumn)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Sub SetGyoKbnNull()
			' The Set…Null methods store DBNull directly. This is allowed only because the column
			' accepts DBNull; no such method exists for the key columns.
			Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.GyoKbnColumn) = Global.System.Convert.DBNull
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		  Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Function IsKakko1Null() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.Kakko1Column)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Sub SetKakko1Null()
			Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.Kakko1Column) = Global.System.Convert.DBNull
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		  Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Function IsKamokuNameNull() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.KamokuNameColumn)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Sub SetKamokuNameNull()
			Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.KamokuNameColumn) = Global.System.Convert.DBNull
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		  Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Function IsKakko2Null() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.Kakko2Column)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Sub SetKakko2Null()
			Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.Kakko2Column) = Global.System.Convert.DBNull
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		  Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Function IsKamokuCodeNull() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.KamokuCodeColumn)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Sub SetKamokuCodeNull()
			Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.KamokuCodeColumn) = Global.System.Convert.DBNull
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		  Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Function IsTogetsuZenKingakuNull() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.TogetsuZenKingakuColumn)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Sub SetTogetsuZenKingakuNull()
			Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.TogetsuZenKingakuColumn) = Global.System.Convert.DBNull
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		  Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Function IsTogetsuZenKoseihiNull() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.TogetsuZenKoseihiColumn)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Sub SetTogetsuZenKoseihiNull()
			Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.TogetsuZenKoseihiColumn) = Global.System.Convert.DBNull
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		  Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Function IsTogetsuTokiKingakuNull() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.TogetsuTokiKingakuColumn)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Sub SetTogetsuTokiKingakuNull()
			Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.TogetsuTokiKingakuColumn) = Global.System.Convert.DBNull
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		  Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Function IsTogetsuTokiKoseihiNull() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.TogetsuTokiKoseihiColumn)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Sub SetTogetsuTokiKoseihiNull()
			Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.TogetsuTokiKoseihiColumn) = Global.System.Convert.DBNull
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		  Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Function IsTogetsuZogenNull() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.TogetsuZogenColumn)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Sub SetTogetsuZogenNull()
			Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.TogetsuZogenColumn) = Global.System.Convert.DBNull
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		  Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Function IsTogetsuHiritsuNull() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.TogetsuHiritsuColumn)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Sub SetTogetsuHiritsuNull()
			Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.TogetsuHiritsuColumn) = Global.System.Convert.DBNull
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		  Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Function IsRuikeiZenKingakuNull() As Boolean
			' Lets callers tell an empty RuikeiZenKingaku cell apart from what the typed
			' RuikeiZenKingaku getter returns for it.
			Return Me.IsNull(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.RuikeiZenKingakuColumn)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Sub SetRuikeiZenKingakuNull()
			Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.RuikeiZenKingakuColumn) = Global.System.Convert.DBNull
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		  Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Function IsRuikeiZenKoseihiNull() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.RuikeiZenKoseihiColumn)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Sub SetRuikeiZenKoseihiNull()
			Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.RuikeiZenKoseihiColumn) = Global.System.Convert.DBNull
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		  Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Function IsRuikeiTokiKingakuNull() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.RuikeiTokiKingakuColumn)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Sub SetRuikeiTokiKingakuNull()
			' Clears the cell to DBNull; afterwards IsRuikeiTokiKingakuNull returns True until a
			' value is stored again.
			Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.RuikeiTokiKingakuColumn) = Global.System.Convert.DBNull
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		  Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Function IsRuikeiTokiKoseihiNull() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.RuikeiTokiKoseihiColumn)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Sub SetRuikeiTokiKoseihiNull()
			Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.RuikeiTokiKoseihiColumn) = Global.System.Convert.DBNull
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		  Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Function IsRuikeiZogenNull() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.RuikeiZogenColumn)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Sub SetRuikeiZogenNull()
			Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.RuikeiZogenColumn) = Global.System.Convert.DBNull
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		  Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Function IsRuikeiHiritsuNull() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.RuikeiHiritsuColumn)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Sub SetRuikeiHiritsuNull()
			Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.RuikeiHiritsuColumn) = Global.System.Convert.DBNull
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		  Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Function IsKasenKbnNull() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.KasenKbnColumn)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Sub SetKasenKbnNull()
			Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.KasenKbnColumn) = Global.System.Convert.DBNull
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		  Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Function IsAmikakeKbnNull() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.AmikakeKbnColumn)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Sub SetAmikakeKbnNull()
			' Like every Set…Null method, this raises the row change events through the table's
			' OnRow overrides, because it is an ordinary cell assignment.
			Me(Me.tableC_ZaiBumonNikiHikakuSonnekiOutputMeisai.AmikakeKbnColumn) = Global.System.Convert.DBNull
		End Sub
	End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class C_ZaiBumonNikiHikakuSonnekiOutputMeisaiRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row and the action are captured when the event is raised and never change
        ''' afterwards; the class exposes them read-only.
        ''' </summary>
        Private eventRow As C_ZaiBumonNikiHikakuSonnekiOutputMeisaiRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As C_ZaiBumonNikiHikakuSonnekiOutputMeisaiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' The OnRow overrides build this from the base event arguments, with the row already
            ' cast to the typed class.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As C_ZaiBumonNikiHikakuSonnekiOutputMeisaiRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Tells handlers what happened to the row, such as Add, Change or Delete, as
                ' reported by the base DataRowChangeEventArgs.
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
