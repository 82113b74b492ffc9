' Defines a strongly typed DataSet that holds one table, C_ZaiTsukiKamokuSummary, keyed by a
' unique, non-null integer KanriNo, with eleven further columns: seven integer columns, one string
' name and three decimal amounts. A new instance builds its schema in InitClass. A deserialized
' one rebuilds it from a serialized XML schema string and then merges. Whenever the table
' collection is rebuilt (clone, XML read, table removal), InitVars must run afterwards to re-point
' the cached table and column fields that the typed row properties read through. The nested table
' re-raises the standard DataTable row events as typed events carrying the typed row and a
' DataRowAction.
Imports Jalnorex.Ixvorio.Framework.Data
Imports System.Runtime.Serialization
Imports System.Data
Imports System.Data.SqlClient
Imports System.IO
Imports System.Xml
Imports System.Xml.Schema
Imports System.Globalization
Imports Jalnorex.Ixvorio.Framework.Library

'''<summary>
'''残高月次科目SummaryData
'''</summary>
<Serializable(), _
 System.ComponentModel.DesignerCategory("code"), _
 System.ComponentModel.ToolboxItem(True), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class CZaiTsukiKamokuSummaryData
    Inherits DataSet
    '''<summary>データセット定数</summary>
    Public Const TypeDataSetId As String = "CZaiTsukiKamokuSummaryData"

    '''<summary>残高月次科目Summary</summary>
    Private tableC_ZaiTsukiKamokuSummary As C_ZaiTsukiKamokuSummaryDataTable
#Region "コンストラクタ"
    '''<summary>コンストラクタ</summary>
    Sub New()
        ' The base DataSet starts empty, so InitClass must create and add the typed table before
        ' the constructor returns.
        MyBase.New()
        InitClass()
        ' One handler serves both Tables and Relations; it reacts only to removals, so the cached
        ' table field cannot keep pointing at a table that has left the collection.
        Dim schemaChangeHandler As New System.ComponentModel.CollectionChangeEventHandler(AddressOf SchemaChanged)
        AddHandler Me.Tables.CollectionChanged, schemaChangeHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangeHandler
    End Sub

    '''<summary>コンストラクタ</summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' The deserialization path has two branches: rebuild from the "XmlSchema" entry when
        ' present, or fall back to the same schema that InitClass builds for a new instance.
        MyBase.New()
        Dim schema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
        If Not (schema Is Nothing) Then
            ' The schema is parsed into a throwaway plain DataSet first; only its settings and
            ' schema are copied into this instance, and no rows come from it.
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(schema)))
            If Not (ds.Tables("C_ZaiTsukiKamokuSummary") Is Nothing) Then
                ' The typed table is added before Merge so that Merge fills this typed table
                ' instead of adding a plain DataTable under the same name; the copy constructor
                ' carries only table settings, and the columns arrive through Merge.
                Me.Tables.Add(New C_ZaiTsukiKamokuSummaryDataTable(ds.Tables("C_ZaiTsukiKamokuSummary")))
            End If
            ' The dataset-level settings are taken from the parsed schema rather than the
            ' InitClass defaults, so a locale or namespace that was serialized survives the round
            ' trip.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add lets Merge create in the typed table every column described
            ' by the schema; preserveChanges False means incoming values overwrite rather than
            ' being kept as pending changes.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' The columns only exist after Merge, so InitVars has to come after it, or the row
            ' properties would read Nothing column fields.
            Me.InitVars()
        Else
            ' With no schema string, the default schema is built so GetSerializationData below
            ' still has a table to load into.
            Me.InitClass()
        End If
        ' Loads the serialized row data into the tables that now exist; this must follow schema
        ' construction because the data needs matching tables and columns.
        Me.GetSerializationData(info, context)
        ' The handler is attached last, so the table additions made during construction never
        ' reach SchemaChanged (it ignores additions anyway).
        Dim schemaChangeHandler As New System.ComponentModel.CollectionChangeEventHandler(AddressOf SchemaChanged)
        AddHandler Me.Tables.CollectionChanged, schemaChangeHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangeHandler
    End Sub
#End Region
#Region "プロパティ"
    '''<summary>残高月次科目Summary</summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content), _
     System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property C_ZaiTsukiKamokuSummary() As C_ZaiTsukiKamokuSummaryDataTable
        Get
            ' Returns the field cached by InitClass or InitVars, not a fresh lookup; after the
            ' table is removed from Tables, SchemaChanged resets it and this returns Nothing.
            Return Me.tableC_ZaiTsukiKamokuSummary
        End Get
    End Property
