' Defines a typed DataSet with one table, C_ZaiHikiatekinMeisai, which has six columns and a
' primary key on the integer GyoRenban. The nested table class builds or binds those columns, and
' its NewRowFromBuilder makes every row a C_ZaiHikiatekinMeisaiRow. Each row property finds its
' cell through the column fields cached on the owning table. The dataset caches its table in a
' field that InitVars rebinds after deserialization, XML reading, cloning and any removal from the
' Tables or Relations collections. Changes to rows are re-raised as typed events that carry a
' C_ZaiHikiatekinMeisaiRowChangeEvent.
Option Explicit On
Option Strict On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' Only one DataTable is expected in Tables. Code inside this class looks it up by the name
''' "C_ZaiHikiatekinMeisai", so renaming the table breaks InitVars and the XML and deserialization
''' paths.
''' </summary>
<Serializable(), DebuggerStepThrough(), _
Global.System.ComponentModel.ToolboxItem(True), _
Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class CZaiHikiatekinMeisaiData
    Inherits DataSet

    ''' <summary>
    ''' InitClass assigns this value to DataSetName, so a dataset built by the default constructor
    ''' carries it as its name.
    ''' </summary>
    Public Const TypeDataSetId As String = "CZaiHikiatekinMeisaiData"

    ''' <summary>
    ''' Cached typed reference to the table. InitClass sets it for a new instance, and InitVars
    ''' refreshes it from Tables. It is Nothing when the schema being loaded has no table of that
    ''' name.
    ''' </summary>
    Private tableC_ZaiHikiatekinMeisai As C_ZaiHikiatekinMeisaiDataTable

    Public Sub New()
        MyBase.New()
        ' InitClass builds the schema before the handlers are attached. SchemaChanged only reacts
        ' to Remove actions, so adding the table would not rebind anything anyway.
        InitClass()
        Dim schemaChangedHandler As ComponentModel.CollectionChangeEventHandler = _
            AddressOf SchemaChanged
        AddHandler Tables.CollectionChanged, schemaChangedHandler
        AddHandler Relations.CollectionChanged, schemaChangedHandler
    End Sub

    ''' <summary>
    ''' Deserialization constructor. When an "XmlSchema" entry is present, the schema is rebuilt
    ''' from it. Otherwise the default schema from InitClass is used. In both cases
    ''' GetSerializationData then loads the row data into that schema.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New()
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
        If Not (Nothing Is strSchema) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The typed table created here copies only table-level settings and has no columns
            ' yet. Its columns and constraints arrive through the Merge below, which adds missing
            ' schema to the existing table of the same name.
            If Not (Nothing Is ds.Tables("C_ZaiHikiatekinMeisai")) Then Tables.Add(New C_ZaiHikiatekinMeisaiDataTable(ds.Tables("C_ZaiHikiatekinMeisai")))
            DataSetName = ds.DataSetName
            Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Locale = ds.Locale
            CaseSensitive = ds.CaseSensitive
            EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add is what creates the columns and key on the typed table. With
            ' preserveChanges False, the incoming values overwrite any existing ones.
            Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' This must run after Merge, because the columns that InitVars binds by name exist
            ' only from this point on.
            InitVars()
        Else
            InitClass()
        End If
        ' Reads the serialized rows into the schema set up above. This needs the columns to be in
        ' place first.
        MyBase.GetSerializationData(info, context)
        Dim schemaChangedHandler As ComponentModel.CollectionChangeEventHandler = _
            AddressOf SchemaChanged
        AddHandler Tables.CollectionChanged, schemaChangedHandler
        AddHandler Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <ComponentModel.Browsable(False), _
     ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property C_ZaiHikiatekinMeisai() As C_ZaiHikiatekinMeisaiDataTable
        Get
            ' This can return Nothing when a deserialized or XML-read schema did not contain a
            ' table with this name.
            Return Me.tableC_ZaiHikiatekinMeisai
        End Get
    End Property

    ''' <summary>
    ''' After the base clone, the cached table field is rebound so that it points at the clone's own
    ''' table rather than at nothing or at another instance's table.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As CZaiHikiatekinMeisaiData = CType(MyBase.Clone, CZaiHikiatekinMeisaiData)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Tables are created by InitClass or restored through the schema paths, so they are not
    ''' written out separately.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Reset empties the dataset before loading. The XML is first read, with both schema and data,
    ''' into a plain DataSet. Then the same wrap, copy, Merge and InitVars sequence as the
    ''' deserialization constructor runs, so the rows arrive through Merge.
    ''' </summary>
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As XmlReader)
        Reset()
        Dim ds As DataSet = New DataSet()
        ds.ReadXml(reader)
        If Not (Nothing Is ds.Tables("C_ZaiHikiatekinMeisai")) Then Me.Tables.Add(New C_ZaiHikiatekinMeisaiDataTable(ds.Tables("C_ZaiHikiatekinMeisai")))
        Me.DataSetName = ds.DataSetName
        Me.Prefix = ds.Prefix
        Me.Namespace = ds.Namespace
        Me.Locale = ds.Locale
        Me.CaseSensitive = ds.CaseSensitive
        Me.EnforceConstraints = ds.EnforceConstraints
        Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
        Me.InitVars()
    End Sub

    ''' <summary>
    ''' Writes this dataset's schema to memory and parses it back as an XmlSchema.
    ''' </summary>
    Protected Overrides Function GetSchemaSerializable() As XmlSchema
        Dim stream As New System.IO.MemoryStream()
        WriteXmlSchema(New XmlTextWriter(stream, Nothing))
        ' The stream is rewound before reading because writing leaves the position at the end, and
        ' the reader would otherwise see no content.
        stream.Position = 0
        Return XmlSchema.Read(New XmlTextReader(stream), Nothing)
    End Function

    ''' <summary>
    ''' If no table with this name exists, the lookup gives Nothing, the field becomes Nothing and
    ''' column binding is skipped. If the table exists but is not the typed class, CType throws
    ''' InvalidCastException.
    ''' </summary>
    Friend Sub InitVars()
        Me.tableC_ZaiHikiatekinMeisai = CType(Me.Tables("C_ZaiHikiatekinMeisai"), C_ZaiHikiatekinMeisaiDataTable)
        If Not (Me.tableC_ZaiHikiatekinMeisai Is Nothing) Then Me.tableC_ZaiHikiatekinMeisai.InitVars()
    End Sub

    ''' <summary>
    ''' Sets fixed dataset defaults and creates the single typed table. Because EnforceConstraints
    ''' is True, the unique key on GyoRenban is checked whenever rows are added or changed.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = CZaiHikiatekinMeisaiData.TypeDataSetId
        Me.Prefix = ""
        Me.Locale = New System.Globalization.CultureInfo("en-US")
        Me.CaseSensitive = False
        Me.EnforceConstraints = True
        Me.tableC_ZaiHikiatekinMeisai = New C_ZaiHikiatekinMeisaiDataTable()
        Me.Tables.Add(Me.tableC_ZaiHikiatekinMeisai)
    End Sub

    ''' <summary>
    ''' Returns False so the C_ZaiHikiatekinMeisai property is not written out as a separate
    ''' serialized value.
    ''' </summary>
    Private Function ShouldSerializeC_ZaiHikiatekinMeisai() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Removing a table or relation can leave the cached table field stale, so only Remove actions
    ''' trigger a rebind. Add and Refresh actions are ignored.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As ComponentModel.CollectionChangeEventArgs)
        If (e.Action = ComponentModel.CollectionChangeAction.Remove) Then Me.InitVars()
    End Sub

    ''' <summary>
    ''' Typed table. Its enumerator yields the untyped Rows collection, but every row in it is a
    ''' C_ZaiHikiatekinMeisaiRow because of NewRowFromBuilder.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class C_ZaiHikiatekinMeisaiDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' These column fields are set either by InitClass when the table is new or by InitVars
        ''' when the columns already exist. The row properties depend on them being non-Nothing.
        ''' </summary>
        Private columnGyoRenban As DataColumn
        Private columnGassanKbn As System.Data.DataColumn
        Private columnName As System.Data.DataColumn
        Private columnRuikeiGaku As System.Data.DataColumn
        Private columnKessanShuseiGaku As System.Data.DataColumn
        Private columnShuseigoSonekiKeisanSho As System.Data.DataColumn


        Friend Sub New()
            MyBase.New("C_ZaiHikiatekinMeisai")
            Me.InitClass()
        End Sub

        ''' <summary>
        ''' Copies CaseSensitive, Locale and Namespace only when they differ from the source
        ''' dataset's values, so otherwise the table keeps following its own dataset. This needs
        ''' table.DataSet to be set. It adds no columns, so the column fields stay Nothing until
        ''' InitVars runs.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then Me.CaseSensitive = table.CaseSensitive
            If (table.Locale.ToString() <> table.DataSet.Locale.ToString()) Then Me.Locale = table.Locale
            If (table.Namespace <> table.DataSet.Namespace) Then Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub

        <ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Friend ReadOnly Property GyoRenbanColumn() As DataColumn
            Get
                Return Me.columnGyoRenban
            End Get
        End Property

        Friend ReadOnly Property GassanKbnColumn() As System.Data.DataColumn
            Get
                Return Me.columnGassanKbn
            End Get
        End Property

        Friend ReadOnly Property NameColumn() As System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property

        Friend ReadOnly Property RuikeiGakuColumn() As System.Data.DataColumn
            Get
                Return Me.columnRuikeiGaku
            End Get
        End Property

        Friend ReadOnly Property KessanShuseiGakuColumn() As System.Data.DataColumn
            Get
                Return Me.columnKessanShuseiGaku
            End Get
        End Property

        Friend ReadOnly Property ShuseigoSonekiKeisanShoColumn() As System.Data.DataColumn
            Get
                Return Me.columnShuseigoSonekiKeisanSho
            End Get
        End Property

        ''' <summary>
        ''' An index outside 0 to Count - 1 throws from the Rows collection.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As C_ZaiHikiatekinMeisaiRow
            Get
                Return CType(Me.Rows(index), C_ZaiHikiatekinMeisaiRow)
            End Get
        End Property

        ''' <summary>
        ''' Each event is raised right after the matching base DataTable handler runs, with the row
        ''' cast to the typed row class.
        ''' </summary>
        Public Event C_ZaiHikiatekinMeisaiRowChanged As C_ZaiHikiatekinMeisaiRowChangeEventHandler
        Public Event C_ZaiHikiatekinMeisaiRowChanging As C_ZaiHikiatekinMeisaiRowChangeEventHandler
        Public Event C_ZaiHikiatekinMeisaiRowDeleted As C_ZaiHikiatekinMeisaiRowChangeEventHandler
        Public Event C_ZaiHikiatekinMeisaiRowDeleting As C_ZaiHikiatekinMeisaiRowChangeEventHandler

        ''' <summary>
        ''' The row must have been created by this table and not yet added. A duplicate or missing
        ''' GyoRenban makes Rows.Add throw.
        ''' </summary>
        Overloads Sub AddC_ZaiHikiatekinMeisaiRow(ByVal row As C_ZaiHikiatekinMeisaiRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' The array order must match the column order fixed in InitClass. For example, (3, "A",
        ''' "x", 100, 5, 105) fills GyoRenban=3 through ShuseigoSonekiKeisanSho=105. If a row with
        ''' GyoRenban 3 already exists, Rows.Add throws a ConstraintException and no row is
        ''' returned.
        ''' </summary>
        Overloads Function AddC_ZaiHikiatekinMeisaiRow(ByVal GyoRenban As Integer, ByVal GassanKbn As String, ByVal Name As String, ByVal RuikeiGaku As Decimal, ByVal KessanShuseiGaku As Decimal, ByVal ShuseigoSonekiKeisanSho As Decimal) As C_ZaiHikiatekinMeisaiRow
            Dim rowC_ZaiHikiatekinMeisaiRow As C_ZaiHikiatekinMeisaiRow = CType(Me.NewRow, C_ZaiHikiatekinMeisaiRow)
            With rowC_ZaiHikiatekinMeisaiRow
                .ItemArray = New Object() {GyoRenban, GassanKbn, Name, RuikeiGaku, KessanShuseiGaku, ShuseigoSonekiKeisanSho}
            End With
            Me.Rows.Add(rowC_ZaiHikiatekinMeisaiRow)
            Return rowC_ZaiHikiatekinMeisaiRow
        End Function

        ''' <summary>
        ''' Looks up a row by the primary key set in InitClass, or by the key merged in from a
        ''' loaded schema. For example, FindByGyoRenban(5) returns the row whose GyoRenban is 5, or
        ''' Nothing if there is none.
        ''' </summary>
        Public Function FindByGyoRenban(ByVal GyoRenban As Integer) As C_ZaiHikiatekinMeisaiRow

            Return CType(Me.Rows.Find(New Object() {GyoRenban}), C_ZaiHikiatekinMeisaiRow)
        End Function

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' Like the dataset's Clone, this rebinds the cached column fields so that they point at
        ''' the copy's own columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As CZaiHikiatekinMeisaiData.C_ZaiHikiatekinMeisaiDataTable = _
                CType(MyBase.Clone(), CZaiHikiatekinMeisaiData.C_ZaiHikiatekinMeisaiDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The base class uses this to create new instances, so clones and copies made through it
        ''' are again of this typed class.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable
            Return New C_ZaiHikiatekinMeisaiDataTable()
        End Function

        ''' <summary>
        ''' Binds each cached column by name. A column missing from a loaded schema leaves its field
        ''' Nothing, and any row property that uses it then fails.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnGyoRenban = MyBase.Columns("GyoRenban")
            Me.columnGassanKbn = MyBase.Columns("GassanKbn")
            Me.columnName = MyBase.Columns("Name")
            Me.columnRuikeiGaku = MyBase.Columns("RuikeiGaku")
            Me.columnKessanShuseiGaku = MyBase.Columns("KessanShuseiGaku")
            Me.columnShuseigoSonekiKeisanSho = MyBase.Columns("ShuseigoSonekiKeisanSho")
        End Sub

        ''' <summary>
        ''' The order in which columns are added fixes their positions, which the ItemArray in
        ''' AddC_ZaiHikiatekinMeisaiRow relies on. The UniqueConstraint is created as the primary
        ''' key, and that is what makes Rows.Find work.
        ''' </summary>
        Private Sub InitClass()
            Me.columnGyoRenban = New DataColumn("GyoRenban", GetType(System.Int32), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoRenban)
            Me.columnGassanKbn = New DataColumn("GassanKbn", GetType(System.String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnGassanKbn)
            Me.columnName = New DataColumn("Name", GetType(System.String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnRuikeiGaku = New DataColumn("RuikeiGaku", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnRuikeiGaku)
            Me.columnKessanShuseiGaku = New DataColumn("KessanShuseiGaku", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnKessanShuseiGaku)
            Me.columnShuseigoSonekiKeisanSho = New DataColumn("ShuseigoSonekiKeisanSho", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnShuseigoSonekiKeisanSho)
            Me.Constraints.Add(New UniqueConstraint("CZaiHikiatekinMeisaiDataKey1", New DataColumn() {Me.columnGyoRenban}, True))
            ' A row whose GyoRenban is left unset cannot be added, because nulls are rejected in
            ' the key column.
            Me.columnGyoRenban.AllowDBNull = False
            Me.columnGyoRenban.Unique = True
        End Sub

        ''' <summary>
        ''' The new row is detached until it is passed to AddC_ZaiHikiatekinMeisaiRow or Rows.Add.
        ''' </summary>
        Public Function NewC_ZaiHikiatekinMeisaiRow() As C_ZaiHikiatekinMeisaiRow
            Return CType(Me.NewRow(), C_ZaiHikiatekinMeisaiRow)
        End Function

        ''' <summary>
        ''' This override is what makes every row of this table a C_ZaiHikiatekinMeisaiRow, and so
        ''' lets the typed casts in Item, Find and the event handlers succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New C_ZaiHikiatekinMeisaiRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(C_ZaiHikiatekinMeisaiRow)
        End Function

        ''' <summary>
        ''' Base handling runs first so that the plain RowChanged subscribers are notified before
        ''' the typed event is raised.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent C_ZaiHikiatekinMeisaiRowChanged(Me, New C_ZaiHikiatekinMeisaiRowChangeEvent(CType(e.Row, C_ZaiHikiatekinMeisaiRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent C_ZaiHikiatekinMeisaiRowChanging(Me, New C_ZaiHikiatekinMeisaiRowChangeEvent(CType(e.Row, C_ZaiHikiatekinMeisaiRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent C_ZaiHikiatekinMeisaiRowDeleted(Me, New C_ZaiHikiatekinMeisaiRowChangeEvent(CType(e.Row, C_ZaiHikiatekinMeisaiRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent C_ZaiHikiatekinMeisaiRowDeleting(Me, New C_ZaiHikiatekinMeisaiRowChangeEvent(CType(e.Row, C_ZaiHikiatekinMeisaiRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out of the table entirely, rather than marking it deleted and
        ''' keeping it until changes are accepted.
        ''' </summary>
        Public Sub RemoveC_ZaiHikiatekinMeisaiRow(ByVal row As C_ZaiHikiatekinMeisaiRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    <DebuggerStepThrough()> _
    Public Class C_ZaiHikiatekinMeisaiRow
        Inherits DataRow

        ''' <summary>
        ''' Captured once, when the row is built, from the table that created it. All typed
        ''' properties resolve their columns through this reference.
        ''' </summary>
        Private tableC_ZaiHikiatekinMeisai As C_ZaiHikiatekinMeisaiDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiHikiatekinMeisai = CType(Table, C_ZaiHikiatekinMeisaiDataTable)
        End Sub

        ''' <summary>
        ''' The N-prefixed properties read and write the raw cell as Object. DBNull comes back
        ''' unchanged and can be assigned directly.
        ''' </summary>
        Public Property NGyoRenban() As Object
            Get
                Return Me(Me.tableC_ZaiHikiatekinMeisai.GyoRenbanColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiHikiatekinMeisai.GyoRenbanColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' The raw cell passes through NullReplace.NInt. Unlike the other typed getters, any
        ''' exception from this call is not wrapped in a StrongTypingException.
        ''' </summary>
        Public Property GyoRenban() As Integer
            Get
                Return NullReplace.NInt(Me(Me.tableC_ZaiHikiatekinMeisai.GyoRenbanColumn.ColumnName))
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableC_ZaiHikiatekinMeisai.GyoRenbanColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NGassanKbn() As Object
            Get
                Return Me(Me.tableC_ZaiHikiatekinMeisai.GassanKbnColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiHikiatekinMeisai.GassanKbnColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' An InvalidCastException from NullReplace.NStr is rethrown as a StrongTypingException
        ''' that keeps the original as its inner exception. The other typed getters below follow the
        ''' same pattern.
        ''' </summary>
        Public Property GassanKbn() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiHikiatekinMeisai.GassanKbnColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableC_ZaiHikiatekinMeisai.GassanKbnColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NName() As Object
            Get
                Return Me(Me.tableC_ZaiHikiatekinMeisai.NameColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiHikiatekinMeisai.NameColumn.ColumnName) = Value
            End Set
        End Property

        Public Property Name() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiHikiatekinMeisai.NameColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableC_ZaiHikiatekinMeisai.NameColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NRuikeiGaku() As Object
            Get
                Return Me(Me.tableC_ZaiHikiatekinMeisai.RuikeiGakuColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiHikiatekinMeisai.RuikeiGakuColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Assigning a Decimal stores it as is. Use SetRuikeiGakuNull to store DBNull instead.
        ''' </summary>
        Public Property RuikeiGaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiHikiatekinMeisai.RuikeiGakuColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiHikiatekinMeisai.RuikeiGakuColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NKessanShuseiGaku() As Object
            Get
                Return Me(Me.tableC_ZaiHikiatekinMeisai.KessanShuseiGakuColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiHikiatekinMeisai.KessanShuseiGakuColumn.ColumnName) = Value
            End Set
        End Property

        Public Property KessanShuseiGaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiHikiatekinMeisai.KessanShuseiGakuColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiHikiatekinMeisai.KessanShuseiGakuColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NShuseigoSonekiKeisanSho() As Object
            Get
                Return Me(Me.tableC_ZaiHikiatekinMeisai.ShuseigoSonekiKeisanShoColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiHikiatekinMeisai.ShuseigoSonekiKeisanShoColumn.ColumnName) = Value
            End Set
        End Property

        Public Property ShuseigoSonekiKeisanSho() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiHikiatekinMeisai.ShuseigoSonekiKeisanShoColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiHikiatekinMeisai.ShuseigoSonekiKeisanShoColumn.ColumnName) = Value
            End Set
        End Property


        ''' <summary>
        ''' These Is*Null checks test the stored cell directly, without going through NullReplace,
        ''' so they show whether a typed getter is reading a null cell.
        ''' </summary>
        Public Function IsGassanKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiHikiatekinMeisai.GassanKbnColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull in the cell. No such method exists for GyoRenban, whose column rejects
        ''' nulls.
        ''' </summary>
        Public Sub SetGassanKbnNull()
            Me(Me.tableC_ZaiHikiatekinMeisai.GassanKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiHikiatekinMeisai.NameColumn.ColumnName)
        End Function

        Public Sub SetNameNull()
            Me(Me.tableC_ZaiHikiatekinMeisai.NameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRuikeiGakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiHikiatekinMeisai.RuikeiGakuColumn.ColumnName)
        End Function

        Public Sub SetRuikeiGakuNull()
            Me(Me.tableC_ZaiHikiatekinMeisai.RuikeiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKessanShuseiGakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiHikiatekinMeisai.KessanShuseiGakuColumn.ColumnName)
        End Function

        Public Sub SetKessanShuseiGakuNull()
            Me(Me.tableC_ZaiHikiatekinMeisai.KessanShuseiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsShuseigoSonekiKeisanShoNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiHikiatekinMeisai.ShuseigoSonekiKeisanShoColumn.ColumnName)
        End Function

        Public Sub SetShuseigoSonekiKeisanShoNull()
            Me(Me.tableC_ZaiHikiatekinMeisai.ShuseigoSonekiKeisanShoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Carries the row and action for the typed events. Both are set only in the constructor and
    ''' are exposed read-only.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class C_ZaiHikiatekinMeisaiRowChangeEvent
        Inherits EventArgs

        Private eventRow As C_ZaiHikiatekinMeisaiRow
        Private eventAction As DataRowAction

        Public Sub New(ByVal row As C_ZaiHikiatekinMeisaiRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As C_ZaiHikiatekinMeisaiRow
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
    ''' Signature shared by all four typed row events. The sender is the table that raised the
    ''' event.
    ''' </summary>
    Public Delegate Sub C_ZaiHikiatekinMeisaiRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiHikiatekinMeisaiRowChangeEvent)

End Class
