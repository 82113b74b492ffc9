''' <summary>
''' CZaiMotochoHeaderData に対する強い型指定のデータセットを表します。
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CZaiMotochoHeaderData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class CZaiMotochoHeaderData
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' The dataset's name is taken from this constant in InitClass, and the XmlRoot attribute on
    ''' the class uses the same text. If only one of them is changed, the root element name and
    ''' DataSetName drift apart in serialized XML.
    ''' </summary>
    Public Const TypeDataSetId As String = "CZaiMotochoHeaderData"
    
    ''' <summary>
    ''' Cached typed reference to the one table held in Tables. It is rebound by InitVars after
    ''' deserialization, ReadXml, Clone and any table removal, so it never keeps pointing at a table
    ''' that has left the collection. It is Nothing whenever Tables holds no table named
    ''' C_ZaiMotochoHeader.
    ''' </summary>
    Private tableC_ZaiMotochoHeader As C_ZaiMotochoHeaderDataTable
    
    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode property. It starts at
    ''' IncludeSchema, InitClass sets it to IncludeSchema again, and Clone copies it onto the new
    ''' instance.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket InitClass so the dataset is in init mode while the table
        ' and its columns are added.
        Me.BeginInit
        Me.InitClass
        ' The handler is attached only after InitClass has added the table. The Tables.Add inside
        ' InitClass therefore raises no SchemaChanged call; SchemaChanged would ignore an Add
        ' anyway.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' Passing False tells the base constructor not to rebuild the schema from the
        ' serialization data itself. The code below chooses how the schema is restored.
        MyBase.New(info, context, false)
        ' In the binary format the base has already rebuilt the tables as their own typed classes.
        ' The table's deserialization constructor has already bound its column fields, so
        ' InitVars(False) only refreshes the table field.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            ' Returning here skips the XML-schema path below, which would otherwise read the
            ' schema a second time.
            Return
        End If
        ' In the XML path the schema travels as a string under the key "XmlSchema" and is read
        ' before any row data.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema the schema is first loaded into a plain DataSet. Its table is then
        ' rebuilt as the typed table class, so Tables holds a C_ZaiMotochoHeaderDataTable rather
        ' than a plain DataTable.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' The table is wrapped only when the incoming schema contains a table of exactly this
            ' name. Otherwise nothing is added, and after InitVars the typed field stays Nothing.
            If (Not (ds.Tables("C_ZaiMotochoHeader")) Is Nothing) Then
                ' The copy constructor takes only the table's name and settings (case sensitivity,
                ' locale, namespace, prefix, capacity), not its columns. The columns arrive
                ' through the Merge call below.
                MyBase.Tables.Add(New C_ZaiMotochoHeaderDataTable(ds.Tables("C_ZaiMotochoHeader")))
            End If
            ' Dataset-level settings are copied from the schema-only DataSet so this instance
            ' matches the serialized one before the merge.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            ' EnforceConstraints is copied before Merge, so the merged schema and rows are checked
            ' under the sender's setting.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add makes Merge create every column and constraint that the
            ' empty typed table lacks. False for preserveChanges lets incoming values win.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' The parameterless InitVars rebinds both the table field and the table's column
            ' fields. This is needed because the columns were added by Merge after the table
            ' object was created.
            Me.InitVars
        Else
            ' With ExcludeSchema the schema string is read straight into this instance instead of
            ' going through a temporary DataSet.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded only after the schema is in place, because rows need their columns to
        ' exist. Reversing these steps would leave nothing to hold the values.
        Me.GetSerializationData(info, context)
        ' The handlers are attached last, as in the public constructor, so the table adds made
        ' during deserialization cause no InitVars calls.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property C_ZaiMotochoHeader() As C_ZaiMotochoHeaderDataTable
        Get
            ' Returns the cached field, which is Nothing if a deserialized or read schema had no
            ' table of this name.
            Return Me.tableC_ZaiMotochoHeader
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            ' Reports the mode kept in the private field rather than anything derived from the
            ' current tables.
            Return Me._schemaSerializationMode
        End Get
        Set
            ' Only stores the value. It affects later serialization through
            ' DetermineSchemaSerializationMode checks and is copied by Clone.
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            ' Shadows the base property only to hide it from designer serialization; it returns
            ' the same collection object as the base.
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            ' Same collection as MyBase.Relations. The shadowing only changes designer visibility,
            ' so handlers attached to it in the constructors see the same events.
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        ' Rebuilds the fixed schema through InitClass in init mode, like the public constructor
        ' but without attaching the SchemaChanged handlers.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base Clone produces an instance of this same class carrying a copy of the schema
        ' without rows, so the cast to CZaiMotochoHeaderData holds.
        Dim cln As CZaiMotochoHeaderData = CType(MyBase.Clone,CZaiMotochoHeaderData)
        ' Rebinding makes the clone's typed field and column fields point at the clone's own table
        ' and columns.
        cln.InitVars
        ' The mode lives in a private field rather than in the schema, so it is copied by hand to
        ' make the clone serialize the same way.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False keeps designers from writing out the Tables collection; the tables come
        ' from InitClass instead.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Same as ShouldSerializeTables but for relations; this dataset defines none in InitClass.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' Used when the dataset is read through IXmlSerializable. The incoming XML is checked for
        ' whether it carries its own schema before deciding how to load it.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset removes the existing table. That raises a Remove on Tables, so SchemaChanged
            ' calls InitVars and the typed field becomes Nothing until the table is rebuilt below.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' Schema and data are read together into a plain DataSet first, then moved into this
            ' typed instance the same way the deserialization constructor does.
            ds.ReadXml(reader)
            If (Not (ds.Tables("C_ZaiMotochoHeader")) Is Nothing) Then
                ' As in the constructor, the typed table starts without columns; they and the rows
                ' come from the Merge call two steps later.
                MyBase.Tables.Add(New C_ZaiMotochoHeaderDataTable(ds.Tables("C_ZaiMotochoHeader")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add brings over the columns, constraints and rows in
            ' one step; preserveChanges False means incoming values replace any existing ones.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' After the merge the column fields are still Nothing from the empty copy constructor,
            ' so they are rebound here by name.
            Me.InitVars
        Else
            ' Without an inline schema the XML is read into the schema this instance already has,
            ' built by InitClass.
            Me.ReadXml(reader)
            ' Rebinding is still required because Add events on Tables never reach InitVars
            ' through SchemaChanged.
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' Builds the XmlSchema object by writing the dataset's schema into memory and reading it
        ' back.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinding is required: after writing, the stream sits at its end, and XmlSchema.Read
        ' would find no content.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        ' The parameterless form always refreshes the table's column fields as well as the table
        ' field.
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' Looking up a missing name gives Nothing, so the field becomes Nothing. A table of this
        ' name that is not the typed class makes the CType throw an InvalidCastException.
        Me.tableC_ZaiMotochoHeader = CType(MyBase.Tables("C_ZaiMotochoHeader"),C_ZaiMotochoHeaderDataTable)
        ' False is passed only from the binary deserialization path, where the table's own
        ' constructor has already run its InitVars.
        If (initTable = true) Then
            If (Not (Me.tableC_ZaiMotochoHeader) Is Nothing) Then
                Me.tableC_ZaiMotochoHeader.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        ' The dataset name comes from TypeDataSetId, matching the XmlRoot element name.
        Me.DataSetName = TypeDataSetId
        Me.Prefix = ""
        ' With constraints enforced, the primary key and non-null rule on TotalPage are checked as
        ' rows are added or changed.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The table's constructor builds all sixteen columns and the primary key, so the dataset's
        ' schema is complete once it is added.
        Me.tableC_ZaiMotochoHeader = New C_ZaiMotochoHeaderDataTable()
        MyBase.Tables.Add(Me.tableC_ZaiMotochoHeader)
        ' Case-sensitive comparison also matches the table's own CaseSensitive setting in its
        ' InitClass.
        Me.CaseSensitive = True
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeC_ZaiMotochoHeader() As Boolean
        ' Designers look for a ShouldSerialize method named after a property. Returning False
        ' keeps the C_ZaiMotochoHeader property from being persisted.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals trigger a rebind, so the field never refers to a table that has left the
        ' collection. Example: Reset removes the table, and InitVars then sets the field to
        ' Nothing. A table added later is picked up only when InitVars is called explicitly.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' The XmlSchemaProvider attribute on the class names this method. It returns a complex
        ' type whose content is a single open "any" element in the dataset's namespace and adds
        ' the full dataset schema to the given set. A throwaway instance supplies the namespace
        ' and schema.
        Dim ds As CZaiMotochoHeaderData = New CZaiMotochoHeaderData()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        ' The schema text is produced through the same write-and-read-back path used during XML
        ' serialization.
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' If the set already has schemas for this target namespace, each one is compared with this
        ' dataset's schema so an identical copy is not added twice.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' This dataset's schema is written once into s1 and reused for every comparison in
                ' the loop.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' s2 is emptied before each candidate is written, so leftover bytes from a
                    ' longer earlier schema cannot affect the length check.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Equal length is a cheap first filter. For example, a 1200-byte candidate
                    ' against a 1198-byte s1 is skipped without reading any bytes.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Both streams are read in step while bytes match and s1 is not exhausted.
                        ' For example, with two equal 3-byte schemas the loop runs three times and
                        ' stops with s1.Position at 3; a mismatch on the first byte stops it with
                        ' s1.Position at 1.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 is taken to mean this schema is already in the
                        ' set, so the type is returned without adding anything.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally block closes both memory streams on every path, including the early
                ' Return inside the loop.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when the namespace was absent or no existing schema matched, so the dataset's
        ' schema is added before the type is returned.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Signature shared by the four typed row events on the table; handlers receive the typed row
    ''' and the DataRowAction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub C_ZaiMotochoHeaderRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiMotochoHeaderRowChangeEvent)
    
    '''<summary>
    '''CZaiMotochoHeaderData の C_ZaiMotochoHeaderDataTable テーブル用にストロングタイプ指定された DataTable を表します。
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class C_ZaiMotochoHeaderDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiMotochoHeaderRow)
        
        ''' <summary>
        ''' Column fields are cached so typed properties need no lookup by name. InitClass fills
        ''' them when the columns are created; InitVars fills them by name when the columns come
        ''' from deserialization, Merge or Clone.
        ''' </summary>
        Private columnTotalPage As Global.System.Data.DataColumn
        
        Private columnTitle As Global.System.Data.DataColumn
        
        Private columnKensakuTekiyo As Global.System.Data.DataColumn
        
        Private columnKomonsakiCode As Global.System.Data.DataColumn
        
        Private columnKomonsakiName As Global.System.Data.DataColumn
        
        Private columnKazeiKbnName As Global.System.Data.DataColumn
        
        Private columnKamokuCode As Global.System.Data.DataColumn
        
        Private columnKamokuHyojiName As Global.System.Data.DataColumn
        
        Private columnPage As Global.System.Data.DataColumn
        
        Private columnBunrui As Global.System.Data.DataColumn
        
        Private columnBunruiCode As Global.System.Data.DataColumn
        
        Private columnBunruiHyojiName As Global.System.Data.DataColumn
        
        Private columnNen As Global.System.Data.DataColumn
        
        Private columnFooter As Global.System.Data.DataColumn
        
        Private columnKazeiKbnShosaiDispKbn As Global.System.Data.DataColumn
        
        Private columnTsuki As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The name is set before InitClass. The dataset looks the table up by this exact
            ' string in InitVars and in both deserialization paths.
            Me.TableName = "C_ZaiMotochoHeader"
            Me.BeginInit
            ' Init mode brackets the creation of the columns and the primary-key constraint.
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' This constructor serves the dataset's deserialization and ReadXml paths. InitClass
            ' is not called, so the new table has no columns until a Merge supplies them.
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only where the source table
            ' differs from its own dataset, so inherited values keep following the owning dataset.
            ' The source table must belong to a DataSet for these comparisons.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without any comparison.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            ' The base restores the columns from the serialization data, and InitVars then binds
            ' each cached column field by name.
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TotalPageColumn() As Global.System.Data.DataColumn
            Get
                ' Each column property returns the cached field. It is Nothing if InitVars ran
                ' against a table that has no column of that name.
                Return Me.columnTotalPage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TitleColumn() As Global.System.Data.DataColumn
            Get
                ' Row properties use this column's ColumnName, so the row accessors follow
                ' whatever the cached column is currently named.
                Return Me.columnTitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KensakuTekiyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKensakuTekiyo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KomonsakiCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKomonsakiCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KomonsakiNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKomonsakiName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiKbnNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiKbnName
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
        Public ReadOnly Property PageColumn() As Global.System.Data.DataColumn
            Get
                ' Page is a separate column from TotalPage, which is the table's primary key.
                Return Me.columnPage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BunruiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBunrui
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BunruiCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBunruiCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BunruiHyojiNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBunruiHyojiName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NenColumn() As Global.System.Data.DataColumn
            Get
                ' Nen and Tsuki are both Integer columns, filled through the same ItemArray order
                ' as the other columns.
                Return Me.columnNen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FooterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFooter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiKbnShosaiDispKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiKbnShosaiDispKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TsukiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsuki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every entry in Rows. Rows marked Deleted stay in Rows until changes are
                ' accepted, so they are counted too.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiMotochoHeaderRow
            Get
                ' Indexes Rows directly, so an index outside 0 to Count-1 fails in the Rows
                ' collection rather than here.
                Return CType(Me.Rows(index),C_ZaiMotochoHeaderRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from OnRowChanging with a typed argument wrapping the same row and action as the
        ''' base event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiMotochoHeaderRowChanging As C_ZaiMotochoHeaderRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowChanged after the base RowChanged event has been handled.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiMotochoHeaderRowChanged As C_ZaiMotochoHeaderRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting before the deletion takes effect.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiMotochoHeaderRowDeleting As C_ZaiMotochoHeaderRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted after the row has been marked deleted.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiMotochoHeaderRowDeleted As C_ZaiMotochoHeaderRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddC_ZaiMotochoHeaderRow(ByVal row As C_ZaiMotochoHeaderRow)
            ' The row must come from this table's NewRow. When constraints are enforced, adding
            ' fails if TotalPage is DBNull or duplicates an existing row's value.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddC_ZaiMotochoHeaderRow( _
                    ByVal TotalPage As Integer,  _
                    ByVal Title As String,  _
                    ByVal KensakuTekiyo As String,  _
                    ByVal KomonsakiCode As String,  _
                    ByVal KomonsakiName As String,  _
                    ByVal KazeiKbnName As String,  _
                    ByVal KamokuCode As Integer,  _
                    ByVal KamokuHyojiName As String,  _
                    ByVal Page As Integer,  _
                    ByVal Bunrui As String,  _
                    ByVal BunruiCode As String,  _
                    ByVal BunruiHyojiName As String,  _
                    ByVal Nen As Integer,  _
                    ByVal Footer As String,  _
                    ByVal KazeiKbnShosaiDispKbn As Boolean,  _
                    ByVal Tsuki As Integer) As C_ZaiMotochoHeaderRow
            ' NewRow goes through NewRowFromBuilder, so the cast to the typed row always holds for
            ' this table.
            Dim rowC_ZaiMotochoHeaderRow As C_ZaiMotochoHeaderRow = CType(Me.NewRow,C_ZaiMotochoHeaderRow)
            ' Values are matched to columns purely by position, following the column order in
            ' InitClass: TotalPage first and Tsuki last. For example, swapping Page and KamokuCode
            ' in this array would store each in the other's column without any error, since both
            ' are Integer.
            Dim columnValuesArray() As Object = New Object() {TotalPage, Title, KensakuTekiyo, KomonsakiCode, KomonsakiName, KazeiKbnName, KamokuCode, KamokuHyojiName, Page, Bunrui, BunruiCode, BunruiHyojiName, Nen, Footer, KazeiKbnShosaiDispKbn, Tsuki}
            rowC_ZaiMotochoHeaderRow.ItemArray = columnValuesArray
            ' Adding applies the primary key on TotalPage. A second call with TotalPage 3 while a
            ' row with 3 exists fails while constraints are enforced.
            Me.Rows.Add(rowC_ZaiMotochoHeaderRow)
            Return rowC_ZaiMotochoHeaderRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByTotalPage(ByVal TotalPage As Integer) As C_ZaiMotochoHeaderRow
            ' Rows.Find needs a primary key; InitClass creates the TotalPage constraint as one.
            ' Returns Nothing when no row has that TotalPage value.
            Return CType(Me.Rows.Find(New Object() {TotalPage}),C_ZaiMotochoHeaderRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone builds the new table through CreateInstance and copies the schema, so
            ' the cast holds. InitVars then binds the clone's column fields to its own columns.
            Dim cln As C_ZaiMotochoHeaderDataTable = CType(MyBase.Clone,C_ZaiMotochoHeaderDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets the base DataTable create copies of this typed class instead of a plain
            ' DataTable.
            Return New C_ZaiMotochoHeaderDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Lookups are by column name. A name missing from the current columns leaves that
            ' field Nothing, and the matching typed row property then fails.
            Me.columnTotalPage = MyBase.Columns("TotalPage")
            Me.columnTitle = MyBase.Columns("Title")
            Me.columnKensakuTekiyo = MyBase.Columns("KensakuTekiyo")
            Me.columnKomonsakiCode = MyBase.Columns("KomonsakiCode")
            Me.columnKomonsakiName = MyBase.Columns("KomonsakiName")
            Me.columnKazeiKbnName = MyBase.Columns("KazeiKbnName")
            Me.columnKamokuCode = MyBase.Columns("KamokuCode")
            Me.columnKamokuHyojiName = MyBase.Columns("KamokuHyojiName")
            Me.columnPage = MyBase.Columns("Page")
            Me.columnBunrui = MyBase.Columns("Bunrui")
            Me.columnBunruiCode = MyBase.Columns("BunruiCode")
            Me.columnBunruiHyojiName = MyBase.Columns("BunruiHyojiName")
            Me.columnNen = MyBase.Columns("Nen")
            Me.columnFooter = MyBase.Columns("Footer")
            Me.columnKazeiKbnShosaiDispKbn = MyBase.Columns("KazeiKbnShosaiDispKbn")
            Me.columnTsuki = MyBase.Columns("Tsuki")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Each column is created with no namespace and as an XML element. The add order fixes
            ' each column's position, and AddC_ZaiMotochoHeaderRow relies on that order.
            Me.columnTotalPage = New Global.System.Data.DataColumn("TotalPage", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalPage)
            Me.columnTitle = New Global.System.Data.DataColumn("Title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle)
            Me.columnKensakuTekiyo = New Global.System.Data.DataColumn("KensakuTekiyo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKensakuTekiyo)
            Me.columnKomonsakiCode = New Global.System.Data.DataColumn("KomonsakiCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKomonsakiCode)
            Me.columnKomonsakiName = New Global.System.Data.DataColumn("KomonsakiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKomonsakiName)
            Me.columnKazeiKbnName = New Global.System.Data.DataColumn("KazeiKbnName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiKbnName)
            Me.columnKamokuCode = New Global.System.Data.DataColumn("KamokuCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuCode)
            Me.columnKamokuHyojiName = New Global.System.Data.DataColumn("KamokuHyojiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuHyojiName)
            Me.columnPage = New Global.System.Data.DataColumn("Page", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPage)
            Me.columnBunrui = New Global.System.Data.DataColumn("Bunrui", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBunrui)
            Me.columnBunruiCode = New Global.System.Data.DataColumn("BunruiCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBunruiCode)
            Me.columnBunruiHyojiName = New Global.System.Data.DataColumn("BunruiHyojiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBunruiHyojiName)
            Me.columnNen = New Global.System.Data.DataColumn("Nen", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNen)
            Me.columnFooter = New Global.System.Data.DataColumn("Footer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFooter)
            ' KazeiKbnShosaiDispKbn is the only Boolean column; its typed row property reads it
            ' through NullReplace.NBool.
            Me.columnKazeiKbnShosaiDispKbn = New Global.System.Data.DataColumn("KazeiKbnShosaiDispKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiKbnShosaiDispKbn)
            Me.columnTsuki = New Global.System.Data.DataColumn("Tsuki", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsuki)
            ' True for isPrimaryKey makes TotalPage the table's primary key. This is what allows
            ' FindByTotalPage and allows only one row per TotalPage value.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTotalPage}, true))
            ' A new row's TotalPage starts as DBNull. Adding it without assigning TotalPage is
            ' rejected, which is why no IsTotalPageNull or SetTotalPageNull helper exists.
            Me.columnTotalPage.AllowDBNull = false
            Me.columnTotalPage.Unique = true
            ' String comparisons in this table, such as Select filters on the String columns,
            ' treat "A" and "a" as different.
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewC_ZaiMotochoHeaderRow() As C_ZaiMotochoHeaderRow
            ' Returns a detached typed row that has not been added to the table. It must be passed
            ' to AddC_ZaiMotochoHeaderRow after TotalPage is set.
            Return CType(Me.NewRow,C_ZaiMotochoHeaderRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row the table creates is built here, so each row in Rows is a
            ' C_ZaiMotochoHeaderRow and can read its typed table reference.
            Return New C_ZaiMotochoHeaderRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Reports the typed row class to the base so arrays of rows are created with the right
            ' element type.
            Return GetType(C_ZaiMotochoHeaderRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base event is raised first, then the typed one. The handler check avoids
            ' building a typed event argument when nothing is subscribed.
            MyBase.OnRowChanged(e)
            If (Not (Me.C_ZaiMotochoHeaderRowChangedEvent) Is Nothing) Then
                ' e.Row is cast because every row in this table comes from NewRowFromBuilder.
                RaiseEvent C_ZaiMotochoHeaderRowChanged(Me, New C_ZaiMotochoHeaderRowChangeEvent(CType(e.Row,C_ZaiMotochoHeaderRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same order as OnRowChanged: base RowChanging subscribers run before
            ' C_ZaiMotochoHeaderRowChanging.
            MyBase.OnRowChanging(e)
            If (Not (Me.C_ZaiMotochoHeaderRowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiMotochoHeaderRowChanging(Me, New C_ZaiMotochoHeaderRowChangeEvent(CType(e.Row,C_ZaiMotochoHeaderRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Base RowDeleted first, then the typed event with the same row and action.
            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ZaiMotochoHeaderRowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiMotochoHeaderRowDeleted(Me, New C_ZaiMotochoHeaderRowChangeEvent(CType(e.Row,C_ZaiMotochoHeaderRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Base RowDeleting first, then the typed event, before the row is marked deleted.
            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ZaiMotochoHeaderRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiMotochoHeaderRowDeleting(Me, New C_ZaiMotochoHeaderRowChangeEvent(CType(e.Row,C_ZaiMotochoHeaderRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveC_ZaiMotochoHeaderRow(ByVal row As C_ZaiMotochoHeaderRow)
            ' Rows.Remove deletes the row and drops it from the collection at once, so it is not
            ' kept as a pending deletion the way Delete keeps it.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' The XmlSchemaProvider attribute on the table class names this method. The returned
            ' type allows an optional inline schema followed by diffgram content, and it fixes the
            ' namespace and tableTypeName attributes so the table type can be identified.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CZaiMotochoHeaderData = New CZaiMotochoHeaderData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' This wildcard admits any number of elements from the XML Schema namespace, zero
            ' included, so an inline schema may appear or be left out.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates wildcard content only where a matching schema is known and
            ' passes the rest through.
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' This wildcard covers the diffgram namespace and requires at least one element, so
            ' the row data itself must be present.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The namespace attribute is fixed to the owning dataset's namespace, read from a
            ' fresh CZaiMotochoHeaderData instance.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' tableTypeName is fixed to the typed table's class name, which tells readers which
            ' table class the content belongs to.
            attribute2.FixedValue = "C_ZaiMotochoHeaderDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The dataset's schema is added to the set with the same duplicate check as
            ' GetTypedDataSetSchema.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' s1 holds this dataset's schema bytes for comparison with each existing
                    ' schema in the same namespace.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is emptied before each candidate schema is written into it.
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Bytes are read pairwise until s1 runs out or a pair differs,
                            ' following the same trace as in the dataset-level method.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Having read s1 to its end counts as a match, so the type is returned
                            ' without adding the schema again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed in the Finally block, including after the early
                    ' Return.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' No match was found, so the dataset's schema joins the set before returning.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''表します。単一のテーブル内の 1 つの行
    '''</summary>
    Partial Public Class C_ZaiMotochoHeaderRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning typed table is cached once per row, so each property can reach its column
        ''' objects without casting Me.Table every time.
        ''' </summary>
        Private tableC_ZaiMotochoHeader As C_ZaiMotochoHeaderDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Me.Table is the table whose builder created this row. The cast holds because only
            ' C_ZaiMotochoHeaderDataTable.NewRowFromBuilder calls this constructor.
            Me.tableC_ZaiMotochoHeader = CType(Me.Table,C_ZaiMotochoHeaderDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTotalPage() As Object
            Get
                ' The N-prefixed properties pass the raw Object through, DBNull included. They let
                ' callers read or store DBNull.Value where the typed property would convert it.
                Return Me(Me.tableC_ZaiMotochoHeader.TotalPageColumn.ColumnName)
            End Get
            Set
                ' Changing TotalPage on an attached row is checked against the primary key, so a
                ' duplicate value is rejected while constraints are enforced.
                Me(Me.tableC_ZaiMotochoHeader.TotalPageColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TotalPage() As Integer
            Get
                ' Unlike the other typed getters, this one has no Try block, so any exception from
                ' NullReplace.NInt reaches the caller unchanged.
                Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiMotochoHeader.TotalPageColumn.ColumnName))
            End Get
            Set
                ' Writes by column name; the value is stored as an Integer in the TotalPage
                ' column.
                Me(Me.tableC_ZaiMotochoHeader.TotalPageColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTitle() As Object
            Get
                ' Raw access to Title, returning DBNull.Value rather than a string when the cell
                ' holds no value.
                Return Me(Me.tableC_ZaiMotochoHeader.TitleColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoHeader.TitleColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Title() As String
            Get
                Try 
                    ' The cell goes through NullReplace.NStr. Only an InvalidCastException is
                    ' caught and rethrown as a StrongTypingException whose message names the table
                    ' and the Title column. Other exception types pass through as they are.
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMotochoHeader.TitleColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoHeader' にある列 'Title' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoHeader.TitleColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKensakuTekiyo() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoHeader.KensakuTekiyoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoHeader.KensakuTekiyoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KensakuTekiyo() As String
            Get
                Try 
                    ' Same conversion and error handling as Title, applied to KensakuTekiyo.
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMotochoHeader.KensakuTekiyoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoHeader' にある列 'KensakuTekiyo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoHeader.KensakuTekiyoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKomonsakiCode() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoHeader.KomonsakiCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoHeader.KomonsakiCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KomonsakiCode() As String
            Get
                Try 
                    ' KomonsakiCode is stored as a String, so codes keep their text form, leading
                    ' characters included.
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMotochoHeader.KomonsakiCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoHeader' にある列 'KomonsakiCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoHeader.KomonsakiCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKomonsakiName() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoHeader.KomonsakiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoHeader.KomonsakiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KomonsakiName() As String
            Get
                Try 
                    ' Same NStr conversion and StrongTypingException rethrow, applied to
                    ' KomonsakiName.
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMotochoHeader.KomonsakiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoHeader' にある列 'KomonsakiName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoHeader.KomonsakiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoHeader.KazeiKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoHeader.KazeiKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiKbnName() As String
            Get
                Try 
                    ' KazeiKbnName is read through NStr; the column allows DBNull, so
                    ' IsKazeiKbnNameNull is the way to detect an empty cell.
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMotochoHeader.KazeiKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoHeader' にある列 'KazeiKbnName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoHeader.KazeiKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuCode() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoHeader.KamokuCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoHeader.KamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuCode() As Integer
            Get
                Try 
                    ' KamokuCode is an Integer column, unlike KomonsakiCode and BunruiCode, which
                    ' are Strings. It is converted with NullReplace.NInt.
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiMotochoHeader.KamokuCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoHeader' にある列 'KamokuCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Assigning an Integer stores it directly in the Integer KamokuCode column.
                Me(Me.tableC_ZaiMotochoHeader.KamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuHyojiName() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoHeader.KamokuHyojiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoHeader.KamokuHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuHyojiName() As String
            Get
                Try 
                    ' Same NStr conversion and StrongTypingException rethrow, applied to
                    ' KamokuHyojiName.
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMotochoHeader.KamokuHyojiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoHeader' にある列 'KamokuHyojiName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoHeader.KamokuHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NPage() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoHeader.PageColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoHeader.PageColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Page() As Integer
            Get
                Try 
                    ' Page is converted with NullReplace.NInt. An InvalidCastException is rethrown
                    ' as a StrongTypingException naming the Page column.
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiMotochoHeader.PageColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoHeader' にある列 'Page' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoHeader.PageColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBunrui() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoHeader.BunruiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoHeader.BunruiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Bunrui() As String
            Get
                Try 
                    ' Bunrui and BunruiCode are separate String columns, each with its own
                    ' N-prefixed and typed accessors.
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMotochoHeader.BunruiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoHeader' にある列 'Bunrui' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoHeader.BunruiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBunruiCode() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoHeader.BunruiCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoHeader.BunruiCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property BunruiCode() As String
            Get
                Try 
                    ' Same NStr conversion and StrongTypingException rethrow, applied to
                    ' BunruiCode.
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMotochoHeader.BunruiCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoHeader' にある列 'BunruiCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoHeader.BunruiCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBunruiHyojiName() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoHeader.BunruiHyojiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoHeader.BunruiHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property BunruiHyojiName() As String
            Get
                Try 
                    ' Same NStr conversion and StrongTypingException rethrow, applied to
                    ' BunruiHyojiName.
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMotochoHeader.BunruiHyojiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoHeader' にある列 'BunruiHyojiName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoHeader.BunruiHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNen() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoHeader.NenColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoHeader.NenColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Nen() As Integer
            Get
                Try 
                    ' Nen is converted with NullReplace.NInt, with the same StrongTypingException
                    ' rethrow as the other Integer getters.
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiMotochoHeader.NenColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoHeader' にある列 'Nen' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoHeader.NenColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFooter() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoHeader.FooterColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoHeader.FooterColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Footer() As String
            Get
                Try 
                    ' Same NStr conversion and StrongTypingException rethrow, applied to Footer.
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMotochoHeader.FooterColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoHeader' にある列 'Footer' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoHeader.FooterColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiKbnShosaiDispKbn() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoHeader.KazeiKbnShosaiDispKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoHeader.KazeiKbnShosaiDispKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiKbnShosaiDispKbn() As Boolean
            Get
                Try 
                    ' The Boolean column uses NullReplace.NBool. An InvalidCastException becomes a
                    ' StrongTypingException naming KazeiKbnShosaiDispKbn.
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiMotochoHeader.KazeiKbnShosaiDispKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoHeader' にある列 'KazeiKbnShosaiDispKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Stores the Boolean directly; call SetKazeiKbnShosaiDispKbnNull to clear the cell
                ' instead.
                Me(Me.tableC_ZaiMotochoHeader.KazeiKbnShosaiDispKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoHeader.TsukiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoHeader.TsukiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki() As Integer
            Get
                Try 
                    ' Tsuki is converted with NullReplace.NInt, with the same
                    ' StrongTypingException rethrow.
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiMotochoHeader.TsukiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoHeader' にある列 'Tsuki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoHeader.TsukiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTitleNull() As Boolean
            ' Checks the cell itself, so callers can tell a DBNull Title apart from whatever value
            ' the typed Title getter yields for it.
            Return Me.IsNull(Me.tableC_ZaiMotochoHeader.TitleColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTitleNull()
            ' Stores DBNull.Value. The typed Title getter then returns whatever NStr makes of
            ' DBNull, and IsTitleNull returns True.
            Me(Me.tableC_ZaiMotochoHeader.TitleColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKensakuTekiyoNull() As Boolean
            ' The Is...Null and Set...Null pairs follow the same pattern for every nullable
            ' column, each looked up through that column's ColumnName.
            Return Me.IsNull(Me.tableC_ZaiMotochoHeader.KensakuTekiyoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKensakuTekiyoNull()
            Me(Me.tableC_ZaiMotochoHeader.KensakuTekiyoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKomonsakiCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiMotochoHeader.KomonsakiCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKomonsakiCodeNull()
            Me(Me.tableC_ZaiMotochoHeader.KomonsakiCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKomonsakiNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiMotochoHeader.KomonsakiNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKomonsakiNameNull()
            Me(Me.tableC_ZaiMotochoHeader.KomonsakiNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiKbnNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiMotochoHeader.KazeiKbnNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiKbnNameNull()
            Me(Me.tableC_ZaiMotochoHeader.KazeiKbnNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuCodeNull() As Boolean
            ' Use this before relying on KamokuCode when a missing code must be told apart from
            ' the Integer that NInt returns.
            Return Me.IsNull(Me.tableC_ZaiMotochoHeader.KamokuCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuCodeNull()
            ' Clearing KamokuCode is allowed because only TotalPage is declared non-null.
            Me(Me.tableC_ZaiMotochoHeader.KamokuCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuHyojiNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiMotochoHeader.KamokuHyojiNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuHyojiNameNull()
            Me(Me.tableC_ZaiMotochoHeader.KamokuHyojiNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPageNull() As Boolean
            ' Page can be empty independently of TotalPage, which can never be DBNull once the row
            ' is in the table.
            Return Me.IsNull(Me.tableC_ZaiMotochoHeader.PageColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPageNull()
            Me(Me.tableC_ZaiMotochoHeader.PageColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBunruiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiMotochoHeader.BunruiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBunruiNull()
            Me(Me.tableC_ZaiMotochoHeader.BunruiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBunruiCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiMotochoHeader.BunruiCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBunruiCodeNull()
            Me(Me.tableC_ZaiMotochoHeader.BunruiCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBunruiHyojiNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiMotochoHeader.BunruiHyojiNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBunruiHyojiNameNull()
            Me(Me.tableC_ZaiMotochoHeader.BunruiHyojiNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNenNull() As Boolean
            ' Checks Nen for DBNull without converting the value.
            Return Me.IsNull(Me.tableC_ZaiMotochoHeader.NenColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNenNull()
            Me(Me.tableC_ZaiMotochoHeader.NenColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFooterNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiMotochoHeader.FooterColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFooterNull()
            Me(Me.tableC_ZaiMotochoHeader.FooterColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiKbnShosaiDispKbnNull() As Boolean
            ' For the Boolean column this separates "not set" from False, which the typed getter
            ' alone cannot show.
            Return Me.IsNull(Me.tableC_ZaiMotochoHeader.KazeiKbnShosaiDispKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiKbnShosaiDispKbnNull()
            Me(Me.tableC_ZaiMotochoHeader.KazeiKbnShosaiDispKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsukiNull() As Boolean
            ' Checks Tsuki for DBNull without converting the value.
            Return Me.IsNull(Me.tableC_ZaiMotochoHeader.TsukiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsukiNull()
            ' Stores DBNull in Tsuki; like every Set...Null helper it raises the table's
            ' row-change events if the row is attached.
            Me(Me.tableC_ZaiMotochoHeader.TsukiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''CZaiMotochoHeaderData の C_ZaiMotochoHeaderDataTable テーブル用の行の変更データを
    '''提供します
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class C_ZaiMotochoHeaderRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row the event refers to; it is the same row object the base event carried, cast to
        ''' the typed class.
        ''' </summary>
        Private eventRow As C_ZaiMotochoHeaderRow
        
        ''' <summary>
        ''' The DataRowAction copied from the base event argument, such as Add, Change or Delete.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As C_ZaiMotochoHeaderRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' Both values are fixed at construction and exposed only through read-only properties.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As C_ZaiMotochoHeaderRow
            Get
                ' Returns the typed row given when the event argument was created.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Lets handlers tell apart the kinds of change, for example Add versus Delete,
                ' within one handler shared by the four events.
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
