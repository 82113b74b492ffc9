'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
 Global.System.Xml.Serialization.XmlRootAttribute("CZaiKamokuOutputMeisaiData"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")> _
Public Class CZaiKamokuOutputMeisaiData
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Public name constant that InitClass assigns to DataSetName, so a newly constructed instance
    ''' carries exactly this name. The deserializing constructor and ReadXmlSerializable overwrite
    ''' DataSetName with whatever the incoming schema carries, so a loaded instance can end up with
    ''' a different name.
    ''' </summary>
    Public Const TypeDataSetId As String = "CZaiKamokuOutputMeisaiData"

    ''' <summary>
    ''' Cached reference to the single typed table held in MyBase.Tables. InitClass fills it on
    ''' construction, and InitVars re-reads it by name after deserialization, XML loading, cloning
    ''' or a table removal. It is Nothing whenever no table named "C_ZaiKamokuOutputMeisai" is
    ''' present, so callers of the C_ZaiKamokuOutputMeisai property must allow for a missing table.
    ''' </summary>
    Private tableC_ZaiKamokuOutputMeisai As C_ZaiKamokuOutputMeisaiDataTable

    ''' <summary>
    ''' Backing store for the SchemaSerializationMode override below, defaulting to IncludeSchema.
    ''' Because it is a private field of this class, Clone copies it by hand; the base copy cannot
    ''' reach it.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Sub New()
        MyBase.New()
        ' BeginInit and EndInit bracket InitClass so the dataset name, flags, table and its
        ' columns are applied as one initialization batch rather than as a series of separate
        ' schema edits.
        Me.BeginInit()
        Me.InitClass()
        ' The SchemaChanged handler is attached only after InitClass has added the table, so
        ' building the schema does not fire it. From here on, removing a table or a relation from
        ' either collection makes the cached table field be looked up again.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        ' Relations share the same handler. InitClass defines no relations, but if one is added
        ' later, removing it still triggers InitVars and re-reads the table field.
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' Passing False as the third argument asks the base constructor not to rebuild the schema
        ' on its own. This constructor then decides, from how the data was serialized, which route
        ' restores the schema.
        MyBase.New(info, context, False)
        ' Binary route: the base constructor has already restored the tables, so only the cached
        ' field needs rebinding. InitVars(False) skips the table's own InitVars, which the table's
        ' deserialization constructor has already run. The handlers are attached, and the XML
        ' route below is skipped entirely by the Return.
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' XML route: the schema travels as a string stored under the key "XmlSchema". It has to be
        ' applied before GetSerializationData reads the rows; otherwise the rows would have no
        ' columns to go into.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        ' With IncludeSchema, the stored schema is first read into a plain throw-away DataSet. Its
        ' table can then be rewrapped as the typed class before anything is copied into this
        ' instance.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' The schema string is wrapped in a StringReader and an XmlTextReader so ReadXmlSchema
            ' can parse it straight from memory.
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' The typed table is added only if the incoming schema defines a table with this
            ' exact, case-matching name. Otherwise the InitVars call below leaves the cached field
            ' as Nothing.
            If (Not (ds.Tables("C_ZaiKamokuOutputMeisai")) Is Nothing) Then
                ' The Friend table constructor copies only table-level settings (name, prefix,
                ' capacity, and case sensitivity, locale and namespace where they differ) and
                ' creates no columns. The columns arrive through the Merge call below, which adds
                ' the missing schema to the typed table already registered here.
                MyBase.Tables.Add(New C_ZaiKamokuOutputMeisaiDataTable(ds.Tables("C_ZaiKamokuOutputMeisai")))
            End If
            ' Dataset-level settings are taken from the incoming schema, so the restored instance
            ' matches what was serialized rather than the defaults InitClass would have set.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            ' Locale and CaseSensitive are copied as well, because string comparison, sorting and
            ' formatting on this instance depend on them.
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with preserveChanges False and MissingSchemaAction.Add brings every column,
            ' and any further table, from the temporary DataSet into this one. The temporary set
            ' was filled by ReadXmlSchema, so this step moves structure, not rows.
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            ' InitVars has to run after Merge, because only then do the columns exist for the
            ' table's own InitVars to bind its column fields to.
            Me.InitVars()
        Else
            ' For any other mode, the schema string is read straight into this instance, without
            ' the step that rewraps the table as the typed class.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Rows are read only now, after the schema exists by either route. Reversing the order
        ' would leave the incoming data without matching columns.
        Me.GetSerializationData(info, context)
        ' As in the other constructors, the handler is hooked last, so the table additions and
        ' merges above do not trigger InitVars part-way through restoring.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property C_ZaiKamokuOutputMeisai() As C_ZaiKamokuOutputMeisaiDataTable
        Get
            ' Returns the cached field, not a fresh lookup, so it is only as current as the last
            ' InitClass or InitVars call. It can be Nothing after loading a schema that lacks this
            ' table.
            Return Me.tableC_ZaiKamokuOutputMeisai
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.BrowsableAttribute(True), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set(ByVal value As Global.System.Data.SchemaSerializationMode)
            ' The setter only stores the value and rebuilds nothing. The mode is read when this
            ' instance is next serialized, and InitClass sets it to IncludeSchema for every new
            ' instance.
            Me._schemaSerializationMode = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            ' Shadows only to hide the collection from designer serialization. It returns the same
            ' collection as the base property, so adding or removing tables through it still
            ' reaches SchemaChanged.
            Return MyBase.Tables
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            ' Same pattern as Tables: this is the base Relations collection, hidden from designer
            ' serialization. Removing a relation through it also fires SchemaChanged.
            Return MyBase.Relations
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Sub InitializeDerivedDataSet()
        ' Base-class hook that rebuilds the typed schema the same way the parameterless
        ' constructor does, but without attaching the SchemaChanged handler to the collections.
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' MyBase.Clone copies structure without rows, and the copy is created as this derived
        ' type, so the CType cast holds. InitVars then makes the copy's cached field point at the
        ' copy's own table rather than leaving it unset.
        Dim cln As CZaiKamokuOutputMeisaiData = CType(MyBase.Clone, CZaiKamokuOutputMeisaiData)
        cln.InitVars()
        ' The schema serialization mode lives in a private field of this class, so it is copied
        ' explicitly. Without this line, the clone would keep whatever value its own construction
        ' left there.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False keeps the base serialization from writing the Tables collection as a
        ' property of its own. The typed class recreates its table from the schema instead.
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Same reasoning for Relations: the collection is not persisted as a separate property.
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' Reading XML into this typed instance. DetermineSchemaSerializationMode inspects the
        ' reader to tell whether the XML carries its own schema, and each branch below loads
        ' differently.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset first clears the existing tables and relations, so the incoming schema cannot
            ' collide with the table InitClass created. From here until InitVars runs, the cached
            ' table field refers to a table that is no longer in the collection.
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' The XML, schema and data together, is loaded into a plain DataSet first, so the
            ' table can be rewrapped as the typed class before being merged in.
            ds.ReadXml(reader)
            If (Not (ds.Tables("C_ZaiKamokuOutputMeisai")) Is Nothing) Then
                ' Added only when the incoming XML defines this table name. Any other structure
                ' and all rows come across in the Merge below.
                MyBase.Tables.Add(New C_ZaiKamokuOutputMeisaiDataTable(ds.Tables("C_ZaiKamokuOutputMeisai")))
            End If
            ' Dataset-level settings come from the loaded XML and overwrite those of the instance
            ' being read into.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge adds the missing columns to the typed table and copies the rows that ReadXml
            ' loaded. preserveChanges False lets incoming values win, though after Reset there is
            ' nothing left to conflict with.
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            ' Without an embedded schema, the XML is read directly into the existing typed schema.
            ' InitVars afterwards rebinds the cached fields in case reading altered the tables.
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' Produces the XSD form of the current schema by writing it to memory and parsing it back
        ' as an XmlSchema. Both schema-provider methods in this file compare and register the
        ' result.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        ' Passing Nothing as the encoding makes XmlTextWriter write UTF-8.
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinding to position 0 is required: after writing, the stream sits at its end, and
        ' XmlSchema.Read would otherwise find nothing to parse.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Friend Overloads Sub InitVars()
        ' The parameterless overload rebinds the table field and also lets the table rebind its
        ' column fields. Every caller in this file uses this form except the binary
        ' deserialization path.
        Me.InitVars(True)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' Looks the table up by name on every call. If no such table exists, the field becomes
        ' Nothing. If a table of that name exists but is not the typed class, CType throws
        ' InvalidCastException.
        Me.tableC_ZaiKamokuOutputMeisai = CType(MyBase.Tables("C_ZaiKamokuOutputMeisai"), C_ZaiKamokuOutputMeisaiDataTable)
        ' initTable False skips the table's own InitVars, for the case where the table's
        ' deserialization constructor has already bound its columns.
        If (initTable = True) Then
            If (Not (Me.tableC_ZaiKamokuOutputMeisai) Is Nothing) Then
                ' Rebinding the table's column fields is what lets the row properties work after a
                ' schema reload, because they read column names through those fields.
                Me.tableC_ZaiKamokuOutputMeisai.InitVars()
            End If
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Sub InitClass()
        ' Builds the initial schema: the dataset name from TypeDataSetId, an empty prefix,
        ' constraint checking on, and the schema included when serialized.
        Me.DataSetName = TypeDataSetId
        Me.Prefix = ""
        ' With EnforceConstraints True, constraints are checked as rows change. The table's
        ' InitClass defines none, so this matters only if constraints are added later.
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The table constructor runs its own InitClass, so the table arrives with all 29 columns
        ' before it is added to the collection.
        Me.tableC_ZaiKamokuOutputMeisai = New C_ZaiKamokuOutputMeisaiDataTable()
        MyBase.Tables.Add(Me.tableC_ZaiKamokuOutputMeisai)
        ' DataSet.CaseSensitive governs string comparison for sorting, filtering and Select on its
        ' tables. The table's InitClass also sets it True on the table itself.
        Me.CaseSensitive = True
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeC_ZaiKamokuOutputMeisai() As Boolean
        ' By the ShouldSerialize<PropertyName> convention, returning False tells designer
        ' serialization to skip the C_ZaiKamokuOutputMeisai property.
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals matter here. After a table or relation is removed, InitVars re-reads the
        ' table by name, so the cached field becomes Nothing when the typed table itself was the
        ' one removed. Add and Refresh actions are ignored.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' Schema provider named in the class's XmlSchemaProviderAttribute. It builds a throw-away
        ' instance to get the schema and namespace, and returns a complex type made of a sequence
        ' with one xs:any in that namespace. Before returning, it adds the dataset schema to xs
        ' unless a copy that passes the byte comparison below is already registered under the same
        ' target namespace.
        Dim ds As CZaiKamokuOutputMeisaiData = New CZaiKamokuOutputMeisaiData()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        ' ds.Namespace comes from a freshly constructed instance, and InitClass never sets
        ' Namespace. The wildcard therefore admits elements in whatever namespace a new instance
        ' carries.
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        ' This schema is both the one compared against existing entries and the one added at the
        ' end when no match is found. Its TargetNamespace selects which schemas in xs are
        ' candidates.
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' A duplicate check is needed only when xs already holds schemas for the same target
        ' namespace; otherwise the schema is added directly below.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' s1 receives the serialized bytes of this schema once. s2 is refilled for each
                ' candidate, so the two can be compared byte by byte.
                dsSchema.Write(s1)
                ' Enumerates every schema in xs registered under the same target namespace; each
                ' one is a candidate duplicate.
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                    ' SetLength(0) empties s2, so bytes left from the previous candidate cannot
                    ' leak into this comparison.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Lengths are compared first as a cheap filter; only serializations of equal
                    ' length go on to the byte loop.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0

                        ' Each step reads one byte from each stream. ReadByte advances both
                        ' positions before the comparison, so if two 1200-byte streams first
                        ' differ at byte index 40, the loop stops with s1.Position at 41 and the
                        ' check below does not pass.
                        Do While ((s1.Position <> s1.Length) _
                                    AndAlso (s1.ReadByte = s2.ReadByte))


                        Loop
                        ' When s1.Position has reached s1.Length, the candidate is treated as the
                        ' same schema, and the type is returned without adding another copy to xs.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If

                Loop
            Finally
                ' The Finally block closes both memory streams on every exit path, including the
                ' early Return from inside the loop.
                If (Not (s1) Is Nothing) Then
                    s1.Close()
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close()
                End If
            End Try
        End If
        ' Reached when xs had no schemas for this namespace or none of them passed the comparison,
        ' so the dataset schema is registered before the type is returned.
        xs.Add(dsSchema)
        Return type
    End Function

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class C_ZaiKamokuOutputMeisaiDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiKamokuOutputMeisaiRow)

        ''' <summary>
        ''' The column fields are set in two ways. InitClass creates each DataColumn for a new
        ''' table, and InitVars re-reads them by name from Columns after cloning or deserialization.
        ''' Every row property reaches its column name through these fields.
        ''' </summary>
        Private columnDenpyoNumber As Global.System.Data.DataColumn

        Private columnDenpyoDate As Global.System.Data.DataColumn

        Private columnKamokuCode As Global.System.Data.DataColumn

        Private columnKamokuCodeChar As Global.System.Data.DataColumn

        Private columnKamokuName As Global.System.Data.DataColumn

        Private columnKamokuKazeiKbn As Global.System.Data.DataColumn

        Private columnKamokuKazeiName As Global.System.Data.DataColumn

        Private columnAiteKamokuCode As Global.System.Data.DataColumn

        Private columnAiteKamokuName As Global.System.Data.DataColumn

        Private columnAiteHojoCode As Global.System.Data.DataColumn

        Private columnAiteHojoName As Global.System.Data.DataColumn

        Private columnTekiyo As Global.System.Data.DataColumn

        Private columnZeikomiKingaku As Global.System.Data.DataColumn

        Private columnZeinukiKingaku As Global.System.Data.DataColumn

        Private columnHurikaeShohizei As Global.System.Data.DataColumn

        Private columnHikazei As Global.System.Data.DataColumn

        Private columnSonota As Global.System.Data.DataColumn

        Private columnGokei As Global.System.Data.DataColumn

        Private columnInputKbnName3 As Global.System.Data.DataColumn

        Private columnZeiritsu As Global.System.Data.DataColumn

        Private columnZeiritsuKbn As Global.System.Data.DataColumn

        Private columnZeiritsuName As Global.System.Data.DataColumn

        Private columnKazeiKbn As Global.System.Data.DataColumn

        Private columnSeikyuKbnName As Global.System.Data.DataColumn

        Private columnJigyoKbn As Global.System.Data.DataColumn

        Private columnHojoShiyoKbn As Global.System.Data.DataColumn

        Private columnInputSortNumber As Global.System.Data.DataColumn

        Private columnSeikyuRyakusho As Global.System.Data.DataColumn

        Private columnSeikyuRemarks As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New()
            ' TableName is set before InitClass, so the columns are created on a table that
            ' already has the name the DataSet looks up in InitVars.
            Me.TableName = "C_ZaiKamokuOutputMeisai"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            ' In this file, this constructor is called while rewrapping a table read from a
            ' schema. It copies the name and table-level settings but creates no columns; those
            ' are added afterwards by Merge.
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only when they differ from the
            ' source DataSet's values, so where they match, the typed table keeps inheriting from
            ' whichever DataSet it joins. These lines read table.DataSet, so the source table must
            ' belong to a DataSet.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString form, the culture name, rather than by object
            ' identity.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally; MinimumCapacity lets the
            ' typed table pre-size its row storage like the source table.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' Deserialization constructor: the base restores columns and rows, then InitVars binds
            ' the column fields to the restored columns by name.
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property DenpyoNumberColumn() As Global.System.Data.DataColumn
            Get
                ' Each column property returns its cached field. After InitVars, the field is
                ' Nothing if the loaded schema lacked that column name, because
                ' DataColumnCollection returns Nothing for an unknown name.
                Return Me.columnDenpyoNumber
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property DenpyoDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDenpyoDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KamokuCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamokuCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KamokuCodeCharColumn() As Global.System.Data.DataColumn
            Get
                ' According to InitClass, this column is typed String, while KamokuCodeColumn
                ' above is Integer.
                Return Me.columnKamokuCodeChar
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KamokuNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamokuName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KamokuKazeiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamokuKazeiKbn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KamokuKazeiNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamokuKazeiName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property AiteKamokuCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAiteKamokuCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property AiteKamokuNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAiteKamokuName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property AiteHojoCodeColumn() As Global.System.Data.DataColumn
            Get
                ' According to InitClass, this column is typed String, while AiteKamokuCodeColumn
                ' is Integer.
                Return Me.columnAiteHojoCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property AiteHojoNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAiteHojoName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property TekiyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTekiyo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ZeikomiKingakuColumn() As Global.System.Data.DataColumn
            Get
                ' The amount columns from ZeikomiKingaku through Gokei are all Decimal in
                ' InitClass.
                Return Me.columnZeikomiKingaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ZeinukiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeinukiKingaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property HurikaeShohizeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHurikaeShohizei
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property HikazeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikazei
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property SonotaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonota
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property GokeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGokei
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property InputKbnName3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnInputKbnName3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ZeiritsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeiritsu
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ZeiritsuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeiritsuKbn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ZeiritsuNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeiritsuName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KazeiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiKbn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property SeikyuKbnNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeikyuKbnName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property JigyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKbn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property HojoShiyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojoShiyoKbn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property InputSortNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInputSortNumber
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property SeikyuRyakushoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeikyuRyakusho
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property SeikyuRemarksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeikyuRemarks
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                ' Count reads Rows.Count, which includes rows marked Deleted but not yet accepted,
                ' because deletion keeps them in the collection until AcceptChanges.
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiKamokuOutputMeisaiRow
            Get
                ' Indexes into Rows by position; an index outside 0 to Count-1 throws from the
                ' Rows collection. The cast holds because NewRowFromBuilder makes every row of
                ' this table a C_ZaiKamokuOutputMeisaiRow.
                Return CType(Me.Rows(index), C_ZaiKamokuOutputMeisaiRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed counterparts of the base row events. Each is raised by the matching OnRow override
        ''' below, after the base handlers have run, and carries the row already cast to the typed
        ''' class.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event C_ZaiKamokuOutputMeisaiRowChanging As C_ZaiKamokuOutputMeisaiRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event C_ZaiKamokuOutputMeisaiRowChanged As C_ZaiKamokuOutputMeisaiRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event C_ZaiKamokuOutputMeisaiRowDeleting As C_ZaiKamokuOutputMeisaiRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event C_ZaiKamokuOutputMeisaiRowDeleted As C_ZaiKamokuOutputMeisaiRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Sub AddC_ZaiKamokuOutputMeisaiRow(ByVal row As C_ZaiKamokuOutputMeisaiRow)
            ' The row must come from this table's NewRow or NewC_ZaiKamokuOutputMeisaiRow and must
            ' not already belong to a table; DataRowCollection.Add throws otherwise.
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function AddC_ZaiKamokuOutputMeisaiRow(ByVal DenpyoNumber As Integer, ByVal DenpyoDate As Date, ByVal KamokuCode As Integer, ByVal KamokuCodeChar As String, ByVal KamokuName As String, ByVal KamokuKazeiKbn As Integer, ByVal KamokuKazeiName As String, ByVal AiteKamokuCode As Integer, ByVal AiteKamokuName As String, ByVal AiteHojoCode As String, ByVal AiteHojoName As String, ByVal Tekiyo As String, ByVal ZeikomiKingaku As Decimal, ByVal ZeinukiKingaku As Decimal, ByVal HurikaeShohizei As Decimal, ByVal Hikazei As Decimal, ByVal Sonota As Decimal, ByVal Gokei As Decimal, ByVal InputKbnName3 As String, ByVal Zeiritsu As Decimal, ByVal ZeiritsuKbn As String, ByVal ZeiritsuName As String, ByVal KazeiKbn As Integer, ByVal SeikyuKbnName As String, ByVal JigyoKbn As Integer, ByVal HojoShiyoKbn As Boolean, ByVal InputSortNumber As Integer, ByVal SeikyuRyakusho As String, ByVal SeikyuRemarks As Integer) As C_ZaiKamokuOutputMeisaiRow
            ' Builds a row from all 29 values in one call. NewRow creates the typed row through
            ' NewRowFromBuilder, ItemArray fills it, and only then is it added, so a failure while
            ' filling leaves the table unchanged.
            Dim rowC_ZaiKamokuOutputMeisaiRow As C_ZaiKamokuOutputMeisaiRow = CType(Me.NewRow, C_ZaiKamokuOutputMeisaiRow)
            ' Values are positional and must follow the column order in InitClass: element 0 goes
            ' to DenpyoNumber, element 12 to ZeikomiKingaku and element 28 to SeikyuRemarks.
            ' Reordering the columns in InitClass without reordering this array would put values
            ' into the wrong columns or make conversion fail.
            Dim columnValuesArray() As Object = New Object() {DenpyoNumber, DenpyoDate, KamokuCode, KamokuCodeChar, KamokuName, KamokuKazeiKbn, KamokuKazeiName, AiteKamokuCode, AiteKamokuName, AiteHojoCode, AiteHojoName, Tekiyo, ZeikomiKingaku, ZeinukiKingaku, HurikaeShohizei, Hikazei, Sonota, Gokei, InputKbnName3, Zeiritsu, ZeiritsuKbn, ZeiritsuName, KazeiKbn, SeikyuKbnName, JigyoKbn, HojoShiyoKbn, InputSortNumber, SeikyuRyakusho, SeikyuRemarks}
            ' Assigning ItemArray converts each value to its column's type. A value that cannot be
            ' converted makes the assignment throw before the row is added.
            rowC_ZaiKamokuOutputMeisaiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowC_ZaiKamokuOutputMeisaiRow)
            ' The returned row is already attached to the table in the Added state, so further
            ' edits through it are tracked as changes to a new row.
            Return rowC_ZaiKamokuOutputMeisaiRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base copy is made through CreateInstance, so it is already the typed class.
            ' InitVars then binds the copy's column fields to the copy's own columns.
            Dim cln As C_ZaiKamokuOutputMeisaiDataTable = CType(MyBase.Clone, C_ZaiKamokuOutputMeisaiDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets the base class create copies, for Clone and similar operations, as this typed
            ' class instead of a plain DataTable.
            Return New C_ZaiKamokuOutputMeisaiDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            ' Rebinds every column field by name. A column missing from the current schema leaves
            ' its field Nothing, and any row property for that column then fails when it reads
            ' ColumnName.
            Me.columnDenpyoNumber = MyBase.Columns("DenpyoNumber")
            Me.columnDenpyoDate = MyBase.Columns("DenpyoDate")
            Me.columnKamokuCode = MyBase.Columns("KamokuCode")
            Me.columnKamokuCodeChar = MyBase.Columns("KamokuCodeChar")
            Me.columnKamokuName = MyBase.Columns("KamokuName")
            Me.columnKamokuKazeiKbn = MyBase.Columns("KamokuKazeiKbn")
            Me.columnKamokuKazeiName = MyBase.Columns("KamokuKazeiName")
            Me.columnAiteKamokuCode = MyBase.Columns("AiteKamokuCode")
            Me.columnAiteKamokuName = MyBase.Columns("AiteKamokuName")
            Me.columnAiteHojoCode = MyBase.Columns("AiteHojoCode")
            Me.columnAiteHojoName = MyBase.Columns("AiteHojoName")
            Me.columnTekiyo = MyBase.Columns("Tekiyo")
            Me.columnZeikomiKingaku = MyBase.Columns("ZeikomiKingaku")
            Me.columnZeinukiKingaku = MyBase.Columns("ZeinukiKingaku")
            Me.columnHurikaeShohizei = MyBase.Columns("HurikaeShohizei")
            Me.columnHikazei = MyBase.Columns("Hikazei")
            Me.columnSonota = MyBase.Columns("Sonota")
            Me.columnGokei = MyBase.Columns("Gokei")
            Me.columnInputKbnName3 = MyBase.Columns("InputKbnName3")
            Me.columnZeiritsu = MyBase.Columns("Zeiritsu")
            Me.columnZeiritsuKbn = MyBase.Columns("ZeiritsuKbn")
            Me.columnZeiritsuName = MyBase.Columns("ZeiritsuName")
            Me.columnKazeiKbn = MyBase.Columns("KazeiKbn")
            Me.columnSeikyuKbnName = MyBase.Columns("SeikyuKbnName")
            Me.columnJigyoKbn = MyBase.Columns("JigyoKbn")
            Me.columnHojoShiyoKbn = MyBase.Columns("HojoShiyoKbn")
            Me.columnInputSortNumber = MyBase.Columns("InputSortNumber")
            Me.columnSeikyuRyakusho = MyBase.Columns("SeikyuRyakusho")
            Me.columnSeikyuRemarks = MyBase.Columns("SeikyuRemarks")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitClass()
            ' Each column gets a type, no expression (Nothing) and MappingType.Element, so its
            ' values are stored rather than computed and appear as child elements when written as
            ' XML. The order of the Add calls fixes the ItemArray positions used by
            ' AddC_ZaiKamokuOutputMeisaiRow.
            Me.columnDenpyoNumber = New Global.System.Data.DataColumn("DenpyoNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDenpyoNumber)
            ' DenpyoDate is the only Date column, and its row getter converts with CType instead
            ' of a NullReplace helper.
            Me.columnDenpyoDate = New Global.System.Data.DataColumn("DenpyoDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDenpyoDate)
            Me.columnKamokuCode = New Global.System.Data.DataColumn("KamokuCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuCode)
            Me.columnKamokuCodeChar = New Global.System.Data.DataColumn("KamokuCodeChar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuCodeChar)
            Me.columnKamokuName = New Global.System.Data.DataColumn("KamokuName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuName)
            Me.columnKamokuKazeiKbn = New Global.System.Data.DataColumn("KamokuKazeiKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuKazeiKbn)
            Me.columnKamokuKazeiName = New Global.System.Data.DataColumn("KamokuKazeiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuKazeiName)
            Me.columnAiteKamokuCode = New Global.System.Data.DataColumn("AiteKamokuCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAiteKamokuCode)
            Me.columnAiteKamokuName = New Global.System.Data.DataColumn("AiteKamokuName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAiteKamokuName)
            Me.columnAiteHojoCode = New Global.System.Data.DataColumn("AiteHojoCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAiteHojoCode)
            Me.columnAiteHojoName = New Global.System.Data.DataColumn("AiteHojoName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAiteHojoName)
            Me.columnTekiyo = New Global.System.Data.DataColumn("Tekiyo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyo)
            ' The six amount columns from here down to Gokei are Decimal, which keeps fractional
            ' values exact instead of rounding them as binary floating point would.
            Me.columnZeikomiKingaku = New Global.System.Data.DataColumn("ZeikomiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeikomiKingaku)
            Me.columnZeinukiKingaku = New Global.System.Data.DataColumn("ZeinukiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeinukiKingaku)
            Me.columnHurikaeShohizei = New Global.System.Data.DataColumn("HurikaeShohizei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHurikaeShohizei)
            Me.columnHikazei = New Global.System.Data.DataColumn("Hikazei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikazei)
            Me.columnSonota = New Global.System.Data.DataColumn("Sonota", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonota)
            Me.columnGokei = New Global.System.Data.DataColumn("Gokei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGokei)
            Me.columnInputKbnName3 = New Global.System.Data.DataColumn("InputKbnName3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInputKbnName3)
            ' Zeiritsu is Decimal as well, while ZeiritsuKbn and ZeiritsuName, which follow, are
            ' Strings.
            Me.columnZeiritsu = New Global.System.Data.DataColumn("Zeiritsu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeiritsu)
            Me.columnZeiritsuKbn = New Global.System.Data.DataColumn("ZeiritsuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeiritsuKbn)
            Me.columnZeiritsuName = New Global.System.Data.DataColumn("ZeiritsuName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeiritsuName)
            Me.columnKazeiKbn = New Global.System.Data.DataColumn("KazeiKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiKbn)
            Me.columnSeikyuKbnName = New Global.System.Data.DataColumn("SeikyuKbnName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeikyuKbnName)
            Me.columnJigyoKbn = New Global.System.Data.DataColumn("JigyoKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKbn)
            ' HojoShiyoKbn is the only Boolean column; its row getter converts through
            ' NullReplace.NBool.
            Me.columnHojoShiyoKbn = New Global.System.Data.DataColumn("HojoShiyoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojoShiyoKbn)
            Me.columnInputSortNumber = New Global.System.Data.DataColumn("InputSortNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInputSortNumber)
            Me.columnSeikyuRyakusho = New Global.System.Data.DataColumn("SeikyuRyakusho", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeikyuRyakusho)
            Me.columnSeikyuRemarks = New Global.System.Data.DataColumn("SeikyuRemarks", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeikyuRemarks)
            ' CaseSensitive is set on the table itself, so string comparisons in this table stay
            ' case sensitive even if the table is placed in a DataSet with a different setting.
            Me.CaseSensitive = True
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function NewC_ZaiKamokuOutputMeisaiRow() As C_ZaiKamokuOutputMeisaiRow
            ' Returns a detached typed row with the table's columns and default values. It is not
            ' part of Rows until it is passed to AddC_ZaiKamokuOutputMeisaiRow or Rows.Add.
            Return CType(Me.NewRow, C_ZaiKamokuOutputMeisaiRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base class calls this whenever it creates a row, which is why every row in this
            ' table, however it was added, is a C_ZaiKamokuOutputMeisaiRow.
            Return New C_ZaiKamokuOutputMeisaiRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Reports the row type to the base class, matching the rows NewRowFromBuilder creates.
            Return GetType(C_ZaiKamokuOutputMeisaiRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base event runs first. The typed event is then raised only if it has
            ' subscribers, checked through the event's hidden backing field
            ' C_ZaiKamokuOutputMeisaiRowChangedEvent, so no event-args object is built when nobody
            ' is listening.
            MyBase.OnRowChanged(e)
            If (Not (Me.C_ZaiKamokuOutputMeisaiRowChangedEvent) Is Nothing) Then
                RaiseEvent C_ZaiKamokuOutputMeisaiRowChanged(Me, New C_ZaiKamokuOutputMeisaiRowChangeEvent(CType(e.Row, C_ZaiKamokuOutputMeisaiRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Changing fires before the change is committed. An exception thrown from a handler
            ' here propagates to the code that is making the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.C_ZaiKamokuOutputMeisaiRowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiKamokuOutputMeisaiRowChanging(Me, New C_ZaiKamokuOutputMeisaiRowChangeEvent(CType(e.Row, C_ZaiKamokuOutputMeisaiRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' In a Deleted event the row is already marked deleted. A handler that reads its
            ' values through the typed properties gets the base row's deleted-row exception, which
            ' is not an InvalidCastException and so is not rewrapped.
            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ZaiKamokuOutputMeisaiRowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiKamokuOutputMeisaiRowDeleted(Me, New C_ZaiKamokuOutputMeisaiRowChangeEvent(CType(e.Row, C_ZaiKamokuOutputMeisaiRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Deleting fires before the row is marked deleted, so its values can still be read
            ' here.
            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ZaiKamokuOutputMeisaiRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiKamokuOutputMeisaiRowDeleting(Me, New C_ZaiKamokuOutputMeisaiRowChangeEvent(CType(e.Row, C_ZaiKamokuOutputMeisaiRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub RemoveC_ZaiKamokuOutputMeisaiRow(ByVal row As C_ZaiKamokuOutputMeisaiRow)
            ' Rows.Remove takes the row out of the table at once instead of marking it Deleted, so
            ' change tracking keeps no pending deletion for it.
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Schema provider for the table type. The returned complex type is a sequence of XSD
            ' elements (zero to unbounded) followed by at least one diffgram element, with fixed
            ' attributes naming the dataset namespace and the table type. The dataset schema is
            ' added to xs using the same duplicate check as GetTypedDataSetSchema.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CZaiKamokuOutputMeisaiData = New CZaiKamokuOutputMeisaiData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard admits elements from the XSD namespace, optionally and with no
            ' limit on count.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is the value XmlSchemaParticle.MaxOccurs uses for unbounded.
            any1.MaxOccurs = Decimal.MaxValue
            ' With Lax processing, wildcard content is validated only where a matching schema is
            ' known.
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard requires at least one element from the diffgram namespace.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed attributes let a consumer of the schema read the dataset namespace and the
            ' typed table class name this XML maps to.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "C_ZaiKamokuOutputMeisaiDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' From here the duplicate check matches the one in GetTypedDataSetSchema: serialize
            ' both schemas, compare lengths, then compare bytes.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            ' Same byte loop as before: a 1200-byte candidate whose bytes all
                            ' match leaves s1.Position at 1200, equal to s1.Length, so the schema
                            ' already in xs is reused.
                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    ' Both streams are closed even when the loop returns early.
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' Reached when no candidate for the namespace passed the length and byte comparison,
            ' so the schema is registered here.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class C_ZaiKamokuOutputMeisaiRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The owning typed table, captured once when the row is built. Every property reads column
        ''' names through its column fields, so those fields must be bound by InitClass or InitVars
        ''' before rows are read or written.
        ''' </summary>
        Private tableC_ZaiKamokuOutputMeisai As C_ZaiKamokuOutputMeisaiDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Me.Table is the table whose NewRowFromBuilder created this row, so the cast succeeds
            ' for rows made by this table.
            Me.tableC_ZaiKamokuOutputMeisai = CType(Me.Table, C_ZaiKamokuOutputMeisaiDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NDenpyoNumber() As Object
            Get
                ' The N-prefixed properties read and write the raw stored value as Object. They
                ' return DBNull.Value as is and perform no conversion, which makes them the way to
                ' read a null, or to store one, without calling a SetXxxNull method.
                Return Me(Me.tableC_ZaiKamokuOutputMeisai.DenpyoNumberColumn.ColumnName)
            End Get
            Set(value As Object)
                ' Assigning through the row indexer converts the value to the column's Integer
                ' type; a value that cannot be converted throws from the base row.
                Me(Me.tableC_ZaiKamokuOutputMeisai.DenpyoNumberColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' 伝票番号 のプロパティー
        ''' </summary>
        Public Property DenpyoNumber() As Integer
            Get
                ' The typed getter hands the raw value to NullReplace.NInt. Only an
                ' InvalidCastException from that call is caught and rewrapped as
                ' StrongTypingException with the fixed message; any other exception passes through
                ' unchanged. What a stored null turns into is decided by the helper, not by this
                ' class.
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKamokuOutputMeisai.DenpyoNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuOutputMeisai' にある列 'DenpyoNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Integer)
                ' The setter takes a plain Integer, so it can never store a null; use
                ' SetDenpyoNumberNull or NDenpyoNumber for that.
                Me(Me.tableC_ZaiKamokuOutputMeisai.DenpyoNumberColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NDenpyoDate() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuOutputMeisai.DenpyoDateColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiKamokuOutputMeisai.DenpyoDateColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' 伝票日付 のプロパティー
        ''' </summary>
        Public Property DenpyoDate() As Date
            Get
                Try
                    ' Unlike the other typed getters, this one converts with CType directly. A
                    ' stored DBNull.Value cannot be converted to Date, so the InvalidCastException
                    ' is raised and rewrapped as StrongTypingException. Check IsDenpyoDateNull
                    ' first when the date may be missing.
                    Return CType(Me(Me.tableC_ZaiKamokuOutputMeisai.DenpyoDateColumn.ColumnName), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuOutputMeisai' にある列 'DenpyoDate' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Date)
                ' Stores the Date exactly as given, including any time-of-day part; nothing here
                ' truncates it to a date.
                Me(Me.tableC_ZaiKamokuOutputMeisai.DenpyoDateColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKamokuCode() As Object
            Get
                ' Raw access to the Integer KamokuCode column. Pair it with IsKamokuCodeNull when
                ' a null must be told apart from a number.
                Return Me(Me.tableC_ZaiKamokuOutputMeisai.KamokuCodeColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiKamokuOutputMeisai.KamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' 科目コード のプロパティー
        ''' </summary>
        Public Property KamokuCode() As Integer
            Get
                Try
                    ' Same NInt conversion as DenpyoNumber; the result for a stored null depends
                    ' on that helper.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKamokuOutputMeisai.KamokuCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuOutputMeisai' にある列 'KamokuCode' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Integer)
                Me(Me.tableC_ZaiKamokuOutputMeisai.KamokuCodeColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKamokuCodeChar() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuOutputMeisai.KamokuCodeCharColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiKamokuOutputMeisai.KamokuCodeCharColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' 科目コードChar のプロパティー
        ''' </summary>
        Public Property KamokuCodeChar() As String
            Get
                Try
                    ' The String getters use NullReplace.NStr. The catch reacts only to
                    ' InvalidCastException, so whatever else the helper does with a null or
                    ' non-string value is passed straight back to the caller.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKamokuOutputMeisai.KamokuCodeCharColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuOutputMeisai' にある列 'KamokuCodeChar' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiKamokuOutputMeisai.KamokuCodeCharColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKamokuName() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuOutputMeisai.KamokuNameColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiKamokuOutputMeisai.KamokuNameColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' 科目名 のプロパティー
        ''' </summary>
        Public Property KamokuName() As String
            Get
                Try
                    ' KamokuName follows the String pattern: the raw value goes through NStr, and
                    ' only InvalidCastException is rewrapped.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKamokuOutputMeisai.KamokuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuOutputMeisai' にある列 'KamokuName' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiKamokuOutputMeisai.KamokuNameColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKamokuKazeiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuOutputMeisai.KamokuKazeiKbnColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiKamokuOutputMeisai.KamokuKazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' 科目課税区分 のプロパティー
        ''' </summary>
        Public Property KamokuKazeiKbn() As Integer
            Get
                Try
                    ' KamokuKazeiKbn is read as Integer through NInt. KamokuKazeiName below is a
                    ' separate String column, and nothing in this row keeps the two consistent
                    ' with each other.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKamokuOutputMeisai.KamokuKazeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuOutputMeisai' にある列 'KamokuKazeiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Integer)
                Me(Me.tableC_ZaiKamokuOutputMeisai.KamokuKazeiKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKamokuKazeiName() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuOutputMeisai.KamokuKazeiNameColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiKamokuOutputMeisai.KamokuKazeiNameColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' 科目課税区分名 のプロパティー
        ''' </summary>
        Public Property KamokuKazeiName() As String
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKamokuOutputMeisai.KamokuKazeiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuOutputMeisai' にある列 'KamokuKazeiName' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiKamokuOutputMeisai.KamokuKazeiNameColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NAiteKamokuCode() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuOutputMeisai.AiteKamokuCodeColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiKamokuOutputMeisai.AiteKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' 相手科目コード のプロパティー
        ''' </summary>
        Public Property AiteKamokuCode() As Integer
            Get
                Try
                    ' AiteKamokuCode is Integer and read through NInt, while AiteHojoCode further
                    ' down is String and read through NStr, so the two values cannot be compared
                    ' without a conversion.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKamokuOutputMeisai.AiteKamokuCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuOutputMeisai' にある列 'AiteKamokuCode' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Integer)
                Me(Me.tableC_ZaiKamokuOutputMeisai.AiteKamokuCodeColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NAiteKamokuName() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuOutputMeisai.AiteKamokuNameColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiKamokuOutputMeisai.AiteKamokuNameColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' 相手科目名 のプロパティー
        ''' </summary>
        Public Property AiteKamokuName() As String
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKamokuOutputMeisai.AiteKamokuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuOutputMeisai' にある列 'AiteKamokuName' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiKamokuOutputMeisai.AiteKamokuNameColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NAiteHojoCode() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuOutputMeisai.AiteHojoCodeColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiKamokuOutputMeisai.AiteHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' 相手補助コード のプロパティー
        ''' </summary>
        Public Property AiteHojoCode() As String
            Get
                Try
                    ' AiteHojoCode uses the String helper NStr, matching its String column type in
                    ' InitClass.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKamokuOutputMeisai.AiteHojoCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuOutputMeisai' にある列 'AiteHojoCode' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiKamokuOutputMeisai.AiteHojoCodeColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NAiteHojoName() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuOutputMeisai.AiteHojoNameColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiKamokuOutputMeisai.AiteHojoNameColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' 相手補助名 のプロパティー
        ''' </summary>
        Public Property AiteHojoName() As String
            Get
                Try
                    ' AiteHojoName is read through NStr and set independently of AiteHojoCode; the
                    ' row does not tie the two together.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKamokuOutputMeisai.AiteHojoNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuOutputMeisai' にある列 'AiteHojoName' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiKamokuOutputMeisai.AiteHojoNameColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NTekiyo() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuOutputMeisai.TekiyoColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiKamokuOutputMeisai.TekiyoColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' 摘要 のプロパティー
        ''' </summary>
        Public Property Tekiyo() As String
            Get
                Try
                    ' Tekiyo is a String column read through NStr with the usual rewrap of
                    ' InvalidCastException.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKamokuOutputMeisai.TekiyoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuOutputMeisai' にある列 'Tekiyo' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiKamokuOutputMeisai.TekiyoColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NZeikomiKingaku() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuOutputMeisai.ZeikomiKingakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiKamokuOutputMeisai.ZeikomiKingakuColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' 税込金額 のプロパティー
        ''' </summary>
        Public Property ZeikomiKingaku() As Decimal
            Get
                Try
                    ' The Decimal getters pass the raw value to NullReplace.NDec. The matching
                    ' setter stores the Decimal unchanged, with no rounding applied.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuOutputMeisai.ZeikomiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuOutputMeisai' にある列 'ZeikomiKingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableC_ZaiKamokuOutputMeisai.ZeikomiKingakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NZeinukiKingaku() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuOutputMeisai.ZeinukiKingakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiKamokuOutputMeisai.ZeinukiKingakuColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' 税抜金額 のプロパティー
        ''' </summary>
        Public Property ZeinukiKingaku() As Decimal
            Get
                Try
                    ' ZeinukiKingaku is stored independently of ZeikomiKingaku; this row derives
                    ' neither amount from the other.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuOutputMeisai.ZeinukiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuOutputMeisai' にある列 'ZeinukiKingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableC_ZaiKamokuOutputMeisai.ZeinukiKingakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NHurikaeShohizei() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuOutputMeisai.HurikaeShohizeiColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiKamokuOutputMeisai.HurikaeShohizeiColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' 振替消費税 のプロパティー
        ''' </summary>
        Public Property HurikaeShohizei() As Decimal
            Get
                Try
                    ' HurikaeShohizei is another Decimal read through NDec; no value is computed
                    ' here from the other amounts.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuOutputMeisai.HurikaeShohizeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuOutputMeisai' にある列 'HurikaeShohizei' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableC_ZaiKamokuOutputMeisai.HurikaeShohizeiColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NHikazei() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuOutputMeisai.HikazeiColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiKamokuOutputMeisai.HikazeiColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' 非課税 のプロパティー
        ''' </summary>
        Public Property Hikazei() As Decimal
            Get
                Try
                    ' Hikazei uses the same NDec conversion and rewrap as the other Decimal
                    ' properties.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuOutputMeisai.HikazeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuOutputMeisai' にある列 'Hikazei' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableC_ZaiKamokuOutputMeisai.HikazeiColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NSonota() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuOutputMeisai.SonotaColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiKamokuOutputMeisai.SonotaColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' その他 のプロパティー
        ''' </summary>
        Public Property Sonota() As Decimal
            Get
                Try
                    ' Sonota follows the Decimal pattern; the setter writes the given value
                    ' straight into the column.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuOutputMeisai.SonotaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuOutputMeisai' にある列 'Sonota' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableC_ZaiKamokuOutputMeisai.SonotaColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NGokei() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuOutputMeisai.GokeiColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiKamokuOutputMeisai.GokeiColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' 合計 のプロパティー
        ''' </summary>
        Public Property Gokei() As Decimal
            Get
                Try
                    ' Gokei is stored as its own Decimal value. This row computes nothing, so
                    ' nothing here forces it to equal the sum of the other amount columns.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuOutputMeisai.GokeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuOutputMeisai' にある列 'Gokei' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableC_ZaiKamokuOutputMeisai.GokeiColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NInputKbnName3() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuOutputMeisai.InputKbnName3Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiKamokuOutputMeisai.InputKbnName3Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' 入力区分名3 のプロパティー
        ''' </summary>
        Public Property InputKbnName3() As String
            Get
                Try
                    ' InputKbnName3 is a String read through NStr, rewrapping only
                    ' InvalidCastException.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKamokuOutputMeisai.InputKbnName3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuOutputMeisai' にある列 'InputKbnName3' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiKamokuOutputMeisai.InputKbnName3Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NZeiritsu() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuOutputMeisai.ZeiritsuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiKamokuOutputMeisai.ZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' 税率 のプロパティー
        ''' </summary>
        Public Property Zeiritsu() As Decimal
            Get
                Try
                    ' Zeiritsu is Decimal and read through NDec; the value is stored exactly as
                    ' supplied, with no scaling or validation.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuOutputMeisai.ZeiritsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuOutputMeisai' にある列 'Zeiritsu' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableC_ZaiKamokuOutputMeisai.ZeiritsuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NZeiritsuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuOutputMeisai.ZeiritsuKbnColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiKamokuOutputMeisai.ZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' 税率区分 のプロパティー
        ''' </summary>
        Public Property ZeiritsuKbn() As String
            Get
                Try
                    ' ZeiritsuKbn is a String column, unlike KazeiKbn and JigyoKbn, which are
                    ' Integer and read through NInt.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKamokuOutputMeisai.ZeiritsuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuOutputMeisai' にある列 'ZeiritsuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiKamokuOutputMeisai.ZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NZeiritsuName() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuOutputMeisai.ZeiritsuNameColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiKamokuOutputMeisai.ZeiritsuNameColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' 税率名 のプロパティー
        ''' </summary>
        Public Property ZeiritsuName() As String
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKamokuOutputMeisai.ZeiritsuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuOutputMeisai' にある列 'ZeiritsuName' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiKamokuOutputMeisai.ZeiritsuNameColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKazeiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuOutputMeisai.KazeiKbnColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiKamokuOutputMeisai.KazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' 課税区分 のプロパティー
        ''' </summary>
        Public Property KazeiKbn() As Integer
            Get
                Try
                    ' KazeiKbn is read as Integer through NInt and is independent of
                    ' KamokuKazeiKbn; the row does not copy one into the other.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKamokuOutputMeisai.KazeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuOutputMeisai' にある列 'KazeiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Integer)
                Me(Me.tableC_ZaiKamokuOutputMeisai.KazeiKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NSeikyuKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuOutputMeisai.SeikyuKbnNameColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiKamokuOutputMeisai.SeikyuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' 請求区分名 のプロパティー
        ''' </summary>
        Public Property SeikyuKbnName() As String
            Get
                Try
                    ' SeikyuKbnName follows the String pattern through NStr.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKamokuOutputMeisai.SeikyuKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuOutputMeisai' にある列 'SeikyuKbnName' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiKamokuOutputMeisai.SeikyuKbnNameColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJigyoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuOutputMeisai.JigyoKbnColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiKamokuOutputMeisai.JigyoKbnColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' 事業区分 のプロパティー
        ''' </summary>
        Public Property JigyoKbn() As Integer
            Get
                Try
                    ' JigyoKbn is an Integer read through NInt with the usual rewrap of
                    ' InvalidCastException.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKamokuOutputMeisai.JigyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuOutputMeisai' にある列 'JigyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Integer)
                Me(Me.tableC_ZaiKamokuOutputMeisai.JigyoKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NHojoShiyoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuOutputMeisai.HojoShiyoKbnColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiKamokuOutputMeisai.HojoShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' 補助使用区分 のプロパティー
        ''' </summary>
        Public Property HojoShiyoKbn() As Boolean
            Get
                Try
                    ' HojoShiyoKbn is the Boolean column and the only getter that uses
                    ' NullReplace.NBool. Its setter stores True or False and never a null.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiKamokuOutputMeisai.HojoShiyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuOutputMeisai' にある列 'HojoShiyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Boolean)
                Me(Me.tableC_ZaiKamokuOutputMeisai.HojoShiyoKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NInputSortNumber() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuOutputMeisai.InputSortNumberColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiKamokuOutputMeisai.InputSortNumberColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' 入力順 のプロパティー
        ''' </summary>
        Public Property InputSortNumber() As Integer
            Get
                Try
                    ' InputSortNumber is an Integer read through NInt. The table itself never
                    ' sorts by it, so ordering rows by this value is left to callers, for example
                    ' through a DataView sort.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKamokuOutputMeisai.InputSortNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuOutputMeisai' にある列 'InputSortNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Integer)
                Me(Me.tableC_ZaiKamokuOutputMeisai.InputSortNumberColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NSeikyuRyakusho() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuOutputMeisai.SeikyuRyakushoColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiKamokuOutputMeisai.SeikyuRyakushoColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' 請求略称 のプロパティー
        ''' </summary>
        Public Property SeikyuRyakusho() As String
            Get
                Try
                    ' SeikyuRyakusho follows the String pattern; its null check is the method
                    ' named IsSeikyuRyakusho further down.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKamokuOutputMeisai.SeikyuRyakushoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuOutputMeisai' にある列 'SeikyuRyakusho' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiKamokuOutputMeisai.SeikyuRyakushoColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NSeikyuRemarks() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuOutputMeisai.SeikyuRemarksColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiKamokuOutputMeisai.SeikyuRemarksColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' 請求備考 のプロパティー
        ''' </summary>
        Public Property SeikyuRemarks() As String
            Get
                Try
                    ' SeikyuRemarks is read through NStr like the other String properties, and an
                    ' InvalidCastException from that call is rewrapped as StrongTypingException.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKamokuOutputMeisai.SeikyuRemarksColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuOutputMeisai' にある列 'SeikyuRemarks' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiKamokuOutputMeisai.SeikyuRemarksColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsDenpyoNumberNull() As Boolean
            ' The Is…Null methods ask the base row whether the stored value is DBNull, looking the
            ' column up by name. Call them before a typed getter whenever a null must be told
            ' apart from the value that getter returns.
            Return Me.IsNull(Me.tableC_ZaiKamokuOutputMeisai.DenpyoNumberColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetDenpyoNumberNull()
            ' The Set…Null methods store Convert.DBNull, which is DBNull.Value. InitClass never
            ' changes AllowDBNull on the columns, so the default of allowing nulls applies and the
            ' assignment is accepted.
            Me(Me.tableC_ZaiKamokuOutputMeisai.DenpyoNumberColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsDenpyoDateNull() As Boolean
            ' Checking this before reading DenpyoDate avoids the StrongTypingException that its
            ' CType conversion raises on a null.
            Return Me.IsNull(Me.tableC_ZaiKamokuOutputMeisai.DenpyoDateColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetDenpyoDateNull()
            ' After this call, the DenpyoDate getter throws until a date is stored again.
            Me(Me.tableC_ZaiKamokuOutputMeisai.DenpyoDateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKamokuCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuOutputMeisai.KamokuCodeColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKamokuCodeNull()
            Me(Me.tableC_ZaiKamokuOutputMeisai.KamokuCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKamokuCodeCharNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuOutputMeisai.KamokuCodeCharColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKamokuCodeCharNull()
            Me(Me.tableC_ZaiKamokuOutputMeisai.KamokuCodeCharColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKamokuNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuOutputMeisai.KamokuNameColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKamokuNameNull()
            Me(Me.tableC_ZaiKamokuOutputMeisai.KamokuNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKamokuKazeiKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuOutputMeisai.KamokuKazeiKbnColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKamokuKazeiKbnNull()
            Me(Me.tableC_ZaiKamokuOutputMeisai.KamokuKazeiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKamokuKazeiNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuOutputMeisai.KamokuKazeiNameColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKamokuKazeiNameNull()
            Me(Me.tableC_ZaiKamokuOutputMeisai.KamokuKazeiNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsAiteKamokuCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuOutputMeisai.AiteKamokuCodeColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetAiteKamokuCodeNull()
            Me(Me.tableC_ZaiKamokuOutputMeisai.AiteKamokuCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsAiteKamokuNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuOutputMeisai.AiteKamokuNameColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetAiteKamokuNameNull()
            Me(Me.tableC_ZaiKamokuOutputMeisai.AiteKamokuNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsAiteHojoCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuOutputMeisai.AiteHojoCodeColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetAiteHojoCodeNull()
            Me(Me.tableC_ZaiKamokuOutputMeisai.AiteHojoCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsAiteHojoNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuOutputMeisai.AiteHojoNameColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetAiteHojoNameNull()
            Me(Me.tableC_ZaiKamokuOutputMeisai.AiteHojoNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsTekiyoNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuOutputMeisai.TekiyoColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetTekiyoNull()
            Me(Me.tableC_ZaiKamokuOutputMeisai.TekiyoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsZeikomiKingakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuOutputMeisai.ZeikomiKingakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetZeikomiKingakuNull()
            Me(Me.tableC_ZaiKamokuOutputMeisai.ZeikomiKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsZeinukiKingakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuOutputMeisai.ZeinukiKingakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetZeinukiKingakuNull()
            Me(Me.tableC_ZaiKamokuOutputMeisai.ZeinukiKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsHurikaeShohizeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuOutputMeisai.HurikaeShohizeiColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetHurikaeShohizeiNull()
            Me(Me.tableC_ZaiKamokuOutputMeisai.HurikaeShohizeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsHikazeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuOutputMeisai.HikazeiColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetHikazeiNull()
            Me(Me.tableC_ZaiKamokuOutputMeisai.HikazeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsSonotaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuOutputMeisai.SonotaColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetSonotaNull()
            Me(Me.tableC_ZaiKamokuOutputMeisai.SonotaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsGokeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuOutputMeisai.GokeiColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetGokeiNull()
            Me(Me.tableC_ZaiKamokuOutputMeisai.GokeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsInputKbnName3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuOutputMeisai.InputKbnName3Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetInputKbnName3Null()
            Me(Me.tableC_ZaiKamokuOutputMeisai.InputKbnName3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsZeiritsuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuOutputMeisai.ZeiritsuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetZeiritsuNull()
            Me(Me.tableC_ZaiKamokuOutputMeisai.ZeiritsuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsZeiritsuKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuOutputMeisai.ZeiritsuKbnColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetZeiritsuKbnNull()
            Me(Me.tableC_ZaiKamokuOutputMeisai.ZeiritsuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsZeiritsuNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuOutputMeisai.ZeiritsuNameColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetZeiritsuNameNull()
            Me(Me.tableC_ZaiKamokuOutputMeisai.ZeiritsuNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKazeiKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuOutputMeisai.KazeiKbnColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKazeiKbnNull()
            Me(Me.tableC_ZaiKamokuOutputMeisai.KazeiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsSeikyuKbnNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuOutputMeisai.SeikyuKbnNameColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetSeikyuKbnNameNull()
            Me(Me.tableC_ZaiKamokuOutputMeisai.SeikyuKbnNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsJigyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuOutputMeisai.JigyoKbnColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetJigyoKbnNull()
            Me(Me.tableC_ZaiKamokuOutputMeisai.JigyoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsHojoShiyoKbnNull() As Boolean
            ' For this Boolean column a null is distinct from False, and the typed getter cannot
            ' show the difference; this check and NHojoShiyoKbn are the way to tell them apart.
            Return Me.IsNull(Me.tableC_ZaiKamokuOutputMeisai.HojoShiyoKbnColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetHojoShiyoKbnNull()
            Me(Me.tableC_ZaiKamokuOutputMeisai.HojoShiyoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsInputSortNumberNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuOutputMeisai.InputSortNumberColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetInputSortNumberNull()
            Me(Me.tableC_ZaiKamokuOutputMeisai.InputSortNumberColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsSeikyuRyakusho() As Boolean
            ' Returns True when SeikyuRyakusho holds DBNull; despite its name, it is a null check
            ' like the Is…Null methods above.
            Return Me.IsNull(Me.tableC_ZaiKamokuOutputMeisai.SeikyuRyakushoColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsSeikyuRemarks() As Boolean
            ' Returns True when SeikyuRemarks holds DBNull, following the same pattern as
            ' IsSeikyuRyakusho.
            Return Me.IsNull(Me.tableC_ZaiKamokuOutputMeisai.SeikyuRemarksColumn.ColumnName)
        End Function
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Class C_ZaiKamokuOutputMeisaiRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' The typed row the event concerns; it is set once by the constructor and exposed
        ''' read-only through Row.
        ''' </summary>
        Private eventRow As C_ZaiKamokuOutputMeisaiRow

        ''' <summary>
        ''' The base DataRowAction, passed through unchanged from the underlying row event, for
        ''' example Add, Change or Delete.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New(ByVal row As C_ZaiKamokuOutputMeisaiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            ' The OnRow overrides pass e.Row already cast to the typed row, so Row is never a
            ' plain DataRow.
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Row() As C_ZaiKamokuOutputMeisaiRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Signature shared by all four typed row events of the table.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Delegate Sub C_ZaiKamokuOutputMeisaiRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiKamokuOutputMeisaiRowChangeEvent)
End Class
