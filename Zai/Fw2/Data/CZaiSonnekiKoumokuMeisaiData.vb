'************************************************************
'* StrongDataTable定義
'* 
'* 作成日時 : 2008/11/30
'************************************************************

Imports NullReplace = Jalnorex.Ixvorio.Framework.Library.NullReplace

''' <summary>
''' Defines a strongly typed ADO.NET DataSet holding one table of line items keyed by an integer row
''' sequence, with a string name column and eight decimal amount columns, plus the typed row, the
''' row-change event argument and its handler delegate. The outer set builds that table in code, or
''' rebuilds it from a serialized schema or from XML. After every rebuild, clone, or removal of a
''' table or relation, it calls InitVars, which re-points the cached table field, and through it the
''' table's cached column fields, at the objects found by name. Typed rows read and write every
''' value through those cached columns, so any change to the schema must keep the column names and
''' end with InitVars. Typed row events are raised only after the matching base DataTable events.
''' </summary>
<Serializable(), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.ToolboxItem(True), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class CZaiSonnekiKoumokuMeisaiData
    Inherits System.Data.DataSet

#Region "クラス定数"

    ' StrongDataSet定数
    Public Const TypeDataSetId As String = "CZaiSonnekiKoumokuMeisaiData"

    '----------------------------------------------------------------------------------------------------
    '     クラスローカル変数
    '----------------------------------------------------------------------------------------------------
    Private tableC_ZaiSonnekiKoumokuMeisai As C_ZaiSonnekiKoumokuMeisaiDataTable

    '----------------------------------------------------------------------------------------------------
    '     クラスコンストラクタ
    '----------------------------------------------------------------------------------------------------

#End Region

    ''' <summary>
    ''' Default construction builds the schema in code with InitClass before the schema-change
    ''' handler is attached, so adding the initial table never reaches SchemaChanged.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
        ' One handler instance serves both the Tables and Relations collections, so losing a
        ' member from either one triggers a rebind of the cached table field.
        Dim schemaChangedHandler As New System.ComponentModel.CollectionChangeEventHandler(AddressOf SchemaChanged)
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    ''' <summary>
    ''' Deserialization constructor. When the serialized data carry an "XmlSchema" entry, the schema
    ''' is rebuilt from that XML rather than from code. Otherwise the code-built schema from
    ''' InitClass is used. In both branches GetSerializationData then loads the serialized contents
    ''' into the tables that now exist.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()
        ' If the entry holds Nothing, the Else branch below builds the schema in code instead.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As New System.Data.DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The typed table's copy constructor copies only table-level settings, not columns, so
            ' the table added here starts with no columns and gets them from the Merge below. If
            ' the schema has no table of this name, no typed table is added, and the cached field
            ' is Nothing after InitVars.
            If Not (ds.Tables("C_ZaiSonnekiKoumokuMeisai") Is Nothing) Then _
                Me.Tables.Add(New C_ZaiSonnekiKoumokuMeisaiDataTable(ds.Tables("C_ZaiSonnekiKoumokuMeisai")))
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add copies columns, constraints and any rows from the
            ' temporary set into the same-named tables here, adding whatever schema they lack.
            ' False lets incoming values overwrite current ones instead of preserving pending
            ' changes.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must follow Merge. The typed table's column fields stay Nothing until InitVars finds
            ' the merged columns by name, and every typed row accessor reads through those fields.
            InitVars()
        Else
            ' InitClass also assigns the cached table field directly, so this branch needs no
            ' InitVars call.
            InitClass()
        End If
        Me.GetSerializationData(info, context)
        ' Attached last, so the tables added above while rebuilding are never reported to
        ' SchemaChanged.
        Dim schemaChangedHandler As New System.ComponentModel.CollectionChangeEventHandler(AddressOf SchemaChanged)
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

#Region "プロパティ定義"

