' Defines a typed DataSet with exactly one table of fourteen columns, plus the typed table, typed
' row, event-argument class and delegate nested inside it. Construction goes one of three ways.
' The default constructor builds the layout from code. The serialization constructor and
' ReadXmlSerializable rebuild it from an XML schema: they wrap the named table, merge the rest,
' then call InitVars. Both the DataSet and the table cache references to their table and columns.
' Those caches must be re-bound through InitVars after anything that replaces the underlying
' objects, such as Clone, Merge or removing the table. Row properties resolve columns through the
' table's cached column accessors and read or write by column name.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Collections

'''<summary>
'''CZaiCfUchiwakehyoOutputMeisaiData
'''</summary>
<Serializable(), _
 System.ComponentModel.ToolboxItem(True), _
 System.ComponentModel.DesignerCategory("code"), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class CZaiCfUchiwakehyoOutputMeisaiData
    Inherits DataSet

#Region "定数"
    ''' <summary>
    ''' Assigned to DataSetName by InitClass only; a DataSet rebuilt from a serialized schema takes
    ''' the schema's name instead, which may differ.
    ''' </summary>
    Public Const TypeDataSetId As String = "CZaiCfUchiwakehyoOutputMeisaiData"
#End Region

#Region "フィールド"
    ''' <summary>
    ''' Cached pointer to the single typed table. InitVars keeps it in step with the Tables
    ''' collection, and it becomes Nothing when that table is removed or absent from an incoming
    ''' schema.
    ''' </summary>
    Private tableC_ZaiCFUchiwakehyoOutputMeisai As C_ZaiCFUchiwakehyoOutputMeisaiDataTable
#End Region

