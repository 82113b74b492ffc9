' Defines a typed DataSet holding a single table, C_ZaiYoyakuGokiBSPLHeader, with 26 String,
' Integer and Decimal columns, together with its typed row class and its row-event argument class.
' The DataSet owns the table and keeps a field pointing at it, the table keeps one field per
' column, and each row keeps a field pointing at its table and reads or writes cells by column
' name through those column fields. InitClass fills these cached references when the schema is
' built in code, and the InitVars methods fill them again after cloning, deserialization, XML
' reading or table removal. Any path that rebuilds the Tables collection therefore has to finish
' with InitVars, or the typed properties go stale.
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
 Global.System.Xml.Serialization.XmlRootAttribute("CZaiYoyakuGokiBSPLHeaderData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class CZaiYoyakuGokiBSPLHeaderData
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' InitClass uses this as the DataSetName, which also names the root element when the DataSet
    ''' is written as XML. The deserialization and XML-reading paths overwrite the name with
    ''' whatever the incoming schema carries.
    ''' </summary>
    Public Const TypeDataSetId as string = ("CZaiYoyakuGokiBSPLHeaderData")

    ''' <summary>
    ''' Cached reference to the one typed table, returned as-is by the C_ZaiYoyakuGokiBSPLHeader
    ''' property. It has to be refreshed by InitVars whenever the Tables collection is rebuilt;
    ''' otherwise the property would return a table that no longer belongs to this DataSet.
    ''' </summary>
    Private tableC_ZaiYoyakuGokiBSPLHeader As C_ZaiYoyakuGokiBSPLHeaderDataTable

    ''' <summary>
    ''' Backing field for the overridden SchemaSerializationMode property. It starts as
    ''' IncludeSchema and InitClass assigns the same value again. Because the value lives only in
    ''' this private field, Clone copies it by hand.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    ''' <summary>
    ''' Parameterless constructor that builds the whole schema in code instead of reading it from
    ''' serialized data.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New

        ' BeginInit and EndInit bracket InitClass, so the table and its columns are added as a
        ' single initialization.
        Me.BeginInit

        ' InitClass creates and adds the typed table before the SchemaChanged handler is attached,
        ' so building the schema never runs the handler.
        Me.InitClass

        ' One handler instance serves both the Tables and the Relations collections; SchemaChanged
        ' acts only on removals.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged

        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler

        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler

        Me.EndInit

    End Sub

    ''' <summary>
    ''' Deserialization constructor. It rebuilds the schema from the serialized XML schema string,
    ''' then loads the rows, and only then attaches the SchemaChanged handler.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)

        ' For the XML format, passing False leaves the reading of schema and rows to the code
        ' below instead of to the base DataSet.
        MyBase.New(info, context, false)

        ' For a binary payload the base constructor has already restored the content. Only the
        ' table field is rebound here: InitVars(False) skips the table's column rebinding. The
        ' handlers are attached before the early return.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged

            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1

            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1

            Return
        End If

        ' The schema arrives as an XML string under the key XmlSchema. Both branches below use it.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)

        ' With IncludeSchema, the schema is parsed into a scratch DataSet first, and only a table
        ' named C_ZaiYoyakuGokiBSPLHeader is recreated here as the typed class. Otherwise,
        ' ReadXmlSchema reads it straight into this instance.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then

            ' The scratch DataSet only ever receives schema in this constructor, never rows, so
            ' the Merge below transfers structure only.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet

            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))

            ' The copying constructor takes table-level settings but no columns. If the scratch
            ' schema has no table of this name, nothing is added here, and InitVars later leaves
            ' the table field Nothing.
            If (Not (ds.Tables("C_ZaiYoyakuGokiBSPLHeader")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiYoyakuGokiBSPLHeaderDataTable(ds.Tables("C_ZaiYoyakuGokiBSPLHeader")))
            End If

            ' DataSet-level settings come from the incoming schema, so a payload with its own
            ' DataSetName, Prefix or Namespace keeps those values instead of the ones InitClass
            ' would set.
            Me.DataSetName = ds.DataSetName

            Me.Prefix = ds.Prefix

            Me.Namespace = ds.Namespace

            Me.Locale = ds.Locale

            Me.CaseSensitive = ds.CaseSensitive

            ' EnforceConstraints is copied before Merge, so the merge runs under the sender's
            ' setting.
            Me.EnforceConstraints = ds.EnforceConstraints

            ' Merge with MissingSchemaAction.Add is what gives the empty typed shell its columns.
            ' Every column, and any other table, that the scratch schema has and this DataSet
            ' lacks is added. PreserveChanges is False, though the scratch DataSet holds no rows
            ' here.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)

            ' The column fields can only be bound once Merge has created the columns. The
            ' parameterless InitVars also runs the table's own InitVars.
            Me.InitVars

        Else

            ' In this branch, no typed-table copy is made here; the schema elements are read
            ' directly into this instance.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))

        End If

        ' Rows are loaded only after the schema exists, so their values land in columns that
        ' already have their data types.
        Me.GetSerializationData(info, context)

        ' The handler is attached last, after all schema building above, matching the order used
        ' in the parameterless constructor.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged

        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler

        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler

    End Sub

    ''' <summary>
    ''' Returns the cached field instead of looking the table up. It is Nothing after the table has
    ''' been removed from Tables, because SchemaChanged reruns InitVars on removal.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property C_ZaiYoyakuGokiBSPLHeader() As C_ZaiYoyakuGokiBSPLHeaderDataTable
        Get
            Return Me.tableC_ZaiYoyakuGokiBSPLHeader
        End Get
    End Property

    ''' <summary>
    ''' Overridden so the mode is stored in this class's own field; the getter and setter never call
    ''' the base implementation.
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
    ''' Shadowed only to hide the collection from designer code serialization. It returns the same
    ''' base collection, so adding or removing through it still raises the CollectionChanged event
    ''' that SchemaChanged listens to.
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
    ''' Shadowed for the same designer reason as Tables. Removing a relation through it also
    ''' triggers SchemaChanged and therefore InitVars.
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
    ''' Rebuilds the typed schema with the same BeginInit, InitClass, EndInit sequence as the public
    ''' constructor, but attaches no SchemaChanged handler.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()

        Me.BeginInit

        Me.InitClass

        Me.EndInit

    End Sub

    ''' <summary>
    ''' Returns a structural copy of this DataSet whose typed fields point at its own table, not at
    ''' this instance's table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet

        ' Base Clone copies the schema into a new instance of this class. The cast holds because
        ' that instance has the runtime type of this object.
        Dim cln As CZaiYoyakuGokiBSPLHeaderData = CType(MyBase.Clone,CZaiYoyakuGokiBSPLHeaderData)

        ' InitVars points the clone's field at the table in the clone's own Tables collection, so
        ' its typed property matches what the clone actually holds.
        cln.InitVars

        ' Base Clone does not know about the private mode field, so the value is copied
        ' explicitly. For example, a DataSet set to ExcludeSchema yields a clone that is also
        ' ExcludeSchema, not the IncludeSchema default.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode

        Return cln

    End Function

    ''' <summary>
    ''' Returning False stops the designer from persisting the Tables collection as code; InitClass
    ''' recreates the schema instead.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function

    ''' <summary>
    ''' Returning False stops the designer from persisting Relations as code, as with Tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function

    ''' <summary>
    ''' Reads this DataSet from XML during XML serialization. DetermineSchemaSerializationMode
    ''' inspects the reader to decide whether an inline schema accompanies the data.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)

        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset empties this instance first, so the typed table built by the constructor is
            ' discarded and replaced by the one recreated from the incoming XML.
            Me.Reset

            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet

            ' Unlike the deserialization constructor, ReadXml here loads both the inline schema
            ' and the rows into the scratch DataSet.
            ds.ReadXml(reader)

            ' As in the deserialization constructor, the typed shell starts without columns; Merge
            ' supplies them together with the rows.
            If (Not (ds.Tables("C_ZaiYoyakuGokiBSPLHeader")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiYoyakuGokiBSPLHeaderDataTable(ds.Tables("C_ZaiYoyakuGokiBSPLHeader")))
            End If

            ' The incoming XML's DataSet-level settings replace those set by InitClass.
            Me.DataSetName = ds.DataSetName

            Me.Prefix = ds.Prefix

            Me.Namespace = ds.Namespace

            Me.Locale = ds.Locale

            Me.CaseSensitive = ds.CaseSensitive

            Me.EnforceConstraints = ds.EnforceConstraints

            ' Here Merge brings over rows as well as columns. After this call, the typed table
            ' holds the data read from the reader, and any extra tables from the scratch DataSet
            ' are added too.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)

            ' Rebinds the table field and the table's column fields to the objects Merge has just
            ' created.
            Me.InitVars

        Else

            ' Without an inline schema, the data is read into the typed table that InitClass
            ' already built.
            Me.ReadXml(reader)

            ' The fields are read again after ReadXml, in case reading changed the Tables
            ' collection.
            Me.InitVars

        End If

    End Sub

    ''' <summary>
    ''' Produces this DataSet's XML schema as an XmlSchema object by writing it to memory and
    ''' parsing it back. Both schema-provider functions in this document use it to register the
    ''' schema in an XmlSchemaSet.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema

        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream

        ' A null encoding is passed to the XmlTextWriter; the schema text goes into the in-memory
        ' stream.
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))

        ' The stream is rewound before parsing, because after writing it sits at its end, where
        ' the reader would find no content.
        stream.Position = 0

        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)

    End Function

    ''' <summary>
    ''' Shorthand for InitVars(True), which also rebinds the table's column fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

    ''' <summary>
    ''' With initTable False, only the table field is rebound, as the binary deserialization path
    ''' needs. With True, the table's InitVars is also called when the table is present.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)

        ' Looks the table up by name. If no table of that name exists, the field becomes Nothing.
        ' If a table of that name exists but is not the typed class, the cast throws
        ' InvalidCastException.
        Me.tableC_ZaiYoyakuGokiBSPLHeader = CType(MyBase.Tables("C_ZaiYoyakuGokiBSPLHeader"),C_ZaiYoyakuGokiBSPLHeaderDataTable)

        If (initTable = true) Then
            ' Guarded because the table may be absent, for example right after it was removed from
            ' Tables.
            If (Not (Me.tableC_ZaiYoyakuGokiBSPLHeader) Is Nothing) Then
                Me.tableC_ZaiYoyakuGokiBSPLHeader.InitVars

            End If
        End If

    End Sub

    ''' <summary>
    ''' Builds the schema in code: DataSet name, empty prefix, constraint enforcement, serialization
    ''' mode, then the typed table, whose own constructor defines the 26 columns.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()

        Me.DataSetName = TypeDataSetId

        Me.Prefix = ""

        Me.EnforceConstraints = true

        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

        ' The table's constructor names the table and creates all columns, so it is complete
        ' before it is added.
        Me.tableC_ZaiYoyakuGokiBSPLHeader = New C_ZaiYoyakuGokiBSPLHeaderDataTable

        ' Added through MyBase.Tables. When this runs from the constructor, the SchemaChanged
        ' handler is not attached yet.
        MyBase.Tables.Add(Me.tableC_ZaiYoyakuGokiBSPLHeader)

        ' CaseSensitive is set last. The table's own InitClass also sets its CaseSensitive to
        ' True, so string comparisons in the table are case-sensitive either way.
        Me.CaseSensitive = True

    End Sub

    ''' <summary>
    ''' Keeps the designer from persisting the typed table property. It is located by the
    ''' ShouldSerialize naming convention, which is why it can be Private and still take effect.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeC_ZaiYoyakuGokiBSPLHeader() As Boolean
        Return false
    End Function

    ''' <summary>
    ''' Reacts only to removals. Removing the table from Tables, or a relation from Relations,
    ''' reruns InitVars, which sets the table field to Nothing once the table is gone. Additions are
    ''' ignored, so a table added later under the same name is not picked up until InitVars runs for
    ''' another reason.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars

        End If

    End Sub

    ''' <summary>
    ''' Schema provider named by the XmlSchemaProviderAttribute on this class; XML serialization
    ''' calls it to obtain the type of the DataSet. The returned complex type is a sequence holding
    ''' one xs:any in the DataSet's namespace. The DataSet's full schema is also added to the
    ''' supplied set, unless the byte comparison below finds it already there.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType

        ' A throwaway instance is created only to read the Namespace and schema that its InitClass
        ' produces.
        Dim ds As CZaiYoyakuGokiBSPLHeaderData = New CZaiYoyakuGokiBSPLHeaderData

        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType

        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence

        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny

        any.Namespace = ds.Namespace

        sequence.Items.Add(any)

        type.Particle = sequence

        ' This schema text is what gets compared with, and possibly added to, the supplied set.
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable

        ' Only schemas with the same target namespace are compared. If the set has none, the
        ' comparison is skipped and the schema is added below.
        If xs.Contains(dsSchema.TargetNamespace) Then

            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream

            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream

            Try

                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing

                ' This DataSet's schema is written once into s1; each candidate is then written
                ' into s2 and compared byte by byte.
                dsSchema.Write(s1)

                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator

                Do While schemas.MoveNext

                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)

                    ' s2 is truncated for every candidate. Without this, each write would append
                    ' to the previous one, and the lengths could no longer match.
                    s2.SetLength(0)

                    schema.Write(s2)

                    ' The byte loop runs only for candidates of the same length; a length
                    ' difference moves straight on to the next schema.
                    If (s1.Length = s2.Length) Then

                        ' Both streams are rewound because writing left them positioned at their
                        ' ends.
                        s1.Position = 0

                        s2.Position = 0

                        ' ReadByte advances both streams together, and the loop stops at the first
                        ' differing pair or at the end of s1. Example: two 100-byte streams that
                        ' first differ at index 39 leave Position at 40, so the check below fails
                        ' and the next candidate is tried.
                        Do While ((s1.Position <> s1.Length) _
                                    AndAlso (s1.ReadByte = s2.ReadByte))


                        Loop
                        ' Reaching the end of s1 counts as a match, so the type is returned
                        ' without adding a second copy of the schema to the set.
                        If (s1.Position = s1.Length) Then

                            Return type

                        End If

                    End If

                Loop

            Finally
                ' Closes both memory streams on every exit: a returned match, the end of the
                ' enumeration, or an exception while writing.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try

        End If

        ' Reached when the namespace was absent from the set or no candidate matched; the schema
        ' is then added to the set before the type is returned.
        xs.Add(dsSchema)

        Return type

    End Function

    ''' <summary>
    ''' Signature shared by the table's four typed row events. The argument carries the typed row
    ''' and the DataRowAction that caused the event.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub C_ZaiYoyakuGokiBSPLHeaderRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiYoyakuGokiBSPLHeaderRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class C_ZaiYoyakuGokiBSPLHeaderDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiYoyakuGokiBSPLHeaderRow)

        ''' <summary>
        ''' InitClass fills these 26 fields when the schema is built in code, and InitVars fills
        ''' them after cloning or deserialization. The Column properties and every row accessor get
        ''' their column names through them.
        ''' </summary>
        Private columnKomonsakiID As Global.System.Data.DataColumn

        Private columnKomonsakiName As Global.System.Data.DataColumn

        Private columnTeishutsuGengo As Global.System.Data.DataColumn

        ''' <summary>
        ''' TeishutsuNen, TeishutsuTsuki and TeishutsuHi are Integer columns, while TeishutsuGengo
        ''' beside them is a String column.
        ''' </summary>
        Private columnTeishutsuNen As Global.System.Data.DataColumn

        Private columnTeishutsuTsuki As Global.System.Data.DataColumn

        Private columnTeishutsuHi As Global.System.Data.DataColumn

        ''' <summary>
        ''' Nendo1Gengo through Ninzu1 form the first of five groups with the same layout: a String,
        ''' an Integer, a String and a Decimal column. Groups 2 to 5 repeat the layout with their
        ''' own numbers.
        ''' </summary>
        Private columnNendo1Gengo As Global.System.Data.DataColumn

        Private columnNendo1Nen As Global.System.Data.DataColumn

        Private columnNendo1 As Global.System.Data.DataColumn

        ''' <summary>
        ''' The five Ninzu columns are the only Decimal columns in the table.
        ''' </summary>
        Private columnNinzu1 As Global.System.Data.DataColumn

        Private columnNendo2Gengo As Global.System.Data.DataColumn

        Private columnNendo2Nen As Global.System.Data.DataColumn

        Private columnNendo2 As Global.System.Data.DataColumn

        Private columnNinzu2 As Global.System.Data.DataColumn

        Private columnNendo3Gengo As Global.System.Data.DataColumn

        Private columnNendo3Nen As Global.System.Data.DataColumn

        Private columnNendo3 As Global.System.Data.DataColumn

        Private columnNinzu3 As Global.System.Data.DataColumn

        Private columnNendo4Gengo As Global.System.Data.DataColumn

        Private columnNendo4Nen As Global.System.Data.DataColumn

        Private columnNendo4 As Global.System.Data.DataColumn

        Private columnNinzu4 As Global.System.Data.DataColumn

        Private columnNendo5Gengo As Global.System.Data.DataColumn

        Private columnNendo5Nen As Global.System.Data.DataColumn

        Private columnNendo5 As Global.System.Data.DataColumn

        Private columnNinzu5 As Global.System.Data.DataColumn

        ''' <summary>
        ''' Creates an empty table carrying the full 26-column schema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New

            ' TableName is set before anything else because the DataSet's InitVars looks the table
            ' up by exactly this name.
            Me.TableName = "C_ZaiYoyakuGokiBSPLHeader"

            ' BeginInit and EndInit bracket column creation as one initialization.
            Me.BeginInit

            Me.InitClass

            Me.EndInit

        End Sub

        ''' <summary>
        ''' Copying constructor used when a table arrives from a read or serialized schema. It
        ''' copies table-level settings only and creates no columns, leaving the caller's Merge to
        ''' add them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)

            MyBase.New

            ' The name comes from the source table. Both callers pass only a table they found
            ' under C_ZaiYoyakuGokiBSPLHeader, so the DataSet's InitVars can find it again.
            Me.TableName = table.TableName

            ' The source table must belong to a DataSet, as the scratch DataSet's tables do.
            ' CaseSensitive, Locale and Namespace are copied only when the source table differs
            ' from its DataSet; otherwise they are left unset here.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If

            ' Locales are compared by their culture names. Example: a source table and DataSet
            ' that both report en-US compare equal, so Locale is not assigned.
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

        ''' <summary>
        ''' The base class restores the table from serialized data. InitVars then binds the column
        ''' fields by name and leaves Nothing in any field whose column was not present.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        ''' <summary>
        ''' Returns the cached column. It is Nothing only if InitVars ran on a table without a
        ''' KomonsakiID column; every row accessor for this column reads ColumnName through it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KomonsakiIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKomonsakiID
            End Get
        End Property

        ''' <summary>
        ''' Cached String column KomonsakiName, bound by InitClass or InitVars.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KomonsakiNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKomonsakiName
            End Get
        End Property

        ''' <summary>
        ''' Cached String column TeishutsuGengo; row accessors use its ColumnName for every read and
        ''' write.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TeishutsuGengoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTeishutsuGengo
            End Get
        End Property

        ''' <summary>
        ''' Cached Integer column TeishutsuNen; the row's typed getter converts its value through
        ''' NullReplace.NInt.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TeishutsuNenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTeishutsuNen
            End Get
        End Property

        ''' <summary>
        ''' Cached Integer column TeishutsuTsuki, bound by name in InitVars.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TeishutsuTsukiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTeishutsuTsuki
            End Get
        End Property

        ''' <summary>
        ''' Cached Integer column TeishutsuHi, the last of the four Teishutsu columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TeishutsuHiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTeishutsuHi
            End Get
        End Property

        ''' <summary>
        ''' Cached String column Nendo1Gengo, the first column of group 1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Nendo1GengoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNendo1Gengo
            End Get
        End Property

        ''' <summary>
        ''' Cached Integer column Nendo1Nen; it is Nothing after InitVars if the table has no column
        ''' of that name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Nendo1NenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNendo1Nen
            End Get
        End Property

        ''' <summary>
        ''' Cached String column Nendo1, the third column of group 1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Nendo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNendo1
            End Get
        End Property

        ''' <summary>
        ''' Cached Decimal column Ninzu1; the row's typed getter converts its value through
        ''' NullReplace.NDec.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ninzu1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNinzu1
            End Get
        End Property

        ''' <summary>
        ''' Cached String column Nendo2Gengo, the first column of group 2.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Nendo2GengoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNendo2Gengo
            End Get
        End Property

        ''' <summary>
        ''' Cached Integer column Nendo2Nen.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Nendo2NenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNendo2Nen
            End Get
        End Property

        ''' <summary>
        ''' Cached String column Nendo2.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Nendo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNendo2
            End Get
        End Property

        ''' <summary>
        ''' Cached Decimal column Ninzu2, closing group 2.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ninzu2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNinzu2
            End Get
        End Property

        ''' <summary>
        ''' Cached String column Nendo3Gengo, the first column of group 3.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Nendo3GengoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNendo3Gengo
            End Get
        End Property

        ''' <summary>
        ''' Cached Integer column Nendo3Nen.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Nendo3NenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNendo3Nen
            End Get
        End Property

        ''' <summary>
        ''' Cached String column Nendo3.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Nendo3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNendo3
            End Get
        End Property

        ''' <summary>
        ''' Cached Decimal column Ninzu3, closing group 3.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ninzu3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNinzu3
            End Get
        End Property

        ''' <summary>
        ''' Cached String column Nendo4Gengo, the first column of group 4.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Nendo4GengoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNendo4Gengo
            End Get
        End Property

        ''' <summary>
        ''' Cached Integer column Nendo4Nen.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Nendo4NenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNendo4Nen
            End Get
        End Property

        ''' <summary>
        ''' Cached String column Nendo4.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Nendo4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNendo4
            End Get
        End Property

        ''' <summary>
        ''' Cached Decimal column Ninzu4, closing group 4.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ninzu4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNinzu4
            End Get
        End Property

        ''' <summary>
        ''' Cached String column Nendo5Gengo, the first column of group 5.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Nendo5GengoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNendo5Gengo
            End Get
        End Property

        ''' <summary>
        ''' Cached Integer column Nendo5Nen.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Nendo5NenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNendo5Nen
            End Get
        End Property

        ''' <summary>
        ''' Cached String column Nendo5.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Nendo5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNendo5
            End Get
        End Property

        ''' <summary>
        ''' Cached Decimal column Ninzu5, the 26th and last column in InitClass order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ninzu5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNinzu5
            End Get
        End Property

        ''' <summary>
        ''' Counts every row in Rows, including rows in the Deleted state that are still in the
        ''' collection.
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
        ''' Indexes Rows by position and casts the result to the typed row. An index outside 0 to
        ''' Count minus 1 is rejected by the Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As C_ZaiYoyakuGokiBSPLHeaderRow
            Get
                Return CType(Me.Rows(index),C_ZaiYoyakuGokiBSPLHeaderRow)
            End Get
        End Property

        ''' <summary>
        ''' Raised from OnRowChanging only when at least one handler is attached.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiYoyakuGokiBSPLHeaderRowChanging As C_ZaiYoyakuGokiBSPLHeaderRowChangeEventHandler

        ''' <summary>
        ''' Raised from OnRowChanged after the base event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiYoyakuGokiBSPLHeaderRowChanged As C_ZaiYoyakuGokiBSPLHeaderRowChangeEventHandler

        ''' <summary>
        ''' Raised from OnRowDeleting before a row is deleted.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiYoyakuGokiBSPLHeaderRowDeleting As C_ZaiYoyakuGokiBSPLHeaderRowChangeEventHandler

        ''' <summary>
        ''' Raised from OnRowDeleted after a row has been deleted.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiYoyakuGokiBSPLHeaderRowDeleted As C_ZaiYoyakuGokiBSPLHeaderRowChangeEventHandler

        ''' <summary>
        ''' Adds a row made by NewC_ZaiYoyakuGokiBSPLHeaderRow of this table. Rows.Add rejects a row
        ''' that already belongs to a table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddC_ZaiYoyakuGokiBSPLHeaderRow(ByVal row As C_ZaiYoyakuGokiBSPLHeaderRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds and attaches a row in one call from 26 values. The Integer and Decimal parameters
        ''' are value types, so this overload cannot leave those cells DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddC_ZaiYoyakuGokiBSPLHeaderRow( _
                    ByVal KomonsakiID As String, _
                    ByVal KomonsakiName As String, _
                    ByVal TeishutsuGengo As String, _
                    ByVal TeishutsuNen As Integer, _
                    ByVal TeishutsuTsuki As Integer, _
                    ByVal TeishutsuHi As Integer, _
                    ByVal Nendo1Gengo As String, _
                    ByVal Nendo1Nen As Integer, _
                    ByVal Nendo1 As String, _
                    ByVal Ninzu1 As Decimal, _
                    ByVal Nendo2Gengo As String, _
                    ByVal Nendo2Nen As Integer, _
                    ByVal Nendo2 As String, _
                    ByVal Ninzu2 As Decimal, _
                    ByVal Nendo3Gengo As String, _
                    ByVal Nendo3Nen As Integer, _
                    ByVal Nendo3 As String, _
                    ByVal Ninzu3 As Decimal, _
                    ByVal Nendo4Gengo As String, _
                    ByVal Nendo4Nen As Integer, _
                    ByVal Nendo4 As String, _
                    ByVal Ninzu4 As Decimal, _
                    ByVal Nendo5Gengo As String, _
                    ByVal Nendo5Nen As Integer, _
                    ByVal Nendo5 As String, _
                    ByVal Ninzu5 As Decimal) As C_ZaiYoyakuGokiBSPLHeaderRow
            ' NewRow returns a detached row whose class comes from NewRowFromBuilder; the cast
            ' depends on that override.
            Dim rowC_ZaiYoyakuGokiBSPLHeaderRow As C_ZaiYoyakuGokiBSPLHeaderRow = CType(Me.NewRow,C_ZaiYoyakuGokiBSPLHeaderRow)
            ' Values are positional: index 0 is KomonsakiID, index 9 is Ninzu1 and index 25 is
            ' Ninzu5, matching the order in which InitClass adds the columns. Changing either
            ' order without the other would put values in the wrong columns or fail type
            ' conversion.
            Dim columnValuesArray() As Object = New Object() {KomonsakiID, KomonsakiName, TeishutsuGengo, TeishutsuNen, TeishutsuTsuki, TeishutsuHi, Nendo1Gengo, Nendo1Nen, Nendo1, Ninzu1, Nendo2Gengo, Nendo2Nen, Nendo2, Ninzu2, Nendo3Gengo, Nendo3Nen, Nendo3, Ninzu3, Nendo4Gengo, Nendo4Nen, Nendo4, Ninzu4, Nendo5Gengo, Nendo5Nen, Nendo5, Ninzu5}
            ' Assigning ItemArray stores each value into its column, converting it to the column's
            ' data type.
            rowC_ZaiYoyakuGokiBSPLHeaderRow.ItemArray = columnValuesArray
            ' Adding raises the row-changing and row-changed events, which reach the typed events
            ' through the overrides below.
            Me.Rows.Add(rowC_ZaiYoyakuGokiBSPLHeaderRow)
            Return rowC_ZaiYoyakuGokiBSPLHeaderRow
        End Function

        ''' <summary>
        ''' Returns a structural copy whose column fields point at the copy's own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' Base Clone builds the copy through CreateInstance, so the cast to the typed table
            ' holds.
            Dim cln As C_ZaiYoyakuGokiBSPLHeaderDataTable = CType(MyBase.Clone,C_ZaiYoyakuGokiBSPLHeaderDataTable)
            ' Without this call, the copy's column fields would not match the columns the copy
            ' actually holds.
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' The base class uses this to create an empty instance of the typed class when copying the
        ''' table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New C_ZaiYoyakuGokiBSPLHeaderDataTable
        End Function

        ''' <summary>
        ''' Binds each column field to the column of the same name now in the table. A missing name
        ''' leaves that field Nothing, and row accessors for that column then fail on ColumnName.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnKomonsakiID = MyBase.Columns("KomonsakiID")
            Me.columnKomonsakiName = MyBase.Columns("KomonsakiName")
            Me.columnTeishutsuGengo = MyBase.Columns("TeishutsuGengo")
            Me.columnTeishutsuNen = MyBase.Columns("TeishutsuNen")
            Me.columnTeishutsuTsuki = MyBase.Columns("TeishutsuTsuki")
            Me.columnTeishutsuHi = MyBase.Columns("TeishutsuHi")
            Me.columnNendo1Gengo = MyBase.Columns("Nendo1Gengo")
            Me.columnNendo1Nen = MyBase.Columns("Nendo1Nen")
            Me.columnNendo1 = MyBase.Columns("Nendo1")
            Me.columnNinzu1 = MyBase.Columns("Ninzu1")
            Me.columnNendo2Gengo = MyBase.Columns("Nendo2Gengo")
            Me.columnNendo2Nen = MyBase.Columns("Nendo2Nen")
            Me.columnNendo2 = MyBase.Columns("Nendo2")
            Me.columnNinzu2 = MyBase.Columns("Ninzu2")
            Me.columnNendo3Gengo = MyBase.Columns("Nendo3Gengo")
            Me.columnNendo3Nen = MyBase.Columns("Nendo3Nen")
            Me.columnNendo3 = MyBase.Columns("Nendo3")
            Me.columnNinzu3 = MyBase.Columns("Ninzu3")
            Me.columnNendo4Gengo = MyBase.Columns("Nendo4Gengo")
            Me.columnNendo4Nen = MyBase.Columns("Nendo4Nen")
            Me.columnNendo4 = MyBase.Columns("Nendo4")
            Me.columnNinzu4 = MyBase.Columns("Ninzu4")
            Me.columnNendo5Gengo = MyBase.Columns("Nendo5Gengo")
            Me.columnNendo5Nen = MyBase.Columns("Nendo5Nen")
            Me.columnNendo5 = MyBase.Columns("Nendo5")
            Me.columnNinzu5 = MyBase.Columns("Ninzu5")
        End Sub

        ''' <summary>
        ''' Defines the 26 columns in a fixed order, which is also the order of ItemArray positions.
        ''' Each column is mapped as an XML element, has no expression, and is nullable by default.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Each column is created and added immediately, so its position in Columns follows its
            ' place in this list.
            Me.columnKomonsakiID = New Global.System.Data.DataColumn("KomonsakiID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKomonsakiID)
            Me.columnKomonsakiName = New Global.System.Data.DataColumn("KomonsakiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKomonsakiName)
            Me.columnTeishutsuGengo = New Global.System.Data.DataColumn("TeishutsuGengo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTeishutsuGengo)
            Me.columnTeishutsuNen = New Global.System.Data.DataColumn("TeishutsuNen", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTeishutsuNen)
            Me.columnTeishutsuTsuki = New Global.System.Data.DataColumn("TeishutsuTsuki", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTeishutsuTsuki)
            Me.columnTeishutsuHi = New Global.System.Data.DataColumn("TeishutsuHi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTeishutsuHi)
            Me.columnNendo1Gengo = New Global.System.Data.DataColumn("Nendo1Gengo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNendo1Gengo)
            Me.columnNendo1Nen = New Global.System.Data.DataColumn("Nendo1Nen", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNendo1Nen)
            Me.columnNendo1 = New Global.System.Data.DataColumn("Nendo1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNendo1)
            Me.columnNinzu1 = New Global.System.Data.DataColumn("Ninzu1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNinzu1)
            Me.columnNendo2Gengo = New Global.System.Data.DataColumn("Nendo2Gengo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNendo2Gengo)
            Me.columnNendo2Nen = New Global.System.Data.DataColumn("Nendo2Nen", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNendo2Nen)
            Me.columnNendo2 = New Global.System.Data.DataColumn("Nendo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNendo2)
            Me.columnNinzu2 = New Global.System.Data.DataColumn("Ninzu2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNinzu2)
            Me.columnNendo3Gengo = New Global.System.Data.DataColumn("Nendo3Gengo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNendo3Gengo)
            Me.columnNendo3Nen = New Global.System.Data.DataColumn("Nendo3Nen", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNendo3Nen)
            Me.columnNendo3 = New Global.System.Data.DataColumn("Nendo3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNendo3)
            Me.columnNinzu3 = New Global.System.Data.DataColumn("Ninzu3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNinzu3)
            Me.columnNendo4Gengo = New Global.System.Data.DataColumn("Nendo4Gengo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNendo4Gengo)
            Me.columnNendo4Nen = New Global.System.Data.DataColumn("Nendo4Nen", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNendo4Nen)
            Me.columnNendo4 = New Global.System.Data.DataColumn("Nendo4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNendo4)
            Me.columnNinzu4 = New Global.System.Data.DataColumn("Ninzu4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNinzu4)
            Me.columnNendo5Gengo = New Global.System.Data.DataColumn("Nendo5Gengo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNendo5Gengo)
            Me.columnNendo5Nen = New Global.System.Data.DataColumn("Nendo5Nen", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNendo5Nen)
            Me.columnNendo5 = New Global.System.Data.DataColumn("Nendo5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNendo5)
            Me.columnNinzu5 = New Global.System.Data.DataColumn("Ninzu5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNinzu5)
            ' Case-sensitive comparison for string values within this table.
            Me.CaseSensitive = True
        End Sub

        ''' <summary>
        ''' Returns a new detached row with the table's schema. It joins the table only through
        ''' AddC_ZaiYoyakuGokiBSPLHeaderRow or Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewC_ZaiYoyakuGokiBSPLHeaderRow() As C_ZaiYoyakuGokiBSPLHeaderRow
            Return CType(Me.NewRow,C_ZaiYoyakuGokiBSPLHeaderRow)
        End Function

        ''' <summary>
        ''' The table calls this whenever it creates a row, so every row it holds is a
        ''' C_ZaiYoyakuGokiBSPLHeaderRow, which the casts in Item and in the event overrides rely
        ''' on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New C_ZaiYoyakuGokiBSPLHeaderRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base table which row class it holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(C_ZaiYoyakuGokiBSPLHeaderRow)
        End Function

        ''' <summary>
        ''' Raises the untyped RowChanged event through the base, then the typed event if anyone
        ''' subscribed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The hidden event field is Nothing when no handler is attached, so no event argument
            ' object is built in that case.
            If (Not (Me.C_ZaiYoyakuGokiBSPLHeaderRowChangedEvent) Is Nothing) Then
                RaiseEvent C_ZaiYoyakuGokiBSPLHeaderRowChanged(Me, New C_ZaiYoyakuGokiBSPLHeaderRowChangeEvent(CType(e.Row,C_ZaiYoyakuGokiBSPLHeaderRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raises the untyped RowChanging event through the base first, then the typed one if
        ''' subscribed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' The typed argument carries the same row and action as the base event.
            If (Not (Me.C_ZaiYoyakuGokiBSPLHeaderRowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiYoyakuGokiBSPLHeaderRowChanging(Me, New C_ZaiYoyakuGokiBSPLHeaderRowChangeEvent(CType(e.Row,C_ZaiYoyakuGokiBSPLHeaderRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Base RowDeleted first, then the typed RowDeleted event if it has handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' A deleted row is still passed as the typed row; reading its current values at this
            ' point is restricted by the base DataRow.
            If (Not (Me.C_ZaiYoyakuGokiBSPLHeaderRowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiYoyakuGokiBSPLHeaderRowDeleted(Me, New C_ZaiYoyakuGokiBSPLHeaderRowChangeEvent(CType(e.Row,C_ZaiYoyakuGokiBSPLHeaderRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Base RowDeleting first, then the typed RowDeleting event if it has handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' Handlers see the row before it enters the Deleted state.
            If (Not (Me.C_ZaiYoyakuGokiBSPLHeaderRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiYoyakuGokiBSPLHeaderRowDeleting(Me, New C_ZaiYoyakuGokiBSPLHeaderRowChangeEvent(CType(e.Row,C_ZaiYoyakuGokiBSPLHeaderRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out of the table outright instead of leaving it in the Deleted
        ''' state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveC_ZaiYoyakuGokiBSPLHeaderRow(ByVal row As C_ZaiYoyakuGokiBSPLHeaderRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Schema provider named by the XmlSchemaProviderAttribute on the table class. It returns a
        ''' complex type of two wildcards plus two fixed attributes, and registers the DataSet
        ''' schema in the set unless the comparison finds it already present.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            ' A throwaway DataSet supplies the namespace and schema; the table's own schema is not
            ' written separately.
            Dim ds As CZaiYoyakuGokiBSPLHeaderData = New CZaiYoyakuGokiBSPLHeaderData
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            ' The first wildcard admits any number of elements, zero included, from the XML Schema
            ' namespace, with lax processing. Decimal.MaxValue is how an unbounded MaxOccurs is
            ' expressed.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            ' The second wildcard requires exactly one element from the diffgram namespace, also
            ' with lax processing.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Two fixed attributes record the DataSet namespace and the typed table's class name.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "C_ZaiYoyakuGokiBSPLHeaderDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The deduplication below follows the same byte-comparison steps as
            ' GetTypedDataSetSchema.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' The candidate buffer is emptied before each write so lengths stay
                        ' comparable.
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Stops at the first differing byte or at the end of s1. Example:
                            ' equal 80-byte streams that first differ at index 10 stop at Position
                            ' 11, so the candidate is not taken as a match.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' The end of s1 reached counts as a match; the type is returned and
                            ' the set is left unchanged.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both memory streams are closed on every exit from the comparison.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no candidate matched.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class C_ZaiYoyakuGokiBSPLHeaderRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Set once in the constructor and never reassigned; every property reaches its column
        ''' through this table's cached column fields.
        ''' </summary>
        Private tableC_ZaiYoyakuGokiBSPLHeader As C_ZaiYoyakuGokiBSPLHeaderDataTable

        ''' <summary>
        ''' Called only with a builder from the owning table's NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The builder ties the row to the table that is creating it, so Me.Table is already
            ' set here. The cast succeeds for rows built by NewRowFromBuilder.
            Me.tableC_ZaiYoyakuGokiBSPLHeader = CType(Me.Table,C_ZaiYoyakuGokiBSPLHeaderDataTable)
        End Sub

        ''' <summary>
        ''' Untyped access to KomonsakiID: the getter returns the raw cell, DBNull.Value included,
        ''' and the setter accepts DBNull.Value to clear the cell. Other values are converted to
        ''' String by the column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKomonsakiID() As Object
            Get
                ' The column name is read from the cached column on every access. If InitVars left
                ' that field Nothing, this line throws NullReferenceException before any lookup.
                Return Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.KomonsakiIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.KomonsakiIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed view of KomonsakiID. The getter hands the raw cell to NullReplace.NStr and returns
        ''' its String result. Only an InvalidCastException from that path is caught; it is rethrown
        ''' as StrongTypingException with a message naming this table and column as DBNull. Other
        ''' exceptions pass through unchanged.
        ''' </summary>
        Public Property KomonsakiID() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.KomonsakiIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiYoyakuGokiBSPLHeader' にある列 'KomonsakiID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' The setter stores the string as given.
                Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.KomonsakiIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Untyped access to KomonsakiName: returns the raw cell, DBNull.Value included, and stores
        ''' any value the String column accepts.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKomonsakiName() As Object
            Get
                Return Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.KomonsakiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.KomonsakiNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed String view of KomonsakiName, read through NullReplace.NStr. InvalidCastException
        ''' is wrapped as StrongTypingException; other errors are not.
        ''' </summary>
        Public Property KomonsakiName() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.KomonsakiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiYoyakuGokiBSPLHeader' にある列 'KomonsakiName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.KomonsakiNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object access to the String column TeishutsuGengo. Use this or IsTeishutsuGengoNull
        ''' to tell a DBNull cell apart from an empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTeishutsuGengo() As Object
            Get
                Return Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.TeishutsuGengoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.TeishutsuGengoColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed String view of TeishutsuGengo, read through NullReplace.NStr, with
        ''' InvalidCastException rethrown as StrongTypingException.
        ''' </summary>
        Public Property TeishutsuGengo() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.TeishutsuGengoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiYoyakuGokiBSPLHeader' にある列 'TeishutsuGengo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.TeishutsuGengoColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object access to the Integer column TeishutsuNen; a value that does not convert to
        ''' Integer is rejected by the column when set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTeishutsuNen() As Object
            Get
                Return Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.TeishutsuNenColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.TeishutsuNenColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Integer view of TeishutsuNen. The getter converts the raw cell through
        ''' NullReplace.NInt and wraps an InvalidCastException from it as StrongTypingException.
        ''' </summary>
        Public Property TeishutsuNen() As Integer
            Get
                Try
                    Return NullReplace.NInt(Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.TeishutsuNenColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiYoyakuGokiBSPLHeader' にある列 'TeishutsuNen' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' An Integer setter cannot express DBNull; SetTeishutsuNenNull clears the cell
                ' instead.
                Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.TeishutsuNenColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object access to the Integer column TeishutsuTsuki, DBNull.Value included.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTeishutsuTsuki() As Object
            Get
                Return Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.TeishutsuTsukiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.TeishutsuTsukiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Integer view of TeishutsuTsuki through NullReplace.NInt; clear it with
        ''' SetTeishutsuTsukiNull, not with this setter.
        ''' </summary>
        Public Property TeishutsuTsuki() As Integer
            Get
                Try
                    Return NullReplace.NInt(Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.TeishutsuTsukiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiYoyakuGokiBSPLHeader' にある列 'TeishutsuTsuki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.TeishutsuTsukiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object access to the Integer column TeishutsuHi.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTeishutsuHi() As Object
            Get
                Return Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.TeishutsuHiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.TeishutsuHiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Integer view of TeishutsuHi through NullReplace.NInt, with the same
        ''' InvalidCastException wrapping as the other typed getters.
        ''' </summary>
        Public Property TeishutsuHi() As Integer
            Get
                Try
                    Return NullReplace.NInt(Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.TeishutsuHiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiYoyakuGokiBSPLHeader' にある列 'TeishutsuHi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.TeishutsuHiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object access to Nendo1Gengo, the String column that opens group 1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNendo1Gengo() As Object
            Get
                Return Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo1GengoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo1GengoColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed String view of Nendo1Gengo through NullReplace.NStr.
        ''' </summary>
        Public Property Nendo1Gengo() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo1GengoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiYoyakuGokiBSPLHeader' にある列 'Nendo1Gengo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo1GengoColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object access to the Integer column Nendo1Nen.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNendo1Nen() As Object
            Get
                Return Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo1NenColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo1NenColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Integer view of Nendo1Nen through NullReplace.NInt. Only InvalidCastException is
        ''' turned into StrongTypingException.
        ''' </summary>
        Public Property Nendo1Nen() As Integer
            Get
                Try
                    Return NullReplace.NInt(Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo1NenColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiYoyakuGokiBSPLHeader' にある列 'Nendo1Nen' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo1NenColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object access to the String column Nendo1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNendo1() As Object
            Get
                Return Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo1Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed String view of Nendo1 through NullReplace.NStr.
        ''' </summary>
        Public Property Nendo1() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiYoyakuGokiBSPLHeader' にある列 'Nendo1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo1Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object access to the Decimal column Ninzu1; a value set here is converted to Decimal
        ''' by the column or rejected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNinzu1() As Object
            Get
                Return Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Ninzu1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Ninzu1Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Decimal view of Ninzu1. The getter converts through NullReplace.NDec, and an
        ''' InvalidCastException from it becomes StrongTypingException.
        ''' </summary>
        Public Property Ninzu1() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Ninzu1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiYoyakuGokiBSPLHeader' にある列 'Ninzu1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' A Decimal setter cannot store DBNull; SetNinzu1Null does that.
                Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Ninzu1Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object access to Nendo2Gengo, the String column that opens group 2.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNendo2Gengo() As Object
            Get
                Return Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo2GengoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo2GengoColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed String view of Nendo2Gengo through NullReplace.NStr.
        ''' </summary>
        Public Property Nendo2Gengo() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo2GengoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiYoyakuGokiBSPLHeader' にある列 'Nendo2Gengo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo2GengoColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object access to the Integer column Nendo2Nen.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNendo2Nen() As Object
            Get
                Return Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo2NenColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo2NenColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Integer view of Nendo2Nen through NullReplace.NInt.
        ''' </summary>
        Public Property Nendo2Nen() As Integer
            Get
                Try
                    Return NullReplace.NInt(Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo2NenColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiYoyakuGokiBSPLHeader' にある列 'Nendo2Nen' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo2NenColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object access to the String column Nendo2.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNendo2() As Object
            Get
                Return Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo2Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed String view of Nendo2 through NullReplace.NStr.
        ''' </summary>
        Public Property Nendo2() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiYoyakuGokiBSPLHeader' にある列 'Nendo2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo2Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object access to the Decimal column Ninzu2.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNinzu2() As Object
            Get
                Return Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Ninzu2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Ninzu2Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Decimal view of Ninzu2 through NullReplace.NDec, wrapped the same way as Ninzu1.
        ''' </summary>
        Public Property Ninzu2() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Ninzu2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiYoyakuGokiBSPLHeader' にある列 'Ninzu2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Ninzu2Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object access to Nendo3Gengo, the String column that opens group 3.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNendo3Gengo() As Object
            Get
                Return Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo3GengoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo3GengoColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed String view of Nendo3Gengo through NullReplace.NStr.
        ''' </summary>
        Public Property Nendo3Gengo() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo3GengoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiYoyakuGokiBSPLHeader' にある列 'Nendo3Gengo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo3GengoColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object access to the Integer column Nendo3Nen.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNendo3Nen() As Object
            Get
                Return Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo3NenColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo3NenColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Integer view of Nendo3Nen through NullReplace.NInt.
        ''' </summary>
        Public Property Nendo3Nen() As Integer
            Get
                Try
                    Return NullReplace.NInt(Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo3NenColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiYoyakuGokiBSPLHeader' にある列 'Nendo3Nen' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo3NenColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object access to the String column Nendo3.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNendo3() As Object
            Get
                Return Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo3Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed String view of Nendo3 through NullReplace.NStr.
        ''' </summary>
        Public Property Nendo3() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiYoyakuGokiBSPLHeader' にある列 'Nendo3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo3Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object access to the Decimal column Ninzu3.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNinzu3() As Object
            Get
                Return Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Ninzu3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Ninzu3Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Decimal view of Ninzu3 through NullReplace.NDec.
        ''' </summary>
        Public Property Ninzu3() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Ninzu3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiYoyakuGokiBSPLHeader' にある列 'Ninzu3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Ninzu3Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object access to Nendo4Gengo, the String column that opens group 4.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNendo4Gengo() As Object
            Get
                Return Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo4GengoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo4GengoColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed String view of Nendo4Gengo through NullReplace.NStr.
        ''' </summary>
        Public Property Nendo4Gengo() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo4GengoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiYoyakuGokiBSPLHeader' にある列 'Nendo4Gengo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo4GengoColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object access to the Integer column Nendo4Nen.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNendo4Nen() As Object
            Get
                Return Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo4NenColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo4NenColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Integer view of Nendo4Nen through NullReplace.NInt.
        ''' </summary>
        Public Property Nendo4Nen() As Integer
            Get
                Try
                    Return NullReplace.NInt(Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo4NenColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiYoyakuGokiBSPLHeader' にある列 'Nendo4Nen' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo4NenColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object access to the String column Nendo4.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNendo4() As Object
            Get
                Return Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo4Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed String view of Nendo4 through NullReplace.NStr.
        ''' </summary>
        Public Property Nendo4() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiYoyakuGokiBSPLHeader' にある列 'Nendo4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo4Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object access to the Decimal column Ninzu4.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNinzu4() As Object
            Get
                Return Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Ninzu4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Ninzu4Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Decimal view of Ninzu4 through NullReplace.NDec.
        ''' </summary>
        Public Property Ninzu4() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Ninzu4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiYoyakuGokiBSPLHeader' にある列 'Ninzu4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Ninzu4Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object access to Nendo5Gengo, the String column that opens group 5.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNendo5Gengo() As Object
            Get
                Return Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo5GengoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo5GengoColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed String view of Nendo5Gengo through NullReplace.NStr.
        ''' </summary>
        Public Property Nendo5Gengo() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo5GengoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiYoyakuGokiBSPLHeader' にある列 'Nendo5Gengo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo5GengoColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object access to the Integer column Nendo5Nen.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNendo5Nen() As Object
            Get
                Return Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo5NenColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo5NenColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Integer view of Nendo5Nen through NullReplace.NInt.
        ''' </summary>
        Public Property Nendo5Nen() As Integer
            Get
                Try
                    Return NullReplace.NInt(Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo5NenColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiYoyakuGokiBSPLHeader' にある列 'Nendo5Nen' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo5NenColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object access to the String column Nendo5.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNendo5() As Object
            Get
                Return Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo5Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed String view of Nendo5 through NullReplace.NStr.
        ''' </summary>
        Public Property Nendo5() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiYoyakuGokiBSPLHeader' にある列 'Nendo5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo5Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object access to Ninzu5, the last column of the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNinzu5() As Object
            Get
                Return Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Ninzu5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Ninzu5Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Decimal view of Ninzu5 through NullReplace.NDec, with InvalidCastException
        ''' rethrown as StrongTypingException.
        ''' </summary>
        Public Property Ninzu5() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Ninzu5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiYoyakuGokiBSPLHeader' にある列 'Ninzu5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Ninzu5Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Checks the KomonsakiID cell for DBNull directly, without going through NullReplace, so
        ''' it tells a missing value apart from whatever the typed getter returns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKomonsakiIDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiYoyakuGokiBSPLHeader.KomonsakiIDColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears KomonsakiID by storing DBNull; Convert.DBNull is the same value as DBNull.Value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKomonsakiIDNull()
            Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.KomonsakiIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when KomonsakiName holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKomonsakiNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiYoyakuGokiBSPLHeader.KomonsakiNameColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull into KomonsakiName.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKomonsakiNameNull()
            Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.KomonsakiNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when TeishutsuGengo holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTeishutsuGengoNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiYoyakuGokiBSPLHeader.TeishutsuGengoColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull into TeishutsuGengo.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTeishutsuGengoNull()
            Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.TeishutsuGengoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when the Integer column TeishutsuNen holds DBNull, a state the typed Integer
        ''' property cannot show by itself.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTeishutsuNenNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiYoyakuGokiBSPLHeader.TeishutsuNenColumn.ColumnName)
        End Function

        ''' <summary>
        ''' The only typed way to clear TeishutsuNen, since its typed setter takes an Integer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTeishutsuNenNull()
            Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.TeishutsuNenColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when TeishutsuTsuki holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTeishutsuTsukiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiYoyakuGokiBSPLHeader.TeishutsuTsukiColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull into TeishutsuTsuki.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTeishutsuTsukiNull()
            Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.TeishutsuTsukiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when TeishutsuHi holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTeishutsuHiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiYoyakuGokiBSPLHeader.TeishutsuHiColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull into TeishutsuHi.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTeishutsuHiNull()
            Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.TeishutsuHiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when Nendo1Gengo holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNendo1GengoNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo1GengoColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull into Nendo1Gengo.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNendo1GengoNull()
            Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo1GengoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when Nendo1Nen holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNendo1NenNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo1NenColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull into Nendo1Nen, which its Integer setter cannot do.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNendo1NenNull()
            Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo1NenColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when Nendo1 holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNendo1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo1Column.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull into Nendo1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNendo1Null()
            Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when the Decimal column Ninzu1 holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNinzu1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiYoyakuGokiBSPLHeader.Ninzu1Column.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull into Ninzu1, which its Decimal setter cannot do.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNinzu1Null()
            Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Ninzu1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when Nendo2Gengo holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNendo2GengoNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo2GengoColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull into Nendo2Gengo.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNendo2GengoNull()
            Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo2GengoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when Nendo2Nen holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNendo2NenNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo2NenColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull into Nendo2Nen.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNendo2NenNull()
            Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo2NenColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when Nendo2 holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNendo2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo2Column.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull into Nendo2.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNendo2Null()
            Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when Ninzu2 holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNinzu2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiYoyakuGokiBSPLHeader.Ninzu2Column.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull into Ninzu2.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNinzu2Null()
            Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Ninzu2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when Nendo3Gengo holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNendo3GengoNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo3GengoColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull into Nendo3Gengo.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNendo3GengoNull()
            Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo3GengoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when Nendo3Nen holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNendo3NenNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo3NenColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull into Nendo3Nen.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNendo3NenNull()
            Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo3NenColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when Nendo3 holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNendo3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo3Column.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull into Nendo3.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNendo3Null()
            Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when Ninzu3 holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNinzu3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiYoyakuGokiBSPLHeader.Ninzu3Column.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull into Ninzu3.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNinzu3Null()
            Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Ninzu3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when Nendo4Gengo holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNendo4GengoNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo4GengoColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull into Nendo4Gengo.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNendo4GengoNull()
            Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo4GengoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when Nendo4Nen holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNendo4NenNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo4NenColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull into Nendo4Nen.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNendo4NenNull()
            Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo4NenColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when Nendo4 holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNendo4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo4Column.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull into Nendo4.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNendo4Null()
            Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when Ninzu4 holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNinzu4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiYoyakuGokiBSPLHeader.Ninzu4Column.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull into Ninzu4.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNinzu4Null()
            Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Ninzu4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when Nendo5Gengo holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNendo5GengoNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo5GengoColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull into Nendo5Gengo.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNendo5GengoNull()
            Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo5GengoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when Nendo5Nen holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNendo5NenNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo5NenColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull into Nendo5Nen.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNendo5NenNull()
            Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo5NenColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when Nendo5 holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNendo5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo5Column.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull into Nendo5.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNendo5Null()
            Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Nendo5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when Ninzu5 holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNinzu5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiYoyakuGokiBSPLHeader.Ninzu5Column.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull into Ninzu5, the last of the 26 clear methods.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNinzu5Null()
            Me(Me.tableC_ZaiYoyakuGokiBSPLHeader.Ninzu5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class C_ZaiYoyakuGokiBSPLHeaderRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' The typed row the event concerns, taken from the base event's row and cast in the
        ''' table's event overrides.
        ''' </summary>
        Private eventRow As C_ZaiYoyakuGokiBSPLHeaderRow

        ''' <summary>
        ''' The DataRowAction copied unchanged from the base event, for example Add when a row is
        ''' added through Rows.Add.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' The table's four event overrides create this object only when the matching typed event
        ''' has a handler; the row and action are fixed for the object's lifetime.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As C_ZaiYoyakuGokiBSPLHeaderRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' Returns the row passed in at construction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As C_ZaiYoyakuGokiBSPLHeaderRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' Returns the action passed in at construction, telling handlers what kind of change fired
        ''' the event.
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
