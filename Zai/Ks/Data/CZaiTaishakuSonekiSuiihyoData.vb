' Holds one in-memory table of rows and gives typed access to it; each row has four Integer
' columns, one String column and twelve Decimal columns. The outer DataSet class creates that
' table and caches a typed reference to it. It re-reads that reference after cloning, after
' restoring from binary or XML serialization, and whenever a table or relation is removed. The
' nested table class builds or re-binds its seventeen column references, makes every row typed
' through NewRowFromBuilder, and re-raises each row change or delete as a typed event carrying the
' row and the action. The row class reads and writes each column by name, offering raw Object
' accessors and typed ones that pass values through NullReplace. Both the DataSet and the table
' class hand XML serializers a schema type, adding the set's schema to the caller's schema set
' unless a byte-identical copy is already present.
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
 Global.System.Xml.Serialization.XmlRootAttribute("CZaiTaishakuSonekiSuiihyoData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class CZaiTaishakuSonekiSuiihyoData
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Holds the same text that InitClass assigns to DataSetName and that the XmlRoot attribute on
    ''' this class uses as the root element name, so keep the three in step if the set is ever
    ''' renamed.
    ''' </summary>
    Public Const TypeDataSetId As String = "CZaiTaishakuSonekiSuiihyoData"
    
    ''' <summary>
    ''' Typed handle on the single table in Tables, returned by the C_ZaiTaishakuSonekiSuiihyo
    ''' property. InitClass fills it for a new set. InitVars re-reads it by table name after
    ''' deserialization, cloning, XML reading and any table or relation removal, and leaves it
    ''' Nothing when no table of that name exists.
    ''' </summary>
    Private tableC_ZaiTaishakuSonekiSuiihyo As C_ZaiTaishakuSonekiSuiihyoDataTable
    
    ''' <summary>
    ''' Backing value for SchemaSerializationMode. It starts as IncludeSchema, InitClass sets the
    ''' same value again, and Clone copies it to the copy. With IncludeSchema the serialized form
    ''' carries the XML schema, and both the deserialization constructor and ReadXmlSerializable
    ''' then take the branch that rebuilds the typed table from that schema.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        ' InitClass runs inside a BeginInit/EndInit pair, so the table and its seventeen columns
        ' are set up as one initialization batch that EndInit then completes.
        Me.BeginInit
        Me.InitClass
        ' One handler serves both collections. SchemaChanged acts only on removals, so dropping
        ' the table or a relation re-runs InitVars, which sets the cached table field to Nothing
        ' once the table is gone instead of leaving it pointing at a detached table. It is wired
        ' after InitClass, so the table added there does not pass through it.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' False tells the base serialization constructor not to build the schema itself; the rest
        ' of this constructor restores the schema in one of two ways, depending on how the data
        ' was written.
        MyBase.New(info, context, false)
        ' For binary serialization the base has already restored tables and rows, and the typed
        ' table's own serialization constructor has re-bound its columns. InitVars(False)
        ' therefore only needs to fetch the table reference. The early Return skips the schema
        ' handling below, so the handlers are attached here as well.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The schema travels as a string under the "XmlSchema" key. A missing key makes GetValue
        ' throw a SerializationException, so data written without that entry cannot be restored
        ' through this path.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' IncludeSchema means the string describes the whole typed set and the typed table must be
        ' rebuilt from it; otherwise the Else branch reads the schema straight into this instance.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' A temporary DataSet parses the schema, so the typed table can be created first and
            ' the rest merged into it. If the schema holds no table of that name, no typed table
            ' is added, and InitVars later leaves the cached field Nothing.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("C_ZaiTaishakuSonekiSuiihyo")) Is Nothing) Then
                ' The wrapping constructor copies only the table name and a few settings, not
                ' columns. The columns arrive through the Merge below, which finds this table by
                ' name and adds whatever it lacks.
                MyBase.Tables.Add(New C_ZaiTaishakuSonekiSuiihyoDataTable(ds.Tables("C_ZaiTaishakuSonekiSuiihyo")))
            End If
            ' Copying the DataSet-level settings first makes this set's name, prefix, namespace,
            ' locale, case rule and constraint flag match the parsed schema before any columns are
            ' merged in.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with preserveChanges False and MissingSchemaAction.Add copies every column of
            ' the parsed table into the typed table and adds any further tables as plain DataTable
            ' objects. For example, a schema holding the typed table plus an extra table named X
            ' ends with two entries in Tables, and only the first of them is typed.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Runs after the Merge so the cached table and column fields point at the merged
            ' columns; run before it, the column lookups would find nothing and every column field
            ' would be Nothing.
            Me.InitVars
        Else
            ' Without an included schema, the schema string is read directly into this instance's
            ' own tables.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Rows are loaded only now, once one of the two branches has put the schema in place;
        ' loading them earlier would leave no columns to fill.
        Me.GetSerializationData(info, context)
        ' Attached last, so the table added during restoration does not pass through
        ' SchemaChanged. From here on, removals re-run InitVars just as after the public
        ' constructor.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property C_ZaiTaishakuSonekiSuiihyo() As C_ZaiTaishakuSonekiSuiihyoDataTable
        Get
            ' Returns the cached field instead of looking the table up. It can therefore be
            ' Nothing after the table was removed or when restoration found no table of this name,
            ' and callers that can meet those cases must check.
            Return Me.tableC_ZaiTaishakuSonekiSuiihyo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            ' A plain backing field lets the mode be set freely and carried across Clone. The base
            ' DataSet reads this overridden property when it serializes the set.
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            ' Shadows the base collection only to hide it from designer serialization. It returns
            ' the same collection, so adding or removing tables through it still fires
            ' CollectionChanged and thus SchemaChanged.
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            ' Like Tables, this is the base relation collection, hidden from the designer and
            ' still watched by SchemaChanged through CollectionChanged.
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        ' Hook the base DataSet calls when it needs a freshly initialized derived set. It repeats
        ' the constructor's InitClass inside BeginInit/EndInit, rebuilding the table and its
        ' columns from scratch.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' Base Clone copies the schema but no rows. The cast holds because the base creates the
        ' copy as an instance of this same class.
        Dim cln As CZaiTaishakuSonekiSuiihyoData = CType(MyBase.Clone,CZaiTaishakuSonekiSuiihyoData)
        ' The copy's cached table and column fields are re-read from its own Tables collection, so
        ' its typed accessors refer to the copy's columns and not to this instance's.
        cln.InitVars
        ' The mode lives in this class's private field rather than in base state, so it has to be
        ' copied by hand or the copy would fall back to the field's starting value.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' False keeps the designer from writing out the Tables collection; the typed table is
        ' recreated by InitClass instead.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' False for Relations as well; InitClass creates no relations, so there is nothing for the
        ' designer to persist.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' Chooses the path from the incoming XML itself. If the XML carries a schema for the whole
        ' typed set, the set is rebuilt from it; otherwise the data is read into the existing
        ' table.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset removes the table the constructor created. Without it, adding the new typed
            ' table of the same name below would throw a DuplicateNameException.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' The temporary set takes in both the inline schema and the rows, which the Merge then
            ' copies into the typed table.
            ds.ReadXml(reader)
            If (Not (ds.Tables("C_ZaiTaishakuSonekiSuiihyo")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiTaishakuSonekiSuiihyoDataTable(ds.Tables("C_ZaiTaishakuSonekiSuiihyo")))
            End If
            ' DataSet-level settings are taken from the read XML before merging, just as in the
            ' deserialization constructor.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Columns missing from the typed table are added, and the rows that ReadXml loaded
            ' into the temporary set are copied in with them.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Without a schema, the XML is read into the current tables and columns, matched by
            ' element name.
            Me.ReadXml(reader)
            ' ReadXml can add tables or columns, so the cached fields are refreshed afterwards.
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' The set's schema is written to memory and parsed back, turning the DataSet's own schema
        ' into an XmlSchema object for the serializer.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinding is required; left at the end of the written bytes, the reader would find no
        ' content to parse.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        ' This parameterless form also re-binds the typed table's column fields. InitVars(False)
        ' is used only on the binary path, where the table has already restored its own columns.
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' Looks the table up by name, and a missing table gives Nothing. A table of that name that
        ' is a plain DataTable rather than the typed class makes this CType throw
        ' InvalidCastException.
        Me.tableC_ZaiTaishakuSonekiSuiihyo = CType(MyBase.Tables("C_ZaiTaishakuSonekiSuiihyo"),C_ZaiTaishakuSonekiSuiihyoDataTable)
        If (initTable = true) Then
            ' Skipped when the table is absent, so InitVars does not fail after the table has been
            ' removed.
            If (Not (Me.tableC_ZaiTaishakuSonekiSuiihyo) Is Nothing) Then
                Me.tableC_ZaiTaishakuSonekiSuiihyo.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        ' Sets up a new set. It runs from the public constructor and from
        ' InitializeDerivedDataSet, not from the deserialization constructor, which builds the
        ' schema from the serialized data instead.
        Me.DataSetName = "CZaiTaishakuSonekiSuiihyoData"
        Me.Prefix = ""
        ' Constraint checking is switched on, though InitClass itself adds no keys, unique
        ' constraints or relations.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The field is assigned before the table joins the collection, so it is already set when
        ' CollectionChanged fires for the add.
        Me.tableC_ZaiTaishakuSonekiSuiihyo = New C_ZaiTaishakuSonekiSuiihyoDataTable()
        MyBase.Tables.Add(Me.tableC_ZaiTaishakuSonekiSuiihyo)
        ' Makes table-name lookups and string comparisons in this set case sensitive; the table's
        ' own InitClass sets the same flag on the table.
        Me.CaseSensitive = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeC_ZaiTaishakuSonekiSuiihyo() As Boolean
        ' Always False, so the designer does not write out the table property either.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals matter here. Adds and refreshes are ignored, because the shown paths that
        ' add the table set the cached field themselves or call InitVars.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' Called by the XML serializer through the XmlSchemaProvider attribute on this class. A
        ' temporary instance supplies the namespace and the full schema, so the method needs no
        ' existing data.
        Dim ds As CZaiTaishakuSonekiSuiihyoData = New CZaiTaishakuSonekiSuiihyoData()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        ' The returned type is a sequence holding one wildcard element in the set's namespace. The
        ' real element declarations live in the full schema, which is added to xs.
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        ' The full schema comes from GetSchemaSerializable, the same write-then-parse round trip
        ' used for XML serialization.
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' When xs already holds schemas for this target namespace, each of them is compared with
        ' this set's schema before deciding whether to add it.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' s1 holds this set's schema, written once. s2 is cleared and refilled for each
                ' candidate in the loop below.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' SetLength(0) empties s2 and moves its position to 0, so each candidate is
                    ' written from the start without leftovers from the previous one.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Only schemas of equal byte length are compared in detail; a length mismatch
                    ' moves straight on to the next candidate.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Reads both streams byte by byte until s1 is exhausted or a pair of bytes
                        ' differs. For two identical three-byte schemas, the loop reads three
                        ' equal pairs and stops with s1 at position 3, its length.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' s1 read to its end means the schemas are taken as the same, so the
                        ' existing schema is kept and the type is returned without adding a
                        ' duplicate.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' Both streams are closed however the loop ends, including the early Return inside
                ' it.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when no schema for the namespace existed or none passed the comparison, so this
        ' set's schema is added to xs.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Delegate shared by the four typed row events of the table class; its argument carries the
    ''' typed row and the DataRowAction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub C_ZaiTaishakuSonekiSuiihyoRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiTaishakuSonekiSuiihyoRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class C_ZaiTaishakuSonekiSuiihyoDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiTaishakuSonekiSuiihyoRow)
        
        ''' <summary>
        ''' Cached column references, one per column, all filled by InitClass for a new table and
        ''' re-read by name in InitVars. Every typed row accessor reaches its column through these
        ''' fields.
        ''' </summary>
        Private columnNo As Global.System.Data.DataColumn
        
        Private columnKamokuKbn As Global.System.Data.DataColumn
        
        Private columnRowType As Global.System.Data.DataColumn
        
        Private columnKamokuCode As Global.System.Data.DataColumn
        
        Private columnHyojiName As Global.System.Data.DataColumn
        
        Private columnKingaku1 As Global.System.Data.DataColumn
        
        Private columnKingaku2 As Global.System.Data.DataColumn
        
        Private columnKingaku3 As Global.System.Data.DataColumn
        
        Private columnKingaku4 As Global.System.Data.DataColumn
        
        Private columnKingaku5 As Global.System.Data.DataColumn
        
        Private columnKingaku6 As Global.System.Data.DataColumn
        
        Private columnKingaku7 As Global.System.Data.DataColumn
        
        Private columnKingaku8 As Global.System.Data.DataColumn
        
        Private columnKingaku9 As Global.System.Data.DataColumn
        
        Private columnKingaku10 As Global.System.Data.DataColumn
        
        Private columnKingaku11 As Global.System.Data.DataColumn
        
        Private columnKingaku12 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The table name is set before InitClass, and the DataSet's InitVars finds the table
            ' by this exact name, so renaming one without the other breaks that lookup.
            Me.TableName = "C_ZaiTaishakuSonekiSuiihyo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' Takes the settings of a table from another DataSet, such as the temporary one used
            ' during deserialization. Only the name, case rule, locale, namespace, prefix and
            ' minimum capacity are taken, not columns. table must belong to a DataSet, since that
            ' DataSet's values are read.
            MyBase.New
            Me.TableName = table.TableName
            ' Case rule, locale and namespace are copied only where the source table differs from
            ' its own DataSet. Otherwise this table keeps following the DataSet it joins. Locales
            ' are compared by their string names, so two cultures with different names count as
            ' different.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are always copied, whether or not they differ from the
            ' DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base restores the columns and rows; InitVars then re-binds the column fields by
            ' name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NoColumn() As Global.System.Data.DataColumn
            Get
                ' Each column property returns the cached reference, which is Nothing when
                ' InitVars found no column of that name.
                Return Me.columnNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KamokuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamokuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RowTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowType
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
        Public ReadOnly Property HyojiNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHyojiName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kingaku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKingaku1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kingaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKingaku2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kingaku3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKingaku3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kingaku4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKingaku4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kingaku5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKingaku5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kingaku6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKingaku6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kingaku7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKingaku7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kingaku8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKingaku8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kingaku9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKingaku9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kingaku10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKingaku10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kingaku11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKingaku11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kingaku12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKingaku12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every entry in Rows, including rows marked Deleted whose deletion has not
                ' yet been accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiTaishakuSonekiSuiihyoRow
            Get
                ' Indexes Rows directly, so an index outside 0 to Count-1 throws, and deleted rows
                ' still occupy their positions.
                Return CType(Me.Rows(index),C_ZaiTaishakuSonekiSuiihyoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the base RowChanging, RowChanged, RowDeleting and RowDeleted
        ''' events, raised from the overrides below after the base events.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiTaishakuSonekiSuiihyoRowChanging As C_ZaiTaishakuSonekiSuiihyoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiTaishakuSonekiSuiihyoRowChanged As C_ZaiTaishakuSonekiSuiihyoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiTaishakuSonekiSuiihyoRowDeleting As C_ZaiTaishakuSonekiSuiihyoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiTaishakuSonekiSuiihyoRowDeleted As C_ZaiTaishakuSonekiSuiihyoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddC_ZaiTaishakuSonekiSuiihyoRow(ByVal row As C_ZaiTaishakuSonekiSuiihyoRow)
            ' The row must come from this table's NewRow; passing a row of another table, or one
            ' already in this table, throws.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddC_ZaiTaishakuSonekiSuiihyoRow( _
                    ByVal No As Integer,  _
                    ByVal KamokuKbn As Integer,  _
                    ByVal RowType As Integer,  _
                    ByVal KamokuCode As Integer,  _
                    ByVal HyojiName As String,  _
                    ByVal Kingaku1 As Decimal,  _
                    ByVal Kingaku2 As Decimal,  _
                    ByVal Kingaku3 As Decimal,  _
                    ByVal Kingaku4 As Decimal,  _
                    ByVal Kingaku5 As Decimal,  _
                    ByVal Kingaku6 As Decimal,  _
                    ByVal Kingaku7 As Decimal,  _
                    ByVal Kingaku8 As Decimal,  _
                    ByVal Kingaku9 As Decimal,  _
                    ByVal Kingaku10 As Decimal,  _
                    ByVal Kingaku11 As Decimal,  _
                    ByVal Kingaku12 As Decimal) As C_ZaiTaishakuSonekiSuiihyoRow
            ' Creates a detached typed row through NewRowFromBuilder, fills it in one step, and
            ' only then adds it.
            Dim rowC_ZaiTaishakuSonekiSuiihyoRow As C_ZaiTaishakuSonekiSuiihyoRow = CType(Me.NewRow,C_ZaiTaishakuSonekiSuiihyoRow)
            ' The values must follow the column order of InitClass: No, KamokuKbn, RowType,
            ' KamokuCode, HyojiName, then Kingaku1 to Kingaku12, seventeen in all. For example,
            ' index 4 is HyojiName and index 16 is Kingaku12. A Nothing HyojiName sets that column
            ' to its default, which is DBNull.
            Dim columnValuesArray() As Object = New Object() {No, KamokuKbn, RowType, KamokuCode, HyojiName, Kingaku1, Kingaku2, Kingaku3, Kingaku4, Kingaku5, Kingaku6, Kingaku7, Kingaku8, Kingaku9, Kingaku10, Kingaku11, Kingaku12}
            ' ItemArray sets all columns at once. A value that does not convert to its column type
            ' throws ArgumentException, and the row is then never added.
            rowC_ZaiTaishakuSonekiSuiihyoRow.ItemArray = columnValuesArray
            ' Adding the row raises the change events, including the typed
            ' C_ZaiTaishakuSonekiSuiihyoRowChanged event.
            Me.Rows.Add(rowC_ZaiTaishakuSonekiSuiihyoRow)
            Return rowC_ZaiTaishakuSonekiSuiihyoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' Base Clone copies the schema without rows. InitVars then points the copy's column
            ' fields at the copy's own columns rather than this table's.
            Dim cln As C_ZaiTaishakuSonekiSuiihyoDataTable = CType(MyBase.Clone,C_ZaiTaishakuSonekiSuiihyoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Makes base operations that create a new table, such as Clone and Copy, produce this
            ' typed class.
            Return New C_ZaiTaishakuSonekiSuiihyoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Each field is looked up by column name. A missing column leaves its field Nothing,
            ' and the matching typed row property then fails with a NullReferenceException when it
            ' reads ColumnName.
            Me.columnNo = MyBase.Columns("No")
            Me.columnKamokuKbn = MyBase.Columns("KamokuKbn")
            Me.columnRowType = MyBase.Columns("RowType")
            Me.columnKamokuCode = MyBase.Columns("KamokuCode")
            Me.columnHyojiName = MyBase.Columns("HyojiName")
            Me.columnKingaku1 = MyBase.Columns("Kingaku1")
            Me.columnKingaku2 = MyBase.Columns("Kingaku2")
            Me.columnKingaku3 = MyBase.Columns("Kingaku3")
            Me.columnKingaku4 = MyBase.Columns("Kingaku4")
            Me.columnKingaku5 = MyBase.Columns("Kingaku5")
            Me.columnKingaku6 = MyBase.Columns("Kingaku6")
            Me.columnKingaku7 = MyBase.Columns("Kingaku7")
            Me.columnKingaku8 = MyBase.Columns("Kingaku8")
            Me.columnKingaku9 = MyBase.Columns("Kingaku9")
            Me.columnKingaku10 = MyBase.Columns("Kingaku10")
            Me.columnKingaku11 = MyBase.Columns("Kingaku11")
            Me.columnKingaku12 = MyBase.Columns("Kingaku12")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Every column is created with no expression and maps to an XML child element.
            ' AllowDBNull keeps its default, so each column accepts DBNull.
            Me.columnNo = New Global.System.Data.DataColumn("No", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo)
            Me.columnKamokuKbn = New Global.System.Data.DataColumn("KamokuKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuKbn)
            Me.columnRowType = New Global.System.Data.DataColumn("RowType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowType)
            Me.columnKamokuCode = New Global.System.Data.DataColumn("KamokuCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuCode)
            ' HyojiName is the only String column; it sits between the four Integer columns above
            ' and the Decimal columns below.
            Me.columnHyojiName = New Global.System.Data.DataColumn("HyojiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHyojiName)
            ' Kingaku1 to Kingaku12 are all Decimal and are added in numeric order, which fixes
            ' their positions 5 to 16 in ItemArray.
            Me.columnKingaku1 = New Global.System.Data.DataColumn("Kingaku1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku1)
            Me.columnKingaku2 = New Global.System.Data.DataColumn("Kingaku2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku2)
            Me.columnKingaku3 = New Global.System.Data.DataColumn("Kingaku3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku3)
            Me.columnKingaku4 = New Global.System.Data.DataColumn("Kingaku4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku4)
            Me.columnKingaku5 = New Global.System.Data.DataColumn("Kingaku5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku5)
            Me.columnKingaku6 = New Global.System.Data.DataColumn("Kingaku6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku6)
            Me.columnKingaku7 = New Global.System.Data.DataColumn("Kingaku7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku7)
            Me.columnKingaku8 = New Global.System.Data.DataColumn("Kingaku8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku8)
            Me.columnKingaku9 = New Global.System.Data.DataColumn("Kingaku9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku9)
            Me.columnKingaku10 = New Global.System.Data.DataColumn("Kingaku10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku10)
            Me.columnKingaku11 = New Global.System.Data.DataColumn("Kingaku11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku11)
            Me.columnKingaku12 = New Global.System.Data.DataColumn("Kingaku12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku12)
            ' Uses the same case flag as the DataSet, so string comparisons in this table are case
            ' sensitive even when it is used alone.
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewC_ZaiTaishakuSonekiSuiihyoRow() As C_ZaiTaishakuSonekiSuiihyoRow
            ' Returns a detached row, which joins the table only through
            ' AddC_ZaiTaishakuSonekiSuiihyoRow or Rows.Add.
            Return CType(Me.NewRow,C_ZaiTaishakuSonekiSuiihyoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base NewRow calls this, so every row is typed, including rows created during
            ' Merge or ReadXml.
            Return New C_ZaiTaishakuSonekiSuiihyoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base which row class this table produces.
            Return GetType(C_ZaiTaishakuSonekiSuiihyoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base runs first and raises the plain RowChanged event. The typed event is raised
            ' only when it has handlers, with the row cast to the typed class and e.Action saying
            ' whether it was added, changed, committed and so on.
            MyBase.OnRowChanged(e)
            If (Not (Me.C_ZaiTaishakuSonekiSuiihyoRowChangedEvent) Is Nothing) Then
                RaiseEvent C_ZaiTaishakuSonekiSuiihyoRowChanged(Me, New C_ZaiTaishakuSonekiSuiihyoRowChangeEvent(CType(e.Row,C_ZaiTaishakuSonekiSuiihyoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same order for RowChanging, which fires before the change is applied; an exception
            ' thrown by a handler stops the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.C_ZaiTaishakuSonekiSuiihyoRowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiTaishakuSonekiSuiihyoRowChanging(Me, New C_ZaiTaishakuSonekiSuiihyoRowChangeEvent(CType(e.Row,C_ZaiTaishakuSonekiSuiihyoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' RowDeleted fires after the row is marked Deleted. Reading its typed properties then
            ' throws DeletedRowInaccessibleException, because they read the current version.
            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ZaiTaishakuSonekiSuiihyoRowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiTaishakuSonekiSuiihyoRowDeleted(Me, New C_ZaiTaishakuSonekiSuiihyoRowChangeEvent(CType(e.Row,C_ZaiTaishakuSonekiSuiihyoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' RowDeleting fires before the delete, while the row's values can still be read
            ' through its typed properties.
            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ZaiTaishakuSonekiSuiihyoRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiTaishakuSonekiSuiihyoRowDeleting(Me, New C_ZaiTaishakuSonekiSuiihyoRowChangeEvent(CType(e.Row,C_ZaiTaishakuSonekiSuiihyoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveC_ZaiTaishakuSonekiSuiihyoRow(ByVal row As C_ZaiTaishakuSonekiSuiihyoRow)
            ' Rows.Remove takes the row out of the table at once rather than marking it Deleted,
            ' so GetChanges and AcceptChanges will not see it afterwards.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Works like GetTypedDataSetSchema, but the type describes a serialized table: an
            ' optional, repeatable wildcard for the inline schema, followed by a required wildcard
            ' for the data.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CZaiTaishakuSonekiSuiihyoData = New CZaiTaishakuSonekiSuiihyoData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard admits elements from the XML Schema namespace and is validated
            ' laxly, so a schema element is accepted whether or not a declaration is known.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 and MaxOccurs Decimal.MaxValue allow any number of schema elements,
            ' including none.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard admits the DiffGram element that holds the row data.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 makes the data element required, unlike the schema element before it.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed attributes state the DataSet namespace and the typed table class name, which
            ' tell a reader which table type the XML describes.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "C_ZaiTaishakuSonekiSuiihyoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The schema added to xs is that of the whole DataSet, obtained from a temporary
            ' instance, not of the table alone.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Repeats the byte comparison used for the DataSet schema: an identical schema already
            ' in xs is reused, otherwise the DataSet schema is added.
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
    Public Class C_ZaiTaishakuSonekiSuiihyoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning typed table, cached at construction; every accessor takes its column name
        ''' through this reference.
        ''' </summary>
        Private tableC_ZaiTaishakuSonekiSuiihyo As C_ZaiTaishakuSonekiSuiihyoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The base constructor sets Me.Table from the builder, so the cast succeeds for rows
            ' made by this table's NewRowFromBuilder.
            Me.tableC_ZaiTaishakuSonekiSuiihyo = CType(Me.Table,C_ZaiTaishakuSonekiSuiihyoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo() As Object
            Get
                ' The N-prefixed properties give raw Object access. They return DBNull for an
                ' empty column and accept DBNull, or any value convertible to the column type, on
                ' set.
                Return Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.NoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.NoColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The typed Integer view of No. Unlike NNo, its getter converts the stored value through
        ''' NullReplace before returning it.
        ''' </summary>
        Public Property No() As Integer
            Get
                Try 
                    ' The raw value, which may be DBNull, goes through NullReplace.NInt. Only an
                    ' InvalidCastException is turned into a StrongTypingException; any other
                    ' exception passes through unchanged.
                    Return NullReplace.NInt(Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.NoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message names the table and column and says the value is DBNull; the
                    ' original exception is kept as the inner exception.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTaishakuSonekiSuiihyo' にある列 'No' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' The Integer is stored through the column indexer, which raises the row change
                ' events; assigning a value inside an edit defers those until EndEdit.
                Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.NoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.KamokuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.KamokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuKbn() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.KamokuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTaishakuSonekiSuiihyo' にある列 'KamokuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.KamokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowType() As Object
            Get
                Return Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.RowTypeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.RowTypeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowType() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.RowTypeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTaishakuSonekiSuiihyo' にある列 'RowType' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.RowTypeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuCode() As Object
            Get
                Return Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.KamokuCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.KamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuCode() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.KamokuCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTaishakuSonekiSuiihyo' にある列 'KamokuCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.KamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHyojiName() As Object
            Get
                Return Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.HyojiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.HyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HyojiName() As String
            Get
                Try 
                    ' HyojiName uses NullReplace.NStr instead of NInt, with the same
                    ' InvalidCastException wrapping.
                    Return NullReplace.NStr(Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.HyojiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTaishakuSonekiSuiihyo' にある列 'HyojiName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.HyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingaku1() As Object
            Get
                Return Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kingaku1() As Decimal
            Get
                Try 
                    ' Every Kingaku getter uses NullReplace.NDec, with the same wrapping as the
                    ' Integer and String properties.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTaishakuSonekiSuiihyo' にある列 'Kingaku1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingaku2() As Object
            Get
                Return Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kingaku2() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTaishakuSonekiSuiihyo' にある列 'Kingaku2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingaku3() As Object
            Get
                Return Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kingaku3() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTaishakuSonekiSuiihyo' にある列 'Kingaku3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingaku4() As Object
            Get
                Return Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kingaku4() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTaishakuSonekiSuiihyo' にある列 'Kingaku4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingaku5() As Object
            Get
                Return Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kingaku5() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTaishakuSonekiSuiihyo' にある列 'Kingaku5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingaku6() As Object
            Get
                Return Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kingaku6() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTaishakuSonekiSuiihyo' にある列 'Kingaku6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingaku7() As Object
            Get
                Return Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku7Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kingaku7() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTaishakuSonekiSuiihyo' にある列 'Kingaku7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku7Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingaku8() As Object
            Get
                Return Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku8Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kingaku8() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTaishakuSonekiSuiihyo' にある列 'Kingaku8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku8Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingaku9() As Object
            Get
                Return Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku9Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kingaku9() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTaishakuSonekiSuiihyo' にある列 'Kingaku9' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku9Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingaku10() As Object
            Get
                Return Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku10Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kingaku10() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTaishakuSonekiSuiihyo' にある列 'Kingaku10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingaku11() As Object
            Get
                Return Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku11Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kingaku11() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTaishakuSonekiSuiihyo' にある列 'Kingaku11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingaku12() As Object
            Get
                Return Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku12Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kingaku12() As Decimal
            Get
                Try 
                    ' The last of the twelve Decimal columns; it takes the final slot of the
                    ' AddC_ZaiTaishakuSonekiSuiihyoRow value array.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTaishakuSonekiSuiihyo' にある列 'Kingaku12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNoNull() As Boolean
            ' True when the column holds DBNull. This checks the stored value directly, unlike the
            ' typed getters, which pass it through NullReplace.
            Return Me.IsNull(Me.tableC_ZaiTaishakuSonekiSuiihyo.NoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNoNull()
            ' Stores Convert.DBNull, which every column accepts because AllowDBNull keeps its
            ' default; the assignment raises the row change events like any other set.
            Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.NoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTaishakuSonekiSuiihyo.KamokuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuKbnNull()
            Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.KamokuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRowTypeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTaishakuSonekiSuiihyo.RowTypeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRowTypeNull()
            Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.RowTypeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTaishakuSonekiSuiihyo.KamokuCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuCodeNull()
            Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.KamokuCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHyojiNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTaishakuSonekiSuiihyo.HyojiNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHyojiNameNull()
            Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.HyojiNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKingaku1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKingaku1Null()
            Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKingaku2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKingaku2Null()
            Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKingaku3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku3Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKingaku3Null()
            Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKingaku4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku4Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKingaku4Null()
            Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKingaku5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku5Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKingaku5Null()
            Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKingaku6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku6Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKingaku6Null()
            Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku6Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKingaku7Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku7Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKingaku7Null()
            Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku7Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKingaku8Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku8Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKingaku8Null()
            Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku8Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKingaku9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku9Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKingaku9Null()
            Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku9Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKingaku10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku10Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKingaku10Null()
            Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku10Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKingaku11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku11Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKingaku11Null()
            Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku11Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKingaku12Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku12Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKingaku12Null()
            Me(Me.tableC_ZaiTaishakuSonekiSuiihyo.Kingaku12Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class C_ZaiTaishakuSonekiSuiihyoRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row and action are captured once at construction and exposed read-only through Row
        ''' and Action.
        ''' </summary>
        Private eventRow As C_ZaiTaishakuSonekiSuiihyoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As C_ZaiTaishakuSonekiSuiihyoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' The row is the typed row cast by the table's event overrides, so handlers need no
            ' cast of their own.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As C_ZaiTaishakuSonekiSuiihyoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
