' Defines a strongly typed ADO.NET DataSet with one table, C_ZaiSpHistoryDenpyo, of 37 nullable
' columns, along with nested typed table, typed row and row-change event argument classes. The
' dataset constructor creates the table through InitClass, and the table's InitClass creates its
' columns. The include-schema deserialization path, XML reading, cloning and table removal all
' call InitVars, which points the cached table and column fields at the live objects again. Rows
' read and write each cell by the ColumnName of those cached columns: typed getters go through
' NullReplace converters, and N-prefixed properties expose the raw Object. Two schema provider
' methods describe the dataset and the table to XmlSerializer.
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports Jalnorex.Ixvorio.Framework.Library

'''<summary>
'''CZaiSpHistoryDenpyoData:DataSet
'''</summary>
<Serializable(), _
 System.ComponentModel.DesignerCategory("code"), _
 System.ComponentModel.ToolboxItem(True), _
 System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
 System.Xml.Serialization.XmlRootAttribute("CZaiSpHistoryDenpyoData"), _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")> _
Public Class CZaiSpHistoryDenpyoData
    Inherits System.Data.DataSet

    ''' <summary>
    ''' InitClass assigns this as DataSetName. The XmlRoot attribute on the class spells out the
    ''' same text separately, so the two must be changed together.
    ''' </summary>
    Public Const TypeDataSetId As String = "CZaiSpHistoryDenpyoData"

    ''' <summary>
    ''' Cached typed table, assigned by InitClass and refreshed by InitVars from
    ''' Tables("C_ZaiSpHistoryDenpyo"). It is Nothing whenever no table of that name is present, for
    ''' example after SchemaChanged handles the removal of the table.
    ''' </summary>
    Private tableC_ZaiSpHistoryDenpyo As C_ZaiSpHistoryDenpyoDataTable

    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode property. It starts as
    ''' IncludeSchema, InitClass assigns the same value again, and Clone copies it explicitly to the
    ''' new instance.
    ''' </summary>
    Private _schemaSerializationMode As System.Data.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema

    ''' <summary>
    ''' Builds an empty dataset. InitClass runs between BeginInit and EndInit, so the table and its
    ''' columns are added as one initialization. The SchemaChanged handler is attached only after
    ''' InitClass has added the table.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Sub New()

        '#########################################

        '自動生成メソッドのオーバーライド

        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        ' One delegate instance is shared by both collections, so SchemaChanged runs whether a
        ' table or a relation is removed.
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()

    End Sub


    ''' <summary>
    ''' Rebuilds the dataset during ISerializable deserialization. Passing False to the base
    ''' constructor leaves schema construction to this method, which takes one of three routes:
    ''' binary format, XML with an included schema, or XML without one. In both XML routes the rows
    ''' are restored by GetSerializationData only after the schema exists.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New(info, context, False)
        ' Binary route: this branch only refreshes the cached table field and attaches the
        ' handlers before returning early. InitVars(False) leaves the table's own column fields as
        ' they are.
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The schema text is read before the mode check because both XML branches parse it.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        ' IncludeSchema route: the schema is first loaded into a throwaway plain DataSet, so its
        ' table can be wrapped by the typed table class before the columns arrive through Merge.
        If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            ' If the schema has no table named C_ZaiSpHistoryDenpyo, no typed table is added, and
            ' InitVars below leaves the cached table field Nothing.
            If (Not (ds.Tables("C_ZaiSpHistoryDenpyo")) Is Nothing) Then
                ' The copy constructor carries over only the name, case sensitivity, locale,
                ' namespace, prefix and capacity. It creates no columns, so the typed table has
                ' none until the Merge at the end of this block.
                MyBase.Tables.Add(New C_ZaiSpHistoryDenpyoDataTable(ds.Tables("C_ZaiSpHistoryDenpyo")))
            End If
            ' These dataset settings are copied before Merge, so the merge below runs with the
            ' serialized CaseSensitive, Locale and EnforceConstraints values already in effect.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With preserveChanges False and MissingSchemaAction.Add, the columns and rows of ds
            ' are merged into the same-named typed table. Any other tables in ds are added as
            ' plain tables.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Binds the table field and, through the table's InitVars, each column field to the
            ' columns the merge just created.
            Me.InitVars()
        Else
            ' ExcludeSchema route: the schema is read straight into this instance without the
            ' wrap-and-merge step, and no InitVars call follows in this branch.
            Me.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
        End If
        ' Loads the serialized rows. This must follow the schema steps because rows need their
        ' columns to exist.
        Me.GetSerializationData(info, context)
        ' The handlers are attached last, so the schema construction above never runs
        ' SchemaChanged.
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    ''' <summary>
    ''' Returns the cached field rather than looking the table up by name. The value is whatever
    ''' InitClass or the latest InitVars stored, so it is Nothing after the table has been removed
    ''' from Tables.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     System.ComponentModel.Browsable(False), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property C_ZaiSpHistoryDenpyo() As C_ZaiSpHistoryDenpyoDataTable
        Get
            Return Me.tableC_ZaiSpHistoryDenpyo
        End Get
    End Property

    ''' <summary>
    ''' The mode is kept in _schemaSerializationMode. The getter and setter do nothing beyond
    ''' reading and writing that field.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     System.ComponentModel.BrowsableAttribute(True), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set(ByVal value As System.Data.SchemaSerializationMode)
            Me._schemaSerializationMode = value
        End Set
    End Property

    ''' <summary>
    ''' Hides the collection from designer serialization but returns the same base collection
    ''' object. Adding or removing through it therefore raises the CollectionChanged events that
    ''' SchemaChanged listens to.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    ''' <summary>
    ''' Same designer-hiding shadow for relations. InitClass adds no relations, but a relation
    ''' removed by a caller still reaches SchemaChanged.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    ''' <summary>
    ''' Framework hook that rebuilds the typed schema by running InitClass between BeginInit and
    ''' EndInit. Unlike the public constructor, it attaches no SchemaChanged handler.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    ''' <summary>
    ''' MyBase.Clone copies the schema without rows. InitVars then binds the clone's cached table
    ''' and column fields to the clone's own objects, and the serialization mode is copied because
    ''' it lives in a private field.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Overrides Function Clone() As DataSet
        ' The cast holds because the base clone produces an instance of the runtime type, which is
        ' this class.
        Dim cln As CZaiSpHistoryDenpyoData = CType(MyBase.Clone, CZaiSpHistoryDenpyoData)
        cln.InitVars()
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Returning False keeps Tables out of designer-generated code; the table comes from InitClass
    ''' instead.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returning False keeps Relations out of designer-generated code in the same way.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Runs when the dataset is read through IXmlSerializable. With an inline schema, it clears
    ''' this instance, parses the whole payload into a plain DataSet, then wraps and merges as the
    ''' include-schema deserialization path does. Otherwise it reads the XML into the columns that
    ''' already exist.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset removes the table InitClass created, so the typed table added below is the
            ' only one with that name and is the single target of the merge.
            Me.Reset()
            Dim ds As DataSet = New DataSet()
            ' ReadXml loads both the inline schema and the data into ds. The rows then reach this
            ' instance through Merge.
            ds.ReadXml(reader)
            If (Not (ds.Tables("C_ZaiSpHistoryDenpyo")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiSpHistoryDenpyoDataTable(ds.Tables("C_ZaiSpHistoryDenpyo")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Rebinds the cached fields, since Reset and Merge replaced the table they pointed at.
            Me.InitVars()
        Else
            ' Without an inline schema, the XML is read against the existing columns, and InitVars
            ' afterwards refreshes the cached references.
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Produces the dataset's XSD as an XmlSchema object by writing it to memory and parsing it
    ''' back. Both schema provider methods use it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
        Me.WriteXmlSchema(New XmlTextWriter(stream, Nothing))
        ' The rewind is required: after writing, the position sits at the end of the stream and
        ' the reader would find no content.
        stream.Position = 0
        Return System.Xml.Schema.XmlSchema.Read(New XmlTextReader(stream), Nothing)
    End Function

    ''' <summary>
    ''' Convenience overload that also rebinds the table's column fields.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

    ''' <summary>
    ''' Refreshes the cached table field and, when initTable is True, the table's column fields.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' Looks the table up by its literal name and casts it. A same-named table that is not a
        ' C_ZaiSpHistoryDenpyoDataTable makes CType throw InvalidCastException, while a missing
        ' table leaves the field Nothing.
        Me.tableC_ZaiSpHistoryDenpyo = CType(MyBase.Tables("C_ZaiSpHistoryDenpyo"), C_ZaiSpHistoryDenpyoDataTable)
        ' False refreshes only the table reference; the binary deserialization route calls it this
        ' way.
        If (initTable = True) Then
            ' Guards the missing-table case, where there are no columns to bind.
            If (Not (Me.tableC_ZaiSpHistoryDenpyo) Is Nothing) Then
                Me.tableC_ZaiSpHistoryDenpyo.InitVars()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the dataset-level properties and creates the single typed table. Called from the public
    ''' constructor and from InitializeDerivedDataSet.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Sub InitClass()

        '#########################################

        '自動生成メソッドのオーバーライド

        Me.DataSetName = TypeDataSetId
        Me.Prefix = ""
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        ' The table constructor runs its own InitClass, so the table already holds all 37 columns
        ' when it is added.
        Me.tableC_ZaiSpHistoryDenpyo = New C_ZaiSpHistoryDenpyoDataTable()
        MyBase.Tables.Add(Me.tableC_ZaiSpHistoryDenpyo)
        ' The table's InitClass also sets its own CaseSensitive to True, so the dataset and the
        ' table agree.
        Me.CaseSensitive = True

    End Sub

    ''' <summary>
    ''' Designer convention tied by name to the C_ZaiSpHistoryDenpyo property; returning False keeps
    ''' that property out of generated designer code.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeC_ZaiSpHistoryDenpyo() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Reacts only to removals; an added or refreshed table or relation leaves the cached fields
    ''' alone. Once the typed table is removed, InitVars sets the table field to Nothing, so
    ''' C_ZaiSpHistoryDenpyo returns Nothing rather than the detached table.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Schema provider named by the XmlSchemaProvider attribute on the class. It returns a complex
    ''' type whose content is one xs:any element in the dataset's namespace. It also registers the
    ''' dataset's own XSD in xs, unless the comparison loop below finds a matching schema already
    ''' present under the same target namespace.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
        ' A fresh instance is built only to read its Namespace and generate its XSD; it holds no
        ' rows.
        Dim ds As CZaiSpHistoryDenpyoData = New CZaiSpHistoryDenpyoData()
        Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
        Dim any As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' Only schemas that share the target namespace are candidates. When the namespace is
        ' absent from xs, the schema is added directly at the end.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
            Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
            Try
                Dim schema As System.Xml.Schema.XmlSchema = Nothing
                ' dsSchema is serialized once into s1. Each candidate is serialized into s2, which
                ' SetLength(0) empties before every reuse.
                dsSchema.Write(s1)
                Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current, System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Lengths are compared first, so a size difference skips the byte loop. For
                    ' example, a 1200-byte candidate against a 1180-byte dsSchema moves straight
                    ' on to the next candidate.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0

                        ' Each iteration reads one byte from each stream. The loop stops at the
                        ' first unequal pair or when s1 is exhausted, and both ReadByte calls
                        ' advance their positions before the comparison is made.
                        Do While ((s1.Position <> s1.Length) _
                                    AndAlso (s1.ReadByte = s2.ReadByte))


                        Loop
                        ' Reaching the end of s1 counts as a match, so the type is returned
                        ' without adding the schema to xs a second time.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If

                Loop
            Finally
                ' The Finally block closes both buffers on every exit, including the early Return
                ' inside the loop.
                If (Not (s1) Is Nothing) Then
                    s1.Close()
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close()
                End If
            End Try
        End If
        ' Reached when the namespace was absent or when no candidate met the match test.
        xs.Add(dsSchema)
        Return type
    End Function

    ''' <summary>
    ''' Signature shared by the table's four typed row events. The argument carries the row already
    ''' cast to the typed class, together with the base event's DataRowAction.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Delegate Sub C_ZaiSpHistoryDenpyoRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiSpHistoryDenpyoRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(), _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class C_ZaiSpHistoryDenpyoDataTable
        Inherits System.Data.TypedTableBase(Of C_ZaiSpHistoryDenpyoRow)

        ''' <summary>
        ''' Column at ordinal 0, type Integer. All 37 column fields follow the same lifecycle:
        ''' InitClass creates and adds them, InitVars re-reads them by name after deserialization or
        ''' cloning, and a name missing from Columns leaves its field Nothing.
        ''' </summary>
        Private columnSerialNumber As DataColumn

        ''' <summary>
        ''' Ordinal 1, String. The row's typed ActionKbn getter passes its cell through
        ''' NullReplace.NStr.
        ''' </summary>
        Private columnActionKbn As DataColumn

        ''' <summary>
        ''' Ordinal 2, String. It is stored independently of ActionKbn, and nothing in this class
        ''' links the two values.
        ''' </summary>
        Private columnActionKinoKbn As DataColumn

        ''' <summary>
        ''' Ordinal 3, Boolean, the only Boolean column. Its typed getter uses NullReplace.NBool.
        ''' </summary>
        Private columnDeleteKbn As DataColumn

        ''' <summary>
        ''' Ordinal 4, Integer. No key or uniqueness is defined on it, so duplicate values are
        ''' accepted.
        ''' </summary>
        Private columnRenban As DataColumn

        ''' <summary>
        ''' Ordinal 5, Date. Its typed getter casts with CType instead of a NullReplace helper, so
        ''' reading a DBNull cell through it always ends in StrongTypingException.
        ''' </summary>
        Private columnOpeDate As DataColumn

        ''' <summary>
        ''' Ordinal 6, Integer. Like every column here it carries no constraint, so both duplicates
        ''' and DBNull are accepted.
        ''' </summary>
        Private columnDenpyoNumber As DataColumn

        ''' <summary>
        ''' Ordinal 7, String. Together with the year and month-day columns at ordinals 8 and 9, it
        ''' is stored independently of the Date column DenpyoDate; nothing in this class keeps the
        ''' three parts and the Date in step.
        ''' </summary>
        Private columnDenpyoDateEra As DataColumn

        ''' <summary>
        ''' Ordinal 8, String rather than a numeric type, so sorting and filtering on it compare
        ''' text, not numbers.
        ''' </summary>
        Private columnDenpyoDateYear As DataColumn

        ''' <summary>
        ''' Ordinal 9, String; whatever text format a caller writes is stored as given.
        ''' </summary>
        Private columnDenpyoDateMonthDay As DataColumn

        ''' <summary>
        ''' Ordinal 10, Date, the second Date column. It is read through CType in the same way as
        ''' OpeDate.
        ''' </summary>
        Private columnDenpyoDate As DataColumn

        ''' <summary>
        ''' Ordinal 11, Integer, first of the Kari group at ordinals 11 to 20. The neighbouring code
        ''' columns are Strings, but this one is not, so a value such as "0012" assigned through
        ''' NKariKamokuCode is stored as 12.
        ''' </summary>
        Private columnKariKamokuCode As DataColumn

        ''' <summary>
        ''' Ordinal 12, String; the text column that follows the Integer code at ordinal 11.
        ''' </summary>
        Private columnKariKamokuName As DataColumn

        ''' <summary>
        ''' Ordinal 13, String, so a code such as "001" keeps its leading zeros, unlike the Integer
        ''' column at ordinal 11.
        ''' </summary>
        Private columnKariHojoCode As DataColumn

        ''' <summary>
        ''' Ordinal 14, String, read through NullReplace.NStr like the other text columns.
        ''' </summary>
        Private columnKariHojoName As DataColumn

        ''' <summary>
        ''' Ordinal 15, String, stored as text like the column at ordinal 13.
        ''' </summary>
        Private columnKariBumonCode As DataColumn

        ''' <summary>
        ''' Ordinal 16, String; no constraint ties it to the code at ordinal 15.
        ''' </summary>
        Private columnKariBumonName As DataColumn

        ''' <summary>
        ''' Ordinal 17, String.
        ''' </summary>
        Private columnKariInputKbnName As DataColumn

        ''' <summary>
        ''' Ordinal 18, String rather than Decimal. Nothing in this class derives the Decimal
        ''' columns Kingaku or Shohizeigaku from it.
        ''' </summary>
        Private columnKariZeiritsu As DataColumn

        ''' <summary>
        ''' Ordinal 19, Integer. Its typed getter uses NullReplace.NInt.
        ''' </summary>
        Private columnKariKazeiKbn As DataColumn

        ''' <summary>
        ''' Ordinal 20, String, the last of the Kari group.
        ''' </summary>
        Private columnKariSeikyuKbnName As DataColumn

        ''' <summary>
        ''' Ordinal 21, Integer, first of the Kashi group at ordinals 21 to 30. That group repeats
        ''' the Kari group's name suffixes and types column for column.
        ''' </summary>
        Private columnKashiKamokuCode As DataColumn

        ''' <summary>
        ''' Ordinal 22, String; it mirrors ordinal 12.
        ''' </summary>
        Private columnKashiKamokuName As DataColumn

        ''' <summary>
        ''' Ordinal 23, String; it mirrors ordinal 13 and keeps leading zeros.
        ''' </summary>
        Private columnKashiHojoCode As DataColumn

        ''' <summary>
        ''' Ordinal 24, String; it mirrors ordinal 14.
        ''' </summary>
        Private columnKashiHojoName As DataColumn

        ''' <summary>
        ''' Ordinal 25, String; it mirrors ordinal 15.
        ''' </summary>
        Private columnKashiBumonCode As DataColumn

        ''' <summary>
        ''' Ordinal 26, String; it mirrors ordinal 16.
        ''' </summary>
        Private columnKashiBumonName As DataColumn

        ''' <summary>
        ''' Ordinal 27, String; it mirrors ordinal 17.
        ''' </summary>
        Private columnKashiInputKbnName As DataColumn

        ''' <summary>
        ''' Ordinal 28, String; it mirrors ordinal 18 and is likewise text, not Decimal.
        ''' </summary>
        Private columnKashiZeiritsu As DataColumn

        ''' <summary>
        ''' Ordinal 29, Integer; it mirrors ordinal 19 and is read through NullReplace.NInt.
        ''' </summary>
        Private columnKashiKazeiKbn As DataColumn

        ''' <summary>
        ''' Ordinal 30, String, the last of the Kashi group.
        ''' </summary>
        Private columnKashiSeikyuKbnName As DataColumn

        ''' <summary>
        ''' Ordinal 31, Decimal. Its typed getter uses NullReplace.NDec.
        ''' </summary>
        Private columnKingaku As DataColumn

        ''' <summary>
        ''' Ordinal 32, Decimal. It is stored separately from Kingaku, and nothing in this class
        ''' computes one from the other.
        ''' </summary>
        Private columnShohizeigaku As DataColumn

        ''' <summary>
        ''' Ordinal 33, String.
        ''' </summary>
        Private columnTekiyo As DataColumn

        ''' <summary>
        ''' Ordinal 34, String. The name is spelled InvoceAddName throughout, and InitVars looks the
        ''' column up by exactly that text.
        ''' </summary>
        Private columnInvoceAddName As DataColumn

        ''' <summary>
        ''' Ordinal 35, String.
        ''' </summary>
        Private columnKessan As DataColumn

        ''' <summary>
        ''' Ordinal 36, String. As the last column, it receives the final element of the array built
        ''' in AddC_ZaiSpHistoryDenpyoRow.
        ''' </summary>
        Private columnUserID As DataColumn

        ''' <summary>
        ''' Builds a standalone table. The name is set before InitClass, and BeginInit and EndInit
        ''' bracket the column creation. CreateInstance also calls this constructor, so each
        ''' instance made this way has all 37 columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "C_ZaiSpHistoryDenpyo"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        ''' <summary>
        ''' Wraps the settings of a plain DataTable taken from a parsed schema. The table must
        ''' belong to a DataSet, because each comparison reads table.DataSet. Case sensitivity,
        ''' locale and namespace are copied only when they differ from that DataSet's values, so
        ''' otherwise they stay unset and follow whichever dataset this table joins.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names, for example "ja-JP" against "en-US",
            ' rather than by CultureInfo equality.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally. No columns are copied; the
            ' caller's Merge supplies them.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' Deserializes a table on its own. The base constructor restores the columns and rows, and
        ''' InitVars then binds the column fields to them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        ''' <summary>
        ''' Returns the cached field, not a lookup by name. Each row accessor for this column reads
        ''' ColumnName through this property, so if InitVars left the field Nothing, those accessors
        ''' fail with NullReferenceException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property SerialNumberColumn() As DataColumn
            Get
                Return Me.columnSerialNumber
            End Get
        End Property

        ''' <summary>
        ''' ActionKbn, NActionKbn, IsActionKbnNull and SetActionKbnNull all take their column name
        ''' from this property.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ActionKbnColumn() As DataColumn
            Get
                Return Me.columnActionKbn
            End Get
        End Property

        ''' <summary>
        ''' The row members for ActionKinoKbn resolve their cell through this property's ColumnName.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ActionKinoKbnColumn() As DataColumn
            Get
                Return Me.columnActionKinoKbn
            End Get
        End Property

        ''' <summary>
        ''' Gives DataColumn-level access to the Boolean column, for example in a DataView sort or a
        ''' Select filter.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property DeleteKbnColumn() As DataColumn
            Get
                Return Me.columnDeleteKbn
            End Get
        End Property

        ''' <summary>
        ''' The row members for Renban depend on this property returning a column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property RenbanColumn() As DataColumn
            Get
                Return Me.columnRenban
            End Get
        End Property

        ''' <summary>
        ''' Returns the first Date column; filters against it compare dates, not text.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property OpeDateColumn() As DataColumn
            Get
                Return Me.columnOpeDate
            End Get
        End Property

        ''' <summary>
        ''' The row members for DenpyoNumber resolve through this property.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property DenpyoNumberColumn() As DataColumn
            Get
                Return Me.columnDenpyoNumber
            End Get
        End Property

        ''' <summary>
        ''' Returns the Era text column; the Date column at ordinal 10 has its own separate
        ''' property.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property DenpyoDateEraColumn() As DataColumn
            Get
                Return Me.columnDenpyoDateEra
            End Get
        End Property

        ''' <summary>
        ''' Returns the Year text column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property DenpyoDateYearColumn() As DataColumn
            Get
                Return Me.columnDenpyoDateYear
            End Get
        End Property

        ''' <summary>
        ''' Returns the MonthDay text column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property DenpyoDateMonthDayColumn() As DataColumn
            Get
                Return Me.columnDenpyoDateMonthDay
            End Get
        End Property

        ''' <summary>
        ''' Returns the Date column whose values are independent of the three text parts above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property DenpyoDateColumn() As DataColumn
            Get
                Return Me.columnDenpyoDate
            End Get
        End Property

        ''' <summary>
        ''' Returns the Integer code column of the Kari group.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KariKamokuCodeColumn() As DataColumn
            Get
                Return Me.columnKariKamokuCode
            End Get
        End Property

        ''' <summary>
        ''' The row members for KariKamokuName resolve through this property.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KariKamokuNameColumn() As DataColumn
            Get
                Return Me.columnKariKamokuName
            End Get
        End Property

        ''' <summary>
        ''' Returns the String code column at ordinal 13.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KariHojoCodeColumn() As DataColumn
            Get
                Return Me.columnKariHojoCode
            End Get
        End Property

        ''' <summary>
        ''' The row members for KariHojoName resolve through this property.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KariHojoNameColumn() As DataColumn
            Get
                Return Me.columnKariHojoName
            End Get
        End Property

        ''' <summary>
        ''' Returns the String code column at ordinal 15.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KariBumonCodeColumn() As DataColumn
            Get
                Return Me.columnKariBumonCode
            End Get
        End Property

        ''' <summary>
        ''' The row members for KariBumonName resolve through this property.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KariBumonNameColumn() As DataColumn
            Get
                Return Me.columnKariBumonName
            End Get
        End Property

        ''' <summary>
        ''' The row members for KariInputKbnName resolve through this property.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KariInputKbnNameColumn() As DataColumn
            Get
                Return Me.columnKariInputKbnName
            End Get
        End Property

        ''' <summary>
        ''' Returns the text column at ordinal 18; a Select filter against it compares strings.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KariZeiritsuColumn() As DataColumn
            Get
                Return Me.columnKariZeiritsu
            End Get
        End Property

        ''' <summary>
        ''' Returns the Integer column at ordinal 19.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KariKazeiKbnColumn() As DataColumn
            Get
                Return Me.columnKariKazeiKbn
            End Get
        End Property

        ''' <summary>
        ''' The row members for KariSeikyuKbnName resolve through this property.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KariSeikyuKbnNameColumn() As DataColumn
            Get
                Return Me.columnKariSeikyuKbnName
            End Get
        End Property

        ''' <summary>
        ''' Returns the Integer code column of the Kashi group.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KashiKamokuCodeColumn() As DataColumn
            Get
                Return Me.columnKashiKamokuCode
            End Get
        End Property

        ''' <summary>
        ''' The row members for KashiKamokuName resolve through this property.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KashiKamokuNameColumn() As DataColumn
            Get
                Return Me.columnKashiKamokuName
            End Get
        End Property

        ''' <summary>
        ''' Returns the String code column at ordinal 23.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KashiHojoCodeColumn() As DataColumn
            Get
                Return Me.columnKashiHojoCode
            End Get
        End Property

        ''' <summary>
        ''' The row members for KashiHojoName resolve through this property.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KashiHojoNameColumn() As DataColumn
            Get
                Return Me.columnKashiHojoName
            End Get
        End Property

        ''' <summary>
        ''' Returns the String code column at ordinal 25.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KashiBumonCodeColumn() As DataColumn
            Get
                Return Me.columnKashiBumonCode
            End Get
        End Property

        ''' <summary>
        ''' The row members for KashiBumonName resolve through this property.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KashiBumonNameColumn() As DataColumn
            Get
                Return Me.columnKashiBumonName
            End Get
        End Property

        ''' <summary>
        ''' The row members for KashiInputKbnName resolve through this property.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KashiInputKbnNameColumn() As DataColumn
            Get
                Return Me.columnKashiInputKbnName
            End Get
        End Property

        ''' <summary>
        ''' Returns the text column at ordinal 28.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KashiZeiritsuColumn() As DataColumn
            Get
                Return Me.columnKashiZeiritsu
            End Get
        End Property

        ''' <summary>
        ''' Returns the Integer column at ordinal 29.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KashiKazeiKbnColumn() As DataColumn
            Get
                Return Me.columnKashiKazeiKbn
            End Get
        End Property

        ''' <summary>
        ''' The row members for KashiSeikyuKbnName resolve through this property.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KashiSeikyuKbnNameColumn() As DataColumn
            Get
                Return Me.columnKashiSeikyuKbnName
            End Get
        End Property

        ''' <summary>
        ''' Returns the first Decimal column; it can be used in a DataTable.Compute aggregate such
        ''' as Sum.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KingakuColumn() As DataColumn
            Get
                Return Me.columnKingaku
            End Get
        End Property

        ''' <summary>
        ''' Returns the second Decimal column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ShohizeigakuColumn() As DataColumn
            Get
                Return Me.columnShohizeigaku
            End Get
        End Property

        ''' <summary>
        ''' The row members for Tekiyo resolve through this property.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property TekiyoColumn() As DataColumn
            Get
                Return Me.columnTekiyo
            End Get
        End Property

        ''' <summary>
        ''' The property name carries the same InvoceAddName spelling as the column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property InvoceAddNameColumn() As DataColumn
            Get
                Return Me.columnInvoceAddName
            End Get
        End Property

        ''' <summary>
        ''' The row members for Kessan resolve through this property.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KessanColumn() As DataColumn
            Get
                Return Me.columnKessan
            End Get
        End Property

        ''' <summary>
        ''' Returns the last column, at ordinal 36.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property UserIDColumn() As DataColumn
            Get
                Return Me.columnUserID
            End Get
        End Property

        ''' <summary>
        ''' Counts Rows, which still includes rows marked Deleted until AcceptChanges. Rows taken
        ''' out with RemoveC_ZaiSpHistoryDenpyoRow are no longer counted.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Zero-based positional access, cast to the typed row. An index outside 0 to Count - 1
        ''' makes Rows throw: with 3 rows, Item(2) is the last row and Item(3) throws.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiSpHistoryDenpyoRow
            Get
                Return CType(Me.Rows(index), C_ZaiSpHistoryDenpyoRow)
            End Get
        End Property

        ''' <summary>
        ''' Raised by OnRowChanging after the base table's untyped RowChanging event.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event C_ZaiSpHistoryDenpyoRowChanging As C_ZaiSpHistoryDenpyoRowChangeEventHandler

        ''' <summary>
        ''' Raised by OnRowChanged after the base table's untyped RowChanged event.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event C_ZaiSpHistoryDenpyoRowChanged As C_ZaiSpHistoryDenpyoRowChangeEventHandler

        ''' <summary>
        ''' Raised by OnRowDeleting while the row's current values can still be read.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event C_ZaiSpHistoryDenpyoRowDeleting As C_ZaiSpHistoryDenpyoRowChangeEventHandler

        ''' <summary>
        ''' Raised by OnRowDeleted after the row has been marked deleted.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event C_ZaiSpHistoryDenpyoRowDeleted As C_ZaiSpHistoryDenpyoRowChangeEventHandler

        ''' <summary>
        ''' Adds a row created by NewC_ZaiSpHistoryDenpyoRow. Rows.Add rejects a row that already
        ''' belongs to a table, and the add raises the row-change events with DataRowAction.Add.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Sub AddC_ZaiSpHistoryDenpyoRow(ByVal row As C_ZaiSpHistoryDenpyoRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates, fills and adds a row in one call. Values are placed by position, so their order
        ''' must match the column order created in InitClass. Each parameter is either a
        ''' non-nullable value type or a String, so a DBNull cell can't be requested here; use the
        ''' other overload together with the SetXNull methods instead.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function AddC_ZaiSpHistoryDenpyoRow(ByVal SerialNumber As Integer, ByVal ActionKbn As String, ByVal ActionKinoKbn As String, ByVal DeleteKbn As Boolean, ByVal Renban As Integer, ByVal OpeDate As Date, ByVal DenpyoNumber As Integer, ByVal DenpyoDateEra As String, ByVal DenpyoDateYear As String, ByVal DenpyoDateMonthDay As String, ByVal DenpyoDate As Date, ByVal KariKamokuCode As Integer, ByVal KariKamokuName As String, ByVal KariHojoCode As String, ByVal KariHojoName As String, ByVal KariBumonCode As String, ByVal KariBumonName As String, ByVal KariInputKbnName As String, ByVal KariZeiritsu As String, ByVal KariKazeiKbn As Integer, ByVal KariSeikyuKbnName As String, ByVal KashiKamokuCode As Integer, ByVal KashiKamokuName As String, ByVal KashiHojoCode As String, ByVal KashiHojoName As String, ByVal KashiBumonCode As String, ByVal KashiBumonName As String, ByVal KashiInputKbnName As String, ByVal KashiZeiritsu As String, ByVal KashiKazeiKbn As Integer, ByVal KashiSeikyuKbnName As String, ByVal Kingaku As Decimal, ByVal Shohizeigaku As Decimal, ByVal Tekiyo As String, ByVal InvoceAddName As String, ByVal Kessan As String, ByVal UserID As String) As C_ZaiSpHistoryDenpyoRow
            Dim rowC_ZaiSpHistoryDenpyoRow As C_ZaiSpHistoryDenpyoRow = CType(Me.NewRow, C_ZaiSpHistoryDenpyoRow)
            ' The array order is the contract: element 0 goes to SerialNumber and element 36 to
            ' UserID. Swapping two String arguments stores each value in the other's column
            ' without any error.
            Dim columnValuesArray() As Object = New Object() {SerialNumber, ActionKbn, ActionKinoKbn, DeleteKbn, Renban, OpeDate, DenpyoNumber, DenpyoDateEra, DenpyoDateYear, DenpyoDateMonthDay, DenpyoDate, KariKamokuCode, KariKamokuName, KariHojoCode, KariHojoName, KariBumonCode, KariBumonName, KariInputKbnName, KariZeiritsu, KariKazeiKbn, KariSeikyuKbnName, KashiKamokuCode, KashiKamokuName, KashiHojoCode, KashiHojoName, KashiBumonCode, KashiBumonName, KashiInputKbnName, KashiZeiritsu, KashiKazeiKbn, KashiSeikyuKbnName, Kingaku, Shohizeigaku, Tekiyo, InvoceAddName, Kessan, UserID}
            ' Assigning ItemArray sets all 37 cells on the detached row before it joins the table.
            rowC_ZaiSpHistoryDenpyoRow.ItemArray = columnValuesArray
            ' The row enters Rows only here, and this raises the row-change events with Action
            ' Add.
            Me.Rows.Add(rowC_ZaiSpHistoryDenpyoRow)
            Return rowC_ZaiSpHistoryDenpyoRow
        End Function

        ''' <summary>
        ''' The base clone copies the schema without rows, using CreateInstance to get a typed
        ''' instance. InitVars then points the clone's column fields at its own columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overrides Function Clone() As DataTable
            Dim cln As C_ZaiSpHistoryDenpyoDataTable = CType(MyBase.Clone, C_ZaiSpHistoryDenpyoDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Used by the base DataTable whenever it needs a new instance of the same type, for
        ''' example in Clone, so copies stay typed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function CreateInstance() As DataTable
            Return New C_ZaiSpHistoryDenpyoDataTable()
        End Function

        ''' <summary>
        ''' Re-reads all 37 column fields by name from Columns. A name missing from Columns leaves
        ''' its field Nothing, and the row accessors that go through that field then fail with
        ''' NullReferenceException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            Me.columnSerialNumber = MyBase.Columns("SerialNumber")
            Me.columnActionKbn = MyBase.Columns("ActionKbn")
            Me.columnActionKinoKbn = MyBase.Columns("ActionKinoKbn")
            Me.columnDeleteKbn = MyBase.Columns("DeleteKbn")
            Me.columnRenban = MyBase.Columns("Renban")
            Me.columnOpeDate = MyBase.Columns("OpeDate")
            Me.columnDenpyoNumber = MyBase.Columns("DenpyoNumber")
            Me.columnDenpyoDateEra = MyBase.Columns("DenpyoDateEra")
            Me.columnDenpyoDateYear = MyBase.Columns("DenpyoDateYear")
            Me.columnDenpyoDateMonthDay = MyBase.Columns("DenpyoDateMonthDay")
            Me.columnDenpyoDate = MyBase.Columns("DenpyoDate")
            Me.columnKariKamokuCode = MyBase.Columns("KariKamokuCode")
            Me.columnKariKamokuName = MyBase.Columns("KariKamokuName")
            Me.columnKariHojoCode = MyBase.Columns("KariHojoCode")
            Me.columnKariHojoName = MyBase.Columns("KariHojoName")
            Me.columnKariBumonCode = MyBase.Columns("KariBumonCode")
            Me.columnKariBumonName = MyBase.Columns("KariBumonName")
            Me.columnKariInputKbnName = MyBase.Columns("KariInputKbnName")
            Me.columnKariZeiritsu = MyBase.Columns("KariZeiritsu")
            Me.columnKariKazeiKbn = MyBase.Columns("KariKazeiKbn")
            Me.columnKariSeikyuKbnName = MyBase.Columns("KariSeikyuKbnName")
            Me.columnKashiKamokuCode = MyBase.Columns("KashiKamokuCode")
            Me.columnKashiKamokuName = MyBase.Columns("KashiKamokuName")
            Me.columnKashiHojoCode = MyBase.Columns("KashiHojoCode")
            Me.columnKashiHojoName = MyBase.Columns("KashiHojoName")
            Me.columnKashiBumonCode = MyBase.Columns("KashiBumonCode")
            Me.columnKashiBumonName = MyBase.Columns("KashiBumonName")
            Me.columnKashiInputKbnName = MyBase.Columns("KashiInputKbnName")
            Me.columnKashiZeiritsu = MyBase.Columns("KashiZeiritsu")
            Me.columnKashiKazeiKbn = MyBase.Columns("KashiKazeiKbn")
            Me.columnKashiSeikyuKbnName = MyBase.Columns("KashiSeikyuKbnName")
            Me.columnKingaku = MyBase.Columns("Kingaku")
            Me.columnShohizeigaku = MyBase.Columns("Shohizeigaku")
            Me.columnTekiyo = MyBase.Columns("Tekiyo")
            Me.columnInvoceAddName = MyBase.Columns("InvoceAddName")
            Me.columnKessan = MyBase.Columns("Kessan")
            Me.columnUserID = MyBase.Columns("UserID")
        End Sub

        ''' <summary>
        ''' Creates the 37 columns in the order that fixes their ordinals and ItemArray positions.
        ''' Each is an element-mapped column with no expression, so each is writable, allows DBNull
        ''' and starts with DBNull as its value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitClass()
            ' Ordinal 0 is added first. Inserting a column anywhere but at the end shifts every
            ' later ordinal, and the positional array in AddC_ZaiSpHistoryDenpyoRow must then be
            ' reordered to match.
            Me.columnSerialNumber = New DataColumn("SerialNumber", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerialNumber)
            Me.columnActionKbn = New DataColumn("ActionKbn", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActionKbn)
            Me.columnActionKinoKbn = New DataColumn("ActionKinoKbn", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActionKinoKbn)
            Me.columnDeleteKbn = New DataColumn("DeleteKbn", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeleteKbn)
            Me.columnRenban = New DataColumn("Renban", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRenban)
            Me.columnOpeDate = New DataColumn("OpeDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpeDate)
            Me.columnDenpyoNumber = New DataColumn("DenpyoNumber", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDenpyoNumber)
            Me.columnDenpyoDateEra = New DataColumn("DenpyoDateEra", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDenpyoDateEra)
            Me.columnDenpyoDateYear = New DataColumn("DenpyoDateYear", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDenpyoDateYear)
            Me.columnDenpyoDateMonthDay = New DataColumn("DenpyoDateMonthDay", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDenpyoDateMonthDay)
            Me.columnDenpyoDate = New DataColumn("DenpyoDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDenpyoDate)
            Me.columnKariKamokuCode = New DataColumn("KariKamokuCode", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariKamokuCode)
            Me.columnKariKamokuName = New DataColumn("KariKamokuName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariKamokuName)
            Me.columnKariHojoCode = New DataColumn("KariHojoCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariHojoCode)
            Me.columnKariHojoName = New DataColumn("KariHojoName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariHojoName)
            Me.columnKariBumonCode = New DataColumn("KariBumonCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariBumonCode)
            Me.columnKariBumonName = New DataColumn("KariBumonName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariBumonName)
            Me.columnKariInputKbnName = New DataColumn("KariInputKbnName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariInputKbnName)
            Me.columnKariZeiritsu = New DataColumn("KariZeiritsu", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariZeiritsu)
            Me.columnKariKazeiKbn = New DataColumn("KariKazeiKbn", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariKazeiKbn)
            Me.columnKariSeikyuKbnName = New DataColumn("KariSeikyuKbnName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariSeikyuKbnName)
            Me.columnKashiKamokuCode = New DataColumn("KashiKamokuCode", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiKamokuCode)
            Me.columnKashiKamokuName = New DataColumn("KashiKamokuName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiKamokuName)
            Me.columnKashiHojoCode = New DataColumn("KashiHojoCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiHojoCode)
            Me.columnKashiHojoName = New DataColumn("KashiHojoName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiHojoName)
            Me.columnKashiBumonCode = New DataColumn("KashiBumonCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiBumonCode)
            Me.columnKashiBumonName = New DataColumn("KashiBumonName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiBumonName)
            Me.columnKashiInputKbnName = New DataColumn("KashiInputKbnName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiInputKbnName)
            Me.columnKashiZeiritsu = New DataColumn("KashiZeiritsu", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiZeiritsu)
            Me.columnKashiKazeiKbn = New DataColumn("KashiKazeiKbn", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiKazeiKbn)
            Me.columnKashiSeikyuKbnName = New DataColumn("KashiSeikyuKbnName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiSeikyuKbnName)
            Me.columnKingaku = New DataColumn("Kingaku", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku)
            Me.columnShohizeigaku = New DataColumn("Shohizeigaku", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizeigaku)
            Me.columnTekiyo = New DataColumn("Tekiyo", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyo)
            Me.columnInvoceAddName = New DataColumn("InvoceAddName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoceAddName)
            Me.columnKessan = New DataColumn("Kessan", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKessan)
            Me.columnUserID = New DataColumn("UserID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserID)
            ' Set after the columns exist; it governs string comparison in this table's Select,
            ' sorting and filtering.
            Me.CaseSensitive = True
        End Sub

        ''' <summary>
        ''' Returns a detached row with this table's schema. The row is not in Rows until it is
        ''' passed to AddC_ZaiSpHistoryDenpyoRow, and its cells start as DBNull because no column
        ''' defines a default.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function NewC_ZaiSpHistoryDenpyoRow() As C_ZaiSpHistoryDenpyoRow
            Return CType(Me.NewRow, C_ZaiSpHistoryDenpyoRow)
        End Function

        ''' <summary>
        ''' Makes each row the base table creates a C_ZaiSpHistoryDenpyoRow. The casts in Item and
        ''' in the four event methods depend on this.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New C_ZaiSpHistoryDenpyoRow(builder)
        End Function

        ''' <summary>
        ''' Reports the typed row class to the base table, matching what NewRowFromBuilder creates.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(C_ZaiSpHistoryDenpyoRow)
        End Function

        ''' <summary>
        ''' The base call comes first, so handlers of the untyped RowChanged event run before
        ''' C_ZaiSpHistoryDenpyoRowChanged. The typed event receives a new argument object carrying
        ''' the row cast to the typed class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' Checks the event's hidden backing field, so no argument object is allocated when
            ' nothing is subscribed.
            If (Not (Me.C_ZaiSpHistoryDenpyoRowChangedEvent) Is Nothing) Then
                RaiseEvent C_ZaiSpHistoryDenpyoRowChanged(Me, New C_ZaiSpHistoryDenpyoRowChangeEvent(CType(e.Row, C_ZaiSpHistoryDenpyoRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Same order as OnRowChanged. An exception thrown by a handler here propagates out of the
        ''' operation that triggered the change.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.C_ZaiSpHistoryDenpyoRowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiSpHistoryDenpyoRowChanging(Me, New C_ZaiSpHistoryDenpyoRowChangeEvent(CType(e.Row, C_ZaiSpHistoryDenpyoRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised after Delete has marked the row. Its current values are no longer readable, so
        ''' typed getters on e.Row throw DeletedRowInaccessibleException; a row that had been
        ''' accepted earlier can still be read with DataRowVersion.Original.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ZaiSpHistoryDenpyoRowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiSpHistoryDenpyoRowDeleted(Me, New C_ZaiSpHistoryDenpyoRowChangeEvent(CType(e.Row, C_ZaiSpHistoryDenpyoRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised before the row is marked deleted, so handlers can still read its values through
        ''' the typed properties.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ZaiSpHistoryDenpyoRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiSpHistoryDenpyoRowDeleting(Me, New C_ZaiSpHistoryDenpyoRowChangeEvent(CType(e.Row, C_ZaiSpHistoryDenpyoRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Takes the row out of Rows at once instead of leaving it marked Deleted, so no pending
        ''' deletion stays in the table's change tracking.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub RemoveC_ZaiSpHistoryDenpyoRow(ByVal row As C_ZaiSpHistoryDenpyoRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Schema provider for the table class. The returned type allows any number of inline XSD
        ''' elements followed by one diffgram element, both processed laxly, and it carries two
        ''' fixed attributes naming the dataset namespace and the table class. The dataset's XSD is
        ''' registered in xs with the same comparison used in GetTypedDataSetSchema.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A whole dataset is built because the schema and namespace come from the dataset, not
            ' from a lone table.
            Dim ds As CZaiSpHistoryDenpyoData = New CZaiSpHistoryDenpyoData()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' In System.Xml.Schema, Decimal.MaxValue stands for maxOccurs="unbounded".
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with MaxOccurs left at its default of 1 requires exactly one diffgram
            ' element.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' The class name is a literal here, so renaming the class without updating it leaves
            ' the schema naming the old type.
            attribute2.FixedValue = "C_ZaiSpHistoryDenpyoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Same duplicate check as in GetTypedDataSetSchema: equal lengths first, then the byte
            ' loop, and a match returns without adding.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A candidate of a different length is skipped without reading any bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            ' s1 reaching its end counts as a match.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    ' Both buffers are closed on every exit, including the early Return.
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' Reached when no candidate matched or the namespace was absent.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class C_ZaiSpHistoryDenpyoRow
        Inherits System.Data.DataRow

        ''' <summary>
        ''' Typed table captured once in the constructor; every accessor reaches its column name
        ''' through it.
        ''' </summary>
        Private tableC_ZaiSpHistoryDenpyo As C_ZaiSpHistoryDenpyoDataTable

        ''' <summary>
        ''' Rows are created through NewRowFromBuilder. Me.Table comes from the builder, so the cast
        ''' succeeds when the builder belongs to a C_ZaiSpHistoryDenpyoDataTable.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiSpHistoryDenpyo = CType(Me.Table, C_ZaiSpHistoryDenpyoDataTable)
        End Sub

        ''' <summary>
        ''' Raw access with no conversion: a null cell comes back as DBNull.Value. On writes the
        ''' column converts the value, so NSerialNumber = "42" stores Integer 42, while "abc" is
        ''' rejected by DataRow with ArgumentException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NSerialNumber() As Object
            Get
                Return Me(Me.tableC_ZaiSpHistoryDenpyo.SerialNumberColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiSpHistoryDenpyo.SerialNumberColumn.ColumnName) = value
            End Set
        End Property

#Region "フィールドアクセサをオーバーライド"
        ''' <summary>
        ''' Typed read through NullReplace.NInt. What a DBNull cell yields is decided by that
        ''' helper; only an InvalidCastException it throws is rewrapped as StrongTypingException,
        ''' with the original as InnerException.
        ''' </summary>
        Public Shadows Property SerialNumber() As Integer
            Get
                Try
                    Return NullReplace.NInt(Me(Me.tableC_ZaiSpHistoryDenpyo.SerialNumberColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'C_ZaiSpHistoryDenpyo' にある列 'SerialNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                ' Writing through the row indexer on a row in a table raises ColumnChanging,
                ' ColumnChanged and the row-change events. Inside BeginEdit, the row events wait
                ' for EndEdit.
                Me(Me.tableC_ZaiSpHistoryDenpyo.SerialNumberColumn.ColumnName) = value
            End Set
        End Property
#End Region

        ''' <summary>
        ''' Returns DBNull.Value for a null cell, so callers can test for it without going through
        ''' NStr.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NActionKbn() As Object
            Get
                Return Me(Me.tableC_ZaiSpHistoryDenpyo.ActionKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiSpHistoryDenpyo.ActionKbnColumn.ColumnName) = value
            End Set
        End Property

#Region "フィールドアクセサをオーバーライド"
        ''' <summary>
        ''' Typed read through NullReplace.NStr. Exceptions other than InvalidCastException pass
        ''' through unwrapped.
        ''' </summary>
        Public Shadows Property ActionKbn() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiSpHistoryDenpyo.ActionKbnColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'C_ZaiSpHistoryDenpyo' にある列 'ActionKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' On an attached row, this assignment raises the table's typed and untyped change
                ' events.
                Me(Me.tableC_ZaiSpHistoryDenpyo.ActionKbnColumn.ColumnName) = value
            End Set
        End Property
#End Region

        ''' <summary>
        ''' Raw Object access to the cell at ordinal 2.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NActionKinoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiSpHistoryDenpyo.ActionKinoKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiSpHistoryDenpyo.ActionKinoKbnColumn.ColumnName) = value
            End Set
        End Property

#Region "フィールドアクセサをオーバーライド"
        ''' <summary>
        ''' Same NStr-based read as ActionKbn, applied to the cell at ordinal 2.
        ''' </summary>
        Public Shadows Property ActionKinoKbn() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiSpHistoryDenpyo.ActionKinoKbnColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'C_ZaiSpHistoryDenpyo' にある列 'ActionKinoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiSpHistoryDenpyo.ActionKinoKbnColumn.ColumnName) = value
            End Set
        End Property
#End Region

        ''' <summary>
        ''' Raw access to the Boolean cell. A string "true" written here is converted by the column,
        ''' and a non-Boolean text value is rejected with ArgumentException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NDeleteKbn() As Object
            Get
                Return Me(Me.tableC_ZaiSpHistoryDenpyo.DeleteKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiSpHistoryDenpyo.DeleteKbnColumn.ColumnName) = value
            End Set
        End Property

#Region "フィールドアクセサをオーバーライド"
        ''' <summary>
        ''' Typed read through NullReplace.NBool, the only Boolean getter in this class.
        ''' </summary>
        Public Shadows Property DeleteKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableC_ZaiSpHistoryDenpyo.DeleteKbnColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'C_ZaiSpHistoryDenpyo' にある列 'DeleteKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableC_ZaiSpHistoryDenpyo.DeleteKbnColumn.ColumnName) = value
            End Set
        End Property
#End Region

        ''' <summary>
        ''' Raw access to the Integer cell at ordinal 4.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NRenban() As Object
            Get
                Return Me(Me.tableC_ZaiSpHistoryDenpyo.RenbanColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiSpHistoryDenpyo.RenbanColumn.ColumnName) = value
            End Set
        End Property

#Region "フィールドアクセサをオーバーライド"
        ''' <summary>
        ''' Typed read through NullReplace.NInt; use IsRenbanNull when DBNull must be told apart
        ''' from the helper's result.
        ''' </summary>
        Public Shadows Property Renban() As Integer
            Get
                Try
                    Return NullReplace.NInt(Me(Me.tableC_ZaiSpHistoryDenpyo.RenbanColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'C_ZaiSpHistoryDenpyo' にある列 'Renban' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableC_ZaiSpHistoryDenpyo.RenbanColumn.ColumnName) = value
            End Set
        End Property
#End Region

        ''' <summary>
        ''' Raw access to the first Date cell; the only way to read a DBNull here without an
        ''' exception.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NOpeDate() As Object
            Get
                Return Me(Me.tableC_ZaiSpHistoryDenpyo.OpeDateColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiSpHistoryDenpyo.OpeDateColumn.ColumnName) = value
            End Set
        End Property

#Region "フィールドアクセサをオーバーライド"
        ''' <summary>
        ''' CType(DBNull.Value, Date) raises InvalidCastException, so a null cell always surfaces
        ''' from this getter as StrongTypingException.
        ''' </summary>
        Public Shadows Property OpeDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableC_ZaiSpHistoryDenpyo.OpeDateColumn.ColumnName), Date)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'C_ZaiSpHistoryDenpyo' にある列 'OpeDate' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Date)
                ' A Date value can't express DBNull; call SetOpeDateNull to clear the cell.
                Me(Me.tableC_ZaiSpHistoryDenpyo.OpeDateColumn.ColumnName) = value
            End Set
        End Property
#End Region

        ''' <summary>
        ''' Raw access to the Integer cell at ordinal 6.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NDenpyoNumber() As Object
            Get
                Return Me(Me.tableC_ZaiSpHistoryDenpyo.DenpyoNumberColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiSpHistoryDenpyo.DenpyoNumberColumn.ColumnName) = value
            End Set
        End Property

#Region "フィールドアクセサをオーバーライド"
        ''' <summary>
        ''' Typed read through NullReplace.NInt.
        ''' </summary>
        Public Shadows Property DenpyoNumber() As Integer
            Get
                Try
                    Return NullReplace.NInt(Me(Me.tableC_ZaiSpHistoryDenpyo.DenpyoNumberColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'C_ZaiSpHistoryDenpyo' にある列 'DenpyoNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableC_ZaiSpHistoryDenpyo.DenpyoNumberColumn.ColumnName) = value
            End Set
        End Property
#End Region

        ''' <summary>
        ''' Raw access to the Era text cell.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NDenpyoDateEra() As Object
            Get
                Return Me(Me.tableC_ZaiSpHistoryDenpyo.DenpyoDateEraColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiSpHistoryDenpyo.DenpyoDateEraColumn.ColumnName) = value
            End Set
        End Property

#Region "フィールドアクセサをオーバーライド"
        ''' <summary>
        ''' Typed text read. Writing it leaves DenpyoDate and the other two parts unchanged.
        ''' </summary>
        Public Shadows Property DenpyoDateEra() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiSpHistoryDenpyo.DenpyoDateEraColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'C_ZaiSpHistoryDenpyo' にある列 'DenpyoDateEra' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiSpHistoryDenpyo.DenpyoDateEraColumn.ColumnName) = value
            End Set
        End Property
#End Region

        ''' <summary>
        ''' Raw access to the Year text cell.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NDenpyoDateYear() As Object
            Get
                Return Me(Me.tableC_ZaiSpHistoryDenpyo.DenpyoDateYearColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiSpHistoryDenpyo.DenpyoDateYearColumn.ColumnName) = value
            End Set
        End Property

#Region "フィールドアクセサをオーバーライド"
        ''' <summary>
        ''' Typed text read through NullReplace.NStr.
        ''' </summary>
        Public Shadows Property DenpyoDateYear() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiSpHistoryDenpyo.DenpyoDateYearColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'C_ZaiSpHistoryDenpyo' にある列 'DenpyoDateYear' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiSpHistoryDenpyo.DenpyoDateYearColumn.ColumnName) = value
            End Set
        End Property
#End Region

        ''' <summary>
        ''' Raw access to the MonthDay text cell.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NDenpyoDateMonthDay() As Object
            Get
                Return Me(Me.tableC_ZaiSpHistoryDenpyo.DenpyoDateMonthDayColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiSpHistoryDenpyo.DenpyoDateMonthDayColumn.ColumnName) = value
            End Set
        End Property

#Region "フィールドアクセサをオーバーライド"
        ''' <summary>
        ''' Typed text read through NullReplace.NStr.
        ''' </summary>
        Public Shadows Property DenpyoDateMonthDay() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiSpHistoryDenpyo.DenpyoDateMonthDayColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'C_ZaiSpHistoryDenpyo' にある列 'DenpyoDateMonthDay' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiSpHistoryDenpyo.DenpyoDateMonthDayColumn.ColumnName) = value
            End Set
        End Property
#End Region

        ''' <summary>
        ''' Raw access to the second Date cell.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NDenpyoDate() As Object
            Get
                Return Me(Me.tableC_ZaiSpHistoryDenpyo.DenpyoDateColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiSpHistoryDenpyo.DenpyoDateColumn.ColumnName) = value
            End Set
        End Property

#Region "フィールドアクセサをオーバーライド"
        ''' <summary>
        ''' Like OpeDate, a null cell always ends in StrongTypingException here.
        ''' </summary>
        Public Shadows Property DenpyoDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableC_ZaiSpHistoryDenpyo.DenpyoDateColumn.ColumnName), Date)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'C_ZaiSpHistoryDenpyo' にある列 'DenpyoDate' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Date)
                ' Setting the Date does not update the Era, Year or MonthDay columns.
                Me(Me.tableC_ZaiSpHistoryDenpyo.DenpyoDateColumn.ColumnName) = value
            End Set
        End Property
#End Region

        ''' <summary>
        ''' Raw access to the Kari Integer code. For example, "0012" written here is stored as 12.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKariKamokuCode() As Object
            Get
                Return Me(Me.tableC_ZaiSpHistoryDenpyo.KariKamokuCodeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiSpHistoryDenpyo.KariKamokuCodeColumn.ColumnName) = value
            End Set
        End Property

#Region "フィールドアクセサをオーバーライド"
        ''' <summary>
        ''' Typed read through NullReplace.NInt.
        ''' </summary>
        Public Shadows Property KariKamokuCode() As Integer
            Get
                Try
                    Return NullReplace.NInt(Me(Me.tableC_ZaiSpHistoryDenpyo.KariKamokuCodeColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'C_ZaiSpHistoryDenpyo' にある列 'KariKamokuCode' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableC_ZaiSpHistoryDenpyo.KariKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
#End Region

        ''' <summary>
        ''' Raw access to the cell at ordinal 12.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKariKamokuName() As Object
            Get
                Return Me(Me.tableC_ZaiSpHistoryDenpyo.KariKamokuNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiSpHistoryDenpyo.KariKamokuNameColumn.ColumnName) = value
            End Set
        End Property

#Region "フィールドアクセサをオーバーライド"
        ''' <summary>
        ''' Typed text read through NullReplace.NStr.
        ''' </summary>
        Public Shadows Property KariKamokuName() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiSpHistoryDenpyo.KariKamokuNameColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'C_ZaiSpHistoryDenpyo' にある列 'KariKamokuName' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiSpHistoryDenpyo.KariKamokuNameColumn.ColumnName) = value
            End Set
        End Property
#End Region

        ''' <summary>
        ''' Raw access to the String code at ordinal 13; leading zeros are kept.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKariHojoCode() As Object
            Get
                Return Me(Me.tableC_ZaiSpHistoryDenpyo.KariHojoCodeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiSpHistoryDenpyo.KariHojoCodeColumn.ColumnName) = value
            End Set
        End Property

#Region "フィールドアクセサをオーバーライド"
        ''' <summary>
        ''' Typed text read; the value is returned as stored, with no numeric conversion.
        ''' </summary>
        Public Shadows Property KariHojoCode() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiSpHistoryDenpyo.KariHojoCodeColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'C_ZaiSpHistoryDenpyo' にある列 'KariHojoCode' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiSpHistoryDenpyo.KariHojoCodeColumn.ColumnName) = value
            End Set
        End Property
#End Region

        ''' <summary>
        ''' Raw access to the cell at ordinal 14.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKariHojoName() As Object
            Get
                Return Me(Me.tableC_ZaiSpHistoryDenpyo.KariHojoNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiSpHistoryDenpyo.KariHojoNameColumn.ColumnName) = value
            End Set
        End Property

#Region "フィールドアクセサをオーバーライド"
        ''' <summary>
        ''' Typed text read through NullReplace.NStr.
        ''' </summary>
        Public Shadows Property KariHojoName() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiSpHistoryDenpyo.KariHojoNameColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'C_ZaiSpHistoryDenpyo' にある列 'KariHojoName' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiSpHistoryDenpyo.KariHojoNameColumn.ColumnName) = value
            End Set
        End Property
#End Region

        ''' <summary>
        ''' Raw access to the String code at ordinal 15.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKariBumonCode() As Object
            Get
                Return Me(Me.tableC_ZaiSpHistoryDenpyo.KariBumonCodeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiSpHistoryDenpyo.KariBumonCodeColumn.ColumnName) = value
            End Set
        End Property

#Region "フィールドアクセサをオーバーライド"
        ''' <summary>
        ''' Typed text read through NullReplace.NStr.
        ''' </summary>
        Public Shadows Property KariBumonCode() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiSpHistoryDenpyo.KariBumonCodeColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'C_ZaiSpHistoryDenpyo' にある列 'KariBumonCode' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiSpHistoryDenpyo.KariBumonCodeColumn.ColumnName) = value
            End Set
        End Property
#End Region

        ''' <summary>
        ''' Raw access to the cell at ordinal 16.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKariBumonName() As Object
            Get
                Return Me(Me.tableC_ZaiSpHistoryDenpyo.KariBumonNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiSpHistoryDenpyo.KariBumonNameColumn.ColumnName) = value
            End Set
        End Property

#Region "フィールドアクセサをオーバーライド"
        ''' <summary>
        ''' Typed text read through NullReplace.NStr.
        ''' </summary>
        Public Shadows Property KariBumonName() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiSpHistoryDenpyo.KariBumonNameColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'C_ZaiSpHistoryDenpyo' にある列 'KariBumonName' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiSpHistoryDenpyo.KariBumonNameColumn.ColumnName) = value
            End Set
        End Property
#End Region

        ''' <summary>
        ''' Raw access to the cell at ordinal 17.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKariInputKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiSpHistoryDenpyo.KariInputKbnNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiSpHistoryDenpyo.KariInputKbnNameColumn.ColumnName) = value
            End Set
        End Property

#Region "フィールドアクセサをオーバーライド"
        ''' <summary>
        ''' Typed text read through NullReplace.NStr.
        ''' </summary>
        Public Shadows Property KariInputKbnName() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiSpHistoryDenpyo.KariInputKbnNameColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'C_ZaiSpHistoryDenpyo' にある列 'KariInputKbnName' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiSpHistoryDenpyo.KariInputKbnNameColumn.ColumnName) = value
            End Set
        End Property
#End Region

        ''' <summary>
        ''' Raw access to the text cell at ordinal 18. A numeric value written here is stored as its
        ''' string form.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKariZeiritsu() As Object
            Get
                Return Me(Me.tableC_ZaiSpHistoryDenpyo.KariZeiritsuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiSpHistoryDenpyo.KariZeiritsuColumn.ColumnName) = value
            End Set
        End Property

#Region "フィールドアクセサをオーバーライド"
        ''' <summary>
        ''' Returns text. Callers doing arithmetic must parse it themselves, since no conversion
        ''' happens here.
        ''' </summary>
        Public Shadows Property KariZeiritsu() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiSpHistoryDenpyo.KariZeiritsuColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'C_ZaiSpHistoryDenpyo' にある列 'KariZeiritsu' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiSpHistoryDenpyo.KariZeiritsuColumn.ColumnName) = value
            End Set
        End Property
#End Region

        ''' <summary>
        ''' Raw access to the Integer cell at ordinal 19.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKariKazeiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiSpHistoryDenpyo.KariKazeiKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiSpHistoryDenpyo.KariKazeiKbnColumn.ColumnName) = value
            End Set
        End Property

#Region "フィールドアクセサをオーバーライド"
        ''' <summary>
        ''' Typed read through NullReplace.NInt.
        ''' </summary>
        Public Shadows Property KariKazeiKbn() As Integer
            Get
                Try
                    Return NullReplace.NInt(Me(Me.tableC_ZaiSpHistoryDenpyo.KariKazeiKbnColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'C_ZaiSpHistoryDenpyo' にある列 'KariKazeiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableC_ZaiSpHistoryDenpyo.KariKazeiKbnColumn.ColumnName) = value
            End Set
        End Property
#End Region

        ''' <summary>
        ''' Raw access to the cell at ordinal 20.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKariSeikyuKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiSpHistoryDenpyo.KariSeikyuKbnNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiSpHistoryDenpyo.KariSeikyuKbnNameColumn.ColumnName) = value
            End Set
        End Property

#Region "フィールドアクセサをオーバーライド"
        ''' <summary>
        ''' Typed text read through NullReplace.NStr.
        ''' </summary>
        Public Shadows Property KariSeikyuKbnName() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiSpHistoryDenpyo.KariSeikyuKbnNameColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'C_ZaiSpHistoryDenpyo' にある列 'KariSeikyuKbnName' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiSpHistoryDenpyo.KariSeikyuKbnNameColumn.ColumnName) = value
            End Set
        End Property
#End Region

        ''' <summary>
        ''' Raw access to the Kashi Integer code; text is converted on write in the same way as the
        ''' Kari code.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKashiKamokuCode() As Object
            Get
                Return Me(Me.tableC_ZaiSpHistoryDenpyo.KashiKamokuCodeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiSpHistoryDenpyo.KashiKamokuCodeColumn.ColumnName) = value
            End Set
        End Property

#Region "フィールドアクセサをオーバーライド"
        ''' <summary>
        ''' Typed read through NullReplace.NInt.
        ''' </summary>
        Public Shadows Property KashiKamokuCode() As Integer
            Get
                Try
                    Return NullReplace.NInt(Me(Me.tableC_ZaiSpHistoryDenpyo.KashiKamokuCodeColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'C_ZaiSpHistoryDenpyo' にある列 'KashiKamokuCode' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableC_ZaiSpHistoryDenpyo.KashiKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
#End Region

        ''' <summary>
        ''' Raw access to the cell at ordinal 22.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKashiKamokuName() As Object
            Get
                Return Me(Me.tableC_ZaiSpHistoryDenpyo.KashiKamokuNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiSpHistoryDenpyo.KashiKamokuNameColumn.ColumnName) = value
            End Set
        End Property

#Region "フィールドアクセサをオーバーライド"
        ''' <summary>
        ''' Typed text read through NullReplace.NStr.
        ''' </summary>
        Public Shadows Property KashiKamokuName() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiSpHistoryDenpyo.KashiKamokuNameColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'C_ZaiSpHistoryDenpyo' にある列 'KashiKamokuName' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiSpHistoryDenpyo.KashiKamokuNameColumn.ColumnName) = value
            End Set
        End Property
#End Region

        ''' <summary>
        ''' Raw access to the String code at ordinal 23.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKashiHojoCode() As Object
            Get
                Return Me(Me.tableC_ZaiSpHistoryDenpyo.KashiHojoCodeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiSpHistoryDenpyo.KashiHojoCodeColumn.ColumnName) = value
            End Set
        End Property

#Region "フィールドアクセサをオーバーライド"
        ''' <summary>
        ''' Typed text read; leading zeros survive.
        ''' </summary>
        Public Shadows Property KashiHojoCode() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiSpHistoryDenpyo.KashiHojoCodeColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'C_ZaiSpHistoryDenpyo' にある列 'KashiHojoCode' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiSpHistoryDenpyo.KashiHojoCodeColumn.ColumnName) = value
            End Set
        End Property
#End Region

        ''' <summary>
        ''' Raw access to the cell at ordinal 24.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKashiHojoName() As Object
            Get
                Return Me(Me.tableC_ZaiSpHistoryDenpyo.KashiHojoNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiSpHistoryDenpyo.KashiHojoNameColumn.ColumnName) = value
            End Set
        End Property

#Region "フィールドアクセサをオーバーライド"
        ''' <summary>
        ''' Typed text read through NullReplace.NStr.
        ''' </summary>
        Public Shadows Property KashiHojoName() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiSpHistoryDenpyo.KashiHojoNameColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'C_ZaiSpHistoryDenpyo' にある列 'KashiHojoName' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiSpHistoryDenpyo.KashiHojoNameColumn.ColumnName) = value
            End Set
        End Property
#End Region

        ''' <summary>
        ''' Raw access to the String code at ordinal 25.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKashiBumonCode() As Object
            Get
                Return Me(Me.tableC_ZaiSpHistoryDenpyo.KashiBumonCodeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiSpHistoryDenpyo.KashiBumonCodeColumn.ColumnName) = value
            End Set
        End Property

#Region "フィールドアクセサをオーバーライド"
        ''' <summary>
        ''' Typed text read through NullReplace.NStr.
        ''' </summary>
        Public Shadows Property KashiBumonCode() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiSpHistoryDenpyo.KashiBumonCodeColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'C_ZaiSpHistoryDenpyo' にある列 'KashiBumonCode' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiSpHistoryDenpyo.KashiBumonCodeColumn.ColumnName) = value
            End Set
        End Property
#End Region

        ''' <summary>
        ''' Raw access to the cell at ordinal 26.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKashiBumonName() As Object
            Get
                Return Me(Me.tableC_ZaiSpHistoryDenpyo.KashiBumonNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiSpHistoryDenpyo.KashiBumonNameColumn.ColumnName) = value
            End Set
        End Property

#Region "フィールドアクセサをオーバーライド"
        ''' <summary>
        ''' Typed text read through NullReplace.NStr.
        ''' </summary>
        Public Shadows Property KashiBumonName() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiSpHistoryDenpyo.KashiBumonNameColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'C_ZaiSpHistoryDenpyo' にある列 'KashiBumonName' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiSpHistoryDenpyo.KashiBumonNameColumn.ColumnName) = value
            End Set
        End Property
#End Region

        ''' <summary>
        ''' Raw access to the cell at ordinal 27.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKashiInputKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiSpHistoryDenpyo.KashiInputKbnNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiSpHistoryDenpyo.KashiInputKbnNameColumn.ColumnName) = value
            End Set
        End Property

#Region "フィールドアクセサをオーバーライド"
        ''' <summary>
        ''' Typed text read through NullReplace.NStr.
        ''' </summary>
        Public Shadows Property KashiInputKbnName() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiSpHistoryDenpyo.KashiInputKbnNameColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'C_ZaiSpHistoryDenpyo' にある列 'KashiInputKbnName' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiSpHistoryDenpyo.KashiInputKbnNameColumn.ColumnName) = value
            End Set
        End Property
#End Region

        ''' <summary>
        ''' Raw access to the text cell at ordinal 28.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKashiZeiritsu() As Object
            Get
                Return Me(Me.tableC_ZaiSpHistoryDenpyo.KashiZeiritsuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiSpHistoryDenpyo.KashiZeiritsuColumn.ColumnName) = value
            End Set
        End Property

#Region "フィールドアクセサをオーバーライド"
        ''' <summary>
        ''' Returns text, mirroring KariZeiritsu.
        ''' </summary>
        Public Shadows Property KashiZeiritsu() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiSpHistoryDenpyo.KashiZeiritsuColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'C_ZaiSpHistoryDenpyo' にある列 'KashiZeiritsu' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiSpHistoryDenpyo.KashiZeiritsuColumn.ColumnName) = value
            End Set
        End Property
#End Region

        ''' <summary>
        ''' Raw access to the Integer cell at ordinal 29.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKashiKazeiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiSpHistoryDenpyo.KashiKazeiKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiSpHistoryDenpyo.KashiKazeiKbnColumn.ColumnName) = value
            End Set
        End Property

#Region "フィールドアクセサをオーバーライド"
        ''' <summary>
        ''' Typed read through NullReplace.NInt.
        ''' </summary>
        Public Shadows Property KashiKazeiKbn() As Integer
            Get
                Try
                    Return NullReplace.NInt(Me(Me.tableC_ZaiSpHistoryDenpyo.KashiKazeiKbnColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'C_ZaiSpHistoryDenpyo' にある列 'KashiKazeiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableC_ZaiSpHistoryDenpyo.KashiKazeiKbnColumn.ColumnName) = value
            End Set
        End Property
#End Region

        ''' <summary>
        ''' Raw access to the cell at ordinal 30.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKashiSeikyuKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiSpHistoryDenpyo.KashiSeikyuKbnNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiSpHistoryDenpyo.KashiSeikyuKbnNameColumn.ColumnName) = value
            End Set
        End Property

#Region "フィールドアクセサをオーバーライド"
        ''' <summary>
        ''' Typed text read through NullReplace.NStr.
        ''' </summary>
        Public Shadows Property KashiSeikyuKbnName() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiSpHistoryDenpyo.KashiSeikyuKbnNameColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'C_ZaiSpHistoryDenpyo' にある列 'KashiSeikyuKbnName' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiSpHistoryDenpyo.KashiSeikyuKbnNameColumn.ColumnName) = value
            End Set
        End Property
#End Region

        ''' <summary>
        ''' Raw access to the Decimal cell. An Integer 1000 written here is stored as Decimal 1000.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKingaku() As Object
            Get
                Return Me(Me.tableC_ZaiSpHistoryDenpyo.KingakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiSpHistoryDenpyo.KingakuColumn.ColumnName) = value
            End Set
        End Property

#Region "フィールドアクセサをオーバーライド"
        ''' <summary>
        ''' Typed read through NullReplace.NDec.
        ''' </summary>
        Public Shadows Property Kingaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiSpHistoryDenpyo.KingakuColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'C_ZaiSpHistoryDenpyo' にある列 'Kingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' The Decimal is stored unchanged; no rounding or scale rule is applied in this
                ' class.
                Me(Me.tableC_ZaiSpHistoryDenpyo.KingakuColumn.ColumnName) = value
            End Set
        End Property
#End Region

        ''' <summary>
        ''' Raw access to the second Decimal cell.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NShohizeigaku() As Object
            Get
                Return Me(Me.tableC_ZaiSpHistoryDenpyo.ShohizeigakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiSpHistoryDenpyo.ShohizeigakuColumn.ColumnName) = value
            End Set
        End Property

#Region "フィールドアクセサをオーバーライド"
        ''' <summary>
        ''' Typed read through NullReplace.NDec. Nothing here recomputes it when Kingaku changes.
        ''' </summary>
        Public Shadows Property Shohizeigaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiSpHistoryDenpyo.ShohizeigakuColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'C_ZaiSpHistoryDenpyo' にある列 'Shohizeigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiSpHistoryDenpyo.ShohizeigakuColumn.ColumnName) = value
            End Set
        End Property
#End Region

        ''' <summary>
        ''' Raw access to the cell at ordinal 33.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NTekiyo() As Object
            Get
                Return Me(Me.tableC_ZaiSpHistoryDenpyo.TekiyoColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiSpHistoryDenpyo.TekiyoColumn.ColumnName) = value
            End Set
        End Property

#Region "フィールドアクセサをオーバーライド"
        ''' <summary>
        ''' Typed text read through NullReplace.NStr.
        ''' </summary>
        Public Shadows Property Tekiyo() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiSpHistoryDenpyo.TekiyoColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'C_ZaiSpHistoryDenpyo' にある列 'Tekiyo' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiSpHistoryDenpyo.TekiyoColumn.ColumnName) = value
            End Set
        End Property
#End Region

        ''' <summary>
        ''' Raw access to the cell at ordinal 34, keeping the InvoceAddName spelling.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NInvoceAddName() As Object
            Get
                Return Me(Me.tableC_ZaiSpHistoryDenpyo.InvoceAddNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiSpHistoryDenpyo.InvoceAddNameColumn.ColumnName) = value
            End Set
        End Property

#Region "フィールドアクセサをオーバーライド"
        ''' <summary>
        ''' Typed text read through NullReplace.NStr.
        ''' </summary>
        Public Shadows Property InvoceAddName() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiSpHistoryDenpyo.InvoceAddNameColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'C_ZaiSpHistoryDenpyo' にある列 'InvoceAddName' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiSpHistoryDenpyo.InvoceAddNameColumn.ColumnName) = value
            End Set
        End Property
#End Region

        ''' <summary>
        ''' Raw access to the cell at ordinal 35.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKessan() As Object
            Get
                Return Me(Me.tableC_ZaiSpHistoryDenpyo.KessanColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiSpHistoryDenpyo.KessanColumn.ColumnName) = value
            End Set
        End Property

#Region "フィールドアクセサをオーバーライド"
        ''' <summary>
        ''' Typed text read through NullReplace.NStr.
        ''' </summary>
        Public Shadows Property Kessan() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiSpHistoryDenpyo.KessanColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'C_ZaiSpHistoryDenpyo' にある列 'Kessan' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiSpHistoryDenpyo.KessanColumn.ColumnName) = value
            End Set
        End Property
#End Region

        ''' <summary>
        ''' Raw access to the last cell.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NUserID() As Object
            Get
                Return Me(Me.tableC_ZaiSpHistoryDenpyo.UserIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiSpHistoryDenpyo.UserIDColumn.ColumnName) = value
            End Set
        End Property

#Region "フィールドアクセサをオーバーライド"
        ''' <summary>
        ''' Typed text read through NullReplace.NStr.
        ''' </summary>
        Public Shadows Property UserID() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiSpHistoryDenpyo.UserIDColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'C_ZaiSpHistoryDenpyo' にある列 'UserID' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiSpHistoryDenpyo.UserIDColumn.ColumnName) = value
            End Set
        End Property
#End Region

        ''' <summary>
        ''' DataRow.IsNull reports DBNull directly. Test it before the typed getter whenever DBNull
        ''' must be told apart from whatever NullReplace returns for it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsSerialNumberNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiSpHistoryDenpyo.SerialNumberColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull, which the column allows. On an attached row this raises the change events
        ''' like any other assignment.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetSerialNumberNull()
            Me(Me.tableC_ZaiSpHistoryDenpyo.SerialNumberColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True only when the cell holds DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsActionKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiSpHistoryDenpyo.ActionKbnColumn.ColumnName)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetActionKbnNull()
            Me(Me.tableC_ZaiSpHistoryDenpyo.ActionKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsActionKinoKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiSpHistoryDenpyo.ActionKinoKbnColumn.ColumnName)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetActionKinoKbnNull()
            Me(Me.tableC_ZaiSpHistoryDenpyo.ActionKinoKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Lets callers tell a DBNull cell apart from the Boolean that NBool returns for it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsDeleteKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiSpHistoryDenpyo.DeleteKbnColumn.ColumnName)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetDeleteKbnNull()
            Me(Me.tableC_ZaiSpHistoryDenpyo.DeleteKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsRenbanNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiSpHistoryDenpyo.RenbanColumn.ColumnName)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetRenbanNull()
            Me(Me.tableC_ZaiSpHistoryDenpyo.RenbanColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Check this before reading OpeDate to avoid StrongTypingException on a null cell.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsOpeDateNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiSpHistoryDenpyo.OpeDateColumn.ColumnName)
        End Function

        ''' <summary>
        ''' The only way to clear the Date cell, since the typed setter takes a non-nullable Date.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetOpeDateNull()
            Me(Me.tableC_ZaiSpHistoryDenpyo.OpeDateColumn.ColumnName) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsDenpyoNumberNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiSpHistoryDenpyo.DenpyoNumberColumn.ColumnName)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetDenpyoNumberNull()
            Me(Me.tableC_ZaiSpHistoryDenpyo.DenpyoNumberColumn.ColumnName) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsDenpyoDateEraNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiSpHistoryDenpyo.DenpyoDateEraColumn.ColumnName)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetDenpyoDateEraNull()
            Me(Me.tableC_ZaiSpHistoryDenpyo.DenpyoDateEraColumn.ColumnName) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsDenpyoDateYearNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiSpHistoryDenpyo.DenpyoDateYearColumn.ColumnName)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetDenpyoDateYearNull()
            Me(Me.tableC_ZaiSpHistoryDenpyo.DenpyoDateYearColumn.ColumnName) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsDenpyoDateMonthDayNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiSpHistoryDenpyo.DenpyoDateMonthDayColumn.ColumnName)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetDenpyoDateMonthDayNull()
            Me(Me.tableC_ZaiSpHistoryDenpyo.DenpyoDateMonthDayColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Check this before reading DenpyoDate to avoid StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsDenpyoDateNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiSpHistoryDenpyo.DenpyoDateColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears only the Date column; the Era, Year and MonthDay cells keep their values.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetDenpyoDateNull()
            Me(Me.tableC_ZaiSpHistoryDenpyo.DenpyoDateColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Distinguishes a DBNull code from the value NInt returns for it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKariKamokuCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiSpHistoryDenpyo.KariKamokuCodeColumn.ColumnName)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKariKamokuCodeNull()
            Me(Me.tableC_ZaiSpHistoryDenpyo.KariKamokuCodeColumn.ColumnName) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKariKamokuNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiSpHistoryDenpyo.KariKamokuNameColumn.ColumnName)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKariKamokuNameNull()
            Me(Me.tableC_ZaiSpHistoryDenpyo.KariKamokuNameColumn.ColumnName) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKariHojoCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiSpHistoryDenpyo.KariHojoCodeColumn.ColumnName)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKariHojoCodeNull()
            Me(Me.tableC_ZaiSpHistoryDenpyo.KariHojoCodeColumn.ColumnName) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKariHojoNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiSpHistoryDenpyo.KariHojoNameColumn.ColumnName)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKariHojoNameNull()
            Me(Me.tableC_ZaiSpHistoryDenpyo.KariHojoNameColumn.ColumnName) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKariBumonCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiSpHistoryDenpyo.KariBumonCodeColumn.ColumnName)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKariBumonCodeNull()
            Me(Me.tableC_ZaiSpHistoryDenpyo.KariBumonCodeColumn.ColumnName) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKariBumonNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiSpHistoryDenpyo.KariBumonNameColumn.ColumnName)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKariBumonNameNull()
            Me(Me.tableC_ZaiSpHistoryDenpyo.KariBumonNameColumn.ColumnName) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKariInputKbnNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiSpHistoryDenpyo.KariInputKbnNameColumn.ColumnName)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKariInputKbnNameNull()
            Me(Me.tableC_ZaiSpHistoryDenpyo.KariInputKbnNameColumn.ColumnName) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKariZeiritsuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiSpHistoryDenpyo.KariZeiritsuColumn.ColumnName)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKariZeiritsuNull()
            Me(Me.tableC_ZaiSpHistoryDenpyo.KariZeiritsuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKariKazeiKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiSpHistoryDenpyo.KariKazeiKbnColumn.ColumnName)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKariKazeiKbnNull()
            Me(Me.tableC_ZaiSpHistoryDenpyo.KariKazeiKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKariSeikyuKbnNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiSpHistoryDenpyo.KariSeikyuKbnNameColumn.ColumnName)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKariSeikyuKbnNameNull()
            Me(Me.tableC_ZaiSpHistoryDenpyo.KariSeikyuKbnNameColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Distinguishes a DBNull code from the value NInt returns for it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKashiKamokuCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiSpHistoryDenpyo.KashiKamokuCodeColumn.ColumnName)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKashiKamokuCodeNull()
            Me(Me.tableC_ZaiSpHistoryDenpyo.KashiKamokuCodeColumn.ColumnName) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKashiKamokuNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiSpHistoryDenpyo.KashiKamokuNameColumn.ColumnName)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKashiKamokuNameNull()
            Me(Me.tableC_ZaiSpHistoryDenpyo.KashiKamokuNameColumn.ColumnName) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKashiHojoCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiSpHistoryDenpyo.KashiHojoCodeColumn.ColumnName)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKashiHojoCodeNull()
            Me(Me.tableC_ZaiSpHistoryDenpyo.KashiHojoCodeColumn.ColumnName) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKashiHojoNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiSpHistoryDenpyo.KashiHojoNameColumn.ColumnName)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKashiHojoNameNull()
            Me(Me.tableC_ZaiSpHistoryDenpyo.KashiHojoNameColumn.ColumnName) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKashiBumonCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiSpHistoryDenpyo.KashiBumonCodeColumn.ColumnName)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKashiBumonCodeNull()
            Me(Me.tableC_ZaiSpHistoryDenpyo.KashiBumonCodeColumn.ColumnName) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKashiBumonNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiSpHistoryDenpyo.KashiBumonNameColumn.ColumnName)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKashiBumonNameNull()
            Me(Me.tableC_ZaiSpHistoryDenpyo.KashiBumonNameColumn.ColumnName) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKashiInputKbnNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiSpHistoryDenpyo.KashiInputKbnNameColumn.ColumnName)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKashiInputKbnNameNull()
            Me(Me.tableC_ZaiSpHistoryDenpyo.KashiInputKbnNameColumn.ColumnName) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKashiZeiritsuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiSpHistoryDenpyo.KashiZeiritsuColumn.ColumnName)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKashiZeiritsuNull()
            Me(Me.tableC_ZaiSpHistoryDenpyo.KashiZeiritsuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKashiKazeiKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiSpHistoryDenpyo.KashiKazeiKbnColumn.ColumnName)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKashiKazeiKbnNull()
            Me(Me.tableC_ZaiSpHistoryDenpyo.KashiKazeiKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKashiSeikyuKbnNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiSpHistoryDenpyo.KashiSeikyuKbnNameColumn.ColumnName)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKashiSeikyuKbnNameNull()
            Me(Me.tableC_ZaiSpHistoryDenpyo.KashiSeikyuKbnNameColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Distinguishes a DBNull amount from the value NDec returns for it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKingakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiSpHistoryDenpyo.KingakuColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears the amount without touching Shohizeigaku.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKingakuNull()
            Me(Me.tableC_ZaiSpHistoryDenpyo.KingakuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Distinguishes a DBNull value from the value NDec returns for it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsShohizeigakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiSpHistoryDenpyo.ShohizeigakuColumn.ColumnName)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetShohizeigakuNull()
            Me(Me.tableC_ZaiSpHistoryDenpyo.ShohizeigakuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsTekiyoNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiSpHistoryDenpyo.TekiyoColumn.ColumnName)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetTekiyoNull()
            Me(Me.tableC_ZaiSpHistoryDenpyo.TekiyoColumn.ColumnName) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsInvoceAddNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiSpHistoryDenpyo.InvoceAddNameColumn.ColumnName)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetInvoceAddNameNull()
            Me(Me.tableC_ZaiSpHistoryDenpyo.InvoceAddNameColumn.ColumnName) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKessanNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiSpHistoryDenpyo.KessanColumn.ColumnName)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKessanNull()
            Me(Me.tableC_ZaiSpHistoryDenpyo.KessanColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True only when the last column holds DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsUserIDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiSpHistoryDenpyo.UserIDColumn.ColumnName)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetUserIDNull()
            Me(Me.tableC_ZaiSpHistoryDenpyo.UserIDColumn.ColumnName) = System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Class C_ZaiSpHistoryDenpyoRowChangeEvent
        Inherits System.EventArgs

        ''' <summary>
        ''' Typed row the event concerns. The constructor sets it once, and the Row property exposes
        ''' it read-only.
        ''' </summary>
        Private eventRow As C_ZaiSpHistoryDenpyoRow

        ''' <summary>
        ''' DataRowAction copied from the base event, for example Add, Change or Delete.
        ''' </summary>
        Private eventAction As System.Data.DataRowAction

        ''' <summary>
        ''' Built by the table's four On-methods, which pass e.Row cast to the typed class together
        ''' with e.Action.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New(ByVal row As C_ZaiSpHistoryDenpyoRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Row() As C_ZaiSpHistoryDenpyoRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
