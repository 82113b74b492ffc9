' Defines a typed DataSet that holds one table of rows keyed by an integer GyoRenban, each
' carrying a GassanKbn code, a Name and two Decimal amounts, HasseiGaku and Ruikei. The outer
' class builds or rebuilds its schema from code, from serialized info or from XML, and then calls
' InitVars so its cached table field points at the table actually present. The nested table class
' owns the column objects, the primary key and typed row events. The row class reads and writes
' cells through the column names that table caches. Each row change is re-raised with the event
' argument class and delegate at the end.
Imports System.ComponentModel

''' <summary>
''' �f�[�^�Z�b�g CZaiSeizoGenkaMeisaiData
''' </summary>
<Serializable(), _
ToolboxItem(True), _
DesignerCategory("code"), _
System.Diagnostics.DebuggerStepThrough()> _
Public Class CZaiSeizoGenkaMeisaiData
    Inherits System.Data.DataSet

    ''' <summary>
    ''' Public identifier equal to the DataSetName set in InitClass.
    ''' </summary>
    Public Const TypeDataSetId As String = "CZaiSeizoGenkaMeisaiData"

    ''' <summary>
    ''' Cached typed reference to the single table. It is refreshed by InitVars whenever the Tables
    ''' collection is rebuilt, and it can be Nothing if the table is absent.
    ''' </summary>
    Private tableC_ZaiSeizoGenkaMeisai As C_ZaiSeizoGenkaMeisaiDataTable

    ''' <summary>
    ''' �R���X�g���N�^
    ''' </summary>
    Public Sub New()
        ' InitClass runs before the handlers are attached, so adding the table during construction
        ' does not raise SchemaChanged.
        MyBase.New()
        InitClass()
        Dim schemaChangedHandler As New System.ComponentModel.CollectionChangeEventHandler(AddressOf SchemaChanged)
        ' The same handler watches both Tables and Relations, so any removal makes the cached
        ' table field look the table up again.
        AddHandler Tables.CollectionChanged, schemaChangedHandler
        AddHandler Relations.CollectionChanged, schemaChangedHandler
    End Sub

    ''' <summary>
    ''' �R���X�g���N�^�F���p
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()
        ' The serialized info holds the schema as an XML string under the key "XmlSchema". A
        ' missing schema sends construction down the plain InitClass path instead.
        Dim schema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
        If schema IsNot Nothing Then
            ' The schema is first loaded into an untyped DataSet so the typed table can be built
            ' from it and its settings copied across.
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(schema)))
            If ds.Tables("C_ZaiSeizoGenkaMeisai") IsNot Nothing Then
                ' Wraps the untyped table in the typed class, which copies only the table name and
                ' table-level settings. The columns arrive later through Merge.
                Me.Tables.Add(New C_ZaiSeizoGenkaMeisaiDataTable(ds.Tables("C_ZaiSeizoGenkaMeisai")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add brings in the columns and constraints the typed
            ' table still lacks. It must come before InitVars, which resolves the column fields by
            ' name.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            InitClass()
        End If
        ' The row data is read into the schema set up above, and only then are the SchemaChanged
        ' handlers attached, as in the parameterless constructor.
        GetSerializationData(info, context)
        Dim schemaChangedHandler As New System.ComponentModel.CollectionChangeEventHandler(AddressOf SchemaChanged)
        AddHandler Tables.CollectionChanged, schemaChangedHandler
        AddHandler Relations.CollectionChanged, schemaChangedHandler
    End Sub

    ''' <summary>
    ''' �e�[�u���F���f�[�^
    ''' </summary>
    <Browsable(False), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property C_ZaiSeizoGenkaMeisai() As C_ZaiSeizoGenkaMeisaiDataTable
        Get
            ' Returns the field cached by InitVars or InitClass, not a fresh lookup. It stays
            ' current only because SchemaChanged calls InitVars on removal.
            Return Me.tableC_ZaiSeizoGenkaMeisai
        End Get
    End Property

    ''' <summary>
    ''' DataSet�̓��e���f�[�^�x�[�X�Ɣ�r
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        ' The base Clone copies the schema into a new instance of this class. InitVars then
        ' rebinds that instance's cached table field to its own table.
        Dim cln As CZaiSeizoGenkaMeisaiData = CType(MyBase.Clone(), CZaiSeizoGenkaMeisaiData)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Returning False keeps the Tables collection out of designer serialization.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returning False keeps the Relations collection out of designer serialization.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
        ' Reset clears the existing tables and data first, so the table is rebuilt from the
        ' incoming XML rather than added beside the old one.
        Me.Reset()
        Dim ds As New System.Data.DataSet
        ' The XML is read into an untyped DataSet, so the schema is whatever the reader supplies.
        ' The typed table is created only if a table with the expected name is present.
        ds.ReadXml(reader)
        If ds.Tables("C_ZaiSeizoGenkaMeisai") IsNot Nothing Then
            Me.Tables.Add(New C_ZaiSeizoGenkaMeisaiDataTable(ds.Tables("C_ZaiSeizoGenkaMeisai")))
        End If
        DataSetName = ds.DataSetName
        Prefix = ds.Prefix
        Me.Namespace = ds.Namespace
        Locale = ds.Locale
        CaseSensitive = ds.CaseSensitive
        EnforceConstraints = ds.EnforceConstraints
        ' As in the deserialization constructor, Merge adds the columns and rows, and InitVars
        ' then binds the cached fields to the merged table.
        Merge(ds, False, System.Data.MissingSchemaAction.Add)
        Me.InitVars()
    End Sub

    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        Dim stream As New System.IO.MemoryStream()
        ' Writes this DataSet's current schema, as produced by WriteXmlSchema, into memory.
        WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinds the stream, because after writing the position sits at the end and
        ' XmlSchema.Read would find nothing to read.
        stream.Position = 0
        Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
    End Function

    Friend Sub InitVars()
        ' Looks the table up by name and casts it to the typed class. If no such table exists, the
        ' field becomes Nothing and the column binding below is skipped.
        Me.tableC_ZaiSeizoGenkaMeisai = CType(MyBase.Tables("C_ZaiSeizoGenkaMeisai"), C_ZaiSeizoGenkaMeisaiDataTable)
        If Not (Me.tableC_ZaiSeizoGenkaMeisai Is Nothing) Then
            Me.tableC_ZaiSeizoGenkaMeisai.InitVars()
        End If
    End Sub

    Private Sub InitClass()
        DataSetName = "CZaiSeizoGenkaMeisaiData"
        Prefix = ""
        ' The locale is fixed to en-US and comparisons are case-insensitive, so string matching
        ' and sorting in this DataSet do not depend on the machine's culture.
        Locale = New System.Globalization.CultureInfo("en-US")
        CaseSensitive = False
        ' EnforceConstraints True makes the GyoRenban unique key active whenever rows are added or
        ' changed.
        EnforceConstraints = True

        tableC_ZaiSeizoGenkaMeisai = New C_ZaiSeizoGenkaMeisaiDataTable()
        Me.Tables.Add(tableC_ZaiSeizoGenkaMeisai)

    End Sub

    ''' <summary>
    ''' Returning False keeps the table property out of designer serialization.
    ''' </summary>
    Private Function ShouldSerializeC_ZaiSeizoGenkaMeisai() As Boolean
        Return False
    End Function

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals trigger a rebind, because a removed table would leave the cached field
        ' pointing at a table no longer in the set. Additions are followed by explicit InitVars
        ' calls where needed.
        If e.Action = System.ComponentModel.CollectionChangeAction.Remove Then
            InitVars()
        End If
    End Sub

    ''' <summary>
    ''' �X�L�[�}�F���f�[�^
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class C_ZaiSeizoGenkaMeisaiDataTable
        Inherits System.Data.DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' The column fields are bound either by InitClass, which creates them, or by InitVars,
        ''' which looks them up by name in an existing column collection.
        ''' </summary>
        Private columnGyoRenban As DataColumn
        Private columnGassanKbn As DataColumn
        Private columnName As DataColumn
        Private columnHasseiGaku As DataColumn
        Private columnRuikei As DataColumn

        Friend Sub New()
            ' The table name must match the name the outer class uses in InitVars and in its
            ' deserialization lookups.
            MyBase.New("C_ZaiSeizoGenkaMeisai")
            InitClass()
        End Sub

        ''' <summary>
        ''' Copy constructor used when rebuilding from a schema. It reads table.DataSet, so the
        ''' source table must belong to a DataSet. It creates no columns.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            ' CaseSensitive, Locale and Namespace are copied only where the source table differs
            ' from its DataSet, so otherwise they stay inherited from the DataSet this table
            ' joins.
            If table.CaseSensitive <> table.DataSet.CaseSensitive Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If table.Locale.ToString() <> table.DataSet.Locale.ToString() Then
                Me.Locale = table.Locale
            End If
            If table.Namespace <> table.DataSet.Namespace Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub

        <Browsable(False)> _
          Public ReadOnly Property Count() As Int32
            Get
                ' Counts every row in the Rows collection, including rows marked Deleted but not
                ' yet accepted.
                Return Me.Rows.Count
            End Get
        End Property

        Friend ReadOnly Property GyoRenbanColumn() As DataColumn
            Get
                Return Me.columnGyoRenban
            End Get
        End Property

        Friend ReadOnly Property GassanKbnColumn() As DataColumn
            Get
                Return Me.columnGassanKbn
            End Get
        End Property

        Friend ReadOnly Property NameColumn() As DataColumn
            Get
                Return Me.columnName
            End Get
        End Property

        Friend ReadOnly Property HasseiGakuColumn() As DataColumn
            Get
                Return Me.columnHasseiGaku
            End Get
        End Property

        Friend ReadOnly Property RuikeiColumn() As DataColumn
            Get
                Return Me.columnRuikei
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Int32) As C_ZaiSeizoGenkaMeisaiRow
            Get
                ' A direct cast of the row at the given position, so an index outside 0 to Count-1
                ' fails in the Rows collection.
                Return CType(Me.Rows(index), C_ZaiSeizoGenkaMeisaiRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed counterparts of the DataTable row events. They are raised only from the On…
        ''' overrides below.
        ''' </summary>
        Public Event C_ZaiSeizoGenkaMeisaiRowChanged As C_ZaiSeizoGenkaMeisaiRowChangeEventHandler

        Public Event C_ZaiSeizoGenkaMeisaiRowChanging As C_ZaiSeizoGenkaMeisaiRowChangeEventHandler
        Public Event C_ZaiSeizoGenkaMeisaiRowDeleted As C_ZaiSeizoGenkaMeisaiRowChangeEventHandler
        Public Event C_ZaiSeizoGenkaMeisaiRowDeleting As C_ZaiSeizoGenkaMeisaiRowChangeEventHandler

        Public Overloads Sub AddC_ZaiSeizoGenkaMeisaiRow(ByVal row As C_ZaiSeizoGenkaMeisaiRow)
            ' A row with a duplicate or null GyoRenban is rejected by the key constraint defined
            ' in InitClass.
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddC_ZaiSeizoGenkaMeisaiRow(ByVal GyoRenban As Int32, ByVal GassanKbn As String, ByVal Name As String, ByVal HasseiGaku As Decimal, ByVal Ruikei As Decimal) As C_ZaiSeizoGenkaMeisaiRow
            Dim rowC_ZaiSeizoGenkaMeisaiRow As C_ZaiSeizoGenkaMeisaiRow = CType(Me.NewRow(), C_ZaiSeizoGenkaMeisaiRow)
            ' The array order must follow the column order set in InitClass: GyoRenban, GassanKbn,
            ' Name, HasseiGaku, Ruikei. For example, (1, "A", "X", 100D, 100D) fills the columns
            ' in that order.
            rowC_ZaiSeizoGenkaMeisaiRow.ItemArray = New Object() {GyoRenban, GassanKbn, Name, HasseiGaku, Ruikei}
            Me.Rows.Add(rowC_ZaiSeizoGenkaMeisaiRow)
            Return rowC_ZaiSeizoGenkaMeisaiRow
        End Function

        Public Function FindByGyoRenban(ByVal GyoRenban As Int32) As C_ZaiSeizoGenkaMeisaiRow
            ' Rows.Find needs a primary key, which the UniqueConstraint in InitClass provides. It
            ' returns Nothing when no row has the given GyoRenban.
            Return CType(Me.Rows.Find(New Object() {GyoRenban}), C_ZaiSeizoGenkaMeisaiRow)
        End Function

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Enumerates the Rows collection, so For Each over the table yields DataRow items that
            ' callers cast to the typed row.
            Return Me.Rows.GetEnumerator()
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As C_ZaiSeizoGenkaMeisaiDataTable = CType(MyBase.Clone(), C_ZaiSeizoGenkaMeisaiDataTable)
            ' The base Clone builds the copy through CreateInstance. InitVars then binds the
            ' copy's column fields to its own columns by name.
            cln.InitVars()
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            ' The base class calls this when it needs a new empty table, for example while
            ' cloning, so copies stay of the typed class.
            Return New C_ZaiSeizoGenkaMeisaiDataTable()
        End Function

        Friend Sub InitVars()
            ' Columns are matched by name. A schema lacking one of these names leaves that field
            ' Nothing, and the row property using it then fails.
            Me.columnGyoRenban = MyBase.Columns("GyoRenban")
            Me.columnGassanKbn = MyBase.Columns("GassanKbn")
            Me.columnName = MyBase.Columns("Name")
            Me.columnHasseiGaku = MyBase.Columns("HasseiGaku")
            Me.columnRuikei = MyBase.Columns("Ruikei")
        End Sub

        Private Sub InitClass()
            Me.columnGyoRenban = New DataColumn("GyoRenban", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoRenban)
            Me.columnGassanKbn = New DataColumn("GassanKbn", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGassanKbn)
            Me.columnName = New DataColumn("Name", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnHasseiGaku = New DataColumn("HasseiGaku", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiGaku)
            Me.columnRuikei = New DataColumn("Ruikei", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuikei)

            ' The True argument makes GyoRenban the table's primary key, which FindByGyoRenban
            ' depends on.
            Me.Constraints.Add(New UniqueConstraint("CZaiSeizoGenkaMeisaiDataKey1", New DataColumn() {Me.columnGyoRenban}, True))
            ' GyoRenban may not be null, which is why the row class has no IsGyoRenbanNull or
            ' SetGyoRenbanNull pair.
            Me.columnGyoRenban.AllowDBNull = False
            Me.columnGyoRenban.Unique = True

        End Sub

        Public Function NewC_ZaiSeizoGenkaMeisaiRow() As C_ZaiSeizoGenkaMeisaiRow
            ' NewRow creates the row through NewRowFromBuilder, so the cast succeeds. The row is
            ' detached until it is added.
            Return CType(Me.NewRow(), C_ZaiSeizoGenkaMeisaiRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Makes every row created by this table an instance of the typed row class.
            Return New C_ZaiSeizoGenkaMeisaiRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            ' Reports the typed row class to the DataTable base so that the rows it creates match
            ' the one made in NewRowFromBuilder.
            Return GetType(C_ZaiSeizoGenkaMeisaiRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first, so ordinary RowChanged listeners are notified before
            ' the typed event.
            MyBase.OnRowChanged(e)
            ' The typed event is raised only when a handler is attached, to avoid building an
            ' argument object nobody receives.
            If (Not (Me.C_ZaiSeizoGenkaMeisaiRowChangedEvent) Is Nothing) Then
                RaiseEvent C_ZaiSeizoGenkaMeisaiRowChanged(Me, New C_ZaiSeizoGenkaMeisaiRowChangeEvent(CType(e.Row, C_ZaiSeizoGenkaMeisaiRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' Same pattern before a change is applied. An exception thrown by a handler here
            ' propagates out of the change, as with the base event.
            If (Not (Me.C_ZaiSeizoGenkaMeisaiRowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiSeizoGenkaMeisaiRowChanging(Me, New C_ZaiSeizoGenkaMeisaiRowChangeEvent(CType(e.Row, C_ZaiSeizoGenkaMeisaiRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' Raised after deletion, when the row's current values can no longer be read.
            If (Not (Me.C_ZaiSeizoGenkaMeisaiRowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiSeizoGenkaMeisaiRowDeleted(Me, New C_ZaiSeizoGenkaMeisaiRowChangeEvent(CType(e.Row, C_ZaiSeizoGenkaMeisaiRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' Raised before deletion, while the row's values are still readable.
            If (Not (Me.C_ZaiSeizoGenkaMeisaiRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiSeizoGenkaMeisaiRowDeleting(Me, New C_ZaiSeizoGenkaMeisaiRowChangeEvent(CType(e.Row, C_ZaiSeizoGenkaMeisaiRow), e.Action))
            End If
        End Sub

        Public Sub RemoveC_ZaiSeizoGenkaMeisaiRow(ByVal row As C_ZaiSeizoGenkaMeisaiRow)
            ' Removes the row from the collection outright rather than marking it Deleted, so no
            ' deletion is kept for later change tracking.
            Me.Rows.Remove(row)
        End Sub

    End Class

    ''' <summary>
    ''' �X�L�[�}�F���f�[�^�s
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class C_ZaiSeizoGenkaMeisaiRow
        Inherits System.Data.DataRow

        ''' <summary>
        ''' Cached typed parent table, used to reach its column objects from every property.
        ''' </summary>
        Private tableC_ZaiSeizoGenkaMeisai As C_ZaiSeizoGenkaMeisaiDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)

            MyBase.New(rb)
            ' The builder has already attached the row to its table, so the cast here always sees
            ' the typed table that created it.
            Me.tableC_ZaiSeizoGenkaMeisai = CType(Me.Table, C_ZaiSeizoGenkaMeisaiDataTable)

        End Sub

        ''' <summary>
        ''' The N-prefixed properties read and write the raw cell as Object, so DBNull is returned
        ''' and accepted unchanged.
        ''' </summary>
        Public Property NGyoRenban As Object
            Get
                Return Me(Me.tableC_ZaiSeizoGenkaMeisai.GyoRenbanColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiSeizoGenkaMeisai.GyoRenbanColumn.ColumnName) = value
            End Set
        End Property
        Public Property GyoRenban() As Int32
            Get
                ' Unlike the string and Decimal getters, this one has no InvalidCastException
                ' handler, so any exception from NullReplace.NInt passes through as is.
                Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiSeizoGenkaMeisai.GyoRenbanColumn.ColumnName))
            End Get
            Set(ByVal value As Int32)
                Me(Me.tableC_ZaiSeizoGenkaMeisai.GyoRenbanColumn.ColumnName) = value
            End Set
        End Property
        Public Property NGassanKbn As Object
            Get
                Return Me(Me.tableC_ZaiSeizoGenkaMeisai.GassanKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiSeizoGenkaMeisai.GassanKbnColumn.ColumnName) = value
            End Set
        End Property
        Public Property GassanKbn() As String
            Get
                Try
                    ' The raw cell goes through NullReplace.NStr. An InvalidCastException it
                    ' raises is rewrapped as StrongTypingException with the original as inner
                    ' exception.
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiSeizoGenkaMeisai.GassanKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiSeizoGenkaMeisai.GassanKbnColumn.ColumnName) = value
            End Set
        End Property
        Public Property NName As Object
            Get
                Return Me(Me.tableC_ZaiSeizoGenkaMeisai.NameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiSeizoGenkaMeisai.NameColumn.ColumnName) = value
            End Set
        End Property
        Public Property Name() As String
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiSeizoGenkaMeisai.NameColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiSeizoGenkaMeisai.NameColumn.ColumnName) = value
            End Set
        End Property
        Public Property NHasseiGaku As Object
            Get
                Return Me(Me.tableC_ZaiSeizoGenkaMeisai.HasseiGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiSeizoGenkaMeisai.HasseiGakuColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Amount accessor. Its null handling comes from NullReplace.NDec, and the value written is
        ''' stored as a Decimal cell.
        ''' </summary>
        Public Property HasseiGaku() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiSeizoGenkaMeisai.HasseiGakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiSeizoGenkaMeisai.HasseiGakuColumn.ColumnName) = value
            End Set
        End Property
        Public Property NRuikei As Object
            Get
                Return Me(Me.tableC_ZaiSeizoGenkaMeisai.RuikeiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiSeizoGenkaMeisai.RuikeiColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Same read and write path as HasseiGaku, applied to the Ruikei column.
        ''' </summary>
        Public Property Ruikei() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiSeizoGenkaMeisai.RuikeiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiSeizoGenkaMeisai.RuikeiColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsGassanKbnNull() As Boolean

            ' Each IsNull check tests the cell by the cached column's name, matching how the
            ' properties read it.
            Return Me.IsNull(Me.tableC_ZaiSeizoGenkaMeisai.GassanKbnColumn.ColumnName)

        End Function

        Public Sub SetGassanKbnNull()

            ' Writing DBNull marks the cell null. This is allowed for this column because only
            ' GyoRenban is non-nullable.
            Me(Me.tableC_ZaiSeizoGenkaMeisai.GassanKbnColumn.ColumnName) = System.Convert.DBNull

        End Sub

        Public Function IsNameNull() As Boolean

            Return Me.IsNull(Me.tableC_ZaiSeizoGenkaMeisai.NameColumn.ColumnName)

        End Function

        Public Sub SetNameNull()

            Me(Me.tableC_ZaiSeizoGenkaMeisai.NameColumn.ColumnName) = System.Convert.DBNull

        End Sub

        Public Function IsHasseiGakuNull() As Boolean

            Return Me.IsNull(Me.tableC_ZaiSeizoGenkaMeisai.HasseiGakuColumn.ColumnName)

        End Function

        Public Sub SetHasseiGakuNull()

            Me(Me.tableC_ZaiSeizoGenkaMeisai.HasseiGakuColumn.ColumnName) = System.Convert.DBNull

        End Sub

        Public Function IsRuikeiNull() As Boolean

            Return Me.IsNull(Me.tableC_ZaiSeizoGenkaMeisai.RuikeiColumn.ColumnName)

        End Function

        Public Sub SetRuikeiNull()

            Me(Me.tableC_ZaiSeizoGenkaMeisai.RuikeiColumn.ColumnName) = System.Convert.DBNull

        End Sub

    End Class

    ''' <summary>
    ''' �X�L�[�}�F���f�[�^�s�C�x���g
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class C_ZaiSeizoGenkaMeisaiRowChangeEvent
        Inherits EventArgs

        ''' <summary>
        ''' The row and action are fixed at construction and exposed read-only, so a handler cannot
        ''' redirect the event to another row.
        ''' </summary>
        Private eventRow As C_ZaiSeizoGenkaMeisaiRow
        Private eventAction As DataRowAction

        Public Sub New(ByVal row As C_ZaiSeizoGenkaMeisaiRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As C_ZaiSeizoGenkaMeisaiRow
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
    ''' Signature shared by the four typed row events. The sender is the table that raised the
    ''' event.
    ''' </summary>
    Public Delegate Sub C_ZaiSeizoGenkaMeisaiRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiSeizoGenkaMeisaiRowChangeEvent)

End Class