#Region "コンストラクタ"
    ''' <summary>
    ''' Builds the default layout first and subscribes to schema changes afterwards, so the table
    ''' added by InitClass is in place before any handler runs.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
        ' One handler instance serves both the Tables and Relations collections; SchemaChanged
        ' does not tell them apart.
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = New System.ComponentModel.CollectionChangeEventHandler(AddressOf SchemaChanged)
        AddHandler DirectCast(Me, DataSet).Tables.CollectionChanged, schemaChangedHandler
        AddHandler DirectCast(Me, DataSet).Relations.CollectionChanged, schemaChangedHandler
    End Sub

    ''' <summary>
    ''' Deserialization path: the schema is stored as an XML string under the "XmlSchema" key and
    ''' the data separately. If the schema string is Nothing, the code-built layout from InitClass
    ''' is used instead.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New()
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler
        ' info.GetValue throws a SerializationException if the "XmlSchema" entry is missing
        ' entirely; only a stored Nothing reaches the Else branch.
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))
        If (strSchema IsNot Nothing) Then
            Dim ds As DataSet
            ds = New DataSet()
            ' Parses the schema into a plain DataSet, so the table definitions can be inspected
            ' before anything is added to this instance.
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            ' Only the table with this exact name gets the typed wrapper; any other tables in the
            ' schema arrive as plain DataTables through the Merge below.
            If (ds.Tables("C_ZaiCFUchiwakehyoOutputMeisai") IsNot Nothing) Then
                ' The wrapping constructor copies table-level settings but no columns, so the
                ' typed table starts empty and its columns come from the Merge.
                MyBase.Tables.Add(New C_ZaiCFUchiwakehyoOutputMeisaiDataTable(ds.Tables("C_ZaiCFUchiwakehyoOutputMeisai")))
            End If
            ' Dataset-level settings are copied from the parsed schema, replacing the en-US locale
            ' and other defaults InitClass would have set.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            ' EnforceConstraints is copied before the merge, so constraints from the schema are
            ' checked under the incoming setting.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merging with preserveChanges False and MissingSchemaAction.Add matches the typed
            ' table by name. It adds the schema's columns to it and adds any other tables whole.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must run after the Merge: until then the typed table's column fields are Nothing,
            ' because its wrapping constructor never calls InitClass.
            Me.InitVars()
        Else
            ' Without a schema, the fixed fourteen-column layout from code is used.
            Me.InitClass()
        End If
        ' Loads the serialized row data into the tables built above; it must follow the schema
        ' steps so the columns exist to receive values.
        Me.GetSerializationData(info, context)
        ' Subscribed only after the rebuild, so table additions during deserialization never reach
        ' SchemaChanged.
        schemaChangedHandler = New System.ComponentModel.CollectionChangeEventHandler(AddressOf SchemaChanged)
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
    End Sub
#End Region

#Region "プロパティ"
    ''' <summary>
    ''' Hidden from property browsers; Content visibility directs designers to the table's contents
    ''' rather than the reference. May return Nothing after the table has been removed.
    ''' </summary>
    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property C_ZaiCFUchiwakehyoOutputMeisai() As C_ZaiCFUchiwakehyoOutputMeisaiDataTable
        Get
            Return Me.tableC_ZaiCFUchiwakehyoOutputMeisai
        End Get
    End Property
#End Region

#Region "メソッド"
    ''' <summary>
    ''' The base Clone copies structure without rows. InitVars then points the clone's cached fields
    ''' at its own table and columns rather than at this instance's.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As CZaiCfUchiwakehyoOutputMeisaiData
        cln = CType(MyBase.Clone, CZaiCfUchiwakehyoOutputMeisaiData)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Returning False keeps designer serialization from writing out the Tables collection.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returning False keeps designer serialization from writing out the Relations collection.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' XML read path: Reset empties this DataSet first, so existing tables and relations are
    ''' discarded. The XML is then read into a plain DataSet and its table is wrapped and merged
    ''' exactly as in the serialization constructor.
    ''' </summary>
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As XmlReader)
        Me.Reset()
        Dim ds As DataSet
        ds = New DataSet()
        ' ReadXml pulls both any inline schema and the rows, so unlike the constructor path the
        ' Merge below also brings data.
        ds.ReadXml(reader)
        If (ds.Tables("C_ZaiCFUchiwakehyoOutputMeisai") IsNot Nothing) Then
            ' If the XML has no table with this name, nothing is wrapped and the cached field ends
            ' up Nothing after InitVars.
            Me.Tables.Add(New C_ZaiCFUchiwakehyoOutputMeisaiDataTable(ds.Tables("C_ZaiCFUchiwakehyoOutputMeisai")))
        End If
        Me.DataSetName = ds.DataSetName
        Me.Prefix = ds.Prefix
        Me.Namespace = ds.Namespace
        Me.Locale = ds.Locale
        Me.CaseSensitive = ds.CaseSensitive
        Me.EnforceConstraints = ds.EnforceConstraints
        ' Also merges rows into the typed table, because the plain DataSet holds data as well as
        ' schema here.
        Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
        Me.InitVars()
    End Sub

    ''' <summary>
    ''' Builds the schema object that XML serialization exposes by writing this DataSet's own schema
    ''' to memory and parsing it back.
    ''' </summary>
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        Dim stream As New System.IO.MemoryStream()
        Me.WriteXmlSchema(New XmlTextWriter(stream, Nothing))
        ' Rewinds the stream so the reader starts at the schema's first byte; left at the end, the
        ' read would find no content.
        stream.Position = 0
        Return System.Xml.Schema.XmlSchema.Read(New XmlTextReader(stream), Nothing)
    End Function

    ''' <summary>
    ''' Re-binds the cached table reference by name and then the table's column cache. Callers must
    ''' run it after anything that swaps tables or columns.
    ''' </summary>
    Friend Sub InitVars()
        ' CType throws InvalidCastException if a table with this name exists but is a plain
        ' DataTable rather than the typed one; a missing table yields Nothing.
        Me.tableC_ZaiCFUchiwakehyoOutputMeisai = CType(MyBase.Tables("C_ZaiCFUchiwakehyoOutputMeisai"), C_ZaiCFUchiwakehyoOutputMeisaiDataTable)
        ' The nested InitVars runs only when the table exists, so a DataSet without it leaves the
        ' field Nothing without failing.
        If (Not (Me.tableC_ZaiCFUchiwakehyoOutputMeisai) Is Nothing) Then
            Me.tableC_ZaiCFUchiwakehyoOutputMeisai.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Default layout: en-US locale, case-insensitive string comparison and enforced constraints.
    ''' The typed table's own constructor creates its fourteen columns before it is added here.
    ''' </summary>
    Private Sub InitClass()
        MyBase.DataSetName = TypeDataSetId
        MyBase.Prefix = ""
        MyBase.Locale = New System.Globalization.CultureInfo("en-US")
        MyBase.CaseSensitive = False
        MyBase.EnforceConstraints = True
        Me.tableC_ZaiCFUchiwakehyoOutputMeisai = New C_ZaiCFUchiwakehyoOutputMeisaiDataTable()
        MyBase.Tables.Add(Me.tableC_ZaiCFUchiwakehyoOutputMeisai)
    End Sub

    ''' <summary>
    ''' Tells designers not to serialize the typed table property, matching ShouldSerializeTables.
    ''' </summary>
    Private Function ShouldSerializeC_ZaiCFUchiwakehyoOutputMeisai() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Only Remove actions trigger a re-bind, so removing the table sets the cached field to
    ''' Nothing rather than leaving it pointing at a detached table.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub
#End Region

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' 内訳表アウトプットテーブル明細
    ''' </summary>
    ''' -----------------------------------------------------------------------------
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class C_ZaiCFUchiwakehyoOutputMeisaiDataTable
        Inherits DataTable
        Implements IEnumerable

#Region "フィールド"
        ''' <summary>
        ''' Cached column references, filled by InitClass for a code-built table or by InitVars
        ''' after columns arrive from a schema or clone. Row properties use them only to obtain
        ''' column names.
        ''' </summary>
        Private columnDisplayOrder As DataColumn
        Private columnCFKamokuCode As DataColumn
        Private columnCFKamokuName As DataColumn
        Private columnMidashiMeisaiKbn As DataColumn
        Private columnShikibetsuKamokuKbn As DataColumn
        Private columnShikibetsuKamokuCode As DataColumn
        Private columnChoseiKamokuName As DataColumn
        Private columnZaimuKamokuName As DataColumn
        Private columnTateLineKbn As DataColumn
        Private columnHojoCode As DataColumn
        Private columnHojoName As DataColumn
        Private columnKingaku As DataColumn
        Private columnKagenKbn As DataColumn
        Private columnInyoKbn As DataColumn