#End Region
#Region "public Overridable Functions"
    '''<summary>データセットをクローンする</summary>
    Public Overloads Overrides Function Clone() As DataSet
        '基本データセットのクローン
        Dim cln As CZaiTsukiKamokuSummaryData = CType(MyBase.Clone, CZaiTsukiKamokuSummaryData)
        ' The base clone returns an instance of this type whose cached fields do not refer to its
        ' own table, so InitVars re-binds them to the clone's table and columns.
        cln.InitVars()
        Return cln
    End Function

    '''<summary>プロパティがシリアル化されるかどうかのチェック（Table）</summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False keeps the Tables collection out of designer serialization; the typed
        ' property and the schema-based constructor recreate the table instead.
        Return False
    End Function

    '''<summary>プロパティがシリアル化されるかどうかのチェック（Relations）</summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Returning False keeps the Relations collection out of designer serialization; this
        ' dataset defines no relations of its own.
        Return False
    End Function

    '''<summary>リーダにシリアル化されたデータを復元する</summary>
    Protected Overloads Overrides Sub ReadXmlSerializable(ByVal reader As XmlReader)
        ' Reset drops the current tables, so the cached table field is stale until InitVars runs
        ' at the end of this method.
        Me.Reset()
        Dim ds As DataSet = New DataSet()
        ' Schema and data are read into a plain DataSet first, then copied across, the same
        ' two-step approach the deserialization constructor uses.
        ds.ReadXml(reader)
        If Not (ds.Tables("C_ZaiTsukiKamokuSummary") Is Nothing) Then
            ' Adding the typed table before Merge makes the merged rows land in a
            ' C_ZaiTsukiKamokuSummaryDataTable, so typed row access keeps working; if the XML has
            ' no table of that name, none is added.
            Me.Tables.Add(New C_ZaiTsukiKamokuSummaryDataTable(ds.Tables("C_ZaiTsukiKamokuSummary")))
        End If
        Me.DataSetName = ds.DataSetName
        Me.Prefix = ds.Prefix
        Me.Namespace = ds.Namespace
        Me.Locale = ds.Locale
        Me.CaseSensitive = ds.CaseSensitive
        Me.EnforceConstraints = ds.EnforceConstraints
        ' Merge brings in both the missing columns and the rows read from XML; without
        ' MissingSchemaAction.Add the empty typed table would receive no columns.
        Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
        ' Re-binds the cached table and its column fields after Reset and Merge replaced the
        ' collection contents.
        Me.InitVars()
    End Sub

    '''<summary>XMLスキーマを定義する</summary>
    Protected Overloads Overrides Function GetSchemaSerializable() As XmlSchema
        ' The schema is written to memory so that it can be handed back as an XmlSchema object; a
        ' Nothing encoding makes XmlTextWriter use UTF-8.
        Dim stream As MemoryStream = New MemoryStream()
        Me.WriteXmlSchema(New XmlTextWriter(stream, Nothing))
        ' Writing leaves the stream positioned at its end; without rewinding to 0 the reader would
        ' see an empty document.
        stream.Position = 0
        Return XmlSchema.Read(New XmlTextReader(stream), Nothing)
    End Function
#End Region
#Region "Friend Subs (Initialize Tables, Relations, Constraints, and Columns)"
    '''<summary>全データベースのデータ変数の宣言</summary>
    Friend Sub InitVars()
        ' Looks the table up by name: a missing table gives Nothing, and a table of that name that
        ' is not the typed class makes CType throw InvalidCastException.
        Me.tableC_ZaiTsukiKamokuSummary = CType(Me.Tables("C_ZaiTsukiKamokuSummary"), C_ZaiTsukiKamokuSummaryDataTable)
        If Not (Me.tableC_ZaiTsukiKamokuSummary Is Nothing) Then
            ' Only a present table has its column fields refreshed; when it is absent, the dataset
            ' field simply stays Nothing.
            Me.tableC_ZaiTsukiKamokuSummary.InitVars()
        End If
    End Sub
#End Region
#Region "Friend Custom Subs"
    '''<summary>クラスの生成</summary>
    Private Sub InitClass()
        ' The DataSetName is the TypeDataSetId constant, so a freshly built instance always
        ' carries that name in XML output.
        Me.DataSetName = TypeDataSetId
        Me.Prefix = ""
        ' The locale is fixed to en-US regardless of the thread culture, so string comparison and
        ' sorting inside the dataset do not change with the machine's regional settings.
        Me.Locale = New System.Globalization.CultureInfo("en-US")
        ' String comparisons in Select, filters and constraints ignore case, because the table
        ' inherits this setting unless it sets its own.
        Me.CaseSensitive = False
        ' With constraints enforced, the unique primary key on KanriNo is checked on every row add
        ' or key change.
        Me.EnforceConstraints = True
        ' The field is assigned before the table is added so the typed property is usable as soon
        ' as the constructor finishes.
        Me.tableC_ZaiTsukiKamokuSummary = New C_ZaiTsukiKamokuSummaryDataTable()
        Me.Tables.Add(Me.tableC_ZaiTsukiKamokuSummary)
    End Sub
#End Region
#Region "Overridable Functions (Change Prohibited)"
    '''<summary>プロパティがシリアル化されるかどうかのチェック（C_ZaiTsukiKamokuSummary）</summary>
    Private Function ShouldSerializeC_ZaiTsukiKamokuSummary() As Boolean
        ' Keeps the typed table property out of designer code serialization, matching
        ' ShouldSerializeTables.
        Return (False)
    End Function

    '''<summary>リレーション関係が変わったときのイベントハンドラ</summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        ' Additions and refreshes are ignored; only a removal can leave the cached table field
        ' pointing at a table outside the collection.
        If e.Action = System.ComponentModel.CollectionChangeAction.Remove Then
            Me.InitVars()
        End If
    End Sub
#End Region
#Region "Nested Classes"
    '''<summary>残高月次科目SummaryDataTable</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class C_ZaiTsukiKamokuSummaryDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' The twelve column fields are filled either by InitClass for a new table or by InitVars
        ''' after clone or merge; every row property reads its column name through them.
        ''' </summary>
        Private columnKanriNo As DataColumn '管理番号
        Private columnTsukisu As DataColumn '月数
        Private columnDenpyoCount As DataColumn '伝票数
        Private columnKariHojoCount As DataColumn '借方補助・ヘッダー数
        Private columnKashiHojoCount As DataColumn '貸方補助・ヘッダー数
        Private columnTotalHojoCount As DataColumn '補助・ヘッダー数
        Private columnKamokuNaibuID As DataColumn '科目内部ID
        Private columnKamokuCode As DataColumn '科目コード
        Private columnKamokuName As DataColumn '科目名
        Private columnKamokuKariHassei As DataColumn '科目借方発生
        Private columnKamokuKashiHassei As DataColumn '科目貸方発生
        Private columnKamokuSogokei As DataColumn '科目相互

