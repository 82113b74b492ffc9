' Defines a typed DataSet that holds one table of twelve columns, keyed by a non-null, unique
' Int32 KomokuShikibetsuID that is also the primary key, plus its typed row, event-argument and
' delegate types. A new instance builds the table in InitClass. An instance rebuilt from
' serialization or XML instead parses a schema into a temporary DataSet, wraps the matching table,
' merges in columns and data, and then calls InitVars. InitVars must run after any change to the
' table set, because the DataSet and the table each cache references (the table field, the column
' fields) that are looked up again by name. Rows expose each column in two ways: an N-prefixed
' Object accessor that reads and writes the raw cell, and a typed accessor whose getter passes the
' cell through a NullReplace helper.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

''' <summary>
''' Typed DataSet whose only cached state is the reference to its table. After the table is built,
''' deserialized, cloned or removed, that reference must be refreshed through InitVars so it points
''' at the instance actually held in Tables.
''' </summary>
<Serializable(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.ToolboxItem(True)> _
Public Class CZaiKb2SankiHikakuBsKoseiData
    Inherits DataSet

#Region " 定数 "
    ''' <summary>
    ''' Used as the DataSetName when the schema is built from scratch in InitClass. A DataSet
    ''' rebuilt from a schema takes its name from that schema instead.
    ''' </summary>
    Public Const TypeDataSetId As String = "CZaiKb2SankiHikakuBsKoseiData"
#End Region
#Region " テーブルフィールド "
    ''' <summary>
    ''' Filled by InitClass or InitVars. It is Nothing whenever Tables holds no table named
    ''' C_ZaiKb2SankiHikakuBsKosei, for example after a deserialized schema that lacked it, so
    ''' callers of the public property must be ready for Nothing.
    ''' </summary>
    Private tableC_ZaiKb2SankiHikakuBsKosei As C_ZaiKb2SankiHikakuBsKoseiDataTable
