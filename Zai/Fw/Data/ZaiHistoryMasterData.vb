'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ZaiHistoryMasterData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class ZaiHistoryMasterData
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "ZaiHistoryMasterData"
    
    Private tableM_ZaiHistoryMaster As M_ZaiHistoryMasterDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        ' InitClass must run before anything reads M_ZaiHistoryMaster, because the field it fills
        ' is otherwise Nothing.
        Me.BeginInit
        Me.InitClass
        ' One shared handler watches both the Tables and Relations collections; SchemaChanged only
        ' reacts to removals.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' Passing false tells the base DataSet not to build the schema itself. This constructor
        ' decides below how the schema and rows are rebuilt from the serialization payload.
        MyBase.New(info, context, false)
        ' For a binary payload the tables come from the base constructor. InitVars(false) only
        ' rebinds the typed table field. The table's own serialization constructor already calls
        ' its InitVars, so the column fields are not bound a second time here.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The schema travels as XML text under the "XmlSchema" key. It is needed before any row
        ' data can be restored.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' In IncludeSchema mode the schema is loaded into a scratch DataSet first. Its
        ' M_ZaiHistoryMaster table is then replaced by a typed table, so the rows later
        ' materialize as M_ZaiHistoryMasterRow instead of plain DataRow.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' If the payload has no table by that name, no typed table is added and the
            ' M_ZaiHistoryMaster property stays Nothing after InitVars.
            If (Not (ds.Tables("M_ZaiHistoryMaster")) Is Nothing) Then
                ' The Friend constructor copies only the table name and the table-level settings.
                ' The columns themselves arrive through the Merge call further down.
                MyBase.Tables.Add(New M_ZaiHistoryMasterDataTable(ds.Tables("M_ZaiHistoryMaster")))
            End If
            ' Dataset-level settings are copied from the scratch schema so this instance matches
            ' what was serialized, rather than the defaults InitClass would have set.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add copies the scratch columns into the typed table,
            ' which has none yet. Passing false for preserveChanges lets incoming values replace
            ' existing ones.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' InitVars() calls InitVars(True), so both the typed table field and every column
            ' field are rebound after the merge.
            Me.InitVars
        Else
            ' In ExcludeSchema mode the schema is read straight into this instance, without the
            ' scratch-DataSet step.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded only after a schema exists, because GetSerializationData needs the
        ' columns to place values into.
        Me.GetSerializationData(info, context)
        ' Handlers are attached last so the table additions made during deserialization never
        ' reach SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property M_ZaiHistoryMaster() As M_ZaiHistoryMasterDataTable
        Get
            ' Returns the field cached by InitClass or InitVars. It is Nothing when a deserialized
            ' payload carried no table of this name.
            Return Me.tableM_ZaiHistoryMaster
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            ' The value is kept in a private field, which is why Clone copies it across
            ' explicitly.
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
            ' Shadowed only to change designer visibility. It returns the same base collection, so
            ' adding or removing through it still fires SchemaChanged.
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            ' Like Tables, this shadow hides the collection from the designer and hands back the
            ' unchanged base collection.
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        ' Called by the base DataSet when it must rebuild the typed schema. It reruns the same
        ' InitClass sequence the public constructor uses, inside BeginInit and EndInit.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' Clone returns this typed class, so the cast holds. InitVars points the clone's typed
        ' table and column fields at the clone's own table rather than leaving them unset. The
        ' serialization mode is copied because it lives in a private field.
        Dim cln As ZaiHistoryMasterData = CType(MyBase.Clone,ZaiHistoryMasterData)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False keeps designer code serialization from persisting the Tables collection;
        ' the table is rebuilt by InitClass instead.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Same as ShouldSerializeTables, for Relations. This dataset defines none in InitClass.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' Reset empties the current tables and relations first, so the incoming schema does not
        ' collide with the one InitClass created. The rest mirrors the IncludeSchema branch of the
        ' serialization constructor: scratch DataSet, typed table, settings, Merge, InitVars.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' ReadXml on the scratch set reads both the inline schema and the data from the same
            ' reader.
            ds.ReadXml(reader)
            If (Not (ds.Tables("M_ZaiHistoryMaster")) Is Nothing) Then
                MyBase.Tables.Add(New M_ZaiHistoryMasterDataTable(ds.Tables("M_ZaiHistoryMaster")))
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
            ' Without an inline schema, the XML is read into the existing typed schema. InitVars
            ' then refreshes the cached fields in case ReadXml changed the collections.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' Writes the current schema to memory and parses it back as an XmlSchema object for the
        ' XML serializer.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinding to the start is required. Otherwise XmlSchema.Read would begin at the end of
        ' what was just written and find nothing.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        ' Shorthand used everywhere except the binary deserialization path; always binds the
        ' column fields too.
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' Looks the table up by name on every call. A missing table yields Nothing. A plain
        ' DataTable under that name would make the CType cast throw InvalidCastException.
        Me.tableM_ZaiHistoryMaster = CType(MyBase.Tables("M_ZaiHistoryMaster"),M_ZaiHistoryMasterDataTable)
        ' initTable False is used only when the table's columns were already bound by the table's
        ' own serialization constructor.
        If (initTable = true) Then
            ' Guarding against Nothing lets InitVars run safely after the table has been removed.
            If (Not (Me.tableM_ZaiHistoryMaster) Is Nothing) Then
                Me.tableM_ZaiHistoryMaster.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        ' Fixes the dataset name, an empty prefix, constraint enforcement and IncludeSchema mode
        ' before the table exists.
        Me.DataSetName = TypeDataSetId
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The single typed table is created and cached before it is added, so the field and the
        ' collection refer to the same object.
        Me.tableM_ZaiHistoryMaster = New M_ZaiHistoryMasterDataTable()
        MyBase.Tables.Add(Me.tableM_ZaiHistoryMaster)
        ' CaseSensitive is set after the table is added; string comparisons inside this dataset,
        ' for example in Select, then distinguish letter case.
        Me.CaseSensitive = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeM_ZaiHistoryMaster() As Boolean
        ' Looked up by name by the designer serializer; False keeps the typed table property out
        ' of designer-generated code.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals matter. Afterwards InitVars recaches by name, so the field becomes Nothing
        ' if M_ZaiHistoryMaster was the table removed. Additions and refreshes are ignored.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' Serves as the XmlSchemaProvider hook named on the class. It builds a fresh instance only
        ' to obtain its namespace and schema. The returned complex type is a sequence holding one
        ' xs:any in that namespace.
        Dim ds As ZaiHistoryMasterData = New ZaiHistoryMasterData()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        ' The full dataset schema is added to the caller's schema set below, unless an identical
        ' copy is already there.
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' Only schemas sharing the target namespace are candidates for being duplicates; otherwise
        ' the schema is added directly.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' The candidate schema is written once into s1 and then compared with each
                ' existing schema serialized into s2.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' s2 is truncated and reused for every candidate, so leftover bytes from a
                    ' longer earlier schema cannot pollute the comparison.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Differing lengths rule out a match at once. The byte loop runs only for
                    ' equal lengths.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Both streams advance one byte per test and stop at the first mismatch.
                        ' For two ten-byte streams differing at the fourth byte, s1 stops at
                        ' position 4, not 10, so no match is reported.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 means every byte matched, so the schema is
                        ' already present. The type is returned without adding a duplicate.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally block closes both streams whether the method returns early on a
                ' match or falls through to add the schema.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when no identical schema was found, including when the namespace had no schemas
        ' at all.
        xs.Add(dsSchema)
        Return type
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub M_ZaiHistoryMasterRowChangeEventHandler(ByVal sender As Object, ByVal e As M_ZaiHistoryMasterRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class M_ZaiHistoryMasterDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_ZaiHistoryMasterRow)
        
        ''' <summary>
        ''' Column fields are filled by InitClass for a new table and by InitVars after cloning or
        ''' deserialization. Until one of them runs, every column property returns Nothing.
        ''' </summary>
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnMasterKbn As Global.System.Data.DataColumn
        
        Private columnTimeStampDate As Global.System.Data.DataColumn
        
        Private columnActionKbn As Global.System.Data.DataColumn
        
        Private columnUserID As Global.System.Data.DataColumn
        
        Private columnKamokuNaibuID As Global.System.Data.DataColumn
        
        Private columnHojoNaibuID As Global.System.Data.DataColumn
        
        Private columnBumonNaibuID As Global.System.Data.DataColumn
        
        Private columnCode As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            ' The table name is set before InitClass, so the columns are added to a table already
            ' named M_ZaiHistoryMaster, the name InitVars of the dataset looks up.
            MyBase.New
            Me.TableName = "M_ZaiHistoryMaster"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' Used only while rebuilding from a schema-carrying stream. The source table must
            ' belong to a DataSet, since its settings are compared against table.DataSet. No
            ' columns are copied here; Merge adds them afterwards.
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only where the source table
            ' overrides its DataSet's value. Where they match, this table keeps inheriting from
            ' whichever dataset it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names, so two equivalent CultureInfo objects
            ' count as the same.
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
            ' The base constructor restores the columns from the payload. InitVars then binds the
            ' typed column fields by name so the row accessors work.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JimushoIDColumn() As Global.System.Data.DataColumn
            Get
                ' Each column property returns the field bound by InitClass or InitVars. Row
                ' accessors read ColumnName through these properties on every call, so a Nothing
                ' field breaks every row property of that column.
                Return Me.columnJimushoID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaibuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MasterKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMasterKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TimeStampDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeStampDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ActionKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActionKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KamokuNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamokuNaibuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HojoNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojoNaibuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BumonNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBumonNaibuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RowVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowVersion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastUpdateUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastUpdateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in the collection, including rows marked Deleted that have not
                ' yet been accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_ZaiHistoryMasterRow
            Get
                ' The cast always succeeds for rows created by this table, because
                ' NewRowFromBuilder returns M_ZaiHistoryMasterRow. An index outside 0 to Count - 1
                ' throws from the Rows collection.
                Return CType(Me.Rows(index),M_ZaiHistoryMasterRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_ZaiHistoryMasterRowChanging As M_ZaiHistoryMasterRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_ZaiHistoryMasterRowChanged As M_ZaiHistoryMasterRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_ZaiHistoryMasterRowDeleting As M_ZaiHistoryMasterRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_ZaiHistoryMasterRowDeleted As M_ZaiHistoryMasterRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_ZaiHistoryMasterRow(ByVal row As M_ZaiHistoryMasterRow)
            ' The row must be detached and created by this table, for example by
            ' NewM_ZaiHistoryMasterRow. Constraint checks such as AllowDBNull apply when it is
            ' added.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_ZaiHistoryMasterRow( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal MasterKbn As String,  _
                    ByVal TimeStampDate As Date,  _
                    ByVal ActionKbn As String,  _
                    ByVal UserID As String,  _
                    ByVal KamokuNaibuID As Integer,  _
                    ByVal HojoNaibuID As Integer,  _
                    ByVal BumonNaibuID As Integer,  _
                    ByVal Code As String,  _
                    ByVal Name As String,  _
                    ByVal RowVersion As Byte(),  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As M_ZaiHistoryMasterRow
            ' NewRow goes through NewRowFromBuilder, so the cast to the typed row is valid.
            Dim rowM_ZaiHistoryMasterRow As M_ZaiHistoryMasterRow = CType(Me.NewRow,M_ZaiHistoryMasterRow)
            ' The array order must match the column order in InitClass. The fourth value,
            ' TimeStampDate, lands in the fourth column, TimeStampDate, and the twelfth,
            ' RowVersion, in RowVersion. Reordering the columns without reordering this array
            ' would misplace values or fail type conversion.
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, MasterKbn, TimeStampDate, ActionKbn, UserID, KamokuNaibuID, HojoNaibuID, BumonNaibuID, Code, Name, RowVersion, LastUpdateUserID, LastUpdateTime}
            ' Assigning ItemArray converts each value to its column type; a value that cannot be
            ' converted throws before the row is added.
            rowM_ZaiHistoryMasterRow.ItemArray = columnValuesArray
            ' Adding validates the non-nullable columns. A Nothing JimushoID or MasterKbn would be
            ' stored as DBNull and rejected here.
            Me.Rows.Add(rowM_ZaiHistoryMasterRow)
            Return rowM_ZaiHistoryMasterRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' Base Clone builds the copy through CreateInstance, so the cast holds. InitVars binds
            ' the copy's column fields to its own columns rather than to none.
            Dim cln As M_ZaiHistoryMasterDataTable = CType(MyBase.Clone,M_ZaiHistoryMasterDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Gives the base DataTable a typed instance whenever it needs a new empty table of
            ' this kind, as Clone does.
            Return New M_ZaiHistoryMasterDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Each column is looked up by name. A name missing from the current schema leaves its
            ' field Nothing without raising an error.
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnMasterKbn = MyBase.Columns("MasterKbn")
            Me.columnTimeStampDate = MyBase.Columns("TimeStampDate")
            Me.columnActionKbn = MyBase.Columns("ActionKbn")
            Me.columnUserID = MyBase.Columns("UserID")
            Me.columnKamokuNaibuID = MyBase.Columns("KamokuNaibuID")
            Me.columnHojoNaibuID = MyBase.Columns("HojoNaibuID")
            Me.columnBumonNaibuID = MyBase.Columns("BumonNaibuID")
            Me.columnCode = MyBase.Columns("Code")
            Me.columnName = MyBase.Columns("Name")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in a fixed order that AddM_ZaiHistoryMasterRow relies on.
            ' MappingType.Element makes every column serialize as a child XML element.
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnMasterKbn = New Global.System.Data.DataColumn("MasterKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasterKbn)
            Me.columnTimeStampDate = New Global.System.Data.DataColumn("TimeStampDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeStampDate)
            Me.columnActionKbn = New Global.System.Data.DataColumn("ActionKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActionKbn)
            Me.columnUserID = New Global.System.Data.DataColumn("UserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserID)
            Me.columnKamokuNaibuID = New Global.System.Data.DataColumn("KamokuNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuNaibuID)
            Me.columnHojoNaibuID = New Global.System.Data.DataColumn("HojoNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojoNaibuID)
            Me.columnBumonNaibuID = New Global.System.Data.DataColumn("BumonNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonNaibuID)
            Me.columnCode = New Global.System.Data.DataColumn("Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCode)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            ' RowVersion holds a byte array; ItemArray and the typed setter store the array object
            ' given.
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            ' Only JimushoID, NaibuID, MasterKbn and TimeStampDate reject DBNull. Those four have
            ' no Is...Null or Set...Null helpers on the row, while the other ten columns accept
            ' DBNull and have both.
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            Me.columnMasterKbn.AllowDBNull = false
            Me.columnTimeStampDate.AllowDBNull = false
            ' CaseSensitive is set on the table as well, so comparisons in this table distinguish
            ' case even outside the dataset.
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewM_ZaiHistoryMasterRow() As M_ZaiHistoryMasterRow
            ' The new row is detached and holds column defaults. It only joins the table once
            ' passed to AddM_ZaiHistoryMasterRow or Rows.Add.
            Return CType(Me.NewRow,M_ZaiHistoryMasterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Hook used by NewRow: every row this table creates is an M_ZaiHistoryMasterRow, which
            ' is what the casts elsewhere rely on.
            Return New M_ZaiHistoryMasterRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base table which row class it stores, so typed arrays of rows can be
            ' allocated.
            Return GetType(M_ZaiHistoryMasterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Base handlers run first. The typed event is raised only when something subscribed;
            ' M_ZaiHistoryMasterRowChangedEvent is the backing delegate Visual Basic creates for
            ' the event. Without the check, every change would allocate an unused argument object.
            MyBase.OnRowChanged(e)
            If (Not (Me.M_ZaiHistoryMasterRowChangedEvent) Is Nothing) Then
                RaiseEvent M_ZaiHistoryMasterRowChanged(Me, New M_ZaiHistoryMasterRowChangeEvent(CType(e.Row,M_ZaiHistoryMasterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same pattern for the Changing phase, which fires before the change is committed to
            ' the row.
            MyBase.OnRowChanging(e)
            If (Not (Me.M_ZaiHistoryMasterRowChangingEvent) Is Nothing) Then
                RaiseEvent M_ZaiHistoryMasterRowChanging(Me, New M_ZaiHistoryMasterRowChangeEvent(CType(e.Row,M_ZaiHistoryMasterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised after a row is marked Deleted. The row's current values are then no longer
            ' readable through the typed properties.
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_ZaiHistoryMasterRowDeletedEvent) Is Nothing) Then
                RaiseEvent M_ZaiHistoryMasterRowDeleted(Me, New M_ZaiHistoryMasterRowChangeEvent(CType(e.Row,M_ZaiHistoryMasterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before deletion, while the row's values can still be read.
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_ZaiHistoryMasterRowDeletingEvent) Is Nothing) Then
                RaiseEvent M_ZaiHistoryMasterRowDeleting(Me, New M_ZaiHistoryMasterRowChangeEvent(CType(e.Row,M_ZaiHistoryMasterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_ZaiHistoryMasterRow(ByVal row As M_ZaiHistoryMasterRow)
            ' Rows.Remove takes the row out of the table entirely, so no Deleted row is left
            ' behind for a later update to act on.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' XmlSchemaProvider hook for the table on its own. The complex type allows any
            ' XSD-namespace content, zero to unbounded and processed laxly, followed by one
            ' required diffgram element. Two fixed attributes record the dataset namespace and the
            ' table type name.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ZaiHistoryMasterData = New ZaiHistoryMasterData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = Global.System.Xml.Schema.XmlSchema.Namespace
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded MaxOccurs.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 makes the diffgram element required, while its contents are only laxly
            ' validated.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The namespace comes from a freshly built dataset, so it always reflects what
            ' InitClass sets, not any instance the caller holds.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "M_ZaiHistoryMasterDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The dataset schema is merged into the caller's set with the same byte-for-byte
            ' duplicate check used by GetTypedDataSetSchema.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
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
                        ' Unequal lengths skip the byte loop. Equal lengths are compared byte by
                        ' byte until the first mismatch or the end of s1.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Position at the end of s1 means every byte matched, so the existing
                            ' schema is reused and nothing is added.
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
            ' No identical schema was found, so the dataset schema is added. The same type is
            ' returned on both paths.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class M_ZaiHistoryMasterRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached once in the constructor. Every typed property reads column names through it
        ''' instead of searching the columns by position.
        ''' </summary>
        Private tableM_ZaiHistoryMaster As M_ZaiHistoryMasterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' Rows are only created by the table through a DataRowBuilder. The cast to the typed
            ' table therefore holds for rows made by NewRowFromBuilder.
            MyBase.New(rb)
            Me.tableM_ZaiHistoryMaster = CType(Me.Table,M_ZaiHistoryMasterDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                ' The N-prefixed properties expose the raw stored Object, including DBNull, with
                ' no conversion. Callers that must tell "no value" apart from a converted default
                ' use these.
                Return Me(Me.tableM_ZaiHistoryMaster.JimushoIDColumn.ColumnName)
            End Get
            Set
                ' Assignments go through the DataRow indexer, so type conversion, AllowDBNull
                ' checks and row-change events all apply.
                Me(Me.tableM_ZaiHistoryMaster.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                ' The typed getter returns whatever NullReplace.NStr yields for the raw value. The
                ' setter writes through NJimushoID, so the same indexer rules apply.
                Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me.NJimushoID)
            End Get
            Set
                Me.NJimushoID = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_ZaiHistoryMaster.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiHistoryMaster.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                ' Same pattern as JimushoID, using NullReplace.NInt for the integer column.
                Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me.NNaibuID)
            End Get
            Set
                Me.NNaibuID = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMasterKbn() As Object
            Get
                Return Me(Me.tableM_ZaiHistoryMaster.MasterKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiHistoryMaster.MasterKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MasterKbn() As String
            Get
                ' MasterKbn follows the same raw-then-NStr path as JimushoID.
                Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me.NMasterKbn)
            End Get
            Set
                Me.NMasterKbn = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTimeStampDate() As Object
            Get
                Return Me(Me.tableM_ZaiHistoryMaster.TimeStampDateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiHistoryMaster.TimeStampDateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TimeStampDate() As Date
            Get
                ' Unlike the other typed getters, this reads the column directly with CType and no
                ' Try. A DBNull value, possible only on a detached row, raises
                ' InvalidCastException as is.
                Return CType(Me(Me.tableM_ZaiHistoryMaster.TimeStampDateColumn.ColumnName),Date)
            End Get
            Set
                ' The setter writes the column directly instead of going through NTimeStampDate;
                ' the indexer rules still apply.
                Me(Me.tableM_ZaiHistoryMaster.TimeStampDateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NActionKbn() As Object
            Get
                Return Me(Me.tableM_ZaiHistoryMaster.ActionKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiHistoryMaster.ActionKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ActionKbn() As String
            Get
                ' Any InvalidCastException from the NStr call is rewrapped as
                ' StrongTypingException naming the table and column. The message says the value is
                ' DBNull, whatever the cast actually failed on.
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me.NActionKbn)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiHistoryMaster' にある列 'ActionKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Assigning Nothing through the N-property stores DBNull, which this column
                ' accepts; SetActionKbnNull reaches the same state explicitly.
                Me.NActionKbn = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUserID() As Object
            Get
                Return Me(Me.tableM_ZaiHistoryMaster.UserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiHistoryMaster.UserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property UserID() As String
            Get
                Try 
                    ' UserID uses the same NStr-with-rewrap pattern as ActionKbn; IsUserIDNull
                    ' tells a stored DBNull apart from text.
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me.NUserID)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiHistoryMaster' にある列 'UserID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NUserID = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuNaibuID() As Object
            Get
                Return Me(Me.tableM_ZaiHistoryMaster.KamokuNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiHistoryMaster.KamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuNaibuID() As Integer
            Get
                Try 
                    ' The integer columns route through NullReplace.NInt. Only an
                    ' InvalidCastException from it becomes a StrongTypingException; any other
                    ' exception passes through unchanged.
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me.NKamokuNaibuID)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiHistoryMaster' にある列 'KamokuNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKamokuNaibuID = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojoNaibuID() As Object
            Get
                Return Me(Me.tableM_ZaiHistoryMaster.HojoNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiHistoryMaster.HojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojoNaibuID() As Integer
            Get
                Try 
                    ' HojoNaibuID mirrors KamokuNaibuID: raw value, then NInt, with
                    ' InvalidCastException rewrapped.
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me.NHojoNaibuID)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiHistoryMaster' にある列 'HojoNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NHojoNaibuID = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonNaibuID() As Object
            Get
                Return Me(Me.tableM_ZaiHistoryMaster.BumonNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiHistoryMaster.BumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property BumonNaibuID() As Integer
            Get
                Try 
                    ' BumonNaibuID mirrors KamokuNaibuID; check IsBumonNaibuIDNull when a stored
                    ' DBNull must be told apart.
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me.NBumonNaibuID)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiHistoryMaster' にある列 'BumonNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NBumonNaibuID = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NCode() As Object
            Get
                Return Me(Me.tableM_ZaiHistoryMaster.CodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiHistoryMaster.CodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Code() As String
            Get
                Try 
                    ' Code uses the NStr-with-rewrap pattern shared by the nullable string
                    ' columns.
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me.NCode)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiHistoryMaster' にある列 'Code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NCode = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NName() As Object
            Get
                Return Me(Me.tableM_ZaiHistoryMaster.NameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiHistoryMaster.NameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Name() As String
            Get
                Try 
                    ' Name follows the same pattern as Code.
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me.NName)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiHistoryMaster' にある列 'Name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NName = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_ZaiHistoryMaster.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiHistoryMaster.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    ' RowVersion is cast directly to Byte() without any helper. A DBNull value
                    ' makes the CType throw InvalidCastException, which is rethrown as
                    ' StrongTypingException. Call IsRowVersionNull first to avoid that.
                    Return CType(Me(Me.tableM_ZaiHistoryMaster.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiHistoryMaster' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' The array is stored as given; the setter does not check its length or content.
                Me(Me.tableM_ZaiHistoryMaster.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_ZaiHistoryMaster.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiHistoryMaster.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    ' LastUpdateUserID uses the NStr-with-rewrap pattern; IsLastUpdateUserIDNull
                    ' tells DBNull apart.
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me.NLastUpdateUserID)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiHistoryMaster' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NLastUpdateUserID = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_ZaiHistoryMaster.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiHistoryMaster.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    ' Same direct-cast pattern as RowVersion. A DBNull in this nullable Date
                    ' column surfaces as StrongTypingException, so check IsLastUpdateTimeNull
                    ' beforehand.
                    Return CType(Me(Me.tableM_ZaiHistoryMaster.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiHistoryMaster' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiHistoryMaster.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsActionKbnNull() As Boolean
            ' DataRow.IsNull on the column name is True only for DBNull in the current version.
            ' Only the ten nullable columns have such helpers.
            Return Me.IsNull(Me.tableM_ZaiHistoryMaster.ActionKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetActionKbnNull()
            ' Storing Convert.DBNull goes through the indexer, so the row-changing and changed
            ' events fire as for any other edit.
            Me(Me.tableM_ZaiHistoryMaster.ActionKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUserIDNull() As Boolean
            ' Same DataRow.IsNull check, for UserID.
            Return Me.IsNull(Me.tableM_ZaiHistoryMaster.UserIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUserIDNull()
            ' Stores DBNull in UserID. The typed UserID getter then returns whatever NStr produces
            ' for DBNull.
            Me(Me.tableM_ZaiHistoryMaster.UserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuNaibuIDNull() As Boolean
            ' True when KamokuNaibuID holds DBNull; check this when 0 and "no value" must be told
            ' apart.
            Return Me.IsNull(Me.tableM_ZaiHistoryMaster.KamokuNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuNaibuIDNull()
            ' Stores DBNull in KamokuNaibuID; the typed getter then depends on how NInt treats
            ' DBNull.
            Me(Me.tableM_ZaiHistoryMaster.KamokuNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHojoNaibuIDNull() As Boolean
            ' Same DBNull check for HojoNaibuID.
            Return Me.IsNull(Me.tableM_ZaiHistoryMaster.HojoNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHojoNaibuIDNull()
            ' Clears HojoNaibuID to DBNull via the indexer, firing row events.
            Me(Me.tableM_ZaiHistoryMaster.HojoNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBumonNaibuIDNull() As Boolean
            ' Same DBNull check for BumonNaibuID.
            Return Me.IsNull(Me.tableM_ZaiHistoryMaster.BumonNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBumonNaibuIDNull()
            ' Clears BumonNaibuID to DBNull via the indexer.
            Me(Me.tableM_ZaiHistoryMaster.BumonNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCodeNull() As Boolean
            ' Same DBNull check for Code.
            Return Me.IsNull(Me.tableM_ZaiHistoryMaster.CodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCodeNull()
            ' Clears Code to DBNull.
            Me(Me.tableM_ZaiHistoryMaster.CodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNameNull() As Boolean
            ' Same DBNull check for Name.
            Return Me.IsNull(Me.tableM_ZaiHistoryMaster.NameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNameNull()
            ' Clears Name to DBNull.
            Me(Me.tableM_ZaiHistoryMaster.NameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRowVersionNull() As Boolean
            ' Use before reading RowVersion; a True result means the typed getter would throw
            ' StrongTypingException.
            Return Me.IsNull(Me.tableM_ZaiHistoryMaster.RowVersionColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRowVersionNull()
            ' Clears RowVersion to DBNull, after which the typed RowVersion getter throws.
            Me(Me.tableM_ZaiHistoryMaster.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateUserIDNull() As Boolean
            ' Same DBNull check for LastUpdateUserID.
            Return Me.IsNull(Me.tableM_ZaiHistoryMaster.LastUpdateUserIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateUserIDNull()
            ' Clears LastUpdateUserID to DBNull.
            Me(Me.tableM_ZaiHistoryMaster.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateTimeNull() As Boolean
            ' Use before reading LastUpdateTime; a True result means the typed getter would throw
            ' StrongTypingException.
            Return Me.IsNull(Me.tableM_ZaiHistoryMaster.LastUpdateTimeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateTimeNull()
            ' Clears LastUpdateTime to DBNull, after which the typed LastUpdateTime getter throws.
            Me(Me.tableM_ZaiHistoryMaster.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class M_ZaiHistoryMasterRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The event arguments capture the typed row and the DataRowAction. The table's On...
        ''' overrides create a fresh instance per raised event.
        ''' </summary>
        Private eventRow As M_ZaiHistoryMasterRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As M_ZaiHistoryMasterRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' Both values are fixed at construction and exposed read-only, so a handler cannot
            ' redirect the event to another row.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As M_ZaiHistoryMasterRow
            Get
                ' The same row object that changed. During a Deleted event its current values can
                ' no longer be read.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' The action reported by the underlying DataTable event, such as Add, Change or
                ' Delete.
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
