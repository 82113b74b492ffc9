' Defines a DataSet subclass that holds one typed table, C_ZaiShKamokuShukeiHeader, with fourteen
' columns: eight String columns (KomonsakiCode, KomonsakiName, the From and To Gengo columns, and
' Kaizei1Name to Kaizei4Name) and six Integer columns for the From and To year, month and day. The
' outer class builds the table in InitClass, or rebuilds it from a schema during deserialization
' or XML reading. InitVars then binds the private table and column fields by name to whatever the
' Tables collection holds. The nested row class reads and writes through those column fields, and
' typed reads pass through the NullReplace helpers. The table turns base row notifications into
' typed events. Both the set and the table register their XML schema in a caller's XmlSchemaSet,
' and skip the add when the byte comparison accepts a schema already registered for that
' namespace.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
 Global.System.Xml.Serialization.XmlRootAttribute("CZaiShKamokuShukeiHeaderData"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")> _
Public Class CZaiShKamokuShukeiHeaderData
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Serves as the DataSetName that InitClass assigns. The XML deserialization path and
    ''' ReadXmlSerializable can later overwrite DataSetName with the name read from incoming data,
    ''' so this constant is only the starting value for an instance built by the public constructor.
    ''' </summary>
    Public Const TypeDataSetId As String = "CZaiShKamokuShukeiHeaderData"

    ''' <summary>
    ''' Typed handle on the single table. InitClass fills it with a fresh table, and InitVars
    ''' re-reads it from MyBase.Tables by name. It therefore becomes Nothing when no table named
    ''' C_ZaiShKamokuShukeiHeader is present, for example after that table is removed or after
    ''' reading a schema that lacks it.
    ''' </summary>
    Private tableC_ZaiShKamokuShukeiHeader As C_ZaiShKamokuShukeiHeaderDataTable

    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode. Because it lives in this class
    ''' rather than in the base DataSet, Clone has to copy it across explicitly.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    ''' <summary>
    ''' Builds an empty set containing its one table. InitClass runs between BeginInit and EndInit.
    ''' The SchemaChanged handler is hooked to the Tables and Relations collections only afterwards,
    ''' so the Tables.Add inside InitClass reaches no handler, while later removals do rebind the
    ''' typed fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        ' One delegate instance serves both collections, because SchemaChanged ignores the sender
        ' and looks only at the action.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. The base call passes False so that the base does not construct
    ''' the schema itself. The constructor then takes one of three routes: a binary payload, an XML
    ''' payload whose schema is included, or an XML payload whose schema is read straight into this
    ''' set.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, False)
        ' For a binary payload the tables come back through the base constructor. InitVars(False)
        ' therefore rebinds only the table field, since the table's own deserialization
        ' constructor binds its column fields. The handlers are attached before the early return.
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' A non-binary payload carries the schema as an XML string under the key XmlSchema.
        ' SerializationInfo.GetValue throws if that entry is absent.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        ' With IncludeSchema, the schema is first loaded into a scratch DataSet. This lets the
        ' table be created as C_ZaiShKamokuShukeiHeaderDataTable rather than a plain DataTable,
        ' and lets the set-level properties be copied before merging.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' The typed table is added empty through the New(table) constructor, which copies only
            ' table-level settings; its columns arrive in the Merge below. If the scratch schema
            ' has no table of this name, nothing typed is added and the field ends up Nothing.
            If (Not (ds.Tables("C_ZaiShKamokuShukeiHeader")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiShKamokuShukeiHeaderDataTable(ds.Tables("C_ZaiShKamokuShukeiHeader")))
            End If
            ' Name, prefix, namespace, locale, case sensitivity and constraint enforcement are
            ' taken from the incoming schema. This replaces anything InitClass would have set.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge is called with preserveChanges False and MissingSchemaAction.Add. It adds the
            ' scratch set's columns to the empty typed table, along with any other tables or
            ' relations the schema defines. InitVars must follow because the column fields stayed
            ' Nothing until those columns existed.
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            ' With ExcludeSchema, the schema string is read directly into this set instead of
            ' through a scratch copy.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Loads the row data that travels with the schema. It has to come after the schema step so
        ' the columns exist to receive the values.
        Me.GetSerializationData(info, context)
        ' Handlers are attached last, so the table additions and the merge above never reach
        ' SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    ''' <summary>
    ''' Typed access to the single table. It returns Nothing when the Tables collection no longer
    ''' holds a table by that name, because that is what InitVars leaves in the field.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property C_ZaiShKamokuShukeiHeader() As C_ZaiShKamokuShukeiHeaderDataTable
        Get
            Return Me.tableC_ZaiShKamokuShukeiHeader
        End Get
    End Property

    ''' <summary>
    ''' The mode is held in _schemaSerializationMode. InitClass sets it to IncludeSchema and Clone
    ''' copies it. The deserialization constructor and ReadXmlSerializable choose their branch from
    ''' the incoming data through DetermineSchemaSerializationMode, not from this value.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.BrowsableAttribute(True), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set(ByVal value As Global.System.Data.SchemaSerializationMode)
            Me._schemaSerializationMode = value
        End Set
    End Property

    ''' <summary>
    ''' Shadows the base property only to hide it from designer code serialization. It returns the
    ''' same collection as MyBase.Tables.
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
    ''' Same as Tables: the base Relations collection, hidden from designer code serialization.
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
    ''' Override of the base hook for rebuilding the derived schema. It reruns InitClass, which sets
    ''' the name, prefix, constraint and case settings and adds a new typed table with all its
    ''' columns.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    ''' <summary>
    ''' Clones the structure through the base and casts it back to this type. InitVars then points
    ''' the clone's typed table and column fields at the tables the clone actually holds. The
    ''' serialization mode is copied by hand because the base does not know the private field.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As CZaiShKamokuShukeiHeaderData = CType(MyBase.Clone, CZaiShKamokuShukeiHeaderData)
        cln.InitVars()
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Returning False stops designer code serialization from writing the Tables contents; the
    ''' typed table is recreated by InitClass whenever the set is constructed.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returning False likewise leaves the Relations contents out of designer code serialization.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Reads this set from its IXmlSerializable XML form. The reader's content decides whether an
    ''' inline schema is present, and so which of the two branches runs.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset discards the current tables, relations and rows, so the read starts from an
            ' empty set and the typed table added next is the only one with this name.
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' The whole document, schema and data, is read into the scratch set first. Only after
            ' that is the typed table created from the table definition found there.
            ds.ReadXml(reader)
            If (Not (ds.Tables("C_ZaiShKamokuShukeiHeader")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiShKamokuShukeiHeaderDataTable(ds.Tables("C_ZaiShKamokuShukeiHeader")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge fills the empty typed table with columns and rows from the scratch set and
            ' adds any other tables it holds. InitVars then binds the table and column fields to
            ' the result, mirroring the deserialization constructor.
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            ' Without an inline schema, the reader is consumed straight into this set, and its
            ' existing tables receive the data. InitVars then rebinds the fields to whatever
            ' tables and columns are present afterwards.
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Writes this set's schema into memory and parses it back as an XmlSchema object.
    ''' GetTypedDataSetSchema and GetTypedTableSchema use it to compare and register the schema.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinds the stream to 0 so that XmlSchema.Read starts at the first byte written rather
        ' than at the end where writing stopped.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    ''' <summary>
    ''' Shortcut that rebinds both the table field and the table's column fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

    ''' <summary>
    ''' Looks the table up by name in MyBase.Tables and casts it to the typed table. A table of that
    ''' name that is a plain DataTable makes the CType throw InvalidCastException. With initTable
    ''' True, the table is also asked to rebind its column fields, a step skipped when no table was
    ''' found. The binary deserialization route passes False.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableC_ZaiShKamokuShukeiHeader = CType(MyBase.Tables("C_ZaiShKamokuShukeiHeader"), C_ZaiShKamokuShukeiHeaderDataTable)
        If (initTable = True) Then
            If (Not (Me.tableC_ZaiShKamokuShukeiHeader) Is Nothing) Then
                Me.tableC_ZaiShKamokuShukeiHeader.InitVars()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the set's fixed settings and creates its one table. It is called only from the public
    ''' constructor and from InitializeDerivedDataSet, both times between BeginInit and EndInit.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Sub InitClass()
        Me.DataSetName = CZaiShKamokuShukeiHeaderData.TypeDataSetId
        Me.Prefix = ""
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The parameterless table constructor runs the table's own InitClass, so the table already
        ' has all fourteen columns when it is added to the collection.
        Me.tableC_ZaiShKamokuShukeiHeader = New C_ZaiShKamokuShukeiHeaderDataTable()
        MyBase.Tables.Add(Me.tableC_ZaiShKamokuShukeiHeader)
        Me.CaseSensitive = True
    End Sub

    ''' <summary>
    ''' Returning False keeps the contents of the C_ZaiShKamokuShukeiHeader property out of designer
    ''' code serialization.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeC_ZaiShKamokuShukeiHeader() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Reacts only to removals from the Tables or Relations collections. InitVars rebinds the typed
    ''' fields, and if the removed item was the typed table, the field becomes Nothing. Add and
    ''' refresh actions leave the fields as they are.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Schema provider named by the XmlSchemaProvider attribute on the set. It describes the set as
    ''' a sequence holding one wildcard element in the set's namespace, and makes sure the full
    ''' DataSet schema is present in xs before returning that type.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A fresh instance is built only to read its namespace and produce its schema.
        Dim ds As CZaiShKamokuShukeiHeaderData = New CZaiShKamokuShukeiHeaderData()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' When xs already holds schemas for the same target namespace, each one is serialized and
        ' compared byte by byte with this set's schema, so that the same schema is not added
        ' twice.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                ' Schemas(targetNamespace) yields only the schemas registered under this set's
                ' namespace, so schemas for other namespaces are never compared.
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                    ' s2 is emptied before each candidate is written, so a longer earlier
                    ' candidate cannot leave stale bytes behind.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' The lengths are checked first, so a candidate of a different length is
                    ' skipped without a byte scan. For example, with both at 500 bytes and a
                    ' difference at the 38th byte, both streams stop at position 38. That is not
                    ' 500, so the next candidate is tried.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0

                        ' Each pass reads one byte from each stream. The left side of AndAlso
                        ' stops the scan once s1 is exhausted, and a mismatch stops it early.
                        Do While ((s1.Position <> s1.Length) _
                                    AndAlso (s1.ReadByte = s2.ReadByte))


                        Loop
                        ' Reaching the end of s1 means the scan accepted this candidate. The type
                        ' is returned at once and xs is left unchanged.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If

                Loop
            Finally
                ' The Finally block closes both memory streams on every exit, including the early
                ' Return from inside the loop.
                If (Not (s1) Is Nothing) Then
                    s1.Close()
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close()
                End If
            End Try
        End If
        ' Reached when xs held no schema for this namespace or none was accepted, so this set's
        ' schema is added before the type is returned.
        xs.Add(dsSchema)
        Return type
    End Function

    ''' <summary>
    ''' Delegate for the four typed row events the table raises. Handlers receive the table as
    ''' sender and the typed row with its DataRowAction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Delegate Sub C_ZaiShKamokuShukeiHeaderRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiShKamokuShukeiHeaderRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class C_ZaiShKamokuShukeiHeaderDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiShKamokuShukeiHeaderRow)

        ''' <summary>
        ''' The column fields are filled by InitClass when the table is built with the parameterless
        ''' constructor, or by InitVars once the columns exist. For a table made through New(table),
        ''' they stay Nothing until InitVars runs after the Merge.
        ''' </summary>
        Private columnKomonsakiCode As Global.System.Data.DataColumn

        Private columnKomonsakiName As Global.System.Data.DataColumn

        Private columnFromShutsuryokuGengo As Global.System.Data.DataColumn

        Private columnFromShutsuryokuYear As Global.System.Data.DataColumn

        Private columnFromShutsuryokuMonth As Global.System.Data.DataColumn

        Private columnFromShutsuryokuDay As Global.System.Data.DataColumn

        Private columnToShutsuryokuGengo As Global.System.Data.DataColumn

        Private columnToShutsuryokuYear As Global.System.Data.DataColumn

        Private columnToShutsuryokuMonth As Global.System.Data.DataColumn

        Private columnToShutsuryokuDay As Global.System.Data.DataColumn

        Private columnKaizei1Name As Global.System.Data.DataColumn

        Private columnKaizei2Name As Global.System.Data.DataColumn

        Private columnKaizei3Name As Global.System.Data.DataColumn

        Private columnKaizei4Name As Global.System.Data.DataColumn

        ''' <summary>
        ''' Parameterless constructor, used by the set's InitClass and by CreateInstance. It names
        ''' the table and builds all fourteen columns between BeginInit and EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "C_ZaiShKamokuShukeiHeader"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        ''' <summary>
        ''' Wraps the definition of a table read into a scratch DataSet. It copies the name, prefix
        ''' and minimum capacity, but copies CaseSensitive, Locale and Namespace only where the
        ''' source table differs from its own DataSet; otherwise those values are inherited from the
        ''' set this table joins. No columns are created here. The source table must belong to a
        ''' DataSet, because the DataSet's properties are read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through ToString, which gives the culture name. For example, a
            ' table and a set both in ja-JP compare equal, so the locale is not copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' Deserialization constructor. The base restores the columns and rows, then InitVars binds
        ''' the column fields to them by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        ''' <summary>
        ''' Each column property returns a cached DataColumn that the row accessors use to get the
        ''' column name. Each is Nothing until InitClass or InitVars has run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KomonsakiCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKomonsakiCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KomonsakiNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKomonsakiName
            End Get
        End Property

        ''' <summary>
        ''' The From group takes column positions 2 to 5, counting from zero: a String Gengo column
        ''' followed by Integer year, month and day columns. The To group repeats that pattern at
        ''' positions 6 to 9.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property FromShutsuryokuGengoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromShutsuryokuGengo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property FromShutsuryokuYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromShutsuryokuYear
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property FromShutsuryokuMonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromShutsuryokuMonth
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property FromShutsuryokuDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromShutsuryokuDay
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ToShutsuryokuGengoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToShutsuryokuGengo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ToShutsuryokuYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToShutsuryokuYear
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ToShutsuryokuMonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToShutsuryokuMonth
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ToShutsuryokuDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToShutsuryokuDay
            End Get
        End Property

        ''' <summary>
        ''' The four Kaizei name columns are String columns at the end of the column order,
        ''' positions 10 to 13.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Kaizei1NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaizei1Name
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Kaizei2NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaizei2Name
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Kaizei3NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaizei3Name
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Kaizei4NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaizei4Name
            End Get
        End Property

        ''' <summary>
        ''' Counts every row in the Rows collection, including rows marked Deleted whose deletion
        ''' has not yet been accepted.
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
        ''' Indexes by position in Rows and casts the result to the typed row. An index outside 0 to
        ''' Count - 1 throws from the Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Default Public ReadOnly Property Item(ByVal index As Integer) As C_ZaiShKamokuShukeiHeaderRow
            Get
                Return CType(Me.Rows(index), C_ZaiShKamokuShukeiHeaderRow)
            End Get
        End Property

        ''' <summary>
        ''' The four typed events mirror the base RowChanging, RowChanged, RowDeleting and
        ''' RowDeleted notifications. The On overrides below raise them after the base method has
        ''' run.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event C_ZaiShKamokuShukeiHeaderRowChanging As C_ZaiShKamokuShukeiHeaderRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event C_ZaiShKamokuShukeiHeaderRowChanged As C_ZaiShKamokuShukeiHeaderRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event C_ZaiShKamokuShukeiHeaderRowDeleting As C_ZaiShKamokuShukeiHeaderRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event C_ZaiShKamokuShukeiHeaderRowDeleted As C_ZaiShKamokuShukeiHeaderRowChangeEventHandler

        ''' <summary>
        ''' Adds a row created elsewhere, usually by NewC_ZaiShKamokuShukeiHeaderRow. Rows.Add
        ''' rejects a row that belongs to another table or is already in this one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Sub AddC_ZaiShKamokuShukeiHeaderRow(ByVal row As C_ZaiShKamokuShukeiHeaderRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates and adds a row in one call. The arguments go into ItemArray in the order the
        ''' columns were created, so the parameter order must stay in step with InitClass. For
        ''' example, FromShutsuryokuYear is the fourth value and lands in column index 3.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function AddC_ZaiShKamokuShukeiHeaderRow(ByVal KomonsakiCode As String, ByVal KomonsakiName As String, ByVal FromShutsuryokuGengo As String, ByVal FromShutsuryokuYear As Integer, ByVal FromShutsuryokuMonth As Integer, ByVal FromShutsuryokuDay As Integer, ByVal ToShutsuryokuGengo As String, ByVal ToShutsuryokuYear As Integer, ByVal ToShutsuryokuMonth As Integer, ByVal ToShutsuryokuDay As Integer, ByVal Kaizei1Name As String, ByVal Kaizei2Name As String, ByVal Kaizei3Name As String, ByVal Kaizei4Name As String) As C_ZaiShKamokuShukeiHeaderRow
            Dim rowC_ZaiShKamokuShukeiHeaderRow As C_ZaiShKamokuShukeiHeaderRow = CType(Me.NewRow, C_ZaiShKamokuShukeiHeaderRow)
            Dim columnValuesArray() As Object = New Object() {KomonsakiCode, KomonsakiName, FromShutsuryokuGengo, FromShutsuryokuYear, FromShutsuryokuMonth, FromShutsuryokuDay, ToShutsuryokuGengo, ToShutsuryokuYear, ToShutsuryokuMonth, ToShutsuryokuDay, Kaizei1Name, Kaizei2Name, Kaizei3Name, Kaizei4Name}
            ' ItemArray assigns all fourteen values at once. A value that cannot be converted to
            ' its column's type throws here, before the row is added to Rows.
            rowC_ZaiShKamokuShukeiHeaderRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowC_ZaiShKamokuShukeiHeaderRow)
            Return rowC_ZaiShKamokuShukeiHeaderRow
        End Function

        ''' <summary>
        ''' The base Clone copies the structure into an instance obtained through CreateInstance.
        ''' InitVars then binds the clone's column fields by name to the columns the clone holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As C_ZaiShKamokuShukeiHeaderDataTable = CType(MyBase.Clone, C_ZaiShKamokuShukeiHeaderDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Returns a new typed table so that copies the base makes, such as in Clone, stay typed
        ''' and keep the typed accessors.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New C_ZaiShKamokuShukeiHeaderDataTable()
        End Function

        ''' <summary>
        ''' Re-reads each column field by name from MyBase.Columns. A missing name leaves its field
        ''' Nothing, and any row accessor using that field then fails with NullReferenceException
        ''' when it reads ColumnName.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            Me.columnKomonsakiCode = MyBase.Columns("KomonsakiCode")
            Me.columnKomonsakiName = MyBase.Columns("KomonsakiName")
            Me.columnFromShutsuryokuGengo = MyBase.Columns("FromShutsuryokuGengo")
            Me.columnFromShutsuryokuYear = MyBase.Columns("FromShutsuryokuYear")
            Me.columnFromShutsuryokuMonth = MyBase.Columns("FromShutsuryokuMonth")
            Me.columnFromShutsuryokuDay = MyBase.Columns("FromShutsuryokuDay")
            Me.columnToShutsuryokuGengo = MyBase.Columns("ToShutsuryokuGengo")
            Me.columnToShutsuryokuYear = MyBase.Columns("ToShutsuryokuYear")
            Me.columnToShutsuryokuMonth = MyBase.Columns("ToShutsuryokuMonth")
            Me.columnToShutsuryokuDay = MyBase.Columns("ToShutsuryokuDay")
            Me.columnKaizei1Name = MyBase.Columns("Kaizei1Name")
            Me.columnKaizei2Name = MyBase.Columns("Kaizei2Name")
            Me.columnKaizei3Name = MyBase.Columns("Kaizei3Name")
            Me.columnKaizei4Name = MyBase.Columns("Kaizei4Name")
        End Sub

        ''' <summary>
        ''' Creates the fourteen columns in the fixed order that AddC_ZaiShKamokuShukeiHeaderRow
        ''' relies on. Each column is mapped as an XML element, has no expression and keeps the
        ''' default of allowing DBNull, which the row's Is...Null and Set...Null pairs work with.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitClass()
            Me.columnKomonsakiCode = New Global.System.Data.DataColumn("KomonsakiCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKomonsakiCode)
            Me.columnKomonsakiName = New Global.System.Data.DataColumn("KomonsakiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKomonsakiName)
            Me.columnFromShutsuryokuGengo = New Global.System.Data.DataColumn("FromShutsuryokuGengo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromShutsuryokuGengo)
            Me.columnFromShutsuryokuYear = New Global.System.Data.DataColumn("FromShutsuryokuYear", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromShutsuryokuYear)
            Me.columnFromShutsuryokuMonth = New Global.System.Data.DataColumn("FromShutsuryokuMonth", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromShutsuryokuMonth)
            Me.columnFromShutsuryokuDay = New Global.System.Data.DataColumn("FromShutsuryokuDay", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromShutsuryokuDay)
            Me.columnToShutsuryokuGengo = New Global.System.Data.DataColumn("ToShutsuryokuGengo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToShutsuryokuGengo)
            Me.columnToShutsuryokuYear = New Global.System.Data.DataColumn("ToShutsuryokuYear", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToShutsuryokuYear)
            Me.columnToShutsuryokuMonth = New Global.System.Data.DataColumn("ToShutsuryokuMonth", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToShutsuryokuMonth)
            Me.columnToShutsuryokuDay = New Global.System.Data.DataColumn("ToShutsuryokuDay", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToShutsuryokuDay)
            Me.columnKaizei1Name = New Global.System.Data.DataColumn("Kaizei1Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaizei1Name)
            Me.columnKaizei2Name = New Global.System.Data.DataColumn("Kaizei2Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaizei2Name)
            Me.columnKaizei3Name = New Global.System.Data.DataColumn("Kaizei3Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaizei3Name)
            Me.columnKaizei4Name = New Global.System.Data.DataColumn("Kaizei4Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaizei4Name)
            ' Set after the columns exist; string comparisons within this table, such as in Select
            ' filters, are case-sensitive.
            Me.CaseSensitive = True
        End Sub

        ''' <summary>
        ''' NewRow builds the row through NewRowFromBuilder, so the cast to the typed row succeeds.
        ''' The row is detached until it is added to Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function NewC_ZaiShKamokuShukeiHeaderRow() As C_ZaiShKamokuShukeiHeaderRow
            Return CType(Me.NewRow, C_ZaiShKamokuShukeiHeaderRow)
        End Function

        ''' <summary>
        ''' Factory the base NewRow calls. Returning the typed row is what makes the casts to
        ''' C_ZaiShKamokuShukeiHeaderRow elsewhere in this table valid.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New C_ZaiShKamokuShukeiHeaderRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base which row type this table produces, for use when it builds arrays of
        ''' rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(C_ZaiShKamokuShukeiHeaderRow)
        End Function

        ''' <summary>
        ''' Base handling runs first. The typed Changed event is then raised with the row cast to
        ''' the typed row and the same DataRowAction, such as Add, Change or Commit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.C_ZaiShKamokuShukeiHeaderRowChangedEvent) Is Nothing) Then
                RaiseEvent C_ZaiShKamokuShukeiHeaderRowChanged(Me, New C_ZaiShKamokuShukeiHeaderRowChangeEvent(CType(e.Row, C_ZaiShKamokuShukeiHeaderRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Same pattern as OnRowChanged, for the notification raised before a row change takes
        ''' effect.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.C_ZaiShKamokuShukeiHeaderRowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiShKamokuShukeiHeaderRowChanging(Me, New C_ZaiShKamokuShukeiHeaderRowChangeEvent(CType(e.Row, C_ZaiShKamokuShukeiHeaderRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Same pattern for a completed deletion. The row is in the Deleted state here, so reading
        ''' its current values throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ZaiShKamokuShukeiHeaderRowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiShKamokuShukeiHeaderRowDeleted(Me, New C_ZaiShKamokuShukeiHeaderRowChangeEvent(CType(e.Row, C_ZaiShKamokuShukeiHeaderRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Same pattern before a deletion, while the row's values are still readable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ZaiShKamokuShukeiHeaderRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiShKamokuShukeiHeaderRowDeleting(Me, New C_ZaiShKamokuShukeiHeaderRowChangeEvent(CType(e.Row, C_ZaiShKamokuShukeiHeaderRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Rows.Remove deletes and accepts in one step, so the row leaves the table instead of
        ''' being marked Deleted, and no pending delete remains for a later update.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub RemoveC_ZaiShKamokuShukeiHeaderRow(ByVal row As C_ZaiShKamokuShukeiHeaderRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Schema provider named by the table's XmlSchemaProvider attribute. It describes the table
        ''' as an optional run of XML Schema content followed by one diffgram element, with fixed
        ''' namespace and tableTypeName attributes, and makes sure the full set schema is in xs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh set is built so that the namespace attribute and the registered schema come
            ' from the containing DataSet, not from the table alone.
            Dim ds As CZaiShKamokuShukeiHeaderData = New CZaiShKamokuShukeiHeaderData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard allows zero or more elements from the XML Schema namespace,
            ' validated laxly.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one element from the diffgram namespace, the
            ' element that carries the table's rows.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The fixed attributes record the set's namespace and the typed table's class name on
            ' the described element.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "C_ZaiShKamokuShukeiHeaderDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' From here the registration matches GetTypedDataSetSchema: the whole set's schema is
            ' compared byte by byte with each schema xs already holds for that namespace.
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
                        ' s2 is cleared before each candidate so that its length reflects only the
                        ' candidate being compared.
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            ' The scan reached the end of s1, so the candidate is accepted and the
                            ' type is returned without adding anything.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    ' Both memory streams are closed on every exit, including the early Return.
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' Reached when xs held no schema for this namespace or none was accepted.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class C_ZaiShKamokuShukeiHeaderRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Typed table the row belongs to, cached once in the constructor. Every accessor reads a
        ''' column name through it, then reads or writes the row's value by that name.
        ''' </summary>
        Private tableC_ZaiShKamokuShukeiHeader As C_ZaiShKamokuShukeiHeaderDataTable

        ''' <summary>
        ''' Only the table's NewRowFromBuilder creates rows. The base constructor attaches the row
        ''' to its table, so Me.Table is already set when it is cached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiShKamokuShukeiHeader = CType(Me.Table, C_ZaiShKamokuShukeiHeaderDataTable)
        End Sub

        ''' <summary>
        ''' The N-prefixed properties give raw Object access to a column. They return the stored
        ''' value as it is, DBNull included, and store whatever Object is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKomonsakiCode() As Object
            Get
                Return Me(Me.tableC_ZaiShKamokuShukeiHeader.KomonsakiCodeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShKamokuShukeiHeader.KomonsakiCodeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' The typed getter passes the raw value, which may be DBNull, through NullReplace.NStr. An
        ''' InvalidCastException raised during the read is rethrown as StrongTypingException, whose
        ''' message names the table and column and which keeps the original exception as its inner
        ''' exception.
        ''' </summary>
        Public Property KomonsakiCode() As String
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShKamokuShukeiHeader.KomonsakiCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKamokuShukeiHeader' にある列 'KomonsakiCode' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' The setter stores the string as given. SetKomonsakiCodeNull is the explicit way
                ' to store DBNull.
                Me(Me.tableC_ZaiShKamokuShukeiHeader.KomonsakiCodeColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKomonsakiName() As Object
            Get
                Return Me(Me.tableC_ZaiShKamokuShukeiHeader.KomonsakiNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShKamokuShukeiHeader.KomonsakiNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Follows the KomonsakiCode pattern: raw access through NKomonsakiName, and typed access
        ''' through NStr with the same exception wrapping.
        ''' </summary>
        Public Property KomonsakiName() As String
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShKamokuShukeiHeader.KomonsakiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKamokuShukeiHeader' にある列 'KomonsakiName' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiShKamokuShukeiHeader.KomonsakiNameColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFromShutsuryokuGengo() As Object
            Get
                Return Me(Me.tableC_ZaiShKamokuShukeiHeader.FromShutsuryokuGengoColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShKamokuShukeiHeader.FromShutsuryokuGengoColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' The Gengo columns hold String values and use the same NStr path as the other String
        ''' columns.
        ''' </summary>
        Public Property FromShutsuryokuGengo() As String
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShKamokuShukeiHeader.FromShutsuryokuGengoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKamokuShukeiHeader' にある列 'FromShutsuryokuGengo' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiShKamokuShukeiHeader.FromShutsuryokuGengoColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFromShutsuryokuYear() As Object
            Get
                Return Me(Me.tableC_ZaiShKamokuShukeiHeader.FromShutsuryokuYearColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShKamokuShukeiHeader.FromShutsuryokuYearColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer columns go through NullReplace.NInt instead of NStr. IsFromShutsuryokuYearNull
        ''' and NFromShutsuryokuYear read the stored value without that conversion.
        ''' </summary>
        Public Property FromShutsuryokuYear() As Integer
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiShKamokuShukeiHeader.FromShutsuryokuYearColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKamokuShukeiHeader' にある列 'FromShutsuryokuYear' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableC_ZaiShKamokuShukeiHeader.FromShutsuryokuYearColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFromShutsuryokuMonth() As Object
            Get
                Return Me(Me.tableC_ZaiShKamokuShukeiHeader.FromShutsuryokuMonthColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShKamokuShukeiHeader.FromShutsuryokuMonthColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Same NInt path as FromShutsuryokuYear; the setter stores the Integer as given.
        ''' </summary>
        Public Property FromShutsuryokuMonth() As Integer
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiShKamokuShukeiHeader.FromShutsuryokuMonthColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKamokuShukeiHeader' にある列 'FromShutsuryokuMonth' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableC_ZaiShKamokuShukeiHeader.FromShutsuryokuMonthColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFromShutsuryokuDay() As Object
            Get
                Return Me(Me.tableC_ZaiShKamokuShukeiHeader.FromShutsuryokuDayColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShKamokuShukeiHeader.FromShutsuryokuDayColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Day column of the From group, read through NInt like the year and month.
        ''' </summary>
        Public Property FromShutsuryokuDay() As Integer
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiShKamokuShukeiHeader.FromShutsuryokuDayColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKamokuShukeiHeader' にある列 'FromShutsuryokuDay' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableC_ZaiShKamokuShukeiHeader.FromShutsuryokuDayColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NToShutsuryokuGengo() As Object
            Get
                Return Me(Me.tableC_ZaiShKamokuShukeiHeader.ToShutsuryokuGengoColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShKamokuShukeiHeader.ToShutsuryokuGengoColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' String Gengo column of the To group, read through NStr with the same exception wrapping.
        ''' </summary>
        Public Property ToShutsuryokuGengo() As String
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShKamokuShukeiHeader.ToShutsuryokuGengoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKamokuShukeiHeader' にある列 'ToShutsuryokuGengo' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiShKamokuShukeiHeader.ToShutsuryokuGengoColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NToShutsuryokuYear() As Object
            Get
                Return Me(Me.tableC_ZaiShKamokuShukeiHeader.ToShutsuryokuYearColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShKamokuShukeiHeader.ToShutsuryokuYearColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer year of the To group, read through NInt.
        ''' </summary>
        Public Property ToShutsuryokuYear() As Integer
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiShKamokuShukeiHeader.ToShutsuryokuYearColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKamokuShukeiHeader' にある列 'ToShutsuryokuYear' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableC_ZaiShKamokuShukeiHeader.ToShutsuryokuYearColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NToShutsuryokuMonth() As Object
            Get
                Return Me(Me.tableC_ZaiShKamokuShukeiHeader.ToShutsuryokuMonthColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShKamokuShukeiHeader.ToShutsuryokuMonthColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer month of the To group, read through NInt.
        ''' </summary>
        Public Property ToShutsuryokuMonth() As Integer
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiShKamokuShukeiHeader.ToShutsuryokuMonthColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKamokuShukeiHeader' にある列 'ToShutsuryokuMonth' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableC_ZaiShKamokuShukeiHeader.ToShutsuryokuMonthColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NToShutsuryokuDay() As Object
            Get
                Return Me(Me.tableC_ZaiShKamokuShukeiHeader.ToShutsuryokuDayColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShKamokuShukeiHeader.ToShutsuryokuDayColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer day of the To group, read through NInt.
        ''' </summary>
        Public Property ToShutsuryokuDay() As Integer
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiShKamokuShukeiHeader.ToShutsuryokuDayColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKamokuShukeiHeader' にある列 'ToShutsuryokuDay' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableC_ZaiShKamokuShukeiHeader.ToShutsuryokuDayColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKaizei1Name() As Object
            Get
                Return Me(Me.tableC_ZaiShKamokuShukeiHeader.Kaizei1NameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShKamokuShukeiHeader.Kaizei1NameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' The four Kaizei name getters use the NStr path; each setter stores its string into the
        ''' matching column.
        ''' </summary>
        Public Property Kaizei1Name() As String
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShKamokuShukeiHeader.Kaizei1NameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKamokuShukeiHeader' にある列 'Kaizei1Name' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiShKamokuShukeiHeader.Kaizei1NameColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKaizei2Name() As Object
            Get
                Return Me(Me.tableC_ZaiShKamokuShukeiHeader.Kaizei2NameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShKamokuShukeiHeader.Kaizei2NameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as Kaizei1Name for the second name column.
        ''' </summary>
        Public Property Kaizei2Name() As String
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShKamokuShukeiHeader.Kaizei2NameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKamokuShukeiHeader' にある列 'Kaizei2Name' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiShKamokuShukeiHeader.Kaizei2NameColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKaizei3Name() As Object
            Get
                Return Me(Me.tableC_ZaiShKamokuShukeiHeader.Kaizei3NameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShKamokuShukeiHeader.Kaizei3NameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Same pattern for the third name column.
        ''' </summary>
        Public Property Kaizei3Name() As String
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShKamokuShukeiHeader.Kaizei3NameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKamokuShukeiHeader' にある列 'Kaizei3Name' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiShKamokuShukeiHeader.Kaizei3NameColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKaizei4Name() As Object
            Get
                Return Me(Me.tableC_ZaiShKamokuShukeiHeader.Kaizei4NameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShKamokuShukeiHeader.Kaizei4NameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Same pattern for the fourth and last column.
        ''' </summary>
        Public Property Kaizei4Name() As String
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShKamokuShukeiHeader.Kaizei4NameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKamokuShukeiHeader' にある列 'Kaizei4Name' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiShKamokuShukeiHeader.Kaizei4NameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Each Is...Null check looks up the column name through the cached table and returns True
        ''' when the stored value is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKomonsakiCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKamokuShukeiHeader.KomonsakiCodeColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Each Set...Null method writes Convert.DBNull to clear its column. For example, after
        ''' SetKomonsakiCodeNull, IsKomonsakiCodeNull returns True and NKomonsakiCode returns
        ''' DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKomonsakiCodeNull()
            Me(Me.tableC_ZaiShKamokuShukeiHeader.KomonsakiCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKomonsakiNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKamokuShukeiHeader.KomonsakiNameColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKomonsakiNameNull()
            Me(Me.tableC_ZaiShKamokuShukeiHeader.KomonsakiNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFromShutsuryokuGengoNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKamokuShukeiHeader.FromShutsuryokuGengoColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFromShutsuryokuGengoNull()
            Me(Me.tableC_ZaiShKamokuShukeiHeader.FromShutsuryokuGengoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Integer columns follow the same pattern: clearing FromShutsuryokuYear stores DBNull
        ''' rather than 0, and IsFromShutsuryokuYearNull reports it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFromShutsuryokuYearNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKamokuShukeiHeader.FromShutsuryokuYearColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFromShutsuryokuYearNull()
            Me(Me.tableC_ZaiShKamokuShukeiHeader.FromShutsuryokuYearColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFromShutsuryokuMonthNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKamokuShukeiHeader.FromShutsuryokuMonthColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFromShutsuryokuMonthNull()
            Me(Me.tableC_ZaiShKamokuShukeiHeader.FromShutsuryokuMonthColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFromShutsuryokuDayNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKamokuShukeiHeader.FromShutsuryokuDayColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFromShutsuryokuDayNull()
            Me(Me.tableC_ZaiShKamokuShukeiHeader.FromShutsuryokuDayColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsToShutsuryokuGengoNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKamokuShukeiHeader.ToShutsuryokuGengoColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetToShutsuryokuGengoNull()
            Me(Me.tableC_ZaiShKamokuShukeiHeader.ToShutsuryokuGengoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The To group's checks and setters mirror the From group column for column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsToShutsuryokuYearNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKamokuShukeiHeader.ToShutsuryokuYearColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetToShutsuryokuYearNull()
            Me(Me.tableC_ZaiShKamokuShukeiHeader.ToShutsuryokuYearColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsToShutsuryokuMonthNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKamokuShukeiHeader.ToShutsuryokuMonthColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetToShutsuryokuMonthNull()
            Me(Me.tableC_ZaiShKamokuShukeiHeader.ToShutsuryokuMonthColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsToShutsuryokuDayNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKamokuShukeiHeader.ToShutsuryokuDayColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetToShutsuryokuDayNull()
            Me(Me.tableC_ZaiShKamokuShukeiHeader.ToShutsuryokuDayColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The Kaizei name columns get the same check and setter pair as the others.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKaizei1NameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKamokuShukeiHeader.Kaizei1NameColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKaizei1NameNull()
            Me(Me.tableC_ZaiShKamokuShukeiHeader.Kaizei1NameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKaizei2NameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKamokuShukeiHeader.Kaizei2NameColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKaizei2NameNull()
            Me(Me.tableC_ZaiShKamokuShukeiHeader.Kaizei2NameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKaizei3NameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKamokuShukeiHeader.Kaizei3NameColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKaizei3NameNull()
            Me(Me.tableC_ZaiShKamokuShukeiHeader.Kaizei3NameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKaizei4NameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKamokuShukeiHeader.Kaizei4NameColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKaizei4NameNull()
            Me(Me.tableC_ZaiShKamokuShukeiHeader.Kaizei4NameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Class C_ZaiShKamokuShukeiHeaderRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' The typed row the event concerns, as passed by the table's On overrides.
        ''' </summary>
        Private eventRow As C_ZaiShKamokuShukeiHeaderRow

        ''' <summary>
        ''' The base DataRowAction carried through unchanged, such as Add, Change, Delete or Commit.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores the row and action exactly as given; the table supplies them from the base event
        ''' arguments.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New(ByVal row As C_ZaiShKamokuShukeiHeaderRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' Returns the typed row stored by the constructor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Row() As C_ZaiShKamokuShukeiHeaderRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' Returns the action stored by the constructor, letting a single handler tell apart the
        ''' kinds of change it receives.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
