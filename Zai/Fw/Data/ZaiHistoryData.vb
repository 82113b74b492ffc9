' Keeps M_ZaiHistory rows in memory as a typed DataSet with a single 42-column table whose primary
' key is JimushoID, NaibuID, SerialNumber and Renban. The set creates the table in InitClass.
' Whenever the table arrives another way (Clone, or a merge during deserialization or XML
' reading), InitVars rebinds the set's table field and the table's column fields by name, and a
' table or relation removal does the same through SchemaChanged. Rows are M_ZaiHistoryRow objects
' whose typed properties reach each column through the owning table's Column properties and
' convert values through the imported NullReplace methods.
Imports Jalnorex.Ixvorio.Framework.Library

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ZaiHistoryData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class ZaiHistoryData
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' This data set holds a single table, M_ZaiHistory, which the M_ZaiHistory property exposes
    ''' already typed. TypeDataSetId matches the DataSetName that InitClass sets and the XmlRoot
    ''' name on the class, so keep all three in step.
    ''' </summary>
    Public Const TypeDataSetId As String = "ZaiHistoryData"
    
    ''' <summary>
    ''' The set's typed reference to its table. InitClass sets it when the set is built, InitVars
    ''' resets it from Tables by name, and the M_ZaiHistory property hands it out without a lookup.
    ''' It is Nothing whenever no table named M_ZaiHistory is present.
    ''' </summary>
    Private tableM_ZaiHistory As M_ZaiHistoryDataTable
    
    ''' <summary>
    ''' The default matches what InitClass sets. Clone copies this field explicitly because the base
    ''' Clone does not carry it over to the new instance.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds an empty set with the fixed schema. The SchemaChanged handlers are attached only
    ''' after InitClass has added the table, so that add runs no handler. From here on, removing a
    ''' table or relation makes the set rebind its fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket the schema setup so that the table and its constraint are
        ' set up as one unit.
        Me.BeginInit
        Me.InitClass
        ' One delegate is shared by the Tables and Relations collections. SchemaChanged acts only
        ' on removals, so tables or relations added later are not bound to any typed field by it.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Deserialization constructor. Passing false to the base constructor means this class builds
    ''' the schema and data itself instead of the base doing it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        ' In the binary format the tables are already in place when control reaches here, so only
        ' the table field is rebound and the XML path below is skipped by the Return.
        ' InitVars(false) leaves the column fields alone, because the table's own deserialization
        ' constructor binds them.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            ' Here the handlers are attached before the early Return, so the binary path ends in
            ' the same state as the XML path further down.
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The schema travels as text under the "XmlSchema" entry. It must be applied before
        ' GetSerializationData loads any rows.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema the schema is first read into a plain DataSet and then moved across.
        ' This lets a typed M_ZaiHistoryDataTable take the place of the plain table of the same
        ' name.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' The schema text is parsed into a scratch DataSet first, so that the M_ZaiHistory
            ' table it describes can be rebuilt as a typed table before anything reaches this
            ' instance.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' If the incoming schema has no M_ZaiHistory table, none is added, and after InitVars
            ' the M_ZaiHistory property returns Nothing.
            If (Not (ds.Tables("M_ZaiHistory")) Is Nothing) Then
                ' The typed table must be added before the Merge. Otherwise Merge would add a
                ' plain DataTable under that name, and the cast in InitVars would throw
                ' InvalidCastException.
                MyBase.Tables.Add(New M_ZaiHistoryDataTable(ds.Tables("M_ZaiHistory")))
            End If
            ' Set-level settings come from the incoming schema, so they replace whatever InitClass
            ' would have chosen.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            ' EnforceConstraints is copied too. If the sender had turned constraint checks off,
            ' the four-column key is not enforced while the rows are merged and loaded below, and
            ' it stays unenforced until someone turns it back on.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add copies the columns and constraints into the empty
            ' typed table. Only after this do the column fields have anything to bind to.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Rebinds the table field and its column fields. Every typed row accessor depends on
            ' these fields, so they must be bound before any row is read.
            Me.InitVars
        Else
            ' Without included schema the text is applied directly to this instance, and no typed
            ' table is swapped in on this path.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Rows are loaded only now, after the schema exists. Reversing these steps would leave
        ' nowhere to put the data.
        Me.GetSerializationData(info, context)
        ' The handlers are attached last, so the table add during loading does not run
        ' SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        ' MyBase.Tables and Me.Tables are the same collection, because the Shadows Tables and
        ' Relations properties below return the base collections unchanged.
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property M_ZaiHistory() As M_ZaiHistoryDataTable
        Get
            ' Returns the bound field rather than looking the table up again. After Tables.Remove
            ' of the table, SchemaChanged has already run InitVars, so this returns Nothing.
            Return Me.tableM_ZaiHistory
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            ' The mode lives in _schemaSerializationMode. Incoming data is not judged by this
            ' value: the deserialization constructor and ReadXmlSerializable ask
            ' DetermineSchemaSerializationMode which mode the sender used.
            Return Me._schemaSerializationMode
        End Get
        Set
            ' Clone copies the mode to the new set through this setter, so a clone is serialized
            ' in the same mode as its original.
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            ' Returns the base collection unchanged, and its attribute hides it from designer
            ' serialization. Me.Tables and MyBase.Tables reach the same tables.
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            ' InitClass defines no relations, so this collection starts empty. Removing a relation
            ' added later still runs SchemaChanged and rebinds the fields.
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        ' Rebuilds the fixed schema through InitClass between BeginInit and EndInit. This is the
        ' same setup as the public constructor, but it does not attach the SchemaChanged handlers.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The cast holds because the base clone is an instance of this class. InitVars then binds
        ' the clone's table field and column fields to the M_ZaiHistory table found in the clone
        ' by name, so the clone's typed accessors work on the clone's own table.
        Dim cln As ZaiHistoryData = CType(MyBase.Clone,ZaiHistoryData)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False keeps designer code serialization from writing out the Tables
        ' collection. InitClass builds the table again whenever the set is created.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Likewise for Relations, which InitClass leaves empty.
        Return false
    End Function
    
    ''' <summary>
    ''' Reads this data set back from XML. Any earlier content is discarded, because the
    ''' IncludeSchema branch calls Reset before reading.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' The branch follows the incoming document. DetermineSchemaSerializationMode reads from
        ' the reader the mode the writer used, whatever this instance's own
        ' SchemaSerializationMode is.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset drops the existing tables and relations. Without it, the M_ZaiHistory table
            ' added below would clash with the one InitClass created.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' The whole document, both schema and rows, goes into a plain DataSet first. Its
            ' M_ZaiHistory table is then re-created as the typed table, as in the deserialization
            ' constructor.
            ds.ReadXml(reader)
            ' As in the deserialization constructor, a document with no M_ZaiHistory table leaves
            ' the set without one after Reset, and the M_ZaiHistory property returns Nothing once
            ' InitVars has run.
            If (Not (ds.Tables("M_ZaiHistory")) Is Nothing) Then
                MyBase.Tables.Add(New M_ZaiHistoryDataTable(ds.Tables("M_ZaiHistory")))
            End If
            ' Set-level settings come from the document. Reading one whose DataSetName differs
            ' leaves this set with that name in place of TypeDataSetId.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' The typed table must already be in Tables here so that the merged rows land in it
            ' and the cast in InitVars holds.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Binds the table field and the column fields to the typed table just merged, before
            ' any caller reads a row through them.
            Me.InitVars
        Else
            ' Here the reader's content goes straight into the existing schema, so the typed table
            ' from InitClass stays in place. InitVars then rebinds the fields in case ReadXml
            ' changed the columns.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' Writes this set's schema to a MemoryStream with WriteXmlSchema and parses it back into
        ' an XmlSchema object. GetTypedDataSetSchema and GetTypedTableSchema use the result both
        ' for their duplicate check and for registration.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinding is needed because the writer leaves the position at the end, and the reader
        ' would otherwise see an empty stream.
        stream.Position = 0
        ' With Nothing as the validation handler, a problem in the written schema surfaces as an
        ' exception from XmlSchema.Read rather than through a callback.
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        ' Default overload, used by every caller except the binary deserialization path. It
        ' rebinds the set's table field and also the table's column fields.
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' CType of a missing table gives Nothing without error, so a set without M_ZaiHistory
        ' simply ends with a Nothing field. Only a table of that name that belongs to another
        ' class makes the cast throw.
        Me.tableM_ZaiHistory = CType(MyBase.Tables("M_ZaiHistory"),M_ZaiHistoryDataTable)
        ' Pass False when the table has already bound its own column fields, as happens after
        ' binary deserialization.
        If (initTable = true) Then
            If (Not (Me.tableM_ZaiHistory) Is Nothing) Then
                ' Column fields are rebound only when a table was found. The table's own InitVars
                ' looks each column up by name.
                Me.tableM_ZaiHistory.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        ' Defaults of a new set: constraints enforced, schema included when serialized, and
        ' case-sensitive comparisons. The deserialization constructor and ReadXmlSerializable
        ' overwrite the set-level name, prefix, namespace, locale and both flags from the incoming
        ' data.
        Me.DataSetName = "ZaiHistoryData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The table object is put in the field before it is added, so the field and the Tables
        ' entry are the same object from the start and no InitVars call is needed here.
        Me.tableM_ZaiHistory = New M_ZaiHistoryDataTable()
        MyBase.Tables.Add(Me.tableM_ZaiHistory)
        ' Case-sensitive comparison also applies to the string key column JimushoID, so "A1" and
        ' "a1" count as different keys.
        Me.CaseSensitive = true
    End Sub
    
    ''' <summary>
    ''' Returning False keeps designer code serialization from writing the M_ZaiHistory property
    ''' out.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeM_ZaiHistory() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals rebind. For example, after Tables.Remove("M_ZaiHistory") the table field
        ' becomes Nothing instead of pointing at a table the set no longer holds. Added tables or
        ' relations do not run InitVars here.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' Returns the XML schema type for the set, as named in the XmlSchemaProvider attribute on
        ' the class. The type is a sequence holding one any element in the set's namespace. The
        ' full schema of a fresh instance is registered in xs unless an identical copy is already
        ' there.
        Dim ds As ZaiHistoryData = New ZaiHistoryData()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        ' The namespace is read from a fresh instance, whose Namespace InitClass never sets, so it
        ' does not follow a Namespace changed on some other instance.
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' An XmlSchemaSet can already hold schemas for this namespace, for example after an
        ' earlier call. The set's schemas are compared byte for byte with this one, and a match
        ' returns without adding a second copy.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' dsSchema is written to s1 once, before the loop. Each stored schema for the
                ' namespace is then written into s2 in turn.
                dsSchema.Write(s1)
                ' Schemas(namespace) returns every schema xs holds for that target namespace, so
                ' several candidates may be compared before one matches or the loop ends.
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' SetLength(0) empties the second buffer before each candidate is written, so
                    ' bytes left from a longer earlier candidate do not remain.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Schemas of different lengths cannot be equal, so only same-length ones are
                    ' compared byte by byte.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' The loop stops at the first differing byte. Reaching the end of s1 means
                        ' every byte matched.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Example: both streams are 2,000 bytes long and the first difference is
                        ' at byte index 1,499. The loop reads that byte and stops with s1.Position
                        ' at 1,500, which is not 2,000, so the next stored schema is tried.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' Both streams are closed in the Finally block, so they are released on the early
                ' Return as well.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when the namespace is new or no stored schema matched byte for byte.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Signature of the four typed row events of M_ZaiHistoryDataTable. Handlers receive the table
    ''' as sender and an M_ZaiHistoryRowChangeEvent carrying the row and the action.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub M_ZaiHistoryRowChangeEventHandler(ByVal sender As Object, ByVal e As M_ZaiHistoryRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class M_ZaiHistoryDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_ZaiHistoryRow)
        
        ''' <summary>
        ''' Typed table of change-history rows. The primary key is the four columns JimushoID,
        ''' NaibuID, SerialNumber and Renban, none of which may be null. All other columns accept
        ''' DBNull. Each column field is bound either by InitClass, for a new table, or by InitVars,
        ''' which finds existing columns by name.
        ''' </summary>
        Private columnJimushoID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column at index 1 and the second of the four key columns, so it never holds
        ''' DBNull.
        ''' </summary>
        Private columnNaibuID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column at index 2 and the third key column. AddM_ZaiHistoryRow passes
        ''' SerialNumber as its third value to match this position.
        ''' </summary>
        Private columnSerialNumber As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column at index 3 and the last key column. Two rows may share the first three
        ''' key values only if their Renban values differ.
        ''' </summary>
        Private columnRenban As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column at index 4, the first non-key column. It and every column after it accept
        ''' DBNull.
        ''' </summary>
        Private columnActionKbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column at index 5. It is a separate column from LastUpdateUserID at index 37, and
        ''' each has its own getter and null check.
        ''' </summary>
        Private columnUserID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Date column at index 6. It is read with a direct CType, not with a NullReplace method.
        ''' </summary>
        Private columnTimeStampDate As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column at index 7. AddM_ZaiHistoryRow takes it as its eighth value.
        ''' </summary>
        Private columnActionKinoKbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Boolean column at index 8, one of the three Boolean columns together with
        ''' IsZeigakuOverWrite at 40 and IsZeigakuDenpyoOmit at 41.
        ''' </summary>
        Private columnDeleteKbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column at index 9. It is read through NullReplace.NStr, unlike the Kbn columns
        ''' stored as Integer, such as KariKazeiKbn.
        ''' </summary>
        Private columnKessanKbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column at index 10. It is not part of the key, so several rows may carry the
        ''' same DenpyoNumber.
        ''' </summary>
        Private columnDenpyoNumber As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Date column at index 11, the second of the three Date columns at indexes 6, 11 and 38.
        ''' </summary>
        Private columnDenpyoDate As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column at index 12, the first of the eleven Kari-prefixed columns at indexes 12
        ''' to 22.
        ''' </summary>
        Private columnKariKamokuNaibuID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column at index 13 in the Kari group.
        ''' </summary>
        Private columnKariHojoNaibuID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column at index 14, the last of the three Integer NaibuID columns that open the
        ''' Kari group.
        ''' </summary>
        Private columnKariBumonNaibuID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Decimal column at index 15, the first of the four Decimal columns in the Kari group at
        ''' indexes 15 to 18.
        ''' </summary>
        Private columnKariKingaku As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Decimal column at index 16, read through NullReplace.NDec like the other amount columns.
        ''' </summary>
        Private columnKariHasseigaku As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Decimal column at index 17 in the Kari group.
        ''' </summary>
        Private columnKariKariUkeShohizei As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Decimal column at index 18, the last Decimal column of the Kari group.
        ''' </summary>
        Private columnKariKariBaraiShohizei As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column at index 19, the first of the two String Kbn columns placed before
        ''' KariKazeiKbn.
        ''' </summary>
        Private columnKariInputKbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column at index 20, stored as text, unlike KariKazeiKbn next to it.
        ''' </summary>
        Private columnKariZeiritsuKbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column at index 21, the only Kbn column stored as Integer on the Kari side.
        ''' </summary>
        Private columnKariKazeiKbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column at index 22, the last Kari-prefixed column. KashiKamokuNaibuID follows at
        ''' 23.
        ''' </summary>
        Private columnKariSeikyuKbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column at index 23, the first of the eleven Kashi-prefixed columns at indexes 23
        ''' to 33. That group repeats the Kari group's names and types in the same order.
        ''' </summary>
        Private columnKashiKamokuNaibuID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column at index 24, matching KariHojoNaibuID at 13.
        ''' </summary>
        Private columnKashiHojoNaibuID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column at index 25, matching KariBumonNaibuID at 14.
        ''' </summary>
        Private columnKashiBumonNaibuID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Decimal column at index 26, the first Kashi amount, matching KariKingaku at 15.
        ''' </summary>
        Private columnKashiKingaku As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Decimal column at index 27.
        ''' </summary>
        Private columnKashiHasseigaku As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Decimal column at index 28.
        ''' </summary>
        Private columnKashiKariUkeShohizei As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Decimal column at index 29, the last Decimal column of the Kashi group.
        ''' </summary>
        Private columnKashiKariBaraiShohizei As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column at index 30.
        ''' </summary>
        Private columnKashiInputKbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column at index 31.
        ''' </summary>
        Private columnKashiZeiritsuKbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column at index 32, the Kashi counterpart of KariKazeiKbn at 21.
        ''' </summary>
        Private columnKashiKazeiKbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column at index 33, the last Kashi-prefixed column.
        ''' </summary>
        Private columnKashiSeikyuKbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Decimal column at index 34, placed after both groups and carrying neither prefix.
        ''' </summary>
        Private columnKingaku As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column at index 35.
        ''' </summary>
        Private columnTekiyo As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Byte() column at index 36, the only array-typed column. Its typed getter casts directly
        ''' instead of using NullReplace.
        ''' </summary>
        Private columnRowVersion As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column at index 37.
        ''' </summary>
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Date column at index 38, the third Date column.
        ''' </summary>
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column at index 39.
        ''' </summary>
        Private columnTokureiName As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Boolean column at index 40.
        ''' </summary>
        Private columnIsZeigakuOverWrite As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Boolean column at index 41, the last column. AddM_ZaiHistoryRow takes it as its 42nd
        ''' value.
        ''' </summary>
        Private columnIsZeigakuDenpyoOmit As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Public constructor, used by the set's InitClass and by CreateInstance. It names the
        ''' table M_ZaiHistory, the name the set's InitVars looks up, and then builds all 42 columns
        ''' and the key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "M_ZaiHistory"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Builds an empty typed table that copies only the source table's name and settings. No
        ''' columns or rows are copied here, so the column fields stay Nothing until the caller
        ''' merges and calls InitVars. The source table must belong to a DataSet, because
        ''' table.DataSet is read in each comparison.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            ' The source table's name is kept. The callers in this file pass
            ' ds.Tables("M_ZaiHistory"), so the name is M_ZaiHistory there.
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only where the source table
            ' differs from its own data set. Otherwise the typed table keeps inheriting them from
            ' the set it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                ' Example: a source table with CaseSensitive False inside a set with CaseSensitive
                ' True gets False here. If both are True, nothing is set, and the typed table
                ' follows the set it is added to.
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture name strings, not by object reference.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Namespace follows the same rule: it is copied only when the source table's namespace
            ' differs from its set's.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied whether they differ or not.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' Binary deserialization of the table: the base constructor restores the columns and
            ' rows from info, and InitVars binds each column field by name to what was restored. A
            ' column missing from the stream leaves its field Nothing.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JimushoIDColumn() As Global.System.Data.DataColumn
            Get
                ' Each Column property returns its bound field. M_ZaiHistoryRow calls these on
                ' every access to get the column name.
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
        Public ReadOnly Property SerialNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerialNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RenbanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRenban
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ActionKbnColumn() As Global.System.Data.DataColumn
            Get
                ' If InitVars left this field Nothing, the row's ActionKbn getter fails with
                ' NullReferenceException inside its Try. That exception passes through, because
                ' the Catch handles only InvalidCastException.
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
        Public ReadOnly Property TimeStampDateColumn() As Global.System.Data.DataColumn
            Get
                ' One of the three Date columns. Callers that need to tell DBNull apart from a
                ' date read NTimeStampDate or IsTimeStampDateNull through the row, not the value
                ' behind this column directly.
                Return Me.columnTimeStampDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ActionKinoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActionKinoKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DeleteKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeleteKbn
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
        Public ReadOnly Property DenpyoNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDenpyoNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DenpyoDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDenpyoDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariKamokuNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                ' The Kari and Kashi groups each expose eleven Column properties in the same
                ' order, so the Kashi column for a Kari one is the one 11 positions later, for
                ' example index 12 and index 23.
                Return Me.columnKariKamokuNaibuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariHojoNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariHojoNaibuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariBumonNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariBumonNaibuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariKingaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariHasseigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariHasseigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariKariUkeShohizeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariKariUkeShohizei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariKariBaraiShohizeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariKariBaraiShohizei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariInputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariInputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariZeiritsuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariZeiritsuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariKazeiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariKazeiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariSeikyuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariSeikyuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiKamokuNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiKamokuNaibuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiHojoNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiHojoNaibuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiBumonNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiBumonNaibuID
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
        Public ReadOnly Property KashiHasseigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiHasseigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiKariUkeShohizeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiKariUkeShohizei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiKariBaraiShohizeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiKariBaraiShohizei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiInputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiInputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiZeiritsuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiZeiritsuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiKazeiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiKazeiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiSeikyuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiSeikyuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKingaku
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
        Public ReadOnly Property RowVersionColumn() As Global.System.Data.DataColumn
            Get
                ' The RowVersion column holds Byte() values. It is the only column whose type is
                ' an array.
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokureiNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokureiName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsZeigakuOverWriteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsZeigakuOverWrite
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsZeigakuDenpyoOmitColumn() As Global.System.Data.DataColumn
            Get
                ' Last of the 42 Column properties. Its index, 41, equals Columns.Count minus one
                ' for a table built by InitClass.
                Return Me.columnIsZeigakuDenpyoOmit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count also counts rows marked Deleted that have not yet been accepted.
                ' Reading values from such a row through Item throws
                ' DeletedRowInaccessibleException.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_ZaiHistoryRow
            Get
                ' The index runs from 0 to Count - 1, and an index outside that range throws. The
                ' cast holds because every row of this table is made by NewRowFromBuilder.
                Return CType(Me.Rows(index),M_ZaiHistoryRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the base RowChanging, RowChanged, RowDeleting and RowDeleted
        ''' events. The On overrides below raise each one after the base event has fired.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_ZaiHistoryRowChanging As M_ZaiHistoryRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_ZaiHistoryRowChanged As M_ZaiHistoryRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_ZaiHistoryRowDeleting As M_ZaiHistoryRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_ZaiHistoryRowDeleted As M_ZaiHistoryRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_ZaiHistoryRow(ByVal row As M_ZaiHistoryRow)
            ' The row must come from this table's NewM_ZaiHistoryRow and must not be in another
            ' table already, or Rows.Add throws. Key and null checks run here, as in the other
            ' overload.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_ZaiHistoryRow( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal SerialNumber As Integer,  _
                    ByVal Renban As Integer,  _
                    ByVal ActionKbn As String,  _
                    ByVal UserID As String,  _
                    ByVal TimeStampDate As Date,  _
                    ByVal ActionKinoKbn As String,  _
                    ByVal DeleteKbn As Boolean,  _
                    ByVal KessanKbn As String,  _
                    ByVal DenpyoNumber As Integer,  _
                    ByVal DenpyoDate As Date,  _
                    ByVal KariKamokuNaibuID As Integer,  _
                    ByVal KariHojoNaibuID As Integer,  _
                    ByVal KariBumonNaibuID As Integer,  _
                    ByVal KariKingaku As Decimal,  _
                    ByVal KariHasseigaku As Decimal,  _
                    ByVal KariKariUkeShohizei As Decimal,  _
                    ByVal KariKariBaraiShohizei As Decimal,  _
                    ByVal KariInputKbn As String,  _
                    ByVal KariZeiritsuKbn As String,  _
                    ByVal KariKazeiKbn As Integer,  _
                    ByVal KariSeikyuKbn As String,  _
                    ByVal KashiKamokuNaibuID As Integer,  _
                    ByVal KashiHojoNaibuID As Integer,  _
                    ByVal KashiBumonNaibuID As Integer,  _
                    ByVal KashiKingaku As Decimal,  _
                    ByVal KashiHasseigaku As Decimal,  _
                    ByVal KashiKariUkeShohizei As Decimal,  _
                    ByVal KashiKariBaraiShohizei As Decimal,  _
                    ByVal KashiInputKbn As String,  _
                    ByVal KashiZeiritsuKbn As String,  _
                    ByVal KashiKazeiKbn As Integer,  _
                    ByVal KashiSeikyuKbn As String,  _
                    ByVal Kingaku As Decimal,  _
                    ByVal Tekiyo As String,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date,  _
                    ByVal TokureiName As String,  _
                    ByVal IsZeigakuOverWrite As Boolean,  _
                    ByVal IsZeigakuDenpyoOmit As Boolean) As M_ZaiHistoryRow
            ' NewRow goes through NewRowFromBuilder, so the cast to M_ZaiHistoryRow holds and the
            ' row starts Detached.
            Dim rowM_ZaiHistoryRow As M_ZaiHistoryRow = CType(Me.NewRow,M_ZaiHistoryRow)
            ' The values are matched to columns by position, so their order must match the order
            ' in which InitClass adds the columns. For example, the third value, SerialNumber,
            ' goes into column index 2. Inserting a column in InitClass without updating this
            ' array shifts every later value.
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, SerialNumber, Renban, ActionKbn, UserID, TimeStampDate, ActionKinoKbn, DeleteKbn, KessanKbn, DenpyoNumber, DenpyoDate, KariKamokuNaibuID, KariHojoNaibuID, KariBumonNaibuID, KariKingaku, KariHasseigaku, KariKariUkeShohizei, KariKariBaraiShohizei, KariInputKbn, KariZeiritsuKbn, KariKazeiKbn, KariSeikyuKbn, KashiKamokuNaibuID, KashiHojoNaibuID, KashiBumonNaibuID, KashiKingaku, KashiHasseigaku, KashiKariUkeShohizei, KashiKariBaraiShohizei, KashiInputKbn, KashiZeiritsuKbn, KashiKazeiKbn, KashiSeikyuKbn, Kingaku, Tekiyo, RowVersion, LastUpdateUserID, LastUpdateTime, TokureiName, IsZeigakuOverWrite, IsZeigakuDenpyoOmit}
            ' ItemArray assigns all 42 values in one call. Because every parameter is typed, the
            ' Date, Integer, Decimal and Boolean columns always receive a value here, so this
            ' overload cannot leave them DBNull. Use NewM_ZaiHistoryRow with the Set Null methods
            ' when a column must stay empty.
            rowM_ZaiHistoryRow.ItemArray = columnValuesArray
            ' With enforcement on, a row whose four key values match an existing row throws
            ' ConstraintException. A row whose JimushoID is Nothing throws NoNullAllowedException,
            ' and either way the row is not added.
            Me.Rows.Add(rowM_ZaiHistoryRow)
            ' The returned row is the one the table now holds. Setting its properties changes the
            ' table's data and raises the typed change events.
            Return rowM_ZaiHistoryRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuIDSerialNumberRenban(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal SerialNumber As Integer, ByVal Renban As Integer) As M_ZaiHistoryRow
            ' Values go in primary-key order: JimushoID, NaibuID, SerialNumber, Renban.
            ' FindByJimushoIDNaibuIDSerialNumberRenban("J01", 5, 100, 1) returns the row with
            ' exactly that key, or Nothing when there is none. With CaseSensitive True, "j01" does
            ' not find a row stored under "J01".
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID, SerialNumber, Renban}),M_ZaiHistoryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' MyBase.Clone creates the new table through CreateInstance, so the cast holds, and
            ' gives it this table's structure without any rows. InitVars then binds the clone's
            ' column fields to the clone's own columns.
            Dim cln As M_ZaiHistoryDataTable = CType(MyBase.Clone,M_ZaiHistoryDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Used by the base table when it needs a new instance of the same class, as in Clone.
            ' Returning the typed class keeps copies typed.
            Return New M_ZaiHistoryDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Looks each column up by name, so the fields bind even if the columns arrived in
            ' another position. A name that is absent leaves its field Nothing. These names must
            ' stay equal to the names InitClass gives the columns.
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnSerialNumber = MyBase.Columns("SerialNumber")
            Me.columnRenban = MyBase.Columns("Renban")
            Me.columnActionKbn = MyBase.Columns("ActionKbn")
            Me.columnUserID = MyBase.Columns("UserID")
            Me.columnTimeStampDate = MyBase.Columns("TimeStampDate")
            Me.columnActionKinoKbn = MyBase.Columns("ActionKinoKbn")
            Me.columnDeleteKbn = MyBase.Columns("DeleteKbn")
            Me.columnKessanKbn = MyBase.Columns("KessanKbn")
            Me.columnDenpyoNumber = MyBase.Columns("DenpyoNumber")
            Me.columnDenpyoDate = MyBase.Columns("DenpyoDate")
            Me.columnKariKamokuNaibuID = MyBase.Columns("KariKamokuNaibuID")
            Me.columnKariHojoNaibuID = MyBase.Columns("KariHojoNaibuID")
            Me.columnKariBumonNaibuID = MyBase.Columns("KariBumonNaibuID")
            Me.columnKariKingaku = MyBase.Columns("KariKingaku")
            Me.columnKariHasseigaku = MyBase.Columns("KariHasseigaku")
            Me.columnKariKariUkeShohizei = MyBase.Columns("KariKariUkeShohizei")
            Me.columnKariKariBaraiShohizei = MyBase.Columns("KariKariBaraiShohizei")
            Me.columnKariInputKbn = MyBase.Columns("KariInputKbn")
            Me.columnKariZeiritsuKbn = MyBase.Columns("KariZeiritsuKbn")
            Me.columnKariKazeiKbn = MyBase.Columns("KariKazeiKbn")
            Me.columnKariSeikyuKbn = MyBase.Columns("KariSeikyuKbn")
            Me.columnKashiKamokuNaibuID = MyBase.Columns("KashiKamokuNaibuID")
            Me.columnKashiHojoNaibuID = MyBase.Columns("KashiHojoNaibuID")
            Me.columnKashiBumonNaibuID = MyBase.Columns("KashiBumonNaibuID")
            Me.columnKashiKingaku = MyBase.Columns("KashiKingaku")
            Me.columnKashiHasseigaku = MyBase.Columns("KashiHasseigaku")
            Me.columnKashiKariUkeShohizei = MyBase.Columns("KashiKariUkeShohizei")
            Me.columnKashiKariBaraiShohizei = MyBase.Columns("KashiKariBaraiShohizei")
            Me.columnKashiInputKbn = MyBase.Columns("KashiInputKbn")
            Me.columnKashiZeiritsuKbn = MyBase.Columns("KashiZeiritsuKbn")
            Me.columnKashiKazeiKbn = MyBase.Columns("KashiKazeiKbn")
            Me.columnKashiSeikyuKbn = MyBase.Columns("KashiSeikyuKbn")
            Me.columnKingaku = MyBase.Columns("Kingaku")
            Me.columnTekiyo = MyBase.Columns("Tekiyo")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
            Me.columnTokureiName = MyBase.Columns("TokureiName")
            Me.columnIsZeigakuOverWrite = MyBase.Columns("IsZeigakuOverWrite")
            Me.columnIsZeigakuDenpyoOmit = MyBase.Columns("IsZeigakuDenpyoOmit")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Each column is created with no default value and mapped as an XML element. The order
            ' of these adds fixes each column's index, from JimushoID at 0 to IsZeigakuDenpyoOmit
            ' at 41, and AddM_ZaiHistoryRow relies on that order.
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnSerialNumber = New Global.System.Data.DataColumn("SerialNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerialNumber)
            Me.columnRenban = New Global.System.Data.DataColumn("Renban", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRenban)
            Me.columnActionKbn = New Global.System.Data.DataColumn("ActionKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActionKbn)
            Me.columnUserID = New Global.System.Data.DataColumn("UserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserID)
            ' First Date column, index 6. With no default value, a row made by NewM_ZaiHistoryRow
            ' holds DBNull here until it is set.
            Me.columnTimeStampDate = New Global.System.Data.DataColumn("TimeStampDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeStampDate)
            Me.columnActionKinoKbn = New Global.System.Data.DataColumn("ActionKinoKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActionKinoKbn)
            ' Boolean column, index 8. A new row holds DBNull here, which is neither True nor
            ' False.
            Me.columnDeleteKbn = New Global.System.Data.DataColumn("DeleteKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeleteKbn)
            Me.columnKessanKbn = New Global.System.Data.DataColumn("KessanKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKessanKbn)
            Me.columnDenpyoNumber = New Global.System.Data.DataColumn("DenpyoNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDenpyoNumber)
            Me.columnDenpyoDate = New Global.System.Data.DataColumn("DenpyoDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDenpyoDate)
            ' Start of the Kari group at index 12. Its eleven columns are added in the order the
            ' Kashi group repeats from index 23.
            Me.columnKariKamokuNaibuID = New Global.System.Data.DataColumn("KariKamokuNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariKamokuNaibuID)
            Me.columnKariHojoNaibuID = New Global.System.Data.DataColumn("KariHojoNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariHojoNaibuID)
            Me.columnKariBumonNaibuID = New Global.System.Data.DataColumn("KariBumonNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariBumonNaibuID)
            Me.columnKariKingaku = New Global.System.Data.DataColumn("KariKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariKingaku)
            Me.columnKariHasseigaku = New Global.System.Data.DataColumn("KariHasseigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariHasseigaku)
            Me.columnKariKariUkeShohizei = New Global.System.Data.DataColumn("KariKariUkeShohizei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariKariUkeShohizei)
            Me.columnKariKariBaraiShohizei = New Global.System.Data.DataColumn("KariKariBaraiShohizei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariKariBaraiShohizei)
            Me.columnKariInputKbn = New Global.System.Data.DataColumn("KariInputKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariInputKbn)
            Me.columnKariZeiritsuKbn = New Global.System.Data.DataColumn("KariZeiritsuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariZeiritsuKbn)
            Me.columnKariKazeiKbn = New Global.System.Data.DataColumn("KariKazeiKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariKazeiKbn)
            Me.columnKariSeikyuKbn = New Global.System.Data.DataColumn("KariSeikyuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariSeikyuKbn)
            ' Start of the Kashi group at index 23, in the same order and with the same types as
            ' the Kari group.
            Me.columnKashiKamokuNaibuID = New Global.System.Data.DataColumn("KashiKamokuNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiKamokuNaibuID)
            Me.columnKashiHojoNaibuID = New Global.System.Data.DataColumn("KashiHojoNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiHojoNaibuID)
            Me.columnKashiBumonNaibuID = New Global.System.Data.DataColumn("KashiBumonNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiBumonNaibuID)
            Me.columnKashiKingaku = New Global.System.Data.DataColumn("KashiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiKingaku)
            Me.columnKashiHasseigaku = New Global.System.Data.DataColumn("KashiHasseigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiHasseigaku)
            Me.columnKashiKariUkeShohizei = New Global.System.Data.DataColumn("KashiKariUkeShohizei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiKariUkeShohizei)
            Me.columnKashiKariBaraiShohizei = New Global.System.Data.DataColumn("KashiKariBaraiShohizei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiKariBaraiShohizei)
            Me.columnKashiInputKbn = New Global.System.Data.DataColumn("KashiInputKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiInputKbn)
            Me.columnKashiZeiritsuKbn = New Global.System.Data.DataColumn("KashiZeiritsuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiZeiritsuKbn)
            Me.columnKashiKazeiKbn = New Global.System.Data.DataColumn("KashiKazeiKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiKazeiKbn)
            Me.columnKashiSeikyuKbn = New Global.System.Data.DataColumn("KashiSeikyuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiSeikyuKbn)
            ' Kingaku at index 34 is added after both groups, and the remaining seven columns
            ' follow it.
            Me.columnKingaku = New Global.System.Data.DataColumn("Kingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku)
            Me.columnTekiyo = New Global.System.Data.DataColumn("Tekiyo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyo)
            ' RowVersion is typed Byte(). AddM_ZaiHistoryRow takes it as an array parameter at
            ' position 36.
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            Me.columnTokureiName = New Global.System.Data.DataColumn("TokureiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokureiName)
            Me.columnIsZeigakuOverWrite = New Global.System.Data.DataColumn("IsZeigakuOverWrite", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsZeigakuOverWrite)
            ' The last column, index 41. Any column added after it would also need a value
            ' appended to the array in AddM_ZaiHistoryRow.
            Me.columnIsZeigakuDenpyoOmit = New Global.System.Data.DataColumn("IsZeigakuDenpyoOmit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsZeigakuDenpyoOmit)
            ' The final argument True makes this unique constraint the primary key, which
            ' Rows.Find uses in FindByJimushoIDNaibuIDSerialNumberRenban.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID, Me.columnSerialNumber, Me.columnRenban}, true))
            ' Only the key columns reject DBNull. Every other column may be null, which is why the
            ' Is...Null and Set...Null pairs exist for those columns only.
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            Me.columnSerialNumber.AllowDBNull = false
            Me.columnRenban.AllowDBNull = false
            ' The table's own CaseSensitive is set explicitly, so it stays True even inside a set
            ' whose CaseSensitive differs. Key values in Find and in the unique constraint are
            ' compared with case.
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewM_ZaiHistoryRow() As M_ZaiHistoryRow
            ' The new row is Detached, and every column holds DBNull because no column has a
            ' default value. All four key columns must be set before the row is passed to
            ' AddM_ZaiHistoryRow.
            Return CType(Me.NewRow,M_ZaiHistoryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base table calls this for every row it creates, so every row in this table is an
            ' M_ZaiHistoryRow and the casts in the event overrides hold.
            Return New M_ZaiHistoryRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Reports the typed row class to the base table, so row arrays the base builds for
            ' this table are typed as M_ZaiHistoryRow.
            Return GetType(M_ZaiHistoryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call runs first, so the untyped RowChanged event fires before the typed
            ' one. The typed event data is built only when a handler is attached.
            MyBase.OnRowChanged(e)
            If (Not (Me.M_ZaiHistoryRowChangedEvent) Is Nothing) Then
                RaiseEvent M_ZaiHistoryRowChanged(Me, New M_ZaiHistoryRowChangeEvent(CType(e.Row,M_ZaiHistoryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same order for RowChanging. A handler that throws here cancels the change, as with
            ' the base event.
            MyBase.OnRowChanging(e)
            If (Not (Me.M_ZaiHistoryRowChangingEvent) Is Nothing) Then
                RaiseEvent M_ZaiHistoryRowChanging(Me, New M_ZaiHistoryRowChangeEvent(CType(e.Row,M_ZaiHistoryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fires after the row is marked Deleted, so a handler reading the row's current values
            ' through the typed properties throws DeletedRowInaccessibleException.
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_ZaiHistoryRowDeletedEvent) Is Nothing) Then
                RaiseEvent M_ZaiHistoryRowDeleted(Me, New M_ZaiHistoryRowChangeEvent(CType(e.Row,M_ZaiHistoryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fires before the row is marked Deleted, so current values can still be read here
            ' through the typed properties.
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_ZaiHistoryRowDeletingEvent) Is Nothing) Then
                RaiseEvent M_ZaiHistoryRowDeleting(Me, New M_ZaiHistoryRowChangeEvent(CType(e.Row,M_ZaiHistoryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_ZaiHistoryRow(ByVal row As M_ZaiHistoryRow)
            ' Rows.Remove takes the row out at once and leaves it Detached. Row.Delete, by
            ' contrast, keeps the row as Deleted until AcceptChanges.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Schema type for the table when it is serialized on its own, as named in the
            ' XmlSchemaProvider attribute on the class. It describes a sequence of any XML Schema
            ' elements followed by one diffgram element, with fixed attributes naming the set's
            ' namespace and the typed table class, and it registers the whole data set schema in
            ' xs.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A temporary ZaiHistoryData supplies the namespace and the schema. The table's
            ' definition is part of that data set schema, so no separate table-only schema is
            ' written.
            Dim ds As ZaiHistoryData = New ZaiHistoryData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue permits any number of leading elements,
            ' including none, and Lax validates them only where a schema is known.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The diffgram element is required exactly once.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' FixedValue ties the namespace attribute to the Namespace of a fresh set, which
            ' InitClass leaves unset.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' Naming the typed table here lets the reading side map the content back to
            ' M_ZaiHistoryDataTable.
            attribute2.FixedValue = "M_ZaiHistoryDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Same duplicate check as in GetTypedDataSetSchema. The data set schema is added to xs
            ' only if no byte-identical schema for its namespace is already there.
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
            ' dsSchema, the whole data set schema, is what gets added here, not a schema for this
            ' table alone.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class M_ZaiHistoryRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed row. Each column has two properties: an N-prefixed Object property that passes
        ''' DBNull through as is, and a typed property. Every property looks its column up by name
        ''' on each access.
        ''' </summary>
        Private tableM_ZaiHistory As M_ZaiHistoryDataTable
        
        ''' <summary>
        ''' The constructor is Friend and takes a DataRowBuilder, so code outside this assembly gets
        ''' rows only through NewM_ZaiHistoryRow or the value overload of AddM_ZaiHistoryRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' This cast holds because rows are created only through NewRowFromBuilder, which
            ' always supplies an M_ZaiHistoryDataTable.
            Me.tableM_ZaiHistory = CType(Me.Table,M_ZaiHistoryDataTable)
        End Sub
        
        ''' <summary>
        ''' The N-prefixed properties read and write the raw column value as Object, so DBNull comes
        ''' back as DBNull.Value. A value that does not fit the column's type fails in the DataRow
        ''' indexer, not here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_ZaiHistory.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiHistory.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Key column. The getter has no exception handling because the column cannot hold DBNull.
        ''' Changing the value changes the primary key, and a collision with another row throws
        ''' ConstraintException.
        ''' </summary>
        Public Property JimushoID() As String
            Get
                ' The value goes through NullReplace.NStr and not through a direct cast.
                Return NullReplace.NStr(Me(Me.tableM_ZaiHistory.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_ZaiHistory.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to the second key column. Writing DBNull.Value here conflicts with
        ''' AllowDBNull = False on that column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_ZaiHistory.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiHistory.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Second key column, read through NullReplace.NInt with no Try. On a row already in the
        ''' table, setting it changes the row's key, and the new four-value combination must not
        ''' match any other row's key.
        ''' </summary>
        Public Property NaibuID() As Integer
            Get
                Return NullReplace.NInt(Me(Me.tableM_ZaiHistory.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_ZaiHistory.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to SerialNumber, the third key column, at index 2.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSerialNumber() As Object
            Get
                Return Me(Me.tableM_ZaiHistory.SerialNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiHistory.SerialNumberColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Example: changing SerialNumber from 100 to 101 on the row keyed ("J01", 5, 100, 1) fails
        ''' with ConstraintException if a row keyed ("J01", 5, 101, 1) already exists. On a Detached
        ''' row the check waits until the row is added.
        ''' </summary>
        Public Property SerialNumber() As Integer
            Get
                Return NullReplace.NInt(Me(Me.tableM_ZaiHistory.SerialNumberColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_ZaiHistory.SerialNumberColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to Renban, the last key column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRenban() As Object
            Get
                Return Me(Me.tableM_ZaiHistory.RenbanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiHistory.RenbanColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Rows that share JimushoID, NaibuID and SerialNumber differ only by Renban, so each of
        ''' them must carry its own value here.
        ''' </summary>
        Public Property Renban() As Integer
            Get
                Return NullReplace.NInt(Me(Me.tableM_ZaiHistory.RenbanColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_ZaiHistory.RenbanColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to ActionKbn at index 4. Writing DBNull.Value here has the same effect as
        ''' SetActionKbnNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NActionKbn() As Object
            Get
                Return Me(Me.tableM_ZaiHistory.ActionKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiHistory.ActionKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The typed non-key getters wrap only InvalidCastException, rethrowing it as
        ''' StrongTypingException with the original exception kept as the inner exception. The
        ''' message names the table and column. Any other exception passes through unchanged.
        ''' </summary>
        Public Property ActionKbn() As String
            Get
                ' The column name comes from the table's ActionKbnColumn on every call, and the
                ' value from the current row version through the indexer.
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiHistory.ActionKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiHistory' にある列 'ActionKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiHistory.ActionKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to UserID at index 5.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUserID() As Object
            Get
                Return Me(Me.tableM_ZaiHistory.UserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiHistory.UserIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read through NullReplace.NStr inside a Try like ActionKbn's. When a missing value must
        ''' be told apart from an empty one, check IsUserIDNull first, because this getter hands
        ''' back whatever NStr makes of DBNull.
        ''' </summary>
        Public Property UserID() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiHistory.UserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiHistory' にある列 'UserID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiHistory.UserIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Use this when DBNull is possible. It returns DBNull.Value instead of passing through the
        ''' CType that the typed TimeStampDate getter uses.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTimeStampDate() As Object
            Get
                Return Me(Me.tableM_ZaiHistory.TimeStampDateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiHistory.TimeStampDateColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Date cannot hold DBNull, so the CType on a null value throws InvalidCastException, and
        ''' the caller sees StrongTypingException. Check IsTimeStampDateNull first, or read
        ''' NTimeStampDate.
        ''' </summary>
        Public Property TimeStampDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_ZaiHistory.TimeStampDateColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiHistory' にある列 'TimeStampDate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiHistory.TimeStampDateColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to ActionKinoKbn at index 7.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NActionKinoKbn() As Object
            Get
                Return Me(Me.tableM_ZaiHistory.ActionKinoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiHistory.ActionKinoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same String pattern as ActionKbn. Setting it on a row already in the table raises
        ''' RowChanging and RowChanged with the Change action.
        ''' </summary>
        Public Property ActionKinoKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiHistory.ActionKinoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiHistory' にある列 'ActionKinoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiHistory.ActionKinoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to DeleteKbn. DBNull, True and False are three distinct stored states here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDeleteKbn() As Object
            Get
                Return Me(Me.tableM_ZaiHistory.DeleteKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiHistory.DeleteKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Booleans go through NullReplace.NBool, so only an InvalidCastException from that call
        ''' becomes StrongTypingException.
        ''' </summary>
        Public Property DeleteKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_ZaiHistory.DeleteKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiHistory' にある列 'DeleteKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiHistory.DeleteKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to KessanKbn at index 9.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKessanKbn() As Object
            Get
                Return Me(Me.tableM_ZaiHistory.KessanKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiHistory.KessanKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column read through NStr. A value compared with a code must be compared as text,
        ''' since the column stores a String.
        ''' </summary>
        Public Property KessanKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiHistory.KessanKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiHistory' にある列 'KessanKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiHistory.KessanKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to DenpyoNumber. DBNull.Value comes back as is, without NullReplace.NInt.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDenpyoNumber() As Object
            Get
                Return Me(Me.tableM_ZaiHistory.DenpyoNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiHistory.DenpyoNumberColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer columns go through NullReplace.NInt. The same pattern applies to every Integer
        ''' column of the row.
        ''' </summary>
        Public Property DenpyoNumber() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_ZaiHistory.DenpyoNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiHistory' にある列 'DenpyoNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiHistory.DenpyoNumberColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to DenpyoDate. This is the way to read it without risking
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDenpyoDate() As Object
            Get
                Return Me(Me.tableM_ZaiHistory.DenpyoDateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiHistory.DenpyoDateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DenpyoDate() As Date
            Get
                Try 
                    ' As with TimeStampDate, a null DenpyoDate surfaces as StrongTypingException.
                    ' Check IsDenpyoDateNull before reading.
                    Return CType(Me(Me.tableM_ZaiHistory.DenpyoDateColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiHistory' にある列 'DenpyoDate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiHistory.DenpyoDateColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to KariKamokuNaibuID at index 12.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKamokuNaibuID() As Object
            Get
                Return Me(Me.tableM_ZaiHistory.KariKamokuNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiHistory.KariKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' First Kari NaibuID column, read through NullReplace.NInt like DenpyoNumber. It is not
        ''' part of the key, so changing it never raises ConstraintException.
        ''' </summary>
        Public Property KariKamokuNaibuID() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_ZaiHistory.KariKamokuNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiHistory' にある列 'KariKamokuNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiHistory.KariKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariHojoNaibuID() As Object
            Get
                Return Me(Me.tableM_ZaiHistory.KariHojoNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiHistory.KariHojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer column at index 13, read through NullReplace.NInt.
        ''' </summary>
        Public Property KariHojoNaibuID() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_ZaiHistory.KariHojoNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiHistory' にある列 'KariHojoNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiHistory.KariHojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariBumonNaibuID() As Object
            Get
                Return Me(Me.tableM_ZaiHistory.KariBumonNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiHistory.KariBumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer column at index 14, the last NaibuID column of the Kari group.
        ''' </summary>
        Public Property KariBumonNaibuID() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_ZaiHistory.KariBumonNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiHistory' にある列 'KariBumonNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiHistory.KariBumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKingaku() As Object
            Get
                Return Me(Me.tableM_ZaiHistory.KariKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiHistory.KariKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal amount columns go through NullReplace.NDec. The same pattern applies to every
        ''' Decimal column of the row.
        ''' </summary>
        Public Property KariKingaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_ZaiHistory.KariKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiHistory' にある列 'KariKingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiHistory.KariKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariHasseigaku() As Object
            Get
                Return Me(Me.tableM_ZaiHistory.KariHasseigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiHistory.KariHasseigakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal column at index 16, read through NullReplace.NDec like KariKingaku.
        ''' </summary>
        Public Property KariHasseigaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_ZaiHistory.KariHasseigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiHistory' にある列 'KariHasseigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiHistory.KariHasseigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKariUkeShohizei() As Object
            Get
                Return Me(Me.tableM_ZaiHistory.KariKariUkeShohizeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiHistory.KariKariUkeShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal column at index 17. Use IsKariKariUkeShohizeiNull when a missing amount must not
        ''' be treated as a number.
        ''' </summary>
        Public Property KariKariUkeShohizei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_ZaiHistory.KariKariUkeShohizeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiHistory' にある列 'KariKariUkeShohizei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiHistory.KariKariUkeShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKariBaraiShohizei() As Object
            Get
                Return Me(Me.tableM_ZaiHistory.KariKariBaraiShohizeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiHistory.KariKariBaraiShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal column at index 18, the last Kari amount.
        ''' </summary>
        Public Property KariKariBaraiShohizei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_ZaiHistory.KariKariBaraiShohizeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiHistory' にある列 'KariKariBaraiShohizei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiHistory.KariKariBaraiShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariInputKbn() As Object
            Get
                Return Me(Me.tableM_ZaiHistory.KariInputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiHistory.KariInputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column at index 19, read through NullReplace.NStr.
        ''' </summary>
        Public Property KariInputKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiHistory.KariInputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiHistory' にある列 'KariInputKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiHistory.KariInputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariZeiritsuKbn() As Object
            Get
                Return Me(Me.tableM_ZaiHistory.KariZeiritsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiHistory.KariZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column at index 20. It holds text even though KariKazeiKbn beside it is an
        ''' Integer.
        ''' </summary>
        Public Property KariZeiritsuKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiHistory.KariZeiritsuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiHistory' にある列 'KariZeiritsuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiHistory.KariZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbn() As Object
            Get
                Return Me(Me.tableM_ZaiHistory.KariKazeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiHistory.KariKazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer column at index 21, read through NullReplace.NInt. Assigning a String to it
        ''' would need a conversion in the DataRow indexer.
        ''' </summary>
        Public Property KariKazeiKbn() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_ZaiHistory.KariKazeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiHistory' にある列 'KariKazeiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiHistory.KariKazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariSeikyuKbn() As Object
            Get
                Return Me(Me.tableM_ZaiHistory.KariSeikyuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiHistory.KariSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column at index 22, the last Kari-prefixed property.
        ''' </summary>
        Public Property KariSeikyuKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiHistory.KariSeikyuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiHistory' にある列 'KariSeikyuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiHistory.KariSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKamokuNaibuID() As Object
            Get
                Return Me(Me.tableM_ZaiHistory.KashiKamokuNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiHistory.KashiKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Kashi counterpart of KariKamokuNaibuID, at index 23.
        ''' </summary>
        Public Property KashiKamokuNaibuID() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_ZaiHistory.KashiKamokuNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiHistory' にある列 'KashiKamokuNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiHistory.KashiKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiHojoNaibuID() As Object
            Get
                Return Me(Me.tableM_ZaiHistory.KashiHojoNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiHistory.KashiHojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Kashi counterpart of KariHojoNaibuID, at index 24.
        ''' </summary>
        Public Property KashiHojoNaibuID() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_ZaiHistory.KashiHojoNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiHistory' にある列 'KashiHojoNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiHistory.KashiHojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiBumonNaibuID() As Object
            Get
                Return Me(Me.tableM_ZaiHistory.KashiBumonNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiHistory.KashiBumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Kashi counterpart of KariBumonNaibuID, at index 25.
        ''' </summary>
        Public Property KashiBumonNaibuID() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_ZaiHistory.KashiBumonNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiHistory' にある列 'KashiBumonNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiHistory.KashiBumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKingaku() As Object
            Get
                Return Me(Me.tableM_ZaiHistory.KashiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiHistory.KashiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Kashi counterpart of KariKingaku, at index 26, read through NullReplace.NDec.
        ''' </summary>
        Public Property KashiKingaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_ZaiHistory.KashiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiHistory' にある列 'KashiKingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiHistory.KashiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiHasseigaku() As Object
            Get
                Return Me(Me.tableM_ZaiHistory.KashiHasseigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiHistory.KashiHasseigakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal column at index 27.
        ''' </summary>
        Public Property KashiHasseigaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_ZaiHistory.KashiHasseigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiHistory' にある列 'KashiHasseigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiHistory.KashiHasseigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKariUkeShohizei() As Object
            Get
                Return Me(Me.tableM_ZaiHistory.KashiKariUkeShohizeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiHistory.KashiKariUkeShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal column at index 28.
        ''' </summary>
        Public Property KashiKariUkeShohizei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_ZaiHistory.KashiKariUkeShohizeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiHistory' にある列 'KashiKariUkeShohizei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiHistory.KashiKariUkeShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKariBaraiShohizei() As Object
            Get
                Return Me(Me.tableM_ZaiHistory.KashiKariBaraiShohizeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiHistory.KashiKariBaraiShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal column at index 29, the last Kashi amount.
        ''' </summary>
        Public Property KashiKariBaraiShohizei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_ZaiHistory.KashiKariBaraiShohizeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiHistory' にある列 'KashiKariBaraiShohizei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiHistory.KashiKariBaraiShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiInputKbn() As Object
            Get
                Return Me(Me.tableM_ZaiHistory.KashiInputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiHistory.KashiInputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column at index 30.
        ''' </summary>
        Public Property KashiInputKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiHistory.KashiInputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiHistory' にある列 'KashiInputKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiHistory.KashiInputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiZeiritsuKbn() As Object
            Get
                Return Me(Me.tableM_ZaiHistory.KashiZeiritsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiHistory.KashiZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column at index 31.
        ''' </summary>
        Public Property KashiZeiritsuKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiHistory.KashiZeiritsuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiHistory' にある列 'KashiZeiritsuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiHistory.KashiZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbn() As Object
            Get
                Return Me(Me.tableM_ZaiHistory.KashiKazeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiHistory.KashiKazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer column at index 32, the Kashi counterpart of KariKazeiKbn.
        ''' </summary>
        Public Property KashiKazeiKbn() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_ZaiHistory.KashiKazeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiHistory' にある列 'KashiKazeiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiHistory.KashiKazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiSeikyuKbn() As Object
            Get
                Return Me(Me.tableM_ZaiHistory.KashiSeikyuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiHistory.KashiSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column at index 33, the last Kashi-prefixed property.
        ''' </summary>
        Public Property KashiSeikyuKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiHistory.KashiSeikyuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiHistory' にある列 'KashiSeikyuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiHistory.KashiSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingaku() As Object
            Get
                Return Me(Me.tableM_ZaiHistory.KingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiHistory.KingakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal column at index 34, outside both groups, read through NullReplace.NDec.
        ''' </summary>
        Public Property Kingaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_ZaiHistory.KingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiHistory' にある列 'Kingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiHistory.KingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTekiyo() As Object
            Get
                Return Me(Me.tableM_ZaiHistory.TekiyoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiHistory.TekiyoColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column at index 35, read through NullReplace.NStr.
        ''' </summary>
        Public Property Tekiyo() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiHistory.TekiyoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiHistory' にある列 'Tekiyo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiHistory.TekiyoColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to RowVersion. It returns DBNull.Value instead of throwing when no array is
        ''' stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_ZaiHistory.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiHistory.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Byte() goes through a direct CType and not NullReplace, so a null RowVersion throws
        ''' StrongTypingException. Check IsRowVersionNull before reading.
        ''' </summary>
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableM_ZaiHistory.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiHistory' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiHistory.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_ZaiHistory.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiHistory.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column at index 37, distinct from UserID at index 5.
        ''' </summary>
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiHistory.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiHistory' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiHistory.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to LastUpdateTime. Use it to read the column without the CType of the typed
        ''' getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_ZaiHistory.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiHistory.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' As with the other dates, a null LastUpdateTime surfaces as StrongTypingException. Check
        ''' IsLastUpdateTimeNull before reading.
        ''' </summary>
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_ZaiHistory.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiHistory' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiHistory.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokureiName() As Object
            Get
                Return Me(Me.tableM_ZaiHistory.TokureiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiHistory.TokureiNameColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column at index 39, read through NullReplace.NStr.
        ''' </summary>
        Public Property TokureiName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiHistory.TokureiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiHistory' にある列 'TokureiName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiHistory.TokureiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsZeigakuOverWrite() As Object
            Get
                Return Me(Me.tableM_ZaiHistory.IsZeigakuOverWriteColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiHistory.IsZeigakuOverWriteColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean column at index 40, read through NullReplace.NBool like DeleteKbn.
        ''' </summary>
        Public Property IsZeigakuOverWrite() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_ZaiHistory.IsZeigakuOverWriteColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiHistory' にある列 'IsZeigakuOverWrite' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiHistory.IsZeigakuOverWriteColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsZeigakuDenpyoOmit() As Object
            Get
                Return Me(Me.tableM_ZaiHistory.IsZeigakuDenpyoOmitColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiHistory.IsZeigakuDenpyoOmitColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean column at index 41, the last typed property of the row.
        ''' </summary>
        Public Property IsZeigakuDenpyoOmit() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_ZaiHistory.IsZeigakuDenpyoOmitColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiHistory' にある列 'IsZeigakuDenpyoOmit' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiHistory.IsZeigakuDenpyoOmitColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True only when the stored value is DBNull. An empty String is a value, so it reads False
        ''' here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsActionKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiHistory.ActionKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetActionKbnNull()
            ' Writing DBNull marks the column as empty. This is the only typed way to clear a
            ' non-key column.
            Me(Me.tableM_ZaiHistory.ActionKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Lets a caller tell a missing UserID from one that NullReplace.NStr has converted, since
        ''' the typed UserID getter goes through that method.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiHistory.UserIDColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' On a row already in the table, this raises RowChanging and RowChanged with the Change
        ''' action, like any other column write.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUserIDNull()
            Me(Me.tableM_ZaiHistory.UserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTimeStampDateNull() As Boolean
            ' The typed getter for a Date column throws on DBNull, so use this check before
            ' reading it.
            Return Me.IsNull(Me.tableM_ZaiHistory.TimeStampDateColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' After this call, TimeStampDate throws StrongTypingException until a Date is set again,
        ''' while NTimeStampDate returns DBNull.Value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTimeStampDateNull()
            Me(Me.tableM_ZaiHistory.TimeStampDateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only for DBNull in ActionKinoKbn. An empty String reads False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsActionKinoKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiHistory.ActionKinoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetActionKinoKbnNull()
            Me(Me.tableM_ZaiHistory.ActionKinoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A Boolean column can also hold DBNull, a third state that the Boolean result of
        ''' DeleteKbn cannot express. This check is how a caller sees it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDeleteKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiHistory.DeleteKbnColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Leaves DeleteKbn neither True nor False. Writing False instead stores a value, and
        ''' IsDeleteKbnNull then reads False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDeleteKbnNull()
            Me(Me.tableM_ZaiHistory.DeleteKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks KessanKbn for DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKessanKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiHistory.KessanKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKessanKbnNull()
            Me(Me.tableM_ZaiHistory.KessanKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The typed DenpyoNumber getter can only answer with an Integer, so this check is what
        ''' tells an unset number from a stored one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDenpyoNumberNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiHistory.DenpyoNumberColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Use this, not an assignment of 0, to mark the number as not given. Writing 0 stores a
        ''' value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDenpyoNumberNull()
            Me(Me.tableM_ZaiHistory.DenpyoNumberColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Check this before reading DenpyoDate, whose CType throws StrongTypingException on
        ''' DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDenpyoDateNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiHistory.DenpyoDateColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' After this call, DenpyoDate throws until a Date is assigned again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDenpyoDateNull()
            Me(Me.tableM_ZaiHistory.DenpyoDateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only when KariKamokuNaibuID holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariKamokuNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiHistory.KariKamokuNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariKamokuNaibuIDNull()
            Me(Me.tableM_ZaiHistory.KariKamokuNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only when KariHojoNaibuID holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariHojoNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiHistory.KariHojoNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariHojoNaibuIDNull()
            Me(Me.tableM_ZaiHistory.KariHojoNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only when KariBumonNaibuID holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariBumonNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiHistory.KariBumonNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariBumonNaibuIDNull()
            Me(Me.tableM_ZaiHistory.KariBumonNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A DBNull amount and an amount of 0 are different states in the row. This check tells
        ''' them apart, while the Decimal getter can only answer with a Decimal.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariKingakuNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiHistory.KariKingakuColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Marks the amount as not given. Assigning 0 would store a value, and IsKariKingakuNull
        ''' would then read False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariKingakuNull()
            Me(Me.tableM_ZaiHistory.KariKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks KariHasseigaku for DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariHasseigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiHistory.KariHasseigakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariHasseigakuNull()
            Me(Me.tableM_ZaiHistory.KariHasseigakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks KariKariUkeShohizei for DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariKariUkeShohizeiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiHistory.KariKariUkeShohizeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariKariUkeShohizeiNull()
            Me(Me.tableM_ZaiHistory.KariKariUkeShohizeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks KariKariBaraiShohizei for DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariKariBaraiShohizeiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiHistory.KariKariBaraiShohizeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariKariBaraiShohizeiNull()
            Me(Me.tableM_ZaiHistory.KariKariBaraiShohizeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks KariInputKbn for DBNull. An empty String reads False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariInputKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiHistory.KariInputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariInputKbnNull()
            Me(Me.tableM_ZaiHistory.KariInputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks KariZeiritsuKbn for DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariZeiritsuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiHistory.KariZeiritsuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariZeiritsuKbnNull()
            Me(Me.tableM_ZaiHistory.KariZeiritsuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks KariKazeiKbn for DBNull. A stored 0 reads False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariKazeiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiHistory.KariKazeiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariKazeiKbnNull()
            Me(Me.tableM_ZaiHistory.KariKazeiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks KariSeikyuKbn for DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariSeikyuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiHistory.KariSeikyuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariSeikyuKbnNull()
            Me(Me.tableM_ZaiHistory.KariSeikyuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Kashi counterpart of IsKariKamokuNaibuIDNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiKamokuNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiHistory.KashiKamokuNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiKamokuNaibuIDNull()
            Me(Me.tableM_ZaiHistory.KashiKamokuNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiHojoNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiHistory.KashiHojoNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiHojoNaibuIDNull()
            Me(Me.tableM_ZaiHistory.KashiHojoNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Kashi counterpart of IsKariBumonNaibuIDNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiBumonNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiHistory.KashiBumonNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiBumonNaibuIDNull()
            Me(Me.tableM_ZaiHistory.KashiBumonNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Kashi counterpart of IsKariKingakuNull: DBNull and 0 are told apart here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiKingakuNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiHistory.KashiKingakuColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Marks the Kashi amount as not given. This differs from assigning 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiKingakuNull()
            Me(Me.tableM_ZaiHistory.KashiKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiHasseigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiHistory.KashiHasseigakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiHasseigakuNull()
            Me(Me.tableM_ZaiHistory.KashiHasseigakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiKariUkeShohizeiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiHistory.KashiKariUkeShohizeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiKariUkeShohizeiNull()
            Me(Me.tableM_ZaiHistory.KashiKariUkeShohizeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks KashiKariBaraiShohizei for DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiKariBaraiShohizeiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiHistory.KashiKariBaraiShohizeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiKariBaraiShohizeiNull()
            Me(Me.tableM_ZaiHistory.KashiKariBaraiShohizeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiInputKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiHistory.KashiInputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiInputKbnNull()
            Me(Me.tableM_ZaiHistory.KashiInputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiZeiritsuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiHistory.KashiZeiritsuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiZeiritsuKbnNull()
            Me(Me.tableM_ZaiHistory.KashiZeiritsuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks KashiKazeiKbn for DBNull. A stored 0 reads False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiKazeiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiHistory.KashiKazeiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiKazeiKbnNull()
            Me(Me.tableM_ZaiHistory.KashiKazeiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiSeikyuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiHistory.KashiSeikyuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiSeikyuKbnNull()
            Me(Me.tableM_ZaiHistory.KashiSeikyuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks Kingaku, the amount outside both groups, for DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKingakuNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiHistory.KingakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKingakuNull()
            Me(Me.tableM_ZaiHistory.KingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks Tekiyo for DBNull. An empty String reads False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTekiyoNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiHistory.TekiyoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTekiyoNull()
            Me(Me.tableM_ZaiHistory.TekiyoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRowVersionNull() As Boolean
            ' The typed RowVersion getter throws on DBNull, so use this check before reading it.
            Return Me.IsNull(Me.tableM_ZaiHistory.RowVersionColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Clears the stored Byte() array, so RowVersion throws StrongTypingException until a new
        ''' array is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRowVersionNull()
            Me(Me.tableM_ZaiHistory.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiHistory.LastUpdateUserIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_ZaiHistory.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Check this before reading LastUpdateTime, whose CType throws on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiHistory.LastUpdateTimeColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' After this call, LastUpdateTime throws until a Date is assigned again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_ZaiHistory.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks TokureiName for DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokureiNameNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiHistory.TokureiNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokureiNameNull()
            Me(Me.tableM_ZaiHistory.TokureiNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A third state besides True and False for IsZeigakuOverWrite, which its Boolean getter
        ''' cannot express.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIsZeigakuOverWriteNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiHistory.IsZeigakuOverWriteColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIsZeigakuOverWriteNull()
            Me(Me.tableM_ZaiHistory.IsZeigakuOverWriteColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Same three-state check for IsZeigakuDenpyoOmit, the last column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIsZeigakuDenpyoOmitNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiHistory.IsZeigakuDenpyoOmitColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Clears the last column. On a row already in the table, this raises the typed change
        ''' events like any other write.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIsZeigakuDenpyoOmitNull()
            Me(Me.tableM_ZaiHistory.IsZeigakuDenpyoOmitColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class M_ZaiHistoryRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Event data for the typed row events. It holds the affected row and the DataRowAction
        ''' passed in by the table.
        ''' </summary>
        Private eventRow As M_ZaiHistoryRow
        
        ''' <summary>
        ''' The DataRowAction passed on by the table's On overrides: for example Change after a
        ''' column is set on a row in the table, Add after Rows.Add, and Delete for the Deleting and
        ''' Deleted events.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and the action as passed. The table's overrides pass e.Row cast to
        ''' M_ZaiHistoryRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As M_ZaiHistoryRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As M_ZaiHistoryRow
            Get
                ' For the Deleted event the row is already marked Deleted, so reading its typed
                ' properties throws DeletedRowInaccessibleException. Its Original version can
                ' still be read through the DataRow indexer.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Lets one handler serve several actions by branching on this value, for example
                ' telling Add apart from Change in RowChanged.
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