#End Region

#Region "コンストラクタ"
        ''' <summary>
        ''' Creates a table named for the DataSet's lookup key and builds all fourteen columns
        ''' immediately.
        ''' </summary>
        Friend Sub New()
            MyBase.New("C_ZaiCFUchiwakehyoOutputMeisai")
            Me.InitClass()
        End Sub

        ''' <summary>
        ''' Wrapping constructor used during deserialization: copies table-level settings from an
        ''' untyped table but no columns or rows. It expects a table that belongs to a DataSet,
        ''' because the source's DataSet properties are read.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            ' CaseSensitive, Locale and Namespace are set only where the source table differs from
            ' its DataSet. Otherwise the property stays unset here and can follow the owning
            ' DataSet once added.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name string, so two CultureInfo objects for the same
            ' culture count as equal.
            If (table.Locale.ToString() <> table.DataSet.Locale.ToString()) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix, MinimumCapacity and DisplayExpression are copied unconditionally.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
#End Region

#Region "プロパティ"
        ''' <summary>
        ''' Equals Rows.Count, which still includes rows marked Deleted until changes are accepted.
        ''' </summary>
        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Friend accessors exist for the row class, which reads ColumnName from them on every
        ''' property access.
        ''' </summary>
        Friend ReadOnly Property DisplayOrderColumn() As DataColumn
            Get
                Return Me.columnDisplayOrder
            End Get
        End Property

        Friend ReadOnly Property CFKamokuCodeColumn() As DataColumn
            Get
                Return Me.columnCFKamokuCode
            End Get
        End Property

        Friend ReadOnly Property CFKamokuNameColumn() As DataColumn
            Get
                Return Me.columnCFKamokuName
            End Get
        End Property

        Friend ReadOnly Property MidashiMeisaiKbnColumn() As DataColumn
            Get
                Return Me.columnMidashiMeisaiKbn
            End Get
        End Property

        Friend ReadOnly Property ShikibetsuKamokuKbnColumn() As DataColumn
            Get
                Return Me.columnShikibetsuKamokuKbn
            End Get
        End Property

        Friend ReadOnly Property ShikibetsuKamokuCodeColumn() As DataColumn
            Get
                Return Me.columnShikibetsuKamokuCode
            End Get
        End Property

        Friend ReadOnly Property ChoseiKamokuNameColumn() As DataColumn
            Get
                Return Me.columnChoseiKamokuName
            End Get
        End Property

        Friend ReadOnly Property ZaimuKamokuNameColumn() As DataColumn
            Get
                Return Me.columnZaimuKamokuName
            End Get
        End Property

        Friend ReadOnly Property TateLineKbnColumn() As DataColumn
            Get
                Return Me.columnTateLineKbn
            End Get
        End Property

        Friend ReadOnly Property HojoCodeColumn() As DataColumn
            Get
                Return Me.columnHojoCode
            End Get
        End Property

        Friend ReadOnly Property HojoNameColumn() As DataColumn
            Get
                Return Me.columnHojoName
            End Get
        End Property

        Friend ReadOnly Property KingakuColumn() As DataColumn
            Get
                Return Me.columnKingaku
            End Get
        End Property

        Friend ReadOnly Property KagenKbnColumn() As DataColumn
            Get
                Return Me.columnKagenKbn
            End Get
        End Property

        Friend ReadOnly Property InyoKbnColumn() As DataColumn
            Get
                Return Me.columnInyoKbn
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer by position. An index outside the rows throws IndexOutOfRangeException
        ''' from the underlying collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiCFUchiwakehyoOutputMeisaiRow
            Get
                Return CType(Me.Rows(index), C_ZaiCFUchiwakehyoOutputMeisaiRow)
            End Get
        End Property
#End Region

