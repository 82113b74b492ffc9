' Holds one in-memory table of 47 typed columns inside a DataSet subclass and gives callers typed
' access to its rows. The outer class builds or rebuilds that table whenever it is constructed,
' cloned, deserialized or read from XML. It keeps a field pointing at the table, and InitVars must
' rebind that field after any step that replaces or removes the table. The nested table class
' creates the columns in a fixed order that its 47-argument row-adding overload depends on, keeps
' one field per column for the row class to read names from, and raises the four row events again
' as typed events. The row class gives each column a raw Object property, a typed property, an
' IsXxxNull test and a SetXxxNull writer. Both schema-provider methods add this data set's XML
' schema to a caller's schema set unless the comparison finds it already there.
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
 Global.System.Xml.Serialization.XmlRootAttribute("CZaiInyoShiwakeDataKusKakuchoData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class CZaiInyoShiwakeDataKusKakuchoData
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Bound to the table named C_ZaiInyoShiwakeDataKusKakucho by InitVars. Nothing when that table
    ''' is absent, and rebound after any table is removed.
    ''' </summary>
    Private tableC_ZaiInyoShiwakeDataKusKakucho As C_ZaiInyoShiwakeDataKusKakuchoDataTable
    
    ''' <summary>
    ''' Used as DataSetName by InitClass. Reading XML with an embedded schema replaces the name with
    ''' the incoming one.
    ''' </summary>
    Public Const TypeDataSetId As String = "CZaiInyoShiwakeDataKusKakuchoData"
    
    ''' <summary>
    ''' Held in this class's own field, so Clone copies it explicitly.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds a ready-to-use instance. The one table with its 47 columns exists as soon as this
    ''' returns, and InitClass sets its field directly rather than through an InitVars lookup by
    ''' name.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        ' The base DataSet begins with empty table and relation collections, so everything this
        ' class defines comes from InitClass.
        MyBase.New
        ' InitClass runs between BeginInit and EndInit, and the handlers are attached only
        ' afterwards, so adding the table here does not reach SchemaChanged.
        Me.BeginInit
        ' Creates the typed table and stores it in tableC_ZaiInyoShiwakeDataKusKakucho itself,
        ' which is why this constructor never calls InitVars.
        Me.InitClass
        ' A single delegate serves both collections, so a table change and a relation change reach
        ' the same SchemaChanged method.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        ' Ends the initialization opened before InitClass.
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Restores an instance from a SerializationInfo. Three cases are handled: binary-format data,
    ''' XML-format data whose recorded mode is IncludeSchema, and XML-format data whose stored
    ''' schema is read straight into this instance.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' With False, the base reads nothing from XML-format data and leaves schema and rows to
        ' the steps below. It still restores binary-format data itself.
        MyBase.New(info, context, false)
        ' Binary data already carries the tables, so only the field needs rebinding.
        ' InitVars(False) leaves the table's column fields alone, because the table's
        ' serialization constructor binds them itself.
        If (Me.IsBinarySerialized(info, context) = true) Then
            ' With binary data the table, if there is one, came back through its own serialization
            ' constructor, so only the data-set field is looked up here.
            Me.InitVars(false)
            ' The handlers are attached inside this branch because the Return below leaves the
            ' constructor before the attachment at its end.
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            ' Nothing below applies to binary data: the XmlSchema string and GetSerializationData
            ' belong to the XML-format path.
            Return
        End If
        ' The schema travels as a string stored under the name XmlSchema. GetValue throws
        ' SerializationException when no entry of that name exists.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' The mode recorded with the data decides whether the incoming schema is rebuilt as a
        ' typed table or read directly into this instance.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' A separate plain DataSet parses the schema, so its tables can be checked by name
            ' before this instance changes.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' Only structure is parsed at this point. ds holds no rows, and the rows for this
            ' instance arrive later through GetSerializationData.
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' When the incoming schema has no table of this name, none is added, and the
            ' C_ZaiInyoShiwakeDataKusKakucho property returns Nothing after InitVars.
            If (Not (ds.Tables("C_ZaiInyoShiwakeDataKusKakucho")) Is Nothing) Then
                ' The typed table created here starts with no columns. The Merge below adds them
                ' from the incoming schema, and InitVars then binds the column fields by name. A
                ' column missing from that schema leaves its field Nothing, and the row accessors
                ' for that column then fail with NullReferenceException.
                MyBase.Tables.Add(New C_ZaiInyoShiwakeDataKusKakuchoDataTable(ds.Tables("C_ZaiInyoShiwakeDataKusKakucho")))
            End If
            ' Data-set settings are copied before the Merge, so the merged data is held under the
            ' incoming locale, case rule and constraint setting.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            ' Namespace also becomes the target namespace of any schema that GetSchemaSerializable
            ' writes for this instance afterwards.
            Me.Namespace = ds.Namespace
            ' Locale is copied as the CultureInfo object itself, without the name comparison that
            ' the typed table's copying constructor makes.
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add brings over the columns as well as the rows. PreserveChanges
            ' is False, so incoming values replace any current ones.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Rebinds the field to the table added above and binds its column fields.
            Me.InitVars
        Else
            ' Without an embedded schema, the stored schema string is read straight into this
            ' instance.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Rows are read only once the schema is in place, so this call must stay after both
        ' branches.
        Me.GetSerializationData(info, context)
        ' Handlers are attached last, so nothing done during construction reaches SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        ' Relations is reached through Me here and Tables through MyBase. Both name the same base
        ' collections, because the shadowing properties return MyBase's.
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Returns the cached field rather than looking the table up, so it reflects the table only as
    ''' of the last InitClass or InitVars. Browsable(false) hides it from property grids.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property C_ZaiInyoShiwakeDataKusKakucho() As C_ZaiInyoShiwakeDataKusKakuchoDataTable
        Get
            Return Me.tableC_ZaiInyoShiwakeDataKusKakucho
        End Get
    End Property
    
    ''' <summary>
    ''' Browsable and Visible expose this setting in designers. IncludeSchema, the value InitClass
    ''' sets, makes serialization carry the full schema, while ExcludeSchema leaves the schema out.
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
    ''' Shadows the base property only to change its designer attributes. It returns the very
    ''' collection the base holds, so changes made through it still raise CollectionChanged and
    ''' reach SchemaChanged.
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
    ''' Shadows Relations for the same designer reason as Tables. Nothing in this class adds a
    ''' relation, so the collection stays empty unless a caller or an incoming schema adds one.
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
    ''' Reached from the base class rather than from this class's own constructors. Unlike the
    ''' public constructor, it attaches no SchemaChanged handlers.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        ' Lets the base class rebuild the default schema when it needs one, for example when data
        ' arrives without its schema.
        Me.BeginInit
        ' Requires that no table of this name is present. InitClass adds a new table, and adding a
        ' second table under the same name throws DuplicateNameException.
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Returns a new instance holding the same structure and settings with no rows.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base clone copies the schema into a new instance. InitVars rebinds the clone's field
        ' to the table the clone actually holds.
        Dim cln As CZaiInyoShiwakeDataKusKakuchoData = CType(MyBase.Clone,CZaiInyoShiwakeDataKusKakuchoData)
        cln.InitVars
        ' Copied by hand because the mode lives in this class's own field.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Works together with the Hidden visibility on the shadowed Tables property to keep the table
    ''' collection out of designer output.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False keeps the designer from serializing the table and relation collections.
        Return false
    End Function
    
    ''' <summary>
    ''' Does for the relation collection what ShouldSerializeTables does for the tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Reads this data set back from XML on the IXmlSerializable path. It mirrors the serialization
    ''' constructor, but here the rows come from the reader together with the schema.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' The mode is determined from the reader, so the XML itself decides which branch runs.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset drops the current tables and relations, so the read replaces the schema
            ' instead of adding to it.
            Me.Reset
            ' A plain DataSet reads the whole document, schema and rows, so the typed table is
            ' built from exactly the columns the XML carries.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' The XML is read into a separate DataSet first, so its schema and settings can be
            ' copied over before the rows are merged in.
            ds.ReadXml(reader)
            ' After Reset this instance has no tables. When the XML has no table of this name, the
            ' instance ends without one and the typed property returns Nothing.
            If (Not (ds.Tables("C_ZaiInyoShiwakeDataKusKakucho")) Is Nothing) Then
                ' Wraps the incoming table's settings in a new typed table. Its columns and rows
                ' come from the Merge below.
                MyBase.Tables.Add(New C_ZaiInyoShiwakeDataKusKakuchoDataTable(ds.Tables("C_ZaiInyoShiwakeDataKusKakucho")))
            End If
            ' The same six settings are copied, in the same order, as in the serialization
            ' constructor.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add creates every column the XML defines, including columns
            ' InitClass never defined. Those extra columns have no typed accessor and can be
            ' reached only by name.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Rebinds the data-set field and the table's 47 column fields to what the Merge
            ' produced.
            Me.InitVars
        Else
            ' Without an embedded schema, the XML is read against the schema this instance already
            ' has. InitVars then rebinds the fields.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Turns the current schema into an XmlSchema object by writing it to memory and parsing it
    ''' back. Both schema providers call it on a fresh instance, so there it returns the schema
    ''' InitClass builds.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        ' Passing Nothing as the encoding makes XmlTextWriter write UTF-8 and leave the encoding
        ' attribute out of the XML declaration.
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Writing left the stream at its end, so it is rewound before the schema is read back as
        ' an XmlSchema object.
        stream.Position = 0
        ' With Nothing as the validation handler, a schema error found while parsing throws an
        ' XmlSchemaException instead of being reported to a callback.
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Binds the data-set field and then the table's column fields. It is called after Merge,
    ''' Clone, table removals and XML reads.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        ' The default overload also binds the table's column fields.
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Only the binary-data path of the serialization constructor passes False. Every other call in
    ''' this class goes through the parameterless overload.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' The table is looked up by name, so this is Nothing when no table of that name exists,
        ' and the table's InitVars is skipped.
        Me.tableC_ZaiInyoShiwakeDataKusKakucho = CType(MyBase.Tables("C_ZaiInyoShiwakeDataKusKakucho"),C_ZaiInyoShiwakeDataKusKakuchoDataTable)
        ' With False, only the data-set field changes, and the table's column fields keep their
        ' current values.
        If (initTable = true) Then
            If (Not (Me.tableC_ZaiInyoShiwakeDataKusKakucho) Is Nothing) Then
                ' Looks up all 47 columns by name on the table that is now bound.
                Me.tableC_ZaiInyoShiwakeDataKusKakucho.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Builds the default schema on a fresh instance. Data-set settings come first, then the typed
    ''' table, whose constructor adds all 47 columns before the table joins the data set.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        ' Name, prefix and the constraint setting are set before the table is added; reading XML
        ' with an embedded schema overwrites them.
        Me.DataSetName = TypeDataSetId
        Me.Prefix = ""
        ' Constraint checking is on, but no column here is a key, unique or required, so there is
        ' nothing to check until a constraint is added.
        Me.EnforceConstraints = true
        ' Set through the overridden property, which stores the value in _schemaSerializationMode.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The parameterless table constructor names the table and adds its columns.
        Me.tableC_ZaiInyoShiwakeDataKusKakucho = New C_ZaiInyoShiwakeDataKusKakuchoDataTable()
        ' Joining the data set gives the table this data set's settings wherever the table has not
        ' set its own. When called from the public constructor, no SchemaChanged handler sees this
        ' add.
        MyBase.Tables.Add(Me.tableC_ZaiInyoShiwakeDataKusKakucho)
        ' String comparisons in this data set, for example in Select filters, are case sensitive.
        Me.CaseSensitive = true
    End Sub
    
    ''' <summary>
    ''' The designer finds this method by its ShouldSerialize-plus-property-name pattern, so it
    ''' takes effect even though it is Private.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeC_ZaiInyoShiwakeDataKusKakucho() As Boolean
        ' Keeps the designer from serializing the typed table property.
        Return false
    End Function
    
    ''' <summary>
    ''' Handles CollectionChanged for both the table and relation collections.
    ''' CollectionChangeAction tells Add, Remove and Refresh apart.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals rebind the field, so a removed table stops being returned by the typed
        ' property. A table added later under the same name is not picked up until InitVars runs
        ' again.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            ' The full InitVars runs, so removing a relation also rebinds the table's 47 column
            ' fields even though no table changed.
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Named by the XmlSchemaProvider attribute on this class. The XML serializer calls it to learn
    ''' the element type of this data set and to have its schema registered in xs.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A fresh instance supplies the namespace and the schema, so both are InitClass's
        ' defaults, whatever settings the caller's own instance has.
        Dim ds As CZaiInyoShiwakeDataKusKakuchoData = New CZaiInyoShiwakeDataKusKakuchoData()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        ' The sequence holds one wildcard, so the type accepts an element from this namespace
        ' without naming each one.
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        ' The returned type accepts any element in this data set's namespace. The full schema is
        ' placed in xs below.
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        ' The target namespace of this schema equals the fresh instance's Namespace, which
        ' InitClass does not set.
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' A schema for the same target namespace that is already in the set is compared before
        ' adding, so repeated calls do not add a second copy of an identical schema. This schema
        ' is written to s1, and each candidate is written to s2.
        If xs.Contains(dsSchema.TargetNamespace) Then
            ' s1 holds this data set's schema for the whole loop, and s2 holds one candidate at a
            ' time.
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' Written once before the loop, since this schema stays the same for every
                ' candidate.
                dsSchema.Write(s1)
                ' Only schemas already registered under the same target namespace are compared.
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' s2 is reused for every candidate. Truncating it first keeps bytes of a
                    ' longer earlier candidate out of the comparison.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Schemas of different lengths cannot match, so the byte comparison runs only
                    ' for equal lengths.
                    If (s1.Length = s2.Length) Then
                        ' Both streams are rewound before comparing, because writing left them at
                        ' their ends.
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Reads one byte from each stream per step until s1 is used up or two
                        ' bytes differ. Take two 500-byte schemas whose bytes first differ at
                        ' index 120: the step that reads that index ends the loop with s1.Position
                        ' at 121, so the check below finds no match.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' s1.Position at s1.Length ends the search: the schema counts as already
                        ' present, and xs is not changed.
                        If (s1.Position = s1.Length) Then
                            ' Returning here skips xs.Add, and the Finally block below still
                            ' closes both streams.
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' Runs on the early Return, after the loop ends without a match, and when Write or
                ' ReadByte throws.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when no matching schema was found in the set.
        xs.Add(dsSchema)
        ' The same wildcard type is returned whether the schema was added or a copy was found.
        Return type
    End Function
    
    ''' <summary>
    ''' Signature shared by the table's four typed row events. sender is the table that raised the
    ''' event, and e carries the typed row and its action.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub C_ZaiInyoShiwakeDataKusKakuchoRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiInyoShiwakeDataKusKakuchoRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class C_ZaiInyoShiwakeDataKusKakuchoDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiInyoShiwakeDataKusKakuchoRow)
        
        ''' <summary>
        ''' Set by InitClass for a new table, or by InitVars for columns that already exist. Every
        ''' typed row accessor reads its column name through these fields.
        ''' </summary>
        Private columnKensakuKamokuCode As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column at index 1, right after the first Integer column. Its typed property reads
        ''' through NullReplace.NStr.
        ''' </summary>
        Private columnKensakuTekiyo As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column at index 2, the second of the seven Integer columns. Its typed property
        ''' reads through NullReplace.NInt.
        ''' </summary>
        Private columnDenpyoNumber As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Date column at index 3 and the only Date column. Its typed property casts directly, so a
        ''' DBNull there throws.
        ''' </summary>
        Private columnDenpyoDate As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column at index 4, the last Integer column before the run of String columns that
        ''' starts at index 5.
        ''' </summary>
        Private columnAitesakiKamokuCode As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column at index 5, the first of the five String columns between the Date column
        ''' and Kingaku at index 10.
        ''' </summary>
        Private columnAitesakiKamokuName As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column at index 6. Despite Code in its name it is typed String, unlike the
        ''' Integer code columns at indexes 0 and 4.
        ''' </summary>
        Private columnAitesakiHojoCode As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column at index 7.
        ''' </summary>
        Private columnAitesakiHojoName As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column at index 8.
        ''' </summary>
        Private columnTekiyo1 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column at index 9, the last one before the Decimal column.
        ''' </summary>
        Private columnTekiyo2 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Decimal column at index 10 and the only Decimal column. Its typed property reads through
        ''' NullReplace.NDec.
        ''' </summary>
        Private columnKingaku As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column at index 11.
        ''' </summary>
        Private columnTekiyoHojoName As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column at index 12. Like AitesakiHojoCode, it holds a code typed as String.
        ''' </summary>
        Private columnHojoCode As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column at index 13, the first of the five Yochokin columns at indexes 13 to 17.
        ''' </summary>
        Private columnYochokinKinyuKikanName As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column at index 14.
        ''' </summary>
        Private columnYochokinShitenName As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column at index 15.
        ''' </summary>
        Private columnYochokinKind As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column at index 16, typed String even though its name ends in Code.
        ''' </summary>
        Private columnYochokinKozaCode As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column at index 17, the last of the Yochokin columns.
        ''' </summary>
        Private columnYochokinTekiyo As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column at index 18.
        ''' </summary>
        Private columnUketoriTegataBankName As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column at index 19.
        ''' </summary>
        Private columnUketoriTegataShitenName As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column at index 20.
        ''' </summary>
        Private columnUrikakekinAitesakiAddress As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column at index 21.
        ''' </summary>
        Private columnUrikakekinTekiyo As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column at index 22.
        ''' </summary>
        Private columnKaribaraikinAitesakiAddress As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column at index 23.
        ''' </summary>
        Private columnKaribaraikinKankei As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column at index 24.
        ''' </summary>
        Private columnKashitsukekinKankei As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column at index 25.
        ''' </summary>
        Private columnKashitsukekinAddress As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column at index 26.
        ''' </summary>
        Private columnTanaoroshiTekiyo As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column at index 27.
        ''' </summary>
        Private columnYukashokenKbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column at index 28.
        ''' </summary>
        Private columnYukashokenTekiyo As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column at index 29.
        ''' </summary>
        Private columnShiharaiTegataBankName As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column at index 30.
        ''' </summary>
        Private columnShiharaiTegataShitenName As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column at index 31.
        ''' </summary>
        Private columnKaikakekinAitesakiAddress As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column at index 32.
        ''' </summary>
        Private columnKaikakekinTekiyo As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column at index 33.
        ''' </summary>
        Private columnKariukekinAitesakiAddress As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column at index 34.
        ''' </summary>
        Private columnKariukekinKankei As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column at index 35.
        ''' </summary>
        Private columnKariirekinKankei As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column at index 36.
        ''' </summary>
        Private columnKariirekinAddress As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column at index 37, the first of the ten ChidaiYachin columns at indexes 37 to
        ''' 46.
        ''' </summary>
        Private columnChidaiYachinBukkenAddress As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column at index 38.
        ''' </summary>
        Private columnChidaiYachinKashinushiName As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column at index 39, the last String column before the four Integer columns.
        ''' </summary>
        Private columnChidaiYachinKashinushiAddress As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column at index 40, the first of the four Integer columns at indexes 40 to 43.
        ''' </summary>
        Private columnChidaiYachinFromTaishoKikanY As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column at index 41.
        ''' </summary>
        Private columnChidaiYachinFromTaishoKikanM As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column at index 42.
        ''' </summary>
        Private columnChidaiYachinToTaishoKikanY As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column at index 43, the last of the seven Integer columns.
        ''' </summary>
        Private columnChidaiYachinToTaishoKikanM As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column at index 44.
        ''' </summary>
        Private columnChidaiYachinTekiyo As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column at index 45.
        ''' </summary>
        Private columnChidaiYachinFromTaishoKikanEra As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column at index 46, the last column, which makes ItemArray 47 values long.
        ''' </summary>
        Private columnChidaiYachinToTaishoKikanEra As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds a complete table with all 47 columns. CreateInstance and the data set's InitClass
        ''' both use this constructor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            ' The base TypedTableBase starts with no columns, so every column comes from InitClass
            ' below.
            MyBase.New
            ' The name must stay C_ZaiInyoShiwakeDataKusKakucho. The data set finds its table by
            ' this exact name when rebinding and when reading XML or serialized data.
            Me.TableName = "C_ZaiInyoShiwakeDataKusKakucho"
            Me.BeginInit
            ' InitClass runs between BeginInit and EndInit, so the columns are added as one
            ' initialization.
            Me.InitClass
            ' Ends the initialization. InitClass set the column fields directly, so no InitVars
            ' call is needed.
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings, not columns or rows; the caller supplies those through
        ''' Merge. The column fields stay unset until InitVars runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' Starts an empty table. Nothing from the source table is copied apart from the
            ' settings below.
            MyBase.New
            ' The name is copied so that the data set's lookups by name find this table.
            Me.TableName = table.TableName
            ' table.DataSet must not be Nothing here, and callers pass a table read into a
            ' DataSet. A setting is copied only where the table differs from its DataSet;
            ' otherwise this table takes it from the DataSet it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their names, so two CultureInfo instances for the same
            ' culture count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                ' A Locale set on the table stays fixed even if the data set's Locale changes
                ' later.
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                ' A Namespace set here likewise stays on the table when the data set's Namespace
                ' changes later.
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, without comparing them with
            ' the DataSet.
            Me.Prefix = table.Prefix
            ' MinimumCapacity only presizes row storage. It does not limit the number of rows.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Also runs for each table when a binary-format data set is restored, which is why the
        ''' data set calls its own InitVars with False there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base restores columns and rows, and InitVars binds the column fields to them by
            ' name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Supplies ColumnName to the row's NKensakuKamokuCode, KensakuKamokuCode,
        ''' IsKensakuKamokuCodeNull and SetKensakuKamokuCodeNull. It is Nothing if InitVars found no
        ''' column of that name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KensakuKamokuCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKensakuKamokuCode
            End Get
        End Property
        
        ''' <summary>
        ''' Read by NKensakuTekiyo, KensakuTekiyo, IsKensakuTekiyoNull and SetKensakuTekiyoNull for
        ''' the name of the column at index 1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KensakuTekiyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKensakuTekiyo
            End Get
        End Property
        
        ''' <summary>
        ''' Name source for the four DenpyoNumber row members. A Nothing here turns each of them
        ''' into a NullReferenceException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DenpyoNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDenpyoNumber
            End Get
        End Property
        
        ''' <summary>
        ''' Name source for NDenpyoDate, DenpyoDate, IsDenpyoDateNull and SetDenpyoDateNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DenpyoDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDenpyoDate
            End Get
        End Property
        
        ''' <summary>
        ''' Name source for the four AitesakiKamokuCode row members, the Integer column at index 4.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AitesakiKamokuCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAitesakiKamokuCode
            End Get
        End Property
        
        ''' <summary>
        ''' Name source for the four AitesakiKamokuName row members.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AitesakiKamokuNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAitesakiKamokuName
            End Get
        End Property
        
        ''' <summary>
        ''' Name source for the four AitesakiHojoCode row members.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AitesakiHojoCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAitesakiHojoCode
            End Get
        End Property
        
        ''' <summary>
        ''' Name source for the four AitesakiHojoName row members.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AitesakiHojoNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAitesakiHojoName
            End Get
        End Property
        
        ''' <summary>
        ''' Name source for NTekiyo1, Tekiyo1, IsTekiyo1Null and SetTekiyo1Null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tekiyo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTekiyo1
            End Get
        End Property
        
        ''' <summary>
        ''' Name source for NTekiyo2, Tekiyo2, IsTekiyo2Null and SetTekiyo2Null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tekiyo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTekiyo2
            End Get
        End Property
        
        ''' <summary>
        ''' Name source for NKingaku, Kingaku, IsKingakuNull and SetKingakuNull, the Decimal column
        ''' at index 10.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKingaku
            End Get
        End Property
        
        ''' <summary>
        ''' Name source for the four TekiyoHojoName row members.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TekiyoHojoNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTekiyoHojoName
            End Get
        End Property
        
        ''' <summary>
        ''' Name source for the four HojoCode row members.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HojoCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojoCode
            End Get
        End Property
        
        ''' <summary>
        ''' Name source for the four YochokinKinyuKikanName row members.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YochokinKinyuKikanNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYochokinKinyuKikanName
            End Get
        End Property
        
        ''' <summary>
        ''' Name source for the four YochokinShitenName row members.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YochokinShitenNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYochokinShitenName
            End Get
        End Property
        
        ''' <summary>
        ''' Name source for the four YochokinKind row members.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YochokinKindColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYochokinKind
            End Get
        End Property
        
        ''' <summary>
        ''' Name source for the four YochokinKozaCode row members.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YochokinKozaCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYochokinKozaCode
            End Get
        End Property
        
        ''' <summary>
        ''' Name source for the four YochokinTekiyo row members.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YochokinTekiyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYochokinTekiyo
            End Get
        End Property
        
        ''' <summary>
        ''' Name source for the four UketoriTegataBankName row members.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UketoriTegataBankNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUketoriTegataBankName
            End Get
        End Property
        
        ''' <summary>
        ''' Name source for the four UketoriTegataShitenName row members.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UketoriTegataShitenNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUketoriTegataShitenName
            End Get
        End Property
        
        ''' <summary>
        ''' Name source for the four UrikakekinAitesakiAddress row members.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UrikakekinAitesakiAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUrikakekinAitesakiAddress
            End Get
        End Property
        
        ''' <summary>
        ''' Name source for the four UrikakekinTekiyo row members.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UrikakekinTekiyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUrikakekinTekiyo
            End Get
        End Property
        
        ''' <summary>
        ''' Name source for the four KaribaraikinAitesakiAddress row members.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KaribaraikinAitesakiAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaribaraikinAitesakiAddress
            End Get
        End Property
        
        ''' <summary>
        ''' Name source for the four KaribaraikinKankei row members.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KaribaraikinKankeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaribaraikinKankei
            End Get
        End Property
        
        ''' <summary>
        ''' Name source for the four KashitsukekinKankei row members.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashitsukekinKankeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashitsukekinKankei
            End Get
        End Property
        
        ''' <summary>
        ''' Name source for the four KashitsukekinAddress row members.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashitsukekinAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashitsukekinAddress
            End Get
        End Property
        
        ''' <summary>
        ''' Name source for the four TanaoroshiTekiyo row members.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TanaoroshiTekiyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTanaoroshiTekiyo
            End Get
        End Property
        
        ''' <summary>
        ''' Name source for the four YukashokenKbn row members.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YukashokenKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYukashokenKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Name source for the four YukashokenTekiyo row members.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YukashokenTekiyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYukashokenTekiyo
            End Get
        End Property
        
        ''' <summary>
        ''' Name source for the four ShiharaiTegataBankName row members.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShiharaiTegataBankNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShiharaiTegataBankName
            End Get
        End Property
        
        ''' <summary>
        ''' Name source for the four ShiharaiTegataShitenName row members.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShiharaiTegataShitenNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShiharaiTegataShitenName
            End Get
        End Property
        
        ''' <summary>
        ''' Name source for the four KaikakekinAitesakiAddress row members.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KaikakekinAitesakiAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaikakekinAitesakiAddress
            End Get
        End Property
        
        ''' <summary>
        ''' Name source for the four KaikakekinTekiyo row members.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KaikakekinTekiyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaikakekinTekiyo
            End Get
        End Property
        
        ''' <summary>
        ''' Name source for the four KariukekinAitesakiAddress row members.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariukekinAitesakiAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariukekinAitesakiAddress
            End Get
        End Property
        
        ''' <summary>
        ''' Name source for the four KariukekinKankei row members.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariukekinKankeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariukekinKankei
            End Get
        End Property
        
        ''' <summary>
        ''' Name source for the four KariirekinKankei row members.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariirekinKankeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariirekinKankei
            End Get
        End Property
        
        ''' <summary>
        ''' Name source for the four KariirekinAddress row members.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariirekinAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariirekinAddress
            End Get
        End Property
        
        ''' <summary>
        ''' Name source for the four ChidaiYachinBukkenAddress row members.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChidaiYachinBukkenAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChidaiYachinBukkenAddress
            End Get
        End Property
        
        ''' <summary>
        ''' Name source for the four ChidaiYachinKashinushiName row members.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChidaiYachinKashinushiNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChidaiYachinKashinushiName
            End Get
        End Property
        
        ''' <summary>
        ''' Name source for the four ChidaiYachinKashinushiAddress row members.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChidaiYachinKashinushiAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChidaiYachinKashinushiAddress
            End Get
        End Property
        
        ''' <summary>
        ''' Name source for the four ChidaiYachinFromTaishoKikanY row members, the Integer column at
        ''' index 40.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChidaiYachinFromTaishoKikanYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChidaiYachinFromTaishoKikanY
            End Get
        End Property
        
        ''' <summary>
        ''' Name source for the four ChidaiYachinFromTaishoKikanM row members, the Integer column at
        ''' index 41.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChidaiYachinFromTaishoKikanMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChidaiYachinFromTaishoKikanM
            End Get
        End Property
        
        ''' <summary>
        ''' Name source for the four ChidaiYachinToTaishoKikanY row members, the Integer column at
        ''' index 42.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChidaiYachinToTaishoKikanYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChidaiYachinToTaishoKikanY
            End Get
        End Property
        
        ''' <summary>
        ''' Name source for the four ChidaiYachinToTaishoKikanM row members, the Integer column at
        ''' index 43.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChidaiYachinToTaishoKikanMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChidaiYachinToTaishoKikanM
            End Get
        End Property
        
        ''' <summary>
        ''' Name source for the four ChidaiYachinTekiyo row members.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChidaiYachinTekiyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChidaiYachinTekiyo
            End Get
        End Property
        
        ''' <summary>
        ''' Name source for the four ChidaiYachinFromTaishoKikanEra row members.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChidaiYachinFromTaishoKikanEraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChidaiYachinFromTaishoKikanEra
            End Get
        End Property
        
        ''' <summary>
        ''' Name source for the four ChidaiYachinToTaishoKikanEra row members, the last column at
        ''' index 46.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChidaiYachinToTaishoKikanEraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChidaiYachinToTaishoKikanEra
            End Get
        End Property
        
        ''' <summary>
        ''' Rows removed with RemoveC_ZaiInyoShiwakeDataKusKakuchoRow no longer count, because
        ''' Remove detaches them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows that are marked deleted but not yet accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Default property, so table(0) returns the first row already typed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiInyoShiwakeDataKusKakuchoRow
            Get
                ' Deleted rows are returned too. An index outside 0 to Count - 1 throws.
                Return CType(Me.Rows(index),C_ZaiInyoShiwakeDataKusKakuchoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed versions of the table's row events. Each carries the typed row and the
        ''' DataRowAction.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiInyoShiwakeDataKusKakuchoRowChanging As C_ZaiInyoShiwakeDataKusKakuchoRowChangeEventHandler
        
        ''' <summary>
        ''' Raised by OnRowChanged after the base handler, once a change to a row is complete.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiInyoShiwakeDataKusKakuchoRowChanged As C_ZaiInyoShiwakeDataKusKakuchoRowChangeEventHandler
        
        ''' <summary>
        ''' Raised by OnRowDeleting before the row is marked deleted.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiInyoShiwakeDataKusKakuchoRowDeleting As C_ZaiInyoShiwakeDataKusKakuchoRowChangeEventHandler
        
        ''' <summary>
        ''' Raised by OnRowDeleted once the row is deleted, so its current values can no longer be
        ''' read through the typed properties.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiInyoShiwakeDataKusKakuchoRowDeleted As C_ZaiInyoShiwakeDataKusKakuchoRowChangeEventHandler
        
        ''' <summary>
        ''' Meant for a row from NewC_ZaiInyoShiwakeDataKusKakuchoRow that the caller has filled.
        ''' Columns it never set stay DBNull, since no column has a default value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddC_ZaiInyoShiwakeDataKusKakuchoRow(ByVal row As C_ZaiInyoShiwakeDataKusKakuchoRow)
            ' The row must come from this table's NewRow and must not already be attached to a
            ' table.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and appends a row in one call, and every column gets a value. The Integer,
        ''' Decimal and Date parameters are value types, so this overload cannot leave those columns
        ''' null. To leave them null, use NewC_ZaiInyoShiwakeDataKusKakuchoRow and the SetXxxNull
        ''' methods instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddC_ZaiInyoShiwakeDataKusKakuchoRow( _
                    ByVal KensakuKamokuCode As Integer,  _
                    ByVal KensakuTekiyo As String,  _
                    ByVal DenpyoNumber As Integer,  _
                    ByVal DenpyoDate As Date,  _
                    ByVal AitesakiKamokuCode As Integer,  _
                    ByVal AitesakiKamokuName As String,  _
                    ByVal AitesakiHojoCode As String,  _
                    ByVal AitesakiHojoName As String,  _
                    ByVal Tekiyo1 As String,  _
                    ByVal Tekiyo2 As String,  _
                    ByVal Kingaku As Decimal,  _
                    ByVal TekiyoHojoName As String,  _
                    ByVal HojoCode As String,  _
                    ByVal YochokinKinyuKikanName As String,  _
                    ByVal YochokinShitenName As String,  _
                    ByVal YochokinKind As String,  _
                    ByVal YochokinKozaCode As String,  _
                    ByVal YochokinTekiyo As String,  _
                    ByVal UketoriTegataBankName As String,  _
                    ByVal UketoriTegataShitenName As String,  _
                    ByVal UrikakekinAitesakiAddress As String,  _
                    ByVal UrikakekinTekiyo As String,  _
                    ByVal KaribaraikinAitesakiAddress As String,  _
                    ByVal KaribaraikinKankei As String,  _
                    ByVal KashitsukekinKankei As String,  _
                    ByVal KashitsukekinAddress As String,  _
                    ByVal TanaoroshiTekiyo As String,  _
                    ByVal YukashokenKbn As String,  _
                    ByVal YukashokenTekiyo As String,  _
                    ByVal ShiharaiTegataBankName As String,  _
                    ByVal ShiharaiTegataShitenName As String,  _
                    ByVal KaikakekinAitesakiAddress As String,  _
                    ByVal KaikakekinTekiyo As String,  _
                    ByVal KariukekinAitesakiAddress As String,  _
                    ByVal KariukekinKankei As String,  _
                    ByVal KariirekinKankei As String,  _
                    ByVal KariirekinAddress As String,  _
                    ByVal ChidaiYachinBukkenAddress As String,  _
                    ByVal ChidaiYachinKashinushiName As String,  _
                    ByVal ChidaiYachinKashinushiAddress As String,  _
                    ByVal ChidaiYachinFromTaishoKikanY As Integer,  _
                    ByVal ChidaiYachinFromTaishoKikanM As Integer,  _
                    ByVal ChidaiYachinToTaishoKikanY As Integer,  _
                    ByVal ChidaiYachinToTaishoKikanM As Integer,  _
                    ByVal ChidaiYachinTekiyo As String,  _
                    ByVal ChidaiYachinFromTaishoKikanEra As String,  _
                    ByVal ChidaiYachinToTaishoKikanEra As String) As C_ZaiInyoShiwakeDataKusKakuchoRow
            ' NewRow calls NewRowFromBuilder, so the cast to the typed row succeeds. The row is
            ' still detached here.
            Dim rowC_ZaiInyoShiwakeDataKusKakuchoRow As C_ZaiInyoShiwakeDataKusKakuchoRow = CType(Me.NewRow,C_ZaiInyoShiwakeDataKusKakuchoRow)
            ' Values are assigned by position, so this order must match the column order built in
            ' InitClass. Index 3 lands in DenpyoDate and index 10 in Kingaku, the only Decimal
            ' column. Moving a column in InitClass without moving its value here puts values in
            ' the wrong columns or makes the type conversion fail.
            Dim columnValuesArray() As Object = New Object() {KensakuKamokuCode, KensakuTekiyo, DenpyoNumber, DenpyoDate, AitesakiKamokuCode, AitesakiKamokuName, AitesakiHojoCode, AitesakiHojoName, Tekiyo1, Tekiyo2, Kingaku, TekiyoHojoName, HojoCode, YochokinKinyuKikanName, YochokinShitenName, YochokinKind, YochokinKozaCode, YochokinTekiyo, UketoriTegataBankName, UketoriTegataShitenName, UrikakekinAitesakiAddress, UrikakekinTekiyo, KaribaraikinAitesakiAddress, KaribaraikinKankei, KashitsukekinKankei, KashitsukekinAddress, TanaoroshiTekiyo, YukashokenKbn, YukashokenTekiyo, ShiharaiTegataBankName, ShiharaiTegataShitenName, KaikakekinAitesakiAddress, KaikakekinTekiyo, KariukekinAitesakiAddress, KariukekinKankei, KariirekinKankei, KariirekinAddress, ChidaiYachinBukkenAddress, ChidaiYachinKashinushiName, ChidaiYachinKashinushiAddress, ChidaiYachinFromTaishoKikanY, ChidaiYachinFromTaishoKikanM, ChidaiYachinToTaishoKikanY, ChidaiYachinToTaishoKikanM, ChidaiYachinTekiyo, ChidaiYachinFromTaishoKikanEra, ChidaiYachinToTaishoKikanEra}
            ' The row is filled while still detached and joins the table in one step below.
            rowC_ZaiInyoShiwakeDataKusKakuchoRow.ItemArray = columnValuesArray
            ' Adding raises the Add-action row events, so typed RowChanging and RowChanged
            ' handlers see a row whose 47 values are already filled.
            Me.Rows.Add(rowC_ZaiInyoShiwakeDataKusKakuchoRow)
            ' Returns the now attached row so the caller can keep working with it.
            Return rowC_ZaiInyoShiwakeDataKusKakuchoRow
        End Function
        
        ''' <summary>
        ''' Returns the same columns and settings with no rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' InitVars binds the clone's column fields to its copied columns. Without that call,
            ' the clone's typed column properties would return Nothing.
            Dim cln As C_ZaiInyoShiwakeDataKusKakuchoDataTable = CType(MyBase.Clone,C_ZaiInyoShiwakeDataKusKakuchoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base Clone and Copy create their copies through this method, so the copies stay
            ' typed.
            Return New C_ZaiInyoShiwakeDataKusKakuchoDataTable()
        End Function
        
        ''' <summary>
        ''' Binds every column field by name. It is reached from the serialization constructor,
        ''' Clone and the data set's InitVars.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Each column is looked up by name, so a column missing from the table leaves its
            ' field Nothing, and the matching row accessors then fail.
            Me.columnKensakuKamokuCode = MyBase.Columns("KensakuKamokuCode")
            ' The lookup ignores position, so an incoming schema that lists its columns in a
            ' different order still binds each field correctly.
            Me.columnKensakuTekiyo = MyBase.Columns("KensakuTekiyo")
            ' A name that differs only in case still binds when exactly one column matches it that
            ' way.
            Me.columnDenpyoNumber = MyBase.Columns("DenpyoNumber")
            Me.columnDenpyoDate = MyBase.Columns("DenpyoDate")
            Me.columnAitesakiKamokuCode = MyBase.Columns("AitesakiKamokuCode")
            Me.columnAitesakiKamokuName = MyBase.Columns("AitesakiKamokuName")
            Me.columnAitesakiHojoCode = MyBase.Columns("AitesakiHojoCode")
            Me.columnAitesakiHojoName = MyBase.Columns("AitesakiHojoName")
            Me.columnTekiyo1 = MyBase.Columns("Tekiyo1")
            Me.columnTekiyo2 = MyBase.Columns("Tekiyo2")
            ' Kingaku is bound whatever type the incoming schema gave it. The typed getter then
            ' hands the stored value to NullReplace.NDec.
            Me.columnKingaku = MyBase.Columns("Kingaku")
            Me.columnTekiyoHojoName = MyBase.Columns("TekiyoHojoName")
            Me.columnHojoCode = MyBase.Columns("HojoCode")
            Me.columnYochokinKinyuKikanName = MyBase.Columns("YochokinKinyuKikanName")
            Me.columnYochokinShitenName = MyBase.Columns("YochokinShitenName")
            Me.columnYochokinKind = MyBase.Columns("YochokinKind")
            Me.columnYochokinKozaCode = MyBase.Columns("YochokinKozaCode")
            Me.columnYochokinTekiyo = MyBase.Columns("YochokinTekiyo")
            Me.columnUketoriTegataBankName = MyBase.Columns("UketoriTegataBankName")
            Me.columnUketoriTegataShitenName = MyBase.Columns("UketoriTegataShitenName")
            Me.columnUrikakekinAitesakiAddress = MyBase.Columns("UrikakekinAitesakiAddress")
            Me.columnUrikakekinTekiyo = MyBase.Columns("UrikakekinTekiyo")
            Me.columnKaribaraikinAitesakiAddress = MyBase.Columns("KaribaraikinAitesakiAddress")
            Me.columnKaribaraikinKankei = MyBase.Columns("KaribaraikinKankei")
            Me.columnKashitsukekinKankei = MyBase.Columns("KashitsukekinKankei")
            Me.columnKashitsukekinAddress = MyBase.Columns("KashitsukekinAddress")
            Me.columnTanaoroshiTekiyo = MyBase.Columns("TanaoroshiTekiyo")
            Me.columnYukashokenKbn = MyBase.Columns("YukashokenKbn")
            Me.columnYukashokenTekiyo = MyBase.Columns("YukashokenTekiyo")
            Me.columnShiharaiTegataBankName = MyBase.Columns("ShiharaiTegataBankName")
            Me.columnShiharaiTegataShitenName = MyBase.Columns("ShiharaiTegataShitenName")
            Me.columnKaikakekinAitesakiAddress = MyBase.Columns("KaikakekinAitesakiAddress")
            Me.columnKaikakekinTekiyo = MyBase.Columns("KaikakekinTekiyo")
            Me.columnKariukekinAitesakiAddress = MyBase.Columns("KariukekinAitesakiAddress")
            Me.columnKariukekinKankei = MyBase.Columns("KariukekinKankei")
            Me.columnKariirekinKankei = MyBase.Columns("KariirekinKankei")
            Me.columnKariirekinAddress = MyBase.Columns("KariirekinAddress")
            Me.columnChidaiYachinBukkenAddress = MyBase.Columns("ChidaiYachinBukkenAddress")
            Me.columnChidaiYachinKashinushiName = MyBase.Columns("ChidaiYachinKashinushiName")
            Me.columnChidaiYachinKashinushiAddress = MyBase.Columns("ChidaiYachinKashinushiAddress")
            Me.columnChidaiYachinFromTaishoKikanY = MyBase.Columns("ChidaiYachinFromTaishoKikanY")
            Me.columnChidaiYachinFromTaishoKikanM = MyBase.Columns("ChidaiYachinFromTaishoKikanM")
            Me.columnChidaiYachinToTaishoKikanY = MyBase.Columns("ChidaiYachinToTaishoKikanY")
            Me.columnChidaiYachinToTaishoKikanM = MyBase.Columns("ChidaiYachinToTaishoKikanM")
            Me.columnChidaiYachinTekiyo = MyBase.Columns("ChidaiYachinTekiyo")
            Me.columnChidaiYachinFromTaishoKikanEra = MyBase.Columns("ChidaiYachinFromTaishoKikanEra")
            ' The last of the 47 lookups. Their order does not matter, since each field depends
            ' only on its own name.
            Me.columnChidaiYachinToTaishoKikanEra = MyBase.Columns("ChidaiYachinToTaishoKikanEra")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' These column names must match the strings InitVars looks up. Element mapping writes
            ' each value as a child element in XML.
            Me.columnKensakuKamokuCode = New Global.System.Data.DataColumn("KensakuKamokuCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            ' Index 0: added first, so it is the first ItemArray value and the first parameter of
            ' the 47-argument AddC_ZaiInyoShiwakeDataKusKakuchoRow.
            MyBase.Columns.Add(Me.columnKensakuKamokuCode)
            ' Index 1, String.
            Me.columnKensakuTekiyo = New Global.System.Data.DataColumn("KensakuTekiyo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKensakuTekiyo)
            ' Index 2, Integer.
            Me.columnDenpyoNumber = New Global.System.Data.DataColumn("DenpyoNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDenpyoNumber)
            ' Index 3, Date, the only Date column, which the adding overload fills from its fourth
            ' parameter.
            Me.columnDenpyoDate = New Global.System.Data.DataColumn("DenpyoDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDenpyoDate)
            ' Index 4, Integer.
            Me.columnAitesakiKamokuCode = New Global.System.Data.DataColumn("AitesakiKamokuCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAitesakiKamokuCode)
            ' Index 5, String.
            Me.columnAitesakiKamokuName = New Global.System.Data.DataColumn("AitesakiKamokuName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAitesakiKamokuName)
            ' Index 6, String.
            Me.columnAitesakiHojoCode = New Global.System.Data.DataColumn("AitesakiHojoCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAitesakiHojoCode)
            ' Index 7, String.
            Me.columnAitesakiHojoName = New Global.System.Data.DataColumn("AitesakiHojoName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAitesakiHojoName)
            ' Index 8, String.
            Me.columnTekiyo1 = New Global.System.Data.DataColumn("Tekiyo1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyo1)
            ' Index 9, String.
            Me.columnTekiyo2 = New Global.System.Data.DataColumn("Tekiyo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyo2)
            ' Index 10, Decimal, filled from the eleventh parameter of the adding overload.
            Me.columnKingaku = New Global.System.Data.DataColumn("Kingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku)
            ' Index 11, String.
            Me.columnTekiyoHojoName = New Global.System.Data.DataColumn("TekiyoHojoName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyoHojoName)
            ' Index 12, String.
            Me.columnHojoCode = New Global.System.Data.DataColumn("HojoCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojoCode)
            ' Index 13, String.
            Me.columnYochokinKinyuKikanName = New Global.System.Data.DataColumn("YochokinKinyuKikanName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYochokinKinyuKikanName)
            ' Index 14, String.
            Me.columnYochokinShitenName = New Global.System.Data.DataColumn("YochokinShitenName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYochokinShitenName)
            ' Index 15, String.
            Me.columnYochokinKind = New Global.System.Data.DataColumn("YochokinKind", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYochokinKind)
            ' Index 16, String.
            Me.columnYochokinKozaCode = New Global.System.Data.DataColumn("YochokinKozaCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYochokinKozaCode)
            ' Index 17, String.
            Me.columnYochokinTekiyo = New Global.System.Data.DataColumn("YochokinTekiyo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYochokinTekiyo)
            ' Index 18, String.
            Me.columnUketoriTegataBankName = New Global.System.Data.DataColumn("UketoriTegataBankName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUketoriTegataBankName)
            ' Index 19, String.
            Me.columnUketoriTegataShitenName = New Global.System.Data.DataColumn("UketoriTegataShitenName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUketoriTegataShitenName)
            ' Index 20, String.
            Me.columnUrikakekinAitesakiAddress = New Global.System.Data.DataColumn("UrikakekinAitesakiAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUrikakekinAitesakiAddress)
            ' Index 21, String.
            Me.columnUrikakekinTekiyo = New Global.System.Data.DataColumn("UrikakekinTekiyo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUrikakekinTekiyo)
            ' Index 22, String.
            Me.columnKaribaraikinAitesakiAddress = New Global.System.Data.DataColumn("KaribaraikinAitesakiAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaribaraikinAitesakiAddress)
            ' Index 23, String.
            Me.columnKaribaraikinKankei = New Global.System.Data.DataColumn("KaribaraikinKankei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaribaraikinKankei)
            ' Index 24, String.
            Me.columnKashitsukekinKankei = New Global.System.Data.DataColumn("KashitsukekinKankei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashitsukekinKankei)
            ' Index 25, String.
            Me.columnKashitsukekinAddress = New Global.System.Data.DataColumn("KashitsukekinAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashitsukekinAddress)
            ' Index 26, String.
            Me.columnTanaoroshiTekiyo = New Global.System.Data.DataColumn("TanaoroshiTekiyo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTanaoroshiTekiyo)
            ' Index 27, String.
            Me.columnYukashokenKbn = New Global.System.Data.DataColumn("YukashokenKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYukashokenKbn)
            ' Index 28, String.
            Me.columnYukashokenTekiyo = New Global.System.Data.DataColumn("YukashokenTekiyo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYukashokenTekiyo)
            ' Index 29, String.
            Me.columnShiharaiTegataBankName = New Global.System.Data.DataColumn("ShiharaiTegataBankName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiharaiTegataBankName)
            ' Index 30, String.
            Me.columnShiharaiTegataShitenName = New Global.System.Data.DataColumn("ShiharaiTegataShitenName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiharaiTegataShitenName)
            ' Index 31, String.
            Me.columnKaikakekinAitesakiAddress = New Global.System.Data.DataColumn("KaikakekinAitesakiAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaikakekinAitesakiAddress)
            ' Index 32, String.
            Me.columnKaikakekinTekiyo = New Global.System.Data.DataColumn("KaikakekinTekiyo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaikakekinTekiyo)
            ' Index 33, String.
            Me.columnKariukekinAitesakiAddress = New Global.System.Data.DataColumn("KariukekinAitesakiAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariukekinAitesakiAddress)
            ' Index 34, String.
            Me.columnKariukekinKankei = New Global.System.Data.DataColumn("KariukekinKankei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariukekinKankei)
            ' Index 35, String.
            Me.columnKariirekinKankei = New Global.System.Data.DataColumn("KariirekinKankei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariirekinKankei)
            ' Index 36, String.
            Me.columnKariirekinAddress = New Global.System.Data.DataColumn("KariirekinAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariirekinAddress)
            ' Index 37, String.
            Me.columnChidaiYachinBukkenAddress = New Global.System.Data.DataColumn("ChidaiYachinBukkenAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChidaiYachinBukkenAddress)
            ' Index 38, String.
            Me.columnChidaiYachinKashinushiName = New Global.System.Data.DataColumn("ChidaiYachinKashinushiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChidaiYachinKashinushiName)
            ' Index 39, String.
            Me.columnChidaiYachinKashinushiAddress = New Global.System.Data.DataColumn("ChidaiYachinKashinushiAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChidaiYachinKashinushiAddress)
            ' Index 40, Integer.
            Me.columnChidaiYachinFromTaishoKikanY = New Global.System.Data.DataColumn("ChidaiYachinFromTaishoKikanY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChidaiYachinFromTaishoKikanY)
            ' Index 41, Integer.
            Me.columnChidaiYachinFromTaishoKikanM = New Global.System.Data.DataColumn("ChidaiYachinFromTaishoKikanM", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChidaiYachinFromTaishoKikanM)
            ' Index 42, Integer.
            Me.columnChidaiYachinToTaishoKikanY = New Global.System.Data.DataColumn("ChidaiYachinToTaishoKikanY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChidaiYachinToTaishoKikanY)
            ' Index 43, Integer.
            Me.columnChidaiYachinToTaishoKikanM = New Global.System.Data.DataColumn("ChidaiYachinToTaishoKikanM", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChidaiYachinToTaishoKikanM)
            ' Index 44, String.
            Me.columnChidaiYachinTekiyo = New Global.System.Data.DataColumn("ChidaiYachinTekiyo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChidaiYachinTekiyo)
            ' Index 45, String.
            Me.columnChidaiYachinFromTaishoKikanEra = New Global.System.Data.DataColumn("ChidaiYachinFromTaishoKikanEra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChidaiYachinFromTaishoKikanEra)
            ' Index 46, String.
            Me.columnChidaiYachinToTaishoKikanEra = New Global.System.Data.DataColumn("ChidaiYachinToTaishoKikanEra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' The last add: index 46, giving 47 columns and an ItemArray of length 47.
            MyBase.Columns.Add(Me.columnChidaiYachinToTaishoKikanEra)
            ' Set on the table too, so string comparisons stay case sensitive even when the table
            ' is used outside this data set.
            Me.CaseSensitive = true
        End Sub
        
        ''' <summary>
        ''' Returns a detached row whose values are all DBNull. Fill it, then attach it with
        ''' AddC_ZaiInyoShiwakeDataKusKakuchoRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewC_ZaiInyoShiwakeDataKusKakuchoRow() As C_ZaiInyoShiwakeDataKusKakuchoRow
            ' The cast succeeds because NewRowFromBuilder returns the typed row.
            Return CType(Me.NewRow,C_ZaiInyoShiwakeDataKusKakuchoRow)
        End Function
        
        ''' <summary>
        ''' Called by the base class whenever it needs a row object, including for NewRow and while
        ''' data loads.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' This is what makes NewRow and reading produce typed rows. The CType casts in
            ' NewC_ZaiInyoShiwakeDataKusKakuchoRow and AddC_ZaiInyoShiwakeDataKusKakuchoRow depend
            ' on it.
            Return New C_ZaiInyoShiwakeDataKusKakuchoRow(builder)
        End Function
        
        ''' <summary>
        ''' The base class uses this type when it builds arrays of rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base class which row type this table holds.
            Return GetType(C_ZaiInyoShiwakeDataKusKakuchoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call comes first, so the untyped RowChanged event fires before the typed
            ' one.
            MyBase.OnRowChanged(e)
            ' Base handling runs first, then the typed event with the row cast to the typed row.
            RaiseEvent C_ZaiInyoShiwakeDataKusKakuchoRowChanged(Me, New C_ZaiInyoShiwakeDataKusKakuchoRowChangeEvent(CType(e.Row,C_ZaiInyoShiwakeDataKusKakuchoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Base handling runs first, so untyped RowChanging handlers run before typed ones. An
            ' exception from either handler stops the change.
            MyBase.OnRowChanging(e)
            ' Raised before the change is applied, after the base handler has run, with the row
            ' cast to the typed row.
            RaiseEvent C_ZaiInyoShiwakeDataKusKakuchoRowChanging(Me, New C_ZaiInyoShiwakeDataKusKakuchoRowChangeEvent(CType(e.Row,C_ZaiInyoShiwakeDataKusKakuchoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' By the time this runs the row is deleted, so reading its current values through the
            ' typed properties throws.
            MyBase.OnRowDeleted(e)
            ' Raised after a deletion; the base handler runs first.
            RaiseEvent C_ZaiInyoShiwakeDataKusKakuchoRowDeleted(Me, New C_ZaiInyoShiwakeDataKusKakuchoRowChangeEvent(CType(e.Row,C_ZaiInyoShiwakeDataKusKakuchoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Handlers here still see the row's current values, because the deletion has not
            ' happened yet. An exception from a handler stops the deletion.
            MyBase.OnRowDeleting(e)
            ' Raised before a deletion; the base handler runs first.
            RaiseEvent C_ZaiInyoShiwakeDataKusKakuchoRowDeleting(Me, New C_ZaiInyoShiwakeDataKusKakuchoRowChangeEvent(CType(e.Row,C_ZaiInyoShiwakeDataKusKakuchoRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Detaches the row, raising RowDeleting and RowDeleted on the way. Throws
        ''' IndexOutOfRangeException when the row is not in this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveC_ZaiInyoShiwakeDataKusKakuchoRow(ByVal row As C_ZaiInyoShiwakeDataKusKakuchoRow)
            ' Rows.Remove detaches the row at once instead of marking it deleted, so no deleted
            ' row is left behind for an update to send.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Named by the XmlSchemaProvider attribute on the table class. The returned type is a
        ''' sequence of any number of XML Schema elements followed by one diffgram element, with two
        ''' fixed attributes. The data set's schema is added to xs unless the comparison finds it
        ''' already there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh data set supplies the namespace and the schema. The caller's own tables play
            ' no part.
            Dim ds As CZaiInyoShiwakeDataKusKakuchoData = New CZaiInyoShiwakeDataKusKakuchoData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard takes elements from the XML Schema namespace, which is where an
            ' inline schema's elements live.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maximum, so the first
            ' wildcard takes zero or more elements.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax: matching elements are validated when a declaration for them is available, and
            ' accepted otherwise.
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard requires exactly one element from the diffgram namespace,
            ' because MaxOccurs keeps its default of one.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 makes the diffgram element required.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            ' A fixed attribute accepts only its fixed value when it appears in an instance
            ' document.
            attribute1.Name = "namespace"
            ' Fixed attributes record this data set's namespace and the table type name in the
            ' returned type.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' A literal class name, so renaming the class leaves this string unchanged unless it
            ' is edited too.
            attribute2.FixedValue = "C_ZaiInyoShiwakeDataKusKakuchoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The same write-and-reparse as in GetTypedDataSetSchema, giving a schema whose target
            ' namespace is the fresh data set's Namespace.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Same duplicate check as in GetTypedDataSetSchema: a schema already present for this
            ' namespace is compared before this one is added.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' s1 keeps this schema, and s2 is refilled for each registered schema.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    ' Enumerates only the schemas registered under the same target namespace.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is truncated for each candidate, so bytes from a longer earlier
                        ' candidate are not compared.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Lengths are checked first: a 780-byte candidate against an 800-byte
                        ' schema skips the byte loop and moves on.
                        If (s1.Length = s2.Length) Then
                            ' Both streams are rewound because writing left them at their ends.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Compares byte by byte until s1 ends or a pair differs, leaving
                            ' s1.Position just past the last byte read.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                ' Returning here skips xs.Add; the Finally block still closes both
                                ' streams.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on the early Return, on normal loop exit and on any exception.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent from the set or no candidate matched.
            xs.Add(dsSchema)
            ' The returned type is the same in both outcomes; only xs differs.
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class C_ZaiInyoShiwakeDataKusKakuchoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning table, set once in the constructor. Each accessor takes
        ''' its ColumnName from one of this table's column properties.
        ''' </summary>
        Private tableC_ZaiInyoShiwakeDataKusKakucho As C_ZaiInyoShiwakeDataKusKakuchoDataTable
        
        ''' <summary>
        ''' Friend, so rows are made only by the table's NewRowFromBuilder, which is reached through
        ''' NewRow or while data loads.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The builder ties the new row to its table, which the cast below reads through
            ' Me.Table.
            MyBase.New(rb)
            ' The table is cast once and kept for every column lookup. The cast holds because the
            ' typed table's NewRowFromBuilder creates these rows.
            Me.tableC_ZaiInyoShiwakeDataKusKakucho = CType(Me.Table,C_ZaiInyoShiwakeDataKusKakuchoDataTable)
        End Sub
        
        ''' <summary>
        ''' Raw value at index 0. Assigning the String "12" stores 12, because the Integer column
        ''' converts convertible values, while "abc" throws ArgumentException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKensakuKamokuCode() As Object
            Get
                ' Raw access: returns and accepts Object, including DBNull, with no conversion. A
                ' value the Integer column cannot convert is rejected by the row.
                Return Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KensakuKamokuCodeColumn.ColumnName)
            End Get
            Set
                ' On an attached row this raises ColumnChanging and ColumnChanged, then
                ' RowChanging and RowChanged with the Change action.
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KensakuKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed access: the stored value passes through NullReplace.NInt. Only an
        ''' InvalidCastException is caught, and it is rethrown as StrongTypingException, whose
        ''' message names the table and column. Other exceptions pass through unchanged.
        ''' </summary>
        Public Property KensakuKamokuCode() As Integer
            Get
                ' Reading a row that has been deleted throws an exception this Catch does not
                ' handle, because it is not an InvalidCastException.
                Try 
                    ' The Object read by name, DBNull included, goes to NullReplace.NInt, and its
                    ' Integer result is returned as it is.
                    Return NullReplace.NInt(Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KensakuKamokuCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The original InvalidCastException becomes the InnerException of the new one.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoShiwakeDataKusKakucho' にある列 'KensakuKamokuCode' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                ' Stores the Integer as it is, so this setter can never write DBNull; use
                ' SetKensakuKamokuCodeNull for that.
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KensakuKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Index 1. Any convertible Object can be assigned; the String column stores it as text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKensakuTekiyo() As Object
            Get
                ' Raw access for a String column; DBNull passes through unchanged in both
                ' directions.
                Return Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KensakuTekiyoColumn.ColumnName)
            End Get
            Set
                ' Assigning the Integer 5 stores the text "5".
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KensakuTekiyoColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed access through NullReplace.NStr. Only an InvalidCastException is rewrapped as
        ''' StrongTypingException.
        ''' </summary>
        Public Property KensakuTekiyo() As String
            Get
                ' Only a cast failure inside this Try becomes StrongTypingException.
                Try 
                    ' NullReplace.NStr receives the stored Object, and its String result is
                    ' returned.
                    Return NullReplace.NStr(Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KensakuTekiyoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoShiwakeDataKusKakucho' にある列 'KensakuTekiyo' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                ' Stores the String given. On an attached row it raises the Change-action row
                ' events.
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KensakuTekiyoColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw value at index 2. The Integer column accepts a Long such as 7 but rejects
        ''' 3000000000, which lies outside Integer's range.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDenpyoNumber() As Object
            Get
                ' DBNull comes back as DBNull.Value, so callers can test it with IsDBNull.
                Return Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.DenpyoNumberColumn.ColumnName)
            End Get
            Set
                ' Assigning DBNull.Value empties the column, which the typed setter cannot do.
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.DenpyoNumberColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed access through NullReplace.NInt. The setter cannot store DBNull; use
        ''' SetDenpyoNumberNull for that.
        ''' </summary>
        Public Property DenpyoNumber() As Integer
            Get
                ' An exception other than InvalidCastException, such as a NullReferenceException
                ' from an unbound column field, is not caught here.
                Try 
                    ' The stored Object goes to NullReplace.NInt, whose Integer is returned
                    ' unchanged.
                    Return NullReplace.NInt(Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.DenpyoNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoShiwakeDataKusKakucho' にある列 'DenpyoNumber' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                ' Stores the Integer, 0 included, as a real value.
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.DenpyoNumberColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Index 3. Assigning a String that cannot be read as a date throws ArgumentException from
        ''' the column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDenpyoDate() As Object
            Get
                ' Raw access is the way to read DenpyoDate without an exception when the value may
                ' be DBNull.
                Return Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.DenpyoDateColumn.ColumnName)
            End Get
            Set
                ' Assigning DBNull.Value here affects the typed getter the same way
                ' SetDenpyoDateNull does.
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.DenpyoDateColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The only typed getter here that does not go through NullReplace.
        ''' </summary>
        Public Property DenpyoDate() As Date
            Get
                Try 
                    ' Unlike the other typed getters, this one casts directly. A DBNull date
                    ' raises InvalidCastException, which reaches the caller as
                    ' StrongTypingException, so check IsDenpyoDateNull first.
                    Return CType(Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.DenpyoDateColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    ' The column holds only Date values or DBNull, so a stored DBNull is the case
                    ' that reaches this Catch.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoShiwakeDataKusKakucho' にある列 'DenpyoDate' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                ' Stores the Date as given, time of day included.
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.DenpyoDateColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw value at index 4. Decimal 3.5 assigned here is stored as 4, because the conversion
        ''' rounds half to even.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAitesakiKamokuCode() As Object
            Get
                Return Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.AitesakiKamokuCodeColumn.ColumnName)
            End Get
            Set
                ' Writing through the raw setter raises the same row events as the typed setter.
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.AitesakiKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed access through NullReplace.NInt. The setter cannot store DBNull; use
        ''' SetAitesakiKamokuCodeNull for that.
        ''' </summary>
        Public Property AitesakiKamokuCode() As Integer
            Get
                ' Guards only the conversion. The name lookup on the next line can also fail with
                ' other exception types.
                Try 
                    ' NullReplace.NInt receives the raw Object, DBNull included.
                    Return NullReplace.NInt(Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.AitesakiKamokuCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoShiwakeDataKusKakucho' にある列 'AitesakiKamokuCode' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                ' Stores the Integer and, on an attached row, raises the Change-action typed
                ' events.
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.AitesakiKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw value at index 5, the first String column after the leading Integer and Date
        ''' columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAitesakiKamokuName() As Object
            Get
                Return Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.AitesakiKamokuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.AitesakiKamokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter passes the stored Object to NullReplace.NStr. The setter writes the String to
        ''' the column found by name.
        ''' </summary>
        Public Property AitesakiKamokuName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.AitesakiKamokuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoShiwakeDataKusKakucho' にある列 'AitesakiKamokuName' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.AitesakiKamokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw value at index 6. A number assigned here is kept as text, since the column is
        ''' String.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAitesakiHojoCode() As Object
            Get
                Return Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.AitesakiHojoCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.AitesakiHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed as String, so a code such as 0012 keeps its leading zeros.
        ''' </summary>
        Public Property AitesakiHojoCode() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.AitesakiHojoCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoShiwakeDataKusKakucho' にある列 'AitesakiHojoCode' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.AitesakiHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw value at index 7.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAitesakiHojoName() As Object
            Get
                Return Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.AitesakiHojoNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.AitesakiHojoNameColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter goes through NullReplace.NStr. The setter's String is stored with no length
        ''' limit, since the column's MaxLength keeps its default.
        ''' </summary>
        Public Property AitesakiHojoName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.AitesakiHojoNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoShiwakeDataKusKakucho' にある列 'AitesakiHojoName' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.AitesakiHojoNameColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw value at index 8.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTekiyo1() As Object
            Get
                Return Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.Tekiyo1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.Tekiyo1Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter goes through NullReplace.NStr. Only an InvalidCastException is turned into
        ''' StrongTypingException.
        ''' </summary>
        Public Property Tekiyo1() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.Tekiyo1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoShiwakeDataKusKakucho' にある列 'Tekiyo1' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.Tekiyo1Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw value at index 9, the last String column before Kingaku.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTekiyo2() As Object
            Get
                Return Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.Tekiyo2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.Tekiyo2Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter goes through NullReplace.NStr. The setter raises the Change-action row events
        ''' on an attached row.
        ''' </summary>
        Public Property Tekiyo2() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.Tekiyo2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoShiwakeDataKusKakucho' にある列 'Tekiyo2' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.Tekiyo2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingaku() As Object
            Get
                ' Raw access to the Decimal column, DBNull included.
                Return Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KingakuColumn.ColumnName)
            End Get
            Set
                ' Assigning the Double 1.5 stores the Decimal 1.5, because the Decimal column
                ' converts convertible values.
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KingakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed access through NullReplace.NDec. Only an InvalidCastException is rewrapped. The
        ''' setter always stores a Decimal, so it cannot write DBNull.
        ''' </summary>
        Public Property Kingaku() As Decimal
            Get
                ' A row that has been deleted makes the read below throw an exception that is not
                ' caught here.
                Try 
                    ' The raw Object, DBNull included, goes to NullReplace.NDec, and its Decimal
                    ' is returned.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoShiwakeDataKusKakucho' にある列 'Kingaku' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                ' Stores the Decimal with its full precision, for example 1234.50 as given.
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KingakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw value at index 11.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTekiyoHojoName() As Object
            Get
                Return Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.TekiyoHojoNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.TekiyoHojoNameColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads through NullReplace.NStr and writes the String as it is.
        ''' </summary>
        Public Property TekiyoHojoName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.TekiyoHojoNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoShiwakeDataKusKakucho' にある列 'TekiyoHojoName' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.TekiyoHojoNameColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw value at index 12. A code assigned as a number is stored as its text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojoCode() As Object
            Get
                Return Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.HojoCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.HojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed as String, so codes are compared and sorted as text.
        ''' </summary>
        Public Property HojoCode() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.HojoCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoShiwakeDataKusKakucho' にある列 'HojoCode' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.HojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw value at index 13, the first Yochokin column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYochokinKinyuKikanName() As Object
            Get
                Return Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.YochokinKinyuKikanNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.YochokinKinyuKikanNameColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads through NullReplace.NStr. On an attached row, the setter raises ColumnChanging and
        ''' ColumnChanged before the row events.
        ''' </summary>
        Public Property YochokinKinyuKikanName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.YochokinKinyuKikanNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoShiwakeDataKusKakucho' にある列 'YochokinKinyuKikanName' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.YochokinKinyuKikanNameColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw value at index 14.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYochokinShitenName() As Object
            Get
                Return Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.YochokinShitenNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.YochokinShitenNameColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads through NullReplace.NStr and writes the String by column name.
        ''' </summary>
        Public Property YochokinShitenName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.YochokinShitenNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoShiwakeDataKusKakucho' にある列 'YochokinShitenName' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.YochokinShitenNameColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw value at index 15.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYochokinKind() As Object
            Get
                Return Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.YochokinKindColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.YochokinKindColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads through NullReplace.NStr. Only an InvalidCastException is rewrapped.
        ''' </summary>
        Public Property YochokinKind() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.YochokinKindColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoShiwakeDataKusKakucho' にある列 'YochokinKind' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.YochokinKindColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw value at index 16, a code kept as text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYochokinKozaCode() As Object
            Get
                Return Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.YochokinKozaCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.YochokinKozaCodeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed as String, so leading zeros survive a round trip.
        ''' </summary>
        Public Property YochokinKozaCode() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.YochokinKozaCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoShiwakeDataKusKakucho' にある列 'YochokinKozaCode' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.YochokinKozaCodeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw value at index 17, the last Yochokin column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYochokinTekiyo() As Object
            Get
                Return Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.YochokinTekiyoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.YochokinTekiyoColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads through NullReplace.NStr and stores the given String.
        ''' </summary>
        Public Property YochokinTekiyo() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.YochokinTekiyoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoShiwakeDataKusKakucho' にある列 'YochokinTekiyo' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.YochokinTekiyoColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw value at index 18.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUketoriTegataBankName() As Object
            Get
                Return Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.UketoriTegataBankNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.UketoriTegataBankNameColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads through NullReplace.NStr. The setter raises the Change-action row events on an
        ''' attached row.
        ''' </summary>
        Public Property UketoriTegataBankName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.UketoriTegataBankNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoShiwakeDataKusKakucho' にある列 'UketoriTegataBankName' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.UketoriTegataBankNameColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw value at index 19.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUketoriTegataShitenName() As Object
            Get
                Return Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.UketoriTegataShitenNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.UketoriTegataShitenNameColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads through NullReplace.NStr and writes the String by column name.
        ''' </summary>
        Public Property UketoriTegataShitenName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.UketoriTegataShitenNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoShiwakeDataKusKakucho' にある列 'UketoriTegataShitenName' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.UketoriTegataShitenNameColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw value at index 20.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUrikakekinAitesakiAddress() As Object
            Get
                Return Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.UrikakekinAitesakiAddressColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.UrikakekinAitesakiAddressColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads through NullReplace.NStr. Other exceptions from the lookup pass through unchanged.
        ''' </summary>
        Public Property UrikakekinAitesakiAddress() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.UrikakekinAitesakiAddressColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoShiwakeDataKusKakucho' にある列 'UrikakekinAitesakiAddress' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.UrikakekinAitesakiAddressColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw value at index 21.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUrikakekinTekiyo() As Object
            Get
                Return Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.UrikakekinTekiyoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.UrikakekinTekiyoColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads through NullReplace.NStr and stores the given String.
        ''' </summary>
        Public Property UrikakekinTekiyo() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.UrikakekinTekiyoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoShiwakeDataKusKakucho' にある列 'UrikakekinTekiyo' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.UrikakekinTekiyoColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw value at index 22.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaribaraikinAitesakiAddress() As Object
            Get
                Return Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KaribaraikinAitesakiAddressColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KaribaraikinAitesakiAddressColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads through NullReplace.NStr. The setter raises the Change-action row events on an
        ''' attached row.
        ''' </summary>
        Public Property KaribaraikinAitesakiAddress() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KaribaraikinAitesakiAddressColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoShiwakeDataKusKakucho' にある列 'KaribaraikinAitesakiAddress"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KaribaraikinAitesakiAddressColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw value at index 23.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaribaraikinKankei() As Object
            Get
                Return Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KaribaraikinKankeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KaribaraikinKankeiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads through NullReplace.NStr and writes the String by column name.
        ''' </summary>
        Public Property KaribaraikinKankei() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KaribaraikinKankeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoShiwakeDataKusKakucho' にある列 'KaribaraikinKankei' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KaribaraikinKankeiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw value at index 24.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashitsukekinKankei() As Object
            Get
                Return Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KashitsukekinKankeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KashitsukekinKankeiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads through NullReplace.NStr. Only an InvalidCastException is rewrapped.
        ''' </summary>
        Public Property KashitsukekinKankei() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KashitsukekinKankeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoShiwakeDataKusKakucho' にある列 'KashitsukekinKankei' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KashitsukekinKankeiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw value at index 25.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashitsukekinAddress() As Object
            Get
                Return Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KashitsukekinAddressColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KashitsukekinAddressColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads through NullReplace.NStr and stores the given String.
        ''' </summary>
        Public Property KashitsukekinAddress() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KashitsukekinAddressColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoShiwakeDataKusKakucho' にある列 'KashitsukekinAddress' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KashitsukekinAddressColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw value at index 26.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTanaoroshiTekiyo() As Object
            Get
                Return Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.TanaoroshiTekiyoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.TanaoroshiTekiyoColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads through NullReplace.NStr. The setter raises the Change-action row events on an
        ''' attached row.
        ''' </summary>
        Public Property TanaoroshiTekiyo() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.TanaoroshiTekiyoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoShiwakeDataKusKakucho' にある列 'TanaoroshiTekiyo' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.TanaoroshiTekiyoColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw value at index 27. It is typed String, so a numeric value assigned here is stored as
        ''' text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYukashokenKbn() As Object
            Get
                Return Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.YukashokenKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.YukashokenKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads through NullReplace.NStr and writes the String by column name.
        ''' </summary>
        Public Property YukashokenKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.YukashokenKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoShiwakeDataKusKakucho' にある列 'YukashokenKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.YukashokenKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw value at index 28.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYukashokenTekiyo() As Object
            Get
                Return Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.YukashokenTekiyoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.YukashokenTekiyoColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads through NullReplace.NStr. Only an InvalidCastException is rewrapped.
        ''' </summary>
        Public Property YukashokenTekiyo() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.YukashokenTekiyoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoShiwakeDataKusKakucho' にある列 'YukashokenTekiyo' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.YukashokenTekiyoColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw value at index 29.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShiharaiTegataBankName() As Object
            Get
                Return Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ShiharaiTegataBankNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ShiharaiTegataBankNameColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads through NullReplace.NStr and stores the given String.
        ''' </summary>
        Public Property ShiharaiTegataBankName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ShiharaiTegataBankNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoShiwakeDataKusKakucho' にある列 'ShiharaiTegataBankName' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ShiharaiTegataBankNameColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw value at index 30.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShiharaiTegataShitenName() As Object
            Get
                Return Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ShiharaiTegataShitenNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ShiharaiTegataShitenNameColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads through NullReplace.NStr. The setter raises the Change-action row events on an
        ''' attached row.
        ''' </summary>
        Public Property ShiharaiTegataShitenName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ShiharaiTegataShitenNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoShiwakeDataKusKakucho' にある列 'ShiharaiTegataShitenName' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ShiharaiTegataShitenNameColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw value at index 31.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaikakekinAitesakiAddress() As Object
            Get
                Return Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KaikakekinAitesakiAddressColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KaikakekinAitesakiAddressColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads through NullReplace.NStr and writes the String by column name.
        ''' </summary>
        Public Property KaikakekinAitesakiAddress() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KaikakekinAitesakiAddressColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoShiwakeDataKusKakucho' にある列 'KaikakekinAitesakiAddress' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KaikakekinAitesakiAddressColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw value at index 32.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaikakekinTekiyo() As Object
            Get
                Return Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KaikakekinTekiyoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KaikakekinTekiyoColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads through NullReplace.NStr. Only an InvalidCastException is rewrapped.
        ''' </summary>
        Public Property KaikakekinTekiyo() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KaikakekinTekiyoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoShiwakeDataKusKakucho' にある列 'KaikakekinTekiyo' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KaikakekinTekiyoColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw value at index 33.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariukekinAitesakiAddress() As Object
            Get
                Return Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KariukekinAitesakiAddressColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KariukekinAitesakiAddressColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads through NullReplace.NStr and stores the given String.
        ''' </summary>
        Public Property KariukekinAitesakiAddress() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KariukekinAitesakiAddressColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoShiwakeDataKusKakucho' にある列 'KariukekinAitesakiAddress' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KariukekinAitesakiAddressColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw value at index 34.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariukekinKankei() As Object
            Get
                Return Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KariukekinKankeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KariukekinKankeiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads through NullReplace.NStr. The setter raises the Change-action row events on an
        ''' attached row.
        ''' </summary>
        Public Property KariukekinKankei() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KariukekinKankeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoShiwakeDataKusKakucho' にある列 'KariukekinKankei' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KariukekinKankeiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw value at index 35.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariirekinKankei() As Object
            Get
                Return Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KariirekinKankeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KariirekinKankeiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads through NullReplace.NStr and writes the String by column name.
        ''' </summary>
        Public Property KariirekinKankei() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KariirekinKankeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoShiwakeDataKusKakucho' にある列 'KariirekinKankei' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KariirekinKankeiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw value at index 36.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariirekinAddress() As Object
            Get
                Return Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KariirekinAddressColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KariirekinAddressColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads through NullReplace.NStr. Only an InvalidCastException is rewrapped.
        ''' </summary>
        Public Property KariirekinAddress() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KariirekinAddressColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoShiwakeDataKusKakucho' にある列 'KariirekinAddress' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KariirekinAddressColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw value at index 37, the first ChidaiYachin column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChidaiYachinBukkenAddress() As Object
            Get
                Return Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ChidaiYachinBukkenAddressColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ChidaiYachinBukkenAddressColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads through NullReplace.NStr and stores the given String.
        ''' </summary>
        Public Property ChidaiYachinBukkenAddress() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ChidaiYachinBukkenAddressColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoShiwakeDataKusKakucho' にある列 'ChidaiYachinBukkenAddress' "& _ 
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ChidaiYachinBukkenAddressColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw value at index 38.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChidaiYachinKashinushiName() As Object
            Get
                Return Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ChidaiYachinKashinushiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ChidaiYachinKashinushiNameColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads through NullReplace.NStr. The setter raises the Change-action row events on an
        ''' attached row.
        ''' </summary>
        Public Property ChidaiYachinKashinushiName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ChidaiYachinKashinushiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoShiwakeDataKusKakucho' にある列 'ChidaiYachinKashinushiName' "& _ 
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ChidaiYachinKashinushiNameColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw value at index 39.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChidaiYachinKashinushiAddress() As Object
            Get
                Return Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ChidaiYachinKashinushiAddressColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ChidaiYachinKashinushiAddressColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads through NullReplace.NStr and writes the String by column name.
        ''' </summary>
        Public Property ChidaiYachinKashinushiAddress() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ChidaiYachinKashinushiAddressColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoShiwakeDataKusKakucho' にある列 'ChidaiYachinKashinushiAddre"& _ 
                            "ss' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ChidaiYachinKashinushiAddressColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw value at index 40. The String "3" stores 3, while text that is not a number is
        ''' rejected by the Integer column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChidaiYachinFromTaishoKikanY() As Object
            Get
                Return Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ChidaiYachinFromTaishoKikanYColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ChidaiYachinFromTaishoKikanYColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed access through NullReplace.NInt. The setter cannot store DBNull; use
        ''' SetChidaiYachinFromTaishoKikanYNull for that.
        ''' </summary>
        Public Property ChidaiYachinFromTaishoKikanY() As Integer
            Get
                ' Reading a deleted row fails before NullReplace.NInt is reached, with an
                ' exception this Catch does not handle.
                Try 
                    ' The stored Object, DBNull included, goes to NullReplace.NInt.
                    Return NullReplace.NInt(Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ChidaiYachinFromTaishoKikanYColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoShiwakeDataKusKakucho' にある列 'ChidaiYachinFromTaishoKikan"& _ 
                            "Y' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Stores the Integer as given. No range is checked here, so 13 is stored like any
                ' other Integer.
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ChidaiYachinFromTaishoKikanYColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw value at index 41.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChidaiYachinFromTaishoKikanM() As Object
            Get
                Return Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ChidaiYachinFromTaishoKikanMColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ChidaiYachinFromTaishoKikanMColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed access through NullReplace.NInt. The setter cannot store DBNull; use
        ''' SetChidaiYachinFromTaishoKikanMNull for that.
        ''' </summary>
        Public Property ChidaiYachinFromTaishoKikanM() As Integer
            Get
                Try 
                    ' The stored Object goes to NullReplace.NInt, whose Integer is returned.
                    Return NullReplace.NInt(Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ChidaiYachinFromTaishoKikanMColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoShiwakeDataKusKakucho' にある列 'ChidaiYachinFromTaishoKikan"& _ 
                            "M' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Stores the Integer as given, with no range check in this class.
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ChidaiYachinFromTaishoKikanMColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw value at index 42.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChidaiYachinToTaishoKikanY() As Object
            Get
                Return Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ChidaiYachinToTaishoKikanYColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ChidaiYachinToTaishoKikanYColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed access through NullReplace.NInt. The setter cannot store DBNull; use
        ''' SetChidaiYachinToTaishoKikanYNull for that.
        ''' </summary>
        Public Property ChidaiYachinToTaishoKikanY() As Integer
            Get
                Try 
                    ' The stored Object goes to NullReplace.NInt, whose Integer is returned.
                    Return NullReplace.NInt(Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ChidaiYachinToTaishoKikanYColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoShiwakeDataKusKakucho' にある列 'ChidaiYachinToTaishoKikanY'"& _ 
                            " の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Stores the Integer as given, with no range check in this class.
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ChidaiYachinToTaishoKikanYColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw value at index 43, the last Integer column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChidaiYachinToTaishoKikanM() As Object
            Get
                Return Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ChidaiYachinToTaishoKikanMColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ChidaiYachinToTaishoKikanMColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed access through NullReplace.NInt. The setter cannot store DBNull; use
        ''' SetChidaiYachinToTaishoKikanMNull for that.
        ''' </summary>
        Public Property ChidaiYachinToTaishoKikanM() As Integer
            Get
                Try 
                    ' The stored Object goes to NullReplace.NInt, whose Integer is returned.
                    Return NullReplace.NInt(Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ChidaiYachinToTaishoKikanMColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoShiwakeDataKusKakucho' にある列 'ChidaiYachinToTaishoKikanM'"& _ 
                            " の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Stores the Integer as given, with no range check in this class.
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ChidaiYachinToTaishoKikanMColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw value at index 44.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChidaiYachinTekiyo() As Object
            Get
                Return Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ChidaiYachinTekiyoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ChidaiYachinTekiyoColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads through NullReplace.NStr and stores the given String.
        ''' </summary>
        Public Property ChidaiYachinTekiyo() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ChidaiYachinTekiyoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoShiwakeDataKusKakucho' にある列 'ChidaiYachinTekiyo' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ChidaiYachinTekiyoColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw value at index 45, a String column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChidaiYachinFromTaishoKikanEra() As Object
            Get
                Return Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ChidaiYachinFromTaishoKikanEraColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ChidaiYachinFromTaishoKikanEraColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads through NullReplace.NStr. The setter raises the Change-action row events on an
        ''' attached row.
        ''' </summary>
        Public Property ChidaiYachinFromTaishoKikanEra() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ChidaiYachinFromTaishoKikanEraColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoShiwakeDataKusKakucho' にある列 'ChidaiYachinFromTaishoKikanEra"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ChidaiYachinFromTaishoKikanEraColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw value at index 46, the last column in the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChidaiYachinToTaishoKikanEra() As Object
            Get
                Return Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ChidaiYachinToTaishoKikanEraColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ChidaiYachinToTaishoKikanEraColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads through NullReplace.NStr and writes the String by column name.
        ''' </summary>
        Public Property ChidaiYachinToTaishoKikanEra() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ChidaiYachinToTaishoKikanEraColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoShiwakeDataKusKakucho' にある列 'ChidaiYachinToTaishoKikanEra"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ChidaiYachinToTaishoKikanEraColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' It reads the current version, so calling it on a deleted row throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKensakuKamokuCodeNull() As Boolean
            ' True when the stored value is DBNull. The lookup is by column name, like every
            ' accessor in this class.
            Return Me.IsNull(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KensakuKamokuCodeColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Not needed to make a new row null, since NewRow already leaves the column DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKensakuKamokuCodeNull()
            ' Writes DBNull, which the column accepts because AllowDBNull keeps its default.
            Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KensakuKamokuCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Use this to tell DBNull apart, because the typed getter hands DBNull to NullReplace.NStr
        ''' instead of reporting it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKensakuTekiyoNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KensakuTekiyoColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Writes DBNull and, on an attached row, raises the Change-action row events.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKensakuTekiyoNull()
            Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KensakuTekiyoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when DenpyoNumber holds DBNull. A stored 0 returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDenpyoNumberNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiInyoShiwakeDataKusKakucho.DenpyoNumberColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to index 2 of the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDenpyoNumberNull()
            Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.DenpyoNumberColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDenpyoDateNull() As Boolean
            ' Check this before reading DenpyoDate, whose getter throws on DBNull.
            Return Me.IsNull(Me.tableC_ZaiInyoShiwakeDataKusKakucho.DenpyoDateColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDenpyoDateNull()
            ' After this, the typed DenpyoDate getter throws until a date is stored again.
            Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.DenpyoDateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' It reads the current value, so calling it on a deleted row throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAitesakiKamokuCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiInyoShiwakeDataKusKakucho.AitesakiKamokuCodeColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Clears index 4 to DBNull. The typed getter then passes DBNull to NullReplace.NInt.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAitesakiKamokuCodeNull()
            Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.AitesakiKamokuCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only when DBNull is stored at index 5.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAitesakiKamokuNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiInyoShiwakeDataKusKakucho.AitesakiKamokuNameColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to index 5.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAitesakiKamokuNameNull()
            Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.AitesakiKamokuNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only when DBNull is stored at index 6.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAitesakiHojoCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiInyoShiwakeDataKusKakucho.AitesakiHojoCodeColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to index 6.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAitesakiHojoCodeNull()
            Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.AitesakiHojoCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only when DBNull is stored at index 7.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAitesakiHojoNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiInyoShiwakeDataKusKakucho.AitesakiHojoNameColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to index 7.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAitesakiHojoNameNull()
            Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.AitesakiHojoNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only when DBNull is stored at index 8.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTekiyo1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiInyoShiwakeDataKusKakucho.Tekiyo1Column.ColumnName)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to index 8.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTekiyo1Null()
            Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.Tekiyo1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only when DBNull is stored at index 9.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTekiyo2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiInyoShiwakeDataKusKakucho.Tekiyo2Column.ColumnName)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to index 9.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTekiyo2Null()
            Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.Tekiyo2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only when DBNull is stored. A stored amount of 0 returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKingakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KingakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKingakuNull()
            ' Writes DBNull to Kingaku; only the raw NKingaku property or IsKingakuNull can tell
            ' this apart from a stored amount.
            Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only when DBNull is stored at index 11.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTekiyoHojoNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiInyoShiwakeDataKusKakucho.TekiyoHojoNameColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to index 11.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTekiyoHojoNameNull()
            Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.TekiyoHojoNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only when DBNull is stored at index 12.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHojoCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiInyoShiwakeDataKusKakucho.HojoCodeColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to index 12.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHojoCodeNull()
            Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.HojoCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only when DBNull is stored at index 13.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYochokinKinyuKikanNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiInyoShiwakeDataKusKakucho.YochokinKinyuKikanNameColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to index 13.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYochokinKinyuKikanNameNull()
            Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.YochokinKinyuKikanNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only when DBNull is stored at index 14.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYochokinShitenNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiInyoShiwakeDataKusKakucho.YochokinShitenNameColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to index 14.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYochokinShitenNameNull()
            Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.YochokinShitenNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only when DBNull is stored at index 15.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYochokinKindNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiInyoShiwakeDataKusKakucho.YochokinKindColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to index 15.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYochokinKindNull()
            Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.YochokinKindColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only when DBNull is stored at index 16.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYochokinKozaCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiInyoShiwakeDataKusKakucho.YochokinKozaCodeColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to index 16.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYochokinKozaCodeNull()
            Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.YochokinKozaCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only when DBNull is stored at index 17.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYochokinTekiyoNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiInyoShiwakeDataKusKakucho.YochokinTekiyoColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to index 17.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYochokinTekiyoNull()
            Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.YochokinTekiyoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only when DBNull is stored at index 18.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUketoriTegataBankNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiInyoShiwakeDataKusKakucho.UketoriTegataBankNameColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to index 18.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUketoriTegataBankNameNull()
            Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.UketoriTegataBankNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only when DBNull is stored at index 19.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUketoriTegataShitenNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiInyoShiwakeDataKusKakucho.UketoriTegataShitenNameColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to index 19.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUketoriTegataShitenNameNull()
            Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.UketoriTegataShitenNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only when DBNull is stored at index 20.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUrikakekinAitesakiAddressNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiInyoShiwakeDataKusKakucho.UrikakekinAitesakiAddressColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to index 20.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUrikakekinAitesakiAddressNull()
            Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.UrikakekinAitesakiAddressColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only when DBNull is stored at index 21.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUrikakekinTekiyoNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiInyoShiwakeDataKusKakucho.UrikakekinTekiyoColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to index 21.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUrikakekinTekiyoNull()
            Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.UrikakekinTekiyoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only when DBNull is stored at index 22.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKaribaraikinAitesakiAddressNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KaribaraikinAitesakiAddressColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to index 22.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKaribaraikinAitesakiAddressNull()
            Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KaribaraikinAitesakiAddressColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only when DBNull is stored at index 23.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKaribaraikinKankeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KaribaraikinKankeiColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to index 23.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKaribaraikinKankeiNull()
            Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KaribaraikinKankeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only when DBNull is stored at index 24.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashitsukekinKankeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KashitsukekinKankeiColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to index 24.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashitsukekinKankeiNull()
            Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KashitsukekinKankeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only when DBNull is stored at index 25.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashitsukekinAddressNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KashitsukekinAddressColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to index 25.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashitsukekinAddressNull()
            Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KashitsukekinAddressColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only when DBNull is stored at index 26.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTanaoroshiTekiyoNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiInyoShiwakeDataKusKakucho.TanaoroshiTekiyoColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to index 26.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTanaoroshiTekiyoNull()
            Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.TanaoroshiTekiyoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only when DBNull is stored at index 27.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYukashokenKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiInyoShiwakeDataKusKakucho.YukashokenKbnColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to index 27.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYukashokenKbnNull()
            Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.YukashokenKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only when DBNull is stored at index 28.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYukashokenTekiyoNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiInyoShiwakeDataKusKakucho.YukashokenTekiyoColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to index 28.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYukashokenTekiyoNull()
            Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.YukashokenTekiyoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only when DBNull is stored at index 29.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShiharaiTegataBankNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ShiharaiTegataBankNameColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to index 29.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShiharaiTegataBankNameNull()
            Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ShiharaiTegataBankNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only when DBNull is stored at index 30.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShiharaiTegataShitenNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ShiharaiTegataShitenNameColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to index 30.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShiharaiTegataShitenNameNull()
            Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ShiharaiTegataShitenNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only when DBNull is stored at index 31.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKaikakekinAitesakiAddressNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KaikakekinAitesakiAddressColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to index 31.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKaikakekinAitesakiAddressNull()
            Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KaikakekinAitesakiAddressColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only when DBNull is stored at index 32.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKaikakekinTekiyoNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KaikakekinTekiyoColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to index 32.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKaikakekinTekiyoNull()
            Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KaikakekinTekiyoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only when DBNull is stored at index 33.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariukekinAitesakiAddressNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KariukekinAitesakiAddressColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to index 33.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariukekinAitesakiAddressNull()
            Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KariukekinAitesakiAddressColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only when DBNull is stored at index 34.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariukekinKankeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KariukekinKankeiColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to index 34.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariukekinKankeiNull()
            Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KariukekinKankeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only when DBNull is stored at index 35.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariirekinKankeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KariirekinKankeiColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to index 35.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariirekinKankeiNull()
            Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KariirekinKankeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only when DBNull is stored at index 36.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariirekinAddressNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KariirekinAddressColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to index 36.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariirekinAddressNull()
            Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.KariirekinAddressColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only when DBNull is stored at index 37.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChidaiYachinBukkenAddressNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ChidaiYachinBukkenAddressColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to index 37.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChidaiYachinBukkenAddressNull()
            Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ChidaiYachinBukkenAddressColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only when DBNull is stored at index 38.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChidaiYachinKashinushiNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ChidaiYachinKashinushiNameColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to index 38.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChidaiYachinKashinushiNameNull()
            Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ChidaiYachinKashinushiNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only when DBNull is stored at index 39.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChidaiYachinKashinushiAddressNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ChidaiYachinKashinushiAddressColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to index 39.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChidaiYachinKashinushiAddressNull()
            Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ChidaiYachinKashinushiAddressColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when index 40 holds DBNull. A stored 0 returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChidaiYachinFromTaishoKikanYNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ChidaiYachinFromTaishoKikanYColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to index 40, which the typed setter cannot do.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChidaiYachinFromTaishoKikanYNull()
            Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ChidaiYachinFromTaishoKikanYColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when index 41 holds DBNull. A stored 0 returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChidaiYachinFromTaishoKikanMNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ChidaiYachinFromTaishoKikanMColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to index 41.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChidaiYachinFromTaishoKikanMNull()
            Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ChidaiYachinFromTaishoKikanMColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when index 42 holds DBNull. A stored 0 returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChidaiYachinToTaishoKikanYNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ChidaiYachinToTaishoKikanYColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to index 42.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChidaiYachinToTaishoKikanYNull()
            Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ChidaiYachinToTaishoKikanYColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when index 43 holds DBNull. A stored 0 returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChidaiYachinToTaishoKikanMNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ChidaiYachinToTaishoKikanMColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to index 43.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChidaiYachinToTaishoKikanMNull()
            Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ChidaiYachinToTaishoKikanMColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only when DBNull is stored at index 44.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChidaiYachinTekiyoNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ChidaiYachinTekiyoColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to index 44.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChidaiYachinTekiyoNull()
            Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ChidaiYachinTekiyoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only when DBNull is stored at index 45.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChidaiYachinFromTaishoKikanEraNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ChidaiYachinFromTaishoKikanEraColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to index 45.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChidaiYachinFromTaishoKikanEraNull()
            Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ChidaiYachinFromTaishoKikanEraColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only when DBNull is stored at index 46, the last column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChidaiYachinToTaishoKikanEraNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ChidaiYachinToTaishoKikanEraColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to index 46.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChidaiYachinToTaishoKikanEraNull()
            Me(Me.tableC_ZaiInyoShiwakeDataKusKakucho.ChidaiYachinToTaishoKikanEraColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class C_ZaiInyoShiwakeDataKusKakuchoRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Set once by the constructor; the event carries the typed row and the action taken on it.
        ''' </summary>
        Private eventRow As C_ZaiInyoShiwakeDataKusKakuchoRow
        
        ''' <summary>
        ''' The kind of change, as DataRowAction reports it: Add, Change, Delete, Commit, Rollback
        ''' and so on.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As C_ZaiInyoShiwakeDataKusKakuchoRow, ByVal action As Global.System.Data.DataRowAction)
            ' Built by the table's OnRowChanged, OnRowChanging, OnRowDeleted and OnRowDeleting
            ' overrides.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' The typed row the event concerns. For the deletion events, its current values may no
        ''' longer be readable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As C_ZaiInyoShiwakeDataKusKakuchoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The action passed on from the base event. The deletion events carry Delete.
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
