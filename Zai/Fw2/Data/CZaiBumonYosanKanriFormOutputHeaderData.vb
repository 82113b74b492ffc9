''' <summary>
''' Holds one typed table of header values whose rows are keyed by the pair Tsukisu and
''' BumonNaibuID, and carries that table through binary serialization, XML serialization and cloning
''' together with its schema. The outer DataSet builds its table in InitClass when constructed. It
''' rebinds its tableC_ZaiBumonYosanKanriFormOutputHeader field through InitVars after
''' deserializing, cloning, reading XML or losing a table or relation. The nested table class owns
''' 21 columns, a primary key over those two columns and typed row events. The nested row class
''' reads and writes each column by name, through an Object-typed N-prefixed accessor and a typed
''' accessor, plus IsXxxNull and SetXxxNull helpers for the nullable columns. Two shared schema
''' functions give XML serializers a complex type and add the set's schema to the caller's schema
''' set unless an identical one is already there.
''' </summary>
<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
 Global.System.Xml.Serialization.XmlRootAttribute("CZaiBumonYosanKanriFormOutputHeaderData"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")> _
Public Class CZaiBumonYosanKanriFormOutputHeaderData
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Typed handle to the one table. InitClass sets it on construction, and InitVars later
    ''' re-reads it from Tables by name. It is Nothing whenever Tables holds no table of that name,
    ''' for example after the table has been removed, because SchemaChanged then refreshes it.
    ''' </summary>
    Private tableC_ZaiBumonYosanKanriFormOutputHeader As C_ZaiBumonYosanKanriFormOutputHeaderDataTable

    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode property. It starts as
    ''' IncludeSchema, InitClass assigns IncludeSchema again, and Clone copies it to the new set so
    ''' a clone writes its schema the same way.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    ''' <summary>
    ''' InitClass uses this as the DataSetName. The XmlRoot attribute on the class spells the same
    ''' name, so the two should be kept in step if either is renamed.
    ''' </summary>
    Public Const TypeDataSetId As String = "CZaiBumonYosanKanriFormOutputHeaderData"

    ''' <summary>
    ''' Builds an empty set with its table. InitClass runs between BeginInit and EndInit so the
    ''' property changes are grouped as initialization. The schema-change handler is attached only
    ''' after InitClass has added the table, so that first addition never reaches SchemaChanged.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        ' One delegate is shared by the Tables and Relations collections, so a removal from either
        ' one makes the typed field be looked up again.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub

    ''' <summary>
    ''' Rebuilds a set from serialization data. The base constructor is told not to construct the
    ''' schema itself, and the method then follows one of two paths. In binary form it only rebinds
    ''' the typed field with InitVars(False), attaches the handler and returns. In XML form it
    ''' rebuilds the schema from the stored text and then loads the data.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, False)
        If (Me.IsBinarySerialized(info, context) = True) Then
            ' False rebinds only the set's field and leaves the table's column fields as they are.
            ' The table's own deserialization constructor binds those columns through its
            ' InitVars.
            Me.InitVars(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The schema travels as text under the key XmlSchema. GetValue throws
        ' SerializationException if that key is missing from info.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        ' With IncludeSchema the schema is first loaded into a plain DataSet. The typed table is
        ' created from it and the set-level settings are copied before Merge, so the table that
        ' ends up in Tables under this name is the typed class rather than a plain DataTable.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' Runs only when the stored schema defines a table with exactly this name. Otherwise
            ' no typed table is added here, Merge brings in whatever tables the schema holds, and
            ' InitVars leaves the typed field Nothing.
            If (Not (ds.Tables("C_ZaiBumonYosanKanriFormOutputHeader")) Is Nothing) Then
                ' The copy constructor takes the name and the table-level settings but creates no
                ' columns. The columns arrive through the Merge below, which is why InitVars must
                ' run after Merge and not before it.
                MyBase.Tables.Add(New C_ZaiBumonYosanKanriFormOutputHeaderDataTable(ds.Tables("C_ZaiBumonYosanKanriFormOutputHeader")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            ' EnforceConstraints is copied before Merge, so the merge is checked according to the
            ' stored setting rather than the True that a new set would have.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' preserveChanges False together with MissingSchemaAction.Add brings the columns and
            ' constraints from the schema-only set into the typed table, which is still empty at
            ' this point.
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            ' Binds the typed field and then each column field by name, now that Merge has added
            ' the columns.
            Me.InitVars()
        Else
            ' With ExcludeSchema the stored schema text is read directly into this set instead of
            ' going through a separate DataSet.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded only after the schema is in place. Both XML branches reach this call,
        ' while the binary branch has already returned.
        Me.GetSerializationData(info, context)
        ' The handler is attached last, so the table and column additions made above never pass
        ' through SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    ''' <summary>
    ''' Returns the cached field without looking anything up, so its result is only as current as
    ''' the last InitVars call. It is Nothing once the table has been removed from Tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property C_ZaiBumonYosanKanriFormOutputHeader() As C_ZaiBumonYosanKanriFormOutputHeaderDataTable
        Get
            Return Me.tableC_ZaiBumonYosanKanriFormOutputHeader
        End Get
    End Property

    ''' <summary>
    ''' The getter and setter use this class's own field instead of the base storage. InitClass sets
    ''' it to IncludeSchema, and Clone carries it over to the copy.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.BrowsableAttribute(True), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set(value As Global.System.Data.SchemaSerializationMode)
            Me._schemaSerializationMode = value
        End Set
    End Property

    ''' <summary>
    ''' Shadows the base property only to hide the collection from designer serialization.
    ''' ShouldSerializeTables, which returns False, gives the same effect.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    ''' <summary>
    ''' Shadows the base property only to hide the relations from designer serialization. The set
    ''' defines no relations of its own.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    ''' <summary>
    ''' The base DataSet calls this, not any code in this class, when a derived set has to build its
    ''' own schema. It repeats the BeginInit, InitClass and EndInit sequence of the public
    ''' constructor but attaches no SchemaChanged handler.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    ''' <summary>
    ''' MyBase.Clone returns a new instance of this same class with the schema copied and no rows.
    ''' InitVars then rebinds the clone's typed field and column fields to the clone's own table.
    ''' The serialization mode is copied by hand because it lives in this class's field.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As CZaiBumonYosanKanriFormOutputHeaderData = CType(MyBase.Clone, CZaiBumonYosanKanriFormOutputHeaderData)
        cln.InitVars()
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Returning False keeps designers from writing out the Tables collection.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returning False keeps designers from writing out the Relations collection.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Reads this set from XML when it is serialized through IXmlSerializable. With an inline
    ''' schema the whole document, schema and rows together, is read into a plain DataSet, and the
    ''' typed table and set settings are rebuilt from it before Merge copies everything across.
    ''' Without one, the XML is read straight into the existing table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset empties this set first, so the typed table built below does not clash with the
            ' one InitClass created.
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' ReadXml on the plain set takes in both the inline schema and the rows, so ds carries
            ' data here as well as structure.
            ds.ReadXml(reader)
            ' Adds the typed table only when the document defines a table with this exact name. As
            ' in the deserialization constructor, Merge supplies its columns afterwards.
            If (Not (ds.Tables("C_ZaiBumonYosanKanriFormOutputHeader")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiBumonYosanKanriFormOutputHeaderDataTable(ds.Tables("C_ZaiBumonYosanKanriFormOutputHeader")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Copies the columns, constraints and rows read into ds. Constraint checking during
            ' the copy follows the EnforceConstraints value taken from the document just above.
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            ' Must run after Merge, because the typed table had no columns to bind before it.
            Me.InitVars()
        Else
            ' With no inline schema, the XML is matched against the table and columns this set
            ' already has. InitVars then rebinds the fields in case reading changed them.
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Writes this set's schema into a memory stream and parses it back as an XmlSchema object.
    ''' Both shared schema functions call it on a fresh instance.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinds the stream after writing. Without this, XmlSchema.Read would start at the end of
        ' the stream and find no schema.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    ''' <summary>
    ''' Rebinds the typed field and then every column field of the table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

    ''' <summary>
    ''' initTable False rebinds only the set's own field, which is what the binary deserialization
    ''' path uses. True also rebinds the table's column fields, and that step is skipped when no
    ''' table of this name exists.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' Looks the table up by name. The result is Nothing when the table is absent. A table with
        ' this name that is not the typed class makes the cast throw InvalidCastException.
        Me.tableC_ZaiBumonYosanKanriFormOutputHeader = CType(MyBase.Tables("C_ZaiBumonYosanKanriFormOutputHeader"), C_ZaiBumonYosanKanriFormOutputHeaderDataTable)
        If (initTable = True) Then
            If (Not (Me.tableC_ZaiBumonYosanKanriFormOutputHeader) Is Nothing) Then
                Me.tableC_ZaiBumonYosanKanriFormOutputHeader.InitVars()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the set's name, prefix and options, then creates the one typed table and adds it. It is
    ''' called by the public constructor and by InitializeDerivedDataSet, each time between
    ''' BeginInit and EndInit.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Sub InitClass()
        Me.DataSetName = TypeDataSetId
        Me.Prefix = ""
        ' With EnforceConstraints on, every change to the table is checked against its primary key
        ' over Tsukisu and BumonNaibuID and against the not-null rules on those two columns.
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The field is assigned before the table is added, so the typed property is valid as soon
        ' as InitClass returns, without waiting for an InitVars call.
        Me.tableC_ZaiBumonYosanKanriFormOutputHeader = New C_ZaiBumonYosanKanriFormOutputHeaderDataTable()
        MyBase.Tables.Add(Me.tableC_ZaiBumonYosanKanriFormOutputHeader)
        ' Makes string comparisons within the set case-sensitive. The table also sets this on
        ' itself in its own InitClass.
        Me.CaseSensitive = True
    End Sub

    ''' <summary>
    ''' Returning False keeps designers from serializing the typed table property.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeC_ZaiBumonYosanKanriFormOutputHeader() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Acts only on Remove actions. When any table or relation is removed, the typed field is
    ''' looked up again, so a removed header table leaves the field Nothing instead of pointing at a
    ''' table that is no longer in the set. Additions and refreshes are ignored.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' XmlSerializer reaches this through the XmlSchemaProvider attribute on the class. It
    ''' describes the set as a sequence holding one any element in the set's namespace and makes
    ''' sure the set's schema is present in xs. A fresh instance supplies both the namespace and the
    ''' schema, so the result does not depend on any instance already in use.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As CZaiBumonYosanKanriFormOutputHeaderData = New CZaiBumonYosanKanriFormOutputHeaderData()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        ' Limits the wildcard to the namespace a new instance has. InitClass never sets Namespace,
        ' so this is whatever value the base DataSet starts with.
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' When xs already holds schemas for the same target namespace, each one is written out and
        ' compared byte for byte with this set's schema. A match means the schema is already
        ' registered, so the type is returned without adding anything.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' s1 holds this set's schema, written once. s2 is cleared with SetLength(0) and
                ' refilled for each candidate schema in turn.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Lengths are compared first so the byte loop runs only for candidates that
                    ' could match. For example, a 2,000-byte candidate is skipped outright when
                    ' this set's schema is 2,048 bytes.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0

                        ' Reads one byte from each stream per step and stops when s1 reaches its
                        ' end or a pair of bytes differs. With two 5-byte schemas that differ at
                        ' the third byte, the loop stops with s1.Position at 3, the check below
                        ' fails, and the next candidate is tried.
                        Do While ((s1.Position <> s1.Length) _
                                    AndAlso (s1.ReadByte = s2.ReadByte))


                        Loop
                        ' The candidate counts as identical only if the loop left s1 at its end.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If

                Loop
            Finally
                ' The Finally block closes both streams whether the search returns early, runs out
                ' of candidates or throws.
                If (Not (s1) Is Nothing) Then
                    s1.Close()
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close()
                End If
            End Try
        End If
        ' Reached when xs has no schema for this target namespace or none of them matched. The
        ' set's schema is added and the same complex type is returned.
        xs.Add(dsSchema)
        Return type
    End Function

    ''' <summary>
    ''' Signature shared by the table's four typed row events. Handlers receive the table as sender
    ''' and an argument holding the typed row and its DataRowAction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Delegate Sub C_ZaiBumonYosanKanriFormOutputHeaderRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiBumonYosanKanriFormOutputHeaderRowChangeEvent)

    ''' <summary>
    ''' Typed table of 21 columns whose rows are always C_ZaiBumonYosanKanriFormOutputHeaderRow,
    ''' because NewRowFromBuilder creates them. InitClass defines the columns and the primary key
    ''' for a new table. InitVars rebinds the column fields by name when the columns come from
    ''' elsewhere, such as deserialization, Clone or Merge. The On* overrides republish the base row
    ''' events in typed form.
    ''' </summary>
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class C_ZaiBumonYosanKanriFormOutputHeaderDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiBumonYosanKanriFormOutputHeaderRow)

        ''' <summary>
        ''' Each column field is set in one of two ways: InitClass creates it for a new table, or
        ''' InitVars re-reads it by name when the columns were built another way. A field is Nothing
        ''' when its column is absent, and the row accessors that read its ColumnName then throw
        ''' NullReferenceException.
        ''' </summary>
        Private columnTsukisu As Global.System.Data.DataColumn

        ''' <summary>
        ''' Second part of the primary key, after Tsukisu. Like Tsukisu, it is an Integer column
        ''' that does not allow DBNull.
        ''' </summary>
        Private columnBumonNaibuID As Global.System.Data.DataColumn

        Private columnBumonCode As Global.System.Data.DataColumn

        Private columnBumonName As Global.System.Data.DataColumn

        Private columnFromJigyoNendoEra As Global.System.Data.DataColumn

        Private columnFromJigyoNendoYY As Global.System.Data.DataColumn

        Private columnFromJigyoNendoMM As Global.System.Data.DataColumn

        Private columnFromJigyoNendoDD As Global.System.Data.DataColumn

        Private columnToJigyoNendoEra As Global.System.Data.DataColumn

        Private columnToJigyoNendoYY As Global.System.Data.DataColumn

        Private columnToJigyoNendoMM As Global.System.Data.DataColumn

        Private columnToJigyoNendoDD As Global.System.Data.DataColumn

        Private columnTeishutsuEra As Global.System.Data.DataColumn

        Private columnTeishutsuYear As Global.System.Data.DataColumn

        Private columnTeishutsuMonth As Global.System.Data.DataColumn

        ''' <summary>
        ''' Unlike Tsukisu, this column is created with the type String, so its typed accessor reads
        ''' it through NStr rather than NInt.
        ''' </summary>
        Private columnTeishutsuTsukiSu As Global.System.Data.DataColumn

        ''' <summary>
        ''' This column and the three after it, TogetsuSeizoNinzu, HeikinEigyoNinzu and
        ''' HeikinSeizoNinzu, hold Decimal values and are read through NDec.
        ''' </summary>
        Private columnTogetsuEigyoNinzu As Global.System.Data.DataColumn

        Private columnTogetsuSeizoNinzu As Global.System.Data.DataColumn

        Private columnHeikinEigyoNinzu As Global.System.Data.DataColumn

        Private columnHeikinSeizoNinzu As Global.System.Data.DataColumn

        Private columnJimushoName As Global.System.Data.DataColumn

        ''' <summary>
        ''' Used for a brand-new table. It sets the table name first, then InitClass builds the
        ''' columns and the key between BeginInit and EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "C_ZaiBumonYosanKanriFormOutputHeader"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        ''' <summary>
        ''' Builds a typed shell from a table that was read from a schema. Settings are copied only
        ''' where they differ from the source's DataSet, so settings that match keep being inherited
        ''' from whichever set this table joins. No columns are created, so callers must merge the
        ''' columns in and then call InitVars. table.DataSet must not be Nothing, because its
        ''' properties are read here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through ToString, that is by culture name. For example, ja-JP
            ' on the table against en-US on its set differ, so the table's locale is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied whether or not they differ from the set's
            ' values.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' Binary deserialization path. The base DataTable constructor restores the columns and
        ''' rows from info, and InitVars then binds the column fields to them by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        ''' <summary>
        ''' Each XxxColumn property returns the field that InitClass or InitVars bound. The row
        ''' class reaches every value through these properties by ColumnName, so a Nothing field
        ''' breaks that column's accessors.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property TsukisuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsukisu
            End Get
        End Property

        ''' <summary>
        ''' Key column property. FindByTsukisuBumonNaibuID and the primary key rely on the column it
        ''' returns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property BumonNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBumonNaibuID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property BumonCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBumonCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property BumonNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBumonName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property FromJigyoNendoEraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromJigyoNendoEra
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property FromJigyoNendoYYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromJigyoNendoYY
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property FromJigyoNendoMMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromJigyoNendoMM
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property FromJigyoNendoDDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromJigyoNendoDD
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ToJigyoNendoEraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToJigyoNendoEra
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ToJigyoNendoYYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToJigyoNendoYY
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ToJigyoNendoMMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToJigyoNendoMM
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ToJigyoNendoDDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToJigyoNendoDD
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property TeishutsuEraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTeishutsuEra
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property TeishutsuYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTeishutsuYear
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property TeishutsuMonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTeishutsuMonth
            End Get
        End Property

        ''' <summary>
        ''' Returns the String column whose name differs from the Integer Tsukisu key column only in
        ''' letter case. The table is case-sensitive, so the two names refer to separate columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property TeishutsuTsukiSuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTeishutsuTsukiSu
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property TogetsuEigyoNinzuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTogetsuEigyoNinzu
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property TogetsuSeizoNinzuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTogetsuSeizoNinzu
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property HeikinEigyoNinzuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHeikinEigyoNinzu
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property HeikinSeizoNinzuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHeikinSeizoNinzu
            End Get
        End Property

        ''' <summary>
        ''' Last column in the order InitClass adds them, so JimushoName is the final value in the
        ''' ItemArray built by the 21-argument Add overload.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property JimushoNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoName
            End Get
        End Property

        ''' <summary>
        ''' Same value as Rows.Count. Rows marked Deleted but not yet accepted are still in Rows and
        ''' are therefore counted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Indexes into Rows and casts the result to the typed row, a cast that holds because every
        ''' row is built by NewRowFromBuilder. An index outside 0 to Count-1 throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiBumonYosanKanriFormOutputHeaderRow
            Get
                Return CType(Me.Rows(index), C_ZaiBumonYosanKanriFormOutputHeaderRow)
            End Get
        End Property

        ''' <summary>
        ''' Raised from OnRowChanging after the base event, before a change to a row is applied.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event C_ZaiBumonYosanKanriFormOutputHeaderRowChanging As C_ZaiBumonYosanKanriFormOutputHeaderRowChangeEventHandler

        ''' <summary>
        ''' Raised from OnRowChanged after the base event, once a change to a row has been applied.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event C_ZaiBumonYosanKanriFormOutputHeaderRowChanged As C_ZaiBumonYosanKanriFormOutputHeaderRowChangeEventHandler

        ''' <summary>
        ''' Raised from OnRowDeleting after the base event, before a row is deleted.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event C_ZaiBumonYosanKanriFormOutputHeaderRowDeleting As C_ZaiBumonYosanKanriFormOutputHeaderRowChangeEventHandler

        ''' <summary>
        ''' Raised from OnRowDeleted after the base event, once a row has been deleted.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event C_ZaiBumonYosanKanriFormOutputHeaderRowDeleted As C_ZaiBumonYosanKanriFormOutputHeaderRowChangeEventHandler

        ''' <summary>
        ''' Adds a row made by NewC_ZaiBumonYosanKanriFormOutputHeaderRow. The row must not already
        ''' belong to a table. Its Tsukisu and BumonNaibuID must be non-null and, as a pair, not
        ''' already in use, or Rows.Add throws and the row stays out of the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Sub AddC_ZaiBumonYosanKanriFormOutputHeaderRow(ByVal row As C_ZaiBumonYosanKanriFormOutputHeaderRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds and adds a row in one call. The values are placed into ItemArray in the order the
        ''' columns were created in InitClass, so the parameter order must stay in step with
        ''' InitClass. For example, passing 4 and 12 as the first two arguments gives Tsukisu 4 and
        ''' BumonNaibuID 12, and a second call with 4 and 12 throws ConstraintException without
        ''' adding the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function AddC_ZaiBumonYosanKanriFormOutputHeaderRow( _
                    ByVal Tsukisu As Integer, _
                    ByVal BumonNaibuID As Integer, _
                    ByVal BumonCode As String, _
                    ByVal BumonName As String, _
                    ByVal FromJigyoNendoEra As String, _
                    ByVal FromJigyoNendoYY As Integer, _
                    ByVal FromJigyoNendoMM As Integer, _
                    ByVal FromJigyoNendoDD As Integer, _
                    ByVal ToJigyoNendoEra As String, _
                    ByVal ToJigyoNendoYY As Integer, _
                    ByVal ToJigyoNendoMM As Integer, _
                    ByVal ToJigyoNendoDD As Integer, _
                    ByVal TeishutsuEra As String, _
                    ByVal TeishutsuYear As Integer, _
                    ByVal TeishutsuMonth As Integer, _
                    ByVal TeishutsuTsukiSu As String, _
                    ByVal TogetsuEigyoNinzu As Decimal, _
                    ByVal TogetsuSeizoNinzu As Decimal, _
                    ByVal HeikinEigyoNinzu As Decimal, _
                    ByVal HeikinSeizoNinzu As Decimal, _
                    ByVal JimushoName As String) As C_ZaiBumonYosanKanriFormOutputHeaderRow
            Dim rowC_ZaiBumonYosanKanriFormOutputHeaderRow As C_ZaiBumonYosanKanriFormOutputHeaderRow = CType(Me.NewRow, C_ZaiBumonYosanKanriFormOutputHeaderRow)
            Dim columnValuesArray() As Object = New Object() {Tsukisu, BumonNaibuID, BumonCode, BumonName, FromJigyoNendoEra, FromJigyoNendoYY, FromJigyoNendoMM, FromJigyoNendoDD, ToJigyoNendoEra, ToJigyoNendoYY, ToJigyoNendoMM, ToJigyoNendoDD, TeishutsuEra, TeishutsuYear, TeishutsuMonth, TeishutsuTsukiSu, TogetsuEigyoNinzu, TogetsuSeizoNinzu, HeikinEigyoNinzu, HeikinSeizoNinzu, JimushoName}
            ' Assigning ItemArray sets all 21 columns of the detached row by position. A value
            ' that cannot be converted to its column's type throws here, before the row is added.
            rowC_ZaiBumonYosanKanriFormOutputHeaderRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowC_ZaiBumonYosanKanriFormOutputHeaderRow)
            ' Returns the row after it has been added, so callers can go on editing it in place.
            Return rowC_ZaiBumonYosanKanriFormOutputHeaderRow
        End Function

        ''' <summary>
        ''' Looks the row up through the primary key set in InitClass. The values are passed in
        ''' key-column order, Tsukisu first. It returns Nothing when no row has that pair, for
        ''' example (4, 12) when only (4, 13) has been added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function FindByTsukisuBumonNaibuID(ByVal Tsukisu As Integer, ByVal BumonNaibuID As Integer) As C_ZaiBumonYosanKanriFormOutputHeaderRow
            Return CType(Me.Rows.Find(New Object() {Tsukisu, BumonNaibuID}), C_ZaiBumonYosanKanriFormOutputHeaderRow)
        End Function

        ''' <summary>
        ''' The clone comes from the base Clone, which creates it through CreateInstance. InitVars
        ''' then rebinds the clone's column fields by name, so they refer to the clone's own columns
        ''' rather than this table's.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As C_ZaiBumonYosanKanriFormOutputHeaderDataTable = CType(MyBase.Clone, C_ZaiBumonYosanKanriFormOutputHeaderDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Lets base operations such as Clone produce this typed class instead of a plain
        ''' DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New C_ZaiBumonYosanKanriFormOutputHeaderDataTable()
        End Function

        ''' <summary>
        ''' Binds every column field by name. It is called whenever the columns appeared without
        ''' InitClass. A name missing from Columns leaves that field Nothing and raises no error
        ''' here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            Me.columnTsukisu = MyBase.Columns("Tsukisu")
            Me.columnBumonNaibuID = MyBase.Columns("BumonNaibuID")
            Me.columnBumonCode = MyBase.Columns("BumonCode")
            Me.columnBumonName = MyBase.Columns("BumonName")
            Me.columnFromJigyoNendoEra = MyBase.Columns("FromJigyoNendoEra")
            Me.columnFromJigyoNendoYY = MyBase.Columns("FromJigyoNendoYY")
            Me.columnFromJigyoNendoMM = MyBase.Columns("FromJigyoNendoMM")
            Me.columnFromJigyoNendoDD = MyBase.Columns("FromJigyoNendoDD")
            Me.columnToJigyoNendoEra = MyBase.Columns("ToJigyoNendoEra")
            Me.columnToJigyoNendoYY = MyBase.Columns("ToJigyoNendoYY")
            Me.columnToJigyoNendoMM = MyBase.Columns("ToJigyoNendoMM")
            Me.columnToJigyoNendoDD = MyBase.Columns("ToJigyoNendoDD")
            Me.columnTeishutsuEra = MyBase.Columns("TeishutsuEra")
            Me.columnTeishutsuYear = MyBase.Columns("TeishutsuYear")
            Me.columnTeishutsuMonth = MyBase.Columns("TeishutsuMonth")
            Me.columnTeishutsuTsukiSu = MyBase.Columns("TeishutsuTsukiSu")
            Me.columnTogetsuEigyoNinzu = MyBase.Columns("TogetsuEigyoNinzu")
            Me.columnTogetsuSeizoNinzu = MyBase.Columns("TogetsuSeizoNinzu")
            Me.columnHeikinEigyoNinzu = MyBase.Columns("HeikinEigyoNinzu")
            Me.columnHeikinSeizoNinzu = MyBase.Columns("HeikinSeizoNinzu")
            Me.columnJimushoName = MyBase.Columns("JimushoName")
        End Sub

        ''' <summary>
        ''' Creates the 21 columns in a fixed order, the order the 21-argument Add overload depends
        ''' on. Each column uses MappingType.Element, so each value is written as a child element in
        ''' XML. It then adds the key constraint and the not-null rules.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitClass()
            ' The Nothing argument means the column has no expression, so the column holds stored
            ' values rather than computed ones.
            Me.columnTsukisu = New Global.System.Data.DataColumn("Tsukisu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsukisu)
            Me.columnBumonNaibuID = New Global.System.Data.DataColumn("BumonNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonNaibuID)
            Me.columnBumonCode = New Global.System.Data.DataColumn("BumonCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonCode)
            Me.columnBumonName = New Global.System.Data.DataColumn("BumonName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonName)
            Me.columnFromJigyoNendoEra = New Global.System.Data.DataColumn("FromJigyoNendoEra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromJigyoNendoEra)
            Me.columnFromJigyoNendoYY = New Global.System.Data.DataColumn("FromJigyoNendoYY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromJigyoNendoYY)
            Me.columnFromJigyoNendoMM = New Global.System.Data.DataColumn("FromJigyoNendoMM", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromJigyoNendoMM)
            Me.columnFromJigyoNendoDD = New Global.System.Data.DataColumn("FromJigyoNendoDD", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromJigyoNendoDD)
            Me.columnToJigyoNendoEra = New Global.System.Data.DataColumn("ToJigyoNendoEra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToJigyoNendoEra)
            Me.columnToJigyoNendoYY = New Global.System.Data.DataColumn("ToJigyoNendoYY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToJigyoNendoYY)
            Me.columnToJigyoNendoMM = New Global.System.Data.DataColumn("ToJigyoNendoMM", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToJigyoNendoMM)
            Me.columnToJigyoNendoDD = New Global.System.Data.DataColumn("ToJigyoNendoDD", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToJigyoNendoDD)
            Me.columnTeishutsuEra = New Global.System.Data.DataColumn("TeishutsuEra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTeishutsuEra)
            Me.columnTeishutsuYear = New Global.System.Data.DataColumn("TeishutsuYear", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTeishutsuYear)
            Me.columnTeishutsuMonth = New Global.System.Data.DataColumn("TeishutsuMonth", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTeishutsuMonth)
            Me.columnTeishutsuTsukiSu = New Global.System.Data.DataColumn("TeishutsuTsukiSu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTeishutsuTsukiSu)
            Me.columnTogetsuEigyoNinzu = New Global.System.Data.DataColumn("TogetsuEigyoNinzu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTogetsuEigyoNinzu)
            Me.columnTogetsuSeizoNinzu = New Global.System.Data.DataColumn("TogetsuSeizoNinzu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTogetsuSeizoNinzu)
            Me.columnHeikinEigyoNinzu = New Global.System.Data.DataColumn("HeikinEigyoNinzu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeikinEigyoNinzu)
            Me.columnHeikinSeizoNinzu = New Global.System.Data.DataColumn("HeikinSeizoNinzu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeikinSeizoNinzu)
            Me.columnJimushoName = New Global.System.Data.DataColumn("JimushoName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoName)
            ' Constraint1 is created with isPrimaryKey True, so it also becomes the table's
            ' PrimaryKey, which FindByTsukisuBumonNaibuID and Rows.Find depend on. No two rows may
            ' share the same pair of Tsukisu and BumonNaibuID.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTsukisu, Me.columnBumonNaibuID}, True))
            ' Only the two key columns reject DBNull. That is why the row class has IsXxxNull and
            ' SetXxxNull helpers for every column except these two.
            Me.columnTsukisu.AllowDBNull = False
            Me.columnBumonNaibuID.AllowDBNull = False
            ' Makes string comparisons within this table case-sensitive, for example in Select
            ' filters and sorting.
            Me.CaseSensitive = True
        End Sub

        ''' <summary>
        ''' Creates a detached row with this table's columns. The row is not in Rows until it is
        ''' passed to AddC_ZaiBumonYosanKanriFormOutputHeaderRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function NewC_ZaiBumonYosanKanriFormOutputHeaderRow() As C_ZaiBumonYosanKanriFormOutputHeaderRow
            Return CType(Me.NewRow, C_ZaiBumonYosanKanriFormOutputHeaderRow)
        End Function

        ''' <summary>
        ''' The base calls this whenever it needs a new row, so every row of this table is the typed
        ''' row class. That is what the casts in the indexer, Find and the event overrides rely on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New C_ZaiBumonYosanKanriFormOutputHeaderRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base which row type to expect, for example when it creates arrays of rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(C_ZaiBumonYosanKanriFormOutputHeaderRow)
        End Function

        ''' <summary>
        ''' The base handler runs first, so untyped RowChanged subscribers see the change before
        ''' typed ones. The typed event is built and raised only when it has at least one handler.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The hidden delegate field behind the Changed event is read here. Nothing means the
            ' event has no subscriber, so no argument object is created.
            If (Not (Me.C_ZaiBumonYosanKanriFormOutputHeaderRowChangedEvent) Is Nothing) Then
                RaiseEvent C_ZaiBumonYosanKanriFormOutputHeaderRowChanged(Me, New C_ZaiBumonYosanKanriFormOutputHeaderRowChangeEvent(CType(e.Row, C_ZaiBumonYosanKanriFormOutputHeaderRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Changing fires before the change is applied. An exception thrown by a handler propagates
        ''' out of the operation that made the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.C_ZaiBumonYosanKanriFormOutputHeaderRowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiBumonYosanKanriFormOutputHeaderRowChanging(Me, New C_ZaiBumonYosanKanriFormOutputHeaderRowChangeEvent(CType(e.Row, C_ZaiBumonYosanKanriFormOutputHeaderRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' After Deleted fires, the row may still be in the table in the Deleted state. Reading its
        ''' current values through the typed properties then throws DeletedRowInaccessibleException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ZaiBumonYosanKanriFormOutputHeaderRowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiBumonYosanKanriFormOutputHeaderRowDeleted(Me, New C_ZaiBumonYosanKanriFormOutputHeaderRowChangeEvent(CType(e.Row, C_ZaiBumonYosanKanriFormOutputHeaderRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Deleting fires while the row's values can still be read, so handlers that need the old
        ''' values should read them here rather than in RowDeleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ZaiBumonYosanKanriFormOutputHeaderRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiBumonYosanKanriFormOutputHeaderRowDeleting(Me, New C_ZaiBumonYosanKanriFormOutputHeaderRowChangeEvent(CType(e.Row, C_ZaiBumonYosanKanriFormOutputHeaderRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once instead of marking it Deleted, so no
        ''' pending deletion is left for change tracking. Calling Delete on the row keeps the
        ''' deletion pending.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub RemoveC_ZaiBumonYosanKanriFormOutputHeaderRow(ByVal row As C_ZaiBumonYosanKanriFormOutputHeaderRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Describes the table for XmlSerializer as any number of XML Schema elements followed by
        ''' at least one diffgram element. Fixed attributes name the set's namespace and this table
        ''' class. Like the set's function, it adds the set's schema to xs unless a byte-identical
        ''' schema for the same target namespace is already there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CZaiBumonYosanKanriFormOutputHeaderData = New CZaiBumonYosanKanriFormOutputHeaderData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaParticle expresses an unbounded maximum count, so
            ' zero or more schema elements may appear.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' At least one element from the diffgram namespace is required, and it carries the
            ' rows.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The namespace attribute is fixed to the namespace of a fresh set, so it matches what
            ' GetTypedDataSetSchema uses for the set's wildcard.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "C_ZaiBumonYosanKanriFormOutputHeaderDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The schema of a whole new set is used, so the table is published as part of the
            ' set's schema rather than as a schema of its own.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Uses the same length-then-bytes comparison as the set's schema function, returning
            ' early when an identical schema is already registered.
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

                            ' The loop stops when s1 reaches its end or a byte pair differs. The
                            ' check below accepts the candidate only when s1 has been read to its
                            ' end.
                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    ' The Finally block closes both streams on every exit from the search.
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' Reached when no registered schema matched. The set's schema is added and the same
            ' complex type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class C_ZaiBumonYosanKanriFormOutputHeaderRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The owning typed table, cached from Me.Table when the row is built. Every accessor
        ''' reaches its column name through it.
        ''' </summary>
        Private tableC_ZaiBumonYosanKanriFormOutputHeader As C_ZaiBumonYosanKanriFormOutputHeaderDataTable

        ''' <summary>
        ''' Only the table's NewRowFromBuilder creates rows, passing the builder the base DataRow
        ''' needs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiBumonYosanKanriFormOutputHeader = CType(Me.Table, C_ZaiBumonYosanKanriFormOutputHeaderDataTable)
        End Sub

        ''' <summary>
        ''' Raw access to Tsukisu as Object. It returns DBNull as it is, and the setter accepts any
        ''' value the column can convert.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NTsukisu() As Object
            Get
                Return Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.TsukisuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.TsukisuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed view of the key column. The getter passes the cell through NullReplace.NInt and
        ''' casts the result to Integer.
        ''' </summary>
        Public Property Tsukisu() As Integer
            Get
                ' This getter, like the one for BumonNaibuID, has no InvalidCastException handler,
                ' unlike the other typed getters, so any exception from the read or the cast
                ' reaches the caller unchanged.
                Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.TsukisuColumn.ColumnName)), Integer)
            End Get
            Set(value As Integer)
                ' Writing through the row indexer raises the table's RowChanging and RowChanged
                ' events. For a row already in the table, a value that duplicates another row's
                ' key pair throws ConstraintException.
                Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.TsukisuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to BumonNaibuID as Object, with DBNull passed through unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NBumonNaibuID() As Object
            Get
                Return Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.BumonNaibuIDColumn.ColumnName)
            End Get
            Set(value As Object)
                Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.BumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed view of the second key column, read through NullReplace.NInt and cast to Integer.
        ''' </summary>
        Public Property BumonNaibuID() As Integer
            Get
                Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.BumonNaibuIDColumn.ColumnName)), Integer)
            End Get
            Set(value As Integer)
                ' Changing this key part in a row already in the table is checked against the
                ' primary key, just like Tsukisu.
                Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.BumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to BumonCode as Object. Pass DBNull to the setter to clear the column, as
        ''' SetBumonCodeNull does.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NBumonCode() As Object
            Get
                Return Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.BumonCodeColumn.ColumnName)
            End Get
            Set(value As Object)
                Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.BumonCodeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed string view read through NullReplace.NStr.
        ''' </summary>
        Public Property BumonCode() As String
            Get
                Try
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.BumonCodeColumn.ColumnName)), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonYosanKanriFormOutputHeader' にある列 'BumonCode' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.BumonCodeColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NBumonName() As Object
            Get
                Return Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.BumonNameColumn.ColumnName)
            End Get
            Set(value As Object)
                Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.BumonNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as BumonCode: the value is read through NStr, and a cast failure is turned
        ''' into StrongTypingException.
        ''' </summary>
        Public Property BumonName() As String
            Get
                Try
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.BumonNameColumn.ColumnName)), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonYosanKanriFormOutputHeader' にある列 'BumonName' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.BumonNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access as Object for FromJigyoNendoEra, one of the three String era columns
        ''' alongside ToJigyoNendoEra and TeishutsuEra.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFromJigyoNendoEra() As Object
            Get
                Return Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.FromJigyoNendoEraColumn.ColumnName)
            End Get
            Set(value As Object)
                Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.FromJigyoNendoEraColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed String view read through NStr, with cast failures rethrown as
        ''' StrongTypingException.
        ''' </summary>
        Public Property FromJigyoNendoEra() As String
            Get
                Try
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.FromJigyoNendoEraColumn.ColumnName)), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonYosanKanriFormOutputHeader' にある列 'FromJigyoNendoEra' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.FromJigyoNendoEraColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFromJigyoNendoYY() As Object
            Get
                Return Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.FromJigyoNendoYYColumn.ColumnName)
            End Get
            Set(value As Object)
                Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.FromJigyoNendoYYColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Integer view read through NullReplace.NInt. A cast failure is rethrown as
        ''' StrongTypingException, whose message reports the column as DBNull.
        ''' </summary>
        Public Property FromJigyoNendoYY() As Integer
            Get
                Try
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.FromJigyoNendoYYColumn.ColumnName)), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonYosanKanriFormOutputHeader' にある列 'FromJigyoNendoYY' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Integer)
                Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.FromJigyoNendoYYColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFromJigyoNendoMM() As Object
            Get
                Return Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.FromJigyoNendoMMColumn.ColumnName)
            End Get
            Set(value As Object)
                Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.FromJigyoNendoMMColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Same Integer pattern as FromJigyoNendoYY, applied to the month column of the From group.
        ''' </summary>
        Public Property FromJigyoNendoMM() As Integer
            Get
                Try
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.FromJigyoNendoMMColumn.ColumnName)), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonYosanKanriFormOutputHeader' にある列 'FromJigyoNendoMM' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Integer)
                Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.FromJigyoNendoMMColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFromJigyoNendoDD() As Object
            Get
                Return Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.FromJigyoNendoDDColumn.ColumnName)
            End Get
            Set(value As Object)
                Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.FromJigyoNendoDDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Same Integer pattern, applied to the day column of the From group.
        ''' </summary>
        Public Property FromJigyoNendoDD() As Integer
            Get
                Try
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.FromJigyoNendoDDColumn.ColumnName)), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonYosanKanriFormOutputHeader' にある列 'FromJigyoNendoDD' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Integer)
                Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.FromJigyoNendoDDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NToJigyoNendoEra() As Object
            Get
                Return Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.ToJigyoNendoEraColumn.ColumnName)
            End Get
            Set(value As Object)
                Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.ToJigyoNendoEraColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' String view of ToJigyoNendoEra, following the same pattern as FromJigyoNendoEra.
        ''' </summary>
        Public Property ToJigyoNendoEra() As String
            Get
                Try
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.ToJigyoNendoEraColumn.ColumnName)), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonYosanKanriFormOutputHeader' にある列 'ToJigyoNendoEra' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.ToJigyoNendoEraColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NToJigyoNendoYY() As Object
            Get
                Return Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.ToJigyoNendoYYColumn.ColumnName)
            End Get
            Set(value As Object)
                Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.ToJigyoNendoYYColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer views of the To group (YY, MM, DD) follow the same NInt and
        ''' StrongTypingException pattern as the From group.
        ''' </summary>
        Public Property ToJigyoNendoYY() As Integer
            Get
                Try
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.ToJigyoNendoYYColumn.ColumnName)), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonYosanKanriFormOutputHeader' にある列 'ToJigyoNendoYY' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Integer)
                Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.ToJigyoNendoYYColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NToJigyoNendoMM() As Object
            Get
                Return Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.ToJigyoNendoMMColumn.ColumnName)
            End Get
            Set(value As Object)
                Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.ToJigyoNendoMMColumn.ColumnName) = value
            End Set
        End Property

        Public Property ToJigyoNendoMM() As Integer
            Get
                Try
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.ToJigyoNendoMMColumn.ColumnName)), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonYosanKanriFormOutputHeader' にある列 'ToJigyoNendoMM' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Integer)
                Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.ToJigyoNendoMMColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NToJigyoNendoDD() As Object
            Get
                Return Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.ToJigyoNendoDDColumn.ColumnName)
            End Get
            Set(value As Object)
                Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.ToJigyoNendoDDColumn.ColumnName) = value
            End Set
        End Property

        Public Property ToJigyoNendoDD() As Integer
            Get
                Try
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.ToJigyoNendoDDColumn.ColumnName)), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonYosanKanriFormOutputHeader' にある列 'ToJigyoNendoDD' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Integer)
                Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.ToJigyoNendoDDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NTeishutsuEra() As Object
            Get
                Return Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.TeishutsuEraColumn.ColumnName)
            End Get
            Set(value As Object)
                Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.TeishutsuEraColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' String view of TeishutsuEra through NStr.
        ''' </summary>
        Public Property TeishutsuEra() As String
            Get
                Try
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.TeishutsuEraColumn.ColumnName)), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonYosanKanriFormOutputHeader' にある列 'TeishutsuEra' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.TeishutsuEraColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NTeishutsuYear() As Object
            Get
                Return Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.TeishutsuYearColumn.ColumnName)
            End Get
            Set(value As Object)
                Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.TeishutsuYearColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer view of TeishutsuYear through NInt.
        ''' </summary>
        Public Property TeishutsuYear() As Integer
            Get
                Try
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.TeishutsuYearColumn.ColumnName)), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonYosanKanriFormOutputHeader' にある列 'TeishutsuYear' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Integer)
                Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.TeishutsuYearColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NTeishutsuMonth() As Object
            Get
                Return Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.TeishutsuMonthColumn.ColumnName)
            End Get
            Set(value As Object)
                Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.TeishutsuMonthColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer view of TeishutsuMonth through NInt.
        ''' </summary>
        Public Property TeishutsuMonth() As Integer
            Get
                Try
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.TeishutsuMonthColumn.ColumnName)), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonYosanKanriFormOutputHeader' にある列 'TeishutsuMonth' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Integer)
                Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.TeishutsuMonthColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NTeishutsuTsukiSu() As Object
            Get
                Return Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.TeishutsuTsukiSuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.TeishutsuTsukiSuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Read through NStr, not NInt, because this column was created as String in InitClass,
        ''' unlike the Integer Tsukisu key column.
        ''' </summary>
        Public Property TeishutsuTsukiSu() As String
            Get
                Try
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.TeishutsuTsukiSuColumn.ColumnName)), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonYosanKanriFormOutputHeader' にある列 'TeishutsuTsukiSu' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.TeishutsuTsukiSuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NTogetsuEigyoNinzu() As Object
            Get
                Return Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.TogetsuEigyoNinzuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.TogetsuEigyoNinzuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view read through NullReplace.NDec and cast to Decimal. The three other Ninzu
        ''' accessors below follow the same pattern.
        ''' </summary>
        Public Property TogetsuEigyoNinzu() As Decimal
            Get
                Try
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.TogetsuEigyoNinzuColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonYosanKanriFormOutputHeader' にある列 'TogetsuEigyoNinzu' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.TogetsuEigyoNinzuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NTogetsuSeizoNinzu() As Object
            Get
                Return Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.TogetsuSeizoNinzuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.TogetsuSeizoNinzuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of TogetsuSeizoNinzu through NDec.
        ''' </summary>
        Public Property TogetsuSeizoNinzu() As Decimal
            Get
                Try
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.TogetsuSeizoNinzuColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonYosanKanriFormOutputHeader' にある列 'TogetsuSeizoNinzu' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.TogetsuSeizoNinzuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NHeikinEigyoNinzu() As Object
            Get
                Return Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.HeikinEigyoNinzuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.HeikinEigyoNinzuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of HeikinEigyoNinzu through NDec.
        ''' </summary>
        Public Property HeikinEigyoNinzu() As Decimal
            Get
                Try
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.HeikinEigyoNinzuColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonYosanKanriFormOutputHeader' にある列 'HeikinEigyoNinzu' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.HeikinEigyoNinzuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NHeikinSeizoNinzu() As Object
            Get
                Return Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.HeikinSeizoNinzuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.HeikinSeizoNinzuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of HeikinSeizoNinzu through NDec.
        ''' </summary>
        Public Property HeikinSeizoNinzu() As Decimal
            Get
                Try
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.HeikinSeizoNinzuColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonYosanKanriFormOutputHeader' にある列 'HeikinSeizoNinzu' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.HeikinSeizoNinzuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJimushoName() As Object
            Get
                Return Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.JimushoNameColumn.ColumnName)
            End Get
            Set(value As Object)
                Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.JimushoNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' String view of JimushoName through NStr, the last column of the row.
        ''' </summary>
        Public Property JimushoName() As String
            Get
                Try
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.JimushoNameColumn.ColumnName)), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonYosanKanriFormOutputHeader' にある列 'JimushoName' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.JimushoNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Tests the stored cell against DBNull directly. The typed getter goes through
        ''' NullReplace, so this method is the direct test for a missing value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsBumonCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.BumonCodeColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull. This is allowed because, of all the columns, only Tsukisu and
        ''' BumonNaibuID reject DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetBumonCodeNull()
            Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.BumonCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsBumonNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.BumonNameColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetBumonNameNull()
            Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.BumonNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFromJigyoNendoEraNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.FromJigyoNendoEraColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFromJigyoNendoEraNull()
            Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.FromJigyoNendoEraColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' For Integer and Decimal columns the typed setter cannot express a missing value. A
        ''' helper like this, or the N-prefixed setter given DBNull, is the way to clear one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFromJigyoNendoYYNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.FromJigyoNendoYYColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFromJigyoNendoYYNull()
            Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.FromJigyoNendoYYColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFromJigyoNendoMMNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.FromJigyoNendoMMColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFromJigyoNendoMMNull()
            Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.FromJigyoNendoMMColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFromJigyoNendoDDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.FromJigyoNendoDDColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFromJigyoNendoDDNull()
            Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.FromJigyoNendoDDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsToJigyoNendoEraNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.ToJigyoNendoEraColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetToJigyoNendoEraNull()
            Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.ToJigyoNendoEraColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsToJigyoNendoYYNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.ToJigyoNendoYYColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetToJigyoNendoYYNull()
            Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.ToJigyoNendoYYColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsToJigyoNendoMMNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.ToJigyoNendoMMColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetToJigyoNendoMMNull()
            Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.ToJigyoNendoMMColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsToJigyoNendoDDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.ToJigyoNendoDDColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetToJigyoNendoDDNull()
            Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.ToJigyoNendoDDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsTeishutsuEraNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.TeishutsuEraColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetTeishutsuEraNull()
            Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.TeishutsuEraColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsTeishutsuYearNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.TeishutsuYearColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetTeishutsuYearNull()
            Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.TeishutsuYearColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsTeishutsuMonthNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.TeishutsuMonthColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetTeishutsuMonthNull()
            Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.TeishutsuMonthColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsTeishutsuTsukiSuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.TeishutsuTsukiSuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetTeishutsuTsukiSuNull()
            Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.TeishutsuTsukiSuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The Ninzu columns are cleared and tested the same way: SetXxxNull stores DBNull, and
        ''' IsXxxNull reports it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsTogetsuEigyoNinzuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.TogetsuEigyoNinzuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetTogetsuEigyoNinzuNull()
            Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.TogetsuEigyoNinzuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsTogetsuSeizoNinzuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.TogetsuSeizoNinzuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetTogetsuSeizoNinzuNull()
            Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.TogetsuSeizoNinzuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsHeikinEigyoNinzuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.HeikinEigyoNinzuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetHeikinEigyoNinzuNull()
            Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.HeikinEigyoNinzuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsHeikinSeizoNinzuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.HeikinSeizoNinzuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetHeikinSeizoNinzuNull()
            Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.HeikinSeizoNinzuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Last of the null helpers. Tsukisu and BumonNaibuID have none because their columns
        ''' reject DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsJimushoNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.JimushoNameColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetJimushoNameNull()
            Me.Item(Me.tableC_ZaiBumonYosanKanriFormOutputHeader.JimushoNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Class C_ZaiBumonYosanKanriFormOutputHeaderRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' The typed row the event is about. The table's On* overrides pass e.Row cast to the typed
        ''' class.
        ''' </summary>
        Private eventRow As C_ZaiBumonYosanKanriFormOutputHeaderRow

        ''' <summary>
        ''' The DataRowAction passed through unchanged from the base event argument, for example
        ''' Add, Change or Delete.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores the row and the action as they are. Both are exposed only through the read-only
        ''' properties below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New(ByVal row As C_ZaiBumonYosanKanriFormOutputHeaderRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Row() As C_ZaiBumonYosanKanriFormOutputHeaderRow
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
End Class