#Region "イベント"
        ''' <summary>
        ''' Typed versions of the four row events, raised from the On-overrides below after the base
        ''' DataTable events.
        ''' </summary>
        Public Event C_ZaiCFUchiwakehyoOutputMeisaiRowChanged As C_ZaiCFUchiwakehyoOutputMeisaiRowChangeEventHandler
        Public Event C_ZaiCFUchiwakehyoOutputMeisaiRowChanging As C_ZaiCFUchiwakehyoOutputMeisaiRowChangeEventHandler
        Public Event C_ZaiCFUchiwakehyoOutputMeisaiRowDeleted As C_ZaiCFUchiwakehyoOutputMeisaiRowChangeEventHandler
        Public Event C_ZaiCFUchiwakehyoOutputMeisaiRowDeleting As C_ZaiCFUchiwakehyoOutputMeisaiRowChangeEventHandler
#End Region

#Region "メソッド"
        ''' <summary>
        ''' Adds a row already built by this table, for example from
        ''' NewC_ZaiCFUchiwakehyoOutputMeisaiRow. A row that belongs to another table makes Rows.Add
        ''' throw.
        ''' </summary>
        Public Overloads Sub AddC_ZaiCFUchiwakehyoOutputMeisaiRow(ByVal row As C_ZaiCFUchiwakehyoOutputMeisaiRow)
            Me.Rows.Add(CType(row, DataRow))
        End Sub

        ''' <summary>
        ''' Creates, fills and adds a row in one call and returns it, so the row is attached and its
        ''' RowState is Added on return.
        ''' </summary>
        Public Overloads Function AddC_ZaiCFUchiwakehyoOutputMeisaiRow(ByVal DisplayOrder As Integer, ByVal CFKamokuCode As String, ByVal CFKamokuName As String, ByVal MidashiMeisaiKbn As String, ByVal ShikibetsuKamokuKbn As String, ByVal ShikibetsuKamokuCode As String, ByVal ChoseiKamokuName As String, ByVal ZaimuKamokuName As String, ByVal TateLineKbn As String, ByVal HojoCode As String, ByVal HojoName As String, ByVal Kingaku As Decimal, ByVal KagenKbn As String, ByVal InyoKbn As String) As C_ZaiCFUchiwakehyoOutputMeisaiRow
            Dim rowC_ZaiCFUchiwakehyoOutputMeisaiRow As C_ZaiCFUchiwakehyoOutputMeisaiRow
            rowC_ZaiCFUchiwakehyoOutputMeisaiRow = CType(Me.NewRow, C_ZaiCFUchiwakehyoOutputMeisaiRow)
            ' ItemArray assigns by position, so this order must match the column order in
            ' InitClass. For example, the twelfth value, Kingaku, lands in the twelfth column, the
            ' Decimal one.
            Dim columnValuesArray() As Object = New Object() {DisplayOrder, CFKamokuCode, CFKamokuName, MidashiMeisaiKbn, ShikibetsuKamokuKbn, ShikibetsuKamokuCode, ChoseiKamokuName, ZaimuKamokuName, TateLineKbn, HojoCode, HojoName, Kingaku, KagenKbn, InyoKbn}
            rowC_ZaiCFUchiwakehyoOutputMeisaiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowC_ZaiCFUchiwakehyoOutputMeisaiRow)
            Return rowC_ZaiCFUchiwakehyoOutputMeisaiRow
        End Function

        ''' <summary>
        ''' Enumerates the underlying DataRow objects; each item is typed as Object and must be cast
        ''' to the typed row by callers.
        ''' </summary>
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' The base Clone copies columns without rows. InitVars points the clone's column fields at
        ''' its own columns rather than at this table's.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As C_ZaiCFUchiwakehyoOutputMeisaiDataTable
            cln = CType(MyBase.Clone, C_ZaiCFUchiwakehyoOutputMeisaiDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The base class calls this when it needs a fresh instance, for Clone and Copy, so the
        ''' copies stay typed.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable
            Return New C_ZaiCFUchiwakehyoOutputMeisaiDataTable()
        End Function

        ''' <summary>
        ''' Re-binds every cached column by name. The Columns indexer returns Nothing for a name
        ''' that is absent, so a table built from a different schema leaves those fields Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnDisplayOrder = MyBase.Columns("DisplayOrder")
            Me.columnCFKamokuCode = MyBase.Columns("CFKamokuCode")
            Me.columnCFKamokuName = MyBase.Columns("CFKamokuName")
            Me.columnMidashiMeisaiKbn = MyBase.Columns("MidashiMeisaiKbn")
            Me.columnShikibetsuKamokuKbn = MyBase.Columns("ShikibetsuKamokuKbn")
            Me.columnShikibetsuKamokuCode = MyBase.Columns("ShikibetsuKamokuCode")
            Me.columnChoseiKamokuName = MyBase.Columns("ChoseiKamokuName")
            Me.columnZaimuKamokuName = MyBase.Columns("ZaimuKamokuName")
            Me.columnTateLineKbn = MyBase.Columns("TateLineKbn")
            Me.columnHojoCode = MyBase.Columns("HojoCode")
            Me.columnHojoName = MyBase.Columns("HojoName")
            Me.columnKingaku = MyBase.Columns("Kingaku")
            Me.columnKagenKbn = MyBase.Columns("KagenKbn")
            Me.columnInyoKbn = MyBase.Columns("InyoKbn")
        End Sub

        ''' <summary>
        ''' Fixed layout of fourteen columns: DisplayOrder as Int32, Kingaku as Decimal and the rest
        ''' as String. None has an expression, and each maps to an XML element.
        ''' </summary>
        Private Sub InitClass()
            Me.columnDisplayOrder = New DataColumn("DisplayOrder", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisplayOrder)
            Me.columnCFKamokuCode = New DataColumn("CFKamokuCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFKamokuCode)
            Me.columnCFKamokuName = New DataColumn("CFKamokuName", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFKamokuName)
            Me.columnMidashiMeisaiKbn = New DataColumn("MidashiMeisaiKbn", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMidashiMeisaiKbn)
            Me.columnShikibetsuKamokuKbn = New DataColumn("ShikibetsuKamokuKbn", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikibetsuKamokuKbn)
            Me.columnShikibetsuKamokuCode = New DataColumn("ShikibetsuKamokuCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikibetsuKamokuCode)
            Me.columnChoseiKamokuName = New DataColumn("ChoseiKamokuName", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoseiKamokuName)
            Me.columnZaimuKamokuName = New DataColumn("ZaimuKamokuName", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZaimuKamokuName)
            Me.columnTateLineKbn = New DataColumn("TateLineKbn", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTateLineKbn)
            Me.columnHojoCode = New DataColumn("HojoCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojoCode)
            Me.columnHojoName = New DataColumn("HojoName", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojoName)
            Me.columnKingaku = New DataColumn("Kingaku", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku)
            Me.columnKagenKbn = New DataColumn("KagenKbn", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKagenKbn)
            Me.columnInyoKbn = New DataColumn("InyoKbn", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInyoKbn)
        End Sub

        ''' <summary>
        ''' Returns a detached typed row with this table's columns; it is not in Rows until it is
        ''' passed to AddC_ZaiCFUchiwakehyoOutputMeisaiRow.
        ''' </summary>
        Public Function NewC_ZaiCFUchiwakehyoOutputMeisaiRow() As C_ZaiCFUchiwakehyoOutputMeisaiRow
            Return CType(Me.NewRow, C_ZaiCFUchiwakehyoOutputMeisaiRow)
        End Function

        ''' <summary>
        ''' Makes every NewRow call return the typed row class. The typed casts in Item, the Add
        ''' overload and the event overrides rely on this.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New C_ZaiCFUchiwakehyoOutputMeisaiRow(builder)
        End Function

        ''' <summary>
        ''' Reports the typed row class to the base DataTable for rows it creates internally.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(C_ZaiCFUchiwakehyoOutputMeisaiRow)
        End Function

        ''' <summary>
        ''' The base handlers run first. The typed event is raised only when a listener is attached,
        ''' checked through the event's hidden backing field, so no event arguments are allocated
        ''' otherwise.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.C_ZaiCFUchiwakehyoOutputMeisaiRowChangedEvent) Is Nothing) Then
                RaiseEvent C_ZaiCFUchiwakehyoOutputMeisaiRowChanged(Me, New C_ZaiCFUchiwakehyoOutputMeisaiRowChangeEvent(CType(e.Row, C_ZaiCFUchiwakehyoOutputMeisaiRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Same pattern before a change is committed; an exception from a listener here propagates
        ''' into the change in progress.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.C_ZaiCFUchiwakehyoOutputMeisaiRowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiCFUchiwakehyoOutputMeisaiRowChanging(Me, New C_ZaiCFUchiwakehyoOutputMeisaiRowChangeEvent(CType(e.Row, C_ZaiCFUchiwakehyoOutputMeisaiRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised after deletion; the row passed along is in the Deleted state.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ZaiCFUchiwakehyoOutputMeisaiRowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiCFUchiwakehyoOutputMeisaiRowDeleted(Me, New C_ZaiCFUchiwakehyoOutputMeisaiRowChangeEvent(CType(e.Row, C_ZaiCFUchiwakehyoOutputMeisaiRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised before the row is marked Deleted, with the same listener check.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ZaiCFUchiwakehyoOutputMeisaiRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiCFUchiwakehyoOutputMeisaiRowDeleting(Me, New C_ZaiCFUchiwakehyoOutputMeisaiRowChangeEvent(CType(e.Row, C_ZaiCFUchiwakehyoOutputMeisaiRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Rows.Remove detaches the row outright rather than marking it Deleted, so no deletion is
        ''' left to be tracked or rolled back.
        ''' </summary>
        Public Sub RemoveC_ZaiCFUchiwakehyoOutputMeisaiRow(ByVal row As C_ZaiCFUchiwakehyoOutputMeisaiRow)
            Me.Rows.Remove(CType(row, DataRow))
        End Sub
#End Region

    End Class

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' 内訳表アウトプットテーブル明細Row
    ''' </summary>
    ''' -----------------------------------------------------------------------------
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class C_ZaiCFUchiwakehyoOutputMeisaiRow
        Inherits DataRow

#Region "フィールド"
        ''' <summary>
        ''' Typed owner table, captured at construction; the properties use it to reach the cached
        ''' column accessors.
        ''' </summary>
        Private tableC_ZaiCFUchiwakehyoOutputMeisai As C_ZaiCFUchiwakehyoOutputMeisaiDataTable
#End Region

#Region "コンストラクタ"
        ''' <summary>
        ''' The builder supplies the owning table; the cast succeeds because only the typed table's
        ''' NewRowFromBuilder creates these rows.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiCFUchiwakehyoOutputMeisai = CType(MyBase.Table, C_ZaiCFUchiwakehyoOutputMeisaiDataTable)
        End Sub
#End Region

#Region "プロパティ"
        ''' <summary>
        ''' The N-prefixed properties pass the raw stored value through, DBNull included. Their
        ''' setters accept any Object, which the DataRow converts to the column type or rejects with
        ''' an exception.
        ''' </summary>
        Public Property NDisplayOrder() As Object
            Get
                Return MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.DisplayOrderColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.DisplayOrderColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Int32 column read through NullReplace.NInt. Any InvalidCastException is wrapped in
        ''' StrongTypingException with a message saying the value is DBNull; other exceptions pass
        ''' through unchanged.
        ''' </summary>
        Public Property DisplayOrder() As Integer
            Get
                Try
                    Return NullReplace.NInt(MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.DisplayOrderColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                ' The Integer value is boxed and stored; use SetDisplayOrderNull to store DBNull.
                MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.DisplayOrderColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object view of CFKamokuCode for callers that must see or store DBNull directly.
        ''' </summary>
        Public Property NCFKamokuCode() As Object
            Get
                Return MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.CFKamokuCodeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.CFKamokuCodeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' String column read through NullReplace.NStr; the catch applies only to
        ''' InvalidCastException.
        ''' </summary>
        Public Property CFKamokuCode() As String
            Get
                Try
                    Return NullReplace.NStr(MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.CFKamokuCodeColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Assigning Nothing here is handled by the DataRow item setter, not by this
                ' property.
                MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.CFKamokuCodeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object view of CFKamokuName; no conversion on read.
        ''' </summary>
        Public Property NCFKamokuName() As Object
            Get
                Return MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.CFKamokuNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.CFKamokuNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Read through NullReplace.NStr with the same exception wrapping as the other string
        ''' properties.
        ''' </summary>
        Public Property CFKamokuName() As String
            Get
                Try
                    Return NullReplace.NStr(MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.CFKamokuNameColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.CFKamokuNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object view of MidashiMeisaiKbn.
        ''' </summary>
        Public Property NMidashiMeisaiKbn() As Object
            Get
                Return MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.MidashiMeisaiKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.MidashiMeisaiKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' String read via NullReplace.NStr; write goes straight to the column by name.
        ''' </summary>
        Public Property MidashiMeisaiKbn() As String
            Get
                Try
                    Return NullReplace.NStr(MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.MidashiMeisaiKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.MidashiMeisaiKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object view of ShikibetsuKamokuKbn.
        ''' </summary>
        Public Property NShikibetsuKamokuKbn() As Object
            Get
                Return MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.ShikibetsuKamokuKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.ShikibetsuKamokuKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' String read via NullReplace.NStr, wrapped on InvalidCastException.
        ''' </summary>
        Public Property ShikibetsuKamokuKbn() As String
            Get
                Try
                    Return NullReplace.NStr(MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.ShikibetsuKamokuKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.ShikibetsuKamokuKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object view of ShikibetsuKamokuCode.
        ''' </summary>
        Public Property NShikibetsuKamokuCode() As Object
            Get
                Return MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.ShikibetsuKamokuCodeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.ShikibetsuKamokuCodeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' String read via NullReplace.NStr; the column is looked up by name on every call through
        ''' the cached column object.
        ''' </summary>
        Public Property ShikibetsuKamokuCode() As String
            Get
                Try
                    Return NullReplace.NStr(MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.ShikibetsuKamokuCodeColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.ShikibetsuKamokuCodeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object view of ChoseiKamokuName.
        ''' </summary>
        Public Property NChoseiKamokuName() As Object
            Get
                Return MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.ChoseiKamokuNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.ChoseiKamokuNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' String read via NullReplace.NStr, wrapped on InvalidCastException.
        ''' </summary>
        Public Property ChoseiKamokuName() As String
            Get
                Try
                    Return NullReplace.NStr(MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.ChoseiKamokuNameColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.ChoseiKamokuNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object view of ZaimuKamokuName.
        ''' </summary>
        Public Property NZaimuKamokuName() As Object
            Get
                Return MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.ZaimuKamokuNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.ZaimuKamokuNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' String read via NullReplace.NStr, wrapped on InvalidCastException.
        ''' </summary>
        Public Property ZaimuKamokuName() As String
            Get
                Try
                    Return NullReplace.NStr(MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.ZaimuKamokuNameColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.ZaimuKamokuNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object view of TateLineKbn.
        ''' </summary>
        Public Property NTateLineKbn() As Object
            Get
                Return MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.TateLineKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.TateLineKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' String read via NullReplace.NStr, wrapped on InvalidCastException.
        ''' </summary>
        Public Property TateLineKbn() As String
            Get
                Try
                    Return NullReplace.NStr(MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.TateLineKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.TateLineKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object view of HojoCode.
        ''' </summary>
        Public Property NHojoCode() As Object
            Get
                Return MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.HojoCodeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.HojoCodeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' String read via NullReplace.NStr, wrapped on InvalidCastException.
        ''' </summary>
        Public Property HojoCode() As String
            Get
                Try
                    Return NullReplace.NStr(MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.HojoCodeColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.HojoCodeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object view of HojoName.
        ''' </summary>
        Public Property NHojoName() As Object
            Get
                Return MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.HojoNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.HojoNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' String read via NullReplace.NStr, wrapped on InvalidCastException.
        ''' </summary>
        Public Property HojoName() As String
            Get
                Try
                    Return NullReplace.NStr(MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.HojoNameColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.HojoNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object view of the Decimal Kingaku column; a value assigned here must convert to
        ''' Decimal or the DataRow rejects it.
        ''' </summary>
        Public Property NKingaku() As Object
            Get
                Return MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.KingakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.KingakuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' The only Decimal column, read through NullReplace.NDec rather than NStr or NInt.
        ''' </summary>
        Public Property Kingaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.KingakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Stored as a boxed Decimal, keeping its scale as given.
                MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.KingakuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object view of KagenKbn.
        ''' </summary>
        Public Property NKagenKbn() As Object
            Get
                Return MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.KagenKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.KagenKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' String read via NullReplace.NStr, wrapped on InvalidCastException.
        ''' </summary>
        Public Property KagenKbn() As String
            Get
                Try
                    Return NullReplace.NStr(MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.KagenKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.KagenKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object view of InyoKbn, the last of the fourteen columns.
        ''' </summary>
        Public Property NInyoKbn() As Object
            Get
                Return MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.InyoKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.InyoKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' String read via NullReplace.NStr, wrapped on InvalidCastException.
        ''' </summary>
        Public Property InyoKbn() As String
            Get
                Try
                    Return NullReplace.NStr(MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.InyoKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.InyoKbnColumn.ColumnName) = value
            End Set
        End Property
#End Region

#Region "メソッド"
        ''' <summary>
        ''' The Is...Null checks use DataRow.IsNull with the column name, so they are true only for
        ''' DBNull in the current version of the row.
        ''' </summary>
        Public Function IsDisplayOrderNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.DisplayOrderColumn.ColumnName)
        End Function

        ''' <summary>
        ''' The Set...Null methods store System.Convert.DBNull, the same value the Is...Null checks
        ''' look for and the N-prefixed getters return.
        ''' </summary>
        Public Sub SetDisplayOrderNull()
            MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.DisplayOrderColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull test for CFKamokuCode.
        ''' </summary>
        Public Function IsCFKamokuCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.CFKamokuCodeColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears CFKamokuCode to DBNull; this counts as a row change and raises the changing and
        ''' changed events.
        ''' </summary>
        Public Sub SetCFKamokuCodeNull()
            MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.CFKamokuCodeColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull test for CFKamokuName.
        ''' </summary>
        Public Function IsCFKamokuNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.CFKamokuNameColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears CFKamokuName to DBNull.
        ''' </summary>
        Public Sub SetCFKamokuNameNull()
            MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.CFKamokuNameColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull test for MidashiMeisaiKbn.
        ''' </summary>
        Public Function IsMidashiMeisaiKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.MidashiMeisaiKbnColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears MidashiMeisaiKbn to DBNull.
        ''' </summary>
        Public Sub SetMidashiMeisaiKbnNull()
            MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.MidashiMeisaiKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull test for ShikibetsuKamokuKbn.
        ''' </summary>
        Public Function IsShikibetsuKamokuKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.ShikibetsuKamokuKbnColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears ShikibetsuKamokuKbn to DBNull.
        ''' </summary>
        Public Sub SetShikibetsuKamokuKbnNull()
            MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.ShikibetsuKamokuKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull test for ShikibetsuKamokuCode.
        ''' </summary>
        Public Function IsShikibetsuKamokuCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.ShikibetsuKamokuCodeColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears ShikibetsuKamokuCode to DBNull.
        ''' </summary>
        Public Sub SetShikibetsuKamokuCodeNull()
            MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.ShikibetsuKamokuCodeColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull test for ChoseiKamokuName.
        ''' </summary>
        Public Function IsChoseiKamokuNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.ChoseiKamokuNameColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears ChoseiKamokuName to DBNull.
        ''' </summary>
        Public Sub SetChoseiKamokuNameNull()
            MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.ChoseiKamokuNameColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull test for ZaimuKamokuName.
        ''' </summary>
        Public Function IsZaimuKamokuNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.ZaimuKamokuNameColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears ZaimuKamokuName to DBNull.
        ''' </summary>
        Public Sub SetZaimuKamokuNameNull()
            MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.ZaimuKamokuNameColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull test for TateLineKbn.
        ''' </summary>
        Public Function IsTateLineKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.TateLineKbnColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears TateLineKbn to DBNull.
        ''' </summary>
        Public Sub SetTateLineKbnNull()
            MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.TateLineKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull test for HojoCode.
        ''' </summary>
        Public Function IsHojoCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.HojoCodeColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears HojoCode to DBNull.
        ''' </summary>
        Public Sub SetHojoCodeNull()
            MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.HojoCodeColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull test for HojoName.
        ''' </summary>
        Public Function IsHojoNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.HojoNameColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears HojoName to DBNull.
        ''' </summary>
        Public Sub SetHojoNameNull()
            MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.HojoNameColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull test for Kingaku; use it before the Decimal getter when a missing amount must be
        ''' told apart from a converted value.
        ''' </summary>
        Public Function IsKingakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.KingakuColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears Kingaku to DBNull; the Decimal setter cannot store DBNull, so this is the only
        ''' typed way to do it.
        ''' </summary>
        Public Sub SetKingakuNull()
            MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.KingakuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull test for KagenKbn.
        ''' </summary>
        Public Function IsKagenKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.KagenKbnColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears KagenKbn to DBNull.
        ''' </summary>
        Public Sub SetKagenKbnNull()
            MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.KagenKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull test for InyoKbn.
        ''' </summary>
        Public Function IsInyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.InyoKbnColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears InyoKbn to DBNull.
        ''' </summary>
        Public Sub SetInyoKbnNull()
            MyBase.Item(Me.tableC_ZaiCFUchiwakehyoOutputMeisai.InyoKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub
#End Region

    End Class

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' 内訳表アウトプットテーブル明細行変更イベント用引数クラス
    ''' </summary>
    ''' -----------------------------------------------------------------------------
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class C_ZaiCFUchiwakehyoOutputMeisaiRowChangeEvent
        Inherits EventArgs


#Region "メンバ変数"
        ''' <summary>
        ''' Set once in the constructor and exposed read-only, so listeners all see the same row and
        ''' action.
        ''' </summary>
        Private eventRow As C_ZaiCFUchiwakehyoOutputMeisaiRow
        Private eventAction As DataRowAction
#End Region

#Region "コンストラクタ"
        ''' -----------------------------------------------------------------------------
        ''' <summary>
        ''' C_ZaiCFUchiwakehyoOutputMeisaiRowChangeEventコンストラクタ
        ''' </summary>
        ''' -----------------------------------------------------------------------------
        Public Sub New(ByVal row As C_ZaiCFUchiwakehyoOutputMeisaiRow, ByVal action As DataRowAction)

            ' Stores the row and action as given, without copying; the row is the live row in the
            ' table.
            eventRow = row
            eventAction = action

        End Sub
#End Region

#Region "プロパティ"
        ''' -----------------------------------------------------------------------------
        ''' <summary>
        ''' Rowプロパティ
        ''' </summary>
        ''' -----------------------------------------------------------------------------
        Public ReadOnly Property Row() As C_ZaiCFUchiwakehyoOutputMeisaiRow
            Get
                ' The live typed row that changed; during a deleted event it is in the Deleted
                ' state.
                Return Me.eventRow
            End Get
        End Property

        ''' -----------------------------------------------------------------------------
        ''' <summary>
        ''' Actionプロパティ
        ''' </summary>
        ''' -----------------------------------------------------------------------------
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' The DataRowAction passed from the base DataTable event, such as Add, Change or
                ' Delete.
                Return Me.eventAction
            End Get
        End Property
#End Region

    End Class

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' 内訳表アウトプットテーブル明細行変更イベントハンドラ
    ''' </summary>
    ''' -----------------------------------------------------------------------------
    Public Delegate Sub C_ZaiCFUchiwakehyoOutputMeisaiRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiCFUchiwakehyoOutputMeisaiRowChangeEvent)

End Class