#End Region

    ''' <summary>
    ''' Builds the schema first and subscribes to collection changes afterwards. SchemaChanged only
    ''' reacts to removals, so the Add inside InitClass would not trigger a re-bind in either order.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
        ' One handler serves both Tables and Relations, so removing a relation also re-runs
        ' InitVars, which is harmless because it only re-reads the table by name.
        Dim schemaChangedHandler As CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    ''' <summary>
    ''' Serialization constructor. It calls the parameterless base constructor and restores the
    ''' schema itself from the "XmlSchema" entry, and only then lets GetSerializationData load the
    ''' data into that schema.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New()
        ' SerializationInfo.GetValue throws SerializationException when the entry does not exist.
        ' So the Else branch below runs only when the entry is present and holds Nothing.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If Not (strSchema Is Nothing) Then
            ' The schema is parsed into a throwaway DataSet first. Only the table named
            ' C_ZaiKb2SankiHikakuBsKosei is wrapped in the typed class; any other table in the
            ' schema arrives later through Merge as a plain DataTable.
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            If Not (ds.Tables("C_ZaiKb2SankiHikakuBsKosei") Is Nothing) Then
                ' The copy constructor takes only table-level settings, so at this point the typed
                ' table has no columns. They are supplied by the Merge below.
                Me.Tables.Add(New C_ZaiKb2SankiHikakuBsKoseiDataTable(ds.Tables("C_ZaiKb2SankiHikakuBsKosei")))
            End If
            ' DataSet-level settings are copied before Merge, so the merged tables and comparisons
            ' use the serialized Locale, CaseSensitive and constraint setting rather than the
            ' defaults.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add lets Merge create the columns that the empty typed table
            ' lacks, and any tables that do not exist yet. With preserveChanges False, incoming
            ' values overwrite existing ones.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must follow Merge: only now do the columns exist, so InitVars can bind the cached
            ' column fields to them by name.
            Me.InitVars()
        Else
            ' No schema was stored, so the default twelve-column table is built exactly as in the
            ' parameterless constructor.
            Me.InitClass()
        End If
        ' Loads the serialized rows into whichever schema was just established.
        GetSerializationData(info, context)
        ' Subscribed last so that the table additions above do not fire the handler. Later
        ' removals do re-bind the cached table.
        Dim schemaChangedHandler As CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    ''' <summary>
    ''' Returns the cached table rather than looking it up in Tables, so its value depends on
    ''' InitVars having run after the last schema change.
    ''' </summary>
    <Browsable(False), _
 DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property C_ZaiKb2SankiHikakuBsKosei() As C_ZaiKb2SankiHikakuBsKoseiDataTable
        Get
            Return Me.tableC_ZaiKb2SankiHikakuBsKosei
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies the schema into a new instance of this type. InitVars then re-reads
    ''' the table from the clone's own Tables, so the cached field does not point back at the
    ''' source's table.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As CZaiKb2SankiHikakuBsKoseiData = CType(MyBase.Clone, CZaiKb2SankiHikakuBsKoseiData)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Reporting False means the Tables collection is not persisted as a separate property; the
    ''' table is recreated by InitClass or from the stored schema.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same reasoning as ShouldSerializeTables: relations come only from the schema and are not
    ''' written as their own property.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Rebuilds this instance from XML. It clears everything with Reset, reads the XML into a
    ''' temporary DataSet, and then follows the same wrap-copy-merge-InitVars sequence as the
    ''' serialization constructor. If the XML has no table named C_ZaiKb2SankiHikakuBsKosei, the
    ''' cached table ends up Nothing.
    ''' </summary>
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As XmlReader)
        Me.Reset()
        Dim ds As DataSet = New DataSet()
        ds.ReadXml(reader)
        ' As in the serialization constructor, only the name-matched table gets the typed class.
        ' It receives its columns and rows from the Merge two steps later.
        If Not (ds.Tables("C_ZaiKb2SankiHikakuBsKosei") Is Nothing) Then
            Me.Tables.Add(New C_ZaiKb2SankiHikakuBsKoseiDataTable(ds.Tables("C_ZaiKb2SankiHikakuBsKosei")))
        End If
        Me.DataSetName = ds.DataSetName
        Me.Prefix = ds.Prefix
        Me.Namespace = ds.Namespace
        Me.Locale = ds.Locale
        Me.CaseSensitive = ds.CaseSensitive
        Me.EnforceConstraints = ds.EnforceConstraints
        Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
        ' Re-binds the cached table and its column fields after Merge has created them. Without
        ' this call, the table field would still be the one that Reset removed.
        Me.InitVars()
    End Sub

    ''' <summary>
    ''' Produces the XmlSchema by writing this DataSet's own schema into memory and parsing it back.
    ''' </summary>
    Protected Overrides Function GetSchemaSerializable() As Xml.Schema.XmlSchema
        Dim stream As New System.IO.MemoryStream()
        WriteXmlSchema(New XmlTextWriter(stream, Nothing))
        ' The writer leaves the stream positioned at its end. Rewinding to 0 is what lets
        ' XmlSchema.Read see the written schema at all.
        stream.Position = 0
        Return Xml.Schema.XmlSchema.Read(New XmlTextReader(stream), Nothing)
    End Function

    ''' <summary>
    ''' Re-binds the cached table by name and, when it exists, lets the table re-bind its column
    ''' fields. If Tables holds a table of that name that is a plain DataTable rather than the typed
    ''' class, the CType cast throws InvalidCastException.
    ''' </summary>
    Friend Sub InitVars()
        Me.tableC_ZaiKb2SankiHikakuBsKosei = CType(Me.Tables("C_ZaiKb2SankiHikakuBsKosei"), C_ZaiKb2SankiHikakuBsKoseiDataTable)
        If Not (Me.tableC_ZaiKb2SankiHikakuBsKosei Is Nothing) Then
            Me.tableC_ZaiKb2SankiHikakuBsKosei.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Builds the default schema: fixed name, empty prefix, en-US locale, case-insensitive
    ''' comparisons, enforced constraints, and one new typed table added to Tables.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = CZaiKb2SankiHikakuBsKoseiData.TypeDataSetId
        Me.Prefix = ""
        ' The locale is fixed to en-US rather than the machine's culture, so string comparison and
        ' sorting inside this DataSet do not change with the host settings.
        Me.Locale = New System.Globalization.CultureInfo("en-US")
        Me.CaseSensitive = False
        ' With constraints enforced, the table's unique primary-key constraint is checked whenever
        ' a row is added or its key changes.
        Me.EnforceConstraints = True
        Me.tableC_ZaiKb2SankiHikakuBsKosei = New C_ZaiKb2SankiHikakuBsKoseiDataTable()
        Me.Tables.Add(Me.tableC_ZaiKb2SankiHikakuBsKosei)
    End Sub

    ''' <summary>
    ''' Keeps the table property out of property-based serialization, consistent with
    ''' ShouldSerializeTables.
    ''' </summary>
    Private Function ShouldSerializeC_ZaiKb2SankiHikakuBsKosei() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Fires for Tables and Relations changes. Only a Remove re-runs InitVars, which leaves the
    ''' cached table Nothing when the table itself was removed. Adds and refreshes are ignored.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As CollectionChangeEventArgs)
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

#Region " C_ZaiKb2SankiHikakuBsKoseiDataTable "

    ''' <summary>
    ''' Typed table whose twelve column fields are cached for the row accessors. It also implements
    ''' IEnumerable over its Rows.
    ''' </summary>
    <Diagnostics.DebuggerStepThrough()> _
    Public Class C_ZaiKb2SankiHikakuBsKoseiDataTable
        Inherits DataTable
        Implements IEnumerable

        ''' <summary>
        ''' Column fields are set by InitClass for a freshly built table, or by InitVars for a table
        ''' whose columns came from a merged schema. A column that is missing at InitVars time
        ''' leaves its field Nothing.
        ''' </summary>
        Private columnKomokuShikibetsuID As DataColumn    ' 項目識別ID
        Private columnHyojiName As DataColumn    ' 表示名
        Private columnZenzennenKingaku As DataColumn    ' 前々年度金額
        Private columnZenzenkiKoseiHi As DataColumn    ' 前々期構成費
        Private columnZennenKingaku As DataColumn    ' 前年度金額
        Private columnZenkiKoseiHi As DataColumn    ' 前期構成費
        Private columnZenkiZenkiHi As DataColumn    ' 前期_前期比
        Private columnZenkiZenkiHiZogenGaku As DataColumn    ' 前期_前期比_増減額
        Private columnKingaku As DataColumn    ' 金額
        Private columnKoseiHi As DataColumn    ' 構成費
        Private columnZenkiHi As DataColumn    ' 前期比
        Private columnZenkiHiZogenGaku As DataColumn    ' 前期比増減額

        ''' <summary>
        ''' Builds a table with the fixed name and all twelve columns, the primary key included.
        ''' </summary>
        Friend Sub New()
            MyBase.New("C_ZaiKb2SankiHikakuBsKosei")
            InitClass()
        End Sub

        ''' <summary>
        ''' Copies only table-level settings from a table that must belong to a DataSet, since
        ''' table.DataSet is dereferenced; no columns or rows are copied. The case, locale and
        ''' namespace settings are copied only when they differ from the source DataSet, so
        ''' otherwise the new table follows the DataSet it is added to.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            If table.CaseSensitive <> table.DataSet.CaseSensitive Then CaseSensitive = table.CaseSensitive
            If table.Locale.ToString <> table.DataSet.Locale.ToString Then Locale = table.Locale
            If table.Namespace <> table.DataSet.Namespace Then Me.Namespace = table.Namespace
            ' Prefix, MinimumCapacity and DisplayExpression are copied unconditionally.
            Prefix = table.Prefix
            MinimumCapacity = table.MinimumCapacity
            DisplayExpression = table.DisplayExpression
        End Sub

        ''' <summary>
        ''' Rows.Count also counts rows that are marked Deleted but not yet accepted. For example, a
        ''' table with 3 rows, one of them deleted, still reports 3.
        ''' </summary>
        <Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' 項目識別ID カラムアクセサ
        ''' </summary>
        Friend ReadOnly Property KomokuShikibetsuIDColumn() As DataColumn
            Get
                Return columnKomokuShikibetsuID
            End Get
        End Property
        ''' <summary>
        ''' 表示名 カラムアクセサ
        ''' </summary>
        Friend ReadOnly Property HyojiNameColumn() As DataColumn
            Get
                Return columnHyojiName
            End Get
        End Property
        ''' <summary>
        ''' 前々年度金額 カラムアクセサ
        ''' </summary>
        Friend ReadOnly Property ZenzennenKingakuColumn() As DataColumn
            Get
                Return columnZenzennenKingaku
            End Get
        End Property
        ''' <summary>
        ''' 前々期構成費 カラムアクセサ
        ''' </summary>
        Friend ReadOnly Property ZenzenkiKoseiHiColumn() As DataColumn
            Get
                Return columnZenzenkiKoseiHi
            End Get
        End Property
        ''' <summary>
        ''' 前年度金額 カラムアクセサ
        ''' </summary>
        Friend ReadOnly Property ZennenKingakuColumn() As DataColumn
            Get
                Return columnZennenKingaku
            End Get
        End Property
        ''' <summary>
        ''' 前期構成費 カラムアクセサ
        ''' </summary>
        Friend ReadOnly Property ZenkiKoseiHiColumn() As DataColumn
            Get
                Return columnZenkiKoseiHi
            End Get
        End Property
        ''' <summary>
        ''' 前期_前期比 カラムアクセサ
        ''' </summary>
        Friend ReadOnly Property ZenkiZenkiHiColumn() As DataColumn
            Get
                Return columnZenkiZenkiHi
            End Get
        End Property
        ''' <summary>
        ''' 前期_前期比_増減額 カラムアクセサ
        ''' </summary>
        Friend ReadOnly Property ZenkiZenkiHiZogenGakuColumn() As DataColumn
            Get
                Return columnZenkiZenkiHiZogenGaku
            End Get
        End Property
        ''' <summary>
        ''' 金額 カラムアクセサ
        ''' </summary>
        Friend ReadOnly Property KingakuColumn() As DataColumn
            Get
                Return columnKingaku
            End Get
        End Property
        ''' <summary>
        ''' 構成費 カラムアクセサ
        ''' </summary>
        Friend ReadOnly Property KoseiHiColumn() As DataColumn
            Get
                Return columnKoseiHi
            End Get
        End Property
        ''' <summary>
        ''' 前期比 カラムアクセサ
        ''' </summary>
        Friend ReadOnly Property ZenkiHiColumn() As DataColumn
            Get
                Return columnZenkiHi
            End Get
        End Property
        ''' <summary>
        ''' 前期比増減額 カラムアクセサ
        ''' </summary>
        Friend ReadOnly Property ZenkiHiZogenGakuColumn() As DataColumn
            Get
                Return columnZenkiHiZogenGaku
            End Get
        End Property
        ''' <summary>
        ''' Indexes straight into Rows, so an index outside 0 to Count - 1 throws, and deleted rows
        ''' are still reachable here.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As C_ZaiKb2SankiHikakuBsKoseiRow
            Get
                Return CType(Me.Rows(index), C_ZaiKb2SankiHikakuBsKoseiRow)
            End Get
        End Property

        ''' <summary>
        ''' These typed events are raised only from the OnRow* overrides below, each time after the
        ''' base DataTable event has been raised.
        ''' </summary>
        Public Event C_ZaiKb2SankiHikakuBsKoseiRowChanged As C_ZaiKb2SankiHikakuBsKoseiRowChangeEventHandler
        Public Event C_ZaiKb2SankiHikakuBsKoseiRowChanging As C_ZaiKb2SankiHikakuBsKoseiRowChangeEventHandler

        Public Event C_ZaiKb2SankiHikakuBsKoseiRowDeleted As C_ZaiKb2SankiHikakuBsKoseiRowChangeEventHandler
        Public Event C_ZaiKb2SankiHikakuBsKoseiRowDeleting As C_ZaiKb2SankiHikakuBsKoseiRowChangeEventHandler

        ''' <summary>
        ''' The row must come from NewRow or NewC_ZaiKb2SankiHikakuBsKoseiRow of this table. Adding
        ''' it checks the primary-key constraint.
        ''' </summary>
        Public Overloads Sub AddC_ZaiKb2SankiHikakuBsKoseiRow(ByVal row As C_ZaiKb2SankiHikakuBsKoseiRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' 新しい行オブジェクト(C_ZaiKb2SankiHikakuBsKoseiRow)を作成し、データテーブルに追加します。
        ''' </summary>
        Public Overloads Function AddC_ZaiKb2SankiHikakuBsKoseiRow( _
            ByVal KomokuShikibetsuID As System.Int32, _
            ByVal HyojiName As System.String, _
            ByVal ZenzennenKingaku As System.Decimal, _
            ByVal ZenzenkiKoseiHi As System.Decimal, _
            ByVal ZennenKingaku As System.Decimal, _
            ByVal ZenkiKoseiHi As System.Decimal, _
            ByVal ZenkiZenkiHi As System.Decimal, _
            ByVal ZenkiZenkiHiZogenGaku As System.Decimal, _
            ByVal Kingaku As System.Decimal, _
            ByVal KoseiHi As System.Decimal, _
            ByVal ZenkiHi As System.Decimal, _
            ByVal ZenkiHiZogenGaku As System.Decimal) As C_ZaiKb2SankiHikakuBsKoseiRow

            ' NewRow goes through NewRowFromBuilder, so the detached row is always the typed row
            ' class and the CType cannot fail.
            Dim C_ZaiKb2SankiHikakuBsKoseiRow As C_ZaiKb2SankiHikakuBsKoseiRow = CType(Me.NewRow, C_ZaiKb2SankiHikakuBsKoseiRow)
            ' The array must list values in the same order that InitClass adds the columns,
            ' because ItemArray assigns them by position. Swapping two Decimal arguments here
            ' would silently store each value in the other column.
            Dim columnValuesArray() As Object = New Object() _
                { _
                    KomokuShikibetsuID, _
                    HyojiName, _
                    ZenzennenKingaku, _
                    ZenzenkiKoseiHi, _
                    ZennenKingaku, _
                    ZenkiKoseiHi, _
                    ZenkiZenkiHi, _
                    ZenkiZenkiHiZogenGaku, _
                    Kingaku, _
                    KoseiHi, _
                    ZenkiHi, _
                    ZenkiHiZogenGaku _
                }
            ' The values are set while the row is still detached, so the unique-key check happens
            ' only at Rows.Add. For example, calling this twice with KomokuShikibetsuID 5 adds the
            ' first row and throws ConstraintException on the second while constraints are
            ' enforced.
            C_ZaiKb2SankiHikakuBsKoseiRow.ItemArray = columnValuesArray
            Me.Rows.Add(C_ZaiKb2SankiHikakuBsKoseiRow)
            Return C_ZaiKb2SankiHikakuBsKoseiRow
        End Function

        ''' <summary>
        ''' 項目識別ID をキーとして行オブジェクトを取得します．
        ''' </summary>
        Public Function FindByKomokuShikibetsuID(ByVal KomokuShikibetsuID As System.Int32) As C_ZaiKb2SankiHikakuBsKoseiRow
            ' Rows.Find works only when the table has a primary key, which the UniqueConstraint
            ' created with isPrimaryKey True in InitClass provides. It returns Nothing when no row
            ' has the given ID.
            Return CType(Me.Rows.Find(New Object() {KomokuShikibetsuID}), C_ZaiKb2SankiHikakuBsKoseiRow)
        End Function

        ''' <summary>
        ''' Enumerates Rows untyped, so each item must be cast to the typed row by the caller.
        ''' </summary>
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' The base Clone builds its copy through CreateInstance. InitVars then re-points the
        ''' column fields at the clone's columns by name.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As C_ZaiKb2SankiHikakuBsKoseiDataTable = CType(MyBase.Clone, C_ZaiKb2SankiHikakuBsKoseiDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Returning the typed class is what makes Clone and other base-class copies produce this
        ''' table type instead of a plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable
            Return New C_ZaiKb2SankiHikakuBsKoseiDataTable()
        End Function

        ''' <summary>
        ''' Looks each column up by its fixed name. The row accessors read these fields, so a field
        ''' left Nothing here makes the matching row property throw NullReferenceException.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnKomokuShikibetsuID = Me.Columns("KomokuShikibetsuID")
            Me.columnHyojiName = Me.Columns("HyojiName")
            Me.columnZenzennenKingaku = Me.Columns("ZenzennenKingaku")
            Me.columnZenzenkiKoseiHi = Me.Columns("ZenzenkiKoseiHi")
            Me.columnZennenKingaku = Me.Columns("ZennenKingaku")
            Me.columnZenkiKoseiHi = Me.Columns("ZenkiKoseiHi")
            Me.columnZenkiZenkiHi = Me.Columns("ZenkiZenkiHi")
            Me.columnZenkiZenkiHiZogenGaku = Me.Columns("ZenkiZenkiHiZogenGaku")
            Me.columnKingaku = Me.Columns("Kingaku")
            Me.columnKoseiHi = Me.Columns("KoseiHi")
            Me.columnZenkiHi = Me.Columns("ZenkiHi")
            Me.columnZenkiHiZogenGaku = Me.Columns("ZenkiHiZogenGaku")
        End Sub

        ''' <summary>
        ''' Column order here defines the positions used by the ItemArray in
        ''' AddC_ZaiKb2SankiHikakuBsKoseiRow. KomokuShikibetsuID is the only column given a key or a
        ''' null rule; the other eleven accept DBNull.
        ''' </summary>
        Private Sub InitClass()
            columnKomokuShikibetsuID = New DataColumn("KomokuShikibetsuID", GetType(System.Int32), Nothing, MappingType.Element)
            Me.Columns.Add(columnKomokuShikibetsuID)
            columnHyojiName = New DataColumn("HyojiName", GetType(System.String), Nothing, MappingType.Element)
            Me.Columns.Add(columnHyojiName)
            columnZenzennenKingaku = New DataColumn("ZenzennenKingaku", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(columnZenzennenKingaku)
            columnZenzenkiKoseiHi = New DataColumn("ZenzenkiKoseiHi", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(columnZenzenkiKoseiHi)
            columnZennenKingaku = New DataColumn("ZennenKingaku", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(columnZennenKingaku)
            columnZenkiKoseiHi = New DataColumn("ZenkiKoseiHi", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(columnZenkiKoseiHi)
            columnZenkiZenkiHi = New DataColumn("ZenkiZenkiHi", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(columnZenkiZenkiHi)
            columnZenkiZenkiHiZogenGaku = New DataColumn("ZenkiZenkiHiZogenGaku", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(columnZenkiZenkiHiZogenGaku)
            columnKingaku = New DataColumn("Kingaku", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(columnKingaku)
            columnKoseiHi = New DataColumn("KoseiHi", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(columnKoseiHi)
            columnZenkiHi = New DataColumn("ZenkiHi", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(columnZenkiHi)
            columnZenkiHiZogenGaku = New DataColumn("ZenkiHiZogenGaku", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(columnZenkiHiZogenGaku)
            ' The True argument makes this constraint the primary key, which
            ' FindByKomokuShikibetsuID depends on.
            Me.Constraints.Add(New UniqueConstraint("CZaiKb2SankiHikakuBsKoseiDataKey1", New DataColumn() {columnKomokuShikibetsuID}, True))
            ' With AllowDBNull False, adding a row whose ID is DBNull, or setting
            ' NKomokuShikibetsuID to DBNull on an attached row, throws NoNullAllowedException.
            Me.columnKomokuShikibetsuID.AllowDBNull = False
            Me.columnKomokuShikibetsuID.Unique = True
        End Sub

        ''' <summary>
        ''' 新しい行オブジェクトを作成します．
        ''' </summary>
        Public Function NewC_ZaiKb2SankiHikakuBsKoseiRow() As C_ZaiKb2SankiHikakuBsKoseiRow
            ' The returned row is detached. It joins the table only through
            ' AddC_ZaiKb2SankiHikakuBsKoseiRow or Rows.Add.
            Return CType(Me.NewRow, C_ZaiKb2SankiHikakuBsKoseiRow)
        End Function

        ''' <summary>
        ''' データ行に対応する行オブジェクトを作成します．
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Called by NewRow and by loading code, so every row this table creates is the typed
            ' row.
            Return New C_ZaiKb2SankiHikakuBsKoseiRow(builder)
        End Function

        ''' <summary>
        ''' 行オブジェクトの実体の型情報を返します．
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base table which row type it produces, matching NewRowFromBuilder.
            Return GetType(C_ZaiKb2SankiHikakuBsKoseiRow)
        End Function

        ''' <summary>
        ''' 行が変更されたときに発生します．
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base event fires first, then the typed event. It is raised only when at least
            ' one handler is attached, and it wraps the same row and action.
            MyBase.OnRowChanged(e)
            If Not (Me.C_ZaiKb2SankiHikakuBsKoseiRowChangedEvent Is Nothing) Then
                RaiseEvent C_ZaiKb2SankiHikakuBsKoseiRowChanged(Me, New C_ZaiKb2SankiHikakuBsKoseiRowChangeEvent(CType(e.Row, C_ZaiKb2SankiHikakuBsKoseiRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' 行が変更中に発生します．
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Same pattern for the changing phase, which fires before the change is committed.
            MyBase.OnRowChanging(e)
            If Not (Me.C_ZaiKb2SankiHikakuBsKoseiRowChangingEvent Is Nothing) Then
                RaiseEvent C_ZaiKb2SankiHikakuBsKoseiRowChanging(Me, New C_ZaiKb2SankiHikakuBsKoseiRowChangeEvent(CType(e.Row, C_ZaiKb2SankiHikakuBsKoseiRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' 行が削除されたときに発生します．
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Same pattern after a deletion. The row passed along is in the Deleted state, so
            ' reading its current values would throw.
            MyBase.OnRowDeleted(e)
            If Not (Me.C_ZaiKb2SankiHikakuBsKoseiRowDeletedEvent Is Nothing) Then
                RaiseEvent C_ZaiKb2SankiHikakuBsKoseiRowDeleted(Me, New C_ZaiKb2SankiHikakuBsKoseiRowChangeEvent(CType(e.Row, C_ZaiKb2SankiHikakuBsKoseiRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' 行が削除中に発生します．
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Same pattern before a deletion, while the row's values can still be read.
            MyBase.OnRowDeleting(e)
            If Not (Me.C_ZaiKb2SankiHikakuBsKoseiRowDeletingEvent Is Nothing) Then
                RaiseEvent C_ZaiKb2SankiHikakuBsKoseiRowDeleting(Me, New C_ZaiKb2SankiHikakuBsKoseiRowChangeEvent(CType(e.Row, C_ZaiKb2SankiHikakuBsKoseiRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Rows.Remove behaves like Delete followed by AcceptChanges, so the row leaves the table
        ''' with no Deleted state left for later change tracking.
        ''' </summary>
        Public Sub RemoveC_ZaiKb2SankiHikakuBsKoseiRow(ByVal row As C_ZaiKb2SankiHikakuBsKoseiRow)
            Me.Rows.Remove(row)
        End Sub

    End Class
#End Region 'C_ZaiKb2SankiHikakuBsKoseiDataTable

#Region " C_ZaiKb2SankiHikakuBsKoseiRow "

    ''' <summary>
    ''' Typed row. Every accessor reaches its cell by the column's name taken from the owning typed
    ''' table.
    ''' </summary>
    <Diagnostics.DebuggerStepThrough()> _
    Public Class C_ZaiKb2SankiHikakuBsKoseiRow
        Inherits DataRow

        ''' <summary>
        ''' Owning table, cast once at construction and reused for every column lookup.
        ''' </summary>
        Private tableC_ZaiKb2SankiHikakuBsKosei As C_ZaiKb2SankiHikakuBsKoseiDataTable

        ''' <summary>
        ''' The builder ties the row to its table, so Me.Table is already set and the cast succeeds
        ''' because only the typed table creates these rows.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiKb2SankiHikakuBsKosei = CType(Me.Table, C_ZaiKb2SankiHikakuBsKoseiDataTable)
        End Sub

        ''' <summary>
        ''' N-prefixed accessors read and write the raw cell as Object, returning DBNull as it is.
        ''' The setter relies on the DataColumn to convert or reject the value.
        ''' </summary>
        Public Property NKomokuShikibetsuID() As Object
            Get
                Return Me(Me.tableC_ZaiKb2SankiHikakuBsKosei.KomokuShikibetsuIDColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKb2SankiHikakuBsKosei.KomokuShikibetsuIDColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' 項目識別ID
        ''' </summary>
        Public Property KomokuShikibetsuID() As Integer
            Get
                ' Unlike the other typed getters, this one has no Try block, so an exception from
                ' NInt passes through unwrapped.
                Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKb2SankiHikakuBsKosei.KomokuShikibetsuIDColumn.ColumnName))
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableC_ZaiKb2SankiHikakuBsKosei.KomokuShikibetsuIDColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to HyojiName; unlike the typed String property, the setter accepts DBNull
        ''' directly.
        ''' </summary>
        Public Property NHyojiName() As Object
            Get
                Return Me(Me.tableC_ZaiKb2SankiHikakuBsKosei.HyojiNameColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKb2SankiHikakuBsKosei.HyojiNameColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' 表示名
        ''' </summary>
        Public Property HyojiName() As String
            Get
                ' An InvalidCastException from NStr is rethrown as StrongTypingException, with the
                ' original exception kept as the inner exception.
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKb2SankiHikakuBsKosei.HyojiNameColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                ' Setting Nothing through this typed setter stores Nothing in the cell; use
                ' SetHyojiNameNull to store DBNull explicitly.
                Me(Me.tableC_ZaiKb2SankiHikakuBsKosei.HyojiNameColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to ZenzennenKingaku, same Object semantics as NKomokuShikibetsuID.
        ''' </summary>
        Public Property NZenzennenKingaku() As Object
            Get
                Return Me(Me.tableC_ZaiKb2SankiHikakuBsKosei.ZenzennenKingakuColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKb2SankiHikakuBsKosei.ZenzennenKingakuColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' 前々年度金額
        ''' </summary>
        Public Property ZenzennenKingaku() As Decimal
            Get
                Try
                    ' The Decimal getters follow one pattern: the raw cell goes through NDec, and
                    ' only an InvalidCastException is translated to StrongTypingException.
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKb2SankiHikakuBsKosei.ZenzennenKingakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiKb2SankiHikakuBsKosei.ZenzennenKingakuColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to ZenzenkiKoseiHi.
        ''' </summary>
        Public Property NZenzenkiKoseiHi() As Object
            Get
                Return Me(Me.tableC_ZaiKb2SankiHikakuBsKosei.ZenzenkiKoseiHiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKb2SankiHikakuBsKosei.ZenzenkiKoseiHiColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' 前々期構成費
        ''' </summary>
        Public Property ZenzenkiKoseiHi() As Decimal
            Get
                Try
                    ' Same NDec and exception translation as ZenzennenKingaku.
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKb2SankiHikakuBsKosei.ZenzenkiKoseiHiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiKb2SankiHikakuBsKosei.ZenzenkiKoseiHiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to ZennenKingaku.
        ''' </summary>
        Public Property NZennenKingaku() As Object
            Get
                Return Me(Me.tableC_ZaiKb2SankiHikakuBsKosei.ZennenKingakuColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKb2SankiHikakuBsKosei.ZennenKingakuColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' 前年度金額
        ''' </summary>
        Public Property ZennenKingaku() As Decimal
            Get
                Try
                    ' Same NDec and exception translation as ZenzennenKingaku.
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKb2SankiHikakuBsKosei.ZennenKingakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiKb2SankiHikakuBsKosei.ZennenKingakuColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to ZenkiKoseiHi.
        ''' </summary>
        Public Property NZenkiKoseiHi() As Object
            Get
                Return Me(Me.tableC_ZaiKb2SankiHikakuBsKosei.ZenkiKoseiHiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKb2SankiHikakuBsKosei.ZenkiKoseiHiColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' 前期構成費
        ''' </summary>
        Public Property ZenkiKoseiHi() As Decimal
            Get
                Try
                    ' Same NDec and exception translation as ZenzennenKingaku.
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKb2SankiHikakuBsKosei.ZenkiKoseiHiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiKb2SankiHikakuBsKosei.ZenkiKoseiHiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to ZenkiZenkiHi.
        ''' </summary>
        Public Property NZenkiZenkiHi() As Object
            Get
                Return Me(Me.tableC_ZaiKb2SankiHikakuBsKosei.ZenkiZenkiHiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKb2SankiHikakuBsKosei.ZenkiZenkiHiColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' 前期_前期比
        ''' </summary>
        Public Property ZenkiZenkiHi() As Decimal
            Get
                Try
                    ' Same NDec and exception translation as ZenzennenKingaku.
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKb2SankiHikakuBsKosei.ZenkiZenkiHiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiKb2SankiHikakuBsKosei.ZenkiZenkiHiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to ZenkiZenkiHiZogenGaku.
        ''' </summary>
        Public Property NZenkiZenkiHiZogenGaku() As Object
            Get
                Return Me(Me.tableC_ZaiKb2SankiHikakuBsKosei.ZenkiZenkiHiZogenGakuColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKb2SankiHikakuBsKosei.ZenkiZenkiHiZogenGakuColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' 前期_前期比_増減額
        ''' </summary>
        Public Property ZenkiZenkiHiZogenGaku() As Decimal
            Get
                Try
                    ' Same NDec and exception translation as ZenzennenKingaku.
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKb2SankiHikakuBsKosei.ZenkiZenkiHiZogenGakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiKb2SankiHikakuBsKosei.ZenkiZenkiHiZogenGakuColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to Kingaku.
        ''' </summary>
        Public Property NKingaku() As Object
            Get
                Return Me(Me.tableC_ZaiKb2SankiHikakuBsKosei.KingakuColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKb2SankiHikakuBsKosei.KingakuColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' 金額
        ''' </summary>
        Public Property Kingaku() As Decimal
            Get
                Try
                    ' Same NDec and exception translation as ZenzennenKingaku.
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKb2SankiHikakuBsKosei.KingakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiKb2SankiHikakuBsKosei.KingakuColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to KoseiHi.
        ''' </summary>
        Public Property NKoseiHi() As Object
            Get
                Return Me(Me.tableC_ZaiKb2SankiHikakuBsKosei.KoseiHiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKb2SankiHikakuBsKosei.KoseiHiColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' 構成費
        ''' </summary>
        Public Property KoseiHi() As Decimal
            Get
                Try
                    ' Same NDec and exception translation as ZenzennenKingaku.
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKb2SankiHikakuBsKosei.KoseiHiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiKb2SankiHikakuBsKosei.KoseiHiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to ZenkiHi.
        ''' </summary>
        Public Property NZenkiHi() As Object
            Get
                Return Me(Me.tableC_ZaiKb2SankiHikakuBsKosei.ZenkiHiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKb2SankiHikakuBsKosei.ZenkiHiColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' 前期比
        ''' </summary>
        Public Property ZenkiHi() As Decimal
            Get
                Try
                    ' Same NDec and exception translation as ZenzennenKingaku.
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKb2SankiHikakuBsKosei.ZenkiHiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiKb2SankiHikakuBsKosei.ZenkiHiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to ZenkiHiZogenGaku.
        ''' </summary>
        Public Property NZenkiHiZogenGaku() As Object
            Get
                Return Me(Me.tableC_ZaiKb2SankiHikakuBsKosei.ZenkiHiZogenGakuColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKb2SankiHikakuBsKosei.ZenkiHiZogenGakuColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' 前期比増減額
        ''' </summary>
        Public Property ZenkiHiZogenGaku() As Decimal
            Get
                Try
                    ' Same NDec and exception translation as ZenzennenKingaku.
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKb2SankiHikakuBsKosei.ZenkiHiZogenGakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiKb2SankiHikakuBsKosei.ZenkiHiZogenGakuColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' The Is...Null and Set...Null pairs exist for the eleven nullable columns only.
        ''' KomokuShikibetsuID has none because its column forbids DBNull.
        ''' </summary>
        Public Function IsHyojiNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2SankiHikakuBsKosei.HyojiNameColumn.ColumnName)
        End Function

        Public Sub SetHyojiNameNull()
            ' Writes DBNull rather than Nothing, so IsHyojiNameNull returns True afterwards.
            Me(Me.tableC_ZaiKb2SankiHikakuBsKosei.HyojiNameColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when the cell holds DBNull, which the typed Decimal getter does not reveal on its
        ''' own.
        ''' </summary>
        Public Function IsZenzennenKingakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2SankiHikakuBsKosei.ZenzennenKingakuColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull in the cell.
        ''' </summary>
        Public Sub SetZenzennenKingakuNull()
            Me(Me.tableC_ZaiKb2SankiHikakuBsKosei.ZenzennenKingakuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when the cell holds DBNull.
        ''' </summary>
        Public Function IsZenzenkiKoseiHiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2SankiHikakuBsKosei.ZenzenkiKoseiHiColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull in the cell.
        ''' </summary>
        Public Sub SetZenzenkiKoseiHiNull()
            Me(Me.tableC_ZaiKb2SankiHikakuBsKosei.ZenzenkiKoseiHiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when the cell holds DBNull.
        ''' </summary>
        Public Function IsZennenKingakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2SankiHikakuBsKosei.ZennenKingakuColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull in the cell.
        ''' </summary>
        Public Sub SetZennenKingakuNull()
            Me(Me.tableC_ZaiKb2SankiHikakuBsKosei.ZennenKingakuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when the cell holds DBNull.
        ''' </summary>
        Public Function IsZenkiKoseiHiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2SankiHikakuBsKosei.ZenkiKoseiHiColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull in the cell.
        ''' </summary>
        Public Sub SetZenkiKoseiHiNull()
            Me(Me.tableC_ZaiKb2SankiHikakuBsKosei.ZenkiKoseiHiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when the cell holds DBNull.
        ''' </summary>
        Public Function IsZenkiZenkiHiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2SankiHikakuBsKosei.ZenkiZenkiHiColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull in the cell.
        ''' </summary>
        Public Sub SetZenkiZenkiHiNull()
            Me(Me.tableC_ZaiKb2SankiHikakuBsKosei.ZenkiZenkiHiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when the cell holds DBNull.
        ''' </summary>
        Public Function IsZenkiZenkiHiZogenGakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2SankiHikakuBsKosei.ZenkiZenkiHiZogenGakuColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull in the cell.
        ''' </summary>
        Public Sub SetZenkiZenkiHiZogenGakuNull()
            Me(Me.tableC_ZaiKb2SankiHikakuBsKosei.ZenkiZenkiHiZogenGakuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when the cell holds DBNull.
        ''' </summary>
        Public Function IsKingakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2SankiHikakuBsKosei.KingakuColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull in the cell.
        ''' </summary>
        Public Sub SetKingakuNull()
            Me(Me.tableC_ZaiKb2SankiHikakuBsKosei.KingakuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when the cell holds DBNull.
        ''' </summary>
        Public Function IsKoseiHiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2SankiHikakuBsKosei.KoseiHiColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull in the cell.
        ''' </summary>
        Public Sub SetKoseiHiNull()
            Me(Me.tableC_ZaiKb2SankiHikakuBsKosei.KoseiHiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when the cell holds DBNull.
        ''' </summary>
        Public Function IsZenkiHiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2SankiHikakuBsKosei.ZenkiHiColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull in the cell.
        ''' </summary>
        Public Sub SetZenkiHiNull()
            Me(Me.tableC_ZaiKb2SankiHikakuBsKosei.ZenkiHiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when the cell holds DBNull.
        ''' </summary>
        Public Function IsZenkiHiZogenGakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2SankiHikakuBsKosei.ZenkiHiZogenGakuColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull in the cell.
        ''' </summary>
        Public Sub SetZenkiHiZogenGakuNull()
            Me(Me.tableC_ZaiKb2SankiHikakuBsKosei.ZenkiHiZogenGakuColumn.ColumnName) = System.Convert.DBNull
        End Sub
    End Class
#End Region 'C_ZaiKb2SankiHikakuBsKoseiRow

#Region " C_ZaiKb2SankiHikakuBsKoseiRowChangeEvent "

    ''' <summary>
    ''' 行(C_ZaiKb2SankiHikakuBsKoseiRow)が変更されたときに発生するイベントクラス
    ''' </summary>
    <Diagnostics.DebuggerStepThrough()> _
    Public Class C_ZaiKb2SankiHikakuBsKoseiRowChangeEvent
        Inherits EventArgs

        ''' <summary>
        ''' Both fields are set once in the constructor and exposed read-only, so handlers see the
        ''' row and action exactly as the table reported them.
        ''' </summary>
        Private eventRow As C_ZaiKb2SankiHikakuBsKoseiRow
        ''' <summary>
        ''' Holds the DataRowAction copied from the base event, such as Add, Change or Delete.
        ''' </summary>
        Private eventAction As DataRowAction

        ''' <summary>
        ''' 新しい C_ZaiKb2SankiHikakuBsKoseiRowChangeEvent の
        ''' インスタンスを初期化します．
        ''' </summary>
        Public Sub New(ByVal row As C_ZaiKb2SankiHikakuBsKoseiRow, ByVal action As DataRowAction)
            ' Stores the references without checking them, so a Nothing row would be passed on to
            ' handlers unchanged.
            MyBase.New()
            eventRow = row
            eventAction = action
        End Sub

        ''' <summary>
        ''' 発生させた行を取得します．
        ''' </summary>
        Public ReadOnly Property Row() As C_ZaiKb2SankiHikakuBsKoseiRow
            Get
                ' The same row object the table raised the event for, not a copy, so edits made
                ' here affect the table.
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' 行の変更方法(DataRowAction)を取得します．
        ''' </summary>
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' The action taken from the base DataRowChangeEventArgs.
                Return Me.eventAction
            End Get
        End Property

    End Class
#End Region 'C_ZaiKb2SankiHikakuBsKoseiRowChangeEvent

    ''' <summary>
    ''' C_ZaiKb2SankiHikakuBsKoseiRowChangeEvent のデリゲート
    ''' </summary>
    Public Delegate Sub C_ZaiKb2SankiHikakuBsKoseiRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiKb2SankiHikakuBsKoseiRowChangeEvent)

End Class
