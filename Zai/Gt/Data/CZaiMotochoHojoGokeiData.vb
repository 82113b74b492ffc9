' Holds one table of fifteen Int32, String and Decimal columns in a typed DataSet that gives
' named, typed access to each cell. The outer set owns the table and caches it in a field. It
' rebuilds that cache through InitVars after deserialization, XML reading, cloning and table
' removal. The table class either builds its column fields or looks them up by name, creates every
' row as the typed row class through NewRowFromBuilder, and re-raises the four base row events as
' typed events. The row class reads and writes cells by column name, with a raw Object property, a
' typed property and a null test and setter per column.
Imports Jalnorex.Ixvorio.Framework.Library

Imports System.Xml
Imports System.Runtime.Serialization
Imports System.IO
Imports System.Text

''' <summary>
''' Serializable typed DataSet; the serialization constructor below restores it from the schema
''' string stored under XmlSchema plus the data read by GetSerializationData.
''' </summary>
<Serializable(), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.ToolboxItem(True), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class CZaiMotochoHojoGokeiData
    Inherits DataSet

    ''' <summary>
    ''' Used as DataSetName only when the set is built fresh by InitClass; the deserialization and
    ''' ReadXml paths take the name from the incoming data instead, so a restored set can carry a
    ''' different name.
    ''' </summary>
    Public Const TypeDataSetId As String = "CZaiMotochoHojoGokeiData"

#Region " �^�����ǉ� <�R�[�h�r���[�A�E�g���C�� �L��>"

    ''' <summary>
    ''' Cached reference to the one table, returned by the C_ZaiMotoHojoGokei property; it is not
    ''' tracked automatically, so every path that replaces the contents of Tables must end with
    ''' InitVars or the property returns a stale table or Nothing.
    ''' </summary>
    Private tableC_ZaiMotoHojoGokei As C_ZaiMotoHojoGokeiDataTable

