' Defines a typed DataSet holding one table of detail rows: two integer key columns, two text
' columns and five decimal amount columns. The outer class builds or rebuilds the table, either
' from scratch, from serialized schema plus data, or from XML, and keeps a cached reference to it.
' The nested table class caches its columns, enforces a composite primary key, creates typed rows
' and raises typed row events. Row properties read and write cells by column name through that
' cached table. After any path that can replace tables or columns (clone, XML read, table
' removal), InitVars must run again so the cached references point at the live objects.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

Imports Jalnorex.Ixvorio.Framework.Library

<Serializable(), _
 System.ComponentModel.DesignerCategory("code"), _
 System.ComponentModel.ToolboxItem(True), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class CZaiShisanFusaiShirabeMeisaiData
    Inherits DataSet

    ''' <summary>
    ''' Used as the DataSetName in InitClass, so a freshly built instance carries this name until a
    ''' deserialized or XML-read schema overwrites it.
    ''' </summary>
    Public Const TypeDataSetId As String = "CZaiShisanFusaiShirabeMeisaiData"

    ''' <summary>
    ''' Cached reference to the single typed table, returned by the public property. It is refreshed
    ''' only by InitVars and InitClass, so it goes stale if the Tables collection changes without
    ''' one of them running.
    ''' </summary>
    Private tableC_ZaiShisanFusaiShirabeMeisai As C_ZaiShisanFusaiShirabeMeisaiDataTable

    ''' <summary>
    ''' Builds the schema directly, then hooks SchemaChanged. The handlers are attached after
    ''' InitClass, so adding the table during construction raises nothing here.
    ''' </summary>
    Public Sub New()

        InitClass()
        Dim schemaChangedDelegate As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Tables.CollectionChanged, schemaChangedDelegate
        AddHandler Relations.CollectionChanged, schemaChangedDelegate
    End Sub

    ''' <summary>
    ''' Deserialization constructor. When the stream carries an "XmlSchema" string, the schema is
    ''' rebuilt from it instead of from InitClass, so the saved names and settings win.
    ''' GetSerializationData then loads the row data in both branches. The handlers are attached
    ''' last, after the table set is final.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)

        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Not (strSchema) Is Nothing) Then
            Dim ds As System.Data.DataSet = New System.Data.DataSet
            ' The schema is parsed into a plain DataSet first, so that its table can be wrapped in
            ' the typed table class below.
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("C_ZaiShisanFusaiShirabeMeisai")) Is Nothing) Then
                ' The typed wrapper copies only table-level settings, not columns. The columns
                ' arrive later through Merge with MissingSchemaAction.Add.
                Tables.Add(New C_ZaiShisanFusaiShirabeMeisaiDataTable(ds.Tables("C_ZaiShisanFusaiShirabeMeisai")))
            End If
            DataSetName = ds.DataSetName
            Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Locale = ds.Locale
            CaseSensitive = ds.CaseSensitive
            EnforceConstraints = ds.EnforceConstraints
            ' The typed table already added under the same name receives the columns and rows. Any
            ' other tables in the schema are added as plain DataTables.
            Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Rebinds the cached table and column fields to the objects Merge has just filled.
            ' Without this call the column properties would return Nothing.
            InitVars()
        Else
            InitClass()
        End If
        GetSerializationData(info, context)

        Dim schemaChangedDelegate As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Tables.CollectionChanged, schemaChangedDelegate
        AddHandler Relations.CollectionChanged, schemaChangedDelegate
    End Sub

    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content), _
     System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property C_ZaiShisanFusaiShirabeMeisai() As C_ZaiShisanFusaiShirabeMeisaiDataTable
        Get
            Return Me.tableC_ZaiShisanFusaiShirabeMeisai
        End Get
    End Property

    ''' <summary>
    ''' The base clone can replace the tables of the new instance, so InitVars re-reads the table
    ''' and its columns from the clone. Otherwise the clone would keep references to discarded
    ''' objects.
    ''' </summary>
    Public Overrides Function Clone() As DataSet

        Dim cln As CZaiShisanFusaiShirabeMeisaiData = CType(MyBase.Clone, CZaiShisanFusaiShirabeMeisaiData)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Returning False stops designer code serialization from writing the Tables collection. The
    ''' typed constructor already creates the table.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean

        Return False
    End Function

    ''' <summary>
    ''' Same reasoning as ShouldSerializeTables, applied to the Relations collection, which this
    ''' schema leaves empty.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean

        Return False
    End Function

    ''' <summary>
    ''' Rebuilds the whole DataSet from XML. Reset clears existing tables first, so nothing from the
    ''' previous state survives. The XML is read into a plain DataSet, its table is wrapped in the
    ''' typed class, the dataset-level settings are copied, and Merge brings in columns and rows.
    ''' InitVars then binds the cached fields, following the same order as the schema branch of the
    ''' deserialization constructor.
    ''' </summary>
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As XmlReader)

        Me.Reset()
        Dim ds As System.Data.DataSet = New System.Data.DataSet
        ds.ReadXml(reader)
        If (Not (ds.Tables("C_ZaiShisanFusaiShirabeMeisai")) Is Nothing) Then
            Tables.Add(New C_ZaiShisanFusaiShirabeMeisaiDataTable(ds.Tables("C_ZaiShisanFusaiShirabeMeisai")))
        End If
        DataSetName = ds.DataSetName
        Prefix = ds.Prefix
        Me.Namespace = ds.Namespace
        Locale = ds.Locale
        CaseSensitive = ds.CaseSensitive
        EnforceConstraints = ds.EnforceConstraints
        Merge(ds, False, System.Data.MissingSchemaAction.Add)
        InitVars()
    End Sub

    ''' <summary>
    ''' Produces the schema object by writing the current schema as XML into memory and parsing it
    ''' back. Rewinding the stream to 0 is required, because the reader would otherwise start at the
    ''' end and find nothing.
    ''' </summary>
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema

        Dim stream As New System.IO.MemoryStream
        WriteXmlSchema(New XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return System.Xml.Schema.XmlSchema.Read(New XmlTextReader(stream), Nothing)
    End Function

    ''' <summary>
    ''' Looks the table up by name and casts it to the typed class. If the table is absent, the
    ''' field becomes Nothing and the column rebinding is skipped. If a plain DataTable has that
    ''' name, the cast throws.
    ''' </summary>
    Friend Sub InitVars()
        Me.tableC_ZaiShisanFusaiShirabeMeisai = CType(Tables("C_ZaiShisanFusaiShirabeMeisai"), C_ZaiShisanFusaiShirabeMeisaiDataTable)
        If (Not (Me.tableC_ZaiShisanFusaiShirabeMeisai) Is Nothing) Then
            Me.tableC_ZaiShisanFusaiShirabeMeisai.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Initial schema: case-insensitive comparisons, en-US locale, constraints enforced. The
    ''' enforced constraints mean the primary key on the table is checked on each row add.
    ''' </summary>
    Private Sub InitClass()
        DataSetName = TypeDataSetId
        Prefix = ""
        Locale = New System.Globalization.CultureInfo("en-US")
        CaseSensitive = False
        EnforceConstraints = True
        Me.tableC_ZaiShisanFusaiShirabeMeisai = New C_ZaiShisanFusaiShirabeMeisaiDataTable
        Tables.Add(Me.tableC_ZaiShisanFusaiShirabeMeisai)
    End Sub

    ''' <summary>
    ''' Returning False keeps the designer from serializing the table property separately.
    ''' </summary>
    Private Function ShouldSerializeC_ZaiShisanFusaiShirabeMeisai() As Boolean

        Return False
    End Function

    ''' <summary>
    ''' Only removals trigger a rebind. An added table does not invalidate the cached field, but a
    ''' removed one would leave it pointing at a detached table. After removal of the typed table,
    ''' InitVars sets the field to Nothing.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)

        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Signature shared by the four typed row events on the table class.
    ''' </summary>
    Public Delegate Sub C_ZaiShisanFusaiShirabeMeisaiRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiShisanFusaiShirabeMeisaiRowChangeEvent)

    ''' <summary>
    ''' Typed table with nine columns. The pair HyoKbn plus GyoRenban is the primary key, both
    ''' non-null; all other columns accept DBNull.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class C_ZaiShisanFusaiShirabeMeisaiDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable


        ''' <summary>
        ''' The column fields are set by InitClass when the table is built from scratch. InitVars
        ''' sets them when the columns come from elsewhere (clone or merge).
        ''' </summary>
        Private columnHyoKbn As DataColumn

        Private columnGyoRenban As DataColumn

        Private columnGassanKbn As DataColumn

        Private columnKamokuName As DataColumn

        Private columnKishuZandaka As DataColumn

        Private columnZenZandaka As DataColumn

        Private columnKarikataHasseiGaku As DataColumn

        Private columnKashikataHasseiGaku As DataColumn

        Private columnZandaka As DataColumn

        ''' <summary>
        ''' Parameterless construction always builds the full column set and key. CreateInstance
        ''' relies on this.
        ''' </summary>
        Friend Sub New()
            MyBase.New("C_ZaiShisanFusaiShirabeMeisai")
            InitClass()
        End Sub

        ''' <summary>
        ''' Wraps an existing table's settings without copying columns or rows. CaseSensitive,
        ''' Locale and Namespace are copied only when they differ from the source's DataSet;
        ''' otherwise they stay inherited from whichever DataSet this table joins. The source table
        ''' must belong to a DataSet, since table.DataSet is dereferenced.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Prefix = table.Prefix
            MinimumCapacity = table.MinimumCapacity
            DisplayExpression = table.DisplayExpression
        End Sub

        ''' <summary>
        ''' Counts every row in the Rows collection, including rows marked as deleted.
        ''' </summary>
        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Friend ReadOnly Property HyoKbnColumn() As DataColumn
            Get
                Return Me.columnHyoKbn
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

        Friend ReadOnly Property KamokuNameColumn() As DataColumn
            Get
                Return Me.columnKamokuName
            End Get
        End Property

        Friend ReadOnly Property KishuZandakaColumn() As DataColumn
            Get
                Return Me.columnKishuZandaka
            End Get
        End Property

        Friend ReadOnly Property ZenZandakaColumn() As DataColumn
            Get
                Return Me.columnZenZandaka
            End Get
        End Property

        Friend ReadOnly Property KarikataHasseiGakuColumn() As DataColumn
            Get
                Return Me.columnKarikataHasseiGaku
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGakuColumn() As DataColumn
            Get
                Return Me.columnKashikataHasseiGaku
            End Get
        End Property

        Friend ReadOnly Property ZandakaColumn() As DataColumn
            Get
                Return Me.columnZandaka
            End Get
        End Property

        ''' <summary>
        ''' Positional access by row index, cast to the typed row. The cast holds because
        ''' NewRowFromBuilder makes every row of this table typed. An out-of-range index throws from
        ''' the Rows collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiShisanFusaiShirabeMeisaiRow
            Get
                Return CType(Me.Rows(index), C_ZaiShisanFusaiShirabeMeisaiRow)
            End Get
        End Property

        ''' <summary>
        ''' The four events below fire only after the matching base handler has run. They carry the
        ''' typed row and the DataRowAction.
        ''' </summary>
        Public Event C_ZaiShisanFusaiShirabeMeisaiRowChanged As C_ZaiShisanFusaiShirabeMeisaiRowChangeEventHandler

        Public Event C_ZaiShisanFusaiShirabeMeisaiRowChanging As C_ZaiShisanFusaiShirabeMeisaiRowChangeEventHandler

        Public Event C_ZaiShisanFusaiShirabeMeisaiRowDeleted As C_ZaiShisanFusaiShirabeMeisaiRowChangeEventHandler

        Public Event C_ZaiShisanFusaiShirabeMeisaiRowDeleting As C_ZaiShisanFusaiShirabeMeisaiRowChangeEventHandler

        ''' <summary>
        ''' Adds a row that must already be created by this table's NewRow. The primary key is
        ''' checked on add.
        ''' </summary>
        Public Overloads Sub AddC_ZaiShisanFusaiShirabeMeisaiRow(ByVal row As C_ZaiShisanFusaiShirabeMeisaiRow)

            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds and adds a row in one step. The ItemArray order must match the column order in
        ''' InitClass. For example, the call (1, 3, "A", "Cash", 100D, 90D, 20D, 10D, 110D) puts 1
        ''' in HyoKbn, 3 in GyoRenban and 110 in Zandaka. Reordering columns in InitClass would
        ''' silently shift values here. A second row with HyoKbn 1 and GyoRenban 3 raises a
        ''' ConstraintException.
        ''' </summary>
        Public Overloads Function AddC_ZaiShisanFusaiShirabeMeisaiRow(ByVal HyoKbn As Integer, ByVal GyoRenban As Integer, ByVal GassanKbn As String, ByVal KamokuName As String, ByVal KishuZandaka As Decimal, ByVal ZenZandaka As Decimal, ByVal KarikataHasseiGaku As Decimal, ByVal KashikataHasseiGaku As Decimal, ByVal Zandaka As Decimal) As C_ZaiShisanFusaiShirabeMeisaiRow

            Dim rowC_ZaiShisanFusaiShirabeMeisaiRow As C_ZaiShisanFusaiShirabeMeisaiRow = CType(Me.NewRow, C_ZaiShisanFusaiShirabeMeisaiRow)
            rowC_ZaiShisanFusaiShirabeMeisaiRow.ItemArray = New Object() {HyoKbn, GyoRenban, GassanKbn, KamokuName, KishuZandaka, ZenZandaka, KarikataHasseiGaku, KashikataHasseiGaku, Zandaka}
            Me.Rows.Add(rowC_ZaiShisanFusaiShirabeMeisaiRow)
            Return rowC_ZaiShisanFusaiShirabeMeisaiRow
        End Function

        ''' <summary>
        ''' Looks up by the primary key defined in InitClass, with values in key order (HyoKbn, then
        ''' GyoRenban). It returns Nothing when no row matches, for example FindByHyoKbnGyoRenban(1,
        ''' 4) when only (1, 3) exists.
        ''' </summary>
        Public Function FindByHyoKbnGyoRenban(ByVal HyoKbn As Integer, ByVal GyoRenban As Integer) As C_ZaiShisanFusaiShirabeMeisaiRow

            Return CType(Me.Rows.Find(New Object() {HyoKbn, GyoRenban}), C_ZaiShisanFusaiShirabeMeisaiRow)
        End Function

        ''' <summary>
        ''' Enumerates the untyped Rows collection, so callers get Object items and must cast to the
        ''' typed row themselves.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator

            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' As with the DataSet clone, the base clone builds its columns afresh, so the cached
        ''' column fields are reloaded from the clone's Columns collection.
        ''' </summary>
        Public Overrides Function Clone() As DataTable

            Dim cln As C_ZaiShisanFusaiShirabeMeisaiDataTable = CType(MyBase.Clone, C_ZaiShisanFusaiShirabeMeisaiDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The base class calls this when it needs a new empty table of the same type. The
        ''' parameterless constructor supplies the full schema.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable

            Return New C_ZaiShisanFusaiShirabeMeisaiDataTable
        End Function

        ''' <summary>
        ''' Rebinds each column field by name. A column that does not exist leaves its field
        ''' Nothing, and any row property using that field then fails with a null reference.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnHyoKbn = Columns("HyoKbn")
            Me.columnGyoRenban = Columns("GyoRenban")
            Me.columnGassanKbn = Columns("GassanKbn")
            Me.columnKamokuName = Columns("KamokuName")
            Me.columnKishuZandaka = Columns("KishuZandaka")
            Me.columnZenZandaka = Columns("ZenZandaka")
            Me.columnKarikataHasseiGaku = Columns("KarikataHasseiGaku")
            Me.columnKashikataHasseiGaku = Columns("KashikataHasseiGaku")
            Me.columnZandaka = Columns("Zandaka")
        End Sub

        ''' <summary>
        ''' Column order here defines ItemArray order in AddC_ZaiShisanFusaiShirabeMeisaiRow.
        ''' </summary>
        Private Sub InitClass()
            Me.columnHyoKbn = New DataColumn("HyoKbn", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnHyoKbn)
            Me.columnGyoRenban = New DataColumn("GyoRenban", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnGyoRenban)
            Me.columnGassanKbn = New DataColumn("GassanKbn", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnGassanKbn)
            Me.columnKamokuName = New DataColumn("KamokuName", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnKamokuName)
            Me.columnKishuZandaka = New DataColumn("KishuZandaka", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnKishuZandaka)
            Me.columnZenZandaka = New DataColumn("ZenZandaka", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnZenZandaka)
            Me.columnKarikataHasseiGaku = New DataColumn("KarikataHasseiGaku", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnKarikataHasseiGaku)
            Me.columnKashikataHasseiGaku = New DataColumn("KashikataHasseiGaku", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnKashikataHasseiGaku)
            Me.columnZandaka = New DataColumn("Zandaka", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnZandaka)
            ' The final True makes this unique constraint the table's primary key. That key is
            ' what Rows.Find in FindByHyoKbnGyoRenban searches, and it also makes both key columns
            ' reject DBNull.
            Constraints.Add(New UniqueConstraint("CZaiShisanFusaiShirabeMeisaiDataKey1", New DataColumn() {Me.columnHyoKbn, Me.columnGyoRenban}, True))
            Me.columnHyoKbn.AllowDBNull = False
            Me.columnGyoRenban.AllowDBNull = False
        End Sub

        ''' <summary>
        ''' Returns a detached typed row with the table's schema. It becomes part of the table only
        ''' after AddC_ZaiShisanFusaiShirabeMeisaiRow or Rows.Add.
        ''' </summary>
        Public Function NewC_ZaiShisanFusaiShirabeMeisaiRow() As C_ZaiShisanFusaiShirabeMeisaiRow

            Return CType(Me.NewRow, C_ZaiShisanFusaiShirabeMeisaiRow)
        End Function

        ''' <summary>
        ''' The base NewRow calls this hook. Returning the typed row here is what makes every CType
        ''' to the typed row in this file succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow

            Return New C_ZaiShisanFusaiShirabeMeisaiRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type

            ' Tells the base class which row type this table holds, matching NewRowFromBuilder.
            Return GetType(C_ZaiShisanFusaiShirabeMeisaiRow)
        End Function

        ''' <summary>
        ''' The base handler runs first, so plain RowChanged subscribers see the change before typed
        ''' subscribers do. The typed event is raised only when it has a handler, so no event-args
        ''' object is built otherwise.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)

            MyBase.OnRowChanged(e)
            If (Not (Me.C_ZaiShisanFusaiShirabeMeisaiRowChangedEvent) Is Nothing) Then
                RaiseEvent C_ZaiShisanFusaiShirabeMeisaiRowChanged(Me, New C_ZaiShisanFusaiShirabeMeisaiRowChangeEvent(CType(e.Row, C_ZaiShisanFusaiShirabeMeisaiRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' The same ordering as OnRowChanged applies here, but for the Changing phase, before the
        ''' change is committed.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)

            MyBase.OnRowChanging(e)
            If (Not (Me.C_ZaiShisanFusaiShirabeMeisaiRowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiShisanFusaiShirabeMeisaiRowChanging(Me, New C_ZaiShisanFusaiShirabeMeisaiRowChangeEvent(CType(e.Row, C_ZaiShisanFusaiShirabeMeisaiRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised after deletion. The row is still passed, now in the Deleted state, so reading its
        ''' current values from a handler fails.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)

            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ZaiShisanFusaiShirabeMeisaiRowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiShisanFusaiShirabeMeisaiRowDeleted(Me, New C_ZaiShisanFusaiShirabeMeisaiRowChangeEvent(CType(e.Row, C_ZaiShisanFusaiShirabeMeisaiRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised before deletion. The row's values can still be read from here.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)

            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ZaiShisanFusaiShirabeMeisaiRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiShisanFusaiShirabeMeisaiRowDeleting(Me, New C_ZaiShisanFusaiShirabeMeisaiRowChangeEvent(CType(e.Row, C_ZaiShisanFusaiShirabeMeisaiRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Removes the row from the collection outright, unlike Delete, which only marks it. A
        ''' removed row is not kept as a deletion to apply elsewhere.
        ''' </summary>
        Public Sub RemoveC_ZaiShisanFusaiShirabeMeisaiRow(ByVal row As C_ZaiShisanFusaiShirabeMeisaiRow)

            Me.Rows.Remove(row)
        End Sub

    End Class

    ''' <summary>
    ''' Typed row. Each column has two accessors: a raw Object form (N prefix) that passes DBNull
    ''' through unchanged, and a typed form that routes the value through a NullReplace helper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class C_ZaiShisanFusaiShirabeMeisaiRow
        Inherits DataRow

        ''' <summary>
        ''' Set once at construction from the row's owning table. Every property resolves its column
        ''' name through this field.
        ''' </summary>
        Private tableC_ZaiShisanFusaiShirabeMeisai As C_ZaiShisanFusaiShirabeMeisaiDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiShisanFusaiShirabeMeisai = CType(Me.Table, C_ZaiShisanFusaiShirabeMeisaiDataTable)
        End Sub

        ''' <summary>
        ''' Raw access. Reading returns the stored object, including DBNull. Writing DBNull to this
        ''' key column is rejected, because the column disallows nulls.
        ''' </summary>
        Public Property NHyoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiShisanFusaiShirabeMeisai.HyoKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShisanFusaiShirabeMeisai.HyoKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' The getter passes the cell through NullReplace.NInt. Unlike most typed getters below, it
        ''' has no InvalidCastException handler.
        ''' </summary>
        Public Property HyoKbn() As Integer
            Get
                Return NullReplace.NInt(Me(Me.tableC_ZaiShisanFusaiShirabeMeisai.HyoKbnColumn.ColumnName))
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableC_ZaiShisanFusaiShirabeMeisai.HyoKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NGyoRenban() As Object
            Get
                Return Me(Me.tableC_ZaiShisanFusaiShirabeMeisai.GyoRenbanColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShisanFusaiShirabeMeisai.GyoRenbanColumn.ColumnName) = value
            End Set
        End Property

        Public Property GyoRenban() As Integer
            Get
                Return NullReplace.NInt(Me(Me.tableC_ZaiShisanFusaiShirabeMeisai.GyoRenbanColumn.ColumnName))
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableC_ZaiShisanFusaiShirabeMeisai.GyoRenbanColumn.ColumnName) = value
            End Set
        End Property

        Public Property NGassanKbn() As Object
            Get
                Return Me(Me.tableC_ZaiShisanFusaiShirabeMeisai.GassanKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShisanFusaiShirabeMeisai.GassanKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' The InvalidCastException from conversion is rewrapped as a StrongTypingException, with
        ''' the original as the inner exception. Other exception types pass through unchanged. The
        ''' same pattern repeats for the remaining typed getters.
        ''' </summary>
        Public Property GassanKbn() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShisanFusaiShirabeMeisai.GassanKbnColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiShisanFusaiShirabeMeisai.GassanKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKamokuName() As Object
            Get
                Return Me(Me.tableC_ZaiShisanFusaiShirabeMeisai.KamokuNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShisanFusaiShirabeMeisai.KamokuNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property KamokuName() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShisanFusaiShirabeMeisai.KamokuNameColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiShisanFusaiShirabeMeisai.KamokuNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKishuZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiShisanFusaiShirabeMeisai.KishuZandakaColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShisanFusaiShirabeMeisai.KishuZandakaColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal getters use NullReplace.NDec. Setters write the boxed Decimal straight into the
        ''' cell, so a value can be cleared only through the matching Set…Null method or the
        ''' N-prefixed property.
        ''' </summary>
        Public Property KishuZandaka() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShisanFusaiShirabeMeisai.KishuZandakaColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiShisanFusaiShirabeMeisai.KishuZandakaColumn.ColumnName) = value
            End Set
        End Property

        Public Property NZenZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiShisanFusaiShirabeMeisai.ZenZandakaColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShisanFusaiShirabeMeisai.ZenZandakaColumn.ColumnName) = value
            End Set
        End Property

        Public Property ZenZandaka() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShisanFusaiShirabeMeisai.ZenZandakaColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiShisanFusaiShirabeMeisai.ZenZandakaColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKarikataHasseiGaku() As Object
            Get
                Return Me(Me.tableC_ZaiShisanFusaiShirabeMeisai.KarikataHasseiGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShisanFusaiShirabeMeisai.KarikataHasseiGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property KarikataHasseiGaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShisanFusaiShirabeMeisai.KarikataHasseiGakuColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiShisanFusaiShirabeMeisai.KarikataHasseiGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKashikataHasseiGaku() As Object
            Get
                Return Me(Me.tableC_ZaiShisanFusaiShirabeMeisai.KashikataHasseiGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShisanFusaiShirabeMeisai.KashikataHasseiGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property KashikataHasseiGaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShisanFusaiShirabeMeisai.KashikataHasseiGakuColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiShisanFusaiShirabeMeisai.KashikataHasseiGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property NZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiShisanFusaiShirabeMeisai.ZandakaColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShisanFusaiShirabeMeisai.ZandakaColumn.ColumnName) = value
            End Set
        End Property

        Public Property Zandaka() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShisanFusaiShirabeMeisai.ZandakaColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiShisanFusaiShirabeMeisai.ZandakaColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Null checks and setters exist only for the seven nullable columns. HyoKbn and GyoRenban
        ''' have none because they are key columns that disallow DBNull.
        ''' </summary>
        Public Function IsGassanKbnNull() As Boolean

            Return Me.IsNull(Me.tableC_ZaiShisanFusaiShirabeMeisai.GassanKbnColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Writes DBNull into the cell. That raises the table's Changing and Changed events like
        ''' any other edit.
        ''' </summary>
        Public Sub SetGassanKbnNull()

            Me(Me.tableC_ZaiShisanFusaiShirabeMeisai.GassanKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKamokuNameNull() As Boolean

            Return Me.IsNull(Me.tableC_ZaiShisanFusaiShirabeMeisai.KamokuNameColumn.ColumnName)
        End Function

        Public Sub SetKamokuNameNull()

            Me(Me.tableC_ZaiShisanFusaiShirabeMeisai.KamokuNameColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKishuZandakaNull() As Boolean

            Return Me.IsNull(Me.tableC_ZaiShisanFusaiShirabeMeisai.KishuZandakaColumn.ColumnName)
        End Function

        Public Sub SetKishuZandakaNull()

            Me(Me.tableC_ZaiShisanFusaiShirabeMeisai.KishuZandakaColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsZenZandakaNull() As Boolean

            Return Me.IsNull(Me.tableC_ZaiShisanFusaiShirabeMeisai.ZenZandakaColumn.ColumnName)
        End Function

        Public Sub SetZenZandakaNull()

            Me(Me.tableC_ZaiShisanFusaiShirabeMeisai.ZenZandakaColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKarikataHasseiGakuNull() As Boolean

            Return Me.IsNull(Me.tableC_ZaiShisanFusaiShirabeMeisai.KarikataHasseiGakuColumn.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGakuNull()

            Me(Me.tableC_ZaiShisanFusaiShirabeMeisai.KarikataHasseiGakuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGakuNull() As Boolean

            Return Me.IsNull(Me.tableC_ZaiShisanFusaiShirabeMeisai.KashikataHasseiGakuColumn.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGakuNull()

            Me(Me.tableC_ZaiShisanFusaiShirabeMeisai.KashikataHasseiGakuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsZandakaNull() As Boolean

            Return Me.IsNull(Me.tableC_ZaiShisanFusaiShirabeMeisai.ZandakaColumn.ColumnName)
        End Function

        Public Sub SetZandakaNull()

            Me(Me.tableC_ZaiShisanFusaiShirabeMeisai.ZandakaColumn.ColumnName) = System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Immutable pair of row and action, passed to typed row event handlers. Both values are fixed
    ''' at construction.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class C_ZaiShisanFusaiShirabeMeisaiRowChangeEvent
        Inherits EventArgs

        Private eventRow As C_ZaiShisanFusaiShirabeMeisaiRow

        Private eventAction As DataRowAction

        ''' <summary>
        ''' Stores the arguments as given. Nothing checks the row for Nothing.
        ''' </summary>
        Public Sub New(ByVal row As C_ZaiShisanFusaiShirabeMeisaiRow, ByVal action As DataRowAction)

            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As C_ZaiShisanFusaiShirabeMeisaiRow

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

End Class