#Region "コンストラクタ"
        '''<summary>コンストラクタ</summary>
        Friend Sub New()
            ' The table name must stay "C_ZaiTsukiKamokuSummary", because the dataset's InitVars,
            ' deserialization and XML read all look the table up by that exact string.
            MyBase.New("C_ZaiTsukiKamokuSummary")
            Me.InitClass()
        End Sub

        '''<summary>コンストラクタ</summary>
        Friend Sub New(ByVal table As DataTable)
            ' The copy constructor takes only the name and table-level settings from the schema
            ' table; no columns are created here, and they are expected to arrive through the
            ' dataset's Merge.
            MyBase.New(table.TableName)
            ' CaseSensitive is overridden only when the source differs from its dataset, so by
            ' default the table keeps inheriting the dataset setting; table.DataSet must not be
            ' Nothing here.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then Me.CaseSensitive = table.CaseSensitive

            ' Locales are compared by culture name, for example "en-US" against "ja-JP"; only a
            ' differing name gives the table its own locale instead of inheriting one.
            If CStr(table.Locale.ToString()) <> CStr(table.DataSet.Locale.ToString()) Then
                Me.Locale = table.Locale
            End If
            ' As with locale, the namespace is set only when the source table differed from its
            ' dataset, keeping inheritance otherwise.
            If CStr(table.Namespace) <> CStr(table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If

            ' Prefix, MinimumCapacity and DisplayExpression are copied unconditionally because
            ' they are not inherited from the dataset.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
#End Region
#Region "プロパティ"
        '''<summary>行数を返す</summary>
        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted until AcceptChanges, so this can exceed
                ' the number of live rows.
                Return Me.Rows.Count
            End Get
        End Property

        '''<summary>管理番号Column</summary>
        Friend ReadOnly Property KanriNoColumn() As DataColumn
            Get
                Return Me.columnKanriNo
            End Get
        End Property

        '''<summary>月数Column</summary>
        Friend ReadOnly Property TsukisuColumn() As DataColumn
            Get
                Return Me.columnTsukisu
            End Get
        End Property

        '''<summary>伝票数Column</summary>
        Friend ReadOnly Property DenpyoCountColumn() As DataColumn
            Get
                Return Me.columnDenpyoCount
            End Get
        End Property

        '''<summary>借方補助・ヘッダー数Column</summary>
        Friend ReadOnly Property KariHojoCountColumn() As DataColumn
            Get
                Return Me.columnKariHojoCount
            End Get
        End Property

        '''<summary>貸方補助・ヘッダー数Column</summary>
        Friend ReadOnly Property KashiHojoCountColumn() As DataColumn
            Get
                Return Me.columnKashiHojoCount
            End Get
        End Property

        '''<summary>補助・ヘッダー数Column</summary>
        Friend ReadOnly Property TotalHojoCountColumn() As DataColumn
            Get
                Return Me.columnTotalHojoCount
            End Get
        End Property

        '''<summary>科目内部IDColumn</summary>
        Friend ReadOnly Property KamokuNaibuIDColumn() As DataColumn
            Get
                Return Me.columnKamokuNaibuID
            End Get
        End Property

        '''<summary>科目コードColumn</summary>
        Friend ReadOnly Property KamokuCodeColumn() As DataColumn
            Get
                Return Me.columnKamokuCode
            End Get
        End Property

        '''<summary>科目名Column</summary>
        Friend ReadOnly Property KamokuNameColumn() As DataColumn
            Get
                Return Me.columnKamokuName
            End Get
        End Property

        '''<summary>科目借方発生Column</summary>
        Friend ReadOnly Property KamokuKariHasseiColumn() As DataColumn
            Get
                Return Me.columnKamokuKariHassei
            End Get
        End Property

        '''<summary>科目貸方発生Column</summary>
        Friend ReadOnly Property KamokuKashiHasseiColumn() As DataColumn
            Get
                Return Me.columnKamokuKashiHassei
            End Get
        End Property

        '''<summary>科目相互Column</summary>
        Friend ReadOnly Property KamokuSogokeiColumn() As DataColumn
            Get
                Return Me.columnKamokuSogokei
            End Get
        End Property

        '''<summary>インデクサ</summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiTsukiKamokuSummaryRow
            Get
                ' Rows(index) throws IndexOutOfRangeException for an index outside 0 to Count - 1;
                ' the cast holds because NewRowFromBuilder creates only typed rows.
                Return CType(Me.Rows(index), C_ZaiTsukiKamokuSummaryRow)
            End Get
        End Property
#End Region
#Region "イベント"
        '''<summary>行変更イベント</summary>
        Public Event C_ZaiTsukiKamokuSummaryRowChanged As C_ZaiTsukiKamokuSummaryRowChangeEventHandler

        '''<summary>行変更中イベント</summary>
        Public Event C_ZaiTsukiKamokuSummaryRowChanging As C_ZaiTsukiKamokuSummaryRowChangeEventHandler

        '''<summary>行削除後イベント</summary>
        Public Event C_ZaiTsukiKamokuSummaryRowDeleted As C_ZaiTsukiKamokuSummaryRowChangeEventHandler

        '''<summary>行削除中イベント</summary>
        Public Event C_ZaiTsukiKamokuSummaryRowDeleting As C_ZaiTsukiKamokuSummaryRowChangeEventHandler
#End Region
#Region "Public Subs"
        '''<summary>行の追加</summary>
        Public Overloads Sub AddC_ZaiTsukiKamokuSummaryRow(ByVal row As C_ZaiTsukiKamokuSummaryRow)
            ' The row must come from this table's NewC_ZaiTsukiKamokuSummaryRow; a row already in
            ' a table, or a KanriNo already present, makes Rows.Add throw.
            Me.Rows.Add(row)
        End Sub

        '''<summary>行の追加</summary>
        Public Overloads Function AddC_ZaiTsukiKamokuSummaryRow( _
            ByVal KanriNo As Integer, _
            ByVal Tsukisu As Integer, _
            ByVal DenpyoCount As Integer, _
            ByVal KariHojoCount As Integer, _
            ByVal KashiHojoCount As Integer, _
            ByVal TotalHojoCount As Integer, _
            ByVal KamokuNaibuID As Integer, _
            ByVal KamokuCode As Integer, _
            ByVal KamokuName As String, _
            ByVal KamokuKariHassei As Decimal, _
            ByVal KamokuKashiHassei As Decimal, _
            ByVal KamokuSogokei As Decimal _
        ) As C_ZaiTsukiKamokuSummaryRow
            Dim rowC_ZaiTsukiKamokuSummaryRow As C_ZaiTsukiKamokuSummaryRow
            ' NewRow goes through NewRowFromBuilder, so the detached row is already the typed
            ' class.
            rowC_ZaiTsukiKamokuSummaryRow = CType(Me.NewRow, C_ZaiTsukiKamokuSummaryRow)
            ' The array order must match the column order added in InitClass: for example, KanriNo
            ' goes to ordinal 0, KamokuName to ordinal 8 and KamokuSogokei to ordinal 11; a
            ' reordered array stores values in the wrong columns or fails conversion.
            rowC_ZaiTsukiKamokuSummaryRow.ItemArray = New Object() _
            {KanriNo, Tsukisu, DenpyoCount, KariHojoCount, KashiHojoCount, TotalHojoCount, KamokuNaibuID, KamokuCode, KamokuName, KamokuKariHassei, KamokuKashiHassei, KamokuSogokei}
            ' Uniqueness of KanriNo is checked here, not when ItemArray is set, because a detached
            ' row is outside the constraint; a duplicate throws ConstraintException and the row
            ' stays detached.
            Me.Rows.Add(rowC_ZaiTsukiKamokuSummaryRow)
            Return rowC_ZaiTsukiKamokuSummaryRow
        End Function

        '''<summary>行を返す（インデックス）</summary>
        Public Function FindByKanriNo(ByVal KanriNo As Integer) As C_ZaiTsukiKamokuSummaryRow
            ' Rows.Find works because the UniqueConstraint in InitClass was created as the primary
            ' key on KanriNo; it returns Nothing when no row has that key.
            Return CType(Me.Rows.Find(New Object() {KanriNo}), C_ZaiTsukiKamokuSummaryRow)
        End Function

        '''<summary>行群を返す</summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' The enumerator yields the rows as Object, typed DataRow instances included, so
            ' callers cast each item to C_ZaiTsukiKamokuSummaryRow.
            Return Me.Rows.GetEnumerator()
        End Function
#End Region
#Region "public Overridable Functions"
        '''<summary>データテーブルをクローンする</summary>
        Public Overloads Overrides Function Clone() As DataTable
            ' The base clone copies the schema without rows; InitVars then re-binds the clone's
            ' column fields, which would otherwise not refer to the clone's own columns.
            Dim cln As C_ZaiTsukiKamokuSummaryDataTable = CType(MyBase.Clone, C_ZaiTsukiKamokuSummaryDataTable)
            cln.InitVars()
            Return cln
        End Function

        '''<summary>新規インスタンスの生成</summary>
        Protected Overrides Function CreateInstance() As DataTable
            ' DataTable calls this when it needs a new instance, for example in Clone, so the
            ' result is the typed class with its row factory rather than a plain DataTable.
            Return New C_ZaiTsukiKamokuSummaryDataTable()
        End Function
#End Region
#Region "Friend Subs (Initialize Tables, Relations, Constraints, and Columns)"
        '''<summary>全データベースのデータ変数の宣言</summary>
        Friend Sub InitVars()
            ' Columns are found by name, so a column missing from the collection leaves its field
            ' Nothing and the matching row property then fails when it reads ColumnName.
            Me.columnKanriNo = Me.Columns("KanriNo")
            Me.columnTsukisu = Me.Columns("Tsukisu")
            Me.columnDenpyoCount = Me.Columns("DenpyoCount")
            Me.columnKariHojoCount = Me.Columns("KariHojoCount")
            Me.columnKashiHojoCount = Me.Columns("KashiHojoCount")
            Me.columnTotalHojoCount = Me.Columns("TotalHojoCount")
            Me.columnKamokuNaibuID = Me.Columns("KamokuNaibuID")
            Me.columnKamokuCode = Me.Columns("KamokuCode")
            Me.columnKamokuName = Me.Columns("KamokuName")
            Me.columnKamokuKariHassei = Me.Columns("KamokuKariHassei")
            Me.columnKamokuKashiHassei = Me.Columns("KamokuKashiHassei")
            Me.columnKamokuSogokei = Me.Columns("KamokuSogokei")
        End Sub

        '''<summary>クラスの生成</summary>
        Private Sub InitClass()
            ' Each column is created with no expression and MappingType.Element, so it is written
            ' as a child element in XML; the order of these Add calls sets the ordinals used by
            ' the field-by-field Add overload.
            Me.columnKanriNo = New DataColumn("KanriNo", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKanriNo)
            Me.columnTsukisu = New DataColumn("Tsukisu", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTsukisu)
            Me.columnDenpyoCount = New DataColumn("DenpyoCount", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDenpyoCount)
            Me.columnKariHojoCount = New DataColumn("KariHojoCount", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKariHojoCount)
            Me.columnKashiHojoCount = New DataColumn("KashiHojoCount", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKashiHojoCount)
            Me.columnTotalHojoCount = New DataColumn("TotalHojoCount", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTotalHojoCount)
            Me.columnKamokuNaibuID = New DataColumn("KamokuNaibuID", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKamokuNaibuID)
            Me.columnKamokuCode = New DataColumn("KamokuCode", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKamokuCode)
            ' KamokuName is the only string column; the three columns after it hold Decimal
            ' amounts and every column before it holds Int32.
            Me.columnKamokuName = New DataColumn("KamokuName", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKamokuName)
            Me.columnKamokuKariHassei = New DataColumn("KamokuKariHassei", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKamokuKariHassei)
            Me.columnKamokuKashiHassei = New DataColumn("KamokuKashiHassei", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKamokuKashiHassei)
            Me.columnKamokuSogokei = New DataColumn("KamokuSogokei", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKamokuSogokei)
            ' The True argument makes this constraint the primary key, which sets PrimaryKey to
            ' KanriNo and enables FindByKanriNo.
            Me.Constraints.Add(New UniqueConstraint("CZaiTsukiKamokuSummaryDataKey1", New DataColumn() _
            {Me.columnKanriNo}, True))
            ' Together with the constraint, every row needs a distinct, non-null KanriNo before it
            ' can be added.
            Me.columnKanriNo.AllowDBNull = False
            Me.columnKanriNo.Unique = True
        End Sub
#End Region
#Region "Friend Custom Subs"
        '''<summary>新規行オブジェクトの生成</summary>
        Public Function NewC_ZaiTsukiKamokuSummaryRow() As C_ZaiTsukiKamokuSummaryRow
            ' The returned row is detached; it joins the table only through Rows.Add or
            ' AddC_ZaiTsukiKamokuSummaryRow.
            Return CType(Me.NewRow, C_ZaiTsukiKamokuSummaryRow)
        End Function

        '''<summary>新規データ行の生成</summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The builder comes from DataTable.NewRow; returning the typed row here is what makes
            ' every cast to C_ZaiTsukiKamokuSummaryRow in this class succeed.
            Return New C_ZaiTsukiKamokuSummaryRow(builder)
        End Function

        '''<summary>行の種類を返す</summary>
        Protected Overrides Function GetRowType() As System.Type
            ' Tells DataTable which row type to use, for example when it allocates row arrays.
            Return GetType(C_ZaiTsukiKamokuSummaryRow)
        End Function

        '''<summary>ROW変更後の処理</summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base call runs first, so handlers of the ordinary RowChanged event run before
            ' the typed event.
            MyBase.OnRowChanged(e)
            ' C_ZaiTsukiKamokuSummaryRowChangedEvent is the hidden delegate field VB creates for
            ' the event; it is Nothing when nobody subscribed, which skips creating the event
            ' arguments.
            If (Not (Me.C_ZaiTsukiKamokuSummaryRowChangedEvent) Is Nothing) Then
                RaiseEvent C_ZaiTsukiKamokuSummaryRowChanged(Me, New C_ZaiTsukiKamokuSummaryRowChangeEvent(CType(e.Row, C_ZaiTsukiKamokuSummaryRow), e.Action))
            End If
        End Sub

        '''<summary>ROW変更中の処理</summary>
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Raised before a change is committed; an exception thrown by a handler of either the
            ' base or the typed event propagates to the code making the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.C_ZaiTsukiKamokuSummaryRowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiTsukiKamokuSummaryRowChanging(Me, New C_ZaiTsukiKamokuSummaryRowChangeEvent(CType(e.Row, C_ZaiTsukiKamokuSummaryRow), e.Action))
            End If
        End Sub

        '''<summary>ROW削除後の処理</summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Raised after a delete; by then the row is marked Deleted and most of its current
            ' values can no longer be read.
            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ZaiTsukiKamokuSummaryRowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiTsukiKamokuSummaryRowDeleted(Me, New C_ZaiTsukiKamokuSummaryRowChangeEvent(CType(e.Row, C_ZaiTsukiKamokuSummaryRow), e.Action))
            End If
        End Sub

        '''<summary>ROW削除中の処理</summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Raised before a delete, while the row's values are still readable by handlers.
            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ZaiTsukiKamokuSummaryRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiTsukiKamokuSummaryRowDeleting(Me, New C_ZaiTsukiKamokuSummaryRowChangeEvent(CType(e.Row, C_ZaiTsukiKamokuSummaryRow), e.Action))
            End If
        End Sub

        '''<summary>指定された行を削除</summary>
        Public Sub RemoveC_ZaiTsukiKamokuSummaryRow(ByVal row As C_ZaiTsukiKamokuSummaryRow)
            ' Unlike Delete, Rows.Remove takes the row out of the collection at once and leaves it
            ' Detached, so no deleted-row record remains for later change processing.
            Me.Rows.Remove(row)
        End Sub
#End Region
    End Class

    '''<summary>残高月次科目SummaryRow</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class C_ZaiTsukiKamokuSummaryRow
        Inherits DataRow

        ''' <summary>
        ''' Holds the owning typed table so each property can reach its column field; it is set once
        ''' in the constructor and not changed afterwards.
        ''' </summary>
        Private tableC_ZaiTsukiKamokuSummary As C_ZaiTsukiKamokuSummaryDataTable

#Region "コンストラクタ"
        '''<summary>コンストラクタ</summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Me.Table is already set by the base constructor from the builder, so the cast picks
            ' up the table that is creating this row.
            Me.tableC_ZaiTsukiKamokuSummary = CType(Me.Table, C_ZaiTsukiKamokuSummaryDataTable)
        End Sub
#End Region
#Region "プロパティ"
        '''<summary>管理番号</summary>
        Public Property NKanriNo() As Object
            Get
                ' The N-prefixed properties return the raw stored value, which can be
                ' DBNull.Value; they let callers read or write nulls without going through the
                ' typed conversion.
                Return Me(Me.tableC_ZaiTsukiKamokuSummary.KanriNoColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                ' Any object is accepted; a value that cannot be stored in the Int32 column makes
                ' the DataRow indexer throw.
                Me(Me.tableC_ZaiTsukiKamokuSummary.KanriNoColumn.ColumnName) = Value
            End Set
        End Property

        '''<summary>管理番号</summary>
        Public Property KanriNo() As Integer
            Get
                ' The raw value is converted with NullReplace.NInt; because AllowDBNull is False,
                ' a row that is in the table always has a stored KanriNo.
                Return NullReplace.NInt(Me(Me.tableC_ZaiTsukiKamokuSummary.KanriNoColumn.ColumnName))
            End Get
            Set(ByVal Value As Integer)
                ' Changing KanriNo on an attached row to a value used by another row throws
                ' ConstraintException while constraints are enforced.
                Me(Me.tableC_ZaiTsukiKamokuSummary.KanriNoColumn.ColumnName) = Value
            End Set
        End Property

        '''<summary>月数</summary>
         Public Property NTsukisu() As Object
            Get
                ' Raw access to Tsukisu; it can return DBNull.Value because the column allows
                ' nulls.
                Return Me(Me.tableC_ZaiTsukiKamokuSummary.TsukisuColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiTsukiKamokuSummary.TsukisuColumn.ColumnName) = Value
            End Set
        End Property

        '''<summary>月数</summary>
        Public Property Tsukisu() As Integer
            Get
                Try
                    ' The raw value goes through NullReplace.NInt; an InvalidCastException from
                    ' that conversion is rethrown as StrongTypingException with the original as
                    ' inner exception.
                    Return NullReplace.NInt(Me(Me.tableC_ZaiTsukiKamokuSummary.TsukisuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                ' The Integer is boxed and stored by column name, replacing any DBNull.
                Me(Me.tableC_ZaiTsukiKamokuSummary.TsukisuColumn.ColumnName) = Value
            End Set
        End Property

        '''<summary>伝票数</summary>
        Public Property NDenpyoCount() As Object
            Get
                ' Raw access to DenpyoCount, including DBNull.Value.
                Return Me(Me.tableC_ZaiTsukiKamokuSummary.DenpyoCountColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiTsukiKamokuSummary.DenpyoCountColumn.ColumnName) = Value
            End Set
        End Property

        '''<summary>伝票数</summary>
        Public Property DenpyoCount() As Integer
            Get
                Try
                    ' Same conversion and rethrow as Tsukisu, so callers see StrongTypingException
                    ' rather than InvalidCastException.
                    Return NullReplace.NInt(Me(Me.tableC_ZaiTsukiKamokuSummary.DenpyoCountColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableC_ZaiTsukiKamokuSummary.DenpyoCountColumn.ColumnName) = Value
            End Set
        End Property

        '''<summary>借方補助・ヘッダー数</summary>
        Public Property NKariHojoCount() As Object
            Get
                ' Raw access to KariHojoCount, including DBNull.Value.
                Return Me(Me.tableC_ZaiTsukiKamokuSummary.KariHojoCountColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiTsukiKamokuSummary.KariHojoCountColumn.ColumnName) = Value
            End Set
        End Property

        '''<summary>借方補助・ヘッダー数</summary>
        Public Property KariHojoCount() As Integer
            Get
                Try
                    ' Converted with NullReplace.NInt; a cast failure becomes
                    ' StrongTypingException.
                    Return NullReplace.NInt(Me(Me.tableC_ZaiTsukiKamokuSummary.KariHojoCountColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableC_ZaiTsukiKamokuSummary.KariHojoCountColumn.ColumnName) = Value
            End Set
        End Property

        '''<summary>貸方補助・ヘッダー数</summary>
        Public Property NKashiHojoCount() As Object
            Get
                ' Raw access to KashiHojoCount, including DBNull.Value.
                Return Me(Me.tableC_ZaiTsukiKamokuSummary.KashiHojoCountColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiTsukiKamokuSummary.KashiHojoCountColumn.ColumnName) = Value
            End Set
        End Property

        '''<summary>貸方補助・ヘッダー数</summary>
        Public Property KashiHojoCount() As Integer
            Get
                Try
                    ' Converted with NullReplace.NInt; a cast failure becomes
                    ' StrongTypingException.
                    Return NullReplace.NInt(Me(Me.tableC_ZaiTsukiKamokuSummary.KashiHojoCountColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableC_ZaiTsukiKamokuSummary.KashiHojoCountColumn.ColumnName) = Value
            End Set
        End Property

        '''<summary>補助・ヘッダー数</summary>
        Public Property NTotalHojoCount() As Object
            Get
                ' Raw access to TotalHojoCount; the table stores whatever is set and does not
                ' derive it from KariHojoCount and KashiHojoCount.
                Return Me(Me.tableC_ZaiTsukiKamokuSummary.TotalHojoCountColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiTsukiKamokuSummary.TotalHojoCountColumn.ColumnName) = Value
            End Set
        End Property

        '''<summary>補助・ヘッダー数</summary>
        Public Property TotalHojoCount() As Integer
            Get
                Try
                    ' Converted with NullReplace.NInt; a cast failure becomes
                    ' StrongTypingException.
                    Return NullReplace.NInt(Me(Me.tableC_ZaiTsukiKamokuSummary.TotalHojoCountColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableC_ZaiTsukiKamokuSummary.TotalHojoCountColumn.ColumnName) = Value
            End Set
        End Property

        '''<summary>科目内部ID</summary>
        Public Property NKamokuNaibuID() As Object
            Get
                ' Raw access to KamokuNaibuID, including DBNull.Value.
                Return Me(Me.tableC_ZaiTsukiKamokuSummary.KamokuNaibuIDColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiTsukiKamokuSummary.KamokuNaibuIDColumn.ColumnName) = Value
            End Set
        End Property

        '''<summary>科目内部ID</summary>
        Public Property KamokuNaibuID() As Integer
            Get
                Try
                    ' Converted with NullReplace.NInt; a cast failure becomes
                    ' StrongTypingException.
                    Return NullReplace.NInt(Me(Me.tableC_ZaiTsukiKamokuSummary.KamokuNaibuIDColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableC_ZaiTsukiKamokuSummary.KamokuNaibuIDColumn.ColumnName) = Value
            End Set
        End Property

        '''<summary>科目コード</summary>
        Public Property NKamokuCode() As Object
            Get
                ' Raw access to KamokuCode; it is stored as Int32, so any leading zeros in a code
                ' are not kept.
                Return Me(Me.tableC_ZaiTsukiKamokuSummary.KamokuCodeColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiTsukiKamokuSummary.KamokuCodeColumn.ColumnName) = Value
            End Set
        End Property

        '''<summary>科目コード</summary>
        Public Property KamokuCode() As Integer
            Get
                Try
                    ' Converted with NullReplace.NInt; a cast failure becomes
                    ' StrongTypingException.
                    Return NullReplace.NInt(Me(Me.tableC_ZaiTsukiKamokuSummary.KamokuCodeColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableC_ZaiTsukiKamokuSummary.KamokuCodeColumn.ColumnName) = Value
            End Set
        End Property

        '''<summary>科目名</summary>
        Public Property NKamokuName() As Object
            Get
                ' Raw access to KamokuName, including DBNull.Value.
                Return Me(Me.tableC_ZaiTsukiKamokuSummary.KamokuNameColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiTsukiKamokuSummary.KamokuNameColumn.ColumnName) = Value
            End Set
        End Property

        '''<summary>科目名</summary>
        Public Property KamokuName() As String
            Get
                Try
                    ' The string column goes through NullReplace.NStr instead of NInt; a cast
                    ' failure still becomes StrongTypingException.
                    Return NullReplace.NStr(Me(Me.tableC_ZaiTsukiKamokuSummary.KamokuNameColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                ' A Nothing string assigned here is stored as a null in the column.
                Me(Me.tableC_ZaiTsukiKamokuSummary.KamokuNameColumn.ColumnName) = Value
            End Set
        End Property

        '''<summary>科目借方発生</summary>
        Public Property NKamokuKariHassei() As Object
            Get
                ' Raw access to the Decimal KamokuKariHassei, including DBNull.Value.
                Return Me(Me.tableC_ZaiTsukiKamokuSummary.KamokuKariHasseiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiTsukiKamokuSummary.KamokuKariHasseiColumn.ColumnName) = Value
            End Set
        End Property

        '''<summary>科目借方発生</summary>
        Public Property KamokuKariHassei() As Decimal
            Get
                Try
                    ' The Decimal columns use NullReplace.NDec; a cast failure becomes
                    ' StrongTypingException.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiTsukiKamokuSummary.KamokuKariHasseiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiTsukiKamokuSummary.KamokuKariHasseiColumn.ColumnName) = Value
            End Set
        End Property

        '''<summary>科目貸方発生</summary>
        Public Property NKamokuKashiHassei() As Object
            Get
                ' Raw access to the Decimal KamokuKashiHassei, including DBNull.Value.
                Return Me(Me.tableC_ZaiTsukiKamokuSummary.KamokuKashiHasseiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiTsukiKamokuSummary.KamokuKashiHasseiColumn.ColumnName) = Value
            End Set
        End Property

        '''<summary>科目貸方発生</summary>
        Public Property KamokuKashiHassei() As Decimal
            Get
                Try
                    ' Converted with NullReplace.NDec; a cast failure becomes
                    ' StrongTypingException.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiTsukiKamokuSummary.KamokuKashiHasseiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiTsukiKamokuSummary.KamokuKashiHasseiColumn.ColumnName) = Value
            End Set
        End Property

        '''<summary>科目相互</summary>
        Public Property NKamokuSogokei() As Object
            Get
                ' Raw access to the Decimal KamokuSogokei; nothing in this class computes it from
                ' the two Hassei amounts.
                Return Me(Me.tableC_ZaiTsukiKamokuSummary.KamokuSogokeiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiTsukiKamokuSummary.KamokuSogokeiColumn.ColumnName) = Value
            End Set
        End Property

        '''<summary>科目相互</summary>
        Public Property KamokuSogokei() As Decimal
            Get
                Try
                    ' Converted with NullReplace.NDec; a cast failure becomes
                    ' StrongTypingException.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiTsukiKamokuSummary.KamokuSogokeiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiTsukiKamokuSummary.KamokuSogokeiColumn.ColumnName) = Value
            End Set
        End Property
#End Region
#Region "Custom Overridable Functions"
        '''<summary>月数NULL判定</summary>
        Public Function IsTsukisuNull() As Boolean
            ' Checks the stored value for DBNull by column name; this lets callers tell a real
            ' null apart from whatever the typed getter returns after NullReplace.
            Return Me.IsNull(Me.tableC_ZaiTsukiKamokuSummary.TsukisuColumn.ColumnName)
        End Function

        '''<summary>月数をNullにセットする</summary>
        Public Sub SetTsukisuNull()
            ' Convert.DBNull is DBNull.Value; this is allowed because only KanriNo is
            ' non-nullable, which is why KanriNo has no IsNull/SetNull pair.
            Me(Me.tableC_ZaiTsukiKamokuSummary.TsukisuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        '''<summary>伝票数NULL判定</summary>
        Public Function IsDenpyoCountNull() As Boolean
            ' Null test for DenpyoCount.
            Return Me.IsNull(Me.tableC_ZaiTsukiKamokuSummary.DenpyoCountColumn.ColumnName)
        End Function

        '''<summary>伝票数をNullにセットする</summary>
        Public Sub SetDenpyoCountNull()
            ' Stores DBNull in DenpyoCount.
            Me(Me.tableC_ZaiTsukiKamokuSummary.DenpyoCountColumn.ColumnName) = System.Convert.DBNull
        End Sub

        '''<summary>借方補助・ヘッダー数NULL判定</summary>
        Public Function IsKariHojoCountNull() As Boolean
            ' Null test for KariHojoCount.
            Return Me.IsNull(Me.tableC_ZaiTsukiKamokuSummary.KariHojoCountColumn.ColumnName)
        End Function

        '''<summary>借方補助・ヘッダー数をNullにセットする</summary>
        Public Sub SetKariHojoCountNull()
            ' Stores DBNull in KariHojoCount.
            Me(Me.tableC_ZaiTsukiKamokuSummary.KariHojoCountColumn.ColumnName) = System.Convert.DBNull
        End Sub

        '''<summary>貸方補助・ヘッダー数NULL判定</summary>
        Public Function IsKashiHojoCountNull() As Boolean
            ' Null test for KashiHojoCount.
            Return Me.IsNull(Me.tableC_ZaiTsukiKamokuSummary.KashiHojoCountColumn.ColumnName)
        End Function

        '''<summary>貸方補助・ヘッダー数をNullにセットする</summary>
        Public Sub SetKashiHojoCountNull()
            ' Stores DBNull in KashiHojoCount.
            Me(Me.tableC_ZaiTsukiKamokuSummary.KashiHojoCountColumn.ColumnName) = System.Convert.DBNull
        End Sub

        '''<summary>補助・ヘッダー数NULL判定</summary>
        Public Function IsTotalHojoCountNull() As Boolean
            ' Null test for TotalHojoCount.
            Return Me.IsNull(Me.tableC_ZaiTsukiKamokuSummary.TotalHojoCountColumn.ColumnName)
        End Function

        '''<summary>補助・ヘッダー数をNullにセットする</summary>
        Public Sub SetTotalHojoCountNull()
            ' Stores DBNull in TotalHojoCount; the other count columns are left unchanged.
            Me(Me.tableC_ZaiTsukiKamokuSummary.TotalHojoCountColumn.ColumnName) = System.Convert.DBNull
        End Sub

        '''<summary>科目内部ID NULL判定</summary>
        Public Function IsKamokuNaibuIDNull() As Boolean
            ' Null test for KamokuNaibuID.
            Return Me.IsNull(Me.tableC_ZaiTsukiKamokuSummary.KamokuNaibuIDColumn.ColumnName)
        End Function

        '''<summary>科目内部ID をNullにセットする</summary>
        Public Sub SetKamokuNaibuIDNull()
            ' Stores DBNull in KamokuNaibuID.
            Me(Me.tableC_ZaiTsukiKamokuSummary.KamokuNaibuIDColumn.ColumnName) = System.Convert.DBNull
        End Sub

        '''<summary>科目コード NULL判定</summary>
        Public Function IsKamokuCodeNull() As Boolean
            ' Null test for KamokuCode.
            Return Me.IsNull(Me.tableC_ZaiTsukiKamokuSummary.KamokuCodeColumn.ColumnName)
        End Function

        '''<summary>科目コードをNullにセットする</summary>
        Public Sub SetKamokuCodeNull()
            ' Stores DBNull in KamokuCode.
            Me(Me.tableC_ZaiTsukiKamokuSummary.KamokuCodeColumn.ColumnName) = System.Convert.DBNull
        End Sub

        '''<summary>科目名 NULL判定</summary>
        Public Function IsKamokuNameNull() As Boolean
            ' Null test for KamokuName.
            Return Me.IsNull(Me.tableC_ZaiTsukiKamokuSummary.KamokuNameColumn.ColumnName)
        End Function

        '''<summary>科目名をNullにセットする</summary>
        Public Sub SetKamokuNameNull()
            ' Stores DBNull in KamokuName.
            Me(Me.tableC_ZaiTsukiKamokuSummary.KamokuNameColumn.ColumnName) = System.Convert.DBNull
        End Sub

        '''<summary>科目借方発生 NULL判定</summary>
        Public Function IsKamokuKariHasseiNull() As Boolean
            ' Null test for KamokuKariHassei.
            Return Me.IsNull(Me.tableC_ZaiTsukiKamokuSummary.KamokuKariHasseiColumn.ColumnName)
        End Function

        '''<summary>科目借方発生をNullにセットする</summary>
        Public Sub SetKamokuKariHasseiNull()
            ' Stores DBNull in KamokuKariHassei.
            Me(Me.tableC_ZaiTsukiKamokuSummary.KamokuKariHasseiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        '''<summary>科目貸方発生 NULL判定</summary>
        Public Function IsKamokuKashiHasseiNull() As Boolean
            ' Null test for KamokuKashiHassei.
            Return Me.IsNull(Me.tableC_ZaiTsukiKamokuSummary.KamokuKashiHasseiColumn.ColumnName)
        End Function

        '''<summary>科目貸方発生をNullにセットする</summary>
        Public Sub SetKamokuKashiHasseiNull()
            ' Stores DBNull in KamokuKashiHassei.
            Me(Me.tableC_ZaiTsukiKamokuSummary.KamokuKashiHasseiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        '''<summary>科目相互 NULL判定</summary>
        Public Function IsKamokuSogokeiNull() As Boolean
            ' Null test for KamokuSogokei.
            Return Me.IsNull(Me.tableC_ZaiTsukiKamokuSummary.KamokuSogokeiColumn.ColumnName)
        End Function

        '''<summary>科目相互をNullにセットする</summary>
        Public Sub SetKamokuSogokeiNull()
            ' Stores DBNull in KamokuSogokei.
            Me(Me.tableC_ZaiTsukiKamokuSummary.KamokuSogokeiColumn.ColumnName) = System.Convert.DBNull
        End Sub
#End Region
    End Class

    '''<summary>残高月次科目SummaryRowChangeEvent</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class C_ZaiTsukiKamokuSummaryRowChangeEvent
        Inherits EventArgs

        ''' <summary>
        ''' Holds the typed row that the base DataRowChangeEventArgs carried; the table casts it
        ''' before constructing these arguments.
        ''' </summary>
        Private eventRow As C_ZaiTsukiKamokuSummaryRow
        ''' <summary>
        ''' Holds the DataRowAction of the base event, such as Add, Change or Delete, so handlers
        ''' can branch on it.
        ''' </summary>
        Private eventAction As DataRowAction

#Region "コンストラクタ"
        '''<summary>コンストラクタ</summary>
        Public Sub New(ByVal row As C_ZaiTsukiKamokuSummaryRow, ByVal action As DataRowAction)
            MyBase.New()
            ' Both values are stored as given and exposed read-only, so handlers cannot swap the
            ' row or action.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
#End Region
#Region "プロパティ"
        '''<summary>残高月次科目SummaryRow</summary>
        Public ReadOnly Property Row() As C_ZaiTsukiKamokuSummaryRow
            Get
                ' The same row instance as in the table, not a copy, so changes made through it
                ' affect the table.
                Return Me.eventRow
            End Get
        End Property

        '''<summary>操作種別</summary>
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' Same action value the base DataTable event reported.
                Return Me.eventAction
            End Get
        End Property
#End Region
    End Class

    '''<summary>残高月次科目SummaryRowChangeEventHandler</summary>
    Public Delegate Sub C_ZaiTsukiKamokuSummaryRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiTsukiKamokuSummaryRowChangeEvent)
#End Region

End Class