#End Region
    '�R���X�g���N�^
    Public Sub New()
        MyBase.New()
        ' InitClass runs before the handlers are attached, so adding the table during construction
        ' never reaches SchemaChanged.
        InitClass()
        ' One handler serves both collections; removing a table or relation later makes
        ' SchemaChanged rebind the cached table field.
        Dim schemaChangedHandler As ComponentModel.CollectionChangeEventHandler = AddressOf SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    '�V���A���C�Y�R���X�g���N�^
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New()
        ' The schema string saved under XmlSchema decides how the set is rebuilt;
        ' SerializationInfo.GetValue throws SerializationException if that entry is absent.
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))
        If CStr(strSchema) IsNot Nothing Then
            ' The schema is parsed into a throwaway plain DataSet first, so its table can be
            ' wrapped in the typed table class before anything is added to this set.
            Dim ds As New DataSet
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))

            ' Only the table named C_ZaiMotoHojoGokei is wrapped; any other table in the schema
            ' arrives as a plain DataTable through the Merge below.
            If ds.Tables("C_ZaiMotoHojoGokei") IsNot Nothing Then
                ' The typed table built from a DataTable copies only table-level settings, not
                ' columns; its columns come in through the Merge with MissingSchemaAction.Add,
                ' which is why InitVars must run after that Merge.
                Me.Tables.Add(New C_ZaiMotoHojoGokeiDataTable(ds.Tables("C_ZaiMotoHojoGokei")))
            End If

            ' Set properties are copied from the parsed schema rather than taken from InitClass,
            ' so Locale, CaseSensitive and the rest follow what was serialized.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With preserveChanges False and MissingSchemaAction.Add, the Merge brings in the
            ' columns, constraints and relations the schema defines; the schema-only set holds no
            ' rows, so rows arrive later through GetSerializationData.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Rebinds the cached table and its column fields to the objects the Merge just
            ' created.
            InitVars()
        Else
            ' Without a schema string, the default schema from InitClass is used.
            InitClass()
        End If
        ' Loads the serialized row data into the tables now present; this needs the schema to be
        ' in place first, which is why it follows both branches.
        GetSerializationData(info, context)

        ' Handlers are attached last, so the table additions made during deserialization never
        ' reach SchemaChanged.
        Dim schemaChangedHandler As ComponentModel.CollectionChangeEventHandler = AddressOf SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content), _
    ComponentModel.Browsable(False)> _
    Public ReadOnly Property C_ZaiMotoHojoGokei() As C_ZaiMotoHojoGokeiDataTable
        Get
            ' Returns Nothing after a deserialization or ReadXml whose data held no table of this
            ' name, because InitVars then finds nothing to cache.
            Return Me.tableC_ZaiMotoHojoGokei
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        Dim tmp As CZaiMotochoHojoGokeiData
        ' The base clone creates a new instance of this type and copies the schema without rows;
        ' InitVars then points the clone's cached field at the table actually in its collection.
        tmp = CType(MyBase.Clone(), CZaiMotochoHojoGokeiData)
        tmp.InitVars()
        Return tmp
    End Function
    ''' <summary>
    ''' Returning False keeps designer serialization from persisting Tables, since the constructor
    ''' itself recreates the table.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same for Relations; InitClass defines no relations.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Protected Overrides Sub ReadXmlSerializable(ByVal reader As XmlReader)
        ' Reset drops every existing table, including the one the constructor built, so the cached
        ' field stays stale until the InitVars call at the end.
        Reset()
        Dim ds As New DataSet
        ' Reading into a plain DataSet lets the XML supply its own schema and rows; the steps
        ' after this follow the schema branch of the serialization constructor.
        ds.ReadXml(reader)

        ' If the XML has no table by this name, nothing is wrapped and the InitVars at the end
        ' leaves the cached field Nothing.
        If ds.Tables("C_ZaiMotoHojoGokei") IsNot Nothing Then
            Me.Tables.Add(New C_ZaiMotoHojoGokeiDataTable(ds.Tables("C_ZaiMotoHojoGokei")))
        End If

        Me.DataSetName = ds.DataSetName
        Me.Prefix = ds.Prefix
        Me.Namespace = ds.Namespace
        Me.Locale = ds.Locale
        Me.CaseSensitive = ds.CaseSensitive
        Me.EnforceConstraints = ds.EnforceConstraints
        ' Unlike the deserialization path, ds holds data here, so this Merge copies rows as well
        ' as schema into this set.
        Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
        InitVars()
    End Sub

    Protected Overrides Function GetSchemaSerializable() As Xml.Schema.XmlSchema
        Dim xs As Xml.Schema.XmlSchema
        Dim ms As New MemoryStream
        ' The schema is written to memory and read back to build the XmlSchema object the XML
        ' serializer asks for.
        Me.WriteXmlSchema(New XmlTextWriter(ms, Nothing))
        ' Rewinding is required: after writing, the stream position sits at the end and the reader
        ' would see no content.
        ms.Position = 0
        ' With a Nothing validation handler, a schema error is thrown rather than reported through
        ' a callback.
        xs = Xml.Schema.XmlSchema.Read(New XmlTextReader(ms), Nothing)
        Return xs
    End Function

    Friend Sub InitVars()
        ' Looks the table up by name; if a table with that name exists but is not the typed class,
        ' the CType cast throws InvalidCastException.
        Me.tableC_ZaiMotoHojoGokei = CType(Me.Tables("C_ZaiMotoHojoGokei"), C_ZaiMotoHojoGokeiDataTable)
        ' When the table is absent the field stays Nothing and no column fields are touched.
        If Me.tableC_ZaiMotoHojoGokei IsNot Nothing Then
            Me.tableC_ZaiMotoHojoGokei.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Builds the default schema for a freshly constructed set: en-US locale, case-insensitive
    ''' comparison, enforced constraints, and one new typed table that creates its own columns.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = TypeDataSetId
        Me.Prefix = ""
        ' A fixed culture keeps sorting, filtering and string comparison in this set independent
        ' of the machine's culture.
        Me.Locale = New System.Globalization.CultureInfo("en-US")
        Me.CaseSensitive = False
        ' With constraints enforced, a row that breaks a constraint throws as soon as it is added;
        ' the default schema itself defines no constraints.
        Me.EnforceConstraints = True
        Me.tableC_ZaiMotoHojoGokei = New C_ZaiMotoHojoGokeiDataTable()
        Me.Tables.Add(Me.tableC_ZaiMotoHojoGokei)
    End Sub

    ''' <summary>
    ''' Returning False keeps designer serialization from persisting the C_ZaiMotoHojoGokei
    ''' property.
    ''' </summary>
    Private Function ShouldSerializeC_ZaiMotoHojoGokei() As Boolean
        Return False
    End Function


    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals are handled: a removed table must drop out of the cached field, while
        ' added tables are picked up by the explicit InitVars calls on the paths that add them.
        If e.Action = ComponentModel.CollectionChangeAction.Remove Then
            Me.InitVars()
        End If
    End Sub


    ''' <summary>
    ''' Typed table whose column fields are either created by InitClass in the parameterless
    ''' constructor or looked up by InitVars on every other path; the row properties read these
    ''' fields, so they must be set before any row is accessed.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class C_ZaiMotoHojoGokeiDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Cached column objects, one per column; after InitVars, a column missing from the table
        ''' leaves its field Nothing, and the matching row property then fails when it reads
        ''' ColumnName.
        ''' </summary>
        Private columnSyubetsu As DataColumn
        Private columnTsukisuu As DataColumn
        Private columnMotoYY As DataColumn
        Private columnMotoMMDD As DataColumn
        Private columnKamokuCode As DataColumn
        Private columnHyojiName As DataColumn
        Private columnHojoCode As DataColumn
        Private columnHojoHyojiName As DataColumn
        Private columnZenzan As DataColumn
        Private columnKariKingaku As DataColumn
        Private columnKashiKingaku As DataColumn
        Private columnZandaka As DataColumn
        Private columnAnMatchKbn As DataColumn
        Private columnPage As DataColumn
        Private columnKamokuCodeChar As DataColumn

        Friend Sub New()
            ' Used for a new set and by CreateInstance; names the table C_ZaiMotoHojoGokei and
            ' builds all fifteen columns.
            MyBase.New("C_ZaiMotoHojoGokei")
            Me.InitClass()
        End Sub
        ''' <summary>
        ''' Wraps a schema table without copying its columns; the caller must merge the columns in
        ''' and then call InitVars, as the outer set does.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            ' Reads table.DataSet, so the passed table must belong to a DataSet; settings equal to
            ' that set's are left unset, so this table takes them from whichever set it is added
            ' to.
            If table.CaseSensitive <> table.DataSet.CaseSensitive Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through ToString, so two culture objects with the same name
            ' count as equal and nothing is copied.
            If table.Locale.ToString <> table.DataSet.Locale.ToString Then
                Me.Locale = table.Locale
            End If
            If table.Namespace <> table.DataSet.Namespace Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix, MinimumCapacity and DisplayExpression are copied whether or not they differ
            ' from the set's.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub

        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every entry in Rows, including rows marked Deleted that have not yet been
                ' accepted.
                Return Me.Rows.Count
            End Get
        End Property

        Friend ReadOnly Property SyubetsuColumn() As DataColumn
            Get
                ' Friend column accessors; the row class uses them to find each column's name.
                Return Me.columnSyubetsu
            End Get
        End Property

        Friend ReadOnly Property TsukisuuColumn() As DataColumn
            Get
                Return Me.columnTsukisuu
            End Get
        End Property

        Friend ReadOnly Property MotoYYColumn() As DataColumn
            Get
                Return Me.columnMotoYY
            End Get
        End Property

        Friend ReadOnly Property MotoMMDDColumn() As DataColumn
            Get
                Return Me.columnMotoMMDD
            End Get
        End Property

        Friend ReadOnly Property KamokuCodeColumn() As DataColumn
            Get
                Return Me.columnKamokuCode
            End Get
        End Property

        Friend ReadOnly Property HyojiNameColumn() As DataColumn
            Get
                Return Me.columnHyojiName
            End Get
        End Property

        Friend ReadOnly Property HojoCodeColumn() As DataColumn
            Get
                Return Me.columnHojoCode
            End Get
        End Property

        Friend ReadOnly Property HojoHyojiNameColumn() As DataColumn
            Get
                Return Me.columnHojoHyojiName
            End Get
        End Property

        Friend ReadOnly Property ZenzanColumn() As DataColumn
            Get
                Return Me.columnZenzan
            End Get
        End Property

        Friend ReadOnly Property KariKingakuColumn() As DataColumn
            Get
                Return Me.columnKariKingaku
            End Get
        End Property

        Friend ReadOnly Property KashiKingakuColumn() As DataColumn
            Get
                Return Me.columnKashiKingaku
            End Get
        End Property

        Friend ReadOnly Property ZandakaColumn() As DataColumn
            Get
                Return Me.columnZandaka
            End Get
        End Property

        Friend ReadOnly Property AnMatchKbnColumn() As DataColumn
            Get
                Return Me.columnAnMatchKbn
            End Get
        End Property

        Friend ReadOnly Property PageColumn() As DataColumn
            Get
                Return Me.columnPage
            End Get
        End Property

        '[2011/11/14]�ǉ��J�n
        Friend ReadOnly Property KamokuCodeCharColumn() As DataColumn
            Get
                Return Me.columnKamokuCodeChar
            End Get
        End Property
        '[2011/11/14]�ǉ��I��

        Default Public ReadOnly Property Item(ByVal index As Integer) As C_ZaiMotoHojoGokeiRow
            Get
                ' Throws IndexOutOfRangeException for an index outside 0 to Count minus 1; the
                ' cast succeeds because NewRowFromBuilder makes every row of this table a
                ' C_ZaiMotoHojoGokeiRow.
                Return CType(Me.Rows(index), C_ZaiMotoHojoGokeiRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed counterparts of the base RowChanged, RowChanging, RowDeleted and RowDeleting
        ''' events, raised from the overrides below with the row already cast.
        ''' </summary>
        Public Event C_ZaiMotoHojoGokeiRowChanged As C_ZaiMotoHojoGokeiRowChangeEventHandler
        Public Event C_ZaiMotoHojoGokeiRowChanging As C_ZaiMotoHojoGokeiRowChangeEventHandler
        Public Event C_ZaiMotoHojoGokeiRowDeleted As C_ZaiMotoHojoGokeiRowChangeEventHandler
        Public Event C_ZaiMotoHojoGokeiRowDeleting As C_ZaiMotoHojoGokeiRowChangeEventHandler

        Public Overloads Sub AddC_ZaiMotoHojoGokeiRow(ByVal row As C_ZaiMotoHojoGokeiRow)
            ' Rows.Add throws ArgumentException if the row already belongs to this or another
            ' table, so pass only a detached row from NewC_ZaiMotoHojoGokeiRow.
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddC_ZaiMotoHojoGokeiRow(ByVal Syubetsu As Int32, ByVal Tsukisuu As Int32, ByVal MotoYY As Int32, ByVal MotoMMDD As String, ByVal KamokuCode As Int32, ByVal HyojiName As String, ByVal HojoCode As String, ByVal HojoHyojiName As String, ByVal Zenzan As Decimal, ByVal KariKingaku As Decimal, ByVal KashiKingaku As Decimal, ByVal Zandaka As Decimal, ByVal AnMatchKbn As String, ByVal Page As Int32, ByVal KamokuCodeChar As String) As C_ZaiMotoHojoGokeiRow
            Dim rowC_ZaiMotoHojoGokei As C_ZaiMotoHojoGokeiRow = CType(Me.NewRow, C_ZaiMotoHojoGokeiRow)
            ' Values are placed by position, so their order must match the column order built in
            ' InitClass; for example the ninth value, Zenzan, lands in column index 8 and the
            ' fifteenth, KamokuCodeChar, in index 14. Reordering columns in InitClass without
            ' changing this array shifts values into the wrong columns or fails their type
            ' conversion.
            rowC_ZaiMotoHojoGokei.ItemArray = New Object() {Syubetsu, Tsukisuu, MotoYY, MotoMMDD, KamokuCode, HyojiName, HojoCode, HojoHyojiName, Zenzan, KariKingaku, KashiKingaku, Zandaka, AnMatchKbn, Page, KamokuCodeChar}
            ' The row is added before being returned, so the change events and constraint checks
            ' run inside this call.
            Me.Rows.Add(rowC_ZaiMotoHojoGokei)
            Return rowC_ZaiMotoHojoGokei
        End Function
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Enumerates Rows, so a For Each over the table yields each row as Object; callers
            ' cast to C_ZaiMotoHojoGokeiRow.
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            ' The base clone builds its copy through CreateInstance and gives it the schema
            ' without rows; InitVars then rebinds the copy's column fields to the columns it ended
            ' up with.
            Dim tmp As C_ZaiMotoHojoGokeiDataTable = CType(MyBase.Clone(), C_ZaiMotoHojoGokeiDataTable)
            tmp.InitVars()
            Return tmp
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            ' Lets base operations such as Clone and Copy create this typed class instead of a
            ' plain DataTable.
            Return New C_ZaiMotoHojoGokeiDataTable()
        End Function
        ''' <summary>
        ''' Looks up each column by name and must run after the columns exist, for example after a
        ''' Merge; any name not found leaves its field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnSyubetsu = Me.Columns("Syubetsu")
            Me.columnTsukisuu = Me.Columns("Tsukisuu")
            Me.columnMotoYY = Me.Columns("MotoYY")
            Me.columnMotoMMDD = Me.Columns("MotoMMDD")
            Me.columnKamokuCode = Me.Columns("KamokuCode")
            Me.columnHyojiName = Me.Columns("HyojiName")
            Me.columnHojoCode = Me.Columns("HojoCode")
            Me.columnHojoHyojiName = Me.Columns("HojoHyojiName")
            Me.columnZenzan = Me.Columns("Zenzan")
            Me.columnKariKingaku = Me.Columns("KariKingaku")
            Me.columnKashiKingaku = Me.Columns("KashiKingaku")
            Me.columnZandaka = Me.Columns("Zandaka")
            Me.columnAnMatchKbn = Me.Columns("AnMatchKbn")
            Me.columnPage = Me.Columns("Page")
            Me.columnKamokuCodeChar = Me.Columns("KamokuCodeChar")
        End Sub

        ''' <summary>
        ''' Column order here defines ItemArray positions: Syubetsu is index 0 and KamokuCodeChar,
        ''' added last, is index 14. None of the columns gets a default, constraint or AllowDBNull
        ''' change, so every cell of a new row starts as DBNull.
        ''' </summary>
        Private Sub InitClass()
            ' The Nothing expression makes each a plain stored column, and MappingType.Element
            ' writes each one as an XML element.
            Me.columnSyubetsu = New DataColumn("Syubetsu", GetType(Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSyubetsu)
            Me.columnTsukisuu = New DataColumn("Tsukisuu", GetType(Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTsukisuu)
            Me.columnMotoYY = New DataColumn("MotoYY", GetType(Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnMotoYY)
            Me.columnMotoMMDD = New DataColumn("MotoMMDD", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnMotoMMDD)
            Me.columnKamokuCode = New DataColumn("KamokuCode", GetType(Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKamokuCode)
            Me.columnHyojiName = New DataColumn("HyojiName", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnHyojiName)
            Me.columnHojoCode = New DataColumn("HojoCode", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnHojoCode)
            Me.columnHojoHyojiName = New DataColumn("HojoHyojiName", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnHojoHyojiName)
            Me.columnZenzan = New DataColumn("Zenzan", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnZenzan)
            Me.columnKariKingaku = New DataColumn("KariKingaku", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKariKingaku)
            Me.columnKashiKingaku = New DataColumn("KashiKingaku", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKashiKingaku)
            Me.columnZandaka = New DataColumn("Zandaka", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnZandaka)
            Me.columnAnMatchKbn = New DataColumn("AnMatchKbn", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnAnMatchKbn)
            Me.columnPage = New DataColumn("Page", GetType(Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPage)
            '[2011/11/14]�ǉ��J�n
            Me.columnKamokuCodeChar = New DataColumn("KamokuCodeChar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKamokuCodeChar)
            '[2011/11/14]�ǉ��I��
        End Sub

        Public Function NewC_ZaiMotoHojoGokeiRow() As C_ZaiMotoHojoGokeiRow
            ' Creates a detached typed row with every cell DBNull; it joins the table only through
            ' AddC_ZaiMotoHojoGokeiRow or Rows.Add.
            Return CType(Me.NewRow, C_ZaiMotoHojoGokeiRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The base class calls this for every row it creates, including rows loaded by Merge
            ' or ReadXml, which is what makes the casts elsewhere in this table succeed.
            Return New C_ZaiMotoHojoGokeiRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base class the element type to use when it builds arrays of this table's
            ' rows.
            Return GetType(C_ZaiMotoHojoGokeiRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base event fires first, then the typed one; testing the hidden backing field
            ' skips creating event arguments when no handler is attached.
            MyBase.OnRowChanged(e)
            If Not Me.C_ZaiMotoHojoGokeiRowChangedEvent Is Nothing Then
                RaiseEvent C_ZaiMotoHojoGokeiRowChanged(Me, New C_ZaiMotoHojoGokeiRowChangeEvent(CType(e.Row, C_ZaiMotoHojoGokeiRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Raised before the change takes effect, so handlers see the proposed action while the
            ' row still holds its earlier state.
            MyBase.OnRowChanging(e)
            If Not Me.C_ZaiMotoHojoGokeiRowChangingEvent Is Nothing Then
                RaiseEvent C_ZaiMotoHojoGokeiRowChanging(Me, New C_ZaiMotoHojoGokeiRowChangeEvent(CType(e.Row, C_ZaiMotoHojoGokeiRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Raised after the row is marked Deleted; reading its current values then throws
            ' DeletedRowInaccessibleException, so handlers should rely on Action.
            MyBase.OnRowDeleted(e)
            If Not Me.C_ZaiMotoHojoGokeiRowDeletedEvent Is Nothing Then
                RaiseEvent C_ZaiMotoHojoGokeiRowDeleted(Me, New C_ZaiMotoHojoGokeiRowChangeEvent(CType(e.Row, C_ZaiMotoHojoGokeiRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Raised before the row is marked Deleted, while its values are still readable.
            MyBase.OnRowDeleting(e)
            If Not Me.C_ZaiMotoHojoGokeiRowDeletingEvent Is Nothing Then
                RaiseEvent C_ZaiMotoHojoGokeiRowDeleting(Me, New C_ZaiMotoHojoGokeiRowChangeEvent(CType(e.Row, C_ZaiMotoHojoGokeiRow), e.Action))
            End If
        End Sub

        Public Sub RemoveC_ZaiMotoHojoGokeiRow(ByVal row As C_ZaiMotoHojoGokeiRow)
            ' Removes the row outright rather than marking it Deleted, so no pending deletion
            ' remains for a later update to see.
            Me.Rows.Remove(row)
        End Sub

    End Class

    ''' <summary>
    ''' Each column has two properties: an N-prefixed one passing the raw cell as Object, DBNull
    ''' included, and a typed one converting through NullReplace; every access goes by column name
    ''' through the table's column fields.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class C_ZaiMotoHojoGokeiRow
        Inherits DataRow

        ''' <summary>
        ''' Owning typed table, captured once when the row is built; the cast succeeds for rows made
        ''' by NewRowFromBuilder, since the builder ties the row to this table class.
        ''' </summary>
        Private tableC_ZaiMotoHojoGokei As C_ZaiMotoHojoGokeiDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiMotoHojoGokei = CType(Me.Table, C_ZaiMotoHojoGokeiDataTable)
        End Sub

        Public Property NSyubetsu() As Object
            Get
                ' Raw access: the getter may return DBNull, and the setter accepts DBNull or any
                ' value the Int32 column can convert.
                Return Me(Me.tableC_ZaiMotoHojoGokei.SyubetsuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiMotoHojoGokei.SyubetsuColumn.ColumnName) = value
            End Set
        End Property

        Public Property Syubetsu() As Integer
            Get
                Try
                    ' The cell goes through NullReplace.NInt, and only an InvalidCastException
                    ' from that call is rewrapped as StrongTypingException; other exceptions pass
                    ' through unchanged.
                    Return NullReplace.NInt(Me(Me.tableC_ZaiMotoHojoGokei.SyubetsuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                ' Assigning stores the value and raises the table's change events; an Integer
                ' cannot carry DBNull, so emptying the cell needs SetSyubetsuNull or NSyubetsu.
                Me(Me.tableC_ZaiMotoHojoGokei.SyubetsuColumn.ColumnName) = value
            End Set
        End Property

        Public Property NTsukisuu() As Object
            Get
                Return Me(Me.tableC_ZaiMotoHojoGokei.TsukisuuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiMotoHojoGokei.TsukisuuColumn.ColumnName) = value
            End Set
        End Property

        Public Property Tsukisuu() As Integer
            Get
                Try
                    Return NullReplace.NInt(Me(Me.tableC_ZaiMotoHojoGokei.TsukisuuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableC_ZaiMotoHojoGokei.TsukisuuColumn.ColumnName) = value
            End Set
        End Property

        Public Property NMotoYY() As Object
            Get
                Return Me(Me.tableC_ZaiMotoHojoGokei.MotoYYColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiMotoHojoGokei.MotoYYColumn.ColumnName) = value
            End Set
        End Property

        Public Property MotoYY() As Integer
            Get
                Try
                    Return NullReplace.NInt(Me(Me.tableC_ZaiMotoHojoGokei.MotoYYColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableC_ZaiMotoHojoGokei.MotoYYColumn.ColumnName) = value
            End Set
        End Property

        Public Property NMotoMMDD() As Object
            Get
                Return Me(Me.tableC_ZaiMotoHojoGokei.MotoMMDDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiMotoHojoGokei.MotoMMDDColumn.ColumnName) = value
            End Set
        End Property

        Public Property MotoMMDD() As String
            Get
                Try
                    ' String columns go through NullReplace.NStr instead of NInt, with the same
                    ' rewrapping of InvalidCastException.
                    Return NullReplace.NStr(Me(Me.tableC_ZaiMotoHojoGokei.MotoMMDDColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiMotoHojoGokei.MotoMMDDColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKamokuCode() As Object
            Get
                Return Me(Me.tableC_ZaiMotoHojoGokei.KamokuCodeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiMotoHojoGokei.KamokuCodeColumn.ColumnName) = value
            End Set
        End Property

        Public Property KamokuCode() As Integer
            Get
                Try
                    Return NullReplace.NInt(Me(Me.tableC_ZaiMotoHojoGokei.KamokuCodeColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableC_ZaiMotoHojoGokei.KamokuCodeColumn.ColumnName) = value
            End Set
        End Property

        Public Property NHyojiName() As Object
            Get
                Return Me(Me.tableC_ZaiMotoHojoGokei.HyojiNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiMotoHojoGokei.HyojiNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property HyojiName() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiMotoHojoGokei.HyojiNameColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiMotoHojoGokei.HyojiNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property NHojoCode() As Object
            Get
                Return Me(Me.tableC_ZaiMotoHojoGokei.HojoCodeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiMotoHojoGokei.HojoCodeColumn.ColumnName) = value
            End Set
        End Property

        Public Property HojoCode() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiMotoHojoGokei.HojoCodeColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiMotoHojoGokei.HojoCodeColumn.ColumnName) = value
            End Set
        End Property

        Public Property NHojoHyojiName() As Object
            Get
                Return Me(Me.tableC_ZaiMotoHojoGokei.HojoHyojiNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiMotoHojoGokei.HojoHyojiNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property HojoHyojiName() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiMotoHojoGokei.HojoHyojiNameColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiMotoHojoGokei.HojoHyojiNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property NZenzan() As Object
            Get
                Return Me(Me.tableC_ZaiMotoHojoGokei.ZenzanColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiMotoHojoGokei.ZenzanColumn.ColumnName) = value
            End Set
        End Property

        Public Property Zenzan() As Decimal
            Get
                Try
                    ' Decimal columns go through NullReplace.NDec, with the same rewrapping of
                    ' InvalidCastException.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiMotoHojoGokei.ZenzanColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiMotoHojoGokei.ZenzanColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKariKingaku() As Object
            Get
                Return Me(Me.tableC_ZaiMotoHojoGokei.KariKingakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiMotoHojoGokei.KariKingakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property KariKingaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiMotoHojoGokei.KariKingakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiMotoHojoGokei.KariKingakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKashiKingaku() As Object
            Get
                Return Me(Me.tableC_ZaiMotoHojoGokei.KashiKingakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiMotoHojoGokei.KashiKingakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property KashiKingaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiMotoHojoGokei.KashiKingakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiMotoHojoGokei.KashiKingakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property NZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiMotoHojoGokei.ZandakaColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiMotoHojoGokei.ZandakaColumn.ColumnName) = value
            End Set
        End Property

        Public Property Zandaka() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiMotoHojoGokei.ZandakaColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiMotoHojoGokei.ZandakaColumn.ColumnName) = value
            End Set
        End Property

        Public Property NAnMatchKbn() As Object
            Get
                Return Me(Me.tableC_ZaiMotoHojoGokei.AnMatchKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiMotoHojoGokei.AnMatchKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property AnMatchKbn() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiMotoHojoGokei.AnMatchKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiMotoHojoGokei.AnMatchKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NPage() As Object
            Get
                Return Me(Me.tableC_ZaiMotoHojoGokei.PageColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiMotoHojoGokei.PageColumn.ColumnName) = value
            End Set
        End Property

        Public Property Page() As Integer
            Get
                Try
                    Return NullReplace.NInt(Me(Me.tableC_ZaiMotoHojoGokei.PageColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableC_ZaiMotoHojoGokei.PageColumn.ColumnName) = value
            End Set
        End Property

        '[2011/11/14]�ǉ��J�n
        Public Property NKamokuCodeChar() As Object
            Get
                Return Me(Me.tableC_ZaiMotoHojoGokei.KamokuCodeCharColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiMotoHojoGokei.KamokuCodeCharColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Separate String cell beside the Int32 KamokuCode column; nothing in this class keeps the
        ''' two in step.
        ''' </summary>
        Public Property KamokuCodeChar() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiMotoHojoGokei.KamokuCodeCharColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiMotoHojoGokei.KamokuCodeCharColumn.ColumnName) = value
            End Set
        End Property
        '[2011/11/14]�ǉ��I��

        Public Function IsSyubetsuNull() As Boolean
            ' Tests for DBNull without any conversion, so it is the check to make before reading a
            ' typed property when the cell may be empty.
            Return Me.IsNull(Me.tableC_ZaiMotoHojoGokei.SyubetsuColumn.ColumnName)
        End Function

        Public Sub SetSyubetsuNull()
            ' System.Convert.DBNull is DBNull.Value; this is how a typed cell is emptied, since
            ' the typed setter cannot take DBNull.
            Me(Me.tableC_ZaiMotoHojoGokei.SyubetsuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsTsukisuuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiMotoHojoGokei.TsukisuuColumn.ColumnName)
        End Function

        Public Sub SetTsukisuuNull()
            Me(Me.tableC_ZaiMotoHojoGokei.TsukisuuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsMotoYYNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiMotoHojoGokei.MotoYYColumn.ColumnName)
        End Function

        Public Sub SetMotoYYNull()
            Me(Me.tableC_ZaiMotoHojoGokei.MotoYYColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsMotoMMDDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiMotoHojoGokei.MotoMMDDColumn.ColumnName)
        End Function

        Public Sub SetMotoMMDDNull()
            Me(Me.tableC_ZaiMotoHojoGokei.MotoMMDDColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKamokuCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiMotoHojoGokei.KamokuCodeColumn.ColumnName)
        End Function

        Public Sub SetKamokuCodeNull()
            Me(Me.tableC_ZaiMotoHojoGokei.KamokuCodeColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHyojiNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiMotoHojoGokei.HyojiNameColumn.ColumnName)
        End Function

        Public Sub SetHyojiNameNull()
            Me(Me.tableC_ZaiMotoHojoGokei.HyojiNameColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHojoCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiMotoHojoGokei.HojoCodeColumn.ColumnName)
        End Function

        Public Sub SetHojoCodeNull()
            Me(Me.tableC_ZaiMotoHojoGokei.HojoCodeColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHojoHyojiNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiMotoHojoGokei.HojoHyojiNameColumn.ColumnName)
        End Function

        Public Sub SetHojoHyojiNameNull()
            Me(Me.tableC_ZaiMotoHojoGokei.HojoHyojiNameColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsZenzanNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiMotoHojoGokei.ZenzanColumn.ColumnName)
        End Function

        Public Sub SetZenzanNull()
            Me(Me.tableC_ZaiMotoHojoGokei.ZenzanColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKariKingakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiMotoHojoGokei.KariKingakuColumn.ColumnName)
        End Function

        Public Sub SetKariKingakuNull()
            Me(Me.tableC_ZaiMotoHojoGokei.KariKingakuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashiKingakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiMotoHojoGokei.KashiKingakuColumn.ColumnName)
        End Function

        Public Sub SetKashiKingakuNull()
            Me(Me.tableC_ZaiMotoHojoGokei.KashiKingakuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsZandakaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiMotoHojoGokei.ZandakaColumn.ColumnName)
        End Function

        Public Sub SetZandakaNull()
            Me(Me.tableC_ZaiMotoHojoGokei.ZandakaColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsAnMatchKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiMotoHojoGokei.AnMatchKbnColumn.ColumnName)
        End Function

        Public Sub SetAnMatchKbnNull()
            Me(Me.tableC_ZaiMotoHojoGokei.AnMatchKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsPageNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiMotoHojoGokei.PageColumn.ColumnName)
        End Function

        Public Sub SetPageNull()
            Me(Me.tableC_ZaiMotoHojoGokei.PageColumn.ColumnName) = System.Convert.DBNull
        End Sub

        '[2011/11/14]�ǉ��J�n
        Public Function IsKamokuCodeCharNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiMotoHojoGokei.KamokuCodeCharColumn.ColumnName)
        End Function

        Public Sub SetKamokuCodeCharNull()
            Me(Me.tableC_ZaiMotoHojoGokei.KamokuCodeCharColumn.ColumnName) = System.Convert.DBNull
        End Sub
        '[2011/11/14]�ǉ��I��

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class C_ZaiMotoHojoGokeiRowChangeEvent
        Inherits EventArgs


        ''' <summary>
        ''' Row and action are fixed at construction and exposed read-only.
        ''' </summary>
        Private eventRow As C_ZaiMotoHojoGokeiRow
        Private eventAction As DataRowAction

        Public Sub New(ByVal row As C_ZaiMotoHojoGokeiRow, ByVal action As DataRowAction)
            MyBase.New()
            ' Keeps the row reference as given, so a handler sees the live row rather than a
            ' snapshot of its values.
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As C_ZaiMotoHojoGokeiRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Signature of handlers for the four typed row events; the table passes itself as sender.
    ''' </summary>
    Public Delegate Sub C_ZaiMotoHojoGokeiRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiMotoHojoGokeiRowChangeEvent)

End Class
