' Holds a typed ADO.NET DataSet with one table of nineteen header columns, together with the typed
' DataTable, the typed DataRow, a row-change event argument and its handler delegate. The DataSet
' constructor builds the table through InitClass. When the schema is rebuilt afterwards (binary or
' embedded-schema deserialization, ReadXmlSerializable, Clone, or removal of a table), InitVars
' rebinds the cached table field and column fields by name. Rows read and write their cells
' through those cached column objects, so the fields must point at the columns actually in the
' table. Each column gets a raw Object accessor, a typed accessor routed through NullReplace, and
' IsNull/SetNull helpers.
Imports Jalnorex.Ixvorio.Framework.Library

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CZaiShisanFusaiShirabeHeaderData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class CZaiShisanFusaiShirabeHeaderData
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Name given to the DataSet by InitClass; the XmlRoot attribute on the class uses the same
    ''' literal, so changing one without the other makes the instance name and the XML root element
    ''' differ.
    ''' </summary>
    Public Const TypeDataSetId As String = "CZaiShisanFusaiShirabeHeaderData"
    
    ''' <summary>
    ''' Cached reference to the single typed table. InitVars reassigns it by looking up the table
    ''' name in the base Tables collection, so it becomes Nothing whenever no table of that name is
    ''' present, for example after the table is removed or when a deserialized schema lacked it.
    ''' </summary>
    Private tableC_ZaiShisanFusaiShirabeHeader As C_ZaiShisanFusaiShirabeHeaderDataTable
    
    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode property. It starts at
    ''' IncludeSchema and InitClass sets it to IncludeSchema again; Clone copies it across because a
    ''' fresh clone would otherwise fall back to this default.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket InitClass so the DataSet treats the table and property
        ' assignments as one initialization, deferring its initialization processing until
        ' EndInit.
        Me.BeginInit
        Me.InitClass
        ' One handler instance serves both the Tables and Relations collections; SchemaChanged
        ' ignores everything except Remove actions, so hooking it after InitClass keeps the
        ' initial table add out of its way.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' Passing False tells the base DataSet not to construct the schema itself; the rest of
        ' this constructor decides how the schema and the cached fields are rebuilt.
        MyBase.New(info, context, false)
        ' For a binary stream the base constructor restores the tables, so this branch only
        ' rebinds the typed table field; InitVars(False) leaves the table's column fields as the
        ' table's own deserialization constructor set them, then the schema handlers are hooked
        ' and the constructor returns early.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' For XML-based serialization the schema travels as a string entry named XmlSchema in the
        ' SerializationInfo; it is read before the mode check because both branches below need it.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' IncludeSchema means the stream carries a full schema that must be rebuilt into typed
        ' objects; any other mode reads the schema straight into this instance in the Else branch.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' A scratch untyped DataSet parses the schema first, so its table can be replaced here
            ' by the typed table class instead of a plain DataTable.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' The typed table is added only when the parsed schema contains a table of that exact
            ' name; otherwise no typed table is created and the cached field ends up Nothing after
            ' InitVars.
            If (Not (ds.Tables("C_ZaiShisanFusaiShirabeHeader")) Is Nothing) Then
                ' The copying constructor transfers only table-level settings such as name, case
                ' sensitivity, locale, namespace, prefix and capacity; it creates no columns,
                ' which is why the Merge below is still needed.
                MyBase.Tables.Add(New C_ZaiShisanFusaiShirabeHeaderDataTable(ds.Tables("C_ZaiShisanFusaiShirabeHeader")))
            End If
            ' DataSet-level settings are copied from the parsed schema before merging, so the
            ' merge runs under the same locale, case sensitivity and constraint enforcement that
            ' the serialized instance had.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add brings every column, and any other table in the
            ' parsed schema, into this instance; preserveChanges is False. The scratch DataSet
            ' holds only schema here, so no rows arrive yet.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' InitVars must follow the Merge: before it the typed table has no columns, and the
            ' by-name column lookups would all yield Nothing.
            Me.InitVars
        Else
            ' ExcludeSchema path: the serialized schema text is read directly into this instance,
            ' without the scratch copy and without an InitVars call on this path.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded only after the schema exists, since rows can only be placed into
        ' columns that are already defined.
        Me.GetSerializationData(info, context)
        ' The schema handlers are hooked last, so the table adds and merges above never reach
        ' SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property C_ZaiShisanFusaiShirabeHeader() As C_ZaiShisanFusaiShirabeHeaderDataTable
        Get
            ' Returns the cached field rather than looking the table up, so it reflects the last
            ' InitVars and can be Nothing when the table is absent.
            Return Me.tableC_ZaiShisanFusaiShirabeHeader
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            ' Overrides the base property so the mode lives in this instance's own backing field.
            Return Me._schemaSerializationMode
        End Get
        Set
            ' Setting ExcludeSchema here makes later XML-based serialization omit the schema,
            ' which selects the Else branch of the deserialization constructor on the receiving
            ' side.
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            ' Shadows the base property only to hide it from designer serialization; it returns
            ' the same base collection, so adding or removing through it still raises the
            ' schema-change events.
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            ' Same pattern as Tables: the same base relation collection, hidden from designer
            ' serialization.
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        ' Rebuilds the same schema as the public constructor, inside BeginInit/EndInit, but
        ' without hooking the schema-change handlers.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base Clone copies structure only, with no rows, into a new instance of this same
        ' class, so the cast succeeds while the new instance's cached fields still need binding.
        Dim cln As CZaiShisanFusaiShirabeHeaderData = CType(MyBase.Clone,CZaiShisanFusaiShirabeHeaderData)
        ' Rebinds the clone's table and column fields to the clone's own copied objects; without
        ' it they would stay pointed at whatever the clone's construction produced rather than the
        ' cloned schema.
        cln.InitVars
        ' Copied explicitly because the mode lives in this class's own backing field.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False keeps designer serialization from persisting the Tables collection; the
        ' schema is recreated by InitClass instead.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Likewise keeps the Relations collection out of designer serialization.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' The reader is inspected to choose the path: IncludeSchema rebuilds the schema from the
        ' XML; otherwise the existing typed schema is kept and only data is read into it.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset clears the current tables, relations and data, so the schema is rebuilt only
            ' from what the reader supplies.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' The whole XML, schema and data, is read into a scratch DataSet, so its table can be
            ' rebuilt in typed form before anything reaches this instance.
            ds.ReadXml(reader)
            If (Not (ds.Tables("C_ZaiShisanFusaiShirabeHeader")) Is Nothing) Then
                ' As in the deserialization constructor, the typed table copy starts without
                ' columns; the Merge below supplies them along with the rows.
                MyBase.Tables.Add(New C_ZaiShisanFusaiShirabeHeaderDataTable(ds.Tables("C_ZaiShisanFusaiShirabeHeader")))
            End If
            ' DataSet settings come from the XML before merging, so the merged rows follow its
            ' case sensitivity, locale and constraint enforcement.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Unlike the constructor path, the scratch DataSet here holds rows too, so this Merge
            ' brings in both the missing columns and the data, with preserveChanges set to False.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Rebinds the typed fields to the columns the Merge just added.
            Me.InitVars
        Else
            ' Schema is not embedded, so the XML is read into the schema this instance already
            ' has.
            Me.ReadXml(reader)
            ' Rebinds the cached fields in case the read altered the tables or columns.
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' The schema is round-tripped through an in-memory stream: written out as XSD text, then
        ' parsed back into an XmlSchema object.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        ' An XmlTextWriter built with a Nothing encoding writes UTF-8.
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' The stream must be rewound after writing, or the reader would start at the end and find
        ' no schema.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        ' Parameterless form used by most rebuild paths: rebinds the table field and then the
        ' table's column fields.
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' The table is looked up by name and cast to the typed class. If the table under that name
        ' is a plain DataTable the cast fails; if no such table exists the field becomes Nothing.
        Me.tableC_ZaiShisanFusaiShirabeHeader = CType(MyBase.Tables("C_ZaiShisanFusaiShirabeHeader"),C_ZaiShisanFusaiShirabeHeaderDataTable)
        ' False is passed only by the binary deserialization path, where the table's own
        ' deserialization constructor has already bound its columns.
        If (initTable = true) Then
            If (Not (Me.tableC_ZaiShisanFusaiShirabeHeader) Is Nothing) Then
                ' Guarded because the table may be missing; calling InitVars on Nothing would
                ' throw a NullReferenceException.
                Me.tableC_ZaiShisanFusaiShirabeHeader.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        ' InitClass is the single place that defines this DataSet's schema; the public constructor
        ' and InitializeDerivedDataSet both depend on it.
        Me.DataSetName = TypeDataSetId
        Me.Prefix = ""
        ' EnforceConstraints is on, although this table defines no keys or other constraints.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The table is created and cached before it is added, so the field is valid as soon as
        ' InitClass returns.
        Me.tableC_ZaiShisanFusaiShirabeHeader = New C_ZaiShisanFusaiShirabeHeaderDataTable()
        MyBase.Tables.Add(Me.tableC_ZaiShisanFusaiShirabeHeader)
        ' CaseSensitive is set after the table is added; the table's own InitClass also sets
        ' CaseSensitive to True, so both levels match.
        Me.CaseSensitive = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeC_ZaiShisanFusaiShirabeHeader() As Boolean
        ' Returning False keeps the typed table property out of designer serialization, like
        ' ShouldSerializeTables.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals matter: after a table or relation is removed, InitVars re-reads the table
        ' by name, so the cached field becomes Nothing rather than pointing at a table no longer
        ' in the DataSet.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A throwaway instance supplies the namespace and the schema; constructing it runs
        ' InitClass, so the schema is always the default typed one.
        Dim ds As CZaiShisanFusaiShirabeHeaderData = New CZaiShisanFusaiShirabeHeaderData()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' Several schemas can share one target namespace, so only a byte-identical schema counts
        ' as already present.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' The candidate schema is serialized once into s1; each existing schema in the
                ' namespace is serialized into s2 and compared with it.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' SetLength(0) empties s2 before each candidate, so a shorter schema never
                    ' carries leftover bytes from a longer previous one.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Lengths are compared first as a cheap filter; for example 2400 bytes against
                    ' 2398 skips the byte loop entirely.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Reads both streams in step until s1 is exhausted or a pair of bytes
                        ' differs; with two 2400-byte streams differing at index 100, the loop
                        ' stops with s1.Position at 101, which is not 2400, so that schema does
                        ' not count as a match.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            ' A match returns the wrapper type without adding the schema again,
                            ' keeping xs free of duplicates.
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' Both streams are closed in Finally, so they are released whether the method
                ' returns early, falls through, or throws.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when no identical schema exists in the namespace, including when the namespace
        ' is not in xs at all.
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class C_ZaiShisanFusaiShirabeHeaderDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiShisanFusaiShirabeHeaderRow)
        
        ''' <summary>
        ''' String column; first entry, index 0, of the value array in
        ''' AddC_ZaiShisanFusaiShirabeHeaderRow. Each column field is set by InitClass and rebound
        ''' by InitVars.
        ''' </summary>
        Private columnKomonsakiName As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column at value index 1.
        ''' </summary>
        Private columnFromJigyoNendoEra As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column at value index 2.
        ''' </summary>
        Private columnFromJigyoNendoYear As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column at value index 3.
        ''' </summary>
        Private columnFromJigyoNendoMonth As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column at value index 4.
        ''' </summary>
        Private columnFromJigyoNendoDay As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column at value index 5; the To group mirrors the From group of indexes 1 to 4.
        ''' </summary>
        Private columnToJigyoNendoEra As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column at value index 6.
        ''' </summary>
        Private columnToJigyoNendoYear As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column at value index 7.
        ''' </summary>
        Private columnToJigyoNendoMonth As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column at value index 8.
        ''' </summary>
        Private columnToJigyoNendoDay As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column at value index 9.
        ''' </summary>
        Private columnOutputEra As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column at value index 10.
        ''' </summary>
        Private columnOutputNen As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column at value index 11.
        ''' </summary>
        Private columnOutputTsuki As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column at value index 12, unlike the Integer column at index 11 beside it, so
        ''' assigned values are stored as text.
        ''' </summary>
        Private columnOutputTsukisu As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column at value index 13.
        ''' </summary>
        Private columnTanni As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column at value index 14.
        ''' </summary>
        Private columnKikanTsukiFrom As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column at value index 15.
        ''' </summary>
        Private columnKikanTsukiTo As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Decimal column at value index 16, the only Decimal column in the table.
        ''' </summary>
        Private columnJugyoinSuTonen As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column at value index 17.
        ''' </summary>
        Private columnJimushoName As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column at value index 18, the last of the nineteen.
        ''' </summary>
        Private columnFusen As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The table name must be set before InitClass, because the DataSet finds this table by
            ' this exact name in InitVars and in the XML paths.
            Me.TableName = "C_ZaiShisanFusaiShirabeHeader"
            Me.BeginInit
            ' InitClass creates all nineteen columns inside BeginInit/EndInit.
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only where the source table
            ' differs from its own DataSet, so values the table merely inherited stay inherited
            ' once it joins this DataSet. The source table must belong to a DataSet for these
            ' comparisons.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their names, so two CultureInfo objects for the same culture
            ' count as equal and the locale is not copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns and rows; InitVars then binds the cached
            ' fields to those restored columns by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KomonsakiNameColumn() As Global.System.Data.DataColumn
            Get
                ' Every column property returns its cached field, which is Nothing until InitClass
                ' or InitVars has run; the row class reads ColumnName from these on each access.
                Return Me.columnKomonsakiName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FromJigyoNendoEraColumn() As Global.System.Data.DataColumn
            Get
                ' The From group (Era, Year, Month, Day) is four separate columns rather than one
                ' date value; the row class exposes each one separately.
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
                ' The To group mirrors the From group column for column.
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
                ' Properties of the Output group return the columns at value indexes 9 to 12.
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OutputTsukisuColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the String column, even though the neighbouring OutputTsuki column is
                ' Integer.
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
        Public ReadOnly Property JugyoinSuTonenColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the Decimal column; typed rows read it through NullReplace.NDec.
                Return Me.columnJugyoinSuTonen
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
                ' Last column property; the nineteen properties follow the InitClass order of the
                ' columns.
                Return Me.columnFusen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in the Rows collection, including rows marked Deleted that have
                ' not yet been accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiShisanFusaiShirabeHeaderRow
            Get
                ' Delegates to the Rows indexer, so an index outside 0 to Count - 1 throws; the
                ' cast cannot fail because NewRowFromBuilder only ever produces the typed row
                ' class.
                Return CType(Me.Rows(index),C_ZaiShisanFusaiShirabeHeaderRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiShisanFusaiShirabeHeaderRowChanging As C_ZaiShisanFusaiShirabeHeaderRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiShisanFusaiShirabeHeaderRowChanged As C_ZaiShisanFusaiShirabeHeaderRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiShisanFusaiShirabeHeaderRowDeleting As C_ZaiShisanFusaiShirabeHeaderRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiShisanFusaiShirabeHeaderRowDeleted As C_ZaiShisanFusaiShirabeHeaderRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddC_ZaiShisanFusaiShirabeHeaderRow(ByVal row As C_ZaiShisanFusaiShirabeHeaderRow)
            ' Adds a row already made by NewC_ZaiShisanFusaiShirabeHeaderRow; adding a row that
            ' already belongs to a table throws.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddC_ZaiShisanFusaiShirabeHeaderRow( _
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
                    ByVal KikanTsukiFrom As Integer,  _
                    ByVal KikanTsukiTo As Integer,  _
                    ByVal JugyoinSuTonen As Decimal,  _
                    ByVal JimushoName As String,  _
                    ByVal Fusen As String) As C_ZaiShisanFusaiShirabeHeaderRow
            Dim rowC_ZaiShisanFusaiShirabeHeaderRow As C_ZaiShisanFusaiShirabeHeaderRow = CType(Me.NewRow,C_ZaiShisanFusaiShirabeHeaderRow)
            ' Position is the only link between a value and its column: element 16,
            ' JugyoinSuTonen, lands in the Decimal column at index 16, and swapping two same-typed
            ' entries such as the Year and Month values would store them silently in each other's
            ' columns.
            Dim columnValuesArray() As Object = New Object() {KomonsakiName, FromJigyoNendoEra, FromJigyoNendoYear, FromJigyoNendoMonth, FromJigyoNendoDay, ToJigyoNendoEra, ToJigyoNendoYear, ToJigyoNendoMonth, ToJigyoNendoDay, OutputEra, OutputNen, OutputTsuki, OutputTsukisu, Tanni, KikanTsukiFrom, KikanTsukiTo, JugyoinSuTonen, JimushoName, Fusen}
            ' ItemArray converts each value to its column's type; a value that cannot be converted
            ' throws before the row is added.
            rowC_ZaiShisanFusaiShirabeHeaderRow.ItemArray = columnValuesArray
            ' The row joins the table only here, so the Changing and Changed events fire with an
            ' Add action.
            Me.Rows.Add(rowC_ZaiShisanFusaiShirabeHeaderRow)
            Return rowC_ZaiShisanFusaiShirabeHeaderRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema but no rows, and builds the copy through
            ' CreateInstance, which is why the cast to the typed class succeeds.
            Dim cln As C_ZaiShisanFusaiShirabeHeaderDataTable = CType(MyBase.Clone,C_ZaiShisanFusaiShirabeHeaderDataTable)
            ' Binds the clone's cached fields to the clone's own columns; otherwise they would
            ' stay Nothing and every typed row accessor would fail.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Overriding this makes the base DataTable create copies of the typed class rather
            ' than a plain DataTable.
            Return New C_ZaiShisanFusaiShirabeHeaderDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Names must match exactly those used in InitClass; a mismatch binds Nothing without
            ' any error at this point.
            Me.columnKomonsakiName = MyBase.Columns("KomonsakiName")
            Me.columnFromJigyoNendoEra = MyBase.Columns("FromJigyoNendoEra")
            Me.columnFromJigyoNendoYear = MyBase.Columns("FromJigyoNendoYear")
            Me.columnFromJigyoNendoMonth = MyBase.Columns("FromJigyoNendoMonth")
            Me.columnFromJigyoNendoDay = MyBase.Columns("FromJigyoNendoDay")
            Me.columnToJigyoNendoEra = MyBase.Columns("ToJigyoNendoEra")
            Me.columnToJigyoNendoYear = MyBase.Columns("ToJigyoNendoYear")
            Me.columnToJigyoNendoMonth = MyBase.Columns("ToJigyoNendoMonth")
            Me.columnToJigyoNendoDay = MyBase.Columns("ToJigyoNendoDay")
            Me.columnOutputEra = MyBase.Columns("OutputEra")
            Me.columnOutputNen = MyBase.Columns("OutputNen")
            Me.columnOutputTsuki = MyBase.Columns("OutputTsuki")
            Me.columnOutputTsukisu = MyBase.Columns("OutputTsukisu")
            Me.columnTanni = MyBase.Columns("Tanni")
            Me.columnKikanTsukiFrom = MyBase.Columns("KikanTsukiFrom")
            Me.columnKikanTsukiTo = MyBase.Columns("KikanTsukiTo")
            Me.columnJugyoinSuTonen = MyBase.Columns("JugyoinSuTonen")
            Me.columnJimushoName = MyBase.Columns("JimushoName")
            Me.columnFusen = MyBase.Columns("Fusen")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are created in the order that both ItemArray and the
            ' AddC_ZaiShisanFusaiShirabeHeaderRow parameters rely on. Every column is an XML
            ' element mapping with no expression, and all allow DBNull.
            Me.columnKomonsakiName = New Global.System.Data.DataColumn("KomonsakiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKomonsakiName)
            Me.columnFromJigyoNendoEra = New Global.System.Data.DataColumn("FromJigyoNendoEra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromJigyoNendoEra)
            ' Year, Month and Day are Integer, so a value assigned through a raw accessor must be
            ' convertible to Integer.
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
            Me.columnOutputEra = New Global.System.Data.DataColumn("OutputEra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutputEra)
            Me.columnOutputNen = New Global.System.Data.DataColumn("OutputNen", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutputNen)
            Me.columnOutputTsuki = New Global.System.Data.DataColumn("OutputTsuki", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutputTsuki)
            ' Created as String, so numeric text and non-numeric text are both accepted.
            Me.columnOutputTsukisu = New Global.System.Data.DataColumn("OutputTsukisu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutputTsukisu)
            Me.columnTanni = New Global.System.Data.DataColumn("Tanni", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTanni)
            Me.columnKikanTsukiFrom = New Global.System.Data.DataColumn("KikanTsukiFrom", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKikanTsukiFrom)
            Me.columnKikanTsukiTo = New Global.System.Data.DataColumn("KikanTsukiTo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKikanTsukiTo)
            ' JugyoinSuTonen is the only Decimal column and therefore keeps fractional values.
            Me.columnJugyoinSuTonen = New Global.System.Data.DataColumn("JugyoinSuTonen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJugyoinSuTonen)
            Me.columnJimushoName = New Global.System.Data.DataColumn("JimushoName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoName)
            Me.columnFusen = New Global.System.Data.DataColumn("Fusen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFusen)
            ' Case sensitivity here matches the DataSet's, which the copying constructor relies on
            ' when it compares the two.
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewC_ZaiShisanFusaiShirabeHeaderRow() As C_ZaiShisanFusaiShirabeHeaderRow
            ' NewRow builds a detached row through NewRowFromBuilder; it joins the table only
            ' after AddC_ZaiShisanFusaiShirabeHeaderRow or Rows.Add.
            Return CType(Me.NewRow,C_ZaiShisanFusaiShirabeHeaderRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' This override is what makes every row of this table, including those created by
            ' merges and XML reads, a C_ZaiShisanFusaiShirabeHeaderRow.
            Return New C_ZaiShisanFusaiShirabeHeaderRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base table which row class it holds, so the rows it creates during reading
            ' and merging match the typed class.
            Return GetType(C_ZaiShisanFusaiShirabeHeaderRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so untyped RowChanged subscribers see the change before
            ' typed ones.
            MyBase.OnRowChanged(e)
            ' The implicit ...Event backing field is Nothing when no handler is attached, so the
            ' wrapper event-args object is created only when someone listens.
            If (Not (Me.C_ZaiShisanFusaiShirabeHeaderRowChangedEvent) Is Nothing) Then
                RaiseEvent C_ZaiShisanFusaiShirabeHeaderRowChanged(Me, New C_ZaiShisanFusaiShirabeHeaderRowChangeEvent(CType(e.Row,C_ZaiShisanFusaiShirabeHeaderRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Changing fires before the change is committed, so an exception from a typed handler
            ' here cancels the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.C_ZaiShisanFusaiShirabeHeaderRowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiShisanFusaiShirabeHeaderRowChanging(Me, New C_ZaiShisanFusaiShirabeHeaderRowChangeEvent(CType(e.Row,C_ZaiShisanFusaiShirabeHeaderRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' After deletion the row is in the Deleted state, so handlers that read its current
            ' values through the typed accessors will get an exception.
            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ZaiShisanFusaiShirabeHeaderRowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiShisanFusaiShirabeHeaderRowDeleted(Me, New C_ZaiShisanFusaiShirabeHeaderRowChangeEvent(CType(e.Row,C_ZaiShisanFusaiShirabeHeaderRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fires before the row is marked deleted, while its current values can still be read.
            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ZaiShisanFusaiShirabeHeaderRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiShisanFusaiShirabeHeaderRowDeleting(Me, New C_ZaiShisanFusaiShirabeHeaderRowChangeEvent(CType(e.Row,C_ZaiShisanFusaiShirabeHeaderRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveC_ZaiShisanFusaiShirabeHeaderRow(ByVal row As C_ZaiShisanFusaiShirabeHeaderRow)
            ' Rows.Remove takes the row out of the table at once, with no Deleted state to accept
            ' or reject later, unlike DataRow.Delete.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DataSet supplies the namespace and the full schema, since a table's schema
            ' only exists within the DataSet that defines it.
            Dim ds As CZaiShisanFusaiShirabeHeaderData = New CZaiShisanFusaiShirabeHeaderData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue makes the schema elements optional and
            ' unbounded; Lax validates them only where a definition is available.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' Exactly one diffgram element is required, since MaxOccurs keeps its default of one.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' FixedValue pins the attribute so the XML must carry the DataSet's namespace.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "C_ZaiShisanFusaiShirabeHeaderDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Same duplicate check as GetTypedDataSetSchema: the full DataSet schema is added to
            ' xs only when no byte-identical schema already sits under its target namespace.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is truncated before each candidate, so bytes from an earlier longer
                        ' schema cannot leak into the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop ends on the first differing pair or at the end of s1;
                            ' reaching the end means every earlier byte matched.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                ' An identical schema already exists, so the type is returned
                                ' without registering a duplicate.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Streams are released in Finally on every exit, including the early return
                    ' above.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' No identical schema exists yet, so the DataSet schema is registered under its
            ' namespace.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class C_ZaiShisanFusaiShirabeHeaderRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached owner table; the accessors use its column properties to get each column's name.
        ''' </summary>
        Private tableC_ZaiShisanFusaiShirabeHeader As C_ZaiShisanFusaiShirabeHeaderDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' Only the table's NewRowFromBuilder calls this, so the Table cast always targets the
            ' typed table class.
            MyBase.New(rb)
            ' Caching the owner saves a cast on every access; each accessor still looks the value
            ' up by ColumnName string.
            Me.tableC_ZaiShisanFusaiShirabeHeader = CType(Me.Table,C_ZaiShisanFusaiShirabeHeaderDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKomonsakiName() As Object
            Get
                ' Raw accessors return whatever the cell holds, DBNull included, without going
                ' through NullReplace; use them when null must be told apart from a value.
                Return Me(Me.tableC_ZaiShisanFusaiShirabeHeader.KomonsakiNameColumn.ColumnName)
            End Get
            Set
                ' Assigning through the raw setter stores any Object; DBNull marks the cell null,
                ' the same as SetKomonsakiNameNull.
                Me(Me.tableC_ZaiShisanFusaiShirabeHeader.KomonsakiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KomonsakiName() As String
            Get
                Try 
                    ' Passes the raw cell value through NullReplace.NStr; only an
                    ' InvalidCastException from that call is turned into a StrongTypingException,
                    ' and any other exception passes through unchanged.
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShisanFusaiShirabeHeader.KomonsakiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message is in Japanese and names the table and the column; the original
                    ' exception is kept as the inner exception.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShisanFusaiShirabeHeader' にある列 'KomonsakiName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Setter has no null handling of its own: Nothing is passed straight to the
                ' DataRow indexer.
                Me(Me.tableC_ZaiShisanFusaiShirabeHeader.KomonsakiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromJigyoNendoEra() As Object
            Get
                ' Raw value of the String column at index 1, DBNull included.
                Return Me(Me.tableC_ZaiShisanFusaiShirabeHeader.FromJigyoNendoEraColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShisanFusaiShirabeHeader.FromJigyoNendoEraColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromJigyoNendoEra() As String
            Get
                Try 
                    ' Typed read through NullReplace.NStr; only an InvalidCastException is
                    ' rewrapped.
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShisanFusaiShirabeHeader.FromJigyoNendoEraColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShisanFusaiShirabeHeader' にある列 'FromJigyoNendoEra' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                ' Stores the String value directly into the column at index 1.
                Me(Me.tableC_ZaiShisanFusaiShirabeHeader.FromJigyoNendoEraColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromJigyoNendoYear() As Object
            Get
                ' Raw Object view of the Integer column at index 2, used when null has to be told
                ' apart from a number.
                Return Me(Me.tableC_ZaiShisanFusaiShirabeHeader.FromJigyoNendoYearColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShisanFusaiShirabeHeader.FromJigyoNendoYearColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromJigyoNendoYear() As Integer
            Get
                Try 
                    ' Typed read goes through NullReplace.NInt rather than a direct cast; the
                    ' Integer result depends on that helper.
                    Return NullReplace.NInt(Me(Me.tableC_ZaiShisanFusaiShirabeHeader.FromJigyoNendoYearColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShisanFusaiShirabeHeader' にある列 'FromJigyoNendoYear' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                ' Assigns the Integer straight to the cell; every write raises RowChanging and
                ' RowChanged on the table.
                Me(Me.tableC_ZaiShisanFusaiShirabeHeader.FromJigyoNendoYearColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromJigyoNendoMonth() As Object
            Get
                ' Raw value of the Integer column at index 3.
                Return Me(Me.tableC_ZaiShisanFusaiShirabeHeader.FromJigyoNendoMonthColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShisanFusaiShirabeHeader.FromJigyoNendoMonthColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromJigyoNendoMonth() As Integer
            Get
                Try 
                    ' Same NInt path as the Year accessor; the result depends only on
                    ' NullReplace.NInt.
                    Return NullReplace.NInt(Me(Me.tableC_ZaiShisanFusaiShirabeHeader.FromJigyoNendoMonthColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShisanFusaiShirabeHeader' にある列 'FromJigyoNendoMonth' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                ' Writes to the Integer column at index 3.
                Me(Me.tableC_ZaiShisanFusaiShirabeHeader.FromJigyoNendoMonthColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromJigyoNendoDay() As Object
            Get
                ' Raw value of the Integer column at index 4.
                Return Me(Me.tableC_ZaiShisanFusaiShirabeHeader.FromJigyoNendoDayColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShisanFusaiShirabeHeader.FromJigyoNendoDayColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromJigyoNendoDay() As Integer
            Get
                Try 
                    ' NullReplace.NInt result for the column at index 4.
                    Return NullReplace.NInt(Me(Me.tableC_ZaiShisanFusaiShirabeHeader.FromJigyoNendoDayColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShisanFusaiShirabeHeader' にある列 'FromJigyoNendoDay' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                ' Direct Integer write to the column at index 4.
                Me(Me.tableC_ZaiShisanFusaiShirabeHeader.FromJigyoNendoDayColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToJigyoNendoEra() As Object
            Get
                ' Raw value of the String column at index 5, first of the To group.
                Return Me(Me.tableC_ZaiShisanFusaiShirabeHeader.ToJigyoNendoEraColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShisanFusaiShirabeHeader.ToJigyoNendoEraColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToJigyoNendoEra() As String
            Get
                Try 
                    ' NullReplace.NStr result for the column at index 5.
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShisanFusaiShirabeHeader.ToJigyoNendoEraColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShisanFusaiShirabeHeader' にある列 'ToJigyoNendoEra' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                ' Direct String write to the column at index 5.
                Me(Me.tableC_ZaiShisanFusaiShirabeHeader.ToJigyoNendoEraColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToJigyoNendoYear() As Object
            Get
                ' Raw value of the Integer column at index 6.
                Return Me(Me.tableC_ZaiShisanFusaiShirabeHeader.ToJigyoNendoYearColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShisanFusaiShirabeHeader.ToJigyoNendoYearColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToJigyoNendoYear() As Integer
            Get
                Try 
                    ' NullReplace.NInt result for the column at index 6.
                    Return NullReplace.NInt(Me(Me.tableC_ZaiShisanFusaiShirabeHeader.ToJigyoNendoYearColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShisanFusaiShirabeHeader' にある列 'ToJigyoNendoYear' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                ' Direct Integer write to the column at index 6.
                Me(Me.tableC_ZaiShisanFusaiShirabeHeader.ToJigyoNendoYearColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToJigyoNendoMonth() As Object
            Get
                ' Raw value of the Integer column at index 7.
                Return Me(Me.tableC_ZaiShisanFusaiShirabeHeader.ToJigyoNendoMonthColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShisanFusaiShirabeHeader.ToJigyoNendoMonthColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToJigyoNendoMonth() As Integer
            Get
                Try 
                    ' NullReplace.NInt result for the column at index 7.
                    Return NullReplace.NInt(Me(Me.tableC_ZaiShisanFusaiShirabeHeader.ToJigyoNendoMonthColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShisanFusaiShirabeHeader' にある列 'ToJigyoNendoMonth' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                ' Direct Integer write to the column at index 7.
                Me(Me.tableC_ZaiShisanFusaiShirabeHeader.ToJigyoNendoMonthColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToJigyoNendoDay() As Object
            Get
                ' Raw value of the Integer column at index 8, the last of the To group.
                Return Me(Me.tableC_ZaiShisanFusaiShirabeHeader.ToJigyoNendoDayColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShisanFusaiShirabeHeader.ToJigyoNendoDayColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToJigyoNendoDay() As Integer
            Get
                Try 
                    ' NullReplace.NInt result for the column at index 8.
                    Return NullReplace.NInt(Me(Me.tableC_ZaiShisanFusaiShirabeHeader.ToJigyoNendoDayColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShisanFusaiShirabeHeader' にある列 'ToJigyoNendoDay' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                ' Direct Integer write to the column at index 8.
                Me(Me.tableC_ZaiShisanFusaiShirabeHeader.ToJigyoNendoDayColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOutputEra() As Object
            Get
                ' Raw value of the String column at index 9.
                Return Me(Me.tableC_ZaiShisanFusaiShirabeHeader.OutputEraColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShisanFusaiShirabeHeader.OutputEraColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OutputEra() As String
            Get
                Try 
                    ' NullReplace.NStr result for the column at index 9.
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShisanFusaiShirabeHeader.OutputEraColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShisanFusaiShirabeHeader' にある列 'OutputEra' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                ' Direct String write to the column at index 9.
                Me(Me.tableC_ZaiShisanFusaiShirabeHeader.OutputEraColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOutputNen() As Object
            Get
                ' Raw value of the Integer column at index 10.
                Return Me(Me.tableC_ZaiShisanFusaiShirabeHeader.OutputNenColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShisanFusaiShirabeHeader.OutputNenColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OutputNen() As Integer
            Get
                Try 
                    ' NullReplace.NInt result for the column at index 10.
                    Return NullReplace.NInt(Me(Me.tableC_ZaiShisanFusaiShirabeHeader.OutputNenColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShisanFusaiShirabeHeader' にある列 'OutputNen' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                ' Direct Integer write to the column at index 10.
                Me(Me.tableC_ZaiShisanFusaiShirabeHeader.OutputNenColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOutputTsuki() As Object
            Get
                ' Raw value of the Integer column at index 11.
                Return Me(Me.tableC_ZaiShisanFusaiShirabeHeader.OutputTsukiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShisanFusaiShirabeHeader.OutputTsukiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OutputTsuki() As Integer
            Get
                Try 
                    ' NullReplace.NInt result for the column at index 11.
                    Return NullReplace.NInt(Me(Me.tableC_ZaiShisanFusaiShirabeHeader.OutputTsukiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShisanFusaiShirabeHeader' にある列 'OutputTsuki' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                ' Direct Integer write to the column at index 11.
                Me(Me.tableC_ZaiShisanFusaiShirabeHeader.OutputTsukiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOutputTsukisu() As Object
            Get
                ' Raw value of the column at index 12, a String column despite the numeric-looking
                ' neighbours.
                Return Me(Me.tableC_ZaiShisanFusaiShirabeHeader.OutputTsukisuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShisanFusaiShirabeHeader.OutputTsukisuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OutputTsukisu() As String
            Get
                Try 
                    ' Read as text through NullReplace.NStr, not NInt, to match the column's
                    ' String type.
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShisanFusaiShirabeHeader.OutputTsukisuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShisanFusaiShirabeHeader' にある列 'OutputTsukisu' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                ' A number assigned here is stored as its text form because the column type is
                ' String.
                Me(Me.tableC_ZaiShisanFusaiShirabeHeader.OutputTsukisuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTanni() As Object
            Get
                ' Raw value of the String column at index 13.
                Return Me(Me.tableC_ZaiShisanFusaiShirabeHeader.TanniColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShisanFusaiShirabeHeader.TanniColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Tanni() As String
            Get
                Try 
                    ' NullReplace.NStr result for the column at index 13.
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShisanFusaiShirabeHeader.TanniColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShisanFusaiShirabeHeader' にある列 'Tanni' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Direct String write to the column at index 13.
                Me(Me.tableC_ZaiShisanFusaiShirabeHeader.TanniColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKikanTsukiFrom() As Object
            Get
                ' Raw value of the Integer column at index 14.
                Return Me(Me.tableC_ZaiShisanFusaiShirabeHeader.KikanTsukiFromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShisanFusaiShirabeHeader.KikanTsukiFromColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KikanTsukiFrom() As Integer
            Get
                Try 
                    ' NullReplace.NInt result for the column at index 14.
                    Return NullReplace.NInt(Me(Me.tableC_ZaiShisanFusaiShirabeHeader.KikanTsukiFromColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShisanFusaiShirabeHeader' にある列 'KikanTsukiFrom' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                ' Direct Integer write to the column at index 14.
                Me(Me.tableC_ZaiShisanFusaiShirabeHeader.KikanTsukiFromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKikanTsukiTo() As Object
            Get
                ' Raw value of the Integer column at index 15.
                Return Me(Me.tableC_ZaiShisanFusaiShirabeHeader.KikanTsukiToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShisanFusaiShirabeHeader.KikanTsukiToColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KikanTsukiTo() As Integer
            Get
                Try 
                    ' NullReplace.NInt result for the column at index 15.
                    Return NullReplace.NInt(Me(Me.tableC_ZaiShisanFusaiShirabeHeader.KikanTsukiToColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShisanFusaiShirabeHeader' にある列 'KikanTsukiTo' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                ' Direct Integer write to the column at index 15.
                Me(Me.tableC_ZaiShisanFusaiShirabeHeader.KikanTsukiToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJugyoinSuTonen() As Object
            Get
                ' Raw value of the Decimal column at index 16.
                Return Me(Me.tableC_ZaiShisanFusaiShirabeHeader.JugyoinSuTonenColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShisanFusaiShirabeHeader.JugyoinSuTonenColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JugyoinSuTonen() As Decimal
            Get
                Try 
                    ' The only accessor that goes through NullReplace.NDec, matching the table's
                    ' single Decimal column.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShisanFusaiShirabeHeader.JugyoinSuTonenColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShisanFusaiShirabeHeader' にある列 'JugyoinSuTonen' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                ' Stores the Decimal with its fraction kept, for example 12.5 stays 12.5.
                Me(Me.tableC_ZaiShisanFusaiShirabeHeader.JugyoinSuTonenColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoName() As Object
            Get
                ' Raw value of the String column at index 17.
                Return Me(Me.tableC_ZaiShisanFusaiShirabeHeader.JimushoNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShisanFusaiShirabeHeader.JimushoNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoName() As String
            Get
                Try 
                    ' NullReplace.NStr result for the column at index 17.
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShisanFusaiShirabeHeader.JimushoNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShisanFusaiShirabeHeader' にある列 'JimushoName' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                ' Direct String write to the column at index 17.
                Me(Me.tableC_ZaiShisanFusaiShirabeHeader.JimushoNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFusen() As Object
            Get
                ' Raw value of the String column at index 18, the last column.
                Return Me(Me.tableC_ZaiShisanFusaiShirabeHeader.FusenColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShisanFusaiShirabeHeader.FusenColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fusen() As String
            Get
                Try 
                    ' NullReplace.NStr result for the last column.
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShisanFusaiShirabeHeader.FusenColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShisanFusaiShirabeHeader' にある列 'Fusen' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Direct String write to the last column.
                Me(Me.tableC_ZaiShisanFusaiShirabeHeader.FusenColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKomonsakiNameNull() As Boolean
            ' IsNull checks the cell itself, independent of NullReplace, so it can tell a null
            ' cell from whatever value the typed getter returns for it.
            Return Me.IsNull(Me.tableC_ZaiShisanFusaiShirabeHeader.KomonsakiNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKomonsakiNameNull()
            ' Convert.DBNull is the DBNull singleton; storing it raises the same row-change events
            ' as any other write.
            Me(Me.tableC_ZaiShisanFusaiShirabeHeader.KomonsakiNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromJigyoNendoEraNull() As Boolean
            ' True only when the cell holds DBNull.
            Return Me.IsNull(Me.tableC_ZaiShisanFusaiShirabeHeader.FromJigyoNendoEraColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromJigyoNendoEraNull()
            ' Clears the String cell at index 1 to DBNull.
            Me(Me.tableC_ZaiShisanFusaiShirabeHeader.FromJigyoNendoEraColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromJigyoNendoYearNull() As Boolean
            ' IsNull is the only dependable way to tell a null Integer cell apart, since the typed
            ' getter returns an Integer whatever NInt yields.
            Return Me.IsNull(Me.tableC_ZaiShisanFusaiShirabeHeader.FromJigyoNendoYearColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromJigyoNendoYearNull()
            ' Sets the Integer cell at index 2 to DBNull; the typed Integer setter cannot do this.
            Me(Me.tableC_ZaiShisanFusaiShirabeHeader.FromJigyoNendoYearColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromJigyoNendoMonthNull() As Boolean
            ' Null test for the Integer cell at index 3.
            Return Me.IsNull(Me.tableC_ZaiShisanFusaiShirabeHeader.FromJigyoNendoMonthColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromJigyoNendoMonthNull()
            ' Clears the Integer cell at index 3.
            Me(Me.tableC_ZaiShisanFusaiShirabeHeader.FromJigyoNendoMonthColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromJigyoNendoDayNull() As Boolean
            ' Null test for the Integer cell at index 4.
            Return Me.IsNull(Me.tableC_ZaiShisanFusaiShirabeHeader.FromJigyoNendoDayColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromJigyoNendoDayNull()
            ' Clears the Integer cell at index 4.
            Me(Me.tableC_ZaiShisanFusaiShirabeHeader.FromJigyoNendoDayColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToJigyoNendoEraNull() As Boolean
            ' Null test for the String cell at index 5.
            Return Me.IsNull(Me.tableC_ZaiShisanFusaiShirabeHeader.ToJigyoNendoEraColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToJigyoNendoEraNull()
            ' Clears the String cell at index 5.
            Me(Me.tableC_ZaiShisanFusaiShirabeHeader.ToJigyoNendoEraColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToJigyoNendoYearNull() As Boolean
            ' Null test for the Integer cell at index 6.
            Return Me.IsNull(Me.tableC_ZaiShisanFusaiShirabeHeader.ToJigyoNendoYearColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToJigyoNendoYearNull()
            ' Clears the Integer cell at index 6.
            Me(Me.tableC_ZaiShisanFusaiShirabeHeader.ToJigyoNendoYearColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToJigyoNendoMonthNull() As Boolean
            ' Null test for the Integer cell at index 7.
            Return Me.IsNull(Me.tableC_ZaiShisanFusaiShirabeHeader.ToJigyoNendoMonthColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToJigyoNendoMonthNull()
            ' Clears the Integer cell at index 7.
            Me(Me.tableC_ZaiShisanFusaiShirabeHeader.ToJigyoNendoMonthColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToJigyoNendoDayNull() As Boolean
            ' Null test for the Integer cell at index 8.
            Return Me.IsNull(Me.tableC_ZaiShisanFusaiShirabeHeader.ToJigyoNendoDayColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToJigyoNendoDayNull()
            ' Clears the Integer cell at index 8.
            Me(Me.tableC_ZaiShisanFusaiShirabeHeader.ToJigyoNendoDayColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOutputEraNull() As Boolean
            ' Null test for the String cell at index 9.
            Return Me.IsNull(Me.tableC_ZaiShisanFusaiShirabeHeader.OutputEraColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOutputEraNull()
            ' Clears the String cell at index 9.
            Me(Me.tableC_ZaiShisanFusaiShirabeHeader.OutputEraColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOutputNenNull() As Boolean
            ' Null test for the Integer cell at index 10.
            Return Me.IsNull(Me.tableC_ZaiShisanFusaiShirabeHeader.OutputNenColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOutputNenNull()
            ' Clears the Integer cell at index 10.
            Me(Me.tableC_ZaiShisanFusaiShirabeHeader.OutputNenColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOutputTsukiNull() As Boolean
            ' Null test for the Integer cell at index 11.
            Return Me.IsNull(Me.tableC_ZaiShisanFusaiShirabeHeader.OutputTsukiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOutputTsukiNull()
            ' Clears the Integer cell at index 11.
            Me(Me.tableC_ZaiShisanFusaiShirabeHeader.OutputTsukiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOutputTsukisuNull() As Boolean
            ' Null test for the String cell at index 12.
            Return Me.IsNull(Me.tableC_ZaiShisanFusaiShirabeHeader.OutputTsukisuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOutputTsukisuNull()
            ' Clears the String cell at index 12.
            Me(Me.tableC_ZaiShisanFusaiShirabeHeader.OutputTsukisuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTanniNull() As Boolean
            ' Null test for the String cell at index 13.
            Return Me.IsNull(Me.tableC_ZaiShisanFusaiShirabeHeader.TanniColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTanniNull()
            ' Clears the String cell at index 13.
            Me(Me.tableC_ZaiShisanFusaiShirabeHeader.TanniColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKikanTsukiFromNull() As Boolean
            ' Null test for the Integer cell at index 14.
            Return Me.IsNull(Me.tableC_ZaiShisanFusaiShirabeHeader.KikanTsukiFromColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKikanTsukiFromNull()
            ' Clears the Integer cell at index 14.
            Me(Me.tableC_ZaiShisanFusaiShirabeHeader.KikanTsukiFromColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKikanTsukiToNull() As Boolean
            ' Null test for the Integer cell at index 15.
            Return Me.IsNull(Me.tableC_ZaiShisanFusaiShirabeHeader.KikanTsukiToColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKikanTsukiToNull()
            ' Clears the Integer cell at index 15.
            Me(Me.tableC_ZaiShisanFusaiShirabeHeader.KikanTsukiToColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJugyoinSuTonenNull() As Boolean
            ' Null test for the Decimal cell, which the Decimal-typed getter cannot show as null.
            Return Me.IsNull(Me.tableC_ZaiShisanFusaiShirabeHeader.JugyoinSuTonenColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJugyoinSuTonenNull()
            ' Clears the Decimal cell to DBNull.
            Me(Me.tableC_ZaiShisanFusaiShirabeHeader.JugyoinSuTonenColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJimushoNameNull() As Boolean
            ' Null test for the String cell at index 17.
            Return Me.IsNull(Me.tableC_ZaiShisanFusaiShirabeHeader.JimushoNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJimushoNameNull()
            ' Clears the String cell at index 17.
            Me(Me.tableC_ZaiShisanFusaiShirabeHeader.JimushoNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFusenNull() As Boolean
            ' Null test for the last cell, index 18.
            Return Me.IsNull(Me.tableC_ZaiShisanFusaiShirabeHeader.FusenColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFusenNull()
            ' Clears the last cell, index 18.
            Me(Me.tableC_ZaiShisanFusaiShirabeHeader.FusenColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class C_ZaiShisanFusaiShirabeHeaderRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Set once by the constructor; the table casts the base event's row to the typed class
        ''' before passing it in.
        ''' </summary>
        Private eventRow As C_ZaiShisanFusaiShirabeHeaderRow
        
        ''' <summary>
        ''' The action from the base DataRowChangeEventArgs, such as Add, Change or Delete, passed
        ''' through unchanged.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As C_ZaiShisanFusaiShirabeHeaderRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' Both values are stored as given; no check is made on either.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As C_ZaiShisanFusaiShirabeHeaderRow
            Get
                ' The same row object the table is changing, not a copy, so edits made through it
                ' affect the table.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Lets one handler attached to several events tell which kind of change occurred.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Signature shared by all four typed row events; the sender is the typed table that raised the
    ''' event.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub C_ZaiShisanFusaiShirabeHeaderRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiShisanFusaiShirabeHeaderRowChangeEvent)
End Class
