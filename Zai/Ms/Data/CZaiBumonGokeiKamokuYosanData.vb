' Holds budget rows in memory as a typed DataSet with one table of 24 columns, uniquely keyed by
' BumonNaibuID, KamokuKbn and GokeiNaibuID together. The non-key columns are codes, a display
' name, several Kbn values, a ShukeisakiNaibuID, NenYosanGaku and twelve numbered YosanGaku
' amounts. A new instance builds its schema in InitClass, while the serialization paths rebuild it
' from an XML schema or XML document and then call InitVars. The set and the table each keep
' cached references, to the table and to its columns, and InitVars must run again whenever those
' collections are rebuilt or a table is removed. Rows read and write their values through the
' table's column properties, and each table event is raised again with a typed row.
Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports Jalnorex.Ixvorio.Framework.Library

'''<summary>
'''　部門別勘定科目の形成　クラスデータセット
'''</summary>
<Serializable(), ComponentModel.ToolboxItem(True), _
DesignerCategory("code"), DebuggerStepThrough()> _
Public Class CZaiBumonGokeiKamokuYosanData
  Inherits DataSet

  ''' <summary>
  ''' Becomes the DataSetName only in InitClass. Instances rebuilt by the deserializing constructor
  ''' or by ReadXmlSerializable take the name stored in the XML instead.
  ''' </summary>
  Public Const TypeDataSetId As String = "CZaiBumonGokeiKamokuYosanData"
  ''' <summary>
  ''' Cached reference to the single typed table. It is set by InitClass for a new set and re-read
  ''' by InitVars after any rebuild. It is Nothing whenever no table named
  ''' C_ZaiBumonGokeiKamokuYosan is present.
  ''' </summary>
  Private tableC_ZaiBumonGokeiKamokuYosan As C_ZaiBumonGokeiKamokuYosanDataTable


  '''<summary>
  '''  　コンストラクター
  '''</summary>
  Public Sub New()
    ' The schema is built before the handlers are attached, so the Tables.Add inside InitClass
    ' reaches no handler. SchemaChanged would ignore an Add anyway, because it reacts only to
    ' removals.
    MyBase.New()
    InitClass()
    ' One delegate serves both collections. Removing a table or a relation re-runs InitVars, so
    ' the cached table field never keeps pointing at a table that has left the set.
    Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf SchemaChanged
    AddHandler Tables.CollectionChanged, schemaChangedHandler
    AddHandler Relations.CollectionChanged, schemaChangedHandler
  End Sub

  '''<summary>
  '''  　コンストラクタ 
  '''</summary>
  Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
    MyBase.New()
    ' The "XmlSchema" entry carries the schema as a string. When it holds Nothing, the Else branch
    ' builds the default schema with InitClass instead. Either way, GetSerializationData below
    ' needs the tables in place before it can read rows into them.
    Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
    If Not (strSchema Is Nothing) Then
      Dim ds As New DataSet()
      ' A throwaway DataSet parses only the schema text, so no rows are involved at this point.
      ' The typed set then copies its table and settings out of it.
      ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
      If Not (ds.Tables("C_ZaiBumonGokeiKamokuYosan") Is Nothing) Then
        ' The typed constructor copies only table-level settings, not columns. The columns and the
        ' key constraint reach this table later, when Merge adds the missing schema from ds. If
        ' the schema has no table with this name, no typed table is added and the
        ' C_ZaiBumonGokeiKamokuYosan property returns Nothing.
        Tables.Add(New C_ZaiBumonGokeiKamokuYosanDataTable(ds.Tables("C_ZaiBumonGokeiKamokuYosan")))
      End If
      ' Set-level settings are copied from the parsed schema before the merge, so Locale,
      ' CaseSensitive and EnforceConstraints come from the serialized set rather than from the
      ' defaults in InitClass.
      Me.DataSetName = ds.DataSetName
      Me.Prefix = ds.Prefix
      Me.Namespace = ds.Namespace
      Me.Locale = ds.Locale
      Me.CaseSensitive = ds.CaseSensitive
      Me.EnforceConstraints = ds.EnforceConstraints
      ' MissingSchemaAction.Add lets the merge create the columns and constraints that the empty
      ' typed table lacks. InitVars must come after this step, otherwise every cached column field
      ' would stay Nothing.
      Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
      InitVars()
    Else
      InitClass()
    End If
    ' Reads the serialized row data into the tables built above. This relies on the schema, and
    ' the typed table in particular, being complete at this point.
    GetSerializationData(info, context)
    Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf SchemaChanged
    AddHandler Tables.CollectionChanged, schemaChangedHandler
    AddHandler Relations.CollectionChanged, schemaChangedHandler
  End Sub

  '''<summary>
  '''  　部門別勘定科目の形成　テーブル
  '''</summary>
  <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content), _
  Browsable(False)> _
  Public ReadOnly Property C_ZaiBumonGokeiKamokuYosan() As C_ZaiBumonGokeiKamokuYosanDataTable
    Get
      ' Returns the cached field rather than looking the table up by name. It can therefore be
      ' Nothing after the table has been removed or was absent from deserialized XML.
      Return Me.tableC_ZaiBumonGokeiKamokuYosan
    End Get
  End Property

  '''<summary>
  '''  　クローンして初期化
  '''</summary>
  Public Overrides Function Clone() As DataSet
    ' MyBase.Clone copies structure and no rows. InitVars then re-reads the clone's table field
    ' from its own Tables collection, so the field points at the table the clone actually holds,
    ' whatever the base cloning did to that collection.
    Dim cln As CZaiBumonGokeiKamokuYosanData = _
      CType(MyBase.Clone, CZaiBumonGokeiKamokuYosanData)
    cln.InitVars()
    Return cln
  End Function

  '''<summary>
  '''  　テーブルのシリアライズ
  '''</summary>
  Protected Overrides Function ShouldSerializeTables() As Boolean
    ' Returning False stops the Tables collection from being written out as a separate property.
    ' The table's structure travels in the XML schema from GetSchemaSerializable instead.
    Return False
  End Function

  '''<summary>
  '''  　リレーションのシリアライズ
  '''</summary>
  Protected Overrides Function ShouldSerializeRelations() As Boolean
    ' Same reasoning as ShouldSerializeTables: relations are not persisted as their own property.
    ' The set defines none in InitClass.
    Return False
  End Function

  '''<summary>
  '''  　シリアライズされたデータの読み込み
  '''</summary>
  Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
    ' Reset drops all existing tables and relations, so the incoming XML replaces the schema
    ' instead of merging into it. Each removal fires SchemaChanged, which leaves the table field
    ' Nothing until InitVars runs at the end of this method.
    Me.Reset()
    Dim ds As New DataSet()
    ' Reads both the inline schema and the data into a temporary set. The typed table is then
    ' recreated around the temporary table, following the same steps as the deserializing
    ' constructor.
    ds.ReadXml(reader)
    If Not (ds.Tables("C_ZaiBumonGokeiKamokuYosan") Is Nothing) Then
      Tables.Add(New C_ZaiBumonGokeiKamokuYosanDataTable(ds.Tables("C_ZaiBumonGokeiKamokuYosan")))
    End If
    Me.DataSetName = ds.DataSetName
    Me.Prefix = ds.Prefix
    Me.Namespace = ds.Namespace
    Me.Locale = ds.Locale
    Me.CaseSensitive = ds.CaseSensitive
    Me.EnforceConstraints = ds.EnforceConstraints
    ' Unlike the constructor path, ds here holds rows as well, so this merge brings in the data
    ' together with the missing columns and the key constraint.
    Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
    InitVars()
  End Sub

  '''<summary>
  '''  　スキーマシリアライズ
  '''</summary>
  Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
    ' Round-trips the schema through memory. WriteXmlSchema produces the XSD text, and
    ' XmlSchema.Read parses it back into an object model for the XML serializer.
    Dim stream As New System.IO.MemoryStream()
    WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
    ' Writing leaves the stream positioned at its end. Rewinding is required, or XmlSchema.Read
    ' would start reading at the end and find no schema.
    stream.Position = 0
    Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
  End Function

  '''<summary>
  '''  　初期化
  '''</summary>
  Friend Sub InitVars()
    ' Looks the table up by name and casts it to the typed table. If the name is missing, the
    ' field becomes Nothing. If a plain DataTable holds that name, CType throws
    ' InvalidCastException.
    Me.tableC_ZaiBumonGokeiKamokuYosan = CType(Me.Tables("C_ZaiBumonGokeiKamokuYosan"), C_ZaiBumonGokeiKamokuYosanDataTable)
    If Me.tableC_ZaiBumonGokeiKamokuYosan IsNot Nothing Then
      ' The table rebinds its own column fields as well, because a rebuilt table has new
      ' DataColumn objects that its old fields would not match.
      Me.tableC_ZaiBumonGokeiKamokuYosan.InitVars()
    End If
  End Sub

  '''<summary>
  '''  　クラスの初期化
  '''</summary>
  Private Sub InitClass()
    ' Default settings for a newly created set. The deserializing paths overwrite each of them
    ' with values from the XML.
    Me.DataSetName = CZaiBumonGokeiKamokuYosanData.TypeDataSetId
    Me.Prefix = ""
    ' A fixed en-US locale makes string comparison and sorting independent of the machine's
    ' culture.
    Me.Locale = New System.Globalization.CultureInfo("en-US")
    ' CaseSensitive False also governs the table's unique key. Two rows with keys (1, "a", 7) and
    ' (1, "A", 7) are treated as duplicates and the second is rejected.
    Me.CaseSensitive = False
    ' With constraints enforced, a duplicate or null key fails immediately on Rows.Add or on value
    ' assignment, rather than only when EnforceConstraints is switched back on.
    Me.EnforceConstraints = True
    Me.tableC_ZaiBumonGokeiKamokuYosan = New C_ZaiBumonGokeiKamokuYosanDataTable
    Tables.Add(Me.tableC_ZaiBumonGokeiKamokuYosan)
  End Sub

  '''<summary>
  '''  　部門別勘定科目の形成　テーブルのシリアライズ
  '''</summary>
  Private Function ShouldSerializeC_ZaiBumonGokeiKamokuYosan() As Boolean
    ' Keeps the typed table property out of designer serialization, matching
    ' ShouldSerializeTables.
    Return False
  End Function

  '''<summary>
  '''  　スキーマの変更
  '''</summary>
  Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
    ' Only removals trigger a rebind. Adds and refreshes are ignored, because every path that adds
    ' the table already calls InitClass or InitVars itself.
    If e.Action = System.ComponentModel.CollectionChangeAction.Remove Then
      InitVars()
    End If
  End Sub

  '''<summary>
  '''  　部門別勘定科目の形成　テーブル
  '''</summary>
  <DebuggerStepThrough()> _
  Public Class C_ZaiBumonGokeiKamokuYosanDataTable
    Inherits DataTable
    Implements System.Collections.IEnumerable

    ''' <summary>
    ''' Cached references to the 24 columns, in the order InitClass creates them. InitVars re-reads
    ''' them by name after Clone or a schema rebuild. The row class reads each column's name through
    ''' these fields, so none of them may be Nothing when a row is accessed.
    ''' </summary>
    Private columnBumonNaibuID As DataColumn
    Private columnBumonCode As DataColumn
    Private columnKamokuKbn As DataColumn
    Private columnGokeiNaibuID As DataColumn
    Private columnGokeiCode As DataColumn
    Private columnGokeiCodeChar As DataColumn
    Private columnHyojiName As DataColumn
    Private columnHyoKbn As DataColumn
    Private columnLevelKbn As DataColumn
    Private columnSeifuKbn As DataColumn
    Private columnShukeisakiNaibuID As DataColumn
    Private columnNenYosanGaku As DataColumn
    Private columnYosanGaku1 As DataColumn
    Private columnYosanGaku2 As DataColumn
    Private columnYosanGaku3 As DataColumn
    Private columnYosanGaku4 As DataColumn
    Private columnYosanGaku5 As DataColumn
    Private columnYosanGaku6 As DataColumn
    Private columnYosanGaku7 As DataColumn
    Private columnYosanGaku8 As DataColumn
    Private columnYosanGaku9 As DataColumn
    Private columnYosanGaku10 As DataColumn
    Private columnYosanGaku11 As DataColumn
    Private columnYosanGaku12 As DataColumn

    '''<summary>
    '''  　コンストラクタ
    '''</summary>
    Friend Sub New()
      ' The table name must stay exactly this string, because InitVars, ReadXmlSerializable and
      ' the deserializing constructor all locate the table by it.
      MyBase.New("C_ZaiBumonGokeiKamokuYosan")
      InitClass()
    End Sub

    '''<summary>
    '''  　コンストラクタ（テーブル）
    '''</summary>
    Friend Sub New(ByVal table As DataTable)
      ' Copies settings only. Columns, rows and constraints are not taken from table and must
      ' arrive later through a Merge. The table must belong to a DataSet, since its DataSet's
      ' properties are read below.
      MyBase.New(table.TableName)
      ' CaseSensitive, Locale and Namespace are copied only when the source table overrode its own
      ' set's value. Otherwise this table keeps inheriting them from whichever set it is added to.
      If table.CaseSensitive <> table.DataSet.CaseSensitive Then Me.CaseSensitive = table.CaseSensitive
      If table.Locale.ToString <> table.DataSet.Locale.ToString Then Me.Locale = table.Locale
      If table.Namespace <> table.DataSet.Namespace Then Me.Namespace = table.Namespace
      Me.Prefix = table.Prefix
      Me.MinimumCapacity = table.MinimumCapacity
      Me.DisplayExpression = table.DisplayExpression
    End Sub

    '''<summary>
    '''  　行の数を返す
    '''</summary>
    <Browsable(False)> Public ReadOnly Property Count() As Integer
      Get
        ' Rows.Count includes rows marked Deleted that have not yet been accepted, so this is not
        ' necessarily the number of live rows.
        Return Me.Rows.Count
      End Get
    End Property

    '''<summary>
    '''  　部門別勘定科目の形成　 列
    '''</summary>
    Friend ReadOnly Property BumonNaibuIDColumn() As DataColumn
      Get
        ' Each column property below returns its cached field unchanged. Every row accessor
        ' resolves its column name through these properties, so a Nothing field surfaces there as
        ' a NullReferenceException.
        Return Me.columnBumonNaibuID
      End Get
    End Property

    '''<summary>
    '''  　部門別勘定科目の形成　 列
    '''</summary>
    Friend ReadOnly Property BumonCodeColumn() As DataColumn
      Get
        Return Me.columnBumonCode
      End Get
    End Property

    '''<summary>
    '''  　部門別勘定科目の形成　 列
    '''</summary>
    Friend ReadOnly Property KamokuKbnColumn() As DataColumn
      Get
        Return Me.columnKamokuKbn
      End Get
    End Property

    '''<summary>
    '''  　部門別勘定科目の形成　 列
    '''</summary>
    Friend ReadOnly Property GokeiNaibuIDColumn() As DataColumn
      Get
        Return Me.columnGokeiNaibuID
      End Get
    End Property

    '''<summary>
    '''  　部門別勘定科目の形成　 列
    '''</summary>
    Friend ReadOnly Property GokeiCodeColumn() As DataColumn
      Get
        Return Me.columnGokeiCode
      End Get
    End Property

    '''<summary>
    '''  　部門別勘定科目の形成　 列
    '''</summary>
    Friend ReadOnly Property GokeiCodeCharColumn() As DataColumn
      Get
        Return Me.columnGokeiCodeChar
      End Get
    End Property

    '''<summary>
    '''  　部門別勘定科目の形成　 列
    '''</summary>
    Friend ReadOnly Property HyojiNameColumn() As DataColumn
      Get
        Return Me.columnHyojiName
      End Get
    End Property

    '''<summary>
    '''  　部門別勘定科目の形成　 列
    '''</summary>
    Friend ReadOnly Property HyoKbnColumn() As DataColumn
      Get
        Return Me.columnHyoKbn
      End Get
    End Property

    '''<summary>
    '''  　部門別勘定科目の形成　 列
    '''</summary>
    Friend ReadOnly Property LevelKbnColumn() As DataColumn
      Get
        Return Me.columnLevelKbn
      End Get
    End Property

    '''<summary>
    '''  　部門別勘定科目の形成　 列
    '''</summary>
    Friend ReadOnly Property SeifuKbnColumn() As DataColumn
      Get
        Return Me.columnSeifuKbn
      End Get
    End Property

    '''<summary>
    '''  　部門別勘定科目の形成　 列
    '''</summary>
    Friend ReadOnly Property ShukeisakiNaibuIDColumn() As DataColumn
      Get
        Return Me.columnShukeisakiNaibuID
      End Get
    End Property

    '''<summary>
    '''  　部門別勘定科目の形成　 列
    '''</summary>
    Friend ReadOnly Property NenYosanGakuColumn() As DataColumn
      Get
        Return Me.columnNenYosanGaku
      End Get
    End Property

    '''<summary>
    '''  　部門別勘定科目の形成　 列
    '''</summary>
    Friend ReadOnly Property YosanGaku1Column() As DataColumn
      Get
        Return Me.columnYosanGaku1
      End Get
    End Property

    '''<summary>
    '''  　部門別勘定科目の形成　 列
    '''</summary>
    Friend ReadOnly Property YosanGaku2Column() As DataColumn
      Get
        Return Me.columnYosanGaku2
      End Get
    End Property

    '''<summary>
    '''  　部門別勘定科目の形成　 列
    '''</summary>
    Friend ReadOnly Property YosanGaku3Column() As DataColumn
      Get
        Return Me.columnYosanGaku3
      End Get
    End Property

    '''<summary>
    '''  　部門別勘定科目の形成　 列
    '''</summary>
    Friend ReadOnly Property YosanGaku4Column() As DataColumn
      Get
        Return Me.columnYosanGaku4
      End Get
    End Property

    '''<summary>
    '''  　部門別勘定科目の形成　 列
    '''</summary>
    Friend ReadOnly Property YosanGaku5Column() As DataColumn
      Get
        Return Me.columnYosanGaku5
      End Get
    End Property

    '''<summary>
    '''  　部門別勘定科目の形成　 列
    '''</summary>
    Friend ReadOnly Property YosanGaku6Column() As DataColumn
      Get
        Return Me.columnYosanGaku6
      End Get
    End Property

    '''<summary>
    '''  　部門別勘定科目の形成　 列
    '''</summary>
    Friend ReadOnly Property YosanGaku7Column() As DataColumn
      Get
        Return Me.columnYosanGaku7
      End Get
    End Property

    '''<summary>
    '''  　部門別勘定科目の形成　 列
    '''</summary>
    Friend ReadOnly Property YosanGaku8Column() As DataColumn
      Get
        Return Me.columnYosanGaku8
      End Get
    End Property

    '''<summary>
    '''  　部門別勘定科目の形成　 列
    '''</summary>
    Friend ReadOnly Property YosanGaku9Column() As DataColumn
      Get
        Return Me.columnYosanGaku9
      End Get
    End Property

    '''<summary>
    '''  　部門別勘定科目の形成　 列
    '''</summary>
    Friend ReadOnly Property YosanGaku10Column() As DataColumn
      Get
        Return Me.columnYosanGaku10
      End Get
    End Property

    '''<summary>
    '''  　部門別勘定科目の形成　 列
    '''</summary>
    Friend ReadOnly Property YosanGaku11Column() As DataColumn
      Get
        Return Me.columnYosanGaku11
      End Get
    End Property

    '''<summary>
    '''  　部門別勘定科目の形成　 列
    '''</summary>
    Friend ReadOnly Property YosanGaku12Column() As DataColumn
      Get
        Return Me.columnYosanGaku12
      End Get
    End Property

    '''<summary>
    '''  　行
    '''</summary>
    Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiBumonGokeiKamokuYosanRow
      Get
        ' Zero-based position in Rows. The cast holds because NewRowFromBuilder creates every row
        ' as a C_ZaiBumonGokeiKamokuYosanRow. An index outside the range throws from the Rows
        ' collection.
        Return CType(Me.Rows(index), C_ZaiBumonGokeiKamokuYosanRow)
      End Get
    End Property

    '''<summary>
    '''  　部門別勘定科目の形成　  行を変更したイベント
    '''</summary>
    Public Event C_ZaiBumonGokeiKamokuYosanRowChanged As C_ZaiBumonGokeiKamokuYosanRowChangeEventHandler
    '''<summary>
    '''  　 部門別勘定科目の形成  行を変更するイベント
    '''</summary>
    Public Event C_ZaiBumonGokeiKamokuYosanRowChanging As C_ZaiBumonGokeiKamokuYosanRowChangeEventHandler
    '''<summary>
    '''  　部門別勘定科目の形成　  行を削除したイベント
    '''</summary>
    Public Event C_ZaiBumonGokeiKamokuYosanRowDeleted As C_ZaiBumonGokeiKamokuYosanRowChangeEventHandler
    '''<summary>
    '''  　部門別勘定科目の形成　  行を削除するイベント
    '''</summary>
    Public Event C_ZaiBumonGokeiKamokuYosanRowDeleting As C_ZaiBumonGokeiKamokuYosanRowChangeEventHandler

    '''<summary>
    '''  　部門別勘定科目の形成　  行を追加
    '''</summary>
    Public Overloads Sub AddC_ZaiBumonGokeiKamokuYosanRow(ByVal row As C_ZaiBumonGokeiKamokuYosanRow)
      ' Adds an existing detached row. A duplicate key raises ConstraintException, and a key
      ' column left as DBNull raises NoNullAllowedException. In either case the row is not added.
      Me.Rows.Add(row)
    End Sub

    '''<summary>
    '''  　 部門別勘定科目の形成  行を追加（行の各列データ型にて追加する場合）
    '''</summary>
    Public Overloads Function AddC_ZaiBumonGokeiKamokuYosanRow( _
              BumonNaibuID As Integer, BumonCode As String, KamokuKbn As String, _
                GokeiNaibuID As Integer, GokeiCode As Integer, _
                  GokeiCodeChar As String, HyojiName As String, _
                    HyoKbn As String, LevelKbn As Integer, SeifuKbn As String, _
                      ShukeisakiNaibuID As Integer, NenYosanGaku As Decimal, _
                        YosanGaku1 As Decimal, YosanGaku2 As Decimal, _
                          YosanGaku3 As Decimal, YosanGaku4 As Decimal, _
                            YosanGaku5 As Decimal, YosanGaku6 As Decimal, _
                              YosanGaku7 As Decimal, YosanGaku8 As Decimal, _
                                YosanGaku9 As Decimal, YosanGaku10 As Decimal, _
                                  YosanGaku11 As Decimal, YosanGaku12 As Decimal _
                                    ) As C_ZaiBumonGokeiKamokuYosanRow
      ' NewRow produces a typed, detached row with every column DBNull, since InitClass gives no
      ' column a default value.
      Dim rowC_ZaiBumonGokeiKamokuYosanRow As C_ZaiBumonGokeiKamokuYosanRow = CType(Me.NewRow, C_ZaiBumonGokeiKamokuYosanRow)
      ' Values are matched to columns purely by position, in the order InitClass creates the
      ' columns. For example, the twelfth element, NenYosanGaku, lands in column index 11.
      ' Reordering the columns would silently shuffle same-typed values, such as two YosanGaku
      ' amounts.
      rowC_ZaiBumonGokeiKamokuYosanRow.ItemArray = New Object() _
              {BumonNaibuID, BumonCode, KamokuKbn, GokeiNaibuID, GokeiCode, _
                GokeiCodeChar, HyojiName, HyoKbn, LevelKbn, SeifuKbn, _
                  ShukeisakiNaibuID, NenYosanGaku, YosanGaku1, YosanGaku2, YosanGaku3, _
                    YosanGaku4, YosanGaku5, YosanGaku6, YosanGaku7, YosanGaku8, _
                      YosanGaku9, YosanGaku10, YosanGaku11, YosanGaku12}
      ' Constraint checks happen here. If the key already exists, Rows.Add throws, nothing is
      ' returned and the table is unchanged.
      Me.Rows.Add(rowC_ZaiBumonGokeiKamokuYosanRow)
      Return rowC_ZaiBumonGokeiKamokuYosanRow
    End Function

    '''<summary>
    '''  　行検索（主キーにて）
    '''</summary>
    Public Function FindByBumonNaibuIDKamokuKbnGokeiNaibuID( _
            BumonNaibuID As Integer, KamokuKbn As String, GokeiNaibuID As Integer _
               ) As C_ZaiBumonGokeiKamokuYosanRow
      ' Rows.Find works because the unique constraint in InitClass was created as the primary key.
      ' Values must follow the key's column order. It returns Nothing when no row matches, and
      ' KamokuKbn matches without regard to case, so "a" finds a row stored as "A".
      Return CType(Me.Rows.Find( _
                New Object() {BumonNaibuID, KamokuKbn, GokeiNaibuID}), _
                  C_ZaiBumonGokeiKamokuYosanRow)
    End Function

    '''<summary>
    '''  　列挙子を返す
    '''</summary>
    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      ' Yields untyped DataRow objects, deleted rows included, so callers cast each item to
      ' C_ZaiBumonGokeiKamokuYosanRow themselves.
      Return Me.Rows.GetEnumerator()
    End Function

    '''<summary>
    '''  　クローンの作成（データタイプが含まれる）
    '''</summary>
    Public Overrides Function Clone() As DataTable
      ' The base clone builds a new instance through CreateInstance and copies this table's
      ' structure into it, without rows. The instance's cached column fields may not match the
      ' columns it ends up holding, so InitVars re-reads them by name.
      Dim cln As C_ZaiBumonGokeiKamokuYosanDataTable = CType(MyBase.Clone, C_ZaiBumonGokeiKamokuYosanDataTable)
      cln.InitVars()
      Return cln
    End Function

    '''<summary>
    '''  　テーブル構造を作成
    '''</summary>
    Protected Overrides Function CreateInstance() As DataTable
      ' Returning the typed class means Clone, Copy and similar base operations produce typed
      ' tables instead of plain DataTables.
      Return New C_ZaiBumonGokeiKamokuYosanDataTable()
    End Function

    '''<summary>
    '''  　列の生成
    '''</summary>
    Friend Sub InitVars()
      ' Looks each column up by name. A missing name yields Nothing for that field without an
      ' error, and the failure appears only when a row property uses the field.
      Me.columnBumonNaibuID = MyBase.Columns("BumonNaibuID")
      Me.columnBumonCode = MyBase.Columns("BumonCode")
      Me.columnKamokuKbn = MyBase.Columns("KamokuKbn")
      Me.columnGokeiNaibuID = MyBase.Columns("GokeiNaibuID")
      Me.columnGokeiCode = MyBase.Columns("GokeiCode")
      Me.columnGokeiCodeChar = MyBase.Columns("GokeiCodeChar")
      Me.columnHyojiName = MyBase.Columns("HyojiName")
      Me.columnHyoKbn = MyBase.Columns("HyoKbn")
      Me.columnLevelKbn = MyBase.Columns("LevelKbn")
      Me.columnSeifuKbn = MyBase.Columns("SeifuKbn")
      Me.columnShukeisakiNaibuID = MyBase.Columns("ShukeisakiNaibuID")
      Me.columnNenYosanGaku = MyBase.Columns("NenYosanGaku")
      Me.columnYosanGaku1 = MyBase.Columns("YosanGaku1")
      Me.columnYosanGaku2 = MyBase.Columns("YosanGaku2")
      Me.columnYosanGaku3 = MyBase.Columns("YosanGaku3")
      Me.columnYosanGaku4 = MyBase.Columns("YosanGaku4")
      Me.columnYosanGaku5 = MyBase.Columns("YosanGaku5")
      Me.columnYosanGaku6 = MyBase.Columns("YosanGaku6")
      Me.columnYosanGaku7 = MyBase.Columns("YosanGaku7")
      Me.columnYosanGaku8 = MyBase.Columns("YosanGaku8")
      Me.columnYosanGaku9 = MyBase.Columns("YosanGaku9")
      Me.columnYosanGaku10 = MyBase.Columns("YosanGaku10")
      Me.columnYosanGaku11 = MyBase.Columns("YosanGaku11")
      Me.columnYosanGaku12 = MyBase.Columns("YosanGaku12")
    End Sub

    '''<summary>
    '''  　クラス構造の初期化
    '''</summary>
    Private Sub InitClass()
      ' Column creation order defines the positions used by the ItemArray in
      ' AddC_ZaiBumonGokeiKamokuYosanRow. Each column has no expression and maps to an XML
      ' element.
      Me.columnBumonNaibuID = New DataColumn("BumonNaibuID", _
                             GetType(System.Int32), Nothing, _
                             System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.columnBumonNaibuID)
      Me.columnBumonCode = New DataColumn("BumonCode", _
                           GetType(System.String), Nothing, _
                           System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.columnBumonCode)
      Me.columnKamokuKbn = New DataColumn("KamokuKbn", _
                           GetType(System.String), Nothing, _
                           System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.columnKamokuKbn)
      Me.columnGokeiNaibuID = New DataColumn("GokeiNaibuID", _
                              GetType(System.Int32), Nothing, _
                              System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.columnGokeiNaibuID)
      Me.columnGokeiCode = New DataColumn("GokeiCode", _
                           GetType(System.Int32), Nothing, _
                           System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.columnGokeiCode)
      Me.columnGokeiCodeChar = New DataColumn("GokeiCodeChar", _
                               GetType(System.String), Nothing, _
                               System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.columnGokeiCodeChar)
      Me.columnHyojiName = New DataColumn("HyojiName", _
                           GetType(System.String), Nothing, _
                           System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.columnHyojiName)
      Me.columnHyoKbn = New DataColumn("HyoKbn", _
                        GetType(System.String), Nothing, _
                        System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.columnHyoKbn)
      Me.columnLevelKbn = New DataColumn("LevelKbn", _
                          GetType(System.Int32), Nothing, _
                          System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.columnLevelKbn)
      Me.columnSeifuKbn = New DataColumn("SeifuKbn", _
                          GetType(System.String), Nothing, _
                          System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.columnSeifuKbn)
      Me.columnShukeisakiNaibuID = New DataColumn("ShukeisakiNaibuID", _
                                   GetType(System.Int32), Nothing, _
                                   System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.columnShukeisakiNaibuID)
      Me.columnNenYosanGaku = New DataColumn("NenYosanGaku", _
                              GetType(System.Decimal), Nothing, _
                              System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.columnNenYosanGaku)
      Me.columnYosanGaku1 = New DataColumn("YosanGaku1", _
                            GetType(System.Decimal), Nothing, _
                            System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.columnYosanGaku1)
      Me.columnYosanGaku2 = New DataColumn("YosanGaku2", _
                            GetType(System.Decimal), Nothing, _
                            System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.columnYosanGaku2)
      Me.columnYosanGaku3 = New DataColumn("YosanGaku3", _
                            GetType(System.Decimal), Nothing, _
                            System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.columnYosanGaku3)
      Me.columnYosanGaku4 = New DataColumn("YosanGaku4", _
                            GetType(System.Decimal), Nothing, _
                            System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.columnYosanGaku4)
      Me.columnYosanGaku5 = New DataColumn("YosanGaku5", _
                            GetType(System.Decimal), Nothing, _
                            System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.columnYosanGaku5)
      Me.columnYosanGaku6 = New DataColumn("YosanGaku6", _
                            GetType(System.Decimal), Nothing, _
                            System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.columnYosanGaku6)
      Me.columnYosanGaku7 = New DataColumn("YosanGaku7", _
                            GetType(System.Decimal), Nothing, _
                            System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.columnYosanGaku7)
      Me.columnYosanGaku8 = New DataColumn("YosanGaku8", _
                            GetType(System.Decimal), Nothing, _
                            System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.columnYosanGaku8)
      Me.columnYosanGaku9 = New DataColumn("YosanGaku9", _
                            GetType(System.Decimal), Nothing, _
                            System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.columnYosanGaku9)
      Me.columnYosanGaku10 = New DataColumn("YosanGaku10", _
                             GetType(System.Decimal), Nothing, _
                             System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.columnYosanGaku10)
      Me.columnYosanGaku11 = New DataColumn("YosanGaku11", _
                             GetType(System.Decimal), Nothing, _
                             System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.columnYosanGaku11)
      Me.columnYosanGaku12 = New DataColumn("YosanGaku12", _
                             GetType(System.Decimal), Nothing, _
                             System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.columnYosanGaku12)

      ' A composite unique key made primary, which also sets PrimaryKey so Rows.Find can use it.
      ' For example, (1, "P", 7) and (1, "P", 8) can coexist, but a second (1, "P", 7) is
      ' rejected.
      Me.Constraints.Add(New UniqueConstraint( _
                          "CZaiBumonGokeiKamokuYosanDataKey1", New DataColumn() { _
                          Me.columnBumonNaibuID, Me.columnKamokuKbn, Me.columnGokeiNaibuID _
                                                                                    }, True))
      ' The three key columns reject DBNull. Because new rows start as DBNull, all three must be
      ' assigned before the row is added. Accordingly, the row class offers no Set…Null methods
      ' for them.
      Me.columnBumonNaibuID.AllowDBNull = False
      Me.columnKamokuKbn.AllowDBNull = False
      Me.columnGokeiNaibuID.AllowDBNull = False
    End Sub

    '''<summary>
    '''  　新しい行を生成
    '''</summary>
    Public Function NewC_ZaiBumonGokeiKamokuYosanRow() As C_ZaiBumonGokeiKamokuYosanRow
      ' Returns a detached typed row. It joins the table only when passed to
      ' AddC_ZaiBumonGokeiKamokuYosanRow or Rows.Add.
      Return CType(Me.NewRow, C_ZaiBumonGokeiKamokuYosanRow)
    End Function

    '''<summary>
    '''  　行を作成
    '''</summary>
    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      ' Called by NewRow and when rows are loaded. Every row is therefore created typed, which the
      ' casts in Item, Find and the event overrides depend on.
      Return New C_ZaiBumonGokeiKamokuYosanRow(builder)
    End Function

    '''<summary>
    '''  　テーブルのタイプを取得
    '''</summary>
    Protected Overrides Function GetRowType() As System.Type
      ' Reports the typed row class to the base DataTable, so the base machinery handles rows as
      ' C_ZaiBumonGokeiKamokuYosanRow.
      Return GetType(C_ZaiBumonGokeiKamokuYosanRow)
    End Function

    '''<summary>
    '''  　行が変更されたときに発生
    '''</summary>
    Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
      ' The base call runs first, so handlers of the plain RowChanged event are notified before
      ' the typed event.
      MyBase.OnRowChanged(e)
      ' Checks the hidden backing field of the typed event. When nobody has subscribed, no wrapper
      ' argument is built at all.
      If (Not (Me.C_ZaiBumonGokeiKamokuYosanRowChangedEvent) Is Nothing) Then
        RaiseEvent C_ZaiBumonGokeiKamokuYosanRowChanged(Me, _
        New C_ZaiBumonGokeiKamokuYosanRowChangeEvent(CType(e.Row, C_ZaiBumonGokeiKamokuYosanRow), e.Action))
      End If
    End Sub

    '''<summary>
    '''  　行を変更するときに発生
    '''</summary>
    Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
      ' Same order as OnRowChanged. An exception thrown by a typed Changing handler propagates out
      ' and cancels the pending change.
      MyBase.OnRowChanging(e)
      If (Not (Me.C_ZaiBumonGokeiKamokuYosanRowChangingEvent) Is Nothing) Then
        RaiseEvent C_ZaiBumonGokeiKamokuYosanRowChanging(Me, _
        New C_ZaiBumonGokeiKamokuYosanRowChangeEvent(CType(e.Row, C_ZaiBumonGokeiKamokuYosanRow), e.Action))
      End If
    End Sub

    '''<summary>
    '''  　OnRowDeleted
    '''</summary>
    Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
      ' Raised after a row is deleted. The row passed along is marked Deleted, so reading its
      ' current values fails. Its original values remain readable through the base DataRow.
      MyBase.OnRowDeleted(e)
      If (Not (Me.C_ZaiBumonGokeiKamokuYosanRowDeletedEvent) Is Nothing) Then
        RaiseEvent C_ZaiBumonGokeiKamokuYosanRowDeleted(Me, _
        New C_ZaiBumonGokeiKamokuYosanRowChangeEvent(CType(e.Row, C_ZaiBumonGokeiKamokuYosanRow), e.Action))
      End If
    End Sub

    '''<summary>
    '''  　OnRowDeleting
    '''</summary>
    Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
      ' Raised before deletion, while the row's values can still be read through the typed
      ' properties.
      MyBase.OnRowDeleting(e)
      If (Not (Me.C_ZaiBumonGokeiKamokuYosanRowDeletingEvent) Is Nothing) Then
        RaiseEvent C_ZaiBumonGokeiKamokuYosanRowDeleting(Me, _
        New C_ZaiBumonGokeiKamokuYosanRowChangeEvent(CType(e.Row, C_ZaiBumonGokeiKamokuYosanRow), e.Action))
      End If
    End Sub

    '''<summary>
    '''  　行を削除
    '''</summary>
    Public Sub RemoveC_ZaiBumonGokeiKamokuYosanRow(ByVal row As C_ZaiBumonGokeiKamokuYosanRow)
      ' Removes the row outright instead of marking it Deleted as the row's Delete method does. No
      ' pending deletion is left in the change tracking.
      Me.Rows.Remove(row)
    End Sub

  End Class

  '''<summary>
  '''  　部門別勘定科目の形成　行クラス（テーブル上の行を示す）
  '''</summary>
  <DebuggerStepThrough()> _
  Public Class C_ZaiBumonGokeiKamokuYosanRow
    Inherits DataRow
    ''' <summary>
    ''' The owning table, captured once at construction. Every property uses it to resolve column
    ''' names.
    ''' </summary>
    Private tableC_ZaiBumonGokeiKamokuYosan As C_ZaiBumonGokeiKamokuYosanDataTable

    '''<summary>
    '''  　コンストラクタ
    '''</summary>
    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      ' Me.Table is the table that created the row. The cast succeeds because only this table's
      ' NewRowFromBuilder constructs these rows.
      Me.tableC_ZaiBumonGokeiKamokuYosan = CType(Me.Table, C_ZaiBumonGokeiKamokuYosanDataTable)
    End Sub

    ''' <summary>
    ''' Each N-prefixed property reads or writes the raw Object, DBNull included, with no
    ''' conversion. Its typed companion passes the same value through NInt, NStr or NDec.
    ''' </summary>
    Public Property NBumonNaibuID() As Object
      Get
        Return Me(Me.tableC_ZaiBumonGokeiKamokuYosan.BumonNaibuIDColumn.ColumnName)
      End Get
      Set(ByVal value As Object)
        Me(Me.tableC_ZaiBumonGokeiKamokuYosan.BumonNaibuIDColumn.ColumnName) = value
      End Set
    End Property

    Public Property BumonNaibuID() As Integer
      Get
        ' No Try here, unlike most non-key getters. The column rejects DBNull once the row is in
        ' the table, so any exception from NInt reaches the caller unchanged.
        Return NInt(Me(Me.tableC_ZaiBumonGokeiKamokuYosan.BumonNaibuIDColumn.ColumnName))
      End Get
      Set(ByVal value As Integer)
        Me(Me.tableC_ZaiBumonGokeiKamokuYosan.BumonNaibuIDColumn.ColumnName) = value
      End Set
    End Property
    Public Property NBumonCode() As Object
      Get
        Return Me(Me.tableC_ZaiBumonGokeiKamokuYosan.BumonCodeColumn.ColumnName)
      End Get
      Set(ByVal value As Object)
        Me(Me.tableC_ZaiBumonGokeiKamokuYosan.BumonCodeColumn.ColumnName) = value
      End Set
    End Property
    Public Property BumonCode() As String
      Get
        Try
          ' Only an InvalidCastException from this read or conversion is rewrapped, as a
          ' StrongTypingException whose message says the value is DBNull. Other exception types
          ' pass through unchanged.
          Return NStr(Me(Me.tableC_ZaiBumonGokeiKamokuYosan.BumonCodeColumn.ColumnName))
        Catch e As InvalidCastException
          Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
        End Try
      End Get
      Set(ByVal value As String)
        Me(Me.tableC_ZaiBumonGokeiKamokuYosan.BumonCodeColumn.ColumnName) = value
      End Set
    End Property

    Public Property NKamokuKbn() As Object
      Get
        Return Me(Me.tableC_ZaiBumonGokeiKamokuYosan.KamokuKbnColumn.ColumnName)
      End Get
      Set(ByVal value As Object)
        Me(Me.tableC_ZaiBumonGokeiKamokuYosan.KamokuKbnColumn.ColumnName) = value
      End Set
    End Property

    Public Property KamokuKbn() As String
      Get
        ' KamokuKbn is a key column with AllowDBNull False, so this getter also has no Try.
        Return NStr(Me(Me.tableC_ZaiBumonGokeiKamokuYosan.KamokuKbnColumn.ColumnName))
      End Get
      Set(ByVal value As String)
        Me(Me.tableC_ZaiBumonGokeiKamokuYosan.KamokuKbnColumn.ColumnName) = value
      End Set
    End Property

    Public Property NGokeiNaibuID() As Object
      Get
        Return Me(Me.tableC_ZaiBumonGokeiKamokuYosan.GokeiNaibuIDColumn.ColumnName)
      End Get
      Set(ByVal value As Object)
        Me(Me.tableC_ZaiBumonGokeiKamokuYosan.GokeiNaibuIDColumn.ColumnName) = value
      End Set
    End Property

    Public Property GokeiNaibuID() As Integer
      Get
        ' GokeiNaibuID is the third key column. Like BumonNaibuID, its getter has no Try.
        Return NInt(Me(Me.tableC_ZaiBumonGokeiKamokuYosan.GokeiNaibuIDColumn.ColumnName))
      End Get
      Set(ByVal value As Integer)
        Me(Me.tableC_ZaiBumonGokeiKamokuYosan.GokeiNaibuIDColumn.ColumnName) = value
      End Set
    End Property
    Public Property NGokeiCode() As Object
      Get
        Return Me(Me.tableC_ZaiBumonGokeiKamokuYosan.GokeiCodeColumn.ColumnName)
      End Get
      Set(ByVal value As Object)
        Me(Me.tableC_ZaiBumonGokeiKamokuYosan.GokeiCodeColumn.ColumnName) = value
      End Set
    End Property
    ''' <summary>
    ''' GokeiCode is stored as Int32, while GokeiCodeChar keeps a separate String value. Setting one
    ''' does not change the other.
    ''' </summary>
    Public Property GokeiCode() As Integer
      Get
        Try
          Return NInt(Me(Me.tableC_ZaiBumonGokeiKamokuYosan.GokeiCodeColumn.ColumnName))
        Catch e As InvalidCastException
          Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
        End Try
      End Get
      Set(ByVal value As Integer)
        Me(Me.tableC_ZaiBumonGokeiKamokuYosan.GokeiCodeColumn.ColumnName) = value
      End Set
    End Property

    Public Property NGokeiCodeChar() As Object
      Get
        Return Me(Me.tableC_ZaiBumonGokeiKamokuYosan.GokeiCodeCharColumn.ColumnName)
      End Get
      Set(ByVal value As Object)
        Me(Me.tableC_ZaiBumonGokeiKamokuYosan.GokeiCodeCharColumn.ColumnName) = value
      End Set
    End Property
    Public Property GokeiCodeChar() As String
      Get
        Try
          Return NStr(Me(Me.tableC_ZaiBumonGokeiKamokuYosan.GokeiCodeCharColumn.ColumnName))
        Catch e As InvalidCastException
          Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
        End Try
      End Get
      Set(ByVal value As String)
        Me(Me.tableC_ZaiBumonGokeiKamokuYosan.GokeiCodeCharColumn.ColumnName) = value
      End Set
    End Property
    Public Property NHyojiName() As Object
      Get
        Return Me(Me.tableC_ZaiBumonGokeiKamokuYosan.HyojiNameColumn.ColumnName)
      End Get
      Set(ByVal value As Object)
        Me(Me.tableC_ZaiBumonGokeiKamokuYosan.HyojiNameColumn.ColumnName) = value
      End Set
    End Property
    Public Property HyojiName() As String
      Get
        Try
          Return NStr(Me(Me.tableC_ZaiBumonGokeiKamokuYosan.HyojiNameColumn.ColumnName))
        Catch e As InvalidCastException
          Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
        End Try
      End Get
      Set(ByVal value As String)
        Me(Me.tableC_ZaiBumonGokeiKamokuYosan.HyojiNameColumn.ColumnName) = value
      End Set
    End Property
    Public Property NHyoKbn() As Object
      Get
        Return Me(Me.tableC_ZaiBumonGokeiKamokuYosan.HyoKbnColumn.ColumnName)
      End Get
      Set(ByVal value As Object)
        Me(Me.tableC_ZaiBumonGokeiKamokuYosan.HyoKbnColumn.ColumnName) = value
      End Set
    End Property
    Public Property HyoKbn() As String
      Get
        Try
          Return NStr(Me(Me.tableC_ZaiBumonGokeiKamokuYosan.HyoKbnColumn.ColumnName))
        Catch e As InvalidCastException
          Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
        End Try
      End Get
      Set(ByVal value As String)
        Me(Me.tableC_ZaiBumonGokeiKamokuYosan.HyoKbnColumn.ColumnName) = value
      End Set
    End Property
    Public Property NLevelKbn() As Object
      Get
        Return Me(Me.tableC_ZaiBumonGokeiKamokuYosan.LevelKbnColumn.ColumnName)
      End Get
      Set(ByVal value As Object)
        Me(Me.tableC_ZaiBumonGokeiKamokuYosan.LevelKbnColumn.ColumnName) = value
      End Set
    End Property
    ''' <summary>
    ''' LevelKbn is an Int32 column, unlike the other Kbn columns, which are strings. Assignments
    ''' must therefore be numeric.
    ''' </summary>
    Public Property LevelKbn() As Integer
      Get
        Try
          Return NInt(Me(Me.tableC_ZaiBumonGokeiKamokuYosan.LevelKbnColumn.ColumnName))
        Catch e As InvalidCastException
          Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
        End Try
      End Get
      Set(ByVal value As Integer)
        Me(Me.tableC_ZaiBumonGokeiKamokuYosan.LevelKbnColumn.ColumnName) = value
      End Set
    End Property
    Public Property NSeifuKbn() As Object
      Get
        Return Me(Me.tableC_ZaiBumonGokeiKamokuYosan.SeifuKbnColumn.ColumnName)
      End Get
      Set(ByVal value As Object)
        Me(Me.tableC_ZaiBumonGokeiKamokuYosan.SeifuKbnColumn.ColumnName) = value
      End Set
    End Property
    Public Property SeifuKbn() As String
      Get
        Try
          Return NStr(Me(Me.tableC_ZaiBumonGokeiKamokuYosan.SeifuKbnColumn.ColumnName))
        Catch e As InvalidCastException
          Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
        End Try
      End Get
      Set(ByVal value As String)
        Me(Me.tableC_ZaiBumonGokeiKamokuYosan.SeifuKbnColumn.ColumnName) = value
      End Set
    End Property
    Public Property NShukeisakiNaibuID() As Object
      Get
        Return Me(Me.tableC_ZaiBumonGokeiKamokuYosan.ShukeisakiNaibuIDColumn.ColumnName)
      End Get
      Set(ByVal value As Object)
        Me(Me.tableC_ZaiBumonGokeiKamokuYosan.ShukeisakiNaibuIDColumn.ColumnName) = value
      End Set
    End Property
    ''' <summary>
    ''' ShukeisakiNaibuID is an Int32 column outside the key, so it may hold DBNull.
    ''' </summary>
    Public Property ShukeisakiNaibuID() As Integer
      Get
        Try
          Return NInt(Me(Me.tableC_ZaiBumonGokeiKamokuYosan.ShukeisakiNaibuIDColumn.ColumnName))
        Catch e As InvalidCastException
          Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
        End Try
      End Get
      Set(ByVal value As Integer)
        Me(Me.tableC_ZaiBumonGokeiKamokuYosan.ShukeisakiNaibuIDColumn.ColumnName) = value
      End Set
    End Property
    Public Property NNenYosanGaku() As Object
      Get
        Return Me(Me.tableC_ZaiBumonGokeiKamokuYosan.NenYosanGakuColumn.ColumnName)
      End Get
      Set(ByVal value As Object)
        Me(Me.tableC_ZaiBumonGokeiKamokuYosan.NenYosanGakuColumn.ColumnName) = value
      End Set
    End Property
    ''' <summary>
    ''' NenYosanGaku and the YosanGaku1 to YosanGaku12 properties below are Decimal and follow the
    ''' same Try and StrongTypingException pattern. No code here sums or cross-checks them.
    ''' </summary>
    Public Property NenYosanGaku() As Decimal
      Get
        Try
          Return NDec(Me(Me.tableC_ZaiBumonGokeiKamokuYosan.NenYosanGakuColumn.ColumnName))
        Catch e As InvalidCastException
          Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
        End Try
      End Get
      Set(ByVal value As Decimal)
        Me(Me.tableC_ZaiBumonGokeiKamokuYosan.NenYosanGakuColumn.ColumnName) = value
      End Set
    End Property
    Public Property NYosanGaku1() As Object
      Get
        Return Me(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku1Column.ColumnName)
      End Get
      Set(ByVal value As Object)
        Me(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku1Column.ColumnName) = value
      End Set
    End Property
    ''' <summary>
    ''' The twelve numbered amount properties differ only in their column. Each maps to the
    ''' YosanGaku column carrying the same number.
    ''' </summary>
    Public Property YosanGaku1() As Decimal
      Get
        Try
          Return NDec(Me(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku1Column.ColumnName))
        Catch e As InvalidCastException
          Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
        End Try
      End Get
      Set(ByVal value As Decimal)
        Me(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku1Column.ColumnName) = value
      End Set
    End Property
    Public Property NYosanGaku2() As Object
      Get
        Return Me(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku2Column.ColumnName)
      End Get
      Set(ByVal value As Object)
        Me(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku2Column.ColumnName) = value
      End Set
    End Property
    Public Property YosanGaku2() As Decimal
      Get
        Try
          Return NDec(Me(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku2Column.ColumnName))
        Catch e As InvalidCastException
          Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
        End Try
      End Get
      Set(ByVal value As Decimal)
        Me(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku2Column.ColumnName) = value
      End Set
    End Property
    Public Property NYosanGaku3() As Object
      Get
        Return Me(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku3Column.ColumnName)
      End Get
      Set(ByVal value As Object)
        Me(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku3Column.ColumnName) = value
      End Set
    End Property
    Public Property YosanGaku3() As Decimal
      Get
        Try
          Return NDec(Me(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku3Column.ColumnName))
        Catch e As InvalidCastException
          Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
        End Try
      End Get
      Set(ByVal value As Decimal)
        Me(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku3Column.ColumnName) = value
      End Set
    End Property
    Public Property NYosanGaku4() As Object
      Get
        Return Me(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku4Column.ColumnName)
      End Get
      Set(ByVal value As Object)
        Me(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku4Column.ColumnName) = value
      End Set
    End Property
    Public Property YosanGaku4() As Decimal
      Get
        Try
          Return NDec(Me(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku4Column.ColumnName))
        Catch e As InvalidCastException
          Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
        End Try
      End Get
      Set(ByVal value As Decimal)
        Me(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku4Column.ColumnName) = value
      End Set
    End Property
    Public Property NYosanGaku5() As Object
      Get
        Return Me(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku5Column.ColumnName)
      End Get
      Set(ByVal value As Object)
        Me(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku5Column.ColumnName) = value
      End Set
    End Property
    Public Property YosanGaku5() As Decimal
      Get
        Try
          Return NDec(Me(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku5Column.ColumnName))
        Catch e As InvalidCastException
          Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
        End Try
      End Get
      Set(ByVal value As Decimal)
        Me(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku5Column.ColumnName) = value
      End Set
    End Property
    Public Property NYosanGaku6() As Object
      Get
        Return Me(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku6Column.ColumnName)
      End Get
      Set(ByVal value As Object)
        Me(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku6Column.ColumnName) = value
      End Set
    End Property
    Public Property YosanGaku6() As Decimal
      Get
        Try
          Return NDec(Me(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku6Column.ColumnName))
        Catch e As InvalidCastException
          Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
        End Try
      End Get
      Set(ByVal value As Decimal)
        Me(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku6Column.ColumnName) = value
      End Set
    End Property
    Public Property NYosanGaku7() As Object
      Get
        Return Me(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku7Column.ColumnName)
      End Get
      Set(ByVal value As Object)
        Me(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku7Column.ColumnName) = value
      End Set
    End Property
    Public Property YosanGaku7() As Decimal
      Get
        Try
          Return NDec(Me(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku7Column.ColumnName))
        Catch e As InvalidCastException
          Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
        End Try
      End Get
      Set(ByVal value As Decimal)
        Me(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku7Column.ColumnName) = value
      End Set
    End Property
    Public Property NYosanGaku8() As Object
      Get
        Return Me(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku8Column.ColumnName)
      End Get
      Set(ByVal value As Object)
        Me(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku8Column.ColumnName) = value
      End Set
    End Property
    Public Property YosanGaku8() As Decimal
      Get
        Try
          Return NDec(Me(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku8Column.ColumnName))
        Catch e As InvalidCastException
          Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
        End Try
      End Get
      Set(ByVal value As Decimal)
        Me(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku8Column.ColumnName) = value
      End Set
    End Property
    Public Property NYosanGaku9() As Object
      Get
        Return Me(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku9Column.ColumnName)
      End Get
      Set(ByVal value As Object)
        Me(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku9Column.ColumnName) = value
      End Set
    End Property
    Public Property YosanGaku9() As Decimal
      Get
        Try
          Return NDec(Me(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku9Column.ColumnName))
        Catch e As InvalidCastException
          Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
        End Try
      End Get
      Set(ByVal value As Decimal)
        Me(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku9Column.ColumnName) = value
      End Set
    End Property
    Public Property NYosanGaku10() As Object
      Get
        Return Me(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku10Column.ColumnName)
      End Get
      Set(ByVal value As Object)
        Me(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku10Column.ColumnName) = value
      End Set
    End Property
    Public Property YosanGaku10() As Decimal
      Get
        Try
          Return NDec(Me(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku10Column.ColumnName))
        Catch e As InvalidCastException
          Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
        End Try
      End Get
      Set(ByVal value As Decimal)
        Me(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku10Column.ColumnName) = value
      End Set
    End Property
    Public Property NYosanGaku11() As Object
      Get
        Return Me(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku11Column.ColumnName)
      End Get
      Set(ByVal value As Object)
        Me(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku11Column.ColumnName) = value
      End Set
    End Property
    Public Property YosanGaku11() As Decimal
      Get
        Try
          Return NDec(Me(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku11Column.ColumnName))
        Catch e As InvalidCastException
          Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
        End Try
      End Get
      Set(ByVal value As Decimal)
        Me(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku11Column.ColumnName) = value
      End Set
    End Property
    Public Property NYosanGaku12() As Object
      Get
        Return Me(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku12Column.ColumnName)
      End Get
      Set(ByVal value As Object)
        Me(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku12Column.ColumnName) = value
      End Set
    End Property
    ''' <summary>
    ''' The last amount property. Its Is…Null and Set…Null pair appears at the end of the class
    ''' together with the others.
    ''' </summary>
    Public Property YosanGaku12() As Decimal
      Get
        Try
          Return NDec(Me(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku12Column.ColumnName))
        Catch e As InvalidCastException
          Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
        End Try
      End Get
      Set(ByVal value As Decimal)
        Me(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku12Column.ColumnName) = value
      End Set
    End Property

    '''<summary>
    '''  　BumonCode列が DBNull に設定されているかどうか判定
    '''</summary>
    Public Function IsBumonCodeNull() As Boolean
      ' IsNull returns True only for DBNull. Check it before calling a typed getter when the
      ' column may be empty, to avoid the StrongTypingException.
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiKamokuYosan.BumonCodeColumn.ColumnName)
    End Function

    '''<summary>
    '''  　BumonCode列を DBNull 値に設定
    '''</summary>
    Public Sub SetBumonCodeNull()
      ' Assigning DBNull raises the row change events like any other edit. Is…Null and Set…Null
      ' pairs exist only for the 21 non-key columns.
      Me(Me.tableC_ZaiBumonGokeiKamokuYosan.BumonCodeColumn.ColumnName) = System.Convert.DBNull
    End Sub

    '''<summary>
    '''  　GokeiCode列が DBNull に設定されているかどうか判定
    '''</summary>
    Public Function IsGokeiCodeNull() As Boolean
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiKamokuYosan.GokeiCodeColumn.ColumnName)
    End Function

    '''<summary>
    '''  　GokeiCode列を DBNull 値に設定
    '''</summary>
    Public Sub SetGokeiCodeNull()
      ' GokeiCode allows DBNull even though GokeiNaibuID does not. A row can therefore exist with
      ' no GokeiCode.
      Me(Me.tableC_ZaiBumonGokeiKamokuYosan.GokeiCodeColumn.ColumnName) = System.Convert.DBNull
    End Sub

    '''<summary>
    '''  　GokeiCodeChar列が DBNull に設定されているかどうか判定
    '''</summary>
    Public Function IsGokeiCodeCharNull() As Boolean
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiKamokuYosan.GokeiCodeCharColumn.ColumnName)
    End Function

    '''<summary>
    '''  　GokeiCodeChar列を DBNull 値に設定
    '''</summary>
    Public Sub SetGokeiCodeCharNull()
      Me(Me.tableC_ZaiBumonGokeiKamokuYosan.GokeiCodeCharColumn.ColumnName) = System.Convert.DBNull
    End Sub

    '''<summary>
    '''  　HyojiName列が DBNull に設定されているかどうか判定
    '''</summary>
    Public Function IsHyojiNameNull() As Boolean
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiKamokuYosan.HyojiNameColumn.ColumnName)
    End Function

    '''<summary>
    '''  　HyojiName列を DBNull 値に設定
    '''</summary>
    Public Sub SetHyojiNameNull()
      Me(Me.tableC_ZaiBumonGokeiKamokuYosan.HyojiNameColumn.ColumnName) = System.Convert.DBNull
    End Sub

    '''<summary>
    '''  　HyoKbn列が DBNull に設定されているかどうか判定
    '''</summary>
    Public Function IsHyoKbnNull() As Boolean
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiKamokuYosan.HyoKbnColumn.ColumnName)
    End Function

    '''<summary>
    '''  　HyoKbn列を DBNull 値に設定
    '''</summary>
    Public Sub SetHyoKbnNull()
      Me(Me.tableC_ZaiBumonGokeiKamokuYosan.HyoKbnColumn.ColumnName) = System.Convert.DBNull
    End Sub

    '''<summary>
    '''  　LevelKbn列が DBNull に設定されているかどうか判定
    '''</summary>
    Public Function IsLevelKbnNull() As Boolean
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiKamokuYosan.LevelKbnColumn.ColumnName)
    End Function

    '''<summary>
    '''  　LevelKbn列を DBNull 値に設定
    '''</summary>
    Public Sub SetLevelKbnNull()
      Me(Me.tableC_ZaiBumonGokeiKamokuYosan.LevelKbnColumn.ColumnName) = System.Convert.DBNull
    End Sub

    '''<summary>
    '''  　SeifuKbn列が DBNull に設定されているかどうか判定
    '''</summary>
    Public Function IsSeifuKbnNull() As Boolean
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiKamokuYosan.SeifuKbnColumn.ColumnName)
    End Function

    '''<summary>
    '''  　SeifuKbn列を DBNull 値に設定
    '''</summary>
    Public Sub SetSeifuKbnNull()
      Me(Me.tableC_ZaiBumonGokeiKamokuYosan.SeifuKbnColumn.ColumnName) = System.Convert.DBNull
    End Sub

    '''<summary>
    '''  　ShukeisakiNaibuID列が DBNull に設定されているかどうか判定
    '''</summary>
    Public Function IsShukeisakiNaibuIDNull() As Boolean
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiKamokuYosan.ShukeisakiNaibuIDColumn.ColumnName)
    End Function

    '''<summary>
    '''  　ShukeisakiNaibuID列を DBNull 値に設定
    '''</summary>
    Public Sub SetShukeisakiNaibuIDNull()
      Me(Me.tableC_ZaiBumonGokeiKamokuYosan.ShukeisakiNaibuIDColumn.ColumnName) = System.Convert.DBNull
    End Sub

    '''<summary>
    '''  　NenYosanGaku列が DBNull に設定されているかどうか判定
    '''</summary>
    Public Function IsNenYosanGakuNull() As Boolean
      ' Clearing NenYosanGaku leaves the numbered YosanGaku columns as they are. Each amount
      ' column is cleared separately.
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiKamokuYosan.NenYosanGakuColumn.ColumnName)
    End Function

    '''<summary>
    '''  　NenYosanGaku列を DBNull 値に設定
    '''</summary>
    Public Sub SetNenYosanGakuNull()
      Me(Me.tableC_ZaiBumonGokeiKamokuYosan.NenYosanGakuColumn.ColumnName) = System.Convert.DBNull
    End Sub

    '''<summary>
    '''  　YosanGaku1列が DBNull に設定されているかどうか判定
    '''</summary>
    Public Function IsYosanGaku1Null() As Boolean
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku1Column.ColumnName)
    End Function

    '''<summary>
    '''  　YosanGaku1列を DBNull 値に設定
    '''</summary>
    Public Sub SetYosanGaku1Null()
      Me(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku1Column.ColumnName) = System.Convert.DBNull
    End Sub

    '''<summary>
    '''  　YosanGaku2列が DBNull に設定されているかどうか判定
    '''</summary>
    Public Function IsYosanGaku2Null() As Boolean
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku2Column.ColumnName)
    End Function

    '''<summary>
    '''  　YosanGaku2列を DBNull 値に設定
    '''</summary>
    Public Sub SetYosanGaku2Null()
      Me(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku2Column.ColumnName) = System.Convert.DBNull
    End Sub

    '''<summary>
    '''  　YosanGaku3列が DBNull に設定されているかどうか判定
    '''</summary>
    Public Function IsYosanGaku3Null() As Boolean
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku3Column.ColumnName)
    End Function

    '''<summary>
    '''  　YosanGaku3列を DBNull 値に設定
    '''</summary>
    Public Sub SetYosanGaku3Null()
      Me(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku3Column.ColumnName) = System.Convert.DBNull
    End Sub

    '''<summary>
    '''  　YosanGaku4列が DBNull に設定されているかどうか判定
    '''</summary>
    Public Function IsYosanGaku4Null() As Boolean
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku4Column.ColumnName)
    End Function

    '''<summary>
    '''  　YosanGaku4列を DBNull 値に設定
    '''</summary>
    Public Sub SetYosanGaku4Null()
      Me(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku4Column.ColumnName) = System.Convert.DBNull
    End Sub

    '''<summary>
    '''  　YosanGaku5列が DBNull に設定されているかどうか判定
    '''</summary>
    Public Function IsYosanGaku5Null() As Boolean
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku5Column.ColumnName)
    End Function

    '''<summary>
    '''  　YosanGaku5列を DBNull 値に設定
    '''</summary>
    Public Sub SetYosanGaku5Null()
      Me(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku5Column.ColumnName) = System.Convert.DBNull
    End Sub

    '''<summary>
    '''  　YosanGaku6列が DBNull に設定されているかどうか判定
    '''</summary>
    Public Function IsYosanGaku6Null() As Boolean
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku6Column.ColumnName)
    End Function

    '''<summary>
    '''  　YosanGaku6列を DBNull 値に設定
    '''</summary>
    Public Sub SetYosanGaku6Null()
      Me(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku6Column.ColumnName) = System.Convert.DBNull
    End Sub

    '''<summary>
    '''  　YosanGaku7列が DBNull に設定されているかどうか判定
    '''</summary>
    Public Function IsYosanGaku7Null() As Boolean
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku7Column.ColumnName)
    End Function

    '''<summary>
    '''  　YosanGaku7列を DBNull 値に設定
    '''</summary>
    Public Sub SetYosanGaku7Null()
      Me(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku7Column.ColumnName) = System.Convert.DBNull
    End Sub

    '''<summary>
    '''  　YosanGaku8列が DBNull に設定されているかどうか判定
    '''</summary>
    Public Function IsYosanGaku8Null() As Boolean
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku8Column.ColumnName)
    End Function

    '''<summary>
    '''  　YosanGaku8列を DBNull 値に設定
    '''</summary>
    Public Sub SetYosanGaku8Null()
      Me(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku8Column.ColumnName) = System.Convert.DBNull
    End Sub

    '''<summary>
    '''  　YosanGaku9列が DBNull に設定されているかどうか判定
    '''</summary>
    Public Function IsYosanGaku9Null() As Boolean
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku9Column.ColumnName)
    End Function

    '''<summary>
    '''  　YosanGaku9列を DBNull 値に設定
    '''</summary>
    Public Sub SetYosanGaku9Null()
      Me(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku9Column.ColumnName) = System.Convert.DBNull
    End Sub

    '''<summary>
    '''  　YosanGaku10列が DBNull に設定されているかどうか判定
    '''</summary>
    Public Function IsYosanGaku10Null() As Boolean
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku10Column.ColumnName)
    End Function

    '''<summary>
    '''  　YosanGaku10列を DBNull 値に設定
    '''</summary>
    Public Sub SetYosanGaku10Null()
      Me(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku10Column.ColumnName) = System.Convert.DBNull
    End Sub

    '''<summary>
    '''  　YosanGaku11列が DBNull に設定されているかどうか判定
    '''</summary>
    Public Function IsYosanGaku11Null() As Boolean
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku11Column.ColumnName)
    End Function

    '''<summary>
    '''  　YosanGaku11列を DBNull 値に設定
    '''</summary>
    Public Sub SetYosanGaku11Null()
      Me(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku11Column.ColumnName) = System.Convert.DBNull
    End Sub

    '''<summary>
    '''  　YosanGaku12列が DBNull に設定されているかどうか判定
    '''</summary>
    Public Function IsYosanGaku12Null() As Boolean
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku12Column.ColumnName)
    End Function

    '''<summary>
    '''  　YosanGaku12列を DBNull 値に設定
    '''</summary>
    Public Sub SetYosanGaku12Null()
      ' Sets the last amount column to DBNull. Afterwards IsYosanGaku12Null returns True and the
      ' YosanGaku12 getter goes through its Try and StrongTypingException path.
      Me(Me.tableC_ZaiBumonGokeiKamokuYosan.YosanGaku12Column.ColumnName) = System.Convert.DBNull
    End Sub
  End Class

  '''<summary>
  '''  　部門別勘定科目の形成　行変更イベントクラス
  '''</summary>
  <DebuggerStepThrough()> _
  Public Class C_ZaiBumonGokeiKamokuYosanRowChangeEvent
    Inherits EventArgs
    ''' <summary>
    ''' Both fields are set only in the constructor and exposed read-only, so handlers cannot
    ''' replace the row or the action.
    ''' </summary>
    Private eventRow As C_ZaiBumonGokeiKamokuYosanRow
    Private eventAction As DataRowAction

    '''<summary>
    '''  　コンストラクタ
    '''</summary>
    Public Sub New(ByVal row As C_ZaiBumonGokeiKamokuYosanRow, ByVal action As DataRowAction)
      MyBase.New()
      ' Stores the same row object as the base event argument, not a copy. Changes a handler makes
      ' through it affect the table.
      Me.eventRow = row
      Me.eventAction = action
    End Sub

    '''<summary>
    '''  　行　プロパティ
    '''</summary>
    Public ReadOnly Property Row() As C_ZaiBumonGokeiKamokuYosanRow
      Get
        ' Returns the typed row that raised the event. For Deleted events, its current values are
        ' no longer readable.
        Return Me.eventRow
      End Get
    End Property

    '''<summary>
    '''  　処理　プロパティ
    '''</summary>
    Public ReadOnly Property Action() As DataRowAction
      Get
        ' The DataRowAction from the base event, such as Add, Change or Delete. It lets one
        ' handler tell these cases apart.
        Return Me.eventAction
      End Get
    End Property
  End Class
  '''<summary>
  '''  　デリゲート
  '''</summary>
  Public Delegate Sub C_ZaiBumonGokeiKamokuYosanRowChangeEventHandler(ByVal sender As Object, _
      ByVal e As C_ZaiBumonGokeiKamokuYosanRowChangeEvent)

End Class
