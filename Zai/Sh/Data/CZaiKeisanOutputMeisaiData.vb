'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CZaiKeisanOutputMeisaiData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class CZaiKeisanOutputMeisaiData
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' This typed DataSet holds the single table C_ZaiKeisanOutputMeisai. TypeDataSetId, the
    ''' DataSetName set in InitClass and the XmlRoot name are the same string. WriteXml uses
    ''' DataSetName as the root element, so the three are kept equal.
    ''' </summary>
    Public Const TypeDataSetId As String = "CZaiKeisanOutputMeisaiData"
    
    ''' <summary>
    ''' This is a cached reference to the table. InitVars reassigns it whenever the table collection
    ''' may have changed, so callers should read the property again after a Reset or a removal
    ''' instead of holding the old value.
    ''' </summary>
    Private tableC_ZaiKeisanOutputMeisai As C_ZaiKeisanOutputMeisaiDataTable
    
    ''' <summary>
    ''' The value is kept in a field because the base property is overridden. For the same reason
    ''' Clone copies it explicitly.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' The public constructor yields a dataset that already holds one empty C_ZaiKeisanOutputMeisai
    ''' table with all of its columns. The C_ZaiKeisanOutputMeisai property is therefore non-Nothing
    ''' as soon as New returns.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        ' The cached table field is still Nothing at this point. It gets its value only when
        ' InitClass assigns it a few lines below.
        MyBase.New
        ' BeginInit and EndInit bracket the schema building, so the table added in InitClass is
        ' added during initialization.
        Me.BeginInit
        ' InitClass creates the table and also assigns the cached field directly, so this path
        ' needs no separate InitVars call.
        Me.InitClass
        ' The handlers are attached after InitClass. Because SchemaChanged acts only on Remove,
        ' adding the table during construction does not disturb the cached field.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        ' Tables and Relations share one handler, so a Remove on either collection rebinds the
        ' cached table field.
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        ' This dataset defines no relations, so this subscription matters only if a caller adds a
        ' relation and later removes it. The handler then reruns InitVars, which finds the same
        ' table by name and leaves the field unchanged.
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        ' EndInit closes the bracket that BeginInit opened. If InitClass throws, EndInit is never
        ' reached and the exception leaves New.
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Runtime serialization calls this constructor when a serialized instance is read back, and it
    ''' finds the constructor by this exact signature. Keep the parameter list as it is.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' False tells the base not to rebuild the schema from XML itself; the branches below do
        ' that.
        MyBase.New(info, context, false)
        ' IsBinarySerialized is a base helper that checks info and context to decide whether the
        ' data was written in the binary remoting format.
        If (Me.IsBinarySerialized(info, context) = true) Then
            ' In binary format the base constructor has already restored the tables and rows, so
            ' only the cached table field is rebound here. Passing False leaves the table's own
            ' column fields as they are.
            Me.InitVars(false)
            ' The handler is attached only after the base has finished restoring, so the restore
            ' itself cannot trigger InitVars midway.
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            ' Me.Tables and MyBase.Tables return the same collection through the shadowing
            ' property, so this subscribes to the same event as the other constructor paths.
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            ' This Return is required. Without it the XML branches below would load the schema and
            ' rows a second time on top of what the base constructor has already restored.
            Return
        End If
        ' Both non-binary branches read this entry, and GetValue throws if it is absent.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema the schema is rebuilt from the serialized text. Otherwise the text is
        ' read into this instance, whose table already exists.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' A plain DataSet serves as a scratch holder, so the schema text can be parsed without
            ' touching this instance's tables.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' Only the schema is read here, so ds gets tables and columns but no rows. A malformed
            ' schema string throws at this point and construction fails.
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' If the serialized schema has no table of this name, no typed table is added. The
            ' C_ZaiKeisanOutputMeisai property then returns Nothing after InitVars, and any other
            ' tables still arrive through Merge as plain tables.
            If (Not (ds.Tables("C_ZaiKeisanOutputMeisai")) Is Nothing) Then
                ' The typed table built here has a name and settings but no columns. Its columns
                ' arrive with the Merge below, so InitVars has to run after Merge; otherwise every
                ' cached column field stays Nothing.
                MyBase.Tables.Add(New C_ZaiKeisanOutputMeisaiDataTable(ds.Tables("C_ZaiKeisanOutputMeisai")))
            End If
            ' These dataset-level settings are copied one by one because neither the new typed
            ' table nor Merge carries them. EnforceConstraints is set before Merge, so the merge
            ' runs under the incoming setting.
            Me.DataSetName = ds.DataSetName
            ' An empty Prefix in the schema overwrites any prefix this instance had. The value is
            ' taken as it stands.
            Me.Prefix = ds.Prefix
            ' Namespace sets the XML namespace used when this dataset is written again.
            ' GetTypedDataSetSchema reads the same property from a fresh instance.
            Me.Namespace = ds.Namespace
            ' Locale governs string comparison and sorting for tables that have not set their own.
            ' It is set before Merge so that the merged table is created under the incoming
            ' culture.
            Me.Locale = ds.Locale
            ' A dataset-level CaseSensitive reaches every table that has not set its own value.
            ' That includes the typed shell, unless its constructor copied a differing value from
            ' the source table.
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add copies the columns from the schema into the empty
            ' typed table. Any other table in the schema is added as a plain DataTable. A column
            ' missing from the serialized schema stays missing, and its cached field then resolves
            ' to Nothing.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' InitVars runs last so that the cached fields point at the merged columns.
            Me.InitVars
        Else
            ' The XmlTextReader wraps a StringReader over the string already taken from info, so
            ' this reads from memory only, with no file or network access.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Rows are loaded only after the schema exists, so every value goes into a column already
        ' known.
        Me.GetSerializationData(info, context)
        ' The handlers are attached only once loading is finished. SchemaChanged reacts only to
        ' removals, so from here on the cached table field follows a table removed later.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        ' From here on, removing the table through Tables.Remove reruns InitVars, and the property
        ' then reports Nothing instead of a detached table.
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        ' Relations changes are watched as well, although this schema has no relation that could
        ' be removed.
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property C_ZaiKeisanOutputMeisai() As C_ZaiKeisanOutputMeisaiDataTable
        Get
            ' This returns the cached field instead of looking the table up by name. It is cheap,
            ' but it is Nothing whenever the table is absent, so check the result after loading
            ' external data.
            Return Me.tableC_ZaiKeisanOutputMeisai
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            ' This returns this class's own field, not the base setting. Its initial value is
            ' IncludeSchema, so serialized data carries its schema unless a caller changes it.
            Return Me._schemaSerializationMode
        End Get
        Set
            ' The base setter is not called, so the chosen mode lives only in this field. Because
            ' the property is overridable, the base reads the value back through this override.
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            ' The shadowing property returns the base collection unchanged. Its only difference is
            ' the Hidden designer attribute above, and adds and removes through it still raise the
            ' CollectionChanged events that SchemaChanged listens to.
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            ' As with Tables, this returns the base relation collection unchanged, so relation
            ' events still reach SchemaChanged.
            Return MyBase.Relations
        End Get
    End Property
    
    ''' <summary>
    ''' The base calls this instead of the public constructor when it needs the derived schema on an
    ''' instance that has been created already.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        ' This rebuilds the fixed schema in place. The base calls it when it needs the derived
        ' class's own schema, for example when serialized data excludes the schema.
        Me.BeginInit
        ' InitClass assigns the cached table field itself, so no InitVars call follows. If a table
        ' named C_ZaiKeisanOutputMeisai already exists in this instance, the Tables.Add inside
        ' InitClass throws DuplicateNameException.
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Clone returns an object declared as DataSet, but its runtime type is this class. It has the
    ''' same table and columns but no rows, so callers cast it back to CZaiKeisanOutputMeisaiData.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base creates a new instance of this class and copies the schema into it, without
        ' rows. InitVars then rebinds the cached fields to the clone's own table.
        Dim cln As CZaiKeisanOutputMeisaiData = CType(MyBase.Clone,CZaiKeisanOutputMeisaiData)
        ' Without this call the clone's cached field could still refer to the table its own
        ' constructor built, rather than to the table that the base clone copied in.
        cln.InitVars
        ' The mode lives in a field of this class, which the base clone does not see, so it is
        ' copied explicitly.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        ' The clone shares no tables or rows with this instance, so later schema or data changes
        ' to either one do not affect the other.
        Return cln
    End Function
    
    ''' <summary>
    ''' These ShouldSerialize overrides affect only what a designer writes out. WriteXml and runtime
    ''' serialization still include the tables and their rows.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False keeps designers from writing out the tables, which InitClass recreates
        ' on construction anyway.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' The same applies to relations; this dataset defines none.
        Return false
    End Function
    
    ''' <summary>
    ''' XML serialization calls this when the dataset is read through IXmlSerializable. The method
    ''' picks one of two loading paths, depending on whether the incoming XML carries an inline
    ''' schema.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' The base helper decides the mode from the reader's content. The same reader is then
        ' consumed by exactly one of the two branches.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset drops the table InitClass built, so the table read from the XML takes its
            ' place. SchemaChanged reacts only to Remove, which is why each branch ends with an
            ' explicit InitVars instead of relying on the cached field in between.
            Me.Reset
            ' A scratch DataSet keeps the incoming layout separate until the typed table shell has
            ' been set up.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' Schema and data are loaded together into a plain DataSet first. Only the table named
            ' C_ZaiKeisanOutputMeisai is turned into the typed class.
            ds.ReadXml(reader)
            ' If the XML holds no table of this name, the typed table is not recreated and
            ' C_ZaiKeisanOutputMeisai returns Nothing after InitVars. Other tables still arrive
            ' through Merge.
            If (Not (ds.Tables("C_ZaiKeisanOutputMeisai")) Is Nothing) Then
                ' The shell carries the name and settings only. Its columns and rows come from the
                ' Merge a few lines down.
                MyBase.Tables.Add(New C_ZaiKeisanOutputMeisaiDataTable(ds.Tables("C_ZaiKeisanOutputMeisai")))
            End If
            ' DataSetName from the XML replaces the one InitClass set, so XML written under
            ' another name changes it away from TypeDataSetId.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            ' Because Locale is copied before Merge, the merged rows compare and sort strings
            ' under the incoming culture.
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            ' EnforceConstraints comes from the XML, so a document that turns it off loads its
            ' rows without constraint checks.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge brings in both the columns and the rows. With preserveChanges False incoming
            ' values replace existing ones, although after Reset there are none to replace.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' This rebinds the dataset's table field and every column field of the typed table to
            ' the merged columns, in that order.
            Me.InitVars
        Else
            ' Without an inline schema, the XML is read into the existing typed table. InitVars
            ' follows because ReadXml may add tables or columns.
            Me.ReadXml(reader)
            ' InitVars only performs lookups by name and assigns fields, so it costs little and
            ' can safely run whether or not ReadXml changed anything.
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' The schema makes a round trip through an in-memory buffer, because WriteXmlSchema
        ' produces text while the caller needs a parsed XmlSchema object.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        ' With no encoding given, the writer produces UTF-8.
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Writing leaves the position at the end, and reading from there would find nothing, so
        ' the stream is rewound first.
        stream.Position = 0
        ' A Nothing validation handler means schema errors throw instead of being reported and
        ' skipped.
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Clone, the non-binary deserialization path, ReadXmlSerializable and SchemaChanged all call
    ''' this parameterless form.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        ' The default form rebinds both the dataset's table field and the table's column fields.
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Only the binary deserialization path passes initTable False. There the table's own
    ''' deserialization constructor has already rebound its column fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' This throws InvalidCastException if a table of this name exists but is not
        ' C_ZaiKeisanOutputMeisaiDataTable. It yields Nothing if no such table exists, and
        ' C_ZaiKeisanOutputMeisai then returns Nothing.
        Me.tableC_ZaiKeisanOutputMeisai = CType(MyBase.Tables("C_ZaiKeisanOutputMeisai"),C_ZaiKeisanOutputMeisaiDataTable)
        ' With initTable True the column fields are refreshed too. This matters after Merge or
        ' ReadXml has added columns to a typed table object that already exists.
        If (initTable = true) Then
            ' The Nothing check covers a dataset whose table was removed or never read in, so this
            ' method raises no NullReferenceException for a missing table.
            If (Not (Me.tableC_ZaiKeisanOutputMeisai) Is Nothing) Then
                ' This calls the table's own InitVars, a separate method that looks up all 34
                ' columns by name.
                Me.tableC_ZaiKeisanOutputMeisai.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        ' The same string as TypeDataSetId and the XmlRoot name.
        Me.DataSetName = "CZaiKeisanOutputMeisaiData"
        ' An empty Prefix means the dataset element is written without an XML namespace prefix.
        Me.Prefix = ""
        ' InitClass defines no keys or constraints, so turning this on adds no checks here.
        Me.EnforceConstraints = true
        ' This matches the field's initial value; setting it through the property keeps the two in
        ' step.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The table constructor runs the table's InitClass, so all 34 columns exist before the
        ' table is added to the dataset.
        Me.tableC_ZaiKeisanOutputMeisai = New C_ZaiKeisanOutputMeisaiDataTable()
        ' The table's constructor sets the name C_ZaiKeisanOutputMeisai, which InitVars and both
        ' deserializers look up. Renaming the table in one place only breaks those lookups.
        MyBase.Tables.Add(Me.tableC_ZaiKeisanOutputMeisai)
        ' String comparisons in this dataset distinguish case.
        Me.CaseSensitive = true
    End Sub
    
    ''' <summary>
    ''' Designers find this method by the ShouldSerialize prefix followed by the property name. It
    ''' must keep the property's exact name to take effect.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeC_ZaiKeisanOutputMeisai() As Boolean
        ' This property is skipped in designer serialization because the table is always recreated
        ' by InitClass.
        Return false
    End Function
    
    ''' <summary>
    ''' Every constructor path attaches this handler to both the Tables and the Relations
    ''' collection.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removal needs handling: a removed table would otherwise stay referenced by the
        ' cached field. After InitVars the C_ZaiKeisanOutputMeisai property returns Nothing.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            ' A relation removal also lands here. The lookup in InitVars is by name, so the field
            ' stays the same while the table remains.
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' The XmlSchemaProvider attribute on the class names this method, so XML serialization calls
    ''' it to describe the dataset and to register the dataset's schema in xs.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A fresh instance is built on every call, so the schema always comes from InitClass and
        ' never from data a caller may have altered.
        Dim ds As CZaiKeisanOutputMeisaiData = New CZaiKeisanOutputMeisaiData()
        ' The returned complex type is only a wrapper: a sequence holding one wildcard element.
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        ' The wrapper type accepts any element in the dataset's namespace; the real structure is
        ' in the schema added to xs.
        any.Namespace = ds.Namespace
        ' The wildcard is the only item in the sequence and keeps the default occurrence of one.
        ' Exactly one element from the dataset's namespace is therefore expected.
        sequence.Items.Add(any)
        ' Assigning Particle makes the sequence the content model of the wrapper type.
        type.Particle = sequence
        ' GetSchemaSerializable writes out and parses back the schema of the fresh instance, so
        ' dsSchema reflects InitClass exactly.
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' Contains only says the namespace is known. Whether that schema equals this one is
        ' settled by the byte comparison below.
        If xs.Contains(dsSchema.TargetNamespace) Then
            ' s1 holds this dataset's schema bytes. s2 is reused for each candidate in turn.
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' This dataset's schema is written once, then compared against every schema
                ' registered under the same target namespace.
                dsSchema.Write(s1)
                ' Schemas with a namespace argument returns only the schemas registered under that
                ' one target namespace, so schemas in other namespaces are never compared.
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                ' The loop visits candidates until one matches or the list runs out. When nothing
                ' matches, control falls through to xs.Add below.
                Do While schemas.MoveNext
                    ' The enumerator yields Object, so each item is cast to XmlSchema before it is
                    ' written out.
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' The stream is cleared before each candidate is written, so bytes from the
                    ' previous candidate cannot extend or pad the comparison.
                    s2.SetLength(0)
                    ' The comparison works on the written form, not on object identity. A
                    ' separately built schema with the same written form counts as a match.
                    schema.Write(s2)
                    ' Schemas of different length cannot match, so the byte loop runs only for
                    ' same-length candidates.
                    If (s1.Length = s2.Length) Then
                        ' Both streams are rewound, because Write left each one positioned at its
                        ' end.
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Both streams advance one byte at a time until the first mismatch or the
                        ' end of s1. The lengths are already known to be equal, so s2 cannot run
                        ' out first.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end means every byte matched. An identical schema is
                        ' already registered for this namespace, so the type is returned without
                        ' adding a duplicate.
                        If (s1.Position = s1.Length) Then
                            ' Returning here leaves xs unchanged. The equal schema already
                            ' registered describes the content that the wrapper's wildcard admits.
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The streams are closed on every exit, including the early Return inside the
                ' loop.
                If (Not (s1) Is Nothing) Then
                    ' Closing a MemoryStream only releases its buffer. The bytes are not needed
                    ' once the comparison is over.
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' This is reached when the namespace is new or no registered schema matched byte for byte.
        ' Adding it here registers this dataset's schema in the set.
        xs.Add(dsSchema)
        ' The same wrapper type is returned whether the schema was just added or was already
        ' present.
        Return type
    End Function
    
    ''' <summary>
    ''' The signature shared by the four typed row events of the table.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub C_ZaiKeisanOutputMeisaiRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiKeisanOutputMeisaiRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class C_ZaiKeisanOutputMeisaiDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiKeisanOutputMeisaiRow)
        
        ''' <summary>
        ''' A typed table with 34 columns, all of which accept DBNull. The column fields below are
        ''' cached references that InitVars resolves again by name after every path that rebuilds
        ''' the column collection, such as deserialization and Clone.
        ''' </summary>
        Private columnRenban As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column, ordinal 1 in the column order and in the value array of
        ''' AddC_ZaiKeisanOutputMeisaiRow.
        ''' </summary>
        Private columnKamokuNaibuID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column, ordinal 2.
        ''' </summary>
        Private columnHojoNaibuID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Decimal column, ordinal 3. It is paired in the value array with the String ZeiritsuKbn
        ''' that follows it.
        ''' </summary>
        Private columnZeiritsu As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column, ordinal 4. Unlike the Kbn columns from YushutsuKbn onward, it holds text.
        ''' </summary>
        Private columnZeiritsuKbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Decimal column, ordinal 5. The field keeps the column's spelling as it stands, because
        ''' InitVars looks the column up by that exact name.
        ''' </summary>
        Private columnNationalTexRate As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Boolean column, ordinal 6.
        ''' </summary>
        Private columnIsReducedTax As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column, ordinal 7.
        ''' </summary>
        Private columnKamokuCode As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column, ordinal 8, between the two String code columns.
        ''' </summary>
        Private columnKanjoKamokuCode As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column, ordinal 9.
        ''' </summary>
        Private columnHojoKamokuCode As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column, ordinal 10.
        ''' </summary>
        Private columnHyojiName As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Boolean column, ordinal 11.
        ''' </summary>
        Private columnKakkoHyojiKbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Boolean column, ordinal 12.
        ''' </summary>
        Private columnKasenHyojiKbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column, ordinal 13.
        ''' </summary>
        Private columnKariKashiKbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column, ordinal 14.
        ''' </summary>
        Private columnBSPLKbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column, ordinal 15. It is the last of the String columns.
        ''' </summary>
        Private columnKamokuKbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Decimal column, ordinal 16. It is the first of the amount columns.
        ''' </summary>
        Private columnZeinukiTorihikiKingaku As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Decimal column, ordinal 17.
        ''' </summary>
        Private columnZeinukiTorihikiShohizei As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Decimal column, ordinal 18.
        ''' </summary>
        Private columnZeikomiTorihikiKingaku As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Decimal column, ordinal 19.
        ''' </summary>
        Private columnZeikomiTorihikiFurikaeShohizei As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Decimal column, ordinal 20.
        ''' </summary>
        Private columnKazeiUriagedaka As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Decimal column, ordinal 21. It starts the run of amount and Integer Kbn pairs.
        ''' </summary>
        Private columnYushutsu As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column, ordinal 22, paired with Yushutsu.
        ''' </summary>
        Private columnYushutsuKbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Decimal column, ordinal 23.
        ''' </summary>
        Private columnHiKazeiYushutsu As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column, ordinal 24.
        ''' </summary>
        Private columnHiKazeiYushutsuKbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Decimal column, ordinal 25.
        ''' </summary>
        Private columnHikazei As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column, ordinal 26.
        ''' </summary>
        Private columnHikazeiKbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Decimal column, ordinal 27.
        ''' </summary>
        Private columnZeigaiTorihiki As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column, ordinal 28.
        ''' </summary>
        Private columnZeigaiTorihikiKbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Decimal column, ordinal 29. It is stored, not computed from an expression.
        ''' </summary>
        Private columnTotalKingaku As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column, ordinal 30.
        ''' </summary>
        Private columnTotalKingakuKbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Boolean column, ordinal 31. It is the only Boolean after ordinal 12.
        ''' </summary>
        Private columnRowHeaderHyoJiKbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Decimal column, ordinal 32.
        ''' </summary>
        Private columnTokuteiKazeiShiire As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column, ordinal 33. It is the last column of the table.
        ''' </summary>
        Private columnTokuteiKazeiShiireKbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The public constructor builds a complete empty table with all 34 columns. CreateInstance
        ''' uses it as well when the base copies or clones the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            ' MyBase.New yields a table with no columns. InitClass below adds them.
            MyBase.New
            ' This name must stay equal to the one the dataset uses in InitVars,
            ' ReadXmlSerializable and its serialization constructor.
            Me.TableName = "C_ZaiKeisanOutputMeisai"
            ' BeginInit and EndInit bracket the column setup, as in the dataset's own constructor.
            Me.BeginInit
            ' InitClass assigns every column field directly, so this path needs no InitVars call.
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' The dataset's serialization constructor and ReadXmlSerializable call this, and then
        ''' merge the source's columns and rows into the shell it returns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' This builds a typed shell from a table read out of a schema. Only the name, case
            ' sensitivity, locale, namespace, prefix and minimum capacity are copied; no columns
            ' and no rows. The source table must belong to a DataSet, because table.DataSet is
            ' read below without a check.
            MyBase.New
            ' Both callers look the source up under C_ZaiKeisanOutputMeisai, so the copied name
            ' matches the one that InitVars and the dataset expect.
            Me.TableName = table.TableName
            ' The setting is copied only when it differs from the source's own DataSet. Otherwise
            ' the new table follows whichever DataSet it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                ' Setting CaseSensitive explicitly pins the value, so a later change to the
                ' dataset's setting no longer reaches this table.
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name, so two CultureInfo instances for the same
            ' culture, for example ja-JP, count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                ' An explicit Locale is likewise pinned, so later Locale changes on the dataset do
                ' not reach this table.
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                ' A namespace that differs from the source dataset's namespace is kept, so this
                ' table writes its XML under that namespace.
                Me.Namespace = table.Namespace
            End If
            ' Prefix is copied unconditionally, unlike the three settings above.
            Me.Prefix = table.Prefix
            ' MinimumCapacity only presizes row storage. It does not cap how many rows can be
            ' added.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base restores the columns from the stream. InitVars then binds the cached fields
            ' to them by name.
            MyBase.New(info, context)
            ' InitClass does not run on this path, so without this call every column field would
            ' stay Nothing.
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The column properties return the cached fields, which are Nothing until InitClass or
        ''' InitVars has run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RenbanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRenban
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KamokuNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                ' Returns Nothing if the table came from a schema without a KamokuNaibuID column.
                ' Row accessors for that column then fail.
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
        Public ReadOnly Property ZeiritsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeiritsu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeiritsuKbnColumn() As Global.System.Data.DataColumn
            Get
                ' ZeiritsuKbn is a String column, so Select and sorting compare it as text: "10"
                ' sorts before "9".
                Return Me.columnZeiritsuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NationalTexRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNationalTexRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsReducedTaxColumn() As Global.System.Data.DataColumn
            Get
                ' IsReducedTax is Boolean, so a filter on it compares against True or False and
                ' never matches an empty cell.
                Return Me.columnIsReducedTax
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
        Public ReadOnly Property KanjoKamokuCodeColumn() As Global.System.Data.DataColumn
            Get
                ' KanjoKamokuCode is Integer, so a filter on it compares numbers, and 7 and 007
                ' are the same value there.
                Return Me.columnKanjoKamokuCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HojoKamokuCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojoKamokuCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HyojiNameColumn() As Global.System.Data.DataColumn
            Get
                ' HyojiName is a String column with no MaxLength set in InitClass, so it accepts
                ' text of any length.
                Return Me.columnHyojiName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KakkoHyojiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKakkoHyojiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KasenHyojiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKasenHyojiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariKashiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariKashiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BSPLKbnColumn() As Global.System.Data.DataColumn
            Get
                ' BSPLKbn is String. Sorting on it is textual and, with CaseSensitive on,
                ' distinguishes letter case.
                Return Me.columnBSPLKbn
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
        Public ReadOnly Property ZeinukiTorihikiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeinukiTorihikiKingaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeinukiTorihikiShohizeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeinukiTorihikiShohizei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeikomiTorihikiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeikomiTorihikiKingaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeikomiTorihikiFurikaeShohizeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeikomiTorihikiFurikaeShohizei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriagedakaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriagedaka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YushutsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYushutsu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YushutsuKbnColumn() As Global.System.Data.DataColumn
            Get
                ' YushutsuKbn is Integer, so values sort numerically: 9 comes before 10.
                Return Me.columnYushutsuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HiKazeiYushutsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHiKazeiYushutsu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HiKazeiYushutsuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHiKazeiYushutsuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HikazeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikazei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HikazeiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikazeiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeigaiTorihikiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeigaiTorihiki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeigaiTorihikiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeigaiTorihikiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TotalKingakuColumn() As Global.System.Data.DataColumn
            Get
                ' TotalKingaku is a plain stored Decimal column. It has no expression, so it
                ' changes only when a value is written to it.
                Return Me.columnTotalKingaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TotalKingakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalKingakuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RowHeaderHyoJiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowHeaderHyoJiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokuteiKazeiShiireColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokuteiKazeiShiire
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokuteiKazeiShiireKbnColumn() As Global.System.Data.DataColumn
            Get
                ' This is the last column property. A column added to InitClass also needs a
                ' field, a property here and a lookup in InitVars.
                Return Me.columnTokuteiKazeiShiireKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable False keeps this count out of property grids, while code still reads it
        ''' normally.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' The count includes rows in the Deleted state, because Rows.Count keeps them
                ' until AcceptChanges.
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' As the default property, it lets callers write table(0) to get the first row already
        ''' typed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiKeisanOutputMeisaiRow
            Get
                ' An index outside 0 to Count - 1 throws IndexOutOfRangeException. Deleted rows
                ' are returned too, but reading their current values throws.
                Return CType(Me.Rows(index),C_ZaiKeisanOutputMeisaiRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These typed events fire after the base event, with the row already cast to the typed
        ''' class.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiKeisanOutputMeisaiRowChanging As C_ZaiKeisanOutputMeisaiRowChangeEventHandler
        
        ''' <summary>
        ''' Changed fires after the change has been applied, so handlers see the new values.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiKeisanOutputMeisaiRowChanged As C_ZaiKeisanOutputMeisaiRowChangeEventHandler
        
        ''' <summary>
        ''' A handler of Deleting runs before the row is marked Deleted. While it runs, the row's
        ''' current values can still be read.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiKeisanOutputMeisaiRowDeleting As C_ZaiKeisanOutputMeisaiRowChangeEventHandler
        
        ''' <summary>
        ''' Deleted fires after the row has been marked Deleted. Reading its current values then
        ''' throws DeletedRowInaccessibleException.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiKeisanOutputMeisaiRowDeleted As C_ZaiKeisanOutputMeisaiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddC_ZaiKeisanOutputMeisaiRow(ByVal row As C_ZaiKeisanOutputMeisaiRow)
            ' The row must come from NewC_ZaiKeisanOutputMeisaiRow of this same table and must not
            ' have been added yet. A row of another table, or one already in this table, throws
            ' ArgumentException.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Every column receives a value here, so no column can be left DBNull through this
        ''' overload. To leave a column empty, build the row with NewC_ZaiKeisanOutputMeisaiRow and
        ''' call the matching SetXNull method before adding it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddC_ZaiKeisanOutputMeisaiRow( _
                    ByVal Renban As Integer,  _
                    ByVal KamokuNaibuID As Integer,  _
                    ByVal HojoNaibuID As Integer,  _
                    ByVal Zeiritsu As Decimal,  _
                    ByVal ZeiritsuKbn As String,  _
                    ByVal NationalTexRate As Decimal,  _
                    ByVal IsReducedTax As Boolean,  _
                    ByVal KamokuCode As String,  _
                    ByVal KanjoKamokuCode As Integer,  _
                    ByVal HojoKamokuCode As String,  _
                    ByVal HyojiName As String,  _
                    ByVal KakkoHyojiKbn As Boolean,  _
                    ByVal KasenHyojiKbn As Boolean,  _
                    ByVal KariKashiKbn As String,  _
                    ByVal BSPLKbn As String,  _
                    ByVal KamokuKbn As String,  _
                    ByVal ZeinukiTorihikiKingaku As Decimal,  _
                    ByVal ZeinukiTorihikiShohizei As Decimal,  _
                    ByVal ZeikomiTorihikiKingaku As Decimal,  _
                    ByVal ZeikomiTorihikiFurikaeShohizei As Decimal,  _
                    ByVal KazeiUriagedaka As Decimal,  _
                    ByVal Yushutsu As Decimal,  _
                    ByVal YushutsuKbn As Integer,  _
                    ByVal HiKazeiYushutsu As Decimal,  _
                    ByVal HiKazeiYushutsuKbn As Integer,  _
                    ByVal Hikazei As Decimal,  _
                    ByVal HikazeiKbn As Integer,  _
                    ByVal ZeigaiTorihiki As Decimal,  _
                    ByVal ZeigaiTorihikiKbn As Integer,  _
                    ByVal TotalKingaku As Decimal,  _
                    ByVal TotalKingakuKbn As Integer,  _
                    ByVal RowHeaderHyoJiKbn As Boolean,  _
                    ByVal TokuteiKazeiShiire As Decimal,  _
                    ByVal TokuteiKazeiShiireKbn As Integer) As C_ZaiKeisanOutputMeisaiRow
            ' NewRow first fills every column with its DefaultValue, which is DBNull here; the
            ' array below then overwrites all of them.
            Dim rowC_ZaiKeisanOutputMeisaiRow As C_ZaiKeisanOutputMeisaiRow = CType(Me.NewRow,C_ZaiKeisanOutputMeisaiRow)
            ' Values are matched to columns by position, not by name, so this list must follow the
            ' order in which InitClass adds the columns. There are 34 entries: Renban is at index
            ' 0, Yushutsu at 21, YushutsuKbn at 22 and TokuteiKazeiShiireKbn at 33. If the columns
            ' are reordered and this list is not, values land in the wrong column without any
            ' error wherever the types are compatible, for example between two Decimal amounts.
            Dim columnValuesArray() As Object = New Object() {Renban, KamokuNaibuID, HojoNaibuID, Zeiritsu, ZeiritsuKbn, NationalTexRate, IsReducedTax, KamokuCode, KanjoKamokuCode, HojoKamokuCode, HyojiName, KakkoHyojiKbn, KasenHyojiKbn, KariKashiKbn, BSPLKbn, KamokuKbn, ZeinukiTorihikiKingaku, ZeinukiTorihikiShohizei, ZeikomiTorihikiKingaku, ZeikomiTorihikiFurikaeShohizei, KazeiUriagedaka, Yushutsu, YushutsuKbn, HiKazeiYushutsu, HiKazeiYushutsuKbn, Hikazei, HikazeiKbn, ZeigaiTorihiki, ZeigaiTorihikiKbn, TotalKingaku, TotalKingakuKbn, RowHeaderHyoJiKbn, TokuteiKazeiShiire, TokuteiKazeiShiireKbn}
            ' Each value is converted to its column's type as the array is assigned, and a value
            ' that cannot be converted throws. Rows.Add comes only after this line, so a failed
            ' assignment leaves the table unchanged. An array longer than the column count also
            ' throws.
            rowC_ZaiKeisanOutputMeisaiRow.ItemArray = columnValuesArray
            ' Adding raises RowChanging and RowChanged with DataRowAction.Add, and then the typed
            ' events.
            Me.Rows.Add(rowC_ZaiKeisanOutputMeisaiRow)
            ' The returned row is the object now held by the table, so later assignments through
            ' it change the table's data and raise its row events.
            Return rowC_ZaiKeisanOutputMeisaiRow
        End Function
        
        ''' <summary>
        ''' Clone copies the table's structure into a new typed table with its column fields
        ''' rebound. Unlike DataTable.Copy, it brings no rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' This copies the structure only, never rows. InitVars then rebinds the column fields
            ' by name to the clone's columns.
            Dim cln As C_ZaiKeisanOutputMeisaiDataTable = CType(MyBase.Clone,C_ZaiKeisanOutputMeisaiDataTable)
            ' Without this call the fields could refer to column objects that are no longer in the
            ' clone's column collection.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Base Clone and Copy create the new table through this method, which keeps the copies
            ' typed.
            Return New C_ZaiKeisanOutputMeisaiDataTable()
        End Function
        
        ''' <summary>
        ''' Each column field is rebound by name. Adding, removing or renaming a column in InitClass
        ''' needs a matching change here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Each lookup returns Nothing when no column of that name exists. The row properties
            ' would then fail with NullReferenceException on .ColumnName. These names must match
            ' the ones given in InitClass and the ones carried in any serialized schema.
            Me.columnRenban = MyBase.Columns("Renban")
            ' Each lookup is independent. A schema that lacks only this column leaves only this
            ' field Nothing.
            Me.columnKamokuNaibuID = MyBase.Columns("KamokuNaibuID")
            Me.columnHojoNaibuID = MyBase.Columns("HojoNaibuID")
            Me.columnZeiritsu = MyBase.Columns("Zeiritsu")
            Me.columnZeiritsuKbn = MyBase.Columns("ZeiritsuKbn")
            Me.columnNationalTexRate = MyBase.Columns("NationalTexRate")
            Me.columnIsReducedTax = MyBase.Columns("IsReducedTax")
            Me.columnKamokuCode = MyBase.Columns("KamokuCode")
            Me.columnKanjoKamokuCode = MyBase.Columns("KanjoKamokuCode")
            Me.columnHojoKamokuCode = MyBase.Columns("HojoKamokuCode")
            Me.columnHyojiName = MyBase.Columns("HyojiName")
            Me.columnKakkoHyojiKbn = MyBase.Columns("KakkoHyojiKbn")
            Me.columnKasenHyojiKbn = MyBase.Columns("KasenHyojiKbn")
            Me.columnKariKashiKbn = MyBase.Columns("KariKashiKbn")
            Me.columnBSPLKbn = MyBase.Columns("BSPLKbn")
            Me.columnKamokuKbn = MyBase.Columns("KamokuKbn")
            ' The order of these lookups follows InitClass for readability only. Each lookup goes
            ' by name, so the order has no effect here.
            Me.columnZeinukiTorihikiKingaku = MyBase.Columns("ZeinukiTorihikiKingaku")
            Me.columnZeinukiTorihikiShohizei = MyBase.Columns("ZeinukiTorihikiShohizei")
            Me.columnZeikomiTorihikiKingaku = MyBase.Columns("ZeikomiTorihikiKingaku")
            Me.columnZeikomiTorihikiFurikaeShohizei = MyBase.Columns("ZeikomiTorihikiFurikaeShohizei")
            Me.columnKazeiUriagedaka = MyBase.Columns("KazeiUriagedaka")
            ' Yushutsu and YushutsuKbn are looked up separately, so a schema carrying only one of
            ' them leaves the other field Nothing.
            Me.columnYushutsu = MyBase.Columns("Yushutsu")
            Me.columnYushutsuKbn = MyBase.Columns("YushutsuKbn")
            Me.columnHiKazeiYushutsu = MyBase.Columns("HiKazeiYushutsu")
            Me.columnHiKazeiYushutsuKbn = MyBase.Columns("HiKazeiYushutsuKbn")
            Me.columnHikazei = MyBase.Columns("Hikazei")
            Me.columnHikazeiKbn = MyBase.Columns("HikazeiKbn")
            Me.columnZeigaiTorihiki = MyBase.Columns("ZeigaiTorihiki")
            Me.columnZeigaiTorihikiKbn = MyBase.Columns("ZeigaiTorihikiKbn")
            Me.columnTotalKingaku = MyBase.Columns("TotalKingaku")
            Me.columnTotalKingakuKbn = MyBase.Columns("TotalKingakuKbn")
            Me.columnRowHeaderHyoJiKbn = MyBase.Columns("RowHeaderHyoJiKbn")
            Me.columnTokuteiKazeiShiire = MyBase.Columns("TokuteiKazeiShiire")
            ' This is the last of the 34 lookups. A new column added after TokuteiKazeiShiireKbn
            ' in InitClass needs its own line here.
            Me.columnTokuteiKazeiShiireKbn = MyBase.Columns("TokuteiKazeiShiireKbn")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' The columns are added in the order that the value array of
            ' AddC_ZaiKeisanOutputMeisaiRow relies on. No column sets AllowDBNull to False or a
            ' DefaultValue, so a new row starts with DBNull in every column. MappingType.Element
            ' writes each value as a child element in XML.
            Me.columnRenban = New Global.System.Data.DataColumn("Renban", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            ' Columns.Add appends, so each column's ordinal is its position in this sequence, and
            ' Renban is ordinal 0.
            MyBase.Columns.Add(Me.columnRenban)
            ' Passing Nothing as the expression means every column holds stored values and none is
            ' computed from other columns.
            Me.columnKamokuNaibuID = New Global.System.Data.DataColumn("KamokuNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuNaibuID)
            ' HojoNaibuID, ordinal 2, takes the third argument of AddC_ZaiKeisanOutputMeisaiRow by
            ' position.
            Me.columnHojoNaibuID = New Global.System.Data.DataColumn("HojoNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojoNaibuID)
            ' Rates and amounts are Decimal, so values such as 0.1 are stored exactly and 0.1 +
            ' 0.2 equals 0.3 with no rounding drift.
            Me.columnZeiritsu = New Global.System.Data.DataColumn("Zeiritsu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeiritsu)
            ' ZeiritsuKbn, KariKashiKbn, BSPLKbn and KamokuKbn are String. The Kbn columns from
            ' YushutsuKbn on are Integer, and KakkoHyojiKbn, KasenHyojiKbn and RowHeaderHyoJiKbn
            ' are Boolean. Values passed in must match each column's own type.
            Me.columnZeiritsuKbn = New Global.System.Data.DataColumn("ZeiritsuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' ZeiritsuKbn, ordinal 4, directly follows the rate it sits beside.
            MyBase.Columns.Add(Me.columnZeiritsuKbn)
            Me.columnNationalTexRate = New Global.System.Data.DataColumn("NationalTexRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNationalTexRate)
            Me.columnIsReducedTax = New Global.System.Data.DataColumn("IsReducedTax", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsReducedTax)
            Me.columnKamokuCode = New Global.System.Data.DataColumn("KamokuCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuCode)
            ' KanjoKamokuCode is Integer, while KamokuCode and HojoKamokuCode are String. Leading
            ' zeros therefore survive only in the string columns: "007" stays "007" there, but 007
            ' stored in KanjoKamokuCode reads back as 7.
            Me.columnKanjoKamokuCode = New Global.System.Data.DataColumn("KanjoKamokuCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            ' Moving this column would shift every later ordinal by one and misalign the value
            ' array in AddC_ZaiKeisanOutputMeisaiRow.
            MyBase.Columns.Add(Me.columnKanjoKamokuCode)
            Me.columnHojoKamokuCode = New Global.System.Data.DataColumn("HojoKamokuCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojoKamokuCode)
            Me.columnHyojiName = New Global.System.Data.DataColumn("HyojiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHyojiName)
            Me.columnKakkoHyojiKbn = New Global.System.Data.DataColumn("KakkoHyojiKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKakkoHyojiKbn)
            Me.columnKasenHyojiKbn = New Global.System.Data.DataColumn("KasenHyojiKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKasenHyojiKbn)
            Me.columnKariKashiKbn = New Global.System.Data.DataColumn("KariKashiKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariKashiKbn)
            Me.columnBSPLKbn = New Global.System.Data.DataColumn("BSPLKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBSPLKbn)
            Me.columnKamokuKbn = New Global.System.Data.DataColumn("KamokuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuKbn)
            Me.columnZeinukiTorihikiKingaku = New Global.System.Data.DataColumn("ZeinukiTorihikiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            ' ZeinukiTorihikiKingaku, ordinal 16, starts the block of Decimal amounts that runs
            ' through KazeiUriagedaka at ordinal 20.
            MyBase.Columns.Add(Me.columnZeinukiTorihikiKingaku)
            Me.columnZeinukiTorihikiShohizei = New Global.System.Data.DataColumn("ZeinukiTorihikiShohizei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeinukiTorihikiShohizei)
            Me.columnZeikomiTorihikiKingaku = New Global.System.Data.DataColumn("ZeikomiTorihikiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeikomiTorihikiKingaku)
            Me.columnZeikomiTorihikiFurikaeShohizei = New Global.System.Data.DataColumn("ZeikomiTorihikiFurikaeShohizei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeikomiTorihikiFurikaeShohizei)
            Me.columnKazeiUriagedaka = New Global.System.Data.DataColumn("KazeiUriagedaka", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriagedaka)
            Me.columnYushutsu = New Global.System.Data.DataColumn("Yushutsu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            ' Yushutsu at ordinal 21 begins the alternating Decimal amount and Integer Kbn pairs,
            ' which run to ordinal 30.
            MyBase.Columns.Add(Me.columnYushutsu)
            Me.columnYushutsuKbn = New Global.System.Data.DataColumn("YushutsuKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYushutsuKbn)
            Me.columnHiKazeiYushutsu = New Global.System.Data.DataColumn("HiKazeiYushutsu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHiKazeiYushutsu)
            Me.columnHiKazeiYushutsuKbn = New Global.System.Data.DataColumn("HiKazeiYushutsuKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHiKazeiYushutsuKbn)
            Me.columnHikazei = New Global.System.Data.DataColumn("Hikazei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikazei)
            Me.columnHikazeiKbn = New Global.System.Data.DataColumn("HikazeiKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikazeiKbn)
            Me.columnZeigaiTorihiki = New Global.System.Data.DataColumn("ZeigaiTorihiki", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeigaiTorihiki)
            Me.columnZeigaiTorihikiKbn = New Global.System.Data.DataColumn("ZeigaiTorihikiKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeigaiTorihikiKbn)
            Me.columnTotalKingaku = New Global.System.Data.DataColumn("TotalKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalKingaku)
            Me.columnTotalKingakuKbn = New Global.System.Data.DataColumn("TotalKingakuKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalKingakuKbn)
            Me.columnRowHeaderHyoJiKbn = New Global.System.Data.DataColumn("RowHeaderHyoJiKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            ' RowHeaderHyoJiKbn at ordinal 31 interrupts the pairs with a Boolean before the final
            ' TokuteiKazeiShiire pair.
            MyBase.Columns.Add(Me.columnRowHeaderHyoJiKbn)
            Me.columnTokuteiKazeiShiire = New Global.System.Data.DataColumn("TokuteiKazeiShiire", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokuteiKazeiShiire)
            Me.columnTokuteiKazeiShiireKbn = New Global.System.Data.DataColumn("TokuteiKazeiShiireKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            ' TokuteiKazeiShiireKbn is added last, giving it ordinal 33 and making the column
            ' count 34.
            MyBase.Columns.Add(Me.columnTokuteiKazeiShiireKbn)
            ' With case sensitivity on, Select and sorting treat "a1" and "A1" in KamokuCode or
            ' HojoKamokuCode as different values.
            Me.CaseSensitive = true
        End Sub
        
        ''' <summary>
        ''' Use this together with the single-argument AddC_ZaiKeisanOutputMeisaiRow to add a row
        ''' that leaves some columns empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewC_ZaiKeisanOutputMeisaiRow() As C_ZaiKeisanOutputMeisaiRow
            ' The row is detached until it is passed to AddC_ZaiKeisanOutputMeisaiRow. Every
            ' column holds DBNull until set, so IsRenbanNull returns True for a fresh row.
            Return CType(Me.NewRow,C_ZaiKeisanOutputMeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row the table creates goes through this method, which is why casts of table
            ' rows to C_ZaiKeisanOutputMeisaiRow succeed.
            Return New C_ZaiKeisanOutputMeisaiRow(builder)
        End Function
        
        ''' <summary>
        ''' GetRowType and NewRowFromBuilder must name the same row class. A mismatch would break
        ''' the typed arrays and casts that rely on them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' This tells the base which row class the table holds, so arrays of rows are created
            ' with the typed class.
            Return GetType(C_ZaiKeisanOutputMeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base event runs first, so untyped handlers see the change before the typed ones
            ' do.
            MyBase.OnRowChanged(e)
            ' A new event-args object is built for every change, so handlers cannot carry state on
            ' it from one event to the next.
            RaiseEvent C_ZaiKeisanOutputMeisaiRowChanged(Me, New C_ZaiKeisanOutputMeisaiRowChangeEvent(CType(e.Row,C_ZaiKeisanOutputMeisaiRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' An exception thrown from a RowChanging handler propagates out of the change, and the
            ' change does not take place.
            MyBase.OnRowChanging(e)
            ' e.Action passes through unchanged, so typed handlers can tell Add, Change, Delete,
            ' Commit and Rollback apart just as untyped handlers can.
            RaiseEvent C_ZaiKeisanOutputMeisaiRowChanging(Me, New C_ZaiKeisanOutputMeisaiRowChangeEvent(CType(e.Row,C_ZaiKeisanOutputMeisaiRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base Deleted event runs first, the same order as in the other three overrides.
            MyBase.OnRowDeleted(e)
            ' Deleting a row that was added and never accepted detaches it, so handlers may
            ' receive a row whose RowState is Detached.
            RaiseEvent C_ZaiKeisanOutputMeisaiRowDeleted(Me, New C_ZaiKeisanOutputMeisaiRowChangeEvent(CType(e.Row,C_ZaiKeisanOutputMeisaiRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' This is the last point at which the row's current values are readable before its
            ' state changes.
            MyBase.OnRowDeleting(e)
            ' An exception from a typed Deleting handler leaves this method and ends the delete
            ' call there.
            RaiseEvent C_ZaiKeisanOutputMeisaiRowDeleting(Me, New C_ZaiKeisanOutputMeisaiRowChangeEvent(CType(e.Row,C_ZaiKeisanOutputMeisaiRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Use this when the row must vanish without a trace. To record a deletion that GetChanges
        ''' can report, call Delete on the row instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveC_ZaiKeisanOutputMeisaiRow(ByVal row As C_ZaiKeisanOutputMeisaiRow)
            ' Rows.Remove takes the row out of the collection entirely instead of leaving it in
            ' the Deleted state, so GetChanges keeps no record of it.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' The table class's XmlSchemaProvider attribute names this method. It describes a lone
        ''' table as optional schema elements followed by a DiffGram, and registers the full dataset
        ''' schema in xs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dataset supplies both the namespace for the fixed attribute and the schema
            ' to register.
            Dim ds As CZaiKeisanOutputMeisaiData = New CZaiKeisanOutputMeisaiData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard admits XML Schema elements, so a serialized table can carry its
            ' own schema ahead of the data.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with an unbounded MaxOccurs allows any number of leading elements,
            ' including none. Lax processing validates only those for which a schema is known.
            any1.MinOccurs = New Decimal(0)
            ' Setting MaxOccurs to Decimal.MaxValue is how an XmlSchemaParticle expresses an
            ' unbounded maximum.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' Table content travels as a DiffGram, the XML format that carries row states and
            ' original values, and at least one such element is required.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            ' With FixedValue set, validation treats any other value of the namespace attribute as
            ' invalid.
            attribute1.Name = "namespace"
            ' Both attributes have fixed values, so a reader can recognise the namespace and the
            ' typed table class this XML belongs to.
            attribute1.FixedValue = ds.Namespace
            ' The attribute is added to the wrapper type itself, so the table element carries it.
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' This literal must match the class name. Renaming the class without changing it
            ' leaves the marker naming a type that no longer exists.
            attribute2.FixedValue = "C_ZaiKeisanOutputMeisaiDataTable"
            type.Attributes.Add(attribute2)
            ' The sequence becomes the content model only after both wildcards have been added to
            ' it.
            type.Particle = sequence
            ' Same duplicate check as GetTypedDataSetSchema: the dataset schema is added to xs
            ' only if no byte-identical schema already exists for its target namespace.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' This repeats the byte comparison in GetTypedDataSetSchema. A change to one
                    ' copy belongs in the other as well.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A length mismatch moves on to the next candidate without reading any
                        ' bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' If s1 has reached its end, every byte matched. A mismatch stops the
                            ' loop earlier, with s1 short of its length.
                            If (s1.Position = s1.Length) Then
                                ' The table's wrapper type is returned without touching xs.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        ' Both streams are closed whether the method returns from inside the loop,
                        ' falls through, or a Write throws.
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' The schema registered here is the whole dataset's schema, the same one
            ' GetTypedDataSetSchema registers. Calling both for one xs adds it only once when the
            ' written forms match.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class C_ZaiKeisanOutputMeisaiRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' This row class is bound to C_ZaiKeisanOutputMeisaiDataTable. Each column has an
        ''' N-prefixed Object property that passes DBNull through, a typed property read through
        ''' NullReplace, and an IsXNull/SetXNull pair. Every accessor looks the column up by name on
        ''' each call.
        ''' </summary>
        Private tableC_ZaiKeisanOutputMeisai As C_ZaiKeisanOutputMeisaiDataTable
        
        ''' <summary>
        ''' The constructor is Friend, so code outside this assembly cannot build a row directly.
        ''' Rows come from the table's NewRow path.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor binds the row to its table and allocates its storage, so it
            ' must run before Me.Table is read.
            MyBase.New(rb)
            ' The owning table is cached once. Rows are created only through NewRowFromBuilder of
            ' that table, so the cast holds.
            Me.tableC_ZaiKeisanOutputMeisai = CType(Me.Table,C_ZaiKeisanOutputMeisaiDataTable)
        End Sub
        
        ''' <summary>
        ''' This returns the stored object exactly, so an empty cell comes back as DBNull.Value
        ''' rather than a default. The setter accepts DBNull.Value or any value the Integer column
        ''' can convert.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRenban() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputMeisai.RenbanColumn.ColumnName)
            End Get
            Set
                ' A value the Integer column cannot convert makes the assignment throw
                ' ArgumentException, and the cell keeps its old value.
                Me(Me.tableC_ZaiKeisanOutputMeisai.RenbanColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' An Integer cannot hold DBNull. Code that must tell an empty Renban from a stored value
        ''' checks IsRenbanNull first.
        ''' </summary>
        Public Property Renban() As Integer
            Get
                Try 
                    ' What a DBNull cell yields here is decided by NullReplace.NInt, not by this
                    ' class. Callers that need to tell an empty cell from a stored value use
                    ' IsRenbanNull or NRenban.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKeisanOutputMeisai.RenbanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' Only an InvalidCastException from the read or the conversion is rewrapped
                    ' here, with the table and column named in the message. Any other exception
                    ' passes through unchanged, including ArgumentException when the column name
                    ' is not found.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputMeisai' にある列 'Renban' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' The value is boxed and stored. The typed setter can never write DBNull;
                ' SetRenbanNull or NRenban does that.
                Me(Me.tableC_ZaiKeisanOutputMeisai.RenbanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuNaibuID() As Object
            Get
                ' The result is a boxed Integer or DBNull.Value. CInt on DBNull.Value throws
                ' InvalidCastException, so test for DBNull before converting.
                Return Me(Me.tableC_ZaiKeisanOutputMeisai.KamokuNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputMeisai.KamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' An empty cell and a stored value are told apart only by IsKamokuNaibuIDNull or
        ''' NKamokuNaibuID, not by this property.
        ''' </summary>
        Public Property KamokuNaibuID() As Integer
            Get
                ' The Try covers the read and the NullReplace call. A Deleted row throws
                ' DeletedRowInaccessibleException from the read, which is not an
                ' InvalidCastException and so passes straight out.
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKeisanOutputMeisai.KamokuNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputMeisai' にある列 'KamokuNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' An Integer always fits the Integer column, so this setter cannot fail on type.
                ' It can still throw for a Deleted row.
                Me(Me.tableC_ZaiKeisanOutputMeisai.KamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojoNaibuID() As Object
            Get
                ' Testing this result with Is DBNull.Value answers the same question as
                ' IsHojoNaibuIDNull, because both read the same cell.
                Return Me(Me.tableC_ZaiKeisanOutputMeisai.HojoNaibuIDColumn.ColumnName)
            End Get
            Set
                ' Assigning DBNull.Value here has the same effect as SetHojoNaibuIDNull.
                Me(Me.tableC_ZaiKeisanOutputMeisai.HojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same rule as KamokuNaibuID: use IsHojoNaibuIDNull to detect an empty cell.
        ''' </summary>
        Public Property HojoNaibuID() As Integer
            Get
                Try 
                    ' ColumnName is read from the cached DataColumn on each call, so a column
                    ' renamed after InitVars is still found under its new name.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKeisanOutputMeisai.HojoNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputMeisai' にある列 'HojoNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputMeisai.HojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeiritsu() As Object
            Get
                ' A stored rate comes back as a boxed Decimal. CDec on DBNull.Value throws
                ' InvalidCastException, so check for DBNull first.
                Return Me(Me.tableC_ZaiKeisanOutputMeisai.ZeiritsuColumn.ColumnName)
            End Get
            Set
                ' The column converts any value it can to Decimal, so numeric text is accepted and
                ' parsed under the table's Locale. Text that is not a number throws
                ' ArgumentException.
                Me(Me.tableC_ZaiKeisanOutputMeisai.ZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The result comes from NullReplace.NDec, so an empty rate and a stored rate of zero may
        ''' read the same. IsZeiritsuNull separates them.
        ''' </summary>
        Public Property Zeiritsu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKeisanOutputMeisai.ZeiritsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputMeisai' にある列 'Zeiritsu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Decimal to Decimal needs no conversion, so the stored value keeps its scale:
                ' 0.10 stays 0.10, not 0.1.
                Me(Me.tableC_ZaiKeisanOutputMeisai.ZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeiritsuKbn() As Object
            Get
                ' DBNull.Value.ToString returns an empty string, so calling ToString on this
                ' result cannot tell an empty cell from a stored empty string.
                Return Me(Me.tableC_ZaiKeisanOutputMeisai.ZeiritsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputMeisai.ZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The string comes from NullReplace.NStr. Whether an empty cell reads as Nothing or as
        ''' text is decided there, so IsZeiritsuKbnNull is the reliable check.
        ''' </summary>
        Public Property ZeiritsuKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKeisanOutputMeisai.ZeiritsuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputMeisai' にある列 'ZeiritsuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' The String is stored unchanged. An empty string counts as a stored value, and
                ' IsZeiritsuKbnNull stays False for it.
                Me(Me.tableC_ZaiKeisanOutputMeisai.ZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNationalTexRate() As Object
            Get
                ' The object comes back exactly as stored, so a rate set from a Decimal keeps its
                ' scale here too.
                Return Me(Me.tableC_ZaiKeisanOutputMeisai.NationalTexRateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputMeisai.NationalTexRateColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like Zeiritsu, this rate is read through NDec. IsNationalTexRateNull is the reliable way
        ''' to see an empty cell.
        ''' </summary>
        Public Property NationalTexRate() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKeisanOutputMeisai.NationalTexRateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message literal is split with & only for line length and is one string
                    ' at run time.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputMeisai' にある列 'NationalTexRate' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                ' The Decimal is stored as given. This class checks no range, so a negative rate
                ' is accepted.
                Me(Me.tableC_ZaiKeisanOutputMeisai.NationalTexRateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsReducedTax() As Object
            Get
                ' CBool on DBNull.Value throws InvalidCastException, so test this result before
                ' converting it.
                Return Me(Me.tableC_ZaiKeisanOutputMeisai.IsReducedTaxColumn.ColumnName)
            End Get
            Set
                ' The column converts the strings "True" and "False" to Boolean. Any other text
                ' throws ArgumentException.
                Me(Me.tableC_ZaiKeisanOutputMeisai.IsReducedTaxColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Boolean has only two values, so an empty IsReducedTax cell cannot be seen through this
        ''' property. IsIsReducedTaxNull or NIsReducedTax can tell.
        ''' </summary>
        Public Property IsReducedTax() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiKeisanOutputMeisai.IsReducedTaxColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputMeisai' にある列 'IsReducedTax' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputMeisai.IsReducedTaxColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuCode() As Object
            Get
                ' The result is either the stored String itself or DBNull.Value, and TypeOf result
                ' Is String tells the two apart.
                Return Me(Me.tableC_ZaiKeisanOutputMeisai.KamokuCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputMeisai.KamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' KamokuCode, KanjoKamokuCode and HojoKamokuCode are read through NStr, NInt and NStr
        ''' respectively, following their column types.
        ''' </summary>
        Public Property KamokuCode() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKeisanOutputMeisai.KamokuCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputMeisai' にある列 'KamokuCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputMeisai.KamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanjoKamokuCode() As Object
            Get
                ' An empty cell gives DBNull.Value here, while KanjoKamokuCode gives whatever NInt
                ' makes of it.
                Return Me(Me.tableC_ZaiKeisanOutputMeisai.KanjoKamokuCodeColumn.ColumnName)
            End Get
            Set
                ' Numeric text such as "12" is converted to the Integer 12. Text such as "12a"
                ' throws ArgumentException and leaves the cell unchanged.
                Me(Me.tableC_ZaiKeisanOutputMeisai.KanjoKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The conversion goes through NInt because the column is Integer, unlike the String
        ''' KamokuCode and HojoKamokuCode.
        ''' </summary>
        Public Property KanjoKamokuCode() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKeisanOutputMeisai.KanjoKamokuCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputMeisai' にある列 'KanjoKamokuCode' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputMeisai.KanjoKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojoKamokuCode() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputMeisai.HojoKamokuCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputMeisai.HojoKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This uses the same String handling as KamokuCode. The two codes are independent cells,
        ''' and nothing checks that they belong together.
        ''' </summary>
        Public Property HojoKamokuCode() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKeisanOutputMeisai.HojoKamokuCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputMeisai' にある列 'HojoKamokuCode' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputMeisai.HojoKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHyojiName() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputMeisai.HyojiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputMeisai.HyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' HyojiName accepts text of any length, because InitClass sets no MaxLength on its column.
        ''' </summary>
        Public Property HyojiName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKeisanOutputMeisai.HyojiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputMeisai' にある列 'HyojiName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputMeisai.HyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKakkoHyojiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputMeisai.KakkoHyojiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputMeisai.KakkoHyojiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same two-value limit as IsReducedTax: IsKakkoHyojiKbnNull is the only way to tell an
        ''' unset flag.
        ''' </summary>
        Public Property KakkoHyojiKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiKeisanOutputMeisai.KakkoHyojiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputMeisai' にある列 'KakkoHyojiKbn' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                ' A Boolean fits the Boolean column, so this setter cannot fail on type.
                Me(Me.tableC_ZaiKeisanOutputMeisai.KakkoHyojiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKasenHyojiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputMeisai.KasenHyojiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputMeisai.KasenHyojiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsKasenHyojiKbnNull tells an unset flag from False.
        ''' </summary>
        Public Property KasenHyojiKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiKeisanOutputMeisai.KasenHyojiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputMeisai' にある列 'KasenHyojiKbn' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputMeisai.KasenHyojiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKashiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputMeisai.KariKashiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputMeisai.KariKashiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This column is String, unlike the Integer Kbn columns further down, so it is read
        ''' through NStr and returns text.
        ''' </summary>
        Public Property KariKashiKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKeisanOutputMeisai.KariKashiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputMeisai' にある列 'KariKashiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputMeisai.KariKashiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBSPLKbn() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputMeisai.BSPLKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputMeisai.BSPLKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BSPLKbn is a String column read through NStr. The class enforces no list of allowed
        ''' values.
        ''' </summary>
        Public Property BSPLKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKeisanOutputMeisai.BSPLKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputMeisai' にある列 'BSPLKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputMeisai.BSPLKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputMeisai.KamokuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputMeisai.KamokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' KamokuKbn is also a String column. Select comparisons on it follow the table's case
        ''' sensitivity, which InitClass turns on.
        ''' </summary>
        Public Property KamokuKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKeisanOutputMeisai.KamokuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputMeisai' にある列 'KamokuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputMeisai.KamokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeinukiTorihikiKingaku() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputMeisai.ZeinukiTorihikiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputMeisai.ZeinukiTorihikiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' An amount read here cannot show whether the cell was empty. Code that totals these
        ''' amounts and must skip empty cells checks IsZeinukiTorihikiKingakuNull.
        ''' </summary>
        Public Property ZeinukiTorihikiKingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKeisanOutputMeisai.ZeinukiTorihikiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputMeisai' にある列 'ZeinukiTorihikiKingaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                ' The amount is stored with no range or sign check, so negative amounts are
                ' accepted.
                Me(Me.tableC_ZaiKeisanOutputMeisai.ZeinukiTorihikiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeinukiTorihikiShohizei() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputMeisai.ZeinukiTorihikiShohizeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputMeisai.ZeinukiTorihikiShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This amount is stored on its own. Nothing here recomputes it from ZeinukiTorihikiKingaku
        ''' and Zeiritsu.
        ''' </summary>
        Public Property ZeinukiTorihikiShohizei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKeisanOutputMeisai.ZeinukiTorihikiShohizeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputMeisai' にある列 'ZeinukiTorihikiShohizei' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputMeisai.ZeinukiTorihikiShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeikomiTorihikiKingaku() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputMeisai.ZeikomiTorihikiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputMeisai.ZeikomiTorihikiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored separately from ZeinukiTorihikiKingaku. The class keeps no relation between the
        ''' amounts before and after tax.
        ''' </summary>
        Public Property ZeikomiTorihikiKingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKeisanOutputMeisai.ZeikomiTorihikiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputMeisai' にある列 'ZeikomiTorihikiKingaku' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputMeisai.ZeikomiTorihikiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeikomiTorihikiFurikaeShohizei() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputMeisai.ZeikomiTorihikiFurikaeShohizeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputMeisai.ZeikomiTorihikiFurikaeShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Decimal amount at ordinal 19, read through NDec like the other amounts.
        ''' </summary>
        Public Property ZeikomiTorihikiFurikaeShohizei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKeisanOutputMeisai.ZeikomiTorihikiFurikaeShohizeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputMeisai' にある列 'ZeikomiTorihikiFurikaeShohizei' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputMeisai.ZeikomiTorihikiFurikaeShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriagedaka() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputMeisai.KazeiUriagedakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputMeisai.KazeiUriagedakaColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Check IsKazeiUriagedakaNull before adding this value to a total if empty cells must be
        ''' left out.
        ''' </summary>
        Public Property KazeiUriagedaka() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKeisanOutputMeisai.KazeiUriagedakaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputMeisai' にある列 'KazeiUriagedaka' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputMeisai.KazeiUriagedakaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYushutsu() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputMeisai.YushutsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputMeisai.YushutsuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Paired with YushutsuKbn at the next ordinal. Setting one of them never changes the
        ''' other.
        ''' </summary>
        Public Property Yushutsu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKeisanOutputMeisai.YushutsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputMeisai' にある列 'Yushutsu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputMeisai.YushutsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYushutsuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputMeisai.YushutsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputMeisai.YushutsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This Integer Kbn value sits beside the Decimal Yushutsu amount. Each pair of an amount
        ''' and its Kbn column is read and set independently.
        ''' </summary>
        Public Property YushutsuKbn() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKeisanOutputMeisai.YushutsuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputMeisai' にある列 'YushutsuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputMeisai.YushutsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHiKazeiYushutsu() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputMeisai.HiKazeiYushutsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputMeisai.HiKazeiYushutsuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Decimal at ordinal 23, paired with the Integer HiKazeiYushutsuKbn at ordinal 24.
        ''' </summary>
        Public Property HiKazeiYushutsu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKeisanOutputMeisai.HiKazeiYushutsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputMeisai' にある列 'HiKazeiYushutsu' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputMeisai.HiKazeiYushutsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHiKazeiYushutsuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputMeisai.HiKazeiYushutsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputMeisai.HiKazeiYushutsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read through NInt. The class accepts any Integer here and checks no list of allowed
        ''' values.
        ''' </summary>
        Public Property HiKazeiYushutsuKbn() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKeisanOutputMeisai.HiKazeiYushutsuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputMeisai' にある列 'HiKazeiYushutsuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputMeisai.HiKazeiYushutsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikazei() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputMeisai.HikazeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputMeisai.HikazeiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Decimal amount paired with HikazeiKbn, at ordinals 25 and 26.
        ''' </summary>
        Public Property Hikazei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKeisanOutputMeisai.HikazeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputMeisai' にある列 'Hikazei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputMeisai.HikazeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikazeiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputMeisai.HikazeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputMeisai.HikazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HikazeiKbn() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKeisanOutputMeisai.HikazeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputMeisai' にある列 'HikazeiKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputMeisai.HikazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeigaiTorihiki() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputMeisai.ZeigaiTorihikiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputMeisai.ZeigaiTorihikiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Decimal amount paired with ZeigaiTorihikiKbn, at ordinals 27 and 28.
        ''' </summary>
        Public Property ZeigaiTorihiki() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKeisanOutputMeisai.ZeigaiTorihikiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputMeisai' にある列 'ZeigaiTorihiki' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputMeisai.ZeigaiTorihikiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeigaiTorihikiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputMeisai.ZeigaiTorihikiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputMeisai.ZeigaiTorihikiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeigaiTorihikiKbn() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKeisanOutputMeisai.ZeigaiTorihikiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputMeisai' にある列 'ZeigaiTorihikiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputMeisai.ZeigaiTorihikiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTotalKingaku() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputMeisai.TotalKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputMeisai.TotalKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TotalKingaku is stored, not computed. Nothing in this class keeps it equal to any sum of
        ''' the other amounts.
        ''' </summary>
        Public Property TotalKingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKeisanOutputMeisai.TotalKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputMeisai' にある列 'TotalKingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputMeisai.TotalKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTotalKingakuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputMeisai.TotalKingakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputMeisai.TotalKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' An Integer at ordinal 30, set separately from TotalKingaku at ordinal 29.
        ''' </summary>
        Public Property TotalKingakuKbn() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKeisanOutputMeisai.TotalKingakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputMeisai' にある列 'TotalKingakuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputMeisai.TotalKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowHeaderHyoJiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputMeisai.RowHeaderHyoJiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputMeisai.RowHeaderHyoJiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsRowHeaderHyoJiKbnNull tells an unset flag from False.
        ''' </summary>
        Public Property RowHeaderHyoJiKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiKeisanOutputMeisai.RowHeaderHyoJiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputMeisai' にある列 'RowHeaderHyoJiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputMeisai.RowHeaderHyoJiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokuteiKazeiShiire() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputMeisai.TokuteiKazeiShiireColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputMeisai.TokuteiKazeiShiireColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Decimal at ordinal 32, the last amount column in the row.
        ''' </summary>
        Public Property TokuteiKazeiShiire() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKeisanOutputMeisai.TokuteiKazeiShiireColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputMeisai' にある列 'TokuteiKazeiShiire' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputMeisai.TokuteiKazeiShiireColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokuteiKazeiShiireKbn() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputMeisai.TokuteiKazeiShiireKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputMeisai.TokuteiKazeiShiireKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The last column of the table, matched by the final argument of
        ''' AddC_ZaiKeisanOutputMeisaiRow.
        ''' </summary>
        Public Property TokuteiKazeiShiireKbn() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKeisanOutputMeisai.TokuteiKazeiShiireKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputMeisai' にある列 'TokuteiKazeiShiireKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputMeisai.TokuteiKazeiShiireKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRenbanNull() As Boolean
            ' The cell is checked by column name. This returns True for a fresh row and after
            ' SetRenbanNull.
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputMeisai.RenbanColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRenbanNull()
            ' This writes DBNull.Value. On a row already in the table, it raises RowChanging and
            ' RowChanged like any other assignment.
            Me(Me.tableC_ZaiKeisanOutputMeisai.RenbanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuNaibuIDNull() As Boolean
            ' IsNull checks the row's default version of the cell. For a row in edit mode, that is
            ' the proposed value.
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputMeisai.KamokuNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuNaibuIDNull()
            ' Afterwards KamokuNaibuID reads whatever NullReplace.NInt makes of DBNull, and
            ' NKamokuNaibuID returns DBNull.Value.
            Me(Me.tableC_ZaiKeisanOutputMeisai.KamokuNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHojoNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputMeisai.HojoNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHojoNaibuIDNull()
            Me(Me.tableC_ZaiKeisanOutputMeisai.HojoNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeiritsuNull() As Boolean
            ' True only for DBNull. A stored rate of 0 gives False.
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputMeisai.ZeiritsuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeiritsuNull()
            ' Clearing the rate leaves ZeiritsuKbn as it was, because the two cells are cleared
            ' separately.
            Me(Me.tableC_ZaiKeisanOutputMeisai.ZeiritsuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeiritsuKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputMeisai.ZeiritsuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeiritsuKbnNull()
            Me(Me.tableC_ZaiKeisanOutputMeisai.ZeiritsuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNationalTexRateNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputMeisai.NationalTexRateColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNationalTexRateNull()
            Me(Me.tableC_ZaiKeisanOutputMeisai.NationalTexRateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIsReducedTaxNull() As Boolean
            ' True here means the cell is empty, whatever IsReducedTax itself reads.
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputMeisai.IsReducedTaxColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIsReducedTaxNull()
            ' After clearing, IsReducedTax reads whatever NBool makes of DBNull, which this class
            ' does not define.
            Me(Me.tableC_ZaiKeisanOutputMeisai.IsReducedTaxColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputMeisai.KamokuCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuCodeNull()
            Me(Me.tableC_ZaiKeisanOutputMeisai.KamokuCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKanjoKamokuCodeNull() As Boolean
            ' Reports an empty KanjoKamokuCode. A stored 0 is a value and gives False.
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputMeisai.KanjoKamokuCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKanjoKamokuCodeNull()
            Me(Me.tableC_ZaiKeisanOutputMeisai.KanjoKamokuCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHojoKamokuCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputMeisai.HojoKamokuCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHojoKamokuCodeNull()
            Me(Me.tableC_ZaiKeisanOutputMeisai.HojoKamokuCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHyojiNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputMeisai.HyojiNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHyojiNameNull()
            ' This writes DBNull even when the cell held an empty string, so a stored value
            ' becomes an empty cell.
            Me(Me.tableC_ZaiKeisanOutputMeisai.HyojiNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKakkoHyojiKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputMeisai.KakkoHyojiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKakkoHyojiKbnNull()
            Me(Me.tableC_ZaiKeisanOutputMeisai.KakkoHyojiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKasenHyojiKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputMeisai.KasenHyojiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKasenHyojiKbnNull()
            Me(Me.tableC_ZaiKeisanOutputMeisai.KasenHyojiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariKashiKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputMeisai.KariKashiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariKashiKbnNull()
            Me(Me.tableC_ZaiKeisanOutputMeisai.KariKashiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBSPLKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputMeisai.BSPLKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBSPLKbnNull()
            Me(Me.tableC_ZaiKeisanOutputMeisai.BSPLKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputMeisai.KamokuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuKbnNull()
            Me(Me.tableC_ZaiKeisanOutputMeisai.KamokuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeinukiTorihikiKingakuNull() As Boolean
            ' A stored amount of 0 gives False and only an empty cell gives True, which is the
            ' distinction a total that skips empty cells needs.
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputMeisai.ZeinukiTorihikiKingakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeinukiTorihikiKingakuNull()
            ' On an unchanged row in the table, this assignment sets RowState to Modified, like
            ' any other value change.
            Me(Me.tableC_ZaiKeisanOutputMeisai.ZeinukiTorihikiKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeinukiTorihikiShohizeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputMeisai.ZeinukiTorihikiShohizeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeinukiTorihikiShohizeiNull()
            Me(Me.tableC_ZaiKeisanOutputMeisai.ZeinukiTorihikiShohizeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeikomiTorihikiKingakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputMeisai.ZeikomiTorihikiKingakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeikomiTorihikiKingakuNull()
            Me(Me.tableC_ZaiKeisanOutputMeisai.ZeikomiTorihikiKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeikomiTorihikiFurikaeShohizeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputMeisai.ZeikomiTorihikiFurikaeShohizeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeikomiTorihikiFurikaeShohizeiNull()
            Me(Me.tableC_ZaiKeisanOutputMeisai.ZeikomiTorihikiFurikaeShohizeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriagedakaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputMeisai.KazeiUriagedakaColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriagedakaNull()
            Me(Me.tableC_ZaiKeisanOutputMeisai.KazeiUriagedakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYushutsuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputMeisai.YushutsuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYushutsuNull()
            Me(Me.tableC_ZaiKeisanOutputMeisai.YushutsuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYushutsuKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputMeisai.YushutsuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYushutsuKbnNull()
            Me(Me.tableC_ZaiKeisanOutputMeisai.YushutsuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHiKazeiYushutsuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputMeisai.HiKazeiYushutsuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHiKazeiYushutsuNull()
            Me(Me.tableC_ZaiKeisanOutputMeisai.HiKazeiYushutsuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHiKazeiYushutsuKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputMeisai.HiKazeiYushutsuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHiKazeiYushutsuKbnNull()
            Me(Me.tableC_ZaiKeisanOutputMeisai.HiKazeiYushutsuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHikazeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputMeisai.HikazeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHikazeiNull()
            Me(Me.tableC_ZaiKeisanOutputMeisai.HikazeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHikazeiKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputMeisai.HikazeiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHikazeiKbnNull()
            Me(Me.tableC_ZaiKeisanOutputMeisai.HikazeiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeigaiTorihikiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputMeisai.ZeigaiTorihikiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeigaiTorihikiNull()
            Me(Me.tableC_ZaiKeisanOutputMeisai.ZeigaiTorihikiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeigaiTorihikiKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputMeisai.ZeigaiTorihikiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeigaiTorihikiKbnNull()
            Me(Me.tableC_ZaiKeisanOutputMeisai.ZeigaiTorihikiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTotalKingakuNull() As Boolean
            ' Only TotalKingaku's own cell is checked. Whether the other amounts are empty does
            ' not affect the result.
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputMeisai.TotalKingakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTotalKingakuNull()
            Me(Me.tableC_ZaiKeisanOutputMeisai.TotalKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTotalKingakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputMeisai.TotalKingakuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTotalKingakuKbnNull()
            Me(Me.tableC_ZaiKeisanOutputMeisai.TotalKingakuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRowHeaderHyoJiKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputMeisai.RowHeaderHyoJiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRowHeaderHyoJiKbnNull()
            Me(Me.tableC_ZaiKeisanOutputMeisai.RowHeaderHyoJiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokuteiKazeiShiireNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputMeisai.TokuteiKazeiShiireColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokuteiKazeiShiireNull()
            Me(Me.tableC_ZaiKeisanOutputMeisai.TokuteiKazeiShiireColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokuteiKazeiShiireKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputMeisai.TokuteiKazeiShiireKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokuteiKazeiShiireKbnNull()
            ' This is the last SetXNull method. Every column has such a pair, because no column is
            ' declared non-nullable.
            Me(Me.tableC_ZaiKeisanOutputMeisai.TokuteiKazeiShiireKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class C_ZaiKeisanOutputMeisaiRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Event data for the typed row events. The row and the action are fixed at construction
        ''' and exposed read-only.
        ''' </summary>
        Private eventRow As C_ZaiKeisanOutputMeisaiRow
        
        ''' <summary>
        ''' The action is the DataRowAction taken from the base event arguments, for example Add,
        ''' Change or Delete.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As C_ZaiKeisanOutputMeisaiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' The row is held by reference. Handlers see its current values, not a snapshot taken
            ' when the event was raised.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As C_ZaiKeisanOutputMeisaiRow
            Get
                ' Handlers can change the row through this reference, and such a change raises the
                ' row events again.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Commit and Rollback also reach the Changed handlers, raised by AcceptChanges and
                ' RejectChanges.
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