#End Region

    ''' <summary>
    ''' Returns the cached field rather than looking the table up. It can therefore be Nothing after
    ''' the table is removed from Tables, or when a deserialized schema lacked the table.
    ''' Browsable(False) hides it from property grids.
    ''' </summary>
    <System.ComponentModel.Browsable(False), _
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property C_ZaiSonnekiKoumokuMeisai() As C_ZaiSonnekiKoumokuMeisaiDataTable
        Get
            Return Me.tableC_ZaiSonnekiKoumokuMeisai
        End Get
    End Property

    ''' <summary>
    ''' The base clone copies structure without data. InitVars then binds the clone's cached table
    ''' field, and that table's column fields, by name to the objects the clone actually holds, so
    ''' the clone's typed accessors work on its own columns.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As CZaiSonnekiKoumokuMeisaiData = CType(MyBase.Clone, CZaiSonnekiKoumokuMeisaiData)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Returning False keeps designer code generation from emitting the Tables collection, because
    ''' the schema is rebuilt by InitClass instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Relations are likewise left to the code-built schema, which defines none.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' XML deserialization path. Reset first clears this set's tables and relations, which discards
    ''' the code-built table, so everything is reconstructed from what the reader supplies.
    ''' </summary>
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
        Reset()
        Dim ds As New System.Data.DataSet()
        ' With no inline schema in the XML, ReadXml infers one from the elements, and the
        ' temporary set's columns then follow the data rather than InitClass.
        ds.ReadXml(reader)
        If Not (ds.Tables("C_ZaiSonnekiKoumokuMeisai") Is Nothing) Then _
            Me.Tables.Add(New C_ZaiSonnekiKoumokuMeisaiDataTable(ds.Tables("C_ZaiSonnekiKoumokuMeisai")))
        Me.DataSetName = ds.DataSetName
        Me.Prefix = ds.Prefix
        Me.Namespace = ds.Namespace
        Me.Locale = ds.Locale
        Me.CaseSensitive = ds.CaseSensitive
        Me.EnforceConstraints = ds.EnforceConstraints
        ' Same order as the deserialization constructor: merge to bring in columns and rows, then
        ' InitVars to bind the typed fields to them.
        Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
        InitVars()
    End Sub

    ''' <summary>
    ''' Writes the current schema to an in-memory stream, rewinds it, and parses it back as an
    ''' XmlSchema object. Without resetting Position to 0, the reader would start at the end of the
    ''' written schema.
    ''' </summary>
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        Dim stream As New System.IO.MemoryStream()
        Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
    End Function

    ''' <summary>
    ''' Rebinds the cached table field by name, then cascades into the table's own InitVars so its
    ''' column fields follow. A table of that name that is not the typed class makes the CType cast
    ''' throw InvalidCastException.
    ''' </summary>
    Friend Sub InitVars()
        Me.tableC_ZaiSonnekiKoumokuMeisai = CType(Me.Tables("C_ZaiSonnekiKoumokuMeisai"), C_ZaiSonnekiKoumokuMeisaiDataTable)
        ' Skips the cascade when the table is absent, for example after a removal or when a loaded
        ' schema omitted it.
        If (Not (Me.tableC_ZaiSonnekiKoumokuMeisai) Is Nothing) Then _
            Me.tableC_ZaiSonnekiKoumokuMeisai.InitVars()
    End Sub

    ''' <summary>
    ''' Code-built schema. The en-US Locale fixes how the tables compare and sort strings regardless
    ''' of the machine's culture, and CaseSensitive False makes those comparisons ignore case.
    ''' EnforceConstraints True makes the GyoRenban key checked whenever rows are added or changed.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = TypeDataSetId
        Me.Prefix = ""
        Me.Locale = New System.Globalization.CultureInfo("en-US")
        Me.CaseSensitive = False
        Me.EnforceConstraints = True
        Me.tableC_ZaiSonnekiKoumokuMeisai = New C_ZaiSonnekiKoumokuMeisaiDataTable()
        Me.Tables.Add(Me.tableC_ZaiSonnekiKoumokuMeisai)
    End Sub

    ''' <summary>
    ''' Designer serialization hook for the table property, following the ShouldSerialize naming
    ''' convention. Returning False keeps the table's contents out of generated code, consistent
    ''' with ShouldSerializeTables.
    ''' </summary>
    Private Function ShouldSerializeC_ZaiSonnekiKoumokuMeisai() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Only removals matter. Adding a table or relation does not change what the cached field
    ''' points at, but removing the table would leave the field pointing at an object no longer in
    ''' Tables. InitVars then sets it to Nothing, or to another table with the same name.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            InitVars()
        End If
    End Sub

#Region "テーブル定義"
    '----------------------------------------------------------------------------------------------------------------------------------
    '   C_ZaiSonnekiKoumokuMeisai テーブル
    '----------------------------------------------------------------------------------------------------------------------------------
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class C_ZaiSonnekiKoumokuMeisaiDataTable
        Inherits System.Data.DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Cached column references used by the typed row accessors. InitClass sets them when the
        ''' table builds its own columns, and InitVars sets them when columns come from a merge or
        ''' clone. Until one of those runs, they are Nothing.
        ''' </summary>
        Private columnGyoRenban As System.Data.DataColumn
        Private columnKamokuName As System.Data.DataColumn
        Private columnHasseiGaku As System.Data.DataColumn
        Private columnHasseiGakuWariaiUriage As System.Data.DataColumn
        Private columnHasseiGakuWariaiArari As System.Data.DataColumn
        Private columnRuikei As System.Data.DataColumn
        Private columnZennenTaihi As System.Data.DataColumn
        Private columnRuikeiGakuWariaiUriage As System.Data.DataColumn
        Private columnRuikeiGakuWariaiArari As System.Data.DataColumn
        Private columnMikomi As System.Data.DataColumn

        ''' <summary>
        ''' Builds the full column set and primary key in code. CreateInstance also uses this
        ''' constructor.
        ''' </summary>
        Friend Sub New()
            MyBase.New("C_ZaiSonnekiKoumokuMeisai")
            Me.InitClass()
        End Sub

        ''' <summary>
        ''' Copy constructor used by both deserialization paths. It leaves the new table without
        ''' columns, so callers must merge the columns in and then call InitVars. The source table
        ''' must belong to a DataSet, because that set's settings are read for comparison.
        ''' </summary>
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New(table.TableName)
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its DataSet's value. Otherwise this table keeps inheriting them from whichever
            ' DataSet it joins.
            If table.CaseSensitive <> table.DataSet.CaseSensitive Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If table.Locale.ToString <> table.DataSet.Locale.ToString Then
                Me.Locale = table.Locale
            End If
            If table.Namespace <> table.DataSet.Namespace Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix, MinimumCapacity and DisplayExpression are copied unconditionally.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub

        ''' <summary>
        ''' Counts everything in Rows, including rows marked deleted that have not yet been
        ''' accepted.
        ''' </summary>
        <System.ComponentModel.Browsable(False)> _
        Public Overloads ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Friend accessors the row class uses to get column names. They return the cached fields,
        ''' so they are Nothing until InitClass or InitVars has run.
        ''' </summary>
        Friend ReadOnly Property GyoRenbanColumn() As System.Data.DataColumn
            Get
                Return Me.columnGyoRenban
            End Get
        End Property

        Friend ReadOnly Property KamokuNameColumn() As System.Data.DataColumn
            Get
                Return Me.columnKamokuName
            End Get
        End Property

        Friend ReadOnly Property HasseiGakuColumn() As System.Data.DataColumn
            Get
                Return Me.columnHasseiGaku
            End Get
        End Property

        Friend ReadOnly Property HasseiGakuWariaiUriageColumn() As System.Data.DataColumn
            Get
                Return Me.columnHasseiGakuWariaiUriage
            End Get
        End Property

        Friend ReadOnly Property HasseiGakuWariaiArariColumn() As System.Data.DataColumn
            Get
                Return Me.columnHasseiGakuWariaiArari
            End Get
        End Property

        Friend ReadOnly Property RuikeiColumn() As System.Data.DataColumn
            Get
                Return Me.columnRuikei
            End Get
        End Property

        Friend ReadOnly Property ZennenTaihiColumn() As System.Data.DataColumn
            Get
                Return Me.columnZennenTaihi
            End Get
        End Property

        Friend ReadOnly Property RuikeiGakuWariaiUriageColumn() As System.Data.DataColumn
            Get
                Return Me.columnRuikeiGakuWariaiUriage
            End Get
        End Property

        Friend ReadOnly Property RuikeiGakuWariaiArariColumn() As System.Data.DataColumn
            Get
                Return Me.columnRuikeiGakuWariaiArari
            End Get
        End Property

        Friend ReadOnly Property MikomiColumn() As System.Data.DataColumn
            Get
                Return Me.columnMikomi
            End Get
        End Property


        '----------------------------------------------------------------------------------------------------------------------------------
        '       行情報取得
        '----------------------------------------------------------------------------------------------------------------------------------
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiSonnekiKoumokuMeisaiRow
            Get
                ' The index is a position in Rows, not a GyoRenban value; use FindByGyoRenban for
                ' a key lookup. The cast succeeds because NewRowFromBuilder makes every row of
                ' this table the typed class.
                Return CType(Me.Rows(index), C_ZaiSonnekiKoumokuMeisaiRow)
            End Get
        End Property

        '----------------------------------------------------------------------------------------------------------------------------------
        '      行データ変更時に発生するイベント定義
        '----------------------------------------------------------------------------------------------------------------------------------
        Public Event C_ZaiSonnekiKoumokuMeisaiRowChanged As C_ZaiSonnekiKoumokuMeisaiRowChangeEventHandler
        ''' <summary>
        ''' Changing and Deleting fire before the change is applied, and Changed and Deleted fire
        ''' after. All four are raised from the On overrides further down.
        ''' </summary>
        Public Event C_ZaiSonnekiKoumokuMeisaiRowChanging As C_ZaiSonnekiKoumokuMeisaiRowChangeEventHandler
        Public Event C_ZaiSonnekiKoumokuMeisaiRowDeleted As C_ZaiSonnekiKoumokuMeisaiRowChangeEventHandler
        Public Event C_ZaiSonnekiKoumokuMeisaiRowDeleting As C_ZaiSonnekiKoumokuMeisaiRowChangeEventHandler

        '----------------------------------------------------------------------------------------------------------------------------------
        '       行データ追加
        '----------------------------------------------------------------------------------------------------------------------------------
        Public Overloads Sub AddC_ZaiSonnekiKoumokuMeisaiRow(ByVal row As C_ZaiSonnekiKoumokuMeisaiRow)
            ' The row must come from this table's NewRow. A row that belongs to another table, or
            ' that was already added, makes Rows.Add throw.
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Values are positional. Their order must match the column order created in InitClass,
        ''' with GyoRenban first and Mikomi last, because ItemArray assigns by index.
        ''' </summary>
        Public Overloads Function AddC_ZaiSonnekiKoumokuMeisaiRow( _
                    ByVal GyoRenban As Integer, _
                    ByVal KamokuName As String, _
                    ByVal HasseiGaku As Decimal, _
                    ByVal HasseiGakuWariaiUriage As Decimal, _
                    ByVal HasseiGakuWariaiArari As Decimal, _
                    ByVal Ruikei As Decimal, _
                    ByVal ZennenTaihi As Decimal, _
                    ByVal RuikeiGakuWariaiUriage As Decimal, _
                    ByVal RuikeiGakuWariaiArari As Decimal, _
                    ByVal Mikomi As Decimal) As C_ZaiSonnekiKoumokuMeisaiRow

            ' NewRow builds the row through NewRowFromBuilder, so this cast succeeds, and the row
            ' stays detached until Rows.Add.
            Dim rowC_ZaiSonnekiKoumokuMeisaiRow As C_ZaiSonnekiKoumokuMeisaiRow = CType(Me.NewRow, C_ZaiSonnekiKoumokuMeisaiRow)
            ' For example, GyoRenban 3 lands in column 0 and KamokuName in column 1. Reordering
            ' the columns in InitClass without reordering this array would put amounts in the
            ' wrong columns, or fail when a value cannot convert to the column type.
            rowC_ZaiSonnekiKoumokuMeisaiRow.ItemArray = New Object() {GyoRenban, _
                                                    KamokuName, _
                                                    HasseiGaku, _
                                                    HasseiGakuWariaiUriage, _
                                                    HasseiGakuWariaiArari, _
                                                    Ruikei, _
                                                    ZennenTaihi, _
                                                    RuikeiGakuWariaiUriage, _
                                                    RuikeiGakuWariaiArari, _
                                                    Mikomi}
            ' Add checks the unique key while constraints are enforced. With rows 1 and 2 present,
            ' adding another row with GyoRenban 1 throws ConstraintException and the row is not
            ' added.
            Me.Rows.Add(rowC_ZaiSonnekiKoumokuMeisaiRow)
            Return rowC_ZaiSonnekiKoumokuMeisaiRow
        End Function

        '----------------------------------------------------------------------------------------------------------------------------------
        '      主キーによる行データ取得
        '----------------------------------------------------------------------------------------------------------------------------------
        Public Function FindByGyoRenban(ByVal GyoRenban As Integer) As C_ZaiSonnekiKoumokuMeisaiRow
            ' Rows.Find works because the constraint in InitClass was created as the primary key.
            ' It returns Nothing when no row has the given GyoRenban, so callers must check the
            ' result.
            Return CType(Me.Rows.Find(New Object() {GyoRenban}), C_ZaiSonnekiKoumokuMeisaiRow)
        End Function

        ''' <summary>
        ''' Enumerates Rows directly, so For Each over the table yields every row in position order,
        ''' including rows marked deleted. Each element is a typed row, exposed as Object.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' The base clone copies structure without data. InitVars then binds the column fields to
        ''' the clone's own columns.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As C_ZaiSonnekiKoumokuMeisaiDataTable = CType(MyBase.Clone, C_ZaiSonnekiKoumokuMeisaiDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Factory the base class calls when it needs a new empty table, for example while cloning,
        ''' so copies are the typed class rather than a plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As System.Data.DataTable
            Return New C_ZaiSonnekiKoumokuMeisaiDataTable()
        End Function

        '---------------------------------------------------------------------------------------------------------
        '   データテーブルのインスタンスを再作成する
        '---------------------------------------------------------------------------------------------------------
        Friend Sub InitVars()
            ' Columns are found by name. A missing name yields Nothing for its field rather than
            ' an error, and accessors that read ColumnName through that field then fail.
            Me.columnGyoRenban = MyBase.Columns("GyoRenban")
            Me.columnKamokuName = MyBase.Columns("KamokuName")
            Me.columnHasseiGaku = MyBase.Columns("HasseiGaku")
            Me.columnHasseiGakuWariaiUriage = MyBase.Columns("HasseiGakuWariaiUriage")
            Me.columnHasseiGakuWariaiArari = MyBase.Columns("HasseiGakuWariaiArari")
            Me.columnRuikei = MyBase.Columns("Ruikei")
            Me.columnZennenTaihi = MyBase.Columns("ZennenTaihi")
            Me.columnRuikeiGakuWariaiUriage = MyBase.Columns("RuikeiGakuWariaiUriage")
            Me.columnRuikeiGakuWariaiArari = MyBase.Columns("RuikeiGakuWariaiArari")
            Me.columnMikomi = MyBase.Columns("Mikomi")
        End Sub

        Private Sub InitClass()
            ' Each column has no expression and is mapped as an XML element, so WriteXml writes
            ' every value as a child element of its row.
            Me.columnGyoRenban = New System.Data.DataColumn("GyoRenban", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoRenban)
            Me.columnKamokuName = New System.Data.DataColumn("KamokuName", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuName)
            Me.columnHasseiGaku = New System.Data.DataColumn("HasseiGaku", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiGaku)
            Me.columnHasseiGakuWariaiUriage = New System.Data.DataColumn("HasseiGakuWariaiUriage", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiGakuWariaiUriage)
            Me.columnHasseiGakuWariaiArari = New System.Data.DataColumn("HasseiGakuWariaiArari", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiGakuWariaiArari)
            Me.columnRuikei = New System.Data.DataColumn("Ruikei", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuikei)
            Me.columnZennenTaihi = New System.Data.DataColumn("ZennenTaihi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZennenTaihi)
            Me.columnRuikeiGakuWariaiUriage = New System.Data.DataColumn("RuikeiGakuWariaiUriage", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuikeiGakuWariaiUriage)
            Me.columnRuikeiGakuWariaiArari = New System.Data.DataColumn("RuikeiGakuWariaiArari", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuikeiGakuWariaiArari)
            Me.columnMikomi = New System.Data.DataColumn("Mikomi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMikomi)
            ' The final True argument makes this constraint the table's primary key, which
            ' FindByGyoRenban relies on.
            Me.Constraints.Add(New System.Data.UniqueConstraint("CZaiSonnekiKoumokuMeisaiDataKey1", New System.Data.DataColumn() {Me.columnGyoRenban}, True))
            ' DBNull is rejected for GyoRenban, so a new row needs it set before Rows.Add.
            Me.columnGyoRenban.AllowDBNull = False
            Me.columnGyoRenban.Unique = True
        End Sub

        ''' <summary>
        ''' Returns a detached typed row with this table's columns. It is not in Rows until passed
        ''' to AddC_ZaiSonnekiKoumokuMeisaiRow.
        ''' </summary>
        Public Function NewC_ZaiSonnekiKoumokuMeisaiRow() As C_ZaiSonnekiKoumokuMeisaiRow
            Return CType(Me.NewRow, C_ZaiSonnekiKoumokuMeisaiRow)
        End Function

        ''' <summary>
        ''' NewRow calls this, so every row created for this table is the typed class. The casts in
        ''' Item, FindByGyoRenban and the event overrides depend on it.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New C_ZaiSonnekiKoumokuMeisaiRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base class which row class to use when it allocates arrays of rows for this
        ''' table.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(C_ZaiSonnekiKoumokuMeisaiRow)
        End Function

        ''' <summary>
        ''' The base call comes first, so ordinary RowChanged handlers run before the typed event.
        ''' The check against the event's hidden backing field skips building the typed argument
        ''' when there are no subscribers.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.C_ZaiSonnekiKoumokuMeisaiRowChangedEvent) Is Nothing) Then
                RaiseEvent C_ZaiSonnekiKoumokuMeisaiRowChanged(Me, New C_ZaiSonnekiKoumokuMeisaiRowChangeEvent(CType(e.Row, C_ZaiSonnekiKoumokuMeisaiRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Same pattern as OnRowChanged. e.Action tells a typed handler whether the pending change
        ''' is an add, a change, a commit or a rollback.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.C_ZaiSonnekiKoumokuMeisaiRowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiSonnekiKoumokuMeisaiRowChanging(Me, New C_ZaiSonnekiKoumokuMeisaiRowChangeEvent(CType(e.Row, C_ZaiSonnekiKoumokuMeisaiRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' The row is still in Rows with RowState Deleted, so a handler that reads its current
        ''' values gets DeletedRowInaccessibleException.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ZaiSonnekiKoumokuMeisaiRowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiSonnekiKoumokuMeisaiRowDeleted(Me, New C_ZaiSonnekiKoumokuMeisaiRowChangeEvent(CType(e.Row, C_ZaiSonnekiKoumokuMeisaiRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised before the row is marked deleted, while its current values can still be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ZaiSonnekiKoumokuMeisaiRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiSonnekiKoumokuMeisaiRowDeleting(Me, New C_ZaiSonnekiKoumokuMeisaiRowChangeEvent(CType(e.Row, C_ZaiSonnekiKoumokuMeisaiRow), e.Action))
            End If
        End Sub

        '----------------------------------------------------------------------------------------------------------------------------------
        '       行データ削除
        '----------------------------------------------------------------------------------------------------------------------------------
        Public Sub RemoveC_ZaiSonnekiKoumokuMeisaiRow(ByVal row As C_ZaiSonnekiKoumokuMeisaiRow)
            ' Rows.Remove detaches the row at once instead of marking it deleted, so no deletion
            ' remains pending for a later AcceptChanges or data adapter update.
            Me.Rows.Remove(row)
        End Sub
    End Class

    '----------------------------------------------------------------------------------------------------------------------------------
    '   C_ZaiSonnekiKoumokuMeisai行情報クラス
    '----------------------------------------------------------------------------------------------------------------------------------
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class C_ZaiSonnekiKoumokuMeisaiRow
        Inherits System.Data.DataRow

        ''' <summary>
        ''' Parent table cached at construction. Every accessor reaches its column name through this
        ''' table's cached column fields.
        ''' </summary>
        Private tableC_ZaiSonnekiKoumokuMeisai As C_ZaiSonnekiKoumokuMeisaiDataTable

        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The base constructor has already attached the row to its table through the builder.
            ' The cast holds because this table's NewRowFromBuilder is the only place these rows
            ' are built.
            Me.tableC_ZaiSonnekiKoumokuMeisai = CType(Me.Table, C_ZaiSonnekiKoumokuMeisaiDataTable)
        End Sub

#Region "GyoRenban"
        ''' <summary>
        ''' The N-prefixed properties read and write the raw stored value as Object, so DBNull
        ''' passes through unchanged. Use them to read or store DBNull where the typed property
        ''' cannot.
        ''' </summary>
        Public Property NGyoRenban() As Object
            Get
                Return Me(Me.tableC_ZaiSonnekiKoumokuMeisai.GyoRenbanColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiSonnekiKoumokuMeisai.GyoRenbanColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' The typed getter converts through NullReplace.NInt. Unlike the other typed getters, it
        ''' does not wrap an InvalidCastException into StrongTypingException.
        ''' </summary>
        Public Property GyoRenban() As Integer
            Get
                Return NullReplace.NInt(Me(Me.tableC_ZaiSonnekiKoumokuMeisai.GyoRenbanColumn.ColumnName))
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableC_ZaiSonnekiKoumokuMeisai.GyoRenbanColumn.ColumnName) = Value
            End Set
        End Property
#End Region
#Region "KamokuName"
        Public Property NKamokuName() As Object
            Get
                Return Me(Me.tableC_ZaiSonnekiKoumokuMeisai.KamokuNameColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiSonnekiKoumokuMeisai.KamokuNameColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' An InvalidCastException from NullReplace.NStr is rethrown as StrongTypingException, with
        ''' the original as the inner exception. The message says the value is DBNull and cannot be
        ''' retrieved.
        ''' </summary>
        Public Property KamokuName() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiSonnekiKoumokuMeisai.KamokuNameColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableC_ZaiSonnekiKoumokuMeisai.KamokuNameColumn.ColumnName) = Value
            End Set
        End Property
#End Region
#Region "HasseiGaku"
        Public Property NHasseiGaku() As Object
            Get
                Return Me(Me.tableC_ZaiSonnekiKoumokuMeisai.HasseiGakuColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiSonnekiKoumokuMeisai.HasseiGakuColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' Every decimal getter follows this pattern: NullReplace.NDec converts the stored value,
        ''' and a cast failure surfaces as StrongTypingException. To store DBNull instead of a
        ''' number, use SetHasseiGakuNull or NHasseiGaku.
        ''' </summary>
        Public Property HasseiGaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiSonnekiKoumokuMeisai.HasseiGakuColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiSonnekiKoumokuMeisai.HasseiGakuColumn.ColumnName) = Value
            End Set
        End Property
#End Region
#Region "HasseiGakuWariaiUriage"
        Public Property NHasseiGakuWariaiUriage() As Object
            Get
                Return Me(Me.tableC_ZaiSonnekiKoumokuMeisai.HasseiGakuWariaiUriageColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiSonnekiKoumokuMeisai.HasseiGakuWariaiUriageColumn.ColumnName) = Value
            End Set
        End Property
        Public Property HasseiGakuWariaiUriage() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiSonnekiKoumokuMeisai.HasseiGakuWariaiUriageColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiSonnekiKoumokuMeisai.HasseiGakuWariaiUriageColumn.ColumnName) = Value
            End Set
        End Property
#End Region
#Region "HasseiGakuWariaiArari"
        Public Property NHasseiGakuWariaiArari() As Object
            Get
                Return Me(Me.tableC_ZaiSonnekiKoumokuMeisai.HasseiGakuWariaiArariColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiSonnekiKoumokuMeisai.HasseiGakuWariaiArariColumn.ColumnName) = Value
            End Set
        End Property
        Public Property HasseiGakuWariaiArari() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiSonnekiKoumokuMeisai.HasseiGakuWariaiArariColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiSonnekiKoumokuMeisai.HasseiGakuWariaiArariColumn.ColumnName) = Value
            End Set
        End Property
#End Region
#Region "Ruikei"
        Public Property NRuikei() As Object
            Get
                Return Me(Me.tableC_ZaiSonnekiKoumokuMeisai.RuikeiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiSonnekiKoumokuMeisai.RuikeiColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' The setter stores the Decimal as given. No range or sign check is applied here or by the
        ''' column.
        ''' </summary>
        Public Property Ruikei() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiSonnekiKoumokuMeisai.RuikeiColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiSonnekiKoumokuMeisai.RuikeiColumn.ColumnName) = Value
            End Set
        End Property
#End Region
#Region "ZennenTaihi"
        Public Property NZennenTaihi() As Object
            Get
                Return Me(Me.tableC_ZaiSonnekiKoumokuMeisai.ZennenTaihiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiSonnekiKoumokuMeisai.ZennenTaihiColumn.ColumnName) = Value
            End Set
        End Property
        Public Property ZennenTaihi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiSonnekiKoumokuMeisai.ZennenTaihiColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiSonnekiKoumokuMeisai.ZennenTaihiColumn.ColumnName) = Value
            End Set
        End Property
#End Region
#Region "RuikeiGakuWariaiUriage"
        Public Property NRuikeiGakuWariaiUriage() As Object
            Get
                Return Me(Me.tableC_ZaiSonnekiKoumokuMeisai.RuikeiGakuWariaiUriageColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiSonnekiKoumokuMeisai.RuikeiGakuWariaiUriageColumn.ColumnName) = Value
            End Set
        End Property
        Public Property RuikeiGakuWariaiUriage() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiSonnekiKoumokuMeisai.RuikeiGakuWariaiUriageColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiSonnekiKoumokuMeisai.RuikeiGakuWariaiUriageColumn.ColumnName) = Value
            End Set
        End Property
#End Region
#Region "RuikeiGakuWariaiArari"
        Public Property NRuikeiGakuWariaiArari() As Object
            Get
                Return Me(Me.tableC_ZaiSonnekiKoumokuMeisai.RuikeiGakuWariaiArariColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiSonnekiKoumokuMeisai.RuikeiGakuWariaiArariColumn.ColumnName) = Value
            End Set
        End Property
        Public Property RuikeiGakuWariaiArari() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiSonnekiKoumokuMeisai.RuikeiGakuWariaiArariColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiSonnekiKoumokuMeisai.RuikeiGakuWariaiArariColumn.ColumnName) = Value
            End Set
        End Property
#End Region
#Region "Mikomi"
        Public Property NMikomi() As Object
            Get
                Return Me(Me.tableC_ZaiSonnekiKoumokuMeisai.MikomiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiSonnekiKoumokuMeisai.MikomiColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' Like every typed setter, assigning here goes through the normal row change path, so
        ''' RowChanging and RowChanged fire, or fire at EndEdit if the row is being edited.
        ''' </summary>
        Public Property Mikomi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiSonnekiKoumokuMeisai.MikomiColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiSonnekiKoumokuMeisai.MikomiColumn.ColumnName) = Value
            End Set
        End Property
#End Region
        ''' <summary>
        ''' The IsNull and SetNull pairs cover every column except GyoRenban, whose column rejects
        ''' DBNull. IsNull looks the column up by its name.
        ''' </summary>
        Public Function IsKamokuNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiSonnekiKoumokuMeisai.KamokuNameColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Convert.DBNull is DBNull.Value. Afterwards IsKamokuNameNull returns True and NKamokuName
        ''' returns DBNull.
        ''' </summary>
        Public Sub SetKamokuNameNull()
            Me(Me.tableC_ZaiSonnekiKoumokuMeisai.KamokuNameColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHasseiGakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiSonnekiKoumokuMeisai.HasseiGakuColumn.ColumnName)
        End Function

        Public Sub SetHasseiGakuNull()
            Me(Me.tableC_ZaiSonnekiKoumokuMeisai.HasseiGakuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHasseiGakuWariaiUriageNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiSonnekiKoumokuMeisai.HasseiGakuWariaiUriageColumn.ColumnName)
        End Function

        Public Sub SetHasseiGakuWariaiUriageNull()
            Me(Me.tableC_ZaiSonnekiKoumokuMeisai.HasseiGakuWariaiUriageColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHasseiGakuWariaiArariNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiSonnekiKoumokuMeisai.HasseiGakuWariaiArariColumn.ColumnName)
        End Function

        Public Sub SetHasseiGakuWariaiArariNull()
            Me(Me.tableC_ZaiSonnekiKoumokuMeisai.HasseiGakuWariaiArariColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsRuikeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiSonnekiKoumokuMeisai.RuikeiColumn.ColumnName)
        End Function

        Public Sub SetRuikeiNull()
            Me(Me.tableC_ZaiSonnekiKoumokuMeisai.RuikeiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsZennenTaihiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiSonnekiKoumokuMeisai.ZennenTaihiColumn.ColumnName)
        End Function

        Public Sub SetZennenTaihiNull()
            Me(Me.tableC_ZaiSonnekiKoumokuMeisai.ZennenTaihiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsRuikeiGakuWariaiUriageNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiSonnekiKoumokuMeisai.RuikeiGakuWariaiUriageColumn.ColumnName)
        End Function

        Public Sub SetRuikeiGakuWariaiUriageNull()
            Me(Me.tableC_ZaiSonnekiKoumokuMeisai.RuikeiGakuWariaiUriageColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsRuikeiGakuWariaiArariNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiSonnekiKoumokuMeisai.RuikeiGakuWariaiArariColumn.ColumnName)
        End Function

        Public Sub SetRuikeiGakuWariaiArariNull()
            Me(Me.tableC_ZaiSonnekiKoumokuMeisai.RuikeiGakuWariaiArariColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsMikomiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiSonnekiKoumokuMeisai.MikomiColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Fails with an exception if the row has been deleted, like every other write to a deleted
        ''' row.
        ''' </summary>
        Public Sub SetMikomiNull()
            Me(Me.tableC_ZaiSonnekiKoumokuMeisai.MikomiColumn.ColumnName) = System.Convert.DBNull
        End Sub

    End Class

    '----------------------------------------------------------------------------------------------------------------------------------
    '   C_ZaiSonnekiKoumokuMeisai行変更イベントクラス
    '----------------------------------------------------------------------------------------------------------------------------------
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class C_ZaiSonnekiKoumokuMeisaiRowChangeEvent
        Inherits System.EventArgs

        ''' <summary>
        ''' Set once by the constructor and exposed read-only through Row and Action.
        ''' </summary>
        Private eventRow As C_ZaiSonnekiKoumokuMeisaiRow
        Private eventAction As System.Data.DataRowAction

        '----------------------------------------------------------------------------------------------------------------------------------
        '       行データコンストラクタ
        '----------------------------------------------------------------------------------------------------------------------------------
        Public Sub New(ByVal row As C_ZaiSonnekiKoumokuMeisaiRow, ByVal action As System.Data.DataRowAction)
            MyBase.New()
            eventRow = row
            eventAction = action
        End Sub

        '----------------------------------------------------------------------------------------------------------------------------------
        '       行データ取得
        '----------------------------------------------------------------------------------------------------------------------------------
        Public ReadOnly Property Row() As C_ZaiSonnekiKoumokuMeisaiRow
            Get
                ' The same row the base event reported, cast to the typed class in the table's On
                ' overrides.
                Return Me.eventRow
            End Get
        End Property

        '----------------------------------------------------------------------------------------------------------------------------------
        '       行データ取得
        '----------------------------------------------------------------------------------------------------------------------------------
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                ' Mirrors DataRowChangeEventArgs.Action, for example Add when a row joins Rows and
                ' Delete when it is marked deleted.
                Return Me.eventAction
            End Get
        End Property
    End Class

    '----------------------------------------------------------------------------------------------------------------------------------
    '       行データ変更イベントハンドラー定義
    '----------------------------------------------------------------------------------------------------------------------------------
    Public Delegate Sub C_ZaiSonnekiKoumokuMeisaiRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiSonnekiKoumokuMeisaiRowChangeEvent)
#End Region

End Class
